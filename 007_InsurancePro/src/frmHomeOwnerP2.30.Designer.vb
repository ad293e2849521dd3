Partial Class frmHomeOwnerP2
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Me._ctlLabel_593.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_593.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_593, CType(593, Short))
        Me._ctlLabel_593.Location = New System.Drawing.Point(80, 508)
        Me._ctlLabel_593.Name = "_ctlLabel_593"
        Me._ctlLabel_593.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_593.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_593.TabIndex = 532
        '
        '_ctlLabel_594
        '
        Me._ctlLabel_594.AutoSize = True
        Me._ctlLabel_594.BackColor = System.Drawing.Color.White
        Me._ctlLabel_594.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_594.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_594.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_594, CType(594, Short))
        Me._ctlLabel_594.Location = New System.Drawing.Point(5, 544)
        Me._ctlLabel_594.Name = "_ctlLabel_594"
        Me._ctlLabel_594.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_594.Size = New System.Drawing.Size(57, 14)
        Me._ctlLabel_594.TabIndex = 533
        Me._ctlLabel_594.Text = "REMARKS"
        '
        '_ctlLabel_595
        '
        Me._ctlLabel_595.AutoSize = True
        Me._ctlLabel_595.BackColor = System.Drawing.Color.White
        Me._ctlLabel_595.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_595.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_595.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_595, CType(595, Short))
        Me._ctlLabel_595.Location = New System.Drawing.Point(442, 540)
        Me._ctlLabel_595.Name = "_ctlLabel_595"
        Me._ctlLabel_595.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_595.Size = New System.Drawing.Size(83, 14)
        Me._ctlLabel_595.TabIndex = 534
        Me._ctlLabel_595.Text = "ATTACHMENTS"
        '
        '_ctlLabel_596
        '
        Me._ctlLabel_596.AutoSize = True
        Me._ctlLabel_596.BackColor = System.Drawing.Color.White
        Me._ctlLabel_596.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_596.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_596.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_596, CType(596, Short))
        Me._ctlLabel_596.Location = New System.Drawing.Point(461, 560)
        Me._ctlLabel_596.Name = "_ctlLabel_596"
        Me._ctlLabel_596.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_596.Size = New System.Drawing.Size(120, 10)
        Me._ctlLabel_596.TabIndex = 535
        Me._ctlLabel_596.Text = "INLAND MARINE APPLICATION"
        '
        '_ctlLabel_597
        '
        Me._ctlLabel_597.AutoSize = True
        Me._ctlLabel_597.BackColor = System.Drawing.Color.White
        Me._ctlLabel_597.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_597.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_597.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_597, CType(597, Short))
        Me._ctlLabel_597.Location = New System.Drawing.Point(493, 560)
        Me._ctlLabel_597.Name = "_ctlLabel_597"
        Me._ctlLabel_597.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_597.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_597.TabIndex = 536
        '
        '_ctlLabel_598
        '
        Me._ctlLabel_598.AutoSize = True
        Me._ctlLabel_598.BackColor = System.Drawing.Color.White
        Me._ctlLabel_598.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_598.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_598.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_598, CType(598, Short))
        Me._ctlLabel_598.Location = New System.Drawing.Point(526, 560)
        Me._ctlLabel_598.Name = "_ctlLabel_598"
        Me._ctlLabel_598.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_598.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_598.TabIndex = 537
        '
        '_ctlLabel_599
        '
        Me._ctlLabel_599.AutoSize = True
        Me._ctlLabel_599.BackColor = System.Drawing.Color.White
        Me._ctlLabel_599.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_599.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_599.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_599, CType(599, Short))
        Me._ctlLabel_599.Location = New System.Drawing.Point(624, 560)
        Me._ctlLabel_599.Name = "_ctlLabel_599"
        Me._ctlLabel_599.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_599.Size = New System.Drawing.Size(124, 10)
        Me._ctlLabel_599.TabIndex = 538
        Me._ctlLabel_599.Text = "PERS EXCESS / UMBRELLA APP"
        '
        '_ctlLabel_600
        '
        Me._ctlLabel_600.AutoSize = True
        Me._ctlLabel_600.BackColor = System.Drawing.Color.White
        Me._ctlLabel_600.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_600.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_600.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_600, CType(600, Short))
        Me._ctlLabel_600.Location = New System.Drawing.Point(646, 560)
        Me._ctlLabel_600.Name = "_ctlLabel_600"
        Me._ctlLabel_600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_600.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_600.TabIndex = 539
        '
        '_ctlLabel_601
        '
        Me._ctlLabel_601.AutoSize = True
        Me._ctlLabel_601.BackColor = System.Drawing.Color.White
        Me._ctlLabel_601.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_601.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_601.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_601, CType(601, Short))
        Me._ctlLabel_601.Location = New System.Drawing.Point(677, 560)
        Me._ctlLabel_601.Name = "_ctlLabel_601"
        Me._ctlLabel_601.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_601.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_601.TabIndex = 540
        '
        '_ctlLabel_602
        '
        Me._ctlLabel_602.AutoSize = True
        Me._ctlLabel_602.BackColor = System.Drawing.Color.White
        Me._ctlLabel_602.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_602.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_602.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_602, CType(602, Short))
        Me._ctlLabel_602.Location = New System.Drawing.Point(679, 560)
        Me._ctlLabel_602.Name = "_ctlLabel_602"
        Me._ctlLabel_602.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_602.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_602.TabIndex = 541
        '
        '_ctlLabel_603
        '
        Me._ctlLabel_603.AutoSize = True
        Me._ctlLabel_603.BackColor = System.Drawing.Color.White
        Me._ctlLabel_603.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_603.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_603.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_603, CType(603, Short))
        Me._ctlLabel_603.Location = New System.Drawing.Point(724, 560)
        Me._ctlLabel_603.Name = "_ctlLabel_603"
        Me._ctlLabel_603.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_603.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_603.TabIndex = 542
        '
        '_ctlLabel_604
        '
        Me._ctlLabel_604.AutoSize = True
        Me._ctlLabel_604.BackColor = System.Drawing.Color.White
        Me._ctlLabel_604.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_604.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_604.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_604, CType(604, Short))
        Me._ctlLabel_604.Location = New System.Drawing.Point(461, 576)
        Me._ctlLabel_604.Name = "_ctlLabel_604"
        Me._ctlLabel_604.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_604.Size = New System.Drawing.Size(129, 10)
        Me._ctlLabel_604.TabIndex = 543
        Me._ctlLabel_604.Text = "REPLACEMENT COST ESTIMATE"
        '
        '_ctlLabel_605
        '
        Me._ctlLabel_605.AutoSize = True
        Me._ctlLabel_605.BackColor = System.Drawing.Color.White
        Me._ctlLabel_605.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_605.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_605.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_605, CType(605, Short))
        Me._ctlLabel_605.Location = New System.Drawing.Point(521, 576)
        Me._ctlLabel_605.Name = "_ctlLabel_605"
        Me._ctlLabel_605.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_605.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_605.TabIndex = 544
        '
        '_ctlLabel_606
        '
        Me._ctlLabel_606.AutoSize = True
        Me._ctlLabel_606.BackColor = System.Drawing.Color.White
        Me._ctlLabel_606.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_606.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_606.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_606, CType(606, Short))
        Me._ctlLabel_606.Location = New System.Drawing.Point(545, 576)
        Me._ctlLabel_606.Name = "_ctlLabel_606"
        Me._ctlLabel_606.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_606.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_606.TabIndex = 545
        '
        '_ctlLabel_607
        '
        Me._ctlLabel_607.AutoSize = True
        Me._ctlLabel_607.BackColor = System.Drawing.Color.White
        Me._ctlLabel_607.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_607.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_607.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_607, CType(607, Short))
        Me._ctlLabel_607.Location = New System.Drawing.Point(624, 576)
        Me._ctlLabel_607.Name = "_ctlLabel_607"
        Me._ctlLabel_607.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_607.Size = New System.Drawing.Size(118, 10)
        Me._ctlLabel_607.TabIndex = 546
        Me._ctlLabel_607.Text = "RECREATIONAL VEHICLE APP"
        '
        '_ctlLabel_608
        '
        Me._ctlLabel_608.AutoSize = True
        Me._ctlLabel_608.BackColor = System.Drawing.Color.White
        Me._ctlLabel_608.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_608.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_608.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_608, CType(608, Short))
        Me._ctlLabel_608.Location = New System.Drawing.Point(686, 576)
        Me._ctlLabel_608.Name = "_ctlLabel_608"
        Me._ctlLabel_608.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_608.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_608.TabIndex = 547
        '
        '_ctlLabel_609
        '
        Me._ctlLabel_609.AutoSize = True
        Me._ctlLabel_609.BackColor = System.Drawing.Color.White
        Me._ctlLabel_609.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_609.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_609.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_609, CType(609, Short))
        Me._ctlLabel_609.Location = New System.Drawing.Point(722, 576)
        Me._ctlLabel_609.Name = "_ctlLabel_609"
        Me._ctlLabel_609.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_609.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_609.TabIndex = 548
        '
        '_ctlLabel_610
        '
        Me._ctlLabel_610.AutoSize = True
        Me._ctlLabel_610.BackColor = System.Drawing.Color.White
        Me._ctlLabel_610.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_610.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_610.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_610, CType(610, Short))
        Me._ctlLabel_610.Location = New System.Drawing.Point(461, 592)
        Me._ctlLabel_610.Name = "_ctlLabel_610"
        Me._ctlLabel_610.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_610.Size = New System.Drawing.Size(61, 10)
        Me._ctlLabel_610.TabIndex = 549
        Me._ctlLabel_610.Text = "PHOTOGRAPH"
        '
        '_ctlLabel_611
        '
        Me._ctlLabel_611.AutoSize = True
        Me._ctlLabel_611.BackColor = System.Drawing.Color.White
        Me._ctlLabel_611.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_611.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_611.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_611, CType(611, Short))
        Me._ctlLabel_611.Location = New System.Drawing.Point(624, 592)
        Me._ctlLabel_611.Name = "_ctlLabel_611"
        Me._ctlLabel_611.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_611.Size = New System.Drawing.Size(113, 10)
        Me._ctlLabel_611.TabIndex = 550
        Me._ctlLabel_611.Text = "WATERCRAFT APPLICATION"
        '
        '_ctlLabel_612
        '
        Me._ctlLabel_612.AutoSize = True
        Me._ctlLabel_612.BackColor = System.Drawing.Color.White
        Me._ctlLabel_612.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_612.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_612.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_612, CType(612, Short))
        Me._ctlLabel_612.Location = New System.Drawing.Point(681, 592)
        Me._ctlLabel_612.Name = "_ctlLabel_612"
        Me._ctlLabel_612.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_612.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_612.TabIndex = 551
        '
        '_ctlLabel_613
        '
        Me._ctlLabel_613.AutoSize = True
        Me._ctlLabel_613.BackColor = System.Drawing.Color.White
        Me._ctlLabel_613.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_613.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_613.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_613, CType(613, Short))
        Me._ctlLabel_613.Location = New System.Drawing.Point(461, 608)
        Me._ctlLabel_613.Name = "_ctlLabel_613"
        Me._ctlLabel_613.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_613.Size = New System.Drawing.Size(105, 10)
        Me._ctlLabel_613.TabIndex = 552
        Me._ctlLabel_613.Text = "SOLID FUEL SUPPLEMENT"
        '
        '_ctlLabel_614
        '
        Me._ctlLabel_614.AutoSize = True
        Me._ctlLabel_614.BackColor = System.Drawing.Color.White
        Me._ctlLabel_614.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_614.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_614.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_614, CType(614, Short))
        Me._ctlLabel_614.Location = New System.Drawing.Point(487, 608)
        Me._ctlLabel_614.Name = "_ctlLabel_614"
        Me._ctlLabel_614.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_614.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_614.TabIndex = 553
        '
        '_ctlLabel_615
        '
        Me._ctlLabel_615.AutoSize = True
        Me._ctlLabel_615.BackColor = System.Drawing.Color.White
        Me._ctlLabel_615.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_615.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_615.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_615, CType(615, Short))
        Me._ctlLabel_615.Location = New System.Drawing.Point(508, 608)
        Me._ctlLabel_615.Name = "_ctlLabel_615"
        Me._ctlLabel_615.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_615.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_615.TabIndex = 554
        '
        '_ctlLabel_616
        '
        Me._ctlLabel_616.AutoSize = True
        Me._ctlLabel_616.BackColor = System.Drawing.Color.White
        Me._ctlLabel_616.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_616.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_616.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_616, CType(616, Short))
        Me._ctlLabel_616.Location = New System.Drawing.Point(624, 608)
        Me._ctlLabel_616.Name = "_ctlLabel_616"
        Me._ctlLabel_616.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_616.Size = New System.Drawing.Size(136, 10)
        Me._ctlLabel_616.TabIndex = 555
        Me._ctlLabel_616.Text = "LEAD FREE PAINT CERTIFICATION"
        '
        '_ctlLabel_617
        '
        Me._ctlLabel_617.AutoSize = True
        Me._ctlLabel_617.BackColor = System.Drawing.Color.White
        Me._ctlLabel_617.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_617.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_617.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_617, CType(617, Short))
        Me._ctlLabel_617.Location = New System.Drawing.Point(647, 608)
        Me._ctlLabel_617.Name = "_ctlLabel_617"
        Me._ctlLabel_617.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_617.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_617.TabIndex = 556
        '
        '_ctlLabel_618
        '
        Me._ctlLabel_618.AutoSize = True
        Me._ctlLabel_618.BackColor = System.Drawing.Color.White
        Me._ctlLabel_618.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_618.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_618.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_618, CType(618, Short))
        Me._ctlLabel_618.Location = New System.Drawing.Point(668, 608)
        Me._ctlLabel_618.Name = "_ctlLabel_618"
        Me._ctlLabel_618.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_618.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_618.TabIndex = 557
        '
        '_ctlLabel_619
        '
        Me._ctlLabel_619.AutoSize = True
        Me._ctlLabel_619.BackColor = System.Drawing.Color.White
        Me._ctlLabel_619.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_619.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_619.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_619, CType(619, Short))
        Me._ctlLabel_619.Location = New System.Drawing.Point(694, 608)
        Me._ctlLabel_619.Name = "_ctlLabel_619"
        Me._ctlLabel_619.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_619.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_619.TabIndex = 558
        '
        '_ctlLabel_620
        '
        Me._ctlLabel_620.AutoSize = True
        Me._ctlLabel_620.BackColor = System.Drawing.Color.White
        Me._ctlLabel_620.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_620.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_620.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_620, CType(620, Short))
        Me._ctlLabel_620.Location = New System.Drawing.Point(461, 624)
        Me._ctlLabel_620.Name = "_ctlLabel_620"
        Me._ctlLabel_620.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_620.Size = New System.Drawing.Size(112, 10)
        Me._ctlLabel_620.TabIndex = 559
        Me._ctlLabel_620.Text = "EARTHQUAKE APPLICATION"
        '
        '_ctlLabel_621
        '
        Me._ctlLabel_621.AutoSize = True
        Me._ctlLabel_621.BackColor = System.Drawing.Color.White
        Me._ctlLabel_621.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_621.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_621.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_621, CType(621, Short))
        Me._ctlLabel_621.Location = New System.Drawing.Point(517, 624)
        Me._ctlLabel_621.Name = "_ctlLabel_621"
        Me._ctlLabel_621.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_621.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_621.TabIndex = 560
        '
        '_ctlLabel_622
        '
        Me._ctlLabel_622.AutoSize = True
        Me._ctlLabel_622.BackColor = System.Drawing.Color.White
        Me._ctlLabel_622.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_622.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_622.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_622, CType(622, Short))
        Me._ctlLabel_622.Location = New System.Drawing.Point(624, 624)
        Me._ctlLabel_622.Name = "_ctlLabel_622"
        Me._ctlLabel_622.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_622.Size = New System.Drawing.Size(121, 10)
        Me._ctlLabel_622.TabIndex = 561
        Me._ctlLabel_622.Text = "HOME BASED BUSINESS SUPP"
        '
        '_ctlLabel_623
        '
        Me._ctlLabel_623.AutoSize = True
        Me._ctlLabel_623.BackColor = System.Drawing.Color.White
        Me._ctlLabel_623.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_623.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_623.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_623, CType(623, Short))
        Me._ctlLabel_623.Location = New System.Drawing.Point(650, 624)
        Me._ctlLabel_623.Name = "_ctlLabel_623"
        Me._ctlLabel_623.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_623.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_623.TabIndex = 562
        '
        '_ctlLabel_624
        '
        Me._ctlLabel_624.AutoSize = True
        Me._ctlLabel_624.BackColor = System.Drawing.Color.White
        Me._ctlLabel_624.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_624.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_624.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_624, CType(624, Short))
        Me._ctlLabel_624.Location = New System.Drawing.Point(679, 624)
        Me._ctlLabel_624.Name = "_ctlLabel_624"
        Me._ctlLabel_624.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_624.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_624.TabIndex = 563
        '
        '_ctlLabel_625
        '
        Me._ctlLabel_625.AutoSize = True
        Me._ctlLabel_625.BackColor = System.Drawing.Color.White
        Me._ctlLabel_625.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_625.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_625.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_625, CType(625, Short))
        Me._ctlLabel_625.Location = New System.Drawing.Point(720, 624)
        Me._ctlLabel_625.Name = "_ctlLabel_625"
        Me._ctlLabel_625.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_625.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_625.TabIndex = 564
        '
        '_ctlLabel_626
        '
        Me._ctlLabel_626.AutoSize = True
        Me._ctlLabel_626.BackColor = System.Drawing.Color.White
        Me._ctlLabel_626.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_626.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_626.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_626, CType(626, Short))
        Me._ctlLabel_626.Location = New System.Drawing.Point(5, 640)
        Me._ctlLabel_626.Name = "_ctlLabel_626"
        Me._ctlLabel_626.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_626.Size = New System.Drawing.Size(105, 10)
        Me._ctlLabel_626.TabIndex = 565
        Me._ctlLabel_626.Text = "FOR COMPANY USE ONLY"
        '
        '_ctlLabel_627
        '
        Me._ctlLabel_627.AutoSize = True
        Me._ctlLabel_627.BackColor = System.Drawing.Color.White
        Me._ctlLabel_627.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_627.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_627.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_627, CType(627, Short))
        Me._ctlLabel_627.Location = New System.Drawing.Point(23, 640)
        Me._ctlLabel_627.Name = "_ctlLabel_627"
        Me._ctlLabel_627.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_627.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_627.TabIndex = 566
        '
        '_ctlLabel_628
        '
        Me._ctlLabel_628.AutoSize = True
        Me._ctlLabel_628.BackColor = System.Drawing.Color.White
        Me._ctlLabel_628.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_628.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_628.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_628, CType(628, Short))
        Me._ctlLabel_628.Location = New System.Drawing.Point(66, 640)
        Me._ctlLabel_628.Name = "_ctlLabel_628"
        Me._ctlLabel_628.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_628.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_628.TabIndex = 567
        '
        '_ctlLabel_629
        '
        Me._ctlLabel_629.AutoSize = True
        Me._ctlLabel_629.BackColor = System.Drawing.Color.White
        Me._ctlLabel_629.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_629.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_629.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_629, CType(629, Short))
        Me._ctlLabel_629.Location = New System.Drawing.Point(83, 640)
        Me._ctlLabel_629.Name = "_ctlLabel_629"
        Me._ctlLabel_629.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_629.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_629.TabIndex = 568
        '
        '_ctlLabel_630
        '
        Me._ctlLabel_630.AutoSize = True
        Me._ctlLabel_630.BackColor = System.Drawing.Color.White
        Me._ctlLabel_630.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_630.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_630.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_630, CType(630, Short))
        Me._ctlLabel_630.Location = New System.Drawing.Point(461, 640)
        Me._ctlLabel_630.Name = "_ctlLabel_630"
        Me._ctlLabel_630.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_630.Size = New System.Drawing.Size(142, 10)
        Me._ctlLabel_630.TabIndex = 569
        Me._ctlLabel_630.Text = "PROTECTION DEVICE CERTIFICATE"
        '
        '_ctlLabel_631
        '
        Me._ctlLabel_631.AutoSize = True
        Me._ctlLabel_631.BackColor = System.Drawing.Color.White
        Me._ctlLabel_631.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_631.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_631.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_631, CType(631, Short))
        Me._ctlLabel_631.Location = New System.Drawing.Point(514, 640)
        Me._ctlLabel_631.Name = "_ctlLabel_631"
        Me._ctlLabel_631.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_631.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_631.TabIndex = 570
        '
        '_ctlLabel_632
        '
        Me._ctlLabel_632.AutoSize = True
        Me._ctlLabel_632.BackColor = System.Drawing.Color.White
        Me._ctlLabel_632.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_632.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_632.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_632, CType(632, Short))
        Me._ctlLabel_632.Location = New System.Drawing.Point(545, 640)
        Me._ctlLabel_632.Name = "_ctlLabel_632"
        Me._ctlLabel_632.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_632.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_632.TabIndex = 571
        '
        '_ctlLabel_633
        '
        Me._ctlLabel_633.AutoSize = True
        Me._ctlLabel_633.BackColor = System.Drawing.Color.White
        Me._ctlLabel_633.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_633.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_633.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_633, CType(633, Short))
        Me._ctlLabel_633.Location = New System.Drawing.Point(5, 655)
        Me._ctlLabel_633.Name = "_ctlLabel_633"
        Me._ctlLabel_633.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_633.Size = New System.Drawing.Size(110, 14)
        Me._ctlLabel_633.TabIndex = 572
        Me._ctlLabel_633.Text = "BINDER / SIGNATURE"
        '
        '_ctlLabel_634
        '
        Me._ctlLabel_634.AutoSize = True
        Me._ctlLabel_634.BackColor = System.Drawing.Color.White
        Me._ctlLabel_634.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_634.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_634.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_634, CType(634, Short))
        Me._ctlLabel_634.Location = New System.Drawing.Point(45, 655)
        Me._ctlLabel_634.Name = "_ctlLabel_634"
        Me._ctlLabel_634.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_634.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_634.TabIndex = 573
        '
        '_ctlLabel_635
        '
        Me._ctlLabel_635.AutoSize = True
        Me._ctlLabel_635.BackColor = System.Drawing.Color.White
        Me._ctlLabel_635.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_635.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_635.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_635, CType(635, Short))
        Me._ctlLabel_635.Location = New System.Drawing.Point(49, 655)
        Me._ctlLabel_635.Name = "_ctlLabel_635"
        Me._ctlLabel_635.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_635.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_635.TabIndex = 574
        '
        '_ctlLabel_636
        '
        Me._ctlLabel_636.AutoSize = True
        Me._ctlLabel_636.BackColor = System.Drawing.Color.White
        Me._ctlLabel_636.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_636.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_636.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_636, CType(636, Short))
        Me._ctlLabel_636.Location = New System.Drawing.Point(51, 675)
        Me._ctlLabel_636.Name = "_ctlLabel_636"
        Me._ctlLabel_636.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_636.Size = New System.Drawing.Size(84, 10)
        Me._ctlLabel_636.TabIndex = 575
        Me._ctlLabel_636.Text = "INSURANCE BINDER"
        '
        '_ctlLabel_637
        '
        Me._ctlLabel_637.AutoSize = True
        Me._ctlLabel_637.BackColor = System.Drawing.Color.White
        Me._ctlLabel_637.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_637.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_637.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_637, CType(637, Short))
        Me._ctlLabel_637.Location = New System.Drawing.Point(99, 675)
        Me._ctlLabel_637.Name = "_ctlLabel_637"
        Me._ctlLabel_637.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_637.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_637.TabIndex = 576
        '
        '_ctlLabel_638
        '
        Me._ctlLabel_638.AutoSize = True
        Me._ctlLabel_638.BackColor = System.Drawing.Color.White
        Me._ctlLabel_638.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_638.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_638.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_638, CType(638, Short))
        Me._ctlLabel_638.Location = New System.Drawing.Point(182, 672)
        Me._ctlLabel_638.Name = "_ctlLabel_638"
        Me._ctlLabel_638.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_638.Size = New System.Drawing.Size(414, 12)
        Me._ctlLabel_638.TabIndex = 577
        Me._ctlLabel_638.Text = "IF THE BINDER BOX TO THE LEFT IS COMPLETED , THE FOLLOWING CONDITIONS APPLY :"
        '
        '_ctlLabel_639
        '
        Me._ctlLabel_639.AutoSize = True
        Me._ctlLabel_639.BackColor = System.Drawing.Color.White
        Me._ctlLabel_639.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_639.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_639.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_639, CType(639, Short))
        Me._ctlLabel_639.Location = New System.Drawing.Point(194, 672)
        Me._ctlLabel_639.Name = "_ctlLabel_639"
        Me._ctlLabel_639.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_639.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_639.TabIndex = 578
        '
        '_ctlLabel_640
        '
        Me._ctlLabel_640.AutoSize = True
        Me._ctlLabel_640.BackColor = System.Drawing.Color.White
        Me._ctlLabel_640.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_640.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_640.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_640, CType(640, Short))
        Me._ctlLabel_640.Location = New System.Drawing.Point(215, 672)
        Me._ctlLabel_640.Name = "_ctlLabel_640"
        Me._ctlLabel_640.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_640.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_640.TabIndex = 579
        '
        '_ctlLabel_641
        '
        Me._ctlLabel_641.AutoSize = True
        Me._ctlLabel_641.BackColor = System.Drawing.Color.White
        Me._ctlLabel_641.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_641.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_641.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_641, CType(641, Short))
        Me._ctlLabel_641.Location = New System.Drawing.Point(220, 672)
        Me._ctlLabel_641.Name = "_ctlLabel_641"
        Me._ctlLabel_641.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_641.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_641.TabIndex = 580
        '
        '_ctlLabel_642
        '
        Me._ctlLabel_642.AutoSize = True
        Me._ctlLabel_642.BackColor = System.Drawing.Color.White
        Me._ctlLabel_642.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_642.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_642.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_642, CType(642, Short))
        Me._ctlLabel_642.Location = New System.Drawing.Point(254, 672)
        Me._ctlLabel_642.Name = "_ctlLabel_642"
        Me._ctlLabel_642.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_642.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_642.TabIndex = 581
        '
        '_ctlLabel_643
        '
        Me._ctlLabel_643.AutoSize = True
        Me._ctlLabel_643.BackColor = System.Drawing.Color.White
        Me._ctlLabel_643.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_643.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_643.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_643, CType(643, Short))
        Me._ctlLabel_643.Location = New System.Drawing.Point(262, 672)
        Me._ctlLabel_643.Name = "_ctlLabel_643"
        Me._ctlLabel_643.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_643.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_643.TabIndex = 582
        '
        '_ctlLabel_644
        '
        Me._ctlLabel_644.AutoSize = True
        Me._ctlLabel_644.BackColor = System.Drawing.Color.White
        Me._ctlLabel_644.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_644.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_644.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_644, CType(644, Short))
        Me._ctlLabel_644.Location = New System.Drawing.Point(286, 672)
        Me._ctlLabel_644.Name = "_ctlLabel_644"
        Me._ctlLabel_644.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_644.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_644.TabIndex = 583
        '
        '_ctlLabel_645
        '
        Me._ctlLabel_645.AutoSize = True
        Me._ctlLabel_645.BackColor = System.Drawing.Color.White
        Me._ctlLabel_645.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_645.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_645.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_645, CType(645, Short))
        Me._ctlLabel_645.Location = New System.Drawing.Point(303, 672)
        Me._ctlLabel_645.Name = "_ctlLabel_645"
        Me._ctlLabel_645.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_645.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_645.TabIndex = 584
        '
        '_ctlLabel_646
        '
        Me._ctlLabel_646.AutoSize = True
        Me._ctlLabel_646.BackColor = System.Drawing.Color.White
        Me._ctlLabel_646.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_646.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_646.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_646, CType(646, Short))
        Me._ctlLabel_646.Location = New System.Drawing.Point(324, 672)
        Me._ctlLabel_646.Name = "_ctlLabel_646"
        Me._ctlLabel_646.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_646.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_646.TabIndex = 585
        '
        '_ctlLabel_647
        '
        Me._ctlLabel_647.AutoSize = True
        Me._ctlLabel_647.BackColor = System.Drawing.Color.White
        Me._ctlLabel_647.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_647.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_647.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_647, CType(647, Short))
        Me._ctlLabel_647.Location = New System.Drawing.Point(350, 672)
        Me._ctlLabel_647.Name = "_ctlLabel_647"
        Me._ctlLabel_647.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_647.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_647.TabIndex = 586
        '
        '_ctlLabel_648
        '
        Me._ctlLabel_648.AutoSize = True
        Me._ctlLabel_648.BackColor = System.Drawing.Color.White
        Me._ctlLabel_648.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_648.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_648.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_648, CType(648, Short))
        Me._ctlLabel_648.Location = New System.Drawing.Point(362, 672)
        Me._ctlLabel_648.Name = "_ctlLabel_648"
        Me._ctlLabel_648.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_648.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_648.TabIndex = 587
        '
        '_ctlLabel_649
        '
        Me._ctlLabel_649.AutoSize = True
        Me._ctlLabel_649.BackColor = System.Drawing.Color.White
        Me._ctlLabel_649.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_649.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_649.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_649, CType(649, Short))
        Me._ctlLabel_649.Location = New System.Drawing.Point(419, 672)
        Me._ctlLabel_649.Name = "_ctlLabel_649"
        Me._ctlLabel_649.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_649.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_649.TabIndex = 588
        '
        '_ctlLabel_650
        '
        Me._ctlLabel_650.AutoSize = True
        Me._ctlLabel_650.BackColor = System.Drawing.Color.White
        Me._ctlLabel_650.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_650.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_650.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_650, CType(650, Short))
        Me._ctlLabel_650.Location = New System.Drawing.Point(426, 672)
        Me._ctlLabel_650.Name = "_ctlLabel_650"
        Me._ctlLabel_650.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_650.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_650.TabIndex = 589
        '
        '_ctlLabel_651
        '
        Me._ctlLabel_651.AutoSize = True
        Me._ctlLabel_651.BackColor = System.Drawing.Color.White
        Me._ctlLabel_651.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_651.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_651.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_651, CType(651, Short))
        Me._ctlLabel_651.Location = New System.Drawing.Point(447, 672)
        Me._ctlLabel_651.Name = "_ctlLabel_651"
        Me._ctlLabel_651.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_651.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_651.TabIndex = 590
        '
        '_ctlLabel_652
        '
        Me._ctlLabel_652.AutoSize = True
        Me._ctlLabel_652.BackColor = System.Drawing.Color.White
        Me._ctlLabel_652.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_652.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_652.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_652, CType(652, Short))
        Me._ctlLabel_652.Location = New System.Drawing.Point(507, 672)
        Me._ctlLabel_652.Name = "_ctlLabel_652"
        Me._ctlLabel_652.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_652.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_652.TabIndex = 591
        '
        '_ctlLabel_653
        '
        Me._ctlLabel_653.AutoSize = True
        Me._ctlLabel_653.BackColor = System.Drawing.Color.White
        Me._ctlLabel_653.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_653.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_653.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_653, CType(653, Short))
        Me._ctlLabel_653.Location = New System.Drawing.Point(570, 672)
        Me._ctlLabel_653.Name = "_ctlLabel_653"
        Me._ctlLabel_653.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_653.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_653.TabIndex = 592
        '
        '_ctlLabel_654
        '
        Me._ctlLabel_654.AutoSize = True
        Me._ctlLabel_654.BackColor = System.Drawing.Color.White
        Me._ctlLabel_654.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_654.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_654.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_654, CType(654, Short))
        Me._ctlLabel_654.Location = New System.Drawing.Point(601, 672)
        Me._ctlLabel_654.Name = "_ctlLabel_654"
        Me._ctlLabel_654.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_654.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_654.TabIndex = 593
        '
        '_ctlLabel_655
        '
        Me._ctlLabel_655.AutoSize = True
        Me._ctlLabel_655.BackColor = System.Drawing.Color.White
        Me._ctlLabel_655.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_655.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_655.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_655, CType(655, Short))
        Me._ctlLabel_655.Location = New System.Drawing.Point(14, 687)
        Me._ctlLabel_655.Name = "_ctlLabel_655"
        Me._ctlLabel_655.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_655.Size = New System.Drawing.Size(71, 10)
        Me._ctlLabel_655.TabIndex = 594
        Me._ctlLabel_655.Text = "EFFECTIVE DATE"
        '
        '_ctlLabel_656
        '
        Me._ctlLabel_656.AutoSize = True
        Me._ctlLabel_656.BackColor = System.Drawing.Color.White
        Me._ctlLabel_656.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_656.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_656.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_656, CType(656, Short))
        Me._ctlLabel_656.Location = New System.Drawing.Point(57, 687)
        Me._ctlLabel_656.Name = "_ctlLabel_656"
        Me._ctlLabel_656.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_656.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_656.TabIndex = 595
        '
        '_ctlLabel_657
        '
        Me._ctlLabel_657.AutoSize = True
        Me._ctlLabel_657.BackColor = System.Drawing.Color.White
        Me._ctlLabel_657.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_657.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_657.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_657, CType(657, Short))
        Me._ctlLabel_657.Location = New System.Drawing.Point(99, 688)
        Me._ctlLabel_657.Name = "_ctlLabel_657"
        Me._ctlLabel_657.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_657.Size = New System.Drawing.Size(75, 10)
        Me._ctlLabel_657.TabIndex = 596
        Me._ctlLabel_657.Text = "EXPIRATION DATE"
        '
        '_ctlLabel_658
        '
        Me._ctlLabel_658.AutoSize = True
        Me._ctlLabel_658.BackColor = System.Drawing.Color.White
        Me._ctlLabel_658.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_658.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_658.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_658, CType(658, Short))
        Me._ctlLabel_658.Location = New System.Drawing.Point(149, 688)
        Me._ctlLabel_658.Name = "_ctlLabel_658"
        Me._ctlLabel_658.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_658.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_658.TabIndex = 597
        '
        '_ctlLabel_659
        '
        Me._ctlLabel_659.AutoSize = True
        Me._ctlLabel_659.BackColor = System.Drawing.Color.White
        Me._ctlLabel_659.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_659.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_659.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_659, CType(659, Short))
        Me._ctlLabel_659.Location = New System.Drawing.Point(182, 683)
        Me._ctlLabel_659.Name = "_ctlLabel_659"
        Me._ctlLabel_659.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_659.Size = New System.Drawing.Size(573, 12)
        Me._ctlLabel_659.TabIndex = 598
        Me._ctlLabel_659.Text = "THIS COMPANY BINDS THE KIND( S ) OF INSURANCE STIPULATED ON THIS APPLICATION . TH" &
    "IS INSURANCE IS SUBJECT TO"
        '
        '_ctlLabel_660
        '
        Me._ctlLabel_660.AutoSize = True
        Me._ctlLabel_660.BackColor = System.Drawing.Color.White
        Me._ctlLabel_660.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_660.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_660.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_660, CType(660, Short))
        Me._ctlLabel_660.Location = New System.Drawing.Point(207, 683)
        Me._ctlLabel_660.Name = "_ctlLabel_660"
        Me._ctlLabel_660.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_660.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_660.TabIndex = 599
        '
        '_ctlLabel_661
        '
        Me._ctlLabel_661.AutoSize = True
        Me._ctlLabel_661.BackColor = System.Drawing.Color.White
        Me._ctlLabel_661.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_661.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_661.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_661, CType(661, Short))
        Me._ctlLabel_661.Location = New System.Drawing.Point(260, 683)
        Me._ctlLabel_661.Name = "_ctlLabel_661"
        Me._ctlLabel_661.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_661.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_661.TabIndex = 600
        '
        '_ctlLabel_662
        '
        Me._ctlLabel_662.AutoSize = True
        Me._ctlLabel_662.BackColor = System.Drawing.Color.White
        Me._ctlLabel_662.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_662.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_662.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_662, CType(662, Short))
        Me._ctlLabel_662.Location = New System.Drawing.Point(292, 683)
        Me._ctlLabel_662.Name = "_ctlLabel_662"
        Me._ctlLabel_662.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_662.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_662.TabIndex = 601
        '
        '_ctlLabel_663
        '
        Me._ctlLabel_663.AutoSize = True
        Me._ctlLabel_663.BackColor = System.Drawing.Color.White
        Me._ctlLabel_663.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_663.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_663.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_663, CType(663, Short))
        Me._ctlLabel_663.Location = New System.Drawing.Point(314, 683)
        Me._ctlLabel_663.Name = "_ctlLabel_663"
        Me._ctlLabel_663.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_663.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_663.TabIndex = 602
        '
        '_ctlLabel_664
        '
        Me._ctlLabel_664.AutoSize = True
        Me._ctlLabel_664.BackColor = System.Drawing.Color.White
        Me._ctlLabel_664.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_664.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_664.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_664, CType(664, Short))
        Me._ctlLabel_664.Location = New System.Drawing.Point(337, 683)
        Me._ctlLabel_664.Name = "_ctlLabel_664"
        Me._ctlLabel_664.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_664.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_664.TabIndex = 603
        '
        '_ctlLabel_665
        '
        Me._ctlLabel_665.AutoSize = True
        Me._ctlLabel_665.BackColor = System.Drawing.Color.White
        Me._ctlLabel_665.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_665.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_665.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_665, CType(665, Short))
        Me._ctlLabel_665.Location = New System.Drawing.Point(340, 683)
        Me._ctlLabel_665.Name = "_ctlLabel_665"
        Me._ctlLabel_665.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_665.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_665.TabIndex = 604
        '
        '_ctlLabel_666
        '
        Me._ctlLabel_666.AutoSize = True
        Me._ctlLabel_666.BackColor = System.Drawing.Color.White
        Me._ctlLabel_666.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_666.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_666.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_666, CType(666, Short))
        Me._ctlLabel_666.Location = New System.Drawing.Point(346, 683)
        Me._ctlLabel_666.Name = "_ctlLabel_666"
        Me._ctlLabel_666.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_666.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_666.TabIndex = 605
        '
        '_ctlLabel_667
        '
        Me._ctlLabel_667.AutoSize = True
        Me._ctlLabel_667.BackColor = System.Drawing.Color.White
        Me._ctlLabel_667.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
