Partial Class frmUmbrellaP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart15()
		Me._ctlLabel_709.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_709.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_709, CType(709, Short))
		Me._ctlLabel_709.Location = New System.Drawing.Point(296, 866)
		Me._ctlLabel_709.Name = "_ctlLabel_709"
		Me._ctlLabel_709.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_709.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_709.TabIndex = 609
		Me._ctlLabel_710.AutoSize = True
		Me._ctlLabel_710.BackColor = System.Drawing.Color.White
		Me._ctlLabel_710.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_710.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_710.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_710, CType(710, Short))
		Me._ctlLabel_710.Location = New System.Drawing.Point(321, 866)
		Me._ctlLabel_710.Name = "_ctlLabel_710"
		Me._ctlLabel_710.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_710.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_710.TabIndex = 610
		Me._ctlLabel_711.AutoSize = True
		Me._ctlLabel_711.BackColor = System.Drawing.Color.White
		Me._ctlLabel_711.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_711.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_711.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_711, CType(711, Short))
		Me._ctlLabel_711.Location = New System.Drawing.Point(351, 866)
		Me._ctlLabel_711.Name = "_ctlLabel_711"
		Me._ctlLabel_711.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_711.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_711.TabIndex = 611
		Me._ctlLabel_712.AutoSize = True
		Me._ctlLabel_712.BackColor = System.Drawing.Color.White
		Me._ctlLabel_712.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_712.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_712.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_712, CType(712, Short))
		Me._ctlLabel_712.Location = New System.Drawing.Point(393, 866)
		Me._ctlLabel_712.Name = "_ctlLabel_712"
		Me._ctlLabel_712.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_712.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_712.TabIndex = 612
		Me._ctlLabel_713.AutoSize = True
		Me._ctlLabel_713.BackColor = System.Drawing.Color.White
		Me._ctlLabel_713.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_713.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_713.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_713, CType(713, Short))
		Me._ctlLabel_713.Location = New System.Drawing.Point(4, 905)
		Me._ctlLabel_713.Name = "_ctlLabel_713"
		Me._ctlLabel_713.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_713.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_713.TabIndex = 613
		Me._ctlLabel_740.AutoSize = True
		Me._ctlLabel_740.BackColor = System.Drawing.Color.White
		Me._ctlLabel_740.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_740.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_740.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_740, CType(740, Short))
		Me._ctlLabel_740.Location = New System.Drawing.Point(4, 917)
		Me._ctlLabel_740.Name = "_ctlLabel_740"
		Me._ctlLabel_740.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_740.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_740.TabIndex = 614
		Me._ctlLabel_767.AutoSize = True
		Me._ctlLabel_767.BackColor = System.Drawing.Color.White
		Me._ctlLabel_767.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_767.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_767.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_767, CType(767, Short))
		Me._ctlLabel_767.Location = New System.Drawing.Point(3, 903)
		Me._ctlLabel_767.Name = "_ctlLabel_767"
		Me._ctlLabel_767.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_767.Size = New System.Drawing.Size(369, 13)
		Me._ctlLabel_767.TabIndex = 615
		Me._ctlLabel_767.Text = "THAN MY LIABILITY LIMITS , OR TO REJECT UM COVERAGE ENTIRELY. "
		Me._ctlLabel_777.AutoSize = True
		Me._ctlLabel_777.BackColor = System.Drawing.Color.White
		Me._ctlLabel_777.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_777.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_777.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_777, CType(777, Short))
		Me._ctlLabel_777.Location = New System.Drawing.Point(3, 917)
		Me._ctlLabel_777.Name = "_ctlLabel_777"
		Me._ctlLabel_777.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_777.Size = New System.Drawing.Size(302, 13)
		Me._ctlLabel_777.TabIndex = 616
		Me._ctlLabel_777.Text = "1 . I SELECT UM LIMITS INDICATED IN THIS APPLICATION ."
		Me._ctlLabel_778.AutoSize = True
		Me._ctlLabel_778.BackColor = System.Drawing.Color.White
		Me._ctlLabel_778.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_778.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_778.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_778, CType(778, Short))
		Me._ctlLabel_778.Location = New System.Drawing.Point(14, 917)
		Me._ctlLabel_778.Name = "_ctlLabel_778"
		Me._ctlLabel_778.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_778.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_778.TabIndex = 617
		Me._ctlLabel_779.AutoSize = True
		Me._ctlLabel_779.BackColor = System.Drawing.Color.White
		Me._ctlLabel_779.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_779.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_779.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_779, CType(779, Short))
		Me._ctlLabel_779.Location = New System.Drawing.Point(20, 917)
		Me._ctlLabel_779.Name = "_ctlLabel_779"
		Me._ctlLabel_779.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_779.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_779.TabIndex = 618
		Me._ctlLabel_780.AutoSize = True
		Me._ctlLabel_780.BackColor = System.Drawing.Color.White
		Me._ctlLabel_780.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_780.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_780.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_780, CType(780, Short))
		Me._ctlLabel_780.Location = New System.Drawing.Point(26, 917)
		Me._ctlLabel_780.Name = "_ctlLabel_780"
		Me._ctlLabel_780.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_780.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_780.TabIndex = 619
		Me._ctlLabel_781.AutoSize = True
		Me._ctlLabel_781.BackColor = System.Drawing.Color.White
		Me._ctlLabel_781.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_781.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_781.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_781, CType(781, Short))
		Me._ctlLabel_781.Location = New System.Drawing.Point(64, 917)
		Me._ctlLabel_781.Name = "_ctlLabel_781"
		Me._ctlLabel_781.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_781.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_781.TabIndex = 620
		Me._ctlLabel_782.AutoSize = True
		Me._ctlLabel_782.BackColor = System.Drawing.Color.White
		Me._ctlLabel_782.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_782.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_782.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_782, CType(782, Short))
		Me._ctlLabel_782.Location = New System.Drawing.Point(83, 917)
		Me._ctlLabel_782.Name = "_ctlLabel_782"
		Me._ctlLabel_782.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_782.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_782.TabIndex = 621
		Me._ctlLabel_783.AutoSize = True
		Me._ctlLabel_783.BackColor = System.Drawing.Color.White
		Me._ctlLabel_783.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_783.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_783.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_783, CType(783, Short))
		Me._ctlLabel_783.Location = New System.Drawing.Point(117, 917)
		Me._ctlLabel_783.Name = "_ctlLabel_783"
		Me._ctlLabel_783.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_783.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_783.TabIndex = 622
		Me._ctlLabel_784.AutoSize = True
		Me._ctlLabel_784.BackColor = System.Drawing.Color.White
		Me._ctlLabel_784.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_784.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_784.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_784, CType(784, Short))
		Me._ctlLabel_784.Location = New System.Drawing.Point(172, 917)
		Me._ctlLabel_784.Name = "_ctlLabel_784"
		Me._ctlLabel_784.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_784.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_784.TabIndex = 623
		Me._ctlLabel_785.AutoSize = True
		Me._ctlLabel_785.BackColor = System.Drawing.Color.White
		Me._ctlLabel_785.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_785.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_785.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_785, CType(785, Short))
		Me._ctlLabel_785.Location = New System.Drawing.Point(185, 917)
		Me._ctlLabel_785.Name = "_ctlLabel_785"
		Me._ctlLabel_785.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_785.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_785.TabIndex = 624
		Me._ctlLabel_786.AutoSize = True
		Me._ctlLabel_786.BackColor = System.Drawing.Color.White
		Me._ctlLabel_786.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_786.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_786.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_786, CType(786, Short))
		Me._ctlLabel_786.Location = New System.Drawing.Point(210, 917)
		Me._ctlLabel_786.Name = "_ctlLabel_786"
		Me._ctlLabel_786.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_786.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_786.TabIndex = 625
		Me._ctlLabel_787.AutoSize = True
		Me._ctlLabel_787.BackColor = System.Drawing.Color.White
		Me._ctlLabel_787.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_787.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_787.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_787, CType(787, Short))
		Me._ctlLabel_787.Location = New System.Drawing.Point(273, 917)
		Me._ctlLabel_787.Name = "_ctlLabel_787"
		Me._ctlLabel_787.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_787.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_787.TabIndex = 626
		Me._ctlLabel_788.AutoSize = True
		Me._ctlLabel_788.BackColor = System.Drawing.Color.White
		Me._ctlLabel_788.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_788.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_788.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_788, CType(788, Short))
		Me._ctlLabel_788.Location = New System.Drawing.Point(362, 917)
		Me._ctlLabel_788.Name = "_ctlLabel_788"
		Me._ctlLabel_788.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_788.Size = New System.Drawing.Size(66, 12)
		Me._ctlLabel_788.TabIndex = 627
		Me._ctlLabel_788.Text = "(INITIALS) OR"
		Me._ctlLabel_789.AutoSize = True
		Me._ctlLabel_789.BackColor = System.Drawing.Color.White
		Me._ctlLabel_789.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_789.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_789.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_789, CType(789, Short))
		Me._ctlLabel_789.Location = New System.Drawing.Point(347, 917)
		Me._ctlLabel_789.Name = "_ctlLabel_789"
		Me._ctlLabel_789.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_789.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_789.TabIndex = 628
		Me._ctlLabel_790.AutoSize = True
		Me._ctlLabel_790.BackColor = System.Drawing.Color.White
		Me._ctlLabel_790.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_790.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_790.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_790, CType(790, Short))
		Me._ctlLabel_790.Location = New System.Drawing.Point(386, 917)
		Me._ctlLabel_790.Name = "_ctlLabel_790"
		Me._ctlLabel_790.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_790.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_790.TabIndex = 629
		Me._ctlLabel_791.AutoSize = True
		Me._ctlLabel_791.BackColor = System.Drawing.Color.White
		Me._ctlLabel_791.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_791.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_791.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_791, CType(791, Short))
		Me._ctlLabel_791.Location = New System.Drawing.Point(406, 917)
		Me._ctlLabel_791.Name = "_ctlLabel_791"
		Me._ctlLabel_791.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_791.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_791.TabIndex = 630
		Me._ctlLabel_792.AutoSize = True
		Me._ctlLabel_792.BackColor = System.Drawing.Color.White
		Me._ctlLabel_792.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_792.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_792.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_792, CType(792, Short))
		Me._ctlLabel_792.Location = New System.Drawing.Point(440, 917)
		Me._ctlLabel_792.Name = "_ctlLabel_792"
		Me._ctlLabel_792.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_792.Size = New System.Drawing.Size(212, 12)
		Me._ctlLabel_792.TabIndex = 631
		Me._ctlLabel_792.Text = "2 . I REJECT UM COVERAGE IN ITS ENTIRETY"
		Me._ctlLabel_793.AutoSize = True
		Me._ctlLabel_793.BackColor = System.Drawing.Color.White
		Me._ctlLabel_793.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_793.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_793.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_793, CType(793, Short))
		Me._ctlLabel_793.Location = New System.Drawing.Point(446, 917)
		Me._ctlLabel_793.Name = "_ctlLabel_793"
		Me._ctlLabel_793.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_793.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_793.TabIndex = 632
		Me._ctlLabel_794.AutoSize = True
		Me._ctlLabel_794.BackColor = System.Drawing.Color.White
		Me._ctlLabel_794.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_794.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_794.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_794, CType(794, Short))
		Me._ctlLabel_794.Location = New System.Drawing.Point(452, 917)
		Me._ctlLabel_794.Name = "_ctlLabel_794"
		Me._ctlLabel_794.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_794.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_794.TabIndex = 633
		Me._ctlLabel_795.AutoSize = True
		Me._ctlLabel_795.BackColor = System.Drawing.Color.White
		Me._ctlLabel_795.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_795.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_795.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_795, CType(795, Short))
		Me._ctlLabel_795.Location = New System.Drawing.Point(458, 917)
		Me._ctlLabel_795.Name = "_ctlLabel_795"
		Me._ctlLabel_795.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_795.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_795.TabIndex = 634
		Me._ctlLabel_796.AutoSize = True
		Me._ctlLabel_796.BackColor = System.Drawing.Color.White
		Me._ctlLabel_796.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_796.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_796.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_796, CType(796, Short))
		Me._ctlLabel_796.Location = New System.Drawing.Point(496, 917)
		Me._ctlLabel_796.Name = "_ctlLabel_796"
		Me._ctlLabel_796.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_796.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_796.TabIndex = 635
		Me._ctlLabel_797.AutoSize = True
		Me._ctlLabel_797.BackColor = System.Drawing.Color.White
		Me._ctlLabel_797.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_797.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_797.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_797, CType(797, Short))
		Me._ctlLabel_797.Location = New System.Drawing.Point(515, 917)
		Me._ctlLabel_797.Name = "_ctlLabel_797"
		Me._ctlLabel_797.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_797.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_797.TabIndex = 636
		Me._ctlLabel_798.AutoSize = True
		Me._ctlLabel_798.BackColor = System.Drawing.Color.White
		Me._ctlLabel_798.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_798.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_798.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_798, CType(798, Short))
		Me._ctlLabel_798.Location = New System.Drawing.Point(571, 917)
		Me._ctlLabel_798.Name = "_ctlLabel_798"
		Me._ctlLabel_798.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_798.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_798.TabIndex = 637
		Me._ctlLabel_799.AutoSize = True
		Me._ctlLabel_799.BackColor = System.Drawing.Color.White
		Me._ctlLabel_799.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_799.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_799.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_799, CType(799, Short))
		Me._ctlLabel_799.Location = New System.Drawing.Point(583, 917)
		Me._ctlLabel_799.Name = "_ctlLabel_799"
		Me._ctlLabel_799.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_799.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_799.TabIndex = 638
		Me._ctlLabel_800.AutoSize = True
		Me._ctlLabel_800.BackColor = System.Drawing.Color.White
		Me._ctlLabel_800.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_800.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_800.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_800, CType(800, Short))
		Me._ctlLabel_800.Location = New System.Drawing.Point(601, 917)
		Me._ctlLabel_800.Name = "_ctlLabel_800"
		Me._ctlLabel_800.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_800.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_800.TabIndex = 639
		Me._ctlLabel_801.AutoSize = True
		Me._ctlLabel_801.BackColor = System.Drawing.Color.White
		Me._ctlLabel_801.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_801.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_801.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_801, CType(801, Short))
		Me._ctlLabel_801.Location = New System.Drawing.Point(647, 916)
		Me._ctlLabel_801.Name = "_ctlLabel_801"
		Me._ctlLabel_801.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_801.Size = New System.Drawing.Size(8, 12)
		Me._ctlLabel_801.TabIndex = 640
		Me._ctlLabel_801.Text = "."
		Me._ctlLabel_802.AutoSize = True
		Me._ctlLabel_802.BackColor = System.Drawing.Color.White
		Me._ctlLabel_802.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_802.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_802.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_802, CType(802, Short))
		Me._ctlLabel_802.Location = New System.Drawing.Point(718, 917)
		Me._ctlLabel_802.Name = "_ctlLabel_802"
		Me._ctlLabel_802.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_802.Size = New System.Drawing.Size(49, 12)
		Me._ctlLabel_802.TabIndex = 641
		Me._ctlLabel_802.Text = "(INITIALS)"
		Me._ctlLabel_803.AutoSize = True
		Me._ctlLabel_803.BackColor = System.Drawing.Color.White
		Me._ctlLabel_803.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_803.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_803.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_803, CType(803, Short))
		Me._ctlLabel_803.Location = New System.Drawing.Point(721, 917)
		Me._ctlLabel_803.Name = "_ctlLabel_803"
		Me._ctlLabel_803.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_803.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_803.TabIndex = 642
		Me._ctlLabel_804.AutoSize = True
		Me._ctlLabel_804.BackColor = System.Drawing.Color.White
		Me._ctlLabel_804.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_804.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_804.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_804, CType(804, Short))
		Me._ctlLabel_804.Location = New System.Drawing.Point(760, 917)
		Me._ctlLabel_804.Name = "_ctlLabel_804"
		Me._ctlLabel_804.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_804.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_804.TabIndex = 643
		Me._ctlLabel_805.AutoSize = True
		Me._ctlLabel_805.BackColor = System.Drawing.Color.White
		Me._ctlLabel_805.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_805.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_805.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_805, CType(805, Short))
		Me._ctlLabel_805.Location = New System.Drawing.Point(17, 933)
		Me._ctlLabel_805.Name = "_ctlLabel_805"
		Me._ctlLabel_805.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_805.Size = New System.Drawing.Size(52, 10)
		Me._ctlLabel_805.TabIndex = 644
		Me._ctlLabel_805.Text = "IMPORTANT"
		Me._ctlLabel_806.AutoSize = True
		Me._ctlLabel_806.BackColor = System.Drawing.Color.White
		Me._ctlLabel_806.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_806.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_806.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_806, CType(806, Short))
		Me._ctlLabel_806.Location = New System.Drawing.Point(488, 932)
		Me._ctlLabel_806.Name = "_ctlLabel_806"
		Me._ctlLabel_806.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_806.Size = New System.Drawing.Size(107, 10)
		Me._ctlLabel_806.TabIndex = 645
		Me._ctlLabel_806.Text = "APPLICANT ' S SIGNATURE"
		Me._ctlLabel_807.AutoSize = True
		Me._ctlLabel_807.BackColor = System.Drawing.Color.White
		Me._ctlLabel_807.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_807.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_807.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_807, CType(807, Short))
		Me._ctlLabel_807.Location = New System.Drawing.Point(531, 932)
		Me._ctlLabel_807.Name = "_ctlLabel_807"
		Me._ctlLabel_807.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_807.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_807.TabIndex = 646
		Me._ctlLabel_808.AutoSize = True
		Me._ctlLabel_808.BackColor = System.Drawing.Color.White
		Me._ctlLabel_808.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_808.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_808.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_808, CType(808, Short))
		Me._ctlLabel_808.Location = New System.Drawing.Point(533, 932)
		Me._ctlLabel_808.Name = "_ctlLabel_808"
		Me._ctlLabel_808.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_808.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_808.TabIndex = 647
		Me._ctlLabel_809.AutoSize = True
		Me._ctlLabel_809.BackColor = System.Drawing.Color.White
		Me._ctlLabel_809.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_809.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_809.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_809, CType(809, Short))
		Me._ctlLabel_809.Location = New System.Drawing.Point(541, 932)
		Me._ctlLabel_809.Name = "_ctlLabel_809"
		Me._ctlLabel_809.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_809.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_809.TabIndex = 648
		Me._ctlLabel_810.AutoSize = True
		Me._ctlLabel_810.BackColor = System.Drawing.Color.White
		Me._ctlLabel_810.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_810.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_810.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_810, CType(810, Short))
		Me._ctlLabel_810.Location = New System.Drawing.Point(680, 933)
		Me._ctlLabel_810.Name = "_ctlLabel_810"
		Me._ctlLabel_810.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_810.Size = New System.Drawing.Size(26, 10)
		Me._ctlLabel_810.TabIndex = 649
		Me._ctlLabel_810.Text = "DATE"
		Me._ctlLabel_811.AutoSize = True
		Me._ctlLabel_811.BackColor = System.Drawing.Color.White
		Me._ctlLabel_811.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_811.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_811.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_811, CType(811, Short))
		Me._ctlLabel_811.Location = New System.Drawing.Point(17, 945)
		Me._ctlLabel_811.Name = "_ctlLabel_811"
		Me._ctlLabel_811.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_811.Size = New System.Drawing.Size(434, 12)
		Me._ctlLabel_811.TabIndex = 650
		Me._ctlLabel_811.Text = "THE STATEMENTS (ANSWERS) GIVEN ABOVE ARE TRUE AND ACCURATE. THE APPLICANT HAS"
		Me._ctlLabel_826.AutoSize = True
		Me._ctlLabel_826.BackColor = System.Drawing.Color.White
		Me._ctlLabel_826.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_826.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_826.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_826, CType(826, Short))
		Me._ctlLabel_826.Location = New System.Drawing.Point(17, 955)
		Me._ctlLabel_826.Name = "_ctlLabel_826"
		Me._ctlLabel_826.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_826.Size = New System.Drawing.Size(441, 12)
		Me._ctlLabel_826.TabIndex = 651
		Me._ctlLabel_826.Text = "NOT WILLFULLY CONCEALED OR MISREPRESENTED ANY MATERIAL FACT OR CIRCUMSTANCE "
		Me._ctlLabel_836.AutoSize = True
		Me._ctlLabel_836.BackColor = System.Drawing.Color.White
		Me._ctlLabel_836.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_836.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_836.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_836, CType(836, Short))
		Me._ctlLabel_836.Location = New System.Drawing.Point(17, 965)
		Me._ctlLabel_836.Name = "_ctlLabel_836"
		Me._ctlLabel_836.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_836.Size = New System.Drawing.Size(415, 12)
		Me._ctlLabel_836.TabIndex = 652
		Me._ctlLabel_836.Text = "CONCERNING THIS APPLICATION . THIS APPLICATION DOES NOT CONSTITUTE A BINDER."
		Me._ctlLabel_848.AutoSize = True
		Me._ctlLabel_848.BackColor = System.Drawing.Color.White
		Me._ctlLabel_848.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_848.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_848.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_848, CType(848, Short))
		Me._ctlLabel_848.Location = New System.Drawing.Point(6, 978)
		Me._ctlLabel_848.Name = "_ctlLabel_848"
		Me._ctlLabel_848.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_848.Size = New System.Drawing.Size(124, 14)
		Me._ctlLabel_848.TabIndex = 653
		Me._ctlLabel_848.Text = "ACORD 131( 2001 / 08 )"
		Me._ctlLabel_849.AutoSize = True
		Me._ctlLabel_849.BackColor = System.Drawing.Color.White
		Me._ctlLabel_849.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_849.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_849.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_849, CType(849, Short))
		Me._ctlLabel_849.Location = New System.Drawing.Point(50, 978)
		Me._ctlLabel_849.Name = "_ctlLabel_849"
		Me._ctlLabel_849.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_849.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_849.TabIndex = 654
		Me._ctlLabel_850.AutoSize = True
		Me._ctlLabel_850.BackColor = System.Drawing.Color.White
		Me._ctlLabel_850.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_850.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_850.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_850, CType(850, Short))
		Me._ctlLabel_850.Location = New System.Drawing.Point(75, 978)
		Me._ctlLabel_850.Name = "_ctlLabel_850"
		Me._ctlLabel_850.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_850.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_850.TabIndex = 655
		Me._ctlLabel_851.AutoSize = True
		Me._ctlLabel_851.BackColor = System.Drawing.Color.White
		Me._ctlLabel_851.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_851.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_851.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_851, CType(851, Short))
		Me._ctlLabel_851.Location = New System.Drawing.Point(79, 978)
		Me._ctlLabel_851.Name = "_ctlLabel_851"
		Me._ctlLabel_851.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_851.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_851.TabIndex = 656
		Me._ctlLabel_852.AutoSize = True
		Me._ctlLabel_852.BackColor = System.Drawing.Color.White
		Me._ctlLabel_852.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_852.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_852.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_852, CType(852, Short))
		Me._ctlLabel_852.Location = New System.Drawing.Point(107, 978)
		Me._ctlLabel_852.Name = "_ctlLabel_852"
		Me._ctlLabel_852.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_852.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_852.TabIndex = 657
		Me._ctlLabel_853.AutoSize = True
		Me._ctlLabel_853.BackColor = System.Drawing.Color.White
		Me._ctlLabel_853.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_853.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_853.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_853, CType(853, Short))
		Me._ctlLabel_853.Location = New System.Drawing.Point(110, 978)
		Me._ctlLabel_853.Name = "_ctlLabel_853"
		Me._ctlLabel_853.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_853.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_853.TabIndex = 658
		Me._ctlLabel_854.AutoSize = True
		Me._ctlLabel_854.BackColor = System.Drawing.Color.White
		Me._ctlLabel_854.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_854.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_854.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_854, CType(854, Short))
		Me._ctlLabel_854.Location = New System.Drawing.Point(125, 978)
		Me._ctlLabel_854.Name = "_ctlLabel_854"
		Me._ctlLabel_854.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_854.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_854.TabIndex = 659

		'
		'MainMenu1
		'
		Me.MainMenu1.AllowMerge = False
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me.mnuSaveAs, Me.mnuPrint, Me.mnuP1, Me.mnuP2, Me.mnuClose})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(804, 24)
		Me.MainMenu1.TabIndex = 1182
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
		'mnuP1
		'
		Me.mnuP1.Name = "mnuP1"
		Me.mnuP1.Size = New System.Drawing.Size(52, 20)
		Me.mnuP1.Text = "Page 1"
		'
		'mnuP2
		'
		Me.mnuP2.Name = "mnuP2"
		Me.mnuP2.Size = New System.Drawing.Size(52, 20)
		Me.mnuP2.Text = "Page 2"
		'
		'mnuClose
		'
		Me.mnuClose.Name = "mnuClose"
		Me.mnuClose.Size = New System.Drawing.Size(45, 20)
		Me.mnuClose.Text = "&Close"
		'
		'Panel1
		'
		Me.Panel1.AutoScroll = True
		Me.Panel1.Controls.Add(Me._ctlLabel_836)
		Me.Panel1.Controls.Add(Me._Check_1)
		Me.Panel1.Controls.Add(Me._TextBox_1)
		Me.Panel1.Controls.Add(Me._TextBox_2)
		Me.Panel1.Controls.Add(Me._Check_2)
		Me.Panel1.Controls.Add(Me._Check_3)
		Me.Panel1.Controls.Add(Me._Check_4)
		Me.Panel1.Controls.Add(Me._Check_5)
		Me.Panel1.Controls.Add(Me._TextBox_3)
		Me.Panel1.Controls.Add(Me._TextBox_4)
		Me.Panel1.Controls.Add(Me._Check_6)
		Me.Panel1.Controls.Add(Me._Check_7)
		Me.Panel1.Controls.Add(Me._TextBox_5)
		Me.Panel1.Controls.Add(Me._TextBox_6)
		Me.Panel1.Controls.Add(Me._Check_8)
		Me.Panel1.Controls.Add(Me._Check_9)
		Me.Panel1.Controls.Add(Me._Check_10)
		Me.Panel1.Controls.Add(Me._Check_11)
		Me.Panel1.Controls.Add(Me._TextBox_7)
		Me.Panel1.Controls.Add(Me._TextBox_8)
		Me.Panel1.Controls.Add(Me._Check_12)
		Me.Panel1.Controls.Add(Me._TextBox_9)
		Me.Panel1.Controls.Add(Me._TextBox_10)
		Me.Panel1.Controls.Add(Me._TextBox_11)
		Me.Panel1.Controls.Add(Me._Check_13)
		Me.Panel1.Controls.Add(Me._Check_14)
		Me.Panel1.Controls.Add(Me._Check_15)
		Me.Panel1.Controls.Add(Me._Check_16)
		Me.Panel1.Controls.Add(Me._Check_17)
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
		Me.Panel1.Controls.Add(Me._TextBox_12)
		Me.Panel1.Controls.Add(Me._TextBox_13)
		Me.Panel1.Controls.Add(Me._TextBox_14)
		Me.Panel1.Controls.Add(Me._TextBox_15)
		Me.Panel1.Controls.Add(Me._TextBox_16)
		Me.Panel1.Controls.Add(Me._TextBox_17)
		Me.Panel1.Controls.Add(Me._TextBox_18)
		Me.Panel1.Controls.Add(Me._TextBox_19)
		Me.Panel1.Controls.Add(Me._TextBox_20)
		Me.Panel1.Controls.Add(Me._Check_45)
		Me.Panel1.Controls.Add(Me._Check_46)
		Me.Panel1.Controls.Add(Me._TextBox_21)
		Me.Panel1.Controls.Add(Me._TextBox_22)
		Me.Panel1.Controls.Add(Me._Check_47)
		Me.Panel1.Controls.Add(Me._Check_48)
		Me.Panel1.Controls.Add(Me._Check_49)
		Me.Panel1.Controls.Add(Me._Check_50)
		Me.Panel1.Controls.Add(Me._Check_51)
		Me.Panel1.Controls.Add(Me._Check_52)
		Me.Panel1.Controls.Add(Me._Check_53)
		Me.Panel1.Controls.Add(Me._Check_54)
		Me.Panel1.Controls.Add(Me._Check_55)
		Me.Panel1.Controls.Add(Me._TextBox_23)
		Me.Panel1.Controls.Add(Me._TextBox_24)
		Me.Panel1.Controls.Add(Me._TextBox_25)
		Me.Panel1.Controls.Add(Me._Check_56)
		Me.Panel1.Controls.Add(Me._TextBox_26)
		Me.Panel1.Controls.Add(Me._TextBox_27)
		Me.Panel1.Controls.Add(Me._TextBox_28)
		Me.Panel1.Controls.Add(Me._TextBox_29)
		Me.Panel1.Controls.Add(Me._Check_57)
		Me.Panel1.Controls.Add(Me._Check_58)
		Me.Panel1.Controls.Add(Me._Check_59)
		Me.Panel1.Controls.Add(Me._Check_60)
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
		Me.Panel1.Controls.Add(Me._TextBox_74)
		Me.Panel1.Controls.Add(Me._TextBox_75)
		Me.Panel1.Controls.Add(Me._TextBox_76)
		Me.Panel1.Controls.Add(Me._TextBox_77)
		Me.Panel1.Controls.Add(Me._TextBox_78)
		Me.Panel1.Controls.Add(Me._TextBox_79)
		Me.Panel1.Controls.Add(Me._TextBox_80)
		Me.Panel1.Controls.Add(Me._TextBox_81)
		Me.Panel1.Controls.Add(Me._TextBox_82)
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
		Me.Panel1.Controls.Add(Me._TextBox_95)
		Me.Panel1.Controls.Add(Me._TextBox_96)
		Me.Panel1.Controls.Add(Me._TextBox_97)
		Me.Panel1.Controls.Add(Me._TextBox_98)
		Me.Panel1.Controls.Add(Me._TextBox_99)
		Me.Panel1.Controls.Add(Me._TextBox_100)
		Me.Panel1.Controls.Add(Me._TextBox_101)
		Me.Panel1.Controls.Add(Me._TextBox_102)
		Me.Panel1.Controls.Add(Me._TextBox_103)
		Me.Panel1.Controls.Add(Me._TextBox_104)
		Me.Panel1.Controls.Add(Me._TextBox_105)
		Me.Panel1.Controls.Add(Me._TextBox_106)
		Me.Panel1.Controls.Add(Me._TextBox_107)
		Me.Panel1.Controls.Add(Me._TextBox_108)
		Me.Panel1.Controls.Add(Me._TextBox_109)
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

	End Sub
#End Region
End Class
