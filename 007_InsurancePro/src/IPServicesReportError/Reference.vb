' Sends error reports to a remote SOAP service: a plain report with optional byte attachments, a
' report with named attachment files, and an FTP failure report keyed by Guids. The ReportError
' class reads its endpoint from application settings and offers each operation both as a blocking
' call and as an ...Async method. Each async completion passes through a lazily created callback
' into a public event. The two string-returning operations have their results unwrapped by their
' own event-args classes, while the FTP report returns nothing and completes with plain
' AsyncCompletedEventArgs. Url and UseDefaultCredentials share a flag that decides whether leaving
' a localhost endpoint turns default credentials off.
Namespace IPServicesReportError
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ReportErrorSoap", [Namespace]:="http://www.services.example/IPServices")>  _
    Public Class ReportError
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion delegate per operation; each is built on the first asynchronous call of
        ''' its operation and then reused.
        ''' </summary>
        Private CallReportErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReportErrorWithAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReportFTPErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the endpoint was local at construction and the caller has not set
        ''' UseDefaultCredentials since; the Url setter reads this flag.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigned through the shadowed Url setter, so the credential rule below already
            ' applies to this first assignment.
            Me.Url = My.MySettings.Default.InsurancePro_IPServicesReportError_ReportError
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Setting the property marks the choice as explicit, so the flag is cleared
                ' straight afterwards. Default credentials on localhost stay automatic and are
                ' dropped again if Url later moves off localhost.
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
                ' All three must hold: the current endpoint is local, no explicit choice has been
                ' made, and the new endpoint is not local. For example, moving from localhost port
                ' 5000 to a remote host clears default credentials, while moving to localhost port
                ' 5001 keeps them. The base property is set directly, so the flag stays false.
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
                ' Recording the choice here protects it from the Url setter's automatic reset.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event CallReportErrorCompleted As CallReportErrorCompletedEventHandler
        
        Public Event ReportErrorWithAttachmentsCompleted As ReportErrorWithAttachmentsCompletedEventHandler
        
        Public Event ReportFTPErrorCompleted As ReportFTPErrorCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.services.example/IPServices/ReportError", RequestElementName:="ReportError", RequestNamespace:="http://www.services.example/IPServices", ResponseElementName:="ReportErrorResponse", ResponseNamespace:="http://www.services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallReportError(ByVal strAuthenticate As String, ByVal strSubject As String, ByVal strBody As String, ByVal byAttachment()() As Byte) As <System.Xml.Serialization.XmlElementAttribute("ReportErrorResult")> String
            ' The attribute sends this call as the ReportError operation and reads the answer from
            ' the ReportErrorResult element. Invoke finds that attribute by the method-name
            ' string, so the string and the method name must match. byAttachment is a jagged array
            ' holding one byte array per attachment.
            Dim results() As Object = Me.Invoke("CallReportError", New Object() {strAuthenticate, strSubject, strBody, byAttachment})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CallReportErrorAsync(ByVal strAuthenticate As String, ByVal strSubject As String, ByVal strBody As String, ByVal byAttachment()() As Byte)
            ' Passes Nothing as userState, so the completion event carries no caller state.
            Me.CallReportErrorAsync(strAuthenticate, strSubject, strBody, byAttachment, Nothing)
        End Sub
        
        Public Overloads Sub CallReportErrorAsync(ByVal strAuthenticate As String, ByVal strSubject As String, ByVal strBody As String, ByVal byAttachment()() As Byte, ByVal userState As Object)
            If (Me.CallReportErrorOperationCompleted Is Nothing) Then
                Me.CallReportErrorOperationCompleted = AddressOf Me.OnCallReportErrorOperationCompleted
            End If
            Me.InvokeAsync("CallReportError", New Object() {strAuthenticate, strSubject, strBody, byAttachment}, Me.CallReportErrorOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallReportErrorOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallReportErrorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is subscribed. The handler receives the raw outcome
                ' and meets any error only when it reads Result.
                RaiseEvent CallReportErrorCompleted(Me, New CallReportErrorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.services.example/IPServices/ReportErrorWithAttachments", RequestNamespace:="http://www.services.example/IPServices", ResponseNamespace:="http://www.services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportErrorWithAttachments(ByVal strSubject As String, ByVal strBody As String, ByVal filenames() As String, ByVal files()() As Byte) As String
            ' filenames and files are sent as two separate arrays; the proxy itself does not check
            ' that their lengths agree. results(0) is the returned string.
            Dim results() As Object = Me.Invoke("ReportErrorWithAttachments", New Object() {strSubject, strBody, filenames, files})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ReportErrorWithAttachmentsAsync(ByVal strSubject As String, ByVal strBody As String, ByVal filenames() As String, ByVal files()() As Byte)
            Me.ReportErrorWithAttachmentsAsync(strSubject, strBody, filenames, files, Nothing)
        End Sub
        
        Public Overloads Sub ReportErrorWithAttachmentsAsync(ByVal strSubject As String, ByVal strBody As String, ByVal filenames() As String, ByVal files()() As Byte, ByVal userState As Object)
            If (Me.ReportErrorWithAttachmentsOperationCompleted Is Nothing) Then
                Me.ReportErrorWithAttachmentsOperationCompleted = AddressOf Me.OnReportErrorWithAttachmentsOperationCompleted
            End If
            ' Same argument order as the blocking call, because InvokeAsync matches arguments by
            ' position.
            Me.InvokeAsync("ReportErrorWithAttachments", New Object() {strSubject, strBody, filenames, files}, Me.ReportErrorWithAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReportErrorWithAttachmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReportErrorWithAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome unchanged; an error or cancellation stays hidden until Result
                ' is read.
                RaiseEvent ReportErrorWithAttachmentsCompleted(Me, New ReportErrorWithAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.services.example/IPServices/ReportFTPError", RequestNamespace:="http://www.services.example/IPServices", ResponseNamespace:="http://www.services.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReportFTPError(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal xmlServerConfig As String, ByVal ErrorMessage As String)
            ' The array returned by Invoke is discarded because this operation has no result. The
            ' call returns once the service answers, and a SOAP fault arrives as an exception.
            Me.Invoke("ReportFTPError", New Object() {authKey, AccountID, UniqueID, xmlServerConfig, ErrorMessage})
        End Sub
        
        Public Overloads Sub ReportFTPErrorAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal xmlServerConfig As String, ByVal ErrorMessage As String)
            Me.ReportFTPErrorAsync(authKey, AccountID, UniqueID, xmlServerConfig, ErrorMessage, Nothing)
        End Sub
        
        Public Overloads Sub ReportFTPErrorAsync(ByVal authKey As System.Guid, ByVal AccountID As String, ByVal UniqueID As System.Guid, ByVal xmlServerConfig As String, ByVal ErrorMessage As String, ByVal userState As Object)
            If (Me.ReportFTPErrorOperationCompleted Is Nothing) Then
                Me.ReportFTPErrorOperationCompleted = AddressOf Me.OnReportFTPErrorOperationCompleted
            End If
            ' Same five arguments in the same order as the blocking call, followed by the shared
            ' completion delegate.
            Me.InvokeAsync("ReportFTPError", New Object() {authKey, AccountID, UniqueID, xmlServerConfig, ErrorMessage}, Me.ReportFTPErrorOperationCompleted, userState)
        End Sub
        
        Private Sub OnReportFTPErrorOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReportFTPErrorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value to unwrap, plain AsyncCompletedEventArgs is raised, and
                ' handlers check Error and Cancelled themselves.
                RaiseEvent ReportFTPErrorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class; only the call started with this same userState is
            ' cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' The locality test that the constructor and the Url setter rely on: the host is localhost
        ''' ignoring case and the port is 1024 or higher, so localhost on port 80 counts as remote.
        ''' Null returns false, and a relative or malformed string makes the Uri constructor throw.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CallReportErrorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Guarded read: a failed call's error is rethrown and a cancelled call throws, so
                ' only a successful call yields the string in element 0.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReportErrorWithAttachmentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Same guard; element 0 is the string the service returned for the attachment
                ' report.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
