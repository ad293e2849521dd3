' Opens a policy holder's screen and keeps two recent-policies lists, a main-menu dropdown and the
' last explorer-bar group, both saved to IPRecentfiles.txt in the local application data folder.
' OpenPolicyScreen checks location access and record locks, shows the edit or info form, then
' updates both lists. Clicking a recent menu entry calls back into OpenPolicyScreen. Helpers
' validate numeric text boxes, find controls with errors and fit label fonts. Environment checks
' for PdfAcroViewer and printer status report through SendErrorReportEmail, and GetFileNumber
' derives the next client file number from the database.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Reflection
Imports InsurancePro.Setup
Imports System.IO
Imports System.Linq
Imports System.Drawing.Image
Imports itextsharp.text
Imports itextsharp.text.pdf
Imports System.Web.Mail
Imports System.Text
Imports System.Security.Permissions
Imports PRISATRO.Components._3
Imports PRISATRO.Insurance.Account
Imports PRISATRO.Insurance.Account.Common
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports PRISATRO.IP.Service.BL.Common
Imports System.ComponentModel
Imports System.Threading
Imports PdfSharp.Viewing
Imports Newtonsoft.Json
Imports System.Net.Http
Imports Telerik.WinControls.UI.Docking
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database
Imports InsurancePro.Xactware
Imports Newtonsoft.Json.Linq
Imports PRISATRO.IP.Service.Common
Imports InsurancePro.SystemVariables
Imports Telerik.WinControls.UI
Imports System.Runtime.InteropServices
Imports PRISATRO.IP.Service.BL.Common.APIModels
Imports PRISATRO.Insurance.AU.Printing
Imports InsurancePro.Solacv2
Imports Telerik.WinControls
Imports vbAccelerator.Components.Controls

