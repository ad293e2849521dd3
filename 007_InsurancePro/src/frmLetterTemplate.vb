' Edits a rich-text letter template that belongs to a Supplemental record, as a child window of
' frmMain. On load it fills the description and file name fields from the record, downloads and
' shows the stored content for existing records, and binds a dropdown of placeholder tokens that
' can be inserted at the caret. Toolbar buttons toggle bold, italic and underline, and a header
' button writes location placeholders at the top. Saving goes through a panel: the menu shows the
' panel, the save button writes the RTF locally, then a background worker uploads it and its
' completion handler sends failed uploads to frmUploadIssues. The closeSilently flag ties the
' close prompt to this save path.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Threading
Imports System.Threading.Tasks

Friend Class frmLetterTemplate

  ''' <summary>
  ''' Pairs of dropdown label and token text, filled in Load and bound to cboAutoField, so the list
  ''' order here is the order the user sees.
  ''' </summary>
  Dim autoFillFields As New List(Of ItemWithTag)
  ''' <summary>
  ''' When True, FormClosing skips its prompt. It is set when the user chooses to save on close, so
  ''' btnSave_Click knows to close the form after writing. Cancel and Load reset it.
  ''' </summary>
  Dim closeSilently As Boolean = False
  ''' <summary>
  ''' Runs the cloud upload off the UI thread. If a save starts while an earlier upload is still
  ''' running, RunWorkerAsync throws, and the Catch in btnSave_Click reports it.
  ''' </summary>
  Dim WithEvents Backgroundworker1 As New BackgroundWorker
  Dim tasks As New ObservableCollection(Of Task(Of CloudStorage.CSFile))
  ''' <summary>
  ''' Load downloads existing content only when this is False, so callers opening a stored template
  ''' must clear it before the form is shown.
  ''' </summary>
  Public NewForm As Boolean = True
  Private _LetterObject As BusinessObjects.Supplemental
  ''' <summary>
  ''' Makes the form an MDI child of frmMain's default instance and shows frmMain. Load reads
  ''' LetterObject, so the letter passed in must not be Nothing.
  ''' </summary>
  Public Sub New(letter As BusinessObjects.Supplemental)
    ' This call is required by the Windows Form Designer.
    InitializeComponent()
    Me.MdiParent = frmMain
    frmMain.Show()
    Me.LetterObject = letter
  End Sub

  Public Property LetterObject() As BusinessObjects.Supplemental
    Get
      Return _LetterObject
    End Get
    Set(value As BusinessObjects.Supplemental)
      _LetterObject = value
    End Set
  End Property

