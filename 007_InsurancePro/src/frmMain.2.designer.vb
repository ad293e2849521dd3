Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer_KeepAlive_and_LockWatcher = New System.Windows.Forms.Timer(Me.components)
        Me.sbStatusBar = New System.Windows.Forms.StatusStrip()
        Me.lblStatusBar = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnDemo = New System.Windows.Forms.ToolStripSplitButton()
        Me.RunningDemoDatabaseClickHereToSwitchToLiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOnline = New System.Windows.Forms.ToolStripSplitButton()
        Me.mnuOnlineInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnLocation = New System.Windows.Forms.ToolStripSplitButton()
        Me.mnuLocationItm = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnLocal = New System.Windows.Forms.ToolStripSplitButton()
        Me.mnuLocalInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusDownload = New System.Windows.Forms.ToolStripStatusLabel()
        Me.dlgCommonDialogOpen = New System.Windows.Forms.OpenFileDialog()
        Me.line = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMM = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtendedMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnubar = New System.Windows.Forms.ToolStripMenuItem()
        Me._line_0 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuBack = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRest = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileBar0 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOpt = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckDatabaseDefinitionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsuranceProSetupOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompressReindexDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileBar3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRecentPolicies = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClient = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAddClient = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewStatusBar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpenPolicyByRecordID = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPay = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecPay = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWriteCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFindPay = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBank = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuChkReg = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecon = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuComm = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgentCommissionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProcessPaymentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAgency = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAgencyInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAgents = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeLocationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMail = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFollowup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuARAP = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdFields = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewReminders = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewCompanyLog = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewFollowupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrossSellReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EndOfDayReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IssueRefundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDownload = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRunSession = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProcess = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupIvans = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.line0 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuData = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRater = New System.Windows.Forms.ToolStripMenuItem()
        Me.IWBBridgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuQuote = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAutoQ = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCom = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMobil = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCommAuto = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOnline = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileTransferQueue = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNetSpeed = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUsers = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckFTPFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RebuildDataCacheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindows = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindowsCascade = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindowsTileVertical = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindowsTileHorizontal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindowsCloseAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuhelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpContents = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuQuest = New System.Windows.Forms.ToolStripMenuItem()
        Me.TutorialVideosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSugg = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailResearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRemoteLogin = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCheckForUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuhelpbar = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.PayOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpBar0 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuColorBlindModeEnabled = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPRISATROSupport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewDebugFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSendDebug = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSendConnectivityBundle = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSimulateError = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResetSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMigrateSupplementalData = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoadSandBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ilsIconList = New System.Windows.Forms.ImageList(Me.components)
        Me.ilsTitleList = New System.Windows.Forms.ImageList(Me.components)
        Me.vbalExplorerBarCtl = New vbAccelerator.Components.Controls.acclExplorerBar()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TipProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.WarningProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.EULAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sbStatusBar.SuspendLayout()
        CType(Me.line, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer_KeepAlive_and_LockWatcher
        '
        Me.Timer_KeepAlive_and_LockWatcher.Interval = 240000
        '
        'sbStatusBar
        '
        Me.sbStatusBar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sbStatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatusBar, Me.btnDemo, Me.btnOnline, Me.btnLocation, Me.btnLocal, Me.DownloadStatus, Me.statusDownload})
        Me.sbStatusBar.Location = New System.Drawing.Point(0, 668)
        Me.sbStatusBar.Name = "sbStatusBar"
        Me.sbStatusBar.Size = New System.Drawing.Size(866, 22)
        Me.sbStatusBar.TabIndex = 0
        '
        'lblStatusBar
        '
        Me.lblStatusBar.BackColor = System.Drawing.Color.Transparent
        Me.lblStatusBar.Name = "lblStatusBar"
        Me.lblStatusBar.Size = New System.Drawing.Size(76, 17)
        Me.lblStatusBar.Text = "Copyright Text"
        '
        'btnDemo
        '
        Me.btnDemo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDemo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunningDemoDatabaseClickHereToSwitchToLiveToolStripMenuItem})
        Me.btnDemo.Image = CType(resources.GetObject("btnDemo.Image"), System.Drawing.Image)
        Me.btnDemo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDemo.Name = "btnDemo"
        Me.btnDemo.Size = New System.Drawing.Size(32, 20)
        Me.btnDemo.Text = "Using Demo Database"
        Me.btnDemo.ToolTipText = "Using Demo Database"
        Me.btnDemo.Visible = False
        '
        'RunningDemoDatabaseClickHereToSwitchToLiveToolStripMenuItem
        '
        Me.RunningDemoDatabaseClickHereToSwitchToLiveToolStripMenuItem.Image = CType(resources.GetObject("RunningDemoDatabaseClickHereToSwitchToLiveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RunningDemoDatabaseClickHereToSwitchToLiveToolStripMenuItem.Name = "RunningDemoDatabaseClickHereToSwitchToLiveToolStripMenuItem"
        Me.RunningDemoDatabaseClickHereToSwitchToLiveToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.RunningDemoDatabaseClickHereToSwitchToLiveToolStripMenuItem.Text = "Running Demo Database. Click here to switch to Live."
        '
        'btnOnline
        '
        Me.btnOnline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOnline.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOnlineInfo})
        Me.btnOnline.Image = CType(resources.GetObject("btnOnline.Image"), System.Drawing.Image)
        Me.btnOnline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOnline.Name = "btnOnline"
        Me.btnOnline.Size = New System.Drawing.Size(32, 20)
        Me.btnOnline.Text = "Using Online Version"
        Me.btnOnline.ToolTipText = "Using Online Version"
        Me.btnOnline.Visible = False
        '
        'mnuOnlineInfo
        '
        Me.mnuOnlineInfo.Image = CType(resources.GetObject("mnuOnlineInfo.Image"), System.Drawing.Image)
        Me.mnuOnlineInfo.Name = "mnuOnlineInfo"
        Me.mnuOnlineInfo.Size = New System.Drawing.Size(235, 22)
        Me.mnuOnlineInfo.Text = "Connected to Online Database as"
        '
        'btnLocation
        '
        Me.btnLocation.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLocation.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLocationItm})
        Me.btnLocation.Image = CType(resources.GetObject("btnLocation.Image"), System.Drawing.Image)
        Me.btnLocation.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLocation.Name = "btnLocation"
        Me.btnLocation.Size = New System.Drawing.Size(32, 20)
        Me.btnLocation.Text = "Logged into Location"
        '
        'mnuLocationItm
        '
        Me.mnuLocationItm.Name = "mnuLocationItm"
        Me.mnuLocationItm.Size = New System.Drawing.Size(168, 22)
        Me.mnuLocationItm.Text = "Current Location is "
        '
        'btnLocal
        '
        Me.btnLocal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLocal.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLocalInfo})
        Me.btnLocal.Image = CType(resources.GetObject("btnLocal.Image"), System.Drawing.Image)
        Me.btnLocal.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLocal.Name = "btnLocal"
        Me.btnLocal.Size = New System.Drawing.Size(32, 20)
        Me.btnLocal.Text = "Using Local Version"
        Me.btnLocal.Visible = False
        '
        'mnuLocalInfo
        '
        Me.mnuLocalInfo.Image = CType(resources.GetObject("mnuLocalInfo.Image"), System.Drawing.Image)
        Me.mnuLocalInfo.Name = "mnuLocalInfo"
        Me.mnuLocalInfo.Size = New System.Drawing.Size(182, 22)
        Me.mnuLocalInfo.Text = "Local Network path is "
        '
        'DownloadStatus
        '
        Me.DownloadStatus.Name = "DownloadStatus"
        Me.DownloadStatus.Size = New System.Drawing.Size(0, 17)
        '
        'statusDownload
        '
        Me.statusDownload.BackColor = System.Drawing.Color.Transparent
        Me.statusDownload.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.statusDownload.ForeColor = System.Drawing.Color.Blue
        Me.statusDownload.Name = "statusDownload"
        Me.statusDownload.Size = New System.Drawing.Size(743, 17)
        Me.statusDownload.Spring = True
        Me.statusDownload.Tag = " "
        Me.statusDownload.Text = "Downloading file: FILENAME.. 100%"
        Me.statusDownload.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.statusDownload.Visible = False
        '
        'MainMenu1
        '
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuClient, Me.mnuPay, Me.mnuAgency, Me.mnuTools, Me.mnuDownload, Me.mnuQuote, Me.mnuOnline, Me.mnuWindows, Me.mnuhelp, Me.mnuColorBlindModeEnabled, Me.mnuPRISATROSupport})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.MdiWindowListItem = Me.mnuWindows
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.ShowItemToolTips = True
        Me.MainMenu1.Size = New System.Drawing.Size(866, 24)
        Me.MainMenu1.TabIndex = 7
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMM, Me.ExtendedMenuToolStripMenuItem, Me.mnubar, Me._line_0, Me.mnuBack, Me.mnuRest, Me.mnuFileBar0, Me.mnuOpt, Me.mnuFileBar3, Me.mnuRecentPolicies, Me.mnuFileExit})
        Me.mnuFile.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuFile.MergeIndex = 0
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuMM
        '
        Me.mnuMM.Name = "mnuMM"
        Me.mnuMM.Size = New System.Drawing.Size(181, 22)
        Me.mnuMM.Text = "Main Menu"
        '
        'ExtendedMenuToolStripMenuItem
        '
        Me.ExtendedMenuToolStripMenuItem.Name = "ExtendedMenuToolStripMenuItem"
        Me.ExtendedMenuToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ExtendedMenuToolStripMenuItem.Text = "Extended Menu"
        Me.ExtendedMenuToolStripMenuItem.Visible = False
        '
        'mnubar
        '
        Me.mnubar.Checked = True
        Me.mnubar.CheckOnClick = True
        Me.mnubar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnubar.Name = "mnubar"
        Me.mnubar.Size = New System.Drawing.Size(181, 22)
        Me.mnubar.Text = "&Show Left Menu Bar"
        Me.mnubar.Visible = False
        '
        '_line_0
        '
        Me._line_0.Name = "_line_0"
        Me._line_0.Size = New System.Drawing.Size(178, 6)
        '
        'mnuBack
        '
        Me.mnuBack.Image = CType(resources.GetObject("mnuBack.Image"), System.Drawing.Image)
        Me.mnuBack.Name = "mnuBack"
        Me.mnuBack.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.mnuBack.Size = New System.Drawing.Size(181, 22)
        Me.mnuBack.Text = "&Backup Data"
        Me.mnuBack.Visible = False
        '
        'mnuRest
        '
        Me.mnuRest.Name = "mnuRest"
        Me.mnuRest.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuRest.Size = New System.Drawing.Size(181, 22)
        Me.mnuRest.Text = "&Restore Data"
        Me.mnuRest.Visible = False
        '
        'mnuFileBar0
        '
        Me.mnuFileBar0.Name = "mnuFileBar0"
        Me.mnuFileBar0.Size = New System.Drawing.Size(178, 6)
        Me.mnuFileBar0.Visible = False
        '
        'mnuOpt
        '
        Me.mnuOpt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckDatabaseDefinitionToolStripMenuItem, Me.InsuranceProSetupOptionsToolStripMenuItem, Me.CompressReindexDatabaseToolStripMenuItem, Me.ConfigurationToolStripMenuItem})
        Me.mnuOpt.Image = CType(resources.GetObject("mnuOpt.Image"), System.Drawing.Image)
        Me.mnuOpt.Name = "mnuOpt"
        Me.mnuOpt.Size = New System.Drawing.Size(181, 22)
        Me.mnuOpt.Text = "&Options"
        Me.mnuOpt.Visible = False
        '
        'CheckDatabaseDefinitionToolStripMenuItem
        '
        Me.CheckDatabaseDefinitionToolStripMenuItem.Image = CType(resources.GetObject("CheckDatabaseDefinitionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CheckDatabaseDefinitionToolStripMenuItem.Name = "CheckDatabaseDefinitionToolStripMenuItem"
        Me.CheckDatabaseDefinitionToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.CheckDatabaseDefinitionToolStripMenuItem.Text = "Check &Database Definition"
        Me.CheckDatabaseDefinitionToolStripMenuItem.Visible = False
        '
        'InsuranceProSetupOptionsToolStripMenuItem
        '
        Me.InsuranceProSetupOptionsToolStripMenuItem.Image = CType(resources.GetObject("InsuranceProSetupOptionsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InsuranceProSetupOptionsToolStripMenuItem.Name = "InsuranceProSetupOptionsToolStripMenuItem"
        Me.InsuranceProSetupOptionsToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.InsuranceProSetupOptionsToolStripMenuItem.Text = "InsurancePro Setup Options"
        '
        'CompressReindexDatabaseToolStripMenuItem
        '
        Me.CompressReindexDatabaseToolStripMenuItem.Image = CType(resources.GetObject("CompressReindexDatabaseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CompressReindexDatabaseToolStripMenuItem.Name = "CompressReindexDatabaseToolStripMenuItem"
        Me.CompressReindexDatabaseToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.CompressReindexDatabaseToolStripMenuItem.Text = "&Compress/Reindex Database"
        '
        'ConfigurationToolStripMenuItem
        '
        Me.ConfigurationToolStripMenuItem.Image = My.Resources.Resources.applications
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        Me.ConfigurationToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.ConfigurationToolStripMenuItem.Text = "Configuration"
        '
        'mnuFileBar3
        '
        Me.mnuFileBar3.Name = "mnuFileBar3"
        Me.mnuFileBar3.Size = New System.Drawing.Size(178, 6)
        '
        'mnuRecentPolicies
        '
        Me.mnuRecentPolicies.Name = "mnuRecentPolicies"
        Me.mnuRecentPolicies.Size = New System.Drawing.Size(181, 22)
        Me.mnuRecentPolicies.Text = "Recent Policies"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Size = New System.Drawing.Size(181, 22)
        Me.mnuFileExit.Text = "E&xit"
        '
        'mnuClient
        '
        Me.mnuClient.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAddClient, Me.mnuViewStatusBar, Me.mnuOpenPolicyByRecordID})
        Me.mnuClient.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuClient.MergeIndex = 0
        Me.mnuClient.Name = "mnuClient"
        Me.mnuClient.Size = New System.Drawing.Size(55, 20)
        Me.mnuClient.Text = "&Clients"
        '
        'mnuAddClient
        '
        Me.mnuAddClient.Image = CType(resources.GetObject("mnuAddClient.Image"), System.Drawing.Image)
        Me.mnuAddClient.Name = "mnuAddClient"
        Me.mnuAddClient.Size = New System.Drawing.Size(223, 22)
        Me.mnuAddClient.Text = "&Add a new Client"
        '
        'mnuViewStatusBar
        '
        Me.mnuViewStatusBar.Image = CType(resources.GetObject("mnuViewStatusBar.Image"), System.Drawing.Image)
        Me.mnuViewStatusBar.Name = "mnuViewStatusBar"
        Me.mnuViewStatusBar.Size = New System.Drawing.Size(223, 22)
        Me.mnuViewStatusBar.Text = "&Find existing Clients"
        '
        'mnuOpenPolicyByRecordID
        '
        Me.mnuOpenPolicyByRecordID.Name = "mnuOpenPolicyByRecordID"
        Me.mnuOpenPolicyByRecordID.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuOpenPolicyByRecordID.Size = New System.Drawing.Size(223, 22)
        Me.mnuOpenPolicyByRecordID.Text = "Open Policy by Record #"
        Me.mnuOpenPolicyByRecordID.Visible = False
        '
        'mnuPay
        '
        Me.mnuPay.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRecPay, Me.mnuWriteCheck, Me.mnuFindPay, Me.mnuBank, Me.mnuChkReg, Me.mnuRecon, Me.mnuComm, Me.AgentCommissionsToolStripMenuItem, Me.ProcessPaymentsToolStripMenuItem})
        Me.mnuPay.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuPay.MergeIndex = 0
        Me.mnuPay.Name = "mnuPay"
        Me.mnuPay.Size = New System.Drawing.Size(71, 20)
        Me.mnuPay.Text = "&Payments"
        '
        'mnuRecPay
        '
        Me.mnuRecPay.Image = CType(resources.GetObject("mnuRecPay.Image"), System.Drawing.Image)
        Me.mnuRecPay.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuRecPay.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.mnuRecPay.Name = "mnuRecPay"
        Me.mnuRecPay.Size = New System.Drawing.Size(189, 22)
        Me.mnuRecPay.Text = "R&eceive Payment"
        '
        'mnuWriteCheck
        '
        Me.mnuWriteCheck.Image = CType(resources.GetObject("mnuWriteCheck.Image"), System.Drawing.Image)
        Me.mnuWriteCheck.Name = "mnuWriteCheck"
        Me.mnuWriteCheck.Size = New System.Drawing.Size(189, 22)
        Me.mnuWriteCheck.Text = "&Write Check"
        Me.mnuWriteCheck.Visible = False
        '
        'mnuFindPay
        '
        Me.mnuFindPay.Name = "mnuFindPay"
        Me.mnuFindPay.Size = New System.Drawing.Size(189, 22)
        Me.mnuFindPay.Text = "&Find Payments"
        '
        'mnuBank
        '
        Me.mnuBank.Name = "mnuBank"
        Me.mnuBank.Size = New System.Drawing.Size(189, 22)
        Me.mnuBank.Text = "Setup &Bank Accounts"
        Me.mnuBank.Visible = False
        '
        'mnuChkReg
        '
        Me.mnuChkReg.Image = CType(resources.GetObject("mnuChkReg.Image"), System.Drawing.Image)
        Me.mnuChkReg.Name = "mnuChkReg"
        Me.mnuChkReg.Size = New System.Drawing.Size(189, 22)
        Me.mnuChkReg.Text = "&Check Register"
        Me.mnuChkReg.Visible = False
        '
        'mnuRecon
        '
        Me.mnuRecon.Name = "mnuRecon"
        Me.mnuRecon.Size = New System.Drawing.Size(189, 22)
        Me.mnuRecon.Text = "&Reconcile Payments"
        Me.mnuRecon.Visible = False
        '
        'mnuComm
        '
        Me.mnuComm.Name = "mnuComm"
        Me.mnuComm.Size = New System.Drawing.Size(189, 22)
        Me.mnuComm.Text = "A&gency Commissions"
        '
        'AgentCommissionsToolStripMenuItem
        '
        Me.AgentCommissionsToolStripMenuItem.Name = "AgentCommissionsToolStripMenuItem"
        Me.AgentCommissionsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AgentCommissionsToolStripMenuItem.Text = "&Agent Commissions"
        '
        'ProcessPaymentsToolStripMenuItem
        '
        Me.ProcessPaymentsToolStripMenuItem.Name = "ProcessPaymentsToolStripMenuItem"
        Me.ProcessPaymentsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ProcessPaymentsToolStripMenuItem.Text = "Process Payments"
        Me.ProcessPaymentsToolStripMenuItem.Visible = False
        '
        'mnuAgency
        '
        Me.mnuAgency.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAgencyInfo, Me.mnuAgents, Me.mnuCo, Me.ChangeLocationsToolStripMenuItem})
        Me.mnuAgency.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuAgency.MergeIndex = 0
        Me.mnuAgency.Name = "mnuAgency"
        Me.mnuAgency.Size = New System.Drawing.Size(104, 20)
        Me.mnuAgency.Text = "&Agency Settings"
        '
        'mnuAgencyInfo
        '
        Me.mnuAgencyInfo.Image = CType(resources.GetObject("mnuAgencyInfo.Image"), System.Drawing.Image)
        Me.mnuAgencyInfo.Name = "mnuAgencyInfo"
        Me.mnuAgencyInfo.Size = New System.Drawing.Size(188, 22)
        Me.mnuAgencyInfo.Text = "Agency &Information"
        Me.mnuAgencyInfo.Visible = False
        '
        'mnuAgents
        '
        Me.mnuAgents.Name = "mnuAgents"
        Me.mnuAgents.Size = New System.Drawing.Size(188, 22)
        Me.mnuAgents.Text = "Manage A&gents"
        Me.mnuAgents.Visible = False
        '
        'mnuCo
        '
        Me.mnuCo.Name = "mnuCo"
        Me.mnuCo.Size = New System.Drawing.Size(188, 22)
        Me.mnuCo.Text = "Insurance &Companies"
        Me.mnuCo.Visible = False
        '
        'ChangeLocationsToolStripMenuItem
        '
        Me.ChangeLocationsToolStripMenuItem.Name = "ChangeLocationsToolStripMenuItem"
        Me.ChangeLocationsToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ChangeLocationsToolStripMenuItem.Text = "Change Locations"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEmail, Me.mnuMail, Me.mnuReport, Me.mnuFollowup, Me.mnuARAP, Me.mnuBCheck, Me.cmdFields, Me.mnuContact, Me.mnuViewReminders, Me.mnuViewCompanyLog, Me.ViewFollowupsToolStripMenuItem, Me.CrossSellReportToolStripMenuItem, Me.EndOfDayReportToolStripMenuItem, Me.IssueRefundToolStripMenuItem})
        Me.mnuTools.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuTools.MergeIndex = 0
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(90, 20)
        Me.mnuTools.Text = "Agency &Tools"
        '
        'mnuEmail
        '
        Me.mnuEmail.Image = CType(resources.GetObject("mnuEmail.Image"), System.Drawing.Image)
        Me.mnuEmail.Name = "mnuEmail"
        Me.mnuEmail.Size = New System.Drawing.Size(185, 22)
        Me.mnuEmail.Text = "&Email Center"
        '
        'mnuMail
        '
        Me.mnuMail.Image = CType(resources.GetObject("mnuMail.Image"), System.Drawing.Image)
        Me.mnuMail.Name = "mnuMail"
        Me.mnuMail.Size = New System.Drawing.Size(185, 22)
        Me.mnuMail.Text = "M&ail Center"
        Me.mnuMail.Visible = False
        '
        'mnuReport
        '
        Me.mnuReport.Image = CType(resources.GetObject("mnuReport.Image"), System.Drawing.Image)
        Me.mnuReport.Name = "mnuReport"
        Me.mnuReport.Size = New System.Drawing.Size(185, 22)
        Me.mnuReport.Text = "&Customized Reports"
        Me.mnuReport.Visible = False
        '
        'mnuFollowup
        '
        Me.mnuFollowup.Name = "mnuFollowup"
        Me.mnuFollowup.Size = New System.Drawing.Size(185, 22)
        Me.mnuFollowup.Text = "&Followups"
        '
        'mnuARAP
        '
        Me.mnuARAP.Name = "mnuARAP"
        Me.mnuARAP.Size = New System.Drawing.Size(185, 22)
        Me.mnuARAP.Text = "&Accounts Rec/Pay"
        Me.mnuARAP.Visible = False
        '
        'mnuBCheck
        '
        Me.mnuBCheck.Image = CType(resources.GetObject("mnuBCheck.Image"), System.Drawing.Image)
        Me.mnuBCheck.Name = "mnuBCheck"
        Me.mnuBCheck.Size = New System.Drawing.Size(185, 22)
        Me.mnuBCheck.Text = "&Batch Check Printing"
        Me.mnuBCheck.Visible = False
        '
        'cmdFields
        '
        Me.cmdFields.Name = "cmdFields"
        Me.cmdFields.Size = New System.Drawing.Size(185, 22)
        Me.cmdFields.Text = "&Setup Custom Fields"
        Me.cmdFields.Visible = False
        '
        'mnuContact
        '
        Me.mnuContact.Image = CType(resources.GetObject("mnuContact.Image"), System.Drawing.Image)
        Me.mnuContact.Name = "mnuContact"
        Me.mnuContact.Size = New System.Drawing.Size(185, 22)
        Me.mnuContact.Text = "Contact &Manager"
        Me.mnuContact.Visible = False
        '
        'mnuViewReminders
        '
        Me.mnuViewReminders.Name = "mnuViewReminders"
        Me.mnuViewReminders.Size = New System.Drawing.Size(185, 22)
        Me.mnuViewReminders.Text = "View Reminders"
        '
        'mnuViewCompanyLog
        '
        Me.mnuViewCompanyLog.Name = "mnuViewCompanyLog"
        Me.mnuViewCompanyLog.Size = New System.Drawing.Size(185, 22)
        Me.mnuViewCompanyLog.Text = "View Company Log"
        Me.mnuViewCompanyLog.Visible = False
        '
        'ViewFollowupsToolStripMenuItem
        '
        Me.ViewFollowupsToolStripMenuItem.Name = "ViewFollowupsToolStripMenuItem"
        Me.ViewFollowupsToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ViewFollowupsToolStripMenuItem.Text = "View Followups"
        '
        'CrossSellReportToolStripMenuItem
        '
        Me.CrossSellReportToolStripMenuItem.Image = My.Resources.Resources.CrossSell32x32
        Me.CrossSellReportToolStripMenuItem.Name = "CrossSellReportToolStripMenuItem"
        Me.CrossSellReportToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.CrossSellReportToolStripMenuItem.Text = "Cross Sell Report"
        '
        'EndOfDayReportToolStripMenuItem
        '
        Me.EndOfDayReportToolStripMenuItem.Name = "EndOfDayReportToolStripMenuItem"
        Me.EndOfDayReportToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.EndOfDayReportToolStripMenuItem.Text = "End of Day Report"
        '
        'IssueRefundToolStripMenuItem
        '
        Me.IssueRefundToolStripMenuItem.Name = "IssueRefundToolStripMenuItem"
        Me.IssueRefundToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.IssueRefundToolStripMenuItem.Text = "Request Refund"
        '
        'mnuDownload
        '
        Me.mnuDownload.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRunSession, Me.mnuProcess, Me.mnuSetupIvans, Me.mnuViewTrans, Me.line0, Me.mnuData, Me.mnuRater, Me.IWBBridgeToolStripMenuItem, Me.mnuExcel})
        Me.mnuDownload.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuDownload.MergeIndex = 0
        Me.mnuDownload.Name = "mnuDownload"
        Me.mnuDownload.Size = New System.Drawing.Size(112, 20)
        Me.mnuDownload.Text = "&Download/Bridge"
        Me.mnuDownload.Visible = False
        '
        'mnuRunSession
        '
        Me.mnuRunSession.Image = CType(resources.GetObject("mnuRunSession.Image"), System.Drawing.Image)
        Me.mnuRunSession.Name = "mnuRunSession"
        Me.mnuRunSession.Size = New System.Drawing.Size(247, 22)
        Me.mnuRunSession.Text = "&Run Download Session"
        '
        'mnuProcess
        '
        Me.mnuProcess.Image = CType(resources.GetObject("mnuProcess.Image"), System.Drawing.Image)
        Me.mnuProcess.Name = "mnuProcess"
        Me.mnuProcess.Size = New System.Drawing.Size(247, 22)
        Me.mnuProcess.Text = "&Process Downloaded"
        '
        'mnuSetupIvans
        '
        Me.mnuSetupIvans.Name = "mnuSetupIvans"
        Me.mnuSetupIvans.Size = New System.Drawing.Size(247, 22)
        Me.mnuSetupIvans.Text = "&Setup IVANS Transfer Manager"
        '
        'mnuViewTrans
        '
        Me.mnuViewTrans.Image = CType(resources.GetObject("mnuViewTrans.Image"), System.Drawing.Image)
        Me.mnuViewTrans.Name = "mnuViewTrans"
        Me.mnuViewTrans.Size = New System.Drawing.Size(247, 22)
        Me.mnuViewTrans.Text = "&View Downloaded Transactions"
        '
        'line0
        '
        Me.line0.Name = "line0"
        Me.line0.Size = New System.Drawing.Size(244, 6)
        '
        'mnuData
        '
        Me.mnuData.Image = CType(resources.GetObject("mnuData.Image"), System.Drawing.Image)
        Me.mnuData.Name = "mnuData"
        Me.mnuData.Size = New System.Drawing.Size(247, 22)
        Me.mnuData.Text = "Da&ta Transfer Setup"
        Me.mnuData.Visible = False
        '
        'mnuRater
        '
        Me.mnuRater.Image = CType(resources.GetObject("mnuRater.Image"), System.Drawing.Image)
        Me.mnuRater.Name = "mnuRater"
        Me.mnuRater.Size = New System.Drawing.Size(247, 22)
        Me.mnuRater.Text = "&Load Data from Rater"
        '
        'IWBBridgeToolStripMenuItem
        '
        Me.IWBBridgeToolStripMenuItem.Image = CType(resources.GetObject("IWBBridgeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IWBBridgeToolStripMenuItem.Name = "IWBBridgeToolStripMenuItem"
        Me.IWBBridgeToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.IWBBridgeToolStripMenuItem.Text = "Insurance Website Builder Bridge"
        '
        'mnuExcel
        '
        Me.mnuExcel.Name = "mnuExcel"
        Me.mnuExcel.Size = New System.Drawing.Size(247, 22)
        Me.mnuExcel.Text = "&Import Data from Excel Sheet"
        '
        'mnuQuote
        '
        Me.mnuQuote.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAutoQ, Me.mnuHome, Me.mnuCom, Me.mnuMobil, Me.mnuCommAuto})
        Me.mnuQuote.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuQuote.MergeIndex = 0
        Me.mnuQuote.Name = "mnuQuote"
        Me.mnuQuote.Size = New System.Drawing.Size(89, 20)
        Me.mnuQuote.Text = "&Quote Sheets"
        '
        'mnuAutoQ
        '
        Me.mnuAutoQ.Name = "mnuAutoQ"
        Me.mnuAutoQ.Size = New System.Drawing.Size(217, 22)
        Me.mnuAutoQ.Text = "&Auto"
        '
        'mnuHome
        '
        Me.mnuHome.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.mnuHome.Name = "mnuHome"
        Me.mnuHome.Size = New System.Drawing.Size(217, 22)
        Me.mnuHome.Text = "&Home Owners"
        '
        'mnuCom
        '
        Me.mnuCom.Name = "mnuCom"
        Me.mnuCom.Size = New System.Drawing.Size(217, 22)
        Me.mnuCom.Text = "&Commercial"
        '
        'mnuMobil
        '
        Me.mnuMobil.Name = "mnuMobil"
        Me.mnuMobil.Size = New System.Drawing.Size(217, 22)
        Me.mnuMobil.Text = "&Mobile Home"
        '
        'mnuCommAuto
        '
        Me.mnuCommAuto.Name = "mnuCommAuto"
        Me.mnuCommAuto.Size = New System.Drawing.Size(217, 22)
        Me.mnuCommAuto.Text = "Commercial A&uto or Cargo"
        '
        'mnuOnline
        '
        Me.mnuOnline.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileTransferQueue, Me.mnuNetSpeed, Me.mnuUsers, Me.CheckFTPFilesToolStripMenuItem, Me.RebuildDataCacheToolStripMenuItem})
        Me.mnuOnline.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuOnline.MergeIndex = 0
        Me.mnuOnline.Name = "mnuOnline"
        Me.mnuOnline.Size = New System.Drawing.Size(97, 20)
        Me.mnuOnline.Text = "&Online Storage"
        '
        'mnuFileTransferQueue
        '
        Me.mnuFileTransferQueue.Image = My.Resources.Resources.cloud_transfer
        Me.mnuFileTransferQueue.Name = "mnuFileTransferQueue"
        Me.mnuFileTransferQueue.Size = New System.Drawing.Size(199, 22)
        Me.mnuFileTransferQueue.Text = "File Transfer &Queue"
        '
        'mnuNetSpeed
        '
        Me.mnuNetSpeed.Image = CType(resources.GetObject("mnuNetSpeed.Image"), System.Drawing.Image)
        Me.mnuNetSpeed.Name = "mnuNetSpeed"
        Me.mnuNetSpeed.Size = New System.Drawing.Size(199, 22)
        Me.mnuNetSpeed.Text = "&Internet Speed Test"
        '
        'mnuUsers
        '
        Me.mnuUsers.Image = My.Resources.Resources.user_green
        Me.mnuUsers.Name = "mnuUsers"
        Me.mnuUsers.Size = New System.Drawing.Size(199, 22)
        Me.mnuUsers.Text = "View &Current Users"
        '
        'CheckFTPFilesToolStripMenuItem
        '
        Me.CheckFTPFilesToolStripMenuItem.Image = My.Resources.Resources.app_apply
        Me.CheckFTPFilesToolStripMenuItem.Name = "CheckFTPFilesToolStripMenuItem"
        Me.CheckFTPFilesToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CheckFTPFilesToolStripMenuItem.Text = "Synchronize Cloud &Files"
        '
        'RebuildDataCacheToolStripMenuItem
        '
        Me.RebuildDataCacheToolStripMenuItem.Image = My.Resources.Resources.refresh
        Me.RebuildDataCacheToolStripMenuItem.Name = "RebuildDataCacheToolStripMenuItem"
        Me.RebuildDataCacheToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.RebuildDataCacheToolStripMenuItem.Text = "Rebuild Data Cache"
        '
        'mnuWindows
        '
        Me.mnuWindows.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWindowsCascade, Me.mnuWindowsTileVertical, Me.mnuWindowsTileHorizontal, Me.mnuWindowsCloseAll})
        Me.mnuWindows.Name = "mnuWindows"
        Me.mnuWindows.Size = New System.Drawing.Size(68, 20)
        Me.mnuWindows.Text = "&Windows"
        '
        'mnuWindowsCascade
        '
        Me.mnuWindowsCascade.Name = "mnuWindowsCascade"
        Me.mnuWindowsCascade.Size = New System.Drawing.Size(151, 22)
        Me.mnuWindowsCascade.Text = "&Cascade"
        '
        'mnuWindowsTileVertical
        '
        Me.mnuWindowsTileVertical.Name = "mnuWindowsTileVertical"
        Me.mnuWindowsTileVertical.Size = New System.Drawing.Size(151, 22)
        Me.mnuWindowsTileVertical.Text = "Tile &Vertical"
        '
        'mnuWindowsTileHorizontal
        '
        Me.mnuWindowsTileHorizontal.Name = "mnuWindowsTileHorizontal"
        Me.mnuWindowsTileHorizontal.Size = New System.Drawing.Size(151, 22)
        Me.mnuWindowsTileHorizontal.Text = "Tile &Horizontal"
        '
        'mnuWindowsCloseAll
        '
        Me.mnuWindowsCloseAll.Name = "mnuWindowsCloseAll"
        Me.mnuWindowsCloseAll.Size = New System.Drawing.Size(151, 22)
        Me.mnuWindowsCloseAll.Text = "Close &All"
        '
        'mnuhelp
        '
        Me.mnuhelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpContents, Me.mnuQuest, Me.TutorialVideosToolStripMenuItem, Me.mnuSugg, Me.EmailResearchToolStripMenuItem, Me.mnuRemoteLogin, Me.mnuCheckForUpdate, Me.mnuhelpbar, Me.mnuRegister, Me.PayOnlineToolStripMenuItem, Me.mnuHelpBar0, Me.EULAToolStripMenuItem, Me.mnuHelpAbout})
        Me.mnuhelp.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuhelp.MergeIndex = 0
        Me.mnuhelp.Name = "mnuhelp"
        Me.mnuhelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuhelp.Text = "&Help"
        '
        'mnuHelpContents
        '
        Me.mnuHelpContents.Image = CType(resources.GetObject("mnuHelpContents.Image"), System.Drawing.Image)
        Me.mnuHelpContents.Name = "mnuHelpContents"
        Me.mnuHelpContents.Size = New System.Drawing.Size(199, 22)
        Me.mnuHelpContents.Text = "FAQ"
        '
        'mnuQuest
        '
        Me.mnuQuest.Image = CType(resources.GetObject("mnuQuest.Image"), System.Drawing.Image)
        Me.mnuQuest.Name = "mnuQuest"
        Me.mnuQuest.Size = New System.Drawing.Size(199, 22)
        Me.mnuQuest.Text = "Common &Questions"
        Me.mnuQuest.Visible = False
        '
        'TutorialVideosToolStripMenuItem
        '
        Me.TutorialVideosToolStripMenuItem.Name = "TutorialVideosToolStripMenuItem"
        Me.TutorialVideosToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.TutorialVideosToolStripMenuItem.Text = "Training Videos"
        '
        'mnuSugg
        '
        Me.mnuSugg.Image = CType(resources.GetObject("mnuSugg.Image"), System.Drawing.Image)
        Me.mnuSugg.Name = "mnuSugg"
        Me.mnuSugg.Size = New System.Drawing.Size(199, 22)
        Me.mnuSugg.Text = "&Email Suggestion"
        '
        'EmailResearchToolStripMenuItem
        '
        Me.EmailResearchToolStripMenuItem.Name = "EmailResearchToolStripMenuItem"
        Me.EmailResearchToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.EmailResearchToolStripMenuItem.Text = "E&mail Research"
        '
        'mnuRemoteLogin
        '
        Me.mnuRemoteLogin.Checked = True
        Me.mnuRemoteLogin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuRemoteLogin.Image = CType(resources.GetObject("mnuRemoteLogin.Image"), System.Drawing.Image)
        Me.mnuRemoteLogin.Name = "mnuRemoteLogin"
        Me.mnuRemoteLogin.Size = New System.Drawing.Size(199, 22)
        Me.mnuRemoteLogin.Text = "&Support Remote Access"
        '
        'mnuCheckForUpdate
        '
        Me.mnuCheckForUpdate.Name = "mnuCheckForUpdate"
        Me.mnuCheckForUpdate.Size = New System.Drawing.Size(199, 22)
        Me.mnuCheckForUpdate.Text = "Check for &Update"
        '
        'mnuhelpbar
        '
        Me.mnuhelpbar.Name = "mnuhelpbar"
        Me.mnuhelpbar.Size = New System.Drawing.Size(196, 6)
        '
        'mnuRegister
        '
        Me.mnuRegister.Image = CType(resources.GetObject("mnuRegister.Image"), System.Drawing.Image)
        Me.mnuRegister.Name = "mnuRegister"
        Me.mnuRegister.Size = New System.Drawing.Size(199, 22)
        Me.mnuRegister.Text = "&Register InsurancePro"
        Me.mnuRegister.Visible = False
        '
        'PayOnlineToolStripMenuItem
        '
        Me.PayOnlineToolStripMenuItem.Name = "PayOnlineToolStripMenuItem"
        Me.PayOnlineToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.PayOnlineToolStripMenuItem.Text = "Pay Invoice Online"
        Me.PayOnlineToolStripMenuItem.Visible = False
        '
        'mnuHelpBar0
        '
        Me.mnuHelpBar0.Name = "mnuHelpBar0"
        Me.mnuHelpBar0.Size = New System.Drawing.Size(196, 6)
        Me.mnuHelpBar0.Visible = False
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(199, 22)
        Me.mnuHelpAbout.Text = "&About "
        '
        'mnuColorBlindModeEnabled
        '
        Me.mnuColorBlindModeEnabled.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuColorBlindModeEnabled.Image = CType(resources.GetObject("mnuColorBlindModeEnabled.Image"), System.Drawing.Image)
        Me.mnuColorBlindModeEnabled.Name = "mnuColorBlindModeEnabled"
        Me.mnuColorBlindModeEnabled.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.mnuColorBlindModeEnabled.ShowShortcutKeys = False
        Me.mnuColorBlindModeEnabled.Size = New System.Drawing.Size(28, 20)
        Me.mnuColorBlindModeEnabled.ToolTipText = "Color Blind Mode is Enabled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click here or Press Ctrl+F12 to disable this mode."
        Me.mnuColorBlindModeEnabled.Visible = False
        '
        'mnuPRISATROSupport
        '
        Me.mnuPRISATROSupport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewDebugFile, Me.mnuSendDebug, Me.mnuSendConnectivityBundle, Me.ToolStripSeparator1, Me.mnuSimulateError, Me.mnuResetSettings, Me.ToolStripSeparator3, Me.mnuMigrateSupplementalData, Me.ToolStripSeparator2, Me.LoadSandBoxToolStripMenuItem})
        Me.mnuPRISATROSupport.Name = "mnuPRISATROSupport"
        Me.mnuPRISATROSupport.Size = New System.Drawing.Size(81, 20)
        Me.mnuPRISATROSupport.Text = "PRISATRO &Support"
        Me.mnuPRISATROSupport.Visible = False
        '
        'mnuViewDebugFile
        '
        Me.mnuViewDebugFile.Image = My.Resources.Resources.document
        Me.mnuViewDebugFile.Name = "mnuViewDebugFile"
        Me.mnuViewDebugFile.ShortcutKeys = CType((((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.mnuViewDebugFile.Size = New System.Drawing.Size(307, 22)
        Me.mnuViewDebugFile.Text = "View &debug.txt"
        '
        'mnuSendDebug
        '
        Me.mnuSendDebug.Image = CType(resources.GetObject("mnuSendDebug.Image"), System.Drawing.Image)
        Me.mnuSendDebug.Name = "mnuSendDebug"
        Me.mnuSendDebug.ShortcutKeys = CType((((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSendDebug.Size = New System.Drawing.Size(307, 22)
        Me.mnuSendDebug.Text = "&Send debug.txt"
        '
        'mnuSendConnectivityBundle
        '
        Me.mnuSendConnectivityBundle.Image = CType(resources.GetObject("mnuSendConnectivityBundle.Image"), System.Drawing.Image)
        Me.mnuSendConnectivityBundle.Name = "mnuSendConnectivityBundle"
        Me.mnuSendConnectivityBundle.ShortcutKeys = CType((((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuSendConnectivityBundle.Size = New System.Drawing.Size(307, 22)
        Me.mnuSendConnectivityBundle.Text = "Send &Connectivity Bundle"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(304, 6)
        '
        'mnuSimulateError
        '
        Me.mnuSimulateError.Image = CType(resources.GetObject("mnuSimulateError.Image"), System.Drawing.Image)
        Me.mnuSimulateError.Name = "mnuSimulateError"
        Me.mnuSimulateError.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.mnuSimulateError.Size = New System.Drawing.Size(307, 22)
        Me.mnuSimulateError.Text = "Simulate &Error"
        '
        'mnuResetSettings
        '
        Me.mnuResetSettings.Image = My.Resources.Resources.refresh
        Me.mnuResetSettings.Name = "mnuResetSettings"
        Me.mnuResetSettings.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuResetSettings.Size = New System.Drawing.Size(307, 22)
        Me.mnuResetSettings.Text = "&Reset Settings and Demo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(304, 6)
        '
        'mnuMigrateSupplementalData
        '
        Me.mnuMigrateSupplementalData.Image = My.Resources.Resources.cloud_checkmark
        Me.mnuMigrateSupplementalData.Name = "mnuMigrateSupplementalData"
        Me.mnuMigrateSupplementalData.Size = New System.Drawing.Size(307, 22)
        Me.mnuMigrateSupplementalData.Text = "&Migrate Supplemental File Data"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(304, 6)
        Me.ToolStripSeparator2.Visible = False
        '
        'LoadSandBoxToolStripMenuItem
        '
        Me.LoadSandBoxToolStripMenuItem.Name = "LoadSandBoxToolStripMenuItem"
        Me.LoadSandBoxToolStripMenuItem.ShortcutKeys = CType((((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.LoadSandBoxToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.LoadSandBoxToolStripMenuItem.Text = "Load SandBox"
        Me.LoadSandBoxToolStripMenuItem.Visible = False
        '
        'ilsIconList
        '
        Me.ilsIconList.ImageStream = CType(resources.GetObject("ilsIconList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilsIconList.TransparentColor = System.Drawing.Color.Transparent
        Me.ilsIconList.Images.SetKeyName(0, "User-(Add)-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(1, "Search-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(2, "Credit-Card-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(3, "Desktop-(Alt-2)-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(4, "Website-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(5, "Chart-(Alt-2)-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(6, "Notepad-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(7, "Calendar-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(8, "Edit-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(9, "Clipboard-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(10, "Print-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(11, "Mail-(Alt-2)-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(12, "Dollar-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(13, "Documents-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(14, "Book-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(15, "Folder-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(16, "vCard-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(17, "find_arr.ico")
        Me.ilsIconList.Images.SetKeyName(18, "Chat-Bubble-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(19, "Import-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(20, "Down-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(21, "Loop-(16x16).gif")
        Me.ilsIconList.Images.SetKeyName(22, "Log-In-(16x16).gif")
        '
        'ilsTitleList
        '
        Me.ilsTitleList.ImageStream = CType(resources.GetObject("ilsTitleList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilsTitleList.TransparentColor = System.Drawing.Color.Transparent
        Me.ilsTitleList.Images.SetKeyName(0, "j0431601.png")
        Me.ilsTitleList.Images.SetKeyName(1, "j0431603.png")
        Me.ilsTitleList.Images.SetKeyName(2, "j0432603.png")
        Me.ilsTitleList.Images.SetKeyName(3, "j0433868.png")
        Me.ilsTitleList.Images.SetKeyName(4, "CONTACTL.ICO")
        Me.ilsTitleList.Images.SetKeyName(5, "j0432604.png")
        Me.ilsTitleList.Images.SetKeyName(6, "100_108.ico")
        Me.ilsTitleList.Images.SetKeyName(7, "GRAPH09.ICO")
        Me.ilsTitleList.Images.SetKeyName(8, "TASKL.ICO")
        Me.ilsTitleList.Images.SetKeyName(9, "drawing 32.ico")
        Me.ilsTitleList.Images.SetKeyName(10, "TELNET.ICO")
        Me.ilsTitleList.Images.SetKeyName(11, "j0431582.png")
        '
        'vbalExplorerBarCtl
        '
        Me.vbalExplorerBarCtl.AnimateStateChanges = True
        Me.vbalExplorerBarCtl.BackColor = System.Drawing.Color.SteelBlue
        Me.vbalExplorerBarCtl.BackColorEnd = System.Drawing.Color.Empty
        Me.vbalExplorerBarCtl.BackColorStart = System.Drawing.Color.Empty
        Me.vbalExplorerBarCtl.Dock = System.Windows.Forms.DockStyle.Left
        Me.vbalExplorerBarCtl.DrawingStyle = vbAccelerator.Components.Controls.ExplorerBarDrawingStyle.XP
        Me.vbalExplorerBarCtl.ImageList = Me.ilsIconList
        Me.vbalExplorerBarCtl.Location = New System.Drawing.Point(0, 24)
        Me.vbalExplorerBarCtl.Mode = vbAccelerator.Components.Controls.ExplorerBarMode.VBalETProgBar
        Me.vbalExplorerBarCtl.Name = "vbalExplorerBarCtl"
        Me.vbalExplorerBarCtl.Redraw = True
        Me.vbalExplorerBarCtl.ShowFocusRect = True
        Me.vbalExplorerBarCtl.Size = New System.Drawing.Size(218, 644)
        Me.vbalExplorerBarCtl.TabIndex = 9
        Me.vbalExplorerBarCtl.TitleImageList = Me.ilsIconList
        Me.vbalExplorerBarCtl.ToolTip = Nothing
        Me.vbalExplorerBarCtl.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkRate = 200
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.AlwaysBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'TipProvider
        '
        Me.TipProvider.BlinkRate = 200
        Me.TipProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.AlwaysBlink
        Me.TipProvider.ContainerControl = Me
        Me.TipProvider.Icon = CType(resources.GetObject("TipProvider.Icon"), System.Drawing.Icon)
        '
        'WarningProvider
        '
        Me.WarningProvider.BlinkRate = 200
        Me.WarningProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.AlwaysBlink
        Me.WarningProvider.ContainerControl = Me
        Me.WarningProvider.Icon = CType(resources.GetObject("WarningProvider.Icon"), System.Drawing.Icon)
        '
        'EULAToolStripMenuItem
        '
        Me.EULAToolStripMenuItem.Name = "EULAToolStripMenuItem"
        Me.EULAToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.EULAToolStripMenuItem.Text = "EULA"
        '
        'frmMain
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(866, 690)
        Me.Controls.Add(Me.vbalExplorerBarCtl)
        Me.Controls.Add(Me.sbStatusBar)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(11, 30)
        Me.MainMenuStrip = Me.MainMenu1
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InsurancePro - The Insurance Agency Management System"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.sbStatusBar.ResumeLayout(False)
        Me.sbStatusBar.PerformLayout()
        CType(Me.line, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
