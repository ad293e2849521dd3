Partial Class frmDwellingP1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart16()
		Me.ctlLabel.SetIndex(_ctlLabel_564, CType(564, Short))
		Me._ctlLabel_564.Location = New System.Drawing.Point(509, 949)
		Me._ctlLabel_564.Name = "_ctlLabel_564"
		Me._ctlLabel_564.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_564.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_564.TabIndex = 582
		Me._ctlLabel_565.AutoSize = True
		Me._ctlLabel_565.BackColor = System.Drawing.Color.White
		Me._ctlLabel_565.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_565.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_565.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_565, CType(565, Short))
		Me._ctlLabel_565.Location = New System.Drawing.Point(654, 954)
		Me._ctlLabel_565.Name = "_ctlLabel_565"
		Me._ctlLabel_565.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_565.Size = New System.Drawing.Size(40, 10)
		Me._ctlLabel_565.TabIndex = 583
		Me._ctlLabel_565.Text = "HEATING"
		Me._ctlLabel_566.AutoSize = True
		Me._ctlLabel_566.BackColor = System.Drawing.Color.White
		Me._ctlLabel_566.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_566.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_566.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_566, CType(566, Short))
		Me._ctlLabel_566.Location = New System.Drawing.Point(78, 960)
		Me._ctlLabel_566.Name = "_ctlLabel_566"
		Me._ctlLabel_566.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_566.Size = New System.Drawing.Size(28, 10)
		Me._ctlLabel_566.TabIndex = 584
		Me._ctlLabel_566.Text = "SQ FT"
		Me._ctlLabel_567.AutoSize = True
		Me._ctlLabel_567.BackColor = System.Drawing.Color.White
		Me._ctlLabel_567.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_567.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_567.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_567, CType(567, Short))
		Me._ctlLabel_567.Location = New System.Drawing.Point(91, 960)
		Me._ctlLabel_567.Name = "_ctlLabel_567"
		Me._ctlLabel_567.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_567.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_567.TabIndex = 585
		Me._ctlLabel_568.AutoSize = True
		Me._ctlLabel_568.BackColor = System.Drawing.Color.White
		Me._ctlLabel_568.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_568.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_568.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_568, CType(568, Short))
		Me._ctlLabel_568.Location = New System.Drawing.Point(193, 960)
		Me._ctlLabel_568.Name = "_ctlLabel_568"
		Me._ctlLabel_568.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_568.Size = New System.Drawing.Size(28, 10)
		Me._ctlLabel_568.TabIndex = 586
		Me._ctlLabel_568.Text = "SQ FT"
		Me._ctlLabel_569.AutoSize = True
		Me._ctlLabel_569.BackColor = System.Drawing.Color.White
		Me._ctlLabel_569.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_569.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_569.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_569, CType(569, Short))
		Me._ctlLabel_569.Location = New System.Drawing.Point(207, 960)
		Me._ctlLabel_569.Name = "_ctlLabel_569"
		Me._ctlLabel_569.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_569.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_569.TabIndex = 587
		Me._ctlLabel_570.AutoSize = True
		Me._ctlLabel_570.BackColor = System.Drawing.Color.White
		Me._ctlLabel_570.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_570.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_570.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_570, CType(570, Short))
		Me._ctlLabel_570.Location = New System.Drawing.Point(308, 960)
		Me._ctlLabel_570.Name = "_ctlLabel_570"
		Me._ctlLabel_570.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_570.Size = New System.Drawing.Size(28, 10)
		Me._ctlLabel_570.TabIndex = 588
		Me._ctlLabel_570.Text = "SQ FT"
		Me._ctlLabel_571.AutoSize = True
		Me._ctlLabel_571.BackColor = System.Drawing.Color.White
		Me._ctlLabel_571.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_571.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_571.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_571, CType(571, Short))
		Me._ctlLabel_571.Location = New System.Drawing.Point(322, 960)
		Me._ctlLabel_571.Name = "_ctlLabel_571"
		Me._ctlLabel_571.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_571.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_571.TabIndex = 589
		Me._ctlLabel_572.AutoSize = True
		Me._ctlLabel_572.BackColor = System.Drawing.Color.White
		Me._ctlLabel_572.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_572.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_572.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_572, CType(572, Short))
		Me._ctlLabel_572.Location = New System.Drawing.Point(375, 962)
		Me._ctlLabel_572.Name = "_ctlLabel_572"
		Me._ctlLabel_572.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_572.Size = New System.Drawing.Size(57, 10)
		Me._ctlLabel_572.TabIndex = 590
		Me._ctlLabel_572.Text = "PROTECTION"
		Me._ctlLabel_573.AutoSize = True
		Me._ctlLabel_573.BackColor = System.Drawing.Color.White
		Me._ctlLabel_573.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_573.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_573.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_573, CType(573, Short))
		Me._ctlLabel_573.Location = New System.Drawing.Point(481, 960)
		Me._ctlLabel_573.Name = "_ctlLabel_573"
		Me._ctlLabel_573.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_573.Size = New System.Drawing.Size(33, 10)
		Me._ctlLabel_573.TabIndex = 591
		Me._ctlLabel_573.Text = "OTHER"
		Me._ctlLabel_574.AutoSize = True
		Me._ctlLabel_574.BackColor = System.Drawing.Color.White
		Me._ctlLabel_574.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_574.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_574.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_574, CType(574, Short))
		Me._ctlLabel_574.Location = New System.Drawing.Point(508, 960)
		Me._ctlLabel_574.Name = "_ctlLabel_574"
		Me._ctlLabel_574.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_574.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_574.TabIndex = 592
		Me._ctlLabel_576.AutoSize = True
		Me._ctlLabel_576.BackColor = System.Drawing.Color.White
		Me._ctlLabel_576.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_576.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_576.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_576, CType(576, Short))
		Me._ctlLabel_576.Location = New System.Drawing.Point(51, 977)
		Me._ctlLabel_576.Name = "_ctlLabel_576"
		Me._ctlLabel_576.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_576.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_576.TabIndex = 594
		Me._ctlLabel_577.AutoSize = True
		Me._ctlLabel_577.BackColor = System.Drawing.Color.White
		Me._ctlLabel_577.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_577.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_577.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_577, CType(577, Short))
		Me._ctlLabel_577.Location = New System.Drawing.Point(68, 977)
		Me._ctlLabel_577.Name = "_ctlLabel_577"
		Me._ctlLabel_577.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_577.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_577.TabIndex = 595
		Me._ctlLabel_578.AutoSize = True
		Me._ctlLabel_578.BackColor = System.Drawing.Color.White
		Me._ctlLabel_578.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_578.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_578.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_578, CType(578, Short))
		Me._ctlLabel_578.Location = New System.Drawing.Point(72, 977)
		Me._ctlLabel_578.Name = "_ctlLabel_578"
		Me._ctlLabel_578.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_578.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_578.TabIndex = 596
		Me._ctlLabel_579.AutoSize = True
		Me._ctlLabel_579.BackColor = System.Drawing.Color.White
		Me._ctlLabel_579.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_579.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_579.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_579, CType(579, Short))
		Me._ctlLabel_579.Location = New System.Drawing.Point(101, 977)
		Me._ctlLabel_579.Name = "_ctlLabel_579"
		Me._ctlLabel_579.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_579.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_579.TabIndex = 597
		Me._ctlLabel_580.AutoSize = True
		Me._ctlLabel_580.BackColor = System.Drawing.Color.White
		Me._ctlLabel_580.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_580.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_580.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_580, CType(580, Short))
		Me._ctlLabel_580.Location = New System.Drawing.Point(104, 977)
		Me._ctlLabel_580.Name = "_ctlLabel_580"
		Me._ctlLabel_580.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_580.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_580.TabIndex = 598
		Me._ctlLabel_581.AutoSize = True
		Me._ctlLabel_581.BackColor = System.Drawing.Color.White
		Me._ctlLabel_581.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_581.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_581.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_581, CType(581, Short))
		Me._ctlLabel_581.Location = New System.Drawing.Point(118, 977)
		Me._ctlLabel_581.Name = "_ctlLabel_581"
		Me._ctlLabel_581.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_581.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_581.TabIndex = 599
		Me._ctlLabel_582.AutoSize = True
		Me._ctlLabel_582.BackColor = System.Drawing.Color.White
		Me._ctlLabel_582.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_582.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_582.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_582, CType(582, Short))
		Me._ctlLabel_582.Location = New System.Drawing.Point(293, 977)
		Me._ctlLabel_582.Name = "_ctlLabel_582"
		Me._ctlLabel_582.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_582.Size = New System.Drawing.Size(177, 14)
		Me._ctlLabel_582.TabIndex = 600
		Me._ctlLabel_582.Text = "PLEASE COMPLETE REVERSE SIDE"
		Me._ctlLabel_583.AutoSize = True
		Me._ctlLabel_583.BackColor = System.Drawing.Color.White
		Me._ctlLabel_583.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_583.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_583.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_583, CType(583, Short))
		Me._ctlLabel_583.Location = New System.Drawing.Point(338, 977)
		Me._ctlLabel_583.Name = "_ctlLabel_583"
		Me._ctlLabel_583.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_583.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_583.TabIndex = 601
		Me._ctlLabel_584.AutoSize = True
		Me._ctlLabel_584.BackColor = System.Drawing.Color.White
		Me._ctlLabel_584.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_584.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_584.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_584, CType(584, Short))
		Me._ctlLabel_584.Location = New System.Drawing.Point(401, 977)
		Me._ctlLabel_584.Name = "_ctlLabel_584"
		Me._ctlLabel_584.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_584.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_584.TabIndex = 602
		Me._ctlLabel_585.AutoSize = True
		Me._ctlLabel_585.BackColor = System.Drawing.Color.White
		Me._ctlLabel_585.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_585.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_585.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_585, CType(585, Short))
		Me._ctlLabel_585.Location = New System.Drawing.Point(454, 977)
		Me._ctlLabel_585.Name = "_ctlLabel_585"
		Me._ctlLabel_585.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_585.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_585.TabIndex = 603
		Me._ctlLabel_586.AutoSize = True
		Me._ctlLabel_586.BackColor = System.Drawing.Color.White
		Me._ctlLabel_586.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_586.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_586.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_586, CType(586, Short))
		Me._ctlLabel_586.Location = New System.Drawing.Point(598, 977)
		Me._ctlLabel_586.Name = "_ctlLabel_586"
		Me._ctlLabel_586.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_586.Size = New System.Drawing.Size(55, 14)
		Me._ctlLabel_586.TabIndex = 604
		Me._ctlLabel_586.Text = "© ACORD"
		Me._ctlLabel_587.AutoSize = True
		Me._ctlLabel_587.BackColor = System.Drawing.Color.White
		Me._ctlLabel_587.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_587.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_587.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_587, CType(587, Short))
		Me._ctlLabel_587.Location = New System.Drawing.Point(607, 977)
		Me._ctlLabel_587.Name = "_ctlLabel_587"
		Me._ctlLabel_587.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_587.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_587.TabIndex = 605
		Me._ctlLabel_588.AutoSize = True
		Me._ctlLabel_588.BackColor = System.Drawing.Color.White
		Me._ctlLabel_588.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_588.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_588.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_588, CType(588, Short))
		Me._ctlLabel_588.Location = New System.Drawing.Point(651, 977)
		Me._ctlLabel_588.Name = "_ctlLabel_588"
		Me._ctlLabel_588.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_588.Size = New System.Drawing.Size(81, 14)
		Me._ctlLabel_588.TabIndex = 606
		Me._ctlLabel_588.Text = "CORPORATION"
		Me._ctlLabel_589.AutoSize = True
		Me._ctlLabel_589.BackColor = System.Drawing.Color.White
		Me._ctlLabel_589.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_589.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_589.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_589, CType(589, Short))
		Me._ctlLabel_589.Location = New System.Drawing.Point(736, 977)
		Me._ctlLabel_589.Name = "_ctlLabel_589"
		Me._ctlLabel_589.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_589.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_589.TabIndex = 607
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me.mnuSaveAs, Me.mnuPrint, Me.mnuP1, Me.mnuP2, Me.mnuClose})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(812, 24)
		Me.MainMenu1.TabIndex = 1262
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
		Me.Panel1.Controls.Add(Me._Check_1)
		Me.Panel1.Controls.Add(Me._Check_2)
		Me.Panel1.Controls.Add(Me._Check_3)
		Me.Panel1.Controls.Add(Me._Check_4)
		Me.Panel1.Controls.Add(Me._Check_5)
		Me.Panel1.Controls.Add(Me._Check_6)
		Me.Panel1.Controls.Add(Me._Check_11)
		Me.Panel1.Controls.Add(Me._Check_12)
		Me.Panel1.Controls.Add(Me._Check_13)
		Me.Panel1.Controls.Add(Me._Check_14)
		Me.Panel1.Controls.Add(Me._Check_15)
		Me.Panel1.Controls.Add(Me._Check_16)
		Me.Panel1.Controls.Add(Me._Check_17)
		Me.Panel1.Controls.Add(Me._Check_18)
		Me.Panel1.Controls.Add(Me._Check_19)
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
		Me.Panel1.Controls.Add(Me._Check_20)
		Me.Panel1.Controls.Add(Me._TextBox_14)
		Me.Panel1.Controls.Add(Me._TextBox_15)
		Me.Panel1.Controls.Add(Me._TextBox_16)
		Me.Panel1.Controls.Add(Me._TextBox_17)
		Me.Panel1.Controls.Add(Me._TextBox_18)
		Me.Panel1.Controls.Add(Me._Check_21)
		Me.Panel1.Controls.Add(Me._TextBox_19)
		Me.Panel1.Controls.Add(Me._Check_22)
		Me.Panel1.Controls.Add(Me._TextBox_20)
		Me.Panel1.Controls.Add(Me._TextBox_21)
		Me.Panel1.Controls.Add(Me._TextBox_22)
		Me.Panel1.Controls.Add(Me._Check_23)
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
		Me.Panel1.Controls.Add(Me._Check_24)
		Me.Panel1.Controls.Add(Me._TextBox_50)
		Me.Panel1.Controls.Add(Me._Check_25)
		Me.Panel1.Controls.Add(Me._TextBox_51)
		Me.Panel1.Controls.Add(Me._Check_26)
		Me.Panel1.Controls.Add(Me._TextBox_52)
		Me.Panel1.Controls.Add(Me._TextBox_53)
		Me.Panel1.Controls.Add(Me._TextBox_54)
		Me.Panel1.Controls.Add(Me._TextBox_55)
		Me.Panel1.Controls.Add(Me._TextBox_56)
		Me.Panel1.Controls.Add(Me._TextBox_57)
		Me.Panel1.Controls.Add(Me._TextBox_58)
		Me.Panel1.Controls.Add(Me._TextBox_59)
		Me.Panel1.Controls.Add(Me._Check_27)
		Me.Panel1.Controls.Add(Me._TextBox_60)
		Me.Panel1.Controls.Add(Me._Check_28)
		Me.Panel1.Controls.Add(Me._Check_29)
		Me.Panel1.Controls.Add(Me._TextBox_61)
		Me.Panel1.Controls.Add(Me._TextBox_62)
		Me.Panel1.Controls.Add(Me._TextBox_63)
		Me.Panel1.Controls.Add(Me._TextBox_64)
		Me.Panel1.Controls.Add(Me._TextBox_65)
		Me.Panel1.Controls.Add(Me._TextBox_66)
		Me.Panel1.Controls.Add(Me._TextBox_67)
		Me.Panel1.Controls.Add(Me._TextBox_68)
		Me.Panel1.Controls.Add(Me._Check_30)
		Me.Panel1.Controls.Add(Me._Check_31)
		Me.Panel1.Controls.Add(Me._Check_32)
		Me.Panel1.Controls.Add(Me._Check_33)
		Me.Panel1.Controls.Add(Me._TextBox_69)
		Me.Panel1.Controls.Add(Me._Check_34)
		Me.Panel1.Controls.Add(Me._Check_35)
		Me.Panel1.Controls.Add(Me._Check_36)
		Me.Panel1.Controls.Add(Me._Check_37)
		Me.Panel1.Controls.Add(Me._Check_38)
		Me.Panel1.Controls.Add(Me._TextBox_70)
		Me.Panel1.Controls.Add(Me._Check_39)
		Me.Panel1.Controls.Add(Me._TextBox_71)
		Me.Panel1.Controls.Add(Me._Check_40)
		Me.Panel1.Controls.Add(Me._Check_41)
		Me.Panel1.Controls.Add(Me._Check_42)
		Me.Panel1.Controls.Add(Me._Check_43)
		Me.Panel1.Controls.Add(Me._Check_44)
		Me.Panel1.Controls.Add(Me._TextBox_72)
		Me.Panel1.Controls.Add(Me._TextBox_73)
		Me.Panel1.Controls.Add(Me._TextBox_74)
		Me.Panel1.Controls.Add(Me._Check_45)
		Me.Panel1.Controls.Add(Me._Check_46)
		Me.Panel1.Controls.Add(Me._Check_47)
		Me.Panel1.Controls.Add(Me._Check_48)
		Me.Panel1.Controls.Add(Me._Check_49)
		Me.Panel1.Controls.Add(Me._Check_50)
		Me.Panel1.Controls.Add(Me._Check_51)
		Me.Panel1.Controls.Add(Me._Check_52)
		Me.Panel1.Controls.Add(Me._Check_53)
		Me.Panel1.Controls.Add(Me._Check_54)
		Me.Panel1.Controls.Add(Me._TextBox_75)
		Me.Panel1.Controls.Add(Me._TextBox_76)
		Me.Panel1.Controls.Add(Me._TextBox_77)
		Me.Panel1.Controls.Add(Me._Check_55)
		Me.Panel1.Controls.Add(Me._TextBox_78)
		Me.Panel1.Controls.Add(Me._TextBox_79)
		Me.Panel1.Controls.Add(Me._TextBox_80)
		Me.Panel1.Controls.Add(Me._Check_56)
		Me.Panel1.Controls.Add(Me._Check_57)
		Me.Panel1.Controls.Add(Me._Check_58)
		Me.Panel1.Controls.Add(Me._Check_59)
		Me.Panel1.Controls.Add(Me._Check_60)
		Me.Panel1.Controls.Add(Me._Check_61)
		Me.Panel1.Controls.Add(Me._Check_62)
		Me.Panel1.Controls.Add(Me._TextBox_81)
		Me.Panel1.Controls.Add(Me._TextBox_82)
		Me.Panel1.Controls.Add(Me._Check_63)
		Me.Panel1.Controls.Add(Me._Check_64)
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
		Me.Panel1.Controls.Add(Me._Check_65)
		Me.Panel1.Controls.Add(Me._Check_66)
		Me.Panel1.Controls.Add(Me._TextBox_95)
		Me.Panel1.Controls.Add(Me._TextBox_96)
		Me.Panel1.Controls.Add(Me._TextBox_97)
		Me.Panel1.Controls.Add(Me._TextBox_98)
		Me.Panel1.Controls.Add(Me._Check_67)
		Me.Panel1.Controls.Add(Me._Check_68)
		Me.Panel1.Controls.Add(Me._TextBox_99)
		Me.Panel1.Controls.Add(Me._TextBox_100)
		Me.Panel1.Controls.Add(Me._TextBox_101)
		Me.Panel1.Controls.Add(Me._TextBox_102)
		Me.Panel1.Controls.Add(Me._TextBox_103)
		Me.Panel1.Controls.Add(Me._TextBox_104)
		Me.Panel1.Controls.Add(Me._TextBox_105)
		Me.Panel1.Controls.Add(Me._TextBox_106)
		Me.Panel1.Controls.Add(Me._TextBox_107)
		Me.Panel1.Controls.Add(Me._Check_69)
		Me.Panel1.Controls.Add(Me._Check_70)
		Me.Panel1.Controls.Add(Me._Check_71)
		Me.Panel1.Controls.Add(Me._Check_72)
		Me.Panel1.Controls.Add(Me._Check_73)
		Me.Panel1.Controls.Add(Me._Check_74)
		Me.Panel1.Controls.Add(Me._Check_75)
		Me.Panel1.Controls.Add(Me._Check_76)
		Me.Panel1.Controls.Add(Me._Check_77)
		Me.Panel1.Controls.Add(Me._Check_78)
		Me.Panel1.Controls.Add(Me._Check_79)
		Me.Panel1.Controls.Add(Me._Check_80)
		Me.Panel1.Controls.Add(Me._Check_81)
		Me.Panel1.Controls.Add(Me._Check_82)
		Me.Panel1.Controls.Add(Me._Check_83)
		Me.Panel1.Controls.Add(Me._TextBox_108)
		Me.Panel1.Controls.Add(Me._Check_84)
		Me.Panel1.Controls.Add(Me._Check_85)
		Me.Panel1.Controls.Add(Me._Check_86)
		Me.Panel1.Controls.Add(Me._Check_87)
		Me.Panel1.Controls.Add(Me._Check_88)
		Me.Panel1.Controls.Add(Me._Check_89)
		Me.Panel1.Controls.Add(Me._Check_90)
		Me.Panel1.Controls.Add(Me._TextBox_109)
		Me.Panel1.Controls.Add(Me._TextBox_110)
		Me.Panel1.Controls.Add(Me._TextBox_111)
		Me.Panel1.Controls.Add(Me._Check_91)
		Me.Panel1.Controls.Add(Me._Check_92)
		Me.Panel1.Controls.Add(Me._Check_93)
		Me.Panel1.Controls.Add(Me._Check_94)
		Me.Panel1.Controls.Add(Me._TextBox_112)
		Me.Panel1.Controls.Add(Me._Check_95)
		Me.Panel1.Controls.Add(Me._Check_96)
		Me.Panel1.Controls.Add(Me._Check_97)
		Me.Panel1.Controls.Add(Me._Check_98)
		Me.Panel1.Controls.Add(Me._Check_99)
		Me.Panel1.Controls.Add(Me._Check_100)
		Me.Panel1.Controls.Add(Me._Check_101)
		Me.Panel1.Controls.Add(Me._Check_102)
		Me.Panel1.Controls.Add(Me._Check_103)
		Me.Panel1.Controls.Add(Me._Check_104)
		Me.Panel1.Controls.Add(Me._Check_105)
		Me.Panel1.Controls.Add(Me._Check_106)
		Me.Panel1.Controls.Add(Me._Check_107)
		Me.Panel1.Controls.Add(Me._TextBox_113)
		Me.Panel1.Controls.Add(Me._TextBox_114)
		Me.Panel1.Controls.Add(Me._TextBox_115)
		Me.Panel1.Controls.Add(Me._Check_108)
		Me.Panel1.Controls.Add(Me._Check_109)
		Me.Panel1.Controls.Add(Me._Check_110)
		Me.Panel1.Controls.Add(Me._ctlLabel_590)
		Me.Panel1.Controls.Add(Me._ctlLabel_591)
		Me.Panel1.Controls.Add(Me._ctlLabel_575)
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
		Me.Panel1.Controls.Add(Me._ctlLine_231)
		Me.Panel1.Controls.Add(Me._ctlLine_232)
		Me.Panel1.Controls.Add(Me._ctlLine_233)
		Me.Panel1.Controls.Add(Me._ctlLine_234)
		Me.Panel1.Controls.Add(Me._ctlLine_235)
		Me.Panel1.Controls.Add(Me._ctlLine_236)
		Me.Panel1.Controls.Add(Me._ctlLine_237)
		Me.Panel1.Controls.Add(Me._ctlLine_238)
		Me.Panel1.Controls.Add(Me._ctlLine_239)
		Me.Panel1.Controls.Add(Me._ctlLine_240)
		Me.Panel1.Controls.Add(Me._ctlLine_241)
		Me.Panel1.Controls.Add(Me._ctlLine_242)
		Me.Panel1.Controls.Add(Me._ctlLine_243)
		Me.Panel1.Controls.Add(Me._ctlLine_244)
		Me.Panel1.Controls.Add(Me._ctlLine_245)
		Me.Panel1.Controls.Add(Me._ctlLine_246)
		Me.Panel1.Controls.Add(Me._ctlLine_247)
		Me.Panel1.Controls.Add(Me._ctlLine_248)
		Me.Panel1.Controls.Add(Me._ctlLine_249)
		Me.Panel1.Controls.Add(Me._ctlLine_250)
		Me.Panel1.Controls.Add(Me._ctlLine_251)
		Me.Panel1.Controls.Add(Me._ctlLine_252)
		Me.Panel1.Controls.Add(Me._ctlLine_253)
		Me.Panel1.Controls.Add(Me._ctlLine_254)
		Me.Panel1.Controls.Add(Me._ctlLine_255)
		Me.Panel1.Controls.Add(Me._ctlLine_256)
		Me.Panel1.Controls.Add(Me._ctlLine_257)
		Me.Panel1.Controls.Add(Me._ctlLine_258)
		Me.Panel1.Controls.Add(Me._ctlLine_259)
		Me.Panel1.Controls.Add(Me._ctlLine_260)
		Me.Panel1.Controls.Add(Me._ctlLine_261)
		Me.Panel1.Controls.Add(Me._ctlLine_262)
		Me.Panel1.Controls.Add(Me._ctlLine_263)
		Me.Panel1.Controls.Add(Me._ctlLine_264)
		Me.Panel1.Controls.Add(Me._ctlLine_265)
		Me.Panel1.Controls.Add(Me._ctlLine_266)
		Me.Panel1.Controls.Add(Me._ctlLine_267)
		Me.Panel1.Controls.Add(Me._ctlLine_268)
		Me.Panel1.Controls.Add(Me._ctlLine_269)
		Me.Panel1.Controls.Add(Me._ctlLine_270)
		Me.Panel1.Controls.Add(Me._ctlLine_271)
		Me.Panel1.Controls.Add(Me._ctlLine_272)
		Me.Panel1.Controls.Add(Me._ctlLine_273)
		Me.Panel1.Controls.Add(Me._ctlLine_274)
		Me.Panel1.Controls.Add(Me._ctlLine_275)
		Me.Panel1.Controls.Add(Me._ctlLine_276)
		Me.Panel1.Controls.Add(Me._ctlLine_277)
		Me.Panel1.Controls.Add(Me._ctlLine_278)
		Me.Panel1.Controls.Add(Me._ctlLine_279)
		Me.Panel1.Controls.Add(Me._ctlLine_280)
		Me.Panel1.Controls.Add(Me._ctlLine_281)
		Me.Panel1.Controls.Add(Me._ctlLine_282)
		Me.Panel1.Controls.Add(Me._ctlLine_283)
		Me.Panel1.Controls.Add(Me._ctlLine_284)
		Me.Panel1.Controls.Add(Me._ctlLine_285)
		Me.Panel1.Controls.Add(Me._ctlLine_286)
		Me.Panel1.Controls.Add(Me._ctlLine_287)
		Me.Panel1.Controls.Add(Me._ctlLine_288)
	End Sub
#End Region
End Class
