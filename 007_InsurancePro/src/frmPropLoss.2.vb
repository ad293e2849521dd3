' Fills in a property-loss form and handles its printing and field highlighting. On load, a saved
' form is restored, or a new one is prefilled with the agency location and with client and policy
' data looked up by ClientID. Printing opens a dialog and pumps events until the main form is
' enabled again, then prints unless the user cancelled. Text boxes share a LastFocus index so that
' entering a box can recolour the one left before it.
Option Strict Off
Option Explicit On
Imports BusinessObjects
Imports BusinessObjects.SharedClasses
Imports InsurancePro.IPDataControls

Partial Friend Class frmPropLoss
	Inherits InsurancePro.frmLegacyACORDForm

	Private Sub frmPropLoss_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		topForm = - 1
		
		Location = FORM_LOC
		Me.Size = New System.Drawing.Size(800, 650)
		AddHandler mnuSaveAs.Click, AddressOf SaveAsHandler
		AddHandler mnuClose.Click, AddressOf CloseClickHandler
        
        datLoad.ConnectionString = Setup.ServerConfig.ConnectionString
		TextBox(1).Focus
		
		If Not newForm Then
			LoadSavedForm
		Else
			
			TextBox(1).Text = LocalTime.Date
			TextBox(3).Text = currentAgencyLocation.Name
			TextBox(7).Text = currentAgencyLocation.AddressLine1
			TextBox(8).Text = currentAgencyLocation.City & ", " & currentAgencyLocation.State & " " & currentAgencyLocation.Zip
			TextBox(2).Text = currentAgencyLocation.Phone1
            ' The right joins keep the client row even when it has no agent or company, and a null
            ' Deleted flag counts as not deleted.
            datLoad.RecordSource = "select applicantName, addressStreet, AddressCity, AddressState, AddressZip, policyEffDate, " & "policyExpDate, policyType, policyNum, coName from  dbo.companyInfo WITH (nolock) RIGHT JOIN " & "(dbo.agentInfo WITH (nolock) RIGHT JOIN dbo.clientInfo WITH (nolock) ON " & "agentInfo.agentID = clientInfo.agentID) ON companyInfo.companyID = clientInfo.companyID " & " where (Clientinfo.Deleted = 0 or Clientinfo.Deleted is null) and clientId = " & CStr(ClientID)

			datLoad.Refresh2()
			
			With datLoad.RecordSet
                ' If no client row matches, the sub exits with only the date and agency fields
                ' filled.
                If .EOF Then Exit Sub
                TextBox(28).Text = .Item("applicantName")
                TextBox(31).Text = .Item("addressStreet")
                TextBox(33).Text = .Item("AddressCity") & ", " & .Item("AddressState") & " " & .Item("AddressZip")

                TextBox(10).Text = ToDisplayDate(.Item("policyEffDate"), "d")
                TextBox(14).Text = ToDisplayDate(.Item("policyExpDate"), "d")
                TextBox(13).Text = .Item("policyNum")
                ' The carrier name is filled only when the policy type is not Commercial.
                If .Item("policyType") <> "Commercial" Then TextBox(9).Text = .Item("coName")
            End With
		End If
	End Sub
	Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrint.Click
		Panel1.ScrollControlIntoView(ctlLine(1))
		TextBox(1).Focus
        My.Forms.frmPrtDlg.ShowDialog()
        ' Waits here until frmMain is re-enabled, so PrintCancelled is read only after the dialog
        ' has settled.
        While Not My.Forms.frmMain.Enabled
            'UPGRADE_WARNING: Application.DoEvents has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
            System.Windows.Forms.Application.DoEvents()
        End While
		
		If Not PrintCancelled Then PrintAccForm(Me, Nothing, False, False)
	End Sub
	
	Private Sub TextBox_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox.Enter
		' A LastFocus of zero or less becomes 1, so the first entry always has a valid box to
		' recolour.
		If LastFocus <= 0 Then LastFocus = 1
		Dim Index As Short = TextBox.GetIndex(eventSender)

        ' The previous box is recoloured before LastFocus is overwritten below; swapping these
        ' steps would lose it.
        TextBox(CShort(LastFocus)).BackColor = Color.Yellow
		TextBox(Index).BackColor = System.Drawing.Color.Lime
		LastFocus = Index
		TextBox(Index).SelectionStart = 0
		TextBox(Index).SelectionLength = Len(TextBox(Index).Text)
	End Sub
	
	Private Sub frmPropLoss_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		' Resetting to 1 makes the next Enter recolour box 1 as the box left.
		LastFocus = 1
		TextBox(1).Focus
	End Sub
	

End Class
