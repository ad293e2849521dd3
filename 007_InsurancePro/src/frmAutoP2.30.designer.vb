Partial Class frmAutoP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        Me._ctlLabel_554.BackColor = System.Drawing.Color.White
        Me._ctlLabel_554.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_554.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_554.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_554, CType(554, Short))
        Me._ctlLabel_554.Location = New System.Drawing.Point(106, 611)
        Me._ctlLabel_554.Name = "_ctlLabel_554"
        Me._ctlLabel_554.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_554.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_554.TabIndex = 553
        Me._ctlLabel_555.AutoSize = True
        Me._ctlLabel_555.BackColor = System.Drawing.Color.White
        Me._ctlLabel_555.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_555.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_555.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_555, CType(555, Short))
        Me._ctlLabel_555.Location = New System.Drawing.Point(184, 611)
        Me._ctlLabel_555.Name = "_ctlLabel_555"
        Me._ctlLabel_555.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_555.Size = New System.Drawing.Size(401, 12)
        Me._ctlLabel_555.TabIndex = 554
        Me._ctlLabel_555.Text = "SUBJECT TO VERIFICATION AND ADJUSTMENT,WHEN NECESSARY,BY THE COMPANY."
        Me._ctlLabel_556.AutoSize = True
        Me._ctlLabel_556.BackColor = System.Drawing.Color.White
        Me._ctlLabel_556.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_556.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_556.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_556, CType(556, Short))
        Me._ctlLabel_556.Location = New System.Drawing.Point(230, 610)
        Me._ctlLabel_556.Name = "_ctlLabel_556"
        Me._ctlLabel_556.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_556.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_556.TabIndex = 555
        Me._ctlLabel_557.AutoSize = True
        Me._ctlLabel_557.BackColor = System.Drawing.Color.White
        Me._ctlLabel_557.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_557.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_557.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_557, CType(557, Short))
        Me._ctlLabel_557.Location = New System.Drawing.Point(247, 610)
        Me._ctlLabel_557.Name = "_ctlLabel_557"
        Me._ctlLabel_557.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_557.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_557.TabIndex = 556
        Me._ctlLabel_558.AutoSize = True
        Me._ctlLabel_558.BackColor = System.Drawing.Color.White
        Me._ctlLabel_558.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_558.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_558.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_558, CType(558, Short))
        Me._ctlLabel_558.Location = New System.Drawing.Point(316, 610)
        Me._ctlLabel_558.Name = "_ctlLabel_558"
        Me._ctlLabel_558.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_558.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_558.TabIndex = 557
        Me._ctlLabel_559.AutoSize = True
        Me._ctlLabel_559.BackColor = System.Drawing.Color.White
        Me._ctlLabel_559.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_559.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_559.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_559, CType(559, Short))
        Me._ctlLabel_559.Location = New System.Drawing.Point(341, 610)
        Me._ctlLabel_559.Name = "_ctlLabel_559"
        Me._ctlLabel_559.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_559.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_559.TabIndex = 558
        Me._ctlLabel_560.AutoSize = True
        Me._ctlLabel_560.BackColor = System.Drawing.Color.White
        Me._ctlLabel_560.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_560.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_560.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_560, CType(560, Short))
        Me._ctlLabel_560.Location = New System.Drawing.Point(406, 610)
        Me._ctlLabel_560.Name = "_ctlLabel_560"
        Me._ctlLabel_560.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_560.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_560.TabIndex = 559
        Me._ctlLabel_561.AutoSize = True
        Me._ctlLabel_561.BackColor = System.Drawing.Color.White
        Me._ctlLabel_561.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_561.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_561.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_561, CType(561, Short))
        Me._ctlLabel_561.Location = New System.Drawing.Point(413, 610)
        Me._ctlLabel_561.Name = "_ctlLabel_561"
        Me._ctlLabel_561.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_561.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_561.TabIndex = 560
        Me._ctlLabel_562.AutoSize = True
        Me._ctlLabel_562.BackColor = System.Drawing.Color.White
        Me._ctlLabel_562.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_562.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_562.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_562, CType(562, Short))
        Me._ctlLabel_562.Location = New System.Drawing.Point(445, 610)
        Me._ctlLabel_562.Name = "_ctlLabel_562"
        Me._ctlLabel_562.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_562.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_562.TabIndex = 561
        Me._ctlLabel_563.AutoSize = True
        Me._ctlLabel_563.BackColor = System.Drawing.Color.White
        Me._ctlLabel_563.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_563.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_563.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_563, CType(563, Short))
        Me._ctlLabel_563.Location = New System.Drawing.Point(502, 610)
        Me._ctlLabel_563.Name = "_ctlLabel_563"
        Me._ctlLabel_563.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_563.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_563.TabIndex = 562
        Me._ctlLabel_564.AutoSize = True
        Me._ctlLabel_564.BackColor = System.Drawing.Color.White
        Me._ctlLabel_564.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_564.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_564.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_564, CType(564, Short))
        Me._ctlLabel_564.Location = New System.Drawing.Point(508, 610)
        Me._ctlLabel_564.Name = "_ctlLabel_564"
        Me._ctlLabel_564.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_564.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_564.TabIndex = 563
        Me._ctlLabel_565.AutoSize = True
        Me._ctlLabel_565.BackColor = System.Drawing.Color.White
        Me._ctlLabel_565.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_565.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_565.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_565, CType(565, Short))
        Me._ctlLabel_565.Location = New System.Drawing.Point(524, 610)
        Me._ctlLabel_565.Name = "_ctlLabel_565"
        Me._ctlLabel_565.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_565.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_565.TabIndex = 564
        Me._ctlLabel_566.AutoSize = True
        Me._ctlLabel_566.BackColor = System.Drawing.Color.White
        Me._ctlLabel_566.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_566.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_566.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_566, CType(566, Short))
        Me._ctlLabel_566.Location = New System.Drawing.Point(546, 610)
        Me._ctlLabel_566.Name = "_ctlLabel_566"
        Me._ctlLabel_566.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_566.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_566.TabIndex = 565
        Me._ctlLabel_567.AutoSize = True
        Me._ctlLabel_567.BackColor = System.Drawing.Color.White
        Me._ctlLabel_567.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_567.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_567.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_567, CType(567, Short))
        Me._ctlLabel_567.Location = New System.Drawing.Point(595, 610)
        Me._ctlLabel_567.Name = "_ctlLabel_567"
        Me._ctlLabel_567.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_567.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_567.TabIndex = 566
        Me._ctlLabel_568.AutoSize = True
        Me._ctlLabel_568.BackColor = System.Drawing.Color.White
        Me._ctlLabel_568.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_568.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_568.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_568, CType(568, Short))
        Me._ctlLabel_568.Location = New System.Drawing.Point(7, 625)
        Me._ctlLabel_568.Name = "_ctlLabel_568"
        Me._ctlLabel_568.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_568.Size = New System.Drawing.Size(202, 10)
        Me._ctlLabel_568.TabIndex = 567
        Me._ctlLabel_568.Text = "NOTICE OF INSURANCE INFORMATION PRACTICES"
        Me._ctlLabel_569.AutoSize = True
        Me._ctlLabel_569.BackColor = System.Drawing.Color.White
        Me._ctlLabel_569.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_569.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_569.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_569, CType(569, Short))
        Me._ctlLabel_569.Location = New System.Drawing.Point(38, 625)
        Me._ctlLabel_569.Name = "_ctlLabel_569"
        Me._ctlLabel_569.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_569.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_569.TabIndex = 568
        Me._ctlLabel_570.AutoSize = True
        Me._ctlLabel_570.BackColor = System.Drawing.Color.White
        Me._ctlLabel_570.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_570.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_570.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_570, CType(570, Short))
        Me._ctlLabel_570.Location = New System.Drawing.Point(51, 625)
        Me._ctlLabel_570.Name = "_ctlLabel_570"
        Me._ctlLabel_570.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_570.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_570.TabIndex = 569
        Me._ctlLabel_571.AutoSize = True
        Me._ctlLabel_571.BackColor = System.Drawing.Color.White
        Me._ctlLabel_571.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_571.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_571.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_571, CType(571, Short))
        Me._ctlLabel_571.Location = New System.Drawing.Point(99, 625)
        Me._ctlLabel_571.Name = "_ctlLabel_571"
        Me._ctlLabel_571.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_571.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_571.TabIndex = 570
        Me._ctlLabel_572.AutoSize = True
        Me._ctlLabel_572.BackColor = System.Drawing.Color.White
        Me._ctlLabel_572.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_572.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_572.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_572, CType(572, Short))
        Me._ctlLabel_572.Location = New System.Drawing.Point(157, 625)
        Me._ctlLabel_572.Name = "_ctlLabel_572"
        Me._ctlLabel_572.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_572.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_572.TabIndex = 571
        Me._ctlLabel_573.AutoSize = True
        Me._ctlLabel_573.BackColor = System.Drawing.Color.White
        Me._ctlLabel_573.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_573.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_573.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_573, CType(573, Short))
        Me._ctlLabel_573.Location = New System.Drawing.Point(5, 634)
        Me._ctlLabel_573.Name = "_ctlLabel_573"
        Me._ctlLabel_573.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_573.Size = New System.Drawing.Size(760, 13)
        Me._ctlLabel_573.TabIndex = 572
        Me._ctlLabel_573.Text = "PERSONAL INFORMATION ABOUT YOU MAY BE COLLECTED FROM PERSONS OTHER THAN YOU.SUCH " & _
    "INFORMATION AS WELL AS OTHER PERSONAL"
        Me._ctlLabel_574.AutoSize = True
        Me._ctlLabel_574.BackColor = System.Drawing.Color.White
        Me._ctlLabel_574.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_574.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_574.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_574, CType(574, Short))
        Me._ctlLabel_574.Location = New System.Drawing.Point(60, 634)
        Me._ctlLabel_574.Name = "_ctlLabel_574"
        Me._ctlLabel_574.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_574.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_574.TabIndex = 573
        Me._ctlLabel_575.AutoSize = True
        Me._ctlLabel_575.BackColor = System.Drawing.Color.White
        Me._ctlLabel_575.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_575.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_575.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_575, CType(575, Short))
        Me._ctlLabel_575.Location = New System.Drawing.Point(130, 634)
        Me._ctlLabel_575.Name = "_ctlLabel_575"
        Me._ctlLabel_575.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_575.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_575.TabIndex = 574
        Me._ctlLabel_576.AutoSize = True
        Me._ctlLabel_576.BackColor = System.Drawing.Color.White
        Me._ctlLabel_576.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_576.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_576.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_576, CType(576, Short))
        Me._ctlLabel_576.Location = New System.Drawing.Point(167, 634)
        Me._ctlLabel_576.Name = "_ctlLabel_576"
        Me._ctlLabel_576.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_576.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_576.TabIndex = 575
        Me._ctlLabel_577.AutoSize = True
        Me._ctlLabel_577.BackColor = System.Drawing.Color.White
        Me._ctlLabel_577.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_577.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_577.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_577, CType(577, Short))
        Me._ctlLabel_577.Location = New System.Drawing.Point(191, 634)
        Me._ctlLabel_577.Name = "_ctlLabel_577"
        Me._ctlLabel_577.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_577.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_577.TabIndex = 576
        Me._ctlLabel_578.AutoSize = True
        Me._ctlLabel_578.BackColor = System.Drawing.Color.White
        Me._ctlLabel_578.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_578.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_578.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_578, CType(578, Short))
        Me._ctlLabel_578.Location = New System.Drawing.Point(217, 634)
        Me._ctlLabel_578.Name = "_ctlLabel_578"
        Me._ctlLabel_578.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_578.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_578.TabIndex = 577
        Me._ctlLabel_579.AutoSize = True
        Me._ctlLabel_579.BackColor = System.Drawing.Color.White
        Me._ctlLabel_579.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_579.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_579.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_579, CType(579, Short))
        Me._ctlLabel_579.Location = New System.Drawing.Point(232, 634)
        Me._ctlLabel_579.Name = "_ctlLabel_579"
        Me._ctlLabel_579.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_579.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_579.TabIndex = 578
        Me._ctlLabel_580.AutoSize = True
        Me._ctlLabel_580.BackColor = System.Drawing.Color.White
        Me._ctlLabel_580.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_580.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_580.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_580, CType(580, Short))
        Me._ctlLabel_580.Location = New System.Drawing.Point(290, 634)
        Me._ctlLabel_580.Name = "_ctlLabel_580"
        Me._ctlLabel_580.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_580.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_580.TabIndex = 579
        Me._ctlLabel_581.AutoSize = True
        Me._ctlLabel_581.BackColor = System.Drawing.Color.White
        Me._ctlLabel_581.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_581.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_581.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_581, CType(581, Short))
        Me._ctlLabel_581.Location = New System.Drawing.Point(321, 634)
        Me._ctlLabel_581.Name = "_ctlLabel_581"
        Me._ctlLabel_581.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_581.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_581.TabIndex = 580
        Me._ctlLabel_582.AutoSize = True
        Me._ctlLabel_582.BackColor = System.Drawing.Color.White
        Me._ctlLabel_582.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_582.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_582.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_582, CType(582, Short))
        Me._ctlLabel_582.Location = New System.Drawing.Point(368, 634)
        Me._ctlLabel_582.Name = "_ctlLabel_582"
        Me._ctlLabel_582.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_582.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_582.TabIndex = 581
        Me._ctlLabel_583.AutoSize = True
        Me._ctlLabel_583.BackColor = System.Drawing.Color.White
        Me._ctlLabel_583.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_583.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_583.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_583, CType(583, Short))
        Me._ctlLabel_583.Location = New System.Drawing.Point(403, 634)
        Me._ctlLabel_583.Name = "_ctlLabel_583"
        Me._ctlLabel_583.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_583.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_583.TabIndex = 582
        Me._ctlLabel_584.AutoSize = True
        Me._ctlLabel_584.BackColor = System.Drawing.Color.White
        Me._ctlLabel_584.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_584.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_584.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_584, CType(584, Short))
        Me._ctlLabel_584.Location = New System.Drawing.Point(433, 634)
        Me._ctlLabel_584.Name = "_ctlLabel_584"
        Me._ctlLabel_584.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_584.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_584.TabIndex = 583
        Me._ctlLabel_585.AutoSize = True
        Me._ctlLabel_585.BackColor = System.Drawing.Color.White
        Me._ctlLabel_585.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_585.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_585.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_585, CType(585, Short))
        Me._ctlLabel_585.Location = New System.Drawing.Point(454, 634)
        Me._ctlLabel_585.Name = "_ctlLabel_585"
        Me._ctlLabel_585.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_585.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_585.TabIndex = 584
        Me._ctlLabel_586.AutoSize = True
        Me._ctlLabel_586.BackColor = System.Drawing.Color.White
        Me._ctlLabel_586.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_586.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_586.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_586, CType(586, Short))
        Me._ctlLabel_586.Location = New System.Drawing.Point(461, 634)
        Me._ctlLabel_586.Name = "_ctlLabel_586"
        Me._ctlLabel_586.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_586.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_586.TabIndex = 585
        Me._ctlLabel_587.AutoSize = True
        Me._ctlLabel_587.BackColor = System.Drawing.Color.White
        Me._ctlLabel_587.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_587.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_587.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_587, CType(587, Short))
        Me._ctlLabel_587.Location = New System.Drawing.Point(491, 634)
        Me._ctlLabel_587.Name = "_ctlLabel_587"
        Me._ctlLabel_587.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_587.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_587.TabIndex = 586
        Me._ctlLabel_588.AutoSize = True
        Me._ctlLabel_588.BackColor = System.Drawing.Color.White
        Me._ctlLabel_588.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_588.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_588.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_588, CType(588, Short))
        Me._ctlLabel_588.Location = New System.Drawing.Point(561, 634)
        Me._ctlLabel_588.Name = "_ctlLabel_588"
        Me._ctlLabel_588.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_588.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_588.TabIndex = 587
        Me._ctlLabel_589.AutoSize = True
        Me._ctlLabel_589.BackColor = System.Drawing.Color.White
        Me._ctlLabel_589.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_589.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_589.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_589, CType(589, Short))
        Me._ctlLabel_589.Location = New System.Drawing.Point(578, 634)
        Me._ctlLabel_589.Name = "_ctlLabel_589"
        Me._ctlLabel_589.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_589.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_589.TabIndex = 588
        Me._ctlLabel_590.AutoSize = True
        Me._ctlLabel_590.BackColor = System.Drawing.Color.White
        Me._ctlLabel_590.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_590.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_590.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_590, CType(590, Short))
        Me._ctlLabel_590.Location = New System.Drawing.Point(606, 634)
        Me._ctlLabel_590.Name = "_ctlLabel_590"
        Me._ctlLabel_590.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_590.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_590.TabIndex = 589
        Me._ctlLabel_591.AutoSize = True
        Me._ctlLabel_591.BackColor = System.Drawing.Color.White
        Me._ctlLabel_591.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_591.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_591.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_591, CType(591, Short))
        Me._ctlLabel_591.Location = New System.Drawing.Point(622, 634)
        Me._ctlLabel_591.Name = "_ctlLabel_591"
        Me._ctlLabel_591.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_591.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_591.TabIndex = 590
        Me._ctlLabel_592.AutoSize = True
        Me._ctlLabel_592.BackColor = System.Drawing.Color.White
        Me._ctlLabel_592.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_592.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_592.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_592, CType(592, Short))
        Me._ctlLabel_592.Location = New System.Drawing.Point(658, 634)
        Me._ctlLabel_592.Name = "_ctlLabel_592"
        Me._ctlLabel_592.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_592.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_592.TabIndex = 591
        Me._ctlLabel_593.AutoSize = True
        Me._ctlLabel_593.BackColor = System.Drawing.Color.White
        Me._ctlLabel_593.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_593.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_593.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_593, CType(593, Short))
        Me._ctlLabel_593.Location = New System.Drawing.Point(5, 644)
        Me._ctlLabel_593.Name = "_ctlLabel_593"
        Me._ctlLabel_593.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_593.Size = New System.Drawing.Size(770, 13)
        Me._ctlLabel_593.TabIndex = 592
        Me._ctlLabel_593.Text = "AND PRIVILEGED INFORMATION COLLECTED BY US OR OUR AGENTS MAY IN CERTAIN CIRCUMSTA" & _
    "NCES BE DISCLOSED TO THIRD PARTIES.YOU HAVE"
        Me._ctlLabel_594.AutoSize = True
        Me._ctlLabel_594.BackColor = System.Drawing.Color.White
        Me._ctlLabel_594.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_594.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_594.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_594, CType(594, Short))
        Me._ctlLabel_594.Location = New System.Drawing.Point(31, 643)
        Me._ctlLabel_594.Name = "_ctlLabel_594"
        Me._ctlLabel_594.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_594.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_594.TabIndex = 593
        Me._ctlLabel_595.AutoSize = True
        Me._ctlLabel_595.BackColor = System.Drawing.Color.White
        Me._ctlLabel_595.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_595.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_595.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_595, CType(595, Short))
        Me._ctlLabel_595.Location = New System.Drawing.Point(88, 643)
        Me._ctlLabel_595.Name = "_ctlLabel_595"
        Me._ctlLabel_595.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_595.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_595.TabIndex = 594
        Me._ctlLabel_596.AutoSize = True
        Me._ctlLabel_596.BackColor = System.Drawing.Color.White
        Me._ctlLabel_596.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_596.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_596.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_596, CType(596, Short))
        Me._ctlLabel_596.Location = New System.Drawing.Point(159, 643)
        Me._ctlLabel_596.Name = "_ctlLabel_596"
        Me._ctlLabel_596.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_596.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_596.TabIndex = 595
        Me._ctlLabel_597.AutoSize = True
        Me._ctlLabel_597.BackColor = System.Drawing.Color.White
        Me._ctlLabel_597.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_597.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_597.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_597, CType(597, Short))
        Me._ctlLabel_597.Location = New System.Drawing.Point(217, 643)
        Me._ctlLabel_597.Name = "_ctlLabel_597"
        Me._ctlLabel_597.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_597.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_597.TabIndex = 596
        Me._ctlLabel_598.AutoSize = True
        Me._ctlLabel_598.BackColor = System.Drawing.Color.White
        Me._ctlLabel_598.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_598.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_598.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_598, CType(598, Short))
        Me._ctlLabel_598.Location = New System.Drawing.Point(233, 643)
        Me._ctlLabel_598.Name = "_ctlLabel_598"
        Me._ctlLabel_598.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_598.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_598.TabIndex = 597
        Me._ctlLabel_599.AutoSize = True
        Me._ctlLabel_599.BackColor = System.Drawing.Color.White
        Me._ctlLabel_599.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_599.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_599.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_599, CType(599, Short))
        Me._ctlLabel_599.Location = New System.Drawing.Point(249, 643)
        Me._ctlLabel_599.Name = "_ctlLabel_599"
        Me._ctlLabel_599.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_599.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_599.TabIndex = 598
        Me._ctlLabel_600.AutoSize = True
        Me._ctlLabel_600.BackColor = System.Drawing.Color.White
        Me._ctlLabel_600.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_600.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_600.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_600, CType(600, Short))
        Me._ctlLabel_600.Location = New System.Drawing.Point(266, 643)
        Me._ctlLabel_600.Name = "_ctlLabel_600"
        Me._ctlLabel_600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_600.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_600.TabIndex = 599
        Me._ctlLabel_601.AutoSize = True
        Me._ctlLabel_601.BackColor = System.Drawing.Color.White
        Me._ctlLabel_601.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_601.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_601.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_601, CType(601, Short))
        Me._ctlLabel_601.Location = New System.Drawing.Point(290, 643)
        Me._ctlLabel_601.Name = "_ctlLabel_601"
        Me._ctlLabel_601.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_601.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_601.TabIndex = 600
        Me._ctlLabel_602.AutoSize = True
        Me._ctlLabel_602.BackColor = System.Drawing.Color.White
        Me._ctlLabel_602.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_602.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_602.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_602, CType(602, Short))
        Me._ctlLabel_602.Location = New System.Drawing.Point(332, 643)
        Me._ctlLabel_602.Name = "_ctlLabel_602"
        Me._ctlLabel_602.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_602.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_602.TabIndex = 601
        Me._ctlLabel_603.AutoSize = True
        Me._ctlLabel_603.BackColor = System.Drawing.Color.White
        Me._ctlLabel_603.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_603.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_603.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_603, CType(603, Short))
        Me._ctlLabel_603.Location = New System.Drawing.Point(357, 643)
        Me._ctlLabel_603.Name = "_ctlLabel_603"
        Me._ctlLabel_603.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_603.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_603.TabIndex = 602
        Me._ctlLabel_604.AutoSize = True
        Me._ctlLabel_604.BackColor = System.Drawing.Color.White
        Me._ctlLabel_604.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_604.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_604.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_604, CType(604, Short))
        Me._ctlLabel_604.Location = New System.Drawing.Point(370, 643)
        Me._ctlLabel_604.Name = "_ctlLabel_604"
        Me._ctlLabel_604.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_604.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_604.TabIndex = 603
        Me._ctlLabel_605.AutoSize = True
        Me._ctlLabel_605.BackColor = System.Drawing.Color.White
        Me._ctlLabel_605.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_605.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_605.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_605, CType(605, Short))
        Me._ctlLabel_605.Location = New System.Drawing.Point(414, 643)
        Me._ctlLabel_605.Name = "_ctlLabel_605"
        Me._ctlLabel_605.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_605.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_605.TabIndex = 604
        Me._ctlLabel_606.AutoSize = True
        Me._ctlLabel_606.BackColor = System.Drawing.Color.White
        Me._ctlLabel_606.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_606.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_606.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_606, CType(606, Short))
        Me._ctlLabel_606.Location = New System.Drawing.Point(500, 643)
        Me._ctlLabel_606.Name = "_ctlLabel_606"
        Me._ctlLabel_606.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_606.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_606.TabIndex = 605
        Me._ctlLabel_607.AutoSize = True
        Me._ctlLabel_607.BackColor = System.Drawing.Color.White
        Me._ctlLabel_607.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_607.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_607.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_607, CType(607, Short))
        Me._ctlLabel_607.Location = New System.Drawing.Point(514, 643)
        Me._ctlLabel_607.Name = "_ctlLabel_607"
        Me._ctlLabel_607.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_607.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_607.TabIndex = 606
        Me._ctlLabel_608.AutoSize = True
        Me._ctlLabel_608.BackColor = System.Drawing.Color.White
        Me._ctlLabel_608.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_608.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_608.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_608, CType(608, Short))
        Me._ctlLabel_608.Location = New System.Drawing.Point(571, 643)
        Me._ctlLabel_608.Name = "_ctlLabel_608"
        Me._ctlLabel_608.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_608.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_608.TabIndex = 607
        Me._ctlLabel_609.AutoSize = True
        Me._ctlLabel_609.BackColor = System.Drawing.Color.White
        Me._ctlLabel_609.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_609.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_609.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_609, CType(609, Short))
        Me._ctlLabel_609.Location = New System.Drawing.Point(588, 643)
        Me._ctlLabel_609.Name = "_ctlLabel_609"
        Me._ctlLabel_609.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_609.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_609.TabIndex = 608
        Me._ctlLabel_610.AutoSize = True
        Me._ctlLabel_610.BackColor = System.Drawing.Color.White
        Me._ctlLabel_610.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_610.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_610.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_610, CType(610, Short))
        Me._ctlLabel_610.Location = New System.Drawing.Point(620, 643)
        Me._ctlLabel_610.Name = "_ctlLabel_610"
        Me._ctlLabel_610.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_610.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_610.TabIndex = 609
        Me._ctlLabel_611.AutoSize = True
        Me._ctlLabel_611.BackColor = System.Drawing.Color.White
        Me._ctlLabel_611.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_611.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_611.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_611, CType(611, Short))
        Me._ctlLabel_611.Location = New System.Drawing.Point(659, 643)
        Me._ctlLabel_611.Name = "_ctlLabel_611"
        Me._ctlLabel_611.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_611.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_611.TabIndex = 610
        Me._ctlLabel_612.AutoSize = True
        Me._ctlLabel_612.BackColor = System.Drawing.Color.White
        Me._ctlLabel_612.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_612.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_612.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_612, CType(612, Short))
        Me._ctlLabel_612.Location = New System.Drawing.Point(665, 643)
        Me._ctlLabel_612.Name = "_ctlLabel_612"
        Me._ctlLabel_612.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_612.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_612.TabIndex = 611
        Me._ctlLabel_613.AutoSize = True
        Me._ctlLabel_613.BackColor = System.Drawing.Color.White
        Me._ctlLabel_613.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_613.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_613.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_613, CType(613, Short))
        Me._ctlLabel_613.Location = New System.Drawing.Point(689, 643)
        Me._ctlLabel_613.Name = "_ctlLabel_613"
        Me._ctlLabel_613.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_613.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_613.TabIndex = 612
        Me._ctlLabel_614.AutoSize = True
        Me._ctlLabel_614.BackColor = System.Drawing.Color.White
        Me._ctlLabel_614.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_614.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_614.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_614, CType(614, Short))
        Me._ctlLabel_614.Location = New System.Drawing.Point(5, 654)
        Me._ctlLabel_614.Name = "_ctlLabel_614"
        Me._ctlLabel_614.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_614.Size = New System.Drawing.Size(750, 13)
        Me._ctlLabel_614.TabIndex = 613
        Me._ctlLabel_614.Text = "THE RIGHT TO REVIEW YOUR PERSONAL INFORMATION IN OUR FILES AND CAN REQUEST CORRECT" & _
    "ION OF ANY INACCURACIES.A MORE DETAILED"
        Me._ctlLabel_615.AutoSize = True
        Me._ctlLabel_615.BackColor = System.Drawing.Color.White
        Me._ctlLabel_615.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_615.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_615.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_615, CType(615, Short))
        Me._ctlLabel_615.Location = New System.Drawing.Point(29, 653)
        Me._ctlLabel_615.Name = "_ctlLabel_615"
        Me._ctlLabel_615.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_615.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_615.TabIndex = 614
        Me._ctlLabel_616.AutoSize = True
        Me._ctlLabel_616.BackColor = System.Drawing.Color.White
        Me._ctlLabel_616.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_616.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_616.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_616, CType(616, Short))
        Me._ctlLabel_616.Location = New System.Drawing.Point(61, 653)
        Me._ctlLabel_616.Name = "_ctlLabel_616"
        Me._ctlLabel_616.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_616.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_616.TabIndex = 615
        Me._ctlLabel_617.AutoSize = True
        Me._ctlLabel_617.BackColor = System.Drawing.Color.White
        Me._ctlLabel_617.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_617.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_617.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_617, CType(617, Short))
        Me._ctlLabel_617.Location = New System.Drawing.Point(77, 653)
        Me._ctlLabel_617.Name = "_ctlLabel_617"
        Me._ctlLabel_617.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_617.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_617.TabIndex = 616
        Me._ctlLabel_618.AutoSize = True
        Me._ctlLabel_618.BackColor = System.Drawing.Color.White
        Me._ctlLabel_618.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_618.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_618.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_618, CType(618, Short))
        Me._ctlLabel_618.Location = New System.Drawing.Point(116, 653)
        Me._ctlLabel_618.Name = "_ctlLabel_618"
        Me._ctlLabel_618.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_618.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_618.TabIndex = 617
        Me._ctlLabel_619.AutoSize = True
        Me._ctlLabel_619.BackColor = System.Drawing.Color.White
        Me._ctlLabel_619.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_619.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_619.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_619, CType(619, Short))
        Me._ctlLabel_619.Location = New System.Drawing.Point(147, 653)
        Me._ctlLabel_619.Name = "_ctlLabel_619"
        Me._ctlLabel_619.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_619.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_619.TabIndex = 618
        Me._ctlLabel_620.AutoSize = True
        Me._ctlLabel_620.BackColor = System.Drawing.Color.White
        Me._ctlLabel_620.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_620.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_620.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_620, CType(620, Short))
        Me._ctlLabel_620.Location = New System.Drawing.Point(200, 653)
        Me._ctlLabel_620.Name = "_ctlLabel_620"
        Me._ctlLabel_620.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_620.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_620.TabIndex = 619
        Me._ctlLabel_621.AutoSize = True
        Me._ctlLabel_621.BackColor = System.Drawing.Color.White
        Me._ctlLabel_621.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_621.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_621.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_621, CType(621, Short))
        Me._ctlLabel_621.Location = New System.Drawing.Point(270, 653)
        Me._ctlLabel_621.Name = "_ctlLabel_621"
        Me._ctlLabel_621.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_621.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_621.TabIndex = 620
        Me._ctlLabel_622.AutoSize = True
        Me._ctlLabel_622.BackColor = System.Drawing.Color.White
        Me._ctlLabel_622.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_622.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_622.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_622, CType(622, Short))
        Me._ctlLabel_622.Location = New System.Drawing.Point(283, 653)
        Me._ctlLabel_622.Name = "_ctlLabel_622"
        Me._ctlLabel_622.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_622.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_622.TabIndex = 621
        Me._ctlLabel_623.AutoSize = True
        Me._ctlLabel_623.BackColor = System.Drawing.Color.White
        Me._ctlLabel_623.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_623.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_623.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_623, CType(623, Short))
        Me._ctlLabel_623.Location = New System.Drawing.Point(307, 653)
        Me._ctlLabel_623.Name = "_ctlLabel_623"
        Me._ctlLabel_623.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_623.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_623.TabIndex = 622
        Me._ctlLabel_624.AutoSize = True
        Me._ctlLabel_624.BackColor = System.Drawing.Color.White
        Me._ctlLabel_624.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_624.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_624.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_624, CType(624, Short))
        Me._ctlLabel_624.Location = New System.Drawing.Point(335, 653)
        Me._ctlLabel_624.Name = "_ctlLabel_624"
        Me._ctlLabel_624.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_624.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_624.TabIndex = 623
        Me._ctlLabel_625.AutoSize = True
        Me._ctlLabel_625.BackColor = System.Drawing.Color.White
        Me._ctlLabel_625.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_625.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_625.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_625, CType(625, Short))
        Me._ctlLabel_625.Location = New System.Drawing.Point(359, 653)
        Me._ctlLabel_625.Name = "_ctlLabel_625"
        Me._ctlLabel_625.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_625.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_625.TabIndex = 624
        Me._ctlLabel_626.AutoSize = True
        Me._ctlLabel_626.BackColor = System.Drawing.Color.White
        Me._ctlLabel_626.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_626.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_626.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_626, CType(626, Short))
        Me._ctlLabel_626.Location = New System.Drawing.Point(383, 653)
        Me._ctlLabel_626.Name = "_ctlLabel_626"
        Me._ctlLabel_626.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_626.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_626.TabIndex = 625
        Me._ctlLabel_627.AutoSize = True
        Me._ctlLabel_627.BackColor = System.Drawing.Color.White
        Me._ctlLabel_627.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_627.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_627.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_627, CType(627, Short))
        Me._ctlLabel_627.Location = New System.Drawing.Point(430, 653)
        Me._ctlLabel_627.Name = "_ctlLabel_627"
        Me._ctlLabel_627.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_627.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_627.TabIndex = 626
        Me._ctlLabel_628.AutoSize = True
        Me._ctlLabel_628.BackColor = System.Drawing.Color.White
        Me._ctlLabel_628.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_628.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_628.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_628, CType(628, Short))
        Me._ctlLabel_628.Location = New System.Drawing.Point(494, 653)
    End Sub
#End Region
End Class
