' Saves an end-of-day reconciliation report and its detail rows in one database transaction. The
' save handler first checks each company payment row in the grid and uploads a pending attachment
' if there is one. It then normalises the total fields, inserts or updates the report header, and
' passes the resulting report id and the shared transaction context to the detail savers. Company
' payment rows are written from the grid, then the payment rows from the PaymentInfo table of
' _dsP, which the out-of-state check also reads. Any failure after the transaction begins rolls
' back the whole report.
Imports InsurancePro.CloudStorage
Imports InsurancePro.BusinessObjects
Imports System.Collections.ObjectModel
Imports Telerik.WinControls.UI

Partial Public Class frmEODReconciliation
    Inherits System.Windows.Forms.Form

#Region "Vars"

#End Region

    ''' <summary>
    ''' Runs in a fixed order: row checks that can stop the save, then the attachment upload, then
    ''' one transaction covering the header and every detail list. Each early Return before the
    ''' context is created leaves the database untouched.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim SavePaymentCheckAmt As Decimal = 0.0
        Dim PaymentDifference As Decimal = 0.0
        Dim PaymentCheckAmt As Decimal = 0.0
        ' Never assigned in this method, so it stays empty and the policy test below depends only
        ' on the row's difference and policy cell.
        Dim iPolicyNumber As String = String.Empty

        'verify that payment has plus/minus amount, policy number is entered
        'if not return
        Dim _isOutOfState As Boolean = False
        ' Checks run row by row, and the first failing row ends the save. For example, a row with
        ' plusminusd 12.50 and a blank PolicyNo stops at the message, while the same row with a
        ' difference of 0 passes this test.
        For Each bi As GridViewDataRowInfo In rgvMoneyin.MasterGridViewTemplate.Rows
            SavePaymentCheckAmt = CDec(bi.Cells("plusminusd").Value)
            ' DBNull is tested first and OrElse short-circuits, so the string test never receives
            ' DBNull, which cannot be converted to a String.
            If (IsDBNull(bi.Cells("PolicyNo").Value)) OrElse String.IsNullOrWhiteSpace(bi.Cells("PolicyNo").Value) Then
                If SavePaymentCheckAmt <> 0 AndAlso (iPolicyNumber = String.Empty OrElse iPolicyNumber Is Nothing) Then
                    MsgBox("Please enter a policy number for the payment difference")
                    Return
                End If
            End If

            ' Called outside the Try below, so an error it rethrows is not caught by that Try and
            ' leaves this handler.
            _isOutOfState = CheckOutOfState(bi.Cells("compid").Value)
            ' A company whose payments span more than one insured state cannot carry a difference;
            ' only a difference of exactly 0 lets such a row through.
            If _isOutOfState AndAlso SavePaymentCheckAmt <> 0 Then
                MsgBox("Please update payment for out of state policy.")
                Return
            End If

            PaymentDifference = CDec(bi.Cells("StoreAmount").Value)
            PaymentCheckAmt = CDec(bi.Cells("compAmt").Value)
            ' Only rows with a calculated amount above 0 and an entered StoreAmount of exactly 0
            ' prompt. Answering No cancels the whole save; Yes moves on to the next row.
            If PaymentCheckAmt > 0 Then
                If PaymentDifference = 0 Then
                    If (MessageBox.Show("There is a payment that you have not entered an amount for." & Environment.NewLine & "Would you like to continue?", "Missing Entry", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No) Then
                        Return
                    End If
                End If

            End If
        Next
        ' -1 marks that there is no attachment and is what gets saved as AttachmentSuppID when
        ' lstAttach is empty.
        Dim attachid As Integer = -1
        Dim supp As BusinessObjects.Supplemental = Nothing

        ' Only the first supplemental in lstAttach is used; a RecordID of 0 or more means it is
        ' already stored, and that id is saved as it is.
        If lstAttach.Count > 0 Then
            supp = lstAttach(0)
            attachid = supp.RecordID
        End If
        If (Not supp Is Nothing) AndAlso attachid < 0 Then

            Dim context As New CSFile(supp, CSTransferMode.Upload, Nothing)

            ' The Task constructor does not start the task, so the loop below ends only after the
            ' task has been started and has finished. The upload's returned DataObject supplies
            ' the id saved with the report.
            Dim bpTask As New Task(Of CSFile)(Function() CSManager.ExecuteCloudFileUpload2(context))

            tasks.Add(bpTask)

            ' Waits on the calling thread with no timeout or delay, so the form stays blocked
            ' until the upload finishes. If the task faults, reading Result throws out of this
            ' handler before any transaction exists.
            While True
                If bpTask.IsCompleted Then
                    attachid = bpTask.Result.DataObject.RecordID
                    Exit While
                End If

            End While

        End If

        Dim MySQLTrans As Object = Nothing
        ' This one context carries the transaction shared by the header save and every detail
        ' saver below; the Finally destroys it.
        MySQLTrans = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        ' Blank or non-numeric totals are forced to "0" so the CDec conversions feeding the
        ' parameters below do not fail on them; for example, "abc" in the IOU total is saved as 0.
        If txtIOUtotal.Text = String.Empty OrElse Not IsNumeric(txtIOUtotal.Text) Then
            txtIOUtotal.Text = "0"
        End If
        If txtUOweMeTotal.Text = String.Empty OrElse Not IsNumeric(txtUOweMeTotal.Text) Then
            txtUOweMeTotal.Text = "0"
        End If
        If txtTitleTransInTot.Text = String.Empty OrElse Not IsNumeric(txtTitleTransInTot.Text) Then
            txtTitleTransInTot.Text = "0"
        End If
        If txtAddInTot.Text = String.Empty OrElse Not IsNumeric(txtAddInTot.Text) Then
            txtAddInTot.Text = "0"
        End If
        If txtCCBatchTotal.Text = String.Empty OrElse Not IsNumeric(txtCCBatchTotal.Text) Then
            txtCCBatchTotal.Text = "0"
        End If
        If txteCheckTotal.Text = String.Empty OrElse Not IsNumeric(txteCheckTotal.Text) Then
            txteCheckTotal.Text = "0"
        End If
        If txtTitleTransInTot.Text = String.Empty OrElse Not IsNumeric(txtTitleTransInTot.Text) Then
            txtTitleTransInTot.Text = "0"
        End If
        If txtDepositTotal.Text = String.Empty OrElse Not IsNumeric(txtDepositTotal.Text) Then
            txtDepositTotal.Text = "0"
        End If
        If txtTitleTransOutTot.Text = String.Empty OrElse Not IsNumeric(txtTitleTransOutTot.Text) Then
            txtTitleTransOutTot.Text = "0"
        End If
        If txtSweepTotal.Text = String.Empty OrElse Not IsNumeric(txtSweepTotal.Text) Then
            txtSweepTotal.Text = "0"
        End If
        If lblTotIn.Text = String.Empty OrElse Not IsNumeric(lblTotIn.Text) Then
            lblTotIn.Text = "0"
        End If
        If lblTotOut.Text = String.Empty OrElse Not IsNumeric(lblTotOut.Text) Then
            lblTotOut.Text = "0"
        End If
        If lblShortOver.Text = String.Empty OrElse Not IsNumeric(lblShortOver.Text) Then
            lblShortOver.Text = "0"
        End If

        Try
            ' ReadCommitted isolation. Everything from here to CommitTransaction is undone
            ' together by the catches.
            SqlHelper.BeginTransaction(MySQLTrans, IsolationLevel.ReadCommitted)
            Dim result As Integer = 0
            'save report
            Dim stbsql As New System.Text.StringBuilder
            Dim sqlpara As New List(Of System.Data.SqlClient.SqlParameter)
            Dim isnewreport As Boolean = False

            ' Zero or less means this form has no saved report yet, so a new header is inserted
            ' unless one already exists for the picked date.
            If _reportid <= 0 Then
                Dim existflag As Integer = -1
                existflag = CheckforExistingReport(DateTimePicker1.Value.ToShortDateString)
                If existflag > 0 Then '-- Insert only if never one created with that date.
                    'popup msgbox and exit out
                    MsgBox("Report already created by other Agent, please close the report and click the refresh button to see it.")
                    ' Returning inside the Try still runs the Finally, which destroys the context
                    ' without a commit, so nothing is written.
                    Form.ActiveForm.Close()
                    Return
                Else
                    'insert into report table
                    isnewreport = True
                    ' The trailing SELECT @@IDENTITY makes ExecuteScalar return the new report id.
                    stbsql.Append("Insert into tblEODReports ([agencyid],[agentid],[totPayments],[totAgencyfee],[totIOU],[totYouOweMe],[totTitleTransIn],[totAddIncome],[totCreditCardbat],[totECheck],[totAllDeposits],[totTitlTransOut],[totSweep],[TotalIn],[totalOut],[shortOver],[Memo],[AttachmentSuppID],[VerifierID],[reportstatus],[reportdate],[VerifiedDateTime] ) ")
                    stbsql.Append(" VALUES (@agencyid,@agentid,@totPayments,@totAgencyfee,@totIOU,@totYouOweMe,@totTitleTransIn,@totAddIncome,@totCreditCardbat,@totECheck,@totAllDeposits,@totTitlTransOut,@totSweep,@TotalIn,@totalOut,@shortOver,@Memo,@AttachmentSuppID,@VerifierID,@reportstatus,@reportdate,@VerifiedDateTime);SELECT @@IDENTITY;")
                End If

            Else
                'Update only if report getting reloaded.
                isnewreport = False
                'update report table
                stbsql.Append("Update tblEODReports set totPayments=@totPayments,totAgencyfee=@totAgencyfee,totIOU=@totIOU,totYouOweMe=@totYouOweMe,totTitleTransIn=@totTitleTransIn,totAddIncome=@totAddIncome,totCreditCardbat=@totCreditCardbat,")
                stbsql.Append("totECheck=@totECheck,totAllDeposits=@totAllDeposits,totTitlTransOut=@totTitlTransOut,totSweep=@totSweep,TotalIn=@TotalIn,totalOut=@totalOut,shortOver=@shortOver,Memo=@Memo,AttachmentSuppID=@AttachmentSuppID,VerifierID=@VerifierID,reportstatus=@reportstatus,reloadflag=@reloadflag, ")
                stbsql.Append("VerifiedDateTime=@VerifiedDateTime ")
                ' The two zone-manager columns are set only when the title matches this text
                ' exactly. They are paired with the parameters added under the same test further
                ' down, so the two tests must stay in step.
                If currentLogin.Title = "Zone Manager" Then
                    stbsql.Append(" ,ZMVeridfiedid=@ZMVeridfiedid ")
                    stbsql.Append(" ,ZMVerifiedDateTime=@ZMVerifiedDateTime ")
                End If
                ' Selecting @reportid back makes the update return the same id, so result holds
                ' the report id on both paths.
                stbsql.Append(" Where reportid = @reportid; Select @reportid; ")

            End If

            ' Parameters are added only for placeholders the chosen statement uses: reportid for
            ' an update, and agencyid, agentid and reportdate for an insert.
            sqlpara.Clear()
            If _reportid > 0 Then
                sqlpara.Add(New System.Data.SqlClient.SqlParameter("reportid", _reportid))
            End If
            If _reportid < 0 Then
                sqlpara.Add(New System.Data.SqlClient.SqlParameter("agencyid", currentAgencyLocation.RecordID))
                sqlpara.Add(New System.Data.SqlClient.SqlParameter("agentid", currentLogin.RecordID))
            End If

            ' totPayments and totFees are not read from text boxes, so the normalising above does
            ' not touch them.
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totPayments", totPayments))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totAgencyfee", totFees))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totIOU", CDec(txtIOUtotal.Text)))

            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totYouOweMe", CDec(txtUOweMeTotal.Text)))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totTitleTransIn", CDec(txtTitleTransInTot.Text)))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totAddIncome", CDec(txtAddInTot.Text)))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totCreditCardbat", CDec(txtCCBatchTotal.Text)))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totECheck", CDec(txteCheckTotal.Text)))

            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totAllDeposits", CDec(txtDepositTotal.Text)))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totTitlTransOut", CDec(txtTitleTransOutTot.Text)))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totSweep", CDec(txtSweepTotal.Text)))
            ' Repeats the blank check on the trimmed label text; after the normalising above,
            ' these labels already hold a number.
            If String.IsNullOrWhiteSpace(lblTotIn.Text.Trim) Then
                lblTotIn.Text = "0"
            End If
            If String.IsNullOrWhiteSpace(lblTotOut.Text.Trim) Then
                lblTotOut.Text = "0"
            End If
            If String.IsNullOrWhiteSpace(lblShortOver.Text.Trim) Then
                lblShortOver.Text = "0"
            End If
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("TotalIn", CDec(lblTotIn.Text)))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("totalOut", CDec(lblTotOut.Text)))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("shortOver", CDec(lblShortOver.Text)))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("Memo", _EODMemo))
            ' Holds -1 when there is no attachment, otherwise the id of the existing or freshly
            ' uploaded supplemental.
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("AttachmentSuppID", attachid))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("VerifierID", veriferid))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("reportstatus", _VerifiedStatus))
            sqlpara.Add(New System.Data.SqlClient.SqlParameter("VerifiedDateTime", verifiedDateTime))

            If _reportid < 1 Then
                sqlpara.Add(New System.Data.SqlClient.SqlParameter("reportdate", DateTimePicker1.Value.ToShortDateString))
            End If
            If _reportid > 0 Then

                If currentLogin.Title = "Zone Manager" Then
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("ZMVeridfiedid", currentLogin.RecordID))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("ZMVerifiedDateTime", ZMverifiedDateTime))
                End If
                ' Saving a reloaded report always sets reloadflag back to 0.
                sqlpara.Add(New System.Data.SqlClient.SqlParameter("reloadflag", 0))
            End If
            ' Returns the inserted or updated report id. A result of 0 or less skips every detail
            ' saver, but the commit below still runs.
            result = CInt(SqlHelper.ExecuteScalar(MySQLTrans, CommandType.Text, stbsql.ToString, sqlpara.ToArray))
            If result > 0 Then

                'save all the other detail actions under the same report
                'save company payments and eorpayments
                If rgvMoneyin.RowCount > 0 Then
                    ' Each saver gets the same context and report id, so its rows commit or roll
                    ' back with the header; isnewreport tells the payment and fee savers whether
                    ' the header was just inserted.
                    SaveCompanyPayments(MySQLTrans, result, isnewreport)
                End If
                ' agencyfeecount goes through CDbl, so it must hold a numeric value here.
                If CDbl(agencyfeecount) > 0 Then
                    SaveAgencyFee(MySQLTrans, result, isnewreport) 'must pass last id from report table
                End If

                ' The third argument picks the kind of row: 1 for transfers in and 2 for transfers
                ' out below. The IOU saver likewise uses 1 for lstIOUItems and 2 for lstUOweMe,
                ' and the batch saver uses 1 for credit card batches and 2 for eCheck batches.
                If lstTitletransin.Count > 0 Then
                    SaveTitleTransfers(MySQLTrans, result, 1) 'final argument indicates in or out
                End If
                If lstIOUItems.Count > 0 Then
                    SaveIOUYouOweMe(MySQLTrans, result, 1)
                End If
                If lstUOweMe.Count > 0 Then
                    SaveIOUYouOweMe(MySQLTrans, result, 2)
                End If
                If lstCommitems.Count > 0 Then
                    SaveAddIncome(MySQLTrans, result)
                End If
                If lstCCBatches.Count > 0 Then
                    SaveCCBatched(MySQLTrans, result, 1)
                End If
                If lstEcheckBatches.Count > 0 Then
                    SaveCCBatched(MySQLTrans, result, 2)
                End If
                If lstBankDeposits.Count > 0 Then
                    SaveDeposits(MySQLTrans, result)
                End If
                If lstTitletransOut.Count > 0 Then
                    SaveTitleTransfers(MySQLTrans, result, 2)
                End If
                If lstSweepItems.Count > 0 Then
                    SaveSweeps(MySQLTrans, result)
                End If

            End If
            SqlHelper.CommitTransaction(MySQLTrans)
            ' Keeping the id means the next click takes the update path instead of inserting a
            ' second report.
            _reportid = result
            ' Runs only after the commit, with the saved report's id.
            PopulatePaymentsTables(result)

            MsgBox("End of Day Report Saved")
            ' Refreshes the main form's grid for the date picked on that form, not this form's
            ' date.
            My.Forms.frmEODMain.Loadgrid(My.Forms.frmEODMain.DateTimePicker1.Value)

            Me.btnPrintDepositSlip.Enabled = True

        Catch ex As SqlClient.SqlException
            ' Only SQL errors that arrive unwrapped reach this catch. The detail savers wrap their
            ' errors in a plain Exception, so a unique key violation inside them shows the generic
            ' message in the next catch.
            SqlHelper.RollbackTransaction(MySQLTrans, "")
            ' Matches on the message text; a unique key violation is reported as a second report
            ' for the same agency and date.
            If ex.Message.StartsWith("Violation of UNIQUE KEY constraint") Then
                MsgBox("There is already and End of Day Report created for this agency on this date")
            Else
                MsgBox("End of Day Report did not save")

            End If

            Return

        Catch ex As Exception
            SqlHelper.RollbackTransaction(MySQLTrans, "")
            MsgBox("End of Day Report did not save")
            Return
        Finally
            ' Runs on every path once the Try has started, including the early Return for an
            ' existing report.
            If MySQLTrans IsNot Nothing Then
                SqlHelper.DestroyContext(MySQLTrans)
                MySQLTrans = Nothing
            End If

        End Try


    End Sub

    ''' <summary>
    ''' Counts the distinct insuredState values among PaymentInfo rows for the company. For example,
    ''' states A, A, B give 2 and so True, while a single state or no matching rows give False.
    ''' Errors are logged, then rethrown unchanged.
    ''' </summary>
    Private Function CheckOutOfState(compid As Integer) As Boolean
        Try
            ' Field(Of Integer) throws if companyid is null in any row the query scans.
            Dim comount = (From row In _dsP.Tables("PaymentInfo")
                           Where row.Field(Of Integer)("companyid") = compid
                           Select row("insuredState")).Distinct.Count

            If comount > 1 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            Logging.Log("Error in EOD Out of State Payment. " & msg)
            Throw
        End Try

    End Function

    ''' <summary>
    ''' Writes each row of rgvMoneyin to tblCompPayments inside the caller's transaction, then saves
    ''' the underlying payments. A negative cpId marks a row not yet stored: it is inserted, and the
    ''' new identity is written back into the cell, so a later save updates that row by id instead.
    ''' Any error is rethrown as a plain Exception carrying only the message.
    ''' </summary>
    Private Sub SaveCompanyPayments(ByRef sqlctxt As Object, repID As Integer, insertflag As Boolean)
        Try
            ' -1 means no agency was set for the report, so the logged-in agency location is used.
            If _Agencyreportid = -1 Then
                _Agencyreportid = currentAgencyLocation.RecordID
            End If

            Dim stbsql As New System.Text.StringBuilder
            Dim stbsqlU As New System.Text.StringBuilder
            Dim sql As String = String.Empty
            Dim sqlpara As New List(Of System.Data.SqlClient.SqlParameter)
            stbsql.Append("Insert into [tblCompPayments] ( [reportid] ,[compid],[companyname],[calcAmount],[enteredAmt],[diff],[agencyid],[agentid],cpnotes,PolicyNumber ) ")
            stbsql.Append(" VALUES (@reportid,@compid,@companyname,@calcAmount,@enteredAmt,@diff,@agencyid,@agentid,@cpnotes,@PolicyNumber);SELECT @@IDENTITY;")

            ' The update leaves reportid and agencyid as first saved and stamps the server's
            ' GetDate() as the modified time.
            stbsqlU.Append("Update [tblCompPayments] set compid=@compid,[companyname]=@companyname,[calcAmount]=@calcAmount,[enteredAmt]=@enteredAmt,[diff]= @diff,[agentid]=@agentid,[cpnotes] = @cpnotes,PolicyNumber=@PolicyNumber,[sysUTCModifiedDate]=GetDate()")
            stbsqlU.Append(" where id = @id")
            For Each bi As GridViewDataRowInfo In rgvMoneyin.MasterGridViewTemplate.Rows
                If bi.Cells("cpId").Value < 0 Then

                    sql = stbsql.ToString
                    sqlpara.Clear()
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("reportid", repID))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("compid", CInt(bi.Cells("compid").Value)))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("companyname", bi.Cells("CompanyName").Value))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("calcAmount", CDec(bi.Cells("compAmt").Value)))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("enteredAmt", CDec(bi.Cells("StoreAmount").Value)))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("diff", CDec(bi.Cells("plusminusd").Value)))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("agencyid", _Agencyreportid))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("agentid", currentLogin.RecordID))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("cpNotes", bi.Cells("Notes").Value))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("PolicyNumber", bi.Cells("PolicyNo").Value))
                    ' The identity returned by SELECT @@IDENTITY replaces the negative placeholder
                    ' in the grid cell.
                    bi.Cells("cpId").Value = SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, sql, sqlpara.ToArray)
                Else
                    sql = stbsqlU.ToString
                    sqlpara.Clear()
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("id", CInt(bi.Cells("cpId").Value)))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("compid", CInt(bi.Cells("compid").Value)))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("companyname", bi.Cells("CompanyName").Value))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("calcAmount", CDec(bi.Cells("compAmt").Value)))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("enteredAmt", CDec(bi.Cells("StoreAmount").Value)))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("diff", CDec(bi.Cells("plusminusd").Value)))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("agentid", currentLogin.RecordID))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("cpNotes", bi.Cells("Notes").Value))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("PolicyNumber", bi.Cells("PolicyNo").Value))
                    SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, sql, sqlpara.ToArray)
                End If
            Next

            ' Runs after all company rows, in the same transaction. Its error comes back wrapped
            ' twice, for example "Error in Save company Payments method: Error in Save Report
            ' Payments method: ...".
            SaveEODRptPayments(sqlctxt, repID, insertflag) 'payment part

        Catch ex As Exception
            Throw New Exception("Error in Save company Payments method: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts into tblEODRptPayments each PaymentInfo row whose first column is negative, linked
    ''' to the given report id. Rows with a zero or positive first column are skipped, since there
    ''' is no update statement here.
    ''' </summary>
    Private Sub SaveEODRptPayments(ByRef sqlctxt As Object, repid As Integer, insertflag As Boolean)
        Try
            Dim stbsql As New System.Text.StringBuilder
            Dim stbsqlU As New System.Text.StringBuilder
            Dim sql As String = String.Empty
            Dim sqlpara As New List(Of System.Data.SqlClient.SqlParameter)
            stbsql.Append("Insert into [tblEODRptPayments] ( [reportid],[companyid],[paymentid],[clientid],[policynum],[paytype],[paymethod],[payAmount],payfee,paydate ) ")
            stbsql.Append(" VALUES (@reportid,@companyid,@paymentid,@clientid,@policynum,@paytype,@paymethod,@payAmount,@payfee,@paydate);SELECT @@IDENTITY;")

            Dim dt As DataTable = _dsP.Tables("PaymentInfo")
            For Each row As DataRow In dt.Rows
                ' A negative first-column value marks a payment not yet saved. Unlike the company
                ' rows, the returned identity is not written back to the row.
                If row.Item(0) < 0 Then

                    sql = stbsql.ToString
                    sqlpara.Clear()
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("reportid", repid))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("companyid", row("companyid")))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("paymentid", row("paymentid")))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("clientid", row("clientid")))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("policynum", row("policyNum")))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("paytype", row("payType")))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("paymethod", row("paymethod")))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("payAmount", row("payAmount")))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("payfee", row("payfee")))
                    sqlpara.Add(New System.Data.SqlClient.SqlParameter("paydate", row("paydate")))
                    SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, sql, sqlpara.ToArray)
                End If
            Next

        Catch ex As Exception
            Throw New Exception("Error in Save Report Payments method: " & ex.Message)
        End Try
    End Sub


End Class
