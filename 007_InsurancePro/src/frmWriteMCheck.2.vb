' Lets the user review a bank account's unprinted checks over a date range, renumber them, flag
' duplicate check numbers, find a check by number, and edit the saved print positions. On load,
' the form fills the bank list, builds the list columns, loads the checks, caches the account's
' printed check numbers and reads the print settings. The cache in htCheckNumbers feeds
' ValidateNewCheckNumbers, which Command1_Click calls to write new numbers into the Chk# column
' and set ordered. Command2_Click reloads the list and clears ordered. Turning on chkGroup calls
' the reload first and then the renumbering, so grouping always starts from a fresh list.
Partial Friend Class frmWriteMCheck
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The selected item's RecordID is the bank ID passed to LoadChecks, BuildCheckNumHash and the
    ''' check-number lookups in Command1_Click.
    ''' </summary>
    Public WithEvents cboBank As System.Windows.Forms.ComboBox

	Private Sub chkGroup_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkGroup.CheckStateChanged
		' Command2_Click resets optOrder(0), so optOrder(2) must be set after the reload and
		' before the renumbering prompt.
		If chkGroup.CheckState = CheckState.Checked Then
			Command2_Click(Nothing, Nothing)
			optOrder(2).Checked = True
			Command1_Click(Command1, New System.EventArgs())
		End If
	End Sub

	Private Sub chkSign_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkSign.CheckStateChanged
		' Only the transition to checked does any work; unchecking, including the reset below,
		' returns at once.
		If Not chkSign.Checked Then Exit Sub
		If UserOptions.RequireLogin = False Then
			' The box is cleared before the prompt, so no signature is printed unless login is
			' enforced; choosing Yes only opens the agency form and does not re-check the box.
			chkSign.Checked = False
			If MsgBox("Sorry, you must have the login enforced for this feature to work." & vbCrLf _
				& vbCrLf & "Would you like to turn the enforce login feature on now?" _
				, MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Cannot print signature") = MsgBoxResult.Yes Then
				frmAgency.Show()
			End If
		Else
			' The signature of the logged-in user is drawn into picSign.
			LoadSignature(picSign, currentLogin.RecordID)
		End If
	End Sub

	Private Sub Command1_Click(eventSender As Object, eventArgs As EventArgs) Handles Command1.Click
		Dim firstNew, lastPrinted, i As Integer

		Dim NewChkNo As String
		' Nothing is renumbered when the list is empty.
		If lvChecks.Items.Count <= 0 Then Exit Sub
		firstNew = GetNextCheckNum(cboBank.SelectedItem.RecordID)
		' Both numbers are shown only as hints, and the prompt's default is the Chk# of the first
		' row; the value typed is what gets used.
		lastPrinted = GetLastPrintedCheckNum(cboBank.SelectedItem.RecordID, txtDate.Value, txtTill.Value)

		NewChkNo = InputBox("The next check number for this account is " & firstNew.ToString & vbCrLf _
							& "The last printed check this account was: " & lastPrinted.ToString & vbCrLf & vbCrLf _
							& "Please Enter Starting Check Number", "Renumber Checks", lvChecks.Items(0).SubItems(1).Text)
		' A blank answer or Cancel ends renumbering without touching the list.
		If Trim(NewChkNo) = String.Empty Then Exit Sub
		' The loop re-prompts until the text is numeric or blank; CInt below can still fail on
		' numeric text outside the Integer range.
		While Not IsNumeric(NewChkNo)
			MsgBox("Please Enter a valid Number", MsgBoxStyle.Critical, "Invalid Check Number")
			NewChkNo = InputBox("Please Enter Starting Check Number", "Renumber Checks", lvChecks.Items(0).Text)
			If Trim(NewChkNo) = String.Empty Then Exit Sub
		End While
		' A False result means some numbers were skipped; the rows have still been renumbered.
		If Not ValidateNewCheckNumbers(CInt(NewChkNo)) Then
			MsgBox("The new range of check numbers includes check numbers that have already been printed. These check numbers have been skipped." & vbCrLf & "Click refresh if this is not the desired result")
		End If
	End Sub

	Public Sub BuildCheckNumHash(intBankid As Integer)
		' The table is cleared first so that switching banks does not keep the previous bank's
		' numbers.
		htCheckNumbers.Clear()
		' Only printed checks with a numeric check number are cached, keyed by checkid with the
		' check number as the value, so ValidateNewCheckNumbers must search the values rather than
		' the keys.
		Using cn As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "Select checkid, checknum from writecheck where bankid = @bankid and isnumeric(checknum) = 1 and Printed = 1", New SqlClient.SqlParameter("bankid", intBankid))
			While cn.Read
				htCheckNumbers.Add(cn("checkid"), cn("checknum"))
			End While
		End Using
	End Sub


	''' <summary>
	''' Builds one new number for each checked row, starting at StartChkno and counting up while
	''' skipping any number already printed for the bank. It writes those numbers into the Chk#
	''' column and returns False if any number was skipped. For example, start 100 with 101 printed
	''' and three checked rows gives 100, 102, 103.
	''' </summary>
	Public Function ValidateNewCheckNumbers(StartChkno As Integer) As Boolean
		Dim ChkNumbers As List(Of Integer)
		Dim ListCounter As Integer
		Dim TotalChecks As Integer

		Dim OrderbyCounter As Integer
		Dim j As Integer
		Dim Validated As Boolean

		Validated = True

		ListCounter = StartChkno
		TotalChecks = 0
		ChkNumbers = New List(Of Integer)
		Try
			' Only checked rows receive a number, so the count of checked rows sets how many
			' numbers are generated.
			For j = 0 To lvChecks.Items.Count - 1
				If lvChecks.Items(j).Checked Then TotalChecks = TotalChecks + 1
			Next

			'Validate the new check numbers. ie. Remove printed check numbers from the list
			Dim i As Integer
			i = 0
			While i < TotalChecks
				' Matching is on the text form of the number, so a printed number stored with
				' different text, such as a leading zero, will not be skipped.
				If Not htCheckNumbers.ContainsValue(ListCounter.ToString) Then
					i = i + 1
					ChkNumbers.Add(ListCounter)
					ListCounter = ListCounter + 1
				Else
					ListCounter = ListCounter + 1
					Validated = False
				End If
			End While

			OrderbyCounter = 1
			j = 0
			For k = 0 To lvChecks.Items.Count - 1
				If lvChecks.Items(k).Checked Then
					' In group mode, consecutive rows whose Pay To text matches, ignoring case,
					' share one number. j advances only when the next row in the list, checked or
					' not, has a different payee. Grouping therefore depends on the list already
					' being ordered by payee.
					If chkGroup.CheckState = CheckState.Checked Then
						If lvChecks.Items(k).SubItems.Count > 1 Then
							lvChecks.Items.Item(k).SubItems.Item(1).Text = ChkNumbers.Item(j)
							If k + 1 <= lvChecks.Items.Count - 1 Then
								If (lvChecks.Items.Item(k + 1).SubItems.Item(2).Text.ToUpper) <> (lvChecks.Items.Item(k).SubItems.Item(2).Text.ToUpper) Then
									j = j + 1
								End If
							End If
						Else
							' Rows with no Chk# sub-item get one inserted at index 1, so the
							' number lands in the Chk# column.
							lvChecks.Items(k).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, ChkNumbers.Item(j)))
							j = j + 1
						End If
					Else
						If lvChecks.Items(k).SubItems.Count > 1 Then
							lvChecks.Items.Item(k).SubItems.Item(1).Text = ChkNumbers.Item(j)
							j = j + 1
						Else
							lvChecks.Items(k).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, ChkNumbers.Item(j)))
							j = j + 1
						End If
					End If
				End If
			Next
			' The flag records that the list now holds assigned numbers; Command2_Click clears it
			' again.
			ordered = True
			Return Validated
		Catch ex As Exception

			' Errors are rethrown unchanged, so the caller receives the original exception.
			Throw
		End Try
	End Function

	Public Sub Command2_Click(eventSender As Object, eventArgs As EventArgs) Handles Command2.Click
		Dim intOwner As Integer
		' Refreshing discards any renumbering and restores the default feed and sort options
		' before reloading from the database.
		ordered = False
		optFeed(1).Checked = True
		optOrder(0).Checked = True
		intOwner = cboBank.SelectedItem.RecordID
		lvChecks.Items.Clear()
		LoadChecks()
		lblCount.Text = "Total Checks displayed: " & lvChecks.Items.Count & vbCrLf & "Selected Checks: " & GetSelectedCheckCount()

		' A width of -2 sizes the column to fit its header, while width 0 keeps the Category and
		' CheckID columns hidden.
		For Each ch As System.Windows.Forms.ColumnHeader In lvChecks.Columns
			If ch.Text <> "Category" And ch.Text <> "CheckID" Then
				ch.Width = -2
			Else
				ch.Width = 0
			End If
		Next
	End Sub

	Private Sub frmWriteMCheck_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
		Dim col As ColHeader
		Dim job As BankAccount
    Dim rs As System.Data.SqlClient.SqlDataReader
    Dim TempDate As Date
    Dim i As System.Windows.Forms.ColumnHeader

    ' Users without write-check access are sent back to the main menu, and the rest of the setup
    ' never runs.
    If currentLogin.HasAccessToWriteCheck = False Then
      Me.Hide()
      MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
      frmMainMenu.Show()
      Me.Close()
      Exit Sub
    Else
      Me.Top = TwipsToPixelsY(200)
      Me.Left = TwipsToPixelsX(700)
      ' The table must exist before BuildCheckNumHash, which clears it.
      htCheckNumbers = New Hashtable
      _BankAccounts = New BankAccounts()
      _BankAccounts.FillComboBox(cboBank, False, -1)

      'SelectDefaultBank here
      job = _BankAccounts.GetDefaultBankAccountID(gCache.GetCurrentAgent, gCache.GetCurrentLocation)
      ' With no default account for the current agent and location, the first bank in the list is
      ' used.
      If job Is Nothing Then
        cboBank.SelectedIndex = 0
      Else
        cboBank.SelectedItem = job
      End If

      lvChecks.Columns.Clear()
      ' The column order must match the sub-item order in LoadChecks. Chk# is index 1, Pay To is
      ' index 2 and CheckID is index 7, and the renumbering, duplicate and find code rely on those
      ' indexes.
      col = New ColHeader("Date", 67, HorizontalAlignment.Left, True)
      lvChecks.Columns.Add(col)

      col = New ColHeader("Chk#", 73, HorizontalAlignment.Left, True)
      lvChecks.Columns.Add(col)

      col = New ColHeader("Pay To", 100, HorizontalAlignment.Left, True)
      lvChecks.Columns.Add(col)

      col = New ColHeader("Amount", 79, HorizontalAlignment.Right, True)
      lvChecks.Columns.Add(col)

      col = New ColHeader("Account", 90, HorizontalAlignment.Left, True)
      lvChecks.Columns.Add(col)

      col = New ColHeader("Client", 93, HorizontalAlignment.Left, True)
      lvChecks.Columns.Add(col)

      col = New ColHeader("Policy#", 88, HorizontalAlignment.Left, True)
      lvChecks.Columns.Add(col)

      col = New ColHeader("CheckID", 0, HorizontalAlignment.Left, True)
      lvChecks.Columns.Add(col)

      optFeed(1).Checked = True
      optOrder(0).Checked = True
      txtTill.Value = LocalTime.Date
      ' OLE automation dates count in days, so subtracting 30 starts the range 30 days before
      ' today.
      txtDate.Value = Date.FromOADate(LocalTime.Date.ToOADate - 30)

      ordered = False
      fraPrintCheck.Visible = False
      datOther.ConnectionString = Setup.ServerConfig.ConnectionString
      datLoad.ConnectionString = Setup.ServerConfig.ConnectionString
      datCheck.ConnectionString = Setup.ServerConfig.ConnectionString

      ' The combo already has a selection here, so both calls use the chosen bank.
      LoadChecks()
      BuildCheckNumHash(cboBank.SelectedItem.RecordID)

      lblCount.Text = "Total Checks displayed: " & lvChecks.Items.Count & vbCrLf & "Selected Checks: " & GetSelectedCheckCount()
      For Each i In lvChecks.Columns
        If i.Text <> "Category" And i.Text <> "CheckID" Then
          i.Width = -2
        Else
          i.Width = 0
        End If
      Next
      SortListView(lvChecks, lvChecks.Columns(1))
      loadingForm = False
      rs = Nothing
      Try
        ' Only the first row of checkSettings is read; its ten position values fill _txtSet_0 to
        ' _txtSet_9 in the order dateTop, dateLeft through memoLeft.
        rs = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "Select * from checksettings with (nolock)")
        If rs.HasRows Then
          rs.Read()
          _txtSet_0.Text = rs("dateTop").ToString()
          _txtSet_1.Text = rs("dateLeft").ToString()
          _txtSet_2.Text = rs("payeeTop").ToString()
          _txtSet_3.Text = rs("payeeLeft").ToString()
          _txtSet_4.Text = rs("namountTop").ToString()
          _txtSet_5.Text = rs("namountLeft").ToString()
          _txtSet_6.Text = rs("wamountTop").ToString()
          _txtSet_7.Text = rs("wamountLeft").ToString()
          _txtSet_8.Text = rs("memoTop").ToString()
          _txtSet_9.Text = rs("memoLeft").ToString()
        End If
      Finally
        ' The reader is closed in the Finally block even if filling a text box throws.
        If rs IsNot Nothing Then rs.Close()
      End Try
    End If
	End Sub

	Private Sub LoadChecks()
    Dim intOwner As Integer = cboBank.SelectedItem.RecordID
    Dim op As ListViewItem
    ' The right joins keep checks with no matching client or company. Rows marked printNoShow and
    ' the Debit, NSF and EFT entries are left out. The dates are passed with start and end times
    ' so that checks dated on the last day are included.
    Using rs As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT writeCheck.*, clientInfo.applicantName, companyInfo.coName, clientInfo.policyNum " &
                     "FROM companyInfo WITH (nolock) RIGHT JOIN (clientInfo WITH (nolock) RIGHT JOIN writeCheck WITH (nolock) ON clientInfo.clientID = writeCheck.clientID) ON companyInfo.companyID = clientInfo.companyID " &
                     "WHERE printNoShow = 0  AND bankid = @bankid " &
                     "AND checkNum NOT LIKE 'Debit' AND checkNum NOT LIKE 'NSF' AND checkNum NOT LIKE 'EFT' " &
                     "AND checkDate >= @startdate AND checkDate <= @enddate ORDER BY checkNum ", New SqlClient.SqlParameter("bankid", intOwner), New SqlClient.SqlParameter("startdate", txtDate.Value & " 00:00:00"), New SqlClient.SqlParameter("enddate", txtTill.Value & " 23:59:59"))
      While rs.Read
        op = New ListViewItem
        ' Every loaded check starts checked, so renumbering and duplicate detection include it
        ' unless the user unticks it.
        op.Checked = True
        op.Text = DataConvert.ToDateTime(rs("checkDate"), Today).ToShortDateString()
        op.SubItems.Add(rs("checkNum"))
        op.SubItems.Add(rs("payTo"))
        op.SubItems.Add(FormatCurrency(rs("amount")))
        op.SubItems.Add(rs("Account"))

        If IsDBNull(rs("applicantName")) = False AndAlso CStr(rs("applicantName")) <> "" Then
          op.SubItems.Add(rs("applicantName"))
        Else
          ' A single space stands in for missing values, so every row keeps eight columns and the
          ' fixed sub-item indexes 1 to 7 stay valid.
          op.SubItems.Add(" ")
        End If

        If IsDBNull(rs("policyNum")) = False Then
          op.SubItems.Add(rs("policyNum"))
        Else
          op.SubItems.Add(" ")
        End If

        If Not IsDBNull(rs("checkID")) Then
          op.SubItems.Add(rs("checkID"))
        Else
          op.SubItems.Add(" ")
        End If
        ' The Tag keeps the checkID even though its column is hidden.
        op.Tag = rs("checkID")
        lvChecks.Items.Add(op)
      End While
    End Using
	End Sub


	Private Sub frmWriteMCheck_MouseMove(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
		' Moving over the form clears any hover underline left on the action labels.
		lblCancel.Font = FontChangeUnderline(lblCancel.Font, False)
		lblNew.Font = FontChangeUnderline(lblNew.Font, False)
		lblGo.Font = FontChangeUnderline(lblGo.Font, False)
		lblVoid.Font = FontChangeUnderline(lblVoid.Font, False)
		lblDup.Font = FontChangeUnderline(lblDup.Font, False)
	End Sub

	Private Sub frmWriteMCheck_FormClosing(ByVal eventSender As Object, ByVal eventArgs As FormClosingEventArgs) Handles Me.FormClosing
		' Closing the form always resets prnCheck.
		prnCheck = False
	End Sub
	Private Sub fraPrintCheck_MouseMove(ByRef Button As Short, ByRef Shift As Short, ByRef X As Single, ByRef Y As Single)
		lblCanc.Font = FontChangeUnderline(lblCanc.Font, False)
		lblPrn.Font = FontChangeUnderline(lblPrn.Font, False)
		lblPrintSet.Font = FontChangeUnderline(lblPrintSet.Font, False)
	End Sub
	Private Sub fraPrintSet_MouseMove(ByRef Button As Short, ByRef Shift As Short, ByRef X As Single, ByRef Y As Single)
		lblCloseA.Font = FontChangeUnderline(lblCloseA.Font, False)
	End Sub

	Private Sub lblCanc_Click(eventSender As Object, eventArgs As EventArgs) Handles lblCanc.Click
		fraPrintCheck.Visible = False
	End Sub

	Private Sub lblCanc_MouseEnter(eventSender As Object, eventArgs As EventArgs) Handles lblCanc.MouseEnter
		lblCanc.Font = FontChangeUnderline(lblCanc.Font, True)
	End Sub

	Private Sub lblCanc_MouseLeave(eventSender As Object, eventArgs As EventArgs) Handles lblCanc.MouseLeave
		lblCanc.Font = FontChangeUnderline(lblCanc.Font, False)
	End Sub

	Private Sub lblCancel_Click(eventSender As Object, eventArgs As EventArgs) Handles lblCancel.Click
		Dim Response As Short 'MsgBoxResult
        Response = MsgBox("Are you sure you want to cancel and return to Main Menu?", MsgBoxStyle.YesNo, "Confirm Cancel")
		If Response = MsgBoxResult.Yes Then 'User chose Yes
			' The selected client is cleared before leaving, so the main menu starts without one.
			selClientID = 0
            Me.Close()
            frmMainMenu.Show()
		Else
			Exit Sub 'Nothing to undo
		End If
	End Sub

  Private Sub lblCancel_MouseEnter(sender As Object, e As EventArgs) Handles lblCancel.MouseEnter
    lblCancel.Font = FontChangeUnderline(lblCanc.Font, True)
  End Sub

  Private Sub lblCancel_MouseLeave(sender As Object, e As EventArgs) Handles lblCancel.MouseLeave
    lblCancel.Font = FontChangeUnderline(lblCanc.Font, False)
  End Sub

	Private Sub lblCloseA_Click(eventSender As Object, eventArgs As EventArgs) Handles lblCloseA.Click
    Dim i As Short
    ' Reloading checkSettings gives the field names in table order; these decide the column each
    ' text box is saved to.
    datLoad.RecordSource = "checkSettings"
    datLoad.Refresh2()
    Dim strSQL As String
    Dim params As New List(Of SqlClient.SqlParameter)
    strSQL = "UPDATE checkSettings SET "
    ' Field 0 is skipped, and field i takes the value from txtSet(i - 1). This only lines up if
    ' the table's field order matches the order of the text boxes.
    For i = 1 To (datLoad.RecordSet.FieldCount - 1)
      strSQL = strSQL & datLoad.RecordSet.FieldNames(i) & "=@p" & i & ","
      params.Add(New SqlClient.SqlParameter("@p" & i, txtSet(i - 1).Text))
    Next
    ' The loop leaves a trailing comma, and this line removes it. Because there is no WHERE
    ' clause, every row of checkSettings gets the same values.
    strSQL = strSQL.Remove(strSQL.Length - 1, 1)
    SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, strSQL, params.ToArray())
    fraPrintSet.Visible = False
    ' Saving returns the user from the settings frame to the print frame.
    fraPrintCheck.BringToFront()
	End Sub

	Private Sub lblCloseA_MouseMove(eventSender As Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblCloseA.MouseMove
		lblCloseA.Font = FontChangeUnderline(lblCloseA.Font, True)
	End Sub

	Private Sub lblDup_Click(eventSender As Object, eventArgs As EventArgs) Handles lblDup.Click
		Dim i As Integer
		Dim j As Integer
		Dim intColumns As Integer
		Dim blnDupFound As Boolean
		Dim Counter As Integer
		' The label text is the toggle state: the first click highlights duplicates, and the next
		' click undoes the highlighting.
		If lblDup.Text = "Show Duplicate Checks" Then
			blnDupFound = False
			Call SortListView(lvChecks, lvChecks.Columns(2))
			optOrder(0).Checked = True
			For i = 0 To lvChecks.Items.Count - 2
				If lvChecks.Items(i).Checked Then
					Counter = (i + 1)
					' For each checked row, the scan walks forward over the following rows with
					' the same Chk# text, so only duplicates that sit next to each other in the
					' current sort order are found. A checked row in that run marks both rows red
					' and bold.
					Do While lvChecks.Items(i).SubItems(1).Text = lvChecks.Items(Counter).SubItems(1).Text
						If lvChecks.Items(Counter).Checked Then
							blnDupFound = True 'set to true if any dups are found
							lvChecks.Items(i).ForeColor = System.Drawing.Color.Red
							lvChecks.Items(i).Font = FontChangeBold(lvChecks.Items(i).Font, True)
							lvChecks.Items(Counter).ForeColor = System.Drawing.Color.Red
							lvChecks.Items(Counter).Font = FontChangeBold(lvChecks.Items(Counter).Font, True)
							For j = 1 To 7
								lvChecks.Items(i).SubItems(j).ForeColor = System.Drawing.Color.Red
								lvChecks.Items(Counter).SubItems(j).ForeColor = System.Drawing.Color.Red
								lvChecks.Items(i).SubItems(j).Font = FontChangeBold(lvChecks.Items(i).SubItems(j).Font, True)
								lvChecks.Items(Counter).SubItems(j).Font = FontChangeBold(lvChecks.Items(Counter).SubItems(j).Font, True)
							Next j
						End If
						Counter = Counter + 1
						' Exit For leaves the outer loop too, so the search ends once a run
						' reaches the last row.
						If Counter >= lvChecks.Items.Count Then Exit For
					Loop
				End If
			Next i
			If blnDupFound = True Then
				MsgBox("Duplicate Checks are highligted in Red", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Duplicates Found")
				lblDup.Text = "Undo Highlighting"
			Else
				MsgBox("No duplicate checks were found", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "No Duplicates")
			End If
		Else
			' Undo resets every row and sub-items 1 to 7 to black, regular text, whether or not
			' they were highlighted.
			For i = 0 To lvChecks.Items.Count - 1
				lvChecks.Items(i).ForeColor = System.Drawing.Color.Black
				lvChecks.Items(i).Font = FontChangeBold(lvChecks.Items(i).Font, False)
				For j = 1 To 7
					lvChecks.Items(i).SubItems(j).ForeColor = System.Drawing.Color.Black
					lvChecks.Items(i).SubItems(j).Font = FontChangeBold(lvChecks.Items(i).SubItems(j).Font, False)
				Next j
			Next i
			lblDup.Text = "Show Duplicate Checks"
		End If
	End Sub

	Private Sub lblDup_MouseEnter(eventSender As Object, eventArgs As EventArgs) Handles lblDup.MouseEnter
		lblDup.Font = FontChangeUnderline(lblDup.Font, True)
	End Sub

	Private Sub lblDup_MouseLeave(eventSender As Object, eventArgs As EventArgs) Handles lblDup.MouseLeave
		lblDup.Font = FontChangeUnderline(lblDup.Font, False)
	End Sub

	Private Sub lblGo_Click(eventSender As Object, eventArgs As EventArgs) Handles lblGo.Click
		Dim intCounter As Integer
		Dim datItem As Object
		Dim i As ListViewItem
		Dim y As ListViewItem.ListViewSubItemCollection
		Dim x As ListViewItem.ListViewSubItem

		If txtFind.Text = String.Empty Then Exit Sub
		' The previous selection and its highlight are cleared before a new search.
		For Each i In lvChecks.SelectedItems
			i.Selected = False
			i.BackColor = System.Drawing.Color.White
		Next i
		intCounter = -1
		If lvChecks.Items.Count > 0 Then
			For Each i In lvChecks.Items
				' The match is on the exact Chk# text, and only the first matching row is used.
				If i.SubItems(1).Text = txtFind.Text Then
					intCounter = i.Index
					Exit For
				End If
			Next
			If intCounter > -1 Then
				datItem = lvChecks.Items(intCounter)
			Else
				datItem = Nothing
			End If
			If datItem Is Nothing Then
        MsgBox("Check Number not found in the displayed list", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Not found")
      Else
				lvChecks.Items(intCounter).Selected = True
				lvChecks.Items(intCounter).Focused = True
				y = lvChecks.Items(intCounter).SubItems
				For Each x In y
					' The whole row is painted blue so the found check stands out, and
					' EnsureVisible below scrolls it into view.
					x.BackColor = System.Drawing.Color.Blue
				Next
				lvChecks.FocusedItem.EnsureVisible()
			End If
		Else
			MsgBox("No Checks in list to search", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Not found")
			Exit Sub
		End If
	End Sub

	Private Sub lblGo_MouseHover(eventSender As Object, eventArgs As EventArgs) Handles lblGo.MouseEnter
		lblGo.Font = FontChangeUnderline(lblGo.Font, True)
	End Sub

	Private Sub lblGo_Mouseleave(eventSender As Object, eventArgs As EventArgs) Handles lblGo.MouseLeave
		lblGo.Font = FontChangeUnderline(lblGo.Font, False)
	End Sub

End Class
