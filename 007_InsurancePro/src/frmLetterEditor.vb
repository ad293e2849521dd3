' Merges client, policy, agency and agent data into an RTF letter template, lets the user edit the
' letter, and saves or prints the result. On load the form fetches the agency logo. It then either
' opens a previously saved letter by FormID, or finds the template row by file name, downloads its
' RTF from cloud storage, and replaces each <Tag> it finds with a value from one client query.
' Saving writes the editor contents to a local file and hands the record to a BackgroundWorker
' that uploads it; uploads that do not complete are passed to an upload-issues form. Printing
' copies the RTF into a print control and records a client note, plus a mail log row when the user
' option is on. The Silent flag suppresses the save prompt and the print dialog.
Imports System.Data.SqlClient
Imports System.IO
Imports InsurancePro.BusinessObjects
Imports InsurancePro.CloudStorage

''' <summary>
''' Callers must set ClientID and either FormID or SourceLetterFilename before the form loads. The
''' Load handler reads them once to decide what to open and whose data to merge, so changing them
''' after Show has no effect on the opened letter.
''' </summary>
Friend Class frmLetterEditor
    'call loadSignature prior to copy and paste

    Private _ClientID As Integer = -1
    ''' <summary>
    ''' A value below 1 means there is no saved record yet. In that case the Load handler opens the
    ''' template instead, and SaveForm creates a new record and asks for a description.
    ''' </summary>
    Private _FormID As Integer = -1

    ''' <summary>
    ''' Used only on the template path: it must equal the FileName column of a non-deleted Letter
    ''' row, or the lookup in the Load handler falls back to -1.
    ''' </summary>
    Private _SourceLetterFilename As String = String.Empty
    ''' <summary>
    ''' Becomes the ObjectName of a newly saved letter and appears in the printed note and mail log
    ''' text. LoadSavedForm overwrites it with the stored object's name.
    ''' </summary>
    Private _SourceLetterDescription As String = String.Empty
    ''' <summary>
    ''' When True, closing neither asks to save nor saves, and printing skips the dialog and goes
    ''' straight to the configured printer.
    ''' </summary>
    Private _Silent As Boolean = False
    Private _LogoPath As String

    ''' <summary>
    ''' Reset to 0 by the Load handler and at the start of a print job.
    ''' </summary>
    Dim checkPrint As Integer

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below bind DoWork and RunWorkerCompleted. A
    ''' single worker means one upload at a time: BackgroundWorker.RunWorkerAsync throws
    ''' InvalidOperationException if it is called while the previous run is still busy.
    ''' </summary>
    Private WithEvents Backgroundworker1 As New System.ComponentModel.BackgroundWorker

    Private tasks As New System.Collections.ObjectModel.ObservableCollection(Of System.Threading.Tasks.Task(Of CSFile))

    ''' <summary>
    ''' Client whose record feeds the merge, note and mail log; read through the backing field in
    ''' several places as well as through this property.
    ''' </summary>
    Public Property ClientID() As Integer
        Get
            Return _ClientID
        End Get
        Set(ByVal value As Integer)
            _ClientID = value
        End Set
    End Property

    ''' <summary>
    ''' Besides choosing the load path, SaveForm updates it after each save, and Save As resets it
    ''' to 0 so the next save creates a new record.
    ''' </summary>
    Public Property FormID() As Integer
        Get
            Return _FormID
        End Get
        Set(ByVal value As Integer)
            _FormID = value
        End Set
    End Property

    ''' <summary>
    ''' Template file name looked up in tblSupplementals. It has no effect when FormID is above 0 at
    ''' load time.
    ''' </summary>
    Public Property SourceLetterFilename() As String
        Get
            Return _SourceLetterFilename
        End Get
        Set(ByVal value As String)
            _SourceLetterFilename = value
        End Set
    End Property

    ''' <summary>
    ''' Text used to label the letter in notes, the mail log and new saved records.
    ''' </summary>
    Public Property SourceLetterDescription() As String
        Get
            Return _SourceLetterDescription
        End Get
        Set(ByVal value As String)
            _SourceLetterDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Set by callers that print without user interaction. It changes the closing and printing
    ''' behaviour only, not loading or merging.
    ''' </summary>
    Public Property Silent() As Boolean
        Get
            Return _Silent
        End Get
        Set(ByVal value As Boolean)
            _Silent = value
        End Set
    End Property

    ''' <summary>
    ''' Local path of the downloaded agency logo. The Load handler sets it after downloading the
    ''' current location's logo; it stays Nothing when the location has none.
    ''' </summary>
    Public Property LogoPath() As String
        Get
            Return _LogoPath
        End Get
        Set(ByVal value As String)
            _LogoPath = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the first non-empty text among the primary value, the secondary value and the
    ''' default, in that order. For example, primary "" with secondary "12 Oak St" gives "12 Oak
    ''' St", and both empty gives the default. The parameters are ByRef Object, but VB passes
    ''' expression arguments through temporaries, so callers can pass DataConvert results directly.
    ''' A Nothing argument would throw on ToString, which is why every caller passes strings with an
    ''' empty default.
    ''' </summary>
    Private Function GetAppropriateValue(ByRef strPrimary As Object, ByRef strSecondary As Object, ByVal strDefault As String) As String
        If strPrimary.ToString().Length > 0 Then
            Return strPrimary.ToString()
        ElseIf strSecondary.ToString().Length > 0 Then
            Return strSecondary.ToString()
        Else
            Return strDefault
        End If
    End Function

    ''' <summary>
    ''' Opens a letter saved earlier: it loads the Supplemental row for FormID, adopts its stored
    ''' name as the description, and loads its RTF through LoadFile. The Load handler skips the tag
    ''' merge on this path.
    ''' </summary>
    Private Sub LoadSavedForm()
        ' The Supplemental constructed with just an ID is filled in by DataManager.LoadObject
        ' before its file name and record details are usable by LoadFile.
        Dim newForm As New Supplemental(FormID)
        DataManager.LoadObject(newForm)

        SourceLetterDescription = newForm.ObjectName

        LoadFile(newForm)
    End Sub

    ''' <summary>
    ''' Downloads the Supplemental's file from cloud storage and loads it into the editor as RTF,
    ''' retrying the whole download-and-load sequence when it throws. After the first failure the
    ''' user may stop retrying. After the fifth failure the editor is blanked, the error is logged
    ''' and emailed, and a message explains that a blank letter was provided.
    ''' </summary>
    Private Sub LoadFile(ByVal file As Supplemental)
        ' Trace of the counter: each thrown attempt adds 1, and the fifth failure reaches 5, which
        ' triggers the give-up branch. At most five attempts run, so the loop condition's upper
        ' bound of 5 is never the reason the loop stops.
        Dim retrycount As Integer = 0
        Dim maximum_retrys As Integer = 5
        While retrycount <= maximum_retrys
            Try
                ' Make sure file exists in cloud storage and mark it for download
                CloudStorage.CSManager.DownloadFile(file)
                ' If the download did not produce a local file, nothing throws and nothing loads.
                ' The loop then exits through the Exit While below and the editor keeps whatever
                ' text it already had.
                If System.IO.File.Exists(CloudStorage.CSManager.GetLocalFilePath(file)) Then
                    Using reader As New BinaryReader(System.IO.File.OpenRead(CloudStorage.CSManager.GetLocalFilePath(file)))

                        ' The whole file is read into memory before the RichTextBox parses it.
                        ' RichTextBox.LoadFile with RichText raises ArgumentException for content
                        ' that is not valid RTF, and that exception lands in the retry handler
                        ' like a download failure.
                        Dim bytes() As Byte = reader.ReadBytes(reader.BaseStream.Length)
                        Using ms As New IO.MemoryStream(bytes, 0, bytes.Length)
                            Me.rtf.LoadFile(ms, RichTextBoxStreamType.RichText)
                            ms.Close()
                            reader.Close()

                            ms.Dispose()
                            reader.Dispose()
                        End Using
                    End Using
                End If
                ' Forces a garbage collection after loading, the same step SaveForm takes before
                ' overwriting a local file it finds in use.
                System.GC.Collect()

                Me.rtf.Refresh()
            Catch ex As Exception
                ' Only a thrown attempt increments the counter; a missing local file does not
                ' count as a failure.
                retrycount = retrycount + 1
                ' The give-up path logs and emails the record ID, file name and full exception
                ' text, then replaces the editor contents with an empty string. For a template
                ' this means the merge that follows in the Load handler finds no tags to replace.
                If retrycount >= maximum_retrys Then
                    ' Get out of the loop
                    Dim err = String.Format("Error opening letter for editing. Record: {0} / Filename: {1} / Exception: {2}", file.RecordID, file.FileName, ex.ToString())
                    Call Logging.Log(err)
                    Call SendErrorReportEmail(err, "InsurancePro Runtime Error", Nothing, Nothing, Nothing)
                    rtf.Text = String.Empty
                    Call MessageBox.Show("InsurancePro was unable to open the file for editing.  A blank letter has been provided for you in its place.")
                    Exit Sub
                End If

                ' The user is asked only once, right after the first failure. Answering No logs
                ' and emails the error and leaves the editor unchanged, without the blank-letter
                ' message. Answering Yes lets the remaining attempts run without further prompts.
                If retrycount = 1 Then
                    If MessageBox.Show("InsurancePro was unable to open the file for editing.  Would you like to continue to try to load the file?  This may take some time.", "File Download Error", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                        Dim err = String.Format("Error opening letter for editing, customer skipped additional tries. Record: {0} / Filename: {1} / Exception: {2}", file.RecordID, file.FileName, ex.ToString())
                        Call Logging.Log(err)
                        Call SendErrorReportEmail(err, "InsurancePro Runtime Error", Nothing, Nothing, Nothing)
                        Exit Sub
                    End If
                End If
                ' Restarts the loop from the download step, so every retry fetches the file again.
                Continue While
            End Try
            ' Reached only after an attempt that did not throw, which ends the retry loop.
            Exit While
        End While
    End Sub

    ''' <summary>
    ''' Writes the editor contents to the record's local RTF file, fills in the record's metadata,
    ''' and starts a background upload. For a form that has no record yet, it creates a new
    ''' Supplemental owned by ClientID with a fresh relative file name and asks the user for a
    ''' description. Otherwise it reuses the existing record, preferring the object returned by
    ''' CheckTransferQ and falling back to loading it from the database.
    ''' </summary>
    Private Sub SaveForm()
        Dim newForm As Supplemental = Nothing

        If FormID < 1 Then
            ' A new letter record gets the client as owner, the SCLetter owner type, the
            ' RichTextDoc object type, a newly generated file name with the rtf extension, and the
            ' current local time.
            newForm = New Supplemental(ClientID, Supplemental.OwnerTypes.SCLetter, Supplemental.ObjectTypes.RichTextDoc, CloudStorage.CSManager.GetNewFileNameWithRelativePath("rtf"), LocalTime)
        Else
            newForm = modGlobal.CheckTransferQ(FormID)
        End If

        ' Covers the case where CheckTransferQ returns Nothing for an existing ID, so the record
        ' is read fresh from the database before its file path is used.
        If newForm Is Nothing Then
            newForm = New Supplemental(FormID)
            DataManager.LoadObject(newForm)
        End If

        Dim lclFileName As String

        lclFileName = CloudStorage.CSManager.GetLocalFilePath(newForm)
        ' When the target file is reported in use, a garbage collection runs first so that stream
        ' objects still holding the file can be finalized before the overwrite.
        If FileInUse(lclFileName) Then System.GC.Collect()
        ' The path-only overload of RichTextBox.SaveFile writes RTF. This matches the RichText
        ' stream type LoadFile uses, so the saved file can be reopened by the same form.
        rtf.SaveFile(lclFileName)

        Dim strDescript As String = String.Empty

        ' The description prompt appears only for new records. An empty answer re-asks, so a new
        ' letter cannot be saved without a description, and the text is passed through
        ' StripUnsafeValues before it is stored.
        If FormID < 1 Then
            newForm.ObjectName = SourceLetterDescription
            Do While strDescript = String.Empty
                strDescript = GetInput("Please enter a description for this saved form:", "Enter a Description", 255)
            Loop
            newForm.Description = StripUnsafeValues(strDescript)
        End If

        ' Every save stamps the modification time, the workstation name, the logged-in agent and
        ' the IP address, including saves of existing records.
        newForm.DateModified = Date.Now
        newForm.Workstation = System.Windows.Forms.SystemInformation.ComputerName.ToString
        newForm.Agentid = modGlobal.currentLogin.RecordID
        newForm.IPAddress = GetIPAddress

        ' FormID takes the record's ID, so a later save from this same form goes down the
        ' existing-record branch whenever that ID is 1 or more.
        FormID = newForm.RecordID
        ' The upload runs off the UI thread and SaveForm returns at once, so the closing handler
        ' can finish while the upload is still in progress. The Supplemental travels to DoWork as
        ' the worker argument.
        Backgroundworker1.RunWorkerAsync(newForm)
    End Sub
    ''' <summary>
    ''' Runs on a thread-pool thread, so it must not touch controls. It wraps the Supplemental
    ''' passed to RunWorkerAsync in a CSFile marked for upload and stores the upload's returned
    ''' CSFile as the worker result for the completion handler.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork( _
      ByVal Sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) _
      Handles Backgroundworker1.DoWork

        Dim worker As System.ComponentModel.BackgroundWorker
        ' The Sender parameter allows access the the BackgroundWorker executing this method:
        worker = CType(Sender, System.ComponentModel.BackgroundWorker)

        ' Assign the result of the computation
        ' to the Result property of the DoWorkEventArgs
        ' object. This is will be available to the 
        ' RunWorkerCompleted eventhandler.
        Dim csf As New CSFile(CType(e.Argument, Supplemental), CSTransferMode.Upload, Nothing)
        e.Result = CloudStorage.CSManager.ExecuteCloudFileUpload2(csf)

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the upload. If DoWork threw, reading e.Result rethrows that
    ''' exception wrapped in a TargetInvocationException. An upload that did not complete is added
    ''' to the upload-issues form's dictionary under the record's ObjectName, and that form is
    ''' shown. Transfer completion processing then runs in both cases.
    ''' </summary>
    Private Sub Backgroundworker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Backgroundworker1.RunWorkerCompleted
        Dim resultFile As CSFile = CType(e.Result, CSFile)
        If resultFile.IsCompleted = False Then
            frmUploadIssues.dicCSFiles.Add(resultFile.DataObject.ObjectName, resultFile)
            frmUploadIssues.Show()

            CloudStorage.CSManager.ExecuteTransferCompleted(resultFile)
        Else
            CloudStorage.CSManager.ExecuteTransferCompleted(resultFile)
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when all four values have non-empty text. Because it checks the four
    ''' values the same way, the order in which they are passed does not change the result. For
    ''' example, "12 Oak St", "", "TX", "75001" gives False because the city is empty.
    ''' </summary>
    Private Function ValidAddress(ByRef strAddr1 As Object, ByRef strCity As Object, ByRef strState As Object, ByRef strZip As Object) As Boolean
        If strAddr1.ToString.Length = 0 OrElse strCity.ToString.Length = 0 OrElse strState.ToString.Length = 0 OrElse strZip.ToString.Length = 0 Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Prepares the window, shows the agency logo if there is one, and loads the letter. A saved
    ''' letter is opened as is. Otherwise the template is opened and every &lt;Tag&gt; in its text
    ''' is replaced with data from the client, policy, driver, vehicle, agency and agent records,
    ''' read by one query for ClientID.
    ''' </summary>
    Private Sub frmLetterEditor_Load(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim addressStreet As Object
        Dim AddressCity As Object
        Dim addressState As Object
        Dim addressZip As Object
        Dim fbWholeStr As String
        Dim fbTagStr As String

        ' The form resets the global top-form marker, fixes its own size at 800 by 650, and moves
        ' to the shared form location before any content loads.
        modGlobal.topForm = -1
        Me.Size = New System.Drawing.Size(800, 650)
        Me.Location = modGlobal.FORM_LOC
        checkPrint = 0

        ' Points the shared data loader at the current server connection string before any query
        ' in this handler runs.
        modGlobal.datLoad.ConnectionString = Setup.ServerConfig.ConnectionString

        ' The logo checkbox stays hidden even when a logo is shown below, and printing restores
        ' whatever visibility it had before printing.
        Me.chkLogo.Visible = False

        Dim currentLocation As AgencyLocation
        ' The logo is downloaded from cloud storage and shown in pic only when the current
        ' location exists and has a logo object; otherwise pic keeps its designer state and
        ' LogoPath stays Nothing.
        currentLocation = gCache.GetCurrentLocation()
        If Not currentLocation Is Nothing Then
            If Not currentLocation.Logo Is Nothing Then
                CloudStorage.CSManager.DownloadFile(AsBusinessObject(currentLocation.Logo))
                LogoPath = CloudStorage.CSManager.GetLocalFilePath(AsBusinessObject(currentLocation.Logo))
                pic.Image = LoadImageFromFile(LogoPath)
                chkLogo.Checked = True
                pic.Visible = True
            End If
        End If

        ' Only IDs of 1 or more count as a saved letter. The default -1 and the 0 set by Save As
        ' both take the template path.
        If (FormID > 0) Then
            LoadSavedForm()
        Else
            ' Finds the template's record ID by matching its file name among non-deleted rows with
            ' the Any owner type and the Letter object type. When no row matches, the scalar
            ' converts to the default -1.
            Dim letterID As Integer = DataConvert.ToInt32(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT id FROM dbo.tblSupplementals WITH (NOLOCK) WHERE [Deleted] = 0 AND OwnerType = @OwnerType AND ObjectType = @ObjectType AND FileName = @FileName", _
                                        New SqlParameter("@OwnerType", Supplemental.OwnerTypes.Any), _
                                        New SqlParameter("@ObjectType", Supplemental.ObjectTypes.Letter), _
                                        New SqlParameter("@FileName", SourceLetterFilename)), -1)

            Dim letterFile As New BusinessObjects.Supplemental(letterID)
            DataManager.LoadObject(letterFile)

            ' The template must be in the editor before the merge starts, because the scan below
            ' walks rtf.Text rather than the file.
            LoadFile(letterFile)

            Dim drD As SqlDataReader = Nothing
            Dim htm As Integer

            Try
                ' The client row is selected through the decryption helpers, with the encryption
                ' pre-query and post-query wrapped around the SELECT. The nested RIGHT JOINs keep
                ' the client row even when no agent or company matches, leaving those columns
                ' null. Rows flagged deleted are excluded, but a null flag is allowed.
                drD = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, _
                    EncryptionPreQuery() & _
                    "SELECT " & DecryptedTableSelection("clientInfo", "*", "") & " FROM " & _
                    " dbo.companyInfo WITH (nolock) RIGHT JOIN (dbo.agentInfo WITH (nolock) RIGHT JOIN dbo.clientInfo WITH (nolock) ON agentInfo.agentID = clientInfo.agentID) ON companyInfo.companyID = clientInfo.companyID " & _
                    " WHERE (Clientinfo.Deleted = 0 or Clientinfo.Deleted is null) and  clientID = @RecordID;" & EncryptionPostQuery() _
                    , _
                    New SqlParameter("@RecordID", ClientID))


                ' Only the first returned row is used. When the client is not found, the template
                ' is left with its tags unreplaced.
                If drD.HasRows Then
                    drD.Read()
                    Dim i As Integer = 0

                    ' The loop condition reads rtf.Text.Length on every pass, so it follows the
                    ' text as replacements make it longer or shorter.
                    While (i < rtf.Text.Length)
                        fbWholeStr = rtf.Text.Chars(i)
                        fbTagStr = String.Empty

                        ' A tag runs from a '<' up to and including the next '>'. fbTagStr
                        ' collects the characters after the '<', so the '>' is part of every case
                        ' label below.
                        If fbWholeStr = "<" Then
                            htm = i + 1

                            ' Trace for "Dear <Name>,": i is 5 at the '<', htm starts at 6, and
                            ' the scan collects "Name>" and stops with htm at 11. Without a
                            ' closing '>', the scan runs to the end of the text and the collected
                            ' string matches no case.
                            While (fbWholeStr <> ">" AndAlso htm < rtf.Text.Length)
                                fbWholeStr = rtf.Text.Chars(htm)
                                fbTagStr &= fbWholeStr
                                htm = htm + 1
                            End While

                            ' The selection spans from the '<' through the '>', 6 characters for
                            ' "<Name>". Assigning SelectedText replaces the whole tag, and pasting
                            ' a signature bitmap replaces it the same way.
                            rtf.SelectionStart = i
                            rtf.SelectionLength = htm - i

                            Dim intDrivers As Integer = 0
                            Dim intVehicles As Integer = 0

                            ' The vehicle and driver counts are read for every tag. Non-numeric or
                            ' null counts become 0, which empties every vehicle and driver tag.
                            intVehicles = DataConvert.ToInt32(drD.Item("numVeh"), 0)
                            intDrivers = DataConvert.ToInt32(drD.Item("numDrivers"), 0)

                            ' A tag that matches no case stays selected but unchanged. The scan
                            ' then moves on one character and continues inside the tag's own text.
                            Select Case fbTagStr
                                ' The location tags use the global current agency location rather
                                ' than the location the logo came from. Name, address, city, state
                                ' and zip are trimmed; the phone and fax are inserted as stored.
                                Case "LocationName>"
                                    rtf.SelectedText = currentAgencyLocation.Name.Trim()
                                    Exit Select
                                Case "LocationAddress>"
                                    rtf.SelectedText = currentAgencyLocation.AddressLine1.Trim()
                                    Exit Select
                                Case "LocationCity>"
                                    rtf.SelectedText = currentAgencyLocation.City.Trim()
                                    Exit Select
                                Case "LocationState>"
                                    rtf.SelectedText = currentAgencyLocation.State.Trim()
                                    Exit Select
                                Case "LocationZip>"
                                    rtf.SelectedText = currentAgencyLocation.Zip.Trim()
                                    Exit Select
                                Case "LocationPhone>"
                                    rtf.SelectedText = currentAgencyLocation.Phone1
                                    Exit Select
                                Case "LocationFax>"
                                    rtf.SelectedText = currentAgencyLocation.Fax
                                    Exit Select
                                ' Uses the short date pattern of the current culture for today's
                                ' local date.
                                Case "Date>"
                                    rtf.SelectedText = LocalTime.Date.ToShortDateString
                                    Exit Select
                                ' A null applicant name becomes "No applicant name specified".
                                ' Either text is then converted to proper case, so "JOHN SMITH"
                                ' becomes "John Smith".
                                Case "Name>"
                                    rtf.SelectedText = StrConv(DataConvert.ToString(drD("applicantName"), "No applicant name specified"), VbStrConv.ProperCase)
                                    Exit Select
                                ' The mailing street is used only when all four mailing fields are
                                ' filled. Otherwise the physical street is used if all four
                                ' physical fields are filled. Failing both, the first non-empty
                                ' street of the two is used, or nothing. For example, a blank
                                ' mailing city with a complete physical address inserts the
                                ' physical street.
                                Case "Address>"
                                    addressStreet = DataConvert.ToString(drD.Item("MAddLine1"), String.Empty)
                                    AddressCity = DataConvert.ToString(drD.Item("MAddCity"), String.Empty)
                                    addressState = DataConvert.ToString(drD.Item("MAddSt"), String.Empty)
                                    addressZip = DataConvert.ToString(drD.Item("MAddZip"), String.Empty)


                                    If (ValidAddress(addressStreet, AddressCity, addressState, addressZip)) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("MAddLine1"), String.Empty)
                                    Else
                                        addressZip = DataConvert.ToString(drD("addressStreet"), String.Empty)
                                        addressState = DataConvert.ToString(drD("AddressCity"), String.Empty)
                                        AddressCity = DataConvert.ToString(drD("AddressState"), String.Empty)
                                        addressStreet = DataConvert.ToString(drD("AddressZip"), String.Empty)

                                        If (ValidAddress(addressZip, addressState, AddressCity, addressStreet)) Then
                                            rtf.SelectedText = DataConvert.ToString(drD("addressStreet"), String.Empty)
                                        Else
                                            rtf.SelectedText = GetAppropriateValue(DataConvert.ToString(drD.Item("MAddLine1"), String.Empty), DataConvert.ToString(drD.Item("AddressStreet"), String.Empty), String.Empty)
                                        End If
                                    End If

                                    Exit Select
                                ' The same three-step choice as the address tag, applied to the
                                ' city: the mailing city if the mailing address is complete, the
                                ' physical city if the physical address is complete, otherwise the
                                ' first non-empty city.
                                Case "City>"
                                    AddressCity = DataConvert.ToString(drD.Item("MAddLine1"), String.Empty)
                                    addressStreet = DataConvert.ToString(drD.Item("MAddCity"), String.Empty)
                                    addressState = DataConvert.ToString(drD.Item("MAddSt"), String.Empty)
                                    addressZip = DataConvert.ToString(drD.Item("MAddZip"), String.Empty)

                                    If (ValidAddress(AddressCity, addressStreet, addressState, addressZip)) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("MAddCity"), String.Empty)
                                    Else
                                        addressZip = DataConvert.ToString(drD("addressStreet"), String.Empty)
                                        addressState = DataConvert.ToString(drD("AddressCity"), String.Empty)
                                        addressStreet = DataConvert.ToString(drD("AddressState"), String.Empty)
                                        AddressCity = DataConvert.ToString(drD("AddressZip"), String.Empty)

                                        If (ValidAddress(addressZip, addressState, addressStreet, AddressCity)) Then
                                            rtf.SelectedText = DataConvert.ToString(drD("addressCity"), String.Empty)
                                        Else
                                            rtf.SelectedText = GetAppropriateValue(DataConvert.ToString(drD.Item("MAddCity"), String.Empty), DataConvert.ToString(drD.Item("AddressCity"), String.Empty), String.Empty)
                                        End If
                                    End If

                                    Exit Select
                                ' The state follows the same three-step choice, so it comes from
                                ' the same address set as the street and city whenever one of the
                                ' two sets is complete.
                                Case "State>"
                                    addressStreet = DataConvert.ToString(drD.Item("MAddLine1"), String.Empty)
                                    AddressCity = DataConvert.ToString(drD.Item("MAddCity"), String.Empty)
                                    addressState = DataConvert.ToString(drD.Item("MAddSt"), String.Empty)
                                    addressZip = DataConvert.ToString(drD.Item("MAddZip"), String.Empty)

                                    If (ValidAddress(addressStreet, AddressCity, addressState, addressZip)) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("MAddSt"), String.Empty)
                                    Else
                                        addressZip = DataConvert.ToString(drD("addressStreet"), String.Empty)
                                        addressState = DataConvert.ToString(drD("AddressCity"), String.Empty)
                                        AddressCity = DataConvert.ToString(drD("AddressState"), String.Empty)
                                        addressStreet = DataConvert.ToString(drD("AddressZip"), String.Empty)

                                        If (ValidAddress(addressZip, addressState, AddressCity, addressStreet)) Then
                                            rtf.SelectedText = DataConvert.ToString(drD("AddressState"), String.Empty)
                                        Else
                                            rtf.SelectedText = GetAppropriateValue(DataConvert.ToString(drD.Item("MAddSt"), String.Empty), DataConvert.ToString(drD.Item("AddressState"), String.Empty), String.Empty)
                                        End If
                                    End If

                                    Exit Select
                                ' The zip follows the same three-step choice. The mailing zip is
                                ' used only when the whole mailing address is complete, not merely
                                ' when the zip itself is present.
                                Case "Zip>"
                                    AddressCity = DataConvert.ToString(drD.Item("MAddLine1"), String.Empty)
                                    addressStreet = DataConvert.ToString(drD.Item("MAddCity"), String.Empty)
                                    addressState = DataConvert.ToString(drD.Item("MAddSt"), String.Empty)
                                    addressZip = DataConvert.ToString(drD.Item("MAddZip"), String.Empty)

                                    If (ValidAddress(AddressCity, addressStreet, addressState, addressZip)) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("MAddZip"), String.Empty)
                                    Else
                                        addressZip = DataConvert.ToString(drD("addressStreet"), String.Empty)
                                        addressState = DataConvert.ToString(drD("AddressCity"), String.Empty)
                                        addressStreet = DataConvert.ToString(drD("AddressState"), String.Empty)
                                        AddressCity = DataConvert.ToString(drD("AddressZip"), String.Empty)

                                        If (ValidAddress(addressZip, addressState, addressStreet, AddressCity)) Then
                                            rtf.SelectedText = DataConvert.ToString(drD("AddressZip"), String.Empty)
                                        Else
                                            rtf.SelectedText = GetAppropriateValue(DataConvert.ToString(drD.Item("MAddZip"), String.Empty), DataConvert.ToString(drD.Item("AddressZip"), String.Empty), String.Empty)
                                        End If
                                    End If

                                    Exit Select
                                ' The P-prefixed tags always take the physical address columns and
                                ' ignore the mailing address. A null column gives empty text,
                                ' which removes the tag.
                                Case "PAddress>"
                                    rtf.SelectedText = GetAppropriateValue(DataConvert.ToString(drD.Item("addressStreet"), String.Empty), String.Empty, String.Empty)

                                    Exit Select
                                Case "PCity>"
                                    rtf.SelectedText = GetAppropriateValue(DataConvert.ToString(drD("AddressCity"), String.Empty), String.Empty, String.Empty)

                                    Exit Select
                                Case "PState>"
                                    rtf.SelectedText = GetAppropriateValue(DataConvert.ToString(drD("AddressState"), String.Empty), String.Empty, String.Empty)

                                    Exit Select
                                Case "PZip>"
                                    rtf.SelectedText = GetAppropriateValue(DataConvert.ToString(drD("AddressZip"), String.Empty), String.Empty, String.Empty)

                                    Exit Select
                                ' The phone tags insert the stored text unformatted, and a null
                                ' value removes the tag.
                                Case "Phone>"
                                    rtf.SelectedText = DataConvert.ToString(drD.Item("homePhone"), String.Empty)
                                    Exit Select
                                Case "Work>"
                                    rtf.SelectedText = DataConvert.ToString(drD.Item("workPhone"), String.Empty)
                                    Exit Select
                                ' The agent name comes from the joined agent row, so it is empty
                                ' when the client has no matching agent.
                                Case "Agent>"
                                    rtf.SelectedText = DataConvert.ToString(drD.Item("agentName"), String.Empty)
                                    Exit Select
                                ' The agent's signature is loaded into picSig, placed on the
                                ' system clipboard as a bitmap, and pasted over the selected tag.
                                ' Whatever the user had on the clipboard is replaced. The agent ID
                                ' defaults to 0 when null.
                                Case "AgentSig>"
                                    LoadSignature(picSig, DataConvert.ToInt32(drD.Item("agentID"), 0))
                                    System.Windows.Forms.Clipboard.SetData(DataFormats.Bitmap, picSig.Image)
                                    rtf.Paste()

                                    Exit Select
                                ' The replacement happens only when the column has text. A null
                                ' date leaves the tag in the letter, because SelectedText is never
                                ' assigned. Non-empty values are shown as short dates.
                                Case "Effective>"
                                    If (drD.Item("policyEffDate").ToString.Length > 0) Then
                                        rtf.SelectedText = FormatDateTime(DataConvert.ToDateTime(drD.Item("policyEffDate"), DataConvert.SQL_MIN_DATE), DateFormat.ShortDate)
                                    End If

                                    Exit Select
                                Case "Expire>"
                                    If (drD.Item("policyExpDate").ToString.Length > 0) Then
                                        rtf.SelectedText = FormatDateTime(DataConvert.ToDateTime(drD.Item("policyExpDate"), DataConvert.SQL_MIN_DATE), DateFormat.ShortDate)
                                    End If

                                    Exit Select
                                Case "Company>"
                                    rtf.SelectedText = DataConvert.ToString(drD("coName"), String.Empty)
                                    Exit Select
                                Case "Number>"
                                    rtf.SelectedText = DataConvert.ToString(drD.Item("policyNum"), String.Empty)
                                    Exit Select
                                Case "Type>"
                                    rtf.SelectedText = DataConvert.ToString(drD("policyType"), String.Empty)
                                    Exit Select
                                Case "Coverage>"
                                    rtf.SelectedText = DataConvert.ToString(drD("Coverage"), String.Empty)
                                    Exit Select
                                ' Money tags are filled only when the column has text; otherwise
                                ' the tag stays in the letter. Values are passed to Vb6Format with
                                ' a dollar pattern that has thousands grouping and two decimal
                                ' places.
                                Case "Fee>"
                                    If (drD.Item("agencyFee").ToString.Length > 0) Then
                                        rtf.SelectedText = Vb6Format(DataConvert.ToDouble(drD("agencyFee"), 0), "$###,##0.00")
                                    End If

                                    Exit Select
                                Case "Down>"
                                    If (drD.Item("downPayment").ToString.Length > 0) Then
                                        rtf.SelectedText = Vb6Format(DataConvert.ToDouble(drD("downPayment"), 0), "$###,##0.00")
                                    End If

                                    Exit Select
                                Case "Monthly>"
                                    If (drD.Item("monthlyPayment").ToString.Length > 0) Then
                                        rtf.SelectedText = Vb6Format(DataConvert.ToDouble(drD("monthlyPayment"), 0), "$###,##0.00")
                                    End If

                                    Exit Select
                                Case "Premium>"
                                    If (drD.Item("premium").ToString.Length > 0) Then
                                        rtf.SelectedText = Vb6Format(DataConvert.ToDouble(drD.Item("premium"), 0), "$###,##0.00")
                                    End If

                                    Exit Select
                                ' The cancellation date is inserted as raw text, unlike the
                                ' effective and expiry dates, which are reformatted.
                                Case "Cancel>"
                                    rtf.SelectedText = DataConvert.ToString(drD.Item("polCanDate"), String.Empty)
                                    Exit Select
                                ' The company tags read the joined company row and are empty when
                                ' the client has no matching company.
                                Case "Cofax>"
                                    rtf.SelectedText = DataConvert.ToString(drD("coFax"), String.Empty)
                                    Exit Select
                                Case "Cophone>"
                                    rtf.SelectedText = DataConvert.ToString(drD("coPhone1"), String.Empty)
                                    Exit Select
                                Case "Cozip>"
                                    rtf.SelectedText = DataConvert.ToString(drD("coAddressZip"), String.Empty)
                                    Exit Select
                                Case "Costate>"
                                    rtf.SelectedText = DataConvert.ToString(drD("coAddressState"), String.Empty)
                                    Exit Select
                                Case "Cocity>"
                                    rtf.SelectedText = DataConvert.ToString(drD("coAddressCity"), String.Empty)
                                    Exit Select
                                Case "Coadd>"
                                    rtf.SelectedText = DataConvert.ToString(drD("coAddressLine1"), String.Empty)
                                    Exit Select
                                ' Driver tags are grouped in slots 1 to 6. A slot's tags are
                                ' filled only when the driver count reaches that slot number;
                                ' otherwise they are replaced with empty text and disappear. For
                                ' example, with 2 drivers the D3 to D6 tags are removed. Each slot
                                ' reads the columns ending in its number.
                                Case "D1Fname>"
                                    If (intDrivers >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("lname1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D1Lname>"
                                    If (intDrivers >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("fname1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D1Dob>"
                                    If (intDrivers >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dob1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D1Gender>"
                                    If (intDrivers >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("gender1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D1Married>"
                                    If (intDrivers >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("married1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D1Relation>"
                                    If (intDrivers >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("relation1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D1License>"
                                    If (intDrivers >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("dl1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D1LicState>"
                                    If (intDrivers >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("dlstate1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D1SSN>"
                                    If (intDrivers >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("ssn1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' Second driver slot; filled only when there are at least two
                                ' drivers, otherwise these tags are removed.
                                Case "D2Fname>"
                                    If (intDrivers >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("lname2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D2Lname>"
                                    If (intDrivers >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("fname2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D2Dob>"
                                    If (intDrivers >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("dob2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D2Gender>"
                                    If (intDrivers >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("gender2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D2Married>"
                                    If (intDrivers >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("married2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D2Relation>"
                                    If (intDrivers >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("relation2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D2License>"
                                    If (intDrivers >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("dl2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D2LicState>"
                                    If (intDrivers >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("dlstate2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D2SSN>"
                                    If (intDrivers >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("ssn2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' Third driver slot; filled only when there are at least three
                                ' drivers.
                                Case "D3Fname>"
                                    If (intDrivers >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("lname3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D3Lname>"
                                    If (intDrivers >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("fname3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D3Dob>"
                                    If (intDrivers >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dob3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D3Gender>"
                                    If (intDrivers >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("gender3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D3Married>"
                                    If (intDrivers >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("married3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D3Relation>"
                                    If (intDrivers >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("relation3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D3License>"
                                    If (intDrivers >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dl3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If

                                    Exit Select
                                Case "D3LicState>"
                                    If (intDrivers >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dlstate3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D3SSN>"
                                    If (intDrivers >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("ssn3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' Fourth driver slot; filled only when there are at least four
                                ' drivers.
                                Case "D4Fname>"
                                    If (intDrivers >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("lname4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D4Lname>"
                                    If (intDrivers >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("fname4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D4Dob>"
                                    If (intDrivers >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dob4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D4Gender>"
                                    If (intDrivers >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("gender4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D4Married>"
                                    If (intDrivers >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("married4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D4Relation>"
                                    If (intDrivers >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("relation4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D4License>"
                                    If (intDrivers >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dl4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D4LicState>"
                                    If (intDrivers >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dlstate4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D4SSN>"
                                    If (intDrivers >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("ssn4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' Fifth driver slot; filled only when there are at least five
                                ' drivers.
                                Case "D5Fname>"
                                    If (intDrivers >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("lname5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D5Lname>"
                                    If (intDrivers >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("fname5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D5Dob>"
                                    If (intDrivers >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dob5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D5Gender>"
                                    If (intDrivers >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("gender5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D5Married>"
                                    If (intDrivers >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("married5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D5Relation>"
                                    If (intDrivers >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("relation5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D5License>"
                                    If (intDrivers >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dl5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D5LicState>"
                                    If (intDrivers >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dlstate5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D5SSN>"
                                    If (intDrivers >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("ssn5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' Sixth and last driver slot; the merge has no tags for drivers
                                ' beyond six.
                                Case "D6Fname>"
                                    If (intDrivers >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("lname6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D6Lname>"
                                    If (intDrivers >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("fname6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D6Dob>"
                                    If (intDrivers >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dob6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D6Gender>"
                                    If (intDrivers >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("gender6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D6Married>"
                                    If (intDrivers >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("married6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D6Relation>"
                                    If (intDrivers >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("relation6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D6License>"
                                    If (intDrivers >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dl6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D6LicState>"
                                    If (intDrivers >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("dlstate6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "D6SSN>"
                                    If (intDrivers >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("ssn6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' Coverage tags are filled for the policy as a whole, regardless
                                ' of how many drivers or vehicles there are.
                                Case "bi>"
                                    rtf.SelectedText = DataConvert.ToString(drD.Item("bodily"), String.Empty)
                                    Exit Select
                                Case "pd>"
                                    rtf.SelectedText = DataConvert.ToString(drD("Property"), String.Empty)
                                    Exit Select
                                Case "pip>"
                                    rtf.SelectedText = DataConvert.ToString(drD("pip"), String.Empty)
                                    Exit Select
                                Case "umbi>"
                                    rtf.SelectedText = DataConvert.ToString(drD("unbi"), String.Empty)
                                    Exit Select
                                Case "umpd>"
                                    rtf.SelectedText = DataConvert.ToString(drD.Item("unpd"), String.Empty)
                                    Exit Select
                                Case "uimbi>"
                                    rtf.SelectedText = DataConvert.ToString(drD("uimbi"), String.Empty)
                                    Exit Select
                                Case "uimpd>"
                                    rtf.SelectedText = DataConvert.ToString(drD("uimpd"), String.Empty)
                                    Exit Select
                                ' Vehicle tags follow the same slot rule as drivers, keyed on the
                                ' vehicle count. With 1 vehicle, only the V1 tags are filled and
                                ' V2 to V6 are removed. Each slot reads the columns ending in its
                                ' number.
                                Case "V1Vin>"
                                    If (intVehicles >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("vin1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V1Year>"
                                    If (intVehicles >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("year1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V1Make>"
                                    If (intVehicles >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("make1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V1Model>"
                                    If (intVehicles >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("model1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V1Comp>"
                                    If (intVehicles >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("coll1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V1Tow>"
                                    If (intVehicles >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("tow1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V1Rent>"
                                    If (intVehicles >= 1) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("rent1"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' Second vehicle slot; filled only when there are at least two
                                ' vehicles.
                                Case "V2Vin>"
                                    If (intVehicles >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("vin2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V2Year>"
                                    If (intVehicles >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("year2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V2Make>"
                                    If (intVehicles >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("make2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V2Model>"
                                    If (intVehicles >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("model2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V2Comp>"
                                    If (intVehicles >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("coll2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V2Tow>"
                                    If (intVehicles >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("tow2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V2Rent>"
                                    If (intVehicles >= 2) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("rent2"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' Third vehicle slot; filled only when there are at least three
                                ' vehicles.
                                Case "V3Vin>"
                                    If (intVehicles >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("vin3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V3Year>"
                                    If (intVehicles >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("year3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V3Make>"
                                    If (intVehicles >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("make3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V3Model>"
                                    If (intVehicles >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("model3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V3Comp>"
                                    If (intVehicles >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("coll3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V3Tow>"
                                    If (intVehicles >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("tow3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V3Rent>"
                                    If (intVehicles >= 3) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("rent3"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' Fourth vehicle slot; filled only when there are at least four
                                ' vehicles.
                                Case "V4Vin>"
                                    If (intVehicles >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("vin4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V4Year>"
                                    If (intVehicles >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("year4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V4Make>"
                                    If (intVehicles >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("make4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V4Model>"
                                    If (intVehicles >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("model4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V4Comp>"
                                    If (intVehicles >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("coll4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V4Tow>"
                                    If (intVehicles >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("tow4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V4Rent>"
                                    If (intVehicles >= 4) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("rent4"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' Fifth vehicle slot; filled only when there are at least five
                                ' vehicles.
                                Case "V5Vin>"
                                    If (intVehicles >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("vin5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V5Year>"
                                    If (intVehicles >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("year5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V5Make>"
                                    If (intVehicles >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("make5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V5Model>"
                                    If (intVehicles >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("model5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V5Comp>"
                                    If (intVehicles >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("coll5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V5Tow>"
                                    If (intVehicles >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("tow5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V5Rent>"
                                    If (intVehicles >= 5) Then
                                        rtf.SelectedText = DataConvert.ToString(drD("rent5"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' Sixth and last vehicle slot; the merge has no tags for vehicles
                                ' beyond six.
                                Case "V6Vin>"
                                    If (intVehicles >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("vin6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V6Year>"
                                    If (intVehicles >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("year6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V6Make>"
                                    If (intVehicles >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("make6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V6Model>"
                                    If (intVehicles >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("model6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V6Comp>"
                                    If (intVehicles >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("coll6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V6Tow>"
                                    If (intVehicles >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("tow6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                Case "V6Rent>"
                                    If (intVehicles >= 6) Then
                                        rtf.SelectedText = DataConvert.ToString(drD.Item("rent6"), String.Empty)
                                    Else
                                        rtf.SelectedText = String.Empty
                                    End If
                                    Exit Select
                                ' The CurrAgent tags use the logged-in user rather than the
                                ' client's agent, so the same template can be signed by whoever
                                ' prints it.
                                Case "CurrAgent>"
                                    rtf.SelectedText = currentLogin.Name.Trim()
                                    Exit Select
                                ' The same clipboard paste as the agent signature, but with the
                                ' logged-in user's signature.
                                Case "CurrAgentSig>"
                                    LoadSignature(picSig, currentLogin.RecordID)
                                    System.Windows.Forms.Clipboard.SetData(DataFormats.Bitmap, picSig.Image)
                                    rtf.Paste()
                            End Select
                        End If
                        ' After a replacement, i moves one past the start of the inserted value,
                        ' so the scan continues through the inserted text. If inserted data
                        ' contains a '<', it is treated as the start of another tag. For example,
                        ' after "Dear <Name>," becomes "Dear John Smith,", scanning resumes at the
                        ' 'o'.
                        i = i + 1
                    End While
                End If
            Catch ex As Exception
                ' Any failure in the query or the merge is logged and emailed. The letter keeps
                ' every replacement made before the failure, and the form still opens.
                Logging.Log(ex.ToString)
                SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            Finally
                ' The reader is closed whether the merge finished or failed. It is Nothing only
                ' when the query itself threw.
                If drD IsNot Nothing Then drD.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Outside silent mode, closing asks whether to save. Yes saves and lets the form close while
    ''' the upload continues in the background, No closes without saving, and Cancel keeps the form
    ''' open. In silent mode nothing is saved, and the temporary signature bitmap in the
    ''' application's temp folder is deleted if present.
    ''' </summary>
    Private Sub ltrRenew_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not Silent Then
            Select Case MessageBox.Show("Do you want to save this letter?", "Save Letter", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case System.Windows.Forms.DialogResult.Yes
                    SaveForm()
                Case System.Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
            End Select
        Else
            If File.Exists(My.Application.Info.DirectoryPath & "\temp\tempSig.bmp") Then
                File.Delete(My.Application.Info.DirectoryPath & "\temp\tempSig.bmp")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing FormID sends SaveForm down the new-record branch. The current letter is therefore
    ''' stored as a new Supplemental with a new file name and a freshly requested description, and
    ''' the record it was opened from is left untouched.
    ''' </summary>
    Public Sub mnuSaveAs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        FormID = 0
        SaveForm()
    End Sub

    ''' <summary>
    ''' Closing goes through the FormClosing handler, so the save prompt still appears unless the
    ''' form is silent.
    ''' </summary>
    Public Sub mnuExit_Click(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets the print counter at the start of a print job.
    ''' </summary>
    Private Sub PrintDocumentBegin(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs)

        checkPrint = 0

    End Sub
    ''' <summary>
    ''' Has an empty body, so it draws nothing.
    ''' </summary>
    Private Sub PrintDocumentPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

    End Sub
    ''' <summary>
    ''' Prints the current letter through the print control. After a confirmed print, it records a
    ''' client note and, when the user option is on, a mail log row. In silent mode no dialog
    ''' appears and the printer named by the Printer object is used.
    ''' </summary>
    Public Sub mnuPrint_Click(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrint.Click

        ' The print control receives a copy of the editor's RTF, so printing neither changes nor
        ' depends on the editor's selection.
        Me.RichTextBoxPrintCtrl1.Rtf = Me.rtf.Rtf
        ' Because the dialog is bound to the print control's document, setting the dialog's
        ' printer settings below also sets the printer used by that document.
        PrintDialog1.Document = Me.RichTextBoxPrintCtrl1.PrintDocument


        Dim showlogo As Boolean = Me.chkLogo.Visible
        Dim dialogDR As DialogResult
        ' In silent mode dialogDR is never assigned, so the check below relies on the Silent flag
        ' alone to proceed.
        If Not Silent Then
            dialogDR = PrintDialog1.ShowDialog()
        Else
            PrintDialog1.PrinterSettings.PrinterName = Printer.DeviceName
        End If

        ' A dialog result other than OK, such as Cancel, skips both the print and the logging.
        If Silent OrElse dialogDR = Windows.Forms.DialogResult.OK Then
            Me.chkLogo.Hide()
            ' The print control prints its current selection, so all of its text is selected first
            ' to print the whole letter.
            Me.RichTextBoxPrintCtrl1.SelectionStart = 0
            Me.RichTextBoxPrintCtrl1.SelectionLength = Len(Me.RichTextBoxPrintCtrl1.Text)
            Me.RichTextBoxPrintCtrl1.SelPrint()

            ' Restores the checkbox visibility saved before printing.
            Me.chkLogo.Visible = showlogo

            ' Each confirmed print adds one client note naming the letter. The note is written
            ' after printing is requested, not after the printer reports success.
            Dim newNote As New Note(_ClientID, currentLogin.RecordID, Me.SourceLetterDescription & " printed.") : newNote.Save()
            ' The mail log row records the print as a letter sent from the office: not postmarked,
            ' with no recipient, no check number and a zero amount, plus a memo naming the letter
            ' and the user.
            If UserOptions.LettersAndPaymentsToMailLog Then
                SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, "INSERT INTO mailLog (clientID, agentID, sentDate, sentFromLoc, sentTo, mailType, recBy, [Memo], checkNum, amount) VALUES (@clientID, @agentID, @sentDate, @sentFromLoc, @sentTo, @mailType, @recBy, @Memo, @checkNum, @amount)", _
                                          New SqlParameter("@clientID", _ClientID), _
                                          New SqlParameter("@agentID", currentLogin.RecordID), _
                                          New SqlParameter("@sentDate", LocalTime.Date), _
                                          New SqlParameter("@sentFromLoc", "Office"), _
                                          New SqlParameter("@sentTo", String.Empty), _
                                          New SqlParameter("@mailType", "Letter - " & SourceLetterDescription), _
                                          New SqlParameter("@recBy", "Not Postmarked"), _
                                          New SqlParameter("@Memo", SourceLetterDescription & " was printed by " & currentLogin.Name), _
                                          New SqlParameter("@checkNum", String.Empty), _
                                          New SqlParameter("@amount", 0))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Makes the logo picture's visibility follow the checkbox state.
    ''' </summary>
    Private Sub chkLogo_CheckStateChanged(sender As Object, eventArgs As System.EventArgs)
        pic.Visible = chkLogo.Checked
    End Sub
End Class
