Partial Class frmQComAuto
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQComAuto))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._TextBox_45 = New System.Windows.Forms.TextBox
        Me.Frame = New System.Windows.Forms.Panel
        Me.ctlLine = New System.Windows.Forms.Label
        Me._Check_16 = New System.Windows.Forms.CheckBox
        Me._Check_12 = New System.Windows.Forms.CheckBox
        Me._Check_8 = New System.Windows.Forms.CheckBox
        Me._Check_3 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me._Check_25 = New System.Windows.Forms.CheckBox
        Me._Check_24 = New System.Windows.Forms.CheckBox
        Me._Check_23 = New System.Windows.Forms.CheckBox
        Me._Check_22 = New System.Windows.Forms.CheckBox
        Me._Check_21 = New System.Windows.Forms.CheckBox
        Me._Check_20 = New System.Windows.Forms.CheckBox
        Me._TextBox_55 = New System.Windows.Forms.TextBox
        Me._Check_19 = New System.Windows.Forms.CheckBox
        Me._Check_18 = New System.Windows.Forms.CheckBox
        Me._TextBox_54 = New System.Windows.Forms.TextBox
        Me._TextBox_53 = New System.Windows.Forms.TextBox
        Me._TextBox_52 = New System.Windows.Forms.TextBox
        Me._TextBox_51 = New System.Windows.Forms.TextBox
        Me._TextBox_50 = New System.Windows.Forms.TextBox
        Me._TextBox_49 = New System.Windows.Forms.TextBox
        Me._Check_17 = New System.Windows.Forms.CheckBox
        Me._Check_15 = New System.Windows.Forms.CheckBox
        Me._Check_14 = New System.Windows.Forms.CheckBox
        Me._TextBox_48 = New System.Windows.Forms.TextBox
        Me._TextBox_47 = New System.Windows.Forms.TextBox
        Me._TextBox_46 = New System.Windows.Forms.TextBox
        Me._TextBox_43 = New System.Windows.Forms.TextBox
        Me._TextBox_42 = New System.Windows.Forms.TextBox
        Me._Check_13 = New System.Windows.Forms.CheckBox
        Me._Check_11 = New System.Windows.Forms.CheckBox
        Me._Check_10 = New System.Windows.Forms.CheckBox
        Me._TextBox_41 = New System.Windows.Forms.TextBox
        Me._TextBox_40 = New System.Windows.Forms.TextBox
        Me._TextBox_39 = New System.Windows.Forms.TextBox
        Me._TextBox_38 = New System.Windows.Forms.TextBox
        Me._TextBox_37 = New System.Windows.Forms.TextBox
        Me._Check_9 = New System.Windows.Forms.CheckBox
        Me._Check_7 = New System.Windows.Forms.CheckBox
        Me._Check_6 = New System.Windows.Forms.CheckBox
        Me._TextBox_7 = New System.Windows.Forms.TextBox
        Me._TextBox_6 = New System.Windows.Forms.TextBox
        Me._TextBox_1 = New System.Windows.Forms.TextBox
        Me._TextBox_2 = New System.Windows.Forms.TextBox
        Me._TextBox_0 = New System.Windows.Forms.TextBox
        Me._TextBox_3 = New System.Windows.Forms.TextBox
        Me._TextBox_4 = New System.Windows.Forms.TextBox
        Me._TextBox_5 = New System.Windows.Forms.TextBox
        Me.chkLogo = New System.Windows.Forms.CheckBox
        Me._TextBox_8 = New System.Windows.Forms.TextBox
        Me._TextBox_9 = New System.Windows.Forms.TextBox
        Me._TextBox_10 = New System.Windows.Forms.TextBox
        Me._TextBox_11 = New System.Windows.Forms.TextBox
        Me._TextBox_12 = New System.Windows.Forms.TextBox
        Me._TextBox_13 = New System.Windows.Forms.TextBox
        Me._TextBox_14 = New System.Windows.Forms.TextBox
        Me._TextBox_15 = New System.Windows.Forms.TextBox
        Me._TextBox_16 = New System.Windows.Forms.TextBox
        Me._TextBox_17 = New System.Windows.Forms.TextBox
        Me._TextBox_18 = New System.Windows.Forms.TextBox
        Me._TextBox_19 = New System.Windows.Forms.TextBox
        Me._TextBox_20 = New System.Windows.Forms.TextBox
        Me._TextBox_21 = New System.Windows.Forms.TextBox
        Me._TextBox_22 = New System.Windows.Forms.TextBox
        Me._TextBox_23 = New System.Windows.Forms.TextBox
        Me._TextBox_24 = New System.Windows.Forms.TextBox
        Me._TextBox_25 = New System.Windows.Forms.TextBox
        Me._TextBox_26 = New System.Windows.Forms.TextBox
        Me._TextBox_27 = New System.Windows.Forms.TextBox
        Me._TextBox_28 = New System.Windows.Forms.TextBox
        Me._TextBox_29 = New System.Windows.Forms.TextBox
        Me._TextBox_30 = New System.Windows.Forms.TextBox
        Me._TextBox_31 = New System.Windows.Forms.TextBox
        Me._TextBox_32 = New System.Windows.Forms.TextBox
        Me._TextBox_33 = New System.Windows.Forms.TextBox
        Me._TextBox_34 = New System.Windows.Forms.TextBox
        Me._TextBox_35 = New System.Windows.Forms.TextBox
        Me._TextBox_36 = New System.Windows.Forms.TextBox
        Me._TextBox_44 = New System.Windows.Forms.TextBox
        Me._Check_0 = New System.Windows.Forms.CheckBox
        Me._Check_1 = New System.Windows.Forms.CheckBox
        Me._Check_2 = New System.Windows.Forms.CheckBox
        Me._Check_4 = New System.Windows.Forms.CheckBox
        Me._Check_5 = New System.Windows.Forms.CheckBox
        Me._Label3_15 = New System.Windows.Forms.Label
        Me._Label3_7 = New System.Windows.Forms.Label
        Me._Label3_6 = New System.Windows.Forms.Label
        Me._Label3_5 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._lblAgency_1 = New System.Windows.Forms.Label
        Me._lblAgency_0 = New System.Windows.Forms.Label
        Me._lblAgency_2 = New System.Windows.Forms.Label
        Me._lblAgency_3 = New System.Windows.Forms.Label
        Me._lblAgency_4 = New System.Windows.Forms.Label
        Me._lblAgency_5 = New System.Windows.Forms.Label
        Me._lblAgency_6 = New System.Windows.Forms.Label
        Me._lblAgency_7 = New System.Windows.Forms.Label
        Me._lblAgency_8 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me.pic = New System.Windows.Forms.PictureBox
        Me._lblText_0 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label3_9 = New System.Windows.Forms.Label
        Me._Label3_10 = New System.Windows.Forms.Label
        Me._Label3_12 = New System.Windows.Forms.Label
        Me._Label3_13 = New System.Windows.Forms.Label
        Me._Label3_14 = New System.Windows.Forms.Label
        Me._Label3_17 = New System.Windows.Forms.Label
        Me._Label3_18 = New System.Windows.Forms.Label
        Me._Label3_8 = New System.Windows.Forms.Label
        Me._Label3_19 = New System.Windows.Forms.Label
        Me._Label3_20 = New System.Windows.Forms.Label
        Me._Label3_21 = New System.Windows.Forms.Label
        Me._Label3_22 = New System.Windows.Forms.Label
        Me._Label3_23 = New System.Windows.Forms.Label
        Me._Label3_24 = New System.Windows.Forms.Label
        Me._Label3_27 = New System.Windows.Forms.Label
        Me._Label3_30 = New System.Windows.Forms.Label
        Me._Label3_32 = New System.Windows.Forms.Label
        Me._Label3_49 = New System.Windows.Forms.Label
        Me._Label3_50 = New System.Windows.Forms.Label
        Me._Label3_11 = New System.Windows.Forms.Label
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.lblAgency = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblText = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.Frame.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_TextBox_45
        '
        Me._TextBox_45.AcceptsReturn = True
        Me._TextBox_45.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._TextBox_45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_45, CType(45, Short))
        Me._TextBox_45.Location = New System.Drawing.Point(516, 1021)
        Me._TextBox_45.MaxLength = 0
        Me._TextBox_45.Name = "_TextBox_45"
        Me._TextBox_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_45.Size = New System.Drawing.Size(159, 20)
        Me._TextBox_45.TabIndex = 81
        Me._TextBox_45.Visible = False
        '
        'Frame
        '
        Me.Frame.AutoScroll = True
        Me.Frame.BackColor = System.Drawing.SystemColors.Window
        Me.Frame.Controls.Add(Me.ctlLine)
        Me.Frame.Controls.Add(Me._Check_16)
        Me.Frame.Controls.Add(Me._Check_12)
        Me.Frame.Controls.Add(Me._Check_8)
        Me.Frame.Controls.Add(Me._Check_3)
        Me.Frame.Controls.Add(Me.CheckBox1)
        Me.Frame.Controls.Add(Me._Check_25)
        Me.Frame.Controls.Add(Me._Check_24)
        Me.Frame.Controls.Add(Me._Check_23)
        Me.Frame.Controls.Add(Me._Check_22)
        Me.Frame.Controls.Add(Me._Check_21)
        Me.Frame.Controls.Add(Me._Check_20)
        Me.Frame.Controls.Add(Me._TextBox_55)
        Me.Frame.Controls.Add(Me._Check_19)
        Me.Frame.Controls.Add(Me._Check_18)
        Me.Frame.Controls.Add(Me._TextBox_54)
        Me.Frame.Controls.Add(Me._TextBox_53)
        Me.Frame.Controls.Add(Me._TextBox_52)
        Me.Frame.Controls.Add(Me._TextBox_51)
        Me.Frame.Controls.Add(Me._TextBox_50)
        Me.Frame.Controls.Add(Me._TextBox_49)
        Me.Frame.Controls.Add(Me._Check_17)
        Me.Frame.Controls.Add(Me._Check_15)
        Me.Frame.Controls.Add(Me._Check_14)
        Me.Frame.Controls.Add(Me._TextBox_48)
        Me.Frame.Controls.Add(Me._TextBox_47)
        Me.Frame.Controls.Add(Me._TextBox_46)
        Me.Frame.Controls.Add(Me._TextBox_43)
        Me.Frame.Controls.Add(Me._TextBox_42)
        Me.Frame.Controls.Add(Me._Check_13)
        Me.Frame.Controls.Add(Me._Check_11)
        Me.Frame.Controls.Add(Me._Check_10)
        Me.Frame.Controls.Add(Me._TextBox_41)
        Me.Frame.Controls.Add(Me._TextBox_40)
        Me.Frame.Controls.Add(Me._TextBox_39)
        Me.Frame.Controls.Add(Me._TextBox_38)
        Me.Frame.Controls.Add(Me._TextBox_37)
        Me.Frame.Controls.Add(Me._Check_9)
        Me.Frame.Controls.Add(Me._Check_7)
        Me.Frame.Controls.Add(Me._Check_6)
        Me.Frame.Controls.Add(Me._TextBox_7)
        Me.Frame.Controls.Add(Me._TextBox_6)
        Me.Frame.Controls.Add(Me._TextBox_1)
        Me.Frame.Controls.Add(Me._TextBox_2)
        Me.Frame.Controls.Add(Me._TextBox_0)
        Me.Frame.Controls.Add(Me._TextBox_3)
        Me.Frame.Controls.Add(Me._TextBox_4)
        Me.Frame.Controls.Add(Me._TextBox_5)
        Me.Frame.Controls.Add(Me.chkLogo)
        Me.Frame.Controls.Add(Me._TextBox_8)
        Me.Frame.Controls.Add(Me._TextBox_9)
        Me.Frame.Controls.Add(Me._TextBox_10)
        Me.Frame.Controls.Add(Me._TextBox_11)
        Me.Frame.Controls.Add(Me._TextBox_12)
        Me.Frame.Controls.Add(Me._TextBox_13)
        Me.Frame.Controls.Add(Me._TextBox_14)
        Me.Frame.Controls.Add(Me._TextBox_15)
        Me.Frame.Controls.Add(Me._TextBox_16)
        Me.Frame.Controls.Add(Me._TextBox_17)
        Me.Frame.Controls.Add(Me._TextBox_18)
        Me.Frame.Controls.Add(Me._TextBox_19)
        Me.Frame.Controls.Add(Me._TextBox_20)
        Me.Frame.Controls.Add(Me._TextBox_21)
        Me.Frame.Controls.Add(Me._TextBox_22)
        Me.Frame.Controls.Add(Me._TextBox_23)
        Me.Frame.Controls.Add(Me._TextBox_24)
        Me.Frame.Controls.Add(Me._TextBox_25)
        Me.Frame.Controls.Add(Me._TextBox_26)
        Me.Frame.Controls.Add(Me._TextBox_27)
        Me.Frame.Controls.Add(Me._TextBox_28)
        Me.Frame.Controls.Add(Me._TextBox_29)
        Me.Frame.Controls.Add(Me._TextBox_30)
        Me.Frame.Controls.Add(Me._TextBox_31)
        Me.Frame.Controls.Add(Me._TextBox_32)
        Me.Frame.Controls.Add(Me._TextBox_33)
        Me.Frame.Controls.Add(Me._TextBox_34)
        Me.Frame.Controls.Add(Me._TextBox_35)
        Me.Frame.Controls.Add(Me._TextBox_36)
        Me.Frame.Controls.Add(Me._TextBox_44)
        Me.Frame.Controls.Add(Me._TextBox_45)
        Me.Frame.Controls.Add(Me._Check_0)
        Me.Frame.Controls.Add(Me._Check_1)
        Me.Frame.Controls.Add(Me._Check_2)
        Me.Frame.Controls.Add(Me._Check_4)
        Me.Frame.Controls.Add(Me._Check_5)
        Me.Frame.Controls.Add(Me._Label3_15)
        Me.Frame.Controls.Add(Me._Label3_7)
        Me.Frame.Controls.Add(Me._Label3_6)
        Me.Frame.Controls.Add(Me._Label3_5)
        Me.Frame.Controls.Add(Me._Label3_4)
        Me.Frame.Controls.Add(Me._Label3_2)
        Me.Frame.Controls.Add(Me._Label3_0)
        Me.Frame.Controls.Add(Me._Label3_3)
        Me.Frame.Controls.Add(Me._lblAgency_1)
        Me.Frame.Controls.Add(Me._lblAgency_0)
        Me.Frame.Controls.Add(Me._lblAgency_2)
        Me.Frame.Controls.Add(Me._lblAgency_3)
        Me.Frame.Controls.Add(Me._lblAgency_4)
        Me.Frame.Controls.Add(Me._lblAgency_5)
        Me.Frame.Controls.Add(Me._lblAgency_6)
        Me.Frame.Controls.Add(Me._lblAgency_7)
        Me.Frame.Controls.Add(Me._lblAgency_8)
        Me.Frame.Controls.Add(Me.label1)
        Me.Frame.Controls.Add(Me._Label2_4)
        Me.Frame.Controls.Add(Me.pic)
        Me.Frame.Controls.Add(Me._lblText_0)
        Me.Frame.Controls.Add(Me._Label3_1)
        Me.Frame.Controls.Add(Me._Label3_9)
        Me.Frame.Controls.Add(Me._Label3_10)
        Me.Frame.Controls.Add(Me._Label3_12)
        Me.Frame.Controls.Add(Me._Label3_13)
        Me.Frame.Controls.Add(Me._Label3_14)
        Me.Frame.Controls.Add(Me._Label3_17)
        Me.Frame.Controls.Add(Me._Label3_18)
        Me.Frame.Controls.Add(Me._Label3_8)
        Me.Frame.Controls.Add(Me._Label3_19)
        Me.Frame.Controls.Add(Me._Label3_20)
        Me.Frame.Controls.Add(Me._Label3_21)
        Me.Frame.Controls.Add(Me._Label3_22)
        Me.Frame.Controls.Add(Me._Label3_23)
        Me.Frame.Controls.Add(Me._Label3_24)
        Me.Frame.Controls.Add(Me._Label3_27)
        Me.Frame.Controls.Add(Me._Label3_30)
        Me.Frame.Controls.Add(Me._Label3_32)
        Me.Frame.Controls.Add(Me._Label3_49)
        Me.Frame.Controls.Add(Me._Label3_50)
        Me.Frame.Controls.Add(Me._Label3_11)
        Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Frame.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame.Location = New System.Drawing.Point(0, 24)
        Me.Frame.Name = "Frame"
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Size = New System.Drawing.Size(792, 978)
        Me.Frame.TabIndex = 80
        Me.Frame.Text = "Frame1"
        '
        'ctlLine
        '
        Me.ctlLine.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.Location = New System.Drawing.Point(25, 106)
        Me.ctlLine.Name = "ctlLine"
        Me.ctlLine.Size = New System.Drawing.Size(680, 1)
        Me.ctlLine.TabIndex = 520
        '
        '_Check_16
        '
        Me._Check_16.BackColor = System.Drawing.Color.White
        Me._Check_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_16, CType(16, Short))
        Me._Check_16.Location = New System.Drawing.Point(238, 726)
        Me._Check_16.Name = "_Check_16"
        Me._Check_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_16.Size = New System.Drawing.Size(32, 21)
        Me._Check_16.TabIndex = 63
        Me._Check_16.Text = "F"
        Me._Check_16.UseVisualStyleBackColor = False
        '
        '_Check_12
        '
        Me._Check_12.BackColor = System.Drawing.Color.White
        Me._Check_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_12, CType(12, Short))
        Me._Check_12.Location = New System.Drawing.Point(238, 702)
        Me._Check_12.Name = "_Check_12"
        Me._Check_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_12.Size = New System.Drawing.Size(32, 21)
        Me._Check_12.TabIndex = 54
        Me._Check_12.Text = "F"
        Me._Check_12.UseVisualStyleBackColor = False
        '
        '_Check_8
        '
        Me._Check_8.BackColor = System.Drawing.Color.White
        Me._Check_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_8, CType(8, Short))
        Me._Check_8.Location = New System.Drawing.Point(238, 679)
        Me._Check_8.Name = "_Check_8"
        Me._Check_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_8.Size = New System.Drawing.Size(32, 21)
        Me._Check_8.TabIndex = 45
        Me._Check_8.Text = "F"
        Me._Check_8.UseVisualStyleBackColor = False
        '
        '_Check_3
        '
        Me._Check_3.BackColor = System.Drawing.Color.White
        Me._Check_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_3, CType(3, Short))
        Me._Check_3.Location = New System.Drawing.Point(238, 656)
        Me._Check_3.Name = "_Check_3"
        Me._Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_3.Size = New System.Drawing.Size(32, 21)
        Me._Check_3.TabIndex = 36
        Me._Check_3.Text = "F"
        Me._Check_3.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Window
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox1.Location = New System.Drawing.Point(443, 926)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(52, 21)
        Me.CheckBox1.TabIndex = 79
        Me.CheckBox1.Text = "No"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        '_Check_25
        '
        Me._Check_25.BackColor = System.Drawing.SystemColors.Window
        Me._Check_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_25, CType(25, Short))
        Me._Check_25.Location = New System.Drawing.Point(658, 928)
        Me._Check_25.Name = "_Check_25"
        Me._Check_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_25.Size = New System.Drawing.Size(52, 21)
        Me._Check_25.TabIndex = 79
        Me._Check_25.Text = "No"
        Me._Check_25.UseVisualStyleBackColor = False
        '
        '_Check_24
        '
        Me._Check_24.BackColor = System.Drawing.SystemColors.Window
        Me._Check_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_24, CType(24, Short))
        Me._Check_24.Location = New System.Drawing.Point(658, 907)
        Me._Check_24.Name = "_Check_24"
        Me._Check_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_24.Size = New System.Drawing.Size(46, 21)
        Me._Check_24.TabIndex = 78
        Me._Check_24.Text = "Yes"
        Me._Check_24.UseVisualStyleBackColor = False
        '
        '_Check_23
        '
        Me._Check_23.BackColor = System.Drawing.SystemColors.Window
        Me._Check_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_23, CType(23, Short))
        Me._Check_23.Location = New System.Drawing.Point(443, 907)
        Me._Check_23.Name = "_Check_23"
        Me._Check_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_23.Size = New System.Drawing.Size(46, 21)
        Me._Check_23.TabIndex = 76
        Me._Check_23.Text = "Yes"
        Me._Check_23.UseVisualStyleBackColor = False
        '
        '_Check_22
        '
        Me._Check_22.BackColor = System.Drawing.SystemColors.Window
        Me._Check_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_22, CType(22, Short))
        Me._Check_22.Location = New System.Drawing.Point(443, 953)
        Me._Check_22.Name = "_Check_22"
        Me._Check_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_22.Size = New System.Drawing.Size(52, 21)
        Me._Check_22.TabIndex = 77
        Me._Check_22.Text = "No"
        Me._Check_22.UseVisualStyleBackColor = False
        Me._Check_22.Visible = False
        '
        '_Check_21
        '
        Me._Check_21.BackColor = System.Drawing.SystemColors.Window
        Me._Check_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_21, CType(21, Short))
        Me._Check_21.Location = New System.Drawing.Point(217, 907)
        Me._Check_21.Name = "_Check_21"
        Me._Check_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_21.Size = New System.Drawing.Size(46, 21)
        Me._Check_21.TabIndex = 74
        Me._Check_21.Text = "Yes"
        Me._Check_21.UseVisualStyleBackColor = False
        '
        '_Check_20
        '
        Me._Check_20.BackColor = System.Drawing.SystemColors.Window
        Me._Check_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_20, CType(20, Short))
        Me._Check_20.Location = New System.Drawing.Point(217, 928)
        Me._Check_20.Name = "_Check_20"
        Me._Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_20.Size = New System.Drawing.Size(52, 21)
        Me._Check_20.TabIndex = 75
        Me._Check_20.Text = "No"
        Me._Check_20.UseVisualStyleBackColor = False
        '
        '_TextBox_55
        '
        Me._TextBox_55.AcceptsReturn = True
        Me._TextBox_55.BackColor = System.Drawing.Color.White
        Me._TextBox_55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_55, CType(55, Short))
        Me._TextBox_55.Location = New System.Drawing.Point(25, 860)
        Me._TextBox_55.MaxLength = 0
        Me._TextBox_55.Multiline = True
        Me._TextBox_55.Name = "_TextBox_55"
        Me._TextBox_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_55.Size = New System.Drawing.Size(689, 46)
        Me._TextBox_55.TabIndex = 73
        '
        '_Check_19
        '
        Me._Check_19.BackColor = System.Drawing.SystemColors.Window
        Me._Check_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_19, CType(19, Short))
        Me._Check_19.Location = New System.Drawing.Point(240, 819)
        Me._Check_19.Name = "_Check_19"
        Me._Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_19.Size = New System.Drawing.Size(46, 21)
        Me._Check_19.TabIndex = 71
        Me._Check_19.Text = "Yes"
        Me._Check_19.UseVisualStyleBackColor = False
        '
        '_Check_18
        '
        Me._Check_18.BackColor = System.Drawing.SystemColors.Window
        Me._Check_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_18, CType(18, Short))
        Me._Check_18.Location = New System.Drawing.Point(296, 819)
        Me._Check_18.Name = "_Check_18"
        Me._Check_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_18.Size = New System.Drawing.Size(52, 21)
        Me._Check_18.TabIndex = 72
        Me._Check_18.Text = "No"
        Me._Check_18.UseVisualStyleBackColor = False
        '
        '_TextBox_54
        '
        Me._TextBox_54.AcceptsReturn = True
        Me._TextBox_54.BackColor = System.Drawing.Color.White
        Me._TextBox_54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_54, CType(54, Short))
        Me._TextBox_54.Location = New System.Drawing.Point(24, 770)
        Me._TextBox_54.MaxLength = 0
        Me._TextBox_54.Multiline = True
        Me._TextBox_54.Name = "_TextBox_54"
        Me._TextBox_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_54.Size = New System.Drawing.Size(689, 46)
        Me._TextBox_54.TabIndex = 70
        '
        '_TextBox_53
        '
        Me._TextBox_53.AcceptsReturn = True
        Me._TextBox_53.BackColor = System.Drawing.Color.White
        Me._TextBox_53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_53, CType(53, Short))
        Me._TextBox_53.Location = New System.Drawing.Point(24, 727)
        Me._TextBox_53.MaxLength = 0
        Me._TextBox_53.Name = "_TextBox_53"
        Me._TextBox_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_53.Size = New System.Drawing.Size(177, 20)
        Me._TextBox_53.TabIndex = 61
        '
        '_TextBox_52
        '
        Me._TextBox_52.AcceptsReturn = True
        Me._TextBox_52.BackColor = System.Drawing.Color.White
        Me._TextBox_52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_52, CType(52, Short))
        Me._TextBox_52.Location = New System.Drawing.Point(360, 728)
        Me._TextBox_52.MaxLength = 0
        Me._TextBox_52.Name = "_TextBox_52"
        Me._TextBox_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_52.Size = New System.Drawing.Size(88, 20)
        Me._TextBox_52.TabIndex = 66
        '
        '_TextBox_51
        '
        Me._TextBox_51.AcceptsReturn = True
        Me._TextBox_51.BackColor = System.Drawing.Color.White
        Me._TextBox_51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_51, CType(51, Short))
        Me._TextBox_51.Location = New System.Drawing.Point(452, 728)
        Me._TextBox_51.MaxLength = 0
        Me._TextBox_51.Name = "_TextBox_51"
        Me._TextBox_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_51.Size = New System.Drawing.Size(60, 20)
        Me._TextBox_51.TabIndex = 67
        '
        '_TextBox_50
        '
        Me._TextBox_50.AcceptsReturn = True
        Me._TextBox_50.BackColor = System.Drawing.Color.White
        Me._TextBox_50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_50, CType(50, Short))
        Me._TextBox_50.Location = New System.Drawing.Point(514, 728)
        Me._TextBox_50.MaxLength = 0
        Me._TextBox_50.Name = "_TextBox_50"
        Me._TextBox_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_50.Size = New System.Drawing.Size(102, 20)
        Me._TextBox_50.TabIndex = 68
        '
        '_TextBox_49
        '
        Me._TextBox_49.AcceptsReturn = True
        Me._TextBox_49.BackColor = System.Drawing.Color.White
        Me._TextBox_49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_49, CType(49, Short))
        Me._TextBox_49.Location = New System.Drawing.Point(619, 728)
        Me._TextBox_49.MaxLength = 11
        Me._TextBox_49.Name = "_TextBox_49"
        Me._TextBox_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_49.Size = New System.Drawing.Size(97, 20)
        Me._TextBox_49.TabIndex = 69
        '
        '_Check_17
        '
        Me._Check_17.BackColor = System.Drawing.Color.White
        Me._Check_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_17, CType(17, Short))
        Me._Check_17.Location = New System.Drawing.Point(205, 726)
        Me._Check_17.Name = "_Check_17"
        Me._Check_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_17.Size = New System.Drawing.Size(34, 21)
        Me._Check_17.TabIndex = 62
        Me._Check_17.Text = "M"
        Me._Check_17.UseVisualStyleBackColor = False
        '
        '_Check_15
        '
        Me._Check_15.BackColor = System.Drawing.Color.White
        Me._Check_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_15, CType(15, Short))
        Me._Check_15.Location = New System.Drawing.Point(285, 726)
        Me._Check_15.Name = "_Check_15"
        Me._Check_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_15.Size = New System.Drawing.Size(32, 21)
        Me._Check_15.TabIndex = 64
        Me._Check_15.Text = "M"
        Me._Check_15.UseVisualStyleBackColor = False
        '
        '_Check_14
        '
        Me._Check_14.BackColor = System.Drawing.Color.White
        Me._Check_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_14, CType(14, Short))
        Me._Check_14.Location = New System.Drawing.Point(317, 726)
        Me._Check_14.Name = "_Check_14"
        Me._Check_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_14.Size = New System.Drawing.Size(35, 21)
        Me._Check_14.TabIndex = 65
        Me._Check_14.Text = "S"
        Me._Check_14.UseVisualStyleBackColor = False
        '
        '_TextBox_48
        '
        Me._TextBox_48.AcceptsReturn = True
        Me._TextBox_48.BackColor = System.Drawing.Color.White
        Me._TextBox_48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_48, CType(48, Short))
        Me._TextBox_48.Location = New System.Drawing.Point(24, 703)
        Me._TextBox_48.MaxLength = 0
        Me._TextBox_48.Name = "_TextBox_48"
        Me._TextBox_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_48.Size = New System.Drawing.Size(177, 20)
        Me._TextBox_48.TabIndex = 52
        '
        '_TextBox_47
        '
        Me._TextBox_47.AcceptsReturn = True
        Me._TextBox_47.BackColor = System.Drawing.Color.White
        Me._TextBox_47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_47, CType(47, Short))
        Me._TextBox_47.Location = New System.Drawing.Point(360, 704)
        Me._TextBox_47.MaxLength = 0
        Me._TextBox_47.Name = "_TextBox_47"
        Me._TextBox_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_47.Size = New System.Drawing.Size(88, 20)
        Me._TextBox_47.TabIndex = 57
        '
        '_TextBox_46
        '
        Me._TextBox_46.AcceptsReturn = True
        Me._TextBox_46.BackColor = System.Drawing.Color.White
        Me._TextBox_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_46, CType(46, Short))
        Me._TextBox_46.Location = New System.Drawing.Point(452, 704)
        Me._TextBox_46.MaxLength = 0
        Me._TextBox_46.Name = "_TextBox_46"
        Me._TextBox_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_46.Size = New System.Drawing.Size(60, 20)
        Me._TextBox_46.TabIndex = 58
        '
        '_TextBox_43
        '
        Me._TextBox_43.AcceptsReturn = True
        Me._TextBox_43.BackColor = System.Drawing.Color.White
        Me._TextBox_43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_43, CType(43, Short))
        Me._TextBox_43.Location = New System.Drawing.Point(514, 704)
        Me._TextBox_43.MaxLength = 0
        Me._TextBox_43.Name = "_TextBox_43"
        Me._TextBox_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_43.Size = New System.Drawing.Size(102, 20)
        Me._TextBox_43.TabIndex = 59
        '
        '_TextBox_42
        '
        Me._TextBox_42.AcceptsReturn = True
        Me._TextBox_42.BackColor = System.Drawing.Color.White
        Me._TextBox_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_42, CType(42, Short))
        Me._TextBox_42.Location = New System.Drawing.Point(619, 704)
        Me._TextBox_42.MaxLength = 11
        Me._TextBox_42.Name = "_TextBox_42"
        Me._TextBox_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_42.Size = New System.Drawing.Size(97, 20)
        Me._TextBox_42.TabIndex = 60
        '
        '_Check_13
        '
        Me._Check_13.BackColor = System.Drawing.Color.White
        Me._Check_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_13, CType(13, Short))
        Me._Check_13.Location = New System.Drawing.Point(205, 702)
        Me._Check_13.Name = "_Check_13"
        Me._Check_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_13.Size = New System.Drawing.Size(34, 21)
        Me._Check_13.TabIndex = 53
        Me._Check_13.Text = "M"
        Me._Check_13.UseVisualStyleBackColor = False
        '
        '_Check_11
        '
        Me._Check_11.BackColor = System.Drawing.Color.White
        Me._Check_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_11, CType(11, Short))
        Me._Check_11.Location = New System.Drawing.Point(285, 702)
        Me._Check_11.Name = "_Check_11"
        Me._Check_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_11.Size = New System.Drawing.Size(32, 21)
        Me._Check_11.TabIndex = 55
        Me._Check_11.Text = "M"
        Me._Check_11.UseVisualStyleBackColor = False
        '
        '_Check_10
        '
        Me._Check_10.BackColor = System.Drawing.Color.White
        Me._Check_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_10, CType(10, Short))
        Me._Check_10.Location = New System.Drawing.Point(317, 702)
        Me._Check_10.Name = "_Check_10"
        Me._Check_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_10.Size = New System.Drawing.Size(35, 21)
        Me._Check_10.TabIndex = 56
        Me._Check_10.Text = "S"
        Me._Check_10.UseVisualStyleBackColor = False
        '
        '_TextBox_41
        '
        Me._TextBox_41.AcceptsReturn = True
        Me._TextBox_41.BackColor = System.Drawing.Color.White
        Me._TextBox_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_41, CType(41, Short))
        Me._TextBox_41.Location = New System.Drawing.Point(24, 680)
        Me._TextBox_41.MaxLength = 0
        Me._TextBox_41.Name = "_TextBox_41"
        Me._TextBox_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_41.Size = New System.Drawing.Size(177, 20)
        Me._TextBox_41.TabIndex = 43
        '
        '_TextBox_40
        '
        Me._TextBox_40.AcceptsReturn = True
        Me._TextBox_40.BackColor = System.Drawing.Color.White
        Me._TextBox_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_40, CType(40, Short))
        Me._TextBox_40.Location = New System.Drawing.Point(360, 681)
        Me._TextBox_40.MaxLength = 0
        Me._TextBox_40.Name = "_TextBox_40"
        Me._TextBox_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_40.Size = New System.Drawing.Size(88, 20)
        Me._TextBox_40.TabIndex = 48
        '
        '_TextBox_39
        '
        Me._TextBox_39.AcceptsReturn = True
        Me._TextBox_39.BackColor = System.Drawing.Color.White
        Me._TextBox_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_39, CType(39, Short))
        Me._TextBox_39.Location = New System.Drawing.Point(452, 681)
        Me._TextBox_39.MaxLength = 0
        Me._TextBox_39.Name = "_TextBox_39"
        Me._TextBox_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_39.Size = New System.Drawing.Size(60, 20)
        Me._TextBox_39.TabIndex = 49
        '
        '_TextBox_38
        '
        Me._TextBox_38.AcceptsReturn = True
        Me._TextBox_38.BackColor = System.Drawing.Color.White
        Me._TextBox_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_38, CType(38, Short))
        Me._TextBox_38.Location = New System.Drawing.Point(514, 681)
        Me._TextBox_38.MaxLength = 0
        Me._TextBox_38.Name = "_TextBox_38"
        Me._TextBox_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_38.Size = New System.Drawing.Size(102, 20)
        Me._TextBox_38.TabIndex = 50
        '
        '_TextBox_37
        '
        Me._TextBox_37.AcceptsReturn = True
        Me._TextBox_37.BackColor = System.Drawing.Color.White
        Me._TextBox_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_37, CType(37, Short))
        Me._TextBox_37.Location = New System.Drawing.Point(619, 681)
        Me._TextBox_37.MaxLength = 11
        Me._TextBox_37.Name = "_TextBox_37"
        Me._TextBox_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_37.Size = New System.Drawing.Size(97, 20)
        Me._TextBox_37.TabIndex = 51
        '
        '_Check_9
        '
        Me._Check_9.BackColor = System.Drawing.Color.White
        Me._Check_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_9, CType(9, Short))
        Me._Check_9.Location = New System.Drawing.Point(205, 679)
        Me._Check_9.Name = "_Check_9"
        Me._Check_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_9.Size = New System.Drawing.Size(34, 21)
        Me._Check_9.TabIndex = 44
        Me._Check_9.Text = "M"
        Me._Check_9.UseVisualStyleBackColor = False
        '
        '_Check_7
        '
        Me._Check_7.BackColor = System.Drawing.Color.White
        Me._Check_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_7, CType(7, Short))
        Me._Check_7.Location = New System.Drawing.Point(285, 679)
        Me._Check_7.Name = "_Check_7"
        Me._Check_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_7.Size = New System.Drawing.Size(32, 21)
        Me._Check_7.TabIndex = 46
        Me._Check_7.Text = "M"
        Me._Check_7.UseVisualStyleBackColor = False
        '
        '_Check_6
        '
        Me._Check_6.BackColor = System.Drawing.Color.White
        Me._Check_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_6, CType(6, Short))
        Me._Check_6.Location = New System.Drawing.Point(317, 679)
        Me._Check_6.Name = "_Check_6"
        Me._Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_6.Size = New System.Drawing.Size(35, 21)
        Me._Check_6.TabIndex = 47
        Me._Check_6.Text = "S"
        Me._Check_6.UseVisualStyleBackColor = False
        '
        '_TextBox_7
        '
        Me._TextBox_7.AcceptsReturn = True
        Me._TextBox_7.BackColor = System.Drawing.Color.White
        Me._TextBox_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_7, CType(7, Short))
        Me._TextBox_7.Location = New System.Drawing.Point(424, 331)
        Me._TextBox_7.MaxLength = 0
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(260, 20)
        Me._TextBox_7.TabIndex = 7
        '
        '_TextBox_6
        '
        Me._TextBox_6.AcceptsReturn = True
        Me._TextBox_6.BackColor = System.Drawing.Color.White
        Me._TextBox_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_6, CType(6, Short))
        Me._TextBox_6.Location = New System.Drawing.Point(155, 331)
        Me._TextBox_6.MaxLength = 0
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(141, 20)
        Me._TextBox_6.TabIndex = 6
        '
        '_TextBox_1
        '
        Me._TextBox_1.AcceptsReturn = True
        Me._TextBox_1.BackColor = System.Drawing.Color.White
        Me._TextBox_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_1, CType(1, Short))
        Me._TextBox_1.Location = New System.Drawing.Point(454, 162)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(231, 20)
        Me._TextBox_1.TabIndex = 1
        '
        '_TextBox_2
        '
        Me._TextBox_2.AcceptsReturn = True
        Me._TextBox_2.BackColor = System.Drawing.Color.White
        Me._TextBox_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_2, CType(2, Short))
        Me._TextBox_2.Location = New System.Drawing.Point(118, 189)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(567, 20)
        Me._TextBox_2.TabIndex = 2
        '
        '_TextBox_0
        '
        Me._TextBox_0.AcceptsReturn = True
        Me._TextBox_0.BackColor = System.Drawing.Color.White
        Me._TextBox_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_0, CType(0, Short))
        Me._TextBox_0.Location = New System.Drawing.Point(118, 164)
        Me._TextBox_0.MaxLength = 0
        Me._TextBox_0.Name = "_TextBox_0"
        Me._TextBox_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_0.Size = New System.Drawing.Size(227, 20)
        Me._TextBox_0.TabIndex = 0
        '
        '_TextBox_3
        '
        Me._TextBox_3.AcceptsReturn = True
        Me._TextBox_3.BackColor = System.Drawing.Color.White
        Me._TextBox_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_3, CType(3, Short))
        Me._TextBox_3.Location = New System.Drawing.Point(118, 212)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(566, 20)
        Me._TextBox_3.TabIndex = 3
        '
        '_TextBox_4
        '
        Me._TextBox_4.AcceptsReturn = True
        Me._TextBox_4.BackColor = System.Drawing.Color.White
        Me._TextBox_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_4, CType(4, Short))
        Me._TextBox_4.Location = New System.Drawing.Point(118, 235)
        Me._TextBox_4.MaxLength = 0
        Me._TextBox_4.Multiline = True
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(567, 46)
        Me._TextBox_4.TabIndex = 4
        '
        '_TextBox_5
        '
        Me._TextBox_5.AcceptsReturn = True
        Me._TextBox_5.BackColor = System.Drawing.Color.White
        Me._TextBox_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_5, CType(5, Short))
        Me._TextBox_5.Location = New System.Drawing.Point(132, 285)
        Me._TextBox_5.MaxLength = 0
        Me._TextBox_5.Multiline = True
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(553, 44)
        Me._TextBox_5.TabIndex = 5
        '
        'chkLogo
        '
        Me.chkLogo.BackColor = System.Drawing.Color.White
        Me.chkLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLogo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLogo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLogo.Location = New System.Drawing.Point(9, 70)
        Me.chkLogo.Name = "chkLogo"
        Me.chkLogo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLogo.Size = New System.Drawing.Size(57, 33)
        Me.chkLogo.TabIndex = 83
        Me.chkLogo.Text = "Use Logo"
        Me.chkLogo.UseVisualStyleBackColor = False
        '
        '_TextBox_8
        '
        Me._TextBox_8.AcceptsReturn = True
        Me._TextBox_8.BackColor = System.Drawing.Color.White
        Me._TextBox_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_8, CType(8, Short))
        Me._TextBox_8.Location = New System.Drawing.Point(417, 356)
        Me._TextBox_8.MaxLength = 0
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_8.Size = New System.Drawing.Size(266, 20)
        Me._TextBox_8.TabIndex = 8
        '
        '_TextBox_9
        '
        Me._TextBox_9.AcceptsReturn = True
        Me._TextBox_9.BackColor = System.Drawing.Color.White
        Me._TextBox_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_9, CType(9, Short))
        Me._TextBox_9.Location = New System.Drawing.Point(230, 380)
        Me._TextBox_9.MaxLength = 0
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(453, 20)
        Me._TextBox_9.TabIndex = 9
        '
        '_TextBox_10
        '
        Me._TextBox_10.AcceptsReturn = True
        Me._TextBox_10.BackColor = System.Drawing.Color.White
        Me._TextBox_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_10, CType(10, Short))
        Me._TextBox_10.Location = New System.Drawing.Point(463, 403)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(220, 20)
        Me._TextBox_10.TabIndex = 12
        '
        '_TextBox_11
        '
        Me._TextBox_11.AcceptsReturn = True
        Me._TextBox_11.BackColor = System.Drawing.Color.White
        Me._TextBox_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_11, CType(11, Short))
        Me._TextBox_11.Location = New System.Drawing.Point(463, 427)
        Me._TextBox_11.MaxLength = 0
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_11.Size = New System.Drawing.Size(220, 20)
        Me._TextBox_11.TabIndex = 13
        '
        '_TextBox_12
        '
        Me._TextBox_12.AcceptsReturn = True
        Me._TextBox_12.BackColor = System.Drawing.Color.White
        Me._TextBox_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_12, CType(12, Short))
        Me._TextBox_12.Location = New System.Drawing.Point(196, 438)
        Me._TextBox_12.MaxLength = 0
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_12.Size = New System.Drawing.Size(139, 20)
        Me._TextBox_12.TabIndex = 14
        '
        '_TextBox_13
        '
        Me._TextBox_13.AcceptsReturn = True
        Me._TextBox_13.BackColor = System.Drawing.Color.White
        Me._TextBox_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_13, CType(13, Short))
        Me._TextBox_13.Location = New System.Drawing.Point(159, 462)
        Me._TextBox_13.MaxLength = 0
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(178, 20)
        Me._TextBox_13.TabIndex = 15
        '
        '_TextBox_14
        '
        Me._TextBox_14.AcceptsReturn = True
        Me._TextBox_14.BackColor = System.Drawing.Color.White
        Me._TextBox_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_14, CType(14, Short))
        Me._TextBox_14.Location = New System.Drawing.Point(375, 462)
        Me._TextBox_14.MaxLength = 0
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_14.Size = New System.Drawing.Size(133, 20)
        Me._TextBox_14.TabIndex = 16
        '
        '_TextBox_15
        '
        Me._TextBox_15.AcceptsReturn = True
        Me._TextBox_15.BackColor = System.Drawing.Color.White
        Me._TextBox_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_15, CType(15, Short))
        Me._TextBox_15.Location = New System.Drawing.Point(541, 461)
        Me._TextBox_15.MaxLength = 0
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_15.Size = New System.Drawing.Size(142, 20)
        Me._TextBox_15.TabIndex = 17
        '
        '_TextBox_16
        '
        Me._TextBox_16.AcceptsReturn = True
        Me._TextBox_16.BackColor = System.Drawing.Color.White
        Me._TextBox_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_16, CType(16, Short))
        Me._TextBox_16.Location = New System.Drawing.Point(27, 528)
        Me._TextBox_16.MaxLength = 0
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_16.Size = New System.Drawing.Size(199, 20)
        Me._TextBox_16.TabIndex = 18
        '
        '_TextBox_17
        '
        Me._TextBox_17.AcceptsReturn = True
        Me._TextBox_17.BackColor = System.Drawing.Color.White
        Me._TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_17, CType(17, Short))
        Me._TextBox_17.Location = New System.Drawing.Point(234, 528)
        Me._TextBox_17.MaxLength = 0
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_17.Size = New System.Drawing.Size(115, 20)
        Me._TextBox_17.TabIndex = 19
        '
        '_TextBox_18
        '
        Me._TextBox_18.AcceptsReturn = True
        Me._TextBox_18.BackColor = System.Drawing.Color.White
        Me._TextBox_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_18, CType(18, Short))
        Me._TextBox_18.Location = New System.Drawing.Point(358, 528)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(211, 20)
        Me._TextBox_18.TabIndex = 20
        '
        '_TextBox_19
        '
        Me._TextBox_19.AcceptsReturn = True
        Me._TextBox_19.BackColor = System.Drawing.Color.White
        Me._TextBox_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_19, CType(19, Short))
        Me._TextBox_19.Location = New System.Drawing.Point(578, 528)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(107, 20)
        Me._TextBox_19.TabIndex = 21
        '
        '_TextBox_20
        '
        Me._TextBox_20.AcceptsReturn = True
        Me._TextBox_20.BackColor = System.Drawing.Color.White
        Me._TextBox_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_20, CType(20, Short))
        Me._TextBox_20.Location = New System.Drawing.Point(27, 551)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(199, 20)
        Me._TextBox_20.TabIndex = 22
        '
        '_TextBox_21
        '
        Me._TextBox_21.AcceptsReturn = True
        Me._TextBox_21.BackColor = System.Drawing.Color.White
        Me._TextBox_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_21, CType(21, Short))
        Me._TextBox_21.Location = New System.Drawing.Point(234, 551)
        Me._TextBox_21.MaxLength = 0
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_21.Size = New System.Drawing.Size(115, 20)
        Me._TextBox_21.TabIndex = 23
        '
        '_TextBox_22
        '
        Me._TextBox_22.AcceptsReturn = True
        Me._TextBox_22.BackColor = System.Drawing.Color.White
        Me._TextBox_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_22, CType(22, Short))
        Me._TextBox_22.Location = New System.Drawing.Point(358, 551)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(211, 20)
        Me._TextBox_22.TabIndex = 24
        '
        '_TextBox_23
        '
        Me._TextBox_23.AcceptsReturn = True
        Me._TextBox_23.BackColor = System.Drawing.Color.White
        Me._TextBox_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_23, CType(23, Short))
        Me._TextBox_23.Location = New System.Drawing.Point(578, 551)
        Me._TextBox_23.MaxLength = 0
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_23.Size = New System.Drawing.Size(106, 20)
        Me._TextBox_23.TabIndex = 25
        '
        '_TextBox_24
        '
        Me._TextBox_24.AcceptsReturn = True
        Me._TextBox_24.BackColor = System.Drawing.Color.White
        Me._TextBox_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_24, CType(24, Short))
        Me._TextBox_24.Location = New System.Drawing.Point(27, 574)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_24.Size = New System.Drawing.Size(199, 20)
        Me._TextBox_24.TabIndex = 26
        '
        '_TextBox_25
        '
        Me._TextBox_25.AcceptsReturn = True
        Me._TextBox_25.BackColor = System.Drawing.Color.White
        Me._TextBox_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_25, CType(25, Short))
        Me._TextBox_25.Location = New System.Drawing.Point(234, 574)
        Me._TextBox_25.MaxLength = 0
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_25.Size = New System.Drawing.Size(114, 20)
        Me._TextBox_25.TabIndex = 27
        '
        '_TextBox_26
        '
        Me._TextBox_26.AcceptsReturn = True
        Me._TextBox_26.BackColor = System.Drawing.Color.White
        Me._TextBox_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_26, CType(26, Short))
        Me._TextBox_26.Location = New System.Drawing.Point(358, 574)
        Me._TextBox_26.MaxLength = 0
        Me._TextBox_26.Name = "_TextBox_26"
        Me._TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_26.Size = New System.Drawing.Size(211, 20)
        Me._TextBox_26.TabIndex = 28
        '
        '_TextBox_27
        '
        Me._TextBox_27.AcceptsReturn = True
        Me._TextBox_27.BackColor = System.Drawing.Color.White
        Me._TextBox_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_27, CType(27, Short))
        Me._TextBox_27.Location = New System.Drawing.Point(578, 574)
        Me._TextBox_27.MaxLength = 0
        Me._TextBox_27.Name = "_TextBox_27"
        Me._TextBox_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_27.Size = New System.Drawing.Size(106, 20)
        Me._TextBox_27.TabIndex = 29
        '
        '_TextBox_28
        '
        Me._TextBox_28.AcceptsReturn = True
        Me._TextBox_28.BackColor = System.Drawing.Color.White
        Me._TextBox_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_28, CType(28, Short))
        Me._TextBox_28.Location = New System.Drawing.Point(27, 597)
        Me._TextBox_28.MaxLength = 0
        Me._TextBox_28.Name = "_TextBox_28"
        Me._TextBox_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_28.Size = New System.Drawing.Size(199, 20)
        Me._TextBox_28.TabIndex = 30
        '
        '_TextBox_29
        '
        Me._TextBox_29.AcceptsReturn = True
        Me._TextBox_29.BackColor = System.Drawing.Color.White
        Me._TextBox_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_29, CType(29, Short))
        Me._TextBox_29.Location = New System.Drawing.Point(233, 597)
        Me._TextBox_29.MaxLength = 0
        Me._TextBox_29.Name = "_TextBox_29"
        Me._TextBox_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_29.Size = New System.Drawing.Size(115, 20)
        Me._TextBox_29.TabIndex = 31
        '
        '_TextBox_30
        '
        Me._TextBox_30.AcceptsReturn = True
        Me._TextBox_30.BackColor = System.Drawing.Color.White
        Me._TextBox_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_30, CType(30, Short))
        Me._TextBox_30.Location = New System.Drawing.Point(358, 597)
        Me._TextBox_30.MaxLength = 0
        Me._TextBox_30.Name = "_TextBox_30"
        Me._TextBox_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_30.Size = New System.Drawing.Size(211, 20)
        Me._TextBox_30.TabIndex = 32
        '
        '_TextBox_31
        '
        Me._TextBox_31.AcceptsReturn = True
        Me._TextBox_31.BackColor = System.Drawing.Color.White
        Me._TextBox_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_31, CType(31, Short))
        Me._TextBox_31.Location = New System.Drawing.Point(578, 598)
        Me._TextBox_31.MaxLength = 0
        Me._TextBox_31.Name = "_TextBox_31"
        Me._TextBox_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_31.Size = New System.Drawing.Size(106, 20)
        Me._TextBox_31.TabIndex = 33
        '
        '_TextBox_32
        '
        Me._TextBox_32.AcceptsReturn = True
        Me._TextBox_32.BackColor = System.Drawing.Color.White
        Me._TextBox_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_32, CType(32, Short))
        Me._TextBox_32.Location = New System.Drawing.Point(24, 657)
        Me._TextBox_32.MaxLength = 0
        Me._TextBox_32.Name = "_TextBox_32"
        Me._TextBox_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_32.Size = New System.Drawing.Size(177, 20)
        Me._TextBox_32.TabIndex = 34
        '
        '_TextBox_33
        '
        Me._TextBox_33.AcceptsReturn = True
        Me._TextBox_33.BackColor = System.Drawing.Color.White
        Me._TextBox_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_33, CType(33, Short))
        Me._TextBox_33.Location = New System.Drawing.Point(360, 658)
        Me._TextBox_33.MaxLength = 0
        Me._TextBox_33.Name = "_TextBox_33"
        Me._TextBox_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_33.Size = New System.Drawing.Size(88, 20)
        Me._TextBox_33.TabIndex = 39
        '
        '_TextBox_34
        '
        Me._TextBox_34.AcceptsReturn = True
        Me._TextBox_34.BackColor = System.Drawing.Color.White
        Me._TextBox_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_34, CType(34, Short))
        Me._TextBox_34.Location = New System.Drawing.Point(452, 658)
        Me._TextBox_34.MaxLength = 0
        Me._TextBox_34.Name = "_TextBox_34"
        Me._TextBox_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_34.Size = New System.Drawing.Size(60, 20)
        Me._TextBox_34.TabIndex = 40
        '
        '_TextBox_35
        '
        Me._TextBox_35.AcceptsReturn = True
        Me._TextBox_35.BackColor = System.Drawing.Color.White
        Me._TextBox_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_35, CType(35, Short))
        Me._TextBox_35.Location = New System.Drawing.Point(514, 658)
        Me._TextBox_35.MaxLength = 0
        Me._TextBox_35.Name = "_TextBox_35"
        Me._TextBox_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_35.Size = New System.Drawing.Size(102, 20)
        Me._TextBox_35.TabIndex = 41
        '
        '_TextBox_36
        '
        Me._TextBox_36.AcceptsReturn = True
        Me._TextBox_36.BackColor = System.Drawing.Color.White
        Me._TextBox_36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_36, CType(36, Short))
        Me._TextBox_36.Location = New System.Drawing.Point(619, 658)
        Me._TextBox_36.MaxLength = 11
        Me._TextBox_36.Name = "_TextBox_36"
        Me._TextBox_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_36.Size = New System.Drawing.Size(97, 20)
        Me._TextBox_36.TabIndex = 42
        '
        '_TextBox_44
        '
        Me._TextBox_44.AcceptsReturn = True
        Me._TextBox_44.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._TextBox_44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_44, CType(44, Short))
        Me._TextBox_44.Location = New System.Drawing.Point(491, 795)
        Me._TextBox_44.MaxLength = 0
        Me._TextBox_44.Name = "_TextBox_44"
        Me._TextBox_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_44.Size = New System.Drawing.Size(159, 20)
        Me._TextBox_44.TabIndex = 82
        Me._TextBox_44.Visible = False
        '
        '_Check_0
        '
        Me._Check_0.BackColor = System.Drawing.Color.White
        Me._Check_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_0, CType(0, Short))
        Me._Check_0.Location = New System.Drawing.Point(244, 404)
        Me._Check_0.Name = "_Check_0"
        Me._Check_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_0.Size = New System.Drawing.Size(46, 21)
        Me._Check_0.TabIndex = 10
        Me._Check_0.Text = "Yes"
        Me._Check_0.UseVisualStyleBackColor = False
        '
        '_Check_1
        '
        Me._Check_1.BackColor = System.Drawing.Color.White
        Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_1, CType(1, Short))
        Me._Check_1.Location = New System.Drawing.Point(300, 404)
        Me._Check_1.Name = "_Check_1"
        Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_1.Size = New System.Drawing.Size(52, 21)
        Me._Check_1.TabIndex = 11
        Me._Check_1.Text = "No"
        Me._Check_1.UseVisualStyleBackColor = False
        '
        '_Check_2
        '
        Me._Check_2.BackColor = System.Drawing.Color.White
        Me._Check_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_2, CType(2, Short))
        Me._Check_2.Location = New System.Drawing.Point(205, 656)
        Me._Check_2.Name = "_Check_2"
        Me._Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_2.Size = New System.Drawing.Size(34, 21)
        Me._Check_2.TabIndex = 35
        Me._Check_2.Text = "M"
        Me._Check_2.UseVisualStyleBackColor = False
        '
        '_Check_4
        '
        Me._Check_4.BackColor = System.Drawing.Color.White
        Me._Check_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_4, CType(4, Short))
        Me._Check_4.Location = New System.Drawing.Point(285, 656)
        Me._Check_4.Name = "_Check_4"
        Me._Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_4.Size = New System.Drawing.Size(32, 21)
        Me._Check_4.TabIndex = 37
        Me._Check_4.Text = "M"
        Me._Check_4.UseVisualStyleBackColor = False
        '
        '_Check_5
        '
        Me._Check_5.BackColor = System.Drawing.Color.White
        Me._Check_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_5, CType(5, Short))
        Me._Check_5.Location = New System.Drawing.Point(317, 656)
        Me._Check_5.Name = "_Check_5"
        Me._Check_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_5.Size = New System.Drawing.Size(35, 21)
        Me._Check_5.TabIndex = 38
        Me._Check_5.Text = "S"
        Me._Check_5.UseVisualStyleBackColor = False
        '
        '_Label3_15
        '
        Me._Label3_15.BackColor = System.Drawing.Color.White
        Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
        Me._Label3_15.Location = New System.Drawing.Point(511, 919)
        Me._Label3_15.Name = "_Label3_15"
        Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_15.Size = New System.Drawing.Size(140, 31)
        Me._Label3_15.TabIndex = 124
        Me._Label3_15.Text = "Is trailer kept locked at all times?"
        '
        '_Label3_7
        '
        Me._Label3_7.BackColor = System.Drawing.Color.White
        Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
        Me._Label3_7.Location = New System.Drawing.Point(24, 845)
        Me._Label3_7.Name = "_Label3_7"
        Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_7.Size = New System.Drawing.Size(589, 17)
        Me._Label3_7.TabIndex = 122
        Me._Label3_7.Text = "If Yes, Describe in Detail and Percentage of each type of Cargo carried:"
        '
        '_Label3_6
        '
        Me._Label3_6.BackColor = System.Drawing.Color.White
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        Me._Label3_6.Location = New System.Drawing.Point(25, 819)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(204, 17)
        Me._Label3_6.TabIndex = 121
        Me._Label3_6.Text = "Is Cargo Insurance needed?"
        '
        '_Label3_5
        '
        Me._Label3_5.BackColor = System.Drawing.Color.White
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(31, 333)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(129, 17)
        Me._Label3_5.TabIndex = 120
        Me._Label3_5.Text = "Radius of Operation:"
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.Color.White
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(65, 118)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(641, 25)
        Me._Label3_4.TabIndex = 119
        Me._Label3_4.Text = "Commercial Auto or Cargo"
        Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.Color.White
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(34, 212)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(73, 17)
        Me._Label3_2.TabIndex = 118
        Me._Label3_2.Text = "Address:"
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.White
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(35, 190)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(73, 17)
        Me._Label3_0.TabIndex = 117
        Me._Label3_0.Text = "Name:"
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.Color.White
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(34, 164)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(145, 17)
        Me._Label3_3.TabIndex = 116
        Me._Label3_3.Text = "Quote Date:"
        '
        '_lblAgency_1
        '
        Me._lblAgency_1.BackColor = System.Drawing.Color.White
        Me._lblAgency_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_1, CType(1, Short))
        Me._lblAgency_1.Location = New System.Drawing.Point(73, 38)
        Me._lblAgency_1.Name = "_lblAgency_1"
        Me._lblAgency_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_1.Size = New System.Drawing.Size(321, 17)
        Me._lblAgency_1.TabIndex = 115
        '
        '_lblAgency_0
        '
        Me._lblAgency_0.BackColor = System.Drawing.Color.White
        Me._lblAgency_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_0.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_0, CType(0, Short))
        Me._lblAgency_0.Location = New System.Drawing.Point(73, 6)
        Me._lblAgency_0.Name = "_lblAgency_0"
        Me._lblAgency_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_0.Size = New System.Drawing.Size(435, 33)
        Me._lblAgency_0.TabIndex = 114
        Me._lblAgency_0.Text = "Insurance Agency"
        '
        '_lblAgency_2
        '
        Me._lblAgency_2.BackColor = System.Drawing.Color.White
        Me._lblAgency_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_2, CType(2, Short))
        Me._lblAgency_2.Location = New System.Drawing.Point(369, 38)
        Me._lblAgency_2.Name = "_lblAgency_2"
        Me._lblAgency_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_2.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_2.TabIndex = 113
        Me._lblAgency_2.Text = "Line2"
        Me._lblAgency_2.Visible = False
        '
        '_lblAgency_3
        '
        Me._lblAgency_3.BackColor = System.Drawing.Color.White
        Me._lblAgency_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_3, CType(3, Short))
        Me._lblAgency_3.Location = New System.Drawing.Point(73, 54)
        Me._lblAgency_3.Name = "_lblAgency_3"
        Me._lblAgency_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_3.Size = New System.Drawing.Size(73, 17)
        Me._lblAgency_3.TabIndex = 112
        '
        '_lblAgency_4
        '
        Me._lblAgency_4.BackColor = System.Drawing.Color.White
        Me._lblAgency_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_4, CType(4, Short))
        Me._lblAgency_4.Location = New System.Drawing.Point(529, 22)
        Me._lblAgency_4.Name = "_lblAgency_4"
        Me._lblAgency_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_4.Size = New System.Drawing.Size(33, 17)
        Me._lblAgency_4.TabIndex = 111
        '
        '_lblAgency_5
        '
        Me._lblAgency_5.BackColor = System.Drawing.Color.White
        Me._lblAgency_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_5, CType(5, Short))
        Me._lblAgency_5.Location = New System.Drawing.Point(569, 22)
        Me._lblAgency_5.Name = "_lblAgency_5"
        Me._lblAgency_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_5.Size = New System.Drawing.Size(81, 17)
        Me._lblAgency_5.TabIndex = 110
        '
        '_lblAgency_6
        '
        Me._lblAgency_6.BackColor = System.Drawing.Color.White
        Me._lblAgency_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_6, CType(6, Short))
        Me._lblAgency_6.Location = New System.Drawing.Point(129, 78)
        Me._lblAgency_6.Name = "_lblAgency_6"
        Me._lblAgency_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_6.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_6.TabIndex = 109
        '
        '_lblAgency_7
        '
        Me._lblAgency_7.BackColor = System.Drawing.Color.White
        Me._lblAgency_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_7, CType(7, Short))
        Me._lblAgency_7.Location = New System.Drawing.Point(505, 78)
        Me._lblAgency_7.Name = "_lblAgency_7"
        Me._lblAgency_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_7.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_7.TabIndex = 108
        Me._lblAgency_7.Text = "Ph2"
        Me._lblAgency_7.Visible = False
        '
        '_lblAgency_8
        '
        Me._lblAgency_8.BackColor = System.Drawing.Color.White
        Me._lblAgency_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_8, CType(8, Short))
        Me._lblAgency_8.Location = New System.Drawing.Point(313, 78)
        Me._lblAgency_8.Name = "_lblAgency_8"
        Me._lblAgency_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_8.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_8.TabIndex = 107
        '
        'label1
        '
        Me.label1.BackColor = System.Drawing.Color.White
        Me.label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label1.Location = New System.Drawing.Point(73, 78)
        Me.label1.Name = "label1"
        Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label1.Size = New System.Drawing.Size(49, 17)
        Me.label1.TabIndex = 106
        Me.label1.Text = "Phone:"
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.White
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(257, 78)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(41, 17)
        Me._Label2_4.TabIndex = 105
        Me._Label2_4.Text = "Fax:"
        '
        'pic
        '
        Me.pic.Cursor = System.Windows.Forms.Cursors.Default
        Me.pic.Location = New System.Drawing.Point(1, 6)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(65, 65)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 126
        Me.pic.TabStop = False
        '
        '_lblText_0
        '
        Me._lblText_0.BackColor = System.Drawing.Color.White
        Me._lblText_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblText_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblText_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblText.SetIndex(Me._lblText_0, CType(0, Short))
        Me._lblText_0.Location = New System.Drawing.Point(0, 0)
        Me._lblText_0.Name = "_lblText_0"
        Me._lblText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblText_0.Size = New System.Drawing.Size(67, 17)
        Me._lblText_0.TabIndex = 104
        Me._lblText_0.Visible = False
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.Color.White
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(372, 162)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(85, 17)
        Me._Label3_1.TabIndex = 103
        Me._Label3_1.Text = "Telephone#: "
        '
        '_Label3_9
        '
        Me._Label3_9.BackColor = System.Drawing.Color.White
        Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
        Me._Label3_9.Location = New System.Drawing.Point(33, 236)
        Me._Label3_9.Name = "_Label3_9"
        Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_9.Size = New System.Drawing.Size(88, 39)
        Me._Label3_9.TabIndex = 102
        Me._Label3_9.Text = "Describe Business"
        '
        '_Label3_10
        '
        Me._Label3_10.BackColor = System.Drawing.Color.White
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
        Me._Label3_10.Location = New System.Drawing.Point(32, 286)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.Size = New System.Drawing.Size(100, 34)
        Me._Label3_10.TabIndex = 101
        Me._Label3_10.Text = "Describe use of each vehicle"
        '
        '_Label3_12
        '
        Me._Label3_12.BackColor = System.Drawing.Color.White
        Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
        Me._Label3_12.Location = New System.Drawing.Point(308, 334)
        Me._Label3_12.Name = "_Label3_12"
        Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_12.Size = New System.Drawing.Size(145, 17)
        Me._Label3_12.TabIndex = 100
        Me._Label3_12.Text = "All states driven to:"
        '
        '_Label3_13
        '
        Me._Label3_13.BackColor = System.Drawing.Color.White
        Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
        Me._Label3_13.Location = New System.Drawing.Point(29, 357)
        Me._Label3_13.Name = "_Label3_13"
        Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_13.Size = New System.Drawing.Size(384, 17)
        Me._Label3_13.TabIndex = 99
        Me._Label3_13.Text = "Is owner operated for hire OR are they contracted to 1 company?"
        '
        '_Label3_14
        '
        Me._Label3_14.BackColor = System.Drawing.Color.White
        Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
        Me._Label3_14.Location = New System.Drawing.Point(30, 381)
        Me._Label3_14.Name = "_Label3_14"
        Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_14.Size = New System.Drawing.Size(199, 17)
        Me._Label3_14.TabIndex = 98
        Me._Label3_14.Text = "If Contracted, Name of Company:"
        '
        '_Label3_17
        '
        Me._Label3_17.BackColor = System.Drawing.Color.White
        Me._Label3_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_17, CType(17, Short))
        Me._Label3_17.Location = New System.Drawing.Point(29, 404)
        Me._Label3_17.Name = "_Label3_17"
        Me._Label3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_17.Size = New System.Drawing.Size(204, 17)
        Me._Label3_17.TabIndex = 97
        Me._Label3_17.Text = "Is there Comm. Cov. in force now?"
        '
        '_Label3_18
        '
        Me._Label3_18.BackColor = System.Drawing.Color.White
        Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
        Me._Label3_18.Location = New System.Drawing.Point(355, 405)
        Me._Label3_18.Name = "_Label3_18"
        Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_18.Size = New System.Drawing.Size(172, 17)
        Me._Label3_18.TabIndex = 96
        Me._Label3_18.Text = "If Yes, Eff. Date:"
        '
        '_Label3_8
        '
        Me._Label3_8.BackColor = System.Drawing.Color.White
        Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
        Me._Label3_8.Location = New System.Drawing.Point(394, 428)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_8.Size = New System.Drawing.Size(133, 17)
        Me._Label3_8.TabIndex = 95
        Me._Label3_8.Text = "Exp. Date:"
        '
        '_Label3_19
        '
        Me._Label3_19.BackColor = System.Drawing.Color.White
        Me._Label3_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_19, CType(19, Short))
        Me._Label3_19.Location = New System.Drawing.Point(28, 464)
        Me._Label3_19.Name = "_Label3_19"
        Me._Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_19.Size = New System.Drawing.Size(145, 17)
        Me._Label3_19.TabIndex = 94
        Me._Label3_19.Text = "Liability Limit needed:"
        '
        '_Label3_20
        '
        Me._Label3_20.BackColor = System.Drawing.Color.White
        Me._Label3_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_20, CType(20, Short))
        Me._Label3_20.Location = New System.Drawing.Point(28, 440)
        Me._Label3_20.Name = "_Label3_20"
        Me._Label3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_20.Size = New System.Drawing.Size(211, 17)
        Me._Label3_20.TabIndex = 93
        Me._Label3_20.Text = "When is Coverage needed:"
        '
        '_Label3_21
        '
        Me._Label3_21.BackColor = System.Drawing.Color.White
        Me._Label3_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_21, CType(21, Short))
        Me._Label3_21.Location = New System.Drawing.Point(344, 464)
        Me._Label3_21.Name = "_Label3_21"
        Me._Label3_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_21.Size = New System.Drawing.Size(50, 17)
        Me._Label3_21.TabIndex = 92
        Me._Label3_21.Text = "UIM:"
        '
        '_Label3_22
        '
        Me._Label3_22.BackColor = System.Drawing.Color.White
        Me._Label3_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_22, CType(22, Short))
        Me._Label3_22.Location = New System.Drawing.Point(513, 463)
        Me._Label3_22.Name = "_Label3_22"
        Me._Label3_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_22.Size = New System.Drawing.Size(113, 17)
        Me._Label3_22.TabIndex = 91
        Me._Label3_22.Text = "PIP:"
        '
        '_Label3_23
        '
        Me._Label3_23.BackColor = System.Drawing.Color.White
        Me._Label3_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_23, CType(23, Short))
        Me._Label3_23.Location = New System.Drawing.Point(27, 491)
        Me._Label3_23.Name = "_Label3_23"
        Me._Label3_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_23.Size = New System.Drawing.Size(197, 17)
        Me._Label3_23.TabIndex = 90
        Me._Label3_23.Text = "VEHICLES:"
        '
        '_Label3_24
        '
        Me._Label3_24.BackColor = System.Drawing.Color.White
        Me._Label3_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_24, CType(24, Short))
        Me._Label3_24.Location = New System.Drawing.Point(28, 509)
        Me._Label3_24.Name = "_Label3_24"
        Me._Label3_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_24.Size = New System.Drawing.Size(644, 17)
        Me._Label3_24.TabIndex = 89
        Me._Label3_24.Text = "Year, Make && Model                             GVW                               VIN Number                         Value"
        '
        '_Label3_27
        '
        Me._Label3_27.BackColor = System.Drawing.Color.White
        Me._Label3_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_27, CType(27, Short))
        Me._Label3_27.Location = New System.Drawing.Point(25, 626)
        Me._Label3_27.Name = "_Label3_27"
        Me._Label3_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_27.Size = New System.Drawing.Size(219, 17)
        Me._Label3_27.TabIndex = 88
        Me._Label3_27.Text = "DRIVERS INFORMATION"
        '
        '_Label3_30
        '
        Me._Label3_30.BackColor = System.Drawing.Color.White
        Me._Label3_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_30, CType(30, Short))
        Me._Label3_30.Location = New System.Drawing.Point(25, 640)
        Me._Label3_30.Name = "_Label3_30"
        Me._Label3_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_30.Size = New System.Drawing.Size(691, 17)
        Me._Label3_30.TabIndex = 87
        Me._Label3_30.Text = " Name                                   Sex             Marital Stat   DOB                Yrs. Lic.    License #             Soc. Sec #"
        '
        '_Label3_32
        '
        Me._Label3_32.BackColor = System.Drawing.Color.White
        Me._Label3_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_32, CType(32, Short))
        Me._Label3_32.Location = New System.Drawing.Point(23, 752)
        Me._Label3_32.Name = "_Label3_32"
        Me._Label3_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_32.Size = New System.Drawing.Size(694, 32)
        Me._Label3_32.TabIndex = 86
        Me._Label3_32.Text = "List any Losses, Claims, Accidents, Violations, or License Suspension for Company  or Drivers in the last 3 Years:"
        '
        '_Label3_49
        '
        Me._Label3_49.BackColor = System.Drawing.Color.White
        Me._Label3_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_49, CType(49, Short))
        Me._Label3_49.Location = New System.Drawing.Point(25, 919)
        Me._Label3_49.Name = "_Label3_49"
        Me._Label3_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_49.Size = New System.Drawing.Size(198, 17)
        Me._Label3_49.TabIndex = 85
        Me._Label3_49.Text = "Is cargo kept in truck overnight?"
        '
        '_Label3_50
        '
        Me._Label3_50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._Label3_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_50, CType(50, Short))
        Me._Label3_50.Location = New System.Drawing.Point(415, 1023)
        Me._Label3_50.Name = "_Label3_50"
        Me._Label3_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_50.Size = New System.Drawing.Size(101, 17)
        Me._Label3_50.TabIndex = 84
        Me._Label3_50.Text = "# of Pmts     "
        Me._Label3_50.Visible = False
        '
        '_Label3_11
        '
        Me._Label3_11.BackColor = System.Drawing.Color.White
        Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
        Me._Label3_11.Location = New System.Drawing.Point(275, 919)
        Me._Label3_11.Name = "_Label3_11"
        Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_11.Size = New System.Drawing.Size(198, 17)
        Me._Label3_11.TabIndex = 123
        Me._Label3_11.Text = "Is there an Alarm on trailer?"
        '
        'MainMenu1
        '
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuExit})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(792, 24)
        Me.MainMenu1.TabIndex = 81
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(59, 20)
        Me.mnuSaveAs.Text = "Save &As"
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(44, 20)
        Me.mnuPrint.Text = "&Print"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(48, 20)
        Me.mnuExit.Text = "&Close"
        '
        'frmQComAuto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(792, 1002)
        Me.Controls.Add(Me.Frame)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 41)
        Me.MinimizeBox = False
        Me.Name = "frmQComAuto"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Commercial Auto Quote Sheet"
        Me.Frame.ResumeLayout(False)
        Me.Frame.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
