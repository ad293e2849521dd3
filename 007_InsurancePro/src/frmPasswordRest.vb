Option Strict Off
Option Explicit On

''' <summary>
''' Resets the logged-in agent's password (offered by frmMain_Shown when it is about to expire):
''' the current password, then a new one that passes IsValidPassword, stored encrypted in
''' agentInfo.
''' </summary>
Friend Class frmPasswordRest

    Private Sub frmPasswordRest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMessage.Text = String.Empty
        If currentLogin IsNot Nothing Then Me.Text = "Password Reset - " & currentLogin.Name
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If currentLogin Is Nothing OrElse currentLogin.RecordID <= 0 Then
            lblMessage.Text = "There is no agent logged in."
            Exit Sub
        End If
        If txtCurrent.Text <> currentLogin.password Then
            lblMessage.Text = "The current password is not correct."
            Exit Sub
        End If
        If txtNew.Text <> txtConfirm.Text Then
            lblMessage.Text = "The new password and its confirmation differ."
            Exit Sub
        End If
        If txtNew.Text = txtCurrent.Text Then
            lblMessage.Text = "The new password must differ from the current one."
            Exit Sub
        End If
        Dim check As String = IsValidPassword(txtNew.Text)
        If check <> "Validated" Then
            lblMessage.Text = check
            Exit Sub
        End If

        Try
            FormData.Exec(EncryptionPreQuery() &
                          "UPDATE agentInfo SET Password_enc = " & FieldValueEncryptor("pwd") & " WHERE agentID = @agentID;" &
                          EncryptionPostQuery(),
                          FormData.Param("@pwd", txtNew.Text), FormData.Param("@agentID", currentLogin.RecordID))
            currentLogin.password = txtNew.Text
            currentLogin.passwordUpdatedDate = LocalTime()
            gCache.RefreshAgentsCache(True)
            MessageBox.Show("Your password has been changed.", "Password Reset", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            Logging.Log(ex.ToString)
            lblMessage.Text = "The password could not be saved: " & ex.Message
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
