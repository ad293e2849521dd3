' Exposes two web methods over stored email accounts. Each checks the caller's key, then builds an
' IPSystem from the agency ID and unique ID. It then either loads every account for that system or
' saves the one passed in. The key check must come first, because its WebException stops the call
' before any data access.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports IPCoreLib

<System.Web.Services.WebService(Namespace:="http://email.ipservices.example/")> _
<System.Web.Services.WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<ToolboxItem(False)> _
Public Class EmailAccounts
    Inherits System.Web.Services.WebService

    <WebMethod()> _
    Public Function GetAllEmailAccounts(authstr As String, agencyID As String, uniqueID As String) As EmailAccount()
        AuthenticateWebCaller(authstr)

        Dim system As IPSystem
        system = IPSystemBuilders.CreateIIPSystem(agencyID, uniqueID)
        Dim emailAccounts() As IPCoreLib.EmailAccount
        emailAccounts = EmailAccountSqlDbPersistence.LoadAll(system)
        Return emailAccounts
    End Function

    <WebMethod()> _
    Public Function SaveEmailAccount(authstr As String, agencyID As String, uniqueID As String, account As EmailAccount) As EmailAccount
        AuthenticateWebCaller(authstr)
        Dim system As IPSystem
        system = IPSystemBuilders.CreateIIPSystem(agencyID, uniqueID)
        EmailAccountSqlDbPersistence.Save(system, account)
        ' Returns the same instance that was passed in, so the response carries whatever state the
        ' account has after Save.
        Return account
    End Function
End Class
