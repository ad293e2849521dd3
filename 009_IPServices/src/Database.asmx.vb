' Provides SOAP web methods that create, refill, register and delete per-account SQL Server
' databases, and that migrate image, logo and signature file references into tblSupplementals.
' Each public method except MigrateSupplementalFiles first checks the caller's key through
' Authenticate. GetEligibleDatabaseServersForNewSystem does this through
' GetAvailableDatabaseServers. The methods then run raw T-SQL batches built by private helpers,
' which escape names with brackets and literals with doubled quotes. A new system follows a fixed
' order: choose a server, create the database and login, fill it from ipdbcreate.sql, then record
' the account in IPAdmin's tblIPAccounts. The migration path runs its script and every insert
' through one SqlHelper transaction context, while the rows to copy are read by readers given a
' connection string and filtered by a per-run batch GUID.
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.Data
Imports System
Imports System.Data.SqlClient
Imports System.IO

Imports System.Text

Imports CoreLib = IPCoreLib
Imports BusinessObjects = PelvoDor.BusinessObjects

''' <summary>
''' Each web method below creates its own SqlConnection from CreateDBConnectionStringIP, and no
''' connection is passed from one call to the next.
''' </summary>
<WebService(Namespace:="http://servicehost.example/")>
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<ToolboxItem(False)> _
Public Class Database
    Inherits System.Web.Services.WebService

    ' Note: Method name edits need to be made in several places.
    ' Specifically:
    '   in the IPSystem class of the IPCoreLib DLL
    '   in the Database.asmx web reference in projects that use this web service. Right click->UPDATE Web Reference from inside Visual Studio (open the project and right click the web reference in the Web References directory to access this option.)

    <WebMethod()> _
    Public Function GetSystems(strAuthenticate As String) As List(Of CoreLib.IPSystem)
        ' Authenticate throws before the list is built, so a malformed or wrong key returns a SOAP
        ' fault instead of data.
        Authenticate(strAuthenticate)
        Return CoreLib.IPSystemListBuilders.GetCurrentActiveIPSystems
    End Function

