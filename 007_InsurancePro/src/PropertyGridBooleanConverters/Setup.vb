' Supplies property-grid converters that show Boolean values as Yes/No or On/Off, plus
' process-wide shared state for the account, the server settings and the signed-in user.
' AccountInfo.Init looks for the account identity in order: saved settings first, then the
' registry, then a local database file, and finally an interactive configuration dialog. The
' registry values are blanked once read, and the file is deleted once opened. ServerConfig.Init
' needs AccountInfo to be initialized first, because it sends the account to a web service to
' fetch SQL and FTP credentials, from which it builds connection strings. UserInfo keeps the
' current agent and the admin and support flags derived from it.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Win32
Imports System.Xml.Serialization

Namespace PropertyGridBooleanConverters
    ''' <summary>
    ''' Shows a Boolean as Yes or No in a property grid and parses that text back.
    ''' </summary>
    Public Class PropertyGridYesNoBooleanConverters
        Inherits System.ComponentModel.BooleanConverter

        Public Sub New()
        End Sub
        Public Overrides Function ConvertTo(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As System.Type) As Object
            ' destinationType is ignored, so the result is always a String. A string value that is
            ' not a Boolean makes CBool throw.
            Return If(CBool(value), "Yes", "No")
        End Function
        Public Overrides Function ConvertFrom(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object) As Object
            ' The converted text is upper-cased before it is compared with YES, so the match
            ' ignores case.
            Return (DataConvert.ToString(value, "Yes").ToUpper = "YES")
        End Function
    End Class

    Public Class PropertyGridOnOffBooleanConverter
        Inherits System.ComponentModel.BooleanConverter

        Public Sub New()
        End Sub
        Public Overrides Function ConvertTo(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As System.Type) As Object
            ' As with Yes/No, destinationType is ignored and CBool decides which word is returned.
            Return If(CBool(value), "On", "Off")
        End Function
        Public Overrides Function ConvertFrom(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object) As Object
            ' The comparison is case-insensitive, so "on" and "ON" both give True.
            Return (DataConvert.ToString(value, "On").ToUpper = "ON")
        End Function
    End Class
End Namespace

Namespace Setup
    ''' <summary>
    ''' Holds the account ID and unique ID for the whole process in shared fields. The Friend
    ''' setters also write the values to My.Settings and save them, so they carry over to later
    ''' runs.
    ''' </summary>
    Friend MustInherit Class AccountInfo
        Protected Shared _AccountID As String = String.Empty
        Protected Shared _UniqueID As Guid = Guid.Empty
        Protected Shared _isInitialized As Boolean = False

        Friend Shared Property AccountID() As String
            Get
                Return _AccountID
            End Get
            Set(ByVal value As String)
                _AccountID = value
                ' Because every set is saved, the registry and web-object paths persist what they
                ' find, and Init then reads it back from My.Settings.
                My.Settings.AccountID = _AccountID
                My.Settings.Save()
            End Set
        End Property

        Friend Shared Property UniqueID() As Guid
            Get
                Return _UniqueID
            End Get
            Set(ByVal value As Guid)
                _UniqueID = value
                My.Settings.UniqueID = _UniqueID
                My.Settings.Save()
            End Set
        End Property

        Friend Shared Property IsInitialized() As Boolean
            Get
                Return _isInitialized
            End Get
            Set(ByVal value As Boolean)
                _isInitialized = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the account ID and unique ID from the machine-wide registry key. Each read is
        ''' followed by writing an empty string to the same value, so a later call finds that value
        ''' empty.
        ''' </summary>
        Protected Shared Function AccountInfoObtainedFromRegistry() As Boolean
            Dim registryID As String = String.Empty
            Dim registryUniqueID As String = String.Empty
            Try
                registryID = ReadRegistryValue(RegistryHive.LocalMachine, "SOFTWARE\PRISATRO\InsurancePro\", "AgencyID")
                WriteRegistryString(RegistryHive.LocalMachine, "SOFTWARE\PRISATRO\InsurancePro\", "AgencyID", String.Empty)
                ' An empty result means the Wow6432Node path is tried next; that is where 64-bit
                ' Windows redirects keys written by 32-bit programs.
                If (registryID.Length = 0) Then
                    registryID = ReadRegistryValue(RegistryHive.LocalMachine, "SOFTWARE\Wow6432Node\PRISATRO\InsurancePro\", "AgencyID")
                    WriteRegistryString(RegistryHive.LocalMachine, "SOFTWARE\Wow6432Node\PRISATRO\InsurancePro\", "AgencyID", String.Empty)
                End If
                registryUniqueID = ReadRegistryValue(RegistryHive.LocalMachine, "SOFTWARE\PRISATRO\InsurancePro\", "UniqueID")
                WriteRegistryString(RegistryHive.LocalMachine, "SOFTWARE\PRISATRO\InsurancePro\", "UniqueID", String.Empty)
                If (registryUniqueID.Length = 0) Then
                    registryUniqueID = ReadRegistryValue(RegistryHive.LocalMachine, "SOFTWARE\Wow6432Node\PRISATRO\InsurancePro\", "UniqueID")
                    WriteRegistryString(RegistryHive.LocalMachine, "SOFTWARE\Wow6432Node\PRISATRO\InsurancePro\", "UniqueID", String.Empty)
                End If

                ' Both values are required. If either is missing, nothing is stored and Init falls
                ' back to the next source.
                If registryID.Length = 0 OrElse registryUniqueID.Length = 0 Then
                    Return False
                End If
                AccountID = registryID
                ' New Guid throws FormatException on malformed text; the general Catch below logs
                ' it and returns False.
                UniqueID = New Guid(registryUniqueID)
                Return True
            Catch ex As UnauthorizedAccessException
                Logging.Log(String.Format("Unable to access registry due to permissions problem. Error: {0}", ex.ToString))
                Return False
            Catch ex As Exception
                Logging.Log(String.Format("Problem with access to registry due to problems other than permissions. Error: {0}", ex.ToString))
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Fallback source: a password-protected Jet database next to the executable, whose remote
        ''' table holds a SQL login. That login is copied into ServerConfig and sent as XML to the
        ''' install web service, which looks up the matching account.
        ''' </summary>
        Protected Shared Function AccountInfoObtainedFromIPMain() As Boolean
            ' Without the file this source is unavailable. The Return comes before the Try, so the
            ' Finally block and its delete do not run.
            If Not File.Exists(Path.Combine(My.Application.Info.DirectoryPath, "ipmain.ipd")) Then
                Return False
            End If
            ' The Jet 4.0 OLE DB provider exists only for 32-bit processes, so this path works
            ' only when the application runs as 32-bit.
            Dim oleFetchData As OleDbConnection = New OleDbConnection(String.Format("Provider=Microsoft.Jet.OLEDB.4.0;Data Source={0};Jet OLEDB:Database Password=<DB_PASSWORD>;", Path.Combine(My.Application.Info.DirectoryPath, "ipmain.ipd")))
            Dim oleFetchCommand As OleDbCommand = New OleDbCommand("SELECT * FROM remote", oleFetchData)
            Dim rsFetchData As OleDbDataReader = Nothing
            Try
                oleFetchData.Open()
                rsFetchData = oleFetchCommand.ExecuteReader
                ' An empty table means there are no credentials; the Finally block still closes
                ' the connection and deletes the file.
                If Not rsFetchData.HasRows Then
                    Return False
                End If
                ' Only the first row is used.
                rsFetchData.Read()
                ' All three columns must be non-empty, but only id and pwd are copied below; ip is
                ' checked and not stored.
                If rsFetchData("ip").ToString.Length = 0 OrElse
                        rsFetchData("id").ToString.Length = 0 OrElse
                        rsFetchData("pwd").ToString.Length = 0 Then
                    Return False
                End If
                ' These values are set before ToXML runs so that the XML sent to the service
                ' includes them. The other ServerConfig fields go out with whatever they hold at
                ' this point.
                ServerConfig.SQLUsername = CStr(rsFetchData("id"))
                ServerConfig.SQLPassword = CStr(rsFetchData("pwd"))
                Dim webConfig As IPServicesInstallConfig.IPConfiguration = WebReferenceHelper.GetIPInstallAPI(IsTestOrDeveloperMachine)
                ' On success, InitFromWebObject stores and saves the returned account, and Init
                ' then loads it from My.Settings.
                Return InitFromWebObject(webConfig.GetConfigReverseLookup(IPSERVICES_AUTH, ServerConfig.ToXML))
            Catch ex As Exception
                Logging.Log(ex.ToString)
            Finally
                ' This Finally block runs on every path past the file check, including the early
                ' Returns. The database is therefore deleted whether or not it produced an
                ' account.
                If Not rsFetchData Is Nothing Then
                    rsFetchData.Close()
                End If
                oleFetchData.Close()
                File.Delete(Path.Combine(My.Application.Info.DirectoryPath, "ipmain.ipd"))
            End Try
            ' Reached only after an exception has been logged.
            Return False
        End Function

        ''' <summary>
        ''' Shows the configuration form modally, then disposes it and sets the My.Forms instance to
        ''' Nothing, so the next access creates a fresh form.
        ''' </summary>
        Public Shared Sub DisplayConfigurationScreen()
            firstTime = True
            My.Forms.frmDemo.TopLevel = True
            My.Forms.frmDemo.ShowDialog()
            My.Forms.frmDemo.Dispose()
            My.Forms.frmDemo = Nothing
        End Sub

        ''' <summary>
        ''' Runs once per process. While either saved setting is missing, it tries the registry,
        ''' then the local database, then the dialog, and stops at the first source that succeeds.
        ''' </summary>
        Friend Shared Sub Init()
            If Not IsInitialized Then
                If My.Settings.AccountID.Length = 0 OrElse My.Settings.UniqueID.Equals(Guid.Empty) Then
                    If AccountInfoObtainedFromRegistry() = False Then
                        If AccountInfoObtainedFromIPMain() = False Then
                            DisplayConfigurationScreen()
                        End If
                    End If
                End If
                ' If every source failed, these fields can be empty or Guid.Empty, and the class
                ' is still marked initialized.
                _AccountID = My.Settings.AccountID
                _UniqueID = My.Settings.UniqueID
                _isInitialized = True
            End If
        End Sub

        ''' <summary>
        ''' The parameter is typed Object, so .AccountID and .UniqueID are late-bound and a member
        ''' missing at run time throws. Both values must be present, or nothing is stored.
        ''' </summary>
        Protected Shared Function InitFromWebObject(ByVal webObject As Object) As Boolean
            With webObject
                If .AccountID.Length = 0 OrElse .UniqueID.Equals(Guid.Empty) Then
                    Return False
                End If
                AccountID = .AccountID
                UniqueID = .UniqueID
            End With
            Return True
        End Function

        ''' <summary>
        ''' Packages the current fields, not My.Settings, for the call in
        ''' ServerConfig.InitFromWebService, so AccountInfo.Init should have run first.
        ''' </summary>
        Public Shared Function ToWebObject() As IPServicesInstallConfig.AccountInfo
            Dim retVal As New IPServicesInstallConfig.AccountInfo
            With retVal
                .AccountID = _AccountID
                .UniqueID = _UniqueID
            End With
            Return retVal
        End Function

    End Class

    ''' <summary>
    ''' Process-wide SQL and FTP settings obtained from the configuration web service. The derived
    ''' properties throw InvalidOperationException until initialization has happened, while the
    ''' plain setters have no such guard.
    ''' </summary>
    Friend MustInherit Class ServerConfig

        Protected Shared _FTPServer As String
        ''' <summary>
        ''' These two fields have no initializer and stay Nothing until one of the Init functions
        ''' sets them.
        ''' </summary>
        Protected Shared _SQLServer, _SQLPort As String



        Protected Shared _FTPUsername As String = String.Empty
        Protected Shared _FTPPassword As String = String.Empty
        Protected Shared _SQLUsername As String = String.Empty
        Protected Shared _SQLPassword As String = String.Empty
        Protected Shared _isInitialized As Boolean = False

        Friend Shared ReadOnly Property ConnectionString() As String
            Get
                If _isInitialized = False Then
                    Throw New InvalidOperationException("ServerInfo.ConnectionString cannot be accessed as the class has not yet been initialized.")
                End If
                ' Example: server db1, port text 1433;Persist Security Info=True;Encrypt=True and
                ' user acme give Server=db1,1433;Persist Security Info=True;Encrypt=True;
                ' Database=IP_acme; and so on. The options that InitFromWebObject appends to the
                ' port reach the connection string this way. The application version appears in
                ' Application Name.
                Return String.Format("Server={0}; Database={1}; User Id='{2}';Password='{3}';Application Name='IP {4}';", SQLServerAndPort, DatabaseName, SQLUsername, SQLPassword, My.Application.Info.Version.ToString)
            End Get
        End Property

        Friend Shared ReadOnly Property ConnectionStringWithProvider() As String
            Get
                If _isInitialized = False Then
                    Throw New InvalidOperationException("ServerInfo.ConnectionStringWithProvider cannot be accessed as the class has not yet been initialized.")
                End If
                ' Adds the SQLOLEDB provider for OLE DB consumers; the rest of the string is the
                ' same as ConnectionString.
                Return "Provider=SQLOLEDB;" & ConnectionString
            End Get
        End Property

        Friend Shared ReadOnly Property DatabaseName As String
            Get
                If _isInitialized = False Then
                    Throw New InvalidOperationException("ServerInfo.DatabaseName cannot be accessed as the class has not yet been initialized.")
                End If
                ' The database name comes from the SQL login: user acme maps to IP_acme, while one
                ' fixed test login, matched case-insensitively, maps to IPTest.
                If _SQLUsername.ToUpper = "IPTESTUSER" Then
                    Return "IPTest"
                Else
                    Return "IP_" & _SQLUsername
                End If
            End Get
        End Property

        Friend Shared Property FTPServer() As String
            Get
                Return _FTPServer
            End Get
            Set(ByVal value As String)
                _FTPServer = value
            End Set
        End Property

        Friend Shared Property FTPUsername() As String
            Get
                Return _FTPUsername
            End Get
            Set(ByVal value As String)
                _FTPUsername = value
            End Set
        End Property

        Friend Shared Property FTPPassword() As String
            Get
                Return _FTPPassword
            End Get
            Set(ByVal value As String)
                _FTPPassword = value
            End Set
        End Property

        Friend Shared ReadOnly Property SQLServerAndPort As String
            Get
                If _isInitialized = False Then
                    Throw New InvalidOperationException("ServerInfo.SQLServerAndPort cannot be accessed as the class has not yet been initialized.")
                End If
                ' The port is joined with a comma, which is SQL Server's host,port syntax. An
                ' empty port leaves just the server name.
                Return SQLServer & If(SQLPort.Length > 0, "," & SQLPort, String.Empty)
            End Get
        End Property

        Friend Shared Property SQLServer() As String
            Get
                Return _SQLServer
            End Get
            Set(ByVal value As String)
                _SQLServer = value
            End Set
        End Property

        Friend Shared Property SQLPort() As String
            Get
                Return _SQLPort
            End Get
            Set(ByVal value As String)
                _SQLPort = value
            End Set
        End Property


        Friend Shared Property SQLUsername() As String
            Get
                Return _SQLUsername
            End Get
            Set(ByVal value As String)
                _SQLUsername = value
            End Set
        End Property

        Friend Shared Property SQLPassword() As String
            Get
                Return _SQLPassword
            End Get
            Set(ByVal value As String)
                _SQLPassword = value
            End Set
        End Property


        Friend Shared Property IsInitialized() As Boolean
            Get
                Return _isInitialized
            End Get
            Set(ByVal value As Boolean)
                _isInitialized = value
            End Set
        End Property

        <Obsolete("The IsInMaintenanceMode property of the ServerInfo class has not yet been implemented and will always return False.")>
        Friend Shared ReadOnly Property IsInMaintenanceMode As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Requires AccountInfo.Init to have completed first. Otherwise this call does nothing, the
        ''' class stays uninitialized, and the call can be repeated later.
        ''' </summary>
        Friend Shared Sub Init()
            If Not IsInitialized Then
                If AccountInfo.IsInitialized Then
                    InitFromWebService()
                    _isInitialized = True
                End If
            End If
        End Sub

        ''' <summary>
        ''' Expects exactly six semicolon-separated fields: server,port; SQL user; SQL password; FTP
        ''' server; FTP user; FTP password. For example, db1,1433;acme;pw;ftp1;fu;fp. Empty entries
        ''' are dropped before counting, so an empty field changes the count and the call returns
        ''' False.
        ''' </summary>
        Friend Shared Function InitFromString(ByVal IPConfigWebServiceResult As String) As Boolean
            If Not IsInitialized Then
                If IPConfigWebServiceResult.Length = 0 Then
                    Return False
                End If
                Dim result() As String = IPConfigWebServiceResult.Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries)
                If result.Length <> 6 Then
                    Return False
                End If
                _SQLServer = result(0).Split(New String() {","}, StringSplitOptions.RemoveEmptyEntries)(0)
                _SQLPort = result(0).Split(New String() {","}, StringSplitOptions.RemoveEmptyEntries)(1)
                _SQLUsername = result(1)
                _SQLPassword = result(2)
                _FTPServer = result(3)
                _FTPUsername = result(4)
                _FTPPassword = result(5)
                _isInitialized = True
                Return True
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' All seven values must be non-empty. On success every field is filled and the class is
        ''' marked initialized; once it is already initialized, the call returns False and changes
        ''' nothing.
        ''' </summary>
        Friend Shared Function InitFromWebObject(ByVal webObject As Object) As Boolean
            Try
                If Not IsInitialized Then
                    With webObject
                        If .SQLServer.Length = 0 OrElse
                    .SQLPort.Length = 0 OrElse
                    .SQLUsername.Length = 0 OrElse
                    .SQLPassword.Length = 0 OrElse
                    .FTPServer.Length = 0 OrElse
                    .FTPUsername.Length = 0 OrElse
                    .FTPPassword.Length = 0 Then
                            Return False
                        End If
                        _SQLServer = .SQLServer
                        _SQLPort = .SQLPort
                        ' These options are appended to the port text because SQLServerAndPort
                        ' puts it straight after Server=, where they become extra key/value pairs
                        ' in the connection string. The Contains checks stop them from being added
                        ' twice.
                        If Not _SQLPort.Contains("Persist Security Info=True") Then
                            _SQLPort = _SQLPort & ";Persist Security Info=True"
                        End If
                        If Not _SQLPort.Contains("Encrypt=True") Then
                            _SQLPort = _SQLPort & ";Encrypt=True"
                        End If
                        _SQLUsername = .SQLUsername
                        _SQLPassword = .SQLPassword
                        _FTPServer = .FTPServer
                        _FTPUsername = .FTPUsername
                        _FTPPassword = .FTPPassword
                    End With
                    _isInitialized = True
                    Return True
                End If
                Return False
            Catch ex As Exception
                Logging.Log(ex.ToString)
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Sends the current account to the configuration service and applies the settings it
        ''' returns.
        ''' </summary>
        Protected Shared Function InitFromWebService() As Boolean
            Dim webConfig As IPServicesInstallConfig.IPConfiguration = WebReferenceHelper.GetIPInstallAPI(IsTestOrDeveloperMachine)
            Return InitFromWebObject(webConfig.GetConfiguration(IPSERVICES_AUTH, AccountInfo.ToWebObject))
        End Function

        ''' <summary>
        ''' Serializes the current field values to XML through BusinessObjects.ServerConfig.
        ''' AccountInfoObtainedFromIPMain calls this after setting only the SQL login, so the other
        ''' fields may still be Nothing or empty.
        ''' </summary>
        Public Shared Function ToXML() As String
            Dim retVal As New BusinessObjects.ServerConfig
            With retVal
                .FTPServer = _FTPServer
                .FTPUsername = _FTPUsername
                .FTPPassword = _FTPPassword
                .SQLServer = _SQLServer
                .SQLPort = _SQLPort
                .SQLUsername = _SQLUsername
                .SQLPassword = _SQLPassword
            End With
            Dim writer As New StringWriter()
            Dim x As New XmlSerializer(GetType(BusinessObjects.ServerConfig))
            x.Serialize(writer, retVal)
            Return writer.ToString()
        End Function

    End Class

    ''' <summary>
    ''' Process-wide record of the signed-in agent, plus the admin and support flags derived from
    ''' it.
    ''' </summary>
    Friend MustInherit Class UserInfo
        Protected Shared _Agent As Agent
        Protected Shared _IsSupport As Boolean
        Protected Shared _IsAdmin As Boolean
        Protected Shared _Location As AgencyLocation = Nothing
        Protected Shared _isInitialized As Boolean = False

        Friend Shared Property Agent() As Agent
            Get
                Return _Agent
            End Get
            Set(ByVal value As Agent)
                _Agent = value
            End Set
        End Property

        ''' <summary>
        ''' The getter looks the location up in gCache by the agent's agencyID on every call, and
        ''' returns Nothing when there is no agent.
        ''' </summary>
        Friend Shared Property Location() As AgencyLocation
            Get
                If Not _Agent Is Nothing Then
                    Return gCache.AgencyLocations(_Agent.agencyID)
                Else
                    Return Nothing
                End If
            End Get
            Set(ByVal value As AgencyLocation)
                _Location = value
            End Set
        End Property

        Friend Shared Property IsSupport() As Boolean
            Get
                Return _IsSupport
            End Get
            Set(ByVal value As Boolean)
                _IsSupport = value
            End Set
        End Property

        Friend Shared Property IsAdmin() As Boolean
            Get
                Return _IsAdmin
            End Get
            Set(ByVal value As Boolean)
                _IsAdmin = value
            End Set
        End Property

        Friend Shared Property IsInitialized() As Boolean
            Get
                Return _isInitialized
            End Get
            Set(ByVal value As Boolean)
                _isInitialized = value
            End Set
        End Property

        ''' <summary>
        ''' Skipped once IsInitialized is True. A Nothing user clears the agent and leaves both
        ''' flags as they were.
        ''' </summary>
        Public Sub Initialize(ByVal user As Agent)
            If Not IsInitialized Then
                _Agent = user
                If Not _Agent Is Nothing Then
                    ' One support login, matched case-insensitively, is rewritten in place into a
                    ' support identity with record ID -1 and all locations, and gets both flags.
                    ' The Agent object passed in is itself changed.
                    If _Agent.userID.ToUpper = "ITCSUPPORT" Then
                        _Agent.userID = "PRISATROSupport"
                        _Agent.Name = "PRISATRO Support"
                        _Agent.RecordID = -1
                        _Agent.agencyID = Agent.AllLocations
                        _IsAdmin = True
                        _IsSupport = True
                    Else
                        ' Any access level other than NoAccess counts as admin.
                        _IsAdmin = _Agent.adminAccess <> AccessLevel.NoAccess
                        _IsSupport = False
                    End If
                End If
            End If
        End Sub
    End Class

End Namespace
