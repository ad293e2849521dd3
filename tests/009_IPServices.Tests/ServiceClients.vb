Imports System.Web.Services.Description
Imports PelvoDor.BusinessObjects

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
