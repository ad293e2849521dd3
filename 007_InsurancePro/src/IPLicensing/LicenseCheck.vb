' A SOAP client proxy that sends one report to a licensing service, either synchronously or
' asynchronously. The report holds account details, configuration XML and machine facts such as
' the OS, service pack, .NET version, machine name and IP address. The constructor takes its
' endpoint from application settings. For a localhost endpoint on port 1024 or above, it turns on
' default credentials and records that this was automatic. That record lets the Url setter turn
' the credentials off again on moving to a non-local endpoint, unless the caller set them
' explicitly. Async calls share one cached callback, which raises PostTIPSCompleted with only the
' error, cancellation flag and user state.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IPLicensing
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="LicenseCheckSoap", [Namespace]:="http://services.example/")>  _
    Public Class LicenseCheck
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first async call and reused for every later one.
        ''' </summary>
        Private PostTIPSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the constructor's automatic localhost choice stands. Any write to
        ''' UseDefaultCredentials sets it True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = Global.InsurancePro.My.MySettings.Default.InsurancePro_IPLicensing_LicenseCheck
            ' Example: a setting of localhost on port 8080 enables default credentials. Port 80 or
            ' any other host leaves the base default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Compares the old MyBase.Url, read before assignment, with the new value. Moving
                ' from localhost:8080 to a remote host drops the automatic credentials; an
                ' explicit setting survives.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Marks the choice as explicit even when the value is unchanged, so later Url
                ' changes never override it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event PostTIPSCompleted As PostTIPSCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/PostTIPS", RequestNamespace:="http://services.example/", ResponseNamespace:="http://services.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PostTIPS(ByVal auth As String, ByVal accountID As String, ByVal ConfigXML As String, ByVal InsuranceProVersion As String, ByVal OS As String, ByVal ServicePack As String, ByVal DotNetVersion As String, ByVal MachineName As String, ByVal IPAddress As String)
            ' The nine values are serialised as the PostTIPS request parameters in this order.
            ' Nothing is returned, and a SOAP fault surfaces as an exception here.
            Me.Invoke("PostTIPS", New Object() {auth, accountID, ConfigXML, InsuranceProVersion, OS, ServicePack, DotNetVersion, MachineName, IPAddress})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PostTIPSAsync(ByVal auth As String, ByVal accountID As String, ByVal ConfigXML As String, ByVal InsuranceProVersion As String, ByVal OS As String, ByVal ServicePack As String, ByVal DotNetVersion As String, ByVal MachineName As String, ByVal IPAddress As String)
            Me.PostTIPSAsync(auth, accountID, ConfigXML, InsuranceProVersion, OS, ServicePack, DotNetVersion, MachineName, IPAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PostTIPSAsync(ByVal auth As String, ByVal accountID As String, ByVal ConfigXML As String, ByVal InsuranceProVersion As String, ByVal OS As String, ByVal ServicePack As String, ByVal DotNetVersion As String, ByVal MachineName As String, ByVal IPAddress As String, ByVal userState As Object)
            If (Me.PostTIPSOperationCompleted Is Nothing) Then
                Me.PostTIPSOperationCompleted = AddressOf Me.OnPostTIPSOperationCompleted
            End If
            Me.InvokeAsync("PostTIPS", New Object() {auth, accountID, ConfigXML, InsuranceProVersion, OS, ServicePack, DotNetVersion, MachineName, IPAddress}, Me.PostTIPSOperationCompleted, userState)
        End Sub
        
        Private Sub OnPostTIPSOperationCompleted(ByVal arg As Object)
            ' With no handlers attached, the completion, including any error, is silently
            ' discarded.
            If (Not (Me.PostTIPSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses plain AsyncCompletedEventArgs because the operation returns no result to
                ' expose.
                RaiseEvent PostTIPSCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes System.Uri throw, so a bad setting fails the
            ' constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
