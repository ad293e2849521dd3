' Handles the form that moves policies from raters into InsurancePro. It lists pending bridge rows
' in the rgvPendingBridges grid, lets the user select, delete, load or upload them, and configures
' FSC and Accu-Auto bridge paths. Each screen is a panel: ShowPanelType hides every panel
' registered by SetupPanels and then shows one, so SetupPanels must run before any panel switch.
' During upload, GetOtherInfo and the Commit and Cancel buttons work through two shared flags.
' continueToNextBridge ends a wait loop, and cancelCommitNow stops the remaining uploads in
' btnUpload_Click.
Imports System.Text
Imports System.IO
Imports System.Threading
Imports SqlHelper
Imports SD = System.Data
Imports System.Data.SqlClient
Imports IO = System.IO
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

Partial Friend Class frmBridge
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Deletes the checked rows from both bridgeInfo and accidentInfo, after asking for
	''' confirmation, then reloads the grid whether or not the delete worked.
	''' </summary>
	Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click

		Dim answer As Int16

		Dim confirmDelete As New StringBuilder("(")
		' Checked rows are taken before the question is asked, so the same set is used for the
		' delete and for the count in the message.
		Dim selectedRows As GridViewDataRowInfo() = rgvPendingBridges.Rows.Where(Function(x) x.Cells("Selected").Value = True).ToArray

		answer = MsgBox("Are you sure you want to delete the selected policies from list?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirm Delete")

		If answer = vbNo Then
			Return
		End If

		'loop through and make csv Of selected options
		For Each bridge As GridViewDataRowInfo In selectedRows
			Dim bridgeIdValue As Integer
			If Integer.TryParse(Convert.ToString(bridge.Cells("BridgeID").Value), bridgeIdValue) Then
				confirmDelete.Append(String.Format("{0},", bridgeIdValue))
			End If
		Next
		confirmDelete.Append(")")

		Try
			ExecuteQry(String.Format("DELETE FROM bridgeInfo WHERE ClientID IN {0}", confirmDelete.ToString().Replace(",)", ")")))
			ExecuteQry(String.Format("Delete from accidentInfo where Clientid in {0}", confirmDelete.ToString().Replace(",)", ")")))

			' The count shown is the number of checked rows, not the number of IDs that parsed.
			Me.lblMessage.Text = String.Format("{0} policies deleted from upload list successfully.", selectedRows.Count)
		Catch ex As Exception
			Logging.Log(String.Format("Unable to delete records from bridgeInfo. Error:{0}. Stack:{1}", ex.Message, ex.StackTrace))
			Me.lblMessage.Text = "Failed to delete records from upload list. Please contact support."
		End Try
		RefreshList()
	End Sub

	Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
		For Each row As GridViewDataRowInfo In rgvPendingBridges.Rows
			row.Cells("Selected").Value = True
		Next

	End Sub

	Private Sub DeselectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeselectAllToolStripMenuItem.Click
		For Each row As GridViewDataRowInfo In rgvPendingBridges.Rows
			row.Cells("Selected").Value = False
		Next

	End Sub

	''' <summary>
	''' Opens the load-from-file panel, where the user picks a source before choosing the file.
	''' </summary>
	Private Sub btnLoadFromFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LoadFromFileToolStripMenuItem.Click
		ShowPanelType(PanelTypes.LoadFromFile)
	End Sub

	Private Sub btnCancelLFF_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelLFF.Click
		ShowPanelType(PanelTypes.Main)
	End Sub

	''' <summary>
	''' An OK or Yes result imports the chosen file with the source selected in cboSourceSelect. Any
	''' other result only disposes the dialog. In both cases the grid is reloaded and the main panel
	''' comes back.
	''' </summary>
	Private Sub btnOKLFF_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOKLFF.Click
		Dim theForm As New OpenFileDialog

		theForm.Title = "Bridge to InsurancePro Open File"
		theForm.Multiselect = False

		Select Case theForm.ShowDialog
			Case DialogResult.OK, DialogResult.Yes
				ShowPanelType(PanelTypes.Processing, "Uploading bridge file")
				' Lets the processing panel paint before the import blocks the UI thread.
				Application.DoEvents()
				BridgeFromFile(theForm.FileName, CType(cboSourceSelect.SelectedItem, BridgeSource).Source)
				Application.DoEvents()
			Case Else
				theForm.Dispose()
		End Select
		RefreshList()
		ShowPanelType(PanelTypes.Main)

	End Sub

	''' <summary>
	''' Commits each checked row in turn, counting the successful ones, then writes an audit entry
	''' and reports the count.
	''' </summary>
	Private Sub btnUpload_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUpload.Click
		Dim lstSelected As GridViewDataRowInfo() = rgvPendingBridges.Rows.Where(Function(x) x.Cells("Selected").Value = True).ToArray

		Dim intTotal As Integer = lstSelected.Count
		Dim intREturn As Integer = 0
		Dim numRecords As Integer = 0
		ShowPanelType(PanelTypes.Processing)

		' An exception on one row is logged and shown, and the loop goes on with the next row.
		' numRecords counts only rows whose commit returned without error and without a cancel.
		For Each dgvrow As GridViewDataRowInfo In lstSelected
			Try
				intREturn = CommitBridge(dgvrow.Cells("BridgeID").Value)
				justBridged = True
				Application.DoEvents()
				' cancelCommitNow is set by btnCancel_Click while GetOtherInfo is waiting. When it
				' is set, the uploads done so far are reported, the flag is reset, and the method
				' returns early, so later rows and the audit entry are skipped.
				If cancelCommitNow Then
					MsgBox(numRecords & " policies uploaded to InsurancePro successfully.", MsgBoxStyle.Information, "Done")

					RefreshList()
					ShowPanelType(PanelTypes.Main)
					cancelCommitNow = False
					Return
				End If
				numRecords += 1 'bridges are being processed one at a time. Hence record Number of bridges handled by bridge program. 
			Catch ex As Exception
				Dim strError As String, strErrorDtl As String
				strError = "There was an error while uploading the bridge. Here are the details: " + ex.Message
				strErrorDtl = strError + vbCrLf + vbCrLf + ex.ToString
				Logging.Log(strErrorDtl)
				MessageBox.Show(strError)
			End Try
		Next
		WriteAlfAudit("frmBridge", "btnUpload Click", "Number of Policies bridged: " & numRecords.ToString)
		' With exactly one policy bridged and a positive return from CommitBridge, that returned
		' value is used to open the policy screen.
		If numRecords = 1 AndAlso intREturn > 0 Then
			OpenPolicyScreen(False, intREturn, Nothing)
		End If
		' When processingBridged is set, it is cleared and the success message and grid reload are
		' skipped.
		If processingBridged Then
			processingBridged = False
		Else
			MsgBox(numRecords & " policies uploaded to InsurancePro successfully.", MsgBoxStyle.Information, "Done")

			RefreshList()
		End If
		ShowPanelType(PanelTypes.Main)

	End Sub

	''' <summary>
	''' Fills the upload panel from the grid row with the given BridgeID, shows that panel, and
	''' blocks until Commit or Cancel is pressed.
	''' </summary>
	Private Sub GetOtherInfo(iBridgeID As Integer)

		continueToNextBridge = False
		Dim dfrTempRow As GridViewDataRowInfo = rgvPendingBridges.Rows.FirstOrDefault(Function(x) x.Cells("BridgeID").Value = iBridgeID)

		' The displayed premium includes the company fee, for example a Premium of 500 and a
		' CompanyFee of 25 show 525 formatted as currency in the current culture. Missing values
		' count as 0.
		Dim ftotalpremium As Double = DataConvert.ToDouble(dfrTempRow.Cells("Premium").Value, 0)
		Dim fcFee As Double = DataConvert.ToDouble(dfrTempRow.Cells("CompanyFee").Value, 0)
		ftotalpremium += fcFee
		Me.txtPremium.Text = ftotalpremium.ToString("C")
		Me.txtPolicyType.Text = DataConvert.ToString(dfrTempRow.Cells("policyType").Value, String.Empty)
		Me.txtMonPayAmt.Text = String.Format("{0:C}", DataConvert.ToDouble(dfrTempRow.Cells("monthlyPayment").Value, 0))
		Me.txtPolNum.Text = DataConvert.ToString(dfrTempRow.Cells("policyNumber").Value, String.Empty)
		Me.txtDownPay.Text = String.Format("{0:C}", DataConvert.ToDouble(dfrTempRow.Cells("downPayment").Value, 0))
		Me.txtAFee.Text = String.Format("{0:C}", DataConvert.ToDouble(dfrTempRow.Cells("policyFee").Value, 0))

		Me.cboPolicyStatus.Text = "New Business"
		Me.cboCompany.Text = DataConvert.ToString(dfrTempRow.Cells("companyName").Value, String.Empty)
		Me.cboAgent.Text = currentLogin.Name
		Me.cboLoc.Text = currentAgencyLocation.AddressLine1
		Me.cboReference.Text = DataConvert.ToString(dfrTempRow.Cells("Referral").Value, String.Empty)
		Me.chkOverwrite.Visible = False
		SetErrorText(chkOverwrite, String.Empty, modGlobal.MessageType.Error)

		' The overwrite option appears only when OriginalID parses to a positive number and the
		' matching non-deleted clientInfo record has a quoteStatus of QUOTE or PROSPECT, in any
		' letter case. Otherwise it stays hidden from the reset above.
		Dim trialint As Integer
		If (Integer.TryParse(CType(dfrTempRow.Cells("OriginalID").Value, String), trialint)) Then
			If trialint > 0 Then
				Dim sQuoteProspect As String
				sQuoteProspect = CStr(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT quoteStatus FROM clientInfo WITH (NOLOCK) WHERE (Deleted = 0 or Deleted is null ) and  clientID = @id", New SqlClient.SqlParameter("id", trialint)))
				If Not String.IsNullOrEmpty(sQuoteProspect) AndAlso Not IsDBNull(sQuoteProspect) AndAlso (sQuoteProspect.ToUpper = "QUOTE" OrElse sQuoteProspect.ToUpper = "PROSPECT") Then
					Me.chkOverwrite.Visible = True
					SetErrorText(chkOverwrite, "Checking this will update a record in your system instead of generating a new policy.", modGlobal.MessageType.Tip)
				End If
			End If
		End If

		ShowPanelType(PanelTypes.Upload, CStr(dfrTempRow.Cells("clientName").Value))

		' Keeps the UI responsive while waiting: it pumps messages every 100 ms until
		' btnDone_Click or btnCancel_Click sets continueToNextBridge. Without that flag being set,
		' this loop never ends.
		While continueToNextBridge = False
			Application.DoEvents()
			Thread.Sleep(100)
		End While
		ShowPanelType(PanelTypes.Processing)

	End Sub

	''' <summary>
	''' Releases the wait in GetOtherInfo and clears any earlier cancel, so the current bridge goes
	''' ahead.
	''' </summary>
	Private Sub btnDone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCommit.Click
		cancelCommitNow = False
		continueToNextBridge = True
	End Sub

	''' <summary>
	''' Releases the same wait, but sets cancelCommitNow so btnUpload_Click stops after the current
	''' row.
	''' </summary>
	Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
		cancelCommitNow = True
		continueToNextBridge = True
	End Sub

	''' <summary>
	''' Creates the Accu-Auto data folder if the user agrees, then copies IPBridge.exe and the icon
	''' into it, overwriting older copies. It then writes IPBridge.config with this application's
	''' folder and the -accuauto command. Declining the folder creation ends the method without
	''' changes.
	''' </summary>
	Private Sub installAccu()
		Try
			If Not Directory.Exists(My.Settings.AccuAutoDataFilePath) Then
				If MessageBox.Show("Specified path for Accu-Auto was not found. Would you like me to create " & My.Settings.AccuAutoDataFilePath & "?", "Path Not Found", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.Yes Then
					Directory.CreateDirectory(My.Settings.AccuAutoDataFilePath)
				Else
					Exit Sub
				End If
			End If
			File.Copy(IO.Path.Combine(My.Application.Info.DirectoryPath, "IPBridge.exe"), IO.Path.Combine(My.Settings.AccuAutoDataFilePath, "IPBridge.exe"), True)
			File.Copy(IO.Path.Combine(My.Application.Info.DirectoryPath, "ipicon.ico"), IO.Path.Combine(My.Settings.AccuAutoDataFilePath, "IPBridge.ico"), True)

			Dim writeINI As New INIFile(IO.Path.Combine(My.Settings.AccuAutoDataFilePath, "IPBridge.config"))
			writeINI.SetValue("BridgeConfiguration", "InstallPath", My.Application.Info.DirectoryPath)
			writeINI.SetValue("BridgeConfiguration", "CMD", "-accuauto")
			writeINI.Save()
			writeINI.Close()
			MessageBox.Show("InsurancePro/Accu-Auto Bridge was installed successfully. " & vbCrLf & vbCrLf & "You should now see InsurancePro's icon on Accu-Auto's breakdown screen.", "Bridge Installation Successful")
		Catch ex As Exception
			Logging.Log(ex.ToString)
			MessageBox.Show("An error occurred while installing InsurancePro/Accu-Auto Bridge." & vbCrLf & vbCrLf & "Description: " & ex.Message, "An Error Has Occurred..", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	''' <summary>
	''' Unlike ShowPanelType, this leaves the title and the other panels as they are and only brings
	''' pnlMain to the front, filling the form.
	''' </summary>
	Private Sub btnRaterDone_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRaterDone.Click
		ShowPanel(pnlMain)
	End Sub

	Private Sub FSCBridgeToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FSCBridgeToolStripMenuItem.Click
		WriteAlfAudit("frmBridge", "FSCBridgeToolStrip", "Bridging file from FSC")
		ShowPanelType(PanelTypes.FSC)
	End Sub

	Private Sub AccuAutoBridgeToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AccuAutoBridgeToolStripMenuItem.Click
		WriteAlfAudit("frmBridge", "AccuAutoBridgeToolStrip", "Bridging file from AccuAuto")
		ShowPanelType(PanelTypes.AccuAuto)
	End Sub

	Private Sub lblEZLynx_Click(sender As Object, e As EventArgs) Handles EZLynxBridgeToolStripMenuItem.Click
		MessageBox.Show("To configure EZLynx integration, you must have:" & vbCrLf & vbCrLf & "1. InsurancePro set to require a login" & vbCrLf & _
			"2. Each InsurancePro login must be configured with an EZLynx login." & vbCrLf & _
			"   See the ""Integration"" tab on the ""Manage Agents"" screen for this setting.")
	End Sub

	''' <summary>
	''' Starts the folder browser at the current path when one is typed. The text box is changed
	''' only when a folder is confirmed.
	''' </summary>
	Private Sub btnSelectPath_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectPath.Click
		Dim selectedPath As String = String.Empty
		Dim theFolderBrowser As New FolderBrowserDialog

		If Me.txtBridgePath.Text.Length > 0 Then
			theFolderBrowser.SelectedPath = Me.txtBridgePath.Text
		End If

		If Not (theFolderBrowser.ShowDialog = DialogResult.OK) Then
			Exit Sub
		End If
		selectedPath = theFolderBrowser.SelectedPath

		If selectedPath = String.Empty Then
			Exit Sub
		End If

		Me.txtBridgePath.Text = selectedPath
	End Sub

	Private Sub btnSaveBridgeDataPath_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSaveBridgeDataPath.Click
		Me.SaveDataDirectory(Me.txtBridgePath.Text)
	End Sub

	''' <summary>
	''' A non-empty path gets a trailing backslash and is created if missing. An empty path is saved
	''' as it is.
	''' </summary>
	Private Sub SaveDataDirectory(ByVal path As String)
		If path.Length > 0 Then
			If Not path.EndsWith("\") Then
				path &= "\"
			End If
			If Directory.Exists(path) = False Then
				Directory.CreateDirectory(path)
			End If
		End If
		' The form title set by ShowPanelType decides which setting is written. The FSC panel's
		' title contains "FSC" and the Accu-Auto title does not.
		If Me.Text.Contains("FSC") Then
			Me.SaveFSCDataDirectory(path)
		Else
			Me.SaveAccuAutoDirectory(path)
		End If
	End Sub

	Private Sub SaveFSCDataDirectory(ByVal path As String)
		My.Settings.FSCDataFilePath = path

		My.Settings.Save()
	End Sub

	Private Sub SaveAccuAutoDirectory(ByVal path As String)
		My.Settings.AccuAutoDataFilePath = path

		My.Settings.Save()
	End Sub

	'Convenience Function to add panels to a list
	Private Sub SetupPanels()
		Panels.Add(pnlMain)
		Panels.Add(pnlRaterConfig)
		Panels.Add(pnlUpload)
		Panels.Add(pnlProcessing)
		Panels.Add(pnlLoadFromFile)
	End Sub

	''' <summary>
	''' Every panel is hidden first, so exactly one of the panels below is visible afterwards.
	''' FormText is used only by the Upload case, for the client name.
	''' </summary>
	Private Sub ShowPanelType(ByVal panelToShow As PanelTypes, Optional ByVal FormText As String = "")

		' Hide all panels currently in list. We only want to Show one or two at a time, so just hide everything first.
		HideAllPanels()

		' Show a single panel, depending on what phase of bridging we're in.
		Select Case panelToShow
			Case PanelTypes.Main
				Me.Text = "Transfer From Rater"
				ShowPanel(pnlMain)
			Case PanelTypes.FSC
				Me.Text = "Options for bridging with FSC Rater"
				lblRatePath.Text = "FSC Rater bridged data path:"
				lblRateNote.Text = "*Note: Please make sure this path is different from where FSC Rater stores data. InsurancePro will delete files from this folder after bridging data."
				btnBridgeFromRater.Text = "Bridge Data from FSC Rater"
				txtBridgePath.Text = My.Settings.FSCDataFilePath
				ShowPanel(pnlRaterConfig)
			Case PanelTypes.AccuAuto
				Me.Text = "Setup for bridging with Accu-Auto Rater"
				lblRatePath.Text = "Accu-Auto installation path:"
				lblRateNote.Text = "*Note: Please make sure that Accu-Auto Rater is installed properly on your computer and the above path correctly shows where Accu-Auto is installed. "
				btnBridgeFromRater.Text = "Install Accu-Auto Bridge"
				txtBridgePath.Text = My.Settings.AccuAutoDataFilePath
				ShowPanel(pnlRaterConfig)
			Case PanelTypes.Upload
				Me.Text = String.Format("Uploading information for {0}", FormText)
				lblUploadVerifyInformation.Text = String.Format("Please verify the following information for {0}:", FormText)
				ShowPanel(pnlUpload)
				chkOverwrite.Focus()
			Case PanelTypes.Processing
				Me.Text = "Processing Bridge"
				ShowPanel(pnlProcessing)
			Case PanelTypes.LoadFromFile
				Me.Text = "Bridge From File"
				cboSourceSelect.Items.Clear()
				For Each bs As BridgeSource In lstSources
					cboSourceSelect.Items.Add(bs)
				Next
				' Selecting index 0 requires lstSources to hold at least one entry.
				cboSourceSelect.SelectedIndex = 0
				ShowPanel(pnlLoadFromFile)
		End Select
	End Sub
	' Loop through every panel in the list and hide it.
	Private Sub HideAllPanels()
		For Each pnl As Panel In Panels
			HidePanel(pnl)
		Next
	End Sub

	' Show, bring to front, and set the location of this panel.
	Private Sub ShowPanel(ByVal panelToShow As Panel)

		panelToShow.Show()
		panelToShow.BringToFront()
		panelToShow.Location = m_LocationShow
		panelToShow.Dock = DockStyle.Fill
		panelToShow.Enabled = True

	End Sub

	''' <summary>
	''' Hidden panels are undocked, moved to m_LocationHide and disabled, so a panel docked to Fill
	''' never covers the one being shown.
	''' </summary>
	Private Sub HidePanel(ByVal panelToHide As Panel)

		panelToHide.Dock = DockStyle.None
		panelToHide.Hide()
		panelToHide.Location = m_LocationHide
		panelToHide.Enabled = False

	End Sub

	''' <summary>
	''' Suppresses the grid's built-in context menu on every open.
	''' </summary>
	Private Sub rgvPendingBridges_ContextMenuOpening(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.ContextMenuOpeningEventArgs) Handles rgvPendingBridges.ContextMenuOpening
		e.Cancel = True

	End Sub

	''' <summary>
	''' Grid row elements are reused while scrolling, so each branch sets the fill and border
	''' explicitly. Rows linked to an existing prospect or quote get a solid, mostly transparent
	''' green (alpha 60). When client fields are required, a blank email overrides that with yellow.
	''' </summary>
	Private Sub rgvPendingBridges_RowFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.RowFormattingEventArgs) Handles rgvPendingBridges.RowFormatting
		e.RowElement.Font = fontForGrid
		If CBool(e.RowElement.RowInfo.Cells("OriginalID").Value > 0 AndAlso (e.RowElement.RowInfo.Cells("OriginalStatus").Value.ToUpper = "PROSPECT" OrElse e.RowElement.RowInfo.Cells("OriginalStatus").Value.ToUpper = "QUOTE")) Then
			e.RowElement.DrawFill = True
			e.RowElement.GradientStyle = GradientStyles.Solid
			e.RowElement.BackColor = Color.FromArgb(60, 123, 184, 75)
		Else
			e.RowElement.DrawFill = False
			e.RowElement.DrawBorder = False
		End If
		If (e.RowElement.RowInfo.Cells("Email").Value.ToString.Trim = String.Empty AndAlso UserOptions.MakeClientFieldsRequired) Then
			e.RowElement.BackColor = Color.Yellow
			e.RowElement.DrawFill = True
			e.RowElement.DrawBorder = True
		End If
	End Sub

	''' <summary>
	''' The read-only state of column index 2 applies to the whole column and is decided from the
	''' grid's current row, not from the row of the cell being formatted.
	''' </summary>
	Private Sub rgvPendingBridges_CellFormatting(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles rgvPendingBridges.CellFormatting
		If e.CellElement.IsCurrent Then
			e.CellElement.DrawFill = False
			e.CellElement.DrawBorder = False
		End If
		If e.CellElement.ColumnIndex = 2 Then
			If rgvPendingBridges.CurrentRow.Cells("Email").Value.ToString.Trim = String.Empty AndAlso UserOptions.MakeClientFieldsRequired Then
				e.CellElement.ColumnInfo.ReadOnly = True
				e.CellElement.ToolTipText = "Email address is required. Click in the cell to enter an email address"
				e.CellElement.BackColor = Color.Red
			Else
				e.CellElement.ColumnInfo.ReadOnly = False
			End If
		End If
		' Runs on every cell format and rescans all rows each time.
		checkemailaddressfield()
	End Sub
	''' <summary>
	''' Shows lblEmailRequired when client fields are required and at least one row has a blank or
	''' whitespace-only email.
	''' </summary>
	Private Sub checkemailaddressfield()
		Dim NeedEmail As Boolean = False
		For Each row As GridViewDataRowInfo In rgvPendingBridges.Rows
			If row.Cells("Email").Value.ToString.Trim = String.Empty AndAlso UserOptions.MakeClientFieldsRequired Then
				NeedEmail = True
			End If
		Next
		If NeedEmail Then
			lblEmailRequired.Visible = True
		Else
			lblEmailRequired.Visible = False
		End If
	End Sub

	''' <summary>
	''' Only a non-empty edit in the column headed Email is saved. The first cell of the edited row
	''' supplies the ID, and the trimmed address is written before the grid and label are refreshed.
	''' </summary>
	Private Sub rgvPendingBridges_CellEndEdit(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.GridViewCellEventArgs) Handles rgvPendingBridges.CellEndEdit
		Dim bridgeid As Integer
		Dim rowindex As Integer
		Dim emailAddress As String = String.Empty
		If e.Column.HeaderText = "Email" AndAlso e.Value.ToString.Length > 0 Then
			emailAddress = e.Value.ToString.Trim
			rowindex = e.RowIndex
			bridgeid = CType((Me.rgvPendingBridges.Rows(rowindex).Cells(0).Value), Integer)
			UpdatBridgeinfo(bridgeid, emailAddress)
			rgvPendingBridges.Refresh()
			checkemailaddressfield()
		End If
	End Sub

	''' <summary>
	''' Writes the email to BridgeInfo for the row whose ClientID matches the bridge ID. A database
	''' error is swallowed, so the grid shows the new value even if it was not stored. The context
	''' is released in Finally in every case.
	''' </summary>
	Private Sub UpdatBridgeinfo(bridgeid As Integer, emailAddress As String)
		Dim cn As Object = Nothing
		cn = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)
		Try
			SqlHelper.ExecuteNonQuery(cn, CommandType.Text, "UPDATE BridgeInfo SET clientemail = @clientemail WHERE ClientID = @Clientid", New SqlClient.SqlParameter("clientemail", emailAddress), New SqlClient.SqlParameter("Clientid", bridgeid))
		Catch ex As Exception
		Finally
			If cn IsNot Nothing Then
				SqlHelper.DestroyContext(cn)
				cn = Nothing
			End If
		End Try
	End Sub

	''' <summary>
	''' A non-blank coverage choice enables Commit and clears the warning. A blank choice only shows
	''' the warning and leaves Commit's enabled state unchanged.
	''' </summary>
	Private Sub cboCov_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCov.SelectedIndexChanged
		If Not String.IsNullOrWhiteSpace(cboCov.SelectedItem.ToString) Then
			btnCommit.Enabled = True
			SetErrorText(cboCov, String.Empty, modGlobal.MessageType.Warning)
		Else
			SetErrorText(cboCov, "A Coverage selection is required", modGlobal.MessageType.Warning)
		End If
	End Sub
End Class
