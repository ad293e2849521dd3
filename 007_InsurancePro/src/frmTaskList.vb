Option Strict Off
Option Explicit On

''' <summary>
''' Notes and reminders: the Reminders of an agent (or all agents) due in a date range, with the
''' completed ones on request. Reminders can be marked done and their date and memo changed.
''' frmMain_Shown opens it on the due reminders through SetScreen.
''' </summary>
Friend Class frmTaskList

    Private Const ALL_AGENTS As String = "All Agents"
    Private _Data As DataTable

    ''' <summary>
    ''' False when the caller sets the filters through SetScreen right after Show, so the list is
    ''' read once, with those filters.
    ''' </summary>
    Public Property LoadDataOnStart As Boolean = True

    Private Sub frmTaskList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.AllowUserToAddRows = False
        cboAgent.Items.Clear()
        cboAgent.Items.Add(ALL_AGENTS)
        For Each ag As Agent In gCache.Agents
            If Not ag.Deleted AndAlso Not String.IsNullOrEmpty(ag.Name) Then cboAgent.Items.Add(ag.Name)
        Next
        If currentLogin IsNot Nothing AndAlso currentLogin.RecordID > 0 AndAlso cboAgent.Items.Contains(currentLogin.Name) Then
            cboAgent.SelectedItem = currentLogin.Name
        Else
            cboAgent.SelectedIndex = 0
        End If
        dtpFrom.Value = LocalTime().Date.AddYears(-1)
        dtpTo.Value = LocalTime().Date
        If LoadDataOnStart Then LoadData()
    End Sub

    ''' <summary>
    ''' Sets the filters from parms and reads the list.
    ''' </summary>
    Public Sub SetScreen(ByVal parms As NotesParms)
        If parms Is Nothing Then Exit Sub
        If Not String.IsNullOrEmpty(parms.AgentName) AndAlso cboAgent.Items.Contains(parms.AgentName) Then
            cboAgent.SelectedItem = parms.AgentName
        ElseIf cboAgent.Items.Count > 0 Then
            cboAgent.SelectedIndex = 0
        End If
        chkShowCompleted.Checked = parms.ShowCompletedReminders
        If parms.StartRemindersDate.Year > 1900 Then dtpFrom.Value = parms.StartRemindersDate
        If parms.EndRemindersDate.Year > 1900 Then dtpTo.Value = parms.EndRemindersDate
        LoadData()
    End Sub

    Private Sub LoadData()
        Dim sql As String = "SELECT r.reminderID, r.remDate, a.agentName, c.applicantName, r.category, r.memo1, r.critical, r.done " &
                            "FROM Reminders r WITH (NOLOCK) LEFT JOIN agentInfo a WITH (NOLOCK) ON a.agentID = r.AgentID " &
                            "LEFT JOIN clientInfo c WITH (NOLOCK) ON c.clientID = r.ClientID " &
                            "WHERE r.remind <> 0 AND r.remDate >= @from AND r.remDate <= @to"
        Dim params As New List(Of SqlClient.SqlParameter)
        params.Add(FormData.Param("@from", dtpFrom.Value.Date))
        params.Add(FormData.Param("@to", dtpTo.Value.Date))
        If Not chkShowCompleted.Checked Then sql &= " AND r.done = 0"
        If cboAgent.SelectedIndex > 0 Then
            sql &= " AND a.agentName = @agent"
            params.Add(FormData.Param("@agent", cboAgent.Text))
        End If
        sql &= " ORDER BY r.remDate"
        Try
            _Data = FormData.LoadTable(sql, params.ToArray)
            dgv.DataSource = _Data
            dgv.Columns("reminderID").Visible = False
            dgv.Columns("agentName").ReadOnly = True
            dgv.Columns("applicantName").ReadOnly = True
            dgv.Columns("remDate").HeaderText = "Due"
            dgv.Columns("agentName").HeaderText = "Agent"
            dgv.Columns("applicantName").HeaderText = "Client"
            dgv.Columns("memo1").HeaderText = "Memo"
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load reminders", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadData()
    End Sub

    Private Sub btnDone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDone.Click
        If _Data Is Nothing Then Exit Sub
        For Each r As DataGridViewRow In dgv.SelectedRows
            Dim row As DataRow = DirectCast(r.DataBoundItem, DataRowView).Row
            FormData.Exec("UPDATE Reminders SET done = 1, comDate = @comDate WHERE reminderID = @id",
                          FormData.Param("@comDate", LocalTime().Date), FormData.Param("@id", row("reminderID")))
        Next
        LoadData()
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If _Data Is Nothing Then Exit Sub
        dgv.EndEdit()
        FormData.SaveTable(_Data, "Reminders", "reminderID", New String() {"remDate", "category", "memo1", "critical", "done"})
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
