' Calls a remote SOAP quoting service over HTTP by deriving from SoapHttpClientProtocol. Each
' remote operation gets a blocking method, two asynchronous overloads and a completion event. A
' blocking method passes the operation name and arguments to Invoke and casts the first returned
' object. An asynchronous overload caches a SendOrPostCallback and calls InvokeAsync, and that
' callback wraps the outcome in typed arguments for the matching event. Every operation sends
' AuthenticationHeaderAcctValue as a SOAP header, so assign it before calling. Url and
' UseDefaultCredentials share a flag that decides whether automatic localhost credentials are
' dropped when the URL changes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EZLynxQuotingWS
    
    ''' <summary>
    ''' The binding name ties these methods to one port of the service description. XmlInclude adds
    ''' UserAuthHeader to the types the serializer knows when it builds this proxy's mappings.
    ''' DebuggerStepThrough makes the debugger step over every member of the class unless a
    ''' breakpoint is set inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="QuoteSubmissionSoap", [Namespace]:="http://www.ezlynx.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UserAuthHeader))>  _
    Public Class QuoteSubmission
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing store for the SOAP header. It stays Nothing until a caller assigns
        ''' AuthenticationHeaderAcctValue, and whatever it holds when a request is built goes out in
        ''' that request's header.
        ''' </summary>
        Private authenticationHeaderAcctValueField As AuthenticationHeaderAcct
        
        ''' <summary>
        ''' This field and the ten below each cache one completion delegate per operation. Each is
        ''' created on the first asynchronous call of its operation and reused after that, rather
        ''' than allocated per call.
        ''' </summary>
        Private SubmitQuoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SubmitQuoteExOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetQuoteExecutionDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OnQuoteExecutionCompletionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetQuoteDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetApplicantDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetApplicantQuoteDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCPSessionDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetApplicantQuoteIDsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetApplicantIDUsingXrefKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetApplicantPreferredQuoteExecutionIDsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the constructor has switched default credentials on for a local
        ''' endpoint. Any assignment through the shadowed UseDefaultCredentials, or a non-local
        ''' configured URL, makes it True, and after that Url changes never touch credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter, which checks the previous base URL against the
            ' new one before storing it.
            Me.Url = My.MySettings.Default.InsurancePro_EZLynxQuotingWS_QuoteSubmission
            ' A configured URL on host localhost with a port of 1024 or higher gets default
            ' credentials automatically.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must come after the previous line, because the shadowed UseDefaultCredentials
                ' setter has just set the flag to True. Resetting it to False marks these
                ' credentials as automatic, so a later move to a remote URL clears them.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint, credentials keep the base default, and the flag blocks
                ' any later automatic change from the Url setter.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapHeader attributes on every operation name this property by string, and the
        ''' header member is found by that name at runtime. Renaming the property without updating
        ''' those strings breaks every call.
        ''' </summary>
        Public Property AuthenticationHeaderAcctValue() As AuthenticationHeaderAcct
            Get
                Return Me.authenticationHeaderAcctValueField
            End Get
            Set
                Me.authenticationHeaderAcctValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared Shadows rather than Overrides, so this logic runs only when the proxy is
        ''' reached through a QuoteSubmission reference. Assigning Url through a base-class
        ''' reference skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Clears default credentials only when all three conditions hold: the current URL
                ' is local, the credentials were set automatically, and the new URL is not local.
                ' Moving from localhost port 8080 to a remote host turns them off, while moving
                ' from localhost 8080 to localhost 9090 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. Going through the
                    ' shadowed setter here would mark the change as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the check, because the check must read the old address from
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, True or False, marks the credential choice as
        ''' explicit, so later Url changes leave it alone. As with Url, a base-class reference
        ''' bypasses this.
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
        ''' Raised once for each finished asynchronous call of the matching operation, whether it
        ''' succeeded, failed or was cancelled. Handlers get the results, any error, the cancelled
        ''' flag and the userState passed in.
        ''' </summary>
        Public Event SubmitQuoteCompleted As SubmitQuoteCompletedEventHandler
        
        Public Event SubmitQuoteExCompleted As SubmitQuoteExCompletedEventHandler
        
        Public Event GetQuoteExecutionDetailCompleted As GetQuoteExecutionDetailCompletedEventHandler
        
        Public Event OnQuoteExecutionCompletionCompleted As OnQuoteExecutionCompletionCompletedEventHandler
        
        Public Event GetQuoteDetailsCompleted As GetQuoteDetailsCompletedEventHandler
        
        Public Event GetApplicantDetailsCompleted As GetApplicantDetailsCompletedEventHandler
        
        Public Event GetApplicantQuoteDetailsCompleted As GetApplicantQuoteDetailsCompletedEventHandler
        
        Public Event GetCPSessionDetailsCompleted As GetCPSessionDetailsCompletedEventHandler
        
        Public Event GetApplicantQuoteIDsCompleted As GetApplicantQuoteIDsCompletedEventHandler
        
        Public Event GetApplicantIDUsingXrefKeyCompleted As GetApplicantIDUsingXrefKeyCompletedEventHandler
        
        Public Event GetApplicantPreferredQuoteExecutionIDsCompleted As GetApplicantPreferredQuoteExecutionIDsCompletedEventHandler
        
        ''' <summary>
        ''' The SOAPAction, literal use and wrapped parameter style fix the shape of the request
        ''' element. SoapHeader attaches AuthenticationHeaderAcctValue to it. Changing any of these
        ''' strings changes what goes on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderAcctValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ezlynx.com/SubmitQuote", RequestNamespace:="http://www.ezlynx.com/", ResponseNamespace:="http://www.ezlynx.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubmitQuote(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ezlynx.com/XMLSchema/EzLynxQuoteRequest/V200")> ByVal QuoteRequest As QuoteRequestType) As <System.Xml.Serialization.XmlElementAttribute("QuoteDataResponse", [Namespace]:="http://www.ezlynx.com/XMLSchema/EzLynxQuoteRequest/V200")> QuoteDataResponseType
            ' Invoke serializes the arguments in array order and blocks until the response
            ' arrives. It throws on a SOAP fault or transport error, and element 0 holds the
            ' deserialized return value.
            Dim results() As Object = Me.Invoke("SubmitQuote", New Object() {QuoteRequest})
            ' A reference cast, so a response whose return element is absent comes back as Nothing
            ' rather than failing here.
            Return CType(results(0),QuoteDataResponseType)
        End Function
        
        ''' <summary>
        ''' Starts the call with no userState, so the completion event carries Nothing in UserState.
        ''' </summary>
        Public Overloads Sub SubmitQuoteAsync(ByVal QuoteRequest As QuoteRequestType)
            Me.SubmitQuoteAsync(QuoteRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once and runs the cached delegate when the call finishes, through the
        ''' synchronization context of the thread that started it, so on a UI thread the handlers
        ''' run on that thread. A non-null userState must differ from that of every call still
        ''' pending on this proxy.
        ''' </summary>
        Public Overloads Sub SubmitQuoteAsync(ByVal QuoteRequest As QuoteRequestType, ByVal userState As Object)
            If (Me.SubmitQuoteOperationCompleted Is Nothing) Then
                Me.SubmitQuoteOperationCompleted = AddressOf Me.OnSubmitQuoteOperationCompleted
            End If
            ' The string must name the attributed synchronous method, because its SOAP action and
            ' header settings are looked up by that name. An asynchronous call therefore sends
            ' exactly what SubmitQuote would.
            Me.InvokeAsync("SubmitQuote", New Object() {QuoteRequest}, Me.SubmitQuoteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSubmitQuoteOperationCompleted(ByVal arg As Object)
            ' Reads the hidden delegate field behind the event, so no argument object is built
            ' when nobody is listening. A failure is passed on in Error rather than thrown here.
            If (Not (Me.SubmitQuoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SubmitQuoteCompleted(Me, New SubmitQuoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the whole array as one wrapper element with items named QuoteData, and gets back a
        ''' single combined response rather than one per item.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderAcctValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ezlynx.com/SubmitQuoteEx", RequestNamespace:="http://www.ezlynx.com/", ResponseNamespace:="http://www.ezlynx.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubmitQuoteEx(<System.Xml.Serialization.XmlArrayAttribute([Namespace]:="http://www.ezlynx.com/XMLSchema/EzLynxQuoteRequest/V200"),  _
                    System.Xml.Serialization.XmlArrayItemAttribute("QuoteData", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal QuoteRequestEx() As QuoteDataType) As <System.Xml.Serialization.XmlElementAttribute("QuoteDataResponseEx", [Namespace]:="http://www.ezlynx.com/XMLSchema/EzLynxQuoteRequest/V200")> QuoteDataResponseExType
            ' Follows the same path as SubmitQuote, with the array as the only argument at element
            ' 0.
            Dim results() As Object = Me.Invoke("SubmitQuoteEx", New Object() {QuoteRequestEx})
            Return CType(results(0),QuoteDataResponseExType)
        End Function
        
        Public Overloads Sub SubmitQuoteExAsync(ByVal QuoteRequestEx() As QuoteDataType)
            Me.SubmitQuoteExAsync(QuoteRequestEx, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as SubmitQuoteAsync; only the operation name, the argument and the cached
        ''' delegate field differ.
        ''' </summary>
        Public Overloads Sub SubmitQuoteExAsync(ByVal QuoteRequestEx() As QuoteDataType, ByVal userState As Object)
            If (Me.SubmitQuoteExOperationCompleted Is Nothing) Then
                Me.SubmitQuoteExOperationCompleted = AddressOf Me.OnSubmitQuoteExOperationCompleted
            End If
            Me.InvokeAsync("SubmitQuoteEx", New Object() {QuoteRequestEx}, Me.SubmitQuoteExOperationCompleted, userState)
        End Sub
        
        Private Sub OnSubmitQuoteExOperationCompleted(ByVal arg As Object)
            If (Not (Me.SubmitQuoteExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SubmitQuoteExCompleted(Me, New SubmitQuoteExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an integer ID, which is boxed into the argument array and written as the single
        ''' child of the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderAcctValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ezlynx.com/GetQuoteExecutionDetail", RequestNamespace:="http://www.ezlynx.com/", ResponseNamespace:="http://www.ezlynx.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetQuoteExecutionDetail(ByVal QuoteExecutionID As Integer) As <System.Xml.Serialization.XmlElementAttribute("QuoteExecutionDetail", [Namespace]:="http://www.ezlynx.com/XMLSchema/EzLynxQuoteRequest/V200")> QuoteExecutionDetailType
            Dim results() As Object = Me.Invoke("GetQuoteExecutionDetail", New Object() {QuoteExecutionID})
            Return CType(results(0),QuoteExecutionDetailType)
        End Function
        
        Public Overloads Sub GetQuoteExecutionDetailAsync(ByVal QuoteExecutionID As Integer)
            Me.GetQuoteExecutionDetailAsync(QuoteExecutionID, Nothing)
        End Sub
        
        Public Overloads Sub GetQuoteExecutionDetailAsync(ByVal QuoteExecutionID As Integer, ByVal userState As Object)
            If (Me.GetQuoteExecutionDetailOperationCompleted Is Nothing) Then
                Me.GetQuoteExecutionDetailOperationCompleted = AddressOf Me.OnGetQuoteExecutionDetailOperationCompleted
            End If
            ' The operation string has to match the synchronous method's name, as with every other
            ' asynchronous starter.
            Me.InvokeAsync("GetQuoteExecutionDetail", New Object() {QuoteExecutionID}, Me.GetQuoteExecutionDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetQuoteExecutionDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetQuoteExecutionDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetQuoteExecutionDetailCompleted(Me, New GetQuoteExecutionDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a full execution-detail object and gets back only a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderAcctValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ezlynx.com/OnQuoteExecutionCompletion", RequestNamespace:="http://www.ezlynx.com/", ResponseNamespace:="http://www.ezlynx.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OnQuoteExecutionCompletion(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ezlynx.com/XMLSchema/EzLynxQuoteRequest/V200")> ByVal QuoteExecutionDetail As QuoteExecutionDetailType) As Boolean
            Dim results() As Object = Me.Invoke("OnQuoteExecutionCompletion", New Object() {QuoteExecutionDetail})
            ' Converting a Nothing result from Object to Boolean yields False, so a missing return
            ' value reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub OnQuoteExecutionCompletionAsync(ByVal QuoteExecutionDetail As QuoteExecutionDetailType)
            Me.OnQuoteExecutionCompletionAsync(QuoteExecutionDetail, Nothing)
        End Sub
        
        Public Overloads Sub OnQuoteExecutionCompletionAsync(ByVal QuoteExecutionDetail As QuoteExecutionDetailType, ByVal userState As Object)
            If (Me.OnQuoteExecutionCompletionOperationCompleted Is Nothing) Then
                Me.OnQuoteExecutionCompletionOperationCompleted = AddressOf Me.OnOnQuoteExecutionCompletionOperationCompleted
            End If
            Me.InvokeAsync("OnQuoteExecutionCompletion", New Object() {QuoteExecutionDetail}, Me.OnQuoteExecutionCompletionOperationCompleted, userState)
        End Sub
        
        Private Sub OnOnQuoteExecutionCompletionOperationCompleted(ByVal arg As Object)
            If (Not (Me.OnQuoteExecutionCompletionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OnQuoteExecutionCompletionCompleted(Me, New OnQuoteExecutionCompletionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both integers are forwarded unchanged, and DataRetrievalFlags is not interpreted on this
        ''' side. The response is an ApplicantQuoteDetails wrapper whose ApplicantQuoteDetail
        ''' children become the array elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderAcctValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ezlynx.com/GetQuoteDetails", RequestNamespace:="http://www.ezlynx.com/", ResponseNamespace:="http://www.ezlynx.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetQuoteDetails(ByVal QuoteID As Integer, ByVal DataRetrievalFlags As Integer) As <System.Xml.Serialization.XmlArrayAttribute("ApplicantQuoteDetails", [Namespace]:="http://www.ezlynx.com/XMLSchema/EzLynxQuoteRequest/V200"),  _
            System.Xml.Serialization.XmlArrayItemAttribute("ApplicantQuoteDetail", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ApplicantQuoteDetailType()
            ' Argument order matters: QuoteID must come before DataRetrievalFlags to match the
            ' parameter order the serializer maps.
            Dim results() As Object = Me.Invoke("GetQuoteDetails", New Object() {QuoteID, DataRetrievalFlags})
            Return CType(results(0),ApplicantQuoteDetailType())
        End Function
        
        Public Overloads Sub GetQuoteDetailsAsync(ByVal QuoteID As Integer, ByVal DataRetrievalFlags As Integer)
            Me.GetQuoteDetailsAsync(QuoteID, DataRetrievalFlags, Nothing)
        End Sub
        
        Public Overloads Sub GetQuoteDetailsAsync(ByVal QuoteID As Integer, ByVal DataRetrievalFlags As Integer, ByVal userState As Object)
            If (Me.GetQuoteDetailsOperationCompleted Is Nothing) Then
                Me.GetQuoteDetailsOperationCompleted = AddressOf Me.OnGetQuoteDetailsOperationCompleted
            End If
            Me.InvokeAsync("GetQuoteDetails", New Object() {QuoteID, DataRetrievalFlags}, Me.GetQuoteDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetQuoteDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetQuoteDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetQuoteDetailsCompleted(Me, New GetQuoteDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the service's answer as a plain string, so the caller has to parse any structure
        ''' inside it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderAcctValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ezlynx.com/GetApplicantDetails", RequestNamespace:="http://www.ezlynx.com/", ResponseNamespace:="http://www.ezlynx.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantDetails(ByVal ApplicantID As Integer, ByVal DataRetrievalFlags As Integer) As String
            Dim results() As Object = Me.Invoke("GetApplicantDetails", New Object() {ApplicantID, DataRetrievalFlags})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetApplicantDetailsAsync(ByVal ApplicantID As Integer, ByVal DataRetrievalFlags As Integer)
            Me.GetApplicantDetailsAsync(ApplicantID, DataRetrievalFlags, Nothing)
        End Sub
        
        Public Overloads Sub GetApplicantDetailsAsync(ByVal ApplicantID As Integer, ByVal DataRetrievalFlags As Integer, ByVal userState As Object)
            If (Me.GetApplicantDetailsOperationCompleted Is Nothing) Then
                Me.GetApplicantDetailsOperationCompleted = AddressOf Me.OnGetApplicantDetailsOperationCompleted
            End If
            Me.InvokeAsync("GetApplicantDetails", New Object() {ApplicantID, DataRetrievalFlags}, Me.GetApplicantDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicantDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetApplicantDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetApplicantDetailsCompleted(Me, New GetApplicantDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same arguments as GetQuoteDetails, but the result comes back as one string
        ''' instead of typed objects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderAcctValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ezlynx.com/GetApplicantQuoteDetails", RequestNamespace:="http://www.ezlynx.com/", ResponseNamespace:="http://www.ezlynx.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantQuoteDetails(ByVal QuoteID As Integer, ByVal DataRetrievalFlags As Integer) As String
            Dim results() As Object = Me.Invoke("GetApplicantQuoteDetails", New Object() {QuoteID, DataRetrievalFlags})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetApplicantQuoteDetailsAsync(ByVal QuoteID As Integer, ByVal DataRetrievalFlags As Integer)
            Me.GetApplicantQuoteDetailsAsync(QuoteID, DataRetrievalFlags, Nothing)
        End Sub
        
        Public Overloads Sub GetApplicantQuoteDetailsAsync(ByVal QuoteID As Integer, ByVal DataRetrievalFlags As Integer, ByVal userState As Object)
            If (Me.GetApplicantQuoteDetailsOperationCompleted Is Nothing) Then
                Me.GetApplicantQuoteDetailsOperationCompleted = AddressOf Me.OnGetApplicantQuoteDetailsOperationCompleted
            End If
            Me.InvokeAsync("GetApplicantQuoteDetails", New Object() {QuoteID, DataRetrievalFlags}, Me.GetApplicantQuoteDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicantQuoteDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetApplicantQuoteDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetApplicantQuoteDetailsCompleted(Me, New GetApplicantQuoteDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a session ID where the neighbouring operations take quote or applicant IDs, and
        ''' also returns a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderAcctValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ezlynx.com/GetCPSessionDetails", RequestNamespace:="http://www.ezlynx.com/", ResponseNamespace:="http://www.ezlynx.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCPSessionDetails(ByVal CPSessionID As Integer, ByVal DataRetrievalFlags As Integer) As String
            Dim results() As Object = Me.Invoke("GetCPSessionDetails", New Object() {CPSessionID, DataRetrievalFlags})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetCPSessionDetailsAsync(ByVal CPSessionID As Integer, ByVal DataRetrievalFlags As Integer)
            Me.GetCPSessionDetailsAsync(CPSessionID, DataRetrievalFlags, Nothing)
        End Sub
        
        Public Overloads Sub GetCPSessionDetailsAsync(ByVal CPSessionID As Integer, ByVal DataRetrievalFlags As Integer, ByVal userState As Object)
            If (Me.GetCPSessionDetailsOperationCompleted Is Nothing) Then
                Me.GetCPSessionDetailsOperationCompleted = AddressOf Me.OnGetCPSessionDetailsOperationCompleted
            End If
            Me.InvokeAsync("GetCPSessionDetails", New Object() {CPSessionID, DataRetrievalFlags}, Me.GetCPSessionDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCPSessionDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCPSessionDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCPSessionDetailsCompleted(Me, New GetCPSessionDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the IDs as a plain Integer array, with no wrapper type around them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderAcctValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ezlynx.com/GetApplicantQuoteIDs", RequestNamespace:="http://www.ezlynx.com/", ResponseNamespace:="http://www.ezlynx.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantQuoteIDs(ByVal ApplicantID As Integer) As Integer()
            Dim results() As Object = Me.Invoke("GetApplicantQuoteIDs", New Object() {ApplicantID})
            ' A cast to Integer(), so an absent result comes back as Nothing, and callers should
            ' check for it before taking Length.
            Return CType(results(0),Integer())
        End Function
        
        Public Overloads Sub GetApplicantQuoteIDsAsync(ByVal ApplicantID As Integer)
            Me.GetApplicantQuoteIDsAsync(ApplicantID, Nothing)
        End Sub
        
        Public Overloads Sub GetApplicantQuoteIDsAsync(ByVal ApplicantID As Integer, ByVal userState As Object)
            If (Me.GetApplicantQuoteIDsOperationCompleted Is Nothing) Then
                Me.GetApplicantQuoteIDsOperationCompleted = AddressOf Me.OnGetApplicantQuoteIDsOperationCompleted
            End If
            Me.InvokeAsync("GetApplicantQuoteIDs", New Object() {ApplicantID}, Me.GetApplicantQuoteIDsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicantQuoteIDsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetApplicantQuoteIDsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetApplicantQuoteIDsCompleted(Me, New GetApplicantQuoteIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation keyed by a string. Its response element lives in a different XML
        ''' namespace from the quote operations, which is why it has a separate response type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderAcctValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ezlynx.com/GetApplicantIDUsingXrefKey", RequestNamespace:="http://www.ezlynx.com/", ResponseNamespace:="http://www.ezlynx.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantIDUsingXrefKey(ByVal XrefKey As String) As <System.Xml.Serialization.XmlElementAttribute("EZLynxWebServiceResponse", [Namespace]:="http://www.ezlynx.com/XMLSchema/EZLynxWebServiceResponse/V100")> EZLynxWebServiceResponseType
            Dim results() As Object = Me.Invoke("GetApplicantIDUsingXrefKey", New Object() {XrefKey})
            Return CType(results(0),EZLynxWebServiceResponseType)
        End Function
        
        Public Overloads Sub GetApplicantIDUsingXrefKeyAsync(ByVal XrefKey As String)
            Me.GetApplicantIDUsingXrefKeyAsync(XrefKey, Nothing)
        End Sub
        
        Public Overloads Sub GetApplicantIDUsingXrefKeyAsync(ByVal XrefKey As String, ByVal userState As Object)
            If (Me.GetApplicantIDUsingXrefKeyOperationCompleted Is Nothing) Then
                Me.GetApplicantIDUsingXrefKeyOperationCompleted = AddressOf Me.OnGetApplicantIDUsingXrefKeyOperationCompleted
            End If
            ' The string key is passed through as given; nothing here checks it for Nothing or
            ' emptiness before sending.
            Me.InvokeAsync("GetApplicantIDUsingXrefKey", New Object() {XrefKey}, Me.GetApplicantIDUsingXrefKeyOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicantIDUsingXrefKeyOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetApplicantIDUsingXrefKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetApplicantIDUsingXrefKeyCompleted(Me, New GetApplicantIDUsingXrefKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as GetApplicantQuoteIDs, returning a different list of integer IDs for one
        ''' applicant.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderAcctValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ezlynx.com/GetApplicantPreferredQuoteExecutionIDs", RequestNamespace:="http://www.ezlynx.com/", ResponseNamespace:="http://www.ezlynx.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantPreferredQuoteExecutionIDs(ByVal ApplicantID As Integer) As Integer()
            Dim results() As Object = Me.Invoke("GetApplicantPreferredQuoteExecutionIDs", New Object() {ApplicantID})
            Return CType(results(0),Integer())
        End Function
        
        Public Overloads Sub GetApplicantPreferredQuoteExecutionIDsAsync(ByVal ApplicantID As Integer)
            Me.GetApplicantPreferredQuoteExecutionIDsAsync(ApplicantID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the delegate cached in its own field, like the other asynchronous starters.
        ''' </summary>
        Public Overloads Sub GetApplicantPreferredQuoteExecutionIDsAsync(ByVal ApplicantID As Integer, ByVal userState As Object)
            If (Me.GetApplicantPreferredQuoteExecutionIDsOperationCompleted Is Nothing) Then
                Me.GetApplicantPreferredQuoteExecutionIDsOperationCompleted = AddressOf Me.OnGetApplicantPreferredQuoteExecutionIDsOperationCompleted
            End If
            Me.InvokeAsync("GetApplicantPreferredQuoteExecutionIDs", New Object() {ApplicantID}, Me.GetApplicantPreferredQuoteExecutionIDsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetApplicantPreferredQuoteExecutionIDsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetApplicantPreferredQuoteExecutionIDsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetApplicantPreferredQuoteExecutionIDsCompleted(Me, New GetApplicantPreferredQuoteExecutionIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Exposes the base method on this type. It cancels the pending asynchronous call that was
        ''' started with the same userState, and that call's completion event then reports
        ''' Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local: only the literal host name localhost, in
        ''' any letter case, on port 1024 or above. Nothing or an empty string returns False before
        ''' parsing. Any other string must be an absolute URI, or the Uri constructor throws.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
