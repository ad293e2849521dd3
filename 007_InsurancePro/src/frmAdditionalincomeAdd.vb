' A dialog for viewing, adding and removing additional commission income entries on one report. At
' construction it builds a company list from the cached companies, and on load it binds that list
' to the combo box and fills the grid. Saved entries are read from tblAdditionalIncome only while
' lstCommitems is empty, so items already placed in the public list are kept as they are. Adds and
' deletions change only lstCommitems, and RefreshGrid then rebuilds the grid and the total from
' that list. No code here writes entries back to the database.
Imports System.IO
Imports Telerik.WinControls.UI
Public Class frmAdditionalincomeAdd

    ''' <summary>
    ''' Holds a single table, Companies, with string ID and display-text columns; it is the combo
    ''' box's data source.
    ''' </summary>
    Public _ds As DataSet = Nothing
    Dim _reportid As Integer
    ''' <summary>
    ''' This is the working set behind the grid. Deleted saved entries stay in it with a Deleted
    ''' flag, and new entries carry Itemid -1.
    ''' </summary>
    Public lstCommitems As New List(Of CommissionItem)
    ''' <summary>
    ''' Sum of ComAmount over the entries that are not deleted, recomputed from zero on every
    ''' RefreshGrid.
    ''' </summary>
    Private _commtotals As Decimal = 0
    ''' <summary>
    ''' Copied into each item's AgencyId. A value of -1 is replaced with the current agency location
    ''' when an entry is added.
    ''' </summary>
    Private _Agencyreportid As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        CreateCompanyDataSet()
    End Sub
    ''' <summary>
    ''' Binds the form to an existing report. The parameterless constructor leaves both ids at 0.
    ''' </summary>
    Public Sub New(ByVal reportid As Integer, ByVal AgencyReportId As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        CreateCompanyDataSet()
        _reportid = reportid
        _Agencyreportid = AgencyReportId
    End Sub
    Private Sub CreateCompanyDataSet()

        Dim dr As DataRow


        _ds = New DataSet()
        _ds.Tables.Add(New DataTable("Companies"))
        _ds.Tables("Companies").Columns.Add("CompanyID", GetType(String))
        _ds.Tables("Companies").Columns.Add("CompanyName", GetType(String))

        For Each c As Company In gCache.Companies
            dr = _ds.Tables("Companies").NewRow
            dr("CompanyID") = c.RecordID
            ' The prefix is kept in the stored name, because btnADD copies cboCompanies.Text into
            ' CompanyName; company X appears as "Commission from X".
            dr("CompanyName") = "Commission from " & c.coName.Trim
            _ds.Tables("Companies").Rows.Add(dr)
        Next


    End Sub

    Private Sub frmAdditionalincomeAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboCompanies.DataSource = _ds.Tables("Companies")
        cboCompanies.DisplayMember = "CompanyName"
        cboCompanies.ValueMember = "CompanyId"
        LoadGrid()
    End Sub
    Private Sub LoadGrid()
        ' The context is opened outside the Try, and the Finally block releases it whether the
        ' query succeeds or fails.
        Dim cn As Object = Nothing
        cn = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            ' Querying only on an empty list means a list filled beforehand is never merged with
            ' database rows.
            If lstCommitems.Count = 0 Then
                Dim sql As System.Text.StringBuilder = New System.Text.StringBuilder()
                Dim parameters As New List(Of SqlClient.SqlParameter)

                sql.Append("Select [id],[Reportid],[companyid],[CompanyName],[agencyid],[agentid],[checkamt],[memo] ")
                ' The deleted = 0 filter keeps soft-deleted rows out of the list.
                sql.Append("from [dbo].[tblAdditionalIncome] (nolock) where ReportId = @reportid and deleted = 0")


                parameters.Clear()
                parameters.Add(New SqlClient.SqlParameter("reportid", _reportid))
                Using drcomm As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(cn, CommandType.Text, sql.ToString, parameters.ToArray())
                    If drcomm.HasRows Then
                        Do While drcomm.Read
                            Dim comm As New CommissionItem
                            comm.Itemid = CInt(drcomm("id"))
                            ' An id that is already in the list is skipped, so the same row is
                            ' never added twice.
                            Dim commItem As CommissionItem = lstCommitems.Find(Function(x) x.Itemid = comm.Itemid)
                            If commItem Is Nothing Then
                                comm.Reportid = CInt(drcomm("reportid"))
                                comm.Companyid = CStr(drcomm("companyid"))
                                comm.CompanyName = drcomm("CompanyName").ToString
                                comm.ComAmount = CDec(drcomm("checkamt"))
                                comm.Memo = drcomm("Memo").ToString
                                comm.Agentid = CInt(drcomm("Agentid"))
                                ' AgencyId comes from the constructor argument, not from the row's
                                ' agencyid column.
                                comm.AgencyId = _Agencyreportid
                                lstCommitems.Add(comm)
                            End If

                        Loop
                    End If
                End Using

            End If
            ' Runs even when no query was made, so a pre-filled list is still drawn.
            RefreshGrid()
        Catch ex As Exception
            Dim m As String = ex.Message
            ' The error is rethrown to the caller, and the context is still destroyed in Finally.
            Throw
        Finally
            If cn IsNot Nothing Then
                SqlHelper.DestroyContext(cn)
                cn = Nothing
            End If
        End Try


    End Sub
    Private Sub rgvAdditionalIncomeEntries_CellFormatting(sender As Object, e As CellFormattingEventArgs) Handles rgvAdditionalIncomeEntries.CellFormatting
        If CType(e.CellElement.ColumnInfo, GridViewDataColumn).UniqueName = "DeleteColumn" Then
            ' The image file is read from the application folder each time a delete cell is
            ' formatted.
            Dim hlpImage As Image = LoadImageFromFile(Path.Combine(My.Application.Info.DirectoryPath, "bt_delete.png"))
            CType(CType(e.CellElement, GridCommandCellElement).Children(0), RadButtonElement).Image = hlpImage
            CType(CType(e.CellElement, GridCommandCellElement).Children(0), RadButtonElement).ImageAlignment = ContentAlignment.MiddleCenter
        End If
    End Sub
    Private Sub rgvAdditionalIncomeEntries_CommandCellClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rgvAdditionalIncomeEntries.CommandCellClick
        If TypeOf rgvAdditionalIncomeEntries.CurrentRow Is Telerik.WinControls.UI.GridViewDataRowInfo Then
            If MsgBox("Are you sure you wish to delete this entry", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then


                If rgvAdditionalIncomeEntries.CurrentRow.Cells("itemid").Value >= -1 Then
                    Dim itemid As Integer = CInt(rgvAdditionalIncomeEntries.CurrentRow.Cells("itemid").Value)
                    Dim sel As CommissionItem = Nothing
                    sel = lstCommitems.FirstOrDefault(Function(c) c.Itemid = itemid)
                    ' Entries with Reportid above 0 are only flagged, with the user and time, so
                    ' RefreshGrid hides them but they stay in the list. Other entries are dropped
                    ' from the list.
                    If sel.Reportid > 0 Then
                        sel.Deleted = True
                        sel.DeletedBy = currentLogin.RecordID
                        sel.DeleteDate = Date.Now
                    Else
                        lstCommitems.Remove(sel)
                    End If
                    RefreshGrid()

                End If


                ' Removes the grid row, then rebuilds the grid from the list.
                rgvAdditionalIncomeEntries.Rows.Remove(rgvAdditionalIncomeEntries.CurrentRow)


                RefreshGrid()

            End If
        End If
    End Sub
    Private Sub RefreshGrid()
        ' The command column is added only once, on the first refresh.
        If Not rgvAdditionalIncomeEntries.Columns.Contains("DeleteColumn") Then
            Dim deleteColumn As New GridViewCommandColumn()
            deleteColumn.UniqueName = "DeleteColumn"
            deleteColumn.FieldName = "deleteid"
            deleteColumn.HeaderText = "Delete"
            Me.rgvAdditionalIncomeEntries.Columns.Add(deleteColumn)
            rgvAdditionalIncomeEntries.Columns("DeleteColumn").IsVisible = True
        End If
        _commtotals = 0
        rgvAdditionalIncomeEntries.Rows.Clear()
        For Each comm As CommissionItem In lstCommitems
            If comm.Deleted = False Then
                ' Values are added by position: id, company id, name, amount, memo. The grid's
                ' column order must match this sequence.
                rgvAdditionalIncomeEntries.Rows.Add(comm.Itemid, comm.Companyid, comm.CompanyName, comm.ComAmount, comm.Memo)
                _commtotals += comm.ComAmount
            End If


        Next
        ' With at least one entry the grid and total are shown. With none, Label5 is shown in
        ' front instead.
        If rgvAdditionalIncomeEntries.RowCount >= 1 Then
            pnlColumnheader.Visible = True
            rgvAdditionalIncomeEntries.Visible = True
            Label5.Visible = False
            lblTotal.Visible = True
            lblTotAmt.Visible = True
        Else
            pnlColumnheader.Visible = False
            rgvAdditionalIncomeEntries.Visible = False
            lblTotal.Visible = False
            lblTotAmt.Visible = False
            Label5.Visible = True
            Label5.BringToFront()
        End If
        ' Formatted as currency for the current culture; under en-US, 150.5 becomes "$150.50".
        lblTotal.Text = _commtotals.ToString("C")
    End Sub
    Private Sub btnADD_Click(sender As Object, e As EventArgs) Handles btnADD.Click
        If _Agencyreportid = -1 Then
            _Agencyreportid = currentAgencyLocation.RecordID
        End If
        Dim comm As New CommissionItem

        ' An Itemid of -1 marks an entry that has not been saved. Reportid is not set here.
        comm.Itemid = -1
        comm.AgencyId = _Agencyreportid
        comm.Agentid = currentLogin.RecordID
        comm.Companyid = CStr(cboCompanies.SelectedValue)
        comm.CompanyName = cboCompanies.Text
        ' IsNumeric is false for empty text. On failure nothing is added and the typed values stay
        ' in the fields.
        If IsNumeric(txtCheckAmt.Text) AndAlso txtCheckAmt.Text <> String.Empty Then
            comm.ComAmount = CDec(txtCheckAmt.Text)

        Else
            MsgBox("Please only enter a numerical value")
            Exit Sub
        End If
        comm.Memo = txtCommMemo.Text.Trim
        lstCommitems.Add(comm)
        ' The inputs are cleared only after the entry has been added to the list.
        txtCheckAmt.Text = String.Empty
        txtCommMemo.Text = String.Empty
        RefreshGrid()
    End Sub

    ''' <summary>
    ''' Finish and Close both only close the form. lstCommitems keeps its items on the form object.
    ''' </summary>
    Private Sub btnFinish_Click(sender As Object, e As EventArgs) Handles btnfinish.Click
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtCheckAmt_Leave(sender As Object, e As EventArgs) Handles txtCheckAmt.Leave
        If txtCheckAmt.Text <> String.Empty Then
            ' This only warns the user. The text is neither cleared nor blocked, and btnADD checks
            ' it again.
            If Not IsNumeric(txtCheckAmt.Text.Trim) Then
                MsgBox("Please only enter a numerical value for the Amount")
                Exit Sub
            Else

            End If
        End If
    End Sub
End Class
