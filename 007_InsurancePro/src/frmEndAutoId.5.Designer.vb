Partial Class frmEndAutoId
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me._TextBox_10 = New System.Windows.Forms.TextBox
        Me._TextBox_9 = New System.Windows.Forms.TextBox
        Me._TextBox_8 = New System.Windows.Forms.TextBox
        Me._TextBox_5 = New System.Windows.Forms.TextBox
        Me._TextBox_4 = New System.Windows.Forms.TextBox
        Me._TextBox_3 = New System.Windows.Forms.TextBox
        Me._TextBox_2 = New System.Windows.Forms.TextBox
        Me._TextBox_1 = New System.Windows.Forms.TextBox
        Me._TextBox_6 = New System.Windows.Forms.TextBox
        Me._TextBox_7 = New System.Windows.Forms.TextBox
        Me.Frame = New System.Windows.Forms.Panel
        Me._TextBox_26 = New System.Windows.Forms.TextBox
        Me._TextBox_25 = New System.Windows.Forms.TextBox
        Me._TextBox_24 = New System.Windows.Forms.TextBox
        Me._TextBox_23 = New System.Windows.Forms.TextBox
        Me._TextBox_22 = New System.Windows.Forms.TextBox
        Me._TextBox_21 = New System.Windows.Forms.TextBox
        Me._TextBox_20 = New System.Windows.Forms.TextBox
        Me._TextBox_19 = New System.Windows.Forms.TextBox
        Me._TextBox_18 = New System.Windows.Forms.TextBox
        Me._TextBox_17 = New System.Windows.Forms.TextBox
        Me._TextBox_16 = New System.Windows.Forms.TextBox
        Me._TextBox_15 = New System.Windows.Forms.TextBox
        Me._TextBox_14 = New System.Windows.Forms.TextBox
        Me._TextBox_13 = New System.Windows.Forms.TextBox
        Me._TextBox_12 = New System.Windows.Forms.TextBox
        Me._TextBox_11 = New System.Windows.Forms.TextBox
        Me._TextBox_0 = New System.Windows.Forms.TextBox
        Me._lblText_0 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me._ctlLabel_9 = New System.Windows.Forms.Label
        Me._ctlLabel_8 = New System.Windows.Forms.Label
        Me._ctlLabel_7 = New System.Windows.Forms.Label
        Me._ctlLabel_6 = New System.Windows.Forms.Label
        Me._ctlLabel_5 = New System.Windows.Forms.Label
        Me._ctlLabel_4 = New System.Windows.Forms.Label
        Me._ctlLabel_3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me._ctlLabel_2 = New System.Windows.Forms.Label
        Me._ctlLabel_1 = New System.Windows.Forms.Label
        Me._ctlLabel_0 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me._ctlLabel_382 = New System.Windows.Forms.Label
        Me._ctlLabel_381 = New System.Windows.Forms.Label
        Me._ctlLabel_380 = New System.Windows.Forms.Label
        Me._ctlLabel_379 = New System.Windows.Forms.Label
        Me._ctlLabel_378 = New System.Windows.Forms.Label
        Me._ctlLabel_377 = New System.Windows.Forms.Label
        Me._ctlLabel_376 = New System.Windows.Forms.Label
        Me._ctlLabel_363 = New System.Windows.Forms.Label
        Me._ctlLabel_362 = New System.Windows.Forms.Label
        Me._ctlLabel_361 = New System.Windows.Forms.Label
        Me._ctlLabel_360 = New System.Windows.Forms.Label
        Me._ctlLabel_359 = New System.Windows.Forms.Label
        Me._ctlLabel_358 = New System.Windows.Forms.Label
        Me._ctlLabel_357 = New System.Windows.Forms.Label
        Me._ctlLabel_356 = New System.Windows.Forms.Label
        Me._ctlLabel_355 = New System.Windows.Forms.Label
        Me._ctlLabel_354 = New System.Windows.Forms.Label
        Me._ctlLabel_353 = New System.Windows.Forms.Label
        Me._ctlLabel_352 = New System.Windows.Forms.Label
        Me._ctlLabel_351 = New System.Windows.Forms.Label
        Me._ctlLabel_350 = New System.Windows.Forms.Label
        Me._ctlLabel_349 = New System.Windows.Forms.Label
        Me._ctlLabel_348 = New System.Windows.Forms.Label
        Me._ctlLabel_347 = New System.Windows.Forms.Label
        Me._ctlLabel_346 = New System.Windows.Forms.Label
        Me._ctlLabel_345 = New System.Windows.Forms.Label
        Me._ctlLabel_344 = New System.Windows.Forms.Label
        Me._ctlLabel_343 = New System.Windows.Forms.Label
        Me._ctlLabel_342 = New System.Windows.Forms.Label
        Me._ctlLabel_341 = New System.Windows.Forms.Label
        Me._ctlLabel_340 = New System.Windows.Forms.Label
        Me._ctlLabel_339 = New System.Windows.Forms.Label
        Me._ctlLabel_338 = New System.Windows.Forms.Label
        Me._ctlLabel_326 = New System.Windows.Forms.Label
        Me._ctlLabel_325 = New System.Windows.Forms.Label
        Me._ctlLabel_324 = New System.Windows.Forms.Label
        Me._ctlLabel_323 = New System.Windows.Forms.Label
        Me._ctlLabel_322 = New System.Windows.Forms.Label
        Me._ctlLabel_321 = New System.Windows.Forms.Label
        Me._ctlLabel_320 = New System.Windows.Forms.Label
        Me._ctlLabel_319 = New System.Windows.Forms.Label
        Me._ctlLabel_318 = New System.Windows.Forms.Label
        Me._ctlLabel_317 = New System.Windows.Forms.Label
        Me._ctlLabel_316 = New System.Windows.Forms.Label
        Me._ctlLabel_315 = New System.Windows.Forms.Label
        Me._ctlLabel_299 = New System.Windows.Forms.Label
        Me._ctlLabel_298 = New System.Windows.Forms.Label
        Me._ctlLabel_297 = New System.Windows.Forms.Label
        Me._ctlLabel_296 = New System.Windows.Forms.Label
        Me._ctlLabel_295 = New System.Windows.Forms.Label
        Me._ctlLabel_294 = New System.Windows.Forms.Label
        Me._ctlLabel_293 = New System.Windows.Forms.Label
        Me._ctlLabel_292 = New System.Windows.Forms.Label
        Me._ctlLabel_291 = New System.Windows.Forms.Label
        Me._ctlLabel_278 = New System.Windows.Forms.Label
        Me._ctlLabel_277 = New System.Windows.Forms.Label
        Me._ctlLabel_276 = New System.Windows.Forms.Label
        Me._ctlLabel_275 = New System.Windows.Forms.Label
        Me._ctlLabel_274 = New System.Windows.Forms.Label
        Me._ctlLabel_273 = New System.Windows.Forms.Label
        Me._ctlLabel_272 = New System.Windows.Forms.Label
        Me._ctlLabel_271 = New System.Windows.Forms.Label
        Me._ctlLabel_270 = New System.Windows.Forms.Label
        Me._ctlLabel_261 = New System.Windows.Forms.Label
        Me._ctlLabel_260 = New System.Windows.Forms.Label
        Me._ctlLabel_259 = New System.Windows.Forms.Label
        Me._ctlLabel_258 = New System.Windows.Forms.Label
        Me._ctlLabel_257 = New System.Windows.Forms.Label
        Me._ctlLabel_256 = New System.Windows.Forms.Label
        Me._ctlLabel_255 = New System.Windows.Forms.Label
        Me._ctlLabel_254 = New System.Windows.Forms.Label
        Me._ctlLabel_253 = New System.Windows.Forms.Label
        Me._ctlLabel_252 = New System.Windows.Forms.Label
        Me._ctlLabel_251 = New System.Windows.Forms.Label
        Me._ctlLabel_250 = New System.Windows.Forms.Label
        Me._ctlLabel_249 = New System.Windows.Forms.Label
        Me._ctlLabel_248 = New System.Windows.Forms.Label
        Me._ctlLabel_247 = New System.Windows.Forms.Label
        Me._ctlLabel_246 = New System.Windows.Forms.Label
        Me._ctlLabel_245 = New System.Windows.Forms.Label
        Me._ctlLabel_244 = New System.Windows.Forms.Label
        Me._ctlLabel_243 = New System.Windows.Forms.Label
        Me._ctlLabel_232 = New System.Windows.Forms.Label
        Me._ctlLabel_231 = New System.Windows.Forms.Label
        Me._ctlLabel_230 = New System.Windows.Forms.Label
        Me._ctlLabel_229 = New System.Windows.Forms.Label
        Me._ctlLabel_228 = New System.Windows.Forms.Label
        Me._ctlLabel_227 = New System.Windows.Forms.Label
        Me._ctlLabel_226 = New System.Windows.Forms.Label
        Me._ctlLabel_212 = New System.Windows.Forms.Label
        Me._ctlLabel_211 = New System.Windows.Forms.Label
        Me._ctlLabel_210 = New System.Windows.Forms.Label
        Me._ctlLabel_209 = New System.Windows.Forms.Label
        Me._ctlLabel_208 = New System.Windows.Forms.Label
        Me._ctlLabel_207 = New System.Windows.Forms.Label
        Me._ctlLabel_206 = New System.Windows.Forms.Label
        Me._ctlLabel_205 = New System.Windows.Forms.Label
        Me._ctlLabel_204 = New System.Windows.Forms.Label
        Me._ctlLabel_203 = New System.Windows.Forms.Label
        Me._ctlLabel_202 = New System.Windows.Forms.Label
        Me._ctlLabel_201 = New System.Windows.Forms.Label
        Me._ctlLabel_200 = New System.Windows.Forms.Label
        Me._ctlLabel_185 = New System.Windows.Forms.Label
        Me._ctlLabel_184 = New System.Windows.Forms.Label
        Me._ctlLabel_183 = New System.Windows.Forms.Label
        Me._ctlLabel_182 = New System.Windows.Forms.Label
        Me._ctlLabel_181 = New System.Windows.Forms.Label
        Me._ctlLabel_180 = New System.Windows.Forms.Label
        Me._ctlLabel_179 = New System.Windows.Forms.Label
        Me._ctlLabel_178 = New System.Windows.Forms.Label
        Me._ctlLabel_177 = New System.Windows.Forms.Label
        Me._ctlLabel_169 = New System.Windows.Forms.Label
        Me._ctlLabel_168 = New System.Windows.Forms.Label
        Me._ctlLabel_167 = New System.Windows.Forms.Label
        Me._ctlLabel_166 = New System.Windows.Forms.Label
        Me._ctlLabel_165 = New System.Windows.Forms.Label
        Me._ctlLabel_164 = New System.Windows.Forms.Label
        Me._ctlLabel_163 = New System.Windows.Forms.Label
        Me._ctlLabel_162 = New System.Windows.Forms.Label
        Me._ctlLabel_161 = New System.Windows.Forms.Label
        Me._ctlLabel_160 = New System.Windows.Forms.Label
        Me._ctlLabel_159 = New System.Windows.Forms.Label
        Me._ctlLabel_158 = New System.Windows.Forms.Label
        Me._ctlLabel_157 = New System.Windows.Forms.Label
        Me._ctlLabel_156 = New System.Windows.Forms.Label
        Me._ctlLabel_150 = New System.Windows.Forms.Label
        Me._ctlLabel_149 = New System.Windows.Forms.Label
        Me._ctlLabel_148 = New System.Windows.Forms.Label
        Me._ctlLabel_147 = New System.Windows.Forms.Label
        Me._ctlLabel_146 = New System.Windows.Forms.Label
        Me._ctlLabel_145 = New System.Windows.Forms.Label
        Me._ctlLabel_140 = New System.Windows.Forms.Label
        Me._ctlLabel_139 = New System.Windows.Forms.Label
        Me._ctlLabel_128 = New System.Windows.Forms.Label
        Me._ctlLabel_127 = New System.Windows.Forms.Label
        Me._ctlLabel_126 = New System.Windows.Forms.Label
        Me._ctlLabel_125 = New System.Windows.Forms.Label
        Me._ctlLabel_124 = New System.Windows.Forms.Label
        Me._ctlLabel_123 = New System.Windows.Forms.Label
        Me._ctlLabel_122 = New System.Windows.Forms.Label
        Me._ctlLabel_121 = New System.Windows.Forms.Label
        Me._ctlLabel_120 = New System.Windows.Forms.Label
        Me._ctlLabel_107 = New System.Windows.Forms.Label
        Me._ctlLabel_106 = New System.Windows.Forms.Label
        Me._ctlLabel_105 = New System.Windows.Forms.Label
        Me._ctlLabel_104 = New System.Windows.Forms.Label
        Me._ctlLabel_103 = New System.Windows.Forms.Label
        Me._ctlLabel_102 = New System.Windows.Forms.Label
        Me._ctlLabel_101 = New System.Windows.Forms.Label
        Me._ctlLabel_100 = New System.Windows.Forms.Label
        Me._ctlLabel_99 = New System.Windows.Forms.Label
        Me._ctlLabel_98 = New System.Windows.Forms.Label
        Me._ctlLabel_97 = New System.Windows.Forms.Label
        Me._ctlLabel_92 = New System.Windows.Forms.Label
        Me._ctlLabel_91 = New System.Windows.Forms.Label
        Me._ctlLabel_90 = New System.Windows.Forms.Label
        Me._ctlLabel_89 = New System.Windows.Forms.Label
        Me._ctlLabel_84 = New System.Windows.Forms.Label
        Me._ctlLabel_83 = New System.Windows.Forms.Label
        Me._ctlLabel_82 = New System.Windows.Forms.Label
        Me._ctlLabel_81 = New System.Windows.Forms.Label
        Me._ctlLabel_80 = New System.Windows.Forms.Label
        Me._ctlLabel_79 = New System.Windows.Forms.Label
        Me._ctlLabel_78 = New System.Windows.Forms.Label
        Me._ctlLabel_77 = New System.Windows.Forms.Label
        Me._ctlLabel_76 = New System.Windows.Forms.Label
        Me._ctlLabel_75 = New System.Windows.Forms.Label
        Me._ctlLabel_74 = New System.Windows.Forms.Label
        Me._ctlLabel_73 = New System.Windows.Forms.Label
        Me._ctlLabel_72 = New System.Windows.Forms.Label
        Me._ctlLabel_71 = New System.Windows.Forms.Label
        Me._ctlLabel_70 = New System.Windows.Forms.Label
        Me._ctlLabel_69 = New System.Windows.Forms.Label
        Me._ctlLabel_68 = New System.Windows.Forms.Label
        Me._ctlLabel_67 = New System.Windows.Forms.Label
        Me._ctlLabel_66 = New System.Windows.Forms.Label
        Me._ctlLabel_65 = New System.Windows.Forms.Label
        Me._ctlLabel_64 = New System.Windows.Forms.Label
        Me._ctlLabel_63 = New System.Windows.Forms.Label
        Me._ctlLabel_62 = New System.Windows.Forms.Label
        Me._ctlLabel_61 = New System.Windows.Forms.Label
        Me._ctlLabel_60 = New System.Windows.Forms.Label
        Me._ctlLabel_59 = New System.Windows.Forms.Label
        Me._ctlLabel_58 = New System.Windows.Forms.Label
        Me._ctlLabel_57 = New System.Windows.Forms.Label
        Me._ctlLabel_56 = New System.Windows.Forms.Label
        Me._ctlLabel_55 = New System.Windows.Forms.Label
        Me._ctlLabel_54 = New System.Windows.Forms.Label
        Me._ctlLabel_53 = New System.Windows.Forms.Label
        Me._ctlLabel_52 = New System.Windows.Forms.Label
        Me._ctlLabel_51 = New System.Windows.Forms.Label
        Me._ctlLabel_50 = New System.Windows.Forms.Label
        Me._ctlLabel_49 = New System.Windows.Forms.Label
        Me._ctlLabel_48 = New System.Windows.Forms.Label
        Me._ctlLabel_47 = New System.Windows.Forms.Label
        Me._ctlLabel_46 = New System.Windows.Forms.Label
        Me._ctlLabel_45 = New System.Windows.Forms.Label
        Me._ctlLabel_44 = New System.Windows.Forms.Label
        Me._ctlLabel_43 = New System.Windows.Forms.Label
        Me._ctlLabel_42 = New System.Windows.Forms.Label
        Me._ctlLabel_41 = New System.Windows.Forms.Label
        Me._ctlLabel_40 = New System.Windows.Forms.Label
        Me._ctlLabel_39 = New System.Windows.Forms.Label
        Me._ctlLabel_38 = New System.Windows.Forms.Label
        Me._ctlLabel_37 = New System.Windows.Forms.Label
        Me._ctlLabel_36 = New System.Windows.Forms.Label
        Me._ctlLabel_35 = New System.Windows.Forms.Label
        Me._ctlLabel_34 = New System.Windows.Forms.Label
        Me._Label3_15 = New System.Windows.Forms.Label
        Me._Label3_14 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me._Label3_13 = New System.Windows.Forms.Label
        Me._Label3_7 = New System.Windows.Forms.Label
        Me._Label3_6 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label3_12 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._Label3_11 = New System.Windows.Forms.Label
        Me._Label3_10 = New System.Windows.Forms.Label
        Me._Label3_9 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me.Shape2 = New System.Windows.Forms.Label
        Me._Label3_8 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me._lblAgency_8 = New System.Windows.Forms.Label
        Me._lblAgency_6 = New System.Windows.Forms.Label
        Me._lblAgency_5 = New System.Windows.Forms.Label
        Me._lblAgency_4 = New System.Windows.Forms.Label
        Me._lblAgency_3 = New System.Windows.Forms.Label
        Me._lblAgency_2 = New System.Windows.Forms.Label
        Me.Label = New System.Windows.Forms.Label
        Me._lblAgency_1 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label3_5 = New System.Windows.Forms.Label
        Me.Shape1 = New System.Windows.Forms.Label
        Me.Shape3 = New System.Windows.Forms.Label
        Me.Shape4 = New System.Windows.Forms.Label
        Me.Shape5 = New System.Windows.Forms.Label
        Me._Check_0 = New System.Windows.Forms.CheckBox
        Me._Label3_16 = New System.Windows.Forms.Label
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.ctlLabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblAgency = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.lblText = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(components)
        Me.Frame.SuspendLayout()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_TextBox_10
        '
        Me._TextBox_10.AcceptsReturn = True
        Me._TextBox_10.BackColor = System.Drawing.Color.White
        Me._TextBox_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_10, CType(10, Short))
        Me._TextBox_10.Location = New System.Drawing.Point(136, 325)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(125, 15)
        Me._TextBox_10.TabIndex = 11
        '
        '_TextBox_9
        '
        Me._TextBox_9.AcceptsReturn = True
        Me._TextBox_9.BackColor = System.Drawing.Color.White
        Me._TextBox_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_9, CType(9, Short))
        Me._TextBox_9.Location = New System.Drawing.Point(136, 301)
        Me._TextBox_9.MaxLength = 0
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(125, 15)
        Me._TextBox_9.TabIndex = 10
        '
        '_TextBox_8
        '
        Me._TextBox_8.AcceptsReturn = True
        Me._TextBox_8.BackColor = System.Drawing.Color.White
        Me._TextBox_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_8, CType(8, Short))
        Me._TextBox_8.Location = New System.Drawing.Point(136, 271)
        Me._TextBox_8.MaxLength = 0
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_8.Size = New System.Drawing.Size(170, 19)
        Me._TextBox_8.TabIndex = 9
        '
        '_TextBox_5
        '
        Me._TextBox_5.AcceptsReturn = True
        Me._TextBox_5.BackColor = System.Drawing.Color.White
        Me._TextBox_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_5, CType(5, Short))
        Me._TextBox_5.Location = New System.Drawing.Point(340, 103)
        Me._TextBox_5.MaxLength = 0
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(282, 15)
        Me._TextBox_5.TabIndex = 4
        '
        '_TextBox_4
        '
        Me._TextBox_4.AcceptsReturn = True
        Me._TextBox_4.BackColor = System.Drawing.Color.White
        Me._TextBox_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_4, CType(4, Short))
        Me._TextBox_4.Location = New System.Drawing.Point(91, 121)
        Me._TextBox_4.MaxLength = 0
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(216, 15)
        Me._TextBox_4.TabIndex = 2
        '
        '_TextBox_3
        '
        Me._TextBox_3.AcceptsReturn = True
        Me._TextBox_3.BackColor = System.Drawing.Color.White
        Me._TextBox_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_3, CType(3, Short))
        Me._TextBox_3.Location = New System.Drawing.Point(91, 139)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(216, 15)
        Me._TextBox_3.TabIndex = 3
        '
        '_TextBox_2
        '
        Me._TextBox_2.AcceptsReturn = True
        Me._TextBox_2.BackColor = System.Drawing.Color.White
        Me._TextBox_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_2, CType(2, Short))
        Me._TextBox_2.Location = New System.Drawing.Point(91, 103)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(216, 15)
        Me._TextBox_2.TabIndex = 1
        '
        '_TextBox_1
        '
        Me._TextBox_1.AcceptsReturn = True
        Me._TextBox_1.BackColor = System.Drawing.Color.White
        Me._TextBox_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_1, CType(1, Short))
        Me._TextBox_1.Location = New System.Drawing.Point(34, 229)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(281, 15)
        Me._TextBox_1.TabIndex = 8
        '
        '_TextBox_6
        '
        Me._TextBox_6.AcceptsReturn = True
        Me._TextBox_6.BackColor = System.Drawing.Color.White
        Me._TextBox_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_6, CType(6, Short))
        Me._TextBox_6.Location = New System.Drawing.Point(340, 121)
        Me._TextBox_6.MaxLength = 0
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(282, 15)
        Me._TextBox_6.TabIndex = 5
        '
        '_TextBox_7
        '
        Me._TextBox_7.AcceptsReturn = True
        Me._TextBox_7.BackColor = System.Drawing.Color.White
        Me._TextBox_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_7, CType(7, Short))
        Me._TextBox_7.Location = New System.Drawing.Point(340, 139)
        Me._TextBox_7.MaxLength = 0
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(282, 15)
        Me._TextBox_7.TabIndex = 6
        '
        'Frame
        '
        Me.Frame.AutoScroll = True
        Me.Frame.BackColor = System.Drawing.Color.White
        Me.Frame.Controls.Add(Me._TextBox_7)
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
        Me.Frame.Controls.Add(Me._TextBox_5)
        Me.Frame.Controls.Add(Me._TextBox_4)
        Me.Frame.Controls.Add(Me._TextBox_3)
        Me.Frame.Controls.Add(Me._TextBox_0)
        Me.Frame.Controls.Add(Me._TextBox_2)
        Me.Frame.Controls.Add(Me._TextBox_1)
        Me.Frame.Controls.Add(Me._TextBox_6)
        Me.Frame.Controls.Add(Me._lblText_0)
        Me.Frame.Controls.Add(Me.Label11)
        Me.Frame.Controls.Add(Me.Label10)
        Me.Frame.Controls.Add(Me.Label9)
        Me.Frame.Controls.Add(Me.Label8)
        Me.Frame.Controls.Add(Me.Label7)
        Me.Frame.Controls.Add(Me.Label6)
        Me.Frame.Controls.Add(Me.Label5)
        Me.Frame.Controls.Add(Me._ctlLabel_9)
        Me.Frame.Controls.Add(Me._ctlLabel_8)
        Me.Frame.Controls.Add(Me._ctlLabel_7)
        Me.Frame.Controls.Add(Me._ctlLabel_6)
        Me.Frame.Controls.Add(Me._ctlLabel_5)
        Me.Frame.Controls.Add(Me._ctlLabel_4)
        Me.Frame.Controls.Add(Me._ctlLabel_3)
        Me.Frame.Controls.Add(Me.Label4)
        Me.Frame.Controls.Add(Me._ctlLabel_2)
        Me.Frame.Controls.Add(Me._ctlLabel_1)
        Me.Frame.Controls.Add(Me._ctlLabel_0)
        Me.Frame.Controls.Add(Me.Line3)
        Me.Frame.Controls.Add(Me._ctlLabel_382)
        Me.Frame.Controls.Add(Me._ctlLabel_381)
        Me.Frame.Controls.Add(Me._ctlLabel_380)
        Me.Frame.Controls.Add(Me._ctlLabel_379)
        Me.Frame.Controls.Add(Me._ctlLabel_378)
        Me.Frame.Controls.Add(Me._ctlLabel_377)
        Me.Frame.Controls.Add(Me._ctlLabel_376)
        Me.Frame.Controls.Add(Me._ctlLabel_363)
        Me.Frame.Controls.Add(Me._ctlLabel_362)
        Me.Frame.Controls.Add(Me._ctlLabel_361)
        Me.Frame.Controls.Add(Me._ctlLabel_360)
        Me.Frame.Controls.Add(Me._ctlLabel_359)
        Me.Frame.Controls.Add(Me._ctlLabel_358)
        Me.Frame.Controls.Add(Me._ctlLabel_357)
        Me.Frame.Controls.Add(Me._ctlLabel_356)
        Me.Frame.Controls.Add(Me._ctlLabel_355)
        Me.Frame.Controls.Add(Me._ctlLabel_354)
        Me.Frame.Controls.Add(Me._ctlLabel_353)
        Me.Frame.Controls.Add(Me._ctlLabel_352)
        Me.Frame.Controls.Add(Me._ctlLabel_351)
        Me.Frame.Controls.Add(Me._ctlLabel_350)
        Me.Frame.Controls.Add(Me._ctlLabel_349)
        Me.Frame.Controls.Add(Me._ctlLabel_348)
        Me.Frame.Controls.Add(Me._ctlLabel_347)
        Me.Frame.Controls.Add(Me._ctlLabel_346)
        Me.Frame.Controls.Add(Me._ctlLabel_345)
        Me.Frame.Controls.Add(Me._ctlLabel_344)
        Me.Frame.Controls.Add(Me._ctlLabel_343)
        Me.Frame.Controls.Add(Me._ctlLabel_342)
        Me.Frame.Controls.Add(Me._ctlLabel_341)
        Me.Frame.Controls.Add(Me._ctlLabel_340)
        Me.Frame.Controls.Add(Me._ctlLabel_339)
        Me.Frame.Controls.Add(Me._ctlLabel_338)
        Me.Frame.Controls.Add(Me._ctlLabel_326)
        Me.Frame.Controls.Add(Me._ctlLabel_325)
        Me.Frame.Controls.Add(Me._ctlLabel_324)
        Me.Frame.Controls.Add(Me._ctlLabel_323)
        Me.Frame.Controls.Add(Me._ctlLabel_322)
        Me.Frame.Controls.Add(Me._ctlLabel_321)
        Me.Frame.Controls.Add(Me._ctlLabel_320)
        Me.Frame.Controls.Add(Me._ctlLabel_319)
        Me.Frame.Controls.Add(Me._ctlLabel_318)
        Me.Frame.Controls.Add(Me._ctlLabel_317)
        Me.Frame.Controls.Add(Me._ctlLabel_316)
        Me.Frame.Controls.Add(Me._ctlLabel_315)
        Me.Frame.Controls.Add(Me._ctlLabel_299)
        Me.Frame.Controls.Add(Me._ctlLabel_298)
        Me.Frame.Controls.Add(Me._ctlLabel_297)
        Me.Frame.Controls.Add(Me._ctlLabel_296)
        Me.Frame.Controls.Add(Me._ctlLabel_295)
        Me.Frame.Controls.Add(Me._ctlLabel_294)
        Me.Frame.Controls.Add(Me._ctlLabel_293)
        Me.Frame.Controls.Add(Me._ctlLabel_292)
        Me.Frame.Controls.Add(Me._ctlLabel_291)
        Me.Frame.Controls.Add(Me._ctlLabel_278)
        Me.Frame.Controls.Add(Me._ctlLabel_277)
        Me.Frame.Controls.Add(Me._ctlLabel_276)
        Me.Frame.Controls.Add(Me._ctlLabel_275)
        Me.Frame.Controls.Add(Me._ctlLabel_274)
        Me.Frame.Controls.Add(Me._ctlLabel_273)
        Me.Frame.Controls.Add(Me._ctlLabel_272)
        Me.Frame.Controls.Add(Me._ctlLabel_271)
        Me.Frame.Controls.Add(Me._ctlLabel_270)
        Me.Frame.Controls.Add(Me._ctlLabel_261)
        Me.Frame.Controls.Add(Me._ctlLabel_260)
        Me.Frame.Controls.Add(Me._ctlLabel_259)
        Me.Frame.Controls.Add(Me._ctlLabel_258)
        Me.Frame.Controls.Add(Me._ctlLabel_257)
        Me.Frame.Controls.Add(Me._ctlLabel_256)
        Me.Frame.Controls.Add(Me._ctlLabel_255)
        Me.Frame.Controls.Add(Me._ctlLabel_254)
        Me.Frame.Controls.Add(Me._ctlLabel_253)
        Me.Frame.Controls.Add(Me._ctlLabel_252)
        Me.Frame.Controls.Add(Me._ctlLabel_251)
        Me.Frame.Controls.Add(Me._ctlLabel_250)
        Me.Frame.Controls.Add(Me._ctlLabel_249)
        Me.Frame.Controls.Add(Me._ctlLabel_248)
        Me.Frame.Controls.Add(Me._ctlLabel_247)
        Me.Frame.Controls.Add(Me._ctlLabel_246)
        Me.Frame.Controls.Add(Me._ctlLabel_245)
        Me.Frame.Controls.Add(Me._ctlLabel_244)
        Me.Frame.Controls.Add(Me._ctlLabel_243)
        Me.Frame.Controls.Add(Me._ctlLabel_232)
        Me.Frame.Controls.Add(Me._ctlLabel_231)
        Me.Frame.Controls.Add(Me._ctlLabel_230)
        Me.Frame.Controls.Add(Me._ctlLabel_229)
        Me.Frame.Controls.Add(Me._ctlLabel_228)
        Me.Frame.Controls.Add(Me._ctlLabel_227)
        Me.Frame.Controls.Add(Me._ctlLabel_226)
        Me.Frame.Controls.Add(Me._ctlLabel_212)
        Me.Frame.Controls.Add(Me._ctlLabel_211)
        Me.Frame.Controls.Add(Me._ctlLabel_210)
        Me.Frame.Controls.Add(Me._ctlLabel_209)
        Me.Frame.Controls.Add(Me._ctlLabel_208)
        Me.Frame.Controls.Add(Me._ctlLabel_207)
        Me.Frame.Controls.Add(Me._ctlLabel_206)
        Me.Frame.Controls.Add(Me._ctlLabel_205)
        Me.Frame.Controls.Add(Me._ctlLabel_204)
        Me.Frame.Controls.Add(Me._ctlLabel_203)
        Me.Frame.Controls.Add(Me._ctlLabel_202)
        Me.Frame.Controls.Add(Me._ctlLabel_201)
        Me.Frame.Controls.Add(Me._ctlLabel_200)
        Me.Frame.Controls.Add(Me._ctlLabel_185)
        Me.Frame.Controls.Add(Me._ctlLabel_184)
        Me.Frame.Controls.Add(Me._ctlLabel_183)
        Me.Frame.Controls.Add(Me._ctlLabel_182)
        Me.Frame.Controls.Add(Me._ctlLabel_181)
        Me.Frame.Controls.Add(Me._ctlLabel_180)
        Me.Frame.Controls.Add(Me._ctlLabel_179)
        Me.Frame.Controls.Add(Me._ctlLabel_178)
        Me.Frame.Controls.Add(Me._ctlLabel_177)
        Me.Frame.Controls.Add(Me._ctlLabel_169)
        Me.Frame.Controls.Add(Me._ctlLabel_168)
        Me.Frame.Controls.Add(Me._ctlLabel_167)
        Me.Frame.Controls.Add(Me._ctlLabel_166)
        Me.Frame.Controls.Add(Me._ctlLabel_165)
        Me.Frame.Controls.Add(Me._ctlLabel_164)
        Me.Frame.Controls.Add(Me._ctlLabel_163)
        Me.Frame.Controls.Add(Me._ctlLabel_162)
        Me.Frame.Controls.Add(Me._ctlLabel_161)
        Me.Frame.Controls.Add(Me._ctlLabel_160)
        Me.Frame.Controls.Add(Me._ctlLabel_159)
        Me.Frame.Controls.Add(Me._ctlLabel_158)
        Me.Frame.Controls.Add(Me._ctlLabel_157)
        Me.Frame.Controls.Add(Me._ctlLabel_156)
        Me.Frame.Controls.Add(Me._ctlLabel_150)
        Me.Frame.Controls.Add(Me._ctlLabel_149)
        Me.Frame.Controls.Add(Me._ctlLabel_148)
        Me.Frame.Controls.Add(Me._ctlLabel_147)
        Me.Frame.Controls.Add(Me._ctlLabel_146)
        Me.Frame.Controls.Add(Me._ctlLabel_145)
        Me.Frame.Controls.Add(Me._ctlLabel_140)
        Me.Frame.Controls.Add(Me._ctlLabel_139)
        Me.Frame.Controls.Add(Me._ctlLabel_128)
        Me.Frame.Controls.Add(Me._ctlLabel_127)
        Me.Frame.Controls.Add(Me._ctlLabel_126)
        Me.Frame.Controls.Add(Me._ctlLabel_125)
        Me.Frame.Controls.Add(Me._ctlLabel_124)
        Me.Frame.Controls.Add(Me._ctlLabel_123)
        Me.Frame.Controls.Add(Me._ctlLabel_122)
        Me.Frame.Controls.Add(Me._ctlLabel_121)
        Me.Frame.Controls.Add(Me._ctlLabel_120)
        Me.Frame.Controls.Add(Me._ctlLabel_107)
        Me.Frame.Controls.Add(Me._ctlLabel_106)
        Me.Frame.Controls.Add(Me._ctlLabel_105)
        Me.Frame.Controls.Add(Me._ctlLabel_104)
        Me.Frame.Controls.Add(Me._ctlLabel_103)
        Me.Frame.Controls.Add(Me._ctlLabel_102)
        Me.Frame.Controls.Add(Me._ctlLabel_101)
        Me.Frame.Controls.Add(Me._ctlLabel_100)
        Me.Frame.Controls.Add(Me._ctlLabel_99)
        Me.Frame.Controls.Add(Me._ctlLabel_98)
        Me.Frame.Controls.Add(Me._ctlLabel_97)
        Me.Frame.Controls.Add(Me._ctlLabel_92)
        Me.Frame.Controls.Add(Me._ctlLabel_91)
        Me.Frame.Controls.Add(Me._ctlLabel_90)
        Me.Frame.Controls.Add(Me._ctlLabel_89)
        Me.Frame.Controls.Add(Me._ctlLabel_84)
        Me.Frame.Controls.Add(Me._ctlLabel_83)
        Me.Frame.Controls.Add(Me._ctlLabel_82)
        Me.Frame.Controls.Add(Me._ctlLabel_81)
        Me.Frame.Controls.Add(Me._ctlLabel_80)
        Me.Frame.Controls.Add(Me._ctlLabel_79)
        Me.Frame.Controls.Add(Me._ctlLabel_78)
        Me.Frame.Controls.Add(Me._ctlLabel_77)
        Me.Frame.Controls.Add(Me._ctlLabel_76)
        Me.Frame.Controls.Add(Me._ctlLabel_75)
        Me.Frame.Controls.Add(Me._ctlLabel_74)
        Me.Frame.Controls.Add(Me._ctlLabel_73)
        Me.Frame.Controls.Add(Me._ctlLabel_72)
        Me.Frame.Controls.Add(Me._ctlLabel_71)
        Me.Frame.Controls.Add(Me._ctlLabel_70)
        Me.Frame.Controls.Add(Me._ctlLabel_69)
        Me.Frame.Controls.Add(Me._ctlLabel_68)
        Me.Frame.Controls.Add(Me._ctlLabel_67)
        Me.Frame.Controls.Add(Me._ctlLabel_66)
        Me.Frame.Controls.Add(Me._ctlLabel_65)
        Me.Frame.Controls.Add(Me._ctlLabel_64)
        Me.Frame.Controls.Add(Me._ctlLabel_63)
        Me.Frame.Controls.Add(Me._ctlLabel_62)
        Me.Frame.Controls.Add(Me._ctlLabel_61)
        Me.Frame.Controls.Add(Me._ctlLabel_60)
        Me.Frame.Controls.Add(Me._ctlLabel_59)
        Me.Frame.Controls.Add(Me._ctlLabel_58)
        Me.Frame.Controls.Add(Me._ctlLabel_57)
        Me.Frame.Controls.Add(Me._ctlLabel_56)
        Me.Frame.Controls.Add(Me._ctlLabel_55)
        Me.Frame.Controls.Add(Me._ctlLabel_54)
        Me.Frame.Controls.Add(Me._ctlLabel_53)
        Me.Frame.Controls.Add(Me._ctlLabel_52)
        Me.Frame.Controls.Add(Me._ctlLabel_51)
        Me.Frame.Controls.Add(Me._ctlLabel_50)
        Me.Frame.Controls.Add(Me._ctlLabel_49)
        Me.Frame.Controls.Add(Me._ctlLabel_48)
        Me.Frame.Controls.Add(Me._ctlLabel_47)
        Me.Frame.Controls.Add(Me._ctlLabel_46)
        Me.Frame.Controls.Add(Me._ctlLabel_45)
        Me.Frame.Controls.Add(Me._ctlLabel_44)
        Me.Frame.Controls.Add(Me._ctlLabel_43)
        Me.Frame.Controls.Add(Me._ctlLabel_42)
        Me.Frame.Controls.Add(Me._ctlLabel_41)
        Me.Frame.Controls.Add(Me._ctlLabel_40)
        Me.Frame.Controls.Add(Me._ctlLabel_39)
        Me.Frame.Controls.Add(Me._ctlLabel_38)
        Me.Frame.Controls.Add(Me._ctlLabel_37)
        Me.Frame.Controls.Add(Me._ctlLabel_36)
        Me.Frame.Controls.Add(Me._ctlLabel_35)
        Me.Frame.Controls.Add(Me._ctlLabel_34)
        Me.Frame.Controls.Add(Me._Label3_15)
        Me.Frame.Controls.Add(Me._Label3_14)
        Me.Frame.Controls.Add(Me.Line1)
        Me.Frame.Controls.Add(Me._Label3_13)
        Me.Frame.Controls.Add(Me._Label3_7)
        Me.Frame.Controls.Add(Me._Label3_6)
        Me.Frame.Controls.Add(Me._Label3_1)
        Me.Frame.Controls.Add(Me._Label3_12)
        Me.Frame.Controls.Add(Me._Label3_3)
        Me.Frame.Controls.Add(Me._Label3_11)
        Me.Frame.Controls.Add(Me._Label3_10)
        Me.Frame.Controls.Add(Me._Label3_9)
        Me.Frame.Controls.Add(Me._Label3_4)
        Me.Frame.Controls.Add(Me.Shape2)
        Me.Frame.Controls.Add(Me._Label3_8)
        Me.Frame.Controls.Add(Me.Line2)
        Me.Frame.Controls.Add(Me._Label2_4)
        Me.Frame.Controls.Add(Me.label1)
        Me.Frame.Controls.Add(Me._lblAgency_8)
        Me.Frame.Controls.Add(Me._lblAgency_6)
        Me.Frame.Controls.Add(Me._lblAgency_5)
        Me.Frame.Controls.Add(Me._lblAgency_4)
        Me.Frame.Controls.Add(Me._lblAgency_3)
        Me.Frame.Controls.Add(Me._lblAgency_2)
        Me.Frame.Controls.Add(Me.Label)
        Me.Frame.Controls.Add(Me._lblAgency_1)
        Me.Frame.Controls.Add(Me._Label3_0)
        Me.Frame.Controls.Add(Me._Label3_2)
        Me.Frame.Controls.Add(Me._Label3_5)
        Me.Frame.Controls.Add(Me.Shape1)
        Me.Frame.Controls.Add(Me.Shape3)
        Me.Frame.Controls.Add(Me.Shape4)
        Me.Frame.Controls.Add(Me.Shape5)
        Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.Location = New System.Drawing.Point(0, 24)
        Me.Frame.Name = "Frame"
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Size = New System.Drawing.Size(721, 978)
        Me.Frame.TabIndex = 0
        Me.Frame.Text = "Frame1"
        '
        '_TextBox_26
        '
        Me._TextBox_26.AcceptsReturn = True
        Me._TextBox_26.BackColor = System.Drawing.Color.White
        Me._TextBox_26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_26.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextBox.SetIndex(Me._TextBox_26, CType(26, Short))
        Me._TextBox_26.Location = New System.Drawing.Point(433, 502)
        Me._TextBox_26.MaxLength = 0
        Me._TextBox_26.Name = "_TextBox_26"
        Me._TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_26.Size = New System.Drawing.Size(181, 15)
        Me._TextBox_26.TabIndex = 26
        '
        '_TextBox_25
        '
        Me._TextBox_25.AcceptsReturn = True
        Me._TextBox_25.BackColor = System.Drawing.Color.White
        Me._TextBox_25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_25.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextBox.SetIndex(Me._TextBox_25, CType(25, Short))
        Me._TextBox_25.Location = New System.Drawing.Point(277, 502)
        Me._TextBox_25.MaxLength = 0
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_25.Size = New System.Drawing.Size(151, 15)
        Me._TextBox_25.TabIndex = 25
        '
        '_TextBox_24
        '
        Me._TextBox_24.AcceptsReturn = True
        Me._TextBox_24.BackColor = System.Drawing.Color.White
        Me._TextBox_24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_24.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextBox.SetIndex(Me._TextBox_24, CType(24, Short))
        Me._TextBox_24.Location = New System.Drawing.Point(55, 502)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_24.Size = New System.Drawing.Size(62, 15)
        Me._TextBox_24.TabIndex = 23
        '
        '_TextBox_23
        '
        Me._TextBox_23.AcceptsReturn = True
        Me._TextBox_23.BackColor = System.Drawing.Color.White
        Me._TextBox_23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_23.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextBox.SetIndex(Me._TextBox_23, CType(23, Short))
        Me._TextBox_23.Location = New System.Drawing.Point(121, 502)
        Me._TextBox_23.MaxLength = 0
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_23.Size = New System.Drawing.Size(151, 15)
        Me._TextBox_23.TabIndex = 24
        '
        '_TextBox_22
        '
        Me._TextBox_22.AcceptsReturn = True
        Me._TextBox_22.BackColor = System.Drawing.Color.White
        Me._TextBox_22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_22.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextBox.SetIndex(Me._TextBox_22, CType(22, Short))
        Me._TextBox_22.Location = New System.Drawing.Point(433, 475)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(181, 15)
        Me._TextBox_22.TabIndex = 22
        '
        '_TextBox_21
        '
        Me._TextBox_21.AcceptsReturn = True
        Me._TextBox_21.BackColor = System.Drawing.Color.White
        Me._TextBox_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_21.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextBox.SetIndex(Me._TextBox_21, CType(21, Short))
        Me._TextBox_21.Location = New System.Drawing.Point(277, 475)
        Me._TextBox_21.MaxLength = 0
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_21.Size = New System.Drawing.Size(151, 15)
        Me._TextBox_21.TabIndex = 21
        '
        '_TextBox_20
        '
        Me._TextBox_20.AcceptsReturn = True
        Me._TextBox_20.BackColor = System.Drawing.Color.White
        Me._TextBox_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_20.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextBox.SetIndex(Me._TextBox_20, CType(20, Short))
        Me._TextBox_20.Location = New System.Drawing.Point(55, 475)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(62, 15)
        Me._TextBox_20.TabIndex = 19
        '
        '_TextBox_19
        '
        Me._TextBox_19.AcceptsReturn = True
        Me._TextBox_19.BackColor = System.Drawing.Color.White
        Me._TextBox_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_19.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextBox.SetIndex(Me._TextBox_19, CType(19, Short))
        Me._TextBox_19.Location = New System.Drawing.Point(121, 475)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(151, 15)
        Me._TextBox_19.TabIndex = 20
        '
        '_TextBox_18
        '
        Me._TextBox_18.AcceptsReturn = True
        Me._TextBox_18.BackColor = System.Drawing.Color.White
        Me._TextBox_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_18.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextBox.SetIndex(Me._TextBox_18, CType(18, Short))
        Me._TextBox_18.Location = New System.Drawing.Point(433, 451)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(181, 15)
        Me._TextBox_18.TabIndex = 18
        '
        '_TextBox_17
        '
        Me._TextBox_17.AcceptsReturn = True
        Me._TextBox_17.BackColor = System.Drawing.Color.White
        Me._TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_17.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextBox.SetIndex(Me._TextBox_17, CType(17, Short))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region
End Class
