' Client proxy methods for a remote contact service, sent as SOAP over HTTP: each operation sends
' a wrapped, literal SOAP request whose body elements follow the method's parameter order and gets
' back a single string. Blocking calls go through Invoke and return the first slot of its result
' array. The Async overloads go through InvokeAsync, which takes the operation name, looks up this
' class's method of that name for its SOAP settings, and later calls a private completion handler.
' Each handler is kept in a per-operation delegate field created on first use; it wraps the
' framework's InvokeCompletedEventArgs in a typed event that is raised only when something has
' subscribed. Every request carries the user name and password as its first two values, so no
' login state is kept between calls.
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

        ''' <summary>
        ''' Convenience overload that starts fn_InsertContact with no caller state object. It
        ''' forwards all 31 contact values unchanged and appends Nothing as userState, so the
        ''' completion event cannot tell this call apart from other stateless calls by its
        ''' UserState.
        ''' </summary>
        Public Overloads Sub fn_InsertContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer)
            ' Argument order must stay aligned with the full overload's signature. All values are
            ' positional and most are String, so a swap would still compile but would send data
            ' under the wrong element names.
            Me.fn_InsertContactAsync(inUserName, inPassword, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the insert without blocking: InvokeAsync queues the request and this method
        ''' returns at once. The server's string reply, any error, or a cancellation arrives later
        ''' through fn_InsertContactCompleted. A non-Nothing userState marks this call in that event
        ''' and for CancelAsync. The base class rejects a state object that is still in use by a
        ''' pending call with an ArgumentException.
        ''' </summary>
        Public Overloads Sub fn_InsertContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer, ByVal userState As Object)
            ' The callback delegate is built once per proxy instance and cached in this field, so
            ' repeated calls share one handler instead of creating a new delegate each time.
            If (Me.fn_InsertContactOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the completion event is always raised by
                ' the proxy that started the call.
                Me.fn_InsertContactOperationCompleted = AddressOf Me.Onfn_InsertContactOperationCompleted
            End If
            ' The 31 values are serialized in array order as children of the wrapped request
            ' element. Indexes 0 and 1 hold the credentials and index 30 holds intLocationID. The
            ' name string must match this class's fn_InsertContact method, from which the
            ' framework reads the SOAP action and namespaces.
            Me.InvokeAsync("fn_InsertContact", New Object() {inUserName, inPassword, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID}, Me.fn_InsertContactOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler passed to InvokeAsync. The base class calls it once for each
        ''' finished, failed or cancelled request and passes an InvokeCompletedEventArgs typed as
        ''' Object.
        ''' </summary>
        Private Sub Onfn_InsertContactOperationCompleted(ByVal arg As Object)
            ' fn_InsertContactCompletedEvent is the hidden backing field that Visual Basic
            ' generates for the fn_InsertContactCompleted event. It is Nothing while nobody has
            ' subscribed, and in that case the reply is discarded.
            If (Not (Me.fn_InsertContactCompletedEvent) Is Nothing) Then
                ' For calls started through InvokeAsync above, this cast matches the type the
                ' framework passes to the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' event args, so subscribers get a typed wrapper around the raw results array.
                RaiseEvent fn_InsertContactCompleted(Me, New fn_InsertContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking import of one contact: the same 31 fields as the insert plus blnIgnoreRules,
        ''' sent with the SOAP action and namespaces given in this attribute. Wrapped style puts all
        ''' parameters inside one element named after the operation. Literal use serializes them by
        ''' their XML schema, with no SOAP encoding type information.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_ImportContact", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_ImportContact(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer, ByVal blnIgnoreRules As Boolean) As String
            ' Invoke blocks the calling thread until the response arrives. A SOAP fault from the
            ' server surfaces as a SoapException and a transport problem as a WebException, so
            ' nothing is returned in those cases. blnIgnoreRules sits at index 31, the last of 32
            ' positions.
            Dim results() As Object = Me.Invoke("fn_ImportContact", New Object() {inUserName, inPassword, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID, blnIgnoreRules})
            ' The response wraps a single result element, so the array has one entry. CType
            ' converts it to String, and a nil result comes back as Nothing rather than as an
            ' empty string.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Stateless overload of the asynchronous import; it appends Nothing as userState and
        ''' defers to the full overload below.
        ''' </summary>
        Public Overloads Sub fn_ImportContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer, ByVal blnIgnoreRules As Boolean)
            ' Forwarding keeps a single place where the request array for this operation is built.
            Me.fn_ImportContactAsync(inUserName, inPassword, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID, blnIgnoreRules, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking counterpart of fn_ImportContact. It returns immediately and reports the
        ''' string result through fn_ImportContactCompleted. That event is raised on the
        ''' synchronization context that was current when this method was called, not on a network
        ''' thread.
        ''' </summary>
        Public Overloads Sub fn_ImportContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer, ByVal blnIgnoreRules As Boolean, ByVal userState As Object)
            ' Creates and caches the completion delegate on first use; the field then stays set
            ' for the proxy's lifetime.
            If (Me.fn_ImportContactOperationCompleted Is Nothing) Then
                Me.fn_ImportContactOperationCompleted = AddressOf Me.Onfn_ImportContactOperationCompleted
            End If
            ' The array must mirror fn_ImportContact's parameter list, because the framework
            ' serializes it against that method's metadata. Adding, dropping or reordering one of
            ' the 32 values here without changing that method sends elements under the wrong
            ' names.
            Me.InvokeAsync("fn_ImportContact", New Object() {inUserName, inPassword, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID, blnIgnoreRules}, Me.fn_ImportContactOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once when the import request completes. With no subscriber attached, the outcome,
        ''' including any error, is discarded.
        ''' </summary>
        Private Sub Onfn_ImportContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_ImportContactCompletedEvent) Is Nothing) Then
                ' The framework passes InvokeCompletedEventArgs to callbacks registered through
                ' InvokeAsync. Calling this handler with anything else would throw an
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with Results, so a failed or cancelled import still
                ' raises the event and reaches subscribers instead of throwing on a background
                ' thread.
                RaiseEvent fn_ImportContactCompleted(Me, New fn_ImportContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking insert-or-update keyed by strContactID. It carries every field of the import
        ''' plus that ID as the third value, 33 values in all, and returns the server's string
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertOrUpdateContact", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_InsertOrUpdateContact(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer, ByVal blnIgnoreRules As Boolean) As String
            ' Because strContactID is inserted at index 2, every later field shifts by one
            ' compared with the import. For example, strFirstName moves from index 3 to 4, and
            ' blnIgnoreRules moves from 31 to 32.
            Dim results() As Object = Me.Invoke("fn_InsertOrUpdateContact", New Object() {inUserName, inPassword, strContactID, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID, blnIgnoreRules})
            ' Only the first element of the result array is read, matching the single string
            ' return value.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Stateless overload; it forwards all 33 values and Nothing as userState to the full
        ''' asynchronous overload.
        ''' </summary>
        Public Overloads Sub fn_InsertOrUpdateContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer, ByVal blnIgnoreRules As Boolean)
            ' strContactID must stay third here too, because the next overload's parameters are
            ' matched by position.
            Me.fn_InsertOrUpdateContactAsync(inUserName, inPassword, strContactID, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID, blnIgnoreRules, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the insert-or-update without waiting. The reply arrives through
        ''' fn_InsertOrUpdateContactCompleted, together with the userState given here.
        ''' </summary>
        Public Overloads Sub fn_InsertOrUpdateContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer, ByVal blnIgnoreRules As Boolean, ByVal userState As Object)
            ' Same lazy caching as the other operations. There is one delegate field per
            ' operation, so each handler raises only its own event.
            If (Me.fn_InsertOrUpdateContactOperationCompleted Is Nothing) Then
                Me.fn_InsertOrUpdateContactOperationCompleted = AddressOf Me.Onfn_InsertOrUpdateContactOperationCompleted
            End If
            ' Array order follows fn_InsertOrUpdateContact's signature, with strContactID at index
            ' 2 and blnIgnoreRules at index 32.
            Me.InvokeAsync("fn_InsertOrUpdateContact", New Object() {inUserName, inPassword, strContactID, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID, blnIgnoreRules}, Me.fn_InsertOrUpdateContactOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the insert-or-update. It passes the framework's results on only
        ''' when the event has subscribers.
        ''' </summary>
        Private Sub Onfn_InsertOrUpdateContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_InsertOrUpdateContactCompletedEvent) Is Nothing) Then
                ' Unboxes the completion data that the base class passes as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive this proxy as sender, which lets one handler serve several
                ' proxy instances and still tell them apart.
                RaiseEvent fn_InsertOrUpdateContactCompleted(Me, New fn_InsertOrUpdateContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking insert-or-update that takes no contact ID. Its parameter list matches the
        ''' import exactly: 32 values, with strContactEmail at index 20 and blnIgnoreRules last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertOrUpdateContact_ByEmail", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_InsertOrUpdateContact_ByEmail(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer, ByVal blnIgnoreRules As Boolean) As String
            ' A fault or transport error throws here instead of returning, so a caller that must
            ' keep running after a failure has to catch it.
            Dim results() As Object = Me.Invoke("fn_InsertOrUpdateContact_ByEmail", New Object() {inUserName, inPassword, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID, blnIgnoreRules})
            ' Returns the reply string as sent, or Nothing when the result is nil.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Stateless overload of the by-email call; it appends Nothing as userState.
        ''' </summary>
        Public Overloads Sub fn_InsertOrUpdateContact_ByEmailAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer, ByVal blnIgnoreRules As Boolean)
            ' The 32 values pass through in the same order as the parameters.
            Me.fn_InsertOrUpdateContact_ByEmailAsync(inUserName, inPassword, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID, blnIgnoreRules, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking by-email call. It completes through
        ''' fn_InsertOrUpdateContact_ByEmailCompleted with the reply, any error and this userState.
        ''' </summary>
        Public Overloads Sub fn_InsertOrUpdateContact_ByEmailAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer, ByVal blnIgnoreRules As Boolean, ByVal userState As Object)
            ' Built on first use and reused by every later asynchronous by-email call on this
            ' proxy.
            If (Me.fn_InsertOrUpdateContact_ByEmailOperationCompleted Is Nothing) Then
                Me.fn_InsertOrUpdateContact_ByEmailOperationCompleted = AddressOf Me.Onfn_InsertOrUpdateContact_ByEmailOperationCompleted
            End If
            ' The values mirror fn_InsertOrUpdateContact_ByEmail's parameters, 32 in all, ending
            ' with blnIgnoreRules at index 31.
            Me.InvokeAsync("fn_InsertOrUpdateContact_ByEmail", New Object() {inUserName, inPassword, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID, blnIgnoreRules}, Me.fn_InsertOrUpdateContact_ByEmailOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the by-email call.
        ''' </summary>
        Private Sub Onfn_InsertOrUpdateContact_ByEmailOperationCompleted(ByVal arg As Object)
            ' With no subscribers, no event is raised and the reply is dropped.
            If (Not (Me.fn_InsertOrUpdateContact_ByEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in the by-email event args type.
                RaiseEvent fn_InsertOrUpdateContact_ByEmailCompleted(Me, New fn_InsertOrUpdateContact_ByEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking update of an existing contact identified by strContactID. Unlike the
        ''' insert-or-update, it sends neither strImportCycle nor blnIgnoreRules, so the list has 31
        ''' values and ends with intAgencyContact and intLocationID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_UpdateContact", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_UpdateContact(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer) As String
            ' With strImportCycle absent, intAgencyContact sits at index 29 here versus 30 in
            ' fn_InsertOrUpdateContact, and intLocationID at 30 versus 31. Copying an argument
            ' list between the two operations would misplace these integers.
            Dim results() As Object = Me.Invoke("fn_UpdateContact", New Object() {inUserName, inPassword, strContactID, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, intAgencyContact, intLocationID})
            ' The single string result comes from the first and only slot of the response array.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Stateless overload of the asynchronous update; it appends Nothing as userState.
        ''' </summary>
        Public Overloads Sub fn_UpdateContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer)
            ' Forwards the 31 values unchanged, so the full overload's positional order applies.
            Me.fn_UpdateContactAsync(inUserName, inPassword, strContactID, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, intAgencyContact, intLocationID, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the update without blocking. fn_UpdateContactCompleted later carries the reply,
        ''' any exception and the userState.
        ''' </summary>
        Public Overloads Sub fn_UpdateContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer, ByVal userState As Object)
            ' Per-operation delegate cache, created on the first asynchronous update.
            If (Me.fn_UpdateContactOperationCompleted Is Nothing) Then
                Me.fn_UpdateContactOperationCompleted = AddressOf Me.Onfn_UpdateContactOperationCompleted
            End If
            ' The 31 values follow fn_UpdateContact's order, credentials first and intLocationID
            ' last.
            Me.InvokeAsync("fn_UpdateContact", New Object() {inUserName, inPassword, strContactID, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, intAgencyContact, intLocationID}, Me.fn_UpdateContactOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the update.
        ''' </summary>
        Private Sub Onfn_UpdateContactOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field rather than the event itself, because Visual Basic
            ' offers no direct Nothing test on an event name.
            If (Not (Me.fn_UpdateContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is built for each completion and passed with this proxy as
                ' sender.
                RaiseEvent fn_UpdateContactCompleted(Me, New fn_UpdateContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking delete of one contact. After the credentials it sends strContactID and
        ''' inUserId, four values in total, and returns the server's string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeleteContactAsUser", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_DeleteContactAsUser(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal inUserId As String) As String
            ' The four values are the credentials at indexes 0 and 1, strContactID at 2 and
            ' inUserId at 3.
            Dim results() As Object = Me.Invoke("fn_DeleteContactAsUser", New Object() {inUserName, inPassword, strContactID, inUserId})
            ' The reply string is returned unchanged.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Stateless overload that forwards the four values and Nothing as userState.
        ''' </summary>
        Public Overloads Sub fn_DeleteContactAsUserAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal inUserId As String)
            Me.fn_DeleteContactAsUserAsync(inUserName, inPassword, strContactID, inUserId, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking delete-as-user; it completes through fn_DeleteContactAsUserCompleted.
        ''' </summary>
        Public Overloads Sub fn_DeleteContactAsUserAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal inUserId As String, ByVal userState As Object)
            ' The delegate is cached on the first asynchronous delete-as-user call.
            If (Me.fn_DeleteContactAsUserOperationCompleted Is Nothing) Then
                Me.fn_DeleteContactAsUserOperationCompleted = AddressOf Me.Onfn_DeleteContactAsUserOperationCompleted
            End If
            ' Array order must match fn_DeleteContactAsUser's parameters, whose metadata the
            ' framework uses to serialize it.
            Me.InvokeAsync("fn_DeleteContactAsUser", New Object() {inUserName, inPassword, strContactID, inUserId}, Me.fn_DeleteContactAsUserOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises fn_DeleteContactAsUserCompleted if anyone is listening.
        ''' </summary>
        Private Sub Onfn_DeleteContactAsUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeleteContactAsUserCompletedEvent) Is Nothing) Then
                ' Recovers the completion data that arrives as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the delete fails, Error holds the exception, where the blocking version
                ' would throw it.
                RaiseEvent fn_DeleteContactAsUserCompleted(Me, New fn_DeleteContactAsUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking delete by contact ID only, with three values: the credentials and strContactID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeleteContact", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_DeleteContact(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String) As String
            ' This has the same request shape as the opt-out call below; only the operation name,
            ' and so the SOAP action, tells the two apart.
            Dim results() As Object = Me.Invoke("fn_DeleteContact", New Object() {inUserName, inPassword, strContactID})
            ' Returns the server's string reply; a fault throws instead.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Stateless overload of the asynchronous delete.
        ''' </summary>
        Public Overloads Sub fn_DeleteContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String)
            Me.fn_DeleteContactAsync(inUserName, inPassword, strContactID, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking delete; the string reply arrives through fn_DeleteContactCompleted.
        ''' </summary>
        Public Overloads Sub fn_DeleteContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal userState As Object)
            ' Lazily created completion delegate, shared by every asynchronous delete on this
            ' instance.
            If (Me.fn_DeleteContactOperationCompleted Is Nothing) Then
                Me.fn_DeleteContactOperationCompleted = AddressOf Me.Onfn_DeleteContactOperationCompleted
            End If
            ' Three values in fn_DeleteContact's order.
            Me.InvokeAsync("fn_DeleteContact", New Object() {inUserName, inPassword, strContactID}, Me.fn_DeleteContactOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the delete.
        ''' </summary>
        Private Sub Onfn_DeleteContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_DeleteContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed completion event with the results array, error, cancel flag and
                ' caller state.
                RaiseEvent fn_DeleteContactCompleted(Me, New fn_DeleteContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking opt-out for one contact, identified by strContactID after the credentials. The
        ''' attribute supplies its SOAP action and namespaces in the same way as for the other
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_UpdateContactOptOut", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_UpdateContactOptOut(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String) As String
            ' Invoke finds this method by the name string, so a mistyped name here would fail only
            ' at run time, not at compile time.
            Dim results() As Object = Me.Invoke("fn_UpdateContactOptOut", New Object() {inUserName, inPassword, strContactID})
            ' Casts the single returned element to String.
            Return CType(results(0), String)
        End Function

    End Class

End Namespace
