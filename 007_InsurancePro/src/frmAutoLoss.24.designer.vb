Partial Class frmAutoLoss
    Inherits InsurancePro.frmLegacyACORDForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Me._ctlLabel_527.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_527.TabIndex = 526
        '
        '_ctlLabel_528
        '
        Me._ctlLabel_528.AutoSize = True
        Me._ctlLabel_528.BackColor = System.Drawing.Color.White
        Me._ctlLabel_528.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_528.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_528.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_528, CType(528, Short))
        Me._ctlLabel_528.Location = New System.Drawing.Point(685, 869)
        Me._ctlLabel_528.Name = "_ctlLabel_528"
        Me._ctlLabel_528.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_528.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_528.TabIndex = 527
        '
        '_ctlLabel_529
        '
        Me._ctlLabel_529.AutoSize = True
        Me._ctlLabel_529.BackColor = System.Drawing.Color.White
        Me._ctlLabel_529.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_529.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_529.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_529, CType(529, Short))
        Me._ctlLabel_529.Location = New System.Drawing.Point(7, 921)
        Me._ctlLabel_529.Name = "_ctlLabel_529"
        Me._ctlLabel_529.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_529.Size = New System.Drawing.Size(71, 10)
        Me._ctlLabel_529.TabIndex = 528
        Me._ctlLabel_529.Text = "REMARKS(Include"
        '
        '_ctlLabel_530
        '
        Me._ctlLabel_530.AutoSize = True
        Me._ctlLabel_530.BackColor = System.Drawing.Color.White
        Me._ctlLabel_530.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_530.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_530.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_530, CType(530, Short))
        Me._ctlLabel_530.Location = New System.Drawing.Point(47, 921)
        Me._ctlLabel_530.Name = "_ctlLabel_530"
        Me._ctlLabel_530.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_530.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_530.TabIndex = 529
        '
        '_ctlLabel_531
        '
        Me._ctlLabel_531.AutoSize = True
        Me._ctlLabel_531.BackColor = System.Drawing.Color.White
        Me._ctlLabel_531.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_531.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_531.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_531, CType(531, Short))
        Me._ctlLabel_531.Location = New System.Drawing.Point(50, 921)
        Me._ctlLabel_531.Name = "_ctlLabel_531"
        Me._ctlLabel_531.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_531.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_531.TabIndex = 530
        '
        '_ctlLabel_532
        '
        Me._ctlLabel_532.AutoSize = True
        Me._ctlLabel_532.BackColor = System.Drawing.Color.White
        Me._ctlLabel_532.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_532.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_532.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_532, CType(532, Short))
        Me._ctlLabel_532.Location = New System.Drawing.Point(7, 929)
        Me._ctlLabel_532.Name = "_ctlLabel_532"
        Me._ctlLabel_532.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_532.Size = New System.Drawing.Size(68, 10)
        Me._ctlLabel_532.TabIndex = 531
        Me._ctlLabel_532.Text = "adjuster assigned)"
        '
        '_ctlLabel_533
        '
        Me._ctlLabel_533.AutoSize = True
        Me._ctlLabel_533.BackColor = System.Drawing.Color.White
        Me._ctlLabel_533.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_533.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_533.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_533, CType(533, Short))
        Me._ctlLabel_533.Location = New System.Drawing.Point(38, 929)
        Me._ctlLabel_533.Name = "_ctlLabel_533"
        Me._ctlLabel_533.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_533.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_533.TabIndex = 532
        '
        '_ctlLabel_534
        '
        Me._ctlLabel_534.AutoSize = True
        Me._ctlLabel_534.BackColor = System.Drawing.Color.White
        Me._ctlLabel_534.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_534.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_534.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_534, CType(534, Short))
        Me._ctlLabel_534.Location = New System.Drawing.Point(69, 929)
        Me._ctlLabel_534.Name = "_ctlLabel_534"
        Me._ctlLabel_534.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_534.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_534.TabIndex = 533
        '
        '_ctlLabel_535
        '
        Me._ctlLabel_535.AutoSize = True
        Me._ctlLabel_535.BackColor = System.Drawing.Color.White
        Me._ctlLabel_535.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_535.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_535.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_535, CType(535, Short))
        Me._ctlLabel_535.Location = New System.Drawing.Point(7, 946)
        Me._ctlLabel_535.Name = "_ctlLabel_535"
        Me._ctlLabel_535.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_535.Size = New System.Drawing.Size(61, 10)
        Me._ctlLabel_535.TabIndex = 534
        Me._ctlLabel_535.Text = "REPORTED BY"
        '
        '_ctlLabel_536
        '
        Me._ctlLabel_536.AutoSize = True
        Me._ctlLabel_536.BackColor = System.Drawing.Color.White
        Me._ctlLabel_536.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_536.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_536.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_536, CType(536, Short))
        Me._ctlLabel_536.Location = New System.Drawing.Point(52, 946)
        Me._ctlLabel_536.Name = "_ctlLabel_536"
        Me._ctlLabel_536.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_536.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_536.TabIndex = 535
        '
        '_ctlLabel_537
        '
        Me._ctlLabel_537.AutoSize = True
        Me._ctlLabel_537.BackColor = System.Drawing.Color.White
        Me._ctlLabel_537.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_537.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_537.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_537, CType(537, Short))
        Me._ctlLabel_537.Location = New System.Drawing.Point(151, 946)
        Me._ctlLabel_537.Name = "_ctlLabel_537"
        Me._ctlLabel_537.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_537.Size = New System.Drawing.Size(62, 10)
        Me._ctlLabel_537.TabIndex = 536
        Me._ctlLabel_537.Text = "REPORTED TO"
        '
        '_ctlLabel_538
        '
        Me._ctlLabel_538.AutoSize = True
        Me._ctlLabel_538.BackColor = System.Drawing.Color.White
        Me._ctlLabel_538.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_538.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_538.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_538, CType(538, Short))
        Me._ctlLabel_538.Location = New System.Drawing.Point(199, 946)
        Me._ctlLabel_538.Name = "_ctlLabel_538"
        Me._ctlLabel_538.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_538.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_538.TabIndex = 537
        '
        '_ctlLabel_539
        '
        Me._ctlLabel_539.AutoSize = True
        Me._ctlLabel_539.BackColor = System.Drawing.Color.White
        Me._ctlLabel_539.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_539.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_539.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_539, CType(539, Short))
        Me._ctlLabel_539.Location = New System.Drawing.Point(295, 946)
        Me._ctlLabel_539.Name = "_ctlLabel_539"
        Me._ctlLabel_539.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_539.Size = New System.Drawing.Size(102, 10)
        Me._ctlLabel_539.TabIndex = 538
        Me._ctlLabel_539.Text = "SIGNATURE OF INSURED"
        '
        '_ctlLabel_540
        '
        Me._ctlLabel_540.AutoSize = True
        Me._ctlLabel_540.BackColor = System.Drawing.Color.White
        Me._ctlLabel_540.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_540.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_540.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_540, CType(540, Short))
        Me._ctlLabel_540.Location = New System.Drawing.Point(349, 946)
        Me._ctlLabel_540.Name = "_ctlLabel_540"
        Me._ctlLabel_540.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_540.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_540.TabIndex = 539
        '
        '_ctlLabel_541
        '
        Me._ctlLabel_541.AutoSize = True
        Me._ctlLabel_541.BackColor = System.Drawing.Color.White
        Me._ctlLabel_541.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_541.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_541.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_541, CType(541, Short))
        Me._ctlLabel_541.Location = New System.Drawing.Point(362, 946)
        Me._ctlLabel_541.Name = "_ctlLabel_541"
        Me._ctlLabel_541.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_541.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_541.TabIndex = 540
        '
        '_ctlLabel_542
        '
        Me._ctlLabel_542.AutoSize = True
        Me._ctlLabel_542.BackColor = System.Drawing.Color.White
        Me._ctlLabel_542.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_542.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_542.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_542, CType(542, Short))
        Me._ctlLabel_542.Location = New System.Drawing.Point(535, 946)
        Me._ctlLabel_542.Name = "_ctlLabel_542"
        Me._ctlLabel_542.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_542.Size = New System.Drawing.Size(112, 10)
        Me._ctlLabel_542.TabIndex = 541
        Me._ctlLabel_542.Text = "SIGNATURE OF PRODUCER"
        '
        '_ctlLabel_543
        '
        Me._ctlLabel_543.AutoSize = True
        Me._ctlLabel_543.BackColor = System.Drawing.Color.White
        Me._ctlLabel_543.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_543.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_543.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_543, CType(543, Short))
        Me._ctlLabel_543.Location = New System.Drawing.Point(588, 946)
        Me._ctlLabel_543.Name = "_ctlLabel_543"
        Me._ctlLabel_543.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_543.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_543.TabIndex = 542
        '
        '_ctlLabel_544
        '
        Me._ctlLabel_544.AutoSize = True
        Me._ctlLabel_544.BackColor = System.Drawing.Color.White
        Me._ctlLabel_544.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_544.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_544.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_544, CType(544, Short))
        Me._ctlLabel_544.Location = New System.Drawing.Point(601, 946)
        Me._ctlLabel_544.Name = "_ctlLabel_544"
        Me._ctlLabel_544.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_544.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_544.TabIndex = 543
        '
        '_ctlLabel_545
        '
        Me._ctlLabel_545.AutoSize = True
        Me._ctlLabel_545.BackColor = System.Drawing.Color.White
        Me._ctlLabel_545.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_545.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_545.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_545, CType(545, Short))
        Me._ctlLabel_545.Location = New System.Drawing.Point(7, 976)
        Me._ctlLabel_545.Name = "_ctlLabel_545"
        Me._ctlLabel_545.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_545.Size = New System.Drawing.Size(103, 14)
        Me._ctlLabel_545.TabIndex = 544
        Me._ctlLabel_545.Text = "ACORD 2 (2001/03)"
        '
        '_ctlLabel_546
        '
        Me._ctlLabel_546.AutoSize = True
        Me._ctlLabel_546.BackColor = System.Drawing.Color.White
        Me._ctlLabel_546.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_546.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_546.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_546, CType(546, Short))
        Me._ctlLabel_546.Location = New System.Drawing.Point(51, 976)
        Me._ctlLabel_546.Name = "_ctlLabel_546"
        Me._ctlLabel_546.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_546.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_546.TabIndex = 545
        '
        '_ctlLabel_547
        '
        Me._ctlLabel_547.AutoSize = True
        Me._ctlLabel_547.BackColor = System.Drawing.Color.White
        Me._ctlLabel_547.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_547.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_547.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_547, CType(547, Short))
        Me._ctlLabel_547.Location = New System.Drawing.Point(61, 976)
        Me._ctlLabel_547.Name = "_ctlLabel_547"
        Me._ctlLabel_547.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_547.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_547.TabIndex = 546
        '
        '_ctlLabel_548
        '
        Me._ctlLabel_548.AutoSize = True
        Me._ctlLabel_548.BackColor = System.Drawing.Color.White
        Me._ctlLabel_548.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_548.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_548.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_548, CType(548, Short))
        Me._ctlLabel_548.Location = New System.Drawing.Point(65, 976)
        Me._ctlLabel_548.Name = "_ctlLabel_548"
        Me._ctlLabel_548.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_548.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_548.TabIndex = 547
        '
        '_ctlLabel_549
        '
        Me._ctlLabel_549.AutoSize = True
        Me._ctlLabel_549.BackColor = System.Drawing.Color.White
        Me._ctlLabel_549.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_549.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_549.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_549, CType(549, Short))
        Me._ctlLabel_549.Location = New System.Drawing.Point(93, 976)
        Me._ctlLabel_549.Name = "_ctlLabel_549"
        Me._ctlLabel_549.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_549.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_549.TabIndex = 548
        '
        '_ctlLabel_550
        '
        Me._ctlLabel_550.AutoSize = True
        Me._ctlLabel_550.BackColor = System.Drawing.Color.White
        Me._ctlLabel_550.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_550.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_550.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_550, CType(550, Short))
        Me._ctlLabel_550.Location = New System.Drawing.Point(97, 976)
        Me._ctlLabel_550.Name = "_ctlLabel_550"
        Me._ctlLabel_550.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_550.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_550.TabIndex = 549
        '
        '_ctlLabel_551
        '
        Me._ctlLabel_551.AutoSize = True
        Me._ctlLabel_551.BackColor = System.Drawing.Color.White
        Me._ctlLabel_551.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_551.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_551.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_551, CType(551, Short))
        Me._ctlLabel_551.Location = New System.Drawing.Point(111, 976)
        Me._ctlLabel_551.Name = "_ctlLabel_551"
        Me._ctlLabel_551.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_551.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_551.TabIndex = 550
        '
        '_ctlLabel_552
        '
        Me._ctlLabel_552.AutoSize = True
        Me._ctlLabel_552.BackColor = System.Drawing.Color.White
        Me._ctlLabel_552.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_552.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_552.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_552, CType(552, Short))
        Me._ctlLabel_552.Location = New System.Drawing.Point(222, 976)
        Me._ctlLabel_552.Name = "_ctlLabel_552"
        Me._ctlLabel_552.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_552.Size = New System.Drawing.Size(296, 14)
        Me._ctlLabel_552.TabIndex = 551
        Me._ctlLabel_552.Text = "NOTE:IMPORTANT STATE INFORMATION ON REVERSE SIDE"
        '
        '_ctlLabel_553
        '
        Me._ctlLabel_553.AutoSize = True
        Me._ctlLabel_553.BackColor = System.Drawing.Color.White
        Me._ctlLabel_553.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_553.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_553.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_553, CType(553, Short))
        Me._ctlLabel_553.Location = New System.Drawing.Point(252, 976)
        Me._ctlLabel_553.Name = "_ctlLabel_553"
        Me._ctlLabel_553.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_553.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_553.TabIndex = 552
        '
        '_ctlLabel_554
        '
        Me._ctlLabel_554.AutoSize = True
        Me._ctlLabel_554.BackColor = System.Drawing.Color.White
        Me._ctlLabel_554.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_554.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_554.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_554, CType(554, Short))
        Me._ctlLabel_554.Location = New System.Drawing.Point(260, 976)
        Me._ctlLabel_554.Name = "_ctlLabel_554"
        Me._ctlLabel_554.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_554.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_554.TabIndex = 553
        '
        '_ctlLabel_555
        '
        Me._ctlLabel_555.AutoSize = True
        Me._ctlLabel_555.BackColor = System.Drawing.Color.White
        Me._ctlLabel_555.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_555.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_555.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_555, CType(555, Short))
        Me._ctlLabel_555.Location = New System.Drawing.Point(330, 976)
        Me._ctlLabel_555.Name = "_ctlLabel_555"
        Me._ctlLabel_555.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_555.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_555.TabIndex = 554
        '
        '_ctlLabel_556
        '
        Me._ctlLabel_556.AutoSize = True
        Me._ctlLabel_556.BackColor = System.Drawing.Color.White
        Me._ctlLabel_556.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_556.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_556.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_556, CType(556, Short))
        Me._ctlLabel_556.Location = New System.Drawing.Point(370, 976)
        Me._ctlLabel_556.Name = "_ctlLabel_556"
        Me._ctlLabel_556.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_556.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_556.TabIndex = 555
        '
        '_ctlLabel_557
        '
        Me._ctlLabel_557.AutoSize = True
        Me._ctlLabel_557.BackColor = System.Drawing.Color.White
        Me._ctlLabel_557.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_557.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_557.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_557, CType(557, Short))
        Me._ctlLabel_557.Location = New System.Drawing.Point(452, 976)
        Me._ctlLabel_557.Name = "_ctlLabel_557"
        Me._ctlLabel_557.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_557.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_557.TabIndex = 556
        '
        '_ctlLabel_558
        '
        Me._ctlLabel_558.AutoSize = True
        Me._ctlLabel_558.BackColor = System.Drawing.Color.White
        Me._ctlLabel_558.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_558.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_558.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_558, CType(558, Short))
        Me._ctlLabel_558.Location = New System.Drawing.Point(472, 976)
        Me._ctlLabel_558.Name = "_ctlLabel_558"
        Me._ctlLabel_558.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_558.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_558.TabIndex = 557
        '
        '_ctlLabel_559
        '
        Me._ctlLabel_559.AutoSize = True
        Me._ctlLabel_559.BackColor = System.Drawing.Color.White
        Me._ctlLabel_559.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_559.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_559.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_559, CType(559, Short))
        Me._ctlLabel_559.Location = New System.Drawing.Point(525, 976)
        Me._ctlLabel_559.Name = "_ctlLabel_559"
        Me._ctlLabel_559.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_559.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_559.TabIndex = 558
        '
        '_ctlLabel_560
        '
        Me._ctlLabel_560.AutoSize = True
        Me._ctlLabel_560.BackColor = System.Drawing.Color.White
        Me._ctlLabel_560.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_560.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_560.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_560, CType(560, Short))
        Me._ctlLabel_560.Location = New System.Drawing.Point(598, 976)
        Me._ctlLabel_560.Name = "_ctlLabel_560"
        Me._ctlLabel_560.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_560.Size = New System.Drawing.Size(156, 14)
        Me._ctlLabel_560.TabIndex = 559
        Me._ctlLabel_560.Text = "©ACORD CORPORATION 1988"
        '
        '_ctlLabel_561
        '
        Me._ctlLabel_561.AutoSize = True
        Me._ctlLabel_561.BackColor = System.Drawing.Color.White
        Me._ctlLabel_561.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_561.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_561.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_561, CType(561, Short))
        Me._ctlLabel_561.Location = New System.Drawing.Point(607, 976)
        Me._ctlLabel_561.Name = "_ctlLabel_561"
        Me._ctlLabel_561.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_561.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_561.TabIndex = 560
        '
        '_ctlLabel_562
        '
        Me._ctlLabel_562.AutoSize = True
        Me._ctlLabel_562.BackColor = System.Drawing.Color.White
        Me._ctlLabel_562.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_562.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_562.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_562, CType(562, Short))
        Me._ctlLabel_562.Location = New System.Drawing.Point(651, 976)
        Me._ctlLabel_562.Name = "_ctlLabel_562"
        Me._ctlLabel_562.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_562.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_562.TabIndex = 561
        '
        '_ctlLabel_563
        '
        Me._ctlLabel_563.AutoSize = True
        Me._ctlLabel_563.BackColor = System.Drawing.Color.White
        Me._ctlLabel_563.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_563.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_563.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_563, CType(563, Short))
        Me._ctlLabel_563.Location = New System.Drawing.Point(735, 976)
        Me._ctlLabel_563.Name = "_ctlLabel_563"
        Me._ctlLabel_563.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_563.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_563.TabIndex = 562
        '
        'MainMenu1
        '
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(780, 24)
        Me.MainMenu1.TabIndex = 1001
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
        'mnuClose
        '
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Size = New System.Drawing.Size(45, 20)
        Me.mnuClose.Text = "&Close"
        '
        '_ctlLabel_24
        '
        Me._ctlLabel_24.AutoSize = True
        Me._ctlLabel_24.BackColor = System.Drawing.Color.White
        Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ctlLabel_24.Location = New System.Drawing.Point(750, 6)
        Me._ctlLabel_24.Name = "_ctlLabel_24"
        Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_24.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_24.TabIndex = 23
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me._ctlLabel_124)
        Me.Panel1.Controls.Add(Me._ctlLabel_23)
        Me.Panel1.Controls.Add(Me._ctlLabel_21)
        Me.Panel1.Controls.Add(Me._TextBox_1)
        Me.Panel1.Controls.Add(Me._TextBox_2)
        Me.Panel1.Controls.Add(Me._TextBox_3)
        Me.Panel1.Controls.Add(Me._TextBox_4)
        Me.Panel1.Controls.Add(Me._TextBox_5)
        Me.Panel1.Controls.Add(Me._TextBox_6)
        Me.Panel1.Controls.Add(Me._TextBox_7)
        Me.Panel1.Controls.Add(Me._TextBox_8)
        Me.Panel1.Controls.Add(Me._TextBox_9)
        Me.Panel1.Controls.Add(Me._TextBox_10)
        Me.Panel1.Controls.Add(Me._TextBox_11)
        Me.Panel1.Controls.Add(Me._TextBox_12)
        Me.Panel1.Controls.Add(Me._TextBox_13)
        Me.Panel1.Controls.Add(Me._TextBox_14)
        Me.Panel1.Controls.Add(Me._TextBox_15)
        Me.Panel1.Controls.Add(Me._ctlLabel_13)
        Me.Panel1.Controls.Add(Me._Check_1)
        Me.Panel1.Controls.Add(Me._TextBox_16)
        Me.Panel1.Controls.Add(Me._TextBox_17)
        Me.Panel1.Controls.Add(Me._TextBox_18)
        Me.Panel1.Controls.Add(Me._TextBox_19)
        Me.Panel1.Controls.Add(Me._TextBox_20)
        Me.Panel1.Controls.Add(Me._Check_2)
        Me.Panel1.Controls.Add(Me._Check_3)
        Me.Panel1.Controls.Add(Me._Check_4)
        Me.Panel1.Controls.Add(Me._Check_5)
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
        Me.Panel1.Controls.Add(Me._TextBox_51)
        Me.Panel1.Controls.Add(Me._TextBox_52)
        Me.Panel1.Controls.Add(Me._TextBox_53)
        Me.Panel1.Controls.Add(Me._TextBox_54)
        Me.Panel1.Controls.Add(Me._TextBox_55)
        Me.Panel1.Controls.Add(Me._Check_6)
        Me.Panel1.Controls.Add(Me._Check_7)
        Me.Panel1.Controls.Add(Me._TextBox_56)
        Me.Panel1.Controls.Add(Me._TextBox_57)
        Me.Panel1.Controls.Add(Me._TextBox_58)
        Me.Panel1.Controls.Add(Me._TextBox_59)
        Me.Panel1.Controls.Add(Me._TextBox_60)
        Me.Panel1.Controls.Add(Me._TextBox_61)
        Me.Panel1.Controls.Add(Me._TextBox_62)
        Me.Panel1.Controls.Add(Me._TextBox_63)
        Me.Panel1.Controls.Add(Me._TextBox_64)
        Me.Panel1.Controls.Add(Me._TextBox_65)
        Me.Panel1.Controls.Add(Me._TextBox_66)
        Me.Panel1.Controls.Add(Me._TextBox_67)
        Me.Panel1.Controls.Add(Me._TextBox_68)
        Me.Panel1.Controls.Add(Me._TextBox_69)
        Me.Panel1.Controls.Add(Me._TextBox_70)
        Me.Panel1.Controls.Add(Me._TextBox_71)
        Me.Panel1.Controls.Add(Me._TextBox_72)
        Me.Panel1.Controls.Add(Me._TextBox_73)
        Me.Panel1.Controls.Add(Me._Check_8)
        Me.Panel1.Controls.Add(Me._TextBox_74)
        Me.Panel1.Controls.Add(Me._TextBox_75)
        Me.Panel1.Controls.Add(Me._TextBox_76)
        Me.Panel1.Controls.Add(Me._TextBox_77)
        Me.Panel1.Controls.Add(Me._TextBox_78)
        Me.Panel1.Controls.Add(Me._TextBox_79)
        Me.Panel1.Controls.Add(Me._TextBox_80)
        Me.Panel1.Controls.Add(Me._Check_9)
        Me.Panel1.Controls.Add(Me._Check_10)
        Me.Panel1.Controls.Add(Me._TextBox_81)
        Me.Panel1.Controls.Add(Me._TextBox_82)
        Me.Panel1.Controls.Add(Me._TextBox_83)
        Me.Panel1.Controls.Add(Me._TextBox_84)
        Me.Panel1.Controls.Add(Me._TextBox_85)
        Me.Panel1.Controls.Add(Me._Check_11)
        Me.Panel1.Controls.Add(Me._Check_12)
        Me.Panel1.Controls.Add(Me._TextBox_86)
        Me.Panel1.Controls.Add(Me._TextBox_87)
        Me.Panel1.Controls.Add(Me._TextBox_88)
        Me.Panel1.Controls.Add(Me._Check_13)
        Me.Panel1.Controls.Add(Me._Check_14)
        Me.Panel1.Controls.Add(Me._TextBox_89)
        Me.Panel1.Controls.Add(Me._TextBox_90)
        Me.Panel1.Controls.Add(Me._TextBox_91)
        Me.Panel1.Controls.Add(Me._TextBox_92)
        Me.Panel1.Controls.Add(Me._TextBox_93)
        Me.Panel1.Controls.Add(Me._TextBox_94)
        Me.Panel1.Controls.Add(Me._TextBox_95)
        Me.Panel1.Controls.Add(Me._Check_15)
        Me.Panel1.Controls.Add(Me._TextBox_96)
        Me.Panel1.Controls.Add(Me._TextBox_97)
        Me.Panel1.Controls.Add(Me._TextBox_98)
        Me.Panel1.Controls.Add(Me._TextBox_99)
        Me.Panel1.Controls.Add(Me._TextBox_100)
        Me.Panel1.Controls.Add(Me._TextBox_101)
        Me.Panel1.Controls.Add(Me._TextBox_102)
        Me.Panel1.Controls.Add(Me._Check_16)
        Me.Panel1.Controls.Add(Me._Check_17)
        Me.Panel1.Controls.Add(Me._Check_18)
        Me.Panel1.Controls.Add(Me._TextBox_103)
        Me.Panel1.Controls.Add(Me._TextBox_104)
        Me.Panel1.Controls.Add(Me._TextBox_105)
        Me.Panel1.Controls.Add(Me._TextBox_106)
        Me.Panel1.Controls.Add(Me._Check_19)
        Me.Panel1.Controls.Add(Me._Check_20)
        Me.Panel1.Controls.Add(Me._Check_21)
        Me.Panel1.Controls.Add(Me._TextBox_107)
        Me.Panel1.Controls.Add(Me._TextBox_108)
        Me.Panel1.Controls.Add(Me._TextBox_109)
        Me.Panel1.Controls.Add(Me._TextBox_110)
        Me.Panel1.Controls.Add(Me._Check_22)
        Me.Panel1.Controls.Add(Me._Check_23)
        Me.Panel1.Controls.Add(Me._TextBox_111)
        Me.Panel1.Controls.Add(Me._TextBox_112)
        Me.Panel1.Controls.Add(Me._TextBox_113)
        Me.Panel1.Controls.Add(Me._Check_24)
        Me.Panel1.Controls.Add(Me._Check_25)
        Me.Panel1.Controls.Add(Me._TextBox_114)
        Me.Panel1.Controls.Add(Me._TextBox_115)
        Me.Panel1.Controls.Add(Me._TextBox_116)
        Me.Panel1.Controls.Add(Me._TextBox_117)
        Me.Panel1.Controls.Add(Me._TextBox_118)
        Me.Panel1.Controls.Add(Me._TextBox_119)
        Me.Panel1.Controls.Add(Me._TextBox_120)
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
        Me.Panel1.Controls.Add(Me._ctlLine_163)
        Me.Panel1.Controls.Add(Me._ctlLine_164)
        Me.Panel1.Controls.Add(Me._ctlLine_165)
        Me.Panel1.Controls.Add(Me._ctlLine_166)
        Me.Panel1.Controls.Add(Me._ctlLine_167)
        Me.Panel1.Controls.Add(Me._ctlLine_168)
        Me.Panel1.Controls.Add(Me._ctlLine_169)
        Me.Panel1.Controls.Add(Me._ctlLine_170)
        Me.Panel1.Controls.Add(Me._ctlLine_171)
        Me.Panel1.Controls.Add(Me._ctlLine_172)
        Me.Panel1.Controls.Add(Me._ctlLine_173)
        Me.Panel1.Controls.Add(Me._ctlLine_174)
        Me.Panel1.Controls.Add(Me._ctlLine_175)
        Me.Panel1.Controls.Add(Me._ctlLine_176)
        Me.Panel1.Controls.Add(Me._ctlLine_177)
        Me.Panel1.Controls.Add(Me._ctlLine_178)
        Me.Panel1.Controls.Add(Me._ctlLine_179)
        Me.Panel1.Controls.Add(Me._ctlLine_180)
        Me.Panel1.Controls.Add(Me._ctlLine_181)
        Me.Panel1.Controls.Add(Me._ctlLine_182)
        Me.Panel1.Controls.Add(Me._ctlLine_183)
        Me.Panel1.Controls.Add(Me._ctlLine_184)
        Me.Panel1.Controls.Add(Me._ctlLine_185)
        Me.Panel1.Controls.Add(Me._ctlLine_186)
        Me.Panel1.Controls.Add(Me._ctlLine_187)
        Me.Panel1.Controls.Add(Me._ctlLine_188)
        Me.Panel1.Controls.Add(Me._ctlLine_189)
        Me.Panel1.Controls.Add(Me._ctlLine_190)
        Me.Panel1.Controls.Add(Me._ctlLine_191)
        Me.Panel1.Controls.Add(Me._ctlLine_192)
        Me.Panel1.Controls.Add(Me._ctlLine_193)
        Me.Panel1.Controls.Add(Me._ctlLine_194)
        Me.Panel1.Controls.Add(Me._ctlLine_195)
        Me.Panel1.Controls.Add(Me._ctlLine_196)
        Me.Panel1.Controls.Add(Me._ctlLine_197)
        Me.Panel1.Controls.Add(Me._ctlLine_198)
        Me.Panel1.Controls.Add(Me._ctlLine_199)
        Me.Panel1.Controls.Add(Me._ctlLine_200)
        Me.Panel1.Controls.Add(Me._ctlLine_201)
        Me.Panel1.Controls.Add(Me._ctlLine_202)
        Me.Panel1.Controls.Add(Me._ctlLine_203)
        Me.Panel1.Controls.Add(Me._ctlLine_204)
        Me.Panel1.Controls.Add(Me._ctlLine_205)
        Me.Panel1.Controls.Add(Me._ctlLine_206)
        Me.Panel1.Controls.Add(Me._ctlLine_207)
        Me.Panel1.Controls.Add(Me._ctlLine_208)
        Me.Panel1.Controls.Add(Me._ctlLine_209)
        Me.Panel1.Controls.Add(Me._ctlLine_210)
        Me.Panel1.Controls.Add(Me._ctlLine_211)
        Me.Panel1.Controls.Add(Me._ctlLine_212)
        Me.Panel1.Controls.Add(Me._ctlLine_213)
        Me.Panel1.Controls.Add(Me._ctlLine_214)
        Me.Panel1.Controls.Add(Me._ctlLine_215)
        Me.Panel1.Controls.Add(Me._ctlLine_216)
        Me.Panel1.Controls.Add(Me._ctlLine_217)
        Me.Panel1.Controls.Add(Me._ctlLine_218)
        Me.Panel1.Controls.Add(Me._ctlLine_219)
        Me.Panel1.Controls.Add(Me._ctlLine_220)
        Me.Panel1.Controls.Add(Me._ctlLine_221)
        Me.Panel1.Controls.Add(Me._ctlLine_222)
        Me.Panel1.Controls.Add(Me._ctlLine_223)
        Me.Panel1.Controls.Add(Me._ctlLine_224)
        Me.Panel1.Controls.Add(Me._ctlLine_225)
        Me.Panel1.Controls.Add(Me._ctlLine_226)
        Me.Panel1.Controls.Add(Me._ctlLine_227)
        Me.Panel1.Controls.Add(Me._ctlLine_228)
        Me.Panel1.Controls.Add(Me._ctlLine_229)
        Me.Panel1.Controls.Add(Me._ctlLine_230)
    End Sub

End Class
