Partial Class frmGarageP1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
		_ctlLabel_362.Location = New System.Drawing.Point(516, 561)
		_ctlLabel_362.Name = "_ctlLabel_362"
		_ctlLabel_362.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_362.Size = New System.Drawing.Size(21, 10)
		_ctlLabel_362.TabIndex = 516
		_ctlLabel_362.Text = "LOC"
		'
		'_ctlLabel_363
		'
		_ctlLabel_363.AutoSize = True
		_ctlLabel_363.BackColor = System.Drawing.Color.White
		_ctlLabel_363.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_363.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_363.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_363, CType(363, Short))
		_ctlLabel_363.Location = New System.Drawing.Point(593, 561)
		_ctlLabel_363.Name = "_ctlLabel_363"
		_ctlLabel_363.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_363.Size = New System.Drawing.Size(50, 10)
		_ctlLabel_363.TabIndex = 517
		_ctlLabel_363.Text = "ESTIMATED"
		'
		'_ctlLabel_364
		'
		_ctlLabel_364.AutoSize = True
		_ctlLabel_364.BackColor = System.Drawing.Color.White
		_ctlLabel_364.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_364.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_364.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_364, CType(364, Short))
		_ctlLabel_364.Location = New System.Drawing.Point(522, 570)
		_ctlLabel_364.Name = "_ctlLabel_364"
		_ctlLabel_364.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_364.Size = New System.Drawing.Size(9, 10)
		_ctlLabel_364.TabIndex = 518
		_ctlLabel_364.Text = "#"
		'
		'_ctlLabel_365
		'
		_ctlLabel_365.AutoSize = True
		_ctlLabel_365.BackColor = System.Drawing.Color.White
		_ctlLabel_365.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_365.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_365.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_365, CType(365, Short))
		_ctlLabel_365.Location = New System.Drawing.Point(566, 570)
		_ctlLabel_365.Name = "_ctlLabel_365"
		_ctlLabel_365.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_365.Size = New System.Drawing.Size(104, 10)
		_ctlLabel_365.TabIndex = 519
		_ctlLabel_365.Text = "ANNUAL REMUNERATION"
		'
		'_ctlLabel_366
		'
		_ctlLabel_366.AutoSize = True
		_ctlLabel_366.BackColor = System.Drawing.Color.White
		_ctlLabel_366.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_366.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_366.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_366, CType(366, Short))
		_ctlLabel_366.Location = New System.Drawing.Point(602, 570)
		_ctlLabel_366.Name = "_ctlLabel_366"
		_ctlLabel_366.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_366.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_366.TabIndex = 520
		'
		'_ctlLabel_367
		'
		_ctlLabel_367.AutoSize = True
		_ctlLabel_367.BackColor = System.Drawing.Color.White
		_ctlLabel_367.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_367.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_367.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_367, CType(367, Short))
		_ctlLabel_367.Location = New System.Drawing.Point(702, 565)
		_ctlLabel_367.Name = "_ctlLabel_367"
		_ctlLabel_367.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_367.Size = New System.Drawing.Size(58, 10)
		_ctlLabel_367.TabIndex = 521
		_ctlLabel_367.Text = "# EMPLOYEES"
		'
		'_ctlLabel_368
		'
		_ctlLabel_368.AutoSize = True
		_ctlLabel_368.BackColor = System.Drawing.Color.White
		_ctlLabel_368.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_368.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_368.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_368, CType(368, Short))
		_ctlLabel_368.Location = New System.Drawing.Point(709, 565)
		_ctlLabel_368.Name = "_ctlLabel_368"
		_ctlLabel_368.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_368.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_368.TabIndex = 522
		'
		'_ctlLabel_369
		'
		_ctlLabel_369.AutoSize = True
		_ctlLabel_369.BackColor = System.Drawing.Color.White
		_ctlLabel_369.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_369.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_369.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_369, CType(369, Short))
		_ctlLabel_369.Location = New System.Drawing.Point(197, 572)
		_ctlLabel_369.Name = "_ctlLabel_369"
		_ctlLabel_369.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_369.Size = New System.Drawing.Size(43, 10)
		_ctlLabel_369.TabIndex = 523
		_ctlLabel_369.Text = "YOU OWN"
		'
		'_ctlLabel_370
		'
		_ctlLabel_370.AutoSize = True
		_ctlLabel_370.BackColor = System.Drawing.Color.White
		_ctlLabel_370.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_370.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_370.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_370, CType(370, Short))
		_ctlLabel_370.Location = New System.Drawing.Point(217, 572)
		_ctlLabel_370.Name = "_ctlLabel_370"
		_ctlLabel_370.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_370.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_370.TabIndex = 524
		'
		'_ctlLabel_371
		'
		_ctlLabel_371.AutoSize = True
		_ctlLabel_371.BackColor = System.Drawing.Color.White
		_ctlLabel_371.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_371.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_371.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_371, CType(371, Short))
		_ctlLabel_371.Location = New System.Drawing.Point(299, 572)
		_ctlLabel_371.Name = "_ctlLabel_371"
		_ctlLabel_371.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_371.Size = New System.Drawing.Size(73, 10)
		_ctlLabel_371.TabIndex = 525
		_ctlLabel_371.Text = "COVERED AUTOS"
		'
		'_ctlLabel_372
		'
		_ctlLabel_372.AutoSize = True
		_ctlLabel_372.BackColor = System.Drawing.Color.White
		_ctlLabel_372.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_372.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_372.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_372, CType(372, Short))
		_ctlLabel_372.Location = New System.Drawing.Point(338, 572)
		_ctlLabel_372.Name = "_ctlLabel_372"
		_ctlLabel_372.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_372.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_372.TabIndex = 526
		'
		'_ctlLabel_373
		'
		_ctlLabel_373.AutoSize = True
		_ctlLabel_373.BackColor = System.Drawing.Color.White
		_ctlLabel_373.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_373.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_373.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_373, CType(373, Short))
		_ctlLabel_373.Location = New System.Drawing.Point(414, 572)
		_ctlLabel_373.Name = "_ctlLabel_373"
		_ctlLabel_373.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_373.Size = New System.Drawing.Size(73, 10)
		_ctlLabel_373.TabIndex = 527
		_ctlLabel_373.Text = "COVERED AUTOS"
		'
		'_ctlLabel_374
		'
		_ctlLabel_374.AutoSize = True
		_ctlLabel_374.BackColor = System.Drawing.Color.White
		_ctlLabel_374.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_374.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_374.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_374, CType(374, Short))
		_ctlLabel_374.Location = New System.Drawing.Point(453, 572)
		_ctlLabel_374.Name = "_ctlLabel_374"
		_ctlLabel_374.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_374.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_374.TabIndex = 528
		'
		'_ctlLabel_375
		'
		_ctlLabel_375.AutoSize = True
		_ctlLabel_375.BackColor = System.Drawing.Color.White
		_ctlLabel_375.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_375.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_375.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_375, CType(375, Short))
		_ctlLabel_375.Location = New System.Drawing.Point(7, 652)
		_ctlLabel_375.Name = "_ctlLabel_375"
		_ctlLabel_375.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_375.Size = New System.Drawing.Size(113, 10)
		_ctlLabel_375.TabIndex = 529
		_ctlLabel_375.Text = "SERVICE OR REPAIR SHOPS"
		'
		'_ctlLabel_376
		'
		_ctlLabel_376.AutoSize = True
		_ctlLabel_376.BackColor = System.Drawing.Color.White
		_ctlLabel_376.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_376.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_376.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_376, CType(376, Short))
		_ctlLabel_376.Location = New System.Drawing.Point(18, 593)
		_ctlLabel_376.Name = "_ctlLabel_376"
		_ctlLabel_376.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_376.Size = New System.Drawing.Size(74, 10)
		_ctlLabel_376.TabIndex = 530
		_ctlLabel_376.Text = "COMPREHENSIVE"
		'
		'_ctlLabel_377
		'
		_ctlLabel_377.AutoSize = True
		_ctlLabel_377.BackColor = System.Drawing.Color.White
		_ctlLabel_377.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_377.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_377.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_377, CType(377, Short))
		_ctlLabel_377.Location = New System.Drawing.Point(546, 594)
		_ctlLabel_377.Name = "_ctlLabel_377"
		_ctlLabel_377.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_377.Size = New System.Drawing.Size(9, 10)
		_ctlLabel_377.TabIndex = 531
		_ctlLabel_377.Text = "$"
		'
		'_ctlLabel_378
		'
		_ctlLabel_378.AutoSize = True
		_ctlLabel_378.BackColor = System.Drawing.Color.White
		_ctlLabel_378.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_378.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_378.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_378, CType(378, Short))
		_ctlLabel_378.Location = New System.Drawing.Point(7, 668)
		_ctlLabel_378.Name = "_ctlLabel_378"
		_ctlLabel_378.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_378.Size = New System.Drawing.Size(99, 10)
		_ctlLabel_378.TabIndex = 532
		_ctlLabel_378.Text = "ANNUAL GROSS SALES $"
		'
		'_ctlLabel_379
		'
		_ctlLabel_379.AutoSize = True
		_ctlLabel_379.BackColor = System.Drawing.Color.White
		_ctlLabel_379.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_379.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_379.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_379, CType(379, Short))
		_ctlLabel_379.Location = New System.Drawing.Point(745, 428)
		_ctlLabel_379.Name = "_ctlLabel_379"
		_ctlLabel_379.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_379.Size = New System.Drawing.Size(23, 10)
		_ctlLabel_379.TabIndex = 533
		_ctlLabel_379.Text = "NEW"
		_ctlLabel_379.Visible = False
		'
		'_ctlLabel_380
		'
		_ctlLabel_380.AutoSize = True
		_ctlLabel_380.BackColor = System.Drawing.Color.White
		_ctlLabel_380.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_380.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_380.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_380, CType(380, Short))
		_ctlLabel_380.Location = New System.Drawing.Point(18, 614)
		_ctlLabel_380.Name = "_ctlLabel_380"
		_ctlLabel_380.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_380.Size = New System.Drawing.Size(75, 10)
		_ctlLabel_380.TabIndex = 534
		_ctlLabel_380.Text = "SPECIFIED PERILS"
		'
		'_ctlLabel_381
		'
		_ctlLabel_381.AutoSize = True
		_ctlLabel_381.BackColor = System.Drawing.Color.White
		_ctlLabel_381.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_381.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_381.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_381, CType(381, Short))
		_ctlLabel_381.Location = New System.Drawing.Point(59, 614)
		_ctlLabel_381.Name = "_ctlLabel_381"
		_ctlLabel_381.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_381.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_381.TabIndex = 535
		'
		'_ctlLabel_382
		'
		_ctlLabel_382.AutoSize = True
		_ctlLabel_382.BackColor = System.Drawing.Color.White
		_ctlLabel_382.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_382.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_382.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_382, CType(382, Short))
		_ctlLabel_382.Location = New System.Drawing.Point(546, 617)
		_ctlLabel_382.Name = "_ctlLabel_382"
		_ctlLabel_382.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_382.Size = New System.Drawing.Size(9, 10)
		_ctlLabel_382.TabIndex = 536
		_ctlLabel_382.Text = "$"
		'
		'_ctlLabel_383
		'
		_ctlLabel_383.AutoSize = True
		_ctlLabel_383.BackColor = System.Drawing.Color.White
		_ctlLabel_383.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_383.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_383.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_383, CType(383, Short))
		_ctlLabel_383.Location = New System.Drawing.Point(393, 668)
		_ctlLabel_383.Name = "_ctlLabel_383"
		_ctlLabel_383.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_383.Size = New System.Drawing.Size(203, 10)
		_ctlLabel_383.TabIndex = 537
		_ctlLabel_383.Text = "NUMBER OF GALLONS OF GAS PUMPED PER YEAR: "
		'
		'_ctlLabel_384
		'
		_ctlLabel_384.AutoSize = True
		_ctlLabel_384.BackColor = System.Drawing.Color.White
		_ctlLabel_384.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_384.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_384.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_384, CType(384, Short))
		_ctlLabel_384.Location = New System.Drawing.Point(745, 460)
		_ctlLabel_384.Name = "_ctlLabel_384"
		_ctlLabel_384.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_384.Size = New System.Drawing.Size(23, 10)
		_ctlLabel_384.TabIndex = 538
		_ctlLabel_384.Text = "NEW"
		_ctlLabel_384.Visible = False
		'
		'_ctlLabel_385
		'
		_ctlLabel_385.AutoSize = True
		_ctlLabel_385.BackColor = System.Drawing.Color.White
		_ctlLabel_385.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_385.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_385.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_385, CType(385, Short))
		_ctlLabel_385.Location = New System.Drawing.Point(17, 634)
		_ctlLabel_385.Name = "_ctlLabel_385"
		_ctlLabel_385.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_385.Size = New System.Drawing.Size(46, 10)
		_ctlLabel_385.TabIndex = 539
		_ctlLabel_385.Text = "COLLISION"
		'
		'_ctlLabel_386
		'
		_ctlLabel_386.AutoSize = True
		_ctlLabel_386.BackColor = System.Drawing.Color.White
		_ctlLabel_386.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_386.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_386.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_386, CType(386, Short))
		_ctlLabel_386.Location = New System.Drawing.Point(546, 637)
		_ctlLabel_386.Name = "_ctlLabel_386"
		_ctlLabel_386.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_386.Size = New System.Drawing.Size(9, 10)
		_ctlLabel_386.TabIndex = 540
		_ctlLabel_386.Text = "$"
		'
		'_ctlLabel_387
		'
		_ctlLabel_387.AutoSize = True
		_ctlLabel_387.BackColor = System.Drawing.Color.White
		_ctlLabel_387.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_387.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_387.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_387, CType(387, Short))
		_ctlLabel_387.Location = New System.Drawing.Point(745, 476)
		_ctlLabel_387.Name = "_ctlLabel_387"
		_ctlLabel_387.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_387.Size = New System.Drawing.Size(27, 10)
		_ctlLabel_387.TabIndex = 541
		_ctlLabel_387.Text = "USED"
		_ctlLabel_387.Visible = False
		'
		'_ctlLabel_388
		'
		_ctlLabel_388.AutoSize = True
		_ctlLabel_388.BackColor = System.Drawing.Color.White
		_ctlLabel_388.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_388.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_388.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_388, CType(388, Short))
		_ctlLabel_388.Location = New System.Drawing.Point(6, 682)
		_ctlLabel_388.Name = "_ctlLabel_388"
		_ctlLabel_388.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_388.Size = New System.Drawing.Size(93, 10)
		_ctlLabel_388.TabIndex = 542
		_ctlLabel_388.Text = "DRIVER INFORMATION"
		'
		'_ctlLabel_389
		'
		_ctlLabel_389.AutoSize = True
		_ctlLabel_389.BackColor = System.Drawing.Color.White
		_ctlLabel_389.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_389.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_389.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_389, CType(389, Short))
		_ctlLabel_389.Location = New System.Drawing.Point(50, 682)
		_ctlLabel_389.Name = "_ctlLabel_389"
		_ctlLabel_389.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_389.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_389.TabIndex = 543
		'
		'_ctlLabel_390
		'
		_ctlLabel_390.AutoSize = True
		_ctlLabel_390.BackColor = System.Drawing.Color.White
		_ctlLabel_390.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_390.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_390.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_390, CType(390, Short))
		_ctlLabel_390.Location = New System.Drawing.Point(193, 682)
		_ctlLabel_390.Name = "_ctlLabel_390"
		_ctlLabel_390.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_390.Size = New System.Drawing.Size(78, 10)
		_ctlLabel_390.TabIndex = 544
		_ctlLabel_390.Text = "ACORD 163 attached"
		'
		'_ctlLabel_391
		'
		_ctlLabel_391.AutoSize = True
		_ctlLabel_391.BackColor = System.Drawing.Color.White
		_ctlLabel_391.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_391.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_391.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_391, CType(391, Short))
		_ctlLabel_391.Location = New System.Drawing.Point(237, 682)
		_ctlLabel_391.Name = "_ctlLabel_391"
		_ctlLabel_391.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_391.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_391.TabIndex = 545
		'
		'_ctlLabel_392
		'
		_ctlLabel_392.AutoSize = True
		_ctlLabel_392.BackColor = System.Drawing.Color.White
		_ctlLabel_392.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_392.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_392.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_392, CType(392, Short))
		_ctlLabel_392.Location = New System.Drawing.Point(262, 682)
		_ctlLabel_392.Name = "_ctlLabel_392"
		_ctlLabel_392.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_392.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_392.TabIndex = 546
		'
		'_ctlLabel_393
		'
		_ctlLabel_393.AutoSize = True
		_ctlLabel_393.BackColor = System.Drawing.Color.White
		_ctlLabel_393.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_393.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_393.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_393, CType(393, Short))
		_ctlLabel_393.Location = New System.Drawing.Point(311, 682)
		_ctlLabel_393.Name = "_ctlLabel_393"
		_ctlLabel_393.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_393.Size = New System.Drawing.Size(48, 10)
		_ctlLabel_393.TabIndex = 547
		_ctlLabel_393.Text = "for additional"
		'
		'_ctlLabel_394
		'
		_ctlLabel_394.AutoSize = True
		_ctlLabel_394.BackColor = System.Drawing.Color.White
		_ctlLabel_394.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_394.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_394.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_394, CType(394, Short))
		_ctlLabel_394.Location = New System.Drawing.Point(329, 682)
		_ctlLabel_394.Name = "_ctlLabel_394"
		_ctlLabel_394.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_394.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_394.TabIndex = 548
		'
		'_ctlLabel_395
		'
		_ctlLabel_395.AutoSize = True
		_ctlLabel_395.BackColor = System.Drawing.Color.White
		_ctlLabel_395.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_395.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_395.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_395, CType(395, Short))
		_ctlLabel_395.Location = New System.Drawing.Point(383, 682)
		_ctlLabel_395.Name = "_ctlLabel_395"
		_ctlLabel_395.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_395.Size = New System.Drawing.Size(28, 10)
		_ctlLabel_395.TabIndex = 549
		_ctlLabel_395.Text = "drivers"
		'
		'_ctlLabel_396
		'
		_ctlLabel_396.AutoSize = True
		_ctlLabel_396.BackColor = System.Drawing.Color.White
		_ctlLabel_396.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_396.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_396.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_396, CType(396, Short))
		_ctlLabel_396.Location = New System.Drawing.Point(6, 702)
		_ctlLabel_396.Name = "_ctlLabel_396"
		_ctlLabel_396.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_396.Size = New System.Drawing.Size(626, 10)
		_ctlLabel_396.TabIndex = 550
		_ctlLabel_396.Text = "LIST ALL DRIVERS , INCLUDING FAMILY MEMBERS THAT WILL DRIVE COMPANY VEHICLES , AN" &
	"D EMPLOYEES WHO DRIVE OWN VEHICLES ON COMPANY BUSINESS ."
		'
		'_ctlLabel_397
		'
		_ctlLabel_397.AutoSize = True
		_ctlLabel_397.BackColor = System.Drawing.Color.White
		_ctlLabel_397.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_397.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_397.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_397, CType(397, Short))
		_ctlLabel_397.Location = New System.Drawing.Point(25, 702)
		_ctlLabel_397.Name = "_ctlLabel_397"
		_ctlLabel_397.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_397.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_397.TabIndex = 551
		'
		'_ctlLabel_398
		'
		_ctlLabel_398.AutoSize = True
		_ctlLabel_398.BackColor = System.Drawing.Color.White
		_ctlLabel_398.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_398.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_398.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_398, CType(398, Short))
		_ctlLabel_398.Location = New System.Drawing.Point(41, 702)
		_ctlLabel_398.Name = "_ctlLabel_398"
		_ctlLabel_398.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_398.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_398.TabIndex = 552
		'
		'_ctlLabel_399
		'
		_ctlLabel_399.AutoSize = True
		_ctlLabel_399.BackColor = System.Drawing.Color.White
		_ctlLabel_399.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_399.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_399.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_399, CType(399, Short))
		_ctlLabel_399.Location = New System.Drawing.Point(75, 702)
		_ctlLabel_399.Name = "_ctlLabel_399"
		_ctlLabel_399.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_399.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_399.TabIndex = 553
		'
		'_ctlLabel_400
		'
		_ctlLabel_400.AutoSize = True
		_ctlLabel_400.BackColor = System.Drawing.Color.White
		_ctlLabel_400.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_400.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_400.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_400, CType(400, Short))
		_ctlLabel_400.Location = New System.Drawing.Point(80, 702)
		_ctlLabel_400.Name = "_ctlLabel_400"
		_ctlLabel_400.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_400.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_400.TabIndex = 554
		'
		'_ctlLabel_401
		'
		_ctlLabel_401.AutoSize = True
		_ctlLabel_401.BackColor = System.Drawing.Color.White
		_ctlLabel_401.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_401.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_401.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_401, CType(401, Short))
		_ctlLabel_401.Location = New System.Drawing.Point(125, 702)
		_ctlLabel_401.Name = "_ctlLabel_401"
		_ctlLabel_401.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_401.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_401.TabIndex = 555
		'
		'_ctlLabel_402
		'
		_ctlLabel_402.AutoSize = True
		_ctlLabel_402.BackColor = System.Drawing.Color.White
		_ctlLabel_402.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_402.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_402.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_402, CType(402, Short))
		_ctlLabel_402.Location = New System.Drawing.Point(157, 702)
		_ctlLabel_402.Name = "_ctlLabel_402"
		_ctlLabel_402.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_402.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_402.TabIndex = 556
		'
		'_ctlLabel_403
		'
		_ctlLabel_403.AutoSize = True
		_ctlLabel_403.BackColor = System.Drawing.Color.White
		_ctlLabel_403.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_403.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_403.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_403, CType(403, Short))
		_ctlLabel_403.Location = New System.Drawing.Point(198, 702)
		_ctlLabel_403.Name = "_ctlLabel_403"
		_ctlLabel_403.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_403.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_403.TabIndex = 557
		'
		'_ctlLabel_404
		'
		_ctlLabel_404.AutoSize = True
		_ctlLabel_404.BackColor = System.Drawing.Color.White
		_ctlLabel_404.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_404.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_404.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_404, CType(404, Short))
		_ctlLabel_404.Location = New System.Drawing.Point(221, 702)
		_ctlLabel_404.Name = "_ctlLabel_404"
		_ctlLabel_404.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_404.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_404.TabIndex = 558
		'
		'_ctlLabel_405
		'
		_ctlLabel_405.AutoSize = True
		_ctlLabel_405.BackColor = System.Drawing.Color.White
		_ctlLabel_405.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_405.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_405.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_405, CType(405, Short))
		_ctlLabel_405.Location = New System.Drawing.Point(242, 702)
		_ctlLabel_405.Name = "_ctlLabel_405"
		_ctlLabel_405.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_405.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_405.TabIndex = 559
		'
		'_ctlLabel_406
		'
		_ctlLabel_406.AutoSize = True
		_ctlLabel_406.BackColor = System.Drawing.Color.White
		_ctlLabel_406.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_406.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_406.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_406, CType(406, Short))
		_ctlLabel_406.Location = New System.Drawing.Point(268, 702)
		_ctlLabel_406.Name = "_ctlLabel_406"
		_ctlLabel_406.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_406.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_406.TabIndex = 560
		'
		'_ctlLabel_407
		'
		_ctlLabel_407.AutoSize = True
		_ctlLabel_407.BackColor = System.Drawing.Color.White
		_ctlLabel_407.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_407.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_407.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_407, CType(407, Short))
		_ctlLabel_407.Location = New System.Drawing.Point(311, 702)
		_ctlLabel_407.Name = "_ctlLabel_407"
		_ctlLabel_407.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_407.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_407.TabIndex = 561
		'
		'_ctlLabel_408
		'
		_ctlLabel_408.AutoSize = True
		_ctlLabel_408.BackColor = System.Drawing.Color.White
		_ctlLabel_408.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_408.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_408.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_408, CType(408, Short))
		_ctlLabel_408.Location = New System.Drawing.Point(348, 702)
		_ctlLabel_408.Name = "_ctlLabel_408"
		_ctlLabel_408.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_408.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_408.TabIndex = 562
		'
		'_ctlLabel_409
		'
		_ctlLabel_409.AutoSize = True
		_ctlLabel_409.BackColor = System.Drawing.Color.White
		_ctlLabel_409.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_409.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_409.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_409, CType(409, Short))
		_ctlLabel_409.Location = New System.Drawing.Point(353, 702)
		_ctlLabel_409.Name = "_ctlLabel_409"
		_ctlLabel_409.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_409.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_409.TabIndex = 563
		'
		'_ctlLabel_410
		'
		_ctlLabel_410.AutoSize = True
		_ctlLabel_410.BackColor = System.Drawing.Color.White
		_ctlLabel_410.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_410.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_410.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_410, CType(410, Short))
		_ctlLabel_410.Location = New System.Drawing.Point(373, 702)
		_ctlLabel_410.Name = "_ctlLabel_410"
		_ctlLabel_410.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_410.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_410.TabIndex = 564
		'
		'_ctlLabel_411
		'
		_ctlLabel_411.AutoSize = True
		_ctlLabel_411.BackColor = System.Drawing.Color.White
		_ctlLabel_411.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_411.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_411.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_411, CType(411, Short))
		_ctlLabel_411.Location = New System.Drawing.Point(421, 702)
		_ctlLabel_411.Name = "_ctlLabel_411"
		_ctlLabel_411.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_411.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_411.TabIndex = 565
		'
		'_ctlLabel_412
		'
		_ctlLabel_412.AutoSize = True
		_ctlLabel_412.BackColor = System.Drawing.Color.White
		_ctlLabel_412.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_412.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_412.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_412, CType(412, Short))
		_ctlLabel_412.Location = New System.Drawing.Point(444, 702)
		_ctlLabel_412.Name = "_ctlLabel_412"
		_ctlLabel_412.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_412.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_412.TabIndex = 566
		'
		'_ctlLabel_413
		'
		_ctlLabel_413.AutoSize = True
		_ctlLabel_413.BackColor = System.Drawing.Color.White
		_ctlLabel_413.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_413.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_413.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_413, CType(413, Short))
		_ctlLabel_413.Location = New System.Drawing.Point(469, 702)
		_ctlLabel_413.Name = "_ctlLabel_413"
		_ctlLabel_413.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_413.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_413.TabIndex = 567
		'
		'_ctlLabel_414
		'
		_ctlLabel_414.AutoSize = True
		_ctlLabel_414.BackColor = System.Drawing.Color.White
		_ctlLabel_414.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_414.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_414.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_414, CType(414, Short))
		_ctlLabel_414.Location = New System.Drawing.Point(492, 702)
		_ctlLabel_414.Name = "_ctlLabel_414"
		_ctlLabel_414.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_414.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_414.TabIndex = 568
		'
		'_ctlLabel_415
		'
		_ctlLabel_415.AutoSize = True
		_ctlLabel_415.BackColor = System.Drawing.Color.White
		_ctlLabel_415.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_415.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_415.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_415, CType(415, Short))
		_ctlLabel_415.Location = New System.Drawing.Point(532, 702)
		_ctlLabel_415.Name = "_ctlLabel_415"
		_ctlLabel_415.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_415.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_415.TabIndex = 569
		'
		'_ctlLabel_416
		'
		_ctlLabel_416.AutoSize = True
		_ctlLabel_416.BackColor = System.Drawing.Color.White
		_ctlLabel_416.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_416.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_416.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_416, CType(416, Short))
		_ctlLabel_416.Location = New System.Drawing.Point(546, 702)
		_ctlLabel_416.Name = "_ctlLabel_416"
		_ctlLabel_416.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_416.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_416.TabIndex = 570
		'
		'_ctlLabel_417
		'
		_ctlLabel_417.AutoSize = True
		_ctlLabel_417.BackColor = System.Drawing.Color.White
		_ctlLabel_417.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_417.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_417.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_417, CType(417, Short))
		_ctlLabel_417.Location = New System.Drawing.Point(588, 702)
		_ctlLabel_417.Name = "_ctlLabel_417"
		_ctlLabel_417.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_417.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_417.TabIndex = 571
		'
		'_ctlLabel_418
		'
		_ctlLabel_418.AutoSize = True
		_ctlLabel_418.BackColor = System.Drawing.Color.White
		_ctlLabel_418.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_418.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_418.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_418, CType(418, Short))
		_ctlLabel_418.Location = New System.Drawing.Point(627, 702)
		_ctlLabel_418.Name = "_ctlLabel_418"
		_ctlLabel_418.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_418.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_418.TabIndex = 572
		'
		'_ctlLabel_419
		'
		_ctlLabel_419.AutoSize = True
		_ctlLabel_419.BackColor = System.Drawing.Color.White
		_ctlLabel_419.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_419.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_419.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_419, CType(419, Short))
		_ctlLabel_419.Location = New System.Drawing.Point(4, 712)
		_ctlLabel_419.Name = "_ctlLabel_419"
		_ctlLabel_419.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_419.Size = New System.Drawing.Size(35, 10)
		_ctlLabel_419.TabIndex = 573
		_ctlLabel_419.Text = "DRIVER"
		'
		'_ctlLabel_420
		'
		_ctlLabel_420.AutoSize = True
		_ctlLabel_420.BackColor = System.Drawing.Color.White
		_ctlLabel_420.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_420.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_420.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_420, CType(420, Short))
		_ctlLabel_420.Location = New System.Drawing.Point(318, 712)
		_ctlLabel_420.Name = "_ctlLabel_420"
		_ctlLabel_420.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_420.Size = New System.Drawing.Size(23, 10)
		_ctlLabel_420.TabIndex = 574
		_ctlLabel_420.Text = "MAR"
		'
		'_ctlLabel_421
		'
		_ctlLabel_421.AutoSize = True
		_ctlLabel_421.BackColor = System.Drawing.Color.White
		_ctlLabel_421.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_421.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_421.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_421, CType(421, Short))
		_ctlLabel_421.Location = New System.Drawing.Point(435, 712)
		_ctlLabel_421.Name = "_ctlLabel_421"
		_ctlLabel_421.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_421.Size = New System.Drawing.Size(21, 10)
		_ctlLabel_421.TabIndex = 575
		_ctlLabel_421.Text = "YRS"
		'
		'_ctlLabel_422
		'
		_ctlLabel_422.AutoSize = True
		_ctlLabel_422.BackColor = System.Drawing.Color.White
		_ctlLabel_422.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_422.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_422.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_422, CType(422, Short))
		_ctlLabel_422.Location = New System.Drawing.Point(461, 712)
		_ctlLabel_422.Name = "_ctlLabel_422"
		_ctlLabel_422.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_422.Size = New System.Drawing.Size(26, 10)
		_ctlLabel_422.TabIndex = 576
		_ctlLabel_422.Text = "YEAR"
		'
		'_ctlLabel_423
		'
		_ctlLabel_423.AutoSize = True
		_ctlLabel_423.BackColor = System.Drawing.Color.White
		_ctlLabel_423.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_423.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_423.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_423, CType(423, Short))
		_ctlLabel_423.Location = New System.Drawing.Point(495, 712)
		_ctlLabel_423.Name = "_ctlLabel_423"
		_ctlLabel_423.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_423.Size = New System.Drawing.Size(118, 10)
		_ctlLabel_423.TabIndex = 577
		_ctlLabel_423.Text = "DRIVERS LICENSE NUMBER / "
		'
		'_ctlLabel_424
		'
		_ctlLabel_424.AutoSize = True
		_ctlLabel_424.BackColor = System.Drawing.Color.White
		_ctlLabel_424.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_424.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_424.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_424, CType(424, Short))
		_ctlLabel_424.Location = New System.Drawing.Point(531, 712)
		_ctlLabel_424.Name = "_ctlLabel_424"
		_ctlLabel_424.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_424.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_424.TabIndex = 578
		'
		'_ctlLabel_425
		'
		_ctlLabel_425.AutoSize = True
		_ctlLabel_425.BackColor = System.Drawing.Color.White
		_ctlLabel_425.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_425.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_425.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_425, CType(425, Short))
		_ctlLabel_425.Location = New System.Drawing.Point(566, 712)
		_ctlLabel_425.Name = "_ctlLabel_425"
		_ctlLabel_425.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_425.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_425.TabIndex = 579
		'
		'_ctlLabel_426
		'
		_ctlLabel_426.AutoSize = True
		_ctlLabel_426.BackColor = System.Drawing.Color.White
		_ctlLabel_426.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_426.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_426.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_426, CType(426, Short))
		_ctlLabel_426.Location = New System.Drawing.Point(599, 712)
		_ctlLabel_426.Name = "_ctlLabel_426"
		_ctlLabel_426.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_426.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_426.TabIndex = 580
		'
		'_ctlLabel_427
		'
		_ctlLabel_427.AutoSize = True
		_ctlLabel_427.BackColor = System.Drawing.Color.White
		_ctlLabel_427.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_427.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_427.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_427, CType(427, Short))
		_ctlLabel_427.Location = New System.Drawing.Point(612, 712)
		_ctlLabel_427.Name = "_ctlLabel_427"
		_ctlLabel_427.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_427.Size = New System.Drawing.Size(30, 10)
		_ctlLabel_427.TabIndex = 581
		_ctlLabel_427.Text = "STATE"
		'
		'_ctlLabel_428
		'
		_ctlLabel_428.AutoSize = True
		_ctlLabel_428.BackColor = System.Drawing.Color.White
		_ctlLabel_428.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_428.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_428.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_428, CType(428, Short))
		_ctlLabel_428.Location = New System.Drawing.Point(658, 712)
		_ctlLabel_428.Name = "_ctlLabel_428"
		_ctlLabel_428.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_428.Size = New System.Drawing.Size(26, 10)
		_ctlLabel_428.TabIndex = 582
		_ctlLabel_428.Text = "DATE"
		'
		'_ctlLabel_429
		'
		_ctlLabel_429.AutoSize = True
		_ctlLabel_429.BackColor = System.Drawing.Color.White
		_ctlLabel_429.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_429.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_429.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_429, CType(429, Short))
		_ctlLabel_429.Location = New System.Drawing.Point(708, 712)
		_ctlLabel_429.Name = "_ctlLabel_429"
		_ctlLabel_429.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_429.Size = New System.Drawing.Size(21, 10)
		_ctlLabel_429.TabIndex = 583
		_ctlLabel_429.Text = "USE"
		'
		'_ctlLabel_430
		'
		_ctlLabel_430.AutoSize = True
		_ctlLabel_430.BackColor = System.Drawing.Color.White
		_ctlLabel_430.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_430.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_430.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_430, CType(430, Short))
		_ctlLabel_430.Location = New System.Drawing.Point(748, 712)
		_ctlLabel_430.Name = "_ctlLabel_430"
		_ctlLabel_430.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_430.Size = New System.Drawing.Size(12, 10)
		_ctlLabel_430.TabIndex = 584
		_ctlLabel_430.Text = "%"
		'
		'_ctlLabel_431
		'
		_ctlLabel_431.AutoSize = True
		_ctlLabel_431.BackColor = System.Drawing.Color.White
		_ctlLabel_431.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_431.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_431.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_431, CType(431, Short))
		_ctlLabel_431.Location = New System.Drawing.Point(15, 720)
		_ctlLabel_431.Name = "_ctlLabel_431"
		_ctlLabel_431.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_431.Size = New System.Drawing.Size(9, 10)
		_ctlLabel_431.TabIndex = 585
		_ctlLabel_431.Text = "#"
		'
		'_ctlLabel_432
		'
		_ctlLabel_432.AutoSize = True
		_ctlLabel_432.BackColor = System.Drawing.Color.White
		_ctlLabel_432.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_432.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_432.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_432, CType(432, Short))
		_ctlLabel_432.Location = New System.Drawing.Point(100, 717)
		_ctlLabel_432.Name = "_ctlLabel_432"
		_ctlLabel_432.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_432.Size = New System.Drawing.Size(129, 10)
		_ctlLabel_432.TabIndex = 586
		_ctlLabel_432.Text = "Name( Include address , if required )"
		'
		'_ctlLabel_433
		'
		_ctlLabel_433.AutoSize = True
		_ctlLabel_433.BackColor = System.Drawing.Color.White
		_ctlLabel_433.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_433.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_433.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_433, CType(433, Short))
		_ctlLabel_433.Location = New System.Drawing.Point(125, 717)
		_ctlLabel_433.Name = "_ctlLabel_433"
		_ctlLabel_433.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_433.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_433.TabIndex = 587
		'
		'_ctlLabel_434
		'
		_ctlLabel_434.AutoSize = True
		_ctlLabel_434.BackColor = System.Drawing.Color.White
		_ctlLabel_434.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_434.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_434.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_434, CType(434, Short))
		_ctlLabel_434.Location = New System.Drawing.Point(128, 717)
		_ctlLabel_434.Name = "_ctlLabel_434"
		_ctlLabel_434.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_434.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_434.TabIndex = 588
		'
		'_ctlLabel_435
		'
		_ctlLabel_435.AutoSize = True
		_ctlLabel_435.BackColor = System.Drawing.Color.White
		_ctlLabel_435.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_435.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_435.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_435, CType(435, Short))
		_ctlLabel_435.Location = New System.Drawing.Point(156, 717)
		_ctlLabel_435.Name = "_ctlLabel_435"
		_ctlLabel_435.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_435.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_435.TabIndex = 589
		'
		'_ctlLabel_436
		'
		_ctlLabel_436.AutoSize = True
		_ctlLabel_436.BackColor = System.Drawing.Color.White
		_ctlLabel_436.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_436.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region
End Class
