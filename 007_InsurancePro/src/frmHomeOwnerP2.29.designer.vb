Partial Class frmHomeOwnerP2
    Inherits InsurancePro.frmLegacyACORDForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me._ctlLabel_519.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_519.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_519, CType(519, Short))
        Me._ctlLabel_519.Location = New System.Drawing.Point(287, 294)
        Me._ctlLabel_519.Name = "_ctlLabel_519"
        Me._ctlLabel_519.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_519.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_519.TabIndex = 458
        '_ctlLabel_520
        Me._ctlLabel_520.AutoSize = True
        Me._ctlLabel_520.BackColor = System.Drawing.Color.White
        Me._ctlLabel_520.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_520.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_520.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_520, CType(520, Short))
        Me._ctlLabel_520.Location = New System.Drawing.Point(332, 294)
        Me._ctlLabel_520.Name = "_ctlLabel_520"
        Me._ctlLabel_520.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_520.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_520.TabIndex = 459
        '_ctlLabel_521
        Me._ctlLabel_521.AutoSize = True
        Me._ctlLabel_521.BackColor = System.Drawing.Color.White
        Me._ctlLabel_521.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_521.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_521.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_521, CType(521, Short))
        Me._ctlLabel_521.Location = New System.Drawing.Point(337, 294)
        Me._ctlLabel_521.Name = "_ctlLabel_521"
        Me._ctlLabel_521.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_521.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_521.TabIndex = 460
        '_ctlLabel_522
        Me._ctlLabel_522.AutoSize = True
        Me._ctlLabel_522.BackColor = System.Drawing.Color.White
        Me._ctlLabel_522.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_522.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_522.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_522, CType(522, Short))
        Me._ctlLabel_522.Location = New System.Drawing.Point(624, 295)
        Me._ctlLabel_522.Name = "_ctlLabel_522"
        Me._ctlLabel_522.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_522.Size = New System.Drawing.Size(59, 10)
        Me._ctlLabel_522.TabIndex = 461
        Me._ctlLabel_522.Text = "APPLICANT ' S"
        '_ctlLabel_523
        Me._ctlLabel_523.AutoSize = True
        Me._ctlLabel_523.BackColor = System.Drawing.Color.White
        Me._ctlLabel_523.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_523.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_523.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_523, CType(523, Short))
        Me._ctlLabel_523.Location = New System.Drawing.Point(667, 294)
        Me._ctlLabel_523.Name = "_ctlLabel_523"
        Me._ctlLabel_523.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_523.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_523.TabIndex = 462
        '_ctlLabel_524
        Me._ctlLabel_524.AutoSize = True
        Me._ctlLabel_524.BackColor = System.Drawing.Color.White
        Me._ctlLabel_524.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_524.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_524.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_524, CType(524, Short))
        Me._ctlLabel_524.Location = New System.Drawing.Point(669, 294)
        Me._ctlLabel_524.Name = "_ctlLabel_524"
        Me._ctlLabel_524.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_524.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_524.TabIndex = 463
        '_ctlLabel_525
        Me._ctlLabel_525.AutoSize = True
        Me._ctlLabel_525.BackColor = System.Drawing.Color.White
        Me._ctlLabel_525.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_525.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_525.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_525, CType(525, Short))
        Me._ctlLabel_525.Location = New System.Drawing.Point(125, 303)
        Me._ctlLabel_525.Name = "_ctlLabel_525"
        Me._ctlLabel_525.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_525.Size = New System.Drawing.Size(234, 10)
        Me._ctlLabel_525.TabIndex = 464
        Me._ctlLabel_525.Text = "THE LAST 3 YEARS , AT THIS OR AT ANY OTHER LOCATION ?"
        '_ctlLabel_526
        Me._ctlLabel_526.AutoSize = True
        Me._ctlLabel_526.BackColor = System.Drawing.Color.White
        Me._ctlLabel_526.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_526.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_526.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_526, CType(526, Short))
        Me._ctlLabel_526.Location = New System.Drawing.Point(142, 302)
        Me._ctlLabel_526.Name = "_ctlLabel_526"
        Me._ctlLabel_526.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_526.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_526.TabIndex = 465
        '_ctlLabel_527
        Me._ctlLabel_527.AutoSize = True
        Me._ctlLabel_527.BackColor = System.Drawing.Color.White
        Me._ctlLabel_527.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_527.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_527.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_527, CType(527, Short))
        Me._ctlLabel_527.Location = New System.Drawing.Point(165, 302)
        Me._ctlLabel_527.Name = "_ctlLabel_527"
        Me._ctlLabel_527.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_527.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_527.TabIndex = 466
        '_ctlLabel_528
        Me._ctlLabel_528.AutoSize = True
        Me._ctlLabel_528.BackColor = System.Drawing.Color.White
        Me._ctlLabel_528.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_528.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_528.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_528, CType(528, Short))
        Me._ctlLabel_528.Location = New System.Drawing.Point(172, 302)
        Me._ctlLabel_528.Name = "_ctlLabel_528"
        Me._ctlLabel_528.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_528.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_528.TabIndex = 467
        '_ctlLabel_529
        Me._ctlLabel_529.AutoSize = True
        Me._ctlLabel_529.BackColor = System.Drawing.Color.White
        Me._ctlLabel_529.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_529.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_529.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_529, CType(529, Short))
        Me._ctlLabel_529.Location = New System.Drawing.Point(198, 302)
        Me._ctlLabel_529.Name = "_ctlLabel_529"
        Me._ctlLabel_529.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_529.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_529.TabIndex = 468
        '_ctlLabel_530
        Me._ctlLabel_530.AutoSize = True
        Me._ctlLabel_530.BackColor = System.Drawing.Color.White
        Me._ctlLabel_530.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_530.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_530.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_530, CType(530, Short))
        Me._ctlLabel_530.Location = New System.Drawing.Point(203, 302)
        Me._ctlLabel_530.Name = "_ctlLabel_530"
        Me._ctlLabel_530.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_530.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_530.TabIndex = 469
        '_ctlLabel_531
        Me._ctlLabel_531.AutoSize = True
        Me._ctlLabel_531.BackColor = System.Drawing.Color.White
        Me._ctlLabel_531.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_531.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_531.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_531, CType(531, Short))
        Me._ctlLabel_531.Location = New System.Drawing.Point(216, 302)
        Me._ctlLabel_531.Name = "_ctlLabel_531"
        Me._ctlLabel_531.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_531.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_531.TabIndex = 470
        '_ctlLabel_532
        Me._ctlLabel_532.AutoSize = True
        Me._ctlLabel_532.BackColor = System.Drawing.Color.White
        Me._ctlLabel_532.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_532.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_532.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_532, CType(532, Short))
        Me._ctlLabel_532.Location = New System.Drawing.Point(237, 302)
        Me._ctlLabel_532.Name = "_ctlLabel_532"
        Me._ctlLabel_532.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_532.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_532.TabIndex = 471
        '_ctlLabel_533
        Me._ctlLabel_533.AutoSize = True
        Me._ctlLabel_533.BackColor = System.Drawing.Color.White
        Me._ctlLabel_533.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_533.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_533.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_533, CType(533, Short))
        Me._ctlLabel_533.Location = New System.Drawing.Point(251, 302)
        Me._ctlLabel_533.Name = "_ctlLabel_533"
        Me._ctlLabel_533.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_533.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_533.TabIndex = 472
        '_ctlLabel_534
        Me._ctlLabel_534.AutoSize = True
        Me._ctlLabel_534.BackColor = System.Drawing.Color.White
        Me._ctlLabel_534.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_534.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_534.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_534, CType(534, Short))
        Me._ctlLabel_534.Location = New System.Drawing.Point(264, 302)
        Me._ctlLabel_534.Name = "_ctlLabel_534"
        Me._ctlLabel_534.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_534.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_534.TabIndex = 473
        '_ctlLabel_535
        Me._ctlLabel_535.AutoSize = True
        Me._ctlLabel_535.BackColor = System.Drawing.Color.White
        Me._ctlLabel_535.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_535.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_535.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_535, CType(535, Short))
        Me._ctlLabel_535.Location = New System.Drawing.Point(283, 302)
        Me._ctlLabel_535.Name = "_ctlLabel_535"
        Me._ctlLabel_535.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_535.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_535.TabIndex = 474
        '_ctlLabel_536
        Me._ctlLabel_536.AutoSize = True
        Me._ctlLabel_536.BackColor = System.Drawing.Color.White
        Me._ctlLabel_536.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_536.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_536.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_536, CType(536, Short))
        Me._ctlLabel_536.Location = New System.Drawing.Point(312, 302)
        Me._ctlLabel_536.Name = "_ctlLabel_536"
        Me._ctlLabel_536.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_536.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_536.TabIndex = 475
        '_ctlLabel_537
        Me._ctlLabel_537.AutoSize = True
        Me._ctlLabel_537.BackColor = System.Drawing.Color.White
        Me._ctlLabel_537.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_537.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_537.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_537, CType(537, Short))
        Me._ctlLabel_537.Location = New System.Drawing.Point(352, 302)
        Me._ctlLabel_537.Name = "_ctlLabel_537"
        Me._ctlLabel_537.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_537.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_537.TabIndex = 476
        '_ctlLabel_538
        Me._ctlLabel_538.AutoSize = True
        Me._ctlLabel_538.BackColor = System.Drawing.Color.White
        Me._ctlLabel_538.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_538.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_538.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_538, CType(538, Short))
        Me._ctlLabel_538.Location = New System.Drawing.Point(413, 302)
        Me._ctlLabel_538.Name = "_ctlLabel_538"
        Me._ctlLabel_538.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_538.Size = New System.Drawing.Size(20, 10)
        Me._ctlLabel_538.TabIndex = 477
        Me._ctlLabel_538.Text = "YES"
        '_ctlLabel_539
        Me._ctlLabel_539.AutoSize = True
        Me._ctlLabel_539.BackColor = System.Drawing.Color.White
        Me._ctlLabel_539.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_539.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_539.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_539, CType(539, Short))
        Me._ctlLabel_539.Location = New System.Drawing.Point(461, 302)
        Me._ctlLabel_539.Name = "_ctlLabel_539"
        Me._ctlLabel_539.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_539.Size = New System.Drawing.Size(17, 10)
        Me._ctlLabel_539.TabIndex = 478
        Me._ctlLabel_539.Text = "NO"
        '_ctlLabel_540
        Me._ctlLabel_540.AutoSize = True
        Me._ctlLabel_540.BackColor = System.Drawing.Color.White
        Me._ctlLabel_540.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_540.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_540.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_540, CType(540, Short))
        Me._ctlLabel_540.Location = New System.Drawing.Point(490, 302)
        Me._ctlLabel_540.Name = "_ctlLabel_540"
        Me._ctlLabel_540.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_540.Size = New System.Drawing.Size(101, 10)
        Me._ctlLabel_540.TabIndex = 479
        Me._ctlLabel_540.Text = "IF YES , INDICATE BELOW"
        '_ctlLabel_541
        Me._ctlLabel_541.AutoSize = True
        Me._ctlLabel_541.BackColor = System.Drawing.Color.White
        Me._ctlLabel_541.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_541.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_541.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_541, CType(541, Short))
        Me._ctlLabel_541.Location = New System.Drawing.Point(499, 302)
        Me._ctlLabel_541.Name = "_ctlLabel_541"
        Me._ctlLabel_541.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_541.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_541.TabIndex = 480
        '_ctlLabel_542
        Me._ctlLabel_542.AutoSize = True
        Me._ctlLabel_542.BackColor = System.Drawing.Color.White
        Me._ctlLabel_542.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_542.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_542.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_542, CType(542, Short))
        Me._ctlLabel_542.Location = New System.Drawing.Point(514, 302)
        Me._ctlLabel_542.Name = "_ctlLabel_542"
        Me._ctlLabel_542.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_542.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_542.TabIndex = 481
        '_ctlLabel_543
        Me._ctlLabel_543.AutoSize = True
        Me._ctlLabel_543.BackColor = System.Drawing.Color.White
        Me._ctlLabel_543.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_543.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_543.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_543, CType(543, Short))
        Me._ctlLabel_543.Location = New System.Drawing.Point(519, 302)
        Me._ctlLabel_543.Name = "_ctlLabel_543"
        Me._ctlLabel_543.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_543.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_543.TabIndex = 482
        '_ctlLabel_544
        Me._ctlLabel_544.AutoSize = True
        Me._ctlLabel_544.BackColor = System.Drawing.Color.White
        Me._ctlLabel_544.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_544.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_544.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_544, CType(544, Short))
        Me._ctlLabel_544.Location = New System.Drawing.Point(558, 302)
        Me._ctlLabel_544.Name = "_ctlLabel_544"
        Me._ctlLabel_544.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_544.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_544.TabIndex = 483
        '_ctlLabel_545
        Me._ctlLabel_545.AutoSize = True
        Me._ctlLabel_545.BackColor = System.Drawing.Color.White
        Me._ctlLabel_545.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_545.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_545.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_545, CType(545, Short))
        Me._ctlLabel_545.Location = New System.Drawing.Point(624, 303)
        Me._ctlLabel_545.Name = "_ctlLabel_545"
        Me._ctlLabel_545.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_545.Size = New System.Drawing.Size(40, 10)
        Me._ctlLabel_545.TabIndex = 484
        Me._ctlLabel_545.Text = "INITIALS :"
        '_ctlLabel_546
        Me._ctlLabel_546.AutoSize = True
        Me._ctlLabel_546.BackColor = System.Drawing.Color.White
        Me._ctlLabel_546.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_546.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_546.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_546, CType(546, Short))
        Me._ctlLabel_546.Location = New System.Drawing.Point(656, 301)
        Me._ctlLabel_546.Name = "_ctlLabel_546"
        Me._ctlLabel_546.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_546.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_546.TabIndex = 485
        '_ctlLabel_547
        Me._ctlLabel_547.AutoSize = True
        Me._ctlLabel_547.BackColor = System.Drawing.Color.White
        Me._ctlLabel_547.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_547.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_547.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_547, CType(547, Short))
        Me._ctlLabel_547.Location = New System.Drawing.Point(38, 312)
        Me._ctlLabel_547.Name = "_ctlLabel_547"
        Me._ctlLabel_547.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_547.Size = New System.Drawing.Size(26, 10)
        Me._ctlLabel_547.TabIndex = 486
        Me._ctlLabel_547.Text = "DATE"
        '_ctlLabel_548
        Me._ctlLabel_548.AutoSize = True
        Me._ctlLabel_548.BackColor = System.Drawing.Color.White
        Me._ctlLabel_548.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_548.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_548.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_548, CType(548, Short))
        Me._ctlLabel_548.Location = New System.Drawing.Point(130, 312)
        Me._ctlLabel_548.Name = "_ctlLabel_548"
        Me._ctlLabel_548.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_548.Size = New System.Drawing.Size(25, 10)
        Me._ctlLabel_548.TabIndex = 487
        Me._ctlLabel_548.Text = "TYPE"
        '_ctlLabel_549
        Me._ctlLabel_549.AutoSize = True
        Me._ctlLabel_549.BackColor = System.Drawing.Color.White
        Me._ctlLabel_549.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_549.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_549.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_549, CType(549, Short))
        Me._ctlLabel_549.Location = New System.Drawing.Point(187, 312)
        Me._ctlLabel_549.Name = "_ctlLabel_549"
        Me._ctlLabel_549.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_549.Size = New System.Drawing.Size(94, 10)
        Me._ctlLabel_549.TabIndex = 488
        Me._ctlLabel_549.Text = "DESCRIPTION OF LOSS"
        '_ctlLabel_550
        Me._ctlLabel_550.AutoSize = True
        Me._ctlLabel_550.BackColor = System.Drawing.Color.White
        Me._ctlLabel_550.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_550.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_550.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_550, CType(550, Short))
        Me._ctlLabel_550.Location = New System.Drawing.Point(241, 312)
        Me._ctlLabel_550.Name = "_ctlLabel_550"
        Me._ctlLabel_550.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_550.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_550.TabIndex = 489
        '_ctlLabel_551
        Me._ctlLabel_551.AutoSize = True
        Me._ctlLabel_551.BackColor = System.Drawing.Color.White
        Me._ctlLabel_551.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_551.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_551.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_551, CType(551, Short))
        Me._ctlLabel_551.Location = New System.Drawing.Point(254, 312)
        Me._ctlLabel_551.Name = "_ctlLabel_551"
        Me._ctlLabel_551.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_551.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_551.TabIndex = 490
        '_ctlLabel_552
        Me._ctlLabel_552.AutoSize = True
        Me._ctlLabel_552.BackColor = System.Drawing.Color.White
        Me._ctlLabel_552.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_552.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_552.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_552, CType(552, Short))
        Me._ctlLabel_552.Location = New System.Drawing.Point(698, 312)
        Me._ctlLabel_552.Name = "_ctlLabel_552"
        Me._ctlLabel_552.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_552.Size = New System.Drawing.Size(40, 10)
        Me._ctlLabel_552.TabIndex = 491
        Me._ctlLabel_552.Text = "AMOUNT"
        '_ctlLabel_553
        Me._ctlLabel_553.AutoSize = True
        Me._ctlLabel_553.BackColor = System.Drawing.Color.White
        Me._ctlLabel_553.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_553.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_553.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_553, CType(553, Short))
        Me._ctlLabel_553.Location = New System.Drawing.Point(5, 376)
        Me._ctlLabel_553.Name = "_ctlLabel_553"
        Me._ctlLabel_553.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_553.Size = New System.Drawing.Size(98, 14)
        Me._ctlLabel_553.TabIndex = 492
        Me._ctlLabel_553.Text = "PRIOR COVERAGE"
        '_ctlLabel_554
        Me._ctlLabel_554.AutoSize = True
        Me._ctlLabel_554.BackColor = System.Drawing.Color.White
        Me._ctlLabel_554.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_554.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_554.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_554, CType(554, Short))
        Me._ctlLabel_554.Location = New System.Drawing.Point(42, 376)
        Me._ctlLabel_554.Name = "_ctlLabel_554"
        Me._ctlLabel_554.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_554.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_554.TabIndex = 493
        '_ctlLabel_555
        Me._ctlLabel_555.AutoSize = True
        Me._ctlLabel_555.BackColor = System.Drawing.Color.White
        Me._ctlLabel_555.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_555.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_555.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_555, CType(555, Short))
        Me._ctlLabel_555.Location = New System.Drawing.Point(5, 392)
        Me._ctlLabel_555.Name = "_ctlLabel_555"
        Me._ctlLabel_555.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_555.Size = New System.Drawing.Size(68, 10)
        Me._ctlLabel_555.TabIndex = 494
        Me._ctlLabel_555.Text = "PRIOR CARRIER"
        '_ctlLabel_556
        Me._ctlLabel_556.AutoSize = True
        Me._ctlLabel_556.BackColor = System.Drawing.Color.White
        Me._ctlLabel_556.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_556.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_556.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_556, CType(556, Short))
        Me._ctlLabel_556.Location = New System.Drawing.Point(30, 392)
        Me._ctlLabel_556.Name = "_ctlLabel_556"
        Me._ctlLabel_556.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_556.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_556.TabIndex = 495
        '_ctlLabel_557
        Me._ctlLabel_557.AutoSize = True
        Me._ctlLabel_557.BackColor = System.Drawing.Color.White
        Me._ctlLabel_557.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_557.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_557.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_557, CType(557, Short))
        Me._ctlLabel_557.Location = New System.Drawing.Point(331, 392)
        Me._ctlLabel_557.Name = "_ctlLabel_557"
        Me._ctlLabel_557.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_557.Size = New System.Drawing.Size(97, 10)
        Me._ctlLabel_557.TabIndex = 496
        Me._ctlLabel_557.Text = "PRIOR POLICY NUMBER"
        '_ctlLabel_558
        Me._ctlLabel_558.AutoSize = True
        Me._ctlLabel_558.BackColor = System.Drawing.Color.White
        Me._ctlLabel_558.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_558.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_558.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_558, CType(558, Short))
        Me._ctlLabel_558.Location = New System.Drawing.Point(357, 392)
        Me._ctlLabel_558.Name = "_ctlLabel_558"
        Me._ctlLabel_558.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_558.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_558.TabIndex = 497
        '_ctlLabel_559
        Me._ctlLabel_559.AutoSize = True
        Me._ctlLabel_559.BackColor = System.Drawing.Color.White
        Me._ctlLabel_559.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_559.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_559.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_559, CType(559, Short))
        Me._ctlLabel_559.Location = New System.Drawing.Point(387, 392)
        Me._ctlLabel_559.Name = "_ctlLabel_559"
        Me._ctlLabel_559.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_559.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_559.TabIndex = 498
        '_ctlLabel_560
        Me._ctlLabel_560.AutoSize = True
        Me._ctlLabel_560.BackColor = System.Drawing.Color.White
        Me._ctlLabel_560.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_560.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_560.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_560, CType(560, Short))
        Me._ctlLabel_560.Location = New System.Drawing.Point(579, 392)
        Me._ctlLabel_560.Name = "_ctlLabel_560"
        Me._ctlLabel_560.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_560.Size = New System.Drawing.Size(75, 10)
        Me._ctlLabel_560.TabIndex = 499
        Me._ctlLabel_560.Text = "EXPIRATION DATE"
        '_ctlLabel_561
        Me._ctlLabel_561.AutoSize = True
        Me._ctlLabel_561.BackColor = System.Drawing.Color.White
        Me._ctlLabel_561.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_561.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_561.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_561, CType(561, Short))
        Me._ctlLabel_561.Location = New System.Drawing.Point(629, 392)
        Me._ctlLabel_561.Name = "_ctlLabel_561"
        Me._ctlLabel_561.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_561.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_561.TabIndex = 500
        '_ctlLabel_562
        Me._ctlLabel_562.AutoSize = True
        Me._ctlLabel_562.BackColor = System.Drawing.Color.White
        Me._ctlLabel_562.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_562.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_562.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_562, CType(562, Short))
        Me._ctlLabel_562.Location = New System.Drawing.Point(669, 392)
        Me._ctlLabel_562.Name = "_ctlLabel_562"
        Me._ctlLabel_562.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_562.Size = New System.Drawing.Size(91, 10)
        Me._ctlLabel_562.TabIndex = 501
        Me._ctlLabel_562.Text = "RISK NEW TO AGENCY"
        '_ctlLabel_563
        Me._ctlLabel_563.AutoSize = True
        Me._ctlLabel_563.BackColor = System.Drawing.Color.White
        Me._ctlLabel_563.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_563.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_563.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_563, CType(563, Short))
        Me._ctlLabel_563.Location = New System.Drawing.Point(690, 392)
        Me._ctlLabel_563.Name = "_ctlLabel_563"
        Me._ctlLabel_563.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_563.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_563.TabIndex = 502
        '_ctlLabel_564
        Me._ctlLabel_564.AutoSize = True
        Me._ctlLabel_564.BackColor = System.Drawing.Color.White
        Me._ctlLabel_564.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_564.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_564.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_564, CType(564, Short))
        Me._ctlLabel_564.Location = New System.Drawing.Point(710, 392)
        Me._ctlLabel_564.Name = "_ctlLabel_564"
        Me._ctlLabel_564.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_564.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_564.TabIndex = 503
        '_ctlLabel_565
        Me._ctlLabel_565.AutoSize = True
        Me._ctlLabel_565.BackColor = System.Drawing.Color.White
        Me._ctlLabel_565.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_565.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_565.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_565, CType(565, Short))
        Me._ctlLabel_565.Location = New System.Drawing.Point(724, 392)
        Me._ctlLabel_565.Name = "_ctlLabel_565"
        Me._ctlLabel_565.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_565.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_565.TabIndex = 504
        '_ctlLabel_566
        Me._ctlLabel_566.AutoSize = True
        Me._ctlLabel_566.BackColor = System.Drawing.Color.White
        Me._ctlLabel_566.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_566.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_566.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_566, CType(566, Short))
        Me._ctlLabel_566.Location = New System.Drawing.Point(682, 409)
        Me._ctlLabel_566.Name = "_ctlLabel_566"
        Me._ctlLabel_566.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_566.Size = New System.Drawing.Size(20, 10)
        Me._ctlLabel_566.TabIndex = 505
        Me._ctlLabel_566.Text = "YES"
        '_ctlLabel_567
        Me._ctlLabel_567.AutoSize = True
        Me._ctlLabel_567.BackColor = System.Drawing.Color.White
        Me._ctlLabel_567.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_567.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_567.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_567, CType(567, Short))
        Me._ctlLabel_567.Location = New System.Drawing.Point(739, 409)
        Me._ctlLabel_567.Name = "_ctlLabel_567"
        Me._ctlLabel_567.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_567.Size = New System.Drawing.Size(17, 10)
        Me._ctlLabel_567.TabIndex = 506
        Me._ctlLabel_567.Text = "NO"
        '_ctlLabel_568
        Me._ctlLabel_568.AutoSize = True
        Me._ctlLabel_568.BackColor = System.Drawing.Color.White
        Me._ctlLabel_568.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_568.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_568.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_568, CType(568, Short))
        Me._ctlLabel_568.Location = New System.Drawing.Point(5, 424)
        Me._ctlLabel_568.Name = "_ctlLabel_568"
        Me._ctlLabel_568.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_568.Size = New System.Drawing.Size(118, 14)
        Me._ctlLabel_568.TabIndex = 507
        Me._ctlLabel_568.Text = "ADDITIONAL INTEREST"
        '_ctlLabel_569
        Me._ctlLabel_569.AutoSize = True
        Me._ctlLabel_569.BackColor = System.Drawing.Color.White
        Me._ctlLabel_569.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_569.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_569.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_569, CType(569, Short))
        Me._ctlLabel_569.Location = New System.Drawing.Point(77, 424)
        Me._ctlLabel_569.Name = "_ctlLabel_569"
        Me._ctlLabel_569.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_569.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_569.TabIndex = 508
        '_ctlLabel_570
        Me._ctlLabel_570.AutoSize = True
        Me._ctlLabel_570.BackColor = System.Drawing.Color.White
        Me._ctlLabel_570.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_570.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_570.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_570, CType(570, Short))
        Me._ctlLabel_570.Location = New System.Drawing.Point(7, 440)
        Me._ctlLabel_570.Name = "_ctlLabel_570"
        Me._ctlLabel_570.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_570.Size = New System.Drawing.Size(24, 10)
        Me._ctlLabel_570.TabIndex = 509
        Me._ctlLabel_570.Text = "INT #"
        '_ctlLabel_571
        Me._ctlLabel_571.AutoSize = True
        Me._ctlLabel_571.BackColor = System.Drawing.Color.White
        Me._ctlLabel_571.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_571.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_571.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_571, CType(571, Short))
        Me._ctlLabel_571.Location = New System.Drawing.Point(22, 440)
        Me._ctlLabel_571.Name = "_ctlLabel_571"
        Me._ctlLabel_571.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_571.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_571.TabIndex = 510
        '_ctlLabel_572
        Me._ctlLabel_572.AutoSize = True
        Me._ctlLabel_572.BackColor = System.Drawing.Color.White
        Me._ctlLabel_572.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_572.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_572.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_572, CType(572, Short))
        Me._ctlLabel_572.Location = New System.Drawing.Point(56, 444)
        Me._ctlLabel_572.Name = "_ctlLabel_572"
        Me._ctlLabel_572.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_572.Size = New System.Drawing.Size(42, 10)
        Me._ctlLabel_572.TabIndex = 511
        Me._ctlLabel_572.Text = "MORTG'E"
        '_ctlLabel_573
        Me._ctlLabel_573.AutoSize = True
        Me._ctlLabel_573.BackColor = System.Drawing.Color.White
        Me._ctlLabel_573.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_573.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_573.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_573, CType(573, Short))
        Me._ctlLabel_573.Location = New System.Drawing.Point(86, 444)
        Me._ctlLabel_573.Name = "_ctlLabel_573"
        Me._ctlLabel_573.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_573.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_573.TabIndex = 512
        '_ctlLabel_574
        Me._ctlLabel_574.AutoSize = True
        Me._ctlLabel_574.BackColor = System.Drawing.Color.White
        Me._ctlLabel_574.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_574.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_574.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_574, CType(574, Short))
        Me._ctlLabel_574.Location = New System.Drawing.Point(88, 444)
        Me._ctlLabel_574.Name = "_ctlLabel_574"
        Me._ctlLabel_574.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_574.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_574.TabIndex = 513
        '_ctlLabel_575
        Me._ctlLabel_575.AutoSize = True
        Me._ctlLabel_575.BackColor = System.Drawing.Color.White
        Me._ctlLabel_575.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_575.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_575.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_575, CType(575, Short))
        Me._ctlLabel_575.Location = New System.Drawing.Point(101, 440)
        Me._ctlLabel_575.Name = "_ctlLabel_575"
        Me._ctlLabel_575.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_575.Size = New System.Drawing.Size(87, 10)
        Me._ctlLabel_575.TabIndex = 514
        Me._ctlLabel_575.Text = "NAME AND ADDRESS"
        '_ctlLabel_576
        Me._ctlLabel_576.AutoSize = True
        Me._ctlLabel_576.BackColor = System.Drawing.Color.White
        Me._ctlLabel_576.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_576.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_576.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_576, CType(576, Short))
        Me._ctlLabel_576.Location = New System.Drawing.Point(126, 440)
        Me._ctlLabel_576.Name = "_ctlLabel_576"
        Me._ctlLabel_576.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_576.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_576.TabIndex = 515
        '_ctlLabel_577
        Me._ctlLabel_577.AutoSize = True
        Me._ctlLabel_577.BackColor = System.Drawing.Color.White
        Me._ctlLabel_577.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_577.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_577.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_577, CType(577, Short))
        Me._ctlLabel_577.Location = New System.Drawing.Point(146, 440)
        Me._ctlLabel_577.Name = "_ctlLabel_577"
        Me._ctlLabel_577.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_577.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_577.TabIndex = 516
        '_ctlLabel_578
        Me._ctlLabel_578.AutoSize = True
        Me._ctlLabel_578.BackColor = System.Drawing.Color.White
        Me._ctlLabel_578.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_578.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_578.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_578, CType(578, Short))
        Me._ctlLabel_578.Location = New System.Drawing.Point(634, 440)
        Me._ctlLabel_578.Name = "_ctlLabel_578"
        Me._ctlLabel_578.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_578.Size = New System.Drawing.Size(63, 10)
        Me._ctlLabel_578.TabIndex = 517
        Me._ctlLabel_578.Text = "LOAN NUMBER"
        '_ctlLabel_579
        Me._ctlLabel_579.AutoSize = True
        Me._ctlLabel_579.BackColor = System.Drawing.Color.White
        Me._ctlLabel_579.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_579.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_579.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_579, CType(579, Short))
        Me._ctlLabel_579.Location = New System.Drawing.Point(658, 440)
        Me._ctlLabel_579.Name = "_ctlLabel_579"
        Me._ctlLabel_579.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_579.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_579.TabIndex = 518
        '_ctlLabel_580
        Me._ctlLabel_580.AutoSize = True
        Me._ctlLabel_580.BackColor = System.Drawing.Color.White
        Me._ctlLabel_580.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_580.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_580.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_580, CType(580, Short))
        Me._ctlLabel_580.Location = New System.Drawing.Point(56, 460)
        Me._ctlLabel_580.Name = "_ctlLabel_580"
        Me._ctlLabel_580.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_580.Size = New System.Drawing.Size(41, 10)
        Me._ctlLabel_580.TabIndex = 519
        Me._ctlLabel_580.Text = "ADDL INT"
        '_ctlLabel_581
        Me._ctlLabel_581.AutoSize = True
        Me._ctlLabel_581.BackColor = System.Drawing.Color.White
        Me._ctlLabel_581.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_581.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_581.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_581, CType(581, Short))
        Me._ctlLabel_581.Location = New System.Drawing.Point(80, 460)
        Me._ctlLabel_581.Name = "_ctlLabel_581"
        Me._ctlLabel_581.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_581.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_581.TabIndex = 520
        '_ctlLabel_582
        Me._ctlLabel_582.AutoSize = True
        Me._ctlLabel_582.BackColor = System.Drawing.Color.White
        Me._ctlLabel_582.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_582.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_582.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_582, CType(582, Short))
        Me._ctlLabel_582.Location = New System.Drawing.Point(7, 488)
        Me._ctlLabel_582.Name = "_ctlLabel_582"
        Me._ctlLabel_582.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_582.Size = New System.Drawing.Size(24, 10)
        Me._ctlLabel_582.TabIndex = 521
        Me._ctlLabel_582.Text = "INT #"
        '_ctlLabel_583
        Me._ctlLabel_583.AutoSize = True
        Me._ctlLabel_583.BackColor = System.Drawing.Color.White
        Me._ctlLabel_583.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_583.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_583.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_583, CType(583, Short))
        Me._ctlLabel_583.Location = New System.Drawing.Point(22, 488)
        Me._ctlLabel_583.Name = "_ctlLabel_583"
        Me._ctlLabel_583.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_583.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_583.TabIndex = 522
        '_ctlLabel_584
        Me._ctlLabel_584.AutoSize = True
        Me._ctlLabel_584.BackColor = System.Drawing.Color.White
        Me._ctlLabel_584.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_584.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_584.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_584, CType(584, Short))
        Me._ctlLabel_584.Location = New System.Drawing.Point(56, 492)
        Me._ctlLabel_584.Name = "_ctlLabel_584"
        Me._ctlLabel_584.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_584.Size = New System.Drawing.Size(42, 10)
        Me._ctlLabel_584.TabIndex = 523
        Me._ctlLabel_584.Text = "MORTG'E"
        '_ctlLabel_585
        Me._ctlLabel_585.AutoSize = True
        Me._ctlLabel_585.BackColor = System.Drawing.Color.White
        Me._ctlLabel_585.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_585.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_585.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_585, CType(585, Short))
        Me._ctlLabel_585.Location = New System.Drawing.Point(86, 492)
        Me._ctlLabel_585.Name = "_ctlLabel_585"
        Me._ctlLabel_585.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_585.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_585.TabIndex = 524
        '_ctlLabel_586
        Me._ctlLabel_586.AutoSize = True
        Me._ctlLabel_586.BackColor = System.Drawing.Color.White
        Me._ctlLabel_586.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_586.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_586.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_586, CType(586, Short))
        Me._ctlLabel_586.Location = New System.Drawing.Point(88, 492)
        Me._ctlLabel_586.Name = "_ctlLabel_586"
        Me._ctlLabel_586.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_586.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_586.TabIndex = 525
        '_ctlLabel_587
        Me._ctlLabel_587.AutoSize = True
        Me._ctlLabel_587.BackColor = System.Drawing.Color.White
        Me._ctlLabel_587.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_587.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_587.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_587, CType(587, Short))
        Me._ctlLabel_587.Location = New System.Drawing.Point(101, 488)
        Me._ctlLabel_587.Name = "_ctlLabel_587"
        Me._ctlLabel_587.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_587.Size = New System.Drawing.Size(87, 10)
        Me._ctlLabel_587.TabIndex = 526
        Me._ctlLabel_587.Text = "NAME AND ADDRESS"
        '_ctlLabel_588
        Me._ctlLabel_588.AutoSize = True
        Me._ctlLabel_588.BackColor = System.Drawing.Color.White
        Me._ctlLabel_588.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_588.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_588.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_588, CType(588, Short))
        Me._ctlLabel_588.Location = New System.Drawing.Point(126, 488)
        Me._ctlLabel_588.Name = "_ctlLabel_588"
        Me._ctlLabel_588.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_588.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_588.TabIndex = 527
        '_ctlLabel_589
        Me._ctlLabel_589.AutoSize = True
        Me._ctlLabel_589.BackColor = System.Drawing.Color.White
        Me._ctlLabel_589.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_589.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_589.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_589, CType(589, Short))
        Me._ctlLabel_589.Location = New System.Drawing.Point(146, 488)
        Me._ctlLabel_589.Name = "_ctlLabel_589"
        Me._ctlLabel_589.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_589.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_589.TabIndex = 528
        '_ctlLabel_590
        Me._ctlLabel_590.AutoSize = True
        Me._ctlLabel_590.BackColor = System.Drawing.Color.White
        Me._ctlLabel_590.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_590.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_590.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_590, CType(590, Short))
        Me._ctlLabel_590.Location = New System.Drawing.Point(634, 488)
        Me._ctlLabel_590.Name = "_ctlLabel_590"
        Me._ctlLabel_590.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_590.Size = New System.Drawing.Size(63, 10)
        Me._ctlLabel_590.TabIndex = 529
        Me._ctlLabel_590.Text = "LOAN NUMBER"
        '_ctlLabel_591
        Me._ctlLabel_591.AutoSize = True
        Me._ctlLabel_591.BackColor = System.Drawing.Color.White
        Me._ctlLabel_591.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_591.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_591.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_591, CType(591, Short))
        Me._ctlLabel_591.Location = New System.Drawing.Point(658, 488)
        Me._ctlLabel_591.Name = "_ctlLabel_591"
        Me._ctlLabel_591.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_591.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_591.TabIndex = 530
        '_ctlLabel_592
        Me._ctlLabel_592.AutoSize = True
        Me._ctlLabel_592.BackColor = System.Drawing.Color.White
        Me._ctlLabel_592.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_592.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_592.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_592, CType(592, Short))
        Me._ctlLabel_592.Location = New System.Drawing.Point(56, 508)
        Me._ctlLabel_592.Name = "_ctlLabel_592"
        Me._ctlLabel_592.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_592.Size = New System.Drawing.Size(41, 10)
        Me._ctlLabel_592.TabIndex = 531
        Me._ctlLabel_592.Text = "ADDL INT"
        '_ctlLabel_593
        Me._ctlLabel_593.AutoSize = True
        Me._ctlLabel_593.BackColor = System.Drawing.Color.White
        Me._ctlLabel_593.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
End Class
