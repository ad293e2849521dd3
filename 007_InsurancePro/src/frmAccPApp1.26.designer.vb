Partial Class frmAccPApp1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart12()


				'
				'Label_321
				'
				Me._ctlLabel_321.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_321.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_321.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_321, CType(321, Short))
				Me._ctlLabel_321.Location = New System.Drawing.Point(296, 635)
				Me._ctlLabel_321.Name = "_ctlLabel_321"
				Me._ctlLabel_321.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_321.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_321.TabIndex = 327
				'
				'Label_322
				'
				Me._ctlLabel_322.AutoSize = True
				Me._ctlLabel_322.BackColor = System.Drawing.Color.White
				Me._ctlLabel_322.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_322.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_322.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_322, CType(322, Short))
				Me._ctlLabel_322.Location = New System.Drawing.Point(488, 638)
				Me._ctlLabel_322.Name = "_ctlLabel_322"
				Me._ctlLabel_322.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_322.Size = New System.Drawing.Size(132, 10)
				Me._ctlLabel_322.TabIndex = 328
				Me._ctlLabel_322.Text = "HEATING BOILER ON PREMISES ?"
				'
				'Label_323
				'
				Me._ctlLabel_323.AutoSize = True
				Me._ctlLabel_323.BackColor = System.Drawing.Color.White
				Me._ctlLabel_323.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_323.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_323.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_323, CType(323, Short))
				Me._ctlLabel_323.Location = New System.Drawing.Point(525, 638)
				Me._ctlLabel_323.Name = "_ctlLabel_323"
				Me._ctlLabel_323.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_323.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_323.TabIndex = 329
				'
				'Label_324
				'
				Me._ctlLabel_324.AutoSize = True
				Me._ctlLabel_324.BackColor = System.Drawing.Color.White
				Me._ctlLabel_324.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_324.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_324.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_324, CType(324, Short))
				Me._ctlLabel_324.Location = New System.Drawing.Point(555, 638)
				Me._ctlLabel_324.Name = "_ctlLabel_324"
				Me._ctlLabel_324.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_324.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_324.TabIndex = 330
				'
				'Label_325
				'
				Me._ctlLabel_325.AutoSize = True
				Me._ctlLabel_325.BackColor = System.Drawing.Color.White
				Me._ctlLabel_325.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_325.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_325.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_325, CType(325, Short))
				Me._ctlLabel_325.Location = New System.Drawing.Point(569, 638)
				Me._ctlLabel_325.Name = "_ctlLabel_325"
				Me._ctlLabel_325.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_325.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_325.TabIndex = 331
				'
				'Label_326
				'
				Me._ctlLabel_326.AutoSize = True
				Me._ctlLabel_326.BackColor = System.Drawing.Color.White
				Me._ctlLabel_326.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_326.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_326.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_326, CType(326, Short))
				Me._ctlLabel_326.Location = New System.Drawing.Point(608, 638)
				Me._ctlLabel_326.Name = "_ctlLabel_326"
				Me._ctlLabel_326.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_326.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_326.TabIndex = 332
				'
				'Label_327
				'
				Me._ctlLabel_327.AutoSize = True
				Me._ctlLabel_327.BackColor = System.Drawing.Color.White
				Me._ctlLabel_327.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_327.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_327.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_327, CType(327, Short))
				Me._ctlLabel_327.Location = New System.Drawing.Point(694, 638)
				Me._ctlLabel_327.Name = "_ctlLabel_327"
				Me._ctlLabel_327.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_327.Size = New System.Drawing.Size(20, 10)
				Me._ctlLabel_327.TabIndex = 333
				Me._ctlLabel_327.Text = "YES"
				'
				'Label_328
				'
				Me._ctlLabel_328.AutoSize = True
				Me._ctlLabel_328.BackColor = System.Drawing.Color.White
				Me._ctlLabel_328.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_328.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_328.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_328, CType(328, Short))
				Me._ctlLabel_328.Location = New System.Drawing.Point(742, 638)
				Me._ctlLabel_328.Name = "_ctlLabel_328"
				Me._ctlLabel_328.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_328.Size = New System.Drawing.Size(17, 10)
				Me._ctlLabel_328.TabIndex = 334
				Me._ctlLabel_328.Text = "NO"
				'
				'Label_329
				'
				Me._ctlLabel_329.AutoSize = True
				Me._ctlLabel_329.BackColor = System.Drawing.Color.White
				Me._ctlLabel_329.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_329.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_329.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_329, CType(329, Short))
				Me._ctlLabel_329.Location = New System.Drawing.Point(368, 648)
				Me._ctlLabel_329.Name = "_ctlLabel_329"
				Me._ctlLabel_329.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_329.Size = New System.Drawing.Size(29, 10)
				Me._ctlLabel_329.TabIndex = 335
				Me._ctlLabel_329.Text = "SEMI -"
				'
				'Label_330
				'
				Me._ctlLabel_330.AutoSize = True
				Me._ctlLabel_330.BackColor = System.Drawing.Color.White
				Me._ctlLabel_330.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_330.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_330.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_330, CType(330, Short))
				Me._ctlLabel_330.Location = New System.Drawing.Point(387, 649)
				Me._ctlLabel_330.Name = "_ctlLabel_330"
				Me._ctlLabel_330.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_330.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_330.TabIndex = 336
				'
				'Label_331
				'
				Me._ctlLabel_331.AutoSize = True
				Me._ctlLabel_331.BackColor = System.Drawing.Color.White
				Me._ctlLabel_331.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_331.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_331.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_331, CType(331, Short))
				Me._ctlLabel_331.Location = New System.Drawing.Point(30, 654)
				Me._ctlLabel_331.Name = "_ctlLabel_331"
				Me._ctlLabel_331.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_331.Size = New System.Drawing.Size(37, 10)
				Me._ctlLabel_331.TabIndex = 337
				Me._ctlLabel_331.Text = "OTHER :"
				'
				'Label_332
				'
				Me._ctlLabel_332.AutoSize = True
				Me._ctlLabel_332.BackColor = System.Drawing.Color.White
				Me._ctlLabel_332.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_332.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_332.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_332, CType(332, Short))
				Me._ctlLabel_332.Location = New System.Drawing.Point(56, 654)
				Me._ctlLabel_332.Name = "_ctlLabel_332"
				Me._ctlLabel_332.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_332.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_332.TabIndex = 338
				'
				'Label_333
				'
				Me._ctlLabel_333.AutoSize = True
				Me._ctlLabel_333.BackColor = System.Drawing.Color.White
				Me._ctlLabel_333.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_333.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_333.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_333, CType(333, Short))
				Me._ctlLabel_333.Location = New System.Drawing.Point(291, 654)
				Me._ctlLabel_333.Name = "_ctlLabel_333"
				Me._ctlLabel_333.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_333.Size = New System.Drawing.Size(45, 10)
				Me._ctlLabel_333.TabIndex = 339
				Me._ctlLabel_333.Text = "RESISTIVE"
				'
				'Label_334
				'
				Me._ctlLabel_334.AutoSize = True
				Me._ctlLabel_334.BackColor = System.Drawing.Color.White
				Me._ctlLabel_334.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_334.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_334.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_334, CType(334, Short))
				Me._ctlLabel_334.Location = New System.Drawing.Point(368, 656)
				Me._ctlLabel_334.Name = "_ctlLabel_334"
				Me._ctlLabel_334.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_334.Size = New System.Drawing.Size(45, 10)
				Me._ctlLabel_334.TabIndex = 340
				Me._ctlLabel_334.Text = "RESISTIVE"
				'
				'Label_335
				'
				Me._ctlLabel_335.AutoSize = True
				Me._ctlLabel_335.BackColor = System.Drawing.Color.White
				Me._ctlLabel_335.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_335.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_335.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_335, CType(335, Short))
				Me._ctlLabel_335.Location = New System.Drawing.Point(445, 654)
				Me._ctlLabel_335.Name = "_ctlLabel_335"
				Me._ctlLabel_335.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_335.Size = New System.Drawing.Size(33, 10)
				Me._ctlLabel_335.TabIndex = 341
				Me._ctlLabel_335.Text = "OTHER"
				'
				'Label_336
				'
				Me._ctlLabel_336.AutoSize = True
				Me._ctlLabel_336.BackColor = System.Drawing.Color.White
				Me._ctlLabel_336.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_336.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_336.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_336, CType(336, Short))
				Me._ctlLabel_336.Location = New System.Drawing.Point(488, 654)
				Me._ctlLabel_336.Name = "_ctlLabel_336"
				Me._ctlLabel_336.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_336.Size = New System.Drawing.Size(180, 10)
				Me._ctlLabel_336.TabIndex = 342
				Me._ctlLabel_336.Text = "IF YES , IS INSURANCE PLACED ELSEWHERE ?"
				'
				'Label_337
				'
				Me._ctlLabel_337.AutoSize = True
				Me._ctlLabel_337.BackColor = System.Drawing.Color.White
				Me._ctlLabel_337.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_337.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_337.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_337, CType(337, Short))
				Me._ctlLabel_337.Location = New System.Drawing.Point(497, 654)
				Me._ctlLabel_337.Name = "_ctlLabel_337"
				Me._ctlLabel_337.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_337.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_337.TabIndex = 343
				'
				'Label_338
				'
				Me._ctlLabel_338.AutoSize = True
				Me._ctlLabel_338.BackColor = System.Drawing.Color.White
				Me._ctlLabel_338.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_338.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_338.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_338, CType(338, Short))
				Me._ctlLabel_338.Location = New System.Drawing.Point(512, 654)
				Me._ctlLabel_338.Name = "_ctlLabel_338"
				Me._ctlLabel_338.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_338.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_338.TabIndex = 344
				'
				'Label_339
				'
				Me._ctlLabel_339.AutoSize = True
				Me._ctlLabel_339.BackColor = System.Drawing.Color.White
				Me._ctlLabel_339.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_339.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_339.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_339, CType(339, Short))
				Me._ctlLabel_339.Location = New System.Drawing.Point(517, 654)
				Me._ctlLabel_339.Name = "_ctlLabel_339"
				Me._ctlLabel_339.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_339.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_339.TabIndex = 345
				'
				'Label_340
				'
				Me._ctlLabel_340.AutoSize = True
				Me._ctlLabel_340.BackColor = System.Drawing.Color.White
				Me._ctlLabel_340.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_340.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_340.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_340, CType(340, Short))
				Me._ctlLabel_340.Location = New System.Drawing.Point(527, 654)
				Me._ctlLabel_340.Name = "_ctlLabel_340"
				Me._ctlLabel_340.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_340.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_340.TabIndex = 346
				'
				'Label_341
				'
				Me._ctlLabel_341.AutoSize = True
				Me._ctlLabel_341.BackColor = System.Drawing.Color.White
				Me._ctlLabel_341.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_341.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_341.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_341, CType(341, Short))
				Me._ctlLabel_341.Location = New System.Drawing.Point(575, 654)
				Me._ctlLabel_341.Name = "_ctlLabel_341"
				Me._ctlLabel_341.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_341.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_341.TabIndex = 347
				'
				'Label_342
				'
				Me._ctlLabel_342.AutoSize = True
				Me._ctlLabel_342.BackColor = System.Drawing.Color.White
				Me._ctlLabel_342.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_342.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_342.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_342, CType(342, Short))
				Me._ctlLabel_342.Location = New System.Drawing.Point(609, 654)
				Me._ctlLabel_342.Name = "_ctlLabel_342"
				Me._ctlLabel_342.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_342.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_342.TabIndex = 348
				'
				'Label_343
				'
				Me._ctlLabel_343.AutoSize = True
				Me._ctlLabel_343.BackColor = System.Drawing.Color.White
				Me._ctlLabel_343.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_343.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_343.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_343, CType(343, Short))
				Me._ctlLabel_343.Location = New System.Drawing.Point(655, 654)
				Me._ctlLabel_343.Name = "_ctlLabel_343"
				Me._ctlLabel_343.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_343.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_343.TabIndex = 349
				'
				'Label_344
				'
				Me._ctlLabel_344.AutoSize = True
				Me._ctlLabel_344.BackColor = System.Drawing.Color.White
				Me._ctlLabel_344.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_344.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_344.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_344, CType(344, Short))
				Me._ctlLabel_344.Location = New System.Drawing.Point(694, 654)
				Me._ctlLabel_344.Name = "_ctlLabel_344"
				Me._ctlLabel_344.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_344.Size = New System.Drawing.Size(20, 10)
				Me._ctlLabel_344.TabIndex = 350
				Me._ctlLabel_344.Text = "YES"
				'
				'Label_345
				'
				Me._ctlLabel_345.AutoSize = True
				Me._ctlLabel_345.BackColor = System.Drawing.Color.White
				Me._ctlLabel_345.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_345.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_345.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_345, CType(345, Short))
				Me._ctlLabel_345.Location = New System.Drawing.Point(742, 654)
				Me._ctlLabel_345.Name = "_ctlLabel_345"
				Me._ctlLabel_345.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_345.Size = New System.Drawing.Size(17, 10)
				Me._ctlLabel_345.TabIndex = 351
				Me._ctlLabel_345.Text = "NO"
				'
				'Label_346
				'
				Me._ctlLabel_346.AutoSize = True
				Me._ctlLabel_346.BackColor = System.Drawing.Color.White
				Me._ctlLabel_346.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_346.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_346.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_346, CType(346, Short))
				Me._ctlLabel_346.Location = New System.Drawing.Point(8, 667)
				Me._ctlLabel_346.Name = "_ctlLabel_346"
				Me._ctlLabel_346.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_346.Size = New System.Drawing.Size(124, 10)
				Me._ctlLabel_346.TabIndex = 352
				Me._ctlLabel_346.Text = "RIGHT EXPOSURE && DISTANCE"
				'
				'Label_347
				'
				Me._ctlLabel_347.AutoSize = True
				Me._ctlLabel_347.BackColor = System.Drawing.Color.White
				Me._ctlLabel_347.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_347.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_347.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_347, CType(347, Short))
				Me._ctlLabel_347.Location = New System.Drawing.Point(34, 667)
				Me._ctlLabel_347.Name = "_ctlLabel_347"
				Me._ctlLabel_347.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_347.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_347.TabIndex = 353
				'
				'Label_348
				'
				Me._ctlLabel_348.AutoSize = True
				Me._ctlLabel_348.BackColor = System.Drawing.Color.White
				Me._ctlLabel_348.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_348.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_348.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_348, CType(348, Short))
				Me._ctlLabel_348.Location = New System.Drawing.Point(78, 667)
				Me._ctlLabel_348.Name = "_ctlLabel_348"
				Me._ctlLabel_348.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_348.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_348.TabIndex = 354
				'
				'Label_349
				'
				Me._ctlLabel_349.AutoSize = True
				Me._ctlLabel_349.BackColor = System.Drawing.Color.White
				Me._ctlLabel_349.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_349.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_349.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_349, CType(349, Short))
				Me._ctlLabel_349.Location = New System.Drawing.Point(86, 667)
				Me._ctlLabel_349.Name = "_ctlLabel_349"
				Me._ctlLabel_349.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_349.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_349.TabIndex = 355
				'
				'Label_350
				'
				Me._ctlLabel_350.AutoSize = True
				Me._ctlLabel_350.BackColor = System.Drawing.Color.White
				Me._ctlLabel_350.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_350.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_350.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_350, CType(350, Short))
				Me._ctlLabel_350.Location = New System.Drawing.Point(257, 667)
				Me._ctlLabel_350.Name = "_ctlLabel_350"
				Me._ctlLabel_350.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_350.Size = New System.Drawing.Size(118, 10)
				Me._ctlLabel_350.TabIndex = 356
				Me._ctlLabel_350.Text = "LEFT EXPOSURE && DISTANCE"
				'
				'Label_351
				'
				Me._ctlLabel_351.AutoSize = True
				Me._ctlLabel_351.BackColor = System.Drawing.Color.White
				Me._ctlLabel_351.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_351.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_351.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_351, CType(351, Short))
				Me._ctlLabel_351.Location = New System.Drawing.Point(278, 667)
				Me._ctlLabel_351.Name = "_ctlLabel_351"
				Me._ctlLabel_351.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_351.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_351.TabIndex = 357
				'
				'Label_352
				'
				Me._ctlLabel_352.AutoSize = True
				Me._ctlLabel_352.BackColor = System.Drawing.Color.White
				Me._ctlLabel_352.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_352.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_352.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_352, CType(352, Short))
				Me._ctlLabel_352.Location = New System.Drawing.Point(322, 667)
				Me._ctlLabel_352.Name = "_ctlLabel_352"
				Me._ctlLabel_352.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_352.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_352.TabIndex = 358
				'
				'Label_353
				'
				Me._ctlLabel_353.AutoSize = True
				Me._ctlLabel_353.BackColor = System.Drawing.Color.White
				Me._ctlLabel_353.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_353.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_353.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_353, CType(353, Short))
				Me._ctlLabel_353.Location = New System.Drawing.Point(330, 667)
				Me._ctlLabel_353.Name = "_ctlLabel_353"
				Me._ctlLabel_353.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_353.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_353.TabIndex = 359
				'
				'Label_354
				'
				Me._ctlLabel_354.AutoSize = True
				Me._ctlLabel_354.BackColor = System.Drawing.Color.White
				Me._ctlLabel_354.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_354.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_354.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_354, CType(354, Short))
				Me._ctlLabel_354.Location = New System.Drawing.Point(497, 667)
				Me._ctlLabel_354.Name = "_ctlLabel_354"
				Me._ctlLabel_354.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_354.Size = New System.Drawing.Size(121, 10)
				Me._ctlLabel_354.TabIndex = 360
				Me._ctlLabel_354.Text = "REAR EXPOSURE && DISTANCE"
				'
				'Label_355
				'
				Me._ctlLabel_355.AutoSize = True
				Me._ctlLabel_355.BackColor = System.Drawing.Color.White
				Me._ctlLabel_355.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_355.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_355.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_355, CType(355, Short))
				Me._ctlLabel_355.Location = New System.Drawing.Point(520, 667)
				Me._ctlLabel_355.Name = "_ctlLabel_355"
				Me._ctlLabel_355.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_355.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_355.TabIndex = 361
				'
				'Label_356
				'
				Me._ctlLabel_356.AutoSize = True
				Me._ctlLabel_356.BackColor = System.Drawing.Color.White
				Me._ctlLabel_356.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_356.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_356.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_356, CType(356, Short))
				Me._ctlLabel_356.Location = New System.Drawing.Point(564, 667)
				Me._ctlLabel_356.Name = "_ctlLabel_356"
				Me._ctlLabel_356.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_356.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_356.TabIndex = 362
				'
				'Label_357
				'
				Me._ctlLabel_357.AutoSize = True
				Me._ctlLabel_357.BackColor = System.Drawing.Color.White
				Me._ctlLabel_357.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_357.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_357.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_357, CType(357, Short))
				Me._ctlLabel_357.Location = New System.Drawing.Point(573, 667)
				Me._ctlLabel_357.Name = "_ctlLabel_357"
				Me._ctlLabel_357.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_357.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_357.TabIndex = 363
				'
				'Label_358
				'
				Me._ctlLabel_358.AutoSize = True
				Me._ctlLabel_358.BackColor = System.Drawing.Color.White
				Me._ctlLabel_358.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_358.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_358.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_358, CType(358, Short))
				Me._ctlLabel_358.Location = New System.Drawing.Point(257, 699)
				Me._ctlLabel_358.Name = "_ctlLabel_358"
				Me._ctlLabel_358.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_358.Size = New System.Drawing.Size(63, 10)
				Me._ctlLabel_358.TabIndex = 367
				Me._ctlLabel_358.Text = "CERTIFICATE #"
				'
				'Label_359
				'
				Me._ctlLabel_359.AutoSize = True
				Me._ctlLabel_359.BackColor = System.Drawing.Color.White
				Me._ctlLabel_359.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_359.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_359.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_359, CType(359, Short))
				Me._ctlLabel_359.Location = New System.Drawing.Point(309, 699)
				Me._ctlLabel_359.Name = "_ctlLabel_359"
				Me._ctlLabel_359.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_359.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_359.TabIndex = 368
				'
				'Label_360
				'
				Me._ctlLabel_360.AutoSize = True
				Me._ctlLabel_360.BackColor = System.Drawing.Color.White
				Me._ctlLabel_360.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_360.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_360.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_360, CType(360, Short))
				Me._ctlLabel_360.Location = New System.Drawing.Point(401, 699)
				Me._ctlLabel_360.Name = "_ctlLabel_360"
				Me._ctlLabel_360.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_360.Size = New System.Drawing.Size(75, 10)
				Me._ctlLabel_360.TabIndex = 369
				Me._ctlLabel_360.Text = "EXPIRATION DATE"
				'
				'Label_361
				'
				Me._ctlLabel_361.AutoSize = True
				Me._ctlLabel_361.BackColor = System.Drawing.Color.White
				Me._ctlLabel_361.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_361.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_361.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_361, CType(361, Short))
				Me._ctlLabel_361.Location = New System.Drawing.Point(451, 699)
				Me._ctlLabel_361.Name = "_ctlLabel_361"
				Me._ctlLabel_361.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_361.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_361.TabIndex = 370
				'
				'Label_362
				'
				Me._ctlLabel_362.AutoSize = True
				Me._ctlLabel_362.BackColor = System.Drawing.Color.White
				Me._ctlLabel_362.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_362.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_362.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_362, CType(362, Short))
				Me._ctlLabel_362.Location = New System.Drawing.Point(545, 699)
				Me._ctlLabel_362.Name = "_ctlLabel_362"
				Me._ctlLabel_362.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_362.Size = New System.Drawing.Size(36, 10)
				Me._ctlLabel_362.TabIndex = 371
				Me._ctlLabel_362.Text = "EXTENT"
				'
				'Label_363
				'
				Me._ctlLabel_363.AutoSize = True
				Me._ctlLabel_363.BackColor = System.Drawing.Color.White
				Me._ctlLabel_363.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_363.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_363.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_363, CType(363, Short))
				Me._ctlLabel_363.Location = New System.Drawing.Point(593, 699)
				Me._ctlLabel_363.Name = "_ctlLabel_363"
				Me._ctlLabel_363.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_363.Size = New System.Drawing.Size(33, 10)
				Me._ctlLabel_363.TabIndex = 372
				Me._ctlLabel_363.Text = "GRADE"
				'
				'Label_364
				'
				Me._ctlLabel_364.AutoSize = True
				Me._ctlLabel_364.BackColor = System.Drawing.Color.White
				Me._ctlLabel_364.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_364.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_364.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_364, CType(364, Short))
				Me._ctlLabel_364.Location = New System.Drawing.Point(665, 702)
				Me._ctlLabel_364.Name = "_ctlLabel_364"
				Me._ctlLabel_364.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_364.Size = New System.Drawing.Size(78, 10)
				Me._ctlLabel_364.TabIndex = 373
				Me._ctlLabel_364.Text = "CENTRAL STATION"
				'
				'Label_365
				'
				Me._ctlLabel_365.AutoSize = True
				Me._ctlLabel_365.BackColor = System.Drawing.Color.White
				Me._ctlLabel_365.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_365.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_365.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_365, CType(365, Short))
				Me._ctlLabel_365.Location = New System.Drawing.Point(704, 702)
				Me._ctlLabel_365.Name = "_ctlLabel_365"
				Me._ctlLabel_365.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_365.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_365.TabIndex = 374
				'
				'Label_366
				'
				Me._ctlLabel_366.AutoSize = True
				Me._ctlLabel_366.BackColor = System.Drawing.Color.White
				Me._ctlLabel_366.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_366.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_366.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_366, CType(366, Short))
				Me._ctlLabel_366.Location = New System.Drawing.Point(665, 718)
				Me._ctlLabel_366.Name = "_ctlLabel_366"
				Me._ctlLabel_366.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_366.Size = New System.Drawing.Size(47, 10)
				Me._ctlLabel_366.TabIndex = 375
				Me._ctlLabel_366.Text = "WITH KEYS"
				'
				'Label_367
				'
				Me._ctlLabel_367.AutoSize = True
				Me._ctlLabel_367.BackColor = System.Drawing.Color.White
				Me._ctlLabel_367.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_367.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_367.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_367, CType(367, Short))
				Me._ctlLabel_367.Location = New System.Drawing.Point(689, 718)
				Me._ctlLabel_367.Name = "_ctlLabel_367"
				Me._ctlLabel_367.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_367.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_367.TabIndex = 376
				'
				'Label_368
				'
				Me._ctlLabel_368.AutoSize = True
				Me._ctlLabel_368.BackColor = System.Drawing.Color.White
				Me._ctlLabel_368.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_368.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_368.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_368, CType(368, Short))
				Me._ctlLabel_368.Location = New System.Drawing.Point(8, 731)
				Me._ctlLabel_368.Name = "_ctlLabel_368"
				Me._ctlLabel_368.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_368.Size = New System.Drawing.Size(189, 10)
				Me._ctlLabel_368.TabIndex = 377
				Me._ctlLabel_368.Text = "BURGLAR ALARM INSTALLED AND SERVICED BY"
				'
				'Label_369
				'
				Me._ctlLabel_369.AutoSize = True
				Me._ctlLabel_369.BackColor = System.Drawing.Color.White
				Me._ctlLabel_369.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_369.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_369.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_369, CType(369, Short))
				Me._ctlLabel_369.Location = New System.Drawing.Point(47, 731)
				Me._ctlLabel_369.Name = "_ctlLabel_369"
				Me._ctlLabel_369.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_369.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_369.TabIndex = 378
				'
				'Label_370
				'
				Me._ctlLabel_370.AutoSize = True
				Me._ctlLabel_370.BackColor = System.Drawing.Color.White
				Me._ctlLabel_370.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_370.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_370.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_370, CType(370, Short))
				Me._ctlLabel_370.Location = New System.Drawing.Point(77, 731)
				Me._ctlLabel_370.Name = "_ctlLabel_370"
				Me._ctlLabel_370.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_370.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_370.TabIndex = 379
				'
				'Label_371
				'
				Me._ctlLabel_371.AutoSize = True
				Me._ctlLabel_371.BackColor = System.Drawing.Color.White
				Me._ctlLabel_371.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_371.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_371.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_371, CType(371, Short))
				Me._ctlLabel_371.Location = New System.Drawing.Point(122, 731)
				Me._ctlLabel_371.Name = "_ctlLabel_371"
				Me._ctlLabel_371.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_371.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_371.TabIndex = 380
				'
				'Label_372
				'
				Me._ctlLabel_372.AutoSize = True
				Me._ctlLabel_372.BackColor = System.Drawing.Color.White
				Me._ctlLabel_372.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_372.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_372.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_372, CType(372, Short))
				Me._ctlLabel_372.Location = New System.Drawing.Point(142, 731)
				Me._ctlLabel_372.Name = "_ctlLabel_372"
				Me._ctlLabel_372.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_372.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_372.TabIndex = 381
				'
				'Label_373
				'
				Me._ctlLabel_373.AutoSize = True
				Me._ctlLabel_373.BackColor = System.Drawing.Color.White
				Me._ctlLabel_373.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_373.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_373.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_373, CType(373, Short))
				Me._ctlLabel_373.Location = New System.Drawing.Point(183, 731)
				Me._ctlLabel_373.Name = "_ctlLabel_373"
				Me._ctlLabel_373.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_373.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_373.TabIndex = 382
				'
				'Label_374
				'
				Me._ctlLabel_374.AutoSize = True
				Me._ctlLabel_374.BackColor = System.Drawing.Color.White
				Me._ctlLabel_374.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_374.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_374.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_374, CType(374, Short))
				Me._ctlLabel_374.Location = New System.Drawing.Point(544, 731)
				Me._ctlLabel_374.Name = "_ctlLabel_374"
				Me._ctlLabel_374.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_374.Size = New System.Drawing.Size(98, 10)
				Me._ctlLabel_374.TabIndex = 383
				Me._ctlLabel_374.Text = "# GUARDS / WATCHMEN"
				'
				'Label_375
				'
				Me._ctlLabel_375.AutoSize = True
				Me._ctlLabel_375.BackColor = System.Drawing.Color.White
				Me._ctlLabel_375.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_375.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_375.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_375, CType(375, Short))
				Me._ctlLabel_375.Location = New System.Drawing.Point(551, 731)
				Me._ctlLabel_375.Name = "_ctlLabel_375"
				Me._ctlLabel_375.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_375.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_375.TabIndex = 384
				'
				'Label_376
				'
				Me._ctlLabel_376.AutoSize = True
				Me._ctlLabel_376.BackColor = System.Drawing.Color.White
				Me._ctlLabel_376.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_376.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_376.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_376, CType(376, Short))
				Me._ctlLabel_376.Location = New System.Drawing.Point(584, 731)
				Me._ctlLabel_376.Name = "_ctlLabel_376"
				Me._ctlLabel_376.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_376.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_376.TabIndex = 385
				'
				'Label_377
				'
				Me._ctlLabel_377.AutoSize = True
				Me._ctlLabel_377.BackColor = System.Drawing.Color.White
				Me._ctlLabel_377.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_377.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_377.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_377, CType(377, Short))
				Me._ctlLabel_377.Location = New System.Drawing.Point(587, 731)
				Me._ctlLabel_377.Name = "_ctlLabel_377"
				Me._ctlLabel_377.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_377.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_377.TabIndex = 386
				'
				'Label_378
				'
				Me._ctlLabel_378.AutoSize = True
				Me._ctlLabel_378.BackColor = System.Drawing.Color.White
				Me._ctlLabel_378.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_378.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_378.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_378, CType(378, Short))
				Me._ctlLabel_378.Location = New System.Drawing.Point(665, 734)
				Me._ctlLabel_378.Name = "_ctlLabel_378"
				Me._ctlLabel_378.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_378.Size = New System.Drawing.Size(67, 10)
				Me._ctlLabel_378.TabIndex = 387
				Me._ctlLabel_378.Text = "CLOCK HOURLY"
				'
				'Label_379
				'
				Me._ctlLabel_379.AutoSize = True
				Me._ctlLabel_379.BackColor = System.Drawing.Color.White
				Me._ctlLabel_379.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_379.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_379.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_379, CType(379, Short))
				Me._ctlLabel_379.Location = New System.Drawing.Point(695, 734)
				Me._ctlLabel_379.Name = "_ctlLabel_379"
				Me._ctlLabel_379.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_379.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_379.TabIndex = 388
				'
				'Label_380
				'
				Me._ctlLabel_380.AutoSize = True
				Me._ctlLabel_380.BackColor = System.Drawing.Color.White
				Me._ctlLabel_380.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_380.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_380.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_380, CType(380, Short))
				Me._ctlLabel_380.Location = New System.Drawing.Point(8, 762)
				Me._ctlLabel_380.Name = "_ctlLabel_380"
				Me._ctlLabel_380.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_380.Size = New System.Drawing.Size(296, 10)
				Me._ctlLabel_380.TabIndex = 389
				Me._ctlLabel_380.Text = "PREMISES FIRE PROTECTION( Sprinklers , Standpipes , CO2 / Chemical Systems )"
				'
				'Label_381
				'
				Me._ctlLabel_381.AutoSize = True
				Me._ctlLabel_381.BackColor = System.Drawing.Color.White
				Me._ctlLabel_381.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_381.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_381.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_381, CType(381, Short))
				Me._ctlLabel_381.Location = New System.Drawing.Point(48, 762)
				Me._ctlLabel_381.Name = "_ctlLabel_381"
				Me._ctlLabel_381.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_381.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_381.TabIndex = 390
				'
				'Label_382
				'
				Me._ctlLabel_382.AutoSize = True
				Me._ctlLabel_382.BackColor = System.Drawing.Color.White
				Me._ctlLabel_382.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_382.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_382.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_382, CType(382, Short))
				Me._ctlLabel_382.Location = New System.Drawing.Point(67, 762)
				Me._ctlLabel_382.Name = "_ctlLabel_382"
				Me._ctlLabel_382.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_382.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_382.TabIndex = 391
				'
				'Label_383
				'
				Me._ctlLabel_383.AutoSize = True
				Me._ctlLabel_383.BackColor = System.Drawing.Color.White
				Me._ctlLabel_383.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_383.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_383.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_383, CType(383, Short))
				Me._ctlLabel_383.Location = New System.Drawing.Point(119, 762)
				Me._ctlLabel_383.Name = "_ctlLabel_383"
				Me._ctlLabel_383.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_383.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_383.TabIndex = 392
				'
				'Label_384
				'
				Me._ctlLabel_384.AutoSize = True
				Me._ctlLabel_384.BackColor = System.Drawing.Color.White
				Me._ctlLabel_384.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_384.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_384.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_384, CType(384, Short))
				Me._ctlLabel_384.Location = New System.Drawing.Point(122, 762)
				Me._ctlLabel_384.Name = "_ctlLabel_384"
				Me._ctlLabel_384.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_384.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_384.TabIndex = 393
				'
				'Label_385
				'
				Me._ctlLabel_385.AutoSize = True
				Me._ctlLabel_385.BackColor = System.Drawing.Color.White
				Me._ctlLabel_385.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_385.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_385.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_385, CType(385, Short))
				Me._ctlLabel_385.Location = New System.Drawing.Point(158, 762)
				Me._ctlLabel_385.Name = "_ctlLabel_385"
				Me._ctlLabel_385.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_385.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_385.TabIndex = 394
				'
				'Label_386
				'
				Me._ctlLabel_386.AutoSize = True
				Me._ctlLabel_386.BackColor = System.Drawing.Color.White
				Me._ctlLabel_386.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_386.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_386.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_386, CType(386, Short))
				Me._ctlLabel_386.Location = New System.Drawing.Point(163, 762)
				Me._ctlLabel_386.Name = "_ctlLabel_386"
				Me._ctlLabel_386.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_386.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_386.TabIndex = 395
				'
				'Label_387
				'
				Me._ctlLabel_387.AutoSize = True
				Me._ctlLabel_387.BackColor = System.Drawing.Color.White
				Me._ctlLabel_387.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_387.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_387.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_387, CType(387, Short))
				Me._ctlLabel_387.Location = New System.Drawing.Point(203, 762)
				Me._ctlLabel_387.Name = "_ctlLabel_387"
				Me._ctlLabel_387.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_387.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_387.TabIndex = 396
				'
				'Label_388
				'
				Me._ctlLabel_388.AutoSize = True
				Me._ctlLabel_388.BackColor = System.Drawing.Color.White
				Me._ctlLabel_388.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_388.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_388.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_388, CType(388, Short))
				Me._ctlLabel_388.Location = New System.Drawing.Point(208, 762)
				Me._ctlLabel_388.Name = "_ctlLabel_388"
				Me._ctlLabel_388.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_388.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_388.TabIndex = 397
				'
				'Label_389
				'
				Me._ctlLabel_389.AutoSize = True
				Me._ctlLabel_389.BackColor = System.Drawing.Color.White
				Me._ctlLabel_389.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_389.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_389.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_389, CType(389, Short))
				Me._ctlLabel_389.Location = New System.Drawing.Point(224, 762)
				Me._ctlLabel_389.Name = "_ctlLabel_389"
				Me._ctlLabel_389.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_389.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_389.TabIndex = 398
				'
				'Label_390
				'
				Me._ctlLabel_390.AutoSize = True
				Me._ctlLabel_390.BackColor = System.Drawing.Color.White
				Me._ctlLabel_390.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_390.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_390.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_390, CType(390, Short))
				Me._ctlLabel_390.Location = New System.Drawing.Point(227, 762)
				Me._ctlLabel_390.Name = "_ctlLabel_390"
				Me._ctlLabel_390.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_390.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_390.TabIndex = 399
				'
				'Label_391
				'
				Me._ctlLabel_391.AutoSize = True
				Me._ctlLabel_391.BackColor = System.Drawing.Color.White
				Me._ctlLabel_391.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_391.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_391.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_391, CType(391, Short))
				Me._ctlLabel_391.Location = New System.Drawing.Point(262, 762)
				Me._ctlLabel_391.Name = "_ctlLabel_391"
				Me._ctlLabel_391.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_391.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_391.TabIndex = 400
				'
				'Label_392
				'
				Me._ctlLabel_392.AutoSize = True
				Me._ctlLabel_392.BackColor = System.Drawing.Color.White
				Me._ctlLabel_392.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_392.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_392.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_392, CType(392, Short))
				Me._ctlLabel_392.Location = New System.Drawing.Point(293, 762)
				Me._ctlLabel_392.Name = "_ctlLabel_392"
				Me._ctlLabel_392.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_392.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_392.TabIndex = 401
				'
				'Label_393
				'
				Me._ctlLabel_393.AutoSize = True
				Me._ctlLabel_393.BackColor = System.Drawing.Color.White
				Me._ctlLabel_393.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_393.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_393.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_393, CType(393, Short))
				Me._ctlLabel_393.Location = New System.Drawing.Point(353, 763)
				Me._ctlLabel_393.Name = "_ctlLabel_393"
				Me._ctlLabel_393.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_393.Size = New System.Drawing.Size(43, 10)
				Me._ctlLabel_393.TabIndex = 402
				Me._ctlLabel_393.Text = "% SPRNK "
				'
				'Label_394
				'
				Me._ctlLabel_394.AutoSize = True
				Me._ctlLabel_394.BackColor = System.Drawing.Color.White
				Me._ctlLabel_394.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_394.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_394.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_394, CType(394, Short))
				Me._ctlLabel_394.Location = New System.Drawing.Point(364, 763)
				Me._ctlLabel_394.Name = "_ctlLabel_394"
				Me._ctlLabel_394.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_394.Size = New System.Drawing.Size(0, 10)
				Me._ctlLabel_394.TabIndex = 403
				'
				'Label_395
				'
				Me._ctlLabel_395.AutoSize = True
				Me._ctlLabel_395.BackColor = System.Drawing.Color.White
				Me._ctlLabel_395.Cursor = System.Windows.Forms.Cursors.Default
				Me._ctlLabel_395.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
				Me._ctlLabel_395.ForeColor = System.Drawing.SystemColors.ControlText
				Me.ctlLabel.SetIndex(_ctlLabel_395, CType(395, Short))
				Me._ctlLabel_395.Location = New System.Drawing.Point(401, 763)
				Me._ctlLabel_395.Name = "_ctlLabel_395"
				Me._ctlLabel_395.RightToLeft = System.Windows.Forms.RightToLeft.No
				Me._ctlLabel_395.Size = New System.Drawing.Size(122, 10)
				Me._ctlLabel_395.TabIndex = 404
	End Sub
#End Region 
End Class
