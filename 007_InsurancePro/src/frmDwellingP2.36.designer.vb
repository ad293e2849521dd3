Partial Friend Class frmDwellingP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart18()
		Me.ctlLabel.SetIndex(_ctlLabel_790, CType(790, Short))
		Me._ctlLabel_790.Location = New System.Drawing.Point(397, 748)
		Me._ctlLabel_790.Name = "_ctlLabel_790"
		Me._ctlLabel_790.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_790.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_790.TabIndex = 792
		Me._ctlLabel_791.AutoSize = True
		Me._ctlLabel_791.BackColor = System.Drawing.Color.White
		Me._ctlLabel_791.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_791.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_791.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_791, CType(791, Short))
		Me._ctlLabel_791.Location = New System.Drawing.Point(404, 748)
		Me._ctlLabel_791.Name = "_ctlLabel_791"
		Me._ctlLabel_791.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_791.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_791.TabIndex = 793
		Me._ctlLabel_792.AutoSize = True
		Me._ctlLabel_792.BackColor = System.Drawing.Color.White
		Me._ctlLabel_792.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_792.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_792.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_792, CType(792, Short))
		Me._ctlLabel_792.Location = New System.Drawing.Point(425, 748)
		Me._ctlLabel_792.Name = "_ctlLabel_792"
		Me._ctlLabel_792.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_792.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_792.TabIndex = 794
		Me._ctlLabel_793.AutoSize = True
		Me._ctlLabel_793.BackColor = System.Drawing.Color.White
		Me._ctlLabel_793.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_793.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_793.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_793, CType(793, Short))
		Me._ctlLabel_793.Location = New System.Drawing.Point(469, 748)
		Me._ctlLabel_793.Name = "_ctlLabel_793"
		Me._ctlLabel_793.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_793.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_793.TabIndex = 795
		Me._ctlLabel_794.AutoSize = True
		Me._ctlLabel_794.BackColor = System.Drawing.Color.White
		Me._ctlLabel_794.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_794.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_794.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_794, CType(794, Short))
		Me._ctlLabel_794.Location = New System.Drawing.Point(516, 748)
		Me._ctlLabel_794.Name = "_ctlLabel_794"
		Me._ctlLabel_794.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_794.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_794.TabIndex = 796
		Me._ctlLabel_795.AutoSize = True
		Me._ctlLabel_795.BackColor = System.Drawing.Color.White
		Me._ctlLabel_795.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_795.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_795.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_795, CType(795, Short))
		Me._ctlLabel_795.Location = New System.Drawing.Point(528, 748)
		Me._ctlLabel_795.Name = "_ctlLabel_795"
		Me._ctlLabel_795.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_795.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_795.TabIndex = 797
		Me._ctlLabel_796.AutoSize = True
		Me._ctlLabel_796.BackColor = System.Drawing.Color.White
		Me._ctlLabel_796.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_796.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_796.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_796, CType(796, Short))
		Me._ctlLabel_796.Location = New System.Drawing.Point(574, 748)
		Me._ctlLabel_796.Name = "_ctlLabel_796"
		Me._ctlLabel_796.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_796.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_796.TabIndex = 798
		Me._ctlLabel_797.AutoSize = True
		Me._ctlLabel_797.BackColor = System.Drawing.Color.White
		Me._ctlLabel_797.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_797.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_797.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_797, CType(797, Short))
		Me._ctlLabel_797.Location = New System.Drawing.Point(591, 748)
		Me._ctlLabel_797.Name = "_ctlLabel_797"
		Me._ctlLabel_797.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_797.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_797.TabIndex = 799
		Me._ctlLabel_798.AutoSize = True
		Me._ctlLabel_798.BackColor = System.Drawing.Color.White
		Me._ctlLabel_798.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_798.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_798.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_798, CType(798, Short))
		Me._ctlLabel_798.Location = New System.Drawing.Point(660, 748)
		Me._ctlLabel_798.Name = "_ctlLabel_798"
		Me._ctlLabel_798.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_798.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_798.TabIndex = 800
		Me._ctlLabel_799.AutoSize = True
		Me._ctlLabel_799.BackColor = System.Drawing.Color.White
		Me._ctlLabel_799.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_799.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_799.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_799, CType(799, Short))
		Me._ctlLabel_799.Location = New System.Drawing.Point(684, 748)
		Me._ctlLabel_799.Name = "_ctlLabel_799"
		Me._ctlLabel_799.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_799.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_799.TabIndex = 801
		Me._ctlLabel_800.AutoSize = True
		Me._ctlLabel_800.BackColor = System.Drawing.Color.White
		Me._ctlLabel_800.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_800.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_800.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_800, CType(800, Short))
		Me._ctlLabel_800.Location = New System.Drawing.Point(750, 748)
		Me._ctlLabel_800.Name = "_ctlLabel_800"
		Me._ctlLabel_800.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_800.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_800.TabIndex = 802
		Me._ctlLabel_801.AutoSize = True
		Me._ctlLabel_801.BackColor = System.Drawing.Color.White
		Me._ctlLabel_801.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_801.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_801.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_801, CType(801, Short))
		Me._ctlLabel_801.Location = New System.Drawing.Point(31, 761)
		Me._ctlLabel_801.Name = "_ctlLabel_801"
		Me._ctlLabel_801.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_801.Size = New System.Drawing.Size(108, 10)
		Me._ctlLabel_801.TabIndex = 803
		Me._ctlLabel_801.Text = "COVERAGE IS NOT BOUND"
		Me._ctlLabel_802.AutoSize = True
		Me._ctlLabel_802.BackColor = System.Drawing.Color.White
		Me._ctlLabel_802.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_802.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_802.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_802, CType(802, Short))
		Me._ctlLabel_802.Location = New System.Drawing.Point(77, 761)
		Me._ctlLabel_802.Name = "_ctlLabel_802"
		Me._ctlLabel_802.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_802.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_802.TabIndex = 804
		Me._ctlLabel_803.AutoSize = True
		Me._ctlLabel_803.BackColor = System.Drawing.Color.White
		Me._ctlLabel_803.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_803.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_803.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_803, CType(803, Short))
		Me._ctlLabel_803.Location = New System.Drawing.Point(86, 761)
		Me._ctlLabel_803.Name = "_ctlLabel_803"
		Me._ctlLabel_803.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_803.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_803.TabIndex = 805
		Me._ctlLabel_804.AutoSize = True
		Me._ctlLabel_804.BackColor = System.Drawing.Color.White
		Me._ctlLabel_804.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_804.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_804.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_804, CType(804, Short))
		Me._ctlLabel_804.Location = New System.Drawing.Point(106, 761)
		Me._ctlLabel_804.Name = "_ctlLabel_804"
		Me._ctlLabel_804.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_804.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_804.TabIndex = 806
		Me._ctlLabel_805.AutoSize = True
		Me._ctlLabel_805.BackColor = System.Drawing.Color.White
		Me._ctlLabel_805.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_805.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_805.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_805, CType(805, Short))
		Me._ctlLabel_805.Location = New System.Drawing.Point(184, 758)
		Me._ctlLabel_805.Name = "_ctlLabel_805"
		Me._ctlLabel_805.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_805.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_805.TabIndex = 807
		Me._ctlLabel_806.AutoSize = True
		Me._ctlLabel_806.BackColor = System.Drawing.Color.White
		Me._ctlLabel_806.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_806.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_806.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_806, CType(806, Short))
		Me._ctlLabel_806.Location = New System.Drawing.Point(217, 758)
		Me._ctlLabel_806.Name = "_ctlLabel_806"
		Me._ctlLabel_806.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_806.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_806.TabIndex = 808
		Me._ctlLabel_807.AutoSize = True
		Me._ctlLabel_807.BackColor = System.Drawing.Color.White
		Me._ctlLabel_807.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_807.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_807.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_807, CType(807, Short))
		Me._ctlLabel_807.Location = New System.Drawing.Point(273, 758)
		Me._ctlLabel_807.Name = "_ctlLabel_807"
		Me._ctlLabel_807.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_807.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_807.TabIndex = 809
		Me._ctlLabel_808.AutoSize = True
		Me._ctlLabel_808.BackColor = System.Drawing.Color.White
		Me._ctlLabel_808.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_808.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_808.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_808, CType(808, Short))
		Me._ctlLabel_808.Location = New System.Drawing.Point(280, 758)
		Me._ctlLabel_808.Name = "_ctlLabel_808"
		Me._ctlLabel_808.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_808.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_808.TabIndex = 810
		Me._ctlLabel_809.AutoSize = True
		Me._ctlLabel_809.BackColor = System.Drawing.Color.White
		Me._ctlLabel_809.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_809.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_809.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_809, CType(809, Short))
		Me._ctlLabel_809.Location = New System.Drawing.Point(296, 758)
		Me._ctlLabel_809.Name = "_ctlLabel_809"
		Me._ctlLabel_809.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_809.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_809.TabIndex = 811
		Me._ctlLabel_810.AutoSize = True
		Me._ctlLabel_810.BackColor = System.Drawing.Color.White
		Me._ctlLabel_810.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_810.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_810.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_810, CType(810, Short))
		Me._ctlLabel_810.Location = New System.Drawing.Point(318, 758)
		Me._ctlLabel_810.Name = "_ctlLabel_810"
		Me._ctlLabel_810.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_810.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_810.TabIndex = 812
		Me._ctlLabel_811.AutoSize = True
		Me._ctlLabel_811.BackColor = System.Drawing.Color.White
		Me._ctlLabel_811.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_811.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_811.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_811, CType(811, Short))
		Me._ctlLabel_811.Location = New System.Drawing.Point(367, 758)
		Me._ctlLabel_811.Name = "_ctlLabel_811"
		Me._ctlLabel_811.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_811.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_811.TabIndex = 813
		Me._ctlLabel_812.AutoSize = True
		Me._ctlLabel_812.BackColor = System.Drawing.Color.White
		Me._ctlLabel_812.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_812.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_812.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_812, CType(812, Short))
		Me._ctlLabel_812.Location = New System.Drawing.Point(7, 768)
		Me._ctlLabel_812.Name = "_ctlLabel_812"
		Me._ctlLabel_812.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_812.Size = New System.Drawing.Size(0, 11)
		Me._ctlLabel_812.TabIndex = 814
		Me._ctlLabel_813.AutoSize = True
		Me._ctlLabel_813.BackColor = System.Drawing.Color.White
		Me._ctlLabel_813.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_813.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_813.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_813, CType(813, Short))
		Me._ctlLabel_813.Location = New System.Drawing.Point(52, 768)
		Me._ctlLabel_813.Name = "_ctlLabel_813"
		Me._ctlLabel_813.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_813.Size = New System.Drawing.Size(0, 11)
		Me._ctlLabel_813.TabIndex = 815
		Me._ctlLabel_814.AutoSize = True
		Me._ctlLabel_814.BackColor = System.Drawing.Color.White
		Me._ctlLabel_814.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_814.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_814.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_814, CType(814, Short))
		Me._ctlLabel_814.Location = New System.Drawing.Point(69, 768)
		Me._ctlLabel_814.Name = "_ctlLabel_814"
		Me._ctlLabel_814.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_814.Size = New System.Drawing.Size(0, 11)
		Me._ctlLabel_814.TabIndex = 816
		Me._ctlLabel_815.AutoSize = True
		Me._ctlLabel_815.BackColor = System.Drawing.Color.White
		Me._ctlLabel_815.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_815.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_815.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_815, CType(815, Short))
		Me._ctlLabel_815.Location = New System.Drawing.Point(134, 768)
		Me._ctlLabel_815.Name = "_ctlLabel_815"
		Me._ctlLabel_815.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_815.Size = New System.Drawing.Size(0, 11)
		Me._ctlLabel_815.TabIndex = 817
		Me._ctlLabel_831.AutoSize = True
		Me._ctlLabel_831.BackColor = System.Drawing.Color.White
		Me._ctlLabel_831.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_831.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_831.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_831, CType(831, Short))
		Me._ctlLabel_831.Location = New System.Drawing.Point(7, 788)
		Me._ctlLabel_831.Name = "_ctlLabel_831"
		Me._ctlLabel_831.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_831.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_831.TabIndex = 818
		Me._ctlLabel_856.AutoSize = True
		Me._ctlLabel_856.BackColor = System.Drawing.Color.White
		Me._ctlLabel_856.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_856.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_856.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_856, CType(856, Short))
		Me._ctlLabel_856.Location = New System.Drawing.Point(7, 801)
		Me._ctlLabel_856.Name = "_ctlLabel_856"
		Me._ctlLabel_856.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_856.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_856.TabIndex = 819
		Me._ctlLabel_881.AutoSize = True
		Me._ctlLabel_881.BackColor = System.Drawing.Color.White
		Me._ctlLabel_881.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_881.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_881.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_881, CType(881, Short))
		Me._ctlLabel_881.Location = New System.Drawing.Point(7, 813)
		Me._ctlLabel_881.Name = "_ctlLabel_881"
		Me._ctlLabel_881.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_881.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_881.TabIndex = 820
		Me._ctlLabel_906.AutoSize = True
		Me._ctlLabel_906.BackColor = System.Drawing.Color.White
		Me._ctlLabel_906.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_906.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_906.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_906, CType(906, Short))
		Me._ctlLabel_906.Location = New System.Drawing.Point(7, 826)
		Me._ctlLabel_906.Name = "_ctlLabel_906"
		Me._ctlLabel_906.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_906.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_906.TabIndex = 821
		Me._ctlLabel_930.AutoSize = True
		Me._ctlLabel_930.BackColor = System.Drawing.Color.White
		Me._ctlLabel_930.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_930.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_930.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_930, CType(930, Short))
		Me._ctlLabel_930.Location = New System.Drawing.Point(31, 840)
		Me._ctlLabel_930.Name = "_ctlLabel_930"
		Me._ctlLabel_930.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_930.Size = New System.Drawing.Size(667, 16)
		Me._ctlLabel_930.TabIndex = 822
		Me._ctlLabel_930.Text = "Copy of the notice of information practices( privacy ) has been given to the appl" &
	"icant .( Not applicable in all states )"
		Me._ctlLabel_931.AutoSize = True
		Me._ctlLabel_931.BackColor = System.Drawing.Color.White
		Me._ctlLabel_931.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_931.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_931.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_931, CType(931, Short))
		Me._ctlLabel_931.Location = New System.Drawing.Point(67, 840)
		Me._ctlLabel_931.Name = "_ctlLabel_931"
		Me._ctlLabel_931.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_931.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_931.TabIndex = 823
		Me._ctlLabel_932.AutoSize = True
		Me._ctlLabel_932.BackColor = System.Drawing.Color.White
		Me._ctlLabel_932.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_932.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_932.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_932, CType(932, Short))
		Me._ctlLabel_932.Location = New System.Drawing.Point(84, 840)
		Me._ctlLabel_932.Name = "_ctlLabel_932"
		Me._ctlLabel_932.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_932.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_932.TabIndex = 824
		Me._ctlLabel_933.AutoSize = True
		Me._ctlLabel_933.BackColor = System.Drawing.Color.White
		Me._ctlLabel_933.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_933.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_933.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_933, CType(933, Short))
		Me._ctlLabel_933.Location = New System.Drawing.Point(108, 840)
		Me._ctlLabel_933.Name = "_ctlLabel_933"
		Me._ctlLabel_933.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_933.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_933.TabIndex = 825
		Me._ctlLabel_934.AutoSize = True
		Me._ctlLabel_934.BackColor = System.Drawing.Color.White
		Me._ctlLabel_934.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_934.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_934.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_934, CType(934, Short))
		Me._ctlLabel_934.Location = New System.Drawing.Point(150, 840)
		Me._ctlLabel_934.Name = "_ctlLabel_934"
		Me._ctlLabel_934.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_934.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_934.TabIndex = 826
		Me._ctlLabel_935.AutoSize = True
		Me._ctlLabel_935.BackColor = System.Drawing.Color.White
		Me._ctlLabel_935.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_935.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_935.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_935, CType(935, Short))
		Me._ctlLabel_935.Location = New System.Drawing.Point(167, 840)
		Me._ctlLabel_935.Name = "_ctlLabel_935"
		Me._ctlLabel_935.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_935.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_935.TabIndex = 827
		Me._ctlLabel_936.AutoSize = True
		Me._ctlLabel_936.BackColor = System.Drawing.Color.White
		Me._ctlLabel_936.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_936.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_936.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_936, CType(936, Short))
		Me._ctlLabel_936.Location = New System.Drawing.Point(242, 840)
		Me._ctlLabel_936.Name = "_ctlLabel_936"
		Me._ctlLabel_936.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_936.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_936.TabIndex = 828
		Me._ctlLabel_937.AutoSize = True
		Me._ctlLabel_937.BackColor = System.Drawing.Color.White
		Me._ctlLabel_937.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_937.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_937.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_937, CType(937, Short))
		Me._ctlLabel_937.Location = New System.Drawing.Point(301, 840)
		Me._ctlLabel_937.Name = "_ctlLabel_937"
		Me._ctlLabel_937.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_937.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_937.TabIndex = 829
		Me._ctlLabel_938.AutoSize = True
		Me._ctlLabel_938.BackColor = System.Drawing.Color.White
		Me._ctlLabel_938.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_938.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_938.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_938, CType(938, Short))
		Me._ctlLabel_938.Location = New System.Drawing.Point(306, 840)
		Me._ctlLabel_938.Name = "_ctlLabel_938"
		Me._ctlLabel_938.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_938.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_938.TabIndex = 830
		Me._ctlLabel_939.AutoSize = True
		Me._ctlLabel_939.BackColor = System.Drawing.Color.White
		Me._ctlLabel_939.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_939.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_939.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_939, CType(939, Short))
		Me._ctlLabel_939.Location = New System.Drawing.Point(350, 840)
		Me._ctlLabel_939.Name = "_ctlLabel_939"
		Me._ctlLabel_939.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_939.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_939.TabIndex = 831
		Me._ctlLabel_940.AutoSize = True
		Me._ctlLabel_940.BackColor = System.Drawing.Color.White
		Me._ctlLabel_940.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_940.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_940.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_940, CType(940, Short))
		Me._ctlLabel_940.Location = New System.Drawing.Point(359, 840)
		Me._ctlLabel_940.Name = "_ctlLabel_940"
		Me._ctlLabel_940.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_940.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_940.TabIndex = 832
		Me._ctlLabel_941.AutoSize = True
		Me._ctlLabel_941.BackColor = System.Drawing.Color.White
		Me._ctlLabel_941.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_941.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_941.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_941, CType(941, Short))
		Me._ctlLabel_941.Location = New System.Drawing.Point(385, 840)
		Me._ctlLabel_941.Name = "_ctlLabel_941"
		Me._ctlLabel_941.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_941.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_941.TabIndex = 833
		Me._ctlLabel_942.AutoSize = True
		Me._ctlLabel_942.BackColor = System.Drawing.Color.White
		Me._ctlLabel_942.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_942.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_942.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_942, CType(942, Short))
		Me._ctlLabel_942.Location = New System.Drawing.Point(419, 840)
		Me._ctlLabel_942.Name = "_ctlLabel_942"
		Me._ctlLabel_942.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_942.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_942.TabIndex = 834
		Me._ctlLabel_943.AutoSize = True
		Me._ctlLabel_943.BackColor = System.Drawing.Color.White
		Me._ctlLabel_943.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_943.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_943.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_943, CType(943, Short))
		Me._ctlLabel_943.Location = New System.Drawing.Point(457, 840)
		Me._ctlLabel_943.Name = "_ctlLabel_943"
		Me._ctlLabel_943.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_943.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_943.TabIndex = 835
		Me._ctlLabel_944.AutoSize = True
		Me._ctlLabel_944.BackColor = System.Drawing.Color.White
		Me._ctlLabel_944.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_944.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_944.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_944, CType(944, Short))
		Me._ctlLabel_944.Location = New System.Drawing.Point(474, 840)
		Me._ctlLabel_944.Name = "_ctlLabel_944"
		Me._ctlLabel_944.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_944.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_944.TabIndex = 836
		Me._ctlLabel_945.AutoSize = True
		Me._ctlLabel_945.BackColor = System.Drawing.Color.White
		Me._ctlLabel_945.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_945.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_945.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_945, CType(945, Short))
		Me._ctlLabel_945.Location = New System.Drawing.Point(498, 840)
		Me._ctlLabel_945.Name = "_ctlLabel_945"
		Me._ctlLabel_945.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_945.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_945.TabIndex = 837
		Me._ctlLabel_946.AutoSize = True
		Me._ctlLabel_946.BackColor = System.Drawing.Color.White
		Me._ctlLabel_946.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_946.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_946.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_946, CType(946, Short))
		Me._ctlLabel_946.Location = New System.Drawing.Point(553, 840)
		Me._ctlLabel_946.Name = "_ctlLabel_946"
		Me._ctlLabel_946.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_946.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_946.TabIndex = 838
		Me._ctlLabel_947.AutoSize = True
		Me._ctlLabel_947.BackColor = System.Drawing.Color.White
		Me._ctlLabel_947.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_947.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_947.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_947, CType(947, Short))
		Me._ctlLabel_947.Location = New System.Drawing.Point(562, 840)
		Me._ctlLabel_947.Name = "_ctlLabel_947"
		Me._ctlLabel_947.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_947.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_947.TabIndex = 839
		Me._ctlLabel_948.AutoSize = True
		Me._ctlLabel_948.BackColor = System.Drawing.Color.White
		Me._ctlLabel_948.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_948.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_948.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_948, CType(948, Short))
		Me._ctlLabel_948.Location = New System.Drawing.Point(566, 840)
		Me._ctlLabel_948.Name = "_ctlLabel_948"
		Me._ctlLabel_948.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_948.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_948.TabIndex = 840
		Me._ctlLabel_949.AutoSize = True
		Me._ctlLabel_949.BackColor = System.Drawing.Color.White
		Me._ctlLabel_949.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_949.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_949.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_949, CType(949, Short))
		Me._ctlLabel_949.Location = New System.Drawing.Point(593, 840)
		Me._ctlLabel_949.Name = "_ctlLabel_949"
		Me._ctlLabel_949.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_949.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_949.TabIndex = 841
		Me._ctlLabel_950.AutoSize = True
		Me._ctlLabel_950.BackColor = System.Drawing.Color.White
		Me._ctlLabel_950.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_950.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_950.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_950, CType(950, Short))
		Me._ctlLabel_950.Location = New System.Drawing.Point(658, 840)
		Me._ctlLabel_950.Name = "_ctlLabel_950"
		Me._ctlLabel_950.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_950.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_950.TabIndex = 842
		Me._ctlLabel_951.AutoSize = True
		Me._ctlLabel_951.BackColor = System.Drawing.Color.White
		Me._ctlLabel_951.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_951.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_951.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_951, CType(951, Short))
		Me._ctlLabel_951.Location = New System.Drawing.Point(674, 840)
		Me._ctlLabel_951.Name = "_ctlLabel_951"
		Me._ctlLabel_951.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_951.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_951.TabIndex = 843
		Me._ctlLabel_952.AutoSize = True
		Me._ctlLabel_952.BackColor = System.Drawing.Color.White
		Me._ctlLabel_952.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_952.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_952.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_952, CType(952, Short))
		Me._ctlLabel_952.Location = New System.Drawing.Point(692, 840)
		Me._ctlLabel_952.Name = "_ctlLabel_952"
		Me._ctlLabel_952.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_952.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_952.TabIndex = 844
		Me._ctlLabel_953.AutoSize = True
		Me._ctlLabel_953.BackColor = System.Drawing.Color.White
		Me._ctlLabel_953.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_953.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_953.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_953, CType(953, Short))
		Me._ctlLabel_953.Location = New System.Drawing.Point(729, 840)
		Me._ctlLabel_953.Name = "_ctlLabel_953"
		Me._ctlLabel_953.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_953.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_953.TabIndex = 845
		Me._ctlLabel_954.AutoSize = True
		Me._ctlLabel_954.BackColor = System.Drawing.Color.White
		Me._ctlLabel_954.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_954.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_954.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_954, CType(954, Short))
		Me._ctlLabel_954.Location = New System.Drawing.Point(7, 857)
		Me._ctlLabel_954.Name = "_ctlLabel_954"
		Me._ctlLabel_954.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_954.Size = New System.Drawing.Size(745, 13)
		Me._ctlLabel_954.TabIndex = 846
		Me._ctlLabel_954.Text = "Any person who knowingly and with intent to defraud any insurance company or othe" &
	"r person files an application for insurance containing any materially false"
		Me._ctlLabel_955.AutoSize = True
		Me._ctlLabel_955.BackColor = System.Drawing.Color.White
		Me._ctlLabel_955.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_955.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_955.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_955, CType(955, Short))
		Me._ctlLabel_955.Location = New System.Drawing.Point(28, 857)
		Me._ctlLabel_955.Name = "_ctlLabel_955"
		Me._ctlLabel_955.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_955.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_955.TabIndex = 847
		Me._ctlLabel_956.AutoSize = True
		Me._ctlLabel_956.BackColor = System.Drawing.Color.White
		Me._ctlLabel_956.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_956.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_956.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_956, CType(956, Short))
		Me._ctlLabel_956.Location = New System.Drawing.Point(61, 857)
		Me._ctlLabel_956.Name = "_ctlLabel_956"
		Me._ctlLabel_956.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_956.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_956.TabIndex = 848
		Me._ctlLabel_957.AutoSize = True
		Me._ctlLabel_957.BackColor = System.Drawing.Color.White
		Me._ctlLabel_957.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_957.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_957.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_957, CType(957, Short))
		Me._ctlLabel_957.Location = New System.Drawing.Point(83, 857)
		Me._ctlLabel_957.Name = "_ctlLabel_957"
		Me._ctlLabel_957.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_957.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_957.TabIndex = 849
		Me._ctlLabel_958.AutoSize = True
		Me._ctlLabel_958.BackColor = System.Drawing.Color.White
		Me._ctlLabel_958.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_958.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_958.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_958, CType(958, Short))
		Me._ctlLabel_958.Location = New System.Drawing.Point(132, 857)
		Me._ctlLabel_958.Name = "_ctlLabel_958"
		Me._ctlLabel_958.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_958.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_958.TabIndex = 850
		Me._ctlLabel_959.AutoSize = True
		Me._ctlLabel_959.BackColor = System.Drawing.Color.White
		Me._ctlLabel_959.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_959.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_959.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_959, CType(959, Short))
		Me._ctlLabel_959.Location = New System.Drawing.Point(151, 857)
		Me._ctlLabel_959.Name = "_ctlLabel_959"
		Me._ctlLabel_959.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_959.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_959.TabIndex = 851
		Me._ctlLabel_960.AutoSize = True
		Me._ctlLabel_960.BackColor = System.Drawing.Color.White
		Me._ctlLabel_960.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_960.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_960.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_960, CType(960, Short))
		Me._ctlLabel_960.Location = New System.Drawing.Point(174, 857)
		Me._ctlLabel_960.Name = "_ctlLabel_960"
		Me._ctlLabel_960.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_960.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_960.TabIndex = 852
		Me._ctlLabel_961.AutoSize = True
		Me._ctlLabel_961.BackColor = System.Drawing.Color.White
		Me._ctlLabel_961.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_961.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_961.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_961, CType(961, Short))
		Me._ctlLabel_961.Location = New System.Drawing.Point(202, 857)
		Me._ctlLabel_961.Name = "_ctlLabel_961"
		Me._ctlLabel_961.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_961.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_961.TabIndex = 853
		Me._ctlLabel_962.AutoSize = True
		Me._ctlLabel_962.BackColor = System.Drawing.Color.White
		Me._ctlLabel_962.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_962.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_962.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_962, CType(962, Short))
		Me._ctlLabel_962.Location = New System.Drawing.Point(214, 857)
		Me._ctlLabel_962.Name = "_ctlLabel_962"
		Me._ctlLabel_962.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_962.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_962.TabIndex = 854
		Me._ctlLabel_963.AutoSize = True
		Me._ctlLabel_963.BackColor = System.Drawing.Color.White
		Me._ctlLabel_963.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_963.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_963.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_963, CType(963, Short))
		Me._ctlLabel_963.Location = New System.Drawing.Point(251, 857)
		Me._ctlLabel_963.Name = "_ctlLabel_963"
		Me._ctlLabel_963.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_963.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_963.TabIndex = 855
		Me._ctlLabel_964.AutoSize = True
		Me._ctlLabel_964.BackColor = System.Drawing.Color.White
		Me._ctlLabel_964.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_964.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_964.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_964, CType(964, Short))
		Me._ctlLabel_964.Location = New System.Drawing.Point(270, 857)
		Me._ctlLabel_964.Name = "_ctlLabel_964"
		Me._ctlLabel_964.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_964.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_964.TabIndex = 856
		Me._ctlLabel_965.AutoSize = True
		Me._ctlLabel_965.BackColor = System.Drawing.Color.White
		Me._ctlLabel_965.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_965.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_965.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_965, CType(965, Short))
		Me._ctlLabel_965.Location = New System.Drawing.Point(316, 857)
		Me._ctlLabel_965.Name = "_ctlLabel_965"
		Me._ctlLabel_965.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_965.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_965.TabIndex = 857
		Me._ctlLabel_966.AutoSize = True
		Me._ctlLabel_966.BackColor = System.Drawing.Color.White
		Me._ctlLabel_966.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_966.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_966.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_966, CType(966, Short))
		Me._ctlLabel_966.Location = New System.Drawing.Point(359, 857)
		Me._ctlLabel_966.Name = "_ctlLabel_966"
		Me._ctlLabel_966.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_966.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_966.TabIndex = 858
		Me._ctlLabel_967.AutoSize = True
		Me._ctlLabel_967.BackColor = System.Drawing.Color.White
		Me._ctlLabel_967.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_967.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_967.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_967, CType(967, Short))
		Me._ctlLabel_967.Location = New System.Drawing.Point(371, 857)
		Me._ctlLabel_967.Name = "_ctlLabel_967"
		Me._ctlLabel_967.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_967.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_967.TabIndex = 859
		Me._ctlLabel_968.AutoSize = True
		Me._ctlLabel_968.BackColor = System.Drawing.Color.White
		Me._ctlLabel_968.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_968.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_968.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_968, CType(968, Short))
		Me._ctlLabel_968.Location = New System.Drawing.Point(397, 857)
		Me._ctlLabel_968.Name = "_ctlLabel_968"
		Me._ctlLabel_968.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_968.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_968.TabIndex = 860
		Me._ctlLabel_969.AutoSize = True
		Me._ctlLabel_969.BackColor = System.Drawing.Color.White
		Me._ctlLabel_969.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_969.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_969.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_969, CType(969, Short))
		Me._ctlLabel_969.Location = New System.Drawing.Point(430, 857)
		Me._ctlLabel_969.Name = "_ctlLabel_969"
		Me._ctlLabel_969.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_969.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_969.TabIndex = 861
		Me._ctlLabel_970.AutoSize = True
		Me._ctlLabel_970.BackColor = System.Drawing.Color.White
		Me._ctlLabel_970.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_970.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_970.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_970, CType(970, Short))
		Me._ctlLabel_970.Location = New System.Drawing.Point(452, 857)
		Me._ctlLabel_970.Name = "_ctlLabel_970"
		Me._ctlLabel_970.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_970.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_970.TabIndex = 862
		Me._ctlLabel_971.AutoSize = True
		Me._ctlLabel_971.BackColor = System.Drawing.Color.White
		Me._ctlLabel_971.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_971.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_971.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_971, CType(971, Short))
		Me._ctlLabel_971.Location = New System.Drawing.Point(465, 857)
		Me._ctlLabel_971.Name = "_ctlLabel_971"
		Me._ctlLabel_971.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_971.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_971.TabIndex = 863
		Me._ctlLabel_972.AutoSize = True
		Me._ctlLabel_972.BackColor = System.Drawing.Color.White
		Me._ctlLabel_972.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_972.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_972.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_972, CType(972, Short))
		Me._ctlLabel_972.Location = New System.Drawing.Point(516, 857)
		Me._ctlLabel_972.Name = "_ctlLabel_972"
		Me._ctlLabel_972.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_972.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_972.TabIndex = 864
		Me._ctlLabel_973.AutoSize = True
		Me._ctlLabel_973.BackColor = System.Drawing.Color.White
		Me._ctlLabel_973.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_973.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_973.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_973, CType(973, Short))
		Me._ctlLabel_973.Location = New System.Drawing.Point(532, 857)
		Me._ctlLabel_973.Name = "_ctlLabel_973"
		Me._ctlLabel_973.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_973.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_973.TabIndex = 865
		Me._ctlLabel_974.AutoSize = True
		Me._ctlLabel_974.BackColor = System.Drawing.Color.White
		Me._ctlLabel_974.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_974.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_974.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_974, CType(974, Short))
		Me._ctlLabel_974.Location = New System.Drawing.Point(577, 857)
		Me._ctlLabel_974.Name = "_ctlLabel_974"
		Me._ctlLabel_974.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_974.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_974.TabIndex = 866
		Me._ctlLabel_975.AutoSize = True
		Me._ctlLabel_975.BackColor = System.Drawing.Color.White
		Me._ctlLabel_975.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_975.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region 
End Class
