' Wraps a remote SOAP web service as ordinary .NET calls covering mailings, phone scripts,
' surveys, events, policies and carriers, with operations offered as a blocking method, an
' asynchronous pair, or both. A blocking method packs its arguments, in declaration order, into an
' Object array and hands it to the inherited Invoke, which serializes the request, posts it and
' deserializes the reply; the method then casts the first result slot to its declared return type.
' The asynchronous pairs go through InvokeAsync instead, and each operation caches one callback
' delegate in its own field. That callback turns the framework's InvokeCompletedEventArgs into the
' operation's own completed-event arguments and raises the matching event. Every call shown sends
' the account name and password as its first two arguments.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AgencyBuzzBridge
    
    Partial Public Class api26
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Short overload that forwards all 23 insert-mailing values and adds Nothing as the user
        ''' state. As a result, a completion raised from this call cannot be told apart from other
        ''' pending insert-mailing calls by its UserState.
        ''' </summary>
        Public Overloads Sub fn_InsertMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, ByVal MailingContent() As MailingContentItem, ByVal strMailingFromName As String, ByVal strMailingFromEmail As String, ByVal bolMailingEmbedImages As Boolean, ByVal intTemplateId As Integer, ByVal strBackgroundImage As String, ByVal strBackgroundColor As String, ByVal strAlignment As String, ByVal bolDisableHeader As Boolean, ByVal strLinkColor As String, ByVal strSubscriptionID As String, ByVal strSubscriptionItemID As String, ByVal strEventID As String, ByVal strListID As String, ByVal strInterestID As String, ByVal intAddToLobID As Integer, ByVal uidAddToDLID As System.Guid, ByVal uidSendMailingID As System.Guid)
            Me.fn_InsertMailingAsync(inUserName, inPassword, strMailingName, intMailingTypeID, intMailingStatusID, MailingContent, strMailingFromName, strMailingFromEmail, bolMailingEmbedImages, intTemplateId, strBackgroundImage, strBackgroundColor, strAlignment, bolDisableHeader, strLinkColor, strSubscriptionID, strSubscriptionItemID, strEventID, strListID, strInterestID, intAddToLobID, uidAddToDLID, uidSendMailingID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the insert without blocking, and the reply arrives later through
        ''' fn_InsertMailingCompleted. userState is echoed back as the event's UserState and is the
        ''' token a caller passes to CancelAsync to cancel this particular request.
        ''' </summary>
        Public Overloads Sub fn_InsertMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, ByVal MailingContent() As MailingContentItem, ByVal strMailingFromName As String, ByVal strMailingFromEmail As String, ByVal bolMailingEmbedImages As Boolean, ByVal intTemplateId As Integer, ByVal strBackgroundImage As String, ByVal strBackgroundColor As String, ByVal strAlignment As String, ByVal bolDisableHeader As Boolean, ByVal strLinkColor As String, ByVal strSubscriptionID As String, ByVal strSubscriptionItemID As String, ByVal strEventID As String, ByVal strListID As String, ByVal strInterestID As String, ByVal intAddToLobID As Integer, ByVal uidAddToDLID As System.Guid, ByVal uidSendMailingID As System.Guid, ByVal userState As Object)
            ' The callback delegate is built on first use and then kept in this field, so later
            ' calls reuse one instance rather than allocating a delegate per request.
            If (Me.fn_InsertMailingOperationCompleted Is Nothing) Then
                Me.fn_InsertMailingOperationCompleted = AddressOf Me.Onfn_InsertMailingOperationCompleted
            End If
            ' Array positions are matched to the parameter list of the SOAP method registered
            ' under this name, so the order must match it exactly. For example, swapping
            ' strSubscriptionID and strEventID would send each value under the other's element
            ' name without any compile-time error.
            Me.InvokeAsync("fn_InsertMailing", New Object() {inUserName, inPassword, strMailingName, intMailingTypeID, intMailingStatusID, MailingContent, strMailingFromName, strMailingFromEmail, bolMailingEmbedImages, intTemplateId, strBackgroundImage, strBackgroundColor, strAlignment, bolDisableHeader, strLinkColor, strSubscriptionID, strSubscriptionItemID, strEventID, strListID, strInterestID, intAddToLobID, uidAddToDLID, uidSendMailingID}, Me.fn_InsertMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this when the request finishes, whether it succeeded, failed or was
        ''' cancelled. The call is posted through the synchronization context captured at start, so
        ''' a call begun on a UI thread raises its event back on that thread.
        ''' </summary>
        Private Sub Onfn_InsertMailingOperationCompleted(ByVal arg As Object)
            ' fn_InsertMailingCompletedEvent is the backing field VB creates for the event.
            ' Testing it skips building event arguments when no handler is attached.
            If (Not (Me.fn_InsertMailingCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs typed as Object, so
                ' this cast recovers the results, error, cancellation flag and state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the deserialized reply, with the return value in slot 0. Error
                ' is set when the request threw or the service returned a fault, and Cancelled is
                ' true after CancelAsync; all four values are passed through unchanged.
                RaiseEvent fn_InsertMailingCompleted(Me, New fn_InsertMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking update of an existing mailing identified by strMailingID. In wrapped literal
        ''' style the request body is one element named after the method, with one child per
        ''' parameter named after that parameter, so renaming a parameter here changes what is sent.
        ''' MailingContent items are marked non-nullable, so the serializer writes no element for a
        ''' Nothing entry in that array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_UpdateMailing", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_UpdateMailing(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingID As String, ByVal strMailingName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal MailingContent() As MailingContentItem, ByVal strMailingFromName As String, ByVal strMailingFromEmail As String, ByVal bolMailingEmbedImages As Boolean, ByVal intTemplateId As Integer, ByVal strBackgroundImage As String, ByVal strBackgroundColor As String, ByVal strAlignment As String, ByVal bolDisableHeader As Boolean, ByVal strLinkColor As String, ByVal strEventID As String, ByVal strListID As String, ByVal strInterestID As String, ByVal intAddToLobID As Integer, ByVal uidAddToDLID As System.Guid, ByVal uidSendMailingID As System.Guid) As String
            ' This call takes 22 values, not the 23 that insert takes: the mailing ID is added
            ' third, and the two subscription values are not sent. Invoke blocks the calling
            ' thread until the response is read, and a SOAP fault surfaces here as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("fn_UpdateMailing", New Object() {inUserName, inPassword, strMailingID, strMailingName, intMailingTypeID, intMailingStatusID, MailingContent, strMailingFromName, strMailingFromEmail, bolMailingEmbedImages, intTemplateId, strBackgroundImage, strBackgroundColor, strAlignment, bolDisableHeader, strLinkColor, strEventID, strListID, strInterestID, intAddToLobID, uidAddToDLID, uidSendMailingID})
            ' Slot 0 of the results holds the return value. ByRef or out parameters would follow
            ' it, but this operation has none.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as the user state, exactly as the
        ''' insert-mailing short form does.
        ''' </summary>
        Public Overloads Sub fn_UpdateMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingID As String, ByVal strMailingName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, ByVal MailingContent() As MailingContentItem, ByVal strMailingFromName As String, ByVal strMailingFromEmail As String, ByVal bolMailingEmbedImages As Boolean, ByVal intTemplateId As Integer, ByVal strBackgroundImage As String, ByVal strBackgroundColor As String, ByVal strAlignment As String, ByVal bolDisableHeader As Boolean, ByVal strLinkColor As String, ByVal strEventID As String, ByVal strListID As String, ByVal strInterestID As String, ByVal intAddToLobID As Integer, ByVal uidAddToDLID As System.Guid, ByVal uidSendMailingID As System.Guid)
            Me.fn_UpdateMailingAsync(inUserName, inPassword, strMailingID, strMailingName, intMailingTypeID, intMailingStatusID, MailingContent, strMailingFromName, strMailingFromEmail, bolMailingEmbedImages, intTemplateId, strBackgroundImage, strBackgroundColor, strAlignment, bolDisableHeader, strLinkColor, strEventID, strListID, strInterestID, intAddToLobID, uidAddToDLID, uidSendMailingID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking update, with the outcome delivered by fn_UpdateMailingCompleted. The
        ''' argument array must stay identical to the one in the blocking fn_UpdateMailing, because
        ''' both address the same remote operation.
        ''' </summary>
        Public Overloads Sub fn_UpdateMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingID As String, ByVal strMailingName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, ByVal MailingContent() As MailingContentItem, ByVal strMailingFromName As String, ByVal strMailingFromEmail As String, ByVal bolMailingEmbedImages As Boolean, ByVal intTemplateId As Integer, ByVal strBackgroundImage As String, ByVal strBackgroundColor As String, ByVal strAlignment As String, ByVal bolDisableHeader As Boolean, ByVal strLinkColor As String, ByVal strEventID As String, ByVal strListID As String, ByVal strInterestID As String, ByVal intAddToLobID As Integer, ByVal uidAddToDLID As System.Guid, ByVal uidSendMailingID As System.Guid, ByVal userState As Object)
            ' This delegate field is separate from the insert-mailing field, so completions of the
            ' two operations are routed to their own events and never mixed.
            If (Me.fn_UpdateMailingOperationCompleted Is Nothing) Then
                Me.fn_UpdateMailingOperationCompleted = AddressOf Me.Onfn_UpdateMailingOperationCompleted
            End If
            ' The state and the callback delegate travel with the request, and InvokeAsync returns
            ' immediately.
            Me.InvokeAsync("fn_UpdateMailing", New Object() {inUserName, inPassword, strMailingID, strMailingName, intMailingTypeID, intMailingStatusID, MailingContent, strMailingFromName, strMailingFromEmail, bolMailingEmbedImages, intTemplateId, strBackgroundImage, strBackgroundColor, strAlignment, bolDisableHeader, strLinkColor, strEventID, strListID, strInterestID, intAddToLobID, uidAddToDLID, uidSendMailingID}, Me.fn_UpdateMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same completion path as insert-mailing, but wrapped in
        ''' fn_UpdateMailingCompletedEventArgs so handlers receive the update's string result.
        ''' </summary>
        Private Sub Onfn_UpdateMailingOperationCompleted(ByVal arg As Object)
            ' Building no arguments when there are no subscribers means a completed update with no
            ' listener is dropped silently, including any error it carried.
            If (Not (Me.fn_UpdateMailingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors are not thrown from here; a handler has to inspect the Error property of
                ' the event arguments to learn that the update failed.
                RaiseEvent fn_UpdateMailingCompleted(Me, New fn_UpdateMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a survey addressed by a Guid, whereas mailings, events and phone scripts are
        ''' addressed by string IDs. Guid is a value type, so surveyId is always serialized with a
        ''' value and cannot be omitted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeleteSurvey", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeleteSurvey(ByVal inUserName As String, ByVal inPassword As String, ByVal surveyId As System.Guid) As String
            ' Three values are sent: the credentials and the survey key.
            Dim results() As Object = Me.Invoke("fn_DeleteSurvey", New Object() {inUserName, inPassword, surveyId})
            ' The reply is a plain string; any success or failure wording inside it is defined by
            ' the service, not by this class.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short form with no caller token.
        ''' </summary>
        Public Overloads Sub fn_DeleteSurveyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal surveyId As System.Guid)
            Me.fn_DeleteSurveyAsync(inUserName, inPassword, surveyId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking survey delete, reported through fn_DeleteSurveyCompleted.
        ''' </summary>
        Public Overloads Sub fn_DeleteSurveyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal surveyId As System.Guid, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused for every survey delete.
            If (Me.fn_DeleteSurveyOperationCompleted Is Nothing) Then
                Me.fn_DeleteSurveyOperationCompleted = AddressOf Me.Onfn_DeleteSurveyOperationCompleted
            End If
            Me.InvokeAsync("fn_DeleteSurvey", New Object() {inUserName, inPassword, surveyId}, Me.fn_DeleteSurveyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the framework's completion data into fn_DeleteSurveyCompletedEventArgs and
        ''' raises the event only when a handler is attached.
        ''' </summary>
        Private Sub Onfn_DeleteSurveyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeleteSurveyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_DeleteSurveyCompleted(Me, New fn_DeleteSurveyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a mailing by the same string ID form that fn_UpdateMailing takes as
        ''' strMailingID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeleteMailing", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeleteMailing(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingID As String) As String
            ' Invoke serializes the values under the parameter names inUserName, inPassword and
            ' strMailingID.
            Dim results() As Object = Me.Invoke("fn_DeleteMailing", New Object() {inUserName, inPassword, strMailingID})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short form: state Nothing.
        ''' </summary>
        Public Overloads Sub fn_DeleteMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingID As String)
            Me.fn_DeleteMailingAsync(inUserName, inPassword, strMailingID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking mailing delete, with the result string delivered in
        ''' fn_DeleteMailingCompleted.
        ''' </summary>
        Public Overloads Sub fn_DeleteMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingID As String, ByVal userState As Object)
            If (Me.fn_DeleteMailingOperationCompleted Is Nothing) Then
                Me.fn_DeleteMailingOperationCompleted = AddressOf Me.Onfn_DeleteMailingOperationCompleted
            End If
            Me.InvokeAsync("fn_DeleteMailing", New Object() {inUserName, inPassword, strMailingID}, Me.fn_DeleteMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion callback for mailing deletes; it is tied to this operation alone through
        ''' its cached delegate field.
        ''' </summary>
        Private Sub Onfn_DeleteMailingOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeleteMailingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_DeleteMailingCompleted(Me, New fn_DeleteMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole Event object rather than separate fields. Event is bracketed because it is
        ''' a VB keyword. The reply is a ResponseGuid object instead of a string, so callers read
        ''' the outcome from that object's members.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_WriteEvent", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_WriteEvent(ByVal userName As String, ByVal password As String, ByVal inEvent As [Event]) As ResponseGuid
            ' This operation names its credentials userName and password instead of inUserName and
            ' inPassword. Because wrapped literal style sends parameter names as element names,
            ' the two spellings are not interchangeable.
            Dim results() As Object = Me.Invoke("fn_WriteEvent", New Object() {userName, password, inEvent})
            ' The cast is a reference conversion, so a nil reply yields Nothing instead of
            ' throwing.
            Return CType(results(0),ResponseGuid)
        End Function
        
        ''' <summary>
        ''' Short form passing Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fn_WriteEventAsync(ByVal userName As String, ByVal password As String, ByVal inEvent As [Event])
            Me.fn_WriteEventAsync(userName, password, inEvent, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking event write; the ResponseGuid arrives later inside
        ''' fn_WriteEventCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub fn_WriteEventAsync(ByVal userName As String, ByVal password As String, ByVal inEvent As [Event], ByVal userState As Object)
            If (Me.fn_WriteEventOperationCompleted Is Nothing) Then
                Me.fn_WriteEventOperationCompleted = AddressOf Me.Onfn_WriteEventOperationCompleted
            End If
            Me.InvokeAsync("fn_WriteEvent", New Object() {userName, password, inEvent}, Me.fn_WriteEventOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion as fn_WriteEventCompletedEventArgs and raises
        ''' fn_WriteEventCompleted when a handler is attached.
        ''' </summary>
        Private Sub Onfn_WriteEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_WriteEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_WriteEventCompleted(Me, New fn_WriteEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads one event back by its string ID, with the reply deserialized into a full Event
        ''' object. Like fn_WriteEvent, it uses the userName and password element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetEvent", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetEvent(ByVal userName As String, ByVal password As String, ByVal eventId As String) As [Event]
            ' eventId is the third and final value, matching the remote parameter list.
            Dim results() As Object = Me.Invoke("fn_GetEvent", New Object() {userName, password, eventId})
            ' If the service returns no event element, the result is Nothing, so callers should
            ' test for that before using the Event object.
            Return CType(results(0),[Event])
        End Function
        
        Public Overloads Sub fn_GetEventAsync(ByVal userName As String, ByVal password As String, ByVal eventId As String)
            Me.fn_GetEventAsync(userName, password, eventId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking event read, reported through fn_GetEventCompleted.
        ''' </summary>
        Public Overloads Sub fn_GetEventAsync(ByVal userName As String, ByVal password As String, ByVal eventId As String, ByVal userState As Object)
            If (Me.fn_GetEventOperationCompleted Is Nothing) Then
                Me.fn_GetEventOperationCompleted = AddressOf Me.Onfn_GetEventOperationCompleted
            End If
            Me.InvokeAsync("fn_GetEvent", New Object() {userName, password, eventId}, Me.fn_GetEventOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The Event result travels inside Results and is exposed by fn_GetEventCompletedEventArgs.
        ''' </summary>
        Private Sub Onfn_GetEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetEventCompleted(Me, New fn_GetEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes an event by string ID. It uses the inUserName and inPassword element names,
        ''' unlike the write and get calls for events.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeleteEvent", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeleteEvent(ByVal inUserName As String, ByVal inPassword As String, ByVal strEventID As String) As String
            ' The ID is sent under the element name strEventID.
            Dim results() As Object = Me.Invoke("fn_DeleteEvent", New Object() {inUserName, inPassword, strEventID})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short form with no caller token.
        ''' </summary>
        Public Overloads Sub fn_DeleteEventAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strEventID As String)
            Me.fn_DeleteEventAsync(inUserName, inPassword, strEventID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking event delete, with the result string delivered by fn_DeleteEventCompleted.
        ''' </summary>
        Public Overloads Sub fn_DeleteEventAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strEventID As String, ByVal userState As Object)
            If (Me.fn_DeleteEventOperationCompleted Is Nothing) Then
                Me.fn_DeleteEventOperationCompleted = AddressOf Me.Onfn_DeleteEventOperationCompleted
            End If
            Me.InvokeAsync("fn_DeleteEvent", New Object() {inUserName, inPassword, strEventID}, Me.fn_DeleteEventOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for event deletes, following the same skip-when-unsubscribed rule as
        ''' the other handlers.
        ''' </summary>
        Private Sub Onfn_DeleteEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeleteEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_DeleteEventCompleted(Me, New fn_DeleteEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches one phone script by string ID and returns it as an sPhone object deserialized
        ''' from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_SelectPhone", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_SelectPhone(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneID As String) As sPhone
            ' Invoke maps strPhoneID to the third parameter of the remote operation.
            Dim results() As Object = Me.Invoke("fn_SelectPhone", New Object() {inUserName, inPassword, strPhoneID})
            ' A nil reply casts to Nothing.
            Return CType(results(0),sPhone)
        End Function
        
        Public Overloads Sub fn_SelectPhoneAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneID As String)
            Me.fn_SelectPhoneAsync(inUserName, inPassword, strPhoneID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking phone fetch, with the sPhone delivered by fn_SelectPhoneCompleted.
        ''' </summary>
        Public Overloads Sub fn_SelectPhoneAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneID As String, ByVal userState As Object)
            If (Me.fn_SelectPhoneOperationCompleted Is Nothing) Then
                Me.fn_SelectPhoneOperationCompleted = AddressOf Me.Onfn_SelectPhoneOperationCompleted
            End If
            Me.InvokeAsync("fn_SelectPhone", New Object() {inUserName, inPassword, strPhoneID}, Me.fn_SelectPhoneOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fn_SelectPhoneCompleted carrying the sPhone result inside Results.
        ''' </summary>
        Private Sub Onfn_SelectPhoneOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_SelectPhoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_SelectPhoneCompleted(Me, New fn_SelectPhoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates a phone script from a name, the same mailing type and status codes that mailings
        ''' use, a voice code, and an ordered array of PhoneCommandItem. Array items are
        ''' non-nullable, so the serializer writes no element for a Nothing entry in PhoneCommand.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertPhone", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertPhone(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneScriptName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, ByVal intPhoneVoiceID As Integer, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal PhoneCommand() As PhoneCommandItem) As String
            ' The array is serialized in its index order, and its position as the seventh value
            ' must match the remote signature.
            Dim results() As Object = Me.Invoke("fn_InsertPhone", New Object() {inUserName, inPassword, strPhoneScriptName, intMailingTypeID, intMailingStatusID, intPhoneVoiceID, PhoneCommand})
            ' The string returned is whatever the service reports for the new script.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short form passing Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fn_InsertPhoneAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneScriptName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, ByVal intPhoneVoiceID As Integer, ByVal PhoneCommand() As PhoneCommandItem)
            Me.fn_InsertPhoneAsync(inUserName, inPassword, strPhoneScriptName, intMailingTypeID, intMailingStatusID, intPhoneVoiceID, PhoneCommand, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking phone-script insert, reported through fn_InsertPhoneCompleted.
        ''' </summary>
        Public Overloads Sub fn_InsertPhoneAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneScriptName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, ByVal intPhoneVoiceID As Integer, ByVal PhoneCommand() As PhoneCommandItem, ByVal userState As Object)
            If (Me.fn_InsertPhoneOperationCompleted Is Nothing) Then
                Me.fn_InsertPhoneOperationCompleted = AddressOf Me.Onfn_InsertPhoneOperationCompleted
            End If
            Me.InvokeAsync("fn_InsertPhone", New Object() {inUserName, inPassword, strPhoneScriptName, intMailingTypeID, intMailingStatusID, intPhoneVoiceID, PhoneCommand}, Me.fn_InsertPhoneOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for phone-script inserts.
        ''' </summary>
        Private Sub Onfn_InsertPhoneOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_InsertPhoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_InsertPhoneCompleted(Me, New fn_InsertPhoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Updates a phone script by strPhoneID. The name parameter here is strPhoneName, while
        ''' insert uses strPhoneScriptName, so the two requests carry that value under different
        ''' element names. PhoneCommand has the same non-nullable item rule as on insert.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_UpdatePhone", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_UpdatePhone(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneID As String, ByVal strPhoneName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, ByVal intPhoneVoiceID As Integer, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal PhoneCommand() As PhoneCommandItem) As String
            ' Eight values are sent, which is the seven from insert plus strPhoneID in third
            ' position.
            Dim results() As Object = Me.Invoke("fn_UpdatePhone", New Object() {inUserName, inPassword, strPhoneID, strPhoneName, intMailingTypeID, intMailingStatusID, intPhoneVoiceID, PhoneCommand})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short form: state Nothing.
        ''' </summary>
        Public Overloads Sub fn_UpdatePhoneAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneID As String, ByVal strPhoneName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, ByVal intPhoneVoiceID As Integer, ByVal PhoneCommand() As PhoneCommandItem)
            Me.fn_UpdatePhoneAsync(inUserName, inPassword, strPhoneID, strPhoneName, intMailingTypeID, intMailingStatusID, intPhoneVoiceID, PhoneCommand, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking phone-script update, with its array kept identical to the blocking
        ''' fn_UpdatePhone.
        ''' </summary>
        Public Overloads Sub fn_UpdatePhoneAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneID As String, ByVal strPhoneName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, ByVal intPhoneVoiceID As Integer, ByVal PhoneCommand() As PhoneCommandItem, ByVal userState As Object)
            If (Me.fn_UpdatePhoneOperationCompleted Is Nothing) Then
                Me.fn_UpdatePhoneOperationCompleted = AddressOf Me.Onfn_UpdatePhoneOperationCompleted
            End If
            Me.InvokeAsync("fn_UpdatePhone", New Object() {inUserName, inPassword, strPhoneID, strPhoneName, intMailingTypeID, intMailingStatusID, intPhoneVoiceID, PhoneCommand}, Me.fn_UpdatePhoneOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fn_UpdatePhoneCompleted when a handler is attached.
        ''' </summary>
        Private Sub Onfn_UpdatePhoneOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_UpdatePhoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_UpdatePhoneCompleted(Me, New fn_UpdatePhoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a phone script by the same string ID that select and update take.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeletePhone", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeletePhone(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneID As String) As String
            Dim results() As Object = Me.Invoke("fn_DeletePhone", New Object() {inUserName, inPassword, strPhoneID})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short form passing Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fn_DeletePhoneAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneID As String)
            Me.fn_DeletePhoneAsync(inUserName, inPassword, strPhoneID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking phone-script delete, reported through fn_DeletePhoneCompleted.
        ''' </summary>
        Public Overloads Sub fn_DeletePhoneAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPhoneID As String, ByVal userState As Object)
            If (Me.fn_DeletePhoneOperationCompleted Is Nothing) Then
                Me.fn_DeletePhoneOperationCompleted = AddressOf Me.Onfn_DeletePhoneOperationCompleted
            End If
            Me.InvokeAsync("fn_DeletePhone", New Object() {inUserName, inPassword, strPhoneID}, Me.fn_DeletePhoneOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for phone-script deletes.
        ''' </summary>
        Private Sub Onfn_DeletePhoneOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeletePhoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_DeletePhoneCompleted(Me, New fn_DeletePhoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only credentials, so the service decides the scope from the account alone. The
        ''' whole result comes back as one string, and this class does not parse it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_SelectAllPolicies", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_SelectAllPolicies(ByVal userName As String, ByVal password As String) As String
            ' The array holds just the two credential values.
            Dim results() As Object = Me.Invoke("fn_SelectAllPolicies", New Object() {userName, password})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short form passing Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fn_SelectAllPoliciesAsync(ByVal userName As String, ByVal password As String)
            Me.fn_SelectAllPoliciesAsync(userName, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking policy listing, with the string delivered by fn_SelectAllPoliciesCompleted.
        ''' </summary>
        Public Overloads Sub fn_SelectAllPoliciesAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
            If (Me.fn_SelectAllPoliciesOperationCompleted Is Nothing) Then
                Me.fn_SelectAllPoliciesOperationCompleted = AddressOf Me.Onfn_SelectAllPoliciesOperationCompleted
            End If
            Me.InvokeAsync("fn_SelectAllPolicies", New Object() {userName, password}, Me.fn_SelectAllPoliciesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fn_SelectAllPoliciesCompleted with the reply inside Results.
        ''' </summary>
        Private Sub Onfn_SelectAllPoliciesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_SelectAllPoliciesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_SelectAllPoliciesCompleted(Me, New fn_SelectAllPoliciesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a company name and returns a Long, the only numeric return type in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/RetrieveOrInsertCarrier", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveOrInsertCarrier(ByVal inUserName As String, ByVal inPassword As String, ByVal companyName As String) As Long
            Dim results() As Object = Me.Invoke("RetrieveOrInsertCarrier", New Object() {inUserName, inPassword, companyName})
            ' CType unboxes the Long, and under VB conversion rules a Nothing slot converts to 0
            ' rather than throwing.
            Return CType(results(0),Long)
        End Function
        
        ''' <summary>
        ''' Short form passing Nothing as the user state.
        ''' </summary>
        Public Overloads Sub RetrieveOrInsertCarrierAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal companyName As String)
            Me.RetrieveOrInsertCarrierAsync(inUserName, inPassword, companyName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form that follows the same pattern: the delegate is cached on first use,
        ''' then the request is started with the caller's state.
        ''' </summary>
        Public Overloads Sub RetrieveOrInsertCarrierAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal companyName As String, ByVal userState As Object)
            ' OnRetrieveOrInsertCarrierOperationCompleted is stored once here and reused for later
            ' carrier calls on this instance.
            If (Me.RetrieveOrInsertCarrierOperationCompleted Is Nothing) Then
                Me.RetrieveOrInsertCarrierOperationCompleted = AddressOf Me.OnRetrieveOrInsertCarrierOperationCompleted
            End If
            ' The company name is the third value, matching the blocking RetrieveOrInsertCarrier.
            Me.InvokeAsync("RetrieveOrInsertCarrier", New Object() {inUserName, inPassword, companyName}, Me.RetrieveOrInsertCarrierOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
