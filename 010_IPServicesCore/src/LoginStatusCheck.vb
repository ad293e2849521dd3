' Checks or registers a client login session in the IPAdmin database and returns the outcome as a
' one-row table. The base constructor fills the incoming fields from a one-row DataTable. If an ID
' is present, CreateReturnDataTable pings that session through a stored procedure. Otherwise it
' reuses a matching active session, or inserts a new one if the license count allows or the
' account's support flag is set. Output columns come by reflection from the DBFieldMapping
' attributes on this class's and the base class's properties, so any new attributed property also
' becomes a returned column.
Imports System.Reflection
Imports SQLHelper

Public Class LoginStatusCheck
	Inherits LoginStatusIncomingParms

	<DBFieldMappingAttribute("InitialLoginTime")> _
	Public Property InitialLoginTime As DateTime

	<DBFieldMappingAttribute("LastCheckinTime")> _
	Public Property LastCheckinTime As DateTime

	<DBFieldMappingAttribute("KillSwitch")> _
	Public Property KillSwitch As Boolean

	<DBFieldMappingAttribute("LoginPingTimeSpan")> _
	Public Property LoginPingTimeSpan As Integer = 180

	<DBFieldMappingAttribute("ErrorMessage")> _
	Public Property ErrorMessage As String = "SUCCESS"

	<DBFieldMappingAttribute("Killer")> _
	Public Property Killer As String

	Public Sub New(dt As DataTable)
		' The base constructor maps only its own properties; the fields declared here keep their
		' defaults until CreateReturnDataTable runs.
		MyBase.New(dt)
	End Sub

    Public Function CreateReturnDataTable() As DataTable
        ' Any blank identity field, or a zero location or empty GUID, returns Nothing without
        ' contacting the database; IPLogin and Active are not part of this check.
        If ComputerName.Length < 1 OrElse IPLoginLocationID < 1 OrElse OSLogin.Length < 1 OrElse AgencyID.Length < 1 OrElse UniqueID = Guid.Empty Then
            Return Nothing
        End If
        Dim sqlContext As Object = Nothing
        Try
            ' This one context serves every query below and is released in the Finally block on
            ' every exit path.
            sqlContext = SqlHelper.CreateContext(Globals.CreateDBConnectionStringIP("IPA1", ""))
            Dim paramList As New List(Of SqlClient.SqlParameter)
            ' A positive ID means the client already holds a session row, so only a ping is
            ' needed.
            If Me.ID > 0 Then
                Dim loginPingRecordId As Integer = Me.ID
                Dim pActive As New SqlClient.SqlParameter("Active", SqlDbType.Bit) With {.Direction = ParameterDirection.Input, .Value = Me.Active}
                Dim pCheckinTime As New SqlClient.SqlParameter("CheckinTime", SqlDbType.DateTime) With {.Direction = ParameterDirection.Output}
                Dim pKilledBy As New SqlClient.SqlParameter("KilledBy", SqlDbType.VarChar) With {.Direction = ParameterDirection.Output, .Size = 250}
                Dim pKillSwitch As New SqlClient.SqlParameter("ShouldKill", SqlDbType.Bit) With {.Direction = ParameterDirection.Output}
                Dim pLoginID As New SqlClient.SqlParameter("LoginID", SqlDbType.Int) With {.Direction = ParameterDirection.Input, .Value = loginPingRecordId}
                ' Sent on the same context first so the stored procedure resolves in IPAdmin; the
                ' text queries prefix the same statement themselves.
                SqlHelper.ExecuteNonQuery(sqlContext, CommandType.Text, "USE IPAdmin;")
                ' The checkin time, kill flag and killer name come back through the output
                ' parameters rather than from the reader's rows.
                Using dr = SqlHelper.ExecuteReader(sqlContext, CommandType.StoredProcedure, "sp_LoginPing", pLoginID, pActive, pCheckinTime, pKillSwitch, pKilledBy)
                    Me.LastCheckinTime = CDate(pCheckinTime.Value)
                    Me.KillSwitch = CBool(pKillSwitch.Value)
                    Me.Killer = CStr(pKilledBy.Value)
                End Using
            Else
                ' With no ID, any active row matching all six identity values is reused, so a
                ' reconnecting client gets its old ID and does not use another license.
                Using dr = SqlHelper.ExecuteReader(sqlContext, CommandType.Text, "USE IPAdmin;SELECT ID, KillSwitch, Killer FROM tblLoginLog WITH (NOLOCK) WHERE Active = 1 AND  AgencyID = @aid AND UniqueID = @uid AND ComputerName = @cname AND OSLogin = @oslogin AND IPLogin = @iplogin AND IPLoginLocationID = @iplocid", New SqlClient.SqlParameter("aid", Me.AgencyID), New SqlClient.SqlParameter("uid", Me.UniqueID), New SqlClient.SqlParameter("cname", Me.ComputerName), New SqlClient.SqlParameter("oslogin", Me.OSLogin), New SqlClient.SqlParameter("iplogin", Me.IPLogin), New SqlClient.SqlParameter("iplocid", Me.IPLoginLocationID))
                    If dr.Read Then
                        Me.ID = CInt(dr("ID"))
                        Me.KillSwitch = CBool(dr("KillSwitch"))
                        ' A null Killer becomes "No Killer Named" here, while the ping path
                        ' converts it with CStr.
                        Me.Killer = DataConvert.ToString(dr("Killer"), "No Killer Named")
                    End If
                    dr.Close()
                End Using
                ' Queried whether or not a matching row was found, though only the new-session
                ' branch uses it.
                Dim supportFlagIsSet As Boolean = SupportFlagIsSetAccountUID(Me.AgencyID, Me.UniqueID)
                ' Still no ID after the lookup, so a new session row must be created.
                If Me.ID < 1 Then
                    Dim maxCount As Integer = SqlHelper.ExecuteScalar(sqlContext, CommandType.Text, "USE IPAdmin; SELECT usersAllowed FROM tblIPAccounts WITH (NOLOCK) WHERE prisatroAccountNum = @aid AND AccountGUID = @uid", New SqlClient.SqlParameter("aid", Me.AgencyID), New SqlClient.SqlParameter("uid", Me.UniqueID))
                    Dim loginCount As Integer = SqlHelper.ExecuteScalar(sqlContext, CommandType.Text, "USE IPAdmin; SELECT COUNT(1) FROM tblLoginLog WITH (NOLOCK) WHERE Active = 1 AND AgencyID = @aid AND UniqueID = @uid", New SqlClient.SqlParameter("aid", Me.AgencyID), New SqlClient.SqlParameter("uid", Me.UniqueID))
                    ' Example: usersAllowed 5 with 4 active rows gives 5 > 4, so the insert
                    ' proceeds; with 5 active rows it is refused unless the support flag is set,
                    ' which bypasses the limit.
                    If maxCount > loginCount OrElse supportFlagIsSet Then
                        paramList.Add(New SqlClient.SqlParameter("aid", Me.AgencyID))
                        paramList.Add(New SqlClient.SqlParameter("uid", Me.UniqueID))
                        paramList.Add(New SqlClient.SqlParameter("compname", Me.ComputerName))
                        paramList.Add(New SqlClient.SqlParameter("oslogin", Me.OSLogin))
                        paramList.Add(New SqlClient.SqlParameter("iplogin", Me.IPLogin))
                        paramList.Add(New SqlClient.SqlParameter("locationid", Me.IPLoginLocationID))
                        Try
                            ' One batch inserts the row and reads back the new identity and the
                            ' server's current time, so LastCheckinTime uses server time rather
                            ' than client time.
                            Using dr = SqlHelper.ExecuteReader(sqlContext, CommandType.Text, "USE IPAdmin; INSERT INTO tblLoginLog (AgencyID, UniqueID, ComputerName, OSLogin, IPLogin, IPLoginLocationID) VALUES(@aid, @uid, @compname, @oslogin, @iplogin, @locationid);SELECT SCOPE_IDENTITY() as ID, GETDATE() as CurrentTime;", paramList.ToArray)
                                If dr.Read Then
                                    Me.ID = CInt(dr("ID"))
                                    Me.LastCheckinTime = CDate(dr("CurrentTime"))
                                Else
                                    Me.ErrorMessage = "Unable to acquire login context id and time from server."
                                End If
                            End Using
                        Catch ex As Exception
                            ' Insert failures are stored in ErrorMessage instead of thrown, so the
                            ' caller still gets a table describing the failure.
                            Me.ErrorMessage = String.Format("Unable to acquire login context from server. Error: {0}", ex.Message)
                        End Try
                    Else
                        ' The refusal message reports maxCount, the account's usersAllowed value.
                        Me.ErrorMessage = String.Format("Unable to login. You have exceeded your license count. You currently own {0} licenses. Please contact your sales representative for additional licenses.", maxCount)
                    End If
                End If
            End If
            Dim returnTable As New DataTable("LoginPing")
            Dim prop As PropertyInfo
            Dim attrs() As DBFieldMappingAttribute
            ' First pass: one column per attributed property, named by the attribute's Field and
            ' typed by the property's type, inherited properties included.
            For Each prop In GetType(LoginStatusCheck).GetProperties
                attrs = CType(prop.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())
                If attrs.Count > 0 Then
                    returnTable.Columns.Add(New DataColumn(attrs(0).Field, prop.PropertyType))
                End If
            Next
            Dim dRow As DataRow = returnTable.NewRow
            For Each prop In GetType(LoginStatusCheck).GetProperties
                attrs = CType(prop.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())
                If attrs.Count > 0 Then
                    ' Second pass fills the single row by column name, so the order of the two
                    ' reflection passes does not matter.
                    dRow(attrs(0).Field) = prop.GetValue(Me, Nothing)
                End If
            Next
            returnTable.Rows.Add(dRow)
            Return returnTable
        Catch ex As Exception
            Throw ex
        Finally
            If sqlContext IsNot Nothing Then
                SqlHelper.DestroyContext(sqlContext)
            End If
        End Try
    End Function

	''' <summary>
	''' Wraps the result in a DataSet named LoginStatus.
	''' </summary>
	Public Function CreateReturnDataSet() As DataSet
		Dim returnSet As DataSet = New DataSet("LoginStatus")
		returnSet.Tables.Add(Me.CreateReturnDataTable)
		Return returnSet
	End Function

	''' <summary>
	''' Sets LastCheckinTime to server time and Active to the current value for the row with this
	''' ID, then returns that server time; it opens its own connection instead of a context.
	''' </summary>
	Private Function UpdateLastCheckin() As DateTime
        Dim dtNow As DateTime = CDate(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP("IPA1", ""), CommandType.Text, "USE IPAdmin; UPDATE tblLoginLog SET LastCheckinTime = GETDATE(), Active = @active WHERE ID = @id; SELECT GETDATE() as CurrentTime;", New SqlClient.SqlParameter("id", Me.ID), New SqlClient.SqlParameter("active", Me.Active)))
		Return dtNow
	End Function

	Public Shared Function SupportFlagIsSet(ByVal server As String, ByVal login As String) As Boolean
        ' Reads the support flag of the account whose sqlUserID equals login and whose
        ' accountActive is nonzero; the result is converted with CBool.
        Return CBool(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP("IPA1", ""), CommandType.Text, "USE [IPAdmin]; SELECT supportFlag FROM tblIPAccounts WITH (nolock) WHERE sqlUserID = @sqlUserID and accountActive <> 0", New SqlClient.SqlParameter("@sqlUserID", login)))
	End Function

	''' <summary>
	''' Keyed by account number and account GUID; CreateReturnDataTable uses this to let a new
	''' session skip the license limit.
	''' </summary>
	Public Shared Function SupportFlagIsSetAccountUID(ByVal AccountID As String, UniqueID As Guid) As Boolean
		Return CBool(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP("IPA1", ""), CommandType.Text, "USE IPAdmin; SELECT supportFlag FROM tblIPAccounts WITH (NOLOCK) WHERE prisatroAccountNum = @aid AND AccountGUID = @uid", New SqlClient.SqlParameter("aid", AccountID), New SqlClient.SqlParameter("uid", UniqueID)))
	End Function

	Public Shared Sub SetSupportFlag(ByVal AccountID As String, ByVal UniqueID As Guid, ByVal TurnOnSupport As Boolean)
		' Every tblIPAccounts row matching both the account number and the GUID gets the new flag
		' value.
		SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP("IPA1", ""), CommandType.Text, "USE IPAdmin; UPDATE tblIPAccounts SET supportFlag = @supportval WHERE prisatroAccountNum = @aid AND AccountGUID = @uid", New SqlClient.SqlParameter("supportval", TurnOnSupport), New SqlClient.SqlParameter("aid", AccountID), New SqlClient.SqlParameter("uid", UniqueID))
	End Sub
End Class
