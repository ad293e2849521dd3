Option Strict Off
Option Explicit On

''' <summary>
''' Contact manager (Agency Tools ▸ Contact Manager): the agency's contacts table, added, changed and deleted in the grid.
''' </summary>
Friend Class frmContact

    Private ReadOnly _Columns() As String = {"contactName", "Category", "contactAdd", "contactCity", "contactState", "contactZip", "contactPhone1", "contactPhone2", "contactWork", "contactCell", "contactEmail1", "contactEmail2", "contactWeb", "contactNotes"}
    Private _Data As DataTable

    Private Sub frmContact_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
    End Sub

    Private Sub LoadData()
        Try
            _Data = FormData.LoadTable("SELECT contactID, contactName, Category, contactAdd, contactCity, contactState, contactZip, contactPhone1, contactPhone2, contactWork, contactCell, contactEmail1, contactEmail2, contactWeb, contactNotes FROM contacts WITH (NOLOCK) ORDER BY contactName")
            FormData.Bind(dgv, _Data)
            dgv.Columns("contactID").Visible = False
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If _Data Is Nothing Then Exit Sub
        dgv.EndEdit()
        Try
            FormData.SaveTable(_Data, "contacts", "contactID", _Columns)
            AfterSave()
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to save", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub AfterSave()
    End Sub

End Class
