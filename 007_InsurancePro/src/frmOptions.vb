Option Strict Off
Option Explicit On

''' <summary>
''' System options: the agency's settings row (options table), one setting a line, changed in
''' place and saved.
''' </summary>
Friend Class frmOptions

    Private _Options As DataTable
    Private _View As DataTable

    Private Sub frmOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        Try
            _Options = FormData.LoadTable("SELECT TOP 1 * FROM options WITH (NOLOCK) ORDER BY id")
            _View = New DataTable
            _View.Columns.Add("Setting", GetType(String))
            _View.Columns.Add("Value", GetType(String))
            If _Options.Rows.Count > 0 Then
                For Each col As DataColumn In _Options.Columns
                    If col.ColumnName.ToLower <> "id" Then _View.Rows.Add(col.ColumnName, DataConvert.ToString(_Options.Rows(0)(col), String.Empty))
                Next
            End If
            _View.AcceptChanges()
            dgv.DataSource = _View
            dgv.Columns("Setting").ReadOnly = True
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load the options", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If _View Is Nothing OrElse _Options.Rows.Count = 0 Then Exit Sub
        dgv.EndEdit()
        Try
            For Each row As DataRow In _View.Rows
                If row.RowState <> DataRowState.Modified Then Continue For
                Dim name As String = row("Setting").ToString
                Dim col As DataColumn = _Options.Columns(name)
                Dim text As String = DataConvert.ToString(row("Value"), String.Empty)
                Dim value As Object = If(text = String.Empty, DBNull.Value, Convert.ChangeType(text, col.DataType))
                FormData.Exec("UPDATE options SET [" & name & "] = @value WHERE id = @id",
                              FormData.Param("@value", value), FormData.Param("@id", _Options.Rows(0)("id")))
            Next
            _View.AcceptChanges()
            Me.Close()
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to save the options", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
