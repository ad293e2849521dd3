Imports System.Diagnostics
Imports System.Net.Sockets
Imports System.Web.Services.Description
Imports PelvoDor.BusinessObjects

''' <summary>
''' 009's services as they are hosted: 009_IPServices/start.sh (xsp4 on 127.0.0.1, port IPSERVICES_PORT or 8089, beside
''' the SQL Server stand-in on IP_SQL_PORT or 14330, with the demo account 999999) when nothing listens there; stopped
''' at the end if started here.
''' </summary>
Public Class Services
    Implements IDisposable

    Public Shared ReadOnly AuthKey As Guid = Guid.Empty
    Public Shared ReadOnly DemoAccount As New AccountInfo With {.AccountID = "999999", .UniqueID = Guid.Empty}
    Public ReadOnly Port As Integer = PortSetting("IPSERVICES_PORT", 8089)
    Public ReadOnly SqlPort As Integer = PortSetting("IP_SQL_PORT", 14330)
    Private ReadOnly _Started As Boolean

    Public Sub New()
        _Started = Not Listening(Port)
        RunScript("start.sh")
    End Sub

    Public Function Url(service As String) As String
        Return "http://127.0.0.1:" & Port & "/" & service & ".asmx"
    End Function

    ''' <summary>A SQL login on the stand-in, with the database given.</summary>
    Public Function SqlConnectionString(database As String) As String
        Return "Data Source=127.0.0.1," & SqlPort & ";Initial Catalog=" & database & ";User ID=iptest;Password=pw;"
    End Function

    Private Shared Function PortSetting(name As String, defaultPort As Integer) As Integer
        Dim value = Environment.GetEnvironmentVariable(name)
        Return If(String.IsNullOrEmpty(value), defaultPort, Integer.Parse(value))
    End Function

    Private Shared Function Listening(port As Integer) As Boolean
        Try
            Using c As New TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    Private Shared Sub RunScript(name As String)
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(dir.FullName, "009_IPServices"))
            dir = dir.Parent
        End While
        Dim info As New ProcessStartInfo("bash", """" & Path.Combine(dir.FullName, "009_IPServices", name) & """") With {.UseShellExecute = False, .RedirectStandardError = True}
        Using p = Process.Start(info)
            Dim errors = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException(name & " failed: " & errors)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _Started Then RunScript("stop.sh")
    End Sub
End Class

''' <summary>The desktop's AccountInfo as the services take it.</summary>
Public Class AccountInfo
    Public Property AccountID As String
    Public Property UniqueID As Guid
End Class

''' <summary>SOAP clients of the services, in the shape of the desktop's web references (one per XML namespace).</summary>
<WebServiceBinding(Name:="IPServicesSoap", Namespace:="http://services.example/IPServices")>
Public Class IPServicesClient
    Inherits SoapHttpClientProtocol

    Public Sub New(url As String)
        Me.Url = url
    End Sub

    <SoapDocumentMethod("http://services.example/IPServices/GetConfiguration", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function GetConfiguration(authKey As Guid, account As AccountInfo) As ServerConfig
        Return CType(Invoke("GetConfiguration", New Object() {authKey, account})(0), ServerConfig)
    End Function

    <SoapDocumentMethod("http://services.example/IPServices/LoginPing", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function LoginPing(authKey As Guid, LoginData As DataTable) As DataSet
        Return CType(Invoke("LoginPing", New Object() {authKey, LoginData})(0), DataSet)
    End Function
End Class

<WebServiceBinding(Name:="DataSoap", Namespace:="http://services.example/data")>
Public Class DataClient
    Inherits SoapHttpClientProtocol

    Public Sub New(url As String)
        Me.Url = url
    End Sub

    <SoapDocumentMethod("http://services.example/data/GetCompanyNames", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function GetCompanyNames(authKey As Guid, configXML As String) As String()
        Return CType(Invoke("GetCompanyNames", New Object() {authKey, configXML})(0), String())
    End Function
End Class

<WebServiceBinding(Name:="WwwServicesSoap", Namespace:="http://www.services.example/IPServices")>
Public Class WwwServicesClient
    Inherits SoapHttpClientProtocol

    Public Sub New(url As String)
        Me.Url = url
    End Sub

    <SoapDocumentMethod("http://www.services.example/IPServices/SaveObject", RequestNamespace:="http://www.services.example/IPServices", ResponseNamespace:="http://www.services.example/IPServices", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function SaveObject(authKey As Guid, configXML As String, objectType As String, objectXML As String) As Integer
        Return CInt(Invoke("SaveObject", New Object() {authKey, configXML, objectType, objectXML})(0))
    End Function

    <SoapDocumentMethod("http://www.services.example/IPServices/LoadObject", RequestNamespace:="http://www.services.example/IPServices", ResponseNamespace:="http://www.services.example/IPServices", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function LoadObject(authKey As Guid, configXML As String, objectType As String, recordID As Integer) As String
        Return CStr(Invoke("LoadObject", New Object() {authKey, configXML, objectType, recordID})(0))
    End Function

    <SoapDocumentMethod("http://www.services.example/IPServices/ReportFTPError", RequestNamespace:="http://www.services.example/IPServices", ResponseNamespace:="http://www.services.example/IPServices", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Sub ReportFTPError(authKey As Guid, AccountID As String, UniqueID As Guid, xmlServerConfig As String, ErrorMessage As String)
        Invoke("ReportFTPError", New Object() {authKey, AccountID, UniqueID, xmlServerConfig, ErrorMessage})
    End Sub
End Class
