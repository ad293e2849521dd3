' Drives the multiple-check list: opening one check in the single-check writer, keeping the
' ticked-check count, sorting rows by a chosen column, showing one of three layout boxes, and
' printing ticked checks with same-payee grouping. Row subitems carry the data used throughout: 1
' is the check number, 2 the payee, 3 the amount and 7 the check ID. PrintGroup merges a ticked
' row only with following ticked rows whose payee text matches, so it depends on the current sort
' order. Printing runs in two passes: all checks first, then one report per merged group after the
' user loads blank paper.
Option Strict Off
Option Explicit On


Partial Friend Class frmWriteMCheck
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets prnCheck before checking the selection, then hides this form and opens the write-check
    ''' screen for the first selected row, using the ID text in subitem 7.
    ''' </summary>
    Private Sub lblVoid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblVoid.Click
        prnCheck = True
        If lvChecks.SelectedItems.Count <= 0 Then
            MsgBox("Please select a check first", MsgBoxStyle.Exclamation, "No check selected")
        Else
            Me.Hide()
            OpenWriteCheckScreen(CInt(lvChecks.SelectedItems.Item(0).SubItems(7).Text))
        End If
    End Sub
    ''' <summary>
    ''' Underlines the label while the pointer is over it, and the leave handler removes the
    ''' underline, so it behaves like a link.
    ''' </summary>
    Private Sub lblVoid_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblVoid.MouseEnter
        lblVoid.Font = FontChangeUnderline(lblVoid.Font, True)
    End Sub
    Private Sub lblVoid_MouseLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblVoid.MouseLeave
        lblVoid.Font = FontChangeUnderline(lblVoid.Font, False)
    End Sub

    ''' <summary>
    ''' Opens a new frmWriteCheck for the first selected row, taking its check ID from the row's Tag
    ''' rather than subitem 7, and stores that ID in selCheckID.
    ''' </summary>
    Private Sub lvChecks_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lvChecks.DoubleClick
        Dim fmWriteC As frmWriteCheck
        prnCheck = True
        If lvChecks.SelectedItems.Count > 0 Then
            Me.Hide()
            selCheckID = CInt(lvChecks.SelectedItems.Item(0).Tag)
            fmWriteC = New frmWriteCheck(selCheckID)
            fmWriteC.Show()
            fmWriteC.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' ItemCheck is raised before the box changes, so the recount below still sees the old state
    ''' and NewValue adjusts it by one. For example, with 2 rows ticked and a third being ticked,
    ''' the recount gives 2 and the result is 3. The update is skipped while loadingForm is set.
    ''' </summary>
    Private Sub lvChecks_ItemCheck(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ItemCheckEventArgs) Handles lvChecks.ItemCheck
        If loadingForm Then Exit Sub

        GetSelectedCheckCount()

        If eventArgs.NewValue = CheckState.Checked Then
            countChk = countChk + 1
        Else
            countChk = countChk - 1
        End If

        lblCount.Text = "Total Checks displayed: " & lvChecks.Items.Count & vbCrLf & "Selected Checks: " & countChk
    End Sub

    ''' <summary>
    ''' Recounts ticked rows from scratch into the shared countChk and also returns it.
    ''' </summary>
    Public Function GetSelectedCheckCount() As Integer
        Dim cnt As Integer
        countChk = 0
        For cnt = 0 To lvChecks.Items.Count - 1
            If lvChecks.Items.Item(cnt).Checked = True Then countChk = countChk + 1
        Next
        GetSelectedCheckCount = countChk
    End Function

	''' <summary>
	''' The menu click is routed to the cancel label's handler.
	''' </summary>
	Public Sub mnuMain_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		lblCancel_Click(lblCancel, New System.EventArgs())
	End Sub

	Private Sub optOrder_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optOrder.CheckedChanged
		If eventSender.Checked Then
			' The option index maps to a list column: 0 gives column 1, 1 gives column 0, 2 gives
			' column 2 and 3 gives column 4. Every sort except the payee sort unticks chkGroup,
			' because grouping only merges neighbouring rows with the same payee.
			Select Case optOrder.GetIndex(eventSender)
				Case 0 'Check #
                    SortListView(lvChecks, lvChecks.Columns.Item(1))
                    If chkGroup.CheckState = CheckState.Checked Then chkGroup.CheckState = CheckState.Unchecked
                Case 1 'Check Date
                    SortListView(lvChecks, lvChecks.Columns.Item(0))
                    If chkGroup.CheckState = CheckState.Checked Then chkGroup.CheckState = CheckState.Unchecked
                Case 2 'PayTo
                    SortListView(lvChecks, lvChecks.Columns.Item(2))
                Case 3 'Policy #
                    SortListView(lvChecks, lvChecks.Columns.Item(4))
                    If chkGroup.CheckState = CheckState.Checked Then chkGroup.CheckState = CheckState.Unchecked
            End Select
            ordered = False
        End If
    End Sub
	Private Sub optStyle_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStyle.CheckedChanged
		If eventSender.Checked Then
			' Exactly one of Box1, Box2 or Box3 is left visible, matching the chosen style index.
			Select Case optStyle.GetIndex(eventSender)
				Case 0
					Box1.Visible = True
					Box2.Visible = False
					Box3.Visible = False
				Case 1
					Box1.Visible = False
					Box2.Visible = True
					Box3.Visible = False
				Case 2
					Box1.Visible = False
					Box2.Visible = False
					Box3.Visible = True
			End Select
		End If
	End Sub

	''' <summary>
	''' Replaces any existing sorter, and the sort is always ascending on the given column's index.
	''' </summary>
	Public Sub SortListView(ByVal lvw As System.Windows.Forms.ListView, ByVal colHdr As System.Windows.Forms.ColumnHeader)
		lvw.ListViewItemSorter = New ListViewComparer(colHdr.Index, SortOrder.Ascending, False)
		lvw.Sort()
	End Sub

	'Multiple Group Check print report

	Private Sub PrintGroup()

		Dim CntRow As Integer
		Dim cTop, skipTop As Short

        ' After the dialog closes, pumps messages while frmMain stays disabled, then stops if
        ' PrintCancelled is set.
        frmPrtDlg.ShowDialog()
        Do While frmMain.Enabled = False
            Application.DoEvents()
        Loop
        If PrintCancelled Then Exit Sub

        If MsgBox("Warning: Continuing with print will Confirm all changes you have made to the check numbers." & vbCrLf & "Proceed with Check Printing?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirm Check Print") _
                 = vbNo Then Exit Sub

        MsgBox("You have chosen to Group Checks for same Payee. " & vbCrLf & vbCrLf &
               "For this option, first ALL checks will be printed, and then" & vbCrLf &
               "check reports will be printed on blank sheets." & vbCrLf & vbCrLf &
               "Please place your Agency's pre-printed Check Stubs in Printer and press OK to start printing Checks...", MsgBoxStyle.Information, "Place Checks in printer")


        skipTop = 80
		' Printer units are twips at 1440 per inch, which makes the page 8.5 by 11 inches. The top
		' margin is 0.8 inch, or 1152 twips.
		Printer.Width = 12240 ' 8.5 * 1440
		Printer.Height = 15840 ' 11 * 1440
		' top margin
		cTop = 0.8 * 1440
		' bottom margin
		Dim cBottom As Short
        ' The bottom limit is 1.2 inches, or 1728 twips, above the bottom of the printable area.
        cBottom = Printer.ScaleTop + Printer.ScaleHeight - (1.2 * 1440)

        Printer.FontSize = 10
        Printer.Font = FontChangeName(Printer.Font, "Times New Roman")
        Printer.FontBold = False
        Printer.CurrentY = cTop

        ' With feed option 1, orientation 1 (portrait) is used; otherwise orientation 2
        ' (landscape) is used.
        If optFeed(1).Checked Then
            Printer.Orientation = 1
        Else
            Printer.Orientation = 2
		End If
        Printer.Print("")

		Cursor.Current = Cursors.WaitCursor
        Dim intChk As Integer
        Dim intSel As Integer
        ' Holds one filter per printed check, such as " checkID = 5 or  checkID = 9 or ", indexed
        ' by counter. An entry is left blank for a single, ungrouped check.
        Dim strSaveBody(100) As String
        intChk = 0
        intSel = 1
        strSaveBody(0) = ""
        Dim sAmount As Decimal = 0
        Dim counter As Integer = 0
        For CntRow = 0 To lvChecks.Items.Count - 1
            If lvChecks.Items(CntRow).Checked Then
                intChk = 1
                sAmount = valueFromString(lvChecks.Items(CntRow).SubItems(3).Text)
                strSaveBody(counter) = " checkID = " & lvChecks.Items(CntRow).SubItems(7).Text & " or "
                ' Scans forward from the current row. Unticked rows are skipped, and
                ' matching-payee rows add their amount and ID. The first ticked row with another
                ' payee stops the scan and leaves intSel on it; if no such row is found, intSel
                ' ends at Items.Count.
                For intSel = CntRow + 1 To lvChecks.Items.Count - 1
                    If lvChecks.Items(intSel).Checked Then
                        If lvChecks.Items(intSel).SubItems(2).Text = lvChecks.Items(CntRow).SubItems(2).Text Then
                            intChk = intChk + 1
                            sAmount = sAmount + valueFromString(lvChecks.Items(intSel).SubItems(3).Text)
                            strSaveBody(counter) &= " checkID = " & lvChecks.Items(intSel).SubItems(7).Text & " or "

                        Else
                            Exit For
                        End If
                    End If
                Next
                If intChk > 1 Then
                    ' Left with Len minus 4 drops the trailing " or ", giving " checkID = 5 or
                    ' checkID = 9".
                    datCheck.RecordSource = "SELECT * FROM writeCheck WITH (nolock) WHERE " & Microsoft.VisualBasic.Left(strSaveBody(counter), Len(strSaveBody(counter)) - 4) & " "
                    datCheck.Refresh2()
                    With datCheck.RecordSet
                        Do While Not .EOF
                            ' Every check in the group gets the first row's check number and is
                            ' flagged printed and printNoShow.
                            Global.SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, "UPDATE writeCheck SET checkNum = @cm, printed = 1, printNoShow = 1 WHERE checkID = @id",
                                New SqlClient.SqlParameter("cm", lvChecks.Items(CntRow).SubItems(1).Text),
                                New SqlClient.SqlParameter("id", !checkID))
                            .MoveNext()
                        Loop
                    End With
                    ' Sums the group's amounts per payee and check number, so PrintOneGroupCheck
                    ' prints one check for the total.
                    datCheck.RecordSource = "SELECT writeCheck.payTo, writeCheck.checkNum, sum(writeCheck.amount) AS SumAmount FROM WriteCheck WITH (nolock) WHERE " & Microsoft.VisualBasic.Left(strSaveBody(counter), Len(strSaveBody(counter)) - 4) & " GROUP BY PayTo, checkNum "
                    datCheck.Refresh2()
                    PrintOneGroupCheck()
                    ' The For loop's Next then adds one, so the scan resumes at intSel. For
                    ' example, if rows 2 to 4 share a payee and row 5 differs, intSel is 5, CntRow
                    ' becomes 4, and the loop continues with row 5.
                    CntRow = intSel - 1
                Else
                    ' A single check is loaded with its client and company names joined in and
                    ' printed directly. Its filter is cleared, so no report is produced for it.
                    datCheck.RecordSource = "SELECT writeCheck.*, clientInfo.applicantName, companyInfo.coName, clientInfo.policyNum FROM companyInfo WITH (nolock) RIGHT JOIN (clientInfo WITH (nolock) RIGHT JOIN writeCheck WITH (nolock) ON clientInfo.clientID = writeCheck.clientID) ON companyInfo.companyID = clientInfo.companyID WHERE checkID = " & lvChecks.Items(CntRow).SubItems(7).Text
                    datCheck.Refresh2()
                    PrintCheckFromDatCheck()
                    strSaveBody(counter) = ""
                    ' intSel is always past CntRow here, so this jumps over the unticked rows the
                    ' inner scan already passed.
                    If Not intSel < CntRow Then CntRow = intSel - 1
                End If
                ' Advances once per printed check, whether it was grouped or single, so it also
                ' counts the filter entries.
                counter = counter + 1
            End If
        Next
        Cursor.Current = Cursors.Default

        'print report of checks printed
        MsgBox("Checks Print job sent to printer queue. " & vbCrLf & vbCrLf &
               "Please feed Blank sheets of Paper to printer to print Multiple Checks Report and press OK when Ready...", MsgBoxStyle.Information, "Ready to Print Report")
        Cursor.Current = Cursors.WaitCursor
        ' Second pass: for each non-blank filter, sets rptQuery, rptType and showPreview, then
        ' shows a new frmRptDisplay.
        For CntRow = 0 To counter - 1
            If strSaveBody(CntRow) <> "" Then
                rptQuery = "SELECT * FROM writeCheck WITH (nolock) WHERE " & Microsoft.VisualBasic.Left(strSaveBody(CntRow), Len(strSaveBody(CntRow)) - 4) & " ORDER BY checkNum "
                rptType = "Check report for Check# "
                showPreview = False
                Dim frm As New frmRptDisplay
                frm.Show()
            End If
        Next

        Cursor.Current = Cursors.Default
        ' Hides the print options frame once both passes are done.
        fraPrintCheck.Visible = False

        MsgBox("Printing Job Finished!", MsgBoxStyle.OkOnly, "Finished Printing")

    End Sub

End Class
