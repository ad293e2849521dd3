Partial Friend Class frmPayment
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayment))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtIDCopies = New System.Windows.Forms.TextBox()
        Me.chkNext = New System.Windows.Forms.CheckBox()
        Me._txtBreak_1 = New System.Windows.Forms.TextBox()
        Me._txtBreak_0 = New System.Windows.Forms.TextBox()
        Me.chkSentCo = New System.Windows.Forms.CheckBox()
        Me.cmdSelClient = New System.Windows.Forms.Button()
        Me.chkFin = New System.Windows.Forms.CheckBox()
        Me.txtCo = New System.Windows.Forms.TextBox()
        Me.txtPolicy = New System.Windows.Forms.TextBox()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.btnShowFeeManager = New System.Windows.Forms.Button()
        Me.cboMethod = New System.Windows.Forms.ComboBox()
        Me.txtPaid = New System.Windows.Forms.TextBox()
        Me.cboPayType = New System.Windows.Forms.ComboBox()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.txtAFee = New System.Windows.Forms.TextBox()
        Me.txtRec = New System.Windows.Forms.TextBox()
        Me.chkPolPayment = New System.Windows.Forms.CheckBox()
        Me.txtAdjustment = New System.Windows.Forms.TextBox()
        Me.dtpAdjustmentDate = New System.Windows.Forms.DateTimePicker()
        Me.lblAdjustmentAmount = New System.Windows.Forms.Label()
        Me.lnkProcessPayment = New System.Windows.Forms.LinkLabel()
        Me.txtChk2 = New System.Windows.Forms.TextBox()
        Me.txtCheck = New System.Windows.Forms.TextBox()
        Me.Frame = New System.Windows.Forms.Panel()
        Me.cboYOMAgent = New System.Windows.Forms.ComboBox()
        Me.lblYOMAgent = New System.Windows.Forms.Label()
        Me.llCompanyWebsite = New System.Windows.Forms.LinkLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboPrintOptions = New System.Windows.Forms.ComboBox()
        Me.grpProcessed = New System.Windows.Forms.GroupBox()
        Me.txtAdjustmentBy = New System.Windows.Forms.Label()
        Me.lblAdjustmentBy = New System.Windows.Forms.Label()
        Me.lblAdjustmentDate = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.cboClientG = New System.Windows.Forms.TextBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.lblBal = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.dtNext = New System.Windows.Forms.DateTimePicker()
        Me.txtStartDate = New System.Windows.Forms.DateTimePicker()
        Me.cboCo = New System.Windows.Forms.ComboBox()
        Me.chkID = New System.Windows.Forms.CheckBox()
        Me.chkWeb = New System.Windows.Forms.CheckBox()
        Me.cboAgent = New System.Windows.Forms.ComboBox()
        Me.cboLoc = New System.Windows.Forms.ComboBox()
        Me.cboBank = New System.Windows.Forms.ComboBox()
        Me.lblIDCopies = New System.Windows.Forms.Label()
        Me.lblNoClient = New System.Windows.Forms.Label()
        Me.lblChk2 = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblCheck = New System.Windows.Forms.Label()
        Me.lblRec = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblNSF = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkSend = New System.Windows.Forms.CheckBox()
        Me.fraBreak = New System.Windows.Forms.GroupBox()
        Me.cmdBreak = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._lblBreak_1 = New System.Windows.Forms.Label()
        Me._lblBreak_0 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblBreak = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtBreak = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Frame.SuspendLayout()
        Me.grpProcessed.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.fraBreak.SuspendLayout()
        CType(Me.lblBreak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBreak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtIDCopies
        '
        Me.txtIDCopies.AcceptsReturn = True
        Me.txtIDCopies.BackColor = System.Drawing.Color.White
        Me.txtIDCopies.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIDCopies.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtIDCopies.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIDCopies.Location = New System.Drawing.Point(209, 493)
        Me.txtIDCopies.MaxLength = 8
        Me.txtIDCopies.Name = "txtIDCopies"
        Me.txtIDCopies.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIDCopies.Size = New System.Drawing.Size(37, 22)
        Me.txtIDCopies.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.txtIDCopies, "# of copies of Auto ID card to print")
        '
        'chkNext
        '
        Me.chkNext.AutoSize = True
        Me.chkNext.BackColor = System.Drawing.Color.White
        Me.chkNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkNext.Enabled = False
        Me.chkNext.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.chkNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkNext.Location = New System.Drawing.Point(267, 395)
        Me.chkNext.Name = "chkNext"
        Me.chkNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkNext.Size = New System.Drawing.Size(141, 19)
        Me.chkNext.TabIndex = 25
        Me.chkNext.Text = "Next payment due on"
        Me.ToolTip1.SetToolTip(Me.chkNext, "Check here to print next due date on receipt")
        Me.chkNext.UseVisualStyleBackColor = False
        Me.chkNext.Visible = False
        '
        '_txtBreak_1
        '
        Me._txtBreak_1.AcceptsReturn = True
        Me._txtBreak_1.BackColor = System.Drawing.Color.White
        Me._txtBreak_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtBreak_1.Font = New System.Drawing.Font("Verdana", 9.25!)
        Me._txtBreak_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBreak.SetIndex(Me._txtBreak_1, CType(1, Short))
        Me._txtBreak_1.Location = New System.Drawing.Point(118, 99)
        Me._txtBreak_1.MaxLength = 0
        Me._txtBreak_1.Name = "_txtBreak_1"
        Me._txtBreak_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtBreak_1.Size = New System.Drawing.Size(105, 22)
        Me._txtBreak_1.TabIndex = 5
        Me._txtBreak_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtBreak_1, "Amount Paid")
        '
        '_txtBreak_0
        '
        Me._txtBreak_0.AcceptsReturn = True
        Me._txtBreak_0.BackColor = System.Drawing.Color.White
        Me._txtBreak_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtBreak_0.Font = New System.Drawing.Font("Verdana", 9.25!)
        Me._txtBreak_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBreak.SetIndex(Me._txtBreak_0, CType(0, Short))
        Me._txtBreak_0.Location = New System.Drawing.Point(118, 64)
        Me._txtBreak_0.MaxLength = 0
        Me._txtBreak_0.Name = "_txtBreak_0"
        Me._txtBreak_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtBreak_0.Size = New System.Drawing.Size(105, 22)
        Me._txtBreak_0.TabIndex = 3
        Me._txtBreak_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtBreak_0, "Amount Paid")
        '
        'chkSentCo
        '
        Me.chkSentCo.AutoSize = True
        Me.chkSentCo.BackColor = System.Drawing.Color.White
        Me.chkSentCo.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSentCo.Enabled = False
        Me.chkSentCo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSentCo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSentCo.Location = New System.Drawing.Point(12, 295)
        Me.chkSentCo.Name = "chkSentCo"
        Me.chkSentCo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSentCo.Size = New System.Drawing.Size(236, 18)
        Me.chkSentCo.TabIndex = 17
        Me.chkSentCo.Text = "Client's payment sent to Ins Co./Finance Co."
        Me.ToolTip1.SetToolTip(Me.chkSentCo, "This selection indicates the customer's payment was sent to the Insurance or Fina" &
        "nce Co.")
        Me.chkSentCo.UseVisualStyleBackColor = True
        '
        'cmdSelClient
        '
        Me.cmdSelClient.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSelClient.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSelClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelClient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelClient.Location = New System.Drawing.Point(206, 104)
        Me.cmdSelClient.Name = "cmdSelClient"
        Me.cmdSelClient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSelClient.Size = New System.Drawing.Size(24, 20)
        Me.cmdSelClient.TabIndex = 10
        Me.cmdSelClient.Text = "..."
        Me.ToolTip1.SetToolTip(Me.cmdSelClient, "Select a client")
        Me.cmdSelClient.UseVisualStyleBackColor = True
        '
        'chkFin
        '
        Me.chkFin.BackColor = System.Drawing.Color.White
        Me.chkFin.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFin.Enabled = False
        Me.chkFin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFin.Location = New System.Drawing.Point(12, 272)
        Me.chkFin.Name = "chkFin"
        Me.chkFin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFin.Size = New System.Drawing.Size(210, 20)
        Me.chkFin.TabIndex = 16
        Me.chkFin.Text = "Write Agency Check to Finance Co."
        Me.ToolTip1.SetToolTip(Me.chkFin, "Write Agency check to Finance Company instead of the Insurance Company in the nex" &
        "t step.")
        Me.chkFin.UseVisualStyleBackColor = True
        '
        'txtCo
        '
        Me.txtCo.AcceptsReturn = True
        Me.txtCo.BackColor = System.Drawing.Color.White
        Me.txtCo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCo.Enabled = False
        Me.txtCo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCo.Location = New System.Drawing.Point(350, 5)
        Me.txtCo.MaxLength = 0
        Me.txtCo.Name = "txtCo"
        Me.txtCo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCo.Size = New System.Drawing.Size(141, 20)
        Me.txtCo.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.txtCo, "Input area")
        '
        'txtPolicy
        '
        Me.txtPolicy.AcceptsReturn = True
        Me.txtPolicy.BackColor = System.Drawing.Color.White
        Me.txtPolicy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPolicy.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtPolicy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPolicy.Location = New System.Drawing.Point(350, 32)
        Me.txtPolicy.MaxLength = 0
        Me.txtPolicy.Name = "txtPolicy"
        Me.txtPolicy.ReadOnly = True
        Me.txtPolicy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPolicy.Size = New System.Drawing.Size(141, 22)
        Me.txtPolicy.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txtPolicy, "Policy#")
        '
        'txtNotes
        '
        Me.txtNotes.AcceptsReturn = True
        Me.txtNotes.BackColor = System.Drawing.Color.White
        Me.txtNotes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNotes.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtNotes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNotes.Location = New System.Drawing.Point(20, 383)
        Me.txtNotes.MaxLength = 170
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNotes.Size = New System.Drawing.Size(209, 69)
        Me.txtNotes.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.txtNotes, "Additional notes for payment, if any")
        '
        'btnShowFeeManager
        '
        Me.btnShowFeeManager.BackColor = System.Drawing.SystemColors.Control
        Me.btnShowFeeManager.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnShowFeeManager.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowFeeManager.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnShowFeeManager.Location = New System.Drawing.Point(215, 100)
        Me.btnShowFeeManager.Name = "btnShowFeeManager"
        Me.btnShowFeeManager.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnShowFeeManager.Size = New System.Drawing.Size(24, 20)
        Me.btnShowFeeManager.TabIndex = 8
        Me.btnShowFeeManager.Text = "..."
        Me.btnShowFeeManager.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnShowFeeManager, "Agency Fees Breakup")
        Me.btnShowFeeManager.UseVisualStyleBackColor = True
        '
        'cboMethod
        '
        Me.cboMethod.BackColor = System.Drawing.Color.White
        Me.cboMethod.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMethod.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboMethod.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboMethod.Items.AddRange(New Object() {"Cash", "Check", "Check+Cash", "Check+Card", "2 Checks", "Check to Company", "Card+Cash", "Credit Card", "CC to Company"})
        Me.cboMethod.Location = New System.Drawing.Point(100, 44)
        Me.cboMethod.Name = "cboMethod"
        Me.cboMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboMethod.Size = New System.Drawing.Size(130, 22)
        Me.cboMethod.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cboMethod, "Choose method of payment")
        '
        'txtPaid
        '
        Me.txtPaid.AcceptsReturn = True
        Me.txtPaid.BackColor = System.Drawing.Color.White
        Me.txtPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPaid.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPaid.Location = New System.Drawing.Point(109, 152)
        Me.txtPaid.MaxLength = 0
        Me.txtPaid.Name = "txtPaid"
        Me.txtPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPaid.Size = New System.Drawing.Size(105, 22)
        Me.txtPaid.TabIndex = 14
        Me.txtPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPaid, "Total paid amount")
        '
        'cboPayType
        '
        Me.cboPayType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboPayType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPayType.BackColor = System.Drawing.Color.White
        Me.cboPayType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPayType.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboPayType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPayType.Location = New System.Drawing.Point(100, 16)
        Me.cboPayType.Name = "cboPayType"
        Me.cboPayType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPayType.Size = New System.Drawing.Size(130, 22)
        Me.cboPayType.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cboPayType, "Choose an Account")
        '
        'txtAmount
        '
        Me.txtAmount.AcceptsReturn = True
        Me.txtAmount.BackColor = System.Drawing.Color.White
        Me.txtAmount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmount.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtAmount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmount.Location = New System.Drawing.Point(109, 71)
        Me.txtAmount.MaxLength = 0
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmount.Size = New System.Drawing.Size(105, 22)
        Me.txtAmount.TabIndex = 5
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtAmount, "Amount Paid")
        '
        'txtAFee
        '
        Me.txtAFee.AcceptsReturn = True
        Me.txtAFee.BackColor = System.Drawing.Color.White
        Me.txtAFee.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAFee.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtAFee.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAFee.Location = New System.Drawing.Point(109, 99)
        Me.txtAFee.MaxLength = 0
        Me.txtAFee.Name = "txtAFee"
        Me.txtAFee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAFee.Size = New System.Drawing.Size(105, 22)
        Me.txtAFee.TabIndex = 7
        Me.txtAFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtAFee, "Agency Fee collected")
        '
        'txtRec
        '
        Me.txtRec.AcceptsReturn = True
        Me.txtRec.BackColor = System.Drawing.Color.White
        Me.txtRec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRec.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.txtRec.ForeColor = System.Drawing.SystemColors.Desktop
        Me.txtRec.Location = New System.Drawing.Point(94, 32)
        Me.txtRec.MaxLength = 8
        Me.txtRec.Name = "txtRec"
        Me.txtRec.ReadOnly = True
        Me.txtRec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRec.Size = New System.Drawing.Size(121, 22)
        Me.txtRec.TabIndex = 5
        Me.txtRec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtRec, "Input area")
        Me.txtRec.Visible = False
        '
        'chkPolPayment
        '
        Me.chkPolPayment.AutoSize = True
        Me.chkPolPayment.Checked = True
        Me.chkPolPayment.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPolPayment.Location = New System.Drawing.Point(12, 83)
        Me.chkPolPayment.Name = "chkPolPayment"
        Me.chkPolPayment.Size = New System.Drawing.Size(135, 18)
        Me.chkPolPayment.TabIndex = 8
        Me.chkPolPayment.Text = "Payment is for a Policy"
        Me.ToolTip1.SetToolTip(Me.chkPolPayment, "Click ellipsis button to select Policy")
        Me.chkPolPayment.UseVisualStyleBackColor = True
        '
        'txtAdjustment
        '
        Me.txtAdjustment.AcceptsReturn = True
        Me.txtAdjustment.BackColor = System.Drawing.Color.White
        Me.txtAdjustment.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAdjustment.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtAdjustment.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAdjustment.Location = New System.Drawing.Point(109, 9)
        Me.txtAdjustment.MaxLength = 0
        Me.txtAdjustment.Name = "txtAdjustment"
        Me.txtAdjustment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAdjustment.Size = New System.Drawing.Size(105, 22)
        Me.txtAdjustment.TabIndex = 18
        Me.txtAdjustment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtAdjustment, "Amount adjusted when processed")
        '
        'dtpAdjustmentDate
        '
        Me.dtpAdjustmentDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpAdjustmentDate.Location = New System.Drawing.Point(109, 32)
        Me.dtpAdjustmentDate.Name = "dtpAdjustmentDate"
        Me.dtpAdjustmentDate.Size = New System.Drawing.Size(105, 20)
        Me.dtpAdjustmentDate.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.dtpAdjustmentDate, "Date payment was processed")
        '
        'lblAdjustmentAmount
        '
        Me.lblAdjustmentAmount.AutoSize = True
        Me.lblAdjustmentAmount.Location = New System.Drawing.Point(12, 14)
        Me.lblAdjustmentAmount.Name = "lblAdjustmentAmount"
        Me.lblAdjustmentAmount.Size = New System.Drawing.Size(61, 14)
        Me.lblAdjustmentAmount.TabIndex = 17
        Me.lblAdjustmentAmount.Text = "Adjustment"
        Me.ToolTip1.SetToolTip(Me.lblAdjustmentAmount, "Adjustment Amount")
        '
        'lnkProcessPayment
        '
        Me.lnkProcessPayment.Location = New System.Drawing.Point(15, 78)
        Me.lnkProcessPayment.Name = "lnkProcessPayment"
        Me.lnkProcessPayment.Size = New System.Drawing.Size(201, 14)
        Me.lnkProcessPayment.TabIndex = 23
        Me.lnkProcessPayment.TabStop = True
        Me.lnkProcessPayment.Text = "Process payment"
        Me.lnkProcessPayment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lnkProcessPayment, "Clicking on ""Process payment"" will generate a withdrawal for this payment." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking on ""View withd" &
                "rawal"" will open the withdrawal associated with this payment.")
        '
        'txtChk2
        '
        Me.txtChk2.AcceptsReturn = True
        Me.txtChk2.BackColor = System.Drawing.Color.White
        Me.txtChk2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChk2.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtChk2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChk2.Location = New System.Drawing.Point(108, 342)
        Me.txtChk2.MaxLength = 8
        Me.txtChk2.Name = "txtChk2"
        Me.txtChk2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtChk2.Size = New System.Drawing.Size(73, 22)
        Me.txtChk2.TabIndex = 21
        '
        'txtCheck
        '
        Me.txtCheck.AcceptsReturn = True
        Me.txtCheck.BackColor = System.Drawing.Color.White
        Me.txtCheck.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCheck.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCheck.Location = New System.Drawing.Point(108, 317)
        Me.txtCheck.MaxLength = 8
        Me.txtCheck.Name = "txtCheck"
        Me.txtCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCheck.Size = New System.Drawing.Size(73, 22)
        Me.txtCheck.TabIndex = 19
        '
        'Frame
        '
        Me.Frame.BackColor = System.Drawing.Color.White
        Me.Frame.Controls.Add(Me.cboYOMAgent)
        Me.Frame.Controls.Add(Me.lblYOMAgent)
        Me.Frame.Controls.Add(Me.llCompanyWebsite)
        Me.Frame.Controls.Add(Me.Label20)
        Me.Frame.Controls.Add(Me.cboPrintOptions)
        Me.Frame.Controls.Add(Me.grpProcessed)
        Me.Frame.Controls.Add(Me.chkPolPayment)
        Me.Frame.Controls.Add(Me.btnCancel)
        Me.Frame.Controls.Add(Me.btnSave)
        Me.Frame.Controls.Add(Me.cmdSelClient)
        Me.Frame.Controls.Add(Me.cboClientG)
        Me.Frame.Controls.Add(Me.Frame1)
        Me.Frame.Controls.Add(Me.dtNext)
        Me.Frame.Controls.Add(Me.txtStartDate)
        Me.Frame.Controls.Add(Me.txtIDCopies)
        Me.Frame.Controls.Add(Me.chkNext)
        Me.Frame.Controls.Add(Me.chkSentCo)
        Me.Frame.Controls.Add(Me.cboCo)
        Me.Frame.Controls.Add(Me.txtChk2)
        Me.Frame.Controls.Add(Me.chkID)
        Me.Frame.Controls.Add(Me.chkWeb)
        Me.Frame.Controls.Add(Me.chkFin)
        Me.Frame.Controls.Add(Me.txtCo)
        Me.Frame.Controls.Add(Me.cboAgent)
        Me.Frame.Controls.Add(Me.txtPolicy)
        Me.Frame.Controls.Add(Me.txtNotes)
        Me.Frame.Controls.Add(Me.txtCheck)
        Me.Frame.Controls.Add(Me.txtRec)
        Me.Frame.Controls.Add(Me.cboLoc)
        Me.Frame.Controls.Add(Me.cboBank)
        Me.Frame.Controls.Add(Me.lblIDCopies)
        Me.Frame.Controls.Add(Me.lblNoClient)
        Me.Frame.Controls.Add(Me.lblChk2)
        Me.Frame.Controls.Add(Me.Line3)
        Me.Frame.Controls.Add(Me.Label6)
        Me.Frame.Controls.Add(Me.Label4)
        Me.Frame.Controls.Add(Me.Label9)
        Me.Frame.Controls.Add(Me.Label1)
        Me.Frame.Controls.Add(Me.Label14)
        Me.Frame.Controls.Add(Me.Label13)
        Me.Frame.Controls.Add(Me.lblCheck)
        Me.Frame.Controls.Add(Me.lblRec)
        Me.Frame.Controls.Add(Me.Label16)
        Me.Frame.Controls.Add(Me.lblNSF)
        Me.Frame.Controls.Add(Me.Label8)
        Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.Location = New System.Drawing.Point(7, 2)
        Me.Frame.Name = "Frame"
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Size = New System.Drawing.Size(515, 582)
        Me.Frame.TabIndex = 0
        '
        'cboYOMAgent
        '
        Me.cboYOMAgent.BackColor = System.Drawing.Color.White
        Me.cboYOMAgent.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboYOMAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYOMAgent.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboYOMAgent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboYOMAgent.Location = New System.Drawing.Point(12, 247)
        Me.cboYOMAgent.Name = "cboYOMAgent"
        Me.cboYOMAgent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboYOMAgent.Size = New System.Drawing.Size(193, 22)
        Me.cboYOMAgent.TabIndex = 79
        Me.cboYOMAgent.Visible = False
        '
        'lblYOMAgent
        '
        Me.lblYOMAgent.AutoSize = True
        Me.lblYOMAgent.BackColor = System.Drawing.Color.White
        Me.lblYOMAgent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYOMAgent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYOMAgent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYOMAgent.Location = New System.Drawing.Point(17, 230)
        Me.lblYOMAgent.Name = "lblYOMAgent"
        Me.lblYOMAgent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYOMAgent.Size = New System.Drawing.Size(65, 14)
        Me.lblYOMAgent.TabIndex = 78
        Me.lblYOMAgent.Text = "YOM Agent:"
        Me.lblYOMAgent.Visible = False
        '
        'llCompanyWebsite
        '
        Me.llCompanyWebsite.AutoSize = True
        Me.llCompanyWebsite.Location = New System.Drawing.Point(60, 546)
        Me.llCompanyWebsite.Name = "llCompanyWebsite"
        Me.llCompanyWebsite.Size = New System.Drawing.Size(58, 14)
        Me.llCompanyWebsite.TabIndex = 77
        Me.llCompanyWebsite.TabStop = True
        Me.llCompanyWebsite.Text = "LinkLabel1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(268, 499)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 15)
        Me.Label20.TabIndex = 76
        Me.Label20.Text = "Print Options:"
        '
        'cboPrintOptions
        '
        Me.cboPrintOptions.BackColor = System.Drawing.Color.White
        Me.cboPrintOptions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrintOptions.FormattingEnabled = True
        Me.cboPrintOptions.Items.AddRange(New Object() {"Don't Print" & Global.Microsoft.VisualBasic.ChrW(9), "Email Only", "Email and Print", "Print Only"})
        Me.cboPrintOptions.Location = New System.Drawing.Point(359, 493)
        Me.cboPrintOptions.Name = "cboPrintOptions"
        Me.cboPrintOptions.Size = New System.Drawing.Size(139, 22)
        Me.cboPrintOptions.TabIndex = 75
        '
        'grpProcessed
        '
        Me.grpProcessed.Controls.Add(Me.lnkProcessPayment)
        Me.grpProcessed.Controls.Add(Me.txtAdjustmentBy)
        Me.grpProcessed.Controls.Add(Me.lblAdjustmentBy)
        Me.grpProcessed.Controls.Add(Me.dtpAdjustmentDate)
        Me.grpProcessed.Controls.Add(Me.lblAdjustmentDate)
        Me.grpProcessed.Controls.Add(Me.txtAdjustment)
        Me.grpProcessed.Controls.Add(Me.lblAdjustmentAmount)
        Me.grpProcessed.Location = New System.Drawing.Point(250, 265)
        Me.grpProcessed.Name = "grpProcessed"
        Me.grpProcessed.Size = New System.Drawing.Size(248, 95)
        Me.grpProcessed.TabIndex = 74
        Me.grpProcessed.TabStop = False
        Me.grpProcessed.Text = "Processing Details"
        '
        'txtAdjustmentBy
        '
        Me.txtAdjustmentBy.Location = New System.Drawing.Point(55, 57)
        Me.txtAdjustmentBy.Name = "txtAdjustmentBy"
        Me.txtAdjustmentBy.Size = New System.Drawing.Size(159, 14)
        Me.txtAdjustmentBy.TabIndex = 22
        Me.txtAdjustmentBy.Text = "Name goes here"
        Me.txtAdjustmentBy.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAdjustmentBy
        '
        Me.lblAdjustmentBy.AutoSize = True
        Me.lblAdjustmentBy.Location = New System.Drawing.Point(12, 56)
        Me.lblAdjustmentBy.Name = "lblAdjustmentBy"
        Me.lblAdjustmentBy.Size = New System.Drawing.Size(20, 14)
        Me.lblAdjustmentBy.TabIndex = 21
        Me.lblAdjustmentBy.Text = "By"
        '
        'lblAdjustmentDate
        '
        Me.lblAdjustmentDate.AutoSize = True
        Me.lblAdjustmentDate.Location = New System.Drawing.Point(12, 35)
        Me.lblAdjustmentDate.Name = "lblAdjustmentDate"
        Me.lblAdjustmentDate.Size = New System.Drawing.Size(29, 14)
        Me.lblAdjustmentDate.TabIndex = 19
        Me.lblAdjustmentDate.Text = "Date"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(429, 538)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 31)
        Me.btnCancel.TabIndex = 34
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(348, 538)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 31)
        Me.btnSave.TabIndex = 33
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'cboClientG
        '
        Me.cboClientG.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.cboClientG.Location = New System.Drawing.Point(12, 102)
        Me.cboClientG.Name = "cboClientG"
        Me.cboClientG.ReadOnly = True
        Me.cboClientG.Size = New System.Drawing.Size(170, 22)
        Me.cboClientG.TabIndex = 9
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.btnShowFeeManager)
        Me.Frame1.Controls.Add(Me.cboMethod)
        Me.Frame1.Controls.Add(Me.txtPaid)
        Me.Frame1.Controls.Add(Me.cboPayType)
        Me.Frame1.Controls.Add(Me.txtAmount)
        Me.Frame1.Controls.Add(Me.txtAFee)
        Me.Frame1.Controls.Add(Me.Line4)
        Me.Frame1.Controls.Add(Me.lblBal)
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Controls.Add(Me.Label10)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label12)
        Me.Frame1.Controls.Add(Me.Line2)
        Me.Frame1.Controls.Add(Me.lblTotal)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(252, 55)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(260, 205)
        Me.Frame1.TabIndex = 22
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Payment Information"
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(12, 150)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(200, 1)
        Me.Line4.TabIndex = 12
        '
        'lblBal
        '
        Me.lblBal.BackColor = System.Drawing.Color.White
        Me.lblBal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBal.Location = New System.Drawing.Point(109, 176)
        Me.lblBal.Name = "lblBal"
        Me.lblBal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBal.Size = New System.Drawing.Size(105, 22)
        Me.lblBal.TabIndex = 16
        Me.lblBal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(12, 181)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(46, 14)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Balance"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(12, 156)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(27, 14)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Paid"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(12, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(42, 14)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Method"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(12, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(65, 14)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Payment for"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(12, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(44, 14)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Amount"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(12, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(80, 14)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Agency Fee(s)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(12, 132)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(40, 14)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "TOTAL"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(12, 125)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(200, 1)
        Me.Line2.TabIndex = 9
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.Color.White
        Me.lblTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTotal.Location = New System.Drawing.Point(109, 127)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal.Size = New System.Drawing.Size(105, 22)
        Me.lblTotal.TabIndex = 11
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtNext
        '
        Me.dtNext.Enabled = False
        Me.dtNext.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.dtNext.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtNext.Location = New System.Drawing.Point(409, 392)
        Me.dtNext.Name = "dtNext"
        Me.dtNext.Size = New System.Drawing.Size(88, 22)
        Me.dtNext.TabIndex = 26
        Me.dtNext.Visible = False
        '
        'txtStartDate
        '
        Me.txtStartDate.Enabled = False
        Me.txtStartDate.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtStartDate.Location = New System.Drawing.Point(121, 3)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Size = New System.Drawing.Size(94, 22)
        Me.txtStartDate.TabIndex = 1
        '
        'cboCo
        '
        Me.cboCo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboCo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCo.BackColor = System.Drawing.SystemColors.Window
        Me.cboCo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCo.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboCo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCo.Location = New System.Drawing.Point(350, 5)
        Me.cboCo.Name = "cboCo"
        Me.cboCo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCo.Size = New System.Drawing.Size(141, 22)
        Me.cboCo.TabIndex = 3
        '
        'chkID
        '
        Me.chkID.AutoSize = True
        Me.chkID.BackColor = System.Drawing.Color.White
        Me.chkID.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.chkID.Location = New System.Drawing.Point(34, 495)
        Me.chkID.Name = "chkID"
        Me.chkID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkID.Size = New System.Drawing.Size(121, 18)
        Me.chkID.TabIndex = 28
        Me.chkID.Text = "Print Auto ID card"
        Me.chkID.UseVisualStyleBackColor = True
        Me.chkID.Visible = False
        '
        'chkWeb
        '
        Me.chkWeb.AutoSize = True
        Me.chkWeb.BackColor = System.Drawing.Color.White
        Me.chkWeb.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkWeb.Enabled = False
        Me.chkWeb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWeb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.chkWeb.Location = New System.Drawing.Point(34, 518)
        Me.chkWeb.Name = "chkWeb"
        Me.chkWeb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkWeb.Size = New System.Drawing.Size(168, 18)
        Me.chkWeb.TabIndex = 31
        Me.chkWeb.Text = "Open Company's Website"
        Me.chkWeb.UseVisualStyleBackColor = True
        Me.chkWeb.Visible = False
        '
        'cboAgent
        '
        Me.cboAgent.BackColor = System.Drawing.Color.White
        Me.cboAgent.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgent.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboAgent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAgent.Location = New System.Drawing.Point(12, 161)
        Me.cboAgent.Name = "cboAgent"
        Me.cboAgent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAgent.Size = New System.Drawing.Size(193, 22)
        Me.cboAgent.TabIndex = 13
        '
        'cboLoc
        '
        Me.cboLoc.BackColor = System.Drawing.Color.White
        Me.cboLoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoc.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboLoc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboLoc.Location = New System.Drawing.Point(12, 204)
        Me.cboLoc.Name = "cboLoc"
        Me.cboLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboLoc.Size = New System.Drawing.Size(193, 22)
        Me.cboLoc.TabIndex = 15
        '
        'cboBank
        '
        Me.cboBank.BackColor = System.Drawing.Color.White
        Me.cboBank.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboBank.DisplayMember = "Name"
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Enabled = False
        Me.cboBank.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboBank.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboBank.Location = New System.Drawing.Point(361, 366)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboBank.Size = New System.Drawing.Size(136, 22)
        Me.cboBank.TabIndex = 24
        '
        'lblIDCopies
        '
        Me.lblIDCopies.AutoSize = True
        Me.lblIDCopies.BackColor = System.Drawing.Color.White
        Me.lblIDCopies.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIDCopies.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDCopies.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIDCopies.Location = New System.Drawing.Point(161, 497)
        Me.lblIDCopies.Name = "lblIDCopies"
        Me.lblIDCopies.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIDCopies.Size = New System.Drawing.Size(43, 14)
        Me.lblIDCopies.TabIndex = 29
        Me.lblIDCopies.Text = "Copies:"
        '
        'lblNoClient
        '
        Me.lblNoClient.AutoSize = True
        Me.lblNoClient.BackColor = System.Drawing.Color.White
        Me.lblNoClient.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNoClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoClient.ForeColor = System.Drawing.Color.Red
        Me.lblNoClient.Location = New System.Drawing.Point(20, 125)
        Me.lblNoClient.Name = "lblNoClient"
        Me.lblNoClient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNoClient.Size = New System.Drawing.Size(145, 14)
        Me.lblNoClient.TabIndex = 11
        Me.lblNoClient.Text = "** No client/policy selected **"
        '
        'lblChk2
        '
        Me.lblChk2.AutoSize = True
        Me.lblChk2.BackColor = System.Drawing.Color.White
        Me.lblChk2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChk2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChk2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblChk2.Location = New System.Drawing.Point(17, 346)
        Me.lblChk2.Name = "lblChk2"
        Me.lblChk2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChk2.Size = New System.Drawing.Size(65, 14)
        Me.lblChk2.TabIndex = 20
        Me.lblChk2.Text = "Check No. 2"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(3, 462)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(508, 1)
        Me.Line3.TabIndex = 73
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(264, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(41, 14)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Policy#"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(264, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(52, 14)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Company"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(12, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(122, 14)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Amount Received From:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(17, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(101, 14)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Received by Agent:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(17, 368)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(69, 14)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Memo/Notes:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(17, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(29, 14)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Date"
        '
        'lblCheck
        '
        Me.lblCheck.AutoSize = True
        Me.lblCheck.BackColor = System.Drawing.Color.White
        Me.lblCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCheck.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCheck.Location = New System.Drawing.Point(17, 320)
        Me.lblCheck.Name = "lblCheck"
        Me.lblCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCheck.Size = New System.Drawing.Size(56, 14)
        Me.lblCheck.TabIndex = 18
        Me.lblCheck.Text = "Check No."
        '
        'lblRec
        '
        Me.lblRec.AutoSize = True
        Me.lblRec.BackColor = System.Drawing.Color.White
        Me.lblRec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRec.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblRec.Location = New System.Drawing.Point(12, 36)
        Me.lblRec.Name = "lblRec"
        Me.lblRec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRec.Size = New System.Drawing.Size(57, 14)
        Me.lblRec.TabIndex = 4
        Me.lblRec.Text = "Receipt #"
        Me.lblRec.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(12, 189)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(108, 14)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Received at Location"
        '
        'lblNSF
        '
        Me.lblNSF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblNSF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNSF.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNSF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNSF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNSF.Location = New System.Drawing.Point(16, 469)
        Me.lblNSF.Name = "lblNSF"
        Me.lblNSF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNSF.Size = New System.Drawing.Size(483, 17)
        Me.lblNSF.TabIndex = 32
        Me.lblNSF.Text = "NSF"
        Me.lblNSF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblNSF.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(264, 369)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(89, 15)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Bank Account:"
        '
        'chkSend
        '
        Me.chkSend.BackColor = System.Drawing.Color.White
        Me.chkSend.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSend.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSend.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.chkSend.Location = New System.Drawing.Point(528, 1)
        Me.chkSend.Name = "chkSend"
        Me.chkSend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSend.Size = New System.Drawing.Size(183, 22)
        Me.chkSend.TabIndex = 14
        Me.chkSend.Text = "Send Payment's Information using InsurancePro Profile"
        Me.chkSend.UseVisualStyleBackColor = True
        Me.chkSend.Visible = False
        '
        'fraBreak
        '
        Me.fraBreak.BackColor = System.Drawing.Color.White
        Me.fraBreak.Controls.Add(Me.cmdBreak)
        Me.fraBreak.Controls.Add(Me._txtBreak_1)
        Me.fraBreak.Controls.Add(Me._txtBreak_0)
        Me.fraBreak.Controls.Add(Me.Label17)
        Me.fraBreak.Controls.Add(Me._lblBreak_1)
        Me.fraBreak.Controls.Add(Me._lblBreak_0)
        Me.fraBreak.Controls.Add(Me.Label15)
        Me.fraBreak.Controls.Add(Me.Label18)
        Me.fraBreak.Controls.Add(Me.Label19)
        Me.fraBreak.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBreak.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBreak.Location = New System.Drawing.Point(142, 150)
        Me.fraBreak.Name = "fraBreak"
        Me.fraBreak.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBreak.Size = New System.Drawing.Size(245, 179)
        Me.fraBreak.TabIndex = 1
        Me.fraBreak.TabStop = False
        Me.fraBreak.Visible = False
        '
        'cmdBreak
        '
        Me.cmdBreak.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBreak.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBreak.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBreak.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBreak.Location = New System.Drawing.Point(154, 145)
        Me.cmdBreak.Name = "cmdBreak"
        Me.cmdBreak.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBreak.Size = New System.Drawing.Size(69, 24)
        Me.cmdBreak.TabIndex = 6
        Me.cmdBreak.Text = "Done"
        Me.cmdBreak.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(19, 37)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(161, 14)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Please specify amounts for:"
        '
        '_lblBreak_1
        '
        Me._lblBreak_1.AutoSize = True
        Me._lblBreak_1.BackColor = System.Drawing.Color.White
        Me._lblBreak_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblBreak_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblBreak_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBreak.SetIndex(Me._lblBreak_1, CType(1, Short))
        Me._lblBreak_1.Location = New System.Drawing.Point(21, 103)
        Me._lblBreak_1.Name = "_lblBreak_1"
        Me._lblBreak_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblBreak_1.Size = New System.Drawing.Size(32, 14)
        Me._lblBreak_1.TabIndex = 4
        Me._lblBreak_1.Text = "Cash"
        '
        '_lblBreak_0
        '
        Me._lblBreak_0.AutoSize = True
        Me._lblBreak_0.BackColor = System.Drawing.Color.White
        Me._lblBreak_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblBreak_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblBreak_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBreak.SetIndex(Me._lblBreak_0, CType(0, Short))
        Me._lblBreak_0.Location = New System.Drawing.Point(21, 68)
        Me._lblBreak_0.Name = "_lblBreak_0"
        Me._lblBreak_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblBreak_0.Size = New System.Drawing.Size(32, 14)
        Me._lblBreak_0.TabIndex = 2
        Me._lblBreak_0.Text = "Cash"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(0, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(244, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = " Payment Breakup"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(106, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 14)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "$"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(106, 103)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 14)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "$"
        '
        'frmPayment
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(528, 589)
        Me.Controls.Add(Me.Frame)
        Me.Controls.Add(Me.chkSend)
        Me.Controls.Add(Me.fraBreak)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 0)
        Me.Name = "frmPayment"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Receive a Payment"
        Me.Frame.ResumeLayout(False)
        Me.Frame.PerformLayout()
        Me.grpProcessed.ResumeLayout(False)
        Me.grpProcessed.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.fraBreak.ResumeLayout(False)
        Me.fraBreak.PerformLayout()
        CType(Me.lblBreak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBreak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
