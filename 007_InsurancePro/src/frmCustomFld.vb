Option Strict Off
Option Explicit On

''' <summary>
''' Custom fields (Agency Tools ▸ Setup Custom Fields): the fields of each policy type's tabs (policyFields), added, changed and deleted in the grid.
''' </summary>
Friend Class frmCustomFld

    Private ReadOnly _Columns() As String = {"typeID", "tabID", "policyField", "fieldFormat"}
    Private _Data As DataTable

    Private Sub frmCustomFld_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
    End Sub

    Private Sub LoadData()
        Try
            _Data = FormData.LoadTable("SELECT fieldID, typeID, tabID, policyField, fieldFormat FROM policyFields WITH (NOLOCK) ORDER BY typeID, tabID")
            FormData.Bind(dgv, _Data)
            dgv.Columns("fieldID").Visible = False
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If _Data Is Nothing Then Exit Sub
        dgv.EndEdit()
        Try
            FormData.SaveTable(_Data, "policyFields", "fieldID", _Columns)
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
