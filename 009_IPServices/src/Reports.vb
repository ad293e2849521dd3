' Exposes reporting web methods that check the caller's key and then either hand off to the core
' report library or build parameterised SQL here, run it against the caller's database and return
' the rows. The hand-built reports share one pattern. A parameter list is started, helper methods
' append filter fragments of the form " AND (x = @p0 OR x = @p1)" with their matching parameters,
' the text is prefixed with a USE statement for the bracket-quoted database name, and the reader
' is loaded into a table named ReturnTable. Each helper restarts its numbering at zero, so every
' parameter prefix may be produced only once per command. The performance report first fills a
' temp table of days, so its whole batch must run as one command.
Imports System.Data.SqlClient
Imports System.Text
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel

''' <summary>
''' Web service class whose methods all call Globals.AuthenticateWebCaller before doing any other
''' work; it declares Basic Profile 1.1 conformance and is hidden from the designer toolbox.
''' </summary>
<System.ComponentModel.ToolboxItem(False)>
<System.Web.Services.WebService(Namespace:="http://reportservice.example/")> _
<System.Web.Services.WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
Public Class Reports
    Inherits System.Web.Services.WebService

    ''' <summary>
    ''' Subject of a performance report; no method shown here branches on it.
    ''' </summary>
    Public Enum PerformanceReportType
        Agency
        Agent
        Company
    End Enum

    ''' <summary>
    ''' Chooses the fee source in RunFeeBusinessReports: fee amounts attached to payments filtered
    ''' by pay date, or fee amounts attached to policies filtered by policy effective date.
    ''' </summary>
    Public Enum FeeReportType
        FromPaymentsReceived
        FromPolicy
    End Enum

    ''' <summary>
    ''' Grouping for the business and performance reports. Agents through Reference pick the name
    ''' column and FROM/GROUP BY in RunPolicyBasedBusinessReports, and Day, Week and Month are
    ''' examined in RunAgencyPerformanceReport.
    ''' </summary>
    Public Enum ReportGrouping
        NotApplicable
        Agents
        Companies
        PolicyType
        Location
        Coverage
        Reference
        Day
        Week
        Month
        FeeType
    End Enum

    ''' <summary>
    ''' Aggregate placed in the [count] column by GetCountColumn; any value other than the first
    ''' three falls to the premium sum.
    ''' </summary>
    Public Enum DataReturned
        PolicyCount = 0
        AgencyCommission
        AgencyFees
        Premium
    End Enum

    ''' <summary>
    ''' Metric charted by RunAgencyPerformanceReport as [yaxis] against a date [xaxis].
    ''' </summary>
    Public Enum AgencyPerformanceReportType
        PolicyCount = 0
        Commission
        Fees
        Premiums
        Cancellations
        UnearnedCommissions
    End Enum

    <WebMethod()> _
    Public Function GetAvailableReports(ByVal authKey As String, ByVal Account As IPCoreLib.AccountInfo.c, ByVal Flags As String) As IPCoreLib.IPReport()
        ' Authentication runs before any lookup, so a rejected key never reaches the persistence
        ' layer.
        Globals.AuthenticateWebCaller(authKey)
        Return IPCoreLib.ReportPersistence.GetAllAvailableReports(Account, Flags)
    End Function

    <WebMethod()> _
    Public Function GetLastModifiedReportDate(ByVal authKey As String, ByVal Account As IPCoreLib.AccountInfo.c, ByVal Flags As String) As Date
        Globals.AuthenticateWebCaller(authKey)
        Return IPCoreLib.ReportPersistence.GetLastModifiedReportDate(Account, Flags)
    End Function

    <WebMethod()> _
    Public Function RunReport(ByVal authKey As String, ByVal ipsys As IPCoreLib.IPSystem, ByVal Report As IPCoreLib.IPReportRequest) As IPCoreLib.IPReportData
        Globals.AuthenticateWebCaller(authKey)
        ' The request object carries the report definition; running it is left entirely to the
        ' core library with the caller's system settings.
        Return IPCoreLib.ReportRunning.LoadReportData(Report, ipsys)
    End Function

    <WebMethod()> _
    Public Function RunIncomeSummaryReport(ByVal authKey As String, ByVal ipsys As IPCoreLib.IPSystem, ByVal LocationID As Integer, ByVal BeginDate As Date, ByVal EndDate As Date) As IPCoreLib.IncomeSummaryReportResult
        Globals.AuthenticateWebCaller(authKey)
        Return IPCoreLib.ReportRunning.RunIncomeSummaryReport(ipsys, LocationID, BeginDate, EndDate)
    End Function

    <WebMethod()> _
    Public Function RunIncomeExpenseReport(ByVal authKey As String, ByVal ipsys As IPCoreLib.IPSystem, ByVal LocationID As Integer, ByVal BeginDate As Date, ByVal EndDate As Date) As IPCoreLib.IncomeExpenseReportResult
        Globals.AuthenticateWebCaller(authKey)
        Return IPCoreLib.ReportRunning.RunIncomeExpenseReport(ipsys, LocationID, BeginDate, EndDate)
    End Function

    <WebMethod()> _
    Public Function InsertOrUpdateReport(ByVal authKey As String, ByVal Report As IPCoreLib.IPReport) As IPCoreLib.IPReport
        Globals.AuthenticateWebCaller(authKey)
        ' The library decides between insert and update and returns the saved report, which may
        ' differ from the one passed in.
        Return IPCoreLib.ReportPersistence.InsertOrUpdateReport(Report)
    End Function

#Region "Cross Sell Report creation - IPSR tables"

    ''' <summary>
    ''' Run the cross sell report
    ''' </summary>
    <WebMethod()> _
    Public Function RunCrossSellReport(ByVal authKey As Guid, ByVal ipsys As IPCoreLib.IPSystem, ByVal ActivePolicyTypes As String(), ByVal InactivePolicyTypes As String(), ByVal LimitingLocationID() As Integer) As DataSet
        ' This overload takes the key as a Guid, unlike the other web methods, which take a
        ' String.
        Globals.AuthenticateWebCaller(authKey)

        ' The names "ReturnValue" and "ReturnTable" are the shape callers read, matching the table
        ' name used by the other hand-built reports.
        Dim ResultsSet As New DataSet("ReturnValue")
        Dim NewTable As New DataTable("ReturnTable")
        ResultsSet.Tables.Add(NewTable)

        ' Returns active, renewal or reinstated policies whose type is in the active list ({0})
        ' and whose holder has no other such record with the same applicant name and street
        ' address whose type is in the inactive list ({2}). The count subquery must be below 1,
        ' meaning none. {1} is either empty or a parenthesised location test followed by AND, so
        ' it sits just before the count test.
        Dim BaseSQLQuery As String = "SELECT clientID as [ID], " &
                            "applicantName as [Name], " &
                            "addressStreet as [Address], " &
                            "addressCity as [City], " &
                            "addressState as [State], " &
                            "addressZip as [Zip], " &
                            "MAddLine1 as [Mailing Address], " &
                            "MAddCity as [Mailing City], " &
                            "MAddSt as [Mailing State], " &
                            "MAddZip as [Mailing Zip], " &
                            "homePhone as [Home Phone], " &
                            "cellPhone as [Cell Phone], " &
                            "ci0.email as [Email Address], " &
                            "policyType as [Policy Type], " &
                            "coName as [Company], " &
                            "agentName as [Agent Name], " &
                            "policyNum as [Policy Number], " &
                            "CAST(CASE ownHome WHEN 0 THEN 0 ELSE 1 END as bit) as [Homeowner] " &
                            "FROM clientInfo AS ci0 WITH (NOLOCK) " &
                            "LEFT JOIN companyInfo ON ci0.companyID = companyInfo.companyID " &
                            "LEFT JOIN agentInfo ON ci0.agentID = agentInfo.agentID " &
                            "WHERE " &
                            "(quoteStatus = 'Active' OR quoteStatus = 'Renewal' OR quoteStatus = 'Reinstate') AND " &
                            "({0}) AND " &
                            "{1} ((SELECT COUNT(1) FROM clientInfo AS ci1 WITH (NOLOCK) WHERE (quoteStatus = 'Active' OR quoteStatus = 'Renewal' OR quoteStatus = 'Reinstate') AND ci0.applicantName = ci1.applicantName AND ci0.AddressStreet = ci1.AddressStreet AND ({2})) < 1) " &
                            "ORDER BY [Name]"

        ' Builds the {0} slot. Each item adds " OR policyType = @ptN", and the leading " OR " is
        ' cut off later.
        Dim MyStringBuilder As New StringBuilder

        Dim ParameterList As New List(Of SqlClient.SqlParameter)
        Dim CurrentParameter As Integer = 0
        Dim SubQueryBuilder As StringBuilder
        For Each Policy In ActivePolicyTypes
            MyStringBuilder.AppendFormat(" OR policyType = @pt{0}", CurrentParameter)
            ' The parameter name omits the @ while the SQL text uses @ptN; SqlClient matches the
            ' two forms.
            ParameterList.Add(New SqlClient.SqlParameter(String.Format("pt{0}", CurrentParameter), Policy))
            CurrentParameter = CurrentParameter + 1
        Next
        ' Builds the {2} slot with its own prefix "ipt", so restarting the counter at zero cannot
        ' collide with the pt names.
        SubQueryBuilder = New StringBuilder()
        CurrentParameter = 0
        ' Both policy type arrays must hold at least one entry, because the Substring(4) on the
        ' finished builders needs the " OR " prefix to be present.
        For Each Policy In InactivePolicyTypes
            SubQueryBuilder.AppendFormat(" OR policyType = @ipt{0}", CurrentParameter)
            ParameterList.Add(New SqlClient.SqlParameter(String.Format("ipt{0}", CurrentParameter), Policy))
            CurrentParameter = CurrentParameter + 1
        Next

        Dim ThirdSQLBuilder As New StringBuilder
        CurrentParameter = 0
        ' The location filter is optional. A Nothing array or one holding only 9999 leaves
        ' ThirdSQLBuilder empty, and {1} then becomes an empty string.
        If LimitingLocationID IsNot Nothing Then
            For Each LocID In LimitingLocationID
                ' Entries equal to 9999 add no clause and no parameter, and they do not advance
                ' the counter. For example, {3, 9999, 7} yields @aid0 = 3 and @aid1 = 7.
                If LocID <> 9999 Then
                    ' Here the fragment starts with "OR " without a leading space, which is why
                    ' the cut below is Substring(3) rather than Substring(4).
                    ThirdSQLBuilder.AppendFormat("OR ci0.agencyID = @aid{0} ", CurrentParameter)
                    ParameterList.Add(New SqlClient.SqlParameter(String.Format("aid{0}", CurrentParameter), LocID))
                    CurrentParameter = CurrentParameter + 1
                End If
            Next
        End If

        ' Fills the three slots. With active {"Auto"}, inactive {"Home", "Life"} and locations
        ' {5}, the slots read "policyType = @pt0", "(ci0.agencyID = @aid0 ) AND " and "policyType
        ' = @ipt0 OR policyType = @ipt1". The USE statement is concatenated before formatting, so
        ' it runs in the same batch as the SELECT.
        Dim SQLQuery As String = String.Format("USE " & QuoteDatabaseName(ipsys.DatabaseName) & "; " & BaseSQLQuery, MyStringBuilder.ToString.Substring(4), If(ThirdSQLBuilder.Length > 0, String.Format("({0}) AND ", ThirdSQLBuilder.ToString.Substring(3)), String.Empty), SubQueryBuilder.ToString.Substring(4))

        ' The reader is disposed by Using once Load has pulled every row into the table that is
        ' already attached to ResultsSet.
        Using ResultSet As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Globals.CreateDBConnectionStringIP(ipsys.DatabaseServer, ""), CommandType.Text, SQLQuery, ParameterList.ToArray)
            ' DataTable.Load takes its column names from the SQL aliases, so callers see headings
            ' such as [Mailing City] and [Homeowner].
            NewTable.Load(ResultSet)
        End Using

        Return ResultsSet
    End Function

