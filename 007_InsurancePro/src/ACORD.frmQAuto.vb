Partial Friend Class frmQAuto
	Inherits InsurancePro.frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._Check_0 = New System.Windows.Forms.CheckBox()
		Me._Label3_55 = New System.Windows.Forms.Label()
		Me._TextBox_45 = New System.Windows.Forms.TextBox()
		Me.Frame = New System.Windows.Forms.Panel()
		Me._TextBox_146 = New System.Windows.Forms.TextBox()
		Me._TextBox_139 = New System.Windows.Forms.TextBox()
		Me._TextBox_140 = New System.Windows.Forms.TextBox()
		Me._TextBox_141 = New System.Windows.Forms.TextBox()
		Me._TextBox_142 = New System.Windows.Forms.TextBox()
		Me._TextBox_143 = New System.Windows.Forms.TextBox()
		Me._TextBox_144 = New System.Windows.Forms.TextBox()
		Me._TextBox_145 = New System.Windows.Forms.TextBox()
		Me.Label9 = New System.Windows.Forms.Label()
		Me._TextBox_138 = New System.Windows.Forms.TextBox()
		Me._TextBox_131 = New System.Windows.Forms.TextBox()
		Me._TextBox_132 = New System.Windows.Forms.TextBox()
		Me._TextBox_133 = New System.Windows.Forms.TextBox()
		Me._TextBox_134 = New System.Windows.Forms.TextBox()
		Me._TextBox_135 = New System.Windows.Forms.TextBox()
		Me._TextBox_136 = New System.Windows.Forms.TextBox()
		Me._TextBox_137 = New System.Windows.Forms.TextBox()
		Me.Label8 = New System.Windows.Forms.Label()
		Me._TextBox_123 = New System.Windows.Forms.TextBox()
		Me._TextBox_124 = New System.Windows.Forms.TextBox()
		Me._TextBox_125 = New System.Windows.Forms.TextBox()
		Me._TextBox_126 = New System.Windows.Forms.TextBox()
		Me._TextBox_127 = New System.Windows.Forms.TextBox()
		Me._TextBox_128 = New System.Windows.Forms.TextBox()
		Me._TextBox_129 = New System.Windows.Forms.TextBox()
		Me._TextBox_130 = New System.Windows.Forms.TextBox()
		Me._TextBox_115 = New System.Windows.Forms.TextBox()
		Me._TextBox_116 = New System.Windows.Forms.TextBox()
		Me._TextBox_117 = New System.Windows.Forms.TextBox()
		Me._TextBox_118 = New System.Windows.Forms.TextBox()
		Me._TextBox_119 = New System.Windows.Forms.TextBox()
		Me._TextBox_120 = New System.Windows.Forms.TextBox()
		Me._TextBox_121 = New System.Windows.Forms.TextBox()
		Me._TextBox_122 = New System.Windows.Forms.TextBox()
		Me._TextBox_114 = New System.Windows.Forms.TextBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me._TextBox_113 = New System.Windows.Forms.TextBox()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.ctlLine = New System.Windows.Forms.Label()
		Me._TextBox_112 = New System.Windows.Forms.TextBox()
		Me._TextBox_111 = New System.Windows.Forms.TextBox()
		Me._TextBox_110 = New System.Windows.Forms.TextBox()
		Me._TextBox_109 = New System.Windows.Forms.TextBox()
		Me._TextBox_96 = New System.Windows.Forms.TextBox()
		Me._TextBox_107 = New System.Windows.Forms.TextBox()
		Me._TextBox_106 = New System.Windows.Forms.TextBox()
		Me._TextBox_108 = New System.Windows.Forms.TextBox()
		Me._TextBox_105 = New System.Windows.Forms.TextBox()
		Me._TextBox_104 = New System.Windows.Forms.TextBox()
		Me._TextBox_103 = New System.Windows.Forms.TextBox()
		Me._TextBox_102 = New System.Windows.Forms.TextBox()
		Me._TextBox_101 = New System.Windows.Forms.TextBox()
		Me._TextBox_100 = New System.Windows.Forms.TextBox()
		Me._TextBox_99 = New System.Windows.Forms.TextBox()
		Me._TextBox_98 = New System.Windows.Forms.TextBox()
		Me._TextBox_97 = New System.Windows.Forms.TextBox()
		Me._TextBox_95 = New System.Windows.Forms.TextBox()
		Me._TextBox_94 = New System.Windows.Forms.TextBox()
		Me._TextBox_93 = New System.Windows.Forms.TextBox()
		Me.chkLogo = New System.Windows.Forms.CheckBox()
		Me._TextBox_0 = New System.Windows.Forms.TextBox()
		Me._TextBox_1 = New System.Windows.Forms.TextBox()
		Me._TextBox_2 = New System.Windows.Forms.TextBox()
		Me._TextBox_3 = New System.Windows.Forms.TextBox()
		Me._TextBox_4 = New System.Windows.Forms.TextBox()
		Me._TextBox_5 = New System.Windows.Forms.TextBox()
		Me._TextBox_6 = New System.Windows.Forms.TextBox()
		Me._TextBox_7 = New System.Windows.Forms.TextBox()
		Me._TextBox_8 = New System.Windows.Forms.TextBox()
		Me._TextBox_9 = New System.Windows.Forms.TextBox()
		Me._TextBox_10 = New System.Windows.Forms.TextBox()
		Me._TextBox_11 = New System.Windows.Forms.TextBox()
		Me._TextBox_12 = New System.Windows.Forms.TextBox()
		Me._TextBox_13 = New System.Windows.Forms.TextBox()
		Me._TextBox_14 = New System.Windows.Forms.TextBox()
		Me._TextBox_15 = New System.Windows.Forms.TextBox()
		Me._TextBox_16 = New System.Windows.Forms.TextBox()
		Me._TextBox_17 = New System.Windows.Forms.TextBox()
		Me._TextBox_18 = New System.Windows.Forms.TextBox()
		Me._TextBox_19 = New System.Windows.Forms.TextBox()
		Me._TextBox_20 = New System.Windows.Forms.TextBox()
		Me._TextBox_21 = New System.Windows.Forms.TextBox()
		Me._TextBox_22 = New System.Windows.Forms.TextBox()
		Me._TextBox_23 = New System.Windows.Forms.TextBox()
		Me._TextBox_24 = New System.Windows.Forms.TextBox()
		Me._TextBox_25 = New System.Windows.Forms.TextBox()
		Me._TextBox_26 = New System.Windows.Forms.TextBox()
		Me._TextBox_27 = New System.Windows.Forms.TextBox()
		Me._TextBox_28 = New System.Windows.Forms.TextBox()
		Me._TextBox_29 = New System.Windows.Forms.TextBox()
		Me._TextBox_30 = New System.Windows.Forms.TextBox()
		Me._TextBox_31 = New System.Windows.Forms.TextBox()
		Me._TextBox_32 = New System.Windows.Forms.TextBox()
		Me._TextBox_33 = New System.Windows.Forms.TextBox()
		Me._TextBox_34 = New System.Windows.Forms.TextBox()
		Me._TextBox_35 = New System.Windows.Forms.TextBox()
		Me._TextBox_36 = New System.Windows.Forms.TextBox()
		Me._TextBox_37 = New System.Windows.Forms.TextBox()
		Me._TextBox_38 = New System.Windows.Forms.TextBox()
		Me._TextBox_39 = New System.Windows.Forms.TextBox()
		Me._TextBox_40 = New System.Windows.Forms.TextBox()
		Me._TextBox_41 = New System.Windows.Forms.TextBox()
		Me._TextBox_42 = New System.Windows.Forms.TextBox()
		Me._TextBox_43 = New System.Windows.Forms.TextBox()
		Me._TextBox_44 = New System.Windows.Forms.TextBox()
		Me._TextBox_46 = New System.Windows.Forms.TextBox()
		Me._TextBox_47 = New System.Windows.Forms.TextBox()
		Me._TextBox_48 = New System.Windows.Forms.TextBox()
		Me._TextBox_49 = New System.Windows.Forms.TextBox()
		Me._TextBox_50 = New System.Windows.Forms.TextBox()
		Me._TextBox_51 = New System.Windows.Forms.TextBox()
		Me._TextBox_52 = New System.Windows.Forms.TextBox()
		Me._TextBox_53 = New System.Windows.Forms.TextBox()
		Me._TextBox_54 = New System.Windows.Forms.TextBox()
		Me._TextBox_55 = New System.Windows.Forms.TextBox()
		Me._TextBox_56 = New System.Windows.Forms.TextBox()
		Me._TextBox_57 = New System.Windows.Forms.TextBox()
		Me._TextBox_58 = New System.Windows.Forms.TextBox()
		Me._TextBox_59 = New System.Windows.Forms.TextBox()
		Me._TextBox_60 = New System.Windows.Forms.TextBox()
		Me._TextBox_61 = New System.Windows.Forms.TextBox()
		Me._TextBox_62 = New System.Windows.Forms.TextBox()
		Me._TextBox_63 = New System.Windows.Forms.TextBox()
		Me._TextBox_64 = New System.Windows.Forms.TextBox()
		Me._TextBox_65 = New System.Windows.Forms.TextBox()
		Me._TextBox_66 = New System.Windows.Forms.TextBox()
		Me._TextBox_67 = New System.Windows.Forms.TextBox()
		Me._TextBox_68 = New System.Windows.Forms.TextBox()
		Me._TextBox_69 = New System.Windows.Forms.TextBox()
		Me._TextBox_70 = New System.Windows.Forms.TextBox()
		Me._TextBox_71 = New System.Windows.Forms.TextBox()
		Me._TextBox_72 = New System.Windows.Forms.TextBox()
		Me._TextBox_73 = New System.Windows.Forms.TextBox()
		Me._TextBox_74 = New System.Windows.Forms.TextBox()
		Me._TextBox_75 = New System.Windows.Forms.TextBox()
		Me._TextBox_76 = New System.Windows.Forms.TextBox()
		Me._TextBox_77 = New System.Windows.Forms.TextBox()
		Me._TextBox_78 = New System.Windows.Forms.TextBox()
		Me._TextBox_79 = New System.Windows.Forms.TextBox()
		Me._TextBox_80 = New System.Windows.Forms.TextBox()
		Me._TextBox_81 = New System.Windows.Forms.TextBox()
		Me._TextBox_82 = New System.Windows.Forms.TextBox()
		Me._TextBox_83 = New System.Windows.Forms.TextBox()
		Me._TextBox_84 = New System.Windows.Forms.TextBox()
		Me._TextBox_85 = New System.Windows.Forms.TextBox()
		Me._TextBox_86 = New System.Windows.Forms.TextBox()
		Me._TextBox_87 = New System.Windows.Forms.TextBox()
		Me._TextBox_88 = New System.Windows.Forms.TextBox()
		Me._TextBox_89 = New System.Windows.Forms.TextBox()
		Me._TextBox_90 = New System.Windows.Forms.TextBox()
		Me._TextBox_91 = New System.Windows.Forms.TextBox()
		Me._TextBox_92 = New System.Windows.Forms.TextBox()
		Me._Label3_54 = New System.Windows.Forms.Label()
		Me._Label3_53 = New System.Windows.Forms.Label()
		Me._Label3_52 = New System.Windows.Forms.Label()
		Me._lblText_0 = New System.Windows.Forms.Label()
		Me._Label3_51 = New System.Windows.Forms.Label()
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
		Me._Label3_50 = New System.Windows.Forms.Label()
		Me.pic = New System.Windows.Forms.PictureBox()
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
		Me._Label3_4 = New System.Windows.Forms.Label()
		Me._Label3_0 = New System.Windows.Forms.Label()
		Me._Label3_1 = New System.Windows.Forms.Label()
		Me._Label3_2 = New System.Windows.Forms.Label()
		Me._Label3_5 = New System.Windows.Forms.Label()
		Me._Label3_6 = New System.Windows.Forms.Label()
		Me._Label3_7 = New System.Windows.Forms.Label()
		Me._Label3_8 = New System.Windows.Forms.Label()
		Me._Label3_9 = New System.Windows.Forms.Label()
		Me._Label3_10 = New System.Windows.Forms.Label()
		Me._Label3_11 = New System.Windows.Forms.Label()
		Me._Label3_12 = New System.Windows.Forms.Label()
		Me._Label3_13 = New System.Windows.Forms.Label()
		Me._Label3_14 = New System.Windows.Forms.Label()
		Me._Label3_15 = New System.Windows.Forms.Label()
		Me._Label3_16 = New System.Windows.Forms.Label()
		Me._Label3_17 = New System.Windows.Forms.Label()
		Me._Label3_18 = New System.Windows.Forms.Label()
		Me._Label3_19 = New System.Windows.Forms.Label()
		Me._Label3_20 = New System.Windows.Forms.Label()
		Me._Label3_21 = New System.Windows.Forms.Label()
		Me._Label3_22 = New System.Windows.Forms.Label()
		Me._Label3_23 = New System.Windows.Forms.Label()
		Me._Label3_24 = New System.Windows.Forms.Label()
		Me._Label3_33 = New System.Windows.Forms.Label()
		Me._Label3_25 = New System.Windows.Forms.Label()
		Me._Label3_26 = New System.Windows.Forms.Label()
		Me._Label3_27 = New System.Windows.Forms.Label()
		Me._Label3_28 = New System.Windows.Forms.Label()
		Me._Label3_29 = New System.Windows.Forms.Label()
		Me._Label3_30 = New System.Windows.Forms.Label()
		Me._Label3_31 = New System.Windows.Forms.Label()
		Me._Label3_34 = New System.Windows.Forms.Label()
		Me._Label3_32 = New System.Windows.Forms.Label()
		Me._Label3_35 = New System.Windows.Forms.Label()
		Me._Label3_36 = New System.Windows.Forms.Label()
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
		Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Lne = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.lblAgency = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.lblText = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
		Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
		Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(components)
		Me.Frame.SuspendLayout()
		CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Lne, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblText, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainMenu1.SuspendLayout()
		Me.SuspendLayout()
		Me._Check_0.BackColor = System.Drawing.SystemColors.Window
		Me._Check_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Check.SetIndex(Me._Check_0, CType(0, Short))
		Me._Check_0.Location = New System.Drawing.Point(0, -55)
		Me._Check_0.Name = "_Check_0"
		Me._Check_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_0.Size = New System.Drawing.Size(34, 21)
		Me._Check_0.TabIndex = 174
		Me.ToolTip1.SetToolTip(Me._Check_0, "0")
		Me._Check_0.UseVisualStyleBackColor = False
		Me._Check_0.Visible = False
		Me._Label3_55.AutoSize = True
		Me._Label3_55.BackColor = System.Drawing.Color.White
		Me._Label3_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_55, CType(55, Short))
		Me._Label3_55.Location = New System.Drawing.Point(645, 518)
		Me._Label3_55.Name = "_Label3_55"
		Me._Label3_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_55.Size = New System.Drawing.Size(58, 16)
		Me._Label3_55.TabIndex = 183
		Me._Label3_55.Text = "Cus Equ"
		Me.ToolTip1.SetToolTip(Me._Label3_55, "Custom Equipment")
		Me._TextBox_45.AcceptsReturn = True
		Me._TextBox_45.BackColor = System.Drawing.Color.White
		Me._TextBox_45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_45.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_45.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_45, CType(45, Short))
		Me._TextBox_45.Location = New System.Drawing.Point(618, 958)
		Me._TextBox_45.MaxLength = 0
		Me._TextBox_45.Name = "_TextBox_45"
		Me._TextBox_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_45.Size = New System.Drawing.Size(91, 20)
		Me._TextBox_45.TabIndex = 146
		Me._TextBox_45.Visible = False
		Me.Frame.AutoScroll = True
		Me.Frame.BackColor = System.Drawing.Color.White
		Me.Frame.Controls.Add(Me._TextBox_146)
		Me.Frame.Controls.Add(Me._TextBox_139)
		Me.Frame.Controls.Add(Me._TextBox_140)
		Me.Frame.Controls.Add(Me._TextBox_141)
		Me.Frame.Controls.Add(Me._TextBox_142)
		Me.Frame.Controls.Add(Me._TextBox_143)
		Me.Frame.Controls.Add(Me._TextBox_144)
		Me.Frame.Controls.Add(Me._TextBox_145)
		Me.Frame.Controls.Add(Me.Label9)
		Me.Frame.Controls.Add(Me._TextBox_138)
		Me.Frame.Controls.Add(Me._TextBox_131)
		Me.Frame.Controls.Add(Me._TextBox_132)
		Me.Frame.Controls.Add(Me._TextBox_133)
		Me.Frame.Controls.Add(Me._TextBox_134)
		Me.Frame.Controls.Add(Me._TextBox_135)
		Me.Frame.Controls.Add(Me._TextBox_136)
		Me.Frame.Controls.Add(Me._TextBox_137)
		Me.Frame.Controls.Add(Me.Label8)
		Me.Frame.Controls.Add(Me._TextBox_123)
		Me.Frame.Controls.Add(Me._TextBox_124)
		Me.Frame.Controls.Add(Me._TextBox_125)
		Me.Frame.Controls.Add(Me._TextBox_126)
		Me.Frame.Controls.Add(Me._TextBox_127)
		Me.Frame.Controls.Add(Me._TextBox_128)
		Me.Frame.Controls.Add(Me._TextBox_129)
		Me.Frame.Controls.Add(Me._TextBox_130)
		Me.Frame.Controls.Add(Me._TextBox_115)
		Me.Frame.Controls.Add(Me._TextBox_116)
		Me.Frame.Controls.Add(Me._TextBox_117)
		Me.Frame.Controls.Add(Me._TextBox_118)
		Me.Frame.Controls.Add(Me._TextBox_119)
		Me.Frame.Controls.Add(Me._TextBox_120)
		Me.Frame.Controls.Add(Me._TextBox_121)
		Me.Frame.Controls.Add(Me._TextBox_122)
		Me.Frame.Controls.Add(Me._TextBox_114)
		Me.Frame.Controls.Add(Me.Label5)
		Me.Frame.Controls.Add(Me._TextBox_113)
		Me.Frame.Controls.Add(Me.Label4)
		Me.Frame.Controls.Add(Me.ctlLine)
		Me.Frame.Controls.Add(Me._TextBox_112)
		Me.Frame.Controls.Add(Me._TextBox_111)
		Me.Frame.Controls.Add(Me._TextBox_110)
		Me.Frame.Controls.Add(Me._TextBox_109)
		Me.Frame.Controls.Add(Me._TextBox_96)
		Me.Frame.Controls.Add(Me._TextBox_107)
		Me.Frame.Controls.Add(Me._Check_0)
		Me.Frame.Controls.Add(Me._TextBox_106)
		Me.Frame.Controls.Add(Me._TextBox_108)
		Me.Frame.Controls.Add(Me._TextBox_105)
		Me.Frame.Controls.Add(Me._TextBox_104)
		Me.Frame.Controls.Add(Me._TextBox_103)
		Me.Frame.Controls.Add(Me._TextBox_102)
		Me.Frame.Controls.Add(Me._TextBox_101)
		Me.Frame.Controls.Add(Me._TextBox_100)
		Me.Frame.Controls.Add(Me._TextBox_99)
		Me.Frame.Controls.Add(Me._TextBox_98)
		Me.Frame.Controls.Add(Me._TextBox_97)
		Me.Frame.Controls.Add(Me._TextBox_95)
		Me.Frame.Controls.Add(Me._TextBox_94)
		Me.Frame.Controls.Add(Me._TextBox_93)
		Me.Frame.Controls.Add(Me._TextBox_45)
		Me.Frame.Controls.Add(Me.chkLogo)
		Me.Frame.Controls.Add(Me._TextBox_0)
		Me.Frame.Controls.Add(Me._TextBox_1)
		Me.Frame.Controls.Add(Me._TextBox_2)
		Me.Frame.Controls.Add(Me._TextBox_3)
		Me.Frame.Controls.Add(Me._TextBox_4)
		Me.Frame.Controls.Add(Me._TextBox_5)
		Me.Frame.Controls.Add(Me._TextBox_6)
		Me.Frame.Controls.Add(Me._TextBox_7)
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
		Me.Frame.Controls.Add(Me._TextBox_37)
		Me.Frame.Controls.Add(Me._TextBox_38)
		Me.Frame.Controls.Add(Me._TextBox_39)
		Me.Frame.Controls.Add(Me._TextBox_40)
		Me.Frame.Controls.Add(Me._TextBox_41)
		Me.Frame.Controls.Add(Me._TextBox_42)
		Me.Frame.Controls.Add(Me._TextBox_43)
		Me.Frame.Controls.Add(Me._TextBox_44)
		Me.Frame.Controls.Add(Me._TextBox_46)
		Me.Frame.Controls.Add(Me._TextBox_47)
		Me.Frame.Controls.Add(Me._TextBox_48)
		Me.Frame.Controls.Add(Me._TextBox_49)
		Me.Frame.Controls.Add(Me._TextBox_50)
		Me.Frame.Controls.Add(Me._TextBox_51)
		Me.Frame.Controls.Add(Me._TextBox_52)
		Me.Frame.Controls.Add(Me._TextBox_53)
		Me.Frame.Controls.Add(Me._TextBox_54)
		Me.Frame.Controls.Add(Me._TextBox_55)
		Me.Frame.Controls.Add(Me._TextBox_56)
		Me.Frame.Controls.Add(Me._TextBox_57)
		Me.Frame.Controls.Add(Me._TextBox_58)
		Me.Frame.Controls.Add(Me._TextBox_59)
		Me.Frame.Controls.Add(Me._TextBox_60)
		Me.Frame.Controls.Add(Me._TextBox_61)
		Me.Frame.Controls.Add(Me._TextBox_62)
		Me.Frame.Controls.Add(Me._TextBox_63)
		Me.Frame.Controls.Add(Me._TextBox_64)
		Me.Frame.Controls.Add(Me._TextBox_65)
		Me.Frame.Controls.Add(Me._TextBox_66)
		Me.Frame.Controls.Add(Me._TextBox_67)
		Me.Frame.Controls.Add(Me._TextBox_68)
		Me.Frame.Controls.Add(Me._TextBox_69)
		Me.Frame.Controls.Add(Me._TextBox_70)
		Me.Frame.Controls.Add(Me._TextBox_71)
		Me.Frame.Controls.Add(Me._TextBox_72)
		Me.Frame.Controls.Add(Me._TextBox_73)
		Me.Frame.Controls.Add(Me._TextBox_74)
		Me.Frame.Controls.Add(Me._TextBox_75)
		Me.Frame.Controls.Add(Me._TextBox_76)
		Me.Frame.Controls.Add(Me._TextBox_77)
		Me.Frame.Controls.Add(Me._TextBox_78)
		Me.Frame.Controls.Add(Me._TextBox_79)
		Me.Frame.Controls.Add(Me._TextBox_80)
		Me.Frame.Controls.Add(Me._TextBox_81)
		Me.Frame.Controls.Add(Me._TextBox_82)
		Me.Frame.Controls.Add(Me._TextBox_83)
		Me.Frame.Controls.Add(Me._TextBox_84)
		Me.Frame.Controls.Add(Me._TextBox_85)
		Me.Frame.Controls.Add(Me._TextBox_86)
		Me.Frame.Controls.Add(Me._TextBox_87)
		Me.Frame.Controls.Add(Me._TextBox_88)
		Me.Frame.Controls.Add(Me._TextBox_89)
		Me.Frame.Controls.Add(Me._TextBox_90)
		Me.Frame.Controls.Add(Me._TextBox_91)
		Me.Frame.Controls.Add(Me._TextBox_92)
		Me.Frame.Controls.Add(Me._Label3_55)
		Me.Frame.Controls.Add(Me._Label3_54)
		Me.Frame.Controls.Add(Me._Label3_53)
		Me.Frame.Controls.Add(Me._Label3_52)
		Me.Frame.Controls.Add(Me._lblText_0)
		Me.Frame.Controls.Add(Me._Label3_51)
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
		Me.Frame.Controls.Add(Me._Label3_50)
		Me.Frame.Controls.Add(Me.pic)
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
		Me.Frame.Controls.Add(Me._Label3_4)
		Me.Frame.Controls.Add(Me._Label3_0)
		Me.Frame.Controls.Add(Me._Label3_1)
		Me.Frame.Controls.Add(Me._Label3_2)
		Me.Frame.Controls.Add(Me._Label3_5)
		Me.Frame.Controls.Add(Me._Label3_6)
		Me.Frame.Controls.Add(Me._Label3_7)
		Me.Frame.Controls.Add(Me._Label3_8)
		Me.Frame.Controls.Add(Me._Label3_9)
		Me.Frame.Controls.Add(Me._Label3_10)
		Me.Frame.Controls.Add(Me._Label3_11)
		Me.Frame.Controls.Add(Me._Label3_12)
		Me.Frame.Controls.Add(Me._Label3_13)
		Me.Frame.Controls.Add(Me._Label3_14)
		Me.Frame.Controls.Add(Me._Label3_15)
		Me.Frame.Controls.Add(Me._Label3_16)
		Me.Frame.Controls.Add(Me._Label3_17)
		Me.Frame.Controls.Add(Me._Label3_18)
		Me.Frame.Controls.Add(Me._Label3_19)
		Me.Frame.Controls.Add(Me._Label3_20)
		Me.Frame.Controls.Add(Me._Label3_21)
		Me.Frame.Controls.Add(Me._Label3_22)
		Me.Frame.Controls.Add(Me._Label3_23)
		Me.Frame.Controls.Add(Me._Label3_24)
		Me.Frame.Controls.Add(Me._Label3_33)
		Me.Frame.Controls.Add(Me._Label3_25)
		Me.Frame.Controls.Add(Me._Label3_26)
		Me.Frame.Controls.Add(Me._Label3_27)
		Me.Frame.Controls.Add(Me._Label3_28)
		Me.Frame.Controls.Add(Me._Label3_29)
		Me.Frame.Controls.Add(Me._Label3_30)
		Me.Frame.Controls.Add(Me._Label3_31)
		Me.Frame.Controls.Add(Me._Label3_34)
		Me.Frame.Controls.Add(Me._Label3_32)
		Me.Frame.Controls.Add(Me._Label3_35)
		Me.Frame.Controls.Add(Me._Label3_36)
		Me.Frame.Controls.Add(Me.ShapeContainer1)
		Me.Frame.Controls.Add(Me.Label6)
		Me.Frame.Controls.Add(Me.Label7)
		Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
		Me.Frame.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame.Location = New System.Drawing.Point(0, 24)
		Me.Frame.Name = "Frame"
		Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame.Size = New System.Drawing.Size(792, 978)
		Me.Frame.TabIndex = 0
		Me._TextBox_146.AcceptsReturn = True
		Me._TextBox_146.BackColor = System.Drawing.Color.White
		Me._TextBox_146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_146.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_146.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_146.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_146, CType(146, Short))
		Me._TextBox_146.Location = New System.Drawing.Point(644, 640)
		Me._TextBox_146.MaxLength = 0
		Me._TextBox_146.Name = "_TextBox_146"
		Me._TextBox_146.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_146.Size = New System.Drawing.Size(51, 20)
		Me._TextBox_146.TabIndex = 129
		Me._TextBox_139.AcceptsReturn = True
		Me._TextBox_139.BackColor = System.Drawing.Color.White
		Me._TextBox_139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_139.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_139.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_139.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_139, CType(139, Short))
		Me._TextBox_139.Location = New System.Drawing.Point(27, 640)
		Me._TextBox_139.MaxLength = 4
		Me._TextBox_139.Name = "_TextBox_139"
		Me._TextBox_139.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_139.Size = New System.Drawing.Size(40, 20)
		Me._TextBox_139.TabIndex = 122
		Me._TextBox_139.Tag = "Vehicle Year"
		Me._TextBox_140.AcceptsReturn = True
		Me._TextBox_140.BackColor = System.Drawing.Color.White
		Me._TextBox_140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_140.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_140.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_140.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_140, CType(140, Short))
		Me._TextBox_140.Location = New System.Drawing.Point(74, 640)
		Me._TextBox_140.MaxLength = 0
		Me._TextBox_140.Name = "_TextBox_140"
		Me._TextBox_140.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_140.Size = New System.Drawing.Size(95, 20)
		Me._TextBox_140.TabIndex = 123
		Me._TextBox_141.AcceptsReturn = True
		Me._TextBox_141.BackColor = System.Drawing.Color.White
		Me._TextBox_141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_141.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_141.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_141.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_141, CType(141, Short))
		Me._TextBox_141.Location = New System.Drawing.Point(176, 640)
		Me._TextBox_141.MaxLength = 0
		Me._TextBox_141.Name = "_TextBox_141"
		Me._TextBox_141.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_141.Size = New System.Drawing.Size(106, 20)
		Me._TextBox_141.TabIndex = 124
		Me._TextBox_142.AcceptsReturn = True
		Me._TextBox_142.BackColor = System.Drawing.Color.White
		Me._TextBox_142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_142.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_142.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_142, CType(142, Short))
		Me._TextBox_142.Location = New System.Drawing.Point(289, 640)
		Me._TextBox_142.MaxLength = 0
		Me._TextBox_142.Name = "_TextBox_142"
		Me._TextBox_142.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_142.Size = New System.Drawing.Size(169, 20)
		Me._TextBox_142.TabIndex = 125
		Me._TextBox_143.AcceptsReturn = True
		Me._TextBox_143.BackColor = System.Drawing.Color.White
		Me._TextBox_143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_143.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_143.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_143.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_143, CType(143, Short))
		Me._TextBox_143.Location = New System.Drawing.Point(463, 640)
		Me._TextBox_143.MaxLength = 0
		Me._TextBox_143.Name = "_TextBox_143"
		Me._TextBox_143.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_143.Size = New System.Drawing.Size(62, 20)
		Me._TextBox_143.TabIndex = 126
		Me._TextBox_144.AcceptsReturn = True
		Me._TextBox_144.BackColor = System.Drawing.Color.White
		Me._TextBox_144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_144.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_144.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_144, CType(144, Short))
		Me._TextBox_144.Location = New System.Drawing.Point(531, 640)
		Me._TextBox_144.MaxLength = 0
		Me._TextBox_144.Name = "_TextBox_144"
		Me._TextBox_144.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_144.Size = New System.Drawing.Size(50, 20)
		Me._TextBox_144.TabIndex = 127
		Me._TextBox_145.AcceptsReturn = True
		Me._TextBox_145.BackColor = System.Drawing.Color.White
		Me._TextBox_145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_145.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_145.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_145.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_145, CType(145, Short))
		Me._TextBox_145.Location = New System.Drawing.Point(588, 640)
		Me._TextBox_145.MaxLength = 0
		Me._TextBox_145.Name = "_TextBox_145"
		Me._TextBox_145.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_145.Size = New System.Drawing.Size(51, 20)
		Me._TextBox_145.TabIndex = 128
		Me.Label9.AutoSize = True
		Me.Label9.BackColor = System.Drawing.Color.White
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(16, 644)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(15, 16)
		Me.Label9.TabIndex = 552
		Me.Label9.Text = "6"
		Me._TextBox_138.AcceptsReturn = True
		Me._TextBox_138.BackColor = System.Drawing.Color.White
		Me._TextBox_138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_138.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_138.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_138, CType(138, Short))
		Me._TextBox_138.Location = New System.Drawing.Point(644, 619)
		Me._TextBox_138.MaxLength = 0
		Me._TextBox_138.Name = "_TextBox_138"
		Me._TextBox_138.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_138.Size = New System.Drawing.Size(51, 20)
		Me._TextBox_138.TabIndex = 121
		Me._TextBox_131.AcceptsReturn = True
		Me._TextBox_131.BackColor = System.Drawing.Color.White
		Me._TextBox_131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_131.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_131.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_131, CType(131, Short))
		Me._TextBox_131.Location = New System.Drawing.Point(27, 619)
		Me._TextBox_131.MaxLength = 4
		Me._TextBox_131.Name = "_TextBox_131"
		Me._TextBox_131.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_131.Size = New System.Drawing.Size(40, 20)
		Me._TextBox_131.TabIndex = 114
		Me._TextBox_131.Tag = "Vehicle Year"
		Me._TextBox_132.AcceptsReturn = True
		Me._TextBox_132.BackColor = System.Drawing.Color.White
		Me._TextBox_132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_132.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_132.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_132, CType(132, Short))
		Me._TextBox_132.Location = New System.Drawing.Point(74, 619)
		Me._TextBox_132.MaxLength = 0
		Me._TextBox_132.Name = "_TextBox_132"
		Me._TextBox_132.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_132.Size = New System.Drawing.Size(95, 20)
		Me._TextBox_132.TabIndex = 115
		Me._TextBox_133.AcceptsReturn = True
		Me._TextBox_133.BackColor = System.Drawing.Color.White
		Me._TextBox_133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_133.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_133.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_133, CType(133, Short))
		Me._TextBox_133.Location = New System.Drawing.Point(176, 619)
		Me._TextBox_133.MaxLength = 0
		Me._TextBox_133.Name = "_TextBox_133"
		Me._TextBox_133.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_133.Size = New System.Drawing.Size(106, 20)
		Me._TextBox_133.TabIndex = 116
		Me._TextBox_134.AcceptsReturn = True
		Me._TextBox_134.BackColor = System.Drawing.Color.White
		Me._TextBox_134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_134.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_134.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_134, CType(134, Short))
		Me._TextBox_134.Location = New System.Drawing.Point(289, 619)
		Me._TextBox_134.MaxLength = 0
		Me._TextBox_134.Name = "_TextBox_134"
		Me._TextBox_134.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_134.Size = New System.Drawing.Size(169, 20)
		Me._TextBox_134.TabIndex = 117
		Me._TextBox_135.AcceptsReturn = True
		Me._TextBox_135.BackColor = System.Drawing.Color.White
		Me._TextBox_135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_135.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_135.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_135, CType(135, Short))
		Me._TextBox_135.Location = New System.Drawing.Point(463, 619)
		Me._TextBox_135.MaxLength = 0
		Me._TextBox_135.Name = "_TextBox_135"
		Me._TextBox_135.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_135.Size = New System.Drawing.Size(62, 20)
		Me._TextBox_135.TabIndex = 118
		Me._TextBox_136.AcceptsReturn = True
		Me._TextBox_136.BackColor = System.Drawing.Color.White
		Me._TextBox_136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_136.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_136.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_136, CType(136, Short))
		Me._TextBox_136.Location = New System.Drawing.Point(531, 619)
		Me._TextBox_136.MaxLength = 0
		Me._TextBox_136.Name = "_TextBox_136"
		Me._TextBox_136.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_136.Size = New System.Drawing.Size(50, 20)
		Me._TextBox_136.TabIndex = 119
		Me._TextBox_137.AcceptsReturn = True
		Me._TextBox_137.BackColor = System.Drawing.Color.White
		Me._TextBox_137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_137.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_137.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_137, CType(137, Short))
		Me._TextBox_137.Location = New System.Drawing.Point(588, 619)
		Me._TextBox_137.MaxLength = 0
		Me._TextBox_137.Name = "_TextBox_137"
		Me._TextBox_137.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_137.Size = New System.Drawing.Size(51, 20)
		Me._TextBox_137.TabIndex = 120
		Me.Label8.AutoSize = True
		Me.Label8.BackColor = System.Drawing.Color.White
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(16, 622)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(15, 16)
		Me.Label8.TabIndex = 543
		Me.Label8.Text = "5"
		Me._TextBox_123.AcceptsReturn = True
		Me._TextBox_123.BackColor = System.Drawing.Color.White
		Me._TextBox_123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_123.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_123.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_123, CType(123, Short))
		Me._TextBox_123.Location = New System.Drawing.Point(29, 345)
		Me._TextBox_123.MaxLength = 0
		Me._TextBox_123.Name = "_TextBox_123"
		Me._TextBox_123.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_123.Size = New System.Drawing.Size(143, 20)
		Me._TextBox_123.TabIndex = 50
		Me._TextBox_124.AcceptsReturn = True
		Me._TextBox_124.BackColor = System.Drawing.Color.White
		Me._TextBox_124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_124.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_124.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_124, CType(124, Short))
		Me._TextBox_124.Location = New System.Drawing.Point(181, 345)
		Me._TextBox_124.MaxLength = 0
		Me._TextBox_124.Name = "_TextBox_124"
		Me._TextBox_124.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_124.Size = New System.Drawing.Size(127, 20)
		Me._TextBox_124.TabIndex = 51
		Me._TextBox_125.AcceptsReturn = True
		Me._TextBox_125.BackColor = System.Drawing.Color.White
		Me._TextBox_125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_125.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_125.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_125, CType(125, Short))
		Me._TextBox_125.Location = New System.Drawing.Point(314, 345)
		Me._TextBox_125.MaxLength = 0
		Me._TextBox_125.Name = "_TextBox_125"
		Me._TextBox_125.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_125.Size = New System.Drawing.Size(29, 20)
		Me._TextBox_125.TabIndex = 52
		Me._TextBox_126.AcceptsReturn = True
		Me._TextBox_126.BackColor = System.Drawing.Color.White
		Me._TextBox_126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_126.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_126.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_126, CType(126, Short))
		Me._TextBox_126.Location = New System.Drawing.Point(351, 345)
		Me._TextBox_126.MaxLength = 0
		Me._TextBox_126.Name = "_TextBox_126"
		Me._TextBox_126.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_126.Size = New System.Drawing.Size(29, 20)
		Me._TextBox_126.TabIndex = 53
		Me._TextBox_127.AcceptsReturn = True
		Me._TextBox_127.BackColor = System.Drawing.Color.White
		Me._TextBox_127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_127.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_127.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_127.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_127, CType(127, Short))
		Me._TextBox_127.Location = New System.Drawing.Point(388, 345)
		Me._TextBox_127.MaxLength = 10
		Me._TextBox_127.Name = "_TextBox_127"
		Me._TextBox_127.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_127.Size = New System.Drawing.Size(62, 20)
		Me._TextBox_127.TabIndex = 54
		Me._TextBox_127.Tag = "Driver Date of Birth"
		Me._TextBox_128.AcceptsReturn = True
		Me._TextBox_128.BackColor = System.Drawing.Color.White
		Me._TextBox_128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_128.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_128.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_128.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_128, CType(128, Short))
		Me._TextBox_128.Location = New System.Drawing.Point(455, 345)
		Me._TextBox_128.MaxLength = 0
		Me._TextBox_128.Name = "_TextBox_128"
		Me._TextBox_128.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_128.Size = New System.Drawing.Size(77, 20)
		Me._TextBox_128.TabIndex = 55
		Me._TextBox_129.AcceptsReturn = True
		Me._TextBox_129.BackColor = System.Drawing.Color.White
		Me._TextBox_129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_129.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_129.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_129.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_129, CType(129, Short))
		Me._TextBox_129.Location = New System.Drawing.Point(536, 345)
		Me._TextBox_129.MaxLength = 2
		Me._TextBox_129.Name = "_TextBox_129"
		Me._TextBox_129.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_129.Size = New System.Drawing.Size(36, 20)
		Me._TextBox_129.TabIndex = 56
		Me._TextBox_130.AcceptsReturn = True
		Me._TextBox_130.BackColor = System.Drawing.Color.White
		Me._TextBox_130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_130.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_130.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_130, CType(130, Short))
		Me._TextBox_130.Location = New System.Drawing.Point(579, 345)
		Me._TextBox_130.MaxLength = 11
		Me._TextBox_130.Name = "_TextBox_130"
		Me._TextBox_130.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_130.Size = New System.Drawing.Size(108, 20)
		Me._TextBox_130.TabIndex = 57
		Me._TextBox_115.AcceptsReturn = True
		Me._TextBox_115.BackColor = System.Drawing.Color.White
		Me._TextBox_115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_115.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_115.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_115, CType(115, Short))
		Me._TextBox_115.Location = New System.Drawing.Point(29, 324)
		Me._TextBox_115.MaxLength = 0
		Me._TextBox_115.Name = "_TextBox_115"
		Me._TextBox_115.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_115.Size = New System.Drawing.Size(143, 20)
		Me._TextBox_115.TabIndex = 42
		Me._TextBox_116.AcceptsReturn = True
		Me._TextBox_116.BackColor = System.Drawing.Color.White
		Me._TextBox_116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._TextBox_116.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_116.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_116, CType(116, Short))
		Me._TextBox_116.Location = New System.Drawing.Point(181, 324)
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
	End Sub
#End Region 
End Class
