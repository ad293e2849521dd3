''' <summary>
''' Mail center (Agency Tools ▸ Mail Center): the mailing jobs in one place: mass letters, labels
''' and e-mails to selected clients (frmSelClients), the mail log, and the e-mail center.
''' </summary>
Friend Class frmMailCenter

    Private Sub btnMassMailing_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMassMailing.Click
        frmSelClients.Show()
        frmSelClients.BringToFront()
    End Sub

    Private Sub btnMailLog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMailLog.Click
        frmMailLog.Show()
        frmMailLog.BringToFront()
    End Sub

    Private Sub btnEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmail.Click
        WriteAlfAudit("frmMailCenter", "btnEmail click", "View Emails initiated from the mail center")
        frmEmail.Show()
        frmEmail.BringToFront()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