#Region "Create New Database Web Methods"

    ''' <summary>
    ''' Gets all servers currently in the IP Servers table
    ''' </summary>
    ''' <returns>DataSet containing tables containing all servers</returns>
    ''' <remarks></remarks>
    <WebMethod()>
    Public Function GetAvailableDatabaseServers(strAuthenticate As String) As DataSet
        Authenticate(strAuthenticate)
        ' The result holds a single table named tblServers, and callers such as
        ' GetEligibleDatabaseServersForNewSystem address it as Tables(0).
        Dim oDSReturn As New DataSet("IPAdmin")

        Dim oDT As New DataTable("tblServers")
        oDSReturn.Tables.Add(oDT)
        ' The connection string is built for server "IPA1" with no database name, and the USE
        ' statement in the command then switches the session to IPAdmin.
        Using cn As New SqlConnection(CreateDBConnectionStringIP("IPA1", String.Empty))
            cn.Open()
            Using cmdGetServers As SqlCommand = cn.CreateCommand
                ' Only servers not flagged Deleted are returned, and the TestServer column is what
                ' GetEligibleDatabaseServersForNewSystem later uses to split test servers from
                ' production ones.
                cmdGetServers.CommandText = "USE IPAdmin; SELECT ServerName, PortNumber, TestServer FROM tblServers WITH (NOLOCK) WHERE Deleted = 0"
                Using rdr As SqlDataReader = cmdGetServers.ExecuteReader
                    ' Load takes its columns from the reader schema, so the table ends up with
                    ' exactly ServerName, PortNumber and TestServer in that order.
                    oDSReturn.Tables(0).Load(rdr)
                End Using
            End Using
        End Using

        Return oDSReturn
    End Function

    ''' <summary>
    ''' Returns which database servers can be candidates for new DB creation. A client that doesn't like this must implement their own server cycling
    ''' </summary>
    ''' <param name="IsAdmin"></param>
    ''' <returns>DataSet with a DataTable of possible servers, already sorted so the best is at the top of tabl (0), and the second best is at the top of table with min of the Min variation, which should be used by the caller/client (0 if user is admin), so the servers with minimum number of sql DBs are returned. This ensures that roughly equal number, and equal weight, of DB users will be directed to each server.</returns>
    ''' <remarks>This method MIGHT be improved to consider a value other than number of DBs, such as number of rows in tblProducers; at a minimum, relative size of each server</remarks>
    <WebMethod()>
    Public Function GetEligibleDatabaseServersForNewSystem(strAuthenticate As String, IsAdmin As Boolean) As DataSet
        Dim oDSReturn As New DataSet
        Dim oDSServers As DataSet
        ' Authentication happens inside this call, so an invalid key throws before any server is
        ' queried.
        oDSServers = GetAvailableDatabaseServers(strAuthenticate)
        ' The new column is empty on every loaded row until the loop below fills it with a count
        ' or -1.
        oDSServers.Tables(0).Columns.Add(New DataColumn("DBCount", GetType(Integer)))
        ' In LIKE, the underscore matches any single character, so 'IP_%' counts every database
        ' whose name starts with IP and has at least three characters.
        Dim sSQL As String = "SELECT COUNT(1) AS iCount FROM sys.databases WITH (NOLOCK) WHERE name LIKE 'IP_%' OR name = 'IPTest';"
        For Each dRow As DataRow In oDSServers.Tables(0).Rows
            Try
                ' Each server is queried on its own connection with no database name, so
                ' sys.databases reflects that whole instance.
                Using cn As New SqlClient.SqlConnection(CreateDBConnectionStringIP(CStr(dRow.Item("ServerName")), ""))
                    cn.Open()
                    Using cmd As SqlClient.SqlCommand = cn.CreateCommand
                        cmd.CommandText = sSQL
                        ' ExecuteScalar returns the COUNT as a boxed Integer, which fits the
                        ' Integer column added above.
                        dRow.Item("DBCount") = cmd.ExecuteScalar
                    End Using
                End Using
            Catch ex As Exception
                ' Any failure, such as a refused connection or a login error, marks the row with
                ' -1 and moves on instead of aborting the whole list.
                dRow.Item("DBCount") = -1
            End Try
        Next
        ' The returned table is built empty with the same column names and types, so rows can be
        ' copied over by column name.
        oDSReturn.Tables.Add(New DataTable)
        For Each oDC As DataColumn In oDSServers.Tables(0).Columns
            oDSReturn.Tables(0).Columns.Add(New DataColumn(oDC.ColumnName, oDC.DataType))
        Next

        Dim dBestServer As DataRow = Nothing
        For Each dRow As DataRow In oDSServers.Tables(0).Rows
            ' The value is converted implicitly to Boolean. Test servers are added only for admin
            ' callers, and each one is copied in table order.
            If dRow.Item("TestServer") Then
                If IsAdmin Then
                    Dim dr As DataRow = oDSReturn.Tables(0).NewRow
                    For Each oDC As DataColumn In oDSServers.Tables(0).Columns
                        dr.Item(oDC.ColumnName) = dRow.Item(oDC.ColumnName)
                    Next
                    oDSReturn.Tables(0).Rows.Add(dr)
                End If
            Else
                ' The running minimum keeps the first non-test row it sees. Because the comparison
                ' is a strict greater-than, a tie keeps the earlier row. For example, counts 12,
                ' 8, 8 select the second row.
                If dBestServer Is Nothing Then
                    dBestServer = dRow
                ElseIf dBestServer.Item("DBCount") > dRow.Item("DBCount") Then
                    dBestServer = dRow
                End If
            End If
        Next
        ' At most one non-test server is appended, after any test servers. A non-admin caller with
        ' no non-test servers gets an empty table.
        If dBestServer IsNot Nothing Then
            Dim dr As DataRow = oDSReturn.Tables(0).NewRow
            For Each oDC As DataColumn In oDSServers.Tables(0).Columns
                dr.Item(oDC.ColumnName) = dBestServer.Item(oDC.ColumnName)
            Next
            oDSReturn.Tables(0).Rows.Add(dr)
        End If
        Return oDSReturn
    End Function

    ''' <summary>
    ''' The key must parse as a GUID and equal AuthenticationGUID, and both failures raise the same
    ''' generic message.
    ''' </summary>
    Private Sub Authenticate(strAuthenticate As String)
        Dim gID As Guid
        Try
            ' The Guid constructor throws on null, wrong length or bad characters, and the catch
            ' replaces the parse detail with the generic failure text.
            gID = New Guid(strAuthenticate)
        Catch ex As Exception
            Throw New Exception("Authentication failure")
        End Try
        If gID <> AuthenticationGUID Then Throw New Exception("Authentication failure")
    End Sub

    ''' <summary>
    ''' Creates a new database and matching user, but doesn't fill with empty tables.
    ''' </summary>
    ''' <param name="strAuthenticate">Web Service Authentication GUID</param>
    ''' <param name="strServer">Server to place database</param>
    ''' <param name="strDBName">Name of database</param>
    ''' <param name="strDBUser">Name of matching user</param>
    ''' <param name="strDBPass">Password of the new user</param>
    ''' <remarks>This does not exist in IPCoreLib</remarks>
    <WebMethod()>
    Public Sub CreateNewDatabase(strAuthenticate As String, strServer As String, strDBName As String, strDBUser As String, strDBPass As String)

        ' Authentication comes first, so an unauthorized call never opens a connection to
        ' strServer.
        Authenticate(strAuthenticate)
        Dim dbconn As New SqlConnection(CreateDBConnectionStringIP(strServer, String.Empty))
        dbconn.Open()

        'Create empty DB
        CreateEmptyDB(dbconn, strDBName, strDBUser)

        'Create user and map to DB
        CreateDBUser(dbconn, strDBName, strDBUser, strDBPass)

        dbconn.Close()
        dbconn.Dispose()
    End Sub

    <WebMethod()>
    Public Sub EmptyAndPrefillDatabase(strAuthenticate As String, strServer As String, strDBName As String)

        ' The database itself and its logins are kept. Only its tables are dropped, and then the
        ' creation script is replayed into it.
        Authenticate(strAuthenticate)
        Dim dbconn As New SqlConnection(CreateDBConnectionStringIP(strServer, ""))
        dbconn.Open()

        DropIPTables(dbconn, strDBName)

        'Create static tables
        FillDB(dbconn, strDBName)

        dbconn.Close()
        dbconn.Dispose()
    End Sub

    <WebMethod()>
    Public Sub UpdateDBAgencyInfoAccount(strAuthenticate As String, strServer As String, strDBName As String, strAgencyName As String, strAgencyID As String)
        Authenticate(strAuthenticate)
        ' Only names beginning with IP_ (any case) and containing no semicolon are updated. Any
        ' other name returns silently without an error.
        If strDBName.ToUpper.StartsWith("IP_") AndAlso Not strDBName.Contains(";") Then

            'open connection
            Dim dbconn As New SqlConnection(CreateDBConnectionStringIP(strServer, strDBName))
            dbconn.Open()
            Dim dbcmd As SqlCommand = dbconn.CreateCommand

            'create the updating query
            dbcmd.CommandText = "USE [" & EscapeSqlName(strDBName) & "];" & "UPDATE agencyInfo SET aaLocID = @agid, agencyName = @agname;"
            ' Both values go as VarChar parameters, so agency text never becomes part of the SQL
            ' string.
            dbcmd.Parameters.Add(New SqlParameter("agid", SqlDbType.VarChar)).Value = strAgencyID
            dbcmd.Parameters.Add(New SqlParameter("agname", SqlDbType.VarChar)).Value = strAgencyName

            'do it
            dbcmd.ExecuteNonQuery()

            dbcmd.Dispose()
            dbconn.Close()
            dbconn.Dispose()
        End If
    End Sub

    <WebMethod()>
    Public Sub CreateAndPrefillNewDatabase(strAuthenticate As String, strServer As String, strDBName As String, strDBUser As String, strDBPass As String)

        Authenticate(strAuthenticate)
        Dim dbconn As New SqlConnection(CreateDBConnectionStringIP(strServer, ""))
        dbconn.Open()

        'Create empty DB
        CreateEmptyDB(dbconn, strDBName, strDBUser)

        'Create user and map to DB
        CreateDBUser(dbconn, strDBName, strDBUser, strDBPass)

        ' Closing and reopening starts a new session, so the database context left by
        ' CreateDBUser's USE statements does not carry into FillDB. FillDB also sets its own
        ' context with USE on each batch.
        dbconn.Close()
        dbconn.ConnectionString = CreateDBConnectionStringIP(strServer, "")

        dbconn.Open()
        'Create static tables
        FillDB(dbconn, strDBName)

        dbconn.Close()
        dbconn.Dispose()
    End Sub

    <WebMethod()>
    Public Sub DeleteDatabase(strAuthenticate As String, strServer As String, strDBName As String, strDBUser As String, iIDCentralDB As Integer, strGUID As String)
        ' The account row is deactivated in IPAdmin before the database is dropped. The first
        ' Using block completes before the second starts, so the row stays marked Deleted even if
        ' the drop later fails.
        Authenticate(strAuthenticate)
        Using dbconnIPAdmin As New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
            dbconnIPAdmin.Open()
            Using cmdDeactivate As SqlCommand = dbconnIPAdmin.CreateCommand
                Dim WhereClause As String = String.Empty
                ' A zero iIDCentralDB selects the row by AccountGUID. In that case strGUID must
                ' parse, or the Guid constructor throws before anything is updated.
                If iIDCentralDB = 0 Then
                    WhereClause = " WHERE AccountGUID = @acctguid"
                    cmdDeactivate.Parameters.Add(New SqlParameter("acctguid", SqlDbType.UniqueIdentifier)).Value = New Guid(strGUID)
                Else
                    WhereClause = " WHERE id = @id"
                    cmdDeactivate.Parameters.Add(New SqlParameter("id", SqlDbType.Int)).Value = iIDCentralDB
                End If
                ' Only the WHERE clause varies, and both branches keep the match value in a
                ' parameter.
                cmdDeactivate.CommandText = "USE IPAdmin; UPDATE tblIPAccounts SET Status = 'Deleted', accountActive = 0 " & WhereClause
                cmdDeactivate.ExecuteNonQuery()
            End Using
        End Using

        Using dbconn As New SqlConnection(CreateDBConnectionStringIP(strServer, ""))
            ' Finally closes the connection even when Open or the drop batch throws.
            Try
                dbconn.Open()
                DeleteDB(dbconn, strDBName, strDBUser)
            Finally
                dbconn.Close()
                dbconn.Dispose()
            End Try
        End Using

    End Sub

    <WebMethod()>
    Public Function InsertSupportingDatabases(strAuthenticate As String, strServer As String, strDBName As String, strDBUser As String, strDBPass As String, strFTPServer As String, strFTPUser As String, strFTPPass As String, strFTPDirectory As String, strPRISATROAccount As String, strAgencyName As String, iUsers As Integer,
            strStatus As String, strGUID As String) As Integer

        'return value
        Dim iReturn As Integer

        ' The key is checked before the IPAdmin connection opens, so a rejected caller inserts
        ' nothing.
        Authenticate(strAuthenticate)
        'IPAdmin
        Using dbconn As New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
            dbconn.Open()
            Using dbcmd As SqlCommand = dbconn.CreateCommand

                'Remember to set table to NOLOCK in SQL
                dbcmd.CommandText = "USE IPAdmin; INSERT INTO tblIPAccounts " &
                        "([sqlUserID],[sqlDatabaseName],[prisatroAccountNum],[usersAllowed],[accountActive],[supportFlag]," &
                        "[hostServer],[MaintenanceMode],[SetupDate],[AgencyName],[SQLServer],[SQLPassword],[FTPUserName],[FTPPassword]," &
                        "[FTPDirectory],[Status],[AccountGUID],[IntegrationUserID],[IntegrationPassword]) " &
                        "VALUES " &
                        "(@sqlUserID,@sqlDatabaseName,@prisatroAccountNum,@usersAllowed,@accountActive,@supportFlag," &
                        "@hostServer,@MaintenanceMode,GETDATE(),@AgencyName,@SQLServer,@SQLPassword,@FTPUserName,@FTPPassword," &
                        "@FTPDirectory,'Active',@AccountGUID,@IntegrationUserID,@IntegrationPassword)"

                ' AddWithValue infers each parameter type from the .NET value: strings are sent as
                ' nvarchar and the Integer flags as int.
                dbcmd.Parameters.AddWithValue("sqlUserID", strDBUser)
                dbcmd.Parameters.AddWithValue("sqlDatabaseName", strDBName)
                dbcmd.Parameters.AddWithValue("prisatroAccountNum", strPRISATROAccount)
                dbcmd.Parameters.AddWithValue("usersAllowed", iUsers)
                dbcmd.Parameters.AddWithValue("accountActive", 1)
                dbcmd.Parameters.AddWithValue("supportFlag", 0)
                ' hostServer and SQLServer both receive strServer. IntegrationUserID repeats
                ' the PRISATRO account number, and IntegrationPassword repeats the database
                ' password.
                dbcmd.Parameters.AddWithValue("hostServer", strServer)
                dbcmd.Parameters.AddWithValue("MaintenanceMode", 0)
                dbcmd.Parameters.AddWithValue("AgencyName", strAgencyName)
                dbcmd.Parameters.AddWithValue("SQLServer", strServer)
                dbcmd.Parameters.AddWithValue("SQLPassword", strDBPass)
                dbcmd.Parameters.AddWithValue("FTPUserName", strFTPUser)
                dbcmd.Parameters.AddWithValue("FTPPassword", strFTPPass)
                dbcmd.Parameters.AddWithValue("FTPDirectory", strFTPDirectory)
                ' strGUID is parsed here, before ExecuteNonQuery, so a malformed GUID throws and
                ' no row is inserted.
                dbcmd.Parameters.AddWithValue("AccountGUID", New Guid(strGUID))
                dbcmd.Parameters.AddWithValue("IntegrationUserID", strPRISATROAccount)
                dbcmd.Parameters.AddWithValue("IntegrationPassword", strDBPass)
                dbcmd.ExecuteNonQuery()
            End Using
        End Using

        Return iReturn
    End Function

    ''' <summary>
    ''' Will update the supporting databases for the given id or given accountGUID (the IDCentralDB and strGUID parameters are mutually exclusive)
    ''' </summary>
    ''' <param name="strAuthenticate"></param>
    ''' <param name="strServer"></param>
    ''' <param name="strDBName"></param>
    ''' <param name="strDBUser"></param>
    ''' <param name="strDBPass"></param>
    ''' <param name="strFTPServer"></param>
    ''' <param name="strFTPUser"></param>
    ''' <param name="strFTPPass"></param>
    ''' <param name="strFTPDirectory"></param>
    ''' <param name="strPRISATROAccount"></param>
    ''' <param name="strAgencyName"></param>
    ''' <param name="iUsers"></param>
    ''' <param name="strStatus">one of 'Active', 'Inactive', 'Deleted', etc. </param>
    ''' <param name="strGUID">AccountGUID, set either this OR IDCentralDB, NOT BOTH</param>
    ''' <param name="iIDLocalDB">ID of the supporting  </param>
    ''' <param name="iIDCentralDB"></param>
    ''' <remarks></remarks>
    <WebMethod()>
    Public Sub UpdateSupportingDatabases(strAuthenticate As String, strServer As String, strDBName As String, strDBUser As String, strDBPass As String, strFTPServer As String, strFTPUser As String, strFTPPass As String, strFTPDirectory As String, strPRISATROAccount As String,
            strAgencyName As String, iUsers As Integer, strStatus As String, strGUID As String, iIDLocalDB As Integer, iIDCentralDB As Integer)

        ' The key is checked before any connection to IPAdmin is opened.
        Authenticate(strAuthenticate)
        'IPAdmin
        Using dbconn As New SqlConnection(CreateDBConnectionStringIP("IPA1", ""))
            dbconn.Open()

            Using dbcmd As SqlCommand = dbconn.CreateCommand
                'find proper tables in IPAdmin and update them

                Dim WhereClause As String = String.Empty
                Dim AcctGUIDCmdParameter As SqlParameter = Nothing
                ' The single @mid parameter is typed UniqueIdentifier or Int, depending on which
                ' key selects the row, and only the WHERE clause text changes with it.
                If iIDCentralDB = 0 Then
                    WhereClause = " WHERE AccountGUID = @mid"
                    AcctGUIDCmdParameter = New SqlParameter("mid", SqlDbType.UniqueIdentifier)
                    AcctGUIDCmdParameter.Value = New Guid(strGUID)
                Else
                    WhereClause = " WHERE id = @mid"
                    AcctGUIDCmdParameter = New SqlParameter("mid", SqlDbType.Int)
                    AcctGUIDCmdParameter.Value = iIDCentralDB
                End If
                dbcmd.Parameters.Add(AcctGUIDCmdParameter)
                ' Every listed column is overwritten, including AccountGUID. Even when selecting
                ' by id, strGUID must therefore be a parsable GUID. For example, iIDCentralDB = 42
                ' with a valid strGUID rewrites row 42 and sets its AccountGUID.
                dbcmd.CommandText = "USE IPAdmin; UPDATE tblIPAccounts SET sqlUserID=@sqlUserID,sqlDatabaseName=@sqlDatabaseName,prisatroAccountNum=@prisatroAccountNum,usersAllowed=@usersAllowed," &
                        "accountActive=@accountActive,hostServer=@hostServer,AgencyName=@AgencyName,SQLServer=@SQLServer,SQLPassword=@SQLPassword,FTPUserName=@FTPUserName,FTPPassword=@FTPPassword," &
                        "FTPDirectory=@FTPDirectory,AccountGUID=@AccountGUID,[Status]=@Status " & WhereClause
                dbcmd.Parameters.AddWithValue("sqlUserID", strDBUser)
                dbcmd.Parameters.AddWithValue("sqlDatabaseName", strDBName)
                dbcmd.Parameters.AddWithValue("prisatroAccountNum", strPRISATROAccount)
                dbcmd.Parameters.AddWithValue("usersAllowed", iUsers)
                ' The comparison is case-sensitive, so only exactly "Active" yields True.
                ' "active", "Inactive" or "Deleted" all store False.
                dbcmd.Parameters.AddWithValue("accountActive", IIf(strStatus = "Active", True, False)) 'hook to status change as well
                dbcmd.Parameters.AddWithValue("hostServer", strServer)
                dbcmd.Parameters.AddWithValue("AgencyName", strAgencyName)
                dbcmd.Parameters.AddWithValue("SQLServer", strServer)
                dbcmd.Parameters.AddWithValue("SQLPassword", strDBPass)
                dbcmd.Parameters.AddWithValue("FTPUserName", strFTPUser)
                dbcmd.Parameters.AddWithValue("FTPPassword", strFTPPass)
                dbcmd.Parameters.AddWithValue("FTPDirectory", strFTPDirectory)
                ' This Guid parse runs even on the id path, so an empty strGUID throws before
                ' ExecuteNonQuery runs.
                dbcmd.Parameters.AddWithValue("AccountGUID", New Guid(strGUID))
                dbcmd.Parameters.AddWithValue("Status", strStatus)

                dbcmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

