Partial Class frmHomeOwnerP1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        Me._ctlLabel_568.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_568.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_568, CType(568, Short))
        Me._ctlLabel_568.Location = New System.Drawing.Point(483, 946)
        Me._ctlLabel_568.Name = "_ctlLabel_568"
        Me._ctlLabel_568.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_568.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_568.TabIndex = 567
        Me._ctlLabel_569.AutoSize = True
        Me._ctlLabel_569.BackColor = System.Drawing.Color.White
        Me._ctlLabel_569.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_569.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_569.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_569, CType(569, Short))
        Me._ctlLabel_569.Location = New System.Drawing.Point(39, 955)
        Me._ctlLabel_569.Name = "_ctlLabel_569"
        Me._ctlLabel_569.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_569.Size = New System.Drawing.Size(48, 10)
        Me._ctlLabel_569.TabIndex = 568
        Me._ctlLabel_569.Text = "BASEMENT"
        Me._ctlLabel_570.AutoSize = True
        Me._ctlLabel_570.BackColor = System.Drawing.Color.White
        Me._ctlLabel_570.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_570.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_570.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_570, CType(570, Short))
        Me._ctlLabel_570.Location = New System.Drawing.Point(159, 955)
        Me._ctlLabel_570.Name = "_ctlLabel_570"
        Me._ctlLabel_570.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_570.Size = New System.Drawing.Size(38, 10)
        Me._ctlLabel_570.TabIndex = 569
        Me._ctlLabel_570.Text = "GARAGE"
        Me._ctlLabel_571.AutoSize = True
        Me._ctlLabel_571.BackColor = System.Drawing.Color.White
        Me._ctlLabel_571.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_571.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_571.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_571, CType(571, Short))
        Me._ctlLabel_571.Location = New System.Drawing.Point(267, 955)
        Me._ctlLabel_571.Name = "_ctlLabel_571"
        Me._ctlLabel_571.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_571.Size = New System.Drawing.Size(53, 10)
        Me._ctlLabel_571.TabIndex = 570
        Me._ctlLabel_571.Text = "BREEZEWAY"
        Me._ctlLabel_572.AutoSize = True
        Me._ctlLabel_572.BackColor = System.Drawing.Color.White
        Me._ctlLabel_572.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_572.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_572.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_572, CType(572, Short))
        Me._ctlLabel_572.Location = New System.Drawing.Point(377, 953)
        Me._ctlLabel_572.Name = "_ctlLabel_572"
        Me._ctlLabel_572.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_572.Size = New System.Drawing.Size(64, 10)
        Me._ctlLabel_572.TabIndex = 571
        Me._ctlLabel_572.Text = "NON - SMOKER"
        Me._ctlLabel_573.AutoSize = True
        Me._ctlLabel_573.BackColor = System.Drawing.Color.White
        Me._ctlLabel_573.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_573.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_573.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_573, CType(573, Short))
        Me._ctlLabel_573.Location = New System.Drawing.Point(395, 953)
        Me._ctlLabel_573.Name = "_ctlLabel_573"
        Me._ctlLabel_573.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_573.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_573.TabIndex = 572
        Me._ctlLabel_574.AutoSize = True
        Me._ctlLabel_574.BackColor = System.Drawing.Color.White
        Me._ctlLabel_574.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_574.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_574.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_574, CType(574, Short))
        Me._ctlLabel_574.Location = New System.Drawing.Point(398, 953)
        Me._ctlLabel_574.Name = "_ctlLabel_574"
        Me._ctlLabel_574.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_574.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_574.TabIndex = 573
        Me._ctlLabel_575.AutoSize = True
        Me._ctlLabel_575.BackColor = System.Drawing.Color.White
        Me._ctlLabel_575.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_575.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_575.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_575, CType(575, Short))
        Me._ctlLabel_575.Location = New System.Drawing.Point(483, 956)
        Me._ctlLabel_575.Name = "_ctlLabel_575"
        Me._ctlLabel_575.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_575.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_575.TabIndex = 574
        Me._ctlLabel_576.AutoSize = True
        Me._ctlLabel_576.BackColor = System.Drawing.Color.White
        Me._ctlLabel_576.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_576.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_576.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_576, CType(576, Short))
        Me._ctlLabel_576.Location = New System.Drawing.Point(501, 956)
        Me._ctlLabel_576.Name = "_ctlLabel_576"
        Me._ctlLabel_576.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_576.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_576.TabIndex = 575
        Me._ctlLabel_577.AutoSize = True
        Me._ctlLabel_577.BackColor = System.Drawing.Color.White
        Me._ctlLabel_577.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_577.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_577.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_577, CType(577, Short))
        Me._ctlLabel_577.Location = New System.Drawing.Point(656, 953)
        Me._ctlLabel_577.Name = "_ctlLabel_577"
        Me._ctlLabel_577.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_577.Size = New System.Drawing.Size(47, 10)
        Me._ctlLabel_577.TabIndex = 576
        Me._ctlLabel_577.Text = "CHIMNEYS"
        Me._ctlLabel_578.AutoSize = True
        Me._ctlLabel_578.BackColor = System.Drawing.Color.White
        Me._ctlLabel_578.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_578.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_578.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_578, CType(578, Short))
        Me._ctlLabel_578.Location = New System.Drawing.Point(733, 953)
        Me._ctlLabel_578.Name = "_ctlLabel_578"
        Me._ctlLabel_578.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_578.Size = New System.Drawing.Size(43, 10)
        Me._ctlLabel_578.TabIndex = 577
        Me._ctlLabel_578.Text = "PRE - FAB"
        Me._ctlLabel_579.AutoSize = True
        Me._ctlLabel_579.BackColor = System.Drawing.Color.White
        Me._ctlLabel_579.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_579.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_579.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_579, CType(579, Short))
        Me._ctlLabel_579.Location = New System.Drawing.Point(747, 953)
        Me._ctlLabel_579.Name = "_ctlLabel_579"
        Me._ctlLabel_579.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_579.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_579.TabIndex = 578
        Me._ctlLabel_580.AutoSize = True
        Me._ctlLabel_580.BackColor = System.Drawing.Color.White
        Me._ctlLabel_580.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_580.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_580.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_580, CType(580, Short))
        Me._ctlLabel_580.Location = New System.Drawing.Point(750, 953)
        Me._ctlLabel_580.Name = "_ctlLabel_580"
        Me._ctlLabel_580.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_580.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_580.TabIndex = 579
        Me._ctlLabel_581.AutoSize = True
        Me._ctlLabel_581.BackColor = System.Drawing.Color.White
        Me._ctlLabel_581.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_581.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_581.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_581, CType(581, Short))
        Me._ctlLabel_581.Location = New System.Drawing.Point(377, 966)
        Me._ctlLabel_581.Name = "_ctlLabel_581"
        Me._ctlLabel_581.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_581.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_581.TabIndex = 580
        Me._ctlLabel_582.AutoSize = True
        Me._ctlLabel_582.BackColor = System.Drawing.Color.White
        Me._ctlLabel_582.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_582.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_582.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_582, CType(582, Short))
        Me._ctlLabel_582.Location = New System.Drawing.Point(483, 964)
        Me._ctlLabel_582.Name = "_ctlLabel_582"
        Me._ctlLabel_582.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_582.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_582.TabIndex = 581
        Me._ctlLabel_583.AutoSize = True
        Me._ctlLabel_583.BackColor = System.Drawing.Color.White
        Me._ctlLabel_583.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_583.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_583.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_583, CType(583, Short))
        Me._ctlLabel_583.Location = New System.Drawing.Point(511, 964)
        Me._ctlLabel_583.Name = "_ctlLabel_583"
        Me._ctlLabel_583.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_583.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_583.TabIndex = 582
        Me._ctlLabel_584.AutoSize = True
        Me._ctlLabel_584.BackColor = System.Drawing.Color.White
        Me._ctlLabel_584.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_584.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_584.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_584, CType(584, Short))
        Me._ctlLabel_584.Location = New System.Drawing.Point(656, 969)
        Me._ctlLabel_584.Name = "_ctlLabel_584"
        Me._ctlLabel_584.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_584.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_584.TabIndex = 583
        Me._ctlLabel_585.AutoSize = True
        Me._ctlLabel_585.BackColor = System.Drawing.Color.White
        Me._ctlLabel_585.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_585.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_585.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_585, CType(585, Short))
        Me._ctlLabel_585.Location = New System.Drawing.Point(80, 975)
        Me._ctlLabel_585.Name = "_ctlLabel_585"
        Me._ctlLabel_585.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_585.Size = New System.Drawing.Size(28, 10)
        Me._ctlLabel_585.TabIndex = 584
        Me._ctlLabel_585.Text = "SQ FT"
        Me._ctlLabel_586.AutoSize = True
        Me._ctlLabel_586.BackColor = System.Drawing.Color.White
        Me._ctlLabel_586.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_586.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_586.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_586, CType(586, Short))
        Me._ctlLabel_586.Location = New System.Drawing.Point(93, 975)
        Me._ctlLabel_586.Name = "_ctlLabel_586"
        Me._ctlLabel_586.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_586.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_586.TabIndex = 585
        Me._ctlLabel_587.AutoSize = True
        Me._ctlLabel_587.BackColor = System.Drawing.Color.White
        Me._ctlLabel_587.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_587.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_587.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_587, CType(587, Short))
        Me._ctlLabel_587.Location = New System.Drawing.Point(195, 975)
        Me._ctlLabel_587.Name = "_ctlLabel_587"
        Me._ctlLabel_587.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_587.Size = New System.Drawing.Size(28, 10)
        Me._ctlLabel_587.TabIndex = 586
        Me._ctlLabel_587.Text = "SQ FT"
        Me._ctlLabel_588.AutoSize = True
        Me._ctlLabel_588.BackColor = System.Drawing.Color.White
        Me._ctlLabel_588.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_588.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_588.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_588, CType(588, Short))
        Me._ctlLabel_588.Location = New System.Drawing.Point(209, 975)
        Me._ctlLabel_588.Name = "_ctlLabel_588"
        Me._ctlLabel_588.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_588.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_588.TabIndex = 587
        Me._ctlLabel_589.AutoSize = True
        Me._ctlLabel_589.BackColor = System.Drawing.Color.White
        Me._ctlLabel_589.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_589.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_589.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_589, CType(589, Short))
        Me._ctlLabel_589.Location = New System.Drawing.Point(310, 975)
        Me._ctlLabel_589.Name = "_ctlLabel_589"
        Me._ctlLabel_589.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_589.Size = New System.Drawing.Size(28, 10)
        Me._ctlLabel_589.TabIndex = 588
        Me._ctlLabel_589.Text = "SQ FT"
        Me._ctlLabel_590.AutoSize = True
        Me._ctlLabel_590.BackColor = System.Drawing.Color.White
        Me._ctlLabel_590.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_590.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_590.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_590, CType(590, Short))
        Me._ctlLabel_590.Location = New System.Drawing.Point(324, 975)
        Me._ctlLabel_590.Name = "_ctlLabel_590"
        Me._ctlLabel_590.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_590.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_590.TabIndex = 589
        Me._ctlLabel_591.AutoSize = True
        Me._ctlLabel_591.BackColor = System.Drawing.Color.White
        Me._ctlLabel_591.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_591.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_591.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_591, CType(591, Short))
        Me._ctlLabel_591.Location = New System.Drawing.Point(377, 975)
        Me._ctlLabel_591.Name = "_ctlLabel_591"
        Me._ctlLabel_591.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_591.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_591.TabIndex = 590
        Me._ctlLabel_592.AutoSize = True
        Me._ctlLabel_592.BackColor = System.Drawing.Color.White
        Me._ctlLabel_592.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_592.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_592.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_592, CType(592, Short))
        Me._ctlLabel_592.Location = New System.Drawing.Point(483, 974)
        Me._ctlLabel_592.Name = "_ctlLabel_592"
        Me._ctlLabel_592.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_592.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_592.TabIndex = 591
        Me._ctlLabel_593.AutoSize = True
        Me._ctlLabel_593.BackColor = System.Drawing.Color.White
        Me._ctlLabel_593.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_593.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_593.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_593, CType(593, Short))
        Me._ctlLabel_593.Location = New System.Drawing.Point(510, 974)
        Me._ctlLabel_593.Name = "_ctlLabel_593"
        Me._ctlLabel_593.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_593.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_593.TabIndex = 592
        Me._ctlLabel_594.AutoSize = True
        Me._ctlLabel_594.BackColor = System.Drawing.Color.White
        Me._ctlLabel_594.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_594.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_594.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_594, CType(594, Short))
        Me._ctlLabel_594.Location = New System.Drawing.Point(8, 990)
        Me._ctlLabel_594.Name = "_ctlLabel_594"
        Me._ctlLabel_594.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_594.Size = New System.Drawing.Size(118, 14)
        Me._ctlLabel_594.TabIndex = 593
        Me._ctlLabel_594.Text = "ACCORD 80 (2000/08)"
        Me._ctlLabel_595.AutoSize = True
        Me._ctlLabel_595.BackColor = System.Drawing.Color.White
        Me._ctlLabel_595.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_595.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_595.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_595, CType(595, Short))
        Me._ctlLabel_595.Location = New System.Drawing.Point(52, 990)
        Me._ctlLabel_595.Name = "_ctlLabel_595"
        Me._ctlLabel_595.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_595.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_595.TabIndex = 594
        Me._ctlLabel_596.AutoSize = True
        Me._ctlLabel_596.BackColor = System.Drawing.Color.White
        Me._ctlLabel_596.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_596.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_596.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_596, CType(596, Short))
        Me._ctlLabel_596.Location = New System.Drawing.Point(69, 990)
        Me._ctlLabel_596.Name = "_ctlLabel_596"
        Me._ctlLabel_596.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_596.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_596.TabIndex = 595
        Me._ctlLabel_597.AutoSize = True
        Me._ctlLabel_597.BackColor = System.Drawing.Color.White
        Me._ctlLabel_597.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_597.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_597.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_597, CType(597, Short))
        Me._ctlLabel_597.Location = New System.Drawing.Point(73, 986)
        Me._ctlLabel_597.Name = "_ctlLabel_597"
        Me._ctlLabel_597.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_597.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_597.TabIndex = 596
        Me._ctlLabel_598.AutoSize = True
        Me._ctlLabel_598.BackColor = System.Drawing.Color.White
        Me._ctlLabel_598.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_598.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_598.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_598, CType(598, Short))
        Me._ctlLabel_598.Location = New System.Drawing.Point(102, 990)
        Me._ctlLabel_598.Name = "_ctlLabel_598"
        Me._ctlLabel_598.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_598.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_598.TabIndex = 597
        Me._ctlLabel_599.AutoSize = True
        Me._ctlLabel_599.BackColor = System.Drawing.Color.White
        Me._ctlLabel_599.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_599.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_599.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_599, CType(599, Short))
        Me._ctlLabel_599.Location = New System.Drawing.Point(105, 990)
        Me._ctlLabel_599.Name = "_ctlLabel_599"
        Me._ctlLabel_599.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_599.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_599.TabIndex = 598
        Me._ctlLabel_600.AutoSize = True
        Me._ctlLabel_600.BackColor = System.Drawing.Color.White
        Me._ctlLabel_600.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_600.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_600.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_600, CType(600, Short))
        Me._ctlLabel_600.Location = New System.Drawing.Point(119, 990)
        Me._ctlLabel_600.Name = "_ctlLabel_600"
        Me._ctlLabel_600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_600.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_600.TabIndex = 599
        Me._ctlLabel_601.AutoSize = True
        Me._ctlLabel_601.BackColor = System.Drawing.Color.White
        Me._ctlLabel_601.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_601.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_601.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_601, CType(601, Short))
        Me._ctlLabel_601.Location = New System.Drawing.Point(294, 988)
        Me._ctlLabel_601.Name = "_ctlLabel_601"
        Me._ctlLabel_601.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_601.Size = New System.Drawing.Size(186, 14)
        Me._ctlLabel_601.TabIndex = 600
        Me._ctlLabel_601.Text = "PLEASE COMPLETE REVERSE SIDE"
        Me._ctlLabel_602.AutoSize = True
        Me._ctlLabel_602.BackColor = System.Drawing.Color.White
        Me._ctlLabel_602.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_602.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_602.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_602, CType(602, Short))
        Me._ctlLabel_602.Location = New System.Drawing.Point(339, 988)
        Me._ctlLabel_602.Name = "_ctlLabel_602"
        Me._ctlLabel_602.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_602.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_602.TabIndex = 601
        Me._ctlLabel_603.AutoSize = True
        Me._ctlLabel_603.BackColor = System.Drawing.Color.White
        Me._ctlLabel_603.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_603.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_603.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_603, CType(603, Short))
        Me._ctlLabel_603.Location = New System.Drawing.Point(402, 988)
        Me._ctlLabel_603.Name = "_ctlLabel_603"
        Me._ctlLabel_603.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_603.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_603.TabIndex = 602
        Me._ctlLabel_604.AutoSize = True
        Me._ctlLabel_604.BackColor = System.Drawing.Color.White
        Me._ctlLabel_604.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_604.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_604.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_604, CType(604, Short))
        Me._ctlLabel_604.Location = New System.Drawing.Point(455, 988)
        Me._ctlLabel_604.Name = "_ctlLabel_604"
        Me._ctlLabel_604.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_604.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_604.TabIndex = 603
        Me._ctlLabel_605.AutoSize = True
        Me._ctlLabel_605.BackColor = System.Drawing.Color.White
        Me._ctlLabel_605.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_605.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_605.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_605, CType(605, Short))
        Me._ctlLabel_605.Location = New System.Drawing.Point(599, 990)
        Me._ctlLabel_605.Name = "_ctlLabel_605"
        Me._ctlLabel_605.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_605.Size = New System.Drawing.Size(164, 14)
        Me._ctlLabel_605.TabIndex = 604
        Me._ctlLabel_605.Text = "© ACORD CORPORATION 1981"
        Me._ctlLabel_606.AutoSize = True
        Me._ctlLabel_606.BackColor = System.Drawing.Color.White
        Me._ctlLabel_606.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_606.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_606.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_606, CType(606, Short))
        Me._ctlLabel_606.Location = New System.Drawing.Point(608, 990)
        Me._ctlLabel_606.Name = "_ctlLabel_606"
        Me._ctlLabel_606.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_606.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_606.TabIndex = 605
        Me._ctlLabel_607.AutoSize = True
        Me._ctlLabel_607.BackColor = System.Drawing.Color.White
        Me._ctlLabel_607.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_607.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_607.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_607, CType(607, Short))
        Me._ctlLabel_607.Location = New System.Drawing.Point(652, 990)
        Me._ctlLabel_607.Name = "_ctlLabel_607"
        Me._ctlLabel_607.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_607.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_607.TabIndex = 606
        Me._ctlLabel_608.AutoSize = True
        Me._ctlLabel_608.BackColor = System.Drawing.Color.White
        Me._ctlLabel_608.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_608.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_608.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_608, CType(608, Short))
        Me._ctlLabel_608.Location = New System.Drawing.Point(737, 990)
        Me._ctlLabel_608.Name = "_ctlLabel_608"
        Me._ctlLabel_608.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_608.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_608.TabIndex = 607
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuP1, Me.mnuP2, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(788, 24)
        Me.MainMenu1.TabIndex = 1277
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(58, 20)
        Me.mnuSaveAs.Text = "Save &As"
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(41, 20)
        Me.mnuPrint.Text = "&Print"
        Me.mnuP1.Name = "mnuP1"
        Me.mnuP1.Size = New System.Drawing.Size(52, 20)
        Me.mnuP1.Text = "Page 1"
        Me.mnuP2.Name = "mnuP2"
        Me.mnuP2.Size = New System.Drawing.Size(52, 20)
        Me.mnuP2.Text = "Page 2"
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Size = New System.Drawing.Size(45, 20)
        Me.mnuClose.Text = "&Close"
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me._ctlCheck_91)
        Me.Panel1.Controls.Add(Me._ctlCheck_92)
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
        Me.Panel1.Controls.Add(Me._ctlCheck_1)
        Me.Panel1.Controls.Add(Me._TextBox_14)
        Me.Panel1.Controls.Add(Me._TextBox_15)
        Me.Panel1.Controls.Add(Me._TextBox_16)
        Me.Panel1.Controls.Add(Me._TextBox_17)
        Me.Panel1.Controls.Add(Me._TextBox_18)
        Me.Panel1.Controls.Add(Me._ctlCheck_2)
        Me.Panel1.Controls.Add(Me._TextBox_19)
        Me.Panel1.Controls.Add(Me._ctlCheck_3)
        Me.Panel1.Controls.Add(Me._TextBox_20)
        Me.Panel1.Controls.Add(Me._TextBox_21)
        Me.Panel1.Controls.Add(Me._TextBox_22)
        Me.Panel1.Controls.Add(Me._ctlCheck_4)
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
        Me.Panel1.Controls.Add(Me._ctlCheck_5)
        Me.Panel1.Controls.Add(Me._TextBox_50)
        Me.Panel1.Controls.Add(Me._ctlCheck_6)
        Me.Panel1.Controls.Add(Me._TextBox_51)
        Me.Panel1.Controls.Add(Me._ctlCheck_7)
        Me.Panel1.Controls.Add(Me._TextBox_52)
        Me.Panel1.Controls.Add(Me._TextBox_53)
        Me.Panel1.Controls.Add(Me._TextBox_54)
        Me.Panel1.Controls.Add(Me._TextBox_55)
        Me.Panel1.Controls.Add(Me._TextBox_56)
        Me.Panel1.Controls.Add(Me._TextBox_57)
        Me.Panel1.Controls.Add(Me._TextBox_58)
        Me.Panel1.Controls.Add(Me._TextBox_59)
        Me.Panel1.Controls.Add(Me._ctlCheck_8)
        Me.Panel1.Controls.Add(Me._TextBox_60)
        Me.Panel1.Controls.Add(Me._ctlCheck_9)
        Me.Panel1.Controls.Add(Me._ctlCheck_10)
        Me.Panel1.Controls.Add(Me._TextBox_61)
        Me.Panel1.Controls.Add(Me._TextBox_62)
        Me.Panel1.Controls.Add(Me._TextBox_63)
        Me.Panel1.Controls.Add(Me._TextBox_64)
        Me.Panel1.Controls.Add(Me._TextBox_65)
        Me.Panel1.Controls.Add(Me._TextBox_66)
        Me.Panel1.Controls.Add(Me._TextBox_67)
        Me.Panel1.Controls.Add(Me._TextBox_68)
        Me.Panel1.Controls.Add(Me._ctlCheck_11)
        Me.Panel1.Controls.Add(Me._ctlCheck_12)
        Me.Panel1.Controls.Add(Me._ctlCheck_13)
        Me.Panel1.Controls.Add(Me._ctlCheck_14)
        Me.Panel1.Controls.Add(Me._TextBox_69)
        Me.Panel1.Controls.Add(Me._ctlCheck_15)
        Me.Panel1.Controls.Add(Me._ctlCheck_16)
        Me.Panel1.Controls.Add(Me._ctlCheck_17)
        Me.Panel1.Controls.Add(Me._ctlCheck_18)
        Me.Panel1.Controls.Add(Me._ctlCheck_19)
        Me.Panel1.Controls.Add(Me._TextBox_70)
        Me.Panel1.Controls.Add(Me._ctlCheck_20)
        Me.Panel1.Controls.Add(Me._TextBox_71)
        Me.Panel1.Controls.Add(Me._ctlCheck_21)
        Me.Panel1.Controls.Add(Me._ctlCheck_22)
        Me.Panel1.Controls.Add(Me._ctlCheck_23)
        Me.Panel1.Controls.Add(Me._ctlCheck_24)
        Me.Panel1.Controls.Add(Me._ctlCheck_25)
        Me.Panel1.Controls.Add(Me._TextBox_72)
        Me.Panel1.Controls.Add(Me._TextBox_73)
        Me.Panel1.Controls.Add(Me._TextBox_74)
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
        Me.Panel1.Controls.Add(Me._TextBox_75)
        Me.Panel1.Controls.Add(Me._TextBox_76)
        Me.Panel1.Controls.Add(Me._TextBox_77)
        Me.Panel1.Controls.Add(Me._ctlCheck_36)
        Me.Panel1.Controls.Add(Me._TextBox_78)
        Me.Panel1.Controls.Add(Me._TextBox_79)
        Me.Panel1.Controls.Add(Me._TextBox_80)
        Me.Panel1.Controls.Add(Me._ctlCheck_37)
        Me.Panel1.Controls.Add(Me._ctlCheck_38)
        Me.Panel1.Controls.Add(Me._ctlCheck_39)
        Me.Panel1.Controls.Add(Me._ctlCheck_40)
        Me.Panel1.Controls.Add(Me._ctlCheck_41)
        Me.Panel1.Controls.Add(Me._ctlCheck_42)
        Me.Panel1.Controls.Add(Me._ctlCheck_43)
        Me.Panel1.Controls.Add(Me._TextBox_81)
        Me.Panel1.Controls.Add(Me._TextBox_82)
        Me.Panel1.Controls.Add(Me._ctlCheck_44)
        Me.Panel1.Controls.Add(Me._ctlCheck_45)
        Me.Panel1.Controls.Add(Me._TextBox_83)
        Me.Panel1.Controls.Add(Me._TextBox_84)
        Me.Panel1.Controls.Add(Me._TextBox_85)
        Me.Panel1.Controls.Add(Me._TextBox_86)
        Me.Panel1.Controls.Add(Me._TextBox_87)
        Me.Panel1.Controls.Add(Me._TextBox_88)
        Me.Panel1.Controls.Add(Me._TextBox_89)
        Me.Panel1.Controls.Add(Me._TextBox_90)
        Me.Panel1.Controls.Add(Me._TextBox_91)
        Me.Panel1.Controls.Add(Me._TextBox_92)
        Me.Panel1.Controls.Add(Me._TextBox_93)
        Me.Panel1.Controls.Add(Me._TextBox_94)
        Me.Panel1.Controls.Add(Me._ctlCheck_46)
        Me.Panel1.Controls.Add(Me._ctlCheck_47)
        Me.Panel1.Controls.Add(Me._TextBox_95)
        Me.Panel1.Controls.Add(Me._TextBox_96)
        Me.Panel1.Controls.Add(Me._TextBox_97)
        Me.Panel1.Controls.Add(Me._TextBox_98)
        Me.Panel1.Controls.Add(Me._ctlCheck_48)
        Me.Panel1.Controls.Add(Me._ctlCheck_49)
        Me.Panel1.Controls.Add(Me._TextBox_99)
        Me.Panel1.Controls.Add(Me._TextBox_100)
        Me.Panel1.Controls.Add(Me._TextBox_101)
        Me.Panel1.Controls.Add(Me._TextBox_102)
        Me.Panel1.Controls.Add(Me._TextBox_103)
        Me.Panel1.Controls.Add(Me._TextBox_104)
        Me.Panel1.Controls.Add(Me._TextBox_105)
        Me.Panel1.Controls.Add(Me._TextBox_106)
        Me.Panel1.Controls.Add(Me._TextBox_107)
        Me.Panel1.Controls.Add(Me._ctlCheck_50)
        Me.Panel1.Controls.Add(Me._ctlCheck_51)
        Me.Panel1.Controls.Add(Me._ctlCheck_52)
        Me.Panel1.Controls.Add(Me._ctlCheck_53)
        Me.Panel1.Controls.Add(Me._ctlCheck_54)
        Me.Panel1.Controls.Add(Me._ctlCheck_55)
        Me.Panel1.Controls.Add(Me._ctlCheck_56)
        Me.Panel1.Controls.Add(Me._ctlCheck_57)
        Me.Panel1.Controls.Add(Me._ctlCheck_58)
        Me.Panel1.Controls.Add(Me._ctlCheck_59)
        Me.Panel1.Controls.Add(Me._ctlCheck_60)
        Me.Panel1.Controls.Add(Me._ctlCheck_61)
        Me.Panel1.Controls.Add(Me._ctlCheck_62)
        Me.Panel1.Controls.Add(Me._ctlCheck_63)
        Me.Panel1.Controls.Add(Me._ctlCheck_64)
        Me.Panel1.Controls.Add(Me._TextBox_108)
        Me.Panel1.Controls.Add(Me._ctlCheck_65)
        Me.Panel1.Controls.Add(Me._ctlCheck_66)
        Me.Panel1.Controls.Add(Me._ctlCheck_67)
        Me.Panel1.Controls.Add(Me._ctlCheck_68)
        Me.Panel1.Controls.Add(Me._ctlCheck_69)
        Me.Panel1.Controls.Add(Me._ctlCheck_70)
        Me.Panel1.Controls.Add(Me._ctlCheck_71)
        Me.Panel1.Controls.Add(Me._TextBox_109)
        Me.Panel1.Controls.Add(Me._TextBox_110)
        Me.Panel1.Controls.Add(Me._TextBox_111)
        Me.Panel1.Controls.Add(Me._ctlCheck_72)
        Me.Panel1.Controls.Add(Me._ctlCheck_73)
        Me.Panel1.Controls.Add(Me._ctlCheck_74)
        Me.Panel1.Controls.Add(Me._ctlCheck_75)
        Me.Panel1.Controls.Add(Me._TextBox_112)
        Me.Panel1.Controls.Add(Me._ctlCheck_76)
        Me.Panel1.Controls.Add(Me._ctlCheck_77)
        Me.Panel1.Controls.Add(Me._TextBox_113)
        Me.Panel1.Controls.Add(Me._ctlCheck_78)
        Me.Panel1.Controls.Add(Me._ctlCheck_79)
        Me.Panel1.Controls.Add(Me._ctlCheck_80)
        Me.Panel1.Controls.Add(Me._ctlCheck_81)
        Me.Panel1.Controls.Add(Me._ctlCheck_82)
        Me.Panel1.Controls.Add(Me._ctlCheck_83)
        Me.Panel1.Controls.Add(Me._ctlCheck_84)
        Me.Panel1.Controls.Add(Me._ctlCheck_85)
        Me.Panel1.Controls.Add(Me._ctlCheck_86)
        Me.Panel1.Controls.Add(Me._ctlCheck_87)
        Me.Panel1.Controls.Add(Me._TextBox_114)
        Me.Panel1.Controls.Add(Me._TextBox_115)
        Me.Panel1.Controls.Add(Me._TextBox_116)
        Me.Panel1.Controls.Add(Me._ctlCheck_88)
        Me.Panel1.Controls.Add(Me._ctlCheck_89)
        Me.Panel1.Controls.Add(Me._ctlCheck_90)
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

    End Sub
#End Region
End Class
