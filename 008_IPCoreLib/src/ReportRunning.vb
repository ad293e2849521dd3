Imports System.Data.SqlClient
Imports System.Net
Imports System.Text

''' <summary>
''' Runs report definitions (IPReport) and the two business summaries against an account's
''' database. A report's Query holds the tokens %%WHERECLAUSE%% and %%LOCATIONCLAUSE%%: each
''' requested parameter adds " AND " and its IPReportParameter.WhereClause, formatted with the SQL
''' parameter's name, and the requested locations add " AND (" and LocationClause per location,
''' joined by OR, ")". Values always travel as SQL parameters.
''' </summary>
Public NotInheritable Class ReportRunning

    Private Const WhereToken As String = "%%WHERECLAUSE%%"
    Private Const LocationToken As String = "%%LOCATIONCLAUSE%%"
    Private Shared ReadOnly SoldStatuses As String = "'Active', 'New Business', 'Renewal', 'Reinstate', 'Rewrite'"

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Loads the report definition named by Request.ReportID and runs it.
    ''' </summary>
    Public Shared Function LoadReportData(ByVal Request As IPReportRequest, ByVal ServerConfig As IPSystem) As IPReportData
        Return RunReport(Request, ReportPersistence.LoadReport(Request.ReportID), ServerConfig)
    End Function

    Public Shared Function RunReport(ByVal Request As IPReportRequest, ByVal Report As IPReport, ByVal ServerConfig As IPSystem) As IPReportData
        Dim params As New List(Of SqlParameter)
        Dim whereText As New StringBuilder
        If Request.Parameters IsNot Nothing Then
            For Each requested As IPReportRequestParameter In Request.Parameters
                Dim definition As IPReportParameter = Nothing
                If Report.Parameters IsNot Nothing Then definition = Report.Parameters.FirstOrDefault(Function(x) x.ID = requested.ReportParameterID)
                If definition Is Nothing Then Throw New ArgumentException(String.Format("Report {0} has no parameter {1}.", Report.ID, requested.ReportParameterID))
                Dim name As String = "rp" & params.Count
                whereText.Append(" AND ").AppendFormat(definition.WhereClause, name)
                params.Add(New SqlParameter(name, If(requested.ParameterValue, DBNull.Value)))
            Next
        End If

        Dim locationText As New StringBuilder
        If Request.LocationIDs IsNot Nothing AndAlso Request.LocationIDs.Length > 0 Then
            Dim clauses As New List(Of String)
            For Each id As Integer In Request.LocationIDs
                Dim name As String = "rp" & params.Count
                clauses.Add(String.Format(Report.LocationClause, "@" & name))
                params.Add(New SqlParameter(name, id))
            Next
            locationText.Append(" AND (").Append(String.Join(" OR ", clauses)).Append(")")
        End If

        Dim sql As String = Report.Query.Replace(WhereToken, whereText.ToString).Replace(LocationToken, locationText.ToString)
        If sql.Contains("@StartDate") Then params.Add(New SqlParameter("StartDate", Request.StartDate))
        If sql.Contains("@EndDate") Then params.Add(New SqlParameter("EndDate", Request.EndDate))

        Dim result As New IPReportData
        result.ReportDescription = Report
        result.Data = Fill(ServerConfig, sql, params)
        If Report.ResultType = IPReport.ResultFormatType.HTML Then
            result.ReportHTML = BuildHTML(Report, result.Data.Tables(0))
        End If
        Return result
    End Function

    ''' <summary>
    ''' Policies that took effect in the period with a sold status: their count, premium, agency
    ''' fees, the agency commission less the agents' shares, and the agents' unearned commission.
    ''' </summary>
    Public Shared Function RunIncomeSummaryReport(ByVal ServerConfig As IPSystem, ByVal LocationID As Integer, ByVal BeginDate As Date, ByVal EndDate As Date) As IncomeSummaryReportResult
        Dim params As New List(Of SqlParameter) From {New SqlParameter("begin", BeginDate), New SqlParameter("end", EndDate)}
        Dim sql As String = "SELECT COUNT(1) AS Sold, SUM(premium) AS Premium, SUM(agencyFee) AS Fees, " &
            "SUM(ISNULL(agencyCommission, 0) - ISNULL(agentCommission, 0) - ISNULL(agentCommission2, 0)) AS NetCommission, " &
            "SUM(ISNULL(ueCommAg1, 0) + ISNULL(ueCommAg2, 0)) AS Unearned " &
            "FROM clientInfo WITH (NOLOCK) WHERE deleted = 0 AND quoteStatus IN (" & SoldStatuses & ") AND policyEffDate BETWEEN @begin AND @end"
        If LocationID <> AgencyLocations.AllLocations Then
            sql &= " AND agencyID = @location"
            params.Add(New SqlParameter("location", LocationID))
        End If
        Dim row As DataRow = Fill(ServerConfig, sql, params).Tables(0).Rows(0)
        Return New IncomeSummaryReportResult("SUCCESS", LocationName(ServerConfig, LocationID),
                                             DataConvert.ToInt32(row("Sold"), 0), DataConvert.ToDouble(row("NetCommission"), 0),
                                             DataConvert.ToDouble(row("Fees"), 0), DataConvert.ToDouble(row("Premium"), 0),
                                             DataConvert.ToDouble(row("Unearned"), 0), BeginDate, EndDate)
    End Function

    ''' <summary>
    ''' Income: the period's payments that are not void or deleted, one line per payment type
    ''' (amount and fee). Expenses: the period's written checks, one line per account.
    ''' </summary>
    Public Shared Function RunIncomeExpenseReport(ByVal ServerConfig As IPSystem, ByVal LocationID As Integer, ByVal BeginDate As Date, ByVal EndDate As Date) As IncomeExpenseReportResult
        Dim incomeParams As New List(Of SqlParameter) From {New SqlParameter("begin", BeginDate), New SqlParameter("end", EndDate)}
        Dim incomeSql As String = "SELECT payType AS Type, SUM(payAmount) AS Amount, SUM(payFee) AS Fee FROM paymentInfo WITH (NOLOCK) " &
            "WHERE ISNULL(void, 0) = 0 AND ISNULL(bDeleted, 0) = 0 AND payDate BETWEEN @begin AND @end"
        Dim expenseParams As New List(Of SqlParameter) From {New SqlParameter("begin", BeginDate), New SqlParameter("end", EndDate)}
        Dim expenseSql As String = "SELECT account AS Type, SUM(amount) AS Amount, 0 AS Fee FROM writeCheck WITH (NOLOCK) WHERE checkDate BETWEEN @begin AND @end"
        If LocationID <> AgencyLocations.AllLocations Then
            incomeSql &= " AND agencyID = @location"
            incomeParams.Add(New SqlParameter("location", LocationID))
            expenseSql &= " AND bankID IN (SELECT bankID FROM bankAccounts WHERE agencyID = @location)"
            expenseParams.Add(New SqlParameter("location", LocationID))
        End If
        Return New IncomeExpenseReportResult(BeginDate, EndDate, LocationName(ServerConfig, LocationID),
                                             LineItems(Fill(ServerConfig, incomeSql & " GROUP BY payType ORDER BY payType", incomeParams)),
                                             LineItems(Fill(ServerConfig, expenseSql & " GROUP BY account ORDER BY account", expenseParams)))
    End Function

    Private Shared Function LineItems(ByVal ds As DataSet) As IncomeExpenseReportLineItem()
        Return (From r As DataRow In ds.Tables(0).Rows
                Select New IncomeExpenseReportLineItem With {.Type = DataConvert.ToString(r("Type"), String.Empty),
                                                             .Amount = DataConvert.ToDouble(r("Amount"), 0),
                                                             .Fee = DataConvert.ToDouble(r("Fee"), 0)}).ToArray
    End Function

    Private Shared Function LocationName(ByVal ServerConfig As IPSystem, ByVal LocationID As Integer) As String
        If LocationID = AgencyLocations.AllLocations Then Return String.Empty
        Dim ds As DataSet = Fill(ServerConfig, "SELECT agencyName FROM agencyInfo WITH (NOLOCK) WHERE agencyID = @location", New List(Of SqlParameter) From {New SqlParameter("location", LocationID)})
        If ds.Tables(0).Rows.Count = 0 Then Return String.Empty
        Return DataConvert.ToString(ds.Tables(0).Rows(0)(0), String.Empty)
    End Function

    Private Shared Function Fill(ByVal ServerConfig As IPSystem, ByVal sql As String, ByVal params As List(Of SqlParameter)) As DataSet
        Dim ds As New DataSet
        Using cn As New SqlConnection(Globals.CreateDBConnectionString(ServerConfig))
            Using cmd As New SqlCommand("USE " & ServerConfig.DatabaseName & ";" & sql, cn)
                cmd.Parameters.AddRange(params.ToArray)
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(ds)
                End Using
            End Using
        End Using
        Return ds
    End Function

    ''' <summary>
    ''' Fills the report's page template: %%TITLE%% takes ReportTitle and %%ROWS%% the row template
    ''' once per data row, with %%Column%% replaced by that column's value (HTML-encoded). A
    ''' template that cannot be fetched is replaced by a plain table.
    ''' </summary>
    Private Shared Function BuildHTML(ByVal Report As IPReport, ByVal table As DataTable) As String
        Dim page As String = FetchTemplate(Report.HTMLReportTemplateURL, "<html><body><h2>%%TITLE%%</h2><table>%%ROWS%%</table></body></html>")
        Dim rowDefault As String = "<tr>" & String.Concat(From c As DataColumn In table.Columns Select "<td>%%" & c.ColumnName & "%%</td>") & "</tr>"
        Dim rowTemplate As String = FetchTemplate(Report.HTMLReportRowTemplateURL, rowDefault)
        Dim rows As New StringBuilder
        For Each r As DataRow In table.Rows
            Dim line As String = rowTemplate
            For Each c As DataColumn In table.Columns
                line = line.Replace("%%" & c.ColumnName & "%%", WebUtility.HtmlEncode(DataConvert.ToString(r(c), String.Empty)))
            Next
            rows.Append(line)
        Next
        Return page.Replace("%%TITLE%%", WebUtility.HtmlEncode(If(Report.ReportTitle, String.Empty))).Replace("%%ROWS%%", rows.ToString)
    End Function

    Private Shared Function FetchTemplate(ByVal url As String, ByVal fallback As String) As String
        If String.IsNullOrEmpty(url) Then Return fallback
        Try
            Using wc As New WebClient
                Return wc.DownloadString(url)
            End Using
        Catch ex As WebException
            Return fallback
        End Try
    End Function

End Class
