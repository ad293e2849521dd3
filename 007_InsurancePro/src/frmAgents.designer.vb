Partial Class frmAgents
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>  Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAgents))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtOld = New System.Windows.Forms.TextBox
		Me.txtPass = New System.Windows.Forms.TextBox
		Me.txtFlatFee = New System.Windows.Forms.TextBox
		Me.txtPwd = New System.Windows.Forms.TextBox
		Me.lstAgents = New System.Windows.Forms.ListBox
		Me.txtCity = New System.Windows.Forms.TextBox
		Me.txtAdd = New System.Windows.Forms.TextBox
		Me.txtName = New System.Windows.Forms.TextBox
		Me.txtZip = New System.Windows.Forms.TextBox
		Me.txtPh1 = New System.Windows.Forms.TextBox
		Me.txtPh2 = New System.Windows.Forms.TextBox
		Me.txtComm = New System.Windows.Forms.TextBox
		Me.txtNote = New System.Windows.Forms.TextBox
		Me.txtUser = New System.Windows.Forms.TextBox
		Me.imgHelp = New System.Windows.Forms.PictureBox
		Me.chkLockedOut = New System.Windows.Forms.CheckBox
		Me.chkResetPassword = New System.Windows.Forms.CheckBox
		Me.btnCancel = New System.Windows.Forms.Button
		Me.btnSave = New System.Windows.Forms.Button
		Me.cboState = New System.Windows.Forms.ComboBox
		Me.chkPreFill = New System.Windows.Forms.CheckBox
		Me.chkMail = New System.Windows.Forms.CheckBox
		Me.chkRec = New System.Windows.Forms.CheckBox
		Me.chkSet = New System.Windows.Forms.CheckBox
		Me.chkDel = New System.Windows.Forms.CheckBox
		Me.chkDaily = New System.Windows.Forms.CheckBox
		Me.chkBus = New System.Windows.Forms.CheckBox
		Me.chkCheck = New System.Windows.Forms.CheckBox
		Me.chkAdmin = New System.Windows.Forms.CheckBox
		Me.chkPost = New System.Windows.Forms.CheckBox
		Me.cboLoc = New System.Windows.Forms.ComboBox
		Me.pnlOptions = New System.Windows.Forms.Panel
		Me.lnkChangePassword = New System.Windows.Forms.LinkLabel
		Me.lblOptions = New System.Windows.Forms.Label
		Me.lnkAddNewAgent = New System.Windows.Forms.LinkLabel
		Me.lnkEditAgent = New System.Windows.Forms.LinkLabel
		Me.lnkDeleteAgent = New System.Windows.Forms.LinkLabel
		Me.lnkViewDeletedAgents = New System.Windows.Forms.LinkLabel
		Me.lnkAgentSignature = New System.Windows.Forms.LinkLabel
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.lblDetail = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.lblID = New System.Windows.Forms.Label
		Me.lblLoc = New System.Windows.Forms.Label
		Me.pnlPasswordChange = New System.Windows.Forms.GroupBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.lnkCancelPassword = New System.Windows.Forms.LinkLabel
		Me.lnkOKPassword = New System.Windows.Forms.LinkLabel
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.pnlSignature = New System.Windows.Forms.GroupBox
		Me.picSign = New System.Windows.Forms.PictureBox
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.lblSignMsg = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.lnkDeleteSignature = New System.Windows.Forms.LinkLabel
		Me.lnkCloseSignature = New System.Windows.Forms.LinkLabel
		Me.cmdLogoOpen = New System.Windows.Forms.OpenFileDialog
		Me.tabsAgentConfig = New System.Windows.Forms.TabControl
		Me.tabGeneral = New System.Windows.Forms.TabPage
		Me.pnlGeneral = New System.Windows.Forms.Panel
		Me.grpCommission = New System.Windows.Forms.GroupBox
		Me.grpLogin = New System.Windows.Forms.GroupBox
		Me.cboDefaultBankAccountID = New System.Windows.Forms.ComboBox
		Me.lblDefaultBankAccountID = New System.Windows.Forms.Label
		Me.grpContactInfo = New System.Windows.Forms.GroupBox
		Me.txtEmail = New System.Windows.Forms.TextBox
		Me.lblEmail = New System.Windows.Forms.Label
		Me.tabLocations = New System.Windows.Forms.TabPage
		Me.pnlLocations = New System.Windows.Forms.Panel
		Me.cboDefaultLocation = New System.Windows.Forms.ComboBox
		Me.Label21 = New System.Windows.Forms.Label
		Me.btnRemoveAll = New System.Windows.Forms.Button
		Me.btnRemoveLocation = New System.Windows.Forms.Button
		Me.btnAddAllLocations = New System.Windows.Forms.Button
		Me.btnAddLocation = New System.Windows.Forms.Button
		Me.lstAssignedLocations = New System.Windows.Forms.ListBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.lstAllLocations = New System.Windows.Forms.ListBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.tabNotes = New System.Windows.Forms.TabPage
		Me.tabPermissions = New System.Windows.Forms.TabPage
		Me.pnlPermissions = New System.Windows.Forms.Panel
		Me.chkEODReport = New System.Windows.Forms.CheckBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.cboTitle = New System.Windows.Forms.ComboBox
		Me.chkDelPayments = New System.Windows.Forms.CheckBox
		Me.tabIntegrations = New System.Windows.Forms.TabPage
		Me.pnlIntegration = New System.Windows.Forms.Panel
		Me.pnlAgencyBuzzID = New System.Windows.Forms.Panel
		Me.splitAgencyBuzzID = New System.Windows.Forms.SplitContainer
		Me.grpAgencyBuzzIDs = New System.Windows.Forms.GroupBox
		Me.dgvAgencyBuzzID = New System.Windows.Forms.DataGridView
		Me.UserEmailAddress = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.UserID = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.btnAgencyBuzzIDCancel = New System.Windows.Forms.Button
		Me.btnAgencyBuzzIDSave = New System.Windows.Forms.Button
		Me.grpVelsaRio = New System.Windows.Forms.GroupBox
		Me.txtVelsaRioAccount = New System.Windows.Forms.TextBox
		Me.grpEZLynx = New System.Windows.Forms.GroupBox
		Me.txtEZLynxAccount = New System.Windows.Forms.TextBox
		Me.grpAgencyBuzz = New System.Windows.Forms.GroupBox
		Me.lnkAgencyBuzzID = New System.Windows.Forms.LinkLabel
		Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
		Me.lblSearch = New System.Windows.Forms.Label
		Me.btnSearch = New System.Windows.Forms.Button
		Me.searchID = New System.Windows.Forms.TextBox
		Me.searchString = New System.Windows.Forms.TextBox
		CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlOptions.SuspendLayout()
		Me.pnlPasswordChange.SuspendLayout()
		Me.pnlSignature.SuspendLayout()
		CType(Me.picSign, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tabsAgentConfig.SuspendLayout()
		Me.tabGeneral.SuspendLayout()
		Me.pnlGeneral.SuspendLayout()
		Me.grpCommission.SuspendLayout()
		Me.grpLogin.SuspendLayout()
		Me.grpContactInfo.SuspendLayout()
		Me.tabLocations.SuspendLayout()
		Me.pnlLocations.SuspendLayout()
		Me.tabNotes.SuspendLayout()
		Me.tabPermissions.SuspendLayout()
		Me.pnlPermissions.SuspendLayout()
		Me.tabIntegrations.SuspendLayout()
		Me.pnlIntegration.SuspendLayout()
		Me.pnlAgencyBuzzID.SuspendLayout()
		CType(Me.splitAgencyBuzzID, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.splitAgencyBuzzID.Panel1.SuspendLayout()
		Me.splitAgencyBuzzID.Panel2.SuspendLayout()
		Me.splitAgencyBuzzID.SuspendLayout()
		Me.grpAgencyBuzzIDs.SuspendLayout()
		CType(Me.dgvAgencyBuzzID, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grpVelsaRio.SuspendLayout()
		Me.grpEZLynx.SuspendLayout()
		Me.grpAgencyBuzz.SuspendLayout()
		CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SplitContainer1.Panel2.SuspendLayout()
		Me.SplitContainer1.SuspendLayout()
		Me.SuspendLayout()
		'
		'txtOld
		'
		Me.txtOld.AcceptsReturn = True
		Me.txtOld.BackColor = System.Drawing.Color.White
		Me.txtOld.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOld.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtOld.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOld.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtOld.Location = New System.Drawing.Point(128, 74)
		Me.txtOld.MaxLength = 50
		Me.txtOld.Name = "txtOld"
		Me.txtOld.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.txtOld.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOld.Size = New System.Drawing.Size(177, 22)
		Me.txtOld.TabIndex = 22
		Me.ToolTip1.SetToolTip(Me.txtOld, "Your current login password")
		'
		'txtPass
		'
		Me.txtPass.AcceptsReturn = True
		Me.txtPass.BackColor = System.Drawing.Color.White
		Me.txtPass.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPass.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtPass.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPass.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtPass.Location = New System.Drawing.Point(128, 102)
		Me.txtPass.MaxLength = 50
		Me.txtPass.Name = "txtPass"
		Me.txtPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.txtPass.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPass.Size = New System.Drawing.Size(177, 22)
		Me.txtPass.TabIndex = 23
		Me.ToolTip1.SetToolTip(Me.txtPass, "New login password that you want to change to")
		'
		'txtFlatFee
		'
		Me.txtFlatFee.AcceptsReturn = True
		Me.txtFlatFee.BackColor = System.Drawing.Color.White
		Me.txtFlatFee.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFlatFee.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtFlatFee.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFlatFee.Location = New System.Drawing.Point(236, 26)
		Me.txtFlatFee.MaxLength = 0
		Me.txtFlatFee.Name = "txtFlatFee"
		Me.txtFlatFee.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFlatFee.Size = New System.Drawing.Size(77, 22)
		Me.txtFlatFee.TabIndex = 1
		Me.ToolTip1.SetToolTip(Me.txtFlatFee, "Flat Fee earned per policy")
		'
		'txtPwd
		'
		Me.txtPwd.AcceptsReturn = True
		Me.txtPwd.BackColor = System.Drawing.Color.White
		Me.txtPwd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPwd.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtPwd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPwd.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtPwd.Location = New System.Drawing.Point(78, 62)
		Me.txtPwd.MaxLength = 50
		Me.txtPwd.Name = "txtPwd"
		Me.txtPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.txtPwd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPwd.Size = New System.Drawing.Size(229, 22)
		Me.txtPwd.TabIndex = 1
		Me.ToolTip1.SetToolTip(Me.txtPwd, "Choose your password")
		'
		'lstAgents
		'
		Me.lstAgents.BackColor = System.Drawing.SystemColors.Window
		Me.lstAgents.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstAgents.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstAgents.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstAgents.ItemHeight = 14
		Me.lstAgents.Location = New System.Drawing.Point(11, 68)
		Me.lstAgents.Name = "lstAgents"
		Me.lstAgents.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstAgents.Size = New System.Drawing.Size(137, 242)
		Me.lstAgents.TabIndex = 0
		Me.ToolTip1.SetToolTip(Me.lstAgents, "List of all agents")
		'
		'txtCity
		'
		Me.txtCity.AcceptsReturn = True
		Me.txtCity.BackColor = System.Drawing.Color.White
		Me.txtCity.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCity.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtCity.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCity.Location = New System.Drawing.Point(80, 75)
		Me.txtCity.MaxLength = 20
		Me.txtCity.Name = "txtCity"
		Me.txtCity.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCity.Size = New System.Drawing.Size(105, 22)
		Me.txtCity.TabIndex = 2
		Me.ToolTip1.SetToolTip(Me.txtCity, "City")
		'
		'txtAdd
		'
		Me.txtAdd.AcceptsReturn = True
		Me.txtAdd.BackColor = System.Drawing.Color.White
		Me.txtAdd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAdd.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtAdd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAdd.Location = New System.Drawing.Point(80, 50)
		Me.txtAdd.MaxLength = 50
		Me.txtAdd.Name = "txtAdd"
		Me.txtAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAdd.Size = New System.Drawing.Size(229, 22)
		Me.txtAdd.TabIndex = 1
		Me.ToolTip1.SetToolTip(Me.txtAdd, "Agent's Street Address")
		'
		'txtName
		'
		Me.txtName.AcceptsReturn = True
		Me.txtName.BackColor = System.Drawing.Color.White
		Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtName.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtName.Location = New System.Drawing.Point(80, 25)
		Me.txtName.MaxLength = 60
		Me.txtName.Name = "txtName"
		Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtName.Size = New System.Drawing.Size(229, 22)
		Me.txtName.TabIndex = 0
		Me.ToolTip1.SetToolTip(Me.txtName, "Agent's Name")
		'
		'txtZip
		'
		Me.txtZip.AcceptsReturn = True
		Me.txtZip.BackColor = System.Drawing.Color.White
		Me.txtZip.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtZip.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtZip.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtZip.Location = New System.Drawing.Point(241, 75)
		Me.txtZip.MaxLength = 10
		Me.txtZip.Name = "txtZip"
		Me.txtZip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtZip.Size = New System.Drawing.Size(68, 22)
		Me.txtZip.TabIndex = 4
		Me.ToolTip1.SetToolTip(Me.txtZip, "Zip Code")
		'
		'txtPh1
		'
		Me.txtPh1.AcceptsReturn = True
		Me.txtPh1.BackColor = System.Drawing.Color.White
		Me.txtPh1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPh1.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtPh1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPh1.Location = New System.Drawing.Point(80, 100)
		Me.txtPh1.MaxLength = 10
		Me.txtPh1.Name = "txtPh1"
		Me.txtPh1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPh1.Size = New System.Drawing.Size(112, 22)
		Me.txtPh1.TabIndex = 5
		Me.ToolTip1.SetToolTip(Me.txtPh1, "Primary phone number")
		'
		'txtPh2
		'
		Me.txtPh2.AcceptsReturn = True
		Me.txtPh2.BackColor = System.Drawing.Color.White
		Me.txtPh2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPh2.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtPh2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPh2.Location = New System.Drawing.Point(197, 100)
		Me.txtPh2.MaxLength = 10
		Me.txtPh2.Name = "txtPh2"
		Me.txtPh2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPh2.Size = New System.Drawing.Size(112, 22)
		Me.txtPh2.TabIndex = 6
		Me.ToolTip1.SetToolTip(Me.txtPh2, "Secondary Phone Number")
		'
		'txtComm
		'
		Me.txtComm.AcceptsReturn = True
		Me.txtComm.BackColor = System.Drawing.Color.White
		Me.txtComm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtComm.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtComm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtComm.Location = New System.Drawing.Point(88, 26)
		Me.txtComm.MaxLength = 0
		Me.txtComm.Name = "txtComm"
		Me.txtComm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtComm.Size = New System.Drawing.Size(79, 22)
		Me.txtComm.TabIndex = 0
		Me.ToolTip1.SetToolTip(Me.txtComm, "Commission % earned per policy")
		'
		'txtNote
		'
		Me.txtNote.AcceptsReturn = True
		Me.txtNote.BackColor = System.Drawing.Color.White
		Me.txtNote.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNote.Dock = System.Windows.Forms.DockStyle.Fill
		Me.txtNote.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtNote.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNote.Location = New System.Drawing.Point(4, 4)
		Me.txtNote.MaxLength = 255
		Me.txtNote.Multiline = True
		Me.txtNote.Name = "txtNote"
		Me.txtNote.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNote.Size = New System.Drawing.Size(331, 406)
		Me.txtNote.TabIndex = 9
		Me.ToolTip1.SetToolTip(Me.txtNote, "Notes")
		'
		'txtUser
		'
		Me.txtUser.AcceptsReturn = True
		Me.txtUser.BackColor = System.Drawing.Color.White
		Me.txtUser.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUser.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.txtUser.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUser.Location = New System.Drawing.Point(78, 31)
		Me.txtUser.MaxLength = 100
		Me.txtUser.Name = "txtUser"
		Me.txtUser.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUser.Size = New System.Drawing.Size(229, 22)
		Me.txtUser.TabIndex = 0
		Me.ToolTip1.SetToolTip(Me.txtUser, "User ID to be used at Login Screen")
		'
		'imgHelp
		'
		Me.imgHelp.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgHelp.Image = CType(resources.GetObject("imgHelp.Image"), System.Drawing.Image)
		Me.imgHelp.Location = New System.Drawing.Point(306, 139)
		Me.imgHelp.Name = "imgHelp"
		Me.imgHelp.Size = New System.Drawing.Size(16, 18)
		Me.imgHelp.TabIndex = 74
		Me.imgHelp.TabStop = False
		Me.ToolTip1.SetToolTip(Me.imgHelp, "Information on Location Restriction")
		Me.imgHelp.Visible = False
		'
		'chkLockedOut
		'
		Me.chkLockedOut.AutoSize = True
		Me.chkLockedOut.Location = New System.Drawing.Point(78, 8)
		Me.chkLockedOut.Name = "chkLockedOut"
		Me.chkLockedOut.Size = New System.Drawing.Size(91, 20)
		Me.chkLockedOut.TabIndex = 77
		Me.chkLockedOut.Text = "Locked-out"
		Me.ToolTip1.SetToolTip(Me.chkLockedOut, "This will be checked if there are 3 or more consecutive login failures for this A" & _
		"gent.")
		Me.chkLockedOut.UseVisualStyleBackColor = True
		'
		'chkResetPassword
		'
		Me.chkResetPassword.AutoSize = True
		Me.chkResetPassword.Location = New System.Drawing.Point(183, 8)
		Me.chkResetPassword.Name = "chkResetPassword"
		Me.chkResetPassword.Size = New System.Drawing.Size(122, 20)
		Me.chkResetPassword.TabIndex = 78
		Me.chkResetPassword.Text = "Reset Password"
		Me.ToolTip1.SetToolTip(Me.chkResetPassword, "Check this flag if Agent password needs to be expired or force Agent to reset pass" & _
		"word on login.")
		Me.chkResetPassword.UseVisualStyleBackColor = True
		'
		'btnCancel
		'
		Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnCancel.Location = New System.Drawing.Point(438, 478)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(75, 34)
		Me.btnCancel.TabIndex = 4
		Me.btnCancel.Text = "Cancel"
		Me.btnCancel.UseVisualStyleBackColor = True
		'
		'btnSave
		'
		Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnSave.Location = New System.Drawing.Point(349, 478)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(75, 34)
		Me.btnSave.TabIndex = 3
		Me.btnSave.Text = "Save"
		Me.btnSave.UseVisualStyleBackColor = True
		'
		'cboState
		'
		Me.cboState.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
		Me.cboState.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.cboState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboState.DropDownWidth = 50
		Me.cboState.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboState.IntegralHeight = False
		Me.cboState.Location = New System.Drawing.Point(188, 75)
		Me.cboState.Margin = New System.Windows.Forms.Padding(0)
		Me.cboState.MaximumSize = New System.Drawing.Size(500, 0)
		Me.cboState.MinimumSize = New System.Drawing.Size(50, 0)
		Me.cboState.Name = "cboState"
		Me.cboState.Size = New System.Drawing.Size(50, 22)
		Me.cboState.TabIndex = 3
		'
		'chkPreFill
		'
		Me.chkPreFill.AutoSize = True
		Me.chkPreFill.BackColor = System.Drawing.Color.White
		Me.chkPreFill.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPreFill.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPreFill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPreFill.Location = New System.Drawing.Point(37, 241)
		Me.chkPreFill.Name = "chkPreFill"
		Me.chkPreFill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPreFill.Size = New System.Drawing.Size(207, 18)
		Me.chkPreFill.TabIndex = 70
		Me.chkPreFill.Text = "Pre-fill Amount when taking Payments"
		Me.chkPreFill.UseVisualStyleBackColor = False
		'
		'chkMail
		'
		Me.chkMail.AutoSize = True
		Me.chkMail.BackColor = System.Drawing.Color.White
		Me.chkMail.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkMail.Enabled = False
		Me.chkMail.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMail.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMail.Location = New System.Drawing.Point(37, 211)
		Me.chkMail.Name = "chkMail"
		Me.chkMail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkMail.Size = New System.Drawing.Size(187, 18)
		Me.chkMail.TabIndex = 69
		Me.chkMail.Text = "Allow Postmarking && Mail Log Edit"
		Me.chkMail.UseVisualStyleBackColor = False
		'
		'chkRec
		'
		Me.chkRec.AutoSize = True
		Me.chkRec.BackColor = System.Drawing.Color.White
		Me.chkRec.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRec.Enabled = False
		Me.chkRec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRec.Location = New System.Drawing.Point(37, 317)
		Me.chkRec.Name = "chkRec"
		Me.chkRec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkRec.Size = New System.Drawing.Size(157, 18)
		Me.chkRec.TabIndex = 18
		Me.chkRec.Text = "Access Account Reconcile"
		Me.chkRec.UseVisualStyleBackColor = False
		Me.chkRec.Visible = False
		'
		'chkSet
		'
		Me.chkSet.AutoSize = True
		Me.chkSet.BackColor = System.Drawing.Color.White
		Me.chkSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSet.Location = New System.Drawing.Point(37, 153)
		Me.chkSet.Name = "chkSet"
		Me.chkSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSet.Size = New System.Drawing.Size(125, 18)
		Me.chkSet.TabIndex = 20
		Me.chkSet.Text = "Allow Agency Setup"
		Me.chkSet.UseVisualStyleBackColor = False
		'
		'chkDel
		'
		Me.chkDel.AutoSize = True
		Me.chkDel.BackColor = System.Drawing.Color.White
		Me.chkDel.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDel.Location = New System.Drawing.Point(37, 126)
		Me.chkDel.Name = "chkDel"
		Me.chkDel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDel.Size = New System.Drawing.Size(151, 18)
		Me.chkDel.TabIndex = 19
		Me.chkDel.Text = "Allow Edit/Void Payments "
		Me.chkDel.UseVisualStyleBackColor = False
		'
		'chkDaily
		'
		Me.chkDaily.AutoSize = True
		Me.chkDaily.BackColor = System.Drawing.Color.White
		Me.chkDaily.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDaily.Enabled = False
		Me.chkDaily.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDaily.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDaily.Location = New System.Drawing.Point(36, 343)
		Me.chkDaily.Name = "chkDaily"
		Me.chkDaily.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDaily.Size = New System.Drawing.Size(191, 18)
		Me.chkDaily.TabIndex = 17
		Me.chkDaily.Text = "Access Daily Transaction Reports"
		Me.chkDaily.UseVisualStyleBackColor = False
		Me.chkDaily.Visible = False
		'
		'chkBus
		'
		Me.chkBus.AutoSize = True
		Me.chkBus.BackColor = System.Drawing.Color.White
		Me.chkBus.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBus.Location = New System.Drawing.Point(37, 78)
		Me.chkBus.Name = "chkBus"
		Me.chkBus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBus.Size = New System.Drawing.Size(153, 18)
		Me.chkBus.TabIndex = 16
		Me.chkBus.Text = "Access Business Reports"
		Me.chkBus.UseVisualStyleBackColor = False
		'
		'chkCheck
		'
		Me.chkCheck.AutoSize = True
		Me.chkCheck.BackColor = System.Drawing.Color.White
		Me.chkCheck.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkCheck.Enabled = False
		Me.chkCheck.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCheck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCheck.Location = New System.Drawing.Point(37, 294)
		Me.chkCheck.Name = "chkCheck"
		Me.chkCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkCheck.Size = New System.Drawing.Size(182, 18)
		Me.chkCheck.TabIndex = 21
		Me.chkCheck.Text = "Allow Check Writing and Printing"
		Me.chkCheck.UseVisualStyleBackColor = False
		Me.chkCheck.Visible = False
		'
		'chkAdmin
		'
		Me.chkAdmin.AutoSize = True
		Me.chkAdmin.BackColor = System.Drawing.Color.White
		Me.chkAdmin.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAdmin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
		Me.chkAdmin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAdmin.Location = New System.Drawing.Point(37, 48)
		Me.chkAdmin.Name = "chkAdmin"
		Me.chkAdmin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAdmin.Size = New System.Drawing.Size(256, 18)
		Me.chkAdmin.TabIndex = 15
		Me.chkAdmin.Text = "ADMINISTRATOR - Allow Complete Access"
		Me.chkAdmin.UseVisualStyleBackColor = False
		'
		'chkPost
		'
		Me.chkPost.AutoSize = True
		Me.chkPost.BackColor = System.Drawing.Color.White
		Me.chkPost.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPost.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPost.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPost.Location = New System.Drawing.Point(37, 181)
		Me.chkPost.Name = "chkPost"
		Me.chkPost.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPost.Size = New System.Drawing.Size(216, 18)
		Me.chkPost.TabIndex = 35
		Me.chkPost.Text = "Allow Company && User Screen Access"
		Me.chkPost.UseVisualStyleBackColor = False
		'
		'cboLoc
		'
		Me.cboLoc.BackColor = System.Drawing.SystemColors.Window
		Me.cboLoc.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboLoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboLoc.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.cboLoc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboLoc.Location = New System.Drawing.Point(78, 134)
		Me.cboLoc.Name = "cboLoc"
		Me.cboLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboLoc.Size = New System.Drawing.Size(207, 23)
		Me.cboLoc.TabIndex = 2
		Me.cboLoc.Visible = False
		'
		'pnlOptions
		'
		Me.pnlOptions.BackColor = System.Drawing.Color.White
		Me.pnlOptions.Controls.Add(Me.lnkChangePassword)
		Me.pnlOptions.Controls.Add(Me.lblOptions)
		Me.pnlOptions.Controls.Add(Me.lnkAddNewAgent)
		Me.pnlOptions.Controls.Add(Me.lnkEditAgent)
		Me.pnlOptions.Controls.Add(Me.lnkDeleteAgent)
		Me.pnlOptions.Controls.Add(Me.lnkViewDeletedAgents)
		Me.pnlOptions.Controls.Add(Me.lnkAgentSignature)
		Me.pnlOptions.Cursor = System.Windows.Forms.Cursors.Default
		Me.pnlOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pnlOptions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.pnlOptions.Location = New System.Drawing.Point(11, 322)
		Me.pnlOptions.Name = "pnlOptions"
		Me.pnlOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pnlOptions.Size = New System.Drawing.Size(150, 134)
		Me.pnlOptions.TabIndex = 1
		Me.pnlOptions.Text = "Frame2"
		'
		'lnkChangePassword
		'
		Me.lnkChangePassword.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkChangePassword.AutoSize = True
		Me.lnkChangePassword.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkChangePassword.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkChangePassword.Location = New System.Drawing.Point(-3, 55)
		Me.lnkChangePassword.Name = "lnkChangePassword"
		Me.lnkChangePassword.Size = New System.Drawing.Size(97, 14)
		Me.lnkChangePassword.TabIndex = 58
		Me.lnkChangePassword.TabStop = True
		Me.lnkChangePassword.Text = "Change Password"
		Me.lnkChangePassword.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		'
		'lblOptions
		'
		Me.lblOptions.AutoSize = True
		Me.lblOptions.BackColor = System.Drawing.Color.White
		Me.lblOptions.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lblOptions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOptions.Location = New System.Drawing.Point(-3, -2)
		Me.lblOptions.Name = "lblOptions"
		Me.lblOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptions.Size = New System.Drawing.Size(50, 14)
		Me.lblOptions.TabIndex = 55
		Me.lblOptions.Text = "Options"
		'
		'lnkAddNewAgent
		'
		Me.lnkAddNewAgent.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkAddNewAgent.AutoSize = True
		Me.lnkAddNewAgent.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkAddNewAgent.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkAddNewAgent.Location = New System.Drawing.Point(-3, 15)
		Me.lnkAddNewAgent.Name = "lnkAddNewAgent"
		Me.lnkAddNewAgent.Size = New System.Drawing.Size(93, 14)
		Me.lnkAddNewAgent.TabIndex = 56
		Me.lnkAddNewAgent.TabStop = True
		Me.lnkAddNewAgent.Text = "Add a New Agent"
		Me.lnkAddNewAgent.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		'
		'lnkEditAgent
		'
		Me.lnkEditAgent.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkEditAgent.AutoSize = True
		Me.lnkEditAgent.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkEditAgent.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkEditAgent.Location = New System.Drawing.Point(-3, 35)
		Me.lnkEditAgent.Name = "lnkEditAgent"
		Me.lnkEditAgent.Size = New System.Drawing.Size(76, 14)
		Me.lnkEditAgent.TabIndex = 57
		Me.lnkEditAgent.TabStop = True
		Me.lnkEditAgent.Text = "Edit Agent Info"
		Me.lnkEditAgent.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		'
		'lnkDeleteAgent
		'
		Me.lnkDeleteAgent.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkDeleteAgent.AutoSize = True
		Me.lnkDeleteAgent.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkDeleteAgent.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkDeleteAgent.Location = New System.Drawing.Point(-3, 75)
		Me.lnkDeleteAgent.Name = "lnkDeleteAgent"
		Me.lnkDeleteAgent.Size = New System.Drawing.Size(68, 14)
		Me.lnkDeleteAgent.TabIndex = 59
		Me.lnkDeleteAgent.TabStop = True
		Me.lnkDeleteAgent.Text = "Delete Agent"
		Me.lnkDeleteAgent.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		'
		'lnkViewDeletedAgents
		'
		Me.lnkViewDeletedAgents.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkViewDeletedAgents.AutoSize = True
		Me.lnkViewDeletedAgents.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkViewDeletedAgents.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkViewDeletedAgents.Location = New System.Drawing.Point(-3, 95)
		Me.lnkViewDeletedAgents.Name = "lnkViewDeletedAgents"
		Me.lnkViewDeletedAgents.Size = New System.Drawing.Size(109, 14)
		Me.lnkViewDeletedAgents.TabIndex = 60
		Me.lnkViewDeletedAgents.TabStop = True
		Me.lnkViewDeletedAgents.Text = "View Deleted Agents"
		Me.lnkViewDeletedAgents.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		'
		'lnkAgentSignature
		'
		Me.lnkAgentSignature.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkAgentSignature.AutoSize = True
		Me.lnkAgentSignature.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkAgentSignature.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkAgentSignature.Location = New System.Drawing.Point(-3, 115)
		Me.lnkAgentSignature.Name = "lnkAgentSignature"
		Me.lnkAgentSignature.Size = New System.Drawing.Size(122, 14)
		Me.lnkAgentSignature.TabIndex = 61
		Me.lnkAgentSignature.TabStop = True
		Me.lnkAgentSignature.Text = "View / Attach Signature"
		Me.lnkAgentSignature.Visible = False
		Me.lnkAgentSignature.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		'
		'Label13
		'
		Me.Label13.AutoSize = True
		Me.Label13.BackColor = System.Drawing.Color.White
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!)
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(174, 30)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(63, 14)
		Me.Label13.TabIndex = 73
		Me.Label13.Text = "OR Flat Fee"
		'
		'Label20
		'
		Me.Label20.AutoSize = True
		Me.Label20.BackColor = System.Drawing.Color.White
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!)
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(10, 66)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(57, 14)
		Me.Label20.TabIndex = 71
		Me.Label20.Text = "Password"
		'
		'lblDetail
		'
		Me.lblDetail.BackColor = System.Drawing.Color.White
		Me.lblDetail.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDetail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lblDetail.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDetail.Location = New System.Drawing.Point(10, 48)
		Me.lblDetail.Name = "lblDetail"
		Me.lblDetail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDetail.Size = New System.Drawing.Size(121, 20)
		Me.lblDetail.TabIndex = 49
		Me.lblDetail.Text = "Agents/CSR"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.White
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!)
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(10, 29)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(34, 14)
		Me.Label3.TabIndex = 48
		Me.Label3.Text = "Name"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.White
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!)
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(10, 54)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(49, 14)
		Me.Label4.TabIndex = 47
		Me.Label4.Text = "Address"
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.BackColor = System.Drawing.Color.White
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!)
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(10, 104)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(37, 14)
		Me.Label5.TabIndex = 46
		Me.Label5.Text = "Phone"
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.BackColor = System.Drawing.Color.White
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!)
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(3, 30)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(77, 14)
		Me.Label9.TabIndex = 43
		Me.Label9.Text = "Commission %"
		'
		'lblID
		'
		Me.lblID.AutoSize = True
		Me.lblID.BackColor = System.Drawing.Color.White
		Me.lblID.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblID.Font = New System.Drawing.Font("Arial", 8.25!)
		Me.lblID.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblID.Location = New System.Drawing.Point(10, 36)
		Me.lblID.Name = "lblID"
		Me.lblID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblID.Size = New System.Drawing.Size(42, 14)
		Me.lblID.TabIndex = 40
		Me.lblID.Text = "User ID"
		'
		'lblLoc
		'
		Me.lblLoc.AutoSize = True
		Me.lblLoc.BackColor = System.Drawing.Color.White
		Me.lblLoc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLoc.Font = New System.Drawing.Font("Arial", 8.25!)
		Me.lblLoc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLoc.Location = New System.Drawing.Point(10, 131)
		Me.lblLoc.Name = "lblLoc"
		Me.lblLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLoc.Size = New System.Drawing.Size(61, 28)
		Me.lblLoc.TabIndex = 39
		Me.lblLoc.Text = "Accessible" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Location"
		Me.lblLoc.Visible = False
		'
		'pnlPasswordChange
		'
		Me.pnlPasswordChange.BackColor = System.Drawing.Color.White
		Me.pnlPasswordChange.Controls.Add(Me.Label10)
		Me.pnlPasswordChange.Controls.Add(Me.Label12)
		Me.pnlPasswordChange.Controls.Add(Me.lnkCancelPassword)
		Me.pnlPasswordChange.Controls.Add(Me.lnkOKPassword)
		Me.pnlPasswordChange.Controls.Add(Me.txtOld)
		Me.pnlPasswordChange.Controls.Add(Me.txtPass)
		Me.pnlPasswordChange.Controls.Add(Me.Label8)
		Me.pnlPasswordChange.Controls.Add(Me.Label11)
		Me.pnlPasswordChange.Controls.Add(Me.Label14)
		Me.pnlPasswordChange.Controls.Add(Me.Label2)
		Me.pnlPasswordChange.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pnlPasswordChange.ForeColor = System.Drawing.SystemColors.WindowText
		Me.pnlPasswordChange.Location = New System.Drawing.Point(106, 180)
		Me.pnlPasswordChange.Name = "pnlPasswordChange"
		Me.pnlPasswordChange.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pnlPasswordChange.Size = New System.Drawing.Size(365, 222)
		Me.pnlPasswordChange.TabIndex = 24
		Me.pnlPasswordChange.TabStop = False
		Me.pnlPasswordChange.Visible = False
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.BackColor = System.Drawing.Color.White
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(5, 197)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(340, 14)
		Me.Label10.TabIndex = 100
		Me.Label10.Text = "  lowercase, upppercase, number and at least one special character."
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.BackColor = System.Drawing.Color.White
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(6, 181)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(331, 14)
		Me.Label12.TabIndex = 99
		Me.Label12.Text = "* Password must be at least 8 characters long with combination of "
		'
		'lnkCancelPassword
		'
		Me.lnkCancelPassword.ActiveLinkColor = System.Drawing.Color.White
		Me.lnkCancelPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkCancelPassword.DisabledLinkColor = System.Drawing.Color.White
		Me.lnkCancelPassword.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.lnkCancelPassword.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkCancelPassword.LinkColor = System.Drawing.Color.White
		Me.lnkCancelPassword.Location = New System.Drawing.Point(228, 144)
		Me.lnkCancelPassword.Name = "lnkCancelPassword"
		Me.lnkCancelPassword.Size = New System.Drawing.Size(73, 20)
		Me.lnkCancelPassword.TabIndex = 77
		Me.lnkCancelPassword.TabStop = True
		Me.lnkCancelPassword.Text = "Cancel"
		Me.lnkCancelPassword.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lnkCancelPassword.VisitedLinkColor = System.Drawing.Color.White
		'
		'lnkOKPassword
		'
		Me.lnkOKPassword.ActiveLinkColor = System.Drawing.Color.White
		Me.lnkOKPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkOKPassword.DisabledLinkColor = System.Drawing.Color.White
		Me.lnkOKPassword.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.lnkOKPassword.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkOKPassword.LinkColor = System.Drawing.Color.White
		Me.lnkOKPassword.Location = New System.Drawing.Point(148, 144)
		Me.lnkOKPassword.Name = "lnkOKPassword"
		Me.lnkOKPassword.Size = New System.Drawing.Size(73, 20)
		Me.lnkOKPassword.TabIndex = 76
		Me.lnkOKPassword.TabStop = True
		Me.lnkOKPassword.Text = "OK"
		Me.lnkOKPassword.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lnkOKPassword.VisitedLinkColor = System.Drawing.Color.White
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.BackColor = System.Drawing.Color.White
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(32, 77)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(76, 14)
		Me.Label8.TabIndex = 29
		Me.Label8.Text = "Old Password"
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.BackColor = System.Drawing.Color.White
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(32, 105)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(83, 14)
		Me.Label11.TabIndex = 28
		Me.Label11.Text = "New Password"
		'
		'Label14
		'
		Me.Label14.AutoSize = True
		Me.Label14.BackColor = System.Drawing.Color.White
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(36, 42)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(227, 14)
		Me.Label14.TabIndex = 25
		Me.Label14.Text = "Please enter the old and new password"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.White
		Me.Label2.Location = New System.Drawing.Point(0, 1)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(365, 20)
		Me.Label2.TabIndex = 30
		Me.Label2.Text = " Change/Reset Password"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'pnlSignature
		'
		Me.pnlSignature.BackColor = System.Drawing.Color.White
		Me.pnlSignature.Controls.Add(Me.picSign)
		Me.pnlSignature.Controls.Add(Me.Label18)
		Me.pnlSignature.Controls.Add(Me.Label17)
		Me.pnlSignature.Controls.Add(Me.lblSignMsg)
		Me.pnlSignature.Controls.Add(Me.Label15)
		Me.pnlSignature.Controls.Add(Me.Label19)
		Me.pnlSignature.Controls.Add(Me.lnkDeleteSignature)
		Me.pnlSignature.Controls.Add(Me.lnkCloseSignature)
		Me.pnlSignature.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pnlSignature.ForeColor = System.Drawing.SystemColors.WindowText
		Me.pnlSignature.Location = New System.Drawing.Point(106, 148)
		Me.pnlSignature.Name = "pnlSignature"
		Me.pnlSignature.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pnlSignature.Size = New System.Drawing.Size(297, 269)
		Me.pnlSignature.TabIndex = 60
		Me.pnlSignature.TabStop = False
		Me.pnlSignature.Visible = False
		'
		'picSign
		'
		Me.picSign.BackColor = System.Drawing.Color.White
		Me.picSign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.picSign.Cursor = System.Windows.Forms.Cursors.Default
		Me.picSign.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.picSign.ForeColor = System.Drawing.SystemColors.WindowText
		Me.picSign.Location = New System.Drawing.Point(48, 65)
		Me.picSign.Name = "picSign"
		Me.picSign.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.picSign.Size = New System.Drawing.Size(192, 55)
		Me.picSign.TabIndex = 65
		Me.picSign.TabStop = False
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.BackColor = System.Drawing.Color.White
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(16, 129)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(90, 13)
		Me.Label18.TabIndex = 67
		Me.Label18.Text = "Instructions:"
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.BackColor = System.Drawing.Color.White
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(16, 129)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(260, 56)
		Me.Label17.TabIndex = 66
		Me.Label17.Text = "                             First scan the Agent's signature " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and save it on your computer as a " & _
		"2 x 0.5 Inch " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "image. Then double click inside the box to attach the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "image."
		'
		'lblSignMsg
		'
		Me.lblSignMsg.AutoSize = True
		Me.lblSignMsg.BackColor = System.Drawing.Color.White
		Me.lblSignMsg.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSignMsg.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lblSignMsg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSignMsg.Location = New System.Drawing.Point(16, 37)
		Me.lblSignMsg.Name = "lblSignMsg"
		Me.lblSignMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSignMsg.Size = New System.Drawing.Size(115, 14)
		Me.lblSignMsg.TabIndex = 64
		Me.lblSignMsg.Text = "Signature for Agent"
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.Color.White
		Me.Label15.Location = New System.Drawing.Point(0, 0)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(297, 20)
		Me.Label15.TabIndex = 61
		Me.Label15.Text = " Agent's Signature"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label19
		'
		Me.Label19.AutoSize = True
		Me.Label19.BackColor = System.Drawing.Color.White
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(16, 201)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(253, 28)
		Me.Label19.TabIndex = 68
		Me.Label19.Text = "You can also double click inside the box to change " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the image."
		'
		'lnkDeleteSignature
		'
		Me.lnkDeleteSignature.ActiveLinkColor = System.Drawing.Color.White
		Me.lnkDeleteSignature.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkDeleteSignature.DisabledLinkColor = System.Drawing.Color.White
		Me.lnkDeleteSignature.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.lnkDeleteSignature.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkDeleteSignature.LinkColor = System.Drawing.Color.White
		Me.lnkDeleteSignature.Location = New System.Drawing.Point(128, 238)
		Me.lnkDeleteSignature.Name = "lnkDeleteSignature"
		Me.lnkDeleteSignature.Size = New System.Drawing.Size(73, 20)
		Me.lnkDeleteSignature.TabIndex = 77
		Me.lnkDeleteSignature.TabStop = True
		Me.lnkDeleteSignature.Text = "Delete"
		Me.lnkDeleteSignature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lnkDeleteSignature.VisitedLinkColor = System.Drawing.Color.White
		'
		'lnkCloseSignature
		'
		Me.lnkCloseSignature.ActiveLinkColor = System.Drawing.Color.White
		Me.lnkCloseSignature.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkCloseSignature.DisabledLinkColor = System.Drawing.Color.White
		Me.lnkCloseSignature.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.lnkCloseSignature.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkCloseSignature.LinkColor = System.Drawing.Color.White
		Me.lnkCloseSignature.Location = New System.Drawing.Point(209, 239)
		Me.lnkCloseSignature.Name = "lnkCloseSignature"
		Me.lnkCloseSignature.Size = New System.Drawing.Size(73, 20)
		Me.lnkCloseSignature.TabIndex = 78
		Me.lnkCloseSignature.TabStop = True
		Me.lnkCloseSignature.Text = "Close"
		Me.lnkCloseSignature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lnkCloseSignature.VisitedLinkColor = System.Drawing.Color.White
		'
		'tabsAgentConfig
		'
		Me.tabsAgentConfig.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.tabsAgentConfig.Controls.Add(Me.tabGeneral)
		Me.tabsAgentConfig.Controls.Add(Me.tabLocations)
		Me.tabsAgentConfig.Controls.Add(Me.tabNotes)
		Me.tabsAgentConfig.Controls.Add(Me.tabPermissions)
		Me.tabsAgentConfig.Controls.Add(Me.tabIntegrations)
		Me.tabsAgentConfig.Location = New System.Drawing.Point(176, 0)
		Me.tabsAgentConfig.Name = "tabsAgentConfig"
		Me.tabsAgentConfig.SelectedIndex = 0
		Me.tabsAgentConfig.Size = New System.Drawing.Size(347, 440)
		Me.tabsAgentConfig.TabIndex = 2
		'
		'tabGeneral
		'
		Me.tabGeneral.Controls.Add(Me.pnlGeneral)
		Me.tabGeneral.Location = New System.Drawing.Point(4, 24)
		Me.tabGeneral.Name = "tabGeneral"
		Me.tabGeneral.Padding = New System.Windows.Forms.Padding(3)
		Me.tabGeneral.Size = New System.Drawing.Size(339, 412)
		Me.tabGeneral.TabIndex = 0
		Me.tabGeneral.Text = "General"
		Me.tabGeneral.UseVisualStyleBackColor = True
		'
		'pnlGeneral
		'
		Me.pnlGeneral.Controls.Add(Me.grpCommission)
		Me.pnlGeneral.Controls.Add(Me.grpLogin)
		Me.pnlGeneral.Controls.Add(Me.grpContactInfo)
		Me.pnlGeneral.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnlGeneral.Location = New System.Drawing.Point(3, 3)
		Me.pnlGeneral.Name = "pnlGeneral"
		Me.pnlGeneral.Padding = New System.Windows.Forms.Padding(4)
		Me.pnlGeneral.Size = New System.Drawing.Size(333, 406)
		Me.pnlGeneral.TabIndex = 81
		'
		'grpCommission
		'
		Me.grpCommission.Controls.Add(Me.txtComm)
		Me.grpCommission.Controls.Add(Me.txtFlatFee)
		Me.grpCommission.Controls.Add(Me.Label9)
		Me.grpCommission.Controls.Add(Me.Label13)
		Me.grpCommission.ForeColor = System.Drawing.Color.Black
		Me.grpCommission.Location = New System.Drawing.Point(4, 311)
		Me.grpCommission.Name = "grpCommission"
		Me.grpCommission.Padding = New System.Windows.Forms.Padding(4)
		Me.grpCommission.Size = New System.Drawing.Size(326, 63)
		Me.grpCommission.TabIndex = 3
		Me.grpCommission.TabStop = False
		Me.grpCommission.Text = "Commission"
		'
		'grpLogin
		'
		Me.grpLogin.Controls.Add(Me.chkResetPassword)
		Me.grpLogin.Controls.Add(Me.chkLockedOut)
		Me.grpLogin.Controls.Add(Me.cboDefaultBankAccountID)
		Me.grpLogin.Controls.Add(Me.lblDefaultBankAccountID)
		Me.grpLogin.Controls.Add(Me.cboLoc)
		Me.grpLogin.Controls.Add(Me.imgHelp)
		Me.grpLogin.Controls.Add(Me.lblLoc)
		Me.grpLogin.Controls.Add(Me.lblID)
		Me.grpLogin.Controls.Add(Me.txtPwd)
		Me.grpLogin.Controls.Add(Me.Label20)
		Me.grpLogin.Controls.Add(Me.txtUser)
		Me.grpLogin.ForeColor = System.Drawing.Color.Black
		Me.grpLogin.Location = New System.Drawing.Point(3, 171)
		Me.grpLogin.Name = "grpLogin"
		Me.grpLogin.Padding = New System.Windows.Forms.Padding(4)
		Me.grpLogin.Size = New System.Drawing.Size(326, 134)
		Me.grpLogin.TabIndex = 2
		Me.grpLogin.TabStop = False
		Me.grpLogin.Text = "Login"
		'
		'cboDefaultBankAccountID
		'
		Me.cboDefaultBankAccountID.BackColor = System.Drawing.SystemColors.Window
		Me.cboDefaultBankAccountID.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboDefaultBankAccountID.DisplayMember = "Name"
		Me.cboDefaultBankAccountID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboDefaultBankAccountID.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.cboDefaultBankAccountID.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboDefaultBankAccountID.Location = New System.Drawing.Point(78, 97)
		Me.cboDefaultBankAccountID.Name = "cboDefaultBankAccountID"
		Me.cboDefaultBankAccountID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboDefaultBankAccountID.Size = New System.Drawing.Size(229, 23)
		Me.cboDefaultBankAccountID.TabIndex = 75
		'
		'lblDefaultBankAccountID
		'
		Me.lblDefaultBankAccountID.AutoSize = True
		Me.lblDefaultBankAccountID.BackColor = System.Drawing.Color.White
		Me.lblDefaultBankAccountID.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDefaultBankAccountID.Font = New System.Drawing.Font("Arial", 8.25!)
		Me.lblDefaultBankAccountID.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDefaultBankAccountID.Location = New System.Drawing.Point(10, 95)
		Me.lblDefaultBankAccountID.Name = "lblDefaultBankAccountID"
		Me.lblDefaultBankAccountID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDefaultBankAccountID.Size = New System.Drawing.Size(68, 28)
		Me.lblDefaultBankAccountID.TabIndex = 76
		Me.lblDefaultBankAccountID.Text = "Default Bank" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Account"
		'
		'grpContactInfo
		'
		Me.grpContactInfo.Controls.Add(Me.txtEmail)
		Me.grpContactInfo.Controls.Add(Me.lblEmail)
		Me.grpContactInfo.Controls.Add(Me.Label3)
		Me.grpContactInfo.Controls.Add(Me.Label4)
		Me.grpContactInfo.Controls.Add(Me.txtAdd)
		Me.grpContactInfo.Controls.Add(Me.txtCity)
		Me.grpContactInfo.Controls.Add(Me.Label5)
		Me.grpContactInfo.Controls.Add(Me.txtPh2)
		Me.grpContactInfo.Controls.Add(Me.txtName)
		Me.grpContactInfo.Controls.Add(Me.txtZip)
		Me.grpContactInfo.Controls.Add(Me.txtPh1)
		Me.grpContactInfo.Controls.Add(Me.cboState)
		Me.grpContactInfo.ForeColor = System.Drawing.Color.Black
		Me.grpContactInfo.Location = New System.Drawing.Point(3, 7)
		Me.grpContactInfo.Name = "grpContactInfo"
		Me.grpContactInfo.Padding = New System.Windows.Forms.Padding(4)
		Me.grpContactInfo.Size = New System.Drawing.Size(327, 163)
		Me.grpContactInfo.TabIndex = 0
		Me.grpContactInfo.TabStop = False
		Me.grpContactInfo.Text = "Contact Information"
		'
		'txtEmail
		'
		Me.txtEmail.Location = New System.Drawing.Point(80, 129)
		Me.txtEmail.Name = "txtEmail"
		Me.txtEmail.Size = New System.Drawing.Size(229, 22)
		Me.txtEmail.TabIndex = 50
		'
		'lblEmail
		'
		Me.lblEmail.AutoSize = True
		Me.lblEmail.Font = New System.Drawing.Font("Arial", 8.25!)
		Me.lblEmail.Location = New System.Drawing.Point(10, 136)
		Me.lblEmail.Name = "lblEmail"
		Me.lblEmail.Size = New System.Drawing.Size(31, 14)
		Me.lblEmail.TabIndex = 49
		Me.lblEmail.Text = "Email"
		'
		'tabLocations
		'
		Me.tabLocations.Controls.Add(Me.pnlLocations)
		Me.tabLocations.Location = New System.Drawing.Point(4, 22)
		Me.tabLocations.Name = "tabLocations"
		Me.tabLocations.Padding = New System.Windows.Forms.Padding(3)
		Me.tabLocations.Size = New System.Drawing.Size(339, 414)
		Me.tabLocations.TabIndex = 4
		Me.tabLocations.Text = "Locations"
		Me.tabLocations.UseVisualStyleBackColor = True
		'
		'pnlLocations
		'
		Me.pnlLocations.Controls.Add(Me.cboDefaultLocation)
		Me.pnlLocations.Controls.Add(Me.Label21)
		Me.pnlLocations.Controls.Add(Me.btnRemoveAll)
		Me.pnlLocations.Controls.Add(Me.btnRemoveLocation)
		Me.pnlLocations.Controls.Add(Me.btnAddAllLocations)
		Me.pnlLocations.Controls.Add(Me.btnAddLocation)
		Me.pnlLocations.Controls.Add(Me.lstAssignedLocations)
		Me.pnlLocations.Controls.Add(Me.Label6)
		Me.pnlLocations.Controls.Add(Me.lstAllLocations)
		Me.pnlLocations.Controls.Add(Me.Label1)
		Me.pnlLocations.Location = New System.Drawing.Point(4, 7)
		Me.pnlLocations.Name = "pnlLocations"
		Me.pnlLocations.Size = New System.Drawing.Size(332, 399)
		Me.pnlLocations.TabIndex = 0
		'
		'cboDefaultLocation
		'
		Me.cboDefaultLocation.DisplayMember = "Name"
		Me.cboDefaultLocation.FormattingEnabled = True
		Me.cboDefaultLocation.Location = New System.Drawing.Point(180, 220)
		Me.cboDefaultLocation.Name = "cboDefaultLocation"
		Me.cboDefaultLocation.Size = New System.Drawing.Size(123, 23)
		Me.cboDefaultLocation.TabIndex = 27
		Me.cboDefaultLocation.ValueMember = "Name"
		'
		'Label21
		'
		Me.Label21.AutoSize = True
		Me.Label21.Location = New System.Drawing.Point(57, 227)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(101, 16)
		Me.Label21.TabIndex = 26
		Me.Label21.Text = "Default Location"
		'
		'btnRemoveAll
		'
		Me.btnRemoveAll.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnRemoveAll.Location = New System.Drawing.Point(138, 140)
		Me.btnRemoveAll.Name = "btnRemoveAll"
		Me.btnRemoveAll.Size = New System.Drawing.Size(41, 31)
		Me.btnRemoveAll.TabIndex = 23
		Me.btnRemoveAll.Text = " <<"
		Me.btnRemoveAll.UseVisualStyleBackColor = True
		'
		'btnRemoveLocation
		'
		Me.btnRemoveLocation.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnRemoveLocation.Location = New System.Drawing.Point(138, 108)
		Me.btnRemoveLocation.Name = "btnRemoveLocation"
		Me.btnRemoveLocation.Size = New System.Drawing.Size(41, 31)
		Me.btnRemoveLocation.TabIndex = 22
		Me.btnRemoveLocation.Text = " <"
		Me.btnRemoveLocation.UseVisualStyleBackColor = True
		'
		'btnAddAllLocations
		'
		Me.btnAddAllLocations.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnAddAllLocations.Location = New System.Drawing.Point(138, 64)
		Me.btnAddAllLocations.Name = "btnAddAllLocations"
		Me.btnAddAllLocations.Size = New System.Drawing.Size(41, 31)
		Me.btnAddAllLocations.TabIndex = 21
		Me.btnAddAllLocations.Text = " >>"
		Me.btnAddAllLocations.UseVisualStyleBackColor = True
		'
		'btnAddLocation
		'
		Me.btnAddLocation.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnAddLocation.Location = New System.Drawing.Point(138, 33)
		Me.btnAddLocation.Name = "btnAddLocation"
		Me.btnAddLocation.Size = New System.Drawing.Size(41, 31)
		Me.btnAddLocation.TabIndex = 20
		Me.btnAddLocation.Text = " >"
		Me.btnAddLocation.UseVisualStyleBackColor = True
		'
		'lstAssignedLocations
		'
		Me.lstAssignedLocations.FormattingEnabled = True
		Me.lstAssignedLocations.ItemHeight = 15
		Me.lstAssignedLocations.Location = New System.Drawing.Point(187, 32)
		Me.lstAssignedLocations.Name = "lstAssignedLocations"
		Me.lstAssignedLocations.Size = New System.Drawing.Size(123, 139)
		Me.lstAssignedLocations.TabIndex = 19
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.Location = New System.Drawing.Point(189, 13)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(122, 16)
		Me.Label6.TabIndex = 18
		Me.Label6.Text = "Assigned Locations"
		'
		'lstAllLocations
		'
		Me.lstAllLocations.FormattingEnabled = True
		Me.lstAllLocations.ItemHeight = 15
		Me.lstAllLocations.Location = New System.Drawing.Point(7, 33)
		Me.lstAllLocations.Name = "lstAllLocations"
		Me.lstAllLocations.Size = New System.Drawing.Size(123, 139)
		Me.lstAllLocations.TabIndex = 17
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(8, 13)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(83, 16)
		Me.Label1.TabIndex = 16
		Me.Label1.Text = "All Locations"
		'
		'tabNotes
		'
		Me.tabNotes.Controls.Add(Me.txtNote)
		Me.tabNotes.Location = New System.Drawing.Point(4, 22)
		Me.tabNotes.Name = "tabNotes"
		Me.tabNotes.Padding = New System.Windows.Forms.Padding(4)
		Me.tabNotes.Size = New System.Drawing.Size(339, 414)
		Me.tabNotes.TabIndex = 1
		Me.tabNotes.Text = "Notes"
		Me.tabNotes.UseVisualStyleBackColor = True
		'
		'tabPermissions
		'
		Me.tabPermissions.Controls.Add(Me.pnlPermissions)
		Me.tabPermissions.Location = New System.Drawing.Point(4, 22)
		Me.tabPermissions.Name = "tabPermissions"
		Me.tabPermissions.Size = New System.Drawing.Size(339, 414)
		Me.tabPermissions.TabIndex = 2
		Me.tabPermissions.Text = "Permissions"
		Me.tabPermissions.UseVisualStyleBackColor = True
		'
		'pnlPermissions
		'
		Me.pnlPermissions.Controls.Add(Me.chkEODReport)
		Me.pnlPermissions.Controls.Add(Me.Label7)
		Me.pnlPermissions.Controls.Add(Me.cboTitle)
		Me.pnlPermissions.Controls.Add(Me.chkDelPayments)
		Me.pnlPermissions.Controls.Add(Me.chkDel)
		Me.pnlPermissions.Controls.Add(Me.chkDaily)
		Me.pnlPermissions.Controls.Add(Me.chkRec)
		Me.pnlPermissions.Controls.Add(Me.chkBus)
		Me.pnlPermissions.Controls.Add(Me.chkPreFill)
		Me.pnlPermissions.Controls.Add(Me.chkSet)
		Me.pnlPermissions.Controls.Add(Me.chkPost)
		Me.pnlPermissions.Controls.Add(Me.chkCheck)
		Me.pnlPermissions.Controls.Add(Me.chkMail)
		Me.pnlPermissions.Controls.Add(Me.chkAdmin)
		Me.pnlPermissions.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnlPermissions.Location = New System.Drawing.Point(0, 0)
		Me.pnlPermissions.Name = "pnlPermissions"
		Me.pnlPermissions.Padding = New System.Windows.Forms.Padding(4)
		Me.pnlPermissions.Size = New System.Drawing.Size(339, 414)
		Me.pnlPermissions.TabIndex = 73
		'
		'chkEODReport
		'
		Me.chkEODReport.AutoSize = True
		Me.chkEODReport.BackColor = System.Drawing.Color.White
		Me.chkEODReport.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkEODReport.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkEODReport.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkEODReport.Location = New System.Drawing.Point(37, 104)
		Me.chkEODReport.Name = "chkEODReport"
		Me.chkEODReport.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkEODReport.Size = New System.Drawing.Size(155, 18)
		Me.chkEODReport.TabIndex = 74
		Me.chkEODReport.Text = "Access End of Day Report"
		Me.chkEODReport.UseVisualStyleBackColor = False
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Location = New System.Drawing.Point(34, 14)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(32, 16)
		Me.Label7.TabIndex = 73
		Me.Label7.Text = "Title"
		'
		'cboTitle
		'
		Me.cboTitle.FormattingEnabled = True
		Me.cboTitle.Items.AddRange(New Object() {"Accounting", "Agent/CSR", "IT", "Marketing", "Office Manager", "Operations", "ROM", "Zone Manager"})
		Me.cboTitle.Location = New System.Drawing.Point(83, 11)
		Me.cboTitle.Name = "cboTitle"
		Me.cboTitle.Size = New System.Drawing.Size(172, 23)
		Me.cboTitle.TabIndex = 72
		'
		'chkDelPayments
		'
		Me.chkDelPayments.AutoSize = True
		Me.chkDelPayments.BackColor = System.Drawing.Color.White
		Me.chkDelPayments.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDelPayments.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDelPayments.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDelPayments.Location = New System.Drawing.Point(35, 374)
		Me.chkDelPayments.Name = "chkDelPayments"
		Me.chkDelPayments.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDelPayments.Size = New System.Drawing.Size(218, 18)
		Me.chkDelPayments.TabIndex = 71
		Me.chkDelPayments.Text = "Allow Deleting of Payments and Policies"
		Me.chkDelPayments.UseVisualStyleBackColor = False
		Me.chkDelPayments.Visible = False
		'
		'tabIntegrations
		'
		Me.tabIntegrations.Controls.Add(Me.pnlIntegration)
		Me.tabIntegrations.Location = New System.Drawing.Point(4, 24)
		Me.tabIntegrations.Name = "tabIntegrations"
		Me.tabIntegrations.Size = New System.Drawing.Size(339, 412)
		Me.tabIntegrations.TabIndex = 3
		Me.tabIntegrations.Text = "Integration"
		Me.tabIntegrations.UseVisualStyleBackColor = True
		'
		'pnlIntegration
		'
		Me.pnlIntegration.Controls.Add(Me.pnlAgencyBuzzID)
		Me.pnlIntegration.Controls.Add(Me.grpVelsaRio)
		Me.pnlIntegration.Controls.Add(Me.grpEZLynx)
		Me.pnlIntegration.Controls.Add(Me.grpAgencyBuzz)
		Me.pnlIntegration.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnlIntegration.Location = New System.Drawing.Point(0, 0)
		Me.pnlIntegration.Name = "pnlIntegration"
		Me.pnlIntegration.Padding = New System.Windows.Forms.Padding(4)
		Me.pnlIntegration.Size = New System.Drawing.Size(339, 412)
		Me.pnlIntegration.TabIndex = 0
		'
		'pnlAgencyBuzzID
		'
		Me.pnlAgencyBuzzID.Controls.Add(Me.splitAgencyBuzzID)
		Me.pnlAgencyBuzzID.Location = New System.Drawing.Point(5000, 5000)
		Me.pnlAgencyBuzzID.Name = "pnlAgencyBuzzID"
		Me.pnlAgencyBuzzID.Size = New System.Drawing.Size(314, 321)
		Me.pnlAgencyBuzzID.TabIndex = 5
		Me.pnlAgencyBuzzID.Visible = False
		'
		'splitAgencyBuzzID
		'
		Me.splitAgencyBuzzID.Dock = System.Windows.Forms.DockStyle.Fill
		Me.splitAgencyBuzzID.Location = New System.Drawing.Point(0, 0)
		Me.splitAgencyBuzzID.Name = "splitAgencyBuzzID"
		Me.splitAgencyBuzzID.Orientation = System.Windows.Forms.Orientation.Horizontal
		'
		'splitAgencyBuzzID.Panel1
		'
		Me.splitAgencyBuzzID.Panel1.Controls.Add(Me.grpAgencyBuzzIDs)
		'
		'splitAgencyBuzzID.Panel2
		'
		Me.splitAgencyBuzzID.Panel2.Controls.Add(Me.btnAgencyBuzzIDCancel)
		Me.splitAgencyBuzzID.Panel2.Controls.Add(Me.btnAgencyBuzzIDSave)
		Me.splitAgencyBuzzID.Size = New System.Drawing.Size(314, 321)
		Me.splitAgencyBuzzID.SplitterDistance = 269
		Me.splitAgencyBuzzID.SplitterWidth = 6
		Me.splitAgencyBuzzID.TabIndex = 5
		'
		'grpAgencyBuzzIDs
		'
		Me.grpAgencyBuzzIDs.Controls.Add(Me.dgvAgencyBuzzID)
		Me.grpAgencyBuzzIDs.Dock = System.Windows.Forms.DockStyle.Fill
		Me.grpAgencyBuzzIDs.Location = New System.Drawing.Point(0, 0)
		Me.grpAgencyBuzzIDs.Name = "grpAgencyBuzzIDs"
		Me.grpAgencyBuzzIDs.Size = New System.Drawing.Size(314, 269)
		Me.grpAgencyBuzzIDs.TabIndex = 4
		Me.grpAgencyBuzzIDs.TabStop = False
		Me.grpAgencyBuzzIDs.Text = "Select your AgencyBuzz ID"
		'
		'dgvAgencyBuzzID
		'
		Me.dgvAgencyBuzzID.AllowUserToAddRows = False
		Me.dgvAgencyBuzzID.AllowUserToDeleteRows = False
		Me.dgvAgencyBuzzID.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dgvAgencyBuzzID.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserEmailAddress, Me.UserID})
		Me.dgvAgencyBuzzID.Dock = System.Windows.Forms.DockStyle.Fill
		Me.dgvAgencyBuzzID.Location = New System.Drawing.Point(3, 18)
		Me.dgvAgencyBuzzID.MultiSelect = False
		Me.dgvAgencyBuzzID.Name = "dgvAgencyBuzzID"
		Me.dgvAgencyBuzzID.ReadOnly = True
		Me.dgvAgencyBuzzID.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
		Me.dgvAgencyBuzzID.RowHeadersWidth = 25
		Me.dgvAgencyBuzzID.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.dgvAgencyBuzzID.Size = New System.Drawing.Size(308, 248)
		Me.dgvAgencyBuzzID.TabIndex = 0
		'
		'UserEmailAddress
		'
		Me.UserEmailAddress.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
		Me.UserEmailAddress.DataPropertyName = "EmailAddress"
		Me.UserEmailAddress.HeaderText = "AgencyBuzz ID"
		Me.UserEmailAddress.MinimumWidth = 200
		Me.UserEmailAddress.Name = "UserEmailAddress"
		Me.UserEmailAddress.ReadOnly = True
		'
		'UserID
		'
		Me.UserID.DataPropertyName = "UserID"
		Me.UserID.HeaderText = "AgencyBuzz User ID"
		Me.UserID.Name = "UserID"
		Me.UserID.ReadOnly = True
		Me.UserID.Visible = False
		'
		'btnAgencyBuzzIDCancel
		'
		Me.btnAgencyBuzzIDCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnAgencyBuzzIDCancel.Location = New System.Drawing.Point(236, -1)
		Me.btnAgencyBuzzIDCancel.Name = "btnAgencyBuzzIDCancel"
		Me.btnAgencyBuzzIDCancel.Size = New System.Drawing.Size(75, 31)
		Me.btnAgencyBuzzIDCancel.TabIndex = 1
		Me.btnAgencyBuzzIDCancel.Text = "Cancel"
		Me.btnAgencyBuzzIDCancel.UseVisualStyleBackColor = True
		'
		'btnAgencyBuzzIDSave
		'
		Me.btnAgencyBuzzIDSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnAgencyBuzzIDSave.Location = New System.Drawing.Point(155, -1)
		Me.btnAgencyBuzzIDSave.Name = "btnAgencyBuzzIDSave"
		Me.btnAgencyBuzzIDSave.Size = New System.Drawing.Size(75, 31)
		Me.btnAgencyBuzzIDSave.TabIndex = 0
		Me.btnAgencyBuzzIDSave.Text = "Save"
		Me.btnAgencyBuzzIDSave.UseVisualStyleBackColor = True
		'
		'grpVelsaRio
		'
		Me.grpVelsaRio.Controls.Add(Me.txtVelsaRioAccount)
		Me.grpVelsaRio.ForeColor = System.Drawing.Color.Black
		Me.grpVelsaRio.Location = New System.Drawing.Point(6, 66)
		Me.grpVelsaRio.Name = "grpVelsaRio"
		Me.grpVelsaRio.Padding = New System.Windows.Forms.Padding(4)
		Me.grpVelsaRio.Size = New System.Drawing.Size(320, 51)
		Me.grpVelsaRio.TabIndex = 1
		Me.grpVelsaRio.TabStop = False
		Me.grpVelsaRio.Text = "VelsaRio User Name"
		'
		'txtVelsaRioAccount
		'
		Me.txtVelsaRioAccount.Dock = System.Windows.Forms.DockStyle.Fill
		Me.txtVelsaRioAccount.Location = New System.Drawing.Point(4, 19)
		Me.txtVelsaRioAccount.Name = "txtVelsaRioAccount"
		Me.txtVelsaRioAccount.Size = New System.Drawing.Size(312, 22)
		Me.txtVelsaRioAccount.TabIndex = 0
		'
		'grpEZLynx
		'
		Me.grpEZLynx.Controls.Add(Me.txtEZLynxAccount)
		Me.grpEZLynx.ForeColor = System.Drawing.Color.Black
		Me.grpEZLynx.Location = New System.Drawing.Point(6, 124)
		Me.grpEZLynx.Name = "grpEZLynx"
		Me.grpEZLynx.Padding = New System.Windows.Forms.Padding(4)
		Me.grpEZLynx.Size = New System.Drawing.Size(320, 51)
		Me.grpEZLynx.TabIndex = 2
		Me.grpEZLynx.TabStop = False
		Me.grpEZLynx.Text = "EZLynx User Name"
		'
		'txtEZLynxAccount
		'
		Me.txtEZLynxAccount.Dock = System.Windows.Forms.DockStyle.Fill
		Me.txtEZLynxAccount.Location = New System.Drawing.Point(4, 19)
		Me.txtEZLynxAccount.Name = "txtEZLynxAccount"
		Me.txtEZLynxAccount.Size = New System.Drawing.Size(312, 22)
		Me.txtEZLynxAccount.TabIndex = 0
		'
		'grpAgencyBuzz
		'
		Me.grpAgencyBuzz.Controls.Add(Me.lnkAgencyBuzzID)
		Me.grpAgencyBuzz.ForeColor = System.Drawing.Color.Black
		Me.grpAgencyBuzz.Location = New System.Drawing.Point(6, 8)
		Me.grpAgencyBuzz.Name = "grpAgencyBuzz"
		Me.grpAgencyBuzz.Padding = New System.Windows.Forms.Padding(4)
		Me.grpAgencyBuzz.Size = New System.Drawing.Size(320, 51)
		Me.grpAgencyBuzz.TabIndex = 0
		Me.grpAgencyBuzz.TabStop = False
		Me.grpAgencyBuzz.Text = "AgencyBuzz ID"
		'
		'lnkAgencyBuzzID
		'
		Me.lnkAgencyBuzzID.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkAgencyBuzzID.AutoSize = True
		Me.lnkAgencyBuzzID.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.lnkAgencyBuzzID.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lnkAgencyBuzzID.Location = New System.Drawing.Point(7, 23)
		Me.lnkAgencyBuzzID.Name = "lnkAgencyBuzzID"
		Me.lnkAgencyBuzzID.Size = New System.Drawing.Size(141, 16)
		Me.lnkAgencyBuzzID.TabIndex = 57
		Me.lnkAgencyBuzzID.TabStop = True
		Me.lnkAgencyBuzzID.Text = "Click Here to Configure"
		Me.lnkAgencyBuzzID.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		'
		'SplitContainer1
		'
		Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.SplitContainer1.IsSplitterFixed = True
		Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
		Me.SplitContainer1.Name = "SplitContainer1"
		Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
		Me.SplitContainer1.Panel1MinSize = 40
		'
		'SplitContainer1.Panel2
		'
		Me.SplitContainer1.Panel2.Controls.Add(Me.lblSearch)
		Me.SplitContainer1.Panel2.Controls.Add(Me.btnSearch)
		Me.SplitContainer1.Panel2.Controls.Add(Me.searchID)
		Me.SplitContainer1.Panel2.Controls.Add(Me.searchString)
		Me.SplitContainer1.Panel2.Controls.Add(Me.tabsAgentConfig)
		Me.SplitContainer1.Panel2.Controls.Add(Me.lstAgents)
		Me.SplitContainer1.Panel2.Controls.Add(Me.btnCancel)
		Me.SplitContainer1.Panel2.Controls.Add(Me.btnSave)
		Me.SplitContainer1.Panel2.Controls.Add(Me.lblDetail)
		Me.SplitContainer1.Panel2.Controls.Add(Me.pnlOptions)
		Me.SplitContainer1.Size = New System.Drawing.Size(535, 594)
		Me.SplitContainer1.SplitterDistance = 45
		Me.SplitContainer1.SplitterWidth = 6
		Me.SplitContainer1.TabIndex = 85
		'
		'lblSearch
		'
		Me.lblSearch.BackColor = System.Drawing.Color.White
		Me.lblSearch.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lblSearch.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSearch.Location = New System.Drawing.Point(16, 5)
		Me.lblSearch.Name = "lblSearch"
		Me.lblSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSearch.Size = New System.Drawing.Size(121, 15)
		Me.lblSearch.TabIndex = 53
		Me.lblSearch.Text = "ID #      Agent Name"
		'
		'btnSearch
		'
		Me.btnSearch.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.btnSearch.Font = New System.Drawing.Font("Arial", 6.0!)
		Me.btnSearch.Location = New System.Drawing.Point(137, 21)
		Me.btnSearch.Name = "btnSearch"
		Me.btnSearch.Size = New System.Drawing.Size(37, 25)
		Me.btnSearch.TabIndex = 52
		Me.btnSearch.Text = "Search"
		Me.btnSearch.UseVisualStyleBackColor = True
		'
		'searchID
		'
		Me.searchID.AcceptsReturn = True
		Me.searchID.BackColor = System.Drawing.Color.White
		Me.searchID.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.searchID.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.searchID.ForeColor = System.Drawing.SystemColors.WindowText
		Me.searchID.Location = New System.Drawing.Point(11, 24)
		Me.searchID.MaxLength = 4
		Me.searchID.Name = "searchID"
		Me.searchID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.searchID.Size = New System.Drawing.Size(36, 22)
		Me.searchID.TabIndex = 50
		'
		'searchString
		'
		Me.searchString.AcceptsReturn = True
		Me.searchString.BackColor = System.Drawing.Color.White
		Me.searchString.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.searchString.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.searchString.ForeColor = System.Drawing.SystemColors.WindowText
		Me.searchString.Location = New System.Drawing.Point(49, 24)
		Me.searchString.MaxLength = 20
		Me.searchString.Name = "searchString"
		Me.searchString.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.searchString.Size = New System.Drawing.Size(88, 22)
		Me.searchString.TabIndex = 51
		'
		'frmAgents
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(535, 594)
		Me.Controls.Add(Me.SplitContainer1)
		Me.Controls.Add(Me.pnlSignature)
		Me.Controls.Add(Me.pnlPasswordChange)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 9.25!)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(17, 42)
		Me.Name = "frmAgents"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Setup Agents/CSRs/Users"
		CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlOptions.ResumeLayout(False)
		Me.pnlOptions.PerformLayout()
		Me.pnlPasswordChange.ResumeLayout(False)
		Me.pnlPasswordChange.PerformLayout()
		Me.pnlSignature.ResumeLayout(False)
		Me.pnlSignature.PerformLayout()
		CType(Me.picSign, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tabsAgentConfig.ResumeLayout(False)
		Me.tabGeneral.ResumeLayout(False)
		Me.pnlGeneral.ResumeLayout(False)
		Me.grpCommission.ResumeLayout(False)
		Me.grpCommission.PerformLayout()
		Me.grpLogin.ResumeLayout(False)
		Me.grpLogin.PerformLayout()
		Me.grpContactInfo.ResumeLayout(False)
		Me.grpContactInfo.PerformLayout()
		Me.tabLocations.ResumeLayout(False)
		Me.pnlLocations.ResumeLayout(False)
		Me.pnlLocations.PerformLayout()
		Me.tabNotes.ResumeLayout(False)
		Me.tabNotes.PerformLayout()
		Me.tabPermissions.ResumeLayout(False)
		Me.pnlPermissions.ResumeLayout(False)
		Me.pnlPermissions.PerformLayout()
		Me.tabIntegrations.ResumeLayout(False)
		Me.pnlIntegration.ResumeLayout(False)
		Me.pnlAgencyBuzzID.ResumeLayout(False)
		Me.splitAgencyBuzzID.Panel1.ResumeLayout(False)
		Me.splitAgencyBuzzID.Panel2.ResumeLayout(False)
		CType(Me.splitAgencyBuzzID, System.ComponentModel.ISupportInitialize).EndInit()
		Me.splitAgencyBuzzID.ResumeLayout(False)
		Me.grpAgencyBuzzIDs.ResumeLayout(False)
		CType(Me.dgvAgencyBuzzID, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpVelsaRio.ResumeLayout(False)
		Me.grpVelsaRio.PerformLayout()
		Me.grpEZLynx.ResumeLayout(False)
		Me.grpEZLynx.PerformLayout()
		Me.grpAgencyBuzz.ResumeLayout(False)
		Me.grpAgencyBuzz.PerformLayout()
		Me.SplitContainer1.Panel2.ResumeLayout(False)
		Me.SplitContainer1.Panel2.PerformLayout()
		CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.SplitContainer1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