#End Region ' Create New Database Web Methods

#Region " DB Createion and Deletion "

    ''' <summary>
    ''' Doubling a closing bracket keeps a name inside [ ] as one identifier. For example, a]b
    ''' becomes a]]b and is used as [a]]b].
    ''' </summary>
    Private Shared Function EscapeSqlName(name As String) As String
        Return Replace(name, "]", "]]")
    End Function

    ''' <summary>
    ''' Doubling single quotes keeps a value inside N'...' as one literal. For example, O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Shared Function EscapeSqlLiteral(value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Shared Function GetDeleteDatabaseQuery(strDBName As String, strDBUser As String) As String
        Return "DECLARE @SQL VARCHAR(8000) " & vbCrLf &
            "USE Master;" & vbCrLf &
            "IF EXISTS (SELECT [name] FROM Master..sysdatabases WHERE [name] = N'" & EscapeSqlLiteral(strDBName) & "')" & vbCrLf &
            "BEGIN" & vbCrLf &
            "    IF  EXISTS (SELECT * FROM sys.database_principals WHERE name = N'" & EscapeSqlLiteral(strDBUser) & "')" & vbCrLf &
            "    BEGIN" & vbCrLf &
            "        DROP USER [" & EscapeSqlName(strDBUser) & "]" & vbCrLf &
            "    END" & vbCrLf &
            "    IF  EXISTS (SELECT * FROM sys.server_principals WHERE name = N'" & EscapeSqlLiteral(strDBUser) & "')" & vbCrLf &
            "    BEGIN" & vbCrLf &
            "        DROP LOGIN [" & EscapeSqlName(strDBUser) & "]" & vbCrLf &
            "    END" & vbCrLf &
            "    SELECT @SQL=COALESCE(@SQL,'')+'Kill '+CAST(spid AS VARCHAR(10))+ '; ' " & vbCrLf &
            "        FROM sys.sysprocesses " & vbCrLf &
            "        WHERE DBID=DB_ID('" & EscapeSqlLiteral(strDBName) & "') " & vbCrLf &
            "    EXEC(@SQL)" & vbCrLf &
            "    DROP DATABASE [" & EscapeSqlName(strDBName) & "]" & vbCrLf &
            "END"
    End Function

    ''' <summary>
    ''' CREATE DATABASE runs whether or not the drop part found anything, so the result is always a
    ''' fresh empty database of that name.
    ''' </summary>
    Private Shared Function GetDeleteDatabaseAndCreateNewEmptyQuery(strDBName As String, strDBUser As String) As String
        Return GetDeleteDatabaseQuery(strDBName, strDBUser) & vbCrLf & "CREATE DATABASE [" & EscapeSqlName(strDBName) & "]"
    End Function

    ''' <summary>
    ''' The connection must already be open, and the whole drop-and-create text runs as one batch.
    ''' </summary>
    Private Sub CreateEmptyDB(ByRef dbconn As SqlConnection, strDBName As String, strDBUser As String)
        'Create new DB, overwriting existing if present
        Dim sqlstr As String = GetDeleteDatabaseAndCreateNewEmptyQuery(strDBName, strDBUser)
        Using dbObj As New SqlCommand(sqlstr, dbconn)
            dbObj.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' This uses the same drop batch as CreateEmptyDB but without the CREATE, so a missing database
    ''' leaves nothing to do and raises no error.
    ''' </summary>
    Private Sub DeleteDB(ByRef dbconn As SqlConnection, strDBName As String, strDBUser As String)
        'delete the users database
        Dim sqlstr As String = GetDeleteDatabaseQuery(strDBName, strDBUser)
        Using dbObj As New SqlCommand(sqlstr, dbconn)
            dbObj.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The batch creates a server login with password policy and expiration checks off and its
    ''' default database set to strDBName. It then maps a user in that database and adds it to
    ''' db_owner. The database must exist and no login of that name may exist when it runs.
    ''' </summary>
    Private Sub CreateDBUser(ByRef dbconn As SqlConnection, strDBName As String, strDBUser As String, strDBPass As String)
        Dim sqlstr As String = "USE [master] " & vbCrLf &
            "CREATE LOGIN [" & EscapeSqlName(strDBUser) & "] WITH PASSWORD=N'" & EscapeSqlLiteral(strDBPass) & "', DEFAULT_DATABASE=[" & EscapeSqlName(strDBName) & "], CHECK_EXPIRATION=OFF, CHECK_POLICY=OFF " & vbCrLf &
            "USE [" & EscapeSqlName(strDBName) & "] " & vbCrLf &
            "CREATE USER [" & EscapeSqlName(strDBUser) & "] FOR LOGIN [" & EscapeSqlName(strDBUser) & "] WITH DEFAULT_SCHEMA=[db_owner] " & vbCrLf &
            "USE [" & EscapeSqlName(strDBName) & "] " & vbCrLf &
            "EXEC sp_addrolemember N'db_owner', N'" & EscapeSqlLiteral(strDBUser) & "' "

        Using dbObj As New SqlCommand(sqlstr, dbconn)
            dbObj.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The creation script is loaded through a file URI resolved by Server.MapPath. It is cut into
    ''' batches at lines reading GO, because GO is a client-side separator that SQL Server does not
    ''' accept. Each batch gets its own USE prefix. For example, "CREATE TABLE a", "GO", "CREATE
    ''' TABLE b" runs as two commands.
    ''' </summary>
    Private Sub FillDB(ByRef dbconn As SqlConnection, dbname As String)
        Dim fileURI As New Uri(Server.MapPath("Scripts/ipdbcreate.sql"))
        Dim fileRequest As System.Net.WebRequest = System.Net.WebRequest.Create(fileURI)
        Using sr As New StreamReader(fileRequest.GetResponse.GetResponseStream)
            Do While Not sr.EndOfStream
                Dim sb As New Text.StringBuilder
                Dim dbObj As SqlCommand = dbconn.CreateCommand()
                sb.AppendFormat("USE [{0}];" & vbCrLf, EscapeSqlName(dbname))
                Do Until sr.EndOfStream
                    Dim sl As String = sr.ReadLine
                    ' Trim and ToUpper let "go" or "  GO  " split batches, but a line such as "GO
                    ' 5" is kept as SQL text.
                    If sl IsNot Nothing AndAlso sl.ToUpper.Trim.Equals("GO") Then
                        'End of this object, start again in the loop if There's more
                        Exit Do
                    End If
                    sb.AppendLine(sl)
                Loop

                dbObj.CommandText = sb.ToString
                ' A trailing GO followed only by blank lines leaves a batch that is just the USE
                ' statement, which runs without effect.
                dbObj.ExecuteNonQuery()
            Loop

        End Using
    End Sub

    Private Sub DropIPTables(ByRef dbconn As SqlConnection, strDBName As String)

        Dim sqlstr As String

        ' sp_MSforeachtable replaces ? with each user table's name in turn, so every table in the
        ' database is dropped.
        sqlstr = "use [" & EscapeSqlName(strDBName) & "];exec sp_MSforeachtable ""DROP TABLE ?"""
        Using dbObj As New SqlCommand(sqlstr, dbconn)
            dbObj.ExecuteNonQuery()
        End Using
    End Sub

#End Region ' DB Createion and Deletion

#Region " Supplemental File Migration "
    ''' <summary>
    ''' Retrieves config file and launches migration script. 
    ''' </summary>
    ''' <remarks></remarks>
    <WebMethod()>
    Public Sub MigrateSupplementalFiles(authKey As Guid, configXML As String)
        ' If we didn't throw an exception, then we're good to go on.
        AuthenticateWebCaller(authKey)

        ' The XML is turned into a ServerConfig, and its SQLServer and DatabaseName fields choose
        ' the target instance and database for every migration step.
        Dim config As BusinessObjects.ServerConfig = BusinessObjects.ServerConfig.FromXML(configXML)
        MigrateSupplementalFiles(config)
    End Sub

    ''' <summary>
    ''' Start DB transaction and run migration model.
    ''' </summary>
    ''' <param name="config"></param>
    ''' <remarks></remarks>
    Private Sub MigrateSupplementalFiles(config As BusinessObjects.ServerConfig)
        ' A new GUID is made for each run. The same value goes to the migration script and to each
        ' SELECT below, so only rows carrying this run's batchID are migrated.
        Dim batchID As Guid = Guid.NewGuid

        ' Start transaction
        Dim context As Object = SqlHelper.CreateContext(CreateDBConnectionStringIP(config.SQLServer, ""))
        ' DestroyContext runs in Finally whether or not CommitTransaction is reached, and any
        ' exception before the commit skips it.
        Try
            SqlHelper.BeginTransaction(context, IsolationLevel.ReadCommitted)

            ' The script runs first, and the reads that follow depend on rows in the same database
            ' carrying this run's batchID.
            RunMigrationScript(context, config, batchID)
            GetSigsandLogos(context, config, batchID)

            ' Move user files and insert as Supplemental. 
            Dim rdr As SqlClient.SqlDataReader = Nothing
            Try
                ' The LIKE patterns keep drive-letter paths such as C:\scans\a.jpg and UNC paths
                ' starting with two backslashes. Path.GetFileName then reduces C:\scans\a.jpg to
                ' a.jpg.
                rdr = SqlHelper.ExecuteReader(CreateDBConnectionStringIP(config.SQLServer, ""), CommandType.Text, String.Format("USE [{0}]; SELECT clientID, img, companyID, [description], scanDate FROM dbo.Images WITH (NOLOCK) WHERE (img LIKE '_:\%' OR img LIKE '\\%') AND batchID = @batchID;", EscapeSqlName(config.DatabaseName)), New SqlClient.SqlParameter("@batchID", batchID))
                If rdr.HasRows Then
                    While rdr.Read
                        ' A non-null, positive companyID makes the company the owner. Otherwise
                        ' the file is recorded under the row's clientID.
                        If Not IsDBNull(rdr.Item("companyID")) AndAlso rdr.Item("companyID") > 0 Then
                            InsertSupplemental(context, config, rdr.Item("companyID"), BusinessObjects.Supplemental.OwnerTypes.Company, BusinessObjects.Supplemental.ObjectTypes.Image, Path.GetFileName(rdr.Item("img").ToString), rdr.Item("description").ToString, rdr.Item("scanDate"))
                        Else
                            InsertSupplemental(context, config, rdr.Item("clientID"), BusinessObjects.Supplemental.OwnerTypes.Client, BusinessObjects.Supplemental.ObjectTypes.Image, Path.GetFileName(rdr.Item("img").ToString), rdr.Item("description").ToString, rdr.Item("scanDate"))
                        End If
                    End While
                End If
            Finally
                ' The reader is closed in Finally so its connection is released even when an
                ' insert throws midway.
                If rdr IsNot Nothing Then rdr.Close()
            End Try
            rdr = Nothing

            SqlHelper.CommitTransaction(context)
        Finally
            SqlHelper.DestroyContext(context)
        End Try
    End Sub

    ''' <summary>
    ''' Runs migration SQL script.
    ''' </summary>
    ''' <param name="context"></param>
    ''' <param name="config"></param>
    ''' <remarks></remarks>
    Private Sub RunMigrationScript(context As Object, config As BusinessObjects.ServerConfig, batchID As Guid)
        ' Unlike FillDB, the whole script is sent as one command with no GO splitting, so the
        ' script must not contain GO separator lines.
        Dim fileURI As New Uri(Server.MapPath("Scripts/Supplemental File Migration.sql"))
        Dim fileRequest As System.Net.WebRequest = System.Net.WebRequest.Create(fileURI)

        Dim sb As New StringBuilder

        Using sr As New StreamReader(fileRequest.GetResponse.GetResponseStream)
            ' The {0} placeholder is filled by String.Format when the command runs. The script
            ' must therefore contain no unescaped braces, or formatting throws before any SQL is
            ' sent.
            sb.Append("USE [{0}];")

            Dim s As String = String.Empty
            Do While Not sr.EndOfStream
                s = sr.ReadLine
                If s Is Nothing Then Exit Do

                sb.AppendLine(s)
            Loop
        End Using

        ' The script runs inside the caller's transaction context and receives the run's batch
        ' GUID as @batchID.
        SqlHelper.ExecuteNonQuery(context, CommandType.Text, String.Format(sb.ToString, EscapeSqlName(config.DatabaseName)), New SqlClient.SqlParameter("@batchID", batchID))
    End Sub

    ''' <summary>
    ''' Pulls signatures and logos and inserts them into tblSupplementals.
    ''' </summary>
    ''' <param name="context"></param>
    ''' <param name="config"></param>
    ''' <param name="batchID"></param>
    ''' <remarks></remarks>
    Private Sub GetSigsandLogos(context As Object, config As BusinessObjects.ServerConfig, batchID As Guid)
        ' Move Logos and insert as Supplemental. 
        Dim rdr As SqlClient.SqlDataReader = Nothing
        Try
            ' Logos are read for this batch only. Rows whose logo is NULL or empty are skipped,
            ' and each kept file is recorded under the Agency owner type with the current time.
            rdr = SqlHelper.ExecuteReader(CreateDBConnectionStringIP(config.SQLServer, ""), CommandType.Text, String.Format("USE [{0}]; SELECT agencyID, logo FROM dbo.agencyInfo WITH (NOLOCK) WHERE batchID = @batchID;", EscapeSqlName(config.DatabaseName)), New SqlClient.SqlParameter("@batchID", batchID))
            If rdr.HasRows Then
                While rdr.Read
                    If Not IsDBNull(rdr.Item("logo")) AndAlso Not String.IsNullOrEmpty(rdr.Item("logo")) Then
                        InsertSupplemental(context, config, rdr.Item("agencyID"), BusinessObjects.Supplemental.OwnerTypes.Agency, BusinessObjects.Supplemental.ObjectTypes.Logo, Path.GetFileName(rdr.Item("logo")), String.Empty, Now)
                    End If
                End While
            End If
        Finally
            If rdr IsNot Nothing Then rdr.Close()
        End Try
        rdr = Nothing

        ' Move Signature files and insert as Supplemental. 
        Try
            ' Signatures follow the same pattern as logos, but they are keyed by agentID and
            ' recorded under the GeneralUser owner type.
            rdr = SqlHelper.ExecuteReader(CreateDBConnectionStringIP(config.SQLServer, ""), CommandType.Text, String.Format("USE [{0}]; SELECT agentID, signPic FROM dbo.agentInfo WITH (NOLOCK) WHERE batchID = @batchID;", EscapeSqlName(config.DatabaseName)), New SqlClient.SqlParameter("@batchID", batchID))
            If rdr.HasRows Then
                While rdr.Read
                    If Not IsDBNull(rdr.Item("signPic")) AndAlso Not String.IsNullOrEmpty(rdr.Item("signPic")) Then
                        InsertSupplemental(context, config, rdr.Item("agentID"), BusinessObjects.Supplemental.OwnerTypes.GeneralUser, BusinessObjects.Supplemental.ObjectTypes.Signature, Path.GetFileName(rdr.Item("signPic")), String.Empty, Now)
                    End If
                End While
            End If
        Finally
            If rdr IsNot Nothing Then rdr.Close()
        End Try
        rdr = Nothing
    End Sub

    ''' <summary>
    ''' Inserts client supplemental files into remote tblSupplementals. 
    ''' </summary>
    ''' <param name="context"></param>
    ''' <param name="config"></param>
    ''' <param name="ownerID"></param>
    ''' <param name="fileName"></param>
    ''' <param name="description"></param>
    ''' <remarks></remarks>
    Private Sub InsertSupplemental(context As Object, config As BusinessObjects.ServerConfig, ownerID As Integer, ownerType As BusinessObjects.Supplemental.OwnerTypes, objectType As BusinessObjects.Supplemental.ObjectTypes, fileName As String, description As String, dateCreated As Date)
        ' The insert runs through the transaction context, so it is committed together with the
        ' migration script and the other inserts. All values, including the owner and object type
        ' enum values, travel as parameters rather than as text in the SQL.
        SqlHelper.ExecuteNonQuery(context, CommandType.Text, String.Format("USE [{0}]; INSERT INTO tblSupplementals (OwnerID, OwnerType, ObjectType, FileName, [Description], DateCreated) VALUES (@OwnerID, @OwnerType, @ObjectType, @FileName, @Description, @DateCreated);", EscapeSqlName(config.DatabaseName)), New SqlClient.SqlParameter("@OwnerID", ownerID), New SqlClient.SqlParameter("@OwnerType", ownerType), New SqlClient.SqlParameter("@ObjectType", objectType), New SqlClient.SqlParameter("@FileName", fileName), New SqlClient.SqlParameter("@Description", description), New SqlClient.SqlParameter("@DateCreated", dateCreated))
    End Sub
#End Region ' Migrate Supplemental Mangement Files
End Class
