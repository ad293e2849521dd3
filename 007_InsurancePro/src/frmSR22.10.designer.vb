Partial Class frmSR22
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSR22))
        Me.ctlLabel.SetIndex(_ctlLabel_198, CType(198, Short))
        Me._ctlLabel_198.Location = New System.Drawing.Point(402, 325)
        Me._ctlLabel_198.Name = "_ctlLabel_198"
        Me._ctlLabel_198.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_198.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_198.TabIndex = 196
        Me._ctlLabel_199.AutoSize = True
        Me._ctlLabel_199.BackColor = System.Drawing.Color.White
        Me._ctlLabel_199.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_199.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_199.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_199, CType(199, Short))
        Me._ctlLabel_199.Location = New System.Drawing.Point(431, 325)
        Me._ctlLabel_199.Name = "_ctlLabel_199"
        Me._ctlLabel_199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_199.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_199.TabIndex = 197
        Me._ctlLabel_200.AutoSize = True
        Me._ctlLabel_200.BackColor = System.Drawing.Color.White
        Me._ctlLabel_200.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_200.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_200, CType(200, Short))
        Me._ctlLabel_200.Location = New System.Drawing.Point(446, 325)
        Me._ctlLabel_200.Name = "_ctlLabel_200"
        Me._ctlLabel_200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_200.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_200.TabIndex = 198
        Me._ctlLabel_201.AutoSize = True
        Me._ctlLabel_201.BackColor = System.Drawing.Color.White
        Me._ctlLabel_201.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_201.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_201.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_201, CType(201, Short))
        Me._ctlLabel_201.Location = New System.Drawing.Point(463, 325)
        Me._ctlLabel_201.Name = "_ctlLabel_201"
        Me._ctlLabel_201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_201.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_201.TabIndex = 199
        Me._ctlLabel_202.AutoSize = True
        Me._ctlLabel_202.BackColor = System.Drawing.Color.White
        Me._ctlLabel_202.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_202.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_202.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_202, CType(202, Short))
        Me._ctlLabel_202.Location = New System.Drawing.Point(505, 325)
        Me._ctlLabel_202.Name = "_ctlLabel_202"
        Me._ctlLabel_202.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_202.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_202.TabIndex = 200
        Me._ctlLabel_203.AutoSize = True
        Me._ctlLabel_203.BackColor = System.Drawing.Color.White
        Me._ctlLabel_203.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_203.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_203.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_203, CType(203, Short))
        Me._ctlLabel_203.Location = New System.Drawing.Point(527, 325)
        Me._ctlLabel_203.Name = "_ctlLabel_203"
        Me._ctlLabel_203.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_203.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_203.TabIndex = 201
        Me._ctlLabel_204.AutoSize = True
        Me._ctlLabel_204.BackColor = System.Drawing.Color.White
        Me._ctlLabel_204.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_204.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_204.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_204, CType(204, Short))
        Me._ctlLabel_204.Location = New System.Drawing.Point(539, 325)
        Me._ctlLabel_204.Name = "_ctlLabel_204"
        Me._ctlLabel_204.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_204.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_204.TabIndex = 202
        Me._ctlLabel_205.AutoSize = True
        Me._ctlLabel_205.BackColor = System.Drawing.Color.White
        Me._ctlLabel_205.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_205.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_205.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_205, CType(205, Short))
        Me._ctlLabel_205.Location = New System.Drawing.Point(24, 336)
        Me._ctlLabel_205.Name = "_ctlLabel_205"
        Me._ctlLabel_205.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_205.Size = New System.Drawing.Size(59, 13)
        Me._ctlLabel_205.TabIndex = 203
        Me._ctlLabel_205.Text = "certificate ."
        Me._ctlLabel_206.AutoSize = True
        Me._ctlLabel_206.BackColor = System.Drawing.Color.White
        Me._ctlLabel_206.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_206.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_206, CType(206, Short))
        Me._ctlLabel_206.Location = New System.Drawing.Point(68, 336)
        Me._ctlLabel_206.Name = "_ctlLabel_206"
        Me._ctlLabel_206.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_206.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_206.TabIndex = 204
        Me._ctlLabel_207.AutoSize = True
        Me._ctlLabel_207.BackColor = System.Drawing.Color.White
        Me._ctlLabel_207.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_207.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_207.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_207, CType(207, Short))
        Me._ctlLabel_207.Location = New System.Drawing.Point(24, 347)
        Me._ctlLabel_207.Name = "_ctlLabel_207"
        Me._ctlLabel_207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_207.Size = New System.Drawing.Size(235, 15)
        Me._ctlLabel_207.TabIndex = 205
        Me._ctlLabel_207.Text = "Code # and Name of Insurance Company"
        Me._ctlLabel_208.AutoSize = True
        Me._ctlLabel_208.BackColor = System.Drawing.Color.White
        Me._ctlLabel_208.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_208.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_208, CType(208, Short))
        Me._ctlLabel_208.Location = New System.Drawing.Point(57, 347)
        Me._ctlLabel_208.Name = "_ctlLabel_208"
        Me._ctlLabel_208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_208.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_208.TabIndex = 206
        Me._ctlLabel_209.AutoSize = True
        Me._ctlLabel_209.BackColor = System.Drawing.Color.White
        Me._ctlLabel_209.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_209.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_209, CType(209, Short))
        Me._ctlLabel_209.Location = New System.Drawing.Point(69, 347)
        Me._ctlLabel_209.Name = "_ctlLabel_209"
        Me._ctlLabel_209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_209.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_209.TabIndex = 207
        Me._ctlLabel_210.AutoSize = True
        Me._ctlLabel_210.BackColor = System.Drawing.Color.White
        Me._ctlLabel_210.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_210.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_210, CType(210, Short))
        Me._ctlLabel_210.Location = New System.Drawing.Point(94, 347)
        Me._ctlLabel_210.Name = "_ctlLabel_210"
        Me._ctlLabel_210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_210.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_210.TabIndex = 208
        Me._ctlLabel_211.AutoSize = True
        Me._ctlLabel_211.BackColor = System.Drawing.Color.White
        Me._ctlLabel_211.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_211.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_211, CType(211, Short))
        Me._ctlLabel_211.Location = New System.Drawing.Point(130, 347)
        Me._ctlLabel_211.Name = "_ctlLabel_211"
        Me._ctlLabel_211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_211.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_211.TabIndex = 209
        Me._ctlLabel_212.AutoSize = True
        Me._ctlLabel_212.BackColor = System.Drawing.Color.White
        Me._ctlLabel_212.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_212.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_212, CType(212, Short))
        Me._ctlLabel_212.Location = New System.Drawing.Point(146, 347)
        Me._ctlLabel_212.Name = "_ctlLabel_212"
        Me._ctlLabel_212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_212.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_212.TabIndex = 210
        Me._ctlLabel_213.AutoSize = True
        Me._ctlLabel_213.BackColor = System.Drawing.Color.White
        Me._ctlLabel_213.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_213.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_213.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_213, CType(213, Short))
        Me._ctlLabel_213.Location = New System.Drawing.Point(205, 347)
        Me._ctlLabel_213.Name = "_ctlLabel_213"
        Me._ctlLabel_213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_213.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_213.TabIndex = 211
        Me._ctlLabel_214.AutoSize = True
        Me._ctlLabel_214.BackColor = System.Drawing.Color.White
        Me._ctlLabel_214.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_214.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_214, CType(214, Short))
        Me._ctlLabel_214.Location = New System.Drawing.Point(24, 363)
        Me._ctlLabel_214.Name = "_ctlLabel_214"
        Me._ctlLabel_214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_214.Size = New System.Drawing.Size(33, 15)
        Me._ctlLabel_214.TabIndex = 212
        Me._ctlLabel_214.Text = "Date"
        Me._ctlLabel_215.AutoSize = True
        Me._ctlLabel_215.BackColor = System.Drawing.Color.White
        Me._ctlLabel_215.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_215.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_215, CType(215, Short))
        Me._ctlLabel_215.Location = New System.Drawing.Point(197, 363)
        Me._ctlLabel_215.Name = "_ctlLabel_215"
        Me._ctlLabel_215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_215.Size = New System.Drawing.Size(20, 15)
        Me._ctlLabel_215.TabIndex = 213
        Me._ctlLabel_215.Text = "By"
        Me._ctlLabel_216.AutoSize = True
        Me._ctlLabel_216.BackColor = System.Drawing.Color.White
        Me._ctlLabel_216.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_216.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_216, CType(216, Short))
        Me._ctlLabel_216.Location = New System.Drawing.Point(302, 379)
        Me._ctlLabel_216.Name = "_ctlLabel_216"
        Me._ctlLabel_216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_216.Size = New System.Drawing.Size(192, 13)
        Me._ctlLabel_216.TabIndex = 214
        Me._ctlLabel_216.Text = "Signature of Authorized Representative"
        Me._ctlLabel_217.AutoSize = True
        Me._ctlLabel_217.BackColor = System.Drawing.Color.White
        Me._ctlLabel_217.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_217.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_217.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_217, CType(217, Short))
        Me._ctlLabel_217.Location = New System.Drawing.Point(347, 379)
        Me._ctlLabel_217.Name = "_ctlLabel_217"
        Me._ctlLabel_217.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_217.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_217.TabIndex = 215
        Me._ctlLabel_218.AutoSize = True
        Me._ctlLabel_218.BackColor = System.Drawing.Color.White
        Me._ctlLabel_218.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_218.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_218.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_218, CType(218, Short))
        Me._ctlLabel_218.Location = New System.Drawing.Point(359, 379)
        Me._ctlLabel_218.Name = "_ctlLabel_218"
        Me._ctlLabel_218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_218.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_218.TabIndex = 216
        Me._ctlLabel_219.AutoSize = True
        Me._ctlLabel_219.BackColor = System.Drawing.Color.White
        Me._ctlLabel_219.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_219.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_219.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_219, CType(219, Short))
        Me._ctlLabel_219.Location = New System.Drawing.Point(410, 379)
        Me._ctlLabel_219.Name = "_ctlLabel_219"
        Me._ctlLabel_219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_219.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_219.TabIndex = 217
        Me._ctlLabel_220.AutoSize = True
        Me._ctlLabel_220.BackColor = System.Drawing.Color.White
        Me._ctlLabel_220.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_220.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_220.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_220, CType(220, Short))
        Me._ctlLabel_220.Location = New System.Drawing.Point(10, 395)
        Me._ctlLabel_220.Name = "_ctlLabel_220"
        Me._ctlLabel_220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_220.Size = New System.Drawing.Size(100, 14)
        Me._ctlLabel_220.TabIndex = 218
        Me._ctlLabel_220.Text = "ACORD 54( 1 / 97 )"
        Me._ctlLabel_221.AutoSize = True
        Me._ctlLabel_221.BackColor = System.Drawing.Color.White
        Me._ctlLabel_221.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_221.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_221.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_221, CType(221, Short))
        Me._ctlLabel_221.Location = New System.Drawing.Point(54, 395)
        Me._ctlLabel_221.Name = "_ctlLabel_221"
        Me._ctlLabel_221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_221.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_221.TabIndex = 219
        Me._ctlLabel_222.AutoSize = True
        Me._ctlLabel_222.BackColor = System.Drawing.Color.White
        Me._ctlLabel_222.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_222.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_222.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_222, CType(222, Short))
        Me._ctlLabel_222.Location = New System.Drawing.Point(71, 395)
        Me._ctlLabel_222.Name = "_ctlLabel_222"
        Me._ctlLabel_222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_222.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_222.TabIndex = 220
        Me._ctlLabel_223.AutoSize = True
        Me._ctlLabel_223.BackColor = System.Drawing.Color.White
        Me._ctlLabel_223.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_223.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_223.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_223, CType(223, Short))
        Me._ctlLabel_223.Location = New System.Drawing.Point(75, 395)
        Me._ctlLabel_223.Name = "_ctlLabel_223"
        Me._ctlLabel_223.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_223.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_223.TabIndex = 221
        Me._ctlLabel_224.AutoSize = True
        Me._ctlLabel_224.BackColor = System.Drawing.Color.White
        Me._ctlLabel_224.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_224.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_224.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_224, CType(224, Short))
        Me._ctlLabel_224.Location = New System.Drawing.Point(82, 395)
        Me._ctlLabel_224.Name = "_ctlLabel_224"
        Me._ctlLabel_224.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_224.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_224.TabIndex = 222
        Me._ctlLabel_225.AutoSize = True
        Me._ctlLabel_225.BackColor = System.Drawing.Color.White
        Me._ctlLabel_225.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_225.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_225.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_225, CType(225, Short))
        Me._ctlLabel_225.Location = New System.Drawing.Point(86, 395)
        Me._ctlLabel_225.Name = "_ctlLabel_225"
        Me._ctlLabel_225.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_225.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_225.TabIndex = 223
        Me._ctlLabel_226.AutoSize = True
        Me._ctlLabel_226.BackColor = System.Drawing.Color.White
        Me._ctlLabel_226.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_226.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_226.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_226, CType(226, Short))
        Me._ctlLabel_226.Location = New System.Drawing.Point(100, 395)
        Me._ctlLabel_226.Name = "_ctlLabel_226"
        Me._ctlLabel_226.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_226.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_226.TabIndex = 224
        Me._ctlLabel_227.AutoSize = True
        Me._ctlLabel_227.BackColor = System.Drawing.Color.White
        Me._ctlLabel_227.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_227.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_227.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_227, CType(227, Short))
        Me._ctlLabel_227.Location = New System.Drawing.Point(409, 395)
        Me._ctlLabel_227.Name = "_ctlLabel_227"
        Me._ctlLabel_227.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_227.Size = New System.Drawing.Size(159, 14)
        Me._ctlLabel_227.TabIndex = 225
        Me._ctlLabel_227.Text = "© ACORD CORPORATION 1997"
        Me._ctlLabel_228.AutoSize = True
        Me._ctlLabel_228.BackColor = System.Drawing.Color.White
        Me._ctlLabel_228.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_228.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_228.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_228, CType(228, Short))
        Me._ctlLabel_228.Location = New System.Drawing.Point(418, 395)
        Me._ctlLabel_228.Name = "_ctlLabel_228"
        Me._ctlLabel_228.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_228.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_228.TabIndex = 226
        Me._ctlLabel_229.AutoSize = True
        Me._ctlLabel_229.BackColor = System.Drawing.Color.White
        Me._ctlLabel_229.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_229.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_229.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_229, CType(229, Short))
        Me._ctlLabel_229.Location = New System.Drawing.Point(462, 395)
        Me._ctlLabel_229.Name = "_ctlLabel_229"
        Me._ctlLabel_229.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_229.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_229.TabIndex = 227
        Me._ctlLabel_230.AutoSize = True
        Me._ctlLabel_230.BackColor = System.Drawing.Color.White
        Me._ctlLabel_230.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_230.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_230.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_230, CType(230, Short))
        Me._ctlLabel_230.Location = New System.Drawing.Point(547, 395)
        Me._ctlLabel_230.Name = "_ctlLabel_230"
        Me._ctlLabel_230.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_230.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_230.TabIndex = 228
        '
        'MainMenu1
        '
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(653, 24)
        Me.MainMenu1.TabIndex = 343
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
        Me.Panel1.Controls.Add(Me._TextBox_24)
        Me.Panel1.Controls.Add(Me._TextBox_23)
        Me.Panel1.Controls.Add(Me._TextBox_22)
        Me.Panel1.Controls.Add(Me._TextBox_25)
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
        Me.Panel1.Controls.Add(Me._Check_1)
        Me.Panel1.Controls.Add(Me._TextBox_12)
        Me.Panel1.Controls.Add(Me._TextBox_13)
        Me.Panel1.Controls.Add(Me._TextBox_14)
        Me.Panel1.Controls.Add(Me._TextBox_15)
        Me.Panel1.Controls.Add(Me._TextBox_16)
        Me.Panel1.Controls.Add(Me._TextBox_17)
        Me.Panel1.Controls.Add(Me._Check_2)
        Me.Panel1.Controls.Add(Me._TextBox_18)
        Me.Panel1.Controls.Add(Me._TextBox_19)
        Me.Panel1.Controls.Add(Me._TextBox_20)
        Me.Panel1.Controls.Add(Me._TextBox_21)
        Me.Panel1.Controls.Add(Me._Check_3)
        Me.Panel1.Controls.Add(Me._Check_4)
        Me.Panel1.Controls.Add(Me._Check_5)
        Me.Panel1.Controls.Add(Me._Check_6)
        Me.Panel1.Controls.Add(Me._ctlLabel_26)
        Me.Panel1.Controls.Add(Me._ctlLabel_235)
        Me.Panel1.Controls.Add(Me._ctlLabel_234)
        Me.Panel1.Controls.Add(Me._ctlLabel_233)
        Me.Panel1.Controls.Add(Me._ctlLabel_232)
        Me.Panel1.Controls.Add(Me._ctlLabel_231)
        Me.Panel1.Controls.Add(Me._ctlLabel_0)
        Me.Panel1.Controls.Add(Me._ctlLine_75)
        Me.Panel1.Controls.Add(Me._ctlLine_74)
        Me.Panel1.Controls.Add(Me._ctlLine_73)
        Me.Panel1.Controls.Add(Me._ctlLine_72)
        Me.Panel1.Controls.Add(Me._ctlLine_71)
        Me.Panel1.Controls.Add(Me._ctlLine_70)
        Me.Panel1.Controls.Add(Me._ctlLine_69)
        Me.Panel1.Controls.Add(Me._ctlLine_68)
        Me.Panel1.Controls.Add(Me._ctlLine_67)
        Me.Panel1.Controls.Add(Me._ctlLine_66)
        Me.Panel1.Controls.Add(Me._ctlLine_65)
        Me.Panel1.Controls.Add(Me._ctlLine_64)
        Me.Panel1.Controls.Add(Me._ctlLine_63)
        Me.Panel1.Controls.Add(Me._ctlLine_62)
        Me.Panel1.Controls.Add(Me._ctlLine_61)
        Me.Panel1.Controls.Add(Me._ctlLine_60)
        Me.Panel1.Controls.Add(Me._ctlLine_59)
        Me.Panel1.Controls.Add(Me._ctlLine_58)
        Me.Panel1.Controls.Add(Me._ctlLine_57)
        Me.Panel1.Controls.Add(Me._ctlLine_56)
        Me.Panel1.Controls.Add(Me._ctlLine_55)
        Me.Panel1.Controls.Add(Me._ctlLine_54)
        Me.Panel1.Controls.Add(Me._ctlLine_53)
        Me.Panel1.Controls.Add(Me._ctlLine_0)
        Me.Panel1.Controls.Add(Me._ctlLabel_1)
        Me.Panel1.Controls.Add(Me._ctlLabel_2)
        Me.Panel1.Controls.Add(Me._ctlLabel_3)
        Me.Panel1.Controls.Add(Me._ctlLabel_4)
        Me.Panel1.Controls.Add(Me._ctlLabel_5)
        Me.Panel1.Controls.Add(Me._ctlLabel_6)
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
        Me.Panel1.Controls.Add(Me._ctlLine_37)
        Me.Panel1.Controls.Add(Me._ctlLine_38)
        Me.Panel1.Controls.Add(Me._ctlLine_39)
        Me.Panel1.Controls.Add(Me._ctlLine_40)
        Me.Panel1.Controls.Add(Me._ctlLine_41)
        Me.Panel1.Controls.Add(Me._ctlLine_42)
        Me.Panel1.Controls.Add(Me._ctlLine_43)
        Me.Panel1.Controls.Add(Me._ctlLine_44)
        Me.Panel1.Controls.Add(Me._ctlLine_45)
        Me.Panel1.Controls.Add(Me._ctlLine_46)
        Me.Panel1.Controls.Add(Me._ctlLine_47)
        Me.Panel1.Controls.Add(Me._ctlLine_48)
        Me.Panel1.Controls.Add(Me._ctlLine_49)
        Me.Panel1.Controls.Add(Me._ctlLine_50)
        Me.Panel1.Controls.Add(Me._ctlLine_51)
        Me.Panel1.Controls.Add(Me._ctlLine_52)
        Me.Panel1.Controls.Add(Me._ctlLabel_19)
        Me.Panel1.Controls.Add(Me._ctlLabel_20)
        Me.Panel1.Controls.Add(Me._ctlLabel_21)
        Me.Panel1.Controls.Add(Me._ctlLabel_22)
        Me.Panel1.Controls.Add(Me._ctlLabel_23)
        Me.Panel1.Controls.Add(Me._ctlLabel_24)
        Me.Panel1.Controls.Add(Me._ctlLabel_25)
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
        Me.Panel1.Controls.Add(Me._ctlLabel_115)
        Me.Panel1.Controls.Add(Me._ctlLabel_116)
        Me.Panel1.Controls.Add(Me._ctlLabel_117)
        Me.Panel1.Controls.Add(Me._ctlLabel_118)
        Me.Panel1.Controls.Add(Me._ctlLabel_119)
        Me.Panel1.Controls.Add(Me._ctlLabel_120)
        Me.Panel1.Controls.Add(Me._ctlLabel_121)
        Me.Panel1.Controls.Add(Me._ctlLabel_122)
        Me.Panel1.Controls.Add(Me._ctlLabel_123)
        Me.Panel1.Controls.Add(Me._ctlLabel_124)
        Me.Panel1.Controls.Add(Me._ctlLabel_125)
        Me.Panel1.Controls.Add(Me._ctlLabel_126)
        Me.Panel1.Controls.Add(Me._ctlLabel_127)
        Me.Panel1.Controls.Add(Me._ctlLabel_128)
        Me.Panel1.Controls.Add(Me._ctlLabel_129)
        Me.Panel1.Controls.Add(Me._ctlLabel_130)
        Me.Panel1.Controls.Add(Me._ctlLabel_131)
        Me.Panel1.Controls.Add(Me._ctlLabel_132)
        Me.Panel1.Controls.Add(Me._ctlLabel_133)
        Me.Panel1.Controls.Add(Me._ctlLabel_134)
        Me.Panel1.Controls.Add(Me._ctlLabel_135)
        Me.Panel1.Controls.Add(Me._ctlLabel_136)
        Me.Panel1.Controls.Add(Me._ctlLabel_137)
        Me.Panel1.Controls.Add(Me._ctlLabel_138)
        Me.Panel1.Controls.Add(Me._ctlLabel_139)
        Me.Panel1.Controls.Add(Me._ctlLabel_140)
        Me.Panel1.Controls.Add(Me._ctlLabel_141)
        Me.Panel1.Controls.Add(Me._ctlLabel_142)
        Me.Panel1.Controls.Add(Me._ctlLabel_143)
        Me.Panel1.Controls.Add(Me._ctlLabel_144)
        Me.Panel1.Controls.Add(Me._ctlLabel_145)
        Me.Panel1.Controls.Add(Me._ctlLabel_146)
        Me.Panel1.Controls.Add(Me._ctlLabel_147)
        Me.Panel1.Controls.Add(Me._ctlLabel_148)
        Me.Panel1.Controls.Add(Me._ctlLabel_149)
        Me.Panel1.Controls.Add(Me._ctlLabel_150)
        Me.Panel1.Controls.Add(Me._ctlLabel_151)
        Me.Panel1.Controls.Add(Me._ctlLabel_152)
        Me.Panel1.Controls.Add(Me._ctlLabel_153)
        Me.Panel1.Controls.Add(Me._ctlLabel_154)
        Me.Panel1.Controls.Add(Me._ctlLabel_155)
        Me.Panel1.Controls.Add(Me._ctlLabel_156)
        Me.Panel1.Controls.Add(Me._ctlLabel_157)
        Me.Panel1.Controls.Add(Me._ctlLabel_158)
        Me.Panel1.Controls.Add(Me._ctlLabel_159)
        Me.Panel1.Controls.Add(Me._ctlLabel_160)
        Me.Panel1.Controls.Add(Me._ctlLabel_161)
        Me.Panel1.Controls.Add(Me._ctlLabel_162)
        Me.Panel1.Controls.Add(Me._ctlLabel_163)
        Me.Panel1.Controls.Add(Me._ctlLabel_164)
        Me.Panel1.Controls.Add(Me._ctlLabel_165)
        Me.Panel1.Controls.Add(Me._ctlLabel_166)
        Me.Panel1.Controls.Add(Me._ctlLabel_167)
        Me.Panel1.Controls.Add(Me._ctlLabel_168)
        Me.Panel1.Controls.Add(Me._ctlLabel_169)
        Me.Panel1.Controls.Add(Me._ctlLabel_170)
        Me.Panel1.Controls.Add(Me._ctlLabel_171)
        Me.Panel1.Controls.Add(Me._ctlLabel_172)
        Me.Panel1.Controls.Add(Me._ctlLabel_173)
        Me.Panel1.Controls.Add(Me._ctlLabel_174)
        Me.Panel1.Controls.Add(Me._ctlLabel_175)
        Me.Panel1.Controls.Add(Me._ctlLabel_176)
        Me.Panel1.Controls.Add(Me._ctlLabel_177)
        Me.Panel1.Controls.Add(Me._ctlLabel_178)
        Me.Panel1.Controls.Add(Me._ctlLabel_179)
        Me.Panel1.Controls.Add(Me._ctlLabel_180)
        Me.Panel1.Controls.Add(Me._ctlLabel_181)
        Me.Panel1.Controls.Add(Me._ctlLabel_182)
        Me.Panel1.Controls.Add(Me._ctlLabel_183)
        Me.Panel1.Controls.Add(Me._ctlLabel_184)
        Me.Panel1.Controls.Add(Me._ctlLabel_185)
        Me.Panel1.Controls.Add(Me._ctlLabel_186)
        Me.Panel1.Controls.Add(Me._ctlLabel_187)
        Me.Panel1.Controls.Add(Me._ctlLabel_188)
        Me.Panel1.Controls.Add(Me._ctlLabel_189)
        Me.Panel1.Controls.Add(Me._ctlLabel_190)
        Me.Panel1.Controls.Add(Me._ctlLabel_191)
        Me.Panel1.Controls.Add(Me._ctlLabel_192)
        Me.Panel1.Controls.Add(Me._ctlLabel_193)
        Me.Panel1.Controls.Add(Me._ctlLabel_194)
        Me.Panel1.Controls.Add(Me._ctlLabel_195)
        Me.Panel1.Controls.Add(Me._ctlLabel_196)
        Me.Panel1.Controls.Add(Me._ctlLabel_197)
        Me.Panel1.Controls.Add(Me._ctlLabel_198)
        Me.Panel1.Controls.Add(Me._ctlLabel_199)
        Me.Panel1.Controls.Add(Me._ctlLabel_200)
        Me.Panel1.Controls.Add(Me._ctlLabel_201)
        Me.Panel1.Controls.Add(Me._ctlLabel_202)
        Me.Panel1.Controls.Add(Me._ctlLabel_203)
        Me.Panel1.Controls.Add(Me._ctlLabel_204)
        Me.Panel1.Controls.Add(Me._ctlLabel_205)
        Me.Panel1.Controls.Add(Me._ctlLabel_206)
        Me.Panel1.Controls.Add(Me._ctlLabel_207)
        Me.Panel1.Controls.Add(Me._ctlLabel_208)
        Me.Panel1.Controls.Add(Me._ctlLabel_209)
        Me.Panel1.Controls.Add(Me._ctlLabel_210)
        Me.Panel1.Controls.Add(Me._ctlLabel_211)
        Me.Panel1.Controls.Add(Me._ctlLabel_212)
        Me.Panel1.Controls.Add(Me._ctlLabel_213)
        Me.Panel1.Controls.Add(Me._ctlLabel_214)
        Me.Panel1.Controls.Add(Me._ctlLabel_215)
        Me.Panel1.Controls.Add(Me._ctlLabel_216)
        Me.Panel1.Controls.Add(Me._ctlLabel_217)
        Me.Panel1.Controls.Add(Me._ctlLabel_218)
        Me.Panel1.Controls.Add(Me._ctlLabel_219)
        Me.Panel1.Controls.Add(Me._ctlLabel_220)
        Me.Panel1.Controls.Add(Me._ctlLabel_221)
        Me.Panel1.Controls.Add(Me._ctlLabel_222)
        Me.Panel1.Controls.Add(Me._ctlLabel_223)
        Me.Panel1.Controls.Add(Me._ctlLabel_224)
        Me.Panel1.Controls.Add(Me._ctlLabel_225)
        Me.Panel1.Controls.Add(Me._ctlLabel_226)
        Me.Panel1.Controls.Add(Me._ctlLabel_227)
        Me.Panel1.Controls.Add(Me._ctlLabel_228)
        Me.Panel1.Controls.Add(Me._ctlLabel_229)
        Me.Panel1.Controls.Add(Me._ctlLabel_230)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(653, 978)
        Me.Panel1.TabIndex = 344
        '
        'frmSR22
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(4.0!, 10.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(653, 1002)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSR22"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "ACORD SR-22"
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
