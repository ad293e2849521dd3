Partial Class frmAccPApp2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me._TextBox_106.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_106.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(_TextBox_106, CType(106, Short))
        Me._TextBox_106.Location = New System.Drawing.Point(10, 858)
        Me._TextBox_106.MaxLength = 0
        Me._TextBox_106.Name = "_TextBox_106"
        Me._TextBox_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_106.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_106.TabIndex = 692
        Me._TextBox_107.AcceptsReturn = True
        Me._TextBox_107.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_107.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(_TextBox_107, CType(107, Short))
        Me._TextBox_107.Location = New System.Drawing.Point(10, 873)
        Me._TextBox_107.MaxLength = 0
        Me._TextBox_107.Name = "_TextBox_107"
        Me._TextBox_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_107.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_107.TabIndex = 693
        Me._TextBox_108.AcceptsReturn = True
        Me._TextBox_108.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_108.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(_TextBox_108, CType(108, Short))
        Me._TextBox_108.Location = New System.Drawing.Point(10, 889)
        Me._TextBox_108.MaxLength = 0
        Me._TextBox_108.Name = "_TextBox_108"
        Me._TextBox_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_108.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_108.TabIndex = 694
        Me._TextBox_109.AcceptsReturn = True
        Me._TextBox_109.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_109.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(_TextBox_109, CType(109, Short))
        Me._TextBox_109.Location = New System.Drawing.Point(10, 906)
        Me._TextBox_109.MaxLength = 0
        Me._TextBox_109.Name = "_TextBox_109"
        Me._TextBox_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_109.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_109.TabIndex = 695
        Me._TextBox_110.AcceptsReturn = True
        Me._TextBox_110.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_110.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_110.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(_TextBox_110, CType(110, Short))
        Me._TextBox_110.Location = New System.Drawing.Point(10, 921)
        Me._TextBox_110.MaxLength = 0
        Me._TextBox_110.Name = "_TextBox_110"
        Me._TextBox_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_110.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_110.TabIndex = 696
        Me._Check_63.BackColor = System.Drawing.Color.White
        Me._Check_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_63.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(_Check_63, CType(63, Short))
        Me._Check_63.Location = New System.Drawing.Point(-21, -5)
        Me._Check_63.Name = "_Check_63"
        Me._Check_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_63.Size = New System.Drawing.Size(13, 13)
        Me._Check_63.TabIndex = 697
        Me._Check_63.UseVisualStyleBackColor = False
        Me._Check_64.BackColor = System.Drawing.Color.White
        Me._Check_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_64.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(_Check_64, CType(64, Short))
        Me._Check_64.Location = New System.Drawing.Point(-21, -5)
        Me._Check_64.Name = "_Check_64"
        Me._Check_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_64.Size = New System.Drawing.Size(13, 13)
        Me._Check_64.TabIndex = 698
        Me._Check_64.UseVisualStyleBackColor = False
        Me._TextBox_111.AcceptsReturn = True
        Me._TextBox_111.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_111.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(_TextBox_111, CType(111, Short))
        Me._TextBox_111.Location = New System.Drawing.Point(573, -17)
        Me._TextBox_111.MaxLength = 0
        Me._TextBox_111.Name = "_TextBox_111"
        Me._TextBox_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_111.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_111.TabIndex = 699
        Me._TextBox_111.Visible = False
        Me._Check_65.BackColor = System.Drawing.Color.White
        Me._Check_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_65.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(_Check_65, CType(65, Short))
        Me._Check_65.Location = New System.Drawing.Point(-21, -5)
        Me._Check_65.Name = "_Check_65"
        Me._Check_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_65.Size = New System.Drawing.Size(13, 13)
        Me._Check_65.TabIndex = 700
        Me._Check_65.UseVisualStyleBackColor = False
        Me._Check_66.BackColor = System.Drawing.Color.White
        Me._Check_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_66.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(_Check_66, CType(66, Short))
        Me._Check_66.Location = New System.Drawing.Point(-21, -5)
        Me._Check_66.Name = "_Check_66"
        Me._Check_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_66.Size = New System.Drawing.Size(13, 13)
        Me._Check_66.TabIndex = 701
        Me._Check_66.UseVisualStyleBackColor = False
        Me._Check_67.BackColor = System.Drawing.Color.White
        Me._Check_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_67.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(_Check_67, CType(67, Short))
        Me._Check_67.Location = New System.Drawing.Point(-21, -5)
        Me._Check_67.Name = "_Check_67"
        Me._Check_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_67.Size = New System.Drawing.Size(13, 13)
        Me._Check_67.TabIndex = 702
        Me._Check_67.UseVisualStyleBackColor = False
        Me._Check_68.BackColor = System.Drawing.Color.White
        Me._Check_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_68.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(_Check_68, CType(68, Short))
        Me._Check_68.Location = New System.Drawing.Point(-21, -5)
        Me._Check_68.Name = "_Check_68"
        Me._Check_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_68.Size = New System.Drawing.Size(13, 13)
        Me._Check_68.TabIndex = 703
        Me._Check_68.UseVisualStyleBackColor = False
        Me._Check_69.BackColor = System.Drawing.Color.White
        Me._Check_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_69.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(_Check_69, CType(69, Short))
        Me._Check_69.Location = New System.Drawing.Point(-21, -5)
        Me._Check_69.Name = "_Check_69"
        Me._Check_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_69.Size = New System.Drawing.Size(13, 13)
        Me._Check_69.TabIndex = 704
        Me._Check_69.UseVisualStyleBackColor = False
        Me._Label_115.BackColor = System.Drawing.Color.White
        Me._Label_115.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_115.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(_Label_115, CType(115, Short))
        Me._Label_115.Location = New System.Drawing.Point(11, 540)
        Me._Label_115.Name = "_Label_115"
        Me._Label_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_115.Size = New System.Drawing.Size(114, 9)
        Me._Label_115.TabIndex = 707
        Me._Label_115.Text = "BURGLAR ALARM TYPE"
        Me._Label_81.BackColor = System.Drawing.Color.White
        Me._Label_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_81.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(_Label_81, CType(81, Short))
        Me._Label_81.Location = New System.Drawing.Point(11, 411)
        Me._Label_81.Name = "_Label_81"
        Me._Label_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_81.Size = New System.Drawing.Size(90, 9)
        Me._Label_81.TabIndex = 705
        Me._Label_81.Text = "CONSTRUCTION TYPE"
        Me._ctlLabel_1.AutoSize = True
        Me._ctlLabel_1.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1, CType(1, Short))
        Me._ctlLabel_1.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_1.Name = "_ctlLabel_1"
        Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_1.TabIndex = 0
        Me._ctlLabel_2.AutoSize = True
        Me._ctlLabel_2.BackColor = System.Drawing.Color.White
        Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_2, CType(2, Short))
        Me._ctlLabel_2.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_2.Name = "_ctlLabel_2"
        Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_2.TabIndex = 1
        Me._ctlLabel_3.AutoSize = True
        Me._ctlLabel_3.BackColor = System.Drawing.Color.White
        Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_3, CType(3, Short))
        Me._ctlLabel_3.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_3.Name = "_ctlLabel_3"
        Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_3.TabIndex = 2
        Me._ctlLabel_4.AutoSize = True
        Me._ctlLabel_4.BackColor = System.Drawing.Color.White
        Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_4, CType(4, Short))
        Me._ctlLabel_4.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_4.Name = "_ctlLabel_4"
        Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_4.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_4.TabIndex = 3
        Me._ctlLabel_5.AutoSize = True
        Me._ctlLabel_5.BackColor = System.Drawing.Color.White
        Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_5, CType(5, Short))
        Me._ctlLabel_5.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_5.Name = "_ctlLabel_5"
        Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_5.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_5.TabIndex = 4
        Me._ctlLabel_6.AutoSize = True
        Me._ctlLabel_6.BackColor = System.Drawing.Color.White
        Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_6, CType(6, Short))
        Me._ctlLabel_6.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_6.Name = "_ctlLabel_6"
        Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_6.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_6.TabIndex = 5
        Me._ctlLabel_7.AutoSize = True
        Me._ctlLabel_7.BackColor = System.Drawing.Color.White
        Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_7, CType(7, Short))
        Me._ctlLabel_7.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_7.Name = "_ctlLabel_7"
        Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_7.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_7.TabIndex = 6
        Me._ctlLabel_8.AutoSize = True
        Me._ctlLabel_8.BackColor = System.Drawing.Color.White
        Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_8, CType(8, Short))
        Me._ctlLabel_8.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_8.Name = "_ctlLabel_8"
        Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_8.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_8.TabIndex = 7
        Me._ctlLabel_9.AutoSize = True
        Me._ctlLabel_9.BackColor = System.Drawing.Color.White
        Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_9, CType(9, Short))
        Me._ctlLabel_9.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_9.Name = "_ctlLabel_9"
        Me._ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_9.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_9.TabIndex = 8
        Me._ctlLabel_10.AutoSize = True
        Me._ctlLabel_10.BackColor = System.Drawing.Color.White
        Me._ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_10, CType(10, Short))
        Me._ctlLabel_10.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_10.Name = "_ctlLabel_10"
        Me._ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_10.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_10.TabIndex = 9
        Me._ctlLabel_11.AutoSize = True
        Me._ctlLabel_11.BackColor = System.Drawing.Color.White
        Me._ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_11, CType(11, Short))
        Me._ctlLabel_11.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_11.Name = "_ctlLabel_11"
        Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_11.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_11.TabIndex = 10
        Me._ctlLabel_12.AutoSize = True
        Me._ctlLabel_12.BackColor = System.Drawing.Color.White
        Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_12, CType(12, Short))
        Me._ctlLabel_12.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_12.Name = "_ctlLabel_12"
        Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_12.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_12.TabIndex = 11
        Me._ctlLabel_13.AutoSize = True
        Me._ctlLabel_13.BackColor = System.Drawing.Color.White
        Me._ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
        Me._ctlLabel_13.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_13.Name = "_ctlLabel_13"
        Me._ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_13.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_13.TabIndex = 12
        Me._ctlLabel_14.AutoSize = True
        Me._ctlLabel_14.BackColor = System.Drawing.Color.White
        Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
        Me._ctlLabel_14.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_14.Name = "_ctlLabel_14"
        Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_14.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_14.TabIndex = 13
        Me._ctlLabel_15.AutoSize = True
        Me._ctlLabel_15.BackColor = System.Drawing.Color.White
        Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
        Me._ctlLabel_15.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_15.Name = "_ctlLabel_15"
        Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_15.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_15.TabIndex = 14
        Me._ctlLabel_16.AutoSize = True
        Me._ctlLabel_16.BackColor = System.Drawing.Color.White
        Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
        Me._ctlLabel_16.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_16.Name = "_ctlLabel_16"
        Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_16.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_16.TabIndex = 15
        Me._ctlLabel_17.AutoSize = True
        Me._ctlLabel_17.BackColor = System.Drawing.Color.White
        Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_17, CType(17, Short))
        Me._ctlLabel_17.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_17.Name = "_ctlLabel_17"
        Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_17.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_17.TabIndex = 16
        Me._ctlLabel_18.AutoSize = True
        Me._ctlLabel_18.BackColor = System.Drawing.Color.White
        Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_18, CType(18, Short))
        Me._ctlLabel_18.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_18.Name = "_ctlLabel_18"
        Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_18.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_18.TabIndex = 17
        Me._ctlLabel_19.AutoSize = True
        Me._ctlLabel_19.BackColor = System.Drawing.Color.White
        Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_19, CType(19, Short))
        Me._ctlLabel_19.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_19.Name = "_ctlLabel_19"
        Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_19.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_19.TabIndex = 18
        Me._ctlLabel_20.AutoSize = True
        Me._ctlLabel_20.BackColor = System.Drawing.Color.White
        Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_20, CType(20, Short))
        Me._ctlLabel_20.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_20.Name = "_ctlLabel_20"
        Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_20.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_20.TabIndex = 19
        Me._ctlLabel_21.AutoSize = True
        Me._ctlLabel_21.BackColor = System.Drawing.Color.White
        Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_21, CType(21, Short))
        Me._ctlLabel_21.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_21.Name = "_ctlLabel_21"
        Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_21.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_21.TabIndex = 20
        Me._ctlLabel_22.AutoSize = True
        Me._ctlLabel_22.BackColor = System.Drawing.Color.White
        Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_22, CType(22, Short))
        Me._ctlLabel_22.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_22.Name = "_ctlLabel_22"
        Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_22.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_22.TabIndex = 21
        Me._ctlLabel_23.AutoSize = True
        Me._ctlLabel_23.BackColor = System.Drawing.Color.White
        Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_23, CType(23, Short))
        Me._ctlLabel_23.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_23.Name = "_ctlLabel_23"
        Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_23.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_23.TabIndex = 22
        Me._ctlLabel_24.AutoSize = True
        Me._ctlLabel_24.BackColor = System.Drawing.Color.White
        Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_24, CType(24, Short))
        Me._ctlLabel_24.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_24.Name = "_ctlLabel_24"
        Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_24.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_24.TabIndex = 23
        Me._ctlLabel_25.AutoSize = True
        Me._ctlLabel_25.BackColor = System.Drawing.Color.White
        Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_25, CType(25, Short))
        Me._ctlLabel_25.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_25.Name = "_ctlLabel_25"
        Me._ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_25.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_25.TabIndex = 24
        Me._ctlLabel_26.AutoSize = True
        Me._ctlLabel_26.BackColor = System.Drawing.Color.White
        Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_26, CType(26, Short))
        Me._ctlLabel_26.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_26.Name = "_ctlLabel_26"
        Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_26.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_26.TabIndex = 25
        Me._ctlLabel_27.AutoSize = True
        Me._ctlLabel_27.BackColor = System.Drawing.Color.White
        Me._ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_27, CType(27, Short))
        Me._ctlLabel_27.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_27.Name = "_ctlLabel_27"
        Me._ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_27.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_27.TabIndex = 26
        Me._ctlLabel_28.AutoSize = True
        Me._ctlLabel_28.BackColor = System.Drawing.Color.White
        Me._ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_28, CType(28, Short))
        Me._ctlLabel_28.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_28.Name = "_ctlLabel_28"
        Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_28.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_28.TabIndex = 27
        Me._ctlLabel_29.AutoSize = True
        Me._ctlLabel_29.BackColor = System.Drawing.Color.White
        Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_29, CType(29, Short))
        Me._ctlLabel_29.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_29.Name = "_ctlLabel_29"
        Me._ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_29.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_29.TabIndex = 28
        Me._ctlLabel_30.AutoSize = True
        Me._ctlLabel_30.BackColor = System.Drawing.Color.White
        Me._ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_30, CType(30, Short))
        Me._ctlLabel_30.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_30.Name = "_ctlLabel_30"
        Me._ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_30.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_30.TabIndex = 29
        Me._ctlLabel_31.AutoSize = True
        Me._ctlLabel_31.BackColor = System.Drawing.Color.White
        Me._ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_31, CType(31, Short))
        Me._ctlLabel_31.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_31.Name = "_ctlLabel_31"
        Me._ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_31.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_31.TabIndex = 30
        Me._ctlLabel_32.AutoSize = True
        Me._ctlLabel_32.BackColor = System.Drawing.Color.White
        Me._ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_32, CType(32, Short))
        Me._ctlLabel_32.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_32.Name = "_ctlLabel_32"
        Me._ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_32.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_32.TabIndex = 31
        Me._ctlLabel_33.AutoSize = True
        Me._ctlLabel_33.BackColor = System.Drawing.Color.White
        Me._ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_33, CType(33, Short))
        Me._ctlLabel_33.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_33.Name = "_ctlLabel_33"
        Me._ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_33.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_33.TabIndex = 32
        Me._ctlLabel_34.AutoSize = True
        Me._ctlLabel_34.BackColor = System.Drawing.Color.White
        Me._ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_34, CType(34, Short))
        Me._ctlLabel_34.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_34.Name = "_ctlLabel_34"
        Me._ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_34.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_34.TabIndex = 33
        Me._ctlLabel_35.AutoSize = True
        Me._ctlLabel_35.BackColor = System.Drawing.Color.White
        Me._ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_35, CType(35, Short))
        Me._ctlLabel_35.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_35.Name = "_ctlLabel_35"
        Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_35.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_35.TabIndex = 34
        Me._ctlLabel_36.AutoSize = True
        Me._ctlLabel_36.BackColor = System.Drawing.Color.White
        Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_36, CType(36, Short))
        Me._ctlLabel_36.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_36.Name = "_ctlLabel_36"
        Me._ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_36.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_36.TabIndex = 35
        Me._ctlLabel_37.AutoSize = True
        Me._ctlLabel_37.BackColor = System.Drawing.Color.White
        Me._ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_37, CType(37, Short))
        Me._ctlLabel_37.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_37.Name = "_ctlLabel_37"
        Me._ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_37.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_37.TabIndex = 36
        Me._ctlLabel_38.AutoSize = True
        Me._ctlLabel_38.BackColor = System.Drawing.Color.White
        Me._ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_38, CType(38, Short))
        Me._ctlLabel_38.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_38.Name = "_ctlLabel_38"
        Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_38.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_38.TabIndex = 37
        Me._ctlLabel_39.AutoSize = True
        Me._ctlLabel_39.BackColor = System.Drawing.Color.White
        Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_39, CType(39, Short))
        Me._ctlLabel_39.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_39.Name = "_ctlLabel_39"
        Me._ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_39.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_39.TabIndex = 38
        Me._ctlLabel_40.AutoSize = True
        Me._ctlLabel_40.BackColor = System.Drawing.Color.White
        Me._ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_40, CType(40, Short))
        Me._ctlLabel_40.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_40.Name = "_ctlLabel_40"
        Me._ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_40.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_40.TabIndex = 39
        Me._ctlLabel_41.AutoSize = True
        Me._ctlLabel_41.BackColor = System.Drawing.Color.White
        Me._ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_41, CType(41, Short))
        Me._ctlLabel_41.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_41.Name = "_ctlLabel_41"
        Me._ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_41.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_41.TabIndex = 40
        Me._ctlLabel_42.AutoSize = True
        Me._ctlLabel_42.BackColor = System.Drawing.Color.White
        Me._ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_42, CType(42, Short))
        Me._ctlLabel_42.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_42.Name = "_ctlLabel_42"
        Me._ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_42.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_42.TabIndex = 41
        Me._ctlLabel_43.AutoSize = True
        Me._ctlLabel_43.BackColor = System.Drawing.Color.White
        Me._ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_43, CType(43, Short))
        Me._ctlLabel_43.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_43.Name = "_ctlLabel_43"
        Me._ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_43.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_43.TabIndex = 42
        Me._ctlLabel_44.AutoSize = True
        Me._ctlLabel_44.BackColor = System.Drawing.Color.White
        Me._ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_44, CType(44, Short))
        Me._ctlLabel_44.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_44.Name = "_ctlLabel_44"
        Me._ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_44.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_44.TabIndex = 43
        Me._ctlLabel_45.AutoSize = True
        Me._ctlLabel_45.BackColor = System.Drawing.Color.White
        Me._ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_45, CType(45, Short))
        Me._ctlLabel_45.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_45.Name = "_ctlLabel_45"
        Me._ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_45.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_45.TabIndex = 44
        Me._ctlLabel_46.AutoSize = True
        Me._ctlLabel_46.BackColor = System.Drawing.Color.White
        Me._ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_46, CType(46, Short))
        Me._ctlLabel_46.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_46.Name = "_ctlLabel_46"
        Me._ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_46.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_46.TabIndex = 45
        Me._ctlLabel_47.AutoSize = True
        Me._ctlLabel_47.BackColor = System.Drawing.Color.White
        Me._ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_47, CType(47, Short))
        Me._ctlLabel_47.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_47.Name = "_ctlLabel_47"
        Me._ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_47.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_47.TabIndex = 46
        Me._ctlLabel_48.AutoSize = True
        Me._ctlLabel_48.BackColor = System.Drawing.Color.White
        Me._ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_48, CType(48, Short))
        Me._ctlLabel_48.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_48.Name = "_ctlLabel_48"
        Me._ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_48.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_48.TabIndex = 47
        Me._ctlLabel_49.AutoSize = True
        Me._ctlLabel_49.BackColor = System.Drawing.Color.White
        Me._ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_49, CType(49, Short))
        Me._ctlLabel_49.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_49.Name = "_ctlLabel_49"
        Me._ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_49.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_49.TabIndex = 48
        Me._ctlLabel_50.AutoSize = True
        Me._ctlLabel_50.BackColor = System.Drawing.Color.White
        Me._ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_50, CType(50, Short))
        Me._ctlLabel_50.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_50.Name = "_ctlLabel_50"
        Me._ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_50.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_50.TabIndex = 49
        Me._ctlLabel_51.AutoSize = True
        Me._ctlLabel_51.BackColor = System.Drawing.Color.White
        Me._ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_51, CType(51, Short))
        Me._ctlLabel_51.Location = New System.Drawing.Point(-21, -5)
        Me._ctlLabel_51.Name = "_ctlLabel_51"
        Me._ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_51.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_51.TabIndex = 50
        Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_1, CType(1, Short))
        Me._ctlLine_1.Location = New System.Drawing.Point(245, 8)
        Me._ctlLine_1.Name = "_ctlLine_1"
        Me._ctlLine_1.Size = New System.Drawing.Size(173, 1)
        Me._ctlLine_1.TabIndex = 739
        Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_2, CType(2, Short))
        Me._ctlLine_2.Location = New System.Drawing.Point(245, 8)
        Me._ctlLine_2.Name = "_ctlLine_2"
        Me._ctlLine_2.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_2.TabIndex = 740
        Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_3, CType(3, Short))
        Me._ctlLine_3.Location = New System.Drawing.Point(418, 8)
        Me._ctlLine_3.Name = "_ctlLine_3"
        Me._ctlLine_3.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_3.TabIndex = 741
        Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_4, CType(4, Short))
        Me._ctlLine_4.Location = New System.Drawing.Point(245, 24)
        Me._ctlLine_4.Name = "_ctlLine_4"
        Me._ctlLine_4.Size = New System.Drawing.Size(173, 1)
        Me._ctlLine_4.TabIndex = 742
        Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_5, CType(5, Short))
        Me._ctlLine_5.Location = New System.Drawing.Point(331, 8)
        Me._ctlLine_5.Name = "_ctlLine_5"
        Me._ctlLine_5.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_5.TabIndex = 743
        Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_6, CType(6, Short))
        Me._ctlLine_6.Location = New System.Drawing.Point(418, 8)
        Me._ctlLine_6.Name = "_ctlLine_6"
        Me._ctlLine_6.Size = New System.Drawing.Size(356, 1)
        Me._ctlLine_6.TabIndex = 744
        Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_7, CType(7, Short))
        Me._ctlLine_7.Location = New System.Drawing.Point(418, 8)
        Me._ctlLine_7.Name = "_ctlLine_7"
        Me._ctlLine_7.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_7.TabIndex = 745
        Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_8, CType(8, Short))
        Me._ctlLine_8.Location = New System.Drawing.Point(773, 8)
        Me._ctlLine_8.Name = "_ctlLine_8"
        Me._ctlLine_8.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_8.TabIndex = 746
        Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_9, CType(9, Short))
        Me._ctlLine_9.Location = New System.Drawing.Point(418, 24)
        Me._ctlLine_9.Name = "_ctlLine_9"
        Me._ctlLine_9.Size = New System.Drawing.Size(356, 1)
        Me._ctlLine_9.TabIndex = 747
        Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_10, CType(10, Short))
        Me._ctlLine_10.Location = New System.Drawing.Point(5, 24)
        Me._ctlLine_10.Name = "_ctlLine_10"
        Me._ctlLine_10.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_10.TabIndex = 748
        Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_11, CType(11, Short))
        Me._ctlLine_11.Location = New System.Drawing.Point(5, 24)
        Me._ctlLine_11.Name = "_ctlLine_11"
        Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_11.TabIndex = 749
        Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_12, CType(12, Short))
        Me._ctlLine_12.Location = New System.Drawing.Point(5, 72)
        Me._ctlLine_12.Name = "_ctlLine_12"
        Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_12.TabIndex = 750
        Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_13, CType(13, Short))
        Me._ctlLine_13.Location = New System.Drawing.Point(5, 120)
        Me._ctlLine_13.Name = "_ctlLine_13"
        Me._ctlLine_13.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_13.TabIndex = 751
        Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_14, CType(14, Short))
        Me._ctlLine_14.Location = New System.Drawing.Point(5, 168)
        Me._ctlLine_14.Name = "_ctlLine_14"
        Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_14.TabIndex = 752
        Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_15, CType(15, Short))
        Me._ctlLine_15.Location = New System.Drawing.Point(5, 216)
        Me._ctlLine_15.Name = "_ctlLine_15"
        Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_15.TabIndex = 753
        Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_16, CType(16, Short))
        Me._ctlLine_16.Location = New System.Drawing.Point(5, 264)
        Me._ctlLine_16.Name = "_ctlLine_16"
        Me._ctlLine_16.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_16.TabIndex = 754
        Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_17, CType(17, Short))
        Me._ctlLine_17.Location = New System.Drawing.Point(5, 312)
        Me._ctlLine_17.Name = "_ctlLine_17"
        Me._ctlLine_17.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_17.TabIndex = 755
        Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_18, CType(18, Short))
        Me._ctlLine_18.Location = New System.Drawing.Point(5, 360)
        Me._ctlLine_18.Name = "_ctlLine_18"
        Me._ctlLine_18.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_18.TabIndex = 756
        Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_19, CType(19, Short))
        Me._ctlLine_19.Location = New System.Drawing.Point(5, 408)
        Me._ctlLine_19.Name = "_ctlLine_19"
        Me._ctlLine_19.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_19.TabIndex = 757
        Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_20, CType(20, Short))
        Me._ctlLine_20.Location = New System.Drawing.Point(5, 456)
        Me._ctlLine_20.Name = "_ctlLine_20"
        Me._ctlLine_20.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_20.TabIndex = 758
        Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_21, CType(21, Short))
        Me._ctlLine_21.Location = New System.Drawing.Point(5, 504)
        Me._ctlLine_21.Name = "_ctlLine_21"
        Me._ctlLine_21.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_21.TabIndex = 759
        Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_22, CType(22, Short))
        Me._ctlLine_22.Location = New System.Drawing.Point(5, 552)
        Me._ctlLine_22.Name = "_ctlLine_22"
        Me._ctlLine_22.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_22.TabIndex = 760
        Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_23, CType(23, Short))
        Me._ctlLine_23.Location = New System.Drawing.Point(5, 600)
        Me._ctlLine_23.Name = "_ctlLine_23"
        Me._ctlLine_23.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_23.TabIndex = 761
        Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_24, CType(24, Short))
        Me._ctlLine_24.Location = New System.Drawing.Point(773, 24)
    End Sub
#End Region
End Class
