' Builds a report of received payments or written checks as an HTML file, using the columns listed
' in List2. A SELECT is assembled from List2, with sorting and grouping columns matched against
' cboSort and cboGroup, and the dated FROM/WHERE part is kept as a base query. datQuery then
' supplies one master row per account, company, payment method, payee or agent, as chosen by
' optDate. For each master row the base query is narrowed to that value and run through datOther.
' Detail rows are written to out.htm with SUBTOTAL rows at group breaks, an overall total row and
' optional itemized fee columns read through datAdo1, and datQuery's own RecordSource is restored
' afterwards.
Option Strict Off
Option Explicit On
Imports iFormControls
Partial Friend Class frmCustom
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything happens in one pass that writes straight to file number 1. The bSum, sHead and
    ''' three total arrays are declared with bounds 0 to 100, so output field positions and fee
    ''' types must stay within 101 entries.
    ''' </summary>
    Private Sub MakePayment()
        Dim strSQL As String
        Dim sSortOr As String = ""
        Dim sSortBy As String = ""
        ' iCount is reused as the List2 index while the SQL is built, and later as the fee-type
        ' index. iCount2 is the field position in the detail recordset that a List2 entry ends up
        ' at.
        Dim iCount, iCount2 As Short
        ' bSum(n) is True when field n of the detail recordset is a money column. Such a column is
        ' formatted as currency and added into the running totals.
        Dim bSum(100) As Boolean
        ' Set when "Itemized Fees" is listed; this makes every fee type in feeTypes appear as an
        ' extra column.
        Dim iFeeTotals As Boolean = False
        ' Stays True unless "Payment Fee" is listed. When False, the per-fee columns are printed
        ' just before the Total Fee column; when True, they follow the field at position i.
        Dim bDetailTotals As Boolean
        ' List2 position of "Itemized Fees", or 0 while it has not been seen. A nonzero value also
        ' changes how list positions map onto field positions in the loop below.
        Dim i As Short
        ' Fee names in the order their header cells were printed, so each payment's fee amounts
        ' can be lined up under the right header.
        Dim sHead(100) As String
        ' iFeeCount is how many fee types were read; allFee is the field position next to which
        ' the fee columns sit.
        Dim iFeeCount, allFee As Short
        ' Adding times to the picked dates makes the range run from midnight of the start day to
        ' 23:59:00 of the end day.
        Dim sStartDate As String = txtStartDate.Value & " 00:00:00"
        Dim sEndDate As String = txtEndDate.Value & " 23:59:00"

        bDetailTotals = True

        ' In payments mode paymentID is always field 0. The fee lookup needs it, and every header,
        ' row and total loop starts at 1 in that mode so it is never shown.
        If optSubType(0).Checked Then
            strSQL = "Select paymentID, "
        Else
            strSQL = "Select "
        End If

        ' Maps each listed column to a field position. Example in payments mode with List2 =
        ' Client Name, Itemized Fees, Payment Amount: Client gets iCount2 1, Itemized Fees gets 2
        ' and sets i to 1, Amount then gets iCount2 2, giving fields paymentID=0, Client=1,
        ' Amount=2.
        For iCount = 0 To List2.Items.Count - 1
            If i > 0 Then
                iCount2 = iCount
            Else
                iCount2 = iCount + 1
            End If

            ' Check mode has no leading paymentID field, so list position and field position are
            ' the same.
            If Not optSubType(0).Checked Then
                iCount2 = iCount
            End If

            ' Cleared first so that a position reused after "Itemized Fees" only stays True if the
            ' entry now at that position is a money column.
            bSum(iCount2) = False

            ' Each branch appends one column, and its alias becomes the header text through
            ' Fields.Name. A branch also records the sort key when the entry matches cboSort and
            ' the group key when it matches cboGroup. If several entries match, the last one wins.
            If List2.Items(iCount) = "Client Name" Then
                strSQL = strSQL & " applicantName as [Client] , "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [applicantName] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [applicantName], "
                End If
            ElseIf List2.Items(iCount) = "Company Name" Then
                strSQL = strSQL & " coName as [Company], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [coName] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [coName], "
                End If
            ElseIf List2.Items(iCount) = "Policy Number" Then
                strSQL = strSQL & " policyNum as [Policy#], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [policyNum] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [policyNum], "
                End If
            ElseIf List2.Items(iCount) = "Account" Then
                ' The account column has a different name in each source: payType in paymentInfo,
                ' Account in the check query.
                If optSubType(0).Checked Then
                    strSQL = strSQL & " payType as [Account], "
                    If cboSort.Text = List2.Items(iCount) Then
                        sSortBy = " [payType] "
                    End If
                    If cboGroup.Text = List2.Items(iCount) Then
                        sSortOr = " [payType], "
                    End If
                Else
                    strSQL = strSQL & " Account, "
                    If cboSort.Text = List2.Items(iCount) Then
                        sSortBy = " [Account] "
                    End If
                    If cboGroup.Text = List2.Items(iCount) Then
                        sSortOr = " [Account], "
                    End If
                End If
            ElseIf List2.Items(iCount) = "Payment Date" Then
                strSQL = strSQL & " payDate as [Date], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [payDate] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [payDate], "
                End If
            ElseIf List2.Items(iCount) = "Payment Receipt No" Then
                strSQL = strSQL & " paymentID as [Receipt#], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [paymentID] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [paymentID], "
                End If
            ElseIf List2.Items(iCount) = "Payment Received From" Then
                strSQL = strSQL & " payName as [Payor], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [payName] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [payName], "
                End If
            ElseIf List2.Items(iCount) = "Agent" Then
                strSQL = strSQL & " agentName as [Agent], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [agentName] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [agentName], "
                End If
            ElseIf List2.Items(iCount) = "Payment Method" Then
                strSQL = strSQL & " payMethod as [Method], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [payMethod] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [payMethod], "
                End If
            ElseIf List2.Items(iCount) = "Payment Fee" Then
                ' Besides being summed, the Payment Fee column sets bDetailTotals to False, which
                ' moves the fee breakdown to just before the Total Fee cells.
                bSum(iCount2) = True
                strSQL = strSQL & " payFee as [Total Fee], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [payFee] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [payFee], "
                End If
                bDetailTotals = False
            ElseIf List2.Items(iCount) = "Payment Amount" Then
                bSum(iCount2) = True
                strSQL = strSQL & " payAmount as [Amount] , "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [payAmount] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [payAmount], "
                End If
            ElseIf List2.Items(iCount) = "Payment Total" Then
                bSum(iCount2) = True
                strSQL = strSQL & " payTotal as [Total], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [payTotal] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [payTotal], "
                End If
            ElseIf List2.Items(iCount) = "Amount Paid" Then
                bSum(iCount2) = True
                strSQL = strSQL & " payPaid as [Paid], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [payPaid] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [payPaid], "
                End If
            ElseIf List2.Items(iCount) = "Balance" Then
                bSum(iCount2) = True
                strSQL = strSQL & " payBalance as [Balance], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [payBalance] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [payBalance], "
                End If
            ElseIf List2.Items(iCount) = "Payment Notes" Then
                strSQL = strSQL & " payNotes as [Memo], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [payNotes] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [payNotes], "
                End If
            ElseIf List2.Items(iCount) = "Paid by Check Num" Then
                strSQL = strSQL & " checkNum as [Check#], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [checkNum] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [checkNum], "
                End If
            ElseIf List2.Items(iCount) = "Payment Voided" Then
                strSQL = strSQL & " void as [Voided], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [void] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [void], "
                End If
            ElseIf List2.Items(iCount) = "Payment NSF" Then
                strSQL = strSQL & " NSF, "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [NSF] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [NSF], "
                End If
            ElseIf List2.Items(iCount) = "Sent to Company" Then
                strSQL = strSQL & " SentCo as [Sent], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [sentCo] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [sentCo], "
                End If
            ElseIf List2.Items(iCount) = "Itemized Fees" Then
                ' Itemized Fees adds no SQL column. It only records its own list position in i and
                ' turns fee columns on, so the breakdown is inserted after the field at that
                ' position.
                i = iCount
                iFeeTotals = True
            ElseIf List2.Items(iCount) = "Check Date" Then
                strSQL = strSQL & " checkDate as [Date] , "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [checkDate] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [checkDate], "
                End If
            ElseIf List2.Items(iCount) = "Check Paid To" Then
                strSQL = strSQL & " payTo as [Payee] , "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [payTo] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [payTo], "
                End If
            ElseIf List2.Items(iCount) = "Check Amount" Then
                ' Check Amount is the only summed column in the writeCheck branch set.
                bSum(iCount2) = True
                strSQL = strSQL & " Amount, "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [amount] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [amount], "
                End If
            ElseIf List2.Items(iCount) = "Check Memo" Then
                ' memo is qualified by writeCheck, while the sort and group keys use the bare
                ' [memo].
                strSQL = strSQL & " [writecheck].[memo], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [memo] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [memo], "
                End If
            ElseIf List2.Items(iCount) = "Bank Account" Then
                ' The bank account name comes from the LEFT JOIN on BankAccounts that both FROM
                ' clauses add, so rows without a bank still appear.
                strSQL = strSQL & " BankAccounts.accName as [Bank Account], "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " BankAccounts.accName "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " BankAccounts.accName, "
                End If
            ElseIf List2.Items(iCount) = "Agency Check Num" Then
                strSQL = strSQL & " checkNum as [Check#] , "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [checkNum] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [checkNum], "
                End If
            ElseIf List2.Items(iCount) = "Check Printed" Then
                strSQL = strSQL & " Printed, "
                If cboSort.Text = List2.Items(iCount) Then
                    sSortBy = " [printed] "
                End If
                If cboGroup.Text = List2.Items(iCount) Then
                    sSortOr = " [printed], "
                End If
            End If
        Next iCount
        ' The chosen location is read as an AgencyLocation. Only its RecordID is used, and only
        ' when Check1 limits a payments report.
        Dim xLoc As AgencyLocation
        xLoc = CType(cboLoc.SelectedItem, AgencyLocation)

        ' Every column branch ends with ", ", so two characters are cut to end the column list
        ' cleanly.
        strSQL = Microsoft.VisualBasic.Left(strSQL, Len(strSQL) - 2)

        ' Option 0 reads paymentInfo joined to agent, client and company, and skips rows flagged
        ' deleted. Option 1 reads writeCheck joined through clientInfo. Both keep only rows whose
        ' companyInfo.Deleted is 0 and whose date lies in the range.
        If optSubType(0).Checked Then
            strSQL = strSQL & " FROM companyInfo WITH (nolock) RIGHT JOIN (clientInfo WITH (nolock) RIGHT JOIN (agentInfo WITH (nolock) RIGHT JOIN paymentInfo WITH (nolock) ON agentInfo.agentID = paymentInfo.AgentID) ON clientInfo.clientID = paymentInfo.ClientID) ON companyInfo.companyID = clientInfo.companyID LEFT JOIN BankAccounts WITH (NOLOCK) ON PaymentInfo.bankID = BankAccounts.bankID where  companyInfo.Deleted = 0 AND paymentInfo.bDeleted = 0 AND  payDate >= " + d + sStartDate + d + " and payDate <= " + d + sEndDate + d + " "
        ElseIf optSubType(1).Checked Then
            strSQL = strSQL & " FROM companyInfo WITH (nolock) RIGHT JOIN (agentInfo WITH (nolock) RIGHT JOIN (clientInfo WITH (nolock) INNER JOIN writeCheck WITH (nolock) ON clientInfo.clientID = writeCheck.clientID) ON agentInfo.agentID = clientInfo.agentID) ON companyInfo.companyID = clientInfo.companyID LEFT JOIN BankAccounts WITH (NOLOCK) ON writeCheck.bankID = BankAccounts.bankID where companyInfo.Deleted = 0 AND checkDate >= " + d + sStartDate + d + " and checkDate <= " + d + sEndDate + d + " "
        End If

        ' With Check2 ticked, only voided rows are kept.
        If Check2.CheckState Then
            strSQL = strSQL & " and void <> 0 "
        End If
        ' The location filter is applied only to received payments, not to checks.
        If optSubType(0).Checked And Check1.CheckState Then
            strSQL = strSQL & " and paymentInfo.agencyID = " & xLoc.RecordID
        End If

        ' The base query is kept here because strSQL is rebuilt for every master row below.
        Dim strSaveSQL As String
        strSaveSQL = strSQL
        ' Output mode replaces any out.htm left from an earlier run in the application folder.
        FileOpen(1, My.Application.Info.DirectoryPath + "\out.htm", OpenMode.Output)

        PrintLine(1, "<html>")
        PrintLine(1, "<style>")
        PrintLine(1, "body         { font-family: Arial; font-size: 9.5pt }")
        PrintLine(1, "table        { font-family: Arial; font-size: 9.5pt }")
        PrintLine(1, "td           { font-family: Arial; font-size: 9.5pt }")
        PrintLine(1, "</style>")
        PrintLine(1, "<body>")
        PrintLine(1, "<table width=""100%"">")
        PrintLine(1, "<tr>")
        ' The colspan is taken from whatever datQuery has loaded at this moment, before its
        ' RecordSource is changed below.
        PrintLine(1, "<td width=""100%"" colspan=""" & datQuery.RecordSet.FieldCount & """>")
        PrintLine(1, "<p align=""right"">Today's Date: " & LocalTime.Date & "</p>")
        PrintLine(1, "</td>")
        PrintLine(1, "</tr>")
        PrintLine(1, "<td width=""100%""  colspan=""" & datQuery.RecordSet.FieldCount & """>")
        PrintLine(1, "<p align=""Center""><b><font face=""Arial"" size=""4"" color=""#3A6EA5"">Payments Report</font></p></b>")
        PrintLine(1, "</td>")
        PrintLine(1, "</tr>")
        PrintLine(1, "<tr>")
        PrintLine(1, "<td width=""100%""  colspan=""" & datQuery.RecordSet.FieldCount & """>")
        If optSubType(0).Checked Then
            PrintLine(1, "This Report lists Payments received in your office.")
        ElseIf optSubType(1).Checked Then
            PrintLine(1, "This Report lists Checks written from your office.")
        Else
            PrintLine(1, "This Report lists both Payments received and Checks written.")
        End If
        ' The location line follows Check1 alone, while the SQL filter also needs option 0.
        If Check1.CheckState Then
            PrintLine(1, "This Report lists tranascations done only at " & cboLoc.Text & " location.")
        Else
            PrintLine(1, "This Report lists tranascations done at all locations.")
        End If

        Dim sField As String
        ' optDate decides what each master group is: account, insurance company, payment method,
        ' payee or agent. List3 holds the chosen value or "All".
        If optDate(0).Checked Then
            PrintLine(1, "<br>Report based on <b>" & List3.Text & " Account</b>")
            sField = "payType"
        ElseIf optDate(1).Checked Then
            PrintLine(1, "<br>Report based on <b>" & List3.Text & " Insurance Company</b>")
            sField = "coName"
        ElseIf optDate(2).Checked Then
            PrintLine(1, "<br>Report based on <b>" & List3.Text & " Payment Method</b>")
            sField = "payMethod"
        ElseIf optDate(3).Checked Then
            PrintLine(1, "<br>Report based on <b>Payee: " & List3.Text & "</b>")
            sField = "payTo"
        ElseIf optDate(4).Checked Then
            sField = "agentName"
            If List3.Text = "All" Then
                PrintLine(1, "<br>Report based on <b>All Agents</b>")
            Else
                PrintLine(1, "<br>Report based on payments processed by <b>" & List3.Text & " </b>")
            End If
        End If

        PrintLine(1, "<br>Report Dates: From " & txtStartDate.Value & " to " & txtEndDate.Value & "<br>")
        PrintLine(1, "</td>")
        PrintLine(1, "</tr>")
        PrintLine(1, "</table>")
        PrintLine(1, "<br>")

        ' Saved so the form's own master query can be put back once the report is written.
        Dim strMasterSQL As String
        strMasterSQL = datQuery.RecordSource

        ' A specific List3 value narrows datQuery to that single value. With "All", datQuery keeps
        ' the query it already holds, and that query supplies the master rows.
        If List3.Text <> "All" Then
            If optDate(0).Checked Then
                datQuery.RecordSource = "select * from Accounts WITH (nolock) where account = '" & fixApostrophe(List3.Text) & "'"
            ElseIf optDate(1).Checked Then
                datQuery.RecordSource = "select * from companyInfo WITH (nolock) where  companyInfo.Deleted = 0 AND coName = '" & fixApostrophe(List3.Text) & "'"
            ElseIf optDate(2).Checked Then
                datQuery.RecordSource = "select * from paymentInfo WITH (nolock) where payMethod = '" & fixApostrophe(List3.Text) & "'"
            ElseIf optDate(3).Checked Then
                datQuery.RecordSource = "select distinct payTo from writeCheck WITH (nolock) where payTo = '" & fixApostrophe(List3.Text) & "'"
            ElseIf optDate(4).Checked Then
                datQuery.RecordSource = "select agentName from agentInfo WITH (nolock) where agentName = '" & fixApostrophe(List3.Text) & "'"
            End If

        End If

        ' Runs the master query. Each of its rows produces one report section.
        datQuery.Refresh2()
        ' rGrandTotal holds per-field sums for the whole section, and rModified holds the same
        ' since the last SUBTOTAL. rGroupTotal is indexed by fee position, not field position, and
        ' sums itemized fee amounts.
        Dim rGrandTotal(100), rGroupTotal(100), rModified(100) As Double
        ' Group-column value of the previous detail row. It starts empty, so no SUBTOTAL is
        ' written before the first row.
        Dim sMaster As String = ""

        While Not datQuery.RecordSet.EOF

            ' Builds the extra WHERE term for this master value. The account filter uses payType
            ' for payments and account for checks, matching the column names chosen above.
            If optDate(0).Checked Then
                If optSubType(0).Checked Then
                    strSQL = " payType = '" & fixApostrophe(datQuery.RecordSet("Account").Value) & "' "
                Else
                    strSQL = " account = '" & fixApostrophe(datQuery.RecordSet("Account").Value) & "' "
                End If
                PrintLine(1, "<br><b>Account: " & datQuery.RecordSet("Account").Value & "</b>")
            ElseIf optDate(1).Checked Then
                strSQL = " coName = '" & fixApostrophe(datQuery.RecordSet("coName").Value) & "' "
                PrintLine(1, "<br><b>Insurance Company: " & datQuery.RecordSet("coName").Value & "</b>")
            ElseIf optDate(2).Checked Then
                strSQL = " payMethod = '" & fixApostrophe(datQuery.RecordSet("payMethod").Value) & "' "
                PrintLine(1, "<br><b>Payment Method: " & datQuery.RecordSet("payMethod").Value & "</b>")
            ElseIf optDate(3).Checked Then
                strSQL = " payTo = '" & fixApostrophe(datQuery.RecordSet("payTo").Value) & "' "
                PrintLine(1, "<br><b>Payee: " & datQuery.RecordSet("payTo").Value & "</b>")
            ElseIf optDate(4).Checked Then
                strSQL = " agentName = '" & fixApostrophe(datQuery.RecordSet("agentName").Value) & "' "
                PrintLine(1, "<br><b>Agent: " & datQuery.RecordSet("agentName").Value & "</b>")
            End If

            ' Group index 0 means no grouping, so no group key is put ahead of the sort key.
            If cboGroup.SelectedIndex = 0 Then
                sSortOr = ""
            End If

            ' The base query always ends in a WHERE clause, so the master term can be joined with
            ' And.
            strSQL = strSaveSQL & " And " & strSQL

            ' Example with Agent grouping and Payment Date sorting: the query ends in " ORDER BY
            ' [agentName],  [payDate] ". Rows come out grouped first, which is what the SUBTOTAL
            ' break detection relies on.
            strSQL = strSQL & " ORDER BY " & sSortOr & sSortBy

            ' datAdo1 gets its connection here, before the fee queries below use it.
            datAdo1.ConnectionString = Setup.ServerConfig.ConnectionString
            datOther.RecordSource = strSQL
            datOther.Refresh2()


            ' An empty section prints "None" instead of a table.
            If Not datOther.RecordSet.EOF Then
                With datOther.RecordSet
                    PrintLine(1, "<table border=""1"" cellpadding=""0"" cellspacing=""0"" style=""border-collapse: collapse"" bordercolor=""#111111"" >")
                    PrintLine(1, "<font size = ""10pt"">")
                    ' Header row. Field names come from the column aliases, and the fee headers
                    ' are inserted either after or before a field's own header depending on
                    ' bDetailTotals.
                    For iCount2 = IIf(optSubType(0).Checked, 1, 0) To .FieldCount - 1
                        If bDetailTotals Then
                            PrintLine(1, "    <td bgcolor=""#99CCFF""><center><b>&nbsp;" & .Fields(iCount2).Name & "&nbsp;</b><center></td>")
                        End If

                        ' And binds tighter than Or. The fee block fires either at the Total Fee
                        ' field, or at field i when Payment Fee is not listed.
                        If .Fields(iCount2).Name = "Total Fee" And iFeeTotals Or (bDetailTotals And iFeeTotals And iCount2 = i) Then
                            allFee = iCount2
                            ' Fee types are read in Fee order. The per-payment FeeValues query
                            ' uses the same order so both lists can be walked together.
                            datAdo1.RecordSource = "Select Fee from feeTypes WITH (nolock) order by Fee"
                            datAdo1.Refresh2()
                            iCount = 0
                            While Not datAdo1.RecordSet.EOF
                                PrintLine(1, "    <td bgcolor=""#FFFF99""><center><b>&nbsp;" & datAdo1.RecordSet("Fee").Value & "&nbsp;</b></center></td>")
                                sHead(iCount) = datAdo1.RecordSet("Fee").Value
                                iCount = iCount + 1
                                datAdo1.RecordSet.MoveNext()
                            End While
                            iFeeCount = iCount
                        End If

                        If Not bDetailTotals Then
                            PrintLine(1, "    <td bgcolor=""#99CCFF""><center><b>&nbsp;" & .Fields(iCount2).Name & "&nbsp;</b><center></td>")
                        End If

                    Next iCount2
                    PrintLine(1, "  </tr>")

                    ' All totals start at zero for each master section.
                    For iCount2 = 0 To 100
                        rGrandTotal(iCount2) = 0
                        rModified(iCount2) = 0
                        rGroupTotal(iCount2) = 0
                    Next

                    ' Combo index n groups on field n: iScroll is n - 1, and the group field is
                    ' read as iScroll + 1. Index 0 is held at 0 so the field read stays valid.
                    Dim iScroll As Short
                    iScroll = cboGroup.SelectedIndex - 1
                    If iScroll < 0 Then
                        iScroll = 0
                    End If

                    Dim iTranCount As Integer
                    iTranCount = 0
                    While Not .EOF
                        PrintLine(1, "  <tr>")

                        ' If the group index reaches past the last field, each row moves it back
                        ' by one.
                        If datOther.RecordSet.FieldCount <= iScroll + 1 Then
                            iScroll = iScroll - 1
                        End If

                        ' A SUBTOTAL row is written before the current row when grouping is on and
                        ' the group field differs from the previous row's value.
                        If sMaster <> "" And cboGroup.SelectedIndex > 0 And .Fields(iScroll + 1).Value.ToString <> sMaster Then
                            PrintLine(1, "    <td>SUBTOTAL</td>")
                            ' Starts one field later than the data rows because the "SUBTOTAL"
                            ' label cell takes the first shown column. rModified is cleared for
                            ' every field so the next group starts from zero.
                            For iCount2 = IIf(optSubType(0).Checked, 2, 1) To .FieldCount - 1
                                If bDetailTotals Then
                                    If bSum(iCount2) Then
                                        PrintLine(1, "    <td nowrap align=""right"">&nbsp;" & Vb6Format(rModified(iCount2), "$###,##0.00") & "&nbsp;&nbsp;</td>")
                                        rModified(iCount2) = 0
                                    Else
                                        PrintLine(1, "    <td></td>")
                                        rModified(iCount2) = 0
                                    End If
                                End If
                                ' Fee cells show rGroupTotal. It is cleared only per master
                                ' section, so these cells hold the running fee sums since that
                                ' section began.
                                If iCount2 = allFee Then
                                    For iCount = 0 To iFeeCount - 1
                                        PrintLine(1, "    <td nowrap align=""right"" bgcolor=""#FFFFCC"">&nbsp;" & Vb6Format(rGroupTotal(iCount), "$###,##0.00") & "&nbsp;&nbsp;</td>")
                                    Next iCount
                                End If
                                If Not bDetailTotals Then
                                    If bSum(iCount2) Then
                                        PrintLine(1, "    <td nowrap align=""right"">&nbsp;" & Vb6Format(rModified(iCount2), "$###,##0.00") & "&nbsp;&nbsp;</td>")
                                        rModified(iCount2) = 0
                                    Else
                                        PrintLine(1, "    <td></td>")
                                        rModified(iCount2) = 0
                                    End If
                                End If
                            Next iCount2
                            PrintLine(1, "  </tr>")

                            ' Two empty full-width rows separate the subtotal from the next group.
                            PrintLine(1, "  <tr><td colspan=" & .FieldCount & "></td></tr>")
                            PrintLine(1, "  <tr><td colspan=" & .FieldCount & "></td></tr>")
                            PrintLine(1, "  <tr>")
                        End If

                        ' Writes one detail row. Cell order matches the header loop: fee cells
                        ' come after or before a field's own cell depending on bDetailTotals.
                        For iCount2 = IIf(optSubType(0).Checked, 1, 0) To .FieldCount - 1

                            If bDetailTotals Then

                                ' Money fields are added to both the section total and the
                                ' since-last-subtotal total before being printed as currency.
                                If bSum(iCount2) Then
                                    rGrandTotal(iCount2) = rGrandTotal(iCount2) + .Fields(iCount2).Value
                                    rModified(iCount2) = rModified(iCount2) + .Fields(iCount2).Value

                                    PrintLine(1, "    <td nowrap align=""right"">&nbsp;" & Vb6Format(.Fields(iCount2).Value, "$###,##0.00") & "&nbsp;&nbsp;</td>")
                                ElseIf IsBoolean(.Fields(iCount2).Name) Then
                                    PrintLine(1, "    <td nowrap>&nbsp;" & IIf(.Fields(iCount2).Value = 0, "No", "Yes") & "&nbsp;</td>")
                                Else
                                    PrintLine(1, "    <td nowrap>&nbsp;" & .Fields(iCount2).Value & "&nbsp;</td>")
                                End If
                            End If
                            If .Fields(iCount2).Name = "Total Fee" And iFeeTotals Or (bDetailTotals And iFeeTotals And iCount2 = i) Then
                                ' Fetches this payment's fee amounts by paymentID. Fee columns can
                                ' therefore only be filled when the detail query has a paymentID
                                ' field.
                                datAdo1.RecordSource = "Select Fee, amount from FeeValues WITH (nolock) where paymentID = " & .Fields("paymentID").Value & " Order by Fee"
                                datAdo1.Refresh2()
                                ' Walks the fee headers and this payment's fees together, both in
                                ' Fee order. Example: headers A, B, C against a payment with only
                                ' B gives a blank cell, B's amount, then a blank cell. Only
                                ' matched amounts move the FeeValues cursor forward and add into
                                ' rGroupTotal.
                                For iCount = 0 To iFeeCount - 1
                                    If datAdo1.RecordSet.EOF Then
                                        PrintLine(1, "    <td nowrap align=""right"" bgcolor=""#FFFFCC"">&nbsp;&nbsp;&nbsp;</td>")
                                    Else
                                        If sHead(iCount) = datAdo1.RecordSet("Fee").Value Then
                                            PrintLine(1, "    <td nowrap align=""right"" bgcolor=""#FFFFCC"">&nbsp;" & Vb6Format(datAdo1.RecordSet("amount").Value, "$###,##0.00") & "&nbsp;&nbsp;</td>")
                                            rGroupTotal(iCount) = rGroupTotal(iCount) + datAdo1.RecordSet("amount").Value
                                            datAdo1.RecordSet.MoveNext()
                                        Else
                                            PrintLine(1, "    <td nowrap align=""right"" bgcolor=""#FFFFCC"">&nbsp;&nbsp;&nbsp;</td>")
                                        End If
                                    End If
                                Next iCount
                            End If

                            If Not bDetailTotals Then
                                If bSum(iCount2) Then
                                    rGrandTotal(iCount2) = rGrandTotal(iCount2) + .Fields(iCount2).Value
                                    rModified(iCount2) = rModified(iCount2) + .Fields(iCount2).Value

                                    PrintLine(1, "    <td nowrap align=""right"">&nbsp;" & Vb6Format(.Fields(iCount2).Value, "$###,##0.00") & "&nbsp;&nbsp;</td>")
                                Else
                                    PrintLine(1, "    <td nowrap>&nbsp;" & .Fields(iCount2).Value & "&nbsp;</td>")
                                End If

                            End If

                        Next iCount2

                        PrintLine(1, "  </tr>")

                        ' Remembers the group value for the next row's break test. A null or empty
                        ' value turns that test off for the next row.
                        If IsDBNull(.Fields(iScroll + 1).Value) Then
                            sMaster = ""
                        Else
                            sMaster = .Fields(iScroll + 1).Value
                        End If

                        ' Counts the detail rows printed in this section for the "Total
                        ' Transactions" line.
                        iTranCount = iTranCount + 1

                        .MoveNext()
                    End While

                    ' The detail query is run again. The code after it only reads FieldCount from
                    ' it.
                    datOther.Refresh2()

                    PrintLine(1, "  <tr>")
                    ' When grouping, the last group's SUBTOTAL has to be written here, because the
                    ' break test inside the loop only fires when a new value appears.
                    If cboGroup.SelectedIndex > 0 Then
                        PrintLine(1, "    <td>SUBTOTAL</td>")

                        For iCount2 = IIf(optSubType(0).Checked, 2, 1) To .FieldCount - 1
                            If bDetailTotals Then
                                If bSum(iCount2) Then
                                    PrintLine(1, "    <td nowrap align=""right"">&nbsp;" & Vb6Format(rModified(iCount2), "$###,##0.00") & "&nbsp;&nbsp;</td>")
                                    rModified(iCount2) = 0
                                Else
                                    PrintLine(1, "    <td></td>")
                                    rModified(iCount2) = 0
                                End If
                            End If
                            If iCount2 = allFee Then
                                For iCount = 0 To iFeeCount - 1
                                    PrintLine(1, "    <td nowrap align=""right"" bgcolor=""#FFFFCC"">&nbsp;" & Vb6Format(rGroupTotal(iCount), "$###,##0.00") & "&nbsp;&nbsp;</td>")
                                Next iCount
                            End If
                            If Not bDetailTotals Then
                                If bSum(iCount2) Then
                                    PrintLine(1, "    <td nowrap align=""right"">&nbsp;" & Vb6Format(rModified(iCount2), "$###,##0.00") & "&nbsp;&nbsp;</td>")
                                    rModified(iCount2) = 0
                                Else
                                    PrintLine(1, "    <td></td>")
                                    rModified(iCount2) = 0
                                End If
                            End If
                        Next iCount2
                        PrintLine(1, "  </tr>")

                        PrintLine(1, "  <tr><td colspan=" & .FieldCount & "></td></tr>")
                        PrintLine(1, "  <tr><td colspan=" & .FieldCount & "></td></tr>")

                        ' The OVERALL TOTAL label takes a row of its own, so the totals below line
                        ' up with the columns from the first shown field.
                        PrintLine(1, "  <tr><td colspan=" & .FieldCount & ">OVERALL TOTAL</td></tr>")
                        PrintLine(1, "  <tr>")
                    End If

                    ' Overall totals use rGrandTotal for money fields and leave other cells empty.
                    ' The fee cells again come from rGroupTotal, the section's full fee sums.
                    For iCount2 = IIf(optSubType(0).Checked, 1, 0) To .FieldCount - 1
                        If bDetailTotals Then
                            If bSum(iCount2) Then
                                PrintLine(1, "    <td nowrap align=""right"">&nbsp;" & Vb6Format(rGrandTotal(iCount2), "$###,##0.00") & "&nbsp;&nbsp;</td>")
                            Else
                                PrintLine(1, "    <td></td>")
                            End If
                        End If
                        If iCount2 = allFee Then
                            For iCount = 0 To iFeeCount - 1
                                PrintLine(1, "    <td nowrap align=""right"" bgcolor=""#FFFFCC"">&nbsp;" & Vb6Format(rGroupTotal(iCount), "$###,##0.00") & "&nbsp;&nbsp;</td>")
                            Next iCount
                        End If
                        If Not bDetailTotals Then
                            If bSum(iCount2) Then
                                PrintLine(1, "    <td nowrap align=""right"">&nbsp;" & Vb6Format(rGrandTotal(iCount2), "$###,##0.00") & "&nbsp;&nbsp;</td>")
                            Else
                                PrintLine(1, "    <td></td>")
                            End If
                        End If

                    Next iCount2
                    PrintLine(1, "  </tr>")

                    PrintLine(1, "  </tr>")
                    PrintLine(1, "</font>")
                    PrintLine(1, "</table>")

                    ' iTranCount counts detail rows only, not subtotal or spacer rows.
                    PrintLine(1, "Total Transactions: " & iTranCount & "<br><br>")

                End With


            Else
                PrintLine(1, "<br>None<br><br>")
            End If

            ' Moves on to the next master value. The detail table, totals and count are rebuilt
            ' for it.
            datQuery.RecordSet.MoveNext()

        End While

        PrintLine(1, "<br><br>")
        PrintLine(1, "</body>")
        PrintLine(1, "</html>")

        ' The file must be closed before out.htm is opened elsewhere. datQuery then gets its saved
        ' RecordSource back and is refreshed, so the form shows what it held before the report
        ' ran.
        FileClose(1)
        datQuery.RecordSource = strMasterSQL
        datQuery.Refresh2()


    End Sub
End Class
