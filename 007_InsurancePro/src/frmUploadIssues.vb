Option Strict Off
Option Explicit On

''' <summary>
''' The documents that could not be sent to online storage (the screens that upload add them to
''' dicCSFiles by object name). Retry sends them again; the ones sent leave the list.
''' </summary>
Friend Class frmUploadIssues

    Public dicCSFiles As New Dictionary(Of String, CloudStorage.CSFile)

    Private Sub frmUploadIssues_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dgv.ReadOnly = True
        FillList()
    End Sub

    Private Sub frmUploadIssues_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        FillList()
    End Sub

    Private Sub FillList()
        Dim dt As New DataTable
        dt.Columns.Add("File", GetType(String))
        dt.Columns.Add("Problem", GetType(String))
        For Each kv As KeyValuePair(Of String, CloudStorage.CSFile) In dicCSFiles
            Dim problem As String = String.Empty
            If kv.Value IsNot Nothing AndAlso kv.Value.Error IsNot Nothing Then problem = kv.Value.Error.ErrorMessage
            dt.Rows.Add(kv.Key, problem)
        Next
        dgv.DataSource = dt
    End Sub

    Private Sub btnRetry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRetry.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            For Each key As String In dicCSFiles.Keys.ToList
                Dim cf As CloudStorage.CSFile = CloudStorage.CSManager.ExecuteCloudFileUpload2(dicCSFiles(key))
                If cf.IsCompleted Then dicCSFiles.Remove(key)
            Next
        Catch ex As Exception
            Logging.Log(ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        FillList()
        If dicCSFiles.Count = 0 Then
            MessageBox.Show("All documents were sent.", "Upload Issues", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
