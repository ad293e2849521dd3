''' <summary>
''' An input box (GetInput, the XFDL viewer's descriptions): a prompt, a title and an entry of at
''' most the given length; ClickedCancel tells whether it was cancelled.
''' </summary>
Friend Class frmInput

    Public Property ClickedCancel As Boolean = False

    Public Sub New(ByVal strPrompt As String, ByVal strTitle As String, ByVal iLength As Integer)
        MyBase.New()
        InitializeComponent()
        lblPrompt.Text = strPrompt
        Me.Text = strTitle
        If iLength > 0 Then txtEntry.MaxLength = iLength
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ClickedCancel = False
        ' ends ShowDialog, the form kept for its text (Mono leaves the other windows disabled after a modal Hide)
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ClickedCancel = True
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub frmInput_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' closed with the window's X: the same as Cancel
        If e.CloseReason = CloseReason.UserClosing AndAlso Me.Visible AndAlso Me.Modal AndAlso DialogResult <> DialogResult.OK Then ClickedCancel = True
    End Sub

End Class
