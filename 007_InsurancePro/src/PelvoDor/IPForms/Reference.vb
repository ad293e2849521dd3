' Wraps a remote forms service behind a SOAP-over-HTTP client: it lists forms by key/value
' criteria, reads the latest update time, saves, updates and deletes forms, and adds, updates or
' looks up applications. Each operation has three entry points. The blocking call sends the
' arguments through Invoke and casts the first result element. Two async overloads share one path:
' InvokeAsync runs the call, and a completion callback, created once and cached in a field, turns
' the outcome into the matching Completed event. The endpoint is read from application settings,
' and the shadowed Url and UseDefaultCredentials properties keep a flag that decides when implicit
' default credentials are removed.
Option Strict Off
Option Explicit On

Imports InsurancePro
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global.PelvoDor.IPForms
    
    ''' <summary>
    ''' Derives from SoapHttpClientProtocol, so it inherits serialization, HTTP transport, timeouts
    ''' and async bookkeeping, and adds one typed wrapper set per remote operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="IPFormsSoap", [Namespace]:="http://www.forms-service.example/ipforms")>  _
    Public Class IPForms
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these callback fields stays Nothing until the first async call of its operation.
        ''' That call stores a delegate to the private On...Completed method, and later calls reuse
        ''' it instead of allocating a new delegate.
        ''' </summary>
        Private GetFormsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLastDateTimeUpdatedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveNewFormOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateFormOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAppIDFromAppNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateApplicationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddApplicationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteFormOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Starts False. It becomes True when the caller assigns UseDefaultCredentials, or when the
        ''' constructor finds a non-local URL. While it is False, the Url setter may clear default
        ''' credentials it had switched on implicitly.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The construction order matters. Me.Url goes through the shadowed setter before the flag
        ''' is given a value, and only afterwards is the local check applied to the configured
        ''' address.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.PelvoDor_IPForms_IPForms
            ' For an address such as localhost on port 8080, default credentials are turned on but
            ' recorded as implicit. Later, pointing the client at a remote host switches them back
            ' off. Any non-local address marks the setting as explicit, so Url changes leave it
            ' alone.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base property so every URL change passes through the credential check below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The credentials are cleared only when all three conditions hold: the current URL
                ' is local, the default credentials were not set by the caller, and the new URL is
                ' not local. For example, moving from localhost:8080 to a remote host on port 80
                ' clears them, but moving from localhost:8080 to localhost:9000 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly rather than the shadowed one, so the flag
                    ' stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowing makes any assignment, even of the current value, count as an explicit choice
        ''' that later Url changes will not override.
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
        ''' Events are raised only from the private completion callbacks. The Results of their
        ''' arguments hold the deserialized return value.
        ''' </summary>
        Public Event GetFormsListCompleted As GetFormsListCompletedEventHandler
        
        Public Event GetLastDateTimeUpdatedCompleted As GetLastDateTimeUpdatedCompletedEventHandler
        
        Public Event SaveNewFormCompleted As SaveNewFormCompletedEventHandler
        
        Public Event UpdateFormCompleted As UpdateFormCompletedEventHandler
        
        Public Event GetAppIDFromAppNameCompleted As GetAppIDFromAppNameCompletedEventHandler
        
        Public Event UpdateApplicationCompleted As UpdateApplicationCompletedEventHandler
        
        Public Event AddApplicationCompleted As AddApplicationCompletedEventHandler
        
        Public Event DeleteFormCompleted As DeleteFormCompletedEventHandler
        
        ''' <summary>
        ''' Sends the security Guid and the criteria array as one wrapped literal request. The
        ''' response's first element is cast to an IPForm array. A server fault or transport failure
        ''' surfaces as an exception from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.forms-service.example/ipforms/GetFormsList", RequestNamespace:="http://www.forms-service.example/ipforms", ResponseNamespace:="http://www.forms-service.example/ipforms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFormsList(ByVal sec As System.Guid, ByVal criteria() As IPFormsCriteria) As IPForm()
            Dim results() As Object = Me.Invoke("GetFormsList", New Object() {sec, criteria})
            Return CType(results(0),IPForm())
        End Function
        
        ''' <summary>
        ''' This shorter overload passes Nothing as the user state. A call started this way cannot
        ''' be singled out later through CancelAsync with a specific token.
        ''' </summary>
        Public Overloads Sub GetFormsListAsync(ByVal sec As System.Guid, ByVal criteria() As IPFormsCriteria)
            Me.GetFormsListAsync(sec, criteria, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object is handed back unchanged in the completed event's arguments, and it
        ''' identifies this call to CancelAsync.
        ''' </summary>
        Public Overloads Sub GetFormsListAsync(ByVal sec As System.Guid, ByVal criteria() As IPFormsCriteria, ByVal userState As Object)
            If (Me.GetFormsListOperationCompleted Is Nothing) Then
                Me.GetFormsListOperationCompleted = AddressOf Me.OnGetFormsListOperationCompleted
            End If
            Me.InvokeAsync("GetFormsList", New Object() {sec, criteria}, Me.GetFormsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled. The
        ''' event's backing field is checked first, so the arguments are not built when no handler
        ''' is attached.
        ''' </summary>
        Private Sub OnGetFormsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFormsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Error and Cancelled values are passed through as given. Handlers should
                ' inspect them before reading the result.
                RaiseEvent GetFormsListCompleted(Me, New GetFormsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same security Guid and criteria as GetFormsList but returns only a Date.
        ''' Callers can compare it with a previously stored value to decide whether the form list
        ''' needs to be fetched again.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.forms-service.example/ipforms/GetLastDateTimeUpdated", RequestNamespace:="http://www.forms-service.example/ipforms", ResponseNamespace:="http://www.forms-service.example/ipforms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLastDateTimeUpdated(ByVal sec As System.Guid, ByVal criteria() As IPFormsCriteria) As Date
            Dim results() As Object = Me.Invoke("GetLastDateTimeUpdated", New Object() {sec, criteria})
            Return CType(results(0),Date)
        End Function
        
        Public Overloads Sub GetLastDateTimeUpdatedAsync(ByVal sec As System.Guid, ByVal criteria() As IPFormsCriteria)
            Me.GetLastDateTimeUpdatedAsync(sec, criteria, Nothing)
        End Sub
        
        Public Overloads Sub GetLastDateTimeUpdatedAsync(ByVal sec As System.Guid, ByVal criteria() As IPFormsCriteria, ByVal userState As Object)
            If (Me.GetLastDateTimeUpdatedOperationCompleted Is Nothing) Then
                Me.GetLastDateTimeUpdatedOperationCompleted = AddressOf Me.OnGetLastDateTimeUpdatedOperationCompleted
            End If
            Me.InvokeAsync("GetLastDateTimeUpdated", New Object() {sec, criteria}, Me.GetLastDateTimeUpdatedOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLastDateTimeUpdatedOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLastDateTimeUpdatedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLastDateTimeUpdatedCompleted(Me, New GetLastDateTimeUpdatedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The byte array goes on the wire as a base64Binary XML element. The call returns the
        ''' IPForm that the server sends back, not the frm object that was passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.forms-service.example/ipforms/SaveNewForm", RequestNamespace:="http://www.forms-service.example/ipforms", ResponseNamespace:="http://www.forms-service.example/ipforms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveNewForm(ByVal sec As System.Guid, ByVal frm As IPForm, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal binData() As Byte, ByVal strTransform As String) As IPForm
            Dim results() As Object = Me.Invoke("SaveNewForm", New Object() {sec, frm, binData, strTransform})
            Return CType(results(0),IPForm)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and delegates to the five-argument overload.
        ''' </summary>
        Public Overloads Sub SaveNewFormAsync(ByVal sec As System.Guid, ByVal frm As IPForm, ByVal binData() As Byte, ByVal strTransform As String)
            Me.SaveNewFormAsync(sec, frm, binData, strTransform, Nothing)
        End Sub
        
        Public Overloads Sub SaveNewFormAsync(ByVal sec As System.Guid, ByVal frm As IPForm, ByVal binData() As Byte, ByVal strTransform As String, ByVal userState As Object)
            If (Me.SaveNewFormOperationCompleted Is Nothing) Then
                Me.SaveNewFormOperationCompleted = AddressOf Me.OnSaveNewFormOperationCompleted
            End If
            Me.InvokeAsync("SaveNewForm", New Object() {sec, frm, binData, strTransform}, Me.SaveNewFormOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Casts the completed-call arguments and wraps Results, Error, Cancelled and UserState in
        ''' SaveNewFormCompletedEventArgs.
        ''' </summary>
        Private Sub OnSaveNewFormOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveNewFormCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveNewFormCompleted(Me, New SaveNewFormCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has no return value, so the result array from Invoke is discarded. Success is indicated
        ''' only by the absence of an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.forms-service.example/ipforms/UpdateForm", RequestNamespace:="http://www.forms-service.example/ipforms", ResponseNamespace:="http://www.forms-service.example/ipforms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateForm(ByVal sec As System.Guid, ByVal frm As IPForm, ByVal strTransform As String)
            Me.Invoke("UpdateForm", New Object() {sec, frm, strTransform})
        End Sub
        
        Public Overloads Sub UpdateFormAsync(ByVal sec As System.Guid, ByVal frm As IPForm, ByVal strTransform As String)
            Me.UpdateFormAsync(sec, frm, strTransform, Nothing)
        End Sub
        
        Public Overloads Sub UpdateFormAsync(ByVal sec As System.Guid, ByVal frm As IPForm, ByVal strTransform As String, ByVal userState As Object)
            If (Me.UpdateFormOperationCompleted Is Nothing) Then
                Me.UpdateFormOperationCompleted = AddressOf Me.OnUpdateFormOperationCompleted
            End If
            Me.InvokeAsync("UpdateForm", New Object() {sec, frm, strTransform}, Me.UpdateFormOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Operations without a return value raise a plain AsyncCompletedEventArgs, because there
        ''' are no Results to expose.
        ''' </summary>
        Private Sub OnUpdateFormOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateFormCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateFormCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Resolves an application name to its Guid on the server. The Guid can then be passed to
        ''' UpdateApplication as guidAppID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.forms-service.example/ipforms/GetAppIDFromAppName", RequestNamespace:="http://www.forms-service.example/ipforms", ResponseNamespace:="http://www.forms-service.example/ipforms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAppIDFromAppName(ByVal sec As System.Guid, ByVal strApplication As String) As System.Guid
            Dim results() As Object = Me.Invoke("GetAppIDFromAppName", New Object() {sec, strApplication})
            Return CType(results(0),System.Guid)
        End Function
        
        Public Overloads Sub GetAppIDFromAppNameAsync(ByVal sec As System.Guid, ByVal strApplication As String)
            Me.GetAppIDFromAppNameAsync(sec, strApplication, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback delegate is cached in its own field, independent of the other operations'
        ''' callbacks.
        ''' </summary>
        Public Overloads Sub GetAppIDFromAppNameAsync(ByVal sec As System.Guid, ByVal strApplication As String, ByVal userState As Object)
            If (Me.GetAppIDFromAppNameOperationCompleted Is Nothing) Then
                Me.GetAppIDFromAppNameOperationCompleted = AddressOf Me.OnGetAppIDFromAppNameOperationCompleted
            End If
            Me.InvokeAsync("GetAppIDFromAppName", New Object() {sec, strApplication}, Me.GetAppIDFromAppNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAppIDFromAppNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAppIDFromAppNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAppIDFromAppNameCompleted(Me, New GetAppIDFromAppNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the application Guid together with the new name and active state in one request.
        ''' Nothing is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.forms-service.example/ipforms/UpdateApplication", RequestNamespace:="http://www.forms-service.example/ipforms", ResponseNamespace:="http://www.forms-service.example/ipforms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateApplication(ByVal sec As System.Guid, ByVal guidAppID As System.Guid, ByVal Name As String, ByVal Active As Boolean)
            Me.Invoke("UpdateApplication", New Object() {sec, guidAppID, Name, Active})
        End Sub
        
        Public Overloads Sub UpdateApplicationAsync(ByVal sec As System.Guid, ByVal guidAppID As System.Guid, ByVal Name As String, ByVal Active As Boolean)
            Me.UpdateApplicationAsync(sec, guidAppID, Name, Active, Nothing)
        End Sub
        
        Public Overloads Sub UpdateApplicationAsync(ByVal sec As System.Guid, ByVal guidAppID As System.Guid, ByVal Name As String, ByVal Active As Boolean, ByVal userState As Object)
            If (Me.UpdateApplicationOperationCompleted Is Nothing) Then
                Me.UpdateApplicationOperationCompleted = AddressOf Me.OnUpdateApplicationOperationCompleted
            End If
            Me.InvokeAsync("UpdateApplication", New Object() {sec, guidAppID, Name, Active}, Me.UpdateApplicationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Like UpdateForm, completion carries only Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnUpdateApplicationOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateApplicationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateApplicationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the Guid assigned to the new application by the server. That Guid is the handle
        ''' for later UpdateApplication calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.forms-service.example/ipforms/AddApplication", RequestNamespace:="http://www.forms-service.example/ipforms", ResponseNamespace:="http://www.forms-service.example/ipforms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddApplication(ByVal sec As System.Guid, ByVal strApplicationName As String) As System.Guid
            Dim results() As Object = Me.Invoke("AddApplication", New Object() {sec, strApplicationName})
            Return CType(results(0),System.Guid)
        End Function
        
        Public Overloads Sub AddApplicationAsync(ByVal sec As System.Guid, ByVal strApplicationName As String)
            Me.AddApplicationAsync(sec, strApplicationName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate caching and InvokeAsync path as every other async operation
        ''' in the class.
        ''' </summary>
        Public Overloads Sub AddApplicationAsync(ByVal sec As System.Guid, ByVal strApplicationName As String, ByVal userState As Object)
            If (Me.AddApplicationOperationCompleted Is Nothing) Then
                Me.AddApplicationOperationCompleted = AddressOf Me.OnAddApplicationOperationCompleted
            End If
            Me.InvokeAsync("AddApplication", New Object() {sec, strApplicationName}, Me.AddApplicationOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddApplicationOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddApplicationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddApplicationCompleted(Me, New AddApplicationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the whole IPForm plus the transform string rather than just an identifier. The
        ''' signature matches UpdateForm.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.forms-service.example/ipforms/DeleteForm", RequestNamespace:="http://www.forms-service.example/ipforms", ResponseNamespace:="http://www.forms-service.example/ipforms", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteForm(ByVal sec As System.Guid, ByVal frm As IPForm, ByVal strTransform As String)
            Me.Invoke("DeleteForm", New Object() {sec, frm, strTransform})
        End Sub
        
        Public Overloads Sub DeleteFormAsync(ByVal sec As System.Guid, ByVal frm As IPForm, ByVal strTransform As String)
            Me.DeleteFormAsync(sec, frm, strTransform, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes the three arguments in the same order as the blocking DeleteForm, so the request
        ''' body is identical.
        ''' </summary>
        Public Overloads Sub DeleteFormAsync(ByVal sec As System.Guid, ByVal frm As IPForm, ByVal strTransform As String, ByVal userState As Object)
            If (Me.DeleteFormOperationCompleted Is Nothing) Then
                Me.DeleteFormOperationCompleted = AddressOf Me.OnDeleteFormOperationCompleted
            End If
            Me.InvokeAsync("DeleteForm", New Object() {sec, frm, strTransform}, Me.DeleteFormOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion of a delete carries no result, only Error, Cancelled and the caller's user
        ''' state.
        ''' </summary>
        Private Sub OnDeleteFormOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteFormCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteFormCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base implementation, which stops the pending async call started with the
        ''' same userState. Its Completed event then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns False for Nothing or the empty string without parsing. For any other value, New
        ''' Uri throws UriFormatException if the text is not an absolute URI.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must pass. A localhost address on port 8080 returns True, while localhost
            ' on the default port 80 returns False. The host match ignores case, so LOCALHOST also
            ' counts.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' A serializable key/value pair in the service's XML namespace. Arrays of it are the filter
    ''' argument of GetFormsList and GetLastDateTimeUpdated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.forms-service.example/ipforms")>  _
    Public Class IPFormsCriteria
        
        ''' <summary>
        ''' Plain backing fields with no validation, so either value may be Nothing when serialized.
        ''' </summary>
        Private keyField As String
        
        Private valueField As String
        
        ''' <summary>
        ''' The Key and Value properties are what the XML serializer reads and writes, so renaming
        ''' them changes the elements sent to the service.
        ''' </summary>
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
End Namespace
