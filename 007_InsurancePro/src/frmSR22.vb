' Fills and handles the ACORD SR-22 screen, a grid of numbered text boxes inherited from the
' legacy ACORD form base. On load, a saved form is restored; otherwise agency details come from
' the current agency location and the rest from one joined client, agent and company record. The
' Enter and Activated handlers share LastFocus to colour the box being edited. Printing waits for
' the print dialog and the main form before handing the form to the shared print routine, and
' leaving the SSN box reformats its text.
Option Compare Text
Partial Friend Class frmSR22
    Inherits InsurancePro.frmLegacyACORDForm

    Private Sub frmSR22_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim Names() As String

        topForm = -1

        ' Starts focus tracking at the lowest box index so the first Enter has a valid previous
        ' box to recolour.
        LastFocus = TextBox.LBound


        Me.Location = FORM_LOC
        Me.Size = New System.Drawing.Size(800, 650)

        WriteCount = False

        ZeroBasedControlIndexes = False

        LongFormName = "ACORD SR-22"

        AddHandler mnuSaveAs.Click, AddressOf SaveAsHandler
        AddHandler mnuClose.Click, AddressOf CloseClickHandler

        ' Set before the branch so that both the saved-form path and the query below use the
        ' configured server.
        datLoad.ConnectionString = Setup.ServerConfig.ConnectionString

        TextBox(1).Focus()

        If NewForm = False Then
            LoadSavedForm()
        Else
            'Agency Info
            TextBox(25).Text = currentAgencyLocation.Name
            TextBox(22).Text = currentAgencyLocation.AddressLine1
            TextBox(23).Text = currentAgencyLocation.City & ", " & currentAgencyLocation.State & " " & currentAgencyLocation.Zip
            TextBox(24).Text = currentAgencyLocation.Phone1


            ' The DL and SSN columns are decrypted inside the query and read back below as dl1 and
            ' ssn1. Rows flagged as deleted are skipped, and a Deleted value of null counts as not
            ' deleted.
            datLoad.RecordSource = EncryptionPreQuery() &
                "select applicantName, addressStreet, AddressCity, AddressState, AddressZip, policyEffDate, policyExpDate, policyType, policyNum, coName, fname1, lname1, " &
                FieldValueDecryptor("DL1_enc", "dl1", "") & ", dob1, " &
                FieldValueDecryptor("SSN1_enc", "ssn1", "") & ", year1, make1, model1, vin1, year2, make2, model2, vin2  from  dbo.companyInfo WITH (nolock) RIGHT JOIN (dbo.agentInfo WITH (nolock) RIGHT JOIN dbo.clientInfo WITH (nolock) ON agentInfo.agentID = clientInfo.agentID) ON companyInfo.companyID = clientInfo.companyID  where (Clientinfo.Deleted = 0 or Clientinfo.Deleted is null) and clientId = " & ClientID & ";" & EncryptionPostQuery()
            datLoad.Refresh2()

            With datLoad.RecordSet
                ' With no matching client, the form keeps only the agency fields filled above.
                If .EOF Then Exit Sub

                TextBox(18).Text = "TX"

                ' A name with exactly three space-separated parts is spread over boxes 2, 3 and 1.
                ' For example, "Ann B Lee" puts Ann in 2, B in 3 and Lee in 1. Any other count
                ' falls back to the stored fname1 and lname1 fields.
                Names = Split(!applicantName, " ")

                If UBound(Names) = 2 Then
                    TextBox(2).Text = Names(0)
                    TextBox(1).Text = Names(2)
                    TextBox(3).Text = Names(1)
                Else
                    TextBox(1).Text = !fname1
                    TextBox(2).Text = !lname1
                End If


                TextBox(4).Text = !addressStreet & " " & !AddressCity & " " & !AddressState & " " & !AddressZip
                TextBox(5).Text = !dl1
                ' The same licence value fills both box 5 and box 6.
                TextBox(6).Text = !dl1
                'applicant DOB 
                TextBox(7).Text = !dob1
                'SSN
                TextBox(8).Text = !ssn1
                TextBox(9).Text = !policyNum
                'effective date 
                TextBox(10).Text = ToDisplayDate(!policyEffDate, "d")
                TextBox(11).Text = LocalTime.Date


                TextBox(12).Text = !year1
                TextBox(13).Text = !make1 & " " & !model1
                TextBox(14).Text = !vin1

                'year 
                TextBox(15).Text = !year2
                TextBox(16).Text = !make2 & " " & !model2
                TextBox(17).Text = !vin2

                'Company name 

                TextBox(19).Text = !coName
                TextBox(20).Text = LocalTime.Date

            End With
        End If

    End Sub

    Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrint.Click

        ' Scrolls the panel back to its first line so the form is at its starting position when
        ' printed.
        Panel1.ScrollControlIntoView(ctlLine(1))

        TextBox(1).Focus()
        frmPrtDlg.ShowDialog()

        'Wait for the dialog to be forced open first
        Do While frmMain.Enabled = 0
            Application.DoEvents()
        Loop

        If PrintCancelled = False Then
            PrintAccForm(Me, Nothing, False, False)
        End If

    End Sub

    Private Sub TextBox_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox.Enter
        ' If LastFocus has no matching label index, no colours change and the text is not
        ' selected.
        If LabelIndexExists(ctlLabel, LastFocus) = False Then Exit Sub
        Dim Index As Short = TextBox.GetIndex(eventSender)

        ' The box just left is marked yellow and the new one lime. All of its text is selected so
        ' typing replaces it.
        TextBox(LastFocus).BackColor = System.Drawing.Color.Yellow
        TextBox(Index).BackColor = System.Drawing.Color.Lime
        LastFocus = Index
        TextBox(Index).SelectionStart = 0
        TextBox(Index).SelectionLength = Len(TextBox(Index).Text)

    End Sub
    Private Sub frmSR22_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' Each activation resets tracking to box 1, so the next Enter recolours box 1 as the
        ' previous box.
        LastFocus = 1
        TextBox(1).Focus()
    End Sub
    Private Sub TextBox_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox.Leave
        Dim Index As Short = TextBox.GetIndex(eventSender)
        '18 December 2006 - SSN Inputmask has been removed
        Select Case Index
            'applicant ssn
            Case 8
                ' The pattern groups digits as 3-2-4 with dashes in between.
                TextBox(Index).Text = Vb6Format(TextBox(Index).Text, "###-##-####")
        End Select

    End Sub
End Class
