Option Strict Off
Option Explicit On


Namespace AgencyBuzzBridge
    
    Partial Public Class api26
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
    End Class
    
End Namespace
