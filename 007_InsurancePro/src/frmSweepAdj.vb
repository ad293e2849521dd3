' Collects sweep adjustment entries for a report and keeps them in the public list lstSweepitems,
' where both the grid and any caller see the same items. On construction, each cached company
' becomes two combo entries that share one CompanyID. On load, the non-deleted sweeps for the
' report are read from tblSweeps, but only if the list is still empty. Adding, deleting and every
' redraw go through the list. RefreshGrid rebuilds the grid and the running total from the list,
' skipping items flagged Deleted; nothing here writes the list back to the database.
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Enumerations
Imports System
Imports System.IO
Imports System.Text
Imports InsurancePro.Setup

Public Class frmSweepAdj

    ''' <summary>
    ''' Holds the single "Companies" table that CreateCompanyDataSet builds and the combo box binds
    ''' to through a sorted view.
    ''' </summary>
    Private _ds As DataSet = Nothing
    ''' <summary>
    ''' Stays -1 when the parameterless constructor is used; it is the report filter in LoadGrid and
    ''' is copied onto new entries.
    ''' </summary>
    Private _reportid As Integer = -1
    ''' <summary>
    ''' A value of -1 is replaced by the current agency location on the first Add.
    ''' </summary>
    Private _Agencyreportid As Integer = -1

    ''' <summary>
    ''' Public so a caller can preload or read the entries; LoadGrid queries the database only when
    ''' this list is empty, so preloaded items are kept as they are.
    ''' </summary>
    Public lstSweepitems As New List(Of SweepsItem)

    ''' <summary>
    ''' Recomputed from zero on each RefreshGrid, so it only reflects items currently not deleted.
    ''' </summary>
    Dim _sweeptotals As Decimal = 0D
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' create a dataset for companies
        CreateCompanyDataSet()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stores the ids before the dataset is built; the load handler that uses them runs later.
    ''' </summary>
    Public Sub New(ByVal reportid As Integer, ByVal Agencyreportid As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        _reportid = reportid
        _Agencyreportid = Agencyreportid
        ' create a dataset for companies
        CreateCompanyDataSet()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub CreateCompanyDataSet()
        _ds = New DataSet()
        Dim ptable As DataTable = New DataTable("Companies")
        _ds.Tables.Add(ptable)
        _ds.Tables("Companies").Columns.Add("CompanyID", GetType(String))
        _ds.Tables("Companies").Columns.Add("CompanyName", GetType(String))


        ' Every company yields two rows, so a cache of 5 companies gives 10 combo entries.
        Dim iterator As IEnumerator(Of Company) = gCache.Companies.GetEnumerator

        While iterator.MoveNext
            Dim co As Company = iterator.Current

            Dim prow As DataRow = _ds.Tables("Companies").NewRow()
            prow("CompanyID") = co.RecordID
            ' The prefix is the only thing that tells the two entries apart, because both carry
            ' the same CompanyID and Add stores the displayed text as CompanyName.
            prow("CompanyName") = "Flat Cancellations-" & co.coName.Trim
            _ds.Tables("Companies").Rows.Add(prow)
            ' add other adjustment for a company
            Dim prowadjustment As DataRow = _ds.Tables("Companies").NewRow()
            prowadjustment("CompanyID") = co.RecordID
            prowadjustment("CompanyName") = "Other Adjustments-" & co.coName.Trim
            _ds.Tables("Companies").Rows.Add(prowadjustment)
        End While

    End Sub

    Private Sub frmSweepAdj_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sourceTable As DataTable = _ds.Tables("Companies")

        Dim listView As DataView = New DataView(sourceTable)
        ' Sorting by the full name groups entries by prefix, so all "Flat Cancellations-" entries
        ' come before all "Other Adjustments-" entries.
        listView.Sort = "CompanyName ASC"
        cboCompanies.DataSource = listView
        cboCompanies.DisplayMember = "CompanyName"
        cboCompanies.ValueMember = "CompanyId"
        LoadGrid()
    End Sub
    ' Load the grid based on the data.

    Private Sub LoadGrid()
        Dim ctx As Object = Nothing
        Try

            ' The context is released in Finally, so it is destroyed even when the query throws
            ' and the exception is rethrown.
            ctx = SqlHelper.CreateContext(ServerConfig.ConnectionString)
            If lstSweepitems.Count = 0 Then
                Dim selectsql As New StringBuilder()
                Dim params As New List(Of SqlClient.SqlParameter)
                Dim CurDate As Date = frmEODReconciliation.DateTimePicker1.Value.ToShortDateString
                selectsql.Clear()
                selectsql.Append("Select [sweepid],[reportid],[companyid],[companyName],[SweepAmt],[InvoiceNo] ")
                ' Rows flagged deleted in the table are never loaded, so soft-deleted sweeps do
                ' not come back into the list.
                selectsql.Append("from [dbo].[tblSweeps]  (nolock) where [ReportId] = @reportid and deleted = 0")
                params.Clear()
                params.Add(New SqlClient.SqlParameter("reportid", _reportid))

                Using daysweepreader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(ctx, CommandType.Text, selectsql.ToString, params.ToArray)
                    If daysweepreader.HasRows Then

                        While daysweepreader.Read
                            Dim sweepitem As New SweepsItem
                            sweepitem.SweepId = CInt(daysweepreader("sweepid"))

                            ' The list starts empty here, so this only skips a sweepid that
                            ' appears twice in the same result set.
                            Dim curItem As SweepsItem = lstSweepitems.Find(Function(x) x.SweepId = sweepitem.SweepId)
                            ' if it is empty and not in the list we need to add it.
                            If curItem Is Nothing Then
                                sweepitem.Reportid = CInt(daysweepreader("reportid"))
                                sweepitem.Companyid = CInt(daysweepreader("companyid"))
                                sweepitem.CompanyName = daysweepreader("CompanyName").ToString
                                sweepitem.SweepAmount = CDec(daysweepreader("sweepamt"))
                                sweepitem.InvoiceNumber = CStr(daysweepreader("invoiceNo"))
                                lstSweepitems.Add(sweepitem)
                            End If

                        End While
                    End If
                End Using

            End If

            ' Runs whether or not a query was made, so a preloaded list is drawn directly.
            RefreshGrid()
        Catch ex As Exception
            Dim msg As String = ex.Message
            Throw
        Finally
            If Not ctx Is Nothing Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try

    End Sub

    Private Sub RefreshGrid()
        ' this code is to ensure the the delete coulmn has been added if an entry as been added from the add new button
        If Not rgvSweeps.Columns.Contains("DeleteColumn") Then
            Dim delCol As New Telerik.WinControls.UI.GridViewCommandColumn() With {.UniqueName = "DeleteColumn",
                                                             .FieldName = "deleteid",
                                                             .HeaderText = "Delete"}
            rgvSweeps.Columns.Add(delCol)
            rgvSweeps.Columns("DeleteColumn").IsVisible = True
        End If
        _sweeptotals = 0D
        ' refresh the sweep grid to show everything not deleted
        rgvSweeps.Rows.Clear()
        For Each curItem As SweepsItem In lstSweepitems
            If Not curItem.Deleted Then
                ' Cell values are passed by position in the grid's column order: name, amount,
                ' invoice, sweep id, report id.
                rgvSweeps.Rows.Add(curItem.CompanyName, curItem.SweepAmount, curItem.InvoiceNumber, curItem.SweepId, curItem.Reportid)
                ' For example, items of 100 and 25.50 plus a deleted 40 give a total of 125.50,
                ' formatted as currency below.
                _sweeptotals += curItem.SweepAmount
            End If
        Next

        If rgvSweeps.RowCount >= 1 Then
            rgvSweeps.Visible = True
            lblAmount.Visible = True
            lblVendor.Visible = True
            lblInvoinceNumber.Visible = True
            lblTotAmt.Visible = True


            lblSweepTotal.Visible = True
            Label5.Visible = False
        Else
            rgvSweeps.Visible = False

            lblAmount.Visible = False
            lblVendor.Visible = False
            lblInvoinceNumber.Visible = False
            lblTotAmt.Visible = True
            lblSweepTotal.Visible = True
            Label5.Visible = True
            Label5.BringToFront()
        End If
        lblSweepTotal.Text = _sweeptotals.ToString("C")
    End Sub


    Private Sub rgvSweeps_CellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles rgvSweeps.CellFormatting
        ' Runs for each formatted cell in the Delete column, loading bt_delete.png from the
        ' application folder and setting it on the cell's button.
        If CType(e.CellElement.ColumnInfo, GridViewDataColumn).UniqueName = "DeleteColumn" Then
            'from file
            Dim img As Image = LoadImageFromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "bt_delete.png"))
            CType(e.CellElement.Children(0), RadButtonElement).Image = img
            CType(e.CellElement.Children(0), RadButtonElement).ImageAlignment = ContentAlignment.MiddleCenter
        End If
    End Sub

    Private Sub rgvSweeps_CommandCellClick(sender As Object, e As EventArgs) Handles rgvSweeps.CommandCellClick

        If TypeOf (rgvSweeps.CurrentRow) Is Telerik.WinControls.UI.GridViewDataRowInfo Then
            If MsgBox("Are you sure you wish to delete this entry", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                'Delete the entry from the sweep list and from rgvSweeps
                If rgvSweeps.CurrentRow.Cells("id").Value >= -1 Then
                    Dim sweepkey As Integer = CInt(rgvSweeps.CurrentRow.Cells("id").Value)
                    Dim curitem As SweepsItem = Nothing
                    ' The match is the first list item with the clicked row's sweep id.
                    curitem = (From c As SweepsItem In lstSweepitems
                                   Where c.SweepId = sweepkey).FirstOrDefault
                    ' if the item belongs to a report mark it deleted, otherwise drop it from the list
                    If curitem.Reportid > 0 Then
                        curitem.Deleted = True
                        curitem.DeletedBy = currentLogin.RecordID
                        curitem.DeleteDate = Today.ToShortDateString
                        curitem.DateModified = Today
                    Else
                        lstSweepitems.Remove(curitem)
                    End If
                    rgvSweeps.Rows.Remove(CType(rgvSweeps.CurrentRow, Telerik.WinControls.UI.GridViewDataRowInfo))
                    ' The rebuild also recomputes the total and the visibility of the labels after
                    ' the removal.
                    RefreshGrid()
                End If
            End If

        End If
    End Sub

    Private Sub btnADD_Click(sender As Object, e As EventArgs) Handles btnADD.Click
        ' add a new item to the sweep items list and clear all fields for the end of the day reconciliation
        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID
        Dim sweepEntry As New SweepsItem
        ' New entries carry sweep id -1 until they are saved elsewhere.
        sweepEntry.SweepId = -1
        sweepEntry.AgencyId = _Agencyreportid
        sweepEntry.Agentid = currentLogin.RecordID
        ' The selected value is the shared company id; the chosen category survives only in
        ' CompanyName.
        sweepEntry.Companyid = CInt(cboCompanies.SelectedValue)
        sweepEntry.CompanyName = cboCompanies.Text
        sweepEntry.InvoiceNumber = txtInvoice.Text
        sweepEntry.Reportid = _reportid

        ' check for number in amount field
        If IsNumeric(txtAmount.Text) AndAlso txtAmount.Text <> String.Empty Then
            sweepEntry.SweepAmount = CDec(txtAmount.Text)

        Else
            MsgBox("Please only enter a numerical value")
            Exit Sub
        End If

        lstSweepitems.Add(sweepEntry)
        ' Only the amount and invoice boxes are cleared; the company selection stays for the next
        ' entry.
        txtAmount.Text = String.Empty
        txtInvoice.Text = String.Empty
        RefreshGrid()


    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Finish and Close both only close the form; the entries remain in lstSweepitems for whoever
    ''' opened it.
    ''' </summary>
    Private Sub btnfinish_Click(sender As Object, e As EventArgs) Handles btnfinish.Click
        Close()
    End Sub

    Private Sub txtAmount_Leave(sender As Object, e As EventArgs) Handles txtAmount.Leave
        If txtAmount.Text <> String.Empty Then
            ' This only warns; the text is kept, and the Add button checks it again before use.
            If Not IsNumeric(txtAmount.Text.Trim) Then
                MsgBox("Please only enter a numerical value for the Amount")
            Else
            End If
        End If
    End Sub

End Class
