''' <summary>
''' The business summary of the reports service (Reports.RunIncomeSummaryReport -> ReportRunning) over an agency
''' database on the SQL Server stand-in.
''' </summary>
Public Class ReportRunningTests
    Implements IDisposable

    Private ReadOnly _Database As String
    Private ReadOnly _System As IPSystem

    Public Sub New()
        _Database = SqlServerStandIn.CreateDatabase("IP_CoreLibReports_", SqlServerStandIn.AgencyTableScript("clientInfo"), SqlServerStandIn.AgencyTableScript("agencyInfo"),
            "INSERT INTO agencyInfo (agencyName) VALUES ('Main Street'); INSERT INTO agencyInfo (agencyName) VALUES ('Uptown');",
            "INSERT INTO clientInfo (quoteStatus, policyEffDate, premium, agencyFee, agencyCommission, agentCommission, ueCommAg1, agencyID, deleted) VALUES ('Active', '2026-03-02', 1000, 50, 150, 60, 10, 1, 0);" &
            "INSERT INTO clientInfo (quoteStatus, policyEffDate, premium, agencyFee, agencyCommission, agentCommission, ueCommAg1, agencyID, deleted) VALUES ('Renewal', '2026-03-20', 500, 25, 75, 0, 0, 1, 0);" &
            "INSERT INTO clientInfo (quoteStatus, policyEffDate, premium, agencyFee, agencyCommission, agentCommission, ueCommAg1, agencyID, deleted) VALUES ('Quote', '2026-03-05', 900, 0, 0, 0, 0, 1, 0);" &
            "INSERT INTO clientInfo (quoteStatus, policyEffDate, premium, agencyFee, agencyCommission, agentCommission, ueCommAg1, agencyID, deleted) VALUES ('Active', '2026-03-06', 700, 30, 100, 0, 0, 2, 0);" &
            "INSERT INTO clientInfo (quoteStatus, policyEffDate, premium, agencyFee, agencyCommission, agentCommission, ueCommAg1, agencyID, deleted) VALUES ('Active', '2026-04-06', 800, 30, 100, 0, 0, 1, 0);")
        _System = New IPSystem With {.DatabaseServer = "IPS1", .DatabaseName = _Database}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlServerStandIn.DropDatabase(_Database)
    End Sub

    <Fact>
    Public Sub SummaryCountsThePeriodsSoldPoliciesOfOneLocation()
        Dim result = ReportRunning.RunIncomeSummaryReport(_System, 1, #3/1/2026#, #3/31/2026#)

        Assert.Equal("Main Street", result.LocationName)
        Assert.Equal(2, result.SoldPolicyCount)
        Assert.Equal(1500.0, result.TotalPremium)
        Assert.Equal(75.0, result.TotalFees)
        Assert.Equal(165.0, result.NetCommission)
        Assert.Equal(10.0, result.TotalUnearnedCommission)
        Assert.Contains("Location: Main Street", result.ReportHTML)
    End Sub

    <Fact>
    Public Sub AllLocationsLeavesOutTheLocationFilter()
        Dim result = ReportRunning.RunIncomeSummaryReport(_System, AgencyLocations.AllLocations, #3/1/2026#, #3/31/2026#)

        Assert.Equal(String.Empty, result.LocationName)
        Assert.Equal(3, result.SoldPolicyCount)
        Assert.Equal(2200.0, result.TotalPremium)
    End Sub
End Class
