''' <summary>
''' Dialog form in which clicking the link label marks that link as visited and opens a support FAQ
''' page through the shell's default handler, while clicking Button1 closes and then disposes the
''' form.
''' </summary>
Public Class frmSecurityDialog

    Private Sub lnkFAQ_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFAQ.LinkClicked
        lnkFAQ.Links(lnkFAQ.Links.IndexOf(e.Link)).Visited = True

        System.Diagnostics.Process.Start("http://www.support-desk.example/support/IP6FAQ/afmmain.aspx?faqid=45")
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()

    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
