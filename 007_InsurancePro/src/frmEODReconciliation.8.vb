' Handles the interactive side of the end-of-day reconciliation form: it styles cells and handles
' clicks in the rgvMoneyin grid, picks the report date, and opens detail dialogs for each money-in
' and money-out category. Every date change, whether typed or made through the back/forward links,
' flows through LoadReportWithSelectedDate. That method clears the fields, looks up any saved
' report for the agency and day, and loads the grids by report id or by date. Each category dialog
' receives the form's current item list and the report and agency ids, then hands back the edited
' list. The form re-sums the non-deleted items into a shared total before calling updatetotalin or
' updatetotalout. _Agencyreportid falls back to the current agency location wherever it is still
' -1.
Imports InsurancePro.BusinessObjects
Partial Public Class frmEODReconciliation
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Styles cells by header text. Amt Received is always blue-filled, Difference turns red when
    ''' plusminusd is negative, and Client Id and Payment Id are drawn like links. In the Policy No
    ''' case, the second block repaints the cell white whenever PolicyNo holds non-blank text. So
    ''' the yellow highlight from the first block only survives on rows whose policy number is
    ''' blank, DBNull or Nothing.
    ''' </summary>
    Private Sub rgvMoneyin_CellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles rgvMoneyin.CellFormatting


        If e.CellElement.ColumnInfo.HeaderText = "Amt Received" Then
            e.CellElement.DrawFill = True
            e.CellElement.ForeColor = Color.White
            e.CellElement.NumberOfColors = 1
            e.CellElement.BackColor = Color.Blue

        End If

        If e.CellElement.ColumnInfo.HeaderText = "Difference" Then

            ' Only Nothing is screened out here; any other value must convert with CDec. For
            ' example, plusminusd = -12.50 paints the Difference cell red, while 0 or 8 paints it
            ' black.
            If Not e.CellElement.RowInfo.Cells("plusminusd").Value Is Nothing Then
                If CDec(e.CellElement.RowInfo.Cells("plusminusd").Value) < 0 Then
                    e.CellElement.DrawFill = True
                    e.CellElement.ForeColor = Color.Red
                    e.CellElement.NumberOfColors = 1
                    e.CellElement.BackColor = Color.White
                Else
                    e.CellElement.DrawFill = True
                    e.CellElement.ForeColor = Color.Black
                    e.CellElement.NumberOfColors = 1
                    e.CellElement.BackColor = Color.White
                End If
            End If
        End If

        ' The guard keeps the Columns lookup from indexing past the master template when a cell's
        ' index is outside its range.
        If e.CellElement.ColumnIndex < rgvMoneyin.MasterGridViewTemplate.Columns.Count Then

            Select Case rgvMoneyin.MasterGridViewTemplate.Columns(e.CellElement.ColumnIndex).UniqueName

                Case "PolicyNo"
                    If e.CellElement.ColumnInfo.HeaderText = "Policy No" Then
                        If Not e.CellElement.RowInfo.Cells("plusminusd").Value Is Nothing Then
                            If CDec(e.CellElement.RowInfo.Cells("plusminusd").Value) < 0 Then
                                e.CellElement.DrawFill = True
                                e.CellElement.ForeColor = Color.Red
                                e.CellElement.NumberOfColors = 1
                                e.CellElement.BackColor = Color.Yellow
                            ElseIf CDec(e.CellElement.RowInfo.Cells("plusminusd").Value) > 0 Then
                                e.CellElement.DrawFill = True
                                e.CellElement.ForeColor = Color.Blue
                                e.CellElement.NumberOfColors = 1
                                e.CellElement.BackColor = Color.Yellow
                            Else
                                e.CellElement.DrawFill = True
                                e.CellElement.ForeColor = Color.Black
                                e.CellElement.NumberOfColors = 1
                                e.CellElement.BackColor = Color.White
                            End If
                        End If
                    End If

                    If e.CellElement.ColumnInfo.HeaderText = "Policy No" Then
                        ' IsNullOrWhiteSpace gets the raw cell value; Nothing counts as blank and
                        ' leaves the colors from the block above in place.
                        If Not IsDBNull(e.CellElement.RowInfo.Cells("PolicyNo").Value) Then
                            If Not String.IsNullOrWhiteSpace(e.CellElement.RowInfo.Cells("PolicyNo").Value) Then
                                e.CellElement.DrawFill = True
                                e.CellElement.ForeColor = Color.Black
                                e.CellElement.NumberOfColors = 1
                                e.CellElement.BackColor = Color.White

                            End If
                        End If
                    End If

            End Select
        End If

        If e.CellElement.ColumnInfo.HeaderText = "Client Id" Then
            e.CellElement.ToolTipText = "Click in cell to open the corresponding policy"
            e.CellElement.DrawFill = True
            e.CellElement.ForeColor = Color.MediumSlateBlue
            e.CellElement.NumberOfColors = 1
            e.CellElement.BackColor = Color.LightBlue
            ' A new Arial 12 underlined font is created on each formatting pass for these
            ' link-style cells.
            Dim font As New Font(New FontFamily("Arial"), 12, FontStyle.Underline)
            e.CellElement.Font = font
        End If

        If e.CellElement.ColumnInfo.HeaderText = "Payment Id" Then
            e.CellElement.ToolTipText = "Click in cell to open the corresponding payment"
            e.CellElement.DrawFill = True
            e.CellElement.ForeColor = Color.MediumSlateBlue
            e.CellElement.NumberOfColors = 1
            e.CellElement.BackColor = Color.LightBlue
            Dim font As New Font(New FontFamily("Arial"), 12, FontStyle.Underline)
            e.CellElement.Font = font
        End If

        ' Runs on every formatting event and hides the first three columns of the first child
        ' template. That template must exist and have at least three columns, or the indexer
        ' throws during painting.
        rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates(0).Columns(0).IsVisible = False
        rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates(0).Columns(1).IsVisible = False
        rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates(0).Columns(2).IsVisible = False

    End Sub

    ''' <summary>
    ''' Wired to both CellClick and CellDoubleClick, so a single click is already enough to trigger
    ''' navigation. sender is the clicked cell element; header cells are ignored.
    ''' </summary>
    Private Sub rgvMoneyin_CellDoubleClick(sender As Object, e As Telerik.WinControls.UI.GridViewCellEventArgs) Handles rgvMoneyin.CellClick, rgvMoneyin.CellDoubleClick

        If TypeOf sender Is Telerik.WinControls.UI.GridHeaderCellElement Then
            Exit Sub
        End If

        If e.ColumnIndex > -1 Then
            If e.ColumnIndex < rgvMoneyin.MasterGridViewTemplate.Columns.Count Then

                Select Case rgvMoneyin.MasterGridViewTemplate.Columns(e.ColumnIndex).UniqueName

                    ' CoWeb cells open in the default browser only when the text parses as an
                    ' absolute http or https URI. Anything else, such as a bare host name without
                    ' a scheme or a file path, is ignored.
                    Case "CoWeb"

                        If TypeOf sender Is Telerik.WinControls.UI.GridDataCellElement Then
                            If Not rgvMoneyin.CurrentCell Is Nothing Then
                                If Not IsDBNull(rgvMoneyin.CurrentCell.Value) Then
                                    Dim val As String = rgvMoneyin.CurrentCell.Value.ToString
                                    Dim uriResult As Uri
                                    Dim b As Boolean = Uri.TryCreate(val, UriKind.Absolute, uriResult) AndAlso
                                      (uriResult.Scheme = Uri.UriSchemeHttp OrElse uriResult.Scheme = Uri.UriSchemeHttps)

                                    If b Then
                                        System.Diagnostics.Process.Start(val)
                                    End If
                                End If
                            End If
                        End If



                End Select

            End If

        End If


        ' Navigation is keyed on both a fixed column index and the header text. Reordering the
        ' columns or renaming the headers stops the link from firing without any error.
        If e.ColumnIndex = 4 Then
            If TypeOf sender Is Telerik.WinControls.UI.GridDataCellElement Then
                If Not TypeOf sender Is Telerik.WinControls.UI.GridHeaderCellElement Then
                    Dim _cell As Telerik.WinControls.UI.GridDataCellElement = CType(sender, Telerik.WinControls.UI.GridDataCellElement)
                    If _cell.ColumnInfo.HeaderText = "Client Id" Then
                        ' The Client Id value is passed to OpenPolicyScreen as the policy id. The
                        ' implicit Integer conversion requires the cell to hold a numeric value.
                        Dim polId As Integer = _cell.Value
                        OpenPolicyScreen(False, polId, Nothing)
                    End If
                End If
            End If
        End If

        If e.ColumnIndex = 3 Then
            If TypeOf sender Is Telerik.WinControls.UI.GridDataCellElement Then
                If Not TypeOf sender Is Telerik.WinControls.UI.GridHeaderCellElement Then
                    Dim _cell As Telerik.WinControls.UI.GridDataCellElement = CType(sender, Telerik.WinControls.UI.GridDataCellElement)
                    If _cell.ColumnInfo.HeaderText = "Payment Id" Then
                        ' Prefills the payment history form with the receipt number and a one-day
                        ' range taken from the row's pDate. It then calls btnFind_Click directly,
                        ' so results appear without further input.
                        Dim pmtid As Integer = _cell.Value
                        Dim row As Telerik.WinControls.UI.GridViewRowInfo = _cell.RowInfo
                        frmPayHistory.Show()
                        frmPayHistory.txtReciept.Text = pmtid
                        frmPayHistory.txtStartDate.Value = row.Cells("pDate").Value
                        frmPayHistory.txtEndDate.Value = row.Cells("pDate").Value
                        frmPayHistory.btnFind_Click(Me, New EventArgs)
                        WriteAlfAudit("frmEODReconcilaition", "rgvMoneyin cell click", "view payment details")
                        frmPayHistory.Show()
                        frmPayHistory.BringToFront()
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Every change of the picker, including changes made by the back/forward links, reloads the
    ''' report.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

        LoadReportWithSelectedDate()
    End Sub

    ''' <summary>
    ''' Resets the form, stores the date in _paydate and builds a header such as "Enter Daily Report
    ''' for Monday  " plus the short date. It then looks up an existing report. Grids load by report
    ''' id when one was found (id &gt; 0) and by calendar date otherwise; nothing loads while
    ''' _loading is True. Returns the id found.
    ''' </summary>
    Private Function LoadReportWithSelectedDate()

        resetfields()

        _paydate = DateTimePicker1.Value
        lblHeader.Text = "Enter Daily Report for " & System.Enum.GetName(GetType(System.DayOfWeek), DateTimePicker1.Value.DayOfWeek) & "  " & DateTimePicker1.Value.ToShortDateString
        _reportid = CheckforExistingReport(DateTimePicker1.Value)

        If Not _loading Then
            If _reportid > 0 Then
                LoadGrids(_reportid)
            Else
                LoadGrids(DateTimePicker1.Value.Date)
            End If
        End If

        Return _reportid

    End Function
    Private Sub llDateBack_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llDateBack.LinkClicked

        resetfields()
        ' Assigning the picker raises ValueChanged, which reloads before _loading is cleared
        ' below. That pass loads the grids only if _loading was already False; later changes load
        ' normally.
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-1)
        _paydate = DateTimePicker1.Value
        _loading = False

    End Sub

    Private Sub llDateForward_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llDateForward.LinkClicked

        resetfields()
        DateTimePicker1.Value = DateTimePicker1.Value.AddDays(1)
        _paydate = DateTimePicker1.Value
        _loading = False

    End Sub

    ''' <summary>
    ''' Finds the agency's saved report whose reportdate falls on the same calendar day. For
    ''' example, a picker value at 15:30 becomes a window from 00:00:00 to 23:59:59 of that day,
    ''' i.e. the next midnight minus one second. Callers treat any returned value above 0 as an
    ''' existing report.
    ''' </summary>
    Private Function CheckforExistingReport(ByVal reportdate As DateTime) As Integer
        Dim reportId As Integer = -1

        Dim _AddrDate As DateTime = reportdate.AddDays(1)
        Dim strSQL As String = String.Empty
        Dim strwhere As New System.Text.StringBuilder
        Dim tmpSQL As New System.Text.StringBuilder
        Dim ls As New List(Of SqlClient.SqlParameter)
        Dim sqlContext As Object = Nothing
        sqlContext = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)

        Try

            ' Defaults to the logged-in location only while still -1, so an agency already set on
            ' the form is kept.
            If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID
            tmpSQL.Append("Select reportid from tblEODReports as c where reportdate between @reportdate and @reportdate2")
            tmpSQL.Append(" AND agencyID = @agencyid")

            ls.Clear()
            ls.Add(New System.Data.SqlClient.SqlParameter("reportdate", reportdate.Date))
            ls.Add(New System.Data.SqlClient.SqlParameter("reportdate2", _AddrDate.Date.AddSeconds(-1)))
            ls.Add(New System.Data.SqlClient.SqlParameter("agencyid", _Agencyreportid))

            strSQL = tmpSQL.ToString
            reportId = SqlHelper.ExecuteScalar(sqlContext, CommandType.Text, strSQL, ls.ToArray)

            Return reportId

        Catch ex As Exception
            Throw
        Finally
            ' The context is destroyed whether the query returns or the exception is rethrown.
            SqlHelper.DestroyContext(sqlContext)
        End Try

    End Function

    ''' <summary>
    ''' Runs on Leave, not on every keystroke. Non-numeric text in either field counts as 0. For
    ''' example, 120 entered against 150 from the database gives -30, shown in red as currency in
    ''' the current culture's format.
    ''' </summary>
    Private Sub txtTotAgencyFees_TextChanged(sender As Object, e As EventArgs) Handles txtTotAgencyFees.Leave
        Dim _agencyfee As Double = 0
        If IsNumeric(txtTotAgencyFees.Text) Then
            _agencyfee = txtTotAgencyFees.Text
        End If
        Dim _dbAgencyfee As Double = 0
        If IsNumeric(lblDBAgencyFeeAmt.Text) Then
            _dbAgencyfee = lblDBAgencyFeeAmt.Text
        End If
        Dim _diff As Double = _agencyfee - _dbAgencyfee
        If _diff < 0 Then
            txtAgencyFeediff.BackColor = Color.White
            txtAgencyFeediff.ForeColor = Color.Red
        Else
            txtAgencyFeediff.BackColor = Color.White
            txtAgencyFeediff.ForeColor = Color.Black
        End If
        txtAgencyFeediff.Text = String.Format("{0:C}", _diff)
    End Sub

    ''' <summary>
    ''' Each category button follows the same round trip. It defaults the agency id and hands the
    ''' dialog the current list only when it has items, so an empty list lets the dialog keep its
    ''' own. It then shows the dialog modally, takes the list back and re-sums the non-deleted
    ''' items. The same dialog class serves IOU entries (argument 2) and you-owe-me entries
    ''' (argument 1).
    ''' </summary>
    Private Sub btnAddIOU_Click(sender As Object, e As EventArgs) Handles btnAddIOU.Click
        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID
        Dim frm As New frmIOUYouOweMeAdd(2, _reportid, _Agencyreportid)
        If lstIOUItems.Count > 0 Then frm.lstIOUitems = lstIOUItems
        frm.ShowDialog()
        frm.BringToFront()
        ' The IOU textbox is copied from this form's lblCalcIOU label, not from a label on the
        ' dialog.
        txtIOUtotal.Text = lblCalcIOU.Text
        lstIOUItems = frm.lstIOUitems
        totIOU = 0

        If lstIOUItems.Count > 0 Then

            For Each n In lstIOUItems
                ' Items flagged Deleted stay in lstIOUItems but add nothing to totIOU.
                If n.Deleted Then

                Else
                    totIOU += n.TotalAmtPaid
                End If
            Next
        End If

        ' IOU, title-transfer-in and additional-income totals feed updatetotalin; the other
        ' categories feed updatetotalout.
        updatetotalin()

    End Sub

    Private Sub btnAddUOme_Click(sender As Object, e As EventArgs) Handles btnAddUOme.Click
        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID
        Dim frm As New frmIOUYouOweMeAdd(1, _reportid, _Agencyreportid)
        If lstUOweMe.Count > 0 Then frm.lstYouOweMe = lstUOweMe
        frm.ShowDialog()
        frm.BringToFront()
        lstUOweMe = frm.lstYouOweMe
        ' Like the IOU total, this textbox comes from this form's own lblCalcUOMe label rather
        ' than from the dialog.
        txtUOweMeTotal.Text = lblCalcUOMe.Text
        totUoweME = 0
        If lstUOweMe.Count > 0 Then

            For Each n In lstUOweMe
                If n.Deleted Then
                Else
                    totUoweME += n.TotalAmtPaid
                End If
            Next
        End If
        updatetotalout()

    End Sub

    Private Sub btnTTransIn_Click(sender As Object, e As EventArgs) Handles btnTTransIn.Click
        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID
        Dim frm As New frmTitleTransIn(_reportid, _Agencyreportid)
        If lstTitletransin.Count > 0 Then frm.lstTitletransin = lstTitletransin
        frm.ShowDialog()
        frm.BringToFront()
        lstTitletransin = frm.lstTitletransin
        ' The textbox shows the dialog's formatted total, while the numeric totTiTleIn used by
        ' updatetotalin is recomputed below from TransferAmount.
        txtTitleTransInTot.Text = frm.lblTotal.Text
        totTiTleIn = 0
        If lstTitletransin.Count > 0 Then

            For Each n In lstTitletransin
                If n.Deleted Then
                Else
                    totTiTleIn += n.TransferAmount
                End If
            Next
        End If
        updatetotalin()

    End Sub


    Private Sub btnAddComm_Click(sender As Object, e As EventArgs) Handles btnAddComm.Click
        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID
        Dim frm As New frmAdditionalincomeAdd(_reportid, _Agencyreportid)
        If lstCommitems.Count > 0 Then frm.lstCommitems = lstCommitems
        frm.ShowDialog()
        frm.BringToFront()
        txtAddInTot.Text = frm.lblTotal.Text
        lstCommitems = frm.lstCommitems
        totCommin = 0

        If lstCommitems.Count > 0 Then

            For Each n In lstCommitems
                If n.Deleted Then
                Else
                    ' Additional income is summed from each live item's ComAmount.
                    totCommin += n.ComAmount
                End If
            Next
        End If
        updatetotalin()


    End Sub

    Private Sub btnUploadFile_Click(sender As Object, e As EventArgs) Handles btnUploadFile.Click

        Dim frm As New frmAttachReceipts()

        ' Existing attachments are passed in only for a saved report; a new report starts from the
        ' dialog's own list. The dialog's list replaces lstAttach either way.
        If _reportid > 0 Then
            frm._lstAttachments = lstAttach

        End If

        frm.ShowDialog()
        frm.BringToFront()
        lstAttach = frm._lstAttachments

    End Sub

    Private Sub btnAgencyFee_Click(sender As Object, e As EventArgs) Handles btnAgencyFee.Click

        ' Display only: the dialog receives the fee count and the calculated total, and nothing is
        ' read back.
        Dim frm As New frmAgencyFeeDetail(agencyfeecount, totCalcFees)
        frm.ShowDialog()
        frm.BringToFront()
    End Sub

    Private Sub btnCCBatch_Click(sender As Object, e As EventArgs) Handles btnCCBatch.Click
        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID
        Dim frm As New frmCCBatches(_reportid, _Agencyreportid)
        If lstCCBatches.Count > 0 Then frm.lstCCBitems = lstCCBatches
        ' Passing Me makes this form the dialog's owner while it is open.
        frm.ShowDialog(Me)
        frm.BringToFront()
        txtCCBatchTotal.Text = frm.lblBatchTotal.Text
        lstCCBatches = frm.lstCCBitems
        totCCBamt = 0

        If lstCCBatches.Count > 0 Then

            For Each n In lstCCBatches
                If n.Deleted Then
                Else
                    ' Credit card batches are counted at NetAmount; eCheck batches below use
                    ' NetAmount as well.
                    totCCBamt += n.NetAmount
                End If
            Next
        End If
        updatetotalout()

    End Sub

    Private Sub btnAllDeposits_Click(sender As Object, e As EventArgs) Handles btnAllDeposits.Click
        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID
        Dim frm As New frmAllDeposits(_reportid, _Agencyreportid)
        If lstBankDeposits.Count > 0 Then frm.lstDepitems = lstBankDeposits
        frm.ShowDialog()
        frm.BringToFront()
        totBnkDep = 0
        lstBankDeposits = frm.lstDepitems
        txtDepositTotal.Text = frm.lblTotalDepositsAmt.Text
        If lstBankDeposits.Count > 0 Then

            For Each n In lstBankDeposits
                If n.Deleted Then
                Else
                    ' Deposits are counted at each live item's TotalAmount.
                    totBnkDep += n.TotalAmount
                End If
            Next
        End If
        updatetotalout()

    End Sub

    Private Sub btnSweep_Click(sender As Object, e As EventArgs) Handles btnSweep.Click
        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID
        Dim frm As New frmSweepAdj(_reportid, _Agencyreportid)
        If lstSweepItems.Count > 0 Then frm.lstSweepitems = lstSweepItems
        frm.ShowDialog(Me)
        frm.BringToFront()
        lstSweepItems = frm.lstSweepitems
        txtSweepTotal.Text = frm.lblSweepTotal.Text
        totSweep = 0
        If lstSweepItems.Count > 0 Then

            For Each n In lstSweepItems
                If n.Deleted Then
                Else
                    ' Sweep adjustments are counted at SweepAmount and, like the other outgoing
                    ' categories, go through updatetotalout.
                    totSweep += n.SweepAmount
                End If
            Next
        End If
        updatetotalout()

    End Sub

    Private Sub btnEcheck_Click(sender As Object, e As EventArgs) Handles btnEcheck.Click

        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID
        Dim frm As New frmEcheck(_reportid, _Agencyreportid)
        If lstEcheckBatches.Count > 0 Then frm.lstEcheckitems = lstEcheckBatches
        frm.ShowDialog()
        frm.BringToFront()
        lstEcheckBatches = frm.lstEcheckitems
        txteCheckTotal.Text = frm.lblBatchTotal.Text
        totEchk = 0
        If lstEcheckBatches.Count > 0 Then

            For Each n In lstEcheckBatches
                If n.Deleted Then
                Else
                    totEchk += n.NetAmount
                End If
            Next
        End If
        updatetotalout()

    End Sub

    Private Sub btnTTransOut_Click(sender As Object, e As EventArgs) Handles btnTTransOut.Click
        If _Agencyreportid = -1 Then _Agencyreportid = currentAgencyLocation.RecordID
        Dim frm As New frmTitleTransOut(_reportid, _Agencyreportid)
        If lstTitletransOut.Count > 0 Then frm.lstTitletransOut = lstTitletransOut
        frm.ShowDialog()
        frm.BringToFront()
        lstTitletransOut = frm.lstTitletransOut
        txtTitleTransOutTot.Text = frm.lblTotal.Text
        ' The field name contains an accented letter and must be typed exactly this way to refer
        ' to the same field.
        totTiTleÓut = 0
        If lstTitletransOut.Count > 0 Then

            For Each n In lstTitletransOut
                If n.Deleted Then
                Else
                    totTiTleÓut += n.TransferAmount
                End If
            Next
        End If
        updatetotalout()

    End Sub

    ''' <summary>
    ''' The memo dialog edits both the memo text and the verification status, and both are read
    ''' back. A verifier id and timestamp are recorded only when the status matches the login's
    ''' title exactly. "Verified by Accounting" needs the title "Accounting", and "Verified by ZM"
    ''' needs "Zone Manager". Any other combination updates the status and memo without recording
    ''' who verified them.
    ''' </summary>
    Private Sub btnNote_Click(sender As Object, e As EventArgs) Handles btnNote.Click

        Dim frm As New frmEODMemo(_EODMemo, _VerifiedStatus)
        frm.ShowDialog()
        frm.BringToFront()

        _VerifiedStatus = frm._status
        _EODMemo = frm._EODMemo

        If _VerifiedStatus = "Verified by Accounting" AndAlso currentLogin.Title = "Accounting" Then
            veriferid = currentLogin.RecordID
            verifiedDateTime = DateTime.Now
        ElseIf _VerifiedStatus = "Verified by ZM" AndAlso currentLogin.Title = "Zone Manager" Then
            ZMveriferid = currentLogin.RecordID
            ZMverifiedDateTime = DateTime.Now
        End If

    End Sub


End Class
