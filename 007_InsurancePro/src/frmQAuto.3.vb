' Drives printing and field-by-field editing for the form's indexed TextBox array. Enter and Leave
' share LastFocus: the previously focused box is reset to white and the current one is painted
' yellow. Leave reformats text by box index and splits box 1 into boxes 8 and 9. Validating checks
' dates, single digits and years per index, keeps focus on a bad entry and reports it through
' SetErrorText. Printing waits for the print dialog to finish, then prints with the logo checkbox
' hidden.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmQAuto
	Inherits frmLegacyACORDForm

	Public Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrint.Click
        ' Clears the yellow focus highlight so the last edited box is not printed highlighted.
        TextBox(LastFocus).BackColor = System.Drawing.Color.White
        If pic.Visible = True Then
            Frame.ScrollControlIntoView(pic)
            pic.Focus()
        Else
            _lblAgency_0.Focus()
        End If
        Dim LogoVisible As Boolean
        LogoVisible = chkLogo.Visible
        frmPrtDlg.ShowDialog()
        ' The dialog's outcome is read from PrintCancelled only after this loop sees frmMain
        ' enabled again; DoEvents keeps messages flowing while it waits.
        Do Until frmMain.Enabled
            System.Windows.Forms.Application.DoEvents()
        Loop
        If PrintCancelled = False Then
            chkLogo.Visible = False
            PrintAccForm(Me, Nothing, True, False)
        End If
        chkLogo.Visible = LogoVisible
    End Sub
	
    Private Sub TextBox_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox.Enter
        Dim Index As Short = TextBox.GetIndex(eventSender)
        ' If LastFocus does not refer to an existing box, the error is ignored so the new box
        ' still gets highlighted.
        Try
            TextBox(LastFocus).BackColor = System.Drawing.Color.White
        Catch ex As Exception
        End Try
		TextBox(Index).BackColor = System.Drawing.Color.Yellow
        LastFocus = Index
        ' Selecting the whole text lets typing replace the old value.
        TextBox(Index).SelectionStart = 0
        TextBox(Index).SelectionLength = TextBox(Index).Text.Length
	End Sub
	
	Private Sub TextBox_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox.Leave
        Dim Index As Short = TextBox.GetIndex(eventSender)
        TextBox(LastFocus).BackColor = System.Drawing.Color.White
		TextBox(Index).BackColor = System.Drawing.Color.Yellow
        LastFocus = Index
		Dim i As Integer
		Dim BirthCity As String
        ' Each listed index gets one fixed format: uppercase, phone, currency or SSN pattern.
        Select Case Index
            Case 68, 75, 82, 89 'Capitalize
                TextBox(Index).Text = TextBox(Index).Text.ToUpper()
            Case 6, 7 'Telephone
                TextBox(Index).Text = modGlobal.Vb6Format(TextBox(Index).Text, "(###)###-####")
            Case 69 To 71, 76 To 78, 83 To 85, 90 To 92, 99 To 104, 135 To 137, 143 To 145 '$ Values
                TextBox(Index).Text = modGlobal.Vb6Format(TextBox(Index).Text, "$###,##0.00")
            Case 15, 23, 31, 39, 122, 130 ' SSN
                TextBox(Index).Text = modGlobal.Vb6Format(TextBox(Index).Text, "###-##-####")
        End Select
        BirthCity = String.Empty
        ' Box 8 gets the text before the first space and box 9 the text after the last space. For
        ' "John Q Smith", the first loop stops at i = 5, giving "John", and the backward loop
        ' stops at i = 7, giving "Smith". With no space, both boxes get the whole text. With empty
        ' text, both get an empty string.
        If Index = 1 Then
            For i = 1 To TextBox(1).Text.Length
                BirthCity = Mid(TextBox(1).Text, i, 1)
                If BirthCity = " " Then Exit For
            Next i
            TextBox(8).Text = VB.Left(TextBox(1).Text, i - 1)
            For i = TextBox(1).Text.Length To 1 Step -1
                BirthCity = Mid(TextBox(1).Text, i, 1)
                If BirthCity = " " Then Exit For
            Next i
            TextBox(9).Text = Mid(TextBox(1).Text, i + 1)
        End If
    End Sub
	
	Private Sub TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox.Validating
        Dim minDateValue As Date = New Date(1900, 1, 1)
        Dim maxDateValue As Date = New Date(2079, 6, 6)
        Dim Index As Integer = TextBox.GetIndex(sender)
        Select Case Index
            Case 0, 107
                With TextBox(Index)
                    ' OrElse skips the range test when IsDate fails. With Option Strict Off, the
                    ' string is converted to a Date for the comparison.
                    If Not IsDate(.Text) OrElse (.Text < minDateValue OrElse .Text > maxDateValue) Then
                        e.Cancel = True
                        .Focus()
                        .SelectAll()
                        SetErrorText(sender, String.Format("The value entered for {0} must be a valid date between 1/1/1900 and 6/6/2079 and must be in the format mm/dd/yyyy", .Tag.ToString), MessageType.Error)
                    Else
                        SetErrorText(sender, String.Empty, MessageType.Error)
                        ' Normalizes an accepted date, so "3/5/2020" becomes "03/05/2020".
                        .Text = CDate(.Text).ToString("MM/dd/yyyy")
                    End If
                End With
            Case 12, 20, 28, 36, 119, 127
                With TextBox(Index)
                    ' Unlike boxes 0 and 107, these dates may be left blank; Return skips all
                    ' checks and leaves any earlier error text in place.
                    If .Text.Length = 0 Then
                        Return
                    ElseIf Not IsDate(.Text) OrElse (.Text < minDateValue OrElse .Text > maxDateValue) Then
                        e.Cancel = True
                        .Focus()
                        .SelectAll()
                        SetErrorText(sender, String.Format("The value entered for {0} must be a valid date between 1/1/1900 and 6/6/2079 and must be in the format mm/dd/yyyy", .Tag.ToString), MessageType.Error)
                    Else
                        SetErrorText(sender, String.Empty, MessageType.Error)
                        .Text = CDate(.Text).ToString("MM/dd/yyyy")
                    End If
                End With
            Case 40, 43, 47, 50, 53, 56, 59, 62
                With TextBox(Index)
                    If .Text.Length = 0 Then
                        Return
                    ElseIf Not (IsNumeric(.Text) AndAlso .Text.Length = 1) OrElse (.Text < 1 OrElse .Text > 6) Then
                        e.Cancel = True
                        .Focus()
                        .SelectAll()
                        SetErrorText(sender, String.Format("The value entered for {0} must be a number from 1 to 6.", .Tag.ToString), MessageType.Error)
                    Else
                        SetErrorText(sender, String.Empty, MessageType.Error)
                    End If
                End With
            Case 41, 44, 48, 51, 54, 57, 60, 63
                With TextBox(Index)
                    If .Text.Length = 0 Then
                        Return
                    ElseIf Not IsDate(.Text) OrElse (.Text < minDateValue OrElse .Text > maxDateValue) Then
                        e.Cancel = True
                        .Focus()
                        .SelectAll()
                        SetErrorText(sender, String.Format("The value entered for {0} must be a valid date between 1/1/1900 and 6/6/2079 and must be in the format mm/dd/yyyy", .Tag.ToString), MessageType.Error)
                    Else
                        SetErrorText(sender, String.Empty, MessageType.Error)
                        .Text = CDate(.Text).ToString("MM/dd/yyyy")
                    End If
                End With
            Case 65, 72, 79, 86, 131, 139
                With TextBox(Index)
                    If .Text.Length = 0 Then
                        Return
                    ElseIf Not (IsNumeric(.Text) AndAlso .Text.Length = 4) Then
                        e.Cancel = True
                        .Focus()
                        .SelectAll()
                        SetErrorText(sender, String.Format("The value entered for {0} must be a valid year in the format yyyy", .Tag.ToString), MessageType.Error)
                    Else
                        SetErrorText(sender, String.Empty, MessageType.Error)
                    End If
                End With
        End Select
    End Sub
End Class
