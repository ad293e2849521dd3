Option Strict Off
Option Explicit On

''' <summary>
''' Agency commissions (Payments ▸ Agency Commissions): the commissions due from the companies
''' (Commissions) in a date range; received, paid date, check number, amount and notes are
''' entered in the grid and saved.
''' </summary>
Friend Class frmCommission

    Private _Data As DataTable

    ''' <summary>
    ''' unreceivedOnly starts the list on the commissions not yet received.
    ''' </summary>
    Public Sub New(ByVal unreceivedOnly As Boolean)
        MyBase.New()
        InitializeComponent()
        chkUnreceived.Checked = unreceivedOnly
    End Sub

    Private Sub frmCommission_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dtpStart.Value = New Date(LocalTime().Year, 1, 1)
        dtpEnd.Value = LocalTime().Date
        LoadData()
    End Sub

    Private Sub LoadData()
        Dim sql As String = "SELECT m.comID, m.[date], c.applicantName, co.coName, m.[Transaction], m.premium, m.commission, m.rec, m.pdDate, m.pdCheckNum, m.pdAmount, m.Notes " &
                            "FROM Commissions m WITH (NOLOCK) LEFT JOIN clientInfo c WITH (NOLOCK) ON c.clientID = m.clientID " &
                            "LEFT JOIN companyInfo co WITH (NOLOCK) ON co.companyID = m.companyID " &
                            "WHERE (m.Deleted = 0 OR m.Deleted IS NULL) AND m.[date] >= @from AND m.[date] < @to"
        If chkUnreceived.Checked Then sql &= " AND (m.rec = 0 OR m.rec IS NULL)"
        sql &= " ORDER BY m.[date]"
        Try
            _Data = FormData.LoadTable(sql, FormData.Param("@from", dtpStart.Value.Date), FormData.Param("@to", dtpEnd.Value.Date.AddDays(1)))
            dgv.DataSource = _Data
            dgv.Columns("comID").Visible = False
            For Each name As String In New String() {"date", "applicantName", "coName", "Transaction", "premium", "commission"}
                dgv.Columns(name).ReadOnly = True
            Next
            dgv.Columns("applicantName").HeaderText = "Client"
            dgv.Columns("coName").HeaderText = "Company"
            dgv.Columns("rec").HeaderText = "Received"
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load commissions", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadData()
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If _Data Is Nothing Then Exit Sub
        dgv.EndEdit()
        Try
            FormData.SaveTable(_Data, "Commissions", "comID", New String() {"rec", "pdDate", "pdCheckNum", "pdAmount", "Notes"})
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to save", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
