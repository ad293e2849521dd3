' Builds the payment rows behind the end-of-day reconciliation grid by filling the PaymentInfo
' table of the shared _dsP data set, either from live paymentInfo rows or from rows stored under a
' saved report. Every populate method clears that table first, so each call replaces the previous
' load and callers must read the rows before the next load. CheckForLatePayments runs two loads in
' turn: a live load from the last report date and a stored load of that report. It returns the
' payment ids found only in the live load as a comma list, the form that the late-payments
' argument of the daily load parses. Display helpers copy stored rows into the grid's child
' template and show a changed-report label when deleted payment rows or agency fee rows exist.
Imports PRISATRO.Components.CommonClasses
Imports Telerik.WinControls.GridView.Rendering
Imports System.Data.SqlClient
Imports System.Text

Partial Public Class frmEODReconciliation
    Inherits System.Windows.Forms.Form
    'Population routines dealing with Policy Writing and Late Payments

#Region "Variables"

#End Region

#Region "Data Retrieval"
    ''' <summary>
    ''' Loads one day's live payments for the agency by merging six query branches. These are
    ''' ordinary payments not recorded on the receiving side of tblIOU_UOMe, payments that
    ''' tblIOU_UOMe lists for this agency, the late payment ids passed in, and NSF, title transfer
    ''' and return fee payments. Each of the last three kinds is tagged with a fixed negative
    ''' company id. The trailing UNIONs drop rows identical in every column, including duplicates
    ''' from the earlier UNION ALL.
    ''' </summary>
    Private Sub PopulatePaymentsTables(ByVal Paydate As Date, ByVal latepayments As String)

        ' A positive _Agencyreportid takes priority over the current location, so a value stored
        ' there by CheckForLatePayments also steers this load.
        Dim CurrentAgencyID As Integer = -1

        If _Agencyreportid > 0 Then 'runing from Reports location
            CurrentAgencyID = _Agencyreportid
        Else
            CurrentAgencyID = modGlobal.currentAgencyLocation.RecordID
        End If

        _dsP.Tables("PaymentInfo").Rows.Clear()

        Dim ctx As Object = Nothing

        ' The context is opened before Try, so a failure in CreateContext throws straight to the
        ' caller and never reaches the cleanup in Finally.
        ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            Dim sb As StringBuilder = New StringBuilder
            Dim sps As List(Of SqlParameter) = New List(Of SqlParameter)

            Dim ldate2 As Date = Paydate.AddDays(1)
            sb.Clear()
            sb.Append("Select paymentid, clientid,(Select policyNum from clientinfo as c where c.clientid = paymentinfo.clientid) as policyNum ,(Select addressState from clientinfo as c where c.clientid = paymentinfo.clientid) as insuredState,agencyid,agentid,companyid,COALESCE((Select coname from [dbo].[companyInfo] as CI where CI.companyID = paymentInfo.Companyid),'No company Selected') as CoName,paytype,paymethod, payAmount,payfee,paydate,COALESCE((Select coWeb from Companyinfo as CI where CI.Companyid = Paymentinfo.Companyid),'No Website') as CoWeb ")
            sb.Append(" from paymentInfo where payDate between @paydate and @paydate2 and Agencyid = @Agencyid and bdeleted = 0 and void = 0 and payMethod not in ('Check to Company','Card to Company','CC to Company') and  payType not in ('NSF','Title Transfer','Return Fee')")
            '   above added to include any credits or debits to companies not included back on. Another routine for the returns
            sb.Append(" and Paymentid not in  (Select paymentid from [dbo].[tblIOU_UOMe] where [recAgencyID] = @Agencyid and paydate  between @paydate and @paydate2)")
            'excludes the client payment to company that were processed as to company
            sb.Append(" union all")
            sb.Append(" Select paymentid, clientid,(Select policyNum from clientinfo as c where c.clientid = paymentinfo.clientid) as policyNum ,(Select addressState from clientinfo as c where c.clientid = paymentinfo.clientid) as insuredState,agencyid,agentid,companyid,COALESCE((Select coname from [dbo].[companyInfo] as CI where CI.companyID = paymentInfo.Companyid),'No company Selected') as CoName,paytype,paymethod, payAmount,payfee,paydate,COALESCE((Select coWeb from Companyinfo as CI where CI.Companyid = Paymentinfo.Companyid),'No Website') as CoWeb from paymentInfo ")
            sb.Append("where Paymentid in  (Select paymentid from [dbo].[tblIOU_UOMe] where [forAgencyID] = @Agencyid and deleted = 0  and paydate  between @paydate and @paydate2) ")
            ' excludes the uome or IOU that thier company does not owe them these are in a seperate financial entry field.
            sb.Append(" union  Select paymentid, clientid,(Select policyNum from clientinfo as c where c.clientid = paymentinfo.clientid) as policyNum ,(Select addressState from clientinfo as c where c.clientid = paymentinfo.clientid) as insuredState,agencyid,agentid,companyid,COALESCE((Select coname from [dbo].[companyInfo] as CI where CI.companyID = paymentInfo.Companyid),'No company Selected') as CoName,paytype,paymethod, payAmount,payfee,paydate,COALESCE((Select coWeb from Companyinfo as CI where CI.Companyid = Paymentinfo.Companyid),'No Website') as CoWeb from paymentInfo ")
            'excluded as part of the late entries
            Dim lateIds As New List(Of Integer)
            ' Blank or non-integer entries are skipped, so "12, x,15" yields 12 and 15, and a null
            ' string is treated as empty. Only parsed integers are joined into the SQL text.
            For Each sId As String In If(latepayments, String.Empty).Split(","c)
                Dim iId As Integer
                If Integer.TryParse(sId.Trim, iId) Then lateIds.Add(iId)
            Next
            ' An IN list cannot be empty, so -1 keeps the SQL valid when no late ids were given.
            If lateIds.Count = 0 Then lateIds.Add(-1)
            sb.Append(" where Paymentid in (" & String.Join(",", lateIds) & ")")
            'excludlude all  credit  to company ---check, card or phone payments except nsf, title transfer and return fee. 
            sb.Append(" union  Select paymentid, clientid,(Select policyNum from clientinfo as c where c.clientid = paymentinfo.clientid) as policyNum ,(Select addressState from clientinfo as c where c.clientid = paymentinfo.clientid) as insuredState,agencyid,agentid,-998,'zzNSF' as CoName,paytype,paymethod, payAmount,payfee,paydate,'' as CoWeb ")
            ' The NSF, title transfer and return fee branches put -998, -999 and -997 in place of
            ' the payment's company id, with a zz-prefixed name and an empty website; the reader
            ' loop removes the zz prefix.
            sb.Append(" from paymentInfo where payDate between @paydate and @paydate2 and Agencyid = @Agencyid and bdeleted = 0 and void = 0 and payMethod not in ('Check to Company','Card to Company','CC to Company') and  payType  in ('NSF')")
            sb.Append(" union Select paymentid, clientid,(Select policyNum from clientinfo as c where c.clientid = paymentinfo.clientid) as policyNum ,(Select addressState from clientinfo as c where c.clientid = paymentinfo.clientid) as insuredState,agencyid,agentid,-999,'zzTitle Transfer' as CoName,paytype,paymethod, payAmount,payfee,paydate,'' as CoWeb")
            sb.Append(" from paymentInfo where payDate between @paydate and @paydate2 and Agencyid = @Agencyid and bdeleted = 0 and void = 0 and payMethod not in ('Check to Company','Card to Company','CC to Company') and  payType  in ('Title Transfer')")
            sb.Append(" union Select paymentid, clientid,(Select policyNum from clientinfo as c where c.clientid = paymentinfo.clientid) as policyNum ,(Select addressState from clientinfo as c where c.clientid = paymentinfo.clientid) as insuredState,agencyid,agentid,-997,'zzReturn Fee' as CoName,paytype,paymethod, payAmount,payfee,paydate,'' as CoWeb")
            sb.Append("  from paymentInfo where payDate between @paydate and @paydate2 and Agencyid = @Agencyid and bdeleted = 0 and void = 0 and payMethod not in ('Check to Company','Card to Company','CC to Company') and  payType  in ('Return Fee')")

            sps.Clear()
            ' The window covers Paydate's whole calendar day. For 3/5 at 14:30, @paydate becomes
            ' 3/5 00:00 and @paydate2 becomes 3/6 00:00 less one minute, which is 3/5 23:59, and
            ' BETWEEN includes both ends.
            sps.Add(New SqlParameter("paydate", Paydate.Date))
            sps.Add(New SqlParameter("paydate2", ldate2.Date.AddMinutes(-1)))
            sps.Add(New SqlParameter("Agencyid", CurrentAgencyID))
            Using rdr As SqlDataReader = SqlHelper.ExecuteReader(ctx, CommandType.Text, sb.ToString, sps.ToArray)

                If rdr.HasRows Then
                    Dim drow As DataRow
                    Dim sCoName As String = String.Empty
                    Do While rdr.Read
                        drow = _dsP.Tables("PaymentInfo").NewRow
                        ' -1 in EODid and Reportid marks a row read live from paymentInfo; the
                        ' stored-report overload fills these from tblEODRptPayments instead.
                        drow("EODid") = -1
                        drow("Reportid") = -1
                        drow("paymentid") = rdr("paymentid")
                        drow("ClientID") = rdr("clientid")
                        drow("policyNum") = rdr("policyNum")
                        drow("insuredState") = rdr("insuredState")
                        drow("agencyid") = rdr("agencyid")
                        drow("Agentid") = rdr("agentid")
                        drow("companyid") = rdr("companyid")
                        sCoName = rdr("CoName").ToString
                        ' Maps the zz labels from the three fixed-id branches back to their plain
                        ' names, e.g. zzNSF becomes NSF; real company names pass through
                        ' unchanged.
                        Select Case sCoName
                            Case "zzNSF"
                                sCoName = "NSF"
                            Case "zzReturn Fee"
                                sCoName = "Return Fee"
                            Case "zzTitle Transfer"
                                sCoName = "Title Transfer"
                        End Select
                        drow("CoName") = sCoName
                        drow("payType") = rdr("payType")
                        drow("paymethod") = rdr("paymethod")
                        drow("payAmount") = rdr("payAmount")
                        drow("payfee") = rdr("payfee")
                        drow("paydate") = rdr("paydate")
                        ' The query already turns a missing company website into 'No Website', but
                        ' the fixed-id branches return '', which this test turns into 'No website
                        ' entered'.
                        If IsDBNull(rdr("coWeb")) OrElse String.IsNullOrWhiteSpace(rdr("coweb")) Then
                            drow("coWeb") = "No website entered"
                        Else
                            drow("coWeb") = rdr("coWeb")
                        End If
                        _dsP.Tables("PaymentInfo").Rows.Add(drow)

                    Loop
                End If
            End Using
        Catch ex As Exception
            ' Failures are logged and rethrown, so the caller still sees the error while Finally
            ' releases the context.
            Dim errmsg As String = ex.Message
            Logging.Log("Error in EOD PopulatePaymentsTable " & errmsg)
            Throw
        Finally
            If Not ctx Is Nothing Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Loads live payments for the span from Paydate's day up to the day before the date picker's
    ''' day, for the late-entry comparison. It keeps only the ordinary and tblIOU_UOMe branches of
    ''' the daily load. There is no late-id branch and no fixed-id NSF, title transfer or return fee
    ''' rows, and CoName is copied as returned.
    ''' </summary>
    Private Sub PopulateLatePaymentsTables(ByVal Paydate As Date)

        _dsP.Tables("PaymentInfo").Rows.Clear()

        Dim ctx As Object = Nothing

        ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            Dim CurrentAgencyID As Integer = -1

            If _Agencyreportid > 0 Then 'runing from Reports location
                CurrentAgencyID = _Agencyreportid
            Else
                CurrentAgencyID = modGlobal.currentAgencyLocation.RecordID
            End If

            Dim sb As StringBuilder = New StringBuilder
            Dim sps As List(Of SqlParameter) = New List(Of SqlParameter)

            ' The upper bound comes from DateTimePicker1, not from Paydate. With Paydate 3/1 and
            ' the picker on 3/5, the window is 3/1 00:00 to 3/4 23:59. If the picker's day is not
            ' later than Paydate's day, @paydate2 falls before @paydate and BETWEEN returns no
            ' rows.
            Dim ldate2 As Date = DateTimePicker1.Value

            sb.Clear()
            sb.Append("Select paymentid, clientid,(Select policyNum from clientinfo as c where c.clientid = paymentinfo.clientid) as policyNum ,(Select addressState from clientinfo as c where c.clientid = paymentinfo.clientid) as insuredState,agencyid,agentid,companyid,COALESCE((Select coname from [dbo].[companyInfo] as CI where CI.companyID = paymentInfo.Companyid),'No company Selected') as CoName,paytype,paymethod, payAmount,payfee,paydate,COALESCE((Select coWeb from Companyinfo as CI where CI.Companyid = Paymentinfo.Companyid),'No Website') as CoWeb ")
            sb.Append(" from paymentInfo where payDate between @paydate and @paydate2 and Agencyid = @Agencyid and bdeleted = 0 and void = 0 and payMethod not in ('Check to Company','Card to Company','CC to Company') and  payType not in ('NSF','Title Transfer','Return Fee')")
            '   above added to include any credits or debits to companies not included back on. Another routine for the returns
            sb.Append(" and Paymentid not in  (Select paymentid from [dbo].[tblIOU_UOMe] where [recAgencyID] = @Agencyid and paydate between @paydate and @paydate2)")
            'excludes the client payment to company that were processed as to company
            sb.Append(" union all")
            sb.Append(" Select paymentid, clientid,(Select policyNum from clientinfo as c where c.clientid = paymentinfo.clientid) as policyNum ,(Select addressState from clientinfo as c where c.clientid = paymentinfo.clientid) as insuredState,agencyid,agentid,companyid,COALESCE((Select coname from [dbo].[companyInfo] as CI where CI.companyID = paymentInfo.Companyid),'No company Selected') as CoName,paytype,paymethod, payAmount,payfee,paydate,COALESCE((Select coWeb from Companyinfo as CI where CI.Companyid = Paymentinfo.Companyid),'No Website') as CoWeb from paymentInfo ")
            ' excludes the uome or IOU that thier company does not owe them these are in a seperate financial entry field.
            sb.Append("where Paymentid in  (Select paymentid from [dbo].[tblIOU_UOMe] where [forAgencyID] = @Agencyid and (paydate  between @paydate and @paydate2 and deleted = 0) and payType not in ('NSF','Title Transfer','Return Fee') ) ")
            sps.Clear()
            sps.Add(New SqlParameter("paydate", Paydate.Date))
            sps.Add(New SqlParameter("paydate2", ldate2.Date.AddMinutes(-1)))
            sps.Add(New SqlParameter("Agencyid", CurrentAgencyID))

            Using rdr As SqlDataReader = SqlHelper.ExecuteReader(ctx, CommandType.Text, sb.ToString, sps.ToArray)

                If rdr.HasRows Then
                    Dim drow As DataRow
                    Do While rdr.Read
                        drow = _dsP.Tables("PaymentInfo").NewRow
                        drow("EODid") = -1
                        drow("Reportid") = -1
                        drow("paymentid") = rdr("paymentid")
                        drow("ClientID") = rdr("clientid")
                        drow("policyNum") = rdr("policyNum")
                        drow("insuredState") = rdr("insuredState")
                        drow("agencyid") = rdr("agencyid")
                        drow("Agentid") = rdr("agentid")
                        drow("companyid") = rdr("companyid")
                        drow("CoName") = rdr("CoName")
                        drow("payType") = rdr("payType")
                        drow("paymethod") = rdr("paymethod")
                        drow("payAmount") = rdr("payAmount")
                        drow("payfee") = rdr("payfee")
                        drow("paydate") = rdr("paydate")
                        If IsDBNull(rdr("coWeb")) OrElse String.IsNullOrWhiteSpace(rdr("coweb")) Then
                            drow("coWeb") = "No website entered"
                        Else
                            drow("coWeb") = rdr("coWeb")
                        End If
                        _dsP.Tables("PaymentInfo").Rows.Add(drow)

                    Loop
                End If
            End Using
        Catch ex As Exception
            Dim errmsg As String = ex.Message
            Logging.Log("Error in EOD PopulatePaymentsTable " & errmsg)
            Throw
        Finally
            If Not ctx Is Nothing Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the payment rows saved under one EOD report from tblEODRptPayments, skipping rows
    ''' flagged deleted. EODid and Reportid take the stored row id and report id. policyNum is the
    ''' stored value, while insuredState and CoName are looked up from current client and company
    ''' records. agencyid, Agentid and coWeb are not set here.
    ''' </summary>
    Private Sub PopulatePaymentsTables(ByVal rptid As Integer)

        _dsP.Tables("PaymentInfo").Rows.Clear()

        Dim ctx As Object = Nothing

        ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            Dim sb As StringBuilder = New StringBuilder
            Dim sps As List(Of SqlParameter) = New List(Of SqlParameter)

            sb.Clear()
            sb.Append("Select ID,reportid, paymentid, companyid,clientid,policyNum ,(Select addressState from clientinfo as c where c.clientid = tblEODRptPayments.clientid) as insuredState,COALESCE((Select coname from [dbo].[companyInfo] as CI where CI.companyID = tblEODRptPayments.Companyid),'No company Selected') as CoName,paytype,paymethod, payAmount,payfee,paydate  ")
            sb.Append("  from tblEODRptPayments where reportid = @reportid and deleted = 0 ")
            sps.Clear()
            sps.Add(New SqlParameter("reportid", rptid))
            Using rdr As SqlDataReader = SqlHelper.ExecuteReader(ctx, CommandType.Text, sb.ToString, sps.ToArray)

                If rdr.HasRows Then
                    Dim drow As DataRow
                    Do While rdr.Read
                        drow = _dsP.Tables("PaymentInfo").NewRow
                        drow("EODid") = rdr("ID")
                        drow("Reportid") = rdr("reportid")
                        drow("paymentid") = rdr("paymentid")
                        drow("companyid") = rdr("companyid")
                        drow("ClientID") = rdr("clientid")
                        drow("policyNum") = rdr("policyNum")
                        drow("insuredState") = rdr("insuredState")
                        drow("CoName") = rdr("CoName")
                        drow("paytype") = rdr("payType")
                        drow("paymethod") = rdr("paymethod")
                        drow("payAmount") = rdr("payAmount")
                        drow("payfee") = rdr("payfee")
                        drow("paydate") = rdr("paydate")
                        _dsP.Tables("PaymentInfo").Rows.Add(drow)
                    Loop
                End If
            End Using
        Catch ex As Exception
            Dim errmsg As String = ex.Message
            Logging.Log("Error in EOD PopulatePaymentsTable " & errmsg)
            Throw
        Finally
            If Not ctx Is Nothing Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Returns the id and date of the agency's EOD report with the latest reportdate as a pair.
    ''' With no report, the pair keeps its default of key 0 and date 1/1/0001, which
    ''' CheckForLatePayments treats as having no previous date.
    ''' </summary>
    Private Function GetPreviousReportid(agencyid As Integer, reportdate As Date) As KeyValuePair(Of Integer, Date)

        Dim Reportid As KeyValuePair(Of Integer, Date)
        Dim ctx As Object = Nothing

        ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            Dim sb As StringBuilder = New StringBuilder
            Dim sps As List(Of SqlParameter) = New List(Of SqlParameter)

            sb.Clear()
            sb.Append("Select top 1 reportid, reportdate  from [dbo].[tblEODReports] where agencyid = @agencyid order by reportdate desc")
            sps.Clear()

            sps.Add(New SqlParameter("agencyid", agencyid))
            Using rdr As SqlDataReader = SqlHelper.ExecuteReader(ctx, CommandType.Text, sb.ToString, sps.ToArray)

                If rdr.HasRows Then
                    ' TOP 1 means this loop runs at most once.
                    Do While rdr.Read

                        Reportid = New KeyValuePair(Of Integer, Date)(rdr("reportid"), rdr("reportdate"))
                    Loop
                End If
            End Using
            Return Reportid
        Catch ex As Exception
            Dim errmsg As String = ex.Message
            Logging.Log("Error in EOD Get Previous Reportid " & errmsg)
            Throw
        Finally
            If Not ctx Is Nothing Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try

    End Function

#End Region

#Region "Display"

    ''' <summary>
    ''' Refills PaymentInfo from the saved report and copies it into the first child template of
    ''' rgvMoneyin. Values are added by position, so this order must match the child template's
    ''' column order; changing either side alone shifts values into the wrong columns.
    ''' </summary>
    Private Sub UpdateChildTemplate(ByVal Rptid As Integer)

        PopulatePaymentsTables(Rptid)

        ''Populate the master view with data and create collection for the Childview using the datarow within the DataTable of the primary table
        Dim dt As DataTable = _dsP.Tables("PaymentInfo")

        rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates(0).Rows.Clear()
        For Each rw As DataRow In dt.Rows
            rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates(0).Rows.Add(rw("EODid"), rw("Reportid"), rw("Companyid"), rw("paymentid"), rw("clientid"), rw("PolicyNum"), rw("insuredState"), rw("payType"), rw("PayMethod"), rw("payAmount"), rw("payFee"), rw("paydate"))
        Next

    End Sub

    ''' <summary>
    ''' Shows lblReportChanged when any payment row of the report is flagged deleted. It only ever
    ''' shows the label and never hides it. A failure is logged but not rethrown, so the label stays
    ''' as it was.
    ''' </summary>
    Private Sub CheckforChanges(Rptid As Integer)

        Dim ctx As Object = Nothing

        ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Try
            Dim sb As StringBuilder = New StringBuilder
            Dim sps As List(Of SqlParameter) = New List(Of SqlParameter)

            sb.Append("Select count(*) from [tblEODRptPayments] where deleted = 1 and reportid = @reportid")
            Dim sSql As String = sb.ToString()
            sps.Clear()
            sps.Add(New SqlParameter("reportid", Rptid))
            Dim Delcount As Integer = SqlHelper.ExecuteScalar(ctx, CommandType.Text, sb.ToString, sps.ToArray)
            If Delcount > 0 Then
                lblReportChanged.Visible = True
                lblReportChanged.BringToFront()
            End If

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            Logging.Log("Error in EOD LoadGrid(integer) " & errmsg)
        Finally
            If Not ctx Is Nothing Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Counts the report's agency fee rows that are not flagged deleted and shows lblReportChanged
    ''' if there is at least one; the count is returned either way. On a failure the error is logged
    ''' and the function ends without reaching Return, so the caller gets 0.
    ''' </summary>
    Private Function CheckforAfeeChanges(Rptid As Integer) As Integer
        Dim ctx As Object = Nothing
        ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
        Dim Delcount As Integer = 0
        Try
            Dim sb As StringBuilder = New StringBuilder
            Dim sps As List(Of SqlParameter) = New List(Of SqlParameter)
            sb.Append("Select count(*) from [tblEODAgencyFees] where deleted = 0 and reportid = @reportid")
            Dim sSql As String = sb.ToString()
            sps.Clear()
            sps.Add(New SqlParameter("reportid", Rptid))
            Delcount = SqlHelper.ExecuteScalar(ctx, CommandType.Text, sb.ToString, sps.ToArray)
            If Delcount > 0 Then
                lblReportChanged.Visible = True
                lblReportChanged.BringToFront()
            End If
            Return Delcount
        Catch ex As Exception
            Dim errmsg As String = ex.Message
            Logging.Log("Error in EOD LoadGrid(integer) " & errmsg)
        Finally
            If Not ctx Is Nothing Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try

    End Function
