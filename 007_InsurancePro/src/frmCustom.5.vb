' Handlers for the custom form. Mouse movement over Frame1 is passed on to the form's own
' mouse-move handler. The sort and group combo boxes are kept from naming the same field. A small
' helper tells which field names are boolean.
Option Strict Off
Option Explicit On
Partial Friend Class frmCustom
    Inherits System.Windows.Forms.Form

    Private Sub Frame1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Frame1.MouseMove
        ' The button flags are divided down here and multiplied back by the same factor below, so
        ' the forwarded event carries the same button value. Coordinates go to twips and back to
        ' pixels, and clicks and wheel delta are passed as zero.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = PixelsToTwipsY(eventArgs.Y)

        frmCustom_MouseMove(Me, New System.Windows.Forms.MouseEventArgs(Button * &H100000, 0, TwipsToPixelsX(X), TwipsToPixelsY(Y), 0))

    End Sub

	
	Private Sub cboSort_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboSort.SelectedIndexChanged
		' The check applies only while the group box is shown. On a clash, the group choice goes
		' back to its first entry; if that changes the index, cboGroup_SelectedIndexChanged runs
		' the same check against the first entry.
		If cboGroup.Visible = True And cboSort.Text = cboGroup.Text Then
			MsgBox("You cannot select the same field to sort and group by. Please specify a different field.", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Critical, "Error in specified options")
			cboGroup.SelectedIndex = 0
			cboSort.Focus()
		End If
	End Sub
	
	Private Sub cboGroup_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGroup.SelectedIndexChanged
		If cboGroup.Visible = True And cboSort.Text = cboGroup.Text Then
			MsgBox("You cannot select the same field to sort and group by. Please specify a different field.", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Critical, "Error in specified options")
			cboGroup.SelectedIndex = 0
			cboGroup.Focus()
            Exit Sub
		End If
	End Sub
	
	''' <summary>
	''' Only the field names printed and void count as boolean; any other name gives False.
	''' </summary>
	Private Function IsBoolean(ByVal fldname As String) As Boolean
		Select Case fldname
			Case "printed"
				IsBoolean = True
			Case "void"
				IsBoolean = True
			Case Else
				IsBoolean = False
		End Select
	End Function
	
	Private Sub cboLoc_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboLoc.SelectedIndexChanged
		
	End Sub
End Class