Partial Module modGlobal

    'the following variable will be set when the user logs in.

    Private Sub AddtoRecentPolicies(ByVal clientID As Integer, ByRef policy As PolicyHolder)
        ' Both recent-list methods rewrite the same IPRecentfiles.txt. OpenPolicyScreen calls this
        ' one first, so the file ends up holding the explorer-bar list written by
        ' AddtoRecentPolicies2.
        Dim strSystemPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Dim strBackupPath As String = String.Empty

        Dim mnuRecentPolicies As New ToolStripMenuItem
        mnuRecentPolicies = frmMain.mnuRecentPolicies
        Dim DropDownItems As ToolStripItemCollection = mnuRecentPolicies.DropDownItems
        Dim toDelete As ToolStripItemCollection = mnuRecentPolicies.DropDownItems

        ' Maps each entry's client ID tag to its position in the dropdown, so an existing entry
        ' for the same client can be removed before it is re-added at the top. Two entries with
        ' the same tag make Add throw, as does an entry whose Tag is Nothing, and the Catch below
        ' then empties the menu.
        Dim dic As New Dictionary(Of Integer, Integer)()
        Dim myindex As Integer = -1
        Try
            Dim i As ToolStripMenuItem
            For Each pi As ToolStripMenuItem In DropDownItems
                If Not (String.IsNullOrEmpty(pi.Tag.ToString)) Then
                    myindex = DropDownItems.IndexOf(pi)
                    dic.Add(Integer.Parse(pi.Tag.ToString.Trim), myindex)
                End If
            Next
            If dic.ContainsKey(clientID) Then
                Dim idxToRemove As Integer = -1
                dic.TryGetValue(clientID, idxToRemove)
                ' Removing by index before inserting keeps each client in the list at most once:
                ' reopening client 42 moves its entry to the top rather than duplicating it.
                DropDownItems.RemoveAt(idxToRemove)
            End If
            i = New ToolStripMenuItem
            i.Text = policy.ApplicantName
            i.Tag = clientID
            ' RecentsClick unhooks this handler when the item is clicked. The item is then
            ' replaced by a new one with a fresh handler when OpenPolicyScreen re-adds the client.
            AddHandler i.Click, AddressOf RecentsClick
            DropDownItems.Insert(0, i)

            ' Drops entries from the bottom until ten remain, so inserting an eleventh client
            ' pushes the oldest one off.
            Do Until DropDownItems.Count <= 10
                If DropDownItems.Count > 10 Then
                    DropDownItems.RemoveAt(DropDownItems.Count - 1)
                End If
            Loop
            ' The file is rebuilt from scratch each time. Each line holds the display text, a
            ' space, then the client ID tag.
            File.Delete(strSystemPath & "\IPRecentfiles.txt")
            For Each pi As ToolStripMenuItem In DropDownItems
                File.AppendAllText(strSystemPath & "\IPRecentfiles.txt", pi.Text & " " & pi.Tag.ToString & Environment.NewLine)
            Next
        Catch ex As Exception
            ' Any failure while rebuilding leaves an empty menu and no file rather than a partial
            ' list.
            DropDownItems.Clear()
            File.Delete(strSystemPath & "\IPRecentfiles.txt")
        Finally

        End Try
    End Sub
    Private Sub AddtoRecentPolicies2(clientID As Integer, ByRef policy As PolicyHolder)
        Dim strSystemPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Dim strBackupPath As String = String.Empty
        ' Only the last bar of the explorer control holds the recent policies.
        Dim bars As ExplorerBarCollection = frmMain.vbalExplorerBarCtl.Bars
        Dim tempbar As ExplorerBar = New ExplorerBar
        tempbar = bars(bars.Count - 1)
        Dim items As ExplorerBarItemCollection = tempbar.Items
        ' myindex counts only tagged items, so the stored index equals the item's position only
        ' when every earlier item has a tag.
        Dim dic As New Dictionary(Of Integer, Integer)()
        Dim myindex As Integer = 0
        Dim newLink As ExplorerBarLinkItem
        Dim linkItem As ExplorerBarLinkItem
        Try
            For Each pi As ExplorerBarItem In items
                If Not (String.IsNullOrEmpty(pi.Tag.ToString)) Then
                    dic.Add(Integer.Parse(pi.Tag.ToString.Trim), myindex)
                    myindex += 1
                End If
            Next
            If dic.ContainsKey(clientID) Then
                Dim idxToRemove As Integer = -1
                dic.TryGetValue(clientID, idxToRemove)
                items.RemoveAt(idxToRemove)
            End If

            newLink = New ExplorerBarLinkItem()
            ' linkItem stays a new detached item when the bar is empty. Contains is then False
            ' below, and the new link is appended instead of inserted.
            linkItem = New ExplorerBarLinkItem()
            If items.Count > 0 Then
                linkItem = DirectCast(items.Item(0), ExplorerBarLinkItem)
            End If
            ' The applicant name is passed through StrLeft with a limit of 30 before it becomes
            ' the link text.
            newLink.Text = StrLeft(policy.ApplicantName, 30)
            newLink.Tag = clientID.ToString
            newLink.Bold = True
            If items.Contains(linkItem) Then
                items.InsertBefore(linkItem, newLink)
            Else
                items.Add(newLink)
            End If
            ' Same ten-entry cap as the menu list.
            Do Until items.Count <= 10
                If items.Count > 10 Then
                    items.RemoveAt(items.Count - 1)
                End If
            Loop
            ' Redraw is set after the collection changes so the bar repaints in the new order.
            frmMain.vbalExplorerBarCtl.Redraw = True
            File.Delete(strSystemPath & "\IPRecentfiles.txt")
            For Each pi As ExplorerBarLinkItem In items ' note: this code will only catch one level of items, so if you decide to create nested collapsing bars, you will need to revisit this code.
                File.AppendAllText(strSystemPath & "\IPRecentfiles.txt", pi.Text & " " & pi.Tag.ToString & Environment.NewLine)
            Next

        Catch ex As Exception
            ' Clearing the local reference leaves the bar as it was when the failure happened. The
            ' file may be partly written or already deleted.
            items = Nothing
        Finally
        End Try
    End Sub


    ''' <summary>
    ''' Returns True when a policy form was shown or brought to the front. Returns False when the
    ''' policy is missing or deleted, is locked by another user, or belongs to a location the user
    ''' is not assigned to. A passed-in policy is used as is; otherwise it is loaded by clientID,
    ''' and the ByRef parameter hands the loaded object back to the caller.
    ''' </summary>
    Public Function OpenPolicyScreen(Optional ByVal bOpenPolicyForEditing As Boolean = False, Optional ByVal clientID As Integer = -1, Optional ByRef policy As PolicyHolder = Nothing) As Boolean
        intWebAction = -1
        If policy Is Nothing Then policy = LoadPolicyHolder(clientID)   'since policy is an optional parameter to this sub, it MAY be nothing.
        If (policy Is Nothing) OrElse policy.Deleted Then
            MessageBox.Show("The specified Policy was not found in the Database. This could be because it was deleted. RecordID:" & clientID)
            Return False
        End If
        Dim agencyLinkID As Integer = policy.AgencyLinkID
        ' Access is granted when one of the login's assigned locations matches the policy's
        ' agency, or when the agency link is -1.
        Dim lid As AssignedLocations = currentLogin.locationids.Where(Function(l) l.agencyId = agencyLinkID).FirstOrDefault()
        If lid IsNot Nothing OrElse agencyLinkID = -1 Then
            frmLoading.Show()
            ' DoEvents lets the loading form paint before the form construction below runs on the
            ' same thread.
            Application.DoEvents()
            Dim newscreen As Form = Nothing
            If bOpenPolicyForEditing Then
                ' New policies without a record ID skip locking entirely.
                If policy.RecordID <> PRISATROConstants.InvalidNum Then
                    Dim rli As RecordLockInfo = RecordLockInfo.GetRecordLockInfo(policy.RecordID, RecordLockInfo.RecordType.Policy)
                    If rli Is Nothing Then 'pass...  (if rli Is Nothing then the record is not locked.)
                        RecordLockInfo.LockRecord(policy.RecordID, RecordLockInfo.RecordType.Policy)
                    ElseIf rli.LockedBy <> My.Settings.MyUniqueID Then
                        'The record is already locked by another user.
                        If MessageBox.Show(String.Format("The record you were trying to edit is currently locked by {0}." & vbCrLf & vbCrLf &
                                                         "Would you like InsurancePro to notify you when the record becomes available?", rli.LockedByUserName), "Policy Record is Locked!",
                                           MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                            ' The lock info is kept in frmMain's watch list. The method still
                            ' returns False, so the user must open the record again later.
                            frmMain.m_lstRecordLockWatches.Add(rli)
                        End If
                        frmLoading.Close()
                        Return False
                    Else
                        'This user has an existing lock on this record.  Let's find the correct form.
                        For Each f As Form In My.Application.OpenForms
                            If (TypeOf f Is frmEditPolicy) Then
                                If CType(f, frmEditPolicy).PolicyHolder.RecordID = policy.RecordID Then
                                    f.BringToFront()
                                    frmLoading.Close()
                                    Return True
                                End If
                            End If
                        Next
                        RecordLockInfo.RenewRecordLock(policy.RecordID, RecordLockInfo.RecordType.Policy)
                    End If
                End If
                'NOTE: frmEditPolicy will read ByRef the EDITED (new) policy
                newscreen = New frmEditPolicy(policy)
                If (policy.RecordID = PRISATROConstants.InvalidNum) Then ' must be new client
                    newscreen.StartPosition = FormStartPosition.CenterScreen
                End If
                newscreen.Show()
            Else
                'NOTE: frmClientInfo will read ByRef the EDITED (new) policy
                newscreen = New frmClientInfo(policy)
                If (clientID = PRISATROConstants.InvalidNum) Then ' must be new client
                    newscreen.StartPosition = FormStartPosition.CenterScreen
                End If
                newscreen.Show()
            End If
            ' Only existing clients enter the recent lists. The default -1 covers calls that pass
            ' a policy without an ID.
            If clientID > -1 Then
                AddtoRecentPolicies(clientID, policy)
                AddtoRecentPolicies2(clientID, policy)
            End If
            frmLoading.Close()
            Application.DoEvents()
            ' The new form is brought forward only after the loading form has closed, so it ends
            ' up on top.
            newscreen.BringToFront()
            newscreen.Focus()
            Return True
        End If
        ' Reached only when neither the location match nor the -1 agency case applied.
        MsgBox("This policy is for a location that you are not assigned to.")
        Return False

    End Function

    ''' <summary>
    ''' The menu item's Tag holds the client ID set by AddtoRecentPolicies. Recent entries open in
    ''' view mode, not for editing.
    ''' </summary>
    Public Sub RecentsClick(sender As Object, e As EventArgs)
        If TypeOf sender Is ToolStripMenuItem Then
            Dim mnu As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
            OpenPolicyScreen(False, Integer.Parse(mnu.Tag))
            ' Unhooking runs after OpenPolicyScreen, which has by then removed this item from the
            ' menu and added a replacement with its own handler.
            RemoveHandler mnu.Click, AddressOf RecentsClick
        End If
    End Sub

    ''' <summary>
    ''' Opens a recent client by ID in view mode without needing a menu item.
    ''' </summary>
    Public Sub RecentsClick2(ByVal inClientid As Integer)
        OpenPolicyScreen(False, inClientid)
    End Sub

    ''' <summary>
    ''' Hooks txt_Validating onto text boxes whose Text binding uses a format string starting with
    ''' C, D or P, the .NET currency, decimal and percent numeric formats. Running it twice on the
    ''' same controls hooks the handler twice.
    ''' </summary>
    Public Sub AttachValidationHandlers(ByRef controlColl As Control.ControlCollection)
        If controlColl Is Nothing Then Exit Sub
        Application.DoEvents()
        ' Children of each control are visited before the control itself is tested, so text boxes
        ' inside panels and group boxes are covered.
        For Each ctrl As Control In controlColl
            'Recursive call to itself.
            If ctrl IsNot Nothing AndAlso
                ctrl.Controls IsNot Nothing AndAlso ctrl.Controls.Count > 0 Then AttachValidationHandlers(ctrl.Controls)
            If ctrl Is Nothing Then
                Continue For
            ElseIf TypeOf ctrl Is TextBox AndAlso ctrl.DataBindings("Text") IsNot Nothing AndAlso
                    (ctrl.DataBindings("Text").FormatString.ToUpper.StartsWith("C") OrElse
                            ctrl.DataBindings("Text").FormatString.ToUpper.StartsWith("D") OrElse
                            ctrl.DataBindings("Text").FormatString.ToUpper.StartsWith("P")) Then
                ' A binding with an empty or different format string gets no handler. ToUpper
                ' makes lower-case formats such as "c2" count too.
                AddHandler ctrl.Validating, AddressOf txt_Validating
            End If
        Next
    End Sub

    ''' <summary>
    ''' Depth-first search that returns the first control whose GetErrorText for MessageType.Error
    ''' is non-empty, testing the given control before any child. Returns Nothing when the whole
    ''' tree is free of errors.
    ''' </summary>
    Public Function ControlsHaveErrors(ByRef controlToValidate As Control) As Control
        If controlToValidate Is Nothing Then Return Nothing
        If GetErrorText(controlToValidate, MessageType.Error).Length > 0 Then Return controlToValidate

        For Each ctrl As Control In controlToValidate.Controls
            Application.DoEvents()
            If ctrl Is Nothing Then
                Continue For
            Else
                Dim controlIn As Control = ControlsHaveErrors(ctrl)
                If Not controlIn Is Nothing Then Return controlIn
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses late binding on sender, so it works for any control with Text, Select and ForeColor.
    ''' e.Cancel is never set, so focus leaves the field even when the error is shown.
    ''' </summary>
    Public Sub txt_Validating(sender As Object, e As CancelEventArgs)
        ' Spaces are stripped and a blank field becomes "0", so "1 000" is stored as "1000" and an
        ' emptied field reads as zero.
        sender.Text = sender.Text.Replace(" ", String.Empty)
        If String.IsNullOrEmpty(sender.Text) Then sender.Text = "0"
        If Not IsNumeric(sender.Text) Then
            ' For text "12a" the last character "a" is highlighted. The error on frmMain's
            ' ErrorProvider1 stays until a later valid entry clears it two lines below.
            sender.Select(sender.Text.Length - 1, 1)
            frmMain.ErrorProvider1.SetError(sender, "This field only allows numeric values.")
            Exit Sub
        End If
        frmMain.ErrorProvider1.SetError(sender, String.Empty)
        ' Negative amounts such as "-5" show in red. Zero and positive values return to the normal
        ' window text color.
        If CDbl(sender.Text) < 0 Then
            sender.ForeColor = Color.Red
        Else
            sender.ForeColor = Drawing.SystemColors.WindowText
        End If
    End Sub

    ''' <summary>
    ''' Scales the font by the ratio of label width to measured text width, subtracts one point,
    ''' then clamps the result to iMin..iMax. For a 10 pt font, a 120 px label and text measuring
    ''' 100 px: 10 * 1.2 - 1 = 11 pt, and if iMax is 10 the result is 10.
    ''' </summary>
    Public Sub ReCalcLabelFontSize(ByRef oLabel As Label, iMin As Integer, iMax As Integer)
        Using graph As Graphics = oLabel.CreateGraphics()
            Dim width As Integer = CInt(graph.MeasureString(oLabel.Text, oLabel.Font).Width)
            Dim newSize As Single = oLabel.Font.Size * CSng(oLabel.Width / width) - 1
            ' The single-line If with Else If acts as a two-sided clamp.
            If newSize < iMin Then newSize = iMin Else If newSize > iMax Then newSize = iMax
            oLabel.Font = New System.Drawing.Font(oLabel.Font.FontFamily, newSize, oLabel.Font.Style, GraphicsUnit.Point)
        End Using
    End Sub

    ''' <summary>
    ''' Returns True when PdfAcroViewer can be created; the Finally disposes that test instance. On
    ''' the first failure the user may open the download page and confirm once the install finishes,
    ''' and detection then runs once more with bAlreadyChecked True. A second failure is logged,
    ''' reported and returns False.
    ''' </summary>
    Public Function GetAdobeReader(Optional bAlreadyChecked As Boolean = False) As Boolean
        Dim adobe As Object = Nothing
        Try
            adobe = New PdfAcroViewer()
        Catch ex As Exception
            If bAlreadyChecked Then
                Logging.Log("Adobe Reader did not properly install. A manual uninstall/reinstallation may be needed. " & ex.Message.ToString)
                ' Only the repeated failure sends a support report; the first failure just prompts
                ' the user.
                SendErrorReportEmail("The above customer is having issues with installing the Adobe Reader software and/or InsurancePro is having trouble detecting their installed version of Adobe Reader." & vbCrLf & vbCrLf & "This issue prevents the agent from viewing policies on this machine and needs to be looked into." & vbCrLf & vbCrLf & "The agent has been notified that we are aware of the situation via this email and has been instructed to call in to support for further assistance.", "InsurancePro Error - Adobe Installation Issues")
                MessageBox.Show("We were unable to detect the Adobe Reader software on your computer." & vbCrLf & vbCrLf &
                                "Please call Fabrikam Tech Support to get further assistance with this issue " & vbCrLf &
                                "and get it resolved as soon as possible.", "Adobe Reader installation/detection failed!")
                If adobe IsNot Nothing Then
                    CType(adobe, PdfAcroViewer).Dispose()
                    adobe = Nothing
                End If
                Return False
            Else
                Logging.Log("Adobe Reader is not installed.")
                If MessageBox.Show("It appears that Adobe Reader is not installed or that an incompatible version " & vbCrLf &
                                "was found on this computer." & vbCrLf & vbCrLf &
                                "InsurancePro requires Adobe Reader to be installed on your computer so that " & vbCrLf &
                                "scanned images and documents can be properly displayed." & vbCrLf & vbCrLf &
                                "Would you like to be taken to Adobe's website to download the Adobe Reader " & vbCrLf &
                                "software now?", "Adobe Reader is not Installed", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    Logging.Log("User is attempting to install Adobe Reader..")
                    OpenWebPage("http://get.adobe.com/reader")
                    ' The loading form is closed so it does not cover the modal prompt, which
                    ' holds execution until the user says the install is done.
                    frmLoading.Close()
                    MessageBox.Show("InsurancePro is now waiting for you to finish the Adobe Reader " & vbTab & vbCrLf &
                                    "installation. Do not click OK until the installation is complete." & vbCrLf & vbCrLf &
                                    "Once the installation has completed, click OK and InsurancePro will " & vbCrLf &
                                    "attempt to detect the Adobe Reader software installed on your computer.", "InsurancePro")
                    If adobe IsNot Nothing Then
                        CType(adobe, PdfAcroViewer).Dispose()
                        adobe = Nothing
                    End If
                    ' Only one retry happens here: on failure the nested call takes the
                    ' bAlreadyChecked branch and never prompts again.
                    Return GetAdobeReader(True)
                Else
                    Logging.Log("User declined installation of Adobe Reader software.")
                    If adobe IsNot Nothing Then
                        CType(adobe, PdfAcroViewer).Dispose()
                        adobe = Nothing
                    End If
                    Return False
                End If
            End If
        Finally
            ' Disposes the test instance on every path, including the successful one that then
            ' returns True.
            If adobe IsNot Nothing Then
                CType(adobe, PdfAcroViewer).Dispose()
                adobe = Nothing
            End If
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Send a email when user hit an error that has bubbled all the way to the top. This subroutine will not be called except from the global exception handler.
    ''' </summary>
    ''' <param name="strMessage">The body of the error report.</param>
    ''' <param name="strSubject">The subject of the error report. Optional. Default value is "InsurancePro Runtime Error"</param>
    ''' <remarks></remarks>
    Public Sub SendErrorReportEmail(strMessage As String, Optional strSubject As String = "InsurancePro Runtime Error",
                                    Optional ex As Exception = Nothing, Optional filenames As List(Of String) = Nothing,
                                    Optional files As List(Of Byte()) = Nothing)
        ' Appends the account name to the subject, or "N/A" when it is blank. For example,
        ' "InsurancePro Runtime Error" becomes "InsurancePro Runtime Error - N/A".
        strSubject &= " - " & IIf(PRISATROAccount.Trim <> String.Empty, PRISATROAccount, "N/A")
        Dim strHTML As String = String.Empty
        ' Without an exception the body refers to the inline image with content ID SCREENSHOT.
        ' With one, the exception text is appended and each occurrence of its message is wrapped
        ' in red font markup. The $SOURCE_IP$ and $SERVER_TIME$ tokens are sent as literal text.
        If ex Is Nothing Then
            strHTML = "<p><pre>" & GetSystemInfo(False) & "$SOURCE_IP$" & "$SERVER_TIME$" & "-----------------------------------------------------------------------------" & vbCrLf & strMessage & "</pre></p>" & "<br /><br /><img src='cid:SCREENSHOT' />"
        Else
            strHTML = "<p><pre>" & GetSystemInfo(False) & "$SOURCE_IP$" & "$SERVER_TIME$" & "</pre></p>" & (strMessage & CreateExceptionText(ex, True)).Replace(ex.Message, "<font color=red style=""font-size:10pt;"">" & ex.Message & "</font>")
        End If

        Dim reportAPI As IPServicesReportError.ReportError
        Try
            ' Missing attachment lists are created so the screenshot can be inserted and ToArray
            ' below works.
            If filenames Is Nothing Then filenames = New List(Of String)
            If files Is Nothing Then files = New List(Of Byte())

            ' The screenshot is written next to the executable and sent first, under the name
            ' screen.jpg. Any failure here is swallowed, so the report is still sent without it.
            TakeScreenShot(True, My.Application.Info.DirectoryPath & "\error.jpg")
            If File.Exists(Path.Combine(My.Application.Info.DirectoryPath, "error.jpg")) Then
                filenames.Insert(0, "screen.jpg")
                files.Insert(0, File.ReadAllBytes(Path.Combine(My.Application.Info.DirectoryPath, "error.jpg")))
            End If
        Catch ex2 As Exception
        End Try

        ' The report endpoint is chosen by IsTestOrDeveloperMachine. A send failure is logged and
        ' not rethrown.
        reportAPI = WebReferenceHelper.GetIPReportErrorAPI(IsTestOrDeveloperMachine())
        Try
            reportAPI.ReportErrorWithAttachments(strSubject, strHTML, filenames.ToArray, files.ToArray)
        Catch ex2 As Exception
            Logging.Log(ex2.ToString)
        End Try

        ' The temporary screenshot is removed whether or not sending succeeded.
        If File.Exists(Path.Combine(My.Application.Info.DirectoryPath, "error.jpg")) Then
            File.Delete(Path.Combine(My.Application.Info.DirectoryPath, "error.jpg"))
        End If

        files.Clear()
        files = Nothing
    End Sub

    ''' <summary>
    ''' Looks up the printer through a WMI moniker built from its name. Returns True only for
    ''' PrinterStatus values 1, 3, 4, 5 or 6; any other value returns False.
    ''' </summary>
    Public Function PrinterIsConnected(strPrinterName As String) As Boolean
        Dim prn As Object
        Dim s As String

        s = String.Format("winmgmts:Win32_Printer.DeviceID='{0}'", strPrinterName)

        Try
            prn = GetObject(s)
            Select Case prn.PrinterStatus
                Case 1, 3, 4, 5, 6
                    Return True
            End Select
        Catch ex As Exception
            ' Any failure of the WMI lookup is treated as the WMI service not running.
            Logging.Log(String.Format("Printing error using query: {0}." & vbCrLf & vbCrLf & "{1}", s, ex.ToString))
            If MessageBox.Show("InsurancePro requires the following Windows Service to be running:" & vbTab & vbCrLf & vbCrLf &
                    "Windows Management Instrumentation (WMI) Service" & vbCrLf & vbCrLf &
                    "Would you like InsurancePro to try and start this service now?", "Windows Service Not Running",
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                Logging.Log("User is attempting to enable the Windows Management Instrumentation (WMI) Service.")
                ' Sets the winmgmt service start type to demand through sc.exe and retries. Each
                ' Yes after another failure repeats this, so it ends only on success or a No
                ' answer.
                LaunchCommandLineApp("sc.exe", "config winmgmt start= demand", ProcessWindowStyle.Hidden)
                Return PrinterIsConnected(strPrinterName)
            End If
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Builds the next file number for the first letter of strToken. It reads the highest existing
    ''' fileNum starting with that letter, parses up to four characters after the letter, adds one
    ''' and pads to four digits. "Smith" with a top fileNum of S0042 gives S0043; with no match it
    ''' gives S0001.
    ''' </summary>
    Public Function GetFileNumber(strToken As String, Optional b2ndAttempt As Boolean = False) As String
        Dim id As String = strToken.Replace(" ", String.Empty)
        ' A token that is blank after removing spaces yields an empty string and runs no query.
        If String.IsNullOrEmpty(id) Then Return String.Empty
        Dim IDsToExclude As New StringBuilder
        Dim db As New PRISATRODatabase(ServerConfig.ConnectionString)
        Dim rdr As SqlDataReader = Nothing
        ' The letter's apostrophes are doubled before it goes into the LIKE pattern.
        Dim strSQL As String = "SELECT TOP 1 fileNum,clientid FROM clientInfo WITH (nolock) WHERE fileNum LIKE '" & id.Trim.Substring(0, 1).Replace("'", "''") & "%' ORDER BY fileNum DESC"
        Dim strSQL2 As String = "SELECT TOP 1 fileNum,clientid FROM clientInfo WITH (nolock) WHERE fileNum LIKE '" & id.Trim.Substring(0, 1).Replace("'", "''") & "%' and clientid not in (" & IDsToExclude.ToString & ") ORDER BY fileNum DESC"
        Dim fileNUM As Integer = 1
        Dim tempFileNUM As String = String.Empty
        Try
            rdr = db.ExecSqlStatement(strSQL)
            If rdr.HasRows Then
                rdr.Read()
                tempFileNUM = rdr("fileNum").ToString.Remove(0, 1)
                If Not IsNumeric(tempFileNUM) Then IDsToExclude.Append("'" & rdr("clientid") & "',")
                ' Only the first four characters after the letter are parsed, so S12345 reads as
                ' 1234 and produces S1235. A top value of S9999 produces S10000, since PadLeft
                ' never truncates.
                fileNUM = DataConvert.ToInt32(rdr("fileNum").ToString.Remove(0, 1).Substring(0, Math.Min(rdr("fileNum").ToString.Remove(0, 1).Length, 4)), 0) + 1
            End If
            rdr.Close()
            ' The letter is upper-cased in the result, although the query used the token's
            ' original case.
            Return id.Substring(0, 1).ToUpper & fileNUM.ToString.PadLeft(4, "0"c)
        Catch ex As Exception
            Logging.Log(ex.ToString)
            If rdr IsNot Nothing Then rdr.Close()
            ' A single retry covers a query that times out; a second failure returns an empty
            ' string.
            If Not b2ndAttempt Then 'try again in case the db query timed out.
                Return GetFileNumber(strToken, True)
            Else
                Return String.Empty
            End If
        Finally
            ' The connection is closed on every path, including the retry path where the inner
            ' call has already closed its own.
            db.CloseConnection()
        End Try
    End Function


End Module
