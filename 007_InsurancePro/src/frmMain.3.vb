' Drives the main window's startup. The Load handler sets the connection settings, reads the
' agency record, runs one-time first-run setup, authorizes the account (ending the program on any
' failure), requires a login and then configures menus, caches and background threads. The Shown
' handler then reveals the menu strip, checks due reminders and password age, handles a bridged
' start and replays any pending web action through NewArgumentsRecieved, which turns a numeric
' action code into a menu or screen. The handlers share module-level flags, currentLogin and the
' pending web-argument integers, which are reset to -1 once handled.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Data.SqlClient
Imports System.Net

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Top-level items are looked up by name (for example "mnuDownload", "mnuQuote") in
    ''' NewArgumentsRecieved, so renaming an item silently breaks the matching web action.
    ''' </summary>
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents mnuQuote As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Runs after Load has finished, so currentLogin and the database settings are already in place
    ''' when the reminder and password checks run.
    ''' </summary>
    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The explorer bar and menu strip are revealed only here, after Load hid the menu strip
        ' while it worked.
        vbalExplorerBarCtl.Visible = True
        ConfigureExpBar()

        Me.MainMenu1.Visible = True
        Me.MainMenu1.Enabled = True

        frmMainMenu.Show()

        ' Lets the freshly shown windows paint before the database query and any message boxes
        ' below block the UI thread.
        Application.DoEvents()

        'update left menu bar
        mnubar.Checked = My.Settings.Show_LeftMenuBar

        'check for due reminders
        Dim reminderCount As Integer = 0
        ' A positive RecordID limits the count to that agent's reminders; the default agent
        ' created on first run has RecordID -1, so the count covers every agent.
        If currentLogin.RecordID > 0 Then
            reminderCount = CInt(Global.SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT COUNT(1) FROM Reminders WITH (nolock) WHERE remind <> 0 AND done = 0 AND remDate <= @remDate AND agentID = @agentID", New SqlParameter() {New SqlParameter("@remDate", LocalTime().Date), New SqlParameter("@agentID", currentLogin.RecordID)}))
        Else
            reminderCount = CInt(Global.SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT COUNT(1) FROM Reminders WITH (nolock) WHERE remind <> 0 AND done = 0 AND remDate <= @remDate", New SqlParameter() {New SqlParameter("@remDate", LocalTime().Date)}))
        End If

        'check for an expiring password
        Dim daysSincePasswordUpdate As Integer = 0
        ' The day difference is made absolute, so a stored date in either direction gives a
        ' positive age.
        daysSincePasswordUpdate = CInt(Math.Abs(DateDiff(DateInterval.Day, LocalTime(), currentLogin.passwordUpdatedDate)))
        ' The prompt appears only from day 84 onward and never for the two placeholder agent
        ' names; at 85 days the message reads "expiring in 5 days". An unset date equal to the
        ' invalid-date constant skips the check entirely.
        If currentLogin.passwordUpdatedDate <> PRISATRO.Utilities.PRISATROConstants.InvalidDate AndAlso daysSincePasswordUpdate > 83 AndAlso currentLogin.Name.Trim().ToUpper() <> "NO AGENT SELECTED" AndAlso currentLogin.Name.Trim().ToUpper() <> "DEFAULT AGENT" Then
            If MessageBox.Show("Your password is expiring in " & CStr(90 - daysSincePasswordUpdate) & " days. Would you Like to reset now?", "Password Reset", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                frmPasswordRest.Show()
                frmPasswordRest.BringToFront()
            End If
        End If

        ' The reminders prompt is suppressed when the program was started with a bridged client,
        ' because that start goes to the bridge flow below instead.
        If String.IsNullOrEmpty(bridgeClient) Then
            If reminderCount > 0 Then
                If MessageBox.Show("You have pending Reminders that are due. Would you Like to view them now?", "Reminders Due", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Dim parms As New NotesParms
                    parms.AgentName = currentLogin.Name
                    parms.ShowReminders = True
                    parms.ShowCompletedReminders = False
                    parms.EndRemindersDate = LocalTime().Date
                    ' LoadDataOnStart is cleared before Show so the task list waits for SetScreen
                    ' to supply the reminder filter rather than loading its default data.
                    frmTaskList.LoadDataOnStart = False
                    frmTaskList.Show()
                    frmTaskList.SetScreen(parms)
                End If
            End If
        End If

        If Not String.IsNullOrEmpty(bridgeClient) Then
            ' processingBridged is raised before the bridge form opens, and justBridged is set
            ' only after it closes, so the bridge form sees the first flag and later code sees the
            ' second.
            processingBridged = True
            frmBridge.Show()
            frmBridge.Close()
            justBridged = True
        End If

        ' The blog page also opens on the first run of a new version, even when the user turned
        ' off the startup browser.
        If My.Settings.Show_BrowserOnStartup OrElse firstRunInNewVersion Then OpenWebPage(My.Settings.URL_BlogSite)

        'indicates form has loaded
        My.Application.IsStarting = False

        ' A web action that arrived while the form was still starting is handled here;
        ' NewArgumentsRecieved takes the values ByRef and resets them to -1, so the action runs
        ' only once.
        If intWebAction > -1 Then
            NewArgumentsRecieved(intWebAction, intreportlink, intWebClientid)
        End If

    End Sub

    ''' <summary>
    ''' This method is used to take actions when the program receives arguments from the web.
    ''' It is called when the form loads and whenever the ipcclient receives a ipcserver send
    ''' the message containing the new parms
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub NewArgumentsRecieved(ByRef intWebAction As Integer, ByRef intreportlink As Integer, ByRef intWebClientid As Integer)

        ' Action codes 1 to 9 each open one menu's drop-down and select an item, except code 2,
        ' which opens the policy screen for the given client ID, and code 3, which clicks the
        ' first item of the third explorer bar. Any other code only resets the arguments.
        Logging.Log("Inside NewArguments received.")
        Try
            If intWebAction > -1 Then
                Select Case intWebAction
                    Case 1
                        Dim temp_mnuDownload As ToolStripMenuItem = MainMenu1.Items("mnuDownload")
                        temp_mnuDownload.Visible = True
                        temp_mnuDownload.ShowDropDown()
                        ' Selecting the item only highlights it inside the opened drop-down; it
                        ' does not run the item's click action.
                        temp_mnuDownload.DropDownItems("mnuViewTrans").Select()
                    Case 2
                        OpenPolicyScreen(False, intWebClientid, Nothing)
                    Case 3
                        With vbalExplorerBarCtl.Bars
                            Dim eb1 As New vbAccelerator.Components.Controls.ExplorerBar

                            ' Bars.Item(2) is the third bar, counting from zero; marking it
                            ' focused and pressed before clicking its first item makes the click
                            ' go through that bar.
                            eb1 = .Item(2)
                            eb1.Focused = True
                            eb1.MouseDown = True
                            eb1.Items(0).Click()
                        End With
                    Case 4
                        Dim temp_mnuPay As ToolStripMenuItem = MainMenu1.Items("mnuPay")
                        temp_mnuPay.Visible = True
                        temp_mnuPay.ShowDropDown()
                        temp_mnuPay.DropDownItems("mnuRecPay").Select()
                    Case 5
                        Dim temp_mnuDownload As ToolStripMenuItem = MainMenu1.Items("mnuDownload")
                        temp_mnuDownload.Visible = True
                        temp_mnuDownload.ShowDropDown()
                        temp_mnuDownload.DropDownItems("mnuRater").Select()
                    Case 6
                        Dim temp_mnuHelp As ToolStripMenuItem = MainMenu1.Items("mnuhelp")
                        temp_mnuHelp.Visible = True
                        temp_mnuHelp.ShowDropDown()
                        temp_mnuHelp.DropDownItems("mnuHelpContents").Select()
                    Case 7
                        Dim temp_mnuTools As ToolStripMenuItem = MainMenu1.Items("mnuTools")
                        temp_mnuTools.Visible = True
                        temp_mnuTools.ShowDropDown()
                        temp_mnuTools.DropDownItems(0).Select()
                    Case 8
                        Dim temp_mnuClient As ToolStripMenuItem = MainMenu1.Items("mnuQuote")
                        temp_mnuClient.Visible = True
                        temp_mnuClient.ShowDropDown()
                        temp_mnuClient.DropDownItems(0).Select()
                    Case 9
                        Dim temp_mnuAgency As ToolStripMenuItem = MainMenu1.Items("mnuAgency")
                        temp_mnuAgency.Visible = True
                        temp_mnuAgency.ShowDropDown()
                        temp_mnuAgency.DropDownItems(0).Select()
                End Select
            Else
                'do nothing
            End If
            ' Because the parameters are ByRef, these resets clear the caller's stored values. An
            ' exception in the Select skips them, so the same values stay pending.
            intWebAction = -1
            intreportlink = -1
            intWebClientid = -1

        Catch ex As Exception

            ' Errors are only logged, so a failed web action never shows a message to the user.
            Logging.Log("Error in  NewArguments received method. " & ex.StackTrace)
        End Try

    End Sub

    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Set before any network call in this method, so the authorization and web requests below
        ' use TLS 1.2.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

        Dim accntDesc As Object
        Dim t As Threading.Thread

        ' The form stays disabled until a login completes or an agent is already present, which
        ' blocks menu clicks during startup.
        Me.Enabled = False
        Me.MainMenu1.Visible = False

        If IsTestMachine() = True Then
            g_bInTestingMode = True
            MainMenuStrip.BackColor = Color.FromArgb(128, 80, 128, 80)
            MainMenuStrip.ForeColor = Color.White
        End If

        SetColorBlindMode()

        ' Resets the shared workflow flags, which may still hold earlier values when the
        ' application restarts.
        processingBridged = False
        printingRep = False
        prnCheck = False
        viewingCustomer = False
        clickedOnReceivePayment = False
        simTesting = False
        justBridged = False
        choosingClient = False

        CompressReindexDatabaseToolStripMenuItem.Visible = False

        'Initialize number format for currency information
        g_CurrencyFormatInfo = CType(System.Globalization.NumberFormatInfo.CurrentInfo.Clone(), System.Globalization.NumberFormatInfo)
        ' Negative-pattern 1 shows negative currency with a leading minus sign, for example -$5.00
        ' in US English instead of ($5.00).
        g_CurrencyFormatInfo.CurrencyNegativePattern = 1

        'change the default form size
        If Screen.PrimaryScreen.Bounds.Height > 1000 Then
            ' On screens taller than 1000 pixels the default form height becomes 7.5 inches
            ' converted to pixels.
            FORM_SIZE.Height = ToPixelsY(7.5, ScaleMode.Inches)
        End If

        Call InitializeStates()

        Me.BackColor = System.Drawing.ColorTranslator.FromOle(14737632)
        System.Windows.Forms.Application.DoEvents()

        Me.Visible = True

        '4/12/06: The login screen has the accnt name and the db this being used

        btnOnline.Visible = True
        lblStatusBar.Text = My.Application.Info.Copyright
        ' The status bar text set here is replaced later, once the trial or registered status is
        ' known.
        mnuOnlineInfo.Text = "Connected to Online Database as " & Setup.ServerConfig.SQLUsername

        mnuOnline.Visible = True

        d = "'" 'apostrope for use in string concatonations

        Application.DoEvents()

        'Connect to the database
        My.Settings.dbIsOnline = True
        ' The connection string is saved to settings before the data controls use it, so later
        ' sessions and other components read the same server.
        My.Settings.IPmainConnectionString = Setup.ServerConfig.ConnectionString
        My.Settings.Save()
        datUpdate.ConnectionString = Setup.ServerConfig.ConnectionString
        datLoad.ConnectionString = Setup.ServerConfig.ConnectionString
        ' Later checks (AALocID, demo, first) read fields from the first non-deleted agency row
        ' loaded here.
        datUpdate.RecordSource = "SELECT * FROM agencyInfo WITH (NOLOCK) WHERE Deleted = 0"
        datUpdate.Refresh2()

        'disable follow ups and client menus
        mnuFollowup.Visible = False
        mnuOnline.Visible = True
        btnOnline.Visible = True
        'change version text in title
        Me.Text = "InsurancePro Online Storage - The Insurance Agency Management System (v" & My.Application.Info.Version.ToString & ") "
        'Disable Back and Forward buttons
        mnuBack.Visible = False
        mnuRest.Visible = False
        mnuFileBar0.Visible = False


        ' The account number is appended to the title only when the agency row has a non-blank
        ' demo field.
        If Not IsDBNull(datUpdate.RecordSet("AALocID")) Then
            If Trim(CStr(datUpdate.RecordSet("demo"))) <> "" Then
                accntDesc = "(Agency Account# " & datUpdate.RecordSet("AALocID") & ")"
                Me.Text = Me.Text & accntDesc
            End If
        End If

        'Set on Application level the PRISATRO account number for the Agency Account
        PRISATROAccount = If(IsDBNull(datUpdate.RecordSet("AALocID")), "", datUpdate.RecordSet("AALocID"))

        'create scanning folder
        If firstTime Then
            If System.IO.Directory.Exists(My.Application.Info.DirectoryPath & "\Images") Then
                ' Apostrophes in the install path are doubled so the path stays a valid SQL string
                ' literal.
                ExecuteQry("UPDATE [Options] SET scanfolder = '" & Replace(My.Application.Info.DirectoryPath, "'", "''") & "\Images'")
            End If
        End If
        ' Cleared after the first pass so the scan folder is written at most once per process.
        firstTime = False

        'also, handle deletion of any temp tt2 files
        KillTempTT2()

        If IsDemo() Then 'yes its a demo i.e."AALOCID" = demo
            'make dem button visible on toolbar
            btnDemo.Visible = True
        End If

        'first time?
        If datUpdate.RecordSet("first") <> 0 Then
            ' First-run setup shows a progress form, reloads the agency row, stamps the start date
            ' as today and the expiry date 30 days later, then clears the first flag so this runs
            ' only once.
            frmUpdating.Show()
            Application.DoEvents()
            Me.Visible = True

            'set start and expire dates for system
            Dim timeNow As DateTime = LocalTime()
            Dim Today As DateTime = timeNow.Date
            datUpdate.RecordSource = "SELECT * FROM agencyInfo WITH (NOLOCK) WHERE Deleted = 0"
            datUpdate.Refresh2()
            ' For example, a start on 1 March sets the expiry to 31 March.
            datUpdate.RecordSet("startDate") = Today
            datUpdate.RecordSet("expDate") = Today.AddDays(30)

            datUpdate.RecordSet("first") = 0
            datUpdate.RecordSet.Update()

            'load default agent
            currentLogin = New Agent
            ' The placeholder admin agent makes currentLogin non-null, so the login dialog below
            ' is skipped on this first run.
            currentLogin.MakeAdmin()
            currentLogin.Name = "No Agent Specified"
            currentLogin.RecordID = -1

            frmUpdating.Close()
        End If

        Dim osName As String
        osName = GetOSName().ToUpper
        Select Case osName
            Case "XP"
                Dim Form As New frmXPWarningDialog
                ' The warning dialogs are modal, so loading waits until the user dismisses them.
                Form.ShowDialog()
            Case "VISTA"
                Dim Form As New frmVistaWarningDialog
                Form.ShowDialog()
        End Select

        CheckAddress()
        Try
            ' Each authorization failure shows its own message and then ends the process with End,
            ' so nothing after this block runs without a successful check.
            IPProductAuthorization.AuthorizeInsurancePro(Setup.AccountInfo.AccountID, gCache)
        Catch ex As PRISATROProductAuthorization.AuthenticationAccountPastDueException
            MessageBox.Show(ex.UserMessage, "Account Past Due", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        Catch ex As PRISATROProductAuthorization.AuthenticationAccountException
            MessageBox.Show(ex.UserMessage, "Unable To Authenticate", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        Catch ex As PRISATROProductAuthorization.AuthenticationAccountNoResponse
            MessageBox.Show(ex.UserMessage, "No Response from Authentication", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        Catch ex As Exception
            MessageBox.Show("Unable to properly authenticate. There was an unexpected error. The details are as follows:" & vbNewLine & vbNewLine & ex.Message, "Unexpected Authentication Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End Try


        If IPProductAuthorization.IsTrial(Setup.AccountInfo.AccountID) Then
            lblStatusBar.Text = "InsurancePro - BralaVik © " & Year(LocalTime.Date()) & ". UnRegistered version for trial use. Connected to online database."
        Else
            lblStatusBar.Text = "InsurancePro - BralaVik © " & (LocalTime.Date()).Year & ". Registered version. Connected to online database."
        End If

        ' The flag is forced on here, so whenever no agent is loaded yet the modal login dialog is
        ' shown.
        UserOptions.RequireLogin = True
        If currentLogin Is Nothing Then
            'Check if log in screen is being required
            If UserOptions.RequireLogin Then
                Dim Form As New frmLogin
                Form.ShowDialog()

            Else
                Dim Form As New frmSecurityDialog
                Form.ShowDialog()

                currentLogin = New Agent
                currentLogin.MakeAdmin()
                currentLogin.Name = "No Agent Specified"
                currentLogin.RecordID = -1
                Me.Enabled = True
                'set default location
                currentAgencyLocation = gCache.AgencyLocations.OrderBy(Function(x) x.RecordID).ElementAtOrDefault(0)
            End If
        Else
            Me.Enabled = True
        End If

        'change button icon according if there is more than/less than one location
        btnLocation.Visible = True

        ' The location caption is updated only when a location with a non-empty name is set;
        ' otherwise the item keeps its designer text.
        If Not currentAgencyLocation Is Nothing Then
            If Not String.IsNullOrEmpty(currentAgencyLocation.Name.ToString) Then
                mnuLocationItm.Text = "Current Location is " & currentAgencyLocation.Name
            End If
        End If

        Dim currentAgent As Agent = Nothing

        ' On a restart only the location, agent and company caches are forcibly refreshed; the
        ' post-login setup, threads, timer and privilege setup below run only on a normal start.
        If My.Application.IsRestarting Then
            'refresh agency locations so in turn company/rater links are refreshed
            gCache.RefreshAgencyLocationsCache(True)
            gCache.RefreshAgentsCache(True)
            gCache.RefreshCompaniesCache(True)
        Else

            Call PostLoginLoadConfiguration()


            'hide cross sell report if rights are not there
            currentAgent = gCache.GetCurrentAgent
            If Not currentAgent Is Nothing Then
                If currentAgent.accessReport = 0 Then
                    CrossSellReportToolStripMenuItem.Visible = False
                End If
            End If

            ' AsyncStartupWork runs on a separate thread so that loading can continue without
            ' waiting for it.
            t = New Threading.Thread(AddressOf AsyncStartupWork)
            t.Start()

            ' Support logins set their flag on a background thread, while other logins go through
            ' ValidateAccount(1) on this thread; SupportFlagSet records which path was taken.
            If currentLogin.IsSupport Then
                Dim vThread As New Threading.Thread(AddressOf SetSupportFlag)
                vThread.Start()
                SupportFlagSet = True
            Else
                ValidateAccount(1)
                SupportFlagSet = False
            End If

            '02-20-2007
            LoadRecentPolicies()

            Timer_KeepAlive_and_LockWatcher.Start()

            ' The agency data control is closed only after every read of its record above.
            datUpdate.Close()

            Dim path As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData)

            'make End Of Day Report visible depending on the option for the agent
            If currentLogin.HasAccessToEODReport Then
                EndOfDayReportToolStripMenuItem.Visible = True
            Else
                EndOfDayReportToolStripMenuItem.Visible = False
            End If

            ' Runs last so that privilege rules are applied to the menus after the visibility
            ' changes above.
            SetPriviledges()

        End If

    End Sub
End Class
