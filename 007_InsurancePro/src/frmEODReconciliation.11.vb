' Handles the sweep saving, the cloud upload queue, the running totals and the payment discrepancy
' rows of the end-of-day reconciliation form. SaveSweeps writes lstSweepItems through a
' caller-supplied SQL context, inserting or updating each row. The BackgroundWorker runs the
' queued upload tasks one pass at a time, restarting itself from its completion handler while
' tasks remain. The total fields are combined in UpdateShortOver, which the edit and grid handlers
' reach through the _loading guard. btnReload wipes the saved report back to an unverified state
' and reloads the grids.
Imports System.Text
Imports System.Threading
Imports System.Collections.ObjectModel
Imports BusinessObjects

Partial Public Class frmEODReconciliation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The context is owned by the caller and is neither created nor destroyed here. After the loop
    ''' each item's SweepId holds the value the database returned for its row.
    ''' </summary>
    Private Sub SaveSweeps(ByRef sqlctxt As Object, repid As Integer)
        Try
            Dim sbInsert As New StringBuilder
            Dim sbUpdate As New StringBuilder
            Dim sqlstmt As String = String.Empty
            Dim lstparams As New List(Of SqlClient.SqlParameter)
            ' SELECT @@IDENTITY makes ExecuteScalar return the new row's identity for the insert.
            sbInsert.Append("Insert into tblSweeps ([reportid],[companyid],[companyName],[SweepAmt],[InvoiceNo],[Agencyid],[Agentid]) ")
            sbInsert.Append(" VALUES ( @reportid,@companyid,@companyName,@SweepAmt,@InvoiceNo,@agencyid,@agentid);SELECT @@IDENTITY;")

            sbUpdate.Append("Update tblSweeps set [reportid]=@reportid,companyid=@companyid,companyName=@companyName,SweepAmt=@SweepAmt,AgencyID=@AgencyID,[agentid]=@agentid,[deleted]=@deleted,[deletedby]=@deletedby,[deletedDate]=@deletedDate,[sysUTCDateModified]=GetDate()")
            ' Selecting @sweepid back lets the update branch return the same id, so the assignment
            ' after the If works for both statements.
            sbUpdate.Append(" where sweepid = @sweepid; Select @sweepid;")

            For Each itm As SweepsItem In lstSweepItems
                ' Only items that are new (SweepId zero or below) and not deleted are inserted.
                ' Everything else is updated, including a new item already flagged deleted, whose
                ' update then targets its non-positive id.
                If itm.SweepId <= 0 AndAlso itm.Deleted = False Then
                    sqlstmt = sbInsert.ToString()
                    ' The single parameter list is reused per item, so it must be cleared before
                    ' each statement is built.
                    lstparams.Clear()
                    lstparams.Add(New SqlClient.SqlParameter("reportid", repid))
                    lstparams.Add(New SqlClient.SqlParameter("companyid", itm.Companyid))
                    lstparams.Add(New SqlClient.SqlParameter("companyName", itm.CompanyName))
                    lstparams.Add(New SqlClient.SqlParameter("SweepAmt", itm.SweepAmount))
                    lstparams.Add(New SqlClient.SqlParameter("InvoiceNo", itm.InvoiceNumber))
                    lstparams.Add(New SqlClient.SqlParameter("agencyid", itm.AgencyId))
                    lstparams.Add(New SqlClient.SqlParameter("agentid", itm.Agentid))
                    itm.SweepId = repid
                Else
                    sqlstmt = sbUpdate.ToString()
                    lstparams.Clear()
                    lstparams.Add(New SqlClient.SqlParameter("sweepid", itm.SweepId))
                    lstparams.Add(New SqlClient.SqlParameter("reportid", repid))
                    lstparams.Add(New SqlClient.SqlParameter("companyid", itm.Companyid))
                    lstparams.Add(New SqlClient.SqlParameter("companyName", itm.CompanyName))
                    lstparams.Add(New SqlClient.SqlParameter("SweepAmt", itm.SweepAmount))
                    lstparams.Add(New SqlClient.SqlParameter("InvoiceNo", itm.InvoiceNumber))
                    lstparams.Add(New SqlClient.SqlParameter("agencyid", itm.AgencyId))
                    lstparams.Add(New SqlClient.SqlParameter("agentid", itm.Agentid))
                    lstparams.Add(New SqlClient.SqlParameter("Deleted", itm.Deleted))
                    lstparams.Add(New SqlClient.SqlParameter("Deletedby", itm.DeletedBy))
                    ' A live item gets 1/1/1900 as its delete date rather than no value, so the
                    ' deletedDate parameter is always given a value.
                    If itm.Deleted = False Then
                        itm.DeleteDate = "1/1/1900"
                    End If
                    lstparams.Add(New SqlClient.SqlParameter("deletedDate", itm.DeleteDate))
                End If
                ' The returned scalar replaces SweepId: the new identity after an insert, or the
                ' unchanged id after an update.
                itm.SweepId = SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, sqlstmt, lstparams.ToArray())
            Next

        Catch ex As Exception
            ' Only the message of the original exception is carried into the new one, with a
            ' prefix naming this method.
            Throw New Exception("Error in Save Sweeps method: " + ex.Message)
        End Try

    End Sub

