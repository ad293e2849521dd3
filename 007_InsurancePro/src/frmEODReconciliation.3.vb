' Loads the end-of-day reconciliation screen for the current agency location and one day. It
' checks whether a report is already saved for that day. It fills the money-in grid with company
' totals and per-payment child rows, then works out the agency-fee, IOU, you-owe-me, card, e-check
' and deposit totals shown in labels and text boxes. LoadGrids opens one SQL context, runs its
' queries one after another through SqlHelper readers, and releases the context in Finally.
' CreateEmptyDataSetPayments must run before PopulatePaymentsTables, because LoadGrids then reads
' the "PaymentInfo" table of the new _dsP. The results also go to form-level fields such as
' totCalcFees, totIOU, totUoweME, lstIOUItems and lstUOweMe.
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Export
Imports Telerik.WinControls.Data


Imports System.Math
Imports System.Text


Partial Public Class frmEODReconciliation
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every query here is bounded to the one calendar day of Paydate, and its results go straight
    ''' into controls and form fields, so the method is a full reload of the screen for that day.
    ''' </summary>
    Private Sub LoadGrids(ByVal Paydate As Date)
        Dim _myConn As Object
        ' One context serves every reader below; the Finally block destroys it even when a query
        ' throws.
        _myConn = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)


        Try
            Dim sqlStr As New StringBuilder


            Dim sqlParams1 As New List(Of SqlParameter)

            ' The upper bound is the next midnight minus one second, so BETWEEN covers the whole
            ' day, for example 3/5 00:00:00 to 3/5 23:59:59.
            Dim payday2 As Date = Paydate.AddDays(1)
            Dim checkdate As String
            Dim co_names As String


            sqlStr.Clear()
            sqlStr.Append("Select  [reportid],agencyid,[agentid],[totPayments],[totAgencyfee],[totIOU],[totYouOweMe],[totTitleTransIn],[totAddIncome],[totCreditCardbat], ")
            sqlStr.Append("[totECheck],[totAllDeposits],[totTitlTransOut],[totSweep],[TotalIn],[totalOut],[shortOver],[Memo],[AttachmentSuppID],[VerifierID],[reportdate],[reportstatus]  ")
            sqlStr.Append("from [tblEODReports] where [reportdate] between @paydate and @paydate2 and agencyid = @agencyid")


            sqlParams1.Clear()
            sqlParams1.Add(New SqlParameter("paydate", Paydate.Date))
            sqlParams1.Add(New SqlParameter("paydate2", payday2.Date.AddSeconds(-1)))
            sqlParams1.Add(New SqlParameter("agencyid", currentAgencyLocation.RecordID))


            Using dr1 = SqlHelper.ExecuteReader(_myConn, CommandType.Text, sqlStr.ToString, sqlParams1.ToArray)

                ' A saved report for the day is loaded into the fields and the button offers an
                ' update; with no report the fields are reset for a new save. The button is
                ' enabled either way.
                If dr1.HasRows Then

                    loadfields(dr1)
                    btnSave.Text = "Update Report"
                    btnSave.Enabled = True

                Else
                    resetfields()
                    btnSave.Text = "Save Report"
                    btnSave.Enabled = True


                End If

            End Using


            'moneyin grid
            '*****************************************
            CreateEmptyDataSetPayments()

            ' The returned string is pasted directly into the "in (...)" lists of the agency-fee
            ' and deposit queries below, so it must be text that is valid inside those lists.
            checkdate = CheckForLatePayments(currentAgencyLocation.RecordID)
            ' The fallback date is the day before the date picker's value, not before the Paydate
            ' argument.
            Dim LastReportDate As Date = DateTimePicker1.Value.AddDays(-1)
            Dim LastReportID As Integer = -1
            'Get Last reports date based on selected date minus one
            Dim PL = GetPreviousReportid(currentAgencyLocation.RecordID, LastReportDate.Date)
            LastReportID = PL.Key
            ' PL holds a report id and its date; the date replaces the fallback only when it is
            ' not DBNull and falls after 1/1/1900, where the string literal is converted for the
            ' comparison.
            If Not IsDBNull(PL.Value) AndAlso PL.Value > "1/1/1900" Then
                LastReportDate = PL.Value
            End If

            'get any company payments for the day
            '************************************************
            rgvMoneyin.MasterGridViewTemplate.Rows.Clear()
            sqlParams1.Clear()
            sqlParams1.Add(New SqlParameter("paydate", Paydate.Date))
            ' This call ends the day at 23:59:00 (one minute before midnight), not one second
            ' before as the other queries do.
            sqlParams1.Add(New SqlParameter("paydate2", payday2.Date.AddMinutes(-1)))
            sqlParams1.Add(New SqlParameter("Agencyid", currentAgencyLocation.RecordID))
            sqlParams1.Add(New SqlParameter("LastReportDate", LastReportDate))
            sqlParams1.Add(New SqlParameter("lastReportid", LastReportID))

            Using dr2 = SqlHelper.ExecuteReader(_myConn, CommandType.StoredProcedure, "[stpEodCompanyPayments]", sqlParams1.ToArray)

                If dr2.HasRows Then
                    co_names = String.Empty
                    While dr2.Read

                        co_names = dr2.Item("CoName").ToString
                        ' Company names that the procedure returns with a "zz" prefix are shown
                        ' without it; all other names pass through unchanged.
                        If co_names = "zzNSF" Then
                            co_names = "NSF"
                        ElseIf co_names = "zzReturn Fee" Then
                            co_names = "Return Fee"
                        ElseIf co_names = "zzTitle Transfer" Then
                            co_names = "Title Transfer"

                        End If

                        ' The values are positional and must match the master template's column
                        ' order: a -1 placeholder id, the company id, the name, the amount, the
                        ' "+$" symbol, two zero amounts and two blank cells before CoWeb.
                        rgvMoneyin.MasterGridViewTemplate.Rows.Add("-1", dr2.Item("CompanyID"), co_names, dr2.Item("CompanyAmount"), "+$", 0.00, 0.00, " ", " ", dr2.Item("CoWeb"))

                    End While
                End If
            End Using

            'get any customer payments for the day
            '********************************************************
            PopulatePaymentsTables(Paydate, checkdate)

            Dim table2 As DataTable = _dsP.Tables("PaymentInfo")
            rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates.Item(0).Rows.Clear()
            ' Each payment row becomes one row in the first child template, led by the
            ' placeholders "-1" and "1"; the child rows are cleared first so a reload does not add
            ' them twice.
            For Each paymentrow As DataRow In table2.Rows()

                rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates.Item(0).Rows.Add("-1", "1", paymentrow("Companyid"), paymentrow("paymentid"), paymentrow("clientid"), paymentrow("PolicyNum"), paymentrow("insuredState"), paymentrow("payType"), paymentrow("PayMethod"), paymentrow("payAmount"), paymentrow("payFee"), paymentrow("paydate"))

            Next paymentrow

            'moneyin end              


            sqlStr.Clear()
            ' The three UNION ALL branches give fees on this agency's own live payments, except
            ' those recorded as IOUs it received; fees on IOU entries made for this agency; and
            ' fees on the late payments in checkdate. Each branch groups by PaymentID, so there is
            ' one row per payment.
            sqlStr.Append("Select sum(payfee) as dbAgencyFeeAmt,0.00 as AgencyFeeAmt,0.00 as AgencyFeeDiff from paymentInfo ")
            sqlStr.Append(" where payDate between @paydate and @paydate2 and Agencyid = @Agencyid and bdeleted = 0 and void = 0")
            sqlStr.Append(" and Paymentid not in  (Select paymentid from [dbo].[tblIOU_UOMe] where [recAgencyID] = @Agencyid and paydate  between @paydate and @paydate2) group by PaymentID ")
            sqlStr.Append(" union all")
            sqlStr.Append(" Select sum(AgencyFeeAmt) as dbAgencyFeeAmt,0.00 as AgencyFeeAmt,0.00 as AgencyFeeDiff from [dbo].[tblIOU_UOMe]")
            sqlStr.Append(" where payDate between @paydate and @paydate2 and [forAgencyID] = @Agencyid and deleted = 0 group by PaymentID")
            sqlStr.Append(" union all")
            sqlStr.Append(" Select  sum(payfee) as dbAgencyFeeAmt,0.00 as AgencyFeeAmt,0.00 as AgencyFeeDiff from paymentInfo " & " where Paymentid in (" & checkdate & ") group by PaymentID ")


            sqlParams1.Clear()
            sqlParams1.Add(New SqlParameter("paydate", Paydate.Date))
            sqlParams1.Add(New SqlParameter("paydate2", payday2.Date.AddSeconds(-1)))
            sqlParams1.Add(New SqlParameter("Agencyid", currentAgencyLocation.RecordID))

            ' Counts only rows with a positive fee: rows of 5, 0 and 3 give a count of 2 and a
            ' totCalcFees of 8.
            Dim agencyfeetotal As Integer = 0

            Dim feesbookedall As Decimal = 0.00
            totCalcFees = 0
            totFees = 0


            Using dr4 = SqlHelper.ExecuteReader(_myConn, CommandType.Text, sqlStr.ToString, sqlParams1.ToArray)
                If dr4.HasRows Then
                    While dr4.Read
                        If dr4.Item("dbAgencyFeeAmt") > 0 Then
                            agencyfeetotal += 1
                        End If

                        totCalcFees += dr4.Item("dbAgencyFeeAmt")
                        ' The query always returns 0.00 for AgencyFeeAmt, so totFees stays 0 after
                        ' this loop.
                        totFees += dr4.Item("AgencyFeeAmt")


                    End While
                End If
            End Using
            ' The count is kept as text in the form field.
            agencyfeecount = agencyfeetotal.ToString
            ' The same database total fills the label, the calculated label and the editable
            ' total.
            lblDBAgencyFeeAmt.Text = totCalcFees.ToString("C")
            lblCalcAgencyFee.Text = totCalcFees.ToString("C")
            txtTotAgencyFees.Text = totCalcFees.ToString("C")


            sqlStr.Clear()
            ' IOUs received by this agency on the day. The second branch's rows (report id -1)
            ' also meet the first branch's conditions, so plain UNION drops them as duplicates
            ' instead of listing them twice.
            sqlStr.Append("Select (Select agencyName from agencyInfo as ai where ai.agencyID = forAgencyID) as LocationName,@agencyid as Agencyid,'$ +' as symbols,amount,AgencyFeeAmt,PaymentTotal, [memo],")
            sqlStr.Append("id,IOUAgencyReportid,paymentid,agentid,forAgencyid,recAgencyID, paydate,PaymentBankID,deleted")
            sqlStr.Append(" from tblIOU_UOMe  where recAgencyID = @AgencyID  and paydate between  @paydate and @paydate2 and deleted = 0 ")
            sqlStr.Append(" union Select (Select agencyName from agencyInfo as ai where ai.agencyID = forAgencyID) as LocationName,@agencyid as Agencyid,'$ +' as symbols,amount,AgencyFeeAmt,PaymentTotal, [memo],")
            sqlStr.Append("id,IOUAgencyReportid,paymentid,agentid,forAgencyid,recAgencyID, paydate,PaymentBankID,deleted")
            sqlStr.Append(" from tblIOU_UOMe  where recAgencyID = @AgencyID  and  (paydate between  @paydate and @paydate2) and [IOUAgencyReportid] = -1 and deleted = 0")


            sqlParams1.Clear()
            sqlParams1.Add(New SqlParameter("Agencyid", currentAgencyLocation.RecordID))
            sqlParams1.Add(New SqlParameter("paydate", Paydate.Date))
            sqlParams1.Add(New SqlParameter("paydate2", payday2.Date.AddSeconds(-1)))

            Dim totalAmt As Decimal = 0.00


            totIOU = 0

            Dim currentIOu As IOUitem


            Using dr3 = SqlHelper.ExecuteReader(_myConn, CommandType.Text, sqlStr.ToString, sqlParams1.ToArray)

                If dr3.HasRows Then
                    While dr3.Read

                        ' Each row becomes an IOUitem appended to lstIOUItems; the running total
                        ' adds PaymentTotal, not the owed amount.
                        currentIOu = New IOUitem()
                        currentIOu.Itemid = dr3.Item("id")
                        currentIOu.Reportid = dr3.Item("IOUAgencyReportid")
                        currentIOu.AgencyId = currentAgencyLocation.RecordID
                        currentIOu.Agentid = dr3.Item("agentid")
                        currentIOu.ForAgencyId = dr3.Item("forAgencyid")
                        currentIOu.OwedAmount = dr3.Item("amount")
                        currentIOu.AgencyFeeAmt = dr3.Item("AgencyFeeAmt")
                        currentIOu.TotalAmtPaid = dr3.Item("PaymentTotal")
                        currentIOu.Memo = dr3.Item("Memo").ToString
                        ' The bang syntax reads the same column as Item("LocationName").
                        currentIOu.toAgencyName = dr3!LocationName
                        currentIOu.Paymentid = dr3.Item("paymentid")
                        currentIOu.PaymentDate = dr3.Item("paydate")
                        currentIOu.BankId = dr3.Item("PaymentBankID")
                        lstIOUItems.Add(currentIOu)
                        totalAmt += dr3.Item("PaymentTotal")

                    End While
                End If
            End Using
            ' The form field and both displays get the same IOU total.
            totIOU = totalAmt
            lblCalcIOU.Text = totalAmt.ToString("C")
            txtIOUtotal.Text = totalAmt.ToString("C")

            sqlStr.Clear()
            ' The mirror of the IOU query: rows where this agency is forAgencyID, with the same
            ' UNION duplicate removal for UOMAgencyReportid = -1.
            sqlStr.Append("Select (Select agencyName from agencyInfo as ai where ai.agencyID = forAgencyID) as LocationName,@agencyid as Agencyid,'$ +' as symbols,[amount],AgencyFeeAmt,PaymentTotal, [memo], ")
            sqlStr.Append("id,UOMAgencyReportid,paymentid,agentid,forAgencyid,recAgencyID, paydate,PaymentBankID,deleted ")
            sqlStr.Append("from tblIOU_UOMe (nolock) where forAgencyID = @AgencyID  and paydate between  @paydate and @paydate2 and deleted = 0")
            sqlStr.Append(" union Select (Select agencyName from agencyInfo as ai where ai.agencyID = forAgencyID) as LocationName,@agencyid as Agencyid,'$ +' as symbols,amount,AgencyFeeAmt,PaymentTotal, [memo],")
            sqlStr.Append("id,UOMAgencyReportid,paymentid,agentid,forAgencyid,recAgencyID, paydate,PaymentBankID,deleted")
            sqlStr.Append(" from tblIOU_UOMe  where forAgencyID = @AgencyID  and  (paydate between  @paydate and @paydate2) and [UOMAgencyReportid] = -1 and deleted = 0")

            sqlParams1.Clear()
            sqlParams1.Add(New SqlParameter("Agencyid", currentAgencyLocation.RecordID))
            sqlParams1.Add(New SqlParameter("paydate", Paydate.Date))
            sqlParams1.Add(New SqlParameter("paydate2", payday2.Date.AddSeconds(-1)))

            totalAmt = 0
            Dim curritem As YouOweMeitem
            totUoweME = 0


            Using dr5 = SqlHelper.ExecuteReader(_myConn, CommandType.Text, sqlStr.ToString, sqlParams1.ToArray)
                If dr5.HasRows Then
                    While dr5.Read

                        curritem = New YouOweMeitem()
                        curritem.Itemid = dr5.Item("id")
                        curritem.FromAgencyName = dr5.Item("LocationName").ToString()
                        curritem.DueAmount = dr5.Item("amount")
                        curritem.AgencyFeeAmt = dr5.Item("AgencyFeeAmt")
                        curritem.TotalAmtPaid = dr5.Item("PaymentTotal")
                        curritem.Memo = dr5.Item("memo").ToString
                        ' The agency the item comes from is the receiving agency of the row, since
                        ' the current agency is the one the item was made for.
                        curritem.FromAgencyId = dr5.Item("recAgencyID")
                        curritem.Paymentid = dr5.Item("Paymentid")
                        curritem.Agentid = dr5.Item("Agentid")
                        curritem.Reportid = dr5.Item("UOMAgencyReportid")
                        curritem.AgencyId = currentAgencyLocation.RecordID
                        curritem.PaymentDate = dr5.Item("paydate")
                        curritem.BankId = dr5.Item("PaymentBankID")

                        lstUOweMe.Add(curritem)
                        ' As with IOUs, the total sums PaymentTotal for each row appended to
                        ' lstUOweMe.
                        totalAmt += dr5.Item("PaymentTotal")
                    End While
                End If
            End Using
            txtUOweMeTotal.Text = totalAmt.ToString("C")
            totUoweME = totalAmt
            lblCalcUOMe.Text = totalAmt.ToString("C")

            ''load payments received summaries.....
            '*********************************************
            sqlStr.Clear()

            ' The first branch sums cash, checks and card over the day's live payments, excluding
            ' the check-to-company and card-to-company methods. Its subqueries add the day's
            ' check-to-company, card-to-company and e-check totals.
            sqlStr.Append("Select Coalesce(sum([cash]),0) as cashtot,Coalesce(sum([check1] + [check2]),0) as checktot, (Select Coalesce(Sum ([check1]),0)  from [dbo].[paymentInfo] where payMethod = 'Check to Company' and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )as Chk2C,Coalesce(sum([card]),0) as cardtot,(Select Coalesce(Sum ([card]),0) from [dbo].[paymentInfo] where payMethod in('Card to Company','CC to Company') and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )  as C2C ")
            sqlStr.Append(" , (Select Coalesce(Sum ([check1]),0)  from [dbo].[paymentInfo] where (payMethod = 'Secur Chex' or payMethod ='e-check') and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )as echeck ")
            sqlStr.Append(" from paymentInfo where agencyid = @Agencyid and  payDate between @paydate and @paydate2 and bdeleted = 0 and void = 0 and payMethod not in ('Check to Company','Card to Company','CC to Company')")

            sqlStr.Append(" union ")

            sqlStr.Append("Select Coalesce(sum([cash]),0) as cashtot,Coalesce(sum([check1] + [check2]),0) as checktot, (Select Coalesce(Sum ([check1]),0)  from [dbo].[paymentInfo] where payMethod = 'Check to Company' and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )as Chk2C,Coalesce(sum([card]),0) as cardtot,(Select Coalesce(Sum ([card]),0) from [dbo].[paymentInfo] where payMethod in('Card to Company','CC to Company') and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )  as C2C ")
            sqlStr.Append(" , (Select Coalesce(Sum ([check1]),0)  from [dbo].[paymentInfo] where (payMethod = 'Secur Chex' or payMethod ='e-check') and agencyid = @Agencyid and  payDate between @paydate and @paydate2  and bdeleted = 0 and void = 0 )as echeck ")
            ' The second branch repeats the sums over the late payments in checkdate; its
            ' subqueries are still bounded to the day. Plain UNION drops the second row if it is
            ' identical to the first.
            sqlStr.Append(" from paymentInfo where agencyid = @Agencyid and  paymentid in(" & checkdate & ") and bdeleted = 0 and void = 0 and payMethod not in ('Check to Company','Card to Company','CC to Company')")


            sqlParams1.Clear()

            sqlParams1.Add(New SqlParameter("Agencyid", currentAgencyLocation.RecordID))
            sqlParams1.Add(New SqlParameter("paydate", Paydate.Date))
            sqlParams1.Add(New SqlParameter("paydate2", payday2.Date.AddSeconds(-1)))

            Dim ccTotal As Decimal = 0.00
            Dim ck2cTotal As Decimal = 0.00
            Dim depTotal As Decimal = 0.00

            Using dr21 As SqlDataReader = SqlHelper.ExecuteReader(_myConn, CommandType.Text, sqlStr.ToString, sqlParams1.ToArray)

                If dr21.HasRows Then
                    While dr21.Read


                        ' Card and e-check totals add up over both rows; deposits are cash plus
                        ' checks minus e-checks, for example cash 200 + checks 150 − e-check 50 =
                        ' 300.
                        ccTotal += dr21.Item("cardtot")
                        ck2cTotal += dr21.Item("echeck")
                        depTotal += (dr21.Item("cashtot") + dr21.Item("checktot")) - dr21.Item("echeck")


                    End While
                End If
                ' The labels are set inside the Using block, after the loop, so they show 0 when
                ' no rows come back.
                lblTotCC.Text = ccTotal.ToString("C")
                lblTotEcheck.Text = ck2cTotal.ToString("C")
                lblTotDeps.Text = depTotal.ToString("C")
            End Using

        Catch ex As Exception
            ' The exception is only logged, not rethrown, so the form keeps whatever was loaded
            ' before the failing step.
            Dim Msg As String = ex.Message
            Logging.Log("Error in EOD LoadGrids(Date) " & Msg)
        Finally
            ' The check guards the case where the context was never created; clearing the variable
            ' prevents a second release.
            If _myConn IsNot Nothing Then
                SqlHelper.DestroyContext(_myConn)
                _myConn = Nothing
            End If
        End Try

    End Sub 'loadgrids

    ''' <summary>
    ''' Replaces _dsP with a new DataSet of two empty tables, dropping anything loaded before. The
    ''' table and column names must match those that PopulatePaymentsTables fills and that LoadGrids
    ''' reads.
    ''' </summary>
    Public Sub CreateEmptyDataSetPayments()
        _dsP = New DataSet
        '*********************************
        'Create empty data set tables
        _dsP.Tables.Add(New DataTable("CompanyPayments"))
        _dsP.Tables("CompanyPayments").Columns.Add("companyid", GetType(Integer))
        _dsP.Tables("CompanyPayments").Columns.Add("CoName", GetType(String))
        _dsP.Tables("CompanyPayments").Columns.Add("companyAmount", GetType(Decimal))
        _dsP.Tables("CompanyPayments").Columns.Add("symbols", GetType(String))
        _dsP.Tables("CompanyPayments").Columns.Add("StoreAmt", GetType(Decimal))
        _dsP.Tables("CompanyPayments").Columns.Add("plusminus", GetType(Decimal))
        _dsP.Tables("CompanyPayments").Columns.Add("CoWeb", GetType(String))

        ' This table supplies the child rows of the money-in grid; its ids are Integer, its
        ' amounts and fee are Decimal and paydate is Date.
        _dsP.Tables.Add(New DataTable("PaymentInfo"))
        _dsP.Tables("PaymentInfo").Columns.Add("EODid", GetType(Integer))
        _dsP.Tables("PaymentInfo").Columns.Add("Reportid", GetType(Integer))
        _dsP.Tables("PaymentInfo").Columns.Add("Paymentid", GetType(Integer))
        _dsP.Tables("PaymentInfo").Columns.Add("ClientID", GetType(Integer))
        _dsP.Tables("PaymentInfo").Columns.Add("PolicyNum", GetType(String))
        _dsP.Tables("PaymentInfo").Columns.Add("InsuredState", GetType(String))
        _dsP.Tables("PaymentInfo").Columns.Add("Agencyid", GetType(Integer))
        _dsP.Tables("PaymentInfo").Columns.Add("Agentid", GetType(Integer))
        _dsP.Tables("PaymentInfo").Columns.Add("Companyid", GetType(Integer))
        _dsP.Tables("PaymentInfo").Columns.Add("CoName", GetType(String))
        _dsP.Tables("PaymentInfo").Columns.Add("payType", GetType(String))
        _dsP.Tables("PaymentInfo").Columns.Add("paymethod", GetType(String))
        _dsP.Tables("PaymentInfo").Columns.Add("payamount", GetType(Decimal))
        _dsP.Tables("PaymentInfo").Columns.Add("payfee", GetType(Decimal))
        _dsP.Tables("PaymentInfo").Columns.Add("paydate", GetType(Date))
        _dsP.Tables("PaymentInfo").Columns.Add("coWeb", GetType(String))

    End Sub


End Class
