Partial Class frmQMobilHome
    Inherits frmLegacyACORDForm

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQMobilHome))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame = New System.Windows.Forms.Panel()
        Me.ctlLine = New System.Windows.Forms.Label()
        Me._TextBox_46 = New System.Windows.Forms.TextBox()
        Me._Check_0 = New System.Windows.Forms.CheckBox()
        Me._TextBox_45 = New System.Windows.Forms.TextBox()
        Me._TextBox_44 = New System.Windows.Forms.TextBox()
        Me._TextBox_43 = New System.Windows.Forms.TextBox()
        Me._TextBox_42 = New System.Windows.Forms.TextBox()
        Me._TextBox_41 = New System.Windows.Forms.TextBox()
        Me._TextBox_40 = New System.Windows.Forms.TextBox()
        Me._TextBox_39 = New System.Windows.Forms.TextBox()
        Me._TextBox_38 = New System.Windows.Forms.TextBox()
        Me._TextBox_37 = New System.Windows.Forms.TextBox()
        Me._TextBox_36 = New System.Windows.Forms.TextBox()
        Me._TextBox_35 = New System.Windows.Forms.TextBox()
        Me._TextBox_34 = New System.Windows.Forms.TextBox()
        Me._TextBox_33 = New System.Windows.Forms.TextBox()
        Me._TextBox_32 = New System.Windows.Forms.TextBox()
        Me._TextBox_31 = New System.Windows.Forms.TextBox()
        Me._TextBox_30 = New System.Windows.Forms.TextBox()
        Me._TextBox_29 = New System.Windows.Forms.TextBox()
        Me._TextBox_28 = New System.Windows.Forms.TextBox()
        Me._TextBox_27 = New System.Windows.Forms.TextBox()
        Me._TextBox_26 = New System.Windows.Forms.TextBox()
        Me._TextBox_25 = New System.Windows.Forms.TextBox()
        Me._TextBox_24 = New System.Windows.Forms.TextBox()
        Me._TextBox_23 = New System.Windows.Forms.TextBox()
        Me._TextBox_22 = New System.Windows.Forms.TextBox()
        Me._TextBox_21 = New System.Windows.Forms.TextBox()
        Me._TextBox_20 = New System.Windows.Forms.TextBox()
        Me._TextBox_19 = New System.Windows.Forms.TextBox()
        Me._TextBox_18 = New System.Windows.Forms.TextBox()
        Me._TextBox_17 = New System.Windows.Forms.TextBox()
        Me._TextBox_16 = New System.Windows.Forms.TextBox()
        Me._TextBox_15 = New System.Windows.Forms.TextBox()
        Me._TextBox_14 = New System.Windows.Forms.TextBox()
        Me._TextBox_13 = New System.Windows.Forms.TextBox()
        Me._TextBox_12 = New System.Windows.Forms.TextBox()
        Me._TextBox_11 = New System.Windows.Forms.TextBox()
        Me._TextBox_10 = New System.Windows.Forms.TextBox()
        Me._TextBox_9 = New System.Windows.Forms.TextBox()
        Me._TextBox_8 = New System.Windows.Forms.TextBox()
        Me._Check_1 = New System.Windows.Forms.CheckBox()
        Me.chkLogo = New System.Windows.Forms.CheckBox()
        Me._TextBox_5 = New System.Windows.Forms.TextBox()
        Me._TextBox_4 = New System.Windows.Forms.TextBox()
        Me._TextBox_3 = New System.Windows.Forms.TextBox()
        Me._TextBox_0 = New System.Windows.Forms.TextBox()
        Me._TextBox_2 = New System.Windows.Forms.TextBox()
        Me._TextBox_1 = New System.Windows.Forms.TextBox()
        Me._TextBox_6 = New System.Windows.Forms.TextBox()
        Me._TextBox_7 = New System.Windows.Forms.TextBox()
        Me._Label3_6 = New System.Windows.Forms.Label()
        Me._Label3_50 = New System.Windows.Forms.Label()
        Me._Label3_49 = New System.Windows.Forms.Label()
        Me._Label3_48 = New System.Windows.Forms.Label()
        Me._Label3_47 = New System.Windows.Forms.Label()
        Me._Label3_46 = New System.Windows.Forms.Label()
        Me._Label3_45 = New System.Windows.Forms.Label()
        Me._Label3_44 = New System.Windows.Forms.Label()
        Me._Label3_43 = New System.Windows.Forms.Label()
        Me._Label3_42 = New System.Windows.Forms.Label()
        Me._Label3_41 = New System.Windows.Forms.Label()
        Me._Label3_40 = New System.Windows.Forms.Label()
        Me._Label3_39 = New System.Windows.Forms.Label()
        Me._Label3_38 = New System.Windows.Forms.Label()
        Me._Label3_37 = New System.Windows.Forms.Label()
        Me._Label3_36 = New System.Windows.Forms.Label()
        Me._Label3_35 = New System.Windows.Forms.Label()
        Me._Label3_34 = New System.Windows.Forms.Label()
        Me._Label3_33 = New System.Windows.Forms.Label()
        Me._Label3_32 = New System.Windows.Forms.Label()
        Me._Label3_31 = New System.Windows.Forms.Label()
        Me._Label3_30 = New System.Windows.Forms.Label()
        Me._Label3_29 = New System.Windows.Forms.Label()
        Me._Label3_28 = New System.Windows.Forms.Label()
        Me._Label3_27 = New System.Windows.Forms.Label()
        Me._Label3_26 = New System.Windows.Forms.Label()
        Me._Label3_25 = New System.Windows.Forms.Label()
        Me._Label3_24 = New System.Windows.Forms.Label()
        Me._Label3_23 = New System.Windows.Forms.Label()
        Me._Label3_22 = New System.Windows.Forms.Label()
        Me._Label3_21 = New System.Windows.Forms.Label()
        Me._Label3_20 = New System.Windows.Forms.Label()
        Me._Label3_19 = New System.Windows.Forms.Label()
        Me._Label3_8 = New System.Windows.Forms.Label()
        Me._Label3_18 = New System.Windows.Forms.Label()
        Me._Label3_17 = New System.Windows.Forms.Label()
        Me._Label3_14 = New System.Windows.Forms.Label()
        Me._Label3_13 = New System.Windows.Forms.Label()
        Me._Label3_12 = New System.Windows.Forms.Label()
        Me._Label3_11 = New System.Windows.Forms.Label()
        Me._Label3_10 = New System.Windows.Forms.Label()
        Me._Label3_9 = New System.Windows.Forms.Label()
        Me._Label3_1 = New System.Windows.Forms.Label()
        Me._lblText_0 = New System.Windows.Forms.Label()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me._Label3_15 = New System.Windows.Forms.Label()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me._lblAgency_8 = New System.Windows.Forms.Label()
        Me._lblAgency_7 = New System.Windows.Forms.Label()
        Me._lblAgency_6 = New System.Windows.Forms.Label()
        Me._lblAgency_5 = New System.Windows.Forms.Label()
        Me._lblAgency_4 = New System.Windows.Forms.Label()
        Me._lblAgency_3 = New System.Windows.Forms.Label()
        Me._lblAgency_2 = New System.Windows.Forms.Label()
        Me._lblAgency_0 = New System.Windows.Forms.Label()
        Me._lblAgency_1 = New System.Windows.Forms.Label()
        Me._Label3_3 = New System.Windows.Forms.Label()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me._Label3_2 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me._Label3_5 = New System.Windows.Forms.Label()
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.lblAgency = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblText = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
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
        'Frame
        '
        Me.Frame.AutoScroll = True
        Me.Frame.BackColor = System.Drawing.Color.White
        Me.Frame.Controls.Add(Me.ctlLine)
        Me.Frame.Controls.Add(Me._TextBox_46)
        Me.Frame.Controls.Add(Me._Check_0)
        Me.Frame.Controls.Add(Me._TextBox_45)
        Me.Frame.Controls.Add(Me._TextBox_44)
        Me.Frame.Controls.Add(Me._TextBox_43)
        Me.Frame.Controls.Add(Me._TextBox_42)
        Me.Frame.Controls.Add(Me._TextBox_41)
        Me.Frame.Controls.Add(Me._TextBox_40)
        Me.Frame.Controls.Add(Me._TextBox_39)
        Me.Frame.Controls.Add(Me._TextBox_38)
        Me.Frame.Controls.Add(Me._TextBox_37)
        Me.Frame.Controls.Add(Me._TextBox_36)
        Me.Frame.Controls.Add(Me._TextBox_35)
        Me.Frame.Controls.Add(Me._TextBox_34)
        Me.Frame.Controls.Add(Me._TextBox_33)
        Me.Frame.Controls.Add(Me._TextBox_32)
        Me.Frame.Controls.Add(Me._TextBox_31)
        Me.Frame.Controls.Add(Me._TextBox_30)
        Me.Frame.Controls.Add(Me._TextBox_29)
        Me.Frame.Controls.Add(Me._TextBox_28)
        Me.Frame.Controls.Add(Me._TextBox_27)
        Me.Frame.Controls.Add(Me._TextBox_26)
        Me.Frame.Controls.Add(Me._TextBox_25)
        Me.Frame.Controls.Add(Me._TextBox_24)
        Me.Frame.Controls.Add(Me._TextBox_23)
        Me.Frame.Controls.Add(Me._TextBox_22)
        Me.Frame.Controls.Add(Me._TextBox_21)
        Me.Frame.Controls.Add(Me._TextBox_20)
        Me.Frame.Controls.Add(Me._TextBox_19)
        Me.Frame.Controls.Add(Me._TextBox_18)
        Me.Frame.Controls.Add(Me._TextBox_17)
        Me.Frame.Controls.Add(Me._TextBox_16)
        Me.Frame.Controls.Add(Me._TextBox_15)
        Me.Frame.Controls.Add(Me._TextBox_14)
        Me.Frame.Controls.Add(Me._TextBox_13)
        Me.Frame.Controls.Add(Me._TextBox_12)
        Me.Frame.Controls.Add(Me._TextBox_11)
        Me.Frame.Controls.Add(Me._TextBox_10)
        Me.Frame.Controls.Add(Me._TextBox_9)
        Me.Frame.Controls.Add(Me._TextBox_8)
        Me.Frame.Controls.Add(Me._Check_1)
        Me.Frame.Controls.Add(Me.chkLogo)
        Me.Frame.Controls.Add(Me._TextBox_5)
        Me.Frame.Controls.Add(Me._TextBox_4)
        Me.Frame.Controls.Add(Me._TextBox_3)
        Me.Frame.Controls.Add(Me._TextBox_0)
        Me.Frame.Controls.Add(Me._TextBox_2)
        Me.Frame.Controls.Add(Me._TextBox_1)
        Me.Frame.Controls.Add(Me._TextBox_6)
        Me.Frame.Controls.Add(Me._TextBox_7)
        Me.Frame.Controls.Add(Me._Label3_6)
        Me.Frame.Controls.Add(Me._Label3_50)
        Me.Frame.Controls.Add(Me._Label3_49)
        Me.Frame.Controls.Add(Me._Label3_48)
        Me.Frame.Controls.Add(Me._Label3_47)
        Me.Frame.Controls.Add(Me._Label3_46)
        Me.Frame.Controls.Add(Me._Label3_45)
        Me.Frame.Controls.Add(Me._Label3_44)
        Me.Frame.Controls.Add(Me._Label3_43)
        Me.Frame.Controls.Add(Me._Label3_42)
        Me.Frame.Controls.Add(Me._Label3_41)
        Me.Frame.Controls.Add(Me._Label3_40)
        Me.Frame.Controls.Add(Me._Label3_39)
        Me.Frame.Controls.Add(Me._Label3_38)
        Me.Frame.Controls.Add(Me._Label3_37)
        Me.Frame.Controls.Add(Me._Label3_36)
        Me.Frame.Controls.Add(Me._Label3_35)
        Me.Frame.Controls.Add(Me._Label3_34)
        Me.Frame.Controls.Add(Me._Label3_33)
        Me.Frame.Controls.Add(Me._Label3_32)
        Me.Frame.Controls.Add(Me._Label3_31)
        Me.Frame.Controls.Add(Me._Label3_30)
        Me.Frame.Controls.Add(Me._Label3_29)
        Me.Frame.Controls.Add(Me._Label3_28)
        Me.Frame.Controls.Add(Me._Label3_27)
        Me.Frame.Controls.Add(Me._Label3_26)
        Me.Frame.Controls.Add(Me._Label3_25)
        Me.Frame.Controls.Add(Me._Label3_24)
        Me.Frame.Controls.Add(Me._Label3_23)
        Me.Frame.Controls.Add(Me._Label3_22)
        Me.Frame.Controls.Add(Me._Label3_21)
        Me.Frame.Controls.Add(Me._Label3_20)
        Me.Frame.Controls.Add(Me._Label3_19)
        Me.Frame.Controls.Add(Me._Label3_8)
        Me.Frame.Controls.Add(Me._Label3_18)
        Me.Frame.Controls.Add(Me._Label3_17)
        Me.Frame.Controls.Add(Me._Label3_14)
        Me.Frame.Controls.Add(Me._Label3_13)
        Me.Frame.Controls.Add(Me._Label3_12)
        Me.Frame.Controls.Add(Me._Label3_11)
        Me.Frame.Controls.Add(Me._Label3_10)
        Me.Frame.Controls.Add(Me._Label3_9)
        Me.Frame.Controls.Add(Me._Label3_1)
        Me.Frame.Controls.Add(Me._lblText_0)
        Me.Frame.Controls.Add(Me.pic)
        Me.Frame.Controls.Add(Me._Label3_15)
        Me.Frame.Controls.Add(Me._Label2_4)
        Me.Frame.Controls.Add(Me.label1)
        Me.Frame.Controls.Add(Me._lblAgency_8)
        Me.Frame.Controls.Add(Me._lblAgency_7)
        Me.Frame.Controls.Add(Me._lblAgency_6)
        Me.Frame.Controls.Add(Me._lblAgency_5)
        Me.Frame.Controls.Add(Me._lblAgency_4)
        Me.Frame.Controls.Add(Me._lblAgency_3)
        Me.Frame.Controls.Add(Me._lblAgency_2)
        Me.Frame.Controls.Add(Me._lblAgency_0)
        Me.Frame.Controls.Add(Me._lblAgency_1)
        Me.Frame.Controls.Add(Me._Label3_3)
        Me.Frame.Controls.Add(Me._Label3_0)
        Me.Frame.Controls.Add(Me._Label3_2)
        Me.Frame.Controls.Add(Me._Label3_4)
        Me.Frame.Controls.Add(Me._Label3_5)
        Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.Location = New System.Drawing.Point(0, 24)
        Me.Frame.Name = "Frame"
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Size = New System.Drawing.Size(792, 978)
        Me.Frame.TabIndex = 0
        Me.Frame.Text = "Frame1"
        '
        'ctlLine
        '
        Me.ctlLine.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.Location = New System.Drawing.Point(49, 96)
        Me.ctlLine.Name = "ctlLine"
        Me.ctlLine.Size = New System.Drawing.Size(680, 1)
        Me.ctlLine.TabIndex = 520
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
        Me._TextBox_46.Location = New System.Drawing.Point(321, 221)
        Me._TextBox_46.MaxLength = 0
        Me._TextBox_46.Name = "_TextBox_46"
        Me._TextBox_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_46.Size = New System.Drawing.Size(92, 20)
        Me._TextBox_46.TabIndex = 7
        '
        '_Check_0
        '
        Me._Check_0.BackColor = System.Drawing.Color.White
        Me._Check_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_0, CType(0, Short))
        Me._Check_0.Location = New System.Drawing.Point(340, 247)
        Me._Check_0.Name = "_Check_0"
        Me._Check_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_0.Size = New System.Drawing.Size(157, 21)
        Me._Check_0.TabIndex = 10
        Me._Check_0.Text = "Inside City Limits"
        Me._Check_0.UseVisualStyleBackColor = False
        '
        '_TextBox_45
        '
        Me._TextBox_45.AcceptsReturn = True
        Me._TextBox_45.BackColor = System.Drawing.Color.White
        Me._TextBox_45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_45, CType(45, Short))
        Me._TextBox_45.Location = New System.Drawing.Point(535, 813)
        Me._TextBox_45.MaxLength = 0
        Me._TextBox_45.Name = "_TextBox_45"
        Me._TextBox_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_45.Size = New System.Drawing.Size(159, 20)
        Me._TextBox_45.TabIndex = 108
        '
        '_TextBox_44
        '
        Me._TextBox_44.AcceptsReturn = True
        Me._TextBox_44.BackColor = System.Drawing.Color.White
        Me._TextBox_44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_44, CType(44, Short))
        Me._TextBox_44.Location = New System.Drawing.Point(535, 788)
        Me._TextBox_44.MaxLength = 0
        Me._TextBox_44.Name = "_TextBox_44"
        Me._TextBox_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_44.Size = New System.Drawing.Size(159, 20)
        Me._TextBox_44.TabIndex = 107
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
        Me._TextBox_43.Location = New System.Drawing.Point(535, 762)
        Me._TextBox_43.MaxLength = 0
        Me._TextBox_43.Name = "_TextBox_43"
        Me._TextBox_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_43.Size = New System.Drawing.Size(159, 20)
        Me._TextBox_43.TabIndex = 104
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
        Me._TextBox_42.Location = New System.Drawing.Point(197, 763)
        Me._TextBox_42.MaxLength = 0
        Me._TextBox_42.Name = "_TextBox_42"
        Me._TextBox_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_42.Size = New System.Drawing.Size(156, 20)
        Me._TextBox_42.TabIndex = 103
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
        Me._TextBox_41.Location = New System.Drawing.Point(535, 739)
        Me._TextBox_41.MaxLength = 0
        Me._TextBox_41.Name = "_TextBox_41"
        Me._TextBox_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_41.Size = New System.Drawing.Size(159, 20)
        Me._TextBox_41.TabIndex = 100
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
        Me._TextBox_40.Location = New System.Drawing.Point(197, 739)
        Me._TextBox_40.MaxLength = 0
        Me._TextBox_40.Name = "_TextBox_40"
        Me._TextBox_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_40.Size = New System.Drawing.Size(156, 20)
        Me._TextBox_40.TabIndex = 99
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
        Me._TextBox_39.Location = New System.Drawing.Point(535, 713)
        Me._TextBox_39.MaxLength = 0
        Me._TextBox_39.Name = "_TextBox_39"
        Me._TextBox_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_39.Size = New System.Drawing.Size(159, 20)
        Me._TextBox_39.TabIndex = 96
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
        Me._TextBox_38.Location = New System.Drawing.Point(197, 714)
        Me._TextBox_38.MaxLength = 0
        Me._TextBox_38.Name = "_TextBox_38"
        Me._TextBox_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_38.Size = New System.Drawing.Size(156, 20)
        Me._TextBox_38.TabIndex = 95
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
        Me._TextBox_37.Location = New System.Drawing.Point(535, 687)
        Me._TextBox_37.MaxLength = 0
        Me._TextBox_37.Name = "_TextBox_37"
        Me._TextBox_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_37.Size = New System.Drawing.Size(159, 20)
        Me._TextBox_37.TabIndex = 92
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
        Me._TextBox_36.Location = New System.Drawing.Point(197, 688)
        Me._TextBox_36.MaxLength = 0
        Me._TextBox_36.Name = "_TextBox_36"
        Me._TextBox_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_36.Size = New System.Drawing.Size(156, 20)
        Me._TextBox_36.TabIndex = 91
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
        Me._TextBox_35.Location = New System.Drawing.Point(535, 662)
        Me._TextBox_35.MaxLength = 0
        Me._TextBox_35.Name = "_TextBox_35"
        Me._TextBox_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_35.Size = New System.Drawing.Size(159, 20)
        Me._TextBox_35.TabIndex = 88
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
        Me._TextBox_34.Location = New System.Drawing.Point(197, 663)
        Me._TextBox_34.MaxLength = 0
        Me._TextBox_34.Name = "_TextBox_34"
        Me._TextBox_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_34.Size = New System.Drawing.Size(156, 20)
        Me._TextBox_34.TabIndex = 87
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
        Me._TextBox_33.Location = New System.Drawing.Point(534, 637)
        Me._TextBox_33.MaxLength = 0
        Me._TextBox_33.Name = "_TextBox_33"
        Me._TextBox_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_33.Size = New System.Drawing.Size(159, 20)
        Me._TextBox_33.TabIndex = 84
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
        Me._TextBox_32.Location = New System.Drawing.Point(196, 638)
        Me._TextBox_32.MaxLength = 0
        Me._TextBox_32.Name = "_TextBox_32"
        Me._TextBox_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_32.Size = New System.Drawing.Size(156, 20)
        Me._TextBox_32.TabIndex = 83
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
        Me._TextBox_31.Location = New System.Drawing.Point(534, 610)
        Me._TextBox_31.MaxLength = 0
        Me._TextBox_31.Name = "_TextBox_31"
        Me._TextBox_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_31.Size = New System.Drawing.Size(159, 20)
        Me._TextBox_31.TabIndex = 80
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
        Me._TextBox_30.Location = New System.Drawing.Point(196, 611)
        Me._TextBox_30.MaxLength = 0
        Me._TextBox_30.Name = "_TextBox_30"
        Me._TextBox_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_30.Size = New System.Drawing.Size(156, 20)
        Me._TextBox_30.TabIndex = 79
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
        Me._TextBox_29.Location = New System.Drawing.Point(128, 552)
        Me._TextBox_29.MaxLength = 0
        Me._TextBox_29.Name = "_TextBox_29"
        Me._TextBox_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_29.Size = New System.Drawing.Size(570, 20)
        Me._TextBox_29.TabIndex = 77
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
        Me._TextBox_28.Location = New System.Drawing.Point(583, 524)
        Me._TextBox_28.MaxLength = 0
        Me._TextBox_28.Name = "_TextBox_28"
        Me._TextBox_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_28.Size = New System.Drawing.Size(115, 20)
        Me._TextBox_28.TabIndex = 75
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
        Me._TextBox_27.Location = New System.Drawing.Point(128, 526)
        Me._TextBox_27.MaxLength = 0
        Me._TextBox_27.Name = "_TextBox_27"
        Me._TextBox_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_27.Size = New System.Drawing.Size(142, 20)
        Me._TextBox_27.TabIndex = 73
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
        Me._TextBox_26.Location = New System.Drawing.Point(500, 499)
        Me._TextBox_26.MaxLength = 0
        Me._TextBox_26.Name = "_TextBox_26"
        Me._TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_26.Size = New System.Drawing.Size(198, 20)
        Me._TextBox_26.TabIndex = 30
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
        Me._TextBox_25.Location = New System.Drawing.Point(128, 501)
        Me._TextBox_25.MaxLength = 0
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_25.Size = New System.Drawing.Size(285, 20)
        Me._TextBox_25.TabIndex = 29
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
        Me._TextBox_24.Location = New System.Drawing.Point(556, 475)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_24.Size = New System.Drawing.Size(142, 20)
        Me._TextBox_24.TabIndex = 28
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
        Me._TextBox_23.Location = New System.Drawing.Point(330, 475)
        Me._TextBox_23.MaxLength = 0
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_23.Size = New System.Drawing.Size(138, 20)
        Me._TextBox_23.TabIndex = 27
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
        Me._TextBox_22.Location = New System.Drawing.Point(127, 475)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(125, 20)
        Me._TextBox_22.TabIndex = 26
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
        Me._TextBox_21.Location = New System.Drawing.Point(267, 450)
        Me._TextBox_21.MaxLength = 0
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_21.Size = New System.Drawing.Size(431, 20)
        Me._TextBox_21.TabIndex = 25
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
        Me._TextBox_20.Location = New System.Drawing.Point(572, 424)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(126, 20)
        Me._TextBox_20.TabIndex = 24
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
        Me._TextBox_19.Location = New System.Drawing.Point(417, 428)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(88, 20)
        Me._TextBox_19.TabIndex = 23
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
        Me._TextBox_18.Location = New System.Drawing.Point(242, 426)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(96, 20)
        Me._TextBox_18.TabIndex = 22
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
        Me._TextBox_17.Location = New System.Drawing.Point(556, 399)
        Me._TextBox_17.MaxLength = 0
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_17.Size = New System.Drawing.Size(142, 20)
        Me._TextBox_17.TabIndex = 21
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
        Me._TextBox_16.Location = New System.Drawing.Point(346, 400)
        Me._TextBox_16.MaxLength = 0
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_16.Size = New System.Drawing.Size(122, 20)
        Me._TextBox_16.TabIndex = 20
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
        Me._TextBox_15.Location = New System.Drawing.Point(110, 400)
        Me._TextBox_15.MaxLength = 0
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_15.Size = New System.Drawing.Size(142, 20)
        Me._TextBox_15.TabIndex = 19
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
        Me._TextBox_14.Location = New System.Drawing.Point(483, 373)
        Me._TextBox_14.MaxLength = 0
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_14.Size = New System.Drawing.Size(215, 20)
        Me._TextBox_14.TabIndex = 18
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
        Me._TextBox_13.Location = New System.Drawing.Point(171, 376)
        Me._TextBox_13.MaxLength = 0
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(243, 20)
        Me._TextBox_13.TabIndex = 17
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
        Me._TextBox_12.Location = New System.Drawing.Point(215, 349)
        Me._TextBox_12.MaxLength = 0
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_12.Size = New System.Drawing.Size(483, 20)
        Me._TextBox_12.TabIndex = 16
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
        Me._TextBox_11.Location = New System.Drawing.Point(215, 327)
        Me._TextBox_11.MaxLength = 0
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_11.Size = New System.Drawing.Size(483, 20)
        Me._TextBox_11.TabIndex = 15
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
        Me._TextBox_10.Location = New System.Drawing.Point(500, 300)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(198, 20)
        Me._TextBox_10.TabIndex = 14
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
        Me._TextBox_9.Location = New System.Drawing.Point(131, 301)
        Me._TextBox_9.MaxLength = 0
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(285, 20)
        Me._TextBox_9.TabIndex = 13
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
        Me._TextBox_8.Location = New System.Drawing.Point(183, 272)
        Me._TextBox_8.MaxLength = 0
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_8.Size = New System.Drawing.Size(515, 20)
        Me._TextBox_8.TabIndex = 12
        '
        '_Check_1
        '
        Me._Check_1.BackColor = System.Drawing.Color.White
        Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_1, CType(1, Short))
        Me._Check_1.Location = New System.Drawing.Point(519, 245)
        Me._Check_1.Name = "_Check_1"
        Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_1.Size = New System.Drawing.Size(157, 21)
        Me._Check_1.TabIndex = 11
        Me._Check_1.Text = "Outside City Limits"
        Me._Check_1.UseVisualStyleBackColor = False
        '
        'chkLogo
        '
        Me.chkLogo.BackColor = System.Drawing.Color.White
        Me.chkLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLogo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLogo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLogo.Location = New System.Drawing.Point(9, 64)
        Me.chkLogo.Name = "chkLogo"
        Me.chkLogo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLogo.Size = New System.Drawing.Size(57, 33)
        Me.chkLogo.TabIndex = 48
        Me.chkLogo.Text = "Use Logo"
        Me.chkLogo.UseVisualStyleBackColor = False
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
        Me._TextBox_5.Location = New System.Drawing.Point(133, 221)
        Me._TextBox_5.MaxLength = 0
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(140, 20)
        Me._TextBox_5.TabIndex = 6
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
        Me._TextBox_4.Location = New System.Drawing.Point(134, 197)
        Me._TextBox_4.MaxLength = 0
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(567, 20)
        Me._TextBox_4.TabIndex = 5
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
        Me._TextBox_3.Location = New System.Drawing.Point(544, 174)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(157, 20)
        Me._TextBox_3.TabIndex = 4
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
        Me._TextBox_0.Location = New System.Drawing.Point(134, 150)
        Me._TextBox_0.MaxLength = 0
        Me._TextBox_0.Name = "_TextBox_0"
        Me._TextBox_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_0.Size = New System.Drawing.Size(227, 20)
        Me._TextBox_0.TabIndex = 1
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
        Me._TextBox_2.Location = New System.Drawing.Point(134, 175)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(358, 20)
        Me._TextBox_2.TabIndex = 3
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
        Me._TextBox_1.Location = New System.Drawing.Point(470, 148)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(231, 20)
        Me._TextBox_1.TabIndex = 2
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
        Me._TextBox_6.Location = New System.Drawing.Point(488, 220)
        Me._TextBox_6.MaxLength = 0
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(213, 20)
        Me._TextBox_6.TabIndex = 8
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
        Me._TextBox_7.Location = New System.Drawing.Point(134, 246)
        Me._TextBox_7.MaxLength = 0
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(142, 20)
        Me._TextBox_7.TabIndex = 9
        '
        '_Label3_6
        '
        Me._Label3_6.BackColor = System.Drawing.Color.White
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        Me._Label3_6.Location = New System.Drawing.Point(281, 225)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(88, 17)
        Me._Label3_6.TabIndex = 111
        Me._Label3_6.Text = "State:"
        '
        '_Label3_50
        '
        Me._Label3_50.BackColor = System.Drawing.Color.White
        Me._Label3_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_50, CType(50, Short))
        Me._Label3_50.Location = New System.Drawing.Point(434, 815)
        Me._Label3_50.Name = "_Label3_50"
        Me._Label3_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_50.Size = New System.Drawing.Size(101, 17)
        Me._Label3_50.TabIndex = 110
        Me._Label3_50.Text = "No. of Pmts     "
        '
        '_Label3_49
        '
        Me._Label3_49.BackColor = System.Drawing.Color.White
        Me._Label3_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_49, CType(49, Short))
        Me._Label3_49.Location = New System.Drawing.Point(433, 789)
        Me._Label3_49.Name = "_Label3_49"
        Me._Label3_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_49.Size = New System.Drawing.Size(106, 17)
        Me._Label3_49.TabIndex = 109
        Me._Label3_49.Text = "Pmt Amount  "
        '
        '_Label3_48
        '
        Me._Label3_48.BackColor = System.Drawing.Color.White
        Me._Label3_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_48, CType(48, Short))
        Me._Label3_48.Location = New System.Drawing.Point(434, 764)
        Me._Label3_48.Name = "_Label3_48"
        Me._Label3_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_48.Size = New System.Drawing.Size(101, 17)
        Me._Label3_48.TabIndex = 106
        Me._Label3_48.Text = "Down Payment "
        '
        '_Label3_47
        '
        Me._Label3_47.BackColor = System.Drawing.Color.White
        Me._Label3_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_47, CType(47, Short))
        Me._Label3_47.Location = New System.Drawing.Point(43, 764)
        Me._Label3_47.Name = "_Label3_47"
        Me._Label3_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_47.Size = New System.Drawing.Size(155, 17)
        Me._Label3_47.TabIndex = 105
        Me._Label3_47.Text = "Flood"
        '
        '_Label3_46
        '
        Me._Label3_46.BackColor = System.Drawing.Color.White
        Me._Label3_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_46, CType(46, Short))
        Me._Label3_46.Location = New System.Drawing.Point(434, 740)
        Me._Label3_46.Name = "_Label3_46"
        Me._Label3_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_46.Size = New System.Drawing.Size(101, 17)
        Me._Label3_46.TabIndex = 102
        Me._Label3_46.Text = "Total       "
        '
        '_Label3_45
        '
        Me._Label3_45.BackColor = System.Drawing.Color.White
        Me._Label3_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_45, CType(45, Short))
        Me._Label3_45.Location = New System.Drawing.Point(43, 740)
        Me._Label3_45.Name = "_Label3_45"
        Me._Label3_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_45.Size = New System.Drawing.Size(155, 17)
        Me._Label3_45.TabIndex = 101
        Me._Label3_45.Text = "Replacement Cost"
        '
        '_Label3_44
        '
        Me._Label3_44.BackColor = System.Drawing.Color.White
        Me._Label3_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_44, CType(44, Short))
        Me._Label3_44.Location = New System.Drawing.Point(434, 715)
        Me._Label3_44.Name = "_Label3_44"
        Me._Label3_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_44.Size = New System.Drawing.Size(101, 17)
        Me._Label3_44.TabIndex = 98
        Me._Label3_44.Text = "Agency Fee"
        '
        '_Label3_43
        '
        Me._Label3_43.BackColor = System.Drawing.Color.White
        Me._Label3_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_43, CType(43, Short))
        Me._Label3_43.Location = New System.Drawing.Point(43, 715)
        Me._Label3_43.Name = "_Label3_43"
        Me._Label3_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_43.Size = New System.Drawing.Size(155, 17)
        Me._Label3_43.TabIndex = 97
        Me._Label3_43.Text = "Adj Structures"
        '
        '_Label3_42
        '
        Me._Label3_42.BackColor = System.Drawing.Color.White
        Me._Label3_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_42, CType(42, Short))
        Me._Label3_42.Location = New System.Drawing.Point(435, 689)
        Me._Label3_42.Name = "_Label3_42"
        Me._Label3_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_42.Size = New System.Drawing.Size(101, 17)
        Me._Label3_42.TabIndex = 94
        Me._Label3_42.Text = "Tax         "
        '
        '_Label3_41
        '
        Me._Label3_41.BackColor = System.Drawing.Color.White
        Me._Label3_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_41, CType(41, Short))
        Me._Label3_41.Location = New System.Drawing.Point(43, 689)
        Me._Label3_41.Name = "_Label3_41"
        Me._Label3_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_41.Size = New System.Drawing.Size(155, 17)
        Me._Label3_41.TabIndex = 93
        Me._Label3_41.Text = "Liability"
        '
        '_Label3_40
        '
        Me._Label3_40.BackColor = System.Drawing.Color.White
        Me._Label3_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_40, CType(40, Short))
        Me._Label3_40.Location = New System.Drawing.Point(434, 664)
        Me._Label3_40.Name = "_Label3_40"
        Me._Label3_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_40.Size = New System.Drawing.Size(101, 17)
        Me._Label3_40.TabIndex = 90
        Me._Label3_40.Text = "Windstorm  "
        '
        '_Label3_39
        '
        Me._Label3_39.BackColor = System.Drawing.Color.White
        Me._Label3_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_39, CType(39, Short))
        Me._Label3_39.Location = New System.Drawing.Point(43, 664)
        Me._Label3_39.Name = "_Label3_39"
        Me._Label3_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_39.Size = New System.Drawing.Size(155, 17)
        Me._Label3_39.TabIndex = 89
        Me._Label3_39.Text = "Theft"
        '
        '_Label3_38
        '
        Me._Label3_38.BackColor = System.Drawing.Color.White
        Me._Label3_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_38, CType(38, Short))
        Me._Label3_38.Location = New System.Drawing.Point(433, 639)
        Me._Label3_38.Name = "_Label3_38"
        Me._Label3_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_38.Size = New System.Drawing.Size(101, 17)
        Me._Label3_38.TabIndex = 86
        Me._Label3_38.Text = "Policy Fee  "
        '
        '_Label3_37
        '
        Me._Label3_37.BackColor = System.Drawing.Color.White
        Me._Label3_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_37, CType(37, Short))
        Me._Label3_37.Location = New System.Drawing.Point(42, 639)
        Me._Label3_37.Name = "_Label3_37"
        Me._Label3_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_37.Size = New System.Drawing.Size(155, 17)
        Me._Label3_37.TabIndex = 85
        Me._Label3_37.Text = "Contents    "
        '
        '_Label3_36
        '
        Me._Label3_36.BackColor = System.Drawing.Color.White
        Me._Label3_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_36, CType(36, Short))
        Me._Label3_36.Location = New System.Drawing.Point(432, 613)
        Me._Label3_36.Name = "_Label3_36"
        Me._Label3_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_36.Size = New System.Drawing.Size(101, 17)
        Me._Label3_36.TabIndex = 82
        Me._Label3_36.Text = "Premium     "
        '
        '_Label3_35
        '
        Me._Label3_35.BackColor = System.Drawing.Color.White
        Me._Label3_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_35, CType(35, Short))
        Me._Label3_35.Location = New System.Drawing.Point(42, 612)
        Me._Label3_35.Name = "_Label3_35"
        Me._Label3_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_35.Size = New System.Drawing.Size(155, 17)
        Me._Label3_35.TabIndex = 81
        Me._Label3_35.Text = "Value     "
        '
        '_Label3_34
        '
        Me._Label3_34.BackColor = System.Drawing.Color.White
        Me._Label3_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_34, CType(34, Short))
        Me._Label3_34.Location = New System.Drawing.Point(42, 551)
        Me._Label3_34.Name = "_Label3_34"
        Me._Label3_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_34.Size = New System.Drawing.Size(113, 17)
        Me._Label3_34.TabIndex = 78
        Me._Label3_34.Text = "Company:"
        '
        '_Label3_33
        '
        Me._Label3_33.BackColor = System.Drawing.Color.White
        Me._Label3_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_33, CType(33, Short))
        Me._Label3_33.Location = New System.Drawing.Point(278, 527)
        Me._Label3_33.Name = "_Label3_33"
        Me._Label3_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_33.Size = New System.Drawing.Size(318, 17)
        Me._Label3_33.TabIndex = 76
        Me._Label3_33.Text = "Has applicant filed bankruptcy or foreclosure?"
        '
        '_Label3_32
        '
        Me._Label3_32.BackColor = System.Drawing.Color.White
        Me._Label3_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_32, CType(32, Short))
        Me._Label3_32.Location = New System.Drawing.Point(42, 525)
        Me._Label3_32.Name = "_Label3_32"
        Me._Label3_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_32.Size = New System.Drawing.Size(113, 17)
        Me._Label3_32.TabIndex = 74
        Me._Label3_32.Text = "Any Pets:"
        '
        '_Label3_31
        '
        Me._Label3_31.BackColor = System.Drawing.Color.White
        Me._Label3_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_31, CType(31, Short))
        Me._Label3_31.Location = New System.Drawing.Point(429, 501)
        Me._Label3_31.Name = "_Label3_31"
        Me._Label3_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_31.Size = New System.Drawing.Size(145, 17)
        Me._Label3_31.TabIndex = 72
        Me._Label3_31.Text = "Tenant:"
        '
        '_Label3_30
        '
        Me._Label3_30.BackColor = System.Drawing.Color.White
        Me._Label3_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_30, CType(30, Short))
        Me._Label3_30.Location = New System.Drawing.Point(43, 502)
        Me._Label3_30.Name = "_Label3_30"
        Me._Label3_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_30.Size = New System.Drawing.Size(88, 17)
        Me._Label3_30.TabIndex = 71
        Me._Label3_30.Text = "Owner:"
        '
        '_Label3_29
        '
        Me._Label3_29.BackColor = System.Drawing.Color.White
        Me._Label3_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_29, CType(29, Short))
        Me._Label3_29.Location = New System.Drawing.Point(477, 477)
        Me._Label3_29.Name = "_Label3_29"
        Me._Label3_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_29.Size = New System.Drawing.Size(113, 17)
        Me._Label3_29.TabIndex = 70
        Me._Label3_29.Text = "Fire Place:"
        '
        '_Label3_28
        '
        Me._Label3_28.BackColor = System.Drawing.Color.White
        Me._Label3_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_28, CType(28, Short))
        Me._Label3_28.Location = New System.Drawing.Point(278, 478)
        Me._Label3_28.Name = "_Label3_28"
        Me._Label3_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_28.Size = New System.Drawing.Size(113, 17)
        Me._Label3_28.TabIndex = 69
        Me._Label3_28.Text = "Skirted:"
        '
        '_Label3_27
        '
        Me._Label3_27.BackColor = System.Drawing.Color.White
        Me._Label3_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_27, CType(27, Short))
        Me._Label3_27.Location = New System.Drawing.Point(45, 475)
        Me._Label3_27.Name = "_Label3_27"
        Me._Label3_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_27.Size = New System.Drawing.Size(79, 17)
        Me._Label3_27.TabIndex = 68
        Me._Label3_27.Text = "Park Name:"
        '
        '_Label3_26
        '
        Me._Label3_26.BackColor = System.Drawing.Color.White
        Me._Label3_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_26, CType(26, Short))
        Me._Label3_26.Location = New System.Drawing.Point(42, 453)
        Me._Label3_26.Name = "_Label3_26"
        Me._Label3_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_26.Size = New System.Drawing.Size(227, 17)
        Me._Label3_26.TabIndex = 67
        Me._Label3_26.Text = "Inside or Outside Mobile Home Park:"
        '
        '_Label3_25
        '
        Me._Label3_25.BackColor = System.Drawing.Color.White
        Me._Label3_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_25, CType(25, Short))
        Me._Label3_25.Location = New System.Drawing.Point(521, 427)
        Me._Label3_25.Name = "_Label3_25"
        Me._Label3_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_25.Size = New System.Drawing.Size(145, 17)
        Me._Label3_25.TabIndex = 66
        Me._Label3_25.Text = "Other:"
        '
        '_Label3_24
        '
        Me._Label3_24.BackColor = System.Drawing.Color.White
        Me._Label3_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_24, CType(24, Short))
        Me._Label3_24.Location = New System.Drawing.Point(342, 431)
        Me._Label3_24.Name = "_Label3_24"
        Me._Label3_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_24.Size = New System.Drawing.Size(145, 17)
        Me._Label3_24.TabIndex = 65
        Me._Label3_24.Text = "Hard Board:"
        '
        '_Label3_23
        '
        Me._Label3_23.BackColor = System.Drawing.Color.White
        Me._Label3_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_23, CType(23, Short))
        Me._Label3_23.Location = New System.Drawing.Point(44, 428)
        Me._Label3_23.Name = "_Label3_23"
        Me._Label3_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_23.Size = New System.Drawing.Size(197, 17)
        Me._Label3_23.TabIndex = 64
        Me._Label3_23.Text = "Type of Siding:           Aluminum"
        '
        '_Label3_22
        '
        Me._Label3_22.BackColor = System.Drawing.Color.White
        Me._Label3_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_22, CType(22, Short))
        Me._Label3_22.Location = New System.Drawing.Point(477, 402)
        Me._Label3_22.Name = "_Label3_22"
        Me._Label3_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_22.Size = New System.Drawing.Size(113, 17)
        Me._Label3_22.TabIndex = 63
        Me._Label3_22.Text = "Tied Down:"
        '
        '_Label3_21
        '
        Me._Label3_21.BackColor = System.Drawing.Color.White
        Me._Label3_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_21, CType(21, Short))
        Me._Label3_21.Location = New System.Drawing.Point(255, 402)
        Me._Label3_21.Name = "_Label3_21"
        Me._Label3_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_21.Size = New System.Drawing.Size(113, 17)
        Me._Label3_21.TabIndex = 62
        Me._Label3_21.Text = "Length x Width:"
        '
        '_Label3_20
        '
        Me._Label3_20.BackColor = System.Drawing.Color.White
        Me._Label3_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_20, CType(20, Short))
        Me._Label3_20.Location = New System.Drawing.Point(45, 400)
        Me._Label3_20.Name = "_Label3_20"
        Me._Label3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_20.Size = New System.Drawing.Size(64, 17)
        Me._Label3_20.TabIndex = 61
        Me._Label3_20.Text = "Year Built:"
        '
        '_Label3_19
        '
        Me._Label3_19.BackColor = System.Drawing.Color.White
        Me._Label3_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_19, CType(19, Short))
        Me._Label3_19.Location = New System.Drawing.Point(430, 376)
        Me._Label3_19.Name = "_Label3_19"
        Me._Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_19.Size = New System.Drawing.Size(145, 17)
        Me._Label3_19.TabIndex = 60
        Me._Label3_19.Text = "Model:"
        '
        '_Label3_8
        '
        Me._Label3_8.BackColor = System.Drawing.Color.White
        Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
        Me._Label3_8.Location = New System.Drawing.Point(44, 377)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_8.Size = New System.Drawing.Size(133, 17)
        Me._Label3_8.TabIndex = 59
        Me._Label3_8.Text = "Mobile Home Make:"
        '
        '_Label3_18
        '
        Me._Label3_18.BackColor = System.Drawing.Color.White
        Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
        Me._Label3_18.Location = New System.Drawing.Point(43, 352)
        Me._Label3_18.Name = "_Label3_18"
        Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_18.Size = New System.Drawing.Size(172, 17)
        Me._Label3_18.TabIndex = 58
        Me._Label3_18.Text = "If Yes, then amount paid:"
        '
        '_Label3_17
        '
        Me._Label3_17.BackColor = System.Drawing.Color.White
        Me._Label3_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_17, CType(17, Short))
        Me._Label3_17.Location = New System.Drawing.Point(44, 329)
        Me._Label3_17.Name = "_Label3_17"
        Me._Label3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_17.Size = New System.Drawing.Size(172, 17)
        Me._Label3_17.TabIndex = 57
        Me._Label3_17.Text = "Claims/Losses in last 3 yrs:"
        '
        '_Label3_14
        '
        Me._Label3_14.BackColor = System.Drawing.Color.White
        Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
        Me._Label3_14.Location = New System.Drawing.Point(432, 301)
        Me._Label3_14.Name = "_Label3_14"
        Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_14.Size = New System.Drawing.Size(145, 17)
        Me._Label3_14.TabIndex = 56
        Me._Label3_14.Text = "Expiration:"
        '
        '_Label3_13
        '
        Me._Label3_13.BackColor = System.Drawing.Color.White
        Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
        Me._Label3_13.Location = New System.Drawing.Point(46, 302)
        Me._Label3_13.Name = "_Label3_13"
        Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_13.Size = New System.Drawing.Size(88, 17)
        Me._Label3_13.TabIndex = 55
        Me._Label3_13.Text = "Prior Cov:"
        '
        '_Label3_12
        '
        Me._Label3_12.BackColor = System.Drawing.Color.White
        Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
        Me._Label3_12.Location = New System.Drawing.Point(44, 276)
        Me._Label3_12.Name = "_Label3_12"
        Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_12.Size = New System.Drawing.Size(145, 17)
        Me._Label3_12.TabIndex = 54
        Me._Label3_12.Text = "Coverage Requested:"
        '
        '_Label3_11
        '
        Me._Label3_11.BackColor = System.Drawing.Color.White
        Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
        Me._Label3_11.Location = New System.Drawing.Point(507, 174)
        Me._Label3_11.Name = "_Label3_11"
        Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_11.Size = New System.Drawing.Size(112, 17)
        Me._Label3_11.TabIndex = 53
        Me._Label3_11.Text = "DOB:"
        '
        '_Label3_10
        '
        Me._Label3_10.BackColor = System.Drawing.Color.White
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
        Me._Label3_10.Location = New System.Drawing.Point(435, 221)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.Size = New System.Drawing.Size(145, 17)
        Me._Label3_10.TabIndex = 52
        Me._Label3_10.Text = "County:"
        '
        '_Label3_9
        '
        Me._Label3_9.BackColor = System.Drawing.Color.White
        Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
        Me._Label3_9.Location = New System.Drawing.Point(49, 222)
        Me._Label3_9.Name = "_Label3_9"
        Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_9.Size = New System.Drawing.Size(88, 17)
        Me._Label3_9.TabIndex = 51
        Me._Label3_9.Text = "City:"
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.Color.White
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(388, 148)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(85, 17)
        Me._Label3_1.TabIndex = 50
        Me._Label3_1.Text = "Telephone#: "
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
        Me._lblText_0.TabIndex = 49
        Me._lblText_0.Visible = False
        '
        'pic
        '
        Me.pic.Cursor = System.Windows.Forms.Cursors.Default
        Me.pic.Location = New System.Drawing.Point(1, 0)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(65, 65)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 112
        Me.pic.TabStop = False
        '
        '_Label3_15
        '
        Me._Label3_15.BackColor = System.Drawing.Color.White
        Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
        Me._Label3_15.Location = New System.Drawing.Point(42, 586)
        Me._Label3_15.Name = "_Label3_15"
        Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_15.Size = New System.Drawing.Size(169, 21)
        Me._Label3_15.TabIndex = 47
        Me._Label3_15.Text = "Coverages:"
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.White
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(257, 72)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(41, 17)
        Me._Label2_4.TabIndex = 46
        Me._Label2_4.Text = "Fax:"
        '
        'label1
        '
        Me.label1.BackColor = System.Drawing.Color.White
        Me.label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label1.Location = New System.Drawing.Point(73, 72)
        Me.label1.Name = "label1"
        Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label1.Size = New System.Drawing.Size(49, 17)
        Me.label1.TabIndex = 45
        Me.label1.Text = "Phone:"
        '
        '_lblAgency_8
        '
        Me._lblAgency_8.BackColor = System.Drawing.Color.White
        Me._lblAgency_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_8, CType(8, Short))
        Me._lblAgency_8.Location = New System.Drawing.Point(313, 72)
        Me._lblAgency_8.Name = "_lblAgency_8"
        Me._lblAgency_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_8.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_8.TabIndex = 44
        '
        '_lblAgency_7
        '
        Me._lblAgency_7.BackColor = System.Drawing.Color.White
        Me._lblAgency_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_7, CType(7, Short))
        Me._lblAgency_7.Location = New System.Drawing.Point(505, 72)
        Me._lblAgency_7.Name = "_lblAgency_7"
        Me._lblAgency_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_7.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_7.TabIndex = 43
        Me._lblAgency_7.Text = "Ph2"
        Me._lblAgency_7.Visible = False
        '
        '_lblAgency_6
        '
        Me._lblAgency_6.BackColor = System.Drawing.Color.White
        Me._lblAgency_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_6, CType(6, Short))
        Me._lblAgency_6.Location = New System.Drawing.Point(129, 72)
        Me._lblAgency_6.Name = "_lblAgency_6"
        Me._lblAgency_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_6.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_6.TabIndex = 42
        '
        '_lblAgency_5
        '
        Me._lblAgency_5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._lblAgency_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_5, CType(5, Short))
        Me._lblAgency_5.Location = New System.Drawing.Point(570, -58)
        Me._lblAgency_5.Name = "_lblAgency_5"
        Me._lblAgency_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_5.Size = New System.Drawing.Size(81, 17)
        Me._lblAgency_5.TabIndex = 41
        '
        '_lblAgency_4
        '
        Me._lblAgency_4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._lblAgency_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_4, CType(4, Short))
        Me._lblAgency_4.Location = New System.Drawing.Point(530, -58)
        Me._lblAgency_4.Name = "_lblAgency_4"
        Me._lblAgency_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_4.Size = New System.Drawing.Size(33, 17)
        Me._lblAgency_4.TabIndex = 40
        '
        '_lblAgency_3
        '
        Me._lblAgency_3.BackColor = System.Drawing.Color.White
        Me._lblAgency_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_3, CType(3, Short))
        Me._lblAgency_3.Location = New System.Drawing.Point(73, 48)
        Me._lblAgency_3.Name = "_lblAgency_3"
        Me._lblAgency_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_3.Size = New System.Drawing.Size(73, 17)
        Me._lblAgency_3.TabIndex = 39
        '
        '_lblAgency_2
        '
        Me._lblAgency_2.BackColor = System.Drawing.Color.White
        Me._lblAgency_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_2, CType(2, Short))
        Me._lblAgency_2.Location = New System.Drawing.Point(369, 32)
        Me._lblAgency_2.Name = "_lblAgency_2"
        Me._lblAgency_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_2.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_2.TabIndex = 38
        Me._lblAgency_2.Text = "Line2"
        Me._lblAgency_2.Visible = False
        '
        '_lblAgency_0
        '
        Me._lblAgency_0.BackColor = System.Drawing.Color.White
        Me._lblAgency_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_0.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_0, CType(0, Short))
        Me._lblAgency_0.Location = New System.Drawing.Point(73, 0)
        Me._lblAgency_0.Name = "_lblAgency_0"
        Me._lblAgency_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_0.Size = New System.Drawing.Size(529, 33)
        Me._lblAgency_0.TabIndex = 37
        Me._lblAgency_0.Text = "Insurance Agency"
        '
        '_lblAgency_1
        '
        Me._lblAgency_1.BackColor = System.Drawing.Color.White
        Me._lblAgency_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_1, CType(1, Short))
        Me._lblAgency_1.Location = New System.Drawing.Point(73, 32)
        Me._lblAgency_1.Name = "_lblAgency_1"
        Me._lblAgency_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_1.Size = New System.Drawing.Size(321, 17)
        Me._lblAgency_1.TabIndex = 36
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.Color.White
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(50, 150)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(145, 17)
        Me._Label3_3.TabIndex = 35
        Me._Label3_3.Text = "Quote Date:"
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.White
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(51, 176)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(73, 17)
        Me._Label3_0.TabIndex = 34
        Me._Label3_0.Text = "Name:"
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.Color.White
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(50, 198)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(73, 17)
        Me._Label3_2.TabIndex = 33
        Me._Label3_2.Text = "Address:"
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.Color.White
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(43, 111)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(641, 25)
        Me._Label3_4.TabIndex = 32
        Me._Label3_4.Text = "Mobile/Manufatured Home Quote Sheet"
        Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_5
        '
        Me._Label3_5.BackColor = System.Drawing.Color.White
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(48, 245)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(113, 17)
        Me._Label3_5.TabIndex = 31
        Me._Label3_5.Text = "Zip Code:"
        '
        'MainMenu1
        '
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuExit})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(792, 24)
        Me.MainMenu1.TabIndex = 2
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
        'frmQMobilHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(792, 1002)
        Me.Controls.Add(Me.Frame)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 42)
        Me.MinimizeBox = False
        Me.Name = "frmQMobilHome"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Mobile Home Quote Sheet"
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
