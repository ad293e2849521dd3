''' <summary>The IPAdmin procedures that IPAdmin.sql makes, called as LoginStatusCheck and PendingSyncFileUtilities (010) call them.</summary>
Public Class AdminDatabaseTests
    Implements IClassFixture(Of AdminDatabase)

    Private ReadOnly db As AdminDatabase

    Public Sub New(fixture As AdminDatabase)
        db = fixture
    End Sub

    <Fact>
    Public Sub LoginPingHandsBackCheckinAndKillThroughOutputParameters()
        Dim id = CInt(SqlHelper.ExecuteScalar(db.ConnectionString, CommandType.Text,
            "INSERT INTO tblLoginLog (AgencyID, UniqueID, ComputerName, OSLogin, IPLogin, IPLoginLocationID) VALUES ('999999', @u, 'pc1', 'ann', '10.0.0.5', 1); SELECT SCOPE_IDENTITY()",
            New SqlParameter("u", Guid.Empty)))
        SqlHelper.ExecuteNonQuery(db.ConnectionString, CommandType.Text, "UPDATE tblLoginLog SET KillSwitch = 1, Killer = 'Bob' WHERE ID = @id", New SqlParameter("id", id))
        Dim pCheckinTime As New SqlParameter("CheckinTime", SqlDbType.DateTime) With {.Direction = ParameterDirection.Output}
        Dim pKillSwitch As New SqlParameter("ShouldKill", SqlDbType.Bit) With {.Direction = ParameterDirection.Output}
        Dim pKilledBy As New SqlParameter("KilledBy", SqlDbType.VarChar) With {.Direction = ParameterDirection.Output, .Size = 250}
        Using dr = SqlHelper.ExecuteReader(db.ConnectionString, CommandType.StoredProcedure, "sp_LoginPing",
                New SqlParameter("LoginID", SqlDbType.Int) With {.Value = id}, New SqlParameter("Active", SqlDbType.Bit) With {.Value = False},
                pCheckinTime, pKillSwitch, pKilledBy)
            Assert.True(CBool(pKillSwitch.Value))
            Assert.Equal("Bob", CStr(pKilledBy.Value))
            Assert.True(Math.Abs((CDate(pCheckinTime.Value) - Now).TotalMinutes) < 5)
        End Using
        Assert.False(CBool(SqlHelper.ExecuteScalar(db.ConnectionString, CommandType.Text, "SELECT Active FROM tblLoginLog WHERE ID = @id", New SqlParameter("id", id))))
    End Sub

    <Fact>
    Public Sub PendingSyncQueuesEachFileOnceAndPurgesFinishedEntries()
        For Each deleted In {False, True}
            ' SupplementalSqlDbPersistence.UpdateSyncTable
            SqlHelper.ExecuteNonQuery(db.ConnectionString, CommandType.StoredProcedure, "sp_AddPendingSyncRecord",
                New SqlParameter("@accountId", "999999"), New SqlParameter("@uniqueId", Guid.Empty.ToString), New SqlParameter("@supplementalId", 42), New SqlParameter("@actionDelete", deleted))
        Next
        Using dr = SqlHelper.ExecuteReader(db.ConnectionString, CommandType.Text, "SELECT * FROM tblPendingSync WITH (NOLOCK) WHERE supplementalId = 42")
            Assert.True(dr.Read())
            Assert.True(CBool(dr("ActionDelete")))
            Assert.False(CBool(dr("completed")))
            Assert.False(dr.Read())
        End Using
        SqlHelper.ExecuteNonQuery(db.ConnectionString, CommandType.Text, "UPDATE tblPendingSync SET completed = 1, completedTime = GETDATE() WHERE supplementalId = 42")
        SqlHelper.ExecuteNonQuery(db.ConnectionString, CommandType.StoredProcedure, "sp_PurgePendingSyncFiles")
        Assert.Equal(0, CInt(SqlHelper.ExecuteScalar(db.ConnectionString, CommandType.Text, "SELECT COUNT(1) FROM tblPendingSync WHERE supplementalId = 42")))
    End Sub
End Class
