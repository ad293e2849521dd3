Option Strict Off
Option Explicit On

''' <summary>
''' Business report, profit and loss: the income received (payments, by account) and the
''' expenses paid (checks, by account) between two dates, and the net of the two. frmPrintReport
''' reads the dates from here.
''' </summary>
Friend Class frmBusiness

    Private Sub frmBusiness_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dgv.ReadOnly = True
        dtpStartDate.Value = New Date(LocalTime().Year, LocalTime().Month, 1)
        dtpEndDate.Value = LocalTime().Date
        RunReport()
    End Sub

    Private Sub RunReport()
        Dim report As New DataTable
        report.Columns.Add("Type", GetType(String))
        report.Columns.Add("Account", GetType(String))
        report.Columns.Add("Amount", GetType(Decimal))
        Dim income As Decimal = 0D
        Dim expense As Decimal = 0D
        Try
            Dim incomeRows As DataTable = FormData.LoadTable("SELECT payType, SUM(payTotal) AS total FROM paymentInfo WITH (NOLOCK) " &
                                                             "WHERE payDate >= @from AND payDate < @to AND (void = 0 OR void IS NULL) GROUP BY payType ORDER BY payType",
                                                             FormData.Param("@from", dtpStartDate.Value.Date), FormData.Param("@to", dtpEndDate.Value.Date.AddDays(1)))
            For Each row As DataRow In incomeRows.Rows
                Dim amount As Decimal = CDec(DataConvert.ToDouble(row("total"), 0))
                income += amount
                report.Rows.Add("Income", DataConvert.ToString(row("payType"), String.Empty), amount)
            Next
            report.Rows.Add("Income", "Total Income", income)

            Dim expenseRows As DataTable = FormData.LoadTable("SELECT account, SUM(amount) AS total FROM writeCheck WITH (NOLOCK) " &
                                                              "WHERE checkDate >= @from AND checkDate < @to GROUP BY account ORDER BY account",
                                                              FormData.Param("@from", dtpStartDate.Value.Date), FormData.Param("@to", dtpEndDate.Value.Date.AddDays(1)))
            For Each row As DataRow In expenseRows.Rows
                Dim amount As Decimal = CDec(DataConvert.ToDouble(row("total"), 0))
                expense += amount
                report.Rows.Add("Expense", DataConvert.ToString(row("account"), String.Empty), amount)
            Next
            report.Rows.Add("Expense", "Total Expenses", expense)

            dgv.DataSource = report
            dgv.Columns("Amount").DefaultCellStyle.Format = "C"
            lblNet.Text = "Net profit (loss): " & FormatCurrency(income - expense)
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to run the report", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnRun_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRun.Click
        RunReport()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
