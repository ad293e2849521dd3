Partial Class frmAutoLoss
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._Check_23.Location = New System.Drawing.Point(527, 883)
		Me._Check_23.Name = "_Check_23"
		Me._Check_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_23.Size = New System.Drawing.Size(13, 13)
		Me._Check_23.TabIndex = 695
		Me._Check_23.UseVisualStyleBackColor = False
		Me._TextBox_111.AcceptsReturn = True
		Me._TextBox_111.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_111.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_111.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_111.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_111, CType(111, Short))
		Me._TextBox_111.Location = New System.Drawing.Point(549, 882)
		Me._TextBox_111.MaxLength = 0
		Me._TextBox_111.Name = "_TextBox_111"
		Me._TextBox_111.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_111.Size = New System.Drawing.Size(212, 13)
		Me._TextBox_111.TabIndex = 696
		Me._TextBox_112.AcceptsReturn = True
		Me._TextBox_112.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_112.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_112.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_112.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_112, CType(112, Short))
		Me._TextBox_112.Location = New System.Drawing.Point(7, 899)
		Me._TextBox_112.MaxLength = 0
		Me._TextBox_112.Name = "_TextBox_112"
		Me._TextBox_112.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_112.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_112.TabIndex = 697
		Me._TextBox_113.AcceptsReturn = True
		Me._TextBox_113.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_113.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_113.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_113.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_113.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_113, CType(113, Short))
		Me._TextBox_113.Location = New System.Drawing.Point(367, 899)
		Me._TextBox_113.MaxLength = 0
		Me._TextBox_113.Name = "_TextBox_113"
		Me._TextBox_113.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_113.Size = New System.Drawing.Size(135, 13)
		Me._TextBox_113.TabIndex = 698
		Me._Check_24.BackColor = System.Drawing.Color.White
		Me._Check_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_24, CType(24, Short))
		Me._Check_24.Location = New System.Drawing.Point(508, 899)
		Me._Check_24.Name = "_Check_24"
		Me._Check_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_24.Size = New System.Drawing.Size(13, 13)
		Me._Check_24.TabIndex = 699
		Me._Check_24.UseVisualStyleBackColor = False
		Me._Check_25.BackColor = System.Drawing.Color.White
		Me._Check_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_25, CType(25, Short))
		Me._Check_25.Location = New System.Drawing.Point(527, 899)
		Me._Check_25.Name = "_Check_25"
		Me._Check_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_25.Size = New System.Drawing.Size(13, 13)
		Me._Check_25.TabIndex = 700
		Me._Check_25.UseVisualStyleBackColor = False
		Me._TextBox_114.AcceptsReturn = True
		Me._TextBox_114.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_114.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_114.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_114.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_114, CType(114, Short))
		Me._TextBox_114.Location = New System.Drawing.Point(549, 899)
		Me._TextBox_114.MaxLength = 0
		Me._TextBox_114.Name = "_TextBox_114"
		Me._TextBox_114.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_114.Size = New System.Drawing.Size(212, 13)
		Me._TextBox_114.TabIndex = 701
		Me._TextBox_115.AcceptsReturn = True
		Me._TextBox_115.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_115.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_115.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_115.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_115, CType(115, Short))
		Me._TextBox_115.Location = New System.Drawing.Point(84, 914)
		Me._TextBox_115.MaxLength = 0
		Me._TextBox_115.Name = "_TextBox_115"
		Me._TextBox_115.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_115.Size = New System.Drawing.Size(679, 13)
		Me._TextBox_115.TabIndex = 702
		Me._TextBox_116.AcceptsReturn = True
		Me._TextBox_116.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_116.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_116.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_116.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_116, CType(116, Short))
		Me._TextBox_116.Location = New System.Drawing.Point(84, 930)
		Me._TextBox_116.MaxLength = 0
		Me._TextBox_116.Name = "_TextBox_116"
		Me._TextBox_116.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_116.Size = New System.Drawing.Size(679, 13)
		Me._TextBox_116.TabIndex = 703
		Me._TextBox_117.AcceptsReturn = True
		Me._TextBox_117.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_117.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_117.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_117.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_117, CType(117, Short))
		Me._TextBox_117.Location = New System.Drawing.Point(7, 962)
		Me._TextBox_117.MaxLength = 0
		Me._TextBox_117.Name = "_TextBox_117"
		Me._TextBox_117.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_117.Size = New System.Drawing.Size(135, 13)
		Me._TextBox_117.TabIndex = 704
		Me._TextBox_118.AcceptsReturn = True
		Me._TextBox_118.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_118.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_118.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_118.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_118, CType(118, Short))
		Me._TextBox_118.Location = New System.Drawing.Point(151, 962)
		Me._TextBox_118.MaxLength = 0
		Me._TextBox_118.Name = "_TextBox_118"
		Me._TextBox_118.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_118.Size = New System.Drawing.Size(135, 13)
		Me._TextBox_118.TabIndex = 705
		Me._TextBox_119.AcceptsReturn = True
		Me._TextBox_119.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_119.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_119.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_119.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_119, CType(119, Short))
		Me._TextBox_119.Location = New System.Drawing.Point(295, 962)
		Me._TextBox_119.MaxLength = 0
		Me._TextBox_119.Name = "_TextBox_119"
		Me._TextBox_119.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_119.Size = New System.Drawing.Size(231, 13)
		Me._TextBox_119.TabIndex = 706
		Me._TextBox_120.AcceptsReturn = True
		Me._TextBox_120.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_120.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_120.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_120.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_120, CType(120, Short))
		Me._TextBox_120.Location = New System.Drawing.Point(535, 962)
		Me._TextBox_120.MaxLength = 0
		Me._TextBox_120.Name = "_TextBox_120"
		Me._TextBox_120.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_120.Size = New System.Drawing.Size(231, 13)
		Me._TextBox_120.TabIndex = 707
		Me._TextBox_121.AcceptsReturn = True
		Me._TextBox_121.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_121.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_121.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_121.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_121, CType(121, Short))
		Me._TextBox_121.Location = New System.Drawing.Point(404, -2)
		Me._TextBox_121.MaxLength = 0
		Me._TextBox_121.Name = "_TextBox_121"
		Me._TextBox_121.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_121.Size = New System.Drawing.Size(80, 13)
		Me._TextBox_121.TabIndex = 708
		Me._TextBox_121.Visible = False
		Me._TextBox_122.AcceptsReturn = True
		Me._TextBox_122.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_122.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_122.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_122.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_122, CType(122, Short))
		Me._TextBox_122.Location = New System.Drawing.Point(356, -2)
		Me._TextBox_122.MaxLength = 0
		Me._TextBox_122.Name = "_TextBox_122"
		Me._TextBox_122.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_122.Size = New System.Drawing.Size(80, 13)
		Me._TextBox_122.TabIndex = 709
		Me._TextBox_122.Visible = False
		Me._TextBox_123.AcceptsReturn = True
		Me._TextBox_123.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_123.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_123.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_123.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_123, CType(123, Short))
		Me._TextBox_123.Location = New System.Drawing.Point(318, -2)
		Me._TextBox_123.MaxLength = 0
		Me._TextBox_123.Name = "_TextBox_123"
		Me._TextBox_123.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_123.Size = New System.Drawing.Size(80, 13)
		Me._TextBox_123.TabIndex = 710
		Me._TextBox_123.Visible = False
		Me._TextBox_124.AcceptsReturn = True
		Me._TextBox_124.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_124.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_124.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_124.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_124, CType(124, Short))
		Me._TextBox_124.Location = New System.Drawing.Point(458, -2)
		Me._TextBox_124.MaxLength = 0
		Me._TextBox_124.Name = "_TextBox_124"
		Me._TextBox_124.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_124.Size = New System.Drawing.Size(80, 13)
		Me._TextBox_124.TabIndex = 711
		Me._TextBox_124.Visible = False
		Me._ctlLabel_1.AutoSize = True
		Me._ctlLabel_1.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1, CType(1, Short))
		Me._ctlLabel_1.Location = New System.Drawing.Point(-22, -6)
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
		Me._ctlLabel_2.Location = New System.Drawing.Point(-22, -6)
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
		Me._ctlLabel_3.Location = New System.Drawing.Point(-22, -6)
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
		Me._ctlLabel_4.Location = New System.Drawing.Point(-22, -6)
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
		Me._ctlLabel_5.Location = New System.Drawing.Point(-22, -6)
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
		Me._ctlLabel_6.Location = New System.Drawing.Point(-22, -6)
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
		Me._ctlLabel_7.Location = New System.Drawing.Point(-22, -6)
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
		Me._ctlLabel_8.Location = New System.Drawing.Point(-22, -6)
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
		Me._ctlLabel_9.Location = New System.Drawing.Point(-22, -6)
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
		Me._ctlLabel_10.Location = New System.Drawing.Point(-22, -6)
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
		Me._ctlLabel_11.Location = New System.Drawing.Point(-22, -6)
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
		Me._ctlLabel_12.Location = New System.Drawing.Point(-22, -6)
		Me._ctlLabel_12.Name = "_ctlLabel_12"
		Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_12.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_12.TabIndex = 11
		Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_1, CType(1, Short))
		Me._ctlLine_1.Location = New System.Drawing.Point(2, 1)
		Me._ctlLine_1.Name = "_ctlLine_1"
		Me._ctlLine_1.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_1.TabIndex = 713
		Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_2, CType(2, Short))
		Me._ctlLine_2.Location = New System.Drawing.Point(2, 1)
		Me._ctlLine_2.Name = "_ctlLine_2"
		Me._ctlLine_2.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_2.TabIndex = 714
		Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_3, CType(3, Short))
		Me._ctlLine_3.Location = New System.Drawing.Point(770, 1)
		Me._ctlLine_3.Name = "_ctlLine_3"
		Me._ctlLine_3.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_3.TabIndex = 715
		Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_4, CType(4, Short))
		Me._ctlLine_4.Location = New System.Drawing.Point(2, 33)
		Me._ctlLine_4.Name = "_ctlLine_4"
		Me._ctlLine_4.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_4.TabIndex = 716
		Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_5, CType(5, Short))
		Me._ctlLine_5.Location = New System.Drawing.Point(655, 1)
		Me._ctlLine_5.Name = "_ctlLine_5"
		Me._ctlLine_5.Size = New System.Drawing.Size(100, 1)
		Me._ctlLine_5.TabIndex = 717
		Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_6, CType(6, Short))
		Me._ctlLine_6.Location = New System.Drawing.Point(655, 1)
		Me._ctlLine_6.Name = "_ctlLine_6"
		Me._ctlLine_6.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_6.TabIndex = 718
		Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_7, CType(7, Short))
		Me._ctlLine_7.Location = New System.Drawing.Point(770, 1)
		Me._ctlLine_7.Name = "_ctlLine_7"
		Me._ctlLine_7.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_7.TabIndex = 719
		Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_8, CType(8, Short))
		Me._ctlLine_8.Location = New System.Drawing.Point(655, 33)
		Me._ctlLine_8.Name = "_ctlLine_8"
		Me._ctlLine_8.Size = New System.Drawing.Size(116, 1)
		Me._ctlLine_8.TabIndex = 720
		Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_9, CType(9, Short))
		Me._ctlLine_9.Location = New System.Drawing.Point(18, 25)
		Me._ctlLine_9.Name = "_ctlLine_9"
		Me._ctlLine_9.Size = New System.Drawing.Size(73, 1)
		Me._ctlLine_9.TabIndex = 721
		Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_10, CType(10, Short))
		Me._ctlLine_10.Location = New System.Drawing.Point(2, 33)
		Me._ctlLine_10.Name = "_ctlLine_10"
		Me._ctlLine_10.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_10.TabIndex = 722
		Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_11, CType(11, Short))
		Me._ctlLine_11.Location = New System.Drawing.Point(2, 33)
		Me._ctlLine_11.Name = "_ctlLine_11"
		Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_11.TabIndex = 723
		Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_12, CType(12, Short))
		Me._ctlLine_12.Location = New System.Drawing.Point(2, 81)
		Me._ctlLine_12.Name = "_ctlLine_12"
		Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_12.TabIndex = 724
		Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_13, CType(13, Short))
		Me._ctlLine_13.Location = New System.Drawing.Point(2, 129)
		Me._ctlLine_13.Name = "_ctlLine_13"
		Me._ctlLine_13.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_13.TabIndex = 725
		Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_14, CType(14, Short))
		Me._ctlLine_14.Location = New System.Drawing.Point(304, 33)
		Me._ctlLine_14.Name = "_ctlLine_14"
		Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_14.TabIndex = 726
		Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_15, CType(15, Short))
		Me._ctlLine_15.Location = New System.Drawing.Point(304, 81)
		Me._ctlLine_15.Name = "_ctlLine_15"
		Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_15.TabIndex = 727
		Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_16, CType(16, Short))
		Me._ctlLine_16.Location = New System.Drawing.Point(304, 129)
		Me._ctlLine_16.Name = "_ctlLine_16"
		Me._ctlLine_16.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_16.TabIndex = 728
		Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_17, CType(17, Short))
		Me._ctlLine_17.Location = New System.Drawing.Point(2, 145)
		Me._ctlLine_17.Name = "_ctlLine_17"
		Me._ctlLine_17.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_17.TabIndex = 729
		Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_18, CType(18, Short))
		Me._ctlLine_18.Location = New System.Drawing.Point(64, 33)
		Me._ctlLine_18.Name = "_ctlLine_18"
		Me._ctlLine_18.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_18.TabIndex = 730
		Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_19, CType(19, Short))
		Me._ctlLine_19.Location = New System.Drawing.Point(304, 33)
		Me._ctlLine_19.Name = "_ctlLine_19"
		Me._ctlLine_19.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_19.TabIndex = 731
		Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_20, CType(20, Short))
		Me._ctlLine_20.Location = New System.Drawing.Point(304, 33)
		Me._ctlLine_20.Name = "_ctlLine_20"
		Me._ctlLine_20.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_20.TabIndex = 732
		Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_21, CType(21, Short))
		Me._ctlLine_21.Location = New System.Drawing.Point(304, 33)
		Me._ctlLine_21.Name = "_ctlLine_21"
		Me._ctlLine_21.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_21.TabIndex = 733
		Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_22, CType(22, Short))
		Me._ctlLine_22.Location = New System.Drawing.Point(304, 81)
		Me._ctlLine_22.Name = "_ctlLine_22"
		Me._ctlLine_22.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_22.TabIndex = 734
		Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_23, CType(23, Short))
		Me._ctlLine_23.Location = New System.Drawing.Point(304, 129)
		Me._ctlLine_23.Name = "_ctlLine_23"
		Me._ctlLine_23.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_23.TabIndex = 735
		Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_24, CType(24, Short))
		Me._ctlLine_24.Location = New System.Drawing.Point(770, 33)
		Me._ctlLine_24.Name = "_ctlLine_24"
		Me._ctlLine_24.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_24.TabIndex = 736
		Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_25, CType(25, Short))
		Me._ctlLine_25.Location = New System.Drawing.Point(770, 81)
		Me._ctlLine_25.Name = "_ctlLine_25"
		Me._ctlLine_25.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_25.TabIndex = 737
		Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_26, CType(26, Short))
		Me._ctlLine_26.Location = New System.Drawing.Point(770, 129)
		Me._ctlLine_26.Name = "_ctlLine_26"
		Me._ctlLine_26.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_26.TabIndex = 738
		Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_27, CType(27, Short))
		Me._ctlLine_27.Location = New System.Drawing.Point(304, 145)
		Me._ctlLine_27.Name = "_ctlLine_27"
		Me._ctlLine_27.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_27.TabIndex = 739
		Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_28, CType(28, Short))
		Me._ctlLine_28.Location = New System.Drawing.Point(391, 33)
		Me._ctlLine_28.Name = "_ctlLine_28"
		Me._ctlLine_28.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_28.TabIndex = 740
		Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_29, CType(29, Short))
		Me._ctlLine_29.Location = New System.Drawing.Point(554, 33)
		Me._ctlLine_29.Name = "_ctlLine_29"
		Me._ctlLine_29.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_29.TabIndex = 741
		Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_30, CType(30, Short))
		Me._ctlLine_30.Location = New System.Drawing.Point(64, 49)
		Me._ctlLine_30.Name = "_ctlLine_30"
		Me._ctlLine_30.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_30.TabIndex = 742
		Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_31, CType(31, Short))
		Me._ctlLine_31.Location = New System.Drawing.Point(64, 49)
		Me._ctlLine_31.Name = "_ctlLine_31"
		Me._ctlLine_31.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_31.TabIndex = 743
		Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_32, CType(32, Short))
		Me._ctlLine_32.Location = New System.Drawing.Point(391, 49)
		Me._ctlLine_32.Name = "_ctlLine_32"
		Me._ctlLine_32.Size = New System.Drawing.Size(164, 1)
		Me._ctlLine_32.TabIndex = 744
		Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_33, CType(33, Short))
		Me._ctlLine_33.Location = New System.Drawing.Point(64, 65)
		Me._ctlLine_33.Name = "_ctlLine_33"
		Me._ctlLine_33.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_33.TabIndex = 745
		Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_34, CType(34, Short))
		Me._ctlLine_34.Location = New System.Drawing.Point(304, 81)
		Me._ctlLine_34.Name = "_ctlLine_34"
		Me._ctlLine_34.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_34.TabIndex = 746
		Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_35, CType(35, Short))
		Me._ctlLine_35.Location = New System.Drawing.Point(304, 81)
		Me._ctlLine_35.Name = "_ctlLine_35"
		Me._ctlLine_35.Size = New System.Drawing.Size(250, 1)
		Me._ctlLine_35.TabIndex = 747
		Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_36, CType(36, Short))
		Me._ctlLine_36.Location = New System.Drawing.Point(429, 81)
		Me._ctlLine_36.Name = "_ctlLine_36"
		Me._ctlLine_36.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_36.TabIndex = 748
		Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_37, CType(37, Short))
		Me._ctlLine_37.Location = New System.Drawing.Point(429, 81)
		Me._ctlLine_37.Name = "_ctlLine_37"
		Me._ctlLine_37.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_37.TabIndex = 749
		Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_38, CType(38, Short))
		Me._ctlLine_38.Location = New System.Drawing.Point(554, 81)
		Me._ctlLine_38.Name = "_ctlLine_38"
		Me._ctlLine_38.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_38.TabIndex = 750
		Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_39, CType(39, Short))
		Me._ctlLine_39.Location = New System.Drawing.Point(554, 81)
		Me._ctlLine_39.Name = "_ctlLine_39"
		Me._ctlLine_39.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_39.TabIndex = 751
		Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_40, CType(40, Short))
		Me._ctlLine_40.Location = New System.Drawing.Point(554, 81)
		Me._ctlLine_40.Name = "_ctlLine_40"
		Me._ctlLine_40.Size = New System.Drawing.Size(216, 1)
		Me._ctlLine_40.TabIndex = 752
		Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_41, CType(41, Short))
		Me._ctlLine_41.Location = New System.Drawing.Point(708, 81)
		Me._ctlLine_41.Name = "_ctlLine_41"
		Me._ctlLine_41.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_41.TabIndex = 753
		Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_42, CType(42, Short))
		Me._ctlLine_42.Location = New System.Drawing.Point(2, 113)
		Me._ctlLine_42.Name = "_ctlLine_42"
		Me._ctlLine_42.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_42.TabIndex = 754
		Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_43, CType(43, Short))
		Me._ctlLine_43.Location = New System.Drawing.Point(2, 113)
		Me._ctlLine_43.Name = "_ctlLine_43"
		Me._ctlLine_43.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_43.TabIndex = 755
		Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_44, CType(44, Short))
		Me._ctlLine_44.Location = New System.Drawing.Point(151, 113)
		Me._ctlLine_44.Name = "_ctlLine_44"
		Me._ctlLine_44.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_44.TabIndex = 756
		Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_45, CType(45, Short))
		Me._ctlLine_45.Location = New System.Drawing.Point(304, 113)
		Me._ctlLine_45.Name = "_ctlLine_45"
		Me._ctlLine_45.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_45.TabIndex = 757
		Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_46, CType(46, Short))
		Me._ctlLine_46.Location = New System.Drawing.Point(304, 113)
		Me._ctlLine_46.Name = "_ctlLine_46"
		Me._ctlLine_46.Size = New System.Drawing.Size(125, 1)
		Me._ctlLine_46.TabIndex = 758
		Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_47, CType(47, Short))
		Me._ctlLine_47.Location = New System.Drawing.Point(405, 113)
		Me._ctlLine_47.Name = "_ctlLine_47"
		Me._ctlLine_47.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_47.TabIndex = 759
		Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_48, CType(48, Short))
		Me._ctlLine_48.Location = New System.Drawing.Point(429, 113)
		Me._ctlLine_48.Name = "_ctlLine_48"
		Me._ctlLine_48.Size = New System.Drawing.Size(125, 1)
		Me._ctlLine_48.TabIndex = 760
		Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_49, CType(49, Short))
		Me._ctlLine_49.Location = New System.Drawing.Point(506, 113)
		Me._ctlLine_49.Name = "_ctlLine_49"
		Me._ctlLine_49.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_49.TabIndex = 761
		Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_50, CType(50, Short))
		Me._ctlLine_50.Location = New System.Drawing.Point(554, 113)
		Me._ctlLine_50.Name = "_ctlLine_50"
		Me._ctlLine_50.Size = New System.Drawing.Size(154, 1)
		Me._ctlLine_50.TabIndex = 762
		Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_51, CType(51, Short))
		Me._ctlLine_51.Location = New System.Drawing.Point(650, 113)
		Me._ctlLine_51.Name = "_ctlLine_51"
		Me._ctlLine_51.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_51.TabIndex = 763
		Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_52, CType(52, Short))
		Me._ctlLine_52.Location = New System.Drawing.Point(669, 113)
		Me._ctlLine_52.Name = "_ctlLine_52"
		Me._ctlLine_52.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_52.TabIndex = 764
		Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_53, CType(53, Short))
		Me._ctlLine_53.Location = New System.Drawing.Point(688, 113)
		Me._ctlLine_53.Name = "_ctlLine_53"
		Me._ctlLine_53.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_53.TabIndex = 765
		Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_54, CType(54, Short))
		Me._ctlLine_54.Location = New System.Drawing.Point(708, 113)
		Me._ctlLine_54.Name = "_ctlLine_54"
		Me._ctlLine_54.Size = New System.Drawing.Size(63, 1)
		Me._ctlLine_54.TabIndex = 766
		Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_55, CType(55, Short))
		Me._ctlLine_55.Location = New System.Drawing.Point(2, 129)
		Me._ctlLine_55.Name = "_ctlLine_55"
		Me._ctlLine_55.Size = New System.Drawing.Size(149, 1)
		Me._ctlLine_55.TabIndex = 767
		Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_56, CType(56, Short))
		Me._ctlLine_56.Location = New System.Drawing.Point(2, 129)
		Me._ctlLine_56.Name = "_ctlLine_56"
		Me._ctlLine_56.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_56.TabIndex = 768
		Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_57, CType(57, Short))
		Me._ctlLine_57.Location = New System.Drawing.Point(151, 129)
		Me._ctlLine_57.Name = "_ctlLine_57"
		Me._ctlLine_57.Size = New System.Drawing.Size(154, 1)
		Me._ctlLine_57.TabIndex = 769
		Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_58, CType(58, Short))
		Me._ctlLine_58.Location = New System.Drawing.Point(592, 129)
		Me._ctlLine_58.Name = "_ctlLine_58"
		Me._ctlLine_58.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_58.TabIndex = 770
		Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_59, CType(59, Short))
		Me._ctlLine_59.Location = New System.Drawing.Point(650, 129)
		Me._ctlLine_59.Name = "_ctlLine_59"
		Me._ctlLine_59.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_59.TabIndex = 771
		Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_60, CType(60, Short))
		Me._ctlLine_60.Location = New System.Drawing.Point(688, 129)
		Me._ctlLine_60.Name = "_ctlLine_60"
		Me._ctlLine_60.Size = New System.Drawing.Size(82, 1)
		Me._ctlLine_60.TabIndex = 772
		Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_61, CType(61, Short))
		Me._ctlLine_61.Location = New System.Drawing.Point(708, 129)
		Me._ctlLine_61.Name = "_ctlLine_61"
		Me._ctlLine_61.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_61.TabIndex = 773
		Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_62, CType(62, Short))
		Me._ctlLine_62.Location = New System.Drawing.Point(727, 129)
		Me._ctlLine_62.Name = "_ctlLine_62"
		Me._ctlLine_62.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_62.TabIndex = 774
		Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_63, CType(63, Short))
		Me._ctlLine_63.Location = New System.Drawing.Point(746, 129)
		Me._ctlLine_63.Name = "_ctlLine_63"
		Me._ctlLine_63.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_63.TabIndex = 775
		Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_64, CType(64, Short))
		Me._ctlLine_64.Location = New System.Drawing.Point(2, 145)
		Me._ctlLine_64.Name = "_ctlLine_64"
		Me._ctlLine_64.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_64.TabIndex = 776
		Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_65, CType(65, Short))
		Me._ctlLine_65.Location = New System.Drawing.Point(304, 145)
		Me._ctlLine_65.Name = "_ctlLine_65"
		Me._ctlLine_65.Size = New System.Drawing.Size(101, 1)
		Me._ctlLine_65.TabIndex = 777
		Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_66, CType(66, Short))
		Me._ctlLine_66.Location = New System.Drawing.Point(405, 145)
		Me._ctlLine_66.Name = "_ctlLine_66"
		Me._ctlLine_66.Size = New System.Drawing.Size(101, 1)
		Me._ctlLine_66.TabIndex = 778
		Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_67, CType(67, Short))
		Me._ctlLine_67.Location = New System.Drawing.Point(448, 145)
		Me._ctlLine_67.Name = "_ctlLine_67"
		Me._ctlLine_67.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_67.TabIndex = 779
		Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_68, CType(68, Short))
		Me._ctlLine_68.Location = New System.Drawing.Point(448, 145)
		Me._ctlLine_68.Name = "_ctlLine_68"
		Me._ctlLine_68.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_68.TabIndex = 780
		Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_69, CType(69, Short))
		Me._ctlLine_69.Location = New System.Drawing.Point(468, 145)
		Me._ctlLine_69.Name = "_ctlLine_69"
		Me._ctlLine_69.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_69.TabIndex = 781
		Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_70, CType(70, Short))
		Me._ctlLine_70.Location = New System.Drawing.Point(448, 161)
		Me._ctlLine_70.Name = "_ctlLine_70"
		Me._ctlLine_70.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_70.TabIndex = 782
		Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_71, CType(71, Short))
		Me._ctlLine_71.Location = New System.Drawing.Point(506, 145)
		Me._ctlLine_71.Name = "_ctlLine_71"
		Me._ctlLine_71.Size = New System.Drawing.Size(183, 1)
		Me._ctlLine_71.TabIndex = 783
		Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_72, CType(72, Short))
		Me._ctlLine_72.Location = New System.Drawing.Point(688, 145)
		Me._ctlLine_72.Name = "_ctlLine_72"
		Me._ctlLine_72.Size = New System.Drawing.Size(82, 1)
		Me._ctlLine_72.TabIndex = 784
		Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_73, CType(73, Short))
		Me._ctlLine_73.Location = New System.Drawing.Point(2, 161)
		Me._ctlLine_73.Name = "_ctlLine_73"
		Me._ctlLine_73.Size = New System.Drawing.Size(332, 1)
		Me._ctlLine_73.TabIndex = 785
		Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_74, CType(74, Short))
		Me._ctlLine_74.Location = New System.Drawing.Point(2, 161)
		Me._ctlLine_74.Name = "_ctlLine_74"
		Me._ctlLine_74.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_74.TabIndex = 786
		Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_75, CType(75, Short))
		Me._ctlLine_75.Location = New System.Drawing.Point(2, 209)
		Me._ctlLine_75.Name = "_ctlLine_75"
		Me._ctlLine_75.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_75.TabIndex = 787
		Me._ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_76, CType(76, Short))
		Me._ctlLine_76.Location = New System.Drawing.Point(2, 257)
		Me._ctlLine_76.Name = "_ctlLine_76"
		Me._ctlLine_76.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_76.TabIndex = 788
		Me._ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_77, CType(77, Short))
		Me._ctlLine_77.Location = New System.Drawing.Point(333, 161)
		Me._ctlLine_77.Name = "_ctlLine_77"
		Me._ctlLine_77.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_77.TabIndex = 789
		Me._ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_78, CType(78, Short))
		Me._ctlLine_78.Location = New System.Drawing.Point(333, 209)
		Me._ctlLine_78.Name = "_ctlLine_78"
		Me._ctlLine_78.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_78.TabIndex = 790
		Me._ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_79, CType(79, Short))
		Me._ctlLine_79.Location = New System.Drawing.Point(333, 257)
		Me._ctlLine_79.Name = "_ctlLine_79"
		Me._ctlLine_79.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_79.TabIndex = 791
		Me._ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_80, CType(80, Short))
		Me._ctlLine_80.Location = New System.Drawing.Point(2, 273)
		Me._ctlLine_80.Name = "_ctlLine_80"
		Me._ctlLine_80.Size = New System.Drawing.Size(332, 1)
		Me._ctlLine_80.TabIndex = 792
		Me._ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_81, CType(81, Short))
		Me._ctlLine_81.Location = New System.Drawing.Point(151, 161)
		Me._ctlLine_81.Name = "_ctlLine_81"
		Me._ctlLine_81.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_81.TabIndex = 793
		Me._ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_82, CType(82, Short))
		Me._ctlLine_82.Location = New System.Drawing.Point(333, 161)
		Me._ctlLine_82.Name = "_ctlLine_82"
		Me._ctlLine_82.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_82.TabIndex = 794
		Me._ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_83, CType(83, Short))
		Me._ctlLine_83.Location = New System.Drawing.Point(333, 209)
		Me._ctlLine_83.Name = "_ctlLine_83"
		Me._ctlLine_83.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_83.TabIndex = 795
		Me._ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_84, CType(84, Short))
		Me._ctlLine_84.Location = New System.Drawing.Point(333, 161)
		Me._ctlLine_84.Name = "_ctlLine_84"
		Me._ctlLine_84.Size = New System.Drawing.Size(437, 1)
		Me._ctlLine_84.TabIndex = 796
		Me._ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_85, CType(85, Short))
		Me._ctlLine_85.Location = New System.Drawing.Point(333, 161)
		Me._ctlLine_85.Name = "_ctlLine_85"
		Me._ctlLine_85.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_85.TabIndex = 797
		Me._ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_86, CType(86, Short))
		Me._ctlLine_86.Location = New System.Drawing.Point(333, 209)
		Me._ctlLine_86.Name = "_ctlLine_86"
		Me._ctlLine_86.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_86.TabIndex = 798
		Me._ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_87, CType(87, Short))
		Me._ctlLine_87.Location = New System.Drawing.Point(333, 257)
		Me._ctlLine_87.Name = "_ctlLine_87"
		Me._ctlLine_87.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_87.TabIndex = 799
		Me._ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_88, CType(88, Short))
		Me._ctlLine_88.Location = New System.Drawing.Point(770, 161)
		Me._ctlLine_88.Name = "_ctlLine_88"
		Me._ctlLine_88.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_88.TabIndex = 800
		Me._ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_89, CType(89, Short))
		Me._ctlLine_89.Location = New System.Drawing.Point(770, 209)
		Me._ctlLine_89.Name = "_ctlLine_89"
		Me._ctlLine_89.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_89.TabIndex = 801
		Me._ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_90, CType(90, Short))
		Me._ctlLine_90.Location = New System.Drawing.Point(770, 257)
		Me._ctlLine_90.Name = "_ctlLine_90"
		Me._ctlLine_90.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_90.TabIndex = 802
		Me._ctlLine_91.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_91, CType(91, Short))
		Me._ctlLine_91.Location = New System.Drawing.Point(333, 273)
		Me._ctlLine_91.Name = "_ctlLine_91"
		Me._ctlLine_91.Size = New System.Drawing.Size(437, 1)
		Me._ctlLine_91.TabIndex = 803
		Me._ctlLine_92.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_92, CType(92, Short))
		Me._ctlLine_92.Location = New System.Drawing.Point(669, 161)
		Me._ctlLine_92.Name = "_ctlLine_92"
		Me._ctlLine_92.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_92.TabIndex = 804
		Me._ctlLine_93.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_93, CType(93, Short))
		Me._ctlLine_93.Location = New System.Drawing.Point(669, 209)
		Me._ctlLine_93.Name = "_ctlLine_93"
		Me._ctlLine_93.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_93.TabIndex = 805
		Me._ctlLine_94.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_94, CType(94, Short))
		Me._ctlLine_94.Location = New System.Drawing.Point(151, 177)
		Me._ctlLine_94.Name = "_ctlLine_94"
		Me._ctlLine_94.Size = New System.Drawing.Size(183, 1)
		Me._ctlLine_94.TabIndex = 806
		Me._ctlLine_95.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_95, CType(95, Short))
		Me._ctlLine_95.Location = New System.Drawing.Point(669, 225)
		Me._ctlLine_95.Name = "_ctlLine_95"
		Me._ctlLine_95.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_95.TabIndex = 807
		Me._ctlLine_96.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_96, CType(96, Short))
		Me._ctlLine_96.Location = New System.Drawing.Point(669, 225)
		Me._ctlLine_96.Name = "_ctlLine_96"
		Me._ctlLine_96.Size = New System.Drawing.Size(101, 1)
		Me._ctlLine_96.TabIndex = 808
		Me._ctlLine_97.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_97, CType(97, Short))
		Me._ctlLine_97.Location = New System.Drawing.Point(2, 241)
		Me._ctlLine_97.Name = "_ctlLine_97"
		Me._ctlLine_97.Size = New System.Drawing.Size(332, 1)
		Me._ctlLine_97.TabIndex = 809
		Me._ctlLine_98.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_98, CType(98, Short))
		Me._ctlLine_98.Location = New System.Drawing.Point(2, 241)
		Me._ctlLine_98.Name = "_ctlLine_98"
		Me._ctlLine_98.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_98.TabIndex = 810
		Me._ctlLine_99.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_99, CType(99, Short))
		Me._ctlLine_99.Location = New System.Drawing.Point(160, 241)
		Me._ctlLine_99.Name = "_ctlLine_99"
		Me._ctlLine_99.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_99.TabIndex = 811
		Me._ctlLine_100.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_100, CType(100, Short))
		Me._ctlLine_100.Location = New System.Drawing.Point(333, 241)
		Me._ctlLine_100.Name = "_ctlLine_100"
		Me._ctlLine_100.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_100.TabIndex = 812
		Me._ctlLine_101.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_101, CType(101, Short))
		Me._ctlLine_101.Location = New System.Drawing.Point(333, 241)
		Me._ctlLine_101.Name = "_ctlLine_101"
		Me._ctlLine_101.Size = New System.Drawing.Size(336, 1)
		Me._ctlLine_101.TabIndex = 813
		Me._ctlLine_102.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_102, CType(102, Short))
		Me._ctlLine_102.Location = New System.Drawing.Point(496, 241)
	End Sub
#End Region
End Class