#End Region

#Region "Fee-Based Business Reports"

    ''' <summary>
    ''' Run a fee business report
    ''' </summary>
    <WebMethod()> _
    Public Function RunFeeBusinessReports(ByVal authKey As String, ByVal ipsys As IPCoreLib.IPSystem, ByVal ReportType As FeeReportType, ByVal BeginningDate As DateTime, ByVal EndingDate As DateTime, ByVal LocationID() As Integer) As IPReturnDataset
        Globals.AuthenticateWebCaller(authKey)
        Dim SQLBase As String = String.Empty
        Dim ParameterList As New List(Of SqlParameter)

        ' Both dates bind into BETWEEN, which includes both ends of the range.
        ParameterList.Add(New SqlClient.SqlParameter("startdate", BeginningDate))
        ParameterList.Add(New SqlClient.SqlParameter("enddate", EndingDate))

        Select Case ReportType
            ' Sums each fee name's amounts across payments in the range, excluding payments
            ' flagged bDeleted. Columns are aliased [name] and [count] so the result has the same
            ' two-column shape as the policy-based reports.
            Case FeeReportType.FromPaymentsReceived
                SQLBase = "SELECT FeeValues.Fee AS [name], SUM(FeeValues.amount) AS [count] " &
                           "FROM paymentInfo WITH (nolock) " &
                           "INNER JOIN FeeValues WITH (nolock) " &
                             "ON paymentInfo.PaymentID = FeeValues.paymentID " &
                           "WHERE paymentInfo.bDeleted = 0 AND (paymentInfo.payDate BETWEEN @startdate AND @enddate) " &
                           ReturnSubQueryForSelectedLocation(LocationID, ParameterList, "paymentInfo") & " " &
                           "GROUP BY FeeValues.Fee " &
                           "ORDER BY FeeValues.Fee; "
            ' Same aggregation, but over fees stored per policy, selecting policies by effective
            ' date instead of payment date.
            Case FeeReportType.FromPolicy

                SQLBase = "SELECT FeeValuesPolicy.Fee AS [name], SUM(FeeValuesPolicy.amount) AS [count] " &
                                           "FROM clientInfo WITH (nolock) " &
                                           "INNER JOIN FeeValuesPolicy WITH (nolock) " &
                                             "ON clientInfo.clientID = FeeValuesPolicy.clientID " &
                                           "WHERE (clientInfo.policyEffDate BETWEEN @startdate AND @enddate) " &
                                           ReturnSubQueryForSelectedLocation(LocationID, ParameterList, "clientinfo") & " " &
                                           "GROUP BY FeeValuesPolicy.Fee " &
                                           "ORDER BY FeeValuesPolicy.Fee; "
        End Select

        ' The USE statement switches to the caller's database ahead of the report query inside the
        ' same command text.
        Dim SQLQuery As String = "USE " + QuoteDatabaseName(ipsys.DatabaseName) + "; " & vbCrLf & SQLBase

        Dim ReturnValue As New IPReturnDataset

        Using ReportResults As SqlDataReader = SqlHelper.ExecuteReader(Globals.CreateDBConnectionStringIP(ipsys.DatabaseServer, ""), CommandType.Text, SQLQuery, ParameterList.ToArray)
            ' The table is looked up by name on the returned dataset's Data, and rows are appended
            ' to it.
            ReturnValue.Data.Tables("ReturnTable").Load(ReportResults)
        End Using

        Return ReturnValue
    End Function


#End Region

#Region "Policy-Based Business Reports"

    <WebMethod()> _
    Public Function RunPolicyBasedBusinessReports(ByVal authKey As String, ByVal ipsys As IPCoreLib.IPSystem, ByVal Statuses() As String, ByVal Grouping As ReportGrouping,
                    ByVal DataRequested As DataReturned, ByVal BeginningDate As DateTime, ByVal EndingDate As DateTime, ByVal LocationID() As Integer) As IPReturnDataset
        Globals.AuthenticateWebCaller(authKey)
        Dim ReturnValue As New IPReturnDataset
        Dim SQLBase As New StringBuilder("")
        Dim ParameterList As New List(Of SqlParameter)

        ParameterList.Add(New SqlClient.SqlParameter("startdate", BeginningDate))
        ParameterList.Add(New SqlClient.SqlParameter("enddate", EndingDate))

        ' The SELECT list is always the grouping's name column plus the aggregate chosen by
        ' DataRequested. The FROM and GROUP BY added below must provide the tables those two
        ' columns reference.
        SQLBase.Append("SELECT " + GetNameColumn(Grouping) + ", ")
        SQLBase.Append(GetCountColumn(DataRequested))

        Select Case Grouping
            ' RIGHT JOIN keeps every client row in range, even one without a matching agent; such
            ' rows group under a null name.
            Case ReportGrouping.Agents
                SQLBase.Append(" FROM agentInfo WITH (nolock) " &
                               "RIGHT JOIN clientInfo WITH (nolock) " &
                                 "ON agentInfo.agentID = clientInfo.agentID " &
                               "WHERE (clientInfo.policyEffDate BETWEEN @startdate AND @enddate) AND (" & ReturnQueryForStatuses(Statuses, ParameterList) & ") " &
                               ReturnSubQueryForSelectedLocation(LocationID, ParameterList, "clientinfo") & " " &
                               "GROUP BY agentInfo.agentName " &
                               "ORDER BY agentInfo.agentName; ")
            Case ReportGrouping.Companies
                SQLBase.Append(" FROM companyInfo WITH (nolock) " &
                               "RIGHT JOIN clientInfo WITH (nolock) " &
                                 "ON companyInfo.companyID = clientInfo.companyID " &
                               "WHERE  companyInfo.Deleted = 0 AND (clientInfo.policyEffDate BETWEEN @startdate AND @enddate) AND (" & ReturnQueryForStatuses(Statuses, ParameterList) & ") " &
                               ReturnSubQueryForSelectedLocation(LocationID, ParameterList, "clientinfo") & " " &
                               "GROUP BY companyInfo.coName " &
                               "ORDER BY companyInfo.coName; ")
            ' This fragment starts with FROM without a leading space; the aggregate text ends with
            ' a space, so the SQL stays well formed.
            Case ReportGrouping.PolicyType
                SQLBase.Append("FROM clientInfo WITH (nolock)  " &
                               "WHERE (clientInfo.policyEffDate BETWEEN @startdate AND @enddate) AND (" + ReturnQueryForStatuses(Statuses, ParameterList) + ") " &
                               ReturnSubQueryForSelectedLocation(LocationID, ParameterList, "clientinfo") & " " &
                               "GROUP BY clientInfo.policyType; ")
            Case ReportGrouping.Location
                ' Joins agencies in the WHERE clause by agencyID and groups on the agency's first
                ' address line, which is the name column GetNameColumn returns for Location.
                SQLBase.Append("FROM clientInfo WITH (nolock), agencyInfo WITH (nolock)  " &
                               "WHERE clientInfo.agencyID = agencyInfo.agencyID AND (clientInfo.policyEffDate BETWEEN @startdate AND @enddate) " &
                               "AND (" + ReturnQueryForStatuses(Statuses, ParameterList) + ") " &
                               ReturnSubQueryForSelectedLocation(LocationID, ParameterList, "clientinfo") & " " &
                               "GROUP BY agencyAddressLine1; ")
            Case ReportGrouping.Coverage
                SQLBase.Append("FROM clientInfo WITH (nolock) " &
                               "WHERE (clientInfo.policyEffDate BETWEEN @startdate AND @enddate) " &
                               "AND (" + ReturnQueryForStatuses(Statuses, ParameterList) + ") " &
                               ReturnSubQueryForSelectedLocation(LocationID, ParameterList, "clientinfo") & " " &
                               "GROUP BY Coverage ORDER BY Coverage; ")
            ' Groups on DnPayType, which GetNameColumn also returns for Reference, so the name
            ' column and the GROUP BY stay in step.
            Case ReportGrouping.Reference
                SQLBase.Append("FROM clientInfo WITH (nolock) " &
                               "WHERE (clientInfo.policyEffDate BETWEEN @startdate AND @enddate) " &
                               "AND (" + ReturnQueryForStatuses(Statuses, ParameterList) + ") " &
                               ReturnSubQueryForSelectedLocation(LocationID, ParameterList, "clientinfo") & " " &
                               "GROUP BY DnPayType ORDER BY DnPayType ")
        End Select

        ' Each case adds the start and end dates plus its own status and loc parameters. All
        ' prefixes differ, so the combined list has no duplicate names.
        Dim SQLQuery As String = "USE " + QuoteDatabaseName(ipsys.DatabaseName) + "; " & vbCrLf & SQLBase.ToString

        Using ReportResults As SqlDataReader = SqlHelper.ExecuteReader(Globals.CreateDBConnectionStringIP(ipsys.DatabaseServer, ""), CommandType.Text, SQLQuery, ParameterList.ToArray)
            ReturnValue.Data.Tables("ReturnTable").Load(ReportResults)
        End Using

        Return ReturnValue
    End Function

    ''' <summary>
    ''' Returns the [name] column for a grouping. Groupings without a case get an empty string, so
    ''' only Agents through Reference make a usable SELECT list.
    ''' </summary>
    Private Function GetNameColumn(ByVal Grouping As ReportGrouping) As String
        Select Case Grouping
            Case ReportGrouping.Agents
                Return "agentInfo.agentName AS [name]"
            Case ReportGrouping.Companies
                Return "companyInfo.coName AS [name]"
            Case ReportGrouping.Coverage
                Return "Coverage AS [name]"
            Case ReportGrouping.Reference
                Return "DnPayType AS [name]"
            Case ReportGrouping.Location
                Return "agencyAddressLine1 AS [name]"
            Case ReportGrouping.PolicyType
                Return "clientInfo.policyType AS [name]"
            Case Else
                Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' The aggregate is always aliased [count], even when it is a sum of money, so callers read the
    ''' same column whatever the measure.
    ''' </summary>
    Private Function GetCountColumn(ByVal DataRequested As DataReturned) As String
        Select Case DataRequested
            Case Reports.DataReturned.PolicyCount
                Return "COUNT(1) AS [count] "
            Case Reports.DataReturned.AgencyCommission
                Return " SUM(clientInfo.agencyCommission) AS [count] "
            Case Reports.DataReturned.AgencyFees
                Return " SUM(clientInfo.agencyFee) AS [count] "
            Case Else
                Return " SUM(clientInfo.premium) AS [count] "
        End Select
    End Function

    ''' <summary>
    ''' Returns the bare OR chain without a leading AND, and the caller supplies the enclosing
    ''' parentheses. An empty array gives an empty string and adds no parameters.
    ''' </summary>
    Private Function ReturnQueryForStatuses(ByVal Statuses() As String, ByRef parms As List(Of SqlClient.SqlParameter)) As String
        Dim SubSQL As New System.Text.StringBuilder("")
        Dim CurrentParameter As Integer = 0
        ' Names are status0, status1 and so on, in array order, so calling this twice on one list
        ' would add duplicate names.
        For Each Status As String In Statuses
            SubSQL.Append(" OR quoteStatus = @status" + CurrentParameter.ToString)
            parms.Add(New System.Data.SqlClient.SqlParameter("status" + CurrentParameter.ToString, Status))
            CurrentParameter = CurrentParameter + 1
        Next
        If SubSQL.Length > 0 Then
            ' Drops the leading " OR " of four characters, leaving "quoteStatus = @status0 OR
            ' ...".
            Return SubSQL.ToString.Substring(4)
        Else
            Return String.Empty
        End If
    End Function

#End Region
    ''' <summary>
    ''' Creates the addition to a query to filter based on one or more locations
    ''' </summary>
    ''' <remarks>This returns the text to concatenate to an existing SQL statement, not a full SQL where clause - the &quot;AND&quot; piece 
    ''' is included in the string begining the subquery. So simply concatnate the result of this function to the existing WHERE clause, 
    ''' nothing more is needed</remarks>
    Private Function ReturnSubQueryForSelectedLocation(ByVal LocationIDs() As Integer, ByRef parms As List(Of SqlClient.SqlParameter), ByVal DatabaseTableName As String) As String
        ' Suitable for performance report and business report
        Dim SubSQL As New System.Text.StringBuilder("")
        ' Numbering starts at zero on every call, and the prefix "loc" is used only here, so one
        ' call per command keeps the names unique.
        Dim CurrentParameter As Integer = 0
        ' An empty array adds nothing and returns an empty string, leaving the query unfiltered by
        ' location.
        For Each Loc As Integer In LocationIDs
            SubSQL.Append(" OR " + DatabaseTableName + ".agencyID = @loc" + CurrentParameter.ToString)
            parms.Add(New System.Data.SqlClient.SqlParameter("loc" + CurrentParameter.ToString, Loc))
            CurrentParameter = CurrentParameter + 1
        Next
        If SubSQL.Length > 0 Then
            ' For locations {4, 9} and table "clientinfo" the result is " AND (clientinfo.agencyID
            ' = @loc0 OR clientinfo.agencyID = @loc1) ".
            Return " AND (" + SubSQL.ToString.Substring(4) + ") "
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Creates the addition to a query to filter based on one or more policy types
    ''' </summary>
    ''' <remarks>This returns the text to concatenate to an existing SQL statement, not a full SQL where clause - the &quot;AND&quot; piece 
    ''' is included in the string begining the subquery. So simply concatnate the result of this function to the existing WHERE clause, 
    ''' nothing more is needed</remarks>
    Private Function ReturnSubQueryForPolicyTypes(ByVal PolicyTypes() As String, ByRef parms As List(Of SqlClient.SqlParameter)) As String
        ' Adds parameters named pt0, pt1 and so on. It must not share a command with any other
        ' code that uses the pt prefix.
        Dim SubSQL As New System.Text.StringBuilder("")
        Dim CurrentParameter As Integer = 0

        ' The filter is skipped, and the query stays open to all policy types, when the array is
        ' empty, when its first entry is empty, or when any entry equals "ALL" in any letter case.
        If PolicyTypes.Length > 0 AndAlso Not String.IsNullOrEmpty(PolicyTypes(0).ToUpper) AndAlso Not PolicyTypes.Contains("ALL", StringComparer.InvariantCultureIgnoreCase) Then
            ' Only execute this subquery if there's one or more policy types specified
            For Each PolType As String In PolicyTypes
                ' Unlike the location helper, the column is left unqualified, so policyType must
                ' be unambiguous among the tables in the caller's FROM clause.
                SubSQL.Append(" OR policyType = @pt" + CurrentParameter.ToString)
                parms.Add(New System.Data.SqlClient.SqlParameter("pt" + CurrentParameter.ToString, PolType))
                CurrentParameter = CurrentParameter + 1
            Next
        End If
        If SubSQL.Length > 0 Then
            ' For {"Auto", "Home"} the result is " AND (policyType = @pt0 OR policyType = @pt1) ".
            Return " AND (" + SubSQL.ToString.Substring(4) + ") "
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Returns the database name as a bracketed SQL identifier
    ''' </summary>
    Private Function QuoteDatabaseName(ByVal DatabaseName As String) As String
        ' Doubles every closing bracket so the name cannot end the identifier early; "Main]X"
        ' becomes "[Main]]X]". Nothing is treated as an empty string.
        Return "[" & If(DatabaseName, String.Empty).Replace("]", "]]") & "]"
    End Function

