' Wraps a remote SOAP service that lists systems and database servers and creates, prefills,
' updates and deletes databases and their supporting records, exposing it as a typed client. Every
' remote operation has three entry points. A blocking method packs its arguments into an object
' array for Invoke and casts element 0 of the reply. Two Async overloads call InvokeAsync with a
' per-operation callback that is created once and then reused, and that callback raises the
' matching Completed event. The constructor reads the endpoint from application settings, and the
' shadowed Url and UseDefaultCredentials properties share a flag so that default credentials
' switched on for a local endpoint are switched off again when the endpoint moves elsewhere.
' Attach a Completed handler before starting an async call, because the callback only raises the
' event if a handler exists when the call finishes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IPServicesDatabase
    
    ''' <summary>
    ''' WebServiceBinding names the SOAP binding whose operations the methods below call.
    ''' DebuggerStepThrough makes the debugger step over these members. DesignerCategory "code"
    ''' makes the designer open the class as code instead of as a component surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DatabaseSoap", [Namespace]:="http://servicehost.example/")>  _
    Public Class Database
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of the eleven OperationCompleted fields holds the SendOrPostCallback handed to
        ''' InvokeAsync for one operation. It stays Nothing until that operation's first async call,
        ''' which creates the delegate, and later calls reuse it.
        ''' </summary>
        Private GetSystemsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAvailableDatabaseServersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEligibleDatabaseServersForNewSystemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateNewDatabaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmptyAndPrefillDatabaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateDBAgencyInfoAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateAndPrefillNewDatabaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteDatabaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertSupportingDatabasesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateSupportingDatabasesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MigrateSupplementalFilesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned UseDefaultCredentials through the shadowed property,
        ''' and also when the constructor found a non-local endpoint. It is False only while default
        ''' credentials are on because the constructor switched them on for a localhost endpoint,
        ''' and the Url setter uses that state to decide whether to undo it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The assignment goes through the shadowed Url setter, whose credential check looks at
            ' the previous base URL. The default-credentials decision for the configured endpoint
            ' is therefore made afterwards, below.
            Me.Url = My.MySettings.Default.InsurancePro_IPServicesDatabase_Database
            ' A local endpoint, for example host localhost on port 8080, turns default credentials
            ' on automatically. The flag is left False so that a later move to a non-local URL can
            ' turn them off again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint UseDefaultCredentials keeps the base class value, and
                ' the flag is set so the Url setter never changes credentials later.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can withdraw default credentials that
        ''' were enabled automatically rather than by the caller. Reading the property simply
        ''' returns the base value.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Three conditions must all hold: the current endpoint is local, the caller never
                ' set credentials, and the new endpoint is not local. For example, if the instance
                ' is built against localhost:8080 and Url is then set to a remote host,
                ' credentials are cleared. If the caller had assigned UseDefaultCredentials = True
                ' first, the flag is True and they stay on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' The base property is written directly because going through
                    ' Me.UseDefaultCredentials would set the flag to True, making later endpoint
                    ' changes behave as if the caller had chosen credentials.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check has to read the
                ' old value from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment, including False, counts as an explicit
        ''' choice that the Url setter will afterwards leave alone.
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
        ''' Each Completed event is raised from its On...OperationCompleted callback. If no handler
        ''' is attached when the call finishes, the outcome, including any error, goes nowhere.
        ''' </summary>
        Public Event GetSystemsCompleted As GetSystemsCompletedEventHandler
        
        Public Event GetAvailableDatabaseServersCompleted As GetAvailableDatabaseServersCompletedEventHandler
        
        Public Event GetEligibleDatabaseServersForNewSystemCompleted As GetEligibleDatabaseServersForNewSystemCompletedEventHandler
        
        Public Event CreateNewDatabaseCompleted As CreateNewDatabaseCompletedEventHandler
        
        Public Event EmptyAndPrefillDatabaseCompleted As EmptyAndPrefillDatabaseCompletedEventHandler
        
        Public Event UpdateDBAgencyInfoAccountCompleted As UpdateDBAgencyInfoAccountCompletedEventHandler
        
        Public Event CreateAndPrefillNewDatabaseCompleted As CreateAndPrefillNewDatabaseCompletedEventHandler
        
        Public Event DeleteDatabaseCompleted As DeleteDatabaseCompletedEventHandler
        
        Public Event InsertSupportingDatabasesCompleted As InsertSupportingDatabasesCompletedEventHandler
        
        Public Event UpdateSupportingDatabasesCompleted As UpdateSupportingDatabasesCompletedEventHandler
        
        Public Event MigrateSupplementalFilesCompleted As MigrateSupplementalFilesCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped binding: the action and the request and response namespaces
        ''' must match the service's definitions exactly, or the server will not dispatch the call.
        ''' The wrapper element is named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/GetSystems", RequestNamespace:="http://servicehost.example/", ResponseNamespace:="http://servicehost.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSystems(ByVal strAuthenticate As String) As IPSystem()
            ' Invoke serializes the array in the order of this method's declared parameters and
            ' blocks until the reply arrives. A SOAP fault from the service surfaces here as an
            ' exception rather than as a return value.
            Dim results() As Object = Me.Invoke("GetSystems", New Object() {strAuthenticate})
            ' The reply's return value is element 0 of the result array, deserialized into an
            ' IPSystem array.
            Return CType(results(0),IPSystem())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. The base class needs distinct state objects for calls that
        ''' overlap, so use the longer overload when several calls may be pending at once.
        ''' </summary>
        Public Overloads Sub GetSystemsAsync(ByVal strAuthenticate As String)
            Me.GetSystemsAsync(strAuthenticate, Nothing)
        End Sub
        
        Public Overloads Sub GetSystemsAsync(ByVal strAuthenticate As String, ByVal userState As Object)
            ' The delegate is created on the first async call and kept, so repeated calls do not
            ' allocate a new callback each time.
            If (Me.GetSystemsOperationCompleted Is Nothing) Then
                Me.GetSystemsOperationCompleted = AddressOf Me.OnGetSystemsOperationCompleted
            End If
            ' Returns at once. The base class later runs the callback through the synchronization
            ' context captured at this point, so on a UI thread the Completed event arrives on
            ' that thread.
            Me.InvokeAsync("GetSystems", New Object() {strAuthenticate}, Me.GetSystemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs built by the base class. Its Results, Error,
        ''' Cancelled and UserState are copied into the operation's own event-args type, and Results
        ''' is passed along unread.
        ''' </summary>
        Private Sub OnGetSystemsOperationCompleted(ByVal arg As Object)
            ' GetSystemsCompletedEvent is the hidden backing field Visual Basic creates for the
            ' event, and it is Nothing while no handler is attached. The cast and RaiseEvent are
            ' skipped in that case.
            If (Not (Me.GetSystemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSystemsCompleted(Me, New GetSystemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped-literal contract as GetSystems, but the reply is deserialized as a DataSet,
        ''' including whatever tables and schema the service sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/GetAvailableDatabaseServers", RequestNamespace:="http://servicehost.example/", ResponseNamespace:="http://servicehost.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAvailableDatabaseServers(ByVal strAuthenticate As String) As System.Data.DataSet
            ' strAuthenticate is the only element of the request, matching the single declared
            ' parameter.
            Dim results() As Object = Me.Invoke("GetAvailableDatabaseServers", New Object() {strAuthenticate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetAvailableDatabaseServersAsync(ByVal strAuthenticate As String)
            Me.GetAvailableDatabaseServersAsync(strAuthenticate, Nothing)
        End Sub
        
        Public Overloads Sub GetAvailableDatabaseServersAsync(ByVal strAuthenticate As String, ByVal userState As Object)
            If (Me.GetAvailableDatabaseServersOperationCompleted Is Nothing) Then
                Me.GetAvailableDatabaseServersOperationCompleted = AddressOf Me.OnGetAvailableDatabaseServersOperationCompleted
            End If
            Me.InvokeAsync("GetAvailableDatabaseServers", New Object() {strAuthenticate}, Me.GetAvailableDatabaseServersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAvailableDatabaseServersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAvailableDatabaseServersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAvailableDatabaseServersCompleted(Me, New GetAvailableDatabaseServersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an extra Boolean that is sent alongside the authentication string. The reply is a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/GetEligibleDatabaseServersForNewSystem", RequestNamespace:="http://servicehost.example/", ResponseNamespace:="http://servicehost.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEligibleDatabaseServersForNewSystem(ByVal strAuthenticate As String, ByVal IsAdmin As Boolean) As System.Data.DataSet
            ' Element order must follow the method's parameter order (strAuthenticate, then
            ' IsAdmin), since Invoke matches array positions to the declared parameters.
            Dim results() As Object = Me.Invoke("GetEligibleDatabaseServersForNewSystem", New Object() {strAuthenticate, IsAdmin})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetEligibleDatabaseServersForNewSystemAsync(ByVal strAuthenticate As String, ByVal IsAdmin As Boolean)
            Me.GetEligibleDatabaseServersForNewSystemAsync(strAuthenticate, IsAdmin, Nothing)
        End Sub
        
        Public Overloads Sub GetEligibleDatabaseServersForNewSystemAsync(ByVal strAuthenticate As String, ByVal IsAdmin As Boolean, ByVal userState As Object)
            If (Me.GetEligibleDatabaseServersForNewSystemOperationCompleted Is Nothing) Then
                Me.GetEligibleDatabaseServersForNewSystemOperationCompleted = AddressOf Me.OnGetEligibleDatabaseServersForNewSystemOperationCompleted
            End If
            ' The async path sends the same two-element array as the blocking call.
            Me.InvokeAsync("GetEligibleDatabaseServersForNewSystem", New Object() {strAuthenticate, IsAdmin}, Me.GetEligibleDatabaseServersForNewSystemOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEligibleDatabaseServersForNewSystemOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEligibleDatabaseServersForNewSystemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through so that handlers receive the DataSet produced by the
                ' server.
                RaiseEvent GetEligibleDatabaseServersForNewSystemCompleted(Me, New GetEligibleDatabaseServersForNewSystemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A one-way-looking call that still waits for the reply. It returns nothing, so the Invoke
        ''' result is discarded, but a SOAP fault is still raised as an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/CreateNewDatabase", RequestNamespace:="http://servicehost.example/", ResponseNamespace:="http://servicehost.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreateNewDatabase(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String)
            ' Sends five strings in declared order: authentication, server, database name, user
            ' and password.
            Me.Invoke("CreateNewDatabase", New Object() {strAuthenticate, strServer, strDBName, strDBUser, strDBPass})
        End Sub
        
        Public Overloads Sub CreateNewDatabaseAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String)
            Me.CreateNewDatabaseAsync(strAuthenticate, strServer, strDBName, strDBUser, strDBPass, Nothing)
        End Sub
        
        Public Overloads Sub CreateNewDatabaseAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String, ByVal userState As Object)
            If (Me.CreateNewDatabaseOperationCompleted Is Nothing) Then
                Me.CreateNewDatabaseOperationCompleted = AddressOf Me.OnCreateNewDatabaseOperationCompleted
            End If
            Me.InvokeAsync("CreateNewDatabase", New Object() {strAuthenticate, strServer, strDBName, strDBUser, strDBPass}, Me.CreateNewDatabaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateNewDatabaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateNewDatabaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Operations with no return value raise plain AsyncCompletedEventArgs carrying
                ' only Error, Cancelled and UserState. Handlers must inspect Error, because a
                ' failed call still raises this event.
                RaiseEvent CreateNewDatabaseCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends authentication, server and database name only, and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/EmptyAndPrefillDatabase", RequestNamespace:="http://servicehost.example/", ResponseNamespace:="http://servicehost.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EmptyAndPrefillDatabase(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String)
            ' Any server-side failure comes back as an exception from Invoke, because no status
            ' value is returned.
            Me.Invoke("EmptyAndPrefillDatabase", New Object() {strAuthenticate, strServer, strDBName})
        End Sub
        
        Public Overloads Sub EmptyAndPrefillDatabaseAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String)
            Me.EmptyAndPrefillDatabaseAsync(strAuthenticate, strServer, strDBName, Nothing)
        End Sub
        
        Public Overloads Sub EmptyAndPrefillDatabaseAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal userState As Object)
            If (Me.EmptyAndPrefillDatabaseOperationCompleted Is Nothing) Then
                Me.EmptyAndPrefillDatabaseOperationCompleted = AddressOf Me.OnEmptyAndPrefillDatabaseOperationCompleted
            End If
            Me.InvokeAsync("EmptyAndPrefillDatabase", New Object() {strAuthenticate, strServer, strDBName}, Me.EmptyAndPrefillDatabaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmptyAndPrefillDatabaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmptyAndPrefillDatabaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmptyAndPrefillDatabaseCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the target server and database plus the agency name and agency ID as strings, and
        ''' returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/UpdateDBAgencyInfoAccount", RequestNamespace:="http://servicehost.example/", ResponseNamespace:="http://servicehost.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateDBAgencyInfoAccount(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strAgencyName As String, ByVal strAgencyID As String)
            ' Five elements in declared order. Swapping strAgencyName and strAgencyID would be
            ' accepted silently, since both are strings.
            Me.Invoke("UpdateDBAgencyInfoAccount", New Object() {strAuthenticate, strServer, strDBName, strAgencyName, strAgencyID})
        End Sub
        
        Public Overloads Sub UpdateDBAgencyInfoAccountAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strAgencyName As String, ByVal strAgencyID As String)
            Me.UpdateDBAgencyInfoAccountAsync(strAuthenticate, strServer, strDBName, strAgencyName, strAgencyID, Nothing)
        End Sub
        
        Public Overloads Sub UpdateDBAgencyInfoAccountAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strAgencyName As String, ByVal strAgencyID As String, ByVal userState As Object)
            If (Me.UpdateDBAgencyInfoAccountOperationCompleted Is Nothing) Then
                Me.UpdateDBAgencyInfoAccountOperationCompleted = AddressOf Me.OnUpdateDBAgencyInfoAccountOperationCompleted
            End If
            Me.InvokeAsync("UpdateDBAgencyInfoAccount", New Object() {strAuthenticate, strServer, strDBName, strAgencyName, strAgencyID}, Me.UpdateDBAgencyInfoAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateDBAgencyInfoAccountOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateDBAgencyInfoAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateDBAgencyInfoAccountCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same five parameters as CreateNewDatabase, but calls the separate
        ''' CreateAndPrefillNewDatabase operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/CreateAndPrefillNewDatabase", RequestNamespace:="http://servicehost.example/", ResponseNamespace:="http://servicehost.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreateAndPrefillNewDatabase(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String)
            Me.Invoke("CreateAndPrefillNewDatabase", New Object() {strAuthenticate, strServer, strDBName, strDBUser, strDBPass})
        End Sub
        
        Public Overloads Sub CreateAndPrefillNewDatabaseAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String)
            Me.CreateAndPrefillNewDatabaseAsync(strAuthenticate, strServer, strDBName, strDBUser, strDBPass, Nothing)
        End Sub
        
        Public Overloads Sub CreateAndPrefillNewDatabaseAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String, ByVal userState As Object)
            If (Me.CreateAndPrefillNewDatabaseOperationCompleted Is Nothing) Then
                Me.CreateAndPrefillNewDatabaseOperationCompleted = AddressOf Me.OnCreateAndPrefillNewDatabaseOperationCompleted
            End If
            ' Completion is reported through CreateAndPrefillNewDatabaseCompleted only, not
            ' through the CreateNewDatabase event.
            Me.InvokeAsync("CreateAndPrefillNewDatabase", New Object() {strAuthenticate, strServer, strDBName, strDBUser, strDBPass}, Me.CreateAndPrefillNewDatabaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateAndPrefillNewDatabaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateAndPrefillNewDatabaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateAndPrefillNewDatabaseCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the database by server, name and user, plus an integer central ID and a GUID
        ''' string. The integer is boxed into the request array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/DeleteDatabase", RequestNamespace:="http://servicehost.example/", ResponseNamespace:="http://servicehost.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteDatabase(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal iIDCentralDB As Integer, ByVal strGUID As String)
            ' Six elements in declared order. iIDCentralDB is serialized as an integer element and
            ' the GUID travels as plain text.
            Me.Invoke("DeleteDatabase", New Object() {strAuthenticate, strServer, strDBName, strDBUser, iIDCentralDB, strGUID})
        End Sub
        
        Public Overloads Sub DeleteDatabaseAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal iIDCentralDB As Integer, ByVal strGUID As String)
            Me.DeleteDatabaseAsync(strAuthenticate, strServer, strDBName, strDBUser, iIDCentralDB, strGUID, Nothing)
        End Sub
        
        Public Overloads Sub DeleteDatabaseAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal iIDCentralDB As Integer, ByVal strGUID As String, ByVal userState As Object)
            If (Me.DeleteDatabaseOperationCompleted Is Nothing) Then
                Me.DeleteDatabaseOperationCompleted = AddressOf Me.OnDeleteDatabaseOperationCompleted
            End If
            Me.InvokeAsync("DeleteDatabase", New Object() {strAuthenticate, strServer, strDBName, strDBUser, iIDCentralDB, strGUID}, Me.DeleteDatabaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteDatabaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteDatabaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteDatabaseCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends fourteen values in declared order: connection details, FTP details, account,
        ''' agency name, user count, status and GUID. Element 0 of the reply is cast to Integer and
        ''' returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/InsertSupportingDatabases", RequestNamespace:="http://servicehost.example/", ResponseNamespace:="http://servicehost.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertSupportingDatabases(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String, ByVal strFTPServer As String, ByVal strFTPUser As String, ByVal strFTPPass As String, ByVal strFTPDirectory As String, ByVal strPRISATROAccount As String, ByVal strAgencyName As String, ByVal iUsers As Integer, ByVal strStatus As String, ByVal strGUID As String) As Integer
            Dim results() As Object = Me.Invoke("InsertSupportingDatabases", New Object() {strAuthenticate, strServer, strDBName, strDBUser, strDBPass, strFTPServer, strFTPUser, strFTPPass, strFTPDirectory, strPRISATROAccount, strAgencyName, iUsers, strStatus, strGUID})
            ' The integer returned by the service is handed back unchanged. This class gives it no
            ' meaning of its own.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub InsertSupportingDatabasesAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String, ByVal strFTPServer As String, ByVal strFTPUser As String, ByVal strFTPPass As String, ByVal strFTPDirectory As String, ByVal strPRISATROAccount As String, ByVal strAgencyName As String, ByVal iUsers As Integer, ByVal strStatus As String, ByVal strGUID As String)
            Me.InsertSupportingDatabasesAsync(strAuthenticate, strServer, strDBName, strDBUser, strDBPass, strFTPServer, strFTPUser, strFTPPass, strFTPDirectory, strPRISATROAccount, strAgencyName, iUsers, strStatus, strGUID, Nothing)
        End Sub
        
        Public Overloads Sub InsertSupportingDatabasesAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String, ByVal strFTPServer As String, ByVal strFTPUser As String, ByVal strFTPPass As String, ByVal strFTPDirectory As String, ByVal strPRISATROAccount As String, ByVal strAgencyName As String, ByVal iUsers As Integer, ByVal strStatus As String, ByVal strGUID As String, ByVal userState As Object)
            If (Me.InsertSupportingDatabasesOperationCompleted Is Nothing) Then
                Me.InsertSupportingDatabasesOperationCompleted = AddressOf Me.OnInsertSupportingDatabasesOperationCompleted
            End If
            ' The async form sends the same fourteen-element array, and the integer reaches
            ' handlers inside Results through InsertSupportingDatabasesCompletedEventArgs.
            Me.InvokeAsync("InsertSupportingDatabases", New Object() {strAuthenticate, strServer, strDBName, strDBUser, strDBPass, strFTPServer, strFTPUser, strFTPPass, strFTPDirectory, strPRISATROAccount, strAgencyName, iUsers, strStatus, strGUID}, Me.InsertSupportingDatabasesOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertSupportingDatabasesOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertSupportingDatabasesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertSupportingDatabasesCompleted(Me, New InsertSupportingDatabasesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the fourteen InsertSupportingDatabases parameters in the same order, followed by
        ''' iIDLocalDB and iIDCentralDB, and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/UpdateSupportingDatabases", RequestNamespace:="http://servicehost.example/", ResponseNamespace:="http://servicehost.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateSupportingDatabases(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String, ByVal strFTPServer As String, ByVal strFTPUser As String, ByVal strFTPPass As String, ByVal strFTPDirectory As String, ByVal strPRISATROAccount As String, ByVal strAgencyName As String, ByVal iUsers As Integer, ByVal strStatus As String, ByVal strGUID As String, ByVal iIDLocalDB As Integer, ByVal iIDCentralDB As Integer)
            ' Sixteen elements. The two IDs come last, matching the declared parameter order.
            Me.Invoke("UpdateSupportingDatabases", New Object() {strAuthenticate, strServer, strDBName, strDBUser, strDBPass, strFTPServer, strFTPUser, strFTPPass, strFTPDirectory, strPRISATROAccount, strAgencyName, iUsers, strStatus, strGUID, iIDLocalDB, iIDCentralDB})
        End Sub
        
        Public Overloads Sub UpdateSupportingDatabasesAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String, ByVal strFTPServer As String, ByVal strFTPUser As String, ByVal strFTPPass As String, ByVal strFTPDirectory As String, ByVal strPRISATROAccount As String, ByVal strAgencyName As String, ByVal iUsers As Integer, ByVal strStatus As String, ByVal strGUID As String, ByVal iIDLocalDB As Integer, ByVal iIDCentralDB As Integer)
            Me.UpdateSupportingDatabasesAsync(strAuthenticate, strServer, strDBName, strDBUser, strDBPass, strFTPServer, strFTPUser, strFTPPass, strFTPDirectory, strPRISATROAccount, strAgencyName, iUsers, strStatus, strGUID, iIDLocalDB, iIDCentralDB, Nothing)
        End Sub
        
        Public Overloads Sub UpdateSupportingDatabasesAsync(ByVal strAuthenticate As String, ByVal strServer As String, ByVal strDBName As String, ByVal strDBUser As String, ByVal strDBPass As String, ByVal strFTPServer As String, ByVal strFTPUser As String, ByVal strFTPPass As String, ByVal strFTPDirectory As String, ByVal strPRISATROAccount As String, ByVal strAgencyName As String, ByVal iUsers As Integer, ByVal strStatus As String, ByVal strGUID As String, ByVal iIDLocalDB As Integer, ByVal iIDCentralDB As Integer, ByVal userState As Object)
            If (Me.UpdateSupportingDatabasesOperationCompleted Is Nothing) Then
                Me.UpdateSupportingDatabasesOperationCompleted = AddressOf Me.OnUpdateSupportingDatabasesOperationCompleted
            End If
            Me.InvokeAsync("UpdateSupportingDatabases", New Object() {strAuthenticate, strServer, strDBName, strDBUser, strDBPass, strFTPServer, strFTPUser, strFTPPass, strFTPDirectory, strPRISATROAccount, strAgencyName, iUsers, strStatus, strGUID, iIDLocalDB, iIDCentralDB}, Me.UpdateSupportingDatabasesOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateSupportingDatabasesOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateSupportingDatabasesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateSupportingDatabasesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, it authenticates with a System.Guid instead of a string,
        ''' and passes configXML as a single string parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/MigrateSupplementalFiles", RequestNamespace:="http://servicehost.example/", ResponseNamespace:="http://servicehost.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MigrateSupplementalFiles(ByVal authKey As System.Guid, ByVal configXML As String)
            ' configXML is serialized as text content, so its markup is escaped in the request
            ' instead of being embedded as XML elements.
            Me.Invoke("MigrateSupplementalFiles", New Object() {authKey, configXML})
        End Sub
        
        Public Overloads Sub MigrateSupplementalFilesAsync(ByVal authKey As System.Guid, ByVal configXML As String)
            Me.MigrateSupplementalFilesAsync(authKey, configXML, Nothing)
        End Sub
        
        Public Overloads Sub MigrateSupplementalFilesAsync(ByVal authKey As System.Guid, ByVal configXML As String, ByVal userState As Object)
            If (Me.MigrateSupplementalFilesOperationCompleted Is Nothing) Then
                Me.MigrateSupplementalFilesOperationCompleted = AddressOf Me.OnMigrateSupplementalFilesOperationCompleted
            End If
            Me.InvokeAsync("MigrateSupplementalFiles", New Object() {authKey, configXML}, Me.MigrateSupplementalFilesOperationCompleted, userState)
        End Sub
        
        Private Sub OnMigrateSupplementalFilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.MigrateSupplementalFilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MigrateSupplementalFilesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class, which cancels the pending call started with the same
        ''' userState. That call's Completed event then reports Cancelled = True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only when the URL parses and names host localhost, compared
        ''' case-insensitively, on a port of 1024 or higher. For example, localhost:8080 gives True,
        ''' while localhost with no port uses HTTP's default 80 and gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty instance itself, returns False before any parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri requires an absolute URI and throws UriFormatException otherwise, so a
            ' malformed endpoint fails here, in the constructor or in the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both parts must hold. A remote host on a high port, or localhost on a low port,
            ' returns False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
End Namespace
