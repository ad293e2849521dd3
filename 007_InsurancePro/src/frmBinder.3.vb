Partial Class frmBinder
    Inherits InsurancePro.frmLegacyACORDForm
    Implements ISignaturedForm
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()

        Me._ctlLabel_239.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_239.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_239, CType(239, Short))
        Me._ctlLabel_239.Location = New System.Drawing.Point(597, 641)
        Me._ctlLabel_239.Name = "_ctlLabel_239"
        Me._ctlLabel_239.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_239.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_239.TabIndex = 307
        '_ctlLabel_240
        Me._ctlLabel_240.AutoSize = True
        Me._ctlLabel_240.BackColor = System.Drawing.Color.White
        Me._ctlLabel_240.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_240.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_240.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_240, CType(240, Short))
        Me._ctlLabel_240.Location = New System.Drawing.Point(610, 641)
        Me._ctlLabel_240.Name = "_ctlLabel_240"
        Me._ctlLabel_240.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_240.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_240.TabIndex = 308
        '_ctlLabel_241
        Me._ctlLabel_241.AutoSize = True
        Me._ctlLabel_241.BackColor = System.Drawing.Color.White
        Me._ctlLabel_241.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_241.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_241.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_241, CType(241, Short))
        Me._ctlLabel_241.Location = New System.Drawing.Point(665, 641)
        Me._ctlLabel_241.Name = "_ctlLabel_241"
        Me._ctlLabel_241.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_241.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_241.TabIndex = 309
        Me._ctlLabel_241.Text = "$"
        '_ctlLabel_242
        Me._ctlLabel_242.AutoSize = True
        Me._ctlLabel_242.BackColor = System.Drawing.Color.White
        Me._ctlLabel_242.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_242.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_242.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_242, CType(242, Short))
        Me._ctlLabel_242.Location = New System.Drawing.Point(29, 657)
        Me._ctlLabel_242.Name = "_ctlLabel_242"
        Me._ctlLabel_242.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_242.Size = New System.Drawing.Size(45, 10)
        Me._ctlLabel_242.TabIndex = 310
        Me._ctlLabel_242.Text = "ANY AUTO"
        '_ctlLabel_243
        Me._ctlLabel_243.AutoSize = True
        Me._ctlLabel_243.BackColor = System.Drawing.Color.White
        Me._ctlLabel_243.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_243.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_243.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_243, CType(243, Short))
        Me._ctlLabel_243.Location = New System.Drawing.Point(48, 657)
        Me._ctlLabel_243.Name = "_ctlLabel_243"
        Me._ctlLabel_243.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_243.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_243.TabIndex = 311
        '_ctlLabel_244
        Me._ctlLabel_244.AutoSize = True
        Me._ctlLabel_244.BackColor = System.Drawing.Color.White
        Me._ctlLabel_244.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_244.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_244.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_244, CType(244, Short))
        Me._ctlLabel_244.Location = New System.Drawing.Point(542, 657)
        Me._ctlLabel_244.Name = "_ctlLabel_244"
        Me._ctlLabel_244.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_244.Size = New System.Drawing.Size(105, 10)
        Me._ctlLabel_244.TabIndex = 312
        Me._ctlLabel_244.Text = "OTHER THAN AUTO ONLY:"
        '_ctlLabel_245
        Me._ctlLabel_245.AutoSize = True
        Me._ctlLabel_245.BackColor = System.Drawing.Color.White
        Me._ctlLabel_245.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_245.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_245.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_245, CType(245, Short))
        Me._ctlLabel_245.Location = New System.Drawing.Point(571, 657)
        Me._ctlLabel_245.Name = "_ctlLabel_245"
        Me._ctlLabel_245.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_245.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_245.TabIndex = 313
        '_ctlLabel_246
        Me._ctlLabel_246.AutoSize = True
        Me._ctlLabel_246.BackColor = System.Drawing.Color.White
        Me._ctlLabel_246.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_246.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_246.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_246, CType(246, Short))
        Me._ctlLabel_246.Location = New System.Drawing.Point(596, 657)
        Me._ctlLabel_246.Name = "_ctlLabel_246"
        Me._ctlLabel_246.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_246.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_246.TabIndex = 314
        '_ctlLabel_247
        Me._ctlLabel_247.AutoSize = True
        Me._ctlLabel_247.BackColor = System.Drawing.Color.White
        Me._ctlLabel_247.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_247.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_247.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_247, CType(247, Short))
        Me._ctlLabel_247.Location = New System.Drawing.Point(622, 657)
        Me._ctlLabel_247.Name = "_ctlLabel_247"
        Me._ctlLabel_247.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_247.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_247.TabIndex = 315
        '_ctlLabel_248
        Me._ctlLabel_248.AutoSize = True
        Me._ctlLabel_248.BackColor = System.Drawing.Color.White
        Me._ctlLabel_248.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_248.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_248.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_248, CType(248, Short))
        Me._ctlLabel_248.Location = New System.Drawing.Point(643, 657)
        Me._ctlLabel_248.Name = "_ctlLabel_248"
        Me._ctlLabel_248.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_248.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_248.TabIndex = 316
        '_ctlLabel_249
        Me._ctlLabel_249.AutoSize = True
        Me._ctlLabel_249.BackColor = System.Drawing.Color.White
        Me._ctlLabel_249.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_249.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_249.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_249, CType(249, Short))
        Me._ctlLabel_249.Location = New System.Drawing.Point(589, 673)
        Me._ctlLabel_249.Name = "_ctlLabel_249"
        Me._ctlLabel_249.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_249.Size = New System.Drawing.Size(70, 10)
        Me._ctlLabel_249.TabIndex = 317
        Me._ctlLabel_249.Text = "EACH ACCIDENT"
        '_ctlLabel_250
        Me._ctlLabel_250.AutoSize = True
        Me._ctlLabel_250.BackColor = System.Drawing.Color.White
        Me._ctlLabel_250.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_250.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_250.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_250, CType(250, Short))
        Me._ctlLabel_250.Location = New System.Drawing.Point(613, 673)
        Me._ctlLabel_250.Name = "_ctlLabel_250"
        Me._ctlLabel_250.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_250.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_250.TabIndex = 318
        '_ctlLabel_251
        Me._ctlLabel_251.AutoSize = True
        Me._ctlLabel_251.BackColor = System.Drawing.Color.White
        Me._ctlLabel_251.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_251.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_251.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_251, CType(251, Short))
        Me._ctlLabel_251.Location = New System.Drawing.Point(665, 673)
        Me._ctlLabel_251.Name = "_ctlLabel_251"
        Me._ctlLabel_251.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_251.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_251.TabIndex = 319
        Me._ctlLabel_251.Text = "$"
        '_ctlLabel_252
        Me._ctlLabel_252.AutoSize = True
        Me._ctlLabel_252.BackColor = System.Drawing.Color.White
        Me._ctlLabel_252.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_252.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_252.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_252, CType(252, Short))
        Me._ctlLabel_252.Location = New System.Drawing.Point(603, 689)
        Me._ctlLabel_252.Name = "_ctlLabel_252"
        Me._ctlLabel_252.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_252.Size = New System.Drawing.Size(53, 10)
        Me._ctlLabel_252.TabIndex = 320
        Me._ctlLabel_252.Text = "AGGREGATE"
        '_ctlLabel_253
        Me._ctlLabel_253.AutoSize = True
        Me._ctlLabel_253.BackColor = System.Drawing.Color.White
        Me._ctlLabel_253.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_253.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_253.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_253, CType(253, Short))
        Me._ctlLabel_253.Location = New System.Drawing.Point(665, 689)
        Me._ctlLabel_253.Name = "_ctlLabel_253"
        Me._ctlLabel_253.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_253.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_253.TabIndex = 321
        Me._ctlLabel_253.Text = "$"
        '_ctlLabel_254
        Me._ctlLabel_254.AutoSize = True
        Me._ctlLabel_254.BackColor = System.Drawing.Color.White
        Me._ctlLabel_254.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_254.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_254.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_254, CType(254, Short))
        Me._ctlLabel_254.Location = New System.Drawing.Point(5, 702)
        Me._ctlLabel_254.Name = "_ctlLabel_254"
        Me._ctlLabel_254.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_254.Size = New System.Drawing.Size(72, 10)
        Me._ctlLabel_254.TabIndex = 322
        Me._ctlLabel_254.Text = "EXCESS LIABILITY"
        '_ctlLabel_255
        Me._ctlLabel_255.AutoSize = True
        Me._ctlLabel_255.BackColor = System.Drawing.Color.White
        Me._ctlLabel_255.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_255.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_255.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_255, CType(255, Short))
        Me._ctlLabel_255.Location = New System.Drawing.Point(38, 702)
        Me._ctlLabel_255.Name = "_ctlLabel_255"
        Me._ctlLabel_255.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_255.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_255.TabIndex = 323
        '_ctlLabel_256
        Me._ctlLabel_256.AutoSize = True
        Me._ctlLabel_256.BackColor = System.Drawing.Color.White
        Me._ctlLabel_256.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_256.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_256.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_256, CType(256, Short))
        Me._ctlLabel_256.Location = New System.Drawing.Point(542, 705)
        Me._ctlLabel_256.Name = "_ctlLabel_256"
        Me._ctlLabel_256.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_256.Size = New System.Drawing.Size(87, 10)
        Me._ctlLabel_256.TabIndex = 324
        Me._ctlLabel_256.Text = "EACH OCCURRENCE"
        '_ctlLabel_257
        Me._ctlLabel_257.AutoSize = True
        Me._ctlLabel_257.BackColor = System.Drawing.Color.White
        Me._ctlLabel_257.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_257.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_257.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_257, CType(257, Short))
        Me._ctlLabel_257.Location = New System.Drawing.Point(567, 705)
        Me._ctlLabel_257.Name = "_ctlLabel_257"
        Me._ctlLabel_257.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_257.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_257.TabIndex = 325
        '_ctlLabel_258
        Me._ctlLabel_258.AutoSize = True
        Me._ctlLabel_258.BackColor = System.Drawing.Color.White
        Me._ctlLabel_258.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_258.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_258.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_258, CType(258, Short))
        Me._ctlLabel_258.Location = New System.Drawing.Point(665, 705)
        Me._ctlLabel_258.Name = "_ctlLabel_258"
        Me._ctlLabel_258.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_258.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_258.TabIndex = 326
        Me._ctlLabel_258.Text = "$"
        '_ctlLabel_259
        Me._ctlLabel_259.AutoSize = True
        Me._ctlLabel_259.BackColor = System.Drawing.Color.White
        Me._ctlLabel_259.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_259.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_259.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_259, CType(259, Short))
        Me._ctlLabel_259.Location = New System.Drawing.Point(29, 721)
        Me._ctlLabel_259.Name = "_ctlLabel_259"
        Me._ctlLabel_259.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_259.Size = New System.Drawing.Size(73, 10)
        Me._ctlLabel_259.TabIndex = 327
        Me._ctlLabel_259.Text = "UMBRELLA FORM"
        '_ctlLabel_260
        Me._ctlLabel_260.AutoSize = True
        Me._ctlLabel_260.BackColor = System.Drawing.Color.White
        Me._ctlLabel_260.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_260.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_260.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_260, CType(260, Short))
        Me._ctlLabel_260.Location = New System.Drawing.Point(73, 721)
        Me._ctlLabel_260.Name = "_ctlLabel_260"
        Me._ctlLabel_260.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_260.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_260.TabIndex = 328
        '_ctlLabel_261
        Me._ctlLabel_261.AutoSize = True
        Me._ctlLabel_261.BackColor = System.Drawing.Color.White
        Me._ctlLabel_261.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_261.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_261.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_261, CType(261, Short))
        Me._ctlLabel_261.Location = New System.Drawing.Point(542, 721)
        Me._ctlLabel_261.Name = "_ctlLabel_261"
        Me._ctlLabel_261.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_261.Size = New System.Drawing.Size(53, 10)
        Me._ctlLabel_261.TabIndex = 329
        Me._ctlLabel_261.Text = "AGGREGATE"
        '_ctlLabel_262
        Me._ctlLabel_262.AutoSize = True
        Me._ctlLabel_262.BackColor = System.Drawing.Color.White
        Me._ctlLabel_262.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_262.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_262.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_262, CType(262, Short))
        Me._ctlLabel_262.Location = New System.Drawing.Point(665, 721)
        Me._ctlLabel_262.Name = "_ctlLabel_262"
        Me._ctlLabel_262.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_262.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_262.TabIndex = 330
        Me._ctlLabel_262.Text = "$"
        '_ctlLabel_263
        Me._ctlLabel_263.AutoSize = True
        Me._ctlLabel_263.BackColor = System.Drawing.Color.White
        Me._ctlLabel_263.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_263.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_263.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_263, CType(263, Short))
        Me._ctlLabel_263.Location = New System.Drawing.Point(29, 737)
        Me._ctlLabel_263.Name = "_ctlLabel_263"
        Me._ctlLabel_263.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_263.Size = New System.Drawing.Size(127, 10)
        Me._ctlLabel_263.TabIndex = 331
        Me._ctlLabel_263.Text = "OTHER THAN UMBRELLA FORM"
        '_ctlLabel_264
        Me._ctlLabel_264.AutoSize = True
        Me._ctlLabel_264.BackColor = System.Drawing.Color.White
        Me._ctlLabel_264.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_264.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_264.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_264, CType(264, Short))
        Me._ctlLabel_264.Location = New System.Drawing.Point(58, 737)
        Me._ctlLabel_264.Name = "_ctlLabel_264"
        Me._ctlLabel_264.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_264.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_264.TabIndex = 332
        '_ctlLabel_265
        Me._ctlLabel_265.AutoSize = True
        Me._ctlLabel_265.BackColor = System.Drawing.Color.White
        Me._ctlLabel_265.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_265.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_265.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_265, CType(265, Short))
        Me._ctlLabel_265.Location = New System.Drawing.Point(83, 737)
        Me._ctlLabel_265.Name = "_ctlLabel_265"
        Me._ctlLabel_265.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_265.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_265.TabIndex = 333
        '_ctlLabel_266
        Me._ctlLabel_266.AutoSize = True
        Me._ctlLabel_266.BackColor = System.Drawing.Color.White
        Me._ctlLabel_266.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_266.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_266.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_266, CType(266, Short))
        Me._ctlLabel_266.Location = New System.Drawing.Point(127, 737)
        Me._ctlLabel_266.Name = "_ctlLabel_266"
        Me._ctlLabel_266.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_266.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_266.TabIndex = 334
        '_ctlLabel_267
        Me._ctlLabel_267.AutoSize = True
        Me._ctlLabel_267.BackColor = System.Drawing.Color.White
        Me._ctlLabel_267.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_267.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_267.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_267, CType(267, Short))
        Me._ctlLabel_267.Location = New System.Drawing.Point(182, 737)
        Me._ctlLabel_267.Name = "_ctlLabel_267"
        Me._ctlLabel_267.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_267.Size = New System.Drawing.Size(132, 10)
        Me._ctlLabel_267.TabIndex = 335
        Me._ctlLabel_267.Text = "RETRO DATE FOR CLAIMS MADE:"
        '_ctlLabel_268
        Me._ctlLabel_268.AutoSize = True
        Me._ctlLabel_268.BackColor = System.Drawing.Color.White
        Me._ctlLabel_268.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_268.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_268.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_268, CType(268, Short))
        Me._ctlLabel_268.Location = New System.Drawing.Point(211, 737)
        Me._ctlLabel_268.Name = "_ctlLabel_268"
        Me._ctlLabel_268.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_268.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_268.TabIndex = 336
        '_ctlLabel_269
        Me._ctlLabel_269.AutoSize = True
        Me._ctlLabel_269.BackColor = System.Drawing.Color.White
        Me._ctlLabel_269.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_269.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_269.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_269, CType(269, Short))
        Me._ctlLabel_269.Location = New System.Drawing.Point(234, 737)
        Me._ctlLabel_269.Name = "_ctlLabel_269"
        Me._ctlLabel_269.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_269.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_269.TabIndex = 337
        '_ctlLabel_270
        Me._ctlLabel_270.AutoSize = True
        Me._ctlLabel_270.BackColor = System.Drawing.Color.White
        Me._ctlLabel_270.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_270.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_270.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_270, CType(270, Short))
        Me._ctlLabel_270.Location = New System.Drawing.Point(253, 737)
        Me._ctlLabel_270.Name = "_ctlLabel_270"
        Me._ctlLabel_270.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_270.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_270.TabIndex = 338
        '_ctlLabel_271
        Me._ctlLabel_271.AutoSize = True
        Me._ctlLabel_271.BackColor = System.Drawing.Color.White
        Me._ctlLabel_271.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_271.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_271.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_271, CType(271, Short))
        Me._ctlLabel_271.Location = New System.Drawing.Point(286, 737)
        Me._ctlLabel_271.Name = "_ctlLabel_271"
        Me._ctlLabel_271.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_271.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_271.TabIndex = 339
        '_ctlLabel_272
        Me._ctlLabel_272.AutoSize = True
        Me._ctlLabel_272.BackColor = System.Drawing.Color.White
        Me._ctlLabel_272.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_272.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_272.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_272, CType(272, Short))
        Me._ctlLabel_272.Location = New System.Drawing.Point(309, 737)
        Me._ctlLabel_272.Name = "_ctlLabel_272"
        Me._ctlLabel_272.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_272.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_272.TabIndex = 340
        '_ctlLabel_273
        Me._ctlLabel_273.AutoSize = True
        Me._ctlLabel_273.BackColor = System.Drawing.Color.White
        Me._ctlLabel_273.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_273.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_273.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_273, CType(273, Short))
        Me._ctlLabel_273.Location = New System.Drawing.Point(542, 737)
        Me._ctlLabel_273.Name = "_ctlLabel_273"
        Me._ctlLabel_273.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_273.Size = New System.Drawing.Size(111, 10)
        Me._ctlLabel_273.TabIndex = 341
        Me._ctlLabel_273.Text = "SELF-INSURED RETENTION"
        '_ctlLabel_274
        Me._ctlLabel_274.AutoSize = True
        Me._ctlLabel_274.BackColor = System.Drawing.Color.White
        Me._ctlLabel_274.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_274.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_274.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_274, CType(274, Short))
        Me._ctlLabel_274.Location = New System.Drawing.Point(561, 737)
        Me._ctlLabel_274.Name = "_ctlLabel_274"
        Me._ctlLabel_274.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_274.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_274.TabIndex = 342
        '_ctlLabel_275
        Me._ctlLabel_275.AutoSize = True
        Me._ctlLabel_275.BackColor = System.Drawing.Color.White
        Me._ctlLabel_275.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_275.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_275.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_275, CType(275, Short))
        Me._ctlLabel_275.Location = New System.Drawing.Point(563, 737)
        Me._ctlLabel_275.Name = "_ctlLabel_275"
        Me._ctlLabel_275.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_275.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_275.TabIndex = 343
        '_ctlLabel_276
        Me._ctlLabel_276.AutoSize = True
        Me._ctlLabel_276.BackColor = System.Drawing.Color.White
        Me._ctlLabel_276.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_276.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_276.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_276, CType(276, Short))
        Me._ctlLabel_276.Location = New System.Drawing.Point(600, 737)
        Me._ctlLabel_276.Name = "_ctlLabel_276"
        Me._ctlLabel_276.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_276.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_276.TabIndex = 344
        '_ctlLabel_277
        Me._ctlLabel_277.AutoSize = True
        Me._ctlLabel_277.BackColor = System.Drawing.Color.White
        Me._ctlLabel_277.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_277.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_277.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_277, CType(277, Short))
        Me._ctlLabel_277.Location = New System.Drawing.Point(665, 737)
        Me._ctlLabel_277.Name = "_ctlLabel_277"
        Me._ctlLabel_277.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_277.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_277.TabIndex = 345
        Me._ctlLabel_277.Text = "$"
        '_ctlLabel_278
        Me._ctlLabel_278.AutoSize = True
        Me._ctlLabel_278.BackColor = System.Drawing.Color.White
        Me._ctlLabel_278.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_278.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_278.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_278, CType(278, Short))
        Me._ctlLabel_278.Location = New System.Drawing.Point(566, 753)
        Me._ctlLabel_278.Name = "_ctlLabel_278"
        Me._ctlLabel_278.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_278.Size = New System.Drawing.Size(93, 10)
        Me._ctlLabel_278.TabIndex = 346
        Me._ctlLabel_278.Text = "WC STATUTORY LIMITS"
        '_ctlLabel_279
        Me._ctlLabel_279.AutoSize = True
        Me._ctlLabel_279.BackColor = System.Drawing.Color.White
        Me._ctlLabel_279.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_279.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_279.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_279, CType(279, Short))
        Me._ctlLabel_279.Location = New System.Drawing.Point(583, 753)
        Me._ctlLabel_279.Name = "_ctlLabel_279"
        Me._ctlLabel_279.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_279.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_279.TabIndex = 347
        '_ctlLabel_280
        Me._ctlLabel_280.AutoSize = True
        Me._ctlLabel_280.BackColor = System.Drawing.Color.White
        Me._ctlLabel_280.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_280.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_280.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_280, CType(280, Short))
        Me._ctlLabel_280.Location = New System.Drawing.Point(634, 753)
        Me._ctlLabel_280.Name = "_ctlLabel_280"
        Me._ctlLabel_280.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_280.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_280.TabIndex = 348
        '_ctlLabel_281
        Me._ctlLabel_281.AutoSize = True
        Me._ctlLabel_281.BackColor = System.Drawing.Color.White
        Me._ctlLabel_281.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_281.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_281.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_281, CType(281, Short))
        Me._ctlLabel_281.Location = New System.Drawing.Point(35, 769)
        Me._ctlLabel_281.Name = "_ctlLabel_281"
        Me._ctlLabel_281.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_281.Size = New System.Drawing.Size(110, 10)
        Me._ctlLabel_281.TabIndex = 349
        Me._ctlLabel_281.Text = "WORKER'SCOMPENSATION"
        '_ctlLabel_282
        Me._ctlLabel_282.AutoSize = True
        Me._ctlLabel_282.BackColor = System.Drawing.Color.White
        Me._ctlLabel_282.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_282.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_282.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_282, CType(282, Short))
        Me._ctlLabel_282.Location = New System.Drawing.Point(69, 769)
        Me._ctlLabel_282.Name = "_ctlLabel_282"
        Me._ctlLabel_282.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_282.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_282.TabIndex = 350
        '_ctlLabel_283
        Me._ctlLabel_283.AutoSize = True
        Me._ctlLabel_283.BackColor = System.Drawing.Color.White
        Me._ctlLabel_283.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_283.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_283.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_283, CType(283, Short))
        Me._ctlLabel_283.Location = New System.Drawing.Point(71, 769)
        Me._ctlLabel_283.Name = "_ctlLabel_283"
        Me._ctlLabel_283.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_283.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_283.TabIndex = 351
        '_ctlLabel_284
        Me._ctlLabel_284.AutoSize = True
        Me._ctlLabel_284.BackColor = System.Drawing.Color.White
        Me._ctlLabel_284.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_284.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_284.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_284, CType(284, Short))
        Me._ctlLabel_284.Location = New System.Drawing.Point(79, 769)
        Me._ctlLabel_284.Name = "_ctlLabel_284"
        Me._ctlLabel_284.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_284.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_284.TabIndex = 352
        '_ctlLabel_285
        Me._ctlLabel_285.AutoSize = True
        Me._ctlLabel_285.BackColor = System.Drawing.Color.White
        Me._ctlLabel_285.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_285.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_285.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_285, CType(285, Short))
        Me._ctlLabel_285.Location = New System.Drawing.Point(542, 769)
        Me._ctlLabel_285.Name = "_ctlLabel_285"
        Me._ctlLabel_285.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_285.Size = New System.Drawing.Size(83, 10)
        Me._ctlLabel_285.TabIndex = 353
        Me._ctlLabel_285.Text = "E.L.EACH ACCIDENT"
        '_ctlLabel_286
        Me._ctlLabel_286.AutoSize = True
        Me._ctlLabel_286.BackColor = System.Drawing.Color.White
        Me._ctlLabel_286.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_286.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_286.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_286, CType(286, Short))
        Me._ctlLabel_286.Location = New System.Drawing.Point(547, 769)
        Me._ctlLabel_286.Name = "_ctlLabel_286"
        Me._ctlLabel_286.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_286.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_286.TabIndex = 354
        '_ctlLabel_287
        Me._ctlLabel_287.AutoSize = True
        Me._ctlLabel_287.BackColor = System.Drawing.Color.White
        Me._ctlLabel_287.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_287.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_287.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_287, CType(287, Short))
        Me._ctlLabel_287.Location = New System.Drawing.Point(549, 769)
        Me._ctlLabel_287.Name = "_ctlLabel_287"
        Me._ctlLabel_287.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_287.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_287.TabIndex = 355
        '_ctlLabel_288
        Me._ctlLabel_288.AutoSize = True
        Me._ctlLabel_288.BackColor = System.Drawing.Color.White
        Me._ctlLabel_288.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_288.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_288.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_288, CType(288, Short))
        Me._ctlLabel_288.Location = New System.Drawing.Point(554, 769)
        Me._ctlLabel_288.Name = "_ctlLabel_288"
        Me._ctlLabel_288.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_288.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_288.TabIndex = 356
        '_ctlLabel_289
        Me._ctlLabel_289.AutoSize = True
        Me._ctlLabel_289.BackColor = System.Drawing.Color.White
        Me._ctlLabel_289.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_289.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_289.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_289, CType(289, Short))
        Me._ctlLabel_289.Location = New System.Drawing.Point(559, 769)
        Me._ctlLabel_289.Name = "_ctlLabel_289"
        Me._ctlLabel_289.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_289.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_289.TabIndex = 357
        '_ctlLabel_290
        Me._ctlLabel_290.AutoSize = True
        Me._ctlLabel_290.BackColor = System.Drawing.Color.White
        Me._ctlLabel_290.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_290.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_290.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_290, CType(290, Short))
        Me._ctlLabel_290.Location = New System.Drawing.Point(583, 769)
        Me._ctlLabel_290.Name = "_ctlLabel_290"
        Me._ctlLabel_290.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_290.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_290.TabIndex = 358
        '_ctlLabel_291
        Me._ctlLabel_291.AutoSize = True
        Me._ctlLabel_291.BackColor = System.Drawing.Color.White
        Me._ctlLabel_291.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_291.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_291.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_291, CType(291, Short))
        Me._ctlLabel_291.Location = New System.Drawing.Point(665, 769)
        Me._ctlLabel_291.Name = "_ctlLabel_291"
        Me._ctlLabel_291.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_291.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_291.TabIndex = 359
        Me._ctlLabel_291.Text = "$"
        '_ctlLabel_292
        Me._ctlLabel_292.AutoSize = True
        Me._ctlLabel_292.BackColor = System.Drawing.Color.White
        Me._ctlLabel_292.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_292.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_292.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_292, CType(292, Short))
        Me._ctlLabel_292.Location = New System.Drawing.Point(80, 777)
        Me._ctlLabel_292.Name = "_ctlLabel_292"
        Me._ctlLabel_292.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_292.Size = New System.Drawing.Size(22, 10)
        Me._ctlLabel_292.TabIndex = 360
        Me._ctlLabel_292.Text = "AND"
        '_ctlLabel_293
        Me._ctlLabel_293.AutoSize = True
        Me._ctlLabel_293.BackColor = System.Drawing.Color.White
        Me._ctlLabel_293.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_293.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_293.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_293, CType(293, Short))
        Me._ctlLabel_293.Location = New System.Drawing.Point(45, 785)
        Me._ctlLabel_293.Name = "_ctlLabel_293"
        Me._ctlLabel_293.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_293.Size = New System.Drawing.Size(89, 10)
        Me._ctlLabel_293.TabIndex = 361
        Me._ctlLabel_293.Text = "EMPLOYER'SLIABILITY"
        '_ctlLabel_294
        Me._ctlLabel_294.AutoSize = True
        Me._ctlLabel_294.BackColor = System.Drawing.Color.White
        Me._ctlLabel_294.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_294.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_294.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_294, CType(294, Short))
        Me._ctlLabel_294.Location = New System.Drawing.Point(86, 785)
        Me._ctlLabel_294.Name = "_ctlLabel_294"
        Me._ctlLabel_294.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_294.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_294.TabIndex = 362
        '_ctlLabel_295
        Me._ctlLabel_295.AutoSize = True
        Me._ctlLabel_295.BackColor = System.Drawing.Color.White
        Me._ctlLabel_295.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_295.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_295.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_295, CType(295, Short))
        Me._ctlLabel_295.Location = New System.Drawing.Point(89, 785)
        Me._ctlLabel_295.Name = "_ctlLabel_295"
        Me._ctlLabel_295.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_295.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_295.TabIndex = 363
        '_ctlLabel_296
        Me._ctlLabel_296.AutoSize = True
        Me._ctlLabel_296.BackColor = System.Drawing.Color.White
        Me._ctlLabel_296.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_296.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_296.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_296, CType(296, Short))
        Me._ctlLabel_296.Location = New System.Drawing.Point(97, 785)
        Me._ctlLabel_296.Name = "_ctlLabel_296"
        Me._ctlLabel_296.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_296.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_296.TabIndex = 364
        '_ctlLabel_297
        Me._ctlLabel_297.AutoSize = True
        Me._ctlLabel_297.BackColor = System.Drawing.Color.White
        Me._ctlLabel_297.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_297.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_297.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_297, CType(297, Short))
        Me._ctlLabel_297.Location = New System.Drawing.Point(542, 785)
        Me._ctlLabel_297.Name = "_ctlLabel_297"
        Me._ctlLabel_297.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_297.Size = New System.Drawing.Size(112, 10)
        Me._ctlLabel_297.TabIndex = 365
        Me._ctlLabel_297.Text = "E.L.DISEASE-EA EMPLOYEE$"
        '_ctlLabel_298
        Me._ctlLabel_298.AutoSize = True
        Me._ctlLabel_298.BackColor = System.Drawing.Color.White
        Me._ctlLabel_298.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_298.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_298.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_298, CType(298, Short))
        Me._ctlLabel_298.Location = New System.Drawing.Point(547, 785)
        Me._ctlLabel_298.Name = "_ctlLabel_298"
        Me._ctlLabel_298.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_298.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_298.TabIndex = 366
        '_ctlLabel_299
        Me._ctlLabel_299.AutoSize = True
        Me._ctlLabel_299.BackColor = System.Drawing.Color.White
        Me._ctlLabel_299.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_299.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_299.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_299, CType(299, Short))
        Me._ctlLabel_299.Location = New System.Drawing.Point(549, 785)
        Me._ctlLabel_299.Name = "_ctlLabel_299"
        Me._ctlLabel_299.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_299.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_299.TabIndex = 367
        '_ctlLabel_300
        Me._ctlLabel_300.AutoSize = True
        Me._ctlLabel_300.BackColor = System.Drawing.Color.White
        Me._ctlLabel_300.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_300.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_300, CType(300, Short))
        Me._ctlLabel_300.Location = New System.Drawing.Point(554, 785)
        Me._ctlLabel_300.Name = "_ctlLabel_300"
        Me._ctlLabel_300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_300.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_300.TabIndex = 368
        '_ctlLabel_301
        Me._ctlLabel_301.AutoSize = True
        Me._ctlLabel_301.BackColor = System.Drawing.Color.White
        Me._ctlLabel_301.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_301.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_301.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_301, CType(301, Short))
        Me._ctlLabel_301.Location = New System.Drawing.Point(559, 785)
        Me._ctlLabel_301.Name = "_ctlLabel_301"
        Me._ctlLabel_301.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_301.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_301.TabIndex = 369
        '_ctlLabel_302
        Me._ctlLabel_302.AutoSize = True
        Me._ctlLabel_302.BackColor = System.Drawing.Color.White
        Me._ctlLabel_302.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_302.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_302.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_302, CType(302, Short))
        Me._ctlLabel_302.Location = New System.Drawing.Point(594, 785)
        Me._ctlLabel_302.Name = "_ctlLabel_302"
        Me._ctlLabel_302.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_302.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_302.TabIndex = 370
        '_ctlLabel_303
        Me._ctlLabel_303.AutoSize = True
        Me._ctlLabel_303.BackColor = System.Drawing.Color.White
        Me._ctlLabel_303.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_303.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_303.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_303, CType(303, Short))
        Me._ctlLabel_303.Location = New System.Drawing.Point(599, 785)
        Me._ctlLabel_303.Name = "_ctlLabel_303"
        Me._ctlLabel_303.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_303.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_303.TabIndex = 371
        '_ctlLabel_304
        Me._ctlLabel_304.AutoSize = True
        Me._ctlLabel_304.BackColor = System.Drawing.Color.White
        Me._ctlLabel_304.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_304.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_304.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_304, CType(304, Short))
        Me._ctlLabel_304.Location = New System.Drawing.Point(612, 785)
        Me._ctlLabel_304.Name = "_ctlLabel_304"
        Me._ctlLabel_304.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_304.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_304.TabIndex = 372
        '_ctlLabel_305
        Me._ctlLabel_305.AutoSize = True
        Me._ctlLabel_305.BackColor = System.Drawing.Color.White
        Me._ctlLabel_305.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_305.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_305.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_305, CType(305, Short))
        Me._ctlLabel_305.Location = New System.Drawing.Point(665, 785)
        Me._ctlLabel_305.Name = "_ctlLabel_305"
        Me._ctlLabel_305.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_305.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_305.TabIndex = 373
        '_ctlLabel_306
        Me._ctlLabel_306.AutoSize = True
        Me._ctlLabel_306.BackColor = System.Drawing.Color.White
        Me._ctlLabel_306.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_306.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_306.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_306, CType(306, Short))
        Me._ctlLabel_306.Location = New System.Drawing.Point(542, 801)
        Me._ctlLabel_306.Name = "_ctlLabel_306"
        Me._ctlLabel_306.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_306.Size = New System.Drawing.Size(108, 10)
        Me._ctlLabel_306.TabIndex = 374
        Me._ctlLabel_306.Text = "E.L.DISEASE-POLICY LIMIT$"
        '_ctlLabel_307
        Me._ctlLabel_307.AutoSize = True
        Me._ctlLabel_307.BackColor = System.Drawing.Color.White
        Me._ctlLabel_307.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_307.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_307.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_307, CType(307, Short))
        Me._ctlLabel_307.Location = New System.Drawing.Point(547, 801)
        Me._ctlLabel_307.Name = "_ctlLabel_307"
        Me._ctlLabel_307.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_307.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_307.TabIndex = 375
        '_ctlLabel_308
        Me._ctlLabel_308.AutoSize = True
        Me._ctlLabel_308.BackColor = System.Drawing.Color.White
        Me._ctlLabel_308.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_308.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_308.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_308, CType(308, Short))
        Me._ctlLabel_308.Location = New System.Drawing.Point(549, 801)
        Me._ctlLabel_308.Name = "_ctlLabel_308"
        Me._ctlLabel_308.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_308.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_308.TabIndex = 376
        '_ctlLabel_309
        Me._ctlLabel_309.AutoSize = True
        Me._ctlLabel_309.BackColor = System.Drawing.Color.White
        Me._ctlLabel_309.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_309.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_309.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_309, CType(309, Short))
        Me._ctlLabel_309.Location = New System.Drawing.Point(554, 801)
        Me._ctlLabel_309.Name = "_ctlLabel_309"
        Me._ctlLabel_309.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_309.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_309.TabIndex = 377
        '_ctlLabel_310
        Me._ctlLabel_310.AutoSize = True
        Me._ctlLabel_310.BackColor = System.Drawing.Color.White
        Me._ctlLabel_310.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_310.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_310.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_310, CType(310, Short))
        Me._ctlLabel_310.Location = New System.Drawing.Point(559, 801)
        Me._ctlLabel_310.Name = "_ctlLabel_310"
        Me._ctlLabel_310.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_310.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_310.TabIndex = 378
        '_ctlLabel_311
        Me._ctlLabel_311.AutoSize = True
        Me._ctlLabel_311.BackColor = System.Drawing.Color.White
        Me._ctlLabel_311.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_311.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_311.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_311, CType(311, Short))
        Me._ctlLabel_311.Location = New System.Drawing.Point(594, 801)
        Me._ctlLabel_311.Name = "_ctlLabel_311"
        Me._ctlLabel_311.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_311.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_311.TabIndex = 379
        '_ctlLabel_312
        Me._ctlLabel_312.AutoSize = True
        Me._ctlLabel_312.BackColor = System.Drawing.Color.White
        Me._ctlLabel_312.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_312.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_312.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_312, CType(312, Short))
        Me._ctlLabel_312.Location = New System.Drawing.Point(599, 801)
        Me._ctlLabel_312.Name = "_ctlLabel_312"
        Me._ctlLabel_312.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_312.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_312.TabIndex = 380
        '_ctlLabel_313
        Me._ctlLabel_313.AutoSize = True
        Me._ctlLabel_313.BackColor = System.Drawing.Color.White
        Me._ctlLabel_313.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_313.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_313.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_313, CType(313, Short))
        Me._ctlLabel_313.Location = New System.Drawing.Point(630, 801)

    End Sub
End Class