#Region "Performance Report Functions - IPSR Tables"
    Private Function ReturnGenerateDailyDateTempTable() As String
        Return "CREATE TABLE #tempdates (tempdate datetime, primary key (tempdate))" & vbCrLf &
            "DECLARE @currenddate datetime" & vbCrLf &
            "SET @currenddate = @startdate" & vbCrLf &
            "WHILE (@currenddate < @enddate)" & vbCrLf &
            "BEGIN" & vbCrLf &
            vbTab & "INSERT INTO #tempdates SELECT @currenddate" & vbCrLf &
            vbTab & "SET @currenddate = DATEADD(dd,1,@currenddate)" & vbCrLf &
            "END"
    End Function

    ''' <summary>
    ''' Runs the report that returns PolicyCount, Agency Commission, Agency Fees or Premiums grouped by an aggregate function to tell Day, Week, or Month.
    ''' </summary>
    <WebMethod()> _
    Public Function RunAgencyPerformanceReport(ByVal authKey As String, ByVal ipsys As IPCoreLib.IPSystem, ByVal ReportType As AgencyPerformanceReportType, ByVal Grouping As ReportGrouping, ByVal PolicyTypeFilter() As String, ByVal BeginningDate As Date, ByVal EndingDate As Date, ByVal LocationID() As Integer) As IPReturnDataset
        Globals.AuthenticateWebCaller(authKey)
        Dim ParameterList As New List(Of SqlParameter)
        Dim SQLBuilder As New StringBuilder(String.Empty)
        ' The temp table script and every metric query read these two parameters, so they are
        ' added before any helper appends its own.
        ParameterList.Add(New SqlClient.SqlParameter("startdate", BeginningDate))
        ParameterList.Add(New SqlClient.SqlParameter("enddate", EndingDate))
        Dim SQLQuery As String

        ' Marker strings that the Week and Month branches try to replace inside the day query.
        Dim DateReplacePlaceholder As String = "%%%__SELECTDATE__%%%"
        Dim GroupByDateReplacePlaceholder As String = "%%%__GROUPBYDATE__%%%"

        Select Case ReportType
            Case AgencyPerformanceReportType.PolicyCount
                ' Counts policies per calendar day, excluding quotes and prospects. LEFT JOIN from
                ' the day table keeps days with no policies, and COUNT of the joined clientid
                ' skips their nulls, so those days show 0. The x axis is formatted with style 101
                ' as mm/dd/yyyy text.
                SQLQuery = ReturnGenerateDailyDateTempTable() + vbCrLf +
                    "SELECT COUNT(rightvalues.clientid) AS [yaxis], " + vbCrLf +
                    "CONVERT(varchar(16), CONVERT(datetime, DateDiff(dd,0, #tempdates.tempdate)), 101) AS [xaxis]" + vbCrLf +
                    " FROM #tempdates LEFT JOIN (SELECT clientid, clientinfo.policyEffDate" + vbCrLf +
                    "    FROM clientinfo with (nolock)" + vbCrLf +
                    vbTab + "WHERE clientInfo.policyEffDate BETWEEN @startdate AND @enddate" + vbCrLf +
                    vbTab + vbTab + "AND quoteStatus <> 'Quote' AND quoteStatus <> 'Prospect'" + vbCrLf +
                    ReturnSubQueryForSelectedLocation(LocationID, ParameterList, "clientinfo") + vbCrLf +
                    ReturnSubQueryForPolicyTypes(PolicyTypeFilter, ParameterList) + vbCrLf +
                    ") AS rightvalues" + vbCrLf +
                    "    ON DATEDIFF(dd,0,#tempdates.tempdate) = DATEDIFF(dd,0,rightvalues.policyEffDate)" + vbCrLf +
                    " WHERE ((#tempdates.tempdate BETWEEN @startdate AND @enddate)) " + vbCrLf +
                    "GROUP BY DATEDIFF(dd,0,#tempdates.tempdate)" + vbCrLf +
                    vbTab + "ORDER BY [xaxis]"

                SQLBuilder.Append(SQLQuery)

                Select Case Grouping
                    Case ReportGrouping.Day
                        ' Already works
                    Case ReportGrouping.Week
                        ' The expression yields the first day of the policy's week. With
                        ' @@DATEFIRST = 7 and a Wednesday, DATEPART(dw) is 4, so the offset is 7 -
                        ' 4 - 6 = -3, which is the preceding Sunday.
                        SQLBuilder.Append(SQLQuery.Replace(DateReplacePlaceholder, " DATEADD(dd, @@DATEFIRST - DATEPART(dw, policyEffDate) - 6, DateDiff(dd,0, policyEffDate)) as [xaxis]").Replace(GroupByDateReplacePlaceholder, " GROUP BY DATEADD(dd, @@DATEFIRST - DATEPART(dw, policyEffDate) - 6, DateDiff(dd,0, policyEffDate)) "))
                    Case ReportGrouping.Month
                        ' DATEPART(mm) gives only the month number from 1 to 12, so the same month
                        ' in different years falls into one group.
                        SQLBuilder.Append(SQLQuery.Replace(DateReplacePlaceholder, " DATEPART(mm, policyEffDate) AS [xaxis] ").Replace(GroupByDateReplacePlaceholder, " GROUP BY DATEPART(mm,0,policyEffDate) "))
                End Select

            Case AgencyPerformanceReportType.Fees
                SQLBuilder.Append(" SUM(clientInfo.agencyFee) AS [yaxis] ")

            Case AgencyPerformanceReportType.Premiums
                SQLBuilder.Append(" SUM(clientInfo.premium) AS [yaxis] ")

            Case AgencyPerformanceReportType.Cancellations
                SQLBuilder.Append(" COUNT(clientInfo.clientID) AS [yaxis] ")

            Case AgencyPerformanceReportType.UnearnedCommissions
                ' Keeps only negative commission entries whose agentID is below 1, dated within
                ' the range, then totals them per day. The location and policy type filters test
                ' columns of the LEFT-joined clientInfo row.
                SQLBuilder.Append(" SUM(Commissions.commission) AS [yaxis] " &
                    "    CONVERT(datetime, DateDiff(dd,0, [date])) AS [xaxis] " &
                    " FROM dbo.Commissions WITH (nolock) " &
                    "LEFT JOIN clientInfo WITH (nolock) " &
                    "    ON Commissions.ClientID = clientInfo.ClientID " &
                    "WHERE Commissions.Commission < 0 AND " &
                    "    (Commissions.[date] BETWEEN @startdate AND @enddate) " &
                    "    AND Commissions.agentID < 1 " + ReturnSubQueryForSelectedLocation(LocationID, ParameterList, "clientinfo") + ReturnSubQueryForPolicyTypes(PolicyTypeFilter, ParameterList) +
                    vbTab + "GROUP BY DATEDIFF(dd,0,[date]) " +
                    vbTab + "ORDER BY [xaxis]")
            Case AgencyPerformanceReportType.Commission
                ' Same per-day total as the branch above, without the restriction to negative
                ' amounts.
                SQLBuilder.Append("SELECT SUM(Commissions.commission) as [yaxis] " +
                    "    CONVERT(datetime, DateDiff(dd,0, [date])) AS [xaxis] " +
                    " FROM dbo.Commissions WITH (nolock) " +
                    "    LEFT JOIN clientInfo WITH (nolock) " +
                    "        ON Commissions.ClientID = clientInfo.ClientID  " +
                    "WHERE (Commissions.[date] BETWEEN @startdate AND @enddate) " +
                    "    AND Commissions.agentID < 1 " + ReturnSubQueryForSelectedLocation(LocationID, ParameterList, "clientinfo") + ReturnSubQueryForPolicyTypes(PolicyTypeFilter, ParameterList) +
                    vbTab + "GROUP BY DATEDIFF(dd,0,[date]) " +
                    vbTab + "ORDER BY [xaxis]")
        End Select

        Dim ReturnValue As New IPReturnDataset

        ' The temp table script, when present, runs in this same batch after the USE statement, so
        ' #tempdates exists when the SELECT reads it.
        Dim SQLDBName As String = "USE " + QuoteDatabaseName(ipsys.DatabaseName) + "; " + vbCrLf + SQLBuilder.ToString

        ' ParameterList holds the start and end dates plus whatever the helpers appended while
        ' building the chosen branch.
        Using ReportResults As SqlDataReader = SqlHelper.ExecuteReader(Globals.CreateDBConnectionStringIP(ipsys.DatabaseServer, ""), CommandType.Text, SQLDBName, ParameterList.ToArray)
            ReturnValue.Data.Tables("ReturnTable").Load(ReportResults)
        End Using

        Return ReturnValue
    End Function
#End Region

#Region "Welcome page reports"

    <WebMethod()>
    Public Function RunWelcomeScreenReport(ByVal authKey As String, ByVal ipsys As IPCoreLib.IPSystem, ByVal Account As IPCoreLib.AccountInfo.c, ByVal AgentID As Integer, ByVal LocationID As Integer) As String
        Globals.AuthenticateWebCaller(authKey)
        ' The four properties are set before GenerateReport is called, and the result is converted
        ' to a String with CStr for the web response.
        Dim WSRM As New IPCoreLib.WelcomeScreenReportMaker()
        WSRM.Account = Account
        WSRM.ServerConfig = ipsys
        WSRM.AgentID = AgentID
        WSRM.LocationID = LocationID

        Return CStr(WSRM.GenerateReport)

    End Function

#End Region

End Class
