Partial Class frmAddInterest
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me._Check_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_42, CType(42, Short))
        Me._Check_42.Location = New System.Drawing.Point(6, 858)
        Me._Check_42.Name = "_Check_42"
        Me._Check_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_42.Size = New System.Drawing.Size(13, 13)
        Me._Check_42.TabIndex = 131
        Me._Check_42.UseVisualStyleBackColor = False
        Me._TextBox_85.AcceptsReturn = True
        Me._TextBox_85.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_85, CType(85, Short))
        Me._TextBox_85.Location = New System.Drawing.Point(222, 858)
        Me._TextBox_85.MaxLength = 0
        Me._TextBox_85.Name = "_TextBox_85"
        Me._TextBox_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_85.Size = New System.Drawing.Size(538, 13)
        Me._TextBox_85.TabIndex = 145
        Me._TextBox_86.AcceptsReturn = True
        Me._TextBox_86.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_86, CType(86, Short))
        Me._TextBox_86.Location = New System.Drawing.Point(110, 873)
        Me._TextBox_86.MaxLength = 0
        Me._TextBox_86.Name = "_TextBox_86"
        Me._TextBox_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_86.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_86.TabIndex = 146
        Me._TextBox_87.AcceptsReturn = True
        Me._TextBox_87.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_87, CType(87, Short))
        Me._TextBox_87.Location = New System.Drawing.Point(303, 873)
        Me._TextBox_87.MaxLength = 0
        Me._TextBox_87.Name = "_TextBox_87"
        Me._TextBox_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_87.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_87.TabIndex = 153
        Me._Check_43.BackColor = System.Drawing.Color.White
        Me._Check_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_43, CType(43, Short))
        Me._Check_43.Location = New System.Drawing.Point(450, 873)
        Me._Check_43.Name = "_Check_43"
        Me._Check_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_43.Size = New System.Drawing.Size(13, 13)
        Me._Check_43.TabIndex = 154
        Me._Check_43.UseVisualStyleBackColor = False
        Me._Check_44.BackColor = System.Drawing.Color.White
        Me._Check_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_44, CType(44, Short))
        Me._Check_44.Location = New System.Drawing.Point(6, 890)
        Me._Check_44.Name = "_Check_44"
        Me._Check_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_44.Size = New System.Drawing.Size(13, 13)
        Me._Check_44.TabIndex = 147
        Me._Check_44.UseVisualStyleBackColor = False
        Me._TextBox_88.AcceptsReturn = True
        Me._TextBox_88.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_88, CType(88, Short))
        Me._TextBox_88.Location = New System.Drawing.Point(145, 889)
        Me._TextBox_88.MaxLength = 0
        Me._TextBox_88.Name = "_TextBox_88"
        Me._TextBox_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_88.Size = New System.Drawing.Size(423, 13)
        Me._TextBox_88.TabIndex = 155
        Me._TextBox_89.AcceptsReturn = True
        Me._TextBox_89.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_89, CType(89, Short))
        Me._TextBox_89.Location = New System.Drawing.Point(625, 889)
        Me._TextBox_89.MaxLength = 0
        Me._TextBox_89.Name = "_TextBox_89"
        Me._TextBox_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_89.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_89.TabIndex = 159
        Me._TextBox_90.AcceptsReturn = True
        Me._TextBox_90.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_90.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_90, CType(90, Short))
        Me._TextBox_90.Location = New System.Drawing.Point(721, 889)
        Me._TextBox_90.MaxLength = 0
        Me._TextBox_90.Name = "_TextBox_90"
        Me._TextBox_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_90.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_90.TabIndex = 160
        Me._Check_45.BackColor = System.Drawing.Color.White
        Me._Check_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_45, CType(45, Short))
        Me._Check_45.Location = New System.Drawing.Point(6, 906)
        Me._Check_45.Name = "_Check_45"
        Me._Check_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_45.Size = New System.Drawing.Size(13, 13)
        Me._Check_45.TabIndex = 148
        Me._Check_45.UseVisualStyleBackColor = False
        Me._TextBox_91.AcceptsReturn = True
        Me._TextBox_91.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_91, CType(91, Short))
        Me._TextBox_91.Location = New System.Drawing.Point(620, 906)
        Me._TextBox_91.MaxLength = 0
        Me._TextBox_91.Name = "_TextBox_91"
        Me._TextBox_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_91.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_91.TabIndex = 161
        Me._TextBox_92.AcceptsReturn = True
        Me._TextBox_92.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_92, CType(92, Short))
        Me._TextBox_92.Location = New System.Drawing.Point(702, 906)
        Me._TextBox_92.MaxLength = 0
        Me._TextBox_92.Name = "_TextBox_92"
        Me._TextBox_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_92.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_92.TabIndex = 162
        Me._Check_46.BackColor = System.Drawing.Color.White
        Me._Check_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_46, CType(46, Short))
        Me._Check_46.Location = New System.Drawing.Point(6, 921)
        Me._Check_46.Name = "_Check_46"
        Me._Check_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_46.Size = New System.Drawing.Size(13, 13)
        Me._Check_46.TabIndex = 149
        Me._Check_46.UseVisualStyleBackColor = False
        Me._TextBox_93.AcceptsReturn = True
        Me._TextBox_93.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_93.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_93, CType(93, Short))
        Me._TextBox_93.Location = New System.Drawing.Point(687, 921)
        Me._TextBox_93.MaxLength = 0
        Me._TextBox_93.Name = "_TextBox_93"
        Me._TextBox_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_93.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_93.TabIndex = 163
        Me._Check_47.BackColor = System.Drawing.Color.White
        Me._Check_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_47, CType(47, Short))
        Me._Check_47.Location = New System.Drawing.Point(6, 938)
        Me._Check_47.Name = "_Check_47"
        Me._Check_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_47.Size = New System.Drawing.Size(13, 13)
        Me._Check_47.TabIndex = 150
        Me._Check_47.UseVisualStyleBackColor = False
        Me._TextBox_94.AcceptsReturn = True
        Me._TextBox_94.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_94.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_94, CType(94, Short))
        Me._TextBox_94.Location = New System.Drawing.Point(611, 937)
        Me._TextBox_94.MaxLength = 0
        Me._TextBox_94.Name = "_TextBox_94"
        Me._TextBox_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_94.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_94.TabIndex = 164
        Me._Check_48.BackColor = System.Drawing.Color.White
        Me._Check_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_48, CType(48, Short))
        Me._Check_48.Location = New System.Drawing.Point(6, 954)
        Me._Check_48.Name = "_Check_48"
        Me._Check_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_48.Size = New System.Drawing.Size(13, 13)
        Me._Check_48.TabIndex = 151
        Me._Check_48.UseVisualStyleBackColor = False
        Me._TextBox_95.AcceptsReturn = True
        Me._TextBox_95.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_95, CType(95, Short))
        Me._TextBox_95.Location = New System.Drawing.Point(582, 954)
        Me._TextBox_95.MaxLength = 0
        Me._TextBox_95.Name = "_TextBox_95"
        Me._TextBox_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_95.Size = New System.Drawing.Size(183, 13)
        Me._TextBox_95.TabIndex = 165
        Me._Check_49.BackColor = System.Drawing.Color.White
        Me._Check_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_49, CType(49, Short))
        Me._Check_49.Location = New System.Drawing.Point(6, 969)
        Me._Check_49.Name = "_Check_49"
        Me._Check_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_49.Size = New System.Drawing.Size(13, 13)
        Me._Check_49.TabIndex = 152
        Me._Check_49.UseVisualStyleBackColor = False
        Me._TextBox_96.AcceptsReturn = True
        Me._TextBox_96.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_96, CType(96, Short))
        Me._TextBox_96.Location = New System.Drawing.Point(222, 969)
        Me._TextBox_96.MaxLength = 0
        Me._TextBox_96.Name = "_TextBox_96"
        Me._TextBox_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_96.Size = New System.Drawing.Size(538, 13)
        Me._TextBox_96.TabIndex = 166
        Me._Check_50.BackColor = System.Drawing.Color.White
        Me._Check_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_50, CType(50, Short))
        Me._Check_50.Location = New System.Drawing.Point(-23, 7)
        Me._Check_50.Name = "_Check_50"
        Me._Check_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_50.Size = New System.Drawing.Size(13, 13)
        Me._Check_50.TabIndex = 512
        Me._Check_50.UseVisualStyleBackColor = False
        Me._Check_51.BackColor = System.Drawing.Color.White
        Me._Check_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_51, CType(51, Short))
        Me._Check_51.Location = New System.Drawing.Point(-23, 7)
        Me._Check_51.Name = "_Check_51"
        Me._Check_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_51.Size = New System.Drawing.Size(13, 13)
        Me._Check_51.TabIndex = 513
        Me._Check_51.UseVisualStyleBackColor = False
        Me._Check_52.BackColor = System.Drawing.Color.White
        Me._Check_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_52.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_52, CType(52, Short))
        Me._Check_52.Location = New System.Drawing.Point(-23, 7)
        Me._Check_52.Name = "_Check_52"
        Me._Check_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_52.Size = New System.Drawing.Size(13, 13)
        Me._Check_52.TabIndex = 514
        Me._Check_52.UseVisualStyleBackColor = False
        Me._Check_53.BackColor = System.Drawing.Color.White
        Me._Check_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_53.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_53, CType(53, Short))
        Me._Check_53.Location = New System.Drawing.Point(-23, 7)
        Me._Check_53.Name = "_Check_53"
        Me._Check_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_53.Size = New System.Drawing.Size(13, 13)
        Me._Check_53.TabIndex = 515
        Me._Check_53.UseVisualStyleBackColor = False
        Me.shpBorder.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.shpBorder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shpBorder.Location = New System.Drawing.Point(1, 0)
        Me.shpBorder.Name = "shpBorder"
        Me.shpBorder.Size = New System.Drawing.Size(19, 19)
        Me.shpBorder.TabIndex = 530
        Me.shpBorder.Visible = False
        Me._ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_104, CType(104, Short))
        Me._ctlLine_104.Location = New System.Drawing.Point(1, 984)
        Me._ctlLine_104.Name = "_ctlLine_104"
        Me._ctlLine_104.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_104.TabIndex = 531
        Me._ctlLabel_339.AutoSize = True
        Me._ctlLabel_339.BackColor = System.Drawing.Color.White
        Me._ctlLabel_339.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_339.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_339.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_339, CType(339, Short))
        Me._ctlLabel_339.Location = New System.Drawing.Point(71, 983)
        Me._ctlLabel_339.Name = "_ctlLabel_339"
        Me._ctlLabel_339.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_339.Size = New System.Drawing.Size(60, 15)
        Me._ctlLabel_339.TabIndex = 504
        Me._ctlLabel_339.Text = "(2003/04)"
        Me._ctlLabel_341.AutoSize = True
        Me._ctlLabel_341.BackColor = System.Drawing.Color.White
        Me._ctlLabel_341.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_341.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_341.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_341, CType(341, Short))
        Me._ctlLabel_341.Location = New System.Drawing.Point(82, 983)
        Me._ctlLabel_341.Name = "_ctlLabel_341"
        Me._ctlLabel_341.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_341.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_341.TabIndex = 527
        Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_67, CType(67, Short))
        Me._ctlLine_67.Location = New System.Drawing.Point(63, 73)
        Me._ctlLine_67.Name = "_ctlLine_67"
        Me._ctlLine_67.Size = New System.Drawing.Size(240, 1)
        Me._ctlLine_67.TabIndex = 532
        Me._ctlLabel_352.AutoSize = True
        Me._ctlLabel_352.BackColor = System.Drawing.Color.White
        Me._ctlLabel_352.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_352.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_352.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_352, CType(352, Short))
        Me._ctlLabel_352.Location = New System.Drawing.Point(90, 63)
        Me._ctlLabel_352.Name = "_ctlLabel_352"
        Me._ctlLabel_352.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_352.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_352.TabIndex = 522
        Me._ctlLabel_353.AutoSize = True
        Me._ctlLabel_353.BackColor = System.Drawing.Color.White
        Me._ctlLabel_353.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_353.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_353.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_353, CType(353, Short))
        Me._ctlLabel_353.Location = New System.Drawing.Point(100, 63)
        Me._ctlLabel_353.Name = "_ctlLabel_353"
        Me._ctlLabel_353.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_353.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_353.TabIndex = 526
        Me._ctlLabel_353.Visible = False
        Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_23, CType(23, Short))
        Me._ctlLine_23.Location = New System.Drawing.Point(63, 56)
        Me._ctlLine_23.Name = "_ctlLine_23"
        Me._ctlLine_23.Size = New System.Drawing.Size(240, 1)
        Me._ctlLine_23.TabIndex = 533
        Me._ctlLabel_356.AutoSize = True
        Me._ctlLabel_356.BackColor = System.Drawing.Color.White
        Me._ctlLabel_356.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_356.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_356.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_356, CType(356, Short))
        Me._ctlLabel_356.Location = New System.Drawing.Point(119, 63)
        Me._ctlLabel_356.Name = "_ctlLabel_356"
        Me._ctlLabel_356.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_356.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_356.TabIndex = 525
        Me._ctlLabel_355.AutoSize = True
        Me._ctlLabel_355.BackColor = System.Drawing.Color.White
        Me._ctlLabel_355.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_355.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_355.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_355, CType(355, Short))
        Me._ctlLabel_355.Location = New System.Drawing.Point(117, 63)
        Me._ctlLabel_355.Name = "_ctlLabel_355"
        Me._ctlLabel_355.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_355.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_355.TabIndex = 524
        Me._ctlLabel_354.AutoSize = True
        Me._ctlLabel_354.BackColor = System.Drawing.Color.White
        Me._ctlLabel_354.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_354.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_354.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_354, CType(354, Short))
        Me._ctlLabel_354.Location = New System.Drawing.Point(105, 63)
        Me._ctlLabel_354.Name = "_ctlLabel_354"
        Me._ctlLabel_354.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_354.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_354.TabIndex = 523
        Me._ctlLabel_354.Visible = False
        Me._ctlLabel_350.AutoSize = True
        Me._ctlLabel_350.BackColor = System.Drawing.Color.White
        Me._ctlLabel_350.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_350.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_350.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_350, CType(350, Short))
        Me._ctlLabel_350.Location = New System.Drawing.Point(79, 63)
        Me._ctlLabel_350.Name = "_ctlLabel_350"
        Me._ctlLabel_350.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_350.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_350.TabIndex = 520
        Me._ctlLabel_349.AutoSize = True
        Me._ctlLabel_349.BackColor = System.Drawing.Color.White
        Me._ctlLabel_349.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_349.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_349.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_349, CType(349, Short))
        Me._ctlLabel_349.Location = New System.Drawing.Point(77, 63)
        Me._ctlLabel_349.Name = "_ctlLabel_349"
        Me._ctlLabel_349.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_349.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_349.TabIndex = 519
        Me._ctlLabel_348.AutoSize = True
        Me._ctlLabel_348.BackColor = System.Drawing.Color.White
        Me._ctlLabel_348.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_348.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_348.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_348, CType(348, Short))
        Me._ctlLabel_348.Location = New System.Drawing.Point(71, 63)
        Me._ctlLabel_348.Name = "_ctlLabel_348"
        Me._ctlLabel_348.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_348.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_348.TabIndex = 518
        Me._ctlLabel_347.AutoSize = True
        Me._ctlLabel_347.BackColor = System.Drawing.Color.White
        Me._ctlLabel_347.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_347.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_347.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_347, CType(347, Short))
        Me._ctlLabel_347.Location = New System.Drawing.Point(68, 63)
        Me._ctlLabel_347.Name = "_ctlLabel_347"
        Me._ctlLabel_347.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_347.Size = New System.Drawing.Size(50, 10)
        Me._ctlLabel_347.TabIndex = 517
        Me._ctlLabel_347.Text = "(A/C,No,Ext):"
        Me._ctlLabel_0.AutoSize = True
        Me._ctlLabel_0.BackColor = System.Drawing.Color.White
        Me._ctlLabel_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_0.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_0, CType(0, Short))
        Me._ctlLabel_0.Location = New System.Drawing.Point(68, 55)
        Me._ctlLabel_0.Name = "_ctlLabel_0"
        Me._ctlLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_0.Size = New System.Drawing.Size(20, 10)
        Me._ctlLabel_0.TabIndex = 516
        Me._ctlLabel_0.Text = "FAX"
        Me._ctlLine_0.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_0, CType(0, Short))
        Me._ctlLine_0.Location = New System.Drawing.Point(63, 57)
        Me._ctlLine_0.Name = "_ctlLine_0"
        Me._ctlLine_0.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_0.TabIndex = 534
        Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_32, CType(32, Short))
        Me._ctlLine_32.Location = New System.Drawing.Point(768, 184)
        Me._ctlLine_32.Name = "_ctlLine_32"
        Me._ctlLine_32.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_32.TabIndex = 535
        Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
        Me._ctlLine_1.Location = New System.Drawing.Point(655, 8)
        Me._ctlLine_1.Name = "_ctlLine_1"
        Me._ctlLine_1.Size = New System.Drawing.Size(114, 1)
        Me._ctlLine_1.TabIndex = 536
        Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
        Me._ctlLine_2.Location = New System.Drawing.Point(1, 8)
        Me._ctlLine_2.Name = "_ctlLine_2"
        Me._ctlLine_2.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_2.TabIndex = 537
        Me._ctlLine_2.Visible = False
        Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_3, CType(3, Short))
        Me._ctlLine_3.Location = New System.Drawing.Point(768, 8)
        Me._ctlLine_3.Name = "_ctlLine_3"
        Me._ctlLine_3.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_3.TabIndex = 538
        Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_4, CType(4, Short))
        Me._ctlLine_4.Location = New System.Drawing.Point(1, 40)
        Me._ctlLine_4.Name = "_ctlLine_4"
        Me._ctlLine_4.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_4.TabIndex = 539
        Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_5, CType(5, Short))
        Me._ctlLine_5.Location = New System.Drawing.Point(654, 8)
        Me._ctlLine_5.Name = "_ctlLine_5"
        Me._ctlLine_5.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_5.TabIndex = 540
        Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_6, CType(6, Short))
        Me._ctlLine_6.Location = New System.Drawing.Point(654, 8)
        Me._ctlLine_6.Name = "_ctlLine_6"
        Me._ctlLine_6.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_6.TabIndex = 541
        Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_7, CType(7, Short))
        Me._ctlLine_7.Location = New System.Drawing.Point(768, 8)
        Me._ctlLine_7.Name = "_ctlLine_7"
        Me._ctlLine_7.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_7.TabIndex = 542
        Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_8, CType(8, Short))
        Me._ctlLine_8.Location = New System.Drawing.Point(654, 40)
        Me._ctlLine_8.Name = "_ctlLine_8"
        Me._ctlLine_8.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_8.TabIndex = 543
        Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_9, CType(9, Short))
        Me._ctlLine_9.Location = New System.Drawing.Point(17, 32)
        Me._ctlLine_9.Name = "_ctlLine_9"
        Me._ctlLine_9.Size = New System.Drawing.Size(73, 1)
        Me._ctlLine_9.TabIndex = 544
        Me._ctlLine_9.Visible = False
        Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_10, CType(10, Short))
        Me._ctlLine_10.Location = New System.Drawing.Point(1, 40)
        Me._ctlLine_10.Name = "_ctlLine_10"
        Me._ctlLine_10.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_10.TabIndex = 545
        Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_11, CType(11, Short))
        Me._ctlLine_11.Location = New System.Drawing.Point(1, 40)
        Me._ctlLine_11.Name = "_ctlLine_11"
        Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_11.TabIndex = 546
        Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_12, CType(12, Short))
        Me._ctlLine_12.Location = New System.Drawing.Point(1, 88)
        Me._ctlLine_12.Name = "_ctlLine_12"
        Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_12.TabIndex = 547
        Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_13, CType(13, Short))
        Me._ctlLine_13.Location = New System.Drawing.Point(1, 136)
        Me._ctlLine_13.Name = "_ctlLine_13"
        Me._ctlLine_13.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_13.TabIndex = 548
        Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_14, CType(14, Short))
        Me._ctlLine_14.Location = New System.Drawing.Point(1, 184)
        Me._ctlLine_14.Name = "_ctlLine_14"
        Me._ctlLine_14.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_14.TabIndex = 549
        Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_15, CType(15, Short))
        Me._ctlLine_15.Location = New System.Drawing.Point(303, 40)
        Me._ctlLine_15.Name = "_ctlLine_15"
        Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_15.TabIndex = 550
        Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_16, CType(16, Short))
        Me._ctlLine_16.Location = New System.Drawing.Point(303, 88)
        Me._ctlLine_16.Name = "_ctlLine_16"
        Me._ctlLine_16.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_16.TabIndex = 551
        Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_17, CType(17, Short))
        Me._ctlLine_17.Location = New System.Drawing.Point(303, 136)
        Me._ctlLine_17.Name = "_ctlLine_17"
        Me._ctlLine_17.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_17.TabIndex = 552
        Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_18, CType(18, Short))
        Me._ctlLine_18.Location = New System.Drawing.Point(303, 184)
        Me._ctlLine_18.Name = "_ctlLine_18"
        Me._ctlLine_18.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_18.TabIndex = 553
        Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_19, CType(19, Short))
        Me._ctlLine_19.Location = New System.Drawing.Point(1, 200)
        Me._ctlLine_19.Name = "_ctlLine_19"
        Me._ctlLine_19.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_19.TabIndex = 554
        Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_20, CType(20, Short))
        Me._ctlLine_20.Location = New System.Drawing.Point(63, 40)
        Me._ctlLine_20.Name = "_ctlLine_20"
        Me._ctlLine_20.Size = New System.Drawing.Size(240, 1)
        Me._ctlLine_20.TabIndex = 555
        Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_21, CType(21, Short))
        Me._ctlLine_21.Location = New System.Drawing.Point(63, 40)
        Me._ctlLine_21.Name = "_ctlLine_21"
        Me._ctlLine_21.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_21.TabIndex = 556
        Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_22, CType(22, Short))
        Me._ctlLine_22.Location = New System.Drawing.Point(303, 40)
        Me._ctlLine_22.Name = "_ctlLine_22"
        Me._ctlLine_22.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_22.TabIndex = 557
        Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_24, CType(24, Short))
        Me._ctlLine_24.Location = New System.Drawing.Point(303, 40)
        Me._ctlLine_24.Name = "_ctlLine_24"
        Me._ctlLine_24.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_24.TabIndex = 558
        Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
        Me._ctlLine_25.Location = New System.Drawing.Point(303, 40)
        Me._ctlLine_25.Name = "_ctlLine_25"
        Me._ctlLine_25.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_25.TabIndex = 559
        Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_26, CType(26, Short))
        Me._ctlLine_26.Location = New System.Drawing.Point(303, 88)
        Me._ctlLine_26.Name = "_ctlLine_26"
        Me._ctlLine_26.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_26.TabIndex = 560
        Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
        Me._ctlLine_27.Location = New System.Drawing.Point(303, 136)
        Me._ctlLine_27.Name = "_ctlLine_27"
        Me._ctlLine_27.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_27.TabIndex = 561
        Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
        Me._ctlLine_28.Location = New System.Drawing.Point(303, 184)
        Me._ctlLine_28.Name = "_ctlLine_28"
        Me._ctlLine_28.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_28.TabIndex = 562
        Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
        Me._ctlLine_29.Location = New System.Drawing.Point(768, 40)
        Me._ctlLine_29.Name = "_ctlLine_29"
        Me._ctlLine_29.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_29.TabIndex = 563
        Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_30, CType(30, Short))
        Me._ctlLine_30.Location = New System.Drawing.Point(768, 88)
        Me._ctlLine_30.Name = "_ctlLine_30"
        Me._ctlLine_30.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_30.TabIndex = 564
        Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_31, CType(31, Short))
        Me._ctlLine_31.Location = New System.Drawing.Point(768, 136)
        Me._ctlLine_31.Name = "_ctlLine_31"
        Me._ctlLine_31.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_31.TabIndex = 565
        Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_33, CType(33, Short))
        Me._ctlLine_33.Location = New System.Drawing.Point(303, 200)
        Me._ctlLine_33.Name = "_ctlLine_33"
        Me._ctlLine_33.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_33.TabIndex = 566
        Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_34, CType(34, Short))
        Me._ctlLine_34.Location = New System.Drawing.Point(534, 40)
        Me._ctlLine_34.Name = "_ctlLine_34"
        Me._ctlLine_34.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_34.TabIndex = 567
        Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_35, CType(35, Short))
        Me._ctlLine_35.Location = New System.Drawing.Point(534, 56)
        Me._ctlLine_35.Name = "_ctlLine_35"
        Me._ctlLine_35.Size = New System.Drawing.Size(236, 1)
        Me._ctlLine_35.TabIndex = 568
        Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_36, CType(36, Short))
        Me._ctlLine_36.Location = New System.Drawing.Point(303, 136)
        Me._ctlLine_36.Name = "_ctlLine_36"
        Me._ctlLine_36.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_36.TabIndex = 569
        Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_37, CType(37, Short))
        Me._ctlLine_37.Location = New System.Drawing.Point(303, 136)
        Me._ctlLine_37.Name = "_ctlLine_37"
        Me._ctlLine_37.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_37.TabIndex = 570
        Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_38, CType(38, Short))
        Me._ctlLine_38.Location = New System.Drawing.Point(390, 136)
        Me._ctlLine_38.Name = "_ctlLine_38"
        Me._ctlLine_38.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_38.TabIndex = 571
        Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_39, CType(39, Short))
        Me._ctlLine_39.Location = New System.Drawing.Point(303, 168)
        Me._ctlLine_39.Name = "_ctlLine_39"
        Me._ctlLine_39.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_39.TabIndex = 572
        Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_40, CType(40, Short))
        Me._ctlLine_40.Location = New System.Drawing.Point(390, 136)
        Me._ctlLine_40.Name = "_ctlLine_40"
        Me._ctlLine_40.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_40.TabIndex = 573
        Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_41, CType(41, Short))
        Me._ctlLine_41.Location = New System.Drawing.Point(390, 136)
        Me._ctlLine_41.Name = "_ctlLine_41"
        Me._ctlLine_41.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_41.TabIndex = 574
        Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_42, CType(42, Short))
        Me._ctlLine_42.Location = New System.Drawing.Point(476, 136)
        Me._ctlLine_42.Name = "_ctlLine_42"
        Me._ctlLine_42.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_42.TabIndex = 575
        Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_43, CType(43, Short))
        Me._ctlLine_43.Location = New System.Drawing.Point(390, 168)
        Me._ctlLine_43.Name = "_ctlLine_43"
        Me._ctlLine_43.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_43.TabIndex = 576
        Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_44, CType(44, Short))
        Me._ctlLine_44.Location = New System.Drawing.Point(476, 136)
        Me._ctlLine_44.Name = "_ctlLine_44"
        Me._ctlLine_44.Size = New System.Drawing.Size(293, 1)
        Me._ctlLine_44.TabIndex = 577
        Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_45, CType(45, Short))
        Me._ctlLine_45.Location = New System.Drawing.Point(476, 136)
        Me._ctlLine_45.Name = "_ctlLine_45"
        Me._ctlLine_45.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_45.TabIndex = 578
        Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_46, CType(46, Short))
        Me._ctlLine_46.Location = New System.Drawing.Point(768, 136)
        Me._ctlLine_46.Name = "_ctlLine_46"
        Me._ctlLine_46.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_46.TabIndex = 579
        Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_47, CType(47, Short))
        Me._ctlLine_47.Location = New System.Drawing.Point(476, 168)
        Me._ctlLine_47.Name = "_ctlLine_47"
        Me._ctlLine_47.Size = New System.Drawing.Size(293, 1)
        Me._ctlLine_47.TabIndex = 580
        Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_48, CType(48, Short))
        Me._ctlLine_48.Location = New System.Drawing.Point(1, 152)
        Me._ctlLine_48.Name = "_ctlLine_48"
        Me._ctlLine_48.Size = New System.Drawing.Size(149, 1)
        Me._ctlLine_48.TabIndex = 581
        Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_49, CType(49, Short))
        Me._ctlLine_49.Location = New System.Drawing.Point(1, 152)
        Me._ctlLine_49.Name = "_ctlLine_49"
        Me._ctlLine_49.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_49.TabIndex = 582
        Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_50, CType(50, Short))
        Me._ctlLine_50.Location = New System.Drawing.Point(150, 152)
        Me._ctlLine_50.Name = "_ctlLine_50"
        Me._ctlLine_50.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_50.TabIndex = 583
        Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_51, CType(51, Short))
        Me._ctlLine_51.Location = New System.Drawing.Point(1, 168)
        Me._ctlLine_51.Name = "_ctlLine_51"
        Me._ctlLine_51.Size = New System.Drawing.Size(149, 1)
        Me._ctlLine_51.TabIndex = 584
        Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_52, CType(52, Short))
        Me._ctlLine_52.Location = New System.Drawing.Point(150, 152)
        Me._ctlLine_52.Name = "_ctlLine_52"
        Me._ctlLine_52.Size = New System.Drawing.Size(154, 1)
        Me._ctlLine_52.TabIndex = 585
        Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_53, CType(53, Short))
        Me._ctlLine_53.Location = New System.Drawing.Point(150, 152)
        Me._ctlLine_53.Name = "_ctlLine_53"
        Me._ctlLine_53.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_53.TabIndex = 586
        Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_54, CType(54, Short))
        Me._ctlLine_54.Location = New System.Drawing.Point(303, 152)
        Me._ctlLine_54.Name = "_ctlLine_54"
        Me._ctlLine_54.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_54.TabIndex = 587
        Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_55, CType(55, Short))
        Me._ctlLine_55.Location = New System.Drawing.Point(150, 168)
        Me._ctlLine_55.Name = "_ctlLine_55"
        Me._ctlLine_55.Size = New System.Drawing.Size(154, 1)
        Me._ctlLine_55.TabIndex = 588
        Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_56, CType(56, Short))
        Me._ctlLine_56.Location = New System.Drawing.Point(1, 168)
        Me._ctlLine_56.Name = "_ctlLine_56"
        Me._ctlLine_56.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_56.TabIndex = 589
        Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_57, CType(57, Short))
        Me._ctlLine_57.Location = New System.Drawing.Point(1, 168)
        Me._ctlLine_57.Name = "_ctlLine_57"
        Me._ctlLine_57.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_57.TabIndex = 590
        Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_58, CType(58, Short))
        Me._ctlLine_58.Location = New System.Drawing.Point(303, 168)
        Me._ctlLine_58.Name = "_ctlLine_58"
        Me._ctlLine_58.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_58.TabIndex = 591
        Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_59, CType(59, Short))
        Me._ctlLine_59.Location = New System.Drawing.Point(1, 200)
        Me._ctlLine_59.Name = "_ctlLine_59"
        Me._ctlLine_59.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_59.TabIndex = 592
        Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_60, CType(60, Short))
        Me._ctlLine_60.Location = New System.Drawing.Point(303, 168)
        Me._ctlLine_60.Name = "_ctlLine_60"
        Me._ctlLine_60.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_60.TabIndex = 593
        Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_61, CType(61, Short))
        Me._ctlLine_61.Location = New System.Drawing.Point(303, 168)
        Me._ctlLine_61.Name = "_ctlLine_61"
        Me._ctlLine_61.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_61.TabIndex = 594
        Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_62, CType(62, Short))
        Me._ctlLine_62.Location = New System.Drawing.Point(303, 168)
        Me._ctlLine_62.Name = "_ctlLine_62"
        Me._ctlLine_62.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_62.TabIndex = 595
        Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_63, CType(63, Short))
        Me._ctlLine_63.Location = New System.Drawing.Point(768, 168)
        Me._ctlLine_63.Name = "_ctlLine_63"
        Me._ctlLine_63.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_63.TabIndex = 596
        Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_64, CType(64, Short))
        Me._ctlLine_64.Location = New System.Drawing.Point(303, 184)
        Me._ctlLine_64.Name = "_ctlLine_64"
        Me._ctlLine_64.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_64.TabIndex = 597
        Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_65, CType(65, Short))
        Me._ctlLine_65.Location = New System.Drawing.Point(303, 184)
        Me._ctlLine_65.Name = "_ctlLine_65"
        Me._ctlLine_65.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_65.TabIndex = 598
        Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_66, CType(66, Short))
        Me._ctlLine_66.Location = New System.Drawing.Point(303, 184)
        Me._ctlLine_66.Name = "_ctlLine_66"
        Me._ctlLine_66.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_66.TabIndex = 599
        Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_68, CType(68, Short))
        Me._ctlLine_68.Location = New System.Drawing.Point(303, 200)
        Me._ctlLine_68.Name = "_ctlLine_68"
        Me._ctlLine_68.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_68.TabIndex = 600
        Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_69, CType(69, Short))
        Me._ctlLine_69.Location = New System.Drawing.Point(1, 200)
        Me._ctlLine_69.Name = "_ctlLine_69"
        Me._ctlLine_69.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_69.TabIndex = 601
        Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_70, CType(70, Short))
        Me._ctlLine_70.Location = New System.Drawing.Point(1, 200)
        Me._ctlLine_70.Name = "_ctlLine_70"
        Me._ctlLine_70.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_70.TabIndex = 602
        Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_71, CType(71, Short))
        Me._ctlLine_71.Location = New System.Drawing.Point(1, 248)
        Me._ctlLine_71.Name = "_ctlLine_71"
        Me._ctlLine_71.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_71.TabIndex = 603
        Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_72, CType(72, Short))
        Me._ctlLine_72.Location = New System.Drawing.Point(1, 296)
        Me._ctlLine_72.Name = "_ctlLine_72"
        Me._ctlLine_72.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_72.TabIndex = 604
        Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_73, CType(73, Short))
        Me._ctlLine_73.Location = New System.Drawing.Point(1, 344)
        Me._ctlLine_73.Name = "_ctlLine_73"
        Me._ctlLine_73.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_73.TabIndex = 605
        Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_74, CType(74, Short))
        Me._ctlLine_74.Location = New System.Drawing.Point(1, 392)
        Me._ctlLine_74.Name = "_ctlLine_74"
        Me._ctlLine_74.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_74.TabIndex = 606
        Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_75, CType(75, Short))
        Me._ctlLine_75.Location = New System.Drawing.Point(1, 440)
        Me._ctlLine_75.Name = "_ctlLine_75"
        Me._ctlLine_75.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_75.TabIndex = 607
        Me._ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_76, CType(76, Short))
        Me._ctlLine_76.Location = New System.Drawing.Point(1, 488)
        Me._ctlLine_76.Name = "_ctlLine_76"
        Me._ctlLine_76.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_76.TabIndex = 608
        Me._ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_77, CType(77, Short))
        Me._ctlLine_77.Location = New System.Drawing.Point(1, 536)
        Me._ctlLine_77.Name = "_ctlLine_77"
        Me._ctlLine_77.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_77.TabIndex = 609
        Me._ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_78, CType(78, Short))
        Me._ctlLine_78.Location = New System.Drawing.Point(1, 584)
        Me._ctlLine_78.Name = "_ctlLine_78"
        Me._ctlLine_78.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_78.TabIndex = 610
        Me._ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_79, CType(79, Short))
        Me._ctlLine_79.Location = New System.Drawing.Point(1, 632)
        Me._ctlLine_79.Name = "_ctlLine_79"
        Me._ctlLine_79.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_79.TabIndex = 611
        Me._ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_80, CType(80, Short))
        Me._ctlLine_80.Location = New System.Drawing.Point(1, 680)
        Me._ctlLine_80.Name = "_ctlLine_80"
        Me._ctlLine_80.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_80.TabIndex = 612
        Me._ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_81, CType(81, Short))
        Me._ctlLine_81.Location = New System.Drawing.Point(1, 728)
        Me._ctlLine_81.Name = "_ctlLine_81"
        Me._ctlLine_81.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_81.TabIndex = 613
        Me._ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_82, CType(82, Short))
        Me._ctlLine_82.Location = New System.Drawing.Point(1, 776)
    End Sub
#End Region
End Class
