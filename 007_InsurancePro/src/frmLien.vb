Option Strict Off
Option Explicit On

''' <summary>
''' Lienholders and certificate holders (certInfo): the ones of the client the calling screen
''' (lienForm) shows, or all of them, added, changed and deleted in the grid. Select hands the
''' chosen one to the calling screen: selLienID and gotLienInfo (with the LienHolder where the
''' screen takes one).
''' </summary>
Friend Class frmLien

    Private ReadOnly _Columns() As String = {"lienName", "lienType", "lienAddress", "lienPhone", "lienFax", "loanNum", "vehDesc", "lienNotes", "lienDate"}
    Private _Data As DataTable
    Private _ClientID As Integer = 0

    Private Sub frmLien_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        _ClientID = 0
        Try
            If lienForm IsNot Nothing Then _ClientID = DataConvert.ToInt32(CallByName(lienForm, "ClientID", CallType.Get), 0)
        Catch ex As Exception
            ' the calling screen has no client: all lienholders are offered
            _ClientID = 0
        End Try
        LoadData()
    End Sub

    Private Sub LoadData()
        Dim sql As String = "SELECT lienID, clientID, " & String.Join(", ", _Columns) & " FROM certInfo WITH (NOLOCK)"
        Dim params As New List(Of SqlClient.SqlParameter)
        If _ClientID > 0 Then
            sql &= " WHERE clientID = @clientID"
            params.Add(FormData.Param("@clientID", _ClientID))
        End If
        sql &= " ORDER BY lienName"
        Try
            _Data = FormData.LoadTable(sql, params.ToArray)
            FormData.Bind(dgv, _Data)
            dgv.Columns("lienID").Visible = False
            dgv.Columns("clientID").Visible = False
            dgv.Columns("lienAddress").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load lienholders", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub Save()
        dgv.EndEdit()
        Dim extra As New Dictionary(Of String, Object)
        If _ClientID > 0 Then extra("clientID") = _ClientID
        FormData.SaveTable(_Data, "certInfo", "lienID", _Columns, extra)
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If _Data Is Nothing Then Exit Sub
        Try
            Save()
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to save", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If _Data Is Nothing OrElse dgv.CurrentRow Is Nothing OrElse dgv.CurrentRow.IsNewRow Then Exit Sub
        Dim row As DataRow = DirectCast(dgv.CurrentRow.DataBoundItem, DataRowView).Row
        Try
            ' a new or changed lienholder is saved first so the screen reads it back
            If _Data.GetChanges IsNot Nothing Then Save()
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to save", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        selLienID = DataConvert.ToInt32(row("lienID"), 0)
        Dim lh As New LienHolder
        lh.RecordID = selLienID
        lh.LienName = DataConvert.ToString(row("lienName"), String.Empty)
        lh.LienType = DataConvert.ToString(row("lienType"), String.Empty)
        lh.Address = DataConvert.ToString(row("lienAddress"), String.Empty)
        lh.Phone = DataConvert.ToString(row("lienPhone"), String.Empty)
        lh.Fax = DataConvert.ToString(row("lienFax"), String.Empty)
        lh.Notes = DataConvert.ToString(row("lienNotes"), String.Empty)
        lh.LoanNumber = DataConvert.ToString(row("loanNum"), String.Empty)
        lh.VehicleDescription = DataConvert.ToString(row("vehDesc"), String.Empty)
        lh.ClientID = DataConvert.ToInt32(row("clientID"), 0)

        If TypeOf lienForm Is frmXFDLViewer Then
            DirectCast(lienForm, frmXFDLViewer).gotLienInfo(lh)
        ElseIf lienForm IsNot Nothing Then
            Try
                lienForm.gotLienInfo()
            Catch ex As MissingMemberException
                ' the calling screen only manages its lienholders
            End Try
        End If
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
