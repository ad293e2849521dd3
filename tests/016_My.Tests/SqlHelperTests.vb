''' <summary>
''' 016's SqlHelper run against the SQL Server stand-in through Mono's SqlClient: the stateless calls, a context whose
''' transaction is committed or rolled back, and the errors the callers test for.
''' </summary>
Public Class SqlHelperTests
    Implements IClassFixture(Of StandInDatabase)

    Private ReadOnly db As StandInDatabase

    Public Sub New(db As StandInDatabase)
        Me.db = db
    End Sub

    Private Function CountOf(payer As String) As Integer
        Return CInt(SqlHelper.ExecuteScalar(db.ConnectionString, CommandType.Text, "SELECT COUNT(*) FROM tblPayments WITH (NOLOCK) WHERE payer = @payer", New SqlParameter("@payer", payer)))
    End Function

    <Fact>
    Public Sub ExecuteNonQueryStoresAParameterisedRowThatExecuteScalarReadsBack()
        Dim rows = SqlHelper.ExecuteNonQuery(db.ConnectionString, CommandType.Text, "INSERT INTO tblPayments (payer, amount, paid) VALUES (@payer, @amount, @paid)",
                                             New SqlParameter("@payer", "Scalar"), New SqlParameter("@amount", 12.5D), New SqlParameter("@paid", New DateTime(2020, 2, 3)))
        Assert.Equal(1, rows)
        Dim amount = SqlHelper.ExecuteScalar(db.ConnectionString, CommandType.Text, "SELECT amount FROM dbo.tblPayments WHERE payer = @payer", New SqlParameter("@payer", "Scalar"))
        Assert.Equal(12.5D, CDec(amount))
    End Sub

    <Fact>
    Public Sub ExecuteReaderReturnsTheRowsWithTheirTypes()
        SqlHelper.ExecuteNonQuery(db.ConnectionString, CommandType.Text, "INSERT INTO tblPayments (payer, paid) VALUES ('Reader', '1/31/2021')")
        Dim rdr = SqlHelper.ExecuteReader(db.ConnectionString, CommandType.Text, "SELECT TOP 1 paymentID, payer, paid FROM [dbo].[tblPayments] WHERE paid >= @from", New SqlParameter("@from", New DateTime(2021, 1, 1)))
        Try
            Assert.True(rdr.Read())
            Assert.IsType(Of Integer)(rdr("paymentID"))
            Assert.Equal("Reader", rdr("payer"))
            Assert.Equal(New DateTime(2021, 1, 31), rdr("paid"))
            Assert.False(rdr.Read())
        Finally
            rdr.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AContextTransactionThatIsCommittedKeepsItsRows()
        Dim context = SqlHelper.CreateContext(db.ConnectionString)
        Try
            SqlHelper.BeginTransaction(context)
            SqlHelper.ExecuteNonQuery(context, CommandType.Text, "INSERT INTO tblPayments (payer) VALUES (@payer)", New SqlParameter("@payer", "Committed"))
            Assert.True(CInt(SqlHelper.ExecuteScalar(context, CommandType.Text, "SELECT @@IDENTITY")) > 0)
            SqlHelper.CommitTransaction(context)
        Finally
            SqlHelper.DestroyContext(context)
        End Try
        Assert.Equal(1, CountOf("Committed"))
    End Sub

    <Fact>
    Public Sub AContextTransactionThatIsRolledBackLeavesNothing()
        Dim context = SqlHelper.CreateContext(db.ConnectionString)
        Try
            SqlHelper.BeginTransaction(context)
            SqlHelper.ExecuteNonQuery(context, CommandType.Text, "INSERT INTO tblPayments (payer) VALUES (@payer)", New SqlParameter("@payer", "RolledBack"))
            Assert.Equal(1, CInt(SqlHelper.ExecuteScalar(context, CommandType.Text, "SELECT COUNT(*) FROM tblPayments WHERE payer = 'RolledBack'")))
            SqlHelper.RollbackTransaction(context)
        Finally
            SqlHelper.DestroyContext(context)
        End Try
        Assert.Equal(0, CountOf("RolledBack"))
    End Sub

    <Fact>
    Public Sub ADuplicateKeyFailsAtOnceWithItsErrorNumber()
        SqlHelper.ExecuteNonQuery(db.ConnectionString, CommandType.Text, "INSERT INTO tblPayments (payer) VALUES ('Twice')")
        Dim ex = Assert.Throws(Of SqlException)(Function() SqlHelper.ExecuteNonQuery(db.ConnectionString, CommandType.Text, "INSERT INTO tblPayments (payer) VALUES ('Twice')"))
        Assert.Equal(SqlHelper.ErrorNumbers.UniqueKeyConstraintViolation, CType(ex.Number, SqlHelper.ErrorNumbers))
        Assert.False(SqlHelper.SqlExceptionIsRetryable(ex))
        Assert.Equal(1, CountOf("Twice"))
    End Sub

    <Fact>
    Public Sub CreateContextOnAMissingDatabaseThrowsTheLoginError()
        ' SqlClient itself retries the login once after 10 s on this error unless ConnectRetryCount is 0.
        Dim ex = Assert.Throws(Of SqlException)(Function() SqlHelper.CreateContext(db.ConnectionStringFor("IP_NoSuchAgency") & "ConnectRetryCount=0;"))
        Assert.Equal(4060, ex.Number)
    End Sub
End Class
