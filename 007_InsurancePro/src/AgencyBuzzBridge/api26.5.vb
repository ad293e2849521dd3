' Wraps a remote SOAP web service as a client proxy for login checks, lookup lists, account
' settings, contact reads and inserts, and change notifications. Each operation has one blocking
' method and two event-based async overloads. The blocking method packs its arguments into an
' object array in signature order, lets the inherited Invoke serialize and send them, and casts
' element 0 of the reply. The async overloads start InvokeAsync with a lazily cached callback
' delegate. The base class later calls a private completion method, which raises the matching
' public event only when a handler is attached.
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
        ''' The attribute sets the SOAPAction header and the request and response namespaces. With
        ''' the Wrapped parameter style, each argument becomes a child element of one element named
        ''' after the operation. Renaming a parameter here therefore renames the XML element the
        ''' service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_ValidateUser", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_ValidateUser(ByVal inUserName As String, ByVal inPassword As String) As String
            ' Invoke looks up the operation metadata by this string, so it must match the method
            ' name exactly. The array elements are matched to parameters by position, so their
            ' order must follow the signature. A SOAP fault from the service surfaces as a thrown
            ' SoapException, not as a return value.
            Dim results() As Object = Me.Invoke("fn_ValidateUser", New Object() {inUserName, inPassword})
            ' The return value always sits at index 0 of the results array that Invoke hands back;
            ' any further elements would hold output parameters, and this operation has none.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Passing Nothing as userState leaves handlers no way to tell overlapping calls apart.
        ''' Callers that start several calls should use the overload below with their own state
        ''' object.
        ''' </summary>
        Public Overloads Sub fn_ValidateUserAsync(ByVal inUserName As String, ByVal inPassword As String)
            Me.fn_ValidateUserAsync(inUserName, inPassword, Nothing)
        End Sub

        Public Overloads Sub fn_ValidateUserAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and cached in the field, so
            ' later calls reuse the same delegate instead of building a new one each time.
            If (Me.fn_ValidateUserOperationCompleted Is Nothing) Then
                Me.fn_ValidateUserOperationCompleted = AddressOf Me.Onfn_ValidateUserOperationCompleted
            End If
            ' Returns immediately. The base class captures the caller's synchronization context,
            ' so the completion method below runs on the caller's UI thread when one exists.
            Me.InvokeAsync("fn_ValidateUser", New Object() {inUserName, inPassword}, Me.fn_ValidateUserOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The base class calls this when the request finishes. The arg parameter carries the
        ''' InvokeCompletedEventArgs it built, holding the results, any error, the cancel flag and
        ''' the caller's userState.
        ''' </summary>
        Private Sub Onfn_ValidateUserOperationCompleted(ByVal arg As Object)
            ' VB gives each event a hidden backing field named with an Event suffix, and it is
            ' Nothing while no handler is attached. In that case the outcome is dropped silently,
            ' including any exception in Error.
            If (Not (Me.fn_ValidateUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is handed over together with the error, cancel flag and
                ' userState. Handlers can then match the reply to the call that started it.
                RaiseEvent fn_ValidateUserCompleted(Me, New fn_ValidateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_RequestLoginCredential", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_RequestLoginCredential(ByVal userEmailLogin As String, ByVal password As String) As ImpLoginCredentialResponse
            Dim results() As Object = Me.Invoke("fn_RequestLoginCredential", New Object() {userEmailLogin, password})
            ' XmlSerializer builds ImpLoginCredentialResponse directly from the response element,
            ' so that type's public members must line up with the service's response schema.
            Return CType(results(0), ImpLoginCredentialResponse)
        End Function

        ''' <summary>
        ''' Same shape as the validate overload above: a Nothing userState is forwarded, and the
        ''' real work happens in the three-argument overload.
        ''' </summary>
        Public Overloads Sub fn_RequestLoginCredentialAsync(ByVal userEmailLogin As String, ByVal password As String)
            Me.fn_RequestLoginCredentialAsync(userEmailLogin, password, Nothing)
        End Sub

        Public Overloads Sub fn_RequestLoginCredentialAsync(ByVal userEmailLogin As String, ByVal password As String, ByVal userState As Object)
            If (Me.fn_RequestLoginCredentialOperationCompleted Is Nothing) Then
                ' This field and its completion method belong to this operation alone. Mixing up
                ' the delegate between operations would raise the wrong event.
                Me.fn_RequestLoginCredentialOperationCompleted = AddressOf Me.Onfn_RequestLoginCredentialOperationCompleted
            End If
            Me.InvokeAsync("fn_RequestLoginCredential", New Object() {userEmailLogin, password}, Me.fn_RequestLoginCredentialOperationCompleted, userState)
        End Sub

        Private Sub Onfn_RequestLoginCredentialOperationCompleted(ByVal arg As Object)
            ' If nobody subscribed to the credential event, the returned object and any error are
            ' discarded.
            If (Not (Me.fn_RequestLoginCredentialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_RequestLoginCredentialCompleted(Me, New fn_RequestLoginCredentialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This operation returns nothing, yet the blocking call still waits for the service's
        ''' empty response. Any fault is still thrown to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/QQNotifyContactUpdatedOrInserted", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Sub QQNotifyContactUpdatedOrInserted(ByVal abUserName As String, ByVal abPassword As String, ByVal qqContactId As Long, ByVal qqContactType As String)
            ' The results array from Invoke is ignored because the response carries no value. The
            ' contact id is a Long here while the policy id below is an Integer, so they serialize
            ' as xs:long and xs:int respectively.
            Me.Invoke("QQNotifyContactUpdatedOrInserted", New Object() {abUserName, abPassword, qqContactId, qqContactType})
        End Sub

        ''' <summary>
        ''' Forwards with a Nothing userState; the fourth argument is the contact type string,
        ''' passed to the service unchanged.
        ''' </summary>
        Public Overloads Sub QQNotifyContactUpdatedOrInsertedAsync(ByVal abUserName As String, ByVal abPassword As String, ByVal qqContactId As Long, ByVal qqContactType As String)
            Me.QQNotifyContactUpdatedOrInsertedAsync(abUserName, abPassword, qqContactId, qqContactType, Nothing)
        End Sub

        Public Overloads Sub QQNotifyContactUpdatedOrInsertedAsync(ByVal abUserName As String, ByVal abPassword As String, ByVal qqContactId As Long, ByVal qqContactType As String, ByVal userState As Object)
            If (Me.QQNotifyContactUpdatedOrInsertedOperationCompleted Is Nothing) Then
                Me.QQNotifyContactUpdatedOrInsertedOperationCompleted = AddressOf Me.OnQQNotifyContactUpdatedOrInsertedOperationCompleted
            End If
            ' The argument array repeats the blocking call's order exactly: user name, password,
            ' contact id, contact type.
            Me.InvokeAsync("QQNotifyContactUpdatedOrInserted", New Object() {abUserName, abPassword, qqContactId, qqContactType}, Me.QQNotifyContactUpdatedOrInsertedOperationCompleted, userState)
        End Sub

        Private Sub OnQQNotifyContactUpdatedOrInsertedOperationCompleted(ByVal arg As Object)
            If (Not (Me.QQNotifyContactUpdatedOrInsertedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value, the plain AsyncCompletedEventArgs is enough. It carries
                ' only the error, cancel flag and userState, and the results array is not passed
                ' on.
                RaiseEvent QQNotifyContactUpdatedOrInsertedCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/QQNotifyPolicyUpdatedOrInserted", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Sub QQNotifyPolicyUpdatedOrInserted(ByVal abUserName As String, ByVal abPassword As String, ByVal qqPolicyId As Integer)
            ' Three elements in the order user name, password, policy id. The credentials travel
            ' as ordinary parameters inside this message.
            Me.Invoke("QQNotifyPolicyUpdatedOrInserted", New Object() {abUserName, abPassword, qqPolicyId})
        End Sub

        Public Overloads Sub QQNotifyPolicyUpdatedOrInsertedAsync(ByVal abUserName As String, ByVal abPassword As String, ByVal qqPolicyId As Integer)
            Me.QQNotifyPolicyUpdatedOrInsertedAsync(abUserName, abPassword, qqPolicyId, Nothing)
        End Sub

        Public Overloads Sub QQNotifyPolicyUpdatedOrInsertedAsync(ByVal abUserName As String, ByVal abPassword As String, ByVal qqPolicyId As Integer, ByVal userState As Object)
            If (Me.QQNotifyPolicyUpdatedOrInsertedOperationCompleted Is Nothing) Then
                Me.QQNotifyPolicyUpdatedOrInsertedOperationCompleted = AddressOf Me.OnQQNotifyPolicyUpdatedOrInsertedOperationCompleted
            End If
            ' The async path sends the same three-element array as the blocking call, so both
            ' produce identical request XML.
            Me.InvokeAsync("QQNotifyPolicyUpdatedOrInserted", New Object() {abUserName, abPassword, qqPolicyId}, Me.QQNotifyPolicyUpdatedOrInsertedOperationCompleted, userState)
        End Sub

        Private Sub OnQQNotifyPolicyUpdatedOrInsertedOperationCompleted(ByVal arg As Object)
            If (Not (Me.QQNotifyPolicyUpdatedOrInsertedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers learn only success, failure or cancellation, since the operation sends
                ' nothing back.
                RaiseEvent QQNotifyPolicyUpdatedOrInsertedCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The XmlArrayItem attribute on the return type marks the array's items as non-nillable
        ''' ResultSet elements inside the wrapped response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetEmailSelectors", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_GetEmailSelectors() As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=False)> ResultSet()
            ' New Object(-1) {} has an upper bound of -1, which in VB means zero elements. This
            ' matches the parameterless signature, so the request element has no children.
            Dim results() As Object = Me.Invoke("fn_GetEmailSelectors", New Object(-1) {})
            ' The whole deserialized array is element 0 of results. It is not spread across the
            ' results array.
            Return CType(results(0), ResultSet())
        End Function

        Public Overloads Sub fn_GetEmailSelectorsAsync()
            Me.fn_GetEmailSelectorsAsync(Nothing)
        End Sub

        Public Overloads Sub fn_GetEmailSelectorsAsync(ByVal userState As Object)
            If (Me.fn_GetEmailSelectorsOperationCompleted Is Nothing) Then
                Me.fn_GetEmailSelectorsOperationCompleted = AddressOf Me.Onfn_GetEmailSelectorsOperationCompleted
            End If
            ' The async path sends the same empty argument array; only the userState and callback
            ' differ from the blocking call.
            Me.InvokeAsync("fn_GetEmailSelectors", New Object(-1) {}, Me.fn_GetEmailSelectorsOperationCompleted, userState)
        End Sub

        Private Sub Onfn_GetEmailSelectorsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetEmailSelectorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetEmailSelectorsCompleted(Me, New fn_GetEmailSelectorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetPhoneSelectors", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_GetPhoneSelectors() As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=False)> ResultSet()
            Dim results() As Object = Me.Invoke("fn_GetPhoneSelectors", New Object(-1) {})
            Return CType(results(0), ResultSet())
        End Function

        Public Overloads Sub fn_GetPhoneSelectorsAsync()
            Me.fn_GetPhoneSelectorsAsync(Nothing)
        End Sub

        Public Overloads Sub fn_GetPhoneSelectorsAsync(ByVal userState As Object)
            If (Me.fn_GetPhoneSelectorsOperationCompleted Is Nothing) Then
                Me.fn_GetPhoneSelectorsOperationCompleted = AddressOf Me.Onfn_GetPhoneSelectorsOperationCompleted
            End If
            ' The callback is fetched from the phone-selector field, so a phone reply never raises
            ' the email-selector event.
            Me.InvokeAsync("fn_GetPhoneSelectors", New Object(-1) {}, Me.fn_GetPhoneSelectorsOperationCompleted, userState)
        End Sub

        Private Sub Onfn_GetPhoneSelectorsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetPhoneSelectorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetPhoneSelectorsCompleted(Me, New fn_GetPhoneSelectorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetEventTypes", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_GetEventTypes() As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=False)> ResultSet()
            Dim results() As Object = Me.Invoke("fn_GetEventTypes", New Object(-1) {})
            Return CType(results(0), ResultSet())
        End Function

        Public Overloads Sub fn_GetEventTypesAsync()
            Me.fn_GetEventTypesAsync(Nothing)
        End Sub

        Public Overloads Sub fn_GetEventTypesAsync(ByVal userState As Object)
            If (Me.fn_GetEventTypesOperationCompleted Is Nothing) Then
                Me.fn_GetEventTypesOperationCompleted = AddressOf Me.Onfn_GetEventTypesOperationCompleted
            End If
            Me.InvokeAsync("fn_GetEventTypes", New Object(-1) {}, Me.fn_GetEventTypesOperationCompleted, userState)
        End Sub

        Private Sub Onfn_GetEventTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetEventTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the results array still wrapped; the ResultSet array
                ' inside it is reached through index 0 as in the blocking call.
                RaiseEvent fn_GetEventTypesCompleted(Me, New fn_GetEventTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetNoteClassifications", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_GetNoteClassifications() As DataTable
            Dim results() As Object = Me.Invoke("fn_GetNoteClassifications", New Object(-1) {})
            Return CType(results(0), DataTable)
        End Function

        Public Overloads Sub fn_GetNoteClassificationsAsync()
            Me.fn_GetNoteClassificationsAsync(Nothing)
        End Sub

        Public Overloads Sub fn_GetNoteClassificationsAsync(ByVal userState As Object)
            If (Me.fn_GetNoteClassificationsOperationCompleted Is Nothing) Then
                Me.fn_GetNoteClassificationsOperationCompleted = AddressOf Me.Onfn_GetNoteClassificationsOperationCompleted
            End If
            ' Parameterless, like the other lookups: an empty argument array, with userState as
            ' the only per-call input.
            Me.InvokeAsync("fn_GetNoteClassifications", New Object(-1) {}, Me.fn_GetNoteClassificationsOperationCompleted, userState)
        End Sub

        Private Sub Onfn_GetNoteClassificationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetNoteClassificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetNoteClassificationsCompleted(Me, New fn_GetNoteClassificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetHolidays", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_GetHolidays() As DataTable
            Dim results() As Object = Me.Invoke("fn_GetHolidays", New Object(-1) {})
            Return CType(results(0), DataTable)
        End Function

        Public Overloads Sub fn_GetHolidaysAsync()
            Me.fn_GetHolidaysAsync(Nothing)
        End Sub

        Public Overloads Sub fn_GetHolidaysAsync(ByVal userState As Object)
            If (Me.fn_GetHolidaysOperationCompleted Is Nothing) Then
                Me.fn_GetHolidaysOperationCompleted = AddressOf Me.Onfn_GetHolidaysOperationCompleted
            End If
            Me.InvokeAsync("fn_GetHolidays", New Object(-1) {}, Me.fn_GetHolidaysOperationCompleted, userState)
        End Sub

        Private Sub Onfn_GetHolidaysOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetHolidaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetHolidaysCompleted(Me, New fn_GetHolidaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetAccountSettings", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_GetAccountSettings(ByVal inUserName As String, ByVal inPassword As String) As DataTable
            Dim results() As Object = Me.Invoke("fn_GetAccountSettings", New Object() {inUserName, inPassword})
            Return CType(results(0), DataTable)
        End Function

        Public Overloads Sub fn_GetAccountSettingsAsync(ByVal inUserName As String, ByVal inPassword As String)
            Me.fn_GetAccountSettingsAsync(inUserName, inPassword, Nothing)
        End Sub

        Public Overloads Sub fn_GetAccountSettingsAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal userState As Object)
            If (Me.fn_GetAccountSettingsOperationCompleted Is Nothing) Then
                Me.fn_GetAccountSettingsOperationCompleted = AddressOf Me.Onfn_GetAccountSettingsOperationCompleted
            End If
            ' The credentials are placed in the argument array in the same order as the blocking
            ' call, so both paths send the same request.
            Me.InvokeAsync("fn_GetAccountSettings", New Object() {inUserName, inPassword}, Me.fn_GetAccountSettingsOperationCompleted, userState)
        End Sub

        Private Sub Onfn_GetAccountSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetAccountSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetAccountSettingsCompleted(Me, New fn_GetAccountSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_SelectContact", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_SelectContact(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String) As sContact
            Dim results() As Object = Me.Invoke("fn_SelectContact", New Object() {inUserName, inPassword, strContactID})
            ' The reply element is deserialized into a single sContact. That type's members must
            ' match the service's contact schema.
            Return CType(results(0), sContact)
        End Function

        Public Overloads Sub fn_SelectContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String)
            Me.fn_SelectContactAsync(inUserName, inPassword, strContactID, Nothing)
        End Sub

        Public Overloads Sub fn_SelectContactAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal userState As Object)
            If (Me.fn_SelectContactOperationCompleted Is Nothing) Then
                Me.fn_SelectContactOperationCompleted = AddressOf Me.Onfn_SelectContactOperationCompleted
            End If
            ' Three arguments go out: user name, password, contact id, in signature order.
            Me.InvokeAsync("fn_SelectContact", New Object() {inUserName, inPassword, strContactID}, Me.fn_SelectContactOperationCompleted, userState)
        End Sub

        Private Sub Onfn_SelectContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_SelectContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the sContact through the event args built from the results array,
                ' alongside any error and the caller's userState.
                RaiseEvent fn_SelectContactCompleted(Me, New fn_SelectContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertContact", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function fn_InsertContact(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactHonorific As String, ByVal strFirstName As String, ByVal strLastName As String, ByVal strDisplayAsName As String, ByVal strCompany As String, ByVal strJobTitle As String, ByVal strHomeStreet As String, ByVal strHomeStreet2 As String, ByVal strHomeCity As String, ByVal strHomeState As String, ByVal strHomeZipCode As String, ByVal strHomeCountryCode As String, ByVal strContactPhone1 As String, ByVal intPhoneType1 As Integer, ByVal strContactPhone2 As String, ByVal intPhoneType2 As Integer, ByVal strContactPhone3 As String, ByVal intPhoneType3 As Integer, ByVal strContactEmail As String, ByVal strContactBirthdate As String, ByVal strContactAnniversary As String, ByVal strWebAddress1 As String, ByVal strContactComments As String, ByVal strContactReferralSource As String, ByVal intEmailStatus As Integer, ByVal intPrimaryLanguage As Integer, ByVal strImportCycle As String, ByVal intAgencyContact As Integer, ByVal intLocationID As Integer) As String
            ' The array must list all 31 values in exactly the signature order. Adding, removing
            ' or reordering a parameter means editing the signature and this array together.
            ' Otherwise values land under the wrong element names, or serialization fails on a
            ' type mismatch.
            Dim results() As Object = Me.Invoke("fn_InsertContact", New Object() {inUserName, inPassword, strContactHonorific, strFirstName, strLastName, strDisplayAsName, strCompany, strJobTitle, strHomeStreet, strHomeStreet2, strHomeCity, strHomeState, strHomeZipCode, strHomeCountryCode, strContactPhone1, intPhoneType1, strContactPhone2, intPhoneType2, strContactPhone3, intPhoneType3, strContactEmail, strContactBirthdate, strContactAnniversary, strWebAddress1, strContactComments, strContactReferralSource, intEmailStatus, intPrimaryLanguage, strImportCycle, intAgencyContact, intLocationID})
            ' The service's answer to an insert comes back as one String at index 0. This proxy
            ' returns it as is, without interpreting it.
            Return CType(results(0), String)
        End Function

    End Class

End Namespace
