' Wraps a remote SOAP web service as typed .NET calls, and each remote operation appears as a
' blocking method, two non-blocking overloads and a completion handler. A blocking call packs its
' arguments into an object array in signature order and hands them to the inherited Invoke. It
' then casts the first returned element to the declared result type. A non-blocking call creates
' and caches one SendOrPostCallback per operation and passes it to InvokeAsync; the base class
' later calls that handler, which raises the matching Completed event with the results, error,
' cancel flag and the caller's userState. Credentials are the first two parameters of every
' operation, so the class keeps no login state between calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AgencyBuzzBridge
    
    Partial Public Class api26
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion handler for the InsertOrUpdateLOB operation. The base class calls it through
        ''' the synchronization context captured when InvokeAsync ran, so event handlers run in the
        ''' caller's context (for example a UI thread) rather than on a worker thread.
        ''' </summary>
        Private Sub Onfn_InsertOrUpdateLOBOperationCompleted(ByVal arg As Object)
            ' fn_InsertOrUpdateLOBCompletedEvent is the hidden backing field Visual Basic creates
            ' for the event. When no handler is attached, this check skips building the event
            ' args, and the outcome, including any error, is dropped without notice.
            If (Not (Me.fn_InsertOrUpdateLOBCompletedEvent) Is Nothing) Then
                ' arg is typed Object only to fit the SendOrPostCallback signature; the value
                ' InvokeAsync passes back is an InvokeCompletedEventArgs, so this cast is expected
                ' to succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the whole response array and is passed on uncast, together with
                ' Error, Cancelled and UserState. A failed or cancelled call therefore still
                ' raises the event rather than throwing at this point.
                RaiseEvent fn_InsertOrUpdateLOBCompleted(Me, New fn_InsertOrUpdateLOBCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is sent as the SOAPAction header. Literal use with Wrapped style puts
        ''' the parameters as child elements of one wrapper element named after the operation, in
        ''' the request namespace. Element names come from the .NET parameter names, so renaming
        ''' userName or password here changes the XML on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetLOBs", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetLOBs(ByVal userName As String, ByVal password As String) As System.Data.DataTable
            ' Invoke finds this method's serialization metadata by the name string, so the string
            ' must equal the .NET method name exactly, and the array must list values in parameter
            ' order. The call blocks until the reply arrives or the inherited Timeout elapses; a
            ' SOAP fault from the server surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("fn_GetLOBs", New Object() {userName, password})
            ' results(0) holds the deserialized return element. DataTable reads its schema and
            ' rows from that XML itself; a missing return element casts to Nothing, so callers
            ' should check before touching rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Overload without a userState; the completion event then reports Nothing as UserState,
        ''' which leaves a handler no way to tell overlapping GetLOBs calls apart.
        ''' </summary>
        Public Overloads Sub fn_GetLOBsAsync(ByVal userName As String, ByVal password As String)
            Me.fn_GetLOBsAsync(userName, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once without waiting for the server. The outcome arrives only through
        ''' fn_GetLOBsCompleted, and a failure of the remote call is reported in the event args'
        ''' Error rather than thrown to this caller.
        ''' </summary>
        Public Overloads Sub fn_GetLOBsAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in a field, so later calls
            ' reuse one delegate instead of allocating a new one each time.
            If (Me.fn_GetLOBsOperationCompleted Is Nothing) Then
                Me.fn_GetLOBsOperationCompleted = AddressOf Me.Onfn_GetLOBsOperationCompleted
            End If
            ' The base class holds userState and hands it back in the completion args. Passing the
            ' same object to the inherited CancelAsync cancels this pending call, which then
            ' completes with Cancelled set.
            Me.InvokeAsync("fn_GetLOBs", New Object() {userName, password}, Me.fn_GetLOBsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Nothing is cast to DataTable here, so a response of an unexpected type does not fail
        ''' inside this handler; it surfaces only when a subscriber reads the result from the event
        ''' args.
        ''' </summary>
        Private Sub Onfn_GetLOBsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetLOBsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetLOBsCompleted(Me, New fn_GetLOBsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding settings match the other operations; only the action and the wrapper element
        ''' name change. The reply is deserialized into ResponseTable rather than a bare DataTable
        ''' as in fn_GetLOBs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetSocialNetworks", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetSocialNetworks(ByVal userName As String, ByVal password As String) As ResponseTable
            Dim results() As Object = Me.Invoke("fn_GetSocialNetworks", New Object() {userName, password})
            ' XmlSerializer picks the target type from this method's declared return type, so the
            ' cast succeeds whenever a return element was present and otherwise yields Nothing.
            Return CType(results(0),ResponseTable)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fn_GetSocialNetworksAsync(ByVal userName As String, ByVal password As String)
            Me.fn_GetSocialNetworksAsync(userName, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation has its own completion delegate field, so a finishing GetSocialNetworks
        ''' request raises only its own event, even when several different operations are
        ''' outstanding on one client instance.
        ''' </summary>
        Public Overloads Sub fn_GetSocialNetworksAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
            If (Me.fn_GetSocialNetworksOperationCompleted Is Nothing) Then
                Me.fn_GetSocialNetworksOperationCompleted = AddressOf Me.Onfn_GetSocialNetworksOperationCompleted
            End If
            ' The two values here must match the blocking method's array; if a parameter is added
            ' to the operation, both arrays need the new value in the same position.
            Me.InvokeAsync("fn_GetSocialNetworks", New Object() {userName, password}, Me.fn_GetSocialNetworksOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The guard reads the event's backing field at completion time, so handlers attached after
        ''' the request started but before it finished are still called.
        ''' </summary>
        Private Sub Onfn_GetSocialNetworksOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetSocialNetworksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetSocialNetworksCompleted(Me, New fn_GetSocialNetworksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only credentials, like fn_GetLOBs and fn_GetSocialNetworks; the reply is mapped
        ''' onto SocialPostResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetScheduledSocialPosts", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetScheduledSocialPosts(ByVal userName As String, ByVal password As String) As SocialPostResponse
            Dim results() As Object = Me.Invoke("fn_GetScheduledSocialPosts", New Object() {userName, password})
            ' A reply of another type would throw InvalidCastException here, on the caller's
            ' thread, after the network round trip has already finished.
            Return CType(results(0),SocialPostResponse)
        End Function
        
        Public Overloads Sub fn_GetScheduledSocialPostsAsync(ByVal userName As String, ByVal password As String)
            Me.fn_GetScheduledSocialPostsAsync(userName, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' The string passed to InvokeAsync below names the blocking method, not this Async method,
        ''' because both paths share the same metadata lookup by name.
        ''' </summary>
        Public Overloads Sub fn_GetScheduledSocialPostsAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
            If (Me.fn_GetScheduledSocialPostsOperationCompleted Is Nothing) Then
                Me.fn_GetScheduledSocialPostsOperationCompleted = AddressOf Me.Onfn_GetScheduledSocialPostsOperationCompleted
            End If
            Me.InvokeAsync("fn_GetScheduledSocialPosts", New Object() {userName, password}, Me.fn_GetScheduledSocialPostsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetScheduledSocialPostsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetScheduledSocialPostsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetScheduledSocialPostsCompleted(Me, New fn_GetScheduledSocialPostsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' social_post_id is a Long, sent as an xsd:long element whose name keeps the parameter's
        ''' underscore spelling; the server must expect exactly that element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeleteScheduledSocialPost", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeleteScheduledSocialPost(ByVal userName As String, ByVal password As String, ByVal social_post_id As Long) As String
            ' The Long is boxed into the Object array; the serializer still writes it as declared
            ' by the method signature, not by the boxed value's runtime type.
            Dim results() As Object = Me.Invoke("fn_DeleteScheduledSocialPost", New Object() {userName, password, social_post_id})
            ' The server's reply is a plain string, and this method does not interpret it, so the
            ' caller must read success or failure from its contents.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fn_DeleteScheduledSocialPostAsync(ByVal userName As String, ByVal password As String, ByVal social_post_id As Long)
            Me.fn_DeleteScheduledSocialPostAsync(userName, password, social_post_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same shape as the other async starters: a cached callback, then InvokeAsync with the id
        ''' and the caller's userState.
        ''' </summary>
        Public Overloads Sub fn_DeleteScheduledSocialPostAsync(ByVal userName As String, ByVal password As String, ByVal social_post_id As Long, ByVal userState As Object)
            If (Me.fn_DeleteScheduledSocialPostOperationCompleted Is Nothing) Then
                Me.fn_DeleteScheduledSocialPostOperationCompleted = AddressOf Me.Onfn_DeleteScheduledSocialPostOperationCompleted
            End If
            ' Three values in the same order as the blocking call; because the array is
            ' Object-typed, a wrong order compiles and fails only when the serializer meets a
            ' value of the wrong type.
            Me.InvokeAsync("fn_DeleteScheduledSocialPost", New Object() {userName, password, social_post_id}, Me.fn_DeleteScheduledSocialPostOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_DeleteScheduledSocialPostOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeleteScheduledSocialPostCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_DeleteScheduledSocialPostCompleted(Me, New fn_DeleteScheduledSocialPostCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' watch_id keeps an underscore, unlike watchId in fn_GetSocialAlerts; each element name is
        ''' fixed by its own parameter and must match what the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeleteSocialWatch", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeleteSocialWatch(ByVal userName As String, ByVal password As String, ByVal watch_id As Long) As String
            Dim results() As Object = Me.Invoke("fn_DeleteSocialWatch", New Object() {userName, password, watch_id})
            ' Returns the raw string reply unchanged; a missing return element yields Nothing
            ' rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fn_DeleteSocialWatchAsync(ByVal userName As String, ByVal password As String, ByVal watch_id As Long)
            Me.fn_DeleteSocialWatchAsync(userName, password, watch_id, Nothing)
        End Sub
        
        Public Overloads Sub fn_DeleteSocialWatchAsync(ByVal userName As String, ByVal password As String, ByVal watch_id As Long, ByVal userState As Object)
            If (Me.fn_DeleteSocialWatchOperationCompleted Is Nothing) Then
                Me.fn_DeleteSocialWatchOperationCompleted = AddressOf Me.Onfn_DeleteSocialWatchOperationCompleted
            End If
            Me.InvokeAsync("fn_DeleteSocialWatch", New Object() {userName, password, watch_id}, Me.fn_DeleteSocialWatchOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_DeleteSocialWatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeleteSocialWatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_DeleteSocialWatchCompleted(Me, New fn_DeleteSocialWatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' url_to_shorten is sent as ordinary element text. The XML serializer escapes characters
        ''' such as ampersands, so the caller passes the URL as is without encoding it first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetShortURL", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetShortURL(ByVal userName As String, ByVal password As String, ByVal url_to_shorten As String) As String
            Dim results() As Object = Me.Invoke("fn_GetShortURL", New Object() {userName, password, url_to_shorten})
            ' The shortened form comes back as the string reply; the proxy does not check that it
            ' is a URL.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fn_GetShortURLAsync(ByVal userName As String, ByVal password As String, ByVal url_to_shorten As String)
            Me.fn_GetShortURLAsync(userName, password, url_to_shorten, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with the other operations, the caller can pass a distinct userState per URL to match
        ''' each completion event to its request.
        ''' </summary>
        Public Overloads Sub fn_GetShortURLAsync(ByVal userName As String, ByVal password As String, ByVal url_to_shorten As String, ByVal userState As Object)
            If (Me.fn_GetShortURLOperationCompleted Is Nothing) Then
                Me.fn_GetShortURLOperationCompleted = AddressOf Me.Onfn_GetShortURLOperationCompleted
            End If
            ' The URL travels as the third element inside the wrapper, after the two credential
            ' elements.
            Me.InvokeAsync("fn_GetShortURL", New Object() {userName, password, url_to_shorten}, Me.fn_GetShortURLOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetShortURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetShortURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetShortURLCompleted(Me, New fn_GetShortURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' posts() is an array of SocialPost, so several posts travel in one request, serialized as
        ''' one element holding a child per post; the reply is a ResponseTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_PublishToSocial", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_PublishToSocial(ByVal userName As String, ByVal password As String, ByVal posts() As SocialPost) As ResponseTable
            ' The whole posts array is one entry in the argument array, not spread out; spreading
            ' it would push values into the wrong parameters.
            Dim results() As Object = Me.Invoke("fn_PublishToSocial", New Object() {userName, password, posts})
            Return CType(results(0),ResponseTable)
        End Function
        
        Public Overloads Sub fn_PublishToSocialAsync(ByVal userName As String, ByVal password As String, ByVal posts() As SocialPost)
            Me.fn_PublishToSocialAsync(userName, password, posts, Nothing)
        End Sub
        
        Public Overloads Sub fn_PublishToSocialAsync(ByVal userName As String, ByVal password As String, ByVal posts() As SocialPost, ByVal userState As Object)
            If (Me.fn_PublishToSocialOperationCompleted Is Nothing) Then
                Me.fn_PublishToSocialOperationCompleted = AddressOf Me.Onfn_PublishToSocialOperationCompleted
            End If
            ' The posts array is captured by reference when the request is queued, so changing its
            ' elements before the call completes can change what is serialized.
            Me.InvokeAsync("fn_PublishToSocial", New Object() {userName, password, posts}, Me.fn_PublishToSocialOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_PublishToSocialOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_PublishToSocialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_PublishToSocialCompleted(Me, New fn_PublishToSocialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' socialWatchIds() lets one call fetch several watches; each Long becomes its own child
        ''' element of the array element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetSocialWatches", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetSocialWatches(ByVal userName As String, ByVal password As String, ByVal socialWatchIds() As Long) As ResponseTable
            Dim results() As Object = Me.Invoke("fn_GetSocialWatches", New Object() {userName, password, socialWatchIds})
            ' The reply is a ResponseTable, the same wrapper type used by fn_GetSocialNetworks and
            ' fn_PublishToSocial.
            Return CType(results(0),ResponseTable)
        End Function
        
        Public Overloads Sub fn_GetSocialWatchesAsync(ByVal userName As String, ByVal password As String, ByVal socialWatchIds() As Long)
            Me.fn_GetSocialWatchesAsync(userName, password, socialWatchIds, Nothing)
        End Sub
        
        Public Overloads Sub fn_GetSocialWatchesAsync(ByVal userName As String, ByVal password As String, ByVal socialWatchIds() As Long, ByVal userState As Object)
            If (Me.fn_GetSocialWatchesOperationCompleted Is Nothing) Then
                Me.fn_GetSocialWatchesOperationCompleted = AddressOf Me.Onfn_GetSocialWatchesOperationCompleted
            End If
            ' The Long array is passed as a single argument, the same way the blocking method
            ' passes it.
            Me.InvokeAsync("fn_GetSocialWatches", New Object() {userName, password, socialWatchIds}, Me.fn_GetSocialWatchesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetSocialWatchesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetSocialWatchesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetSocialWatchesCompleted(Me, New fn_GetSocialWatchesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' alertId travels as xsd:long and cleared as xsd:boolean, written as true or false; the
        ''' reply is a plain string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_SetAlertStatus", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_SetAlertStatus(ByVal userName As String, ByVal password As String, ByVal alertId As Long, ByVal cleared As Boolean) As String
            ' Four values, alertId before cleared, matching the parameter order. Swapping them
            ' would still compile and would fail only at serialization time.
            Dim results() As Object = Me.Invoke("fn_SetAlertStatus", New Object() {userName, password, alertId, cleared})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fn_SetAlertStatusAsync(ByVal userName As String, ByVal password As String, ByVal alertId As Long, ByVal cleared As Boolean)
            Me.fn_SetAlertStatusAsync(userName, password, alertId, cleared, Nothing)
        End Sub
        
        Public Overloads Sub fn_SetAlertStatusAsync(ByVal userName As String, ByVal password As String, ByVal alertId As Long, ByVal cleared As Boolean, ByVal userState As Object)
            If (Me.fn_SetAlertStatusOperationCompleted Is Nothing) Then
                Me.fn_SetAlertStatusOperationCompleted = AddressOf Me.Onfn_SetAlertStatusOperationCompleted
            End If
            ' The Boolean is boxed along with the other values, and the caller's userState is
            ' handed back untouched in fn_SetAlertStatusCompleted.
            Me.InvokeAsync("fn_SetAlertStatus", New Object() {userName, password, alertId, cleared}, Me.fn_SetAlertStatusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_SetAlertStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_SetAlertStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_SetAlertStatusCompleted(Me, New fn_SetAlertStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single watchId and returns the alerts as a ResponseTable; the element is named
        ''' watchId, without the underscore used by fn_DeleteSocialWatch.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetSocialAlerts", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetSocialAlerts(ByVal userName As String, ByVal password As String, ByVal watchId As Long) As ResponseTable
            Dim results() As Object = Me.Invoke("fn_GetSocialAlerts", New Object() {userName, password, watchId})
            ' A missing return element casts to Nothing, so callers should test the result before
            ' using it.
            Return CType(results(0),ResponseTable)
        End Function
        
        Public Overloads Sub fn_GetSocialAlertsAsync(ByVal userName As String, ByVal password As String, ByVal watchId As Long)
            Me.fn_GetSocialAlertsAsync(userName, password, watchId, Nothing)
        End Sub
        
        Public Overloads Sub fn_GetSocialAlertsAsync(ByVal userName As String, ByVal password As String, ByVal watchId As Long, ByVal userState As Object)
            If (Me.fn_GetSocialAlertsOperationCompleted Is Nothing) Then
                Me.fn_GetSocialAlertsOperationCompleted = AddressOf Me.Onfn_GetSocialAlertsOperationCompleted
            End If
            Me.InvokeAsync("fn_GetSocialAlerts", New Object() {userName, password, watchId}, Me.fn_GetSocialAlertsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetSocialAlertsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetSocialAlertsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetSocialAlertsCompleted(Me, New fn_GetSocialAlertsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' watch is a SocialNetworkWatch object that XmlSerializer writes out from its public
        ''' members into one element; the reply is a ResponseInteger.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_WriteSocialWatch", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_WriteSocialWatch(ByVal userName As String, ByVal password As String, ByVal watch As SocialNetworkWatch) As ResponseInteger
            Dim results() As Object = Me.Invoke("fn_WriteSocialWatch", New Object() {userName, password, watch})
            ' The reply is a ResponseInteger wrapper, not a bare Integer, so the numeric value has
            ' to be read from the returned object.
            Return CType(results(0),ResponseInteger)
        End Function
        
        Public Overloads Sub fn_WriteSocialWatchAsync(ByVal userName As String, ByVal password As String, ByVal watch As SocialNetworkWatch)
            Me.fn_WriteSocialWatchAsync(userName, password, watch, Nothing)
        End Sub
        
        Public Overloads Sub fn_WriteSocialWatchAsync(ByVal userName As String, ByVal password As String, ByVal watch As SocialNetworkWatch, ByVal userState As Object)
            If (Me.fn_WriteSocialWatchOperationCompleted Is Nothing) Then
                Me.fn_WriteSocialWatchOperationCompleted = AddressOf Me.Onfn_WriteSocialWatchOperationCompleted
            End If
            ' The watch object is serialized when the request is sent, not when this call returns,
            ' so it should not be changed until the completion event fires.
            Me.InvokeAsync("fn_WriteSocialWatch", New Object() {userName, password, watch}, Me.fn_WriteSocialWatchOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_WriteSocialWatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_WriteSocialWatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_WriteSocialWatchCompleted(Me, New fn_WriteSocialWatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' account is an Account object serialized into one element; unlike the other write
        ''' operations, the reply is a ResponseGuid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_WriteAccount", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_WriteAccount(ByVal userName As String, ByVal password As String, ByVal account As Account) As ResponseGuid
            Dim results() As Object = Me.Invoke("fn_WriteAccount", New Object() {userName, password, account})
            ' Casting to ResponseGuid leaves the Guid inside the returned wrapper object, where
            ' the caller must read it.
            Return CType(results(0),ResponseGuid)
        End Function
        
        Public Overloads Sub fn_WriteAccountAsync(ByVal userName As String, ByVal password As String, ByVal account As Account)
            Me.fn_WriteAccountAsync(userName, password, account, Nothing)
        End Sub
        
        Public Overloads Sub fn_WriteAccountAsync(ByVal userName As String, ByVal password As String, ByVal account As Account, ByVal userState As Object)
            If (Me.fn_WriteAccountOperationCompleted Is Nothing) Then
                Me.fn_WriteAccountOperationCompleted = AddressOf Me.Onfn_WriteAccountOperationCompleted
            End If
            ' The Account object is passed by reference in the argument array, as in the blocking
            ' method.
            Me.InvokeAsync("fn_WriteAccount", New Object() {userName, password, account}, Me.fn_WriteAccountOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_WriteAccountOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_WriteAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_WriteAccountCompleted(Me, New fn_WriteAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' user is a User object serialized into one element; the reply is a ResponseInteger, like
        ''' fn_WriteSocialWatch and fn_WriteLocation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_WriteUser", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_WriteUser(ByVal userName As String, ByVal password As String, ByVal user As User) As ResponseInteger
            Dim results() As Object = Me.Invoke("fn_WriteUser", New Object() {userName, password, user})
            ' The same cast rule applies: a reply of a different type throws, and a missing reply
            ' yields Nothing.
            Return CType(results(0),ResponseInteger)
        End Function
        
        Public Overloads Sub fn_WriteUserAsync(ByVal userName As String, ByVal password As String, ByVal user As User)
            Me.fn_WriteUserAsync(userName, password, user, Nothing)
        End Sub
        
        Public Overloads Sub fn_WriteUserAsync(ByVal userName As String, ByVal password As String, ByVal user As User, ByVal userState As Object)
            If (Me.fn_WriteUserOperationCompleted Is Nothing) Then
                Me.fn_WriteUserOperationCompleted = AddressOf Me.Onfn_WriteUserOperationCompleted
            End If
            ' Credentials come first, then the User object, mirroring the blocking method's array.
            Me.InvokeAsync("fn_WriteUser", New Object() {userName, password, user}, Me.fn_WriteUserOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_WriteUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_WriteUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_WriteUserCompleted(Me, New fn_WriteUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' location is a Location object serialized into one element, with a ResponseInteger reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_WriteLocation", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_WriteLocation(ByVal userName As String, ByVal password As String, ByVal location As Location) As ResponseInteger
            Dim results() As Object = Me.Invoke("fn_WriteLocation", New Object() {userName, password, location})
            ' The returned wrapper is passed straight back without any check of its contents.
            Return CType(results(0),ResponseInteger)
        End Function
        
        Public Overloads Sub fn_WriteLocationAsync(ByVal userName As String, ByVal password As String, ByVal location As Location)
            Me.fn_WriteLocationAsync(userName, password, location, Nothing)
        End Sub
        
        Public Overloads Sub fn_WriteLocationAsync(ByVal userName As String, ByVal password As String, ByVal location As Location, ByVal userState As Object)
            If (Me.fn_WriteLocationOperationCompleted Is Nothing) Then
                Me.fn_WriteLocationOperationCompleted = AddressOf Me.Onfn_WriteLocationOperationCompleted
            End If
            Me.InvokeAsync("fn_WriteLocation", New Object() {userName, password, location}, Me.fn_WriteLocationOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_WriteLocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_WriteLocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_WriteLocationCompleted(Me, New fn_WriteLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' contentsJson is sent as plain element text; the proxy does not parse or validate it as
        ''' JSON, so malformed content is detected only by the server, if at all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_QueuePrintMailing", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_QueuePrintMailing(ByVal userName As String, ByVal password As String, ByVal contentsJson As String) As String
            Dim results() As Object = Me.Invoke("fn_QueuePrintMailing", New Object() {userName, password, contentsJson})
            ' The reply is a plain string that the proxy returns uninterpreted.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fn_QueuePrintMailingAsync(ByVal userName As String, ByVal password As String, ByVal contentsJson As String)
            Me.fn_QueuePrintMailingAsync(userName, password, contentsJson, Nothing)
        End Sub
        
        Public Overloads Sub fn_QueuePrintMailingAsync(ByVal userName As String, ByVal password As String, ByVal contentsJson As String, ByVal userState As Object)
            If (Me.fn_QueuePrintMailingOperationCompleted Is Nothing) Then
                Me.fn_QueuePrintMailingOperationCompleted = AddressOf Me.Onfn_QueuePrintMailingOperationCompleted
            End If
            ' The JSON string is queued as is; like every async starter here, this returns before
            ' the server has seen the request.
            Me.InvokeAsync("fn_QueuePrintMailing", New Object() {userName, password, contentsJson}, Me.fn_QueuePrintMailingOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_QueuePrintMailingOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_QueuePrintMailingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The last completion handler follows the same pattern: skip when nobody listens,
                ' otherwise forward the raw results, error, cancel flag and userState in one
                ' event.
                RaiseEvent fn_QueuePrintMailingCompleted(Me, New fn_QueuePrintMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
