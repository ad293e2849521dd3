''' <summary>
''' Shows a long text (e.g. the errors of a download run) in a read-only box.
''' </summary>
Friend Class frmDetails

    Public Sub New(ByVal title As String, ByVal details As String, ByVal size As Size)
        MyBase.New()
        InitializeComponent()
        Me.Text = title
        txtDetails.Text = details
        Me.ClientSize = size
    End Sub

    Private Sub frmDetails_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtDetails.SelectionLength = 0
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
