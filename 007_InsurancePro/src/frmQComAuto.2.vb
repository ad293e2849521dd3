' Runs a commercial auto or cargo quote form. On load it fills the agency header and optional
' logo, then either restores a saved form or pre-fills fields from the client's clientInfo row.
' Closing asks whether to save. SaveForm may first insert a prospect clientInfo row and a
' follow-up note, then stores every TextBox and Check value through GlobalSaveForm. The flags
' bAskNewPolicy, bCreatedNewPolicy, errorOcc and NewForm carry state between load, save and
' closing.
Partial Friend Class frmQComAuto
    Inherits frmLegacyACORDForm

#Region "Windows Form Designer generated code "
    Public WithEvents _lblAgency_0 As System.Windows.Forms.Label
    Public WithEvents pic As System.Windows.Forms.PictureBox
    Public WithEvents Frame As System.Windows.Forms.Panel
    Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents lblAgency As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents ctlLine As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' The logo picture follows this checkbox, which load shows only when the agency has a logo.
    ''' </summary>
    Private Sub chkLogo_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLogo.CheckStateChanged
        pic.Visible = chkLogo.Checked
    End Sub

    Private Sub frmQComAuto_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' bAskNewPolicy lets the first save offer a new policy, and bCreatedNewPolicy stays False
        ' until SaveForm inserts a client row; closing reads it.
        bAskNewPolicy = True
        bCreatedNewPolicy = False

        ' Save As is only offered once the form has been saved before.
        If NewForm Then
            mnuSaveAs.Enabled = False
        End If

        LongFormName = "Quote - Commercial Auto or Cargo"

        AddHandler mnuSaveAs.Click, AddressOf SaveAsHandler
        AddHandler mnuExit.Click, AddressOf CloseClickHandler

        Dim ThisAgency As AgencyLocation = gCache.GetCurrentLocation()

        topForm = -1

        Me.Location = FORM_LOC
        Me.Size = New System.Drawing.Size(800, 650)
        datLoad.ConnectionString = Setup.ServerConfig.ConnectionString

        ' AutoSize lets the street and city lines grow to fit their text.
        lblAgency(1).AutoSize = True
        lblAgency(3).AutoSize = True

        ' Each text box in the control array is set to size 10 through FontChangeSize.
        For i As Short = 0 To TextBox.Count() - 1
            TextBox(i).Font = FontChangeSize(TextBox(i).Font, 10)
        Next

        ' The checkbox stays hidden unless an agency logo is loaded below.
        chkLogo.Hide()

        If Not ThisAgency Is Nothing Then
            lblAgency(0).Text = ThisAgency.Name
            lblAgency(1).Text = ThisAgency.AddressLine1
            lblAgency(3).Text = ThisAgency.City & ", " & ThisAgency.State & " " & ThisAgency.Zip
            lblAgency(6).Text = ThisAgency.Phone1
            lblAgency(8).Text = ThisAgency.Fax

            If Not ThisAgency.Logo Is Nothing Then
                ' The logo must be downloaded to its local path before LoadImageFromFile reads it
                ' from there.
                CloudStorage.CSManager.DownloadFile(AsBusinessObject(ThisAgency.Logo))
                pic.Image = LoadImageFromFile(CloudStorage.CSManager.GetLocalFilePath(AsBusinessObject(ThisAgency.Logo)))
                chkLogo.Checked = True
                chkLogo.Show()
            End If
        End If

        ' A saved form restores its values. A new form gets today's date in box 0 and the client's
        ' phone, name and street from a row that is not deleted.
        If Not NewForm Then
            LoadSavedForm()
        Else
            TextBox(0).Text = CStr(LocalTime.Date)

            datLoad.RecordSource = "SELECT applicantName, homePhone, addressStreet FROM clientInfo WHERE (deleted = 0 or deleted is null) and clientID = " & ClientID
            datLoad.Refresh2()

            With datLoad.RecordSet
                ' With no matching client row, boxes 1 to 3 stay empty and the rest of load is
                ' skipped.
                If .EOF Then Exit Sub

                TextBox(1).Text = .Item("homePhone")
                TextBox(2).Text = .Item("applicantName")
                TextBox(3).Text = .Item("addressStreet")

            End With
        End If
    End Sub

    Protected Overrides Sub FormClosingHandler(sender As Object, e As System.Windows.Forms.FormClosingEventArgs)
        If Not SendingInEmail Then
            ' errorOcc is reset first so that only an error from this save can block the close.
            ' Cancel keeps the form open, and a failed save also cancels the close so the user can
            ' fix the highlighted box.
            errorOcc = False

            Dim ReturnValue As Short = MsgBox("Do you want to save this form?", MsgBoxStyle.YesNoCancel, "Save Form")

            If ReturnValue = MsgBoxResult.Cancel Then
                e.Cancel = True
                Exit Sub
            ElseIf ReturnValue = MsgBoxResult.Yes Then
                SaveForm()
            End If

            If errorOcc Then
                e.Cancel = True
                Exit Sub
            ElseIf bCreatedNewPolicy Then
                ' Once the form closes after a new prospect was created, the policy screen opens
                ' for that ClientID.
                OpenPolicyScreen(False, ClientID, Nothing)
            End If
        End If
    End Sub

    Public Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' The checkbox visibility is remembered so it can be hidden on the printout and restored
        ' afterwards.
        Dim Temp1 As Boolean = chkLogo.Visible

        If pic.Visible Then
            Frame.ScrollControlIntoView(pic)
            pic.Focus()
        Else
            _lblAgency_0.Focus()
        End If

        frmPrtDlg.ShowDialog()

        ' Events keep being processed until the main form is re-enabled, and only then is
        ' PrintCancelled read.
        While frmMain.Enabled = False
            System.Windows.Forms.Application.DoEvents()
        End While

        If Not PrintCancelled Then
            chkLogo.Visible = False
            PrintAccForm(Me, Nothing, True, False)
        End If

        chkLogo.Visible = Temp1
    End Sub

    Private Sub SaveForm()
        Dim ErrNum As Integer

        Dim blnProspectCreated As Boolean = False
        Dim blnSaveAsNewPolicy As Boolean = False

        ' The question is asked only for an existing client and only until the user answers Yes. A
        ' failed save sets bAskNewPolicy again so the next save asks again.
        If ClientID > 0 AndAlso bAskNewPolicy Then
            If MsgBox("Do you want to save this form as a new policy?", MsgBoxStyle.YesNo, "Save as New?") = MsgBoxResult.Yes Then
                blnSaveAsNewPolicy = True
                bAskNewPolicy = False
                NewForm = True  'Prevents from creating a new combination of prospect and form just to add many forms to the same prospect.
            End If
        End If

        Try

            Dim actionNote As Note

            ' A clientInfo row is inserted when there is no client yet or the user chose a new
            ' policy.
            If ClientID <= 0 OrElse blnSaveAsNewPolicy Then

                ' WHERE 0 = 1 returns no rows but carries the clientInfo columns, so AddNew can
                ' build a blank row.
                datLoad.RecordSource = "SELECT * FROM clientInfo WITH (nolock) WHERE 0 = 1"
                datLoad.Refresh2()

                ' Insured's name is required. errorOcc makes the closing handler cancel the close.
                If TextBox(2).Text.Trim = String.Empty Then
                    MsgBox("Please enter Insured's Name before trying to save.", MsgBoxStyle.Exclamation, "Cannot Save")
                    TextBox(2).Focus()
                    errorOcc = True
                    Exit Sub
                End If

                With datLoad.RecordSet
                    .AddNew()

                    .Item("DateCreated") = LocalTime.ToString
                    .Item("sellDate") = LocalTime.Date
                    .Item("dlyear4Index") = 0
                    .Item("clientEmail") = String.Empty
                    .Item("agencyID") = currentAgencyLocation.RecordID
                    .Item("agentID") = currentLogin.RecordID

                    ' ErrNum holds the index of the text box being written so the Catch block can
                    ' highlight it. For example, a bad term value throws with ErrNum = 39, and
                    ' TextBox(39) turns yellow.
                    ErrNum = 0
                    .Item("policyEffDate") = TextBox(0).Text

                    ErrNum = 39
                    .Item("policyTerm") = TextBox(39).Text


                    .Item("policyType") = "Com Auto"

                    ErrNum = 1
                    .Item("homePhone") = TextBox(1).Text
                    ErrNum = 2
                    .Item("applicantName") = TextBox(2).Text
                    ErrNum = 3
                    .Item("addressStreet") = TextBox(3).Text

                    .Item("quoteStatus") = "Prospect"
                    .Item("premium") = 0
                    .Item("agencyFee") = 0
                    .Item("companyFee") = 0
                    .Item("downPayment") = 0
                    .Item("monthlyPayment") = 0
                    ' Update returns the new record ID, and any value of 0 or less is treated as a
                    ' failed insert.
                    ClientID = .Update()

                    If ClientID <= 0 Then
                        errorOcc = True
                        bAskNewPolicy = True

                        MsgBox("Some information that you entered in this form is not valid or too long." & vbCrLf & "Please correct it and try saving again.", MsgBoxStyle.Critical, "Save Error")

                        Exit Sub
                    Else
                        bCreatedNewPolicy = True
                    End If
                End With

                selClientID = ClientID

                ' A quote follow-up note due tomorrow is attached to the new record.
                actionNote = New Note
                With actionNote
                    .PolicyLinkID = ClientID
                    .AgentLinkID = currentLogin.RecordID
                    .CreatedDate = LocalTime()
                    .ReminderDate = LocalTime()
                    .QuoteFollowUpDate = LocalTime.Date.AddDays(1)
                    .IsReminder = False
                    .IsQuoteFollowUp = True
                    .Text = "Quote requested for Commercial Auto or Cargo Insurance. " & vbCrLf & "Please follow up."
                    .IsCritical = False

                    .Save()
                End With

                ' blnProspectCreated tells GlobalSaveForm that a prospect was just created.
                blnProspectCreated = True
            End If
            ' FormID receives the result and is passed back on later saves of this form.
            FormID = GlobalSaveForm(TextBox, Check, FormID, ClientID, "Quote - Commercial Auto or Cargo", NewForm, WriteCount, ZeroBasedControlIndexes, blnProspectCreated, Nothing)

            ' NewForm is cleared only after GlobalSaveForm returns without an exception.
            NewForm = False
        Catch Excep As System.Exception
            ' The box named by ErrNum gets the yellow highlight, and the box that last had focus
            ' goes back to white.
            TextBox(ErrNum).Focus()

            TextBox(LastFocus).BackColor = System.Drawing.Color.White
            TextBox(ErrNum).BackColor = System.Drawing.Color.Yellow
            LastFocus = ErrNum

            ' Error 3421 gets a "not valid" message, 3163 a "too long" message, and anything else
            ' shows Err.Description.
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

    Private Sub TextBox_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' The box that had focus turns white and the entered box yellow. LastFocus is updated to
        ' the entered box, and its whole text is selected so typing replaces it.
        Dim Index As Short = TextBox.GetIndex(eventSender)
        Try
            ' A failure while clearing the previous box's color is ignored so the new box is still
            ' highlighted.
            TextBox(LastFocus).BackColor = System.Drawing.Color.White
        Catch Excep As System.Exception
        End Try
        TextBox(Index).BackColor = System.Drawing.Color.Yellow
        LastFocus = Index

        TextBox(Index).SelectionStart = 0
        TextBox(Index).SelectionLength = TextBox(Index).Text.Length
    End Sub

    Private Sub TextBox_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim Index As Short = TextBox.GetIndex(eventSender)

        ' Box 12 is formatted as currency, so "1500" becomes "$1,500.00".
        If Index = 12 Then
            TextBox(12).Text = Vb6Format(TextBox(12).Text, "$###,##0.00")

        ElseIf (Index >= 36 AndAlso Index <= 37) OrElse Index = 42 OrElse Index = 49 Then
            ' Boxes 36, 37, 42 and 49 get a ###-##-#### mask, so "123456789" becomes
            ' "123-45-6789".
            TextBox(Index).Text = Vb6Format(TextBox(Index).Text, "###-##-####")

        End If

        If Index = 54 Then
            ' When box 54 contains a line break, its text is trimmed of leading and trailing
            ' whitespace, including trailing line breaks.
            If TextBox(54).Text.Contains(vbCrLf) Then
                Dim strTemp As String = TextBox(54).Text

                TextBox(54).Clear()

                TextBox(54).Text = strTemp.Trim
            End If
        End If
    End Sub

End Class
