' Sends error reports as high-priority HTML mail through an SMTP client and records FTP errors in
' a database table. ReportError and ReportErrorWithAttachments build a MailMessage whose HTML
' alternate view carries the body, stamp the caller's IP address and the server time into that
' body, and embed screenshot bytes as linked resources. Both send synchronously before returning
' "SUCCESS". Send is a plain public method that forwards to ReportError for in-process callers,
' and ReportFTPError authenticates the caller and then inserts one row through SqlHelper.
Imports System
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Net.Mail
Imports System.IO


<WebServiceAttribute(Namespace:="http://www.services.example/IPServices")> _
<System.ComponentModel.ToolboxItem(False)> _
<System.Web.Services.WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
Public Class ReportError
    Inherits System.Web.Services.WebService

    Public Sub New()
    End Sub

    <WebMethod()> _
    Public Function ReportError(ByVal strAuthenticate As String, _
                                ByVal strSubject As String, _
                                ByVal strBody As String, _
                                ByVal byAttachment As Byte()()) As String

        Dim byteAttachment() As Byte

        Dim msg As MailMessage
        Dim imageAV As AlternateView
        Dim linkImage As LinkedResource
        Dim ms As System.IO.MemoryStream
        Dim smpt As SmtpClient

        msg = New MailMessage("support@errors.example", _
                              "support@errors.example")

        '-- Make Message
        msg.Priority = MailPriority.High
        msg.Subject = strSubject
        ' Add server time and Source IP adress.
        strBody = strBody.Replace(String.Format("</pre></p><p>", vbCrLf), _
                                  String.Format("Source IP: {0}{1}Server Time: {2}</pre></p><p>", _
                                                Me.Context.Request.UserHostAddress, _
                                                vbCrLf, _
                                                Now.ToString()))
        imageAV = AlternateView.CreateAlternateViewFromString(strBody, Nothing, "text/html")
        linkImage = Nothing

        If byAttachment IsNot Nothing Then
            ' Each byte array becomes its own inline LinkedResource, and every one is given the
            ' ContentId SCREENSHOT, so the HTML refers to them by that id.
            For Each byteAttachment In byAttachment
                ms = New System.IO.MemoryStream(byteAttachment)
                linkImage = New LinkedResource(ms)
                linkImage.ContentId = "SCREENSHOT"
                imageAV.LinkedResources.Add(linkImage)
            Next
        End If

        msg.AlternateViews.Add(imageAV)
        msg.IsBodyHtml = True

        '-- Send
        smpt = New SmtpClient("smtp.errors.example")
        ' The Using block disposes the SmtpClient as soon as the synchronous Send returns or
        ' throws.
        Using smpt
            smpt.Send(msg)
        End Using

        ' linkImage holds the resource from the last loop pass, or Nothing when no attachments
        ' arrived.
        If linkImage IsNot Nothing Then
            linkImage.Dispose()
        End If

        Return "SUCCESS"
    End Function

    ''' <summary>
    ''' Sends the error mail of ReportError for a caller on this server (ALFService).
    ''' </summary>
    Public Function Send(ByVal strAuthenticate As String, ByVal strSubject As String, ByVal strBody As String, ByVal byAttachment As Byte()()) As String
        ' Not marked WebMethod, so this is reachable only from code on the server, and it returns
        ' whatever ReportError returns.
        Return ReportError(strAuthenticate, strSubject, strBody, byAttachment)
    End Function

    ''' <summary>
    ''' Reports an email with attachments.
    ''' </summary>
    ''' <returns>SUCCESS</returns>
    <WebMethod()> _
    Public Function ReportErrorWithAttachments(ByVal strSubject As String, _
                                               ByVal strBody As String, _
                                               ByVal filenames As String(), _
                                               ByVal files As Byte()()) As String
        Dim msg As MailMessage
        Dim imageAV As AlternateView
        Dim linkImage As LinkedResource
        Dim ms As System.IO.MemoryStream
        Dim smpt As SmtpClient

        msg = New MailMessage("support@errors.example", "support@errors.example")

        '-- Make Message
        msg.Priority = MailPriority.High
        msg.Subject = strSubject
        ' Unlike ReportError, this body carries explicit $SOURCE_IP$ and $SERVER_TIME$ markers,
        ' and each is replaced by a labelled line; a body without them is sent as written.
        strBody = strBody.Replace("$SOURCE_IP$", String.Format("Source IP: {0}" & vbCrLf, _
                                                       Me.Context.Request.UserHostAddress))
        strBody = strBody.Replace("$SERVER_TIME$", String.Format("Server Time: {0}" & vbCrLf, _
                                                                 Now.ToString()))

        imageAV = AlternateView.CreateAlternateViewFromString(strBody, Nothing, "text/html")
        linkImage = Nothing

        If files IsNot Nothing Then
            For i As Integer = 0 To files.Length - 1
                ms = New System.IO.MemoryStream(files(i))

                ' Index 0 is always the inline JPEG referenced as SCREENSHOT, and every later
                ' array becomes an ordinary attachment, so filenames(0) is never read.
                If i = 0 Then
                    linkImage = New LinkedResource(ms, "image/jpeg")
                    linkImage.ContentId = "SCREENSHOT"
                    imageAV.LinkedResources.Add(linkImage)
                Else
                    Dim filename As String = String.Empty
                    ' Names are matched by index: with three files and filenames {"a", "b"}, file
                    ' 1 is named "b" and file 2 falls back to "ATT_2.dat".
                    If filenames IsNot Nothing AndAlso i < filenames.Length Then
                        filename = filenames(i)
                    Else
                        filename = String.Format("ATT_{0}.dat", i)
                    End If

                    msg.Attachments.Add(New Attachment(ms, filename, "text/plain"))
                End If
            Next
        End If

        msg.AlternateViews.Add(imageAV)
        msg.IsBodyHtml = True

        '-- Send
        smpt = New SmtpClient("smtp.errors.example")

        Using smpt
            smpt.Send(msg)
        End Using

        If linkImage IsNot Nothing Then
            linkImage.Dispose()
        End If

        Return "SUCCESS"
    End Function

    ''' <summary>
    ''' Reports an ftp error via the web service and also stores it 
    ''' in the database.
    ''' </summary>
    ''' <param name="AuthKey">A value representing application-level 'security'</param>
    ''' <param name="ErrorMessage">The error message.</param>
    <WebMethod()> _
    Public Sub ReportFTPError(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal xmlServerConfig As String, ByVal ErrorMessage As String)
        Globals.AuthenticateWebCaller(authKey)
        Dim sc As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(xmlServerConfig)

        ' trim error message to 250 characters as in database table
        ErrorMessage = ErrorMessage.Substring(0, Math.Min(ErrorMessage.Length, 250))
        Dim source As String = Globals.CreateDBConnectionStringIP("IPA1", "")

        Dim cmdType As CommandType = CommandType.Text
        ' The statement switches to the IPAdmin database before inserting, and GETDATE() stamps
        ' the row with the database server's clock rather than this web server's.
        Dim script As String = "USE IPAdmin; " + _
                               "INSERT INTO tblFTPErrorLog (ftpDateTime, ftpUserName, ftpErrorDesc, prisatroAccountNum) " + _
                               "VALUES " + _
                               "(GETDATE(), @ftpuser, @msg, @account)" + _
                               ""
        ' A VB array bound of 2 gives three elements, one for each @ parameter in the script; the
        ' FTP user name comes from the parsed ServerConfig, not from a method argument.
        Dim params(2) As System.Data.SqlClient.SqlParameter
        params(0) = New System.Data.SqlClient.SqlParameter("@ftpuser", sc.FTPUsername)
        params(1) = New System.Data.SqlClient.SqlParameter("@msg", ErrorMessage)
        params(2) = New System.Data.SqlClient.SqlParameter("@account", AccountID)

        SqlHelper.ExecuteNonQuery(source, cmdType, script, params)
    End Sub

End Class
