Partial Class frmWriteMCheck
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWriteMCheck))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtFind = New System.Windows.Forms.TextBox()
        Me.lblPrintSet = New System.Windows.Forms.Label()
        Me._txtSet_9 = New System.Windows.Forms.TextBox()
        Me._txtSet_8 = New System.Windows.Forms.TextBox()
        Me._txtSet_7 = New System.Windows.Forms.TextBox()
        Me._txtSet_6 = New System.Windows.Forms.TextBox()
        Me._txtSet_5 = New System.Windows.Forms.TextBox()
        Me._txtSet_4 = New System.Windows.Forms.TextBox()
        Me._txtSet_3 = New System.Windows.Forms.TextBox()
        Me._txtSet_2 = New System.Windows.Forms.TextBox()
        Me._txtSet_1 = New System.Windows.Forms.TextBox()
        Me._txtSet_0 = New System.Windows.Forms.TextBox()
        Me.lblVoid = New System.Windows.Forms.Label()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblDup = New System.Windows.Forms.Label()
        Me.picSign = New System.Windows.Forms.PictureBox()
        Me.txtTill = New System.Windows.Forms.DateTimePicker()
        Me.txtDate = New System.Windows.Forms.DateTimePicker()
        Me.Line2 = New System.Windows.Forms.Label()
        Me._optOrder_0 = New System.Windows.Forms.RadioButton()
        Me._optOrder_1 = New System.Windows.Forms.RadioButton()
        Me._optOrder_2 = New System.Windows.Forms.RadioButton()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me._optOrder_3 = New System.Windows.Forms.RadioButton()
        Me.chkGroup = New System.Windows.Forms.CheckBox()
        Me.cmdGroup = New System.Windows.Forms.Button()
        Me.lvChecks = New System.Windows.Forms.ListView()
        Me._lvChecks_ColumnHeader_1 = New System.Windows.Forms.ColumnHeader()
        Me._lvChecks_ColumnHeader_2 = New System.Windows.Forms.ColumnHeader()
        Me._lvChecks_ColumnHeader_3 = New System.Windows.Forms.ColumnHeader()
        Me._lvChecks_ColumnHeader_4 = New System.Windows.Forms.ColumnHeader()
        Me._lvChecks_ColumnHeader_5 = New System.Windows.Forms.ColumnHeader()
        Me._lvChecks_ColumnHeader_6 = New System.Windows.Forms.ColumnHeader()
        Me._lvChecks_ColumnHeader_7 = New System.Windows.Forms.ColumnHeader()
        Me._lvChecks_ColumnHeader_8 = New System.Windows.Forms.ColumnHeader()
        Me.fraPrintCheck = New System.Windows.Forms.GroupBox()
        Me.lblCan_Click = New System.Windows.Forms.GroupBox()
        Me._optFeed_0 = New System.Windows.Forms.RadioButton()
        Me._optFeed_1 = New System.Windows.Forms.RadioButton()
        Me.Picture4 = New System.Windows.Forms.PictureBox()
        Me.Picture5 = New System.Windows.Forms.PictureBox()
        Me.chkSign = New System.Windows.Forms.CheckBox()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.Picture2 = New System.Windows.Forms.PictureBox()
        Me.Picture3 = New System.Windows.Forms.PictureBox()
        Me._optStyle_0 = New System.Windows.Forms.RadioButton()
        Me._optStyle_1 = New System.Windows.Forms.RadioButton()
        Me._optStyle_2 = New System.Windows.Forms.RadioButton()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Check2 = New System.Windows.Forms.CheckBox()
        Me.txtChkN = New System.Windows.Forms.TextBox()
        Me.Check3 = New System.Windows.Forms.CheckBox()
        Me.Check4 = New System.Windows.Forms.CheckBox()
        Me.lblPrn = New System.Windows.Forms.Label()
        Me.lblCanc = New System.Windows.Forms.Label()
        Me.Box1 = New System.Windows.Forms.Label()
        Me.Box2 = New System.Windows.Forms.Label()
        Me.Box3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.fraPrintSet = New System.Windows.Forms.GroupBox()
        Me.Picture6 = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Line14 = New System.Windows.Forms.Label()
        Me.lblCloseA = New System.Windows.Forms.Label()
        Me.lblCancel = New System.Windows.Forms.Label()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.lblGo = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.lblNew = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.optFeed = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.optOrder = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.optStyle = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.txtSet = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboBank = New System.Windows.Forms.ComboBox()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        CType(Me.picSign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPrintCheck.SuspendLayout()
        Me.lblCan_Click.SuspendLayout()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPrintSet.SuspendLayout()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optStyle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtFind
        '
        Me.txtFind.AcceptsReturn = True
        Me.txtFind.BackColor = System.Drawing.Color.White
        Me.txtFind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFind.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFind.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFind.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFind.Location = New System.Drawing.Point(178, 65)
        Me.txtFind.MaxLength = 0
        Me.txtFind.Name = "txtFind"
        Me.txtFind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFind.Size = New System.Drawing.Size(81, 20)
        Me.txtFind.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtFind, "Enter a check number to find")
        '
        'lblPrintSet
        '
        Me.lblPrintSet.AutoSize = True
        Me.lblPrintSet.BackColor = System.Drawing.Color.White
        Me.lblPrintSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrintSet.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintSet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblPrintSet.Location = New System.Drawing.Point(242, 268)
        Me.lblPrintSet.Name = "lblPrintSet"
        Me.lblPrintSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrintSet.Size = New System.Drawing.Size(82, 14)
        Me.lblPrintSet.TabIndex = 34
        Me.lblPrintSet.Text = "Print Settings"
        Me.ToolTip1.SetToolTip(Me.lblPrintSet, "Print Settings")
        '
        '_txtSet_9
        '
        Me._txtSet_9.AcceptsReturn = True
        Me._txtSet_9.BackColor = System.Drawing.Color.White
        Me._txtSet_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSet_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSet_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet.SetIndex(Me._txtSet_9, CType(9, Short))
        Me._txtSet_9.Location = New System.Drawing.Point(82, 292)
        Me._txtSet_9.MaxLength = 0
        Me._txtSet_9.Name = "_txtSet_9"
        Me._txtSet_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSet_9.Size = New System.Drawing.Size(65, 20)
        Me._txtSet_9.TabIndex = 20
        Me._txtSet_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtSet_9, "Enter the Amount")
        '
        '_txtSet_8
        '
        Me._txtSet_8.AcceptsReturn = True
        Me._txtSet_8.BackColor = System.Drawing.Color.White
        Me._txtSet_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSet_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSet_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet.SetIndex(Me._txtSet_8, CType(8, Short))
        Me._txtSet_8.Location = New System.Drawing.Point(82, 271)
        Me._txtSet_8.MaxLength = 0
        Me._txtSet_8.Name = "_txtSet_8"
        Me._txtSet_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSet_8.Size = New System.Drawing.Size(65, 20)
        Me._txtSet_8.TabIndex = 19
        Me._txtSet_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtSet_8, "Enter the Amount")
        '
        '_txtSet_7
        '
        Me._txtSet_7.AcceptsReturn = True
        Me._txtSet_7.BackColor = System.Drawing.Color.White
        Me._txtSet_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSet_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSet_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet.SetIndex(Me._txtSet_7, CType(7, Short))
        Me._txtSet_7.Location = New System.Drawing.Point(266, 251)
        Me._txtSet_7.MaxLength = 0
        Me._txtSet_7.Name = "_txtSet_7"
        Me._txtSet_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSet_7.Size = New System.Drawing.Size(65, 20)
        Me._txtSet_7.TabIndex = 18
        Me._txtSet_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtSet_7, "Enter the Amount")
        '
        '_txtSet_6
        '
        Me._txtSet_6.AcceptsReturn = True
        Me._txtSet_6.BackColor = System.Drawing.Color.White
        Me._txtSet_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSet_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSet_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet.SetIndex(Me._txtSet_6, CType(6, Short))
        Me._txtSet_6.Location = New System.Drawing.Point(266, 230)
        Me._txtSet_6.MaxLength = 0
        Me._txtSet_6.Name = "_txtSet_6"
        Me._txtSet_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSet_6.Size = New System.Drawing.Size(65, 20)
        Me._txtSet_6.TabIndex = 17
        Me._txtSet_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtSet_6, "Enter the Amount")
        '
        '_txtSet_5
        '
        Me._txtSet_5.AcceptsReturn = True
        Me._txtSet_5.BackColor = System.Drawing.Color.White
        Me._txtSet_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSet_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSet_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet.SetIndex(Me._txtSet_5, CType(5, Short))
        Me._txtSet_5.Location = New System.Drawing.Point(82, 221)
        Me._txtSet_5.MaxLength = 0
        Me._txtSet_5.Name = "_txtSet_5"
        Me._txtSet_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSet_5.Size = New System.Drawing.Size(65, 20)
        Me._txtSet_5.TabIndex = 16
        Me._txtSet_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtSet_5, "Enter the Amount")
        '
        '_txtSet_4
        '
        Me._txtSet_4.AcceptsReturn = True
        Me._txtSet_4.BackColor = System.Drawing.Color.White
        Me._txtSet_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSet_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSet_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet.SetIndex(Me._txtSet_4, CType(4, Short))
        Me._txtSet_4.Location = New System.Drawing.Point(82, 200)
        Me._txtSet_4.MaxLength = 0
        Me._txtSet_4.Name = "_txtSet_4"
        Me._txtSet_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSet_4.Size = New System.Drawing.Size(65, 20)
        Me._txtSet_4.TabIndex = 15
        Me._txtSet_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtSet_4, "Enter the Amount")
        '
        '_txtSet_3
        '
        Me._txtSet_3.AcceptsReturn = True
        Me._txtSet_3.BackColor = System.Drawing.Color.White
        Me._txtSet_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSet_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSet_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet.SetIndex(Me._txtSet_3, CType(3, Short))
        Me._txtSet_3.Location = New System.Drawing.Point(266, 179)
        Me._txtSet_3.MaxLength = 0
        Me._txtSet_3.Name = "_txtSet_3"
        Me._txtSet_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSet_3.Size = New System.Drawing.Size(65, 20)
        Me._txtSet_3.TabIndex = 14
        Me._txtSet_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtSet_3, "Enter the Amount")
        '
        '_txtSet_2
        '
        Me._txtSet_2.AcceptsReturn = True
        Me._txtSet_2.BackColor = System.Drawing.Color.White
        Me._txtSet_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSet_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSet_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet.SetIndex(Me._txtSet_2, CType(2, Short))
        Me._txtSet_2.Location = New System.Drawing.Point(266, 158)
        Me._txtSet_2.MaxLength = 0
        Me._txtSet_2.Name = "_txtSet_2"
        Me._txtSet_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSet_2.Size = New System.Drawing.Size(65, 20)
        Me._txtSet_2.TabIndex = 13
        Me._txtSet_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtSet_2, "Enter the Amount")
        '
        '_txtSet_1
        '
        Me._txtSet_1.AcceptsReturn = True
        Me._txtSet_1.BackColor = System.Drawing.Color.White
        Me._txtSet_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSet_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSet_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet.SetIndex(Me._txtSet_1, CType(1, Short))
        Me._txtSet_1.Location = New System.Drawing.Point(84, 145)
        Me._txtSet_1.MaxLength = 0
        Me._txtSet_1.Name = "_txtSet_1"
        Me._txtSet_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSet_1.Size = New System.Drawing.Size(65, 20)
        Me._txtSet_1.TabIndex = 12
        Me._txtSet_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtSet_1, "Enter the Amount")
        '
        '_txtSet_0
        '
        Me._txtSet_0.AcceptsReturn = True
        Me._txtSet_0.BackColor = System.Drawing.Color.White
        Me._txtSet_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSet_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSet_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet.SetIndex(Me._txtSet_0, CType(0, Short))
        Me._txtSet_0.Location = New System.Drawing.Point(84, 124)
        Me._txtSet_0.MaxLength = 0
        Me._txtSet_0.Name = "_txtSet_0"
        Me._txtSet_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSet_0.Size = New System.Drawing.Size(65, 20)
        Me._txtSet_0.TabIndex = 11
        Me._txtSet_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me._txtSet_0, "Enter the Amount")
        '
        'lblVoid
        '
        Me.lblVoid.BackColor = System.Drawing.Color.White
        Me.lblVoid.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVoid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVoid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblVoid.Location = New System.Drawing.Point(28, 86)
        Me.lblVoid.Name = "lblVoid"
        Me.lblVoid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVoid.Size = New System.Drawing.Size(131, 17)
        Me.lblVoid.TabIndex = 72
        Me.lblVoid.Text = "View Check"
        Me.ToolTip1.SetToolTip(Me.lblVoid, "View Check")
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMsg.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblMsg.Location = New System.Drawing.Point(100, 167)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsg.Size = New System.Drawing.Size(476, 14)
        Me.lblMsg.TabIndex = 71
        Me.lblMsg.Text = "This check has been printed"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.lblMsg, "Void Check")
        '
        'lblDup
        '
        Me.lblDup.AutoSize = True
        Me.lblDup.BackColor = System.Drawing.Color.White
        Me.lblDup.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblDup.Location = New System.Drawing.Point(384, 71)
        Me.lblDup.Name = "lblDup"
        Me.lblDup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDup.Size = New System.Drawing.Size(136, 14)
        Me.lblDup.TabIndex = 8
        Me.lblDup.Text = "Show Duplicate Checks"
        Me.ToolTip1.SetToolTip(Me.lblDup, "Show Duplicate Checks")
        '
        'picSign
        '
        Me.picSign.BackColor = System.Drawing.SystemColors.Window
        Me.picSign.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSign.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSign.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picSign.Location = New System.Drawing.Point(12, 562)
        Me.picSign.Name = "picSign"
        Me.picSign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSign.Size = New System.Drawing.Size(211, 67)
        Me.picSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSign.TabIndex = 79
        Me.picSign.TabStop = False
        Me.picSign.Visible = False
        '
        'txtTill
        '
        Me.txtTill.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtTill.Location = New System.Drawing.Point(547, 38)
        Me.txtTill.Name = "txtTill"
        Me.txtTill.Size = New System.Drawing.Size(92, 21)
        Me.txtTill.TabIndex = 6
        '
        'txtDate
        '
        Me.txtDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtDate.Location = New System.Drawing.Point(416, 38)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(95, 21)
        Me.txtDate.TabIndex = 5
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(23, 88)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(620, 1)
        Me.Line2.TabIndex = 79
        '
        '_optOrder_0
        '
        Me._optOrder_0.BackColor = System.Drawing.Color.White
        Me._optOrder_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_0.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.optOrder.SetIndex(Me._optOrder_0, CType(0, Short))
        Me._optOrder_0.Location = New System.Drawing.Point(20, 26)
        Me._optOrder_0.Name = "_optOrder_0"
        Me._optOrder_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_0.Size = New System.Drawing.Size(97, 15)
        Me._optOrder_0.TabIndex = 0
        Me._optOrder_0.TabStop = True
        Me._optOrder_0.Text = "Check Number"
        Me._optOrder_0.UseVisualStyleBackColor = False
        '
        '_optOrder_1
        '
        Me._optOrder_1.BackColor = System.Drawing.Color.White
        Me._optOrder_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.optOrder.SetIndex(Me._optOrder_1, CType(1, Short))
        Me._optOrder_1.Location = New System.Drawing.Point(20, 44)
        Me._optOrder_1.Name = "_optOrder_1"
        Me._optOrder_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_1.Size = New System.Drawing.Size(89, 15)
        Me._optOrder_1.TabIndex = 1
        Me._optOrder_1.TabStop = True
        Me._optOrder_1.Text = "Check Date"
        Me._optOrder_1.UseVisualStyleBackColor = False
        '
        '_optOrder_2
        '
        Me._optOrder_2.BackColor = System.Drawing.Color.White
        Me._optOrder_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.optOrder.SetIndex(Me._optOrder_2, CType(2, Short))
        Me._optOrder_2.Location = New System.Drawing.Point(136, 26)
        Me._optOrder_2.Name = "_optOrder_2"
        Me._optOrder_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_2.Size = New System.Drawing.Size(127, 15)
        Me._optOrder_2.TabIndex = 2
        Me._optOrder_2.TabStop = True
        Me._optOrder_2.Text = "Check Paid To"
        Me._optOrder_2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(332, 11)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(292, 22)
        Me.Command1.TabIndex = 0
        Me.Command1.Text = "Renumber Checks in order displayed above"
        Me.Command1.UseVisualStyleBackColor = True
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(576, 65)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(64, 21)
        Me.Command2.TabIndex = 7
        Me.Command2.Text = "Refresh"
        Me.Command2.UseVisualStyleBackColor = True
        '
        '_optOrder_3
        '
        Me._optOrder_3.AutoSize = True
        Me._optOrder_3.BackColor = System.Drawing.Color.White
        Me._optOrder_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optOrder_3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optOrder_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.optOrder.SetIndex(Me._optOrder_3, CType(3, Short))
        Me._optOrder_3.Location = New System.Drawing.Point(136, 44)
        Me._optOrder_3.Name = "_optOrder_3"
        Me._optOrder_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optOrder_3.Size = New System.Drawing.Size(130, 16)
        Me._optOrder_3.TabIndex = 3
        Me._optOrder_3.TabStop = True
        Me._optOrder_3.Text = "Payment for Account"
        Me._optOrder_3.UseVisualStyleBackColor = False
        '
        'chkGroup
        '
        Me.chkGroup.BackColor = System.Drawing.Color.White
        Me.chkGroup.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkGroup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGroup.ForeColor = System.Drawing.Color.Black
        Me.chkGroup.Location = New System.Drawing.Point(340, 38)
        Me.chkGroup.Name = "chkGroup"
        Me.chkGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkGroup.Size = New System.Drawing.Size(284, 20)
        Me.chkGroup.TabIndex = 1
        Me.chkGroup.Text = "Print ONE check for same Payee"
        Me.chkGroup.UseVisualStyleBackColor = False
        '
        'cmdGroup
        '
        Me.cmdGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdGroup.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGroup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGroup.Location = New System.Drawing.Point(331, 38)
        Me.cmdGroup.Name = "cmdGroup"
        Me.cmdGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGroup.Size = New System.Drawing.Size(292, 22)
        Me.cmdGroup.TabIndex = 9
        Me.cmdGroup.Text = "Group Selected Checks"
        Me.cmdGroup.UseVisualStyleBackColor = False
        Me.cmdGroup.Visible = False
        '
        'lvChecks
        '
        Me.lvChecks.BackColor = System.Drawing.SystemColors.Window
        Me.lvChecks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvChecks.CheckBoxes = True
        Me.lvChecks.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lvChecks_ColumnHeader_1, Me._lvChecks_ColumnHeader_2, Me._lvChecks_ColumnHeader_3, Me._lvChecks_ColumnHeader_4, Me._lvChecks_ColumnHeader_5, Me._lvChecks_ColumnHeader_6, Me._lvChecks_ColumnHeader_7, Me._lvChecks_ColumnHeader_8})
        Me.lvChecks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvChecks.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvChecks.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lvChecks.FullRowSelect = True
        Me.lvChecks.GridLines = True
        Me.lvChecks.HideSelection = False
        Me.lvChecks.Location = New System.Drawing.Point(0, 0)
        Me.lvChecks.Name = "lvChecks"
        Me.lvChecks.Size = New System.Drawing.Size(659, 289)
        Me.lvChecks.TabIndex = 0
        Me.lvChecks.UseCompatibleStateImageBehavior = False
        Me.lvChecks.View = System.Windows.Forms.View.Details
        '
        '_lvChecks_ColumnHeader_1
        '
        Me._lvChecks_ColumnHeader_1.Text = "Date"
        Me._lvChecks_ColumnHeader_1.Width = 67
        '
        '_lvChecks_ColumnHeader_2
        '
        Me._lvChecks_ColumnHeader_2.Text = "Chk#"
        Me._lvChecks_ColumnHeader_2.Width = 73
        '
        '_lvChecks_ColumnHeader_3
        '
        Me._lvChecks_ColumnHeader_3.Text = "Pay To"
        Me._lvChecks_ColumnHeader_3.Width = 100
        '
        '_lvChecks_ColumnHeader_4
        '
        Me._lvChecks_ColumnHeader_4.Text = "Amount"
        Me._lvChecks_ColumnHeader_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._lvChecks_ColumnHeader_4.Width = 79
        '
        '_lvChecks_ColumnHeader_5
        '
        Me._lvChecks_ColumnHeader_5.Text = "Account"
        Me._lvChecks_ColumnHeader_5.Width = 90
        '
        '_lvChecks_ColumnHeader_6
        '
        Me._lvChecks_ColumnHeader_6.Text = "Client"
        Me._lvChecks_ColumnHeader_6.Width = 93
        '
        '_lvChecks_ColumnHeader_7
        '
        Me._lvChecks_ColumnHeader_7.Text = "Policy #"
        Me._lvChecks_ColumnHeader_7.Width = 88
        '
        '_lvChecks_ColumnHeader_8
        '
        Me._lvChecks_ColumnHeader_8.Text = "CheckID"
        Me._lvChecks_ColumnHeader_8.Width = 0
        '
        'fraPrintCheck
        '
        Me.fraPrintCheck.BackColor = System.Drawing.Color.White
        Me.fraPrintCheck.Controls.Add(Me.lblCan_Click)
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
        Me.fraPrintCheck.Controls.Add(Me.Check3)
        Me.fraPrintCheck.Controls.Add(Me.Check4)
        Me.fraPrintCheck.Controls.Add(Me.lblPrn)
        Me.fraPrintCheck.Controls.Add(Me.lblCanc)
        Me.fraPrintCheck.Controls.Add(Me.Box1)
        Me.fraPrintCheck.Controls.Add(Me.Box2)
        Me.fraPrintCheck.Controls.Add(Me.Box3)
        Me.fraPrintCheck.Controls.Add(Me.Label15)
        Me.fraPrintCheck.Controls.Add(Me.Label13)
        Me.fraPrintCheck.Controls.Add(Me.lblPrintSet)
        Me.fraPrintCheck.Controls.Add(Me.Label12)
        Me.fraPrintCheck.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPrintCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPrintCheck.Location = New System.Drawing.Point(149, 79)
        Me.fraPrintCheck.Name = "fraPrintCheck"
        Me.fraPrintCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPrintCheck.Size = New System.Drawing.Size(361, 353)
        Me.fraPrintCheck.TabIndex = 0
        Me.fraPrintCheck.TabStop = False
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
        Me.lblCan_Click.Location = New System.Drawing.Point(213, 174)
        Me.lblCan_Click.Name = "lblCan_Click"
        Me.lblCan_Click.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCan_Click.Size = New System.Drawing.Size(136, 85)
        Me.lblCan_Click.TabIndex = 23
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
        Me._optFeed_0.Size = New System.Drawing.Size(80, 19)
        Me._optFeed_0.TabIndex = 39
        Me._optFeed_0.TabStop = True
        Me._optFeed_0.Text = "Landscape"
        Me._optFeed_0.UseVisualStyleBackColor = False
        '
        '_optFeed_1
        '
        Me._optFeed_1.BackColor = System.Drawing.Color.White
        Me._optFeed_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optFeed_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optFeed_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFeed.SetIndex(Me._optFeed_1, CType(1, Short))
        Me._optFeed_1.Location = New System.Drawing.Point(15, 54)
        Me._optFeed_1.Name = "_optFeed_1"
        Me._optFeed_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optFeed_1.Size = New System.Drawing.Size(76, 19)
        Me._optFeed_1.TabIndex = 41
        Me._optFeed_1.TabStop = True
        Me._optFeed_1.Text = "Portrait"
        Me._optFeed_1.UseVisualStyleBackColor = False
        '
        'Picture4
        '
        Me.Picture4.BackColor = System.Drawing.SystemColors.Window
        Me.Picture4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture4.Image = CType(resources.GetObject("Picture4.Image"), System.Drawing.Image)
        Me.Picture4.Location = New System.Drawing.Point(98, 50)
        Me.Picture4.Name = "Picture4"
        Me.Picture4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture4.Size = New System.Drawing.Size(25, 28)
        Me.Picture4.TabIndex = 25
        Me.Picture4.TabStop = False
        '
        'Picture5
        '
        Me.Picture5.BackColor = System.Drawing.SystemColors.Window
        Me.Picture5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture5.Image = CType(resources.GetObject("Picture5.Image"), System.Drawing.Image)
        Me.Picture5.Location = New System.Drawing.Point(98, 19)
        Me.Picture5.Name = "Picture5"
        Me.Picture5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture5.Size = New System.Drawing.Size(31, 22)
        Me.Picture5.TabIndex = 24
        Me.Picture5.TabStop = False
        '
        'chkSign
        '
        Me.chkSign.BackColor = System.Drawing.Color.White
        Me.chkSign.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSign.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkSign.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSign.Location = New System.Drawing.Point(12, 244)
        Me.chkSign.Name = "chkSign"
        Me.chkSign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSign.Size = New System.Drawing.Size(152, 19)
        Me.chkSign.TabIndex = 78
        Me.chkSign.Text = "Print my Signature"
        Me.chkSign.UseVisualStyleBackColor = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(102, 74)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(53, 20)
        Me.Picture1.TabIndex = 32
        Me.Picture1.TabStop = False
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.SystemColors.Window
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture2.Image = CType(resources.GetObject("Picture2.Image"), System.Drawing.Image)
        Me.Picture2.Location = New System.Drawing.Point(210, 75)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(55, 67)
        Me.Picture2.TabIndex = 30
        Me.Picture2.TabStop = False
        '
        'Picture3
        '
        Me.Picture3.BackColor = System.Drawing.SystemColors.Window
        Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture3.Image = CType(resources.GetObject("Picture3.Image"), System.Drawing.Image)
        Me.Picture3.Location = New System.Drawing.Point(348, 75)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture3.Size = New System.Drawing.Size(55, 67)
        Me.Picture3.TabIndex = 28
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
        Me._optStyle_0.Location = New System.Drawing.Point(96, 48)
        Me._optStyle_0.Name = "_optStyle_0"
        Me._optStyle_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optStyle_0.Size = New System.Drawing.Size(79, 16)
        Me._optStyle_0.TabIndex = 27
        Me._optStyle_0.TabStop = True
        Me._optStyle_0.Text = "Standard"
        Me._optStyle_0.UseVisualStyleBackColor = False
        '
        '_optStyle_1
        '
        Me._optStyle_1.BackColor = System.Drawing.Color.White
        Me._optStyle_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optStyle_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optStyle_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStyle.SetIndex(Me._optStyle_1, CType(1, Short))
        Me._optStyle_1.Location = New System.Drawing.Point(204, 48)
        Me._optStyle_1.Name = "_optStyle_1"
        Me._optStyle_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optStyle_1.Size = New System.Drawing.Size(79, 16)
        Me._optStyle_1.TabIndex = 29
        Me._optStyle_1.TabStop = True
        Me._optStyle_1.Text = "Voucher"
        Me._optStyle_1.UseVisualStyleBackColor = False
        '
        '_optStyle_2
        '
        Me._optStyle_2.BackColor = System.Drawing.Color.White
        Me._optStyle_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optStyle_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optStyle_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStyle.SetIndex(Me._optStyle_2, CType(2, Short))
        Me._optStyle_2.Location = New System.Drawing.Point(342, 48)
        Me._optStyle_2.Name = "_optStyle_2"
        Me._optStyle_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optStyle_2.Size = New System.Drawing.Size(79, 16)
        Me._optStyle_2.TabIndex = 26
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
        Me.Check1.Location = New System.Drawing.Point(12, 171)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(205, 19)
        Me.Check1.TabIndex = 31
        Me.Check1.Text = "Print Agency Name && Address"
        Me.Check1.UseVisualStyleBackColor = False
        '
        'Check2
        '
        Me.Check2.BackColor = System.Drawing.Color.White
        Me.Check2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.Location = New System.Drawing.Point(12, 189)
        Me.Check2.Name = "Check2"
        Me.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2.Size = New System.Drawing.Size(181, 19)
        Me.Check2.TabIndex = 33
        Me.Check2.Text = "Print Check Number"
        Me.Check2.UseVisualStyleBackColor = False
        '
        'txtChkN
        '
        Me.txtChkN.AcceptsReturn = True
        Me.txtChkN.BackColor = System.Drawing.SystemColors.Window
        Me.txtChkN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChkN.Enabled = False
        Me.txtChkN.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChkN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChkN.Location = New System.Drawing.Point(12, 286)
        Me.txtChkN.MaxLength = 0
        Me.txtChkN.Name = "txtChkN"
        Me.txtChkN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtChkN.Size = New System.Drawing.Size(148, 20)
        Me.txtChkN.TabIndex = 43
        '
        'Check3
        '
        Me.Check3.BackColor = System.Drawing.Color.White
        Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.Location = New System.Drawing.Point(12, 207)
        Me.Check3.Name = "Check3"
        Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3.Size = New System.Drawing.Size(181, 19)
        Me.Check3.TabIndex = 35
        Me.Check3.Text = "Print Stub"
        Me.Check3.UseVisualStyleBackColor = False
        '
        'Check4
        '
        Me.Check4.BackColor = System.Drawing.Color.White
        Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.Location = New System.Drawing.Point(12, 224)
        Me.Check4.Name = "Check4"
        Me.Check4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4.Size = New System.Drawing.Size(181, 19)
        Me.Check4.TabIndex = 37
        Me.Check4.Text = "Print Payee's Address"
        Me.Check4.UseVisualStyleBackColor = False
        '
        'lblPrn
        '
        Me.lblPrn.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblPrn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrn.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPrn.Location = New System.Drawing.Point(161, 322)
        Me.lblPrn.Name = "lblPrn"
        Me.lblPrn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrn.Size = New System.Drawing.Size(89, 17)
        Me.lblPrn.TabIndex = 42
        Me.lblPrn.Text = "Print"
        Me.lblPrn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCanc
        '
        Me.lblCanc.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblCanc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCanc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCanc.ForeColor = System.Drawing.SystemColors.Window
        Me.lblCanc.Location = New System.Drawing.Point(258, 322)
        Me.lblCanc.Name = "lblCanc"
        Me.lblCanc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCanc.Size = New System.Drawing.Size(89, 17)
        Me.lblCanc.TabIndex = 40
        Me.lblCanc.Text = "Cancel"
        Me.lblCanc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Box1
        '
        Me.Box1.BackColor = System.Drawing.Color.Transparent
        Me.Box1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box1.Location = New System.Drawing.Point(99, 72)
        Me.Box1.Name = "Box1"
        Me.Box1.Size = New System.Drawing.Size(59, 23)
        Me.Box1.TabIndex = 79
        '
        'Box2
        '
        Me.Box2.BackColor = System.Drawing.Color.Transparent
        Me.Box2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box2.Location = New System.Drawing.Point(207, 72)
        Me.Box2.Name = "Box2"
        Me.Box2.Size = New System.Drawing.Size(59, 73)
        Me.Box2.TabIndex = 80
        '
        'Box3
        '
        Me.Box3.BackColor = System.Drawing.Color.Transparent
        Me.Box3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box3.Location = New System.Drawing.Point(345, 72)
        Me.Box3.Name = "Box3"
        Me.Box3.Size = New System.Drawing.Size(59, 73)
        Me.Box3.TabIndex = 81
        Me.Box3.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(11, 27)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(265, 17)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "Please choose check style to print:"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(9, 272)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(151, 17)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Verify Starting Check#"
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
        Me.Label12.TabIndex = 44
        Me.Label12.Text = " Print Check"
        '
        'fraPrintSet
        '
        Me.fraPrintSet.BackColor = System.Drawing.Color.White
        Me.fraPrintSet.Controls.Add(Me.Picture6)
        Me.fraPrintSet.Controls.Add(Me._txtSet_9)
        Me.fraPrintSet.Controls.Add(Me._txtSet_8)
        Me.fraPrintSet.Controls.Add(Me._txtSet_7)
        Me.fraPrintSet.Controls.Add(Me._txtSet_6)
        Me.fraPrintSet.Controls.Add(Me._txtSet_5)
        Me.fraPrintSet.Controls.Add(Me._txtSet_4)
        Me.fraPrintSet.Controls.Add(Me._txtSet_3)
        Me.fraPrintSet.Controls.Add(Me._txtSet_2)
        Me.fraPrintSet.Controls.Add(Me._txtSet_1)
        Me.fraPrintSet.Controls.Add(Me._txtSet_0)
        Me.fraPrintSet.Controls.Add(Me.Label32)
        Me.fraPrintSet.Controls.Add(Me.Label31)
        Me.fraPrintSet.Controls.Add(Me.Label30)
        Me.fraPrintSet.Controls.Add(Me.Label29)
        Me.fraPrintSet.Controls.Add(Me.Label28)
        Me.fraPrintSet.Controls.Add(Me.Label21)
        Me.fraPrintSet.Controls.Add(Me.Label27)
        Me.fraPrintSet.Controls.Add(Me.Label26)
        Me.fraPrintSet.Controls.Add(Me.Label25)
        Me.fraPrintSet.Controls.Add(Me.Label24)
        Me.fraPrintSet.Controls.Add(Me.Label23)
        Me.fraPrintSet.Controls.Add(Me.Label22)
        Me.fraPrintSet.Controls.Add(Me.Label20)
        Me.fraPrintSet.Controls.Add(Me.Label19)
        Me.fraPrintSet.Controls.Add(Me.Label17)
        Me.fraPrintSet.Controls.Add(Me.Label18)
        Me.fraPrintSet.Controls.Add(Me.Line14)
        Me.fraPrintSet.Controls.Add(Me.lblCloseA)
        Me.fraPrintSet.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPrintSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPrintSet.Location = New System.Drawing.Point(71, 89)
        Me.fraPrintSet.Name = "fraPrintSet"
        Me.fraPrintSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPrintSet.Size = New System.Drawing.Size(350, 323)
        Me.fraPrintSet.TabIndex = 46
        Me.fraPrintSet.TabStop = False
        Me.fraPrintSet.Text = "Change Print Settings"
        Me.fraPrintSet.Visible = False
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
        Me.Picture6.TabIndex = 47
        Me.Picture6.TabStop = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(49, 294)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(43, 13)
        Me.Label32.TabIndex = 64
        Me.Label32.Text = "Left:"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(49, 273)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(43, 13)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = "Top:"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(13, 253)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(57, 13)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "Memo:"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(232, 253)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(43, 13)
        Me.Label29.TabIndex = 61
        Me.Label29.Text = "Left:"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(232, 232)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(43, 13)
        Me.Label28.TabIndex = 60
        Me.Label28.Text = "Top:"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(191, 212)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(136, 21)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "Amount in words:"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(48, 223)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(43, 13)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "Left:"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(48, 202)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(43, 13)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "Top:"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(15, 180)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(125, 20)
        Me.Label25.TabIndex = 56
        Me.Label25.Text = "Numeric Amount:"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(232, 181)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(43, 13)
        Me.Label24.TabIndex = 55
        Me.Label24.Text = "Left:"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(232, 160)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(43, 13)
        Me.Label23.TabIndex = 54
        Me.Label23.Text = "Top:"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(195, 139)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(57, 13)
        Me.Label22.TabIndex = 53
        Me.Label22.Text = "Payee:"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(50, 147)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(43, 13)
        Me.Label20.TabIndex = 52
        Me.Label20.Text = "Left:"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(50, 126)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(43, 13)
        Me.Label19.TabIndex = 51
        Me.Label19.Text = "Top:"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(20, 107)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 50
        Me.Label17.Text = "Date:"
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
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "Settings for Standard Check"
        '
        'Line14
        '
        Me.Line14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Line14.Location = New System.Drawing.Point(341, 298)
        Me.Line14.Name = "Line14"
        Me.Line14.Size = New System.Drawing.Size(1, 16)
        Me.Line14.TabIndex = 65
        '
        'lblCloseA
        '
        Me.lblCloseA.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblCloseA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCloseA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCloseA.ForeColor = System.Drawing.SystemColors.Window
        Me.lblCloseA.Location = New System.Drawing.Point(258, 295)
        Me.lblCloseA.Name = "lblCloseA"
        Me.lblCloseA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCloseA.Size = New System.Drawing.Size(73, 17)
        Me.lblCloseA.TabIndex = 48
        Me.lblCloseA.Text = "Close"
        Me.lblCloseA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCancel
        '
        Me.lblCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCancel.ForeColor = System.Drawing.SystemColors.Window
        Me.lblCancel.Location = New System.Drawing.Point(535, 68)
        Me.lblCancel.Name = "lblCancel"
        Me.lblCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCancel.Size = New System.Drawing.Size(89, 17)
        Me.lblCancel.TabIndex = 4
        Me.lblCancel.Text = "Cancel"
        Me.lblCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDetail
        '
        Me.lblDetail.BackColor = System.Drawing.Color.White
        Me.lblDetail.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDetail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDetail.Location = New System.Drawing.Point(19, 71)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDetail.Size = New System.Drawing.Size(358, 17)
        Me.lblDetail.TabIndex = 75
        Me.lblDetail.Text = "Please select all the checks you would like to print:"
        '
        'lblGo
        '
        Me.lblGo.BackColor = System.Drawing.Color.White
        Me.lblGo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblGo.Location = New System.Drawing.Point(263, 67)
        Me.lblGo.Name = "lblGo"
        Me.lblGo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGo.Size = New System.Drawing.Size(41, 17)
        Me.lblGo.TabIndex = 3
        Me.lblGo.Text = "GO >>"
        Me.lblGo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(26, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(150, 19)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "Find Check Number in List :"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(28, 62)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(595, 1)
        Me.Line3.TabIndex = 80
        '
        'lblNew
        '
        Me.lblNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblNew.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNew.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNew.ForeColor = System.Drawing.SystemColors.Window
        Me.lblNew.Location = New System.Drawing.Point(437, 68)
        Me.lblNew.Name = "lblNew"
        Me.lblNew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNew.Size = New System.Drawing.Size(89, 17)
        Me.lblNew.TabIndex = 5
        Me.lblNew.Text = "Print"
        Me.lblNew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(18, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(231, 14)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Select Checks Printing Order:"
        '
        'lblCount
        '
        Me.lblCount.BackColor = System.Drawing.Color.White
        Me.lblCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCount.Location = New System.Drawing.Point(25, 15)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCount.Size = New System.Drawing.Size(295, 29)
        Me.lblCount.TabIndex = 68
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.BackColor = System.Drawing.Color.White
        Me.lblTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTo.Location = New System.Drawing.Point(517, 43)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTo.Size = New System.Drawing.Size(25, 14)
        Me.lblTo.TabIndex = 67
        Me.lblTo.Text = "and"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(311, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(171, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Display all non-printed checks for:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Line2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtTill)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cboBank)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtDate)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblTo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel1.Controls.Add(Me._optOrder_0)
        Me.SplitContainer1.Panel1.Controls.Add(Me._optOrder_1)
        Me.SplitContainer1.Panel1.Controls.Add(Me._optOrder_3)
        Me.SplitContainer1.Panel1.Controls.Add(Me._optOrder_2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Command2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblDetail)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblDup)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(659, 513)
        Me.SplitContainer1.SplitterDistance = 101
        Me.SplitContainer1.TabIndex = 81
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(309, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "written between:"
        '
        'cboBank
        '
        Me.cboBank.BackColor = System.Drawing.Color.White
        Me.cboBank.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboBank.DisplayMember = "Name"
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBank.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboBank.Location = New System.Drawing.Point(488, 8)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboBank.Size = New System.Drawing.Size(151, 22)
        Me.cboBank.TabIndex = 4
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.lvChecks)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblMsg)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblGo)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtFind)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblNew)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Command1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Line3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.chkGroup)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblCancel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cmdGroup)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblCount)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblVoid)
        Me.SplitContainer2.Size = New System.Drawing.Size(659, 408)
        Me.SplitContainer2.SplitterDistance = 289
        Me.SplitContainer2.TabIndex = 0
        '
        'frmWriteMCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(659, 513)
        Me.Controls.Add(Me.fraPrintCheck)
        Me.Controls.Add(Me.fraPrintSet)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.picSign)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 20)
        Me.Name = "frmWriteMCheck"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Batch Check Printing"
        CType(Me.picSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPrintCheck.ResumeLayout(False)
        Me.fraPrintCheck.PerformLayout()
        Me.lblCan_Click.ResumeLayout(False)
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPrintSet.ResumeLayout(False)
        Me.fraPrintSet.PerformLayout()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optStyle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
