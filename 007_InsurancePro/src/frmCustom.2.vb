' Builds an HTML "Agency Performance Summary Report" in out.htm in the application folder, with
' one section for each agent, company or policy type. MakeSummary first narrows datQuery to the
' item picked in List3 when that is not "All", then walks its rows. For each row it builds a WHERE
' fragment, strBase, that every statistic query on datOther reuses, together with the date column
' and date range picked on the form. Each statistic named in List2 prints the row's own figure. It
' can also pass the same filter to CheckCountBreakup, print an agency-wide total and print the
' row's share of that total. File number 1 stays open for the whole run, and datQuery's original
' RecordSource is restored at the end.
Imports InsurancePro.modGlobal
Imports VB = Microsoft.VisualBasic

Partial Friend Class frmCustom
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' sumType must be "agent", "company" or "policy". It picks the wording of the intro sentence,
	''' which datQuery columns are read for each row, and which clientInfo column strBase filters
	''' on. It is passed ByRef but never changed here. Each call rewrites out.htm from scratch,
	''' because the file is opened for Output; nothing in this method displays the file.
	''' </summary>
	Private Sub MakeSummary(ByRef sumType As String)
		
		
		' Holds the filter handed to CheckCountBreakup: strBase plus a quoteStatus condition. It
		' has no date range; the date column c is passed beside it.
		Dim strSQL As String
		' Rebuilt from scratch for each datQuery row. Because of this, the location clause
		' appended further down never piles up across rows.
		Dim strBase As String = ""
		' Holds the display name of the current row: an agent name, a company name or a policy
		' type. It starts every percentage line.
		Dim agentName As String = ""
        Dim i As Short
		Dim c As String
		' A Double, because it holds either a record count or a summed money amount (commission,
		' fee, uec or premium). In every percentage it is the numerator.
		Dim count As Double
		' sd and ed are the date bounds as text with a time added. The filter therefore runs from
		' midnight of the start date up to 23:59:00 of the end date, both ends included, since the
		' queries use >= and <=.
		Dim sd As String
		Dim ed As String
        ' Read from cboLoc for each row, but only used when Check1 turns on the location filter.
        Dim al As AgencyLocation
		
		sd = CStr(txtStartDate.Value) & " 00:00:00"
		ed = CStr(txtEndDate.Value) & " 23:59:00"
		
		
		' Output mode creates out.htm or empties an existing one. Every PrintLine below writes
		' through file number 1 until FileClose, so that number must not already be in use when
		' this runs.
		FileOpen(1, My.Application.Info.DirectoryPath & "\out.htm", OpenMode.Output)
		PrintLine(1, ("<html>"))
		' This style block sets Arial 9.5pt for the body, tables and cells, so the lines written
		' per row need no font tags of their own.
		PrintLine(1, ("<style>"))
		PrintLine(1, ("body         { font-family: Arial; font-size: 9.5pt }"))
		PrintLine(1, ("table        { font-family: Arial; font-size: 9.5pt }"))
		PrintLine(1, ("td           { font-family: Arial; font-size: 9.5pt }"))
		PrintLine(1, ("</style>"))
		PrintLine(1, ("<body>"))
		' One full-width table holds the whole report. Heading rows span two columns, which
		' matches the layout used for each row's statistics: a 3% spacer cell and a 97% content
		' cell.
		PrintLine(1, ("<table width=""100%""> "))
		PrintLine(1, ("<tr>"))
		' Both flags start false and are only switched on by the List2 checks below.
		Dim showTotals As Boolean = False
		Dim showPercent As Boolean = False
		' These three form-level flags are only ever set to True further down. Clearing them first
		' keeps choices from an earlier report from carrying over into this one.
		chkInA = False : chkInPT = False : chkInC = False
		PrintLine(1, ("<td width=""100%"" colspan=""2"">"))
		' Prints today's date, right-aligned, above the title.
		PrintLine(1, ("<p align=""right"">" & "Today's Date: " & LocalTime.Date & "</p>"))
		PrintLine(1, ("</td>"))
		PrintLine(1, ("</tr>"))
		PrintLine(1, ("<tr>"))
		PrintLine(1, ("<td width=""100%"" colspan=""2"">"))
		PrintLine(1, "<p align=""Center""><b><font face=""Arial"" size=""4"" color=""#3A6EA5"">Agency Performance Summary Report</font></p></b>")
		PrintLine(1, ("</td>"))
		PrintLine(1, ("</tr>"))
		PrintLine(1, ("<tr>"))
		PrintLine(1, ("<td width=""100%"" colspan=""2"">"))
		' The intro sentence is written over several PrintLine calls (this one, the sumType choice
		' and the date wording). The browser joins them into one paragraph.
		PrintLine(1, ("This Report lists statistics for "))
		
		
		' Only these three values add a subject to the sentence; any other sumType leaves it
		' without one.
		Select Case sumType
			Case "agent"
				PrintLine(1, ("your Agency's CSRs. This report is based on all policies "))
			Case "company"
				PrintLine(1, ("all the Companies your agency writes business with. This report is based on all policies "))
			Case "policy"
				PrintLine(1, ("the different types of policy your Agency writes. This report is based on all policies "))
		End Select
		' optDate(0) filters on the policy effective date, and otherwise the sell date is used. c
		' holds the chosen column name and is placed into every query below. Row figures, agency
		' totals and percentages therefore all use the same date column.
		If optDate(0).Checked Then
			PrintLine(1, "that were written between " & txtStartDate.Value & " and " & txtEndDate.Value)
			c = "policyEffDate"
		Else
			PrintLine(1, "that were sold between " & txtStartDate.Value & " and " & txtEndDate.Value)
			c = "sellDate"
		End If
		PrintLine(1, ("</td>"))
		PrintLine(1, ("</tr>"))
		
		' search if the overall total is checked
		If InList("Show Overall Totals for each selected field", List2) Then
			showTotals = True
		End If
		
		' search if the percentage total is checked
		If InList("Show Percentages for each selected field", List2) Then
			showPercent = True
		End If
		' policy count breakup
		If InList("Include Policy count breakup for Agents", List2) Then
			chkInA = True
		End If
        If InList("Include Policy count breakup for Company", List2) Then
            chkInC = True
        End If
        If InList("Include Policy count breakup for Policy Type", List2) Then
            chkInPT = True
        End If

        ' Saved so that datQuery can be pointed back at its own query once the report is finished,
        ' even after it was narrowed to one item below.
        Dim origSQL As String = datQuery.RecordSource
        ' With "All", datQuery keeps its current RecordSource and every row it returns gets its
        ' own section. Otherwise the query is replaced by one that returns only the item picked in
        ' List3.
        If List3.Text <> "All" Then

            ' optType picks the table queried, but the columns read below follow sumType
            ' (agentID/agentName, companyID/coName, policyType), so the two choices must agree.
            ' Agent and company keys come from the list item's tag and are placed unquoted. The
            ' policy type uses the visible text inside quotes, passed through fixApostrophe.
            If optType(0).Checked Then
                datQuery.RecordSource() = CStr("select agentName, agentID from agentInfo WITH (nolock) where agentID = " & List3.SelectedItem.tag)
            ElseIf optType(1).Checked Then
                datQuery.RecordSource() = CStr("select coName, companyID from companyInfo WITH (nolock) where companyID = " & List3.SelectedItem.tag)
            ElseIf optType(2).Checked Then
                datQuery.RecordSource() = "select DISTINCT policyType from clientInfo WITH (nolock) where policyType = '" & fixApostrophe(List3.Text) & "' "
            End If
        End If

        ' Re-runs RecordSource so the recordset holds the rows of the current query before the
        ' loop reads them.
        datQuery.Refresh2()
		
		With datQuery.RecordSet
			' Each datQuery row produces one report section: a heading row, then a row holding all
			' of its statistics.
			Do While .EOF = False
				' Lets the form repaint and handle input between rows. Each row can run dozens of
				' queries, so a report can take a while.
				System.Windows.Forms.Application.DoEvents()
				PrintLine(1, "<tr>")
				
				PrintLine(1, ("<td width=""100%"" colspan=""2"">"))
				
				' Numeric IDs go into strBase unquoted and the policy type as a quoted string. For
				' example, an agent row with agentID 7 gives " agentID = 7".
				Select Case sumType
					Case "agent"
						strBase = " agentID = " & .Item("agentID").Value
						agentName = .Item("agentName").Value
						PrintLine(1, ("<br><b>Agent: " & .Item("agentName").Value & "</b>"))
					Case "company"
						strBase = " companyID = " & .Item("companyID").Value
						agentName = .Item("coName").Value
						PrintLine(1, ("<br><b>Company: " & .Item("coName").Value & "</b>"))
					Case "policy"
                        strBase = " policyType = '" & fixApostrophe(.Item("policyType").Value) & "' "
						agentName = .Item("policyType").Value
						PrintLine(1, ("<br><b>Policy Type: " & .Item("policyType").Value & "</b>"))
				End Select
				
				
				' Get the current value of the selected agency location
				al = CType(cboLoc.SelectedItem, AgencyLocation)
				
				' A CheckState of Checked (1) or Indeterminate (2) turns the location filter on.
				' For example, agentID 7 with location RecordID 3 gives " agentID = 7 and
				' clientInfo.agencyID = 3 ". Agency totals and most percentage denominators leave
				' strBase out, so they ignore this location filter.
				If System.Math.Abs(Check1.CheckState) > 0 Then
					' We should use only those clients who have the selected location
                    strBase = strBase & " and clientInfo.agencyID = " & al.RecordID & " "
				End If
				PrintLine(1, ("<br>Following lists the performance statistics:"))
				PrintLine(1, ("</td>"))
				PrintLine(1, ("</tr>"))
				' The second row indents the statistics: an empty 3% cell, then a 97% cell that
				' receives every statistic line for this row.
				PrintLine(1, ("<tr>"))
				PrintLine(1, ("<td width=""3%""> </td>"))
				PrintLine(1, ("<td width=""97%"">"))
				
				' Walks every List2 item in order, so statistics print in List2 order. Setting
				' SelectedIndex and then reading List2.Text gives each item's text. As a side
				' effect, the visible selection moves and stays on the last item afterwards. Items
				' that match no Case are skipped.
				For i = 0 To List2.Items.Count - 1
					List2.SelectedIndex = i
					Select Case List2.Text
						' New policies are those with quoteStatus New Business, Active or Expired.
						' In every statistic here, a record counts as not deleted when deleted is
						' 0 or NULL.
						Case "Number of New Policies"
                            ' Every row-level query has the same shape: column c from sd to ed
                            ' (each bound wrapped by d on both sides), then strBase, a quoteStatus
                            ' test and the not-deleted test.
                            datOther.RecordSource() = "Select count(clientInfo.clientID) as cnt " & _
                                                      "FROM clientInfo WHERE " & c & " >= " & d & sd & d & " and " & _
                                                      c & " <= " & d & ed & d & " and " & strBase & " and " & _
                                                      "(quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							' SQL COUNT gives 0, not NULL, when no records match. count is set
							' from the guarded value, while the printed figure is read straight
							' from the recordset.
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Number of New Policies written: <b>" & datOther.RecordSet("cnt").Value & "</b>")
                            ' CheckCountBreakup is called only when the row has at least one
                            ' matching record, so rows with none get no breakup.
                            strSQL = strBase & " and (quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired') "
                            If count > 0 Then
                                CheckCountBreakup(strSQL, c)
                            End If

                            ' The total query is the row query without strBase. It therefore
                            ' counts the whole agency across all entities and locations for the
                            ' same dates and statuses.
                            If showTotals Then
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and" & _
                                                        " (quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>The Agency wrote a total of <b>" & datOther.RecordSet("cnt").Value & "</b> New policies.")
                                ' When a percentage follows, its own block writes the spacing
                                ' <br>. A statistic that shows a total, a percentage or both ends
                                ' with exactly one extra break.
                                If showPercent = False Then PrintLine(1, "<br>")
                            End If
                            If showPercent Then
                                ' The denominator is the same agency-wide query as the total. It
                                ' is run again here because the total block is skipped when
                                ' showTotals is off.
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt " & _
                                                        "FROM clientInfo WITH (nolock) WHERE " & c & _
                                                        " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & _
                                                        " and (quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                ' Vb6Format with "#0.00%" multiplies by 100. For example, a row
                                ' count of 12 against an agency total of 48 gives 0.25, shown as
                                ' "25.00%".
                                PrintLine(1, "<br>" & agentName & "'s Percentage of New Business: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
                                PrintLine(1, "<br>")
                            End If
                        ' Renewals count only quoteStatus 'Renewal'. Otherwise this has the same
                        ' structure as the new-policy statistic: row count, breakup, total,
                        ' percentage.
                        Case "Number of Renewed Policies"
                            datOther.RecordSource() = "Select count(clientInfo.clientID) as cnt " & _
                                                      "FROM clientInfo WITH (nolock)  WHERE  " & c & " >= " & d & sd & d & " and " & _
                                                      c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                            datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Renewal Business written: <b>" & datOther.RecordSet("cnt").Value & "</b>")
                            ' This breakup filter keeps only Renewal records for this row's
                            ' strBase.
                            strSQL = strBase & " and (quoteStatus = 'Renewal')"
                            If count > 0 Then
                                CheckCountBreakup(strSQL, c)
                            End If

                            ' The agency-wide renewal count, with no strBase and so no entity or
                            ' location filter.
                            If showTotals Then
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) " & _
                                                        "WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & _
                                                        " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>The Agency did a total of <b>" & datOther.RecordSet("cnt").Value & "</b> Renewals.")
                                If showPercent = False Then PrintLine(1, "<br>")
                            End If
                            ' This row's renewals divided by all renewals in the date range.
                            If showPercent Then
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>" & agentName & "'s Percentage of Renewal Business: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
                                PrintLine(1, "<br>")
                            End If
                        ' Reinstated policies are those with quoteStatus 'Reinstate'; the steps
                        ' are the same as for renewals.
                        Case "Number of Reinstated Policies"
							datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & _
							c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Reinstated Business : <b>" & datOther.RecordSet("cnt").Value & "</b>")
                            ' Breakup filter for this row's reinstated records, passed with the
                            ' date column c.
                            strSQL = strBase & " and (quoteStatus = 'Reinstate')"
                            If count > 0 Then
                                CheckCountBreakup(strSQL, c)
                            End If

                            ' The agency-wide reinstatement count; it is also rebuilt below as the
                            ' percentage denominator.
                            If showTotals Then
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>The Agency had a total of <b>" & datOther.RecordSet("cnt").Value & "</b> Reinstated policies.")
                                If showPercent = False Then PrintLine(1, "<br>")
                            End If
                            If showPercent Then
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>" & agentName & "'s Percentage of Reinstated Business: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
                                PrintLine(1, "<br>")
                            End If
						' Rewritten policies are those with quoteStatus 'Rewrite'. Row count,
						' breakup, total and percentage follow the same steps as above.
						Case "Number of Rewritten Policies"
							datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & _
							c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Rewritten Business : <b>" & datOther.RecordSet("cnt").Value & "</b>")
                            ' Breakup filter for this row's rewritten records.
                            strSQL = strBase & " and (quoteStatus = 'Rewrite')"
                            If count > 0 Then
                                CheckCountBreakup(strSQL, c)
                            End If

                            ' The agency-wide count of rewritten policies in the date range.
                            If showTotals Then
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE  " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>The Agency had a total of <b>" & datOther.RecordSet("cnt").Value & "</b> Rewritten policies.")
                                If showPercent = False Then PrintLine(1, "<br>")
                            End If
                            If showPercent Then
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE  " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>" & agentName & "'s Percentage of Rewritten Business: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
                                PrintLine(1, "<br>")
                            End If
                        ' Cancellations are those with quoteStatus 'Cancelled', counted by the
                        ' date column c like every other statistic.
                        Case "Number of Cancellations"
							datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & _
							c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and " & _
							"(quoteStatus = 'Cancelled') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Cancelled Policies: <b>" & datOther.RecordSet("cnt").Value & "</b>")
                            ' Breakup filter for this row's cancelled records.
                            strSQL = strBase & " and (quoteStatus = 'Cancelled') "
                            If count > 0 Then
                                CheckCountBreakup(strSQL, c)
                            End If

                            ' The agency-wide cancellation count, shown before the row's share of
                            ' it.
                            If showTotals Then
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & _
                                                c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & _
                                                " and (quoteStatus = 'Cancelled') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>The Agency had a total of <b>" & datOther.RecordSet("cnt").Value & "</b> cancelled policies.")
                                If showPercent = False Then PrintLine(1, "<br>")
                            End If
                            If showPercent Then
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE  " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Cancelled') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>" & agentName & "'s Percentage of Cancelled Policies: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
                                PrintLine(1, "<br>")
                            End If
                        ' Open quotes are records still at quoteStatus 'Quote'.
                        Case "Number of Quotes not closed"
							datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE  " & _
							c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and " & _
							"(quoteStatus = 'Quote') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Quotes given, but not closed: <b>" & datOther.RecordSet("cnt").Value & "</b>")
                            ' Breakup filter for this row's open quotes.
                            strSQL = strBase & " and (quoteStatus = 'Quote') "
                            If count > 0 Then
                                CheckCountBreakup(strSQL, c)
                            End If

                            ' The agency-wide count of open quotes.
                            If showTotals Then
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Quote') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>The Agency quoted a total of <b>" & datOther.RecordSet("cnt").Value & "</b> business that were not closed.")
                                If showPercent = False Then PrintLine(1, "<br>")
                            End If
                            If showPercent Then
                                ' This denominator differs from the others. It keeps strBase, so
                                ' it counts this row's own Active or New Business records (not
                                ' Expired), and count is added to it below.
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Active' or quoteStatus = 'New Business') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                ' The result is count / (closed + count). For example, 5 open
                                ' quotes and 15 Active or New Business records give 5 / 20 = 0.25,
                                ' shown as "25.00%".
                                PrintLine(1, "<br>" & agentName & "'s percentage of Quotes closed vs Quotes given: <b>" & Vb6Format((count / (datOther.RecordSet("cnt").Value + count)), "#0.00%") & "</b>")
                                PrintLine(1, "<br>")
                            End If
                        ' Counts records at quoteStatus 'Prospect', using the same steps as open
                        ' quotes.
                        Case "Number of Prospects not closed"
							datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Prospect') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Quotes given, but not closed: <b>" & datOther.RecordSet("cnt").Value & "</b>")
                            ' Breakup filter for this row's prospects.
                            strSQL = strBase & " and (quoteStatus = 'Prospect') "
                            If count > 0 Then
                                CheckCountBreakup(strSQL, c)
                            End If
                            If showTotals Then
                                ' The agency-wide prospect count for the date range.
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Prospect') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>The Agency had a total of <b>" & datOther.RecordSet("cnt").Value & "</b> Prospects that were not closed.")
                                If showPercent = False Then PrintLine(1, "<br>")
                            End If
                            If showPercent Then
                                ' As with quotes, the denominator is this row's own New Business
                                ' or Active records plus count. For example, 2 prospects and 6
                                ' such records give 2 / 8 = 25.00%.
                                datOther.RecordSource = "Select count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'New Business' or quoteStatus = 'Active') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
                                datOther.Refresh2()
                                PrintLine(1, "<br>" & agentName & "'s percentage of Prospects closed vs Prospects added: <b>" & Vb6Format((count / (datOther.RecordSet("cnt").Value + count)), "#0.00%") & "</b>")
                                PrintLine(1, "<br>")
                            End If
                        ' Money statistics sum a column instead of counting records, and never
                        ' call CheckCountBreakup. CASE turns a NULL sum (no matching records) into
                        ' 0. "$###,##0.00" shows 1234.5 as "$1,234.50".
                        Case "Total Commission from New Business"
							datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired')  and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>New Business Commission: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency's total commission from new business, with no
								   ' strBase filter.
								   datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and ( quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired')  and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Commission of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & " </b>from New Business. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   ' Row commission divided by agency commission. For example, 250
								   ' out of 1000 gives "25.00%".
								   datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of New Business Commission: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums agencyCommission for Renewal records. After the nested NULL checks,
						' count holds the sum, or 0 when the value is NULL.
						Case "Total Commission from Renewed Business"
							datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
									count = datOther.RecordSet("cnt").Value
								Else
									count = 0
								End If
							Else
								count = 0
							End If
							PrintLine(1, "<br>Renewal Business Commission: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide renewal commission for the same dates.
								   datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Commission of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b> from Renewed Policies. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of Renewal Commission: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums agencyCommission for Reinstate records; count ends as the sum, or 0
						' on NULL.
						Case "Total Commission from Reinstated Business"
							datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
									count = datOther.RecordSet("cnt").Value
								Else
									count = 0
								End If
							Else
								count = 0
							End If
							PrintLine(1, "<br>Reinstated Business Commission: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide reinstated commission, which is also the
								   ' percentage denominator below.
								   datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Commission of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b> from Reinstated Policies. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of Reinstated Commission: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums agencyCommission for Rewrite records; count ends as the sum, or 0
						' on NULL.
						Case "Total Commission from Rewritten Business"
							datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
									count = datOther.RecordSet("cnt").Value
								Else
									count = 0
								End If
							Else
								count = 0
							End If
							PrintLine(1, "<br>Rewritten Business Commission: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide rewritten commission.
								   datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Commission of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b> from Rewritten Policies. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   datOther.RecordSource = "Select CASE WHEN sum(agencyCommission) IS NULL THEN 0 ELSE sum(agencyCommission) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of Rewritten Commission: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums agencyFee over the same New Business, Active and Expired statuses
						' used for new policies.
						Case "Total Agency Fee from New Business"
							datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Agency Fee collected from New Business: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide agency fee from new business.
								   datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Agency Fee of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b> from New Policies. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of New Business Agency Fee: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums agencyFee for Renewal records only.
						Case "Total Agency Fee from Renewals"
							datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Agency Fee collected from Renewed Business: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide renewal agency fee, used for the total line.
								   datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Agency Fee of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b> from Renewed Policies. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of Renewed Business Agency Fee: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums agencyFee for Reinstate records.
						Case "Total Agency Fee from Reinstated Business"
							datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Agency Fee collected from Reinstated Business: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide reinstated agency fee.
								   datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Agency Fee of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b> from Reinstated Policies. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of Reinstated Business Agency Fee: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums agencyFee for Rewrite records.
						Case "Total Agency Fee from Rewritten Business"
							datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Agency Fee collected from Rewritten Business: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide rewritten agency fee.
								   datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Agency Fee of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b> from Rewritten Policies. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   datOther.RecordSource = "Select CASE WHEN sum(agencyFee) IS NULL THEN 0 ELSE sum(agencyFee) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of Rewritten Business Agency Fee: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums the uec column over Cancelled records and prints it as unearned
						' commission from cancelled business.
						Case "Return Commission for Cancellation"
							datOther.RecordSource = "Select CASE WHEN sum(uec) IS NULL THEN 0 ELSE sum(uec) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Cancelled') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Total Unearned Commission from Cancelled Business: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide uec total for cancelled records in the date
								   ' range.
								   datOther.RecordSource = "Select CASE WHEN sum(uec) IS NULL THEN 0 ELSE sum(uec) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Cancelled') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency had a total of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b> Unearned Commission. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   ' The row's uec sum divided by the agency's uec sum for
								   ' cancellations.
								   datOther.RecordSource = "Select CASE WHEN sum(uec) IS NULL THEN 0 ELSE sum(uec) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Cancelled') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of Unearned Commission: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums premium over the new-business statuses (New Business, Active,
						' Expired).
						Case "Total Premium from New Business"
							datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>New Business Premium: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide new-business premium.
								   datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Premium of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & " </b>from New Business. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'New Business' or quoteStatus = 'Active' or quoteStatus = 'Expired') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of New Business Premium: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums premium for Renewal records.
						Case "Total Premium from Renewed Business"
							datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Renewal Business Premium: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide renewal premium.
								   datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Premium of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & " </b>from Renewal Business. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Renewal') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of Renewal Business Premium: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums premium for Rewrite records. Output order follows List2, not the
						' order of these Case blocks.
						Case "Total Premium from Rewritten Business"
							datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Rewritten Business Premium: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide rewritten premium.
								   datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Premium of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & " </b>from Rewritten Business. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Rewrite') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of Rewritten Business Premium: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
						' Sums premium for Reinstate records.
						Case "Total Premium from Reinstated Business"
							datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and " & strBase & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
							datOther.Refresh2()
							If IsDBNull(datOther.RecordSet("cnt").Value) = False Then
								count = datOther.RecordSet("cnt").Value
							Else
								count = 0
							End If
							PrintLine(1, "<br>Reinstated Business Premium: <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & "</b>")
							   If showTotals Then
								   ' The agency-wide reinstated premium, also used as the
								   ' percentage denominator.
								   datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>The Agency earned a total Premium of <b>" & Vb6Format(datOther.RecordSet("cnt").Value, "$###,##0.00") & " </b>from Reinstated Business. ")
								   If showPercent = False Then PrintLine(1, "<br>")
							   End If
							   If showPercent Then
								   datOther.RecordSource = "Select CASE WHEN sum(premium) IS NULL THEN 0 ELSE sum(premium) END as cnt FROM clientInfo WITH (nolock) WHERE " & c & " >= " & d & sd & d & " and " & c & " <= " & d & ed & d & " and (quoteStatus = 'Reinstate') and (clientinfo.deleted = 0 or clientinfo.Deleted is Null);"
								   datOther.Refresh2()
								   PrintLine(1, "<br>" & agentName & "'s Percentage of Reinstated Business Premium: <b>" & Vb6Format(count / datOther.RecordSet("cnt").Value, "#0.00%") & "</b>")
								   PrintLine(1, "<br>")
							   End If
					End Select
				Next i
				' Closes the 97% content cell and the row that held this entity's statistics.
				PrintLine(1, "</td>")
				PrintLine(1, "</tr>")
				' Moves to the next entity. Without it the loop would repeat the same row and
				' never reach EOF.
				.MoveNext()
			Loop 
		End With
        ' The closing tags are written once, after every datQuery row has been reported.
        PrintLine(1, ("</font>"))
        PrintLine(1, ("</table>"))
        PrintLine(1, ("</body>"))
        PrintLine(1, ("</html>"))
		' Closing file number 1 flushes the HTML to disk and frees the number for later calls.
		FileClose(1)
        ' Puts back the RecordSource saved before the report and re-runs it. datQuery then shows
        ' its original rows again, not the single item picked in List3.
        datQuery.RecordSource() = origSQL
		datQuery.Refresh2()
	End Sub
	
End Class
