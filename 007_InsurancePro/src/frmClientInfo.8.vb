' This partial form class drives a client's attachments, emails, endorsements and auto policy
' lists. Selecting an attachment fetches it from cloud storage into a local cache if needed, then
' shows it in a web browser control for PDF and text files, in a picture box for images, or as a
' message label otherwise. Emails are downloaded the same way and rendered from a temporary MHT
' file. The endorsement radio buttons open modal dialogs and copy their endorsements into the
' NewEndorsements list and the new-endorsement panel. The cleanup routines remove drivers and
' vehicles flagged as deleted, and the driver routine also deletes the client's accidentInfo rows
' first.
Option Explicit On

Imports System.IO
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports Telerik.WinControls.Enumerations
Imports Telerik.WinControls.Primitives
Imports PRISATRO.Insurance.Avers
Imports System.Data.SqlClient
Imports PRISATRO.Insurance.AU
Imports PRISATRO.Insurance.Workers
Imports PRISATRO.Components.Commercial
Imports PRISATRO.Components.Personal
Imports PRISATRO.Insurance.IL
Imports InsurancePro.USLicense
Imports PRISATRO.IP.Service.Common
Imports InsurancePro.BusinessObjects
Imports System.Text
Imports PRISATRO.Utilities.Database
Imports Chilkat
Imports System.Threading
Imports System.Security.Cryptography
Imports System.Web.HttpUtility
Imports PRISATRO.CSLLC.Common

Partial Class frmClientInfo
    Inherits System.Windows.Forms.Form
    Implements ICSQueueSubscriber

#Region "PRIVATE CONSTANTS"

#End Region

#Region "PRIVATE MEMBERS"

#End Region

#Region "PUBLIC PROPERTIES"

