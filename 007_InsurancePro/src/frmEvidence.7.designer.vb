Partial Class frmEvidence
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEvidence))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._TextBox_87 = New System.Windows.Forms.TextBox
		Me.Picture1 = New System.Windows.Forms.PictureBox
		Me.picSign = New System.Windows.Forms.PictureBox
		Me.cmdSel = New System.Windows.Forms.Button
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
		Me._TextBox_17 = New System.Windows.Forms.TextBox
		Me._TextBox_18 = New System.Windows.Forms.TextBox
		Me._TextBox_19 = New System.Windows.Forms.TextBox
		Me._TextBox_20 = New System.Windows.Forms.TextBox
		Me._Check_1 = New System.Windows.Forms.CheckBox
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
		Me._TextBox_37 = New System.Windows.Forms.TextBox
		Me._TextBox_38 = New System.Windows.Forms.TextBox
		Me._TextBox_39 = New System.Windows.Forms.TextBox
		Me._TextBox_40 = New System.Windows.Forms.TextBox
		Me._TextBox_41 = New System.Windows.Forms.TextBox
		Me._TextBox_42 = New System.Windows.Forms.TextBox
		Me._TextBox_43 = New System.Windows.Forms.TextBox
		Me._TextBox_44 = New System.Windows.Forms.TextBox
		Me._TextBox_45 = New System.Windows.Forms.TextBox
		Me._TextBox_46 = New System.Windows.Forms.TextBox
		Me._TextBox_47 = New System.Windows.Forms.TextBox
		Me._TextBox_48 = New System.Windows.Forms.TextBox
		Me._TextBox_49 = New System.Windows.Forms.TextBox
		Me._TextBox_50 = New System.Windows.Forms.TextBox
		Me._TextBox_51 = New System.Windows.Forms.TextBox
		Me._TextBox_52 = New System.Windows.Forms.TextBox
		Me._TextBox_53 = New System.Windows.Forms.TextBox
		Me._TextBox_54 = New System.Windows.Forms.TextBox
		Me._TextBox_55 = New System.Windows.Forms.TextBox
		Me._TextBox_56 = New System.Windows.Forms.TextBox
		Me._TextBox_57 = New System.Windows.Forms.TextBox
		Me._TextBox_58 = New System.Windows.Forms.TextBox
		Me._TextBox_59 = New System.Windows.Forms.TextBox
		Me._TextBox_60 = New System.Windows.Forms.TextBox
		Me._TextBox_61 = New System.Windows.Forms.TextBox
		Me._TextBox_62 = New System.Windows.Forms.TextBox
		Me._TextBox_63 = New System.Windows.Forms.TextBox
		Me._TextBox_64 = New System.Windows.Forms.TextBox
		Me._TextBox_65 = New System.Windows.Forms.TextBox
		Me._TextBox_66 = New System.Windows.Forms.TextBox
		Me._TextBox_67 = New System.Windows.Forms.TextBox
		Me._TextBox_68 = New System.Windows.Forms.TextBox
		Me._TextBox_69 = New System.Windows.Forms.TextBox
		Me._TextBox_70 = New System.Windows.Forms.TextBox
		Me._TextBox_71 = New System.Windows.Forms.TextBox
		Me._TextBox_72 = New System.Windows.Forms.TextBox
		Me._TextBox_73 = New System.Windows.Forms.TextBox
		Me._TextBox_74 = New System.Windows.Forms.TextBox
		Me._TextBox_75 = New System.Windows.Forms.TextBox
		Me._TextBox_76 = New System.Windows.Forms.TextBox
		Me._TextBox_77 = New System.Windows.Forms.TextBox
		Me._Check_2 = New System.Windows.Forms.CheckBox
		Me._Check_3 = New System.Windows.Forms.CheckBox
		Me._Check_4 = New System.Windows.Forms.CheckBox
		Me._TextBox_78 = New System.Windows.Forms.TextBox
		Me._TextBox_79 = New System.Windows.Forms.TextBox
		Me._TextBox_80 = New System.Windows.Forms.TextBox
		Me._TextBox_81 = New System.Windows.Forms.TextBox
		Me._TextBox_82 = New System.Windows.Forms.TextBox
		Me._TextBox_83 = New System.Windows.Forms.TextBox
		Me._TextBox_84 = New System.Windows.Forms.TextBox
		Me._TextBox_85 = New System.Windows.Forms.TextBox
		Me._TextBox_86 = New System.Windows.Forms.TextBox
		Me._Check_5 = New System.Windows.Forms.CheckBox
		Me._Check_6 = New System.Windows.Forms.CheckBox
		Me._Check_7 = New System.Windows.Forms.CheckBox
		Me._Check_8 = New System.Windows.Forms.CheckBox
		Me._Check_9 = New System.Windows.Forms.CheckBox
		Me._Check_10 = New System.Windows.Forms.CheckBox
		Me._Check_11 = New System.Windows.Forms.CheckBox
		Me._Check_12 = New System.Windows.Forms.CheckBox
		Me.shpBorder = New System.Windows.Forms.Label
		Me._ctlLine_152 = New System.Windows.Forms.Label
		Me._ctlLine_36 = New System.Windows.Forms.Label
		Me._ctlLabel_216 = New System.Windows.Forms.Label
		Me._ctlLabel_215 = New System.Windows.Forms.Label
		Me._ctlLine_151 = New System.Windows.Forms.Label
		Me._ctlLabel_214 = New System.Windows.Forms.Label
		Me._ctlLabel_213 = New System.Windows.Forms.Label
		Me._ctlLabel_212 = New System.Windows.Forms.Label
		Me._ctlLabel_211 = New System.Windows.Forms.Label
		Me._ctlLabel_210 = New System.Windows.Forms.Label
		Me._ctlLabel_209 = New System.Windows.Forms.Label
		Me._ctlLabel_208 = New System.Windows.Forms.Label
		Me._ctlLabel_0 = New System.Windows.Forms.Label
		Me._ctlLine_150 = New System.Windows.Forms.Label
		Me._ctlLine_149 = New System.Windows.Forms.Label
		Me._ctlLine_0 = New System.Windows.Forms.Label
		Me._ctlLabel_1 = New System.Windows.Forms.Label
		Me._ctlLabel_2 = New System.Windows.Forms.Label
		Me._ctlLabel_3 = New System.Windows.Forms.Label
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
		Me._ctlLine_53 = New System.Windows.Forms.Label
		Me._ctlLine_54 = New System.Windows.Forms.Label
		Me._ctlLine_55 = New System.Windows.Forms.Label
		Me._ctlLine_56 = New System.Windows.Forms.Label
		Me._ctlLine_57 = New System.Windows.Forms.Label
		Me._ctlLine_58 = New System.Windows.Forms.Label
		Me._ctlLine_59 = New System.Windows.Forms.Label
		Me._ctlLine_60 = New System.Windows.Forms.Label
		Me._ctlLine_61 = New System.Windows.Forms.Label
		Me._ctlLine_62 = New System.Windows.Forms.Label
		Me._ctlLine_63 = New System.Windows.Forms.Label
		Me._ctlLine_64 = New System.Windows.Forms.Label
		Me._ctlLine_65 = New System.Windows.Forms.Label
		Me._ctlLine_66 = New System.Windows.Forms.Label
		Me._ctlLine_67 = New System.Windows.Forms.Label
		Me._ctlLine_68 = New System.Windows.Forms.Label
		Me._ctlLine_69 = New System.Windows.Forms.Label
		Me._ctlLine_70 = New System.Windows.Forms.Label
		Me._ctlLine_71 = New System.Windows.Forms.Label
		Me._ctlLine_72 = New System.Windows.Forms.Label
		Me._ctlLine_73 = New System.Windows.Forms.Label
		Me._ctlLine_74 = New System.Windows.Forms.Label
		Me._ctlLine_75 = New System.Windows.Forms.Label
		Me._ctlLine_76 = New System.Windows.Forms.Label
		Me._ctlLine_77 = New System.Windows.Forms.Label
		Me._ctlLine_78 = New System.Windows.Forms.Label
		Me._ctlLine_79 = New System.Windows.Forms.Label
		Me._ctlLine_80 = New System.Windows.Forms.Label
		Me._ctlLine_81 = New System.Windows.Forms.Label
		Me._ctlLine_82 = New System.Windows.Forms.Label
		Me._ctlLine_83 = New System.Windows.Forms.Label
		Me._ctlLine_84 = New System.Windows.Forms.Label
		Me._ctlLine_85 = New System.Windows.Forms.Label
		Me._ctlLine_86 = New System.Windows.Forms.Label
		Me._ctlLine_87 = New System.Windows.Forms.Label
		Me._ctlLine_88 = New System.Windows.Forms.Label
		Me._ctlLine_89 = New System.Windows.Forms.Label
		Me._ctlLine_90 = New System.Windows.Forms.Label
		Me._ctlLine_91 = New System.Windows.Forms.Label
		Me._ctlLine_92 = New System.Windows.Forms.Label
		Me._ctlLine_93 = New System.Windows.Forms.Label
		Me._ctlLine_94 = New System.Windows.Forms.Label
		Me._ctlLine_95 = New System.Windows.Forms.Label
		Me._ctlLine_96 = New System.Windows.Forms.Label
		Me._ctlLine_97 = New System.Windows.Forms.Label
		Me._ctlLine_98 = New System.Windows.Forms.Label
		Me._ctlLine_99 = New System.Windows.Forms.Label
		Me._ctlLine_100 = New System.Windows.Forms.Label
		Me._ctlLine_101 = New System.Windows.Forms.Label
		Me._ctlLine_102 = New System.Windows.Forms.Label
		Me._ctlLine_103 = New System.Windows.Forms.Label
		Me._ctlLine_104 = New System.Windows.Forms.Label
		Me._ctlLine_105 = New System.Windows.Forms.Label
		Me._ctlLine_106 = New System.Windows.Forms.Label
		Me._ctlLine_107 = New System.Windows.Forms.Label
		Me._ctlLine_108 = New System.Windows.Forms.Label
		Me._ctlLine_109 = New System.Windows.Forms.Label
		Me._ctlLine_110 = New System.Windows.Forms.Label
		Me._ctlLine_111 = New System.Windows.Forms.Label
		Me._ctlLine_112 = New System.Windows.Forms.Label
		Me._ctlLine_113 = New System.Windows.Forms.Label
		Me._ctlLine_114 = New System.Windows.Forms.Label
		Me._ctlLine_115 = New System.Windows.Forms.Label
		Me._ctlLine_116 = New System.Windows.Forms.Label
		Me._ctlLine_117 = New System.Windows.Forms.Label
		Me._ctlLine_118 = New System.Windows.Forms.Label
		Me._ctlLine_119 = New System.Windows.Forms.Label
		Me._ctlLine_120 = New System.Windows.Forms.Label
		Me._ctlLine_121 = New System.Windows.Forms.Label
		Me._ctlLine_122 = New System.Windows.Forms.Label
		Me._ctlLine_123 = New System.Windows.Forms.Label
		Me._ctlLine_124 = New System.Windows.Forms.Label
		Me._ctlLine_125 = New System.Windows.Forms.Label
		Me._ctlLine_126 = New System.Windows.Forms.Label
		Me._ctlLine_127 = New System.Windows.Forms.Label
		Me._ctlLine_128 = New System.Windows.Forms.Label
		Me._ctlLine_129 = New System.Windows.Forms.Label
		Me._ctlLine_130 = New System.Windows.Forms.Label
		Me._ctlLine_131 = New System.Windows.Forms.Label
		Me._ctlLine_132 = New System.Windows.Forms.Label
		Me._ctlLine_133 = New System.Windows.Forms.Label
		Me._ctlLine_134 = New System.Windows.Forms.Label
		Me._ctlLine_135 = New System.Windows.Forms.Label
		Me._ctlLine_136 = New System.Windows.Forms.Label
		Me._ctlLine_137 = New System.Windows.Forms.Label
		Me._ctlLine_138 = New System.Windows.Forms.Label
		Me._ctlLine_139 = New System.Windows.Forms.Label
		Me._ctlLine_140 = New System.Windows.Forms.Label
		Me._ctlLine_141 = New System.Windows.Forms.Label
		Me._ctlLine_142 = New System.Windows.Forms.Label
		Me._ctlLine_143 = New System.Windows.Forms.Label
		Me._ctlLine_144 = New System.Windows.Forms.Label
		Me._ctlLine_145 = New System.Windows.Forms.Label
		Me._ctlLine_146 = New System.Windows.Forms.Label
		Me._ctlLine_147 = New System.Windows.Forms.Label
		Me._ctlLine_148 = New System.Windows.Forms.Label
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
		Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.ctlLabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.ctlLine = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Panel2 = New System.Windows.Forms.Panel
		Me._ctlLabel_431 = New System.Windows.Forms.Label
		Me.cmdSign = New System.Windows.Forms.Button
		Me.cmdNext = New System.Windows.Forms.Button
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picSign, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ctlLine, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainMenu1.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.SuspendLayout()
		'
		'_TextBox_87
		'
		Me._TextBox_87.AcceptsReturn = True
		Me._TextBox_87.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_87.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_87.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_87.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_87, CType(87, Short))
		Me._TextBox_87.Location = New System.Drawing.Point(226, 147)
		Me._TextBox_87.MaxLength = 0
		Me._TextBox_87.Name = "_TextBox_87"
		Me._TextBox_87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_87.Size = New System.Drawing.Size(163, 13)
		Me._TextBox_87.TabIndex = 318
		'
		'Picture1
		'
		Me.Picture1.BackColor = System.Drawing.SystemColors.Window
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
		Me.Picture1.Location = New System.Drawing.Point(19, 8)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(95, 40)
		Me.Picture1.TabIndex = 309
		Me.Picture1.TabStop = False
		'
		'picSign
		'
		Me.picSign.BackColor = System.Drawing.Color.White
		Me.picSign.Cursor = System.Windows.Forms.Cursors.Default
		Me.picSign.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.picSign.ForeColor = System.Drawing.SystemColors.WindowText
		Me.picSign.Image = CType(resources.GetObject("picSign.Image"), System.Drawing.Image)
		Me.picSign.Location = New System.Drawing.Point(526, 952)
		Me.picSign.Name = "picSign"
		Me.picSign.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.picSign.Size = New System.Drawing.Size(192, 39)
		Me.picSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picSign.TabIndex = 308
		Me.picSign.TabStop = False
		'
		'cmdSel
		'
		Me.cmdSel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSel.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSel.Location = New System.Drawing.Point(323, 974)
		Me.cmdSel.Name = "cmdSel"
		Me.cmdSel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSel.Size = New System.Drawing.Size(57, 19)
		Me.cmdSel.TabIndex = 279
		Me.cmdSel.Text = "Select"
		Me.cmdSel.UseVisualStyleBackColor = False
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
		Me._TextBox_1.Location = New System.Drawing.Point(669, 34)
		Me._TextBox_1.MaxLength = 0
		Me._TextBox_1.Name = "_TextBox_1"
		Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_1.Size = New System.Drawing.Size(96, 13)
		Me._TextBox_1.TabIndex = 207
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
		Me._TextBox_2.Location = New System.Drawing.Point(209, 82)
		Me._TextBox_2.MaxLength = 0
		Me._TextBox_2.Name = "_TextBox_2"
		Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_2.Size = New System.Drawing.Size(173, 13)
		Me._TextBox_2.TabIndex = 208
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
		Me._TextBox_3.Location = New System.Drawing.Point(12, 99)
		Me._TextBox_3.MaxLength = 0
		Me._TextBox_3.Name = "_TextBox_3"
		Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_3.Size = New System.Drawing.Size(375, 13)
		Me._TextBox_3.TabIndex = 209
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
		Me._TextBox_4.Location = New System.Drawing.Point(396, 106)
		Me._TextBox_4.MaxLength = 0
		Me._TextBox_4.Name = "_TextBox_4"
		Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_4.Size = New System.Drawing.Size(375, 13)
		Me._TextBox_4.TabIndex = 210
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
		Me._TextBox_5.Location = New System.Drawing.Point(12, 114)
		Me._TextBox_5.MaxLength = 0
		Me._TextBox_5.Name = "_TextBox_5"
		Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_5.Size = New System.Drawing.Size(375, 13)
		Me._TextBox_5.TabIndex = 211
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
		Me._TextBox_6.Location = New System.Drawing.Point(396, 123)
		Me._TextBox_6.MaxLength = 0
		Me._TextBox_6.Name = "_TextBox_6"
		Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_6.Size = New System.Drawing.Size(375, 13)
		Me._TextBox_6.TabIndex = 212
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
		Me._TextBox_7.Location = New System.Drawing.Point(12, 129)
		Me._TextBox_7.MaxLength = 0
		Me._TextBox_7.Name = "_TextBox_7"
		Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_7.Size = New System.Drawing.Size(375, 13)
		Me._TextBox_7.TabIndex = 213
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
		Me._TextBox_8.Location = New System.Drawing.Point(396, 138)
		Me._TextBox_8.MaxLength = 0
		Me._TextBox_8.Name = "_TextBox_8"
		Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_8.Size = New System.Drawing.Size(375, 13)
		Me._TextBox_8.TabIndex = 214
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
		Me._TextBox_9.Location = New System.Drawing.Point(56, 147)
		Me._TextBox_9.MaxLength = 0
		Me._TextBox_9.Name = "_TextBox_9"
		Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_9.Size = New System.Drawing.Size(118, 13)
		Me._TextBox_9.TabIndex = 215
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
		Me._TextBox_10.Location = New System.Drawing.Point(396, 154)
		Me._TextBox_10.MaxLength = 0
		Me._TextBox_10.Name = "_TextBox_10"
		Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_10.Size = New System.Drawing.Size(375, 13)
		Me._TextBox_10.TabIndex = 216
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
		Me._TextBox_11.Location = New System.Drawing.Point(41, 162)
		Me._TextBox_11.MaxLength = 0
		Me._TextBox_11.Name = "_TextBox_11"
		Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_11.Size = New System.Drawing.Size(154, 13)
		Me._TextBox_11.TabIndex = 217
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
		Me._TextBox_12.Location = New System.Drawing.Point(247, 162)
		Me._TextBox_12.MaxLength = 0
		Me._TextBox_12.Name = "_TextBox_12"
		Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_12.Size = New System.Drawing.Size(135, 13)
		Me._TextBox_12.TabIndex = 218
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
		Me._TextBox_13.Location = New System.Drawing.Point(74, 178)
		Me._TextBox_13.MaxLength = 0
		Me._TextBox_13.Name = "_TextBox_13"
		Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_13.Size = New System.Drawing.Size(308, 13)
		Me._TextBox_13.TabIndex = 219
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
		Me._TextBox_14.Location = New System.Drawing.Point(12, 210)
		Me._TextBox_14.MaxLength = 0
		Me._TextBox_14.Name = "_TextBox_14"
		Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_14.Size = New System.Drawing.Size(375, 13)
		Me._TextBox_14.TabIndex = 220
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
		Me._TextBox_15.Location = New System.Drawing.Point(396, 210)
		Me._TextBox_15.MaxLength = 0
		Me._TextBox_15.Name = "_TextBox_15"
		Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_15.Size = New System.Drawing.Size(125, 13)
		Me._TextBox_15.TabIndex = 221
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
		Me._TextBox_16.Location = New System.Drawing.Point(530, 210)
		Me._TextBox_16.MaxLength = 0
		Me._TextBox_16.Name = "_TextBox_16"
		Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_16.Size = New System.Drawing.Size(240, 13)
		Me._TextBox_16.TabIndex = 222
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
		Me._TextBox_17.Location = New System.Drawing.Point(12, 226)
		Me._TextBox_17.MaxLength = 0
		Me._TextBox_17.Name = "_TextBox_17"
		Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_17.Size = New System.Drawing.Size(375, 13)
		Me._TextBox_17.TabIndex = 223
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
		Me._TextBox_18.Location = New System.Drawing.Point(12, 243)
		Me._TextBox_18.MaxLength = 0
		Me._TextBox_18.Name = "_TextBox_18"
		Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_18.Size = New System.Drawing.Size(375, 13)
		Me._TextBox_18.TabIndex = 224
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
		Me._TextBox_19.Location = New System.Drawing.Point(401, 243)
		Me._TextBox_19.MaxLength = 0
		Me._TextBox_19.Name = "_TextBox_19"
		Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_19.Size = New System.Drawing.Size(96, 13)
		Me._TextBox_19.TabIndex = 225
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
		Me._TextBox_20.Location = New System.Drawing.Point(516, 243)
		Me._TextBox_20.MaxLength = 0
		Me._TextBox_20.Name = "_TextBox_20"
		Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_20.Size = New System.Drawing.Size(96, 13)
		Me._TextBox_20.TabIndex = 226
		'
		'_Check_1
		'
		Me._Check_1.BackColor = System.Drawing.Color.White
		Me._Check_1.Checked = True
		Me._Check_1.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_1, CType(1, Short))
		Me._Check_1.Location = New System.Drawing.Point(628, 243)
		Me._Check_1.Name = "_Check_1"
		Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_1.Size = New System.Drawing.Size(13, 13)
		Me._Check_1.TabIndex = 227
		Me._Check_1.UseVisualStyleBackColor = False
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
		Me._TextBox_21.Location = New System.Drawing.Point(12, 258)
		Me._TextBox_21.MaxLength = 0
		Me._TextBox_21.Name = "_TextBox_21"
		Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_21.Size = New System.Drawing.Size(375, 13)
		Me._TextBox_21.TabIndex = 228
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
		Me._TextBox_22.Location = New System.Drawing.Point(12, 274)
		Me._TextBox_22.MaxLength = 0
		Me._TextBox_22.Name = "_TextBox_22"
		Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_22.Size = New System.Drawing.Size(58, 13)
		Me._TextBox_22.TabIndex = 229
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
		Me._TextBox_23.Location = New System.Drawing.Point(79, 274)
		Me._TextBox_23.MaxLength = 0
		Me._TextBox_23.Name = "_TextBox_23"
		Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_23.Size = New System.Drawing.Size(308, 13)
		Me._TextBox_23.TabIndex = 230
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
		Me._TextBox_24.Location = New System.Drawing.Point(396, 274)
		Me._TextBox_24.MaxLength = 0
		Me._TextBox_24.Name = "_TextBox_24"
		Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_24.Size = New System.Drawing.Size(96, 13)
		Me._TextBox_24.TabIndex = 231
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
		Me._TextBox_25.Location = New System.Drawing.Point(12, 322)
		Me._TextBox_25.MaxLength = 0
		Me._TextBox_25.Name = "_TextBox_25"
		Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_25.Size = New System.Drawing.Size(759, 13)
		Me._TextBox_25.TabIndex = 232
		'
		'_TextBox_26
		'
		Me._TextBox_26.AcceptsReturn = True
		Me._TextBox_26.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_26.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_26, CType(26, Short))
		Me._TextBox_26.Location = New System.Drawing.Point(12, 339)
		Me._TextBox_26.MaxLength = 0
		Me._TextBox_26.Name = "_TextBox_26"
		Me._TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_26.Size = New System.Drawing.Size(759, 13)
		Me._TextBox_26.TabIndex = 233
		'
		'_TextBox_27
		'
		Me._TextBox_27.AcceptsReturn = True
		Me._TextBox_27.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_27.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_27, CType(27, Short))
		Me._TextBox_27.Location = New System.Drawing.Point(12, 354)
		Me._TextBox_27.MaxLength = 0
		Me._TextBox_27.Name = "_TextBox_27"
		Me._TextBox_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_27.Size = New System.Drawing.Size(759, 13)
		Me._TextBox_27.TabIndex = 234
		'
		'_TextBox_28
		'
		Me._TextBox_28.AcceptsReturn = True
		Me._TextBox_28.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_28.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_28, CType(28, Short))
		Me._TextBox_28.Location = New System.Drawing.Point(12, 370)
		Me._TextBox_28.MaxLength = 0
		Me._TextBox_28.Name = "_TextBox_28"
		Me._TextBox_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
		Me.InitializeComponentPart7()
	End Sub
#End Region
End Class
