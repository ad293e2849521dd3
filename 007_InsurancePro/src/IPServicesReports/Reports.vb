' Wraps a remote SOAP reporting service as a client class. Each remote operation gets three kinds
' of member: a blocking method that posts its arguments and casts the first returned value, a pair
' of asynchronous starters, and a private completion handler that turns the base class's callback
' into a public typed event. Both paths go through the inherited Invoke and InvokeAsync, which
' serialize the argument array in order into a wrapped, literal SOAP message and send it to the
' current Url. The instance's Url, credentials and one cached callback delegate per operation are
' shared by every call. A flag records whether default credentials were chosen by the caller or
' only switched on automatically for a localhost endpoint, so that repointing the client away from
' localhost can drop them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IPServicesReports
    
    ''' <summary>
    ''' The binding attribute ties the SOAP operations below to a named binding in the service
    ''' description. The include attribute lets the XML serializer recognize arrays of the request
    ''' parameter type where a less specific type is declared; without it, serializing such values
    ''' can fail at run time. The debugger attribute makes the debugger step over this class's code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ReportsSoap", [Namespace]:="http://reportservice.example/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IPReportRequestParameter()))>  _
    Public Class Reports
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached callback per remote operation, created on the first asynchronous call and
        ''' then reused. InvokeAsync calls it when the request finishes, and it forwards to the
        ''' matching private handler. The same delegate serves every concurrent call of that
        ''' operation, so per-call data travels only in the userState.
        ''' </summary>
        Private GetAvailableReportsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLastModifiedReportDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunIncomeSummaryReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunIncomeSummaryReport2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunIncomeExpenseReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunIncomeExpenseReport2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertOrUpdateReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunCrossSellReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunFeeBusinessReportsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunPolicyBasedBusinessReportsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunAgencyPerformanceReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunWelcomeScreenReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RunWelcomeScreenReport2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True when the caller set UseDefaultCredentials through this class, or when the
        ''' constructor found a non-localhost endpoint. False only while credentials were switched
        ''' on automatically for a localhost URL on a port of 1024 or above. The Url setter reads it
        ''' to decide whether it may turn those credentials off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from application settings. For a localhost endpoint on a high port,
        ''' it enables the default credentials without marking them as the caller's choice.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url rather than MyBase.Url routes the settings value through
            ' the shadowed setter below.
            Me.Url = My.MySettings.Default.InsurancePro_IPServicesReports_Reports
            ' Example: a settings URL with host localhost and port 8080 takes this branch. The
            ' same host on the default HTTP port 80 goes to the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' The line above goes through the shadowed property, which sets the flag to True.
                ' This reset must come after it; otherwise a later switch to a remote URL would
                ' keep sending the default credentials.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other endpoint, including an empty setting, is treated as if the caller had
                ' chosen the credentials. Later Url changes therefore never alter
                ' UseDefaultCredentials on their own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that moving the client off a localhost endpoint can withdraw
        ''' credentials that were only turned on automatically.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old URL is a high-port localhost URL, the
                ' caller never set UseDefaultCredentials, and the new URL is not such a URL.
                ' Example: old host localhost port 8080, flag False, new host a remote server on
                ' port 443 gives credentials off. If the new URL were localhost port 9000, they
                ' stay on. A value that the Uri constructor rejects throws here, before anything
                ' is stored.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. Going through
                    ' Me.UseDefaultCredentials would mark the change as the caller's own choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is replaced only after the check, because the check needs the old
                ' value still held in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any write through this property, True or False, counts as the caller's choice and stops
        ''' the Url setter from changing the credentials later.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once set, the flag is never cleared again outside the constructor, so an
                ' explicit choice sticks for the life of the instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is raised only by its matching private completion handler, after an
        ''' asynchronous call ends in success, failure or cancellation; the blocking methods never
        ''' raise them. Because InvokeAsync tracks calls through the platform's async operation
        ''' support, handlers run on the synchronization context that was current when the Async
        ''' method was called.
        ''' </summary>
        Public Event GetAvailableReportsCompleted As GetAvailableReportsCompletedEventHandler
        
        Public Event GetLastModifiedReportDateCompleted As GetLastModifiedReportDateCompletedEventHandler
        
        Public Event RunReportCompleted As RunReportCompletedEventHandler
        
        Public Event RunIncomeSummaryReportCompleted As RunIncomeSummaryReportCompletedEventHandler
        
        Public Event RunIncomeSummaryReport2Completed As RunIncomeSummaryReport2CompletedEventHandler
        
        Public Event RunIncomeExpenseReportCompleted As RunIncomeExpenseReportCompletedEventHandler
        
        Public Event RunIncomeExpenseReport2Completed As RunIncomeExpenseReport2CompletedEventHandler
        
        Public Event InsertOrUpdateReportCompleted As InsertOrUpdateReportCompletedEventHandler
        
        Public Event RunCrossSellReportCompleted As RunCrossSellReportCompletedEventHandler
        
        Public Event RunFeeBusinessReportsCompleted As RunFeeBusinessReportsCompletedEventHandler
        
        Public Event RunPolicyBasedBusinessReportsCompleted As RunPolicyBasedBusinessReportsCompletedEventHandler
        
        Public Event RunAgencyPerformanceReportCompleted As RunAgencyPerformanceReportCompletedEventHandler
        
        Public Event RunWelcomeScreenReportCompleted As RunWelcomeScreenReportCompletedEventHandler
        
        Public Event RunWelcomeScreenReport2Completed As RunWelcomeScreenReport2CompletedEventHandler
        
        ''' <summary>
        ''' Sends the key string, account and flags, and returns the reports the service lists. The
        ''' first argument to Invoke must equal this method's name, because the base class finds the
        ''' SOAP metadata from these attributes by that name. With wrapped parameters, the parameter
        ''' names become XML element names, so renaming a parameter changes the message the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/GetAvailableReports", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAvailableReports(ByVal authKey As String, ByVal Account As AccountInfo, ByVal Flags As String) As IPReport()
            ' Invoke blocks until the response arrives. It throws a SoapException when the server
            ' returns a SOAP fault and a WebException on transport errors. The array order must
            ' match this method's parameter order.
            Dim results() As Object = Me.Invoke("GetAvailableReports", New Object() {authKey, Account, Flags})
            ' Element 0 holds the deserialized return value; later elements would hold ByRef
            ' parameters, of which these methods have none.
            Return CType(results(0),IPReport())
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the userState, so completion events for such
        ''' calls carry no state to tell them apart.
        ''' </summary>
        Public Overloads Sub GetAvailableReportsAsync(ByVal authKey As String, ByVal Account As AccountInfo, ByVal Flags As String)
            Me.GetAvailableReportsAsync(authKey, Account, Flags, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once; the result arrives through
        ''' GetAvailableReportsCompleted. userState comes back unchanged in the event arguments and
        ''' is the value CancelAsync matches against.
        ''' </summary>
        Public Overloads Sub GetAvailableReportsAsync(ByVal authKey As String, ByVal Account As AccountInfo, ByVal Flags As String, ByVal userState As Object)
            ' The delegate is created once per instance and then reused, instead of a new delegate
            ' being allocated on every call.
            If (Me.GetAvailableReportsOperationCompleted Is Nothing) Then
                Me.GetAvailableReportsOperationCompleted = AddressOf Me.OnGetAvailableReportsOperationCompleted
            End If
            ' The argument array here must mirror the blocking method's array exactly, so a change
            ' to one parameter list has to be copied to both.
            Me.InvokeAsync("GetAvailableReports", New Object() {authKey, Account, Flags}, Me.GetAvailableReportsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request finishes. arg is the base class's completion argument, whose
        ''' results array, error, cancelled flag and userState are copied into this operation's own
        ''' event arguments type.
        ''' </summary>
        Private Sub OnGetAvailableReportsOperationCompleted(ByVal arg As Object)
            ' GetAvailableReportsCompletedEvent is the hidden field behind the event. It is
            ' Nothing when no handler is attached, and the finished call's outcome is then dropped
            ' without notice.
            If (Not (Me.GetAvailableReportsCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs as the callback argument, which
                ' is why the narrowing cast from Object is made here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On failure the error is set and the results may be missing, so handlers need to
                ' check Error and Cancelled before using the result.
                RaiseEvent GetAvailableReportsCompleted(Me, New GetAvailableReportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same three arguments as GetAvailableReports but returns a single timestamp
        ''' instead of a list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/GetLastModifiedReportDate", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLastModifiedReportDate(ByVal authKey As String, ByVal Account As AccountInfo, ByVal Flags As String) As Date
            Dim results() As Object = Me.Invoke("GetLastModifiedReportDate", New Object() {authKey, Account, Flags})
            ' CType unboxes the element to Date; if the element were Nothing, the language yields
            ' the default Date value rather than throwing.
            Return CType(results(0),Date)
        End Function
        
        Public Overloads Sub GetLastModifiedReportDateAsync(ByVal authKey As String, ByVal Account As AccountInfo, ByVal Flags As String)
            Me.GetLastModifiedReportDateAsync(authKey, Account, Flags, Nothing)
        End Sub
        
        Public Overloads Sub GetLastModifiedReportDateAsync(ByVal authKey As String, ByVal Account As AccountInfo, ByVal Flags As String, ByVal userState As Object)
            If (Me.GetLastModifiedReportDateOperationCompleted Is Nothing) Then
                Me.GetLastModifiedReportDateOperationCompleted = AddressOf Me.OnGetLastModifiedReportDateOperationCompleted
            End If
            Me.InvokeAsync("GetLastModifiedReportDate", New Object() {authKey, Account, Flags}, Me.GetLastModifiedReportDateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion to GetLastModifiedReportDateCompleted only when a handler is
        ''' attached, in the same way as the listing handler above.
        ''' </summary>
        Private Sub OnGetLastModifiedReportDateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLastModifiedReportDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLastModifiedReportDateCompleted(Me, New GetLastModifiedReportDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the system description and a whole request object and returns the report's data.
        ''' Unlike the listing calls, it does not send an account. The request object is serialized
        ''' with all its public members as one element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/RunReport", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RunReport(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Report As IPReportRequest) As IPReportData
            Dim results() As Object = Me.Invoke("RunReport", New Object() {authKey, ipsys, Report})
            ' The cast assumes the response element deserialized to the report data type; any
            ' other type would raise an InvalidCastException here.
            Return CType(results(0),IPReportData)
        End Function
        
        Public Overloads Sub RunReportAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Report As IPReportRequest)
            Me.RunReportAsync(authKey, ipsys, Report, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached RunReport callback is shared by every pending RunReport call on this
        ''' instance; only the userState distinguishes them when their events arrive.
        ''' </summary>
        Public Overloads Sub RunReportAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Report As IPReportRequest, ByVal userState As Object)
            If (Me.RunReportOperationCompleted Is Nothing) Then
                Me.RunReportOperationCompleted = AddressOf Me.OnRunReportOperationCompleted
            End If
            Me.InvokeAsync("RunReport", New Object() {authKey, ipsys, Report}, Me.RunReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnRunReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.RunReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RunReportCompleted(Me, New RunReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one location ID and a date range. The Date values travel as XML dateTime, so their
        ''' Kind (local, UTC or unspecified) affects how the time zone is written into the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/RunIncomeSummaryReport", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RunIncomeSummaryReport(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID As Integer, ByVal BeginDate As Date, ByVal EndDate As Date) As IncomeSummaryReportResult
            Dim results() As Object = Me.Invoke("RunIncomeSummaryReport", New Object() {authKey, ipsys, LocationID, BeginDate, EndDate})
            Return CType(results(0),IncomeSummaryReportResult)
        End Function
        
        Public Overloads Sub RunIncomeSummaryReportAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID As Integer, ByVal BeginDate As Date, ByVal EndDate As Date)
            Me.RunIncomeSummaryReportAsync(authKey, ipsys, LocationID, BeginDate, EndDate, Nothing)
        End Sub
        
        Public Overloads Sub RunIncomeSummaryReportAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID As Integer, ByVal BeginDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            If (Me.RunIncomeSummaryReportOperationCompleted Is Nothing) Then
                Me.RunIncomeSummaryReportOperationCompleted = AddressOf Me.OnRunIncomeSummaryReportOperationCompleted
            End If
            ' Five arguments in the same order as the blocking method; the completion event
            ' reports an IncomeSummaryReportResult through its own event arguments type.
            Me.InvokeAsync("RunIncomeSummaryReport", New Object() {authKey, ipsys, LocationID, BeginDate, EndDate}, Me.RunIncomeSummaryReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnRunIncomeSummaryReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.RunIncomeSummaryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RunIncomeSummaryReportCompleted(Me, New RunIncomeSummaryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Variant of the income summary call that accepts an array of location IDs instead of one,
        ''' and returns the same result type. It is a separate remote operation with its own SOAP
        ''' action, not an overload on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/RunIncomeSummaryReport2", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RunIncomeSummaryReport2(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID() As Integer, ByVal BeginDate As Date, ByVal EndDate As Date) As IncomeSummaryReportResult
            ' The array is written as a sequence of child elements inside the LocationID element
            ' of the wrapped request.
            Dim results() As Object = Me.Invoke("RunIncomeSummaryReport2", New Object() {authKey, ipsys, LocationID, BeginDate, EndDate})
            Return CType(results(0),IncomeSummaryReportResult)
        End Function
        
        Public Overloads Sub RunIncomeSummaryReport2Async(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID() As Integer, ByVal BeginDate As Date, ByVal EndDate As Date)
            Me.RunIncomeSummaryReport2Async(authKey, ipsys, LocationID, BeginDate, EndDate, Nothing)
        End Sub
        
        Public Overloads Sub RunIncomeSummaryReport2Async(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID() As Integer, ByVal BeginDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            If (Me.RunIncomeSummaryReport2OperationCompleted Is Nothing) Then
                Me.RunIncomeSummaryReport2OperationCompleted = AddressOf Me.OnRunIncomeSummaryReport2OperationCompleted
            End If
            ' Uses its own cached callback and event, separate from the single-location variant,
            ' so handlers attached to RunIncomeSummaryReportCompleted are not told about calls
            ' made here.
            Me.InvokeAsync("RunIncomeSummaryReport2", New Object() {authKey, ipsys, LocationID, BeginDate, EndDate}, Me.RunIncomeSummaryReport2OperationCompleted, userState)
        End Sub
        
        Private Sub OnRunIncomeSummaryReport2OperationCompleted(ByVal arg As Object)
            If (Not (Me.RunIncomeSummaryReport2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RunIncomeSummaryReport2Completed(Me, New RunIncomeSummaryReport2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments as the single-location income summary call, but the server returns an
        ''' income and expense result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/RunIncomeExpenseReport", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RunIncomeExpenseReport(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID As Integer, ByVal BeginDate As Date, ByVal EndDate As Date) As IncomeExpenseReportResult
            Dim results() As Object = Me.Invoke("RunIncomeExpenseReport", New Object() {authKey, ipsys, LocationID, BeginDate, EndDate})
            Return CType(results(0),IncomeExpenseReportResult)
        End Function
        
        Public Overloads Sub RunIncomeExpenseReportAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID As Integer, ByVal BeginDate As Date, ByVal EndDate As Date)
            Me.RunIncomeExpenseReportAsync(authKey, ipsys, LocationID, BeginDate, EndDate, Nothing)
        End Sub
        
        Public Overloads Sub RunIncomeExpenseReportAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID As Integer, ByVal BeginDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            If (Me.RunIncomeExpenseReportOperationCompleted Is Nothing) Then
                Me.RunIncomeExpenseReportOperationCompleted = AddressOf Me.OnRunIncomeExpenseReportOperationCompleted
            End If
            ' Started calls can be cancelled by passing the same userState to CancelAsync; the
            ' event then reports Cancelled.
            Me.InvokeAsync("RunIncomeExpenseReport", New Object() {authKey, ipsys, LocationID, BeginDate, EndDate}, Me.RunIncomeExpenseReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnRunIncomeExpenseReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.RunIncomeExpenseReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RunIncomeExpenseReportCompleted(Me, New RunIncomeExpenseReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Array-of-locations variant of the income and expense call, sent as its own remote
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/RunIncomeExpenseReport2", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RunIncomeExpenseReport2(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID() As Integer, ByVal BeginDate As Date, ByVal EndDate As Date) As IncomeExpenseReportResult
            Dim results() As Object = Me.Invoke("RunIncomeExpenseReport2", New Object() {authKey, ipsys, LocationID, BeginDate, EndDate})
            Return CType(results(0),IncomeExpenseReportResult)
        End Function
        
        Public Overloads Sub RunIncomeExpenseReport2Async(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID() As Integer, ByVal BeginDate As Date, ByVal EndDate As Date)
            Me.RunIncomeExpenseReport2Async(authKey, ipsys, LocationID, BeginDate, EndDate, Nothing)
        End Sub
        
        Public Overloads Sub RunIncomeExpenseReport2Async(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal LocationID() As Integer, ByVal BeginDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            If (Me.RunIncomeExpenseReport2OperationCompleted Is Nothing) Then
                Me.RunIncomeExpenseReport2OperationCompleted = AddressOf Me.OnRunIncomeExpenseReport2OperationCompleted
            End If
            Me.InvokeAsync("RunIncomeExpenseReport2", New Object() {authKey, ipsys, LocationID, BeginDate, EndDate}, Me.RunIncomeExpenseReport2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies the finished call's data into the variant's own event arguments and raises
        ''' RunIncomeExpenseReport2Completed if anyone listens.
        ''' </summary>
        Private Sub OnRunIncomeExpenseReport2OperationCompleted(ByVal arg As Object)
            If (Not (Me.RunIncomeExpenseReport2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RunIncomeExpenseReport2Completed(Me, New RunIncomeExpenseReport2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one report object and returns the object the server sends back. That object is a
        ''' new deserialized instance, not the one passed in, so changes made by the server appear
        ''' only in the returned value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/InsertOrUpdateReport", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertOrUpdateReport(ByVal authKey As String, ByVal Report As IPReport) As IPReport
            Dim results() As Object = Me.Invoke("InsertOrUpdateReport", New Object() {authKey, Report})
            Return CType(results(0),IPReport)
        End Function
        
        Public Overloads Sub InsertOrUpdateReportAsync(ByVal authKey As String, ByVal Report As IPReport)
            Me.InsertOrUpdateReportAsync(authKey, Report, Nothing)
        End Sub
        
        Public Overloads Sub InsertOrUpdateReportAsync(ByVal authKey As String, ByVal Report As IPReport, ByVal userState As Object)
            If (Me.InsertOrUpdateReportOperationCompleted Is Nothing) Then
                Me.InsertOrUpdateReportOperationCompleted = AddressOf Me.OnInsertOrUpdateReportOperationCompleted
            End If
            ' Passes only the key and the report; the returned IPReport reaches handlers through
            ' InsertOrUpdateReportCompleted.
            Me.InvokeAsync("InsertOrUpdateReport", New Object() {authKey, Report}, Me.InsertOrUpdateReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertOrUpdateReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertOrUpdateReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertOrUpdateReportCompleted(Me, New InsertOrUpdateReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here whose key is a Guid instead of a String; it is written as a GUID
        ''' string in the message. Two string arrays and an array of location IDs go after the
        ''' system description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/RunCrossSellReport", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RunCrossSellReport(ByVal authKey As System.Guid, ByVal ipsys As IPSystem, ByVal ActivePolicyTypes() As String, ByVal InactivePolicyTypes() As String, ByVal LimitingLocationID() As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("RunCrossSellReport", New Object() {authKey, ipsys, ActivePolicyTypes, InactivePolicyTypes, LimitingLocationID})
            ' The DataSet is rebuilt by the serializer from the schema and data carried in the
            ' response element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub RunCrossSellReportAsync(ByVal authKey As System.Guid, ByVal ipsys As IPSystem, ByVal ActivePolicyTypes() As String, ByVal InactivePolicyTypes() As String, ByVal LimitingLocationID() As Integer)
            Me.RunCrossSellReportAsync(authKey, ipsys, ActivePolicyTypes, InactivePolicyTypes, LimitingLocationID, Nothing)
        End Sub
        
        Public Overloads Sub RunCrossSellReportAsync(ByVal authKey As System.Guid, ByVal ipsys As IPSystem, ByVal ActivePolicyTypes() As String, ByVal InactivePolicyTypes() As String, ByVal LimitingLocationID() As Integer, ByVal userState As Object)
            If (Me.RunCrossSellReportOperationCompleted Is Nothing) Then
                Me.RunCrossSellReportOperationCompleted = AddressOf Me.OnRunCrossSellReportOperationCompleted
            End If
            ' Because the key is a Guid, callers of either Async overload must pass a Guid here,
            ' not the string key used by the other operations.
            Me.InvokeAsync("RunCrossSellReport", New Object() {authKey, ipsys, ActivePolicyTypes, InactivePolicyTypes, LimitingLocationID}, Me.RunCrossSellReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnRunCrossSellReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.RunCrossSellReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RunCrossSellReportCompleted(Me, New RunCrossSellReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a report type, a date range and location IDs, and returns a wrapped dataset type.
        ''' The enum value is written by its XML name, so the names must match what the server's
        ''' schema expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/RunFeeBusinessReports", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RunFeeBusinessReports(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal ReportType As FeeReportType, ByVal BeginningDate As Date, ByVal EndingDate As Date, ByVal LocationID() As Integer) As IPReturnDataset
            Dim results() As Object = Me.Invoke("RunFeeBusinessReports", New Object() {authKey, ipsys, ReportType, BeginningDate, EndingDate, LocationID})
            Return CType(results(0),IPReturnDataset)
        End Function
        
        Public Overloads Sub RunFeeBusinessReportsAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal ReportType As FeeReportType, ByVal BeginningDate As Date, ByVal EndingDate As Date, ByVal LocationID() As Integer)
            Me.RunFeeBusinessReportsAsync(authKey, ipsys, ReportType, BeginningDate, EndingDate, LocationID, Nothing)
        End Sub
        
        Public Overloads Sub RunFeeBusinessReportsAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal ReportType As FeeReportType, ByVal BeginningDate As Date, ByVal EndingDate As Date, ByVal LocationID() As Integer, ByVal userState As Object)
            If (Me.RunFeeBusinessReportsOperationCompleted Is Nothing) Then
                Me.RunFeeBusinessReportsOperationCompleted = AddressOf Me.OnRunFeeBusinessReportsOperationCompleted
            End If
            ' Six arguments, enum included, in the same order as the blocking method.
            Me.InvokeAsync("RunFeeBusinessReports", New Object() {authKey, ipsys, ReportType, BeginningDate, EndingDate, LocationID}, Me.RunFeeBusinessReportsOperationCompleted, userState)
        End Sub
        
        Private Sub OnRunFeeBusinessReportsOperationCompleted(ByVal arg As Object)
            If (Not (Me.RunFeeBusinessReportsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RunFeeBusinessReportsCompleted(Me, New RunFeeBusinessReportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes status strings, a grouping, a choice of returned data, a date range and location
        ''' IDs. Eight arguments go into the array in exactly this order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/RunPolicyBasedBusinessReports", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RunPolicyBasedBusinessReports(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Statuses() As String, ByVal Grouping As ReportGrouping, ByVal DataRequested As DataReturned, ByVal BeginningDate As Date, ByVal EndingDate As Date, ByVal LocationID() As Integer) As IPReturnDataset
            ' The two enum arguments are serialized by name like the date and array arguments
            ' around them; reordering them in the array would send values under the wrong
            ' elements.
            Dim results() As Object = Me.Invoke("RunPolicyBasedBusinessReports", New Object() {authKey, ipsys, Statuses, Grouping, DataRequested, BeginningDate, EndingDate, LocationID})
            Return CType(results(0),IPReturnDataset)
        End Function
        
        Public Overloads Sub RunPolicyBasedBusinessReportsAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Statuses() As String, ByVal Grouping As ReportGrouping, ByVal DataRequested As DataReturned, ByVal BeginningDate As Date, ByVal EndingDate As Date, ByVal LocationID() As Integer)
            Me.RunPolicyBasedBusinessReportsAsync(authKey, ipsys, Statuses, Grouping, DataRequested, BeginningDate, EndingDate, LocationID, Nothing)
        End Sub
        
        Public Overloads Sub RunPolicyBasedBusinessReportsAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Statuses() As String, ByVal Grouping As ReportGrouping, ByVal DataRequested As DataReturned, ByVal BeginningDate As Date, ByVal EndingDate As Date, ByVal LocationID() As Integer, ByVal userState As Object)
            If (Me.RunPolicyBasedBusinessReportsOperationCompleted Is Nothing) Then
                Me.RunPolicyBasedBusinessReportsOperationCompleted = AddressOf Me.OnRunPolicyBasedBusinessReportsOperationCompleted
            End If
            ' Same eight arguments plus userState; the result reaches handlers through
            ' RunPolicyBasedBusinessReportsCompleted.
            Me.InvokeAsync("RunPolicyBasedBusinessReports", New Object() {authKey, ipsys, Statuses, Grouping, DataRequested, BeginningDate, EndingDate, LocationID}, Me.RunPolicyBasedBusinessReportsOperationCompleted, userState)
        End Sub
        
        Private Sub OnRunPolicyBasedBusinessReportsOperationCompleted(ByVal arg As Object)
            If (Not (Me.RunPolicyBasedBusinessReportsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RunPolicyBasedBusinessReportsCompleted(Me, New RunPolicyBasedBusinessReportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a report type, a grouping, a policy type filter as strings, a date range and
        ''' location IDs, and returns the same wrapped dataset type as the fee and policy reports.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/RunAgencyPerformanceReport", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RunAgencyPerformanceReport(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal ReportType As AgencyPerformanceReportType, ByVal Grouping As ReportGrouping, ByVal PolicyTypeFilter() As String, ByVal BeginningDate As Date, ByVal EndingDate As Date, ByVal LocationID() As Integer) As IPReturnDataset
            Dim results() As Object = Me.Invoke("RunAgencyPerformanceReport", New Object() {authKey, ipsys, ReportType, Grouping, PolicyTypeFilter, BeginningDate, EndingDate, LocationID})
            Return CType(results(0),IPReturnDataset)
        End Function
        
        Public Overloads Sub RunAgencyPerformanceReportAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal ReportType As AgencyPerformanceReportType, ByVal Grouping As ReportGrouping, ByVal PolicyTypeFilter() As String, ByVal BeginningDate As Date, ByVal EndingDate As Date, ByVal LocationID() As Integer)
            Me.RunAgencyPerformanceReportAsync(authKey, ipsys, ReportType, Grouping, PolicyTypeFilter, BeginningDate, EndingDate, LocationID, Nothing)
        End Sub
        
        Public Overloads Sub RunAgencyPerformanceReportAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal ReportType As AgencyPerformanceReportType, ByVal Grouping As ReportGrouping, ByVal PolicyTypeFilter() As String, ByVal BeginningDate As Date, ByVal EndingDate As Date, ByVal LocationID() As Integer, ByVal userState As Object)
            If (Me.RunAgencyPerformanceReportOperationCompleted Is Nothing) Then
                Me.RunAgencyPerformanceReportOperationCompleted = AddressOf Me.OnRunAgencyPerformanceReportOperationCompleted
            End If
            ' Eight arguments again, with the report type first after the system description,
            ' unlike the policy-based call which starts with statuses.
            Me.InvokeAsync("RunAgencyPerformanceReport", New Object() {authKey, ipsys, ReportType, Grouping, PolicyTypeFilter, BeginningDate, EndingDate, LocationID}, Me.RunAgencyPerformanceReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnRunAgencyPerformanceReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.RunAgencyPerformanceReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RunAgencyPerformanceReportCompleted(Me, New RunAgencyPerformanceReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the system description, the account and two Integer IDs, and returns a plain
        ''' string rather than a structured result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/RunWelcomeScreenReport", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RunWelcomeScreenReport(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Account As AccountInfo, ByVal AgentID As Integer, ByVal LocationID As Integer) As String
            Dim results() As Object = Me.Invoke("RunWelcomeScreenReport", New Object() {authKey, ipsys, Account, AgentID, LocationID})
            ' The string comes back as the deserialized text of the response element; the cast
            ' only narrows from Object.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub RunWelcomeScreenReportAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Account As AccountInfo, ByVal AgentID As Integer, ByVal LocationID As Integer)
            Me.RunWelcomeScreenReportAsync(authKey, ipsys, Account, AgentID, LocationID, Nothing)
        End Sub
        
        Public Overloads Sub RunWelcomeScreenReportAsync(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Account As AccountInfo, ByVal AgentID As Integer, ByVal LocationID As Integer, ByVal userState As Object)
            If (Me.RunWelcomeScreenReportOperationCompleted Is Nothing) Then
                Me.RunWelcomeScreenReportOperationCompleted = AddressOf Me.OnRunWelcomeScreenReportOperationCompleted
            End If
            ' As with the other operations, a handler attached after this call starts still
            ' receives its completion, because the handler checks the event field only when the
            ' call ends.
            Me.InvokeAsync("RunWelcomeScreenReport", New Object() {authKey, ipsys, Account, AgentID, LocationID}, Me.RunWelcomeScreenReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnRunWelcomeScreenReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.RunWelcomeScreenReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RunWelcomeScreenReportCompleted(Me, New RunWelcomeScreenReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters and return type as RunWelcomeScreenReport but a separate remote
        ''' operation with its own SOAP action, callback and event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reportservice.example/RunWelcomeScreenReport2", RequestNamespace:="http://reportservice.example/", ResponseNamespace:="http://reportservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RunWelcomeScreenReport2(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Account As AccountInfo, ByVal AgentID As Integer, ByVal LocationID As Integer) As String
            Dim results() As Object = Me.Invoke("RunWelcomeScreenReport2", New Object() {authKey, ipsys, Account, AgentID, LocationID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub RunWelcomeScreenReport2Async(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Account As AccountInfo, ByVal AgentID As Integer, ByVal LocationID As Integer)
            Me.RunWelcomeScreenReport2Async(authKey, ipsys, Account, AgentID, LocationID, Nothing)
        End Sub
        
        Public Overloads Sub RunWelcomeScreenReport2Async(ByVal authKey As String, ByVal ipsys As IPSystem, ByVal Account As AccountInfo, ByVal AgentID As Integer, ByVal LocationID As Integer, ByVal userState As Object)
            If (Me.RunWelcomeScreenReport2OperationCompleted Is Nothing) Then
                Me.RunWelcomeScreenReport2OperationCompleted = AddressOf Me.OnRunWelcomeScreenReport2OperationCompleted
            End If
            ' Shares nothing with the first welcome screen call except the instance's Url and
            ' credentials.
            Me.InvokeAsync("RunWelcomeScreenReport2", New Object() {authKey, ipsys, Account, AgentID, LocationID}, Me.RunWelcomeScreenReport2OperationCompleted, userState)
        End Sub
        
        Private Sub OnRunWelcomeScreenReport2OperationCompleted(ByVal arg As Object)
            If (Not (Me.RunWelcomeScreenReport2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RunWelcomeScreenReport2Completed(Me, New RunWelcomeScreenReport2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base method only to expose it on this class. It cancels the pending
        ''' asynchronous call started with the same userState, and that call's completion event then
        ''' reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL names a localhost service on a port of 1024 or above. Only the
        ''' constructor and the Url setter call it, for the credential logic.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty URL counts as not local, so the Uri constructor is not reached
            ' for them.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException,
            ' which passes on to the constructor or to the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The host is compared as text, ignoring case, so localhost and LOCALHOST match but a
            ' numeric loopback address does not. A URL without an explicit port takes the scheme
            ' default: localhost over plain HTTP gets port 80 and returns False, while localhost
            ' on port 1024 returns True.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Reached for remote hosts and for localhost on ports below 1024.
            Return false
        End Function
    End Class
    
End Namespace
