''' <summary>
''' Shown once at start on Windows Vista: the operating system is no longer supported.
''' </summary>
Friend Class frmVistaWarningDialog

    Private Sub frmVistaWarningDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMessage.Text = "InsurancePro has detected that this computer is running Windows Vista." & vbCrLf & vbCrLf &
                          "Windows Vista is no longer supported by Microsoft or by InsurancePro. Parts of InsurancePro may not work properly, " &
                          "and the computer no longer receives security updates." & vbCrLf & vbCrLf &
                          "Please upgrade to a supported version of Windows."
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
