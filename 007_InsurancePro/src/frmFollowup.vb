Option Strict Off
Option Explicit On

''' <summary>
''' Followups (Agency Tools ▸ Followups): the reminders set to follow up a quote, a payment or a
''' renewal that are not done and are due by a date; Mark Done closes the selected ones.
''' </summary>
Friend Class frmFollowup

    Private Sub frmFollowup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dgv.ReadOnly = True
        dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dtpThrough.Value = LocalTime().Date
        LoadData()
    End Sub

    Private Sub LoadData()
        Dim sql As String = "SELECT r.reminderID, r.remDate, c.applicantName, c.policyNum, c.homePhone, a.agentName, " &
                            "r.quoteFollow, r.paymentFollow, r.renewFollow, r.memo1 " &
                            "FROM Reminders r WITH (NOLOCK) LEFT JOIN clientInfo c WITH (NOLOCK) ON c.clientID = r.ClientID " &
                            "LEFT JOIN agentInfo a WITH (NOLOCK) ON a.agentID = r.AgentID " &
                            "WHERE r.done = 0 AND (r.quoteFollow <> 0 OR r.paymentFollow <> 0 OR r.renewFollow <> 0) AND r.remDate < @through"
        Dim params As New List(Of SqlClient.SqlParameter)
        params.Add(FormData.Param("@through", dtpThrough.Value.Date.AddDays(1)))
        If currentLogin IsNot Nothing AndAlso currentLogin.RecordID > 0 AndAlso Not currentLogin.IsAdmin Then
            sql &= " AND r.AgentID = @agentID"
            params.Add(FormData.Param("@agentID", currentLogin.RecordID))
        End If
        sql &= " ORDER BY r.remDate"
        Try
            dgv.DataSource = FormData.LoadTable(sql, params.ToArray)
            dgv.Columns("reminderID").Visible = False
            dgv.Columns("remDate").HeaderText = "Due"
            dgv.Columns("applicantName").HeaderText = "Client"
            dgv.Columns("agentName").HeaderText = "Agent"
            dgv.Columns("memo1").HeaderText = "Memo"
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load followups", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadData()
    End Sub

    Private Sub btnDone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDone.Click
        For Each r As DataGridViewRow In dgv.SelectedRows
            Dim row As DataRow = DirectCast(r.DataBoundItem, DataRowView).Row
            FormData.Exec("UPDATE Reminders SET done = 1, comDate = @comDate WHERE reminderID = @id",
                          FormData.Param("@comDate", LocalTime().Date), FormData.Param("@id", row("reminderID")))
        Next
        LoadData()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
