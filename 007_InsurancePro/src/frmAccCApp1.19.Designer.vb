Partial Class frmAccCApp1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart4()
		Me._Check_55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_55.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_55, CType(55, Short))
		Me._Check_55.Location = New System.Drawing.Point(730, 746)
		Me._Check_55.Name = "_Check_55"
		Me._Check_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_55.Size = New System.Drawing.Size(13, 13)
		Me._Check_55.TabIndex = 809
		Me._Check_55.UseVisualStyleBackColor = False
		Me._Check_56.BackColor = System.Drawing.Color.White
		Me._Check_56.Checked = True
		Me._Check_56.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_56.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_56, CType(56, Short))
		Me._Check_56.Location = New System.Drawing.Point(752, 746)
		Me._Check_56.Name = "_Check_56"
		Me._Check_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_56.Size = New System.Drawing.Size(13, 13)
		Me._Check_56.TabIndex = 810
		Me._Check_56.UseVisualStyleBackColor = False
		Me._Check_57.BackColor = System.Drawing.Color.White
		Me._Check_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_57.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_57, CType(57, Short))
		Me._Check_57.Location = New System.Drawing.Point(356, 762)
		Me._Check_57.Name = "_Check_57"
		Me._Check_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_57.Size = New System.Drawing.Size(13, 13)
		Me._Check_57.TabIndex = 811
		Me._Check_57.UseVisualStyleBackColor = False
		Me._Check_58.BackColor = System.Drawing.Color.White
		Me._Check_58.Checked = True
		Me._Check_58.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_58.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_58, CType(58, Short))
		Me._Check_58.Location = New System.Drawing.Point(375, 762)
		Me._Check_58.Name = "_Check_58"
		Me._Check_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_58.Size = New System.Drawing.Size(13, 13)
		Me._Check_58.TabIndex = 812
		Me._Check_58.UseVisualStyleBackColor = False
		Me._Check_59.BackColor = System.Drawing.Color.White
		Me._Check_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_59.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_59, CType(59, Short))
		Me._Check_59.Location = New System.Drawing.Point(356, 777)
		Me._Check_59.Name = "_Check_59"
		Me._Check_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_59.Size = New System.Drawing.Size(13, 13)
		Me._Check_59.TabIndex = 813
		Me._Check_59.UseVisualStyleBackColor = False
		Me._Check_60.BackColor = System.Drawing.Color.White
		Me._Check_60.Checked = True
		Me._Check_60.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_60.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_60.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_60, CType(60, Short))
		Me._Check_60.Location = New System.Drawing.Point(375, 777)
		Me._Check_60.Name = "_Check_60"
		Me._Check_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_60.Size = New System.Drawing.Size(13, 13)
		Me._Check_60.TabIndex = 814
		Me._Check_60.UseVisualStyleBackColor = False
		Me._Check_61.BackColor = System.Drawing.Color.White
		Me._Check_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_61.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_61, CType(61, Short))
		Me._Check_61.Location = New System.Drawing.Point(730, 777)
		Me._Check_61.Name = "_Check_61"
		Me._Check_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_61.Size = New System.Drawing.Size(13, 13)
		Me._Check_61.TabIndex = 815
		Me._Check_61.UseVisualStyleBackColor = False
		Me._Check_62.BackColor = System.Drawing.Color.White
		Me._Check_62.Checked = True
		Me._Check_62.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_62.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_62.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_62, CType(62, Short))
		Me._Check_62.Location = New System.Drawing.Point(752, 777)
		Me._Check_62.Name = "_Check_62"
		Me._Check_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_62.Size = New System.Drawing.Size(13, 13)
		Me._Check_62.TabIndex = 816
		Me._Check_62.UseVisualStyleBackColor = False
		Me._Check_63.BackColor = System.Drawing.Color.White
		Me._Check_63.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_63.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_63, CType(63, Short))
		Me._Check_63.Location = New System.Drawing.Point(356, 794)
		Me._Check_63.Name = "_Check_63"
		Me._Check_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_63.Size = New System.Drawing.Size(13, 13)
		Me._Check_63.TabIndex = 817
		Me._Check_63.UseVisualStyleBackColor = False
		Me._Check_64.BackColor = System.Drawing.Color.White
		Me._Check_64.Checked = True
		Me._Check_64.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_64.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_64.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_64, CType(64, Short))
		Me._Check_64.Location = New System.Drawing.Point(375, 794)
		Me._Check_64.Name = "_Check_64"
		Me._Check_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_64.Size = New System.Drawing.Size(13, 13)
		Me._Check_64.TabIndex = 818
		Me._Check_64.UseVisualStyleBackColor = False
		Me._Check_65.BackColor = System.Drawing.Color.White
		Me._Check_65.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_65.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_65, CType(65, Short))
		Me._Check_65.Location = New System.Drawing.Point(730, 794)
		Me._Check_65.Name = "_Check_65"
		Me._Check_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_65.Size = New System.Drawing.Size(13, 13)
		Me._Check_65.TabIndex = 819
		Me._Check_65.UseVisualStyleBackColor = False
		Me._Check_66.BackColor = System.Drawing.Color.White
		Me._Check_66.Checked = True
		Me._Check_66.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_66.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_66, CType(66, Short))
		Me._Check_66.Location = New System.Drawing.Point(752, 794)
		Me._Check_66.Name = "_Check_66"
		Me._Check_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_66.Size = New System.Drawing.Size(13, 13)
		Me._Check_66.TabIndex = 820
		Me._Check_66.UseVisualStyleBackColor = False
		Me._Check_67.BackColor = System.Drawing.Color.White
		Me._Check_67.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_67.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_67, CType(67, Short))
		Me._Check_67.Location = New System.Drawing.Point(356, 810)
		Me._Check_67.Name = "_Check_67"
		Me._Check_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_67.Size = New System.Drawing.Size(13, 13)
		Me._Check_67.TabIndex = 821
		Me._Check_67.UseVisualStyleBackColor = False
		Me._Check_68.BackColor = System.Drawing.Color.White
		Me._Check_68.Checked = True
		Me._Check_68.CheckState = System.Windows.Forms.CheckState.Checked
		Me._Check_68.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_68.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_68, CType(68, Short))
		Me._Check_68.Location = New System.Drawing.Point(375, 810)
		Me._Check_68.Name = "_Check_68"
		Me._Check_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_68.Size = New System.Drawing.Size(13, 13)
		Me._Check_68.TabIndex = 822
		Me._Check_68.UseVisualStyleBackColor = False
		Me._TextBox_64.AcceptsReturn = True
		Me._TextBox_64.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_64.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_64.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_64.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_64, CType(64, Short))
		Me._TextBox_64.Location = New System.Drawing.Point(8, 841)
		Me._TextBox_64.MaxLength = 100
		Me._TextBox_64.Name = "_TextBox_64"
		Me._TextBox_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_64.Size = New System.Drawing.Size(759, 13)
		Me._TextBox_64.TabIndex = 823
		Me._TextBox_65.AcceptsReturn = True
		Me._TextBox_65.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_65.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_65.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_65.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_65, CType(65, Short))
		Me._TextBox_65.Location = New System.Drawing.Point(8, 858)
		Me._TextBox_65.MaxLength = 100
		Me._TextBox_65.Name = "_TextBox_65"
		Me._TextBox_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_65.Size = New System.Drawing.Size(759, 13)
		Me._TextBox_65.TabIndex = 824
		Me._TextBox_66.AcceptsReturn = True
		Me._TextBox_66.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_66.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_66.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_66.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_66, CType(66, Short))
		Me._TextBox_66.Location = New System.Drawing.Point(94, 964)
		Me._TextBox_66.MaxLength = 0
		Me._TextBox_66.Name = "_TextBox_66"
		Me._TextBox_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_66.Size = New System.Drawing.Size(298, 13)
		Me._TextBox_66.TabIndex = 825
		Me._TextBox_67.AcceptsReturn = True
		Me._TextBox_67.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_67.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_67.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_67.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_67, CType(67, Short))
		Me._TextBox_67.Location = New System.Drawing.Point(488, 964)
		Me._TextBox_67.MaxLength = 0
		Me._TextBox_67.Name = "_TextBox_67"
		Me._TextBox_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_67.Size = New System.Drawing.Size(279, 13)
		Me._TextBox_67.TabIndex = 826
		Me._Check_69.BackColor = System.Drawing.Color.White
		Me._Check_69.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_69.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_69.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_69, CType(69, Short))
		Me._Check_69.Location = New System.Drawing.Point(-21, -24)
		Me._Check_69.Name = "_Check_69"
		Me._Check_69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_69.Size = New System.Drawing.Size(13, 13)
		Me._Check_69.TabIndex = 827
		Me._Check_69.UseVisualStyleBackColor = False
		Me._Check_70.BackColor = System.Drawing.Color.White
		Me._Check_70.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_70.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_70, CType(70, Short))
		Me._Check_70.Location = New System.Drawing.Point(-21, -24)
		Me._Check_70.Name = "_Check_70"
		Me._Check_70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_70.Size = New System.Drawing.Size(13, 13)
		Me._Check_70.TabIndex = 828
		Me._Check_70.UseVisualStyleBackColor = False
		Me._Check_71.BackColor = System.Drawing.Color.White
		Me._Check_71.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_71.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_71, CType(71, Short))
		Me._Check_71.Location = New System.Drawing.Point(-21, -24)
		Me._Check_71.Name = "_Check_71"
		Me._Check_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_71.Size = New System.Drawing.Size(13, 13)
		Me._Check_71.TabIndex = 829
		Me._Check_71.UseVisualStyleBackColor = False
		Me._Check_72.BackColor = System.Drawing.Color.White
		Me._Check_72.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_72.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_72, CType(72, Short))
		Me._Check_72.Location = New System.Drawing.Point(-21, -24)
		Me._Check_72.Name = "_Check_72"
		Me._Check_72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_72.Size = New System.Drawing.Size(13, 13)
		Me._Check_72.TabIndex = 830
		Me._Check_72.UseVisualStyleBackColor = False
		Me._Check_73.BackColor = System.Drawing.Color.White
		Me._Check_73.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_73.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_73, CType(73, Short))
		Me._Check_73.Location = New System.Drawing.Point(-21, -24)
		Me._Check_73.Name = "_Check_73"
		Me._Check_73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_73.Size = New System.Drawing.Size(13, 13)
		Me._Check_73.TabIndex = 831
		Me._Check_73.UseVisualStyleBackColor = False
		Me._Check_74.BackColor = System.Drawing.Color.White
		Me._Check_74.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_74.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_74.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_74, CType(74, Short))
		Me._Check_74.Location = New System.Drawing.Point(-21, -24)
		Me._Check_74.Name = "_Check_74"
		Me._Check_74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_74.Size = New System.Drawing.Size(13, 13)
		Me._Check_74.TabIndex = 832
		Me._Check_74.UseVisualStyleBackColor = False
		Me._Check_75.BackColor = System.Drawing.Color.White
		Me._Check_75.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_75.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_75.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_75, CType(75, Short))
		Me._Check_75.Location = New System.Drawing.Point(-21, -24)
		Me._Check_75.Name = "_Check_75"
		Me._Check_75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_75.Size = New System.Drawing.Size(13, 13)
		Me._Check_75.TabIndex = 833
		Me._Check_75.UseVisualStyleBackColor = False
		Me._Check_76.BackColor = System.Drawing.Color.White
		Me._Check_76.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_76.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_76.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_76, CType(76, Short))
		Me._Check_76.Location = New System.Drawing.Point(-21, -24)
		Me._Check_76.Name = "_Check_76"
		Me._Check_76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_76.Size = New System.Drawing.Size(13, 13)
		Me._Check_76.TabIndex = 834
		Me._Check_76.UseVisualStyleBackColor = False
		Me._ctlLabel_1.AutoSize = True
		Me._ctlLabel_1.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1, CType(1, Short))
		Me._ctlLabel_1.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_1.Name = "_ctlLabel_1"
		Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_1.TabIndex = 0
		Me._ctlLabel_2.AutoSize = True
		Me._ctlLabel_2.BackColor = System.Drawing.Color.White
		Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_2, CType(2, Short))
		Me._ctlLabel_2.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_2.Name = "_ctlLabel_2"
		Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_2.TabIndex = 1
		Me._ctlLabel_3.AutoSize = True
		Me._ctlLabel_3.BackColor = System.Drawing.Color.White
		Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_3, CType(3, Short))
		Me._ctlLabel_3.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_3.Name = "_ctlLabel_3"
		Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_3.TabIndex = 2
		Me._ctlLabel_4.AutoSize = True
		Me._ctlLabel_4.BackColor = System.Drawing.Color.White
		Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_4, CType(4, Short))
		Me._ctlLabel_4.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_4.Name = "_ctlLabel_4"
		Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_4.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_4.TabIndex = 3
		Me._ctlLabel_5.AutoSize = True
		Me._ctlLabel_5.BackColor = System.Drawing.Color.White
		Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_5, CType(5, Short))
		Me._ctlLabel_5.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_5.Name = "_ctlLabel_5"
		Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_5.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_5.TabIndex = 4
		Me._ctlLabel_6.AutoSize = True
		Me._ctlLabel_6.BackColor = System.Drawing.Color.White
		Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_6, CType(6, Short))
		Me._ctlLabel_6.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_6.Name = "_ctlLabel_6"
		Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_6.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_6.TabIndex = 5
		Me._ctlLabel_7.AutoSize = True
		Me._ctlLabel_7.BackColor = System.Drawing.Color.White
		Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_7, CType(7, Short))
		Me._ctlLabel_7.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_7.Name = "_ctlLabel_7"
		Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_7.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_7.TabIndex = 6
		Me._ctlLabel_8.AutoSize = True
		Me._ctlLabel_8.BackColor = System.Drawing.Color.White
		Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_8, CType(8, Short))
		Me._ctlLabel_8.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_8.Name = "_ctlLabel_8"
		Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_8.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_8.TabIndex = 7
		Me._ctlLabel_9.AutoSize = True
		Me._ctlLabel_9.BackColor = System.Drawing.Color.White
		Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_9, CType(9, Short))
		Me._ctlLabel_9.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_9.Name = "_ctlLabel_9"
		Me._ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_9.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_9.TabIndex = 8
		Me._ctlLabel_10.AutoSize = True
		Me._ctlLabel_10.BackColor = System.Drawing.Color.White
		Me._ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_10.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_10, CType(10, Short))
		Me._ctlLabel_10.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_10.Name = "_ctlLabel_10"
		Me._ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_10.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_10.TabIndex = 9
		Me._ctlLabel_11.AutoSize = True
		Me._ctlLabel_11.BackColor = System.Drawing.Color.White
		Me._ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_11.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_11, CType(11, Short))
		Me._ctlLabel_11.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_11.Name = "_ctlLabel_11"
		Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_11.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_11.TabIndex = 10
		Me._ctlLabel_12.AutoSize = True
		Me._ctlLabel_12.BackColor = System.Drawing.Color.White
		Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_12, CType(12, Short))
		Me._ctlLabel_12.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_12.Name = "_ctlLabel_12"
		Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_12.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_12.TabIndex = 11
		Me._ctlLabel_13.AutoSize = True
		Me._ctlLabel_13.BackColor = System.Drawing.Color.White
		Me._ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_13.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
		Me._ctlLabel_13.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_13.Name = "_ctlLabel_13"
		Me._ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_13.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_13.TabIndex = 12
		Me._ctlLabel_14.AutoSize = True
		Me._ctlLabel_14.BackColor = System.Drawing.Color.White
		Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
		Me._ctlLabel_14.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_14.Name = "_ctlLabel_14"
		Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_14.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_14.TabIndex = 13
		Me._ctlLabel_15.AutoSize = True
		Me._ctlLabel_15.BackColor = System.Drawing.Color.White
		Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
		Me._ctlLabel_15.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_15.Name = "_ctlLabel_15"
		Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_15.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_15.TabIndex = 14
		Me._ctlLabel_16.AutoSize = True
		Me._ctlLabel_16.BackColor = System.Drawing.Color.White
		Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
		Me._ctlLabel_16.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_16.Name = "_ctlLabel_16"
		Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_16.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_16.TabIndex = 15
		Me._ctlLabel_17.AutoSize = True
		Me._ctlLabel_17.BackColor = System.Drawing.Color.White
		Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_17, CType(17, Short))
		Me._ctlLabel_17.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_17.Name = "_ctlLabel_17"
		Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_17.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_17.TabIndex = 16
		Me._ctlLabel_18.AutoSize = True
		Me._ctlLabel_18.BackColor = System.Drawing.Color.White
		Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_18, CType(18, Short))
		Me._ctlLabel_18.Location = New System.Drawing.Point(-21, -24)
		Me._ctlLabel_18.Name = "_ctlLabel_18"
		Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_18.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_18.TabIndex = 17
		Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_1, CType(1, Short))
		Me._ctlLine_1.Location = New System.Drawing.Point(3, 8)
		Me._ctlLine_1.Name = "_ctlLine_1"
		Me._ctlLine_1.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_1.TabIndex = 837
		Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_2, CType(2, Short))
		Me._ctlLine_2.Location = New System.Drawing.Point(3, 8)
		Me._ctlLine_2.Name = "_ctlLine_2"
		Me._ctlLine_2.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_2.TabIndex = 838
		Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_3, CType(3, Short))
		Me._ctlLine_3.Location = New System.Drawing.Point(771, 8)
		Me._ctlLine_3.Name = "_ctlLine_3"
		Me._ctlLine_3.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_3.TabIndex = 839
		Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_4, CType(4, Short))
		Me._ctlLine_4.Location = New System.Drawing.Point(3, 40)
		Me._ctlLine_4.Name = "_ctlLine_4"
		Me._ctlLine_4.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_4.TabIndex = 840
		Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_5, CType(5, Short))
		Me._ctlLine_5.Location = New System.Drawing.Point(656, 8)
		Me._ctlLine_5.Name = "_ctlLine_5"
		Me._ctlLine_5.Size = New System.Drawing.Size(116, 1)
		Me._ctlLine_5.TabIndex = 841
		Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_6, CType(6, Short))
		Me._ctlLine_6.Location = New System.Drawing.Point(656, 8)
		Me._ctlLine_6.Name = "_ctlLine_6"
		Me._ctlLine_6.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_6.TabIndex = 842
		Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_7, CType(7, Short))
		Me._ctlLine_7.Location = New System.Drawing.Point(771, 8)
		Me._ctlLine_7.Name = "_ctlLine_7"
		Me._ctlLine_7.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_7.TabIndex = 843
		Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_8, CType(8, Short))
		Me._ctlLine_8.Location = New System.Drawing.Point(656, 40)
		Me._ctlLine_8.Name = "_ctlLine_8"
		Me._ctlLine_8.Size = New System.Drawing.Size(116, 1)
		Me._ctlLine_8.TabIndex = 844
		Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_9, CType(9, Short))
		Me._ctlLine_9.Location = New System.Drawing.Point(19, 32)
		Me._ctlLine_9.Name = "_ctlLine_9"
		Me._ctlLine_9.Size = New System.Drawing.Size(73, 1)
		Me._ctlLine_9.TabIndex = 845
		Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_10, CType(10, Short))
		Me._ctlLine_10.Location = New System.Drawing.Point(3, 40)
		Me._ctlLine_10.Name = "_ctlLine_10"
		Me._ctlLine_10.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_10.TabIndex = 846
		Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_11, CType(11, Short))
		Me._ctlLine_11.Location = New System.Drawing.Point(3, 40)
		Me._ctlLine_11.Name = "_ctlLine_11"
		Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_11.TabIndex = 847
		Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_12, CType(12, Short))
		Me._ctlLine_12.Location = New System.Drawing.Point(3, 88)
		Me._ctlLine_12.Name = "_ctlLine_12"
		Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_12.TabIndex = 848
		Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_13, CType(13, Short))
		Me._ctlLine_13.Location = New System.Drawing.Point(3, 136)
		Me._ctlLine_13.Name = "_ctlLine_13"
		Me._ctlLine_13.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_13.TabIndex = 849
		Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_14, CType(14, Short))
		Me._ctlLine_14.Location = New System.Drawing.Point(3, 184)
		Me._ctlLine_14.Name = "_ctlLine_14"
		Me._ctlLine_14.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_14.TabIndex = 850
		Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_15, CType(15, Short))
		Me._ctlLine_15.Location = New System.Drawing.Point(305, 40)
		Me._ctlLine_15.Name = "_ctlLine_15"
		Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_15.TabIndex = 851
		Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_16, CType(16, Short))
		Me._ctlLine_16.Location = New System.Drawing.Point(305, 88)
		Me._ctlLine_16.Name = "_ctlLine_16"
		Me._ctlLine_16.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_16.TabIndex = 852
		Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_17, CType(17, Short))
		Me._ctlLine_17.Location = New System.Drawing.Point(305, 136)
		Me._ctlLine_17.Name = "_ctlLine_17"
		Me._ctlLine_17.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_17.TabIndex = 853
		Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_18, CType(18, Short))
		Me._ctlLine_18.Location = New System.Drawing.Point(305, 184)
		Me._ctlLine_18.Name = "_ctlLine_18"
		Me._ctlLine_18.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_18.TabIndex = 854
		Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_19, CType(19, Short))
		Me._ctlLine_19.Location = New System.Drawing.Point(3, 200)
		Me._ctlLine_19.Name = "_ctlLine_19"
		Me._ctlLine_19.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_19.TabIndex = 855
		Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_20, CType(20, Short))
		Me._ctlLine_20.Location = New System.Drawing.Point(65, 40)
		Me._ctlLine_20.Name = "_ctlLine_20"
		Me._ctlLine_20.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_20.TabIndex = 856
		Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_21, CType(21, Short))
		Me._ctlLine_21.Location = New System.Drawing.Point(65, 40)
		Me._ctlLine_21.Name = "_ctlLine_21"
		Me._ctlLine_21.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_21.TabIndex = 857
		Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_22, CType(22, Short))
		Me._ctlLine_22.Location = New System.Drawing.Point(305, 40)
		Me._ctlLine_22.Name = "_ctlLine_22"
		Me._ctlLine_22.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_22.TabIndex = 858
		Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_23, CType(23, Short))
		Me._ctlLine_23.Location = New System.Drawing.Point(65, 56)
		Me._ctlLine_23.Name = "_ctlLine_23"
		Me._ctlLine_23.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_23.TabIndex = 859
		Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_24, CType(24, Short))
		Me._ctlLine_24.Location = New System.Drawing.Point(305, 40)
		Me._ctlLine_24.Name = "_ctlLine_24"
		Me._ctlLine_24.Size = New System.Drawing.Size(212, 1)
		Me._ctlLine_24.TabIndex = 860
		Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_25, CType(25, Short))
		Me._ctlLine_25.Location = New System.Drawing.Point(305, 40)
		Me._ctlLine_25.Name = "_ctlLine_25"
		Me._ctlLine_25.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_25.TabIndex = 861
		Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_26, CType(26, Short))
		Me._ctlLine_26.Location = New System.Drawing.Point(517, 40)
		Me._ctlLine_26.Name = "_ctlLine_26"
		Me._ctlLine_26.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_26.TabIndex = 862
		Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_27, CType(27, Short))
		Me._ctlLine_27.Location = New System.Drawing.Point(305, 72)
		Me._ctlLine_27.Name = "_ctlLine_27"
		Me._ctlLine_27.Size = New System.Drawing.Size(212, 1)
		Me._ctlLine_27.TabIndex = 863
		Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_28, CType(28, Short))
		Me._ctlLine_28.Location = New System.Drawing.Point(305, 40)
		Me._ctlLine_28.Name = "_ctlLine_28"
		Me._ctlLine_28.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_28.TabIndex = 864
		Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_29, CType(29, Short))
		Me._ctlLine_29.Location = New System.Drawing.Point(305, 40)
		Me._ctlLine_29.Name = "_ctlLine_29"
		Me._ctlLine_29.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_29.TabIndex = 865
		Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_30, CType(30, Short))
		Me._ctlLine_30.Location = New System.Drawing.Point(305, 88)
		Me._ctlLine_30.Name = "_ctlLine_30"
		Me._ctlLine_30.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_30.TabIndex = 866
		Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_31, CType(31, Short))
		Me._ctlLine_31.Location = New System.Drawing.Point(305, 136)
		Me._ctlLine_31.Name = "_ctlLine_31"
		Me._ctlLine_31.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_31.TabIndex = 867
		Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_32, CType(32, Short))
		Me._ctlLine_32.Location = New System.Drawing.Point(305, 184)
		Me._ctlLine_32.Name = "_ctlLine_32"
		Me._ctlLine_32.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_32.TabIndex = 868
		Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_33, CType(33, Short))
		Me._ctlLine_33.Location = New System.Drawing.Point(771, 40)
		Me._ctlLine_33.Name = "_ctlLine_33"
		Me._ctlLine_33.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_33.TabIndex = 869
		Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_34, CType(34, Short))
		Me._ctlLine_34.Location = New System.Drawing.Point(771, 88)
		Me._ctlLine_34.Name = "_ctlLine_34"
		Me._ctlLine_34.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_34.TabIndex = 870
		Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_35, CType(35, Short))
		Me._ctlLine_35.Location = New System.Drawing.Point(771, 136)
		Me._ctlLine_35.Name = "_ctlLine_35"
		Me._ctlLine_35.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_35.TabIndex = 871
		Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_36, CType(36, Short))
		Me._ctlLine_36.Location = New System.Drawing.Point(771, 184)
		Me._ctlLine_36.Name = "_ctlLine_36"
		Me._ctlLine_36.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_36.TabIndex = 872
		Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_37, CType(37, Short))
		Me._ctlLine_37.Location = New System.Drawing.Point(305, 200)
		Me._ctlLine_37.Name = "_ctlLine_37"
		Me._ctlLine_37.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_37.TabIndex = 873
		Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_38, CType(38, Short))
		Me._ctlLine_38.Location = New System.Drawing.Point(387, 40)
		Me._ctlLine_38.Name = "_ctlLine_38"
		Me._ctlLine_38.Size = New System.Drawing.Size(130, 1)
		Me._ctlLine_38.TabIndex = 874
		Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_39, CType(39, Short))
		Me._ctlLine_39.Location = New System.Drawing.Point(387, 40)
		Me._ctlLine_39.Name = "_ctlLine_39"
		Me._ctlLine_39.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_39.TabIndex = 875
		Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_40, CType(40, Short))
		Me._ctlLine_40.Location = New System.Drawing.Point(517, 40)
		Me._ctlLine_40.Name = "_ctlLine_40"
		Me._ctlLine_40.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_40.TabIndex = 876
		Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_41, CType(41, Short))
		Me._ctlLine_41.Location = New System.Drawing.Point(387, 56)
		Me._ctlLine_41.Name = "_ctlLine_41"
		Me._ctlLine_41.Size = New System.Drawing.Size(130, 1)
		Me._ctlLine_41.TabIndex = 877
		Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_42, CType(42, Short))
		Me._ctlLine_42.Location = New System.Drawing.Point(685, 40)
		Me._ctlLine_42.Name = "_ctlLine_42"
		Me._ctlLine_42.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_42.TabIndex = 878
		Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_43, CType(43, Short))
		Me._ctlLine_43.Location = New System.Drawing.Point(65, 56)
		Me._ctlLine_43.Name = "_ctlLine_43"
		Me._ctlLine_43.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_43.TabIndex = 879
		Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_44, CType(44, Short))
		Me._ctlLine_44.Location = New System.Drawing.Point(65, 56)
		Me._ctlLine_44.Name = "_ctlLine_44"
		Me._ctlLine_44.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_44.TabIndex = 880
		Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_45, CType(45, Short))
		Me._ctlLine_45.Location = New System.Drawing.Point(305, 56)
		Me._ctlLine_45.Name = "_ctlLine_45"
		Me._ctlLine_45.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_45.TabIndex = 881
		Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_46, CType(46, Short))
		Me._ctlLine_46.Location = New System.Drawing.Point(65, 72)
		Me._ctlLine_46.Name = "_ctlLine_46"
		Me._ctlLine_46.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_46.TabIndex = 882
		Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_47, CType(47, Short))
		Me._ctlLine_47.Location = New System.Drawing.Point(305, 72)
		Me._ctlLine_47.Name = "_ctlLine_47"
		Me._ctlLine_47.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_47.TabIndex = 883
		Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_48, CType(48, Short))
		Me._ctlLine_48.Location = New System.Drawing.Point(305, 72)
		Me._ctlLine_48.Name = "_ctlLine_48"
		Me._ctlLine_48.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_48.TabIndex = 884
		Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_49, CType(49, Short))
		Me._ctlLine_49.Location = New System.Drawing.Point(771, 72)
		Me._ctlLine_49.Name = "_ctlLine_49"
		Me._ctlLine_49.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_49.TabIndex = 885
		Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_50, CType(50, Short))
		Me._ctlLine_50.Location = New System.Drawing.Point(305, 104)
		Me._ctlLine_50.Name = "_ctlLine_50"
		Me._ctlLine_50.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_50.TabIndex = 886
		Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_51, CType(51, Short))
		Me._ctlLine_51.Location = New System.Drawing.Point(617, 72)
		Me._ctlLine_51.Name = "_ctlLine_51"
		Me._ctlLine_51.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_51.TabIndex = 887
		Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_52, CType(52, Short))
		Me._ctlLine_52.Location = New System.Drawing.Point(305, 104)
		Me._ctlLine_52.Name = "_ctlLine_52"
		Me._ctlLine_52.Size = New System.Drawing.Size(154, 1)
		Me._ctlLine_52.TabIndex = 888
		Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_53, CType(53, Short))
		Me._ctlLine_53.Location = New System.Drawing.Point(305, 104)
		Me._ctlLine_53.Name = "_ctlLine_53"
		Me._ctlLine_53.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_53.TabIndex = 889
		Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_54, CType(54, Short))
		Me._ctlLine_54.Location = New System.Drawing.Point(459, 104)
		Me._ctlLine_54.Name = "_ctlLine_54"
		Me._ctlLine_54.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_54.TabIndex = 890
		Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_55, CType(55, Short))
		Me._ctlLine_55.Location = New System.Drawing.Point(305, 120)
		Me._ctlLine_55.Name = "_ctlLine_55"
		Me._ctlLine_55.Size = New System.Drawing.Size(154, 1)
		Me._ctlLine_55.TabIndex = 891
		Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_56, CType(56, Short))
		Me._ctlLine_56.Location = New System.Drawing.Point(459, 104)
		Me._ctlLine_56.Name = "_ctlLine_56"
		Me._ctlLine_56.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_56.TabIndex = 892
		Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_57, CType(57, Short))
		Me._ctlLine_57.Location = New System.Drawing.Point(459, 104)
		Me._ctlLine_57.Name = "_ctlLine_57"
		Me._ctlLine_57.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_57.TabIndex = 893
		Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_58, CType(58, Short))
		Me._ctlLine_58.Location = New System.Drawing.Point(478, 104)
		Me._ctlLine_58.Name = "_ctlLine_58"
		Me._ctlLine_58.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_58.TabIndex = 894
		Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_59, CType(59, Short))
		Me._ctlLine_59.Location = New System.Drawing.Point(459, 120)
		Me._ctlLine_59.Name = "_ctlLine_59"
		Me._ctlLine_59.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_59.TabIndex = 895
		Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_60, CType(60, Short))
		Me._ctlLine_60.Location = New System.Drawing.Point(613, 104)
		Me._ctlLine_60.Name = "_ctlLine_60"
		Me._ctlLine_60.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_60.TabIndex = 896
		Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_61, CType(61, Short))
		Me._ctlLine_61.Location = New System.Drawing.Point(613, 104)
		Me._ctlLine_61.Name = "_ctlLine_61"
		Me._ctlLine_61.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_61.TabIndex = 897
		Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_62, CType(62, Short))
		Me._ctlLine_62.Location = New System.Drawing.Point(632, 104)
		Me._ctlLine_62.Name = "_ctlLine_62"
		Me._ctlLine_62.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_62.TabIndex = 898
		Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_63, CType(63, Short))
		Me._ctlLine_63.Location = New System.Drawing.Point(613, 120)
		Me._ctlLine_63.Name = "_ctlLine_63"
		Me._ctlLine_63.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_63.TabIndex = 899
		Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_64, CType(64, Short))
		Me._ctlLine_64.Location = New System.Drawing.Point(305, 120)
		Me._ctlLine_64.Name = "_ctlLine_64"
		Me._ctlLine_64.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_64.TabIndex = 900
		Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_65, CType(65, Short))
		Me._ctlLine_65.Location = New System.Drawing.Point(305, 120)
		Me._ctlLine_65.Name = "_ctlLine_65"
		Me._ctlLine_65.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_65.TabIndex = 901
		Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_66, CType(66, Short))
		Me._ctlLine_66.Location = New System.Drawing.Point(325, 120)
		Me._ctlLine_66.Name = "_ctlLine_66"
		Me._ctlLine_66.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_66.TabIndex = 902
		Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_67, CType(67, Short))
		Me._ctlLine_67.Location = New System.Drawing.Point(305, 136)
		Me._ctlLine_67.Name = "_ctlLine_67"
		Me._ctlLine_67.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_67.TabIndex = 903
		Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_68, CType(68, Short))
	End Sub
#End Region 
End Class
