''' <summary>
''' Closes itself from its close button, and opens help chosen by the form's name when F1 is
''' pressed.
''' </summary>
Friend Class frmSending
	Inherits System.Windows.Forms.Form

	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click

		Me.Close()

	End Sub

    Private Sub frmSending_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' Flagging F1 as handled keeps the key from being passed on for further processing.
            e.Handled = True
            OpenHelpByScreenContext(Me.Name)
        End If

    End Sub
End Class
