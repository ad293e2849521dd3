' Checks dates typed into a text box array. The Validating handler finds which box raised the
' event. For boxes 0, 10 and 26 it rejects text that is not a date or falls outside 1/1/1900 to
' 6/6/2079. Otherwise it clears the error and reformats the text.
Imports System.ComponentModel

Partial Friend Class frmQHome
    Inherits InsurancePro.frmLegacyACORDForm

    Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray

#Region " Control Array Helper Functions "

    Private Sub TextBox_Validating(sender As Object, e As CancelEventArgs)
        ' Implements validation for specific control array values
        Dim OldestEffDate As Date = New Date(1900, 1, 1)
        Dim FarthestExpDate As Date = New Date(2079, 6, 6)
        ' GetIndex maps the sender back to its array position, so one handler can serve every box.
        Dim intIndex As Integer = Me.TextBox.GetIndex(sender)
        Select Case intIndex
            Case 0, 10, 26
                With Me.TextBox(intIndex)
                    ' A blank box passes, and any earlier error text stays as it was.
                    If .Text.Length = 0 Then Exit Sub
                    If Not IsDate(.Text) OrElse CDate(.Text) < OldestEffDate OrElse CDate(.Text) > FarthestExpDate Then
                        ' Cancelling validation keeps focus in the box until the value is
                        ' corrected.
                        e.Cancel = True
                        .Focus()
                        .SelectAll()
                        SetErrorText(sender, String.Format("The value entered for {0} must be a valid date between 1/1/1900 and 6/6/2079 and must be in the format mm/dd/yyyy", .Tag.ToString), MessageType.Error)
                    Else
                        SetErrorText(sender, String.Empty, MessageType.Error)
                        ' For example, "3/5/2020" is rewritten as "03/05/2020".
                        .Text = CDate(.Text).ToString("MM/dd/yyyy")
                    End If
                End With

        End Select

    End Sub

#End Region

End Class
