Partial Class frmSR22
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._TextBox_24 = New System.Windows.Forms.TextBox
        Me._TextBox_23 = New System.Windows.Forms.TextBox
        Me._TextBox_22 = New System.Windows.Forms.TextBox
        Me._TextBox_25 = New System.Windows.Forms.TextBox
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
        Me._Check_1 = New System.Windows.Forms.CheckBox
        Me._TextBox_12 = New System.Windows.Forms.TextBox
        Me._TextBox_13 = New System.Windows.Forms.TextBox
        Me._TextBox_14 = New System.Windows.Forms.TextBox
        Me._TextBox_15 = New System.Windows.Forms.TextBox
        Me._TextBox_16 = New System.Windows.Forms.TextBox
        Me._TextBox_17 = New System.Windows.Forms.TextBox
        Me._Check_2 = New System.Windows.Forms.CheckBox
        Me._TextBox_18 = New System.Windows.Forms.TextBox
        Me._TextBox_19 = New System.Windows.Forms.TextBox
        Me._TextBox_20 = New System.Windows.Forms.TextBox
        Me._TextBox_21 = New System.Windows.Forms.TextBox
        Me._Check_3 = New System.Windows.Forms.CheckBox
        Me._Check_4 = New System.Windows.Forms.CheckBox
        Me._Check_5 = New System.Windows.Forms.CheckBox
        Me._Check_6 = New System.Windows.Forms.CheckBox
        Me._ctlLabel_26 = New System.Windows.Forms.Label
        Me._ctlLabel_235 = New System.Windows.Forms.Label
        Me._ctlLabel_234 = New System.Windows.Forms.Label
        Me._ctlLabel_233 = New System.Windows.Forms.Label
        Me._ctlLabel_232 = New System.Windows.Forms.Label
        Me._ctlLabel_231 = New System.Windows.Forms.Label
        Me._ctlLabel_0 = New System.Windows.Forms.Label
        Me._ctlLine_75 = New System.Windows.Forms.Label
        Me._ctlLine_74 = New System.Windows.Forms.Label
        Me._ctlLine_73 = New System.Windows.Forms.Label
        Me._ctlLine_72 = New System.Windows.Forms.Label
        Me._ctlLine_71 = New System.Windows.Forms.Label
        Me._ctlLine_70 = New System.Windows.Forms.Label
        Me._ctlLine_69 = New System.Windows.Forms.Label
        Me._ctlLine_68 = New System.Windows.Forms.Label
        Me._ctlLine_67 = New System.Windows.Forms.Label
        Me._ctlLine_66 = New System.Windows.Forms.Label
        Me._ctlLine_65 = New System.Windows.Forms.Label
        Me._ctlLine_64 = New System.Windows.Forms.Label
        Me._ctlLine_63 = New System.Windows.Forms.Label
        Me._ctlLine_62 = New System.Windows.Forms.Label
        Me._ctlLine_61 = New System.Windows.Forms.Label
        Me._ctlLine_60 = New System.Windows.Forms.Label
        Me._ctlLine_59 = New System.Windows.Forms.Label
        Me._ctlLine_58 = New System.Windows.Forms.Label
        Me._ctlLine_57 = New System.Windows.Forms.Label
        Me._ctlLine_56 = New System.Windows.Forms.Label
        Me._ctlLine_55 = New System.Windows.Forms.Label
        Me._ctlLine_54 = New System.Windows.Forms.Label
        Me._ctlLine_53 = New System.Windows.Forms.Label
        Me._ctlLine_0 = New System.Windows.Forms.Label
        Me._ctlLabel_1 = New System.Windows.Forms.Label
        Me._ctlLabel_2 = New System.Windows.Forms.Label
        Me._ctlLabel_3 = New System.Windows.Forms.Label
        Me._ctlLabel_4 = New System.Windows.Forms.Label
        Me._ctlLabel_5 = New System.Windows.Forms.Label
        Me._ctlLabel_6 = New System.Windows.Forms.Label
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
        Me._ctlLine_37 = New System.Windows.Forms.Label
        Me._ctlLine_38 = New System.Windows.Forms.Label
        Me._ctlLine_39 = New System.Windows.Forms.Label
        Me._ctlLine_40 = New System.Windows.Forms.Label
        Me._ctlLine_41 = New System.Windows.Forms.Label
        Me._ctlLine_42 = New System.Windows.Forms.Label
        Me._ctlLine_43 = New System.Windows.Forms.Label
        Me._ctlLine_44 = New System.Windows.Forms.Label
        Me._ctlLine_45 = New System.Windows.Forms.Label
        Me._ctlLine_46 = New System.Windows.Forms.Label
        Me._ctlLine_47 = New System.Windows.Forms.Label
        Me._ctlLine_48 = New System.Windows.Forms.Label
        Me._ctlLine_49 = New System.Windows.Forms.Label
        Me._ctlLine_50 = New System.Windows.Forms.Label
        Me._ctlLine_51 = New System.Windows.Forms.Label
        Me._ctlLine_52 = New System.Windows.Forms.Label
        Me._ctlLabel_19 = New System.Windows.Forms.Label
        Me._ctlLabel_20 = New System.Windows.Forms.Label
        Me._ctlLabel_21 = New System.Windows.Forms.Label
        Me._ctlLabel_22 = New System.Windows.Forms.Label
        Me._ctlLabel_23 = New System.Windows.Forms.Label
        Me._ctlLabel_24 = New System.Windows.Forms.Label
        Me._ctlLabel_25 = New System.Windows.Forms.Label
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
        Me._ctlLabel_115 = New System.Windows.Forms.Label
        Me._ctlLabel_116 = New System.Windows.Forms.Label
        Me._ctlLabel_117 = New System.Windows.Forms.Label
        Me._ctlLabel_118 = New System.Windows.Forms.Label
        Me._ctlLabel_119 = New System.Windows.Forms.Label
        Me._ctlLabel_120 = New System.Windows.Forms.Label
        Me._ctlLabel_121 = New System.Windows.Forms.Label
        Me._ctlLabel_122 = New System.Windows.Forms.Label
        Me._ctlLabel_123 = New System.Windows.Forms.Label
        Me._ctlLabel_124 = New System.Windows.Forms.Label
        Me._ctlLabel_125 = New System.Windows.Forms.Label
        Me._ctlLabel_126 = New System.Windows.Forms.Label
        Me._ctlLabel_127 = New System.Windows.Forms.Label
        Me._ctlLabel_128 = New System.Windows.Forms.Label
        Me._ctlLabel_129 = New System.Windows.Forms.Label
        Me._ctlLabel_130 = New System.Windows.Forms.Label
        Me._ctlLabel_131 = New System.Windows.Forms.Label
        Me._ctlLabel_132 = New System.Windows.Forms.Label
        Me._ctlLabel_133 = New System.Windows.Forms.Label
        Me._ctlLabel_134 = New System.Windows.Forms.Label
        Me._ctlLabel_135 = New System.Windows.Forms.Label
        Me._ctlLabel_136 = New System.Windows.Forms.Label
        Me._ctlLabel_137 = New System.Windows.Forms.Label
        Me._ctlLabel_138 = New System.Windows.Forms.Label
        Me._ctlLabel_139 = New System.Windows.Forms.Label
        Me._ctlLabel_140 = New System.Windows.Forms.Label
        Me._ctlLabel_141 = New System.Windows.Forms.Label
        Me._ctlLabel_142 = New System.Windows.Forms.Label
        Me._ctlLabel_143 = New System.Windows.Forms.Label
        Me._ctlLabel_144 = New System.Windows.Forms.Label
        Me._ctlLabel_145 = New System.Windows.Forms.Label
        Me._ctlLabel_146 = New System.Windows.Forms.Label
        Me._ctlLabel_147 = New System.Windows.Forms.Label
        Me._ctlLabel_148 = New System.Windows.Forms.Label
        Me._ctlLabel_149 = New System.Windows.Forms.Label
        Me._ctlLabel_150 = New System.Windows.Forms.Label
        Me._ctlLabel_151 = New System.Windows.Forms.Label
        Me._ctlLabel_152 = New System.Windows.Forms.Label
        Me._ctlLabel_153 = New System.Windows.Forms.Label
        Me._ctlLabel_154 = New System.Windows.Forms.Label
        Me._ctlLabel_155 = New System.Windows.Forms.Label
        Me._ctlLabel_156 = New System.Windows.Forms.Label
        Me._ctlLabel_157 = New System.Windows.Forms.Label
        Me._ctlLabel_158 = New System.Windows.Forms.Label
        Me._ctlLabel_159 = New System.Windows.Forms.Label
        Me._ctlLabel_160 = New System.Windows.Forms.Label
        Me._ctlLabel_161 = New System.Windows.Forms.Label
        Me._ctlLabel_162 = New System.Windows.Forms.Label
        Me._ctlLabel_163 = New System.Windows.Forms.Label
        Me._ctlLabel_164 = New System.Windows.Forms.Label
        Me._ctlLabel_165 = New System.Windows.Forms.Label
        Me._ctlLabel_166 = New System.Windows.Forms.Label
        Me._ctlLabel_167 = New System.Windows.Forms.Label
        Me._ctlLabel_168 = New System.Windows.Forms.Label
        Me._ctlLabel_169 = New System.Windows.Forms.Label
        Me._ctlLabel_170 = New System.Windows.Forms.Label
        Me._ctlLabel_171 = New System.Windows.Forms.Label
        Me._ctlLabel_172 = New System.Windows.Forms.Label
        Me._ctlLabel_173 = New System.Windows.Forms.Label
        Me._ctlLabel_174 = New System.Windows.Forms.Label
        Me._ctlLabel_175 = New System.Windows.Forms.Label
        Me._ctlLabel_176 = New System.Windows.Forms.Label
        Me._ctlLabel_177 = New System.Windows.Forms.Label
        Me._ctlLabel_178 = New System.Windows.Forms.Label
        Me._ctlLabel_179 = New System.Windows.Forms.Label
        Me._ctlLabel_180 = New System.Windows.Forms.Label
        Me._ctlLabel_181 = New System.Windows.Forms.Label
        Me._ctlLabel_182 = New System.Windows.Forms.Label
        Me._ctlLabel_183 = New System.Windows.Forms.Label
        Me._ctlLabel_184 = New System.Windows.Forms.Label
        Me._ctlLabel_185 = New System.Windows.Forms.Label
        Me._ctlLabel_186 = New System.Windows.Forms.Label
        Me._ctlLabel_187 = New System.Windows.Forms.Label
        Me._ctlLabel_188 = New System.Windows.Forms.Label
        Me._ctlLabel_189 = New System.Windows.Forms.Label
        Me._ctlLabel_190 = New System.Windows.Forms.Label
        Me._ctlLabel_191 = New System.Windows.Forms.Label
        Me._ctlLabel_192 = New System.Windows.Forms.Label
        Me._ctlLabel_193 = New System.Windows.Forms.Label
        Me._ctlLabel_194 = New System.Windows.Forms.Label
        Me._ctlLabel_195 = New System.Windows.Forms.Label
        Me._ctlLabel_196 = New System.Windows.Forms.Label
        Me._ctlLabel_197 = New System.Windows.Forms.Label
        Me._ctlLabel_198 = New System.Windows.Forms.Label
        Me._ctlLabel_199 = New System.Windows.Forms.Label
        Me._ctlLabel_200 = New System.Windows.Forms.Label
        Me._ctlLabel_201 = New System.Windows.Forms.Label
        Me._ctlLabel_202 = New System.Windows.Forms.Label
        Me._ctlLabel_203 = New System.Windows.Forms.Label
        Me._ctlLabel_204 = New System.Windows.Forms.Label
        Me._ctlLabel_205 = New System.Windows.Forms.Label
        Me._ctlLabel_206 = New System.Windows.Forms.Label
        Me._ctlLabel_207 = New System.Windows.Forms.Label
        Me._ctlLabel_208 = New System.Windows.Forms.Label
        Me._ctlLabel_209 = New System.Windows.Forms.Label
        Me._ctlLabel_210 = New System.Windows.Forms.Label
        Me._ctlLabel_211 = New System.Windows.Forms.Label
        Me._ctlLabel_212 = New System.Windows.Forms.Label
        Me._ctlLabel_213 = New System.Windows.Forms.Label
        Me._ctlLabel_214 = New System.Windows.Forms.Label
        Me._ctlLabel_215 = New System.Windows.Forms.Label
        Me._ctlLabel_216 = New System.Windows.Forms.Label
        Me._ctlLabel_217 = New System.Windows.Forms.Label
        Me._ctlLabel_218 = New System.Windows.Forms.Label
        Me._ctlLabel_219 = New System.Windows.Forms.Label
        Me._ctlLabel_220 = New System.Windows.Forms.Label
        Me._ctlLabel_221 = New System.Windows.Forms.Label
        Me._ctlLabel_222 = New System.Windows.Forms.Label
        Me._ctlLabel_223 = New System.Windows.Forms.Label
        Me._ctlLabel_224 = New System.Windows.Forms.Label
        Me._ctlLabel_225 = New System.Windows.Forms.Label
        Me._ctlLabel_226 = New System.Windows.Forms.Label
        Me._ctlLabel_227 = New System.Windows.Forms.Label
        Me._ctlLabel_228 = New System.Windows.Forms.Label
        Me._ctlLabel_229 = New System.Windows.Forms.Label
        Me._ctlLabel_230 = New System.Windows.Forms.Label
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.ctlLabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.ctlLine = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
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
        '_TextBox_24
        '
        Me._TextBox_24.AcceptsReturn = True
        Me._TextBox_24.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_24, CType(24, Short))
        Me._TextBox_24.Location = New System.Drawing.Point(211, 768)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_24.Size = New System.Drawing.Size(308, 13)
        Me._TextBox_24.TabIndex = 265
        '
        '_TextBox_23
        '
        Me._TextBox_23.AcceptsReturn = True
        Me._TextBox_23.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_23, CType(23, Short))
        Me._TextBox_23.Location = New System.Drawing.Point(211, 752)
        Me._TextBox_23.MaxLength = 0
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_23.Size = New System.Drawing.Size(308, 13)
        Me._TextBox_23.TabIndex = 264
        '
        '_TextBox_22
        '
        Me._TextBox_22.AcceptsReturn = True
        Me._TextBox_22.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_22, CType(22, Short))
        Me._TextBox_22.Location = New System.Drawing.Point(211, 735)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(308, 13)
        Me._TextBox_22.TabIndex = 263
        '
        '_TextBox_25
        '
        Me._TextBox_25.AcceptsReturn = True
        Me._TextBox_25.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_25, CType(25, Short))
        Me._TextBox_25.Location = New System.Drawing.Point(211, 719)
        Me._TextBox_25.MaxLength = 0
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_25.Size = New System.Drawing.Size(308, 13)
        Me._TextBox_25.TabIndex = 262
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
        Me._TextBox_1.Location = New System.Drawing.Point(139, 62)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(173, 13)
        Me._TextBox_1.TabIndex = 229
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
        Me._TextBox_2.Location = New System.Drawing.Point(315, 62)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(125, 13)
        Me._TextBox_2.TabIndex = 230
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
        Me._TextBox_3.Location = New System.Drawing.Point(442, 62)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(125, 13)
        Me._TextBox_3.TabIndex = 231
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
        Me._TextBox_4.Location = New System.Drawing.Point(139, 93)
        Me._TextBox_4.MaxLength = 0
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(432, 13)
        Me._TextBox_4.TabIndex = 232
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
        Me._TextBox_5.Location = New System.Drawing.Point(29, 125)
        Me._TextBox_5.MaxLength = 0
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_5.TabIndex = 233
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
        Me._TextBox_6.Location = New System.Drawing.Point(115, 125)
        Me._TextBox_6.MaxLength = 0
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(212, 13)
        Me._TextBox_6.TabIndex = 234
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
        Me._TextBox_7.Location = New System.Drawing.Point(333, 125)
        Me._TextBox_7.MaxLength = 0
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(92, 13)
        Me._TextBox_7.TabIndex = 235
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
        Me._TextBox_8.Location = New System.Drawing.Point(442, 125)
        Me._TextBox_8.MaxLength = 11
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_8.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_8.TabIndex = 236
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
        Me._TextBox_9.Location = New System.Drawing.Point(101, 141)
        Me._TextBox_9.MaxLength = 0
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_9.TabIndex = 237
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
        Me._TextBox_10.Location = New System.Drawing.Point(413, 141)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_10.TabIndex = 238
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
        Me._TextBox_11.Location = New System.Drawing.Point(189, 157)
        Me._TextBox_11.MaxLength = 0
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_11.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_11.TabIndex = 239
        '
        '_Check_1
        '
        Me._Check_1.BackColor = System.Drawing.Color.White
        Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_1, CType(1, Short))
        Me._Check_1.Location = New System.Drawing.Point(31, 190)
        Me._Check_1.Name = "_Check_1"
        Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_1.Size = New System.Drawing.Size(13, 13)
        Me._Check_1.TabIndex = 240
        Me._Check_1.UseVisualStyleBackColor = False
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
        Me._TextBox_12.Location = New System.Drawing.Point(58, 237)
        Me._TextBox_12.MaxLength = 0
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_12.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_12.TabIndex = 241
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
        Me._TextBox_13.Location = New System.Drawing.Point(135, 237)
        Me._TextBox_13.MaxLength = 0
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(214, 13)
        Me._TextBox_13.TabIndex = 242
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
        Me._TextBox_14.Location = New System.Drawing.Point(355, 237)
        Me._TextBox_14.MaxLength = 0
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_14.Size = New System.Drawing.Size(202, 13)
        Me._TextBox_14.TabIndex = 243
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
        Me._TextBox_15.Location = New System.Drawing.Point(58, 254)
        Me._TextBox_15.MaxLength = 0
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_15.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_15.TabIndex = 244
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
        Me._TextBox_16.Location = New System.Drawing.Point(135, 254)
        Me._TextBox_16.MaxLength = 0
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_16.Size = New System.Drawing.Size(215, 13)
        Me._TextBox_16.TabIndex = 245
        '
        '_TextBox_17
        '
        Me._TextBox_17.AcceptsReturn = True
        Me._TextBox_17.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_17, CType(17, Short))
        Me._TextBox_17.Location = New System.Drawing.Point(355, 254)
        Me._TextBox_17.MaxLength = 0
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_17.Size = New System.Drawing.Size(202, 13)
        Me._TextBox_17.TabIndex = 246
        '
        '_Check_2
        '
        Me._Check_2.BackColor = System.Drawing.Color.White
        Me._Check_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_2, CType(2, Short))
        Me._Check_2.Location = New System.Drawing.Point(31, 269)
        Me._Check_2.Name = "_Check_2"
        Me._Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_2.Size = New System.Drawing.Size(13, 13)
        Me._Check_2.TabIndex = 247
        Me._Check_2.UseVisualStyleBackColor = False
        '
        '_TextBox_18
        '
        Me._TextBox_18.AcceptsReturn = True
        Me._TextBox_18.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_18, CType(18, Short))
        Me._TextBox_18.Location = New System.Drawing.Point(24, 288)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(192, 13)
        Me._TextBox_18.TabIndex = 248
        '
        '_TextBox_19
        '
        Me._TextBox_19.AcceptsReturn = True
        Me._TextBox_19.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_19, CType(19, Short))
        Me._TextBox_19.Location = New System.Drawing.Point(264, 347)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(308, 13)
        Me._TextBox_19.TabIndex = 249
        '
        '_TextBox_20
        '
        Me._TextBox_20.AcceptsReturn = True
        Me._TextBox_20.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_20, CType(20, Short))
        Me._TextBox_20.Location = New System.Drawing.Point(58, 363)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_20.TabIndex = 250
        '
        '_TextBox_21
        '
        Me._TextBox_21.AcceptsReturn = True
        Me._TextBox_21.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_21, CType(21, Short))
        Me._TextBox_21.Location = New System.Drawing.Point(216, 363)
        Me._TextBox_21.MaxLength = 0
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_21.Size = New System.Drawing.Size(356, 13)
        Me._TextBox_21.TabIndex = 251
        '
        '_Check_3
        '
        Me._Check_3.BackColor = System.Drawing.Color.White
        Me._Check_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_3, CType(3, Short))
        Me._Check_3.Location = New System.Drawing.Point(-19, -4)
        Me._Check_3.Name = "_Check_3"
        Me._Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_3.Size = New System.Drawing.Size(13, 13)
        Me._Check_3.TabIndex = 252
        Me._Check_3.UseVisualStyleBackColor = False
        '
        '_Check_4
        '
        Me._Check_4.BackColor = System.Drawing.Color.White
        Me._Check_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_4, CType(4, Short))
        Me._Check_4.Location = New System.Drawing.Point(-19, -4)
        Me._Check_4.Name = "_Check_4"
        Me._Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_4.Size = New System.Drawing.Size(13, 13)
        Me._Check_4.TabIndex = 253
        Me._Check_4.UseVisualStyleBackColor = False
        '
        '_Check_5
        '
        Me._Check_5.BackColor = System.Drawing.Color.White
        Me._Check_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_5, CType(5, Short))
        Me._Check_5.Location = New System.Drawing.Point(-19, -4)
        Me._Check_5.Name = "_Check_5"
        Me._Check_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_5.Size = New System.Drawing.Size(13, 13)
        Me._Check_5.TabIndex = 254
        Me._Check_5.UseVisualStyleBackColor = False
        '
        '_Check_6
        '
        Me._Check_6.BackColor = System.Drawing.Color.White
        Me._Check_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_6, CType(6, Short))
        Me._Check_6.Location = New System.Drawing.Point(-19, -4)
        Me._Check_6.Name = "_Check_6"
        Me._Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_6.Size = New System.Drawing.Size(13, 13)
        Me._Check_6.TabIndex = 255
        Me._Check_6.UseVisualStyleBackColor = False
        '
        '_ctlLabel_26
        '
        Me._ctlLabel_26.AutoSize = True
        Me._ctlLabel_26.BackColor = System.Drawing.Color.White
        Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_26, CType(26, Short))
        Me._ctlLabel_26.Location = New System.Drawing.Point(29, 77)
        Me._ctlLabel_26.Name = "_ctlLabel_26"
        Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_26.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_26.TabIndex = 266
        '
        '_ctlLabel_235
        '
        Me._ctlLabel_235.AutoSize = True
        Me._ctlLabel_235.BackColor = System.Drawing.Color.White
        Me._ctlLabel_235.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_235.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_235.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_235, CType(235, Short))
        Me._ctlLabel_235.Location = New System.Drawing.Point(110, 758)
        Me._ctlLabel_235.Name = "_ctlLabel_235"
        Me._ctlLabel_235.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_235.Size = New System.Drawing.Size(99, 14)
        Me._ctlLabel_235.TabIndex = 261
        Me._ctlLabel_235.Text = "Insurance Agency "
        '
        '_ctlLabel_234
        '
        Me._ctlLabel_234.AutoSize = True
        Me._ctlLabel_234.BackColor = System.Drawing.Color.White
        Me._ctlLabel_234.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_234.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_234.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_234, CType(234, Short))
        Me._ctlLabel_234.Location = New System.Drawing.Point(74, 758)
        Me._ctlLabel_234.Name = "_ctlLabel_234"
        Me._ctlLabel_234.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_234.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_234.TabIndex = 260
        '
        '_ctlLabel_233
        '
        Me._ctlLabel_233.AutoSize = True
        Me._ctlLabel_233.BackColor = System.Drawing.Color.White
        Me._ctlLabel_233.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_233.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_233.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_233, CType(233, Short))
        Me._ctlLabel_233.Location = New System.Drawing.Point(143, 742)
        Me._ctlLabel_233.Name = "_ctlLabel_233"
        Me._ctlLabel_233.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_233.Size = New System.Drawing.Size(62, 14)
        Me._ctlLabel_233.TabIndex = 259
        Me._ctlLabel_233.Text = "Address of"
        '
        '_ctlLabel_232
        '
        Me._ctlLabel_232.AutoSize = True
        Me._ctlLabel_232.BackColor = System.Drawing.Color.White
        Me._ctlLabel_232.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_232.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_232.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_232, CType(232, Short))
        Me._ctlLabel_232.Location = New System.Drawing.Point(110, 742)
        Me._ctlLabel_232.Name = "_ctlLabel_232"
        Me._ctlLabel_232.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_232.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_232.TabIndex = 258
        '
        '_ctlLabel_231
        '
        Me._ctlLabel_231.AutoSize = True
        Me._ctlLabel_231.BackColor = System.Drawing.Color.White
        Me._ctlLabel_231.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_231.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_231.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_231, CType(231, Short))
        Me._ctlLabel_231.Location = New System.Drawing.Point(148, 727)
        Me._ctlLabel_231.Name = "_ctlLabel_231"
        Me._ctlLabel_231.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_231.Size = New System.Drawing.Size(55, 14)
        Me._ctlLabel_231.TabIndex = 257
        Me._ctlLabel_231.Text = "Name and"
        '
        '_ctlLabel_0
        '
        Me._ctlLabel_0.AutoSize = True
        Me._ctlLabel_0.BackColor = System.Drawing.Color.White
        Me._ctlLabel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_0, CType(0, Short))
        Me._ctlLabel_0.Location = New System.Drawing.Point(114, 727)
        Me._ctlLabel_0.Name = "_ctlLabel_0"
        Me._ctlLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_0.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_0.TabIndex = 256
        '
        '_ctlLine_75
        '
        Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_75, CType(75, Short))
        Me._ctlLine_75.Location = New System.Drawing.Point(207, 790)
        Me._ctlLine_75.Name = "_ctlLine_75"
        Me._ctlLine_75.Size = New System.Drawing.Size(317, 1)
        Me._ctlLine_75.TabIndex = 267
        '
        '_ctlLine_74
        '
        Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_74, CType(74, Short))
        Me._ctlLine_74.Location = New System.Drawing.Point(523, 758)
        Me._ctlLine_74.Name = "_ctlLine_74"
        Me._ctlLine_74.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_74.TabIndex = 268
        '
        '_ctlLine_73
        '
        Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_73, CType(73, Short))
        Me._ctlLine_73.Location = New System.Drawing.Point(523, 710)
        Me._ctlLine_73.Name = "_ctlLine_73"
        Me._ctlLine_73.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_73.TabIndex = 269
        '
        '_ctlLine_72
        '
        Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_72, CType(72, Short))
        Me._ctlLine_72.Location = New System.Drawing.Point(207, 758)
        Me._ctlLine_72.Name = "_ctlLine_72"
        Me._ctlLine_72.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_72.TabIndex = 270
        '
        '_ctlLine_71
        '
        Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_71, CType(71, Short))
        Me._ctlLine_71.Location = New System.Drawing.Point(207, 710)
        Me._ctlLine_71.Name = "_ctlLine_71"
        Me._ctlLine_71.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_71.TabIndex = 271
        '
        '_ctlLine_70
        '
        Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_70, CType(70, Short))
        Me._ctlLine_70.Location = New System.Drawing.Point(207, 710)
        Me._ctlLine_70.Name = "_ctlLine_70"
        Me._ctlLine_70.Size = New System.Drawing.Size(317, 1)
        Me._ctlLine_70.TabIndex = 272
        '
        '_ctlLine_69
        '
        Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_69, CType(69, Short))
        Me._ctlLine_69.Location = New System.Drawing.Point(5, 838)
        Me._ctlLine_69.Name = "_ctlLine_69"
        Me._ctlLine_69.Size = New System.Drawing.Size(576, 1)
        Me._ctlLine_69.TabIndex = 273
        '
        '_ctlLine_68
        '
        Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_68, CType(68, Short))
        Me._ctlLine_68.Location = New System.Drawing.Point(581, 790)
        Me._ctlLine_68.Name = "_ctlLine_68"
        Me._ctlLine_68.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_68.TabIndex = 274
        '
        '_ctlLine_67
        '
        Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_67, CType(67, Short))
        Me._ctlLine_67.Location = New System.Drawing.Point(581, 742)
        Me._ctlLine_67.Name = "_ctlLine_67"
        Me._ctlLine_67.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_67.TabIndex = 275
        '
        '_ctlLine_66
        '
        Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_66, CType(66, Short))
        Me._ctlLine_66.Location = New System.Drawing.Point(581, 694)
        Me._ctlLine_66.Name = "_ctlLine_66"
        Me._ctlLine_66.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_66.TabIndex = 276
        '
        '_ctlLine_65
        '
        Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_65, CType(65, Short))
        Me._ctlLine_65.Location = New System.Drawing.Point(581, 646)
        Me._ctlLine_65.Name = "_ctlLine_65"
        Me._ctlLine_65.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_65.TabIndex = 277
        '
        '_ctlLine_64
        '
        Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_64, CType(64, Short))
        Me._ctlLine_64.Location = New System.Drawing.Point(581, 598)
        Me._ctlLine_64.Name = "_ctlLine_64"
        Me._ctlLine_64.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_64.TabIndex = 278
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region 
End Class
