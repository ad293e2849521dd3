Partial Class frmWorkP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        Me._ctlLabel_543.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_543.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_543, CType(543, Short))
        Me._ctlLabel_543.Location = New System.Drawing.Point(6, 785)
        Me._ctlLabel_543.Name = "_ctlLabel_543"
        Me._ctlLabel_543.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_543.Size = New System.Drawing.Size(162, 10)
        Me._ctlLabel_543.TabIndex = 519
        Me._ctlLabel_543.Text = "15 . ARE ATHLETIC TEAMS SPONSORED ?"
        Me._ctlLabel_544.AutoSize = True
        Me._ctlLabel_544.BackColor = System.Drawing.Color.White
        Me._ctlLabel_544.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_544.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_544.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_544, CType(544, Short))
        Me._ctlLabel_544.Location = New System.Drawing.Point(16, 785)
        Me._ctlLabel_544.Name = "_ctlLabel_544"
        Me._ctlLabel_544.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_544.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_544.TabIndex = 520
        '_ctlLabel_545
        Me._ctlLabel_545.AutoSize = True
        Me._ctlLabel_545.BackColor = System.Drawing.Color.White
        Me._ctlLabel_545.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_545.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_545.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_545, CType(545, Short))
        Me._ctlLabel_545.Location = New System.Drawing.Point(21, 785)
        Me._ctlLabel_545.Name = "_ctlLabel_545"
        Me._ctlLabel_545.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_545.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_545.TabIndex = 521
        '_ctlLabel_546
        Me._ctlLabel_546.AutoSize = True
        Me._ctlLabel_546.BackColor = System.Drawing.Color.White
        Me._ctlLabel_546.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_546.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_546.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_546, CType(546, Short))
        Me._ctlLabel_546.Location = New System.Drawing.Point(39, 785)
        Me._ctlLabel_546.Name = "_ctlLabel_546"
        Me._ctlLabel_546.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_546.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_546.TabIndex = 522
        '_ctlLabel_547
        Me._ctlLabel_547.AutoSize = True
        Me._ctlLabel_547.BackColor = System.Drawing.Color.White
        Me._ctlLabel_547.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_547.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_547.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_547, CType(547, Short))
        Me._ctlLabel_547.Location = New System.Drawing.Point(80, 785)
        Me._ctlLabel_547.Name = "_ctlLabel_547"
        Me._ctlLabel_547.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_547.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_547.TabIndex = 523
        '_ctlLabel_548
        Me._ctlLabel_548.AutoSize = True
        Me._ctlLabel_548.BackColor = System.Drawing.Color.White
        Me._ctlLabel_548.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_548.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_548.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_548, CType(548, Short))
        Me._ctlLabel_548.Location = New System.Drawing.Point(110, 785)
        Me._ctlLabel_548.Name = "_ctlLabel_548"
        Me._ctlLabel_548.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_548.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_548.TabIndex = 524
        '_ctlLabel_549
        Me._ctlLabel_549.AutoSize = True
        Me._ctlLabel_549.BackColor = System.Drawing.Color.White
        Me._ctlLabel_549.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_549.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_549.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_549, CType(549, Short))
        Me._ctlLabel_549.Location = New System.Drawing.Point(159, 785)
        Me._ctlLabel_549.Name = "_ctlLabel_549"
        Me._ctlLabel_549.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_549.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_549.TabIndex = 525
        '_ctlLabel_550
        Me._ctlLabel_550.AutoSize = True
        Me._ctlLabel_550.BackColor = System.Drawing.Color.White
        Me._ctlLabel_550.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_550.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_550.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_550, CType(550, Short))
        Me._ctlLabel_550.Location = New System.Drawing.Point(395, 781)
        Me._ctlLabel_550.Name = "_ctlLabel_550"
        Me._ctlLabel_550.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_550.Size = New System.Drawing.Size(24, 10)
        Me._ctlLabel_550.TabIndex = 526
        Me._ctlLabel_550.Text = "INFO"
        '_ctlLabel_551
        Me._ctlLabel_551.AutoSize = True
        Me._ctlLabel_551.BackColor = System.Drawing.Color.White
        Me._ctlLabel_551.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_551.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_551.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_551, CType(551, Short))
        Me._ctlLabel_551.Location = New System.Drawing.Point(443, 785)
        Me._ctlLabel_551.Name = "_ctlLabel_551"
        Me._ctlLabel_551.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_551.Size = New System.Drawing.Size(32, 10)
        Me._ctlLabel_551.TabIndex = 527
        Me._ctlLabel_551.Text = "NAME :"
        '_ctlLabel_552
        Me._ctlLabel_552.AutoSize = True
        Me._ctlLabel_552.BackColor = System.Drawing.Color.White
        Me._ctlLabel_552.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_552.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_552.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_552, CType(552, Short))
        Me._ctlLabel_552.Location = New System.Drawing.Point(466, 785)
        Me._ctlLabel_552.Name = "_ctlLabel_552"
        Me._ctlLabel_552.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_552.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_552.TabIndex = 528
        '_ctlLabel_553
        Me._ctlLabel_553.AutoSize = True
        Me._ctlLabel_553.BackColor = System.Drawing.Color.White
        Me._ctlLabel_553.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_553.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_553.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_553, CType(553, Short))
        Me._ctlLabel_553.Location = New System.Drawing.Point(6, 800)
        Me._ctlLabel_553.Name = "_ctlLabel_553"
        Me._ctlLabel_553.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_553.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_553.TabIndex = 529
        '_ctlLabel_554
        Me._ctlLabel_554.AutoSize = True
        Me._ctlLabel_554.BackColor = System.Drawing.Color.White
        Me._ctlLabel_554.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_554.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_554.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_554, CType(554, Short))
        Me._ctlLabel_554.Location = New System.Drawing.Point(66, 800)
        Me._ctlLabel_554.Name = "_ctlLabel_554"
        Me._ctlLabel_554.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_554.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_554.TabIndex = 530
        '_ctlLabel_555
        Me._ctlLabel_555.AutoSize = True
        Me._ctlLabel_555.BackColor = System.Drawing.Color.White
        Me._ctlLabel_555.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_555.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_555.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_555, CType(555, Short))
        Me._ctlLabel_555.Location = New System.Drawing.Point(78, 800)
        Me._ctlLabel_555.Name = "_ctlLabel_555"
        Me._ctlLabel_555.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_555.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_555.TabIndex = 531
        '_ctlLabel_556
        Me._ctlLabel_556.AutoSize = True
        Me._ctlLabel_556.BackColor = System.Drawing.Color.White
        Me._ctlLabel_556.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_556.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_556.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_556, CType(556, Short))
        Me._ctlLabel_556.Location = New System.Drawing.Point(132, 800)
        Me._ctlLabel_556.Name = "_ctlLabel_556"
        Me._ctlLabel_556.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_556.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_556.TabIndex = 532
        '_ctlLabel_557
        Me._ctlLabel_557.AutoSize = True
        Me._ctlLabel_557.BackColor = System.Drawing.Color.White
        Me._ctlLabel_557.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_557.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_557.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_557, CType(557, Short))
        Me._ctlLabel_557.Location = New System.Drawing.Point(139, 800)
        Me._ctlLabel_557.Name = "_ctlLabel_557"
        Me._ctlLabel_557.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_557.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_557.TabIndex = 533
        '_ctlLabel_558
        Me._ctlLabel_558.AutoSize = True
        Me._ctlLabel_558.BackColor = System.Drawing.Color.White
        Me._ctlLabel_558.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_558.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_558.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_558, CType(558, Short))
        Me._ctlLabel_558.Location = New System.Drawing.Point(151, 800)
        Me._ctlLabel_558.Name = "_ctlLabel_558"
        Me._ctlLabel_558.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_558.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_558.TabIndex = 534
        '_ctlLabel_559
        Me._ctlLabel_559.AutoSize = True
        Me._ctlLabel_559.BackColor = System.Drawing.Color.White
        Me._ctlLabel_559.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_559.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_559.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_559, CType(559, Short))
        Me._ctlLabel_559.Location = New System.Drawing.Point(163, 800)
        Me._ctlLabel_559.Name = "_ctlLabel_559"
        Me._ctlLabel_559.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_559.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_559.TabIndex = 535
        '_ctlLabel_560
        Me._ctlLabel_560.AutoSize = True
        Me._ctlLabel_560.BackColor = System.Drawing.Color.White
        Me._ctlLabel_560.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_560.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_560.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_560, CType(560, Short))
        Me._ctlLabel_560.Location = New System.Drawing.Point(173, 800)
        Me._ctlLabel_560.Name = "_ctlLabel_560"
        Me._ctlLabel_560.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_560.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_560.TabIndex = 536
        '_ctlLabel_561
        Me._ctlLabel_561.AutoSize = True
        Me._ctlLabel_561.BackColor = System.Drawing.Color.White
        Me._ctlLabel_561.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_561.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_561.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_561, CType(561, Short))
        Me._ctlLabel_561.Location = New System.Drawing.Point(205, 800)
        Me._ctlLabel_561.Name = "_ctlLabel_561"
        Me._ctlLabel_561.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_561.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_561.TabIndex = 537
        '_ctlLabel_562
        Me._ctlLabel_562.AutoSize = True
        Me._ctlLabel_562.BackColor = System.Drawing.Color.White
        Me._ctlLabel_562.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_562.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_562.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_562, CType(562, Short))
        Me._ctlLabel_562.Location = New System.Drawing.Point(222, 800)
        Me._ctlLabel_562.Name = "_ctlLabel_562"
        Me._ctlLabel_562.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_562.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_562.TabIndex = 538
        '_ctlLabel_563
        Me._ctlLabel_563.AutoSize = True
        Me._ctlLabel_563.BackColor = System.Drawing.Color.White
        Me._ctlLabel_563.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_563.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_563.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_563, CType(563, Short))
        Me._ctlLabel_563.Location = New System.Drawing.Point(284, 800)
        Me._ctlLabel_563.Name = "_ctlLabel_563"
        Me._ctlLabel_563.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_563.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_563.TabIndex = 539
        '_ctlLabel_564
        Me._ctlLabel_564.AutoSize = True
        Me._ctlLabel_564.BackColor = System.Drawing.Color.White
        Me._ctlLabel_564.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_564.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_564.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_564, CType(564, Short))
        Me._ctlLabel_564.Location = New System.Drawing.Point(329, 800)
        Me._ctlLabel_564.Name = "_ctlLabel_564"
        Me._ctlLabel_564.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_564.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_564.TabIndex = 540
        '_ctlLabel_565
        Me._ctlLabel_565.AutoSize = True
        Me._ctlLabel_565.BackColor = System.Drawing.Color.White
        Me._ctlLabel_565.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_565.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_565.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_565, CType(565, Short))
        Me._ctlLabel_565.Location = New System.Drawing.Point(358, 800)
        Me._ctlLabel_565.Name = "_ctlLabel_565"
        Me._ctlLabel_565.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_565.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_565.TabIndex = 541
        '_ctlLabel_566
        Me._ctlLabel_566.AutoSize = True
        Me._ctlLabel_566.BackColor = System.Drawing.Color.White
        Me._ctlLabel_566.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_566.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_566.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_566, CType(566, Short))
        Me._ctlLabel_566.Location = New System.Drawing.Point(364, 800)
        Me._ctlLabel_566.Name = "_ctlLabel_566"
        Me._ctlLabel_566.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_566.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_566.TabIndex = 542
        '_ctlLabel_567
        Me._ctlLabel_567.AutoSize = True
        Me._ctlLabel_567.BackColor = System.Drawing.Color.White
        Me._ctlLabel_567.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_567.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_567.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_567, CType(567, Short))
        Me._ctlLabel_567.Location = New System.Drawing.Point(427, 800)
        Me._ctlLabel_567.Name = "_ctlLabel_567"
        Me._ctlLabel_567.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_567.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_567.TabIndex = 543
        '_ctlLabel_568
        Me._ctlLabel_568.AutoSize = True
        Me._ctlLabel_568.BackColor = System.Drawing.Color.White
        Me._ctlLabel_568.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_568.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_568.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_568, CType(568, Short))
        Me._ctlLabel_568.Location = New System.Drawing.Point(444, 800)
        Me._ctlLabel_568.Name = "_ctlLabel_568"
        Me._ctlLabel_568.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_568.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_568.TabIndex = 544
        '_ctlLabel_569
        Me._ctlLabel_569.AutoSize = True
        Me._ctlLabel_569.BackColor = System.Drawing.Color.White
        Me._ctlLabel_569.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_569.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_569.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_569, CType(569, Short))
        Me._ctlLabel_569.Location = New System.Drawing.Point(506, 800)
        Me._ctlLabel_569.Name = "_ctlLabel_569"
        Me._ctlLabel_569.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_569.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_569.TabIndex = 545
        '_ctlLabel_570
        Me._ctlLabel_570.AutoSize = True
        Me._ctlLabel_570.BackColor = System.Drawing.Color.White
        Me._ctlLabel_570.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_570.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_570.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_570, CType(570, Short))
        Me._ctlLabel_570.Location = New System.Drawing.Point(576, 800)
        Me._ctlLabel_570.Name = "_ctlLabel_570"
        Me._ctlLabel_570.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_570.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_570.TabIndex = 546
        '_ctlLabel_571
        Me._ctlLabel_571.AutoSize = True
        Me._ctlLabel_571.BackColor = System.Drawing.Color.White
        Me._ctlLabel_571.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_571.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_571.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_571, CType(571, Short))
        Me._ctlLabel_571.Location = New System.Drawing.Point(593, 800)
        Me._ctlLabel_571.Name = "_ctlLabel_571"
        Me._ctlLabel_571.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_571.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_571.TabIndex = 547
        '_ctlLabel_572
        Me._ctlLabel_572.AutoSize = True
        Me._ctlLabel_572.BackColor = System.Drawing.Color.White
        Me._ctlLabel_572.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_572.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_572.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_572, CType(572, Short))
        Me._ctlLabel_572.Location = New System.Drawing.Point(617, 800)
        Me._ctlLabel_572.Name = "_ctlLabel_572"
        Me._ctlLabel_572.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_572.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_572.TabIndex = 548
        '_ctlLabel_573
        Me._ctlLabel_573.AutoSize = True
        Me._ctlLabel_573.BackColor = System.Drawing.Color.White
        Me._ctlLabel_573.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_573.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_573.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_573, CType(573, Short))
        Me._ctlLabel_573.Location = New System.Drawing.Point(652, 800)
        Me._ctlLabel_573.Name = "_ctlLabel_573"
        Me._ctlLabel_573.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_573.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_573.TabIndex = 549
        '_ctlLabel_574
        Me._ctlLabel_574.AutoSize = True
        Me._ctlLabel_574.BackColor = System.Drawing.Color.White
        Me._ctlLabel_574.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_574.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_574.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_574, CType(574, Short))
        Me._ctlLabel_574.Location = New System.Drawing.Point(668, 800)
        Me._ctlLabel_574.Name = "_ctlLabel_574"
        Me._ctlLabel_574.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_574.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_574.TabIndex = 550
        '_ctlLabel_575
        Me._ctlLabel_575.AutoSize = True
        Me._ctlLabel_575.BackColor = System.Drawing.Color.White
        Me._ctlLabel_575.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_575.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_575.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_575, CType(575, Short))
        Me._ctlLabel_575.Location = New System.Drawing.Point(679, 800)
        Me._ctlLabel_575.Name = "_ctlLabel_575"
        Me._ctlLabel_575.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_575.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_575.TabIndex = 551
        '_ctlLabel_576
        Me._ctlLabel_576.AutoSize = True
        Me._ctlLabel_576.BackColor = System.Drawing.Color.White
        Me._ctlLabel_576.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_576.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_576.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_576, CType(576, Short))
        Me._ctlLabel_576.Location = New System.Drawing.Point(729, 800)
        Me._ctlLabel_576.Name = "_ctlLabel_576"
        Me._ctlLabel_576.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_576.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_576.TabIndex = 552
        '_ctlLabel_577
        Me._ctlLabel_577.AutoSize = True
        Me._ctlLabel_577.BackColor = System.Drawing.Color.White
        Me._ctlLabel_577.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_577.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_577.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_577, CType(577, Short))
        Me._ctlLabel_577.Location = New System.Drawing.Point(752, 800)
        Me._ctlLabel_577.Name = "_ctlLabel_577"
        Me._ctlLabel_577.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_577.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_577.TabIndex = 553
        '_ctlLabel_578
        Me._ctlLabel_578.AutoSize = True
        Me._ctlLabel_578.BackColor = System.Drawing.Color.White
        Me._ctlLabel_578.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_578.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_578.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_578, CType(578, Short))
        Me._ctlLabel_578.Location = New System.Drawing.Point(6, 809)
        Me._ctlLabel_578.Name = "_ctlLabel_578"
        Me._ctlLabel_578.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_578.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_578.TabIndex = 554
        '_ctlLabel_579
        Me._ctlLabel_579.AutoSize = True
        Me._ctlLabel_579.BackColor = System.Drawing.Color.White
        Me._ctlLabel_579.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_579.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_579.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_579, CType(579, Short))
        Me._ctlLabel_579.Location = New System.Drawing.Point(63, 809)
        Me._ctlLabel_579.Name = "_ctlLabel_579"
        Me._ctlLabel_579.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_579.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_579.TabIndex = 555
        '_ctlLabel_580
        Me._ctlLabel_580.AutoSize = True
        Me._ctlLabel_580.BackColor = System.Drawing.Color.White
        Me._ctlLabel_580.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_580.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_580.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_580, CType(580, Short))
        Me._ctlLabel_580.Location = New System.Drawing.Point(136, 809)
        Me._ctlLabel_580.Name = "_ctlLabel_580"
        Me._ctlLabel_580.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_580.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_580.TabIndex = 556
        '_ctlLabel_581
        Me._ctlLabel_581.AutoSize = True
        Me._ctlLabel_581.BackColor = System.Drawing.Color.White
        Me._ctlLabel_581.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_581.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_581.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_581, CType(581, Short))
        Me._ctlLabel_581.Location = New System.Drawing.Point(158, 809)
        Me._ctlLabel_581.Name = "_ctlLabel_581"
        Me._ctlLabel_581.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_581.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_581.TabIndex = 557
        '_ctlLabel_582
        Me._ctlLabel_582.AutoSize = True
        Me._ctlLabel_582.BackColor = System.Drawing.Color.White
        Me._ctlLabel_582.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_582.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_582.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_582, CType(582, Short))
        Me._ctlLabel_582.Location = New System.Drawing.Point(180, 809)
        Me._ctlLabel_582.Name = "_ctlLabel_582"
        Me._ctlLabel_582.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_582.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_582.TabIndex = 558
        '_ctlLabel_583
        Me._ctlLabel_583.AutoSize = True
        Me._ctlLabel_583.BackColor = System.Drawing.Color.White
        Me._ctlLabel_583.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_583.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_583.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_583, CType(583, Short))
        Me._ctlLabel_583.Location = New System.Drawing.Point(226, 809)
        Me._ctlLabel_583.Name = "_ctlLabel_583"
        Me._ctlLabel_583.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_583.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_583.TabIndex = 559
        '_ctlLabel_584
        Me._ctlLabel_584.AutoSize = True
        Me._ctlLabel_584.BackColor = System.Drawing.Color.White
        Me._ctlLabel_584.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_584.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_584.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_584, CType(584, Short))
        Me._ctlLabel_584.Location = New System.Drawing.Point(242, 809)
        Me._ctlLabel_584.Name = "_ctlLabel_584"
        Me._ctlLabel_584.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_584.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_584.TabIndex = 560
        '_ctlLabel_585
        Me._ctlLabel_585.AutoSize = True
        Me._ctlLabel_585.BackColor = System.Drawing.Color.White
        Me._ctlLabel_585.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_585.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_585.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_585, CType(585, Short))
        Me._ctlLabel_585.Location = New System.Drawing.Point(308, 809)
        Me._ctlLabel_585.Name = "_ctlLabel_585"
        Me._ctlLabel_585.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_585.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_585.TabIndex = 561
        '_ctlLabel_586
        Me._ctlLabel_586.AutoSize = True
        Me._ctlLabel_586.BackColor = System.Drawing.Color.White
        Me._ctlLabel_586.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_586.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_586.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_586, CType(586, Short))
        Me._ctlLabel_586.Location = New System.Drawing.Point(341, 809)
        Me._ctlLabel_586.Name = "_ctlLabel_586"
        Me._ctlLabel_586.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_586.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_586.TabIndex = 562
        '_ctlLabel_587
        Me._ctlLabel_587.AutoSize = True
        Me._ctlLabel_587.BackColor = System.Drawing.Color.White
        Me._ctlLabel_587.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_587.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_587.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_587, CType(587, Short))
        Me._ctlLabel_587.Location = New System.Drawing.Point(347, 809)
        Me._ctlLabel_587.Name = "_ctlLabel_587"
        Me._ctlLabel_587.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_587.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_587.TabIndex = 563
        '_ctlLabel_588
        Me._ctlLabel_588.AutoSize = True
        Me._ctlLabel_588.BackColor = System.Drawing.Color.White
        Me._ctlLabel_588.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_588.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_588.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_588, CType(588, Short))
        Me._ctlLabel_588.Location = New System.Drawing.Point(401, 809)
        Me._ctlLabel_588.Name = "_ctlLabel_588"
        Me._ctlLabel_588.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_588.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_588.TabIndex = 564
        '_ctlLabel_589
        Me._ctlLabel_589.AutoSize = True
        Me._ctlLabel_589.BackColor = System.Drawing.Color.White
        Me._ctlLabel_589.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_589.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_589.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_589, CType(589, Short))
        Me._ctlLabel_589.Location = New System.Drawing.Point(445, 809)
        Me._ctlLabel_589.Name = "_ctlLabel_589"
        Me._ctlLabel_589.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_589.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_589.TabIndex = 565
        '_ctlLabel_590
        Me._ctlLabel_590.AutoSize = True
        Me._ctlLabel_590.BackColor = System.Drawing.Color.White
        Me._ctlLabel_590.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_590.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_590.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_590, CType(590, Short))
        Me._ctlLabel_590.Location = New System.Drawing.Point(518, 809)
        Me._ctlLabel_590.Name = "_ctlLabel_590"
        Me._ctlLabel_590.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_590.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_590.TabIndex = 566
        '_ctlLabel_591
        Me._ctlLabel_591.AutoSize = True
        Me._ctlLabel_591.BackColor = System.Drawing.Color.White
        Me._ctlLabel_591.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_591.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_591.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_591, CType(591, Short))
        Me._ctlLabel_591.Location = New System.Drawing.Point(525, 809)
        Me._ctlLabel_591.Name = "_ctlLabel_591"
        Me._ctlLabel_591.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_591.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_591.TabIndex = 567
        '_ctlLabel_592
        Me._ctlLabel_592.AutoSize = True
        Me._ctlLabel_592.BackColor = System.Drawing.Color.White
        Me._ctlLabel_592.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_592.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_592.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_592, CType(592, Short))
        Me._ctlLabel_592.Location = New System.Drawing.Point(555, 809)
        Me._ctlLabel_592.Name = "_ctlLabel_592"
        Me._ctlLabel_592.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_592.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_592.TabIndex = 568
        '_ctlLabel_593
        Me._ctlLabel_593.AutoSize = True
        Me._ctlLabel_593.BackColor = System.Drawing.Color.White
        Me._ctlLabel_593.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_593.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_593.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_593, CType(593, Short))
        Me._ctlLabel_593.Location = New System.Drawing.Point(579, 809)
        Me._ctlLabel_593.Name = "_ctlLabel_593"
        Me._ctlLabel_593.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_593.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_593.TabIndex = 569
        '_ctlLabel_594
        Me._ctlLabel_594.AutoSize = True
        Me._ctlLabel_594.BackColor = System.Drawing.Color.White
        Me._ctlLabel_594.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_594.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_594.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_594, CType(594, Short))
        Me._ctlLabel_594.Location = New System.Drawing.Point(616, 809)
        Me._ctlLabel_594.Name = "_ctlLabel_594"
        Me._ctlLabel_594.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_594.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_594.TabIndex = 570
        '_ctlLabel_595
        Me._ctlLabel_595.AutoSize = True
        Me._ctlLabel_595.BackColor = System.Drawing.Color.White
        Me._ctlLabel_595.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_595.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_595.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_595, CType(595, Short))
        Me._ctlLabel_595.Location = New System.Drawing.Point(632, 809)
        Me._ctlLabel_595.Name = "_ctlLabel_595"
        Me._ctlLabel_595.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_595.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_595.TabIndex = 571
        '_ctlLabel_596
        Me._ctlLabel_596.AutoSize = True
        Me._ctlLabel_596.BackColor = System.Drawing.Color.White
        Me._ctlLabel_596.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_596.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_596.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_596, CType(596, Short))
        Me._ctlLabel_596.Location = New System.Drawing.Point(691, 809)
        Me._ctlLabel_596.Name = "_ctlLabel_596"
        Me._ctlLabel_596.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_596.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_596.TabIndex = 572
        '_ctlLabel_597
        Me._ctlLabel_597.AutoSize = True
        Me._ctlLabel_597.BackColor = System.Drawing.Color.White
        Me._ctlLabel_597.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_597.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_597.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_597, CType(597, Short))
        Me._ctlLabel_597.Location = New System.Drawing.Point(735, 809)
        Me._ctlLabel_597.Name = "_ctlLabel_597"
        Me._ctlLabel_597.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_597.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_597.TabIndex = 573
        '_ctlLabel_598
        Me._ctlLabel_598.AutoSize = True
        Me._ctlLabel_598.BackColor = System.Drawing.Color.White
        Me._ctlLabel_598.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_598.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_598.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_598, CType(598, Short))
        Me._ctlLabel_598.Location = New System.Drawing.Point(15, 820)
        Me._ctlLabel_598.Name = "_ctlLabel_598"
        Me._ctlLabel_598.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_598.Size = New System.Drawing.Size(722, 12)
        Me._ctlLabel_598.TabIndex = 574
        Me._ctlLabel_598.Text = "ANY PERSON WHO KNOWINGLY AND WITH INTENT TO DEFRAUD ANY INSURANCE COMPANY OR ANO" & _
            "THER PERSON FILES AN APPLICATION FOR INSURANCE "
        '_ctlLabel_599
        Me._ctlLabel_599.AutoSize = True
        Me._ctlLabel_599.BackColor = System.Drawing.Color.White
        Me._ctlLabel_599.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_599.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_599.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_599, CType(599, Short))
        Me._ctlLabel_599.Location = New System.Drawing.Point(35, 820)
        Me._ctlLabel_599.Name = "_ctlLabel_599"
        Me._ctlLabel_599.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_599.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_599.TabIndex = 575
        '_ctlLabel_600
        Me._ctlLabel_600.AutoSize = True
        Me._ctlLabel_600.BackColor = System.Drawing.Color.White
        Me._ctlLabel_600.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_600.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_600.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_600, CType(600, Short))
        Me._ctlLabel_600.Location = New System.Drawing.Point(76, 820)
        Me._ctlLabel_600.Name = "_ctlLabel_600"
        Me._ctlLabel_600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_600.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_600.TabIndex = 576
        '_ctlLabel_601
        Me._ctlLabel_601.AutoSize = True
        Me._ctlLabel_601.BackColor = System.Drawing.Color.White
        Me._ctlLabel_601.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_601.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_601.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_601, CType(601, Short))
        Me._ctlLabel_601.Location = New System.Drawing.Point(103, 820)
        Me._ctlLabel_601.Name = "_ctlLabel_601"
        Me._ctlLabel_601.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_601.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_601.TabIndex = 577
        '_ctlLabel_602
        Me._ctlLabel_602.AutoSize = True
        Me._ctlLabel_602.BackColor = System.Drawing.Color.White
        Me._ctlLabel_602.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_602.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_602.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_602, CType(602, Short))
        Me._ctlLabel_602.Location = New System.Drawing.Point(165, 820)
        Me._ctlLabel_602.Name = "_ctlLabel_602"
        Me._ctlLabel_602.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_602.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_602.TabIndex = 578
        '_ctlLabel_603
        Me._ctlLabel_603.AutoSize = True
        Me._ctlLabel_603.BackColor = System.Drawing.Color.White
        Me._ctlLabel_603.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_603.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_603.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_603, CType(603, Short))
        Me._ctlLabel_603.Location = New System.Drawing.Point(190, 820)
        Me._ctlLabel_603.Name = "_ctlLabel_603"
        Me._ctlLabel_603.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_603.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_603.TabIndex = 579
        '_ctlLabel_604
        Me._ctlLabel_604.AutoSize = True
        Me._ctlLabel_604.BackColor = System.Drawing.Color.White
        Me._ctlLabel_604.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_604.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_604.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_604, CType(604, Short))
        Me._ctlLabel_604.Location = New System.Drawing.Point(218, 820)
        Me._ctlLabel_604.Name = "_ctlLabel_604"
        Me._ctlLabel_604.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_604.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_604.TabIndex = 580
        '_ctlLabel_605
        Me._ctlLabel_605.AutoSize = True
        Me._ctlLabel_605.BackColor = System.Drawing.Color.White
        Me._ctlLabel_605.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_605.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_605.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_605, CType(605, Short))
        Me._ctlLabel_605.Location = New System.Drawing.Point(256, 820)
        Me._ctlLabel_605.Name = "_ctlLabel_605"
        Me._ctlLabel_605.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_605.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_605.TabIndex = 581
        '_ctlLabel_606
        Me._ctlLabel_606.AutoSize = True
        Me._ctlLabel_606.BackColor = System.Drawing.Color.White
        Me._ctlLabel_606.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_606.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_606.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_606, CType(606, Short))
        Me._ctlLabel_606.Location = New System.Drawing.Point(272, 820)
        Me._ctlLabel_606.Name = "_ctlLabel_606"
        Me._ctlLabel_606.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_606.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_606.TabIndex = 582
        '_ctlLabel_607
        Me._ctlLabel_607.AutoSize = True
        Me._ctlLabel_607.BackColor = System.Drawing.Color.White
        Me._ctlLabel_607.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_607.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_607.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_607, CType(607, Short))
        Me._ctlLabel_607.Location = New System.Drawing.Point(321, 820)
        Me._ctlLabel_607.Name = "_ctlLabel_607"
        Me._ctlLabel_607.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_607.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_607.TabIndex = 583
        '_ctlLabel_608
        Me._ctlLabel_608.AutoSize = True
        Me._ctlLabel_608.BackColor = System.Drawing.Color.White
        Me._ctlLabel_608.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_608.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_608.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_608, CType(608, Short))
        Me._ctlLabel_608.Location = New System.Drawing.Point(345, 820)
        Me._ctlLabel_608.Name = "_ctlLabel_608"
        Me._ctlLabel_608.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_608.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_608.TabIndex = 584
        '_ctlLabel_609
        Me._ctlLabel_609.AutoSize = True
        Me._ctlLabel_609.BackColor = System.Drawing.Color.White
        Me._ctlLabel_609.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_609.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_609.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_609, CType(609, Short))
        Me._ctlLabel_609.Location = New System.Drawing.Point(403, 820)
        Me._ctlLabel_609.Name = "_ctlLabel_609"
        Me._ctlLabel_609.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_609.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_609.TabIndex = 585
        '_ctlLabel_610
        Me._ctlLabel_610.AutoSize = True
        Me._ctlLabel_610.BackColor = System.Drawing.Color.White
        Me._ctlLabel_610.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_610.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_610.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_610, CType(610, Short))
        Me._ctlLabel_610.Location = New System.Drawing.Point(456, 820)
        Me._ctlLabel_610.Name = "_ctlLabel_610"
        Me._ctlLabel_610.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_610.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_610.TabIndex = 586
        '_ctlLabel_611
        Me._ctlLabel_611.AutoSize = True
        Me._ctlLabel_611.BackColor = System.Drawing.Color.White
        Me._ctlLabel_611.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_611.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_611.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_611, CType(611, Short))
        Me._ctlLabel_611.Location = New System.Drawing.Point(472, 820)
        Me._ctlLabel_611.Name = "_ctlLabel_611"
        Me._ctlLabel_611.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_611.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_611.TabIndex = 587
        '_ctlLabel_612
        Me._ctlLabel_612.AutoSize = True
        Me._ctlLabel_612.BackColor = System.Drawing.Color.White
        Me._ctlLabel_612.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_612.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_612.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_612, CType(612, Short))
        Me._ctlLabel_612.Location = New System.Drawing.Point(522, 820)
        Me._ctlLabel_612.Name = "_ctlLabel_612"
        Me._ctlLabel_612.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_612.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_612.TabIndex = 588
        '_ctlLabel_613
        Me._ctlLabel_613.AutoSize = True
        Me._ctlLabel_613.BackColor = System.Drawing.Color.White
        Me._ctlLabel_613.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_613.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_613.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_613, CType(613, Short))
        Me._ctlLabel_613.Location = New System.Drawing.Point(563, 820)
        Me._ctlLabel_613.Name = "_ctlLabel_613"
        Me._ctlLabel_613.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_613.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_613.TabIndex = 589
        '_ctlLabel_614
        Me._ctlLabel_614.AutoSize = True
        Me._ctlLabel_614.BackColor = System.Drawing.Color.White
        Me._ctlLabel_614.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_614.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_614.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_614, CType(614, Short))
        Me._ctlLabel_614.Location = New System.Drawing.Point(591, 820)
        Me._ctlLabel_614.Name = "_ctlLabel_614"
        Me._ctlLabel_614.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_614.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_614.TabIndex = 590
        '_ctlLabel_615
        Me._ctlLabel_615.AutoSize = True
        Me._ctlLabel_615.BackColor = System.Drawing.Color.White
        Me._ctlLabel_615.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_615.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_615.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_615, CType(615, Short))
        Me._ctlLabel_615.Location = New System.Drawing.Point(608, 820)
        Me._ctlLabel_615.Name = "_ctlLabel_615"
        Me._ctlLabel_615.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_615.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_615.TabIndex = 591
        '_ctlLabel_616
        Me._ctlLabel_616.AutoSize = True
        Me._ctlLabel_616.BackColor = System.Drawing.Color.White
        Me._ctlLabel_616.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_616.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_616.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_616, CType(616, Short))
        Me._ctlLabel_616.Location = New System.Drawing.Point(674, 820)
        Me._ctlLabel_616.Name = "_ctlLabel_616"
        Me._ctlLabel_616.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_616.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_616.TabIndex = 592
        '_ctlLabel_617
        Me._ctlLabel_617.AutoSize = True
        Me._ctlLabel_617.BackColor = System.Drawing.Color.White
        Me._ctlLabel_617.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_617.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_617.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_617, CType(617, Short))
        Me._ctlLabel_617.Location = New System.Drawing.Point(697, 820)
        Me._ctlLabel_617.Name = "_ctlLabel_617"
        Me._ctlLabel_617.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_617.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_617.TabIndex = 593
        '_ctlLabel_618
        Me._ctlLabel_618.AutoSize = True
        Me._ctlLabel_618.BackColor = System.Drawing.Color.White
        Me._ctlLabel_618.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_618.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_618.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_618, CType(618, Short))
        Me._ctlLabel_618.Location = New System.Drawing.Point(14, 830)
    End Sub
#End Region
End Class
