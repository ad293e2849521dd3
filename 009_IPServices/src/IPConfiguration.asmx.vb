' Exposes SOAP methods that read the IPAdmin account table on the IPA1 server. They return either
' an account's identity, found in reverse from its SQL credentials, or its server, SQL and FTP
' configuration; two more return cloud credentials from settings. Each web method first passes its
' key to Globals.AuthenticateWebCaller, which throws before any database work if the key is
' rejected. Configuration rows become Globals.CreateConfigurationString text, and the typed
' methods parse that text back with ServerConfig.FromString. The string-returning methods report
' failures as message text rather than exceptions, so their callers must tell a configuration
' string from an error message.
Imports System.Collections.Generic
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient
Imports PelvoDor.BusinessObjects
Imports IPCoreLib

<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<System.Web.Services.WebService(Namespace:="http://services.example/IPServices")> _
<ToolboxItem(False)> _
Public Class IPConfiguration
    Inherits System.Web.Services.WebService

    ''' <summary>
    ''' Parses the XML into a ServerConfig and reverse-looks up its SQL credentials. Whatever text
    ''' the lookup returns, including its error messages, is handed to AccountInfo.c.FromString.
    ''' </summary>
    <WebMethod()> _
    Public Function GetConfigReverseLookup(authKey As Guid, configXML As String) As AccountInfo.c
        Globals.AuthenticateWebCaller(authKey)
        Dim sc As ServerConfig = ServerConfig.FromXML(configXML)
        Return AccountInfo.c.FromString(GetConfigReverseLookup(sc.SQLUsername, sc.SQLPassword))
    End Function

    ' <summary>
    ' Gets IPSystem info.
    ' </summary>
    <WebMethod()> _
    Public Function GetIPSystemInfo(auth As String, agencyId As String, agencyUniqueId As String) As IPCoreLib.IPSystem
        Globals.AuthenticateWebCaller(auth)

        Return IPSystemBuilders.CreateIIPSystem(agencyId, agencyUniqueId)
    End Function
    
    ''' <summary>
    ''' A narrower reverse lookup that also requires the account GUID to match. When no row matches,
    ''' the freshly constructed AccountInfo.c is returned and no error is raised.
    ''' </summary>
    <WebMethod()> _
    Public Function GetConfigReverseLookupWithServerConfigFields(authKey As String, dbID As String, dbUser As String, dbPassword As String) As AccountInfo.c
        ' The key is parsed here rather than by the string overload, so malformed text raises
        ' Guid's own format exception instead of a WebException.
        Dim authGuid As Guid = New Guid(authKey)
            Globals.AuthenticateWebCaller(authGuid)


        'Create database connection
        Dim sqlCon As SqlConnection = Nothing
        Dim sqlCommand As SqlCommand = Nothing
        Dim ai As New AccountInfo.c
        Try
            sqlCon = New SqlClient.SqlConnection(Globals.CreateDBConnectionStringIP("IPA1"))
            sqlCon.Open()
            sqlCommand = sqlCon.CreateCommand()
            sqlCommand.CommandText = "USE IPAdmin; SELECT prisatroAccountNum AS PRISATROAccount, AccountGUID FROM tblIPAccounts WITH (nolock) WHERE SQLUserID = @uid AND SQLPassword = @upw AND AccountGUID = @dbguid;"
            sqlCommand.Parameters.AddWithValue("uid", dbUser)
            sqlCommand.Parameters.AddWithValue("upw", dbPassword)
            sqlCommand.Parameters.AddWithValue("dbguid", dbID)
            Using dr As SqlDataReader = sqlCommand.ExecuteReader()
                ' Only the first matching row is read.
                If dr.Read() Then
                    ai.AccountID = CStr(dr("PRISATROAccount"))
                    ai.UniqueID = CType(dr("AccountGUID"), Guid)
                End If
            End Using
            Return ai
        Finally
            ' Runs whether the query succeeds or throws, so the connection is released on both
            ' paths.
            If sqlCommand IsNot Nothing Then sqlCommand.Dispose()
            If sqlCon IsNot Nothing Then
                sqlCon.Close()
                sqlCon.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Not a web method. On success it returns the account number and GUID, each followed by a
    ''' semicolon; for example, account 1234 gives "1234;", then the GUID text, then ";". Every
    ''' failure returns a message string instead. An empty login or password is rejected before any
    ''' connection is made.
    ''' </summary>
    Public Function GetConfigReverseLookup(ByVal sqlLogin As String, ByVal sqlPassword As String) As String
        If String.IsNullOrEmpty(sqlLogin) Then
            Return "Invalid User Name"
        ElseIf String.IsNullOrEmpty(sqlPassword) Then
            Return "Invalid Password"
        End If

        'Create database connection
        Dim sqlCon As SqlConnection = Nothing
        Try
            sqlCon = New SqlClient.SqlConnection(Globals.CreateDBConnectionStringIP("IPA1"))
            sqlCon.Open()
        Catch ex As Exception
            If IsDBNull(sqlCon) Then
                Return "Error creating connection to configuration database server"
            Else
                If sqlCon.State <> ConnectionState.Closed Then
                    sqlCon.Close()
                End If
                Return "Unable to connect to configuration database server"
            End If
        End Try

        'Retrieve the account GUID rather than returning an empty value back to the client
        Dim sqlCommand As SqlCommand
        Dim sqlReader As SqlDataReader
        Try
            ' Matches on login and password only, so when several rows share them, the first row
            ' read wins.
            sqlCommand = New SqlCommand("USE IPAdmin; SELECT prisatroAccountNum AS PRISATROAccount, AccountGUID FROM tblIPAccounts WITH (nolock) WHERE SQLUserID = @uid AND SQLPassword = @upw;")
            sqlCommand.Parameters.AddWithValue("uid", sqlLogin)
            sqlCommand.Parameters.AddWithValue("upw", sqlPassword)
            sqlCommand.Connection = sqlCon
            sqlReader = sqlCommand.ExecuteReader()
        Catch ex As Exception
            sqlCon.Close()
            Return "Unable to query for configuration"
        End Try

        'If any results returned, read in AgencyID, UniqueID
        Dim msg As String
        Try
            ' The reader and connection are not in Using blocks, so each branch closes them
            ' itself. A message with a trailing period means an exception occurred while reading.
            ' The same message without the period means Read returned False.
            If sqlReader.HasRows Then
                If sqlReader.Read() Then
                    Dim accID As String = CStr(sqlReader("PRISATROAccount"))
                    Dim guid As String = sqlReader("AccountGUID").ToString()
                    sqlReader.Close()
                    sqlCon.Close()
                    msg = accID & ";" & guid & ";"
                Else
                    sqlReader.Close()
                    sqlCon.Close()
                    msg = "Unable to read from the configuration database server"
                End If
            Else
                sqlReader.Close()
                sqlCon.Close()
                msg = "Unable to locate username and password pair."
            End If
        Catch ex As Exception
            sqlReader.Close()
            sqlCon.Close()
            msg = "Unable to read from the configuration database server."
        End Try

        Return msg
    End Function

    ''' <summary>
    ''' Checks an account's integration login. The unique ID must parse as a GUID, the username must
    ''' have at least 4 characters and the password at least 8; for example, "abc" fails and "abcd"
    ''' passes. Failures are thrown as exceptions rather than returned as text.
    ''' </summary>
    <WebMethod()> _
       Public Function GetConfigurationIntegration(authKey As Guid, UniqueID As String, Username As String, Password As String) As ServerConfig
        Globals.AuthenticateWebCaller(authKey)

        'Validate parameters
        Dim ugid As Guid
        Try
            ugid = New Guid(UniqueID)
        Catch ex As Exception
            Throw New ArgumentException("Invalid unique ID")
        End Try
        If (Username.Length < 4) Then Throw New ArgumentException("Invalid username. Must be at least 4 characters.")
        If (Password.Length < 8) Then Throw New ArgumentException("Invalid password. Must be at least 8 characters.")

        'Connect to database storing configuration info
        Dim sqlCon As SqlConnection = Nothing
        ' Connection failures here go straight to the caller.
        sqlCon = New SqlClient.SqlConnection(Globals.CreateDBConnectionStringIP("IPA1"))
        sqlCon.Open()

        'Grab needed dbnames
        Dim sqlCommand As SqlCommand
        Dim sqlReader As SqlDataReader
        Try
            sqlCommand = New SqlCommand("USE IPAdmin; SELECT SQLServer, sqlDatabaseName AS SQLDBName, SQLUserID AS SQLUserName, SQLPassword, FTPUserName, FTPPassword " & _
                                        "FROM tblIPAccounts WITH (nolock) WHERE AccountGUID = @gid AND IntegrationUserID = @iuid AND IntegrationPassword = @ipwd;")
            ' The GUID is passed as a typed value, whereas the legacy methods pass the unique ID
            ' as text.
            sqlCommand.Parameters.AddWithValue("gid", ugid)
            sqlCommand.Parameters.AddWithValue("iuid", Username)
            sqlCommand.Parameters.AddWithValue("ipwd", Password)
            sqlCommand.Connection = sqlCon
            sqlReader = sqlCommand.ExecuteReader()
        Catch ex As Exception
            sqlCon.Close()
            Throw ex
        End Try

        'If any results returned, read in SQL configuration
        Dim SQLServer, SQLDBName, SQLUserName, SQLPassword, FTPServer, FTPUserName, FTPPassword As String
        Try
            ' The throws in the two failure branches are caught by the Catch below. It closes the
            ' reader and connection again, which does nothing once they are closed, and rethrows
            ' the same exception object.
            If sqlReader.HasRows Then
                If sqlReader.Read() Then
                    SQLDBName = CStr(sqlReader("SQLDBName"))
                    SQLUserName = CStr(sqlReader("SQLUserName"))
                    SQLPassword = CStr(sqlReader("SQLPassword"))
                    ' The FTP host is fixed; only the FTP login comes from the row.
                    FTPServer = "ipftp.example"
                    FTPUserName = CStr(sqlReader("FTPUserName"))
                    FTPPassword = CStr(sqlReader("FTPPassword"))
                    ' Spaces are stripped before ConvertServerName sees the name, so a stored "ipa
                    ' 3" still maps to the IPA3 host.
                    SQLServer = sqlReader("SQLServer").ToString().Replace(" ", [String].Empty)
                    sqlReader.Close()
                    sqlCon.Close()

                    ' Goes through the configuration string so this method returns the same field
                    ' layout as GetConfigurationLegacy.
                    Dim config As String = Globals.CreateConfigurationString(SQLServer, SQLUserName, SQLPassword, FTPServer, FTPUserName, FTPPassword)
                    Return ServerConfig.FromString(config)
                Else
                    sqlReader.Close()
                    sqlCon.Close()
                    Throw New Exception("Unable to read from the configuration database server.")
                End If
            Else
                sqlReader.Close()
                sqlCon.Close()
                Throw New ArgumentException("Unable to locate matching database configuration.")
            End If
        Catch ex As Exception
            sqlReader.Close()
            sqlCon.Close()
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Delegates to GetConfigurationLegacy, which authenticates a second time. The GUID's ToString
    ''' gives the 36-character hyphenated form that the legacy length check requires. A legacy error
    ''' message is also handed to ServerConfig.FromString.
    ''' </summary>
    <WebMethod()> _
    Public Function GetConfiguration(authKey As Guid, account As AccountInfo.c) As ServerConfig
        Globals.AuthenticateWebCaller(authKey)
        Return ServerConfig.FromString(GetConfigurationLegacy(authKey, account.AccountID, account.UniqueID.ToString()))
    End Function

    ''' <summary>
    ''' Returns the configuration string on success and a plain message on every failure. The
    ''' account ID must be 4 to 10 characters and the unique ID exactly 36. For example, a
    ''' hyphenated GUID passes, but its 32-digit form without hyphens is rejected before any query
    ''' runs.
    ''' </summary>
    <WebMethod()> _
    Public Function GetConfigurationLegacy(ByVal authKey As Guid, ByVal accountID As String, ByVal uniqueID As String) As String
        Globals.AuthenticateWebCaller(authKey)

        'Validate parameters
        If accountID.Length < 4 OrElse accountID.Length() > 10 Then
            Return "Invalid Agency ID"
        ElseIf uniqueID.Length <> 36 Then
            Return "Invalid Unique ID"
        End If

        'Create database connection
        Dim sqlCon As SqlConnection = Nothing
        Try
            sqlCon = New SqlClient.SqlConnection(Globals.CreateDBConnectionStringIP("IPA1"))
            sqlCon.Open()
        Catch ex As Exception
            If IsDBNull(sqlCon) Then
                Return "Error creating connection to configuration database server"
            Else
                If sqlCon.State <> ConnectionState.Closed Then
                    sqlCon.Close()
                End If
                Return "Unable to connect to configuration database server"
            End If
        End Try

        'Grab needed dbnames
        Dim sqlCommand As SqlCommand
        Dim sqlReader As SqlDataReader
        Try
            sqlCommand = New SqlCommand("USE IPAdmin; SELECT SQLServer, sqlDatabaseName AS SQLDBName, SQLUserID AS SQLUserName, SQLPassword, FTPUserName, FTPPassword " & _
                                        "FROM tblIPAccounts WITH (nolock) WHERE prisatroAccountNum = @accnum AND AccountGUID = @gid;")
            ' The account number and the GUID must both match the same row.
            sqlCommand.Parameters.AddWithValue("accnum", accountID)
            sqlCommand.Parameters.AddWithValue("gid", uniqueID)
            sqlCommand.Connection = sqlCon
            sqlReader = sqlCommand.ExecuteReader()
        Catch ex As Exception
            sqlCon.Close()
            Return "Unable to query for configuration"
        End Try

        'If any results returned, read in SQL configuration
        Dim SQLServer, SQLDBName, SQLUserName, SQLPassword, FTPServer, FTPUserName, FTPPassword As String
        Try
            If sqlReader.HasRows Then
                If sqlReader.Read() Then
                    SQLDBName = CStr(sqlReader("SQLDBName"))
                    SQLUserName = CStr(sqlReader("SQLUserName"))
                    SQLPassword = CStr(sqlReader("SQLPassword"))
                    FTPServer = "ipftp.example"
                    FTPUserName = CStr(sqlReader("FTPUserName"))
                    FTPPassword = CStr(sqlReader("FTPPassword"))
                    SQLServer = sqlReader("SQLServer").ToString().Replace(" ", [String].Empty)
                    sqlReader.Close()
                    sqlCon.Close()

                    Return Globals.CreateConfigurationString(SQLServer, SQLUserName, SQLPassword, FTPServer, FTPUserName, FTPPassword)
                Else
                    sqlReader.Close()
                    sqlCon.Close()
                    ' This message, without a trailing period, means rows were reported but Read
                    ' returned False. The variant with a period means an exception occurred while
                    ' reading.
                    Return "Unable to read from the configuration database server"
                End If
            Else
                sqlReader.Close()
                sqlCon.Close()
                Return "Unable to locate Agency ID and Unique ID pair."
            End If
        Catch ex As Exception
            sqlReader.Close()
            sqlCon.Close()
            Return "Unable to read from the configuration database server."
        End Try
    End Function

    ''' <summary>
    ''' Looks up configuration by account GUID alone; nothing beyond the caller key is required.
    ''' </summary>
    <WebMethod()> _
    Public Function GetDBConfiguration(authKey As Guid, strUniqueID As [String]) As [String]
        Globals.AuthenticateWebCaller(authKey)
        Return PrivGetConfig(strUniqueID)
    End Function

    ''' <summary>
    ''' Follows the same flow and messages as GetConfigurationLegacy but matches on AccountGUID
    ''' only. Unlike the other configuration methods, it does not strip spaces from the server name.
    ''' A DBNull in any column makes CStr throw, which is caught and returned as the read-failure
    ''' message.
    ''' </summary>
    Private Function PrivGetConfig(ByVal strUniqueID As String) As String
        Dim acctSQLReader As SqlDataReader
        Dim acctSQLCommand As SqlCommand
        Dim strConfig As String = [String].Empty

        'Create database connection
        Dim acctSQLCon As SqlConnection = Nothing
        Try
            acctSQLCon = New SqlClient.SqlConnection(Globals.CreateDBConnectionStringIP("IPA1"))
            acctSQLCon.Open()
        Catch ex As Exception
            If IsDBNull(acctSQLCon) Then
                Return "Error creating connection to configuration database server"
            Else
                If acctSQLCon.State <> ConnectionState.Closed Then
                    acctSQLCon.Close()
                End If
                Return "Unable to connect to configuration database server"
            End If
        End Try

        'Grab needed dbnames
        Dim SQLServer, SQLDBName, SQLUserName, SQLPassword, FTPServer, FTPUserName, FTPPassword As String
        Try
            acctSQLCommand = New SqlCommand("USE IPAdmin; SELECT SQLServer, sqlDatabaseName AS SQLDBName," & _
                                            " SQLUserID AS SQLUserName, SQLPassword, FTPUserName, FTPPassword" & _
                                            " FROM tblIPAccounts WITH (nolock) WHERE AccountGUID = @gid;")
            acctSQLCommand.Parameters.AddWithValue("gid", strUniqueID)
            acctSQLCommand.Connection = acctSQLCon
            acctSQLReader = acctSQLCommand.ExecuteReader()
        Catch ex As Exception
            acctSQLCon.Close()
            Return "Unable to query for configuration"
        End Try

        'If any results returned, read in IP server, db name, and ftp info
        Try
            If acctSQLReader.HasRows Then
                If acctSQLReader.Read() Then
                    SQLServer = CStr(acctSQLReader("SQLServer"))
                    SQLDBName = CStr(acctSQLReader("SQLDBName"))
                    SQLUserName = CStr(acctSQLReader("SQLUserName"))
                    SQLPassword = CStr(acctSQLReader("SQLPassword"))
                    FTPServer = "ipftp.example"
                    FTPUserName = CStr(acctSQLReader("FTPUserName"))
                    FTPPassword = CStr(acctSQLReader("FTPPassword"))
                    acctSQLReader.Close()
                    acctSQLCon.Close()

                    Return Globals.CreateConfigurationString(SQLServer, SQLUserName, SQLPassword, FTPServer, FTPUserName, FTPPassword)
                Else
                    acctSQLReader.Close()
                    acctSQLCon.Close()
                    Return "Unable to read from the configuration database server"
                End If
            Else
                acctSQLReader.Close()
                acctSQLCon.Close()
                Return "Unable to locate Agency ID and Unique ID pair."
            End If
        Catch ex As Exception
            acctSQLReader.Close()
            acctSQLCon.Close()
            Return "Unable to read from the configuration database server."
        End Try
    End Function

    ''' <summary>
    ''' Returns the Rackspace username and API key from settings to any caller with an accepted key.
    ''' </summary>
    <WebMethod()> _
   Public Function GetRackspaceConfig(authKey As Guid) As IPServices.Core.RackspaceInfo
        Globals.AuthenticateWebCaller(authKey)
        Return (New IPServices.Core.RackspaceInfo(My.Settings.RackspaceUsername, My.Settings.RackspaceAPIKey))
    End Function

    ''' <summary>
    ''' Takes the key as text, so a malformed key is reported as a WebException by the string
    ''' overload. Returns the AWS user and key pair from settings.
    ''' </summary>
    <WebMethod()> _
   Public Function GetAWSConfig(authKey As String) As IPServices.Core.AwsInfo
        Globals.AuthenticateWebCaller(authKey)
        Return (New IPServices.Core.AwsInfo(My.Settings.AWSUser, My.Settings.AWSAccessKeyId, My.Settings.AWSSecretAccessKey))
    End Function

    ''' <summary>
    ''' Returns one ServerConfig per row with the given account number, in reader order, and an
    ''' empty array when none match.
    ''' </summary>
    <WebMethod()> _
    Public Function GetConfigurationsByAccountNumber(authKey As Guid, AccountNumber As String) As ServerConfig()
        Globals.AuthenticateWebCaller(authKey)

        Dim scList As New List(Of ServerConfig)
        Using sqlCon As New SqlConnection(Globals.CreateDBConnectionStringIP("IPA1"))
            sqlCon.Open()
            Try
                Using sqlCommand As SqlCommand = sqlCon.CreateCommand()
                    sqlCommand.CommandText = "USE IPAdmin;SELECT prisatroAccountNum, sqlDatabaseName, sqlUserID, SQLPassword, " & _
                                            "FTPUserName, FTPPassword FROM tblIPAccounts WITH (NOLOCK) WHERE PRISATROAccountNum = @accnum"
                    sqlCommand.Parameters.AddWithValue("accnum", AccountNumber)
                    Using dr As SqlDataReader = sqlCommand.ExecuteReader()
                        Do While dr.Read()
                            ' Each row goes through CreateConfigurationString and back through
                            ' ServerConfig.FromString, with the fixed FTP host as the fourth
                            ' field.
                            scList.Add(ServerConfig.FromString( _
                                Globals.CreateConfigurationString( _
                                    CType(dr("sqlDatabaseName"), String), _
                                    CType(dr("sqlUserID"), String), _
                                    CType(dr("SQLPassword"), String), _
                                    "ipftp.example", _
                                    CType(dr("FTPUserName"), String), _
                                    CType(dr("FTPPassword"), String))))
                        Loop
                    End Using
                End Using
            Catch ex As Exception
                Throw ex
            Finally
                ' The connection is closed here and again when the Using disposes it; Close on an
                ' already-closed connection does nothing.
                sqlCon.Close()
            End Try
        End Using

        Return scList.ToArray()
    End Function

    ''' <summary>
    ''' Lists the account number and GUID of every row with the given account number, or an empty
    ''' array when none match.
    ''' </summary>
    <WebMethod()> _
    Public Function GetAccountInformationByAccountNumber(authKey As Guid, AccountNumber As String) As AccountInfo.c()
        Globals.AuthenticateWebCaller(authKey)

        Dim aList As New List(Of AccountInfo.c)
        Using sqlCon As New SqlConnection(Globals.CreateDBConnectionStringIP("IPA1"))
            sqlCon.Open()
            Try
                Using sqlCommand As SqlCommand = sqlCon.CreateCommand()
                    sqlCommand.CommandText = "USE IPAdmin;SELECT prisatroAccountNum, AccountGUID FROM tblIPAccounts WITH (NOLOCK) " & _
                                            "WHERE PRISATROAccountNum = @accnum"
                    sqlCommand.Parameters.AddWithValue("accnum", AccountNumber)
                    Using dr As SqlDataReader = sqlCommand.ExecuteReader()
                        Do While dr.Read()
                            Dim ai As New AccountInfo.c
                            ai.AccountID = CType(dr("prisatroAccountNum"), String)
                            ai.UniqueID = CType(dr("AccountGUID"), Guid)
                            aList.Add(ai)
                        Loop
                        ' Returning inside the Using blocks still disposes the reader, command and
                        ' connection, after the Finally has closed the connection.
                        Return aList.ToArray()
                    End Using
                End Using
            Catch ex As Exception
                Throw ex
            Finally
                sqlCon.Close()
            End Try
        End Using

    End Function

End Class