#End Region

#Region "Late Entries "

    ''' <summary>
    ''' Finds the payments in the span since the last EOD report that were not saved into that
    ''' report. It returns their ids as a comma list such as "11,12", or "-1" when there are none,
    ''' which is the form the latepayments argument of PopulatePaymentsTables parses.
    ''' </summary>
    Private Function CheckForLatePayments(Agencyid As Integer) As String
        'Check to see if there are any late entries
        'Ther are two situations one is when there is no end of day for more than one day. the other is when the reconciliation is saved more than one day after.

        If _Agencyreportid = -1 Then _Agencyreportid = modGlobal.currentAgencyLocation.RecordID
        ' The line above stores the current location in _Agencyreportid when it is -1, and the
        ' later populate calls in this class then use that value.
        Dim ilstLatePaymentIDs As New List(Of Integer)
        Dim reportpayments As KeyValuePair(Of Integer, Date)
        Dim sbpayments As New StringBuilder
        Dim lstCurrentPaymentids As New List(Of Integer)
        Dim lstAutoPaymentids As New List(Of Integer)
        ' When no earlier report exists, the start date is the day before the picker date.
        Dim Reportdate As Date = DateTimePicker1.Value.AddDays(-1)
        Dim PrevReportID As Integer = -1

        reportpayments = GetPreviousReportid(Agencyid, Reportdate.Date)
        PrevReportID = reportpayments.Key
        ' A real report date replaces the default. The empty pair from GetPreviousReportid has
        ' date 1/1/0001, which fails the 1/1/1900 test, so the picker-minus-one date stays.
        If Not IsDBNull(reportpayments.Value) AndAlso reportpayments.Value > CDate("1/1/1900") Then
            Reportdate = reportpayments.Value
        End If

        ' Both loads write the same PaymentInfo table and each clears it, so the ids are copied
        ' out after each load before the next one runs. Afterwards the table holds the previous
        ' report's stored rows, not the live ones.
        PopulateLatePaymentsTables(Reportdate) 'populate using the last end of day date, EOD date to the payment date
        For Each rw As DataRow In _dsP.Tables("PaymentInfo").Rows
            lstCurrentPaymentids.Add(rw("Paymentid"))
        Next
        PopulatePaymentsTables(PrevReportID)
        For Each rw As DataRow In _dsP.Tables("PaymentInfo").Rows
            lstAutoPaymentids.Add(rw("Paymentid"))
        Next

        ' Example: the previous report is dated 3/1 and stores payment 10, and the picker is on
        ' 3/5. The live load over 3/1 00:00 to 3/4 23:59 finds 10, 11 and 12, so the late list is
        ' 11 and 12. Except also drops repeated ids.
        ilstLatePaymentIDs = lstCurrentPaymentids.Except(lstAutoPaymentids).ToList
        If ilstLatePaymentIDs.Count = 0 Then
            ' -1 guarantees at least one item, which keeps the trailing-comma removal below in
            ' range and the later SQL IN list non-empty.
            ilstLatePaymentIDs.Add(-1)
        End If
        For Each pid In ilstLatePaymentIDs
            sbpayments.Append(pid.ToString & ",")
        Next
        sbpayments.Remove(sbpayments.Length - 1, 1) 'remove the last comma


        Return sbpayments.ToString

    End Function
#End Region

End Class
