Partial Friend Class frmAutoIDCard
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart5()
		_ctlLabel_218.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_218.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_218, CType(218, Short))
		_ctlLabel_218.Location = New System.Drawing.Point(472, 513)
		_ctlLabel_218.Name = "_ctlLabel_218"
		_ctlLabel_218.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_218.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_218.TabIndex = 217
		_ctlLabel_219.AutoSize = True
		_ctlLabel_219.BackColor = System.Drawing.Color.White
		_ctlLabel_219.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_219.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_219.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_219, CType(219, Short))
		_ctlLabel_219.Location = New System.Drawing.Point(483, 513)
		_ctlLabel_219.Name = "_ctlLabel_219"
		_ctlLabel_219.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_219.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_219.TabIndex = 218
		_ctlLabel_220.AutoSize = True
		_ctlLabel_220.BackColor = System.Drawing.Color.White
		_ctlLabel_220.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_220.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_220.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_220, CType(220, Short))
		_ctlLabel_220.Location = New System.Drawing.Point(519, 513)
		_ctlLabel_220.Name = "_ctlLabel_220"
		_ctlLabel_220.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_220.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_220.TabIndex = 219
		_ctlLabel_221.AutoSize = True
		_ctlLabel_221.BackColor = System.Drawing.Color.White
		_ctlLabel_221.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_221.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_221.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_221, CType(221, Short))
		_ctlLabel_221.Location = New System.Drawing.Point(559, 513)
		_ctlLabel_221.Name = "_ctlLabel_221"
		_ctlLabel_221.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_221.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_221.TabIndex = 220
		_ctlLabel_222.AutoSize = True
		_ctlLabel_222.BackColor = System.Drawing.Color.White
		_ctlLabel_222.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_222.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_222.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_222, CType(222, Short))
		_ctlLabel_222.Location = New System.Drawing.Point(588, 513)
		_ctlLabel_222.Name = "_ctlLabel_222"
		_ctlLabel_222.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_222.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_222.TabIndex = 221
		_ctlLabel_223.AutoSize = True
		_ctlLabel_223.BackColor = System.Drawing.Color.White
		_ctlLabel_223.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_223.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_223.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_223, CType(223, Short))
		_ctlLabel_223.Location = New System.Drawing.Point(604, 513)
		_ctlLabel_223.Name = "_ctlLabel_223"
		_ctlLabel_223.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_223.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_223.TabIndex = 222
		_ctlLabel_224.AutoSize = True
		_ctlLabel_224.BackColor = System.Drawing.Color.White
		_ctlLabel_224.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_224.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_224.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_224, CType(224, Short))
		_ctlLabel_224.Location = New System.Drawing.Point(627, 513)
		_ctlLabel_224.Name = "_ctlLabel_224"
		_ctlLabel_224.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_224.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_224.TabIndex = 223
		_ctlLabel_225.AutoSize = True
		_ctlLabel_225.BackColor = System.Drawing.Color.White
		_ctlLabel_225.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_225.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_225.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_225, CType(225, Short))
		_ctlLabel_225.Location = New System.Drawing.Point(635, 513)
		_ctlLabel_225.Name = "_ctlLabel_225"
		_ctlLabel_225.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_225.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_225.TabIndex = 224
		_ctlLabel_226.AutoSize = True
		_ctlLabel_226.BackColor = System.Drawing.Color.White
		_ctlLabel_226.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_226.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_226.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_226, CType(226, Short))
		_ctlLabel_226.Location = New System.Drawing.Point(14, 525)
		_ctlLabel_226.Name = "_ctlLabel_226"
		_ctlLabel_226.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_226.Size = New System.Drawing.Size(103, 13)
		_ctlLabel_226.TabIndex = 225
		_ctlLabel_226.Text = "de la paz se la pide."
		_ctlLabel_227.AutoSize = True
		_ctlLabel_227.BackColor = System.Drawing.Color.White
		_ctlLabel_227.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_227.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_227.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_227, CType(227, Short))
		_ctlLabel_227.Location = New System.Drawing.Point(28, 525)
		_ctlLabel_227.Name = "_ctlLabel_227"
		_ctlLabel_227.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_227.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_227.TabIndex = 226
		_ctlLabel_228.AutoSize = True
		_ctlLabel_228.BackColor = System.Drawing.Color.White
		_ctlLabel_228.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_228.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_228.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_228, CType(228, Short))
		_ctlLabel_228.Location = New System.Drawing.Point(39, 525)
		_ctlLabel_228.Name = "_ctlLabel_228"
		_ctlLabel_228.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_228.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_228.TabIndex = 227
		_ctlLabel_229.AutoSize = True
		_ctlLabel_229.BackColor = System.Drawing.Color.White
		_ctlLabel_229.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_229.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_229.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_229, CType(229, Short))
		_ctlLabel_229.Location = New System.Drawing.Point(57, 525)
		_ctlLabel_229.Name = "_ctlLabel_229"
		_ctlLabel_229.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_229.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_229.TabIndex = 228
		_ctlLabel_230.AutoSize = True
		_ctlLabel_230.BackColor = System.Drawing.Color.White
		_ctlLabel_230.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_230.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_230.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_230, CType(230, Short))
		_ctlLabel_230.Location = New System.Drawing.Point(70, 525)
		_ctlLabel_230.Name = "_ctlLabel_230"
		_ctlLabel_230.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_230.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_230.TabIndex = 229
		_ctlLabel_231.AutoSize = True
		_ctlLabel_231.BackColor = System.Drawing.Color.White
		_ctlLabel_231.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_231.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_231.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_231, CType(231, Short))
		_ctlLabel_231.Location = New System.Drawing.Point(81, 525)
		_ctlLabel_231.Name = "_ctlLabel_231"
		_ctlLabel_231.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_231.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_231.TabIndex = 230
		_ctlLabel_232.AutoSize = True
		_ctlLabel_232.BackColor = System.Drawing.Color.White
		_ctlLabel_232.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_232.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_232.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_232, CType(232, Short))
		_ctlLabel_232.Location = New System.Drawing.Point(99, 525)
		_ctlLabel_232.Name = "_ctlLabel_232"
		_ctlLabel_232.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_232.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_232.TabIndex = 231
		_ctlLabel_233.AutoSize = True
		_ctlLabel_233.BackColor = System.Drawing.Color.White
		_ctlLabel_233.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_233.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_233.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_233, CType(233, Short))
		_ctlLabel_233.Location = New System.Drawing.Point(346, 545)
		_ctlLabel_233.Name = "_ctlLabel_233"
		_ctlLabel_233.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_233.Size = New System.Drawing.Size(311, 15)
		_ctlLabel_233.TabIndex = 232
		_ctlLabel_233.Text = "All drivers in Texas must carry liability insurance on their"
		_ctlLabel_234.AutoSize = True
		_ctlLabel_234.BackColor = System.Drawing.Color.White
		_ctlLabel_234.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_234.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_234.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_234, CType(234, Short))
		_ctlLabel_234.Location = New System.Drawing.Point(364, 545)
		_ctlLabel_234.Name = "_ctlLabel_234"
		_ctlLabel_234.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_234.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_234.TabIndex = 233
		_ctlLabel_235.AutoSize = True
		_ctlLabel_235.BackColor = System.Drawing.Color.White
		_ctlLabel_235.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_235.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_235.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_235, CType(235, Short))
		_ctlLabel_235.Location = New System.Drawing.Point(406, 545)
		_ctlLabel_235.Name = "_ctlLabel_235"
		_ctlLabel_235.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_235.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_235.TabIndex = 234
		_ctlLabel_236.AutoSize = True
		_ctlLabel_236.BackColor = System.Drawing.Color.White
		_ctlLabel_236.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_236.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_236.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_236, CType(236, Short))
		_ctlLabel_236.Location = New System.Drawing.Point(420, 545)
		_ctlLabel_236.Name = "_ctlLabel_236"
		_ctlLabel_236.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_236.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_236.TabIndex = 235
		_ctlLabel_237.AutoSize = True
		_ctlLabel_237.BackColor = System.Drawing.Color.White
		_ctlLabel_237.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_237.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_237.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_237, CType(237, Short))
		_ctlLabel_237.Location = New System.Drawing.Point(458, 545)
		_ctlLabel_237.Name = "_ctlLabel_237"
		_ctlLabel_237.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_237.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_237.TabIndex = 236
		_ctlLabel_238.AutoSize = True
		_ctlLabel_238.BackColor = System.Drawing.Color.White
		_ctlLabel_238.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_238.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_238.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_238, CType(238, Short))
		_ctlLabel_238.Location = New System.Drawing.Point(490, 545)
		_ctlLabel_238.Name = "_ctlLabel_238"
		_ctlLabel_238.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_238.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_238.TabIndex = 237
		_ctlLabel_239.AutoSize = True
		_ctlLabel_239.BackColor = System.Drawing.Color.White
		_ctlLabel_239.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_239.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_239.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_239, CType(239, Short))
		_ctlLabel_239.Location = New System.Drawing.Point(522, 545)
		_ctlLabel_239.Name = "_ctlLabel_239"
		_ctlLabel_239.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_239.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_239.TabIndex = 238
		_ctlLabel_240.AutoSize = True
		_ctlLabel_240.BackColor = System.Drawing.Color.White
		_ctlLabel_240.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_240.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_240.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_240, CType(240, Short))
		_ctlLabel_240.Location = New System.Drawing.Point(565, 545)
		_ctlLabel_240.Name = "_ctlLabel_240"
		_ctlLabel_240.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_240.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_240.TabIndex = 239
		_ctlLabel_241.AutoSize = True
		_ctlLabel_241.BackColor = System.Drawing.Color.White
		_ctlLabel_241.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_241.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_241.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_241, CType(241, Short))
		_ctlLabel_241.Location = New System.Drawing.Point(623, 545)
		_ctlLabel_241.Name = "_ctlLabel_241"
		_ctlLabel_241.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_241.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_241.TabIndex = 240
		_ctlLabel_242.AutoSize = True
		_ctlLabel_242.BackColor = System.Drawing.Color.White
		_ctlLabel_242.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_242.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_242.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_242, CType(242, Short))
		_ctlLabel_242.Location = New System.Drawing.Point(641, 545)
		_ctlLabel_242.Name = "_ctlLabel_242"
		_ctlLabel_242.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_242.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_242.TabIndex = 241
		_ctlLabel_243.AutoSize = True
		_ctlLabel_243.BackColor = System.Drawing.Color.White
		_ctlLabel_243.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_243.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_243.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_243, CType(243, Short))
		_ctlLabel_243.Location = New System.Drawing.Point(14, 551)
		_ctlLabel_243.Name = "_ctlLabel_243"
		_ctlLabel_243.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_243.Size = New System.Drawing.Size(266, 13)
		_ctlLabel_243.TabIndex = 242
		_ctlLabel_243.Text = "Todos los conductores en Texas deben de tener seguro"
		_ctlLabel_244.AutoSize = True
		_ctlLabel_244.BackColor = System.Drawing.Color.White
		_ctlLabel_244.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_244.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_244.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_244, CType(244, Short))
		_ctlLabel_244.Location = New System.Drawing.Point(45, 551)
		_ctlLabel_244.Name = "_ctlLabel_244"
		_ctlLabel_244.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_244.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_244.TabIndex = 243
		_ctlLabel_245.AutoSize = True
		_ctlLabel_245.BackColor = System.Drawing.Color.White
		_ctlLabel_245.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_245.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_245.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_245, CType(245, Short))
		_ctlLabel_245.Location = New System.Drawing.Point(60, 551)
		_ctlLabel_245.Name = "_ctlLabel_245"
		_ctlLabel_245.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_245.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_245.TabIndex = 244
		_ctlLabel_246.AutoSize = True
		_ctlLabel_246.BackColor = System.Drawing.Color.White
		_ctlLabel_246.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_246.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_246.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_246, CType(246, Short))
		_ctlLabel_246.Location = New System.Drawing.Point(118, 551)
		_ctlLabel_246.Name = "_ctlLabel_246"
		_ctlLabel_246.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_246.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_246.TabIndex = 245
		_ctlLabel_247.AutoSize = True
		_ctlLabel_247.BackColor = System.Drawing.Color.White
		_ctlLabel_247.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_247.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_247.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_247, CType(247, Short))
		_ctlLabel_247.Location = New System.Drawing.Point(132, 551)
		_ctlLabel_247.Name = "_ctlLabel_247"
		_ctlLabel_247.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_247.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_247.TabIndex = 246
		_ctlLabel_248.AutoSize = True
		_ctlLabel_248.BackColor = System.Drawing.Color.White
		_ctlLabel_248.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_248.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_248.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_248, CType(248, Short))
		_ctlLabel_248.Location = New System.Drawing.Point(162, 551)
		_ctlLabel_248.Name = "_ctlLabel_248"
		_ctlLabel_248.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_248.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_248.TabIndex = 247
		_ctlLabel_249.AutoSize = True
		_ctlLabel_249.BackColor = System.Drawing.Color.White
		_ctlLabel_249.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_249.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_249.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_249, CType(249, Short))
		_ctlLabel_249.Location = New System.Drawing.Point(191, 551)
		_ctlLabel_249.Name = "_ctlLabel_249"
		_ctlLabel_249.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_249.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_249.TabIndex = 248
		_ctlLabel_250.AutoSize = True
		_ctlLabel_250.BackColor = System.Drawing.Color.White
		_ctlLabel_250.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_250.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_250.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_250, CType(250, Short))
		_ctlLabel_250.Location = New System.Drawing.Point(205, 551)
		_ctlLabel_250.Name = "_ctlLabel_250"
		_ctlLabel_250.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_250.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_250.TabIndex = 249
		_ctlLabel_251.AutoSize = True
		_ctlLabel_251.BackColor = System.Drawing.Color.White
		_ctlLabel_251.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_251.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_251.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_251, CType(251, Short))
		_ctlLabel_251.Location = New System.Drawing.Point(231, 551)
		_ctlLabel_251.Name = "_ctlLabel_251"
		_ctlLabel_251.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_251.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_251.TabIndex = 250
		_ctlLabel_252.AutoSize = True
		_ctlLabel_252.BackColor = System.Drawing.Color.White
		_ctlLabel_252.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_252.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_252.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_252, CType(252, Short))
		_ctlLabel_252.Location = New System.Drawing.Point(14, 564)
		_ctlLabel_252.Name = "_ctlLabel_252"
		_ctlLabel_252.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_252.Size = New System.Drawing.Size(270, 13)
		_ctlLabel_252.TabIndex = 251
		_ctlLabel_252.Text = "de responsabilidad para sus vehÕculos,ode otra manera"
		_ctlLabel_253.AutoSize = True
		_ctlLabel_253.BackColor = System.Drawing.Color.White
		_ctlLabel_253.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_253.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_253.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_253, CType(253, Short))
		_ctlLabel_253.Location = New System.Drawing.Point(28, 564)
		_ctlLabel_253.Name = "_ctlLabel_253"
		_ctlLabel_253.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_253.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_253.TabIndex = 252
		_ctlLabel_254.AutoSize = True
		_ctlLabel_254.BackColor = System.Drawing.Color.White
		_ctlLabel_254.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_254.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_254.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_254, CType(254, Short))
		_ctlLabel_254.Location = New System.Drawing.Point(99, 564)
		_ctlLabel_254.Name = "_ctlLabel_254"
		_ctlLabel_254.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_254.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_254.TabIndex = 253
		_ctlLabel_255.AutoSize = True
		_ctlLabel_255.BackColor = System.Drawing.Color.White
		_ctlLabel_255.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_255.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_255.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_255, CType(255, Short))
		_ctlLabel_255.Location = New System.Drawing.Point(122, 564)
		_ctlLabel_255.Name = "_ctlLabel_255"
		_ctlLabel_255.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_255.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_255.TabIndex = 254
		_ctlLabel_256.AutoSize = True
		_ctlLabel_256.BackColor = System.Drawing.Color.White
		_ctlLabel_256.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_256.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_256.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_256, CType(256, Short))
		_ctlLabel_256.Location = New System.Drawing.Point(140, 564)
		_ctlLabel_256.Name = "_ctlLabel_256"
		_ctlLabel_256.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_256.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_256.TabIndex = 255
		_ctlLabel_257.AutoSize = True
		_ctlLabel_257.BackColor = System.Drawing.Color.White
		_ctlLabel_257.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_257.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_257.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_257, CType(257, Short))
		_ctlLabel_257.Location = New System.Drawing.Point(186, 564)
		_ctlLabel_257.Name = "_ctlLabel_257"
		_ctlLabel_257.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_257.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_257.TabIndex = 256
		_ctlLabel_258.AutoSize = True
		_ctlLabel_258.BackColor = System.Drawing.Color.White
		_ctlLabel_258.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_258.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_258.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_258, CType(258, Short))
		_ctlLabel_258.Location = New System.Drawing.Point(193, 564)
		_ctlLabel_258.Name = "_ctlLabel_258"
		_ctlLabel_258.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_258.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_258.TabIndex = 257
		_ctlLabel_259.AutoSize = True
		_ctlLabel_259.BackColor = System.Drawing.Color.White
		_ctlLabel_259.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_259.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_259.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_259, CType(259, Short))
		_ctlLabel_259.Location = New System.Drawing.Point(201, 564)
		_ctlLabel_259.Name = "_ctlLabel_259"
		_ctlLabel_259.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_259.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_259.TabIndex = 258
		_ctlLabel_260.AutoSize = True
		_ctlLabel_260.BackColor = System.Drawing.Color.White
		_ctlLabel_260.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_260.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_260.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_260, CType(260, Short))
		_ctlLabel_260.Location = New System.Drawing.Point(215, 564)
		_ctlLabel_260.Name = "_ctlLabel_260"
		_ctlLabel_260.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_260.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_260.TabIndex = 259
		_ctlLabel_261.AutoSize = True
		_ctlLabel_261.BackColor = System.Drawing.Color.White
		_ctlLabel_261.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_261.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_261.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_261, CType(261, Short))
		_ctlLabel_261.Location = New System.Drawing.Point(236, 564)
		_ctlLabel_261.Name = "_ctlLabel_261"
		_ctlLabel_261.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_261.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_261.TabIndex = 260
		_ctlLabel_262.AutoSize = True
		_ctlLabel_262.BackColor = System.Drawing.Color.White
		_ctlLabel_262.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_262.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_262.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_262, CType(262, Short))
		_ctlLabel_262.Location = New System.Drawing.Point(346, 561)
		_ctlLabel_262.Name = "_ctlLabel_262"
		_ctlLabel_262.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_262.Size = New System.Drawing.Size(327, 15)
		_ctlLabel_262.TabIndex = 261
		_ctlLabel_262.Text = "vehicles or otherwise meet legal requirements for financial"
		_ctlLabel_263.AutoSize = True
		_ctlLabel_263.BackColor = System.Drawing.Color.White
		_ctlLabel_263.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_263.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_263.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_263, CType(263, Short))
		_ctlLabel_263.Location = New System.Drawing.Point(395, 561)
		_ctlLabel_263.Name = "_ctlLabel_263"
		_ctlLabel_263.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_263.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_263.TabIndex = 262
		_ctlLabel_264.AutoSize = True
		_ctlLabel_264.BackColor = System.Drawing.Color.White
		_ctlLabel_264.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_264.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_264.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_264, CType(264, Short))
		_ctlLabel_264.Location = New System.Drawing.Point(410, 561)
		_ctlLabel_264.Name = "_ctlLabel_264"
		_ctlLabel_264.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_264.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_264.TabIndex = 263
		_ctlLabel_265.AutoSize = True
		_ctlLabel_265.BackColor = System.Drawing.Color.White
		_ctlLabel_265.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_265.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_265.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_265, CType(265, Short))
		_ctlLabel_265.Location = New System.Drawing.Point(469, 561)
		_ctlLabel_265.Name = "_ctlLabel_265"
		_ctlLabel_265.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_265.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_265.TabIndex = 264
		_ctlLabel_266.AutoSize = True
		_ctlLabel_266.BackColor = System.Drawing.Color.White
		_ctlLabel_266.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_266.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_266.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_266, CType(266, Short))
		_ctlLabel_266.Location = New System.Drawing.Point(501, 561)
		_ctlLabel_266.Name = "_ctlLabel_266"
		_ctlLabel_266.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_266.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_266.TabIndex = 265
		_ctlLabel_267.AutoSize = True
		_ctlLabel_267.BackColor = System.Drawing.Color.White
		_ctlLabel_267.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_267.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_267.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_267, CType(267, Short))
		_ctlLabel_267.Location = New System.Drawing.Point(531, 561)
		_ctlLabel_267.Name = "_ctlLabel_267"
		_ctlLabel_267.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_267.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_267.TabIndex = 266
		_ctlLabel_268.AutoSize = True
		_ctlLabel_268.BackColor = System.Drawing.Color.White
		_ctlLabel_268.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_268.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_268.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_268, CType(268, Short))
		_ctlLabel_268.Location = New System.Drawing.Point(608, 561)
		_ctlLabel_268.Name = "_ctlLabel_268"
		_ctlLabel_268.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_268.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_268.TabIndex = 267
		_ctlLabel_269.AutoSize = True
		_ctlLabel_269.BackColor = System.Drawing.Color.White
		_ctlLabel_269.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_269.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_269.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_269, CType(269, Short))
		_ctlLabel_269.Location = New System.Drawing.Point(628, 561)
		_ctlLabel_269.Name = "_ctlLabel_269"
		_ctlLabel_269.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_269.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_269.TabIndex = 268
		_ctlLabel_270.AutoSize = True
		_ctlLabel_270.BackColor = System.Drawing.Color.White
		_ctlLabel_270.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_270.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_270.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_270, CType(270, Short))
		_ctlLabel_270.Location = New System.Drawing.Point(14, 577)
		_ctlLabel_270.Name = "_ctlLabel_270"
		_ctlLabel_270.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_270.Size = New System.Drawing.Size(275, 13)
		_ctlLabel_270.TabIndex = 269
		_ctlLabel_270.Text = "llenar los requisitos legales de responsabilidad civil.Fallo"
		_ctlLabel_271.AutoSize = True
		_ctlLabel_271.BackColor = System.Drawing.Color.White
		_ctlLabel_271.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_271.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_271.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_271, CType(271, Short))
		_ctlLabel_271.Location = New System.Drawing.Point(41, 577)
		_ctlLabel_271.Name = "_ctlLabel_271"
		_ctlLabel_271.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_271.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_271.TabIndex = 270
		_ctlLabel_272.AutoSize = True
		_ctlLabel_272.BackColor = System.Drawing.Color.White
		_ctlLabel_272.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_272.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_272.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_272, CType(272, Short))
		_ctlLabel_272.Location = New System.Drawing.Point(57, 577)
		_ctlLabel_272.Name = "_ctlLabel_272"
		_ctlLabel_272.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_272.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_272.TabIndex = 271
		_ctlLabel_273.AutoSize = True
		_ctlLabel_273.BackColor = System.Drawing.Color.White
		_ctlLabel_273.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_273.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_273.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_273, CType(273, Short))
		_ctlLabel_273.Location = New System.Drawing.Point(103, 577)
		_ctlLabel_273.Name = "_ctlLabel_273"
		_ctlLabel_273.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_273.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_273.TabIndex = 272
		_ctlLabel_274.AutoSize = True
		_ctlLabel_274.BackColor = System.Drawing.Color.White
		_ctlLabel_274.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_274.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_274.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_274, CType(274, Short))
		_ctlLabel_274.Location = New System.Drawing.Point(136, 577)
		_ctlLabel_274.Name = "_ctlLabel_274"
		_ctlLabel_274.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_274.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_274.TabIndex = 273
		_ctlLabel_275.AutoSize = True
		_ctlLabel_275.BackColor = System.Drawing.Color.White
		_ctlLabel_275.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_275.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_275.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_275, CType(275, Short))
		_ctlLabel_275.Location = New System.Drawing.Point(150, 577)
		_ctlLabel_275.Name = "_ctlLabel_275"
		_ctlLabel_275.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_275.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_275.TabIndex = 274
		_ctlLabel_276.AutoSize = True
		_ctlLabel_276.BackColor = System.Drawing.Color.White
		_ctlLabel_276.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_276.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_276.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_276, CType(276, Short))
		_ctlLabel_276.Location = New System.Drawing.Point(221, 577)
		_ctlLabel_276.Name = "_ctlLabel_276"
		_ctlLabel_276.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_276.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_276.TabIndex = 275
		_ctlLabel_277.AutoSize = True
		_ctlLabel_277.BackColor = System.Drawing.Color.White
		_ctlLabel_277.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_277.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_277.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_277, CType(277, Short))
		_ctlLabel_277.Location = New System.Drawing.Point(238, 577)
		_ctlLabel_277.Name = "_ctlLabel_277"
		_ctlLabel_277.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_277.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_277.TabIndex = 276
		_ctlLabel_278.AutoSize = True
		_ctlLabel_278.BackColor = System.Drawing.Color.White
		_ctlLabel_278.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_278.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_278.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_278, CType(278, Short))
		_ctlLabel_278.Location = New System.Drawing.Point(244, 577)
		_ctlLabel_278.Name = "_ctlLabel_278"
		_ctlLabel_278.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_278.Size = New System.Drawing.Size(0, 13)
		_ctlLabel_278.TabIndex = 277
		_ctlLabel_279.AutoSize = True
		_ctlLabel_279.BackColor = System.Drawing.Color.White
		_ctlLabel_279.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_279.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_279.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_279, CType(279, Short))
		_ctlLabel_279.Location = New System.Drawing.Point(346, 577)
		_ctlLabel_279.Name = "_ctlLabel_279"
		_ctlLabel_279.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_279.Size = New System.Drawing.Size(308, 15)
		_ctlLabel_279.TabIndex = 278
		_ctlLabel_279.Text = "responsibility.Failure to do so could result in fines up to"
		_ctlLabel_280.AutoSize = True
		_ctlLabel_280.BackColor = System.Drawing.Color.White
		_ctlLabel_280.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_280.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_280.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_280, CType(280, Short))
		_ctlLabel_280.Location = New System.Drawing.Point(419, 577)
		_ctlLabel_280.Name = "_ctlLabel_280"
		_ctlLabel_280.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_280.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_280.TabIndex = 279
		_ctlLabel_281.AutoSize = True
		_ctlLabel_281.BackColor = System.Drawing.Color.White
		_ctlLabel_281.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_281.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_281.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_281, CType(281, Short))
		_ctlLabel_281.Location = New System.Drawing.Point(427, 577)
		_ctlLabel_281.Name = "_ctlLabel_281"
		_ctlLabel_281.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_281.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_281.TabIndex = 280
		_ctlLabel_282.AutoSize = True
		_ctlLabel_282.BackColor = System.Drawing.Color.White
		_ctlLabel_282.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_282.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_282.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_282, CType(282, Short))
		_ctlLabel_282.Location = New System.Drawing.Point(468, 577)
		_ctlLabel_282.Name = "_ctlLabel_282"
		_ctlLabel_282.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_282.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_282.TabIndex = 281
		_ctlLabel_283.AutoSize = True
		_ctlLabel_283.BackColor = System.Drawing.Color.White
		_ctlLabel_283.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_283.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_283.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_283, CType(283, Short))
		_ctlLabel_283.Location = New System.Drawing.Point(484, 577)
		_ctlLabel_283.Name = "_ctlLabel_283"
		_ctlLabel_283.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_283.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_283.TabIndex = 282
		_ctlLabel_284.AutoSize = True
		_ctlLabel_284.BackColor = System.Drawing.Color.White
		_ctlLabel_284.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_284.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_284.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_284, CType(284, Short))
		_ctlLabel_284.Location = New System.Drawing.Point(502, 577)
		_ctlLabel_284.Name = "_ctlLabel_284"
		_ctlLabel_284.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_284.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_284.TabIndex = 283
		_ctlLabel_285.AutoSize = True
		_ctlLabel_285.BackColor = System.Drawing.Color.White
		_ctlLabel_285.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_285.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_285.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_285, CType(285, Short))
		_ctlLabel_285.Location = New System.Drawing.Point(519, 577)
		_ctlLabel_285.Name = "_ctlLabel_285"
		_ctlLabel_285.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_285.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_285.TabIndex = 284
		_ctlLabel_286.AutoSize = True
		_ctlLabel_286.BackColor = System.Drawing.Color.White
		_ctlLabel_286.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_286.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_286.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_286, CType(286, Short))
		_ctlLabel_286.Location = New System.Drawing.Point(554, 577)
		_ctlLabel_286.Name = "_ctlLabel_286"
		_ctlLabel_286.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_286.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_286.TabIndex = 285
		_ctlLabel_287.AutoSize = True
		_ctlLabel_287.BackColor = System.Drawing.Color.White
		_ctlLabel_287.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_287.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_287.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_287, CType(287, Short))
		_ctlLabel_287.Location = New System.Drawing.Point(589, 577)
		_ctlLabel_287.Name = "_ctlLabel_287"
		_ctlLabel_287.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_287.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_287.TabIndex = 286
		_ctlLabel_288.AutoSize = True
		_ctlLabel_288.BackColor = System.Drawing.Color.White
		_ctlLabel_288.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_288.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_288.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_288, CType(288, Short))
		_ctlLabel_288.Location = New System.Drawing.Point(603, 577)
		_ctlLabel_288.Name = "_ctlLabel_288"
		_ctlLabel_288.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_288.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_288.TabIndex = 287
		_ctlLabel_289.AutoSize = True
		_ctlLabel_289.BackColor = System.Drawing.Color.White
		_ctlLabel_289.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_289.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_289.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_289, CType(289, Short))
		_ctlLabel_289.Location = New System.Drawing.Point(634, 577)
		_ctlLabel_289.Name = "_ctlLabel_289"
		_ctlLabel_289.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_289.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_289.TabIndex = 288
		_ctlLabel_290.AutoSize = True
		_ctlLabel_290.BackColor = System.Drawing.Color.White
		_ctlLabel_290.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_290.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_290.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_290, CType(290, Short))
		_ctlLabel_290.Location = New System.Drawing.Point(652, 577)
		_ctlLabel_290.Name = "_ctlLabel_290"
		_ctlLabel_290.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_290.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_290.TabIndex = 289
		_ctlLabel_291.AutoSize = True
		_ctlLabel_291.BackColor = System.Drawing.Color.White
		_ctlLabel_291.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_291.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_291.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_291, CType(291, Short))
		_ctlLabel_291.Location = New System.Drawing.Point(14, 589)
		_ctlLabel_291.Name = "_ctlLabel_291"
		_ctlLabel_291.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_291.Size = New System.Drawing.Size(254, 13)
		_ctlLabel_291.TabIndex = 290
		_ctlLabel_291.Text = "en llenar este requisito pudiera resultar en multas de"
		_ctlLabel_292.AutoSize = True
		_ctlLabel_292.BackColor = System.Drawing.Color.White
		_ctlLabel_292.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_292.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_292.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_292, CType(292, Short))
	End Sub
#End Region 
End Class
