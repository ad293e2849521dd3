' Runs the main window's menu layer. SetPriviledges shows or hides menu entries based on the
' logged-in user's title and support status. The two recent-policy loaders turn a per-user text
' file of "name ... id" lines into menu items or explorer bar links, with the id kept in each Tag.
' Most click handlers check a permission on currentLogin and then show and raise a form, often
' presetting NewForm, ClientID or FormID on a shared form instance first. When the window closes,
' record locks held under this machine's unique ID are deleted and, if SupportFlagSet is true, the
' support flag is cleared through the web service, undoing SetSupportFlag.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Text

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Form level Procedures and Functions"

    ''' <summary>
    ''' Applies title-based menu visibility on top of each menu's current state. Support logins are
    ''' first relabelled "IT", so they pass both If tests below and then fall into the "it" case.
    ''' Only the menus named in the matching case change. Everything else keeps its state, and so do
    ''' titles whose case is empty ("zm", "zone manager", "rom") or that match no case. mnuDownload
    ''' is only ever switched on here.
    ''' </summary>
    Sub SetPriviledges()
        ' refer to the table adoPriviledges and set
        ' the aspects of allowed menu functions


        'IT LEVELS
        If currentLogin.IsSupport Then currentLogin.Title = "IT"
        If currentLogin.Title = "Accounting" OrElse currentLogin.IsSupport Then
            mnuBank.Visible = True
            mnuBank.Enabled = True
        Else
            mnuBank.Visible = False
            mnuBank.Enabled = False
        End If

        If currentLogin.Title = "IT" OrElse currentLogin.IsSupport Then
            mnuDownload.Visible = True
            mnuDownload.Enabled = True
        End If

        ' The Select compares the lower-cased title, so "Operations" and "operations" reach the
        ' same case; the two If tests above compare the title as stored.
        Select Case currentLogin.Title.ToLower

            ' Agents/CSRs and office managers lose the agency and agent commission menus and the
            ' current-logins menu.
            Case "agent/csr", "om"
                mnuComm.Visible = False
                mnuComm.Enabled = False

                Me.AgentCommissionsToolStripMenuItem.Visible = False
                Me.AgentCommissionsToolStripMenuItem.Enabled = False

                mnuUsers.Visible = False
                mnuUsers.Enabled = False

            Case "zm", "zone manager"

            Case "rom"

            ' Operations staff get agency info, companies, reports, custom fields and the company
            ' log, but the agents setup menu is hidden.
            Case "operations"
                mnuAgencyInfo.Visible = True
                mnuAgencyInfo.Enabled = True

                mnuAgents.Visible = False
                mnuAgents.Enabled = False

                mnuCo.Visible = True
                mnuCo.Enabled = True

                mnuReport.Visible = True
                mnuReport.Enabled = True

                cmdFields.Visible = True
                cmdFields.Enabled = True

                mnuViewCompanyLog.Visible = True
                mnuViewCompanyLog.Enabled = True

            ' IT gets the widest set, adding the agents setup and mail center menus to what
            ' operations receives.
            Case "it"
                ' not certain if this could should be here
                mnuOpt.Visible = True

                mnuAgencyInfo.Visible = True
                mnuAgencyInfo.Enabled = True

                mnuAgents.Visible = True
                mnuAgents.Enabled = True

                mnuCo.Visible = True
                mnuCo.Enabled = True

                mnuMail.Visible = True
                mnuMail.Enabled = True

                mnuReport.Visible = True
                mnuReport.Enabled = True

                cmdFields.Visible = True
                cmdFields.Enabled = True

                mnuViewCompanyLog.Visible = True
                mnuViewCompanyLog.Enabled = True

            ' Marketing gets agency info, the mail center, reports and custom fields, and loses
            ' the View Followups item.
            Case "marketing"
                mnuAgencyInfo.Visible = True
                mnuAgencyInfo.Enabled = True
                mnuMail.Visible = True
                mnuMail.Enabled = True
                mnuReport.Visible = True
                mnuReport.Enabled = True
                cmdFields.Visible = True
                cmdFields.Enabled = True
                Me.ViewFollowupsToolStripMenuItem.Visible = False
                Me.ViewFollowupsToolStripMenuItem.Enabled = False

            ' Accounting already has the bank menu from the first If test. It also gains agency
            ' info, companies and reports, and loses email, options, View Followups and the
            ' cross-sell report.
            Case "accounting"
                mnuEmail.Visible = False
                mnuEmail.Enabled = False

                mnuOpt.Visible = False
                mnuOpt.Enabled = False

                mnuAgencyInfo.Visible = True
                mnuAgencyInfo.Enabled = True

                mnuCo.Visible = True
                mnuCo.Enabled = True

                mnuEmail.Visible = False
                mnuEmail.Enabled = False

                mnuReport.Visible = True
                mnuReport.Enabled = True

                Me.ViewFollowupsToolStripMenuItem.Visible = False
                Me.ViewFollowupsToolStripMenuItem.Enabled = False

                Me.CrossSellReportToolStripMenuItem.Visible = False
                Me.CrossSellReportToolStripMenuItem.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Fills the Recent Policies drop-down from IPRecentfiles.txt in the user's local application
    ''' data folder. Each non-blank line is split on single spaces. Every token except the last
    ''' becomes the item text, the last token becomes the Tag, and each item is wired to
    ''' RecentsClick. For "Doe Jane 4521" the item reads "Doe Jane" with Tag "4521"; a one-token
    ''' line "4521" gives empty text and Tag "4521". Items are appended to the existing drop-down
    ''' entries.
    ''' </summary>
    Private Sub LoadRecentPolicies()

        Dim menu As New ToolStripMenuItem
        menu = mnuRecentPolicies
        Dim subItems As ToolStripItemCollection = menu.DropDownItems

        ' If the file is missing, nothing is added and the file is not created here.
        Dim folder As String = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\IPRecentfiles.txt"
        If System.IO.File.Exists(folder) Then

            Dim stropen As String = IO.File.ReadAllText(folder)
            ' Removes any character other than a letter, digit, hyphen or slash that sits directly
            ' before a CRLF, together with that CRLF, so that line joins the next. "Doe Jane
            ' 4521\r\n" is untouched because "1" is a digit, while "Doe Jane 4521 \r\nRoe Al 77"
            ' becomes "Doe Jane 4521Roe Al 77".
            stropen = Regex.Replace(stropen, "[^A-Za-z0-9\-/]\r\n", "")
            If Not String.IsNullOrEmpty(stropen.ToString.Trim) Then
                Dim slines() As String
                ' RemoveEmptyEntries drops truly empty lines; whitespace-only lines survive the
                ' split and are skipped by the Trim check below.
                slines = stropen.Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
                Dim lineList As List(Of String) = slines.ToList
                Dim line As String
                For Each line In lineList
                    If Not String.IsNullOrEmpty(line.ToString.Trim) Then
                        Dim menuItemName As New StringBuilder
                        Dim mnuItem As New ToolStripMenuItem
                        Dim values() As String
                        values = line.Split(CChar(" "))
                        ' Stops at Length - 2 so the last token stays out of the text; with a
                        ' single token the loop body never runs.
                        For j As Int16 = 0 To values.Length - 2
                            menuItemName.Append(values(j) + " ")
                        Next
                        mnuItem.Text = menuItemName.ToString.Trim
                        ' The last token is kept as a plain string, whatever characters it holds.
                        mnuItem.Tag = values(values.Length - 1)
                        AddHandler mnuItem.Click, AddressOf RecentsClick
                        subItems.Add(mnuItem)
                    End If
                Next


            Else
                ' Reached when the file exists but holds only whitespace. File.Create truncates it
                ' to zero length, and Dispose closes the handle that File.Create leaves open.
                System.IO.File.Create(folder).Dispose()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Parses IPRecentfiles.txt the same way as LoadRecentPolicies, but appends each entry to the
    ''' given explorer bar as a bold link instead of a menu item. The id token goes in Tag. The
    ''' display text is passed through StrLeft with 30 and then trimmed.
    ''' </summary>
    Private Sub LoadRecentPolicies2(ByRef cBar As vbAccelerator.Components.Controls.ExplorerBar)

        Dim ebLink As vbAccelerator.Components.Controls.ExplorerBarLinkItem


        'Sets the file path for the txt file
        Dim folder As String = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\IPRecentfiles.txt"
        'Check to see if the file exists
        If System.IO.File.Exists(folder) Then
            'Loades the text from the file to a string
            Dim stropen As String = IO.File.ReadAllText(folder)
            'Trims down the string to remove spaces
            stropen = Regex.Replace(stropen, "[^A-Za-z0-9\-/]\r\n", "")
            'Checks if the string is empty
            If Not String.IsNullOrEmpty(stropen.ToString.Trim) Then
                'Create a string array to load the text from the file for each client
                Dim slines() As String
                ' Splitting on Environment.NewLine matches the CRLF line breaks that the regex
                ' above looks for.
                slines = stropen.Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
                'Create a list and loops that list to insert items to the menu
                Dim lineList As List(Of String) = slines.ToList
                'Declare a variable to hold the iteration of the for loop
                Dim line As String
                'Loop to read the text file
                For Each line In lineList
                    'Checks to see if the iteration is empty
                    If Not String.IsNullOrEmpty(line.ToString.Trim) Then
                        'Create a new statement builder used to take the text from the file
                        Dim menuItemName As New StringBuilder
                        'Create a new instance of the badge link to allow the insert of a new item on to the explorer bar
                        ebLink = New vbAccelerator.Components.Controls.ExplorerBarLinkItem
                        'Create a links to hold the text in the file name and the id value
                        Dim values() As String
                        values = line.Split(CChar(" "))
                        'Subtracts the last to id portion of the text for each link
                        For j As Int16 = 0 To values.Length - 2
                            menuItemName.Append(values(j) + " ")
                        Next
                        'Adds the text working for the menu items
                        ebLink.Text = StrLeft(menuItemName.ToString, 30).Trim

                        'Sets the item tag (for lack of having type safe flag) as the id
                        ebLink.Tag = values(values.Length - 1)
                        ebLink.Bold = True

                        'After creating the items set the item properties and any handlers then add the items
                        cBar.Items.Add(ebLink)

                    End If

                Next

            Else
                ' Same as the menu loader: a whitespace-only file is truncated to empty and its
                ' handle closed, while a missing file is left absent.
                System.IO.File.Create(folder).Dispose()
            End If

        End If


    End Sub

