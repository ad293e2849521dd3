' Exposes account, session and login-tracking checks as ASMX web methods. Every method but
' GetServerTime authenticates authKey through Globals.AuthenticateWebCaller; most configXML
' methods parse the XML into a ServerConfig first and authenticate in the overload they call.
' Admin queries run through SqlHelper on the IPA1 connection string, while queries against a
' customer server open a SqlHelper context that a Finally block destroys. Login-status and
' current-login work goes to Core.LoginStatusCheck and Core.CurrentLoginsCheck, and
' GetCurrentLoginsAndLocations joins those logins to agency addresses in memory.
Imports System.ComponentModel
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports PelvoDor.BusinessObjects
Imports PelvoDor.BusinessObjects.DataAccessLayer
Imports Microsoft.ApplicationBlocks.Data
Imports System.Data.SqlClient

<System.Web.Services.WebService(Namespace:="http://services.example/IPServices")> <System.Web.Services.WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> <ToolboxItem(False)> Public Class UserCheck
    Inherits System.Web.Services.WebService

    ''' <summary>
    ''' The web-facing overload only parses the ServerConfig XML and passes on its SQL server and
    ''' username; caller authentication happens inside the overload it calls.
    ''' </summary>
    <WebMethod()> _
    Public Function HasActiveAccountRecord(ByVal authKey As Guid, ByVal configXML As String) As Boolean
        Dim config As PelvoDor.BusinessObjects.ServerConfig
        config = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)

        Return HasActiveAccountRecord(authKey, config.SQLServerAndPort, config.SQLUsername)
    End Function


    ''' <summary>
    ''' Counts the tblIPAccounts rows for this login whose accountActive is non-zero; any count
    ''' above zero gives True, and zero gives False.
    ''' </summary>
    Public Function HasActiveAccountRecord(ByVal authKey As Guid, ByVal server As String, ByVal login As String) As Boolean
        Globals.AuthenticateWebCaller(authKey)
        Dim dbConnection As String = Globals.CreateDBConnectionStringIP("IPA1", "")

        Dim commandType As System.Data.CommandType = System.Data.CommandType.Text
        ' The statement selects IPAdmin itself with USE, because the connection string is built
        ' with an empty database name; NOLOCK lets the read see uncommitted rows.
        Dim commandText As String = "USE [IPAdmin]; SELECT COUNT(1) FROM tblIPAccounts WITH (nolock) WHERE sqlUserID = @sqlUserID and accountActive <> 0"
        Dim commandParams(0) As SqlParameter
        commandParams(0) = New SqlParameter("@sqlUserID", login)

        ' ExecuteScalar returns an Object holding the COUNT result, which is compared late-bound
        ' against zero.
        If SqlHelper.ExecuteScalar(dbConnection, commandType, commandText, commandParams) > 0 Then
            Return True
        Else : Return False
        End If

    End Function
    <WebMethod()> _
    Public Function GetMaxUserCount(ByVal authKey As Guid, ByVal configXML As String) As Integer
        Dim config As PelvoDor.BusinessObjects.ServerConfig
        config = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)

        Return GetMaxUserCount(authKey, config.SQLServerAndPort, config.SQLUsername)
    End Function

    ''' <summary>
    ''' Returns usersAllowed from the first active account row for the login. With no matching row
    ''' ExecuteScalar yields Nothing and CInt turns that into 0; a NULL usersAllowed arrives as
    ''' DBNull, which CInt cannot convert, so the call throws.
    ''' </summary>
    Public Function GetMaxUserCount(ByVal authKey As Guid, ByVal server As String, ByVal login As String) As Integer

        Globals.AuthenticateWebCaller(authKey)
        Dim dbConnection As String = Globals.CreateDBConnectionStringIP("IPA1", "")

        Dim commandType As System.Data.CommandType = System.Data.CommandType.Text
        Dim commandText As String = "USE [IPAdmin]; SELECT usersAllowed FROM tblIPAccounts WITH (nolock) WHERE sqlUserID = @sqlUserID and accountActive <> 0"
        Dim commandParams(0) As SqlParameter
        commandParams(0) = New SqlParameter("@sqlUserID", login)

        Return CInt(SqlHelper.ExecuteScalar(dbConnection, commandType, commandText, commandParams))
    End Function

    <WebMethod()> _
    Public Function GetServerTime(authKey As Guid) As Date
        ' Reads the clock of the SQL server behind IPA1 through GETDATE, so the value reflects
        ' that server's time and time zone, not the web server's.
        Dim ConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1", "")
        Dim CommandType As CommandType = CommandType.Text
        Dim CommandText As String = "USE IPAdmin; SELECT GETDATE()"
        Dim CommandParams() As SqlClient.SqlParameter = {}
        Dim ServerTime As Date = SqlHelper.ExecuteScalar(ConnectionString, CommandType, CommandText, CommandParams)

        Return ServerTime
    End Function

    <WebMethod()> _
    Public Sub SetSupportFlag(ByVal authKey As Guid, ByVal AccountID As String, ByVal UniqueID As Guid, ByVal TurnOnSupport As Boolean)
        Globals.AuthenticateWebCaller(authKey)
        Core.LoginStatusCheck.SetSupportFlag(AccountID, UniqueID, True)
    End Sub

    <WebMethod()> _
    Public Function SupportFlagIsSetAccountUID(ByVal authKey As Guid, ByVal AccountID As String, ByVal UniqueID As Guid) As Boolean
        Globals.AuthenticateWebCaller(authKey)
        Return Core.LoginStatusCheck.SupportFlagIsSetAccountUID(AccountID, UniqueID)
    End Function

    <WebMethod()> _
    Public Function SupportFlagIsSet(authKey As Guid, configXML As String) As Boolean
        ' Authenticates before parsing the XML, then checks the support flag by configured server
        ' and SQL username rather than by account ID.
        Globals.AuthenticateWebCaller(authKey)

        Dim config As PelvoDor.BusinessObjects.ServerConfig
        config = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)

        Return Core.LoginStatusCheck.SupportFlagIsSet(config.SQLServerAndPort, config.SQLUsername)
    End Function

    <WebMethod()> _
    Public Function GetCurrentUserList(ByVal authKey As Guid, ByVal configXML As String) As System.Collections.Generic.List(Of String)
        Dim config As PelvoDor.BusinessObjects.ServerConfig
        config = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)

        Return GetCurrentUserList(authKey, config.SQLServerAndPort, config.SQLUsername)
    End Function

    ''' <summary>
    ''' Despite the list's name, the result holds host names: one entry for each distinct machine
    ''' with a session open under the given SQL login on that server.
    ''' </summary>
    Public Function GetCurrentUserList(ByVal authKey As Guid, ByVal server As String, ByVal login As String) As System.Collections.Generic.List(Of String)
        Globals.AuthenticateWebCaller(authKey)
        ' Spaces are removed before ConvertServerName, then port 1855 is appended unless already
        ' present: a converted name X becomes "X,1855", while "X,1855" is left as is.
        server = Globals.ConvertServerName(server.Replace(" ", String.Empty))
        server = server & If(Not server.EndsWith(",1855"), ",1855", String.Empty)
        Dim Usernames As New System.Collections.Generic.List(Of String)


        ' Starts as Nothing so that Finally destroys the context only if CreateContext succeeded.
        Dim hDBConnection = Nothing
        Try
            hDBConnection = SqlHelper.CreateContext(server)
            Dim commandType As System.Data.CommandType = System.Data.CommandType.Text
            ' DISTINCT collapses several connections from one host into a single entry, and
            ' sessions whose host name is IPF1 are left out.
            Dim commandText As String = "USE master;SELECT DISTINCT hostname FROM sysprocesses WITH (nolock) WHERE loginame = @loginame AND hostname <> 'IPF1'"
            Dim commandParams(0) As SqlParameter
            commandParams(0) = New SqlParameter("@loginame", login)
            Using drConnections As SqlDataReader = SqlHelper.ExecuteReader(hDBConnection, commandType, commandText, commandParams)
                ' When no session matches, the empty list is returned rather than Nothing.
                If (drConnections.HasRows) Then
                    While drConnections.Read()
                        Usernames.Add(drConnections("hostname"))
                    End While

                    drConnections.Close()

                End If
            End Using
        Catch ex As Exception
            ' Throw ex restarts the stack trace at this line; Finally still runs, so the context
            ' is released on failure.
            Throw ex
        Finally
            If Not hDBConnection Is Nothing Then
                SqlHelper.DestroyContext(hDBConnection)
            End If
        End Try

        Return Usernames

    End Function

    <WebMethod()> _
    Public Function LoginPing(ByVal authKey As Guid, ByVal LoginData As DataTable) As DataSet
        Globals.AuthenticateWebCaller(authKey)

        ' The constructor takes the caller's login table and CreateReturnDataSet builds the reply
        ' from it, after authentication has passed.
        Dim ls As New Core.LoginStatusCheck(LoginData)

        Return ls.CreateReturnDataSet()
    End Function

    <WebMethod()> _
    Public Function GetCurrentLogins(ByVal authKey As Guid, ByVal AccountID As String, ByVal UniqueID As Guid) As DataSet
        Globals.AuthenticateWebCaller(authKey)
        ' AccountID and UniqueID are copied onto an AccountInfo.c instance, the form
        ' CurrentLoginsCheck takes.
        Dim AccountInfo As New IPCoreLib.AccountInfo.c
        AccountInfo.AccountID = AccountID
        AccountInfo.UniqueID = UniqueID

        Dim clc As New Core.CurrentLoginsCheck(AccountInfo)

        Return clc.GetCurrentLoginDetails()
    End Function

    <WebMethod()> _
    Public Function KillLogin(ByVal authKey As Guid, ByVal AccountID As String, ByVal UniqueID As Guid, ByVal ComputerName As String, ByVal OSLogin As String, ByVal IPLogin As String, ByVal ID As Integer, ByVal Killer As String) As Integer
        Globals.AuthenticateWebCaller(authKey)

        Dim ConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1", "IPAdmin")
        Dim CommandType As CommandType = CommandType.Text
        ' Marks one tblLoginLog row for termination by setting KillSwitch and recording Killer.
        ' Every identifying column must match, so a stale ID or a mismatched computer or login
        ' name updates nothing and the method returns 0 rows affected.
        Dim CommandText As String = "USE IPAdmin; UPDATE tblLoginLog SET KillSwitch = 1, Killer = @killer WHERE ID = @id AND AgencyID = @aid AND UniqueID = @uid AND ComputerName = @compname AND OSLogin = @oslogin AND IPLogin = @iplogin"
        Dim CommandParams() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("killer", Killer),
                                                         New SqlClient.SqlParameter("id", ID),
                                                         New SqlClient.SqlParameter("aid", AccountID),
                                                         New SqlClient.SqlParameter("uid", UniqueID),
                                                         New SqlClient.SqlParameter("compname", ComputerName),
                                                         New SqlClient.SqlParameter("oslogin", OSLogin),
                                                         New SqlClient.SqlParameter("iplogin", IPLogin)}

        Return SqlHelper.ExecuteNonQuery(ConnectionString, CommandType, CommandText, CommandParams)

    End Function

    <WebMethod()> _
    Public Function GetCurrentLoginsAndLocations(ByVal authKey As Guid, ByVal AccountID As String, ByVal UniqueID As Guid) As DataSet
        Globals.AuthenticateWebCaller(authKey)
        Dim AccountInfo As New IPCoreLib.AccountInfo.c
        AccountInfo.AccountID = AccountID
        AccountInfo.UniqueID = UniqueID

        Dim Config As New IPConfiguration
        ' The account's ServerConfig locates its own database, which holds the agency addresses
        ' used to label each login.
        Dim Configuration As PelvoDor.BusinessObjects.ServerConfig = Config.GetConfiguration(authKey, AccountInfo)

        Dim clc As New Core.CurrentLoginsCheck(AccountInfo)

        Dim Logins As DataSet = clc.GetCurrentLoginDetails()

        ' The location column is added before the lookups so that every row can be filled, either
        ' with an address or with error text.
        Logins.Tables(0).Columns.Add(New DataColumn("IPLoginLocation", GetType(String)))

        Dim UserLocations As New DataSet
        UserLocations.Tables.Add(New DataTable("Locations"))
        Dim hDBConnection = Nothing

        Dim Connection As String = Globals.CreateDBConnectionStringIP(Configuration.SQLServer, "")
        Try
            hDBConnection = SqlHelper.CreateContext(Configuration.ConnectionString)
            ' Closing brackets in the database name are doubled so it stays inside the [ ]
            ' quoting: a name a]b becomes [a]]b].
            Using drLocations As SqlDataReader = SqlHelper.ExecuteReader(hDBConnection, CommandType.Text,
                                                                         String.Concat("USE [", Configuration.DatabaseName.Replace("]", "]]"), "]; SELECT agencyID, agencyAddressLine1 FROM agencyInfo WITH (NOLOCK);"))
                ' All agency IDs and first address lines are loaded into memory once, so each
                ' login row is matched without another query.
                UserLocations.Tables(0).Load(drLocations)
            End Using
        Catch ex As Exception
            Throw ex
        Finally
            If Not hDBConnection Is Nothing Then
                SqlHelper.DestroyContext(hDBConnection)
            End If
        End Try

        ' Each row is matched by filter text such as "agencyID = 5" for an IPLoginLocationID of 5.
        ' When no agency matches, indexing (0) throws, as does a filter that cannot be parsed; the
        ' catch writes the message into that row, so one bad row does not fail the whole response.
        For Each l In Logins.Tables(0).Rows
            Try
                l.Item("IPLoginLocation") = UserLocations.Tables(0).Select("agencyID = " & l.Item("IPLoginLocationID"))(0).Item("agencyAddressLine1")
            Catch ex As Exception
                l.Item("IPLoginLocation") = String.Format("Acquisition Error: {0}", ex.Message)
            End Try
        Next
        Return Logins

    End Function

End Class
