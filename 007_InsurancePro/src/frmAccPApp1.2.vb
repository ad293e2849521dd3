' Fills in the first page of a form and handles editing it. On load it places and sizes the
' window, wires the save, close and print menus, and tells the printing base which controls to
' show, focus and scroll. A saved form is reloaded. A new one is filled from the current agency
' location and then from two queries keyed on ClientID. While editing, the entered box turns lime
' and the one left turns yellow.
Imports PdfSharp

Partial Friend Class frmAccPApp1
	Inherits frmLegacyACORDForm

	Friend WithEvents Panel1 As System.Windows.Forms.Panel

	Private Sub frmAccPApp1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		topForm = -1
		Me.Location = FORM_LOC
		Me.Size = New System.Drawing.Size(800, 650)
		ClosingForm = False
		datLoad.ConnectionString = Setup.ServerConfig.ConnectionString
		AddHandler mnuSaveAs.Click, AddressOf SaveAsHandler
		AddHandler mnuClose.Click, AddressOf CloseClickHandler
		PrintingControlToView = ctlLine(1)
		PrintingFocusControl = TextBox(1)
		PrintingScrollingControl = Panel1
		AddHandler mnuPrint.Click, AddressOf PrintHandler
		TextBox(1).Focus()
		If Not NewForm Then
			LoadSavedForm()
		Else
			TextBox(1).Text = LocalTime.Date
			TextBox(6).Text = currentAgencyLocation.Name
			TextBox(8).Text = currentAgencyLocation.AddressLine1
			TextBox(9).Text = currentAgencyLocation.City & ", " & currentAgencyLocation.State & " " & currentAgencyLocation.Zip
			TextBox(2).Text = currentAgencyLocation.Phone1
			TextBox(4).Text = currentAgencyLocation.Fax

			' The right joins keep the client row even when it has no agent or company, and a null
			' Deleted flag counts as not deleted.
			datLoad.RecordSource = "select applicantName, addressStreet, AddressCity, AddressState, AddressZip, policyEffDate, policyExpDate, policyType, policyNum, coName from  dbo.companyInfo WITH (nolock) RIGHT JOIN (dbo.agentInfo WITH (nolock) RIGHT JOIN dbo.clientInfo WITH (nolock) ON agentInfo.agentID = clientInfo.agentID) ON companyInfo.companyID = clientInfo.companyID  where (Clientinfo.Deleted = 0 or Clientinfo.Deleted is null) and clientId = " & ClientID
			datLoad.Refresh2()
			With datLoad.RecordSet
				' Leaving here also skips the coverage query, so those fields stay blank when no
				' client row matches.
				If .EOF Then Exit Sub
				TextBox(3).Text = .Item("applicantName")
				TextBox(5).Text = .Item("addressStreet")
				TextBox(7).Text = .Item("AddressCity") & ", " & .Item("AddressState") & " " & .Item("AddressZip")

				TextBox(10).Text = ToDisplayDate(.Item("policyEffDate"), "d")
				TextBox(11).Text = ToDisplayDate(.Item("policyExpDate"), "d")
			End With
			'Commercial Coverages
			datLoad.RecordSource = "select * from commercialCoverage WITH (nolock) where clientID = " & ClientID
			datLoad.Refresh2()
			' Only the first coverage row is read, and the Building and Contents labels are
			' written only when such a row exists.
			If datLoad.RecordSet.EOF Then Exit Sub
			TextBox(24).Text = "Building"
			TextBox(25).Text = datLoad.RecordSet.Item("building")
			TextBox(33).Text = "Contents"
			TextBox(34).Text = datLoad.RecordSet.Item("bpp")
			TextBox(77).Text = datLoad.RecordSet.Item("yrBuilt")
			TextBox(78).Text = datLoad.RecordSet.Item("sqft")
			TextBox(122).Text = datLoad.RecordSet.Item("Const")
		End If
	End Sub
	Public Sub mnuP1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuP1.Click
	End Sub
	Public Sub mnuP2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuP2.Click
		MultiPageForm.ShowNextPage()
	End Sub

	Private Sub TextBox_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox.Enter
		' Clamping to 1 keeps the first highlight on an existing box when no earlier focus was
		' recorded.
		If LastFocus < 1 Then LastFocus = 1
		Dim Index As Short = TextBox.GetIndex(eventSender)
		TextBox(LastFocus).BackColor = System.Drawing.Color.Yellow
		TextBox(Index).BackColor = System.Drawing.Color.Lime
		LastFocus = Index
		' Selecting all the text lets typing replace the field's contents.
		TextBox(Index).SelectionStart = 0
		TextBox(Index).SelectionLength = Len(TextBox(Index).Text)
	End Sub

	Private Sub frmAccPApp1_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		' Each activation restarts tracking and focus at box 1.
		LastFocus = 1
		Me.Location = FORM_LOC
		TextBox(1).Focus()
	End Sub
End Class