#End Region

#Region "Login Check procedures"

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths

    ''' <summary>
    ''' Uses the shared default instance of frmCustomFld, so repeated clicks raise the same window
    ''' rather than opening new ones.
    ''' </summary>
    Public Sub cmdFields_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFields.Click

        frmCustomFld.Show()
        frmCustomFld.BringToFront()

    End Sub
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
#Enable Warning BC42105 ' Function doesn't return a value on all code paths

#End Region
#Region "Unload/Close Form Events"


#Enable Warning BC42105 ' Function doesn't return a value on all code paths
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Tells the user-check web service to set the support flag for this account's ID and unique
    ''' ID. The request is started asynchronously, and nothing here waits for or reads its result.
    ''' GetIPUserCheckAPI receives whether this is a test or developer machine.
    ''' </summary>
    Private Sub SetSupportFlag()
        Dim ipsvcs As IPServicesUserCheck.UserCheck = WebReferenceHelper.GetIPUserCheckAPI(IsTestOrDeveloperMachine())
        ipsvcs.SetSupportFlagAsync(IPSERVICES_AUTH, Setup.AccountInfo.AccountID, Setup.AccountInfo.UniqueID, True)

    End Sub

    ''' <summary>
    ''' Mirror of SetSupportFlag that sends False; frmMain_FormClosing calls it only when
    ''' SupportFlagSet is true.
    ''' </summary>
    Private Sub ClearSupportFlag()
        Dim ipsvcs As IPServicesUserCheck.UserCheck = WebReferenceHelper.GetIPUserCheckAPI(IsTestOrDeveloperMachine())
        ipsvcs.SetSupportFlagAsync(IPSERVICES_AUTH, Setup.AccountInfo.AccountID, Setup.AccountInfo.UniqueID, False)
    End Sub

    ''' <summary>
    ''' Cleanup when the main window closes: deletes the record locks stored under this machine's
    ''' unique ID, then clears the support flag. Any exception is logged and the close still
    ''' proceeds, because eventArgs.Cancel is never set.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim db As New PRISATRO.Utilities.Database.PRISATRODatabase(Setup.ServerConfig.ConnectionString)


            ' The ID is placed inside the SQL text with each single quote doubled so the literal
            ' stays closed; for example, O'Neil becomes O''Neil.
            db.ExecSqlStatement("DELETE FROM tblRecordLocks WHERE LockedBy = '" & Replace(My.Settings.MyUniqueID, "'", "''") & "'")
            db.CloseConnection()

            ' Runs after the database work, so an exception while deleting locks also skips
            ' clearing the support flag.
            If SupportFlagSet Then ClearSupportFlag()
        Catch ex As Exception
            Logging.Log(ex.ToString)
        End Try

    End Sub

#End Region

#Region "Main Menu Events"

    ''' <summary>
    ''' Each click creates a new new-policy dialog instead of reusing a shared instance.
    ''' </summary>
    Public Sub mnuAddClient_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAddClient.Click
        Dim frmc = New frmNewPolicyDialog()
        frmc.Show()
    End Sub

    Public Sub mnuAgencyInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAgencyInfo.Click
        ' This gate tests a numeric field, where 0 means denied; the other handlers test Boolean
        ' HasAccess properties on currentLogin.
        If currentLogin.accessSetupAgency = 0 Then
            MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
        Else
            frmAgency.Show()
            frmAgency.BringToFront()
        End If
    End Sub

    Public Sub mnuAgents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAgents.Click
        If Not currentLogin.HasAccessToSetupAgentsCompanies Then
            MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
        Else
            frmAgents.Show()
            frmAgents.BringToFront()
        End If
    End Sub

    Public Sub mnuARAP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuARAP.Click
        frmARAP.Show()
        frmARAP.BringToFront()
    End Sub

    ''' <summary>
    ''' The quote sheet handlers share one pattern. Each writes an audit entry, then sets NewForm to
    ''' True and ClientID and FormID to -1 on the shared form instance before calling Show.
    ''' </summary>
    Public Sub mnuAutoQ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAutoQ.Click
        WriteAlfAudit("frmMain", "mnuAutoQ click", "Auto quotesheet viewed")
        frmQAuto.NewForm = True
        frmQAuto.ClientID = -1
        frmQAuto.FormID = -1
        frmQAuto.Show()
        frmQAuto.BringToFront()
    End Sub

    Public Sub mnuBank_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuBank.Click
        ' Writes an audit entry and shows the bank setup form; no permission check is made here,
        ' since SetPriviledges controls whether mnuBank is visible.
        WriteAlfAudit("frmMain", "mnuBank click", "Bank Account setup viewed")
        frmBank.Show()
    End Sub

    Private Sub mnubar_CheckedChanged(sender As Object, e As EventArgs) Handles mnubar.CheckedChanged
        'when it is called during autoload, the controls have not been loaded so
        'disable it first, and set the value, save and turn it back on.
        If Not My.Application.IsStarting Then
            ' Skipped while the application is starting. The new choice is saved at once, so the
            ' explorer bar state carries over to the next run.
            My.Settings.Show_LeftMenuBar = mnubar.Checked
            My.Settings.Save()
            ' The status bar is hidden while the explorer bar's visibility changes and shown again
            ' afterwards; frmMainMenu is then moved to position 0,0.
            sbStatusBar.Visible = False
            vbalExplorerBarCtl.Visible = My.Settings.Show_LeftMenuBar
            sbStatusBar.Visible = True
            frmMainMenu.Top = 0
            frmMainMenu.Left = 0
        End If

    End Sub

    Public Sub mnuBCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuBCheck.Click
        If Not currentLogin.HasAccessToWriteCheck Then
            MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
        Else
            frmWriteMCheck.Show()
            frmWriteMCheck.BringToFront()
        End If
    End Sub

    Public Sub mnuChkReg_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuChkReg.Click
        If Not currentLogin.HasAccessToReconcile Then
            MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
        Else
            ' After the access check passes, both the check register and write-check paths stop
            ' here if BankAccountSetupIsComplete returns False.
            If Not BankAccountSetupIsComplete() Then Exit Sub
            frmChkRegister.Show()
            frmChkRegister.BringToFront()
        End If
    End Sub

    Public Sub mnuCo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCo.Click
        If Not currentLogin.HasAccessToSetupAgentsCompanies Then
            MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
        Else
            frmCompanies.Show()
            frmCompanies.BringToFront()
        End If
    End Sub

    Public Sub mnuCom_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCom.Click

        WriteAlfAudit("frmMain", "mnuCom click", "Commercial quotesheet viewed")
        frmQComm.NewForm = True
        frmQComm.ClientID = -1
        frmQComm.FormID = -1
        frmQComm.Show()
        frmQComm.BringToFront()
    End Sub

    ''' <summary>
    ''' The agency commission screen is gated by the reconcile permission. A new frmCommission is
    ''' built with False on every click.
    ''' </summary>
    Public Sub mnuComm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuComm.Click
        If Not currentLogin.HasAccessToReconcile Then
            MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
        Else
            WriteAlfAudit("frmMain", "mnuComm click", "Agency Commission viewed")
            ' Each click constructs its own commission window rather than raising an existing one.
            Dim frmCom As New frmCommission(False)
            frmCom.Show()
            frmCom.BringToFront()
        End If
    End Sub

    Public Sub mnuCommAuto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCommAuto.Click
        WriteAlfAudit("frmMain", "mnuCommAuto click", "Commercial Auto quotesheet viewed")
        frmQComAuto.NewForm = True
        frmQComAuto.ClientID = -1
        frmQComAuto.FormID = -1
        frmQComAuto.Show()
        frmQComAuto.BringToFront()
    End Sub

    Public Sub mnuContact_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuContact.Click
        frmContact.Show()
        frmContact.BringToFront()
    End Sub

    Public Sub mnuData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuData.Click
        ' Starts IPData.exe from the program folder with normal focus and returns without waiting
        ' for it to finish.
        Shell(My.Application.Info.DirectoryPath & "\IPData.exe ", vbNormalFocus)
    End Sub

    Public Sub mnuEmail_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEmail.Click
        WriteAlfAudit("frmMain", "mnuEmail click", "View Emails initiated menu bar")
        frmEmail.Show()
    End Sub

    Public Sub mnuExcel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExcel.Click
        ' Shown modally, so the main window is blocked until the import form closes.
        frmExcelImport.ShowDialog()
    End Sub

    Public Sub mnuFindPay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFindPay.Click
        ' Sets selClientID to 0 before opening payment history; mnuWriteCheck_Click sets it to -1
        ' instead.
        selClientID = 0
        WriteAlfAudit("frmMain", "mnuFindPay click", "Payment Search initiated from menu strip")
        frmPayHistory.Show()
        frmPayHistory.BringToFront()
    End Sub

    ''' <summary>
    ''' Handles both the menu strip entry and ViewFollowupsToolStripMenuItem, so hiding one in
    ''' SetPriviledges leaves the other reachable.
    ''' </summary>
    Public Sub mnuFollowup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFollowup.Click, ViewFollowupsToolStripMenuItem.Click
        WriteAlfAudit("frmMain", "mnuFollowup click", "Quote follow initiated from menu strip")
        frmFollowup.Show()
        frmFollowup.BringToFront()
    End Sub

    Public Sub mnuHelpAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpAbout.Click
        frmSplash.ShowDialog()
    End Sub

    Public Sub mnuHelpContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpContents.Click
        OpenWebPage("http://www.vendorsite.example/support/ip6FAQ/afmmain.aspx")
    End Sub
    ''' <summary>
    ''' The End statement stops the process immediately, so frmMain_FormClosing does not run on this
    ''' path and its lock and support-flag cleanup is skipped.
    ''' </summary>
    Public Sub mnuFileExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileExit.Click
        End
    End Sub

    Public Sub mnuHome_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHome.Click
        WriteAlfAudit("frmMain", "mnuHome click", "Home quotesheet viewed")
        frmQHome.NewForm = True
        frmQHome.ClientID = -1
        frmQHome.FormID = -1
        frmQHome.Show()
        frmQHome.BringToFront()
    End Sub

    Public Sub mnuMail_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMail.Click
        frmMailCenter.Show()
        frmMailCenter.BringToFront()
    End Sub

    Public Sub mnuMM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMM.Click
        frmMainMenu.Show()
        frmMainMenu.BringToFront()
    End Sub

    Public Sub mnuMobil_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMobil.Click
        WriteAlfAudit("frmMain", "mnuMobil click", "Mobile Home quotesheet viewed")
        frmQMobilHome.NewForm = True
        frmQMobilHome.ClientID = -1
        frmQMobilHome.FormID = -1
        frmQMobilHome.Show()
        frmQMobilHome.BringToFront()
    End Sub


    Public Sub mnuNetSpeed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNetSpeed.Click
        OpenWebPage("http://www.vendorsite.example/speedtest/index.html")
    End Sub

    ''' <summary>
    ''' Shows the transaction form first and then calls ProcessFiles on it; mnuRunSession_Click uses
    ''' the same sequence after a download.
    ''' </summary>
    Public Sub mnuProcess_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuProcess.Click
        frmDownTrans.Show()
        frmDownTrans.BringToFront()
        frmDownTrans.ProcessFiles()
    End Sub

    Public Sub mnuQuest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuQuest.Click
        ' Opens ipfaq.htm from the program folder through the shell's "open" verb.
        RunShellExecute("open", My.Application.Info.DirectoryPath & "\ipfaq.htm", 0, 0, 1)
    End Sub

    Public Sub mnuRater_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRater.Click
        frmBridge.Show()
        frmBridge.BringToFront()
    End Sub

    Public Sub mnuRecon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRecon.Click
        If currentLogin.HasAccessToReconcile = False Then
            MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
        Else
            frmReconcile.Show()
            frmReconcile.BringToFront()
        End If
    End Sub

    Public Sub mnuRecPay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRecPay.Click
        WriteAlfAudit("frmMain", "mnuRecPay click", "recieve Payments")
        ' A new payment form is created on every click, so several can be open at once.
        Dim frmPayment As New frmPayment

        frmPayment.Show()
    End Sub
    Public Sub mnuRemoteLogin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRemoteLogin.Click
        OpenWebPage("http://remote.vendorsite.example/")
    End Sub

    Public Sub mnuReport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuReport.Click

        If Not currentLogin.HasAccessToReports Then
            MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
        Else
            frmCustom.Show()
            frmCustom.BringToFront()
        End If

    End Sub

    Public Sub mnuRest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRest.Click

    End Sub

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Reads the first line of ivans.txt in the program folder as the directory holding
    ''' Transman.exe, runs that program with /A through Shell32.ShellAndWait, and then offers to
    ''' process the downloaded files. If ivans.txt is missing or empty, or Transman.exe is absent
    ''' from that directory, the setup form opens instead; the last case shows the expected path
    ''' first. For example, a first line of "C:\Tools" gives the command "C:\Tools\Transman.exe /A".
    ''' </summary>
    Public Sub mnuRunSession_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRunSession.Click
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
        Try

            If File.Exists(Path.Combine(My.Application.Info.DirectoryPath, "ivans.txt")) Then
                Dim configLines() As String
                configLines = File.ReadAllLines(Path.Combine(My.Application.Info.DirectoryPath, "ivans.txt"))

                If configLines.Length > 0 Then
                    ' Only the first line of ivans.txt is used; any later lines are ignored.
                    Dim ivansPath = Path.Combine(configLines(0), "Transman.exe")
                    If File.Exists(ivansPath) Then
                        Dim tmanCmd As String = ivansPath & " /A"
                        Shell32.ShellAndWait(tmanCmd, Nothing, Nothing)
                        ' The prompt appears only after ShellAndWait returns; answering Yes
                        ' follows the same show-then-ProcessFiles order as mnuProcess_Click.
                        If MsgBox("Download Session Complete!" & vbCrLf & _
                                    vbCrLf & "Would you like to Process Downloaded File(s)?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, _
                                  "Process Files") = MsgBoxResult.Yes Then
                            frmDownTrans.Show()
                            frmDownTrans.BringToFront()
                            frmDownTrans.ProcessFiles()
                        End If
                    Else
                        MessageBox.Show(String.Format("InsurancePro found a suggested default location for IVANS' Transman.exe," & vbCrLf _
                                           & "but Transman.exe does not exist there. Please ensure you configure InsurancePro" & vbCrLf & _
                                           "correctly." & vbCrLf & "Expected Location: {0}", ivansPath))
                        frmIvansSetup.Show()
                        frmIvansSetup.BringToFront()

                    End If
                Else
                    frmIvansSetup.Show()
                    frmIvansSetup.BringToFront()
                End If
            Else
                frmIvansSetup.Show()
                frmIvansSetup.BringToFront()
            End If


        Catch Ex As Exception
            ' Err.Description carries the caught exception's message, because Visual Basic fills
            ' Err when execution enters a Catch block.
            MsgBox("Error Starting Download Session!" & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Session Not Started")
        End Try
    End Sub

    Public Sub mnuSetupIvans_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSetupIvans.Click
        frmIvansSetup.Show()
        frmIvansSetup.BringToFront()
    End Sub

    Public Sub mnuSugg_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSugg.Click
        ' The subject falls back from the login name to PRISATROAccount, then to "user".
        OpenWebPage("mailto:suggestions@agencymail.example?subject=InsurancePro Suggestion from " & IIf(currentLogin.Name <> String.Empty, currentLogin.Name, IIf(PRISATROAccount <> String.Empty, PRISATROAccount, "user")))
    End Sub

    Public Sub mnuUsers_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuUsers.Click
        ' Opens a new current-logins window on every click; SetPriviledges hides this menu from
        ' agent/CSR and office manager titles.
        Dim frmLogin = New frmCurrentLogins()
        frmLogin.Show()
    End Sub

    ''' <summary>
    ''' Opens the client search form and repaints it with Refresh before raising it.
    ''' </summary>
    Public Sub mnuViewStatusBar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuViewStatusBar.Click
        frmFindClient.Show()
        frmFindClient.Refresh()
        frmFindClient.BringToFront()
    End Sub

    Public Sub mnuViewTrans_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuViewTrans.Click
        frmDownTrans.Show()
        frmDownTrans.BringToFront()
    End Sub

    Public Sub mnuWriteCheck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWriteCheck.Click
        If Not currentLogin.HasAccessToWriteCheck Then
            MsgBox("Sorry. You do not have access to this area. Please contact your Agency Administrator for help", MsgBoxStyle.Critical, "Access not granted")
        Else
            If Not BankAccountSetupIsComplete() Then Exit Sub
            ' selClientID is set to -1 before the new write-check form is created, so the value is
            ' already in place when that form reads it.
            selClientID = -1
            Dim frmWriteChk As New frmWriteCheck
            frmWriteChk.Show()
            frmWriteChk.BringToFront()
            frmWriteCheck.BringToFront()
        End If

    End Sub

#End Region

#Region "Form Designer Items"

#End Region


End Class
