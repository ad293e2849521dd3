Partial Class frmWorkP1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart4()
		Me._TextBox_114.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_114.TabIndex = 486
		Me._TextBox_115.AcceptsReturn = True
		Me._TextBox_115.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_115.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_115.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_115.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(Me._TextBox_115, CType(115, Short))
		Me._TextBox_115.Location = New System.Drawing.Point(8, 944)
		Me._TextBox_115.MaxLength = 0
		Me._TextBox_115.Name = "_TextBox_115"
		Me._TextBox_115.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_115.Size = New System.Drawing.Size(452, 13)
		Me._TextBox_115.TabIndex = 487
		Me._TextBox_116.AcceptsReturn = True
		Me._TextBox_116.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_116.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_116.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_116.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(Me._TextBox_116, CType(116, Short))
		Me._TextBox_116.Location = New System.Drawing.Point(608, 944)
		Me._TextBox_116.MaxLength = 0
		Me._TextBox_116.Name = "_TextBox_116"
		Me._TextBox_116.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_116.Size = New System.Drawing.Size(48, 13)
		Me._TextBox_116.TabIndex = 488
		Me._TextBox_117.AcceptsReturn = True
		Me._TextBox_117.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_117.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_117.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_117.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(Me._TextBox_117, CType(117, Short))
		Me._TextBox_117.Location = New System.Drawing.Point(681, 944)
		Me._TextBox_117.MaxLength = 0
		Me._TextBox_117.Name = "_TextBox_117"
		Me._TextBox_117.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_117.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_117.TabIndex = 489
		Me._TextBox_118.AcceptsReturn = True
		Me._TextBox_118.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_118.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_118.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_118.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(Me._TextBox_118, CType(118, Short))
		Me._TextBox_118.Location = New System.Drawing.Point(8, 961)
		Me._TextBox_118.MaxLength = 0
		Me._TextBox_118.Name = "_TextBox_118"
		Me._TextBox_118.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_118.Size = New System.Drawing.Size(452, 13)
		Me._TextBox_118.TabIndex = 490
		Me._TextBox_119.AcceptsReturn = True
		Me._TextBox_119.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_119.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_119.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_119.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(Me._TextBox_119, CType(119, Short))
		Me._TextBox_119.Location = New System.Drawing.Point(128, 976)
		Me._TextBox_119.MaxLength = 0
		Me._TextBox_119.Name = "_TextBox_119"
		Me._TextBox_119.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_119.Size = New System.Drawing.Size(96, 13)
		Me._TextBox_119.TabIndex = 491
		Me._TextBox_120.AcceptsReturn = True
		Me._TextBox_120.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_120.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_120.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_120.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(Me._TextBox_120, CType(120, Short))
		Me._TextBox_120.Location = New System.Drawing.Point(358, 976)
		Me._TextBox_120.MaxLength = 0
		Me._TextBox_120.Name = "_TextBox_120"
		Me._TextBox_120.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_120.Size = New System.Drawing.Size(106, 13)
		Me._TextBox_120.TabIndex = 492
		Me._TextBox_121.AcceptsReturn = True
		Me._TextBox_121.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_121.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_121.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_121.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(Me._TextBox_121, CType(121, Short))
		Me._TextBox_121.Location = New System.Drawing.Point(608, 976)
		Me._TextBox_121.MaxLength = 0
		Me._TextBox_121.Name = "_TextBox_121"
		Me._TextBox_121.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_121.Size = New System.Drawing.Size(48, 13)
		Me._TextBox_121.TabIndex = 493
		Me._TextBox_122.AcceptsReturn = True
		Me._TextBox_122.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_122.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_122.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_122.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(Me._TextBox_122, CType(122, Short))
		Me._TextBox_122.Location = New System.Drawing.Point(681, 976)
		Me._TextBox_122.MaxLength = 0
		Me._TextBox_122.Name = "_TextBox_122"
		Me._TextBox_122.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_122.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_122.TabIndex = 494
		Me._Check_33.BackColor = System.Drawing.Color.White
		Me._Check_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_33, CType(33, Short))
		Me._Check_33.Location = New System.Drawing.Point(-21, -4)
		Me._Check_33.Name = "_Check_33"
		Me._Check_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_33.Size = New System.Drawing.Size(13, 13)
		Me._Check_33.TabIndex = 495
		Me._Check_33.UseVisualStyleBackColor = False
		Me._Check_34.BackColor = System.Drawing.Color.White
		Me._Check_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_34, CType(34, Short))
		Me._Check_34.Location = New System.Drawing.Point(-21, -4)
		Me._Check_34.Name = "_Check_34"
		Me._Check_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_34.Size = New System.Drawing.Size(13, 13)
		Me._Check_34.TabIndex = 496
		Me._Check_34.UseVisualStyleBackColor = False
		Me._Check_35.BackColor = System.Drawing.Color.White
		Me._Check_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_35, CType(35, Short))
		Me._Check_35.Location = New System.Drawing.Point(-21, -4)
		Me._Check_35.Name = "_Check_35"
		Me._Check_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_35.Size = New System.Drawing.Size(13, 13)
		Me._Check_35.TabIndex = 497
		Me._Check_35.UseVisualStyleBackColor = False
		Me._Check_36.BackColor = System.Drawing.Color.White
		Me._Check_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_36, CType(36, Short))
		Me._Check_36.Location = New System.Drawing.Point(-21, -4)
		Me._Check_36.Name = "_Check_36"
		Me._Check_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_36.Size = New System.Drawing.Size(13, 13)
		Me._Check_36.TabIndex = 498
		Me._Check_36.UseVisualStyleBackColor = False
		Me._Check_37.BackColor = System.Drawing.Color.White
		Me._Check_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_37, CType(37, Short))
		Me._Check_37.Location = New System.Drawing.Point(-21, -4)
		Me._Check_37.Name = "_Check_37"
		Me._Check_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_37.Size = New System.Drawing.Size(13, 13)
		Me._Check_37.TabIndex = 499
		Me._Check_37.UseVisualStyleBackColor = False
		Me._Check_38.BackColor = System.Drawing.Color.White
		Me._Check_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_38, CType(38, Short))
		Me._Check_38.Location = New System.Drawing.Point(-21, -4)
		Me._Check_38.Name = "_Check_38"
		Me._Check_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_38.Size = New System.Drawing.Size(13, 13)
		Me._Check_38.TabIndex = 500
		Me._Check_38.UseVisualStyleBackColor = False
		Me._Check_39.BackColor = System.Drawing.Color.White
		Me._Check_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_39, CType(39, Short))
		Me._Check_39.Location = New System.Drawing.Point(-21, -4)
		Me._Check_39.Name = "_Check_39"
		Me._Check_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_39.Size = New System.Drawing.Size(13, 13)
		Me._Check_39.TabIndex = 501
		Me._Check_39.UseVisualStyleBackColor = False
		Me._Check_40.BackColor = System.Drawing.Color.White
		Me._Check_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._Check_40, CType(40, Short))
		Me._Check_40.Location = New System.Drawing.Point(-21, -4)
		Me._Check_40.Name = "_Check_40"
		Me._Check_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_40.Size = New System.Drawing.Size(13, 13)
		Me._Check_40.TabIndex = 502
		Me._Check_40.UseVisualStyleBackColor = False
		Me._ctlLabel_1.AutoSize = True
		Me._ctlLabel_1.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_1, CType(1, Short))
		Me._ctlLabel_1.Location = New System.Drawing.Point(-21, -4)
		Me._ctlLabel_1.Name = "_ctlLabel_1"
		Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_1.TabIndex = 0
		Me._ctlLabel_2.AutoSize = True
		Me._ctlLabel_2.BackColor = System.Drawing.Color.White
		Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_2, CType(2, Short))
		Me._ctlLabel_2.Location = New System.Drawing.Point(-21, -4)
		Me._ctlLabel_2.Name = "_ctlLabel_2"
		Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_2.TabIndex = 1
		Me._ctlLabel_3.AutoSize = True
		Me._ctlLabel_3.BackColor = System.Drawing.Color.White
		Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_3, CType(3, Short))
		Me._ctlLabel_3.Location = New System.Drawing.Point(-21, -4)
		Me._ctlLabel_3.Name = "_ctlLabel_3"
		Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_3.TabIndex = 2
		Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
		Me._ctlLine_1.Location = New System.Drawing.Point(3, 16)
		Me._ctlLine_1.Name = "_ctlLine_1"
		Me._ctlLine_1.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_1.TabIndex = 504
		Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
		Me._ctlLine_2.Location = New System.Drawing.Point(3, 16)
		Me._ctlLine_2.Name = "_ctlLine_2"
		Me._ctlLine_2.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_2.TabIndex = 505
		Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_3, CType(3, Short))
		Me._ctlLine_3.Location = New System.Drawing.Point(770, 16)
		Me._ctlLine_3.Name = "_ctlLine_3"
		Me._ctlLine_3.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_3.TabIndex = 506
		Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_4, CType(4, Short))
		Me._ctlLine_4.Location = New System.Drawing.Point(3, 48)
		Me._ctlLine_4.Name = "_ctlLine_4"
		Me._ctlLine_4.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_4.TabIndex = 507
		Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_5, CType(5, Short))
		Me._ctlLine_5.Location = New System.Drawing.Point(656, 16)
		Me._ctlLine_5.Name = "_ctlLine_5"
		Me._ctlLine_5.Size = New System.Drawing.Size(115, 1)
		Me._ctlLine_5.TabIndex = 508
		Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_6, CType(6, Short))
		Me._ctlLine_6.Location = New System.Drawing.Point(656, 16)
		Me._ctlLine_6.Name = "_ctlLine_6"
		Me._ctlLine_6.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_6.TabIndex = 509
		Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_8, CType(8, Short))
		Me._ctlLine_8.Location = New System.Drawing.Point(656, 48)
		Me._ctlLine_8.Name = "_ctlLine_8"
		Me._ctlLine_8.Size = New System.Drawing.Size(115, 1)
		Me._ctlLine_8.TabIndex = 510
		Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_9, CType(9, Short))
		Me._ctlLine_9.Location = New System.Drawing.Point(19, 40)
		Me._ctlLine_9.Name = "_ctlLine_9"
		Me._ctlLine_9.Size = New System.Drawing.Size(73, 1)
		Me._ctlLine_9.TabIndex = 511
		Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_10, CType(10, Short))
		Me._ctlLine_10.Location = New System.Drawing.Point(3, 48)
		Me._ctlLine_10.Name = "_ctlLine_10"
		Me._ctlLine_10.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_10.TabIndex = 512
		Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_11, CType(11, Short))
		Me._ctlLine_11.Location = New System.Drawing.Point(3, 48)
		Me._ctlLine_11.Name = "_ctlLine_11"
		Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_11.TabIndex = 513
		Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_12, CType(12, Short))
		Me._ctlLine_12.Location = New System.Drawing.Point(3, 96)
		Me._ctlLine_12.Name = "_ctlLine_12"
		Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_12.TabIndex = 514
		Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_13, CType(13, Short))
		Me._ctlLine_13.Location = New System.Drawing.Point(3, 144)
		Me._ctlLine_13.Name = "_ctlLine_13"
		Me._ctlLine_13.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_13.TabIndex = 515
		Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_14, CType(14, Short))
		Me._ctlLine_14.Location = New System.Drawing.Point(3, 192)
		Me._ctlLine_14.Name = "_ctlLine_14"
		Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_14.TabIndex = 516
		Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_15, CType(15, Short))
		Me._ctlLine_15.Location = New System.Drawing.Point(305, 48)
		Me._ctlLine_15.Name = "_ctlLine_15"
		Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_15.TabIndex = 517
		Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_16, CType(16, Short))
		Me._ctlLine_16.Location = New System.Drawing.Point(305, 96)
		Me._ctlLine_16.Name = "_ctlLine_16"
		Me._ctlLine_16.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_16.TabIndex = 518
		Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_17, CType(17, Short))
		Me._ctlLine_17.Location = New System.Drawing.Point(305, 144)
		Me._ctlLine_17.Name = "_ctlLine_17"
		Me._ctlLine_17.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_17.TabIndex = 519
		Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_18, CType(18, Short))
		Me._ctlLine_18.Location = New System.Drawing.Point(305, 192)
		Me._ctlLine_18.Name = "_ctlLine_18"
		Me._ctlLine_18.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_18.TabIndex = 520
		Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_19, CType(19, Short))
		Me._ctlLine_19.Location = New System.Drawing.Point(3, 240)
		Me._ctlLine_19.Name = "_ctlLine_19"
		Me._ctlLine_19.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_19.TabIndex = 521
		Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_20, CType(20, Short))
		Me._ctlLine_20.Location = New System.Drawing.Point(3, 48)
		Me._ctlLine_20.Name = "_ctlLine_20"
		Me._ctlLine_20.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_20.TabIndex = 522
		Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_21, CType(21, Short))
		Me._ctlLine_21.Location = New System.Drawing.Point(3, 96)
		Me._ctlLine_21.Name = "_ctlLine_21"
		Me._ctlLine_21.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_21.TabIndex = 523
		Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_22, CType(22, Short))
		Me._ctlLine_22.Location = New System.Drawing.Point(3, 144)
		Me._ctlLine_22.Name = "_ctlLine_22"
		Me._ctlLine_22.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_22.TabIndex = 524
		Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_23, CType(23, Short))
		Me._ctlLine_23.Location = New System.Drawing.Point(65, 48)
		Me._ctlLine_23.Name = "_ctlLine_23"
		Me._ctlLine_23.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_23.TabIndex = 525
		Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_24, CType(24, Short))
		Me._ctlLine_24.Location = New System.Drawing.Point(65, 48)
		Me._ctlLine_24.Name = "_ctlLine_24"
		Me._ctlLine_24.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_24.TabIndex = 526
		Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
		Me._ctlLine_25.Location = New System.Drawing.Point(305, 48)
		Me._ctlLine_25.Name = "_ctlLine_25"
		Me._ctlLine_25.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_25.TabIndex = 527
		Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_26, CType(26, Short))
		Me._ctlLine_26.Location = New System.Drawing.Point(305, 48)
		Me._ctlLine_26.Name = "_ctlLine_26"
		Me._ctlLine_26.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_26.TabIndex = 528
		Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
		Me._ctlLine_27.Location = New System.Drawing.Point(305, 48)
		Me._ctlLine_27.Name = "_ctlLine_27"
		Me._ctlLine_27.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_27.TabIndex = 529
		Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
		Me._ctlLine_28.Location = New System.Drawing.Point(305, 96)
		Me._ctlLine_28.Name = "_ctlLine_28"
		Me._ctlLine_28.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_28.TabIndex = 530
		Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
		Me._ctlLine_29.Location = New System.Drawing.Point(305, 144)
		Me._ctlLine_29.Name = "_ctlLine_29"
		Me._ctlLine_29.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_29.TabIndex = 531
		Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_30, CType(30, Short))
		Me._ctlLine_30.Location = New System.Drawing.Point(305, 192)
		Me._ctlLine_30.Name = "_ctlLine_30"
		Me._ctlLine_30.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_30.TabIndex = 532
		Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_31, CType(31, Short))
		Me._ctlLine_31.Location = New System.Drawing.Point(770, 48)
		Me._ctlLine_31.Name = "_ctlLine_31"
		Me._ctlLine_31.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_31.TabIndex = 533
		Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_32, CType(32, Short))
		Me._ctlLine_32.Location = New System.Drawing.Point(770, 96)
		Me._ctlLine_32.Name = "_ctlLine_32"
		Me._ctlLine_32.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_32.TabIndex = 534
		Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_33, CType(33, Short))
		Me._ctlLine_33.Location = New System.Drawing.Point(770, 144)
		Me._ctlLine_33.Name = "_ctlLine_33"
		Me._ctlLine_33.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_33.TabIndex = 535
		Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_34, CType(34, Short))
		Me._ctlLine_34.Location = New System.Drawing.Point(770, 192)
		Me._ctlLine_34.Name = "_ctlLine_34"
		Me._ctlLine_34.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_34.TabIndex = 536
		Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_35, CType(35, Short))
		Me._ctlLine_35.Location = New System.Drawing.Point(305, 240)
		Me._ctlLine_35.Name = "_ctlLine_35"
		Me._ctlLine_35.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_35.TabIndex = 537
		Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_36, CType(36, Short))
		Me._ctlLine_36.Location = New System.Drawing.Point(545, 48)
		Me._ctlLine_36.Name = "_ctlLine_36"
		Me._ctlLine_36.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_36.TabIndex = 538
		Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_37, CType(37, Short))
		Me._ctlLine_37.Location = New System.Drawing.Point(65, 64)
		Me._ctlLine_37.Name = "_ctlLine_37"
		Me._ctlLine_37.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_37.TabIndex = 539
		Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_38, CType(38, Short))
		Me._ctlLine_38.Location = New System.Drawing.Point(65, 64)
		Me._ctlLine_38.Name = "_ctlLine_38"
		Me._ctlLine_38.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_38.TabIndex = 540
		Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_39, CType(39, Short))
		Me._ctlLine_39.Location = New System.Drawing.Point(65, 64)
		Me._ctlLine_39.Name = "_ctlLine_39"
		Me._ctlLine_39.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_39.TabIndex = 541
		Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_40, CType(40, Short))
		Me._ctlLine_40.Location = New System.Drawing.Point(65, 80)
		Me._ctlLine_40.Name = "_ctlLine_40"
		Me._ctlLine_40.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_40.TabIndex = 542
		Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_41, CType(41, Short))
		Me._ctlLine_41.Location = New System.Drawing.Point(305, 80)
		Me._ctlLine_41.Name = "_ctlLine_41"
		Me._ctlLine_41.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_41.TabIndex = 543
		Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_42, CType(42, Short))
		Me._ctlLine_42.Location = New System.Drawing.Point(305, 80)
		Me._ctlLine_42.Name = "_ctlLine_42"
		Me._ctlLine_42.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_42.TabIndex = 544
		Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_43, CType(43, Short))
		Me._ctlLine_43.Location = New System.Drawing.Point(545, 80)
		Me._ctlLine_43.Name = "_ctlLine_43"
		Me._ctlLine_43.Size = New System.Drawing.Size(226, 1)
		Me._ctlLine_43.TabIndex = 545
		Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_44, CType(44, Short))
		Me._ctlLine_44.Location = New System.Drawing.Point(613, 80)
		Me._ctlLine_44.Name = "_ctlLine_44"
		Me._ctlLine_44.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_44.TabIndex = 546
		Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_45, CType(45, Short))
		Me._ctlLine_45.Location = New System.Drawing.Point(305, 112)
		Me._ctlLine_45.Name = "_ctlLine_45"
		Me._ctlLine_45.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_45.TabIndex = 547
		Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_46, CType(46, Short))
		Me._ctlLine_46.Location = New System.Drawing.Point(305, 112)
		Me._ctlLine_46.Name = "_ctlLine_46"
		Me._ctlLine_46.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_46.TabIndex = 548
		Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_47, CType(47, Short))
		Me._ctlLine_47.Location = New System.Drawing.Point(305, 160)
		Me._ctlLine_47.Name = "_ctlLine_47"
		Me._ctlLine_47.Size = New System.Drawing.Size(466, 1)
		Me._ctlLine_47.TabIndex = 549
		Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_48, CType(48, Short))
		Me._ctlLine_48.Location = New System.Drawing.Point(305, 160)
		Me._ctlLine_48.Name = "_ctlLine_48"
		Me._ctlLine_48.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_48.TabIndex = 550
		Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_49, CType(49, Short))
		Me._ctlLine_49.Location = New System.Drawing.Point(368, 160)
		Me._ctlLine_49.Name = "_ctlLine_49"
		Me._ctlLine_49.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_49.TabIndex = 551
		Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_50, CType(50, Short))
		Me._ctlLine_50.Location = New System.Drawing.Point(421, 160)
		Me._ctlLine_50.Name = "_ctlLine_50"
		Me._ctlLine_50.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_50.TabIndex = 552
		Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_51, CType(51, Short))
		Me._ctlLine_51.Location = New System.Drawing.Point(440, 160)
		Me._ctlLine_51.Name = "_ctlLine_51"
		Me._ctlLine_51.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_51.TabIndex = 553
		Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_52, CType(52, Short))
		Me._ctlLine_52.Location = New System.Drawing.Point(517, 160)
		Me._ctlLine_52.Name = "_ctlLine_52"
		Me._ctlLine_52.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_52.TabIndex = 554
		Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_53, CType(53, Short))
		Me._ctlLine_53.Location = New System.Drawing.Point(536, 160)
		Me._ctlLine_53.Name = "_ctlLine_53"
		Me._ctlLine_53.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_53.TabIndex = 555
		Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_54, CType(54, Short))
		Me._ctlLine_54.Location = New System.Drawing.Point(651, 160)
		Me._ctlLine_54.Name = "_ctlLine_54"
		Me._ctlLine_54.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_54.TabIndex = 556
		Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_55, CType(55, Short))
		Me._ctlLine_55.Location = New System.Drawing.Point(670, 160)
		Me._ctlLine_55.Name = "_ctlLine_55"
		Me._ctlLine_55.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_55.TabIndex = 557
		Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_56, CType(56, Short))
		Me._ctlLine_56.Location = New System.Drawing.Point(421, 176)
		Me._ctlLine_56.Name = "_ctlLine_56"
		Me._ctlLine_56.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_56.TabIndex = 558
		Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_57, CType(57, Short))
		Me._ctlLine_57.Location = New System.Drawing.Point(517, 176)
		Me._ctlLine_57.Name = "_ctlLine_57"
		Me._ctlLine_57.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_57.TabIndex = 559
		Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_58, CType(58, Short))
		Me._ctlLine_58.Location = New System.Drawing.Point(651, 176)
		Me._ctlLine_58.Name = "_ctlLine_58"
		Me._ctlLine_58.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_58.TabIndex = 560
		Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_59, CType(59, Short))
		Me._ctlLine_59.Location = New System.Drawing.Point(3, 192)
		Me._ctlLine_59.Name = "_ctlLine_59"
		Me._ctlLine_59.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_59.TabIndex = 561
		Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_60, CType(60, Short))
		Me._ctlLine_60.Location = New System.Drawing.Point(3, 192)
		Me._ctlLine_60.Name = "_ctlLine_60"
		Me._ctlLine_60.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_60.TabIndex = 562
		Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_61, CType(61, Short))
		Me._ctlLine_61.Location = New System.Drawing.Point(305, 192)
		Me._ctlLine_61.Name = "_ctlLine_61"
		Me._ctlLine_61.Size = New System.Drawing.Size(63, 1)
		Me._ctlLine_61.TabIndex = 563
		Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_62, CType(62, Short))
		Me._ctlLine_62.Location = New System.Drawing.Point(368, 192)
		Me._ctlLine_62.Name = "_ctlLine_62"
		Me._ctlLine_62.Size = New System.Drawing.Size(53, 1)
		Me._ctlLine_62.TabIndex = 564
		Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_63, CType(63, Short))
		Me._ctlLine_63.Location = New System.Drawing.Point(421, 192)
		Me._ctlLine_63.Name = "_ctlLine_63"
		Me._ctlLine_63.Size = New System.Drawing.Size(351, 1)
		Me._ctlLine_63.TabIndex = 565
		Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_64, CType(64, Short))
		Me._ctlLine_64.Location = New System.Drawing.Point(593, 192)
		Me._ctlLine_64.Name = "_ctlLine_64"
		Me._ctlLine_64.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_64.TabIndex = 566
		Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_65, CType(65, Short))
		Me._ctlLine_65.Location = New System.Drawing.Point(3, 208)
		Me._ctlLine_65.Name = "_ctlLine_65"
		Me._ctlLine_65.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_65.TabIndex = 567
		Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_66, CType(66, Short))
		Me._ctlLine_66.Location = New System.Drawing.Point(3, 208)
		Me._ctlLine_66.Name = "_ctlLine_66"
		Me._ctlLine_66.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_66.TabIndex = 568
		Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_67, CType(67, Short))
		Me._ctlLine_67.Location = New System.Drawing.Point(305, 208)
		Me._ctlLine_67.Name = "_ctlLine_67"
		Me._ctlLine_67.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_67.TabIndex = 569
		Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_68, CType(68, Short))
		Me._ctlLine_68.Location = New System.Drawing.Point(305, 208)
		Me._ctlLine_68.Name = "_ctlLine_68"
		Me._ctlLine_68.Size = New System.Drawing.Size(288, 1)
		Me._ctlLine_68.TabIndex = 570
		Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_69, CType(69, Short))
		Me._ctlLine_69.Location = New System.Drawing.Point(459, 208)
		Me._ctlLine_69.Name = "_ctlLine_69"
		Me._ctlLine_69.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_69.TabIndex = 571
		Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_70, CType(70, Short))
		Me._ctlLine_70.Location = New System.Drawing.Point(593, 208)
		Me._ctlLine_70.Name = "_ctlLine_70"
		Me._ctlLine_70.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_70.TabIndex = 572
		Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_71, CType(71, Short))
		Me._ctlLine_71.Location = New System.Drawing.Point(593, 208)
		Me._ctlLine_71.Name = "_ctlLine_71"
		Me._ctlLine_71.Size = New System.Drawing.Size(178, 1)
		Me._ctlLine_71.TabIndex = 573
		Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_72, CType(72, Short))
		Me._ctlLine_72.Location = New System.Drawing.Point(3, 240)
		Me._ctlLine_72.Name = "_ctlLine_72"
		Me._ctlLine_72.Size = New System.Drawing.Size(303, 1)
		Me._ctlLine_72.TabIndex = 574
		Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_73, CType(73, Short))
		Me._ctlLine_73.Location = New System.Drawing.Point(305, 240)
		Me._ctlLine_73.Name = "_ctlLine_73"
		Me._ctlLine_73.Size = New System.Drawing.Size(154, 1)
		Me._ctlLine_73.TabIndex = 575
		Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_74, CType(74, Short))
		Me._ctlLine_74.Location = New System.Drawing.Point(459, 240)
		Me._ctlLine_74.Name = "_ctlLine_74"
		Me._ctlLine_74.Size = New System.Drawing.Size(135, 1)
		Me._ctlLine_74.TabIndex = 576
		Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_75, CType(75, Short))
		Me._ctlLine_75.Location = New System.Drawing.Point(593, 240)
		Me._ctlLine_75.Name = "_ctlLine_75"
		Me._ctlLine_75.Size = New System.Drawing.Size(178, 1)
		Me._ctlLine_75.TabIndex = 577
		Me._ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_76, CType(76, Short))
		Me._ctlLine_76.Location = New System.Drawing.Point(3, 256)
		Me._ctlLine_76.Name = "_ctlLine_76"
		Me._ctlLine_76.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_76.TabIndex = 578
		Me._ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_77, CType(77, Short))
		Me._ctlLine_77.Location = New System.Drawing.Point(3, 256)
		Me._ctlLine_77.Name = "_ctlLine_77"
		Me._ctlLine_77.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_77.TabIndex = 579
		Me._ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_78, CType(78, Short))
		Me._ctlLine_78.Location = New System.Drawing.Point(3, 304)
		Me._ctlLine_78.Name = "_ctlLine_78"
		Me._ctlLine_78.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_78.TabIndex = 580
		Me._ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_79, CType(79, Short))
		Me._ctlLine_79.Location = New System.Drawing.Point(770, 256)
		Me._ctlLine_79.Name = "_ctlLine_79"
		Me._ctlLine_79.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_79.TabIndex = 581
		Me._ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_80, CType(80, Short))
		Me._ctlLine_80.Location = New System.Drawing.Point(770, 304)
		Me._ctlLine_80.Name = "_ctlLine_80"
		Me._ctlLine_80.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_80.TabIndex = 582
		Me._ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_81, CType(81, Short))
		Me._ctlLine_81.Location = New System.Drawing.Point(3, 320)
		Me._ctlLine_81.Name = "_ctlLine_81"
		Me._ctlLine_81.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_81.TabIndex = 583
		Me._ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_82, CType(82, Short))
		Me._ctlLine_82.Location = New System.Drawing.Point(3, 256)
		Me._ctlLine_82.Name = "_ctlLine_82"
		Me._ctlLine_82.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_82.TabIndex = 584
		Me._ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_83, CType(83, Short))
		Me._ctlLine_83.Location = New System.Drawing.Point(3, 304)
		Me._ctlLine_83.Name = "_ctlLine_83"
		Me._ctlLine_83.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_83.TabIndex = 585
		Me._ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_84, CType(84, Short))
		Me._ctlLine_84.Location = New System.Drawing.Point(27, 256)
		Me._ctlLine_84.Name = "_ctlLine_84"
		Me._ctlLine_84.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_84.TabIndex = 586
		Me._ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_85, CType(85, Short))
		Me._ctlLine_85.Location = New System.Drawing.Point(104, 256)
		Me._ctlLine_85.Name = "_ctlLine_85"
		Me._ctlLine_85.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_85.TabIndex = 587
		Me._ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_86, CType(86, Short))
		Me._ctlLine_86.Location = New System.Drawing.Point(123, 256)
		Me._ctlLine_86.Name = "_ctlLine_86"
		Me._ctlLine_86.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_86.TabIndex = 588
		Me._ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_87, CType(87, Short))
		Me._ctlLine_87.Location = New System.Drawing.Point(257, 256)
		Me._ctlLine_87.Name = "_ctlLine_87"
		Me._ctlLine_87.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_87.TabIndex = 589
		Me._ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_88, CType(88, Short))
		Me._ctlLine_88.Location = New System.Drawing.Point(257, 304)
		Me._ctlLine_88.Name = "_ctlLine_88"
		Me._ctlLine_88.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_88.TabIndex = 590
		Me._ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_89, CType(89, Short))
		Me._ctlLine_89.Location = New System.Drawing.Point(363, 256)
		Me._ctlLine_89.Name = "_ctlLine_89"
		Me._ctlLine_89.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_89.TabIndex = 591
		Me._ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_90, CType(90, Short))
		Me._ctlLine_90.Location = New System.Drawing.Point(363, 304)
		Me._ctlLine_90.Name = "_ctlLine_90"
		Me._ctlLine_90.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_90.TabIndex = 592
		Me._ctlLine_91.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_91, CType(91, Short))
		Me._ctlLine_91.Location = New System.Drawing.Point(574, 256)
		Me._ctlLine_91.Name = "_ctlLine_91"
		Me._ctlLine_91.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_91.TabIndex = 593
		Me._ctlLine_92.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_92, CType(92, Short))
		Me._ctlLine_92.Location = New System.Drawing.Point(574, 304)
		Me._ctlLine_92.Name = "_ctlLine_92"
		Me._ctlLine_92.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_92.TabIndex = 594
		Me._ctlLine_93.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_93, CType(93, Short))
		Me._ctlLine_93.Location = New System.Drawing.Point(3, 272)
		Me._ctlLine_93.Name = "_ctlLine_93"
		Me._ctlLine_93.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_93.TabIndex = 595
		Me._ctlLine_94.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_94, CType(94, Short))
		Me._ctlLine_94.Location = New System.Drawing.Point(104, 272)
		Me._ctlLine_94.Name = "_ctlLine_94"
		Me._ctlLine_94.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_94.TabIndex = 596
		Me._ctlLine_95.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_95, CType(95, Short))
		Me._ctlLine_95.Location = New System.Drawing.Point(257, 272)
		Me._ctlLine_95.Name = "_ctlLine_95"
		Me._ctlLine_95.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_95.TabIndex = 597
		Me._ctlLine_96.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_96, CType(96, Short))
		Me._ctlLine_96.Location = New System.Drawing.Point(277, 272)
		Me._ctlLine_96.Name = "_ctlLine_96"
		Me._ctlLine_96.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_96.TabIndex = 598
		Me._ctlLine_97.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_97, CType(97, Short))
		Me._ctlLine_97.Location = New System.Drawing.Point(363, 272)
		Me._ctlLine_97.Name = "_ctlLine_97"
		Me._ctlLine_97.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_97.TabIndex = 599
		Me._ctlLine_98.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_98, CType(98, Short))
		Me._ctlLine_98.Location = New System.Drawing.Point(382, 272)
		Me._ctlLine_98.Name = "_ctlLine_98"
		Me._ctlLine_98.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_98.TabIndex = 600
		Me._ctlLine_99.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_99, CType(99, Short))
		Me._ctlLine_99.Location = New System.Drawing.Point(459, 272)
		Me._ctlLine_99.Name = "_ctlLine_99"
		Me._ctlLine_99.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_99.TabIndex = 601
		Me._ctlLine_100.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_100, CType(100, Short))
		Me._ctlLine_100.Location = New System.Drawing.Point(459, 272)
		Me._ctlLine_100.Name = "_ctlLine_100"
		Me._ctlLine_100.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_100.TabIndex = 602
		Me._ctlLine_101.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_101, CType(101, Short))
		Me._ctlLine_101.Location = New System.Drawing.Point(478, 272)
		Me._ctlLine_101.Name = "_ctlLine_101"
		Me._ctlLine_101.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_101.TabIndex = 603
		Me._ctlLine_102.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_102, CType(102, Short))
		Me._ctlLine_102.Location = New System.Drawing.Point(574, 272)
		Me._ctlLine_102.Name = "_ctlLine_102"
		Me._ctlLine_102.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_102.TabIndex = 604
		Me._ctlLine_103.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_103, CType(103, Short))
		Me._ctlLine_103.Location = New System.Drawing.Point(593, 272)
		Me._ctlLine_103.Name = "_ctlLine_103"
		Me._ctlLine_103.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_103.TabIndex = 605
		Me._ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_104, CType(104, Short))
		Me._ctlLine_104.Location = New System.Drawing.Point(680, 272)
		Me._ctlLine_104.Name = "_ctlLine_104"
		Me._ctlLine_104.Size = New System.Drawing.Size(19, 1)
		Me._ctlLine_104.TabIndex = 606
		Me._ctlLine_105.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_105, CType(105, Short))
		Me._ctlLine_105.Location = New System.Drawing.Point(680, 272)
		Me._ctlLine_105.Name = "_ctlLine_105"
		Me._ctlLine_105.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_105.TabIndex = 607
		Me._ctlLine_106.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_106, CType(106, Short))
		Me._ctlLine_106.Location = New System.Drawing.Point(699, 272)
		Me._ctlLine_106.Name = "_ctlLine_106"
		Me._ctlLine_106.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_106.TabIndex = 608
		Me._ctlLine_107.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_107, CType(107, Short))
		Me._ctlLine_107.Location = New System.Drawing.Point(3, 288)
		Me._ctlLine_107.Name = "_ctlLine_107"
		Me._ctlLine_107.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_107.TabIndex = 609
		Me._ctlLine_108.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_108, CType(108, Short))
		Me._ctlLine_108.Location = New System.Drawing.Point(257, 288)
		Me._ctlLine_108.Name = "_ctlLine_108"
		Me._ctlLine_108.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_108.TabIndex = 610
		Me._ctlLine_109.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_109, CType(109, Short))
		Me._ctlLine_109.Location = New System.Drawing.Point(363, 288)
		Me._ctlLine_109.Name = "_ctlLine_109"
		Me._ctlLine_109.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_109.TabIndex = 611
		Me._ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_110, CType(110, Short))
		Me._ctlLine_110.Location = New System.Drawing.Point(459, 288)
		Me._ctlLine_110.Name = "_ctlLine_110"
		Me._ctlLine_110.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_110.TabIndex = 612
		Me._ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_111, CType(111, Short))
		Me._ctlLine_111.Location = New System.Drawing.Point(574, 288)
		Me._ctlLine_111.Name = "_ctlLine_111"
		Me._ctlLine_111.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_111.TabIndex = 613
		Me._ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_112, CType(112, Short))
		Me._ctlLine_112.Location = New System.Drawing.Point(680, 288)
		Me._ctlLine_112.Name = "_ctlLine_112"
		Me._ctlLine_112.Size = New System.Drawing.Size(19, 1)
		Me._ctlLine_112.TabIndex = 614
		Me._ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_113, CType(113, Short))
		Me._ctlLine_113.Location = New System.Drawing.Point(3, 304)
		Me._ctlLine_113.Name = "_ctlLine_113"
		Me._ctlLine_113.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_113.TabIndex = 615
		Me._ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_114, CType(114, Short))
		Me._ctlLine_114.Location = New System.Drawing.Point(257, 304)
		Me._ctlLine_114.Name = "_ctlLine_114"
		Me._ctlLine_114.Size = New System.Drawing.Size(106, 1)
		Me._ctlLine_114.TabIndex = 616
		Me._ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_115, CType(115, Short))
		Me._ctlLine_115.Location = New System.Drawing.Point(363, 304)
		Me._ctlLine_115.Name = "_ctlLine_115"
		Me._ctlLine_115.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_115.TabIndex = 617
		Me._ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_116, CType(116, Short))
		Me._ctlLine_116.Location = New System.Drawing.Point(459, 304)
		Me._ctlLine_116.Name = "_ctlLine_116"
		Me._ctlLine_116.Size = New System.Drawing.Size(116, 1)
		Me._ctlLine_116.TabIndex = 618
		Me._ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_117, CType(117, Short))
		Me._ctlLine_117.Location = New System.Drawing.Point(574, 304)
		Me._ctlLine_117.Name = "_ctlLine_117"
		Me._ctlLine_117.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_117.TabIndex = 619
		Me._ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_118, CType(118, Short))
		Me._ctlLine_118.Location = New System.Drawing.Point(680, 304)
		Me._ctlLine_118.Name = "_ctlLine_118"
		Me._ctlLine_118.Size = New System.Drawing.Size(19, 1)
		Me._ctlLine_118.TabIndex = 620
		Me._ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_119, CType(119, Short))
		Me._ctlLine_119.Location = New System.Drawing.Point(3, 320)
		Me._ctlLine_119.Name = "_ctlLine_119"
		Me._ctlLine_119.Size = New System.Drawing.Size(255, 1)
		Me._ctlLine_119.TabIndex = 621
		Me._ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_120, CType(120, Short))
		Me._ctlLine_120.Location = New System.Drawing.Point(257, 320)
		Me._ctlLine_120.Name = "_ctlLine_120"
		Me._ctlLine_120.Size = New System.Drawing.Size(106, 1)
		Me._ctlLine_120.TabIndex = 622
		Me._ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_121, CType(121, Short))
		Me._ctlLine_121.Location = New System.Drawing.Point(363, 320)
		Me._ctlLine_121.Name = "_ctlLine_121"
		Me._ctlLine_121.Size = New System.Drawing.Size(212, 1)
		Me._ctlLine_121.TabIndex = 623
		Me._ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_122, CType(122, Short))
		Me._ctlLine_122.Location = New System.Drawing.Point(574, 320)
		Me._ctlLine_122.Name = "_ctlLine_122"
		Me._ctlLine_122.Size = New System.Drawing.Size(197, 1)
		Me._ctlLine_122.TabIndex = 624
		Me._ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_123, CType(123, Short))
		Me._ctlLine_123.Location = New System.Drawing.Point(3, 336)
		Me._ctlLine_123.Name = "_ctlLine_123"
		Me._ctlLine_123.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_123.TabIndex = 625
		Me._ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_124, CType(124, Short))
		Me._ctlLine_124.Location = New System.Drawing.Point(3, 336)
		Me._ctlLine_124.Name = "_ctlLine_124"
		Me._ctlLine_124.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_124.TabIndex = 626
		Me._ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_125, CType(125, Short))
		Me._ctlLine_125.Location = New System.Drawing.Point(3, 384)
	End Sub
#End Region
End Class
