Partial Friend Class frmCancelReq
    Inherits frmLegacyACORDForm

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.cmdSel = New System.Windows.Forms.Button()
        Me._TextBox_60 = New System.Windows.Forms.TextBox()
        Me._Check_1 = New System.Windows.Forms.CheckBox()
        Me._Check_2 = New System.Windows.Forms.CheckBox()
        Me._Check_3 = New System.Windows.Forms.CheckBox()
        Me._Check_4 = New System.Windows.Forms.CheckBox()
        Me._Check_5 = New System.Windows.Forms.CheckBox()
        Me._Check_6 = New System.Windows.Forms.CheckBox()
        Me._Check_7 = New System.Windows.Forms.CheckBox()
        Me._Check_8 = New System.Windows.Forms.CheckBox()
        Me._Check_9 = New System.Windows.Forms.CheckBox()
        Me._Check_10 = New System.Windows.Forms.CheckBox()
        Me._Check_11 = New System.Windows.Forms.CheckBox()
        Me._Check_12 = New System.Windows.Forms.CheckBox()
        Me._Check_13 = New System.Windows.Forms.CheckBox()
        Me._Check_14 = New System.Windows.Forms.CheckBox()
        Me._Check_15 = New System.Windows.Forms.CheckBox()
        Me._Check_16 = New System.Windows.Forms.CheckBox()
        Me._Check_17 = New System.Windows.Forms.CheckBox()
        Me._Check_18 = New System.Windows.Forms.CheckBox()
        Me._Check_19 = New System.Windows.Forms.CheckBox()
        Me._Check_20 = New System.Windows.Forms.CheckBox()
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
        Me._Check_21 = New System.Windows.Forms.CheckBox()
        Me._TextBox_14 = New System.Windows.Forms.TextBox()
        Me._TextBox_15 = New System.Windows.Forms.TextBox()
        Me._TextBox_16 = New System.Windows.Forms.TextBox()
        Me._TextBox_17 = New System.Windows.Forms.TextBox()
        Me._Check_22 = New System.Windows.Forms.CheckBox()
        Me._TextBox_18 = New System.Windows.Forms.TextBox()
        Me._TextBox_19 = New System.Windows.Forms.TextBox()
        Me._TextBox_20 = New System.Windows.Forms.TextBox()
        Me._Check_23 = New System.Windows.Forms.CheckBox()
        Me._TextBox_21 = New System.Windows.Forms.TextBox()
        Me._TextBox_22 = New System.Windows.Forms.TextBox()
        Me._TextBox_23 = New System.Windows.Forms.TextBox()
        Me._TextBox_24 = New System.Windows.Forms.TextBox()
        Me._TextBox_25 = New System.Windows.Forms.TextBox()
        Me._Check_24 = New System.Windows.Forms.CheckBox()
        Me._Check_25 = New System.Windows.Forms.CheckBox()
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
        Me._Check_26 = New System.Windows.Forms.CheckBox()
        Me._Check_27 = New System.Windows.Forms.CheckBox()
        Me._Check_28 = New System.Windows.Forms.CheckBox()
        Me._TextBox_38 = New System.Windows.Forms.TextBox()
        Me._TextBox_39 = New System.Windows.Forms.TextBox()
        Me._TextBox_40 = New System.Windows.Forms.TextBox()
        Me._TextBox_41 = New System.Windows.Forms.TextBox()
        Me._Check_29 = New System.Windows.Forms.CheckBox()
        Me._Check_30 = New System.Windows.Forms.CheckBox()
        Me._Check_31 = New System.Windows.Forms.CheckBox()
        Me._Check_32 = New System.Windows.Forms.CheckBox()
        Me._Check_33 = New System.Windows.Forms.CheckBox()
        Me._Check_34 = New System.Windows.Forms.CheckBox()
        Me._Check_35 = New System.Windows.Forms.CheckBox()
        Me._TextBox_42 = New System.Windows.Forms.TextBox()
        Me._TextBox_43 = New System.Windows.Forms.TextBox()
        Me._Check_36 = New System.Windows.Forms.CheckBox()
        Me._Check_37 = New System.Windows.Forms.CheckBox()
        Me._Check_38 = New System.Windows.Forms.CheckBox()
        Me._TextBox_44 = New System.Windows.Forms.TextBox()
        Me._TextBox_45 = New System.Windows.Forms.TextBox()
        Me._TextBox_46 = New System.Windows.Forms.TextBox()
        Me._TextBox_47 = New System.Windows.Forms.TextBox()
        Me._TextBox_48 = New System.Windows.Forms.TextBox()
        Me._Check_39 = New System.Windows.Forms.CheckBox()
        Me._TextBox_49 = New System.Windows.Forms.TextBox()
        Me._TextBox_50 = New System.Windows.Forms.TextBox()
        Me._TextBox_51 = New System.Windows.Forms.TextBox()
        Me._Check_40 = New System.Windows.Forms.CheckBox()
        Me._Check_41 = New System.Windows.Forms.CheckBox()
        Me._TextBox_52 = New System.Windows.Forms.TextBox()
        Me._Check_42 = New System.Windows.Forms.CheckBox()
        Me._Check_43 = New System.Windows.Forms.CheckBox()
        Me._TextBox_53 = New System.Windows.Forms.TextBox()
        Me._Check_44 = New System.Windows.Forms.CheckBox()
        Me._Check_45 = New System.Windows.Forms.CheckBox()
        Me._TextBox_54 = New System.Windows.Forms.TextBox()
        Me._TextBox_55 = New System.Windows.Forms.TextBox()
        Me._TextBox_56 = New System.Windows.Forms.TextBox()
        Me._TextBox_57 = New System.Windows.Forms.TextBox()
        Me._TextBox_58 = New System.Windows.Forms.TextBox()
        Me._TextBox_59 = New System.Windows.Forms.TextBox()
        Me._Check_46 = New System.Windows.Forms.CheckBox()
        Me._Check_47 = New System.Windows.Forms.CheckBox()
        Me._Check_48 = New System.Windows.Forms.CheckBox()
        Me._Check_49 = New System.Windows.Forms.CheckBox()
        Me._ctlLabel_341 = New System.Windows.Forms.Label()
        Me._ctlLine_64 = New System.Windows.Forms.Label()
        Me._ctlLine_183 = New System.Windows.Forms.Label()
        Me._ctlLabel_0 = New System.Windows.Forms.Label()
        Me._ctlLabel_1 = New System.Windows.Forms.Label()
        Me._ctlLabel_2 = New System.Windows.Forms.Label()
        Me._ctlLabel_3 = New System.Windows.Forms.Label()
        Me._ctlLabel_4 = New System.Windows.Forms.Label()
        Me._ctlLabel_5 = New System.Windows.Forms.Label()
        Me._ctlLabel_6 = New System.Windows.Forms.Label()
        Me._ctlLine_1 = New System.Windows.Forms.Label()
        Me._ctlLine_2 = New System.Windows.Forms.Label()
        Me._ctlLine_4 = New System.Windows.Forms.Label()
        Me._ctlLine_6 = New System.Windows.Forms.Label()
        Me._ctlLine_7 = New System.Windows.Forms.Label()
        Me._ctlLine_9 = New System.Windows.Forms.Label()
        Me._ctlLine_10 = New System.Windows.Forms.Label()
        Me._ctlLine_11 = New System.Windows.Forms.Label()
        Me._ctlLine_12 = New System.Windows.Forms.Label()
        Me._ctlLine_13 = New System.Windows.Forms.Label()
        Me._ctlLine_14 = New System.Windows.Forms.Label()
        Me._ctlLine_15 = New System.Windows.Forms.Label()
        Me._ctlLine_16 = New System.Windows.Forms.Label()
        Me._ctlLine_17 = New System.Windows.Forms.Label()
        Me._ctlLine_18 = New System.Windows.Forms.Label()
        Me._ctlLine_19 = New System.Windows.Forms.Label()
        Me._ctlLine_20 = New System.Windows.Forms.Label()
        Me._ctlLine_21 = New System.Windows.Forms.Label()
        Me._ctlLine_22 = New System.Windows.Forms.Label()
        Me._ctlLine_24 = New System.Windows.Forms.Label()
        Me._ctlLine_25 = New System.Windows.Forms.Label()
        Me._ctlLine_26 = New System.Windows.Forms.Label()
        Me._ctlLine_27 = New System.Windows.Forms.Label()
        Me._ctlLine_28 = New System.Windows.Forms.Label()
        Me._ctlLine_29 = New System.Windows.Forms.Label()
        Me._ctlLine_30 = New System.Windows.Forms.Label()
        Me._ctlLine_31 = New System.Windows.Forms.Label()
        Me._ctlLine_32 = New System.Windows.Forms.Label()
        Me._ctlLine_33 = New System.Windows.Forms.Label()
        Me._ctlLine_34 = New System.Windows.Forms.Label()
        Me._ctlLine_35 = New System.Windows.Forms.Label()
        Me._ctlLine_36 = New System.Windows.Forms.Label()
        Me._ctlLine_37 = New System.Windows.Forms.Label()
        Me._ctlLine_38 = New System.Windows.Forms.Label()
        Me._ctlLine_39 = New System.Windows.Forms.Label()
        Me._ctlLine_40 = New System.Windows.Forms.Label()
        Me._ctlLine_41 = New System.Windows.Forms.Label()
        Me._ctlLine_42 = New System.Windows.Forms.Label()
        Me._ctlLine_43 = New System.Windows.Forms.Label()
        Me._ctlLine_44 = New System.Windows.Forms.Label()
        Me._ctlLine_45 = New System.Windows.Forms.Label()
        Me._ctlLine_46 = New System.Windows.Forms.Label()
        Me._ctlLine_47 = New System.Windows.Forms.Label()
        Me._ctlLine_48 = New System.Windows.Forms.Label()
        Me._ctlLine_49 = New System.Windows.Forms.Label()
        Me._ctlLine_50 = New System.Windows.Forms.Label()
        Me._ctlLine_51 = New System.Windows.Forms.Label()
        Me._ctlLine_52 = New System.Windows.Forms.Label()
        Me._ctlLine_53 = New System.Windows.Forms.Label()
        Me._ctlLine_54 = New System.Windows.Forms.Label()
        Me._ctlLine_55 = New System.Windows.Forms.Label()
        Me._ctlLine_56 = New System.Windows.Forms.Label()
        Me._ctlLine_57 = New System.Windows.Forms.Label()
        Me._ctlLine_58 = New System.Windows.Forms.Label()
        Me._ctlLine_59 = New System.Windows.Forms.Label()
        Me._ctlLine_60 = New System.Windows.Forms.Label()
        Me._ctlLine_61 = New System.Windows.Forms.Label()
        Me._ctlLine_62 = New System.Windows.Forms.Label()
        Me._ctlLine_63 = New System.Windows.Forms.Label()
        Me._ctlLine_65 = New System.Windows.Forms.Label()
        Me._ctlLine_66 = New System.Windows.Forms.Label()
        Me._ctlLine_67 = New System.Windows.Forms.Label()
        Me._ctlLine_68 = New System.Windows.Forms.Label()
        Me._ctlLine_69 = New System.Windows.Forms.Label()
        Me._ctlLine_70 = New System.Windows.Forms.Label()
        Me._ctlLine_71 = New System.Windows.Forms.Label()
        Me._ctlLine_72 = New System.Windows.Forms.Label()
        Me._ctlLine_73 = New System.Windows.Forms.Label()
        Me._ctlLine_74 = New System.Windows.Forms.Label()
        Me._ctlLine_75 = New System.Windows.Forms.Label()
        Me._ctlLine_76 = New System.Windows.Forms.Label()
        Me._ctlLine_77 = New System.Windows.Forms.Label()
        Me._ctlLine_78 = New System.Windows.Forms.Label()
        Me._ctlLine_79 = New System.Windows.Forms.Label()
        Me._ctlLine_80 = New System.Windows.Forms.Label()
        Me._ctlLine_81 = New System.Windows.Forms.Label()
        Me._ctlLine_82 = New System.Windows.Forms.Label()
        Me._ctlLine_83 = New System.Windows.Forms.Label()
        Me._ctlLine_84 = New System.Windows.Forms.Label()
        Me._ctlLine_85 = New System.Windows.Forms.Label()
        Me._ctlLine_86 = New System.Windows.Forms.Label()
        Me._ctlLine_87 = New System.Windows.Forms.Label()
        Me._ctlLine_88 = New System.Windows.Forms.Label()
        Me._ctlLine_89 = New System.Windows.Forms.Label()
        Me._ctlLine_90 = New System.Windows.Forms.Label()
        Me._ctlLine_91 = New System.Windows.Forms.Label()
        Me._ctlLine_92 = New System.Windows.Forms.Label()
        Me._ctlLine_93 = New System.Windows.Forms.Label()
        Me._ctlLine_94 = New System.Windows.Forms.Label()
        Me._ctlLine_95 = New System.Windows.Forms.Label()
        Me._ctlLine_96 = New System.Windows.Forms.Label()
        Me._ctlLine_97 = New System.Windows.Forms.Label()
        Me._ctlLine_98 = New System.Windows.Forms.Label()
        Me._ctlLine_99 = New System.Windows.Forms.Label()
        Me._ctlLine_100 = New System.Windows.Forms.Label()
        Me._ctlLine_101 = New System.Windows.Forms.Label()
        Me._ctlLine_102 = New System.Windows.Forms.Label()
        Me._ctlLine_103 = New System.Windows.Forms.Label()
        Me._ctlLine_104 = New System.Windows.Forms.Label()
        Me._ctlLine_105 = New System.Windows.Forms.Label()
        Me._ctlLine_106 = New System.Windows.Forms.Label()
        Me._ctlLine_107 = New System.Windows.Forms.Label()
        Me._ctlLine_108 = New System.Windows.Forms.Label()
        Me._ctlLine_109 = New System.Windows.Forms.Label()
        Me._ctlLine_110 = New System.Windows.Forms.Label()
        Me._ctlLine_111 = New System.Windows.Forms.Label()
        Me._ctlLine_112 = New System.Windows.Forms.Label()
        Me._ctlLine_113 = New System.Windows.Forms.Label()
        Me._ctlLine_114 = New System.Windows.Forms.Label()
        Me._ctlLine_115 = New System.Windows.Forms.Label()
        Me._ctlLine_116 = New System.Windows.Forms.Label()
        Me._ctlLine_117 = New System.Windows.Forms.Label()
        Me._ctlLine_118 = New System.Windows.Forms.Label()
        Me._ctlLine_119 = New System.Windows.Forms.Label()
        Me._ctlLine_120 = New System.Windows.Forms.Label()
        Me._ctlLine_121 = New System.Windows.Forms.Label()
        Me._ctlLine_122 = New System.Windows.Forms.Label()
        Me._ctlLine_123 = New System.Windows.Forms.Label()
        Me._ctlLine_124 = New System.Windows.Forms.Label()
        Me._ctlLine_125 = New System.Windows.Forms.Label()
        Me._ctlLine_126 = New System.Windows.Forms.Label()
        Me._ctlLine_127 = New System.Windows.Forms.Label()
        Me._ctlLine_128 = New System.Windows.Forms.Label()
        Me._ctlLine_129 = New System.Windows.Forms.Label()
        Me._ctlLine_130 = New System.Windows.Forms.Label()
        Me._ctlLine_131 = New System.Windows.Forms.Label()
        Me._ctlLine_132 = New System.Windows.Forms.Label()
        Me._ctlLine_133 = New System.Windows.Forms.Label()
        Me._ctlLine_134 = New System.Windows.Forms.Label()
        Me._ctlLine_135 = New System.Windows.Forms.Label()
        Me._ctlLine_136 = New System.Windows.Forms.Label()
        Me._ctlLine_137 = New System.Windows.Forms.Label()
        Me._ctlLine_138 = New System.Windows.Forms.Label()
        Me._ctlLine_139 = New System.Windows.Forms.Label()
        Me._ctlLine_140 = New System.Windows.Forms.Label()
        Me._ctlLine_141 = New System.Windows.Forms.Label()
        Me._ctlLine_142 = New System.Windows.Forms.Label()
        Me._ctlLine_143 = New System.Windows.Forms.Label()
        Me._ctlLine_144 = New System.Windows.Forms.Label()
        Me._ctlLine_146 = New System.Windows.Forms.Label()
        Me._ctlLine_147 = New System.Windows.Forms.Label()
        Me._ctlLine_148 = New System.Windows.Forms.Label()
        Me._ctlLine_149 = New System.Windows.Forms.Label()
        Me._ctlLine_150 = New System.Windows.Forms.Label()
        Me._ctlLine_151 = New System.Windows.Forms.Label()
        Me._ctlLine_152 = New System.Windows.Forms.Label()
        Me._ctlLine_153 = New System.Windows.Forms.Label()
        Me._ctlLine_154 = New System.Windows.Forms.Label()
        Me._ctlLine_155 = New System.Windows.Forms.Label()
        Me._ctlLine_156 = New System.Windows.Forms.Label()
        Me._ctlLine_157 = New System.Windows.Forms.Label()
        Me._ctlLine_158 = New System.Windows.Forms.Label()
        Me._ctlLine_159 = New System.Windows.Forms.Label()
        Me._ctlLine_160 = New System.Windows.Forms.Label()
        Me._ctlLine_161 = New System.Windows.Forms.Label()
        Me._ctlLine_162 = New System.Windows.Forms.Label()
        Me._ctlLine_163 = New System.Windows.Forms.Label()
        Me._ctlLine_164 = New System.Windows.Forms.Label()
        Me._ctlLine_165 = New System.Windows.Forms.Label()
        Me._ctlLine_166 = New System.Windows.Forms.Label()
        Me._ctlLine_167 = New System.Windows.Forms.Label()
        Me._ctlLine_168 = New System.Windows.Forms.Label()
        Me._ctlLine_169 = New System.Windows.Forms.Label()
        Me._ctlLine_170 = New System.Windows.Forms.Label()
        Me._ctlLine_171 = New System.Windows.Forms.Label()
        Me._ctlLine_172 = New System.Windows.Forms.Label()
        Me._ctlLine_173 = New System.Windows.Forms.Label()
        Me._ctlLine_174 = New System.Windows.Forms.Label()
        Me._ctlLine_175 = New System.Windows.Forms.Label()
        Me._ctlLine_176 = New System.Windows.Forms.Label()
        Me._ctlLine_177 = New System.Windows.Forms.Label()
        Me._ctlLine_178 = New System.Windows.Forms.Label()
        Me._ctlLine_179 = New System.Windows.Forms.Label()
        Me._ctlLine_180 = New System.Windows.Forms.Label()
        Me._ctlLine_181 = New System.Windows.Forms.Label()
        Me._ctlLine_182 = New System.Windows.Forms.Label()
        Me._ctlLine_184 = New System.Windows.Forms.Label()
        Me._ctlLine_185 = New System.Windows.Forms.Label()
        Me._ctlLine_186 = New System.Windows.Forms.Label()
        Me._ctlLine_187 = New System.Windows.Forms.Label()
        Me._ctlLine_188 = New System.Windows.Forms.Label()
        Me._ctlLine_189 = New System.Windows.Forms.Label()
        Me._ctlLine_190 = New System.Windows.Forms.Label()
        Me._ctlLine_191 = New System.Windows.Forms.Label()
        Me._ctlLine_192 = New System.Windows.Forms.Label()
        Me._ctlLine_193 = New System.Windows.Forms.Label()
        Me._ctlLine_194 = New System.Windows.Forms.Label()
        Me._ctlLine_195 = New System.Windows.Forms.Label()
        Me._ctlLine_196 = New System.Windows.Forms.Label()
        Me._ctlLine_197 = New System.Windows.Forms.Label()
        Me._ctlLine_198 = New System.Windows.Forms.Label()
        Me._ctlLine_199 = New System.Windows.Forms.Label()
        Me._ctlLine_201 = New System.Windows.Forms.Label()
        Me._ctlLine_204 = New System.Windows.Forms.Label()
        Me._ctlLine_205 = New System.Windows.Forms.Label()
        Me._ctlLabel_7 = New System.Windows.Forms.Label()
        Me._ctlLabel_8 = New System.Windows.Forms.Label()
        Me._ctlLabel_9 = New System.Windows.Forms.Label()
        Me._ctlLabel_10 = New System.Windows.Forms.Label()
        Me._ctlLabel_11 = New System.Windows.Forms.Label()
        Me._ctlLabel_12 = New System.Windows.Forms.Label()
        Me._ctlLabel_13 = New System.Windows.Forms.Label()
        Me._ctlLabel_14 = New System.Windows.Forms.Label()
        Me._ctlLabel_15 = New System.Windows.Forms.Label()
        Me._ctlLabel_16 = New System.Windows.Forms.Label()
        Me._ctlLabel_17 = New System.Windows.Forms.Label()
        Me._ctlLabel_18 = New System.Windows.Forms.Label()
        Me._ctlLabel_19 = New System.Windows.Forms.Label()
        Me._ctlLabel_20 = New System.Windows.Forms.Label()
        Me._ctlLabel_21 = New System.Windows.Forms.Label()
        Me._ctlLabel_22 = New System.Windows.Forms.Label()
        Me._ctlLabel_23 = New System.Windows.Forms.Label()
        Me._ctlLabel_24 = New System.Windows.Forms.Label()
        Me._ctlLabel_25 = New System.Windows.Forms.Label()
        Me._ctlLabel_26 = New System.Windows.Forms.Label()
        Me._ctlLabel_27 = New System.Windows.Forms.Label()
        Me._ctlLabel_28 = New System.Windows.Forms.Label()
        Me._ctlLabel_29 = New System.Windows.Forms.Label()
        Me._ctlLabel_30 = New System.Windows.Forms.Label()
        Me._ctlLabel_31 = New System.Windows.Forms.Label()
        Me._ctlLabel_32 = New System.Windows.Forms.Label()
        Me._ctlLabel_33 = New System.Windows.Forms.Label()
        Me._ctlLabel_34 = New System.Windows.Forms.Label()
        Me._ctlLabel_35 = New System.Windows.Forms.Label()
        Me._ctlLabel_36 = New System.Windows.Forms.Label()
        Me._ctlLabel_37 = New System.Windows.Forms.Label()
        Me._ctlLabel_38 = New System.Windows.Forms.Label()
        Me._ctlLabel_39 = New System.Windows.Forms.Label()
        Me._ctlLabel_40 = New System.Windows.Forms.Label()
        Me._ctlLabel_41 = New System.Windows.Forms.Label()
        Me._ctlLabel_42 = New System.Windows.Forms.Label()
        Me._ctlLabel_43 = New System.Windows.Forms.Label()
        Me._ctlLabel_44 = New System.Windows.Forms.Label()
        Me._ctlLabel_45 = New System.Windows.Forms.Label()
        Me._ctlLabel_46 = New System.Windows.Forms.Label()
        Me._ctlLabel_47 = New System.Windows.Forms.Label()
        Me._ctlLabel_48 = New System.Windows.Forms.Label()
        Me._ctlLabel_49 = New System.Windows.Forms.Label()
        Me._ctlLabel_50 = New System.Windows.Forms.Label()
        Me._ctlLabel_51 = New System.Windows.Forms.Label()
        Me._ctlLabel_52 = New System.Windows.Forms.Label()
        Me._ctlLabel_53 = New System.Windows.Forms.Label()
        Me._ctlLabel_54 = New System.Windows.Forms.Label()
        Me._ctlLabel_55 = New System.Windows.Forms.Label()
        Me._ctlLabel_56 = New System.Windows.Forms.Label()
        Me._ctlLabel_57 = New System.Windows.Forms.Label()
        Me._ctlLabel_58 = New System.Windows.Forms.Label()
        Me._ctlLabel_59 = New System.Windows.Forms.Label()
        Me._ctlLabel_60 = New System.Windows.Forms.Label()
        Me._ctlLabel_61 = New System.Windows.Forms.Label()
        Me._ctlLabel_62 = New System.Windows.Forms.Label()
        Me._ctlLabel_63 = New System.Windows.Forms.Label()
        Me._ctlLabel_64 = New System.Windows.Forms.Label()
        Me._ctlLabel_65 = New System.Windows.Forms.Label()
        Me._ctlLabel_66 = New System.Windows.Forms.Label()
        Me._ctlLabel_67 = New System.Windows.Forms.Label()
        Me._ctlLabel_68 = New System.Windows.Forms.Label()
        Me._ctlLabel_69 = New System.Windows.Forms.Label()
        Me._ctlLabel_70 = New System.Windows.Forms.Label()
        Me._ctlLabel_71 = New System.Windows.Forms.Label()
        Me._ctlLabel_72 = New System.Windows.Forms.Label()
        Me._ctlLabel_73 = New System.Windows.Forms.Label()
        Me._ctlLabel_74 = New System.Windows.Forms.Label()
        Me._ctlLabel_75 = New System.Windows.Forms.Label()
        Me._ctlLabel_76 = New System.Windows.Forms.Label()
        Me._ctlLabel_77 = New System.Windows.Forms.Label()
        Me._ctlLabel_78 = New System.Windows.Forms.Label()
        Me._ctlLabel_79 = New System.Windows.Forms.Label()
        Me._ctlLabel_80 = New System.Windows.Forms.Label()
        Me._ctlLabel_81 = New System.Windows.Forms.Label()
        Me._ctlLabel_82 = New System.Windows.Forms.Label()
        Me._ctlLabel_83 = New System.Windows.Forms.Label()
        Me._ctlLabel_84 = New System.Windows.Forms.Label()
        Me._ctlLabel_85 = New System.Windows.Forms.Label()
        Me._ctlLabel_86 = New System.Windows.Forms.Label()
        Me._ctlLabel_87 = New System.Windows.Forms.Label()
        Me._ctlLabel_88 = New System.Windows.Forms.Label()
        Me._ctlLabel_89 = New System.Windows.Forms.Label()
        Me._ctlLabel_90 = New System.Windows.Forms.Label()
        Me._ctlLabel_91 = New System.Windows.Forms.Label()
        Me._ctlLabel_92 = New System.Windows.Forms.Label()
        Me._ctlLabel_93 = New System.Windows.Forms.Label()
        Me._ctlLabel_94 = New System.Windows.Forms.Label()
        Me._ctlLabel_95 = New System.Windows.Forms.Label()
        Me._ctlLabel_96 = New System.Windows.Forms.Label()
        Me._ctlLabel_97 = New System.Windows.Forms.Label()
        Me._ctlLabel_98 = New System.Windows.Forms.Label()
        Me._ctlLabel_99 = New System.Windows.Forms.Label()
        Me._ctlLabel_100 = New System.Windows.Forms.Label()
        Me._ctlLabel_101 = New System.Windows.Forms.Label()
        Me._ctlLabel_102 = New System.Windows.Forms.Label()
        Me._ctlLabel_103 = New System.Windows.Forms.Label()
        Me._ctlLabel_104 = New System.Windows.Forms.Label()
        Me._ctlLabel_105 = New System.Windows.Forms.Label()
        Me._ctlLabel_106 = New System.Windows.Forms.Label()
        Me._ctlLabel_107 = New System.Windows.Forms.Label()
        Me._ctlLabel_108 = New System.Windows.Forms.Label()
        Me._ctlLabel_109 = New System.Windows.Forms.Label()
        Me._ctlLabel_110 = New System.Windows.Forms.Label()
        Me._ctlLabel_111 = New System.Windows.Forms.Label()
        Me._ctlLabel_112 = New System.Windows.Forms.Label()
        Me._ctlLabel_113 = New System.Windows.Forms.Label()
        Me._ctlLabel_114 = New System.Windows.Forms.Label()
        Me._ctlLabel_115 = New System.Windows.Forms.Label()
        Me._ctlLabel_116 = New System.Windows.Forms.Label()
        Me._ctlLabel_117 = New System.Windows.Forms.Label()
        Me._ctlLabel_118 = New System.Windows.Forms.Label()
        Me._ctlLabel_119 = New System.Windows.Forms.Label()
        Me._ctlLabel_120 = New System.Windows.Forms.Label()
        Me._ctlLabel_121 = New System.Windows.Forms.Label()
        Me._ctlLabel_122 = New System.Windows.Forms.Label()
        Me._ctlLabel_123 = New System.Windows.Forms.Label()
        Me._ctlLabel_124 = New System.Windows.Forms.Label()
        Me._ctlLabel_125 = New System.Windows.Forms.Label()
        Me._ctlLabel_126 = New System.Windows.Forms.Label()
        Me._ctlLabel_127 = New System.Windows.Forms.Label()
        Me._ctlLabel_128 = New System.Windows.Forms.Label()
        Me._ctlLabel_129 = New System.Windows.Forms.Label()
        Me._ctlLabel_130 = New System.Windows.Forms.Label()
        Me._ctlLabel_131 = New System.Windows.Forms.Label()
        Me._ctlLabel_132 = New System.Windows.Forms.Label()
        Me._ctlLabel_133 = New System.Windows.Forms.Label()
        Me._ctlLabel_134 = New System.Windows.Forms.Label()
        Me._ctlLabel_135 = New System.Windows.Forms.Label()
        Me._ctlLabel_136 = New System.Windows.Forms.Label()
        Me._ctlLabel_137 = New System.Windows.Forms.Label()
        Me._ctlLabel_138 = New System.Windows.Forms.Label()
        Me._ctlLabel_139 = New System.Windows.Forms.Label()
        Me._ctlLabel_140 = New System.Windows.Forms.Label()
        Me._ctlLabel_141 = New System.Windows.Forms.Label()
        Me._ctlLabel_142 = New System.Windows.Forms.Label()
        Me._ctlLabel_143 = New System.Windows.Forms.Label()
        Me._ctlLabel_144 = New System.Windows.Forms.Label()
        Me._ctlLabel_145 = New System.Windows.Forms.Label()
        Me._ctlLabel_146 = New System.Windows.Forms.Label()
        Me._ctlLabel_147 = New System.Windows.Forms.Label()
        Me._ctlLabel_148 = New System.Windows.Forms.Label()
        Me._ctlLabel_149 = New System.Windows.Forms.Label()
        Me._ctlLabel_150 = New System.Windows.Forms.Label()
        Me._ctlLabel_151 = New System.Windows.Forms.Label()
        Me._ctlLabel_152 = New System.Windows.Forms.Label()
        Me._ctlLabel_153 = New System.Windows.Forms.Label()
        Me._ctlLabel_154 = New System.Windows.Forms.Label()
        Me._ctlLabel_155 = New System.Windows.Forms.Label()
        Me._ctlLabel_156 = New System.Windows.Forms.Label()
        Me._ctlLabel_157 = New System.Windows.Forms.Label()
        Me._ctlLabel_158 = New System.Windows.Forms.Label()
        Me._ctlLabel_159 = New System.Windows.Forms.Label()
        Me._ctlLabel_160 = New System.Windows.Forms.Label()
        Me._ctlLabel_161 = New System.Windows.Forms.Label()
        Me._ctlLabel_162 = New System.Windows.Forms.Label()
        Me._ctlLabel_163 = New System.Windows.Forms.Label()
        Me._ctlLabel_164 = New System.Windows.Forms.Label()
        Me._ctlLabel_165 = New System.Windows.Forms.Label()
        Me._ctlLabel_166 = New System.Windows.Forms.Label()
        Me._ctlLabel_167 = New System.Windows.Forms.Label()
        Me._ctlLabel_168 = New System.Windows.Forms.Label()
        Me._ctlLabel_169 = New System.Windows.Forms.Label()
        Me._ctlLabel_170 = New System.Windows.Forms.Label()
        Me._ctlLabel_171 = New System.Windows.Forms.Label()
        Me._ctlLabel_172 = New System.Windows.Forms.Label()
        Me._ctlLabel_173 = New System.Windows.Forms.Label()
        Me._ctlLabel_174 = New System.Windows.Forms.Label()
        Me._ctlLabel_175 = New System.Windows.Forms.Label()
        Me._ctlLabel_176 = New System.Windows.Forms.Label()
        Me._ctlLabel_177 = New System.Windows.Forms.Label()
        Me._ctlLabel_178 = New System.Windows.Forms.Label()
        Me._ctlLabel_179 = New System.Windows.Forms.Label()
        Me._ctlLabel_180 = New System.Windows.Forms.Label()
        Me._ctlLabel_181 = New System.Windows.Forms.Label()
        Me._ctlLabel_182 = New System.Windows.Forms.Label()
        Me._ctlLabel_183 = New System.Windows.Forms.Label()
        Me._ctlLabel_184 = New System.Windows.Forms.Label()
        Me._ctlLabel_185 = New System.Windows.Forms.Label()
        Me._ctlLabel_186 = New System.Windows.Forms.Label()
        Me._ctlLabel_187 = New System.Windows.Forms.Label()
        Me._ctlLabel_188 = New System.Windows.Forms.Label()
        Me._ctlLabel_189 = New System.Windows.Forms.Label()
        Me._ctlLabel_190 = New System.Windows.Forms.Label()
        Me._ctlLabel_191 = New System.Windows.Forms.Label()
        Me._ctlLabel_192 = New System.Windows.Forms.Label()
        Me._ctlLabel_193 = New System.Windows.Forms.Label()
        Me._ctlLabel_194 = New System.Windows.Forms.Label()
        Me._ctlLabel_195 = New System.Windows.Forms.Label()
        Me._ctlLabel_196 = New System.Windows.Forms.Label()
        Me._ctlLabel_197 = New System.Windows.Forms.Label()
        Me._ctlLabel_198 = New System.Windows.Forms.Label()
        Me._ctlLabel_199 = New System.Windows.Forms.Label()
        Me._ctlLabel_200 = New System.Windows.Forms.Label()
        Me._ctlLabel_201 = New System.Windows.Forms.Label()
        Me._ctlLabel_202 = New System.Windows.Forms.Label()
        Me._ctlLabel_203 = New System.Windows.Forms.Label()
        Me._ctlLabel_204 = New System.Windows.Forms.Label()
        Me._ctlLabel_205 = New System.Windows.Forms.Label()
        Me._ctlLabel_206 = New System.Windows.Forms.Label()
        Me._ctlLabel_207 = New System.Windows.Forms.Label()
        Me._ctlLabel_208 = New System.Windows.Forms.Label()
        Me._ctlLabel_209 = New System.Windows.Forms.Label()
        Me._ctlLabel_210 = New System.Windows.Forms.Label()
        Me._ctlLabel_211 = New System.Windows.Forms.Label()
        Me._ctlLabel_212 = New System.Windows.Forms.Label()
        Me._ctlLabel_213 = New System.Windows.Forms.Label()
        Me._ctlLabel_214 = New System.Windows.Forms.Label()
        Me._ctlLabel_215 = New System.Windows.Forms.Label()
        Me._ctlLabel_216 = New System.Windows.Forms.Label()
        Me._ctlLabel_217 = New System.Windows.Forms.Label()
        Me._ctlLabel_218 = New System.Windows.Forms.Label()
        Me._ctlLabel_219 = New System.Windows.Forms.Label()
        Me._ctlLabel_220 = New System.Windows.Forms.Label()
        Me._ctlLabel_221 = New System.Windows.Forms.Label()
        Me._ctlLabel_222 = New System.Windows.Forms.Label()
        Me._ctlLabel_223 = New System.Windows.Forms.Label()
        Me._ctlLabel_224 = New System.Windows.Forms.Label()
        Me._ctlLabel_225 = New System.Windows.Forms.Label()
        Me._ctlLabel_226 = New System.Windows.Forms.Label()
        Me._ctlLabel_227 = New System.Windows.Forms.Label()
        Me._ctlLabel_228 = New System.Windows.Forms.Label()
        Me._ctlLabel_229 = New System.Windows.Forms.Label()
        Me._ctlLabel_230 = New System.Windows.Forms.Label()
        Me._ctlLabel_231 = New System.Windows.Forms.Label()
        Me._ctlLabel_232 = New System.Windows.Forms.Label()
        Me._ctlLabel_233 = New System.Windows.Forms.Label()
        Me._ctlLabel_234 = New System.Windows.Forms.Label()
        Me._ctlLabel_235 = New System.Windows.Forms.Label()
        Me._ctlLabel_236 = New System.Windows.Forms.Label()
        Me._ctlLabel_237 = New System.Windows.Forms.Label()
        Me._ctlLabel_238 = New System.Windows.Forms.Label()
        Me._ctlLabel_239 = New System.Windows.Forms.Label()
        Me._ctlLabel_240 = New System.Windows.Forms.Label()
        Me._ctlLabel_241 = New System.Windows.Forms.Label()
        Me._ctlLabel_242 = New System.Windows.Forms.Label()
        Me._ctlLabel_243 = New System.Windows.Forms.Label()
        Me._ctlLabel_244 = New System.Windows.Forms.Label()
        Me._ctlLabel_245 = New System.Windows.Forms.Label()
        Me._ctlLabel_246 = New System.Windows.Forms.Label()
        Me._ctlLabel_247 = New System.Windows.Forms.Label()
        Me._ctlLabel_248 = New System.Windows.Forms.Label()
        Me._ctlLabel_249 = New System.Windows.Forms.Label()
        Me._ctlLabel_250 = New System.Windows.Forms.Label()
        Me._ctlLabel_251 = New System.Windows.Forms.Label()
        Me._ctlLabel_252 = New System.Windows.Forms.Label()
        Me._ctlLabel_253 = New System.Windows.Forms.Label()
        Me._ctlLabel_254 = New System.Windows.Forms.Label()
        Me._ctlLabel_255 = New System.Windows.Forms.Label()
        Me._ctlLabel_256 = New System.Windows.Forms.Label()
        Me._ctlLabel_257 = New System.Windows.Forms.Label()
        Me._ctlLabel_258 = New System.Windows.Forms.Label()
        Me._ctlLabel_259 = New System.Windows.Forms.Label()
        Me._ctlLabel_260 = New System.Windows.Forms.Label()
        Me._ctlLabel_261 = New System.Windows.Forms.Label()
        Me._ctlLabel_262 = New System.Windows.Forms.Label()
        Me._ctlLabel_263 = New System.Windows.Forms.Label()
        Me._ctlLabel_264 = New System.Windows.Forms.Label()
        Me._ctlLabel_265 = New System.Windows.Forms.Label()
        Me._ctlLabel_266 = New System.Windows.Forms.Label()
        Me._ctlLabel_267 = New System.Windows.Forms.Label()
        Me._ctlLabel_268 = New System.Windows.Forms.Label()
        Me._ctlLabel_269 = New System.Windows.Forms.Label()
        Me._ctlLabel_270 = New System.Windows.Forms.Label()
        Me._ctlLabel_271 = New System.Windows.Forms.Label()
        Me._ctlLabel_272 = New System.Windows.Forms.Label()
        Me._ctlLabel_273 = New System.Windows.Forms.Label()
        Me._ctlLabel_274 = New System.Windows.Forms.Label()
        Me._ctlLabel_275 = New System.Windows.Forms.Label()
        Me._ctlLabel_276 = New System.Windows.Forms.Label()
        Me._ctlLabel_277 = New System.Windows.Forms.Label()
        Me._ctlLabel_278 = New System.Windows.Forms.Label()
        Me._ctlLabel_279 = New System.Windows.Forms.Label()
        Me._ctlLabel_280 = New System.Windows.Forms.Label()
        Me._ctlLabel_281 = New System.Windows.Forms.Label()
        Me._ctlLabel_282 = New System.Windows.Forms.Label()
        Me._ctlLabel_283 = New System.Windows.Forms.Label()
        Me._ctlLabel_284 = New System.Windows.Forms.Label()
        Me._ctlLabel_285 = New System.Windows.Forms.Label()
        Me._ctlLabel_286 = New System.Windows.Forms.Label()
        Me._ctlLabel_287 = New System.Windows.Forms.Label()
        Me._ctlLabel_288 = New System.Windows.Forms.Label()
        Me._ctlLabel_289 = New System.Windows.Forms.Label()
        Me._ctlLabel_290 = New System.Windows.Forms.Label()
        Me._ctlLabel_291 = New System.Windows.Forms.Label()
        Me._ctlLabel_292 = New System.Windows.Forms.Label()
        Me._ctlLabel_293 = New System.Windows.Forms.Label()
        Me._ctlLabel_294 = New System.Windows.Forms.Label()
        Me._ctlLabel_295 = New System.Windows.Forms.Label()
        Me._ctlLabel_296 = New System.Windows.Forms.Label()
        Me._ctlLabel_297 = New System.Windows.Forms.Label()
        Me._ctlLabel_298 = New System.Windows.Forms.Label()
        Me._ctlLabel_299 = New System.Windows.Forms.Label()
        Me._ctlLabel_300 = New System.Windows.Forms.Label()
        Me._ctlLabel_301 = New System.Windows.Forms.Label()
        Me._ctlLabel_302 = New System.Windows.Forms.Label()
        Me._ctlLabel_303 = New System.Windows.Forms.Label()
        Me._ctlLabel_304 = New System.Windows.Forms.Label()
        Me._ctlLabel_305 = New System.Windows.Forms.Label()
        Me._ctlLabel_306 = New System.Windows.Forms.Label()
        Me._ctlLabel_307 = New System.Windows.Forms.Label()
        Me._ctlLabel_308 = New System.Windows.Forms.Label()
        Me._ctlLabel_309 = New System.Windows.Forms.Label()
        Me._ctlLabel_310 = New System.Windows.Forms.Label()
        Me._ctlLabel_311 = New System.Windows.Forms.Label()
        Me._ctlLabel_312 = New System.Windows.Forms.Label()
        Me._ctlLabel_313 = New System.Windows.Forms.Label()
        Me._ctlLabel_314 = New System.Windows.Forms.Label()
        Me._ctlLabel_315 = New System.Windows.Forms.Label()
        Me._ctlLabel_316 = New System.Windows.Forms.Label()
        Me._ctlLabel_317 = New System.Windows.Forms.Label()
        Me._ctlLabel_318 = New System.Windows.Forms.Label()
        Me._ctlLabel_319 = New System.Windows.Forms.Label()
        Me._ctlLabel_320 = New System.Windows.Forms.Label()
        Me._ctlLabel_321 = New System.Windows.Forms.Label()
        Me._ctlLabel_322 = New System.Windows.Forms.Label()
        Me._ctlLabel_323 = New System.Windows.Forms.Label()
        Me._ctlLabel_324 = New System.Windows.Forms.Label()
        Me._ctlLabel_325 = New System.Windows.Forms.Label()
        Me._ctlLabel_326 = New System.Windows.Forms.Label()
        Me._ctlLabel_327 = New System.Windows.Forms.Label()
        Me._ctlLabel_328 = New System.Windows.Forms.Label()
        Me._ctlLabel_329 = New System.Windows.Forms.Label()
        Me._ctlLabel_330 = New System.Windows.Forms.Label()
        Me._ctlLabel_331 = New System.Windows.Forms.Label()
        Me._ctlLabel_332 = New System.Windows.Forms.Label()
        Me._ctlLabel_333 = New System.Windows.Forms.Label()
        Me._ctlLabel_334 = New System.Windows.Forms.Label()
        Me._ctlLabel_335 = New System.Windows.Forms.Label()
        Me._ctlLabel_336 = New System.Windows.Forms.Label()
        Me._ctlLabel_337 = New System.Windows.Forms.Label()
        Me._ctlLabel_338 = New System.Windows.Forms.Label()
        Me._ctlLabel_339 = New System.Windows.Forms.Label()
        Me._ctlLabel_340 = New System.Windows.Forms.Label()
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.ctlLabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.ctlLine = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdSel
        '
        Me.cmdSel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSel.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSel.Location = New System.Drawing.Point(318, 970)
        Me.cmdSel.Name = "cmdSel"
        Me.cmdSel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSel.Size = New System.Drawing.Size(57, 17)
        Me.cmdSel.TabIndex = 450
        Me.cmdSel.Text = "Select"
        Me.cmdSel.UseVisualStyleBackColor = False
        '
        '_TextBox_60
        '
        Me._TextBox_60.AcceptsReturn = True
        Me._TextBox_60.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_60, CType(60, Short))
        Me._TextBox_60.Location = New System.Drawing.Point(430, 150)
        Me._TextBox_60.MaxLength = 0
        Me._TextBox_60.Name = "_TextBox_60"
        Me._TextBox_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_60.Size = New System.Drawing.Size(336, 13)
        Me._TextBox_60.TabIndex = 449
        '
        '_Check_1
        '
        Me._Check_1.BackColor = System.Drawing.Color.White
        Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_1, CType(1, Short))
        Me._Check_1.Location = New System.Drawing.Point(409, 11)
        Me._Check_1.Name = "_Check_1"
        Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_1.Size = New System.Drawing.Size(13, 13)
        Me._Check_1.TabIndex = 47
        Me._Check_1.UseVisualStyleBackColor = False
        Me._Check_1.Visible = False
        '
        '_Check_2
        '
        Me._Check_2.BackColor = System.Drawing.Color.White
        Me._Check_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_2, CType(2, Short))
        Me._Check_2.Location = New System.Drawing.Point(259, 0)
        Me._Check_2.Name = "_Check_2"
        Me._Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_2.Size = New System.Drawing.Size(13, 13)
        Me._Check_2.TabIndex = 111
        Me._Check_2.UseVisualStyleBackColor = False
        Me._Check_2.Visible = False
        '
        '_Check_3
        '
        Me._Check_3.BackColor = System.Drawing.Color.White
        Me._Check_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_3, CType(3, Short))
        Me._Check_3.Location = New System.Drawing.Point(274, 0)
        Me._Check_3.Name = "_Check_3"
        Me._Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_3.Size = New System.Drawing.Size(13, 13)
        Me._Check_3.TabIndex = 112
        Me._Check_3.UseVisualStyleBackColor = False
        Me._Check_3.Visible = False
        '
        '_Check_4
        '
        Me._Check_4.BackColor = System.Drawing.Color.White
        Me._Check_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_4, CType(4, Short))
        Me._Check_4.Location = New System.Drawing.Point(305, 0)
        Me._Check_4.Name = "_Check_4"
        Me._Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_4.Size = New System.Drawing.Size(13, 13)
        Me._Check_4.TabIndex = 113
        Me._Check_4.UseVisualStyleBackColor = False
        Me._Check_4.Visible = False
        '
        '_Check_5
        '
        Me._Check_5.BackColor = System.Drawing.Color.White
        Me._Check_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_5, CType(5, Short))
        Me._Check_5.Location = New System.Drawing.Point(318, 0)
        Me._Check_5.Name = "_Check_5"
        Me._Check_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_5.Size = New System.Drawing.Size(13, 13)
        Me._Check_5.TabIndex = 114
        Me._Check_5.UseVisualStyleBackColor = False
        Me._Check_5.Visible = False
        '
        '_Check_6
        '
        Me._Check_6.BackColor = System.Drawing.Color.White
        Me._Check_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_6, CType(6, Short))
        Me._Check_6.Location = New System.Drawing.Point(337, 0)
        Me._Check_6.Name = "_Check_6"
        Me._Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_6.Size = New System.Drawing.Size(13, 13)
        Me._Check_6.TabIndex = 115
        Me._Check_6.UseVisualStyleBackColor = False
        Me._Check_6.Visible = False
        '
        '_Check_7
        '
        Me._Check_7.BackColor = System.Drawing.Color.White
        Me._Check_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_7, CType(7, Short))
        Me._Check_7.Location = New System.Drawing.Point(360, 0)
        Me._Check_7.Name = "_Check_7"
        Me._Check_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_7.Size = New System.Drawing.Size(13, 13)
        Me._Check_7.TabIndex = 116
        Me._Check_7.UseVisualStyleBackColor = False
        Me._Check_7.Visible = False
        '
        '_Check_8
        '
        Me._Check_8.BackColor = System.Drawing.Color.White
        Me._Check_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_8, CType(8, Short))
        Me._Check_8.Location = New System.Drawing.Point(378, 0)
        Me._Check_8.Name = "_Check_8"
        Me._Check_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_8.Size = New System.Drawing.Size(13, 13)
        Me._Check_8.TabIndex = 117
        Me._Check_8.UseVisualStyleBackColor = False
        Me._Check_8.Visible = False
        '
        '_Check_9
        '
        Me._Check_9.BackColor = System.Drawing.Color.White
        Me._Check_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_9, CType(9, Short))
        Me._Check_9.Location = New System.Drawing.Point(391, 0)
        Me._Check_9.Name = "_Check_9"
        Me._Check_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_9.Size = New System.Drawing.Size(13, 13)
        Me._Check_9.TabIndex = 118
        Me._Check_9.UseVisualStyleBackColor = False
        Me._Check_9.Visible = False
        '
        '_Check_10
        '
        Me._Check_10.BackColor = System.Drawing.Color.White
        Me._Check_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_10, CType(10, Short))
        Me._Check_10.Location = New System.Drawing.Point(419, 0)
        Me._Check_10.Name = "_Check_10"
        Me._Check_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_10.Size = New System.Drawing.Size(13, 13)
        Me._Check_10.TabIndex = 119
        Me._Check_10.UseVisualStyleBackColor = False
        Me._Check_10.Visible = False
        '
        '_Check_11
        '
        Me._Check_11.BackColor = System.Drawing.Color.White
        Me._Check_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_11, CType(11, Short))
        Me._Check_11.Location = New System.Drawing.Point(454, 0)
        Me._Check_11.Name = "_Check_11"
        Me._Check_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_11.Size = New System.Drawing.Size(13, 13)
        Me._Check_11.TabIndex = 120
        Me._Check_11.UseVisualStyleBackColor = False
        Me._Check_11.Visible = False
        '
        '_Check_12
        '
        Me._Check_12.BackColor = System.Drawing.Color.White
        Me._Check_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_12, CType(12, Short))
        Me._Check_12.Location = New System.Drawing.Point(471, 0)
        Me._Check_12.Name = "_Check_12"
        Me._Check_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_12.Size = New System.Drawing.Size(13, 13)
        Me._Check_12.TabIndex = 121
        Me._Check_12.UseVisualStyleBackColor = False
        Me._Check_12.Visible = False
        '
        '_Check_13
        '
        Me._Check_13.BackColor = System.Drawing.Color.White
        Me._Check_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_13, CType(13, Short))
        Me._Check_13.Location = New System.Drawing.Point(517, 0)
        Me._Check_13.Name = "_Check_13"
        Me._Check_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_13.Size = New System.Drawing.Size(13, 13)
        Me._Check_13.TabIndex = 122
        Me._Check_13.UseVisualStyleBackColor = False
        Me._Check_13.Visible = False
        '
        '_Check_14
        '
        Me._Check_14.BackColor = System.Drawing.Color.White
        Me._Check_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_14, CType(14, Short))
        Me._Check_14.Location = New System.Drawing.Point(559, 0)
        Me._Check_14.Name = "_Check_14"
        Me._Check_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_14.Size = New System.Drawing.Size(13, 13)
        Me._Check_14.TabIndex = 123
        Me._Check_14.UseVisualStyleBackColor = False
        Me._Check_14.Visible = False
        '
        '_Check_15
        '
        Me._Check_15.BackColor = System.Drawing.Color.White
        Me._Check_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_15, CType(15, Short))
        Me._Check_15.Location = New System.Drawing.Point(565, 0)
        Me._Check_15.Name = "_Check_15"
        Me._Check_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_15.Size = New System.Drawing.Size(13, 13)
        Me._Check_15.TabIndex = 124
        Me._Check_15.UseVisualStyleBackColor = False
        Me._Check_15.Visible = False
        '
        '_Check_16
        '
        Me._Check_16.BackColor = System.Drawing.Color.White
        Me._Check_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_16, CType(16, Short))
        Me._Check_16.Location = New System.Drawing.Point(579, 0)
        Me._Check_16.Name = "_Check_16"
        Me._Check_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_16.Size = New System.Drawing.Size(13, 13)
        Me._Check_16.TabIndex = 125
        Me._Check_16.UseVisualStyleBackColor = False
        Me._Check_16.Visible = False
        '
        '_Check_17
        '
        Me._Check_17.BackColor = System.Drawing.Color.White
        Me._Check_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_17, CType(17, Short))
        Me._Check_17.Location = New System.Drawing.Point(611, 0)
        Me._Check_17.Name = "_Check_17"
        Me._Check_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_17.Size = New System.Drawing.Size(13, 13)
        Me._Check_17.TabIndex = 126
        Me._Check_17.UseVisualStyleBackColor = False
        Me._Check_17.Visible = False
        '
        '_Check_18
        '
        Me._Check_18.BackColor = System.Drawing.Color.White
        Me._Check_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_18, CType(18, Short))
        Me._Check_18.Location = New System.Drawing.Point(624, 0)
        Me._Check_18.Name = "_Check_18"
        Me._Check_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_18.Size = New System.Drawing.Size(13, 13)
        Me._Check_18.TabIndex = 127
        Me._Check_18.UseVisualStyleBackColor = False
        Me._Check_18.Visible = False
        '
        '_Check_19
        '
        Me._Check_19.BackColor = System.Drawing.Color.White
        Me._Check_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_19, CType(19, Short))
        Me._Check_19.Location = New System.Drawing.Point(637, 0)
        Me._Check_19.Name = "_Check_19"
        Me._Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_19.Size = New System.Drawing.Size(13, 13)
        Me._Check_19.TabIndex = 128
        Me._Check_19.UseVisualStyleBackColor = False
        Me._Check_19.Visible = False
        '
        '_Check_20
        '
        Me._Check_20.BackColor = System.Drawing.Color.White
        Me._Check_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_20, CType(20, Short))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub
#End Region
End Class
