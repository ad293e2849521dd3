' Provides a SOAP client for a service with four operations: Authenticate, GetListOfUnread,
' GetItem and ClearItem. Each takes a GUID and a login, and the two item calls also take a second
' GUID, commGUID. Every operation has a blocking form that returns the first response value cast
' to its type. It also has an Async form that starts the call and later raises a matching
' Completed event carrying a typed argument object. The endpoint is read from application settings
' at construction. The shadowed Url and UseDefaultCredentials properties share one flag, so
' default credentials that were switched on automatically for a localhost endpoint are switched
' off again when the endpoint moves elsewhere.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace ws_iwb
    
    ''' <summary>
    ''' Inherits SoapHttpClientProtocol, which writes the arguments into a literal, wrapped SOAP
    ''' body, posts it to Url and deserializes the reply. The attributes on each operation supply
    ''' the SOAP action and namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="getDataSoap", [Namespace]:="https://www.agencyportal.example/ws/getData")>  _
    Public Class getData
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion callback for each operation. Each is created on first Async use and then
        ''' reused, so repeated calls do not allocate a new delegate.
        ''' </summary>
        Private AuthenticateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListOfUnreadOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ClearItemOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has set credentials, or when the endpoint was not local at
        ''' construction. The Url setter only switches default credentials off while this is False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Order matters here. Setting Me.Url goes through the shadowed setter while MyBase.Url is
        ''' still empty, so no credential change happens. For a local endpoint,
        ''' UseDefaultCredentials is then set through the shadowed property, which marks it
        ''' explicit, and the next line clears the flag to record that the choice was automatic.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.InsurancePro_ws_iwb_getData
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must come after the line above, because that assignment has just set the flag to
                ' True.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the inherited credential setting is left alone but treated
                ' as explicit, so later Url changes never alter it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides, so the credential rule only runs when Url is set through
        ''' a getData reference. Code holding a SoapHttpClientProtocol reference sets the base Url
        ''' directly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: the endpoint is localhost on port 8080 with automatic credentials, and
                ' it is then set to a remote host. The old URL is local, the flag is False and the
                ' new URL is not local, so default credentials are switched off before the switch.
                ' Moving from one local port to another, or changing Url after the caller set
                ' credentials, leaves them unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Assigns through MyBase so the shadowed setter is bypassed and the flag stays
                    ' False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, even one that repeats the current value, marks the
        ''' setting as explicit and stops Url from changing it afterwards.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event AuthenticateCompleted As AuthenticateCompletedEventHandler
        
        Public Event GetListOfUnreadCompleted As GetListOfUnreadCompletedEventHandler
        
        Public Event GetItemCompleted As GetItemCompletedEventHandler
        
        Public Event ClearItemCompleted As ClearItemCompletedEventHandler
        
        ''' <summary>
        ''' Invoke finds this method by the name passed to it to read the SOAP attributes, so that
        ''' string must match the method name exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.agencyportal.example/ws/getData/Authenticate", RequestNamespace:="https://www.agencyportal.example/ws/getData", ResponseNamespace:="https://www.agencyportal.example/ws/getData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Authenticate(ByVal apiGUID As System.Guid, ByVal apiLogin As String) As Boolean
            ' Arguments go in parameter order, and the reply's return value is element 0. Service
            ' faults come out of Invoke as SoapException, and transport failures as WebException.
            Dim results() As Object = Me.Invoke("Authenticate", New Object() {apiGUID, apiLogin})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so the completion event cannot tell overlapping calls
        ''' apart.
        ''' </summary>
        Public Overloads Sub AuthenticateAsync(ByVal apiGUID As System.Guid, ByVal apiLogin As String)
            Me.AuthenticateAsync(apiGUID, apiLogin, Nothing)
        End Sub
        
        Public Overloads Sub AuthenticateAsync(ByVal apiGUID As System.Guid, ByVal apiLogin As String, ByVal userState As Object)
            ' Lazy creation: the delegate is built once and kept for every later call.
            If (Me.AuthenticateOperationCompleted Is Nothing) Then
                Me.AuthenticateOperationCompleted = AddressOf Me.OnAuthenticateOperationCompleted
            End If
            ' Returns at once. The callback runs on the synchronization context captured when the
            ' call started, such as the UI thread in a Windows Forms application.
            Me.InvokeAsync("Authenticate", New Object() {apiGUID, apiLogin}, Me.AuthenticateOperationCompleted, userState)
        End Sub
        
        Private Sub OnAuthenticateOperationCompleted(ByVal arg As Object)
            ' AuthenticateCompletedEvent is the hidden delegate field that VB creates for the
            ' event. With no handlers attached, the result is dropped, including any error.
            If (Not (Me.AuthenticateCompletedEvent) Is Nothing) Then
                ' The protocol layer always passes InvokeCompletedEventArgs, whose Results, Error,
                ' Cancelled and UserState are copied into the typed arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AuthenticateCompleted(Me, New AuthenticateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.agencyportal.example/ws/getData/GetListOfUnread", RequestNamespace:="https://www.agencyportal.example/ws/getData", ResponseNamespace:="https://www.agencyportal.example/ws/getData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetListOfUnread(ByVal apiGUID As System.Guid, ByVal apiLogin As String) As System.Data.DataSet
            ' The DataSet arrives in XML form and is rebuilt by the serializer, schema included.
            Dim results() As Object = Me.Invoke("GetListOfUnread", New Object() {apiGUID, apiLogin})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetListOfUnreadAsync(ByVal apiGUID As System.Guid, ByVal apiLogin As String)
            Me.GetListOfUnreadAsync(apiGUID, apiLogin, Nothing)
        End Sub
        
        Public Overloads Sub GetListOfUnreadAsync(ByVal apiGUID As System.Guid, ByVal apiLogin As String, ByVal userState As Object)
            If (Me.GetListOfUnreadOperationCompleted Is Nothing) Then
                Me.GetListOfUnreadOperationCompleted = AddressOf Me.OnGetListOfUnreadOperationCompleted
            End If
            ' userState is handed back unchanged in the completion event and is also the key that
            ' CancelAsync matches on.
            Me.InvokeAsync("GetListOfUnread", New Object() {apiGUID, apiLogin}, Me.GetListOfUnreadOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListOfUnreadOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetListOfUnreadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListOfUnreadCompleted(Me, New GetListOfUnreadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.agencyportal.example/ws/getData/GetItem", RequestNamespace:="https://www.agencyportal.example/ws/getData", ResponseNamespace:="https://www.agencyportal.example/ws/getData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetItem(ByVal apiGUID As System.Guid, ByVal apiLogin As String, ByVal commGUID As System.Guid) As String
            ' The string result is returned as received; a Nothing reply stays Nothing.
            Dim results() As Object = Me.Invoke("GetItem", New Object() {apiGUID, apiLogin, commGUID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetItemAsync(ByVal apiGUID As System.Guid, ByVal apiLogin As String, ByVal commGUID As System.Guid)
            Me.GetItemAsync(apiGUID, apiLogin, commGUID, Nothing)
        End Sub
        
        Public Overloads Sub GetItemAsync(ByVal apiGUID As System.Guid, ByVal apiLogin As String, ByVal commGUID As System.Guid, ByVal userState As Object)
            If (Me.GetItemOperationCompleted Is Nothing) Then
                Me.GetItemOperationCompleted = AddressOf Me.OnGetItemOperationCompleted
            End If
            ' The third argument, commGUID, goes after the credentials, matching the order of the
            ' blocking GetItem.
            Me.InvokeAsync("GetItem", New Object() {apiGUID, apiLogin, commGUID}, Me.GetItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetItemCompleted(Me, New GetItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.agencyportal.example/ws/getData/ClearItem", RequestNamespace:="https://www.agencyportal.example/ws/getData", ResponseNamespace:="https://www.agencyportal.example/ws/getData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClearItem(ByVal apiGUID As System.Guid, ByVal apiLogin As String, ByVal commGUID As System.Guid) As Boolean
            ' Returns the service's Boolean answer; the same commGUID that was used with GetItem
            ' can be passed here.
            Dim results() As Object = Me.Invoke("ClearItem", New Object() {apiGUID, apiLogin, commGUID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ClearItemAsync(ByVal apiGUID As System.Guid, ByVal apiLogin As String, ByVal commGUID As System.Guid)
            Me.ClearItemAsync(apiGUID, apiLogin, commGUID, Nothing)
        End Sub
        
        Public Overloads Sub ClearItemAsync(ByVal apiGUID As System.Guid, ByVal apiLogin As String, ByVal commGUID As System.Guid, ByVal userState As Object)
            If (Me.ClearItemOperationCompleted Is Nothing) Then
                Me.ClearItemOperationCompleted = AddressOf Me.OnClearItemOperationCompleted
            End If
            ' Completion is reported through ClearItemCompleted, which is raised only if a handler
            ' is attached.
            Me.InvokeAsync("ClearItem", New Object() {apiGUID, apiLogin, commGUID}, Me.ClearItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnClearItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClearItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClearItemCompleted(Me, New ClearItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call that was started with the same userState. Its
        ''' completion then reports Cancelled, and reading Result on it throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or empty returns False before parsing, which is why the constructor's first
            ' Url assignment, made while MyBase.Url is empty, never counts as local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException, so
            ' the Url setter and the constructor can throw for such values.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Typed completion arguments for Authenticate, built by OnAuthenticateOperationCompleted from
    ''' the protocol's result array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthenticateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing first element converts to False, so a missing answer reads as failed
                ' authentication.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion arguments for GetListOfUnread; Result exposes the DataSet built from the
    ''' reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetListOfUnreadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Rethrows a stored error or cancellation first, then returns the DataSet, or
                ' Nothing if the reply carried none.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion arguments for GetItem, raised by OnGetItemOperationCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element stays Nothing instead of becoming an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
