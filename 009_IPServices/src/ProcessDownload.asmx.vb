' Publishes a ProcessDownloadFile web method that keeps its five string parameters but ignores
' them all and always returns an empty string, so callers still get a valid SOAP reply.
Imports System
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel

<System.Web.Services.WebService(Namespace:="http://procdown.example/")> _
<System.Web.Services.WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<ToolboxItem(False)> _
Public Class ProcessDownload
    Inherits System.Web.Services.WebService

    Public Sub New()
    End Sub

    ''' <summary>
    ''' No parameter is read, so no database or download work takes place.
    ''' </summary>
    <WebMethod()> _
    Public Function ProcessDownloadFile( _
                    ByVal strDownloadContents As String, _
                    ByVal strAgencyID As String, _
                    ByVal strDBServer As String, _
                    ByVal strDBUser As String, _
                    ByVal strDBPass As String) As String
        ' no longer processing with this web service.
        Return String.Empty

    End Function

End Class
