' Runs the company maintenance form: selecting a company loads its companyInfo row into the edit
' controls, and Save writes those controls back as an insert or an update. A new company also gets
' a matching contacts row. The handlers share form state: addOrEdit picks insert or update,
' editing blocks memo and label actions during an edit, grdLoading mutes grid events while the
' grids are being filled, and ABCompanyID holds the linked company id. Commission rates are stored
' as fractions and shown as "P2" percentages, so the conversion runs both ways between load,
' leave, parse and save.
Imports InsurancePro.Setup
Imports InsurancePro.modGlobal
Imports System.Drawing.Imaging
Imports System.Threading

Partial Friend Class frmCompanies
	Inherits System.Windows.Forms.Form

	Private Sub btnSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSave.Click

		' This check runs before any SQL, so a company can never be saved with a blank or
		' whitespace-only name.
		If txtName.Text.Trim.Length = 0 Then
			MessageBox.Show("Company Name cannot be blank.", "Cannot Save", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			txtName.Focus()
			Exit Sub
		End If

		Dim SQL As String = String.Empty

		' An addOrEdit of 0 means insert. Any other value updates the row whose companyID is the
		' Tag of the selected list item.
		If addOrEdit = 0 Then
			SQL = "INSERT INTO companyInfo (coName, coAddressLine1, coAddressLine2, coAddressCity, coAddressState, coAddressZip, coPhone1, coFax, coEmail1, coWeb, agencyCode, commissionPercent, commColl, commBase, coPayMethod, MGA, CollectCommOnFees, DateModified, ABCompanyID,CompFeeOptions) VALUES (@coName, @coAddressLine1, @coAddressLine2, @coAddressCity, @coAddressState, @coAddressZip, @coPhone1, @coFax, @coEmail1, @coWeb, @agencyCode, @commissionPercent, @commColl, @commBase, @coPayMethod, @MGA, @CollectCommOnFees, GETDATE(), @ABCompanyID,@CompFeeOptions)"
		Else
			SQL = "UPDATE companyInfo SET coName = @coName, coAddressLine1 = @coAddressLine1, coAddressLine2 = @coAddressLine2, coAddressCity = @coAddressCity, coAddressState = @coAddressState, coAddressZip = @coAddressZip, coPhone1 = @coPhone1, coFax = @coFax, coEmail1 = @coEmail1, coWeb = @coWeb, agencyCode = @agencyCode, commissionPercent = @commissionPercent, commColl = @commColl, commBase = @commBase, coPayMethod = @coPayMethod, MGA = @MGA, CollectCommOnFees = @CollectCommOnFees, DateModified = GETDATE(), ABCompanyID = @ABCompanyID, CompFeeOptions = @CompFeeOptions " & _
				" WHERE companyID = @RecordID"
		End If

		' One parameter set serves both statements. @RecordID is passed even on insert, where the
		' INSERT text does not use it, and falls back to -1 with no selection. txtComm normally
		' holds text such as "12.50%" from txtComm_Leave, which becomes 12.50 and then 0.125. The
		' combos are saved as SelectedIndex, so the order of their items defines the stored codes
		' that the load handler maps back. The checkboxes are saved as 1 or 0.
		SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, SQL, _
								  New SqlClient.SqlParameter("@RecordID", If(lstCompanies.SelectedItem Is Nothing, -1, lstCompanies.SelectedItem.tag)), _
								  New SqlClient.SqlParameter("@coName", txtName.Text), _
								  New SqlClient.SqlParameter("@coAddressLine1", txtAdd.Text), _
								  New SqlClient.SqlParameter("@coAddressLine2", txtAdd2.Text), _
								  New SqlClient.SqlParameter("@coAddressCity", txtCity.Text), _
								  New SqlClient.SqlParameter("@coAddressState", cboState.SelectedValue), _
								  New SqlClient.SqlParameter("@coAddressZip", txtZip.Text), _
								  New SqlClient.SqlParameter("@coPhone1", mtbPH1.Text), _
								  New SqlClient.SqlParameter("@coFax", mtbFax.Text), _
								  New SqlClient.SqlParameter("@coEmail1", txtEmail.Text), _
								  New SqlClient.SqlParameter("@coWeb", txtWebsite.Text), _
								  New SqlClient.SqlParameter("@agencyCode", txtAcode.Text), _
								  New SqlClient.SqlParameter("@commissionPercent", If(txtComm.Text.Trim.Length = 0, 0.0, CType(txtComm.Text.Trim.Replace("%", String.Empty), Double) / 100)), _
								  New SqlClient.SqlParameter("@commColl", cboColl.SelectedIndex), _
								  New SqlClient.SqlParameter("@commBase", cboBase.SelectedIndex), _
								  New SqlClient.SqlParameter("@coPayMethod", cboPay.SelectedIndex), _
								  New SqlClient.SqlParameter("@MGA", If(chkMGA.Checked, 1, 0)), _
								  New SqlClient.SqlParameter("@CollectCommOnFees", If(chkCommissionOnFees.Checked, 1, 0)), _
				   New SqlClient.SqlParameter("@ABCompanyID", ABCompanyID),
				   New SqlClient.SqlParameter("@CompFeeOptions", cboFeeOptions.SelectedIndex))

		' Only a new company gets a contacts row, in category 'Insurance Company'. The main phone
		' goes to contactWork and the fax to contactPhone2. An update does not touch this contact.
		If addOrEdit = 0 Then
			SQL = "INSERT INTO contacts (contactName, contactAdd, contactCity, contactState, contactZip, contactPhone1, contactWork, contactCell, contactPhone2, contactEmail1, contactWeb, contactNotes, cCategory) " & _
					"VALUES (@contactName, @contactAdd, @contactCity, @contactState, @contactZip, '', @contactWork, '', @contactPhone2, @contactEmail1, @contactWeb, '', 'Insurance Company')"
			SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, SQL, _
									  New SqlClient.SqlParameter("@contactName", txtName.Text), _
									  New SqlClient.SqlParameter("@contactAdd", txtAdd.Text), _
									  New SqlClient.SqlParameter("@contactCity", txtCity.Text), _
									  New SqlClient.SqlParameter("@contactState", cboState.SelectedValue), _
									  New SqlClient.SqlParameter("@contactZip", txtZip.Text), _
									  New SqlClient.SqlParameter("@contactWork", mtbPH1.Text), _
									  New SqlClient.SqlParameter("@contactPhone2", mtbFax.Text), _
									  New SqlClient.SqlParameter("@contactEmail1", txtEmail.Text), _
									  New SqlClient.SqlParameter("@contactWeb", txtWebsite.Text))
		End If
		' Resets the mode flag to the insert value, so another save stays an insert unless other
		' code changes the flag first.
		addOrEdit = 0

		MessageBox.Show("Company information saved successfully!", "Save successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
		btnSave.Hide()
		btnCancel.Hide()

		RefreshCompanyList()

		' The companies cache is rebuilt on a separate thread so the form does not wait for it.
		' Until that thread finishes, the cache may not yet show this save.
		Dim myThread As New System.Threading.Thread(AddressOf gCache.RefreshCompaniesCache)
		myThread.Start()

		editing = False
		ClearAllTextBoxes()
		lstCompanies.Enabled = True
		' Clearing the selection raises lstCompanies_SelectedIndexChanged, which finds no item and
		' disables TabControl1.
		lstCompanies.SelectedIndex = -1
		LockAllBoxes()
		btnAddCommPercent.Show()
	End Sub

	''' <summary>
	''' Toggles on the button caption: "Edit" unlocks txtNotes, and "Save" writes the memo and locks
	''' the box again. Both are refused while the main record is being edited.
	''' </summary>
	Private Sub btnSaveMemo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSaveMemo.Click
		If lstCompanies.SelectedItem Is Nothing Then Exit Sub

		If editing Then
			MessageBox.Show("Please Save or Cancel current edit!", "Cannot Edit Notes", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		Else
			If btnSaveMemo.Text = "Edit" Then
				btnSaveMemo.Text = "Save"
				btnCancelMemo.Enabled = True
				txtNotes.ReadOnly = False
			Else
				' Only the memo and DateModified are written here, so other fields left unsaved in
				' the controls are not stored by this path.
				SqlHelper.ExecuteNonQuery(ServerConfig.ConnectionString, CommandType.Text, _
					"UPDATE companyInfo SET [memo] = @memo, DateModified = GETDATE() WHERE companyID = @RecordID", _
										  New SqlClient.SqlParameter("@memo", txtNotes.Text), _
										  New SqlClient.SqlParameter("@RecordID", lstCompanies.SelectedItem.tag))
				btnSaveMemo.Text = "Edit"
				btnCancelMemo.Enabled = False
				txtNotes.ReadOnly = True
				' Tag keeps the last saved memo text, as the load handler also sets it.
				txtNotes.Tag = txtNotes.Text
			End If
		End If

	End Sub

	''' <summary>
	''' Fills frmLabels with a 10 by 3 grid of identical address labels for the selected company.
	''' Each cell is 2.63 in wide and 1 in high, and its textbox is 0.125 in smaller in each
	''' direction.
	''' </summary>
	Private Sub lblStat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblStat.Click
		If lstCompanies.SelectedItem Is Nothing Then
			Exit Sub
		End If
		If editing Then
			MessageBox.Show("Please Save or Cancel current edit!", "Cannot View Stats", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		Else

			Dim bLabelHeight As Double '    The height of a label
			Dim bLabelWidth As Double '    The width of a label
			Dim bPrevWidth As Double '    The width of the previous label
			Dim bPrevHeight As Double '    The height of the previous label

			Dim bLeftMargin As Double '    The width of the left margin for the page
			Dim bTopMargin As Double '    The height of the top margin for the page

			Dim iLabelRows As Short '    The number of rows of labels
			Dim iLabelColumns As Short '    The number of columns of labels

			Dim iLabelCount As Short '    The total number of labels
			Dim iCurrRow As Short '    The current row in which we are printing
			Dim iCurrColumn As Short '    The current column in which we are printing
			Dim iCurrControlIndex As Short '    The current index of the label textbox control

			Dim X As Integer

			bLabelHeight = 1
			bLabelWidth = 2.63
			iLabelRows = 10
			iLabelColumns = 3
			iCurrControlIndex = 0
			iCurrRow = 1
			iCurrColumn = 1

			bLeftMargin = 0.25
			bTopMargin = 0.25

			'    These are the callouts from the form to the actual form controls
			On Error Resume Next

			' Worked positions: column 1 is at 0.25 in, column 2 at 0.25 + 2.63 + 0.125 = 3.005
			' in, and column 3 at 5.76 in. Row 3 has its top at 0.25 + 2 × 1 + 0.125 = 2.375 in.
			With frmLabels
				.Show()
				For X = 1 To iLabelRows
					'    Loop for the number of rows of labels
					'Start a new textbox in the form
					For iCurrColumn = 1 To iLabelColumns
						'    Loop for the number of columns of labels
						'Start a new textbox control where applicable
						If iCurrControlIndex > 0 Then
							' Index 0 of the textbox control array is used as it is on frmLabels.
							' Each later index is created through Load before it is placed.
							.TextBox.Load(iCurrControlIndex)
						End If
						.TextBox(iCurrControlIndex).Left = ToPixelsX(bLeftMargin, Compatibility.VB6.ScaleMode.Inches)
						.TextBox(iCurrControlIndex).Top = ToPixelsY(bTopMargin + 0.125, Compatibility.VB6.ScaleMode.Inches)
						.TextBox(iCurrControlIndex).Width = ToPixelsX(bLabelWidth - 0.125, Compatibility.VB6.ScaleMode.Inches)
						.TextBox(iCurrControlIndex).Height = ToPixelsY(bLabelHeight - 0.125, Compatibility.VB6.ScaleMode.Inches)
						.TextBox(iCurrControlIndex).BorderStyle = BorderStyle.Fixed3D
						.TextBox(iCurrControlIndex).Visible = True
						' The second address line is printed only when it has text, so a label has
						' either three or four lines.
						If txtAdd2.Text.Trim.Length = 0 Then
							.TextBox(iCurrControlIndex).Text = txtName.Text & vbCrLf & txtAdd.Text & vbCrLf & txtCity.Text & ", " & cboState.SelectedValue & ", " & txtZip.Text
						Else
							.TextBox(iCurrControlIndex).Text = txtName.Text & vbCrLf & txtAdd.Text & vbCrLf & txtAdd2.Text & vbCrLf & txtCity.Text & ", " & cboState.SelectedValue & ", " & txtZip.Text
						End If
						iCurrControlIndex = (iCurrControlIndex) + 1
						iLabelCount = (iLabelCount) + 1
						bLeftMargin = bLeftMargin + bLabelWidth + 0.125
					Next iCurrColumn
					' Each new row starts back at the left margin and moves down one label height.
					bLeftMargin = 0.25
					bTopMargin = bTopMargin + bLabelHeight
				Next X
			End With
		End If

	End Sub


	''' <summary>
	''' With nothing selected, the tabs are disabled and the controls are left as they are.
	''' Otherwise every box is cleared and then refilled from the database.
	''' </summary>
	Private Sub lstCompanies_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCompanies.SelectedIndexChanged
		If lstCompanies.SelectedItem Is Nothing Then
			TabControl1.Enabled = False
			Exit Sub
		Else
			TabControl1.Enabled = True
		End If

		ClearAllTextBoxes()

		Dim dr As SqlClient.SqlDataReader = Nothing
		Try
			' The row is read WITH (NOLOCK), so a change still in progress in another session can
			' show up here. The key is the Tag of the selected item.
			dr = SqlHelper.ExecuteReader(ServerConfig.ConnectionString, CommandType.Text, "SELECT coName, coAddressLine1, coAddressLine2, coAddressCity, coAddressState, coAddressZip, coPhone1, coFax, coEmail1, coWeb, agencyCode, commissionPercent, commColl, commBase, coPayMethod, MGA, CollectCommOnFees, Memo, ABCompanyId,CompFeeOptions  FROM dbo.companyInfo WITH (nolock) WHERE companyID = @RecordID", _
										 New SqlClient.SqlParameter("@RecordID", lstCompanies.SelectedItem.tag))
			If dr.HasRows Then
				dr.Read()
				' ToString on a DBNull value gives an empty string, so null text columns show as
				' empty boxes.
				txtName.Text = dr.Item("coName").ToString
				txtAdd.Text = dr.Item("coAddressLine1").ToString
				txtAdd2.Text = dr.Item("coAddressLine2").ToString
				txtCity.Text = dr.Item("coAddressCity").ToString
				cboState.SelectedValue = dr.Item("coAddressState").ToString
				txtZip.Text = dr.Item("coAddressZip").ToString
				mtbPH1.Text = AddFormatingtoPhoneNo(dr.Item("coPhone1").ToString)
				mtbFax.Text = AddFormatingtoPhoneNo(dr.Item("coFax").ToString)
				txtEmail.Text = dr.Item("coEmail1").ToString
				txtWebsite.Text = dr.Item("coWeb").ToString
				txtAcode.Text = dr.Item("agencyCode").ToString
				' The stored fraction is shown as a percentage, for example 0.125 as "12.50%".
				' Null becomes "0.00%".
				txtComm.Text = DataConvert.ToDouble(dr.Item("commissionPercent"), 0).ToString("P2")
				' The stored codes are the combo indexes written by btnSave_Click, with 0 used
				' when the value is null.
				cboColl.SelectedIndex = DataConvert.ToInt32(dr.Item("commColl"), 0)
				cboBase.SelectedIndex = DataConvert.ToInt32(dr.Item("commBase"), 0)
				cboPay.SelectedIndex = DataConvert.ToInt32(dr.Item("coPayMethod"), 0)
				cboFeeOptions.SelectedIndex = DataConvert.ToInt32(dr.Item("CompFeeOptions"), 0)
				chkMGA.Checked = CBool(dr.Item("MGA"))
				chkCommissionOnFees.Checked = (DataConvert.ToInt32(dr.Item("CollectCommOnFees"), 0) <> 0)
				' The memo box is unlocked just long enough to set its text and Tag, then left
				' read-only with the button back in its "Edit" state.
				txtNotes.ReadOnly = False
				txtNotes.Text = dr.Item("Memo").ToString
				txtNotes.Tag = txtNotes.Text
				txtNotes.ReadOnly = True
				btnSaveMemo.Text = "Edit"
				btnCancelMemo.Enabled = False

				' A null link id gives -1, which the link text below reads as "not configured".
				' m_holdABCompanyID changes only when a value is present.
				If Not IsDBNull(dr.Item("ABCompanyId")) Then
					ABCompanyID = dr.Item("ABCompanyId")
					m_holdABCompanyID = dr.Item("ABCompanyId")
				Else
					ABCompanyID = -1
				End If


			End If

			' The attachment list reloads here only when that tab is already open. Otherwise
			' TabControl1_Selecting loads it when the tab is chosen.
			If TabControl1.SelectedTab.Name = tabAttachments.Name Then
				LoadImageList(lstDesc)
				ClearPreview()
			End If

			If ABCompanyID > -1 Then
				lnkAgencyBuzzCompID.Text = "Company Configured - Click here to change"
			Else
				lnkAgencyBuzzCompID.Text = "Click Here to Configure"
			End If


		Catch ex As SqlClient.SqlException
			Logging.Log(ex.ToString)

			' SqlException number -2 is a client timeout. Choosing Yes runs this handler again
			' with the same arguments, and the error report below is still sent when that call
			' returns.
			If ex.Number = -2 Then
				If MessageBox.Show("The connection to the server has timed-out. Would you like to try to " & _
					 "reconnect?", "Connection Timeout", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = System.Windows.Forms.DialogResult.Yes Then
					lstCompanies_SelectedIndexChanged(sender, e)
				End If
			End If

			SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
			Exit Sub
		Finally
			' The reader is closed on every path, including the Exit Sub in the catch block.
			If Not dr Is Nothing Then
				dr.Close()
			End If
		End Try

	End Sub

	''' <summary>
	''' Only digits, control keys such as Backspace, and "." are accepted, so "%" and "-" cannot be
	''' typed into the commission box.
	''' </summary>
	Private Sub txtComm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComm.KeyPress
		If Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse e.KeyChar = "." Then
		Else
			e.Handled = True
		End If
	End Sub

	''' <summary>
	''' Leaves the field in the display form that btnSave_Click expects. "12.5" becomes 0.125 and
	''' then "12.50%". "250" is capped at "100" and becomes "100.00%". A blank box becomes "0.00%".
	''' </summary>
	Private Sub txtComm_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtComm.Leave
		If txtComm.Text.Trim.Length > 0 Then
			' The "%" is removed first, so leaving a field that already shows "12.50%" formats the
			' same value again.
			txtComm.Text = txtComm.Text.Trim.Replace("%", String.Empty)
			If Not IsNumeric(txtComm.Text) Then
				MessageBox.Show("Please enter a valid Commission Percentage!", "Not Updated", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				txtComm.Text = String.Empty
				Call txtComm.Focus()
				Exit Sub
			End If
		Else
			txtComm.Text = "0"
		End If

		If DataConvert.ToDouble(txtComm.Text, 0) > 100 Then txtComm.Text = "100"
		txtComm.Text = (CDbl(txtComm.Text) / 100).ToString("P2")

	End Sub

	''' <summary>
	''' Runs only for real user edits, not while grdLoading is set or outside edit mode. Column 0
	''' holds the commission type, which must not be blank and must not already exist for the
	''' selected company. Columns 1 and 2 hold rates from 0 to 100, checked on the typed text.
	''' </summary>
	Private Sub dgComm_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgComm.CellValidating
		If grdLoading Then Exit Sub

		If Not dgComm.IsCurrentCellInEditMode Then Exit Sub

		If dgComm.SelectedCells(e.ColumnIndex).Value Is Nothing Then Exit Sub

		If e.ColumnIndex = 0 Then
			If e.FormattedValue.ToString.Trim.Length = 0 Then
				MessageBox.Show("Blank values are not allowed.", "Not Updated", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				e.Cancel = True
				Exit Sub
			End If

			If CommissionTypeExistsFor(lstCompanies.SelectedItem.tag, e.FormattedValue) Then
				MessageBox.Show("This type of Commission already exists for " & lstCompanies.SelectedItem.Value & "! Please enter a different commission type.", "Not Updated", MessageBoxButtons.OK, MessageBoxIcon.Error)
				e.Cancel = True
				Exit Sub
			End If
		End If

		' Validation happens before CellParsing, so a typed "15" or "15 %" is range-checked as 15
		' and only then stored as 0.15.
		If e.ColumnIndex = 1 OrElse e.ColumnIndex = 2 Then
			If Not IsNumeric(e.FormattedValue.ToString.Replace(" %", String.Empty)) Then
				MessageBox.Show("Please enter a valid Commission Percentage!", "Not Updated", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				e.Cancel = True
				Exit Sub
			Else
				If DataConvert.ToDouble(e.FormattedValue.ToString.Replace(" %", String.Empty), 0) > 100 OrElse DataConvert.ToDouble(e.FormattedValue.ToString.Replace(" %", String.Empty), 0) < 0 Then
					MessageBox.Show("Please enter a valid commission percentage.", "Not Updated", MessageBoxButtons.OK, MessageBoxIcon.Warning)
					e.Cancel = True
					Exit Sub
				End If
			End If
		End If
	End Sub

	''' <summary>
	''' Column 0 is the NAIC code: exactly 5 or 6 characters, and rejected if NAICCodeAlreadyExists
	''' finds it. That call receives only the code, not the company. Column 1 must not be empty.
	''' </summary>
	Private Sub dgNAIC_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgNAIC.CellValidating
		If grdLoading Then Exit Sub
		If Not dgNAIC.IsCurrentCellInEditMode Then Exit Sub
		If e.ColumnIndex = 0 Then
			If e.FormattedValue.ToString.Length <> 5 AndAlso e.FormattedValue.ToString.Length <> 6 Then
				MessageBox.Show("NAIC Codes must be 5 to 6 Characters in length. Please try again.", "Not Updated", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				e.Cancel = True
				Exit Sub
			Else
				If NAICCodeAlreadyExists(e.FormattedValue) Then
					MessageBox.Show("NAIC already exists in Database! Please enter a different Code.", "Not Updated", MessageBoxButtons.OK, MessageBoxIcon.Error)
					e.Cancel = True
					Exit Sub
				End If
			End If

		End If

		If e.ColumnIndex = 1 Then
			If e.FormattedValue.ToString.Length = 0 Then
				MessageBox.Show("You must enter a NAIC Code Name/Description. Please try again.", "Not Updated", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				e.Cancel = True
				Exit Sub
			End If
		End If


	End Sub

	Private Sub dgNAIC_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles dgNAIC.RowsAdded
		If grdLoading Then Exit Sub

		'dont' fire on load
		If e.RowIndex < 1 Then Exit Sub
		Try
			' The row being entered sits just above the grid's new row, so row e.RowIndex - 1 gets
			' the company name in column 1 and the company id in column 2.
			dgNAIC.Rows(e.RowIndex - 1).Cells(1).Value = lstCompanies.Text
			dgNAIC.Rows(e.RowIndex - 1).Cells(2).Value = lstCompanies.SelectedItem.tag
		Catch ex As Exception
			Logging.Log(ex.ToString)
		End Try

	End Sub

	''' <summary>
	''' As with dgNAIC, the row just above the newly added row gets the selected company id, here in
	''' column 3.
	''' </summary>
	Private Sub dgComm_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles dgComm.RowsAdded
		If grdLoading Then Exit Sub
		Try
			dgComm.Rows(e.RowIndex - 1).Cells(3).Value = lstCompanies.SelectedItem.tag
		Catch ex As Exception
			Logging.Log(ex.ToString)
		End Try

	End Sub

	''' <summary>
	''' Turns a typed rate into the stored fraction: "15%" or "15" becomes 0.15. On text that cannot
	''' be parsed, a message is shown and the value is set to 0.
	''' </summary>
	Private Sub dgComm_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs) Handles dgComm.CellParsing
		If e.ColumnIndex = 1 OrElse e.ColumnIndex = 2 Then
			Try
				e.Value = Double.Parse(e.Value.ToString.Replace("%", String.Empty)) / 100
				e.ParsingApplied = True
			Catch ex As Exception
				MessageBox.Show("Invalid commission rate.", "Invalid information", MessageBoxButtons.OK, MessageBoxIcon.Error)
				e.Value = 0
			End Try
		End If
	End Sub

	''' <summary>
	''' Underlines any of the listed labels while the pointer is over it, so they look like links. A
	''' new Font is built on each enter and each leave.
	''' </summary>
	Private Sub ButtonLabel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNAIC.MouseEnter, lblStat.MouseEnter, lblEdit.MouseEnter, lblDelCo.MouseEnter, lblAdd.MouseEnter, lnkScan.MouseEnter
		CType(sender, Label).Font = New Font(CType(sender, Label).Font, FontStyle.Underline)
	End Sub

	Private Sub ButtonLabel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNAIC.MouseLeave, lblStat.MouseLeave, lblEdit.MouseLeave, lblDelCo.MouseLeave, lblAdd.MouseLeave, lnkScan.MouseLeave
		CType(sender, Label).Font = New Font(CType(sender, Label).Font, FontStyle.Regular)
	End Sub

#Region "Attachments"
	''' <summary>
	''' An invalid email disables Save and the send button. A valid one enables both. A blank box
	''' clears the error and enables Save but leaves the send button as it was.
	''' </summary>
	Private Sub txtEmail_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.Leave
		If txtEmail.Text.Trim.Length > 0 Then
			If vldEmail(txtEmail.Text.Trim) = False Then
				SetErrorText(txtEmail, "Email address not in proper form", MessageType.Error)
				btnSendEmail.Enabled = False
				btnSave.Enabled = False
			Else
				SetErrorText(txtEmail, String.Empty, MessageType.Error)
				btnSendEmail.Enabled = True
				btnSave.Enabled = True
			End If
		Else
			SetErrorText(txtEmail, String.Empty, MessageType.Error)
			btnSave.Enabled = True
		End If
	End Sub

	''' <summary>
	''' Follows the same pattern as the email check, but gates the website button instead of the
	''' send button.
	''' </summary>
	Private Sub txtWebsite_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWebsite.Leave
		If txtWebsite.Text.Trim.Length > 0 Then
			If vldWebAddress(txtWebsite.Text.Trim) = False Then
				SetErrorText(txtWebsite, "Web address not in proper form", MessageType.Error)
				btnGoWebsite.Enabled = False
				btnSave.Enabled = False
			Else
				SetErrorText(txtWebsite, String.Empty, MessageType.Error)
				btnGoWebsite.Enabled = True
				btnSave.Enabled = True
			End If
		Else
			SetErrorText(txtWebsite, String.Empty, MessageType.Error)
			btnSave.Enabled = True
		End If
	End Sub
	''' <summary>
	''' The list is unbound before Sorted changes, because a data-bound ListBox cannot be sorted. It
	''' is then bound again, and the old selection is restored by position.
	''' </summary>
	Private Sub chkSortImagesAlphabetically_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSortImagesAlphabetically.CheckedChanged
		Dim ds As Object = lstDesc.DataSource
		Dim lastIndex = lstDesc.SelectedIndex
		lstDesc.DataSource = Nothing
		lstDesc.Sorted = chkSortImagesAlphabetically.Checked
		lstDesc.DataSource = ds
		lstDesc.SelectedIndex = lastIndex
	End Sub


	''' <summary>
	''' Stops any tab change while no company is selected. Choosing the attachments tab loads that
	''' company's list first.
	''' </summary>
	Private Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting
		If Not lstCompanies.SelectedItem Is Nothing Then
			If e.TabPage.Name = tabAttachments.Name Then LoadImageList(lstDesc)
		Else
			MessageBox.Show("Please select a Company first!", "No Company Selected", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			e.Cancel = True
		End If
	End Sub
#End Region

End Class
