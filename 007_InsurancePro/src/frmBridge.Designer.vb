Partial Class frmBridge
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewCheckBoxColumn1 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBridge))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cboPolicyStatus = New System.Windows.Forms.ComboBox()
        Me.txtPolNum = New System.Windows.Forms.TextBox()
        Me.cboLoc = New System.Windows.Forms.ComboBox()
        Me.cboReference = New System.Windows.Forms.ComboBox()
        Me.cboCov = New System.Windows.Forms.ComboBox()
        Me.txtAFee = New System.Windows.Forms.TextBox()
        Me.cboAgent = New System.Windows.Forms.ComboBox()
        Me.cboCompany = New System.Windows.Forms.ComboBox()
        Me.txtBridgePath = New System.Windows.Forms.TextBox()
        Me.txtFName = New System.Windows.Forms.TextBox()
        Me.txtPolicy = New System.Windows.Forms.TextBox()
        Me.txtPremium = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMonPayAmt = New System.Windows.Forms.TextBox()
        Me.txtDownPay = New System.Windows.Forms.TextBox()
        Me.txtPolicyType = New System.Windows.Forms.TextBox()
        Me.cxtMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeselectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.bar = New System.Windows.Forms.ProgressBar()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnCommit = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblUploadVerifyInformation = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblCo = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnBridgeFromRater = New System.Windows.Forms.Button()
        Me.btnSaveBridgeDataPath = New System.Windows.Forms.Button()
        Me.lblRatePath = New System.Windows.Forms.Label()
        Me.lblRateNote = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.rgvPendingBridges = New Telerik.WinControls.UI.RadGridView()
        Me.lblEmailRequired = New System.Windows.Forms.Label()
        Me.lblGridLegendLabel = New System.Windows.Forms.Label()
        Me.lblGridColorLegend = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnUpload = New System.Windows.Forms.Button()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.txtEndDate = New System.Windows.Forms.DateTimePicker()
        Me.txtStartDate = New System.Windows.Forms.DateTimePicker()
        Me.chkDates = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.pnlRaterConfig = New System.Windows.Forms.Panel()
        Me.btnSelectPath = New System.Windows.Forms.Button()
        Me.btnRaterDone = New System.Windows.Forms.Button()
        Me.pnlLoadFromFile = New System.Windows.Forms.Panel()
        Me.lblSelectSourceLFF = New System.Windows.Forms.Label()
        Me.cboSourceSelect = New System.Windows.Forms.ComboBox()
        Me.btnOKLFF = New System.Windows.Forms.Button()
        Me.btnCancelLFF = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FSCBridgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccuAutoBridgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EZLynxBridgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BridgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlUpload = New System.Windows.Forms.Panel()
        Me.lblEmailReq = New System.Windows.Forms.Label()
        Me.lblRequiredFields = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkOverwrite = New System.Windows.Forms.CheckBox()
        Me.pnlProcessing = New System.Windows.Forms.Panel()
        Me.lblProcessing = New System.Windows.Forms.Label()
        Me.picProcessing = New System.Windows.Forms.PictureBox()
        Me.cxtMenu.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.rgvPendingBridges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvPendingBridges.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRaterConfig.SuspendLayout()
        Me.pnlLoadFromFile.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlUpload.SuspendLayout()
        Me.pnlProcessing.SuspendLayout()
        CType(Me.picProcessing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboPolicyStatus
        '
        Me.cboPolicyStatus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboPolicyStatus.BackColor = System.Drawing.SystemColors.Window
        Me.cboPolicyStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPolicyStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPolicyStatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPolicyStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPolicyStatus.Items.AddRange(New Object() {"New Business", "Renewal", "Reinstate", "Rewrite", "Cancelled", "Expired", "Prospect", "Quote"})
        Me.cboPolicyStatus.Location = New System.Drawing.Point(370, 311)
        Me.cboPolicyStatus.Name = "cboPolicyStatus"
        Me.cboPolicyStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPolicyStatus.Size = New System.Drawing.Size(201, 22)
        Me.cboPolicyStatus.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.cboPolicyStatus, "Choose Polcy Status")
        '
        'txtPolNum
        '
        Me.txtPolNum.AcceptsReturn = True
        Me.txtPolNum.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtPolNum.BackColor = System.Drawing.Color.White
        Me.txtPolNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPolNum.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPolNum.Location = New System.Drawing.Point(370, 278)
        Me.txtPolNum.MaxLength = 50
        Me.txtPolNum.Name = "txtPolNum"
        Me.txtPolNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPolNum.Size = New System.Drawing.Size(201, 23)
        Me.txtPolNum.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtPolNum, "Policy Number")
        '
        'cboLoc
        '
        Me.cboLoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboLoc.BackColor = System.Drawing.SystemColors.Window
        Me.cboLoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLoc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboLoc.Location = New System.Drawing.Point(370, 393)
        Me.cboLoc.Name = "cboLoc"
        Me.cboLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboLoc.Size = New System.Drawing.Size(201, 22)
        Me.cboLoc.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cboLoc, "Agency Location")
        '
        'cboReference
        '
        Me.cboReference.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboReference.BackColor = System.Drawing.SystemColors.Window
        Me.cboReference.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboReference.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboReference.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboReference.Location = New System.Drawing.Point(370, 366)
        Me.cboReference.Name = "cboReference"
        Me.cboReference.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboReference.Size = New System.Drawing.Size(201, 22)
        Me.cboReference.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cboReference, "Referral Source")
        '
        'cboCov
        '
        Me.cboCov.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboCov.BackColor = System.Drawing.SystemColors.Window
        Me.cboCov.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCov.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCov.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCov.Location = New System.Drawing.Point(370, 341)
        Me.cboCov.Name = "cboCov"
        Me.cboCov.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCov.Size = New System.Drawing.Size(201, 22)
        Me.cboCov.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cboCov, "Describe Coverage")
        '
        'txtAFee
        '
        Me.txtAFee.AcceptsReturn = True
        Me.txtAFee.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtAFee.BackColor = System.Drawing.Color.White
        Me.txtAFee.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAFee.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAFee.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAFee.Location = New System.Drawing.Point(370, 197)
        Me.txtAFee.MaxLength = 0
        Me.txtAFee.Name = "txtAFee"
        Me.txtAFee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAFee.Size = New System.Drawing.Size(201, 23)
        Me.txtAFee.TabIndex = 3
        Me.txtAFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtAFee, "Agency Fee collected")
        '
        'cboAgent
        '
        Me.cboAgent.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboAgent.BackColor = System.Drawing.SystemColors.Window
        Me.cboAgent.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAgent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAgent.Location = New System.Drawing.Point(370, 112)
        Me.cboAgent.Name = "cboAgent"
        Me.cboAgent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAgent.Size = New System.Drawing.Size(201, 22)
        Me.cboAgent.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cboAgent, "Choose an Agent")
        '
        'cboCompany
        '
        Me.cboCompany.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboCompany.BackColor = System.Drawing.SystemColors.Window
        Me.cboCompany.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCompany.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCompany.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCompany.Location = New System.Drawing.Point(370, 87)
        Me.cboCompany.Name = "cboCompany"
        Me.cboCompany.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCompany.Size = New System.Drawing.Size(201, 22)
        Me.cboCompany.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cboCompany, "Choose a company")
        '
        'txtBridgePath
        '
        Me.txtBridgePath.AcceptsReturn = True
        Me.txtBridgePath.BackColor = System.Drawing.Color.White
        Me.txtBridgePath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBridgePath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBridgePath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBridgePath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBridgePath.Location = New System.Drawing.Point(252, 89)
        Me.txtBridgePath.MaxLength = 0
        Me.txtBridgePath.Name = "txtBridgePath"
        Me.txtBridgePath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBridgePath.Size = New System.Drawing.Size(266, 21)
        Me.txtBridgePath.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.txtBridgePath, "Agency Fee collected")
        '
        'txtFName
        '
        Me.txtFName.AcceptsReturn = True
        Me.txtFName.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.txtFName.BackColor = System.Drawing.Color.White
        Me.txtFName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFName.Location = New System.Drawing.Point(230, 315)
        Me.txtFName.MaxLength = 0
        Me.txtFName.Name = "txtFName"
        Me.txtFName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFName.Size = New System.Drawing.Size(169, 20)
        Me.txtFName.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtFName, "Enter ANY part of the policy holder's name to search")
        '
        'txtPolicy
        '
        Me.txtPolicy.AcceptsReturn = True
        Me.txtPolicy.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.txtPolicy.BackColor = System.Drawing.Color.White
        Me.txtPolicy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPolicy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolicy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPolicy.Location = New System.Drawing.Point(230, 339)
        Me.txtPolicy.MaxLength = 0
        Me.txtPolicy.Name = "txtPolicy"
        Me.txtPolicy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPolicy.Size = New System.Drawing.Size(169, 20)
        Me.txtPolicy.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txtPolicy, "Enter ANY part of the policy number to search")
        '
        'txtPremium
        '
        Me.txtPremium.AcceptsReturn = True
        Me.txtPremium.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtPremium.BackColor = System.Drawing.Color.White
        Me.txtPremium.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPremium.Enabled = False
        Me.txtPremium.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPremium.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPremium.Location = New System.Drawing.Point(370, 169)
        Me.txtPremium.MaxLength = 0
        Me.txtPremium.Name = "txtPremium"
        Me.txtPremium.ReadOnly = True
        Me.txtPremium.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPremium.Size = New System.Drawing.Size(201, 23)
        Me.txtPremium.TabIndex = 49
        Me.txtPremium.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPremium, "Premium  collected")
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(254, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(47, 14)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "Premium"
        Me.ToolTip1.SetToolTip(Me.Label5, "Amount of Premium")
        '
        'txtMonPayAmt
        '
        Me.txtMonPayAmt.AcceptsReturn = True
        Me.txtMonPayAmt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtMonPayAmt.BackColor = System.Drawing.Color.White
        Me.txtMonPayAmt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMonPayAmt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMonPayAmt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMonPayAmt.Location = New System.Drawing.Point(370, 247)
        Me.txtMonPayAmt.MaxLength = 0
        Me.txtMonPayAmt.Name = "txtMonPayAmt"
        Me.txtMonPayAmt.ReadOnly = True
        Me.txtMonPayAmt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMonPayAmt.Size = New System.Drawing.Size(201, 23)
        Me.txtMonPayAmt.TabIndex = 51
        Me.txtMonPayAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtMonPayAmt, "Monthly Payment Amount")
        '
        'txtDownPay
        '
        Me.txtDownPay.AcceptsReturn = True
        Me.txtDownPay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtDownPay.BackColor = System.Drawing.Color.White
        Me.txtDownPay.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDownPay.Enabled = False
        Me.txtDownPay.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDownPay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDownPay.Location = New System.Drawing.Point(370, 223)
        Me.txtDownPay.MaxLength = 0
        Me.txtDownPay.Name = "txtDownPay"
        Me.txtDownPay.ReadOnly = True
        Me.txtDownPay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDownPay.Size = New System.Drawing.Size(201, 23)
        Me.txtDownPay.TabIndex = 53
        Me.txtDownPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtDownPay, "Monthly Payment Amount")
        '
        'txtPolicyType
        '
        Me.txtPolicyType.AcceptsReturn = True
        Me.txtPolicyType.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtPolicyType.BackColor = System.Drawing.Color.White
        Me.txtPolicyType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPolicyType.Enabled = False
        Me.txtPolicyType.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolicyType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPolicyType.Location = New System.Drawing.Point(370, 141)
        Me.txtPolicyType.MaxLength = 0
        Me.txtPolicyType.Name = "txtPolicyType"
        Me.txtPolicyType.ReadOnly = True
        Me.txtPolicyType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPolicyType.Size = New System.Drawing.Size(201, 23)
        Me.txtPolicyType.TabIndex = 55
        Me.txtPolicyType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolicyType, "Policy Type")
        '
        'cxtMenu
        '
        Me.cxtMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAllToolStripMenuItem, Me.DeselectAllToolStripMenuItem})
        Me.cxtMenu.Name = "cxtMenu"
        Me.cxtMenu.Size = New System.Drawing.Size(136, 48)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'DeselectAllToolStripMenuItem
        '
        Me.DeselectAllToolStripMenuItem.Name = "DeselectAllToolStripMenuItem"
        Me.DeselectAllToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.DeselectAllToolStripMenuItem.Text = "Deselect All"
        '
        'bar
        '
        Me.bar.Location = New System.Drawing.Point(52, 402)
        Me.bar.Name = "bar"
        Me.bar.Size = New System.Drawing.Size(226, 13)
        Me.bar.TabIndex = 47
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.Location = New System.Drawing.Point(489, 429)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCancel.Size = New System.Drawing.Size(75, 37)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnCommit
        '
        Me.btnCommit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCommit.BackColor = System.Drawing.SystemColors.Control
        Me.btnCommit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCommit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCommit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCommit.Location = New System.Drawing.Point(363, 429)
        Me.btnCommit.Name = "btnCommit"
        Me.btnCommit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCommit.Size = New System.Drawing.Size(75, 37)
        Me.btnCommit.TabIndex = 9
        Me.btnCommit.Text = "Commit"
        Me.btnCommit.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(254, 314)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(69, 14)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Policy Status"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(254, 283)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(75, 14)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Policy Number"
        '
        'lblUploadVerifyInformation
        '
        Me.lblUploadVerifyInformation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblUploadVerifyInformation.AutoSize = True
        Me.lblUploadVerifyInformation.BackColor = System.Drawing.Color.White
        Me.lblUploadVerifyInformation.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUploadVerifyInformation.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblUploadVerifyInformation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUploadVerifyInformation.Location = New System.Drawing.Point(123, 16)
        Me.lblUploadVerifyInformation.Name = "lblUploadVerifyInformation"
        Me.lblUploadVerifyInformation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUploadVerifyInformation.Size = New System.Drawing.Size(226, 15)
        Me.lblUploadVerifyInformation.TabIndex = 36
        Me.lblUploadVerifyInformation.Text = "Please verify the following Information:"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(254, 396)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(89, 14)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Agency Location"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(254, 369)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(65, 14)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Ref. Source"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(254, 344)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(54, 14)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Coverage"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(254, 202)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(66, 14)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Agency Fee"
        '
        'lblCo
        '
        Me.lblCo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCo.AutoSize = True
        Me.lblCo.BackColor = System.Drawing.Color.White
        Me.lblCo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCo.Location = New System.Drawing.Point(254, 90)
        Me.lblCo.Name = "lblCo"
        Me.lblCo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCo.Size = New System.Drawing.Size(52, 14)
        Me.lblCo.TabIndex = 31
        Me.lblCo.Text = "Company"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(254, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(36, 14)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Agent"
        '
        'btnBridgeFromRater
        '
        Me.btnBridgeFromRater.BackColor = System.Drawing.SystemColors.Control
        Me.btnBridgeFromRater.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnBridgeFromRater.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBridgeFromRater.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBridgeFromRater.Location = New System.Drawing.Point(252, 275)
        Me.btnBridgeFromRater.Name = "btnBridgeFromRater"
        Me.btnBridgeFromRater.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnBridgeFromRater.Size = New System.Drawing.Size(216, 37)
        Me.btnBridgeFromRater.TabIndex = 46
        Me.btnBridgeFromRater.Text = "Bridge Data from FSC Rater"
        Me.btnBridgeFromRater.UseVisualStyleBackColor = True
        '
        'btnSaveBridgeDataPath
        '
        Me.btnSaveBridgeDataPath.BackColor = System.Drawing.SystemColors.Control
        Me.btnSaveBridgeDataPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSaveBridgeDataPath.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveBridgeDataPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSaveBridgeDataPath.Location = New System.Drawing.Point(474, 113)
        Me.btnSaveBridgeDataPath.Name = "btnSaveBridgeDataPath"
        Me.btnSaveBridgeDataPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSaveBridgeDataPath.Size = New System.Drawing.Size(75, 37)
        Me.btnSaveBridgeDataPath.TabIndex = 45
        Me.btnSaveBridgeDataPath.Text = "Save"
        Me.btnSaveBridgeDataPath.UseVisualStyleBackColor = True
        '
        'lblRatePath
        '
        Me.lblRatePath.BackColor = System.Drawing.Color.White
        Me.lblRatePath.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRatePath.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRatePath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRatePath.Location = New System.Drawing.Point(249, 71)
        Me.lblRatePath.Name = "lblRatePath"
        Me.lblRatePath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRatePath.Size = New System.Drawing.Size(285, 17)
        Me.lblRatePath.TabIndex = 44
        Me.lblRatePath.Text = "FSC Rater bridged data path:"
        '
        'lblRateNote
        '
        Me.lblRateNote.BackColor = System.Drawing.Color.White
        Me.lblRateNote.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRateNote.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRateNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRateNote.Location = New System.Drawing.Point(253, 173)
        Me.lblRateNote.Name = "lblRateNote"
        Me.lblRateNote.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRateNote.Size = New System.Drawing.Size(296, 65)
        Me.lblRateNote.TabIndex = 43
        Me.lblRateNote.Text = "*Note: Please make sure this path is different from where FSC Rater stores data. " & _
    "InsurancePro will delete files from this folder after bridging data."
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.rgvPendingBridges)
        Me.pnlMain.Controls.Add(Me.lblEmailRequired)
        Me.pnlMain.Controls.Add(Me.lblGridLegendLabel)
        Me.pnlMain.Controls.Add(Me.lblGridColorLegend)
        Me.pnlMain.Controls.Add(Me.btnDelete)
        Me.pnlMain.Controls.Add(Me.btnUpload)
        Me.pnlMain.Controls.Add(Me.btnFind)
        Me.pnlMain.Controls.Add(Me.txtEndDate)
        Me.pnlMain.Controls.Add(Me.txtStartDate)
        Me.pnlMain.Controls.Add(Me.txtFName)
        Me.pnlMain.Controls.Add(Me.txtPolicy)
        Me.pnlMain.Controls.Add(Me.chkDates)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Line3)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.lblMessage)
        Me.pnlMain.Controls.Add(Me.Line4)
        Me.pnlMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnlMain.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnlMain.Size = New System.Drawing.Size(867, 423)
        Me.pnlMain.TabIndex = 0
        '
        'rgvPendingBridges
        '
        Me.rgvPendingBridges.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgvPendingBridges.AutoSizeRows = True
        Me.rgvPendingBridges.BackColor = System.Drawing.Color.White
        Me.rgvPendingBridges.ContextMenuStrip = Me.cxtMenu
        Me.rgvPendingBridges.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvPendingBridges.EnableHotTracking = False
        Me.rgvPendingBridges.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rgvPendingBridges.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvPendingBridges.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvPendingBridges.Location = New System.Drawing.Point(3, 26)
        '
        '
        '
        Me.rgvPendingBridges.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvPendingBridges.MasterGridViewTemplate.AllowColumnReorder = False
        GridViewTextBoxColumn1.FieldAlias = "BridgeID"
        GridViewTextBoxColumn1.FieldName = "BridgeID"
        GridViewTextBoxColumn1.HeaderText = "BridgeID"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.ReadOnly = True
        GridViewTextBoxColumn1.UniqueName = "BridgeID"
        GridViewTextBoxColumn2.FieldAlias = "OriginalID"
        GridViewTextBoxColumn2.FieldName = "OriginalID"
        GridViewTextBoxColumn2.HeaderText = "OriginalID"
        GridViewTextBoxColumn2.IsVisible = False
        GridViewTextBoxColumn2.UniqueName = "OriginalID"
        GridViewCheckBoxColumn1.DataType = GetType(Boolean)
        GridViewCheckBoxColumn1.FieldAlias = "Selected"
        GridViewCheckBoxColumn1.FieldName = "Selected"
        GridViewCheckBoxColumn1.HeaderText = ""
        GridViewCheckBoxColumn1.UniqueName = "Selected"
        GridViewCheckBoxColumn1.Width = 25
        GridViewDateTimeColumn1.DataType = GetType(Date)
        GridViewDateTimeColumn1.FieldAlias = "effectiveDate"
        GridViewDateTimeColumn1.FieldName = "effectiveDate"
        GridViewDateTimeColumn1.FormatString = "{0:d}"
        GridViewDateTimeColumn1.HeaderText = "Eff. Date"
        GridViewDateTimeColumn1.ReadOnly = True
        GridViewDateTimeColumn1.UniqueName = "effectiveDate"
        GridViewDateTimeColumn1.Width = 90
        GridViewTextBoxColumn3.FieldAlias = "clientName"
        GridViewTextBoxColumn3.FieldName = "clientName"
        GridViewTextBoxColumn3.HeaderText = "Client Name"
        GridViewTextBoxColumn3.ReadOnly = True
        GridViewTextBoxColumn3.UniqueName = "clientName"
        GridViewTextBoxColumn3.Width = 130
        GridViewTextBoxColumn4.FieldAlias = "companyName"
        GridViewTextBoxColumn4.FieldName = "companyName"
        GridViewTextBoxColumn4.HeaderText = "Co. Name"
        GridViewTextBoxColumn4.ReadOnly = True
        GridViewTextBoxColumn4.UniqueName = "companyName"
        GridViewTextBoxColumn4.Width = 130
        GridViewTextBoxColumn5.FieldAlias = "policyNumber"
        GridViewTextBoxColumn5.FieldName = "policyNumber"
        GridViewTextBoxColumn5.HeaderText = "Policy #"
        GridViewTextBoxColumn5.ReadOnly = True
        GridViewTextBoxColumn5.UniqueName = "policyNumber"
        GridViewTextBoxColumn5.Width = 110
        GridViewTextBoxColumn6.FieldName = "Email"
        GridViewTextBoxColumn6.HeaderText = "Email"
        GridViewTextBoxColumn6.UniqueName = "Email"
        GridViewTextBoxColumn6.Width = 100
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "Premium"
        GridViewDecimalColumn1.FieldName = "Premium"
        GridViewDecimalColumn1.FormatString = "{0:C}"
        GridViewDecimalColumn1.HeaderText = "Premium"
        GridViewDecimalColumn1.ReadOnly = True
        GridViewDecimalColumn1.ShowUpDownButtons = False
        GridViewDecimalColumn1.UniqueName = "Premium"
        GridViewDecimalColumn1.Width = 90
        GridViewDecimalColumn2.DataType = GetType(Decimal)
        GridViewDecimalColumn2.FieldAlias = "policyFee"
        GridViewDecimalColumn2.FieldName = "policyFee"
        GridViewDecimalColumn2.FormatString = "{0:C}"
        GridViewDecimalColumn2.HeaderText = "Pol. Fee"
        GridViewDecimalColumn2.ReadOnly = True
        GridViewDecimalColumn2.ShowUpDownButtons = False
        GridViewDecimalColumn2.UniqueName = "policyFee"
        GridViewDecimalColumn2.Width = 65
        GridViewTextBoxColumn7.FieldAlias = "OriginalStatus"
        GridViewTextBoxColumn7.FieldName = "OriginalStatus"
        GridViewTextBoxColumn7.HeaderText = "OriginalStatus"
        GridViewTextBoxColumn7.IsVisible = False
        GridViewTextBoxColumn7.UniqueName = "OriginalStatus"
        GridViewTextBoxColumn8.FieldAlias = "Referral"
        GridViewTextBoxColumn8.FieldName = "Referral"
        GridViewTextBoxColumn8.HeaderText = "Reference Source"
        GridViewTextBoxColumn8.IsVisible = False
        GridViewTextBoxColumn8.UniqueName = "Referral"
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewCheckBoxColumn1)
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn1)
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn5)
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn6)
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn2)
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn7)
        Me.rgvPendingBridges.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn8)
        Me.rgvPendingBridges.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvPendingBridges.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvPendingBridges.Name = "rgvPendingBridges"
        Me.rgvPendingBridges.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvPendingBridges.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvPendingBridges.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvPendingBridges.ShowGroupPanel = False
        Me.rgvPendingBridges.Size = New System.Drawing.Size(861, 257)
        Me.rgvPendingBridges.TabIndex = 86
        Me.rgvPendingBridges.Text = "radGridViewPreview"
        CType(Me.rgvPendingBridges.GetChildAt(0), Telerik.WinControls.UI.GridTableElement).EnableHotTracking = False
        CType(Me.rgvPendingBridges.GetChildAt(0), Telerik.WinControls.UI.GridTableElement).TableHeaderHeight = 24
        CType(Me.rgvPendingBridges.GetChildAt(0), Telerik.WinControls.UI.GridTableElement).GroupHeaderHeight = 24
        CType(Me.rgvPendingBridges.GetChildAt(0), Telerik.WinControls.UI.GridTableElement).RowHeight = 24
        CType(Me.rgvPendingBridges.GetChildAt(0), Telerik.WinControls.RadItem).Text = ""
        CType(Me.rgvPendingBridges.GetChildAt(0), Telerik.WinControls.RadElement).Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        '
        'lblEmailRequired
        '
        Me.lblEmailRequired.AutoSize = True
        Me.lblEmailRequired.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailRequired.ForeColor = System.Drawing.Color.Red
        Me.lblEmailRequired.Location = New System.Drawing.Point(20, 286)
        Me.lblEmailRequired.Name = "lblEmailRequired"
        Me.lblEmailRequired.Size = New System.Drawing.Size(394, 16)
        Me.lblEmailRequired.TabIndex = 89
        Me.lblEmailRequired.Text = "Highlighted rows indicate that an Email address is required"
        Me.lblEmailRequired.Visible = False
        '
        'lblGridLegendLabel
        '
        Me.lblGridLegendLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGridLegendLabel.AutoSize = True
        Me.lblGridLegendLabel.Location = New System.Drawing.Point(567, 286)
        Me.lblGridLegendLabel.Name = "lblGridLegendLabel"
        Me.lblGridLegendLabel.Size = New System.Drawing.Size(46, 14)
        Me.lblGridLegendLabel.TabIndex = 88
        Me.lblGridLegendLabel.Text = "Legend:"
        '
        'lblGridColorLegend
        '
        Me.lblGridColorLegend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGridColorLegend.AutoSize = True
        Me.lblGridColorLegend.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.lblGridColorLegend.ForeColor = System.Drawing.Color.Black
        Me.lblGridColorLegend.Location = New System.Drawing.Point(616, 286)
        Me.lblGridColorLegend.Margin = New System.Windows.Forms.Padding(0)
        Me.lblGridColorLegend.Name = "lblGridColorLegend"
        Me.lblGridColorLegend.Size = New System.Drawing.Size(245, 14)
        Me.lblGridColorLegend.TabIndex = 87
        Me.lblGridColorLegend.Text = "Bridges That Can Update a Policy in InsurancePro"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnDelete.Location = New System.Drawing.Point(659, 375)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 37)
        Me.btnDelete.TabIndex = 83
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnUpload
        '
        Me.btnUpload.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnUpload.Location = New System.Drawing.Point(573, 375)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(75, 37)
        Me.btnUpload.TabIndex = 82
        Me.btnUpload.Text = "Upload"
        Me.btnUpload.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnFind.Location = New System.Drawing.Point(659, 319)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 37)
        Me.btnFind.TabIndex = 81
        Me.btnFind.Text = "Find"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'txtEndDate
        '
        Me.txtEndDate.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.txtEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtEndDate.Location = New System.Drawing.Point(559, 339)
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.Size = New System.Drawing.Size(88, 20)
        Me.txtEndDate.TabIndex = 80
        '
        'txtStartDate
        '
        Me.txtStartDate.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.txtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtStartDate.Location = New System.Drawing.Point(439, 339)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Size = New System.Drawing.Size(88, 20)
        Me.txtStartDate.TabIndex = 80
        '
        'chkDates
        '
        Me.chkDates.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.chkDates.BackColor = System.Drawing.Color.White
        Me.chkDates.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDates.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDates.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDates.Location = New System.Drawing.Point(440, 318)
        Me.chkDates.Name = "chkDates"
        Me.chkDates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDates.Size = New System.Drawing.Size(207, 16)
        Me.chkDates.TabIndex = 4
        Me.chkDates.Text = "Find all clients between dates:"
        Me.chkDates.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(0, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(343, 17)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "The following Policies are available for Uploading in to InsurancePro:"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(133, 318)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 17)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Name"
        '
        'Line3
        '
        Me.Line3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(136, 366)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(598, 1)
        Me.Line3.TabIndex = 51
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(133, 342)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(97, 17)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Policy Number"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(533, 342)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(25, 14)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "and"
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblMessage.BackColor = System.Drawing.Color.White
        Me.lblMessage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMessage.Location = New System.Drawing.Point(133, 386)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage.Size = New System.Drawing.Size(434, 17)
        Me.lblMessage.TabIndex = 8
        Me.lblMessage.Text = "Message"
        '
        'Line4
        '
        Me.Line4.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(136, 310)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(598, 1)
        Me.Line4.TabIndex = 57
        '
        'pnlRaterConfig
        '
        Me.pnlRaterConfig.Controls.Add(Me.btnSelectPath)
        Me.pnlRaterConfig.Controls.Add(Me.btnRaterDone)
        Me.pnlRaterConfig.Controls.Add(Me.lblRateNote)
        Me.pnlRaterConfig.Controls.Add(Me.btnBridgeFromRater)
        Me.pnlRaterConfig.Controls.Add(Me.btnSaveBridgeDataPath)
        Me.pnlRaterConfig.Controls.Add(Me.lblRatePath)
        Me.pnlRaterConfig.Controls.Add(Me.txtBridgePath)
        Me.pnlRaterConfig.Location = New System.Drawing.Point(0, 0)
        Me.pnlRaterConfig.Name = "pnlRaterConfig"
        Me.pnlRaterConfig.Size = New System.Drawing.Size(691, 423)
        Me.pnlRaterConfig.TabIndex = 91
        '
        'btnSelectPath
        '
        Me.btnSelectPath.Location = New System.Drawing.Point(522, 89)
        Me.btnSelectPath.Name = "btnSelectPath"
        Me.btnSelectPath.Size = New System.Drawing.Size(27, 21)
        Me.btnSelectPath.TabIndex = 84
        Me.btnSelectPath.Text = "..."
        Me.btnSelectPath.UseVisualStyleBackColor = True
        '
        'btnRaterDone
        '
        Me.btnRaterDone.Location = New System.Drawing.Point(474, 275)
        Me.btnRaterDone.Name = "btnRaterDone"
        Me.btnRaterDone.Size = New System.Drawing.Size(75, 37)
        Me.btnRaterDone.TabIndex = 83
        Me.btnRaterDone.Text = "Done"
        Me.btnRaterDone.UseVisualStyleBackColor = True
        '
        'pnlLoadFromFile
        '
        Me.pnlLoadFromFile.Controls.Add(Me.lblSelectSourceLFF)
        Me.pnlLoadFromFile.Controls.Add(Me.cboSourceSelect)
        Me.pnlLoadFromFile.Controls.Add(Me.btnOKLFF)
        Me.pnlLoadFromFile.Controls.Add(Me.btnCancelLFF)
        Me.pnlLoadFromFile.Location = New System.Drawing.Point(5000, 5000)
        Me.pnlLoadFromFile.Name = "pnlLoadFromFile"
        Me.pnlLoadFromFile.Size = New System.Drawing.Size(676, 413)
        Me.pnlLoadFromFile.TabIndex = 85
        '
        'lblSelectSourceLFF
        '
        Me.lblSelectSourceLFF.AutoSize = True
        Me.lblSelectSourceLFF.Location = New System.Drawing.Point(269, 167)
        Me.lblSelectSourceLFF.Name = "lblSelectSourceLFF"
        Me.lblSelectSourceLFF.Size = New System.Drawing.Size(164, 13)
        Me.lblSelectSourceLFF.TabIndex = 89
        Me.lblSelectSourceLFF.Text = "Select Source and Click OK"
        '
        'cboSourceSelect
        '
        Me.cboSourceSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSourceSelect.FormattingEnabled = True
        Me.cboSourceSelect.Location = New System.Drawing.Point(203, 194)
        Me.cboSourceSelect.Name = "cboSourceSelect"
        Me.cboSourceSelect.Size = New System.Drawing.Size(271, 21)
        Me.cboSourceSelect.TabIndex = 88
        '
        'btnOKLFF
        '
        Me.btnOKLFF.Location = New System.Drawing.Point(257, 230)
        Me.btnOKLFF.Name = "btnOKLFF"
        Me.btnOKLFF.Size = New System.Drawing.Size(75, 37)
        Me.btnOKLFF.TabIndex = 87
        Me.btnOKLFF.Text = "OK"
        Me.btnOKLFF.UseVisualStyleBackColor = True
        '
        'btnCancelLFF
        '
        Me.btnCancelLFF.Location = New System.Drawing.Point(344, 230)
        Me.btnCancelLFF.Name = "btnCancelLFF"
        Me.btnCancelLFF.Size = New System.Drawing.Size(75, 37)
        Me.btnCancelLFF.TabIndex = 86
        Me.btnCancelLFF.Text = "Cancel"
        Me.btnCancelLFF.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.BridgeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(879, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FSCBridgeToolStripMenuItem, Me.AccuAutoBridgeToolStripMenuItem, Me.EZLynxBridgeToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'FSCBridgeToolStripMenuItem
        '
        Me.FSCBridgeToolStripMenuItem.Image = My.Resources.Resources.applications
        Me.FSCBridgeToolStripMenuItem.Name = "FSCBridgeToolStripMenuItem"
        Me.FSCBridgeToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.FSCBridgeToolStripMenuItem.Text = "FSC Bridge"
        '
        'AccuAutoBridgeToolStripMenuItem
        '
        Me.AccuAutoBridgeToolStripMenuItem.Image = My.Resources.Resources.applications
        Me.AccuAutoBridgeToolStripMenuItem.Name = "AccuAutoBridgeToolStripMenuItem"
        Me.AccuAutoBridgeToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.AccuAutoBridgeToolStripMenuItem.Text = "Accu-Auto Bridge"
        '
        'EZLynxBridgeToolStripMenuItem
        '
        Me.EZLynxBridgeToolStripMenuItem.Image = My.Resources.Resources.applications
        Me.EZLynxBridgeToolStripMenuItem.Name = "EZLynxBridgeToolStripMenuItem"
        Me.EZLynxBridgeToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.EZLynxBridgeToolStripMenuItem.Text = "EZLynx Bridge"
        '
        'BridgeToolStripMenuItem
        '
        Me.BridgeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadFromFileToolStripMenuItem})
        Me.BridgeToolStripMenuItem.Name = "BridgeToolStripMenuItem"
        Me.BridgeToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.BridgeToolStripMenuItem.Text = "Bridge"
        '
        'LoadFromFileToolStripMenuItem
        '
        Me.LoadFromFileToolStripMenuItem.Image = My.Resources.Resources.document
        Me.LoadFromFileToolStripMenuItem.Name = "LoadFromFileToolStripMenuItem"
        Me.LoadFromFileToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadFromFileToolStripMenuItem.Text = "Load From File"
        '
        'pnlUpload
        '
        Me.pnlUpload.Controls.Add(Me.lblEmailReq)
        Me.pnlUpload.Controls.Add(Me.lblRequiredFields)
        Me.pnlUpload.Controls.Add(Me.txtPolicyType)
        Me.pnlUpload.Controls.Add(Me.Label11)
        Me.pnlUpload.Controls.Add(Me.txtDownPay)
        Me.pnlUpload.Controls.Add(Me.Label10)
        Me.pnlUpload.Controls.Add(Me.txtMonPayAmt)
        Me.pnlUpload.Controls.Add(Me.Label7)
        Me.pnlUpload.Controls.Add(Me.txtPremium)
        Me.pnlUpload.Controls.Add(Me.Label5)
        Me.pnlUpload.Controls.Add(Me.cboLoc)
        Me.pnlUpload.Controls.Add(Me.chkOverwrite)
        Me.pnlUpload.Controls.Add(Me.btnCancel)
        Me.pnlUpload.Controls.Add(Me.Label15)
        Me.pnlUpload.Controls.Add(Me.cboPolicyStatus)
        Me.pnlUpload.Controls.Add(Me.Label3)
        Me.pnlUpload.Controls.Add(Me.btnCommit)
        Me.pnlUpload.Controls.Add(Me.lblCo)
        Me.pnlUpload.Controls.Add(Me.txtPolNum)
        Me.pnlUpload.Controls.Add(Me.Label13)
        Me.pnlUpload.Controls.Add(Me.Label14)
        Me.pnlUpload.Controls.Add(Me.cboReference)
        Me.pnlUpload.Controls.Add(Me.Label16)
        Me.pnlUpload.Controls.Add(Me.cboCov)
        Me.pnlUpload.Controls.Add(Me.lblUploadVerifyInformation)
        Me.pnlUpload.Controls.Add(Me.txtAFee)
        Me.pnlUpload.Controls.Add(Me.Label8)
        Me.pnlUpload.Controls.Add(Me.cboAgent)
        Me.pnlUpload.Controls.Add(Me.Label9)
        Me.pnlUpload.Controls.Add(Me.cboCompany)
        Me.pnlUpload.Location = New System.Drawing.Point(0, 24)
        Me.pnlUpload.Name = "pnlUpload"
        Me.pnlUpload.Size = New System.Drawing.Size(879, 538)
        Me.pnlUpload.TabIndex = 0
        '
        'lblEmailReq
        '
        Me.lblEmailReq.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblEmailReq.AutoSize = True
        Me.lblEmailReq.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailReq.ForeColor = System.Drawing.Color.Red
        Me.lblEmailReq.Location = New System.Drawing.Point(349, 348)
        Me.lblEmailReq.Name = "lblEmailReq"
        Me.lblEmailReq.Size = New System.Drawing.Size(15, 19)
        Me.lblEmailReq.TabIndex = 154
        Me.lblEmailReq.Text = "*"
        '
        'lblRequiredFields
        '
        Me.lblRequiredFields.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblRequiredFields.AutoSize = True
        Me.lblRequiredFields.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRequiredFields.ForeColor = System.Drawing.Color.Red
        Me.lblRequiredFields.Location = New System.Drawing.Point(355, 476)
        Me.lblRequiredFields.Name = "lblRequiredFields"
        Me.lblRequiredFields.Size = New System.Drawing.Size(216, 14)
        Me.lblRequiredFields.TabIndex = 153
        Me.lblRequiredFields.Text = "* This has been set as a required field"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(254, 146)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(59, 14)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "Policy type"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(254, 227)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(80, 14)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Down Payment"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(254, 251)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(82, 14)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Montly Payment"
        '
        'chkOverwrite
        '
        Me.chkOverwrite.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkOverwrite.AutoSize = True
        Me.chkOverwrite.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkOverwrite.Location = New System.Drawing.Point(298, 36)
        Me.chkOverwrite.Name = "chkOverwrite"
        Me.chkOverwrite.Size = New System.Drawing.Size(181, 19)
        Me.chkOverwrite.TabIndex = 0
        Me.chkOverwrite.Text = "Overwrite originating policy"
        Me.chkOverwrite.UseVisualStyleBackColor = True
        '
        'pnlProcessing
        '
        Me.pnlProcessing.Controls.Add(Me.lblProcessing)
        Me.pnlProcessing.Controls.Add(Me.picProcessing)
        Me.pnlProcessing.Location = New System.Drawing.Point(5000, 5000)
        Me.pnlProcessing.Name = "pnlProcessing"
        Me.pnlProcessing.Size = New System.Drawing.Size(381, 287)
        Me.pnlProcessing.TabIndex = 93
        '
        'lblProcessing
        '
        Me.lblProcessing.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblProcessing.AutoSize = True
        Me.lblProcessing.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblProcessing.Location = New System.Drawing.Point(143, 177)
        Me.lblProcessing.Name = "lblProcessing"
        Me.lblProcessing.Size = New System.Drawing.Size(95, 14)
        Me.lblProcessing.TabIndex = 1
        Me.lblProcessing.Text = "Processing Bridge"
        '
        'picProcessing
        '
        Me.picProcessing.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picProcessing.Image = My.Resources.Resources.Loading
        Me.picProcessing.Location = New System.Drawing.Point(165, 96)
        Me.picProcessing.Name = "picProcessing"
        Me.picProcessing.Size = New System.Drawing.Size(50, 50)
        Me.picProcessing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picProcessing.TabIndex = 0
        Me.picProcessing.TabStop = False
        '
        'frmBridge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(879, 588)
        Me.Controls.Add(Me.pnlUpload)
        Me.Controls.Add(Me.pnlLoadFromFile)
        Me.Controls.Add(Me.pnlProcessing)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.bar)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pnlRaterConfig)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 20)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(680, 460)
        Me.Name = "frmBridge"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Transfer from Rater"
        Me.cxtMenu.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.rgvPendingBridges.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvPendingBridges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRaterConfig.ResumeLayout(False)
        Me.pnlRaterConfig.PerformLayout()
        Me.pnlLoadFromFile.ResumeLayout(False)
        Me.pnlLoadFromFile.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlUpload.ResumeLayout(False)
        Me.pnlUpload.PerformLayout()
        Me.pnlProcessing.ResumeLayout(False)
        Me.pnlProcessing.PerformLayout()
        CType(Me.picProcessing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
