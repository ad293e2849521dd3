Partial Class frmHomeOwnerP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
		Me._ctlLabel_816.Name = "_ctlLabel_816"
		Me._ctlLabel_816.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_816.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_816.TabIndex = 755
		Me._ctlLabel_817.AutoSize = True
        Me._ctlLabel_817.BackColor = System.Drawing.Color.White
		Me._ctlLabel_817.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_817.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_817.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_817, CType(817, Short))
		Me._ctlLabel_817.Location = New System.Drawing.Point(67, 765)
		Me._ctlLabel_817.Name = "_ctlLabel_817"
		Me._ctlLabel_817.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_817.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_817.TabIndex = 756
        Me._ctlLabel_818.AutoSize = True
        Me._ctlLabel_818.BackColor = System.Drawing.Color.White
        Me._ctlLabel_818.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_818.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_818.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_818, CType(818, Short))
        Me._ctlLabel_818.Location = New System.Drawing.Point(132, 765)
        Me._ctlLabel_818.Name = "_ctlLabel_818"
        Me._ctlLabel_818.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_818.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_818.TabIndex = 757
        Me._ctlLabel_819.AutoSize = True
        Me._ctlLabel_819.BackColor = System.Drawing.Color.White
        Me._ctlLabel_819.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_819.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_819.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_819, CType(819, Short))
        Me._ctlLabel_819.Location = New System.Drawing.Point(209, 765)
        Me._ctlLabel_819.Name = "_ctlLabel_819"
        Me._ctlLabel_819.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_819.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_819.TabIndex = 758
        Me._ctlLabel_820.AutoSize = True
        Me._ctlLabel_820.BackColor = System.Drawing.Color.White
        Me._ctlLabel_820.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_820.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_820.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_820, CType(820, Short))
        Me._ctlLabel_820.Location = New System.Drawing.Point(293, 769)
        Me._ctlLabel_820.Name = "_ctlLabel_820"
        Me._ctlLabel_820.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_820.Size = New System.Drawing.Size(449, 14)
        Me._ctlLabel_820.TabIndex = 759
        Me._ctlLabel_820.Text = "Personal information about you, including information from a credit report,  may be collected "
		Me._ctlLabel_821.AutoSize = True
        Me._ctlLabel_821.BackColor = System.Drawing.Color.White
		Me._ctlLabel_821.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_821.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_821.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_821, CType(821, Short))
		Me._ctlLabel_821.Location = New System.Drawing.Point(338, 769)
		Me._ctlLabel_821.Name = "_ctlLabel_821"
		Me._ctlLabel_821.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_821.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_821.TabIndex = 760
		Me._ctlLabel_822.AutoSize = True
        Me._ctlLabel_822.BackColor = System.Drawing.Color.White
		Me._ctlLabel_822.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_822.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_822.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_822, CType(822, Short))
		Me._ctlLabel_822.Location = New System.Drawing.Point(398, 769)
		Me._ctlLabel_822.Name = "_ctlLabel_822"
		Me._ctlLabel_822.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_822.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_822.TabIndex = 761
		Me._ctlLabel_823.AutoSize = True
        Me._ctlLabel_823.BackColor = System.Drawing.Color.White
		Me._ctlLabel_823.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_823.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_823.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_823, CType(823, Short))
		Me._ctlLabel_823.Location = New System.Drawing.Point(429, 769)
		Me._ctlLabel_823.Name = "_ctlLabel_823"
		Me._ctlLabel_823.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_823.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_823.TabIndex = 762
		Me._ctlLabel_824.AutoSize = True
        Me._ctlLabel_824.BackColor = System.Drawing.Color.White
		Me._ctlLabel_824.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_824.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_824.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_824, CType(824, Short))
		Me._ctlLabel_824.Location = New System.Drawing.Point(447, 769)
		Me._ctlLabel_824.Name = "_ctlLabel_824"
		Me._ctlLabel_824.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_824.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_824.TabIndex = 763
		Me._ctlLabel_825.AutoSize = True
        Me._ctlLabel_825.BackColor = System.Drawing.Color.White
		Me._ctlLabel_825.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_825.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_825.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_825, CType(825, Short))
		Me._ctlLabel_825.Location = New System.Drawing.Point(454, 769)
		Me._ctlLabel_825.Name = "_ctlLabel_825"
		Me._ctlLabel_825.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_825.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_825.TabIndex = 764
		Me._ctlLabel_826.AutoSize = True
        Me._ctlLabel_826.BackColor = System.Drawing.Color.White
		Me._ctlLabel_826.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_826.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_826.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_826, CType(826, Short))
		Me._ctlLabel_826.Location = New System.Drawing.Point(501, 769)
		Me._ctlLabel_826.Name = "_ctlLabel_826"
		Me._ctlLabel_826.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_826.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_826.TabIndex = 765
		Me._ctlLabel_827.AutoSize = True
        Me._ctlLabel_827.BackColor = System.Drawing.Color.White
		Me._ctlLabel_827.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_827.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_827.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_827, CType(827, Short))
		Me._ctlLabel_827.Location = New System.Drawing.Point(561, 769)
		Me._ctlLabel_827.Name = "_ctlLabel_827"
		Me._ctlLabel_827.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_827.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_827.TabIndex = 766
		Me._ctlLabel_828.AutoSize = True
        Me._ctlLabel_828.BackColor = System.Drawing.Color.White
		Me._ctlLabel_828.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_828.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_828.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_828, CType(828, Short))
		Me._ctlLabel_828.Location = New System.Drawing.Point(587, 769)
		Me._ctlLabel_828.Name = "_ctlLabel_828"
		Me._ctlLabel_828.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_828.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_828.TabIndex = 767
		Me._ctlLabel_829.AutoSize = True
        Me._ctlLabel_829.BackColor = System.Drawing.Color.White
		Me._ctlLabel_829.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_829.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_829.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_829, CType(829, Short))
		Me._ctlLabel_829.Location = New System.Drawing.Point(597, 769)
		Me._ctlLabel_829.Name = "_ctlLabel_829"
		Me._ctlLabel_829.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_829.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_829.TabIndex = 768
		Me._ctlLabel_830.AutoSize = True
        Me._ctlLabel_830.BackColor = System.Drawing.Color.White
		Me._ctlLabel_830.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_830.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_830.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_830, CType(830, Short))
		Me._ctlLabel_830.Location = New System.Drawing.Point(628, 769)
		Me._ctlLabel_830.Name = "_ctlLabel_830"
		Me._ctlLabel_830.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_830.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_830.TabIndex = 769
		Me._ctlLabel_831.AutoSize = True
        Me._ctlLabel_831.BackColor = System.Drawing.Color.White
		Me._ctlLabel_831.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_831.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_831.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_831, CType(831, Short))
		Me._ctlLabel_831.Location = New System.Drawing.Point(658, 769)
		Me._ctlLabel_831.Name = "_ctlLabel_831"
		Me._ctlLabel_831.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_831.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_831.TabIndex = 770
		Me._ctlLabel_832.AutoSize = True
        Me._ctlLabel_832.BackColor = System.Drawing.Color.White
		Me._ctlLabel_832.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_832.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_832.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_832, CType(832, Short))
		Me._ctlLabel_832.Location = New System.Drawing.Point(665, 769)
		Me._ctlLabel_832.Name = "_ctlLabel_832"
		Me._ctlLabel_832.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_832.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_832.TabIndex = 771
		Me._ctlLabel_833.AutoSize = True
        Me._ctlLabel_833.BackColor = System.Drawing.Color.White
		Me._ctlLabel_833.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_833.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_833.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_833, CType(833, Short))
		Me._ctlLabel_833.Location = New System.Drawing.Point(689, 769)
		Me._ctlLabel_833.Name = "_ctlLabel_833"
		Me._ctlLabel_833.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_833.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_833.TabIndex = 772
		Me._ctlLabel_834.AutoSize = True
        Me._ctlLabel_834.BackColor = System.Drawing.Color.White
		Me._ctlLabel_834.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_834.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_834.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_834, CType(834, Short))
		Me._ctlLabel_834.Location = New System.Drawing.Point(704, 769)
		Me._ctlLabel_834.Name = "_ctlLabel_834"
		Me._ctlLabel_834.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_834.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_834.TabIndex = 773
		Me._ctlLabel_835.AutoSize = True
        Me._ctlLabel_835.BackColor = System.Drawing.Color.White
		Me._ctlLabel_835.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_835.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_835.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_835, CType(835, Short))
		Me._ctlLabel_835.Location = New System.Drawing.Point(5, 781)
		Me._ctlLabel_835.Name = "_ctlLabel_835"
		Me._ctlLabel_835.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_835.Size = New System.Drawing.Size(724, 14)
		Me._ctlLabel_835.TabIndex = 774
		Me._ctlLabel_835.Text = "from persons other than you, in connection with this application for insurance, an" & _
			"d subsquent renewals. Such information as well as other personal "
		Me._ctlLabel_836.AutoSize = True
        Me._ctlLabel_836.BackColor = System.Drawing.Color.White
		Me._ctlLabel_836.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_836.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_836.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_836, CType(836, Short))
		Me._ctlLabel_836.Location = New System.Drawing.Point(31, 781)
		Me._ctlLabel_836.Name = "_ctlLabel_836"
		Me._ctlLabel_836.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_836.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_836.TabIndex = 775
		Me._ctlLabel_837.AutoSize = True
        Me._ctlLabel_837.BackColor = System.Drawing.Color.White
		Me._ctlLabel_837.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_837.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_837.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_837, CType(837, Short))
		Me._ctlLabel_837.Location = New System.Drawing.Point(74, 781)
		Me._ctlLabel_837.Name = "_ctlLabel_837"
		Me._ctlLabel_837.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_837.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_837.TabIndex = 776
		Me._ctlLabel_838.AutoSize = True
        Me._ctlLabel_838.BackColor = System.Drawing.Color.White
		Me._ctlLabel_838.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_838.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_838.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_838, CType(838, Short))
		Me._ctlLabel_838.Location = New System.Drawing.Point(103, 781)
		Me._ctlLabel_838.Name = "_ctlLabel_838"
		Me._ctlLabel_838.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_838.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_838.TabIndex = 777
		Me._ctlLabel_839.AutoSize = True
        Me._ctlLabel_839.BackColor = System.Drawing.Color.White
		Me._ctlLabel_839.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_839.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_839.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_839, CType(839, Short))
		Me._ctlLabel_839.Location = New System.Drawing.Point(128, 781)
		Me._ctlLabel_839.Name = "_ctlLabel_839"
		Me._ctlLabel_839.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_839.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_839.TabIndex = 778
		Me._ctlLabel_840.AutoSize = True
        Me._ctlLabel_840.BackColor = System.Drawing.Color.White
		Me._ctlLabel_840.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_840.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_840.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_840, CType(840, Short))
		Me._ctlLabel_840.Location = New System.Drawing.Point(146, 781)
		Me._ctlLabel_840.Name = "_ctlLabel_840"
		Me._ctlLabel_840.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_840.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_840.TabIndex = 779
		Me._ctlLabel_841.AutoSize = True
        Me._ctlLabel_841.BackColor = System.Drawing.Color.White
		Me._ctlLabel_841.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_841.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_841.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_841, CType(841, Short))
		Me._ctlLabel_841.Location = New System.Drawing.Point(153, 781)
		Me._ctlLabel_841.Name = "_ctlLabel_841"
		Me._ctlLabel_841.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_841.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_841.TabIndex = 780
		Me._ctlLabel_842.AutoSize = True
        Me._ctlLabel_842.BackColor = System.Drawing.Color.White
		Me._ctlLabel_842.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_842.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_842.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_842, CType(842, Short))
		Me._ctlLabel_842.Location = New System.Drawing.Point(165, 781)
		Me._ctlLabel_842.Name = "_ctlLabel_842"
		Me._ctlLabel_842.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_842.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_842.TabIndex = 781
		Me._ctlLabel_843.AutoSize = True
        Me._ctlLabel_843.BackColor = System.Drawing.Color.White
		Me._ctlLabel_843.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_843.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_843.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_843, CType(843, Short))
		Me._ctlLabel_843.Location = New System.Drawing.Point(223, 781)
		Me._ctlLabel_843.Name = "_ctlLabel_843"
		Me._ctlLabel_843.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_843.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_843.TabIndex = 782
		Me._ctlLabel_844.AutoSize = True
        Me._ctlLabel_844.BackColor = System.Drawing.Color.White
		Me._ctlLabel_844.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_844.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_844.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_844, CType(844, Short))
		Me._ctlLabel_844.Location = New System.Drawing.Point(248, 781)
		Me._ctlLabel_844.Name = "_ctlLabel_844"
		Me._ctlLabel_844.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_844.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_844.TabIndex = 783
		Me._ctlLabel_845.AutoSize = True
        Me._ctlLabel_845.BackColor = System.Drawing.Color.White
		Me._ctlLabel_845.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_845.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_845.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_845, CType(845, Short))
		Me._ctlLabel_845.Location = New System.Drawing.Point(269, 781)
		Me._ctlLabel_845.Name = "_ctlLabel_845"
		Me._ctlLabel_845.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_845.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_845.TabIndex = 784
		Me._ctlLabel_846.AutoSize = True
        Me._ctlLabel_846.BackColor = System.Drawing.Color.White
		Me._ctlLabel_846.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_846.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_846.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_846, CType(846, Short))
		Me._ctlLabel_846.Location = New System.Drawing.Point(326, 781)
		Me._ctlLabel_846.Name = "_ctlLabel_846"
		Me._ctlLabel_846.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_846.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_846.TabIndex = 785
		Me._ctlLabel_847.AutoSize = True
        Me._ctlLabel_847.BackColor = System.Drawing.Color.White
		Me._ctlLabel_847.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_847.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_847.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_847, CType(847, Short))
		Me._ctlLabel_847.Location = New System.Drawing.Point(343, 781)
		Me._ctlLabel_847.Name = "_ctlLabel_847"
		Me._ctlLabel_847.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_847.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_847.TabIndex = 786
		Me._ctlLabel_848.AutoSize = True
        Me._ctlLabel_848.BackColor = System.Drawing.Color.White
		Me._ctlLabel_848.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_848.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_848.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_848, CType(848, Short))
		Me._ctlLabel_848.Location = New System.Drawing.Point(391, 781)
		Me._ctlLabel_848.Name = "_ctlLabel_848"
		Me._ctlLabel_848.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_848.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_848.TabIndex = 787
		Me._ctlLabel_849.AutoSize = True
        Me._ctlLabel_849.BackColor = System.Drawing.Color.White
		Me._ctlLabel_849.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_849.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_849.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_849, CType(849, Short))
		Me._ctlLabel_849.Location = New System.Drawing.Point(398, 781)
		Me._ctlLabel_849.Name = "_ctlLabel_849"
		Me._ctlLabel_849.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_849.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_849.TabIndex = 788
		Me._ctlLabel_850.AutoSize = True
        Me._ctlLabel_850.BackColor = System.Drawing.Color.White
		Me._ctlLabel_850.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_850.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_850.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_850, CType(850, Short))
		Me._ctlLabel_850.Location = New System.Drawing.Point(419, 781)
		Me._ctlLabel_850.Name = "_ctlLabel_850"
		Me._ctlLabel_850.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_850.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_850.TabIndex = 789
		Me._ctlLabel_851.AutoSize = True
        Me._ctlLabel_851.BackColor = System.Drawing.Color.White
		Me._ctlLabel_851.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_851.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_851.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_851, CType(851, Short))
		Me._ctlLabel_851.Location = New System.Drawing.Point(479, 781)
		Me._ctlLabel_851.Name = "_ctlLabel_851"
		Me._ctlLabel_851.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_851.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_851.TabIndex = 790
		Me._ctlLabel_852.AutoSize = True
        Me._ctlLabel_852.BackColor = System.Drawing.Color.White
		Me._ctlLabel_852.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_852.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_852.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_852, CType(852, Short))
		Me._ctlLabel_852.Location = New System.Drawing.Point(524, 781)
		Me._ctlLabel_852.Name = "_ctlLabel_852"
		Me._ctlLabel_852.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_852.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_852.TabIndex = 791
		Me._ctlLabel_853.AutoSize = True
        Me._ctlLabel_853.BackColor = System.Drawing.Color.White
		Me._ctlLabel_853.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_853.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_853.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_853, CType(853, Short))
		Me._ctlLabel_853.Location = New System.Drawing.Point(531, 781)
		Me._ctlLabel_853.Name = "_ctlLabel_853"
		Me._ctlLabel_853.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_853.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_853.TabIndex = 792
		Me._ctlLabel_854.AutoSize = True
        Me._ctlLabel_854.BackColor = System.Drawing.Color.White
		Me._ctlLabel_854.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_854.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_854.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_854, CType(854, Short))
		Me._ctlLabel_854.Location = New System.Drawing.Point(559, 781)
		Me._ctlLabel_854.Name = "_ctlLabel_854"
		Me._ctlLabel_854.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_854.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_854.TabIndex = 793
		Me._ctlLabel_855.AutoSize = True
        Me._ctlLabel_855.BackColor = System.Drawing.Color.White
		Me._ctlLabel_855.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_855.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_855.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_855, CType(855, Short))
		Me._ctlLabel_855.Location = New System.Drawing.Point(618, 781)
		Me._ctlLabel_855.Name = "_ctlLabel_855"
		Me._ctlLabel_855.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_855.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_855.TabIndex = 794
		Me._ctlLabel_856.AutoSize = True
        Me._ctlLabel_856.BackColor = System.Drawing.Color.White
		Me._ctlLabel_856.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_856.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_856.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_856, CType(856, Short))
		Me._ctlLabel_856.Location = New System.Drawing.Point(633, 781)
		Me._ctlLabel_856.Name = "_ctlLabel_856"
		Me._ctlLabel_856.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_856.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_856.TabIndex = 795
		Me._ctlLabel_857.AutoSize = True
        Me._ctlLabel_857.BackColor = System.Drawing.Color.White
		Me._ctlLabel_857.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_857.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_857.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_857, CType(857, Short))
		Me._ctlLabel_857.Location = New System.Drawing.Point(657, 781)
		Me._ctlLabel_857.Name = "_ctlLabel_857"
		Me._ctlLabel_857.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_857.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_857.TabIndex = 796
		Me._ctlLabel_858.AutoSize = True
        Me._ctlLabel_858.BackColor = System.Drawing.Color.White
		Me._ctlLabel_858.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_858.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_858.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_858, CType(858, Short))
		Me._ctlLabel_858.Location = New System.Drawing.Point(672, 781)
		Me._ctlLabel_858.Name = "_ctlLabel_858"
		Me._ctlLabel_858.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_858.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_858.TabIndex = 797
		Me._ctlLabel_859.AutoSize = True
        Me._ctlLabel_859.BackColor = System.Drawing.Color.White
		Me._ctlLabel_859.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_859.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_859.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_859, CType(859, Short))
		Me._ctlLabel_859.Location = New System.Drawing.Point(701, 781)
		Me._ctlLabel_859.Name = "_ctlLabel_859"
		Me._ctlLabel_859.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_859.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_859.TabIndex = 798
		Me._ctlLabel_860.AutoSize = True
        Me._ctlLabel_860.BackColor = System.Drawing.Color.White
		Me._ctlLabel_860.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_860.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_860.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_860, CType(860, Short))
		Me._ctlLabel_860.Location = New System.Drawing.Point(5, 794)
		Me._ctlLabel_860.Name = "_ctlLabel_860"
		Me._ctlLabel_860.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_860.Size = New System.Drawing.Size(723, 14)
		Me._ctlLabel_860.TabIndex = 799
		Me._ctlLabel_860.Text = "and privileged information collected by us or our agents may in certain circumstan" & _
			"ces be disclosed to third parties. You have the right to review your"
		Me._ctlLabel_861.AutoSize = True
        Me._ctlLabel_861.BackColor = System.Drawing.Color.White
		Me._ctlLabel_861.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_861.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_861.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_861, CType(861, Short))
		Me._ctlLabel_861.Location = New System.Drawing.Point(26, 794)
		Me._ctlLabel_861.Name = "_ctlLabel_861"
		Me._ctlLabel_861.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_861.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_861.TabIndex = 800
		Me._ctlLabel_862.AutoSize = True
        Me._ctlLabel_862.BackColor = System.Drawing.Color.White
		Me._ctlLabel_862.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_862.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_862.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_862, CType(862, Short))
		Me._ctlLabel_862.Location = New System.Drawing.Point(77, 794)
		Me._ctlLabel_862.Name = "_ctlLabel_862"
		Me._ctlLabel_862.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_862.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_862.TabIndex = 801
		Me._ctlLabel_863.AutoSize = True
        Me._ctlLabel_863.BackColor = System.Drawing.Color.White
		Me._ctlLabel_863.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_863.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_863.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_863, CType(863, Short))
		Me._ctlLabel_863.Location = New System.Drawing.Point(136, 794)
		Me._ctlLabel_863.Name = "_ctlLabel_863"
		Me._ctlLabel_863.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_863.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_863.TabIndex = 802
		Me._ctlLabel_864.AutoSize = True
        Me._ctlLabel_864.BackColor = System.Drawing.Color.White
		Me._ctlLabel_864.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_864.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_864.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_864, CType(864, Short))
		Me._ctlLabel_864.Location = New System.Drawing.Point(184, 794)
		Me._ctlLabel_864.Name = "_ctlLabel_864"
		Me._ctlLabel_864.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_864.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_864.TabIndex = 803
		Me._ctlLabel_865.AutoSize = True
        Me._ctlLabel_865.BackColor = System.Drawing.Color.White
		Me._ctlLabel_865.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_865.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_865.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_865, CType(865, Short))
		Me._ctlLabel_865.Location = New System.Drawing.Point(199, 794)
		Me._ctlLabel_865.Name = "_ctlLabel_865"
		Me._ctlLabel_865.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_865.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_865.TabIndex = 804
		Me._ctlLabel_866.AutoSize = True
        Me._ctlLabel_866.BackColor = System.Drawing.Color.White
		Me._ctlLabel_866.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_866.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_866.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_866, CType(866, Short))
		Me._ctlLabel_866.Location = New System.Drawing.Point(214, 794)
		Me._ctlLabel_866.Name = "_ctlLabel_866"
		Me._ctlLabel_866.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_866.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_866.TabIndex = 805
		Me._ctlLabel_867.AutoSize = True
        Me._ctlLabel_867.BackColor = System.Drawing.Color.White
		Me._ctlLabel_867.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_867.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_867.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_867, CType(867, Short))
		Me._ctlLabel_867.Location = New System.Drawing.Point(228, 794)
		Me._ctlLabel_867.Name = "_ctlLabel_867"
		Me._ctlLabel_867.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_867.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_867.TabIndex = 806
		Me._ctlLabel_868.AutoSize = True
        Me._ctlLabel_868.BackColor = System.Drawing.Color.White
		Me._ctlLabel_868.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_868.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_868.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_868, CType(868, Short))
		Me._ctlLabel_868.Location = New System.Drawing.Point(247, 794)
		Me._ctlLabel_868.Name = "_ctlLabel_868"
		Me._ctlLabel_868.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_868.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_868.TabIndex = 807
		Me._ctlLabel_869.AutoSize = True
        Me._ctlLabel_869.BackColor = System.Drawing.Color.White
		Me._ctlLabel_869.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_869.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_869.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_869, CType(869, Short))
		Me._ctlLabel_869.Location = New System.Drawing.Point(284, 794)
		Me._ctlLabel_869.Name = "_ctlLabel_869"
		Me._ctlLabel_869.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_869.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_869.TabIndex = 808
		Me._ctlLabel_870.AutoSize = True
        Me._ctlLabel_870.BackColor = System.Drawing.Color.White
		Me._ctlLabel_870.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_870.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_870.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_870, CType(870, Short))
		Me._ctlLabel_870.Location = New System.Drawing.Point(308, 794)
		Me._ctlLabel_870.Name = "_ctlLabel_870"
		Me._ctlLabel_870.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_870.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_870.TabIndex = 809
		Me._ctlLabel_871.AutoSize = True
        Me._ctlLabel_871.BackColor = System.Drawing.Color.White
		Me._ctlLabel_871.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_871.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_871.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_871, CType(871, Short))
		Me._ctlLabel_871.Location = New System.Drawing.Point(320, 794)
		Me._ctlLabel_871.Name = "_ctlLabel_871"
		Me._ctlLabel_871.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_871.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_871.TabIndex = 810
		Me._ctlLabel_872.AutoSize = True
        Me._ctlLabel_872.BackColor = System.Drawing.Color.White
		Me._ctlLabel_872.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_872.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_872.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_872, CType(872, Short))
		Me._ctlLabel_872.Location = New System.Drawing.Point(357, 794)
		Me._ctlLabel_872.Name = "_ctlLabel_872"
		Me._ctlLabel_872.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_872.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_872.TabIndex = 811
		Me._ctlLabel_873.AutoSize = True
        Me._ctlLabel_873.BackColor = System.Drawing.Color.White
		Me._ctlLabel_873.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_873.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_873.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_873, CType(873, Short))
		Me._ctlLabel_873.Location = New System.Drawing.Point(432, 794)
		Me._ctlLabel_873.Name = "_ctlLabel_873"
		Me._ctlLabel_873.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_873.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_873.TabIndex = 812
		Me._ctlLabel_874.AutoSize = True
        Me._ctlLabel_874.BackColor = System.Drawing.Color.White
		Me._ctlLabel_874.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_874.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_874.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_874, CType(874, Short))
		Me._ctlLabel_874.Location = New System.Drawing.Point(448, 794)
		Me._ctlLabel_874.Name = "_ctlLabel_874"
		Me._ctlLabel_874.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_874.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_874.TabIndex = 813
		Me._ctlLabel_875.AutoSize = True
        Me._ctlLabel_875.BackColor = System.Drawing.Color.White
		Me._ctlLabel_875.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_875.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_875.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_875, CType(875, Short))
		Me._ctlLabel_875.Location = New System.Drawing.Point(497, 794)
		Me._ctlLabel_875.Name = "_ctlLabel_875"
		Me._ctlLabel_875.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_875.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_875.TabIndex = 814
		Me._ctlLabel_876.AutoSize = True
        Me._ctlLabel_876.BackColor = System.Drawing.Color.White
		Me._ctlLabel_876.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_876.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_876.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_876, CType(876, Short))
		Me._ctlLabel_876.Location = New System.Drawing.Point(510, 794)
		Me._ctlLabel_876.Name = "_ctlLabel_876"
		Me._ctlLabel_876.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_876.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_876.TabIndex = 815
		Me._ctlLabel_877.AutoSize = True
        Me._ctlLabel_877.BackColor = System.Drawing.Color.White
		Me._ctlLabel_877.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_877.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_877.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_877, CType(877, Short))
		Me._ctlLabel_877.Location = New System.Drawing.Point(536, 794)
		Me._ctlLabel_877.Name = "_ctlLabel_877"
		Me._ctlLabel_877.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_877.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_877.TabIndex = 816
		Me._ctlLabel_878.AutoSize = True
        Me._ctlLabel_878.BackColor = System.Drawing.Color.White
		Me._ctlLabel_878.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_878.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_878.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_878, CType(878, Short))
		Me._ctlLabel_878.Location = New System.Drawing.Point(570, 794)
		Me._ctlLabel_878.Name = "_ctlLabel_878"
		Me._ctlLabel_878.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_878.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_878.TabIndex = 817
		Me._ctlLabel_879.AutoSize = True
        Me._ctlLabel_879.BackColor = System.Drawing.Color.White
		Me._ctlLabel_879.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_879.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_879.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_879, CType(879, Short))
		Me._ctlLabel_879.Location = New System.Drawing.Point(577, 794)
		Me._ctlLabel_879.Name = "_ctlLabel_879"
		Me._ctlLabel_879.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_879.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_879.TabIndex = 818
		Me._ctlLabel_880.AutoSize = True
        Me._ctlLabel_880.BackColor = System.Drawing.Color.White
		Me._ctlLabel_880.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_880.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_880.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_880, CType(880, Short))
		Me._ctlLabel_880.Location = New System.Drawing.Point(600, 794)
		Me._ctlLabel_880.Name = "_ctlLabel_880"
		Me._ctlLabel_880.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_880.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_880.TabIndex = 819
		Me._ctlLabel_881.AutoSize = True
        Me._ctlLabel_881.BackColor = System.Drawing.Color.White
		Me._ctlLabel_881.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_881.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_881.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_881, CType(881, Short))
		Me._ctlLabel_881.Location = New System.Drawing.Point(627, 794)
		Me._ctlLabel_881.Name = "_ctlLabel_881"
		Me._ctlLabel_881.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_881.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_881.TabIndex = 820
		Me._ctlLabel_882.AutoSize = True
        Me._ctlLabel_882.BackColor = System.Drawing.Color.White
		Me._ctlLabel_882.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_882.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_882.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_882, CType(882, Short))
		Me._ctlLabel_882.Location = New System.Drawing.Point(646, 794)
		Me._ctlLabel_882.Name = "_ctlLabel_882"
		Me._ctlLabel_882.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_882.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_882.TabIndex = 821
		Me._ctlLabel_883.AutoSize = True
        Me._ctlLabel_883.BackColor = System.Drawing.Color.White
		Me._ctlLabel_883.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_883.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_883.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_883, CType(883, Short))
		Me._ctlLabel_883.Location = New System.Drawing.Point(672, 794)
		Me._ctlLabel_883.Name = "_ctlLabel_883"
		Me._ctlLabel_883.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_883.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_883.TabIndex = 822
		Me._ctlLabel_884.AutoSize = True
        Me._ctlLabel_884.BackColor = System.Drawing.Color.White
		Me._ctlLabel_884.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_884.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_884.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_884, CType(884, Short))
		Me._ctlLabel_884.Location = New System.Drawing.Point(685, 794)
		Me._ctlLabel_884.Name = "_ctlLabel_884"
		Me._ctlLabel_884.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_884.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_884.TabIndex = 823
		Me._ctlLabel_885.AutoSize = True
        Me._ctlLabel_885.BackColor = System.Drawing.Color.White
		Me._ctlLabel_885.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_885.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_885.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_885, CType(885, Short))
		Me._ctlLabel_885.Location = New System.Drawing.Point(722, 794)
		Me._ctlLabel_885.Name = "_ctlLabel_885"
		Me._ctlLabel_885.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_885.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_885.TabIndex = 824
		Me._ctlLabel_886.AutoSize = True
        Me._ctlLabel_886.BackColor = System.Drawing.Color.White
		Me._ctlLabel_886.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_886.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_886.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_886, CType(886, Short))
		Me._ctlLabel_886.Location = New System.Drawing.Point(5, 806)
		Me._ctlLabel_886.Name = "_ctlLabel_886"
		Me._ctlLabel_886.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_886.Size = New System.Drawing.Size(736, 14)
		Me._ctlLabel_886.TabIndex = 825
		Me._ctlLabel_886.Text = "personal information in our files and can request correction of any inaccuracies." & _
			" A more detailed description of your rights and our practices regarding "
		Me._ctlLabel_887.AutoSize = True
        Me._ctlLabel_887.BackColor = System.Drawing.Color.White
		Me._ctlLabel_887.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_887.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_887.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_887, CType(887, Short))
		Me._ctlLabel_887.Location = New System.Drawing.Point(50, 806)
		Me._ctlLabel_887.Name = "_ctlLabel_887"
		Me._ctlLabel_887.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_887.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_887.TabIndex = 826
		Me._ctlLabel_888.AutoSize = True
        Me._ctlLabel_888.BackColor = System.Drawing.Color.White
		Me._ctlLabel_888.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_888.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_888.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_888, CType(888, Short))
		Me._ctlLabel_888.Location = New System.Drawing.Point(109, 806)
		Me._ctlLabel_888.Name = "_ctlLabel_888"
		Me._ctlLabel_888.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_888.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_888.TabIndex = 827
		Me._ctlLabel_889.AutoSize = True
        Me._ctlLabel_889.BackColor = System.Drawing.Color.White
		Me._ctlLabel_889.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_889.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_889.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_889, CType(889, Short))
		Me._ctlLabel_889.Location = New System.Drawing.Point(122, 806)
		Me._ctlLabel_889.Name = "_ctlLabel_889"
		Me._ctlLabel_889.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_889.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_889.TabIndex = 828
		Me._ctlLabel_890.AutoSize = True
        Me._ctlLabel_890.BackColor = System.Drawing.Color.White
		Me._ctlLabel_890.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_890.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_890.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_890, CType(890, Short))
		Me._ctlLabel_890.Location = New System.Drawing.Point(141, 806)
		Me._ctlLabel_890.Name = "_ctlLabel_890"
		Me._ctlLabel_890.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_890.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_890.TabIndex = 829
		Me._ctlLabel_891.AutoSize = True
        Me._ctlLabel_891.BackColor = System.Drawing.Color.White
		Me._ctlLabel_891.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region 
End Class
