Partial Class frmLiabCert
	Inherits InsurancePro.frmLegacyACORDForm
	Implements InsurancePro.ISignaturedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me._ctlLabel_344.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_344.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_344, CType(344, Short))
        Me._ctlLabel_344.Location = New System.Drawing.Point(565, 701)
        Me._ctlLabel_344.Name = "_ctlLabel_344"
        Me._ctlLabel_344.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_344.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_344.TabIndex = 346
        '
        '_ctlLabel_345
        '
        Me._ctlLabel_345.AutoSize = True
        Me._ctlLabel_345.BackColor = System.Drawing.Color.White
        Me._ctlLabel_345.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_345.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_345.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_345, CType(345, Short))
        Me._ctlLabel_345.Location = New System.Drawing.Point(601, 701)
        Me._ctlLabel_345.Name = "_ctlLabel_345"
        Me._ctlLabel_345.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_345.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_345.TabIndex = 347
        '
        '_ctlLabel_346
        '
        Me._ctlLabel_346.AutoSize = True
        Me._ctlLabel_346.BackColor = System.Drawing.Color.White
        Me._ctlLabel_346.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_346.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_346.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_346, CType(346, Short))
        Me._ctlLabel_346.Location = New System.Drawing.Point(606, 701)
        Me._ctlLabel_346.Name = "_ctlLabel_346"
        Me._ctlLabel_346.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_346.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_346.TabIndex = 348
        '
        '_ctlLabel_347
        '
        Me._ctlLabel_347.AutoSize = True
        Me._ctlLabel_347.BackColor = System.Drawing.Color.White
        Me._ctlLabel_347.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_347.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_347.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_347, CType(347, Short))
        Me._ctlLabel_347.Location = New System.Drawing.Point(637, 701)
        Me._ctlLabel_347.Name = "_ctlLabel_347"
        Me._ctlLabel_347.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_347.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_347.TabIndex = 349
        '
        '_ctlLabel_348
        '
        Me._ctlLabel_348.AutoSize = True
        Me._ctlLabel_348.BackColor = System.Drawing.Color.White
        Me._ctlLabel_348.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_348.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_348.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_348, CType(348, Short))
        Me._ctlLabel_348.Location = New System.Drawing.Point(666, 701)
        Me._ctlLabel_348.Name = "_ctlLabel_348"
        Me._ctlLabel_348.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_348.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_348.TabIndex = 350
        Me._ctlLabel_348.Text = "$"
        '
        '_ctlLabel_349
        '
        Me._ctlLabel_349.AutoSize = True
        Me._ctlLabel_349.BackColor = System.Drawing.Color.White
        Me._ctlLabel_349.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_349.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_349.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_349, CType(349, Short))
        Me._ctlLabel_349.Location = New System.Drawing.Point(30, 716)
        Me._ctlLabel_349.Name = "_ctlLabel_349"
        Me._ctlLabel_349.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_349.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_349.TabIndex = 351
        Me._ctlLabel_349.Text = "OTHER"
        '
        '_ctlLabel_350
        '
        Me._ctlLabel_350.AutoSize = True
        Me._ctlLabel_350.BackColor = System.Drawing.Color.White
        Me._ctlLabel_350.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_350.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_350.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_350, CType(350, Short))
        Me._ctlLabel_350.Location = New System.Drawing.Point(7, 762)
        Me._ctlLabel_350.Name = "_ctlLabel_350"
        Me._ctlLabel_350.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_350.Size = New System.Drawing.Size(468, 10)
        Me._ctlLabel_350.TabIndex = 352
        Me._ctlLabel_350.Text = "DESCRIPTION OF OPERATIONS / LOCATIONS / VEHICLES / EXCLUSIONS ADDED BY ENDORSEMEN" & _
            "T / SPECIAL PROVISIONS"
        '
        '_ctlLabel_351
        '
        Me._ctlLabel_351.AutoSize = True
        Me._ctlLabel_351.BackColor = System.Drawing.Color.White
        Me._ctlLabel_351.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_351.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_351.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_351, CType(351, Short))
        Me._ctlLabel_351.Location = New System.Drawing.Point(61, 762)
        Me._ctlLabel_351.Name = "_ctlLabel_351"
        Me._ctlLabel_351.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_351.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_351.TabIndex = 353
        '
        '_ctlLabel_352
        '
        Me._ctlLabel_352.AutoSize = True
        Me._ctlLabel_352.BackColor = System.Drawing.Color.White
        Me._ctlLabel_352.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_352.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_352.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_352, CType(352, Short))
        Me._ctlLabel_352.Location = New System.Drawing.Point(74, 762)
        Me._ctlLabel_352.Name = "_ctlLabel_352"
        Me._ctlLabel_352.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_352.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_352.TabIndex = 354
        '
        '_ctlLabel_353
        '
        Me._ctlLabel_353.AutoSize = True
        Me._ctlLabel_353.BackColor = System.Drawing.Color.White
        Me._ctlLabel_353.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_353.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_353.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_353, CType(353, Short))
        Me._ctlLabel_353.Location = New System.Drawing.Point(124, 762)
        Me._ctlLabel_353.Name = "_ctlLabel_353"
        Me._ctlLabel_353.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_353.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_353.TabIndex = 355
        '
        '_ctlLabel_354
        '
        Me._ctlLabel_354.AutoSize = True
        Me._ctlLabel_354.BackColor = System.Drawing.Color.White
        Me._ctlLabel_354.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_354.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_354.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_354, CType(354, Short))
        Me._ctlLabel_354.Location = New System.Drawing.Point(126, 762)
        Me._ctlLabel_354.Name = "_ctlLabel_354"
        Me._ctlLabel_354.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_354.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_354.TabIndex = 356
        '
        '_ctlLabel_355
        '
        Me._ctlLabel_355.AutoSize = True
        Me._ctlLabel_355.BackColor = System.Drawing.Color.White
        Me._ctlLabel_355.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_355.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_355.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_355, CType(355, Short))
        Me._ctlLabel_355.Location = New System.Drawing.Point(172, 762)
        Me._ctlLabel_355.Name = "_ctlLabel_355"
        Me._ctlLabel_355.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_355.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_355.TabIndex = 357
        '
        '_ctlLabel_356
        '
        Me._ctlLabel_356.AutoSize = True
        Me._ctlLabel_356.BackColor = System.Drawing.Color.White
        Me._ctlLabel_356.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_356.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_356.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_356, CType(356, Short))
        Me._ctlLabel_356.Location = New System.Drawing.Point(174, 762)
        Me._ctlLabel_356.Name = "_ctlLabel_356"
        Me._ctlLabel_356.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_356.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_356.TabIndex = 358
        '
        '_ctlLabel_357
        '
        Me._ctlLabel_357.AutoSize = True
        Me._ctlLabel_357.BackColor = System.Drawing.Color.White
        Me._ctlLabel_357.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_357.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_357.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_357, CType(357, Short))
        Me._ctlLabel_357.Location = New System.Drawing.Point(212, 762)
        Me._ctlLabel_357.Name = "_ctlLabel_357"
        Me._ctlLabel_357.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_357.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_357.TabIndex = 359
        '
        '_ctlLabel_358
        '
        Me._ctlLabel_358.AutoSize = True
        Me._ctlLabel_358.BackColor = System.Drawing.Color.White
        Me._ctlLabel_358.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_358.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_358.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_358, CType(358, Short))
        Me._ctlLabel_358.Location = New System.Drawing.Point(214, 762)
        Me._ctlLabel_358.Name = "_ctlLabel_358"
        Me._ctlLabel_358.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_358.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_358.TabIndex = 360
        '
        '_ctlLabel_359
        '
        Me._ctlLabel_359.AutoSize = True
        Me._ctlLabel_359.BackColor = System.Drawing.Color.White
        Me._ctlLabel_359.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_359.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_359.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_359, CType(359, Short))
        Me._ctlLabel_359.Location = New System.Drawing.Point(267, 762)
        Me._ctlLabel_359.Name = "_ctlLabel_359"
        Me._ctlLabel_359.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_359.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_359.TabIndex = 361
        '
        '_ctlLabel_360
        '
        Me._ctlLabel_360.AutoSize = True
        Me._ctlLabel_360.BackColor = System.Drawing.Color.White
        Me._ctlLabel_360.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_360.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_360.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_360, CType(360, Short))
        Me._ctlLabel_360.Location = New System.Drawing.Point(297, 762)
        Me._ctlLabel_360.Name = "_ctlLabel_360"
        Me._ctlLabel_360.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_360.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_360.TabIndex = 362
        '
        '_ctlLabel_361
        '
        Me._ctlLabel_361.AutoSize = True
        Me._ctlLabel_361.BackColor = System.Drawing.Color.White
        Me._ctlLabel_361.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_361.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_361.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_361, CType(361, Short))
        Me._ctlLabel_361.Location = New System.Drawing.Point(310, 762)
        Me._ctlLabel_361.Name = "_ctlLabel_361"
        Me._ctlLabel_361.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_361.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_361.TabIndex = 363
        '
        '_ctlLabel_362
        '
        Me._ctlLabel_362.AutoSize = True
        Me._ctlLabel_362.BackColor = System.Drawing.Color.White
        Me._ctlLabel_362.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_362.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_362.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_362, CType(362, Short))
        Me._ctlLabel_362.Location = New System.Drawing.Point(369, 762)
        Me._ctlLabel_362.Name = "_ctlLabel_362"
        Me._ctlLabel_362.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_362.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_362.TabIndex = 364
        '
        '_ctlLabel_363
        '
        Me._ctlLabel_363.AutoSize = True
        Me._ctlLabel_363.BackColor = System.Drawing.Color.White
        Me._ctlLabel_363.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_363.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_363.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_363, CType(363, Short))
        Me._ctlLabel_363.Location = New System.Drawing.Point(371, 762)
        Me._ctlLabel_363.Name = "_ctlLabel_363"
        Me._ctlLabel_363.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_363.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_363.TabIndex = 365
        '
        '_ctlLabel_364
        '
        Me._ctlLabel_364.AutoSize = True
        Me._ctlLabel_364.BackColor = System.Drawing.Color.White
        Me._ctlLabel_364.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_364.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_364.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_364, CType(364, Short))
        Me._ctlLabel_364.Location = New System.Drawing.Point(405, 762)
        Me._ctlLabel_364.Name = "_ctlLabel_364"
        Me._ctlLabel_364.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_364.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_364.TabIndex = 366
        '
        '_ctlLabel_365
        '
        Me._ctlLabel_365.AutoSize = True
        Me._ctlLabel_365.BackColor = System.Drawing.Color.White
        Me._ctlLabel_365.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_365.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_365.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_365, CType(365, Short))
        Me._ctlLabel_365.Location = New System.Drawing.Point(7, 841)
        Me._ctlLabel_365.Name = "_ctlLabel_365"
        Me._ctlLabel_365.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_365.Size = New System.Drawing.Size(113, 14)
        Me._ctlLabel_365.TabIndex = 367
        Me._ctlLabel_365.Text = "CERTIFICATE HOLDER"
        '
        '_ctlLabel_366
        '
        Me._ctlLabel_366.AutoSize = True
        Me._ctlLabel_366.BackColor = System.Drawing.Color.White
        Me._ctlLabel_366.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_366.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_366.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_366, CType(366, Short))
        Me._ctlLabel_366.Location = New System.Drawing.Point(82, 844)
        Me._ctlLabel_366.Name = "_ctlLabel_366"
        Me._ctlLabel_366.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_366.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_366.TabIndex = 368
        '
        '_ctlLabel_367
        '
        Me._ctlLabel_367.AutoSize = True
        Me._ctlLabel_367.BackColor = System.Drawing.Color.White
        Me._ctlLabel_367.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_367.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_367.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_367, CType(367, Short))
        Me._ctlLabel_367.Location = New System.Drawing.Point(177, 845)
        Me._ctlLabel_367.Name = "_ctlLabel_367"
        Me._ctlLabel_367.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_367.Size = New System.Drawing.Size(168, 10)
        Me._ctlLabel_367.TabIndex = 369
        Me._ctlLabel_367.Text = "ADDITIONAL INSURED ; INSURER LETTER :"
        '
        '_ctlLabel_368
        '
        Me._ctlLabel_368.AutoSize = True
        Me._ctlLabel_368.BackColor = System.Drawing.Color.White
        Me._ctlLabel_368.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_368.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_368.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_368, CType(368, Short))
        Me._ctlLabel_368.Location = New System.Drawing.Point(228, 848)
        Me._ctlLabel_368.Name = "_ctlLabel_368"
        Me._ctlLabel_368.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_368.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_368.TabIndex = 370
        '
        '_ctlLabel_369
        '
        Me._ctlLabel_369.AutoSize = True
        Me._ctlLabel_369.BackColor = System.Drawing.Color.White
        Me._ctlLabel_369.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_369.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_369.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_369, CType(369, Short))
        Me._ctlLabel_369.Location = New System.Drawing.Point(262, 848)
        Me._ctlLabel_369.Name = "_ctlLabel_369"
        Me._ctlLabel_369.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_369.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_369.TabIndex = 371
        '
        '_ctlLabel_370
        '
        Me._ctlLabel_370.AutoSize = True
        Me._ctlLabel_370.BackColor = System.Drawing.Color.White
        Me._ctlLabel_370.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_370.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_370.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_370, CType(370, Short))
        Me._ctlLabel_370.Location = New System.Drawing.Point(267, 848)
        Me._ctlLabel_370.Name = "_ctlLabel_370"
        Me._ctlLabel_370.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_370.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_370.TabIndex = 372
        '
        '_ctlLabel_371
        '
        Me._ctlLabel_371.AutoSize = True
        Me._ctlLabel_371.BackColor = System.Drawing.Color.White
        Me._ctlLabel_371.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_371.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_371.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_371, CType(371, Short))
        Me._ctlLabel_371.Location = New System.Drawing.Point(303, 848)
        Me._ctlLabel_371.Name = "_ctlLabel_371"
        Me._ctlLabel_371.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_371.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_371.TabIndex = 373
        '
        '_ctlLabel_372
        '
        Me._ctlLabel_372.AutoSize = True
        Me._ctlLabel_372.BackColor = System.Drawing.Color.White
        Me._ctlLabel_372.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_372.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_372.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_372, CType(372, Short))
        Me._ctlLabel_372.Location = New System.Drawing.Point(331, 848)
        Me._ctlLabel_372.Name = "_ctlLabel_372"
        Me._ctlLabel_372.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_372.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_372.TabIndex = 374
        '
        '_ctlLabel_373
        '
        Me._ctlLabel_373.AutoSize = True
        Me._ctlLabel_373.BackColor = System.Drawing.Color.White
        Me._ctlLabel_373.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_373.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_373.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_373, CType(373, Short))
        Me._ctlLabel_373.Location = New System.Drawing.Point(393, 841)
        Me._ctlLabel_373.Name = "_ctlLabel_373"
        Me._ctlLabel_373.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_373.Size = New System.Drawing.Size(84, 14)
        Me._ctlLabel_373.TabIndex = 375
        Me._ctlLabel_373.Text = "CANCELLATION"
        '
        '_ctlLabel_374
        '
        Me._ctlLabel_374.AutoSize = True
        Me._ctlLabel_374.BackColor = System.Drawing.Color.White
        Me._ctlLabel_374.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_374.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_374.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_374, CType(374, Short))
        Me._ctlLabel_374.Location = New System.Drawing.Point(398, 862)
        Me._ctlLabel_374.Name = "_ctlLabel_374"
        Me._ctlLabel_374.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_374.Size = New System.Drawing.Size(361, 10)
        Me._ctlLabel_374.TabIndex = 376
        Me._ctlLabel_374.Text = "SHOULD ANY OF THE ABOVE DESCRIBED POLICIES BE CANCELLED BEFORE THE EXPIRATION"
        '
        '_ctlLabel_375
        '
        Me._ctlLabel_375.AutoSize = True
        Me._ctlLabel_375.BackColor = System.Drawing.Color.White
        Me._ctlLabel_375.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_375.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_375.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_375, CType(375, Short))
        Me._ctlLabel_375.Location = New System.Drawing.Point(433, 862)
        Me._ctlLabel_375.Name = "_ctlLabel_375"
        Me._ctlLabel_375.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_375.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_375.TabIndex = 377
        '
        '_ctlLabel_376
        '
        Me._ctlLabel_376.AutoSize = True
        Me._ctlLabel_376.BackColor = System.Drawing.Color.White
        Me._ctlLabel_376.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_376.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_376.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_376, CType(376, Short))
        Me._ctlLabel_376.Location = New System.Drawing.Point(452, 862)
        Me._ctlLabel_376.Name = "_ctlLabel_376"
        Me._ctlLabel_376.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_376.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_376.TabIndex = 378
        '
        '_ctlLabel_377
        '
        Me._ctlLabel_377.AutoSize = True
        Me._ctlLabel_377.BackColor = System.Drawing.Color.White
        Me._ctlLabel_377.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_377.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_377.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_377, CType(377, Short))
        Me._ctlLabel_377.Location = New System.Drawing.Point(465, 862)
        Me._ctlLabel_377.Name = "_ctlLabel_377"
        Me._ctlLabel_377.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_377.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_377.TabIndex = 379
        '
        '_ctlLabel_378
        '
        Me._ctlLabel_378.AutoSize = True
        Me._ctlLabel_378.BackColor = System.Drawing.Color.White
        Me._ctlLabel_378.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_378.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_378.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_378, CType(378, Short))
        Me._ctlLabel_378.Location = New System.Drawing.Point(483, 862)
        Me._ctlLabel_378.Name = "_ctlLabel_378"
        Me._ctlLabel_378.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_378.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_378.TabIndex = 380
        '
        '_ctlLabel_379
        '
        Me._ctlLabel_379.AutoSize = True
        Me._ctlLabel_379.BackColor = System.Drawing.Color.White
        Me._ctlLabel_379.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_379.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_379.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_379, CType(379, Short))
        Me._ctlLabel_379.Location = New System.Drawing.Point(512, 862)
        Me._ctlLabel_379.Name = "_ctlLabel_379"
        Me._ctlLabel_379.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_379.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_379.TabIndex = 381
        '
        '_ctlLabel_380
        '
        Me._ctlLabel_380.AutoSize = True
        Me._ctlLabel_380.BackColor = System.Drawing.Color.White
        Me._ctlLabel_380.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_380.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_380.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_380, CType(380, Short))
        Me._ctlLabel_380.Location = New System.Drawing.Point(558, 862)
        Me._ctlLabel_380.Name = "_ctlLabel_380"
        Me._ctlLabel_380.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_380.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_380.TabIndex = 382
        '
        '_ctlLabel_381
        '
        Me._ctlLabel_381.AutoSize = True
        Me._ctlLabel_381.BackColor = System.Drawing.Color.White
        Me._ctlLabel_381.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_381.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_381.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_381, CType(381, Short))
        Me._ctlLabel_381.Location = New System.Drawing.Point(595, 862)
        Me._ctlLabel_381.Name = "_ctlLabel_381"
        Me._ctlLabel_381.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_381.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_381.TabIndex = 383
        '
        '_ctlLabel_382
        '
        Me._ctlLabel_382.AutoSize = True
        Me._ctlLabel_382.BackColor = System.Drawing.Color.White
        Me._ctlLabel_382.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_382.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_382.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_382, CType(382, Short))
        Me._ctlLabel_382.Location = New System.Drawing.Point(607, 862)
        Me._ctlLabel_382.Name = "_ctlLabel_382"
        Me._ctlLabel_382.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_382.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_382.TabIndex = 384
        '
        '_ctlLabel_383
        '
        Me._ctlLabel_383.AutoSize = True
        Me._ctlLabel_383.BackColor = System.Drawing.Color.White
        Me._ctlLabel_383.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_383.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_383.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_383, CType(383, Short))
        Me._ctlLabel_383.Location = New System.Drawing.Point(655, 862)
        Me._ctlLabel_383.Name = "_ctlLabel_383"
        Me._ctlLabel_383.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_383.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_383.TabIndex = 385
        '
        '_ctlLabel_384
        '
        Me._ctlLabel_384.AutoSize = True
        Me._ctlLabel_384.BackColor = System.Drawing.Color.White
        Me._ctlLabel_384.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_384.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_384.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_384, CType(384, Short))
        Me._ctlLabel_384.Location = New System.Drawing.Point(687, 862)
        Me._ctlLabel_384.Name = "_ctlLabel_384"
        Me._ctlLabel_384.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_384.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_384.TabIndex = 386
        '
        '_ctlLabel_385
        '
        Me._ctlLabel_385.AutoSize = True
        Me._ctlLabel_385.BackColor = System.Drawing.Color.White
        Me._ctlLabel_385.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_385.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_385.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_385, CType(385, Short))
        Me._ctlLabel_385.Location = New System.Drawing.Point(704, 862)
        Me._ctlLabel_385.Name = "_ctlLabel_385"
        Me._ctlLabel_385.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_385.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_385.TabIndex = 387
        '
        '_ctlLabel_386
        '
        Me._ctlLabel_386.AutoSize = True
        Me._ctlLabel_386.BackColor = System.Drawing.Color.White
        Me._ctlLabel_386.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_386.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_386.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_386, CType(386, Short))
        Me._ctlLabel_386.Location = New System.Drawing.Point(396, 878)
        Me._ctlLabel_386.Name = "_ctlLabel_386"
        Me._ctlLabel_386.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_386.Size = New System.Drawing.Size(256, 10)
        Me._ctlLabel_386.TabIndex = 388
        Me._ctlLabel_386.Text = "DATE THEREOF , THE ISSUING INSURER WILL ENDEAVOR TO MAIL"
        '
        '_ctlLabel_387
        '
        Me._ctlLabel_387.AutoSize = True
        Me._ctlLabel_387.BackColor = System.Drawing.Color.White
        Me._ctlLabel_387.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_387.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_387.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_387, CType(387, Short))
        Me._ctlLabel_387.Location = New System.Drawing.Point(419, 878)
        Me._ctlLabel_387.Name = "_ctlLabel_387"
        Me._ctlLabel_387.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_387.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_387.TabIndex = 389
        '
        '_ctlLabel_388
        '
        Me._ctlLabel_388.AutoSize = True
        Me._ctlLabel_388.BackColor = System.Drawing.Color.White
        Me._ctlLabel_388.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_388.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_388.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_388, CType(388, Short))
        Me._ctlLabel_388.Location = New System.Drawing.Point(454, 878)
        Me._ctlLabel_388.Name = "_ctlLabel_388"
        Me._ctlLabel_388.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_388.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_388.TabIndex = 390
        '
        '_ctlLabel_389
        '
        Me._ctlLabel_389.AutoSize = True
        Me._ctlLabel_389.BackColor = System.Drawing.Color.White
        Me._ctlLabel_389.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_389.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_389.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_389, CType(389, Short))
        Me._ctlLabel_389.Location = New System.Drawing.Point(459, 878)
        Me._ctlLabel_389.Name = "_ctlLabel_389"
        Me._ctlLabel_389.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_389.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_389.TabIndex = 391
        '
        '_ctlLabel_390
        '
        Me._ctlLabel_390.AutoSize = True
        Me._ctlLabel_390.BackColor = System.Drawing.Color.White
        Me._ctlLabel_390.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_390.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_390.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_390, CType(390, Short))
        Me._ctlLabel_390.Location = New System.Drawing.Point(477, 878)
        Me._ctlLabel_390.Name = "_ctlLabel_390"
        Me._ctlLabel_390.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_390.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_390.TabIndex = 392
        '
        '_ctlLabel_391
        '
        Me._ctlLabel_391.AutoSize = True
        Me._ctlLabel_391.BackColor = System.Drawing.Color.White
        Me._ctlLabel_391.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_391.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_391.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_391, CType(391, Short))
        Me._ctlLabel_391.Location = New System.Drawing.Point(511, 878)
        Me._ctlLabel_391.Name = "_ctlLabel_391"
        Me._ctlLabel_391.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_391.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_391.TabIndex = 393
        '
        '_ctlLabel_392
        '
        Me._ctlLabel_392.AutoSize = True
        Me._ctlLabel_392.BackColor = System.Drawing.Color.White
        Me._ctlLabel_392.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_392.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_392.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_392, CType(392, Short))
        Me._ctlLabel_392.Location = New System.Drawing.Point(548, 878)
        Me._ctlLabel_392.Name = "_ctlLabel_392"
        Me._ctlLabel_392.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_392.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_392.TabIndex = 394
        '
        '_ctlLabel_393
        '
        Me._ctlLabel_393.AutoSize = True
        Me._ctlLabel_393.BackColor = System.Drawing.Color.White
        Me._ctlLabel_393.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_393.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_393.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_393, CType(393, Short))
        Me._ctlLabel_393.Location = New System.Drawing.Point(568, 878)
        Me._ctlLabel_393.Name = "_ctlLabel_393"
        Me._ctlLabel_393.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_393.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_393.TabIndex = 395
        '
        '_ctlLabel_394
        '
        Me._ctlLabel_394.AutoSize = True
        Me._ctlLabel_394.BackColor = System.Drawing.Color.White
        Me._ctlLabel_394.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_394.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_394.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_394, CType(394, Short))
        Me._ctlLabel_394.Location = New System.Drawing.Point(614, 878)
        Me._ctlLabel_394.Name = "_ctlLabel_394"
        Me._ctlLabel_394.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_394.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_394.TabIndex = 396
        '
        '_ctlLabel_395
        '
        Me._ctlLabel_395.AutoSize = True
        Me._ctlLabel_395.BackColor = System.Drawing.Color.White
        Me._ctlLabel_395.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_395.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_395.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_395, CType(395, Short))
        Me._ctlLabel_395.Location = New System.Drawing.Point(628, 878)
        Me._ctlLabel_395.Name = "_ctlLabel_395"
        Me._ctlLabel_395.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_395.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_395.TabIndex = 397
        '
        '_ctlLabel_396
        '
        Me._ctlLabel_396.AutoSize = True
        Me._ctlLabel_396.BackColor = System.Drawing.Color.White
        Me._ctlLabel_396.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_396.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_396.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_396, CType(396, Short))
        Me._ctlLabel_396.Location = New System.Drawing.Point(698, 878)
        Me._ctlLabel_396.Name = "_ctlLabel_396"
        Me._ctlLabel_396.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_396.Size = New System.Drawing.Size(63, 10)
        Me._ctlLabel_396.TabIndex = 398
        Me._ctlLabel_396.Text = "DAYS WRITTEN"
        '
        '_ctlLabel_397
        '
        Me._ctlLabel_397.AutoSize = True
        Me._ctlLabel_397.BackColor = System.Drawing.Color.White
        Me._ctlLabel_397.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_397.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_397.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_397, CType(397, Short))
        Me._ctlLabel_397.Location = New System.Drawing.Point(723, 878)
        Me._ctlLabel_397.Name = "_ctlLabel_397"
        Me._ctlLabel_397.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_397.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_397.TabIndex = 399
        '
        '_ctlLabel_398
        '
        Me._ctlLabel_398.AutoSize = True
        Me._ctlLabel_398.BackColor = System.Drawing.Color.White
        Me._ctlLabel_398.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_398.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_398.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_398, CType(398, Short))
        Me._ctlLabel_398.Location = New System.Drawing.Point(396, 894)
        Me._ctlLabel_398.Name = "_ctlLabel_398"
        Me._ctlLabel_398.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_398.Size = New System.Drawing.Size(360, 10)
        Me._ctlLabel_398.TabIndex = 400
        Me._ctlLabel_398.Text = "NOTICE TO THE CERTIFICATE HOLDER NAMED TO THE LEFT , BUT FAILURE TO DO SO SHALL"
        '
        '_ctlLabel_399
        '
        Me._ctlLabel_399.AutoSize = True
        Me._ctlLabel_399.BackColor = System.Drawing.Color.White
        Me._ctlLabel_399.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_399.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_399.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_399, CType(399, Short))
        Me._ctlLabel_399.Location = New System.Drawing.Point(427, 894)
        Me._ctlLabel_399.Name = "_ctlLabel_399"
        Me._ctlLabel_399.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_399.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_399.TabIndex = 401
        '
        '_ctlLabel_400
        '
        Me._ctlLabel_400.AutoSize = True
        Me._ctlLabel_400.BackColor = System.Drawing.Color.White
        Me._ctlLabel_400.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_400.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_400.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_400, CType(400, Short))
        Me._ctlLabel_400.Location = New System.Drawing.Point(440, 894)
        Me._ctlLabel_400.Name = "_ctlLabel_400"
        Me._ctlLabel_400.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_400.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_400.TabIndex = 402
        '
        '_ctlLabel_401
        '
        Me._ctlLabel_401.AutoSize = True
        Me._ctlLabel_401.BackColor = System.Drawing.Color.White
        Me._ctlLabel_401.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_401.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_401.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_401, CType(401, Short))
        Me._ctlLabel_401.Location = New System.Drawing.Point(458, 894)
        Me._ctlLabel_401.Name = "_ctlLabel_401"
        Me._ctlLabel_401.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_401.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_401.TabIndex = 403
        '
        '_ctlLabel_402
        '
        Me._ctlLabel_402.AutoSize = True
        Me._ctlLabel_402.BackColor = System.Drawing.Color.White
        Me._ctlLabel_402.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_402.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_402.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_402, CType(402, Short))
        Me._ctlLabel_402.Location = New System.Drawing.Point(510, 894)
        Me._ctlLabel_402.Name = "_ctlLabel_402"
        Me._ctlLabel_402.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_402.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_402.TabIndex = 404
        '
        '_ctlLabel_403
        '
        Me._ctlLabel_403.AutoSize = True
        Me._ctlLabel_403.BackColor = System.Drawing.Color.White
        Me._ctlLabel_403.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_403.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_403.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_403, CType(403, Short))
        Me._ctlLabel_403.Location = New System.Drawing.Point(544, 894)
        Me._ctlLabel_403.Name = "_ctlLabel_403"
        Me._ctlLabel_403.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_403.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_403.TabIndex = 405
        '
        '_ctlLabel_404
        '
        Me._ctlLabel_404.AutoSize = True
        Me._ctlLabel_404.BackColor = System.Drawing.Color.White
        Me._ctlLabel_404.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_404.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_404.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_404, CType(404, Short))
        Me._ctlLabel_404.Location = New System.Drawing.Point(575, 894)
        Me._ctlLabel_404.Name = "_ctlLabel_404"
        Me._ctlLabel_404.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_404.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_404.TabIndex = 406
        '
        '_ctlLabel_405
        '
        Me._ctlLabel_405.AutoSize = True
        Me._ctlLabel_405.BackColor = System.Drawing.Color.White
        Me._ctlLabel_405.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_405.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_405.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_405, CType(405, Short))
        Me._ctlLabel_405.Location = New System.Drawing.Point(589, 894)
        Me._ctlLabel_405.Name = "_ctlLabel_405"
        Me._ctlLabel_405.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_405.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_405.TabIndex = 407
        '
        '_ctlLabel_406
        '
        Me._ctlLabel_406.AutoSize = True
        Me._ctlLabel_406.BackColor = System.Drawing.Color.White
        Me._ctlLabel_406.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_406.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_406.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_406, CType(406, Short))
        Me._ctlLabel_406.Location = New System.Drawing.Point(606, 894)
        Me._ctlLabel_406.Name = "_ctlLabel_406"
        Me._ctlLabel_406.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_406.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_406.TabIndex = 408
        '
        '_ctlLabel_407
        '
        Me._ctlLabel_407.AutoSize = True
        Me._ctlLabel_407.BackColor = System.Drawing.Color.White
        Me._ctlLabel_407.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_407.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_407.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_407, CType(407, Short))
        Me._ctlLabel_407.Location = New System.Drawing.Point(624, 894)
        Me._ctlLabel_407.Name = "_ctlLabel_407"
        Me._ctlLabel_407.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_407.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_407.TabIndex = 409
        '
        '_ctlLabel_408
        '
        Me._ctlLabel_408.AutoSize = True
        Me._ctlLabel_408.BackColor = System.Drawing.Color.White
        Me._ctlLabel_408.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_408.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_408.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_408, CType(408, Short))
        Me._ctlLabel_408.Location = New System.Drawing.Point(629, 894)
        Me._ctlLabel_408.Name = "_ctlLabel_408"
        Me._ctlLabel_408.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_408.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_408.TabIndex = 410
        '
        '_ctlLabel_409
        '
        Me._ctlLabel_409.AutoSize = True
        Me._ctlLabel_409.BackColor = System.Drawing.Color.White
        Me._ctlLabel_409.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_409.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_409.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_409, CType(409, Short))
        Me._ctlLabel_409.Location = New System.Drawing.Point(647, 894)
        Me._ctlLabel_409.Name = "_ctlLabel_409"
        Me._ctlLabel_409.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_409.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_409.TabIndex = 411
        '
        '_ctlLabel_410
        '
        Me._ctlLabel_410.AutoSize = True
        Me._ctlLabel_410.BackColor = System.Drawing.Color.White
        Me._ctlLabel_410.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_410.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_410.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_410, CType(410, Short))
        Me._ctlLabel_410.Location = New System.Drawing.Point(682, 894)
        Me._ctlLabel_410.Name = "_ctlLabel_410"
        Me._ctlLabel_410.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_410.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_410.TabIndex = 412
        '
        '_ctlLabel_411
        '
        Me._ctlLabel_411.AutoSize = True
        Me._ctlLabel_411.BackColor = System.Drawing.Color.White
        Me._ctlLabel_411.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_411.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_411.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_411, CType(411, Short))
        Me._ctlLabel_411.Location = New System.Drawing.Point(695, 894)
        Me._ctlLabel_411.Name = "_ctlLabel_411"
        Me._ctlLabel_411.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_411.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_411.TabIndex = 413
        '
        '_ctlLabel_412
        '
        Me._ctlLabel_412.AutoSize = True
        Me._ctlLabel_412.BackColor = System.Drawing.Color.White
        Me._ctlLabel_412.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_412.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_412.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_412, CType(412, Short))
        Me._ctlLabel_412.Location = New System.Drawing.Point(709, 894)
        Me._ctlLabel_412.Name = "_ctlLabel_412"
        Me._ctlLabel_412.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_412.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_412.TabIndex = 414
        '
        '_ctlLabel_413
        '
        Me._ctlLabel_413.AutoSize = True
        Me._ctlLabel_413.BackColor = System.Drawing.Color.White
        Me._ctlLabel_413.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_413.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_413.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_413, CType(413, Short))
        Me._ctlLabel_413.Location = New System.Drawing.Point(723, 894)
        Me._ctlLabel_413.Name = "_ctlLabel_413"
        Me._ctlLabel_413.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_413.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_413.TabIndex = 415
        '
        '_ctlLabel_414
        '
        Me._ctlLabel_414.AutoSize = True
        Me._ctlLabel_414.BackColor = System.Drawing.Color.White
        Me._ctlLabel_414.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_414.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_414.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_414, CType(414, Short))
        Me._ctlLabel_414.Location = New System.Drawing.Point(396, 910)
        Me._ctlLabel_414.Name = "_ctlLabel_414"
        Me._ctlLabel_414.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_414.Size = New System.Drawing.Size(346, 10)
        Me._ctlLabel_414.TabIndex = 416
        Me._ctlLabel_414.Text = "IMPOSE NO OBLIGATION OR LIABILITY OF ANY KIND UPON THE INSURER , ITS AGENTS OR"
        '
        '_ctlLabel_415
        '
        Me._ctlLabel_415.AutoSize = True
        Me._ctlLabel_415.BackColor = System.Drawing.Color.White
        Me._ctlLabel_415.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_415.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_415.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_415, CType(415, Short))
        Me._ctlLabel_415.Location = New System.Drawing.Point(428, 910)
        Me._ctlLabel_415.Name = "_ctlLabel_415"
        Me._ctlLabel_415.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_415.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_415.TabIndex = 417
        '
        '_ctlLabel_416
        '
        Me._ctlLabel_416.AutoSize = True
        Me._ctlLabel_416.BackColor = System.Drawing.Color.White
        Me._ctlLabel_416.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_416.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_416.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_416, CType(416, Short))
        Me._ctlLabel_416.Location = New System.Drawing.Point(442, 910)
        Me._ctlLabel_416.Name = "_ctlLabel_416"
        Me._ctlLabel_416.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_416.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_416.TabIndex = 418
        '
        '_ctlLabel_417
        '
        Me._ctlLabel_417.AutoSize = True
        Me._ctlLabel_417.BackColor = System.Drawing.Color.White
        Me._ctlLabel_417.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_417.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_417.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_417, CType(417, Short))
        Me._ctlLabel_417.Location = New System.Drawing.Point(492, 910)
        Me._ctlLabel_417.Name = "_ctlLabel_417"
        Me._ctlLabel_417.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_417.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_417.TabIndex = 419
        '
        '_ctlLabel_418
        '
        Me._ctlLabel_418.AutoSize = True
        Me._ctlLabel_418.BackColor = System.Drawing.Color.White
        Me._ctlLabel_418.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_418.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_418.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_418, CType(418, Short))
        Me._ctlLabel_418.Location = New System.Drawing.Point(506, 910)
        Me._ctlLabel_418.Name = "_ctlLabel_418"
        Me._ctlLabel_418.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_418.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_418.TabIndex = 420
        '
        '_ctlLabel_419
        '
        Me._ctlLabel_419.AutoSize = True
        Me._ctlLabel_419.BackColor = System.Drawing.Color.White
        Me._ctlLabel_419.Cursor = System.Windows.Forms.Cursors.Default

    End Sub
End Class
