' Receives a client's configuration XML together with version, OS and network details. After the
' auth string goes to AuthenticateWebCaller, ServerConfig.FromXML parses the XML and Tips.PostTips
' receives everything.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports PelvoDor.BusinessObjects
Imports System.Data.SqlClient
Imports InsurancePro.Security

<WebService(Namespace:="http://services.example/")> _
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<ToolboxItem(False)> _
Public Class LicenseCheck
    Inherits System.Web.Services.WebService

#Region " PostTips "

    <WebMethod()>
    Public Sub PostTIPS(auth As String, accountID As String, ConfigXML As String, InsuranceProVersion As String, OS As String, ServicePack As String, DotNetVersion As String, MachineName As String, IPAddress As String)
        AuthenticateWebCaller(auth)

        Dim c As ServerConfig = ServerConfig.FromXML(ConfigXML)
        ' The argument order differs from the web method's own signature. The address the request
        ' arrived from is passed last, after the client-reported IPAddress.
        IPServices.Core.Tips.PostTips(c, InsuranceProVersion, DotNetVersion, OS, ServicePack, MachineName, IPAddress, Context.Request.UserHostAddress)


    End Sub

#End Region

End Class
