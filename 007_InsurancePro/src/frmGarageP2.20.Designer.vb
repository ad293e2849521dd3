Partial Class frmGarageP2
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me._ctlLabel_327.TabIndex = 326
        Me._ctlLabel_327.Text = "ADDITIONAL INSURED"
        '
        '_ctlLabel_328
        '
        Me._ctlLabel_328.AutoSize = True
        Me._ctlLabel_328.BackColor = System.Drawing.Color.White
        Me._ctlLabel_328.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_328.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_328.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_328, CType(328, Short))
        Me._ctlLabel_328.Location = New System.Drawing.Point(83, 250)
        Me._ctlLabel_328.Name = "_ctlLabel_328"
        Me._ctlLabel_328.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_328.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_328.TabIndex = 327
        '
        '_ctlLabel_329
        '
        Me._ctlLabel_329.AutoSize = True
        Me._ctlLabel_329.BackColor = System.Drawing.Color.White
        Me._ctlLabel_329.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_329.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_329.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_329, CType(329, Short))
        Me._ctlLabel_329.Location = New System.Drawing.Point(584, 250)
        Me._ctlLabel_329.Name = "_ctlLabel_329"
        Me._ctlLabel_329.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_329.Size = New System.Drawing.Size(42, 10)
        Me._ctlLabel_329.TabIndex = 328
        Me._ctlLabel_329.Text = "VEHICLE :"
        '
        '_ctlLabel_330
        '
        Me._ctlLabel_330.AutoSize = True
        Me._ctlLabel_330.BackColor = System.Drawing.Color.White
        Me._ctlLabel_330.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_330.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_330.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_330, CType(330, Short))
        Me._ctlLabel_330.Location = New System.Drawing.Point(616, 250)
        Me._ctlLabel_330.Name = "_ctlLabel_330"
        Me._ctlLabel_330.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_330.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_330.TabIndex = 329
        '
        '_ctlLabel_331
        '
        Me._ctlLabel_331.AutoSize = True
        Me._ctlLabel_331.BackColor = System.Drawing.Color.White
        Me._ctlLabel_331.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_331.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_331.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_331, CType(331, Short))
        Me._ctlLabel_331.Location = New System.Drawing.Point(32, 267)
        Me._ctlLabel_331.Name = "_ctlLabel_331"
        Me._ctlLabel_331.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_331.Size = New System.Drawing.Size(52, 10)
        Me._ctlLabel_331.TabIndex = 330
        Me._ctlLabel_331.Text = "LOSS PAYEE"
        '
        '_ctlLabel_332
        '
        Me._ctlLabel_332.AutoSize = True
        Me._ctlLabel_332.BackColor = System.Drawing.Color.White
        Me._ctlLabel_332.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_332.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_332.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_332, CType(332, Short))
        Me._ctlLabel_332.Location = New System.Drawing.Point(55, 267)
        Me._ctlLabel_332.Name = "_ctlLabel_332"
        Me._ctlLabel_332.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_332.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_332.TabIndex = 331
        '
        '_ctlLabel_333
        '
        Me._ctlLabel_333.AutoSize = True
        Me._ctlLabel_333.BackColor = System.Drawing.Color.White
        Me._ctlLabel_333.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_333.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_333.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_333, CType(333, Short))
        Me._ctlLabel_333.Location = New System.Drawing.Point(584, 265)
        Me._ctlLabel_333.Name = "_ctlLabel_333"
        Me._ctlLabel_333.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_333.Size = New System.Drawing.Size(116, 10)
        Me._ctlLabel_333.TabIndex = 332
        Me._ctlLabel_333.Text = "SCHEDULED ITEM NUMBER :"
        '
        '_ctlLabel_334
        '
        Me._ctlLabel_334.AutoSize = True
        Me._ctlLabel_334.BackColor = System.Drawing.Color.White
        Me._ctlLabel_334.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_334.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_334.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_334, CType(334, Short))
        Me._ctlLabel_334.Location = New System.Drawing.Point(633, 265)
        Me._ctlLabel_334.Name = "_ctlLabel_334"
        Me._ctlLabel_334.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_334.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_334.TabIndex = 333
        '
        '_ctlLabel_335
        '
        Me._ctlLabel_335.AutoSize = True
        Me._ctlLabel_335.BackColor = System.Drawing.Color.White
        Me._ctlLabel_335.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_335.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_335.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_335, CType(335, Short))
        Me._ctlLabel_335.Location = New System.Drawing.Point(654, 265)
        Me._ctlLabel_335.Name = "_ctlLabel_335"
        Me._ctlLabel_335.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_335.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_335.TabIndex = 334
        '
        '_ctlLabel_336
        '
        Me._ctlLabel_336.AutoSize = True
        Me._ctlLabel_336.BackColor = System.Drawing.Color.White
        Me._ctlLabel_336.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_336.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_336.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_336, CType(336, Short))
        Me._ctlLabel_336.Location = New System.Drawing.Point(687, 265)
        Me._ctlLabel_336.Name = "_ctlLabel_336"
        Me._ctlLabel_336.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_336.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_336.TabIndex = 335
        '
        '_ctlLabel_337
        '
        Me._ctlLabel_337.AutoSize = True
        Me._ctlLabel_337.BackColor = System.Drawing.Color.White
        Me._ctlLabel_337.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_337.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_337.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_337, CType(337, Short))
        Me._ctlLabel_337.Location = New System.Drawing.Point(32, 282)
        Me._ctlLabel_337.Name = "_ctlLabel_337"
        Me._ctlLabel_337.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_337.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_337.TabIndex = 336
        Me._ctlLabel_337.Text = "LIENHOLDER"
        '
        '_ctlLabel_338
        '
        Me._ctlLabel_338.AutoSize = True
        Me._ctlLabel_338.BackColor = System.Drawing.Color.White
        Me._ctlLabel_338.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_338.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_338.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_338, CType(338, Short))
        Me._ctlLabel_338.Location = New System.Drawing.Point(584, 281)
        Me._ctlLabel_338.Name = "_ctlLabel_338"
        Me._ctlLabel_338.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_338.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_338.TabIndex = 337
        Me._ctlLabel_338.Text = "OTHER"
        '
        '_ctlLabel_339
        '
        Me._ctlLabel_339.AutoSize = True
        Me._ctlLabel_339.BackColor = System.Drawing.Color.White
        Me._ctlLabel_339.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_339.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_339.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_339, CType(339, Short))
        Me._ctlLabel_339.Location = New System.Drawing.Point(32, 298)
        Me._ctlLabel_339.Name = "_ctlLabel_339"
        Me._ctlLabel_339.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_339.Size = New System.Drawing.Size(92, 10)
        Me._ctlLabel_339.TabIndex = 338
        Me._ctlLabel_339.Text = "EMPLOYEE AS LESSOR"
        '
        '_ctlLabel_340
        '
        Me._ctlLabel_340.AutoSize = True
        Me._ctlLabel_340.BackColor = System.Drawing.Color.White
        Me._ctlLabel_340.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_340.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_340.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_340, CType(340, Short))
        Me._ctlLabel_340.Location = New System.Drawing.Point(75, 298)
        Me._ctlLabel_340.Name = "_ctlLabel_340"
        Me._ctlLabel_340.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_340.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_340.TabIndex = 339
        '
        '_ctlLabel_341
        '
        Me._ctlLabel_341.AutoSize = True
        Me._ctlLabel_341.BackColor = System.Drawing.Color.White
        Me._ctlLabel_341.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_341.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_341.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_341, CType(341, Short))
        Me._ctlLabel_341.Location = New System.Drawing.Point(88, 298)
        Me._ctlLabel_341.Name = "_ctlLabel_341"
        Me._ctlLabel_341.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_341.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_341.TabIndex = 340
        '
        '_ctlLabel_342
        '
        Me._ctlLabel_342.AutoSize = True
        Me._ctlLabel_342.BackColor = System.Drawing.Color.White
        Me._ctlLabel_342.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_342.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_342.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_342, CType(342, Short))
        Me._ctlLabel_342.Location = New System.Drawing.Point(147, 330)
        Me._ctlLabel_342.Name = "_ctlLabel_342"
        Me._ctlLabel_342.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_342.Size = New System.Drawing.Size(84, 10)
        Me._ctlLabel_342.TabIndex = 341
        Me._ctlLabel_342.Text = "ITEM DESCRIPTION :"
        '
        '_ctlLabel_343
        '
        Me._ctlLabel_343.AutoSize = True
        Me._ctlLabel_343.BackColor = System.Drawing.Color.White
        Me._ctlLabel_343.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_343.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_343.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_343, CType(343, Short))
        Me._ctlLabel_343.Location = New System.Drawing.Point(168, 330)
        Me._ctlLabel_343.Name = "_ctlLabel_343"
        Me._ctlLabel_343.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_343.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_343.TabIndex = 342
        '
        '_ctlLabel_344
        '
        Me._ctlLabel_344.AutoSize = True
        Me._ctlLabel_344.BackColor = System.Drawing.Color.White
        Me._ctlLabel_344.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_344.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_344.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_344, CType(344, Short))
        Me._ctlLabel_344.Location = New System.Drawing.Point(220, 330)
        Me._ctlLabel_344.Name = "_ctlLabel_344"
        Me._ctlLabel_344.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_344.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_344.TabIndex = 343
        '
        '_ctlLabel_345
        '
        Me._ctlLabel_345.AutoSize = True
        Me._ctlLabel_345.BackColor = System.Drawing.Color.White
        Me._ctlLabel_345.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_345.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_345.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_345, CType(345, Short))
        Me._ctlLabel_345.Location = New System.Drawing.Point(8, 346)
        Me._ctlLabel_345.Name = "_ctlLabel_345"
        Me._ctlLabel_345.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_345.Size = New System.Drawing.Size(44, 10)
        Me._ctlLabel_345.TabIndex = 344
        Me._ctlLabel_345.Text = "INTEREST"
        '
        '_ctlLabel_346
        '
        Me._ctlLabel_346.AutoSize = True
        Me._ctlLabel_346.BackColor = System.Drawing.Color.White
        Me._ctlLabel_346.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_346.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_346.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_346, CType(346, Short))
        Me._ctlLabel_346.Location = New System.Drawing.Point(85, 346)
        Me._ctlLabel_346.Name = "_ctlLabel_346"
        Me._ctlLabel_346.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_346.Size = New System.Drawing.Size(31, 10)
        Me._ctlLabel_346.TabIndex = 345
        Me._ctlLabel_346.Text = "RANK :"
        '
        '_ctlLabel_347
        '
        Me._ctlLabel_347.AutoSize = True
        Me._ctlLabel_347.BackColor = System.Drawing.Color.White
        Me._ctlLabel_347.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_347.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_347.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_347, CType(347, Short))
        Me._ctlLabel_347.Location = New System.Drawing.Point(106, 346)
        Me._ctlLabel_347.Name = "_ctlLabel_347"
        Me._ctlLabel_347.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_347.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_347.TabIndex = 346
        '
        '_ctlLabel_348
        '
        Me._ctlLabel_348.AutoSize = True
        Me._ctlLabel_348.BackColor = System.Drawing.Color.White
        Me._ctlLabel_348.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_348.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_348.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_348, CType(348, Short))
        Me._ctlLabel_348.Location = New System.Drawing.Point(147, 346)
        Me._ctlLabel_348.Name = "_ctlLabel_348"
        Me._ctlLabel_348.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_348.Size = New System.Drawing.Size(92, 10)
        Me._ctlLabel_348.TabIndex = 347
        Me._ctlLabel_348.Text = "NAMES AND ADDRESS"
        '
        '_ctlLabel_349
        '
        Me._ctlLabel_349.AutoSize = True
        Me._ctlLabel_349.BackColor = System.Drawing.Color.White
        Me._ctlLabel_349.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_349.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_349.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_349, CType(349, Short))
        Me._ctlLabel_349.Location = New System.Drawing.Point(173, 346)
        Me._ctlLabel_349.Name = "_ctlLabel_349"
        Me._ctlLabel_349.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_349.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_349.TabIndex = 348
        '
        '_ctlLabel_350
        '
        Me._ctlLabel_350.AutoSize = True
        Me._ctlLabel_350.BackColor = System.Drawing.Color.White
        Me._ctlLabel_350.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_350.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_350.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_350, CType(350, Short))
        Me._ctlLabel_350.Location = New System.Drawing.Point(192, 346)
        Me._ctlLabel_350.Name = "_ctlLabel_350"
        Me._ctlLabel_350.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_350.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_350.TabIndex = 349
        '
        '_ctlLabel_351
        '
        Me._ctlLabel_351.AutoSize = True
        Me._ctlLabel_351.BackColor = System.Drawing.Color.White
        Me._ctlLabel_351.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_351.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_351.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_351, CType(351, Short))
        Me._ctlLabel_351.Location = New System.Drawing.Point(248, 346)
        Me._ctlLabel_351.Name = "_ctlLabel_351"
        Me._ctlLabel_351.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_351.Size = New System.Drawing.Size(62, 10)
        Me._ctlLabel_351.TabIndex = 350
        Me._ctlLabel_351.Text = "REFERENCE# :"
        '
        '_ctlLabel_352
        '
        Me._ctlLabel_352.AutoSize = True
        Me._ctlLabel_352.BackColor = System.Drawing.Color.White
        Me._ctlLabel_352.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_352.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_352.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_352, CType(352, Short))
        Me._ctlLabel_352.Location = New System.Drawing.Point(294, 346)
        Me._ctlLabel_352.Name = "_ctlLabel_352"
        Me._ctlLabel_352.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_352.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_352.TabIndex = 351
        '
        '_ctlLabel_353
        '
        Me._ctlLabel_353.AutoSize = True
        Me._ctlLabel_353.BackColor = System.Drawing.Color.White
        Me._ctlLabel_353.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_353.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_353.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_353, CType(353, Short))
        Me._ctlLabel_353.Location = New System.Drawing.Point(299, 346)
        Me._ctlLabel_353.Name = "_ctlLabel_353"
        Me._ctlLabel_353.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_353.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_353.TabIndex = 352
        '
        '_ctlLabel_354
        '
        Me._ctlLabel_354.AutoSize = True
        Me._ctlLabel_354.BackColor = System.Drawing.Color.White
        Me._ctlLabel_354.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_354.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_354.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_354, CType(354, Short))
        Me._ctlLabel_354.Location = New System.Drawing.Point(473, 346)
        Me._ctlLabel_354.Name = "_ctlLabel_354"
        Me._ctlLabel_354.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_354.Size = New System.Drawing.Size(101, 10)
        Me._ctlLabel_354.TabIndex = 353
        Me._ctlLabel_354.Text = "CERTIFICATE REQUIRED"
        '
        '_ctlLabel_355
        '
        Me._ctlLabel_355.AutoSize = True
        Me._ctlLabel_355.BackColor = System.Drawing.Color.White
        Me._ctlLabel_355.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_355.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_355.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_355, CType(355, Short))
        Me._ctlLabel_355.Location = New System.Drawing.Point(525, 346)
        Me._ctlLabel_355.Name = "_ctlLabel_355"
        Me._ctlLabel_355.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_355.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_355.TabIndex = 354
        '
        '_ctlLabel_356
        '
        Me._ctlLabel_356.AutoSize = True
        Me._ctlLabel_356.BackColor = System.Drawing.Color.White
        Me._ctlLabel_356.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_356.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_356.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_356, CType(356, Short))
        Me._ctlLabel_356.Location = New System.Drawing.Point(623, 346)
        Me._ctlLabel_356.Name = "_ctlLabel_356"
        Me._ctlLabel_356.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_356.Size = New System.Drawing.Size(112, 10)
        Me._ctlLabel_356.TabIndex = 355
        Me._ctlLabel_356.Text = "INTEREST IN ITEM NUMBER"
        '
        '_ctlLabel_357
        '
        Me._ctlLabel_357.AutoSize = True
        Me._ctlLabel_357.BackColor = System.Drawing.Color.White
        Me._ctlLabel_357.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_357.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_357.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_357, CType(357, Short))
        Me._ctlLabel_357.Location = New System.Drawing.Point(662, 346)
        Me._ctlLabel_357.Name = "_ctlLabel_357"
        Me._ctlLabel_357.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_357.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_357.TabIndex = 356
        '
        '_ctlLabel_358
        '
        Me._ctlLabel_358.AutoSize = True
        Me._ctlLabel_358.BackColor = System.Drawing.Color.White
        Me._ctlLabel_358.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_358.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_358.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_358, CType(358, Short))
        Me._ctlLabel_358.Location = New System.Drawing.Point(673, 346)
        Me._ctlLabel_358.Name = "_ctlLabel_358"
        Me._ctlLabel_358.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_358.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_358.TabIndex = 357
        '
        '_ctlLabel_359
        '
        Me._ctlLabel_359.AutoSize = True
        Me._ctlLabel_359.BackColor = System.Drawing.Color.White
        Me._ctlLabel_359.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_359.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_359.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_359, CType(359, Short))
        Me._ctlLabel_359.Location = New System.Drawing.Point(694, 346)
        Me._ctlLabel_359.Name = "_ctlLabel_359"
        Me._ctlLabel_359.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_359.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_359.TabIndex = 358
        '
        '_ctlLabel_360
        '
        Me._ctlLabel_360.AutoSize = True
        Me._ctlLabel_360.BackColor = System.Drawing.Color.White
        Me._ctlLabel_360.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_360.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_360.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_360, CType(360, Short))
        Me._ctlLabel_360.Location = New System.Drawing.Point(32, 363)
        Me._ctlLabel_360.Name = "_ctlLabel_360"
        Me._ctlLabel_360.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_360.Size = New System.Drawing.Size(90, 10)
        Me._ctlLabel_360.TabIndex = 359
        Me._ctlLabel_360.Text = "ADDITIONAL INSURED"
        '
        '_ctlLabel_361
        '
        Me._ctlLabel_361.AutoSize = True
        Me._ctlLabel_361.BackColor = System.Drawing.Color.White
        Me._ctlLabel_361.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_361.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_361.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_361, CType(361, Short))
        Me._ctlLabel_361.Location = New System.Drawing.Point(83, 363)
        Me._ctlLabel_361.Name = "_ctlLabel_361"
        Me._ctlLabel_361.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_361.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_361.TabIndex = 360
        '
        '_ctlLabel_362
        '
        Me._ctlLabel_362.AutoSize = True
        Me._ctlLabel_362.BackColor = System.Drawing.Color.White
        Me._ctlLabel_362.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_362.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_362.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_362, CType(362, Short))
        Me._ctlLabel_362.Location = New System.Drawing.Point(584, 361)
        Me._ctlLabel_362.Name = "_ctlLabel_362"
        Me._ctlLabel_362.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_362.Size = New System.Drawing.Size(42, 10)
        Me._ctlLabel_362.TabIndex = 361
        Me._ctlLabel_362.Text = "VEHICLE :"
        '
        '_ctlLabel_363
        '
        Me._ctlLabel_363.AutoSize = True
        Me._ctlLabel_363.BackColor = System.Drawing.Color.White
        Me._ctlLabel_363.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_363.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_363.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_363, CType(363, Short))
        Me._ctlLabel_363.Location = New System.Drawing.Point(616, 361)
        Me._ctlLabel_363.Name = "_ctlLabel_363"
        Me._ctlLabel_363.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_363.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_363.TabIndex = 362
        '
        '_ctlLabel_364
        '
        Me._ctlLabel_364.AutoSize = True
        Me._ctlLabel_364.BackColor = System.Drawing.Color.White
        Me._ctlLabel_364.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_364.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_364.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_364, CType(364, Short))
        Me._ctlLabel_364.Location = New System.Drawing.Point(32, 378)
        Me._ctlLabel_364.Name = "_ctlLabel_364"
        Me._ctlLabel_364.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_364.Size = New System.Drawing.Size(52, 10)
        Me._ctlLabel_364.TabIndex = 363
        Me._ctlLabel_364.Text = "LOSS PAYEE"
        '
        '_ctlLabel_365
        '
        Me._ctlLabel_365.AutoSize = True
        Me._ctlLabel_365.BackColor = System.Drawing.Color.White
        Me._ctlLabel_365.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_365.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_365.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_365, CType(365, Short))
        Me._ctlLabel_365.Location = New System.Drawing.Point(55, 378)
        Me._ctlLabel_365.Name = "_ctlLabel_365"
        Me._ctlLabel_365.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_365.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_365.TabIndex = 364
        '
        '_ctlLabel_366
        '
        Me._ctlLabel_366.AutoSize = True
        Me._ctlLabel_366.BackColor = System.Drawing.Color.White
        Me._ctlLabel_366.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_366.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_366.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_366, CType(366, Short))
        Me._ctlLabel_366.Location = New System.Drawing.Point(584, 377)
        Me._ctlLabel_366.Name = "_ctlLabel_366"
        Me._ctlLabel_366.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_366.Size = New System.Drawing.Size(116, 10)
        Me._ctlLabel_366.TabIndex = 365
        Me._ctlLabel_366.Text = "SCHEDULED ITEM NUMBER :"
        '
        '_ctlLabel_367
        '
        Me._ctlLabel_367.AutoSize = True
        Me._ctlLabel_367.BackColor = System.Drawing.Color.White
        Me._ctlLabel_367.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_367.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_367.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_367, CType(367, Short))
        Me._ctlLabel_367.Location = New System.Drawing.Point(633, 377)
        Me._ctlLabel_367.Name = "_ctlLabel_367"
        Me._ctlLabel_367.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_367.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_367.TabIndex = 366
        '
        '_ctlLabel_368
        '
        Me._ctlLabel_368.AutoSize = True
        Me._ctlLabel_368.BackColor = System.Drawing.Color.White
        Me._ctlLabel_368.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_368.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_368.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_368, CType(368, Short))
        Me._ctlLabel_368.Location = New System.Drawing.Point(654, 377)
        Me._ctlLabel_368.Name = "_ctlLabel_368"
        Me._ctlLabel_368.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_368.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_368.TabIndex = 367
        '
        '_ctlLabel_369
        '
        Me._ctlLabel_369.AutoSize = True
        Me._ctlLabel_369.BackColor = System.Drawing.Color.White
        Me._ctlLabel_369.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_369.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_369.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_369, CType(369, Short))
        Me._ctlLabel_369.Location = New System.Drawing.Point(687, 377)
        Me._ctlLabel_369.Name = "_ctlLabel_369"
        Me._ctlLabel_369.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_369.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_369.TabIndex = 368
        '
        '_ctlLabel_370
        '
        Me._ctlLabel_370.AutoSize = True
        Me._ctlLabel_370.BackColor = System.Drawing.Color.White
        Me._ctlLabel_370.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_370.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_370.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_370, CType(370, Short))
        Me._ctlLabel_370.Location = New System.Drawing.Point(32, 394)
        Me._ctlLabel_370.Name = "_ctlLabel_370"
        Me._ctlLabel_370.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_370.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_370.TabIndex = 369
        Me._ctlLabel_370.Text = "LIENHOLDER"
        '
        '_ctlLabel_371
        '
        Me._ctlLabel_371.AutoSize = True
        Me._ctlLabel_371.BackColor = System.Drawing.Color.White
        Me._ctlLabel_371.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_371.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_371.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_371, CType(371, Short))
        Me._ctlLabel_371.Location = New System.Drawing.Point(584, 394)
        Me._ctlLabel_371.Name = "_ctlLabel_371"
        Me._ctlLabel_371.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_371.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_371.TabIndex = 370
        Me._ctlLabel_371.Text = "OTHER"
        '
        '_ctlLabel_372
        '
        Me._ctlLabel_372.AutoSize = True
        Me._ctlLabel_372.BackColor = System.Drawing.Color.White
        Me._ctlLabel_372.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_372.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_372.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_372, CType(372, Short))
        Me._ctlLabel_372.Location = New System.Drawing.Point(32, 411)
        Me._ctlLabel_372.Name = "_ctlLabel_372"
        Me._ctlLabel_372.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_372.Size = New System.Drawing.Size(92, 10)
        Me._ctlLabel_372.TabIndex = 371
        Me._ctlLabel_372.Text = "EMPLOYEE AS LESSOR"
        '
        '_ctlLabel_373
        '
        Me._ctlLabel_373.AutoSize = True
        Me._ctlLabel_373.BackColor = System.Drawing.Color.White
        Me._ctlLabel_373.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_373.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_373.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_373, CType(373, Short))
        Me._ctlLabel_373.Location = New System.Drawing.Point(75, 411)
        Me._ctlLabel_373.Name = "_ctlLabel_373"
        Me._ctlLabel_373.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_373.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_373.TabIndex = 372
        '
        '_ctlLabel_374
        '
        Me._ctlLabel_374.AutoSize = True
        Me._ctlLabel_374.BackColor = System.Drawing.Color.White
        Me._ctlLabel_374.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_374.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_374.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_374, CType(374, Short))
        Me._ctlLabel_374.Location = New System.Drawing.Point(88, 411)
        Me._ctlLabel_374.Name = "_ctlLabel_374"
        Me._ctlLabel_374.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_374.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_374.TabIndex = 373
        '
        '_ctlLabel_375
        '
        Me._ctlLabel_375.AutoSize = True
        Me._ctlLabel_375.BackColor = System.Drawing.Color.White
        Me._ctlLabel_375.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_375.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_375.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_375, CType(375, Short))
        Me._ctlLabel_375.Location = New System.Drawing.Point(147, 442)
        Me._ctlLabel_375.Name = "_ctlLabel_375"
        Me._ctlLabel_375.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_375.Size = New System.Drawing.Size(84, 10)
        Me._ctlLabel_375.TabIndex = 374
        Me._ctlLabel_375.Text = "ITEM DESCRIPTION :"
        '
        '_ctlLabel_376
        '
        Me._ctlLabel_376.AutoSize = True
        Me._ctlLabel_376.BackColor = System.Drawing.Color.White
        Me._ctlLabel_376.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_376.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_376.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_376, CType(376, Short))
        Me._ctlLabel_376.Location = New System.Drawing.Point(168, 442)
        Me._ctlLabel_376.Name = "_ctlLabel_376"
        Me._ctlLabel_376.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_376.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_376.TabIndex = 375
        '
        '_ctlLabel_377
        '
        Me._ctlLabel_377.AutoSize = True
        Me._ctlLabel_377.BackColor = System.Drawing.Color.White
        Me._ctlLabel_377.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_377.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_377.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_377, CType(377, Short))
        Me._ctlLabel_377.Location = New System.Drawing.Point(220, 442)
        Me._ctlLabel_377.Name = "_ctlLabel_377"
        Me._ctlLabel_377.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_377.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_377.TabIndex = 376
        '
        '_ctlLabel_378
        '
        Me._ctlLabel_378.AutoSize = True
        Me._ctlLabel_378.BackColor = System.Drawing.Color.White
        Me._ctlLabel_378.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_378.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_378.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_378, CType(378, Short))
        Me._ctlLabel_378.Location = New System.Drawing.Point(3, 455)
        Me._ctlLabel_378.Name = "_ctlLabel_378"
        Me._ctlLabel_378.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_378.Size = New System.Drawing.Size(44, 10)
        Me._ctlLabel_378.TabIndex = 377
        Me._ctlLabel_378.Text = "REMARKS"
        '
        '_ctlLabel_379
        '
        Me._ctlLabel_379.AutoSize = True
        Me._ctlLabel_379.BackColor = System.Drawing.Color.White
        Me._ctlLabel_379.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_379.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_379.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_379, CType(379, Short))
        Me._ctlLabel_379.Location = New System.Drawing.Point(8, 988)
        Me._ctlLabel_379.Name = "_ctlLabel_379"
        Me._ctlLabel_379.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_379.Size = New System.Drawing.Size(124, 14)
        Me._ctlLabel_379.TabIndex = 378
        Me._ctlLabel_379.Text = "ACORD 128( 2004 / 03 )"
        '
        '_ctlLabel_380
        '
        Me._ctlLabel_380.AutoSize = True
        Me._ctlLabel_380.BackColor = System.Drawing.Color.White
        Me._ctlLabel_380.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_380.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_380.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_380, CType(380, Short))
        Me._ctlLabel_380.Location = New System.Drawing.Point(52, 988)
        Me._ctlLabel_380.Name = "_ctlLabel_380"
        Me._ctlLabel_380.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_380.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_380.TabIndex = 379
        '
        '_ctlLabel_381
        '
        Me._ctlLabel_381.AutoSize = True
        Me._ctlLabel_381.BackColor = System.Drawing.Color.White
        Me._ctlLabel_381.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_381.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_381.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_381, CType(381, Short))
        Me._ctlLabel_381.Location = New System.Drawing.Point(77, 988)
        Me._ctlLabel_381.Name = "_ctlLabel_381"
        Me._ctlLabel_381.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_381.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_381.TabIndex = 380
        '
        '_ctlLabel_382
        '
        Me._ctlLabel_382.AutoSize = True
        Me._ctlLabel_382.BackColor = System.Drawing.Color.White
        Me._ctlLabel_382.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_382.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_382.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_382, CType(382, Short))
        Me._ctlLabel_382.Location = New System.Drawing.Point(80, 988)
        Me._ctlLabel_382.Name = "_ctlLabel_382"
        Me._ctlLabel_382.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_382.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_382.TabIndex = 381
        '
        '_ctlLabel_383
        '
        Me._ctlLabel_383.AutoSize = True
        Me._ctlLabel_383.BackColor = System.Drawing.Color.White
        Me._ctlLabel_383.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_383.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_383.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_383, CType(383, Short))
        Me._ctlLabel_383.Location = New System.Drawing.Point(109, 982)
        Me._ctlLabel_383.Name = "_ctlLabel_383"
        Me._ctlLabel_383.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_383.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_383.TabIndex = 382
        '
        '_ctlLabel_384
        '
        Me._ctlLabel_384.AutoSize = True
        Me._ctlLabel_384.BackColor = System.Drawing.Color.White
        Me._ctlLabel_384.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_384.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_384.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_384, CType(384, Short))
        Me._ctlLabel_384.Location = New System.Drawing.Point(112, 982)
        Me._ctlLabel_384.Name = "_ctlLabel_384"
        Me._ctlLabel_384.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_384.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_384.TabIndex = 383
        '
        '_ctlLabel_385
        '
        Me._ctlLabel_385.AutoSize = True
        Me._ctlLabel_385.BackColor = System.Drawing.Color.White
        Me._ctlLabel_385.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_385.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_385.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_385, CType(385, Short))
        Me._ctlLabel_385.Location = New System.Drawing.Point(127, 982)
        Me._ctlLabel_385.Name = "_ctlLabel_385"
        Me._ctlLabel_385.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_385.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_385.TabIndex = 384
        '
        'MainMenu1
        '
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuP1, Me.mnuP2, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(794, 24)
        Me.MainMenu1.TabIndex = 696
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
        'mnuP1
        '
        Me.mnuP1.Name = "mnuP1"
        Me.mnuP1.Size = New System.Drawing.Size(52, 20)
        Me.mnuP1.Text = "Page 1"
        '
        'mnuP2
        '
        Me.mnuP2.Name = "mnuP2"
        Me.mnuP2.Size = New System.Drawing.Size(52, 20)
        Me.mnuP2.Text = "Page 2"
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
        Me.Panel1.Controls.Add(Me._TextBox_63)
        Me.Panel1.Controls.Add(Me._TextBox_62)
        Me.Panel1.Controls.Add(Me._TextBox_61)
        Me.Panel1.Controls.Add(Me._TextBox_60)
        Me.Panel1.Controls.Add(Me._TextBox_59)
        Me.Panel1.Controls.Add(Me._TextBox_64)
        Me.Panel1.Controls.Add(Me._ctlCheck_1)
        Me.Panel1.Controls.Add(Me._ctlCheck_2)
        Me.Panel1.Controls.Add(Me._ctlCheck_3)
        Me.Panel1.Controls.Add(Me._ctlCheck_4)
        Me.Panel1.Controls.Add(Me._ctlCheck_5)
        Me.Panel1.Controls.Add(Me._ctlCheck_6)
        Me.Panel1.Controls.Add(Me._ctlCheck_7)
        Me.Panel1.Controls.Add(Me._ctlCheck_8)
        Me.Panel1.Controls.Add(Me._ctlCheck_9)
        Me.Panel1.Controls.Add(Me._ctlCheck_10)
        Me.Panel1.Controls.Add(Me._ctlCheck_11)
        Me.Panel1.Controls.Add(Me._ctlCheck_12)
        Me.Panel1.Controls.Add(Me._ctlCheck_13)
        Me.Panel1.Controls.Add(Me._ctlCheck_14)
        Me.Panel1.Controls.Add(Me._ctlCheck_15)
        Me.Panel1.Controls.Add(Me._ctlCheck_16)
        Me.Panel1.Controls.Add(Me._ctlCheck_17)
        Me.Panel1.Controls.Add(Me._ctlCheck_18)
        Me.Panel1.Controls.Add(Me._ctlCheck_19)
        Me.Panel1.Controls.Add(Me._ctlCheck_20)
        Me.Panel1.Controls.Add(Me._ctlCheck_21)
        Me.Panel1.Controls.Add(Me._ctlCheck_22)
        Me.Panel1.Controls.Add(Me._ctlCheck_23)
        Me.Panel1.Controls.Add(Me._ctlCheck_24)
        Me.Panel1.Controls.Add(Me._ctlCheck_25)
        Me.Panel1.Controls.Add(Me._ctlCheck_26)
        Me.Panel1.Controls.Add(Me._ctlCheck_27)
        Me.Panel1.Controls.Add(Me._ctlCheck_28)
        Me.Panel1.Controls.Add(Me._ctlCheck_29)
        Me.Panel1.Controls.Add(Me._ctlCheck_30)
        Me.Panel1.Controls.Add(Me._ctlCheck_31)
        Me.Panel1.Controls.Add(Me._ctlCheck_32)
        Me.Panel1.Controls.Add(Me._ctlCheck_33)
        Me.Panel1.Controls.Add(Me._ctlCheck_34)
        Me.Panel1.Controls.Add(Me._ctlCheck_35)
        Me.Panel1.Controls.Add(Me._ctlCheck_36)
        Me.Panel1.Controls.Add(Me._ctlCheck_37)
        Me.Panel1.Controls.Add(Me._ctlCheck_38)
        Me.Panel1.Controls.Add(Me._ctlCheck_39)
        Me.Panel1.Controls.Add(Me._ctlCheck_40)
        Me.Panel1.Controls.Add(Me._ctlCheck_41)
        Me.Panel1.Controls.Add(Me._ctlCheck_42)
        Me.Panel1.Controls.Add(Me._ctlCheck_43)
        Me.Panel1.Controls.Add(Me._TextBox_1)
        Me.Panel1.Controls.Add(Me._TextBox_2)
        Me.Panel1.Controls.Add(Me._ctlCheck_44)
        Me.Panel1.Controls.Add(Me._ctlCheck_45)
        Me.Panel1.Controls.Add(Me._TextBox_3)
        Me.Panel1.Controls.Add(Me._TextBox_4)
        Me.Panel1.Controls.Add(Me._ctlCheck_46)
        Me.Panel1.Controls.Add(Me._TextBox_5)
        Me.Panel1.Controls.Add(Me._ctlCheck_47)
        Me.Panel1.Controls.Add(Me._TextBox_6)
        Me.Panel1.Controls.Add(Me._ctlCheck_48)
        Me.Panel1.Controls.Add(Me._TextBox_7)
        Me.Panel1.Controls.Add(Me._ctlCheck_49)
        Me.Panel1.Controls.Add(Me._TextBox_8)
        Me.Panel1.Controls.Add(Me._TextBox_9)
        Me.Panel1.Controls.Add(Me._TextBox_10)
        Me.Panel1.Controls.Add(Me._TextBox_11)
        Me.Panel1.Controls.Add(Me._ctlCheck_50)
        Me.Panel1.Controls.Add(Me._ctlCheck_51)
        Me.Panel1.Controls.Add(Me._TextBox_12)
        Me.Panel1.Controls.Add(Me._TextBox_13)
        Me.Panel1.Controls.Add(Me._ctlCheck_52)
        Me.Panel1.Controls.Add(Me._TextBox_14)
        Me.Panel1.Controls.Add(Me._ctlCheck_53)
        Me.Panel1.Controls.Add(Me._TextBox_15)
        Me.Panel1.Controls.Add(Me._ctlCheck_54)
        Me.Panel1.Controls.Add(Me._TextBox_16)
        Me.Panel1.Controls.Add(Me._ctlCheck_55)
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
        Me.Panel1.Controls.Add(Me._TextBox_31)
        Me.Panel1.Controls.Add(Me._TextBox_32)
        Me.Panel1.Controls.Add(Me._TextBox_33)
        Me.Panel1.Controls.Add(Me._TextBox_34)
        Me.Panel1.Controls.Add(Me._TextBox_35)
        Me.Panel1.Controls.Add(Me._TextBox_36)
        Me.Panel1.Controls.Add(Me._TextBox_37)
        Me.Panel1.Controls.Add(Me._TextBox_38)
        Me.Panel1.Controls.Add(Me._TextBox_39)
        Me.Panel1.Controls.Add(Me._TextBox_40)
        Me.Panel1.Controls.Add(Me._TextBox_41)
        Me.Panel1.Controls.Add(Me._TextBox_42)
        Me.Panel1.Controls.Add(Me._TextBox_43)
        Me.Panel1.Controls.Add(Me._TextBox_44)
        Me.Panel1.Controls.Add(Me._TextBox_45)
        Me.Panel1.Controls.Add(Me._TextBox_46)
        Me.Panel1.Controls.Add(Me._TextBox_47)
        Me.Panel1.Controls.Add(Me._TextBox_48)
        Me.Panel1.Controls.Add(Me._TextBox_49)
        Me.Panel1.Controls.Add(Me._TextBox_50)
        Me.Panel1.Controls.Add(Me.shpBorder)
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
    End Sub
End Class
