''' <summary>
''' Asks for a user name and password (e.g. an e-mail account's when its login failed). The
''' caller sets Text, lblInstructions, Username and Password, and reads them back unless
''' Cancelled.
''' </summary>
Friend Class frmGenericLogin

    Public Property Cancelled As Boolean = True

    Public Property Username As String
        Get
            Return txtUsername.Text
        End Get
        Set(ByVal value As String)
            txtUsername.Text = value
        End Set
    End Property

    Public Property Password As String
        Get
            Return txtPassword.Text
        End Get
        Set(ByVal value As String)
            txtPassword.Text = value
        End Set
    End Property

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Cancelled = False
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Cancelled = True
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
