Partial Class frmAccGLApp2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart13()
        Me._ctlLabel_514.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_514.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_514.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_514, CType(514, Short))
        Me._ctlLabel_514.Location = New System.Drawing.Point(73, 725)
        Me._ctlLabel_514.Name = "_ctlLabel_514"
        Me._ctlLabel_514.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_514.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_514.TabIndex = 521
        '
        '_ctlLabel_515
        '
        Me._ctlLabel_515.AutoSize = True
        Me._ctlLabel_515.BackColor = System.Drawing.Color.White
        Me._ctlLabel_515.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_515.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_515.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_515, CType(515, Short))
        Me._ctlLabel_515.Location = New System.Drawing.Point(80, 725)
        Me._ctlLabel_515.Name = "_ctlLabel_515"
        Me._ctlLabel_515.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_515.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_515.TabIndex = 522
        '
        '_ctlLabel_516
        '
        Me._ctlLabel_516.AutoSize = True
        Me._ctlLabel_516.BackColor = System.Drawing.Color.White
        Me._ctlLabel_516.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_516.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_516.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_516, CType(516, Short))
        Me._ctlLabel_516.Location = New System.Drawing.Point(122, 725)
        Me._ctlLabel_516.Name = "_ctlLabel_516"
        Me._ctlLabel_516.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_516.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_516.TabIndex = 523
        '
        '_ctlLabel_517
        '
        Me._ctlLabel_517.AutoSize = True
        Me._ctlLabel_517.BackColor = System.Drawing.Color.White
        Me._ctlLabel_517.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_517.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_517.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_517, CType(517, Short))
        Me._ctlLabel_517.Location = New System.Drawing.Point(128, 725)
        Me._ctlLabel_517.Name = "_ctlLabel_517"
        Me._ctlLabel_517.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_517.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_517.TabIndex = 524
        '
        '_ctlLabel_518
        '
        Me._ctlLabel_518.AutoSize = True
        Me._ctlLabel_518.BackColor = System.Drawing.Color.White
        Me._ctlLabel_518.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_518.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_518.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_518, CType(518, Short))
        Me._ctlLabel_518.Location = New System.Drawing.Point(176, 725)
        Me._ctlLabel_518.Name = "_ctlLabel_518"
        Me._ctlLabel_518.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_518.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_518.TabIndex = 525
        '
        '_ctlLabel_519
        '
        Me._ctlLabel_519.AutoSize = True
        Me._ctlLabel_519.BackColor = System.Drawing.Color.White
        Me._ctlLabel_519.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_519.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_519.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_519, CType(519, Short))
        Me._ctlLabel_519.Location = New System.Drawing.Point(182, 725)
        Me._ctlLabel_519.Name = "_ctlLabel_519"
        Me._ctlLabel_519.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_519.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_519.TabIndex = 526
        '
        '_ctlLabel_520
        '
        Me._ctlLabel_520.AutoSize = True
        Me._ctlLabel_520.BackColor = System.Drawing.Color.White
        Me._ctlLabel_520.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_520.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_520.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_520, CType(520, Short))
        Me._ctlLabel_520.Location = New System.Drawing.Point(248, 725)
        Me._ctlLabel_520.Name = "_ctlLabel_520"
        Me._ctlLabel_520.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_520.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_520.TabIndex = 527
        '
        '_ctlLabel_521
        '
        Me._ctlLabel_521.AutoSize = True
        Me._ctlLabel_521.BackColor = System.Drawing.Color.White
        Me._ctlLabel_521.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_521.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_521.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_521, CType(521, Short))
        Me._ctlLabel_521.Location = New System.Drawing.Point(255, 725)
        Me._ctlLabel_521.Name = "_ctlLabel_521"
        Me._ctlLabel_521.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_521.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_521.TabIndex = 528
        '
        '_ctlLabel_522
        '
        Me._ctlLabel_522.AutoSize = True
        Me._ctlLabel_522.BackColor = System.Drawing.Color.White
        Me._ctlLabel_522.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_522.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_522.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_522, CType(522, Short))
        Me._ctlLabel_522.Location = New System.Drawing.Point(302, 725)
        Me._ctlLabel_522.Name = "_ctlLabel_522"
        Me._ctlLabel_522.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_522.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_522.TabIndex = 529
        '
        '_ctlLabel_523
        '
        Me._ctlLabel_523.AutoSize = True
        Me._ctlLabel_523.BackColor = System.Drawing.Color.White
        Me._ctlLabel_523.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_523.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_523.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_523, CType(523, Short))
        Me._ctlLabel_523.Location = New System.Drawing.Point(395, 732)
        Me._ctlLabel_523.Name = "_ctlLabel_523"
        Me._ctlLabel_523.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_523.Size = New System.Drawing.Size(318, 12)
        Me._ctlLabel_523.TabIndex = 530
        Me._ctlLabel_523.Text = "15 . DO YOU LEASE EMPLOYEES TO OR FROM OTHER EMPLOYERS ?"
        '
        '_ctlLabel_524
        '
        Me._ctlLabel_524.AutoSize = True
        Me._ctlLabel_524.BackColor = System.Drawing.Color.White
        Me._ctlLabel_524.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_524.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_524.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_524, CType(524, Short))
        Me._ctlLabel_524.Location = New System.Drawing.Point(407, 732)
        Me._ctlLabel_524.Name = "_ctlLabel_524"
        Me._ctlLabel_524.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_524.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_524.TabIndex = 531
        '
        '_ctlLabel_525
        '
        Me._ctlLabel_525.AutoSize = True
        Me._ctlLabel_525.BackColor = System.Drawing.Color.White
        Me._ctlLabel_525.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_525.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_525.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_525, CType(525, Short))
        Me._ctlLabel_525.Location = New System.Drawing.Point(413, 732)
        Me._ctlLabel_525.Name = "_ctlLabel_525"
        Me._ctlLabel_525.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_525.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_525.TabIndex = 532
        '
        '_ctlLabel_526
        '
        Me._ctlLabel_526.AutoSize = True
        Me._ctlLabel_526.BackColor = System.Drawing.Color.White
        Me._ctlLabel_526.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_526.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_526.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_526, CType(526, Short))
        Me._ctlLabel_526.Location = New System.Drawing.Point(431, 732)
        Me._ctlLabel_526.Name = "_ctlLabel_526"
        Me._ctlLabel_526.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_526.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_526.TabIndex = 533
        '
        '_ctlLabel_527
        '
        Me._ctlLabel_527.AutoSize = True
        Me._ctlLabel_527.BackColor = System.Drawing.Color.White
        Me._ctlLabel_527.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_527.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_527.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_527, CType(527, Short))
        Me._ctlLabel_527.Location = New System.Drawing.Point(455, 732)
        Me._ctlLabel_527.Name = "_ctlLabel_527"
        Me._ctlLabel_527.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_527.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_527.TabIndex = 534
        '
        '_ctlLabel_528
        '
        Me._ctlLabel_528.AutoSize = True
        Me._ctlLabel_528.BackColor = System.Drawing.Color.White
        Me._ctlLabel_528.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_528.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_528.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_528, CType(528, Short))
        Me._ctlLabel_528.Location = New System.Drawing.Point(487, 732)
        Me._ctlLabel_528.Name = "_ctlLabel_528"
        Me._ctlLabel_528.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_528.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_528.TabIndex = 535
        '
        '_ctlLabel_529
        '
        Me._ctlLabel_529.AutoSize = True
        Me._ctlLabel_529.BackColor = System.Drawing.Color.White
        Me._ctlLabel_529.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_529.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_529.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_529, CType(529, Short))
        Me._ctlLabel_529.Location = New System.Drawing.Point(547, 732)
        Me._ctlLabel_529.Name = "_ctlLabel_529"
        Me._ctlLabel_529.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_529.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_529.TabIndex = 536
        '
        '_ctlLabel_530
        '
        Me._ctlLabel_530.AutoSize = True
        Me._ctlLabel_530.BackColor = System.Drawing.Color.White
        Me._ctlLabel_530.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_530.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_530.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_530, CType(530, Short))
        Me._ctlLabel_530.Location = New System.Drawing.Point(563, 732)
        Me._ctlLabel_530.Name = "_ctlLabel_530"
        Me._ctlLabel_530.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_530.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_530.TabIndex = 537
        '
        '_ctlLabel_531
        '
        Me._ctlLabel_531.AutoSize = True
        Me._ctlLabel_531.BackColor = System.Drawing.Color.White
        Me._ctlLabel_531.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_531.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_531.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_531, CType(531, Short))
        Me._ctlLabel_531.Location = New System.Drawing.Point(580, 732)
        Me._ctlLabel_531.Name = "_ctlLabel_531"
        Me._ctlLabel_531.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_531.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_531.TabIndex = 538
        '
        '_ctlLabel_532
        '
        Me._ctlLabel_532.AutoSize = True
        Me._ctlLabel_532.BackColor = System.Drawing.Color.White
        Me._ctlLabel_532.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_532.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_532.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_532, CType(532, Short))
        Me._ctlLabel_532.Location = New System.Drawing.Point(611, 732)
        Me._ctlLabel_532.Name = "_ctlLabel_532"
        Me._ctlLabel_532.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_532.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_532.TabIndex = 539
        '
        '_ctlLabel_533
        '
        Me._ctlLabel_533.AutoSize = True
        Me._ctlLabel_533.BackColor = System.Drawing.Color.White
        Me._ctlLabel_533.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_533.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_533.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_533, CType(533, Short))
        Me._ctlLabel_533.Location = New System.Drawing.Point(646, 732)
        Me._ctlLabel_533.Name = "_ctlLabel_533"
        Me._ctlLabel_533.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_533.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_533.TabIndex = 540
        '
        '_ctlLabel_534
        '
        Me._ctlLabel_534.AutoSize = True
        Me._ctlLabel_534.BackColor = System.Drawing.Color.White
        Me._ctlLabel_534.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_534.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_534.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_534, CType(534, Short))
        Me._ctlLabel_534.Location = New System.Drawing.Point(702, 732)
        Me._ctlLabel_534.Name = "_ctlLabel_534"
        Me._ctlLabel_534.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_534.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_534.TabIndex = 541
        '
        '_ctlLabel_535
        '
        Me._ctlLabel_535.AutoSize = True
        Me._ctlLabel_535.BackColor = System.Drawing.Color.White
        Me._ctlLabel_535.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_535.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_535.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_535, CType(535, Short))
        Me._ctlLabel_535.Location = New System.Drawing.Point(22, 737)
        Me._ctlLabel_535.Name = "_ctlLabel_535"
        Me._ctlLabel_535.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_535.Size = New System.Drawing.Size(290, 12)
        Me._ctlLabel_535.TabIndex = 542
        Me._ctlLabel_535.Text = "DISPOSING , OR TRANSPORTING OF HAZARDOUS MATERIAL ?"
        '
        '_ctlLabel_536
        '
        Me._ctlLabel_536.AutoSize = True
        Me._ctlLabel_536.BackColor = System.Drawing.Color.White
        Me._ctlLabel_536.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_536.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_536.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_536, CType(536, Short))
        Me._ctlLabel_536.Location = New System.Drawing.Point(73, 737)
        Me._ctlLabel_536.Name = "_ctlLabel_536"
        Me._ctlLabel_536.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_536.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_536.TabIndex = 543
        '
        '_ctlLabel_537
        '
        Me._ctlLabel_537.AutoSize = True
        Me._ctlLabel_537.BackColor = System.Drawing.Color.White
        Me._ctlLabel_537.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_537.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_537.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_537, CType(537, Short))
        Me._ctlLabel_537.Location = New System.Drawing.Point(79, 737)
        Me._ctlLabel_537.Name = "_ctlLabel_537"
        Me._ctlLabel_537.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_537.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_537.TabIndex = 544
        '
        '_ctlLabel_538
        '
        Me._ctlLabel_538.AutoSize = True
        Me._ctlLabel_538.BackColor = System.Drawing.Color.White
        Me._ctlLabel_538.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_538.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_538.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_538, CType(538, Short))
        Me._ctlLabel_538.Location = New System.Drawing.Point(96, 737)
        Me._ctlLabel_538.Name = "_ctlLabel_538"
        Me._ctlLabel_538.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_538.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_538.TabIndex = 545
        '
        '_ctlLabel_539
        '
        Me._ctlLabel_539.AutoSize = True
        Me._ctlLabel_539.BackColor = System.Drawing.Color.White
        Me._ctlLabel_539.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_539.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_539.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_539, CType(539, Short))
        Me._ctlLabel_539.Location = New System.Drawing.Point(174, 737)
        Me._ctlLabel_539.Name = "_ctlLabel_539"
        Me._ctlLabel_539.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_539.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_539.TabIndex = 546
        '
        '_ctlLabel_540
        '
        Me._ctlLabel_540.AutoSize = True
        Me._ctlLabel_540.BackColor = System.Drawing.Color.White
        Me._ctlLabel_540.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_540.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_540.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_540, CType(540, Short))
        Me._ctlLabel_540.Location = New System.Drawing.Point(190, 737)
        Me._ctlLabel_540.Name = "_ctlLabel_540"
        Me._ctlLabel_540.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_540.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_540.TabIndex = 547
        '
        '_ctlLabel_541
        '
        Me._ctlLabel_541.AutoSize = True
        Me._ctlLabel_541.BackColor = System.Drawing.Color.White
        Me._ctlLabel_541.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_541.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_541.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_541, CType(541, Short))
        Me._ctlLabel_541.Location = New System.Drawing.Point(253, 737)
        Me._ctlLabel_541.Name = "_ctlLabel_541"
        Me._ctlLabel_541.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_541.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_541.TabIndex = 548
        '
        '_ctlLabel_542
        '
        Me._ctlLabel_542.AutoSize = True
        Me._ctlLabel_542.BackColor = System.Drawing.Color.White
        Me._ctlLabel_542.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_542.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_542.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_542, CType(542, Short))
        Me._ctlLabel_542.Location = New System.Drawing.Point(301, 737)
        Me._ctlLabel_542.Name = "_ctlLabel_542"
        Me._ctlLabel_542.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_542.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_542.TabIndex = 549
        '
        '_ctlLabel_543
        '
        Me._ctlLabel_543.AutoSize = True
        Me._ctlLabel_543.BackColor = System.Drawing.Color.White
        Me._ctlLabel_543.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_543.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_543.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_543, CType(543, Short))
        Me._ctlLabel_543.Location = New System.Drawing.Point(22, 748)
        Me._ctlLabel_543.Name = "_ctlLabel_543"
        Me._ctlLabel_543.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_543.Size = New System.Drawing.Size(188, 12)
        Me._ctlLabel_543.TabIndex = 550
        Me._ctlLabel_543.Text = "( e . g . landfills , wastes , fuel tanks , etc )"
        '
        '_ctlLabel_544
        '
        Me._ctlLabel_544.AutoSize = True
        Me._ctlLabel_544.BackColor = System.Drawing.Color.White
        Me._ctlLabel_544.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_544.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_544.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_544, CType(544, Short))
        Me._ctlLabel_544.Location = New System.Drawing.Point(25, 748)
        Me._ctlLabel_544.Name = "_ctlLabel_544"
        Me._ctlLabel_544.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_544.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_544.TabIndex = 551
        '
        '_ctlLabel_545
        '
        Me._ctlLabel_545.AutoSize = True
        Me._ctlLabel_545.BackColor = System.Drawing.Color.White
        Me._ctlLabel_545.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_545.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_545.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_545, CType(545, Short))
        Me._ctlLabel_545.Location = New System.Drawing.Point(30, 748)
        Me._ctlLabel_545.Name = "_ctlLabel_545"
        Me._ctlLabel_545.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_545.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_545.TabIndex = 552
        '
        '_ctlLabel_546
        '
        Me._ctlLabel_546.AutoSize = True
        Me._ctlLabel_546.BackColor = System.Drawing.Color.White
        Me._ctlLabel_546.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_546.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_546.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_546, CType(546, Short))
        Me._ctlLabel_546.Location = New System.Drawing.Point(33, 748)
        Me._ctlLabel_546.Name = "_ctlLabel_546"
        Me._ctlLabel_546.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_546.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_546.TabIndex = 553
        '
        '_ctlLabel_547
        '
        Me._ctlLabel_547.AutoSize = True
        Me._ctlLabel_547.BackColor = System.Drawing.Color.White
        Me._ctlLabel_547.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_547.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_547.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_547, CType(547, Short))
        Me._ctlLabel_547.Location = New System.Drawing.Point(39, 748)
        Me._ctlLabel_547.Name = "_ctlLabel_547"
        Me._ctlLabel_547.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_547.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_547.TabIndex = 554
        '
        '_ctlLabel_548
        '
        Me._ctlLabel_548.AutoSize = True
        Me._ctlLabel_548.BackColor = System.Drawing.Color.White
        Me._ctlLabel_548.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_548.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_548.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_548, CType(548, Short))
        Me._ctlLabel_548.Location = New System.Drawing.Point(45, 748)
        Me._ctlLabel_548.Name = "_ctlLabel_548"
        Me._ctlLabel_548.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_548.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_548.TabIndex = 555
        '
        '_ctlLabel_549
        '
        Me._ctlLabel_549.AutoSize = True
        Me._ctlLabel_549.BackColor = System.Drawing.Color.White
        Me._ctlLabel_549.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_549.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_549.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_549, CType(549, Short))
        Me._ctlLabel_549.Location = New System.Drawing.Point(78, 748)
        Me._ctlLabel_549.Name = "_ctlLabel_549"
        Me._ctlLabel_549.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_549.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_549.TabIndex = 556
        '
        '_ctlLabel_550
        '
        Me._ctlLabel_550.AutoSize = True
        Me._ctlLabel_550.BackColor = System.Drawing.Color.White
        Me._ctlLabel_550.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_550.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_550.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_550, CType(550, Short))
        Me._ctlLabel_550.Location = New System.Drawing.Point(85, 748)
        Me._ctlLabel_550.Name = "_ctlLabel_550"
        Me._ctlLabel_550.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_550.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_550.TabIndex = 557
        '
        '_ctlLabel_551
        '
        Me._ctlLabel_551.AutoSize = True
        Me._ctlLabel_551.BackColor = System.Drawing.Color.White
        Me._ctlLabel_551.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_551.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_551.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_551, CType(551, Short))
        Me._ctlLabel_551.Location = New System.Drawing.Point(116, 748)
        Me._ctlLabel_551.Name = "_ctlLabel_551"
        Me._ctlLabel_551.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_551.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_551.TabIndex = 558
        '
        '_ctlLabel_552
        '
        Me._ctlLabel_552.AutoSize = True
        Me._ctlLabel_552.BackColor = System.Drawing.Color.White
        Me._ctlLabel_552.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_552.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_552.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_552, CType(552, Short))
        Me._ctlLabel_552.Location = New System.Drawing.Point(123, 748)
        Me._ctlLabel_552.Name = "_ctlLabel_552"
        Me._ctlLabel_552.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_552.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_552.TabIndex = 559
        '
        '_ctlLabel_553
        '
        Me._ctlLabel_553.AutoSize = True
        Me._ctlLabel_553.BackColor = System.Drawing.Color.White
        Me._ctlLabel_553.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_553.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_553.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_553, CType(553, Short))
        Me._ctlLabel_553.Location = New System.Drawing.Point(142, 748)
        Me._ctlLabel_553.Name = "_ctlLabel_553"
        Me._ctlLabel_553.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_553.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_553.TabIndex = 560
        '
        '_ctlLabel_554
        '
        Me._ctlLabel_554.AutoSize = True
        Me._ctlLabel_554.BackColor = System.Drawing.Color.White
        Me._ctlLabel_554.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_554.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_554.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_554, CType(554, Short))
        Me._ctlLabel_554.Location = New System.Drawing.Point(166, 748)
        Me._ctlLabel_554.Name = "_ctlLabel_554"
        Me._ctlLabel_554.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_554.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_554.TabIndex = 561
        '
        '_ctlLabel_555
        '
        Me._ctlLabel_555.AutoSize = True
        Me._ctlLabel_555.BackColor = System.Drawing.Color.White
        Me._ctlLabel_555.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_555.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_555.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_555, CType(555, Short))
        Me._ctlLabel_555.Location = New System.Drawing.Point(173, 748)
        Me._ctlLabel_555.Name = "_ctlLabel_555"
        Me._ctlLabel_555.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_555.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_555.TabIndex = 562
        '
        '_ctlLabel_556
        '
        Me._ctlLabel_556.AutoSize = True
        Me._ctlLabel_556.BackColor = System.Drawing.Color.White
        Me._ctlLabel_556.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_556.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_556.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_556, CType(556, Short))
        Me._ctlLabel_556.Location = New System.Drawing.Point(186, 748)
        Me._ctlLabel_556.Name = "_ctlLabel_556"
        Me._ctlLabel_556.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_556.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_556.TabIndex = 563
        '
        '_ctlLabel_557
        '
        Me._ctlLabel_557.AutoSize = True
        Me._ctlLabel_557.BackColor = System.Drawing.Color.White
        Me._ctlLabel_557.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_557.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_557.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_557, CType(557, Short))
        Me._ctlLabel_557.Location = New System.Drawing.Point(395, 750)
        Me._ctlLabel_557.Name = "_ctlLabel_557"
        Me._ctlLabel_557.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_557.Size = New System.Drawing.Size(316, 12)
        Me._ctlLabel_557.TabIndex = 564
        Me._ctlLabel_557.Text = "16 . IS THERE A LABOR INTERCHANGE WITH ANY OTHER BUSINESS"
        '
        '_ctlLabel_558
        '
        Me._ctlLabel_558.AutoSize = True
        Me._ctlLabel_558.BackColor = System.Drawing.Color.White
        Me._ctlLabel_558.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_558.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_558.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_558, CType(558, Short))
        Me._ctlLabel_558.Location = New System.Drawing.Point(407, 750)
        Me._ctlLabel_558.Name = "_ctlLabel_558"
        Me._ctlLabel_558.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_558.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_558.TabIndex = 565
        '
        '_ctlLabel_559
        '
        Me._ctlLabel_559.AutoSize = True
        Me._ctlLabel_559.BackColor = System.Drawing.Color.White
        Me._ctlLabel_559.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_559.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_559.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_559, CType(559, Short))
        Me._ctlLabel_559.Location = New System.Drawing.Point(413, 750)
        Me._ctlLabel_559.Name = "_ctlLabel_559"
        Me._ctlLabel_559.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_559.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_559.TabIndex = 566
        '
        '_ctlLabel_560
        '
        Me._ctlLabel_560.AutoSize = True
        Me._ctlLabel_560.BackColor = System.Drawing.Color.White
        Me._ctlLabel_560.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_560.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_560.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_560, CType(560, Short))
        Me._ctlLabel_560.Location = New System.Drawing.Point(425, 750)
        Me._ctlLabel_560.Name = "_ctlLabel_560"
        Me._ctlLabel_560.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_560.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_560.TabIndex = 567
        '
        '_ctlLabel_561
        '
        Me._ctlLabel_561.AutoSize = True
        Me._ctlLabel_561.BackColor = System.Drawing.Color.White
        Me._ctlLabel_561.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_561.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_561.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_561, CType(561, Short))
        Me._ctlLabel_561.Location = New System.Drawing.Point(458, 750)
        Me._ctlLabel_561.Name = "_ctlLabel_561"
        Me._ctlLabel_561.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_561.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_561.TabIndex = 568
        '
        '_ctlLabel_562
        '
        Me._ctlLabel_562.AutoSize = True
        Me._ctlLabel_562.BackColor = System.Drawing.Color.White
        Me._ctlLabel_562.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_562.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_562.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_562, CType(562, Short))
        Me._ctlLabel_562.Location = New System.Drawing.Point(468, 750)
        Me._ctlLabel_562.Name = "_ctlLabel_562"
        Me._ctlLabel_562.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_562.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_562.TabIndex = 569
        '
        '_ctlLabel_563
        '
        Me._ctlLabel_563.AutoSize = True
        Me._ctlLabel_563.BackColor = System.Drawing.Color.White
        Me._ctlLabel_563.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_563.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_563.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_563, CType(563, Short))
        Me._ctlLabel_563.Location = New System.Drawing.Point(503, 750)
        Me._ctlLabel_563.Name = "_ctlLabel_563"
        Me._ctlLabel_563.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_563.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_563.TabIndex = 570
        '
        '_ctlLabel_564
        '
        Me._ctlLabel_564.AutoSize = True
        Me._ctlLabel_564.BackColor = System.Drawing.Color.White
        Me._ctlLabel_564.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_564.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_564.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_564, CType(564, Short))
        Me._ctlLabel_564.Location = New System.Drawing.Point(574, 750)
        Me._ctlLabel_564.Name = "_ctlLabel_564"
        Me._ctlLabel_564.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_564.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_564.TabIndex = 571
        '
        '_ctlLabel_565
        '
        Me._ctlLabel_565.AutoSize = True
        Me._ctlLabel_565.BackColor = System.Drawing.Color.White
        Me._ctlLabel_565.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_565.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_565.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_565, CType(565, Short))
        Me._ctlLabel_565.Location = New System.Drawing.Point(603, 750)
        Me._ctlLabel_565.Name = "_ctlLabel_565"
        Me._ctlLabel_565.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_565.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_565.TabIndex = 572
        '
        '_ctlLabel_566
        '
        Me._ctlLabel_566.AutoSize = True
        Me._ctlLabel_566.BackColor = System.Drawing.Color.White
        Me._ctlLabel_566.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_566.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_566.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_566, CType(566, Short))
        Me._ctlLabel_566.Location = New System.Drawing.Point(627, 750)
        Me._ctlLabel_566.Name = "_ctlLabel_566"
        Me._ctlLabel_566.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_566.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_566.TabIndex = 573
        '
        '_ctlLabel_567
        '
        Me._ctlLabel_567.AutoSize = True
        Me._ctlLabel_567.BackColor = System.Drawing.Color.White
        Me._ctlLabel_567.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_567.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_567.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_567, CType(567, Short))
        Me._ctlLabel_567.Location = New System.Drawing.Point(662, 750)
        Me._ctlLabel_567.Name = "_ctlLabel_567"
        Me._ctlLabel_567.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_567.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_567.TabIndex = 574
        '
        '_ctlLabel_568
        '
        Me._ctlLabel_568.AutoSize = True
        Me._ctlLabel_568.BackColor = System.Drawing.Color.White
        Me._ctlLabel_568.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_568.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_568.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_568, CType(568, Short))
        Me._ctlLabel_568.Location = New System.Drawing.Point(411, 761)
        Me._ctlLabel_568.Name = "_ctlLabel_568"
        Me._ctlLabel_568.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_568.Size = New System.Drawing.Size(96, 12)
        Me._ctlLabel_568.TabIndex = 575
        Me._ctlLabel_568.Text = "OR SUBSIDIARIES ?"
        '
        '_ctlLabel_569
        '
        Me._ctlLabel_569.AutoSize = True
        Me._ctlLabel_569.BackColor = System.Drawing.Color.White
        Me._ctlLabel_569.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_569.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_569.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_569, CType(569, Short))
        Me._ctlLabel_569.Location = New System.Drawing.Point(427, 761)
        Me._ctlLabel_569.Name = "_ctlLabel_569"
        Me._ctlLabel_569.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_569.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_569.TabIndex = 576
        '
        '_ctlLabel_570
        '
        Me._ctlLabel_570.AutoSize = True
        Me._ctlLabel_570.BackColor = System.Drawing.Color.White
        Me._ctlLabel_570.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_570.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_570.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_570, CType(570, Short))
        Me._ctlLabel_570.Location = New System.Drawing.Point(492, 761)
        Me._ctlLabel_570.Name = "_ctlLabel_570"
        Me._ctlLabel_570.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_570.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_570.TabIndex = 577
        '
        '_ctlLabel_571
        '
        Me._ctlLabel_571.AutoSize = True
        Me._ctlLabel_571.BackColor = System.Drawing.Color.White
        Me._ctlLabel_571.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_571.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_571.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_571, CType(571, Short))
        Me._ctlLabel_571.Location = New System.Drawing.Point(11, 766)
        Me._ctlLabel_571.Name = "_ctlLabel_571"
        Me._ctlLabel_571.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_571.Size = New System.Drawing.Size(300, 12)
        Me._ctlLabel_571.TabIndex = 578
        Me._ctlLabel_571.Text = "4 . ANY OPERATIONS SOLD , ACQUIRED , OR DISCONTINUED IN"
        '
        '_ctlLabel_572
        '
        Me._ctlLabel_572.AutoSize = True
        Me._ctlLabel_572.BackColor = System.Drawing.Color.White
        Me._ctlLabel_572.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_572.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_572.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_572, CType(572, Short))
        Me._ctlLabel_572.Location = New System.Drawing.Point(17, 766)
        Me._ctlLabel_572.Name = "_ctlLabel_572"
        Me._ctlLabel_572.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_572.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_572.TabIndex = 579
        '
        '_ctlLabel_573
        '
        Me._ctlLabel_573.AutoSize = True
        Me._ctlLabel_573.BackColor = System.Drawing.Color.White
        Me._ctlLabel_573.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_573.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_573.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_573, CType(573, Short))
        Me._ctlLabel_573.Location = New System.Drawing.Point(23, 766)
        Me._ctlLabel_573.Name = "_ctlLabel_573"
        Me._ctlLabel_573.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_573.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_573.TabIndex = 580
        '
        '_ctlLabel_574
        '
        Me._ctlLabel_574.AutoSize = True
        Me._ctlLabel_574.BackColor = System.Drawing.Color.White
        Me._ctlLabel_574.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_574.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_574.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_574, CType(574, Short))
        Me._ctlLabel_574.Location = New System.Drawing.Point(47, 766)
        Me._ctlLabel_574.Name = "_ctlLabel_574"
        Me._ctlLabel_574.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_574.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_574.TabIndex = 581
        '
        '_ctlLabel_575
        '
        Me._ctlLabel_575.AutoSize = True
        Me._ctlLabel_575.BackColor = System.Drawing.Color.White
        Me._ctlLabel_575.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_575.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_575.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_575, CType(575, Short))
        Me._ctlLabel_575.Location = New System.Drawing.Point(111, 766)
        Me._ctlLabel_575.Name = "_ctlLabel_575"
        Me._ctlLabel_575.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_575.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_575.TabIndex = 582
        '
        '_ctlLabel_576
        '
        Me._ctlLabel_576.AutoSize = True
        Me._ctlLabel_576.BackColor = System.Drawing.Color.White
        Me._ctlLabel_576.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_576.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_576.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_576, CType(576, Short))
        Me._ctlLabel_576.Location = New System.Drawing.Point(137, 766)
        Me._ctlLabel_576.Name = "_ctlLabel_576"
        Me._ctlLabel_576.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_576.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_576.TabIndex = 583
        '
        '_ctlLabel_577
        '
        Me._ctlLabel_577.AutoSize = True
        Me._ctlLabel_577.BackColor = System.Drawing.Color.White
        Me._ctlLabel_577.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_577.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_577.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_577, CType(577, Short))
        Me._ctlLabel_577.Location = New System.Drawing.Point(143, 766)
        Me._ctlLabel_577.Name = "_ctlLabel_577"
        Me._ctlLabel_577.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_577.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_577.TabIndex = 584
        '
        '_ctlLabel_578
        '
        Me._ctlLabel_578.AutoSize = True
        Me._ctlLabel_578.BackColor = System.Drawing.Color.White
        Me._ctlLabel_578.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_578.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_578.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_578, CType(578, Short))
        Me._ctlLabel_578.Location = New System.Drawing.Point(193, 766)
        Me._ctlLabel_578.Name = "_ctlLabel_578"
        Me._ctlLabel_578.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_578.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_578.TabIndex = 585
        '
        '_ctlLabel_579
        '
        Me._ctlLabel_579.AutoSize = True
        Me._ctlLabel_579.BackColor = System.Drawing.Color.White
        Me._ctlLabel_579.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_579.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_579.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_579, CType(579, Short))
        Me._ctlLabel_579.Location = New System.Drawing.Point(199, 766)
        Me._ctlLabel_579.Name = "_ctlLabel_579"
        Me._ctlLabel_579.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_579.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_579.TabIndex = 586
        '
        '_ctlLabel_580
        '
        Me._ctlLabel_580.AutoSize = True
        Me._ctlLabel_580.BackColor = System.Drawing.Color.White
        Me._ctlLabel_580.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_580.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_580.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_580, CType(580, Short))
        Me._ctlLabel_580.Location = New System.Drawing.Point(216, 766)
        Me._ctlLabel_580.Name = "_ctlLabel_580"
        Me._ctlLabel_580.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_580.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_580.TabIndex = 587
        '
        '_ctlLabel_581
        '
        Me._ctlLabel_581.AutoSize = True
        Me._ctlLabel_581.BackColor = System.Drawing.Color.White
        Me._ctlLabel_581.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_581.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_581.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_581, CType(581, Short))
        Me._ctlLabel_581.Location = New System.Drawing.Point(291, 766)
        Me._ctlLabel_581.Name = "_ctlLabel_581"
        Me._ctlLabel_581.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_581.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_581.TabIndex = 588
        '
        '_ctlLabel_582
        '
        Me._ctlLabel_582.AutoSize = True
        Me._ctlLabel_582.BackColor = System.Drawing.Color.White
        Me._ctlLabel_582.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_582.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_582.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_582, CType(582, Short))
        Me._ctlLabel_582.Location = New System.Drawing.Point(22, 776)
        Me._ctlLabel_582.Name = "_ctlLabel_582"
        Me._ctlLabel_582.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_582.Size = New System.Drawing.Size(78, 12)
        Me._ctlLabel_582.TabIndex = 589
        Me._ctlLabel_582.Text = "LAST 5 YEARS ?"
        '
        '_ctlLabel_583
        '
        Me._ctlLabel_583.AutoSize = True
        Me._ctlLabel_583.BackColor = System.Drawing.Color.White
        Me._ctlLabel_583.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_583.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_583.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_583, CType(583, Short))
        Me._ctlLabel_583.Location = New System.Drawing.Point(49, 776)
        Me._ctlLabel_583.Name = "_ctlLabel_583"
        Me._ctlLabel_583.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_583.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_583.TabIndex = 590
        '
        '_ctlLabel_584
        '
        Me._ctlLabel_584.AutoSize = True
        Me._ctlLabel_584.BackColor = System.Drawing.Color.White
        Me._ctlLabel_584.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_584.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_584.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_584, CType(584, Short))
        Me._ctlLabel_584.Location = New System.Drawing.Point(58, 776)
        Me._ctlLabel_584.Name = "_ctlLabel_584"
        Me._ctlLabel_584.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_584.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_584.TabIndex = 591
        '
        '_ctlLabel_585
        '
        Me._ctlLabel_585.AutoSize = True
        Me._ctlLabel_585.BackColor = System.Drawing.Color.White
        Me._ctlLabel_585.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_585.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_585.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_585, CType(585, Short))
        Me._ctlLabel_585.Location = New System.Drawing.Point(90, 776)
        Me._ctlLabel_585.Name = "_ctlLabel_585"
        Me._ctlLabel_585.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_585.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_585.TabIndex = 592
        '
        '_ctlLabel_586
        '
        Me._ctlLabel_586.AutoSize = True
        Me._ctlLabel_586.BackColor = System.Drawing.Color.White
        Me._ctlLabel_586.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_586.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_586.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_586, CType(586, Short))
        Me._ctlLabel_586.Location = New System.Drawing.Point(395, 780)
        Me._ctlLabel_586.Name = "_ctlLabel_586"
        Me._ctlLabel_586.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_586.Size = New System.Drawing.Size(292, 12)
        Me._ctlLabel_586.TabIndex = 593
        Me._ctlLabel_586.Text = "17 . ARE DAY CARE FACILITIES OPERATED OR CONTROLLED ?"
        '
        '_ctlLabel_587
        '
        Me._ctlLabel_587.AutoSize = True
        Me._ctlLabel_587.BackColor = System.Drawing.Color.White
        Me._ctlLabel_587.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_587.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_587.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_587, CType(587, Short))
        Me._ctlLabel_587.Location = New System.Drawing.Point(407, 780)
        Me._ctlLabel_587.Name = "_ctlLabel_587"
        Me._ctlLabel_587.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_587.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_587.TabIndex = 594
        '
        '_ctlLabel_588
        '
        Me._ctlLabel_588.AutoSize = True
        Me._ctlLabel_588.BackColor = System.Drawing.Color.White
        Me._ctlLabel_588.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_588.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_588.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_588, CType(588, Short))
        Me._ctlLabel_588.Location = New System.Drawing.Point(413, 780)
        Me._ctlLabel_588.Name = "_ctlLabel_588"
        Me._ctlLabel_588.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_588.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_588.TabIndex = 595
        '
        '_ctlLabel_589
        '
        Me._ctlLabel_589.AutoSize = True
        Me._ctlLabel_589.BackColor = System.Drawing.Color.White
        Me._ctlLabel_589.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region 
End Class
