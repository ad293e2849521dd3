Partial Class frmWriteCheck
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWriteCheck))
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.cmdSelClient = New System.Windows.Forms.Button
    Me.txtMemo = New System.Windows.Forms.TextBox
    Me.txtChkNum = New System.Windows.Forms.TextBox
    Me.txtAmount = New System.Windows.Forms.TextBox
    Me.cboPayType = New System.Windows.Forms.ComboBox
    Me.txtFind = New System.Windows.Forms.TextBox
    Me.txtSetDateTop = New System.Windows.Forms.TextBox
    Me.txtSetDateLeft = New System.Windows.Forms.TextBox
    Me.txtSetPayeeTop = New System.Windows.Forms.TextBox
    Me.txtSetPayeeLeft = New System.Windows.Forms.TextBox
    Me.txtSetNumericAmountTop = New System.Windows.Forms.TextBox
    Me.txtSetNumericAmountLeft = New System.Windows.Forms.TextBox
    Me.txtSetWordAmountTop = New System.Windows.Forms.TextBox
    Me.txtSetWordAmountLeft = New System.Windows.Forms.TextBox
    Me.txtSetMemoTop = New System.Windows.Forms.TextBox
    Me.txtSetMemoLeft = New System.Windows.Forms.TextBox
    Me.lblNextCheck = New System.Windows.Forms.Label
    Me.lblPrevious = New System.Windows.Forms.Label
    Me.lblDel = New System.Windows.Forms.Label
    Me.lblVoid = New System.Windows.Forms.Label
    Me.lblPrintCheck = New System.Windows.Forms.Label
    Me.lblMsg = New System.Windows.Forms.Label
    Me.Frame = New System.Windows.Forms.Panel
    Me.grpPayments = New System.Windows.Forms.GroupBox
    Me.dgvPayments = New System.Windows.Forms.DataGridView
    Me.PaymentID = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.PaymentAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.PaymentDate = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.PaymentPayer = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.cboClientG = New System.Windows.Forms.TextBox
    Me.Frame1 = New System.Windows.Forms.GroupBox
    Me.txtStartDate = New System.Windows.Forms.DateTimePicker
    Me.cboPayto = New System.Windows.Forms.ComboBox
    Me.lblMoreInfo = New System.Windows.Forms.Label
    Me.Line10 = New System.Windows.Forms.Label
    Me.Line4 = New System.Windows.Forms.Label
    Me.Label5 = New System.Windows.Forms.Label
    Me.Label1 = New System.Windows.Forms.Label
    Me._lblAgency_0 = New System.Windows.Forms.Label
    Me._lblAgency_1 = New System.Windows.Forms.Label
    Me._lblAgency_2 = New System.Windows.Forms.Label
    Me._lblAgency_3 = New System.Windows.Forms.Label
    Me._lblAgency_4 = New System.Windows.Forms.Label
    Me._lblAgency_5 = New System.Windows.Forms.Label
    Me.Label6 = New System.Windows.Forms.Label
    Me.Line5 = New System.Windows.Forms.Label
    Me.lblAmount = New System.Windows.Forms.Label
    Me.Label16 = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.Frame2 = New System.Windows.Forms.GroupBox
    Me.txtPolicy = New System.Windows.Forms.Label
    Me.txtCo = New System.Windows.Forms.Label
    Me.Label10 = New System.Windows.Forms.Label
    Me.Label11 = New System.Windows.Forms.Label
    Me.cboBank = New System.Windows.Forms.ComboBox
    Me.Label33 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.lblNext = New System.Windows.Forms.Label
    Me.lblCancel = New System.Windows.Forms.Label
    Me.lblDetail = New System.Windows.Forms.Label
    Me.Label7 = New System.Windows.Forms.Label
    Me.Shape1 = New System.Windows.Forms.Label
    Me.Shape2 = New System.Windows.Forms.Label
    Me.lblNew = New System.Windows.Forms.Label
    Me.lblGo = New System.Windows.Forms.Label
    Me.Label9 = New System.Windows.Forms.Label
    Me.Label8 = New System.Windows.Forms.Label
    Me.Line2 = New System.Windows.Forms.Label
    Me.Line3 = New System.Windows.Forms.Label
    Me.Label14 = New System.Windows.Forms.Label
    Me.fraPrintSet = New System.Windows.Forms.GroupBox
    Me.Picture6 = New System.Windows.Forms.PictureBox
    Me.lblCloseA = New System.Windows.Forms.Label
    Me.Label18 = New System.Windows.Forms.Label
    Me.Label17 = New System.Windows.Forms.Label
    Me.Label19 = New System.Windows.Forms.Label
    Me.Label20 = New System.Windows.Forms.Label
    Me.Label22 = New System.Windows.Forms.Label
    Me.Label23 = New System.Windows.Forms.Label
    Me.Label24 = New System.Windows.Forms.Label
    Me.Label25 = New System.Windows.Forms.Label
    Me.Label26 = New System.Windows.Forms.Label
    Me.Label27 = New System.Windows.Forms.Label
    Me.Label21 = New System.Windows.Forms.Label
    Me.Label28 = New System.Windows.Forms.Label
    Me.Label29 = New System.Windows.Forms.Label
    Me.Label30 = New System.Windows.Forms.Label
    Me.Label31 = New System.Windows.Forms.Label
    Me.Label32 = New System.Windows.Forms.Label
    Me.fraPrintCheck = New System.Windows.Forms.GroupBox
    Me.chkSign = New System.Windows.Forms.CheckBox
    Me.Picture1 = New System.Windows.Forms.PictureBox
    Me.Picture2 = New System.Windows.Forms.PictureBox
    Me.Picture3 = New System.Windows.Forms.PictureBox
    Me._optStyle_0 = New System.Windows.Forms.RadioButton
    Me._optStyle_1 = New System.Windows.Forms.RadioButton
    Me._optStyle_2 = New System.Windows.Forms.RadioButton
    Me.Check1 = New System.Windows.Forms.CheckBox
    Me.Check2 = New System.Windows.Forms.CheckBox
    Me.txtChkN = New System.Windows.Forms.TextBox
    Me.btnPrintMultipleChecks = New System.Windows.Forms.Button
    Me.lblCan_Click = New System.Windows.Forms.GroupBox
    Me._optFeed_0 = New System.Windows.Forms.RadioButton
    Me._optFeed_1 = New System.Windows.Forms.RadioButton
    Me.Picture4 = New System.Windows.Forms.PictureBox
    Me.Picture5 = New System.Windows.Forms.PictureBox
    Me.Check3 = New System.Windows.Forms.CheckBox
    Me.Check4 = New System.Windows.Forms.CheckBox
    Me.Check5 = New System.Windows.Forms.CheckBox
    Me.Label12 = New System.Windows.Forms.Label
    Me.lblPrn = New System.Windows.Forms.Label
    Me.lblCanc = New System.Windows.Forms.Label
    Me.Box1 = New System.Windows.Forms.Label
    Me.Box2 = New System.Windows.Forms.Label
    Me.Box3 = New System.Windows.Forms.Label
    Me.Label15 = New System.Windows.Forms.Label
    Me.Label13 = New System.Windows.Forms.Label
    Me.Line6 = New System.Windows.Forms.Label
    Me.Line9 = New System.Windows.Forms.Label
    Me.btnPrintSettings = New System.Windows.Forms.Button
    Me.picSign = New System.Windows.Forms.PictureBox
    Me.lblAgency = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.optFeed = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
    Me.optStyle = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
    Me.MainMenu1 = New System.Windows.Forms.MenuStrip
    Me.mnuMain = New System.Windows.Forms.ToolStripMenuItem
    Me.Frame.SuspendLayout()
    Me.grpPayments.SuspendLayout()
    CType(Me.dgvPayments, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Frame1.SuspendLayout()
    Me.Frame2.SuspendLayout()
    Me.fraPrintSet.SuspendLayout()
    CType(Me.Picture6, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.fraPrintCheck.SuspendLayout()
    CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.lblCan_Click.SuspendLayout()
    CType(Me.Picture4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Picture5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picSign, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.optFeed, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.optStyle, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.MainMenu1.SuspendLayout()
    Me.SuspendLayout()
    '
    'cmdSelClient
    '
    Me.cmdSelClient.BackColor = System.Drawing.SystemColors.Control
    Me.cmdSelClient.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmdSelClient.Font = New System.Drawing.Font("Arial", 6.25!)
    Me.cmdSelClient.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmdSelClient.Location = New System.Drawing.Point(245, 246)
    Me.cmdSelClient.Name = "cmdSelClient"
    Me.cmdSelClient.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmdSelClient.Size = New System.Drawing.Size(22, 20)
    Me.cmdSelClient.TabIndex = 8
    Me.cmdSelClient.Text = "..."
    Me.ToolTip1.SetToolTip(Me.cmdSelClient, "Select a client")
    Me.cmdSelClient.UseVisualStyleBackColor = True
    '
    'txtMemo
    '
    Me.txtMemo.AcceptsReturn = True
    Me.txtMemo.BackColor = System.Drawing.Color.White
    Me.txtMemo.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtMemo.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtMemo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtMemo.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtMemo.Location = New System.Drawing.Point(65, 139)
    Me.txtMemo.MaxLength = 255
    Me.txtMemo.Name = "txtMemo"
    Me.txtMemo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtMemo.Size = New System.Drawing.Size(393, 13)
    Me.txtMemo.TabIndex = 16
    Me.ToolTip1.SetToolTip(Me.txtMemo, "Memo")
    '
    'txtChkNum
    '
    Me.txtChkNum.AcceptsReturn = True
    Me.txtChkNum.BackColor = System.Drawing.Color.White
    Me.txtChkNum.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtChkNum.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtChkNum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtChkNum.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtChkNum.Location = New System.Drawing.Point(376, 16)
    Me.txtChkNum.MaxLength = 0
    Me.txtChkNum.Name = "txtChkNum"
    Me.txtChkNum.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtChkNum.Size = New System.Drawing.Size(89, 13)
    Me.txtChkNum.TabIndex = 6
    Me.txtChkNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtChkNum, "Check No. (Enter ""Debit"" for direct debit)")
    '
    'txtAmount
    '
    Me.txtAmount.AcceptsReturn = True
    Me.txtAmount.BackColor = System.Drawing.Color.White
    Me.txtAmount.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtAmount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtAmount.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtAmount.Location = New System.Drawing.Point(376, 72)
    Me.txtAmount.MaxLength = 0
    Me.txtAmount.Name = "txtAmount"
    Me.txtAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtAmount.Size = New System.Drawing.Size(89, 20)
    Me.txtAmount.TabIndex = 13
    Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtAmount, "Enter the Amount")
    '
    'cboPayType
    '
    Me.cboPayType.BackColor = System.Drawing.SystemColors.Window
    Me.cboPayType.Cursor = System.Windows.Forms.Cursors.Default
    Me.cboPayType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboPayType.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cboPayType.Location = New System.Drawing.Point(73, 218)
    Me.cboPayType.Name = "cboPayType"
    Me.cboPayType.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cboPayType.Size = New System.Drawing.Size(193, 22)
    Me.cboPayType.TabIndex = 5
    Me.ToolTip1.SetToolTip(Me.cboPayType, "Choose an Account")
    '
    'txtFind
    '
    Me.txtFind.AcceptsReturn = True
    Me.txtFind.BackColor = System.Drawing.Color.White
    Me.txtFind.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtFind.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtFind.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtFind.Location = New System.Drawing.Point(134, 300)
    Me.txtFind.MaxLength = 0
    Me.txtFind.Name = "txtFind"
    Me.txtFind.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtFind.Size = New System.Drawing.Size(81, 20)
    Me.txtFind.TabIndex = 11
    Me.ToolTip1.SetToolTip(Me.txtFind, "Enter a check number to find")
    '
    'txtSetDateTop
    '
    Me.txtSetDateTop.AcceptsReturn = True
    Me.txtSetDateTop.BackColor = System.Drawing.Color.White
    Me.txtSetDateTop.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSetDateTop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSetDateTop.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSetDateTop.Location = New System.Drawing.Point(84, 126)
    Me.txtSetDateTop.MaxLength = 0
    Me.txtSetDateTop.Name = "txtSetDateTop"
    Me.txtSetDateTop.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSetDateTop.Size = New System.Drawing.Size(65, 20)
    Me.txtSetDateTop.TabIndex = 3
    Me.txtSetDateTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtSetDateTop, "Enter the Amount")
    '
    'txtSetDateLeft
    '
    Me.txtSetDateLeft.AcceptsReturn = True
    Me.txtSetDateLeft.BackColor = System.Drawing.Color.White
    Me.txtSetDateLeft.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSetDateLeft.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSetDateLeft.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSetDateLeft.Location = New System.Drawing.Point(84, 147)
    Me.txtSetDateLeft.MaxLength = 0
    Me.txtSetDateLeft.Name = "txtSetDateLeft"
    Me.txtSetDateLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSetDateLeft.Size = New System.Drawing.Size(65, 20)
    Me.txtSetDateLeft.TabIndex = 5
    Me.txtSetDateLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtSetDateLeft, "Enter the Amount")
    '
    'txtSetPayeeTop
    '
    Me.txtSetPayeeTop.AcceptsReturn = True
    Me.txtSetPayeeTop.BackColor = System.Drawing.Color.White
    Me.txtSetPayeeTop.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSetPayeeTop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSetPayeeTop.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSetPayeeTop.Location = New System.Drawing.Point(267, 126)
    Me.txtSetPayeeTop.MaxLength = 0
    Me.txtSetPayeeTop.Name = "txtSetPayeeTop"
    Me.txtSetPayeeTop.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSetPayeeTop.Size = New System.Drawing.Size(65, 20)
    Me.txtSetPayeeTop.TabIndex = 8
    Me.txtSetPayeeTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtSetPayeeTop, "Enter the Amount")
    '
    'txtSetPayeeLeft
    '
    Me.txtSetPayeeLeft.AcceptsReturn = True
    Me.txtSetPayeeLeft.BackColor = System.Drawing.Color.White
    Me.txtSetPayeeLeft.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSetPayeeLeft.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSetPayeeLeft.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSetPayeeLeft.Location = New System.Drawing.Point(267, 147)
    Me.txtSetPayeeLeft.MaxLength = 0
    Me.txtSetPayeeLeft.Name = "txtSetPayeeLeft"
    Me.txtSetPayeeLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSetPayeeLeft.Size = New System.Drawing.Size(65, 20)
    Me.txtSetPayeeLeft.TabIndex = 10
    Me.txtSetPayeeLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtSetPayeeLeft, "Enter the Amount")
    '
    'txtSetNumericAmountTop
    '
    Me.txtSetNumericAmountTop.AcceptsReturn = True
    Me.txtSetNumericAmountTop.BackColor = System.Drawing.Color.White
    Me.txtSetNumericAmountTop.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSetNumericAmountTop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSetNumericAmountTop.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSetNumericAmountTop.Location = New System.Drawing.Point(84, 200)
    Me.txtSetNumericAmountTop.MaxLength = 0
    Me.txtSetNumericAmountTop.Name = "txtSetNumericAmountTop"
    Me.txtSetNumericAmountTop.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSetNumericAmountTop.Size = New System.Drawing.Size(65, 20)
    Me.txtSetNumericAmountTop.TabIndex = 13
    Me.txtSetNumericAmountTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtSetNumericAmountTop, "Enter the Amount")
    '
    'txtSetNumericAmountLeft
    '
    Me.txtSetNumericAmountLeft.AcceptsReturn = True
    Me.txtSetNumericAmountLeft.BackColor = System.Drawing.Color.White
    Me.txtSetNumericAmountLeft.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSetNumericAmountLeft.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSetNumericAmountLeft.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSetNumericAmountLeft.Location = New System.Drawing.Point(84, 221)
    Me.txtSetNumericAmountLeft.MaxLength = 0
    Me.txtSetNumericAmountLeft.Name = "txtSetNumericAmountLeft"
    Me.txtSetNumericAmountLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSetNumericAmountLeft.Size = New System.Drawing.Size(65, 20)
    Me.txtSetNumericAmountLeft.TabIndex = 15
    Me.txtSetNumericAmountLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtSetNumericAmountLeft, "Enter the Amount")
    '
    'txtSetWordAmountTop
    '
    Me.txtSetWordAmountTop.AcceptsReturn = True
    Me.txtSetWordAmountTop.BackColor = System.Drawing.Color.White
    Me.txtSetWordAmountTop.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSetWordAmountTop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSetWordAmountTop.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSetWordAmountTop.Location = New System.Drawing.Point(267, 200)
    Me.txtSetWordAmountTop.MaxLength = 0
    Me.txtSetWordAmountTop.Name = "txtSetWordAmountTop"
    Me.txtSetWordAmountTop.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSetWordAmountTop.Size = New System.Drawing.Size(65, 20)
    Me.txtSetWordAmountTop.TabIndex = 18
    Me.txtSetWordAmountTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtSetWordAmountTop, "Enter the Amount")
    '
    'txtSetWordAmountLeft
    '
    Me.txtSetWordAmountLeft.AcceptsReturn = True
    Me.txtSetWordAmountLeft.BackColor = System.Drawing.Color.White
    Me.txtSetWordAmountLeft.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSetWordAmountLeft.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSetWordAmountLeft.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSetWordAmountLeft.Location = New System.Drawing.Point(267, 221)
    Me.txtSetWordAmountLeft.MaxLength = 0
    Me.txtSetWordAmountLeft.Name = "txtSetWordAmountLeft"
    Me.txtSetWordAmountLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSetWordAmountLeft.Size = New System.Drawing.Size(65, 20)
    Me.txtSetWordAmountLeft.TabIndex = 20
    Me.txtSetWordAmountLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtSetWordAmountLeft, "Enter the Amount")
    '
    'txtSetMemoTop
    '
    Me.txtSetMemoTop.AcceptsReturn = True
    Me.txtSetMemoTop.BackColor = System.Drawing.Color.White
    Me.txtSetMemoTop.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSetMemoTop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSetMemoTop.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSetMemoTop.Location = New System.Drawing.Point(84, 271)
    Me.txtSetMemoTop.MaxLength = 0
    Me.txtSetMemoTop.Name = "txtSetMemoTop"
    Me.txtSetMemoTop.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSetMemoTop.Size = New System.Drawing.Size(65, 20)
    Me.txtSetMemoTop.TabIndex = 23
    Me.txtSetMemoTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtSetMemoTop, "Enter the Amount")
    '
    'txtSetMemoLeft
    '
    Me.txtSetMemoLeft.AcceptsReturn = True
    Me.txtSetMemoLeft.BackColor = System.Drawing.Color.White
    Me.txtSetMemoLeft.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtSetMemoLeft.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtSetMemoLeft.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtSetMemoLeft.Location = New System.Drawing.Point(84, 292)
    Me.txtSetMemoLeft.MaxLength = 0
    Me.txtSetMemoLeft.Name = "txtSetMemoLeft"
    Me.txtSetMemoLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtSetMemoLeft.Size = New System.Drawing.Size(65, 20)
    Me.txtSetMemoLeft.TabIndex = 25
    Me.txtSetMemoLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.txtSetMemoLeft, "Enter the Amount")
    '
    'lblNextCheck
    '
    Me.lblNextCheck.AutoSize = True
    Me.lblNextCheck.BackColor = System.Drawing.Color.White
    Me.lblNextCheck.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblNextCheck.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblNextCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblNextCheck.Location = New System.Drawing.Point(443, 302)
    Me.lblNextCheck.Name = "lblNextCheck"
    Me.lblNextCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblNextCheck.Size = New System.Drawing.Size(46, 14)
    Me.lblNextCheck.TabIndex = 14
    Me.lblNextCheck.Text = "Next >>"
    Me.lblNextCheck.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.ToolTip1.SetToolTip(Me.lblNextCheck, "View/Edit next check")
    '
    'lblPrevious
    '
    Me.lblPrevious.AutoSize = True
    Me.lblPrevious.BackColor = System.Drawing.Color.White
    Me.lblPrevious.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblPrevious.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPrevious.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblPrevious.Location = New System.Drawing.Point(337, 302)
    Me.lblPrevious.Name = "lblPrevious"
    Me.lblPrevious.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblPrevious.Size = New System.Drawing.Size(71, 14)
    Me.lblPrevious.TabIndex = 13
    Me.lblPrevious.Text = "<< Previous"
    Me.lblPrevious.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.ToolTip1.SetToolTip(Me.lblPrevious, "View/Edit last check")
    '
    'lblDel
    '
    Me.lblDel.BackColor = System.Drawing.Color.White
    Me.lblDel.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblDel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblDel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblDel.Location = New System.Drawing.Point(23, 369)
    Me.lblDel.Name = "lblDel"
    Me.lblDel.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblDel.Size = New System.Drawing.Size(94, 17)
    Me.lblDel.TabIndex = 17
    Me.lblDel.Text = "Delete Check"
    Me.ToolTip1.SetToolTip(Me.lblDel, "Delete Check")
    '
    'lblVoid
    '
    Me.lblVoid.BackColor = System.Drawing.Color.White
    Me.lblVoid.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblVoid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblVoid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblVoid.Location = New System.Drawing.Point(23, 335)
    Me.lblVoid.Name = "lblVoid"
    Me.lblVoid.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblVoid.Size = New System.Drawing.Size(65, 17)
    Me.lblVoid.TabIndex = 89
    Me.lblVoid.Text = "Void Check"
    Me.ToolTip1.SetToolTip(Me.lblVoid, "Void Check")
    '
    'lblPrintCheck
    '
    Me.lblPrintCheck.BackColor = System.Drawing.Color.White
    Me.lblPrintCheck.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblPrintCheck.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPrintCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblPrintCheck.Location = New System.Drawing.Point(23, 352)
    Me.lblPrintCheck.Name = "lblPrintCheck"
    Me.lblPrintCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblPrintCheck.Size = New System.Drawing.Size(77, 17)
    Me.lblPrintCheck.TabIndex = 16
    Me.lblPrintCheck.Text = "Print Check"
    Me.ToolTip1.SetToolTip(Me.lblPrintCheck, "Print Check")
    '
    'lblMsg
    '
    Me.lblMsg.BackColor = System.Drawing.Color.White
    Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblMsg.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMsg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblMsg.Location = New System.Drawing.Point(24, 277)
    Me.lblMsg.Name = "lblMsg"
    Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblMsg.Size = New System.Drawing.Size(476, 14)
    Me.lblMsg.TabIndex = 86
    Me.lblMsg.Text = "This check has been printed"
    Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'Frame
    '
    Me.Frame.BackColor = System.Drawing.Color.White
    Me.Frame.Controls.Add(Me.grpPayments)
    Me.Frame.Controls.Add(Me.cmdSelClient)
    Me.Frame.Controls.Add(Me.cboClientG)
    Me.Frame.Controls.Add(Me.Frame1)
    Me.Frame.Controls.Add(Me.cboPayType)
    Me.Frame.Controls.Add(Me.txtFind)
    Me.Frame.Controls.Add(Me.Frame2)
    Me.Frame.Controls.Add(Me.cboBank)
    Me.Frame.Controls.Add(Me.Label33)
    Me.Frame.Controls.Add(Me.Label2)
    Me.Frame.Controls.Add(Me.Label3)
    Me.Frame.Controls.Add(Me.lblNext)
    Me.Frame.Controls.Add(Me.lblCancel)
    Me.Frame.Controls.Add(Me.lblDetail)
    Me.Frame.Controls.Add(Me.Label7)
    Me.Frame.Controls.Add(Me.Shape1)
    Me.Frame.Controls.Add(Me.Shape2)
    Me.Frame.Controls.Add(Me.lblNew)
    Me.Frame.Controls.Add(Me.lblNextCheck)
    Me.Frame.Controls.Add(Me.lblPrevious)
    Me.Frame.Controls.Add(Me.lblGo)
    Me.Frame.Controls.Add(Me.Label9)
    Me.Frame.Controls.Add(Me.Label8)
    Me.Frame.Controls.Add(Me.Line2)
    Me.Frame.Controls.Add(Me.lblDel)
    Me.Frame.Controls.Add(Me.Line3)
    Me.Frame.Controls.Add(Me.lblVoid)
    Me.Frame.Controls.Add(Me.lblPrintCheck)
    Me.Frame.Controls.Add(Me.Label14)
    Me.Frame.Controls.Add(Me.lblMsg)
    Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
    Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame.Location = New System.Drawing.Point(13, 11)
    Me.Frame.Name = "Frame"
    Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame.Size = New System.Drawing.Size(525, 410)
    Me.Frame.TabIndex = 0
    '
    'grpPayments
    '
    Me.grpPayments.Controls.Add(Me.dgvPayments)
    Me.grpPayments.Location = New System.Drawing.Point(140, 352)
    Me.grpPayments.Name = "grpPayments"
    Me.grpPayments.Size = New System.Drawing.Size(363, 56)
    Me.grpPayments.TabIndex = 110
    Me.grpPayments.TabStop = False
    Me.grpPayments.Text = "Associated Payments"
    '
    'dgvPayments
    '
    Me.dgvPayments.AllowUserToAddRows = False
    Me.dgvPayments.AllowUserToDeleteRows = False
    Me.dgvPayments.AllowUserToResizeColumns = False
    Me.dgvPayments.AllowUserToResizeRows = False
    Me.dgvPayments.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
    Me.dgvPayments.ColumnHeadersVisible = False
    Me.dgvPayments.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaymentID, Me.PaymentAmount, Me.PaymentDate, Me.PaymentPayer})
    Me.dgvPayments.Dock = System.Windows.Forms.DockStyle.Fill
    Me.dgvPayments.Location = New System.Drawing.Point(3, 16)
    Me.dgvPayments.MultiSelect = False
    Me.dgvPayments.Name = "dgvPayments"
    Me.dgvPayments.ReadOnly = True
    Me.dgvPayments.RowHeadersVisible = False
    Me.dgvPayments.RowTemplate.Height = 15
    Me.dgvPayments.RowTemplate.ReadOnly = True
    Me.dgvPayments.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.dgvPayments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.dgvPayments.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.dgvPayments.Size = New System.Drawing.Size(357, 37)
    Me.dgvPayments.TabIndex = 1
    '
    'PaymentID
    '
    Me.PaymentID.DataPropertyName = "PaymentID"
    Me.PaymentID.HeaderText = "Payment ID"
    Me.PaymentID.Name = "PaymentID"
    Me.PaymentID.ReadOnly = True
    Me.PaymentID.Width = 50
    '
    'PaymentAmount
    '
    Me.PaymentAmount.DataPropertyName = "PaymentAmount"
    Me.PaymentAmount.HeaderText = "PaymentAmount"
    Me.PaymentAmount.Name = "PaymentAmount"
    Me.PaymentAmount.ReadOnly = True
    Me.PaymentAmount.Width = 60
    '
    'PaymentDate
    '
    Me.PaymentDate.DataPropertyName = "PaymentDate"
    Me.PaymentDate.HeaderText = "PaymentDate"
    Me.PaymentDate.Name = "PaymentDate"
    Me.PaymentDate.ReadOnly = True
    Me.PaymentDate.Width = 65
    '
    'PaymentPayer
    '
    Me.PaymentPayer.DataPropertyName = "PaymentPayer"
    Me.PaymentPayer.HeaderText = "PaymentPayer"
    Me.PaymentPayer.Name = "PaymentPayer"
    Me.PaymentPayer.ReadOnly = True
    Me.PaymentPayer.Width = 155
    '
    'cboClientG
    '
    Me.cboClientG.Location = New System.Drawing.Point(73, 246)
    Me.cboClientG.Name = "cboClientG"
    Me.cboClientG.Size = New System.Drawing.Size(172, 20)
    Me.cboClientG.TabIndex = 7
    '
    'Frame1
    '
    Me.Frame1.BackColor = System.Drawing.Color.White
    Me.Frame1.Controls.Add(Me.txtStartDate)
    Me.Frame1.Controls.Add(Me.txtMemo)
    Me.Frame1.Controls.Add(Me.txtChkNum)
    Me.Frame1.Controls.Add(Me.cboPayto)
    Me.Frame1.Controls.Add(Me.txtAmount)
    Me.Frame1.Controls.Add(Me.lblMoreInfo)
    Me.Frame1.Controls.Add(Me.Line10)
    Me.Frame1.Controls.Add(Me.Line4)
    Me.Frame1.Controls.Add(Me.Label5)
    Me.Frame1.Controls.Add(Me.Label1)
    Me.Frame1.Controls.Add(Me._lblAgency_0)
    Me.Frame1.Controls.Add(Me._lblAgency_1)
    Me.Frame1.Controls.Add(Me._lblAgency_2)
    Me.Frame1.Controls.Add(Me._lblAgency_3)
    Me.Frame1.Controls.Add(Me._lblAgency_4)
    Me.Frame1.Controls.Add(Me._lblAgency_5)
    Me.Frame1.Controls.Add(Me.Label6)
    Me.Frame1.Controls.Add(Me.Line5)
    Me.Frame1.Controls.Add(Me.lblAmount)
    Me.Frame1.Controls.Add(Me.Label16)
    Me.Frame1.Controls.Add(Me.Label4)
    Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Frame1.Location = New System.Drawing.Point(25, 42)
    Me.Frame1.Name = "Frame1"
    Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame1.Size = New System.Drawing.Size(481, 168)
    Me.Frame1.TabIndex = 2
    Me.Frame1.TabStop = False
    '
    'txtStartDate
    '
    Me.txtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.txtStartDate.Location = New System.Drawing.Point(376, 41)
    Me.txtStartDate.Name = "txtStartDate"
    Me.txtStartDate.Size = New System.Drawing.Size(88, 20)
    Me.txtStartDate.TabIndex = 10
    '
    'cboPayto
    '
    Me.cboPayto.BackColor = System.Drawing.SystemColors.Window
    Me.cboPayto.Cursor = System.Windows.Forms.Cursors.Default
    Me.cboPayto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboPayto.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cboPayto.Location = New System.Drawing.Point(64, 71)
    Me.cboPayto.Name = "cboPayto"
    Me.cboPayto.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cboPayto.Size = New System.Drawing.Size(289, 22)
    Me.cboPayto.Sorted = True
    Me.cboPayto.TabIndex = 12
    '
    'lblMoreInfo
    '
    Me.lblMoreInfo.AutoSize = True
    Me.lblMoreInfo.BackColor = System.Drawing.Color.Transparent
    Me.lblMoreInfo.Cursor = System.Windows.Forms.Cursors.Hand
    Me.lblMoreInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMoreInfo.ForeColor = System.Drawing.Color.Blue
    Me.lblMoreInfo.Location = New System.Drawing.Point(65, 153)
    Me.lblMoreInfo.Name = "lblMoreInfo"
    Me.lblMoreInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblMoreInfo.Size = New System.Drawing.Size(124, 14)
    Me.lblMoreInfo.TabIndex = 17
    Me.lblMoreInfo.Text = "Click here to print details"
    Me.lblMoreInfo.Visible = False
    '
    'Line10
    '
    Me.Line10.BackColor = System.Drawing.SystemColors.WindowText
    Me.Line10.Location = New System.Drawing.Point(18, 114)
    Me.Line10.Name = "Line10"
    Me.Line10.Size = New System.Drawing.Size(447, 1)
    Me.Line10.TabIndex = 107
    '
    'Line4
    '
    Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
    Me.Line4.Location = New System.Drawing.Point(376, 32)
    Me.Line4.Name = "Line4"
    Me.Line4.Size = New System.Drawing.Size(88, 1)
    Me.Line4.TabIndex = 8
    '
    'Label5
    '
    Me.Label5.BackColor = System.Drawing.Color.White
    Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label5.Location = New System.Drawing.Point(16, 74)
    Me.Label5.Name = "Label5"
    Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label5.Size = New System.Drawing.Size(81, 17)
    Me.Label5.TabIndex = 11
    Me.Label5.Text = "Pay to: "
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.White
    Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.Location = New System.Drawing.Point(271, 44)
    Me.Label1.Name = "Label1"
    Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label1.Size = New System.Drawing.Size(97, 17)
    Me.Label1.TabIndex = 9
    Me.Label1.Text = "Date "
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    '_lblAgency_0
    '
    Me._lblAgency_0.AutoSize = True
    Me._lblAgency_0.BackColor = System.Drawing.Color.White
    Me._lblAgency_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._lblAgency_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._lblAgency_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblAgency.SetIndex(Me._lblAgency_0, CType(0, Short))
    Me._lblAgency_0.Location = New System.Drawing.Point(8, 8)
    Me._lblAgency_0.Name = "_lblAgency_0"
    Me._lblAgency_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._lblAgency_0.Size = New System.Drawing.Size(34, 14)
    Me._lblAgency_0.TabIndex = 0
    Me._lblAgency_0.Text = "Date "
    '
    '_lblAgency_1
    '
    Me._lblAgency_1.AutoSize = True
    Me._lblAgency_1.BackColor = System.Drawing.Color.White
    Me._lblAgency_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._lblAgency_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._lblAgency_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblAgency.SetIndex(Me._lblAgency_1, CType(1, Short))
    Me._lblAgency_1.Location = New System.Drawing.Point(8, 24)
    Me._lblAgency_1.Name = "_lblAgency_1"
    Me._lblAgency_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._lblAgency_1.Size = New System.Drawing.Size(28, 12)
    Me._lblAgency_1.TabIndex = 1
    Me._lblAgency_1.Text = "Date "
    '
    '_lblAgency_2
    '
    Me._lblAgency_2.BackColor = System.Drawing.Color.White
    Me._lblAgency_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._lblAgency_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._lblAgency_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblAgency.SetIndex(Me._lblAgency_2, CType(2, Short))
    Me._lblAgency_2.Location = New System.Drawing.Point(208, 32)
    Me._lblAgency_2.Name = "_lblAgency_2"
    Me._lblAgency_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._lblAgency_2.Size = New System.Drawing.Size(33, 17)
    Me._lblAgency_2.TabIndex = 7
    Me._lblAgency_2.Visible = False
    '
    '_lblAgency_3
    '
    Me._lblAgency_3.AutoSize = True
    Me._lblAgency_3.BackColor = System.Drawing.Color.White
    Me._lblAgency_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._lblAgency_3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._lblAgency_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblAgency.SetIndex(Me._lblAgency_3, CType(3, Short))
    Me._lblAgency_3.Location = New System.Drawing.Point(8, 40)
    Me._lblAgency_3.Name = "_lblAgency_3"
    Me._lblAgency_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._lblAgency_3.Size = New System.Drawing.Size(28, 12)
    Me._lblAgency_3.TabIndex = 2
    Me._lblAgency_3.Text = "Date "
    '
    '_lblAgency_4
    '
    Me._lblAgency_4.AutoSize = True
    Me._lblAgency_4.BackColor = System.Drawing.Color.White
    Me._lblAgency_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._lblAgency_4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._lblAgency_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblAgency.SetIndex(Me._lblAgency_4, CType(4, Short))
    Me._lblAgency_4.Location = New System.Drawing.Point(64, 40)
    Me._lblAgency_4.Name = "_lblAgency_4"
    Me._lblAgency_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._lblAgency_4.Size = New System.Drawing.Size(28, 12)
    Me._lblAgency_4.TabIndex = 3
    Me._lblAgency_4.Text = "Date "
    '
    '_lblAgency_5
    '
    Me._lblAgency_5.AutoSize = True
    Me._lblAgency_5.BackColor = System.Drawing.Color.White
    Me._lblAgency_5.Cursor = System.Windows.Forms.Cursors.Default
    Me._lblAgency_5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._lblAgency_5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblAgency.SetIndex(Me._lblAgency_5, CType(5, Short))
    Me._lblAgency_5.Location = New System.Drawing.Point(88, 40)
    Me._lblAgency_5.Name = "_lblAgency_5"
    Me._lblAgency_5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._lblAgency_5.Size = New System.Drawing.Size(28, 12)
    Me._lblAgency_5.TabIndex = 4
    Me._lblAgency_5.Text = "Date "
    '
    'Label6
    '
    Me.Label6.BackColor = System.Drawing.Color.White
    Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label6.Location = New System.Drawing.Point(16, 133)
    Me.Label6.Name = "Label6"
    Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label6.Size = New System.Drawing.Size(49, 17)
    Me.Label6.TabIndex = 15
    Me.Label6.Text = "Memo"
    '
    'Line5
    '
    Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
    Me.Line5.Location = New System.Drawing.Point(64, 152)
    Me.Line5.Name = "Line5"
    Me.Line5.Size = New System.Drawing.Size(400, 1)
    Me.Line5.TabIndex = 109
    '
    'lblAmount
    '
    Me.lblAmount.BackColor = System.Drawing.Color.White
    Me.lblAmount.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblAmount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAmount.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblAmount.Location = New System.Drawing.Point(21, 99)
    Me.lblAmount.Name = "lblAmount"
    Me.lblAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblAmount.Size = New System.Drawing.Size(400, 16)
    Me.lblAmount.TabIndex = 14
    '
    'Label16
    '
    Me.Label16.BackColor = System.Drawing.Color.White
    Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label16.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label16.Location = New System.Drawing.Point(426, 102)
    Me.Label16.Name = "Label16"
    Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label16.Size = New System.Drawing.Size(47, 12)
    Me.Label16.TabIndex = 73
    Me.Label16.Text = "Dollars"
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.Color.White
    Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.Location = New System.Drawing.Point(273, 16)
    Me.Label4.Name = "Label4"
    Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label4.Size = New System.Drawing.Size(97, 17)
    Me.Label4.TabIndex = 5
    Me.Label4.Text = "Check No."
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Frame2
    '
    Me.Frame2.BackColor = System.Drawing.SystemColors.Window
    Me.Frame2.Controls.Add(Me.txtPolicy)
    Me.Frame2.Controls.Add(Me.txtCo)
    Me.Frame2.Controls.Add(Me.Label10)
    Me.Frame2.Controls.Add(Me.Label11)
    Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Frame2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Frame2.Location = New System.Drawing.Point(273, 216)
    Me.Frame2.Name = "Frame2"
    Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame2.Size = New System.Drawing.Size(225, 57)
    Me.Frame2.TabIndex = 9
    Me.Frame2.TabStop = False
    Me.Frame2.Text = "Client Information"
    '
    'txtPolicy
    '
    Me.txtPolicy.Location = New System.Drawing.Point(89, 31)
    Me.txtPolicy.Name = "txtPolicy"
    Me.txtPolicy.Size = New System.Drawing.Size(129, 15)
    Me.txtPolicy.TabIndex = 3
    Me.txtPolicy.Text = "Aig"
    '
    'txtCo
    '
    Me.txtCo.Location = New System.Drawing.Point(89, 17)
    Me.txtCo.Name = "txtCo"
    Me.txtCo.Size = New System.Drawing.Size(129, 15)
    Me.txtCo.TabIndex = 1
    Me.txtCo.Text = "Aig"
    '
    'Label10
    '
    Me.Label10.BackColor = System.Drawing.Color.White
    Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.Location = New System.Drawing.Point(8, 16)
    Me.Label10.Name = "Label10"
    Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label10.Size = New System.Drawing.Size(89, 17)
    Me.Label10.TabIndex = 0
    Me.Label10.Text = "Company"
    '
    'Label11
    '
    Me.Label11.BackColor = System.Drawing.Color.White
    Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label11.Location = New System.Drawing.Point(8, 32)
    Me.Label11.Name = "Label11"
    Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label11.Size = New System.Drawing.Size(89, 17)
    Me.Label11.TabIndex = 2
    Me.Label11.Text = "Policy Number"
    '
    'cboBank
    '
    Me.cboBank.BackColor = System.Drawing.Color.White
    Me.cboBank.Cursor = System.Windows.Forms.Cursors.Default
    Me.cboBank.DisplayMember = "Name"
    Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboBank.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboBank.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cboBank.Location = New System.Drawing.Point(353, 18)
    Me.cboBank.Name = "cboBank"
    Me.cboBank.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cboBank.Size = New System.Drawing.Size(151, 22)
    Me.cboBank.TabIndex = 1
    '
    'Label33
    '
    Me.Label33.AutoSize = True
    Me.Label33.BackColor = System.Drawing.Color.White
    Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label33.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
    Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.Label33.Location = New System.Drawing.Point(257, 20)
    Me.Label33.Name = "Label33"
    Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label33.Size = New System.Drawing.Size(99, 16)
    Me.Label33.TabIndex = 0
    Me.Label33.Text = "Bank Account:"
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.Location = New System.Drawing.Point(33, 142)
    Me.Label2.Name = "Label2"
    Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label2.Size = New System.Drawing.Size(97, 17)
    Me.Label2.TabIndex = 3
    Me.Label2.Text = "First Name"
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.Location = New System.Drawing.Point(209, 150)
    Me.Label3.Name = "Label3"
    Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label3.Size = New System.Drawing.Size(97, 17)
    Me.Label3.TabIndex = 102
    Me.Label3.Text = "Last Name"
    '
    'lblNext
    '
    Me.lblNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblNext.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblNext.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblNext.ForeColor = System.Drawing.SystemColors.Window
    Me.lblNext.Location = New System.Drawing.Point(319, 335)
    Me.lblNext.Name = "lblNext"
    Me.lblNext.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblNext.Size = New System.Drawing.Size(89, 17)
    Me.lblNext.TabIndex = 19
    Me.lblNext.Text = "Save && Exit"
    Me.lblNext.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblCancel
    '
    Me.lblCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblCancel.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCancel.ForeColor = System.Drawing.SystemColors.Window
    Me.lblCancel.Location = New System.Drawing.Point(411, 335)
    Me.lblCancel.Name = "lblCancel"
    Me.lblCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblCancel.Size = New System.Drawing.Size(89, 17)
    Me.lblCancel.TabIndex = 20
    Me.lblCancel.Text = "Cancel"
    Me.lblCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblDetail
    '
    Me.lblDetail.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.lblDetail.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblDetail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblDetail.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblDetail.Location = New System.Drawing.Point(33, 126)
    Me.lblDetail.Name = "lblDetail"
    Me.lblDetail.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblDetail.Size = New System.Drawing.Size(193, 17)
    Me.lblDetail.TabIndex = 98
    Me.lblDetail.Text = "Details for Driver"
    '
    'Label7
    '
    Me.Label7.BackColor = System.Drawing.Color.White
    Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label7.Location = New System.Drawing.Point(24, 221)
    Me.Label7.Name = "Label7"
    Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label7.Size = New System.Drawing.Size(49, 17)
    Me.Label7.TabIndex = 4
    Me.Label7.Text = "Account"
    '
    'Shape1
    '
    Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Shape1.Location = New System.Drawing.Point(17, 59)
    Me.Shape1.Name = "Shape1"
    Me.Shape1.Size = New System.Drawing.Size(9, 154)
    Me.Shape1.TabIndex = 105
    '
    'Shape2
    '
    Me.Shape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Shape2.Location = New System.Drawing.Point(19, 206)
    Me.Shape2.Name = "Shape2"
    Me.Shape2.Size = New System.Drawing.Size(478, 9)
    Me.Shape2.TabIndex = 106
    '
    'lblNew
    '
    Me.lblNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblNew.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblNew.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblNew.ForeColor = System.Drawing.SystemColors.Window
    Me.lblNew.Location = New System.Drawing.Point(224, 335)
    Me.lblNew.Name = "lblNew"
    Me.lblNew.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblNew.Size = New System.Drawing.Size(89, 17)
    Me.lblNew.TabIndex = 18
    Me.lblNew.Text = "Save && New"
    Me.lblNew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblGo
    '
    Me.lblGo.BackColor = System.Drawing.Color.White
    Me.lblGo.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblGo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblGo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblGo.Location = New System.Drawing.Point(218, 301)
    Me.lblGo.Name = "lblGo"
    Me.lblGo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblGo.Size = New System.Drawing.Size(41, 17)
    Me.lblGo.TabIndex = 12
    Me.lblGo.Text = "GO >>"
    Me.lblGo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label9
    '
    Me.Label9.BackColor = System.Drawing.Color.White
    Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label9.Font = New System.Drawing.Font("Arial", 7.75!)
    Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label9.Location = New System.Drawing.Point(20, 301)
    Me.Label9.Name = "Label9"
    Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label9.Size = New System.Drawing.Size(113, 17)
    Me.Label9.TabIndex = 10
    Me.Label9.Text = "Find Check Number :"
    Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label8
    '
    Me.Label8.BackColor = System.Drawing.Color.White
    Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8.Location = New System.Drawing.Point(24, 249)
    Me.Label8.Name = "Label8"
    Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label8.Size = New System.Drawing.Size(49, 17)
    Me.Label8.TabIndex = 6
    Me.Label8.Text = "Client"
    '
    'Line2
    '
    Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
    Me.Line2.Location = New System.Drawing.Point(17, 292)
    Me.Line2.Name = "Line2"
    Me.Line2.Size = New System.Drawing.Size(488, 1)
    Me.Line2.TabIndex = 107
    '
    'Line3
    '
    Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
    Me.Line3.Location = New System.Drawing.Point(15, 327)
    Me.Line3.Name = "Line3"
    Me.Line3.Size = New System.Drawing.Size(488, 1)
    Me.Line3.TabIndex = 108
    '
    'Label14
    '
    Me.Label14.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label14.Location = New System.Drawing.Point(448, 120)
    Me.Label14.Name = "Label14"
    Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label14.Size = New System.Drawing.Size(49, 17)
    Me.Label14.TabIndex = 87
    Me.Label14.Text = "Dollars"
    '
    'fraPrintSet
    '
    Me.fraPrintSet.BackColor = System.Drawing.Color.White
    Me.fraPrintSet.Controls.Add(Me.txtSetDateTop)
    Me.fraPrintSet.Controls.Add(Me.txtSetDateLeft)
    Me.fraPrintSet.Controls.Add(Me.txtSetPayeeTop)
    Me.fraPrintSet.Controls.Add(Me.txtSetPayeeLeft)
    Me.fraPrintSet.Controls.Add(Me.txtSetNumericAmountTop)
    Me.fraPrintSet.Controls.Add(Me.txtSetNumericAmountLeft)
    Me.fraPrintSet.Controls.Add(Me.txtSetWordAmountTop)
    Me.fraPrintSet.Controls.Add(Me.txtSetWordAmountLeft)
    Me.fraPrintSet.Controls.Add(Me.txtSetMemoTop)
    Me.fraPrintSet.Controls.Add(Me.txtSetMemoLeft)
    Me.fraPrintSet.Controls.Add(Me.Picture6)
    Me.fraPrintSet.Controls.Add(Me.lblCloseA)
    Me.fraPrintSet.Controls.Add(Me.Label18)
    Me.fraPrintSet.Controls.Add(Me.Label17)
    Me.fraPrintSet.Controls.Add(Me.Label19)
    Me.fraPrintSet.Controls.Add(Me.Label20)
    Me.fraPrintSet.Controls.Add(Me.Label22)
    Me.fraPrintSet.Controls.Add(Me.Label23)
    Me.fraPrintSet.Controls.Add(Me.Label24)
    Me.fraPrintSet.Controls.Add(Me.Label25)
    Me.fraPrintSet.Controls.Add(Me.Label26)
    Me.fraPrintSet.Controls.Add(Me.Label27)
    Me.fraPrintSet.Controls.Add(Me.Label21)
    Me.fraPrintSet.Controls.Add(Me.Label28)
    Me.fraPrintSet.Controls.Add(Me.Label29)
    Me.fraPrintSet.Controls.Add(Me.Label30)
    Me.fraPrintSet.Controls.Add(Me.Label31)
    Me.fraPrintSet.Controls.Add(Me.Label32)
    Me.fraPrintSet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
    Me.fraPrintSet.ForeColor = System.Drawing.SystemColors.ControlText
    Me.fraPrintSet.Location = New System.Drawing.Point(100, 39)
    Me.fraPrintSet.Name = "fraPrintSet"
    Me.fraPrintSet.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.fraPrintSet.Size = New System.Drawing.Size(350, 323)
    Me.fraPrintSet.TabIndex = 1
    Me.fraPrintSet.TabStop = False
    Me.fraPrintSet.Text = "Change Print Settings"
    '
    'Picture6
    '
    Me.Picture6.BackColor = System.Drawing.SystemColors.Window
    Me.Picture6.Cursor = System.Windows.Forms.Cursors.Default
    Me.Picture6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Picture6.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Picture6.Image = CType(resources.GetObject("Picture6.Image"), System.Drawing.Image)
    Me.Picture6.Location = New System.Drawing.Point(84, 18)
    Me.Picture6.Name = "Picture6"
    Me.Picture6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Picture6.Size = New System.Drawing.Size(197, 67)
    Me.Picture6.TabIndex = 48
    Me.Picture6.TabStop = False
    '
    'lblCloseA
    '
    Me.lblCloseA.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblCloseA.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblCloseA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCloseA.ForeColor = System.Drawing.SystemColors.Window
    Me.lblCloseA.Location = New System.Drawing.Point(264, 295)
    Me.lblCloseA.Name = "lblCloseA"
    Me.lblCloseA.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblCloseA.Size = New System.Drawing.Size(68, 17)
    Me.lblCloseA.TabIndex = 26
    Me.lblCloseA.Text = "Close"
    Me.lblCloseA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label18
    '
    Me.Label18.BackColor = System.Drawing.Color.White
    Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.Label18.Location = New System.Drawing.Point(85, 88)
    Me.Label18.Name = "Label18"
    Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label18.Size = New System.Drawing.Size(186, 13)
    Me.Label18.TabIndex = 0
    Me.Label18.Text = "Settings for Standard Check"
    '
    'Label17
    '
    Me.Label17.BackColor = System.Drawing.Color.White
    Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
    Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label17.Location = New System.Drawing.Point(15, 108)
    Me.Label17.Name = "Label17"
    Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label17.Size = New System.Drawing.Size(57, 13)
    Me.Label17.TabIndex = 1
    Me.Label17.Text = "Date:"
    '
    'Label19
    '
    Me.Label19.BackColor = System.Drawing.Color.White
    Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label19.Location = New System.Drawing.Point(50, 128)
    Me.Label19.Name = "Label19"
    Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label19.Size = New System.Drawing.Size(43, 13)
    Me.Label19.TabIndex = 2
    Me.Label19.Text = "Top:"
    '
    'Label20
    '
    Me.Label20.BackColor = System.Drawing.Color.White
    Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label20.Location = New System.Drawing.Point(50, 149)
    Me.Label20.Name = "Label20"
    Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label20.Size = New System.Drawing.Size(43, 13)
    Me.Label20.TabIndex = 4
    Me.Label20.Text = "Left:"
    '
    'Label22
    '
    Me.Label22.BackColor = System.Drawing.Color.White
    Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
    Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label22.Location = New System.Drawing.Point(198, 108)
    Me.Label22.Name = "Label22"
    Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label22.Size = New System.Drawing.Size(57, 13)
    Me.Label22.TabIndex = 6
    Me.Label22.Text = "Payee:"
    '
    'Label23
    '
    Me.Label23.BackColor = System.Drawing.Color.White
    Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label23.Location = New System.Drawing.Point(222, 127)
    Me.Label23.Name = "Label23"
    Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label23.Size = New System.Drawing.Size(43, 13)
    Me.Label23.TabIndex = 7
    Me.Label23.Text = "Top:"
    '
    'Label24
    '
    Me.Label24.BackColor = System.Drawing.Color.White
    Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label24.Location = New System.Drawing.Point(222, 148)
    Me.Label24.Name = "Label24"
    Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label24.Size = New System.Drawing.Size(43, 13)
    Me.Label24.TabIndex = 9
    Me.Label24.Text = "Left:"
    '
    'Label25
    '
    Me.Label25.BackColor = System.Drawing.Color.White
    Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
    Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label25.Location = New System.Drawing.Point(15, 177)
    Me.Label25.Name = "Label25"
    Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label25.Size = New System.Drawing.Size(125, 20)
    Me.Label25.TabIndex = 11
    Me.Label25.Text = "Numeric Amount:"
    '
    'Label26
    '
    Me.Label26.BackColor = System.Drawing.Color.White
    Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label26.Location = New System.Drawing.Point(50, 202)
    Me.Label26.Name = "Label26"
    Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label26.Size = New System.Drawing.Size(43, 13)
    Me.Label26.TabIndex = 12
    Me.Label26.Text = "Top:"
    '
    'Label27
    '
    Me.Label27.BackColor = System.Drawing.Color.White
    Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label27.Location = New System.Drawing.Point(50, 223)
    Me.Label27.Name = "Label27"
    Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label27.Size = New System.Drawing.Size(43, 13)
    Me.Label27.TabIndex = 14
    Me.Label27.Text = "Left:"
    '
    'Label21
    '
    Me.Label21.BackColor = System.Drawing.Color.White
    Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
    Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label21.Location = New System.Drawing.Point(198, 177)
    Me.Label21.Name = "Label21"
    Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label21.Size = New System.Drawing.Size(136, 21)
    Me.Label21.TabIndex = 16
    Me.Label21.Text = "Amount in words:"
    '
    'Label28
    '
    Me.Label28.BackColor = System.Drawing.Color.White
    Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label28.Location = New System.Drawing.Point(222, 202)
    Me.Label28.Name = "Label28"
    Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label28.Size = New System.Drawing.Size(43, 13)
    Me.Label28.TabIndex = 17
    Me.Label28.Text = "Top:"
    '
    'Label29
    '
    Me.Label29.BackColor = System.Drawing.Color.White
    Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label29.Location = New System.Drawing.Point(222, 223)
    Me.Label29.Name = "Label29"
    Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label29.Size = New System.Drawing.Size(43, 13)
    Me.Label29.TabIndex = 19
    Me.Label29.Text = "Left:"
    '
    'Label30
    '
    Me.Label30.BackColor = System.Drawing.Color.White
    Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
    Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label30.Location = New System.Drawing.Point(15, 253)
    Me.Label30.Name = "Label30"
    Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label30.Size = New System.Drawing.Size(57, 13)
    Me.Label30.TabIndex = 21
    Me.Label30.Text = "Memo:"
    '
    'Label31
    '
    Me.Label31.BackColor = System.Drawing.Color.White
    Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label31.Location = New System.Drawing.Point(50, 273)
    Me.Label31.Name = "Label31"
    Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label31.Size = New System.Drawing.Size(43, 13)
    Me.Label31.TabIndex = 22
    Me.Label31.Text = "Top:"
    '
    'Label32
    '
    Me.Label32.BackColor = System.Drawing.Color.White
    Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label32.Location = New System.Drawing.Point(50, 294)
    Me.Label32.Name = "Label32"
    Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label32.Size = New System.Drawing.Size(43, 13)
    Me.Label32.TabIndex = 24
    Me.Label32.Text = "Left:"
    '
    'fraPrintCheck
    '
    Me.fraPrintCheck.BackColor = System.Drawing.Color.White
    Me.fraPrintCheck.Controls.Add(Me.chkSign)
    Me.fraPrintCheck.Controls.Add(Me.Picture1)
    Me.fraPrintCheck.Controls.Add(Me.Picture2)
    Me.fraPrintCheck.Controls.Add(Me.Picture3)
    Me.fraPrintCheck.Controls.Add(Me._optStyle_0)
    Me.fraPrintCheck.Controls.Add(Me._optStyle_1)
    Me.fraPrintCheck.Controls.Add(Me._optStyle_2)
    Me.fraPrintCheck.Controls.Add(Me.Check1)
    Me.fraPrintCheck.Controls.Add(Me.Check2)
    Me.fraPrintCheck.Controls.Add(Me.txtChkN)
    Me.fraPrintCheck.Controls.Add(Me.btnPrintMultipleChecks)
    Me.fraPrintCheck.Controls.Add(Me.lblCan_Click)
    Me.fraPrintCheck.Controls.Add(Me.Check3)
    Me.fraPrintCheck.Controls.Add(Me.Check4)
    Me.fraPrintCheck.Controls.Add(Me.Check5)
    Me.fraPrintCheck.Controls.Add(Me.Label12)
    Me.fraPrintCheck.Controls.Add(Me.lblPrn)
    Me.fraPrintCheck.Controls.Add(Me.lblCanc)
    Me.fraPrintCheck.Controls.Add(Me.Box1)
    Me.fraPrintCheck.Controls.Add(Me.Box2)
    Me.fraPrintCheck.Controls.Add(Me.Box3)
    Me.fraPrintCheck.Controls.Add(Me.Label15)
    Me.fraPrintCheck.Controls.Add(Me.Label13)
    Me.fraPrintCheck.Controls.Add(Me.Line6)
    Me.fraPrintCheck.Controls.Add(Me.Line9)
    Me.fraPrintCheck.Controls.Add(Me.btnPrintSettings)
    Me.fraPrintCheck.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.fraPrintCheck.ForeColor = System.Drawing.SystemColors.ControlText
    Me.fraPrintCheck.Location = New System.Drawing.Point(94, 11)
    Me.fraPrintCheck.Name = "fraPrintCheck"
    Me.fraPrintCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.fraPrintCheck.Size = New System.Drawing.Size(361, 379)
    Me.fraPrintCheck.TabIndex = 22
    Me.fraPrintCheck.TabStop = False
    '
    'chkSign
    '
    Me.chkSign.BackColor = System.Drawing.Color.White
    Me.chkSign.Cursor = System.Windows.Forms.Cursors.Default
    Me.chkSign.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chkSign.ForeColor = System.Drawing.SystemColors.ControlText
    Me.chkSign.Location = New System.Drawing.Point(9, 228)
    Me.chkSign.Name = "chkSign"
    Me.chkSign.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.chkSign.Size = New System.Drawing.Size(152, 19)
    Me.chkSign.TabIndex = 13
    Me.chkSign.Text = "Print my Signature"
    Me.chkSign.UseVisualStyleBackColor = True
    '
    'Picture1
    '
    Me.Picture1.BackColor = System.Drawing.SystemColors.Window
    Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
    Me.Picture1.Location = New System.Drawing.Point(91, 67)
    Me.Picture1.Name = "Picture1"
    Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Picture1.Size = New System.Drawing.Size(55, 23)
    Me.Picture1.TabIndex = 39
    Me.Picture1.TabStop = False
    '
    'Picture2
    '
    Me.Picture2.BackColor = System.Drawing.SystemColors.Window
    Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Picture2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Picture2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Picture2.Image = CType(resources.GetObject("Picture2.Image"), System.Drawing.Image)
    Me.Picture2.Location = New System.Drawing.Point(197, 68)
    Me.Picture2.Name = "Picture2"
    Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Picture2.Size = New System.Drawing.Size(55, 67)
    Me.Picture2.TabIndex = 38
    Me.Picture2.TabStop = False
    '
    'Picture3
    '
    Me.Picture3.BackColor = System.Drawing.SystemColors.Window
    Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Picture3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Picture3.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Picture3.Image = CType(resources.GetObject("Picture3.Image"), System.Drawing.Image)
    Me.Picture3.Location = New System.Drawing.Point(306, 69)
    Me.Picture3.Name = "Picture3"
    Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Picture3.Size = New System.Drawing.Size(55, 67)
    Me.Picture3.TabIndex = 37
    Me.Picture3.TabStop = False
    Me.Picture3.Visible = False
    '
    '_optStyle_0
    '
    Me._optStyle_0.BackColor = System.Drawing.Color.White
    Me._optStyle_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._optStyle_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._optStyle_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.optStyle.SetIndex(Me._optStyle_0, CType(0, Short))
    Me._optStyle_0.Location = New System.Drawing.Point(83, 41)
    Me._optStyle_0.Name = "_optStyle_0"
    Me._optStyle_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._optStyle_0.Size = New System.Drawing.Size(79, 16)
    Me._optStyle_0.TabIndex = 2
    Me._optStyle_0.TabStop = True
    Me._optStyle_0.Text = "Standard"
    Me._optStyle_0.UseVisualStyleBackColor = True
    '
    '_optStyle_1
    '
    Me._optStyle_1.BackColor = System.Drawing.Color.White
    Me._optStyle_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._optStyle_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._optStyle_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.optStyle.SetIndex(Me._optStyle_1, CType(1, Short))
    Me._optStyle_1.Location = New System.Drawing.Point(191, 41)
    Me._optStyle_1.Name = "_optStyle_1"
    Me._optStyle_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._optStyle_1.Size = New System.Drawing.Size(79, 16)
    Me._optStyle_1.TabIndex = 4
    Me._optStyle_1.TabStop = True
    Me._optStyle_1.Text = "Voucher"
    Me._optStyle_1.UseVisualStyleBackColor = True
    '
    '_optStyle_2
    '
    Me._optStyle_2.BackColor = System.Drawing.Color.White
    Me._optStyle_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._optStyle_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._optStyle_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.optStyle.SetIndex(Me._optStyle_2, CType(2, Short))
    Me._optStyle_2.Location = New System.Drawing.Point(300, 42)
    Me._optStyle_2.Name = "_optStyle_2"
    Me._optStyle_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._optStyle_2.Size = New System.Drawing.Size(79, 16)
    Me._optStyle_2.TabIndex = 6
    Me._optStyle_2.TabStop = True
    Me._optStyle_2.Text = "Wallet"
    Me._optStyle_2.UseVisualStyleBackColor = False
    Me._optStyle_2.Visible = False
    '
    'Check1
    '
    Me.Check1.BackColor = System.Drawing.Color.White
    Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Check1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Check1.Location = New System.Drawing.Point(9, 152)
    Me.Check1.Name = "Check1"
    Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Check1.Size = New System.Drawing.Size(205, 19)
    Me.Check1.TabIndex = 9
    Me.Check1.Text = "Print Agency Name && Address"
    Me.Check1.UseVisualStyleBackColor = True
    '
    'Check2
    '
    Me.Check2.BackColor = System.Drawing.Color.White
    Me.Check2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Check2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Check2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Check2.Location = New System.Drawing.Point(9, 171)
    Me.Check2.Name = "Check2"
    Me.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Check2.Size = New System.Drawing.Size(181, 19)
    Me.Check2.TabIndex = 10
    Me.Check2.Text = "Print Check Number"
    Me.Check2.UseVisualStyleBackColor = True
    '
    'txtChkN
    '
    Me.txtChkN.AcceptsReturn = True
    Me.txtChkN.BackColor = System.Drawing.SystemColors.Window
    Me.txtChkN.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtChkN.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtChkN.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtChkN.Location = New System.Drawing.Point(8, 296)
    Me.txtChkN.MaxLength = 0
    Me.txtChkN.Name = "txtChkN"
    Me.txtChkN.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtChkN.Size = New System.Drawing.Size(148, 20)
    Me.txtChkN.TabIndex = 16
    '
    'btnPrintMultipleChecks
    '
    Me.btnPrintMultipleChecks.BackColor = System.Drawing.SystemColors.Control
    Me.btnPrintMultipleChecks.Cursor = System.Windows.Forms.Cursors.Default
    Me.btnPrintMultipleChecks.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnPrintMultipleChecks.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnPrintMultipleChecks.Location = New System.Drawing.Point(213, 292)
    Me.btnPrintMultipleChecks.Name = "btnPrintMultipleChecks"
    Me.btnPrintMultipleChecks.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnPrintMultipleChecks.Size = New System.Drawing.Size(136, 27)
    Me.btnPrintMultipleChecks.TabIndex = 19
    Me.btnPrintMultipleChecks.Text = "Print Multiple Checks"
    Me.btnPrintMultipleChecks.UseVisualStyleBackColor = True
    '
    'lblCan_Click
    '
    Me.lblCan_Click.BackColor = System.Drawing.Color.White
    Me.lblCan_Click.Controls.Add(Me._optFeed_0)
    Me.lblCan_Click.Controls.Add(Me._optFeed_1)
    Me.lblCan_Click.Controls.Add(Me.Picture4)
    Me.lblCan_Click.Controls.Add(Me.Picture5)
    Me.lblCan_Click.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
    Me.lblCan_Click.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblCan_Click.Location = New System.Drawing.Point(213, 164)
    Me.lblCan_Click.Name = "lblCan_Click"
    Me.lblCan_Click.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblCan_Click.Size = New System.Drawing.Size(136, 85)
    Me.lblCan_Click.TabIndex = 17
    Me.lblCan_Click.TabStop = False
    Me.lblCan_Click.Text = "Feed Type "
    '
    '_optFeed_0
    '
    Me._optFeed_0.BackColor = System.Drawing.Color.White
    Me._optFeed_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._optFeed_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._optFeed_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.optFeed.SetIndex(Me._optFeed_0, CType(0, Short))
    Me._optFeed_0.Location = New System.Drawing.Point(15, 21)
    Me._optFeed_0.Name = "_optFeed_0"
    Me._optFeed_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._optFeed_0.Size = New System.Drawing.Size(82, 19)
    Me._optFeed_0.TabIndex = 0
    Me._optFeed_0.TabStop = True
    Me._optFeed_0.Text = "Landscape"
    Me._optFeed_0.UseVisualStyleBackColor = True
    '
    '_optFeed_1
    '
    Me._optFeed_1.BackColor = System.Drawing.Color.White
    Me._optFeed_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._optFeed_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._optFeed_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.optFeed.SetIndex(Me._optFeed_1, CType(1, Short))
    Me._optFeed_1.Location = New System.Drawing.Point(15, 57)
    Me._optFeed_1.Name = "_optFeed_1"
    Me._optFeed_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._optFeed_1.Size = New System.Drawing.Size(76, 19)
    Me._optFeed_1.TabIndex = 1
    Me._optFeed_1.TabStop = True
    Me._optFeed_1.Text = "Portrait"
    Me._optFeed_1.UseVisualStyleBackColor = True
    '
    'Picture4
    '
    Me.Picture4.BackColor = System.Drawing.SystemColors.Window
    Me.Picture4.Cursor = System.Windows.Forms.Cursors.Default
    Me.Picture4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Picture4.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Picture4.Image = CType(resources.GetObject("Picture4.Image"), System.Drawing.Image)
    Me.Picture4.Location = New System.Drawing.Point(96, 48)
    Me.Picture4.Name = "Picture4"
    Me.Picture4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Picture4.Size = New System.Drawing.Size(25, 28)
    Me.Picture4.TabIndex = 35
    Me.Picture4.TabStop = False
    '
    'Picture5
    '
    Me.Picture5.BackColor = System.Drawing.SystemColors.Window
    Me.Picture5.Cursor = System.Windows.Forms.Cursors.Default
    Me.Picture5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Picture5.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Picture5.Image = CType(resources.GetObject("Picture5.Image"), System.Drawing.Image)
    Me.Picture5.Location = New System.Drawing.Point(96, 18)
    Me.Picture5.Name = "Picture5"
    Me.Picture5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Picture5.Size = New System.Drawing.Size(31, 22)
    Me.Picture5.TabIndex = 34
    Me.Picture5.TabStop = False
    '
    'Check3
    '
    Me.Check3.BackColor = System.Drawing.Color.White
    Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Check3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Check3.Location = New System.Drawing.Point(9, 190)
    Me.Check3.Name = "Check3"
    Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Check3.Size = New System.Drawing.Size(181, 19)
    Me.Check3.TabIndex = 11
    Me.Check3.Text = "Print Stub"
    Me.Check3.UseVisualStyleBackColor = True
    '
    'Check4
    '
    Me.Check4.BackColor = System.Drawing.Color.White
    Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
    Me.Check4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Check4.Location = New System.Drawing.Point(9, 209)
    Me.Check4.Name = "Check4"
    Me.Check4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Check4.Size = New System.Drawing.Size(192, 19)
    Me.Check4.TabIndex = 12
    Me.Check4.Text = "Print Payee Name && Address"
    Me.Check4.UseVisualStyleBackColor = True
    '
    'Check5
    '
    Me.Check5.BackColor = System.Drawing.Color.White
    Me.Check5.Cursor = System.Windows.Forms.Cursors.Default
    Me.Check5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Check5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Check5.Location = New System.Drawing.Point(9, 247)
    Me.Check5.Name = "Check5"
    Me.Check5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Check5.Size = New System.Drawing.Size(192, 19)
    Me.Check5.TabIndex = 14
    Me.Check5.Text = "Lines && Routing/Acc Number"
    Me.Check5.UseVisualStyleBackColor = True
    Me.Check5.Visible = False
    '
    'Label12
    '
    Me.Label12.BackColor = System.Drawing.SystemColors.ControlText
    Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label12.ForeColor = System.Drawing.Color.White
    Me.Label12.Location = New System.Drawing.Point(0, 0)
    Me.Label12.Name = "Label12"
    Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label12.Size = New System.Drawing.Size(481, 17)
    Me.Label12.TabIndex = 0
    Me.Label12.Text = " Print Check"
    '
    'lblPrn
    '
    Me.lblPrn.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblPrn.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblPrn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPrn.ForeColor = System.Drawing.SystemColors.Window
    Me.lblPrn.Location = New System.Drawing.Point(165, 349)
    Me.lblPrn.Name = "lblPrn"
    Me.lblPrn.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblPrn.Size = New System.Drawing.Size(89, 17)
    Me.lblPrn.TabIndex = 21
    Me.lblPrn.Text = "Print"
    Me.lblPrn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblCanc
    '
    Me.lblCanc.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
    Me.lblCanc.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblCanc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCanc.ForeColor = System.Drawing.SystemColors.Window
    Me.lblCanc.Location = New System.Drawing.Point(260, 349)
    Me.lblCanc.Name = "lblCanc"
    Me.lblCanc.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblCanc.Size = New System.Drawing.Size(89, 17)
    Me.lblCanc.TabIndex = 22
    Me.lblCanc.Text = "Cancel"
    Me.lblCanc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Box1
    '
    Me.Box1.BackColor = System.Drawing.Color.Transparent
    Me.Box1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Box1.Location = New System.Drawing.Point(90, 65)
    Me.Box1.Name = "Box1"
    Me.Box1.Size = New System.Drawing.Size(55, 26)
    Me.Box1.TabIndex = 3
    '
    'Box2
    '
    Me.Box2.BackColor = System.Drawing.Color.Transparent
    Me.Box2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Box2.Location = New System.Drawing.Point(194, 65)
    Me.Box2.Name = "Box2"
    Me.Box2.Size = New System.Drawing.Size(59, 73)
    Me.Box2.TabIndex = 5
    '
    'Box3
    '
    Me.Box3.BackColor = System.Drawing.Color.Transparent
    Me.Box3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Box3.Location = New System.Drawing.Point(303, 66)
    Me.Box3.Name = "Box3"
    Me.Box3.Size = New System.Drawing.Size(59, 73)
    Me.Box3.TabIndex = 7
    Me.Box3.Visible = False
    '
    'Label15
    '
    Me.Label15.BackColor = System.Drawing.Color.White
    Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
    Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label15.Location = New System.Drawing.Point(8, 22)
    Me.Label15.Name = "Label15"
    Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label15.Size = New System.Drawing.Size(265, 17)
    Me.Label15.TabIndex = 1
    Me.Label15.Text = "Please choose check style to print:"
    '
    'Label13
    '
    Me.Label13.BackColor = System.Drawing.Color.White
    Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
    Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label13.Location = New System.Drawing.Point(8, 281)
    Me.Label13.Name = "Label13"
    Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label13.Size = New System.Drawing.Size(151, 17)
    Me.Label13.TabIndex = 15
    Me.Label13.Text = "Verify Check Number:"
    '
    'Line6
    '
    Me.Line6.BackColor = System.Drawing.SystemColors.WindowText
    Me.Line6.Location = New System.Drawing.Point(7, 145)
    Me.Line6.Name = "Line6"
    Me.Line6.Size = New System.Drawing.Size(345, 1)
    Me.Line6.TabIndex = 8
    '
    'Line9
    '
    Me.Line9.BackColor = System.Drawing.SystemColors.WindowText
    Me.Line9.Location = New System.Drawing.Point(7, 334)
    Me.Line9.Name = "Line9"
    Me.Line9.Size = New System.Drawing.Size(345, 1)
    Me.Line9.TabIndex = 20
    '
    'btnPrintSettings
    '
    Me.btnPrintSettings.BackColor = System.Drawing.SystemColors.Control
    Me.btnPrintSettings.Cursor = System.Windows.Forms.Cursors.Default
    Me.btnPrintSettings.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnPrintSettings.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnPrintSettings.Location = New System.Drawing.Point(213, 254)
    Me.btnPrintSettings.Name = "btnPrintSettings"
    Me.btnPrintSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnPrintSettings.Size = New System.Drawing.Size(136, 27)
    Me.btnPrintSettings.TabIndex = 18
    Me.btnPrintSettings.Text = "Print Settings"
    Me.btnPrintSettings.UseVisualStyleBackColor = True
    '
    'picSign
    '
    Me.picSign.BackColor = System.Drawing.SystemColors.Window
    Me.picSign.Cursor = System.Windows.Forms.Cursors.Default
    Me.picSign.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.picSign.ForeColor = System.Drawing.SystemColors.WindowText
    Me.picSign.Location = New System.Drawing.Point(0, 469)
    Me.picSign.Name = "picSign"
    Me.picSign.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.picSign.Size = New System.Drawing.Size(123, 30)
    Me.picSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.picSign.TabIndex = 105
    Me.picSign.TabStop = False
    Me.picSign.Visible = False
    '
    'MainMenu1
    '
    Me.MainMenu1.AllowMerge = False
    Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMain})
    Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
    Me.MainMenu1.Name = "MainMenu1"
    Me.MainMenu1.Size = New System.Drawing.Size(688, 24)
    Me.MainMenu1.TabIndex = 108
    Me.MainMenu1.Visible = False
    '
    'mnuMain
    '
    Me.mnuMain.Name = "mnuMain"
    Me.mnuMain.Size = New System.Drawing.Size(80, 20)
    Me.mnuMain.Text = "&Main Menu"
    '
    'frmWriteCheck
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(550, 432)
    Me.Controls.Add(Me.fraPrintCheck)
    Me.Controls.Add(Me.Frame)
    Me.Controls.Add(Me.picSign)
    Me.Controls.Add(Me.fraPrintSet)
    Me.Controls.Add(Me.MainMenu1)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Location = New System.Drawing.Point(20, 20)
    Me.MaximizeBox = False
    Me.Name = "frmWriteCheck"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "Write a Check"
    Me.Frame.ResumeLayout(False)
    Me.Frame.PerformLayout()
    Me.grpPayments.ResumeLayout(False)
    CType(Me.dgvPayments, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Frame1.ResumeLayout(False)
    Me.Frame1.PerformLayout()
    Me.Frame2.ResumeLayout(False)
    Me.fraPrintSet.ResumeLayout(False)
    Me.fraPrintSet.PerformLayout()
    CType(Me.Picture6, System.ComponentModel.ISupportInitialize).EndInit()
    Me.fraPrintCheck.ResumeLayout(False)
    Me.fraPrintCheck.PerformLayout()
    CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.lblCan_Click.ResumeLayout(False)
    CType(Me.Picture4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Picture5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picSign, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.optFeed, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.optStyle, System.ComponentModel.ISupportInitialize).EndInit()
    Me.MainMenu1.ResumeLayout(False)
    Me.MainMenu1.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
End Class
