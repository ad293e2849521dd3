' Calls a remote SOAP service that processes download contents and returns download information,
' either blocking or through event-based asynchronous calls. The ProcessDownload class takes its
' endpoint from application settings and keeps UseDefaultCredentials in step with whether that
' endpoint is a localhost address. Each asynchronous call starts in an ...Async method, finishes
' in a private callback, and is reported through an event whose arguments class unwraps the
' returned string. Url, UseDefaultCredentials and a private flag share state, so the order of
' assignments in the constructor matters.
Namespace IPServicesProcessDownload
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ProcessDownloadSoap", [Namespace]:="http://procdown.example/")>  _
    Public Class ProcessDownload
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate created on the first asynchronous call and reused after that;
        ''' InvokeAsync sends completion through it.
        ''' </summary>
        Private ProcessDownloadFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDownloadInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has set UseDefaultCredentials, or when the endpoint was not local
        ''' at construction. While it is false, moving Url away from localhost turns default
        ''' credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings and is assigned through the shadowed
            ' Url setter below.
            Me.Url = My.MySettings.Default.InsurancePro_IPServicesProcessDownload_ProcessDownload
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The property setter marks the flag true, so the next line clears it, which keeps
                ' default credentials on a local endpoint automatic rather than the caller's
                ' choice. Swapping these two lines would lock the credentials on.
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
                ' All three conditions must hold. For example, with the flag false, changing Url
                ' from localhost port 8080 to another host turns default credentials off, while
                ' staying on localhost port 8080 leaves them on. The base property is written
                ' directly, so the flag stays false.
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
                ' Any assignment, even of the current value, marks the choice as explicit, and
                ' that stops the Url setter from overriding it later.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event ProcessDownloadFileCompleted As ProcessDownloadFileCompletedEventHandler
        
        Public Event GetDownloadInfoCompleted As GetDownloadInfoCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://procdown.example/ProcessDownloadFile", RequestNamespace:="http://procdown.example/", ResponseNamespace:="http://procdown.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessDownloadFile(ByVal strDownloadContents As String, ByVal strAgencyID As String, ByVal strDBServer As String, ByVal strDBUser As String, ByVal strDBPass As String) As String
            ' Arguments are matched to the SOAP request by position, in parameter order. Invoke
            ' finds the wire operation from this method's name and attribute, so the string has to
            ' match the method name. results(0) holds the returned string.
            Dim results() As Object = Me.Invoke("ProcessDownloadFile", New Object() {strDownloadContents, strAgencyID, strDBServer, strDBUser, strDBPass})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ProcessDownloadFileAsync(ByVal strDownloadContents As String, ByVal strAgencyID As String, ByVal strDBServer As String, ByVal strDBUser As String, ByVal strDBPass As String)
            Me.ProcessDownloadFileAsync(strDownloadContents, strAgencyID, strDBServer, strDBUser, strDBPass, Nothing)
        End Sub
        
        Public Overloads Sub ProcessDownloadFileAsync(ByVal strDownloadContents As String, ByVal strAgencyID As String, ByVal strDBServer As String, ByVal strDBUser As String, ByVal strDBPass As String, ByVal userState As Object)
            ' Built lazily, once per instance; every later call reuses the same delegate.
            If (Me.ProcessDownloadFileOperationCompleted Is Nothing) Then
                Me.ProcessDownloadFileOperationCompleted = AddressOf Me.OnProcessDownloadFileOperationCompleted
            End If
            ' userState comes back in the completion event and identifies the call for
            ' CancelAsync; Nothing is allowed.
            Me.InvokeAsync("ProcessDownloadFile", New Object() {strDownloadContents, strAgencyID, strDBServer, strDBUser, strDBPass}, Me.ProcessDownloadFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnProcessDownloadFileOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field, so no arguments are built when no handler is
            ' attached. The results, error and cancellation flag are passed on unchanged, so a
            ' failure only shows up when the handler reads Result.
            If (Not (Me.ProcessDownloadFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProcessDownloadFileCompleted(Me, New ProcessDownloadFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://procdown.example/GetDownloadInfo", RequestNamespace:="http://procdown.example/", ResponseNamespace:="http://procdown.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDownloadInfo(ByVal authKey As System.Guid) As String
            ' The Guid key is the only argument; results(0) is the returned string.
            Dim results() As Object = Me.Invoke("GetDownloadInfo", New Object() {authKey})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetDownloadInfoAsync(ByVal authKey As System.Guid)
            Me.GetDownloadInfoAsync(authKey, Nothing)
        End Sub
        
        Public Overloads Sub GetDownloadInfoAsync(ByVal authKey As System.Guid, ByVal userState As Object)
            If (Me.GetDownloadInfoOperationCompleted Is Nothing) Then
                Me.GetDownloadInfoOperationCompleted = AddressOf Me.OnGetDownloadInfoOperationCompleted
            End If
            Me.InvokeAsync("GetDownloadInfo", New Object() {authKey}, Me.GetDownloadInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDownloadInfoOperationCompleted(ByVal arg As Object)
            ' Same pattern as the download-file callback: the event is raised only when a handler
            ' is subscribed.
            If (Not (Me.GetDownloadInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDownloadInfoCompleted(Me, New GetDownloadInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only forwards to the base class, which cancels the pending call that was started with
        ''' this same userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats an endpoint as local when its host is localhost in any letter case and its port
        ''' is 1024 or higher. For example, localhost on port 8080 is local but localhost on port 80
        ''' is not. Null returns false, and a string that is not an absolute URI makes the Uri
        ''' constructor throw.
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
    Public Class ProcessDownloadFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Rethrows the call's error, or throws if the call was cancelled, before returning
                ' the string from element 0.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDownloadInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Same guard; element 0 is the information string that GetDownloadInfo returned.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
