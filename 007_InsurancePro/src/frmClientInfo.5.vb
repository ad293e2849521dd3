' Opens client documents from the client info screen and turns a quote into an active policy. The
' Select handler checks which of the list and the two grids is visible, confirms a row is picked,
' and then opens the chosen item. ACORD items go through a three-step pipeline: download the form,
' make a working copy, then open it. The other items are routed by the category name in lstCat to
' helpers for favorites, general, legacy, letters, downloads and saved files. All of these paths
' read shared form state: PolicyHolder, RecordID and the gCache lookups for agencies and agents.
' The long-running branches show a loading loop and hide it again on their exits.
Imports InsurancePro.BusinessObjects
Imports InsurancePro.BusinessObjects.DataManager
Imports InsurancePro.CloudStorage
Imports InsurancePro.CloudStorage.CSManager
Imports ITCCS = PRISATRO.IP.Service.BL.CloudStorage.BusinessObjects
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports ICSQForms.MSMQ
Imports iFormControls
Imports System.Runtime.InteropServices
Imports InsurancePro.Commissions
Imports TOL = TheOneList
Imports System.Data.SqlClient

Partial Class frmClientInfo
    Inherits System.Windows.Forms.Form
    Implements ICSQueueSubscriber

#Region "Private Procedures"

    ''' <summary>
    ''' Builds and opens an ACORD document for the current policy. isreinstate picks one of two
    ''' remote form files and the matching document name: "Statement of No Loss" when True, or
    ''' "Cancellation Request/Policy Release" when False. Each pipeline step sits in its own Try. A
    ''' failure sends an error report, logs and shows the message, hides the loading loop and
    ''' leaves, so later steps never run on a missing file.
    ''' </summary>
    Private Sub DisplayACordCancelForm(ByVal isreinstate As Boolean)
        Dim accord As AcordDoc = Nothing

        If isreinstate Then
            accord = New AcordDoc("http://www.formsdownload.example/downloads/forms/f/7/2/f7217494-9d18-4e27-8190-03a6140f4a24.xfdl", "")
        Else
            accord = New AcordDoc("http://www.formsdownload.example/downloads/forms/6/3/6/636aac73-6f92-472a-a0ed-380caaf5e65a.xfdl", "")
        End If
        If PolicyHolder IsNot Nothing Then
            accord.Policy = PolicyHolder
        End If
        Logging.Log("Fill Acord Doc object with policy information")
        accord.Policy = PolicyHolder
        ' The agency location, insurer and acting agent are all resolved from link IDs on
        ' PolicyHolder, so this line and the next two dereference it directly.
        accord.ProducerLocation = gCache.AgencyLocations(PolicyHolder.AgencyLinkID)
        accord.Company = New Insurer(PolicyHolder.CompanyLinkID)
        accord.ActingAgent = gCache.Agents.GetAgentByID(PolicyHolder.AgentLinkID)
        If isreinstate Then
            accord.DataObject.ObjectName = "Statement of No Loss"
        Else
            accord.DataObject.ObjectName = "Cancellation Request/Policy Release"
        End If

        Logging.Log("Go get ACORD file from server")
        ' Net.WebException is caught before Exception because Visual Basic uses the first Catch
        ' that matches. That lets download failures get their own message and report subject.
        Try
            accord.AcquireFileFromServer()
        Catch ex As Net.WebException
            Dim message As String = $"Unable to download form file: {accord.URL} Error: {ex.Message}. This has been reported to PRISATRO and will be remedied."
            SendErrorReportEmail(message, "InsurancePro Form Error", ex, Nothing, Nothing)
            Logging.Log(message)
            MessageBox.Show(message)
            HideLoadingLoop()
            Exit Sub
        Catch ex As Exception
            Dim message As String = $"Unable to open or download form file: {accord.URL} Error: {ex.Message}."
            SendErrorReportEmail(message, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            Logging.Log(message)
            MessageBox.Show(message)
            HideLoadingLoop()
            Exit Sub
        End Try

        'Generate a new working copy
        Logging.Log("Generate a new working copy of the file")
        ' Runs only after a successful download, since the working copy is made from the cached
        ' file that the download produced.
        Try
            accord.CreateWorkingCopy()
        Catch ex As Exception
            Dim message As String = $"Unable to create a new form file: {accord.WorkingFilename} from cached file {accord.CachedFilename} Error: {ex.Message}."
            SendErrorReportEmail(message, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            Logging.Log(message)
            MessageBox.Show(message)
            HideLoadingLoop()
            Exit Sub
        End Try

        'Open the ACORD Form Editor (if installed)
        Logging.Log("Open the ACORD Form Editor")
        ' The working copy opens only after it has been created, so the editor never receives a
        ' half-written file.
        Try
            accord.OpenWorkingCopy()
        Catch ex As Exception
            Dim message As String = $"Unable to open the new form file: {accord.WorkingFilename} Error: {ex.Message}."
            SendErrorReportEmail(message, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            Logging.Log(message)
            MessageBox.Show(message)
            HideLoadingLoop()
            Exit Sub
        End Try

    End Sub

#End Region

#Region "Event Handlers"

    ''' <summary>
    ''' Handles the Select label. The visible control decides the path. lstItems is checked first,
    ''' then rgvForms, then rgvACORDForms. If more than one is visible, only the first match is
    ''' used. The list and rgvForms branches only validate the selection here and then fall through
    ''' to the category routing below. The ACORD grid branch does all of its work and returns.
    ''' </summary>
    Private Sub lblSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblSelect.Click
        Logging.Log("Entering lblSelect_Click")

        If lstItems.Visible = True Then
            'Check for selection
            If lstItems.SelectedIndex < 0 Or lstItems.Text = String.Empty Then
                MessageBox.Show("You must first select a form.", "Select Form", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

        ElseIf rgvForms.Visible = True Then
            If rgvForms.CurrentCell Is Nothing OrElse rgvForms.CurrentCell.RowIndex < 0 Then
                MessageBox.Show("You must first select a form.", "Select Form", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        ElseIf rgvACORDForms.Visible = True Then
            If rgvACORDForms.CurrentCell Is Nothing OrElse rgvACORDForms.CurrentCell.RowIndex < 0 Then
                MessageBox.Show("You must first select a form.", "Select Form", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Logging.Log("Show loading loop")
            ' Only the ACORD grid branch shows the loading loop before its work. The other
            ' branches show it further down.
            ShowLoadingLoop("Loading...")

            Logging.Log("Get selected information from grid")
            Dim drw = rgvACORDForms.Rows(rgvACORDForms.CurrentCell.RowIndex)
            If drw IsNot Nothing Then

                Logging.Log("Generate Acord Doc object from information from grid")

                If IsDBNull(drw.Cells("URL").Value) Then
                    Logging.Log("URL is dbnull")
                End If
                If IsDBNull(drw.Cells("MappedURL").Value) Then
                    Logging.Log("MappedURL is dbnull")
                End If

                ' The grid's URL and MappedURL cells feed the AcordDoc constructor. The null
                ' checks just above only log the state of these cells and do not stop the call.
                Dim accord As New AcordDoc(CStr(drw.Cells("URL").Value), CStr(drw.Cells("MappedURL").Value))
                If PolicyHolder IsNot Nothing Then
                    accord.Policy = PolicyHolder
                End If
                Logging.Log("Fill Acord Doc object with policy information")
                accord.Policy = PolicyHolder
                accord.ProducerLocation = gCache.AgencyLocations(PolicyHolder.AgencyLinkID)
                accord.Company = New Insurer(PolicyHolder.CompanyLinkID)
                accord.ActingAgent = gCache.Agents.GetAgentByID(PolicyHolder.AgentLinkID)
                ' The grid's Desc column becomes the document name, in place of the fixed names
                ' that DisplayACordCancelForm uses.
                accord.DataObject.ObjectName = CStr(drw.Cells("Desc").Value)

                ' Writes an audit record naming the chosen form. The category branches below do
                ' the same with their own label prefix.
                WriteAlfAudit("frmClientinfo", "lblSelect click", "ACORD Form select: " & drw.Cells("Desc").Value.ToString())

                Logging.Log("Go get ACORD file from server")
                ' Uses the same download, working-copy and open sequence as
                ' DisplayACordCancelForm, with the same per-step error handling and early exit.
                Try
                    accord.AcquireFileFromServer()
                Catch ex As Net.WebException
                    Dim message As String = $"Unable to download form file: {accord.URL} Error: {ex.Message}. This has been reported to PRISATRO and will be remedied."
                    SendErrorReportEmail(message, "InsurancePro Form Error", ex, Nothing, Nothing)
                    Logging.Log(message)
                    MessageBox.Show(message)
                    HideLoadingLoop()
                    Exit Sub
                Catch ex As Exception
                    Dim message As String = $"Unable to open or download form file: {accord.URL} Error: {ex.Message}."
                    SendErrorReportEmail(message, "InsurancePro Runtime Error", ex, Nothing, Nothing)
                    Logging.Log(message)
                    MessageBox.Show(message)
                    HideLoadingLoop()
                    Exit Sub
                End Try

                'Generate a new working copy
                Logging.Log("Generate a new working copy of the file")
                Try
                    accord.CreateWorkingCopy()
                Catch ex As Exception
                    Dim message As String = $"Unable to create a new form file: {accord.WorkingFilename} from cached file {accord.CachedFilename} Error: {ex.Message}."
                    SendErrorReportEmail(message, "InsurancePro Runtime Error", ex, Nothing, Nothing)
                    Logging.Log(message)
                    MessageBox.Show(message)
                    HideLoadingLoop()
                    Exit Sub
                End Try

                'Open the ACORD Form Editor (if installed)
                Logging.Log("Open the ACORD Form Editor")
                Try
                    accord.OpenWorkingCopy()
                Catch ex As Exception
                    Dim message As String = $"Unable to open the new form file: {accord.WorkingFilename} Error: {ex.Message}."
                    SendErrorReportEmail(message, "InsurancePro Runtime Error", ex, Nothing, Nothing)
                    Logging.Log(message)
                    MessageBox.Show(message)
                    HideLoadingLoop()
                    Exit Sub
                End Try
            End If

            HideLoadingLoop()
            Exit Sub
        End If

        ShowLoadingLoop("Loading...")
        ClearListSavedForms()

        Dim NoLossForm As String = String.Empty
        Dim ZCAncel As String = String.Empty
        Dim ReinstateForm As String = String.Empty
        Dim PaymentReminder As String = String.Empty
        Dim NonPayPreCancel As String = String.Empty

        'Retrieve the global RecordID from the open client
        selClientID = Me.RecordID

        ' Routes by the category text. Each matched case exits the Sub, so the letter-template
        ' block below runs only when lstCat.Text matches none of these cases.
        Select Case lstCat.Text
            Case "Favorites"
                lblSavedForms.Visible = False
                Dim iwt As ItemWithTag = TryCast(lstItems.SelectedItem, ItemWithTag)
                WriteAlfAudit("frmClientinfo", "lblSelect click", "Favorites Form select: " & lstItems.Text)
                If iwt IsNot Nothing Then
                    ' Favorites open only when the selected list entry is an ItemWithTag. Any
                    ' other item is skipped, and the handler still hides the loop and exits.
                    OpenFavorite(iwt)
                End If
                HideLoadingLoop()
                Exit Sub

            Case "General Forms"
                lblSavedForms.Visible = False
                WriteAlfAudit("frmClientinfo", "lblSelect click", "General Form select: " & lstItems.Text)
                OpenGeneralForm(lstItems.Text)
                HideLoadingLoop()
                Exit Sub

            Case "Legacy Forms"
                lblSavedForms.Visible = False
                'Open a pre-filled form from the list
                WriteAlfAudit("frmClientinfo", "lblSelect click", "Legacy Form select: " & lstItems.Text)
                OpenLegacyPrefilledForm(lstItems.Text)
                HideLoadingLoop()
                Exit Sub

            Case "Letters"
                lblSavedForms.Visible = False
                'Open a letter from the list
                WriteAlfAudit("frmClientinfo", "lblSelect click", "Letter select: " & lstItems.Text)
                Dim fwt As Supplemental = TryCast(lstItems.SelectedItem, Supplemental)
                ' CanDownload rejects a missing item and the "Loading..." placeholder row, so a
                ' letter whose data has not arrived yet is not opened.
                If CanDownload(fwt) Then
                    If fwt IsNot Nothing Then
                        Dim trnferItem As Supplemental = Nothing
                        ' If CheckTransferQ returns an item for this RecordID, that item is opened
                        ' in place of the list entry. Otherwise the entry's data is loaded through
                        ' DataManager before it is opened.
                        trnferItem = CheckTransferQ(fwt.RecordID)
                        If trnferItem IsNot Nothing Then
                            fwt = trnferItem
                        Else
                            DataManager.LoadObject(fwt)
                        End If

                        OpenLetter(fwt)
                    End If
                End If
                HideLoadingLoop()
                Exit Sub

            Case "Downloads"
                lblSavedForms.Visible = False
                'Open a file the agent has uploaded
                WriteAlfAudit("frmClientinfo", "lblSelect click", "Downloads select: " & lstItems.Text)

                Dim dwt As Supplemental = TryCast(lstItems.SelectedItem, Supplemental)
                If dwt IsNot Nothing Then
                    Try
                        Dim rs As SqlDataReader = Nothing
                        Dim sql As String = String.Empty
                        ' A stored HTML summary in DownloadSummaries takes priority over the
                        ' uploaded file. The file itself is fetched only when no summary row
                        ' exists for this supplemental ID.
                        sql = "Select DownloadSummary from DownloadSummaries where supplementalid = @suppId"
                        Dim parms As SqlParameter() = {New SqlParameter("@suppId", dwt.RecordID)}
                        rs = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, sql, parms)
                        Dim htmData As String = String.Empty

                        If rs.HasRows Then
                            rs.Read()
                            ' Only the first row is read. Its text is trimmed and written to
                            ' out.htm in the application folder, which overwrites the previous
                            ' summary each time.
                            htmData = rs("DownloadSummary").trim()
                            File.WriteAllText(Path.Combine(My.Application.Info.DirectoryPath, "out.htm"), htmData.ToString())
                            ' Process.Start on the .htm path lets the shell open the file with the
                            ' default handler for that file type.
                            System.Diagnostics.Process.Start(Path.Combine(My.Application.Info.DirectoryPath, "out.htm"))
                        Else
                            DownloadFile(dwt)
                            ' After DownloadFile, the file is opened through the same callback
                            ' that cloud transfers use, by wrapping the item in a CSFile with
                            ' Download mode.
                            OpenSupplementalFileCallback(New CSFile(dwt, CSTransferMode.Download, Nothing))
                        End If


                    Catch ex As Exception
                        Dim msg As String = $"Unable to download file {dwt.FileName}. Error: {ex.Message}"
                        Logging.Log(msg)
                        MessageBox.Show(msg)
                    End Try

                End If
                HideLoadingLoop()
                Exit Sub

            Case "Saved Forms", "Saved Letters" 'New Code to display saved acordforms to user
                ' Saved Forms and Saved Letters take their item from the bound row of rgvForms,
                ' not from lstItems.
                Dim drw As Supplemental = TryCast(rgvForms.CurrentRow.DataBoundItem, Supplemental)
                If drw IsNot Nothing Then
                    If lstCat.Text = "Saved Forms" Then
                        WriteAlfAudit("frmClientinfo", "lblSelect click", "Saved Forms select: " & drw.ObjectName)
                    Else
                        WriteAlfAudit("frmClientinfo", "lblSelect click", "Saved Letters select: " & drw.ObjectName)
                    End If
                    Dim openForm As frmLegacyACORDForm = Nothing
                    ' Scans the open windows for a frmLegacyACORDForm whose FormID equals this
                    ' record's ID. If one is found, it is brought to the front and the handler
                    ' exits, so the same saved form is not opened twice.
                    For Each f As Form In Application.OpenForms
                        openForm = TryCast(f, frmLegacyACORDForm)
                        If openForm IsNot Nothing Then
                            If openForm.FormID = drw.RecordID Then
                                openForm.BringToFront()
                                openForm.Focus()
                                Exit Sub
                            End If
                        End If
                    Next
                    Try
                        If CanDownload(drw) Then
                            DownloadFile(drw)
                            Dim agent As Agent = Nothing
                            ' An Agentid of -1 means no agent was looked up. That value, or a
                            ' failed lookup, shows "No Agent Selected" in the label.
                            If drw.Agentid <> -1 Then
                                agent = gCache.Agents.GetAgentByID(drw.Agentid)
                            End If
                            Dim ag As String = String.Empty
                            If agent IsNot Nothing Then
                                ag = agent.Name
                            Else
                                ag = "No Agent Selected"
                            End If
                            lblSavedForms.Visible = True
                            ' The label shows the date added and file name on one line, and the
                            ' date modified, workstation and agent on the next line.
                            lblSavedForms.Text = $"Date Added: {drw.DateCreated.ToShortDateString}  File Name: {drw.FileName & vbCrLf & "Date Modified: " & drw.DateModified.ToShortDateString() & " Uploaded from: " & drw.Workstation & "  By: " & ag}"
                            OpenSupplementalFileCallback(New CSFile(drw, CSTransferMode.Download, Nothing))
                        End If
                    Catch ex As Exception
                        Dim msg As String = $"Unable to download file {drw.FileName}. Error: {ex.Message}"
                        Logging.Log(msg)
                        MessageBox.Show(msg)
                    End Try

                End If
                Exit Sub
        End Select

        ' Reached only for categories with no case above. The list entry's text is mapped to an
        ' RTF template, and the letter editor opens for the current client.
        If lstItems.Visible() Then
            ' The editor is created before the match. It is only shown when one of the listed
            ' names matches.
            Dim L As New frmLetterEditor
            L.ClientID = RecordID
            Select Case lstItems.Text
                Case "Renewal Reminder Letter"

                    L.SourceLetterFilename = "Renewal.rtf"
                    L.SourceLetterDescription = "Renewal Reminder Letter"
                    L.Show()

                Case "New Business Letter"

                    L.SourceLetterFilename = "NewBusiness.rtf"
                    L.SourceLetterDescription = "New Business Letter"
                    L.Show()

                Case "Cancellation Notice"

                    L.SourceLetterFilename = "cancel.rtf"
                    L.SourceLetterDescription = "Cancellation Notice"
                    L.Show()

                Case "New Policy Package"


                    L.SourceLetterFilename = "Package.rtf"
                    L.SourceLetterDescription = "New Policy Package"
                    L.Show()

                ' Both spellings map to the same Reinstate.rtf template and description.
                Case "Renistatement Notice", "Reinstatement Notice"

                    L.SourceLetterFilename = "Reinstate.rtf"
                    L.SourceLetterDescription = "Reinstatement Notice"
                    L.Show()

                Case "Payment Reminder"


                    L.SourceLetterFilename = "PayRem.rtf"
                    L.SourceLetterDescription = "Payment Reminder"
                    L.Show()

                Case "Quote Letter"


                    L.SourceLetterFilename = "quote.rtf"
                    L.SourceLetterDescription = "Quote Letter"
                    L.Show()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Returns False for Nothing. Otherwise it returns True unless the Description, in upper case,
    ''' equals "LOADING...". For example, "Loading..." gives False and "Policy.pdf" gives True.
    ''' </summary>
    Private Function CanDownload(ByVal wrapper As BusinessObjects.Supplemental) As Boolean
        If wrapper IsNot Nothing Then
            Return Not wrapper.Description.ToUpper = "LOADING..."
        End If
        Return False
    End Function

    ''' <summary>
    ''' Turns the open quote into an active policy after a Yes/No prompt. The update sets
    ''' quoteStatus to 'New Business' and resets pmtType to 0 for this client ID through a SQL
    ''' parameter.
    ''' </summary>
    Private Sub lblToActive_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblToActive.Click
        Dim dr As DialogResult
        dr = MessageBox.Show("Are you sure you want to change this quote to Active?", "Change to Active", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dr = DialogResult.Yes Then
            'Update to Active
            SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, "UPDATE clientInfo SET quoteStatus = 'New Business', pmtType = 0 WHERE clientID = @RecordID", New SqlParameter() {New SqlParameter("@RecordID", Me.RecordID)})
            'Save initial commissions for chosen company
            If Not UserOptions.CommissionBasedonAgencyFee Then
                ' Initial commissions for the policy's company are saved only when commissions are
                ' not based on the agency fee.
                Dim c As Commissions = NewCommissions(PolicyHolder)
                c.SaveInitialCommissions(PolicyHolder)
            End If
            ' The status label and the hidden To Active label show the change without reloading
            ' the form.
            lblStatus.Text = "Active"
            lblToActive.Hide()
            dr = MessageBox.Show("Status changed to Active successfully. Would you like to change policy details right now?", "Status Changed", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If dr = DialogResult.Yes Then
                ' The client form is hidden while the policy screen opens. If OpenPolicyScreen
                ' returns True, this form closes. Otherwise it is shown again so the user returns
                ' to it.
                Me.Hide()
                If modGlobal.OpenPolicyScreen(True, Me.RecordID, Nothing) Then
                    Me.Close()
                Else
                    Me.Show()
                End If

            End If
        End If
    End Sub
#End Region

End Class
