Partial Class frmPropLoss
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
		Me._ctlLabel_414.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_414.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_414, CType(414, Short))
		Me._ctlLabel_414.Location = New System.Drawing.Point(489, 869)
		Me._ctlLabel_414.Name = "_ctlLabel_414"
		Me._ctlLabel_414.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_414.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_414.TabIndex = 413
		Me._ctlLabel_415.AutoSize = True
		Me._ctlLabel_415.BackColor = System.Drawing.Color.White
		Me._ctlLabel_415.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_415.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_415.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_415, CType(415, Short))
		Me._ctlLabel_415.Location = New System.Drawing.Point(526, 869)
		Me._ctlLabel_415.Name = "_ctlLabel_415"
		Me._ctlLabel_415.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_415.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_415.TabIndex = 414
		Me._ctlLabel_416.AutoSize = True
		Me._ctlLabel_416.BackColor = System.Drawing.Color.White
		Me._ctlLabel_416.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_416.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_416.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_416, CType(416, Short))
		Me._ctlLabel_416.Location = New System.Drawing.Point(535, 869)
		Me._ctlLabel_416.Name = "_ctlLabel_416"
		Me._ctlLabel_416.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_416.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_416.TabIndex = 415
		Me._ctlLabel_417.AutoSize = True
		Me._ctlLabel_417.BackColor = System.Drawing.Color.White
		Me._ctlLabel_417.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_417.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_417.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_417, CType(417, Short))
		Me._ctlLabel_417.Location = New System.Drawing.Point(554, 869)
		Me._ctlLabel_417.Name = "_ctlLabel_417"
		Me._ctlLabel_417.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_417.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_417.TabIndex = 416
		Me._ctlLabel_418.AutoSize = True
		Me._ctlLabel_418.BackColor = System.Drawing.Color.White
		Me._ctlLabel_418.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_418.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_418.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_418, CType(418, Short))
		Me._ctlLabel_418.Location = New System.Drawing.Point(556, 869)
		Me._ctlLabel_418.Name = "_ctlLabel_418"
		Me._ctlLabel_418.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_418.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_418.TabIndex = 417
		Me._ctlLabel_419.AutoSize = True
		Me._ctlLabel_419.BackColor = System.Drawing.Color.White
		Me._ctlLabel_419.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_419.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_419.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_419, CType(419, Short))
		Me._ctlLabel_419.Location = New System.Drawing.Point(564, 869)
		Me._ctlLabel_419.Name = "_ctlLabel_419"
		Me._ctlLabel_419.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_419.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_419.TabIndex = 418
		Me._ctlLabel_420.AutoSize = True
		Me._ctlLabel_420.BackColor = System.Drawing.Color.White
		Me._ctlLabel_420.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_420.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_420.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_420, CType(420, Short))
		Me._ctlLabel_420.Location = New System.Drawing.Point(597, 869)
		Me._ctlLabel_420.Name = "_ctlLabel_420"
		Me._ctlLabel_420.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_420.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_420.TabIndex = 419
		Me._ctlLabel_421.AutoSize = True
		Me._ctlLabel_421.BackColor = System.Drawing.Color.White
		Me._ctlLabel_421.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_421.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_421.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_421, CType(421, Short))
		Me._ctlLabel_421.Location = New System.Drawing.Point(10, 933)
		Me._ctlLabel_421.Name = "_ctlLabel_421"
		Me._ctlLabel_421.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_421.Size = New System.Drawing.Size(29, 10)
		Me._ctlLabel_421.TabIndex = 420
		Me._ctlLabel_421.Text = "CAT # "
		Me._ctlLabel_422.AutoSize = True
		Me._ctlLabel_422.BackColor = System.Drawing.Color.White
		Me._ctlLabel_422.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_422.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_422.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_422, CType(422, Short))
		Me._ctlLabel_422.Location = New System.Drawing.Point(29, 933)
		Me._ctlLabel_422.Name = "_ctlLabel_422"
		Me._ctlLabel_422.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_422.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_422.TabIndex = 421
		Me._ctlLabel_423.AutoSize = True
		Me._ctlLabel_423.BackColor = System.Drawing.Color.White
		Me._ctlLabel_423.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_423.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_423.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_423, CType(423, Short))
		Me._ctlLabel_423.Location = New System.Drawing.Point(46, 933)
		Me._ctlLabel_423.Name = "_ctlLabel_423"
		Me._ctlLabel_423.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_423.Size = New System.Drawing.Size(30, 10)
		Me._ctlLabel_423.TabIndex = 422
		Me._ctlLabel_423.Text = "FICO #"
		Me._ctlLabel_424.AutoSize = True
		Me._ctlLabel_424.BackColor = System.Drawing.Color.White
		Me._ctlLabel_424.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_424.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_424.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_424, CType(424, Short))
		Me._ctlLabel_424.Location = New System.Drawing.Point(67, 933)
		Me._ctlLabel_424.Name = "_ctlLabel_424"
		Me._ctlLabel_424.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_424.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_424.TabIndex = 423
		Me._ctlLabel_425.AutoSize = True
		Me._ctlLabel_425.BackColor = System.Drawing.Color.White
		Me._ctlLabel_425.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_425.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_425.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_425, CType(425, Short))
		Me._ctlLabel_425.Location = New System.Drawing.Point(593, 933)
		Me._ctlLabel_425.Name = "_ctlLabel_425"
		Me._ctlLabel_425.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_425.Size = New System.Drawing.Size(53, 10)
		Me._ctlLabel_425.TabIndex = 424
		Me._ctlLabel_425.Text = "ADJUSTER #"
		Me._ctlLabel_426.AutoSize = True
		Me._ctlLabel_426.BackColor = System.Drawing.Color.White
		Me._ctlLabel_426.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_426.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_426.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_426, CType(426, Short))
		Me._ctlLabel_426.Location = New System.Drawing.Point(637, 933)
		Me._ctlLabel_426.Name = "_ctlLabel_426"
		Me._ctlLabel_426.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_426.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_426.TabIndex = 425
		Me._ctlLabel_427.AutoSize = True
		Me._ctlLabel_427.BackColor = System.Drawing.Color.White
		Me._ctlLabel_427.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_427.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_427.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_427, CType(427, Short))
		Me._ctlLabel_427.Location = New System.Drawing.Point(696, 933)
		Me._ctlLabel_427.Name = "_ctlLabel_427"
		Me._ctlLabel_427.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_427.Size = New System.Drawing.Size(68, 10)
		Me._ctlLabel_427.TabIndex = 426
		Me._ctlLabel_427.Text = "DATE ASSIGNED"
		Me._ctlLabel_428.AutoSize = True
		Me._ctlLabel_428.BackColor = System.Drawing.Color.White
		Me._ctlLabel_428.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_428.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_428.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_428, CType(428, Short))
		Me._ctlLabel_428.Location = New System.Drawing.Point(719, 933)
		Me._ctlLabel_428.Name = "_ctlLabel_428"
		Me._ctlLabel_428.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_428.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_428.TabIndex = 427
		Me._ctlLabel_429.AutoSize = True
		Me._ctlLabel_429.BackColor = System.Drawing.Color.White
		Me._ctlLabel_429.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_429.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_429.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_429, CType(429, Short))
		Me._ctlLabel_429.Location = New System.Drawing.Point(142, 940)
		Me._ctlLabel_429.Name = "_ctlLabel_429"
		Me._ctlLabel_429.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_429.Size = New System.Drawing.Size(47, 10)
		Me._ctlLabel_429.TabIndex = 428
		Me._ctlLabel_429.Text = "ADJUSTER"
		Me._ctlLabel_430.AutoSize = True
		Me._ctlLabel_430.BackColor = System.Drawing.Color.White
		Me._ctlLabel_430.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_430.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_430.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_430, CType(430, Short))
		Me._ctlLabel_430.Location = New System.Drawing.Point(142, 948)
		Me._ctlLabel_430.Name = "_ctlLabel_430"
		Me._ctlLabel_430.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_430.Size = New System.Drawing.Size(45, 10)
		Me._ctlLabel_430.TabIndex = 429
		Me._ctlLabel_430.Text = "ASSIGNED"
		Me._ctlLabel_431.AutoSize = True
		Me._ctlLabel_431.BackColor = System.Drawing.Color.White
		Me._ctlLabel_431.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_431.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_431.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_431, CType(431, Short))
		Me._ctlLabel_431.Location = New System.Drawing.Point(8, 965)
		Me._ctlLabel_431.Name = "_ctlLabel_431"
		Me._ctlLabel_431.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_431.Size = New System.Drawing.Size(61, 10)
		Me._ctlLabel_431.TabIndex = 430
		Me._ctlLabel_431.Text = "REPORTED BY"
		Me._ctlLabel_432.AutoSize = True
		Me._ctlLabel_432.BackColor = System.Drawing.Color.White
		Me._ctlLabel_432.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_432.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_432.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_432, CType(432, Short))
		Me._ctlLabel_432.Location = New System.Drawing.Point(51, 965)
		Me._ctlLabel_432.Name = "_ctlLabel_432"
		Me._ctlLabel_432.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_432.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_432.TabIndex = 431
		Me._ctlLabel_433.AutoSize = True
		Me._ctlLabel_433.BackColor = System.Drawing.Color.White
		Me._ctlLabel_433.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_433.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_433.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_433, CType(433, Short))
		Me._ctlLabel_433.Location = New System.Drawing.Point(152, 965)
		Me._ctlLabel_433.Name = "_ctlLabel_433"
		Me._ctlLabel_433.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_433.Size = New System.Drawing.Size(62, 10)
		Me._ctlLabel_433.TabIndex = 432
		Me._ctlLabel_433.Text = "REPORTED TO"
		Me._ctlLabel_434.AutoSize = True
		Me._ctlLabel_434.BackColor = System.Drawing.Color.White
		Me._ctlLabel_434.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_434.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_434.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_434, CType(434, Short))
		Me._ctlLabel_434.Location = New System.Drawing.Point(195, 965)
		Me._ctlLabel_434.Name = "_ctlLabel_434"
		Me._ctlLabel_434.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_434.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_434.TabIndex = 433
		Me._ctlLabel_435.AutoSize = True
		Me._ctlLabel_435.BackColor = System.Drawing.Color.White
		Me._ctlLabel_435.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_435.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_435.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_435, CType(435, Short))
		Me._ctlLabel_435.Location = New System.Drawing.Point(296, 965)
		Me._ctlLabel_435.Name = "_ctlLabel_435"
		Me._ctlLabel_435.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_435.Size = New System.Drawing.Size(102, 10)
		Me._ctlLabel_435.TabIndex = 434
		Me._ctlLabel_435.Text = "SIGNATURE OF INSURED"
		Me._ctlLabel_436.AutoSize = True
		Me._ctlLabel_436.BackColor = System.Drawing.Color.White
		Me._ctlLabel_436.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_436.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_436.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_436, CType(436, Short))
		Me._ctlLabel_436.Location = New System.Drawing.Point(343, 965)
		Me._ctlLabel_436.Name = "_ctlLabel_436"
		Me._ctlLabel_436.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_436.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_436.TabIndex = 435
		Me._ctlLabel_437.AutoSize = True
		Me._ctlLabel_437.BackColor = System.Drawing.Color.White
		Me._ctlLabel_437.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_437.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_437.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_437, CType(437, Short))
		Me._ctlLabel_437.Location = New System.Drawing.Point(356, 965)
		Me._ctlLabel_437.Name = "_ctlLabel_437"
		Me._ctlLabel_437.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_437.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_437.TabIndex = 436
		Me._ctlLabel_438.AutoSize = True
		Me._ctlLabel_438.BackColor = System.Drawing.Color.White
		Me._ctlLabel_438.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_438.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_438.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_438, CType(438, Short))
		Me._ctlLabel_438.Location = New System.Drawing.Point(536, 965)
		Me._ctlLabel_438.Name = "_ctlLabel_438"
		Me._ctlLabel_438.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_438.Size = New System.Drawing.Size(112, 10)
		Me._ctlLabel_438.TabIndex = 437
		Me._ctlLabel_438.Text = "SIGNATURE OF PRODUCER"
		Me._ctlLabel_439.AutoSize = True
		Me._ctlLabel_439.BackColor = System.Drawing.Color.White
		Me._ctlLabel_439.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_439.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_439.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_439, CType(439, Short))
		Me._ctlLabel_439.Location = New System.Drawing.Point(583, 965)
		Me._ctlLabel_439.Name = "_ctlLabel_439"
		Me._ctlLabel_439.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_439.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_439.TabIndex = 438
		Me._ctlLabel_440.AutoSize = True
		Me._ctlLabel_440.BackColor = System.Drawing.Color.White
		Me._ctlLabel_440.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_440.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_440.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_440, CType(440, Short))
		Me._ctlLabel_440.Location = New System.Drawing.Point(596, 965)
		Me._ctlLabel_440.Name = "_ctlLabel_440"
		Me._ctlLabel_440.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_440.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_440.TabIndex = 439
		Me._ctlLabel_441.AutoSize = True
		Me._ctlLabel_441.BackColor = System.Drawing.Color.White
		Me._ctlLabel_441.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_441.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_441.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_441, CType(441, Short))
		Me._ctlLabel_441.Location = New System.Drawing.Point(8, 995)
		Me._ctlLabel_441.Name = "_ctlLabel_441"
		Me._ctlLabel_441.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_441.Size = New System.Drawing.Size(112, 14)
		Me._ctlLabel_441.TabIndex = 440
		Me._ctlLabel_441.Text = "ACORD 1( 2001 / 02 )"
		Me._ctlLabel_442.AutoSize = True
		Me._ctlLabel_442.BackColor = System.Drawing.Color.White
		Me._ctlLabel_442.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_442.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_442.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_442, CType(442, Short))
		Me._ctlLabel_442.Location = New System.Drawing.Point(52, 995)
		Me._ctlLabel_442.Name = "_ctlLabel_442"
		Me._ctlLabel_442.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_442.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_442.TabIndex = 441
		Me._ctlLabel_443.AutoSize = True
		Me._ctlLabel_443.BackColor = System.Drawing.Color.White
		Me._ctlLabel_443.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_443.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_443.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_443, CType(443, Short))
		Me._ctlLabel_443.Location = New System.Drawing.Point(62, 995)
		Me._ctlLabel_443.Name = "_ctlLabel_443"
		Me._ctlLabel_443.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_443.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_443.TabIndex = 442
		Me._ctlLabel_444.AutoSize = True
		Me._ctlLabel_444.BackColor = System.Drawing.Color.White
		Me._ctlLabel_444.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_444.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_444.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_444, CType(444, Short))
		Me._ctlLabel_444.Location = New System.Drawing.Point(66, 995)
		Me._ctlLabel_444.Name = "_ctlLabel_444"
		Me._ctlLabel_444.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_444.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_444.TabIndex = 443
		Me._ctlLabel_445.AutoSize = True
		Me._ctlLabel_445.BackColor = System.Drawing.Color.White
		Me._ctlLabel_445.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_445.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_445.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_445, CType(445, Short))
		Me._ctlLabel_445.Location = New System.Drawing.Point(94, 995)
		Me._ctlLabel_445.Name = "_ctlLabel_445"
		Me._ctlLabel_445.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_445.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_445.TabIndex = 444
		Me._ctlLabel_446.AutoSize = True
		Me._ctlLabel_446.BackColor = System.Drawing.Color.White
		Me._ctlLabel_446.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_446.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_446.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_446, CType(446, Short))
		Me._ctlLabel_446.Location = New System.Drawing.Point(98, 995)
		Me._ctlLabel_446.Name = "_ctlLabel_446"
		Me._ctlLabel_446.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_446.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_446.TabIndex = 445
		Me._ctlLabel_447.AutoSize = True
		Me._ctlLabel_447.BackColor = System.Drawing.Color.White
		Me._ctlLabel_447.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_447.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_447.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_447, CType(447, Short))
		Me._ctlLabel_447.Location = New System.Drawing.Point(112, 995)
		Me._ctlLabel_447.Name = "_ctlLabel_447"
		Me._ctlLabel_447.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_447.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_447.TabIndex = 446
		Me._ctlLabel_448.AutoSize = True
		Me._ctlLabel_448.BackColor = System.Drawing.Color.White
		Me._ctlLabel_448.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_448.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_448.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_448, CType(448, Short))
		Me._ctlLabel_448.Location = New System.Drawing.Point(223, 995)
		Me._ctlLabel_448.Name = "_ctlLabel_448"
		Me._ctlLabel_448.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_448.Size = New System.Drawing.Size(302, 14)
		Me._ctlLabel_448.TabIndex = 447
		Me._ctlLabel_448.Text = "NOTE : IMPORTANT STATE INFORMATION ON REVERSE SIDE"
		Me._ctlLabel_449.AutoSize = True
		Me._ctlLabel_449.BackColor = System.Drawing.Color.White
		Me._ctlLabel_449.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_449.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_449.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_449, CType(449, Short))
		Me._ctlLabel_449.Location = New System.Drawing.Point(253, 995)
		Me._ctlLabel_449.Name = "_ctlLabel_449"
		Me._ctlLabel_449.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_449.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_449.TabIndex = 448
		Me._ctlLabel_450.AutoSize = True
		Me._ctlLabel_450.BackColor = System.Drawing.Color.White
		Me._ctlLabel_450.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_450.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_450.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_450, CType(450, Short))
		Me._ctlLabel_450.Location = New System.Drawing.Point(261, 995)
		Me._ctlLabel_450.Name = "_ctlLabel_450"
		Me._ctlLabel_450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_450.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_450.TabIndex = 449
		Me._ctlLabel_451.AutoSize = True
		Me._ctlLabel_451.BackColor = System.Drawing.Color.White
		Me._ctlLabel_451.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_451.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_451.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_451, CType(451, Short))
		Me._ctlLabel_451.Location = New System.Drawing.Point(331, 995)
		Me._ctlLabel_451.Name = "_ctlLabel_451"
		Me._ctlLabel_451.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_451.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_451.TabIndex = 450
		Me._ctlLabel_452.AutoSize = True
		Me._ctlLabel_452.BackColor = System.Drawing.Color.White
		Me._ctlLabel_452.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_452.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_452.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_452, CType(452, Short))
		Me._ctlLabel_452.Location = New System.Drawing.Point(371, 995)
		Me._ctlLabel_452.Name = "_ctlLabel_452"
		Me._ctlLabel_452.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_452.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_452.TabIndex = 451
		Me._ctlLabel_453.AutoSize = True
		Me._ctlLabel_453.BackColor = System.Drawing.Color.White
		Me._ctlLabel_453.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_453.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_453.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_453, CType(453, Short))
		Me._ctlLabel_453.Location = New System.Drawing.Point(453, 995)
		Me._ctlLabel_453.Name = "_ctlLabel_453"
		Me._ctlLabel_453.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_453.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_453.TabIndex = 452
		Me._ctlLabel_454.AutoSize = True
		Me._ctlLabel_454.BackColor = System.Drawing.Color.White
		Me._ctlLabel_454.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_454.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_454.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_454, CType(454, Short))
		Me._ctlLabel_454.Location = New System.Drawing.Point(473, 995)
		Me._ctlLabel_454.Name = "_ctlLabel_454"
		Me._ctlLabel_454.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_454.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_454.TabIndex = 453
		Me._ctlLabel_455.AutoSize = True
		Me._ctlLabel_455.BackColor = System.Drawing.Color.White
		Me._ctlLabel_455.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_455.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_455.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_455, CType(455, Short))
		Me._ctlLabel_455.Location = New System.Drawing.Point(526, 995)
		Me._ctlLabel_455.Name = "_ctlLabel_455"
		Me._ctlLabel_455.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_455.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_455.TabIndex = 454
		Me._ctlLabel_456.AutoSize = True
		Me._ctlLabel_456.BackColor = System.Drawing.Color.White
		Me._ctlLabel_456.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_456.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_456.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_456, CType(456, Short))
		Me._ctlLabel_456.Location = New System.Drawing.Point(599, 995)
		Me._ctlLabel_456.Name = "_ctlLabel_456"
		Me._ctlLabel_456.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_456.Size = New System.Drawing.Size(159, 14)
		Me._ctlLabel_456.TabIndex = 455
		Me._ctlLabel_456.Text = "© ACORD CORPORATION 1988"
		Me._ctlLabel_457.AutoSize = True
		Me._ctlLabel_457.BackColor = System.Drawing.Color.White
		Me._ctlLabel_457.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_457.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_457.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_457, CType(457, Short))
		Me._ctlLabel_457.Location = New System.Drawing.Point(608, 995)
		Me._ctlLabel_457.Name = "_ctlLabel_457"
		Me._ctlLabel_457.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_457.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_457.TabIndex = 456
		Me._ctlLabel_458.AutoSize = True
		Me._ctlLabel_458.BackColor = System.Drawing.Color.White
		Me._ctlLabel_458.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_458.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_458.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_458, CType(458, Short))
		Me._ctlLabel_458.Location = New System.Drawing.Point(652, 995)
		Me._ctlLabel_458.Name = "_ctlLabel_458"
		Me._ctlLabel_458.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_458.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_458.TabIndex = 457
		Me._ctlLabel_459.AutoSize = True
		Me._ctlLabel_459.BackColor = System.Drawing.Color.White
		Me._ctlLabel_459.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_459.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_459.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_459, CType(459, Short))
		Me._ctlLabel_459.Location = New System.Drawing.Point(737, 995)
		Me._ctlLabel_459.Name = "_ctlLabel_459"
		Me._ctlLabel_459.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_459.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_459.TabIndex = 458
		Me.MainMenu1.AllowMerge = False
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuClose})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(779, 24)
		Me.MainMenu1.TabIndex = 866
		Me.mnuSaveAs.Name = "mnuSaveAs"
		Me.mnuSaveAs.Size = New System.Drawing.Size(58, 20)
		Me.mnuSaveAs.Text = "Save &As"
		Me.mnuPrint.Name = "mnuPrint"
		Me.mnuPrint.Size = New System.Drawing.Size(41, 20)
		Me.mnuPrint.Text = "&Print"
		Me.mnuClose.Name = "mnuClose"
		Me.mnuClose.Size = New System.Drawing.Size(45, 20)
		Me.mnuClose.Text = "&Close"
		Me.Panel1.AutoScroll = True
		Me.Panel1.Controls.Add(Me._TextBox_1)
		Me.Panel1.Controls.Add(Me._TextBox_2)
		Me.Panel1.Controls.Add(Me._Check_1)
		Me.Panel1.Controls.Add(Me._TextBox_3)
		Me.Panel1.Controls.Add(Me._TextBox_4)
		Me.Panel1.Controls.Add(Me._TextBox_5)
		Me.Panel1.Controls.Add(Me._TextBox_6)
		Me.Panel1.Controls.Add(Me._Check_2)
		Me.Panel1.Controls.Add(Me._Check_3)
		Me.Panel1.Controls.Add(Me._Check_4)
		Me.Panel1.Controls.Add(Me._TextBox_7)
		Me.Panel1.Controls.Add(Me._TextBox_8)
		Me.Panel1.Controls.Add(Me._TextBox_9)
		Me.Panel1.Controls.Add(Me._TextBox_10)
		Me.Panel1.Controls.Add(Me._TextBox_11)
		Me.Panel1.Controls.Add(Me._TextBox_12)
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
		Me.Panel1.Controls.Add(Me._Check_5)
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
		Me.Panel1.Controls.Add(Me._Check_6)
		Me.Panel1.Controls.Add(Me._Check_7)
		Me.Panel1.Controls.Add(Me._Check_8)
		Me.Panel1.Controls.Add(Me._Check_9)
		Me.Panel1.Controls.Add(Me._TextBox_50)
		Me.Panel1.Controls.Add(Me._Check_10)
		Me.Panel1.Controls.Add(Me._Check_11)
		Me.Panel1.Controls.Add(Me._Check_12)
		Me.Panel1.Controls.Add(Me._TextBox_51)
		Me.Panel1.Controls.Add(Me._TextBox_52)
		Me.Panel1.Controls.Add(Me._TextBox_53)
		Me.Panel1.Controls.Add(Me._TextBox_54)
		Me.Panel1.Controls.Add(Me._Check_13)
		Me.Panel1.Controls.Add(Me._TextBox_55)
		Me.Panel1.Controls.Add(Me._TextBox_56)
		Me.Panel1.Controls.Add(Me._TextBox_57)
		Me.Panel1.Controls.Add(Me._TextBox_58)
		Me.Panel1.Controls.Add(Me._TextBox_59)
		Me.Panel1.Controls.Add(Me._TextBox_60)
		Me.Panel1.Controls.Add(Me._TextBox_61)
		Me.Panel1.Controls.Add(Me._Check_14)
		Me.Panel1.Controls.Add(Me._TextBox_62)
		Me.Panel1.Controls.Add(Me._Check_15)
		Me.Panel1.Controls.Add(Me._Check_16)
		Me.Panel1.Controls.Add(Me._TextBox_63)
		Me.Panel1.Controls.Add(Me._TextBox_64)
		Me.Panel1.Controls.Add(Me._TextBox_65)
		Me.Panel1.Controls.Add(Me._TextBox_66)
		Me.Panel1.Controls.Add(Me._TextBox_67)
		Me.Panel1.Controls.Add(Me._Check_17)
		Me.Panel1.Controls.Add(Me._Check_18)
		Me.Panel1.Controls.Add(Me._TextBox_68)
		Me.Panel1.Controls.Add(Me._TextBox_69)
		Me.Panel1.Controls.Add(Me._TextBox_70)
		Me.Panel1.Controls.Add(Me._TextBox_71)
		Me.Panel1.Controls.Add(Me._TextBox_72)
		Me.Panel1.Controls.Add(Me._Check_19)
		Me.Panel1.Controls.Add(Me._Check_20)
		Me.Panel1.Controls.Add(Me._TextBox_73)
		Me.Panel1.Controls.Add(Me._TextBox_74)
		Me.Panel1.Controls.Add(Me._TextBox_75)
		Me.Panel1.Controls.Add(Me._TextBox_76)
		Me.Panel1.Controls.Add(Me._TextBox_77)
		Me.Panel1.Controls.Add(Me._TextBox_78)
		Me.Panel1.Controls.Add(Me._TextBox_79)
		Me.Panel1.Controls.Add(Me._TextBox_80)
		Me.Panel1.Controls.Add(Me._Check_21)
		Me.Panel1.Controls.Add(Me._Check_22)
		Me.Panel1.Controls.Add(Me._Check_23)
		Me.Panel1.Controls.Add(Me._TextBox_81)
		Me.Panel1.Controls.Add(Me._TextBox_82)
		Me.Panel1.Controls.Add(Me._TextBox_83)
		Me.Panel1.Controls.Add(Me._Check_24)
		Me.Panel1.Controls.Add(Me._TextBox_84)
		Me.Panel1.Controls.Add(Me._Check_25)
		Me.Panel1.Controls.Add(Me._Check_26)
		Me.Panel1.Controls.Add(Me._Check_27)
		Me.Panel1.Controls.Add(Me._TextBox_85)
		Me.Panel1.Controls.Add(Me._TextBox_86)
		Me.Panel1.Controls.Add(Me._TextBox_87)
		Me.Panel1.Controls.Add(Me._TextBox_88)
		Me.Panel1.Controls.Add(Me._Check_28)
		Me.Panel1.Controls.Add(Me._TextBox_89)
		Me.Panel1.Controls.Add(Me._TextBox_90)
		Me.Panel1.Controls.Add(Me._TextBox_91)
		Me.Panel1.Controls.Add(Me._TextBox_92)
		Me.Panel1.Controls.Add(Me._TextBox_93)
		Me.Panel1.Controls.Add(Me._TextBox_94)
		Me.Panel1.Controls.Add(Me._TextBox_95)
		Me.Panel1.Controls.Add(Me._TextBox_96)
		Me.Panel1.Controls.Add(Me._TextBox_97)
		Me.Panel1.Controls.Add(Me._TextBox_98)
		Me.Panel1.Controls.Add(Me._TextBox_99)
		Me.Panel1.Controls.Add(Me._TextBox_100)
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
		Me.Panel1.Controls.Add(Me._ctlLine_136)
		Me.Panel1.Controls.Add(Me._ctlLine_137)
		Me.Panel1.Controls.Add(Me._ctlLine_138)
		Me.Panel1.Controls.Add(Me._ctlLine_139)
		Me.Panel1.Controls.Add(Me._ctlLine_140)
		Me.Panel1.Controls.Add(Me._ctlLine_141)
		Me.Panel1.Controls.Add(Me._ctlLine_142)
		Me.Panel1.Controls.Add(Me._ctlLine_143)
		Me.Panel1.Controls.Add(Me._ctlLine_144)
		Me.Panel1.Controls.Add(Me._ctlLine_145)
		Me.Panel1.Controls.Add(Me._ctlLine_146)
		Me.Panel1.Controls.Add(Me._ctlLine_147)
		Me.Panel1.Controls.Add(Me._ctlLine_148)
		Me.Panel1.Controls.Add(Me._ctlLine_149)
		Me.Panel1.Controls.Add(Me._ctlLine_150)
		Me.Panel1.Controls.Add(Me._ctlLine_151)
		Me.Panel1.Controls.Add(Me._ctlLine_152)
		Me.Panel1.Controls.Add(Me._ctlLine_153)
		Me.Panel1.Controls.Add(Me._ctlLine_154)
		Me.Panel1.Controls.Add(Me._ctlLine_155)
		Me.Panel1.Controls.Add(Me._ctlLine_156)
		Me.Panel1.Controls.Add(Me._ctlLine_157)
		Me.Panel1.Controls.Add(Me._ctlLine_158)
		Me.Panel1.Controls.Add(Me._ctlLine_159)
		Me.Panel1.Controls.Add(Me._ctlLine_160)
		Me.Panel1.Controls.Add(Me._ctlLine_161)
		Me.Panel1.Controls.Add(Me._ctlLine_162)
	End Sub
#End Region 
End Class
