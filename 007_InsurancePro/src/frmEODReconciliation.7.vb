' Loads the saved pieces of one end-of-day reconciliation report from SQL Server into the form's
' in-memory lists, and keeps the money-in totals current. Each loader takes a connection context
' and a report id. It runs a parameterized query limited to that report and to rows with deleted =
' 0, maps each row onto an item object and appends it to a form-level list. Most loaders clear
' their list first, while the IOU and owed-to-me loaders instead skip ids already in their list.
' Totals, ids and lists are form fields shared across the class: resetfields wipes all of them,
' while reloadfields zeroes only the display labels and some totals. Editing a store amount in the
' money-in grid, or loading incoming title transfers, ends with a call to updatetotalin.
Partial Public Class frmEODReconciliation
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills lstTitletransin with incoming title transfers (itemtype 1) for the report and then
    ''' calls updatetotalin, so the list is complete before the totals are recalculated. The list is
    ''' cleared first, so calling this again for the same report replaces the entries rather than
    ''' duplicating them.
    ''' </summary>
    Private Sub LoadlistTitleTranIn(ByRef sqlctxt As Object, ByVal _reportid As Integer)
        Try
            lstTitletransin.Clear()
            'Fill list with items
            Dim SQL As New System.Text.StringBuilder
            Dim params As New List(Of SqlClient.SqlParameter)
            SQL.Append("Select [Itemid],[itemtype],[Reportid],[agencyid],[agentid],[AccountName],[transAmount],[memo] ")
            SQL.Append("from [dbo].[tblTitleTransfers] (nolock) where [ReportId] = @reportid and itemtype = 1 and deleted = 0")

            'Unique
            params.Clear()
            ' The name is given without the @ prefix; SqlClient matches it to @reportid in the
            ' query text.
            params.Add(New SqlClient.SqlParameter("reportid", _reportid))
            Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(sqlctxt, CommandType.Text, SQL.ToString, params.ToArray)

                ' When nothing matches, the loop is skipped and the list stays empty, but
                ' updatetotalin still runs.
                If dr.HasRows Then
                    Do While dr.Read()
                        ' A NULL in any column read with CInt or CDec throws an exception, which
                        ' leaves through the Catch below; items already added stay in the list.
                        Dim item As New TitleTransferItem
                        'Build the record for display
                        item.ItemType = CInt(dr("itemtype"))
                        item.itemid = CInt(dr("Itemid"))
                        item.Reportid = CInt(dr("reportid"))
                        item.AcctName = dr("AccountName").ToString
                        item.TransferAmount = CDec(dr("transAmount"))
                        item.Memo = dr("Memo").ToString
                        item.Agentid = CInt(dr("Agentid"))
                        item.AgencyId = CInt(dr("Agencyid"))
                        lstTitletransin.Add(item)
                    Loop
                End If
            End Using

            updatetotalin()
        Catch ex As Exception
            Dim msg = ex.Message
            ' A bare Throw rethrows the original exception with its stack trace, so the caller
            ' sees the database or conversion failure itself.
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Adds IOU rows for the report where the current agency is the receiving agency (recAgencyID).
    ''' The agency comes from the form field _Agencyreportid, not from a parameter. The list is not
    ''' cleared: each row's id is looked up in lstIOUItems and only new ids are added, so repeated
    ''' calls gather no duplicates, but entries from earlier loads remain.
    ''' </summary>
    Private Sub Loadlist_IOU(ByRef sqlctxt, ByVal _reportid)
        Try
            'Fill list with items
            Dim SQL As New System.Text.StringBuilder
            Dim params As New List(Of SqlClient.SqlParameter)
            SQL.Clear()
            ' The correlated subquery turns forAgencyID into the other agency's name, returned as
            ' LocationName and later stored as toAgencyName.
            SQL.Append("Select id,(Select agencyName from agencyInfo as ai where ai.agencyID = tblIOU_UOMe.forAgencyID) as LocationName,forAgencyid,amount as iouamount,AgencyFeeAmt,PaymentTotal, memo,paydate,paymentid,reportid,agentid,PaymentBankID ")
            SQL.Append("from tblIOU_UOMe  where recAgencyID = @AgencyID  and reportid = @reportid and deleted = 0")
            ' Every selected column except LocationName is grouped, so the result holds one row
            ' per distinct combination of those values.
            SQL.Append(" group by forAgencyID,[payDate],id,Paymentid,amount,AgencyFeeAmt,PaymentTotal,reportid,PaymentBankID,agentid,memo")


            params.Clear()
            params.Add(New SqlClient.SqlParameter("Agencyid", _Agencyreportid))
            params.Add(New SqlClient.SqlParameter("reportid", _reportid))
            Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(sqlctxt, CommandType.Text, SQL.ToString, params.ToArray)
                If dr.HasRows Then
                    Do While dr.Read()
                        Dim item As New IOUitem
                        item.Itemid = CInt(dr("id"))
                        ' Find scans the list linearly for each row read. An id already present
                        ' from an earlier load, say 42, is skipped, and its stored values are not
                        ' refreshed from the new row.
                        Dim iou As IOUitem = lstIOUItems.Find(Function(x) x.Itemid = item.Itemid)
                        If iou Is Nothing Then
                            item.Reportid = CInt(dr("reportid"))
                            ' AgencyId comes from the same form field used for the @AgencyID
                            ' filter, not from the row.
                            item.AgencyId = _Agencyreportid
                            item.Agentid = dr("agentid")
                            item.ForAgencyId = CInt(dr("forAgencyid"))
                            item.OwedAmount = CDec(dr("iouamount"))
                            item.AgencyFeeAmt = CDec(dr("AgencyFeeAmt"))
                            item.TotalAmtPaid = CDec(dr("PaymentTotal"))
                            item.Memo = dr("Memo").ToString
                            ' CStr throws on a NULL LocationName (no matching agencyInfo row),
                            ' whereas ToString on Memo turns a NULL into an empty string.
                            item.toAgencyName = CStr(dr("LocationName"))
                            item.Paymentid = CInt(dr("paymentid"))
                            item.PaymentDate = CDate(dr("paydate"))
                            item.BankId = CInt(dr("PaymentBankID"))
                            lstIOUItems.Add(item)
                        End If
                    Loop
                End If
            End Using
        Catch ex As Exception
            Dim msg = ex.Message
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors Loadlist_IOU for money owed to the current agency. It filters on forAgencyID instead
    ''' of recAgencyID and records the other side's id from recAgencyID as FromAgencyId. As there,
    ''' only ids not already in lstUOweMe are appended, and the list is not cleared.
    ''' </summary>
    Private Sub Loadlist_UOweMe(ByRef sqlctxt As Object, ByVal _reportid As Integer)
        Try
            'Fill list with items
            Dim SQL As New System.Text.StringBuilder
            Dim params As New List(Of SqlClient.SqlParameter)
            SQL.Clear()
            SQL.Clear()
            SQL.Append("Select id,(Select agencyName from agencyInfo as ai where ai.agencyID = tblIOU_UOMe.forAgencyID) as LocationName,recAgencyID,amount as iouamount,AgencyFeeAmt,PaymentTotal, memo,paydate,paymentid,reportid,agentid,PaymentBankID ")
            SQL.Append("from tblIOU_UOMe  where forAgencyID = @AgencyID  and reportid = @reportid and deleted = 0")
            SQL.Append(" group by forAgencyid,recAgencyID,id,payDate,Paymentid,amount,AgencyFeeAmt,PaymentTotal,PaymentBankID,memo,reportid, agentid")

            'Unique
            params.Clear()
            params.Add(New SqlClient.SqlParameter("Agencyid", _Agencyreportid))
            params.Add(New SqlClient.SqlParameter("reportid", _reportid))
            Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(sqlctxt, CommandType.Text, SQL.ToString, params.ToArray)

                If dr.HasRows Then
                    Do While dr.Read()
                        Dim item As New YouOweMeitem
                        item.Itemid = CInt(dr("id"))
                        Dim uowe As YouOweMeitem = lstUOweMe.Find(Function(x) x.Itemid = item.Itemid)
                        If uowe Is Nothing Then
                            item.FromAgencyName = dr("LocationName").ToString
                            item.DueAmount = CDec(dr("iouamount"))
                            item.AgencyFeeAmt = CDec(dr("AgencyFeeAmt"))
                            item.TotalAmtPaid = CDec(dr("PaymentTotal"))
                            item.Memo = dr("memo").ToString
                            item.FromAgencyId = CInt(dr("recAgencyID")) 'Switched this to prevent UOweme from showing in eod
                            item.Paymentid = CInt(dr("Paymentid"))
                            item.Agentid = CInt(dr("Agentid"))
                            item.Reportid = CInt(dr("reportid"))
                            item.BankId = CInt(dr("PaymentBankID"))
                            item.AgencyId = _Agencyreportid
                            item.PaymentDate = CDate(dr("paydate"))
                            lstUOweMe.Add(item)
                        End If
                    Loop
                End If
            End Using
        Catch ex As Exception
            Dim msg = ex.Message
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Clears lstCommitems, then loads every non-deleted additional-income check for the report. No
    ''' type filter applies, unlike the title transfer and batch loaders.
    ''' </summary>
    Private Sub Loadlist_Comm(ByRef sqlctxt As Object, ByVal _reportid As Integer)
        Try
            'Fill list with items
            lstCommitems.Clear()
            Dim SQL As New System.Text.StringBuilder
            Dim params As New List(Of SqlClient.SqlParameter)
            SQL.Append("Select [id],[Reportid],[companyid],[CompanyName],[agencyid],[agentid],[checkamt],[memo], [deletedDate], [sysUTCCreateDate], [sysUTCModifiedDate] ")
            SQL.Append("from [dbo].[tblAdditionalIncome] (nolock) where ReportId = @reportid and deleted = 0")

            'Unique 
            params.Clear()
            params.Add(New SqlClient.SqlParameter("reportid", _reportid))
            Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(sqlctxt, CommandType.Text, SQL.ToString, params.ToArray)

                If dr.HasRows Then
                    Do While dr.Read()
                        Dim item As New CommissionItem
                        'Build the record for display
                        item.Itemid = CInt(dr("id"))
                        item.Reportid = CInt(dr("reportid"))
                        item.Companyid = dr("companyid")
                        item.CompanyName = dr("CompanyName").ToString
                        item.ComAmount = CDec(dr("checkamt"))
                        item.Memo = dr("Memo").ToString
                        item.Agentid = CInt(dr("Agentid"))
                        item.AgencyId = CInt(dr("Agencyid"))
                        If dr("deletedDate") IsNot Nothing Then
                            item.DeleteDate = New Date(1900, 1, 1)
                        Else
                            item.DeleteDate = CDate(dr("deletedDate"))
                        End If
                        ' The create and modify values come from the UTC columns and are stored as
                        ' read, with no conversion to local time.
                        item.DateCreated = CDate(dr("sysUTCCreateDate"))
                        item.DateModified = CDate(dr("sysUTCModifiedDate"))
                        lstCommitems.Add(item)
                    Loop
                End If
            End Using

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Clears lstCCBatches and loads the rows of tblCreditCardBatches with screenid 1.
    ''' LoadListECheck reads the same table with screenid 2, so this filter alone keeps card batches
    ''' and e-check batches apart.
    ''' </summary>
    Private Sub Loadlist_CCBatch(ByRef sqlctxt As Object, ByVal _reportid As Integer)
        Try
            'Fill list with items
            lstCCBatches.Clear()
            Dim SQL As New System.Text.StringBuilder
            Dim params As New List(Of SqlClient.SqlParameter)
            SQL.Append("Select [BatchID],[ReportId],[screenid],[BatchType],[BatAmount],[BatFee],[BatNet],[agentid],[agencyId] ")
            SQL.Append("from [dbo].[tblCreditCardBatches] (nolock) where [ReportId] = @reportid and screenid = 1 and deleted = 0")

            'Unique 
            params.Clear()
            params.Add(New SqlClient.SqlParameter("reportid", _reportid))
            Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(sqlctxt, CommandType.Text, SQL.ToString, params.ToArray)

                If dr.HasRows Then
                    Do While dr.Read()
                        Dim item As New CreditcardBatchItem
                        'Build the record for display
                        item.Batchid = CInt(dr("batchid"))
                        item.ScreenId = CInt(dr("screenid"))
                        item.Reportid = CInt(dr("reportid"))
                        item.BatchType = dr("batchtype").ToString
                        item.BatAmount = CDec(dr("batamount"))
                        item.batFee = CDec(dr("batFee"))
                        ' The net is taken from the BatNet column as stored, not computed here
                        ' from amount minus fee.
                        item.NetAmount = CDec(dr("batnet"))
                        item.Agentid = CInt(dr("Agentid"))
                        item.AgencyId = CInt(dr("Agencyid"))
                        lstCCBatches.Add(item)
                    Loop
                End If
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same mapping as Loadlist_CCBatch, but fills lstEcheckBatches with screenid 2 rows.
    ''' Both lists hold CreditcardBatchItem objects, and each item's ScreenId records which screen
    ''' it belongs to.
    ''' </summary>
    Private Sub LoadListECheck(ByRef sqlctxt As Object, ByVal _reportid As Integer)
        Try
            'Fill list with items
            lstEcheckBatches.Clear()
            Dim SQL As New System.Text.StringBuilder
            Dim params As New List(Of SqlClient.SqlParameter)
            SQL.Append("Select [BatchID],[screenid],[ReportId],[BatchType],[BatAmount],[BatFee],[batNet],[agentid],[agencyId] ")
            SQL.Append("from [dbo].[tblCreditCardBatches] (nolock) where [ReportId] = @reportid and screenid = 2 and deleted = 0")

            'Unique 
            params.Clear()
            params.Add(New SqlClient.SqlParameter("reportid", _reportid))
            Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(sqlctxt, CommandType.Text, SQL.ToString, params.ToArray)

                If dr.HasRows Then
                    Do While dr.Read()
                        Dim item As New CreditcardBatchItem
                        'Build the record for display
                        item.Batchid = CInt(dr("batchid"))
                        item.ScreenId = CInt(dr("screenid"))
                        item.Reportid = CInt(dr("reportid"))
                        item.BatchType = dr("batchtype").ToString
                        item.BatAmount = CDec(dr("batamount"))
                        item.batFee = CDec(dr("batFee"))
                        item.NetAmount = CDec(dr("batnet"))
                        item.Agentid = CInt(dr("Agentid"))
                        item.AgencyId = CInt(dr("Agencyid"))
                        lstEcheckBatches.Add(item)
                    Loop
                End If
            End Using
        Catch ex As Exception
            Dim msg = ex.Message
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Clears lstBankDeposits and loads the report's deposits. The reader is indexed by the aliases
    ''' Cash, Check, TotAmt and DepDate given in the SQL, so renaming an alias there must be matched
    ''' in the mapping below.
    ''' </summary>
    Private Sub LoadListDeposit(ByRef sqlctxt, ByVal _reportid)
        Try
            'Fill list with items
            lstBankDeposits.Clear()
            Dim SQL As New System.Text.StringBuilder
            Dim params As New List(Of SqlClient.SqlParameter)
            SQL.Clear()
            ' Check is bracketed because CHECK is a reserved word in T-SQL.
            SQL.Append("Select BankDepositId,reportid ,agentid, agencyid,bankid, (Select [accName] from [dbo].[bankAccounts] as ba where ba.bankID = bd.bankID) as Account,[cashamt] as Cash,[checkamt] as [Check],  ")
            SQL.Append("[totalamt] as TotAmt,[memo] as [Memo],[depDate] as DepDate from [dbo].[tblBankDeposits] as bd (NOLOCK)")
            SQL.Append(" where reportid = @reportid and deleted = 0")

            params.Clear()
            params.Add(New SqlClient.SqlParameter("reportid", _reportid))
            Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(sqlctxt, CommandType.Text, SQL.ToString, params.ToArray)


                If dr.HasRows Then
                    Do While dr.Read()
                        Dim item As New BankDepositItem
                        'Build the record for display
                        item.BankDepositid = CStr(dr("BankDepositId"))
                        item.Reportid = CInt(dr("Reportid"))
                        item.AgencyId = CInt(dr("agencyid"))
                        item.Agentid = CInt(dr("agentid"))
                        item.CashAmount = CDec(dr("Cash"))
                        item.CheckAmount = CDec(dr("Check"))
                        item.TotalAmount = CDec(dr("TotAmt"))
                        item.Memo = dr("memo").ToString
                        ' DateCreated is filled from the deposit date column, not from a creation
                        ' timestamp.
                        item.DateCreated = CDate(dr("DepDate"))
                        lstBankDeposits.Add(item)
                    Loop
                End If
            End Using

        Catch ex As Exception
            Dim msg = ex.Message
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Counterpart of LoadlistTitleTranIn for outgoing transfers (itemtype 2), which go into
    ''' lstTitletransOut. It makes no call to updatetotalin or any other total refresh.
    ''' </summary>
    Private Sub LoadlistTitleTranOut(ByRef sqlctxt, ByVal _reportid)
        Try
            'Fill list with items
            lstTitletransOut.Clear()
            Dim SQL As New System.Text.StringBuilder
            Dim params As New List(Of SqlClient.SqlParameter)
            SQL.Append("Select [Itemid],[itemtype],[Reportid],[agencyid],[agentid],[AccountName],[transAmount],[memo] ")
            SQL.Append("from [dbo].[tblTitleTransfers] (nolock) where [ReportId] = @reportid and itemtype = 2  and deleted = 0")

            'Unique
            params.Clear()
            params.Add(New SqlClient.SqlParameter("reportid", _reportid))
            Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(sqlctxt, CommandType.Text, SQL.ToString, params.ToArray)

                If dr.HasRows Then
                    Do While dr.Read()
                        Dim item As New TitleTransferItem
                        'Build the record for display
                        item.Deleted = False
                        item.ItemType = CInt(dr("itemtype"))
                        item.itemid = CInt(dr("Itemid"))
                        item.Reportid = CInt(dr("reportid"))
                        item.AcctName = dr("AccountName").ToString
                        item.TransferAmount = CDec(dr("transAmount"))
                        item.Memo = dr("Memo").ToString
                        item.Agentid = CInt(dr("Agentid"))
                        item.AgencyId = CInt(dr("Agencyid"))
                        lstTitletransOut.Add(item)
                    Loop
                End If
            End Using


        Catch ex As Exception
            Dim msg = ex.Message
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Clears lstSweepItems and loads the report's sweeps. Each sweep carries only company, amount
    ''' and invoice number, with no agency or agent id.
    ''' </summary>
    Private Sub LoadlistSweeps(ByRef sqlctxt, ByVal _reportid)
        Try
            'Fill list with items
            lstSweepItems.Clear()
            Dim SQL As New System.Text.StringBuilder
            Dim params As New List(Of SqlClient.SqlParameter)
            SQL.Clear()
            SQL.Append("Select [sweepid],[reportid],[companyid],[companyName],[SweepAmt],[InvoiceNo] ")
            SQL.Append("from [dbo].[tblSweeps]  (nolock) where [ReportId] = @reportid and deleted = 0")

            'Unique
            params.Clear()
            params.Add(New SqlClient.SqlParameter("reportid", _reportid))
            Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(sqlctxt, CommandType.Text, SQL.ToString, params.ToArray)

                If dr.HasRows Then
                    Do While dr.Read()
                        Dim item As New SweepsItem
                        'Build the record for display
                        item.SweepId = CInt(dr("sweepid"))
                        item.Reportid = CInt(dr("reportid"))
                        item.Companyid = CInt(dr("companyid"))
                        item.CompanyName = dr("CompanyName").ToString
                        item.SweepAmount = CDec(dr("sweepamt"))
                        ' CStr throws on a NULL InvoiceNo, ending the load with the rows read so
                        ' far already in the list.
                        item.InvoiceNumber = CStr(dr("invoiceNo"))
                        lstSweepItems.Add(item)
                    Loop
                End If
            End Using


        Catch ex As Exception
            Dim msg = ex.Message
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to a no-report state. It sets the report, supplemental and verifier ids to
    ''' -1, zeroes every total field, empties the total text boxes and summary labels, and restores
    ''' the save button text. It also clears all ten item lists, including lstAttach.
    ''' </summary>
    Private Sub resetfields()
        _reportid = -1
        _suppid = -1
        veriferid = -1
        _EODMemo = String.Empty
        lblDBAgencyFeeAmt.Text = String.Empty
        txtTitleTransInTot.Text = String.Empty
        txtAddInTot.Text = String.Empty
        txtCCBatchTotal.Text = String.Empty
        txteCheckTotal.Text = String.Empty
        txtDepositTotal.Text = String.Empty
        txtTitleTransOutTot.Text = String.Empty
        txtSweepTotal.Text = String.Empty
        lblTotIn.Text = String.Empty
        lblTotOut.Text = String.Empty
        lblShortOver.Text = String.Empty
        btnSave.Text = "Save Report"

        curtotin = 0
        totPayments = 0
        totFees = 0
        totTiTleIn = 0
        totIOU = 0
        totCommin = 0
        curtotout = 0
        totUoweME = 0
        totCCBamt = 0
        totBnkDep = 0
        totSweep = 0
        totEchk = 0
        totTiTleÓut = 0

        lstAttach.Clear()
        lstBankDeposits.Clear()
        lstCCBatches.Clear()
        lstCommitems.Clear()
        lstEcheckBatches.Clear()
        lstIOUItems.Clear()
        lstSweepItems.Clear()
        lstTitletransin.Clear()
        lstTitletransOut.Clear()
        lstUOweMe.Clear()
    End Sub
    ''' <summary>
    ''' Clears less than resetfields. It empties the summary labels and some total boxes, sets the
    ''' calculated labels to 0.00, and zeroes the payment, fee, IOU, owed-to-me, card, e-check and
    ''' deposit totals. It keeps the ids; the title-in, commission, sweep and title-out totals; the
    ''' commission, title-out and sweep text boxes; and every item list except lstAttach.
    ''' </summary>
    Private Sub reloadfields()
        lblDBAgencyFeeAmt.Text = String.Empty
        txtTitleTransInTot.Text = String.Empty
        txtCCBatchTotal.Text = String.Empty
        txteCheckTotal.Text = String.Empty
        txtDepositTotal.Text = String.Empty
        lblTotIn.Text = String.Empty
        lblTotOut.Text = String.Empty
        lblShortOver.Text = String.Empty
        lblCalcAgencyFee.Text = "0.00"
        lblCalcIOU.Text = "0.00"
        lblCalcUOMe.Text = "0.00"
        lblTotCC.Text = "0.00"
        lblTotEcheck.Text = "0.00"
        lblTotDeps.Text = "0.00"
        curtotin = 0
        totPayments = 0
        totFees = 0
        totIOU = 0
        curtotout = 0
        totUoweME = 0
        totCCBamt = 0
        totBnkDep = 0
        totEchk = 0
        lstAttach.Clear()

    End Sub
    ''' <summary>
    ''' Only a positive suppid is looked up, so the -1 set by resetfields, or 0, adds nothing. The
    ''' record is loaded through DataManager, the same object is passed to DownloadFile, and it is
    ''' then added to lstAttach.
    ''' </summary>
    Private Sub LoadSupplemental(ByVal suppid As Integer)
        If suppid > 0 Then
            Dim tmp As New BusinessObjects.Supplemental(suppid)
            DataManager.LoadObject(tmp)
            CloudStorage.CSManager.[DownloadFile](tmp)
            If tmp Is Nothing = False Then
                'add to attachment list(used to reattach file changes later)
                lstAttach.Add(tmp)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs after a money-in grid cell is edited. For StoreAmount it writes the difference from
    ''' compAmt into plusminusd: 150 entered against a compAmt of 120 gives 30, and 100 gives -20.
    ''' After an edit to any column, totPayments is rebuilt from every row's StoreAmount and
    ''' updatetotalin is called.
    ''' </summary>
    Private Sub rgvMoneyin_CellEndEdit(sender As Object, e As Telerik.WinControls.UI.GridViewCellEventArgs) Handles rgvMoneyin.CellEndEdit
        Dim fld = rgvMoneyin.MasterGridViewTemplate.Columns(e.ColumnIndex).UniqueName

        Select Case fld
            Case "StoreAmount"
                ' An emptied StoreAmount shows a message, sets the cell to 0 and exits, so
                ' totPayments is not rebuilt on that edit.
                If (Not IsDBNull(rgvMoneyin.CurrentCell.Value)) Then

                    ' The difference is computed as Double, while totPayments below sums the same
                    ' cells as Decimal.
                    Dim newvalue As Double = CDbl(rgvMoneyin.CurrentCell.Value)
                    Dim chkamt As Double = CDbl(rgvMoneyin.CurrentRow.Cells("compAmt").Value)
                    Dim subtot As Double = newvalue - chkamt
                    rgvMoneyin.CurrentRow.Cells("plusminusd").Value = subtot
                    rgvMoneyin.Refresh()
                Else
                    MsgBox("Amount must be entered")
                    rgvMoneyin.CurrentCell.Value = 0.0
                    Exit Sub
                End If
        End Select

        ' With no rows the block is skipped, and totPayments keeps its previous value rather than
        ' becoming zero.
        If rgvMoneyin.RowCount > 0 Then
            totPayments = 0
            ' The sum is rebuilt from scratch on each edit, so every row's current value counts;
            ' null StoreAmount cells are skipped, adding nothing.
            For Each row As Telerik.WinControls.UI.GridViewRowInfo In rgvMoneyin.Rows
                If (Not IsDBNull(row.Cells("StoreAmount").Value)) Then
                    totPayments += CDec(row.Cells("StoreAmount").Value)
                End If
            Next

            updatetotalin()

        End If
    End Sub

End Class
