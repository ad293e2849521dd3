Option Strict Off
Option Explicit On

''' <summary>
''' Reconcile payments (Payments ▸ Reconcile Payments): the payments of a date range not yet
''' reconciled; the ones ticked are marked checked and confirmed (recCheck, recConfirm).
''' </summary>
Friend Class frmReconcile

    Private _Data As DataTable

    Private Sub frmReconcile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dtpStart.Value = LocalTime().Date.AddDays(-30)
        dtpEnd.Value = LocalTime().Date
        LoadData()
    End Sub

    Private Sub LoadData()
        Dim sql As String = "SELECT p.PaymentID, p.payDate, c.applicantName, p.payName, p.payType, p.payMethod, p.payTotal, p.checkNum, p.recConfirm " &
                            "FROM paymentInfo p WITH (NOLOCK) LEFT JOIN clientInfo c WITH (NOLOCK) ON c.clientID = p.ClientID " &
                            "WHERE p.payDate >= @from AND p.payDate < @to AND (p.void = 0 OR p.void IS NULL)"
        If Not chkShowReconciled.Checked Then sql &= " AND (p.recConfirm = 0 OR p.recConfirm IS NULL)"
        sql &= " ORDER BY p.payDate"
        Try
            _Data = FormData.LoadTable(sql, FormData.Param("@from", dtpStart.Value.Date), FormData.Param("@to", dtpEnd.Value.Date.AddDays(1)))
            _Data.Columns.Add("Reconcile", GetType(Boolean))
            For Each row As DataRow In _Data.Rows
                row("Reconcile") = DataConvert.ToInt32(row("recConfirm"), 0) <> 0
            Next
            _Data.AcceptChanges()
            dgv.DataSource = _Data
            For Each col As DataGridViewColumn In dgv.Columns
                col.ReadOnly = col.Name <> "Reconcile"
            Next
            dgv.Columns("recConfirm").Visible = False
            dgv.Columns("PaymentID").HeaderText = "Receipt #"
            dgv.Columns("applicantName").HeaderText = "Client"
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load payments", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadData()
    End Sub

    Private Sub btnReconcile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReconcile.Click
        If _Data Is Nothing Then Exit Sub
        dgv.EndEdit()
        Dim count As Integer = 0
        For Each row As DataRow In _Data.Rows
            Dim ticked As Boolean = DataConvert.ToBoolean(row("Reconcile"), False)
            Dim was As Boolean = DataConvert.ToInt32(row("recConfirm"), 0) <> 0
            If ticked <> was Then
                FormData.Exec("UPDATE paymentInfo SET recCheck = @v, recConfirm = @v WHERE PaymentID = @id",
                              FormData.Param("@v", If(ticked, 1, 0)), FormData.Param("@id", row("PaymentID")))
                count += 1
            End If
        Next
        MessageBox.Show(count & " payment(s) updated.", "Reconcile Payments", MessageBoxButtons.OK, MessageBoxIcon.Information)
        LoadData()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
