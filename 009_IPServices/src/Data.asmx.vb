' Exposes SOAP web methods that read and write payment, check, commission, endorsement, client,
' company and supplemental data in a SQL Server database chosen on each call. Most operations come
' in pairs. The WebMethod overload parses a PelvoDor ServerConfig from configXML and passes its
' SQLServerAndPort and DatabaseName to a plain overload. That overload calls
' Globals.AuthenticateWebCaller, rejects empty connection data and then runs SQL. Every SQL batch
' written in this class starts with USE and a bracketed database name from NormalizeDBName, so the
' target database is picked inside the batch itself. The remaining methods turn the config into an
' IPSystem and delegate to persistence or loader classes, and no state is kept between calls.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports IPCoreLib
Imports IPServices.Core
Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' Only one overload in each pair has WebMethod, so the SOAP contract has one operation per name.
''' The plain overloads can be called only from .NET code.
''' </summary>
<System.ComponentModel.ToolboxItem(False)> _
<WebService(Namespace:="http://services.example/data")> _
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
Public Class Data
    Inherits System.Web.Services.WebService

    <WebMethod()> _
    Public Function GetSupplementals(auth As String, ipconfig As IPSystem, filter As SupplementalDbFilter) As List(Of Supplemental)
        ' The caller is authenticated before any persistence call is made.
        Globals.AuthenticateWebCaller(auth)

        Return SupplementalSqlDbPersistence.LoadSupplementals(ipconfig, filter)
    End Function

    <WebMethod()> _
    Public Function SaveSupplemental(auth As String, ipconfig As IPSystem, supplemental As Supplemental) As Supplemental
        Globals.AuthenticateWebCaller(auth)

        ' The value returned by Save is written back onto the object the caller sent, and that
        ' same object is returned. The client therefore gets its record back with RecordID filled
        ' in.
        supplemental.RecordID = SupplementalSqlDbPersistence.Save(ipconfig, supplemental)
        Return supplemental
    End Function

    <WebMethod()> _
    Public Function SaveSupplementalOnly(auth As String, ipconfig As IPSystem, supplemental As Supplemental) As Supplemental
        Globals.AuthenticateWebCaller(auth)

        ' This is the same round trip as SaveSupplemental, but it goes through SaveOnly. Whatever
        ' separates the two saves lives in SupplementalSqlDbPersistence.
        supplemental.RecordID = SupplementalSqlDbPersistence.SaveOnly(ipconfig, supplemental)
        Return supplemental
    End Function


    <WebMethod()> _
    Public Function GetPaymentMethods(authKey As Guid, configXML As String) As List(Of String)
        ' configXML is parsed before the auth key is checked. A malformed configuration therefore
        ' fails inside FromXML before authentication runs.
        Dim sConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Return GetPaymentMethods(authKey, sConfig.SQLServerAndPort, sConfig.DatabaseName)
    End Function
    ''' <summary>
    ''' This plain overload does the work and has no WebMethod attribute, so SOAP clients reach it
    ''' only through the configXML overload above.
    ''' </summary>
    Public Function GetPaymentMethods(authKey As Guid, strServer As String, strDBName As String) As List(Of String)
        Globals.AuthenticateWebCaller(authKey)

        ' A missing server or database name stops the call before any connection is built.
        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        Dim paymentMethods As List(Of String) = New List(Of String)

        ' The name is bracketed before it goes into USE. For example, a name like my]db becomes
        ' [my]]db].
        strDBName = NormalizeDBName(strDBName)
        Using conn As SqlConnection = New SqlConnection(Globals.CreateDBConnectionStringIP(strServer, ""))
            conn.Open()
            Using cmd As SqlCommand = conn.CreateCommand()
                ' DISTINCT collapses repeated methods, so each payMethod value appears once.
                ' NOLOCK reads without shared locks, so the list can reflect rows that are not yet
                ' committed.
                cmd.CommandText = String.Format("USE {0};SELECT DISTINCT payMethod FROM paymentInfo WITH (NOLOCK);", strDBName)
                Using reader As SqlDataReader = cmd.ExecuteReader
                    While reader.Read
                        paymentMethods.Add(CType(reader.Item("payMethod"), String))
                    End While
                End Using
            End Using
        End Using

        ' An empty table gives an empty list here, not Nothing, unlike the name lookups below.
        Return paymentMethods
    End Function

    <WebMethod()> _
    Public Function GetClientNamesByPolicyActiveDate(authKey As Guid, configXML As String, startDate As Date, endDate As Date) As List(Of String)
        Dim sConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Return GetClientNamesByPolicyActiveDate(authKey, sConfig.SQLServerAndPort, sConfig.DatabaseName, startDate, endDate)
    End Function
    ''' <summary>
    ''' A policy is returned when its active period overlaps the requested range.
    ''' </summary>
    Public Function GetClientNamesByPolicyActiveDate(authKey As Guid, strServer As String, strDBName As String, dStartDate As Date, dEndDate As Date) As List(Of String)
        Globals.AuthenticateWebCaller(authKey)

        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        Dim laNames As List(Of String) = New List(Of String)

        strDBName = NormalizeDBName(strDBName)
        Using theConn As SqlConnection = New SqlConnection(Globals.CreateDBConnectionStringIP(strServer, ""))
            theConn.Open()
            Using theCmd As SqlCommand = theConn.CreateCommand()
                ' The overlap test is effective date on or before the range end and expiry on or
                ' after the range start. For a range of day 10 to day 20, a policy running day 5
                ' to day 12 matches, but one starting on day 21 does not.
                theCmd.CommandText = String.Format("USE {0};SELECT applicantName FROM clientInfo WITH (NOLOCK) WHERE policyEffDate <= @enddate AND policyExpDate >= @startdate;", strDBName)
                ' SqlClient accepts parameter names without the @ prefix, so startdate binds to
                ' @startdate in the text.
                theCmd.Parameters.Add(New SqlClient.SqlParameter("startdate", dStartDate))
                theCmd.Parameters.Add(New SqlClient.SqlParameter("enddate", dEndDate))
                Using theReader As SqlDataReader = theCmd.ExecuteReader()
                    If theReader.HasRows Then
                        While theReader.Read
                            laNames.Add(CType(theReader.Item("applicantName"), String))
                        End While
                    End If
                End Using
            End Using
        End Using

        ' No matching policies gives Nothing rather than an empty list, so callers must check for
        ' null before iterating.
        If laNames.Count > 0 Then
            Return laNames
        Else
            Return Nothing
        End If
    End Function

    <WebMethod()> _
    Public Function GetCompanyNames(authKey As Guid, configXML As String) As List(Of String)
        Dim sConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Return GetCompanyNames(authKey, sConfig.SQLServerAndPort, sConfig.DatabaseName)
    End Function
    ''' <summary>
    ''' Lists coName from every companyInfo row without DISTINCT, so repeated names come back
    ''' repeated.
    ''' </summary>
    Public Function GetCompanyNames(authKey As Guid, strServer As String, strDBName As String) As List(Of String)
        Globals.AuthenticateWebCaller(authKey)

        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        Dim laNames As List(Of String) = New List(Of String)

        ' The database name is normalized after validation, because NormalizeDBName calls Contains
        ' on it and would fail on Nothing.
        strDBName = NormalizeDBName(strDBName)
        Using theConn As SqlConnection = New SqlConnection(Globals.CreateDBConnectionStringIP(strServer, ""))
            theConn.Open()
            Using theCmd As SqlCommand = theConn.CreateCommand()
                theCmd.CommandText = String.Format("USE {0};SELECT coName FROM companyInfo WITH (NOLOCK);", strDBName)
                Using theReader As SqlDataReader = theCmd.ExecuteReader()
                    If theReader.HasRows Then
                        While theReader.Read
                            laNames.Add(CType(theReader.Item("coName"), String))
                        End While
                    End If
                End Using
            End Using
        End Using

        ' An empty companyInfo table gives Nothing, the same convention as
        ' GetClientNamesByPolicyActiveDate.
        If laNames.Count > 0 Then
            Return laNames
        Else
            Return Nothing
        End If
    End Function

    <WebMethod()> _
    Public Function GetEndorsementHistory(authKey As Guid, configXML As String, ByVal criteria() As IPCriteria) As DataTable
        Dim theConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Return GetEndorsementHistory(authKey, theConfig.SQLServerAndPort, theConfig.DatabaseName, criteria)
    End Function
    ''' <summary>
    ''' Returns Endorsement rows whose columns equal every key/value pair in criteria, or Nothing
    ''' when no row matches.
    ''' </summary>
    Public Function GetEndorsementHistory(authKey As Guid, strServer As String, strDBName As String, ByVal criteria() As IPCriteria) As DataTable
        Globals.AuthenticateWebCaller(authKey)

        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        strDBName = NormalizeDBName(strDBName)
        ' FillDataTable receives the already-bracketed database name and the literal table name
        ' Endorsement.
        Return FillDataTable(strServer, strDBName, "Endorsement", criteria)
    End Function

    <WebMethod()> _
    Public Function SaveEndorsement(authKey As Guid, configXML As String, policyID As Integer, policyType As Integer, table As DataTable) As Integer
        Dim theConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Return SaveEndorsement(authKey, theConfig.SQLServerAndPort, theConfig.DatabaseName, policyID, policyType, table)
    End Function
    ''' <summary>
    ''' Saves the first row of dt as an Endorsement record and returns its endID. The id is new for
    ''' an insert and the existing one for an update.
    ''' </summary>
    Public Function SaveEndorsement(authKey As Guid, strServer As String, strDBName As String, iPolicyID As Integer, iPolicyType As Integer, dt As DataTable) As Integer
        Globals.AuthenticateWebCaller(authKey)

        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If
        ' Zero or negative policy IDs are rejected before the DataTable is read.
        If iPolicyID <= 0 Then
            Throw New Exception("Invalid policy ID")
        End If

        Dim sSQL As String = String.Empty
        Dim params As List(Of SqlParameter) = New List(Of SqlParameter)
        ' Only Rows(0) is saved, and any further rows are ignored. An empty table makes this index
        ' throw.
        Dim dr As DataRow = dt.Rows(0)
        Dim iRet As Integer = 0

        strDBName = NormalizeDBName(strDBName)
        ' An id of 0 or -1 marks a new endorsement: the batch inserts and then returns the new
        ' identity through SELECT @@IDENTITY. Any other id updates the row with that endID.
        If 0 = dr.Item("id") OrElse -1 = dr.Item("id") Then
            sSQL = String.Format("USE {0};INSERT INTO Endorsement (clientID,endDate,endType,premiumChange,Memo) VALUES (@cid,@enddate,@endType,@pc,@memo);SELECT @@IDENTITY;", strDBName)
        Else
            sSQL = String.Format("USE {0};UPDATE Endorsement SET clientID = @cid, endDate = @enddate, endType = @endType, premiumChange = @pc, [Memo]=@memo WHERE endID = @id;", strDBName)
            params.Add(New SqlParameter("id", dr.Item("id")))
            ' iRet also serves as the mode flag. It stays 0 for an insert and holds the existing
            ' id for an update, and it is tested again before execution.
            iRet = CInt(dr.Item("id"))
        End If

        ' The adjusted date is written back into the caller's row, so the enddate parameter built
        ' next carries the value returned by SQLFixDate.
        dr.Item("enddate") = IPCoreLib.DataConvert.SQLFixDate(CDate(dr.Item("enddate")))

        params.Add(New SqlParameter("cid", dr.Item("clientID")))
        params.Add(New SqlParameter("enddate", dr.Item("enddate")))
        ' Row column lookups here are not case-sensitive, so endtype reaches an endType column.
        params.Add(New SqlParameter("endType", dr.Item("endtype")))
        params.Add(New SqlParameter("pc", dr.Item("PremiumChange")))
        params.Add(New SqlParameter("memo", dr.Item("memo")))

        If 0 = iRet Then
            ' For an insert, ExecuteScalar yields the @@IDENTITY value and CInt turns it into the
            ' Integer returned. For example, a new identity of 1042 returns 1042.
            iRet = CInt(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP(strServer, ""), CommandType.Text, sSQL, params.ToArray()))
        Else
            ' For an update, no value is read back, and the id taken from the row is returned.
            SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(strServer, ""), CommandType.Text, sSQL, params.ToArray())
        End If

        Return iRet
    End Function


    <WebMethod()> _
    Public Function GetCommissions(authKey As Guid, configXML As String, ByVal criteria() As IPCriteria) As DataTable
        Dim theConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Return GetCommissions(authKey, theConfig.SQLServerAndPort, theConfig.DatabaseName, criteria)
    End Function
    ''' <summary>
    ''' Returns Commissions rows matching every criterion through FillDataTable, or Nothing when
    ''' none match.
    ''' </summary>
    Public Function GetCommissions(authKey As Guid, strServer As String, strDBName As String, ByVal criteria() As IPCriteria) As DataTable
        Globals.AuthenticateWebCaller(authKey)

        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        strDBName = NormalizeDBName(strDBName)
        Return FillDataTable(strServer, strDBName, "Commissions", criteria)
    End Function

    <WebMethod()> _
    Public Function GetAgent(ByVal authKey As String, ByVal configXML As String, ByVal ID As Integer) As Agent
        ' Authentication happens before the config is parsed here, the reverse of the paired
        ' methods.
        Globals.AuthenticateWebCaller(authKey)

        Dim loadedAgent As Agent
        Dim theConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        ' The parsed ServerConfig is converted to an IPSystem, because AgentSqlDbPersistence works
        ' with that type rather than with server and database strings.
        Dim IPCfg As IPSystem = Globals.CreateIIPSystemFromServerConfig(theConfig)
        loadedAgent = AgentSqlDbPersistence.Load(IPCfg, ID)
        Return loadedAgent
    End Function

    <WebMethod()> _
    Public Function InsertOrUpdateCommission(authKey As String, configXML As String, commission As Commission) As Integer
        Globals.AuthenticateWebCaller(authKey)
        ' Column names and types mirror the keys SaveCommission reads from dr.Item. Renaming one
        ' here without changing it there would break the save.
        Dim table As DataTable = New DataTable("newcomm")
        table.Columns.Add("id", GetType(Integer))
        table.Columns.Add("date", GetType(Date))
        table.Columns.Add("clientID", GetType(Integer))
        table.Columns.Add("companyID", GetType(Integer))
        table.Columns.Add("Transaction", GetType(String))
        table.Columns.Add("premium", GetType(Double))
        table.Columns.Add("commission", GetType(Double))
        table.Columns.Add("paid", GetType(Boolean))
        table.Columns.Add("rec", GetType(Boolean))
        table.Columns.Add("pdDate", GetType(Date))
        table.Columns.Add("pdCheckNum", GetType(String))
        table.Columns.Add("Notes", GetType(String))
        table.Columns.Add("endID", GetType(Integer))
        table.Columns.Add("agentID", GetType(Integer))
        table.Columns.Add("pdAmount", GetType(Double))
        table.Columns.Add("initialCommission", GetType(Boolean))


        Dim row As DataRow = table.NewRow()
        ' The Commission's ID decides insert or update downstream: 0 or -1 inserts, and any other
        ' value updates that comID.
        row("id") = commission.ID
        row("date") = commission.CommissionDate
        ' Commission.PolicyID fills the clientID column, which SaveCommission writes to
        ' Commissions.clientID.
        row("clientID") = commission.PolicyID
        row("companyID") = commission.CompanyID
        row("Transaction") = commission.Transaction
        row("premium") = commission.Premium
        row("commission") = commission.Commission
        row("paid") = commission.CommissionPaid
        row("rec") = commission.CommissionReconciled
        row("pdDate") = commission.CommissionPaidDate
        row("pdCheckNum") = commission.CommissionPaidCheckNumber
        row("Notes") = commission.Notes
        row("endID") = commission.EndorsementID
        row("agentID") = commission.AgentID
        row("pdAmount") = commission.AmountPaid
        row("initialCommission") = commission.IsInitialCommission
        table.Rows.Add(row)
        ' The string key is parsed into a Guid for the DataTable overload, and that overload
        ' authenticates again. A string that is not a GUID makes New Guid throw after the first
        ' authentication has already run.
        Return SaveCommission(New Guid(authKey), configXML, table)
    End Function

    <WebMethod()> _
    Public Function SaveCommission(authKey As Guid, configXML As String, table As DataTable) As Integer
        Dim theConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Return SaveCommission(authKey, theConfig.SQLServerAndPort, theConfig.DatabaseName, table)
    End Function
    ''' <summary>
    ''' Saves Rows(0) of dt into Commissions and returns the comID. The id is new for an insert and
    ''' the existing one for an update.
    ''' </summary>
    Public Function SaveCommission(authKey As Guid, strServer As String, strDBName As String, dt As DataTable) As Integer
        Globals.AuthenticateWebCaller(authKey)
        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        strDBName = NormalizeDBName(strDBName)
        Dim sSQL As String = String.Empty
        Dim params As List(Of SqlParameter) = New List(Of SqlParameter)
        Dim dr As DataRow = dt.Rows(0)
        Dim iRet As Integer = 0

        ' As in SaveEndorsement, an id of 0 or -1 means insert and returns the new identity. Any
        ' other id means an update of that comID.
        If 0 = dr.Item("id") OrElse -1 = dr.Item("id") Then
            sSQL = String.Format("USE {0};INSERT INTO Commissions ([date],clientID,companyID,[Transaction],premium,commission,paid,rec,pdDate,pdCheckNum,Notes,endID,agentID,pdAmount,initialCommission) VALUES (@date,@clientID,@companyID,@Transaction,@premium,@commission,@paid,@rec,@pdDate,@pdCheckNum,@Notes,@endID,@agentID,@pdAmount,@initialCommission);SELECT @@IDENTITY;", strDBName)
        Else
            sSQL = String.Format("USE {0};UPDATE Commissions SET [date]=@date,clientID=@clientID,companyID=@companyID,[Transaction]=@Transaction,premium=@premium,commission=@commission,paid=@paid,rec=@rec,pdDate=@pdDate,pdCheckNum=@pdCheckNum,Notes=@Notes,endID=@endID,agentID=@agentID,pdAmount=@pdAmount,initialCommission=@initialCommission WHERE comID = @id;", strDBName)
            params.Add(New SqlParameter("id", dr.Item("id")))
            ' A nonzero iRet tells the execution step below to run a non-query instead of reading
            ' back an identity.
            iRet = CInt(dr.Item("id"))
        End If

        ' Both dates pass through SQLFixDate and are stored back into the row before the
        ' parameters read them.
        dr.Item("date") = IPCoreLib.DataConvert.SQLFixDate(CDate(dr.Item("date")))
        ' pddate finds the pdDate column because DataRow column lookup falls back to a
        ' case-insensitive match.
        dr.Item("pddate") = IPCoreLib.DataConvert.SQLFixDate(CDate(dr.Item("pddate")))

        If Not Double.IsInfinity(CDbl(dr.Item("premium"))) AndAlso Not Double.IsNaN(CDbl(dr.Item("premium"))) AndAlso
           Not Double.IsNegativeInfinity(CDbl(dr.Item("premium"))) AndAlso IsNumeric(dr.Item("premium")) Then
            dr.Item("premium") = IPCoreLib.DataConvert.ToDouble(dr.Item("premium"), 0.0)
        Else
            dr.Item("premium") = 0.0
        End If

        dr.Item("commission") = IPCoreLib.DataConvert.ToDouble(dr.Item("commission"), 0.0)
        dr.Item("pdAmount") = IPCoreLib.DataConvert.ToDouble(dr.Item("pdAmount"), 0.0)

        ' Every parameter reads from the row after the date and amount adjustments above, so those
        ' adjustments must come first.
        params.Add(New SqlParameter("date", dr.Item("date")))
        params.Add(New SqlParameter("clientID", dr.Item("clientID")))
        params.Add(New SqlParameter("companyID", dr.Item("companyID")))
        params.Add(New SqlParameter("Transaction", dr.Item("Transaction")))
        params.Add(New SqlParameter("premium", dr.Item("premium")))
        params.Add(New SqlParameter("commission", dr.Item("commission")))
        params.Add(New SqlParameter("paid", dr.Item("paid")))
        params.Add(New SqlParameter("rec", dr.Item("rec")))
        params.Add(New SqlParameter("pdDate", dr.Item("pdDate")))
        params.Add(New SqlParameter("pdCheckNum", dr.Item("pdCheckNum")))
        params.Add(New SqlParameter("Notes", dr.Item("Notes")))
        params.Add(New SqlParameter("endID", dr.Item("endID")))
        params.Add(New SqlParameter("agentID", dr.Item("agentID")))
        params.Add(New SqlParameter("pdAmount", dr.Item("pdAmount")))
        params.Add(New SqlParameter("initialCommission", dr.Item("initialCommission")))

        If 0 = iRet Then
            iRet = CInt(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP(strServer, ""), CommandType.Text, sSQL, params.ToArray()))
        Else
            SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(strServer, ""), CommandType.Text, sSQL, params.ToArray())
        End If

        Return iRet
    End Function

    <WebMethod()> _
    Public Function GetPayments(authKey As Guid, configXML As String, bankID As Integer, startDate As Date, endDate As Date) As DataSet
        Dim theConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Return GetPayments(authKey, theConfig.SQLServerAndPort, theConfig.DatabaseName, bankID, startDate, endDate)
    End Function
    ''' <summary>
    ''' Returns the unsent, unvoided, unexported and undeleted payments for one bank within an
    ''' inclusive date range. They come back in a DataSet table named PaymentInfo, ordered by
    ''' payDate.
    ''' </summary>
    Public Function GetPayments(authKey As Guid, strServer As String, strDBName As String, iBankID As Integer, dateStartDate As Date, dateEndDate As Date) As DataSet
        Globals.AuthenticateWebCaller(authKey)

        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        Dim ds As New DataSet()

        strDBName = NormalizeDBName(strDBName)
        Using theConn As SqlConnection = New SqlConnection(Globals.CreateDBConnectionStringIP(strServer, ""))
            theConn.Open()
            Using theCmd As SqlCommand = theConn.CreateCommand()
                ' The WHERE conditions on paymentInfo columns drop Accounts rows with no matching
                ' payment. Each result row is a payment with its account, qbAccount, client name,
                ' policy number and agent name attached.
                theCmd.CommandText = String.Format("USE {0};SELECT paymentInfo.*, Accounts.Account, Accounts.qbAccount, clientInfo.applicantName, policyNum, agentInfo.agentName " & _
                                                   "FROM clientInfo WITH (nolock) RIGHT JOIN (agentInfo WITH (nolock) RIGHT JOIN (paymentInfo WITH (nolock) RIGHT JOIN Accounts WITH (nolock) " & _
                                                   "ON Accounts.Account = paymentInfo.payType) ON agentInfo.agentID = paymentInfo.AgentID) ON clientInfo.clientID = paymentInfo.ClientID WHERE paymentInfo.sentCo = 0 AND payDate BETWEEN @startdate AND @enddate AND void = 0 AND qbExport = 0 AND bankID = @bid AND bDeleted = 0 ORDER BY payDate;", strDBName)
                ' The dates are sent as DateTime parameters, and BETWEEN includes both ends.
                theCmd.Parameters.Add(New SqlParameter("startdate", CType(dateStartDate, System.DateTime)))
                theCmd.Parameters.Add(New SqlParameter("enddate", CType(dateEndDate, System.DateTime)))
                theCmd.Parameters.Add(New SqlParameter("bid", CType(iBankID, Integer)))
                ' DataSet.Load names the created table PaymentInfo, so callers can look it up by
                ' that name.
                ds.Load(theCmd.ExecuteReader, LoadOption.OverwriteChanges, New String() {"PaymentInfo"})
            End Using
        End Using

        Return ds
    End Function

    <WebMethod()> _
    Public Sub SetPaymentsExportedStatus(authKey As Guid, configXML As String, paymentIDs As List(Of Integer), exported As Boolean)
        Dim theConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        SetPaymentsExportedStatus(authKey, theConfig.SQLServerAndPort, theConfig.DatabaseName, paymentIDs, exported)
    End Sub
    ''' <summary>
    ''' Sets qbExport to 1 or 0 on every paymentInfo row whose PaymentID is in the list, all in one
    ''' UPDATE.
    ''' </summary>
    Public Sub SetPaymentsExportedStatus(authKey As Guid, strServer As String, strDBName As String, iaPaymentIDs As List(Of Integer), bExported As Boolean)
        Globals.AuthenticateWebCaller(authKey)

        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        ' An empty list returns at once. Without this check, the WHERE clause would be empty and
        ' trimming four characters would cut into the WHERE keyword itself.
        If iaPaymentIDs.Count = 0 Then
            Exit Sub
        End If

        strDBName = NormalizeDBName(strDBName)
        Using theConn As SqlConnection = New SqlConnection(Globals.CreateDBConnectionStringIP(strServer, ""))
            theConn.Open()
            Using theCmd As SqlCommand = theConn.CreateCommand()
                ' {0} stays in the text as a placeholder and is filled with the database name only
                ' after the OR chain is complete.
                Dim sb As StringBuilder = New StringBuilder("USE {0};UPDATE paymentInfo SET qbExport = @status WHERE ")
                Dim i As Integer = 0
                Dim iID As Integer

                For Each iID In iaPaymentIDs
                    ' Each ID gets its own numbered parameter. For example, IDs 7 and 9 produce
                    ' PaymentID = @id0 OR PaymentID = @id1 OR, and the final four characters are
                    ' trimmed next.
                    sb.Append("PaymentID = @id" & i & " OR ")
                    i += 1
                Next
                ' The trailing "OR " plus the space before it is removed, and the bracketed
                ' database name is then formatted into the text.
                theCmd.CommandText = String.Format(sb.ToString.Substring(0, sb.Length - 4), strDBName)

                ' IIf returns a boxed 1 or 0, which becomes the qbExport value.
                theCmd.Parameters.Add(New SqlParameter("status", IIf(bExported, 1, 0)))
                ' The counter restarts so the parameter names line up with the @id placeholders
                ' produced by the first loop.
                i = 0
                For Each iID In iaPaymentIDs
                    theCmd.Parameters.Add(New SqlParameter("id" & i, iID))
                    i += 1
                Next
                theCmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    <WebMethod()> _
    Public Function GetPayToNames(authKey As Guid, configXML As String) As List(Of String)
        Dim sConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Return GetPayToNames(authKey, sConfig.SQLServerAndPort, sConfig.DatabaseName)
    End Function
    ''' <summary>
    ''' Returns the distinct payTo values from WriteCheck, or Nothing when that table has no rows.
    ''' </summary>
    Public Function GetPayToNames(authKey As Guid, strServer As String, strDBName As String) As List(Of String)
        Globals.AuthenticateWebCaller(authKey)

        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        ' laNames is created only once the reader reports rows, so an empty WriteCheck table
        ' leaves it as Nothing.
        Dim laNames As List(Of String) = Nothing
        strDBName = NormalizeDBName(strDBName)
        Using theConn As SqlConnection = New SqlConnection(Globals.CreateDBConnectionStringIP(strServer, ""))
            theConn.Open()
            Using theCmd As SqlCommand = theConn.CreateCommand()
                theCmd.CommandText = String.Format("USE {0};SELECT DISTINCT payTo FROM WriteCheck WITH (NOLOCK);", strDBName)
                Using theReader As SqlDataReader = theCmd.ExecuteReader()
                    If theReader.HasRows Then
                        laNames = New List(Of String)
                        While theReader.Read
                            laNames.Add(CType(theReader.Item("payTo"), String))
                        End While
                    End If
                End Using
            End Using
        End Using

        If laNames Is Nothing Then
            Return Nothing
        Else
            Return laNames
        End If
    End Function

    <WebMethod()> _
    Public Sub SetChecksExportedStatus(authKey As Guid, configXML As String, checkIDs As List(Of Integer), exported As Boolean)
        Dim theConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        SetChecksExportedStatus(authKey, theConfig.SQLServerAndPort, theConfig.DatabaseName, checkIDs, exported)
    End Sub
    ''' <summary>
    ''' Works the same way as SetPaymentsExportedStatus, but the UPDATE targets writeCheck rows
    ''' matched by checkID.
    ''' </summary>
    Public Sub SetChecksExportedStatus(authKey As Guid, strServer As String, strDBName As String, lstCheckIDs As List(Of Integer), bExported As Boolean)
        Globals.AuthenticateWebCaller(authKey)

        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        ' Returning early on an empty list prevents a WHERE clause with no conditions from being
        ' trimmed into invalid SQL.
        If lstCheckIDs.Count = 0 Then
            Exit Sub
        End If

        strDBName = NormalizeDBName(strDBName)
        Using theConn As SqlConnection = New SqlConnection(Globals.CreateDBConnectionStringIP(strServer, ""))
            theConn.Open()
            Using theCmd As SqlCommand = theConn.CreateCommand()
                Dim sb As StringBuilder = New StringBuilder("USE {0};UPDATE writeCheck SET qbExport = @status WHERE ")
                Dim i As Integer = 0
                Dim iCheckID As Integer
                For Each iCheckID In lstCheckIDs
                    ' Each check ID adds "checkID = @idN OR ", and the last five characters minus
                    ' the final space are trimmed before formatting.
                    sb.Append("checkID = @id" & i & " OR ")
                    i += 1
                Next
                theCmd.CommandText = String.Format(sb.ToString.Substring(0, sb.Length - 4), strDBName)
                theCmd.Parameters.Add(New SqlParameter("status", IIf(bExported, 1, 0)))
                i = 0
                For Each iCheckID In lstCheckIDs
                    theCmd.Parameters.Add(New SqlParameter("id" & i, iCheckID))
                    i += 1
                Next
                theCmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    <WebMethod()> _
    Public Function GetChecks(authKey As Guid, configXML As String, bankID As Integer, startDate As Date, endDate As Date, printedOnly As Boolean, qbExported As Integer) As DataSet
        Dim theConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Return GetChecks(authKey, theConfig.SQLServerAndPort, theConfig.DatabaseName, bankID, startDate, endDate, printedOnly, qbExported)
    End Function
    ''' <summary>
    ''' Returns checks for one bank within an inclusive date range in a DataSet table named
    ''' WriteCheck. Optional filters cover printed status and export status.
    ''' </summary>
    Public Function GetChecks(authKey As Guid, strServer As String, strDBName As String, iBankID As Integer, dStartDate As Date, dEndDate As Date, bPrintedOnly As Boolean, iQBExported As Integer) As DataSet
        Globals.AuthenticateWebCaller(authKey)

        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        Dim ds As New DataSet()
        strDBName = NormalizeDBName(strDBName)
        Using conn As SqlConnection = New SqlConnection(Globals.CreateDBConnectionStringIP(strServer, ""))
            conn.Open()
            Using cmd As SqlCommand = conn.CreateCommand()
                Dim strQBX As String

                ' iQBExported selects the export filter: 0 keeps unexported checks, 1 keeps any
                ' with a nonzero qbExport, and any other value adds no condition.
                Select Case iQBExported
                    Case 0
                        strQBX = "AND qbExport = 0"
                    Case 1
                        strQBX = "AND qbExport <> 0"
                    Case Else
                        strQBX = String.Empty
                End Select

                ' {1} adds the printed condition only when bPrintedOnly is True, and {2} adds the
                ' export clause chosen above.
                cmd.CommandText = String.Format("USE {0};SELECT writeCheck.*, Accounts.Account, Accounts.qbAccount AS QBAccount FROM (writeCheck WITH (nolock) RIGHT JOIN Accounts WITH (nolock) ON Accounts.Account = writeCheck.account) WHERE checkDate BETWEEN @startdate AND @enddate AND bankID = @bid {1} {2};", strDBName, IIf(bPrintedOnly, "AND printed <> 0", String.Empty), strQBX)
                ' The dates are sent as short-date strings formatted with the server's current
                ' culture, and SQL Server converts them back when comparing with checkDate.
                cmd.Parameters.Add(New SqlParameter("startdate", String.Format("{0:d}", dStartDate)))
                cmd.Parameters.Add(New SqlParameter("enddate", String.Format("{0:d}", dEndDate)))
                If iQBExported <> -1 Then
                    cmd.Parameters.Add(New SqlParameter("qbxprt", iQBExported))
                End If
                cmd.Parameters.Add(New SqlParameter("bid", iBankID))

                ' DataSet.Load names the table WriteCheck for callers.
                ds.Load(cmd.ExecuteReader, LoadOption.OverwriteChanges, New String() {"WriteCheck"})
            End Using
        End Using

        Return ds
    End Function

    ''' <summary>
    ''' Uppercases the name, removes the text ",1855", and maps each recognized short alias or full
    ''' host name to its full host name. Any other value throws, with the original input in the
    ''' message.
    ''' </summary>
    Private Function NormalizeServerName(strServer As String) As String
        If String.IsNullOrEmpty(strServer) Then
            Throw New Exception("Inavlid server name specified. No name given.")
        End If

        Dim strNormalServer As String

        strNormalServer = strServer.ToUpper.Replace(",1855", String.Empty)

        If strNormalServer = "IPA1" OrElse strNormalServer = "DBSERVER1.HOSTING.EXAMPLE" Then
            Return "DBSERVER1.HOSTING.EXAMPLE"
        ElseIf strNormalServer = "IPA3" OrElse strNormalServer = "DBSERVER3.HOSTING.EXAMPLE" Then
            Return "DBSERVER3.HOSTING.EXAMPLE"
        ElseIf strNormalServer = "IPA4" OrElse strNormalServer = "DBSERVER4.HOSTING.EXAMPLE" Then
            Return "DBSERVER4.HOSTING.EXAMPLE"
        ElseIf strNormalServer = "IPTDB05" OrElse strNormalServer = "DBSERVER5.HOSTING.EXAMPLE" Then
            Return "DBSERVER5.HOSTING.EXAMPLE"
        Else
            Throw New Exception("Invalid server name specified. Server:" & strServer)
        End If
    End Function

    ''' <summary>
    ''' Any name containing IPTestUser, such as IPTestUser42, is redirected to IPTest. Contains is
    ''' case-sensitive, so a lowercase variant passes through unchanged. The result is always
    ''' bracketed, so callers must not bracket it again.
    ''' </summary>
    Private Function NormalizeDBName(strDBName As String) As String
        If strDBName.Contains("IPTestUser") Then
            Return QuoteIdentifier("IPTest")
        End If

        Return QuoteIdentifier(strDBName)
    End Function

    ''' <summary>
    ''' Doubles every closing bracket before wrapping the name, which is the escaping SQL Server
    ''' uses inside [ ]. For example, a]b becomes [a]]b].
    ''' </summary>
    Private Function QuoteIdentifier(strName As String) As String
        Return "[" & Replace(strName, "]", "]]") & "]"
    End Function

    ''' <summary>
    ''' Builds SELECT * FROM the given table with one equality test per criterion, joined with AND.
    ''' It returns a DataTable of the matches, or Nothing when nothing matches.
    ''' </summary>
    Private Function FillDataTable(ByVal strServer As String, ByVal strDBName As String, ByVal strTableName As String, ByVal criteria() As IPCriteria) As DataTable
        ' strDBName arrives already bracketed, while strTableName is inserted as given by the
        ' calling method.
        Dim sql As New Text.StringBuilder(String.Format("USE {0}; SELECT * FROM {1} WITH (NOLOCK) WHERE ", strDBName, strTableName))
        Dim params As New List(Of SqlParameter)
        Dim paramIndex As Integer = 0
        For Each criterion As IPCriteria In criteria
            ' Each key is bracketed, and each value is bound as @pN. For example, keys clientID
            ' and endType give [clientID] = @p0 AND [endType] = @p1 AND.
            sql.Append(String.Format("{0} = @p{1} AND ", QuoteIdentifier(criterion.Key), paramIndex))
            params.Add(New SqlParameter("p" & paramIndex, criterion.Value))
            paramIndex += 1
        Next
        Dim Table As DataTable = Nothing
        Dim sqlstring As String = String.Empty
        ' With no criteria, the text still ends in "WHERE ", which is detected by its last three
        ' characters, and six characters are cut to remove it. Otherwise four characters remove
        ' the trailing "AND ".
        If sql.ToString.EndsWith("RE ") Then
            sqlstring = String.Format("{0};", sql.ToString.Substring(0, sql.ToString.Length - 6))
        Else
            sqlstring = String.Format("{0};", sql.ToString.Substring(0, sql.ToString.Length - 4))
        End If
        Using reader As SqlDataReader = SqlHelper.ExecuteReader(Globals.CreateDBConnectionStringIP(strServer, ""), CommandType.Text, sqlstring, params.ToArray())
            ' A table is created only when rows exist, so an empty result returns Nothing rather
            ' than an empty DataTable.
            If reader.HasRows Then
                Table = New DataTable(strTableName)
                Table.Load(reader)
            End If
        End Using
        Return Table
    End Function

    ''' <summary>
    ''' Builds a map from Account to qbAccount for the given database.
    ''' </summary>
    Private Function GetQBAccounts(strServer As String, strDBName As String) As Dictionary(Of String, String)
        If String.IsNullOrEmpty(strServer) OrElse String.IsNullOrEmpty(strDBName) Then
            Throw New Exception("Insufficient connectivity data supplied.")
        End If

        Dim qbAccounts As Dictionary(Of String, String) = New Dictionary(Of String, String)
        strDBName = NormalizeDBName(strDBName)
        Using theConn As SqlConnection = New SqlConnection(Globals.CreateDBConnectionStringIP(strServer, ""))
            theConn.Open()
            Using theCmd As SqlCommand = theConn.CreateCommand()
                theCmd.CommandText = String.Format("USE {0};SELECT DISTINCT Account,qbAccount FROM Accounts WITH (nolock);", strDBName)
                Using reader As SqlDataReader = theCmd.ExecuteReader
                    While reader.Read
                        ' A NULL or empty value on either side aborts the whole load with an
                        ' exception rather than skipping the row.
                        If (reader.Item("Account") IsNot DBNull.Value) AndAlso (reader.Item("qbAccount") IsNot DBNull.Value) AndAlso _
                           Not String.IsNullOrEmpty(CType(reader.Item("Account"), String)) AndAlso Not String.IsNullOrEmpty(CType(reader.Item("qbAccount"), String)) Then
                            ' Dictionary.Add throws on a repeated Account. DISTINCT on the pair
                            ' does not stop one Account appearing with two different qbAccount
                            ' values.
                            qbAccounts.Add(CType(reader.Item("Account"), String), CType(reader.Item("qbAccount"), String))
                        Else
                            Throw New Exception("Invalid QuickBooks account setup. Please ensure that all accounts refer to a QuickBooks account. Either an account or a QuickBooks account is not defined.")
                        End If
                    End While
                End Using
            End Using
        End Using

        Return qbAccounts
    End Function

    <WebMethod()> _
    Public Function GetBankAccounts(authKey As Guid, configXML As String) As DataTable
        ' This method authenticates before parsing configXML and has no plain overload.
        Globals.AuthenticateWebCaller(authKey)

        Dim bankAccounts As DataTable = Nothing
        Dim sConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        ' The connection uses sConfig.SQLServer rather than SQLServerAndPort, and the database
        ' name is bracketed directly with QuoteIdentifier, bypassing the IPTestUser redirect in
        ' NormalizeDBName.
        Using sqlReader As SqlDataReader = SqlHelper.ExecuteReader(Globals.CreateDBConnectionStringIP(sConfig.SQLServer, ""), CommandType.Text, "USE " & QuoteIdentifier(sConfig.DatabaseName) & "; SELECT * FROM dbo.BankAccounts WITH (NOLOCK)")
            ' A table is always created and loaded, so no rows yields an empty BankAccounts table
            ' rather than Nothing.
            bankAccounts = New DataTable("BankAccounts")
            bankAccounts.Load(sqlReader)
        End Using

        Return bankAccounts
    End Function


    <WebMethod()> _
    Public Function AddNote(authKey As String, configXML As String, Note As Note) As Integer
        Globals.AuthenticateWebCaller(authKey)

        Dim Result As Integer
        Dim sConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        ' The parsed config becomes an IPSystem, which is the form NoteSqlDbPersistence.Save
        ' expects.
        Dim IPCfg As IPSystem = Globals.CreateIIPSystemFromServerConfig(sConfig)

        NoteSqlDbPersistence.Save(IPCfg, Note)


        Return Result

    End Function


    <WebMethod()> _
    Public Sub CheckAndResetDefaultLetterTemplates(ByVal authKey As String, ByVal ipsys As IPSystem)
        ' The auth string is used twice: once for authentication, then parsed as a GUID to look up
        ' the cloud file storage credentials.
        Globals.AuthenticateWebCaller(authKey)
        Dim rpi As RackspaceInfo
        Dim cfg As IPConfiguration

        Dim fileStorage As New RackspaceCloudFileStorage
        cfg = New IPConfiguration

        ' The Rackspace credentials come from IPConfiguration.GetRackspaceConfig for this auth
        ' key.
        rpi = cfg.GetRackspaceConfig(New Guid(authKey))

        ' The file storage must be initialized with those credentials before it is registered
        ' below.
        fileStorage.Initialize(New RackspaceConfiguration() With {.ApiKey = rpi.APIKey, .Username = rpi.Username})

        Dim cloudStore As IPCoreLib.CloudStorage = New IPCoreLib.CloudStorage()
        ' The Rackspace-backed storage is registered under the CloudStorageSystems.Local entry, so
        ' DefaultLetterChecker reaches it through that key.
        cloudStore.AddSystem(fileStorage, IPCoreLib.CloudStorage.CloudStorageSystems.Local)

        ' Whether templates are actually reset is decided inside ResetAgencyDefaultLettersIfNeeded
        ' for the IPSystem the caller passed in.
        DefaultLetterChecker.ResetAgencyDefaultLettersIfNeeded(ipsys, cloudStore)
    End Sub

    <WebMethod()> _
    Public Function GetPrefillobjects(authKey As Guid, configXML As String, Clientid As Integer) As List(Of wsPrefillObject)

        Globals.AuthenticateWebCaller(authKey)

        Dim sConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        ' The client ID and the IPSystem built from configXML are passed to PrefillObjectsLoader,
        ' and its list is returned unchanged.
        Dim IPCfg As IPSystem = Globals.CreateIIPSystemFromServerConfig(sConfig)
        Dim wsPfOs As New List(Of wsPrefillObject)

        wsPfOs = PrefillObjectsLoader.GetPrefillobjects(IPCfg, Clientid)

        Return wsPfOs

    End Function

End Class
