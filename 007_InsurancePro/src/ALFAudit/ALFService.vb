' Wraps a remote SOAP logging and audit service in a typed client class, so callers can record
' errors and audit changes and read back log entries and filter lists with ordinary method calls.
' Each remote operation has a blocking form. It packs its arguments into an object array, passes
' the array to the base protocol's Invoke, and casts the first result. Each operation also has a
' pair of asynchronous overloads that go through InvokeAsync to a private completion handler,
' which raises a typed Completed event. The endpoint address comes from application settings at
' construction. The Url and UseDefaultCredentials properties share one flag that decides whether
' moving away from a local endpoint also turns off the current user's default credentials.
' Asynchronous callers must attach a handler to the matching event before the call completes, or
' the result is never delivered.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ALFAudit
    
    ''' <summary>
    ''' The binding attribute ties the class to the ALFServiceSoap binding and the namespace that
    ''' every SOAP action below is built on; SoapHttpClientProtocol supplies the HTTP transport,
    ''' serialization and asynchronous machinery the members rely on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ALFServiceSoap", [Namespace]:="http://ws.example/IPServices")>  _
    Public Class ALFService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these eight callback fields belongs to one operation and stays Nothing until
        ''' that operation's first asynchronous call creates it.
        ''' </summary>
        Private AttachmentDirectoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MAX_ATTACHMENT_SIZEOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogErrorToALFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogErrorToALFExtendedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogAuditToALFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogAuditToALFExtendedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLogEntriesFromALFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFilterListFromALFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller sets UseDefaultCredentials through this class, and also True from
        ''' construction when the configured endpoint is not local. Only the constructor's local
        ''' branch sets it to False, and while it is False the Url setter may switch default
        ''' credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from application settings, then decides whether the credential
        ''' setting is owned by this class or by the caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url rather than MyBase.Url runs the shadowed setter below, so
            ' its credential check applies here as well.
            Me.Url = My.MySettings.Default.InsurancePro_ALFAudit_ALFService
            ' A local endpoint is localhost on port 1024 or above, as IsLocalFileSystemWebService
            ' decides.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This line must come after the previous one. The shadowed UseDefaultCredentials
                ' setter has just set the flag to True, and resetting it records that the
                ' constructor enabled credentials, not a caller, so a later move to a remote Url
                ' can undo them.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' With the flag True from the start, the Url setter never changes credentials for
                ' this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the address can also clear default credentials
        ''' that were turned on automatically for a local endpoint.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current address is local, the constructor
                ' (not a caller) enabled the credentials, and the new address is not local.
                ' Example: an instance built against localhost on port 8080 has default
                ' credentials on. Setting Url to a remote host clears them, while setting it to
                ' localhost on port 9090 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False; going through
                    ' Me.UseDefaultCredentials would mark the choice as the caller's.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The test above reads the old address through MyBase.Url, so the base value is
                ' replaced only after the test has run.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to record that a caller made the choice, which stops the
        ''' Url setter from overriding it afterwards.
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
        ''' Each Completed event is raised by its private handler when the matching asynchronous
        ''' call finishes. If no handler is attached at that moment, the outcome, including any
        ''' error, is discarded.
        ''' </summary>
        Public Event AttachmentDirectoryCompleted As AttachmentDirectoryCompletedEventHandler
        
        Public Event MAX_ATTACHMENT_SIZECompleted As MAX_ATTACHMENT_SIZECompletedEventHandler
        
        Public Event LogErrorToALFCompleted As LogErrorToALFCompletedEventHandler
        
        Public Event LogErrorToALFExtendedCompleted As LogErrorToALFExtendedCompletedEventHandler
        
        Public Event LogAuditToALFCompleted As LogAuditToALFCompletedEventHandler
        
        Public Event LogAuditToALFExtendedCompleted As LogAuditToALFExtendedCompletedEventHandler
        
        Public Event GetLogEntriesFromALFCompleted As GetLogEntriesFromALFCompletedEventHandler
        
        Public Event GetFilterListFromALFCompleted As GetFilterListFromALFCompletedEventHandler
        
        ''' <summary>
        ''' The attribute supplies the SOAP action header and the request and response namespaces.
        ''' Wrapped literal style puts the parameters inside one element named after the method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.example/IPServices/AttachmentDirectory", RequestNamespace:="http://ws.example/IPServices", ResponseNamespace:="http://ws.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AttachmentDirectory() As String
            ' New Object(-1) {} is a zero-length array, because this operation takes no
            ' parameters. Invoke sends the request, blocks until the reply arrives, and returns
            ' the return value followed by any out values, so index 0 is the result. A SOAP fault
            ' or transport failure surfaces as an exception instead.
            Dim results() As Object = Me.Invoke("AttachmentDirectory", New Object(-1) {})
            ' Under Option Strict Off this cast is checked only at run time; a result of another
            ' type throws InvalidCastException.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the call with Nothing as user state, which leaves CancelAsync no state object to
        ''' match this call by.
        ''' </summary>
        Public Overloads Sub AttachmentDirectoryAsync()
            Me.AttachmentDirectoryAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the completion delegate and caches it in its field, so every later
        ''' asynchronous call of this operation reuses the same instance.
        ''' </summary>
        Public Overloads Sub AttachmentDirectoryAsync(ByVal userState As Object)
            If (Me.AttachmentDirectoryOperationCompleted Is Nothing) Then
                Me.AttachmentDirectoryOperationCompleted = AddressOf Me.OnAttachmentDirectoryOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, the base class
            ' calls the cached delegate with an InvokeCompletedEventArgs, posted through the
            ' synchronization context captured when the call started, so a UI caller receives it
            ' on its own thread.
            Me.InvokeAsync("AttachmentDirectory", New Object(-1) {}, Me.AttachmentDirectoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnAttachmentDirectoryOperationCompleted(ByVal arg As Object)
            ' AttachmentDirectoryCompletedEvent is the hidden delegate field VB declares for the
            ' event; testing it for Nothing skips building the argument object when no one is
            ' listening.
            If (Not (Me.AttachmentDirectoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw result array, the error, the cancelled flag and the caller's state pass
                ' unchanged into the typed argument object, so a failed call is reported through
                ' the event rather than thrown here.
                RaiseEvent AttachmentDirectoryCompleted(Me, New AttachmentDirectoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same SOAP style as AttachmentDirectory; the operation returns an Integer instead of a
        ''' String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.example/IPServices/MAX_ATTACHMENT_SIZE", RequestNamespace:="http://ws.example/IPServices", ResponseNamespace:="http://ws.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MAX_ATTACHMENT_SIZE() As Integer
            Dim results() As Object = Me.Invoke("MAX_ATTACHMENT_SIZE", New Object(-1) {})
            ' VB conversion turns a Nothing result into 0 here rather than throwing, so a missing
            ' value and a real zero look the same to the caller.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub MAX_ATTACHMENT_SIZEAsync()
            Me.MAX_ATTACHMENT_SIZEAsync(Nothing)
        End Sub
        
        Public Overloads Sub MAX_ATTACHMENT_SIZEAsync(ByVal userState As Object)
            If (Me.MAX_ATTACHMENT_SIZEOperationCompleted Is Nothing) Then
                Me.MAX_ATTACHMENT_SIZEOperationCompleted = AddressOf Me.OnMAX_ATTACHMENT_SIZEOperationCompleted
            End If
            Me.InvokeAsync("MAX_ATTACHMENT_SIZE", New Object(-1) {}, Me.MAX_ATTACHMENT_SIZEOperationCompleted, userState)
        End Sub
        
        Private Sub OnMAX_ATTACHMENT_SIZEOperationCompleted(ByVal arg As Object)
            If (Not (Me.MAX_ATTACHMENT_SIZECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MAX_ATTACHMENT_SIZECompleted(Me, New MAX_ATTACHMENT_SIZECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one error record together with optional file bytes. The base64Binary element type
        ''' makes FileData travel as base64 text, about four characters for every three bytes, so a
        ''' 3,000-byte file becomes 4,000 characters in the request body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.example/IPServices/LogErrorToALF", RequestNamespace:="http://ws.example/IPServices", ResponseNamespace:="http://ws.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogErrorToALF(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ErrType As String, ByVal ErrSeverity As Integer, ByVal ErrMessage As String, ByVal ErrDesc As String, ByVal StackTrace As String, ByVal FileExt As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte) As Integer
            ' The array order must match this method's parameter list, because the base class
            ' pairs the values with the method's parameters by position when it serializes them.
            Dim results() As Object = Me.Invoke("LogErrorToALF", New Object() {AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ErrType, ErrSeverity, ErrMessage, ErrDesc, StackTrace, FileExt, FileData})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as user state.
        ''' </summary>
        Public Overloads Sub LogErrorToALFAsync(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ErrType As String, ByVal ErrSeverity As Integer, ByVal ErrMessage As String, ByVal ErrDesc As String, ByVal StackTrace As String, ByVal FileExt As String, ByVal FileData() As Byte)
            Me.LogErrorToALFAsync(AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ErrType, ErrSeverity, ErrMessage, ErrDesc, StackTrace, FileExt, FileData, Nothing)
        End Sub
        
        Public Overloads Sub LogErrorToALFAsync(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ErrType As String, ByVal ErrSeverity As Integer, ByVal ErrMessage As String, ByVal ErrDesc As String, ByVal StackTrace As String, ByVal FileExt As String, ByVal FileData() As Byte, ByVal userState As Object)
            If (Me.LogErrorToALFOperationCompleted Is Nothing) Then
                Me.LogErrorToALFOperationCompleted = AddressOf Me.OnLogErrorToALFOperationCompleted
            End If
            ' Passes the same sixteen values as the blocking call, in the same order, followed by
            ' the cached callback and the caller's state.
            Me.InvokeAsync("LogErrorToALF", New Object() {AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ErrType, ErrSeverity, ErrMessage, ErrDesc, StackTrace, FileExt, FileData}, Me.LogErrorToALFOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogErrorToALFOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogErrorToALFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event only after the handler check above; an unsubscribed event never
                ' sees this call's error.
                RaiseEvent LogErrorToALFCompleted(Me, New LogErrorToALFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same identity and error fields as LogErrorToALF, through FileExt, but no file
        ''' bytes, and adds eight request details. Every added detail, including FinishTime,
        ''' Duration and RequestSizeBytes, is a String, so callers format times and numbers
        ''' themselves before the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.example/IPServices/LogErrorToALFExtended", RequestNamespace:="http://ws.example/IPServices", ResponseNamespace:="http://ws.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogErrorToALFExtended(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ErrType As String, ByVal ErrSeverity As Integer, ByVal ErrMessage As String, ByVal ErrDesc As String, ByVal StackTrace As String, ByVal FileExt As String, ByVal ServerName As String, ByVal TransactionCategory As String, ByVal TransactionType As String, ByVal FinishTime As String, ByVal Duration As String, ByVal RequestUrl As String, ByVal MethodName As String, ByVal RequestSizeBytes As String) As Integer
            ' Twenty-three values in signature order: fifteen shared with LogErrorToALF, then the
            ' eight request details.
            Dim results() As Object = Me.Invoke("LogErrorToALFExtended", New Object() {AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ErrType, ErrSeverity, ErrMessage, ErrDesc, StackTrace, FileExt, ServerName, TransactionCategory, TransactionType, FinishTime, Duration, RequestUrl, MethodName, RequestSizeBytes})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub LogErrorToALFExtendedAsync(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ErrType As String, ByVal ErrSeverity As Integer, ByVal ErrMessage As String, ByVal ErrDesc As String, ByVal StackTrace As String, ByVal FileExt As String, ByVal ServerName As String, ByVal TransactionCategory As String, ByVal TransactionType As String, ByVal FinishTime As String, ByVal Duration As String, ByVal RequestUrl As String, ByVal MethodName As String, ByVal RequestSizeBytes As String)
            Me.LogErrorToALFExtendedAsync(AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ErrType, ErrSeverity, ErrMessage, ErrDesc, StackTrace, FileExt, ServerName, TransactionCategory, TransactionType, FinishTime, Duration, RequestUrl, MethodName, RequestSizeBytes, Nothing)
        End Sub
        
        Public Overloads Sub LogErrorToALFExtendedAsync(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ErrType As String, ByVal ErrSeverity As Integer, ByVal ErrMessage As String, ByVal ErrDesc As String, ByVal StackTrace As String, ByVal FileExt As String, ByVal ServerName As String, ByVal TransactionCategory As String, ByVal TransactionType As String, ByVal FinishTime As String, ByVal Duration As String, ByVal RequestUrl As String, ByVal MethodName As String, ByVal RequestSizeBytes As String, ByVal userState As Object)
            If (Me.LogErrorToALFExtendedOperationCompleted Is Nothing) Then
                Me.LogErrorToALFExtendedOperationCompleted = AddressOf Me.OnLogErrorToALFExtendedOperationCompleted
            End If
            ' The asynchronous form builds the same twenty-three-value array, so a change to the
            ' signature must be made in both places.
            Me.InvokeAsync("LogErrorToALFExtended", New Object() {AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ErrType, ErrSeverity, ErrMessage, ErrDesc, StackTrace, FileExt, ServerName, TransactionCategory, TransactionType, FinishTime, Duration, RequestUrl, MethodName, RequestSizeBytes}, Me.LogErrorToALFExtendedOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogErrorToALFExtendedOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogErrorToALFExtendedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogErrorToALFExtendedCompleted(Me, New LogErrorToALFExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Records one change as ChangeType plus its original and new values as strings, after the
        ''' same nine identity fields that open the error calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.example/IPServices/LogAuditToALF", RequestNamespace:="http://ws.example/IPServices", ResponseNamespace:="http://ws.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogAuditToALF(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ChangeType As String, ByVal OrigValues As String, ByVal NewValues As String) As Integer
            ' Twelve values in signature order; OrigValues and NewValues are adjacent here.
            Dim results() As Object = Me.Invoke("LogAuditToALF", New Object() {AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ChangeType, OrigValues, NewValues})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub LogAuditToALFAsync(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ChangeType As String, ByVal OrigValues As String, ByVal NewValues As String)
            Me.LogAuditToALFAsync(AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ChangeType, OrigValues, NewValues, Nothing)
        End Sub
        
        Public Overloads Sub LogAuditToALFAsync(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ChangeType As String, ByVal OrigValues As String, ByVal NewValues As String, ByVal userState As Object)
            If (Me.LogAuditToALFOperationCompleted Is Nothing) Then
                Me.LogAuditToALFOperationCompleted = AddressOf Me.OnLogAuditToALFOperationCompleted
            End If
            Me.InvokeAsync("LogAuditToALF", New Object() {AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ChangeType, OrigValues, NewValues}, Me.LogAuditToALFOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogAuditToALFOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogAuditToALFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogAuditToALFCompleted(Me, New LogAuditToALFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike LogAuditToALF, this signature puts NewValues last, after RequestSizeBytes, not
        ''' straight after OrigValues. Callers passing arguments by position must follow this order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.example/IPServices/LogAuditToALFExtended", RequestNamespace:="http://ws.example/IPServices", ResponseNamespace:="http://ws.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogAuditToALFExtended(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ChangeType As String, ByVal OrigValues As String, ByVal ServerName As String, ByVal TransactionCategory As String, ByVal TransactionType As String, ByVal FinishTime As String, ByVal Duration As String, ByVal RequestUrl As String, ByVal MethodName As String, ByVal RequestSizeBytes As String, ByVal NewValues As String) As Integer
            ' Twenty values, with NewValues at the end to match the signature and the positional
            ' pairing Invoke relies on.
            Dim results() As Object = Me.Invoke("LogAuditToALFExtended", New Object() {AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ChangeType, OrigValues, ServerName, TransactionCategory, TransactionType, FinishTime, Duration, RequestUrl, MethodName, RequestSizeBytes, NewValues})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub LogAuditToALFExtendedAsync(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ChangeType As String, ByVal OrigValues As String, ByVal ServerName As String, ByVal TransactionCategory As String, ByVal TransactionType As String, ByVal FinishTime As String, ByVal Duration As String, ByVal RequestUrl As String, ByVal MethodName As String, ByVal RequestSizeBytes As String, ByVal NewValues As String)
            Me.LogAuditToALFExtendedAsync(AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ChangeType, OrigValues, ServerName, TransactionCategory, TransactionType, FinishTime, Duration, RequestUrl, MethodName, RequestSizeBytes, NewValues, Nothing)
        End Sub
        
        Public Overloads Sub LogAuditToALFExtendedAsync(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, ByVal OperatingSystem As String, ByVal ChangeType As String, ByVal OrigValues As String, ByVal ServerName As String, ByVal TransactionCategory As String, ByVal TransactionType As String, ByVal FinishTime As String, ByVal Duration As String, ByVal RequestUrl As String, ByVal MethodName As String, ByVal RequestSizeBytes As String, ByVal NewValues As String, ByVal userState As Object)
            If (Me.LogAuditToALFExtendedOperationCompleted Is Nothing) Then
                Me.LogAuditToALFExtendedOperationCompleted = AddressOf Me.OnLogAuditToALFExtendedOperationCompleted
            End If
            ' Repeats the twenty-value order of the blocking call, NewValues included at the end.
            Me.InvokeAsync("LogAuditToALFExtended", New Object() {AuthKey, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, MachineIPAddress, OperatingSystem, ChangeType, OrigValues, ServerName, TransactionCategory, TransactionType, FinishTime, Duration, RequestUrl, MethodName, RequestSizeBytes, NewValues}, Me.LogAuditToALFExtendedOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogAuditToALFExtendedOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogAuditToALFExtendedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogAuditToALFExtendedCompleted(Me, New LogAuditToALFExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a query for one LogType between FromDate and ToDate, with string criteria, and
        ''' returns the DataTable the service answers with. AppID is a String here, whereas the
        ''' logging calls take a Guid, so callers pass its text form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.example/IPServices/GetLogEntriesFromALF", RequestNamespace:="http://ws.example/IPServices", ResponseNamespace:="http://ws.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLogEntriesFromALF(ByVal AuthKey As System.Guid, ByVal LogType As LogEntryType, ByVal FromDate As Date, ByVal ToDate As Date, ByVal PRISATROAccount As String, ByVal AppID As String, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal OperatingSystem As String, ByVal EntryType As String, ByVal Contains As String) As System.Data.DataTable
            ' XmlSerializer writes FromDate and ToDate as XML dateTime values and the LogEntryType
            ' value by its enumeration member name.
            Dim results() As Object = Me.Invoke("GetLogEntriesFromALF", New Object() {AuthKey, LogType, FromDate, ToDate, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, OperatingSystem, EntryType, Contains})
            ' The table is rebuilt from the schema and rows carried in the response; a Nothing
            ' result casts to Nothing rather than to an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub GetLogEntriesFromALFAsync(ByVal AuthKey As System.Guid, ByVal LogType As LogEntryType, ByVal FromDate As Date, ByVal ToDate As Date, ByVal PRISATROAccount As String, ByVal AppID As String, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal OperatingSystem As String, ByVal EntryType As String, ByVal Contains As String)
            Me.GetLogEntriesFromALFAsync(AuthKey, LogType, FromDate, ToDate, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, OperatingSystem, EntryType, Contains, Nothing)
        End Sub
        
        Public Overloads Sub GetLogEntriesFromALFAsync(ByVal AuthKey As System.Guid, ByVal LogType As LogEntryType, ByVal FromDate As Date, ByVal ToDate As Date, ByVal PRISATROAccount As String, ByVal AppID As String, ByVal AppVersion As String, ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal OperatingSystem As String, ByVal EntryType As String, ByVal Contains As String, ByVal userState As Object)
            If (Me.GetLogEntriesFromALFOperationCompleted Is Nothing) Then
                Me.GetLogEntriesFromALFOperationCompleted = AddressOf Me.OnGetLogEntriesFromALFOperationCompleted
            End If
            Me.InvokeAsync("GetLogEntriesFromALF", New Object() {AuthKey, LogType, FromDate, ToDate, PRISATROAccount, AppID, AppVersion, AppLocation, UserName, MachineName, OperatingSystem, EntryType, Contains}, Me.GetLogEntriesFromALFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives completion of GetLogEntriesFromALFAsync; the result array is handed over
        ''' uncast, so converting it to a DataTable is left to the event argument type.
        ''' </summary>
        Private Sub OnGetLogEntriesFromALFOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLogEntriesFromALFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLogEntriesFromALFCompleted(Me, New GetLogEntriesFromALFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a LogType, an EntryFilterType, a date range and an AppID string, and returns the
        ''' list of strings the service answers with.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.example/IPServices/GetFilterListFromALF", RequestNamespace:="http://ws.example/IPServices", ResponseNamespace:="http://ws.example/IPServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFilterListFromALF(ByVal AuthKey As System.Guid, ByVal LogType As LogEntryType, ByVal FilterType As EntryFilterType, ByVal FromDate As Date, ByVal ToDate As Date, ByVal AppID As String) As String()
            Dim results() As Object = Me.Invoke("GetFilterListFromALF", New Object() {AuthKey, LogType, FilterType, FromDate, ToDate, AppID})
            ' Succeeds only when the reply deserializes to a string array; a Nothing result stays
            ' Nothing, so callers should test for it before looping.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetFilterListFromALFAsync(ByVal AuthKey As System.Guid, ByVal LogType As LogEntryType, ByVal FilterType As EntryFilterType, ByVal FromDate As Date, ByVal ToDate As Date, ByVal AppID As String)
            ' Forwards with Nothing as user state, like every other parameterless-state overload.
            Me.GetFilterListFromALFAsync(AuthKey, LogType, FilterType, FromDate, ToDate, AppID, Nothing)
        End Sub
        
        Public Overloads Sub GetFilterListFromALFAsync(ByVal AuthKey As System.Guid, ByVal LogType As LogEntryType, ByVal FilterType As EntryFilterType, ByVal FromDate As Date, ByVal ToDate As Date, ByVal AppID As String, ByVal userState As Object)
            If (Me.GetFilterListFromALFOperationCompleted Is Nothing) Then
                Me.GetFilterListFromALFOperationCompleted = AddressOf Me.OnGetFilterListFromALFOperationCompleted
            End If
            ' Six values in signature order, the same as the blocking call, with the enumeration
            ' values serialized by name.
            Me.InvokeAsync("GetFilterListFromALF", New Object() {AuthKey, LogType, FilterType, FromDate, ToDate, AppID}, Me.GetFilterListFromALFOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFilterListFromALFOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFilterListFromALFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFilterListFromALFCompleted(Me, New GetFilterListFromALFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Hands userState to the base class, which cancels the pending asynchronous call started
        ''' with that same object. The matching Completed event then reports Cancelled as True, if a
        ''' handler is attached.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats an address as local only when its host is localhost, compared without regard to
        ''' case, and its port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Returns False before any parsing when no address is given, so the Uri constructor
            ' below is not reached in that case.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address makes the Uri constructor throw UriFormatException,
            ' which propagates to the constructor or Url setter that asked.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
