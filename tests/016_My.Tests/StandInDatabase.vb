''' <summary>
''' What the SqlHelper tests share: one database made for this test run on the SQL Server stand-in (ScriptDatabase),
''' with the table they work on.
''' </summary>
Public Class StandInDatabase
    Inherits ScriptDatabase

    Public Sub New()
        MyBase.New("IP_SqlHelperTests_")
        Execute("CREATE TABLE dbo.tblPayments (paymentID int IDENTITY(1,1) PRIMARY KEY, payer nvarchar(50) NOT NULL UNIQUE, amount money NULL, paid datetime NULL)")
    End Sub
End Class
