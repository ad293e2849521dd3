''' <summary>
''' Preset POP and SMTP settings for known mail providers, held in public fields. Any field a
''' preset does not set keeps its default of Nothing, 0 or False.
''' </summary>
Public Class EmailAutoConfiguration

    ' Incoming Server
    Public POPServer As String
    Public POPPort As Integer
    Public POPUseSSL As Boolean

    ' Outgoing Server
    Public SMTPServer As String
    Public SMTPPort As Integer
    Public SMTPUseSSL As Boolean
    Public SMTPRequiresAuth As Boolean
    Public SMTPUsePOPAuth As Boolean

    Public POPUserIDIsEmail As Boolean

    ''' <summary>
    ''' Port 995 is POP3 over SSL and port 465 is SMTP over SSL, which matches the SSL flags set
    ''' alongside them.
    ''' </summary>
    Public Shared Function CreateGMailConfig() As EmailAutoConfiguration
        Dim autconfig As New EmailAutoConfiguration
        With autconfig
            ' Use the POP server
            ' Use SSL
            ' Use Port 995
            ' The userid is the email address: checked by default
            .POPServer = "pop.gmail.com"
            .POPUseSSL = True
            .POPPort = 995
            .POPUserIDIsEmail = True

            ' Use the SMTP server
            ' Use SSL
            ' Use Port 465
            ' Use "Use smtp server requires authentication"
            .SMTPServer = "smtp.gmail.com"
            .SMTPUseSSL = True
            .SMTPPort = 465
            ' Both authentication flags are set, and every preset sets them the same way.
            .SMTPUsePOPAuth = True
            .SMTPRequiresAuth = True

        End With

        Return autconfig
    End Function

    ''' <summary>
    ''' Same ports and flags as the Gmail preset; one host serves both directions.
    ''' </summary>
    Public Shared Function CreateRackspaceConfig() As EmailAutoConfiguration
        Dim autconfig As New EmailAutoConfiguration
        With autconfig
            ' Use the POP server -- since this is incoming mail
            ' Use SSL
            ' Use Port 995
            ' The userid is the email address: checked by default
            .POPServer = "secure.emailsrvr.com"
            .POPUseSSL = True
            .POPPort = 995
            .POPUserIDIsEmail = True

            ' Use the SMTP server -- since this is outgoing mail
            ' Use SSL
            ' Use Port 465
            ' Use "Use smtp server requires authentication"
            ' Use same settings as the incoming mail server
            .SMTPServer = "secure.emailsrvr.com"
            .SMTPUseSSL = True
            .SMTPPort = 465
            .SMTPUsePOPAuth = True
            .SMTPRequiresAuth = True

        End With

        Return autconfig
    End Function


    ''' <summary>
    ''' Same ports and flags as the other presets; one host serves both directions.
    ''' </summary>
    Public Shared Function CreateIWBConfig() As EmailAutoConfiguration
        Dim autconfig As New EmailAutoConfiguration
        With autconfig
            ' Use the POP server -- since this is incoming mail
            ' Use SSL
            ' Use Port 995
            ' The userid is the email address: checked by default
            .POPServer = "securemail.obnetro.com"
            .POPUseSSL = True
            .POPPort = 995
            .POPUserIDIsEmail = True

            ' Use the SMTP server -- since this is outgoing mail
            ' Use SSL
            ' Use Port 465
            ' Use "Use smtp server requires authentication"
            ' Use same settings as the incoming mail server
            .SMTPServer = "securemail.obnetro.com"
            .SMTPUseSSL = True
            .SMTPPort = 465
            .SMTPUsePOPAuth = True
            .SMTPRequiresAuth = True

        End With

        Return autconfig
    End Function


    ''' <summary>
    ''' Same ports and flags as the other presets; only the host names differ.
    ''' </summary>
    Public Shared Function CreateYahooConfig() As EmailAutoConfiguration
        Dim autconfig As New EmailAutoConfiguration
        With autconfig
            ' Use the POP server -- since this is incoming mail
            ' Use SSL
            ' Use Port 995
            ' The userid is the email address: checked by default
            .POPServer = "pop.mail.yahoo.com"
            .POPUseSSL = True
            .POPPort = 995
            .POPUserIDIsEmail = True

            ' Use the SMTP server -- since this is outgoing mail
            ' Use SSL
            ' Use Port 465
            ' Use "Use smtp server requires authentication"
            ' Use same settings as the incoming mail server
            .SMTPServer = "smtp.mail.yahoo.com"
            .SMTPUseSSL = True
            .SMTPPort = 465
            .SMTPUsePOPAuth = True
            .SMTPRequiresAuth = True

        End With

        Return autconfig
    End Function


End Class
