Option Strict Off
Option Explicit On

''' <summary>
''' Bank accounts (Payments ▸ Setup Bank Accounts): the bankAccounts of the agency, added, changed and deleted in the grid.
''' </summary>
Friend Class frmBank

    Private ReadOnly _Columns() As String = {"agencyID", "accName", "accType", "accStartBal", "startBalance", "endBalance"}
    Private _Data As DataTable

    Private Sub frmBank_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
    End Sub

    Private Sub LoadData()
        Try
            _Data = FormData.LoadTable("SELECT bankID, agencyID, accName, accType, accStartBal, startBalance, endBalance FROM bankAccounts WITH (NOLOCK)")
            FormData.Bind(dgv, _Data)
            dgv.Columns("bankID").Visible = False
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If _Data Is Nothing Then Exit Sub
        dgv.EndEdit()
        Try
            FormData.SaveTable(_Data, "bankAccounts", "bankID", _Columns)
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

    Private Sub dgv_DefaultValuesNeeded(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs) Handles dgv.DefaultValuesNeeded
        If currentAgencyLocation IsNot Nothing Then e.Row.Cells("agencyID").Value = currentAgencyLocation.RecordID
        e.Row.Cells("accStartBal").Value = 0D
    End Sub

End Class
