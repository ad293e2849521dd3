#Region "Imports"
Imports System.Windows.Forms
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Math
Imports System.Net.Mail
Imports System.Collections.Generic
#End Region

Partial Friend Class frmDwellingP2
	Inherits frmLegacyACORDForm
	
	
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
		
		'_ctlLabel_193
		Me._ctlLabel_193.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_193.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_193.TabIndex = 193
		'_ctlLabel_194
		Me._ctlLabel_194.AutoSize = True
		Me._ctlLabel_194.BackColor = System.Drawing.Color.White
		Me._ctlLabel_194.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_194.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_194.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_194, CType(194, Short))
		Me._ctlLabel_194.Location = New System.Drawing.Point(134, 88)
		Me._ctlLabel_194.Name = "_ctlLabel_194"
		Me._ctlLabel_194.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_194.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_194.TabIndex = 194
		'_ctlLabel_195
		Me._ctlLabel_195.AutoSize = True
		Me._ctlLabel_195.BackColor = System.Drawing.Color.White
		Me._ctlLabel_195.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_195.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_195.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_195, CType(195, Short))
		Me._ctlLabel_195.Location = New System.Drawing.Point(170, 88)
		Me._ctlLabel_195.Name = "_ctlLabel_195"
		Me._ctlLabel_195.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_195.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_195.TabIndex = 195
		'_ctlLabel_196
		Me._ctlLabel_196.AutoSize = True
		Me._ctlLabel_196.BackColor = System.Drawing.Color.White
		Me._ctlLabel_196.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_196.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_196.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_196, CType(196, Short))
		Me._ctlLabel_196.Location = New System.Drawing.Point(176, 88)
		Me._ctlLabel_196.Name = "_ctlLabel_196"
		Me._ctlLabel_196.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_196.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_196.TabIndex = 196
		'_ctlLabel_197
		Me._ctlLabel_197.AutoSize = True
		Me._ctlLabel_197.BackColor = System.Drawing.Color.White
		Me._ctlLabel_197.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_197.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_197.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_197, CType(197, Short))
		Me._ctlLabel_197.Location = New System.Drawing.Point(228, 88)
		Me._ctlLabel_197.Name = "_ctlLabel_197"
		Me._ctlLabel_197.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_197.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_197.TabIndex = 197
		'_ctlLabel_198
		Me._ctlLabel_198.AutoSize = True
		Me._ctlLabel_198.BackColor = System.Drawing.Color.White
		Me._ctlLabel_198.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_198.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_198.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_198, CType(198, Short))
		Me._ctlLabel_198.Location = New System.Drawing.Point(245, 88)
		Me._ctlLabel_198.Name = "_ctlLabel_198"
		Me._ctlLabel_198.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_198.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_198.TabIndex = 198
		'_ctlLabel_199
		Me._ctlLabel_199.AutoSize = True
		Me._ctlLabel_199.BackColor = System.Drawing.Color.White
		Me._ctlLabel_199.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_199.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_199.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_199, CType(199, Short))
		Me._ctlLabel_199.Location = New System.Drawing.Point(282, 88)
		Me._ctlLabel_199.Name = "_ctlLabel_199"
		Me._ctlLabel_199.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_199.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_199.TabIndex = 199
		'_ctlLabel_200
		Me._ctlLabel_200.AutoSize = True
		Me._ctlLabel_200.BackColor = System.Drawing.Color.White
		Me._ctlLabel_200.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_200.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_200.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_200, CType(200, Short))
		Me._ctlLabel_200.Location = New System.Drawing.Point(395, 88)
		Me._ctlLabel_200.Name = "_ctlLabel_200"
		Me._ctlLabel_200.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_200.Size = New System.Drawing.Size(80, 13)
		Me._ctlLabel_200.TabIndex = 200
		Me._ctlLabel_200.Text = "RENTERS AND"
		'_ctlLabel_201
		Me._ctlLabel_201.AutoSize = True
		Me._ctlLabel_201.BackColor = System.Drawing.Color.White
		Me._ctlLabel_201.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_201.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_201.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_201, CType(201, Short))
		Me._ctlLabel_201.Location = New System.Drawing.Point(440, 88)
		Me._ctlLabel_201.Name = "_ctlLabel_201"
		Me._ctlLabel_201.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_201.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_201.TabIndex = 201
		'_ctlLabel_202
		Me._ctlLabel_202.AutoSize = True
		Me._ctlLabel_202.BackColor = System.Drawing.Color.White
		Me._ctlLabel_202.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_202.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_202.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_202, CType(202, Short))
		Me._ctlLabel_202.Location = New System.Drawing.Point(481, 88)
		Me._ctlLabel_202.Name = "_ctlLabel_202"
		Me._ctlLabel_202.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_202.Size = New System.Drawing.Size(246, 13)
		Me._ctlLabel_202.TabIndex = 202
		Me._ctlLabel_202.Text = "15 . IS THERE A MANAGER ON THE PREMISES?"
		'_ctlLabel_203
		Me._ctlLabel_203.AutoSize = True
		Me._ctlLabel_203.BackColor = System.Drawing.Color.White
		Me._ctlLabel_203.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_203.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_203.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_203, CType(203, Short))
		Me._ctlLabel_203.Location = New System.Drawing.Point(493, 88)
		Me._ctlLabel_203.Name = "_ctlLabel_203"
		Me._ctlLabel_203.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_203.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_203.TabIndex = 203
		'_ctlLabel_204
		Me._ctlLabel_204.AutoSize = True
		Me._ctlLabel_204.BackColor = System.Drawing.Color.White
		Me._ctlLabel_204.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_204.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_204.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_204, CType(204, Short))
		Me._ctlLabel_204.Location = New System.Drawing.Point(501, 88)
		Me._ctlLabel_204.Name = "_ctlLabel_204"
		Me._ctlLabel_204.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_204.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_204.TabIndex = 204
		'_ctlLabel_205
		Me._ctlLabel_205.AutoSize = True
		Me._ctlLabel_205.BackColor = System.Drawing.Color.White
		Me._ctlLabel_205.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_205.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_205.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_205, CType(205, Short))
		Me._ctlLabel_205.Location = New System.Drawing.Point(512, 88)
		Me._ctlLabel_205.Name = "_ctlLabel_205"
		Me._ctlLabel_205.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_205.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_205.TabIndex = 205
		'_ctlLabel_206
		Me._ctlLabel_206.AutoSize = True
		Me._ctlLabel_206.BackColor = System.Drawing.Color.White
		Me._ctlLabel_206.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_206.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_206.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_206, CType(206, Short))
		Me._ctlLabel_206.Location = New System.Drawing.Point(546, 88)
		Me._ctlLabel_206.Name = "_ctlLabel_206"
		Me._ctlLabel_206.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_206.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_206.TabIndex = 206
		'_ctlLabel_207
		Me._ctlLabel_207.AutoSize = True
		Me._ctlLabel_207.BackColor = System.Drawing.Color.White
		Me._ctlLabel_207.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_207.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_207.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_207, CType(207, Short))
		Me._ctlLabel_207.Location = New System.Drawing.Point(556, 88)
		Me._ctlLabel_207.Name = "_ctlLabel_207"
		Me._ctlLabel_207.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_207.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_207.TabIndex = 207
		'_ctlLabel_208
		Me._ctlLabel_208.AutoSize = True
		Me._ctlLabel_208.BackColor = System.Drawing.Color.White
		Me._ctlLabel_208.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_208.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_208.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_208, CType(208, Short))
		Me._ctlLabel_208.Location = New System.Drawing.Point(607, 88)
		Me._ctlLabel_208.Name = "_ctlLabel_208"
		Me._ctlLabel_208.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_208.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_208.TabIndex = 208
		'_ctlLabel_209
		Me._ctlLabel_209.AutoSize = True
		Me._ctlLabel_209.BackColor = System.Drawing.Color.White
		Me._ctlLabel_209.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_209.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_209.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_209, CType(209, Short))
		Me._ctlLabel_209.Location = New System.Drawing.Point(625, 88)
		Me._ctlLabel_209.Name = "_ctlLabel_209"
		Me._ctlLabel_209.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_209.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_209.TabIndex = 209
		'_ctlLabel_210
		Me._ctlLabel_210.AutoSize = True
		Me._ctlLabel_210.BackColor = System.Drawing.Color.White
		Me._ctlLabel_210.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_210.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_210.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_210, CType(210, Short))
		Me._ctlLabel_210.Location = New System.Drawing.Point(647, 88)
		Me._ctlLabel_210.Name = "_ctlLabel_210"
		Me._ctlLabel_210.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_210.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_210.TabIndex = 210
		'_ctlLabel_211
		Me._ctlLabel_211.AutoSize = True
		Me._ctlLabel_211.BackColor = System.Drawing.Color.White
		Me._ctlLabel_211.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_211.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_211.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_211, CType(211, Short))
		Me._ctlLabel_211.Location = New System.Drawing.Point(693, 88)
		Me._ctlLabel_211.Name = "_ctlLabel_211"
		Me._ctlLabel_211.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_211.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_211.TabIndex = 211
		'_ctlLabel_212
		Me._ctlLabel_212.AutoSize = True
		Me._ctlLabel_212.BackColor = System.Drawing.Color.White
		Me._ctlLabel_212.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_212.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_212.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_212, CType(212, Short))
		Me._ctlLabel_212.Location = New System.Drawing.Point(395, 98)
		Me._ctlLabel_212.Name = "_ctlLabel_212"
		Me._ctlLabel_212.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_212.Size = New System.Drawing.Size(88, 13)
		Me._ctlLabel_212.TabIndex = 212
		Me._ctlLabel_212.Text = "CONDOS ONLY :"
		'_ctlLabel_213
		Me._ctlLabel_213.AutoSize = True
		Me._ctlLabel_213.BackColor = System.Drawing.Color.White
		Me._ctlLabel_213.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_213.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_213.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_213, CType(213, Short))
		Me._ctlLabel_213.Location = New System.Drawing.Point(440, 98)
		Me._ctlLabel_213.Name = "_ctlLabel_213"
		Me._ctlLabel_213.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_213.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_213.TabIndex = 213
		'_ctlLabel_214
		Me._ctlLabel_214.AutoSize = True
		Me._ctlLabel_214.BackColor = System.Drawing.Color.White
		Me._ctlLabel_214.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_214.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_214.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_214, CType(214, Short))
		Me._ctlLabel_214.Location = New System.Drawing.Point(466, 98)
		Me._ctlLabel_214.Name = "_ctlLabel_214"
		Me._ctlLabel_214.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_214.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_214.TabIndex = 214
		'_ctlLabel_215
		Me._ctlLabel_215.AutoSize = True
		Me._ctlLabel_215.BackColor = System.Drawing.Color.White
		Me._ctlLabel_215.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_215.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_215.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_215, CType(215, Short))
		Me._ctlLabel_215.Location = New System.Drawing.Point(7, 104)
		Me._ctlLabel_215.Name = "_ctlLabel_215"
		Me._ctlLabel_215.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_215.Size = New System.Drawing.Size(333, 13)
		Me._ctlLabel_215.TabIndex = 215
		Me._ctlLabel_215.Text = "5. ANY OTHER INSURANCE WITH THIS COMPANY? (List policy No.)"
		'_ctlLabel_216
		Me._ctlLabel_216.AutoSize = True
		Me._ctlLabel_216.BackColor = System.Drawing.Color.White
		Me._ctlLabel_216.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_216.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_216.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_216, CType(216, Short))
		Me._ctlLabel_216.Location = New System.Drawing.Point(13, 104)
		Me._ctlLabel_216.Name = "_ctlLabel_216"
		Me._ctlLabel_216.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_216.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_216.TabIndex = 216
		'_ctlLabel_217
		Me._ctlLabel_217.AutoSize = True
		Me._ctlLabel_217.BackColor = System.Drawing.Color.White
		Me._ctlLabel_217.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_217.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_217.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_217, CType(217, Short))
		Me._ctlLabel_217.Location = New System.Drawing.Point(19, 104)
		Me._ctlLabel_217.Name = "_ctlLabel_217"
		Me._ctlLabel_217.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_217.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_217.TabIndex = 217
		'_ctlLabel_218
		Me._ctlLabel_218.AutoSize = True
		Me._ctlLabel_218.BackColor = System.Drawing.Color.White
		Me._ctlLabel_218.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_218.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_218.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_218, CType(218, Short))
		Me._ctlLabel_218.Location = New System.Drawing.Point(43, 104)
		Me._ctlLabel_218.Name = "_ctlLabel_218"
		Me._ctlLabel_218.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_218.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_218.TabIndex = 218
		'_ctlLabel_219
		Me._ctlLabel_219.AutoSize = True
		Me._ctlLabel_219.BackColor = System.Drawing.Color.White
		Me._ctlLabel_219.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_219.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_219.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_219, CType(219, Short))
		Me._ctlLabel_219.Location = New System.Drawing.Point(79, 104)
		Me._ctlLabel_219.Name = "_ctlLabel_219"
		Me._ctlLabel_219.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_219.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_219.TabIndex = 219
		'_ctlLabel_220
		Me._ctlLabel_220.AutoSize = True
		Me._ctlLabel_220.BackColor = System.Drawing.Color.White
		Me._ctlLabel_220.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_220.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_220.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_220, CType(220, Short))
		Me._ctlLabel_220.Location = New System.Drawing.Point(137, 104)
		Me._ctlLabel_220.Name = "_ctlLabel_220"
		Me._ctlLabel_220.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_220.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_220.TabIndex = 220
		'_ctlLabel_221
		Me._ctlLabel_221.AutoSize = True
		Me._ctlLabel_221.BackColor = System.Drawing.Color.White
		Me._ctlLabel_221.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_221.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_221.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_221, CType(221, Short))
		Me._ctlLabel_221.Location = New System.Drawing.Point(165, 104)
		Me._ctlLabel_221.Name = "_ctlLabel_221"
		Me._ctlLabel_221.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_221.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_221.TabIndex = 221
		'_ctlLabel_222
		Me._ctlLabel_222.AutoSize = True
		Me._ctlLabel_222.BackColor = System.Drawing.Color.White
		Me._ctlLabel_222.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_222.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_222.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_222, CType(222, Short))
		Me._ctlLabel_222.Location = New System.Drawing.Point(190, 104)
		Me._ctlLabel_222.Name = "_ctlLabel_222"
		Me._ctlLabel_222.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_222.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_222.TabIndex = 222
		'_ctlLabel_223
		Me._ctlLabel_223.AutoSize = True
		Me._ctlLabel_223.BackColor = System.Drawing.Color.White
		Me._ctlLabel_223.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_223.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_223.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_223, CType(223, Short))
		Me._ctlLabel_223.Location = New System.Drawing.Point(240, 104)
		Me._ctlLabel_223.Name = "_ctlLabel_223"
		Me._ctlLabel_223.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_223.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_223.TabIndex = 223
		'_ctlLabel_224
		Me._ctlLabel_224.AutoSize = True
		Me._ctlLabel_224.BackColor = System.Drawing.Color.White
		Me._ctlLabel_224.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_224.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_224.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_224, CType(224, Short))
		Me._ctlLabel_224.Location = New System.Drawing.Point(248, 104)
		Me._ctlLabel_224.Name = "_ctlLabel_224"
		Me._ctlLabel_224.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_224.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_224.TabIndex = 224
		'_ctlLabel_225
		Me._ctlLabel_225.AutoSize = True
		Me._ctlLabel_225.BackColor = System.Drawing.Color.White
		Me._ctlLabel_225.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_225.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_225.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_225, CType(225, Short))
		Me._ctlLabel_225.Location = New System.Drawing.Point(251, 104)
		Me._ctlLabel_225.Name = "_ctlLabel_225"
		Me._ctlLabel_225.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_225.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_225.TabIndex = 225
		'_ctlLabel_226
		Me._ctlLabel_226.AutoSize = True
		Me._ctlLabel_226.BackColor = System.Drawing.Color.White
		Me._ctlLabel_226.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_226.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_226.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_226, CType(226, Short))
		Me._ctlLabel_226.Location = New System.Drawing.Point(270, 104)
		Me._ctlLabel_226.Name = "_ctlLabel_226"
		Me._ctlLabel_226.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_226.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_226.TabIndex = 226
		'_ctlLabel_227
		Me._ctlLabel_227.AutoSize = True
		Me._ctlLabel_227.BackColor = System.Drawing.Color.White
		Me._ctlLabel_227.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_227.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_227.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_227, CType(227, Short))
		Me._ctlLabel_227.Location = New System.Drawing.Point(299, 104)
		Me._ctlLabel_227.Name = "_ctlLabel_227"
		Me._ctlLabel_227.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_227.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_227.TabIndex = 227
		'_ctlLabel_228
		Me._ctlLabel_228.AutoSize = True
		Me._ctlLabel_228.BackColor = System.Drawing.Color.White
		Me._ctlLabel_228.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_228.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_228.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_228, CType(228, Short))
		Me._ctlLabel_228.Location = New System.Drawing.Point(337, 104)
		Me._ctlLabel_228.Name = "_ctlLabel_228"
		Me._ctlLabel_228.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_228.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_228.TabIndex = 228
		'_ctlLabel_229
		Me._ctlLabel_229.AutoSize = True
		Me._ctlLabel_229.BackColor = System.Drawing.Color.White
		Me._ctlLabel_229.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_229.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_229.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_229, CType(229, Short))
		Me._ctlLabel_229.Location = New System.Drawing.Point(481, 104)
		Me._ctlLabel_229.Name = "_ctlLabel_229"
		Me._ctlLabel_229.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_229.Size = New System.Drawing.Size(213, 13)
		Me._ctlLabel_229.TabIndex = 229
		Me._ctlLabel_229.Text = "16 . IS THERE A SECURITY ATTENDANT?"
		'_ctlLabel_230
		Me._ctlLabel_230.AutoSize = True
		Me._ctlLabel_230.BackColor = System.Drawing.Color.White
		Me._ctlLabel_230.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_230.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_230.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_230, CType(230, Short))
		Me._ctlLabel_230.Location = New System.Drawing.Point(493, 104)
		Me._ctlLabel_230.Name = "_ctlLabel_230"
		Me._ctlLabel_230.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_230.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_230.TabIndex = 230
		'_ctlLabel_231
		Me._ctlLabel_231.AutoSize = True
		Me._ctlLabel_231.BackColor = System.Drawing.Color.White
		Me._ctlLabel_231.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_231.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_231.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_231, CType(231, Short))
		Me._ctlLabel_231.Location = New System.Drawing.Point(501, 104)
		Me._ctlLabel_231.Name = "_ctlLabel_231"
		Me._ctlLabel_231.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_231.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_231.TabIndex = 231
		'_ctlLabel_232
		Me._ctlLabel_232.AutoSize = True
		Me._ctlLabel_232.BackColor = System.Drawing.Color.White
		Me._ctlLabel_232.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_232.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_232.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_232, CType(232, Short))
		Me._ctlLabel_232.Location = New System.Drawing.Point(512, 104)
		Me._ctlLabel_232.Name = "_ctlLabel_232"
		Me._ctlLabel_232.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_232.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_232.TabIndex = 232
		'_ctlLabel_233
		Me._ctlLabel_233.AutoSize = True
		Me._ctlLabel_233.BackColor = System.Drawing.Color.White
		Me._ctlLabel_233.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_233.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_233.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_233, CType(233, Short))
		Me._ctlLabel_233.Location = New System.Drawing.Point(546, 104)
		Me._ctlLabel_233.Name = "_ctlLabel_233"
		Me._ctlLabel_233.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_233.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_233.TabIndex = 233
		'_ctlLabel_234
		Me._ctlLabel_234.AutoSize = True
		Me._ctlLabel_234.BackColor = System.Drawing.Color.White
		Me._ctlLabel_234.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_234.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_234.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_234, CType(234, Short))
		Me._ctlLabel_234.Location = New System.Drawing.Point(556, 104)
		Me._ctlLabel_234.Name = "_ctlLabel_234"
		Me._ctlLabel_234.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_234.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_234.TabIndex = 234
		'_ctlLabel_235
		Me._ctlLabel_235.AutoSize = True
		Me._ctlLabel_235.BackColor = System.Drawing.Color.White
		Me._ctlLabel_235.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_235.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_235.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_235, CType(235, Short))
		Me._ctlLabel_235.Location = New System.Drawing.Point(606, 104)
		Me._ctlLabel_235.Name = "_ctlLabel_235"
		Me._ctlLabel_235.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_235.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_235.TabIndex = 235
		'_ctlLabel_236
		Me._ctlLabel_236.AutoSize = True
		Me._ctlLabel_236.BackColor = System.Drawing.Color.White
		Me._ctlLabel_236.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_236.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_236.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_236, CType(236, Short))
		Me._ctlLabel_236.Location = New System.Drawing.Point(665, 104)
		Me._ctlLabel_236.Name = "_ctlLabel_236"
		Me._ctlLabel_236.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_236.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_236.TabIndex = 236
		'_ctlLabel_237
		Me._ctlLabel_237.AutoSize = True
		Me._ctlLabel_237.BackColor = System.Drawing.Color.White
		Me._ctlLabel_237.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_237.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_237.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_237, CType(237, Short))
		Me._ctlLabel_237.Location = New System.Drawing.Point(7, 120)
		Me._ctlLabel_237.Name = "_ctlLabel_237"
		Me._ctlLabel_237.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_237.Size = New System.Drawing.Size(306, 13)
		Me._ctlLabel_237.TabIndex = 237
		Me._ctlLabel_237.Text = "6. HAS INSURANCE BEEN TRANSFERRED WITHIN AGENCY ?"
		'_ctlLabel_238
		Me._ctlLabel_238.AutoSize = True
		Me._ctlLabel_238.BackColor = System.Drawing.Color.White
		Me._ctlLabel_238.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_238.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_238.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_238, CType(238, Short))
		Me._ctlLabel_238.Location = New System.Drawing.Point(13, 120)
		Me._ctlLabel_238.Name = "_ctlLabel_238"
		Me._ctlLabel_238.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_238.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_238.TabIndex = 238
		'_ctlLabel_239
		Me._ctlLabel_239.AutoSize = True
		Me._ctlLabel_239.BackColor = System.Drawing.Color.White
		Me._ctlLabel_239.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_239.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_239.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_239, CType(239, Short))
		Me._ctlLabel_239.Location = New System.Drawing.Point(19, 120)
		Me._ctlLabel_239.Name = "_ctlLabel_239"
		Me._ctlLabel_239.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_239.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_239.TabIndex = 239
		'_ctlLabel_240
		Me._ctlLabel_240.AutoSize = True
		Me._ctlLabel_240.BackColor = System.Drawing.Color.White
		Me._ctlLabel_240.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_240.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_240.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_240, CType(240, Short))
		Me._ctlLabel_240.Location = New System.Drawing.Point(43, 120)
		Me._ctlLabel_240.Name = "_ctlLabel_240"
		Me._ctlLabel_240.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_240.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_240.TabIndex = 240
		'_ctlLabel_241
		Me._ctlLabel_241.AutoSize = True
		Me._ctlLabel_241.BackColor = System.Drawing.Color.White
		Me._ctlLabel_241.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_241.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_241.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_241, CType(241, Short))
		Me._ctlLabel_241.Location = New System.Drawing.Point(101, 120)
		Me._ctlLabel_241.Name = "_ctlLabel_241"
		Me._ctlLabel_241.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_241.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_241.TabIndex = 241
		'_ctlLabel_242
		Me._ctlLabel_242.AutoSize = True
		Me._ctlLabel_242.BackColor = System.Drawing.Color.White
		Me._ctlLabel_242.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_242.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_242.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_242, CType(242, Short))
		Me._ctlLabel_242.Location = New System.Drawing.Point(128, 120)
		Me._ctlLabel_242.Name = "_ctlLabel_242"
		Me._ctlLabel_242.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_242.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_242.TabIndex = 242
		'_ctlLabel_243
		Me._ctlLabel_243.AutoSize = True
		Me._ctlLabel_243.BackColor = System.Drawing.Color.White
		Me._ctlLabel_243.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_243.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_243.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_243, CType(243, Short))
		Me._ctlLabel_243.Location = New System.Drawing.Point(199, 120)
		Me._ctlLabel_243.Name = "_ctlLabel_243"
		Me._ctlLabel_243.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_243.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_243.TabIndex = 243
		'_ctlLabel_244
		Me._ctlLabel_244.AutoSize = True
		Me._ctlLabel_244.BackColor = System.Drawing.Color.White
		Me._ctlLabel_244.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_244.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_244.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_244, CType(244, Short))
		Me._ctlLabel_244.Location = New System.Drawing.Point(237, 120)
		Me._ctlLabel_244.Name = "_ctlLabel_244"
		Me._ctlLabel_244.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_244.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_244.TabIndex = 244
		'_ctlLabel_245
		Me._ctlLabel_245.AutoSize = True
		Me._ctlLabel_245.BackColor = System.Drawing.Color.White
		Me._ctlLabel_245.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_245.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_245.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_245, CType(245, Short))
		Me._ctlLabel_245.Location = New System.Drawing.Point(277, 120)
		Me._ctlLabel_245.Name = "_ctlLabel_245"
		Me._ctlLabel_245.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_245.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_245.TabIndex = 245
		'_ctlLabel_246
		Me._ctlLabel_246.AutoSize = True
		Me._ctlLabel_246.BackColor = System.Drawing.Color.White
		Me._ctlLabel_246.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_246.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_246.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_246, CType(246, Short))
		Me._ctlLabel_246.Location = New System.Drawing.Point(481, 120)
		Me._ctlLabel_246.Name = "_ctlLabel_246"
		Me._ctlLabel_246.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_246.Size = New System.Drawing.Size(223, 13)
		Me._ctlLabel_246.TabIndex = 246
		Me._ctlLabel_246.Text = "17 . IS THE BUILDING ENTRANCE LOCKED?"
		'_ctlLabel_247
		Me._ctlLabel_247.AutoSize = True
		Me._ctlLabel_247.BackColor = System.Drawing.Color.White
		Me._ctlLabel_247.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_247.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_247.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_247, CType(247, Short))
		Me._ctlLabel_247.Location = New System.Drawing.Point(493, 120)
		Me._ctlLabel_247.Name = "_ctlLabel_247"
		Me._ctlLabel_247.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_247.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_247.TabIndex = 247
		'_ctlLabel_248
		Me._ctlLabel_248.AutoSize = True
		Me._ctlLabel_248.BackColor = System.Drawing.Color.White
		Me._ctlLabel_248.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_248.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_248.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_248, CType(248, Short))
		Me._ctlLabel_248.Location = New System.Drawing.Point(501, 120)
		Me._ctlLabel_248.Name = "_ctlLabel_248"
		Me._ctlLabel_248.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_248.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_248.TabIndex = 248
		'_ctlLabel_249
		Me._ctlLabel_249.AutoSize = True
		Me._ctlLabel_249.BackColor = System.Drawing.Color.White
		Me._ctlLabel_249.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_249.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_249.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_249, CType(249, Short))
		Me._ctlLabel_249.Location = New System.Drawing.Point(512, 120)
		Me._ctlLabel_249.Name = "_ctlLabel_249"
		Me._ctlLabel_249.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_249.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_249.TabIndex = 249
		'_ctlLabel_250
		Me._ctlLabel_250.AutoSize = True
		Me._ctlLabel_250.BackColor = System.Drawing.Color.White
		Me._ctlLabel_250.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_250.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_250.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_250, CType(250, Short))
		Me._ctlLabel_250.Location = New System.Drawing.Point(534, 120)
		Me._ctlLabel_250.Name = "_ctlLabel_250"
		Me._ctlLabel_250.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_250.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_250.TabIndex = 250
		'_ctlLabel_251
		Me._ctlLabel_251.AutoSize = True
		Me._ctlLabel_251.BackColor = System.Drawing.Color.White
		Me._ctlLabel_251.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_251.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_251.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_251, CType(251, Short))
		Me._ctlLabel_251.Location = New System.Drawing.Point(582, 120)
		Me._ctlLabel_251.Name = "_ctlLabel_251"
		Me._ctlLabel_251.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_251.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_251.TabIndex = 251
		'_ctlLabel_252
		Me._ctlLabel_252.AutoSize = True
		Me._ctlLabel_252.BackColor = System.Drawing.Color.White
		Me._ctlLabel_252.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_252.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_252.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_252, CType(252, Short))
		Me._ctlLabel_252.Location = New System.Drawing.Point(636, 120)
		Me._ctlLabel_252.Name = "_ctlLabel_252"
		Me._ctlLabel_252.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_252.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_252.TabIndex = 252
		'_ctlLabel_253
		Me._ctlLabel_253.AutoSize = True
		Me._ctlLabel_253.BackColor = System.Drawing.Color.White
		Me._ctlLabel_253.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_253.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_253.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_253, CType(253, Short))
		Me._ctlLabel_253.Location = New System.Drawing.Point(674, 120)
		Me._ctlLabel_253.Name = "_ctlLabel_253"
		Me._ctlLabel_253.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_253.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_253.TabIndex = 253
		'_ctlLabel_254
		Me._ctlLabel_254.AutoSize = True
		Me._ctlLabel_254.BackColor = System.Drawing.Color.White
		Me._ctlLabel_254.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_254.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_254.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_254, CType(254, Short))
		Me._ctlLabel_254.Location = New System.Drawing.Point(7, 137)
		Me._ctlLabel_254.Name = "_ctlLabel_254"
		Me._ctlLabel_254.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_254.Size = New System.Drawing.Size(16, 13)
		Me._ctlLabel_254.TabIndex = 254
		Me._ctlLabel_254.Text = "7."
		'_ctlLabel_255
		Me._ctlLabel_255.AutoSize = True
		Me._ctlLabel_255.BackColor = System.Drawing.Color.White
		Me._ctlLabel_255.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_255.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_255.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_255, CType(255, Short))
		Me._ctlLabel_255.Location = New System.Drawing.Point(19, 146)
		Me._ctlLabel_255.Name = "_ctlLabel_255"
		Me._ctlLabel_255.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_255.Size = New System.Drawing.Size(212, 13)
		Me._ctlLabel_255.TabIndex = 255
		Me._ctlLabel_255.Text = "LAST 3 YEARS? NOT APPLICABLE IN MO"
		'_ctlLabel_256
		Me._ctlLabel_256.AutoSize = True
		Me._ctlLabel_256.BackColor = System.Drawing.Color.White
		Me._ctlLabel_256.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_256.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_256.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_256, CType(256, Short))
		Me._ctlLabel_256.Location = New System.Drawing.Point(21, 137)
		Me._ctlLabel_256.Name = "_ctlLabel_256"
		Me._ctlLabel_256.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_256.Size = New System.Drawing.Size(329, 12)
		Me._ctlLabel_256.TabIndex = 256
		Me._ctlLabel_256.Text = "ANY COVERAGE DECLINED, CANCELLED OR NON-RENEWED DURING "
		'_ctlLabel_257
		Me._ctlLabel_257.AutoSize = True
		Me._ctlLabel_257.BackColor = System.Drawing.Color.White
		Me._ctlLabel_257.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_257.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_257.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_257, CType(257, Short))
		Me._ctlLabel_257.Location = New System.Drawing.Point(39, 140)
		Me._ctlLabel_257.Name = "_ctlLabel_257"
		Me._ctlLabel_257.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_257.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_257.TabIndex = 257
		'_ctlLabel_258
		Me._ctlLabel_258.AutoSize = True
		Me._ctlLabel_258.BackColor = System.Drawing.Color.White
		Me._ctlLabel_258.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_258.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_258.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_258, CType(258, Short))
		Me._ctlLabel_258.Location = New System.Drawing.Point(85, 140)
		Me._ctlLabel_258.Name = "_ctlLabel_258"
		Me._ctlLabel_258.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_258.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_258.TabIndex = 258
		'_ctlLabel_259
		Me._ctlLabel_259.AutoSize = True
		Me._ctlLabel_259.BackColor = System.Drawing.Color.White
		Me._ctlLabel_259.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_259.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_259.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_259, CType(259, Short))
		Me._ctlLabel_259.Location = New System.Drawing.Point(123, 140)
		Me._ctlLabel_259.Name = "_ctlLabel_259"
		Me._ctlLabel_259.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_259.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_259.TabIndex = 259
		'_ctlLabel_260
		Me._ctlLabel_260.AutoSize = True
		Me._ctlLabel_260.BackColor = System.Drawing.Color.White
		Me._ctlLabel_260.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_260.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_260.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_260, CType(260, Short))
		Me._ctlLabel_260.Location = New System.Drawing.Point(128, 140)
		Me._ctlLabel_260.Name = "_ctlLabel_260"
		Me._ctlLabel_260.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_260.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_260.TabIndex = 260
		'_ctlLabel_261
		Me._ctlLabel_261.AutoSize = True
		Me._ctlLabel_261.BackColor = System.Drawing.Color.White
		Me._ctlLabel_261.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_261.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_261.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_261, CType(261, Short))
		Me._ctlLabel_261.Location = New System.Drawing.Point(177, 140)
		Me._ctlLabel_261.Name = "_ctlLabel_261"
		Me._ctlLabel_261.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_261.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_261.TabIndex = 261
		'_ctlLabel_262
		Me._ctlLabel_262.AutoSize = True
		Me._ctlLabel_262.BackColor = System.Drawing.Color.White
		Me._ctlLabel_262.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_262.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_262.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_262, CType(262, Short))
		Me._ctlLabel_262.Location = New System.Drawing.Point(191, 140)
		Me._ctlLabel_262.Name = "_ctlLabel_262"
		Me._ctlLabel_262.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_262.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_262.TabIndex = 262
		'_ctlLabel_263
		Me._ctlLabel_263.AutoSize = True
		Me._ctlLabel_263.BackColor = System.Drawing.Color.White
		Me._ctlLabel_263.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_263.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_263.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_263, CType(263, Short))
		Me._ctlLabel_263.Location = New System.Drawing.Point(208, 140)
		Me._ctlLabel_263.Name = "_ctlLabel_263"
		Me._ctlLabel_263.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_263.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_263.TabIndex = 263
		'_ctlLabel_264
		Me._ctlLabel_264.AutoSize = True
		Me._ctlLabel_264.BackColor = System.Drawing.Color.White
		Me._ctlLabel_264.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_264.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_264.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_264, CType(264, Short))
		Me._ctlLabel_264.Location = New System.Drawing.Point(211, 140)
		Me._ctlLabel_264.Name = "_ctlLabel_264"
		Me._ctlLabel_264.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_264.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_264.TabIndex = 264
		'_ctlLabel_265
		Me._ctlLabel_265.AutoSize = True
		Me._ctlLabel_265.BackColor = System.Drawing.Color.White
		Me._ctlLabel_265.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_265.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_265.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_265, CType(265, Short))
		Me._ctlLabel_265.Location = New System.Drawing.Point(251, 140)
		Me._ctlLabel_265.Name = "_ctlLabel_265"
		Me._ctlLabel_265.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_265.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_265.TabIndex = 265
		'_ctlLabel_266
		Me._ctlLabel_266.AutoSize = True
		Me._ctlLabel_266.BackColor = System.Drawing.Color.White
		Me._ctlLabel_266.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_266.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_266.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_266, CType(266, Short))
		Me._ctlLabel_266.Location = New System.Drawing.Point(284, 140)
		Me._ctlLabel_266.Name = "_ctlLabel_266"
		Me._ctlLabel_266.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_266.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_266.TabIndex = 266
		'_ctlLabel_267
		Me._ctlLabel_267.AutoSize = True
		Me._ctlLabel_267.BackColor = System.Drawing.Color.White
		Me._ctlLabel_267.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_267.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_267.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_267, CType(267, Short))
		Me._ctlLabel_267.Location = New System.Drawing.Point(395, 136)
		Me._ctlLabel_267.Name = "_ctlLabel_267"
		Me._ctlLabel_267.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_267.Size = New System.Drawing.Size(332, 13)
		Me._ctlLabel_267.TabIndex = 267
		Me._ctlLabel_267.Text = "18 . ANY UNCORRECTED FIRE OR BUILDING CODE VIOLATIONS ?"
		'_ctlLabel_268
		Me._ctlLabel_268.AutoSize = True
		Me._ctlLabel_268.BackColor = System.Drawing.Color.White
		Me._ctlLabel_268.Cursor = System.Windows.Forms.Cursors.Default
		
		
	End Sub
#End Region 
End Class
