' Client-side proxy methods that call a remote SOAP service to look up or create carriers and
' lines of business, read, save, delete and re-status policies, and read and save contact
' companies. Every operation comes in three forms: a blocking function that calls Invoke and casts
' the first result, an Async overload that passes Nothing as user state, and a full Async overload
' that starts InvokeAsync with a per-operation callback. That callback is held in a delegate
' field, created on first use and then reused; when the call finishes, the matching
' On...OperationCompleted method converts the raw completion data into a typed event argument and
' raises the operation's Completed event. Callers send the user name and password as the first two
' arguments of every call, so credentials travel with each request rather than being held as
' session state.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AgencyBuzzBridge
    
    Partial Public Class api26
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the carrier lookup-or-insert call; InvokeAsync runs it when the
        ''' response, a fault or a cancellation arrives. It uses the same pattern as every other
        ''' On...OperationCompleted method in this class.
        ''' </summary>
        Private Sub OnRetrieveOrInsertCarrierOperationCompleted(ByVal arg As Object)
            ' RetrieveOrInsertCarrierCompletedEvent is the hidden backing field Visual Basic
            ' creates for the event. It is Nothing while no handler is attached, so the event
            ' arguments are built only when someone is listening.
            If (Not (Me.RetrieveOrInsertCarrierCompletedEvent) Is Nothing) Then
                ' The callback signature takes Object, but InvokeAsync always passes an
                ' InvokeCompletedEventArgs, so the cast holds. That object carries the result
                ' array, any exception, the cancelled flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. The typed
                ' event-args class is what exposes the returned value to handlers, so a failed
                ' call still raises the event, with Error set instead of a usable result.
                RaiseEvent RetrieveOrInsertCarrierCompleted(Me, New RetrieveOrInsertCarrierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute binds this method to a document/literal SOAP action with wrapped
        ''' parameters. Invoke reads it by method name to build the envelope, so the action string
        ''' and namespaces must match the service contract exactly; if the method is renamed, the
        ''' string passed to Invoke must change with it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/RetrieveOrInsertCarrierFullByName", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveOrInsertCarrierFullByName(ByVal inUserName As String, ByVal inPassword As String, ByVal carrier As tbl_carriers) As Long
            ' Invoke serializes the array into the request body by position against this method's
            ' parameter list, so the order user name, password, carrier must match the signature.
            ' The call blocks until the response arrives, and a SOAP fault comes back as a thrown
            ' exception.
            Dim results() As Object = Me.Invoke("RetrieveOrInsertCarrierFullByName", New Object() {inUserName, inPassword, carrier})
            ' A wrapped response holds one return element, so results(0) is the whole answer.
            ' CType unboxes it to Long; it is the identifier the service returns for the carrier
            ' it found or inserted.
            Return CType(results(0),Long)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. A caller that starts several of
        ''' these calls at once gets no state back with which to tell the completions apart.
        ''' </summary>
        Public Overloads Sub RetrieveOrInsertCarrierFullByNameAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal carrier As tbl_carriers)
            Me.RetrieveOrInsertCarrierFullByNameAsync(inUserName, inPassword, carrier, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the carrier call without blocking, and reports the outcome through the
        ''' RetrieveOrInsertCarrierFullByNameCompleted event rather than a return value.
        ''' </summary>
        Public Overloads Sub RetrieveOrInsertCarrierFullByNameAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal carrier As tbl_carriers, ByVal userState As Object)
            ' The callback delegate is created once, on the first async call, and kept in a field.
            ' Each later call reuses the same instance instead of allocating a new delegate.
            If (Me.RetrieveOrInsertCarrierFullByNameOperationCompleted Is Nothing) Then
                Me.RetrieveOrInsertCarrierFullByNameOperationCompleted = AddressOf Me.OnRetrieveOrInsertCarrierFullByNameOperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context, so the completion callback
            ' runs on the thread or context that started the call, for example a UI thread.
            ' userState is carried through to the completed event unchanged.
            Me.InvokeAsync("RetrieveOrInsertCarrierFullByName", New Object() {inUserName, inPassword, carrier}, Me.RetrieveOrInsertCarrierFullByNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a full-carrier call finishes and raises the typed completed event only if it
        ''' has at least one handler; the result, error, cancellation and userState are passed
        ''' through as-is.
        ''' </summary>
        Private Sub OnRetrieveOrInsertCarrierFullByNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetrieveOrInsertCarrierFullByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RetrieveOrInsertCarrierFullByNameCompleted(Me, New RetrieveOrInsertCarrierFullByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped document/literal binding for the line-of-business lookup. Here the service
        ''' receives a plain name string instead of a carrier object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/RetrieveOrInsertLob", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveOrInsertLob(ByVal inUserName As String, ByVal inPassword As String, ByVal lobName As String) As Long
            ' The argument order credentials first, then lobName, follows the signature above,
            ' which Invoke uses to name each element in the request.
            Dim results() As Object = Me.Invoke("RetrieveOrInsertLob", New Object() {inUserName, inPassword, lobName})
            ' The Long returned is the service's identifier for the line of business; this code
            ' does no local check that the name already existed or was inserted.
            Return CType(results(0),Long)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState, so completions from this form
        ''' cannot be matched to their requests by state.
        ''' </summary>
        Public Overloads Sub RetrieveOrInsertLobAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal lobName As String)
            Me.RetrieveOrInsertLobAsync(inUserName, inPassword, lobName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of RetrieveOrInsertLob. The outcome arrives through
        ''' RetrieveOrInsertLobCompleted on the captured context, not as a return value.
        ''' </summary>
        Public Overloads Sub RetrieveOrInsertLobAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal lobName As String, ByVal userState As Object)
            If (Me.RetrieveOrInsertLobOperationCompleted Is Nothing) Then
                Me.RetrieveOrInsertLobOperationCompleted = AddressOf Me.OnRetrieveOrInsertLobOperationCompleted
            End If
            ' The operation name string has to match the synchronous method's name so that the
            ' same SOAP attribute is found. The delegate field is non-null here because of the
            ' check just above.
            Me.InvokeAsync("RetrieveOrInsertLob", New Object() {inUserName, inPassword, lobName}, Me.RetrieveOrInsertLobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the line-of-business call. With no subscribers it does nothing,
        ''' so the response is silently dropped.
        ''' </summary>
        Private Sub OnRetrieveOrInsertLobOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetrieveOrInsertLobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RetrieveOrInsertLobCompleted(Me, New RetrieveOrInsertLobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads one policy by its string ID. The response is deserialized by XmlSerializer into an
        ''' sPolicy, which this class treats as opaque.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_SelectPolicy", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_SelectPolicy(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String) As sPolicy
            ' The policy ID goes over the wire as text; this proxy does not parse or validate its
            ' format before sending.
            Dim results() As Object = Me.Invoke("fn_SelectPolicy", New Object() {inUserName, inPassword, strPolicyID})
            ' The cast assumes the service returned an sPolicy element. If the response carries no
            ' policy, results(0) can be Nothing and callers must allow for that.
            Return CType(results(0),sPolicy)
        End Function
        
        ''' <summary>
        ''' Shorthand for fn_SelectPolicyAsync with no userState.
        ''' </summary>
        Public Overloads Sub fn_SelectPolicyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String)
            Me.fn_SelectPolicyAsync(inUserName, inPassword, strPolicyID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking policy read. The sPolicy result reaches handlers through the
        ''' fn_SelectPolicyCompleted event args.
        ''' </summary>
        Public Overloads Sub fn_SelectPolicyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal userState As Object)
            If (Me.fn_SelectPolicyOperationCompleted Is Nothing) Then
                Me.fn_SelectPolicyOperationCompleted = AddressOf Me.Onfn_SelectPolicyOperationCompleted
            End If
            ' Reuses the lazily created callback field, so many concurrent policy reads share one
            ' delegate while each carries its own userState.
            Me.InvokeAsync("fn_SelectPolicy", New Object() {inUserName, inPassword, strPolicyID}, Me.fn_SelectPolicyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion into fn_SelectPolicyCompletedEventArgs, skipping the work when
        ''' no handler is attached.
        ''' </summary>
        Private Sub Onfn_SelectPolicyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_SelectPolicyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_SelectPolicyCompleted(Me, New fn_SelectPolicyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up a policy ID from a contact GUID, a policy type code and an effective date, and
        ''' returns that ID as a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetExistingPolicyId", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetExistingPolicyId(ByVal inUserName As String, ByVal inPassword As String, ByVal contactId As System.Guid, ByVal policyType As Integer, ByVal effectiveDate As Date) As String
            ' Arguments are boxed in signature order. XmlSerializer writes the Guid in its
            ' standard hyphenated text form and the Date as an XML dateTime, so any time component
            ' and its Kind affect what the service receives.
            Dim results() As Object = Me.Invoke("fn_GetExistingPolicyId", New Object() {inUserName, inPassword, contactId, policyType, effectiveDate})
            ' The result is cast straight to String. A Nothing or empty result is passed back
            ' unchanged, and this code does not interpret it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing for userState to the six-argument form below.
        ''' </summary>
        Public Overloads Sub fn_GetExistingPolicyIdAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal contactId As System.Guid, ByVal policyType As Integer, ByVal effectiveDate As Date)
            Me.fn_GetExistingPolicyIdAsync(inUserName, inPassword, contactId, policyType, effectiveDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous lookup of an existing policy ID. The five request values are the same as in
        ''' the blocking call, plus the caller's userState.
        ''' </summary>
        Public Overloads Sub fn_GetExistingPolicyIdAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal contactId As System.Guid, ByVal policyType As Integer, ByVal effectiveDate As Date, ByVal userState As Object)
            If (Me.fn_GetExistingPolicyIdOperationCompleted Is Nothing) Then
                Me.fn_GetExistingPolicyIdOperationCompleted = AddressOf Me.Onfn_GetExistingPolicyIdOperationCompleted
            End If
            ' Completion is routed through fn_GetExistingPolicyIdOperationCompleted, which the
            ' check above has just assigned on first use.
            Me.InvokeAsync("fn_GetExistingPolicyId", New Object() {inUserName, inPassword, contactId, policyType, effectiveDate}, Me.fn_GetExistingPolicyIdOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fn_GetExistingPolicyIdCompleted with the returned ID string, or with the Error if
        ''' the call faulted.
        ''' </summary>
        Private Sub Onfn_GetExistingPolicyIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetExistingPolicyIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetExistingPolicyIdCompleted(Me, New fn_GetExistingPolicyIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates or updates a policy in one call with twenty-two positional arguments. Many
        ''' values that look numeric or date-like, such as dates, payment amounts, premium and down
        ''' payment, are sent as strings, so their formatting is left to the caller and the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertOrUpdatePolicy", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertOrUpdatePolicy(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal intPolicyType As Integer, ByVal intPolicyCarrier As Integer, ByVal strPolicyNumber As String, ByVal strPolicyEffectiveDate As String, ByVal strPolicyExpirationDate As String, ByVal strPolicyInitialPaymentDate As String, ByVal strPolicyPaymentAmount As String, ByVal strPolicyPaymentDayRepetition As String, ByVal strPolicyPaymentMonthRepetition As String, ByVal intPolicyStatusID As Integer, ByVal strPolicyInternalFileNumber As String, ByVal strPolicyReferralSource As String, ByVal strTotalPremium As String, ByVal strDownPayment As String, ByVal intNumberMonthlyPayments As Integer, ByVal strThirdPartyQuoteSource As String, ByVal strThirdPartyQuoteId As String, ByVal intOpportunityPercent As Integer, ByVal blnIgnoreRules As Boolean) As String
            ' The array mirrors the long parameter list element for element. Adding, removing or
            ' reordering a parameter without matching this array, and the async copies below,
            ' would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("fn_InsertOrUpdatePolicy", New Object() {inUserName, inPassword, strPolicyID, intPolicyType, intPolicyCarrier, strPolicyNumber, strPolicyEffectiveDate, strPolicyExpirationDate, strPolicyInitialPaymentDate, strPolicyPaymentAmount, strPolicyPaymentDayRepetition, strPolicyPaymentMonthRepetition, intPolicyStatusID, strPolicyInternalFileNumber, strPolicyReferralSource, strTotalPremium, strDownPayment, intNumberMonthlyPayments, strThirdPartyQuoteSource, strThirdPartyQuoteId, intOpportunityPercent, blnIgnoreRules})
            ' Returns the service's string result, which callers can use as the policy ID for
            ' later calls such as fn_InsertOrUpdatePolicyContacts.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all twenty-two values plus Nothing for userState; it must stay in the same
        ''' order as the full overload below.
        ''' </summary>
        Public Overloads Sub fn_InsertOrUpdatePolicyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal intPolicyType As Integer, ByVal intPolicyCarrier As Integer, ByVal strPolicyNumber As String, ByVal strPolicyEffectiveDate As String, ByVal strPolicyExpirationDate As String, ByVal strPolicyInitialPaymentDate As String, ByVal strPolicyPaymentAmount As String, ByVal strPolicyPaymentDayRepetition As String, ByVal strPolicyPaymentMonthRepetition As String, ByVal intPolicyStatusID As Integer, ByVal strPolicyInternalFileNumber As String, ByVal strPolicyReferralSource As String, ByVal strTotalPremium As String, ByVal strDownPayment As String, ByVal intNumberMonthlyPayments As Integer, ByVal strThirdPartyQuoteSource As String, ByVal strThirdPartyQuoteId As String, ByVal intOpportunityPercent As Integer, ByVal blnIgnoreRules As Boolean)
            Me.fn_InsertOrUpdatePolicyAsync(inUserName, inPassword, strPolicyID, intPolicyType, intPolicyCarrier, strPolicyNumber, strPolicyEffectiveDate, strPolicyExpirationDate, strPolicyInitialPaymentDate, strPolicyPaymentAmount, strPolicyPaymentDayRepetition, strPolicyPaymentMonthRepetition, intPolicyStatusID, strPolicyInternalFileNumber, strPolicyReferralSource, strTotalPremium, strDownPayment, intNumberMonthlyPayments, strThirdPartyQuoteSource, strThirdPartyQuoteId, intOpportunityPercent, blnIgnoreRules, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking insert or update of a policy. The full argument list must be copied here
        ''' unchanged from the synchronous signature.
        ''' </summary>
        Public Overloads Sub fn_InsertOrUpdatePolicyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal intPolicyType As Integer, ByVal intPolicyCarrier As Integer, ByVal strPolicyNumber As String, ByVal strPolicyEffectiveDate As String, ByVal strPolicyExpirationDate As String, ByVal strPolicyInitialPaymentDate As String, ByVal strPolicyPaymentAmount As String, ByVal strPolicyPaymentDayRepetition As String, ByVal strPolicyPaymentMonthRepetition As String, ByVal intPolicyStatusID As Integer, ByVal strPolicyInternalFileNumber As String, ByVal strPolicyReferralSource As String, ByVal strTotalPremium As String, ByVal strDownPayment As String, ByVal intNumberMonthlyPayments As Integer, ByVal strThirdPartyQuoteSource As String, ByVal strThirdPartyQuoteId As String, ByVal intOpportunityPercent As Integer, ByVal blnIgnoreRules As Boolean, ByVal userState As Object)
            If (Me.fn_InsertOrUpdatePolicyOperationCompleted Is Nothing) Then
                Me.fn_InsertOrUpdatePolicyOperationCompleted = AddressOf Me.Onfn_InsertOrUpdatePolicyOperationCompleted
            End If
            ' The object array is identical to the one in the synchronous call. Keep all three
            ' lists aligned whenever the service contract changes.
            Me.InvokeAsync("fn_InsertOrUpdatePolicy", New Object() {inUserName, inPassword, strPolicyID, intPolicyType, intPolicyCarrier, strPolicyNumber, strPolicyEffectiveDate, strPolicyExpirationDate, strPolicyInitialPaymentDate, strPolicyPaymentAmount, strPolicyPaymentDayRepetition, strPolicyPaymentMonthRepetition, intPolicyStatusID, strPolicyInternalFileNumber, strPolicyReferralSource, strTotalPremium, strDownPayment, intNumberMonthlyPayments, strThirdPartyQuoteSource, strThirdPartyQuoteId, intOpportunityPercent, blnIgnoreRules}, Me.fn_InsertOrUpdatePolicyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the policy save. The string result and any error reach
        ''' subscribers through fn_InsertOrUpdatePolicyCompletedEventArgs.
        ''' </summary>
        Private Sub Onfn_InsertOrUpdatePolicyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_InsertOrUpdatePolicyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_InsertOrUpdatePolicyCompleted(Me, New fn_InsertOrUpdatePolicyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Links a contact to a policy under a relation ID, all passed as strings, with
        ''' blnIgnoreRules sent as a Boolean XML element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertOrUpdatePolicyContacts", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertOrUpdatePolicyContacts(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal strContactID As String, ByVal strRelationID As String, ByVal blnIgnoreRules As Boolean) As String
            ' Six arguments in signature order: the two credentials, then the policy, contact and
            ' relation IDs, then the rules flag.
            Dim results() As Object = Me.Invoke("fn_InsertOrUpdatePolicyContacts", New Object() {inUserName, inPassword, strPolicyID, strContactID, strRelationID, blnIgnoreRules})
            ' Returns the service's string result; this proxy does not interpret it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand async form with no userState.
        ''' </summary>
        Public Overloads Sub fn_InsertOrUpdatePolicyContactsAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal strContactID As String, ByVal strRelationID As String, ByVal blnIgnoreRules As Boolean)
            Me.fn_InsertOrUpdatePolicyContactsAsync(inUserName, inPassword, strPolicyID, strContactID, strRelationID, blnIgnoreRules, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the policy-contact link without blocking; the result arrives through
        ''' fn_InsertOrUpdatePolicyContactsCompleted.
        ''' </summary>
        Public Overloads Sub fn_InsertOrUpdatePolicyContactsAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal strContactID As String, ByVal strRelationID As String, ByVal blnIgnoreRules As Boolean, ByVal userState As Object)
            If (Me.fn_InsertOrUpdatePolicyContactsOperationCompleted Is Nothing) Then
                Me.fn_InsertOrUpdatePolicyContactsOperationCompleted = AddressOf Me.Onfn_InsertOrUpdatePolicyContactsOperationCompleted
            End If
            ' The operation name and argument order here must match the synchronous method above.
            Me.InvokeAsync("fn_InsertOrUpdatePolicyContacts", New Object() {inUserName, inPassword, strPolicyID, strContactID, strRelationID, blnIgnoreRules}, Me.fn_InsertOrUpdatePolicyContactsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds typed completion args for the policy-contact call only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub Onfn_InsertOrUpdatePolicyContactsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_InsertOrUpdatePolicyContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_InsertOrUpdatePolicyContactsCompleted(Me, New fn_InsertOrUpdatePolicyContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a policy and passes inUserId as an extra string alongside the login credentials;
        ''' fn_DeletePolicy below omits that argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeletePolicyAsUser", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeletePolicyAsUser(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal inUserId As String) As String
            ' inUserId is sent as a separate element after strPolicyID; it is distinct from
            ' inUserName, which is the login.
            Dim results() As Object = Me.Invoke("fn_DeletePolicyAsUser", New Object() {inUserName, inPassword, strPolicyID, inUserId})
            ' The string result is passed back as-is, so any success or failure text comes from
            ' the service.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form without userState; it forwards to the five-argument overload.
        ''' </summary>
        Public Overloads Sub fn_DeletePolicyAsUserAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal inUserId As String)
            Me.fn_DeletePolicyAsUserAsync(inUserName, inPassword, strPolicyID, inUserId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking delete with a user ID; the outcome arrives through
        ''' fn_DeletePolicyAsUserCompleted.
        ''' </summary>
        Public Overloads Sub fn_DeletePolicyAsUserAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal inUserId As String, ByVal userState As Object)
            If (Me.fn_DeletePolicyAsUserOperationCompleted Is Nothing) Then
                Me.fn_DeletePolicyAsUserOperationCompleted = AddressOf Me.Onfn_DeletePolicyAsUserOperationCompleted
            End If
            ' The callback field is shared by every fn_DeletePolicyAsUser call on this proxy
            ' instance.
            Me.InvokeAsync("fn_DeletePolicyAsUser", New Object() {inUserName, inPassword, strPolicyID, inUserId}, Me.fn_DeletePolicyAsUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for delete-as-user. It does nothing when no handler is subscribed.
        ''' </summary>
        Private Sub Onfn_DeletePolicyAsUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeletePolicyAsUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_DeletePolicyAsUserCompleted(Me, New fn_DeletePolicyAsUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a policy by ID using only the login credentials, with no separate user ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeletePolicy", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeletePolicy(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String) As String
            ' Three arguments: user name, password and the policy ID string.
            Dim results() As Object = Me.Invoke("fn_DeletePolicy", New Object() {inUserName, inPassword, strPolicyID})
            ' Returns whatever string the service sends for the delete.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument async delete with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fn_DeletePolicyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String)
            Me.fn_DeletePolicyAsync(inUserName, inPassword, strPolicyID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking delete by policy ID. The Async suffix is appended to the name
        ''' fn_DeletePolicy, so this differs from fn_DeletePolicyAsUserAsync above only in the
        ''' parameter list.
        ''' </summary>
        Public Overloads Sub fn_DeletePolicyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal userState As Object)
            If (Me.fn_DeletePolicyOperationCompleted Is Nothing) Then
                Me.fn_DeletePolicyOperationCompleted = AddressOf Me.Onfn_DeletePolicyOperationCompleted
            End If
            Me.InvokeAsync("fn_DeletePolicy", New Object() {inUserName, inPassword, strPolicyID}, Me.fn_DeletePolicyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fn_DeletePolicyCompleted with the service's string result, or with the Error,
        ''' once the delete completes.
        ''' </summary>
        Private Sub Onfn_DeletePolicyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeletePolicyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_DeletePolicyCompleted(Me, New fn_DeletePolicyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Changes a policy's status to intPolicyStatusID; the Boolean parameter is named
        ''' blnIngoreRules, and that name is what goes in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_UpdatePolicyStatus", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_UpdatePolicyStatus(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal intPolicyStatusID As Integer, ByVal blnIngoreRules As Boolean) As String
            ' Because the request element takes its name from the parameter, renaming
            ' blnIngoreRules here would change the element the service receives.
            Dim results() As Object = Me.Invoke("fn_UpdatePolicyStatus", New Object() {inUserName, inPassword, strPolicyID, intPolicyStatusID, blnIngoreRules})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async status update with no userState.
        ''' </summary>
        Public Overloads Sub fn_UpdatePolicyStatusAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal intPolicyStatusID As Integer, ByVal blnIngoreRules As Boolean)
            Me.fn_UpdatePolicyStatusAsync(inUserName, inPassword, strPolicyID, intPolicyStatusID, blnIngoreRules, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking status change; the result arrives through fn_UpdatePolicyStatusCompleted.
        ''' </summary>
        Public Overloads Sub fn_UpdatePolicyStatusAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strPolicyID As String, ByVal intPolicyStatusID As Integer, ByVal blnIngoreRules As Boolean, ByVal userState As Object)
            If (Me.fn_UpdatePolicyStatusOperationCompleted Is Nothing) Then
                Me.fn_UpdatePolicyStatusOperationCompleted = AddressOf Me.Onfn_UpdatePolicyStatusOperationCompleted
            End If
            Me.InvokeAsync("fn_UpdatePolicyStatus", New Object() {inUserName, inPassword, strPolicyID, intPolicyStatusID, blnIngoreRules}, Me.fn_UpdatePolicyStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the status update. Like the others, it copies the raw completion
        ''' fields into typed event args.
        ''' </summary>
        Private Sub Onfn_UpdatePolicyStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_UpdatePolicyStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_UpdatePolicyStatusCompleted(Me, New fn_UpdatePolicyStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads one contact company by its string ID into an sContactCompany deserialized from the
        ''' response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_SelectContactCompany", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_SelectContactCompany(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactCompanyID As String) As sContactCompany
            ' Only the credentials and the company ID are sent; everything else about the company
            ' comes back in the response.
            Dim results() As Object = Me.Invoke("fn_SelectContactCompany", New Object() {inUserName, inPassword, strContactCompanyID})
            Return CType(results(0),sContactCompany)
        End Function
        
        ''' <summary>
        ''' Convenience async overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fn_SelectContactCompanyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactCompanyID As String)
            Me.fn_SelectContactCompanyAsync(inUserName, inPassword, strContactCompanyID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking company read; handlers receive the sContactCompany through
        ''' fn_SelectContactCompanyCompleted.
        ''' </summary>
        Public Overloads Sub fn_SelectContactCompanyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactCompanyID As String, ByVal userState As Object)
            If (Me.fn_SelectContactCompanyOperationCompleted Is Nothing) Then
                Me.fn_SelectContactCompanyOperationCompleted = AddressOf Me.Onfn_SelectContactCompanyOperationCompleted
            End If
            Me.InvokeAsync("fn_SelectContactCompany", New Object() {inUserName, inPassword, strContactCompanyID}, Me.fn_SelectContactCompanyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises fn_SelectContactCompanyCompleted only when subscribed, passing the result, error,
        ''' cancellation and userState through.
        ''' </summary>
        Private Sub Onfn_SelectContactCompanyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_SelectContactCompanyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_SelectContactCompanyCompleted(Me, New fn_SelectContactCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates or updates a contact company from its address, phone and referral fields. Each
        ''' of the three phones has its own integer selector, and intAgencyContactID and
        ''' intLocationID are Long despite their int prefix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertOrUpdateContactCompany", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertOrUpdateContactCompany(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactCompanyID As String, ByVal strCompanyName As String, ByVal strCompanyAddress1 As String, ByVal strCompanyAddress2 As String, ByVal strCompanyCity As String, ByVal strCompanyState As String, ByVal strCompanyPostal As String, ByVal strCompanyCountry As String, ByVal strCompanyWebUrl As String, ByVal strCompanyPhone1 As String, ByVal intCompanyPhone1Selector As Integer, ByVal strCompanyPhone2 As String, ByVal intCompanyPhone2Selector As Integer, ByVal strCompanyPhone3 As String, ByVal intCompanyPhone3Selector As Integer, ByVal strCompanyReferralSource As String, ByVal strImportCycle As String, ByVal intAgencyContactID As Long, ByVal intLocationID As Long, ByVal strPrimaryContact As String) As String
            ' Twenty-two values in signature order. The phone strings and their selectors
            ' alternate, so a misplaced element would pair a phone with the wrong selector.
            Dim results() As Object = Me.Invoke("fn_InsertOrUpdateContactCompany", New Object() {inUserName, inPassword, strContactCompanyID, strCompanyName, strCompanyAddress1, strCompanyAddress2, strCompanyCity, strCompanyState, strCompanyPostal, strCompanyCountry, strCompanyWebUrl, strCompanyPhone1, intCompanyPhone1Selector, strCompanyPhone2, intCompanyPhone2Selector, strCompanyPhone3, intCompanyPhone3Selector, strCompanyReferralSource, strImportCycle, intAgencyContactID, intLocationID, strPrimaryContact})
            ' Returns the service's string result for the company save.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand async form. It passes the full company field list on with Nothing appended as
        ''' userState.
        ''' </summary>
        Public Overloads Sub fn_InsertOrUpdateContactCompanyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactCompanyID As String, ByVal strCompanyName As String, ByVal strCompanyAddress1 As String, ByVal strCompanyAddress2 As String, ByVal strCompanyCity As String, ByVal strCompanyState As String, ByVal strCompanyPostal As String, ByVal strCompanyCountry As String, ByVal strCompanyWebUrl As String, ByVal strCompanyPhone1 As String, ByVal intCompanyPhone1Selector As Integer, ByVal strCompanyPhone2 As String, ByVal intCompanyPhone2Selector As Integer, ByVal strCompanyPhone3 As String, ByVal intCompanyPhone3Selector As Integer, ByVal strCompanyReferralSource As String, ByVal strImportCycle As String, ByVal intAgencyContactID As Long, ByVal intLocationID As Long, ByVal strPrimaryContact As String)
            ' Forwards every value in the same order as the synchronous call, then Nothing; this
            ' list must stay in step with the synchronous signature.
            Me.fn_InsertOrUpdateContactCompanyAsync(inUserName, inPassword, strContactCompanyID, strCompanyName, strCompanyAddress1, strCompanyAddress2, strCompanyCity, strCompanyState, strCompanyPostal, strCompanyCountry, strCompanyWebUrl, strCompanyPhone1, intCompanyPhone1Selector, strCompanyPhone2, intCompanyPhone2Selector, strCompanyPhone3, intCompanyPhone3Selector, strCompanyReferralSource, strImportCycle, intAgencyContactID, intLocationID, strPrimaryContact, Nothing)
        End Sub
        
    End Class
    
End Namespace
