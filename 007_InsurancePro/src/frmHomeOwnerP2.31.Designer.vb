Partial Class frmHomeOwnerP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
		Me._ctlLabel_667.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_667.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_667, CType(667, Short))
		Me._ctlLabel_667.Location = New System.Drawing.Point(352, 683)
		Me._ctlLabel_667.Name = "_ctlLabel_667"
		Me._ctlLabel_667.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_667.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_667.TabIndex = 606
		Me._ctlLabel_668.AutoSize = True
		Me._ctlLabel_668.BackColor = System.Drawing.Color.White
		Me._ctlLabel_668.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_668.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_668.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_668, CType(668, Short))
		Me._ctlLabel_668.Location = New System.Drawing.Point(368, 683)
		Me._ctlLabel_668.Name = "_ctlLabel_668"
		Me._ctlLabel_668.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_668.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_668.TabIndex = 607
		Me._ctlLabel_669.AutoSize = True
		Me._ctlLabel_669.BackColor = System.Drawing.Color.White
		Me._ctlLabel_669.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_669.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_669.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_669, CType(669, Short))
		Me._ctlLabel_669.Location = New System.Drawing.Point(426, 683)
		Me._ctlLabel_669.Name = "_ctlLabel_669"
		Me._ctlLabel_669.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_669.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_669.TabIndex = 608
		Me._ctlLabel_670.AutoSize = True
		Me._ctlLabel_670.BackColor = System.Drawing.Color.White
		Me._ctlLabel_670.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_670.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_670.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_670, CType(670, Short))
		Me._ctlLabel_670.Location = New System.Drawing.Point(488, 683)
		Me._ctlLabel_670.Name = "_ctlLabel_670"
		Me._ctlLabel_670.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_670.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_670.TabIndex = 609
		Me._ctlLabel_671.AutoSize = True
		Me._ctlLabel_671.BackColor = System.Drawing.Color.White
		Me._ctlLabel_671.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_671.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_671.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_671, CType(671, Short))
		Me._ctlLabel_671.Location = New System.Drawing.Point(506, 683)
		Me._ctlLabel_671.Name = "_ctlLabel_671"
		Me._ctlLabel_671.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_671.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_671.TabIndex = 610
		Me._ctlLabel_672.AutoSize = True
		Me._ctlLabel_672.BackColor = System.Drawing.Color.White
		Me._ctlLabel_672.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_672.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_672.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_672, CType(672, Short))
		Me._ctlLabel_672.Location = New System.Drawing.Point(531, 683)
		Me._ctlLabel_672.Name = "_ctlLabel_672"
		Me._ctlLabel_672.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_672.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_672.TabIndex = 611
		Me._ctlLabel_673.AutoSize = True
		Me._ctlLabel_673.BackColor = System.Drawing.Color.White
		Me._ctlLabel_673.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_673.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_673.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_673, CType(673, Short))
		Me._ctlLabel_673.Location = New System.Drawing.Point(594, 683)
		Me._ctlLabel_673.Name = "_ctlLabel_673"
		Me._ctlLabel_673.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_673.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_673.TabIndex = 612
		Me._ctlLabel_674.AutoSize = True
		Me._ctlLabel_674.BackColor = System.Drawing.Color.White
		Me._ctlLabel_674.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_674.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_674.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_674, CType(674, Short))
		Me._ctlLabel_674.Location = New System.Drawing.Point(600, 683)
		Me._ctlLabel_674.Name = "_ctlLabel_674"
		Me._ctlLabel_674.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_674.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_674.TabIndex = 613
		Me._ctlLabel_675.AutoSize = True
		Me._ctlLabel_675.BackColor = System.Drawing.Color.White
		Me._ctlLabel_675.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_675.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_675.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_675, CType(675, Short))
		Me._ctlLabel_675.Location = New System.Drawing.Point(625, 683)
		Me._ctlLabel_675.Name = "_ctlLabel_675"
		Me._ctlLabel_675.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_675.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_675.TabIndex = 614
		Me._ctlLabel_676.AutoSize = True
		Me._ctlLabel_676.BackColor = System.Drawing.Color.White
		Me._ctlLabel_676.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_676.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_676.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_676, CType(676, Short))
		Me._ctlLabel_676.Location = New System.Drawing.Point(683, 683)
		Me._ctlLabel_676.Name = "_ctlLabel_676"
		Me._ctlLabel_676.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_676.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_676.TabIndex = 615
		Me._ctlLabel_677.AutoSize = True
		Me._ctlLabel_677.BackColor = System.Drawing.Color.White
		Me._ctlLabel_677.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_677.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_677.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_677, CType(677, Short))
		Me._ctlLabel_677.Location = New System.Drawing.Point(695, 683)
		Me._ctlLabel_677.Name = "_ctlLabel_677"
		Me._ctlLabel_677.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_677.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_677.TabIndex = 616
		Me._ctlLabel_678.AutoSize = True
		Me._ctlLabel_678.BackColor = System.Drawing.Color.White
		Me._ctlLabel_678.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_678.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_678.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_678, CType(678, Short))
		Me._ctlLabel_678.Location = New System.Drawing.Point(741, 683)
		Me._ctlLabel_678.Name = "_ctlLabel_678"
		Me._ctlLabel_678.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_678.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_678.TabIndex = 617
		Me._ctlLabel_679.AutoSize = True
		Me._ctlLabel_679.BackColor = System.Drawing.Color.White
		Me._ctlLabel_679.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_679.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_679.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_679, CType(679, Short))
		Me._ctlLabel_679.Location = New System.Drawing.Point(182, 693)
		Me._ctlLabel_679.Name = "_ctlLabel_679"
		Me._ctlLabel_679.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_679.Size = New System.Drawing.Size(588, 12)
		Me._ctlLabel_679.TabIndex = 618
		Me._ctlLabel_679.Text = "THE TERMS , CONDITIONS AND LIMITATIONS OF THE POLICY( IES ) IN CURRENT USE BY THE" &
    " COMPANY . THIS BINDER MAY BE"
		Me._ctlLabel_680.AutoSize = True
		Me._ctlLabel_680.BackColor = System.Drawing.Color.White
		Me._ctlLabel_680.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_680.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_680.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_680, CType(680, Short))
		Me._ctlLabel_680.Location = New System.Drawing.Point(204, 693)
		Me._ctlLabel_680.Name = "_ctlLabel_680"
		Me._ctlLabel_680.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_680.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_680.TabIndex = 619
		Me._ctlLabel_681.AutoSize = True
		Me._ctlLabel_681.BackColor = System.Drawing.Color.White
		Me._ctlLabel_681.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_681.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_681.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_681, CType(681, Short))
		Me._ctlLabel_681.Location = New System.Drawing.Point(236, 693)
		Me._ctlLabel_681.Name = "_ctlLabel_681"
		Me._ctlLabel_681.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_681.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_681.TabIndex = 620
		Me._ctlLabel_682.AutoSize = True
		Me._ctlLabel_682.BackColor = System.Drawing.Color.White
		Me._ctlLabel_682.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_682.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_682.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_682, CType(682, Short))
		Me._ctlLabel_682.Location = New System.Drawing.Point(243, 693)
		Me._ctlLabel_682.Name = "_ctlLabel_682"
		Me._ctlLabel_682.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_682.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_682.TabIndex = 621
		Me._ctlLabel_683.AutoSize = True
		Me._ctlLabel_683.BackColor = System.Drawing.Color.White
		Me._ctlLabel_683.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_683.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_683.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_683, CType(683, Short))
		Me._ctlLabel_683.Location = New System.Drawing.Point(306, 693)
		Me._ctlLabel_683.Name = "_ctlLabel_683"
		Me._ctlLabel_683.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_683.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_683.TabIndex = 622
		Me._ctlLabel_684.AutoSize = True
		Me._ctlLabel_684.BackColor = System.Drawing.Color.White
		Me._ctlLabel_684.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_684.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_684.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_684, CType(684, Short))
		Me._ctlLabel_684.Location = New System.Drawing.Point(330, 693)
		Me._ctlLabel_684.Name = "_ctlLabel_684"
		Me._ctlLabel_684.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_684.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_684.TabIndex = 623
		Me._ctlLabel_685.AutoSize = True
		Me._ctlLabel_685.BackColor = System.Drawing.Color.White
		Me._ctlLabel_685.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_685.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_685.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_685, CType(685, Short))
		Me._ctlLabel_685.Location = New System.Drawing.Point(395, 693)
		Me._ctlLabel_685.Name = "_ctlLabel_685"
		Me._ctlLabel_685.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_685.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_685.TabIndex = 624
		Me._ctlLabel_686.AutoSize = True
		Me._ctlLabel_686.BackColor = System.Drawing.Color.White
		Me._ctlLabel_686.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_686.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_686.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_686, CType(686, Short))
		Me._ctlLabel_686.Location = New System.Drawing.Point(411, 693)
		Me._ctlLabel_686.Name = "_ctlLabel_686"
		Me._ctlLabel_686.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_686.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_686.TabIndex = 625
		Me._ctlLabel_687.AutoSize = True
		Me._ctlLabel_687.BackColor = System.Drawing.Color.White
		Me._ctlLabel_687.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_687.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_687.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_687, CType(687, Short))
		Me._ctlLabel_687.Location = New System.Drawing.Point(432, 693)
		Me._ctlLabel_687.Name = "_ctlLabel_687"
		Me._ctlLabel_687.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_687.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_687.TabIndex = 626
		Me._ctlLabel_688.AutoSize = True
		Me._ctlLabel_688.BackColor = System.Drawing.Color.White
		Me._ctlLabel_688.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_688.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_688.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_688, CType(688, Short))
		Me._ctlLabel_688.Location = New System.Drawing.Point(467, 693)
		Me._ctlLabel_688.Name = "_ctlLabel_688"
		Me._ctlLabel_688.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_688.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_688.TabIndex = 627
		Me._ctlLabel_689.AutoSize = True
		Me._ctlLabel_689.BackColor = System.Drawing.Color.White
		Me._ctlLabel_689.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_689.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_689.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_689, CType(689, Short))
		Me._ctlLabel_689.Location = New System.Drawing.Point(470, 693)
		Me._ctlLabel_689.Name = "_ctlLabel_689"
		Me._ctlLabel_689.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_689.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_689.TabIndex = 628
		Me._ctlLabel_690.AutoSize = True
		Me._ctlLabel_690.BackColor = System.Drawing.Color.White
		Me._ctlLabel_690.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_690.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_690.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_690, CType(690, Short))
		Me._ctlLabel_690.Location = New System.Drawing.Point(484, 693)
		Me._ctlLabel_690.Name = "_ctlLabel_690"
		Me._ctlLabel_690.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_690.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_690.TabIndex = 629
		Me._ctlLabel_691.AutoSize = True
		Me._ctlLabel_691.BackColor = System.Drawing.Color.White
		Me._ctlLabel_691.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_691.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_691.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_691, CType(691, Short))
		Me._ctlLabel_691.Location = New System.Drawing.Point(490, 693)
		Me._ctlLabel_691.Name = "_ctlLabel_691"
		Me._ctlLabel_691.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_691.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_691.TabIndex = 630
		Me._ctlLabel_692.AutoSize = True
		Me._ctlLabel_692.BackColor = System.Drawing.Color.White
		Me._ctlLabel_692.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_692.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_692.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_692, CType(692, Short))
		Me._ctlLabel_692.Location = New System.Drawing.Point(503, 693)
		Me._ctlLabel_692.Name = "_ctlLabel_692"
		Me._ctlLabel_692.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_692.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_692.TabIndex = 631
		Me._ctlLabel_693.AutoSize = True
		Me._ctlLabel_693.BackColor = System.Drawing.Color.White
		Me._ctlLabel_693.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_693.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_693.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_693, CType(693, Short))
		Me._ctlLabel_693.Location = New System.Drawing.Point(551, 693)
		Me._ctlLabel_693.Name = "_ctlLabel_693"
		Me._ctlLabel_693.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_693.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_693.TabIndex = 632
		Me._ctlLabel_694.AutoSize = True
		Me._ctlLabel_694.BackColor = System.Drawing.Color.White
		Me._ctlLabel_694.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_694.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_694.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_694, CType(694, Short))
		Me._ctlLabel_694.Location = New System.Drawing.Point(572, 693)
		Me._ctlLabel_694.Name = "_ctlLabel_694"
		Me._ctlLabel_694.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_694.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_694.TabIndex = 633
		Me._ctlLabel_695.AutoSize = True
		Me._ctlLabel_695.BackColor = System.Drawing.Color.White
		Me._ctlLabel_695.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_695.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_695.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_695, CType(695, Short))
		Me._ctlLabel_695.Location = New System.Drawing.Point(588, 693)
		Me._ctlLabel_695.Name = "_ctlLabel_695"
		Me._ctlLabel_695.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_695.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_695.TabIndex = 634
		Me._ctlLabel_696.AutoSize = True
		Me._ctlLabel_696.BackColor = System.Drawing.Color.White
		Me._ctlLabel_696.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_696.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_696.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_696, CType(696, Short))
		Me._ctlLabel_696.Location = New System.Drawing.Point(610, 693)
		Me._ctlLabel_696.Name = "_ctlLabel_696"
		Me._ctlLabel_696.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_696.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_696.TabIndex = 635
		Me._ctlLabel_697.AutoSize = True
		Me._ctlLabel_697.BackColor = System.Drawing.Color.White
		Me._ctlLabel_697.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_697.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_697.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_697, CType(697, Short))
		Me._ctlLabel_697.Location = New System.Drawing.Point(659, 693)
		Me._ctlLabel_697.Name = "_ctlLabel_697"
		Me._ctlLabel_697.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_697.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_697.TabIndex = 636
		Me._ctlLabel_698.AutoSize = True
		Me._ctlLabel_698.BackColor = System.Drawing.Color.White
		Me._ctlLabel_698.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_698.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_698.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_698, CType(698, Short))
		Me._ctlLabel_698.Location = New System.Drawing.Point(666, 693)
		Me._ctlLabel_698.Name = "_ctlLabel_698"
		Me._ctlLabel_698.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_698.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_698.TabIndex = 637
		Me._ctlLabel_699.AutoSize = True
		Me._ctlLabel_699.BackColor = System.Drawing.Color.White
		Me._ctlLabel_699.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_699.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_699.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_699, CType(699, Short))
		Me._ctlLabel_699.Location = New System.Drawing.Point(691, 693)
		Me._ctlLabel_699.Name = "_ctlLabel_699"
		Me._ctlLabel_699.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_699.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_699.TabIndex = 638
		Me._ctlLabel_700.AutoSize = True
		Me._ctlLabel_700.BackColor = System.Drawing.Color.White
		Me._ctlLabel_700.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_700.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_700.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_700, CType(700, Short))
		Me._ctlLabel_700.Location = New System.Drawing.Point(728, 693)
		Me._ctlLabel_700.Name = "_ctlLabel_700"
		Me._ctlLabel_700.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_700.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_700.TabIndex = 639
		Me._ctlLabel_701.AutoSize = True
		Me._ctlLabel_701.BackColor = System.Drawing.Color.White
		Me._ctlLabel_701.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_701.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_701.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_701, CType(701, Short))
		Me._ctlLabel_701.Location = New System.Drawing.Point(754, 693)
		Me._ctlLabel_701.Name = "_ctlLabel_701"
		Me._ctlLabel_701.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_701.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_701.TabIndex = 640
		Me._ctlLabel_702.AutoSize = True
		Me._ctlLabel_702.BackColor = System.Drawing.Color.White
		Me._ctlLabel_702.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_702.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_702.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_702, CType(702, Short))
		Me._ctlLabel_702.Location = New System.Drawing.Point(182, 703)
		Me._ctlLabel_702.Name = "_ctlLabel_702"
		Me._ctlLabel_702.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_702.Size = New System.Drawing.Size(578, 12)
		Me._ctlLabel_702.TabIndex = 641
		Me._ctlLabel_702.Text = "CANCELLED BY THE INSURED BY SURRENDER OF THIS BINDER OR BY WRITTEN NOTICE TO THE " &
    "COMPANY STATING WHEN"
		Me._ctlLabel_703.AutoSize = True
		Me._ctlLabel_703.BackColor = System.Drawing.Color.White
		Me._ctlLabel_703.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_703.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_703.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_703, CType(703, Short))
		Me._ctlLabel_703.Location = New System.Drawing.Point(241, 702)
		Me._ctlLabel_703.Name = "_ctlLabel_703"
		Me._ctlLabel_703.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_703.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_703.TabIndex = 642
		Me._ctlLabel_704.AutoSize = True
		Me._ctlLabel_704.BackColor = System.Drawing.Color.White
		Me._ctlLabel_704.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_704.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_704.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_704, CType(704, Short))
		Me._ctlLabel_704.Location = New System.Drawing.Point(257, 702)
		Me._ctlLabel_704.Name = "_ctlLabel_704"
		Me._ctlLabel_704.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_704.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_704.TabIndex = 643
		Me._ctlLabel_705.AutoSize = True
		Me._ctlLabel_705.BackColor = System.Drawing.Color.White
		Me._ctlLabel_705.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_705.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_705.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_705, CType(705, Short))
		Me._ctlLabel_705.Location = New System.Drawing.Point(279, 702)
		Me._ctlLabel_705.Name = "_ctlLabel_705"
		Me._ctlLabel_705.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_705.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_705.TabIndex = 644
		Me._ctlLabel_706.AutoSize = True
		Me._ctlLabel_706.BackColor = System.Drawing.Color.White
		Me._ctlLabel_706.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_706.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_706.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_706, CType(706, Short))
		Me._ctlLabel_706.Location = New System.Drawing.Point(323, 702)
		Me._ctlLabel_706.Name = "_ctlLabel_706"
		Me._ctlLabel_706.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_706.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_706.TabIndex = 645
		Me._ctlLabel_707.AutoSize = True
		Me._ctlLabel_707.BackColor = System.Drawing.Color.White
		Me._ctlLabel_707.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_707.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_707.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_707, CType(707, Short))
		Me._ctlLabel_707.Location = New System.Drawing.Point(340, 702)
		Me._ctlLabel_707.Name = "_ctlLabel_707"
		Me._ctlLabel_707.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_707.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_707.TabIndex = 646
		Me._ctlLabel_708.AutoSize = True
		Me._ctlLabel_708.BackColor = System.Drawing.Color.White
		Me._ctlLabel_708.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_708.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_708.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_708, CType(708, Short))
		Me._ctlLabel_708.Location = New System.Drawing.Point(399, 702)
		Me._ctlLabel_708.Name = "_ctlLabel_708"
		Me._ctlLabel_708.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_708.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_708.TabIndex = 647
		Me._ctlLabel_709.AutoSize = True
		Me._ctlLabel_709.BackColor = System.Drawing.Color.White
		Me._ctlLabel_709.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_709.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_709.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_709, CType(709, Short))
		Me._ctlLabel_709.Location = New System.Drawing.Point(415, 702)
		Me._ctlLabel_709.Name = "_ctlLabel_709"
		Me._ctlLabel_709.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_709.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_709.TabIndex = 648
		Me._ctlLabel_710.AutoSize = True
		Me._ctlLabel_710.BackColor = System.Drawing.Color.White
		Me._ctlLabel_710.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_710.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_710.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_710, CType(710, Short))
		Me._ctlLabel_710.Location = New System.Drawing.Point(440, 702)
		Me._ctlLabel_710.Name = "_ctlLabel_710"
		Me._ctlLabel_710.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_710.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_710.TabIndex = 649
		Me._ctlLabel_711.AutoSize = True
		Me._ctlLabel_711.BackColor = System.Drawing.Color.White
		Me._ctlLabel_711.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_711.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_711.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_711, CType(711, Short))
		Me._ctlLabel_711.Location = New System.Drawing.Point(477, 702)
		Me._ctlLabel_711.Name = "_ctlLabel_711"
		Me._ctlLabel_711.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_711.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_711.TabIndex = 650
		Me._ctlLabel_712.AutoSize = True
		Me._ctlLabel_712.BackColor = System.Drawing.Color.White
		Me._ctlLabel_712.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_712.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_712.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_712, CType(712, Short))
		Me._ctlLabel_712.Location = New System.Drawing.Point(494, 702)
		Me._ctlLabel_712.Name = "_ctlLabel_712"
		Me._ctlLabel_712.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_712.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_712.TabIndex = 651
		Me._ctlLabel_713.AutoSize = True
		Me._ctlLabel_713.BackColor = System.Drawing.Color.White
		Me._ctlLabel_713.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_713.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_713.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_713, CType(713, Short))
		Me._ctlLabel_713.Location = New System.Drawing.Point(510, 702)
		Me._ctlLabel_713.Name = "_ctlLabel_713"
		Me._ctlLabel_713.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_713.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_713.TabIndex = 652
		Me._ctlLabel_714.AutoSize = True
		Me._ctlLabel_714.BackColor = System.Drawing.Color.White
		Me._ctlLabel_714.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_714.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_714.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_714, CType(714, Short))
		Me._ctlLabel_714.Location = New System.Drawing.Point(556, 702)
		Me._ctlLabel_714.Name = "_ctlLabel_714"
		Me._ctlLabel_714.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_714.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_714.TabIndex = 653
		Me._ctlLabel_715.AutoSize = True
		Me._ctlLabel_715.BackColor = System.Drawing.Color.White
		Me._ctlLabel_715.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_715.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_715.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_715, CType(715, Short))
		Me._ctlLabel_715.Location = New System.Drawing.Point(594, 702)
		Me._ctlLabel_715.Name = "_ctlLabel_715"
		Me._ctlLabel_715.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_715.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_715.TabIndex = 654
		Me._ctlLabel_716.AutoSize = True
		Me._ctlLabel_716.BackColor = System.Drawing.Color.White
		Me._ctlLabel_716.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_716.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_716.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_716, CType(716, Short))
		Me._ctlLabel_716.Location = New System.Drawing.Point(611, 702)
		Me._ctlLabel_716.Name = "_ctlLabel_716"
		Me._ctlLabel_716.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_716.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_716.TabIndex = 655
		Me._ctlLabel_717.AutoSize = True
		Me._ctlLabel_717.BackColor = System.Drawing.Color.White
		Me._ctlLabel_717.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_717.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_717.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_717, CType(717, Short))
		Me._ctlLabel_717.Location = New System.Drawing.Point(633, 702)
		Me._ctlLabel_717.Name = "_ctlLabel_717"
		Me._ctlLabel_717.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_717.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_717.TabIndex = 656
		Me._ctlLabel_718.AutoSize = True
		Me._ctlLabel_718.BackColor = System.Drawing.Color.White
		Me._ctlLabel_718.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_718.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_718.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_718, CType(718, Short))
		Me._ctlLabel_718.Location = New System.Drawing.Point(685, 702)
		Me._ctlLabel_718.Name = "_ctlLabel_718"
		Me._ctlLabel_718.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_718.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_718.TabIndex = 657
		Me._ctlLabel_719.AutoSize = True
		Me._ctlLabel_719.BackColor = System.Drawing.Color.White
		Me._ctlLabel_719.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_719.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_719.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_719, CType(719, Short))
		Me._ctlLabel_719.Location = New System.Drawing.Point(731, 702)
		Me._ctlLabel_719.Name = "_ctlLabel_719"
		Me._ctlLabel_719.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_719.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_719.TabIndex = 658
		Me._ctlLabel_720.AutoSize = True
		Me._ctlLabel_720.BackColor = System.Drawing.Color.White
		Me._ctlLabel_720.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_720.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_720.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_720, CType(720, Short))
		Me._ctlLabel_720.Location = New System.Drawing.Point(182, 713)
		Me._ctlLabel_720.Name = "_ctlLabel_720"
		Me._ctlLabel_720.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_720.Size = New System.Drawing.Size(572, 12)
		Me._ctlLabel_720.TabIndex = 659
		Me._ctlLabel_720.Text = "CANCELLATION WILL BE EFFECTIVE . THIS BINDER MAY BE CANCELLED BY THE COMPANY BY N" &
    "OTICE TO THE INSURED IN"
		Me._ctlLabel_721.AutoSize = True
		Me._ctlLabel_721.BackColor = System.Drawing.Color.White
		Me._ctlLabel_721.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_721.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_721.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_721, CType(721, Short))
		Me._ctlLabel_721.Location = New System.Drawing.Point(259, 712)
		Me._ctlLabel_721.Name = "_ctlLabel_721"
		Me._ctlLabel_721.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_721.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_721.TabIndex = 660
		Me._ctlLabel_722.AutoSize = True
		Me._ctlLabel_722.BackColor = System.Drawing.Color.White
		Me._ctlLabel_722.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_722.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_722.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_722, CType(722, Short))
		Me._ctlLabel_722.Location = New System.Drawing.Point(284, 712)
		Me._ctlLabel_722.Name = "_ctlLabel_722"
		Me._ctlLabel_722.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_722.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_722.TabIndex = 661
		Me._ctlLabel_723.AutoSize = True
		Me._ctlLabel_723.BackColor = System.Drawing.Color.White
		Me._ctlLabel_723.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_723.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_723.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_723, CType(723, Short))
		Me._ctlLabel_723.Location = New System.Drawing.Point(299, 712)
		Me._ctlLabel_723.Name = "_ctlLabel_723"
		Me._ctlLabel_723.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_723.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_723.TabIndex = 662
		Me._ctlLabel_724.AutoSize = True
		Me._ctlLabel_724.BackColor = System.Drawing.Color.White
		Me._ctlLabel_724.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_724.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_724.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_724, CType(724, Short))
		Me._ctlLabel_724.Location = New System.Drawing.Point(349, 712)
		Me._ctlLabel_724.Name = "_ctlLabel_724"
		Me._ctlLabel_724.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_724.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_724.TabIndex = 663
		Me._ctlLabel_725.AutoSize = True
		Me._ctlLabel_725.BackColor = System.Drawing.Color.White
		Me._ctlLabel_725.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_725.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_725.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_725, CType(725, Short))
		Me._ctlLabel_725.Location = New System.Drawing.Point(355, 712)
		Me._ctlLabel_725.Name = "_ctlLabel_725"
		Me._ctlLabel_725.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_725.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_725.TabIndex = 664
		Me._ctlLabel_726.AutoSize = True
		Me._ctlLabel_726.BackColor = System.Drawing.Color.White
		Me._ctlLabel_726.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_726.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_726.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_726, CType(726, Short))
		Me._ctlLabel_726.Location = New System.Drawing.Point(380, 712)
		Me._ctlLabel_726.Name = "_ctlLabel_726"
		Me._ctlLabel_726.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_726.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_726.TabIndex = 665
		Me._ctlLabel_727.AutoSize = True
		Me._ctlLabel_727.BackColor = System.Drawing.Color.White
		Me._ctlLabel_727.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_727.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_727.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_727, CType(727, Short))
		Me._ctlLabel_727.Location = New System.Drawing.Point(418, 712)
		Me._ctlLabel_727.Name = "_ctlLabel_727"
		Me._ctlLabel_727.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_727.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_727.TabIndex = 666
		Me._ctlLabel_728.AutoSize = True
		Me._ctlLabel_728.BackColor = System.Drawing.Color.White
		Me._ctlLabel_728.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_728.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_728.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_728, CType(728, Short))
		Me._ctlLabel_728.Location = New System.Drawing.Point(443, 712)
		Me._ctlLabel_728.Name = "_ctlLabel_728"
		Me._ctlLabel_728.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_728.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_728.TabIndex = 667
		Me._ctlLabel_729.AutoSize = True
		Me._ctlLabel_729.BackColor = System.Drawing.Color.White
		Me._ctlLabel_729.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_729.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_729.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_729, CType(729, Short))
		Me._ctlLabel_729.Location = New System.Drawing.Point(458, 712)
		Me._ctlLabel_729.Name = "_ctlLabel_729"
		Me._ctlLabel_729.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_729.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_729.TabIndex = 668
		Me._ctlLabel_730.AutoSize = True
		Me._ctlLabel_730.BackColor = System.Drawing.Color.White
		Me._ctlLabel_730.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_730.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_730.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_730, CType(730, Short))
		Me._ctlLabel_730.Location = New System.Drawing.Point(517, 712)
		Me._ctlLabel_730.Name = "_ctlLabel_730"
		Me._ctlLabel_730.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_730.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_730.TabIndex = 669
		Me._ctlLabel_731.AutoSize = True
		Me._ctlLabel_731.BackColor = System.Drawing.Color.White
		Me._ctlLabel_731.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_731.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_731.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_731, CType(731, Short))
		Me._ctlLabel_731.Location = New System.Drawing.Point(533, 712)
		Me._ctlLabel_731.Name = "_ctlLabel_731"
		Me._ctlLabel_731.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_731.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_731.TabIndex = 670
		Me._ctlLabel_732.AutoSize = True
		Me._ctlLabel_732.BackColor = System.Drawing.Color.White
		Me._ctlLabel_732.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_732.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_732.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_732, CType(732, Short))
		Me._ctlLabel_732.Location = New System.Drawing.Point(555, 712)
		Me._ctlLabel_732.Name = "_ctlLabel_732"
		Me._ctlLabel_732.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_732.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_732.TabIndex = 671
		Me._ctlLabel_733.AutoSize = True
		Me._ctlLabel_733.BackColor = System.Drawing.Color.White
		Me._ctlLabel_733.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_733.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_733.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_733, CType(733, Short))
		Me._ctlLabel_733.Location = New System.Drawing.Point(607, 712)
		Me._ctlLabel_733.Name = "_ctlLabel_733"
		Me._ctlLabel_733.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_733.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_733.TabIndex = 672
		Me._ctlLabel_734.AutoSize = True
		Me._ctlLabel_734.BackColor = System.Drawing.Color.White
		Me._ctlLabel_734.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_734.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_734.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_734, CType(734, Short))
		Me._ctlLabel_734.Location = New System.Drawing.Point(623, 712)
		Me._ctlLabel_734.Name = "_ctlLabel_734"
		Me._ctlLabel_734.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_734.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_734.TabIndex = 673
		Me._ctlLabel_735.AutoSize = True
		Me._ctlLabel_735.BackColor = System.Drawing.Color.White
		Me._ctlLabel_735.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_735.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_735.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_735, CType(735, Short))
		Me._ctlLabel_735.Location = New System.Drawing.Point(661, 712)
		Me._ctlLabel_735.Name = "_ctlLabel_735"
		Me._ctlLabel_735.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_735.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_735.TabIndex = 674
		Me._ctlLabel_736.AutoSize = True
		Me._ctlLabel_736.BackColor = System.Drawing.Color.White
		Me._ctlLabel_736.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_736.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_736.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_736, CType(736, Short))
		Me._ctlLabel_736.Location = New System.Drawing.Point(678, 712)
		Me._ctlLabel_736.Name = "_ctlLabel_736"
		Me._ctlLabel_736.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_736.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_736.TabIndex = 675
		Me._ctlLabel_737.AutoSize = True
		Me._ctlLabel_737.BackColor = System.Drawing.Color.White
		Me._ctlLabel_737.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_737.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_737.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_737, CType(737, Short))
		Me._ctlLabel_737.Location = New System.Drawing.Point(700, 712)
		Me._ctlLabel_737.Name = "_ctlLabel_737"
		Me._ctlLabel_737.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_737.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_737.TabIndex = 676
		Me._ctlLabel_738.AutoSize = True
		Me._ctlLabel_738.BackColor = System.Drawing.Color.White
		Me._ctlLabel_738.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_738.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_738.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_738, CType(738, Short))
		Me._ctlLabel_738.Location = New System.Drawing.Point(744, 712)
		Me._ctlLabel_738.Name = "_ctlLabel_738"
		Me._ctlLabel_738.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_738.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_738.TabIndex = 677
		Me._ctlLabel_739.AutoSize = True
		Me._ctlLabel_739.BackColor = System.Drawing.Color.White
		Me._ctlLabel_739.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_739.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_739.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_739, CType(739, Short))
		Me._ctlLabel_739.Location = New System.Drawing.Point(36, 719)
		Me._ctlLabel_739.Name = "_ctlLabel_739"
		Me._ctlLabel_739.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_739.Size = New System.Drawing.Size(24, 10)
		Me._ctlLabel_739.TabIndex = 678
		Me._ctlLabel_739.Text = "TIME"
		Me._ctlLabel_740.AutoSize = True
		Me._ctlLabel_740.BackColor = System.Drawing.Color.White
		Me._ctlLabel_740.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_740.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_740.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_740, CType(740, Short))
		Me._ctlLabel_740.Location = New System.Drawing.Point(115, 723)
		Me._ctlLabel_740.Name = "_ctlLabel_740"
		Me._ctlLabel_740.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_740.Size = New System.Drawing.Size(41, 10)
		Me._ctlLabel_740.TabIndex = 679
		Me._ctlLabel_740.Text = "12 : 01 AM"
		Me._ctlLabel_741.AutoSize = True
		Me._ctlLabel_741.BackColor = System.Drawing.Color.White
		Me._ctlLabel_741.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_741.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_741.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_741, CType(741, Short))
		Me._ctlLabel_741.Location = New System.Drawing.Point(125, 723)
		Me._ctlLabel_741.Name = "_ctlLabel_741"
		Me._ctlLabel_741.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_741.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_741.TabIndex = 680
		Me._ctlLabel_742.AutoSize = True

	End Sub
#End Region
End Class
