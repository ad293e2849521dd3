' Wraps a SOAP web service so the rest of the program can call its contact, company, messaging and
' lookup operations as ordinary methods, each offered in a blocking form and an event-based
' asynchronous form. A blocking call packs its arguments into an object array in parameter-list
' order. It lets the base protocol class serialize and send them under the operation name, then
' casts the first element of the reply array to the declared return type. An asynchronous call
' first makes sure the operation's completion delegate field points at its private handler, then
' queues the request with the caller's state token. When the reply arrives, the handler wraps
' result, error, cancellation flag and token in a typed event argument and raises that operation's
' Completed event. The delegate fields are created once per client instance and reused, and each
' short async overload only forwards to the longer one with Nothing as the token.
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
        ''' Sends twenty-two values in the exact order the service expects: credentials, company
        ''' identity and address, three phone numbers each followed by its integer selector (array
        ''' positions 12 through 17), referral source, import cycle, the two Long identifiers and
        ''' the primary contact. Serialization matches array positions to the parameter list of the
        ''' method registered under the operation name, not to variable names. Reordering the array
        ''' would therefore put values under the wrong elements without any compile error.
        ''' </summary>
        Public Overloads Sub fn_InsertOrUpdateContactCompanyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactCompanyID As String, ByVal strCompanyName As String, ByVal strCompanyAddress1 As String, ByVal strCompanyAddress2 As String, ByVal strCompanyCity As String, ByVal strCompanyState As String, ByVal strCompanyPostal As String, ByVal strCompanyCountry As String, ByVal strCompanyWebUrl As String, ByVal strCompanyPhone1 As String, ByVal intCompanyPhone1Selector As Integer, ByVal strCompanyPhone2 As String, ByVal intCompanyPhone2Selector As Integer, ByVal strCompanyPhone3 As String, ByVal intCompanyPhone3Selector As Integer, ByVal strCompanyReferralSource As String, ByVal strImportCycle As String, ByVal intAgencyContactID As Long, ByVal intLocationID As Long, ByVal strPrimaryContact As String, ByVal userState As Object)
            ' The handler delegate is built lazily on first use and then kept in the field. Every
            ' later asynchronous call of this operation on the same client instance reuses that
            ' one delegate instead of allocating a new one.
            If (Me.fn_InsertOrUpdateContactCompanyOperationCompleted Is Nothing) Then
                Me.fn_InsertOrUpdateContactCompanyOperationCompleted = AddressOf Me.Onfn_InsertOrUpdateContactCompanyOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply is delivered later through the delegate on
            ' the synchronization context that was current when this call was made, for example a
            ' forms UI thread. userState is carried through untouched, so the caller can match the
            ' completion to this request or pass it to CancelAsync.
            Me.InvokeAsync("fn_InsertOrUpdateContactCompany", New Object() {inUserName, inPassword, strContactCompanyID, strCompanyName, strCompanyAddress1, strCompanyAddress2, strCompanyCity, strCompanyState, strCompanyPostal, strCompanyCountry, strCompanyWebUrl, strCompanyPhone1, intCompanyPhone1Selector, strCompanyPhone2, intCompanyPhone2Selector, strCompanyPhone3, intCompanyPhone3Selector, strCompanyReferralSource, strImportCycle, intAgencyContactID, intLocationID, strPrimaryContact}, Me.fn_InsertOrUpdateContactCompanyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion arguments for this operation and republishes them
        ''' as the operation's typed event. It runs once for each request that completes, fails or
        ''' is cancelled.
        ''' </summary>
        Private Sub Onfn_InsertOrUpdateContactCompanyOperationCompleted(ByVal arg As Object)
            ' The Event suffix names the hidden delegate field Visual Basic creates behind the
            ' fn_InsertOrUpdateContactCompanyCompleted event. Because Is binds tighter than Not,
            ' the test means "has at least one subscriber". With no subscriber, the reply is
            ' dropped without building event arguments.
            If (Not (Me.fn_InsertOrUpdateContactCompanyCompletedEvent) Is Nothing) Then
                ' The base class hands this callback its InvokeCompletedEventArgs typed as Object,
                ' so it is cast back before Results, Error, Cancelled and UserState can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four parts are forwarded unchanged. On a fault or cancellation, Error or
                ' Cancelled is set instead of a usable result, and the caller's token still comes
                ' back so the subscriber can tell which request ended.
                RaiseEvent fn_InsertOrUpdateContactCompanyCompleted(Me, New fn_InsertOrUpdateContactCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAP action and the request and response namespaces. Literal use
        ''' with Wrapped parameter style places the three arguments as child elements under one
        ''' element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_DeleteContactCompany", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_DeleteContactCompany(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactCompanyID As String) As String
            ' Invoke blocks the calling thread until the reply is parsed. A SOAP fault or a
            ' transport failure surfaces here as an exception, not as a returned string.
            Dim results() As Object = Me.Invoke("fn_DeleteContactCompany", New Object() {inUserName, inPassword, strContactCompanyID})
            ' Element 0 of the reply array holds the operation's return value. A nil return
            ' element becomes Nothing, so callers should check before using the string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the state token. Two overlapping deletes started through this overload
        ''' raise completion events that carry identical UserState values and cannot be told apart.
        ''' </summary>
        Public Overloads Sub fn_DeleteContactCompanyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactCompanyID As String)
            Me.fn_DeleteContactCompanyAsync(inUserName, inPassword, strContactCompanyID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the fn_DeleteContactCompanyOperationCompleted field with every other delete
        ''' started on this client instance. The delegate is assigned once, and the individual
        ''' requests are distinguished only by userState.
        ''' </summary>
        Public Overloads Sub fn_DeleteContactCompanyAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactCompanyID As String, ByVal userState As Object)
            If (Me.fn_DeleteContactCompanyOperationCompleted Is Nothing) Then
                Me.fn_DeleteContactCompanyOperationCompleted = AddressOf Me.Onfn_DeleteContactCompanyOperationCompleted
            End If
            ' The three values are queued in the same order the blocking fn_DeleteContactCompany
            ' sends them, so both forms put the same XML on the wire.
            Me.InvokeAsync("fn_DeleteContactCompany", New Object() {inUserName, inPassword, strContactCompanyID}, Me.fn_DeleteContactCompanyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_DeleteContactCompanyOperationCompleted(ByVal arg As Object)
            ' If nothing subscribes to fn_DeleteContactCompanyCompleted, the service's reply
            ' string, and any error it carried, is silently discarded here.
            If (Not (Me.fn_DeleteContactCompanyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_DeleteContactCompanyCompleted(Me, New fn_DeleteContactCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a subject and content to one contact on behalf of one user. All six arguments are
        ''' strings and travel by position. Swapping strContactID and strUserID at a call site would
        ''' compile but send the identifiers under each other's element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertInstantSend", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertInstantSend(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strUserID As String, ByVal strSubject As String, ByVal strContent As String) As String
            ' strContent goes into the request body as XML text, so markup characters in it are
            ' escaped by the serializer rather than breaking the message.
            Dim results() As Object = Me.Invoke("fn_InsertInstantSend", New Object() {inUserName, inPassword, strContactID, strUserID, strSubject, strContent})
            ' The reply string is returned as is. Any success or failure wording inside it is for
            ' the caller to interpret.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fn_InsertInstantSendAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strUserID As String, ByVal strSubject As String, ByVal strContent As String)
            ' Convenience overload with no state token. Its completion is reported through
            ' fn_InsertInstantSendCompleted like every other asynchronous send.
            Me.fn_InsertInstantSendAsync(inUserName, inPassword, strContactID, strUserID, strSubject, strContent, Nothing)
        End Sub
        
        Public Overloads Sub fn_InsertInstantSendAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strUserID As String, ByVal strSubject As String, ByVal strContent As String, ByVal userState As Object)
            ' Lazily binds the completion delegate for instant sends. The check keeps the field
            ' from being rebuilt on each call.
            If (Me.fn_InsertInstantSendOperationCompleted Is Nothing) Then
                Me.fn_InsertInstantSendOperationCompleted = AddressOf Me.Onfn_InsertInstantSendOperationCompleted
            End If
            ' The six values are queued without userState. The token travels beside the request
            ' and returns only in the completion event.
            Me.InvokeAsync("fn_InsertInstantSend", New Object() {inUserName, inPassword, strContactID, strUserID, strSubject, strContent}, Me.fn_InsertInstantSendOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_InsertInstantSendOperationCompleted(ByVal arg As Object)
            ' Raises nothing, and builds no argument object, when fn_InsertInstantSendCompleted
            ' has no handlers.
            If (Not (Me.fn_InsertInstantSendCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_InsertInstantSendCompleted(Me, New fn_InsertInstantSendCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Pages table is written into the request as XML together with its schema. It
        ''' therefore needs a TableName; an unnamed DataTable makes the call throw during
        ''' serialization.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_WebAction", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_WebAction(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal Pages As System.Data.DataTable) As String
            ' The table is passed by reference into the argument array and only read while the
            ' request is written. The caller's rows are what the service receives at the moment of
            ' the call.
            Dim results() As Object = Me.Invoke("fn_WebAction", New Object() {inUserName, inPassword, strContactID, Pages})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the state token. The table is not copied here, so changing it
        ''' before the queued request is written can change what is sent.
        ''' </summary>
        Public Overloads Sub fn_WebActionAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal Pages As System.Data.DataTable)
            Me.fn_WebActionAsync(inUserName, inPassword, strContactID, Pages, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other operations, bound to the fn_WebAction handler.
        ''' </summary>
        Public Overloads Sub fn_WebActionAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal Pages As System.Data.DataTable, ByVal userState As Object)
            If (Me.fn_WebActionOperationCompleted Is Nothing) Then
                Me.fn_WebActionOperationCompleted = AddressOf Me.Onfn_WebActionOperationCompleted
            End If
            ' Queues the credentials, contact identifier and table. Serialization happens when the
            ' request is actually sent, not at this line.
            Me.InvokeAsync("fn_WebAction", New Object() {inUserName, inPassword, strContactID, Pages}, Me.fn_WebActionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_WebActionOperationCompleted(ByVal arg As Object)
            ' With no subscriber to fn_WebActionCompleted, the string reply is discarded.
            If (Not (Me.fn_WebActionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_WebActionCompleted(Me, New fn_WebActionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only credentials are sent. The reply carries a DataTable schema and rows that the
        ''' serializer rebuilds into a new table on the client, owned by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetCompanies", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetCompanies(ByVal inUserName As String, ByVal inPassword As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("fn_GetCompanies", New Object() {inUserName, inPassword})
            ' A nil reply becomes Nothing rather than an empty table. Callers should test for
            ' Nothing before reading Rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_GetCompaniesAsync(ByVal inUserName As String, ByVal inPassword As String)
            ' No state token is attached, so concurrent company fetches cannot be matched to their
            ' requests in the completion event.
            Me.fn_GetCompaniesAsync(inUserName, inPassword, Nothing)
        End Sub
        
        Public Overloads Sub fn_GetCompaniesAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal userState As Object)
            If (Me.fn_GetCompaniesOperationCompleted Is Nothing) Then
                Me.fn_GetCompaniesOperationCompleted = AddressOf Me.Onfn_GetCompaniesOperationCompleted
            End If
            ' The two credential strings are the whole request body for this lookup.
            Me.InvokeAsync("fn_GetCompanies", New Object() {inUserName, inPassword}, Me.fn_GetCompaniesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetCompaniesOperationCompleted(ByVal arg As Object)
            ' The completed table reaches subscribers only through the Results array forwarded in
            ' the event arguments.
            If (Not (Me.fn_GetCompaniesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetCompaniesCompleted(Me, New fn_GetCompaniesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches the user list as a DataTable with the same credential-only request shape as
        ''' fn_GetCompanies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetUsers", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetUsers(ByVal inUserName As String, ByVal inPassword As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("fn_GetUsers", New Object() {inUserName, inPassword})
            ' The cast expects the reply element to deserialize as a DataTable; if it does not,
            ' the conversion fails here rather than in the caller.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_GetUsersAsync(ByVal inUserName As String, ByVal inPassword As String)
            Me.fn_GetUsersAsync(inUserName, inPassword, Nothing)
        End Sub
        
        Public Overloads Sub fn_GetUsersAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal userState As Object)
            If (Me.fn_GetUsersOperationCompleted Is Nothing) Then
                Me.fn_GetUsersOperationCompleted = AddressOf Me.Onfn_GetUsersOperationCompleted
            End If
            ' Queues the credentials for the user lookup. The completion arrives through
            ' fn_GetUsersCompleted.
            Me.InvokeAsync("fn_GetUsers", New Object() {inUserName, inPassword}, Me.fn_GetUsersOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetUsersOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetUsersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetUsersCompleted(Me, New fn_GetUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Location lookup using the same two-argument, table-returning pattern as the company and
        ''' user lookups.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetLocations", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetLocations(ByVal inUserName As String, ByVal inPassword As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("fn_GetLocations", New Object() {inUserName, inPassword})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_GetLocationsAsync(ByVal inUserName As String, ByVal inPassword As String)
            Me.fn_GetLocationsAsync(inUserName, inPassword, Nothing)
        End Sub
        
        Public Overloads Sub fn_GetLocationsAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal userState As Object)
            If (Me.fn_GetLocationsOperationCompleted Is Nothing) Then
                Me.fn_GetLocationsOperationCompleted = AddressOf Me.Onfn_GetLocationsOperationCompleted
            End If
            ' The delegate checked above is reused for every location request made on this client
            ' instance.
            Me.InvokeAsync("fn_GetLocations", New Object() {inUserName, inPassword}, Me.fn_GetLocationsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetLocationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetLocationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetLocationsCompleted(Me, New fn_GetLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' startDate and endDate are Date values, which cannot be Nothing. Passing Nothing from
        ''' Visual Basic yields DateTime.MinValue, which is still sent as a dateTime element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetNotes", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetNotes(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal startDate As Date, ByVal endDate As Date) As System.Data.DataTable
            ' Five values go out in order: credentials, contact identifier, then start before end.
            ' Swapping the two dates at a call site compiles without complaint.
            Dim results() As Object = Me.Invoke("fn_GetNotes", New Object() {inUserName, inPassword, strContactID, startDate, endDate})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_GetNotesAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal startDate As Date, ByVal endDate As Date)
            ' Forwards both dates unchanged along with Nothing as the state token.
            Me.fn_GetNotesAsync(inUserName, inPassword, strContactID, startDate, endDate, Nothing)
        End Sub
        
        Public Overloads Sub fn_GetNotesAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal startDate As Date, ByVal endDate As Date, ByVal userState As Object)
            If (Me.fn_GetNotesOperationCompleted Is Nothing) Then
                Me.fn_GetNotesOperationCompleted = AddressOf Me.Onfn_GetNotesOperationCompleted
            End If
            ' The dates are serialized when the request is sent, with the DateTime Kind they
            ' carried at the call.
            Me.InvokeAsync("fn_GetNotes", New Object() {inUserName, inPassword, strContactID, startDate, endDate}, Me.fn_GetNotesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetNotesOperationCompleted(ByVal arg As Object)
            ' No subscriber to fn_GetNotesCompleted means the returned table is dropped.
            If (Not (Me.fn_GetNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetNotesCompleted(Me, New fn_GetNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the full list of lines of business as a table. Unlike
        ''' fn_GetContactLinesOfBusiness, it takes no contact identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetLinesOfBusiness", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetLinesOfBusiness(ByVal inUserName As String, ByVal inPassword As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("fn_GetLinesOfBusiness", New Object() {inUserName, inPassword})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_GetLinesOfBusinessAsync(ByVal inUserName As String, ByVal inPassword As String)
            Me.fn_GetLinesOfBusinessAsync(inUserName, inPassword, Nothing)
        End Sub
        
        Public Overloads Sub fn_GetLinesOfBusinessAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal userState As Object)
            If (Me.fn_GetLinesOfBusinessOperationCompleted Is Nothing) Then
                Me.fn_GetLinesOfBusinessOperationCompleted = AddressOf Me.Onfn_GetLinesOfBusinessOperationCompleted
            End If
            Me.InvokeAsync("fn_GetLinesOfBusiness", New Object() {inUserName, inPassword}, Me.fn_GetLinesOfBusinessOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetLinesOfBusinessOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetLinesOfBusinessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetLinesOfBusinessCompleted(Me, New fn_GetLinesOfBusinessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as fn_GetLinesOfBusiness plus strContactID, so the reply covers one contact
        ''' rather than the whole list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetContactLinesOfBusiness", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetContactLinesOfBusiness(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("fn_GetContactLinesOfBusiness", New Object() {inUserName, inPassword, strContactID})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_GetContactLinesOfBusinessAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String)
            Me.fn_GetContactLinesOfBusinessAsync(inUserName, inPassword, strContactID, Nothing)
        End Sub
        
        Public Overloads Sub fn_GetContactLinesOfBusinessAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal userState As Object)
            If (Me.fn_GetContactLinesOfBusinessOperationCompleted Is Nothing) Then
                Me.fn_GetContactLinesOfBusinessOperationCompleted = AddressOf Me.Onfn_GetContactLinesOfBusinessOperationCompleted
            End If
            ' The contact identifier sits at position 2 of the array, after the two credentials,
            ' matching the parameter order of the blocking form.
            Me.InvokeAsync("fn_GetContactLinesOfBusiness", New Object() {inUserName, inPassword, strContactID}, Me.fn_GetContactLinesOfBusinessOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetContactLinesOfBusinessOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetContactLinesOfBusinessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetContactLinesOfBusinessCompleted(Me, New fn_GetContactLinesOfBusinessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Credential-only lookup returning a DataTable; it follows the same request and cast
        ''' pattern as the other list fetches.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetDistributionLists", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetDistributionLists(ByVal inUserName As String, ByVal inPassword As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("fn_GetDistributionLists", New Object() {inUserName, inPassword})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_GetDistributionListsAsync(ByVal inUserName As String, ByVal inPassword As String)
            Me.fn_GetDistributionListsAsync(inUserName, inPassword, Nothing)
        End Sub
        
        Public Overloads Sub fn_GetDistributionListsAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal userState As Object)
            If (Me.fn_GetDistributionListsOperationCompleted Is Nothing) Then
                Me.fn_GetDistributionListsOperationCompleted = AddressOf Me.Onfn_GetDistributionListsOperationCompleted
            End If
            ' Completion for this request is reported through fn_GetDistributionListsCompleted
            ' with the caller's token attached.
            Me.InvokeAsync("fn_GetDistributionLists", New Object() {inUserName, inPassword}, Me.fn_GetDistributionListsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetDistributionListsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetDistributionListsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetDistributionListsCompleted(Me, New fn_GetDistributionListsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another credential-only table lookup. The reply element is cast straight to DataTable
        ''' without further checks.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetMailings", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetMailings(ByVal inUserName As String, ByVal inPassword As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("fn_GetMailings", New Object() {inUserName, inPassword})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_GetMailingsAsync(ByVal inUserName As String, ByVal inPassword As String)
            Me.fn_GetMailingsAsync(inUserName, inPassword, Nothing)
        End Sub
        
        Public Overloads Sub fn_GetMailingsAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal userState As Object)
            If (Me.fn_GetMailingsOperationCompleted Is Nothing) Then
                Me.fn_GetMailingsOperationCompleted = AddressOf Me.Onfn_GetMailingsOperationCompleted
            End If
            ' Queues the two credentials. The handler delegate is bound once per client instance
            ' by the check above.
            Me.InvokeAsync("fn_GetMailings", New Object() {inUserName, inPassword}, Me.fn_GetMailingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetMailingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetMailingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetMailingsCompleted(Me, New fn_GetMailingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Credential-only table lookup. Like the other list fetches, a nil reply surfaces as
        ''' Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_GetEvents", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_GetEvents(ByVal inUserName As String, ByVal inPassword As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("fn_GetEvents", New Object() {inUserName, inPassword})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_GetEventsAsync(ByVal inUserName As String, ByVal inPassword As String)
            Me.fn_GetEventsAsync(inUserName, inPassword, Nothing)
        End Sub
        
        Public Overloads Sub fn_GetEventsAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal userState As Object)
            If (Me.fn_GetEventsOperationCompleted Is Nothing) Then
                Me.fn_GetEventsOperationCompleted = AddressOf Me.Onfn_GetEventsOperationCompleted
            End If
            ' Queues the event-list request and returns immediately; the table arrives later
            ' through fn_GetEventsCompleted.
            Me.InvokeAsync("fn_GetEvents", New Object() {inUserName, inPassword}, Me.fn_GetEventsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_GetEventsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_GetEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_GetEventsCompleted(Me, New fn_GetEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Carries only credentials and the contact identifier. There is no flag argument, so each
        ''' call sends the same request for a given contact.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_ContactSetOptOut", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_ContactSetOptOut(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String) As String
            Dim results() As Object = Me.Invoke("fn_ContactSetOptOut", New Object() {inUserName, inPassword, strContactID})
            ' The string reply is returned unchanged for the caller to interpret.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fn_ContactSetOptOutAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String)
            Me.fn_ContactSetOptOutAsync(inUserName, inPassword, strContactID, Nothing)
        End Sub
        
        Public Overloads Sub fn_ContactSetOptOutAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal userState As Object)
            If (Me.fn_ContactSetOptOutOperationCompleted Is Nothing) Then
                Me.fn_ContactSetOptOutOperationCompleted = AddressOf Me.Onfn_ContactSetOptOutOperationCompleted
            End If
            ' Three values are queued in the same order as the blocking form. userState travels
            ' beside them, not inside the array.
            Me.InvokeAsync("fn_ContactSetOptOut", New Object() {inUserName, inPassword, strContactID}, Me.fn_ContactSetOptOutOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_ContactSetOptOutOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when fn_ContactSetOptOutCompleted has no handlers.
            If (Not (Me.fn_ContactSetOptOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_ContactSetOptOutCompleted(Me, New fn_ContactSetOptOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' strProductType and strProductStatus are Integer parameters and go out as int elements,
        ''' while blnIgnoreRules is written as an XML boolean. All three travel by position after
        ''' strContactID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://inscontact.com/api/2.6/v.0.asmx/fn_InsertOrUpdateLOB", RequestNamespace:="http://inscontact.com/api/2.6/v.0.asmx", ResponseNamespace:="http://inscontact.com/api/2.6/v.0.asmx", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertOrUpdateLOB(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strProductType As Integer, ByVal strProductStatus As Integer, ByVal blnIgnoreRules As Boolean) As String
            ' The six values must stay in signature order, because the two Integer values are
            ' matched to their elements by position alone.
            Dim results() As Object = Me.Invoke("fn_InsertOrUpdateLOB", New Object() {inUserName, inPassword, strContactID, strProductType, strProductStatus, blnIgnoreRules})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fn_InsertOrUpdateLOBAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strProductType As Integer, ByVal strProductStatus As Integer, ByVal blnIgnoreRules As Boolean)
            ' Forwards all six values plus Nothing as the state token to the longer overload.
            Me.fn_InsertOrUpdateLOBAsync(inUserName, inPassword, strContactID, strProductType, strProductStatus, blnIgnoreRules, Nothing)
        End Sub
        
        Public Overloads Sub fn_InsertOrUpdateLOBAsync(ByVal inUserName As String, ByVal inPassword As String, ByVal strContactID As String, ByVal strProductType As Integer, ByVal strProductStatus As Integer, ByVal blnIgnoreRules As Boolean, ByVal userState As Object)
            ' Binds the completion delegate on the first asynchronous call of this operation and
            ' reuses it afterwards.
            If (Me.fn_InsertOrUpdateLOBOperationCompleted Is Nothing) Then
                Me.fn_InsertOrUpdateLOBOperationCompleted = AddressOf Me.Onfn_InsertOrUpdateLOBOperationCompleted
            End If
            ' The queued request carries the same six values in the same order as the blocking
            ' fn_InsertOrUpdateLOB. The result comes back only through the bound handler, together
            ' with userState.
            Me.InvokeAsync("fn_InsertOrUpdateLOB", New Object() {inUserName, inPassword, strContactID, strProductType, strProductStatus, blnIgnoreRules}, Me.fn_InsertOrUpdateLOBOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
