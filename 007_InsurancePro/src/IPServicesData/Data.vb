' Wraps a remote SOAP data service in a client class where each operation has three forms: a
' blocking method that sends its arguments through the base Invoke and casts the first result, a
' pair of Async overloads that send them through InvokeAsync, and a private callback that turns
' the completion data into that operation's Completed event. Each operation has its own lazily
' built callback field and its own event, so callers subscribe before starting an Async call and
' match replies by the userState they passed. The constructor reads the endpoint from application
' settings. The shadowed Url and UseDefaultCredentials properties share one flag, so default
' credentials switched on for a local high-port endpoint are switched off again when the address
' moves elsewhere.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IPServicesData
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them, and
    ''' DesignerCategory "code" makes the class open as code rather than in a designer surface.
    ''' WebServiceBinding names the binding "DataSoap", and the SoapDocumentMethod attributes below
    ''' belong to it. Inheriting SoapHttpClientProtocol provides Invoke, InvokeAsync, CancelAsync,
    ''' Url, credentials and the rest of the HTTP and SOAP plumbing, so this class only maps typed
    ''' .NET calls onto named SOAP operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DataSoap", [Namespace]:="http://services.example/data")>  _
    Public Class Data
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the delegate that InvokeAsync calls when a GetSupplementals reply arrives. It
        ''' stays Nothing until the first Async call creates it, and later calls reuse it, so each
        ''' proxy instance builds the delegate once. Each OperationCompleted field below follows the
        ''' same pattern, one per operation, and each points at the matching private
        ''' On...OperationCompleted method.
        ''' </summary>
        Private GetSupplementalsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback delegate for SaveSupplemental, created on first use by SaveSupplementalAsync
        ''' and reused after that.
        ''' </summary>
        Private SaveSupplementalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback delegate for SaveSupplementalOnly. It is kept apart from the SaveSupplemental
        ''' field so that each operation raises its own event even though both carry the same
        ''' argument types.
        ''' </summary>
        Private SaveSupplementalOnlyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback delegate for GetPaymentMethods, whose reply is a String array.
        ''' </summary>
        Private GetPaymentMethodsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback delegate for GetClientNamesByPolicyActiveDate, the only String-array operation
        ''' here that also sends a pair of dates.
        ''' </summary>
        Private GetClientNamesByPolicyActiveDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCompanyNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEndorsementHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback delegate for SaveEndorsement, whose reply is a single Integer.
        ''' </summary>
        Private SaveEndorsementOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCommissionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAgentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertOrUpdateCommissionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveCommissionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPaymentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback delegate for SetPaymentsExportedStatus. The operation returns nothing, so its
        ''' callback raises plain AsyncCompletedEventArgs with no result payload.
        ''' </summary>
        Private SetPaymentsExportedStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPayToNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback delegate for SetChecksExportedStatus. Like the payments status call it returns
        ''' nothing, so its event carries only error, cancellation and user state.
        ''' </summary>
        Private SetChecksExportedStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetChecksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBankAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback delegate for CheckAndResetDefaultLetterTemplates, the third result-less
        ''' operation, which also reports through plain AsyncCompletedEventArgs.
        ''' </summary>
        Private CheckAndResetDefaultLetterTemplatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPrefillobjectsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the credential setting counts as chosen: either a caller assigned
        ''' UseDefaultCredentials through this class, or the constructor found a non-local starting
        ''' URL. While it is False, the Url setter may switch default credentials off when the
        ''' address leaves the local machine. It is the only state shared between the two shadowed
        ''' properties and the constructor.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first so that protocol defaults exist before the URL and
            ' credentials are touched.
            MyBase.New
            ' The assignment goes through the Shadows Url property below, not the base property,
            ' so the credential rule runs even during construction. The endpoint comes from the
            ' application's settings, so a config change can redirect every proxy without a
            ' rebuild.
            Me.Url = Global.InsurancePro.My.MySettings.Default.InsurancePro_IPServicesData_Data
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This passes through the shadowed UseDefaultCredentials setter, which also sets
                ' the explicit flag to True as a side effect.
                Me.UseDefaultCredentials = true
                ' Must come after the assignment above, because that setter has just set the flag
                ' to True. Clearing it marks the credentials as automatic, so a later move to a
                ' non-local Url can undo them. Swapping these two lines would leave the flag True
                ' and disable that rule.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local start counts as an explicit choice. The Url setter then never
                ' changes credentials for this instance, and UseDefaultCredentials keeps whatever
                ' value the base class or the caller gives it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url only when the object is reached through a reference of this
        ''' class's type. Code that holds the proxy as a SoapHttpClientProtocol sets the base
        ''' property directly and skips the credential check below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads straight from the base class, so the getter has no side effects.
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly, so the explicit flag stays False.
                    ' Moving back to a local address later does not turn default credentials on
                    ' again, because this branch only ever clears them and only the constructor
                    ' sets them.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored after the check because the check needs the old
                ' address from MyBase.Url. Assigning first would make the old and new URLs the
                ' same and the test meaningless.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows this property so that every assignment made through this class, True or False,
        ''' is recorded as deliberate. As with Url, a base-typed reference bypasses the recording.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value is stored in the base class, which is what the HTTP requests actually
                ' use.
                MyBase.UseDefaultCredentials = value
                ' From this point the Url setter leaves credentials alone for the life of the
                ' instance, even if the caller set the same value the constructor had chosen.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetSupplementalsCompleted As GetSupplementalsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveSupplementalCompleted As SaveSupplementalCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveSupplementalOnlyCompleted As SaveSupplementalOnlyCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPaymentMethodsCompleted As GetPaymentMethodsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetClientNamesByPolicyActiveDateCompleted As GetClientNamesByPolicyActiveDateCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCompanyNamesCompleted As GetCompanyNamesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEndorsementHistoryCompleted As GetEndorsementHistoryCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveEndorsementCompleted As SaveEndorsementCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCommissionsCompleted As GetCommissionsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAgentCompleted As GetAgentCompletedEventHandler
        
        '''<remarks/>
        Public Event InsertOrUpdateCommissionCompleted As InsertOrUpdateCommissionCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveCommissionCompleted As SaveCommissionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPaymentsCompleted As GetPaymentsCompletedEventHandler
        
        '''<remarks/>
        Public Event SetPaymentsExportedStatusCompleted As SetPaymentsExportedStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPayToNamesCompleted As GetPayToNamesCompletedEventHandler
        
        '''<remarks/>
        Public Event SetChecksExportedStatusCompleted As SetChecksExportedStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetChecksCompleted As GetChecksCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBankAccountsCompleted As GetBankAccountsCompletedEventHandler
        
        '''<remarks/>
        Public Event AddNoteCompleted As AddNoteCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckAndResetDefaultLetterTemplatesCompleted As CheckAndResetDefaultLetterTemplatesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPrefillobjectsCompleted As GetPrefillobjectsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetSupplementals", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSupplementals(ByVal auth As String, ByVal ipconfig As IPSystem, ByVal filter As SupplementalDbFilter) As Supplemental()
            ' Invoke sends the request and blocks until the reply arrives or the call fails. The
            ' name string must match this .NET method's name because the base class looks up the
            ' SoapDocumentMethod metadata by it, and the array must list the arguments in
            ' parameter order. In wrapped style each parameter name becomes a child element name,
            ' so renaming auth, ipconfig or filter changes the XML sent. A SOAP fault is thrown as
            ' a SoapException, and transport failures surface as web exceptions.
            Dim results() As Object = Me.Invoke("GetSupplementals", New Object() {auth, ipconfig, filter})
            ' Invoke returns the return value and any out values as an Object array, and element 0
            ' is the return value. CType turns it into the typed Supplemental array, and a nil
            ' reply reaches the caller as Nothing rather than as an empty array.
            Return CType(results(0),Supplemental())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSupplementalsAsync(ByVal auth As String, ByVal ipconfig As IPSystem, ByVal filter As SupplementalDbFilter)
            ' Passing Nothing as userState means the Completed event reports a UserState of
            ' Nothing, so concurrent calls started through this overload cannot be told apart by
            ' that value.
            Me.GetSupplementalsAsync(auth, ipconfig, filter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSupplementalsAsync(ByVal auth As String, ByVal ipconfig As IPSystem, ByVal filter As SupplementalDbFilter, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and reused after that, which
            ' saves a new delegate allocation on each call.
            If (Me.GetSupplementalsOperationCompleted Is Nothing) Then
                Me.GetSupplementalsOperationCompleted = AddressOf Me.OnGetSupplementalsOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the base class invokes the delegate
            ' through the event-based asynchronous pattern, normally on the synchronization
            ' context that was current when the call started. userState travels with the call, is
            ' handed back in the event arguments, and is the key CancelAsync uses to find it.
            Me.InvokeAsync("GetSupplementals", New Object() {auth, ipconfig, filter}, Me.GetSupplementalsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion as Object because SendOrPostCallback has that signature. The
        ''' actual argument is the base class's InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetSupplementalsOperationCompleted(ByVal arg As Object)
            ' GetSupplementalsCompletedEvent is the hidden backing field that Visual Basic creates
            ' for the GetSupplementalsCompleted event, and it is Nothing when no handler is
            ' attached. With no handler, the cast and allocation are skipped and the outcome,
            ' including any error, goes nowhere.
            If (Not (Me.GetSupplementalsCompletedEvent) Is Nothing) Then
                ' The cast cannot fail for completions produced by the base class, since it always
                ' supplies InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw Results array, the Error, the Cancelled flag and the caller's
                ' UserState. The typed event argument class is responsible for turning Results
                ' into the Supplemental array.
                RaiseEvent GetSupplementalsCompleted(Me, New GetSupplementalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/SaveSupplemental", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveSupplemental(ByVal auth As String, ByVal ipconfig As IPSystem, ByVal supplemental As Supplemental) As Supplemental
            ' Sends the caller's Supplemental along with the same auth string and IPSystem pair
            ' used by GetSupplementals. The argument order must stay auth, ipconfig, supplemental
            ' to match the parameter list.
            Dim results() As Object = Me.Invoke("SaveSupplemental", New Object() {auth, ipconfig, supplemental})
            ' The Supplemental returned is a new object deserialized from the reply, not the
            ' instance passed in. Any values the server fills in reach the caller only through
            ' this return value.
            Return CType(results(0),Supplemental)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveSupplementalAsync(ByVal auth As String, ByVal ipconfig As IPSystem, ByVal supplemental As Supplemental)
            ' Delegates to the four-argument overload with no user state.
            Me.SaveSupplementalAsync(auth, ipconfig, supplemental, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveSupplementalAsync(ByVal auth As String, ByVal ipconfig As IPSystem, ByVal supplemental As Supplemental, ByVal userState As Object)
            ' The delegate is built once per instance for SaveSupplemental and reused on later
            ' calls.
            If (Me.SaveSupplementalOperationCompleted Is Nothing) Then
                Me.SaveSupplementalOperationCompleted = AddressOf Me.OnSaveSupplementalOperationCompleted
            End If
            ' Starts the save without blocking. The outcome arrives only through
            ' SaveSupplementalCompleted, so a caller that needs the saved object must subscribe
            ' before calling.
            Me.InvokeAsync("SaveSupplemental", New Object() {auth, ipconfig, supplemental}, Me.SaveSupplementalOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveSupplementalOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing has subscribed to
            ' SaveSupplementalCompleted.
            If (Not (Me.SaveSupplementalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion, and the result in Results stays untyped until the event
                ' argument class reads it.
                RaiseEvent SaveSupplementalCompleted(Me, New SaveSupplementalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/SaveSupplementalOnly", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveSupplementalOnly(ByVal auth As String, ByVal ipconfig As IPSystem, ByVal supplemental As Supplemental) As Supplemental
            ' Has the same signature as SaveSupplemental. The two calls differ only in the
            ' operation name string and the SOAP action on the attribute, so copying one into the
            ' other without changing both would silently call the wrong operation.
            Dim results() As Object = Me.Invoke("SaveSupplementalOnly", New Object() {auth, ipconfig, supplemental})
            ' A nil reply reaches the caller as Nothing.
            Return CType(results(0),Supplemental)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveSupplementalOnlyAsync(ByVal auth As String, ByVal ipconfig As IPSystem, ByVal supplemental As Supplemental)
            ' Overload with no user state for SaveSupplementalOnly.
            Me.SaveSupplementalOnlyAsync(auth, ipconfig, supplemental, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveSupplementalOnlyAsync(ByVal auth As String, ByVal ipconfig As IPSystem, ByVal supplemental As Supplemental, ByVal userState As Object)
            ' Builds the SaveSupplementalOnly delegate on first use and reuses it afterwards.
            If (Me.SaveSupplementalOnlyOperationCompleted Is Nothing) Then
                Me.SaveSupplementalOnlyOperationCompleted = AddressOf Me.OnSaveSupplementalOnlyOperationCompleted
            End If
            ' Queues the call and returns immediately, and the reply is delivered through
            ' SaveSupplementalOnlyCompleted.
            Me.InvokeAsync("SaveSupplementalOnly", New Object() {auth, ipconfig, supplemental}, Me.SaveSupplementalOnlyOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveSupplementalOnlyOperationCompleted(ByVal arg As Object)
            ' Runs only when a handler is attached to SaveSupplementalOnlyCompleted.
            If (Not (Me.SaveSupplementalOnlyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveSupplementalOnlyCompleted(Me, New SaveSupplementalOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetPaymentMethods", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPaymentMethods(ByVal authKey As System.Guid, ByVal configXML As String) As String()
            ' Unlike the supplemental calls, this one identifies the caller with a Guid authKey
            ' and a configuration string instead of an IPSystem object. The Guid travels as its
            ' text form, and configXML is sent as an ordinary string element.
            Dim results() As Object = Me.Invoke("GetPaymentMethods", New Object() {authKey, configXML})
            ' The reply is cast to a String array. An empty list and a nil reply are different
            ' results: the first gives a zero-length array and the second gives Nothing.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPaymentMethodsAsync(ByVal authKey As System.Guid, ByVal configXML As String)
            ' Delegates with Nothing as user state.
            Me.GetPaymentMethodsAsync(authKey, configXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPaymentMethodsAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal userState As Object)
            ' Lazily creates and then reuses the GetPaymentMethods callback.
            If (Me.GetPaymentMethodsOperationCompleted Is Nothing) Then
                Me.GetPaymentMethodsOperationCompleted = AddressOf Me.OnGetPaymentMethodsOperationCompleted
            End If
            ' Sends authKey and configXML in that order, matching the synchronous form.
            Me.InvokeAsync("GetPaymentMethods", New Object() {authKey, configXML}, Me.GetPaymentMethodsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPaymentMethodsOperationCompleted(ByVal arg As Object)
            ' No handler means no event arguments are built and the result is dropped.
            If (Not (Me.GetPaymentMethodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPaymentMethodsCompleted(Me, New GetPaymentMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetClientNamesByPolicyActiveDate", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClientNamesByPolicyActiveDate(ByVal authKey As System.Guid, ByVal configXML As String, ByVal startDate As Date, ByVal endDate As Date) As String()
            ' The two Date values are written as xsd:dateTime elements, so their Kind can decide
            ' whether a time-zone offset is sent. How the range bounds are compared is decided by
            ' the service. startDate must come before endDate in the array; swapping them still
            ' compiles and still sends a request.
            Dim results() As Object = Me.Invoke("GetClientNamesByPolicyActiveDate", New Object() {authKey, configXML, startDate, endDate})
            ' Cast to a String array, or Nothing when the service returns no array.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetClientNamesByPolicyActiveDateAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal startDate As Date, ByVal endDate As Date)
            ' Overload with no user state for the date-range query.
            Me.GetClientNamesByPolicyActiveDateAsync(authKey, configXML, startDate, endDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetClientNamesByPolicyActiveDateAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal startDate As Date, ByVal endDate As Date, ByVal userState As Object)
            ' Builds the delegate for this query once per proxy instance.
            If (Me.GetClientNamesByPolicyActiveDateOperationCompleted Is Nothing) Then
                Me.GetClientNamesByPolicyActiveDateOperationCompleted = AddressOf Me.OnGetClientNamesByPolicyActiveDateOperationCompleted
            End If
            ' The argument order here must match the synchronous call exactly, because the base
            ' class pairs values with parameters by position.
            Me.InvokeAsync("GetClientNamesByPolicyActiveDate", New Object() {authKey, configXML, startDate, endDate}, Me.GetClientNamesByPolicyActiveDateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClientNamesByPolicyActiveDateOperationCompleted(ByVal arg As Object)
            ' The check uses the hidden event field, so removing every handler makes later
            ' completions silent.
            If (Not (Me.GetClientNamesByPolicyActiveDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetClientNamesByPolicyActiveDateCompleted(Me, New GetClientNamesByPolicyActiveDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetCompanyNames", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCompanyNames(ByVal authKey As System.Guid, ByVal configXML As String) As String()
            ' Needs only the Guid key and configuration string. The reply is a plain list of names
            ' with no identifiers attached.
            Dim results() As Object = Me.Invoke("GetCompanyNames", New Object() {authKey, configXML})
            ' Cast to a String array.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCompanyNamesAsync(ByVal authKey As System.Guid, ByVal configXML As String)
            ' Delegates with no user state.
            Me.GetCompanyNamesAsync(authKey, configXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCompanyNamesAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal userState As Object)
            ' Lazily creates the GetCompanyNames callback.
            If (Me.GetCompanyNamesOperationCompleted Is Nothing) Then
                Me.GetCompanyNamesOperationCompleted = AddressOf Me.OnGetCompanyNamesOperationCompleted
            End If
            ' Queues the request, and the reply arrives on GetCompanyNamesCompleted.
            Me.InvokeAsync("GetCompanyNames", New Object() {authKey, configXML}, Me.GetCompanyNamesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCompanyNamesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCompanyNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCompanyNamesCompleted(Me, New GetCompanyNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetEndorsementHistory", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEndorsementHistory(ByVal authKey As System.Guid, ByVal configXML As String, ByVal criteria() As IPCriteria) As System.Data.DataTable
            ' Sends the IPCriteria array as a repeated element list and gets back a DataTable, so
            ' the columns the caller sees are set by the service's reply rather than by any type
            ' in this class.
            Dim results() As Object = Me.Invoke("GetEndorsementHistory", New Object() {authKey, configXML, criteria})
            ' The DataTable is rebuilt from the reply XML, and a nil reply gives Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEndorsementHistoryAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal criteria() As IPCriteria)
            ' Overload with no user state for the endorsement history query.
            Me.GetEndorsementHistoryAsync(authKey, configXML, criteria, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEndorsementHistoryAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal criteria() As IPCriteria, ByVal userState As Object)
            ' Builds the endorsement history callback on first use.
            If (Me.GetEndorsementHistoryOperationCompleted Is Nothing) Then
                Me.GetEndorsementHistoryOperationCompleted = AddressOf Me.OnGetEndorsementHistoryOperationCompleted
            End If
            ' Starts the query, and GetEndorsementHistoryCompleted receives the table.
            Me.InvokeAsync("GetEndorsementHistory", New Object() {authKey, configXML, criteria}, Me.GetEndorsementHistoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEndorsementHistoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEndorsementHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEndorsementHistoryCompleted(Me, New GetEndorsementHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/SaveEndorsement", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveEndorsement(ByVal authKey As System.Guid, ByVal configXML As String, ByVal policyID As Integer, ByVal policyType As Integer, ByVal table As System.Data.DataTable) As Integer
            ' policyID and policyType are both Integers. Swapping them in the argument array would
            ' compile and send the values under the wrong element names, so the array order must
            ' follow the parameter list. The table goes to the service as serialized data, and
            ' later changes to it on the client are not sent.
            Dim results() As Object = Me.Invoke("SaveEndorsement", New Object() {authKey, configXML, policyID, policyType, table})
            ' Element 0 holds the Integer result as a boxed value, and CType unboxes it.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveEndorsementAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal policyID As Integer, ByVal policyType As Integer, ByVal table As System.Data.DataTable)
            ' Delegates with no user state.
            Me.SaveEndorsementAsync(authKey, configXML, policyID, policyType, table, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveEndorsementAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal policyID As Integer, ByVal policyType As Integer, ByVal table As System.Data.DataTable, ByVal userState As Object)
            ' Lazily creates the SaveEndorsement callback.
            If (Me.SaveEndorsementOperationCompleted Is Nothing) Then
                Me.SaveEndorsementOperationCompleted = AddressOf Me.OnSaveEndorsementOperationCompleted
            End If
            ' Same five arguments, same order, sent without blocking.
            Me.InvokeAsync("SaveEndorsement", New Object() {authKey, configXML, policyID, policyType, table}, Me.SaveEndorsementOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveEndorsementOperationCompleted(ByVal arg As Object)
            ' Skips the event when no one listens to SaveEndorsementCompleted.
            If (Not (Me.SaveEndorsementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveEndorsementCompleted(Me, New SaveEndorsementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetCommissions", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCommissions(ByVal authKey As System.Guid, ByVal configXML As String, ByVal criteria() As IPCriteria) As System.Data.DataTable
            ' Takes the same criteria array shape as GetEndorsementHistory and also returns a
            ' DataTable. The two are distinguished only by the operation name.
            Dim results() As Object = Me.Invoke("GetCommissions", New Object() {authKey, configXML, criteria})
            ' Cast to DataTable, or Nothing for a nil reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCommissionsAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal criteria() As IPCriteria)
            ' Overload with no user state for commissions.
            Me.GetCommissionsAsync(authKey, configXML, criteria, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCommissionsAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal criteria() As IPCriteria, ByVal userState As Object)
            ' Builds the commissions callback once.
            If (Me.GetCommissionsOperationCompleted Is Nothing) Then
                Me.GetCommissionsOperationCompleted = AddressOf Me.OnGetCommissionsOperationCompleted
            End If
            ' Queues the commissions query.
            Me.InvokeAsync("GetCommissions", New Object() {authKey, configXML, criteria}, Me.GetCommissionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCommissionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCommissionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCommissionsCompleted(Me, New GetCommissionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetAgent", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAgent(ByVal authKey As String, ByVal configXML As String, ByVal ID As Integer) As Agent
            ' Here authKey is a String, although several other operations send a Guid under the
            ' same name. The types must match the service's declared parameters, so the two forms
            ' cannot be used interchangeably. ID is sent as an Integer element named ID.
            Dim results() As Object = Me.Invoke("GetAgent", New Object() {authKey, configXML, ID})
            ' Returns the deserialized Agent, or Nothing when the reply has no agent element.
            Return CType(results(0),Agent)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAgentAsync(ByVal authKey As String, ByVal configXML As String, ByVal ID As Integer)
            ' Delegates with no user state.
            Me.GetAgentAsync(authKey, configXML, ID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAgentAsync(ByVal authKey As String, ByVal configXML As String, ByVal ID As Integer, ByVal userState As Object)
            ' Lazily creates the GetAgent callback.
            If (Me.GetAgentOperationCompleted Is Nothing) Then
                Me.GetAgentOperationCompleted = AddressOf Me.OnGetAgentOperationCompleted
            End If
            ' Starts the agent lookup, and the result comes back through GetAgentCompleted.
            Me.InvokeAsync("GetAgent", New Object() {authKey, configXML, ID}, Me.GetAgentOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAgentOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAgentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAgentCompleted(Me, New GetAgentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/InsertOrUpdateCommission", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertOrUpdateCommission(ByVal authKey As String, ByVal configXML As String, ByVal commission As Commission) As Integer
            ' Sends one Commission object with the String key and gets back an Integer from the
            ' service. The client takes no part in choosing between insert and update.
            Dim results() As Object = Me.Invoke("InsertOrUpdateCommission", New Object() {authKey, configXML, commission})
            ' Unboxes the Integer result.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertOrUpdateCommissionAsync(ByVal authKey As String, ByVal configXML As String, ByVal commission As Commission)
            ' Overload with no user state.
            Me.InsertOrUpdateCommissionAsync(authKey, configXML, commission, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertOrUpdateCommissionAsync(ByVal authKey As String, ByVal configXML As String, ByVal commission As Commission, ByVal userState As Object)
            ' Builds the InsertOrUpdateCommission callback once.
            If (Me.InsertOrUpdateCommissionOperationCompleted Is Nothing) Then
                Me.InsertOrUpdateCommissionOperationCompleted = AddressOf Me.OnInsertOrUpdateCommissionOperationCompleted
            End If
            ' Queues the commission write without blocking the caller.
            Me.InvokeAsync("InsertOrUpdateCommission", New Object() {authKey, configXML, commission}, Me.InsertOrUpdateCommissionOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertOrUpdateCommissionOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertOrUpdateCommissionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertOrUpdateCommissionCompleted(Me, New InsertOrUpdateCommissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/SaveCommission", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCommission(ByVal authKey As System.Guid, ByVal configXML As String, ByVal table As System.Data.DataTable) As Integer
            ' Unlike InsertOrUpdateCommission, this sends a whole DataTable with a Guid key. The
            ' two commission writes differ in both argument shape and key type.
            Dim results() As Object = Me.Invoke("SaveCommission", New Object() {authKey, configXML, table})
            ' Unboxes the Integer the service returns.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveCommissionAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal table As System.Data.DataTable)
            ' Delegates with no user state.
            Me.SaveCommissionAsync(authKey, configXML, table, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveCommissionAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal table As System.Data.DataTable, ByVal userState As Object)
            ' Lazily creates the SaveCommission callback.
            If (Me.SaveCommissionOperationCompleted Is Nothing) Then
                Me.SaveCommissionOperationCompleted = AddressOf Me.OnSaveCommissionOperationCompleted
            End If
            ' Sends the table asynchronously, and SaveCommissionCompleted reports the outcome.
            Me.InvokeAsync("SaveCommission", New Object() {authKey, configXML, table}, Me.SaveCommissionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveCommissionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveCommissionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCommissionCompleted(Me, New SaveCommissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetPayments", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPayments(ByVal authKey As System.Guid, ByVal configXML As String, ByVal bankID As Integer, ByVal startDate As Date, ByVal endDate As Date) As System.Data.DataSet
            ' bankID, startDate and endDate are positional. The result is a DataSet, so it may
            ' contain several tables, as the service defines.
            Dim results() As Object = Me.Invoke("GetPayments", New Object() {authKey, configXML, bankID, startDate, endDate})
            ' Cast to DataSet, or Nothing for a nil reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPaymentsAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal bankID As Integer, ByVal startDate As Date, ByVal endDate As Date)
            ' Overload with no user state for payments.
            Me.GetPaymentsAsync(authKey, configXML, bankID, startDate, endDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPaymentsAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal bankID As Integer, ByVal startDate As Date, ByVal endDate As Date, ByVal userState As Object)
            ' Builds the GetPayments callback on first use.
            If (Me.GetPaymentsOperationCompleted Is Nothing) Then
                Me.GetPaymentsOperationCompleted = AddressOf Me.OnGetPaymentsOperationCompleted
            End If
            ' Same five arguments in the same order as the blocking call.
            Me.InvokeAsync("GetPayments", New Object() {authKey, configXML, bankID, startDate, endDate}, Me.GetPaymentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPaymentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPaymentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPaymentsCompleted(Me, New GetPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/SetPaymentsExportedStatus", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetPaymentsExportedStatus(ByVal authKey As System.Guid, ByVal configXML As String, ByVal paymentIDs() As Integer, ByVal exported As Boolean)
            ' The operation returns nothing, so Invoke's result array is ignored. A fault still
            ' throws from Invoke, so returning normally is the only sign that the status change
            ' succeeded. An empty paymentIDs array is sent as it is.
            Me.Invoke("SetPaymentsExportedStatus", New Object() {authKey, configXML, paymentIDs, exported})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetPaymentsExportedStatusAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal paymentIDs() As Integer, ByVal exported As Boolean)
            ' Delegates with no user state.
            Me.SetPaymentsExportedStatusAsync(authKey, configXML, paymentIDs, exported, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetPaymentsExportedStatusAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal paymentIDs() As Integer, ByVal exported As Boolean, ByVal userState As Object)
            ' Lazily creates the payments-status callback.
            If (Me.SetPaymentsExportedStatusOperationCompleted Is Nothing) Then
                Me.SetPaymentsExportedStatusOperationCompleted = AddressOf Me.OnSetPaymentsExportedStatusOperationCompleted
            End If
            ' Queues the status change. The caller learns the outcome only through
            ' SetPaymentsExportedStatusCompleted.
            Me.InvokeAsync("SetPaymentsExportedStatus", New Object() {authKey, configXML, paymentIDs, exported}, Me.SetPaymentsExportedStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetPaymentsExportedStatusOperationCompleted(ByVal arg As Object)
            ' With no handler attached, any failure of this fire-and-forget call goes unseen.
            If (Not (Me.SetPaymentsExportedStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses plain AsyncCompletedEventArgs because there is no result to carry, so
                ' invokeArgs.Results is never read.
                RaiseEvent SetPaymentsExportedStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetPayToNames", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPayToNames(ByVal authKey As System.Guid, ByVal configXML As String) As String()
            ' Returns the list of pay-to names for the given key and configuration.
            Dim results() As Object = Me.Invoke("GetPayToNames", New Object() {authKey, configXML})
            ' Cast to a String array.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPayToNamesAsync(ByVal authKey As System.Guid, ByVal configXML As String)
            ' Delegates with no user state.
            Me.GetPayToNamesAsync(authKey, configXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPayToNamesAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal userState As Object)
            ' Builds the GetPayToNames callback once.
            If (Me.GetPayToNamesOperationCompleted Is Nothing) Then
                Me.GetPayToNamesOperationCompleted = AddressOf Me.OnGetPayToNamesOperationCompleted
            End If
            ' Starts the name lookup asynchronously.
            Me.InvokeAsync("GetPayToNames", New Object() {authKey, configXML}, Me.GetPayToNamesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPayToNamesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPayToNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPayToNamesCompleted(Me, New GetPayToNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/SetChecksExportedStatus", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetChecksExportedStatus(ByVal authKey As System.Guid, ByVal configXML As String, ByVal checkIDs() As Integer, ByVal exported As Boolean)
            ' Mirrors SetPaymentsExportedStatus but for checks. The array is named checkIDs and
            ' the operation name differs, and nothing is returned, so success means no exception
            ' was thrown.
            Me.Invoke("SetChecksExportedStatus", New Object() {authKey, configXML, checkIDs, exported})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetChecksExportedStatusAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal checkIDs() As Integer, ByVal exported As Boolean)
            ' Overload with no user state.
            Me.SetChecksExportedStatusAsync(authKey, configXML, checkIDs, exported, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetChecksExportedStatusAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal checkIDs() As Integer, ByVal exported As Boolean, ByVal userState As Object)
            ' Lazily creates the checks-status callback.
            If (Me.SetChecksExportedStatusOperationCompleted Is Nothing) Then
                Me.SetChecksExportedStatusOperationCompleted = AddressOf Me.OnSetChecksExportedStatusOperationCompleted
            End If
            ' Queues the check status change.
            Me.InvokeAsync("SetChecksExportedStatus", New Object() {authKey, configXML, checkIDs, exported}, Me.SetChecksExportedStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetChecksExportedStatusOperationCompleted(ByVal arg As Object)
            ' Raised only when a handler is attached to SetChecksExportedStatusCompleted.
            If (Not (Me.SetChecksExportedStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the payments status call, it reports only error, cancellation and user
                ' state.
                RaiseEvent SetChecksExportedStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetChecks", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetChecks(ByVal authKey As System.Guid, ByVal configXML As String, ByVal bankID As Integer, ByVal startDate As Date, ByVal endDate As Date, ByVal printedOnly As Boolean, ByVal qbExported As Integer) As System.Data.DataSet
            ' Takes seven positional arguments. printedOnly is a Boolean while qbExported is an
            ' Integer, so the two are not interchangeable, and the array order must track the
            ' parameter list exactly. The bank and date arguments match GetPayments.
            Dim results() As Object = Me.Invoke("GetChecks", New Object() {authKey, configXML, bankID, startDate, endDate, printedOnly, qbExported})
            ' Cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetChecksAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal bankID As Integer, ByVal startDate As Date, ByVal endDate As Date, ByVal printedOnly As Boolean, ByVal qbExported As Integer)
            ' Delegates with no user state.
            Me.GetChecksAsync(authKey, configXML, bankID, startDate, endDate, printedOnly, qbExported, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetChecksAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal bankID As Integer, ByVal startDate As Date, ByVal endDate As Date, ByVal printedOnly As Boolean, ByVal qbExported As Integer, ByVal userState As Object)
            ' Builds the GetChecks callback on first use.
            If (Me.GetChecksOperationCompleted Is Nothing) Then
                Me.GetChecksOperationCompleted = AddressOf Me.OnGetChecksOperationCompleted
            End If
            ' Same seven arguments, sent without blocking.
            Me.InvokeAsync("GetChecks", New Object() {authKey, configXML, bankID, startDate, endDate, printedOnly, qbExported}, Me.GetChecksOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetChecksOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetChecksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetChecksCompleted(Me, New GetChecksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetBankAccounts", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBankAccounts(ByVal authKey As System.Guid, ByVal configXML As String) As System.Data.DataTable
            ' Needs only the key and configuration, and returns a DataTable.
            Dim results() As Object = Me.Invoke("GetBankAccounts", New Object() {authKey, configXML})
            ' Cast to DataTable, or Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBankAccountsAsync(ByVal authKey As System.Guid, ByVal configXML As String)
            ' Overload with no user state.
            Me.GetBankAccountsAsync(authKey, configXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBankAccountsAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal userState As Object)
            ' Lazily creates the bank accounts callback.
            If (Me.GetBankAccountsOperationCompleted Is Nothing) Then
                Me.GetBankAccountsOperationCompleted = AddressOf Me.OnGetBankAccountsOperationCompleted
            End If
            ' Starts the bank accounts query.
            Me.InvokeAsync("GetBankAccounts", New Object() {authKey, configXML}, Me.GetBankAccountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBankAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBankAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBankAccountsCompleted(Me, New GetBankAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/AddNote", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddNote(ByVal authKey As String, ByVal configXML As String, ByVal Note As Note) As Integer
            ' The parameter is named Note, the same as its type, which Visual Basic allows. In
            ' wrapped style that name becomes the request element name, so its casing matters. The
            ' key is a String here.
            Dim results() As Object = Me.Invoke("AddNote", New Object() {authKey, configXML, Note})
            ' Unboxes the Integer result.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddNoteAsync(ByVal authKey As String, ByVal configXML As String, ByVal Note As Note)
            ' Delegates with no user state.
            Me.AddNoteAsync(authKey, configXML, Note, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddNoteAsync(ByVal authKey As String, ByVal configXML As String, ByVal Note As Note, ByVal userState As Object)
            ' Builds the AddNote callback once.
            If (Me.AddNoteOperationCompleted Is Nothing) Then
                Me.AddNoteOperationCompleted = AddressOf Me.OnAddNoteOperationCompleted
            End If
            ' Queues the note without waiting for the service.
            Me.InvokeAsync("AddNote", New Object() {authKey, configXML, Note}, Me.AddNoteOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddNoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddNoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddNoteCompleted(Me, New AddNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/CheckAndResetDefaultLetterTemplates", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CheckAndResetDefaultLetterTemplates(ByVal authKey As String, ByVal ipsys As IPSystem)
            ' Sends a String key and an IPSystem object, like the supplemental calls but with the
            ' parameter named ipsys. Nothing is returned, so only an exception signals failure.
            Me.Invoke("CheckAndResetDefaultLetterTemplates", New Object() {authKey, ipsys})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckAndResetDefaultLetterTemplatesAsync(ByVal authKey As String, ByVal ipsys As IPSystem)
            ' Overload with no user state.
            Me.CheckAndResetDefaultLetterTemplatesAsync(authKey, ipsys, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckAndResetDefaultLetterTemplatesAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal userState As Object)
            ' Lazily creates the letter templates callback.
            If (Me.CheckAndResetDefaultLetterTemplatesOperationCompleted Is Nothing) Then
                Me.CheckAndResetDefaultLetterTemplatesOperationCompleted = AddressOf Me.OnCheckAndResetDefaultLetterTemplatesOperationCompleted
            End If
            ' Starts the template check asynchronously.
            Me.InvokeAsync("CheckAndResetDefaultLetterTemplates", New Object() {authKey, ipsys}, Me.CheckAndResetDefaultLetterTemplatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckAndResetDefaultLetterTemplatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckAndResetDefaultLetterTemplatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is produced, so plain AsyncCompletedEventArgs is enough.
                RaiseEvent CheckAndResetDefaultLetterTemplatesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.example/data/GetPrefillobjects", RequestNamespace:="http://services.example/data", ResponseNamespace:="http://services.example/data", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrefillobjects(ByVal authKey As System.Guid, ByVal configXML As String, ByVal Clientid As Integer) As wsPrefillObject()
            ' The parameter name Clientid, with its exact casing, is the element name the service
            ' receives. The reply is an array of wsPrefillObject.
            Dim results() As Object = Me.Invoke("GetPrefillobjects", New Object() {authKey, configXML, Clientid})
            ' Cast to the wsPrefillObject array, or Nothing for a nil reply.
            Return CType(results(0),wsPrefillObject())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPrefillobjectsAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal Clientid As Integer)
            ' Delegates with no user state.
            Me.GetPrefillobjectsAsync(authKey, configXML, Clientid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPrefillobjectsAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal Clientid As Integer, ByVal userState As Object)
            ' Builds the GetPrefillobjects callback once.
            If (Me.GetPrefillobjectsOperationCompleted Is Nothing) Then
                Me.GetPrefillobjectsOperationCompleted = AddressOf Me.OnGetPrefillobjectsOperationCompleted
            End If
            ' Starts the prefill lookup, and the array arrives through GetPrefillobjectsCompleted.
            Me.InvokeAsync("GetPrefillobjects", New Object() {authKey, configXML, Clientid}, Me.GetPrefillobjectsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPrefillobjectsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPrefillobjectsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPrefillobjectsCompleted(Me, New GetPrefillobjectsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows simply exposes the base implementation. The userState must be the same
            ' object passed to the Async call so the base class can find that pending request.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as a local development endpoint. Both the constructor
        ''' and the Url setter rely on it to switch default credentials on or off automatically.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and String.Empty return False before any parsing, so an unset address never
            ' counts as local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws a UriFormatException for relative or malformed text. That exception
            ' propagates out of the constructor or the Url setter that asked.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every address that is not localhost on a port of 1024 or above falls through to
            ' False.
            Return false
        End Function
    End Class
    
End Namespace