#End Region

    ''' <summary>
    ''' Refreshes the action buttons and the preview pane for the current attachment selection. The
    ''' work is skipped while the form is still loading, when nothing is selected, and for
    ''' placeholder entries that are still loading or uploading.
    ''' </summary>
    Private Sub lstDesc_SelectedIndexChanged(eventSender As System.Object, eventArgs As System.EventArgs) _
        Handles lstDesc.SelectedIndexChanged

        If bFormLoading Then Exit Sub
        If lstDesc.SelectedItem Is Nothing Then Exit Sub

        ' Open, delete, rename and save apply to one file only, so they are enabled only when at
        ' most one item is selected.
        Dim bSingleSelect As Boolean = If(lstDesc.SelectedItems.Count > 1, False, True)

        ' When the first list entry is part of the selection, email and every single-file action
        ' are disabled, whatever the selection count.
        If lstDesc.SelectedIndices.Contains(0) Then
            bSingleSelect = False
            lblImageEmail.Enabled = bSingleSelect
        Else
            lblImageEmail.Enabled = True
        End If

        lblImageOpen.Enabled = bSingleSelect
        lblImageDelete.Enabled = bSingleSelect
        lblImageRename.Enabled = bSingleSelect
        lblImageSave.Enabled = bSingleSelect

        Try
            ' The preview label is reset to its neutral state on every change, so a previous error
            ' colour or message never carries over to the next file.
            lblPreview.Hide()
            lblPreview.Text = "PREVIEW NOT AVAILABLE"
            lblPreview.ForeColor = System.Drawing.Color.Black
            lblPreview.BackColor = Color.Transparent

            Dim strFileName As String = String.Empty
            Dim SelectedSupplemental As Supplemental = TryCast(lstDesc.SelectedItem, Supplemental)

            If SelectedSupplemental IsNot Nothing Then

                If SelectedSupplemental.Description = "Loading..." OrElse SelectedSupplemental.Description = "Uploading..." Then
                    Exit Sub
                End If

                If SelectedSupplemental.Description.ToUpper <> STR_ADDNEWIMAGEFILE Then
                    ' The local cache path is converted to forward slashes before the existence
                    ' checks and before browser navigation.
                    strFileName = CloudStorage.CSManager.GetLocalFilePath(SelectedSupplemental)
                    If strFileName.Contains("\") Then
                        strFileName = strFileName.Replace("\", "/")
                    End If
                    Dim FromAgent As Agent = Nothing
                    ' An Agentid of -1 means no agent was recorded, so the label shows "No Agent
                    ' Selected" instead of looking up a name.
                    If SelectedSupplemental.Agentid <> -1 Then
                        FromAgent = gCache.Agents.GetAgentByID(SelectedSupplemental.Agentid)
                    End If

                    'Add agent to the date added label
                    Dim strAgent As String = String.Empty
                    If FromAgent IsNot Nothing Then
                        strAgent = FromAgent.Name
                    Else
                        strAgent = "No Agent Selected"
                    End If
                    ' The label holds two lines: "Date Added: <created> Date Modified:
                    ' <modified>", then "File Name: <name>", followed by "Uploaded from:
                    ' <workstation> By: <agent>" on a line of its own.
                    lblScanDate.Text = String.Format("Date Added: {0}" & vbCrLf & "File Name: {1}",
                                                     SelectedSupplemental.DateCreated & " Date Modified: " & SelectedSupplemental.DateModified,
                                                     SelectedSupplemental.FileName & vbCrLf & "Uploaded from: " & SelectedSupplemental.Workstation & " By: " & strAgent)

                    ToolTip1.SetToolTip(lblScanDate, lblScanDate.Text)


                    ' The file is downloaded only when it is missing from the local cache.
                    ' Existence is checked again after the download, and if the file is still
                    ' absent an error is shown and the preview is cleared.
                    If IO.File.Exists(strFileName) = False Then

                        lblPreview.Text = "DOWNLOADING FILE. PLEASE WAIT."
                        lblPreview.Show()
                        lblPreview.BringToFront()
                        ShowLoadingLoop("Downloading file.")

                        CloudStorage.CSManager.DownloadFile(SelectedSupplemental)
                        HideLoadingLoop()
                        If IO.File.Exists(strFileName) = False Then
                            lblPreview.Text = String.Format("Error: File '{0}' was not found!", SelectedSupplemental.FileName)
                            lblPreview.ForeColor = g_clrErrorTextForeColor
                            lblPreview.BackColor = g_clrErrorTextBackColor
                            ClearPreview()
                            Exit Sub
                        End If
                    End If

                    Try

                        ' An audit entry is written each time an attachment preview is attempted,
                        ' before its file type is examined.
                        WriteAlfAudit("frmClientinfo", "lstDesc SelectedIndexChanged", "attachment viewed")

                        ' The extension is taken without its dot and in upper case, so "claim.pdf"
                        ' becomes "PDF" and matches the first case.
                        Select Case Path.GetExtension(strFileName).Replace(".", String.Empty).ToUpper
                            Case "PDF", "TXT"

                                'Create new WebBrowser control object if it hasn't been created yet,
                                '   or if it has been disposed
                                If pdfViewer2 Is Nothing OrElse pdfViewer2.IsDisposed Then
                                    ' A single browser control is reused across selections and is
                                    ' only recreated when it is missing or has been disposed.
                                    pdfViewer2 = New System.Windows.Forms.WebBrowser
                                End If

                                ' If navigation throws, the control is recreated when needed and
                                ' navigation is tried once more. A second failure propagates to
                                ' the outer handler, which shows the fallback message.
                                Try
                                    'Try to navigate to a file in a web browser, which will embed a pdf
                                    '   and display all of it's contents on the screen
                                    'Possible error is from generating XPS or something like it.
                                    If IO.File.Exists(strFileName) Then
                                        pdfViewer2.Navigate(strFileName)
                                    End If

                                Catch ex As Exception

                                    'Create new WebBrowser control object if it hasn't been created yet,
                                    '   or if it has been disposed
                                    If pdfViewer2 Is Nothing OrElse pdfViewer2.IsDisposed Then
                                        pdfViewer2 = New System.Windows.Forms.WebBrowser
                                    End If

                                    'Attempt another method of navigating to file

                                    'Try to navigate to a file in a web browser, which will embed a pdf
                                    '   and display all of it's contents on the screen
                                    'Possible error is from generating XPS or something like it.
                                    If IO.File.Exists(strFileName) Then
                                        pdfViewer2.Navigate(strFileName)
                                    End If

                                End Try

                                'Add web browser control to panel for displaying pdf/txt files on screen
                                If splitScannedImagesContent.Panel2.Controls.Contains(pdfViewer2) = False Then
                                    pdfViewer2.BackColor = System.Drawing.SystemColors.ControlDark
                                    pdfViewer2.Dock = System.Windows.Forms.DockStyle.Fill
                                    pdfViewer2.Location = New System.Drawing.Point(0, 0)
                                    pdfViewer2.Size = New System.Drawing.Size(352, 323)
                                    pdfViewer2.TabIndex = 227
                                    splitScannedImagesContent.Panel2.Controls.Add(pdfViewer2)
                                End If

                                'Prepare form to preview file
                                imgPreview.SendToBack()
                                pdfViewer2.Show()
                                pdfViewer2.BringToFront()

                            Case "EXIF", "TIFF", "TIF", "BMP", "JPG", "JPEG", "GIF", "PNG", "WMF", "EMF", "ICO"

                                ' Image files are opened read-only and decoded through a stream
                                ' instead of being loaded by path.
                                Dim str As System.IO.FileStream = New System.IO.FileStream(strFileName, IO.FileMode.Open, IO.FileAccess.Read)
                                imgPreview.Image = System.Drawing.Image.FromStream(str)
                                str.Close()

                                ' StretchImage scales the whole image to the picture box, so no
                                ' part of it is cropped.
                                imgPreview.SizeMode = PictureBoxSizeMode.StretchImage
                                'make sure that we don't show part of the image
                                imgPreview.BringToFront()

                            Case Else
                                ' Any other extension shows the message with the dotted upper-case
                                ' extension, for example "FOR FILE TYPE '.DOCX'", and clears the
                                ' preview.
                                lblPreview.Text = String.Format("PREVIEW NOT AVAILABLE{0}FOR FILE TYPE '{1}'. Please try opening the file", vbCrLf, Path.GetExtension(strFileName).ToUpper)
                                lblPreview.ForeColor = System.Drawing.Color.Black
                                lblPreview.BackColor = Color.Transparent
                                ClearPreview()
                        End Select

                    Catch ex As Exception
                        Logging.Log(ex.ToString)
                        lblPreview.Text = String.Format("PREVIEW NOT AVAILABLE{0}FOR FILE TYPE '{1}'", vbCrLf, Path.GetExtension(strFileName).ToUpper)
                        lblPreview.ForeColor = System.Drawing.Color.Black
                        lblPreview.BackColor = Color.Transparent
                        ClearPreview()
                    End Try
                Else
                    ' This branch runs for the add-new entry, whose description matches
                    ' STR_ADDNEWIMAGEFILE when upper-cased; it only prompts the user to pick a
                    ' file.
                    lblPreview.Text = "SELECT A FILE TO PREVIEW IT"
                    ClearPreview()
                End If
            End If

        Catch exInvalidOperation As InvalidOperationException
            'MULTI SELECT DELETING
            'Generates error if DB record of selected item deleted in 2nd
            'instance before deleting in 1st instance

            If exInvalidOperation.Message.ToUpper.Contains("COLLECTION WAS MODIFIED") Then
                Logging.Log(exInvalidOperation.ToString)
                ClearPreview()
            End If
        Catch ex As Exception
            ' Unexpected errors are logged, sent as an error report email, and the preview is
            ' cleared.
            Logging.Log(ex.ToString)
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            ClearPreview()
        End Try

    End Sub

    ''' <summary>
    ''' Toggles alphabetical sorting of the attachment list while keeping its data source and the
    ''' selected position.
    ''' </summary>
    Private Sub chkSortImagesAlphabetically_CheckedChanged(sender As Object, e As System.EventArgs) _
        Handles chkSortImagesAlphabetically.CheckedChanged

        'store the current Datasource and selected index
        'in variables so we don't lose these settings
        Dim TempDataSource As Object = lstDesc.DataSource 'store the current data source
        Dim TempIndex As Integer = lstDesc.SelectedIndex 'store the current index

        'change the sort order of the selected list
        lstDesc.DataSource = Nothing
        ' A ListBox does not allow Sorted to be changed while a DataSource is bound, so the source
        ' is detached first and reattached afterwards.
        lstDesc.Sorted = chkSortImagesAlphabetically.Checked

        'refresh the list and update the index 
        'of the list using values saved in
        'TempDataSource and TempIndex
        lstDesc.DataSource = TempDataSource
        ' The saved index is restored by position, so after re-sorting it can point at a different
        ' item than before.
        lstDesc.SelectedIndex = TempIndex

    End Sub

    ''' <summary>
    ''' Clears the displayed email body and reloads the email grid. When the grid ends up empty, the
    ''' disabled Text1 box is placed on top with a "no messages" notice.
    ''' </summary>
    Private Sub chkShowAssocEmails_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkShowAssocEmails.CheckedChanged
        htmlEmailBody.DocumentText = String.Empty
        Text1.Hide()
        LoadObjectList(dgvEmails, Supplemental.ObjectTypes.Email)

        If dgvEmails.RowCount = 0 Then
            Text1.Enabled = False
            Text1.Text = "No Email Messages Sent/Received"
            Text1.Show()
            Text1.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' A non-Nothing Tag on the grid acts as a lock that suppresses this handler while rows are
    ''' being changed elsewhere.
    ''' </summary>
    Private Sub dgvEmails_SelectionChanged(sender As Object, e As EventArgs) Handles dgvEmails.SelectionChanged
        If dgvEmails.Tag IsNot Nothing Then 'lock out multi-events from occurring

        Else
            If dgvEmails.CurrentRow IsNot Nothing Then

                Dim selectedEmail As Supplemental = TryCast(dgvEmails.CurrentRow.DataBoundItem, Supplemental)

                ' Only bound emails with a file name, and whose description is not "Loading..",
                ' are downloaded synchronously and then displayed.
                If selectedEmail IsNot Nothing AndAlso selectedEmail.FileName.Length > 0 AndAlso selectedEmail.Description <> "Loading.." Then
                    ShowLoadingLoop("Loading...")
                    CloudStorage.CSManager.DownloadFile(selectedEmail)
                    HideLoadingLoop()
                    LoadEmailFromFile(selectedEmail)
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' On double-click, the selected email's file is downloaded and handed to the open-file
    ''' callback as a download-mode transfer object.
    ''' </summary>
    Private Sub dgvEmails_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvEmails.CellMouseDoubleClick

        If dgvEmails.CurrentRow IsNot Nothing Then

            Dim selectedEmail As Supplemental = TryCast(dgvEmails.CurrentRow.DataBoundItem, Supplemental)
            If selectedEmail IsNot Nothing AndAlso selectedEmail.FileName.Length > 0 Then
                ShowLoadingLoop("Loading...")
                CloudStorage.CSManager.DownloadFile(selectedEmail)
                OpenSupplementalFileCallback(New CloudStorage.CSFile(selectedEmail, CloudStorage.CSTransferMode.Download, Nothing))
            End If

        End If
    End Sub

    ''' <summary>
    ''' Completion handler for an email download, which can run on a background thread.
    ''' </summary>
    Public Sub DownloadEmailCompleted(email As CloudStorage.CSFile)
        'This method can be called by a background thread
        'This Invoke call ensures that this method is called on the UI thread
        If (InvokeRequired) Then
            ' The handler re-invokes itself through DownloadEmailCompletedTarget on the UI thread,
            ' then exits, so none of the control updates below run on the worker thread.
            Me.Invoke(DownloadEmailCompletedTarget, New Object() {email})
            Exit Sub
        End If

        If email Is Nothing Then Exit Sub

        HideLoadingLoop()
        ' On error, the exception is logged and reported when one is present, and a dialog shows
        ' the numeric error code, the message and the exception text, or "None" when there is no
        ' exception.
        If email.HasError Then
            If email.Error.Exception IsNot Nothing Then
                Logging.Log(email.Error.Exception.ToString)
                SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", email.Error.Exception, Nothing, Nothing)
            End If
            ' In the format string, {0} is a line break and {1} a tab, so each label is followed
            ' by a tab-aligned value with a blank line between entries.
            MessageBox.Show(String.Format("Error Code:      {1}{2}{0}{0}Message:            {1}{3}{0}{0}Exception:          {1}{4}",
                                          vbCrLf,
                                          vbTab,
                                          CInt(email.Error.ErrorCode),
                                          email.Error.ErrorMessage,
                                          If(email.Error.Exception IsNot Nothing, email.Error.Exception.Message, "None")),
                            "Error Downloading File",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        Else
            ' On success, the downloaded email's data object is rendered through the same path
            ' that the grid selection uses.
            LoadEmailFromFile(email.DataObject)
        End If

    End Sub

    ''' <summary>
    ''' Loads a cached .eml file into selectedEmailMessage with a MailMan object, fills in a missing
    ''' description, and shows the message in the HTML view.
    ''' </summary>
    Private Sub LoadEmailFromFile(email As Supplemental)

        If email Is Nothing Then Exit Sub

        If CloudStorage.CSManager.FileExistsInLocalCache(email) Then
            Dim objMailMan As New MailMan()
            objMailMan.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")
            selectedEmailMessage = objMailMan.LoadEml(CloudStorage.CSManager.GetLocalFilePath(email))
            objMailMan.Dispose()
            objMailMan = Nothing

            ' The description is built only once, when it is empty, and the object is saved right
            ' away, so later loads skip this step. Folder 0 stores "sender|subject"; any other
            ' folder stores "semicolon-separated recipients|subject".
            If email.Description.Length = 0 Then
                email.Description = String.Format("{0}|{1}",
                                                  If(email.EmailFolder = 0,
                                                     selectedEmailMessage.FromAddress,
                                                     EmailUtility.GetSemiColonDelimitedTo(selectedEmailMessage)),
                                                   selectedEmailMessage.Subject)
                email.ObjectName = CloudStorage.CSManager.GetLocalFilePath(email)
                DataManager.SaveObject(email)
            End If

            ' The message is written to a temporary MHT file and the browser navigates to it, so
            ' the HTML and embedded parts render together.
            Dim strDocumentPath As String = EmailUtility.CreateTemporaryMht(selectedEmailMessage)
            htmlEmailBody.Navigate(New Uri(strDocumentPath))
        Else
            ' When the file is not in the local cache, the view shows an error naming the expected
            ' cache path.
            htmlEmailBody.DocumentText = String.Format("Error! Cannot find saved email file: {0}",
                                                       CloudStorage.CSManager.GetLocalFilePath(email))
        End If

    End Sub

    Private Sub chkShowRelatedForms_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowRelatedForms.CheckedChanged
        ' Reloads the forms grid with form objects each time this box is toggled.
        LoadObjectList(rgvForms, Supplemental.ObjectTypes.Form)
    End Sub

    Private Sub chkShowRelatedLetters_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowRelatedLetters.CheckedChanged
        ' Uses the same grid as the forms box but reloads it with letter objects, so the last box
        ' toggled decides what is listed.
        LoadObjectList(rgvForms, Supplemental.ObjectTypes.Letter)
    End Sub

    ''' <summary>
    ''' Paints voided payment rows solid yellow, going by a case-insensitive "yes" in columnVoid.
    ''' </summary>
    Private Sub rgvPayments_RowFormatting(sender As Object, e As RowFormattingEventArgs) Handles rgvPayments.RowFormatting
        If e.RowElement.RowInfo.Cells("columnVoid").Value.ToString().ToLower() = "yes" Then
            CType(e.RowElement, LightVisualElement).DrawFill = True
            CType(e.RowElement, LightVisualElement).GradientStyle = GradientStyles.Solid
            CType(e.RowElement, VisualElement).BackColor = Color.Yellow
        Else
            ' Row elements are reused as the grid scrolls, so non-void rows must reset all three
            ' properties. Otherwise a yellow fill from an earlier void row would show on an
            ' unrelated row.
            e.RowElement.ResetValue(VisualElement.BackColorProperty)
            e.RowElement.ResetValue(LightVisualElement.GradientStyleProperty)
            e.RowElement.ResetValue(LightVisualElement.DrawFillProperty)
        End If
    End Sub

    Private Sub rdoNewEndAddDriver_Click(sender As Object, e As EventArgs) Handles rdoNewEndAddDriver.Click
        If rdoNewEndAddDriver.Checked Then
            ' The handler runs only when the button is both checked and focused, so that
            ' programmatic checking does not open the dialog.
            If rdoNewEndAddDriver.Focused Then
                CreateDriverEndorsement()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the driver endorsement dialog modally for the current policy holder and collects its
    ''' results.
    ''' </summary>
    Private Sub CreateDriverEndorsement()

        Dim driverEndorsementForm As New frmDriverEndorsement(Me.PolicyHolder)
        With driverEndorsementForm
            .pnlEndDrivers.Visible = True
            .pnlEndDrivers.BringToFront()
            .ShowDialog()
            ' Every returned endorsement is added to NewEndorsements, and their texts are joined
            ' one per line into txtDesc. With two drivers added, the box shows both texts on
            ' separate lines.
            Dim sDesc As New StringBuilder
            If .Endorsements.Count > 0 Then
                For Each newEndorsement As Endorsement In .Endorsements
                    sDesc.Append(newEndorsement.Text & Environment.NewLine)
                    NewEndorsements.Add(newEndorsement)
                Next
            End If
            txtDesc.Text = sDesc.ToString.Trim
            txtEndPremiumChange.Focus()
            pnlNewEnd.Visible = True
            pnlNewEnd.BringToFront()
            ' The new-endorsement panel is shown and filled even when the dialog returned no
            ' endorsements, leaving txtDesc empty.
            pnlNewEnd.Dock = DockStyle.Fill
        End With
    End Sub

    ''' <summary>
    ''' Shared handler for the add, modify and remove vehicle buttons. It opens the vehicle
    ''' endorsement dialog only when one of them is checked and focused.
    ''' </summary>
    Private Sub rdoNewEndAddVehicle_Click(sender As Object, e As EventArgs) _
        Handles rdoNewEndModifyVehicle.Click, rdoNewEndRemoveVehicle.Click, rdoNewEndAddVehicle.Click
        If rdoNewEndAddVehicle.Checked OrElse rdoNewEndRemoveVehicle.Checked OrElse rdoNewEndModifyVehicle.Checked Then

            If rdoNewEndAddVehicle.Focused OrElse rdoNewEndRemoveVehicle.Focused OrElse rdoNewEndModifyVehicle.Focused Then


                Dim vehEndorsementForm As New frmVehEndorsement(Me.PolicyHolder)
                With vehEndorsementForm
                    .pnlEndVehicles.Visible = True
                    .LoadVehicleMakes()
                    .pnlEndVehicles.BringToFront()
                    .ShowDialog()

                    If .Endorsements.Count > 0 Then
                        ' Each endorsement is added to NewEndorsements, but txtDesc and txtEndDate
                        ' are overwritten on every pass, so only the last endorsement's text and
                        ' date remain visible.
                        For Each newEndorsement As Endorsement In .Endorsements
                            txtDesc.Text = newEndorsement.Text
                            txtEndDate.Value = newEndorsement.EndorsementDate
                            NewEndorsements.Add(newEndorsement)
                        Next
                    End If
                    txtEndPremiumChange.Focus()
                    pnlNewEnd.Visible = True
                    pnlNewEnd.BringToFront()
                    pnlNewEnd.Dock = DockStyle.Fill
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for coverage changes. The modal dialog's endorsements are all queued, and the
    ''' last one's text and date are shown.
    ''' </summary>
    Private Sub rdoNewEndModifyCoverage_CheckedChanged(sender As Object, e As EventArgs) Handles rdoNewEndModifyCoverage.Click
        If rdoNewEndModifyCoverage.Checked Then
            If rdoNewEndModifyCoverage.Focused Then
                Dim coverageEndorsementForm As New frmCoverageEndorsement(Me.PolicyHolder)
                With coverageEndorsementForm
                    .ShowDialog()
                    If .Endorsements.Count > 0 Then
                        For Each newEndorsement As Endorsement In .Endorsements
                            txtDesc.Text = newEndorsement.Text
                            txtEndDate.Value = newEndorsement.EndorsementDate
                            NewEndorsements.Add(newEndorsement)
                        Next
                    End If
                    txtEndPremiumChange.Focus()
                    pnlNewEnd.Visible = True
                    pnlNewEnd.BringToFront()
                    pnlNewEnd.Dock = DockStyle.Fill
                End With
            End If
        End If
    End Sub


    ''' <summary>
    ''' For home coverage, only the first returned endorsement is queued and displayed. Any others
    ''' returned by the dialog are not used.
    ''' </summary>
    Private Sub rdoNewEndHC_CheckedChanged(sender As Object, e As EventArgs) Handles rdoNewEndHC.Click
        If rdoNewEndHC.Checked Then
            If rdoNewEndHC.Focused Then
                Dim HomeCovEnd As New frmHomeCovEnd(Me.PolicyHolder)
                With HomeCovEnd
                    .ShowDialog()
                    If .Endorsements.Count > 0 Then
                        Dim newEndorsement = .Endorsements(0)
                        txtDesc.Text = newEndorsement.Text
                        txtEndDate.Value = newEndorsement.EndorsementDate
                        NewEndorsements.Add(newEndorsement)
                    End If
                    txtEndPremiumChange.Focus()
                    pnlNewEnd.Visible = True
                    pnlNewEnd.BringToFront()
                    pnlNewEnd.Dock = DockStyle.Fill
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the client's accidentInfo rows, then removes drivers flagged as deleted from the
    ''' auto policy and adjusts violation links. Errors are logged and rethrown.
    ''' </summary>
    Private Sub CleanUpDriverAndViolationsLists()
        Dim connection As New PRISATRODatabase(Setup.ServerConfig.ConnectionString)
        Dim AccidentsToRemove As New List(Of Int32)(0)
        Try
            Try

                connection.ExecSqlStatement(String.Format("DELETE FROM accidentInfo WHERE ClientID = {0}", PolicyHolder.RecordID))

            Catch ex As Exception
                ' A retryable failure is tried once more on a fresh connection. Any other error,
                ' or a second failure, goes to the outer handler.
                If ExceptionIsRetryable(ex) Then
                    connection = New PRISATRODatabase(Setup.ServerConfig.ConnectionString)
                    connection.ExecSqlStatement(String.Format("DELETE FROM accidentInfo WHERE ClientID = {0}", PolicyHolder.RecordID))
                Else
                    Throw
                End If
            End Try
            With CType(PolicyHolder.Policy, AUPolicy)

                For i As Integer = 0 To (.NumOfDrivers - 1)
                    If .Drivers(i).Deleted Then
                        AccidentsToRemove.Add(i)

                        ' For a deleted driver, DriverLinkID is decremented on the violations of
                        ' that driver and of every later one, to match the shift in positions once
                        ' it is removed.
                        For j As Integer = i To ((.NumOfDrivers - 1))
                            For Each v As Violation In .Drivers(j).Violations
                                v.DriverLinkID -= 1
                            Next
                        Next
                    Else
                        ' Violations of a kept driver get RecordID -1.
                        For Each v As Violation In .Drivers(i).Violations
                            v.RecordID = -1
                        Next

                    End If
                Next

                ' Removal runs in ascending index order, and cnt offsets each index by the number
                ' already removed. With deleted indices 1 and 3, the calls are RemoveAt(1) and
                ' then RemoveAt(2), which is the original driver 3.
                Dim cnt As Integer = 0

                For Each index As Integer In AccidentsToRemove
                    .Drivers.RemoveAt(index - cnt)
                    cnt += 1
                Next


            End With
        Catch ex As Exception
            Logging.Log(ex.ToString)
            Throw
        Finally
            ' This closes whichever connection the variable holds at this point, which is the
            ' replacement connection if a retry occurred.
            connection.CloseConnection()
        End Try
    End Sub

    ''' <summary>
    ''' Removes cars flagged as deleted with the same ascending-index offset scheme. Unlike the
    ''' driver routine, errors here are only logged and not rethrown.
    ''' </summary>
    Private Sub CleanUpVehicleList()
        Dim AccidentsToRemove As New List(Of Int32)(0)

        Try

            With CType(PolicyHolder.Policy, AUPolicy)
                For i As Integer = 0 To (.NumOfCars - 1)
                    If .Cars(i).Deleted Then
                        AccidentsToRemove.Add(i)
                    End If
                Next

                Dim cnt As Integer = 0
                For Each index As Integer In AccidentsToRemove
                    .Cars.RemoveAt(index - cnt)
                    cnt += 1
                Next

            End With
        Catch ex As Exception
            Logging.Log(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Delegate signatures for list loading and UI updates; they take no form state beyond their
    ''' parameters.
    ''' </summary>
    Private Delegate Sub LoadBasicListAsyncDelegate()
    Private Delegate Sub LoadObjectDetailsAsyncDelegate(ByVal listCtrl As Object, ByVal param As Object)
    Private Delegate Sub UpdateObjectListUIDelegate(ByVal listCtrl As Object, ByVal index As Integer)

End Class
