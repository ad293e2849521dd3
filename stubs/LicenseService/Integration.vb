' Stand-in for the product licence service, which can't be had: the desktop's licence check
' (PRISATROProductAuthorization.IsProductAuthorized) asks the Integration service's address for
' GetProductValidation. This is 009's Integration service with that method added; it refuses every
' account and product (answers False), so no licence check passes.
<WebService(Namespace:="http://services.example/IPServices")>
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)>
Public Class Integration
    Inherits IPServices.Integration

    <WebMethod()>
    Public Function GetProductValidation(ByVal AccountID As String, ByVal ProductCode As String) As Boolean
        Return False
    End Function

End Class
