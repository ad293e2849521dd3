' Saves the subsidiary figures of an end-of-day reconciliation report: the agency fee totals,
' title transfers in and out, IOU and you-owe-me items, additional income checks, credit card and
' e-check batches, and bank deposits. Each method receives the report id and the sqlctxt to run
' its statements through, and takes its values from form-level lists or controls. Every list-based
' method builds one insert and one update statement, then picks one per item, binds parameters and
' runs it with SqlHelper.ExecuteScalar. It writes the returned id back into the item, so a later
' save of the same list takes the update path. Items marked deleted are not removed; they go
' through the update with their deleted flag, user and date.
Imports System.Deployment.Application
Imports System.Math
Imports System.Text
Imports Telerik.WinControls
Imports PRISATRO.Libraries.Type
Imports Telerik.WinControls.UI
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports iTextSharp.text.pdf
Imports BO = PRISATRO.Library.BusinessObjects

Partial Public Class frmEODReconciliation
    Inherits Form


    ''' <summary>
    ''' Writes the single agency fee row for report repid into tblEODAgencyFees. The values come
    ''' from the on-screen fee label, the total and difference text boxes, and the agencyfeecount
    ''' field rather than from a list. The agency id is _Agencyreportid and the agent id is the
    ''' current login. insertflag is not read; CheckforAfeeChanges decides between insert and
    ''' update.
    ''' </summary>
    Private Sub SaveAgencyFee(ByRef sqlctxt As Object, ByVal repid As Integer, ByVal insertflag As Boolean)
        Dim strSQL As String

        Try
            'ensure we have a parent agency id - in this version the agency report is assumed to be the top most office in a multi branch organization
            If _Agencyreportid = -1 Then
                ' -1 marks the agency id as not yet set. The field is assigned here, so every
                ' later call on this form keeps using the current location's record id.
                _Agencyreportid = currentAgencyLocation.RecordID
            End If
            Dim strBInsertSQL As New StringBuilder
            Dim strBUpdateSQL As New StringBuilder
            strSQL = ""
            'id,reportid,agentid,calcAfeeamt,totalafeeamt
            strBInsertSQL.Append("Insert into [tblEODAgencyFees] ( [reportid],[Agencyid],[Agentid],[calcAfeeAmt],[TotalAfeeAmt],[AfeeDiff],[totAfCount]) ")
            ' SELECT @@IDENTITY makes ExecuteScalar return the new row id. This method does not
            ' keep it, because later saves find the row by reportid instead.
            strBInsertSQL.Append(" VALUES (@reportid,@agencyid,@agentid,@calcAfeeAmt,@TotalAfeeAmt,@AfeeDiff,@totAfCount);SELECT @@IDENTITY;")
            strBUpdateSQL.Append("Update [tblEODAgencyFees] set calcAfeeAmt=@calcAfeeAmt,[TotalAfeeAmt]=@TotalAfeeAmt,[AfeeDiff]=@AfeeDiff,[totAfCount]=@totAfCount,[sysUTCModifiedDate]=GetDate()")
            ' The update matches on reportid alone, so it rewrites every agency fee row for this
            ' report. It leaves agencyid and agentid as they were at insert time.
            strBUpdateSQL.Append(" where reportid = @reportid")
            Dim paramlist As New List(Of SqlClient.SqlParameter)
            Dim AfeeTransactionflag As Integer
            ' A result of 0 is treated as "no agency fee row for this report yet" and leads to the
            ' insert. Any other value sends the same figures through the update.
            AfeeTransactionflag = CheckforAfeeChanges(repid)
            If AfeeTransactionflag = 0 Then
                strSQL = strBInsertSQL.ToString()
                paramlist.Clear()
                paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                paramlist.Add(New SqlClient.SqlParameter("agencyid", _Agencyreportid))
                paramlist.Add(New SqlClient.SqlParameter("agentid", currentLogin.RecordID))
                ' An empty fee label is set to "0", on screen as well, so the Decimal conversion
                ' below gets a number. The total and difference boxes have no such step: text that
                ' is empty or not numeric makes CType throw, and the Catch below rewraps that
                ' error.
                If lblDBAgencyFeeAmt.Text = String.Empty Or IsDBNull(lblDBAgencyFeeAmt.Text) Then
                    lblDBAgencyFeeAmt.Text = "0"
                End If
                ' CType parses the text with the current culture, for example "12.50" becomes 12.5
                ' where the period is the decimal separator.
                paramlist.Add(New SqlClient.SqlParameter("calcAfeeAmt", CType(lblDBAgencyFeeAmt.Text, Decimal)))
                paramlist.Add(New SqlClient.SqlParameter("TotalAfeeAmt", CType(txtTotAgencyFees.Text, Decimal)))
                paramlist.Add(New SqlClient.SqlParameter("AfeeDiff", CType(txtAgencyFeediff.Text, Decimal)))
                paramlist.Add(New SqlClient.SqlParameter("totAfCount", CType(agencyfeecount, Integer)))
            Else
                strSQL = strBUpdateSQL.ToString()
                paramlist.Clear()
                paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                ' On the update path the label text is converted as it is. An empty label here
                ' raises the conversion error instead of becoming 0.
                paramlist.Add(New SqlClient.SqlParameter("calcAfeeAmt", CType(lblDBAgencyFeeAmt.Text, Decimal)))
                paramlist.Add(New SqlClient.SqlParameter("TotalAfeeAmt", CType(txtTotAgencyFees.Text, Decimal)))
                paramlist.Add(New SqlClient.SqlParameter("AfeeDiff", CType(txtAgencyFeediff.Text, Decimal)))
                paramlist.Add(New SqlClient.SqlParameter("totAfCount", CType(agencyfeecount, Integer)))
            End If
            ' The statement is sent through the sqlctxt handed in by the caller, the same object
            ' each save method here uses.
            SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, strSQL, paramlist.ToArray())
        Catch ex As Exception
            ' The original exception is not attached as an inner exception. Callers see only this
            ' prefix plus the original message text.
            Throw New Exception("Error in Save Agency Fee method: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves one direction of title transfers to tblTitleTransfers. itemtype equal to
    ''' TitleTransferIN saves lstTitletransin, and any other value saves lstTitletransOut. The
    ''' itemtype column itself is filled from each item's own ItemType, not from this argument.
    ''' </summary>
    Private Sub SaveTitleTransfers(ByRef sqlctxt As Object, ByVal repid As Integer, itemtype As Integer)
        Try

            Dim strBInsertSQL As New StringBuilder
            Dim strBUpdateSQL As New StringBuilder
            Dim strSQL As String = String.Empty
            Dim paramlist As New List(Of SqlClient.SqlParameter)
            Dim titleopslist As List(Of TitleTransferItem)
            If itemtype = TitleTransferItem.EnumTitleTransferInOut.TitleTransferIN Then ' save transfer in items
                titleopslist = lstTitletransin
            Else
                titleopslist = lstTitletransOut
            End If
            'titletrans(itemid,reportid,Agencyid,Agentid,accountname,transamount,memo,deleted,deleteddate)
            strBInsertSQL.Append("Insert into tblTitleTransfers ( [itemtype] ,[reportid] ,[agencyid] ,[agentid],[accountname] ,[transAmount],[memo]) ")
            strBInsertSQL.Append(" VALUES ( @itemtype,@reportid ,@agencyid ,@agentid,@accountname,@transAmount,@memo);SELECT @@IDENTITY;")
            strBUpdateSQL.Append("Update tblTitleTransfers set [agencyid]=@agencyid ,[agentid]=@agentid,[accountname]=@accountname ,[transAmount]=@transAmount,[memo]=@memo,[deleted]=@deleted,[deletedby]=@deletedby,[deletedDate]=@deletedDate,[sysUTCModifiedDate]=GetDate()")
            ' The update changes only a row whose itemid and reportid both match. SELECT @itemid
            ' echoes the id, so ExecuteScalar returns an id on both paths and the assignment into
            ' ti.itemid works the same way for inserts and updates.
            strBUpdateSQL.Append(" where itemid = @itemid and reportid = @reportid; Select @itemid;")

            For Each ti In titleopslist
                ' Here a new item is recognised by Reportid <= 0, not by its item id. Every other
                ' item takes the update path, including one that is new but already flagged
                ' deleted. In that case the WHERE finds no row, the SELECT still returns the
                ' item's own itemid, and nothing is written.
                If ti.Reportid <= 0 AndAlso (Not ti.Deleted OrElse ti.Deleted = False) Then
                    strSQL = strBInsertSQL.ToString()
                    paramlist.Clear()
                    paramlist.Add(New SqlClient.SqlParameter("itemtype", ti.ItemType))
                    paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                    paramlist.Add(New SqlClient.SqlParameter("agencyid", ti.AgencyId))
                    paramlist.Add(New SqlClient.SqlParameter("agentid", ti.Agentid))
                    paramlist.Add(New SqlClient.SqlParameter("accountname", ti.AcctName))
                    paramlist.Add(New SqlClient.SqlParameter("transAmount", ti.TransferAmount))
                    paramlist.Add(New SqlClient.SqlParameter("Memo", ti.Memo))
                Else
                    strSQL = strBUpdateSQL.ToString()
                    paramlist.Clear()
                    paramlist.Add(New SqlClient.SqlParameter("itemid", ti.itemid))
                    ' The itemtype parameter is bound on the update path too, but the update text
                    ' never sets the itemtype column, so a transfer's direction stays as inserted.
                    paramlist.Add(New SqlClient.SqlParameter("itemtype", ti.ItemType))
                    paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                    paramlist.Add(New SqlClient.SqlParameter("agencyid", ti.AgencyId))
                    paramlist.Add(New SqlClient.SqlParameter("agentid", ti.Agentid))
                    paramlist.Add(New SqlClient.SqlParameter("accountname", ti.AcctName))
                    paramlist.Add(New SqlClient.SqlParameter("transAmount", ti.TransferAmount))
                    paramlist.Add(New SqlClient.SqlParameter("Memo", ti.Memo))
                    paramlist.Add(New SqlClient.SqlParameter("Deleted", ti.Deleted))
                    paramlist.Add(New SqlClient.SqlParameter("Deletedby", ti.DeletedBy))
                    ' Rows that are not deleted get 1/1/1900 as their deleted date. The item
                    ' object itself is changed, not just the parameter.
                    If ti.Deleted = False Then
                        ti.DeleteDate = CDate("1/1/1900")
                    End If
                    paramlist.Add(New SqlClient.SqlParameter("deletedDate", ti.DeleteDate))
                End If
                'at this point if deleted then don't save - but keep in list in case user decides to save and exit
                ti.itemid = SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, strSQL, paramlist.ToArray())
            Next
        Catch ex As Exception
            Throw New Exception("Error in Save Title Transfers method: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves either the IOU list (lstIOUItems) or the you-owe-me list (lstUOweMe) into the shared
    ''' tblIOU_UOMe table. The two kinds are told apart by which report column they fill:
    ''' IOUAgencyReportid for IOUs, UOMAgencyReportid for you-owe-me items. An ItemType matching
    ''' neither case does nothing. The new-item test also differs between the two branches, so an
    ''' item can take a different path depending on its kind.
    ''' </summary>
    Private Sub SaveIOUYouOweMe(ByRef sqlctxt As Object, ByVal repid As Integer, ItemType As Integer)
        Try

            Dim strBInsertSQL As New StringBuilder
            Dim strBUpdateSQL As New StringBuilder
            Dim strSQL As String = String.Empty
            Dim paramlist As New List(Of SqlClient.SqlParameter)
            Select Case ItemType
                Case YouOweMeitem.EnumIOUYouOweMe.IOU
                    '1 --'iou
                    strBInsertSQL.Append("Insert into [tblIOU_UOMe] (IOUAgencyReportid,[Paymentid],[agentid],[paydate],[amount],[memo]) ")
                    strBInsertSQL.Append(" VALUES ( @Reportid,@Paymentid,@agentid,@paydate,@amount,@memo);SELECT @@IDENTITY;")
                    ' The update sets only the IOU report column and leaves UOMAgencyReportid as
                    ' it was. Rows are found by their own id, not by report.
                    strBUpdateSQL.Append("Update  [tblIOU_UOMe] set IOUAgencyReportid=@Reportid,[Paymentid]=@Paymentid,[agentid]=@agentid,paydate=@paydate,[amount]=@amount,[memo]=@memo,[deleted]=@deleted,[deletedby]=@deletedby,[deletedDate]=@deletedDate,[sysUTCModifiedDate]=GetDate()")
                    strBUpdateSQL.Append(" where id = @id; Select @id;")
                    For Each ioui As IOUitem In lstIOUItems
                        ' An IOU is inserted only when it has no report yet, is not deleted and
                        ' has no payment id (Paymentid below 1). For example, an item with
                        ' Reportid 0 and Paymentid 5 goes to the update, keyed by whatever Itemid
                        ' it holds.
                        If ioui.Reportid <= 0 AndAlso ioui.Deleted = False AndAlso ioui.Paymentid < 1 Then
                            strSQL = strBInsertSQL.ToString()
                            paramlist.Clear()
                            paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                            paramlist.Add(New SqlClient.SqlParameter("paymentid", ioui.Paymentid))
                            paramlist.Add(New SqlClient.SqlParameter("agentid", ioui.Agentid))
                            paramlist.Add(New SqlClient.SqlParameter("paydate", ioui.PaymentDate))
                            paramlist.Add(New SqlClient.SqlParameter("amount", ioui.OwedAmount))
                            paramlist.Add(New SqlClient.SqlParameter("Memo", ioui.Memo))
                            ' Setting Reportid here makes the Reportid <= 0 test fail on the next
                            ' save, so the same IOU is then updated instead of inserted again.
                            ioui.Reportid = repid
                        Else
                            strSQL = strBUpdateSQL.ToString()
                            paramlist.Clear()
                            paramlist.Add(New SqlClient.SqlParameter("id", ioui.Itemid))
                            paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                            paramlist.Add(New SqlClient.SqlParameter("paymentid", ioui.Paymentid))
                            paramlist.Add(New SqlClient.SqlParameter("agentid", ioui.Agentid))
                            paramlist.Add(New SqlClient.SqlParameter("paydate", ioui.PaymentDate))
                            paramlist.Add(New SqlClient.SqlParameter("amount", ioui.OwedAmount))
                            paramlist.Add(New SqlClient.SqlParameter("Memo", ioui.Memo))
                            paramlist.Add(New SqlClient.SqlParameter("Deleted", ioui.Deleted))
                            paramlist.Add(New SqlClient.SqlParameter("Deletedby", ioui.DeletedBy))
                            If ioui.Deleted = False Then
                                ioui.DeleteDate = CDate("1/1/1900")
                            End If
                            paramlist.Add(New SqlClient.SqlParameter("deletedDate", ioui.DeleteDate))

                        End If
                        'at this point if deleted then don't save - but keep in list in case user decides to save and exit
                        ioui.Itemid = SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, strSQL, paramlist.ToArray())

                    Next

                Case YouOweMeitem.EnumIOUYouOweMe.YouOweMe
                    ' '2 - uowme
                    strBInsertSQL.Append("Insert into [tblIOU_UOMe] (UOMAgencyReportid,[Paymentid],[agentid],[paydate],[amount],[memo]) ")
                    strBInsertSQL.Append(" VALUES ( @Reportid,@Paymentid,@agentid,@paydate,@amount,@memo);SELECT @@IDENTITY;")
                    ' This update mirrors the IOU one but writes UOMAgencyReportid, and the amount
                    ' comes from DueAmount instead of OwedAmount.
                    strBUpdateSQL.Append("Update  [tblIOU_UOMe] set [UOMAgencyReportid]=@Reportid,[Paymentid]=@Paymentid,[agentid]=@agentid,paydate=@paydate,[amount]=@amount,[memo]=@memo,[deleted]=@deleted,[deletedby]=@deletedby,[deletedDate]=@deletedDate,[sysUTCModifiedDate]=GetDate()")
                    strBUpdateSQL.Append(" where id = @id; Select @id;")
                    For Each ui As YouOweMeitem In lstUOweMe
                        ' Here newness is judged by Itemid < 0 instead of Reportid. An item whose
                        ' Itemid is exactly 0 goes to the update, which matches no row and returns
                        ' 0.
                        If ui.Itemid < 0 AndAlso ui.Deleted = False Then
                            strSQL = strBInsertSQL.ToString()
                            paramlist.Clear()
                            paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                            paramlist.Add(New SqlClient.SqlParameter("paymentid", ui.Paymentid))
                            paramlist.Add(New SqlClient.SqlParameter("agentid", ui.Agentid))
                            paramlist.Add(New SqlClient.SqlParameter("paydate", ui.PaymentDate))
                            paramlist.Add(New SqlClient.SqlParameter("amount", ui.DueAmount))
                            paramlist.Add(New SqlClient.SqlParameter("Memo", ui.Memo))
                            ' Reportid is recorded on the item, but in this branch it is the
                            ' Itemid returned by ExecuteScalar that sends the next save to the
                            ' update.
                            ui.Reportid = repid
                        Else
                            strSQL = strBUpdateSQL.ToString()
                            paramlist.Clear()
                            paramlist.Add(New SqlClient.SqlParameter("id", ui.Itemid))
                            paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                            paramlist.Add(New SqlClient.SqlParameter("paymentid", ui.Paymentid))
                            paramlist.Add(New SqlClient.SqlParameter("agentid", ui.Agentid))
                            paramlist.Add(New SqlClient.SqlParameter("paydate", ui.PaymentDate))
                            paramlist.Add(New SqlClient.SqlParameter("amount", ui.DueAmount))
                            paramlist.Add(New SqlClient.SqlParameter("Memo", ui.Memo))
                            paramlist.Add(New SqlClient.SqlParameter("Deleted", ui.Deleted))
                            paramlist.Add(New SqlClient.SqlParameter("Deletedby", ui.DeletedBy))
                            If ui.Deleted = False Then
                                ui.DeleteDate = CDate("1/1/1900")
                            End If
                            ' The parameter is named Deleteddate while the statement uses
                            ' @deletedDate. Both spellings differ only in letter case.
                            paramlist.Add(New SqlClient.SqlParameter("Deleteddate", ui.DeleteDate))

                        End If
                        'at this point if deleted then don't save - but keep in list in case user decides to save and exit
                        ui.Itemid = SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, strSQL, paramlist.ToArray())
                    Next
            End Select
        Catch ex As Exception
            Throw New Exception("Error in Save IOU-UweOMe method: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saves lstCommitems into tblAdditionalIncome, one row per commission check, under report
    ''' repid. Items with Itemid &lt;= 0 that are not deleted are inserted, and every other item is
    ''' updated by id. The company name is stored alongside the company id.
    ''' </summary>
    Private Sub SaveAddIncome(ByRef sqlctxt As Object, ByVal repid As Integer)
        Dim strSQL As String

        Try

            Dim strBInsertSQL As New StringBuilder
            Dim strBUpdateSQL As New StringBuilder
            strSQL = String.Empty
            Dim paramlist As New List(Of SqlClient.SqlParameter)
            '[reportid] ,[companyid] ,[agencyid] ,[agentid],[checkamt],[memo]
            strBInsertSQL.Append("Insert into [tblAdditionalIncome] ([reportid],[companyid],[CompanyName],[agencyid],[agentid],[checkamt],[memo]) ")
            strBInsertSQL.Append(" VALUES ( @reportid,@companyid,@CompanyName,@agencyid,@agentid,@checkamt,@memo);SELECT @@IDENTITY;")
            ' The update rewrites every column including reportid, so saving under a different
            ' repid moves an existing row to that report.
            strBUpdateSQL.Append("Update  [tblAdditionalIncome] set [reportid]=@reportid,[companyid]=@companyid,[CompanyName]=@CompanyName,AgencyID=@AgencyID,[agentid]=@agentid,[checkamt]=@checkamt,[memo]=@memo,[deleted]=@deleted,[deletedby]=@deletedby,[deletedDate]=@deletedDate,[sysUTCModifiedDate]=GetDate()")
            strBUpdateSQL.Append(" where id = @id; Select @id;")
            For Each ti As CommissionItem In lstCommitems
                If ti.Itemid <= 0 AndAlso ti.Deleted = False Then
                    strSQL = strBInsertSQL.ToString()
                    paramlist.Clear()
                    paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                    paramlist.Add(New SqlClient.SqlParameter("companyid", ti.Companyid))
                    paramlist.Add(New SqlClient.SqlParameter("CompanyName", ti.CompanyName))
                    paramlist.Add(New SqlClient.SqlParameter("agencyid", ti.AgencyId))
                    paramlist.Add(New SqlClient.SqlParameter("agentid", ti.Agentid))
                    paramlist.Add(New SqlClient.SqlParameter("checkamt", ti.ComAmount))
                    paramlist.Add(New SqlClient.SqlParameter("Memo", ti.Memo))
                    ' Reportid is set on the item after choosing the insert. Only the Itemid
                    ' returned below changes which path the next save takes.
                    ti.Reportid = repid
                Else
                    strSQL = strBUpdateSQL.ToString()
                    paramlist.Clear()
                    paramlist.Add(New SqlClient.SqlParameter("id", ti.Itemid))
                    paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                    paramlist.Add(New SqlClient.SqlParameter("companyid", ti.Companyid))
                    paramlist.Add(New SqlClient.SqlParameter("CompanyName", ti.CompanyName))
                    paramlist.Add(New SqlClient.SqlParameter("agencyid", ti.AgencyId))
                    paramlist.Add(New SqlClient.SqlParameter("agentid", ti.Agentid))
                    paramlist.Add(New SqlClient.SqlParameter("checkamt", ti.ComAmount))
                    paramlist.Add(New SqlClient.SqlParameter("Memo", ti.Memo))
                    paramlist.Add(New SqlClient.SqlParameter("Deleted", ti.Deleted))
                    paramlist.Add(New SqlClient.SqlParameter("Deletedby", ti.DeletedBy))
                    If ti.Deleted = False Then
                        ti.DeleteDate = CDate("1/1/1900")
                    End If
                    paramlist.Add(New SqlClient.SqlParameter("deletedDate", ti.DeleteDate))
                End If
                'at this point if deleted then don't save - but keep in list in case user decides to save and exit
                ti.Itemid = SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, strSQL, paramlist.ToArray())
            Next
        Catch ex As Exception
            Throw New Exception("Error in Save AddIncome method: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves credit card batches (lstCCBatches) when itemtype is Creditcard, and e-check batches
    ''' (lstEcheckBatches) for any other value. Both go into tblCreditCardBatches, each row keeping
    ''' the BatchType carried by its item. New, non-deleted batches (Batchid &lt;= 0) are inserted,
    ''' and the rest are updated by Batchid.
    ''' </summary>
    Private Sub SaveCCBatched(ByRef sqlctxt As Object, ByVal repid As Integer, itemtype As Integer)
        Try
            Dim ccBatchtochange As List(Of CreditcardBatchItem)
            If itemtype = CreditcardBatchItem.EnumPaymenttype.Creditcard Then
                ccBatchtochange = lstCCBatches
            Else
                ccBatchtochange = lstEcheckBatches
            End If
            Dim strBInsertSQL As New StringBuilder
            Dim strBUpdateSQL As New StringBuilder
            Dim strSQL As String = String.Empty
            Dim paramlist As New List(Of SqlClient.SqlParameter)
            strBInsertSQL.Append("Insert into [tblCreditCardBatches] ([ReportId] ,[screenid],[BatchType],[batchNo],[BatAmount],[batNet],[agentid],[agencyId],[batMemo]) ")
            strBInsertSQL.Append(" VALUES ( @reportid,@screenid,@BatchType,@batchNo,@BatAmount,@batNet,@agentid,@agencyid,@batMemo);SELECT @@IDENTITY;")
            ' The update never sets batchNo, so a batch number is fixed once the row is inserted,
            ' even though the parameter is bound below.
            strBUpdateSQL.Append("Update  [tblCreditCardBatches] set [reportid]=@reportid,[screenid]=@screenid,[BatchType]=@BatchType,BatAmount=@BatAmount,batNet=@batNet,[agentid]=@agentid,AgencyID=@AgencyID,[batMemo]=@batMemo,[deleted]=@deleted,[deletedby]=@deletedby,[deletedDate]=@deletedDate,[sysUTCDateModifed]=GetDate()")
            strBUpdateSQL.Append(" where Batchid = @Batchid; Select @Batchid;")
            For Each ccbi As CreditcardBatchItem In ccBatchtochange
                ' A missing memo is set to an empty string on the item itself. An SqlParameter
                ' whose value is Nothing is not sent to the server, and the statement would then
                ' fail for a missing @batMemo.
                If IsNothing(ccbi.batMemo) Then
                    ccbi.batMemo = String.Empty
                End If
                If ccbi.Batchid <= 0 And ccbi.Deleted = False Then
                    strSQL = strBInsertSQL.ToString()
                    paramlist.Clear()
                    paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                    paramlist.Add(New SqlClient.SqlParameter("screenid", ccbi.ScreenId))
                    paramlist.Add(New SqlClient.SqlParameter("BatchType", ccbi.BatchType))
                    ' The batch number gets the same treatment for the same reason, but here only
                    ' the parameter gets the empty string; the item keeps Nothing.
                    If IsNothing(ccbi.BatchNumber) = False Then
                        paramlist.Add(New SqlClient.SqlParameter("batchNo", ccbi.BatchNumber))
                    Else
                        paramlist.Add(New SqlClient.SqlParameter("batchNo", String.Empty))
                    End If
                    paramlist.Add(New SqlClient.SqlParameter("BatAmount", ccbi.BatAmount))
                    paramlist.Add(New SqlClient.SqlParameter("BatNet", ccbi.NetAmount))
                    paramlist.Add(New SqlClient.SqlParameter("agentid", ccbi.Agentid))
                    paramlist.Add(New SqlClient.SqlParameter("agencyid", ccbi.AgencyId))
                    paramlist.Add(New SqlClient.SqlParameter("batMemo", ccbi.batMemo))
                    ' Reportid is recorded on the batch. The Batchid returned by ExecuteScalar is
                    ' what sends the next save to the update.
                    ccbi.Reportid = repid
                Else
                    strSQL = strBUpdateSQL.ToString()
                    paramlist.Clear()
                    paramlist.Add(New SqlClient.SqlParameter("batchid", ccbi.Batchid))
                    paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                    paramlist.Add(New SqlClient.SqlParameter("screenid", ccbi.ScreenId))
                    paramlist.Add(New SqlClient.SqlParameter("BatchType", ccbi.BatchType))
                    If IsNothing(ccbi.BatchNumber) = False Then
                        paramlist.Add(New SqlClient.SqlParameter("batchNo", ccbi.BatchNumber))
                    Else
                        paramlist.Add(New SqlClient.SqlParameter("batchNo", String.Empty))
                    End If
                    paramlist.Add(New SqlClient.SqlParameter("BatAmount", ccbi.BatAmount))
                    paramlist.Add(New SqlClient.SqlParameter("BatNet", ccbi.NetAmount))
                    paramlist.Add(New SqlClient.SqlParameter("agentid", ccbi.Agentid))
                    paramlist.Add(New SqlClient.SqlParameter("agencyid", ccbi.AgencyId))
                    paramlist.Add(New SqlClient.SqlParameter("batMemo", ccbi.batMemo))
                    paramlist.Add(New SqlClient.SqlParameter("Deleted", ccbi.Deleted))
                    paramlist.Add(New SqlClient.SqlParameter("Deletedby", ccbi.DeletedBy))
                    If ccbi.Deleted = False Then
                        ccbi.DeleteDate = CDate("1/1/1900")
                    End If
                    paramlist.Add(New SqlClient.SqlParameter("deletedDate", ccbi.DeleteDate))
                End If
                'at this point if deleted then don't save - but keep in list in case user decides to save and exit
                ccbi.Batchid = SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, strSQL, paramlist.ToArray())
            Next
        Catch ex As Exception
            Throw New Exception("Error in Save Creditcard batches method: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves lstBankDeposits into tblBankDeposits under report repid. Deposits with BankDepositid
    ''' &lt;= 0 that are not deleted are inserted, and all others are updated by BankDepositid.
    ''' Cash, check and total amounts are stored as the item carries them, with no recalculation
    ''' here.
    ''' </summary>
    Private Sub SaveDeposits(ByRef sqlctxt As Object, ByVal repid As Integer)
        Try
            Dim strBInsertSQL As New StringBuilder
            Dim strBUpdateSQL As New StringBuilder
            Dim strSQL As String = String.Empty
            Dim paramlist As New List(Of SqlClient.SqlParameter)
            strBInsertSQL.Append("Insert into [tblBankDeposits] ([ReportID],[agencyid],[agentid],[BankID],[cashamt],[checkamt],[totalamt],[memo],[Totitems],[depDate]) ")
            strBInsertSQL.Append(" VALUES ( @reportid,@agencyid,@agentid,@BankID,@cashamt,@checkamt,@totalamt,@memo,@Totitems,@depDate);SELECT @@IDENTITY;")
            ' Unlike the other update statements, this one also rewrites Totitems and depDate, so
            ' item counts and deposit dates edited after the first save are kept.
            strBUpdateSQL.Append("Update  [tblBankDeposits] set [reportid]=@reportid,AgencyID=@AgencyID,[agentid]=@agentid,[BankID]=@BankID,[cashamt]=@cashamt,[checkamt]=@checkamt,totalamt=@totalamt,[memo]=@memo,[deleted]=@deleted,[deletedby]=@deletedby,[deletedDate]=@deletedDate,[Totitems]=@Totitems,[depDate]=@depDate,[sysUTCModifiedDate]=GetDate()")
            strBUpdateSQL.Append(" where BankDepositId = @BankDepositId; Select @BankDepositId;")
            For Each bdi As BankDepositItem In lstBankDeposits
                If bdi.BankDepositid <= 0 AndAlso bdi.Deleted = False Then
                    strSQL = strBInsertSQL.ToString()
                    paramlist.Clear()
                    paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                    paramlist.Add(New SqlClient.SqlParameter("agencyid", bdi.AgencyId))
                    paramlist.Add(New SqlClient.SqlParameter("agentid", bdi.Agentid))
                    paramlist.Add(New SqlClient.SqlParameter("BankID", bdi.BankID))
                    paramlist.Add(New SqlClient.SqlParameter("cashamt", bdi.CashAmount))
                    paramlist.Add(New SqlClient.SqlParameter("checkamt", bdi.CheckAmount))
                    paramlist.Add(New SqlClient.SqlParameter("totalamt", bdi.TotalAmount))
                    paramlist.Add(New SqlClient.SqlParameter("Memo", bdi.Memo))
                    paramlist.Add(New SqlClient.SqlParameter("Totitems", bdi.totItems))
                    ' When DateCreated holds DBNull, the current local time is used as the deposit
                    ' date and stored back on the item. Only the insert path makes this
                    ' substitution.
                    If IsDBNull(bdi.DateCreated) Then
                        bdi.DateCreated = DateAndTime.Now
                    End If
                    paramlist.Add(New SqlClient.SqlParameter("depDate", bdi.DateCreated))
                    bdi.Reportid = repid
                Else
                    strSQL = strBUpdateSQL.ToString()
                    paramlist.Clear()
                    paramlist.Add(New SqlClient.SqlParameter("BankDepositId", bdi.BankDepositid))
                    paramlist.Add(New SqlClient.SqlParameter("reportid", repid))
                    paramlist.Add(New SqlClient.SqlParameter("agencyid", bdi.AgencyId))
                    paramlist.Add(New SqlClient.SqlParameter("agentid", bdi.Agentid))
                    paramlist.Add(New SqlClient.SqlParameter("BankID", bdi.BankID))
                    paramlist.Add(New SqlClient.SqlParameter("cashamt", bdi.CashAmount))
                    paramlist.Add(New SqlClient.SqlParameter("checkamt", bdi.CheckAmount))
                    paramlist.Add(New SqlClient.SqlParameter("totalamt", bdi.TotalAmount))
                    paramlist.Add(New SqlClient.SqlParameter("Memo", bdi.Memo))
                    paramlist.Add(New SqlClient.SqlParameter("Deleted", bdi.Deleted))
                    paramlist.Add(New SqlClient.SqlParameter("Deletedby", bdi.DeletedBy))
                    If bdi.Deleted = False Then
                        bdi.DeleteDate = CDate("1/1/1900")
                    End If
                    paramlist.Add(New SqlClient.SqlParameter("deletedDate", bdi.DeleteDate))
                    paramlist.Add(New SqlClient.SqlParameter("Totitems", bdi.totItems))
                    ' The update passes DateCreated as it stands, without the DBNull substitution
                    ' made on the insert path.
                    paramlist.Add(New SqlClient.SqlParameter("depDate", bdi.DateCreated))
                End If
                'at this point if deleted then don't save - but keep in list in case user decides to save and exit
                bdi.BankDepositid = SqlHelper.ExecuteScalar(sqlctxt, CommandType.Text, strSQL, paramlist.ToArray())
            Next
        Catch ex As Exception
            ' As in the other save methods, the caller gets a new exception carrying only this
            ' prefix and the original message.
            Throw New Exception("Error in Save Deposits method: " & ex.Message)
        End Try
    End Sub

End Class
