Option Strict Off
Option Explicit On

''' <summary>
''' Check register (Payments ▸ Check Register): the checks written on a bank account from a date,
''' with the balance before and after them (the account's starting balance less the checks).
''' Print hands the lines (CheckEntries) to frmCheckRegPrint, which reads the bank, date and
''' balances from here.
''' </summary>
Friend Class frmChkRegister

    Private _Loading As Boolean = True

    Private Sub frmChkRegister_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dgv.ReadOnly = True
        dtStart.Value = New Date(LocalTime().Year, LocalTime().Month, 1)
        Try
            Dim banks As DataTable = FormData.LoadTable("SELECT bankID, accName, accStartBal FROM bankAccounts WITH (NOLOCK) ORDER BY accName")
            cboBank.DataSource = banks
            cboBank.DisplayMember = "accName"
            cboBank.ValueMember = "bankID"
        Catch ex As Exception
            Logging.Log(ex.ToString)
        End Try
        _Loading = False
        RefreshView()
    End Sub

    ''' <summary>
    ''' Reads the register again (also called after a check is printed from the preferences).
    ''' </summary>
    Public Sub RefreshView()
        If _Loading OrElse cboBank.SelectedValue Is Nothing Then Exit Sub
        Dim bankID As Integer = DataConvert.ToInt32(cboBank.SelectedValue, 0)
        Try
            Dim startBal As Double = DataConvert.ToDouble(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text,
                "SELECT accStartBal FROM bankAccounts WITH (NOLOCK) WHERE bankID = @bankID", FormData.Param("@bankID", bankID)), 0)
            startBal -= DataConvert.ToDouble(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text,
                "SELECT SUM(amount) FROM writeCheck WITH (NOLOCK) WHERE bankID = @bankID AND checkDate < @from",
                FormData.Param("@bankID", bankID), FormData.Param("@from", dtStart.Value.Date)), 0)

            Dim dt As DataTable = FormData.LoadTable("SELECT checkDate, checkNum, payTo, account, amount, memo FROM writeCheck WITH (NOLOCK) " &
                                                     "WHERE bankID = @bankID AND checkDate >= @from ORDER BY checkDate, checkID",
                                                     FormData.Param("@bankID", bankID), FormData.Param("@from", dtStart.Value.Date))
            dt.Columns.Add("balance", GetType(Double))
            CheckEntries.Clear()
            Dim balance As Double = startBal
            For Each row As DataRow In dt.Rows
                Dim amount As Double = DataConvert.ToDouble(row("amount"), 0)
                balance -= amount
                row("balance") = balance
                CheckEntries.Add(New clsCheckRegPrint(DataConvert.ToDateTime(row("checkDate"), Date.MinValue), DataConvert.ToString(row("checkNum"), String.Empty),
                                                      DataConvert.ToString(row("payTo"), String.Empty), amount, 0, balance, DataConvert.ToString(row("memo"), String.Empty)))
            Next
            dgv.DataSource = dt
            txtStart.Text = FormatCurrency(startBal)
            txtEnd.Text = FormatCurrency(balance)
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load the check register", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub cboBank_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBank.SelectedIndexChanged
        RefreshView()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshView()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        RefreshView()
        frmCheckRegPrint.Show()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
