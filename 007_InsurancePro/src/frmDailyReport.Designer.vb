Partial Class frmDailyReport
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtChk = New System.Windows.Forms.TextBox
		Me.txtCredit = New System.Windows.Forms.TextBox
		Me.txtCash = New System.Windows.Forms.TextBox
		Me.txtCashc = New System.Windows.Forms.TextBox
		Me.txtCredc = New System.Windows.Forms.TextBox
		Me.txtChkc = New System.Windows.Forms.TextBox
		Me.lblCheckTotal = New System.Windows.Forms.TextBox
		Me.cboLocCan = New System.Windows.Forms.ComboBox
		Me.cboCanType = New System.Windows.Forms.ComboBox
		Me.cboCanSort = New System.Windows.Forms.ComboBox
		Me.txtCanPol = New System.Windows.Forms.TextBox
		Me.txtCanFee = New System.Windows.Forms.TextBox
		Me.txtCanCom = New System.Windows.Forms.TextBox
		Me.cboLocExp = New System.Windows.Forms.ComboBox
		Me.txtExpComm = New System.Windows.Forms.TextBox
		Me.cboExpType = New System.Windows.Forms.ComboBox
		Me.txtExpPol = New System.Windows.Forms.TextBox
		Me.txtExpPre = New System.Windows.Forms.TextBox
		Me.cboLocNew = New System.Windows.Forms.ComboBox
		Me.txtComm = New System.Windows.Forms.TextBox
		Me.txtFee = New System.Windows.Forms.TextBox
		Me.txtPolicies = New System.Windows.Forms.TextBox
		Me.cboSort = New System.Windows.Forms.ComboBox
		Me.cboType = New System.Windows.Forms.ComboBox
		Me.cboLocRen = New System.Windows.Forms.ComboBox
		Me.cboRenType = New System.Windows.Forms.ComboBox
		Me.cboRenSort = New System.Windows.Forms.ComboBox
		Me.txtRenPol = New System.Windows.Forms.TextBox
		Me.txtRenFee = New System.Windows.Forms.TextBox
		Me.txtRenCom = New System.Windows.Forms.TextBox
		Me.txtCreditToComp = New System.Windows.Forms.TextBox
		Me.txtTotalOther = New System.Windows.Forms.TextBox
		Me.txtCCtoCompC = New System.Windows.Forms.TextBox
		Me.txtTotalOtherC = New System.Windows.Forms.TextBox
		Me.txtChecktoCompany = New System.Windows.Forms.TextBox
		Me.txtChkToCompC = New System.Windows.Forms.TextBox
		Me.txtEFTC = New System.Windows.Forms.TextBox
		Me.txtEFT = New System.Windows.Forms.TextBox
		Me.Frame = New System.Windows.Forms.Panel
		Me.fraTrans_Payments = New System.Windows.Forms.GroupBox
		Me.Label50 = New System.Windows.Forms.Label
		Me.Label49 = New System.Windows.Forms.Label
		Me.lblPaymentsNoPaymentsFound = New System.Windows.Forms.Label
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.rgvPayments = New Telerik.WinControls.UI.RadGridView
		Me.cboSortPmts = New System.Windows.Forms.ComboBox
		Me.cboMethod = New System.Windows.Forms.ComboBox
		Me.cboCo = New System.Windows.Forms.ComboBox
		Me.cboBank = New System.Windows.Forms.ComboBox
		Me.cboAgent = New System.Windows.Forms.ComboBox
		Me.cboLoc = New System.Windows.Forms.ComboBox
		Me.Label47 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Line4 = New System.Windows.Forms.Label
		Me.Shape1 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.lblTotal = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.lblTot = New System.Windows.Forms.Label
		Me.lblBal = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.fraTrans_Renewals = New System.Windows.Forms.GroupBox
		Me.lblRenewalsNoPoliciesFound = New System.Windows.Forms.Label
		Me.rgvRenewals = New Telerik.WinControls.UI.RadGridView
		Me._lblLoc_1 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.fraTrans_Expirations = New System.Windows.Forms.GroupBox
		Me.cboExpSort = New System.Windows.Forms.ComboBox
		Me.lblExpirationsNoPoliciesFound = New System.Windows.Forms.Label
		Me.rgvExpirations = New Telerik.WinControls.UI.RadGridView
		Me._lblLoc_3 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.fraTrans_Withdrawals = New System.Windows.Forms.GroupBox
		Me.lblWithdrawalsNoWithdrawalsFound = New System.Windows.Forms.Label
		Me.rgvWithdrawals = New Telerik.WinControls.UI.RadGridView
		Me.cboBankCheck = New System.Windows.Forms.ComboBox
		Me.cboAccounts = New System.Windows.Forms.ComboBox
		Me.Label46 = New System.Windows.Forms.Label
		Me.lblFindBank = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.lblOrdDate = New System.Windows.Forms.Label
		Me.lblOrdCheck = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.lbl = New System.Windows.Forms.Label
		Me.fraTrans_Cancellations = New System.Windows.Forms.GroupBox
		Me.rgvCancellations = New Telerik.WinControls.UI.RadGridView
		Me.lblCancellationsNoPoliciesFound = New System.Windows.Forms.Label
		Me._lblLoc_2 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.fraTrans_NewPolicies = New System.Windows.Forms.GroupBox
		Me.lblNewPoliciesNoPoliciesFound = New System.Windows.Forms.Label
		Me.rgvNewPolicies = New Telerik.WinControls.UI.RadGridView
		Me._lblLoc_0 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.txtTill = New System.Windows.Forms.DateTimePicker
		Me.txtDate = New System.Windows.Forms.DateTimePicker
		Me._optDaily_0 = New System.Windows.Forms.RadioButton
		Me._optDaily_1 = New System.Windows.Forms.RadioButton
		Me.lblNext = New System.Windows.Forms.Label
		Me.lblMsg = New System.Windows.Forms.Label
		Me.lblFind = New System.Windows.Forms.Label
		Me.lblPrint = New System.Windows.Forms.Label
		Me.Line5 = New System.Windows.Forms.Label
		Me.Line6 = New System.Windows.Forms.Label
		Me.Line7 = New System.Windows.Forms.Label
		Me.Line8 = New System.Windows.Forms.Label
		Me.Line9 = New System.Windows.Forms.Label
		Me.Line10 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.lblTo = New System.Windows.Forms.Label
		Me.lblTab_Renewals = New System.Windows.Forms.Label
		Me.lblTab_Cancellations = New System.Windows.Forms.Label
		Me.lblTab_Expirations = New System.Windows.Forms.Label
		Me.lblTab_Payments = New System.Windows.Forms.Label
		Me.lblNextDate = New System.Windows.Forms.Label
		Me.lblPrevDate = New System.Windows.Forms.Label
		Me.Line2 = New System.Windows.Forms.Label
		Me.lblTab_Withdrawals = New System.Windows.Forms.Label
		Me.lblTab_NewPolicies = New System.Windows.Forms.Label
		Me.fraPrint = New System.Windows.Forms.GroupBox
		Me.Label37 = New System.Windows.Forms.Label
		Me.lblLoc = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblTab = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.optDaily = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.IFormAlphaColor1 = New iFormControls.iFormAlphaColor()
		Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
		Me.TitleBar1 = New InsurancePro.TitleBar()
		Me.Frame.SuspendLayout()
		Me.fraTrans_Payments.SuspendLayout()
		CType(Me.rgvPayments, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.rgvPayments.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraTrans_Renewals.SuspendLayout()
		CType(Me.rgvRenewals, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.rgvRenewals.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraTrans_Expirations.SuspendLayout()
		CType(Me.rgvExpirations, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.rgvExpirations.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraTrans_Withdrawals.SuspendLayout()
		CType(Me.rgvWithdrawals, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.rgvWithdrawals.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraTrans_Cancellations.SuspendLayout()
		CType(Me.rgvCancellations, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.rgvCancellations.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraTrans_NewPolicies.SuspendLayout()
		CType(Me.rgvNewPolicies, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.rgvNewPolicies.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraPrint.SuspendLayout()
		CType(Me.lblLoc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTab, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optDaily, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SplitContainer1.Panel1.SuspendLayout()
		Me.SplitContainer1.Panel2.SuspendLayout()
		Me.SplitContainer1.SuspendLayout()
		Me.SuspendLayout()
		'
		'txtChk
		'
		Me.txtChk.AcceptsReturn = True
		Me.txtChk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtChk.BackColor = System.Drawing.Color.White
		Me.txtChk.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtChk.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtChk.Enabled = False
		Me.txtChk.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtChk.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtChk.Location = New System.Drawing.Point(198, 455)
		Me.txtChk.MaxLength = 0
		Me.txtChk.Name = "txtChk"
		Me.txtChk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtChk.Size = New System.Drawing.Size(81, 14)
		Me.txtChk.TabIndex = 15
		Me.txtChk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtChk, "Input area")
		'
		'txtCredit
		'
		Me.txtCredit.AcceptsReturn = True
		Me.txtCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtCredit.BackColor = System.Drawing.Color.White
		Me.txtCredit.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtCredit.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCredit.Enabled = False
		Me.txtCredit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCredit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCredit.Location = New System.Drawing.Point(198, 471)
		Me.txtCredit.MaxLength = 0
		Me.txtCredit.Name = "txtCredit"
		Me.txtCredit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCredit.Size = New System.Drawing.Size(81, 14)
		Me.txtCredit.TabIndex = 14
		Me.txtCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtCredit, "Input area")
		'
		'txtCash
		'
		Me.txtCash.AcceptsReturn = True
		Me.txtCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtCash.BackColor = System.Drawing.Color.White
		Me.txtCash.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtCash.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCash.Enabled = False
		Me.txtCash.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCash.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCash.Location = New System.Drawing.Point(198, 442)
		Me.txtCash.MaxLength = 0
		Me.txtCash.Name = "txtCash"
		Me.txtCash.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCash.Size = New System.Drawing.Size(81, 14)
		Me.txtCash.TabIndex = 13
		Me.txtCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtCash, "Input area")
		'
		'txtCashc
		'
		Me.txtCashc.AcceptsReturn = True
		Me.txtCashc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtCashc.BackColor = System.Drawing.Color.White
		Me.txtCashc.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtCashc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCashc.Enabled = False
		Me.txtCashc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCashc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCashc.Location = New System.Drawing.Point(282, 442)
		Me.txtCashc.MaxLength = 0
		Me.txtCashc.Name = "txtCashc"
		Me.txtCashc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCashc.Size = New System.Drawing.Size(52, 14)
		Me.txtCashc.TabIndex = 10
		Me.txtCashc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.txtCashc, "Input area")
		'
		'txtCredc
		'
		Me.txtCredc.AcceptsReturn = True
		Me.txtCredc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtCredc.BackColor = System.Drawing.Color.White
		Me.txtCredc.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtCredc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCredc.Enabled = False
		Me.txtCredc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCredc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCredc.Location = New System.Drawing.Point(282, 470)
		Me.txtCredc.MaxLength = 0
		Me.txtCredc.Name = "txtCredc"
		Me.txtCredc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCredc.Size = New System.Drawing.Size(53, 14)
		Me.txtCredc.TabIndex = 9
		Me.txtCredc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.txtCredc, "Input area")
		'
		'txtChkc
		'
		Me.txtChkc.AcceptsReturn = True
		Me.txtChkc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtChkc.BackColor = System.Drawing.Color.White
		Me.txtChkc.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtChkc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtChkc.Enabled = False
		Me.txtChkc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtChkc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtChkc.Location = New System.Drawing.Point(282, 454)
		Me.txtChkc.MaxLength = 0
		Me.txtChkc.Name = "txtChkc"
		Me.txtChkc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtChkc.Size = New System.Drawing.Size(52, 14)
		Me.txtChkc.TabIndex = 8
		Me.txtChkc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.txtChkc, "Input area")
		'
		'lblCheckTotal
		'
		Me.lblCheckTotal.AcceptsReturn = True
		Me.lblCheckTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblCheckTotal.BackColor = System.Drawing.Color.White
		Me.lblCheckTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblCheckTotal.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.lblCheckTotal.Enabled = False
		Me.lblCheckTotal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCheckTotal.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblCheckTotal.Location = New System.Drawing.Point(487, 462)
		Me.lblCheckTotal.MaxLength = 0
		Me.lblCheckTotal.Name = "lblCheckTotal"
		Me.lblCheckTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCheckTotal.Size = New System.Drawing.Size(113, 14)
		Me.lblCheckTotal.TabIndex = 117
		Me.lblCheckTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.lblCheckTotal, "Input area")
		'
		'cboLocCan
		'
		Me.cboLocCan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboLocCan.BackColor = System.Drawing.Color.White
		Me.cboLocCan.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboLocCan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboLocCan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboLocCan.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboLocCan.Items.AddRange(New Object() {"All", "Auto", "Commercial", "Health", "Home Owner", "Life", "Other"})
		Me.cboLocCan.Location = New System.Drawing.Point(405, 487)
		Me.cboLocCan.Name = "cboLocCan"
		Me.cboLocCan.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboLocCan.Size = New System.Drawing.Size(161, 22)
		Me.cboLocCan.TabIndex = 123
		Me.ToolTip1.SetToolTip(Me.cboLocCan, "Choose Location")
		'
		'cboCanType
		'
		Me.cboCanType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboCanType.BackColor = System.Drawing.Color.White
		Me.cboCanType.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboCanType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCanType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboCanType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboCanType.Items.AddRange(New Object() {"All", "Auto", "Commercial", "Health", "Home Owner", "Life", "Other"})
		Me.cboCanType.Location = New System.Drawing.Point(405, 460)
		Me.cboCanType.Name = "cboCanType"
		Me.cboCanType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboCanType.Size = New System.Drawing.Size(161, 22)
		Me.cboCanType.TabIndex = 46
		Me.ToolTip1.SetToolTip(Me.cboCanType, "Choose Policy Type")
		'
		'cboCanSort
		'
		Me.cboCanSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboCanSort.BackColor = System.Drawing.Color.White
		Me.cboCanSort.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboCanSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCanSort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboCanSort.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboCanSort.Items.AddRange(New Object() {"Effective Date", "Client Name", "Company", "Premium", "Commission", "Policy Type"})
		Me.cboCanSort.Location = New System.Drawing.Point(406, 510)
		Me.cboCanSort.Name = "cboCanSort"
		Me.cboCanSort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboCanSort.Size = New System.Drawing.Size(161, 22)
		Me.cboCanSort.TabIndex = 45
		Me.ToolTip1.SetToolTip(Me.cboCanSort, "Choose Sort by")
		Me.cboCanSort.Visible = False
		'
		'txtCanPol
		'
		Me.txtCanPol.AcceptsReturn = True
		Me.txtCanPol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtCanPol.BackColor = System.Drawing.Color.White
		Me.txtCanPol.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtCanPol.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCanPol.Enabled = False
		Me.txtCanPol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCanPol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCanPol.Location = New System.Drawing.Point(206, 476)
		Me.txtCanPol.MaxLength = 0
		Me.txtCanPol.Name = "txtCanPol"
		Me.txtCanPol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCanPol.Size = New System.Drawing.Size(81, 14)
		Me.txtCanPol.TabIndex = 44
		Me.txtCanPol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtCanPol, "Input area")
		'
		'txtCanFee
		'
		Me.txtCanFee.AcceptsReturn = True
		Me.txtCanFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtCanFee.BackColor = System.Drawing.Color.White
		Me.txtCanFee.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtCanFee.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCanFee.Enabled = False
		Me.txtCanFee.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCanFee.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCanFee.Location = New System.Drawing.Point(206, 492)
		Me.txtCanFee.MaxLength = 0
		Me.txtCanFee.Name = "txtCanFee"
		Me.txtCanFee.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCanFee.Size = New System.Drawing.Size(81, 14)
		Me.txtCanFee.TabIndex = 43
		Me.txtCanFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtCanFee, "Input area")
		'
		'txtCanCom
		'
		Me.txtCanCom.AcceptsReturn = True
		Me.txtCanCom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtCanCom.BackColor = System.Drawing.Color.White
		Me.txtCanCom.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtCanCom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCanCom.Enabled = False
		Me.txtCanCom.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCanCom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCanCom.Location = New System.Drawing.Point(198, 508)
		Me.txtCanCom.MaxLength = 0
		Me.txtCanCom.Name = "txtCanCom"
		Me.txtCanCom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCanCom.Size = New System.Drawing.Size(81, 14)
		Me.txtCanCom.TabIndex = 42
		Me.txtCanCom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtCanCom, "Input area")
		Me.txtCanCom.Visible = False
		'
		'cboLocExp
		'
		Me.cboLocExp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboLocExp.BackColor = System.Drawing.Color.White
		Me.cboLocExp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboLocExp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboLocExp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboLocExp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboLocExp.Items.AddRange(New Object() {"All", "Auto", "Commercial", "Health", "Home Owner", "Life", "Other"})
		Me.cboLocExp.Location = New System.Drawing.Point(407, 486)
		Me.cboLocExp.Name = "cboLocExp"
		Me.cboLocExp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboLocExp.Size = New System.Drawing.Size(161, 22)
		Me.cboLocExp.TabIndex = 125
		Me.ToolTip1.SetToolTip(Me.cboLocExp, "Choose Location")
		'
		'txtExpComm
		'
		Me.txtExpComm.AcceptsReturn = True
		Me.txtExpComm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtExpComm.BackColor = System.Drawing.Color.White
		Me.txtExpComm.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtExpComm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtExpComm.Enabled = False
		Me.txtExpComm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtExpComm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtExpComm.Location = New System.Drawing.Point(199, 508)
		Me.txtExpComm.MaxLength = 0
		Me.txtExpComm.Name = "txtExpComm"
		Me.txtExpComm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtExpComm.Size = New System.Drawing.Size(81, 14)
		Me.txtExpComm.TabIndex = 34
		Me.txtExpComm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtExpComm, "Input area")
		'
		'cboExpType
		'
		Me.cboExpType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboExpType.BackColor = System.Drawing.Color.White
		Me.cboExpType.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboExpType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboExpType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboExpType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboExpType.Items.AddRange(New Object() {"All", "Auto", "Commercial", "Health", "Home Owner", "Life", "Other"})
		Me.cboExpType.Location = New System.Drawing.Point(406, 460)
		Me.cboExpType.Name = "cboExpType"
		Me.cboExpType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboExpType.Size = New System.Drawing.Size(161, 22)
		Me.cboExpType.TabIndex = 33
		Me.ToolTip1.SetToolTip(Me.cboExpType, "Choose Policy Type")
		'
		'txtExpPol
		'
		Me.txtExpPol.AcceptsReturn = True
		Me.txtExpPol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtExpPol.BackColor = System.Drawing.Color.White
		Me.txtExpPol.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtExpPol.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtExpPol.Enabled = False
		Me.txtExpPol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtExpPol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtExpPol.Location = New System.Drawing.Point(199, 476)
		Me.txtExpPol.MaxLength = 0
		Me.txtExpPol.Name = "txtExpPol"
		Me.txtExpPol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtExpPol.Size = New System.Drawing.Size(81, 14)
		Me.txtExpPol.TabIndex = 31
		Me.txtExpPol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtExpPol, "Input area")
		'
		'txtExpPre
		'
		Me.txtExpPre.AcceptsReturn = True
		Me.txtExpPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtExpPre.BackColor = System.Drawing.Color.White
		Me.txtExpPre.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtExpPre.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtExpPre.Enabled = False
		Me.txtExpPre.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtExpPre.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtExpPre.Location = New System.Drawing.Point(199, 492)
		Me.txtExpPre.MaxLength = 0
		Me.txtExpPre.Name = "txtExpPre"
		Me.txtExpPre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtExpPre.Size = New System.Drawing.Size(81, 14)
		Me.txtExpPre.TabIndex = 30
		Me.txtExpPre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtExpPre, "Input area")
		'
		'cboLocNew
		'
		Me.cboLocNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboLocNew.BackColor = System.Drawing.Color.White
		Me.cboLocNew.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboLocNew.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboLocNew.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboLocNew.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboLocNew.Items.AddRange(New Object() {"All", "Auto", "Commercial", "Health", "Home Owner", "Life", "Other"})
		Me.cboLocNew.Location = New System.Drawing.Point(406, 482)
		Me.cboLocNew.Name = "cboLocNew"
		Me.cboLocNew.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboLocNew.Size = New System.Drawing.Size(161, 22)
		Me.cboLocNew.TabIndex = 119
		Me.ToolTip1.SetToolTip(Me.cboLocNew, "Choose Location")
		'
		'txtComm
		'
		Me.txtComm.AcceptsReturn = True
		Me.txtComm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtComm.BackColor = System.Drawing.Color.White
		Me.txtComm.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtComm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtComm.Enabled = False
		Me.txtComm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtComm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtComm.Location = New System.Drawing.Point(199, 503)
		Me.txtComm.MaxLength = 0
		Me.txtComm.Name = "txtComm"
		Me.txtComm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtComm.Size = New System.Drawing.Size(81, 14)
		Me.txtComm.TabIndex = 71
		Me.txtComm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtComm, "Input area")
		'
		'txtFee
		'
		Me.txtFee.AcceptsReturn = True
		Me.txtFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtFee.BackColor = System.Drawing.Color.White
		Me.txtFee.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtFee.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFee.Enabled = False
		Me.txtFee.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFee.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFee.Location = New System.Drawing.Point(199, 487)
		Me.txtFee.MaxLength = 0
		Me.txtFee.Name = "txtFee"
		Me.txtFee.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFee.Size = New System.Drawing.Size(81, 14)
		Me.txtFee.TabIndex = 70
		Me.txtFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtFee, "Input area")
		'
		'txtPolicies
		'
		Me.txtPolicies.AcceptsReturn = True
		Me.txtPolicies.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtPolicies.BackColor = System.Drawing.Color.White
		Me.txtPolicies.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtPolicies.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPolicies.Enabled = False
		Me.txtPolicies.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPolicies.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPolicies.Location = New System.Drawing.Point(199, 471)
		Me.txtPolicies.MaxLength = 0
		Me.txtPolicies.Name = "txtPolicies"
		Me.txtPolicies.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPolicies.Size = New System.Drawing.Size(81, 14)
		Me.txtPolicies.TabIndex = 69
		Me.txtPolicies.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtPolicies, "Input area")
		'
		'cboSort
		'
		Me.cboSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboSort.BackColor = System.Drawing.Color.White
		Me.cboSort.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboSort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboSort.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboSort.Items.AddRange(New Object() {"Effective Date", "Policy Type", "Client Name", "Agent", "Company", "Commission", "Premium", "Fee"})
		Me.cboSort.Location = New System.Drawing.Point(407, 510)
		Me.cboSort.Name = "cboSort"
		Me.cboSort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboSort.Size = New System.Drawing.Size(161, 22)
		Me.cboSort.TabIndex = 68
		Me.ToolTip1.SetToolTip(Me.cboSort, "Choose Sort by")
		Me.cboSort.Visible = False
		'
		'cboType
		'
		Me.cboType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboType.BackColor = System.Drawing.Color.White
		Me.cboType.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboType.Items.AddRange(New Object() {"All", "Auto", "Commercial", "Health", "Home Owner", "Life", "Other"})
		Me.cboType.Location = New System.Drawing.Point(406, 455)
		Me.cboType.Name = "cboType"
		Me.cboType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboType.Size = New System.Drawing.Size(161, 22)
		Me.cboType.TabIndex = 67
		Me.ToolTip1.SetToolTip(Me.cboType, "Choose Policy Type")
		'
		'cboLocRen
		'
		Me.cboLocRen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboLocRen.BackColor = System.Drawing.Color.White
		Me.cboLocRen.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboLocRen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboLocRen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboLocRen.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboLocRen.Items.AddRange(New Object() {"All", "Auto", "Commercial", "Health", "Home Owner", "Life", "Other"})
		Me.cboLocRen.Location = New System.Drawing.Point(401, 483)
		Me.cboLocRen.Name = "cboLocRen"
		Me.cboLocRen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboLocRen.Size = New System.Drawing.Size(161, 22)
		Me.cboLocRen.TabIndex = 121
		Me.ToolTip1.SetToolTip(Me.cboLocRen, "Choose Location")
		'
		'cboRenType
		'
		Me.cboRenType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboRenType.BackColor = System.Drawing.Color.White
		Me.cboRenType.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboRenType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboRenType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboRenType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboRenType.Items.AddRange(New Object() {"Auto", "Home Owner", "Commercial", "Health", "Life", "Other", "All"})
		Me.cboRenType.Location = New System.Drawing.Point(401, 457)
		Me.cboRenType.Name = "cboRenType"
		Me.cboRenType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboRenType.Size = New System.Drawing.Size(161, 22)
		Me.cboRenType.TabIndex = 58
		Me.ToolTip1.SetToolTip(Me.cboRenType, "Choose Policy Type")
		'
		'cboRenSort
		'
		Me.cboRenSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboRenSort.BackColor = System.Drawing.Color.White
		Me.cboRenSort.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboRenSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboRenSort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboRenSort.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboRenSort.Items.AddRange(New Object() {"Effective Date", "Policy Type", "Client Name", "Company", "Premium", "Fee", "Commission"})
		Me.cboRenSort.Location = New System.Drawing.Point(401, 512)
		Me.cboRenSort.Name = "cboRenSort"
		Me.cboRenSort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboRenSort.Size = New System.Drawing.Size(161, 22)
		Me.cboRenSort.TabIndex = 57
		Me.ToolTip1.SetToolTip(Me.cboRenSort, "Choose Sort by")
		Me.cboRenSort.Visible = False
		'
		'txtRenPol
		'
		Me.txtRenPol.AcceptsReturn = True
		Me.txtRenPol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtRenPol.BackColor = System.Drawing.Color.White
		Me.txtRenPol.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRenPol.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRenPol.Enabled = False
		Me.txtRenPol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRenPol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRenPol.Location = New System.Drawing.Point(194, 473)
		Me.txtRenPol.MaxLength = 0
		Me.txtRenPol.Name = "txtRenPol"
		Me.txtRenPol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRenPol.Size = New System.Drawing.Size(81, 14)
		Me.txtRenPol.TabIndex = 56
		Me.txtRenPol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtRenPol, "Input area")
		'
		'txtRenFee
		'
		Me.txtRenFee.AcceptsReturn = True
		Me.txtRenFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtRenFee.BackColor = System.Drawing.Color.White
		Me.txtRenFee.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRenFee.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRenFee.Enabled = False
		Me.txtRenFee.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRenFee.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRenFee.Location = New System.Drawing.Point(194, 489)
		Me.txtRenFee.MaxLength = 0
		Me.txtRenFee.Name = "txtRenFee"
		Me.txtRenFee.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRenFee.Size = New System.Drawing.Size(81, 14)
		Me.txtRenFee.TabIndex = 55
		Me.txtRenFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtRenFee, "Input area")
		'
		'txtRenCom
		'
		Me.txtRenCom.AcceptsReturn = True
		Me.txtRenCom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtRenCom.BackColor = System.Drawing.Color.White
		Me.txtRenCom.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRenCom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRenCom.Enabled = False
		Me.txtRenCom.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRenCom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRenCom.Location = New System.Drawing.Point(194, 505)
		Me.txtRenCom.MaxLength = 0
		Me.txtRenCom.Name = "txtRenCom"
		Me.txtRenCom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRenCom.Size = New System.Drawing.Size(81, 14)
		Me.txtRenCom.TabIndex = 54
		Me.txtRenCom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtRenCom, "Input area")
		'
		'txtCreditToComp
		'
		Me.txtCreditToComp.AcceptsReturn = True
		Me.txtCreditToComp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtCreditToComp.BackColor = System.Drawing.Color.White
		Me.txtCreditToComp.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtCreditToComp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCreditToComp.Enabled = False
		Me.txtCreditToComp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCreditToComp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCreditToComp.Location = New System.Drawing.Point(198, 487)
		Me.txtCreditToComp.MaxLength = 0
		Me.txtCreditToComp.Name = "txtCreditToComp"
		Me.txtCreditToComp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCreditToComp.Size = New System.Drawing.Size(81, 14)
		Me.txtCreditToComp.TabIndex = 15
		Me.txtCreditToComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtCreditToComp, "Input area")
		'
		'txtTotalOther
		'
		Me.txtTotalOther.AcceptsReturn = True
		Me.txtTotalOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtTotalOther.BackColor = System.Drawing.Color.White
		Me.txtTotalOther.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtTotalOther.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTotalOther.Enabled = False
		Me.txtTotalOther.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTotalOther.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTotalOther.Location = New System.Drawing.Point(198, 530)
		Me.txtTotalOther.MaxLength = 0
		Me.txtTotalOther.Name = "txtTotalOther"
		Me.txtTotalOther.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTotalOther.Size = New System.Drawing.Size(81, 14)
		Me.txtTotalOther.TabIndex = 16
		Me.txtTotalOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtTotalOther, "Input area")
		'
		'txtCCtoCompC
		'
		Me.txtCCtoCompC.AcceptsReturn = True
		Me.txtCCtoCompC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtCCtoCompC.BackColor = System.Drawing.Color.White
		Me.txtCCtoCompC.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtCCtoCompC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCCtoCompC.Enabled = False
		Me.txtCCtoCompC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCCtoCompC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCCtoCompC.Location = New System.Drawing.Point(282, 486)
		Me.txtCCtoCompC.MaxLength = 0
		Me.txtCCtoCompC.Name = "txtCCtoCompC"
		Me.txtCCtoCompC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCCtoCompC.Size = New System.Drawing.Size(53, 14)
		Me.txtCCtoCompC.TabIndex = 10
		Me.txtCCtoCompC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.txtCCtoCompC, "Input area")
		'
		'txtTotalOtherC
		'
		Me.txtTotalOtherC.AcceptsReturn = True
		Me.txtTotalOtherC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtTotalOtherC.BackColor = System.Drawing.Color.White
		Me.txtTotalOtherC.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtTotalOtherC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTotalOtherC.Enabled = False
		Me.txtTotalOtherC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTotalOtherC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTotalOtherC.Location = New System.Drawing.Point(283, 530)
		Me.txtTotalOtherC.MaxLength = 0
		Me.txtTotalOtherC.Name = "txtTotalOtherC"
		Me.txtTotalOtherC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTotalOtherC.Size = New System.Drawing.Size(53, 14)
		Me.txtTotalOtherC.TabIndex = 10
		Me.txtTotalOtherC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.txtTotalOtherC, "Input area")
		'
		'txtChecktoCompany
		'
		Me.txtChecktoCompany.AcceptsReturn = True
		Me.txtChecktoCompany.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtChecktoCompany.BackColor = System.Drawing.Color.White
		Me.txtChecktoCompany.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtChecktoCompany.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtChecktoCompany.Enabled = False
		Me.txtChecktoCompany.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtChecktoCompany.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtChecktoCompany.Location = New System.Drawing.Point(198, 502)
		Me.txtChecktoCompany.MaxLength = 0
		Me.txtChecktoCompany.Name = "txtChecktoCompany"
		Me.txtChecktoCompany.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtChecktoCompany.Size = New System.Drawing.Size(81, 14)
		Me.txtChecktoCompany.TabIndex = 136
		Me.txtChecktoCompany.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtChecktoCompany, "Input area")
		'
		'txtChkToCompC
		'
		Me.txtChkToCompC.AcceptsReturn = True
		Me.txtChkToCompC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtChkToCompC.BackColor = System.Drawing.Color.White
		Me.txtChkToCompC.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtChkToCompC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtChkToCompC.Enabled = False
		Me.txtChkToCompC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtChkToCompC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtChkToCompC.Location = New System.Drawing.Point(282, 501)
		Me.txtChkToCompC.MaxLength = 0
		Me.txtChkToCompC.Name = "txtChkToCompC"
		Me.txtChkToCompC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtChkToCompC.Size = New System.Drawing.Size(53, 14)
		Me.txtChkToCompC.TabIndex = 135
		Me.txtChkToCompC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.txtChkToCompC, "Input area")
		'
		'txtEFTC
		'
		Me.txtEFTC.AcceptsReturn = True
		Me.txtEFTC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtEFTC.BackColor = System.Drawing.Color.White
		Me.txtEFTC.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtEFTC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtEFTC.Enabled = False
		Me.txtEFTC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEFTC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtEFTC.Location = New System.Drawing.Point(282, 515)
		Me.txtEFTC.MaxLength = 0
		Me.txtEFTC.Name = "txtEFTC"
		Me.txtEFTC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtEFTC.Size = New System.Drawing.Size(53, 14)
		Me.txtEFTC.TabIndex = 137
		Me.txtEFTC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.txtEFTC, "Input area")
		'
		'txtEFT
		'
		Me.txtEFT.AcceptsReturn = True
		Me.txtEFT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.txtEFT.BackColor = System.Drawing.Color.White
		Me.txtEFT.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtEFT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtEFT.Enabled = False
		Me.txtEFT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEFT.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtEFT.Location = New System.Drawing.Point(198, 516)
		Me.txtEFT.MaxLength = 0
		Me.txtEFT.Name = "txtEFT"
		Me.txtEFT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtEFT.Size = New System.Drawing.Size(81, 14)
		Me.txtEFT.TabIndex = 139
		Me.txtEFT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txtEFT, "Input area")
		'
		'Frame
		'
		Me.Frame.AutoScroll = True
		Me.Frame.BackColor = System.Drawing.Color.White
		Me.Frame.Controls.Add(Me.fraTrans_Payments)
		Me.Frame.Controls.Add(Me.fraTrans_Renewals)
		Me.Frame.Controls.Add(Me.fraTrans_Expirations)
		Me.Frame.Controls.Add(Me.fraTrans_Withdrawals)
		Me.Frame.Controls.Add(Me.fraTrans_Cancellations)
		Me.Frame.Controls.Add(Me.fraTrans_NewPolicies)
		Me.Frame.Controls.Add(Me.txtTill)
		Me.Frame.Controls.Add(Me.txtDate)
		Me.Frame.Controls.Add(Me._optDaily_0)
		Me.Frame.Controls.Add(Me._optDaily_1)
		Me.Frame.Controls.Add(Me.lblNext)
		Me.Frame.Controls.Add(Me.lblMsg)
		Me.Frame.Controls.Add(Me.lblFind)
		Me.Frame.Controls.Add(Me.lblPrint)
		Me.Frame.Controls.Add(Me.Line5)
		Me.Frame.Controls.Add(Me.Line6)
		Me.Frame.Controls.Add(Me.Line7)
		Me.Frame.Controls.Add(Me.Line8)
		Me.Frame.Controls.Add(Me.Line9)
		Me.Frame.Controls.Add(Me.Line10)
		Me.Frame.Controls.Add(Me.Label2)
		Me.Frame.Controls.Add(Me.lblTo)
		Me.Frame.Controls.Add(Me.lblTab_Renewals)
		Me.Frame.Controls.Add(Me.lblTab_Cancellations)
		Me.Frame.Controls.Add(Me.lblTab_Expirations)
		Me.Frame.Controls.Add(Me.lblTab_Payments)
		Me.Frame.Controls.Add(Me.lblNextDate)
		Me.Frame.Controls.Add(Me.lblPrevDate)
		Me.Frame.Controls.Add(Me.Line2)
		Me.Frame.Controls.Add(Me.lblTab_Withdrawals)
		Me.Frame.Controls.Add(Me.lblTab_NewPolicies)
		Me.Frame.Controls.Add(Me.fraPrint)
		Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
		Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame.Location = New System.Drawing.Point(0, 0)
		Me.Frame.Name = "Frame"
		Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame.Size = New System.Drawing.Size(688, 667)
		Me.Frame.TabIndex = 0
		'
		'fraTrans_Payments
		'
		Me.fraTrans_Payments.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.fraTrans_Payments.BackColor = System.Drawing.Color.White
		Me.fraTrans_Payments.Controls.Add(Me.txtEFTC)
		Me.fraTrans_Payments.Controls.Add(Me.txtEFT)
		Me.fraTrans_Payments.Controls.Add(Me.Label50)
		Me.fraTrans_Payments.Controls.Add(Me.txtChkToCompC)
		Me.fraTrans_Payments.Controls.Add(Me.txtChecktoCompany)
		Me.fraTrans_Payments.Controls.Add(Me.Label49)
		Me.fraTrans_Payments.Controls.Add(Me.lblPaymentsNoPaymentsFound)
		Me.fraTrans_Payments.Controls.Add(Me.txtTotalOtherC)
		Me.fraTrans_Payments.Controls.Add(Me.txtCCtoCompC)
		Me.fraTrans_Payments.Controls.Add(Me.txtTotalOther)
		Me.fraTrans_Payments.Controls.Add(Me.Label48)
		Me.fraTrans_Payments.Controls.Add(Me.txtCreditToComp)
		Me.fraTrans_Payments.Controls.Add(Me.Label43)
		Me.fraTrans_Payments.Controls.Add(Me.rgvPayments)
		Me.fraTrans_Payments.Controls.Add(Me.cboSortPmts)
		Me.fraTrans_Payments.Controls.Add(Me.cboMethod)
		Me.fraTrans_Payments.Controls.Add(Me.cboCo)
		Me.fraTrans_Payments.Controls.Add(Me.cboBank)
		Me.fraTrans_Payments.Controls.Add(Me.cboAgent)
		Me.fraTrans_Payments.Controls.Add(Me.cboLoc)
		Me.fraTrans_Payments.Controls.Add(Me.txtChk)
		Me.fraTrans_Payments.Controls.Add(Me.txtCredit)
		Me.fraTrans_Payments.Controls.Add(Me.txtCash)
		Me.fraTrans_Payments.Controls.Add(Me.txtCashc)
		Me.fraTrans_Payments.Controls.Add(Me.txtCredc)
		Me.fraTrans_Payments.Controls.Add(Me.txtChkc)
		Me.fraTrans_Payments.Controls.Add(Me.Label47)
		Me.fraTrans_Payments.Controls.Add(Me.Label45)
		Me.fraTrans_Payments.Controls.Add(Me.Label38)
		Me.fraTrans_Payments.Controls.Add(Me.Label44)
		Me.fraTrans_Payments.Controls.Add(Me.Label35)
		Me.fraTrans_Payments.Controls.Add(Me.Label41)
		Me.fraTrans_Payments.Controls.Add(Me.Line4)
		Me.fraTrans_Payments.Controls.Add(Me.Shape1)
		Me.fraTrans_Payments.Controls.Add(Me.Label3)
		Me.fraTrans_Payments.Controls.Add(Me.Label15)
		Me.fraTrans_Payments.Controls.Add(Me.lblTotal)
		Me.fraTrans_Payments.Controls.Add(Me.Label9)
		Me.fraTrans_Payments.Controls.Add(Me.lblTot)
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()

	End Sub
#End Region 
End Class
