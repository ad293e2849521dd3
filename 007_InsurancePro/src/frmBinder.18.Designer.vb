Partial Class frmBinder
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
		Me._ctlLabel_313.Name = "_ctlLabel_313"
		Me._ctlLabel_313.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_313.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_313.TabIndex = 381
		Me._ctlLabel_314.AutoSize = True
		Me._ctlLabel_314.BackColor = System.Drawing.Color.White
		Me._ctlLabel_314.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_314.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_314.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_314, CType(314, Short))
		Me._ctlLabel_314.Location = New System.Drawing.Point(665, 801)
		Me._ctlLabel_314.Name = "_ctlLabel_314"
		Me._ctlLabel_314.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_314.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_314.TabIndex = 382
		Me._ctlLabel_315.AutoSize = True
		Me._ctlLabel_315.BackColor = System.Drawing.Color.White
		Me._ctlLabel_315.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_315.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_315.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_315, CType(315, Short))
		Me._ctlLabel_315.Location = New System.Drawing.Point(5, 819)
		Me._ctlLabel_315.Name = "_ctlLabel_315"
		Me._ctlLabel_315.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_315.Size = New System.Drawing.Size(37, 10)
		Me._ctlLabel_315.TabIndex = 383
		Me._ctlLabel_315.Text = "SPECIAL"
		Me._ctlLabel_316.AutoSize = True
		Me._ctlLabel_316.BackColor = System.Drawing.Color.White
		Me._ctlLabel_316.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_316.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_316.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_316, CType(316, Short))
		Me._ctlLabel_316.Location = New System.Drawing.Point(542, 817)
		Me._ctlLabel_316.Name = "_ctlLabel_316"
		Me._ctlLabel_316.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_316.Size = New System.Drawing.Size(25, 10)
		Me._ctlLabel_316.TabIndex = 384
		Me._ctlLabel_316.Text = "FEES"
		Me._ctlLabel_317.AutoSize = True
		Me._ctlLabel_317.BackColor = System.Drawing.Color.White
		Me._ctlLabel_317.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_317.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_317.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_317, CType(317, Short))
		Me._ctlLabel_317.Location = New System.Drawing.Point(665, 817)
		Me._ctlLabel_317.Name = "_ctlLabel_317"
		Me._ctlLabel_317.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_317.Size = New System.Drawing.Size(9, 10)
		Me._ctlLabel_317.TabIndex = 385
		Me._ctlLabel_317.Text = "$"
		Me._ctlLabel_318.AutoSize = True
		Me._ctlLabel_318.BackColor = System.Drawing.Color.White
		Me._ctlLabel_318.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_318.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_318.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_318, CType(318, Short))
		Me._ctlLabel_318.Location = New System.Drawing.Point(5, 827)
		Me._ctlLabel_318.Name = "_ctlLabel_318"
		Me._ctlLabel_318.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_318.Size = New System.Drawing.Size(57, 10)
		Me._ctlLabel_318.TabIndex = 386
		Me._ctlLabel_318.Text = "CONDITIONS/"
		Me._ctlLabel_319.AutoSize = True
		Me._ctlLabel_319.BackColor = System.Drawing.Color.White
		Me._ctlLabel_319.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_319.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_319.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_319, CType(319, Short))
		Me._ctlLabel_319.Location = New System.Drawing.Point(54, 826)
		Me._ctlLabel_319.Name = "_ctlLabel_319"
		Me._ctlLabel_319.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_319.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_319.TabIndex = 387
		Me._ctlLabel_320.AutoSize = True
		Me._ctlLabel_320.BackColor = System.Drawing.Color.White
		Me._ctlLabel_320.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_320.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_320.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_320, CType(320, Short))
		Me._ctlLabel_320.Location = New System.Drawing.Point(5, 835)
		Me._ctlLabel_320.Name = "_ctlLabel_320"
		Me._ctlLabel_320.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_320.Size = New System.Drawing.Size(33, 10)
		Me._ctlLabel_320.TabIndex = 388
		Me._ctlLabel_320.Text = "OTHER"
		Me._ctlLabel_321.AutoSize = True
		Me._ctlLabel_321.BackColor = System.Drawing.Color.White
		Me._ctlLabel_321.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_321.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_321.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_321, CType(321, Short))
		Me._ctlLabel_321.Location = New System.Drawing.Point(542, 833)
		Me._ctlLabel_321.Name = "_ctlLabel_321"
		Me._ctlLabel_321.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_321.Size = New System.Drawing.Size(29, 10)
		Me._ctlLabel_321.TabIndex = 389
		Me._ctlLabel_321.Text = "TAXES"
		Me._ctlLabel_322.AutoSize = True
		Me._ctlLabel_322.BackColor = System.Drawing.Color.White
		Me._ctlLabel_322.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_322.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_322.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_322, CType(322, Short))
		Me._ctlLabel_322.Location = New System.Drawing.Point(665, 833)
		Me._ctlLabel_322.Name = "_ctlLabel_322"
		Me._ctlLabel_322.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_322.Size = New System.Drawing.Size(9, 10)
		Me._ctlLabel_322.TabIndex = 390
		Me._ctlLabel_322.Text = "$"
		Me._ctlLabel_323.AutoSize = True
		Me._ctlLabel_323.BackColor = System.Drawing.Color.White
		Me._ctlLabel_323.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_323.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_323.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_323, CType(323, Short))
		Me._ctlLabel_323.Location = New System.Drawing.Point(5, 843)
		Me._ctlLabel_323.Name = "_ctlLabel_323"
		Me._ctlLabel_323.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_323.Size = New System.Drawing.Size(54, 10)
		Me._ctlLabel_323.TabIndex = 391
		Me._ctlLabel_323.Text = "COVERAGES"
		Me._ctlLabel_324.AutoSize = True
		Me._ctlLabel_324.BackColor = System.Drawing.Color.White
		Me._ctlLabel_324.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_324.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_324.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_324, CType(324, Short))
		Me._ctlLabel_324.Location = New System.Drawing.Point(542, 849)
		Me._ctlLabel_324.Name = "_ctlLabel_324"
		Me._ctlLabel_324.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_324.Size = New System.Drawing.Size(119, 10)
		Me._ctlLabel_324.TabIndex = 392
		Me._ctlLabel_324.Text = "ESTIMATED TOTAL PREMIUM$"
		Me._ctlLabel_325.AutoSize = True
		Me._ctlLabel_325.BackColor = System.Drawing.Color.White
		Me._ctlLabel_325.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_325.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_325.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_325, CType(325, Short))
		Me._ctlLabel_325.Location = New System.Drawing.Point(590, 849)
		Me._ctlLabel_325.Name = "_ctlLabel_325"
		Me._ctlLabel_325.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_325.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_325.TabIndex = 393
		Me._ctlLabel_326.AutoSize = True
		Me._ctlLabel_326.BackColor = System.Drawing.Color.White
		Me._ctlLabel_326.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_326.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_326.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_326, CType(326, Short))
		Me._ctlLabel_326.Location = New System.Drawing.Point(619, 849)
		Me._ctlLabel_326.Name = "_ctlLabel_326"
		Me._ctlLabel_326.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_326.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_326.TabIndex = 394
		Me._ctlLabel_327.AutoSize = True
		Me._ctlLabel_327.BackColor = System.Drawing.Color.White
		Me._ctlLabel_327.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_327.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_327.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_327, CType(327, Short))
		Me._ctlLabel_327.Location = New System.Drawing.Point(665, 849)
		Me._ctlLabel_327.Name = "_ctlLabel_327"
		Me._ctlLabel_327.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_327.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_327.TabIndex = 395
		Me._ctlLabel_328.AutoSize = True
		Me._ctlLabel_328.BackColor = System.Drawing.Color.White
		Me._ctlLabel_328.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_328.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_328.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_328, CType(328, Short))
		Me._ctlLabel_328.Location = New System.Drawing.Point(5, 861)
		Me._ctlLabel_328.Name = "_ctlLabel_328"
		Me._ctlLabel_328.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_328.Size = New System.Drawing.Size(87, 10)
		Me._ctlLabel_328.TabIndex = 396
		Me._ctlLabel_328.Text = "NAME AND ADDRESS"
		Me._ctlLabel_329.AutoSize = True
		Me._ctlLabel_329.BackColor = System.Drawing.Color.White
		Me._ctlLabel_329.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_329.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_329.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_329, CType(329, Short))
		Me._ctlLabel_329.Location = New System.Drawing.Point(0, 0)
		Me._ctlLabel_329.Name = "_ctlLabel_329"
		Me._ctlLabel_329.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_329.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_329.TabIndex = 397
		Me._ctlLabel_330.AutoSize = True
		Me._ctlLabel_330.BackColor = System.Drawing.Color.White
		Me._ctlLabel_330.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_330.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_330.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_330, CType(330, Short))
		Me._ctlLabel_330.Location = New System.Drawing.Point(0, 0)
		Me._ctlLabel_330.Name = "_ctlLabel_330"
		Me._ctlLabel_330.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_330.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_330.TabIndex = 398
		Me._ctlLabel_331.AutoSize = True
		Me._ctlLabel_331.BackColor = System.Drawing.Color.White
		Me._ctlLabel_331.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_331.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_331.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_331, CType(331, Short))
		Me._ctlLabel_331.Location = New System.Drawing.Point(403, 881)
		Me._ctlLabel_331.Name = "_ctlLabel_331"
		Me._ctlLabel_331.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_331.Size = New System.Drawing.Size(56, 10)
		Me._ctlLabel_331.TabIndex = 399
		Me._ctlLabel_331.Text = "MORTGAGEE"
		Me._ctlLabel_332.AutoSize = True
		Me._ctlLabel_332.BackColor = System.Drawing.Color.White
		Me._ctlLabel_332.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_332.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_332.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_332, CType(332, Short))
		Me._ctlLabel_332.Location = New System.Drawing.Point(518, 881)
		Me._ctlLabel_332.Name = "_ctlLabel_332"
		Me._ctlLabel_332.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_332.Size = New System.Drawing.Size(90, 10)
		Me._ctlLabel_332.TabIndex = 400
		Me._ctlLabel_332.Text = "ADDITIONAL INSURED"
		Me._ctlLabel_333.AutoSize = True
		Me._ctlLabel_333.BackColor = System.Drawing.Color.White
		Me._ctlLabel_333.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_333.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_333.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_333, CType(333, Short))
		Me._ctlLabel_333.Location = New System.Drawing.Point(570, 881)
		Me._ctlLabel_333.Name = "_ctlLabel_333"
		Me._ctlLabel_333.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_333.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_333.TabIndex = 401
		Me._ctlLabel_334.AutoSize = True
		Me._ctlLabel_334.BackColor = System.Drawing.Color.White
		Me._ctlLabel_334.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_334.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_334.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_334, CType(334, Short))
		Me._ctlLabel_334.Location = New System.Drawing.Point(403, 897)
		Me._ctlLabel_334.Name = "_ctlLabel_334"
		Me._ctlLabel_334.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_334.Size = New System.Drawing.Size(50, 10)
		Me._ctlLabel_334.TabIndex = 402
		Me._ctlLabel_334.Text = "LOSS PAYEE"
		Me._ctlLabel_335.AutoSize = True
		Me._ctlLabel_335.BackColor = System.Drawing.Color.White
		Me._ctlLabel_335.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_335.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_335.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_335, CType(335, Short))
		Me._ctlLabel_335.Location = New System.Drawing.Point(426, 897)
		Me._ctlLabel_335.Name = "_ctlLabel_335"
		Me._ctlLabel_335.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_335.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_335.TabIndex = 403
		Me._ctlLabel_336.AutoSize = True
		Me._ctlLabel_336.BackColor = System.Drawing.Color.White
		Me._ctlLabel_336.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_336.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_336.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_336, CType(336, Short))
		Me._ctlLabel_336.Location = New System.Drawing.Point(384, 910)
		Me._ctlLabel_336.Name = "_ctlLabel_336"
		Me._ctlLabel_336.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_336.Size = New System.Drawing.Size(30, 10)
		Me._ctlLabel_336.TabIndex = 404
		Me._ctlLabel_336.Text = "LOAN#"
		Me._ctlLabel_337.AutoSize = True
		Me._ctlLabel_337.BackColor = System.Drawing.Color.White
		Me._ctlLabel_337.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_337.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_337.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_337, CType(337, Short))
		Me._ctlLabel_337.Location = New System.Drawing.Point(408, 910)
		Me._ctlLabel_337.Name = "_ctlLabel_337"
		Me._ctlLabel_337.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_337.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_337.TabIndex = 405
		Me._ctlLabel_339.AutoSize = True
		Me._ctlLabel_339.BackColor = System.Drawing.Color.White
		Me._ctlLabel_339.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_339.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_339.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_339, CType(339, Short))
		Me._ctlLabel_339.Location = New System.Drawing.Point(437, 942)
		Me._ctlLabel_339.Name = "_ctlLabel_339"
		Me._ctlLabel_339.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_339.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_339.TabIndex = 407
		Me._ctlLabel_340.AutoSize = True
		Me._ctlLabel_340.BackColor = System.Drawing.Color.White
		Me._ctlLabel_340.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_340.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_340.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_340, CType(340, Short))
		Me._ctlLabel_340.Location = New System.Drawing.Point(5, 988)
		Me._ctlLabel_340.Name = "_ctlLabel_340"
		Me._ctlLabel_340.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_340.Size = New System.Drawing.Size(118, 15)
		Me._ctlLabel_340.TabIndex = 408
		Me._ctlLabel_340.Text = "ACORD 75(2007/01)"
		Me._ctlLabel_341.AutoSize = True
		Me._ctlLabel_341.BackColor = System.Drawing.Color.White
		Me._ctlLabel_341.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_341.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_341.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_341, CType(341, Short))
		Me._ctlLabel_341.Location = New System.Drawing.Point(49, 988)
		Me._ctlLabel_341.Name = "_ctlLabel_341"
		Me._ctlLabel_341.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_341.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_341.TabIndex = 409
		Me._ctlLabel_342.AutoSize = True
		Me._ctlLabel_342.BackColor = System.Drawing.Color.White
		Me._ctlLabel_342.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_342.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_342.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_342, CType(342, Short))
		Me._ctlLabel_342.Location = New System.Drawing.Point(66, 988)
		Me._ctlLabel_342.Name = "_ctlLabel_342"
		Me._ctlLabel_342.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_342.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_342.TabIndex = 410
		Me._ctlLabel_343.AutoSize = True
		Me._ctlLabel_343.BackColor = System.Drawing.Color.White
		Me._ctlLabel_343.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_343.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_343.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_343, CType(343, Short))
		Me._ctlLabel_343.Location = New System.Drawing.Point(70, 988)
		Me._ctlLabel_343.Name = "_ctlLabel_343"
		Me._ctlLabel_343.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_343.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_343.TabIndex = 411
		Me._ctlLabel_344.AutoSize = True
		Me._ctlLabel_344.BackColor = System.Drawing.Color.White
		Me._ctlLabel_344.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_344.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_344.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_344, CType(344, Short))
		Me._ctlLabel_344.Location = New System.Drawing.Point(99, 988)
		Me._ctlLabel_344.Name = "_ctlLabel_344"
		Me._ctlLabel_344.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_344.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_344.TabIndex = 412
		Me._ctlLabel_345.AutoSize = True
		Me._ctlLabel_345.BackColor = System.Drawing.Color.White
		Me._ctlLabel_345.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_345.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_345.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_345, CType(345, Short))
		Me._ctlLabel_345.Location = New System.Drawing.Point(102, 988)
		Me._ctlLabel_345.Name = "_ctlLabel_345"
		Me._ctlLabel_345.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_345.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_345.TabIndex = 413
		Me._ctlLabel_346.AutoSize = True
		Me._ctlLabel_346.BackColor = System.Drawing.Color.White
		Me._ctlLabel_346.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_346.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_346.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_346, CType(346, Short))
		Me._ctlLabel_346.Location = New System.Drawing.Point(116, 988)
		Me._ctlLabel_346.Name = "_ctlLabel_346"
		Me._ctlLabel_346.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_346.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_346.TabIndex = 414
		Me._ctlLabel_347.AutoSize = True
		Me._ctlLabel_347.BackColor = System.Drawing.Color.White
		Me._ctlLabel_347.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_347.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_347.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_347, CType(347, Short))
		Me._ctlLabel_347.Location = New System.Drawing.Point(220, 988)
		Me._ctlLabel_347.Name = "_ctlLabel_347"
		Me._ctlLabel_347.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_347.Size = New System.Drawing.Size(335, 15)
		Me._ctlLabel_347.TabIndex = 415
		Me._ctlLabel_347.Text = "NOTE: IMPORTANT STATE INFORMATION ON REVERSE SIDE"
		Me._ctlLabel_348.AutoSize = True
		Me._ctlLabel_348.BackColor = System.Drawing.Color.White
		Me._ctlLabel_348.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_348.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_348.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_348, CType(348, Short))
		Me._ctlLabel_348.Location = New System.Drawing.Point(250, 988)
		Me._ctlLabel_348.Name = "_ctlLabel_348"
		Me._ctlLabel_348.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_348.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_348.TabIndex = 416
		Me._ctlLabel_349.AutoSize = True
		Me._ctlLabel_349.BackColor = System.Drawing.Color.White
		Me._ctlLabel_349.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_349.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_349.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_349, CType(349, Short))
		Me._ctlLabel_349.Location = New System.Drawing.Point(258, 988)
		Me._ctlLabel_349.Name = "_ctlLabel_349"
		Me._ctlLabel_349.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_349.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_349.TabIndex = 417
		Me._ctlLabel_350.AutoSize = True
		Me._ctlLabel_350.BackColor = System.Drawing.Color.White
		Me._ctlLabel_350.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_350.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_350.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_350, CType(350, Short))
		Me._ctlLabel_350.Location = New System.Drawing.Point(328, 988)
		Me._ctlLabel_350.Name = "_ctlLabel_350"
		Me._ctlLabel_350.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_350.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_350.TabIndex = 418
		Me._ctlLabel_351.AutoSize = True
		Me._ctlLabel_351.BackColor = System.Drawing.Color.White
		Me._ctlLabel_351.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_351.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_351.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_351, CType(351, Short))
		Me._ctlLabel_351.Location = New System.Drawing.Point(368, 988)
		Me._ctlLabel_351.Name = "_ctlLabel_351"
		Me._ctlLabel_351.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_351.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_351.TabIndex = 419
		Me._ctlLabel_352.AutoSize = True
		Me._ctlLabel_352.BackColor = System.Drawing.Color.White
		Me._ctlLabel_352.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_352.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_352.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_352, CType(352, Short))
		Me._ctlLabel_352.Location = New System.Drawing.Point(450, 988)
		Me._ctlLabel_352.Name = "_ctlLabel_352"
		Me._ctlLabel_352.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_352.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_352.TabIndex = 420
		Me._ctlLabel_353.AutoSize = True
		Me._ctlLabel_353.BackColor = System.Drawing.Color.White
		Me._ctlLabel_353.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_353.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_353.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_353, CType(353, Short))
		Me._ctlLabel_353.Location = New System.Drawing.Point(470, 988)
		Me._ctlLabel_353.Name = "_ctlLabel_353"
		Me._ctlLabel_353.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_353.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_353.TabIndex = 421
		Me._ctlLabel_354.AutoSize = True
		Me._ctlLabel_354.BackColor = System.Drawing.Color.White
		Me._ctlLabel_354.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_354.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_354.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_354, CType(354, Short))
		Me._ctlLabel_354.Location = New System.Drawing.Point(523, 988)
		Me._ctlLabel_354.Name = "_ctlLabel_354"
		Me._ctlLabel_354.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_354.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_354.TabIndex = 422
		Me._ctlLabel_355.AutoSize = True
		Me._ctlLabel_355.BackColor = System.Drawing.Color.White
		Me._ctlLabel_355.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_355.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_355.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_355, CType(355, Short))
		Me._ctlLabel_355.Location = New System.Drawing.Point(594, 988)
		Me._ctlLabel_355.Name = "_ctlLabel_355"
		Me._ctlLabel_355.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_355.Size = New System.Drawing.Size(178, 15)
		Me._ctlLabel_355.TabIndex = 423
		Me._ctlLabel_355.Text = "© ACORD CORPORATION 1993"
		Me._ctlLabel_356.AutoSize = True
		Me._ctlLabel_356.BackColor = System.Drawing.Color.White
		Me._ctlLabel_356.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_356.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_356.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_356, CType(356, Short))
		Me._ctlLabel_356.Location = New System.Drawing.Point(605, 988)
		Me._ctlLabel_356.Name = "_ctlLabel_356"
		Me._ctlLabel_356.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_356.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_356.TabIndex = 424
		Me._ctlLabel_357.AutoSize = True
		Me._ctlLabel_357.BackColor = System.Drawing.Color.White
		Me._ctlLabel_357.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_357.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_357.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_357, CType(357, Short))
		Me._ctlLabel_357.Location = New System.Drawing.Point(649, 988)
		Me._ctlLabel_357.Name = "_ctlLabel_357"
		Me._ctlLabel_357.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_357.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_357.TabIndex = 425
		Me._ctlLabel_358.AutoSize = True
		Me._ctlLabel_358.BackColor = System.Drawing.Color.White
		Me._ctlLabel_358.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_358.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_358.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_358, CType(358, Short))
		Me._ctlLabel_358.Location = New System.Drawing.Point(734, 988)
		Me._ctlLabel_358.Name = "_ctlLabel_358"
		Me._ctlLabel_358.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_358.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_358.TabIndex = 426
		Me._ctlLabel_126.AutoSize = True
		Me._ctlLabel_126.BackColor = System.Drawing.Color.White
		Me._ctlLabel_126.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_126.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_126.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_126, CType(126, Short))
		Me._ctlLabel_126.Location = New System.Drawing.Point(0, 0)
		Me._ctlLabel_126.Name = "_ctlLabel_126"
		Me._ctlLabel_126.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_126.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_126.TabIndex = 194
		Me.MainMenu1.AllowMerge = False
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuClose})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
		Me.MainMenu1.Size = New System.Drawing.Size(775, 24)
		Me.MainMenu1.TabIndex = 800
		Me.mnuSaveAs.MergeIndex = 0
		Me.mnuSaveAs.Name = "mnuSaveAs"
		Me.mnuSaveAs.Size = New System.Drawing.Size(59, 20)
		Me.mnuSaveAs.Text = "Save &As"
		Me.mnuPrint.MergeIndex = 0
		Me.mnuPrint.Name = "mnuPrint"
		Me.mnuPrint.Size = New System.Drawing.Size(44, 20)
		Me.mnuPrint.Text = "&Print"
		Me.mnuClose.MergeIndex = 0
		Me.mnuClose.Name = "mnuClose"
		Me.mnuClose.Size = New System.Drawing.Size(48, 20)
		Me.mnuClose.Text = "&Close"
		Me.Panel1.AutoScroll = True
		Me.Panel1.Controls.Add(Me.Panel2)
		Me.Panel1.Controls.Add(Me.Picture1)
		Me.Panel1.Controls.Add(Me.picSign)
		Me.Panel1.Controls.Add(Me.cmdVeh)
		Me.Panel1.Controls.Add(Me.cmdSel)
		Me.Panel1.Controls.Add(Me._TextBox_1)
		Me.Panel1.Controls.Add(Me._TextBox_2)
		Me.Panel1.Controls.Add(Me._TextBox_3)
		Me.Panel1.Controls.Add(Me._TextBox_4)
		Me.Panel1.Controls.Add(Me._TextBox_5)
		Me.Panel1.Controls.Add(Me._TextBox_6)
		Me.Panel1.Controls.Add(Me._ctlCheck_1)
		Me.Panel1.Controls.Add(Me._ctlCheck_2)
		Me.Panel1.Controls.Add(Me._TextBox_7)
		Me.Panel1.Controls.Add(Me._TextBox_8)
		Me.Panel1.Controls.Add(Me._TextBox_9)
		Me.Panel1.Controls.Add(Me._TextBox_10)
		Me.Panel1.Controls.Add(Me._TextBox_11)
		Me.Panel1.Controls.Add(Me._ctlCheck_3)
		Me.Panel1.Controls.Add(Me._ctlCheck_4)
		Me.Panel1.Controls.Add(Me._TextBox_12)
		Me.Panel1.Controls.Add(Me._ctlCheck_5)
		Me.Panel1.Controls.Add(Me._TextBox_13)
		Me.Panel1.Controls.Add(Me._TextBox_14)
		Me.Panel1.Controls.Add(Me._TextBox_15)
		Me.Panel1.Controls.Add(Me._TextBox_16)
		Me.Panel1.Controls.Add(Me._TextBox_17)
		Me.Panel1.Controls.Add(Me._TextBox_18)
		Me.Panel1.Controls.Add(Me._TextBox_19)
		Me.Panel1.Controls.Add(Me._TextBox_20)
		Me.Panel1.Controls.Add(Me._TextBox_21)
		Me.Panel1.Controls.Add(Me._TextBox_22)
		Me.Panel1.Controls.Add(Me._TextBox_23)
		Me.Panel1.Controls.Add(Me._TextBox_24)
		Me.Panel1.Controls.Add(Me._TextBox_25)
		Me.Panel1.Controls.Add(Me._TextBox_26)
		Me.Panel1.Controls.Add(Me._TextBox_27)
		Me.Panel1.Controls.Add(Me._TextBox_28)
		Me.Panel1.Controls.Add(Me._TextBox_29)
		Me.Panel1.Controls.Add(Me._TextBox_30)
		Me.Panel1.Controls.Add(Me._ctlCheck_6)
		Me.Panel1.Controls.Add(Me._ctlCheck_7)
		Me.Panel1.Controls.Add(Me._ctlCheck_8)
		Me.Panel1.Controls.Add(Me._TextBox_31)
		Me.Panel1.Controls.Add(Me._TextBox_32)
		Me.Panel1.Controls.Add(Me._TextBox_33)
		Me.Panel1.Controls.Add(Me._TextBox_34)
		Me.Panel1.Controls.Add(Me._ctlCheck_9)
		Me.Panel1.Controls.Add(Me._TextBox_35)
		Me.Panel1.Controls.Add(Me._TextBox_36)
		Me.Panel1.Controls.Add(Me._TextBox_37)
		Me.Panel1.Controls.Add(Me._TextBox_38)
		Me.Panel1.Controls.Add(Me._TextBox_39)
		Me.Panel1.Controls.Add(Me._ctlCheck_10)
		Me.Panel1.Controls.Add(Me._TextBox_40)
		Me.Panel1.Controls.Add(Me._TextBox_41)
		Me.Panel1.Controls.Add(Me._TextBox_42)
		Me.Panel1.Controls.Add(Me._TextBox_43)
		Me.Panel1.Controls.Add(Me._TextBox_44)
		Me.Panel1.Controls.Add(Me._TextBox_45)
		Me.Panel1.Controls.Add(Me._ctlCheck_11)
		Me.Panel1.Controls.Add(Me._TextBox_46)
		Me.Panel1.Controls.Add(Me._TextBox_47)
		Me.Panel1.Controls.Add(Me._ctlCheck_12)
		Me.Panel1.Controls.Add(Me._ctlCheck_13)
		Me.Panel1.Controls.Add(Me._TextBox_48)
		Me.Panel1.Controls.Add(Me._TextBox_49)
		Me.Panel1.Controls.Add(Me._TextBox_50)
		Me.Panel1.Controls.Add(Me._TextBox_51)
		Me.Panel1.Controls.Add(Me._ctlCheck_14)
		Me.Panel1.Controls.Add(Me._TextBox_52)
		Me.Panel1.Controls.Add(Me._TextBox_53)
		Me.Panel1.Controls.Add(Me._TextBox_54)
		Me.Panel1.Controls.Add(Me._TextBox_55)
		Me.Panel1.Controls.Add(Me._TextBox_56)
		Me.Panel1.Controls.Add(Me._TextBox_57)
		Me.Panel1.Controls.Add(Me._TextBox_58)
		Me.Panel1.Controls.Add(Me._ctlCheck_15)
		Me.Panel1.Controls.Add(Me._TextBox_59)
		Me.Panel1.Controls.Add(Me._TextBox_60)
		Me.Panel1.Controls.Add(Me._ctlCheck_16)
		Me.Panel1.Controls.Add(Me._TextBox_61)
		Me.Panel1.Controls.Add(Me._TextBox_62)
		Me.Panel1.Controls.Add(Me._ctlCheck_17)
		Me.Panel1.Controls.Add(Me._TextBox_63)
		Me.Panel1.Controls.Add(Me._TextBox_64)
		Me.Panel1.Controls.Add(Me._ctlCheck_18)
		Me.Panel1.Controls.Add(Me._TextBox_65)
		Me.Panel1.Controls.Add(Me._TextBox_66)
		Me.Panel1.Controls.Add(Me._ctlCheck_19)
		Me.Panel1.Controls.Add(Me._TextBox_67)
		Me.Panel1.Controls.Add(Me._TextBox_68)
		Me.Panel1.Controls.Add(Me._TextBox_69)
		Me.Panel1.Controls.Add(Me._TextBox_70)
		Me.Panel1.Controls.Add(Me._TextBox_71)
		Me.Panel1.Controls.Add(Me._ctlCheck_20)
		Me.Panel1.Controls.Add(Me._ctlCheck_21)
		Me.Panel1.Controls.Add(Me._ctlCheck_22)
		Me.Panel1.Controls.Add(Me._ctlCheck_23)
		Me.Panel1.Controls.Add(Me._TextBox_72)
		Me.Panel1.Controls.Add(Me._TextBox_73)
		Me.Panel1.Controls.Add(Me._ctlCheck_24)
		Me.Panel1.Controls.Add(Me._TextBox_74)
		Me.Panel1.Controls.Add(Me._ctlCheck_25)
		Me.Panel1.Controls.Add(Me._TextBox_75)
		Me.Panel1.Controls.Add(Me._TextBox_76)
		Me.Panel1.Controls.Add(Me._ctlCheck_26)
		Me.Panel1.Controls.Add(Me._TextBox_77)
		Me.Panel1.Controls.Add(Me._TextBox_78)
		Me.Panel1.Controls.Add(Me._ctlCheck_27)
		Me.Panel1.Controls.Add(Me._TextBox_79)
		Me.Panel1.Controls.Add(Me._TextBox_80)
		Me.Panel1.Controls.Add(Me._TextBox_81)
		Me.Panel1.Controls.Add(Me._TextBox_82)
		Me.Panel1.Controls.Add(Me._TextBox_83)
		Me.Panel1.Controls.Add(Me._TextBox_84)
		Me.Panel1.Controls.Add(Me._TextBox_85)
		Me.Panel1.Controls.Add(Me._TextBox_86)
		Me.Panel1.Controls.Add(Me._TextBox_87)
		Me.Panel1.Controls.Add(Me._ctlCheck_28)
		Me.Panel1.Controls.Add(Me._TextBox_88)
		Me.Panel1.Controls.Add(Me._TextBox_89)
		Me.Panel1.Controls.Add(Me._ctlCheck_29)
		Me.Panel1.Controls.Add(Me._TextBox_90)
		Me.Panel1.Controls.Add(Me._TextBox_91)
		Me.Panel1.Controls.Add(Me._TextBox_92)
		Me.Panel1.Controls.Add(Me._ctlCheck_30)
		Me.Panel1.Controls.Add(Me._TextBox_93)
		Me.Panel1.Controls.Add(Me._TextBox_94)
		Me.Panel1.Controls.Add(Me._TextBox_95)
		Me.Panel1.Controls.Add(Me._TextBox_96)
		Me.Panel1.Controls.Add(Me._TextBox_97)
		Me.Panel1.Controls.Add(Me._TextBox_98)
		Me.Panel1.Controls.Add(Me._TextBox_99)
		Me.Panel1.Controls.Add(Me._TextBox_100)
		Me.Panel1.Controls.Add(Me._TextBox_101)
		Me.Panel1.Controls.Add(Me._TextBox_102)
		Me.Panel1.Controls.Add(Me._TextBox_103)
		Me.Panel1.Controls.Add(Me._TextBox_104)
		Me.Panel1.Controls.Add(Me._TextBox_105)
		Me.Panel1.Controls.Add(Me._ctlCheck_31)
		Me.Panel1.Controls.Add(Me._ctlCheck_32)
		Me.Panel1.Controls.Add(Me._TextBox_106)
		Me.Panel1.Controls.Add(Me._ctlCheck_33)
		Me.Panel1.Controls.Add(Me._TextBox_107)
		Me.Panel1.Controls.Add(Me._TextBox_108)
		Me.Panel1.Controls.Add(Me._TextBox_109)
		Me.Panel1.Controls.Add(Me._TextBox_110)
		Me.Panel1.Controls.Add(Me._TextBox_111)
		Me.Panel1.Controls.Add(Me._TextBox_112)
		Me.Panel1.Controls.Add(Me._TextBox_113)
		Me.Panel1.Controls.Add(Me._TextBox_114)
		Me.Panel1.Controls.Add(Me._TextBox_115)
		Me.Panel1.Controls.Add(Me.shpBorder)
		Me.Panel1.Controls.Add(Me._ctlLine_281)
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
		Me.Panel1.Controls.Add(Me._ctlLine_53)
		Me.Panel1.Controls.Add(Me._ctlLine_54)
		Me.Panel1.Controls.Add(Me._ctlLine_55)
		Me.Panel1.Controls.Add(Me._ctlLine_56)
		Me.Panel1.Controls.Add(Me._ctlLine_57)
		Me.Panel1.Controls.Add(Me._ctlLine_58)
		Me.Panel1.Controls.Add(Me._ctlLine_59)
		Me.Panel1.Controls.Add(Me._ctlLine_60)
		Me.Panel1.Controls.Add(Me._ctlLine_61)
		Me.Panel1.Controls.Add(Me._ctlLine_62)
		Me.Panel1.Controls.Add(Me._ctlLine_63)
		Me.Panel1.Controls.Add(Me._ctlLine_64)
		Me.Panel1.Controls.Add(Me._ctlLine_65)
		Me.Panel1.Controls.Add(Me._ctlLine_66)
		Me.Panel1.Controls.Add(Me._ctlLine_67)
		Me.Panel1.Controls.Add(Me._ctlLine_68)
		Me.Panel1.Controls.Add(Me._ctlLine_69)
		Me.Panel1.Controls.Add(Me._ctlLine_70)
		Me.Panel1.Controls.Add(Me._ctlLine_71)
		Me.Panel1.Controls.Add(Me._ctlLine_72)
		Me.Panel1.Controls.Add(Me._ctlLine_73)
		Me.Panel1.Controls.Add(Me._ctlLine_74)
		Me.Panel1.Controls.Add(Me._ctlLine_75)
		Me.Panel1.Controls.Add(Me._ctlLine_76)
		Me.Panel1.Controls.Add(Me._ctlLine_77)
		Me.Panel1.Controls.Add(Me._ctlLine_78)
		Me.Panel1.Controls.Add(Me._ctlLine_79)
		Me.Panel1.Controls.Add(Me._ctlLine_80)
		Me.Panel1.Controls.Add(Me._ctlLine_81)
		Me.Panel1.Controls.Add(Me._ctlLine_82)
		Me.Panel1.Controls.Add(Me._ctlLine_83)
		Me.Panel1.Controls.Add(Me._ctlLine_84)
		Me.Panel1.Controls.Add(Me._ctlLine_85)
		Me.Panel1.Controls.Add(Me._ctlLine_86)
		Me.Panel1.Controls.Add(Me._ctlLine_87)
		Me.Panel1.Controls.Add(Me._ctlLine_88)
		Me.Panel1.Controls.Add(Me._ctlLine_89)
		Me.Panel1.Controls.Add(Me._ctlLine_90)
		Me.Panel1.Controls.Add(Me._ctlLine_91)
		Me.Panel1.Controls.Add(Me._ctlLine_92)
		Me.Panel1.Controls.Add(Me._ctlLine_93)
		Me.Panel1.Controls.Add(Me._ctlLine_94)
		Me.Panel1.Controls.Add(Me._ctlLine_95)
		Me.Panel1.Controls.Add(Me._ctlLine_96)
		Me.Panel1.Controls.Add(Me._ctlLine_97)
		Me.Panel1.Controls.Add(Me._ctlLine_98)
		Me.Panel1.Controls.Add(Me._ctlLine_99)
		Me.Panel1.Controls.Add(Me._ctlLine_100)
		Me.Panel1.Controls.Add(Me._ctlLine_101)
		Me.Panel1.Controls.Add(Me._ctlLine_102)
		Me.Panel1.Controls.Add(Me._ctlLine_103)
		Me.Panel1.Controls.Add(Me._ctlLine_104)
		Me.Panel1.Controls.Add(Me._ctlLine_105)
		Me.Panel1.Controls.Add(Me._ctlLine_106)
		Me.Panel1.Controls.Add(Me._ctlLine_107)
		Me.Panel1.Controls.Add(Me._ctlLine_108)
		Me.Panel1.Controls.Add(Me._ctlLine_109)
		Me.Panel1.Controls.Add(Me._ctlLine_110)
		Me.Panel1.Controls.Add(Me._ctlLine_111)
		Me.Panel1.Controls.Add(Me._ctlLine_112)
		Me.Panel1.Controls.Add(Me._ctlLine_113)
		Me.Panel1.Controls.Add(Me._ctlLine_114)
		Me.Panel1.Controls.Add(Me._ctlLine_115)
		Me.Panel1.Controls.Add(Me._ctlLine_116)
		Me.Panel1.Controls.Add(Me._ctlLine_117)
		Me.Panel1.Controls.Add(Me._ctlLine_118)
		Me.Panel1.Controls.Add(Me._ctlLine_119)
		Me.Panel1.Controls.Add(Me._ctlLine_120)
		Me.Panel1.Controls.Add(Me._ctlLine_121)
		Me.Panel1.Controls.Add(Me._ctlLine_122)
		Me.Panel1.Controls.Add(Me._ctlLine_123)
		Me.Panel1.Controls.Add(Me._ctlLine_124)
		Me.Panel1.Controls.Add(Me._ctlLine_125)
		Me.Panel1.Controls.Add(Me._ctlLine_126)
		Me.Panel1.Controls.Add(Me._ctlLine_127)
		Me.Panel1.Controls.Add(Me._ctlLine_128)
		Me.Panel1.Controls.Add(Me._ctlLine_129)
		Me.Panel1.Controls.Add(Me._ctlLine_130)
		Me.Panel1.Controls.Add(Me._ctlLine_131)
		Me.Panel1.Controls.Add(Me._ctlLine_132)
		Me.Panel1.Controls.Add(Me._ctlLine_133)
		Me.Panel1.Controls.Add(Me._ctlLine_134)
		Me.Panel1.Controls.Add(Me._ctlLine_135)

	End Sub
#End Region 
End Class
