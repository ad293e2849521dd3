' Runs a commercial insurance quote form. On load it fills the agency header from the cached
' current location, showing the logo if there is one. It then either restores a previously saved
' form or pre-fills fields from the client's clientInfo and commercialCoverage rows. Saving may
' first insert a new client row, a matching commercialCoverage row and a follow-up note, and then
' passes every text box and check box to GlobalSaveForm. The focus handlers and the save error
' path share the TextBox array and LastFocus, so the active or failing field is the one shown in
' yellow.
Option Strict Off
Option Explicit On

Imports ITCIPService.Common
Partial Friend Class frmQComm
	Inherits frmLegacyACORDForm

	Public WithEvents ctlLine As System.Windows.Forms.Label
	Public WithEvents pic As System.Windows.Forms.PictureBox
	Public WithEvents _lblAgency_0 As System.Windows.Forms.Label
	Public WithEvents Panel1 As System.Windows.Forms.Panel
	''' <summary>
	''' In these control arrays the numeric index is each field's identity across load, save and
	''' leave-formatting. For example, TextBox 46 to 51 are the money fields and TextBox 16 is the
	''' renewal date.
	''' </summary>
	Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents lblAgency As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem

	''' <summary>
	''' The logo picture follows the check box. Printing hides the check box itself but leaves the
	''' picture as it is.
	''' </summary>
	Private Sub chkLogo_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLogo.CheckStateChanged

		pic.Visible = chkLogo.Checked

	End Sub

	Private Sub frmQComm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' bAskNewPolicy makes the first save of an existing client ask whether to create a new
		' policy. SaveForm sets bCreatedNewPolicy, and the closing handler reads it.
		bAskNewPolicy = True
		bCreatedNewPolicy = False
		' A new form has nothing saved under it yet, so Save As starts disabled.
		If NewForm Then
			mnuSaveAs.Enabled = False
		End If
		LongFormName = "Quote - Commercial"

		AddHandler mnuSaveAs.Click, AddressOf SaveAsHandler
		AddHandler mnuExit.Click, AddressOf CloseClickHandler

		Dim c As AgencyLocation
		c = gCache.GetCurrentLocation
		Dim i As Integer
		topForm = -1
		Location = FORM_LOC
		Size = New System.Drawing.Size(800, 650)
		datLoad.ConnectionString = Setup.ServerConfig.ConnectionString
		' The renewal date defaults to one week from today. SaveForm writes this box to
		' policyRenDate.
		TextBox(16).Text = LocalTime.Date.AddDays(7)
		lblAgency(1).AutoSize = True
		lblAgency(3).AutoSize = True
		For i = 0 To TextBox.Count - 1
			TextBox(i).Font = FontChangeSize(TextBox(i).Font, 10)
		Next i
		' The check box stays hidden unless the location has a logo. The file must be downloaded
		' before it can be loaded from its local path.
		chkLogo.Hide()
		If Not c Is Nothing Then
			lblAgency(0).Text = c.Name
			lblAgency(1).Text = c.AddressLine1
			lblAgency(3).Text = c.City + ", " + c.State + " " + c.Zip
			lblAgency(6).Text = c.Phone1
			lblAgency(8).Text = c.Fax
			If Not c.Logo Is Nothing Then
				CloudStorage.CSManager.DownloadFile(AsBusinessObject(c.Logo))
				pic.Image = LoadImageFromFile(CloudStorage.CSManager.GetLocalFilePath(AsBusinessObject(c.Logo)))
				chkLogo.Checked = True
				chkLogo.Show()
			End If
		End If
		' An existing form restores its saved values and skips the database pre-fill below.
		If Not NewForm Then
			LoadSavedForm()
			Exit Sub
		End If

		' The effective date defaults to today and is replaced if a client row is found.
		TextBox(0).Text = LocalTime.Date
		Dim recTmp As InsurancePro.IPDataControls.RecordSetSQL
		' The query is wrapped in the encryption pre- and post-query text and selects clientInfo
		' columns through the decrypted selection. The right joins keep the client even without a
		' matching agent or company. Deleted rows are excluded, treating a null Deleted as not
		' deleted.
		datLoad.RecordSource = EncryptionPreQuery() & "SELECT " & DecryptedTableSelection("clientInfo", "*", "") & " FROM " _
			 & " dbo.companyInfo WITH (nolock) RIGHT JOIN (dbo.agentInfo WITH (nolock) RIGHT JOIN dbo.clientInfo WITH (nolock) ON agentInfo.agentID = clientInfo.agentID) ON companyInfo.companyID = clientInfo.companyID " _
			 & "WHERE (Clientinfo.Deleted = 0 or Clientinfo.Deleted is null) and clientId = " & ClientID & ";" & EncryptionPostQuery()
		datLoad.Refresh2()

		recTmp = datLoad.RecordSet
		' With no matching client, the fields keep their defaults and commercialCoverage is never
		' queried.
		If recTmp.EOF Then Exit Sub
		TextBox(0).Text = ToDisplayDate(recTmp("policyEffDate"), "d")
		TextBox(45).Text = recTmp("policyTerm")
		' Business name wins over applicant name. This mirrors SaveForm, which puts TextBox 1 into
		' businessName only when TextBox 10 is filled.
		If recTmp("businessName").ToString <> String.Empty Then
			TextBox(1).Text = recTmp("businessName")
		Else
			TextBox(1).Text = recTmp("applicantName")
		End If
		TextBox(2).Text = recTmp("addressStreet")
		TextBox(3).Text = recTmp("AddressCity")
		TextBox(4).Text = recTmp("AddressState")
		TextBox(5).Text = recTmp("AddressZip")
		TextBox(6).Text = recTmp("homePhone")
		TextBox(7).Text = recTmp("workphone")
		' Money values use a currency pattern, so a premium of 1234.5 shows as "$1,234.50".
		TextBox(46).Text = Vb6Format(recTmp("premium"), "$###,##0.00")
		TextBox(47).Text = Vb6Format(recTmp("companyFee"), "$###,##0.00")
		TextBox(48).Text = Vb6Format(recTmp("agencyFee"), "$###,##0.00")
		TextBox(50).Text = Vb6Format(recTmp("downPayment"), "$###,##0.00")
		TextBox(51).Text = Vb6Format(recTmp("monthlyPayment"), "$###,##0.00")
		TextBox(53).Text = recTmp("clientNote")
		recTmp = Nothing

		' Coverage values come from the current row of commercialCoverage for the same client.
		datLoad.RecordSource = "SELECT * FROM commercialCoverage WITH (nolock) WHERE clientID = " & ClientID
		datLoad.Refresh2()
		TextBox(12).Text = datLoad.RecordSet("Business")
		TextBox(30).Text = Vb6Format(datLoad.RecordSet("building"), "$###,##0.00")
		TextBox(31).Text = Vb6Format(datLoad.RecordSet("bpp"), "$###,##0.00")
		TextBox(32).Text = Vb6Format(datLoad.RecordSet("loe"), "$###,##0.00")
		TextBox(35).Text = Vb6Format(datLoad.RecordSet("pump"), "$###,##0.00")
		TextBox(33).Text = Vb6Format(datLoad.RecordSet("sign"), "$###,##0.00")
		datLoad.RecordSet("yrBuilt") = TextBox(19).Text
		datLoad.RecordSet("sqft") = TextBox(22).Text
		datLoad.RecordSet("Const") = TextBox(21).Text
		datLoad.RecordSet("roof") = TextBox(26).Text
		datLoad.RecordSet("alarm") = Check(0).CheckState
		TextBox(39).Text = Vb6Format(datLoad.RecordSet("genagg"), "$###,##0.00")
		TextBox(40).Text = Vb6Format(datLoad.RecordSet("proagg"), "$###,##0.00")
		TextBox(41).Text = Vb6Format(datLoad.RecordSet("Personal"), "$###,##0.00")
		TextBox(42).Text = Vb6Format(datLoad.RecordSet("eachocc"), "$###,##0.00")
		TextBox(43).Text = Vb6Format(datLoad.RecordSet("fire"), "$###,##0.00")
		TextBox(44).Text = Vb6Format(datLoad.RecordSet("med"), "$###,##0.00")
		TextBox(29).Text = Vb6Format(datLoad.RecordSet("annRec"), "$###,##0.00")
	End Sub

	Protected Overrides Sub FormClosingHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
		Dim Response As Short

		' When the form is being sent by email, closing goes ahead with no prompt at all.
		If Not SendingInEmail Then
			' errorOcc is cleared first so that only a failure in this save cancels the close.
			' Answering Cancel keeps the form open without saving.
			errorOcc = False
			Response = MsgBox("Do you want to save this form?", MsgBoxStyle.YesNoCancel, "Save Form")
			If Response = MsgBoxResult.Cancel Then
				e.Cancel = True
				Exit Sub
			ElseIf Response = MsgBoxResult.Yes Then
				SaveForm()
			End If
			If errorOcc Then
				e.Cancel = True
				Exit Sub
			End If
			' The policy screen opens only for a client that a save on this form created.
			If bCreatedNewPolicy Then
				OpenPolicyScreen(False, ClientID, Nothing)
			End If
		End If

	End Sub

	''' <summary>
	''' Brings the logo, or else the agency name label, into view and gives it focus before the
	''' print dialog opens. The check box's visibility is saved and restored around printing.
	''' </summary>
	Public Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim visibleLogo As Boolean
		visibleLogo = chkLogo.Visible
		If pic.Visible Then
			Panel1.ScrollControlIntoView(pic)
			pic.Focus()
		Else
			_lblAgency_0.Focus()
		End If
		frmPrtDlg.ShowDialog()
		' Pumps window messages until frmMain is enabled again, and only then reads
		' PrintCancelled.
		Do While Not frmMain.Enabled
			System.Windows.Forms.Application.DoEvents()
		Loop
		If Not PrintCancelled Then
			' Hiding the check box keeps it out of the printed form.
			chkLogo.Visible = False
			Dim f As Form = Me
			PrintAccForm(f, Nothing, True, False)
		End If
		chkLogo.Visible = visibleLogo
	End Sub

	''' <summary>
	''' For a new client, or when the user chooses a new policy, inserts the clientInfo row, the
	''' commercialCoverage row and a follow-up note. In every case it then calls GlobalSaveForm. Any
	''' failure sets errorOcc, which makes the closing handler cancel, and re-arms bAskNewPolicy.
	''' </summary>
	Private Sub SaveForm()
		Dim CtlNum As Integer
		Dim newPolicy As Boolean
		Dim newRecord As Boolean

		newRecord = False
		newPolicy = False
		If ClientID > 0 Then
			' After a Yes, the question is not asked again. A No leaves it armed, so the next save
			' asks again.
			If bAskNewPolicy Then
				If (MsgBox("Do you want to save this form as a new policy?", MsgBoxStyle.YesNo, "Save as New?") = MsgBoxResult.Yes) Then
					newPolicy = True
					bAskNewPolicy = False
					NewForm = True
				End If
			End If
		End If
		Try

			If ClientID <= 0 OrElse newPolicy Then
				Dim rs As InsurancePro.IPDataControls.RecordSetSQL
				' The impossible condition returns an empty recordset that has the table's
				' columns, ready for AddNew.
				datLoad.RecordSource = "SELECT * FROM clientInfo WITH (nolock) WHERE 0 = 1"
				datLoad.Refresh2()
				' The name check runs before AddNew, so a missing name adds no row.
				If TextBox(1).Text.Trim = "" Then
					MsgBox("Please enter Insured's Name before trying to save.", MsgBoxStyle.Exclamation, "Cannot Save")
					TextBox(1).Focus()
					errorOcc = True
					Exit Sub
				End If
				rs = datLoad.RecordSet
				rs.AddNew()
				rs("DateCreated") = LocalTime.ToString
				rs("sellDate") = LocalTime.Date          'Appl date
				rs("dlyear4Index") = 0
				rs("clientEmail") = String.Empty
				' CtlNum records the text box being written so the error handler can focus and
				' highlight it. Fields without a text box leave it unchanged, so an error on one
				' of them highlights the previous box.
				CtlNum = 0
				rs("policyEffDate") = TextBox(0).Text '0 Appl Date
				CtlNum = 45
				rs("policyTerm") = TextBox(45).Text
				' The expiration date is today plus 30 days, computed in OLE Automation date
				' serials.
				rs("policyExpDate") = DateTime.FromOADate(LocalTime.Date.ToOADate + 30)
				CtlNum = 16
				rs("policyRenDate") = TextBox(16).Text
				rs("policyType") = "Commercial"
				CtlNum = 1
				' When TextBox 10 is filled it becomes the applicant and TextBox 1 becomes the
				' business name. For example, "Acme LLC" in TextBox 1 and "J Doe" in TextBox 10
				' give applicant "J Doe" and business "Acme LLC". Otherwise TextBox 1 is the
				' applicant and the business name is blank.
				rs("applicantName") = IIf(TextBox(10).Text.Trim <> String.Empty, TextBox(10).Text, TextBox(1).Text)
				CtlNum = 10
				rs("businessName") = IIf(TextBox(10).Text.Trim <> String.Empty, TextBox(1).Text, String.Empty)
				CtlNum = 2
				rs("addressStreet") = TextBox(2).Text 'Street
				CtlNum = 3
				rs("AddressCity") = TextBox(3).Text 'City
				CtlNum = 4
				rs("AddressState") = TextBox(4).Text 'State
				CtlNum = 5
				rs("AddressZip") = TextBox(5).Text 'Zip
				CtlNum = 6
				rs("homePhone") = TextBox(6).Text 'home phone
				CtlNum = 7
				rs("workphone") = TextBox(7).Text 'work phone
				rs("priorInsurance") = 0
				CtlNum = 46
				rs("premium") = valueFromString(TextBox(46).Text)               'Premium
				CtlNum = 47
				rs("companyFee") = valueFromString(TextBox(47).Text)            'companyPolicyFee
				CtlNum = 48
				rs("agencyFee") = valueFromString(TextBox(48).Text)             'agencyPolicyFee
				rs("agencyCommission") = 0
				rs("agentCommission") = 0
				CtlNum = 50
				rs("downPayment") = valueFromString(TextBox(50).Text)   'downpayment
				CtlNum = 51
				rs("monthlyPayment") = valueFromString(TextBox(51).Text)
				CtlNum = 53
				rs("clientNote") = TextBox(53).Text
				rs("quoteStatus") = "Prospect"
				rs("policyNum") = String.Empty
				rs("fileNum") = GetFileNumber(rs("applicantName").ToString, False)
				rs("agentID") = currentLogin.RecordID
				rs("agencyID") = currentAgencyLocation.RecordID
				rs("searchName") = rs("applicantName")
				' Update returns the new record's ID, and a value that is not positive is treated
				' as a failed insert.
				ClientID = rs.Update()
				If Not ClientID > 0 Then
					errorOcc = True
					bAskNewPolicy = True
					MsgBox("Some information that you entered in this form is not valid or too long." & vbCrLf & "Please correct it and try saving again.", MsgBoxStyle.Critical, "Save Error")
					Exit Sub
				End If
				bCreatedNewPolicy = True
				' Points the selected client at the new record.
				selClientID = ClientID
				rs = Nothing
				datLoad.RecordSource = "SELECT * FROM commercialCoverage WITH (nolock) WHERE 0 = 1"
				datLoad.Refresh2()
				datLoad.RecordSet.AddNew()
				datLoad.RecordSet("clientID") = ClientID
				' The new coverage row has both its gl and prop flags set to 1.
				datLoad.RecordSet("gl") = 1
				datLoad.RecordSet("prop") = 1
				CtlNum = 34
				datLoad.RecordSet("glass") = valueFromString(TextBox(34).Text)
				CtlNum = 27
				datLoad.RecordSet("numEmp") = TextBox(27).Text
				CtlNum = 28
				datLoad.RecordSet("payroll") = valueFromString(TextBox(28).Text)
				CtlNum = 20
				datLoad.RecordSet("ownLease") = TextBox(20).Text
				CtlNum = 13
				datLoad.RecordSet("yrsBuss") = TextBox(13).Text
				CtlNum = 14
				datLoad.RecordSet("spcLic") = TextBox(14).Text
				CtlNum = 15
				datLoad.RecordSet("curIns") = TextBox(15).Text
				CtlNum = 12
				datLoad.RecordSet("Business") = TextBox(12).Text
				CtlNum = 30
				datLoad.RecordSet("building") = valueFromString(TextBox(30).Text)
				CtlNum = 31
				datLoad.RecordSet("bpp") = valueFromString(TextBox(31).Text)
				CtlNum = 32
				datLoad.RecordSet("loe") = valueFromString(TextBox(32).Text)
				CtlNum = 35
				datLoad.RecordSet("pump") = valueFromString(TextBox(35).Text)
				CtlNum = 33
				datLoad.RecordSet("sign") = valueFromString(TextBox(33).Text)
				CtlNum = 19
				datLoad.RecordSet("yrBuilt") = TextBox(19).Text
				CtlNum = 22
				datLoad.RecordSet("sqft") = TextBox(22).Text
				CtlNum = 21
				datLoad.RecordSet("Const") = TextBox(21).Text
				CtlNum = 26
				datLoad.RecordSet("roof") = TextBox(26).Text
				datLoad.RecordSet("alarm") = Check(0).CheckState
				CtlNum = 39
				datLoad.RecordSet("genagg") = valueFromString(TextBox(39).Text)
				CtlNum = 40
				datLoad.RecordSet("proagg") = valueFromString(TextBox(40).Text)
				CtlNum = 41
				datLoad.RecordSet("Personal") = valueFromString(TextBox(41).Text)
				CtlNum = 42
				datLoad.RecordSet("eachocc") = valueFromString(TextBox(42).Text)
				CtlNum = 43
				datLoad.RecordSet("fire") = valueFromString(TextBox(43).Text)
				CtlNum = 44
				datLoad.RecordSet("med") = valueFromString(TextBox(44).Text)
				CtlNum = 29
				datLoad.RecordSet("annRec") = valueFromString(TextBox(29).Text)
				datLoad.RecordSet.Update()

				' A follow-up note linked to the new client and agent, due tomorrow.
				Dim follow As Note = New Note
				With follow
					.PolicyLinkID = ClientID
					.AgentLinkID = currentLogin.RecordID
					.CreatedDate = LocalTime()
					.ReminderDate = LocalTime()
					.QuoteFollowUpDate = LocalTime.Date.AddDays(1)
					.IsReminder = False
					.IsQuoteFollowUp = True
					.Text = "Quote requested for Commercial Insurance. " & vbCrLf _
					& "Please follow up."
					.IsCritical = False
					.Save()
				End With
				newRecord = True
			End If
			' Runs for new and existing clients alike. newRecord tells it whether client rows were
			' just created, and the returned FormID is kept. Clearing NewForm makes later saves
			' update this form.
			FormID = GlobalSaveForm(TextBox, Check, FormID, ClientID, LongFormName, NewForm, WriteCount, ZeroBasedControlIndexes, newRecord, Nothing)
			NewForm = False
		Catch SaveErr As Exception
			' Moves the yellow highlight from the previous box to box CtlNum. Err.Number chooses
			' between an invalid-value message, a too-long message and a general one.
			TextBox(CtlNum).Focus()
			TextBox(LastFocus).BackColor = System.Drawing.Color.White '&H80000005
			TextBox(CtlNum).BackColor = System.Drawing.Color.Yellow '&H80000018
			LastFocus = CtlNum
			If Err.Number = 3421 Then
				MsgBox("The information that you entered in this field is not valid." & vbCrLf & "Please correct it and try saving again.", MsgBoxStyle.Critical, "Save Error")
			ElseIf Err.Number = 3163 Then
				MsgBox("The information that you entered in this field is too long." & vbCrLf & "Please delete extra characters and try saving again.", MsgBoxStyle.Critical, "Save Error")
			Else
				MsgBox("Error Saving Form!" & vbCrLf & Err.Description & vbCrLf & "Form Not Saved! Please correct error in the highlighted text box and try saving again.", MsgBoxStyle.Critical, "Save Error")
			End If
			errorOcc = True
			bAskNewPolicy = True

		End Try
	End Sub

	''' <summary>
	''' Highlights the entered box and selects all its text. The Try guards against a LastFocus that
	''' no longer indexes a box.
	''' </summary>
	Private Sub TextBox_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim Index As Short = TextBox.GetIndex(eventSender)
		Try
			TextBox(LastFocus).BackColor = System.Drawing.Color.White '&H80000005
		Catch excep As Exception
		End Try
		TextBox(Index).BackColor = System.Drawing.Color.Yellow '&H80000018
		LastFocus = Index
		TextBox(Index).SelectionStart = 0
		TextBox(Index).SelectionLength = TextBox(Index).Text.Length
	End Sub

	Private Sub TextBox_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim Index As Short = TextBox.GetIndex(eventSender)

		TextBox(LastFocus).BackColor = System.Drawing.Color.White '&H80000005
		TextBox(Index).BackColor = System.Drawing.Color.Yellow '&H80000018
		LastFocus = Index

		' Leaving a box reformats it by index. Box 0 is left unchanged, boxes 6 to 9 get a phone
		' pattern, and the listed money ranges get the currency pattern.
		Select Case Index

			Case 0
			Case 6 To 9
				TextBox(Index).Text = Vb6Format(TextBox(Index).Text, "(###)###-####")

			Case 30 To 35, 39 To 44, 46 To 51
				TextBox(Index).Text = Vb6Format(TextBox(Index).Text, "$###,##0.00")
		End Select
	End Sub

End Class
