' Declares a SOAP web service class that conforms to WS-I Basic Profile 1.1 and exposes no web
' methods.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel

<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<System.Web.Services.WebService(Namespace:="http://ipservices.example/")> _
<ToolboxItem(False)> _
Public Class FindPolicy
    Inherits System.Web.Services.WebService

End Class
