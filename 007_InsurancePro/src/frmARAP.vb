Option Strict Off
Option Explicit On

''' <summary>
''' Accounts receivable / payable (Agency Tools ▸ Accounts Rec/Pay): the amounts the agency is owed
''' (AR) or owes (AP), kept as Reminders rows with payee, account, amount and a done flag
''' (ARPDone); added, changed and deleted in the grid.
''' </summary>
Friend Class frmARAP

    Private ReadOnly _Columns() As String = {"remDate", "AR", "AP", "payTo", "Account", "amount", "Memo", "ARPDone"}
    Private _Data As DataTable
    Private _Loading As Boolean = True

    Private Sub frmARAP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboType.Items.AddRange(New Object() {"All", "Receivable", "Payable"})
        cboType.SelectedIndex = 0
        _Loading = False
        LoadData()
    End Sub

    Private Sub LoadData()
        If _Loading Then Exit Sub
        Dim sql As String = "SELECT reminderID, remDate, AR, AP, payTo, Account, amount, Memo, ARPDone FROM Reminders WITH (NOLOCK) WHERE "
        Select Case cboType.SelectedIndex
            Case 1 : sql &= "AR <> 0"
            Case 2 : sql &= "AP <> 0"
            Case Else : sql &= "(AR <> 0 OR AP <> 0)"
        End Select
        If Not chkShowDone.Checked Then sql &= " AND (ARPDone = 0 OR ARPDone IS NULL)"
        sql &= " ORDER BY remDate"
        Try
            _Data = FormData.LoadTable(sql)
            FormData.Bind(dgv, _Data)
            dgv.Columns("reminderID").Visible = False
            dgv.Columns("remDate").HeaderText = "Due"
            dgv.Columns("ARPDone").HeaderText = "Done"
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub dgv_DefaultValuesNeeded(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs) Handles dgv.DefaultValuesNeeded
        e.Row.Cells("remDate").Value = LocalTime().Date
        e.Row.Cells("AR").Value = If(cboType.SelectedIndex = 2, 0, 1)
        e.Row.Cells("AP").Value = If(cboType.SelectedIndex = 2, 1, 0)
        e.Row.Cells("amount").Value = 0.0R
        e.Row.Cells("ARPDone").Value = 0
    End Sub

    Private Sub cboType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboType.SelectedIndexChanged
        LoadData()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadData()
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If _Data Is Nothing Then Exit Sub
        dgv.EndEdit()
        ' a new item is a reminder that doesn't pop up, posted today by the agent logged in
        Dim extra As New Dictionary(Of String, Object)
        extra("AgentID") = If(currentLogin IsNot Nothing, currentLogin.RecordID, -1)
        extra("postDate") = LocalTime().Date
        extra("done") = 0
        extra("remind") = 0
        Try
            FormData.SaveTable(_Data, "Reminders", "reminderID", _Columns, extra)
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to save", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
