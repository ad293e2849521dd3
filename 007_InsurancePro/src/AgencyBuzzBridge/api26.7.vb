' Client-side proxy that calls a remote SOAP web service for notes, distribution lists,
' distribution-list members, mailings and contact opt-out. Each operation follows one pattern: a
' synchronous function packs its arguments into an object array and hands it to the inherited
' Invoke, then casts element 0 of the reply. A pair of Async subs sends the same array through
' InvokeAsync with a callback delegate that is created lazily. A private handler then converts the
' library's InvokeCompletedEventArgs into an operation-specific completed event. Every call sends
' inUserName and inPassword as its first two values, and the order of the array must match the
' method's parameter order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AgencyBuzzBridge
    
    Partial Public Class api26
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub fn_UpdateContactOptOutAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String)
            ' The short overload sends Nothing as userState, so callers that never cancel or match
            ' up replies can ignore it. All work happens in the four-argument overload.
            Me.fn_UpdateContactOptOutAsync(inUserName, inPassword, strContactID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_UpdateContactOptOutAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal userState As Object)
            ' The callback delegate is built only on the first async call and kept in the field
            ' after that, so later calls reuse one delegate instead of allocating a new one.
            ' Replacing this check with an unconditional assignment would still work, but it would
            ' create a new delegate on every call.
            If (Me.fn_UpdateContactOptOutOperationCompleted Is Nothing) Then
                Me.fn_UpdateContactOptOutOperationCompleted = AddressOf Me.Onfn_UpdateContactOptOutOperationCompleted
            End If
            ' InvokeAsync finds the SOAP operation by this string among the class's
            ' SOAP-attributed methods, so the name must match exactly. The values are serialized
            ' by position against that method's parameters, so reordering this array sends values
            ' under the wrong element names. userState is returned unchanged on completion and is
            ' the key that CancelAsync takes to cancel this call.
            Me.InvokeAsync("fn_UpdateContactOptOut", New Object() {inUserName, inPassword, strContactID}, Me.fn_UpdateContactOptOutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when the async request finishes, whether it succeeded, failed or was
        ''' cancelled. The library posts it through the SynchronizationContext that was current when
        ''' InvokeAsync was called, so handlers on a UI thread can touch controls directly.
        ''' </summary>
        Private Sub Onfn_UpdateContactOptOutOperationCompleted(ByVal arg As Object)
            ' Visual Basic backs each event with a hidden field named after the event plus
            ' "Event". The field is Nothing when nobody has subscribed, and in that case the reply
            ' is dropped with no error.
            If (Not (Me.fn_UpdateContactOptOutCompletedEvent) Is Nothing) Then
                ' The callback signature takes Object, but InvokeAsync always passes
                ' InvokeCompletedEventArgs, so this cast is the only way to reach the results,
                ' error, cancel flag and state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A failed
                ' call therefore reaches subscribers as a populated Error rather than as an
                ' exception thrown on the caller's thread.
                RaiseEvent fn_UpdateContactOptOutCompleted(Me, New fn_UpdateContactOptOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_SelectNote", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_SelectNote(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strPolicyID As String, ByVal strNoteID As String) As sNote
            ' Invoke blocks until the HTTP reply arrives. It posts to the client's Url, wraps the
            ' five values in an element named after the operation in the request namespace, and
            ' raises SoapException for a SOAP fault or WebException for transport failures.
            Dim results() As Object = Me.Invoke("fn_SelectNote", New Object() {inUserName, inPassword, strContactID, strPolicyID, strNoteID})
            ' For a wrapped document-literal reply, the deserialized return value is at index 0,
            ' and any out parameters would follow it. The cast succeeds only if the reply element
            ' was mapped to sNote.
            Return CType(results(0),sNote)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_SelectNoteAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strPolicyID As String, ByVal strNoteID As String)
            ' This overload forwards with a Nothing state. The six-argument overload holds the
            ' actual request logic.
            Me.fn_SelectNoteAsync(inUserName, inPassword, strContactID, strPolicyID, strNoteID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_SelectNoteAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strPolicyID As String, ByVal strNoteID As String, ByVal userState As Object)
            ' The delegate is cached in the same way as the other async operations, once per proxy
            ' instance.
            If (Me.fn_SelectNoteOperationCompleted Is Nothing) Then
                Me.fn_SelectNoteOperationCompleted = AddressOf Me.Onfn_SelectNoteOperationCompleted
            End If
            ' The argument order here must stay identical to the synchronous fn_SelectNote array:
            ' contact, policy, then note identifier.
            Me.InvokeAsync("fn_SelectNote", New Object() {inUserName, inPassword, strContactID, strPolicyID, strNoteID}, Me.fn_SelectNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion path mirrors the others. It unpacks the library's event args into
        ''' fn_SelectNoteCompletedEventArgs before raising the event.
        ''' </summary>
        Private Sub Onfn_SelectNoteOperationCompleted(ByVal arg As Object)
            ' This is a no-op when no handler is attached to fn_SelectNoteCompleted, so the
            ' fetched note is discarded.
            If (Not (Me.fn_SelectNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed over whole, and the event-args type decides
                ' which element holds the note.
                RaiseEvent fn_SelectNoteCompleted(Me, New fn_SelectNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertNote", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertNote(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strPolicyID As String, ByVal strFollowupDateTime As String, ByVal intNoteClassification As Integer, ByVal txtEnteredBy As String, ByVal txtNotes As String, ByVal intLOBID As Integer, ByVal intUserID As Long) As String
            ' Ten values go out in this order. strFollowupDateTime is sent as the caller's text
            ' with no date formatting here. intNoteClassification and intLOBID are 32-bit, while
            ' intUserID is a Long, so it is serialized as a 64-bit integer despite its prefix.
            Dim results() As Object = Me.Invoke("fn_InsertNote", New Object() {inUserName, inPassword, strContactID, strPolicyID, strFollowupDateTime, intNoteClassification, txtEnteredBy, txtNotes, intLOBID, intUserID})
            ' The reply is read as text. If the reply element is empty, CType of Nothing to String
            ' yields Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_InsertNoteAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strPolicyID As String, ByVal strFollowupDateTime As String, ByVal intNoteClassification As Integer, ByVal txtEnteredBy As String, ByVal txtNotes As String, ByVal intLOBID As Integer, ByVal intUserID As Long)
            ' This forwards all ten note fields plus a Nothing state to the full overload.
            Me.fn_InsertNoteAsync(inUserName, inPassword, strContactID, strPolicyID, strFollowupDateTime, intNoteClassification, txtEnteredBy, txtNotes, intLOBID, intUserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_InsertNoteAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strPolicyID As String, ByVal strFollowupDateTime As String, ByVal intNoteClassification As Integer, ByVal txtEnteredBy As String, ByVal txtNotes As String, ByVal intLOBID As Integer, ByVal intUserID As Long, ByVal userState As Object)
            ' The delegate is created lazily so the first insert pays the small cost and later
            ' inserts reuse it.
            If (Me.fn_InsertNoteOperationCompleted Is Nothing) Then
                Me.fn_InsertNoteOperationCompleted = AddressOf Me.Onfn_InsertNoteOperationCompleted
            End If
            ' This array must list exactly the same ten values in the same order as in
            ' fn_InsertNote, because both are matched to one operation signature.
            Me.InvokeAsync("fn_InsertNote", New Object() {inUserName, inPassword, strContactID, strPolicyID, strFollowupDateTime, intNoteClassification, txtEnteredBy, txtNotes, intLOBID, intUserID}, Me.fn_InsertNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Subscribers to fn_InsertNoteCompleted receive the reply text or the error from here.
        ''' </summary>
        Private Sub Onfn_InsertNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_InsertNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The state object passed to fn_InsertNoteAsync comes back as UserState. This lets
                ' a caller with several inserts in flight tell the replies apart.
                RaiseEvent fn_InsertNoteCompleted(Me, New fn_InsertNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_UpdateNote", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_UpdateNote(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strPolicyID As String, ByVal strFollowupDateTime As String, ByVal strNoteID As String, ByVal intNoteClassification As Integer, ByVal txtEnteredBy As String, ByVal txtNotes As String, ByVal intLOBID As Integer, ByVal intUserID As Long) As String
            ' This array matches fn_InsertNote's except that strNoteID sits sixth, between the
            ' follow-up text and the classification. Copying the insert array without that slot
            ' would shift every later value into the wrong element.
            Dim results() As Object = Me.Invoke("fn_UpdateNote", New Object() {inUserName, inPassword, strContactID, strPolicyID, strFollowupDateTime, strNoteID, intNoteClassification, txtEnteredBy, txtNotes, intLOBID, intUserID})
            ' The update's reply is handled like the insert's, as a plain string cast from index
            ' 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_UpdateNoteAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strPolicyID As String, ByVal strFollowupDateTime As String, ByVal strNoteID As String, ByVal intNoteClassification As Integer, ByVal txtEnteredBy As String, ByVal txtNotes As String, ByVal intLOBID As Integer, ByVal intUserID As Long)
            ' Eleven note fields plus a Nothing state are forwarded. The argument count and order
            ' must match the overload below.
            Me.fn_UpdateNoteAsync(inUserName, inPassword, strContactID, strPolicyID, strFollowupDateTime, strNoteID, intNoteClassification, txtEnteredBy, txtNotes, intLOBID, intUserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_UpdateNoteAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strPolicyID As String, ByVal strFollowupDateTime As String, ByVal strNoteID As String, ByVal intNoteClassification As Integer, ByVal txtEnteredBy As String, ByVal txtNotes As String, ByVal intLOBID As Integer, ByVal intUserID As Long, ByVal userState As Object)
            ' The update's callback is cached separately from the insert's, so each operation
            ' raises only its own completed event.
            If (Me.fn_UpdateNoteOperationCompleted Is Nothing) Then
                Me.fn_UpdateNoteOperationCompleted = AddressOf Me.Onfn_UpdateNoteOperationCompleted
            End If
            ' strNoteID again goes sixth here, keeping this async array aligned with the
            ' synchronous update.
            Me.InvokeAsync("fn_UpdateNote", New Object() {inUserName, inPassword, strContactID, strPolicyID, strFollowupDateTime, strNoteID, intNoteClassification, txtEnteredBy, txtNotes, intLOBID, intUserID}, Me.fn_UpdateNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler converts the raw completion into fn_UpdateNoteCompletedEventArgs.
        ''' </summary>
        Private Sub Onfn_UpdateNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_UpdateNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When Cancelled is True, Results should not be relied on. The flag is passed on
                ' so subscribers can check it first.
                RaiseEvent fn_UpdateNoteCompleted(Me, New fn_UpdateNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeleteNote", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeleteNote(ByVal inUserName As String, ByVal inPassword As String, ByVal note_id As Long) As String
            ' Unlike the string identifiers in the select and update calls, note_id is a Long
            ' here, so it is sent as a 64-bit integer element.
            Dim results() As Object = Me.Invoke("fn_DeleteNote", New Object() {inUserName, inPassword, note_id})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_DeleteNoteAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal note_id As Long)
            ' The three request values are forwarded with a Nothing state.
            Me.fn_DeleteNoteAsync(inUserName, inPassword, note_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_DeleteNoteAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal note_id As Long, ByVal userState As Object)
            ' The delete-note callback is built once and reused for later deletes on this
            ' instance.
            If (Me.fn_DeleteNoteOperationCompleted Is Nothing) Then
                Me.fn_DeleteNoteOperationCompleted = AddressOf Me.Onfn_DeleteNoteOperationCompleted
            End If
            ' The order inUserName, inPassword, note_id must match the synchronous fn_DeleteNote
            ' array.
            Me.InvokeAsync("fn_DeleteNote", New Object() {inUserName, inPassword, note_id}, Me.fn_DeleteNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion of an async note delete arrives here.
        ''' </summary>
        Private Sub Onfn_DeleteNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeleteNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error, cancel flag and state are forwarded without inspection, so any
                ' interpretation of the reply text is left to the subscriber.
                RaiseEvent fn_DeleteNoteCompleted(Me, New fn_DeleteNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertDistributionList", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertDistributionList(ByVal inUserName As String, ByVal inPassword As String, ByVal strDistributionListName As String, ByVal strDistributionListTimestamp As String, ByVal bitPublic As Byte) As String
            ' bitPublic is a Byte, so it is serialized as an unsigned byte value rather than as a
            ' Boolean. The timestamp is passed as text exactly as the caller supplies it.
            Dim results() As Object = Me.Invoke("fn_InsertDistributionList", New Object() {inUserName, inPassword, strDistributionListName, strDistributionListTimestamp, bitPublic})
            ' The reply text is returned as cast from index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_InsertDistributionListAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strDistributionListName As String, ByVal strDistributionListTimestamp As String, ByVal bitPublic As Byte)
            ' The four list fields are forwarded with a Nothing state.
            Me.fn_InsertDistributionListAsync(inUserName, inPassword, strDistributionListName, strDistributionListTimestamp, bitPublic, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_InsertDistributionListAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strDistributionListName As String, ByVal strDistributionListTimestamp As String, ByVal bitPublic As Byte, ByVal userState As Object)
            ' This creates the insert-list callback on first use only.
            If (Me.fn_InsertDistributionListOperationCompleted Is Nothing) Then
                Me.fn_InsertDistributionListOperationCompleted = AddressOf Me.Onfn_InsertDistributionListOperationCompleted
            End If
            ' The value order name, timestamp, bitPublic must stay the same as in the synchronous
            ' insert.
            Me.InvokeAsync("fn_InsertDistributionList", New Object() {inUserName, inPassword, strDistributionListName, strDistributionListTimestamp, bitPublic}, Me.fn_InsertDistributionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Async list-insert replies are routed to fn_InsertDistributionListCompleted here.
        ''' </summary>
        Private Sub Onfn_InsertDistributionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_InsertDistributionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed as the raw array, so the event-args type determines how the
                ' returned text is read.
                RaiseEvent fn_InsertDistributionListCompleted(Me, New fn_InsertDistributionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_UpdateDistributionList", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_UpdateDistributionList(ByVal inUserName As String, ByVal inPassword As String, ByVal strDistributionListID As String, ByVal strDistributionListName As String, ByVal bitPublic As Byte) As String
            ' The update takes the list identifier before the name and drops the timestamp that
            ' the insert sends. Its array is therefore not interchangeable with the insert's.
            Dim results() As Object = Me.Invoke("fn_UpdateDistributionList", New Object() {inUserName, inPassword, strDistributionListID, strDistributionListName, bitPublic})
            ' The update's reply is read from index 0 as text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_UpdateDistributionListAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strDistributionListID As String, ByVal strDistributionListName As String, ByVal bitPublic As Byte)
            ' This forwards with a Nothing state to the six-argument overload.
            Me.fn_UpdateDistributionListAsync(inUserName, inPassword, strDistributionListID, strDistributionListName, bitPublic, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_UpdateDistributionListAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strDistributionListID As String, ByVal strDistributionListName As String, ByVal bitPublic As Byte, ByVal userState As Object)
            ' The callback field for list updates is filled the first time this runs.
            If (Me.fn_UpdateDistributionListOperationCompleted Is Nothing) Then
                Me.fn_UpdateDistributionListOperationCompleted = AddressOf Me.Onfn_UpdateDistributionListOperationCompleted
            End If
            ' The identifier, name and bitPublic must appear in the same order as in
            ' fn_UpdateDistributionList.
            Me.InvokeAsync("fn_UpdateDistributionList", New Object() {inUserName, inPassword, strDistributionListID, strDistributionListName, bitPublic}, Me.fn_UpdateDistributionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion path for an async list update.
        ''' </summary>
        Private Sub Onfn_UpdateDistributionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_UpdateDistributionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four completion parts are forwarded to fn_UpdateDistributionListCompleted
                ' unchanged.
                RaiseEvent fn_UpdateDistributionListCompleted(Me, New fn_UpdateDistributionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeleteDistributionList", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeleteDistributionList(ByVal inUserName As String, ByVal inPassword As String, ByVal distribution_list_id As String) As String
            ' The list identifier is a String here, in contrast to the Long note_id that
            ' fn_DeleteNote takes.
            Dim results() As Object = Me.Invoke("fn_DeleteDistributionList", New Object() {inUserName, inPassword, distribution_list_id})
            ' A reply with no content comes back as Nothing through this cast.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_DeleteDistributionListAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal distribution_list_id As String)
            ' The short overload passes Nothing for userState.
            Me.fn_DeleteDistributionListAsync(inUserName, inPassword, distribution_list_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_DeleteDistributionListAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal distribution_list_id As String, ByVal userState As Object)
            ' The list-delete callback is lazily created and reused.
            If (Me.fn_DeleteDistributionListOperationCompleted Is Nothing) Then
                Me.fn_DeleteDistributionListOperationCompleted = AddressOf Me.Onfn_DeleteDistributionListOperationCompleted
            End If
            ' Only credentials and the list identifier are sent, in that order.
            Me.InvokeAsync("fn_DeleteDistributionList", New Object() {inUserName, inPassword, distribution_list_id}, Me.fn_DeleteDistributionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler raises fn_DeleteDistributionListCompleted when the async delete ends.
        ''' </summary>
        Private Sub Onfn_DeleteDistributionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeleteDistributionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any transport or SOAP failure surfaces only through the Error argument raised
                ' here.
                RaiseEvent fn_DeleteDistributionListCompleted(Me, New fn_DeleteDistributionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertDistributionListMember", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertDistributionListMember(ByVal inUserName As String, ByVal inPassword As String, ByVal contact_id As String, ByVal distribution_list_id As String, ByVal blnIgnoreRules As Boolean) As String
            ' blnIgnoreRules is sent as a Boolean element after the two identifiers. The proxy
            ' passes it along without applying any rule of its own.
            Dim results() As Object = Me.Invoke("fn_InsertDistributionListMember", New Object() {inUserName, inPassword, contact_id, distribution_list_id, blnIgnoreRules})
            ' Element 0 of the reply is returned as text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_InsertDistributionListMemberAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal contact_id As String, ByVal distribution_list_id As String, ByVal blnIgnoreRules As Boolean)
            ' The five member fields are forwarded with a Nothing state.
            Me.fn_InsertDistributionListMemberAsync(inUserName, inPassword, contact_id, distribution_list_id, blnIgnoreRules, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_InsertDistributionListMemberAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal contact_id As String, ByVal distribution_list_id As String, ByVal blnIgnoreRules As Boolean, ByVal userState As Object)
            ' The member-insert callback is cached after its first creation.
            If (Me.fn_InsertDistributionListMemberOperationCompleted Is Nothing) Then
                Me.fn_InsertDistributionListMemberOperationCompleted = AddressOf Me.Onfn_InsertDistributionListMemberOperationCompleted
            End If
            ' contact_id comes before distribution_list_id, the same order as the synchronous call
            ' and the member-delete call.
            Me.InvokeAsync("fn_InsertDistributionListMember", New Object() {inUserName, inPassword, contact_id, distribution_list_id, blnIgnoreRules}, Me.fn_InsertDistributionListMemberOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Async member-insert completions are turned into fn_InsertDistributionListMemberCompleted
        ''' here.
        ''' </summary>
        Private Sub Onfn_InsertDistributionListMemberOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_InsertDistributionListMemberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's state object comes back as UserState, which lets a batch of member
                ' inserts be matched to their replies.
                RaiseEvent fn_InsertDistributionListMemberCompleted(Me, New fn_InsertDistributionListMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeleteDistributionListMember", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeleteDistributionListMember(ByVal inUserName As String, ByVal inPassword As String, ByVal contact_id As String, ByVal distribution_list_id As String) As String
            ' The member delete uses the same contact-then-list order as the insert but has no
            ' blnIgnoreRules value.
            Dim results() As Object = Me.Invoke("fn_DeleteDistributionListMember", New Object() {inUserName, inPassword, contact_id, distribution_list_id})
            ' The reply is cast to String from the first result slot.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_DeleteDistributionListMemberAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal contact_id As String, ByVal distribution_list_id As String)
            ' This forwards to the overload that takes userState.
            Me.fn_DeleteDistributionListMemberAsync(inUserName, inPassword, contact_id, distribution_list_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_DeleteDistributionListMemberAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal contact_id As String, ByVal distribution_list_id As String, ByVal userState As Object)
            ' The member-delete callback is built only once per proxy instance.
            If (Me.fn_DeleteDistributionListMemberOperationCompleted Is Nothing) Then
                Me.fn_DeleteDistributionListMemberOperationCompleted = AddressOf Me.Onfn_DeleteDistributionListMemberOperationCompleted
            End If
            ' These four values must stay in step with the synchronous member delete.
            Me.InvokeAsync("fn_DeleteDistributionListMember", New Object() {inUserName, inPassword, contact_id, distribution_list_id}, Me.fn_DeleteDistributionListMemberOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handles completion of an async member removal.
        ''' </summary>
        Private Sub Onfn_DeleteDistributionListMemberOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeleteDistributionListMemberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Without a subscriber, the guard above drops the reply silently.
                RaiseEvent fn_DeleteDistributionListMemberCompleted(Me, New fn_DeleteDistributionListMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_SelectMailing", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_SelectMailing(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingID As String) As sMailing
            ' The mailing is requested by its string identifier alone, after the credentials.
            Dim results() As Object = Me.Invoke("fn_SelectMailing", New Object() {inUserName, inPassword, strMailingID})
            ' The reply element is deserialized into sMailing, and the cast fails if a different
            ' type is at index 0.
            Return CType(results(0),sMailing)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_SelectMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingID As String)
            ' The short overload sends a Nothing state.
            Me.fn_SelectMailingAsync(inUserName, inPassword, strMailingID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_SelectMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingID As String, ByVal userState As Object)
            ' The select-mailing callback is created on the first async request.
            If (Me.fn_SelectMailingOperationCompleted Is Nothing) Then
                Me.fn_SelectMailingOperationCompleted = AddressOf Me.Onfn_SelectMailingOperationCompleted
            End If
            ' The array here must match the three-value array in fn_SelectMailing.
            Me.InvokeAsync("fn_SelectMailing", New Object() {inUserName, inPassword, strMailingID}, Me.fn_SelectMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion path for an async mailing fetch.
        ''' </summary>
        Private Sub Onfn_SelectMailingOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_SelectMailingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The deserialized mailing stays inside Results, and
                ' fn_SelectMailingCompletedEventArgs is responsible for exposing it.
                RaiseEvent fn_SelectMailingCompleted(Me, New fn_SelectMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_WritePrintMailing", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_WritePrintMailing(ByVal inUserName As String, ByVal inPassword As String, ByVal printMailingJson As String) As String
            ' printMailingJson is sent as one string element. The proxy does not parse or validate
            ' the JSON, so malformed text reaches the service unchanged.
            Dim results() As Object = Me.Invoke("fn_WritePrintMailing", New Object() {inUserName, inPassword, printMailingJson})
            ' The reply is returned as plain text from index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_WritePrintMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal printMailingJson As String)
            ' The JSON text is forwarded with a Nothing state.
            Me.fn_WritePrintMailingAsync(inUserName, inPassword, printMailingJson, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_WritePrintMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal printMailingJson As String, ByVal userState As Object)
            ' The write-print callback is set up once and reused.
            If (Me.fn_WritePrintMailingOperationCompleted Is Nothing) Then
                Me.fn_WritePrintMailingOperationCompleted = AddressOf Me.Onfn_WritePrintMailingOperationCompleted
            End If
            ' The credentials come first and the JSON text last, matching the synchronous write.
            Me.InvokeAsync("fn_WritePrintMailing", New Object() {inUserName, inPassword, printMailingJson}, Me.fn_WritePrintMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler raises fn_WritePrintMailingCompleted when the async write finishes.
        ''' </summary>
        Private Sub Onfn_WritePrintMailingOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_WritePrintMailingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from the write reach subscribers through invokeArgs.Error and are not
                ' thrown on the caller's thread.
                RaiseEvent fn_WritePrintMailingCompleted(Me, New fn_WritePrintMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetPrintMailing", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetPrintMailing(ByVal inUserName As String, ByVal inPassword As String, ByVal mailingId As String) As String
            ' This sends the mailing identifier as a string and returns the reply as text, with no
            ' decoding in the proxy.
            Dim results() As Object = Me.Invoke("fn_GetPrintMailing", New Object() {inUserName, inPassword, mailingId})
            ' The reply string is taken from the first result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fn_GetPrintMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal mailingId As String)
            ' The short overload passes Nothing as the state.
            Me.fn_GetPrintMailingAsync(inUserName, inPassword, mailingId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fn_GetPrintMailingAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal mailingId As String, ByVal userState As Object)
            ' This caches the callback for the print-mailing fetch.
            If (Me.fn_GetPrintMailingOperationCompleted Is Nothing) Then
                Me.fn_GetPrintMailingOperationCompleted = AddressOf Me.Onfn_GetPrintMailingOperationCompleted
            End If
            ' The three values follow the same order as in fn_GetPrintMailing.
            Me.InvokeAsync("fn_GetPrintMailing", New Object() {inUserName, inPassword, mailingId}, Me.fn_GetPrintMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Async print-mailing replies are delivered through this handler.
        ''' </summary>
        Private Sub Onfn_GetPrintMailingOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetPrintMailingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw result array is handed to fn_GetPrintMailingCompletedEventArgs, which
                ' decides how to read the returned text.
                RaiseEvent fn_GetPrintMailingCompleted(Me, New fn_GetPrintMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertMailing", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertMailing(ByVal inUserName As String, ByVal inPassword As String, ByVal strMailingName As String, ByVal intMailingTypeID As Integer, ByVal intMailingStatusID As Integer, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal MailingContent() As MailingContentItem, ByVal strMailingFromName As String, ByVal strMailingFromEmail As String, ByVal bolMailingEmbedImages As Boolean, ByVal intTemplateId As Integer, ByVal strBackgroundImage As String, ByVal strBackgroundColor As String, ByVal strAlignment As String, ByVal bolDisableHeader As Boolean, ByVal strLinkColor As String, ByVal strSubscriptionID As String, ByVal strSubscriptionItemID As String, ByVal strEventID As String, ByVal strListID As String, ByVal strInterestID As String, ByVal intAddToLobID As Integer, ByVal uidAddToDLID As System.Guid, ByVal uidSendMailingID As System.Guid) As String
            ' Twenty-three values go out in signature order. Items in MailingContent that are
            ' Nothing are left out of the XML array because IsNullable is False. The two Guid
            ' values are sent in their standard text form, so an empty Guid still produces an
            ' element.
            Dim results() As Object = Me.Invoke("fn_InsertMailing", New Object() {inUserName, inPassword, strMailingName, intMailingTypeID, intMailingStatusID, MailingContent, strMailingFromName, strMailingFromEmail, bolMailingEmbedImages, intTemplateId, strBackgroundImage, strBackgroundColor, strAlignment, bolDisableHeader, strLinkColor, strSubscriptionID, strSubscriptionItemID, strEventID, strListID, strInterestID, intAddToLobID, uidAddToDLID, uidSendMailingID})
            ' As in the other operations, only the reply at index 0 is returned, cast to String.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