#Region " Tasks "
    ''' <summary>
    ''' Runs every queued task on the worker thread, one after another. e.Result ends up holding the
    ''' result of the last task that finished. Removing a task raises tasks.CollectionChanged, but
    ''' the worker is busy at that point, so that handler does not start a second run.
    ''' </summary>
    Private Sub task_worker_DoWork(ByVal Sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles task_worker.DoWork
        Try
            For Each currentTask As Task(Of CloudStorage.CSFile) In tasks
                currentTask.RunSynchronously()
                e.Result = currentTask.Result
                tasks.Remove(currentTask)
            Next
        Catch
            ' Any exception ends the pass and requests cancellation instead of reaching the
            ' completion handler as an error.
            task_worker.CancelAsync()
        End Try
    End Sub

    Private Sub task_worker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles task_worker.RunWorkerCompleted
        ' The result is the CSFile from the last task run in DoWork.
        Dim csf As CloudStorage.CSFile = e.Result
        ' Every file is passed to ExecuteTransferCompleted. An incomplete one is also recorded in
        ' frmUploadIssues.dicCSFiles under its object name, so it can be shown once the queue is
        ' empty.
        If Not csf.IsCompleted Then
            frmUploadIssues.dicCSFiles.Add(csf.DataObject.ObjectName, csf)
            CloudStorage.CSManager.ExecuteTransferCompleted(csf)
        Else
            CloudStorage.CSManager.ExecuteTransferCompleted(csf)
        End If

        ' Tasks added while the worker was busy are picked up here with another run. Only when the
        ' queue is empty is the issues form shown, and then only if it has entries.
        If tasks.Count > 0 Then
            task_worker.RunWorkerAsync()
        ElseIf frmUploadIssues.dicCSFiles.Count > 0 Then
            frmUploadIssues.Show()
        End If
    End Sub

    ''' <summary>
    ''' Any change to the task collection starts the worker unless it is already running. Changes
    ''' made while it runs are handled by the restart in the completion handler.
    ''' </summary>
    Private Sub tasks_CollectionChanged(ByVal sender As Object, ByVal e As Specialized.NotifyCollectionChangedEventArgs) Handles tasks.CollectionChanged
        If Not task_worker.IsBusy Then
            task_worker.RunWorkerAsync()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' While _loading is set, recalculation is skipped so that filling fields does not recompute
    ''' the totals field by field.
    ''' </summary>
    Private Sub updatetotalin()

        If _loading Then
            Exit Sub
        Else
            UpdateShortOver()
        End If

    End Sub

    Private Sub updatetotalout()
        If _loading Then
            Exit Sub
        Else
            UpdateShortOver()
        End If

    End Sub

    ''' <summary>
    ''' Money in is the sum of five totals and money out the sum of six. Short/over is out minus in:
    ''' for example in = 1,000.00 and out = 950.00 gives -50.00. All three labels use the current
    ''' culture's currency format.
    ''' </summary>
    Private Sub UpdateShortOver()
        curtotin = 0
        curtotin = totPayments + totCalcFees + totTiTleIn + totIOU + totCommin
        lblTotIn.Text = curtotin.ToString("C")

        curtotout = 0
        curtotout = totBnkDep + totCCBamt + totEchk + totSweep + totUoweME + totTiTleÓut
        lblTotOut.Text = curtotout.ToString("C")

        Dim m As Decimal = 0
        m = curtotout - curtotin
        lblShortOver.Text = m.ToString("C")
    End Sub

    ''' <summary>
    ''' An empty box sets totFees to 0 silently. Non-numeric text shows a message and also sets 0.
    ''' Either way the totals are then refreshed through the _loading guard.
    ''' </summary>
    Private Sub txtTotAgencyFees_TextChanged_1(sender As Object, e As EventArgs) Handles txtTotAgencyFees.TextChanged
        If txtTotAgencyFees.Text <> String.Empty AndAlso IsNumeric(txtTotAgencyFees.Text) Then
            totFees = CDec(txtTotAgencyFees.Text)
        Else
            If txtTotAgencyFees.Text <> String.Empty AndAlso Not IsNumeric(txtTotAgencyFees.Text) Then
                MsgBox("Please enter only numeric values")
            End If
            totFees = 0
        End If
        updatetotalin()

    End Sub

    ''' <summary>
    ''' Nothing happens unless the user confirms. Otherwise the fields are reset, the saved report
    ''' is cleared in the database only when it already has an id, the in-memory items are flagged
    ''' deleted, and the grids are reloaded for the same report, agency report and pay date.
    ''' </summary>
    Private Sub btnReload_Click(sender As Object, e As EventArgs) Handles btnReload.Click
        If MessageBox.Show("This will reset all of the values on this report." + Environment.NewLine + "   Would you like to continue?", _
                      "Reload Report", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        reloadfields()
        If _reportid > 0 Then
            DeletePaymentrecords()
        End If

        setDeleteValuesonListItems()
        ReloadGrids(_reportid, _Agencyreportid, _paydate)

    End Sub

    ''' <summary>
    ''' Opens its own context from the configured connection string and releases it in Finally. Each
    ''' statement runs on its own in a fixed order.
    ''' </summary>
    Private Sub DeletePaymentrecords()

        Dim sqlctxt As Object = Nothing
        sqlctxt = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Dim sbtext As New StringBuilder
        Dim sqlstmt As String = String.Empty
        Dim lstparams As New List(Of SqlClient.SqlParameter)
        ' An exception skips the remaining statements and is not passed to the caller. The Finally
        ' block still releases the context.
        Try
            sbtext.Clear()
            ' The report row keeps its id but has every total zeroed, its status set to Unverified
            ' and reloadflag set to 1.
            sbtext.Append("Update tblEODReports set totPayments=@totPayments,totAgencyfee=@totAgencyfee,totIOU=@totIOU,totYouOweMe=@totYouOweMe,totCreditCardbat=@totCreditCardbat,")
            sbtext.Append("totECheck=@totECheck,totAllDeposits=@totAllDeposits,TotalIn=@TotalIn,totalOut=@totalOut,shortOver=@shortOver,reportstatus=@reportstatus,reloadflag=@reloadflag ")
            sbtext.Append(" Where reportid = @reportid ")

            lstparams.Clear()
            lstparams.Add(New SqlClient.SqlParameter("reportid", _reportid))
            lstparams.Add(New SqlClient.SqlParameter("totPayments", 0D))
            lstparams.Add(New SqlClient.SqlParameter("totAgencyfee", 0D))
            lstparams.Add(New SqlClient.SqlParameter("totIOU", 0.0))
            lstparams.Add(New SqlClient.SqlParameter("totYouOweMe", 0.0))
            lstparams.Add(New SqlClient.SqlParameter("totCreditCardbat", 0.0))
            lstparams.Add(New SqlClient.SqlParameter("totECheck", 0.0))
            lstparams.Add(New SqlClient.SqlParameter("totAllDeposits", 0.0))
            lstparams.Add(New SqlClient.SqlParameter("TotalIn", 0.0))
            lstparams.Add(New SqlClient.SqlParameter("totalOut", 0.0))
            lstparams.Add(New SqlClient.SqlParameter("shortOver", 0.0))
            lstparams.Add(New SqlClient.SqlParameter("reportstatus", "Unverified"))
            lstparams.Add(New SqlClient.SqlParameter("reloadflag", 1))

            SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, sbtext.ToString(), lstparams.ToArray())

            sbtext.Clear()
            ' Agency fees, company payments and report payments are soft-deleted by report id,
            ' stamped with the current user and today's date rather than removed.
            sbtext.Append("Update [tblEODAgencyFees] set deleted=@deleted,deletedby=@deletedby,deleteddate=@deleteddate")
            sbtext.Append(" where reportid = @reportid")
            sqlstmt = sbtext.ToString()
            lstparams.Clear()
            lstparams.Add(New SqlClient.SqlParameter("reportid", _reportid))
            lstparams.Add(New SqlClient.SqlParameter("deleted", 1))
            lstparams.Add(New SqlClient.SqlParameter("deletedby", currentLogin.RecordID))
            lstparams.Add(New SqlClient.SqlParameter("deleteddate", Today.Date))
            SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, sqlstmt, lstparams.ToArray())

            sbtext.Clear()
            sbtext.Append("Update [tblCompPayments] set deleted=@deleted,deletedby=@deletedby,deletedate=@deletedate")
            sbtext.Append(" where reportid = @reportid")
            sqlstmt = sbtext.ToString()
            lstparams.Clear()
            lstparams.Add(New SqlClient.SqlParameter("reportid", _reportid))
            lstparams.Add(New SqlClient.SqlParameter("deleted", 1))
            lstparams.Add(New SqlClient.SqlParameter("deletedby", currentLogin.RecordID))
            lstparams.Add(New SqlClient.SqlParameter("deletedate", Today.Date))

            SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, sqlstmt, lstparams.ToArray())

            sbtext.Clear()
            sbtext.Append("Update [tblEODRptPayments] set deleted=@deleted,deletedby=@deletedby,deletedate=@deletedate ")
            sbtext.Append(" where reportid = @reportid")
            sqlstmt = sbtext.ToString()
            lstparams.Clear()
            lstparams.Add(New SqlClient.SqlParameter("reportid", _reportid))
            lstparams.Add(New SqlClient.SqlParameter("deleted", 1))
            lstparams.Add(New SqlClient.SqlParameter("deletedby", currentLogin.RecordID))
            lstparams.Add(New SqlClient.SqlParameter("deletedate", Today.Date))


            SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, sqlstmt, lstparams.ToArray())

            sbtext.Clear()
            sbtext.Append("Update  [tblCreditCardBatches] set [deleted]=@deleted,[deletedby]=@deletedby,[deletedDate]=@deletedDate,[sysUTCDateModifed]=GetDate()")
            sbtext.Append(" where Batchid = @Batchid")
            sqlstmt = sbtext.ToString()

            ' Credit card and e-check batches are soft-deleted one by one by Batchid, using the
            ' batches currently held in the form's lists, not the report id.
            For Each batch As CreditcardBatchItem In lstCCBatches
                lstparams.Clear()
                lstparams.Add(New SqlClient.SqlParameter("batchid", batch.Batchid))
                lstparams.Add(New SqlClient.SqlParameter("Deleted", 1))
                lstparams.Add(New SqlClient.SqlParameter("Deletedby", currentLogin.RecordID))
                lstparams.Add(New SqlClient.SqlParameter("deletedDate", Today))
                SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, sqlstmt, lstparams.ToArray())
            Next


            For Each batch As CreditcardBatchItem In lstEcheckBatches
                lstparams.Clear()
                lstparams.Add(New SqlClient.SqlParameter("batchid", batch.Batchid))
                lstparams.Add(New SqlClient.SqlParameter("Deleted", 1))
                lstparams.Add(New SqlClient.SqlParameter("Deletedby", currentLogin.RecordID))
                lstparams.Add(New SqlClient.SqlParameter("deletedDate", Today))
                SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, sqlstmt, lstparams.ToArray())
            Next


            sbtext.Clear()
            sbtext.Append("Update  [tblBankDeposits] set [deleted]=@deleted,[deletedby]=@deletedby,[deletedDate]=@deletedDate,[sysUTCModifiedDate]=GetDate()")
            sbtext.Append(" where BankDepositId = @BankDepositId")
            sqlstmt = sbtext.ToString()

            ' Bank deposits are likewise soft-deleted per BankDepositId taken from
            ' lstBankDeposits.
            For Each Item As BankDepositItem In lstBankDeposits
                lstparams.Clear()
                lstparams.Add(New SqlClient.SqlParameter("BankDepositId", Item.BankDepositid))
                lstparams.Add(New SqlClient.SqlParameter("Deleted", 1))
                lstparams.Add(New SqlClient.SqlParameter("Deletedby", currentLogin.RecordID))
                lstparams.Add(New SqlClient.SqlParameter("deletedDate", Today))
                SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, sqlstmt, lstparams.ToArray())
            Next


        Catch ex As Exception
        Finally
            If sqlctxt IsNot Nothing Then
                SqlHelper.DestroyContext(sqlctxt)
                sqlctxt = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Marks every IOU, you-owe-me, credit card batch, e-check batch and bank deposit item in
    ''' memory as deleted by the current user today. The items stay in their lists with that state.
    ''' </summary>
    Private Sub setDeleteValuesonListItems()
        For Each uitm As IOUitem In lstIOUItems
            uitm.Deleted = True
            uitm.DeleteDate = Today
            uitm.DeletedBy = currentLogin.RecordID
        Next

        For Each uitm As YouOweMeitem In lstUOweMe
            uitm.Deleted = True
            uitm.DeleteDate = Today
            uitm.DeletedBy = currentLogin.RecordID
        Next


        For Each uitm As CreditcardBatchItem In lstCCBatches
            uitm.Deleted = True
            uitm.DeleteDate = Today
            uitm.DeletedBy = currentLogin.RecordID
        Next

        For Each uitm As CreditcardBatchItem In lstEcheckBatches
            uitm.Deleted = True
            uitm.DeleteDate = Today
            uitm.DeletedBy = currentLogin.RecordID
        Next

        For Each uitm As BankDepositItem In lstBankDeposits
            uitm.Deleted = True
            uitm.DeleteDate = Today
            uitm.DeletedBy = currentLogin.RecordID
        Next

    End Sub

    ''' <summary>
    ''' Recomputes totPayments from the StoreAmount cell of every grid row, skipping DBNull cells.
    ''' With zero rows, totPayments and the labels are left unchanged.
    ''' </summary>
    Private Sub refreshtotalpaymentamt()
        If rgvMoneyin.RowCount > 0 Then
            totPayments = 0
            For Each row As Telerik.WinControls.UI.GridViewRowInfo In rgvMoneyin.Rows
                If Not IsDBNull(row.Cells("StoreAmount").Value) Then
                    totPayments += CDec(row.Cells("StoreAmount").Value)
                End If
            Next
            updatetotalin()
            Exit Sub
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The checks run in order (amount present, amount numeric, policy number, note) and each
    ''' failure focuses the offending box. A row is added only when a company past index 0 is
    ''' selected.
    ''' </summary>
    Private Sub btnADD_Click(sender As Object, e As EventArgs) Handles btnADD.Click
        If String.IsNullOrWhiteSpace(txtDiscrepcanyAmt.Text.Trim()) Then
            MsgBox("Please enter an Amount")
            txtDiscrepcanyAmt.Focus()
        ElseIf Not IsNumeric(txtDiscrepcanyAmt.Text.Trim()) Then
            MsgBox("Please enter a numeric Amount")
            txtDiscrepcanyAmt.Focus()
        ElseIf String.IsNullOrWhiteSpace(txtDiscprecanyPolNum.Text.Trim()) Then
            MsgBox("Please enter an Policy Number")
            txtDiscprecanyPolNum.Focus()
        ElseIf String.IsNullOrWhiteSpace(TxtDiscrepancyMemo.Text.Trim()) Then
            MsgBox("Please enter an Note")
            TxtDiscrepancyMemo.Focus()
        Else
            ' Index 0 is never treated as a company; the same rule enables btnADD in
            ' cboCompanies_SelectedIndexChanged.
            If cboCompanies.SelectedIndex > 0 Then
                Dim cmp As Company = CType(cboCompanies.SelectedItem, Company)
                If cmp IsNot Nothing Then
                    ' The value order follows the column list in the comment below, with a leading
                    ' id. The id "-1" and a compAmt of 0.0 mark the row as added by hand, which
                    ' btnRemove_Click checks before allowing removal. The entered amount goes into
                    ' StoreAmount, so the refresh below adds it to totPayments.
                    Dim crw As Telerik.WinControls.UI.GridViewDataRowInfo = Me.rgvMoneyin.MasterGridViewTemplate.Rows.NewRow()

                    ' "companyID", "compName", "compAmt","status", "StoreAmount", "storeStatus", "PolicyNum", "memo", "Web"
                    Me.rgvMoneyin.MasterGridViewTemplate.Rows.Add("-1", cmp.companyID, cmp.coName, 0.0, "+$", CDec(txtDiscrepcanyAmt.Text), 0.0, txtDiscprecanyPolNum.Text.Trim, TxtDiscrepancyMemo.Text.Trim, _
                                                  cmp.coWeb)

                    btnRemove.Visible = True
                    btnRemove.Enabled = True
                    refreshtotalpaymentamt()
                End If
            End If

        End If
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        ' The current row must also be selected, so a row that merely has focus is not removed.
        If rgvMoneyin.CurrentRow IsNot Nothing AndAlso rgvMoneyin.CurrentRow.IsSelected Then
            Dim crw As Telerik.WinControls.UI.GridViewDataRowInfo = CType(rgvMoneyin.CurrentRow, Telerik.WinControls.UI.GridViewDataRowInfo)
            ' Only rows with compAmt 0 and a first cell of -1 can be removed, meaning rows built
            ' by btnADD_Click. The payment total is then recomputed without that row.
            If crw.Cells("compAmt").Value = 0 AndAlso crw.Cells(0).Value = -1 Then
                Me.rgvMoneyin.MasterGridViewTemplate.Rows.Remove(crw)
                refreshtotalpaymentamt()
            Else
                MsgBox("You cannot delete a row associated with a payment or one that has already been saved")
            End If
        Else
            MsgBox("You must select a payment first." + Environment.NewLine + "It also can only be a payment that" + Environment.NewLine + "was added by the add Payment Button")
        End If

    End Sub

    Private Sub cboCompanies_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCompanies.SelectedIndexChanged
        If cboCompanies.SelectedIndex > 0 Then
            btnADD.Enabled = True
        Else
            btnADD.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' An empty box also fails IsNumeric, so leaving it blank shows the message too. The text is
    ''' cleared and focus is returned to the box.
    ''' </summary>
    Private Sub txtDiscrepcanyAmt_Leave(sender As Object, e As EventArgs) Handles txtDiscrepcanyAmt.Leave
        If Not IsNumeric(txtDiscrepcanyAmt.Text.Trim()) Then
            MsgBox("Please enter a numeric Amount")
            txtDiscrepcanyAmt.Text = String.Empty
            txtDiscrepcanyAmt.Focus()
            Exit Sub
        End If
    End Sub

End Class
