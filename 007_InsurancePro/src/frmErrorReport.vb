''' <summary>
''' An error report dialog whose Yes and No buttons close it with the matching result. A link shows
''' or hides a details panel and resizes the form, dragging the caption control moves the window,
''' and F1 opens help for this form's name.
''' </summary>
Class frmErrorReport

    Private Sub lnkToggleDetails_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkToggleDetails.LinkClicked
        ' The link's own text holds the toggle state, so these label strings must match the ones
        ' set in both branches.
        If lnkToggleDetails.Text = "Hide Details <<" Then
            'Hide the error details panel and set the toggle text to show details
            lnkToggleDetails.Text = "Show Details >>"
            pnlErrorDetails.Visible = False
            Me.Height = 215
        Else
            'Show the error details panel and set the toggle text to hide details
            lnkToggleDetails.Text = "Hide Details <<"
            pnlErrorDetails.Visible = True
            Me.Height = 593
        End If

    End Sub

    Private Sub btnYes_Click(sender As System.Object, e As System.EventArgs) Handles btnYes.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub btnNo_Click(sender As System.Object, e As System.EventArgs) Handles btnNo.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    ''' <summary>
    ''' Set on caption MouseDown and cleared on MouseUp; the form moves only while it is set.
    ''' </summary>
    Dim bDown As Boolean
    Dim pDown As Point

    Private Sub captionMain_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles captionMain.MouseDown

        bDown = True

        pDown = New Point(e.X, e.Y)

    End Sub

    Private Sub captionMain_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles captionMain.MouseMove

        If bDown Then
            ' Adds the mouse's travel since the press, plus the caption's Left and Top, to the
            ' form position; pressed at (10,5) and now at (16,5), with the caption at 0,0, moves
            ' it 6 pixels right.
            Me.Location = New Point((Me.Location.X + captionMain.Left) + (e.X - pDown.X), (Me.Location.Y + captionMain.Top) + (e.Y - pDown.Y))
        End If

    End Sub

    Private Sub captionMain_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles captionMain.MouseUp

        bDown = False

    End Sub

    Private Sub frmErrorReport_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            e.Handled = True
            OpenHelpByScreenContext(Me.Name)
        End If
    End Sub
End Class
