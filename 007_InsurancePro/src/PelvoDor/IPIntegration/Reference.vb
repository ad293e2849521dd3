' Calls the integration web service over SOAP and defines the two records it exchanges. The
' Integration client exposes five operations. Each has a blocking method that sends its arguments
' through Invoke and casts slot 0 of the reply. Each also has a pair of Async overloads that post
' through InvokeAsync and raise a matching Completed event when the reply arrives.
' GetIntegrationConfiguration returns an IPAPIConfig, the same type that
' SetIntegrationConfiguration and GetServerConfiguration take in. The endpoint comes from
' application settings, and the shadowed Url and UseDefaultCredentials properties share one flag.
' That flag lets default credentials, switched on automatically for a localhost endpoint, be
' switched off again when the endpoint moves elsewhere.
Imports InsurancePro
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global.PelvoDor.IPIntegration
    
    ''' <summary>
    ''' SoapHttpClientProtocol supplies Invoke, InvokeAsync and the HTTP transport. This class only
    ''' maps each operation to its name, argument order and return type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="IntegrationSoap", [Namespace]:="http://services.example/IPServices")>  _
    Public Class Integration
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion callback per operation. Each is created on the first async call of its
        ''' operation and reused for every later one.
        ''' </summary>
        Private GetIntegrationConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetIntegrationConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetServerConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEZLynxConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductValidationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller sets UseDefaultCredentials through the shadow property, or when the
        ''' endpoint was not local at construction. While it is false, the Url setter may switch
        ''' default credentials off on its own.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.PelvoDor_IPIntegration_Integration
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadow setter, which marks the flag as explicit. The next
                ' line must stay after it to undo that, leaving the credentials marked as
                ' automatic so that a later move to a remote Url can turn them off.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set, so on this instance the Url setter
                ' never touches credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: an instance built with a localhost URL on port 8080 starts with default
                ' credentials on and the flag false. Moving it to a remote host passes all three
                ' tests and turns default credentials off. Moving it to localhost on port 9090
                ' leaves them on. After any explicit UseDefaultCredentials assignment, the
                ' caller's choice is always kept.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays false. Going through the
                    ' shadow setter would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment by a caller records the choice as
        ''' explicit, which stops the Url setter from overriding it.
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
        
        ''' <summary>
        ''' Each Completed event fires once per finished async call of its operation and carries the
        ''' userState given to that call. If no handler is attached, it is skipped.
        ''' </summary>
        Public Event GetIntegrationConfigurationCompleted As GetIntegrationConfigurationCompletedEventHandler
        
        Public Event SetIntegrationConfigurationCompleted As SetIntegrationConfigurationCompletedEventHandler
        
        Public Event GetServerConfigurationCompleted As GetServerConfigurationCompletedEventHandler
        
        Public Event GetEZLynxConfigurationCompleted As GetEZLynxConfigurationCompletedEventHandler
        
        Public Event GetProductValidationCompleted As GetProductValidationCompletedEventHandler
        
        ''' <summary>
        ''' Invoke serializes the arguments, in this array order, into a wrapped literal request
        ''' under the SOAP action set in the attribute, then blocks until the reply arrives. A SOAP
        ''' fault surfaces as an exception from Invoke. Slot 0 holds the return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetIntegrationConfiguration", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIntegrationConfiguration(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As String) As IPAPIConfig
            Dim results() As Object = Me.Invoke("GetIntegrationConfiguration", New Object() {authKey, AccountID, UniqueID})
            Return CType(results(0),IPAPIConfig)
        End Function
        
        ''' <summary>
        ''' Overload with no caller state. The Completed event then reports Nothing as UserState.
        ''' </summary>
        Public Overloads Sub GetIntegrationConfigurationAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As String)
            Me.GetIntegrationConfigurationAsync(authKey, AccountID, UniqueID, Nothing)
        End Sub
        
        Public Overloads Sub GetIntegrationConfigurationAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As String, ByVal userState As Object)
            ' Lazy creation: the same delegate instance serves every later call of this operation.
            If (Me.GetIntegrationConfigurationOperationCompleted Is Nothing) Then
                Me.GetIntegrationConfigurationOperationCompleted = AddressOf Me.OnGetIntegrationConfigurationOperationCompleted
            End If
            ' Returns at once. The reply is later routed to
            ' OnGetIntegrationConfigurationOperationCompleted with userState passed through, and
            ' that same object is what CancelAsync takes to identify this call.
            Me.InvokeAsync("GetIntegrationConfiguration", New Object() {authKey, AccountID, UniqueID}, Me.GetIntegrationConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetIntegrationConfigurationOperationCompleted(ByVal arg As Object)
            ' GetIntegrationConfigurationCompletedEvent is the hidden backing delegate that Visual
            ' Basic creates for the event. Testing it avoids building EventArgs when no one is
            ' listening.
            If (Not (Me.GetIntegrationConfigurationCompletedEvent) Is Nothing) Then
                ' The callback parameter is typed Object. InvokeAsync passes
                ' InvokeCompletedEventArgs, whose Results, Error, Cancelled and UserState go into
                ' the typed args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetIntegrationConfigurationCompleted(Me, New GetIntegrationConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the auth key together with both the current and the replacement IPAPIConfig. The
        ''' service's reply is cast from slot 0 to a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/SetIntegrationConfiguration", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetIntegrationConfiguration(ByVal authKey As System.Guid, ByVal OldConfig As IPAPIConfig, ByVal NewConfig As IPAPIConfig) As String
            Dim results() As Object = Me.Invoke("SetIntegrationConfiguration", New Object() {authKey, OldConfig, NewConfig})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SetIntegrationConfigurationAsync(ByVal authKey As System.Guid, ByVal OldConfig As IPAPIConfig, ByVal NewConfig As IPAPIConfig)
            Me.SetIntegrationConfigurationAsync(authKey, OldConfig, NewConfig, Nothing)
        End Sub
        
        Public Overloads Sub SetIntegrationConfigurationAsync(ByVal authKey As System.Guid, ByVal OldConfig As IPAPIConfig, ByVal NewConfig As IPAPIConfig, ByVal userState As Object)
            If (Me.SetIntegrationConfigurationOperationCompleted Is Nothing) Then
                Me.SetIntegrationConfigurationOperationCompleted = AddressOf Me.OnSetIntegrationConfigurationOperationCompleted
            End If
            Me.InvokeAsync("SetIntegrationConfiguration", New Object() {authKey, OldConfig, NewConfig}, Me.SetIntegrationConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetIntegrationConfigurationOperationCompleted(ByVal arg As Object)
            ' Same guard as the other completion handlers: the typed args are built only when a
            ' handler is attached.
            If (Not (Me.SetIntegrationConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetIntegrationConfigurationCompleted(Me, New SetIntegrationConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an IPAPIConfig, such as the one GetIntegrationConfiguration returns, and yields a
        ''' ServerConfig deserialized from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetServerConfiguration", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServerConfiguration(ByVal authKey As System.Guid, ByVal apiConfig As IPAPIConfig) As ServerConfig
            Dim results() As Object = Me.Invoke("GetServerConfiguration", New Object() {authKey, apiConfig})
            Return CType(results(0),ServerConfig)
        End Function
        
        Public Overloads Sub GetServerConfigurationAsync(ByVal authKey As System.Guid, ByVal apiConfig As IPAPIConfig)
            Me.GetServerConfigurationAsync(authKey, apiConfig, Nothing)
        End Sub
        
        Public Overloads Sub GetServerConfigurationAsync(ByVal authKey As System.Guid, ByVal apiConfig As IPAPIConfig, ByVal userState As Object)
            If (Me.GetServerConfigurationOperationCompleted Is Nothing) Then
                Me.GetServerConfigurationOperationCompleted = AddressOf Me.OnGetServerConfigurationOperationCompleted
            End If
            Me.InvokeAsync("GetServerConfiguration", New Object() {authKey, apiConfig}, Me.GetServerConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetServerConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServerConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetServerConfigurationCompleted(Me, New GetServerConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is a DataTable rather than a typed record. The cast throws
        ''' InvalidCastException if slot 0 holds anything else.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetEZLynxConfiguration", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEZLynxConfiguration(ByVal authKey As System.Guid) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetEZLynxConfiguration", New Object() {authKey})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub GetEZLynxConfigurationAsync(ByVal authKey As System.Guid)
            Me.GetEZLynxConfigurationAsync(authKey, Nothing)
        End Sub
        
        Public Overloads Sub GetEZLynxConfigurationAsync(ByVal authKey As System.Guid, ByVal userState As Object)
            If (Me.GetEZLynxConfigurationOperationCompleted Is Nothing) Then
                Me.GetEZLynxConfigurationOperationCompleted = AddressOf Me.OnGetEZLynxConfigurationOperationCompleted
            End If
            Me.InvokeAsync("GetEZLynxConfiguration", New Object() {authKey}, Me.GetEZLynxConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEZLynxConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEZLynxConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEZLynxConfigurationCompleted(Me, New GetEZLynxConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only one of the five operations that sends no auth key, just the account and product
        ''' code. Under Visual Basic's CType rules, a Nothing slot 0 becomes False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/IPServices/GetProductValidation", RequestNamespace:="http://services.example/IPServices", ResponseNamespace:="http://services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductValidation(ByVal AccountID As String, ByVal ProductCode As String) As Boolean
            Dim results() As Object = Me.Invoke("GetProductValidation", New Object() {AccountID, ProductCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub GetProductValidationAsync(ByVal AccountID As String, ByVal ProductCode As String)
            Me.GetProductValidationAsync(AccountID, ProductCode, Nothing)
        End Sub
        
        Public Overloads Sub GetProductValidationAsync(ByVal AccountID As String, ByVal ProductCode As String, ByVal userState As Object)
            If (Me.GetProductValidationOperationCompleted Is Nothing) Then
                Me.GetProductValidationOperationCompleted = AddressOf Me.OnGetProductValidationOperationCompleted
            End If
            Me.InvokeAsync("GetProductValidation", New Object() {AccountID, ProductCode}, Me.GetProductValidationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductValidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductValidationCompleted(Me, New GetProductValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. The userState must be the same object that was passed to one
        ''' of the Async overloads.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local. Nothing or an empty string gives false.
        ''' Otherwise the result is true only when the host is localhost, in any letter case, and
        ''' the port is 1024 or higher. Example: localhost on port 8080 gives true. Localhost with
        ''' no port uses the scheme's default port, 80 for http, and gives false, as does any other
        ''' host.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A string that is not an absolute URI makes this constructor throw
            ' UriFormatException, which then escapes from the client constructor or the Url
            ' setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Credentials and account key that GetIntegrationConfiguration returns and the other
    ''' configuration operations send back. Each property becomes an element named after it, so the
    ''' property names are part of the service contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3130.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/IPServices")>  _
    Public Class IPAPIConfig
        
        Private integrationUserIDField As String
        
        Private integrationPasswordField As String
        
        ''' <summary>
        ''' A Guid is a value type, so an instance whose AccountGUID was never set still serializes
        ''' the Guid default for it.
        ''' </summary>
        Private accountGUIDField As System.Guid
        
        Public Property IntegrationUserID() As String
            Get
                Return Me.integrationUserIDField
            End Get
            Set
                Me.integrationUserIDField = value
            End Set
        End Property
        
        Public Property IntegrationPassword() As String
            Get
                Return Me.integrationPasswordField
            End Get
            Set
                Me.integrationPasswordField = value
            End Set
        End Property
        
        Public Property AccountGUID() As System.Guid
            Get
                Return Me.accountGUIDField
            End Get
            Set
                Me.accountGUIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Connection settings returned by GetServerConfiguration. Every member, including the port and
    ''' both fee settings, is a String. Callers must parse these values themselves and handle
    ''' Nothing when an element is missing from the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3130.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/IPServices")>  _
    Public Class ServerConfig
        
        Private fTPServerField As String
        
        Private fTPUsernameField As String
        
        Private fTPPasswordField As String
        
        Private sQLServerField As String
        
        ''' <summary>
        ''' The port arrives as text. A reply value such as "5000" must go through Integer.Parse or
        ''' TryParse before it can be used as a number.
        ''' </summary>
        Private sQLPortField As String
        
        Private sQLUsernameField As String
        
        Private sQLPasswordField As String
        
        ''' <summary>
        ''' The service sends this as text, and nothing here checks or converts its format.
        ''' </summary>
        Private commissionOnAgencyFeesField As String
        
        Private percentageBasedFeesField As String
        
        Public Property FTPServer() As String
            Get
                Return Me.fTPServerField
            End Get
            Set
                Me.fTPServerField = value
            End Set
        End Property
        
        Public Property FTPUsername() As String
            Get
                Return Me.fTPUsernameField
            End Get
            Set
                Me.fTPUsernameField = value
            End Set
        End Property
        
        Public Property FTPPassword() As String
            Get
                Return Me.fTPPasswordField
            End Get
            Set
                Me.fTPPasswordField = value
            End Set
        End Property
        
        Public Property SQLServer() As String
            Get
                Return Me.sQLServerField
            End Get
            Set
                Me.sQLServerField = value
            End Set
        End Property
        
        Public Property SQLPort() As String
            Get
                Return Me.sQLPortField
            End Get
            Set
                Me.sQLPortField = value
            End Set
        End Property
        
        Public Property SQLUsername() As String
            Get
                Return Me.sQLUsernameField
            End Get
            Set
                Me.sQLUsernameField = value
            End Set
        End Property
        
        Public Property SQLPassword() As String
            Get
                Return Me.sQLPasswordField
            End Get
            Set
                Me.sQLPasswordField = value
            End Set
        End Property
        
        Public Property CommissionOnAgencyFees() As String
            Get
                Return Me.commissionOnAgencyFeesField
            End Get
            Set
                Me.commissionOnAgencyFeesField = value
            End Set
        End Property
        
        Public Property PercentageBasedFees() As String
            Get
                Return Me.percentageBasedFeesField
            End Get
            Set
                Me.percentageBasedFeesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Built by OnGetIntegrationConfigurationOperationCompleted from the finished call's
    ''' InvokeCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetIntegrationConfigurationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IPAPIConfig
            Get
                ' Rethrows the call's error, wrapped in TargetInvocationException, or throws
                ' InvalidOperationException for a cancelled call, before slot 0 is touched.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),IPAPIConfig)
            End Get
        End Property
    End Class
End Namespace
