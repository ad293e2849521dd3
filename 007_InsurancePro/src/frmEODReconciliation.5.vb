' Fills the end-of-day reconciliation form for one report id by running a series of queries in a
' fixed order. It reads the report header, the company payment rows for rgvMoneyin, and the child
' payment rows built in _dsP. It then reads the agency fee totals, the IOU and you-owe-me lists
' with their totals, and the cash, check and card deposit totals for the pay date. A single
' database context is shared by every query and released in Finally. CreateEmptyDataSetPayments,
' CheckForLatePayments and PopulatePaymentsTables must run before _dsP is read. Any exception is
' logged and not rethrown, so the form can be left partly filled.
Imports System.Text
Imports PRISATRO.Utilities
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports PRISATRO.SharedFunc.Database
Imports PRISATRO.SharedForms
Imports System.Math

Partial Public Class frmEODReconciliation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rptid keys every query on tblEODReports, tblCompPayments, tblEODAgencyFees and tblIOU_UOMe;
    ''' the deposit totals are keyed instead by _Agencyreportid and _paydate.
    ''' </summary>
    Private Sub LoadGrids(Rptid As Integer)
        ' totPayments is accumulated with += further down, so it is zeroed first to keep a reload
        ' from adding onto the previous report's total.
        totPayments = 0
        ' One context serves every reader in this method, and each reader is closed by its Using
        ' before the next one opens; Finally destroys the context even when a query throws.
        Dim ctx As Object = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            '*******************************************************************************************************
            '--------------load EOD report
            '*******************************************************************************************************
            Dim sbSql As New System.Text.StringBuilder
            Dim lstParms As New List(Of SqlClient.SqlParameter)
            sbSql.Clear()
            sbSql.Append("Select [reportid],agencyid,[agentid],[totPayments],[totAgencyfee],[totIOU],[totYouOweMe],[totTitleTransIn],[totAddIncome],[totCreditCardbat], ")
            sbSql.Append("[totECheck],[totAllDeposits],[totTitlTransOut],[totSweep],[TotalIn],[totalOut],[shortOver],[Memo],[AttachmentSuppID],[VerifierID],[reportdate],[reportstatus] ")
            sbSql.Append("from [tblEODReports] where [reportid] = @reportid ")
            lstParms.Clear()
            lstParms.Add(New SqlClient.SqlParameter("reportid", Rptid))
            Using reader = SqlHelper.ExecuteReader(ctx, CommandType.Text, sbSql.ToString, lstParms.ToArray)
                ' A header row means an existing report, so the button becomes an update; with no
                ' row the fields are reset and saving is explicitly enabled.
                If reader.HasRows Then
                    loadfields(reader)
                    Me.btnSave.Text = "Update Report"
                Else
                    resetfields()
                    Me.btnSave.Text = "Save Report"
                    btnSave.Enabled = True
                End If
            End Using


            '---convert the selected reportdate to the actual paydate for the report
            Dim SelectedDate = Me.DateTimePicker1.Value
            Dim paydate As Date = SelectedDate.Date
            ' Adding one day here and then applying .Date and AddSeconds(-1) further down gives
            ' the inclusive BETWEEN upper bound: any time on day D becomes D at 23:59:59, while
            ' the lower bound is D at midnight.
            Dim paydate2 As Date = Me._paydate.AddDays(1)

            '**********************************************************************************************'
            '----------- get total MoneyIn records................................
            rgvMoneyin.Rows.Clear()
            sbSql.Clear()
            ' The '+$' literal and the CoWeb subquery are computed per row; soft-deleted rows
            ' (deleted = 0 filter) are excluded.
            sbSql.Append("Select  [id] ,[reportid] ,[compid] ,[companyname] as CoName, [calcAmount] as companyAmount,'+$' as symbols,[enteredAmt] as StoreAmt,[diff] as plusminus,CPNotes,PolicyNumber,(Select coWeb from Companyinfo as CI where CI.Companyid = tblCompPayments.Compid) as CoWeb, [agencyid] ,[agentid] ")
            sbSql.Append("from tblCompPayments where reportid = @reportid and deleted = 0  order by companyname")
            lstParms.Clear()
            lstParms.Add(New SqlClient.SqlParameter("reportid", Rptid))
            Using reader = SqlHelper.ExecuteReader(ctx, CommandType.Text, sbSql.ToString, lstParms.ToArray)
                If reader.HasRows Then
                    Do While reader.Read
                        ' Rows.Add is positional, so the argument order must match the grid's
                        ' column order; PolicyNumber is passed before CPNotes even though the
                        ' SELECT lists them the other way round.
                        rgvMoneyin.Rows.Add(reader("id"), reader("compid"), reader("CoName").ToString, reader("CompanyAmount"),
                                            reader("Symbols").ToString, reader("storeamt"), reader("plusminus"), reader("PolicyNumber"), reader("CPNotes"), reader("CoWeb"))
                    Loop
                End If
            End Using
            ' The total is read back from the grid's StoreAmount column and not from the reader;
            ' non-numeric or missing cells are skipped, so cells of 100.00, blank and 25.50 give
            ' 125.50.
            If rgvMoneyin.RowCount > 0 Then
                For Each grd As GridViewRowInfo In rgvMoneyin.Rows
                    If Not IsNothing(grd.Cells("StoreAmount")) AndAlso IsNumeric(grd.Cells("StoreAmount").Value) Then
                        totPayments += CDec(grd.Cells("StoreAmount").Value)
                    End If
                Next
            End If
            ' -1 marks an agency id that has not been set; the current location's RecordID then
            ' drives the late-payment check, the IOU and you-owe-me queries and the deposit query
            ' below.
            If _Agencyreportid = -1 Then
                _Agencyreportid = currentAgencyLocation.RecordID
            End If
            '***********************************************************************************************************'
            CreateEmptyDataSetPayments()
            CheckForLatePayments(_Agencyreportid)
            PopulatePaymentsTables(Rptid)
            '------------load by companypayid
            Dim dtPayment As DataTable = _dsP.Tables("PaymentInfo")
            ' The child template is cleared and refilled positionally, so its column order must
            ' match this argument list.
            rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates(0).Rows.Clear()
            For Each drP As DataRow In dtPayment.Rows
                rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates(0).Rows.Add(drP("EODid"), drP("Reportid"), drP("Companyid"), drP("paymentid"), drP("clientid"),
                                                                                     drP("PolicyNum"), drP("insuredState"), drP("payType"), drP("PayMethod"), drP("payAmount"),
                                                                                     drP("payFee"), drP("paydate"))

            Next

            '*******************************************************************************************************
            '--------------load all agencyfees that where paid on the paydate or earlier
            '*******************************************************************************************************
            sbSql.Clear()
            sbSql.Append("Select[reportid] ,[Agencyid],[Agentid],[calcAfeeAmt] ,[TotalAfeeAmt],[AfeeDiff],[totAfCount] ")
            sbSql.Append("from [tblEODAgencyFees] where reportid = @reportid and deleted = 0 ")
            lstParms.Clear()
            lstParms.Add(New SqlClient.SqlParameter("reportid", Rptid))
            ' Both fee totals are plain assignments inside the loop, so when several fee rows
            ' exist the labels and totCalcFees show the last row read.
            totCalcFees = 0 : totFees = 0
            Using reader = SqlHelper.ExecuteReader(ctx, CommandType.Text, sbSql.ToString, lstParms.ToArray)
                If reader.HasRows Then
                    Do While reader.Read
                        agencyfeecount = reader("totAfCount").ToString
                        lblDBAgencyFeeAmt.Text = reader("calcAfeeAmt").ToString
                        ' CDec on a NULL column throws, which skips every remaining load step and
                        ' goes to the Catch block.
                        totCalcFees = CDec(reader("calcAfeeAmt"))
                        lblCalcAgencyFee.Text = totCalcFees.ToString("C")
                        Dim afee As Decimal = CDec(reader("TotalAfeeAmt"))
                        txtTotAgencyFees.Text = afee.ToString("C")
                        Dim diffAfee As Decimal = CDec(reader("AfeeDiff"))
                        txtAgencyFeediff.Text = diffAfee.ToString("C")

                    Loop
                End If
            End Using


            '*********************************************************************************************************
            '--------------- get the all the IOU  ------------------------------------------------
            '****************************************************************************************************
            sbSql.Clear()
            ' IOU rows are those where this agency is the receiving agency and the row is tied to
            ' this report through IOUAgencyReportid; LocationName is the name of the forAgencyID
            ' agency.
            sbSql.Append("Select (Select agencyName from agencyInfo as ai where ai.agencyID = forAgencyID) as LocationName,@agencyid as Agencyid,'$ +' as symbols,amount,AgencyFeeAmt,PaymentTotal, [memo],")
            sbSql.Append("id,IOUAgencyReportid,paymentid,agentid,forAgencyid,recAgencyID, paydate,PaymentBankID,deleted")
            sbSql.Append(" from tblIOU_UOMe  where recAgencyID = @AgencyID and IOUAgencyReportid = @reportid   and deleted = 0")
            lstParms.Clear()
            lstParms.Add(New SqlClient.SqlParameter("Agencyid", _Agencyreportid))
            lstParms.Add(New SqlClient.SqlParameter("reportid", Rptid))
            Dim totIOU As Decimal = 0
            Using reader = SqlHelper.ExecuteReader(ctx, CommandType.Text, sbSql.ToString, lstParms.ToArray)
                If reader.HasRows Then
                    ' The list is cleared only when rows come back, so a report with no IOU rows
                    ' leaves lstIOUItems holding whatever it held before.
                    lstIOUItems.Clear()
                    Do While reader.Read
                        Dim IOUitems As New IOUitem
                        IOUitems.Itemid = CInt(reader("id"))
                        IOUitems.Reportid = CInt(reader("IOUAgencyReportid"))
                        IOUitems.AgencyId = _Agencyreportid
                        IOUitems.Agentid = CInt(reader("agentid"))
                        IOUitems.ForAgencyId = CInt(reader("forAgencyid"))
                        IOUitems.OwedAmount = CDec(reader("amount"))
                        IOUitems.AgencyFeeAmt = CDec(reader("AgencyFeeAmt"))
                        IOUitems.TotalAmtPaid = CDec(reader("PaymentTotal"))
                        IOUitems.Memo = reader("Memo").ToString
                        IOUitems.toAgencyName = CStr(reader("LocationName"))
                        IOUitems.Paymentid = CInt(reader("paymentid"))
                        IOUitems.PaymentDate = CDate(reader("paydate"))
                        ' PaymentBankID is the only column checked for NULL here; the other CInt,
                        ' CDec and CDate conversions throw on NULL.
                        If Not IsDBNull(reader("PaymentBankID")) Then
                            IOUitems.BankId = CInt(reader("PaymentBankID"))
                        End If
                        lstIOUItems.Add(IOUitems)
                        ' The IOU total sums PaymentTotal and not amount, so it includes whatever
                        ' PaymentTotal holds beyond the owed amount.
                        totIOU += reader("PaymentTotal")
                    Loop
                End If
            End Using
            lblCalcIOU.Text = totIOU.ToString("C")
            txtIOUtotal.Text = totIOU.ToString("C") ' Actual text box now on screen by user
            '----------------------------------------------------------------------------------------------
            sbSql.Clear()
            sbSql.Append("Select (Select agencyName from agencyInfo as ai where ai.agencyID = forAgencyID) as LocationName,@agencyid as Agencyid,'$ +' as symbols,[amount],AgencyFeeAmt,PaymentTotal, [memo], ")
            sbSql.Append("id,UOMAgencyReportid,paymentid,agentid,forAgencyid,recAgencyID, paydate,PaymentBankID,deleted ")
            ' This is the mirror of the IOU query: rows where this agency is forAgencyID, tied
            ' through UOMAgencyReportid, read with nolock so the query takes no shared locks.
            sbSql.Append("from tblIOU_UOMe (nolock) where forAgencyID = @AgencyID and UOMAgencyReportid = @reportid  and deleted = 0")
            lstParms.Clear()
            lstParms.Add(New SqlClient.SqlParameter("Agencyid", _Agencyreportid))
            lstParms.Add(New SqlClient.SqlParameter("reportid", Rptid))
            Dim totUOME As Decimal = 0
            Using dr = SqlHelper.ExecuteReader(ctx, CommandType.Text, sbSql.ToString, lstParms.ToArray)
                If dr.HasRows Then
                    ' As with the IOU list, lstUOweMe is cleared only when rows exist, so an empty
                    ' result keeps its previous contents.
                    lstUOweMe.Clear()
                    Do While dr.Read
                        Dim UOweMe As New YouOweMeitem
                        UOweMe.Itemid = CInt(dr("id"))
                        UOweMe.FromAgencyName = dr("LocationName").ToString
                        UOweMe.DueAmount = CDec(dr("amount"))
                        UOweMe.AgencyFeeAmt = CDec(dr("AgencyFeeAmt"))
                        UOweMe.TotalAmtPaid = CDec(dr("PaymentTotal"))
                        UOweMe.Memo = dr("memo").ToString
                        ' recAgencyID is the counterpart agency in this direction, so it is stored
                        ' as the agency the money is owed from.
                        UOweMe.FromAgencyId = CInt(dr("recAgencyID"))
                        UOweMe.Paymentid = CInt(dr("Paymentid"))
                        UOweMe.Agentid = CInt(dr("Agentid"))
                        UOweMe.Reportid = CInt(dr("UOMAgencyReportid"))
                        UOweMe.AgencyId = _Agencyreportid ' need forAgencyid even though  location may have multi forAgencyIDs
                        UOweMe.PaymentDate = CDate(dr("paydate"))
                        If Not IsDBNull(dr("PaymentBankID")) Then
                            UOweMe.BankId = CInt(dr("PaymentBankID"))
                        End If
                        lstUOweMe.Add(UOweMe)
                        totUOME += dr("PaymentTotal")
                    Loop
                End If
            End Using
            lblCalcUOMe.Text = totUOME.ToString("C")
            txtUOweMeTotal.Text = totUOME.ToString("C")

            ' _loading is cleared only after the IOU and you-owe-me lists are filled; if an
            ' exception occurs before this line, the flag keeps its earlier value.
            _loading = False

            ''********************************************************************************************************'
            '-Money from deposits
            '---- get the cashandcheck and cc  totals.
            '********************************************************************************************************
            sbSql.Clear()
            ' The outer sums cover cash, check1 + check2 and card for payments that are not "to
            ' Company". Chk2C and C2C total the "to Company" payments separately. Coalesce turns
            ' an empty set into 0, so exactly one row comes back.
            sbSql.Append("Select Coalesce(sum([cash]),0) as cashtot,Coalesce(sum([check1] + [check2]),0) as checktot, (Select Coalesce(Sum ([check1]),0)  from [dbo].[paymentInfo] where payMethod = 'Check to Company' and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )as Chk2C,Coalesce(sum([card]),0) as cardtot,(Select Coalesce(Sum ([card]),0) from [dbo].[paymentInfo] where payMethod in ('Card to Company','CC to Company') and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )  as C2C ")
            sbSql.Append(" from paymentInfo where agencyid = @Agencyid and  payDate between @paydate and @paydate2 and bdeleted = 0 and void = 0 and payMethod not in ('Check to Company','Card to Company','CC to Company')")
            lstParms.Clear()
            lstParms.Add(New SqlClient.SqlParameter("Agencyid", _Agencyreportid))
            lstParms.Add(New SqlClient.SqlParameter("paydate", _paydate.Date))
            ' Subtracting one second keeps the inclusive BETWEEN from matching payments stamped at
            ' midnight of the following day.
            lstParms.Add(New SqlClient.SqlParameter("paydate2", paydate2.Date.AddSeconds(-1)))
            Dim tCards As Decimal = 0
            Dim cAndcTot As Decimal = 0
            Using dr = SqlHelper.ExecuteReader(ctx, CommandType.Text, sbSql.ToString, lstParms.ToArray)
                If dr.HasRows Then
                    Do While dr.Read
                        tCards = CDec(dr("cardtot"))
                        ' The two columns are added as late-bound objects and then converted; for
                        ' example, cash 300 and checks 150 put $450.00 in lblTotDeps.
                        cAndcTot = CDec(dr("cashtot") + dr("checktot"))
                    Loop
                End If
                ' The labels are set after the loop, so an empty result still shows $0.00 from the
                ' zero initial values.
                lblTotCC.Text = tCards.ToString("C")
                lblTotDeps.Text = cAndcTot.ToString("C")
            End Using
        Catch ex As Exception
            Dim msg = ex.Message
            ' Only the message is logged; controls already filled keep their new values and the
            ' rest keep their old ones.
            Logging.Log("Error in EOD LoadGrid(integer) " & msg)
        Finally
            ' The context is released here on both success and failure, and setting it to Nothing
            ' prevents a second destroy.
            If Not IsNothing(ctx) Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try

    End Sub

End Class
