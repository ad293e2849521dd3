Partial Class frmWorkP1
	Inherits InsurancePro.frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart9()
        '
        '_ctlLabel_211
        '
        Me._ctlLabel_211.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_211, CType(211, Short))
        Me._ctlLabel_211.Location = New System.Drawing.Point(9, 505)
        Me._ctlLabel_211.Name = "_ctlLabel_211"
        Me._ctlLabel_211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_211.Size = New System.Drawing.Size(100, 10)
        Me._ctlLabel_211.TabIndex = 210
        Me._ctlLabel_211.Text = "COMPENSATION( States )"
        '
        '_ctlLabel_212
        '
        Me._ctlLabel_212.AutoSize = True
        Me._ctlLabel_212.BackColor = System.Drawing.Color.White
        Me._ctlLabel_212.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_212.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_212, CType(212, Short))
        Me._ctlLabel_212.Location = New System.Drawing.Point(74, 505)
        Me._ctlLabel_212.Name = "_ctlLabel_212"
        Me._ctlLabel_212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_212.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_212.TabIndex = 211
        '
        '_ctlLabel_213
        '
        Me._ctlLabel_213.AutoSize = True
        Me._ctlLabel_213.BackColor = System.Drawing.Color.White
        Me._ctlLabel_213.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_213.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_213.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_213, CType(213, Short))
        Me._ctlLabel_213.Location = New System.Drawing.Point(77, 505)
        Me._ctlLabel_213.Name = "_ctlLabel_213"
        Me._ctlLabel_213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_213.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_213.TabIndex = 212
        '
        '_ctlLabel_214
        '
        Me._ctlLabel_214.AutoSize = True
        Me._ctlLabel_214.BackColor = System.Drawing.Color.White
        Me._ctlLabel_214.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_214.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_214, CType(214, Short))
        Me._ctlLabel_214.Location = New System.Drawing.Point(100, 505)
        Me._ctlLabel_214.Name = "_ctlLabel_214"
        Me._ctlLabel_214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_214.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_214.TabIndex = 213
        '
        '_ctlLabel_215
        '
        Me._ctlLabel_215.AutoSize = True
        Me._ctlLabel_215.BackColor = System.Drawing.Color.White
        Me._ctlLabel_215.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_215.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_215, CType(215, Short))
        Me._ctlLabel_215.Location = New System.Drawing.Point(704, 511)
        Me._ctlLabel_215.Name = "_ctlLabel_215"
        Me._ctlLabel_215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_215.Size = New System.Drawing.Size(45, 10)
        Me._ctlLabel_215.TabIndex = 214
        Me._ctlLabel_215.Text = "MANAGED"
        '
        '_ctlLabel_216
        '
        Me._ctlLabel_216.AutoSize = True
        Me._ctlLabel_216.BackColor = System.Drawing.Color.White
        Me._ctlLabel_216.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_216.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_216, CType(216, Short))
        Me._ctlLabel_216.Location = New System.Drawing.Point(110, 516)
        Me._ctlLabel_216.Name = "_ctlLabel_216"
        Me._ctlLabel_216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_216.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_216.TabIndex = 215
        Me._ctlLabel_216.Text = "$"
        '
        '_ctlLabel_217
        '
        Me._ctlLabel_217.AutoSize = True
        Me._ctlLabel_217.BackColor = System.Drawing.Color.White
        Me._ctlLabel_217.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_217.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_217.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_217, CType(217, Short))
        Me._ctlLabel_217.Location = New System.Drawing.Point(226, 516)
        Me._ctlLabel_217.Name = "_ctlLabel_217"
        Me._ctlLabel_217.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_217.Size = New System.Drawing.Size(70, 10)
        Me._ctlLabel_217.TabIndex = 216
        Me._ctlLabel_217.Text = "EACH ACCIDENT"
        '
        '_ctlLabel_218
        '
        Me._ctlLabel_218.AutoSize = True
        Me._ctlLabel_218.BackColor = System.Drawing.Color.White
        Me._ctlLabel_218.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_218.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_218.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_218, CType(218, Short))
        Me._ctlLabel_218.Location = New System.Drawing.Point(253, 516)
        Me._ctlLabel_218.Name = "_ctlLabel_218"
        Me._ctlLabel_218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_218.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_218.TabIndex = 217
        '
        '_ctlLabel_219
        '
        Me._ctlLabel_219.AutoSize = True
        Me._ctlLabel_219.BackColor = System.Drawing.Color.White
        Me._ctlLabel_219.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_219.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_219.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_219, CType(219, Short))
        Me._ctlLabel_219.Location = New System.Drawing.Point(473, 516)
        Me._ctlLabel_219.Name = "_ctlLabel_219"
        Me._ctlLabel_219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_219.Size = New System.Drawing.Size(40, 10)
        Me._ctlLabel_219.TabIndex = 218
        Me._ctlLabel_219.Text = "MEDICAL"
        '
        '_ctlLabel_220
        '
        Me._ctlLabel_220.AutoSize = True
        Me._ctlLabel_220.BackColor = System.Drawing.Color.White
        Me._ctlLabel_220.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_220.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_220.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_220, CType(220, Short))
        Me._ctlLabel_220.Location = New System.Drawing.Point(617, 516)
        Me._ctlLabel_220.Name = "_ctlLabel_220"
        Me._ctlLabel_220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_220.Size = New System.Drawing.Size(47, 10)
        Me._ctlLabel_220.TabIndex = 219
        Me._ctlLabel_220.Text = "U. S. L. && H."
        '
        '_ctlLabel_221
        '
        Me._ctlLabel_221.AutoSize = True
        Me._ctlLabel_221.BackColor = System.Drawing.Color.White
        Me._ctlLabel_221.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_221.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_221.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_221, CType(221, Short))
        Me._ctlLabel_221.Location = New System.Drawing.Point(623, 516)
        Me._ctlLabel_221.Name = "_ctlLabel_221"
        Me._ctlLabel_221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_221.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_221.TabIndex = 220
        '
        '_ctlLabel_222
        '
        Me._ctlLabel_222.AutoSize = True
        Me._ctlLabel_222.BackColor = System.Drawing.Color.White
        Me._ctlLabel_222.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_222.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_222.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_222, CType(222, Short))
        Me._ctlLabel_222.Location = New System.Drawing.Point(626, 516)
        Me._ctlLabel_222.Name = "_ctlLabel_222"
        Me._ctlLabel_222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_222.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_222.TabIndex = 221
        '
        '_ctlLabel_223
        '
        Me._ctlLabel_223.AutoSize = True
        Me._ctlLabel_223.BackColor = System.Drawing.Color.White
        Me._ctlLabel_223.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_223.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_223.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_223, CType(223, Short))
        Me._ctlLabel_223.Location = New System.Drawing.Point(631, 516)
        Me._ctlLabel_223.Name = "_ctlLabel_223"
        Me._ctlLabel_223.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_223.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_223.TabIndex = 222
        '
        '_ctlLabel_224
        '
        Me._ctlLabel_224.AutoSize = True
        Me._ctlLabel_224.BackColor = System.Drawing.Color.White
        Me._ctlLabel_224.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_224.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_224.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_224, CType(224, Short))
        Me._ctlLabel_224.Location = New System.Drawing.Point(633, 516)
        Me._ctlLabel_224.Name = "_ctlLabel_224"
        Me._ctlLabel_224.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_224.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_224.TabIndex = 223
        '
        '_ctlLabel_225
        '
        Me._ctlLabel_225.AutoSize = True
        Me._ctlLabel_225.BackColor = System.Drawing.Color.White
        Me._ctlLabel_225.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_225.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_225.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_225, CType(225, Short))
        Me._ctlLabel_225.Location = New System.Drawing.Point(638, 516)
        Me._ctlLabel_225.Name = "_ctlLabel_225"
        Me._ctlLabel_225.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_225.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_225.TabIndex = 224
        '
        '_ctlLabel_226
        '
        Me._ctlLabel_226.AutoSize = True
        Me._ctlLabel_226.BackColor = System.Drawing.Color.White
        Me._ctlLabel_226.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_226.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_226.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_226, CType(226, Short))
        Me._ctlLabel_226.Location = New System.Drawing.Point(643, 516)
        Me._ctlLabel_226.Name = "_ctlLabel_226"
        Me._ctlLabel_226.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_226.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_226.TabIndex = 225
        '
        '_ctlLabel_227
        '
        Me._ctlLabel_227.AutoSize = True
        Me._ctlLabel_227.BackColor = System.Drawing.Color.White
        Me._ctlLabel_227.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_227.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_227.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_227, CType(227, Short))
        Me._ctlLabel_227.Location = New System.Drawing.Point(651, 516)
        Me._ctlLabel_227.Name = "_ctlLabel_227"
        Me._ctlLabel_227.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_227.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_227.TabIndex = 226
        '
        '_ctlLabel_228
        '
        Me._ctlLabel_228.AutoSize = True
        Me._ctlLabel_228.BackColor = System.Drawing.Color.White
        Me._ctlLabel_228.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_228.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_228.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_228, CType(228, Short))
        Me._ctlLabel_228.Location = New System.Drawing.Point(657, 516)
        Me._ctlLabel_228.Name = "_ctlLabel_228"
        Me._ctlLabel_228.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_228.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_228.TabIndex = 227
        '
        '_ctlLabel_229
        '
        Me._ctlLabel_229.AutoSize = True
        Me._ctlLabel_229.BackColor = System.Drawing.Color.White
        Me._ctlLabel_229.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_229.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_229.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_229, CType(229, Short))
        Me._ctlLabel_229.Location = New System.Drawing.Point(704, 519)
        Me._ctlLabel_229.Name = "_ctlLabel_229"
        Me._ctlLabel_229.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_229.Size = New System.Drawing.Size(59, 10)
        Me._ctlLabel_229.TabIndex = 228
        Me._ctlLabel_229.Text = "CARE OPTION"
        '
        '_ctlLabel_230
        '
        Me._ctlLabel_230.AutoSize = True
        Me._ctlLabel_230.BackColor = System.Drawing.Color.White
        Me._ctlLabel_230.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_230.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_230.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_230, CType(230, Short))
        Me._ctlLabel_230.Location = New System.Drawing.Point(727, 518)
        Me._ctlLabel_230.Name = "_ctlLabel_230"
        Me._ctlLabel_230.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_230.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_230.TabIndex = 229
        '
        '_ctlLabel_231
        '
        Me._ctlLabel_231.AutoSize = True
        Me._ctlLabel_231.BackColor = System.Drawing.Color.White
        Me._ctlLabel_231.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_231.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_231.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_231, CType(231, Short))
        Me._ctlLabel_231.Location = New System.Drawing.Point(617, 527)
        Me._ctlLabel_231.Name = "_ctlLabel_231"
        Me._ctlLabel_231.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_231.Size = New System.Drawing.Size(53, 10)
        Me._ctlLabel_231.TabIndex = 230
        Me._ctlLabel_231.Text = "VOLUNTARY"
        '
        '_ctlLabel_232
        '
        Me._ctlLabel_232.AutoSize = True
        Me._ctlLabel_232.BackColor = System.Drawing.Color.White
        Me._ctlLabel_232.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_232.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_232.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_232, CType(232, Short))
        Me._ctlLabel_232.Location = New System.Drawing.Point(110, 532)
        Me._ctlLabel_232.Name = "_ctlLabel_232"
        Me._ctlLabel_232.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_232.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_232.TabIndex = 231
        Me._ctlLabel_232.Text = "$"
        '
        '_ctlLabel_233
        '
        Me._ctlLabel_233.AutoSize = True
        Me._ctlLabel_233.BackColor = System.Drawing.Color.White
        Me._ctlLabel_233.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_233.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_233.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_233, CType(233, Short))
        Me._ctlLabel_233.Location = New System.Drawing.Point(226, 532)
        Me._ctlLabel_233.Name = "_ctlLabel_233"
        Me._ctlLabel_233.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_233.Size = New System.Drawing.Size(95, 10)
        Me._ctlLabel_233.TabIndex = 232
        Me._ctlLabel_233.Text = "DISEASE - POLICY LIMIT"
        '
        '_ctlLabel_234
        '
        Me._ctlLabel_234.AutoSize = True
        Me._ctlLabel_234.BackColor = System.Drawing.Color.White
        Me._ctlLabel_234.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_234.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_234.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_234, CType(234, Short))
        Me._ctlLabel_234.Location = New System.Drawing.Point(261, 532)
        Me._ctlLabel_234.Name = "_ctlLabel_234"
        Me._ctlLabel_234.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_234.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_234.TabIndex = 233
        '
        '_ctlLabel_235
        '
        Me._ctlLabel_235.AutoSize = True
        Me._ctlLabel_235.BackColor = System.Drawing.Color.White
        Me._ctlLabel_235.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_235.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_235.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_235, CType(235, Short))
        Me._ctlLabel_235.Location = New System.Drawing.Point(264, 532)
        Me._ctlLabel_235.Name = "_ctlLabel_235"
        Me._ctlLabel_235.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_235.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_235.TabIndex = 234
        '
        '_ctlLabel_236
        '
        Me._ctlLabel_236.AutoSize = True
        Me._ctlLabel_236.BackColor = System.Drawing.Color.White
        Me._ctlLabel_236.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_236.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_236.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_236, CType(236, Short))
        Me._ctlLabel_236.Location = New System.Drawing.Point(295, 532)
        Me._ctlLabel_236.Name = "_ctlLabel_236"
        Me._ctlLabel_236.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_236.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_236.TabIndex = 235
        '
        '_ctlLabel_237
        '
        Me._ctlLabel_237.AutoSize = True
        Me._ctlLabel_237.BackColor = System.Drawing.Color.White
        Me._ctlLabel_237.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_237.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_237.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_237, CType(237, Short))
        Me._ctlLabel_237.Location = New System.Drawing.Point(473, 532)
        Me._ctlLabel_237.Name = "_ctlLabel_237"
        Me._ctlLabel_237.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_237.Size = New System.Drawing.Size(49, 10)
        Me._ctlLabel_237.TabIndex = 236
        Me._ctlLabel_237.Text = "INDEMNITY"
        '
        '_ctlLabel_238
        '
        Me._ctlLabel_238.AutoSize = True
        Me._ctlLabel_238.BackColor = System.Drawing.Color.White
        Me._ctlLabel_238.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_238.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_238.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_238, CType(238, Short))
        Me._ctlLabel_238.Location = New System.Drawing.Point(617, 535)
        Me._ctlLabel_238.Name = "_ctlLabel_238"
        Me._ctlLabel_238.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_238.Size = New System.Drawing.Size(29, 10)
        Me._ctlLabel_238.TabIndex = 237
        Me._ctlLabel_238.Text = "COMP"
        '
        '_ctlLabel_239
        '
        Me._ctlLabel_239.AutoSize = True
        Me._ctlLabel_239.BackColor = System.Drawing.Color.White
        Me._ctlLabel_239.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_239.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_239.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_239, CType(239, Short))
        Me._ctlLabel_239.Location = New System.Drawing.Point(110, 548)
        Me._ctlLabel_239.Name = "_ctlLabel_239"
        Me._ctlLabel_239.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_239.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_239.TabIndex = 238
        Me._ctlLabel_239.Text = "$"
        '
        '_ctlLabel_240
        '
        Me._ctlLabel_240.AutoSize = True
        Me._ctlLabel_240.BackColor = System.Drawing.Color.White
        Me._ctlLabel_240.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_240.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_240.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_240, CType(240, Short))
        Me._ctlLabel_240.Location = New System.Drawing.Point(226, 548)
        Me._ctlLabel_240.Name = "_ctlLabel_240"
        Me._ctlLabel_240.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_240.Size = New System.Drawing.Size(111, 10)
        Me._ctlLabel_240.TabIndex = 239
        Me._ctlLabel_240.Text = "DISEASE - EACH EMPLOYEE"
        '
        '_ctlLabel_241
        '
        Me._ctlLabel_241.AutoSize = True
        Me._ctlLabel_241.BackColor = System.Drawing.Color.White
        Me._ctlLabel_241.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_241.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_241.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_241, CType(241, Short))
        Me._ctlLabel_241.Location = New System.Drawing.Point(261, 548)
        Me._ctlLabel_241.Name = "_ctlLabel_241"
        Me._ctlLabel_241.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_241.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_241.TabIndex = 240
        '
        '_ctlLabel_242
        '
        Me._ctlLabel_242.AutoSize = True
        Me._ctlLabel_242.BackColor = System.Drawing.Color.White
        Me._ctlLabel_242.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_242.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_242.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_242, CType(242, Short))
        Me._ctlLabel_242.Location = New System.Drawing.Point(264, 548)
        Me._ctlLabel_242.Name = "_ctlLabel_242"
        Me._ctlLabel_242.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_242.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_242.TabIndex = 241
        '
        '_ctlLabel_243
        '
        Me._ctlLabel_243.AutoSize = True
        Me._ctlLabel_243.BackColor = System.Drawing.Color.White
        Me._ctlLabel_243.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_243.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_243.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_243, CType(243, Short))
        Me._ctlLabel_243.Location = New System.Drawing.Point(288, 548)
        Me._ctlLabel_243.Name = "_ctlLabel_243"
        Me._ctlLabel_243.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_243.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_243.TabIndex = 242
        '
        '_ctlLabel_244
        '
        Me._ctlLabel_244.AutoSize = True
        Me._ctlLabel_244.BackColor = System.Drawing.Color.White
        Me._ctlLabel_244.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_244.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_244.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_244, CType(244, Short))
        Me._ctlLabel_244.Location = New System.Drawing.Point(617, 548)
        Me._ctlLabel_244.Name = "_ctlLabel_244"
        Me._ctlLabel_244.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_244.Size = New System.Drawing.Size(60, 10)
        Me._ctlLabel_244.TabIndex = 243
        Me._ctlLabel_244.Text = "FOREIGN COV"
        '
        '_ctlLabel_245
        '
        Me._ctlLabel_245.AutoSize = True
        Me._ctlLabel_245.BackColor = System.Drawing.Color.White
        Me._ctlLabel_245.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_245.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_245.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_245, CType(245, Short))
        Me._ctlLabel_245.Location = New System.Drawing.Point(654, 548)
        Me._ctlLabel_245.Name = "_ctlLabel_245"
        Me._ctlLabel_245.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_245.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_245.TabIndex = 244
        '
        '_ctlLabel_246
        '
        Me._ctlLabel_246.AutoSize = True
        Me._ctlLabel_246.BackColor = System.Drawing.Color.White
        Me._ctlLabel_246.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_246.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_246.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_246, CType(246, Short))
        Me._ctlLabel_246.Location = New System.Drawing.Point(8, 561)
        Me._ctlLabel_246.Name = "_ctlLabel_246"
        Me._ctlLabel_246.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_246.Size = New System.Drawing.Size(132, 10)
        Me._ctlLabel_246.TabIndex = 245
        Me._ctlLabel_246.Text = "DIVIDEND PLAN / SAFETY GROUP"
        '
        '_ctlLabel_247
        '
        Me._ctlLabel_247.AutoSize = True
        Me._ctlLabel_247.BackColor = System.Drawing.Color.White
        Me._ctlLabel_247.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_247.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_247.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_247, CType(247, Short))
        Me._ctlLabel_247.Location = New System.Drawing.Point(48, 561)
        Me._ctlLabel_247.Name = "_ctlLabel_247"
        Me._ctlLabel_247.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_247.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_247.TabIndex = 246
        '
        '_ctlLabel_248
        '
        Me._ctlLabel_248.AutoSize = True
        Me._ctlLabel_248.BackColor = System.Drawing.Color.White
        Me._ctlLabel_248.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_248.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_248.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_248, CType(248, Short))
        Me._ctlLabel_248.Location = New System.Drawing.Point(68, 561)
        Me._ctlLabel_248.Name = "_ctlLabel_248"
        Me._ctlLabel_248.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_248.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_248.TabIndex = 247
        '
        '_ctlLabel_249
        '
        Me._ctlLabel_249.AutoSize = True
        Me._ctlLabel_249.BackColor = System.Drawing.Color.White
        Me._ctlLabel_249.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_249.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_249.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_249, CType(249, Short))
        Me._ctlLabel_249.Location = New System.Drawing.Point(71, 561)
        Me._ctlLabel_249.Name = "_ctlLabel_249"
        Me._ctlLabel_249.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_249.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_249.TabIndex = 248
        '
        '_ctlLabel_250
        '
        Me._ctlLabel_250.AutoSize = True
        Me._ctlLabel_250.BackColor = System.Drawing.Color.White
        Me._ctlLabel_250.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_250.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_250.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_250, CType(250, Short))
        Me._ctlLabel_250.Location = New System.Drawing.Point(103, 561)
        Me._ctlLabel_250.Name = "_ctlLabel_250"
        Me._ctlLabel_250.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_250.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_250.TabIndex = 249
        '
        '_ctlLabel_251
        '
        Me._ctlLabel_251.AutoSize = True
        Me._ctlLabel_251.BackColor = System.Drawing.Color.White
        Me._ctlLabel_251.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_251.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_251.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_251, CType(251, Short))
        Me._ctlLabel_251.Location = New System.Drawing.Point(185, 561)
        Me._ctlLabel_251.Name = "_ctlLabel_251"
        Me._ctlLabel_251.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_251.Size = New System.Drawing.Size(152, 10)
        Me._ctlLabel_251.TabIndex = 250
        Me._ctlLabel_251.Text = "ADDITIONAL COMPANY INFORMATION"
        '
        '_ctlLabel_252
        '
        Me._ctlLabel_252.AutoSize = True
        Me._ctlLabel_252.BackColor = System.Drawing.Color.White
        Me._ctlLabel_252.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_252.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_252.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_252, CType(252, Short))
        Me._ctlLabel_252.Location = New System.Drawing.Point(236, 561)
        Me._ctlLabel_252.Name = "_ctlLabel_252"
        Me._ctlLabel_252.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_252.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_252.TabIndex = 251
        '
        '_ctlLabel_253
        '
        Me._ctlLabel_253.AutoSize = True
        Me._ctlLabel_253.BackColor = System.Drawing.Color.White
        Me._ctlLabel_253.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_253.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_253.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_253, CType(253, Short))
        Me._ctlLabel_253.Location = New System.Drawing.Point(279, 561)
        Me._ctlLabel_253.Name = "_ctlLabel_253"
        Me._ctlLabel_253.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_253.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_253.TabIndex = 252
        '
        '_ctlLabel_254
        '
        Me._ctlLabel_254.AutoSize = True
        Me._ctlLabel_254.BackColor = System.Drawing.Color.White
        Me._ctlLabel_254.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_254.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_254.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_254, CType(254, Short))
        Me._ctlLabel_254.Location = New System.Drawing.Point(8, 592)
        Me._ctlLabel_254.Name = "_ctlLabel_254"
        Me._ctlLabel_254.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_254.Size = New System.Drawing.Size(117, 14)
        Me._ctlLabel_254.TabIndex = 253
        Me._ctlLabel_254.Text = "RATING INFORMATION"
        '
        '_ctlLabel_255
        '
        Me._ctlLabel_255.AutoSize = True
        Me._ctlLabel_255.BackColor = System.Drawing.Color.White
        Me._ctlLabel_255.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_255.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_255.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_255, CType(255, Short))
        Me._ctlLabel_255.Location = New System.Drawing.Point(54, 592)
        Me._ctlLabel_255.Name = "_ctlLabel_255"
        Me._ctlLabel_255.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_255.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_255.TabIndex = 254
        '
        '_ctlLabel_256
        '
        Me._ctlLabel_256.AutoSize = True
        Me._ctlLabel_256.BackColor = System.Drawing.Color.White
        Me._ctlLabel_256.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_256.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_256.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_256, CType(256, Short))
        Me._ctlLabel_256.Location = New System.Drawing.Point(432, 609)
        Me._ctlLabel_256.Name = "_ctlLabel_256"
        Me._ctlLabel_256.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_256.Size = New System.Drawing.Size(58, 10)
        Me._ctlLabel_256.TabIndex = 255
        Me._ctlLabel_256.Text = "# EMPLOYEES"
        '
        '_ctlLabel_257
        '
        Me._ctlLabel_257.AutoSize = True
        Me._ctlLabel_257.BackColor = System.Drawing.Color.White
        Me._ctlLabel_257.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_257.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_257.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_257, CType(257, Short))
        Me._ctlLabel_257.Location = New System.Drawing.Point(440, 609)
        Me._ctlLabel_257.Name = "_ctlLabel_257"
        Me._ctlLabel_257.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_257.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_257.TabIndex = 256
        '
        '_ctlLabel_258
        '
        Me._ctlLabel_258.AutoSize = True
        Me._ctlLabel_258.BackColor = System.Drawing.Color.White
        Me._ctlLabel_258.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_258.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_258.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_258, CType(258, Short))
        Me._ctlLabel_258.Location = New System.Drawing.Point(138, 614)
        Me._ctlLabel_258.Name = "_ctlLabel_258"
        Me._ctlLabel_258.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_258.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_258.TabIndex = 257
        '
        '_ctlLabel_259
        '
        Me._ctlLabel_259.AutoSize = True
        Me._ctlLabel_259.BackColor = System.Drawing.Color.White
        Me._ctlLabel_259.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_259.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_259.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_259, CType(259, Short))
        Me._ctlLabel_259.Location = New System.Drawing.Point(525, 610)
        Me._ctlLabel_259.Name = "_ctlLabel_259"
        Me._ctlLabel_259.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_259.Size = New System.Drawing.Size(50, 10)
        Me._ctlLabel_259.TabIndex = 258
        Me._ctlLabel_259.Text = "ESTIMATED"
        '
        '_ctlLabel_260
        '
        Me._ctlLabel_260.AutoSize = True
        Me._ctlLabel_260.BackColor = System.Drawing.Color.White
        Me._ctlLabel_260.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_260.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_260.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_260, CType(260, Short))
        Me._ctlLabel_260.Location = New System.Drawing.Point(7, 620)
        Me._ctlLabel_260.Name = "_ctlLabel_260"
        Me._ctlLabel_260.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_260.Size = New System.Drawing.Size(30, 10)
        Me._ctlLabel_260.TabIndex = 259
        Me._ctlLabel_260.Text = "STATE"
        '
        '_ctlLabel_261
        '
        Me._ctlLabel_261.AutoSize = True
        Me._ctlLabel_261.BackColor = System.Drawing.Color.White
        Me._ctlLabel_261.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_261.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_261.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_261, CType(261, Short))
        Me._ctlLabel_261.Location = New System.Drawing.Point(43, 620)
        Me._ctlLabel_261.Name = "_ctlLabel_261"
        Me._ctlLabel_261.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_261.Size = New System.Drawing.Size(21, 10)
        Me._ctlLabel_261.TabIndex = 260
        Me._ctlLabel_261.Text = "LOC"
        '
        '_ctlLabel_262
        '
        Me._ctlLabel_262.AutoSize = True
        Me._ctlLabel_262.BackColor = System.Drawing.Color.White
        Me._ctlLabel_262.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_262.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_262.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_262, CType(262, Short))
        Me._ctlLabel_262.Location = New System.Drawing.Point(74, 620)
        Me._ctlLabel_262.Name = "_ctlLabel_262"
        Me._ctlLabel_262.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_262.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_262.TabIndex = 261
        Me._ctlLabel_262.Text = "CLASS CODE"
        '
        '_ctlLabel_263
        '
        Me._ctlLabel_263.AutoSize = True
        Me._ctlLabel_263.BackColor = System.Drawing.Color.White
        Me._ctlLabel_263.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_263.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_263.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_263, CType(263, Short))
        Me._ctlLabel_263.Location = New System.Drawing.Point(102, 620)
        Me._ctlLabel_263.Name = "_ctlLabel_263"
        Me._ctlLabel_263.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_263.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_263.TabIndex = 262
        '
        '_ctlLabel_264
        '
        Me._ctlLabel_264.AutoSize = True
        Me._ctlLabel_264.BackColor = System.Drawing.Color.White
        Me._ctlLabel_264.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_264.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_264.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_264, CType(264, Short))
        Me._ctlLabel_264.Location = New System.Drawing.Point(218, 620)
        Me._ctlLabel_264.Name = "_ctlLabel_264"
        Me._ctlLabel_264.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_264.Size = New System.Drawing.Size(166, 10)
        Me._ctlLabel_264.TabIndex = 263
        Me._ctlLabel_264.Text = "CATEGORIES , DUTIES , CLASSIFICATIONS"
        '
        '_ctlLabel_265
        '
        Me._ctlLabel_265.AutoSize = True
        Me._ctlLabel_265.BackColor = System.Drawing.Color.White
        Me._ctlLabel_265.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_265.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_265.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_265, CType(265, Short))
        Me._ctlLabel_265.Location = New System.Drawing.Point(269, 620)
        Me._ctlLabel_265.Name = "_ctlLabel_265"
        Me._ctlLabel_265.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_265.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_265.TabIndex = 264
        '
        '_ctlLabel_266
        '
        Me._ctlLabel_266.AutoSize = True
        Me._ctlLabel_266.BackColor = System.Drawing.Color.White
        Me._ctlLabel_266.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_266.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_266.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_266, CType(266, Short))
        Me._ctlLabel_266.Location = New System.Drawing.Point(274, 620)
        Me._ctlLabel_266.Name = "_ctlLabel_266"
        Me._ctlLabel_266.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_266.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_266.TabIndex = 265
        '
        '_ctlLabel_267
        '
        Me._ctlLabel_267.AutoSize = True
        Me._ctlLabel_267.BackColor = System.Drawing.Color.White
        Me._ctlLabel_267.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_267.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_267.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_267, CType(267, Short))
        Me._ctlLabel_267.Location = New System.Drawing.Point(302, 620)
        Me._ctlLabel_267.Name = "_ctlLabel_267"
        Me._ctlLabel_267.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_267.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_267.TabIndex = 266
        '
        '_ctlLabel_268
        '
        Me._ctlLabel_268.AutoSize = True
        Me._ctlLabel_268.BackColor = System.Drawing.Color.White
        Me._ctlLabel_268.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_268.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_268.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_268, CType(268, Short))
        Me._ctlLabel_268.Location = New System.Drawing.Point(307, 620)
        Me._ctlLabel_268.Name = "_ctlLabel_268"
        Me._ctlLabel_268.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_268.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_268.TabIndex = 267
        '
        '_ctlLabel_269
        '
        Me._ctlLabel_269.AutoSize = True
        Me._ctlLabel_269.BackColor = System.Drawing.Color.White
        Me._ctlLabel_269.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_269.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_269.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_269, CType(269, Short))
        Me._ctlLabel_269.Location = New System.Drawing.Point(696, 616)
        Me._ctlLabel_269.Name = "_ctlLabel_269"
        Me._ctlLabel_269.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_269.Size = New System.Drawing.Size(50, 10)
        Me._ctlLabel_269.TabIndex = 268
        Me._ctlLabel_269.Text = "ESTIMATED"
        '
        '_ctlLabel_270
        '
        Me._ctlLabel_270.AutoSize = True
        Me._ctlLabel_270.BackColor = System.Drawing.Color.White
        Me._ctlLabel_270.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_270.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_270.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_270, CType(270, Short))
        Me._ctlLabel_270.Location = New System.Drawing.Point(138, 622)
        Me._ctlLabel_270.Name = "_ctlLabel_270"
        Me._ctlLabel_270.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_270.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_270.TabIndex = 269
        '
        '_ctlLabel_271
        '
        Me._ctlLabel_271.AutoSize = True
        Me._ctlLabel_271.BackColor = System.Drawing.Color.White
        Me._ctlLabel_271.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_271.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_271.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_271, CType(271, Short))
        Me._ctlLabel_271.Location = New System.Drawing.Point(531, 618)
        Me._ctlLabel_271.Name = "_ctlLabel_271"
        Me._ctlLabel_271.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_271.Size = New System.Drawing.Size(37, 10)
        Me._ctlLabel_271.TabIndex = 270
        Me._ctlLabel_271.Text = "ANNUAL"
        '
        '_ctlLabel_272
        '
        Me._ctlLabel_272.AutoSize = True
        Me._ctlLabel_272.BackColor = System.Drawing.Color.White
        Me._ctlLabel_272.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_272.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_272.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_272, CType(272, Short))
        Me._ctlLabel_272.Location = New System.Drawing.Point(435, 622)
        Me._ctlLabel_272.Name = "_ctlLabel_272"
        Me._ctlLabel_272.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_272.Size = New System.Drawing.Size(26, 10)
        Me._ctlLabel_272.TabIndex = 271
        Me._ctlLabel_272.Text = "FULL "
        '
        '_ctlLabel_273
        '
        Me._ctlLabel_273.AutoSize = True
        Me._ctlLabel_273.BackColor = System.Drawing.Color.White
        Me._ctlLabel_273.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_273.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_273.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_273, CType(273, Short))
        Me._ctlLabel_273.Location = New System.Drawing.Point(468, 622)
        Me._ctlLabel_273.Name = "_ctlLabel_273"
        Me._ctlLabel_273.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_273.Size = New System.Drawing.Size(26, 10)
        Me._ctlLabel_273.TabIndex = 272
        Me._ctlLabel_273.Text = "PART"
        '
        '_ctlLabel_274
        '
        Me._ctlLabel_274.AutoSize = True
        Me._ctlLabel_274.BackColor = System.Drawing.Color.White
        Me._ctlLabel_274.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_274.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_274.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_274, CType(274, Short))
        Me._ctlLabel_274.Location = New System.Drawing.Point(624, 620)
        Me._ctlLabel_274.Name = "_ctlLabel_274"
        Me._ctlLabel_274.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_274.Size = New System.Drawing.Size(26, 10)
        Me._ctlLabel_274.TabIndex = 273
        Me._ctlLabel_274.Text = "RATE"
        '
        '_ctlLabel_275
        '
        Me._ctlLabel_275.AutoSize = True
        Me._ctlLabel_275.BackColor = System.Drawing.Color.White
        Me._ctlLabel_275.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_275.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_275.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_275, CType(275, Short))
        Me._ctlLabel_275.Location = New System.Drawing.Point(517, 626)
        Me._ctlLabel_275.Name = "_ctlLabel_275"
        Me._ctlLabel_275.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_275.Size = New System.Drawing.Size(70, 10)
        Me._ctlLabel_275.TabIndex = 274
        Me._ctlLabel_275.Text = "REMUNERATION"
        '
        '_ctlLabel_276
        '
        Me._ctlLabel_276.AutoSize = True
        Me._ctlLabel_276.BackColor = System.Drawing.Color.White
        Me._ctlLabel_276.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_276.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_276.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_276, CType(276, Short))
        Me._ctlLabel_276.Location = New System.Drawing.Point(682, 624)
        Me._ctlLabel_276.Name = "_ctlLabel_276"
        Me._ctlLabel_276.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_276.Size = New System.Drawing.Size(77, 10)
        Me._ctlLabel_276.TabIndex = 275
        Me._ctlLabel_276.Text = "ANNUAL PREMIUM"
        '
        '_ctlLabel_277
        '
        Me._ctlLabel_277.AutoSize = True
        Me._ctlLabel_277.BackColor = System.Drawing.Color.White
        Me._ctlLabel_277.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_277.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_277.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_277, CType(277, Short))
        Me._ctlLabel_277.Location = New System.Drawing.Point(718, 624)
        Me._ctlLabel_277.Name = "_ctlLabel_277"
        Me._ctlLabel_277.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_277.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_277.TabIndex = 276
        '
        '_ctlLabel_278
        '
        Me._ctlLabel_278.AutoSize = True
        Me._ctlLabel_278.BackColor = System.Drawing.Color.White
        Me._ctlLabel_278.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_278.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_278.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_278, CType(278, Short))
        Me._ctlLabel_278.Location = New System.Drawing.Point(435, 630)
        Me._ctlLabel_278.Name = "_ctlLabel_278"
        Me._ctlLabel_278.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_278.Size = New System.Drawing.Size(26, 10)
        Me._ctlLabel_278.TabIndex = 277
        Me._ctlLabel_278.Text = "TIME "
        '
        '_ctlLabel_279
        '
        Me._ctlLabel_279.AutoSize = True
        Me._ctlLabel_279.BackColor = System.Drawing.Color.White
        Me._ctlLabel_279.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_279.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_279.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_279, CType(279, Short))
        Me._ctlLabel_279.Location = New System.Drawing.Point(469, 630)
        Me._ctlLabel_279.Name = "_ctlLabel_279"
        Me._ctlLabel_279.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_279.Size = New System.Drawing.Size(24, 10)
        Me._ctlLabel_279.TabIndex = 278
        Me._ctlLabel_279.Text = "TIME"
        '
        '_ctlLabel_280
        '
        Me._ctlLabel_280.AutoSize = True
        Me._ctlLabel_280.BackColor = System.Drawing.Color.White
        Me._ctlLabel_280.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_280.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_280.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_280, CType(280, Short))
        Me._ctlLabel_280.Location = New System.Drawing.Point(8, 768)
        Me._ctlLabel_280.Name = "_ctlLabel_280"
        Me._ctlLabel_280.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_280.Size = New System.Drawing.Size(211, 10)
        Me._ctlLabel_280.TabIndex = 279
        Me._ctlLabel_280.Text = "SPECIFY ADDITIONAL COVERAGES / ENDORSEMENTS"
        '
        '_ctlLabel_281
        '
        Me._ctlLabel_281.AutoSize = True
        Me._ctlLabel_281.BackColor = System.Drawing.Color.White
        Me._ctlLabel_281.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_281.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_281.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_281, CType(281, Short))
        Me._ctlLabel_281.Location = New System.Drawing.Point(42, 768)
        Me._ctlLabel_281.Name = "_ctlLabel_281"
        Me._ctlLabel_281.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_281.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_281.TabIndex = 280
        '
        '_ctlLabel_282
        '
        Me._ctlLabel_282.AutoSize = True
        Me._ctlLabel_282.BackColor = System.Drawing.Color.White
        Me._ctlLabel_282.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_282.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_282.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_282, CType(282, Short))
        Me._ctlLabel_282.Location = New System.Drawing.Point(93, 768)
        Me._ctlLabel_282.Name = "_ctlLabel_282"
        Me._ctlLabel_282.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_282.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_282.TabIndex = 281
        '
        '_ctlLabel_283
        '
        Me._ctlLabel_283.AutoSize = True
        Me._ctlLabel_283.BackColor = System.Drawing.Color.White
        Me._ctlLabel_283.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_283.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_283.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_283, CType(283, Short))
        Me._ctlLabel_283.Location = New System.Drawing.Point(141, 768)
        Me._ctlLabel_283.Name = "_ctlLabel_283"
        Me._ctlLabel_283.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_283.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_283.TabIndex = 282
        '
        '_ctlLabel_284
        '
        Me._ctlLabel_284.AutoSize = True
        Me._ctlLabel_284.BackColor = System.Drawing.Color.White
        Me._ctlLabel_284.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_284.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_284.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_284, CType(284, Short))
        Me._ctlLabel_284.Location = New System.Drawing.Point(143, 768)
        Me._ctlLabel_284.Name = "_ctlLabel_284"
        Me._ctlLabel_284.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_284.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_284.TabIndex = 283
        '
        '_ctlLabel_285
        '
        Me._ctlLabel_285.AutoSize = True
        Me._ctlLabel_285.BackColor = System.Drawing.Color.White
        Me._ctlLabel_285.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_285.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_285.ForeColor = System.Drawing.SystemColors.ControlText
	End Sub
#End Region 
End Class
