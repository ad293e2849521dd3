' Posts monthly commission records for policies whose payment due day fell since the last run
' recorded in CommFollowUp, then moves that marker to today. PostMonthlyCommission reads the last
' follow-up date and builds a day-of-month IN list and a company filter from cached companies that
' have a commission basis. For each matching policy it saves an agency commission, plus one per
' assigned agent with a nonzero percent, through SaveWebservice. IsDemo reads the agencyInfo demo
' flag and copies it into dbIsDemo.
Imports System.Deployment.Application
Imports InsurancePro.Setup
Imports ITCDAL.MeetingsDAL
Imports InsurancePro.Tools
Imports InsurancePro.Tasking


Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub PostMonthlyCommission()
        Dim datQuery As New IPDataControls.IPDataSet With {.ConnectionString = ServerConfig.ConnectionString}

        Dim datConsume As New IPDataControls.IPDataSet With {.ConnectionString = ServerConfig.ConnectionString}

        ' The newest FollowDate marks the last day already processed, so only the due days after
        ' it are gathered below.
        Dim dteLastDate As Date = CType(Global.SqlHelper.ExecuteScalar(ServerConfig.ConnectionString, CommandType.Text, "SELECT TOP 1 FollowDate FROM CommFollowUp WITH (nolock) ORDER BY FollowDate DESC"), Date)

        'if lastdate = currentdate, then no need to process
        If dteLastDate.Date = LocalTime().Date Then Exit Sub

        Dim lstActive As New List(Of Company)
        'query only these companies, this will eliminate unnecessary clients from the recordset
        For Each o As Company In gCache.Companies.Where(Function(x) x.commBase <> CommissionBasis.None)
            lstActive.Add(o)
        Next

        Dim companies = lstActive.ToArray()
        ' Leaving here skips the CommFollowUp update at the end, so the same range of days is
        ' tried again on the next run.
        If companies Is Nothing OrElse companies.Count < 1 Then Exit Sub

        'get num days in month
        Dim intDaysinMonth As Integer = Date.DaysInMonth(LocalTime.Date.Year, LocalTime.Date.Month)

        'get total days between current date and lastdate
        Dim stbx As New System.Text.StringBuilder
        ' Lists one day-of-month per day elapsed, counting back from today, so the last processed
        ' day is left out. If the last date is the 3rd and today is the 6th, the gap is 3 and the
        ' list is "6,5,4". If the last date is Jan 30 and today is Feb 2, the list is "2,1,31".
        Dim lngDaysbtwn As Integer = Math.Abs(dteLastDate.Date.Subtract(LocalTime.Date).Days)
        For i As Integer = 0 To lngDaysbtwn - 1
            stbx.Append(String.Format("{0},", LocalTime.Date.AddDays(i * -1).Day))
        Next
        ' Drops the trailing comma. The builder is never empty here because the same-day case
        ' already exited, so the gap is at least 1.
        Dim strInClause As String = stbx.ToString.Substring(0, stbx.Length - 1)

        Dim commissionQry As New System.Text.StringBuilder("SELECT clientID, pmtDueDay, companyID, premium, agencyCommission, monthlyPayment, agentID, agentID2 FROM clientInfo WITH (nolock) WHERE (clientinfo.deleted = 0 or clientinfo.Deleted is Null) and pmtDueDay IN (" & strInClause & ") AND (quoteStatus = 'New Business' OR quoteStatus = 'Active' OR quoteStatus = 'Renewal' OR quoteStatus='Rewrite' OR quoteStatus='Reinstate') AND pmttype <> 3 AND (")

        ' isFirst is False until the first company is written, so " OR" is placed only before the
        ' second and later terms. Companies 4 and 9 give "( companyID = 4  OR companyID = 9 )".
        Dim isFirst As Boolean = False
        For Each c In companies
            If isFirst Then
                commissionQry.Append(" OR")
            Else
                isFirst = True
            End If
            commissionQry.Append(" companyID = " & c.CompanyID & " ")
        Next
        commissionQry.Append(")")

        datQuery.RecordSource = commissionQry.ToString()
        datQuery.Refresh2()

        datConsume.RecordSource = "SELECT * FROM Commissions WITH (nolock) WHERE 0 = 1"
        datConsume.Refresh2()

        'create commissions
        Dim rs = datQuery.RecordSet
        Dim date1 As Date
        Dim comm1 As Commission
        Do Until rs.EOF

            ' Picks the commission date and keeps the current time of day. A due day past the
            ' month's length is clamped to the last day, so 31 becomes the 30th in a 30-day month.
            ' A due day on or before today stays in this month. A later day falls in the previous
            ' month: on May 2, a due day of 30 gives April 30.
            If rs("pmtDueDay") > intDaysinMonth Then
                date1 = New Date(LocalTime.Date.Year, LocalTime.Date.Month, intDaysinMonth, LocalTime.Hour, LocalTime.Minute, LocalTime.Second)
            ElseIf rs("pmtDueDay") <= LocalTime.Date.Day Then
                date1 = New Date(LocalTime.Date.Year, LocalTime.Date.Month, CInt(rs("pmtDueDay")), LocalTime.Hour, LocalTime.Minute, LocalTime.Second)
            Else
                date1 = New Date(LocalTime.Date.Year, LocalTime.Date.Month, CInt(rs("pmtDueDay")), LocalTime.Hour, LocalTime.Minute, LocalTime.Second).AddMonths(-1)
            End If

            ' The agency-level record has no AgentID. Its Premium is the monthly payment and its
            ' Commission is the full agency commission.
            comm1 = New Commission
            comm1.CommissionDate = date1
            comm1.PolicyID = CInt(rs("clientID"))
            comm1.CompanyID = CInt(rs("companyID"))
            comm1.Transaction = "Monthly Commission"
            comm1.Premium = CDbl(rs("monthlyPayment"))
            comm1.Commission = CDbl(rs("agencyCommission"))
            comm1.CommissionPaid = False
            comm1.CommissionReconciled = False
            comm1.CommissionPaidDate = LocalTime.Date
            comm1.CommissionPaidCheckNumber = String.Empty
            comm1.Notes = "Monthly Commission Due"
            comm1.EndorsementID = 0
            comm1.IsInitialCommission = False
            comm1.SaveWebservice()

            ' An agent's split sets Premium to the agency commission and Commission to that amount
            ' times CommissionPercent, so 50 × 0.1 gives 5. It is skipped when the agent is not in
            ' the cache or the percent is zero or unreadable.
            If rs("agentID") > 0 Then
                Dim agent1 = gCache.Agents.GetAgentByID(CInt(rs("agentID")))
                If agent1 IsNot Nothing Then
                    If Not DataConvert.ToDouble(agent1.CommissionPercent, 0) = 0 Then
                        comm1 = New Commission
                        comm1.CommissionDate = date1
                        comm1.AgentID = CInt(rs("agentID"))
                        comm1.PolicyID = CInt(rs("clientID"))
                        comm1.CompanyID = CInt(rs("companyID"))
                        comm1.Transaction = "Monthly Commission"
                        comm1.Premium = DataConvert.ToDouble(rs("agencyCommission"), 0)
                        comm1.Commission = DataConvert.ToDouble(rs("agencyCommission"), 0) * DataConvert.ToDouble(agent1.CommissionPercent, 0)
                        comm1.CommissionPaid = False
                        comm1.CommissionReconciled = False
                        comm1.CommissionPaidDate = LocalTime.Date
                        comm1.CommissionPaidCheckNumber = String.Empty
                        comm1.Notes = "Monthly Commission Due"
                        comm1.EndorsementID = 0
                        comm1.IsInitialCommission = False
                        comm1.SaveWebservice()
                    End If
                End If
            End If

            ' Applies the same split for the second agent. It is independent of the first agent,
            ' so a policy can produce up to three records.
            If rs("agentID2") > 0 Then
                Dim agent2 = gCache.Agents.GetAgentByID(CInt(rs("agentID2")))
                If agent2 IsNot Nothing Then
                    If Not DataConvert.ToDouble(agent2.CommissionPercent, 0) = 0 Then
                        comm1 = New Commission
                        comm1.CommissionDate = date1
                        comm1.AgentID = CInt(rs("agentID2"))
                        comm1.PolicyID = CInt(rs("clientID"))
                        comm1.CompanyID = CInt(rs("companyID"))
                        comm1.Transaction = "Monthly Commission"
                        comm1.Premium = DataConvert.ToDouble(rs("agencyCommission"), 0)
                        comm1.Commission = DataConvert.ToDouble(rs("agencyCommission"), 0) * DataConvert.ToDouble(agent2.CommissionPercent, 0)
                        comm1.CommissionPaid = False
                        comm1.CommissionReconciled = False
                        comm1.CommissionPaidDate = LocalTime.Date
                        comm1.CommissionPaidCheckNumber = String.Empty
                        comm1.Notes = "Monthly Commission Due"
                        comm1.EndorsementID = 0
                        comm1.IsInitialCommission = False
                        comm1.SaveWebservice()
                    End If
                End If
            End If
            rs.MoveNext()
        Loop

        ' The marker is moved only after every row has been saved. If the run fails partway, the
        ' marker stays where it was and the whole range is processed again.
        rs = Nothing
        'write to commfollowup
        ExecuteQry("UPDATE CommFollowUp SET followDate = '" & LocalTime.Date & "'")
    End Sub

    ''' <summary>
    ''' Reads the first non-deleted agencyInfo row and treats a missing or null demo value as False.
    ''' It caches the result in dbIsDemo as well as returning it.
    ''' </summary>
    Private Function IsDemo() As Boolean
        datUpdate.RecordSource = "SELECT * FROM agencyInfo WITH (NOLOCK) WHERE Deleted = 0"
        datUpdate.Refresh2()
        If DataConvert.ToBoolean(datUpdate.RecordSet.Item("demo"), False) Then
            dbIsDemo = True
            Return True
        Else
            dbIsDemo = False
            Return False
        End If
    End Function

End Class
