' Rebuilds the end-of-day reconciliation screen for one agency and one day from the database.
' ReloadGrids runs a fixed series of queries on one shared SQL context: the saved report header,
' per-company payment totals, payment detail rows, agency fees, IOU and you-owe-me items, and
' cash/check/card totals. When a saved report exists, it hands that row to loadfields. loadfields
' copies the stored totals into the form, and its call to LoadList fills the detail lists for that
' report id. ReloadGrids runs its IOU and you-owe-me queries after loadfields, so the live sums
' from those queries replace the saved totIOU and totUoweME values and their text boxes. Results
' go into form-level fields and lists such as totIOU, totCalcFees, lstIOUItems and lstUOweMe,
' which the rest of the form shares.
Imports InsurancePro.Classes
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Data
Imports System.Text

Partial Public Class frmEODReconciliation
    Inherits Form

    ''' <summary>
    ''' Each query reuses the context created below, and the Finally block destroys it. Any
    ''' exception is only logged, so grids and labels filled before the failure keep their new
    ''' values and later ones keep their old values. Most queries use the window Paydate.Date to
    ''' paydate2.Date minus one second, which covers the whole calendar day inclusively.
    ''' </summary>
    Private Sub ReloadGrids(ByVal reportid As Integer, ByVal _Agencyreportid As Integer, ByVal Paydate As Date)
        ' The column is looked up by its unique name, so repeated reloads add the delete command
        ' column only once instead of stacking duplicates.
        If Not rgvMoneyin.Columns.Contains("DeleteColumn") Then
            Dim deleteColumn As New GridViewCommandColumn()
            deleteColumn.UniqueName = "DeleteColumn"
            deleteColumn.FieldName = "deleteid"
            deleteColumn.HeaderText = "Delete"
            rgvMoneyin.Columns.Add(deleteColumn)
            rgvMoneyin.Columns("DeleteColumn").IsVisible = True
        End If

        Dim context As Object = Nothing
        context = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            Dim SQLs As New System.Text.StringBuilder
            Dim Params As New List(Of System.Data.SqlClient.SqlParameter)

            ' paydate2 is the following midnight. The queries subtract a second or a minute from
            ' it so that BETWEEN stops inside the selected day.
            Dim paydate2 As Date = Paydate.AddDays(1)

            SQLs.Clear()
            SQLs.Append("Select  [reportid],agencyid,[agentid],[totPayments],[totAgencyfee],[totIOU],[totYouOweMe],[totTitleTransIn],[totAddIncome],[totCreditCardbat], ")
            SQLs.Append("[totECheck],[totAllDeposits],[totTitlTransOut],[totSweep],[TotalIn],[totalOut],[shortOver],[Memo],[AttachmentSuppID],[VerifierID],[reportdate],[reportstatus], ")
            SQLs.Append("[VerifiedDateTime], [ZMVerifiedDateTime]  ")
            SQLs.Append("from [tblEODReports] where [reportdate] between @paydate and @paydate2 and agencyid = @agencyid")

            Params.Clear()
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate", Paydate.Date))
            ' For example, a Paydate of 5 March at 00:00 gives an upper bound of 5 March at
            ' 23:59:59.
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate2", paydate2.Date.AddSeconds(-1)))
            Params.Add(New System.Data.SqlClient.SqlParameter("agencyid", _Agencyreportid))
            ' A report header row for this agency and day means an existing report: loadfields
            ' reads it and the button offers an update. With no row, resetfields clears the form
            ' for a new report. Both paths leave the save button enabled.
            Using dr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, CommandType.Text, SQLs.ToString(), Params.ToArray)
                If dr.HasRows Then
                    loadfields(dr)
                    btnSave.Text = "Update Report"
                    btnSave.Enabled = True
                Else
                    resetfields()
                    btnSave.Text = "Save Report"
                    btnSave.Enabled = True
                End If
            End Using
            'Refresh Payments
            CreateEmptyDataSetPayments()
            ' The returned text is spliced directly into the IN (...) lists of the fee and totals
            ' queries further down, so it has to be valid SQL list text.
            Dim todaysPaymentids As String = CheckForLatePayments(_Agencyreportid)
            ' The previous report date defaults to the day before the picker date. It is replaced
            ' by the date from GetPreviousReportid only when that date is later than 1/1/1900.
            Dim lastReportdate As Date = Me.DateTimePicker1.Value.AddDays(-1)
            Dim _lastrpid As Integer = -1

            ' This lookup and the company payments procedure key on
            ' currentAgencyLocation.RecordID. The other queries in this method use _Agencyreportid
            ' instead.
            Dim d As KeyValuePair(Of Integer, Date) = GetPreviousReportid(currentAgencyLocation.RecordID, lastReportdate.Date)
            _lastrpid = d.Key
            If Not IsDBNull(d.Value) Then
                If d.Value > CDate("1/1/1900") Then lastReportdate = d.Value
            End If
            ' The master rows are cleared first so that a reload replaces the company lines
            ' instead of appending to them.
            rgvMoneyin.MasterGridViewTemplate.Rows.Clear()
            Params.Clear()
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate", Paydate.Date))
            ' The stored procedure gets an upper bound one minute before midnight, for example
            ' 23:59:00, rather than the one second used elsewhere.
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate2", paydate2.Date.AddMinutes(-1)))
            Params.Add(New System.Data.SqlClient.SqlParameter("Agencyid", currentAgencyLocation.RecordID))
            Params.Add(New System.Data.SqlClient.SqlParameter("LastReportDate", lastReportdate))
            Params.Add(New System.Data.SqlClient.SqlParameter("lastReportid", _lastrpid))

            ' The procedure returns one row per company. Company names with a "zz" prefix are
            ' shown without it; any other name is shown unchanged.
            Using dr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, CommandType.StoredProcedure, "[stpEodCompanyPayments]", Params.ToArray)
                If dr.HasRows = True Then
                    Dim co As String = String.Empty
                    While dr.Read
                        co = dr("CoName").ToString
                        Select Case co
                            Case "zzNSF"
                                co = "NSF"
                            Case "zzReturn Fee"
                                co = "Return Fee"
                            Case "zzTitle Transfer"
                                co = "Title Transfer"

                        End Select
                        ' Values are positional, so their order must match the master template's
                        ' columns: "-1", company id, name, amount, the "+$" symbol, two zero
                        ' amounts, two blanks and CoWeb.
                        rgvMoneyin.MasterGridViewTemplate.Rows.Add("-1", dr("CompanyID"), co, dr("CompanyAmount"), "+$", 0.0, 0.0, " ", " ", dr("CoWeb"))
                    End While

                End If
            End Using
            ' PopulatePaymentsTables fills the PaymentInfo table of _dsP. The child template rows
            ' are rebuilt from that table in positional column order after being cleared.
            PopulatePaymentsTables(Paydate, todaysPaymentids)
            Dim dtP As DataTable = _dsP.Tables("PaymentInfo")
            Me.rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates(0).Rows.Clear()
            For Each row As DataRow In dtP.Rows

                Me.rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates(0).Rows.Add("-1", "1", row("Companyid"), row("paymentid"),
                                                                                         row("clientid"), row("PolicyNum"), row("insuredState"), row("payType"), row("PayMethod"), row("payAmount"), row("payFee"), row("paydate"))

            Next


            ' The query has three UNION ALL parts, each grouped by PaymentID so it yields one row
            ' per payment. Part one takes the fees of this agency's undeleted, unvoided payments
            ' for the day, excluding payments that appear in tblIOU_UOMe with this agency as
            ' receiver. Part two takes the IOU agency fee amounts where this agency is
            ' forAgencyID. Part three takes the fees of the late payment ids.
            SQLs.Clear()
            SQLs.Append("Select sum(payfee) as dbAgencyFeeAmt,0.00 as AgencyFeeAmt,0.00 as AgencyFeeDiff from paymentInfo ")
            SQLs.Append(" where payDate between @paydate and @paydate2 and Agencyid = @Agencyid and bdeleted = 0 and void = 0")
            SQLs.Append(" and Paymentid not in  (Select paymentid from [dbo].[tblIOU_UOMe] where [recAgencyID] = @Agencyid and paydate  between @paydate and @paydate2) group by PaymentID ")
            SQLs.Append(" union all")
            SQLs.Append(" Select sum(AgencyFeeAmt) as dbAgencyFeeAmt,0.00 as AgencyFeeAmt,0.00 as AgencyFeeDiff from [dbo].[tblIOU_UOMe]")
            SQLs.Append(" where payDate between @paydate and @paydate2 and [forAgencyID] = @Agencyid and deleted = 0 group by PaymentID")
            SQLs.Append(" union all")
            SQLs.Append(" Select  sum(payfee) as dbAgencyFeeAmt,0.00 as AgencyFeeAmt,0.00 as AgencyFeeDiff from paymentInfo " & " where Paymentid in (" & todaysPaymentids & ") group by PaymentID ")

            Params.Clear()
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate", Paydate.Date))
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate2", paydate2.Date.AddSeconds(-1)))
            Params.Add(New System.Data.SqlClient.SqlParameter("Agencyid", _Agencyreportid))
            ' i counts rows with a positive fee and totCalcFees sums every fee. For example, rows
            ' of 5.00, 0.00 and 3.50 give i = 2 and a total of 8.50. AgencyFeeAmt is the constant
            ' 0.00 in the SQL, so totFees stays zero.
            Dim i As Integer = 0
            Dim dbFeeAmt As Decimal = 0.0
            totCalcFees = 0.0
            totFees = 0.0
            Using dr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, CommandType.Text, SQLs.ToString, Params.ToArray)
                If dr.HasRows = True Then


                    While dr.Read
                        If dr("dbAgencyFeeAmt") > 0 Then
                            i += 1
                        End If
                        totCalcFees += dr("dbAgencyFeeAmt")
                        totFees += dr("AgencyFeeAmt")


                    End While

                End If
            End Using
            agencyfeecount = i.ToString
            ' The same database-derived fee total is written to all three fee displays.
            lblDBAgencyFeeAmt.Text = totCalcFees.ToString("C")
            lblCalcAgencyFee.Text = totCalcFees.ToString("C")
            Me.txtTotAgencyFees.Text = totCalcFees.ToString("C")

            '*********************************************************************************************
            'IOU
            SQLs.Clear()
            ' This query selects the day's undeleted IOU records where this agency is the
            ' receiver. UNION (not UNION ALL) merges rows that both halves return identically.
            ' LocationName is looked up from forAgencyID.
            SQLs.Append("Select (Select agencyName from agencyInfo as ai where ai.agencyID = forAgencyID) as LocationName,@agencyid as Agencyid,'$ +' as symbols,amount,AgencyFeeAmt,PaymentTotal, [memo],")
            SQLs.Append("id,IOUAgencyReportid,paymentid,agentid,forAgencyid,recAgencyID, paydate,PaymentBankID,deleted")
            SQLs.Append(" from tblIOU_UOMe  where recAgencyID = @AgencyID  and paydate between  @paydate and @paydate2 and deleted = 0 ")
            SQLs.Append(" union Select (Select agencyName from agencyInfo as ai where ai.agencyID = forAgencyID) as LocationName,@agencyid as Agencyid,'$ +' as symbols,amount,AgencyFeeAmt,PaymentTotal, [memo],")
            SQLs.Append("id,IOUAgencyReportid,paymentid,agentid,forAgencyid,recAgencyID, paydate,PaymentBankID,deleted")
            SQLs.Append(" from tblIOU_UOMe  where recAgencyID = @AgencyID  and  (paydate between  @paydate and @paydate2) and [IOUAgencyReportid] = -1 and deleted = 0")

            Params.Clear()
            Params.Add(New System.Data.SqlClient.SqlParameter("Agencyid", _Agencyreportid))
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate", Paydate.Date))
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate2", paydate2.Date.AddSeconds(-1)))
            Dim dAmt As Decimal = 0.0
            totIOU = 0.0
            Using dr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, CommandType.Text, SQLs.ToString, Params.ToArray)
                ' The list is cleared only inside this branch. When no rows come back, lstIOUItems
                ' keeps the items from an earlier load while the total below becomes zero.
                If dr.HasRows Then
                    Dim dr2 As IOUitem
                    lstIOUItems.Clear()
                    While dr.Read
                        dr2 = New IOUitem
                        dr2.Itemid = dr("id")
                        dr2.Reportid = dr("IOUAgencyReportid")
                        dr2.AgencyId = _Agencyreportid
                        dr2.Agentid = dr("agentid")
                        dr2.ForAgencyId = dr("forAgencyid")
                        dr2.OwedAmount = dr("amount")
                        dr2.AgencyFeeAmt = dr("AgencyFeeAmt")
                        ' The running IOU total adds up PaymentTotal, not the owed amount.
                        dr2.TotalAmtPaid = dr("PaymentTotal") 'total paid shared amount 
                        dr2.Memo = dr("Memo").ToString
                        dr2.toAgencyName = dr("LocationName")
                        dr2.Paymentid = dr("paymentid")
                        dr2.PaymentDate = dr("paydate")
                        dr2.BankId = dr("PaymentBankID")

                        lstIOUItems.Add(dr2)
                        dAmt += dr("PaymentTotal")
                    End While
                End If
            End Using
            ' This replaces the totIOU value that loadfields read from the saved report with the
            ' live sum.
            totIOU = dAmt

            lblCalcIOU.Text = dAmt.ToString("C")

            Me.txtIOUtotal.Text = dAmt.ToString("C")
            '*******************************************************************************
            'UOMe(you owe me)
            SQLs.Clear()
            ' This query selects rows where this agency is forAgencyID. The second half places
            ' IOUAgencyReportid in the same column position. A UNION takes its column names from
            ' the first SELECT, so dr("UOMAgencyReportid") also returns the second half's
            ' IOUAgencyReportid values.
            SQLs.Append("Select (Select agencyName from agencyInfo as ai where ai.agencyID = forAgencyID) as LocationName,@agencyid as Agencyid,'$ +' as symbols,[amount],AgencyFeeAmt,PaymentTotal, [memo], ")
            SQLs.Append("id,UOMAgencyReportid,paymentid,agentid,forAgencyid,recAgencyID, paydate,PaymentBankID,deleted ")
            SQLs.Append("from tblIOU_UOMe (nolock) where forAgencyID = @AgencyID  and paydate between  @paydate and @paydate2 and deleted = 0")
            SQLs.Append(" union Select (Select agencyName from agencyInfo as ai where ai.agencyID = forAgencyID) as LocationName,@agencyid as Agencyid,'$ +' as symbols,amount,AgencyFeeAmt,PaymentTotal, [memo],")
            SQLs.Append("id,IOUAgencyReportid,paymentid,agentid,forAgencyid,recAgencyID, paydate,PaymentBankID,deleted")
            SQLs.Append(" from tblIOU_UOMe  where forAgencyID = @AgencyID  and  (paydate between  @paydate and @paydate2) and [UOMAgencyReportid] = -1 and deleted = 0")
            Params.Clear()
            Params.Add(New System.Data.SqlClient.SqlParameter("Agencyid", _Agencyreportid))
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate", Paydate.Date))
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate2", paydate2.Date.AddSeconds(-1)))

            Dim dAmt2 As Decimal = 0.0
            totUoweME = 0.0
            Using dr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, CommandType.Text, SQLs.ToString, Params.ToArray)
                If dr.HasRows Then
                    Dim dr2 As YouOweMeitem
                    ' As with the IOU list, lstUOweMe is cleared only when rows exist.
                    lstUOweMe.Clear()
                    While dr.Read
                        dr2 = New YouOweMeitem
                        dr2.Itemid = dr("id")
                        dr2.FromAgencyName = dr("LocationName").ToString

                        dr2.DueAmount = dr("amount")
                        dr2.AgencyFeeAmt = dr("AgencyFeeAmt")
                        dr2.TotalAmtPaid = dr("PaymentTotal")
                        dr2.Memo = dr("memo").ToString

                        ' FromAgencyId is taken from recAgencyID, the receiving side of the
                        ' record.
                        dr2.FromAgencyId = dr("recAgencyID")
                        dr2.Paymentid = dr("Paymentid")
                        dr2.Agentid = dr("Agentid")
                        dr2.Reportid = dr("UOMAgencyReportid")
                        dr2.AgencyId = _Agencyreportid
                        dr2.PaymentDate = dr("paydate")
                        dr2.BankId = dr("PaymentBankID")

                        lstUOweMe.Add(dr2)
                        dAmt2 += dr("PaymentTotal")
                    End While
                End If
            End Using
            Me.txtUOweMeTotal.Text = dAmt2.ToString("C")
            ' The live sum replaces the totUoweME value that loadfields loaded.
            totUoweME = dAmt2
            lblCalcUOMe.Text = dAmt2.ToString("C")
            '*******************************************************************************
            SQLs.Clear()
            ' Both halves sum cash, check1+check2 and card over this agency's undeleted, unvoided
            ' payments, excluding the company-direct methods. The first half filters by the day
            ' and the second by the late payment ids. In both halves the Chk2C, C2C and echeck
            ' subqueries filter by the day. Identical rows from the two halves collapse under
            ' UNION.
            SQLs.Append("Select Coalesce(sum([cash]),0) as cashtot,Coalesce(sum([check1] + [check2]),0) as checktot, (Select Coalesce(Sum ([check1]),0)  from [dbo].[paymentInfo] where payMethod = 'Check to Company' and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )as Chk2C,Coalesce(sum([card]),0) as cardtot,(Select Coalesce(Sum ([card]),0) from [dbo].[paymentInfo] where payMethod in('Card to Company','CC to Company') and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )  as C2C ")
            SQLs.Append(" , (Select Coalesce(Sum ([check1]),0)  from [dbo].[paymentInfo] where (payMethod = 'Secur Chex' or payMethod ='e-check') and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )as echeck ")
            SQLs.Append(" from paymentInfo where agencyid = @Agencyid and  payDate between @paydate and @paydate2 and bdeleted = 0 and void = 0 and payMethod not in ('Check to Company','Card to Company','CC to Company')")
            SQLs.Append(" union ")
            SQLs.Append("Select Coalesce(sum([cash]),0) as cashtot,Coalesce(sum([check1] + [check2]),0) as checktot, (Select Coalesce(Sum ([check1]),0)  from [dbo].[paymentInfo] where payMethod = 'Check to Company' and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )as Chk2C,Coalesce(sum([card]),0) as cardtot,(Select Coalesce(Sum ([card]),0) from [dbo].[paymentInfo] where payMethod in('Card to Company','CC to Company') and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )  as C2C ")
            SQLs.Append(" , (Select Coalesce(Sum ([check1]),0)  from [dbo].[paymentInfo] where (payMethod = 'Secur Chex' or payMethod ='e-check') and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )as echeck ")
            SQLs.Append(" from paymentInfo where agencyid = @Agencyid and  paymentid in(" & todaysPaymentids & ") and bdeleted = 0 and void = 0 and payMethod not in ('Check to Company','Card to Company','CC to Company')")

            Params.Clear()
            Params.Add(New System.Data.SqlClient.SqlParameter("Agencyid", _Agencyreportid))
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate", Paydate.Date))
            Params.Add(New System.Data.SqlClient.SqlParameter("paydate2", paydate2.Date.AddSeconds(-1)))

            Dim ccAmt As Decimal = 0.0
            Dim totEChkEntered As Decimal = 0.0
            Dim totCashChk As Decimal = 0.0

            Using dr As System.Data.SqlClient.SqlDataReader = SqlHelper.ExecuteReader(context, CommandType.Text, SQLs.ToString, Params.ToArray)
                If dr.HasRows Then
                    ' Each row adds to the totals. For example, cashtot 100, checktot 250 and
                    ' echeck 50 add 300 to deposits, because e-checks are counted inside checktot
                    ' and are subtracted here so they are reported only under lblTotEcheck.
                    While dr.Read
                        ccAmt += dr("cardtot")
                        totEChkEntered += dr("echeck")
                        totCashChk += dr("cashtot") + dr("checktot") - dr("echeck")
                    End While
                End If
                ' The labels are set even when no rows came back, and then they show $0.00.
                lblTotCC.Text = ccAmt.ToString("C")
                lblTotEcheck.Text = totEChkEntered.ToString("C")
                lblTotDeps.Text = totCashChk.ToString("C")

            End Using
        Catch ex As Exception
            ' The message is only logged. The caller gets no exception and the form keeps whatever
            ' was already loaded.
            Dim m = ex.Message
            Logging.Log("Error in EOD LoadGrids(Date) " & m)
        Finally
            If context IsNot Nothing Then
                SqlHelper.DestroyContext(context)
                context = Nothing
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Reads every row of the report reader. ReloadGrids queries by agency and day, and if several
    ''' rows match, the last row's values remain. reportid, AttachmentSuppID and VerifierID fall
    ''' back to -1 when null. The totals further down are read without null checks, so a null there
    ''' raises an exception that is logged, and the remaining fields keep their previous values.
    ''' </summary>
    Private Sub loadfields(ByVal dr As System.Data.SqlClient.SqlDataReader)
        Try
            While dr.Read
                If Not IsDBNull(dr("reportid")) Then
                    _reportid = dr("reportid") 'reportid
                Else
                    _reportid = -1
                End If
                If Not IsDBNull(dr("agencyid")) Then
                    _Agencyreportid = dr("agencyid")
                End If

                If Not IsDBNull(dr("reportdate")) Then
                    _paydate = dr("reportdate")
                    ' The picker is assigned only when its date differs from the report date, so
                    ' an unchanged date is not set again.
                    If Me.DateTimePicker1.Value.Date <> CDate(dr("reportdate")) Then Me.DateTimePicker1.Value = CDate(dr("reportdate"))
                Else
                    _paydate = Today.ToShortDateString
                    Me.DateTimePicker1.Value = Today
                End If
                ' The detail lists load for the current _reportid before the totals are read. When
                ' the column is null, that id is -1.
                LoadList(_reportid)
                If Not IsDBNull(dr("AttachmentSuppID")) Then
                    _suppid = dr("AttachmentSuppID")
                Else
                    _suppid = -1
                End If
                If Not IsDBNull(dr("VerifierID")) Then
                    veriferid = dr("VerifierID") 'verifier by
                Else
                    veriferid = -1
                End If

                If Not IsDBNull(dr("reportstatus")) Then
                    _VerifiedStatus = dr("reportstatus").ToString.Trim
                End If
                If Not String.IsNullOrWhiteSpace(dr("memo").ToString.Trim) Then
                    _EODMemo = dr("memo").ToString
                Else
                    _EODMemo = String.Empty
                End If
                ' The agencyInfo table of the dataset is refilled for every row read.
                Me.AgencyInfoTableAdapter.Fill(Me.IpmainDataSet.agencyInfo)

                ' The header combines the weekday name with the short date, for example "Enter
                ' Daily Report for Tuesday" followed by two spaces and the date.
                Me.lblHeader.Text = "Enter Daily Report for " & System.Enum.GetName(
                    GetType(System.DayOfWeek), Me.DateTimePicker1.Value.DayOfWeek) & "  " & _
                    Me.DateTimePicker1.Value.ToShortDateString

                If Not IsDBNull(dr("reportid")) Then
                    _reportid = dr("reportid") 'reportid
                Else
                    _reportid = -1
                End If
                ' The stored totals are shown exactly as saved. ReloadGrids later overwrites the
                ' IOU and you-owe-me totals with live sums.
                totTiTleIn = dr("totTitleTransIn")
                Me.txtTitleTransInTot.Text = totTiTleIn.ToString("C")
                totIOU = dr("totIOU")
                Me.txtIOUtotal.Text = totIOU.ToString("C")
                totUoweME = dr("totYouOweMe")
                Me.txtUOweMeTotal.Text = totUoweME.ToString("C")
                totCommin = dr("totAddIncome")
                Me.txtAddInTot.Text = totCommin.ToString("C")
                totCCBamt = dr("totCreditCardbat")
                Me.txtCCBatchTotal.Text = totCCBamt.ToString("C")
                totEchk = dr("totECheck")
                Me.txteCheckTotal.Text = totEchk.ToString("C")
                totBnkDep = dr("totAllDeposits")
                Me.txtDepositTotal.Text = totBnkDep.ToString("C")
                totTiTleÓut = dr("totTitlTransOut")
                Me.txtTitleTransOutTot.Text = totTiTleÓut.ToString("C")
                totSweep = dr("totSweep")
                Me.txtSweepTotal.Text = totSweep.ToString("C")

                ' Total in, total out and short/over come straight from the saved row and are not
                ' recomputed here.
                Dim totalIN As Decimal = dr("Totalin")
                Me.lblTotIn.Text = totalIN.ToString("C")
                Dim totalOut As Decimal = dr("totalOut")
                Me.lblTotOut.Text = totalOut.ToString("C")
                Dim shortOver As Decimal = dr("shortOver")
                Me.lblShortOver.Text = shortOver.ToString("C")
                ' AttachmentSuppID is converted again without the null check used for _suppid
                ' above, and LoadSupplemental receives that value.
                Dim _AttachmentSuppID As Integer = dr("AttachmentSuppID")
                LoadSupplemental(_AttachmentSuppID)

            End While
            'load status
            Select Case _VerifiedStatus
                Case " Verified by ZM", "Verified by ZM", "Verified by Accounting"
                    Me.lblStatus.Visible = True
                Case Else
                    Me.lblVerifiedStatus.Visible = False


            End Select
        Catch ex As Exception
            ' Errors are logged and swallowed, and the caller continues with its remaining
            ' queries.
            Dim m = ex.Message
            Logging.Log("Error in EOD Loadfields " & m)
        End Try
    End Sub

    ''' <summary>
    ''' Opens one context and passes it to each detail loader in a fixed order: title transfers in,
    ''' commissions, card batches, e-checks, deposits, title transfers out, sweeps. An exception in
    ''' one loader skips the loaders after it. The Finally block destroys the context, so the
    ''' loaders must not keep it past this call.
    ''' </summary>
    Private Sub LoadList(ByVal _reportid As Integer)
        Dim context As Object = Nothing
        context = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try

            LoadlistTitleTranIn(context, _reportid)
            Loadlist_Comm(context, _reportid)
            Loadlist_CCBatch(context, _reportid)
            LoadListECheck(context, _reportid)
            LoadListDeposit(context, _reportid)
            LoadlistTitleTranOut(context, _reportid)
            LoadlistSweeps(context, _reportid)

        Catch ex As Exception
            Dim m = ex.Message
            Logging.Log("Error in EOD Loadlist " & m)
        Finally
            If context IsNot Nothing Then
                SqlHelper.DestroyContext(context)
                context = Nothing
            End If

        End Try

    End Sub
End Class
