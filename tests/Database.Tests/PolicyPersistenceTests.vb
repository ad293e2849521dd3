Imports IPCoreLib

''' <summary>
''' A policy written and read back through IPCoreLib's ObjectSqlDbPersistence (008) in an agency database made
''' by ipdbcreate.sql, then found by the desktop's client search (stpSearchForPolicy).
''' </summary>
Public Class PolicyPersistenceTests
    Implements IClassFixture(Of AgencyDatabase)

    Private ReadOnly db As AgencyDatabase

    Public Sub New(fixture As AgencyDatabase)
        db = fixture
        ' Globals.LocalSqlServer: the server and login that stand in for the storage server IPA1.
        Environment.SetEnvironmentVariable("IP_SQLSERVER", "Data Source=127.0.0.1," & db.Port & ";User ID=iptest;Password=pw;")
    End Sub

    <Fact>
    Public Sub SavedPolicyLoadsBackAndIsFoundByName()
        Dim account As New IPSystem With {.DatabaseServer = "IPA1", .DatabaseName = db.DatabaseName}
        Dim saved As New PolicyHolder(-1, "Auto")
        saved.Insured.FirstName = "Rita"
        saved.Insured.LastName = "Roundtree"
        saved.ApplicantName = "Roundtree, Rita"
        saved.PolicyNumber = "RT-100"
        saved.Policy.QuoteStatus = "Active"
        saved.Policy.EffectiveDate = #4/1/2026#
        Call New ObjectSqlDbPersistence(saved, account).SaveObject()
        Assert.True(saved.RecordID > 0)

        Dim loaded As New PolicyHolder(saved.RecordID, "Auto")
        Call New ObjectSqlDbPersistence(loaded, account).LoadObject()
        Assert.Equal("RT-100", loaded.PolicyNumber)
        Assert.Equal("Roundtree, Rita", loaded.ApplicantName)
        Assert.Equal(#4/1/2026#, loaded.Policy.EffectiveDate)

        Using dr = SqlHelper.ExecuteReader(db.ConnectionString, CommandType.StoredProcedure, "stpSearchForPolicy",
                New SqlParameter("NameSearchType", "Starts with"), New SqlParameter("Name", "Roundtree"), New SqlParameter("PolicyType", "Auto"),
                New SqlParameter("AllStatus", 0), New SqlParameter("Active", 1), New SqlParameter("SortOption", "Last Name"))
            Assert.True(dr.Read())
            Assert.Equal(saved.RecordID, CInt(dr("clientID")))
            Assert.Equal("RT-100", CStr(dr("policyNum")))
            Assert.False(dr.Read())
        End Using
    End Sub
End Class
