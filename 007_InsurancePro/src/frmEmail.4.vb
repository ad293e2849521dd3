' Checks an email account's POP and SMTP logins against a Chilkat MailMan. When a check fails, it
' keeps asking the user for credentials until a check succeeds or the user cancels. The SMTP check
' copies the account's server settings onto the MailMan and tries to open a connection. If that
' fails, it logs the SMTP status, the session log and Chilkat's error text. The looping checks
' write each entered username and password back onto the account object, so the caller's account
' holds the last credentials tried, even after a cancel.
Imports System.Windows.Forms

Imports InsurancePro.BusinessObjects

Imports Telerik.WinControls.Data
Imports Telerik.WinControls.UI


Imports InsurancePro.EmailExt

Imports iTextSharp.text
Imports InsurancePro.IPServicesEmailAccounts

Partial Friend Class frmEmail
    Inherits System.Windows.Forms.Form

    Private Delegate Sub LoadEmailDetailsAsyncDelegate(listCtrl As Object, param As Object)
    Private Delegate Sub UpdateEmailListUIDelegate(listCtrl As Object, index As Integer)

    Public Function ValidateSMTPEmailLogin(emailAccountToCheck As EmailAccount, ByVal mailman As Chilkat.MailMan) As Boolean
        ' When UseSMTPAuthSameAsPOP is True, the POP UserID and Password double as the SMTP login.
        ' For example, UserID "a" becomes SmtpUsername "a". Otherwise the separate SMTPAuth pair
        ' is used.
        mailman.SmtpUsername = If(emailAccountToCheck.UseSMTPAuthSameAsPOP, emailAccountToCheck.UserID, emailAccountToCheck.SMTPAuthUserID)
        mailman.SmtpPassword = If(emailAccountToCheck.UseSMTPAuthSameAsPOP, emailAccountToCheck.Password, emailAccountToCheck.SMTPAuthPassword)
        mailman.SmtpHost = emailAccountToCheck.SMTP
        mailman.SmtpPort = emailAccountToCheck.SMTPPort
        mailman.StartTLS = emailAccountToCheck.SMTPUseEncryption

        If Not mailman.OpenSmtpConnection() Then
            ' Closes even after a failed open, so the MailMan is not left with a half-open SMTP
            ' session.
            mailman.CloseSmtpConnection()
            Dim err As String = "SMTP email verification failed for " & emailAccountToCheck.AccountName & " using login " & mailman.SmtpUsername & ".  SMTP status is: " & mailman.LastSmtpStatus & vbCrLf &
        "SMTP Log is:" & vbCrLf & mailman.SmtpSessionLog.ToString() & vbCrLf &
        "Chilkat error: " & mailman.LastErrorText
            Logging.Log(err)
            Return False
        End If

        ' On success the SMTP connection stays open on the MailMan passed in, and closing it is
        ' left to the caller.
        Return True
    End Function

    Public Function CanLoginToPopServerLoopingCheck(emailAccountToCheck As EmailAccount, ByVal mailman As Chilkat.MailMan) As Boolean
        If Not ValidatePOPEmailLogin(emailAccountToCheck, mailman) Then
            Dim doneTrying As Boolean = False
            Using frmLogin As New frmGenericLogin()
                frmLogin.Text = "Email Login"
                frmLogin.lblInstructions.Text = "Your POP login failed. Please enter your email login credentials."

                ' Nothing sets doneTrying inside the loop, so it ends only when the user cancels
                ' (False) or validation succeeds (True).
                While Not doneTrying
                    ' Refilled on every pass from the account, so the dialog shows the credentials
                    ' that were just rejected.
                    frmLogin.Username = emailAccountToCheck.UserID
                    frmLogin.Password = emailAccountToCheck.Password
                    frmLogin.ShowDialog()
                    If frmLogin.Cancelled Then
                        Return False
                    End If

                    ' Overwrites the account's stored credentials before retrying, and these
                    ' changes stay even if the user cancels on a later pass.
                    emailAccountToCheck.UserID = frmLogin.Username
                    emailAccountToCheck.Password = frmLogin.Password

                    If ValidatePOPEmailLogin(emailAccountToCheck, mailman) Then
                        Return True
                    End If
                End While
            End Using
            Return False
        Else
            Return True
        End If
    End Function

    Public Function CanLoginToSMTPServerLoopingCheck(emailAccountToCheck As EmailAccount, ByVal mailman As Chilkat.MailMan) As Boolean
        If Not ValidateSMTPEmailLogin(emailAccountToCheck, mailman) Then
            Dim doneTrying As Boolean = False
            Using frmLogin As New frmGenericLogin()
                frmLogin.Text = "Email Login"
                frmLogin.lblInstructions.Text = "Your SMTP login failed. Please enter your email login credentials."

                While Not doneTrying
                    frmLogin.Username = If(emailAccountToCheck.UseSMTPAuthSameAsPOP, emailAccountToCheck.UserID, emailAccountToCheck.SMTPAuthUserID)
                    frmLogin.Password = If(emailAccountToCheck.UseSMTPAuthSameAsPOP, emailAccountToCheck.Password, emailAccountToCheck.SMTPAuthPassword)
                    frmLogin.ShowDialog()
                    If frmLogin.Cancelled Then
                        Return False
                    End If

                    ' Writes to the same pair that ValidateSMTPEmailLogin reads under this flag,
                    ' so the retry actually uses the values the user entered.
                    If emailAccountToCheck.UseSMTPAuthSameAsPOP Then
                        emailAccountToCheck.UserID = frmLogin.Username
                        emailAccountToCheck.Password = frmLogin.Password
                    Else
                        emailAccountToCheck.SMTPAuthUserID = frmLogin.Username
                        emailAccountToCheck.SMTPAuthPassword = frmLogin.Password
                    End If

                    If ValidateSMTPEmailLogin(emailAccountToCheck, mailman) Then
                        Return True
                    End If
                End While
            End Using
            Return False
        Else
            Return True
        End If
    End Function
End Class
