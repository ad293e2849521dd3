''' <summary>
''' The agency database that ipdbcreate.sql makes, read and searched the way the desktop does it through
''' SqlHelper (016).
''' </summary>
Public Class AgencyDatabaseTests
    Implements IClassFixture(Of AgencyDatabase)

    Private ReadOnly db As AgencyDatabase

    Public Sub New(fixture As AgencyDatabase)
        db = fixture
    End Sub

    <Fact>
    Public Sub FirstRunFindsTheRowsTheDesktopReads()
        ' frmMain, Settings.New, frmWriteCheck and frmNewPolicyDialog read these rows and fail or fall back
        ' to defaults without them.
        Assert.Equal(0, CInt(SqlHelper.ExecuteScalar(db.ConnectionString, CommandType.Text, "SELECT TOP 1 logonRequired FROM agencyInfo WITH (NOLOCK)")))
        Assert.Equal(1, CInt(SqlHelper.ExecuteScalar(db.ConnectionString, CommandType.Text, "SELECT COUNT(1) FROM agencyInfo WITH (NOLOCK) WHERE Deleted = 0")))
        Assert.Equal(1, CInt(SqlHelper.ExecuteScalar(db.ConnectionString, CommandType.Text, "SELECT COUNT(1) FROM Options WITH (NOLOCK)")))
        Assert.Equal(1, CInt(SqlHelper.ExecuteScalar(db.ConnectionString, CommandType.Text, "SELECT COUNT(1) FROM checkSettings WITH (NOLOCK)")))
        Using dr = SqlHelper.ExecuteReader(db.ConnectionString, CommandType.Text, "SELECT policyType FROM policyTypes WITH (nolock) WHERE NOT policyType IS NULL AND policyType <> '' AND NOT policyType LIKE '<add A New Type>' ORDER BY policyType")
            Assert.True(dr.Read())
        End Using
    End Sub

    <Theory>
    <InlineData("Contains", "Walk", True)>
    <InlineData("Starts with", "Hawk", True)>
    <InlineData("Starts with", "Walk", False)>
    <InlineData("Ends with", "Ann", True)>
    Public Sub SearchForPolicyFindsClientByName(searchType As String, name As String, found As Boolean)
        Dim clientID = AddClient("Hawkwalker, Ann", "Active", "2026-02-01")
        ' frmFindClient.CreateSearchQuery: the ticked filters plus AllStatus and SortOption.
        Dim rows = Search(New SqlParameter("MaxResults", 50D), New SqlParameter("NameSearchType", searchType), New SqlParameter("Name", name),
                          New SqlParameter("AllStatus", 1), New SqlParameter("SortOption", "Client Name"))
        Assert.Equal(found, rows.Any(Function(r) CInt(r("clientID")) = clientID AndAlso CStr(r("coName")) = "Test Mutual"))
    End Sub

    <Fact>
    Public Sub SearchForPolicyKeepsOnlyTickedStatusesAndLocations()
        AddClient("Statuscheck, Bo", "Cancelled", "2026-02-01")
        Assert.Empty(Search(New SqlParameter("Name", "Statuscheck"), New SqlParameter("AllStatus", 0), New SqlParameter("Active", 1), New SqlParameter("SortOption", "")))
        Assert.Single(Search(New SqlParameter("Name", "Statuscheck"), New SqlParameter("AllStatus", 0), New SqlParameter("Cancelled", 1), New SqlParameter("SortOption", "")))
        Assert.Single(Search(New SqlParameter("Name", "Statuscheck"), New SqlParameter("Locations", "3,1"), New SqlParameter("AllStatus", 1), New SqlParameter("SortOption", "")))
        Assert.Empty(Search(New SqlParameter("Name", "Statuscheck"), New SqlParameter("Locations", "2"), New SqlParameter("AllStatus", 1), New SqlParameter("SortOption", "")))
    End Sub

    <Fact>
    Public Sub EodCompanyPaymentsTotalsTheDayAndLatePaymentsPerCompany()
        Dim clientID = AddClient("Payer, Eve", "Active", "2026-03-01")
        Dim companyID = CInt(SqlHelper.ExecuteScalar(db.ConnectionString, CommandType.Text, "SELECT companyID FROM companyInfo WHERE coName = 'Test Mutual'"))
        For Each p In {("2026-03-05 10:00", "Payment", "Cash", 100D), ("2026-03-05 12:00", "Payment", "Check to Company", 70D),
                       ("2026-03-05 13:00", "NSF", "Cash", 25D), ("2026-03-04 16:00", "Payment", "Cash", 40D), ("2026-03-06 09:00", "Payment", "Cash", 11D)}
            SqlHelper.ExecuteNonQuery(db.ConnectionString, CommandType.Text,
                "INSERT INTO paymentInfo (ClientID, CompanyID, AgentID, agencyID, payDate, payType, payMethod, payAmount, payFee) VALUES (@c, @co, 1, 2, @d, @t, @m, @a, 0)",
                New SqlParameter("c", clientID), New SqlParameter("co", companyID), New SqlParameter("d", CDate(p.Item1)), New SqlParameter("t", p.Item2),
                New SqlParameter("m", p.Item3), New SqlParameter("a", p.Item4))
        Next
        ' frmEODReconciliation.3: the day from midnight to 23:59, the last report's date and id.
        Dim totals As New Dictionary(Of String, Decimal)
        Using dr = SqlHelper.ExecuteReader(db.ConnectionString, CommandType.StoredProcedure, "[stpEodCompanyPayments]",
                New SqlParameter("paydate", #3/5/2026#), New SqlParameter("paydate2", #3/5/2026 11:59:00 PM#), New SqlParameter("Agencyid", 2),
                New SqlParameter("LastReportDate", #3/4/2026#), New SqlParameter("lastReportid", -1))
            While dr.Read()
                totals(dr("CoName").ToString()) = CDec(dr("CompanyAmount"))
            End While
        End Using
        ' 100 of the day plus 40 entered late; the payment straight to the company and the next day's are left out.
        Assert.Equal(140D, totals("Test Mutual"))
        Assert.Equal(25D, totals("zzNSF"))
        Assert.Equal(2, totals.Count)
    End Sub

    Private Function AddClient(applicant As String, status As String, effective As String) As Integer
        SqlHelper.ExecuteNonQuery(db.ConnectionString, CommandType.Text,
            "IF NOT EXISTS (SELECT 1 FROM companyInfo WHERE coName = 'Test Mutual') INSERT INTO companyInfo (coName, coWeb) VALUES ('Test Mutual', 'mutual.example')")
        Return CInt(SqlHelper.ExecuteScalar(db.ConnectionString, CommandType.Text,
            "INSERT INTO clientInfo (applicantName, quoteStatus, policyEffDate, policyType, agencyID, agentID, companyID) " &
            "VALUES (@n, @s, @e, 'Auto', 1, 1, (SELECT companyID FROM companyInfo WHERE coName = 'Test Mutual')); SELECT SCOPE_IDENTITY()",
            New SqlParameter("n", applicant), New SqlParameter("s", status), New SqlParameter("e", CDate(effective))))
    End Function

    Private Function Search(ParamArray parameters() As SqlParameter) As List(Of Dictionary(Of String, Object))
        Dim rows As New List(Of Dictionary(Of String, Object))
        Using dr = SqlHelper.ExecuteReader(db.ConnectionString, CommandType.StoredProcedure, "stpSearchForPolicy", parameters)
            While dr.Read()
                rows.Add(Enumerable.Range(0, dr.FieldCount).ToDictionary(Function(i) dr.GetName(i), Function(i) dr.GetValue(i), StringComparer.OrdinalIgnoreCase))
            End While
        End Using
        Return rows
    End Function
End Class
