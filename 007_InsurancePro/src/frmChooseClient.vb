Option Strict Off
Option Explicit On

''' <summary>
''' Picks a client by name, business name or policy number. The pick is left in ClientID and
''' ClientName, and in selClientID and chosenClient for the callers that read those; ClientID 0
''' means nothing was picked. With chooseClientsAll False only the clients of the current office
''' location are offered.
''' </summary>
Friend Class frmChooseClient

    Public Property ClientID As Integer = 0
    Public Property ClientName As String = String.Empty

    Private Sub frmChooseClient_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dgv.ReadOnly = True
        dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
    End Sub

    Private Sub frmChooseClient_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' each showing starts with no pick
        If Not Me.Visible Then Exit Sub
        ClientID = 0
        ClientName = String.Empty
        selClientID = 0
        chosenClient = String.Empty
        txtSearch.Focus()
    End Sub

    ''' <summary>
    ''' Empties the search and the pick before the chooser is shown again.
    ''' </summary>
    Public Sub ClearMe()
        txtSearch.Text = String.Empty
        dgv.DataSource = Nothing
        ClientID = 0
        ClientName = String.Empty
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim sql As String = "SELECT TOP 200 c.clientID, c.applicantName, c.businessName, c.policyNum, co.coName, c.addressStreet, c.addressCity " &
                            "FROM clientInfo c WITH (NOLOCK) LEFT JOIN companyInfo co WITH (NOLOCK) ON co.companyID = c.companyID " &
                            "WHERE (c.deleted = 0 OR c.deleted IS NULL) AND (c.applicantName LIKE @name OR c.businessName LIKE @name OR c.policyNum LIKE @name)"
        Dim params As New List(Of SqlClient.SqlParameter)
        params.Add(FormData.Param("@name", "%" & txtSearch.Text.Trim & "%"))
        If Not chooseClientsAll AndAlso currentAgencyLocation IsNot Nothing Then
            sql &= " AND c.agencyID = @agencyID"
            params.Add(FormData.Param("@agencyID", currentAgencyLocation.RecordID))
        End If
        sql &= " ORDER BY c.applicantName"
        Try
            dgv.DataSource = FormData.LoadTable(sql, params.ToArray)
            dgv.Columns("clientID").Visible = False
            dgv.Columns("applicantName").HeaderText = "Name"
            dgv.Columns("coName").HeaderText = "Company"
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to search", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If dgv.CurrentRow Is Nothing Then Exit Sub
        Dim row As DataRow = DirectCast(dgv.CurrentRow.DataBoundItem, DataRowView).Row
        ClientID = DataConvert.ToInt32(row("clientID"), 0)
        ClientName = DataConvert.ToString(row("applicantName"), String.Empty)
        If ClientName = String.Empty Then ClientName = DataConvert.ToString(row("businessName"), String.Empty)
        selClientID = ClientID
        chosenClient = ClientName
        chosenPolicyNum = DataConvert.ToString(row("policyNum"), String.Empty)
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub dgv_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgv.CellDoubleClick
        If e.RowIndex >= 0 Then btnSelect_Click(sender, EventArgs.Empty)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ClientID = 0
        ClientName = String.Empty
        selClientID = 0
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub

End Class
