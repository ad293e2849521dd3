' Wraps a SOAP configuration web service so callers can fetch account, server and database
' configuration either by blocking calls or by event-based asynchronous calls. Each remote
' operation has three entry points: a function that calls Invoke and casts the first result, an
' Async overload pair that calls InvokeAsync, and a private callback that turns the completion
' into a typed Completed event. State shared across calls is the endpoint Url, one lazily created
' callback delegate per operation, and a flag recording whether default Windows credentials were
' chosen explicitly or only implied by a localhost endpoint. For async use, attach the Completed
' handler before calling the Async method, since a completion with no handler attached is dropped.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IPServicesInstallConfig
    
    ''' <summary>
    ''' Inheriting SoapHttpClientProtocol means every call is serialized with XmlSerializer and
    ''' posted over HTTP to Url. The binding attribute's name and namespace must match the service
    ''' description, or the server will not recognize the requests. DesignerCategory "code" keeps
    ''' the designer from opening the class, and DebuggerStepThrough makes the debugger step over
    ''' these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="IPConfigurationSoap", [Namespace]:="http://services.example/IPServices")>  _
    Public Class IPConfiguration
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each OperationCompleted field holds the delegate handed to InvokeAsync for one
        ''' operation. It starts as Nothing, is created on the first Async call, and is then reused
        ''' by every later call on this instance.
        ''' </summary>
        Private GetConfigReverseLookupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetIPSystemInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetConfigReverseLookupWithServerConfigFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetConfigurationIntegrationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetConfigurationLegacyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDBConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRackspaceConfigOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAWSConfigOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetConfigurationsByAccountNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAccountInformationByAccountNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the credential choice counts as deliberate: the caller set
        ''' UseDefaultCredentials, or the constructor saw a non-local endpoint. While it is False,
        ''' the Url setter may switch default credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Initialization order matters: the endpoint is assigned first, then credentials are
        ''' decided from that endpoint, and the flag is set last.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This goes through the shadowed Url setter. The base Url is not yet set, so
            ' IsLocalFileSystemWebService returns False for it and the setter only stores the
            ' value.
            Me.Url = My.MySettings.Default.InsurancePro_iptws2k31_IPConfiguration
            ' A localhost endpoint on port 1024 or higher gets default credentials automatically.
            ' Any other endpoint leaves credentials to the caller.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property sets the flag to True as a side effect.
                ' The next line has to follow it so the flag ends up False.
                Me.UseDefaultCredentials = true
                ' Setting the flag back to False marks these credentials as implied by the
                ' endpoint, so a later move to a remote Url can turn them off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set to True up front, so later Url changes
                ' never touch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property instead of overriding it. Code that holds this object as
        ''' a SoapHttpClientProtocol or WebClientProtocol reference sets the base Url directly and
        ''' skips the credential logic below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are cleared only when all three hold: the current endpoint
                ' is local, the credentials were implied rather than chosen, and the new endpoint
                ' is not local. Example: the constructor sees localhost on port 8080, so
                ' credentials are on and the flag is False. Setting Url to a remote host then
                ' turns credentials off. If the caller had assigned UseDefaultCredentials in
                ' between, they stay on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' The base property is written directly here so the flag is not flipped to
                    ' True. Otherwise the choice would count as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored after the credential check, because the check reads
                ' the old MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment made through this class's type counts as an explicit
        ''' choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once True, the flag never goes back to False after construction, so the Url
                ' setter leaves credentials alone from then on.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised from the matching private callback with a typed argument
        ''' object built from the raw invoke results.
        ''' </summary>
        Public Event GetConfigReverseLookupCompleted As GetConfigReverseLookupCompletedEventHandler
        
        Public Event GetIPSystemInfoCompleted As GetIPSystemInfoCompletedEventHandler
        
        Public Event GetConfigReverseLookupWithServerConfigFieldsCompleted As GetConfigReverseLookupWithServerConfigFieldsCompletedEventHandler
        
        Public Event GetConfigurationIntegrationCompleted As GetConfigurationIntegrationCompletedEventHandler
        
        Public Event GetConfigurationCompleted As GetConfigurationCompletedEventHandler
        
        Public Event GetConfigurationLegacyCompleted As GetConfigurationLegacyCompletedEventHandler
        
        Public Event GetDBConfigurationCompleted As GetDBConfigurationCompletedEventHandler
        
        Public Event GetRackspaceConfigCompleted As GetRackspaceConfigCompletedEventHandler
        
        Public Event GetAWSConfigCompleted As GetAWSConfigCompletedEventHandler
        
        Public Event GetConfigurationsByAccountNumberCompleted As GetConfigurationsByAccountNumberCompletedEventHandler
        
        Public Event GetAccountInformationByAccountNumberCompleted As GetAccountInformationByAccountNumberCompletedEventHandler
        
        ''' <summary>
        ''' The document/literal attribute with Wrapped parameters sends the arguments as child
        ''' elements of a wrapper element named after the operation. They appear in the order of the
        ''' object array passed to Invoke. The action string becomes the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetConfigReverseLookup", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetConfigReverseLookup(ByVal authKey As System.Guid, ByVal configXML As String) As AccountInfo
            ' Invoke blocks until the response arrives. It finds the operation's metadata from the
            ' method name, so the name string must match this method. The object array must follow
            ' the parameter order, and a SOAP fault is thrown back here as a SoapException.
            Dim results() As Object = Me.Invoke("GetConfigReverseLookup", New Object() {authKey, configXML})
            ' Element zero of the results array is the return value. With Option Strict Off, CType
            ' converts it at run time, and an empty result comes back as Nothing.
            Return CType(results(0),AccountInfo)
        End Function
        
        ''' <summary>
        ''' This convenience overload passes Nothing as userState, so the call cannot be picked out
        ''' later by CancelAsync with a specific state object.
        ''' </summary>
        Public Overloads Sub GetConfigReverseLookupAsync(ByVal authKey As System.Guid, ByVal configXML As String)
            Me.GetConfigReverseLookupAsync(authKey, configXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is passed through unchanged to the Completed event arguments. CancelAsync uses
        ''' it to choose which outstanding call to abort.
        ''' </summary>
        Public Overloads Sub GetConfigReverseLookupAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal userState As Object)
            ' The delegate is created only once per instance. Later calls reuse it instead of
            ' allocating a new one each time.
            If (Me.GetConfigReverseLookupOperationCompleted Is Nothing) Then
                Me.GetConfigReverseLookupOperationCompleted = AddressOf Me.OnGetConfigReverseLookupOperationCompleted
            End If
            ' InvokeAsync returns immediately. When the request completes, the callback is posted
            ' to the synchronization context that was current at this call, so handlers on a UI
            ' thread run on that thread.
            Me.InvokeAsync("GetConfigReverseLookup", New Object() {authKey, configXML}, Me.GetConfigReverseLookupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs as Object and re-raises it as the
        ''' operation's typed event.
        ''' </summary>
        Private Sub OnGetConfigReverseLookupOperationCompleted(ByVal arg As Object)
            ' GetConfigReverseLookupCompletedEvent is the hidden backing delegate Visual Basic
            ' creates for the event. If it is Nothing, no handler is attached and the result,
            ' including any error, is discarded.
            If (Not (Me.GetConfigReverseLookupCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always passes this type to its completion
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as they are. A handler
                ' should check Error and Cancelled before reading the result.
                RaiseEvent GetConfigReverseLookupCompleted(Me, New GetConfigReverseLookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, this one takes its key as a String, not a Guid. Callers
        ''' must send it in the text form the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetIPSystemInfo", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIPSystemInfo(ByVal auth As String, ByVal agencyId As String, ByVal agencyUniqueId As String) As IPSystem
            ' Three strings are sent as wrapped elements named auth, agencyId and agencyUniqueId,
            ' in that order.
            Dim results() As Object = Me.Invoke("GetIPSystemInfo", New Object() {auth, agencyId, agencyUniqueId})
            Return CType(results(0),IPSystem)
        End Function
        
        ''' <summary>
        ''' Same pattern as the other operations: the three-argument form forwards with Nothing as
        ''' userState.
        ''' </summary>
        Public Overloads Sub GetIPSystemInfoAsync(ByVal auth As String, ByVal agencyId As String, ByVal agencyUniqueId As String)
            Me.GetIPSystemInfoAsync(auth, agencyId, agencyUniqueId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is created lazily the same way, and the argument array must match the one
        ''' in the synchronous call.
        ''' </summary>
        Public Overloads Sub GetIPSystemInfoAsync(ByVal auth As String, ByVal agencyId As String, ByVal agencyUniqueId As String, ByVal userState As Object)
            If (Me.GetIPSystemInfoOperationCompleted Is Nothing) Then
                Me.GetIPSystemInfoOperationCompleted = AddressOf Me.OnGetIPSystemInfoOperationCompleted
            End If
            Me.InvokeAsync("GetIPSystemInfo", New Object() {auth, agencyId, agencyUniqueId}, Me.GetIPSystemInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The typed event is raised only when a handler is attached.
        ''' </summary>
        Private Sub OnGetIPSystemInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetIPSystemInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetIPSystemInfoCompleted(Me, New GetIPSystemInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI is split across two string literals joined with the &amp; operator. The
        ''' joined value must exactly match the service's SOAPAction for this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetConfigReverseLookupWithServerConfigF"& _ 
            "ields", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetConfigReverseLookupWithServerConfigFields(ByVal authKey As String, ByVal dbID As String, ByVal dbUser As String, ByVal dbPassword As String) As AccountInfo
            ' The four string arguments go out in parameter order. The response is deserialized
            ' into AccountInfo, the same result type GetConfigReverseLookup returns.
            Dim results() As Object = Me.Invoke("GetConfigReverseLookupWithServerConfigFields", New Object() {authKey, dbID, dbUser, dbPassword})
            Return CType(results(0),AccountInfo)
        End Function
        
        Public Overloads Sub GetConfigReverseLookupWithServerConfigFieldsAsync(ByVal authKey As String, ByVal dbID As String, ByVal dbUser As String, ByVal dbPassword As String)
            Me.GetConfigReverseLookupWithServerConfigFieldsAsync(authKey, dbID, dbUser, dbPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array built here must keep the same order as in the synchronous call, or
        ''' the server will receive mismatched elements.
        ''' </summary>
        Public Overloads Sub GetConfigReverseLookupWithServerConfigFieldsAsync(ByVal authKey As String, ByVal dbID As String, ByVal dbUser As String, ByVal dbPassword As String, ByVal userState As Object)
            If (Me.GetConfigReverseLookupWithServerConfigFieldsOperationCompleted Is Nothing) Then
                Me.GetConfigReverseLookupWithServerConfigFieldsOperationCompleted = AddressOf Me.OnGetConfigReverseLookupWithServerConfigFieldsOperationCompleted
            End If
            Me.InvokeAsync("GetConfigReverseLookupWithServerConfigFields", New Object() {authKey, dbID, dbUser, dbPassword}, Me.GetConfigReverseLookupWithServerConfigFieldsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion into GetConfigReverseLookupWithServerConfigFieldsCompleted when
        ''' a handler is attached.
        ''' </summary>
        Private Sub OnGetConfigReverseLookupWithServerConfigFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetConfigReverseLookupWithServerConfigFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetConfigReverseLookupWithServerConfigFieldsCompleted(Me, New GetConfigReverseLookupWithServerConfigFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a Guid key plus three strings and returns a single ServerConfig.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetConfigurationIntegration", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetConfigurationIntegration(ByVal authKey As System.Guid, ByVal UniqueID As String, ByVal Username As String, ByVal Password As String) As ServerConfig
            ' The element names come from the parameter names UniqueID, Username and Password, so
            ' renaming these parameters changes the request the service receives.
            Dim results() As Object = Me.Invoke("GetConfigurationIntegration", New Object() {authKey, UniqueID, Username, Password})
            Return CType(results(0),ServerConfig)
        End Function
        
        Public Overloads Sub GetConfigurationIntegrationAsync(ByVal authKey As System.Guid, ByVal UniqueID As String, ByVal Username As String, ByVal Password As String)
            Me.GetConfigurationIntegrationAsync(authKey, UniqueID, Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the shared async pattern: lazy delegate, then InvokeAsync with the same argument
        ''' order as the blocking call.
        ''' </summary>
        Public Overloads Sub GetConfigurationIntegrationAsync(ByVal authKey As System.Guid, ByVal UniqueID As String, ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.GetConfigurationIntegrationOperationCompleted Is Nothing) Then
                Me.GetConfigurationIntegrationOperationCompleted = AddressOf Me.OnGetConfigurationIntegrationOperationCompleted
            End If
            Me.InvokeAsync("GetConfigurationIntegration", New Object() {authKey, UniqueID, Username, Password}, Me.GetConfigurationIntegrationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetConfigurationIntegrationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetConfigurationIntegrationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetConfigurationIntegrationCompleted(Me, New GetConfigurationIntegrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole AccountInfo object, which XmlSerializer writes as a nested element inside
        ''' the request wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetConfiguration", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetConfiguration(ByVal authKey As System.Guid, ByVal account As AccountInfo) As ServerConfig
            ' Nothing passed as account is serialized as an absent or nil element. The service
            ' decides how to answer that.
            Dim results() As Object = Me.Invoke("GetConfiguration", New Object() {authKey, account})
            Return CType(results(0),ServerConfig)
        End Function
        
        Public Overloads Sub GetConfigurationAsync(ByVal authKey As System.Guid, ByVal account As AccountInfo)
            Me.GetConfigurationAsync(authKey, account, Nothing)
        End Sub
        
        Public Overloads Sub GetConfigurationAsync(ByVal authKey As System.Guid, ByVal account As AccountInfo, ByVal userState As Object)
            If (Me.GetConfigurationOperationCompleted Is Nothing) Then
                Me.GetConfigurationOperationCompleted = AddressOf Me.OnGetConfigurationOperationCompleted
            End If
            Me.InvokeAsync("GetConfiguration", New Object() {authKey, account}, Me.GetConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetConfigurationCompleted(Me, New GetConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a plain String rather than a typed object, so any structure in the response has
        ''' to be parsed by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetConfigurationLegacy", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetConfigurationLegacy(ByVal authKey As System.Guid, ByVal accountID As String, ByVal uniqueID As String) As String
            ' Arguments are sent in the order authKey, accountID, uniqueID.
            Dim results() As Object = Me.Invoke("GetConfigurationLegacy", New Object() {authKey, accountID, uniqueID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetConfigurationLegacyAsync(ByVal authKey As System.Guid, ByVal accountID As String, ByVal uniqueID As String)
            Me.GetConfigurationLegacyAsync(authKey, accountID, uniqueID, Nothing)
        End Sub
        
        Public Overloads Sub GetConfigurationLegacyAsync(ByVal authKey As System.Guid, ByVal accountID As String, ByVal uniqueID As String, ByVal userState As Object)
            If (Me.GetConfigurationLegacyOperationCompleted Is Nothing) Then
                Me.GetConfigurationLegacyOperationCompleted = AddressOf Me.OnGetConfigurationLegacyOperationCompleted
            End If
            Me.InvokeAsync("GetConfigurationLegacy", New Object() {authKey, accountID, uniqueID}, Me.GetConfigurationLegacyOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetConfigurationLegacyOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetConfigurationLegacyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetConfigurationLegacyCompleted(Me, New GetConfigurationLegacyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Also returns a String. The unique identifier travels as an element named strUniqueID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetDBConfiguration", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDBConfiguration(ByVal authKey As System.Guid, ByVal strUniqueID As String) As String
            Dim results() As Object = Me.Invoke("GetDBConfiguration", New Object() {authKey, strUniqueID})
            ' A missing response value becomes Nothing after the cast, not an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetDBConfigurationAsync(ByVal authKey As System.Guid, ByVal strUniqueID As String)
            Me.GetDBConfigurationAsync(authKey, strUniqueID, Nothing)
        End Sub
        
        Public Overloads Sub GetDBConfigurationAsync(ByVal authKey As System.Guid, ByVal strUniqueID As String, ByVal userState As Object)
            If (Me.GetDBConfigurationOperationCompleted Is Nothing) Then
                Me.GetDBConfigurationOperationCompleted = AddressOf Me.OnGetDBConfigurationOperationCompleted
            End If
            Me.InvokeAsync("GetDBConfiguration", New Object() {authKey, strUniqueID}, Me.GetDBConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDBConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDBConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDBConfigurationCompleted(Me, New GetDBConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Needs only the Guid key. The response is deserialized into RackspaceInfo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetRackspaceConfig", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRackspaceConfig(ByVal authKey As System.Guid) As RackspaceInfo
            ' The argument array holds a single element, the key.
            Dim results() As Object = Me.Invoke("GetRackspaceConfig", New Object() {authKey})
            Return CType(results(0),RackspaceInfo)
        End Function
        
        Public Overloads Sub GetRackspaceConfigAsync(ByVal authKey As System.Guid)
            Me.GetRackspaceConfigAsync(authKey, Nothing)
        End Sub
        
        Public Overloads Sub GetRackspaceConfigAsync(ByVal authKey As System.Guid, ByVal userState As Object)
            If (Me.GetRackspaceConfigOperationCompleted Is Nothing) Then
                Me.GetRackspaceConfigOperationCompleted = AddressOf Me.OnGetRackspaceConfigOperationCompleted
            End If
            Me.InvokeAsync("GetRackspaceConfig", New Object() {authKey}, Me.GetRackspaceConfigOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRackspaceConfigOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRackspaceConfigCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRackspaceConfigCompleted(Me, New GetRackspaceConfigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like GetIPSystemInfo, this takes its key as a String rather than a Guid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetAWSConfig", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAWSConfig(ByVal authKey As String) As AwsInfo
            ' The response is deserialized into AwsInfo.
            Dim results() As Object = Me.Invoke("GetAWSConfig", New Object() {authKey})
            Return CType(results(0),AwsInfo)
        End Function
        
        Public Overloads Sub GetAWSConfigAsync(ByVal authKey As String)
            Me.GetAWSConfigAsync(authKey, Nothing)
        End Sub
        
        Public Overloads Sub GetAWSConfigAsync(ByVal authKey As String, ByVal userState As Object)
            If (Me.GetAWSConfigOperationCompleted Is Nothing) Then
                Me.GetAWSConfigOperationCompleted = AddressOf Me.OnGetAWSConfigOperationCompleted
            End If
            Me.InvokeAsync("GetAWSConfig", New Object() {authKey}, Me.GetAWSConfigOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAWSConfigOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAWSConfigCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAWSConfigCompleted(Me, New GetAWSConfigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of ServerConfig, one per configuration the service returns for the
        ''' account number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetConfigurationsByAccountNumber", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetConfigurationsByAccountNumber(ByVal authKey As System.Guid, ByVal AccountNumber As String) As ServerConfig()
            Dim results() As Object = Me.Invoke("GetConfigurationsByAccountNumber", New Object() {authKey, AccountNumber})
            ' The result is cast to an array type. An absent result yields Nothing, so callers
            ' should test for Nothing before looping.
            Return CType(results(0),ServerConfig())
        End Function
        
        Public Overloads Sub GetConfigurationsByAccountNumberAsync(ByVal authKey As System.Guid, ByVal AccountNumber As String)
            Me.GetConfigurationsByAccountNumberAsync(authKey, AccountNumber, Nothing)
        End Sub
        
        Public Overloads Sub GetConfigurationsByAccountNumberAsync(ByVal authKey As System.Guid, ByVal AccountNumber As String, ByVal userState As Object)
            If (Me.GetConfigurationsByAccountNumberOperationCompleted Is Nothing) Then
                Me.GetConfigurationsByAccountNumberOperationCompleted = AddressOf Me.OnGetConfigurationsByAccountNumberOperationCompleted
            End If
            Me.InvokeAsync("GetConfigurationsByAccountNumber", New Object() {authKey, AccountNumber}, Me.GetConfigurationsByAccountNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetConfigurationsByAccountNumberOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetConfigurationsByAccountNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetConfigurationsByAccountNumberCompleted(Me, New GetConfigurationsByAccountNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of AccountInfo for the given account number. Element names follow the
        ''' parameter names, including the capitalized AccountNumber.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetAccountInformationByAccountNumber", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountInformationByAccountNumber(ByVal authKey As System.Guid, ByVal AccountNumber As String) As AccountInfo()
            Dim results() As Object = Me.Invoke("GetAccountInformationByAccountNumber", New Object() {authKey, AccountNumber})
            ' As with the other array results, Nothing comes back when the response carries no
            ' array, so check before indexing.
            Return CType(results(0),AccountInfo())
        End Function
        
        Public Overloads Sub GetAccountInformationByAccountNumberAsync(ByVal authKey As System.Guid, ByVal AccountNumber As String)
            Me.GetAccountInformationByAccountNumberAsync(authKey, AccountNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState ties this call to its Completed event and to CancelAsync.
        ''' </summary>
        Public Overloads Sub GetAccountInformationByAccountNumberAsync(ByVal authKey As System.Guid, ByVal AccountNumber As String, ByVal userState As Object)
            If (Me.GetAccountInformationByAccountNumberOperationCompleted Is Nothing) Then
                Me.GetAccountInformationByAccountNumberOperationCompleted = AddressOf Me.OnGetAccountInformationByAccountNumberOperationCompleted
            End If
            Me.InvokeAsync("GetAccountInformationByAccountNumber", New Object() {authKey, AccountNumber}, Me.GetAccountInformationByAccountNumberOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetAccountInformationByAccountNumberCompleted only when a handler has been
        ''' attached.
        ''' </summary>
        Private Sub OnGetAccountInformationByAccountNumberOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAccountInformationByAccountNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAccountInformationByAccountNumberCompleted(Me, New GetAccountInformationByAccountNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class, which aborts the outstanding call started with this
        ''' userState. That operation's Completed event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as a local development service. It returns True only
        ''' when the host text equals localhost, ignoring case, and the port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing address returns False. The empty check compares references with Is, not
            ' string contents.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address makes the Uri constructor throw UriFormatException.
            ' That exception escapes to the constructor or to the Url setter that called this
            ' function.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every case not matched above, including remote hosts, returns False.
            Return false
        End Function
    End Class
    
End Namespace
