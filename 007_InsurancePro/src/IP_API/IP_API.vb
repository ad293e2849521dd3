' Wraps a SOAP web service as a client class: every remote operation gets a blocking function and
' two Async overloads. The blocking function passes Invoke the operation name and an argument
' array in parameter order, then casts the first result. The Async overloads start InvokeAsync
' with a completion delegate, and a private callback turns the result into a typed Completed
' event. Most operations share four leading strings (Authstr, dbID, user name, password) followed
' by one payload; fn_CommitBridge takes a single BridgeRequest. The endpoint URL,
' UseDefaultCredentials and useDefaultCredentialsSetExplicitly form shared state: an endpoint on
' localhost at port 1024 or above gets default credentials until the caller either moves the URL
' elsewhere or sets credentials directly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IP_API
    
    ''' <summary>
    ''' The binding name and namespace in this attribute, and the action strings on each method,
    ''' must match the service description exactly, because the server uses them to route each SOAP
    ''' message. DebuggerStepThrough makes the debugger step over these members, so breakpoints are
    ''' needed to stop inside them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="IP_APISoap", [Namespace]:="http://services.agencydesk.example/data")>  _
    Public Class IP_API
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each completion delegate field, one per operation, starts as Nothing. Its Async overload
        ''' creates it on first use and reuses it for every later call on this instance.
        ''' </summary>
        Private fn_InsertContactAnyFormatOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertOrUpdateContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_UpdateContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertPolicyStringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertPolicyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_InsertOrUpdateACORDXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_SaveAcordXmlDirectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_SaveAcordXmlBridgeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_BridgePolicyToVelsaRioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fn_BridgePolicyToTT2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' fn_CommitBridge follows the same lazy pattern as the other completion fields. It is the
        ''' only one whose operation takes no leading credential strings.
        ''' </summary>
        Private fn_CommitBridgeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor itself turned default credentials on for a local
        ''' endpoint. It becomes True once the constructor sees a non-local URL or any caller
        ''' assigns UseDefaultCredentials. Only the Url setter reads it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Builds the client from the application setting, so a change to that setting changes the
        ''' endpoint with no code change.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The assignment goes through the shadowed Url setter. At this point MyBase.Url is
            ' still Nothing, so the setter's check on the old URL returns False and never clears
            ' credentials during construction.
            Me.Url = My.MySettings.Default.InsurancePro_IP_API_IP_API
            ' For example, a setting pointing at localhost on port 8080 takes this branch, while
            ' localhost on port 80 or any other host takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must come after the line above. The shadowed UseDefaultCredentials setter
                ' has just set the flag to True, and resetting it records the choice as automatic
                ' so that a later Url change can undo it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint, the credentials are treated as the caller's choice
                ' from the start, so the Url setter never alters them for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property only when the object is reached through an IP_API
        ''' reference. Code that assigns Url through a SoapHttpClientProtocol reference skips the
        ''' credential logic below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old URL is local, the constructor set
                ' credentials automatically, and the new URL is not local. For example, moving
                ' from localhost:8080 to a remote host on port 443 clears default credentials,
                ' while moving to localhost:5000 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly, so the flag stays False. Nothing in
                    ' this setter ever turns default credentials back on, so pointing the URL at
                    ' localhost again leaves them off.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored only after the check, because the check must read the previous
                ' value from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the current value, marks credentials as explicitly chosen. From
        ''' then on the Url setter leaves them alone.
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
        ''' Each Completed event fires from its private callback when the matching Async call
        ''' finishes. Subscribe before starting the call, because the callback drops the result when
        ''' nobody is listening.
        ''' </summary>
        Public Event fn_InsertContactAnyFormatCompleted As fn_InsertContactAnyFormatCompletedEventHandler
        
        Public Event fn_InsertContactCompleted As fn_InsertContactCompletedEventHandler
        
        Public Event fn_InsertOrUpdateContactCompleted As fn_InsertOrUpdateContactCompletedEventHandler
        
        Public Event fn_UpdateContactCompleted As fn_UpdateContactCompletedEventHandler
        
        Public Event fn_InsertPolicyStringCompleted As fn_InsertPolicyStringCompletedEventHandler
        
        Public Event fn_InsertPolicyCompleted As fn_InsertPolicyCompletedEventHandler
        
        Public Event fn_InsertOrUpdateACORDXMLCompleted As fn_InsertOrUpdateACORDXMLCompletedEventHandler
        
        Public Event fn_SaveAcordXmlDirectCompleted As fn_SaveAcordXmlDirectCompletedEventHandler
        
        Public Event fn_SaveAcordXmlBridgeCompleted As fn_SaveAcordXmlBridgeCompletedEventHandler
        
        Public Event fn_BridgePolicyToVelsaRioCompleted As fn_BridgePolicyToVelsaRioCompletedEventHandler
        
        Public Event fn_BridgePolicyToTT2Completed As fn_BridgePolicyToTT2CompletedEventHandler
        
        Public Event fn_CommitBridgeCompleted As fn_CommitBridgeCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal with Wrapped parameters: the request body is one element named after
        ''' the operation, holding one child per parameter. Each child is named after the parameter,
        ''' so renaming a parameter changes the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_InsertContactAnyFormat", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertContactAnyFormat(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inContents As String) As System.Data.DataTable
            ' Invoke serializes the array positionally against this method's parameters and blocks
            ' the calling thread until the response arrives. A SOAP fault surfaces as a
            ' SoapException thrown here.
            Dim results() As Object = Me.Invoke("fn_InsertContactAnyFormat", New Object() {Authstr, dbID, inUserName, inPassword, inContents})
            ' The return value is always the first element of results. The service's response is
            ' deserialized into a DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The short overload passes Nothing as userState, so the Completed handler cannot tell
        ''' concurrent calls of this operation apart.
        ''' </summary>
        Public Overloads Sub fn_InsertContactAnyFormatAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inContents As String)
            Me.fn_InsertContactAnyFormatAsync(Authstr, dbID, inUserName, inPassword, inContents, Nothing)
        End Sub
        
        Public Overloads Sub fn_InsertContactAnyFormatAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inContents As String, ByVal userState As Object)
            ' The delegate is created lazily, once per instance, so repeated calls do not allocate
            ' a new callback each time.
            If (Me.fn_InsertContactAnyFormatOperationCompleted Is Nothing) Then
                Me.fn_InsertContactAnyFormatOperationCompleted = AddressOf Me.Onfn_InsertContactAnyFormatOperationCompleted
            End If
            ' InvokeAsync returns immediately. The base class captures the caller's
            ' synchronization context, so the callback runs on the UI thread when the call started
            ' from one.
            Me.InvokeAsync("fn_InsertContactAnyFormat", New Object() {Authstr, dbID, inUserName, inPassword, inContents}, Me.fn_InsertContactAnyFormatOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The arg parameter arrives as Object because it comes through a SendOrPostCallback. It is
        ''' always the InvokeCompletedEventArgs that the base class produced for this operation.
        ''' </summary>
        Private Sub Onfn_InsertContactAnyFormatOperationCompleted(ByVal arg As Object)
            ' fn_InsertContactAnyFormatCompletedEvent is the hidden backing field Visual Basic
            ' creates for the event. When it is Nothing, both the result and any Error are
            ' discarded without notice.
            If (Not (Me.fn_InsertContactAnyFormatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged into the typed
                ' event args, so handlers should inspect Error and Cancelled before using the
                ' result.
                RaiseEvent fn_InsertContactAnyFormatCompleted(Me, New fn_InsertContactAnyFormatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string and the wrapper element name both come from fn_InsertContact, and the
        ''' server matches on them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_InsertContact", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertContact(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element) As ParsingResults
            ' The TT2Element array travels as one parameter, serialized as a repeated element
            ' under the lstTT2elements wrapper.
            Dim results() As Object = Me.Invoke("fn_InsertContact", New Object() {Authstr, dbID, inUserName, inPassword, lstTT2elements})
            ' Unlike its neighbours, this operation returns a ParsingResults object instead of a
            ' DataTable.
            Return CType(results(0),ParsingResults)
        End Function
        
        Public Overloads Sub fn_InsertContactAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element)
            Me.fn_InsertContactAsync(Authstr, dbID, inUserName, inPassword, lstTT2elements, Nothing)
        End Sub
        
        Public Overloads Sub fn_InsertContactAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element, ByVal userState As Object)
            If (Me.fn_InsertContactOperationCompleted Is Nothing) Then
                ' This is the same lazy, once-per-instance delegate set-up as the other
                ' operations.
                Me.fn_InsertContactOperationCompleted = AddressOf Me.Onfn_InsertContactOperationCompleted
            End If
            ' userState is handed to the base class and comes back unchanged in the Completed
            ' event args, for matching replies to calls.
            Me.InvokeAsync("fn_InsertContact", New Object() {Authstr, dbID, inUserName, inPassword, lstTT2elements}, Me.fn_InsertContactOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_InsertContactOperationCompleted(ByVal arg As Object)
            ' With no handler attached to fn_InsertContactCompleted, the finished call produces no
            ' visible effect.
            If (Not (Me.fn_InsertContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw results array, whose first element is the
                ' ParsingResults.
                RaiseEvent fn_InsertContactCompleted(Me, New fn_InsertContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation shares fn_InsertContact's argument list but has its own action and
        ''' returns a DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_InsertOrUpdateContact", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertOrUpdateContact(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element) As System.Data.DataTable
            ' The parameter order in the array must match the method signature, because the
            ' serializer pairs values with parameters by position.
            Dim results() As Object = Me.Invoke("fn_InsertOrUpdateContact", New Object() {Authstr, dbID, inUserName, inPassword, lstTT2elements})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_InsertOrUpdateContactAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element)
            Me.fn_InsertOrUpdateContactAsync(Authstr, dbID, inUserName, inPassword, lstTT2elements, Nothing)
        End Sub
        
        Public Overloads Sub fn_InsertOrUpdateContactAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element, ByVal userState As Object)
            If (Me.fn_InsertOrUpdateContactOperationCompleted Is Nothing) Then
                ' This operation's completion delegate is assigned only on the first call to this
                ' overload.
                Me.fn_InsertOrUpdateContactOperationCompleted = AddressOf Me.Onfn_InsertOrUpdateContactOperationCompleted
            End If
            ' The same five arguments as the blocking version are sent, plus userState for the
            ' event.
            Me.InvokeAsync("fn_InsertOrUpdateContact", New Object() {Authstr, dbID, inUserName, inPassword, lstTT2elements}, Me.fn_InsertOrUpdateContactOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_InsertOrUpdateContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_InsertOrUpdateContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error in the args is set when the call failed or the server returned a fault.
                RaiseEvent fn_InsertOrUpdateContactCompleted(Me, New fn_InsertOrUpdateContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fn_UpdateContact takes the same five arguments as fn_InsertOrUpdateContact and also
        ''' returns a DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_UpdateContact", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_UpdateContact(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element) As System.Data.DataTable
            ' The call blocks the current thread, so calling it from a UI thread freezes the UI
            ' until the reply arrives.
            Dim results() As Object = Me.Invoke("fn_UpdateContact", New Object() {Authstr, dbID, inUserName, inPassword, lstTT2elements})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_UpdateContactAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element)
            Me.fn_UpdateContactAsync(Authstr, dbID, inUserName, inPassword, lstTT2elements, Nothing)
        End Sub
        
        Public Overloads Sub fn_UpdateContactAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element, ByVal userState As Object)
            If (Me.fn_UpdateContactOperationCompleted Is Nothing) Then
                Me.fn_UpdateContactOperationCompleted = AddressOf Me.Onfn_UpdateContactOperationCompleted
            End If
            ' This overload starts the update in the background and returns before the server has
            ' replied.
            Me.InvokeAsync("fn_UpdateContact", New Object() {Authstr, dbID, inUserName, inPassword, lstTT2elements}, Me.fn_UpdateContactOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_UpdateContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_UpdateContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives this client as sender, together with the forwarded
                ' completion data.
                RaiseEvent fn_UpdateContactCompleted(Me, New fn_UpdateContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The policy payload here is a single string named TT2Contents, not the element array that
        ''' fn_InsertPolicy takes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_InsertPolicyString", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertPolicyString(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal TT2Contents As String) As System.Data.DataTable
            ' The string is sent as escaped element text, so any markup it contains arrives as
            ' text, not as nested elements.
            Dim results() As Object = Me.Invoke("fn_InsertPolicyString", New Object() {Authstr, dbID, inUserName, inPassword, TT2Contents})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_InsertPolicyStringAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal TT2Contents As String)
            Me.fn_InsertPolicyStringAsync(Authstr, dbID, inUserName, inPassword, TT2Contents, Nothing)
        End Sub
        
        Public Overloads Sub fn_InsertPolicyStringAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal TT2Contents As String, ByVal userState As Object)
            If (Me.fn_InsertPolicyStringOperationCompleted Is Nothing) Then
                Me.fn_InsertPolicyStringOperationCompleted = AddressOf Me.Onfn_InsertPolicyStringOperationCompleted
            End If
            ' The string payload is sent as-is; this code does no parsing or validation of it
            ' before the request.
            Me.InvokeAsync("fn_InsertPolicyString", New Object() {Authstr, dbID, inUserName, inPassword, TT2Contents}, Me.fn_InsertPolicyStringOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_InsertPolicyStringOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_InsertPolicyStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_InsertPolicyStringCompleted(Me, New fn_InsertPolicyStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fn_InsertPolicy takes the structured TT2Element array where fn_InsertPolicyString takes
        ''' raw text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_InsertPolicy", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertPolicy(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element) As System.Data.DataTable
            ' The element array is passed as a single argument in the fifth position.
            Dim results() As Object = Me.Invoke("fn_InsertPolicy", New Object() {Authstr, dbID, inUserName, inPassword, lstTT2elements})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_InsertPolicyAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element)
            Me.fn_InsertPolicyAsync(Authstr, dbID, inUserName, inPassword, lstTT2elements, Nothing)
        End Sub
        
        Public Overloads Sub fn_InsertPolicyAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal lstTT2elements() As TT2Element, ByVal userState As Object)
            If (Me.fn_InsertPolicyOperationCompleted Is Nothing) Then
                Me.fn_InsertPolicyOperationCompleted = AddressOf Me.Onfn_InsertPolicyOperationCompleted
            End If
            ' The array reference is captured when the call starts, so changing the array's
            ' contents before the request is sent can alter what goes out.
            Me.InvokeAsync("fn_InsertPolicy", New Object() {Authstr, dbID, inUserName, inPassword, lstTT2elements}, Me.fn_InsertPolicyOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_InsertPolicyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_InsertPolicyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_InsertPolicyCompleted(Me, New fn_InsertPolicyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XML document travels as a string parameter, so the serializer escapes its markup,
        ''' and the server receives the text unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_InsertOrUpdateACORDXML", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_InsertOrUpdateACORDXML(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inXML As String) As System.Data.DataTable
            ' The reply is deserialized into a DataTable, like the contact operations.
            Dim results() As Object = Me.Invoke("fn_InsertOrUpdateACORDXML", New Object() {Authstr, dbID, inUserName, inPassword, inXML})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub fn_InsertOrUpdateACORDXMLAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inXML As String)
            Me.fn_InsertOrUpdateACORDXMLAsync(Authstr, dbID, inUserName, inPassword, inXML, Nothing)
        End Sub
        
        Public Overloads Sub fn_InsertOrUpdateACORDXMLAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inXML As String, ByVal userState As Object)
            If (Me.fn_InsertOrUpdateACORDXMLOperationCompleted Is Nothing) Then
                Me.fn_InsertOrUpdateACORDXMLOperationCompleted = AddressOf Me.Onfn_InsertOrUpdateACORDXMLOperationCompleted
            End If
            ' inXML is passed through exactly as received, with no local well-formedness check.
            Me.InvokeAsync("fn_InsertOrUpdateACORDXML", New Object() {Authstr, dbID, inUserName, inPassword, inXML}, Me.fn_InsertOrUpdateACORDXMLOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_InsertOrUpdateACORDXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_InsertOrUpdateACORDXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_InsertOrUpdateACORDXMLCompleted(Me, New fn_InsertOrUpdateACORDXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fn_SaveAcordXmlDirect differs from the DataTable-returning XML operation by returning a
        ''' single Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_SaveAcordXmlDirect", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_SaveAcordXmlDirect(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inXml As String) As Integer
            Dim results() As Object = Me.Invoke("fn_SaveAcordXmlDirect", New Object() {Authstr, dbID, inUserName, inPassword, inXml})
            ' The boxed Integer in results(0) is unboxed here. A reply that cannot be read as an
            ' integer makes Invoke throw before this line runs.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fn_SaveAcordXmlDirectAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inXml As String)
            Me.fn_SaveAcordXmlDirectAsync(Authstr, dbID, inUserName, inPassword, inXml, Nothing)
        End Sub
        
        Public Overloads Sub fn_SaveAcordXmlDirectAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inXml As String, ByVal userState As Object)
            If (Me.fn_SaveAcordXmlDirectOperationCompleted Is Nothing) Then
                Me.fn_SaveAcordXmlDirectOperationCompleted = AddressOf Me.Onfn_SaveAcordXmlDirectOperationCompleted
            End If
            ' The Integer result reaches the handler through the typed args, not as a return
            ' value.
            Me.InvokeAsync("fn_SaveAcordXmlDirect", New Object() {Authstr, dbID, inUserName, inPassword, inXml}, Me.fn_SaveAcordXmlDirectOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_SaveAcordXmlDirectOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_SaveAcordXmlDirectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fn_SaveAcordXmlDirectCompleted(Me, New fn_SaveAcordXmlDirectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first parameter is spelled AuthStr here, not Authstr. Because Wrapped style names
        ''' each child element after its parameter, changing that spelling would change the element
        ''' the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_SaveAcordXmlBridge", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_SaveAcordXmlBridge(ByVal AuthStr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inXml As String) As Integer
            ' The array keeps AuthStr first, so the positional pairing with the signature still
            ' holds.
            Dim results() As Object = Me.Invoke("fn_SaveAcordXmlBridge", New Object() {AuthStr, dbID, inUserName, inPassword, inXml})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fn_SaveAcordXmlBridgeAsync(ByVal AuthStr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inXml As String)
            Me.fn_SaveAcordXmlBridgeAsync(AuthStr, dbID, inUserName, inPassword, inXml, Nothing)
        End Sub
        
        Public Overloads Sub fn_SaveAcordXmlBridgeAsync(ByVal AuthStr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal inXml As String, ByVal userState As Object)
            If (Me.fn_SaveAcordXmlBridgeOperationCompleted Is Nothing) Then
                Me.fn_SaveAcordXmlBridgeOperationCompleted = AddressOf Me.Onfn_SaveAcordXmlBridgeOperationCompleted
            End If
            ' Like the blocking version, this one sends AuthStr with its own capitalization as the
            ' first wrapped element.
            Me.InvokeAsync("fn_SaveAcordXmlBridge", New Object() {AuthStr, dbID, inUserName, inPassword, inXml}, Me.fn_SaveAcordXmlBridgeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_SaveAcordXmlBridgeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_SaveAcordXmlBridgeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result travels inside invokeArgs.Results, like every other
                ' operation's result.
                RaiseEvent fn_SaveAcordXmlBridgeCompleted(Me, New fn_SaveAcordXmlBridgeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' policyID is an Integer, while dbID stays a string; velsaRioUserID travels as a
        ''' separate string after it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_BridgePolicyToVelsaRio", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_BridgePolicyToVelsaRio(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal policyID As Integer, ByVal velsaRioUserID As String) As String
            ' policyID is boxed into the Object array and serialized as an integer element, while
            ' the other five values go as strings.
            Dim results() As Object = Me.Invoke("fn_BridgePolicyToVelsaRio", New Object() {Authstr, dbID, inUserName, inPassword, policyID, velsaRioUserID})
            ' The reply is a plain string, cast directly from the first result.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fn_BridgePolicyToVelsaRioAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal policyID As Integer, ByVal velsaRioUserID As String)
            Me.fn_BridgePolicyToVelsaRioAsync(Authstr, dbID, inUserName, inPassword, policyID, velsaRioUserID, Nothing)
        End Sub
        
        Public Overloads Sub fn_BridgePolicyToVelsaRioAsync(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal policyID As Integer, ByVal velsaRioUserID As String, ByVal userState As Object)
            If (Me.fn_BridgePolicyToVelsaRioOperationCompleted Is Nothing) Then
                Me.fn_BridgePolicyToVelsaRioOperationCompleted = AddressOf Me.Onfn_BridgePolicyToVelsaRioOperationCompleted
            End If
            ' This call sends six arguments, one more than most operations, so a seventh argument,
            ' userState, goes to the base class separately.
            Me.InvokeAsync("fn_BridgePolicyToVelsaRio", New Object() {Authstr, dbID, inUserName, inPassword, policyID, velsaRioUserID}, Me.fn_BridgePolicyToVelsaRioOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_BridgePolicyToVelsaRioOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_BridgePolicyToVelsaRioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When CancelAsync ended the call, Cancelled in the forwarded args is True.
                RaiseEvent fn_BridgePolicyToVelsaRioCompleted(Me, New fn_BridgePolicyToVelsaRioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments as fn_BridgePolicyToVelsaRio without the rater user ID. Returns a
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_BridgePolicyToTT2", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_BridgePolicyToTT2(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal policyID As Integer) As String
            ' This is the five-argument form: the array stops after policyID.
            Dim results() As Object = Me.Invoke("fn_BridgePolicyToTT2", New Object() {Authstr, dbID, inUserName, inPassword, policyID})
            ' The service's string reply is returned as-is, with no parsing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fn_BridgePolicyToTT2Async(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal policyID As Integer)
            Me.fn_BridgePolicyToTT2Async(Authstr, dbID, inUserName, inPassword, policyID, Nothing)
        End Sub
        
        Public Overloads Sub fn_BridgePolicyToTT2Async(ByVal Authstr As String, ByVal dbID As String, ByVal inUserName As String, ByVal inPassword As String, ByVal policyID As Integer, ByVal userState As Object)
            If (Me.fn_BridgePolicyToTT2OperationCompleted Is Nothing) Then
                Me.fn_BridgePolicyToTT2OperationCompleted = AddressOf Me.Onfn_BridgePolicyToTT2OperationCompleted
            End If
            ' The Integer policyID is boxed here just as in the blocking call.
            Me.InvokeAsync("fn_BridgePolicyToTT2", New Object() {Authstr, dbID, inUserName, inPassword, policyID}, Me.fn_BridgePolicyToTT2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_BridgePolicyToTT2OperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_BridgePolicyToTT2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler for this event receives the string reply through the typed args
                ' built from these four values.
                RaiseEvent fn_BridgePolicyToTT2Completed(Me, New fn_BridgePolicyToTT2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike every other operation, this one has no separate credential strings. The single
        ''' BridgeRequest parameter is the whole request body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.agencydesk.example/data/fn_CommitBridge", RequestNamespace:="http://services.agencydesk.example/data", ResponseNamespace:="http://services.agencydesk.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fn_CommitBridge(ByVal request As BridgeRequest) As Integer
            ' The request object is serialized as one wrapped child element named request.
            Dim results() As Object = Me.Invoke("fn_CommitBridge", New Object() {request})
            ' The Integer reply is unboxed from the first result.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fn_CommitBridgeAsync(ByVal request As BridgeRequest)
            Me.fn_CommitBridgeAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub fn_CommitBridgeAsync(ByVal request As BridgeRequest, ByVal userState As Object)
            If (Me.fn_CommitBridgeOperationCompleted Is Nothing) Then
                Me.fn_CommitBridgeOperationCompleted = AddressOf Me.Onfn_CommitBridgeOperationCompleted
            End If
            ' Only the request object and userState are passed. Any credentials must be carried
            ' inside BridgeRequest.
            Me.InvokeAsync("fn_CommitBridge", New Object() {request}, Me.fn_CommitBridgeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfn_CommitBridgeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fn_CommitBridgeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This is the last of the typed completion events. Its args carry the Integer
                ' reply along with Error, Cancelled and UserState.
                RaiseEvent fn_CommitBridgeCompleted(Me, New fn_CommitBridgeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This forwards to the base class, which cancels the pending call started with the same
        ''' userState. Calls started through the overloads without userState passed Nothing as their
        ''' userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host name is literally localhost and whose
        ''' port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL returns False before parsing, which is what lets the constructor's
            ' first Url assignment pass safely while MyBase.Url is still unset.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed string, so
            ' a bad setting makes the constructor, or a Url assignment, fail at this line.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every other host or port falls through to False, and a non-local URL leaves
            ' credentials entirely to the caller.
            Return false
        End Function
    End Class
    
End Namespace
