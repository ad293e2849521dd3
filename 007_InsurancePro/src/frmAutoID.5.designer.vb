Partial Friend Class frmAutoID
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoID))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdVeh = New System.Windows.Forms.Button
		Me._TextBox_1 = New System.Windows.Forms.TextBox
		Me._TextBox_2 = New System.Windows.Forms.TextBox
		Me._TextBox_3 = New System.Windows.Forms.TextBox
		Me._TextBox_4 = New System.Windows.Forms.TextBox
		Me._TextBox_5 = New System.Windows.Forms.TextBox
		Me._TextBox_6 = New System.Windows.Forms.TextBox
		Me._TextBox_7 = New System.Windows.Forms.TextBox
		Me._TextBox_8 = New System.Windows.Forms.TextBox
		Me._TextBox_9 = New System.Windows.Forms.TextBox
		Me._TextBox_10 = New System.Windows.Forms.TextBox
		Me._TextBox_11 = New System.Windows.Forms.TextBox
		Me._TextBox_12 = New System.Windows.Forms.TextBox
		Me._TextBox_13 = New System.Windows.Forms.TextBox
		Me._TextBox_14 = New System.Windows.Forms.TextBox
		Me._TextBox_15 = New System.Windows.Forms.TextBox
		Me._TextBox_16 = New System.Windows.Forms.TextBox
		Me._Check_1 = New System.Windows.Forms.CheckBox
		Me._Check_2 = New System.Windows.Forms.CheckBox
		Me._Check_3 = New System.Windows.Forms.CheckBox
		Me._Check_4 = New System.Windows.Forms.CheckBox
		Me._ctlLabel_1 = New System.Windows.Forms.Label
		Me._ctlLabel_2 = New System.Windows.Forms.Label
		Me._ctlLabel_3 = New System.Windows.Forms.Label
		Me._ctlLabel_4 = New System.Windows.Forms.Label
		Me._ctlLabel_5 = New System.Windows.Forms.Label
		Me._ctlLabel_6 = New System.Windows.Forms.Label
		Me._ctlLine_1 = New System.Windows.Forms.Label
		Me._ctlLine_2 = New System.Windows.Forms.Label
		Me._ctlLine_3 = New System.Windows.Forms.Label
		Me._ctlLine_4 = New System.Windows.Forms.Label
		Me._ctlLine_5 = New System.Windows.Forms.Label
		Me._ctlLine_6 = New System.Windows.Forms.Label
		Me._ctlLine_7 = New System.Windows.Forms.Label
		Me._ctlLine_8 = New System.Windows.Forms.Label
		Me._ctlLine_9 = New System.Windows.Forms.Label
		Me._ctlLine_10 = New System.Windows.Forms.Label
		Me._ctlLine_11 = New System.Windows.Forms.Label
		Me._ctlLine_12 = New System.Windows.Forms.Label
		Me._ctlLine_13 = New System.Windows.Forms.Label
		Me._ctlLine_14 = New System.Windows.Forms.Label
		Me._ctlLine_15 = New System.Windows.Forms.Label
		Me._ctlLine_16 = New System.Windows.Forms.Label
		Me._ctlLine_17 = New System.Windows.Forms.Label
		Me._ctlLine_18 = New System.Windows.Forms.Label
		Me._ctlLine_19 = New System.Windows.Forms.Label
		Me._ctlLine_20 = New System.Windows.Forms.Label
		Me._ctlLine_21 = New System.Windows.Forms.Label
		Me._ctlLine_22 = New System.Windows.Forms.Label
		Me._ctlLine_23 = New System.Windows.Forms.Label
		Me._ctlLine_24 = New System.Windows.Forms.Label
		Me._ctlLine_25 = New System.Windows.Forms.Label
		Me._ctlLine_26 = New System.Windows.Forms.Label
		Me._ctlLine_27 = New System.Windows.Forms.Label
		Me._ctlLine_28 = New System.Windows.Forms.Label
		Me._ctlLine_29 = New System.Windows.Forms.Label
		Me._ctlLine_30 = New System.Windows.Forms.Label
		Me._ctlLine_31 = New System.Windows.Forms.Label
		Me._ctlLine_32 = New System.Windows.Forms.Label
		Me._ctlLine_33 = New System.Windows.Forms.Label
		Me._ctlLine_34 = New System.Windows.Forms.Label
		Me._ctlLine_35 = New System.Windows.Forms.Label
		Me._ctlLine_36 = New System.Windows.Forms.Label
		Me._ctlLabel_7 = New System.Windows.Forms.Label
		Me._ctlLabel_8 = New System.Windows.Forms.Label
		Me._ctlLabel_9 = New System.Windows.Forms.Label
		Me._ctlLabel_10 = New System.Windows.Forms.Label
		Me._ctlLabel_11 = New System.Windows.Forms.Label
		Me._ctlLabel_12 = New System.Windows.Forms.Label
		Me._ctlLabel_13 = New System.Windows.Forms.Label
		Me._ctlLabel_14 = New System.Windows.Forms.Label
		Me._ctlLabel_15 = New System.Windows.Forms.Label
		Me._ctlLabel_16 = New System.Windows.Forms.Label
		Me._ctlLabel_17 = New System.Windows.Forms.Label
		Me._ctlLabel_18 = New System.Windows.Forms.Label
		Me._ctlLabel_19 = New System.Windows.Forms.Label
		Me._ctlLabel_20 = New System.Windows.Forms.Label
		Me._ctlLabel_21 = New System.Windows.Forms.Label
		Me._ctlLabel_22 = New System.Windows.Forms.Label
		Me._ctlLabel_23 = New System.Windows.Forms.Label
		Me._ctlLabel_24 = New System.Windows.Forms.Label
		Me._ctlLabel_25 = New System.Windows.Forms.Label
		Me._ctlLabel_26 = New System.Windows.Forms.Label
		Me._ctlLabel_27 = New System.Windows.Forms.Label
		Me._ctlLabel_28 = New System.Windows.Forms.Label
		Me._ctlLabel_29 = New System.Windows.Forms.Label
		Me._ctlLabel_30 = New System.Windows.Forms.Label
		Me._ctlLabel_31 = New System.Windows.Forms.Label
		Me._ctlLabel_32 = New System.Windows.Forms.Label
		Me._ctlLabel_33 = New System.Windows.Forms.Label
		Me._ctlLabel_34 = New System.Windows.Forms.Label
		Me._ctlLabel_35 = New System.Windows.Forms.Label
		Me._ctlLabel_36 = New System.Windows.Forms.Label
		Me._ctlLabel_37 = New System.Windows.Forms.Label
		Me._ctlLabel_38 = New System.Windows.Forms.Label
		Me._ctlLabel_39 = New System.Windows.Forms.Label
		Me._ctlLabel_40 = New System.Windows.Forms.Label
		Me._ctlLabel_41 = New System.Windows.Forms.Label
		Me._ctlLabel_42 = New System.Windows.Forms.Label
		Me._ctlLabel_43 = New System.Windows.Forms.Label
		Me._ctlLabel_44 = New System.Windows.Forms.Label
		Me._ctlLabel_45 = New System.Windows.Forms.Label
		Me._ctlLabel_46 = New System.Windows.Forms.Label
		Me._ctlLabel_47 = New System.Windows.Forms.Label
		Me._ctlLabel_48 = New System.Windows.Forms.Label
		Me._ctlLabel_49 = New System.Windows.Forms.Label
		Me._ctlLabel_50 = New System.Windows.Forms.Label
		Me._ctlLabel_51 = New System.Windows.Forms.Label
		Me._ctlLabel_52 = New System.Windows.Forms.Label
		Me._ctlLabel_53 = New System.Windows.Forms.Label
		Me._ctlLabel_54 = New System.Windows.Forms.Label
		Me._ctlLabel_55 = New System.Windows.Forms.Label
		Me._ctlLabel_56 = New System.Windows.Forms.Label
		Me._ctlLabel_57 = New System.Windows.Forms.Label
		Me._ctlLabel_58 = New System.Windows.Forms.Label
		Me._ctlLabel_59 = New System.Windows.Forms.Label
		Me._ctlLabel_60 = New System.Windows.Forms.Label
		Me._ctlLabel_61 = New System.Windows.Forms.Label
		Me._ctlLabel_62 = New System.Windows.Forms.Label
		Me._ctlLabel_63 = New System.Windows.Forms.Label
		Me._ctlLabel_64 = New System.Windows.Forms.Label
		Me._ctlLabel_65 = New System.Windows.Forms.Label
		Me._ctlLabel_66 = New System.Windows.Forms.Label
		Me._ctlLabel_67 = New System.Windows.Forms.Label
		Me._ctlLabel_68 = New System.Windows.Forms.Label
		Me._ctlLabel_69 = New System.Windows.Forms.Label
		Me._ctlLabel_70 = New System.Windows.Forms.Label
		Me._ctlLabel_71 = New System.Windows.Forms.Label
		Me._ctlLabel_72 = New System.Windows.Forms.Label
		Me._ctlLabel_73 = New System.Windows.Forms.Label
		Me._ctlLabel_74 = New System.Windows.Forms.Label
		Me._ctlLabel_75 = New System.Windows.Forms.Label
		Me._ctlLabel_76 = New System.Windows.Forms.Label
		Me._ctlLabel_77 = New System.Windows.Forms.Label
		Me._ctlLabel_78 = New System.Windows.Forms.Label
		Me._ctlLabel_79 = New System.Windows.Forms.Label
		Me._ctlLabel_80 = New System.Windows.Forms.Label
		Me._ctlLabel_81 = New System.Windows.Forms.Label
		Me._ctlLabel_82 = New System.Windows.Forms.Label
		Me._ctlLabel_83 = New System.Windows.Forms.Label
		Me._ctlLabel_84 = New System.Windows.Forms.Label
		Me._ctlLabel_85 = New System.Windows.Forms.Label
		Me._ctlLabel_86 = New System.Windows.Forms.Label
		Me._ctlLabel_87 = New System.Windows.Forms.Label
		Me._ctlLabel_88 = New System.Windows.Forms.Label
		Me._ctlLabel_89 = New System.Windows.Forms.Label
		Me._ctlLabel_90 = New System.Windows.Forms.Label
		Me._ctlLabel_91 = New System.Windows.Forms.Label
		Me._ctlLabel_92 = New System.Windows.Forms.Label
		Me._ctlLabel_93 = New System.Windows.Forms.Label
		Me._ctlLabel_94 = New System.Windows.Forms.Label
		Me._ctlLabel_95 = New System.Windows.Forms.Label
		Me._ctlLabel_96 = New System.Windows.Forms.Label
		Me._ctlLabel_97 = New System.Windows.Forms.Label
		Me._ctlLabel_98 = New System.Windows.Forms.Label
		Me._ctlLabel_99 = New System.Windows.Forms.Label
		Me._ctlLabel_100 = New System.Windows.Forms.Label
		Me._ctlLabel_101 = New System.Windows.Forms.Label
		Me._ctlLabel_102 = New System.Windows.Forms.Label
		Me._ctlLabel_103 = New System.Windows.Forms.Label
		Me._ctlLabel_104 = New System.Windows.Forms.Label
		Me._ctlLabel_105 = New System.Windows.Forms.Label
		Me._ctlLabel_106 = New System.Windows.Forms.Label
		Me._ctlLabel_107 = New System.Windows.Forms.Label
		Me._ctlLabel_108 = New System.Windows.Forms.Label
		Me._ctlLabel_109 = New System.Windows.Forms.Label
		Me._ctlLabel_110 = New System.Windows.Forms.Label
		Me._ctlLabel_111 = New System.Windows.Forms.Label
		Me._ctlLabel_112 = New System.Windows.Forms.Label
		Me._ctlLabel_113 = New System.Windows.Forms.Label
		Me._ctlLabel_114 = New System.Windows.Forms.Label
		Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.ctlLabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.ctlLine = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem
		Me.Panel1 = New System.Windows.Forms.Panel
		CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ctlLine, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainMenu1.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdVeh
		'
		Me.cmdVeh.BackColor = System.Drawing.SystemColors.Control
		Me.cmdVeh.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdVeh.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdVeh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdVeh.Location = New System.Drawing.Point(415, 150)
		Me.cmdVeh.Name = "cmdVeh"
		Me.cmdVeh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdVeh.Size = New System.Drawing.Size(86, 17)
		Me.cmdVeh.TabIndex = 134
		Me.cmdVeh.Text = "Choose Vehicle"
		Me.cmdVeh.UseVisualStyleBackColor = False
		'
		'_TextBox_1
		'
		Me._TextBox_1.AcceptsReturn = True
		Me._TextBox_1.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_1, CType(1, Short))
		Me._TextBox_1.Location = New System.Drawing.Point(49, 24)
		Me._TextBox_1.MaxLength = 0
		Me._TextBox_1.Name = "_TextBox_1"
		Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_1.Size = New System.Drawing.Size(77, 13)
		Me._TextBox_1.TabIndex = 114
		'
		'_TextBox_2
		'
		Me._TextBox_2.AcceptsReturn = True
		Me._TextBox_2.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_2, CType(2, Short))
		Me._TextBox_2.Location = New System.Drawing.Point(48, 72)
		Me._TextBox_2.MaxLength = 0
		Me._TextBox_2.Name = "_TextBox_2"
		Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_2.Size = New System.Drawing.Size(116, 13)
		Me._TextBox_2.TabIndex = 115
		'
		'_TextBox_3
		'
		Me._TextBox_3.AcceptsReturn = True
		Me._TextBox_3.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_3, CType(3, Short))
		Me._TextBox_3.Location = New System.Drawing.Point(179, 72)
		Me._TextBox_3.MaxLength = 0
		Me._TextBox_3.Name = "_TextBox_3"
		Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_3.Size = New System.Drawing.Size(204, 13)
		Me._TextBox_3.TabIndex = 116
		'
		'_TextBox_4
		'
		Me._TextBox_4.AcceptsReturn = True
		Me._TextBox_4.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_4, CType(4, Short))
		Me._TextBox_4.Location = New System.Drawing.Point(49, 103)
		Me._TextBox_4.MaxLength = 0
		Me._TextBox_4.Name = "_TextBox_4"
		Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_4.Size = New System.Drawing.Size(154, 13)
		Me._TextBox_4.TabIndex = 117
		'
		'_TextBox_5
		'
		Me._TextBox_5.AcceptsReturn = True
		Me._TextBox_5.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_5, CType(5, Short))
		Me._TextBox_5.Location = New System.Drawing.Point(212, 103)
		Me._TextBox_5.MaxLength = 0
		Me._TextBox_5.Name = "_TextBox_5"
		Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_5.Size = New System.Drawing.Size(77, 13)
		Me._TextBox_5.TabIndex = 118
		'
		'_TextBox_6
		'
		Me._TextBox_6.AcceptsReturn = True
		Me._TextBox_6.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_6, CType(6, Short))
		Me._TextBox_6.Location = New System.Drawing.Point(337, 103)
		Me._TextBox_6.MaxLength = 0
		Me._TextBox_6.Name = "_TextBox_6"
		Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_6.Size = New System.Drawing.Size(164, 13)
		Me._TextBox_6.TabIndex = 119
		'
		'_TextBox_7
		'
		Me._TextBox_7.AcceptsReturn = True
		Me._TextBox_7.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_7, CType(7, Short))
		Me._TextBox_7.Location = New System.Drawing.Point(49, 135)
		Me._TextBox_7.MaxLength = 0
		Me._TextBox_7.Name = "_TextBox_7"
		Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_7.Size = New System.Drawing.Size(39, 13)
		Me._TextBox_7.TabIndex = 120
		'
		'_TextBox_8
		'
		Me._TextBox_8.AcceptsReturn = True
		Me._TextBox_8.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_8, CType(8, Short))
		Me._TextBox_8.Location = New System.Drawing.Point(97, 135)
		Me._TextBox_8.MaxLength = 0
		Me._TextBox_8.Name = "_TextBox_8"
		Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_8.Size = New System.Drawing.Size(154, 13)
		Me._TextBox_8.TabIndex = 121
		'
		'_TextBox_9
		'
		Me._TextBox_9.AcceptsReturn = True
		Me._TextBox_9.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_9, CType(9, Short))
		Me._TextBox_9.Location = New System.Drawing.Point(260, 135)
		Me._TextBox_9.MaxLength = 0
		Me._TextBox_9.Name = "_TextBox_9"
		Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_9.Size = New System.Drawing.Size(240, 13)
		Me._TextBox_9.TabIndex = 122
		'
		'_TextBox_10
		'
		Me._TextBox_10.AcceptsReturn = True
		Me._TextBox_10.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_10, CType(10, Short))
		Me._TextBox_10.Location = New System.Drawing.Point(49, 168)
		Me._TextBox_10.MaxLength = 0
		Me._TextBox_10.Name = "_TextBox_10"
		Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_10.Size = New System.Drawing.Size(452, 13)
		Me._TextBox_10.TabIndex = 123
		'
		'_TextBox_11
		'
		Me._TextBox_11.AcceptsReturn = True
		Me._TextBox_11.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_11, CType(11, Short))
		Me._TextBox_11.Location = New System.Drawing.Point(49, 183)
		Me._TextBox_11.MaxLength = 0
		Me._TextBox_11.Name = "_TextBox_11"
		Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_11.Size = New System.Drawing.Size(452, 13)
		Me._TextBox_11.TabIndex = 124
		'
		'_TextBox_12
		'
		Me._TextBox_12.AcceptsReturn = True
		Me._TextBox_12.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_12, CType(12, Short))
		Me._TextBox_12.Location = New System.Drawing.Point(49, 199)
		Me._TextBox_12.MaxLength = 0
		Me._TextBox_12.Name = "_TextBox_12"
		Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_12.Size = New System.Drawing.Size(432, 13)
		Me._TextBox_12.TabIndex = 125
		'
		'_TextBox_13
		'
		Me._TextBox_13.AcceptsReturn = True
		Me._TextBox_13.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_13, CType(13, Short))
		Me._TextBox_13.Location = New System.Drawing.Point(102, 231)
		Me._TextBox_13.MaxLength = 0
		Me._TextBox_13.Name = "_TextBox_13"
		Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_13.Size = New System.Drawing.Size(394, 13)
		Me._TextBox_13.TabIndex = 126
		'
		'_TextBox_14
		'
		Me._TextBox_14.AcceptsReturn = True
		Me._TextBox_14.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_14, CType(14, Short))
		Me._TextBox_14.Location = New System.Drawing.Point(102, 247)
		Me._TextBox_14.MaxLength = 0
		Me._TextBox_14.Name = "_TextBox_14"
		Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_14.Size = New System.Drawing.Size(394, 13)
		Me._TextBox_14.TabIndex = 127
		'
		'_TextBox_15
		'
		Me._TextBox_15.AcceptsReturn = True
		Me._TextBox_15.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_15, CType(15, Short))
		Me._TextBox_15.Location = New System.Drawing.Point(102, 264)
		Me._TextBox_15.MaxLength = 0
		Me._TextBox_15.Name = "_TextBox_15"
		Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_15.Size = New System.Drawing.Size(394, 13)
		Me._TextBox_15.TabIndex = 128
		'
		'_TextBox_16
		'
		Me._TextBox_16.AcceptsReturn = True
		Me._TextBox_16.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_16, CType(16, Short))
		Me._TextBox_16.Location = New System.Drawing.Point(102, 279)
		Me._TextBox_16.MaxLength = 0
		Me._TextBox_16.Name = "_TextBox_16"
		Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_16.Size = New System.Drawing.Size(394, 13)
		Me._TextBox_16.TabIndex = 129
		'
		'_Check_1
		'
		Me._Check_1.BackColor = System.Drawing.Color.White
		Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_1, CType(1, Short))
		Me._Check_1.Location = New System.Drawing.Point(1, -14)
		Me._Check_1.Name = "_Check_1"
		Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_1.Size = New System.Drawing.Size(13, 13)
		Me._Check_1.TabIndex = 130
		Me._Check_1.UseVisualStyleBackColor = False
		'
		'_Check_2
		'
		Me._Check_2.BackColor = System.Drawing.Color.White
		Me._Check_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_2, CType(2, Short))
		Me._Check_2.Location = New System.Drawing.Point(1, -14)
		Me._Check_2.Name = "_Check_2"
		Me._Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_2.Size = New System.Drawing.Size(13, 13)
		Me._Check_2.TabIndex = 131
		Me._Check_2.UseVisualStyleBackColor = False
		'
		'_Check_3
		'
		Me._Check_3.BackColor = System.Drawing.Color.White
		Me._Check_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_3, CType(3, Short))
		Me._Check_3.Location = New System.Drawing.Point(1, -14)
		Me._Check_3.Name = "_Check_3"
		Me._Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_3.Size = New System.Drawing.Size(13, 13)
		Me._Check_3.TabIndex = 132
		Me._Check_3.UseVisualStyleBackColor = False
		'
		'_Check_4
		'
		Me._Check_4.BackColor = System.Drawing.Color.White
		Me._Check_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_4, CType(4, Short))
		Me._Check_4.Location = New System.Drawing.Point(1, -14)
		Me._Check_4.Name = "_Check_4"
		Me._Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_4.Size = New System.Drawing.Size(13, 13)
		Me._Check_4.TabIndex = 133
		Me._Check_4.UseVisualStyleBackColor = False
		'
		'_ctlLabel_1
		'
		Me._ctlLabel_1.AutoSize = True
		Me._ctlLabel_1.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_1, CType(1, Short))
		Me._ctlLabel_1.Location = New System.Drawing.Point(1, -14)
		Me._ctlLabel_1.Name = "_ctlLabel_1"
		Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_1.TabIndex = 0
		'
		'_ctlLabel_2
		'
		Me._ctlLabel_2.AutoSize = True
		Me._ctlLabel_2.BackColor = System.Drawing.Color.White
		Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_2, CType(2, Short))
		Me._ctlLabel_2.Location = New System.Drawing.Point(1, -14)
		Me._ctlLabel_2.Name = "_ctlLabel_2"
		Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_2.TabIndex = 1
		'
		'_ctlLabel_3
		'
		Me._ctlLabel_3.AutoSize = True
		Me._ctlLabel_3.BackColor = System.Drawing.Color.White
		Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_3, CType(3, Short))
		Me._ctlLabel_3.Location = New System.Drawing.Point(1, -14)
		Me._ctlLabel_3.Name = "_ctlLabel_3"
		Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_3.TabIndex = 2
		'
		'_ctlLabel_4
		'
		Me._ctlLabel_4.AutoSize = True
		Me._ctlLabel_4.BackColor = System.Drawing.Color.White
		Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_4, CType(4, Short))
		Me._ctlLabel_4.Location = New System.Drawing.Point(1, -14)
		Me._ctlLabel_4.Name = "_ctlLabel_4"
		Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_4.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_4.TabIndex = 3
		'
		'_ctlLabel_5
		'
		Me._ctlLabel_5.AutoSize = True
		Me._ctlLabel_5.BackColor = System.Drawing.Color.White
		Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_5, CType(5, Short))
		Me._ctlLabel_5.Location = New System.Drawing.Point(1, -14)
		Me._ctlLabel_5.Name = "_ctlLabel_5"
		Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_5.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_5.TabIndex = 4
		'
		'_ctlLabel_6
		'
		Me._ctlLabel_6.AutoSize = True
		Me._ctlLabel_6.BackColor = System.Drawing.Color.White
		Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_6, CType(6, Short))
		Me._ctlLabel_6.Location = New System.Drawing.Point(1, -14)
		Me._ctlLabel_6.Name = "_ctlLabel_6"
		Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_6.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_6.TabIndex = 5
		'
		'_ctlLine_1
		'
		Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
		Me._ctlLine_1.Location = New System.Drawing.Point(25, 6)
		Me._ctlLine_1.Name = "_ctlLine_1"
		Me._ctlLine_1.Size = New System.Drawing.Size(480, 1)
		Me._ctlLine_1.TabIndex = 136
		'
		'_ctlLine_2
		'
		Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
		Me._ctlLine_2.Location = New System.Drawing.Point(25, 6)
		Me._ctlLine_2.Name = "_ctlLine_2"
		Me._ctlLine_2.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_2.TabIndex = 137
		'
		'_ctlLine_3
		'
		Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_3, CType(3, Short))
		Me._ctlLine_3.Location = New System.Drawing.Point(25, 54)
		Me._ctlLine_3.Name = "_ctlLine_3"
		Me._ctlLine_3.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_3.TabIndex = 138
		'
		'_ctlLine_4
		'
		Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_4, CType(4, Short))
		Me._ctlLine_4.Location = New System.Drawing.Point(25, 102)
		Me._ctlLine_4.Name = "_ctlLine_4"
		Me._ctlLine_4.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_4.TabIndex = 139
		'
		'_ctlLine_5
		'
		Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_5, CType(5, Short))
		Me._ctlLine_5.Location = New System.Drawing.Point(25, 150)
		Me._ctlLine_5.Name = "_ctlLine_5"
		Me._ctlLine_5.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_5.TabIndex = 140
		'
		'_ctlLine_6
		'
		Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_6, CType(6, Short))
		Me._ctlLine_6.Location = New System.Drawing.Point(25, 198)
		Me._ctlLine_6.Name = "_ctlLine_6"
		Me._ctlLine_6.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_6.TabIndex = 141
		'
		'_ctlLine_7
		'
		Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_7, CType(7, Short))
		Me._ctlLine_7.Location = New System.Drawing.Point(25, 246)
		Me._ctlLine_7.Name = "_ctlLine_7"
		Me._ctlLine_7.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_7.TabIndex = 142
		'
		'_ctlLine_8
		'
		Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_8, CType(8, Short))
		Me._ctlLine_8.Location = New System.Drawing.Point(25, 294)
		Me._ctlLine_8.Name = "_ctlLine_8"
		Me._ctlLine_8.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_8.TabIndex = 143
		'
		'_ctlLine_9
		'
		Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_9, CType(9, Short))
		Me._ctlLine_9.Location = New System.Drawing.Point(505, 6)
		Me._ctlLine_9.Name = "_ctlLine_9"
		Me._ctlLine_9.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_9.TabIndex = 144
		'
		'_ctlLine_10
		'
		Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_10, CType(10, Short))
		Me._ctlLine_10.Location = New System.Drawing.Point(505, 54)
		Me._ctlLine_10.Name = "_ctlLine_10"
		Me._ctlLine_10.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_10.TabIndex = 145
		'
		'_ctlLine_11
		'
		Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_11, CType(11, Short))
		Me._ctlLine_11.Location = New System.Drawing.Point(505, 102)
		Me._ctlLine_11.Name = "_ctlLine_11"
		Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_11.TabIndex = 146
		'
		'_ctlLine_12
		'
		Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_12, CType(12, Short))
		Me._ctlLine_12.Location = New System.Drawing.Point(505, 150)
		Me._ctlLine_12.Name = "_ctlLine_12"
		Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_12.TabIndex = 147
		'
		'_ctlLine_13
		'
		Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_13, CType(13, Short))
		Me._ctlLine_13.Location = New System.Drawing.Point(505, 198)
		Me._ctlLine_13.Name = "_ctlLine_13"
		Me._ctlLine_13.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_13.TabIndex = 148
		'
		'_ctlLine_14
		'
		Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_14, CType(14, Short))
		Me._ctlLine_14.Location = New System.Drawing.Point(505, 246)
		Me._ctlLine_14.Name = "_ctlLine_14"
		Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_14.TabIndex = 149
		'
		'_ctlLine_15
		'
		Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_15, CType(15, Short))
		Me._ctlLine_15.Location = New System.Drawing.Point(505, 294)
		Me._ctlLine_15.Name = "_ctlLine_15"
		Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_15.TabIndex = 150
		'
		'_ctlLine_16
		'
		Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_16, CType(16, Short))
		Me._ctlLine_16.Location = New System.Drawing.Point(25, 342)
		Me._ctlLine_16.Name = "_ctlLine_16"
		Me._ctlLine_16.Size = New System.Drawing.Size(480, 1)
		Me._ctlLine_16.TabIndex = 151
		'
		'_ctlLine_17
		'
		Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_17, CType(17, Short))
		Me._ctlLine_17.Location = New System.Drawing.Point(92, 233)
		Me._ctlLine_17.Name = "_ctlLine_17"
		Me._ctlLine_17.Size = New System.Drawing.Size(5, 1)
		Me._ctlLine_17.TabIndex = 152
		'
		'_ctlLine_18
		'
		Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_18, CType(18, Short))
		Me._ctlLine_18.Location = New System.Drawing.Point(92, 233)
		Me._ctlLine_18.Name = "_ctlLine_18"
		Me._ctlLine_18.Size = New System.Drawing.Size(1, 5)
		Me._ctlLine_18.TabIndex = 153
		'
		'_ctlLine_19
		'
		Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_19, CType(19, Short))
		Me._ctlLine_19.Location = New System.Drawing.Point(92, 286)
		Me._ctlLine_19.Name = "_ctlLine_19"
		Me._ctlLine_19.Size = New System.Drawing.Size(1, 5)
		Me._ctlLine_19.TabIndex = 154
		'
		'_ctlLine_20
		'
		Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_20, CType(20, Short))
		Me._ctlLine_20.Location = New System.Drawing.Point(92, 291)
		Me._ctlLine_20.Name = "_ctlLine_20"
		Me._ctlLine_20.Size = New System.Drawing.Size(5, 1)
		Me._ctlLine_20.TabIndex = 155
		'
		'_ctlLine_21
		'
		Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_21, CType(21, Short))
		Me._ctlLine_21.Location = New System.Drawing.Point(25, 342)
		Me._ctlLine_21.Name = "_ctlLine_21"
		Me._ctlLine_21.Size = New System.Drawing.Size(480, 1)
		Me._ctlLine_21.TabIndex = 156
		'
		'_ctlLine_22
		'
		Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_22, CType(22, Short))
		Me._ctlLine_22.Location = New System.Drawing.Point(25, 342)
		Me._ctlLine_22.Name = "_ctlLine_22"
		Me._ctlLine_22.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_22.TabIndex = 157
		'
		'_ctlLine_23
		'
		Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_23, CType(23, Short))
		Me._ctlLine_23.Location = New System.Drawing.Point(25, 390)
		Me._ctlLine_23.Name = "_ctlLine_23"
		Me._ctlLine_23.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_23.TabIndex = 158
		'
		'_ctlLine_24
		'
		Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_24, CType(24, Short))
		Me._ctlLine_24.Location = New System.Drawing.Point(25, 438)
		Me._ctlLine_24.Name = "_ctlLine_24"
		Me._ctlLine_24.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_24.TabIndex = 159
		'
		'_ctlLine_25
		'
		Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
		Me._ctlLine_25.Location = New System.Drawing.Point(25, 486)
		Me._ctlLine_25.Name = "_ctlLine_25"
		Me._ctlLine_25.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_25.TabIndex = 160
		'
		'_ctlLine_26
		'
		Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_26, CType(26, Short))
		Me._ctlLine_26.Location = New System.Drawing.Point(25, 534)
		Me._ctlLine_26.Name = "_ctlLine_26"
		Me._ctlLine_26.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_26.TabIndex = 161
		'
		'_ctlLine_27
		'
		Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
		Me._ctlLine_27.Location = New System.Drawing.Point(25, 582)
		Me._ctlLine_27.Name = "_ctlLine_27"
		Me._ctlLine_27.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_27.TabIndex = 162
		'
		'_ctlLine_28
		'
		Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
		Me._ctlLine_28.Location = New System.Drawing.Point(25, 630)
		Me._ctlLine_28.Name = "_ctlLine_28"
		Me._ctlLine_28.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_28.TabIndex = 163
		'
		'_ctlLine_29
		'
		Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
		Me._ctlLine_29.Location = New System.Drawing.Point(505, 342)
		Me._ctlLine_29.Name = "_ctlLine_29"
		Me._ctlLine_29.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_29.TabIndex = 164
		'
		'_ctlLine_30
		'
		Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_30, CType(30, Short))
		Me._ctlLine_30.Location = New System.Drawing.Point(505, 390)
		Me._ctlLine_30.Name = "_ctlLine_30"
		Me._ctlLine_30.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_30.TabIndex = 165
		'
		'_ctlLine_31
		'
		Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_31, CType(31, Short))
		Me._ctlLine_31.Location = New System.Drawing.Point(505, 438)
		Me._ctlLine_31.Name = "_ctlLine_31"
		Me._ctlLine_31.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_31.TabIndex = 166
		'
		'_ctlLine_32
		'
		Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_32, CType(32, Short))
		Me._ctlLine_32.Location = New System.Drawing.Point(505, 486)
		Me._ctlLine_32.Name = "_ctlLine_32"
		Me._ctlLine_32.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_32.TabIndex = 167
		'
		'_ctlLine_33
		'
		Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_33, CType(33, Short))
		Me._ctlLine_33.Location = New System.Drawing.Point(505, 534)
		Me._ctlLine_33.Name = "_ctlLine_33"
		Me._ctlLine_33.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_33.TabIndex = 168
		'
		'_ctlLine_34
		'
		Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_34, CType(34, Short))
		Me._ctlLine_34.Location = New System.Drawing.Point(505, 582)
		Me._ctlLine_34.Name = "_ctlLine_34"
		Me._ctlLine_34.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_34.TabIndex = 169
		'
		'_ctlLine_35
		'
		Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_35, CType(35, Short))
		Me._ctlLine_35.Location = New System.Drawing.Point(505, 630)
		Me._ctlLine_35.Name = "_ctlLine_35"
		Me._ctlLine_35.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_35.TabIndex = 170
		'
		'_ctlLine_36
		'
		Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_36, CType(36, Short))
		Me._ctlLine_36.Location = New System.Drawing.Point(25, 678)
		Me._ctlLine_36.Name = "_ctlLine_36"
		Me._ctlLine_36.Size = New System.Drawing.Size(480, 1)
		Me._ctlLine_36.TabIndex = 171
		'
		'_ctlLabel_7
		'
		Me._ctlLabel_7.AutoSize = True
		Me._ctlLabel_7.BackColor = System.Drawing.Color.White
		Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_7, CType(7, Short))
		Me._ctlLabel_7.Location = New System.Drawing.Point(275, 22)
		Me._ctlLabel_7.Name = "_ctlLabel_7"
		Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_7.Size = New System.Drawing.Size(186, 14)
		Me._ctlLabel_7.TabIndex = 6
		Me._ctlLabel_7.Text = "INSURANCE IDENTIFICATION CARD"
		'
		'_ctlLabel_8
		'
		Me._ctlLabel_8.AutoSize = True
		Me._ctlLabel_8.BackColor = System.Drawing.Color.White
		Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_8, CType(8, Short))
		Me._ctlLabel_8.Location = New System.Drawing.Point(343, 22)
		Me._ctlLabel_8.Name = "_ctlLabel_8"
		Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_8.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_8.TabIndex = 7
		'
		'_ctlLabel_9
		'
		Me._ctlLabel_9.AutoSize = True
		Me._ctlLabel_9.BackColor = System.Drawing.Color.White
		Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_9, CType(9, Short))
		Me._ctlLabel_9.Location = New System.Drawing.Point(435, 22)
		Me._ctlLabel_9.Name = "_ctlLabel_9"
		Me._ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_9.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_9.TabIndex = 8
		'
		'_ctlLabel_10
		'
		Me._ctlLabel_10.AutoSize = True
		Me._ctlLabel_10.BackColor = System.Drawing.Color.White
		Me._ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_10, CType(10, Short))
		Me._ctlLabel_10.Location = New System.Drawing.Point(50, 40)
		Me._ctlLabel_10.Name = "_ctlLabel_10"
		Me._ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_10.Size = New System.Drawing.Size(40, 10)
		Me._ctlLabel_10.TabIndex = 9
		Me._ctlLabel_10.Text = "( STATE )"
		'
		'_ctlLabel_11
		'
		Me._ctlLabel_11.AutoSize = True
		Me._ctlLabel_11.BackColor = System.Drawing.Color.White
		Me._ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_11, CType(11, Short))
		Me._ctlLabel_11.Location = New System.Drawing.Point(133, 42)
		Me._ctlLabel_11.Name = "_ctlLabel_11"
		Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_11.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_11.TabIndex = 10
		'
		'_ctlLabel_12
		'
		Me._ctlLabel_12.AutoSize = True
		Me._ctlLabel_12.BackColor = System.Drawing.Color.White
		Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_12, CType(12, Short))
		Me._ctlLabel_12.Location = New System.Drawing.Point(159, 42)
		Me._ctlLabel_12.Name = "_ctlLabel_12"
		Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_12.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_12.TabIndex = 11
		'
		'_ctlLabel_13
		'
		Me._ctlLabel_13.AutoSize = True
		Me._ctlLabel_13.BackColor = System.Drawing.Color.White
		Me._ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_13, CType(13, Short))
		Me._ctlLabel_13.Location = New System.Drawing.Point(54, 58)
		Me._ctlLabel_13.Name = "_ctlLabel_13"
		Me._ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_13.Size = New System.Drawing.Size(82, 10)
		Me._ctlLabel_13.TabIndex = 12
		Me._ctlLabel_13.Text = "COMPANY NUMBER"
		'
		'_ctlLabel_14
		'
		Me._ctlLabel_14.AutoSize = True
		Me._ctlLabel_14.BackColor = System.Drawing.Color.White
		Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_14, CType(14, Short))
		Me._ctlLabel_14.Location = New System.Drawing.Point(97, 58)
		Me._ctlLabel_14.Name = "_ctlLabel_14"
		Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_14.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_14.TabIndex = 13
		'
		'_ctlLabel_15
		'
		Me._ctlLabel_15.AutoSize = True
		Me._ctlLabel_15.BackColor = System.Drawing.Color.White
		Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_15, CType(15, Short))
		Me._ctlLabel_15.Location = New System.Drawing.Point(179, 58)
		Me._ctlLabel_15.Name = "_ctlLabel_15"
		Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_15.Size = New System.Drawing.Size(45, 10)
		Me._ctlLabel_15.TabIndex = 14
		Me._ctlLabel_15.Text = "COMPANY"
		'
		'_ctlLabel_16
		'
		Me._ctlLabel_16.AutoSize = True
		Me._ctlLabel_16.BackColor = System.Drawing.Color.White
		Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_16, CType(16, Short))
		Me._ctlLabel_16.Location = New System.Drawing.Point(54, 90)
		Me._ctlLabel_16.Name = "_ctlLabel_16"
		Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_16.Size = New System.Drawing.Size(70, 10)
		Me._ctlLabel_16.TabIndex = 15
		Me._ctlLabel_16.Text = "POLICY NUMBER"
		'
		'_ctlLabel_17
		'
		Me._ctlLabel_17.AutoSize = True
		Me._ctlLabel_17.BackColor = System.Drawing.Color.White
		Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_17, CType(17, Short))
		Me._ctlLabel_17.Location = New System.Drawing.Point(85, 90)
		Me._ctlLabel_17.Name = "_ctlLabel_17"
		Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_17.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_17.TabIndex = 16
		'
		'_ctlLabel_18
		'
		Me._ctlLabel_18.AutoSize = True
		Me._ctlLabel_18.BackColor = System.Drawing.Color.White
		Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_18, CType(18, Short))
		Me._ctlLabel_18.Location = New System.Drawing.Point(217, 90)
		Me._ctlLabel_18.Name = "_ctlLabel_18"
		Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_18.Size = New System.Drawing.Size(71, 10)
		Me._ctlLabel_18.TabIndex = 17
		Me._ctlLabel_18.Text = "EFFECTIVE DATE"
		'
		'_ctlLabel_19
		'
		Me._ctlLabel_19.AutoSize = True
		Me._ctlLabel_19.BackColor = System.Drawing.Color.White
		Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_19, CType(19, Short))
		Me._ctlLabel_19.Location = New System.Drawing.Point(261, 90)
		Me._ctlLabel_19.Name = "_ctlLabel_19"
		Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_19.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_19.TabIndex = 18
		'
		'_ctlLabel_20
		'
		Me._ctlLabel_20.AutoSize = True
		Me._ctlLabel_20.BackColor = System.Drawing.Color.White
		Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_20, CType(20, Short))
		Me._ctlLabel_20.Location = New System.Drawing.Point(342, 90)
		Me._ctlLabel_20.Name = "_ctlLabel_20"
		Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_20.Size = New System.Drawing.Size(75, 10)
		Me._ctlLabel_20.TabIndex = 19
		Me._ctlLabel_20.Text = "EXPIRATION DATE"
		'
		'_ctlLabel_21
		'
		Me._ctlLabel_21.AutoSize = True
		Me._ctlLabel_21.BackColor = System.Drawing.Color.White
		Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_21, CType(21, Short))
		Me._ctlLabel_21.Location = New System.Drawing.Point(392, 90)
		Me._ctlLabel_21.Name = "_ctlLabel_21"
		Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_21.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_21.TabIndex = 20
		'
		'_ctlLabel_22
		'
		Me._ctlLabel_22.AutoSize = True
		Me._ctlLabel_22.BackColor = System.Drawing.Color.White
		Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_22, CType(22, Short))
		Me._ctlLabel_22.Location = New System.Drawing.Point(54, 122)
		Me._ctlLabel_22.Name = "_ctlLabel_22"
		Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_22.Size = New System.Drawing.Size(26, 10)
		Me._ctlLabel_22.TabIndex = 21
		Me._ctlLabel_22.Text = "YEAR"
		'
		'_ctlLabel_23
		'
		Me._ctlLabel_23.AutoSize = True
		Me._ctlLabel_23.BackColor = System.Drawing.Color.White
		Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_23, CType(23, Short))
		Me._ctlLabel_23.Location = New System.Drawing.Point(150, 122)
		Me._ctlLabel_23.Name = "_ctlLabel_23"
		Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_23.Size = New System.Drawing.Size(61, 10)
		Me._ctlLabel_23.TabIndex = 22
		Me._ctlLabel_23.Text = "MAKE / MODEL"
		'
		'_ctlLabel_24
		'
		Me._ctlLabel_24.AutoSize = True
		Me._ctlLabel_24.BackColor = System.Drawing.Color.White
		Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_24, CType(24, Short))
		Me._ctlLabel_24.Location = New System.Drawing.Point(173, 122)
		Me._ctlLabel_24.Name = "_ctlLabel_24"
		Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_24.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_24.TabIndex = 23
		'
		'_ctlLabel_25
		'
		Me._ctlLabel_25.AutoSize = True
		Me._ctlLabel_25.BackColor = System.Drawing.Color.White
		Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_25, CType(25, Short))
		Me._ctlLabel_25.Location = New System.Drawing.Point(175, 122)
		Me._ctlLabel_25.Name = "_ctlLabel_25"
		Me._ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_25.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_25.TabIndex = 24
		'
		'_ctlLabel_26
		'
		Me._ctlLabel_26.AutoSize = True
		Me._ctlLabel_26.BackColor = System.Drawing.Color.White
		Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_26, CType(26, Short))
		Me._ctlLabel_26.Location = New System.Drawing.Point(294, 122)
		Me._ctlLabel_26.Name = "_ctlLabel_26"
		Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_26.Size = New System.Drawing.Size(140, 10)
		Me._ctlLabel_26.TabIndex = 25
		Me._ctlLabel_26.Text = "VEHICLE IDENTIFICATION NUMBER"
		'
		'_ctlLabel_27
		'
		Me._ctlLabel_27.AutoSize = True
		Me._ctlLabel_27.BackColor = System.Drawing.Color.White
		Me._ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_27, CType(27, Short))
		Me._ctlLabel_27.Location = New System.Drawing.Point(329, 122)
		Me._ctlLabel_27.Name = "_ctlLabel_27"
		Me._ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_27.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_27.TabIndex = 26
		'
		'_ctlLabel_28
		'
		Me._ctlLabel_28.AutoSize = True
		Me._ctlLabel_28.BackColor = System.Drawing.Color.White
		Me._ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_28, CType(28, Short))
		Me._ctlLabel_28.Location = New System.Drawing.Point(395, 122)
		Me._ctlLabel_28.Name = "_ctlLabel_28"
		Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_28.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_28.TabIndex = 27
		'
		'_ctlLabel_29
		'
		Me._ctlLabel_29.AutoSize = True
		Me._ctlLabel_29.BackColor = System.Drawing.Color.White
		Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_29, CType(29, Short))
		Me._ctlLabel_29.Location = New System.Drawing.Point(54, 154)
		Me._ctlLabel_29.Name = "_ctlLabel_29"
		Me._ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_29.Size = New System.Drawing.Size(143, 10)
		Me._ctlLabel_29.TabIndex = 28
		Me._ctlLabel_29.Text = "AGENCY / COMPANY ISSUING CARD"
		'
		'_ctlLabel_30
		'
		Me._ctlLabel_30.AutoSize = True
		Me._ctlLabel_30.BackColor = System.Drawing.Color.White
		Me._ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_30, CType(30, Short))
		Me._ctlLabel_30.Location = New System.Drawing.Point(87, 154)
		Me._ctlLabel_30.Name = "_ctlLabel_30"
		Me._ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_30.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_30.TabIndex = 29
		'
		'_ctlLabel_31
		'
		Me._ctlLabel_31.AutoSize = True
		Me._ctlLabel_31.BackColor = System.Drawing.Color.White
		Me._ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_31, CType(31, Short))
		Me._ctlLabel_31.Location = New System.Drawing.Point(89, 154)
		Me._ctlLabel_31.Name = "_ctlLabel_31"
		Me._ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_31.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_31.TabIndex = 30
		'
		'_ctlLabel_32
		'
		Me._ctlLabel_32.AutoSize = True
		Me._ctlLabel_32.BackColor = System.Drawing.Color.White
		Me._ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_32, CType(32, Short))
		Me._ctlLabel_32.Location = New System.Drawing.Point(133, 154)
		Me._ctlLabel_32.Name = "_ctlLabel_32"
		Me._ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_32.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_32.TabIndex = 31
		'
		'_ctlLabel_33
		'
		Me._ctlLabel_33.AutoSize = True
		Me._ctlLabel_33.BackColor = System.Drawing.Color.White
		Me._ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_33, CType(33, Short))
		Me._ctlLabel_33.Location = New System.Drawing.Point(167, 154)
		Me._ctlLabel_33.Name = "_ctlLabel_33"
		Me._ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_33.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_33.TabIndex = 32
		'
		'_ctlLabel_34
		'
		Me._ctlLabel_34.AutoSize = True
		Me._ctlLabel_34.BackColor = System.Drawing.Color.White
		Me._ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_34, CType(34, Short))
		Me._ctlLabel_34.Location = New System.Drawing.Point(54, 218)
		Me._ctlLabel_34.Name = "_ctlLabel_34"
		Me._ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_34.Size = New System.Drawing.Size(41, 10)
		Me._ctlLabel_34.TabIndex = 33
		Me._ctlLabel_34.Text = "INSURED"
		'
		'_ctlLabel_35
		'
		Me._ctlLabel_35.AutoSize = True
		Me._ctlLabel_35.BackColor = System.Drawing.Color.White
		Me._ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_35, CType(35, Short))
		Me._ctlLabel_35.Location = New System.Drawing.Point(181, 314)
		Me._ctlLabel_35.Name = "_ctlLabel_35"
		Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_35.Size = New System.Drawing.Size(174, 10)
		Me._ctlLabel_35.TabIndex = 34
		Me._ctlLabel_35.Text = "SEE IMPORTANT NOTICE ON REVERSE SIDE"
		'
		'_ctlLabel_36
		'
		Me._ctlLabel_36.AutoSize = True
		Me._ctlLabel_36.BackColor = System.Drawing.Color.White
		Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_36, CType(36, Short))
		Me._ctlLabel_36.Location = New System.Drawing.Point(198, 314)
		Me._ctlLabel_36.Name = "_ctlLabel_36"
		Me._ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_36.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_36.TabIndex = 35
		'
		'_ctlLabel_37
		'
		Me._ctlLabel_37.AutoSize = True
		Me._ctlLabel_37.BackColor = System.Drawing.Color.White
		Me._ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_37, CType(37, Short))
		Me._ctlLabel_37.Location = New System.Drawing.Point(248, 314)
		Me._ctlLabel_37.Name = "_ctlLabel_37"
		Me._ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_37.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_37.TabIndex = 36
		'
		'_ctlLabel_38
		'
		Me._ctlLabel_38.AutoSize = True
		Me._ctlLabel_38.BackColor = System.Drawing.Color.White
		Me._ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_38, CType(38, Short))
		Me._ctlLabel_38.Location = New System.Drawing.Point(280, 314)
		Me._ctlLabel_38.Name = "_ctlLabel_38"
		Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_38.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_38.TabIndex = 37
		'
		'_ctlLabel_39
		'
		Me._ctlLabel_39.AutoSize = True
		Me._ctlLabel_39.BackColor = System.Drawing.Color.White
		Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_39, CType(39, Short))
		Me._ctlLabel_39.Location = New System.Drawing.Point(294, 314)
		Me._ctlLabel_39.Name = "_ctlLabel_39"
		Me._ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_39.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_39.TabIndex = 38
		'
		'_ctlLabel_40
		'
		Me._ctlLabel_40.AutoSize = True
		Me._ctlLabel_40.BackColor = System.Drawing.Color.White
		Me._ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_40, CType(40, Short))
		Me._ctlLabel_40.Location = New System.Drawing.Point(331, 314)
		Me._ctlLabel_40.Name = "_ctlLabel_40"
		Me._ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_40.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_40.TabIndex = 39
		'
		'_ctlLabel_41
		'
		Me._ctlLabel_41.AutoSize = True
		Me._ctlLabel_41.BackColor = System.Drawing.Color.White
		Me._ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_41, CType(41, Short))
		Me._ctlLabel_41.Location = New System.Drawing.Point(136, 385)
		Me._ctlLabel_41.Name = "_ctlLabel_41"
		Me._ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_41.Size = New System.Drawing.Size(260, 15)
		Me._ctlLabel_41.TabIndex = 40
		Me._ctlLabel_41.Text = "THIS CARD MUST BE KEPT IN THE INSURED"
		'
		'_ctlLabel_42
		'
		Me._ctlLabel_42.AutoSize = True
		Me._ctlLabel_42.BackColor = System.Drawing.Color.White
		Me._ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_42, CType(42, Short))
		Me._ctlLabel_42.Location = New System.Drawing.Point(168, 385)
		Me._ctlLabel_42.Name = "_ctlLabel_42"
		Me._ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_42.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_42.TabIndex = 41
		'
		'_ctlLabel_43
		'
		Me._ctlLabel_43.AutoSize = True
		Me._ctlLabel_43.BackColor = System.Drawing.Color.White
		Me._ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_43, CType(43, Short))
		Me._ctlLabel_43.Location = New System.Drawing.Point(206, 385)
		Me._ctlLabel_43.Name = "_ctlLabel_43"
		Me._ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_43.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_43.TabIndex = 42
		'
		'_ctlLabel_44
		'
		Me._ctlLabel_44.AutoSize = True
		Me._ctlLabel_44.BackColor = System.Drawing.Color.White
		Me._ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_44, CType(44, Short))
		Me._ctlLabel_44.Location = New System.Drawing.Point(245, 385)
		Me._ctlLabel_44.Name = "_ctlLabel_44"
		Me._ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_44.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_44.TabIndex = 43
		'
		'_ctlLabel_45
		'
		Me._ctlLabel_45.AutoSize = True
		Me._ctlLabel_45.BackColor = System.Drawing.Color.White
		Me._ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_45, CType(45, Short))
		Me._ctlLabel_45.Location = New System.Drawing.Point(264, 385)
		Me._ctlLabel_45.Name = "_ctlLabel_45"
		Me._ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_45.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_45.TabIndex = 44
		'
		'_ctlLabel_46
		'
		Me._ctlLabel_46.AutoSize = True
		Me._ctlLabel_46.BackColor = System.Drawing.Color.White
		Me._ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_46, CType(46, Short))
		Me._ctlLabel_46.Location = New System.Drawing.Point(298, 385)
		Me._ctlLabel_46.Name = "_ctlLabel_46"
		Me._ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_46.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_46.TabIndex = 45
		'
		'_ctlLabel_47
		'
		Me._ctlLabel_47.AutoSize = True
		Me._ctlLabel_47.BackColor = System.Drawing.Color.White
		Me._ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_47, CType(47, Short))
		Me._ctlLabel_47.Location = New System.Drawing.Point(314, 385)
		Me._ctlLabel_47.Name = "_ctlLabel_47"
		Me._ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_47.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_47.TabIndex = 46
		'
		'_ctlLabel_48
		'
		Me._ctlLabel_48.AutoSize = True
		Me._ctlLabel_48.BackColor = System.Drawing.Color.White
		Me._ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_48, CType(48, Short))
		Me._ctlLabel_48.Location = New System.Drawing.Point(342, 385)
		Me._ctlLabel_48.Name = "_ctlLabel_48"
		Me._ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_48.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_48.TabIndex = 47
		'
		'_ctlLabel_49
		'
		Me._ctlLabel_49.AutoSize = True
		Me._ctlLabel_49.BackColor = System.Drawing.Color.White
		Me._ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_49, CType(49, Short))
		Me._ctlLabel_49.Location = New System.Drawing.Point(141, 405)
		Me._ctlLabel_49.Name = "_ctlLabel_49"
		Me._ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_49.Size = New System.Drawing.Size(255, 15)
		Me._ctlLabel_49.TabIndex = 48
		Me._ctlLabel_49.Text = "VEHICLE AND PRESENTED UPON DEMAND"
		'
		'_ctlLabel_50
		'
		Me._ctlLabel_50.AutoSize = True
		Me._ctlLabel_50.BackColor = System.Drawing.Color.White
		Me._ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_50, CType(50, Short))
		Me._ctlLabel_50.Location = New System.Drawing.Point(195, 405)
		Me._ctlLabel_50.Name = "_ctlLabel_50"
		Me._ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_50.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_50.TabIndex = 49
		'
		'_ctlLabel_51
		'
		Me._ctlLabel_51.AutoSize = True
		Me._ctlLabel_51.BackColor = System.Drawing.Color.White
		Me._ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_51, CType(51, Short))
		Me._ctlLabel_51.Location = New System.Drawing.Point(225, 405)
		Me._ctlLabel_51.Name = "_ctlLabel_51"
		Me._ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_51.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_51.TabIndex = 50
		'
		'_ctlLabel_52
		'
		Me._ctlLabel_52.AutoSize = True
		Me._ctlLabel_52.BackColor = System.Drawing.Color.White
		Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_52, CType(52, Short))
		Me._ctlLabel_52.Location = New System.Drawing.Point(299, 405)
		Me._ctlLabel_52.Name = "_ctlLabel_52"
		Me._ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_52.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_52.TabIndex = 51
		'
		'_ctlLabel_53
		'
		Me._ctlLabel_53.AutoSize = True
		Me._ctlLabel_53.BackColor = System.Drawing.Color.White
		Me._ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_53, CType(53, Short))
		Me._ctlLabel_53.Location = New System.Drawing.Point(336, 405)
		Me._ctlLabel_53.Name = "_ctlLabel_53"
		Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_53.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_53.TabIndex = 52
		'
		'_ctlLabel_54
		'
		Me._ctlLabel_54.AutoSize = True
		Me._ctlLabel_54.BackColor = System.Drawing.Color.White
		Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_54, CType(54, Short))
		Me._ctlLabel_54.Location = New System.Drawing.Point(49, 469)
		Me._ctlLabel_54.Name = "_ctlLabel_54"
		Me._ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_54.Size = New System.Drawing.Size(407, 15)
		Me._ctlLabel_54.TabIndex = 53
		Me._ctlLabel_54.Text = "IN CASE OF ACCIDENT : Report all accidents to your Agent / Company as"
		'
		'_ctlLabel_55
		'
		Me._ctlLabel_55.AutoSize = True
		Me._ctlLabel_55.BackColor = System.Drawing.Color.White
		Me._ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_55, CType(55, Short))
		Me._ctlLabel_55.Location = New System.Drawing.Point(65, 469)
		Me._ctlLabel_55.Name = "_ctlLabel_55"
		Me._ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_55.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_55.TabIndex = 54
		'
		'_ctlLabel_56
		'
		Me._ctlLabel_56.AutoSize = True
		Me._ctlLabel_56.BackColor = System.Drawing.Color.White
		Me._ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_56, CType(56, Short))
		Me._ctlLabel_56.Location = New System.Drawing.Point(102, 469)
		Me._ctlLabel_56.Name = "_ctlLabel_56"
		Me._ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_56.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_56.TabIndex = 55
		'
		'_ctlLabel_57
		'
		Me._ctlLabel_57.AutoSize = True
		Me._ctlLabel_57.BackColor = System.Drawing.Color.White
		Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_57, CType(57, Short))
		Me._ctlLabel_57.Location = New System.Drawing.Point(122, 469)
		Me._ctlLabel_57.Name = "_ctlLabel_57"
		Me._ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_57.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_57.TabIndex = 56
		'
		'_ctlLabel_58
		'
		Me._ctlLabel_58.AutoSize = True
		Me._ctlLabel_58.BackColor = System.Drawing.Color.White
		Me._ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_58, CType(58, Short))
		Me._ctlLabel_58.Location = New System.Drawing.Point(184, 469)
		Me._ctlLabel_58.Name = "_ctlLabel_58"
		Me._ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_58.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_58.TabIndex = 57
		'
		'_ctlLabel_59
		'
		Me._ctlLabel_59.AutoSize = True
		Me._ctlLabel_59.BackColor = System.Drawing.Color.White
		Me._ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_59, CType(59, Short))
		Me._ctlLabel_59.Location = New System.Drawing.Point(192, 469)
		Me._ctlLabel_59.Name = "_ctlLabel_59"
		Me._ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_59.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_59.TabIndex = 58
		'
		'_ctlLabel_60
		'
		Me._ctlLabel_60.AutoSize = True
		Me._ctlLabel_60.BackColor = System.Drawing.Color.White
		Me._ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_60, CType(60, Short))
		Me._ctlLabel_60.Location = New System.Drawing.Point(234, 469)
		Me._ctlLabel_60.Name = "_ctlLabel_60"
		Me._ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_60.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_60.TabIndex = 59
		'
		'_ctlLabel_61
		'
		Me._ctlLabel_61.AutoSize = True
		Me._ctlLabel_61.BackColor = System.Drawing.Color.White
		Me._ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_61, CType(61, Short))
		Me._ctlLabel_61.Location = New System.Drawing.Point(250, 469)
		Me._ctlLabel_61.Name = "_ctlLabel_61"
		Me._ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_61.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_61.TabIndex = 60
		'
		'_ctlLabel_62
		'
		Me._ctlLabel_62.AutoSize = True
		Me._ctlLabel_62.BackColor = System.Drawing.Color.White
		Me._ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_62, CType(62, Short))
		Me._ctlLabel_62.Location = New System.Drawing.Point(307, 469)
		Me._ctlLabel_62.Name = "_ctlLabel_62"
		Me._ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_62.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_62.TabIndex = 61
		'
		'_ctlLabel_63
		'
		Me._ctlLabel_63.AutoSize = True
		Me._ctlLabel_63.BackColor = System.Drawing.Color.White
		Me._ctlLabel_63.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_63, CType(63, Short))
		Me._ctlLabel_63.Location = New System.Drawing.Point(323, 469)
		Me._ctlLabel_63.Name = "_ctlLabel_63"
		Me._ctlLabel_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_63.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_63.TabIndex = 62
		'
		'_ctlLabel_64
		'
		Me._ctlLabel_64.AutoSize = True
		Me._ctlLabel_64.BackColor = System.Drawing.Color.White
		Me._ctlLabel_64.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_64, CType(64, Short))
		Me._ctlLabel_64.Location = New System.Drawing.Point(352, 469)
		Me._ctlLabel_64.Name = "_ctlLabel_64"
		Me._ctlLabel_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_64.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_64.TabIndex = 63
		'
		'_ctlLabel_65
		'
		Me._ctlLabel_65.AutoSize = True
		Me._ctlLabel_65.BackColor = System.Drawing.Color.White
		Me._ctlLabel_65.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_65, CType(65, Short))
		Me._ctlLabel_65.Location = New System.Drawing.Point(386, 469)
		Me._ctlLabel_65.Name = "_ctlLabel_65"
		Me._ctlLabel_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_65.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_65.TabIndex = 64
		'
		'_ctlLabel_66
		'
		Me._ctlLabel_66.AutoSize = True
		Me._ctlLabel_66.BackColor = System.Drawing.Color.White
		Me._ctlLabel_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_66, CType(66, Short))
		Me._ctlLabel_66.Location = New System.Drawing.Point(390, 469)
		Me._ctlLabel_66.Name = "_ctlLabel_66"
		Me._ctlLabel_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_66.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_66.TabIndex = 65
		'
		'_ctlLabel_67
		'
		Me._ctlLabel_67.AutoSize = True
		Me._ctlLabel_67.BackColor = System.Drawing.Color.White
		Me._ctlLabel_67.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_67, CType(67, Short))
		Me._ctlLabel_67.Location = New System.Drawing.Point(448, 469)
		Me._ctlLabel_67.Name = "_ctlLabel_67"
		Me._ctlLabel_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_67.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_67.TabIndex = 66
		'
		'_ctlLabel_68
		'
		Me._ctlLabel_68.AutoSize = True
		Me._ctlLabel_68.BackColor = System.Drawing.Color.White
		Me._ctlLabel_68.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_68, CType(68, Short))
		Me._ctlLabel_68.Location = New System.Drawing.Point(49, 485)
		Me._ctlLabel_68.Name = "_ctlLabel_68"
		Me._ctlLabel_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_68.Size = New System.Drawing.Size(291, 15)
		Me._ctlLabel_68.TabIndex = 67
		Me._ctlLabel_68.Text = "soon as possible . Obtain the following information :"
		'
		'_ctlLabel_69
		'
		Me._ctlLabel_69.AutoSize = True
		Me._ctlLabel_69.BackColor = System.Drawing.Color.White
		Me._ctlLabel_69.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_69.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_69, CType(69, Short))
		Me._ctlLabel_69.Location = New System.Drawing.Point(80, 485)
		Me._ctlLabel_69.Name = "_ctlLabel_69"
		Me._ctlLabel_69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_69.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_69.TabIndex = 68
		'
		'_ctlLabel_70
		'
		Me._ctlLabel_70.AutoSize = True
		Me._ctlLabel_70.BackColor = System.Drawing.Color.White
		Me._ctlLabel_70.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_70, CType(70, Short))
		Me._ctlLabel_70.Location = New System.Drawing.Point(97, 485)
		Me._ctlLabel_70.Name = "_ctlLabel_70"
		Me._ctlLabel_70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_70.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_70.TabIndex = 69
		'
		'_ctlLabel_71
		'
		Me._ctlLabel_71.AutoSize = True
		Me._ctlLabel_71.BackColor = System.Drawing.Color.White
		Me._ctlLabel_71.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_71, CType(71, Short))
		Me._ctlLabel_71.Location = New System.Drawing.Point(142, 485)
		Me._ctlLabel_71.Name = "_ctlLabel_71"
		Me._ctlLabel_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_71.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_71.TabIndex = 70
		'
		'_ctlLabel_72
		'
		Me._ctlLabel_72.AutoSize = True
		Me._ctlLabel_72.BackColor = System.Drawing.Color.White
		Me._ctlLabel_72.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_72, CType(72, Short))
		Me._ctlLabel_72.Location = New System.Drawing.Point(151, 485)
		Me._ctlLabel_72.Name = "_ctlLabel_72"
		Me._ctlLabel_72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_72.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_72.TabIndex = 71
		'
		'_ctlLabel_73
		'
		Me._ctlLabel_73.AutoSize = True
		Me._ctlLabel_73.BackColor = System.Drawing.Color.White
		Me._ctlLabel_73.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_73, CType(73, Short))
		Me._ctlLabel_73.Location = New System.Drawing.Point(192, 485)
		Me._ctlLabel_73.Name = "_ctlLabel_73"
		Me._ctlLabel_73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_73.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_73.TabIndex = 72
		'
		'_ctlLabel_74
		'
		Me._ctlLabel_74.AutoSize = True
		Me._ctlLabel_74.BackColor = System.Drawing.Color.White
		Me._ctlLabel_74.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_74.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_74, CType(74, Short))
		Me._ctlLabel_74.Location = New System.Drawing.Point(214, 485)
		Me._ctlLabel_74.Name = "_ctlLabel_74"
		Me._ctlLabel_74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_74.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_74.TabIndex = 73
		'
		'_ctlLabel_75
		'
		Me._ctlLabel_75.AutoSize = True
		Me._ctlLabel_75.BackColor = System.Drawing.Color.White
		Me._ctlLabel_75.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_75.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_75, CType(75, Short))
		Me._ctlLabel_75.Location = New System.Drawing.Point(270, 485)
		Me._ctlLabel_75.Name = "_ctlLabel_75"
		Me._ctlLabel_75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_75.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_75.TabIndex = 74
		'
		'_ctlLabel_76
		'
		Me._ctlLabel_76.AutoSize = True
		Me._ctlLabel_76.BackColor = System.Drawing.Color.White
		Me._ctlLabel_76.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_76.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_76.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_76, CType(76, Short))
		Me._ctlLabel_76.Location = New System.Drawing.Point(334, 485)
		Me._ctlLabel_76.Name = "_ctlLabel_76"
		Me._ctlLabel_76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_76.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_76.TabIndex = 75
		'
		'_ctlLabel_77
		'
		Me._ctlLabel_77.AutoSize = True
		Me._ctlLabel_77.BackColor = System.Drawing.Color.White
		Me._ctlLabel_77.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_77.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_77.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_77, CType(77, Short))
		Me._ctlLabel_77.Location = New System.Drawing.Point(97, 505)
		Me._ctlLabel_77.Name = "_ctlLabel_77"
		Me._ctlLabel_77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_77.Size = New System.Drawing.Size(351, 15)
		Me._ctlLabel_77.TabIndex = 76
		Me._ctlLabel_77.Text = "1 . Name and address of each driver , passenger and witness ."
		'
		'_ctlLabel_78
		'
		Me._ctlLabel_78.AutoSize = True
		Me._ctlLabel_78.BackColor = System.Drawing.Color.White
		Me._ctlLabel_78.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_78.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_78.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_78, CType(78, Short))
		Me._ctlLabel_78.Location = New System.Drawing.Point(105, 505)
		Me._ctlLabel_78.Name = "_ctlLabel_78"
		Me._ctlLabel_78.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_78.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_78.TabIndex = 77
		'
		'_ctlLabel_79
		'
		Me._ctlLabel_79.AutoSize = True
		Me._ctlLabel_79.BackColor = System.Drawing.Color.White
		Me._ctlLabel_79.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_79.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_79, CType(79, Short))
		Me._ctlLabel_79.Location = New System.Drawing.Point(113, 505)
		Me._ctlLabel_79.Name = "_ctlLabel_79"
		Me._ctlLabel_79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_79.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_79.TabIndex = 78
		'
		'_ctlLabel_80
		'
		Me._ctlLabel_80.AutoSize = True
		Me._ctlLabel_80.BackColor = System.Drawing.Color.White
		Me._ctlLabel_80.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_80, CType(80, Short))
		Me._ctlLabel_80.Location = New System.Drawing.Point(149, 505)
		Me._ctlLabel_80.Name = "_ctlLabel_80"
		Me._ctlLabel_80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_80.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_80.TabIndex = 79
		'
		'_ctlLabel_81
		'
		Me._ctlLabel_81.AutoSize = True
		Me._ctlLabel_81.BackColor = System.Drawing.Color.White
		Me._ctlLabel_81.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_81.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_81, CType(81, Short))
		Me._ctlLabel_81.Location = New System.Drawing.Point(174, 505)
		Me._ctlLabel_81.Name = "_ctlLabel_81"
		Me._ctlLabel_81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_81.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_81.TabIndex = 80
		'
		'_ctlLabel_82
		'
		Me._ctlLabel_82.AutoSize = True
		Me._ctlLabel_82.BackColor = System.Drawing.Color.White
		Me._ctlLabel_82.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_82.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_82.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_82, CType(82, Short))
		Me._ctlLabel_82.Location = New System.Drawing.Point(221, 505)
		Me._ctlLabel_82.Name = "_ctlLabel_82"
		Me._ctlLabel_82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_82.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_82.TabIndex = 81
		'
		'_ctlLabel_83
		'
		Me._ctlLabel_83.AutoSize = True
		Me._ctlLabel_83.BackColor = System.Drawing.Color.White
		Me._ctlLabel_83.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_83.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_83, CType(83, Short))
		Me._ctlLabel_83.Location = New System.Drawing.Point(237, 505)
		Me._ctlLabel_83.Name = "_ctlLabel_83"
		Me._ctlLabel_83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_83.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_83.TabIndex = 82
		'
		'_ctlLabel_84
		'
		Me._ctlLabel_84.AutoSize = True
		Me._ctlLabel_84.BackColor = System.Drawing.Color.White
		Me._ctlLabel_84.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_84.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_84.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_84, CType(84, Short))
		Me._ctlLabel_84.Location = New System.Drawing.Point(267, 505)
		Me._ctlLabel_84.Name = "_ctlLabel_84"
		Me._ctlLabel_84.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_84.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_84.TabIndex = 83
		'
		'_ctlLabel_85
		'
		Me._ctlLabel_85.AutoSize = True
		Me._ctlLabel_85.BackColor = System.Drawing.Color.White
		Me._ctlLabel_85.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_85.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_85, CType(85, Short))
		Me._ctlLabel_85.Location = New System.Drawing.Point(299, 505)
		Me._ctlLabel_85.Name = "_ctlLabel_85"
		Me._ctlLabel_85.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_85.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_85.TabIndex = 84
		'
		'_ctlLabel_86
		'
		Me._ctlLabel_86.AutoSize = True
		Me._ctlLabel_86.BackColor = System.Drawing.Color.White
		Me._ctlLabel_86.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_86.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_86, CType(86, Short))
		Me._ctlLabel_86.Location = New System.Drawing.Point(307, 505)
		Me._ctlLabel_86.Name = "_ctlLabel_86"
		Me._ctlLabel_86.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_86.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_86.TabIndex = 85
		'
		'_ctlLabel_87
		'
		Me._ctlLabel_87.AutoSize = True
		Me._ctlLabel_87.BackColor = System.Drawing.Color.White
		Me._ctlLabel_87.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_87.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_87.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_87, CType(87, Short))
		Me._ctlLabel_87.Location = New System.Drawing.Point(368, 505)
		Me._ctlLabel_87.Name = "_ctlLabel_87"
		Me._ctlLabel_87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_87.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_87.TabIndex = 86
		'
		'_ctlLabel_88
		'
		Me._ctlLabel_88.AutoSize = True
		Me._ctlLabel_88.BackColor = System.Drawing.Color.White
		Me._ctlLabel_88.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_88.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_88, CType(88, Short))
		Me._ctlLabel_88.Location = New System.Drawing.Point(392, 505)
		Me._ctlLabel_88.Name = "_ctlLabel_88"
		Me._ctlLabel_88.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_88.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_88.TabIndex = 87
		'
		'_ctlLabel_89
		'
		Me._ctlLabel_89.AutoSize = True
		Me._ctlLabel_89.BackColor = System.Drawing.Color.White
		Me._ctlLabel_89.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_89.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_89, CType(89, Short))
		Me._ctlLabel_89.Location = New System.Drawing.Point(436, 505)
		Me._ctlLabel_89.Name = "_ctlLabel_89"
		Me._ctlLabel_89.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_89.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_89.TabIndex = 88
		'
		'_ctlLabel_90
		'
		Me._ctlLabel_90.AutoSize = True
		Me._ctlLabel_90.BackColor = System.Drawing.Color.White
		Me._ctlLabel_90.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_90.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_90, CType(90, Short))
		Me._ctlLabel_90.Location = New System.Drawing.Point(97, 525)
		Me._ctlLabel_90.Name = "_ctlLabel_90"
		Me._ctlLabel_90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_90.Size = New System.Drawing.Size(335, 15)
		Me._ctlLabel_90.TabIndex = 89
		Me._ctlLabel_90.Text = "2 . Name of Insurance Company and policy number for each"
		'
		'_ctlLabel_91
		'
		Me._ctlLabel_91.AutoSize = True
		Me._ctlLabel_91.BackColor = System.Drawing.Color.White
		Me._ctlLabel_91.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_91.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_91.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_91, CType(91, Short))
		Me._ctlLabel_91.Location = New System.Drawing.Point(105, 525)
		Me._ctlLabel_91.Name = "_ctlLabel_91"
		Me._ctlLabel_91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_91.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_91.TabIndex = 90
		'
		'_ctlLabel_92
		'
		Me._ctlLabel_92.AutoSize = True
		Me._ctlLabel_92.BackColor = System.Drawing.Color.White
		Me._ctlLabel_92.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_92.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_92.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_92, CType(92, Short))
		Me._ctlLabel_92.Location = New System.Drawing.Point(113, 525)
		Me._ctlLabel_92.Name = "_ctlLabel_92"
		Me._ctlLabel_92.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_92.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_92.TabIndex = 91
		'
		'_ctlLabel_93
		'
		Me._ctlLabel_93.AutoSize = True
		Me._ctlLabel_93.BackColor = System.Drawing.Color.White
		Me._ctlLabel_93.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_93.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_93, CType(93, Short))
		Me._ctlLabel_93.Location = New System.Drawing.Point(149, 525)
		Me._ctlLabel_93.Name = "_ctlLabel_93"
		Me._ctlLabel_93.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_93.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_93.TabIndex = 92
		'
		'_ctlLabel_94
		'
		Me._ctlLabel_94.AutoSize = True
		Me._ctlLabel_94.BackColor = System.Drawing.Color.White
		Me._ctlLabel_94.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_94.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_94.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_94, CType(94, Short))
		Me._ctlLabel_94.Location = New System.Drawing.Point(165, 525)
		Me._ctlLabel_94.Name = "_ctlLabel_94"
		Me._ctlLabel_94.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_94.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_94.TabIndex = 93
		'
		'_ctlLabel_95
		'
		Me._ctlLabel_95.AutoSize = True
		Me._ctlLabel_95.BackColor = System.Drawing.Color.White
		Me._ctlLabel_95.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_95.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_95.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_95, CType(95, Short))
		Me._ctlLabel_95.Location = New System.Drawing.Point(223, 525)
		Me._ctlLabel_95.Name = "_ctlLabel_95"
		Me._ctlLabel_95.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_95.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_95.TabIndex = 94
		'
		'_ctlLabel_96
		'
		Me._ctlLabel_96.AutoSize = True
		Me._ctlLabel_96.BackColor = System.Drawing.Color.White
		Me._ctlLabel_96.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_96.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_96.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_96, CType(96, Short))
		Me._ctlLabel_96.Location = New System.Drawing.Point(281, 525)
		Me._ctlLabel_96.Name = "_ctlLabel_96"
		Me._ctlLabel_96.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_96.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_96.TabIndex = 95
		'
		'_ctlLabel_97
		'
		Me._ctlLabel_97.AutoSize = True
		Me._ctlLabel_97.BackColor = System.Drawing.Color.White
		Me._ctlLabel_97.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_97.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_97, CType(97, Short))
		Me._ctlLabel_97.Location = New System.Drawing.Point(305, 525)
		Me._ctlLabel_97.Name = "_ctlLabel_97"
		Me._ctlLabel_97.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_97.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_97.TabIndex = 96
		'
		'_ctlLabel_98
		'
		Me._ctlLabel_98.AutoSize = True
		Me._ctlLabel_98.BackColor = System.Drawing.Color.White
		Me._ctlLabel_98.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_98.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_98.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_98, CType(98, Short))
		Me._ctlLabel_98.Location = New System.Drawing.Point(342, 525)
		Me._ctlLabel_98.Name = "_ctlLabel_98"
		Me._ctlLabel_98.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_98.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_98.TabIndex = 97
		'
		'_ctlLabel_99
		'
		Me._ctlLabel_99.AutoSize = True
		Me._ctlLabel_99.BackColor = System.Drawing.Color.White
		Me._ctlLabel_99.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_99.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_99, CType(99, Short))
		Me._ctlLabel_99.Location = New System.Drawing.Point(389, 525)
		Me._ctlLabel_99.Name = "_ctlLabel_99"
		Me._ctlLabel_99.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_99.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_99.TabIndex = 98
		'
		'_ctlLabel_100
		'
		Me._ctlLabel_100.AutoSize = True
		Me._ctlLabel_100.BackColor = System.Drawing.Color.White
		Me._ctlLabel_100.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_100.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_100, CType(100, Short))
		Me._ctlLabel_100.Location = New System.Drawing.Point(409, 525)
		Me._ctlLabel_100.Name = "_ctlLabel_100"
		Me._ctlLabel_100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_100.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_100.TabIndex = 99
		'
		'_ctlLabel_101
		'
		Me._ctlLabel_101.AutoSize = True
		Me._ctlLabel_101.BackColor = System.Drawing.Color.White
		Me._ctlLabel_101.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_101.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_101.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_101, CType(101, Short))
		Me._ctlLabel_101.Location = New System.Drawing.Point(97, 541)
		Me._ctlLabel_101.Name = "_ctlLabel_101"
		Me._ctlLabel_101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_101.Size = New System.Drawing.Size(98, 15)
		Me._ctlLabel_101.TabIndex = 100
		Me._ctlLabel_101.Text = "vehicle involved ."
		'
		'_ctlLabel_102
		'
		Me._ctlLabel_102.AutoSize = True
		Me._ctlLabel_102.BackColor = System.Drawing.Color.White
		Me._ctlLabel_102.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_102.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_102.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_102, CType(102, Short))
		Me._ctlLabel_102.Location = New System.Drawing.Point(140, 541)
		Me._ctlLabel_102.Name = "_ctlLabel_102"
		Me._ctlLabel_102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_102.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_102.TabIndex = 101
		'
		'_ctlLabel_103
		'
		Me._ctlLabel_103.AutoSize = True
		Me._ctlLabel_103.BackColor = System.Drawing.Color.White
		Me._ctlLabel_103.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_103.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_103.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_103, CType(103, Short))
		Me._ctlLabel_103.Location = New System.Drawing.Point(187, 541)
		Me._ctlLabel_103.Name = "_ctlLabel_103"
		Me._ctlLabel_103.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_103.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_103.TabIndex = 102
		'
		'_ctlLabel_104
		'
		Me._ctlLabel_104.AutoSize = True
		Me._ctlLabel_104.BackColor = System.Drawing.Color.White
		Me._ctlLabel_104.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_104.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_104.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_104, CType(104, Short))
		Me._ctlLabel_104.Location = New System.Drawing.Point(35, 664)
		Me._ctlLabel_104.Name = "_ctlLabel_104"
		Me._ctlLabel_104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_104.Size = New System.Drawing.Size(72, 10)
		Me._ctlLabel_104.TabIndex = 103
		Me._ctlLabel_104.Text = "ACORD 50( 1 / 83 )"
		'
		'_ctlLabel_105
		'
		Me._ctlLabel_105.AutoSize = True
		Me._ctlLabel_105.BackColor = System.Drawing.Color.White
		Me._ctlLabel_105.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_105.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_105.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_105, CType(105, Short))
		Me._ctlLabel_105.Location = New System.Drawing.Point(65, 664)
		Me._ctlLabel_105.Name = "_ctlLabel_105"
		Me._ctlLabel_105.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_105.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_105.TabIndex = 104
		'
		'_ctlLabel_106
		'
		Me._ctlLabel_106.AutoSize = True
		Me._ctlLabel_106.BackColor = System.Drawing.Color.White
		Me._ctlLabel_106.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_106.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_106.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_106, CType(106, Short))
		Me._ctlLabel_106.Location = New System.Drawing.Point(77, 664)
		Me._ctlLabel_106.Name = "_ctlLabel_106"
		Me._ctlLabel_106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_106.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_106.TabIndex = 105
		'
		'_ctlLabel_107
		'
		Me._ctlLabel_107.AutoSize = True
		Me._ctlLabel_107.BackColor = System.Drawing.Color.White
		Me._ctlLabel_107.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_107.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_107.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_107, CType(107, Short))
		Me._ctlLabel_107.Location = New System.Drawing.Point(80, 664)
		Me._ctlLabel_107.Name = "_ctlLabel_107"
		Me._ctlLabel_107.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_107.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_107.TabIndex = 106
		'
		'_ctlLabel_108
		'
		Me._ctlLabel_108.AutoSize = True
		Me._ctlLabel_108.BackColor = System.Drawing.Color.White
		Me._ctlLabel_108.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_108.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_108.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_108, CType(108, Short))
		Me._ctlLabel_108.Location = New System.Drawing.Point(85, 664)
		Me._ctlLabel_108.Name = "_ctlLabel_108"
		Me._ctlLabel_108.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_108.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_108.TabIndex = 107
		'
		'_ctlLabel_109
		'
		Me._ctlLabel_109.AutoSize = True
		Me._ctlLabel_109.BackColor = System.Drawing.Color.White
		Me._ctlLabel_109.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_109.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_109.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_109, CType(109, Short))
		Me._ctlLabel_109.Location = New System.Drawing.Point(87, 664)
		Me._ctlLabel_109.Name = "_ctlLabel_109"
		Me._ctlLabel_109.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_109.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_109.TabIndex = 108
		'
		'_ctlLabel_110
		'
		Me._ctlLabel_110.AutoSize = True
		Me._ctlLabel_110.BackColor = System.Drawing.Color.White
		Me._ctlLabel_110.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_110.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_110.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_110, CType(110, Short))
		Me._ctlLabel_110.Location = New System.Drawing.Point(97, 664)
		Me._ctlLabel_110.Name = "_ctlLabel_110"
		Me._ctlLabel_110.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_110.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_110.TabIndex = 109
		'
		'_ctlLabel_111
		'
		Me._ctlLabel_111.AutoSize = True
		Me._ctlLabel_111.BackColor = System.Drawing.Color.White
		Me._ctlLabel_111.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_111.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_111.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_111, CType(111, Short))
		Me._ctlLabel_111.Location = New System.Drawing.Point(379, 664)
		Me._ctlLabel_111.Name = "_ctlLabel_111"
		Me._ctlLabel_111.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_111.Size = New System.Drawing.Size(121, 10)
		Me._ctlLabel_111.TabIndex = 110
		Me._ctlLabel_111.Text = "© ACORD CORPORATION 1983"
		'
		'_ctlLabel_112
		'
		Me._ctlLabel_112.AutoSize = True
		Me._ctlLabel_112.BackColor = System.Drawing.Color.White
		Me._ctlLabel_112.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_112.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_112.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_112, CType(112, Short))
		Me._ctlLabel_112.Location = New System.Drawing.Point(386, 664)
		Me._ctlLabel_112.Name = "_ctlLabel_112"
		Me._ctlLabel_112.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_112.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_112.TabIndex = 111
		'
		'_ctlLabel_113
		'
		Me._ctlLabel_113.AutoSize = True
		Me._ctlLabel_113.BackColor = System.Drawing.Color.White
		Me._ctlLabel_113.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_113.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_113.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_113, CType(113, Short))
		Me._ctlLabel_113.Location = New System.Drawing.Point(416, 664)
		Me._ctlLabel_113.Name = "_ctlLabel_113"
		Me._ctlLabel_113.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_113.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_113.TabIndex = 112
		'
		'_ctlLabel_114
		'
		Me._ctlLabel_114.AutoSize = True
		Me._ctlLabel_114.BackColor = System.Drawing.Color.White
		Me._ctlLabel_114.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_114.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_114.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_114, CType(114, Short))
		Me._ctlLabel_114.Location = New System.Drawing.Point(476, 664)
		Me._ctlLabel_114.Name = "_ctlLabel_114"
		Me._ctlLabel_114.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_114.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_114.TabIndex = 113
		'
		'MainMenu1
		'
		Me.MainMenu1.AllowMerge = False
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuClose})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(812, 24)
		Me.MainMenu1.TabIndex = 172
		'
		'mnuSaveAs
		'
		Me.mnuSaveAs.Name = "mnuSaveAs"
		Me.mnuSaveAs.Size = New System.Drawing.Size(58, 20)
		Me.mnuSaveAs.Text = "Save &As"
		'
		'mnuPrint
		'
		Me.mnuPrint.Name = "mnuPrint"
		Me.mnuPrint.Size = New System.Drawing.Size(41, 20)
		Me.mnuPrint.Text = "&Print"
		'
		'mnuClose
		'
		Me.mnuClose.Name = "mnuClose"
		Me.mnuClose.Size = New System.Drawing.Size(45, 20)
		Me.mnuClose.Text = "&Close"
		'
		'Panel1
		'
		Me.Panel1.AutoScroll = True
		Me.Panel1.Controls.Add(Me.cmdVeh)
		Me.Panel1.Controls.Add(Me._TextBox_1)
		Me.Panel1.Controls.Add(Me._TextBox_2)
		Me.Panel1.Controls.Add(Me._TextBox_3)
		Me.Panel1.Controls.Add(Me._TextBox_4)
		Me.Panel1.Controls.Add(Me._TextBox_5)
		Me.Panel1.Controls.Add(Me._TextBox_6)
		Me.Panel1.Controls.Add(Me._TextBox_7)
		Me.Panel1.Controls.Add(Me._TextBox_8)
		Me.Panel1.Controls.Add(Me._TextBox_9)
		Me.Panel1.Controls.Add(Me._TextBox_10)
		Me.Panel1.Controls.Add(Me._TextBox_11)
		Me.Panel1.Controls.Add(Me._TextBox_12)
		Me.Panel1.Controls.Add(Me._TextBox_13)
		Me.Panel1.Controls.Add(Me._TextBox_14)
		Me.Panel1.Controls.Add(Me._TextBox_15)
		Me.Panel1.Controls.Add(Me._TextBox_16)
		Me.Panel1.Controls.Add(Me._ctlLine_1)
		Me.Panel1.Controls.Add(Me._ctlLine_2)
		Me.Panel1.Controls.Add(Me._ctlLine_3)
		Me.Panel1.Controls.Add(Me._ctlLine_4)
		Me.Panel1.Controls.Add(Me._ctlLine_5)
		Me.Panel1.Controls.Add(Me._ctlLine_6)
		Me.Panel1.Controls.Add(Me._ctlLine_7)
		Me.Panel1.Controls.Add(Me._ctlLine_8)
		Me.Panel1.Controls.Add(Me._ctlLine_9)
		Me.Panel1.Controls.Add(Me._ctlLine_10)
		Me.Panel1.Controls.Add(Me._ctlLine_11)
		Me.Panel1.Controls.Add(Me._ctlLine_12)
		Me.Panel1.Controls.Add(Me._ctlLine_13)
		Me.Panel1.Controls.Add(Me._ctlLine_14)
		Me.Panel1.Controls.Add(Me._ctlLine_15)
		Me.Panel1.Controls.Add(Me._ctlLine_16)
		Me.Panel1.Controls.Add(Me._ctlLine_17)
		Me.Panel1.Controls.Add(Me._ctlLine_18)
		Me.Panel1.Controls.Add(Me._ctlLine_19)
		Me.Panel1.Controls.Add(Me._ctlLine_20)
		Me.Panel1.Controls.Add(Me._ctlLine_21)
		Me.Panel1.Controls.Add(Me._ctlLine_22)
		Me.Panel1.Controls.Add(Me._ctlLine_23)
		Me.Panel1.Controls.Add(Me._ctlLine_24)
		Me.Panel1.Controls.Add(Me._ctlLine_25)
		Me.Panel1.Controls.Add(Me._ctlLine_26)
		Me.Panel1.Controls.Add(Me._ctlLine_27)
		Me.Panel1.Controls.Add(Me._ctlLine_28)
		Me.Panel1.Controls.Add(Me._ctlLine_29)
		Me.Panel1.Controls.Add(Me._ctlLine_30)
		Me.Panel1.Controls.Add(Me._ctlLine_31)
		Me.Panel1.Controls.Add(Me._ctlLine_32)
		Me.Panel1.Controls.Add(Me._ctlLine_33)
		Me.Panel1.Controls.Add(Me._ctlLine_34)
		Me.Panel1.Controls.Add(Me._ctlLine_35)
		Me.Panel1.Controls.Add(Me._ctlLine_36)
		Me.Panel1.Controls.Add(Me._ctlLabel_7)
		Me.Panel1.Controls.Add(Me._ctlLabel_8)
		Me.Panel1.Controls.Add(Me._ctlLabel_9)
		Me.Panel1.Controls.Add(Me._ctlLabel_10)
		Me.Panel1.Controls.Add(Me._ctlLabel_11)
		Me.Panel1.Controls.Add(Me._ctlLabel_12)
		Me.Panel1.Controls.Add(Me._ctlLabel_13)
		Me.Panel1.Controls.Add(Me._ctlLabel_14)
		Me.Panel1.Controls.Add(Me._ctlLabel_15)
		Me.Panel1.Controls.Add(Me._ctlLabel_16)
		Me.Panel1.Controls.Add(Me._ctlLabel_17)
		Me.Panel1.Controls.Add(Me._ctlLabel_18)
		Me.Panel1.Controls.Add(Me._ctlLabel_19)
		Me.Panel1.Controls.Add(Me._ctlLabel_20)
		Me.Panel1.Controls.Add(Me._ctlLabel_21)
		Me.Panel1.Controls.Add(Me._ctlLabel_22)
		Me.Panel1.Controls.Add(Me._ctlLabel_23)
		Me.Panel1.Controls.Add(Me._ctlLabel_24)
		Me.Panel1.Controls.Add(Me._ctlLabel_25)
		Me.Panel1.Controls.Add(Me._ctlLabel_26)
		Me.Panel1.Controls.Add(Me._ctlLabel_27)
		Me.Panel1.Controls.Add(Me._ctlLabel_28)
		Me.Panel1.Controls.Add(Me._ctlLabel_29)
		Me.Panel1.Controls.Add(Me._ctlLabel_30)
		Me.Panel1.Controls.Add(Me._ctlLabel_31)
		Me.Panel1.Controls.Add(Me._ctlLabel_32)
		Me.Panel1.Controls.Add(Me._ctlLabel_33)
		Me.Panel1.Controls.Add(Me._ctlLabel_34)
		Me.Panel1.Controls.Add(Me._ctlLabel_35)
		Me.Panel1.Controls.Add(Me._ctlLabel_36)
		Me.Panel1.Controls.Add(Me._ctlLabel_37)
		Me.Panel1.Controls.Add(Me._ctlLabel_38)
		Me.Panel1.Controls.Add(Me._ctlLabel_39)
		Me.Panel1.Controls.Add(Me._ctlLabel_40)
		Me.Panel1.Controls.Add(Me._ctlLabel_41)
		Me.Panel1.Controls.Add(Me._ctlLabel_42)
		Me.Panel1.Controls.Add(Me._ctlLabel_43)
		Me.Panel1.Controls.Add(Me._ctlLabel_44)
		Me.Panel1.Controls.Add(Me._ctlLabel_45)
		Me.Panel1.Controls.Add(Me._ctlLabel_46)
		Me.Panel1.Controls.Add(Me._ctlLabel_47)
		Me.Panel1.Controls.Add(Me._ctlLabel_48)
		Me.Panel1.Controls.Add(Me._ctlLabel_49)
		Me.Panel1.Controls.Add(Me._ctlLabel_50)
		Me.Panel1.Controls.Add(Me._ctlLabel_51)
		Me.Panel1.Controls.Add(Me._ctlLabel_52)
		Me.Panel1.Controls.Add(Me._ctlLabel_53)
		Me.Panel1.Controls.Add(Me._ctlLabel_54)
		Me.Panel1.Controls.Add(Me._ctlLabel_55)
		Me.Panel1.Controls.Add(Me._ctlLabel_56)
		Me.Panel1.Controls.Add(Me._ctlLabel_57)
		Me.Panel1.Controls.Add(Me._ctlLabel_58)
		Me.Panel1.Controls.Add(Me._ctlLabel_59)
		Me.Panel1.Controls.Add(Me._ctlLabel_60)
		Me.Panel1.Controls.Add(Me._ctlLabel_61)
		Me.Panel1.Controls.Add(Me._ctlLabel_62)
		Me.Panel1.Controls.Add(Me._ctlLabel_63)
		Me.Panel1.Controls.Add(Me._ctlLabel_64)
		Me.Panel1.Controls.Add(Me._ctlLabel_65)
		Me.Panel1.Controls.Add(Me._ctlLabel_66)
		Me.Panel1.Controls.Add(Me._ctlLabel_67)
		Me.Panel1.Controls.Add(Me._ctlLabel_68)
		Me.Panel1.Controls.Add(Me._ctlLabel_69)
		Me.Panel1.Controls.Add(Me._ctlLabel_70)
		Me.Panel1.Controls.Add(Me._ctlLabel_71)
		Me.Panel1.Controls.Add(Me._ctlLabel_72)
		Me.Panel1.Controls.Add(Me._ctlLabel_73)
		Me.Panel1.Controls.Add(Me._ctlLabel_74)
		Me.Panel1.Controls.Add(Me._ctlLabel_75)
		Me.Panel1.Controls.Add(Me._ctlLabel_76)
		Me.Panel1.Controls.Add(Me._ctlLabel_77)
		Me.Panel1.Controls.Add(Me._ctlLabel_78)
		Me.Panel1.Controls.Add(Me._ctlLabel_79)
		Me.Panel1.Controls.Add(Me._ctlLabel_80)
		Me.Panel1.Controls.Add(Me._ctlLabel_81)
		Me.Panel1.Controls.Add(Me._ctlLabel_82)
		Me.Panel1.Controls.Add(Me._ctlLabel_83)
		Me.Panel1.Controls.Add(Me._ctlLabel_84)
		Me.Panel1.Controls.Add(Me._ctlLabel_85)
		Me.Panel1.Controls.Add(Me._ctlLabel_86)
		Me.Panel1.Controls.Add(Me._ctlLabel_87)
		Me.Panel1.Controls.Add(Me._ctlLabel_88)
		Me.Panel1.Controls.Add(Me._ctlLabel_89)
		Me.Panel1.Controls.Add(Me._ctlLabel_90)
		Me.Panel1.Controls.Add(Me._ctlLabel_91)
		Me.Panel1.Controls.Add(Me._ctlLabel_92)
		Me.Panel1.Controls.Add(Me._ctlLabel_93)
		Me.Panel1.Controls.Add(Me._ctlLabel_94)
		Me.Panel1.Controls.Add(Me._ctlLabel_95)
		Me.Panel1.Controls.Add(Me._ctlLabel_96)
		Me.Panel1.Controls.Add(Me._ctlLabel_97)
		Me.Panel1.Controls.Add(Me._ctlLabel_98)
		Me.Panel1.Controls.Add(Me._ctlLabel_99)
		Me.Panel1.Controls.Add(Me._ctlLabel_100)
		Me.Panel1.Controls.Add(Me._ctlLabel_101)
		Me.Panel1.Controls.Add(Me._ctlLabel_102)
		Me.Panel1.Controls.Add(Me._ctlLabel_103)
		Me.Panel1.Controls.Add(Me._ctlLabel_104)
		Me.Panel1.Controls.Add(Me._ctlLabel_105)
		Me.Panel1.Controls.Add(Me._ctlLabel_106)
		Me.Panel1.Controls.Add(Me._ctlLabel_107)
		Me.Panel1.Controls.Add(Me._ctlLabel_108)
		Me.Panel1.Controls.Add(Me._ctlLabel_109)
		Me.Panel1.Controls.Add(Me._ctlLabel_110)
		Me.Panel1.Controls.Add(Me._ctlLabel_111)
		Me.Panel1.Controls.Add(Me._ctlLabel_112)
		Me.Panel1.Controls.Add(Me._ctlLabel_113)
		Me.Panel1.Controls.Add(Me._ctlLabel_114)
		Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel1.Location = New System.Drawing.Point(0, 24)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(812, 978)
		Me.Panel1.TabIndex = 173
		'
		'frmAutoID
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(4.0!, 10.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(812, 1002)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me._Check_1)
		Me.Controls.Add(Me._Check_2)
		Me.Controls.Add(Me._Check_3)
		Me.Controls.Add(Me._Check_4)
		Me.Controls.Add(Me._ctlLabel_1)
		Me.Controls.Add(Me._ctlLabel_2)
		Me.Controls.Add(Me._ctlLabel_3)
		Me.Controls.Add(Me._ctlLabel_4)
		Me.Controls.Add(Me._ctlLabel_5)
		Me.Controls.Add(Me._ctlLabel_6)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmAutoID"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "ACORD Insurance ID Card"
		CType(Me.Check, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ctlLine, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
