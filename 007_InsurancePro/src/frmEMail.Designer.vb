Partial Class frmEmail
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmail))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnSelectClientE = New System.Windows.Forms.Button()
        Me.btnShowContactList = New System.Windows.Forms.Button()
        Me.btnSelectClientCompose = New System.Windows.Forms.Button()
        Me.btnAddAttachment = New System.Windows.Forms.Button()
        Me.btnRemoveAttachment = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.dlgFileOpenOpen = New System.Windows.Forms.OpenFileDialog()
        Me.lblPOPUserID = New System.Windows.Forms.Label()
        Me.lblSubjectCompose = New System.Windows.Forms.Label()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me._Label3_2 = New System.Windows.Forms.Label()
        Me.lblAttachmentsCompose = New System.Windows.Forms.Label()
        Me._Label4_0 = New System.Windows.Forms.Label()
        Me._Label4_2 = New System.Windows.Forms.Label()
        Me.rbLeaveMessagesOnServer = New System.Windows.Forms.RadioButton()
        Me.rbRemoveMessagesFromServer = New System.Windows.Forms.RadioButton()
        Me.rbPlainTextView = New System.Windows.Forms.RadioButton()
        Me.rbHTMLView = New System.Windows.Forms.RadioButton()
        Me.splitMenu = New System.Windows.Forms.SplitContainer()
        Me.lblHelpMessageTitle = New System.Windows.Forms.Label()
        Me.lblHelpMessage = New System.Windows.Forms.Label()
        Me.lnkComposeEmail = New System.Windows.Forms.LinkLabel()
        Me.lnkCheckForEmail = New System.Windows.Forms.LinkLabel()
        Me.lnkViewInbox = New System.Windows.Forms.LinkLabel()
        Me.lnkViewSentItems = New System.Windows.Forms.LinkLabel()
        Me.lnkSetupAccounts = New System.Windows.Forms.LinkLabel()
        Me.lnkExit = New System.Windows.Forms.LinkLabel()
        Me.pnlAccountSetup = New System.Windows.Forms.GroupBox()
        Me.lnkAdvancedSettings = New System.Windows.Forms.LinkLabel()
        Me.chkSavePassword = New System.Windows.Forms.CheckBox()
        Me.txtPOPPassword = New System.Windows.Forms.TextBox()
        Me.txtPOPUserID = New System.Windows.Forms.TextBox()
        Me.txtEmailAddress = New System.Windows.Forms.TextBox()
        Me.txtPOPServer = New System.Windows.Forms.TextBox()
        Me.txtSMTPServer = New System.Windows.Forms.TextBox()
        Me.cboAccounts = New System.Windows.Forms.ComboBox()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.lblPOPPassword = New System.Windows.Forms.Label()
        Me.lblEmailAccountName = New System.Windows.Forms.Label()
        Me.lblEmailAddress = New System.Windows.Forms.Label()
        Me.lblPOPServer = New System.Windows.Forms.Label()
        Me.lblSMTPServer = New System.Windows.Forms.Label()
        Me.lnkSaveChanges = New System.Windows.Forms.LinkLabel()
        Me.lnkCreateAccount = New System.Windows.Forms.LinkLabel()
        Me.lnkDeleteAccount = New System.Windows.Forms.LinkLabel()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblCreateEmailWarning = New System.Windows.Forms.Label()
        Me.pnlAdvancedSetup = New System.Windows.Forms.GroupBox()
        Me.cboSmtpEncType = New System.Windows.Forms.ComboBox()
        Me.pnlSMTPAuth = New System.Windows.Forms.GroupBox()
        Me.rbSMTPAuthDifferent = New System.Windows.Forms.RadioButton()
        Me.rbSMTPAuthSameAsPOP = New System.Windows.Forms.RadioButton()
        Me.txtSMTPPassword = New System.Windows.Forms.TextBox()
        Me.txtSMTPUserID = New System.Windows.Forms.TextBox()
        Me.lblSMTPPassword = New System.Windows.Forms.Label()
        Me.lblSMTPUserID = New System.Windows.Forms.Label()
        Me.lnkResetPortsToDefault = New System.Windows.Forms.LinkLabel()
        Me.btnDoneAdvancedSettings = New System.Windows.Forms.Button()
        Me.chkSMTPUseEncrypt = New System.Windows.Forms.CheckBox()
        Me.cboPopEncType = New System.Windows.Forms.ComboBox()
        Me.chkPOPUseEncrypt = New System.Windows.Forms.CheckBox()
        Me.chkSMTPRequiresAuth = New System.Windows.Forms.CheckBox()
        Me.txtSMTPPort = New System.Windows.Forms.TextBox()
        Me.lblSMTPPort = New System.Windows.Forms.Label()
        Me.txtPOPPort = New System.Windows.Forms.TextBox()
        Me.lblPOPPort = New System.Windows.Forms.Label()
        Me.pnlComposeEmail = New System.Windows.Forms.GroupBox()
        Me.splitNewMessage = New System.Windows.Forms.SplitContainer()
        Me.lblSelectedClientCompose = New System.Windows.Forms.Label()
        Me.txtSelectedClientCompose = New System.Windows.Forms.TextBox()
        Me.lstAttachmentsCompose = New System.Windows.Forms.ListBox()
        Me.lblFromCompose = New System.Windows.Forms.Label()
        Me.lblToCompose = New System.Windows.Forms.Label()
        Me.txtToCompose = New System.Windows.Forms.TextBox()
        Me.lblMessageBody = New System.Windows.Forms.Label()
        Me.txtSubjectCompose = New System.Windows.Forms.TextBox()
        Me.cboFromEmailAccount = New System.Windows.Forms.ComboBox()
        Me.splitNewMsg2 = New System.Windows.Forms.SplitContainer()
        Me.txtBody = New System.Windows.Forms.TextBox()
        Me.chkSaveInSentFolder = New System.Windows.Forms.CheckBox()
        Me.btnSendEmail = New System.Windows.Forms.Button()
        Me.pnlEmails = New System.Windows.Forms.GroupBox()
        Me.splitMessage = New System.Windows.Forms.SplitContainer()
        Me.lblChooseEmailAccount = New System.Windows.Forms.Label()
        Me.cboEmailAccount = New System.Windows.Forms.ComboBox()
        Me.btnSendAndReceive = New System.Windows.Forms.Button()
        Me.splitMessage1 = New System.Windows.Forms.SplitContainer()
        Me.dgvEmails = New System.Windows.Forms.DataGridView()
        Me.colEmailRecipient = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEmailSubject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEmailDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.splitMessage2 = New System.Windows.Forms.SplitContainer()
        Me.txtSelectedClientE = New System.Windows.Forms.TextBox()
        Me.lblSelectedClientE = New System.Windows.Forms.Label()
        Me.splitMessageBottom = New System.Windows.Forms.SplitContainer()
        Me.pnlMessageContents = New System.Windows.Forms.Panel()
        Me.txtEmailBody = New System.Windows.Forms.TextBox()
        Me.IE = New System.Windows.Forms.WebBrowser()
        Me.lnkFixOldEmails = New System.Windows.Forms.LinkLabel()
        Me.lnkDeleteEmail = New System.Windows.Forms.LinkLabel()
        Me.lblFixOldEmails = New System.Windows.Forms.Label()
        Me.lnkPrintEmail = New System.Windows.Forms.LinkLabel()
        Me.lnkForwardEmail = New System.Windows.Forms.LinkLabel()
        Me.lnkReplyEmail = New System.Windows.Forms.LinkLabel()
        Me.lnkViewAttachments = New System.Windows.Forms.LinkLabel()
        Me.pnlContactList = New System.Windows.Forms.GroupBox()
        Me.lnkDoneToListDialog2 = New System.Windows.Forms.LinkLabel()
        Me.lnkCancelToListDialog2 = New System.Windows.Forms.LinkLabel()
        Me.txtNoMail = New System.Windows.Forms.TextBox()
        Me.lvTo = New System.Windows.Forms.ListView()
        Me._lvTo_ColumnHeader_1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me._lvTo_ColumnHeader_2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlAttachmentList = New System.Windows.Forms.GroupBox()
        Me.lstAttach = New System.Windows.Forms.ListBox()
        Me.lnkOpenAttachment = New System.Windows.Forms.LinkLabel()
        Me.lnkCancelAttachmentDialog = New System.Windows.Forms.LinkLabel()
        Me.IFormAlphaColor1 = New iFormControls.iFormAlphaColor()
        Me.EmailFileWatcher = New System.IO.FileSystemWatcher()
        CType(Me.splitMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitMenu.Panel1.SuspendLayout()
        Me.splitMenu.Panel2.SuspendLayout()
        Me.splitMenu.SuspendLayout()
        Me.pnlAccountSetup.SuspendLayout()
        Me.pnlAdvancedSetup.SuspendLayout()
        Me.pnlSMTPAuth.SuspendLayout()
        Me.pnlComposeEmail.SuspendLayout()
        CType(Me.splitNewMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitNewMessage.Panel1.SuspendLayout()
        Me.splitNewMessage.Panel2.SuspendLayout()
        Me.splitNewMessage.SuspendLayout()
        CType(Me.splitNewMsg2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitNewMsg2.Panel1.SuspendLayout()
        Me.splitNewMsg2.Panel2.SuspendLayout()
        Me.splitNewMsg2.SuspendLayout()
        Me.pnlEmails.SuspendLayout()
        CType(Me.splitMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitMessage.Panel1.SuspendLayout()
        Me.splitMessage.Panel2.SuspendLayout()
        Me.splitMessage.SuspendLayout()
        CType(Me.splitMessage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitMessage1.Panel1.SuspendLayout()
        Me.splitMessage1.Panel2.SuspendLayout()
        Me.splitMessage1.SuspendLayout()
        CType(Me.dgvEmails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitMessage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitMessage2.Panel1.SuspendLayout()
        Me.splitMessage2.Panel2.SuspendLayout()
        Me.splitMessage2.SuspendLayout()
        CType(Me.splitMessageBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitMessageBottom.Panel1.SuspendLayout()
        Me.splitMessageBottom.Panel2.SuspendLayout()
        Me.splitMessageBottom.SuspendLayout()
        Me.pnlMessageContents.SuspendLayout()
        Me.pnlContactList.SuspendLayout()
        Me.pnlAttachmentList.SuspendLayout()
        CType(Me.EmailFileWatcher, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSelectClientE
        '
        Me.btnSelectClientE.BackColor = System.Drawing.SystemColors.Control
        Me.btnSelectClientE.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSelectClientE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectClientE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSelectClientE.Location = New System.Drawing.Point(352, 8)
        Me.btnSelectClientE.Name = "btnSelectClientE"
        Me.btnSelectClientE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSelectClientE.Size = New System.Drawing.Size(24, 20)
        Me.btnSelectClientE.TabIndex = 79
        Me.btnSelectClientE.Text = "..."
        Me.ToolTip1.SetToolTip(Me.btnSelectClientE, "Select a client")
        Me.btnSelectClientE.UseVisualStyleBackColor = True
        '
        'btnShowContactList
        '
        Me.btnShowContactList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShowContactList.BackColor = System.Drawing.SystemColors.Control
        Me.btnShowContactList.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnShowContactList.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowContactList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnShowContactList.Location = New System.Drawing.Point(530, 3)
        Me.btnShowContactList.Name = "btnShowContactList"
        Me.btnShowContactList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnShowContactList.Size = New System.Drawing.Size(24, 22)
        Me.btnShowContactList.TabIndex = 2
        Me.btnShowContactList.Text = "..."
        Me.ToolTip1.SetToolTip(Me.btnShowContactList, "Choose Recipients from List")
        Me.btnShowContactList.UseVisualStyleBackColor = True
        '
        'btnSelectClientCompose
        '
        Me.btnSelectClientCompose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectClientCompose.BackColor = System.Drawing.SystemColors.Control
        Me.btnSelectClientCompose.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSelectClientCompose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectClientCompose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSelectClientCompose.Location = New System.Drawing.Point(530, 81)
        Me.btnSelectClientCompose.Name = "btnSelectClientCompose"
        Me.btnSelectClientCompose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSelectClientCompose.Size = New System.Drawing.Size(24, 22)
        Me.btnSelectClientCompose.TabIndex = 6
        Me.btnSelectClientCompose.Text = "..."
        Me.ToolTip1.SetToolTip(Me.btnSelectClientCompose, "Select a client")
        Me.btnSelectClientCompose.UseVisualStyleBackColor = True
        '
        'btnAddAttachment
        '
        Me.btnAddAttachment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddAttachment.BackColor = System.Drawing.Color.Transparent
        Me.btnAddAttachment.BackgroundImage = CType(resources.GetObject("btnAddAttachment.BackgroundImage"), System.Drawing.Image)
        Me.btnAddAttachment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddAttachment.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnAddAttachment.FlatAppearance.BorderSize = 0
        Me.btnAddAttachment.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.btnAddAttachment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddAttachment.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAttachment.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAddAttachment.Location = New System.Drawing.Point(530, 119)
        Me.btnAddAttachment.Name = "btnAddAttachment"
        Me.btnAddAttachment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAddAttachment.Size = New System.Drawing.Size(24, 24)
        Me.btnAddAttachment.TabIndex = 26
        Me.btnAddAttachment.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btnAddAttachment, "Add Attachment")
        Me.btnAddAttachment.UseVisualStyleBackColor = False
        '
        'btnRemoveAttachment
        '
        Me.btnRemoveAttachment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemoveAttachment.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveAttachment.BackgroundImage = CType(resources.GetObject("btnRemoveAttachment.BackgroundImage"), System.Drawing.Image)
        Me.btnRemoveAttachment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRemoveAttachment.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnRemoveAttachment.FlatAppearance.BorderSize = 0
        Me.btnRemoveAttachment.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.Highlight
        Me.btnRemoveAttachment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemoveAttachment.Font = New System.Drawing.Font("Arial Black", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveAttachment.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnRemoveAttachment.Location = New System.Drawing.Point(531, 142)
        Me.btnRemoveAttachment.Name = "btnRemoveAttachment"
        Me.btnRemoveAttachment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnRemoveAttachment.Size = New System.Drawing.Size(24, 24)
        Me.btnRemoveAttachment.TabIndex = 27
        Me.btnRemoveAttachment.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.btnRemoveAttachment, "Remove Attachment")
        Me.btnRemoveAttachment.UseVisualStyleBackColor = False
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus.Location = New System.Drawing.Point(0, 587)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatus.Size = New System.Drawing.Size(757, 19)
        Me.lblStatus.TabIndex = 54
        Me.lblStatus.Text = "Ready"
        '
        'lblPOPUserID
        '
        Me.lblPOPUserID.AutoSize = True
        Me.lblPOPUserID.BackColor = System.Drawing.Color.White
        Me.lblPOPUserID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPOPUserID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPOPUserID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPOPUserID.Location = New System.Drawing.Point(107, 352)
        Me.lblPOPUserID.Name = "lblPOPUserID"
        Me.lblPOPUserID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPOPUserID.Size = New System.Drawing.Size(45, 14)
        Me.lblPOPUserID.TabIndex = 14
        Me.lblPOPUserID.Text = "User ID:"
        '
        'lblSubjectCompose
        '
        Me.lblSubjectCompose.AutoSize = True
        Me.lblSubjectCompose.BackColor = System.Drawing.Color.White
        Me.lblSubjectCompose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSubjectCompose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubjectCompose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblSubjectCompose.Location = New System.Drawing.Point(29, 59)
        Me.lblSubjectCompose.Name = "lblSubjectCompose"
        Me.lblSubjectCompose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSubjectCompose.Size = New System.Drawing.Size(43, 14)
        Me.lblSubjectCompose.TabIndex = 15
        Me.lblSubjectCompose.Text = "Subject"
        '
        '_Label3_0
        '
        Me._Label3_0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._Label3_0.BackColor = System.Drawing.SystemColors.ControlText
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.Color.White
        Me._Label3_0.Location = New System.Drawing.Point(0, 0)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(517, 17)
        Me._Label3_0.TabIndex = 61
        Me._Label3_0.Text = " Choose Email Addresses"
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.SystemColors.ControlText
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.ForeColor = System.Drawing.Color.White
        Me._Label3_2.Location = New System.Drawing.Point(0, 0)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(361, 17)
        Me._Label3_2.TabIndex = 73
        Me._Label3_2.Text = " Email Attachments"
        '
        'lblAttachmentsCompose
        '
        Me.lblAttachmentsCompose.AutoSize = True
        Me.lblAttachmentsCompose.BackColor = System.Drawing.Color.White
        Me.lblAttachmentsCompose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAttachmentsCompose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttachmentsCompose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblAttachmentsCompose.Location = New System.Drawing.Point(4, 120)
        Me.lblAttachmentsCompose.Name = "lblAttachmentsCompose"
        Me.lblAttachmentsCompose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAttachmentsCompose.Size = New System.Drawing.Size(68, 14)
        Me.lblAttachmentsCompose.TabIndex = 14
        Me.lblAttachmentsCompose.Text = "Attachments"
        Me.lblAttachmentsCompose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label4_0
        '
        Me._Label4_0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._Label4_0.AutoSize = True
        Me._Label4_0.BackColor = System.Drawing.Color.White
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_0.Location = New System.Drawing.Point(6, 21)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(352, 14)
        Me._Label4_0.TabIndex = 62
        Me._Label4_0.Text = "Please press and hold the 'CTRL' key to select multiple email addresses:"
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.Color.White
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_2.Location = New System.Drawing.Point(6, 18)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(271, 28)
        Me._Label4_2.TabIndex = 72
        '
        'rbLeaveMessagesOnServer
        '
        Me.rbLeaveMessagesOnServer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbLeaveMessagesOnServer.AutoSize = True
        Me.rbLeaveMessagesOnServer.BackColor = System.Drawing.Color.White
        Me.rbLeaveMessagesOnServer.Cursor = System.Windows.Forms.Cursors.Default
        Me.rbLeaveMessagesOnServer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLeaveMessagesOnServer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbLeaveMessagesOnServer.Location = New System.Drawing.Point(130, 265)
        Me.rbLeaveMessagesOnServer.Name = "rbLeaveMessagesOnServer"
        Me.rbLeaveMessagesOnServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rbLeaveMessagesOnServer.Size = New System.Drawing.Size(225, 18)
        Me.rbLeaveMessagesOnServer.TabIndex = 11
        Me.rbLeaveMessagesOnServer.TabStop = True
        Me.rbLeaveMessagesOnServer.Text = "Leave a copy of messages on the server"
        Me.rbLeaveMessagesOnServer.UseVisualStyleBackColor = False
        '
        'rbRemoveMessagesFromServer
        '
        Me.rbRemoveMessagesFromServer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbRemoveMessagesFromServer.AutoSize = True
        Me.rbRemoveMessagesFromServer.BackColor = System.Drawing.Color.White
        Me.rbRemoveMessagesFromServer.Cursor = System.Windows.Forms.Cursors.Default
        Me.rbRemoveMessagesFromServer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRemoveMessagesFromServer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbRemoveMessagesFromServer.Location = New System.Drawing.Point(130, 240)
        Me.rbRemoveMessagesFromServer.Name = "rbRemoveMessagesFromServer"
        Me.rbRemoveMessagesFromServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rbRemoveMessagesFromServer.Size = New System.Drawing.Size(328, 18)
        Me.rbRemoveMessagesFromServer.TabIndex = 10
        Me.rbRemoveMessagesFromServer.TabStop = True
        Me.rbRemoveMessagesFromServer.Text = "Remove messages from the server once they are downloaded"
        Me.rbRemoveMessagesFromServer.UseVisualStyleBackColor = False
        '
        'rbPlainTextView
        '
        Me.rbPlainTextView.AutoSize = True
        Me.rbPlainTextView.BackColor = System.Drawing.Color.White
        Me.rbPlainTextView.Cursor = System.Windows.Forms.Cursors.Default
        Me.rbPlainTextView.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPlainTextView.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbPlainTextView.Location = New System.Drawing.Point(497, 10)
        Me.rbPlainTextView.Name = "rbPlainTextView"
        Me.rbPlainTextView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rbPlainTextView.Size = New System.Drawing.Size(70, 18)
        Me.rbPlainTextView.TabIndex = 81
        Me.rbPlainTextView.TabStop = True
        Me.rbPlainTextView.Text = "Plain Text"
        Me.rbPlainTextView.UseVisualStyleBackColor = False
        '
        'rbHTMLView
        '
        Me.rbHTMLView.BackColor = System.Drawing.Color.White
        Me.rbHTMLView.Checked = True
        Me.rbHTMLView.Cursor = System.Windows.Forms.Cursors.Default
        Me.rbHTMLView.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbHTMLView.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbHTMLView.Location = New System.Drawing.Point(430, 10)
        Me.rbHTMLView.Name = "rbHTMLView"
        Me.rbHTMLView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rbHTMLView.Size = New System.Drawing.Size(59, 16)
        Me.rbHTMLView.TabIndex = 80
        Me.rbHTMLView.TabStop = True
        Me.rbHTMLView.Text = "HTML"
        Me.rbHTMLView.UseVisualStyleBackColor = False
        '
        'splitMenu
        '
        Me.splitMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitMenu.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splitMenu.Location = New System.Drawing.Point(0, 0)
        Me.splitMenu.Name = "splitMenu"
        '
        'splitMenu.Panel1
        '
        Me.splitMenu.Panel1.Controls.Add(Me.lblHelpMessageTitle)
        Me.splitMenu.Panel1.Controls.Add(Me.lblHelpMessage)
        Me.splitMenu.Panel1.Controls.Add(Me.lnkComposeEmail)
        Me.splitMenu.Panel1.Controls.Add(Me.lnkCheckForEmail)
        Me.splitMenu.Panel1.Controls.Add(Me.lnkViewInbox)
        Me.splitMenu.Panel1.Controls.Add(Me.lnkViewSentItems)
        Me.splitMenu.Panel1.Controls.Add(Me.lnkSetupAccounts)
        Me.splitMenu.Panel1.Controls.Add(Me.lnkExit)
        Me.splitMenu.Panel1.Padding = New System.Windows.Forms.Padding(4)
        '
        'splitMenu.Panel2
        '
        Me.splitMenu.Panel2.Controls.Add(Me.pnlComposeEmail)
        Me.splitMenu.Panel2.Controls.Add(Me.pnlAccountSetup)
        Me.splitMenu.Panel2.Controls.Add(Me.pnlEmails)
        Me.splitMenu.Panel2.Controls.Add(Me.pnlContactList)
        Me.splitMenu.Panel2.Controls.Add(Me.pnlAttachmentList)
        Me.splitMenu.Panel2.Padding = New System.Windows.Forms.Padding(0, 0, 4, 4)
        Me.splitMenu.Size = New System.Drawing.Size(757, 587)
        Me.splitMenu.SplitterDistance = 171
        Me.splitMenu.TabIndex = 0
        '
        'lblHelpMessageTitle
        '
        Me.lblHelpMessageTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblHelpMessageTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHelpMessageTitle.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelpMessageTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelpMessageTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHelpMessageTitle.Location = New System.Drawing.Point(4, 151)
        Me.lblHelpMessageTitle.Name = "lblHelpMessageTitle"
        Me.lblHelpMessageTitle.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.lblHelpMessageTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHelpMessageTitle.Size = New System.Drawing.Size(163, 16)
        Me.lblHelpMessageTitle.TabIndex = 29
        Me.lblHelpMessageTitle.Text = "InsurancePro Email Center"
        Me.lblHelpMessageTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHelpMessage
        '
        Me.lblHelpMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHelpMessage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHelpMessage.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelpMessage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelpMessage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHelpMessage.Location = New System.Drawing.Point(4, 167)
        Me.lblHelpMessage.Name = "lblHelpMessage"
        Me.lblHelpMessage.Padding = New System.Windows.Forms.Padding(4)
        Me.lblHelpMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHelpMessage.Size = New System.Drawing.Size(163, 416)
        Me.lblHelpMessage.TabIndex = 30
        Me.lblHelpMessage.Text = resources.GetString("lblHelpMessage.Text")
        '
        'lnkComposeEmail
        '
        Me.lnkComposeEmail.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkComposeEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkComposeEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkComposeEmail.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkComposeEmail.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkComposeEmail.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkComposeEmail.LinkColor = System.Drawing.Color.White
        Me.lnkComposeEmail.Location = New System.Drawing.Point(4, 4)
        Me.lnkComposeEmail.Name = "lnkComposeEmail"
        Me.lnkComposeEmail.Size = New System.Drawing.Size(163, 17)
        Me.lnkComposeEmail.TabIndex = 23
        Me.lnkComposeEmail.TabStop = True
        Me.lnkComposeEmail.Text = " Compose an Email"
        Me.lnkComposeEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnkComposeEmail.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkCheckForEmail
        '
        Me.lnkCheckForEmail.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkCheckForEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkCheckForEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkCheckForEmail.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkCheckForEmail.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkCheckForEmail.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkCheckForEmail.LinkColor = System.Drawing.Color.White
        Me.lnkCheckForEmail.Location = New System.Drawing.Point(4, 28)
        Me.lnkCheckForEmail.Name = "lnkCheckForEmail"
        Me.lnkCheckForEmail.Size = New System.Drawing.Size(163, 17)
        Me.lnkCheckForEmail.TabIndex = 24
        Me.lnkCheckForEmail.TabStop = True
        Me.lnkCheckForEmail.Text = " Check for New Email"
        Me.lnkCheckForEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnkCheckForEmail.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkViewInbox
        '
        Me.lnkViewInbox.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkViewInbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkViewInbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkViewInbox.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkViewInbox.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkViewInbox.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkViewInbox.LinkColor = System.Drawing.Color.White
        Me.lnkViewInbox.Location = New System.Drawing.Point(4, 52)
        Me.lnkViewInbox.Name = "lnkViewInbox"
        Me.lnkViewInbox.Size = New System.Drawing.Size(163, 17)
        Me.lnkViewInbox.TabIndex = 28
        Me.lnkViewInbox.TabStop = True
        Me.lnkViewInbox.Text = " View Inbox"
        Me.lnkViewInbox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnkViewInbox.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkViewSentItems
        '
        Me.lnkViewSentItems.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkViewSentItems.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkViewSentItems.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkViewSentItems.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkViewSentItems.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkViewSentItems.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkViewSentItems.LinkColor = System.Drawing.Color.White
        Me.lnkViewSentItems.Location = New System.Drawing.Point(4, 76)
        Me.lnkViewSentItems.Name = "lnkViewSentItems"
        Me.lnkViewSentItems.Size = New System.Drawing.Size(163, 17)
        Me.lnkViewSentItems.TabIndex = 22
        Me.lnkViewSentItems.TabStop = True
        Me.lnkViewSentItems.Text = " View Sent Items"
        Me.lnkViewSentItems.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnkViewSentItems.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkSetupAccounts
        '
        Me.lnkSetupAccounts.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkSetupAccounts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkSetupAccounts.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkSetupAccounts.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkSetupAccounts.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkSetupAccounts.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkSetupAccounts.LinkColor = System.Drawing.Color.White
        Me.lnkSetupAccounts.Location = New System.Drawing.Point(4, 100)
        Me.lnkSetupAccounts.Name = "lnkSetupAccounts"
        Me.lnkSetupAccounts.Size = New System.Drawing.Size(163, 17)
        Me.lnkSetupAccounts.TabIndex = 26
        Me.lnkSetupAccounts.TabStop = True
        Me.lnkSetupAccounts.Text = " Setup Email Accounts"
        Me.lnkSetupAccounts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnkSetupAccounts.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkExit
        '
        Me.lnkExit.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkExit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkExit.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkExit.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkExit.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkExit.LinkColor = System.Drawing.Color.White
        Me.lnkExit.Location = New System.Drawing.Point(4, 124)
        Me.lnkExit.Name = "lnkExit"
        Me.lnkExit.Size = New System.Drawing.Size(163, 17)
        Me.lnkExit.TabIndex = 27
        Me.lnkExit.TabStop = True
        Me.lnkExit.Text = " Exit Email Center"
        Me.lnkExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnkExit.VisitedLinkColor = System.Drawing.Color.White
        '
        'pnlAccountSetup
        '
        Me.pnlAccountSetup.BackColor = System.Drawing.Color.White
        Me.pnlAccountSetup.Controls.Add(Me.lnkAdvancedSettings)
        Me.pnlAccountSetup.Controls.Add(Me.rbLeaveMessagesOnServer)
        Me.pnlAccountSetup.Controls.Add(Me.rbRemoveMessagesFromServer)
        Me.pnlAccountSetup.Controls.Add(Me.chkSavePassword)
        Me.pnlAccountSetup.Controls.Add(Me.txtPOPPassword)
        Me.pnlAccountSetup.Controls.Add(Me.txtPOPUserID)
        Me.pnlAccountSetup.Controls.Add(Me.txtEmailAddress)
        Me.pnlAccountSetup.Controls.Add(Me.txtPOPServer)
        Me.pnlAccountSetup.Controls.Add(Me.txtSMTPServer)
        Me.pnlAccountSetup.Controls.Add(Me.cboAccounts)
        Me.pnlAccountSetup.Controls.Add(Me.Line3)
        Me.pnlAccountSetup.Controls.Add(Me.lblPOPPassword)
        Me.pnlAccountSetup.Controls.Add(Me.lblPOPUserID)
        Me.pnlAccountSetup.Controls.Add(Me.lblEmailAccountName)
        Me.pnlAccountSetup.Controls.Add(Me.lblEmailAddress)
        Me.pnlAccountSetup.Controls.Add(Me.lblPOPServer)
        Me.pnlAccountSetup.Controls.Add(Me.lblSMTPServer)
        Me.pnlAccountSetup.Controls.Add(Me.lnkSaveChanges)
        Me.pnlAccountSetup.Controls.Add(Me.lnkCreateAccount)
        Me.pnlAccountSetup.Controls.Add(Me.lnkDeleteAccount)
        Me.pnlAccountSetup.Controls.Add(Me.Line2)
        Me.pnlAccountSetup.Controls.Add(Me.Label3)
        Me.pnlAccountSetup.Controls.Add(Me.lblCreateEmailWarning)
        Me.pnlAccountSetup.Controls.Add(Me.pnlAdvancedSetup)
        Me.pnlAccountSetup.Controls.Add(Me.Label4)
        Me.pnlAccountSetup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAccountSetup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlAccountSetup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlAccountSetup.Location = New System.Drawing.Point(0, 0)
        Me.pnlAccountSetup.Name = "pnlAccountSetup"
        Me.pnlAccountSetup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnlAccountSetup.Size = New System.Drawing.Size(578, 583)
        Me.pnlAccountSetup.TabIndex = 31
        Me.pnlAccountSetup.TabStop = False
        Me.pnlAccountSetup.Text = "Email Account Setup"
        '
        'lnkAdvancedSettings
        '
        Me.lnkAdvancedSettings.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkAdvancedSettings.AutoSize = True
        Me.lnkAdvancedSettings.DisabledLinkColor = System.Drawing.Color.Gray
        Me.lnkAdvancedSettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkAdvancedSettings.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkAdvancedSettings.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkAdvancedSettings.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkAdvancedSettings.Location = New System.Drawing.Point(107, 302)
        Me.lnkAdvancedSettings.Name = "lnkAdvancedSettings"
        Me.lnkAdvancedSettings.Size = New System.Drawing.Size(138, 14)
        Me.lnkAdvancedSettings.TabIndex = 12
        Me.lnkAdvancedSettings.TabStop = True
        Me.lnkAdvancedSettings.Text = "Change Advanced Settings"
        Me.lnkAdvancedSettings.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        '
        'chkSavePassword
        '
        Me.chkSavePassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSavePassword.AutoSize = True
        Me.chkSavePassword.BackColor = System.Drawing.Color.White
        Me.chkSavePassword.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSavePassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSavePassword.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.chkSavePassword.Location = New System.Drawing.Point(236, 406)
        Me.chkSavePassword.Name = "chkSavePassword"
        Me.chkSavePassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSavePassword.Size = New System.Drawing.Size(104, 18)
        Me.chkSavePassword.TabIndex = 18
        Me.chkSavePassword.Text = "Save Password"
        Me.chkSavePassword.UseVisualStyleBackColor = False
        '
        'txtPOPPassword
        '
        Me.txtPOPPassword.AcceptsReturn = True
        Me.txtPOPPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPOPPassword.BackColor = System.Drawing.SystemColors.Window
        Me.txtPOPPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPOPPassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPOPPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPOPPassword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPOPPassword.Location = New System.Drawing.Point(236, 377)
        Me.txtPOPPassword.MaxLength = 50
        Me.txtPOPPassword.Name = "txtPOPPassword"
        Me.txtPOPPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPOPPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPOPPassword.Size = New System.Drawing.Size(226, 20)
        Me.txtPOPPassword.TabIndex = 17
        '
        'txtPOPUserID
        '
        Me.txtPOPUserID.AcceptsReturn = True
        Me.txtPOPUserID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPOPUserID.BackColor = System.Drawing.SystemColors.Window
        Me.txtPOPUserID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPOPUserID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPOPUserID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPOPUserID.Location = New System.Drawing.Point(236, 349)
        Me.txtPOPUserID.MaxLength = 0
        Me.txtPOPUserID.Name = "txtPOPUserID"
        Me.txtPOPUserID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPOPUserID.Size = New System.Drawing.Size(226, 20)
        Me.txtPOPUserID.TabIndex = 15
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.AcceptsReturn = True
        Me.txtEmailAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmailAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtEmailAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmailAddress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmailAddress.Location = New System.Drawing.Point(236, 128)
        Me.txtEmailAddress.MaxLength = 100
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmailAddress.Size = New System.Drawing.Size(226, 20)
        Me.txtEmailAddress.TabIndex = 4
        '
        'txtPOPServer
        '
        Me.txtPOPServer.AcceptsReturn = True
        Me.txtPOPServer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPOPServer.BackColor = System.Drawing.SystemColors.Window
        Me.txtPOPServer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPOPServer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPOPServer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPOPServer.Location = New System.Drawing.Point(236, 179)
        Me.txtPOPServer.MaxLength = 100
        Me.txtPOPServer.Name = "txtPOPServer"
        Me.txtPOPServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPOPServer.Size = New System.Drawing.Size(226, 20)
        Me.txtPOPServer.TabIndex = 7
        '
        'txtSMTPServer
        '
        Me.txtSMTPServer.AcceptsReturn = True
        Me.txtSMTPServer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSMTPServer.BackColor = System.Drawing.SystemColors.Window
        Me.txtSMTPServer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSMTPServer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMTPServer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSMTPServer.Location = New System.Drawing.Point(236, 207)
        Me.txtSMTPServer.MaxLength = 100
        Me.txtSMTPServer.Name = "txtSMTPServer"
        Me.txtSMTPServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSMTPServer.Size = New System.Drawing.Size(226, 20)
        Me.txtSMTPServer.TabIndex = 9
        '
        'cboAccounts
        '
        Me.cboAccounts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboAccounts.BackColor = System.Drawing.SystemColors.Window
        Me.cboAccounts.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAccounts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAccounts.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAccounts.Location = New System.Drawing.Point(236, 73)
        Me.cboAccounts.Name = "cboAccounts"
        Me.cboAccounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAccounts.Size = New System.Drawing.Size(226, 22)
        Me.cboAccounts.TabIndex = 1
        Me.cboAccounts.Text = STR_CHOOSE_AN_ACCOUNT
        '
        'Line3
        '
        Me.Line3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line3.BackColor = System.Drawing.SystemColors.Control
        Me.Line3.Location = New System.Drawing.Point(102, 439)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(365, 1)
        Me.Line3.TabIndex = 19
        '
        'lblPOPPassword
        '
        Me.lblPOPPassword.AutoSize = True
        Me.lblPOPPassword.BackColor = System.Drawing.Color.White
        Me.lblPOPPassword.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPOPPassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPOPPassword.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPOPPassword.Location = New System.Drawing.Point(107, 380)
        Me.lblPOPPassword.Name = "lblPOPPassword"
        Me.lblPOPPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPOPPassword.Size = New System.Drawing.Size(60, 14)
        Me.lblPOPPassword.TabIndex = 16
        Me.lblPOPPassword.Text = "Password:"
        '
        'lblEmailAccountName
        '
        Me.lblEmailAccountName.AutoSize = True
        Me.lblEmailAccountName.BackColor = System.Drawing.Color.White
        Me.lblEmailAccountName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEmailAccountName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailAccountName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEmailAccountName.Location = New System.Drawing.Point(107, 77)
        Me.lblEmailAccountName.Name = "lblEmailAccountName"
        Me.lblEmailAccountName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEmailAccountName.Size = New System.Drawing.Size(107, 14)
        Me.lblEmailAccountName.TabIndex = 0
        Me.lblEmailAccountName.Text = "Email Account Name:"
        '
        'lblEmailAddress
        '
        Me.lblEmailAddress.AutoSize = True
        Me.lblEmailAddress.BackColor = System.Drawing.Color.White
        Me.lblEmailAddress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEmailAddress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEmailAddress.Location = New System.Drawing.Point(107, 131)
        Me.lblEmailAddress.Name = "lblEmailAddress"
        Me.lblEmailAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEmailAddress.Size = New System.Drawing.Size(78, 14)
        Me.lblEmailAddress.TabIndex = 3
        Me.lblEmailAddress.Text = "Email Address:"
        '
        'lblPOPServer
        '
        Me.lblPOPServer.AutoSize = True
        Me.lblPOPServer.BackColor = System.Drawing.Color.White
        Me.lblPOPServer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPOPServer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPOPServer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPOPServer.Location = New System.Drawing.Point(107, 182)
        Me.lblPOPServer.Name = "lblPOPServer"
        Me.lblPOPServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPOPServer.Size = New System.Drawing.Size(119, 14)
        Me.lblPOPServer.TabIndex = 6
        Me.lblPOPServer.Text = "Incoming (POP) Server:"
        '
        'lblSMTPServer
        '
        Me.lblSMTPServer.AutoSize = True
        Me.lblSMTPServer.BackColor = System.Drawing.Color.White
        Me.lblSMTPServer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSMTPServer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSMTPServer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSMTPServer.Location = New System.Drawing.Point(107, 210)
        Me.lblSMTPServer.Name = "lblSMTPServer"
        Me.lblSMTPServer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSMTPServer.Size = New System.Drawing.Size(127, 14)
        Me.lblSMTPServer.TabIndex = 8
        Me.lblSMTPServer.Text = "Outgoing (SMTP) Server:"
        '
        'lnkSaveChanges
        '
        Me.lnkSaveChanges.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkSaveChanges.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkSaveChanges.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkSaveChanges.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkSaveChanges.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkSaveChanges.LinkColor = System.Drawing.Color.White
        Me.lnkSaveChanges.Location = New System.Drawing.Point(376, 456)
        Me.lnkSaveChanges.Name = "lnkSaveChanges"
        Me.lnkSaveChanges.Size = New System.Drawing.Size(86, 17)
        Me.lnkSaveChanges.TabIndex = 20
        Me.lnkSaveChanges.TabStop = True
        Me.lnkSaveChanges.Text = "Save Changes"
        Me.lnkSaveChanges.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkSaveChanges.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkCreateAccount
        '
        Me.lnkCreateAccount.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkCreateAccount.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkCreateAccount.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkCreateAccount.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkCreateAccount.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkCreateAccount.LinkColor = System.Drawing.Color.White
        Me.lnkCreateAccount.Location = New System.Drawing.Point(107, 456)
        Me.lnkCreateAccount.Name = "lnkCreateAccount"
        Me.lnkCreateAccount.Size = New System.Drawing.Size(155, 17)
        Me.lnkCreateAccount.TabIndex = 21
        Me.lnkCreateAccount.TabStop = True
        Me.lnkCreateAccount.Text = " Create Email Account"
        Me.lnkCreateAccount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnkCreateAccount.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkDeleteAccount
        '
        Me.lnkDeleteAccount.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkDeleteAccount.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkDeleteAccount.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkDeleteAccount.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkDeleteAccount.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDeleteAccount.LinkColor = System.Drawing.Color.White
        Me.lnkDeleteAccount.Location = New System.Drawing.Point(107, 483)
        Me.lnkDeleteAccount.Name = "lnkDeleteAccount"
        Me.lnkDeleteAccount.Size = New System.Drawing.Size(155, 17)
        Me.lnkDeleteAccount.TabIndex = 22
        Me.lnkDeleteAccount.TabStop = True
        Me.lnkDeleteAccount.Text = " Delete Email Account"
        Me.lnkDeleteAccount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnkDeleteAccount.VisitedLinkColor = System.Drawing.Color.White
        '
        'Line2
        '
        Me.Line2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line2.BackColor = System.Drawing.SystemColors.Control
        Me.Line2.Location = New System.Drawing.Point(101, 330)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(365, 1)
        Me.Line2.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(102, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(365, 1)
        Me.Label3.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(102, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(365, 1)
        Me.Label4.TabIndex = 2
        '
        'lblCreateEmailWarning
        '
        Me.lblCreateEmailWarning.AutoSize = True
        Me.lblCreateEmailWarning.BackColor = System.Drawing.Color.White
        Me.lblCreateEmailWarning.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCreateEmailWarning.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreateEmailWarning.ForeColor = System.Drawing.Color.Red
        Me.lblCreateEmailWarning.Location = New System.Drawing.Point(146, 50)
        Me.lblCreateEmailWarning.Name = "lblCreateEmailWarning"
        Me.lblCreateEmailWarning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCreateEmailWarning.Size = New System.Drawing.Size(286, 14)
        Me.lblCreateEmailWarning.TabIndex = 82
        Me.lblCreateEmailWarning.Text = "To create a new email, click ""Create Email Account"" below"
        '
        'pnlAdvancedSetup
        '
        Me.pnlAdvancedSetup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlAdvancedSetup.Controls.Add(Me.cboSmtpEncType)
        Me.pnlAdvancedSetup.Controls.Add(Me.pnlSMTPAuth)
        Me.pnlAdvancedSetup.Controls.Add(Me.lnkResetPortsToDefault)
        Me.pnlAdvancedSetup.Controls.Add(Me.btnDoneAdvancedSettings)
        Me.pnlAdvancedSetup.Controls.Add(Me.chkSMTPUseEncrypt)
        Me.pnlAdvancedSetup.Controls.Add(Me.cboPopEncType)
        Me.pnlAdvancedSetup.Controls.Add(Me.chkPOPUseEncrypt)
        Me.pnlAdvancedSetup.Controls.Add(Me.chkSMTPRequiresAuth)
        Me.pnlAdvancedSetup.Controls.Add(Me.txtSMTPPort)
        Me.pnlAdvancedSetup.Controls.Add(Me.lblSMTPPort)
        Me.pnlAdvancedSetup.Controls.Add(Me.txtPOPPort)
        Me.pnlAdvancedSetup.Controls.Add(Me.lblPOPPort)
        Me.pnlAdvancedSetup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlAdvancedSetup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlAdvancedSetup.Location = New System.Drawing.Point(51, 32)
        Me.pnlAdvancedSetup.Name = "pnlAdvancedSetup"
        Me.pnlAdvancedSetup.Size = New System.Drawing.Size(477, 519)
        Me.pnlAdvancedSetup.TabIndex = 81
        Me.pnlAdvancedSetup.TabStop = False
        Me.pnlAdvancedSetup.Text = "Advanced Email Settings"
        Me.pnlAdvancedSetup.Visible = False
        '
        'cboSmtpEncType
        '
        Me.cboSmtpEncType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSmtpEncType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSmtpEncType.FormattingEnabled = True
        Me.cboSmtpEncType.Items.AddRange(New Object() {"SSL", "TLS"})
        Me.cboSmtpEncType.Location = New System.Drawing.Point(316, 355)
        Me.cboSmtpEncType.Name = "cboSmtpEncType"
        Me.cboSmtpEncType.Size = New System.Drawing.Size(72, 22)
        Me.cboSmtpEncType.TabIndex = 46
        '
        'pnlSMTPAuth
        '
        Me.pnlSMTPAuth.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSMTPAuth.Controls.Add(Me.rbSMTPAuthDifferent)
        Me.pnlSMTPAuth.Controls.Add(Me.rbSMTPAuthSameAsPOP)
        Me.pnlSMTPAuth.Controls.Add(Me.txtSMTPPassword)
        Me.pnlSMTPAuth.Controls.Add(Me.txtSMTPUserID)
        Me.pnlSMTPAuth.Controls.Add(Me.lblSMTPPassword)
        Me.pnlSMTPAuth.Controls.Add(Me.lblSMTPUserID)
        Me.pnlSMTPAuth.Location = New System.Drawing.Point(70, 66)
        Me.pnlSMTPAuth.Name = "pnlSMTPAuth"
        Me.pnlSMTPAuth.Size = New System.Drawing.Size(342, 124)
        Me.pnlSMTPAuth.TabIndex = 2
        Me.pnlSMTPAuth.TabStop = False
        '
        'rbSMTPAuthDifferent
        '
        Me.rbSMTPAuthDifferent.AutoSize = True
        Me.rbSMTPAuthDifferent.Location = New System.Drawing.Point(40, 43)
        Me.rbSMTPAuthDifferent.Name = "rbSMTPAuthDifferent"
        Me.rbSMTPAuthDifferent.Size = New System.Drawing.Size(87, 18)
        Me.rbSMTPAuthDifferent.TabIndex = 2
        Me.rbSMTPAuthDifferent.TabStop = True
        Me.rbSMTPAuthDifferent.Text = "Log on using"
        Me.rbSMTPAuthDifferent.UseVisualStyleBackColor = True
        '
        'rbSMTPAuthSameAsPOP
        '
        Me.rbSMTPAuthSameAsPOP.AutoSize = True
        Me.rbSMTPAuthSameAsPOP.Checked = True
        Me.rbSMTPAuthSameAsPOP.Location = New System.Drawing.Point(40, 21)
        Me.rbSMTPAuthSameAsPOP.Name = "rbSMTPAuthSameAsPOP"
        Me.rbSMTPAuthSameAsPOP.Size = New System.Drawing.Size(188, 18)
        Me.rbSMTPAuthSameAsPOP.TabIndex = 1
        Me.rbSMTPAuthSameAsPOP.TabStop = True
        Me.rbSMTPAuthSameAsPOP.Text = "Use same settings as POP Server"
        Me.rbSMTPAuthSameAsPOP.UseVisualStyleBackColor = True
        '
        'txtSMTPPassword
        '
        Me.txtSMTPPassword.AcceptsReturn = True
        Me.txtSMTPPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSMTPPassword.BackColor = System.Drawing.SystemColors.Window
        Me.txtSMTPPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSMTPPassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMTPPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSMTPPassword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSMTPPassword.Location = New System.Drawing.Point(154, 87)
        Me.txtSMTPPassword.MaxLength = 50
        Me.txtSMTPPassword.Name = "txtSMTPPassword"
        Me.txtSMTPPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSMTPPassword.Size = New System.Drawing.Size(165, 20)
        Me.txtSMTPPassword.TabIndex = 4
        '
        'txtSMTPUserID
        '
        Me.txtSMTPUserID.AcceptsReturn = True
        Me.txtSMTPUserID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSMTPUserID.BackColor = System.Drawing.SystemColors.Window
        Me.txtSMTPUserID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSMTPUserID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMTPUserID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSMTPUserID.Location = New System.Drawing.Point(154, 63)
        Me.txtSMTPUserID.MaxLength = 0
        Me.txtSMTPUserID.Name = "txtSMTPUserID"
        Me.txtSMTPUserID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSMTPUserID.Size = New System.Drawing.Size(165, 20)
        Me.txtSMTPUserID.TabIndex = 3
        '
        'lblSMTPPassword
        '
        Me.lblSMTPPassword.AutoSize = True
        Me.lblSMTPPassword.BackColor = System.Drawing.Color.White
        Me.lblSMTPPassword.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSMTPPassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSMTPPassword.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSMTPPassword.Location = New System.Drawing.Point(57, 90)
        Me.lblSMTPPassword.Name = "lblSMTPPassword"
        Me.lblSMTPPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSMTPPassword.Size = New System.Drawing.Size(60, 14)
        Me.lblSMTPPassword.TabIndex = 47
        Me.lblSMTPPassword.Text = "Password:"
        '
        'lblSMTPUserID
        '
        Me.lblSMTPUserID.BackColor = System.Drawing.Color.White
        Me.lblSMTPUserID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSMTPUserID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSMTPUserID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSMTPUserID.Location = New System.Drawing.Point(57, 66)
        Me.lblSMTPUserID.Name = "lblSMTPUserID"
        Me.lblSMTPUserID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSMTPUserID.Size = New System.Drawing.Size(53, 17)
        Me.lblSMTPUserID.TabIndex = 45
        Me.lblSMTPUserID.Text = "User ID:"
        '
        'lnkResetPortsToDefault
        '
        Me.lnkResetPortsToDefault.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkResetPortsToDefault.AutoSize = True
        Me.lnkResetPortsToDefault.DisabledLinkColor = System.Drawing.Color.Gray
        Me.lnkResetPortsToDefault.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkResetPortsToDefault.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkResetPortsToDefault.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkResetPortsToDefault.Location = New System.Drawing.Point(81, 405)
        Me.lnkResetPortsToDefault.Name = "lnkResetPortsToDefault"
        Me.lnkResetPortsToDefault.Size = New System.Drawing.Size(112, 14)
        Me.lnkResetPortsToDefault.TabIndex = 9
        Me.lnkResetPortsToDefault.TabStop = True
        Me.lnkResetPortsToDefault.Text = "Reset to Default Ports"
        Me.lnkResetPortsToDefault.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        '
        'btnDoneAdvancedSettings
        '
        Me.btnDoneAdvancedSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDoneAdvancedSettings.Location = New System.Drawing.Point(396, 479)
        Me.btnDoneAdvancedSettings.Name = "btnDoneAdvancedSettings"
        Me.btnDoneAdvancedSettings.Size = New System.Drawing.Size(75, 34)
        Me.btnDoneAdvancedSettings.TabIndex = 11
        Me.btnDoneAdvancedSettings.Text = "Done"
        Me.btnDoneAdvancedSettings.UseVisualStyleBackColor = True
        '
        'chkSMTPUseEncrypt
        '
        Me.chkSMTPUseEncrypt.AutoSize = True
        Me.chkSMTPUseEncrypt.Location = New System.Drawing.Point(84, 355)
        Me.chkSMTPUseEncrypt.Name = "chkSMTPUseEncrypt"
        Me.chkSMTPUseEncrypt.Size = New System.Drawing.Size(185, 18)
        Me.chkSMTPUseEncrypt.TabIndex = 7
        Me.chkSMTPUseEncrypt.Text = "Use encrypted Connection (SSL)"
        Me.chkSMTPUseEncrypt.UseVisualStyleBackColor = True
        '
        'cboPopEncType
        '
        Me.cboPopEncType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboPopEncType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPopEncType.FormattingEnabled = True
        Me.cboPopEncType.Items.AddRange(New Object() {"SSL", "TLS"})
        Me.cboPopEncType.Location = New System.Drawing.Point(316, 260)
        Me.cboPopEncType.Name = "cboPopEncType"
        Me.cboPopEncType.Size = New System.Drawing.Size(72, 22)
        Me.cboPopEncType.TabIndex = 5
        '
        'chkPOPUseEncrypt
        '
        Me.chkPOPUseEncrypt.AutoSize = True
        Me.chkPOPUseEncrypt.Location = New System.Drawing.Point(84, 262)
        Me.chkPOPUseEncrypt.Name = "chkPOPUseEncrypt"
        Me.chkPOPUseEncrypt.Size = New System.Drawing.Size(185, 18)
        Me.chkPOPUseEncrypt.TabIndex = 4
        Me.chkPOPUseEncrypt.Text = "Use encrypted Connection (SSL)"
        Me.chkPOPUseEncrypt.UseVisualStyleBackColor = True
        '
        'chkSMTPRequiresAuth
        '
        Me.chkSMTPRequiresAuth.AutoSize = True
        Me.chkSMTPRequiresAuth.Location = New System.Drawing.Point(76, 49)
        Me.chkSMTPRequiresAuth.Name = "chkSMTPRequiresAuth"
        Me.chkSMTPRequiresAuth.Size = New System.Drawing.Size(203, 18)
        Me.chkSMTPRequiresAuth.TabIndex = 1
        Me.chkSMTPRequiresAuth.Text = "SMTP Server requires Authentication"
        Me.chkSMTPRequiresAuth.UseVisualStyleBackColor = True
        '
        'txtSMTPPort
        '
        Me.txtSMTPPort.AcceptsReturn = True
        Me.txtSMTPPort.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSMTPPort.BackColor = System.Drawing.SystemColors.Window
        Me.txtSMTPPort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSMTPPort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMTPPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSMTPPort.Location = New System.Drawing.Point(316, 327)
        Me.txtSMTPPort.MaxLength = 0
        Me.txtSMTPPort.Name = "txtSMTPPort"
        Me.txtSMTPPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSMTPPort.Size = New System.Drawing.Size(72, 20)
        Me.txtSMTPPort.TabIndex = 6
        Me.txtSMTPPort.Text = "25"
        '
        'lblSMTPPort
        '
        Me.lblSMTPPort.AutoSize = True
        Me.lblSMTPPort.BackColor = System.Drawing.Color.White
        Me.lblSMTPPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSMTPPort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSMTPPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSMTPPort.Location = New System.Drawing.Point(81, 330)
        Me.lblSMTPPort.Name = "lblSMTPPort"
        Me.lblSMTPPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSMTPPort.Size = New System.Drawing.Size(149, 14)
        Me.lblSMTPPort.TabIndex = 45
        Me.lblSMTPPort.Text = "Outgoing Server (SMTP) Port:"
        '
        'txtPOPPort
        '
        Me.txtPOPPort.AcceptsReturn = True
        Me.txtPOPPort.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPOPPort.BackColor = System.Drawing.SystemColors.Window
        Me.txtPOPPort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPOPPort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPOPPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPOPPort.Location = New System.Drawing.Point(316, 234)
        Me.txtPOPPort.MaxLength = 0
        Me.txtPOPPort.Name = "txtPOPPort"
        Me.txtPOPPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPOPPort.Size = New System.Drawing.Size(72, 20)
        Me.txtPOPPort.TabIndex = 3
        Me.txtPOPPort.Text = "110"
        '
        'lblPOPPort
        '
        Me.lblPOPPort.AutoSize = True
        Me.lblPOPPort.BackColor = System.Drawing.Color.White
        Me.lblPOPPort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPOPPort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPOPPort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPOPPort.Location = New System.Drawing.Point(81, 237)
        Me.lblPOPPort.Name = "lblPOPPort"
        Me.lblPOPPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPOPPort.Size = New System.Drawing.Size(147, 14)
        Me.lblPOPPort.TabIndex = 45
        Me.lblPOPPort.Text = "Incoming Server (POP3) Port:"
        '
        'pnlComposeEmail
        '
        Me.pnlComposeEmail.BackColor = System.Drawing.Color.White
        Me.pnlComposeEmail.Controls.Add(Me.splitNewMessage)
        Me.pnlComposeEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlComposeEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlComposeEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlComposeEmail.Location = New System.Drawing.Point(0, 0)
        Me.pnlComposeEmail.Name = "pnlComposeEmail"
        Me.pnlComposeEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnlComposeEmail.Size = New System.Drawing.Size(578, 583)
        Me.pnlComposeEmail.TabIndex = 11
        Me.pnlComposeEmail.TabStop = False
        Me.pnlComposeEmail.Text = "Compose Email"
        '
        'splitNewMessage
        '
        Me.splitNewMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitNewMessage.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splitNewMessage.Location = New System.Drawing.Point(3, 16)
        Me.splitNewMessage.Name = "splitNewMessage"
        Me.splitNewMessage.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitNewMessage.Panel1
        '
        Me.splitNewMessage.Panel1.Controls.Add(Me.btnRemoveAttachment)
        Me.splitNewMessage.Panel1.Controls.Add(Me.btnAddAttachment)
        Me.splitNewMessage.Panel1.Controls.Add(Me.btnSelectClientCompose)
        Me.splitNewMessage.Panel1.Controls.Add(Me.lblSelectedClientCompose)
        Me.splitNewMessage.Panel1.Controls.Add(Me.txtSelectedClientCompose)
        Me.splitNewMessage.Panel1.Controls.Add(Me.lstAttachmentsCompose)
        Me.splitNewMessage.Panel1.Controls.Add(Me.lblAttachmentsCompose)
        Me.splitNewMessage.Panel1.Controls.Add(Me.btnShowContactList)
        Me.splitNewMessage.Panel1.Controls.Add(Me.lblSubjectCompose)
        Me.splitNewMessage.Panel1.Controls.Add(Me.lblFromCompose)
        Me.splitNewMessage.Panel1.Controls.Add(Me.lblToCompose)
        Me.splitNewMessage.Panel1.Controls.Add(Me.txtToCompose)
        Me.splitNewMessage.Panel1.Controls.Add(Me.lblMessageBody)
        Me.splitNewMessage.Panel1.Controls.Add(Me.txtSubjectCompose)
        Me.splitNewMessage.Panel1.Controls.Add(Me.cboFromEmailAccount)
        '
        'splitNewMessage.Panel2
        '
        Me.splitNewMessage.Panel2.Controls.Add(Me.splitNewMsg2)
        Me.splitNewMessage.Size = New System.Drawing.Size(572, 564)
        Me.splitNewMessage.SplitterDistance = 212
        Me.splitNewMessage.TabIndex = 76
        '
        'lblSelectedClientCompose
        '
        Me.lblSelectedClientCompose.BackColor = System.Drawing.Color.White
        Me.lblSelectedClientCompose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSelectedClientCompose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedClientCompose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblSelectedClientCompose.Location = New System.Drawing.Point(7, 85)
        Me.lblSelectedClientCompose.Name = "lblSelectedClientCompose"
        Me.lblSelectedClientCompose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelectedClientCompose.Size = New System.Drawing.Size(65, 35)
        Me.lblSelectedClientCompose.TabIndex = 25
        Me.lblSelectedClientCompose.Text = "Associate with Client"
        Me.lblSelectedClientCompose.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSelectedClientCompose
        '
        Me.txtSelectedClientCompose.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSelectedClientCompose.Location = New System.Drawing.Point(75, 82)
        Me.txtSelectedClientCompose.Name = "txtSelectedClientCompose"
        Me.txtSelectedClientCompose.Size = New System.Drawing.Size(449, 20)
        Me.txtSelectedClientCompose.TabIndex = 5
        '
        'lstAttachmentsCompose
        '
        Me.lstAttachmentsCompose.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstAttachmentsCompose.BackColor = System.Drawing.SystemColors.Window
        Me.lstAttachmentsCompose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstAttachmentsCompose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAttachmentsCompose.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstAttachmentsCompose.ItemHeight = 14
        Me.lstAttachmentsCompose.Location = New System.Drawing.Point(75, 120)
        Me.lstAttachmentsCompose.Name = "lstAttachmentsCompose"
        Me.lstAttachmentsCompose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstAttachmentsCompose.Size = New System.Drawing.Size(449, 46)
        Me.lstAttachmentsCompose.TabIndex = 7
        '
        'lblFromCompose
        '
        Me.lblFromCompose.AutoSize = True
        Me.lblFromCompose.BackColor = System.Drawing.Color.White
        Me.lblFromCompose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFromCompose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromCompose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblFromCompose.Location = New System.Drawing.Point(41, 34)
        Me.lblFromCompose.Name = "lblFromCompose"
        Me.lblFromCompose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFromCompose.Size = New System.Drawing.Size(31, 14)
        Me.lblFromCompose.TabIndex = 16
        Me.lblFromCompose.Text = "From"
        '
        'lblToCompose
        '
        Me.lblToCompose.AutoSize = True
        Me.lblToCompose.BackColor = System.Drawing.Color.White
        Me.lblToCompose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblToCompose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToCompose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblToCompose.Location = New System.Drawing.Point(53, 8)
        Me.lblToCompose.Name = "lblToCompose"
        Me.lblToCompose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblToCompose.Size = New System.Drawing.Size(18, 14)
        Me.lblToCompose.TabIndex = 17
        Me.lblToCompose.Text = "To"
        '
        'txtToCompose
        '
        Me.txtToCompose.AcceptsReturn = True
        Me.txtToCompose.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtToCompose.BackColor = System.Drawing.SystemColors.Window
        Me.txtToCompose.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtToCompose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtToCompose.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtToCompose.Location = New System.Drawing.Point(75, 5)
        Me.txtToCompose.MaxLength = 0
        Me.txtToCompose.Name = "txtToCompose"
        Me.txtToCompose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtToCompose.Size = New System.Drawing.Size(449, 20)
        Me.txtToCompose.TabIndex = 1
        '
        'lblMessageBody
        '
        Me.lblMessageBody.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMessageBody.AutoSize = True
        Me.lblMessageBody.BackColor = System.Drawing.Color.White
        Me.lblMessageBody.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessageBody.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessageBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblMessageBody.Location = New System.Drawing.Point(2, 199)
        Me.lblMessageBody.Name = "lblMessageBody"
        Me.lblMessageBody.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessageBody.Size = New System.Drawing.Size(163, 14)
        Me.lblMessageBody.TabIndex = 18
        Me.lblMessageBody.Text = "Please type your Message here:"
        '
        'txtSubjectCompose
        '
        Me.txtSubjectCompose.AcceptsReturn = True
        Me.txtSubjectCompose.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubjectCompose.BackColor = System.Drawing.SystemColors.Window
        Me.txtSubjectCompose.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSubjectCompose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectCompose.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSubjectCompose.Location = New System.Drawing.Point(75, 57)
        Me.txtSubjectCompose.MaxLength = 0
        Me.txtSubjectCompose.Name = "txtSubjectCompose"
        Me.txtSubjectCompose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSubjectCompose.Size = New System.Drawing.Size(449, 20)
        Me.txtSubjectCompose.TabIndex = 4
        '
        'cboFromEmailAccount
        '
        Me.cboFromEmailAccount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboFromEmailAccount.BackColor = System.Drawing.SystemColors.Window
        Me.cboFromEmailAccount.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboFromEmailAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFromEmailAccount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFromEmailAccount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboFromEmailAccount.Location = New System.Drawing.Point(75, 30)
        Me.cboFromEmailAccount.Name = "cboFromEmailAccount"
        Me.cboFromEmailAccount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboFromEmailAccount.Size = New System.Drawing.Size(449, 22)
        Me.cboFromEmailAccount.TabIndex = 3
        '
        'splitNewMsg2
        '
        Me.splitNewMsg2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitNewMsg2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.splitNewMsg2.Location = New System.Drawing.Point(0, 0)
        Me.splitNewMsg2.Name = "splitNewMsg2"
        Me.splitNewMsg2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitNewMsg2.Panel1
        '
        Me.splitNewMsg2.Panel1.Controls.Add(Me.txtBody)
        '
        'splitNewMsg2.Panel2
        '
        Me.splitNewMsg2.Panel2.Controls.Add(Me.chkSaveInSentFolder)
        Me.splitNewMsg2.Panel2.Controls.Add(Me.btnSendEmail)
        Me.splitNewMsg2.Size = New System.Drawing.Size(572, 348)
        Me.splitNewMsg2.SplitterDistance = 310
        Me.splitNewMsg2.TabIndex = 0
        '
        'txtBody
        '
        Me.txtBody.AcceptsReturn = True
        Me.txtBody.BackColor = System.Drawing.SystemColors.Window
        Me.txtBody.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBody.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBody.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBody.Location = New System.Drawing.Point(107, 98)
        Me.txtBody.MaxLength = 0
        Me.txtBody.Multiline = True
        Me.txtBody.Name = "txtBody"
        Me.txtBody.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBody.Size = New System.Drawing.Size(465, 212)
        Me.txtBody.TabIndex = 8
        '
        'chkSaveInSentFolder
        '
        Me.chkSaveInSentFolder.AutoSize = True
        Me.chkSaveInSentFolder.BackColor = System.Drawing.Color.White
        Me.chkSaveInSentFolder.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSaveInSentFolder.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSaveInSentFolder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.chkSaveInSentFolder.Location = New System.Drawing.Point(3, 9)
        Me.chkSaveInSentFolder.Name = "chkSaveInSentFolder"
        Me.chkSaveInSentFolder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSaveInSentFolder.Size = New System.Drawing.Size(163, 18)
        Me.chkSaveInSentFolder.TabIndex = 9
        Me.chkSaveInSentFolder.Text = "Save message to Sent Items"
        Me.chkSaveInSentFolder.UseVisualStyleBackColor = False
        '
        'btnSendEmail
        '
        Me.btnSendEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendEmail.BackColor = System.Drawing.SystemColors.Control
        Me.btnSendEmail.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSendEmail.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSendEmail.Location = New System.Drawing.Point(478, 2)
        Me.btnSendEmail.Name = "btnSendEmail"
        Me.btnSendEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSendEmail.Size = New System.Drawing.Size(89, 30)
        Me.btnSendEmail.TabIndex = 10
        Me.btnSendEmail.Text = "Send"
        Me.btnSendEmail.UseVisualStyleBackColor = True
        '
        'pnlEmails
        '
        Me.pnlEmails.BackColor = System.Drawing.Color.White
        Me.pnlEmails.Controls.Add(Me.splitMessage)
        Me.pnlEmails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEmails.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlEmails.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlEmails.Location = New System.Drawing.Point(0, 0)
        Me.pnlEmails.Name = "pnlEmails"
        Me.pnlEmails.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnlEmails.Size = New System.Drawing.Size(578, 583)
        Me.pnlEmails.TabIndex = 48
        Me.pnlEmails.TabStop = False
        Me.pnlEmails.Text = "View Email Messages"
        '
        'splitMessage
        '
        Me.splitMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitMessage.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splitMessage.Location = New System.Drawing.Point(3, 16)
        Me.splitMessage.Name = "splitMessage"
        Me.splitMessage.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitMessage.Panel1
        '
        Me.splitMessage.Panel1.Controls.Add(Me.lblChooseEmailAccount)
        Me.splitMessage.Panel1.Controls.Add(Me.cboEmailAccount)
        Me.splitMessage.Panel1.Controls.Add(Me.btnSendAndReceive)
        '
        'splitMessage.Panel2
        '
        Me.splitMessage.Panel2.Controls.Add(Me.splitMessage1)
        Me.splitMessage.Size = New System.Drawing.Size(572, 564)
        Me.splitMessage.SplitterDistance = 39
        Me.splitMessage.TabIndex = 0
        '
        'lblChooseEmailAccount
        '
        Me.lblChooseEmailAccount.AutoSize = True
        Me.lblChooseEmailAccount.BackColor = System.Drawing.Color.White
        Me.lblChooseEmailAccount.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChooseEmailAccount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChooseEmailAccount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblChooseEmailAccount.Location = New System.Drawing.Point(1, 13)
        Me.lblChooseEmailAccount.Name = "lblChooseEmailAccount"
        Me.lblChooseEmailAccount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChooseEmailAccount.Size = New System.Drawing.Size(74, 14)
        Me.lblChooseEmailAccount.TabIndex = 53
        Me.lblChooseEmailAccount.Text = "Email Account"
        '
        'cboEmailAccount
        '
        Me.cboEmailAccount.BackColor = System.Drawing.SystemColors.Window
        Me.cboEmailAccount.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboEmailAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmailAccount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEmailAccount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboEmailAccount.Location = New System.Drawing.Point(97, 10)
        Me.cboEmailAccount.Name = "cboEmailAccount"
        Me.cboEmailAccount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboEmailAccount.Size = New System.Drawing.Size(371, 22)
        Me.cboEmailAccount.TabIndex = 49
        '
        'btnSendAndReceive
        '
        Me.btnSendAndReceive.BackColor = System.Drawing.SystemColors.Control
        Me.btnSendAndReceive.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSendAndReceive.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendAndReceive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSendAndReceive.Location = New System.Drawing.Point(474, 4)
        Me.btnSendAndReceive.Name = "btnSendAndReceive"
        Me.btnSendAndReceive.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSendAndReceive.Size = New System.Drawing.Size(62, 33)
        Me.btnSendAndReceive.TabIndex = 67
        Me.btnSendAndReceive.Text = "Start"
        Me.btnSendAndReceive.UseVisualStyleBackColor = True
        '
        'splitMessage1
        '
        Me.splitMessage1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitMessage1.Location = New System.Drawing.Point(0, 0)
        Me.splitMessage1.Name = "splitMessage1"
        Me.splitMessage1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitMessage1.Panel1
        '
        Me.splitMessage1.Panel1.Controls.Add(Me.dgvEmails)
        '
        'splitMessage1.Panel2
        '
        Me.splitMessage1.Panel2.Controls.Add(Me.splitMessage2)
        Me.splitMessage1.Size = New System.Drawing.Size(572, 521)
        Me.splitMessage1.SplitterDistance = 144
        Me.splitMessage1.TabIndex = 0
        '
        'dgvEmails
        '
        Me.dgvEmails.AllowUserToAddRows = False
        Me.dgvEmails.AllowUserToDeleteRows = False
        Me.dgvEmails.AllowUserToResizeRows = False
        Me.dgvEmails.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvEmails.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvEmails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEmails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colEmailRecipient, Me.colEmailSubject, Me.colEmailDate})
        Me.dgvEmails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvEmails.Location = New System.Drawing.Point(0, 0)
        Me.dgvEmails.Name = "dgvEmails"
        Me.dgvEmails.ReadOnly = True
        Me.dgvEmails.RowHeadersVisible = False
        Me.dgvEmails.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvEmails.Size = New System.Drawing.Size(572, 144)
        Me.dgvEmails.TabIndex = 56
        '
        'colEmailRecipient
        '
        Me.colEmailRecipient.HeaderText = "From"
        Me.colEmailRecipient.Name = "colEmailRecipient"
        Me.colEmailRecipient.ReadOnly = True
        Me.colEmailRecipient.Width = 140
        '
        'colEmailSubject
        '
        Me.colEmailSubject.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colEmailSubject.HeaderText = "Subject"
        Me.colEmailSubject.Name = "colEmailSubject"
        Me.colEmailSubject.ReadOnly = True
        '
        'colEmailDate
        '
        Me.colEmailDate.HeaderText = "Date"
        Me.colEmailDate.Name = "colEmailDate"
        Me.colEmailDate.ReadOnly = True
        Me.colEmailDate.Width = 105
        '
        'splitMessage2
        '
        Me.splitMessage2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitMessage2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splitMessage2.Location = New System.Drawing.Point(0, 0)
        Me.splitMessage2.Name = "splitMessage2"
        Me.splitMessage2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitMessage2.Panel1
        '
        Me.splitMessage2.Panel1.Controls.Add(Me.btnSelectClientE)
        Me.splitMessage2.Panel1.Controls.Add(Me.txtSelectedClientE)
        Me.splitMessage2.Panel1.Controls.Add(Me.rbPlainTextView)
        Me.splitMessage2.Panel1.Controls.Add(Me.rbHTMLView)
        Me.splitMessage2.Panel1.Controls.Add(Me.lblSelectedClientE)
        '
        'splitMessage2.Panel2
        '
        Me.splitMessage2.Panel2.Controls.Add(Me.splitMessageBottom)
        Me.splitMessage2.Size = New System.Drawing.Size(572, 373)
        Me.splitMessage2.SplitterDistance = 36
        Me.splitMessage2.TabIndex = 0
        '
        'txtSelectedClientE
        '
        Me.txtSelectedClientE.Location = New System.Drawing.Point(97, 8)
        Me.txtSelectedClientE.Name = "txtSelectedClientE"
        Me.txtSelectedClientE.Size = New System.Drawing.Size(255, 20)
        Me.txtSelectedClientE.TabIndex = 59
        '
        'lblSelectedClientE
        '
        Me.lblSelectedClientE.BackColor = System.Drawing.Color.White
        Me.lblSelectedClientE.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSelectedClientE.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedClientE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelectedClientE.Location = New System.Drawing.Point(2, 11)
        Me.lblSelectedClientE.Name = "lblSelectedClientE"
        Me.lblSelectedClientE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelectedClientE.Size = New System.Drawing.Size(96, 17)
        Me.lblSelectedClientE.TabIndex = 58
        Me.lblSelectedClientE.Text = "Associated Client:"
        '
        'splitMessageBottom
        '
        Me.splitMessageBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitMessageBottom.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.splitMessageBottom.Location = New System.Drawing.Point(0, 0)
        Me.splitMessageBottom.Name = "splitMessageBottom"
        Me.splitMessageBottom.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitMessageBottom.Panel1
        '
        Me.splitMessageBottom.Panel1.Controls.Add(Me.pnlMessageContents)
        '
        'splitMessageBottom.Panel2
        '
        Me.splitMessageBottom.Panel2.Controls.Add(Me.lnkFixOldEmails)
        Me.splitMessageBottom.Panel2.Controls.Add(Me.lnkDeleteEmail)
        Me.splitMessageBottom.Panel2.Controls.Add(Me.lblFixOldEmails)
        Me.splitMessageBottom.Panel2.Controls.Add(Me.lnkPrintEmail)
        Me.splitMessageBottom.Panel2.Controls.Add(Me.lnkForwardEmail)
        Me.splitMessageBottom.Panel2.Controls.Add(Me.lnkReplyEmail)
        Me.splitMessageBottom.Panel2.Controls.Add(Me.lnkViewAttachments)
        Me.splitMessageBottom.Size = New System.Drawing.Size(572, 333)
        Me.splitMessageBottom.SplitterDistance = 278
        Me.splitMessageBottom.TabIndex = 0
        '
        'pnlMessageContents
        '
        Me.pnlMessageContents.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMessageContents.Controls.Add(Me.txtEmailBody)
        Me.pnlMessageContents.Controls.Add(Me.IE)
        Me.pnlMessageContents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMessageContents.Location = New System.Drawing.Point(0, 0)
        Me.pnlMessageContents.Name = "pnlMessageContents"
        Me.pnlMessageContents.Size = New System.Drawing.Size(572, 278)
        Me.pnlMessageContents.TabIndex = 57
        '
        'txtEmailBody
        '
        Me.txtEmailBody.AcceptsReturn = True
        Me.txtEmailBody.BackColor = System.Drawing.SystemColors.Window
        Me.txtEmailBody.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmailBody.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmailBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEmailBody.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailBody.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmailBody.Location = New System.Drawing.Point(0, 0)
        Me.txtEmailBody.MaxLength = 0
        Me.txtEmailBody.Multiline = True
        Me.txtEmailBody.Name = "txtEmailBody"
        Me.txtEmailBody.ReadOnly = True
        Me.txtEmailBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEmailBody.Size = New System.Drawing.Size(568, 274)
        Me.txtEmailBody.TabIndex = 56
        '
        'IE
        '
        Me.IE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IE.Location = New System.Drawing.Point(0, 0)
        Me.IE.Name = "IE"
        Me.IE.Size = New System.Drawing.Size(568, 274)
        Me.IE.TabIndex = 79
        '
        'lnkFixOldEmails
        '
        Me.lnkFixOldEmails.AutoSize = True
        Me.lnkFixOldEmails.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lnkFixOldEmails.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkFixOldEmails.Location = New System.Drawing.Point(290, 30)
        Me.lnkFixOldEmails.Name = "lnkFixOldEmails"
        Me.lnkFixOldEmails.Size = New System.Drawing.Size(194, 14)
        Me.lnkFixOldEmails.TabIndex = 84
        Me.lnkFixOldEmails.TabStop = True
        Me.lnkFixOldEmails.Text = "click here to fix older email file formats."
        '
        'lnkDeleteEmail
        '
        Me.lnkDeleteEmail.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkDeleteEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkDeleteEmail.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkDeleteEmail.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkDeleteEmail.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDeleteEmail.LinkColor = System.Drawing.Color.White
        Me.lnkDeleteEmail.Location = New System.Drawing.Point(4, 6)
        Me.lnkDeleteEmail.Name = "lnkDeleteEmail"
        Me.lnkDeleteEmail.Size = New System.Drawing.Size(65, 17)
        Me.lnkDeleteEmail.TabIndex = 52
        Me.lnkDeleteEmail.TabStop = True
        Me.lnkDeleteEmail.Text = "Delete"
        Me.lnkDeleteEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkDeleteEmail.VisitedLinkColor = System.Drawing.Color.White
        '
        'lblFixOldEmails
        '
        Me.lblFixOldEmails.AutoSize = True
        Me.lblFixOldEmails.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblFixOldEmails.Location = New System.Drawing.Point(1, 30)
        Me.lblFixOldEmails.Name = "lblFixOldEmails"
        Me.lblFixOldEmails.Size = New System.Drawing.Size(297, 14)
        Me.lblFixOldEmails.TabIndex = 83
        Me.lblFixOldEmails.Text = "Having issues viewing a message? Try double clicking it, or "
        '
        'lnkPrintEmail
        '
        Me.lnkPrintEmail.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkPrintEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkPrintEmail.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkPrintEmail.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkPrintEmail.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkPrintEmail.LinkColor = System.Drawing.Color.White
        Me.lnkPrintEmail.Location = New System.Drawing.Point(72, 6)
        Me.lnkPrintEmail.Name = "lnkPrintEmail"
        Me.lnkPrintEmail.Size = New System.Drawing.Size(65, 17)
        Me.lnkPrintEmail.TabIndex = 51
        Me.lnkPrintEmail.TabStop = True
        Me.lnkPrintEmail.Text = "Print"
        Me.lnkPrintEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkPrintEmail.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkForwardEmail
        '
        Me.lnkForwardEmail.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkForwardEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkForwardEmail.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkForwardEmail.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkForwardEmail.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkForwardEmail.LinkColor = System.Drawing.Color.White
        Me.lnkForwardEmail.Location = New System.Drawing.Point(141, 6)
        Me.lnkForwardEmail.Name = "lnkForwardEmail"
        Me.lnkForwardEmail.Size = New System.Drawing.Size(65, 17)
        Me.lnkForwardEmail.TabIndex = 75
        Me.lnkForwardEmail.TabStop = True
        Me.lnkForwardEmail.Text = "Forward"
        Me.lnkForwardEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkForwardEmail.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkReplyEmail
        '
        Me.lnkReplyEmail.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkReplyEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkReplyEmail.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkReplyEmail.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkReplyEmail.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkReplyEmail.LinkColor = System.Drawing.Color.White
        Me.lnkReplyEmail.Location = New System.Drawing.Point(210, 6)
        Me.lnkReplyEmail.Name = "lnkReplyEmail"
        Me.lnkReplyEmail.Size = New System.Drawing.Size(65, 17)
        Me.lnkReplyEmail.TabIndex = 82
        Me.lnkReplyEmail.TabStop = True
        Me.lnkReplyEmail.Text = "Reply"
        Me.lnkReplyEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkReplyEmail.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkViewAttachments
        '
        Me.lnkViewAttachments.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkViewAttachments.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkViewAttachments.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkViewAttachments.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkViewAttachments.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkViewAttachments.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkViewAttachments.LinkColor = System.Drawing.Color.White
        Me.lnkViewAttachments.Location = New System.Drawing.Point(471, 5)
        Me.lnkViewAttachments.Name = "lnkViewAttachments"
        Me.lnkViewAttachments.Size = New System.Drawing.Size(98, 17)
        Me.lnkViewAttachments.TabIndex = 50
        Me.lnkViewAttachments.TabStop = True
        Me.lnkViewAttachments.Text = "View Attachments"
        Me.lnkViewAttachments.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkViewAttachments.VisitedLinkColor = System.Drawing.Color.White
        '
        'pnlContactList
        '
        Me.pnlContactList.BackColor = System.Drawing.Color.White
        Me.pnlContactList.Controls.Add(Me.lnkDoneToListDialog2)
        Me.pnlContactList.Controls.Add(Me.lnkCancelToListDialog2)
        Me.pnlContactList.Controls.Add(Me.txtNoMail)
        Me.pnlContactList.Controls.Add(Me.lvTo)
        Me.pnlContactList.Controls.Add(Me._Label4_0)
        Me.pnlContactList.Controls.Add(Me._Label3_0)
        Me.pnlContactList.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlContactList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlContactList.Location = New System.Drawing.Point(34, 110)
        Me.pnlContactList.Name = "pnlContactList"
        Me.pnlContactList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnlContactList.Size = New System.Drawing.Size(505, 244)
        Me.pnlContactList.TabIndex = 60
        Me.pnlContactList.TabStop = False
        '
        'lnkDoneToListDialog2
        '
        Me.lnkDoneToListDialog2.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkDoneToListDialog2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkDoneToListDialog2.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkDoneToListDialog2.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkDoneToListDialog2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkDoneToListDialog2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDoneToListDialog2.LinkColor = System.Drawing.Color.White
        Me.lnkDoneToListDialog2.Location = New System.Drawing.Point(331, 217)
        Me.lnkDoneToListDialog2.Name = "lnkDoneToListDialog2"
        Me.lnkDoneToListDialog2.Size = New System.Drawing.Size(81, 21)
        Me.lnkDoneToListDialog2.TabIndex = 70
        Me.lnkDoneToListDialog2.TabStop = True
        Me.lnkDoneToListDialog2.Text = "Done"
        Me.lnkDoneToListDialog2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkDoneToListDialog2.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkCancelToListDialog2
        '
        Me.lnkCancelToListDialog2.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkCancelToListDialog2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkCancelToListDialog2.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkCancelToListDialog2.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkCancelToListDialog2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkCancelToListDialog2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkCancelToListDialog2.LinkColor = System.Drawing.Color.White
        Me.lnkCancelToListDialog2.Location = New System.Drawing.Point(418, 217)
        Me.lnkCancelToListDialog2.Name = "lnkCancelToListDialog2"
        Me.lnkCancelToListDialog2.Size = New System.Drawing.Size(81, 21)
        Me.lnkCancelToListDialog2.TabIndex = 69
        Me.lnkCancelToListDialog2.TabStop = True
        Me.lnkCancelToListDialog2.Text = "Cancel"
        Me.lnkCancelToListDialog2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkCancelToListDialog2.VisitedLinkColor = System.Drawing.Color.White
        '
        'txtNoMail
        '
        Me.txtNoMail.AcceptsReturn = True
        Me.txtNoMail.BackColor = System.Drawing.SystemColors.Window
        Me.txtNoMail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNoMail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNoMail.Enabled = False
        Me.txtNoMail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoMail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNoMail.Location = New System.Drawing.Point(136, 117)
        Me.txtNoMail.MaxLength = 0
        Me.txtNoMail.Name = "txtNoMail"
        Me.txtNoMail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNoMail.Size = New System.Drawing.Size(232, 20)
        Me.txtNoMail.TabIndex = 66
        Me.txtNoMail.Text = "No Email Addresses stored in Contacts"
        Me.txtNoMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lvTo
        '
        Me.lvTo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTo.BackColor = System.Drawing.SystemColors.Window
        Me.lvTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvTo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lvTo_ColumnHeader_1, Me._lvTo_ColumnHeader_2})
        Me.lvTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvTo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lvTo.FullRowSelect = True
        Me.lvTo.HideSelection = False
        Me.lvTo.Location = New System.Drawing.Point(6, 37)
        Me.lvTo.Name = "lvTo"
        Me.lvTo.Size = New System.Drawing.Size(493, 174)
        Me.lvTo.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvTo.TabIndex = 68
        Me.lvTo.UseCompatibleStateImageBehavior = False
        Me.lvTo.View = System.Windows.Forms.View.Details
        '
        '_lvTo_ColumnHeader_1
        '
        Me._lvTo_ColumnHeader_1.Text = "Name"
        Me._lvTo_ColumnHeader_1.Width = 236
        '
        '_lvTo_ColumnHeader_2
        '
        Me._lvTo_ColumnHeader_2.Text = "Email"
        Me._lvTo_ColumnHeader_2.Width = 236
        '
        'pnlAttachmentList
        '
        Me.pnlAttachmentList.BackColor = System.Drawing.Color.White
        Me.pnlAttachmentList.Controls.Add(Me.lstAttach)
        Me.pnlAttachmentList.Controls.Add(Me._Label3_2)
        Me.pnlAttachmentList.Controls.Add(Me._Label4_2)
        Me.pnlAttachmentList.Controls.Add(Me.lnkOpenAttachment)
        Me.pnlAttachmentList.Controls.Add(Me.lnkCancelAttachmentDialog)
        Me.pnlAttachmentList.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlAttachmentList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlAttachmentList.Location = New System.Drawing.Point(143, 63)
        Me.pnlAttachmentList.Name = "pnlAttachmentList"
        Me.pnlAttachmentList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pnlAttachmentList.Size = New System.Drawing.Size(286, 277)
        Me.pnlAttachmentList.TabIndex = 69
        Me.pnlAttachmentList.TabStop = False
        '
        'lstAttach
        '
        Me.lstAttach.BackColor = System.Drawing.SystemColors.Window
        Me.lstAttach.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstAttach.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAttach.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstAttach.ItemHeight = 14
        Me.lstAttach.Location = New System.Drawing.Point(6, 21)
        Me.lstAttach.Name = "lstAttach"
        Me.lstAttach.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstAttach.Size = New System.Drawing.Size(271, 228)
        Me.lstAttach.TabIndex = 74
        '
        'lnkOpenAttachment
        '
        Me.lnkOpenAttachment.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkOpenAttachment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkOpenAttachment.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkOpenAttachment.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkOpenAttachment.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkOpenAttachment.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkOpenAttachment.LinkColor = System.Drawing.Color.White
        Me.lnkOpenAttachment.Location = New System.Drawing.Point(105, 253)
        Me.lnkOpenAttachment.Name = "lnkOpenAttachment"
        Me.lnkOpenAttachment.Size = New System.Drawing.Size(81, 17)
        Me.lnkOpenAttachment.TabIndex = 75
        Me.lnkOpenAttachment.TabStop = True
        Me.lnkOpenAttachment.Text = "Open"
        Me.lnkOpenAttachment.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkOpenAttachment.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkCancelAttachmentDialog
        '
        Me.lnkCancelAttachmentDialog.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkCancelAttachmentDialog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkCancelAttachmentDialog.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lnkCancelAttachmentDialog.DisabledLinkColor = System.Drawing.Color.White
        Me.lnkCancelAttachmentDialog.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lnkCancelAttachmentDialog.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkCancelAttachmentDialog.LinkColor = System.Drawing.Color.White
        Me.lnkCancelAttachmentDialog.Location = New System.Drawing.Point(196, 253)
        Me.lnkCancelAttachmentDialog.Name = "lnkCancelAttachmentDialog"
        Me.lnkCancelAttachmentDialog.Size = New System.Drawing.Size(81, 17)
        Me.lnkCancelAttachmentDialog.TabIndex = 76
        Me.lnkCancelAttachmentDialog.TabStop = True
        Me.lnkCancelAttachmentDialog.Text = "Cancel"
        Me.lnkCancelAttachmentDialog.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkCancelAttachmentDialog.VisitedLinkColor = System.Drawing.Color.White
        '
        'IFormAlphaColor1
        '
        Me.IFormAlphaColor1.Alpha = 255
        Me.IFormAlphaColor1.Color = System.Drawing.Color.Navy
        Me.IFormAlphaColor1.Parent = Nothing
        '
        'EmailFileWatcher
        '
        Me.EmailFileWatcher.EnableRaisingEvents = True
        Me.EmailFileWatcher.Filter = "*.eml"
        Me.EmailFileWatcher.SynchronizingObject = Me
        '
        'frmEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(757, 606)
        Me.Controls.Add(Me.splitMenu)
        Me.Controls.Add(Me.lblStatus)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(2, 20)
        Me.MinimumSize = New System.Drawing.Size(765, 640)
        Me.Name = "frmEmail"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Email Center"
        Me.splitMenu.Panel1.ResumeLayout(False)
        Me.splitMenu.Panel2.ResumeLayout(False)
        CType(Me.splitMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitMenu.ResumeLayout(False)
        Me.pnlAccountSetup.ResumeLayout(False)
        Me.pnlAccountSetup.PerformLayout()
        Me.pnlAdvancedSetup.ResumeLayout(False)
        Me.pnlAdvancedSetup.PerformLayout()
        Me.pnlSMTPAuth.ResumeLayout(False)
        Me.pnlSMTPAuth.PerformLayout()
        Me.pnlComposeEmail.ResumeLayout(False)
        Me.splitNewMessage.Panel1.ResumeLayout(False)
        Me.splitNewMessage.Panel1.PerformLayout()
        Me.splitNewMessage.Panel2.ResumeLayout(False)
        CType(Me.splitNewMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitNewMessage.ResumeLayout(False)
        Me.splitNewMsg2.Panel1.ResumeLayout(False)
        Me.splitNewMsg2.Panel1.PerformLayout()
        Me.splitNewMsg2.Panel2.ResumeLayout(False)
        Me.splitNewMsg2.Panel2.PerformLayout()
        CType(Me.splitNewMsg2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitNewMsg2.ResumeLayout(False)
        Me.pnlEmails.ResumeLayout(False)
        Me.splitMessage.Panel1.ResumeLayout(False)
        Me.splitMessage.Panel1.PerformLayout()
        Me.splitMessage.Panel2.ResumeLayout(False)
        CType(Me.splitMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitMessage.ResumeLayout(False)
        Me.splitMessage1.Panel1.ResumeLayout(False)
        Me.splitMessage1.Panel2.ResumeLayout(False)
        CType(Me.splitMessage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitMessage1.ResumeLayout(False)
        CType(Me.dgvEmails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitMessage2.Panel1.ResumeLayout(False)
        Me.splitMessage2.Panel1.PerformLayout()
        Me.splitMessage2.Panel2.ResumeLayout(False)
        CType(Me.splitMessage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitMessage2.ResumeLayout(False)
        Me.splitMessageBottom.Panel1.ResumeLayout(False)
        Me.splitMessageBottom.Panel2.ResumeLayout(False)
        Me.splitMessageBottom.Panel2.PerformLayout()
        CType(Me.splitMessageBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitMessageBottom.ResumeLayout(False)
        Me.pnlMessageContents.ResumeLayout(False)
        Me.pnlMessageContents.PerformLayout()
        Me.pnlContactList.ResumeLayout(False)
        Me.pnlContactList.PerformLayout()
        Me.pnlAttachmentList.ResumeLayout(False)
        CType(Me.EmailFileWatcher, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
