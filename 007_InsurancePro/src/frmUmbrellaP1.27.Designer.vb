Partial Class frmUmbrellaP1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
		Me._ctlLabel_585.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_585.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_585, CType(585, Short))
		Me._ctlLabel_585.Location = New System.Drawing.Point(121, 930)
		Me._ctlLabel_585.Name = "_ctlLabel_585"
		Me._ctlLabel_585.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_585.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_585.TabIndex = 584
		Me._ctlLabel_586.AutoSize = True
		Me._ctlLabel_586.BackColor = System.Drawing.Color.White
		Me._ctlLabel_586.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_586.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_586.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_586, CType(586, Short))
		Me._ctlLabel_586.Location = New System.Drawing.Point(156, 930)
		Me._ctlLabel_586.Name = "_ctlLabel_586"
		Me._ctlLabel_586.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_586.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_586.TabIndex = 585
		Me._ctlLabel_587.AutoSize = True
		Me._ctlLabel_587.BackColor = System.Drawing.Color.White
		Me._ctlLabel_587.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_587.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_587.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_587, CType(587, Short))
		Me._ctlLabel_587.Location = New System.Drawing.Point(177, 930)
		Me._ctlLabel_587.Name = "_ctlLabel_587"
		Me._ctlLabel_587.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_587.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_587.TabIndex = 586
		Me._ctlLabel_588.AutoSize = True
		Me._ctlLabel_588.BackColor = System.Drawing.Color.White
		Me._ctlLabel_588.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_588.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_588.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_588, CType(588, Short))
		Me._ctlLabel_588.Location = New System.Drawing.Point(182, 930)
		Me._ctlLabel_588.Name = "_ctlLabel_588"
		Me._ctlLabel_588.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_588.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_588.TabIndex = 587
		Me._ctlLabel_589.AutoSize = True
		Me._ctlLabel_589.BackColor = System.Drawing.Color.White
		Me._ctlLabel_589.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_589.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_589.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_589, CType(589, Short))
		Me._ctlLabel_589.Location = New System.Drawing.Point(225, 930)
		Me._ctlLabel_589.Name = "_ctlLabel_589"
		Me._ctlLabel_589.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_589.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_589.TabIndex = 588
		Me._ctlLabel_590.AutoSize = True
		Me._ctlLabel_590.BackColor = System.Drawing.Color.White
		Me._ctlLabel_590.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_590.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_590.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_590, CType(590, Short))
		Me._ctlLabel_590.Location = New System.Drawing.Point(230, 930)
		Me._ctlLabel_590.Name = "_ctlLabel_590"
		Me._ctlLabel_590.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_590.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_590.TabIndex = 589
		Me._ctlLabel_591.AutoSize = True
		Me._ctlLabel_591.BackColor = System.Drawing.Color.White
		Me._ctlLabel_591.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_591.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_591.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_591, CType(591, Short))
		Me._ctlLabel_591.Location = New System.Drawing.Point(283, 930)
		Me._ctlLabel_591.Name = "_ctlLabel_591"
		Me._ctlLabel_591.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_591.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_591.TabIndex = 590
		Me._ctlLabel_592.AutoSize = True
		Me._ctlLabel_592.BackColor = System.Drawing.Color.White
		Me._ctlLabel_592.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_592.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_592.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_592, CType(592, Short))
		Me._ctlLabel_592.Location = New System.Drawing.Point(288, 930)
		Me._ctlLabel_592.Name = "_ctlLabel_592"
		Me._ctlLabel_592.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_592.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_592.TabIndex = 591
		Me._ctlLabel_593.AutoSize = True
		Me._ctlLabel_593.BackColor = System.Drawing.Color.White
		Me._ctlLabel_593.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_593.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_593.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_593, CType(593, Short))
		Me._ctlLabel_593.Location = New System.Drawing.Point(326, 930)
		Me._ctlLabel_593.Name = "_ctlLabel_593"
		Me._ctlLabel_593.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_593.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_593.TabIndex = 592
		Me._ctlLabel_594.AutoSize = True
		Me._ctlLabel_594.BackColor = System.Drawing.Color.White
		Me._ctlLabel_594.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_594.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_594.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_594, CType(594, Short))
		Me._ctlLabel_594.Location = New System.Drawing.Point(345, 930)
		Me._ctlLabel_594.Name = "_ctlLabel_594"
		Me._ctlLabel_594.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_594.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_594.TabIndex = 593
		Me._ctlLabel_595.AutoSize = True
		Me._ctlLabel_595.BackColor = System.Drawing.Color.White
		Me._ctlLabel_595.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_595.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_595.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_595, CType(595, Short))
		Me._ctlLabel_595.Location = New System.Drawing.Point(350, 930)
		Me._ctlLabel_595.Name = "_ctlLabel_595"
		Me._ctlLabel_595.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_595.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_595.TabIndex = 594
		Me._ctlLabel_596.AutoSize = True
		Me._ctlLabel_596.BackColor = System.Drawing.Color.White
		Me._ctlLabel_596.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_596.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_596.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_596, CType(596, Short))
		Me._ctlLabel_596.Location = New System.Drawing.Point(388, 930)
		Me._ctlLabel_596.Name = "_ctlLabel_596"
		Me._ctlLabel_596.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_596.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_596.TabIndex = 595
		Me._ctlLabel_597.AutoSize = True
		Me._ctlLabel_597.BackColor = System.Drawing.Color.White
		Me._ctlLabel_597.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_597.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_597.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_597, CType(597, Short))
		Me._ctlLabel_597.Location = New System.Drawing.Point(446, 930)
		Me._ctlLabel_597.Name = "_ctlLabel_597"
		Me._ctlLabel_597.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_597.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_597.TabIndex = 596
		Me._ctlLabel_598.AutoSize = True
		Me._ctlLabel_598.BackColor = System.Drawing.Color.White
		Me._ctlLabel_598.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_598.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_598.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_598, CType(598, Short))
		Me._ctlLabel_598.Location = New System.Drawing.Point(31, 971)
		Me._ctlLabel_598.Name = "_ctlLabel_598"
		Me._ctlLabel_598.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_598.Size = New System.Drawing.Size(73, 10)
		Me._ctlLabel_598.TabIndex = 597
		Me._ctlLabel_598.Text = "NO SUCH CLAIMS"
		Me._ctlLabel_599.AutoSize = True
		Me._ctlLabel_599.BackColor = System.Drawing.Color.White
		Me._ctlLabel_599.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_599.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_599.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_599, CType(599, Short))
		Me._ctlLabel_599.Location = New System.Drawing.Point(45, 971)
		Me._ctlLabel_599.Name = "_ctlLabel_599"
		Me._ctlLabel_599.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_599.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_599.TabIndex = 598
		Me._ctlLabel_600.AutoSize = True
		Me._ctlLabel_600.BackColor = System.Drawing.Color.White
		Me._ctlLabel_600.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_600.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_600.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_600, CType(600, Short))
		Me._ctlLabel_600.Location = New System.Drawing.Point(70, 971)
		Me._ctlLabel_600.Name = "_ctlLabel_600"
		Me._ctlLabel_600.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_600.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_600.TabIndex = 599
		Me._ctlLabel_601.AutoSize = True
		Me._ctlLabel_601.BackColor = System.Drawing.Color.White
		Me._ctlLabel_601.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_601.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_601.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_601, CType(601, Short))
		Me._ctlLabel_601.Location = New System.Drawing.Point(7, 985)
		Me._ctlLabel_601.Name = "_ctlLabel_601"
		Me._ctlLabel_601.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_601.Size = New System.Drawing.Size(515, 14)
		Me._ctlLabel_601.TabIndex = 600
		Me._ctlLabel_601.Text = "ACORD 131( 2001 / 08 ) ATTACH TO APPLICANT INFORMATION AND COMMERCIAL LIABILITY S" &
	"ECTIONS"
		Me._ctlLabel_602.AutoSize = True
		Me._ctlLabel_602.BackColor = System.Drawing.Color.White
		Me._ctlLabel_602.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_602.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_602.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_602, CType(602, Short))
		Me._ctlLabel_602.Location = New System.Drawing.Point(51, 984)
		Me._ctlLabel_602.Name = "_ctlLabel_602"
		Me._ctlLabel_602.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_602.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_602.TabIndex = 601
		Me._ctlLabel_603.AutoSize = True
		Me._ctlLabel_603.BackColor = System.Drawing.Color.White
		Me._ctlLabel_603.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_603.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_603.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_603, CType(603, Short))
		Me._ctlLabel_603.Location = New System.Drawing.Point(76, 984)
		Me._ctlLabel_603.Name = "_ctlLabel_603"
		Me._ctlLabel_603.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_603.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_603.TabIndex = 602
		Me._ctlLabel_604.AutoSize = True
		Me._ctlLabel_604.BackColor = System.Drawing.Color.White
		Me._ctlLabel_604.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_604.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_604.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_604, CType(604, Short))
		Me._ctlLabel_604.Location = New System.Drawing.Point(79, 984)
		Me._ctlLabel_604.Name = "_ctlLabel_604"
		Me._ctlLabel_604.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_604.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_604.TabIndex = 603
		Me._ctlLabel_605.AutoSize = True
		Me._ctlLabel_605.BackColor = System.Drawing.Color.White
		Me._ctlLabel_605.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_605.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_605.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_605, CType(605, Short))
		Me._ctlLabel_605.Location = New System.Drawing.Point(108, 984)
		Me._ctlLabel_605.Name = "_ctlLabel_605"
		Me._ctlLabel_605.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_605.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_605.TabIndex = 604
		Me._ctlLabel_606.AutoSize = True
		Me._ctlLabel_606.BackColor = System.Drawing.Color.White
		Me._ctlLabel_606.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_606.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_606.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_606, CType(606, Short))
		Me._ctlLabel_606.Location = New System.Drawing.Point(111, 984)
		Me._ctlLabel_606.Name = "_ctlLabel_606"
		Me._ctlLabel_606.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_606.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_606.TabIndex = 605
		Me._ctlLabel_607.AutoSize = True
		Me._ctlLabel_607.BackColor = System.Drawing.Color.White
		Me._ctlLabel_607.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_607.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_607.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_607, CType(607, Short))
		Me._ctlLabel_607.Location = New System.Drawing.Point(126, 984)
		Me._ctlLabel_607.Name = "_ctlLabel_607"
		Me._ctlLabel_607.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_607.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_607.TabIndex = 606
		Me._ctlLabel_608.AutoSize = True
		Me._ctlLabel_608.BackColor = System.Drawing.Color.White
		Me._ctlLabel_608.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_608.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_608.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_608, CType(608, Short))
		Me._ctlLabel_608.Location = New System.Drawing.Point(141, 984)
		Me._ctlLabel_608.Name = "_ctlLabel_608"
		Me._ctlLabel_608.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_608.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_608.TabIndex = 607
		Me._ctlLabel_609.AutoSize = True
		Me._ctlLabel_609.BackColor = System.Drawing.Color.White
		Me._ctlLabel_609.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_609.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_609.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_609, CType(609, Short))
		Me._ctlLabel_609.Location = New System.Drawing.Point(191, 984)
		Me._ctlLabel_609.Name = "_ctlLabel_609"
		Me._ctlLabel_609.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_609.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_609.TabIndex = 608
		Me._ctlLabel_610.AutoSize = True
		Me._ctlLabel_610.BackColor = System.Drawing.Color.White
		Me._ctlLabel_610.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_610.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_610.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_610, CType(610, Short))
		Me._ctlLabel_610.Location = New System.Drawing.Point(211, 984)
		Me._ctlLabel_610.Name = "_ctlLabel_610"
		Me._ctlLabel_610.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_610.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_610.TabIndex = 609
		Me._ctlLabel_611.AutoSize = True
		Me._ctlLabel_611.BackColor = System.Drawing.Color.White
		Me._ctlLabel_611.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_611.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_611.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_611, CType(611, Short))
		Me._ctlLabel_611.Location = New System.Drawing.Point(277, 984)
		Me._ctlLabel_611.Name = "_ctlLabel_611"
		Me._ctlLabel_611.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_611.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_611.TabIndex = 610
		Me._ctlLabel_612.AutoSize = True
		Me._ctlLabel_612.BackColor = System.Drawing.Color.White
		Me._ctlLabel_612.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_612.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_612.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_612, CType(612, Short))
		Me._ctlLabel_612.Location = New System.Drawing.Point(359, 984)
		Me._ctlLabel_612.Name = "_ctlLabel_612"
		Me._ctlLabel_612.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_612.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_612.TabIndex = 611
		Me._ctlLabel_613.AutoSize = True
		Me._ctlLabel_613.BackColor = System.Drawing.Color.White
		Me._ctlLabel_613.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_613.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_613.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_613, CType(613, Short))
		Me._ctlLabel_613.Location = New System.Drawing.Point(387, 984)
		Me._ctlLabel_613.Name = "_ctlLabel_613"
		Me._ctlLabel_613.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_613.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_613.TabIndex = 612
		Me._ctlLabel_614.AutoSize = True
		Me._ctlLabel_614.BackColor = System.Drawing.Color.White
		Me._ctlLabel_614.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_614.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_614.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_614, CType(614, Short))
		Me._ctlLabel_614.Location = New System.Drawing.Point(467, 984)
		Me._ctlLabel_614.Name = "_ctlLabel_614"
		Me._ctlLabel_614.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_614.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_614.TabIndex = 613
		Me._ctlLabel_615.AutoSize = True
		Me._ctlLabel_615.BackColor = System.Drawing.Color.White
		Me._ctlLabel_615.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_615.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_615.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_615, CType(615, Short))
		Me._ctlLabel_615.Location = New System.Drawing.Point(523, 984)
		Me._ctlLabel_615.Name = "_ctlLabel_615"
		Me._ctlLabel_615.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_615.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_615.TabIndex = 614
		Me._ctlLabel_616.AutoSize = True
		Me._ctlLabel_616.BackColor = System.Drawing.Color.White
		Me._ctlLabel_616.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_616.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_616.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_616, CType(616, Short))
		Me._ctlLabel_616.Location = New System.Drawing.Point(598, 985)
		Me._ctlLabel_616.Name = "_ctlLabel_616"
		Me._ctlLabel_616.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_616.Size = New System.Drawing.Size(159, 14)
		Me._ctlLabel_616.TabIndex = 615
		Me._ctlLabel_616.Text = "© ACORD CORPORATION 1991"
		Me._ctlLabel_617.AutoSize = True
		Me._ctlLabel_617.BackColor = System.Drawing.Color.White
		Me._ctlLabel_617.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_617.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_617.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_617, CType(617, Short))
		Me._ctlLabel_617.Location = New System.Drawing.Point(607, 984)
		Me._ctlLabel_617.Name = "_ctlLabel_617"
		Me._ctlLabel_617.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_617.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_617.TabIndex = 616
		Me._ctlLabel_618.AutoSize = True
		Me._ctlLabel_618.BackColor = System.Drawing.Color.White
		Me._ctlLabel_618.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_618.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_618.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_618, CType(618, Short))
		Me._ctlLabel_618.Location = New System.Drawing.Point(651, 984)
		Me._ctlLabel_618.Name = "_ctlLabel_618"
		Me._ctlLabel_618.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_618.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_618.TabIndex = 617
		Me._ctlLabel_619.AutoSize = True
		Me._ctlLabel_619.BackColor = System.Drawing.Color.White
		Me._ctlLabel_619.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_619.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_619.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_619, CType(619, Short))
		Me._ctlLabel_619.Location = New System.Drawing.Point(736, 984)
		Me._ctlLabel_619.Name = "_ctlLabel_619"
		Me._ctlLabel_619.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_619.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_619.TabIndex = 618
		Me.MainMenu1.AllowMerge = False
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuP1, Me.mnuP2, Me.mnuClose})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(778, 24)
		Me.MainMenu1.TabIndex = 1088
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
		Me.Panel1.Controls.Add(Me._TextBox_1)
		Me.Panel1.Controls.Add(Me._TextBox_2)
		Me.Panel1.Controls.Add(Me._TextBox_3)
		Me.Panel1.Controls.Add(Me._TextBox_4)
		Me.Panel1.Controls.Add(Me._TextBox_5)
		Me.Panel1.Controls.Add(Me._TextBox_6)
		Me.Panel1.Controls.Add(Me._TextBox_7)
		Me.Panel1.Controls.Add(Me._TextBox_8)
		Me.Panel1.Controls.Add(Me._Check_1)
		Me.Panel1.Controls.Add(Me._TextBox_9)
		Me.Panel1.Controls.Add(Me._TextBox_10)
		Me.Panel1.Controls.Add(Me._TextBox_11)
		Me.Panel1.Controls.Add(Me._Check_2)
		Me.Panel1.Controls.Add(Me._TextBox_12)
		Me.Panel1.Controls.Add(Me._TextBox_13)
		Me.Panel1.Controls.Add(Me._TextBox_14)
		Me.Panel1.Controls.Add(Me._TextBox_15)
		Me.Panel1.Controls.Add(Me._TextBox_16)
		Me.Panel1.Controls.Add(Me._TextBox_17)
		Me.Panel1.Controls.Add(Me._TextBox_18)
		Me.Panel1.Controls.Add(Me._TextBox_19)
		Me.Panel1.Controls.Add(Me._TextBox_20)
		Me.Panel1.Controls.Add(Me._Check_3)
		Me.Panel1.Controls.Add(Me._TextBox_21)
		Me.Panel1.Controls.Add(Me._TextBox_22)
		Me.Panel1.Controls.Add(Me._Check_4)
		Me.Panel1.Controls.Add(Me._TextBox_23)
		Me.Panel1.Controls.Add(Me._TextBox_24)
		Me.Panel1.Controls.Add(Me._TextBox_25)
		Me.Panel1.Controls.Add(Me._TextBox_26)
		Me.Panel1.Controls.Add(Me._Check_5)
		Me.Panel1.Controls.Add(Me._Check_6)
		Me.Panel1.Controls.Add(Me._Check_7)
		Me.Panel1.Controls.Add(Me._TextBox_27)
		Me.Panel1.Controls.Add(Me._TextBox_28)
		Me.Panel1.Controls.Add(Me._TextBox_29)
		Me.Panel1.Controls.Add(Me._TextBox_30)
		Me.Panel1.Controls.Add(Me._TextBox_31)
		Me.Panel1.Controls.Add(Me._Check_8)
		Me.Panel1.Controls.Add(Me._TextBox_32)
		Me.Panel1.Controls.Add(Me._TextBox_33)
		Me.Panel1.Controls.Add(Me._TextBox_34)
		Me.Panel1.Controls.Add(Me._TextBox_35)
		Me.Panel1.Controls.Add(Me._TextBox_36)
		Me.Panel1.Controls.Add(Me._Check_9)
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
		Me.Panel1.Controls.Add(Me._TextBox_56)
		Me.Panel1.Controls.Add(Me._TextBox_57)
		Me.Panel1.Controls.Add(Me._TextBox_58)
		Me.Panel1.Controls.Add(Me._TextBox_59)
		Me.Panel1.Controls.Add(Me._TextBox_60)
		Me.Panel1.Controls.Add(Me._TextBox_61)
		Me.Panel1.Controls.Add(Me._Check_10)
		Me.Panel1.Controls.Add(Me._TextBox_62)
		Me.Panel1.Controls.Add(Me._TextBox_63)
		Me.Panel1.Controls.Add(Me._TextBox_64)
		Me.Panel1.Controls.Add(Me._Check_11)
		Me.Panel1.Controls.Add(Me._TextBox_65)
		Me.Panel1.Controls.Add(Me._TextBox_66)
		Me.Panel1.Controls.Add(Me._TextBox_67)
		Me.Panel1.Controls.Add(Me._TextBox_68)
		Me.Panel1.Controls.Add(Me._TextBox_69)
		Me.Panel1.Controls.Add(Me._TextBox_70)
		Me.Panel1.Controls.Add(Me._TextBox_71)
		Me.Panel1.Controls.Add(Me._TextBox_72)
		Me.Panel1.Controls.Add(Me._TextBox_73)
		Me.Panel1.Controls.Add(Me._TextBox_74)
		Me.Panel1.Controls.Add(Me._TextBox_75)
		Me.Panel1.Controls.Add(Me._TextBox_76)
		Me.Panel1.Controls.Add(Me._Check_12)
		Me.Panel1.Controls.Add(Me._Check_13)
		Me.Panel1.Controls.Add(Me._Check_14)
		Me.Panel1.Controls.Add(Me._TextBox_77)
		Me.Panel1.Controls.Add(Me._Check_15)
		Me.Panel1.Controls.Add(Me._Check_16)
		Me.Panel1.Controls.Add(Me._TextBox_78)
		Me.Panel1.Controls.Add(Me._TextBox_79)
		Me.Panel1.Controls.Add(Me._Check_17)
		Me.Panel1.Controls.Add(Me._TextBox_80)
		Me.Panel1.Controls.Add(Me._Check_18)
		Me.Panel1.Controls.Add(Me._Check_19)
		Me.Panel1.Controls.Add(Me._Check_20)
		Me.Panel1.Controls.Add(Me._Check_21)
		Me.Panel1.Controls.Add(Me._Check_22)
		Me.Panel1.Controls.Add(Me._Check_23)
		Me.Panel1.Controls.Add(Me._Check_24)
		Me.Panel1.Controls.Add(Me._Check_25)
		Me.Panel1.Controls.Add(Me._Check_26)
		Me.Panel1.Controls.Add(Me._Check_27)
		Me.Panel1.Controls.Add(Me._Check_28)
		Me.Panel1.Controls.Add(Me._Check_29)
		Me.Panel1.Controls.Add(Me._Check_30)
		Me.Panel1.Controls.Add(Me._Check_31)
		Me.Panel1.Controls.Add(Me._Check_32)
		Me.Panel1.Controls.Add(Me._Check_33)
		Me.Panel1.Controls.Add(Me._Check_34)
		Me.Panel1.Controls.Add(Me._Check_35)
		Me.Panel1.Controls.Add(Me._Check_36)
		Me.Panel1.Controls.Add(Me._Check_37)
		Me.Panel1.Controls.Add(Me._Check_38)
		Me.Panel1.Controls.Add(Me._Check_39)
		Me.Panel1.Controls.Add(Me._Check_40)
		Me.Panel1.Controls.Add(Me._Check_41)
		Me.Panel1.Controls.Add(Me._Check_42)
		Me.Panel1.Controls.Add(Me._Check_43)
		Me.Panel1.Controls.Add(Me._Check_44)
		Me.Panel1.Controls.Add(Me._Check_45)
		Me.Panel1.Controls.Add(Me._Check_46)
		Me.Panel1.Controls.Add(Me._Check_47)
		Me.Panel1.Controls.Add(Me._TextBox_81)
		Me.Panel1.Controls.Add(Me._TextBox_82)
		Me.Panel1.Controls.Add(Me._TextBox_83)
		Me.Panel1.Controls.Add(Me._TextBox_84)
		Me.Panel1.Controls.Add(Me._Check_48)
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
	End Sub
#End Region 
End Class