#Region "Header"

  ''' <summary>
  ''' Looks up the current agency location in the cache by record ID. If the lookup gives Nothing,
  ''' it refreshes the cache and tries once more. The result can still be Nothing, and the caller
  ''' checks for that.
  ''' </summary>
  Private Function GetLocation() As AgencyLocation
    Dim loc = gCache.AgencyLocations(currentAgencyLocation.RecordID)
    If loc Is Nothing Then
      gCache.RefreshAgencyLocationsCache()
      loc = gCache.AgencyLocations(currentAgencyLocation.RecordID)
    End If
    Return loc
  End Function

#End Region

  Private Sub frmLetterTemplate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    topForm = -1
    Me.Location = FORM_LOC
    Me.Size = New Size(800, 650)
    ' The save panel stays hidden until mnuSave_Click shows it.
    fraSave.Hide()
    rtf.BorderStyle = BorderStyle.FixedSingle

    txtDesc.Text = LetterObject.ObjectName
    ' The file name box is filled only when it is visible; btnSave_Click uses the same condition
    ' before it writes FileName back.
    If txtFile.Visible Then txtFile.Text = LetterObject.FileName
    ' Only a record that is not new and has RecordID > 0 is fetched. DownloadFile stores it
    ' locally and LoadFile reads from GetLocalFilePath, so both must resolve to the same path for
    ' the content to appear.
    If (Not NewForm) And LetterObject.RecordID > 0 Then
      CloudStorage.CSManager.DownloadFile(LetterObject)
      rtf.LoadFile(CloudStorage.CSManager.GetLocalFilePath(LetterObject))
      rtf.Refresh()
    End If

    ' Each entry's second argument is the literal token inserted into the text, for example
    ' "<D1Fname>" for driver 1's first name. Drivers and vehicles are numbered 1 through 6.
    With autoFillFields
      .Add(New ItemWithTag("Today's Date", "<Date>", -1))
      .Add(New ItemWithTag("Policy's CSR", "<Agent>", -1))
      .Add(New ItemWithTag("Policy's CSR's Signature", "<AgentSig>", -1))
      .Add(New ItemWithTag("Current CSR", "<CurrAgent>", -1))
      .Add(New ItemWithTag("Current CSR's Signature", "<CurrAgentSig>", -1))
      .Add(New ItemWithTag("Location Name", "<LocationName>", -1))
      .Add(New ItemWithTag("Location Address", "<LocationAddress>", -1))
      .Add(New ItemWithTag("Location City", "<LocationCity>", -1))
      .Add(New ItemWithTag("Location State", "<LocationState>", -1))
      .Add(New ItemWithTag("Location Zip", "<LocationZip>", -1))
      .Add(New ItemWithTag("Location Phone", "<LocationPhone>", -1))
      .Add(New ItemWithTag("Location Fax", "<LocationFax>", -1))
      .Add(New ItemWithTag("Client's Name", "<Name>", -1))
      .Add(New ItemWithTag("Client's Primary Phone", "<Phone>", -1))
      .Add(New ItemWithTag("Client's Work Phone", "<Work>", -1))
      .Add(New ItemWithTag("Client's Email Address", "<email>", -1))
      .Add(New ItemWithTag("Client's Mailing Street Address", "<Address>", -1))
      .Add(New ItemWithTag("Client's Mailing City", "<City>", -1))
      .Add(New ItemWithTag("Client's Mailing State", "<State>", -1))
      .Add(New ItemWithTag("Client's Mailing Zip Code", "<Zip>", -1))
      .Add(New ItemWithTag("Client's Physical Street Address", "<PAddress>", -1))
      .Add(New ItemWithTag("Client's Physical City", "<PCity>", -1))
      .Add(New ItemWithTag("Client's Physical State", "<PState>", -1))
      .Add(New ItemWithTag("Client's Physical Zip Code", "<PZip>", -1))
      .Add(New ItemWithTag("Insurance Company", "<Company>", -1))
      .Add(New ItemWithTag("Ins. Company's Street Address", "<Coadd>", -1))
      .Add(New ItemWithTag("Ins. Company's City", "<Cocity>", -1))
      .Add(New ItemWithTag("Ins. Company's State", "<Costate>", -1))
      .Add(New ItemWithTag("Ins. Company's Zip Code", "<Cozip>", -1))
      .Add(New ItemWithTag("Ins. Company's Phone Number", "<Cophone>", -1))
      .Add(New ItemWithTag("Ins. Company's Fax Number", "<Cofax>", -1))
      .Add(New ItemWithTag("Policy Effective Date", "<Effective>", -1))
      .Add(New ItemWithTag("Policy Expiration Date", "<Expire>", -1))
      .Add(New ItemWithTag("Policy Sold Date", "<Sold>", -1))
      .Add(New ItemWithTag("Policy Number", "<Number>", -1))
      .Add(New ItemWithTag("Policy Type", "<Type>", -1))
      .Add(New ItemWithTag("Policy Premium", "<Premium>", -1))
      .Add(New ItemWithTag("Policy Coverage", "<Coverage>", -1))
      .Add(New ItemWithTag("Policy Cancellation Date", "<Cancel>", -1))
      .Add(New ItemWithTag("Agency Fee", "<Fee>", -1))
      .Add(New ItemWithTag("Down Payment", "<Down>", -1))
      .Add(New ItemWithTag("Monthly Payment", "<Monthly>", -1))
      .Add(New ItemWithTag("Coverage - BI", "<bi>", -1))
      .Add(New ItemWithTag("Coverage - PD", "<pd>", -1))
      .Add(New ItemWithTag("Coverage - PIP", "<pip>", -1))
      .Add(New ItemWithTag("Coverage - UMBI", "<umbi>", -1))
      .Add(New ItemWithTag("Coverage - UMPD", "<umpd>", -1))
      .Add(New ItemWithTag("Coverage - UIMBI", "<uimbi>", -1))
      .Add(New ItemWithTag("Coverage - UIMPD", "<uimpd>", -1))
      .Add(New ItemWithTag("Driver #1 - First Name", "<D1Fname>", -1))
      .Add(New ItemWithTag("Driver #1 - Last Name", "<D1Lname>", -1))
      .Add(New ItemWithTag("Driver #1 - DOB", "<D1Dob>", -1))
      .Add(New ItemWithTag("Driver #1 - Gender", "<D1Gender>", -1))
      .Add(New ItemWithTag("Driver #1 - Marital Status", "<D1Married>", -1))
      .Add(New ItemWithTag("Driver #1 - Relation", "<D1Relation>", -1))
      .Add(New ItemWithTag("Driver #1 - License No.", "<D1License>", -1))
      .Add(New ItemWithTag("Driver #1 - License State", "<D1LicState>", -1))
      .Add(New ItemWithTag("Driver #1 - SSN", "<D1SSN>", -1))
      .Add(New ItemWithTag("Driver #2 - First Name", "<D2Fname>", -1))
      .Add(New ItemWithTag("Driver #2 - Last Name", "<D2Lname>", -1))
      .Add(New ItemWithTag("Driver #2 - DOB", "<D2Dob>", -1))
      .Add(New ItemWithTag("Driver #2 - Gender", "<D2Gender>", -1))
      .Add(New ItemWithTag("Driver #2 - Marital Status", "<D2Married>", -1))
      .Add(New ItemWithTag("Driver #2 - Relation", "<D2Relation>", -1))
      .Add(New ItemWithTag("Driver #2 - License No.", "<D2License>", -1))
      .Add(New ItemWithTag("Driver #2 - License State", "<D2LicState>", -1))
      .Add(New ItemWithTag("Driver #2 - SSN", "<D2SSN>", -1))
      .Add(New ItemWithTag("Driver #3 - First Name", "<D3Fname>", -1))
      .Add(New ItemWithTag("Driver #3 - Last Name", "<D3Lname>", -1))
      .Add(New ItemWithTag("Driver #3 - DOB", "<D3Dob>", -1))
      .Add(New ItemWithTag("Driver #3 - Gender", "<D3Gender>", -1))
      .Add(New ItemWithTag("Driver #3 - Marital Status", "<D3Married>", -1))
      .Add(New ItemWithTag("Driver #3 - Relation", "<D3Relation>", -1))
      .Add(New ItemWithTag("Driver #3 - License No.", "<D3License>", -1))
      .Add(New ItemWithTag("Driver #3 - License State", "<D3LicState>", -1))
      .Add(New ItemWithTag("Driver #3 - SSN", "<D3SSN>", -1))
      .Add(New ItemWithTag("Driver #4 - First Name", "<D4Fname>", -1))
      .Add(New ItemWithTag("Driver #4 - Last Name", "<D4Lname>", -1))
      .Add(New ItemWithTag("Driver #4 - DOB", "<D4Dob>", -1))
      .Add(New ItemWithTag("Driver #4 - Gender", "<D4Gender>", -1))
      .Add(New ItemWithTag("Driver #4 - Marital Status", "<D4Married>", -1))
      .Add(New ItemWithTag("Driver #4 - Relation", "<D4Relation>", -1))
      .Add(New ItemWithTag("Driver #4 - License No.", "<D4License>", -1))
      .Add(New ItemWithTag("Driver #4 - License State", "<D4LicState>", -1))
      .Add(New ItemWithTag("Driver #4 - SSN", "<D4SSN>", -1))
      .Add(New ItemWithTag("Driver #5 - First Name", "<D5Fname>", -1))
      .Add(New ItemWithTag("Driver #5 - Last Name", "<D5Lname>", -1))
      .Add(New ItemWithTag("Driver #5 - DOB", "<D5Dob>", -1))
      .Add(New ItemWithTag("Driver #5 - Gender", "<D5Gender>", -1))
      .Add(New ItemWithTag("Driver #5 - Marital Status", "<D5Married>", -1))
      .Add(New ItemWithTag("Driver #5 - Relation", "<D5Relation>", -1))
      .Add(New ItemWithTag("Driver #5 - License No.", "<D5License>", -1))
      .Add(New ItemWithTag("Driver #5 - License State", "<D5LicState>", -1))
      .Add(New ItemWithTag("Driver #5 - SSN", "<D5SSN>", -1))
      .Add(New ItemWithTag("Driver #6 - First Name", "<D6Fname>", -1))
      .Add(New ItemWithTag("Driver #6 - Last Name", "<D6Lname>", -1))
      .Add(New ItemWithTag("Driver #6 - DOB", "<D6Dob>", -1))
      .Add(New ItemWithTag("Driver #6 - Gender", "<D6Gender>", -1))
      .Add(New ItemWithTag("Driver #6 - Marital Status", "<D6Married>", -1))
      .Add(New ItemWithTag("Driver #6 - Relation", "<D6Relation>", -1))
      .Add(New ItemWithTag("Driver #6 - License No.", "<D6License>", -1))
      .Add(New ItemWithTag("Driver #6 - License State", "<D6LicState>", -1))
      .Add(New ItemWithTag("Driver #6 - SSN", "<D6SSN>", -1))
      .Add(New ItemWithTag("Vehicle #1 - VIN", "<V1Vin>", -1))
      .Add(New ItemWithTag("Vehicle #1 - Year", "<V1Year>", -1))
      .Add(New ItemWithTag("Vehicle #1 - Make", "<V1Make>", -1))
      .Add(New ItemWithTag("Vehicle #1 - Model", "<V1Model>", -1))
      .Add(New ItemWithTag("Vehicle #1 - Comp/Coll", "<V1Comp>", -1))
      .Add(New ItemWithTag("Vehicle #1 - Tow", "<V1Tow>", -1))
      .Add(New ItemWithTag("Vehicle #1 - Rental", "<V1Rent>", -1))
      .Add(New ItemWithTag("Vehicle #2 - VIN", "<V2Vin>", -1))
      .Add(New ItemWithTag("Vehicle #2 - Year", "<V2Year>", -1))
      .Add(New ItemWithTag("Vehicle #2 - Make", "<V2Make>", -1))
      .Add(New ItemWithTag("Vehicle #2 - Model", "<V2Model>", -1))
      .Add(New ItemWithTag("Vehicle #2 - Comp/Coll", "<V2Comp>", -1))
      .Add(New ItemWithTag("Vehicle #2 - Tow", "<V2Tow>", -1))
      .Add(New ItemWithTag("Vehicle #2 - Rental", "<V2Rent>", -1))
      .Add(New ItemWithTag("Vehicle #3 - VIN", "<V3Vin>", -1))
      .Add(New ItemWithTag("Vehicle #3 - Year", "<V3Year>", -1))
      .Add(New ItemWithTag("Vehicle #3 - Make", "<V3Make>", -1))
      .Add(New ItemWithTag("Vehicle #3 - Model", "<V3Model>", -1))
      .Add(New ItemWithTag("Vehicle #3 - Comp/Coll", "<V3Comp>", -1))
      .Add(New ItemWithTag("Vehicle #3 - Tow", "<V3Tow>", -1))
      .Add(New ItemWithTag("Vehicle #3 - Rental", "<V3Rent>", -1))
      .Add(New ItemWithTag("Vehicle #4 - VIN", "<V4Vin>", -1))
      .Add(New ItemWithTag("Vehicle #4 - Year", "<V4Year>", -1))
      .Add(New ItemWithTag("Vehicle #4 - Make", "<V4Make>", -1))
      .Add(New ItemWithTag("Vehicle #4 - Model", "<V4Model>", -1))
      .Add(New ItemWithTag("Vehicle #4 - Comp/Coll", "<V4Comp>", -1))
      .Add(New ItemWithTag("Vehicle #4 - Tow", "<V4Tow>", -1))
      .Add(New ItemWithTag("Vehicle #4 - Rental", "<V4Rent>", -1))
      .Add(New ItemWithTag("Vehicle #5 - VIN", "<V5Vin>", -1))
      .Add(New ItemWithTag("Vehicle #5 - Year", "<V5Year>", -1))
      .Add(New ItemWithTag("Vehicle #5 - Make", "<V5Make>", -1))
      .Add(New ItemWithTag("Vehicle #5 - Model", "<V5Model>", -1))
      .Add(New ItemWithTag("Vehicle #5 - Comp/Coll", "<V5Comp>", -1))
      .Add(New ItemWithTag("Vehicle #5 - Tow", "<V5Tow>", -1))
      .Add(New ItemWithTag("Vehicle #5 - Rental", "<V5Rent>", -1))
      .Add(New ItemWithTag("Vehicle #6 - VIN", "<V6Vin>", -1))
      .Add(New ItemWithTag("Vehicle #6 - Year", "<V6Year>", -1))
      .Add(New ItemWithTag("Vehicle #6 - Make", "<V6Make>", -1))
      .Add(New ItemWithTag("Vehicle #6 - Model", "<V6Model>", -1))
      .Add(New ItemWithTag("Vehicle #6 - Comp/Coll", "<V6Comp>", -1))
      .Add(New ItemWithTag("Vehicle #6 - Tow", "<V6Tow>", -1))
      .Add(New ItemWithTag("Vehicle #6 - Rental", "<V6Rent>", -1))
    End With

    ' Binding looks up the properties "value" and "tag" on ItemWithTag by name, so a rename there
    ' must be matched here. SelectedValue then gives the token, not the label.
    With cboAutoField
      .DataSource = autoFillFields
      .DisplayMember = "value"
      .ValueMember = "tag"
    End With

    rtf.Focus()
    ' Starts each session with the close prompt active.
    Me.closeSilently = False

  End Sub

  ''' <summary>
  ''' If the user answers Yes, the close is cancelled and the save panel opens instead.
  ''' btnSave_Click then closes the form after a successful write, and this handler returns early on
  ''' that second close. If the user answers No, the form closes without saving.
  ''' </summary>
  Private Sub frmLetterTemplate_FormClosing(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    If Me.closeSilently Then
      Return
    End If

    If MessageBox.Show("Do you want to save this letter?", "Save Letter", _
                       MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
       Windows.Forms.DialogResult.Yes Then
      Me.closeSilently = True
      ' Opening the panel does not save anything; the save happens only if the user then clicks
      ' btnSave.
      Me.mnuSave_Click(sender, e)
      e.Cancel = True
    End If

  End Sub

  Private Sub btnInsertField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsertField.Click
    ' Replaces the current selection with the chosen token, or inserts the token at the caret when
    ' nothing is selected.
    rtf.SelectedText = cboAutoField.SelectedValue
    rtf.Focus()
  End Sub

  Private Sub btnBold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBold.Click
    Try
      ' SelectionFont is Nothing when the selection mixes fonts, so in that case the button does
      ' nothing.
      If rtf IsNot Nothing AndAlso rtf.SelectionFont IsNot Nothing Then
        If Not rtf.SelectionFont.Bold Then
          ' Adding or subtracting a FontStyle flag works only because the check above shows
          ' whether its bit is set. For example, Italic (2) + Bold (1) = 3, which is Bold and
          ' Italic together.
          rtf.SelectionFont = New System.Drawing.Font(rtf.SelectionFont, _
                                                      rtf.SelectionFont.Style + FontStyle.Bold)
        Else
          rtf.SelectionFont = New System.Drawing.Font(rtf.SelectionFont, _
                                                      rtf.SelectionFont.Style - FontStyle.Bold)
        End If
        rtf.Focus()
      End If
    Catch ex As Exception
      ' Formatting errors are only logged; the user sees no message.
      Logging.Log(ex.ToString)
    End Try
  End Sub

  Private Sub btnItalic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItalic.Click
    Try
      If rtf IsNot Nothing AndAlso rtf.SelectionFont IsNot Nothing Then
        ' Same toggle as bold, using the Italic bit (2). For example, Bold and Italic (3) - 2 = 1,
        ' which leaves Bold.
        If Not rtf.SelectionFont.Italic Then
          rtf.SelectionFont = New System.Drawing.Font(rtf.SelectionFont, _
                                                      rtf.SelectionFont.Style + FontStyle.Italic)
        Else
          rtf.SelectionFont = New System.Drawing.Font(rtf.SelectionFont, _
                                                      rtf.SelectionFont.Style - FontStyle.Italic)
        End If
        rtf.Focus()
      End If
    Catch ex As Exception
      Logging.Log(ex.ToString)
    End Try
  End Sub

  Private Sub btnUnderline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnderline.Click
    Try
      If rtf IsNot Nothing AndAlso rtf.SelectionFont IsNot Nothing Then
        ' Same toggle using the Underline bit (4). For example, Regular (0) + 4 = 4.
        If Not rtf.SelectionFont.Underline Then
          rtf.SelectionFont = New System.Drawing.Font(rtf.SelectionFont, _
                                                      rtf.SelectionFont.Style + FontStyle.Underline)
        Else
          rtf.SelectionFont = New System.Drawing.Font(rtf.SelectionFont, _
                                                      rtf.SelectionFont.Style - FontStyle.Underline)
        End If
        rtf.Focus()
      End If
    Catch ex As Exception
      Logging.Log(ex.ToString)
    End Try
  End Sub

  ''' <summary>
  ''' A found location is required before anything is written, but the header itself is placeholder
  ''' tokens, not the location's actual values.
  ''' </summary>
  Private Sub btnInsertHeader_Click(sender As Object, e As EventArgs) Handles btnInsertHeader.Click

    Dim location = GetLocation()

    If location IsNot Nothing Then

      With location

        ' Location Name
        rtf.SelectionStart = 0
        ' The caret is placed at the start with an empty selection, so each SelectedText
        ' assignment inserts before the existing text. Each insert leaves the caret after its own
        ' text, so the lines stack in order. The alignment and font set just before each insert
        ' apply to that inserted text.
        rtf.SelectionLength = 0
        rtf.SelectionAlignment = HorizontalAlignment.Center
        rtf.SelectionFont = New Drawing.Font("Verdana", 18, FontStyle.Bold)
        rtf.SelectedText = "<LocationName>" & Environment.NewLine
        rtf.SelectionAlignment = HorizontalAlignment.Center
        rtf.SelectionFont = New Drawing.Font("Verdana", 12, FontStyle.Bold)
        rtf.SelectedText = "<LocationAddress> <LocationCity> <LocationState> <LocationZip>" & vbCrLf
        rtf.SelectionAlignment = HorizontalAlignment.Center
        rtf.SelectionFont = New Drawing.Font("Verdana", 12, FontStyle.Bold)
        rtf.SelectedText = "Ph:<LocationPhone> Fax:<LocationFax>" & vbCrLf
        rtf.SelectionAlignment = HorizontalAlignment.Center
        rtf.SelectionFont = New Drawing.Font("Verdana", 10, FontStyle.Bold)
        ' Draws a rule line of 64 underscores, followed by a blank line.
        rtf.SelectedText = StrDup(64, "_") & vbCrLf & vbCrLf
        ' Sets the formatting at the caret so that text typed after the header is Verdana 10 bold,
        ' left-aligned.
        rtf.SelectionFont = New Drawing.Font("Verdana", 10, FontStyle.Bold)
        rtf.SelectionLength = 0
        rtf.SelectionAlignment = HorizontalAlignment.Left

      End With

    Else
      MessageBox.Show("Unable to obtain current location information.", "Header Insert Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End If

  End Sub

  Private Sub btnSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSave.Click

    ' The description is required. It is trimmed and passed through StripUnsafeValues before it is
    ' stored.
    If txtDesc.Text.Trim <> String.Empty Then
      txtDesc.Text = StripUnsafeValues(txtDesc.Text.Trim)
    Else
      MsgBox("Template Description cannot be blank. Please enter a description")
      Return
    End If

    If (txtFile.Visible) Then
      txtFile.Text = txtFile.Text.Trim
      ' Adds an rtf extension only when there is none. For example, "notice" becomes "notice." and
      ' then "notice.rtf". "notice." has an empty extension and already ends with a dot, so only
      ' "rtf" is added. "letter.doc" is kept as it is.
      If IO.Path.GetExtension(txtFile.Text).Length = 0 Then
        If Not (txtFile.Text.EndsWith(".")) Then
          txtFile.Text &= "."
        End If
        txtFile.Text &= "rtf"
      End If
      LetterObject.FileName = txtFile.Text
    End If
    ' The same cleaned description is used for both ObjectName and Description.
    LetterObject.ObjectName = StripUnsafeValues(txtDesc.Text)
    LetterObject.Description = StripUnsafeValues(txtDesc.Text)

    ' Check if file exists
    Dim fileName As String = CloudStorage.CSManager.GetLocalFilePath(LetterObject)
    ' The local path comes from the record's file name. If the user declines to overwrite, the
    ' record gets a newly generated rtf file name and RecordID -1. With that ID, Load's RecordID >
    ' 0 check no longer treats it as existing, and the path is worked out again.
    If IO.File.Exists(fileName) Then
      If MessageBox.Show("File already exists! Do you want to overwrite?", _
                         "Replace File", MessageBoxButtons.YesNo, _
                         MessageBoxIcon.Question) = DialogResult.No Then
        LetterObject.FileName = CloudStorage.CSManager.GetNewFileNameWithRelativePath("rtf")
        LetterObject.RecordID = -1
        fileName = CloudStorage.CSManager.GetLocalFilePath(LetterObject)
      End If
    End If

    Try
      ' Converts forward slashes to backslashes before SaveFile writes the file.
      fileName = fileName.Replace("/", "\")
      rtf.SaveFile(fileName)
      ' The upload starts only after the local write succeeds, and the worker receives this same
      ' LetterObject as its argument.
      Backgroundworker1.RunWorkerAsync(LetterObject)
      fraSave.Hide()
      SplitContainer1.Enabled = True
      ' This runs only when saving was chosen at the close prompt. Close triggers FormClosing
      ' again, which returns early because the flag is True.
      If Me.closeSilently Then
        rtf.Dispose()
        Me.Close()
      End If
    Catch ex As Exception
      ' If SaveFile or the upload start throws, the lines that hide the panel are skipped, so the
      ' panel stays open.
      MessageBox.Show(ex.Message, "Error Saving File", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try

  End Sub

  Private Sub BackgroundWorker1_DoWork(ByVal Sender As System.Object, ByVal e As _
        System.ComponentModel.DoWorkEventArgs) Handles Backgroundworker1.DoWork
    Dim worker As BackgroundWorker = CType(Sender, BackgroundWorker)
    ' Builds an upload descriptor from the record passed in. The upload call's return value goes
    ' through e.Result to RunWorkerCompleted.
    Dim uploadFile As New CloudStorage.CSFile(CType(e.Argument, BusinessObjects.Supplemental), _
                                              CloudStorage.CSTransferMode.Upload, Nothing)
    e.Result = CloudStorage.CSManager.ExecuteCloudFileUpload2(uploadFile)
  End Sub

  Private Sub Backgroundworker1_RunWorkerCompleted(ByVal sender As Object, _
           ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Backgroundworker1.RunWorkerCompleted
    ' A failed upload is registered with frmUploadIssues under the record's ObjectName and that
    ' window is shown. ExecuteTransferCompleted is called in both branches.
    Dim uploadFile As CloudStorage.CSFile = CType(e.Result, CloudStorage.CSFile)
    If Not uploadFile.IsCompleted Then
      frmUploadIssues.dicCSFiles.Add(uploadFile.DataObject.ObjectName, uploadFile)
      frmUploadIssues.Show()
      CloudStorage.CSManager.ExecuteTransferCompleted(uploadFile)
    Else
      CloudStorage.CSManager.ExecuteTransferCompleted(uploadFile)
    End If
  End Sub

  ''' <summary>
  ''' Closes the save panel without saving and re-enables the editor. Clearing the flag means the
  ''' next close prompts again.
  ''' </summary>
  Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click

    fraSave.Hide()
    SplitContainer1.Enabled = True
    closeSilently = False

  End Sub

  ''' <summary>
  ''' Shows the save panel and disables the editor area while it is open. The description is
  ''' selected so the user can retype it straight away.
  ''' </summary>
  Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click

    fraSave.Show()
    fraSave.BringToFront()
    txtDesc.Focus()
    txtDesc.SelectAll()
    SplitContainer1.Enabled = False

  End Sub

  ''' <summary>
  ''' Goes through FormClosing, so the save prompt still applies.
  ''' </summary>
  Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click

    Me.Close()

  End Sub

End Class
