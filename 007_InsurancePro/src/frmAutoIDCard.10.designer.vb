Partial Class frmAutoIDCard
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._ctlLine_32.Location = New System.Drawing.Point(765, 338)
		Me._ctlLine_32.Name = "_ctlLine_32"
		Me._ctlLine_32.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_32.TabIndex = 447
		Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_33, CType(33, Short))
		Me._ctlLine_33.Location = New System.Drawing.Point(765, 386)
		Me._ctlLine_33.Name = "_ctlLine_33"
		Me._ctlLine_33.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_33.TabIndex = 448
		Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_34, CType(34, Short))
		Me._ctlLine_34.Location = New System.Drawing.Point(765, 434)
		Me._ctlLine_34.Name = "_ctlLine_34"
		Me._ctlLine_34.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_34.TabIndex = 449
		Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_35, CType(35, Short))
		Me._ctlLine_35.Location = New System.Drawing.Point(765, 482)
		Me._ctlLine_35.Name = "_ctlLine_35"
		Me._ctlLine_35.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_35.TabIndex = 450
		Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_36, CType(36, Short))
		Me._ctlLine_36.Location = New System.Drawing.Point(765, 530)
		Me._ctlLine_36.Name = "_ctlLine_36"
		Me._ctlLine_36.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_36.TabIndex = 451
		Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_37, CType(37, Short))
		Me._ctlLine_37.Location = New System.Drawing.Point(765, 578)
		Me._ctlLine_37.Name = "_ctlLine_37"
		Me._ctlLine_37.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_37.TabIndex = 452
		Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_38, CType(38, Short))
		Me._ctlLine_38.Location = New System.Drawing.Point(765, 626)
		Me._ctlLine_38.Name = "_ctlLine_38"
		Me._ctlLine_38.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_38.TabIndex = 453
		Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_39, CType(39, Short))
		Me._ctlLine_39.Location = New System.Drawing.Point(0, 674)
		Me._ctlLine_39.Name = "_ctlLine_39"
		Me._ctlLine_39.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_39.TabIndex = 454
		Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_40, CType(40, Short))
		Me._ctlLine_40.Location = New System.Drawing.Point(292, 338)
		Me._ctlLine_40.Name = "_ctlLine_40"
		Me._ctlLine_40.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_40.TabIndex = 455
		Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_41, CType(41, Short))
		Me._ctlLine_41.Location = New System.Drawing.Point(292, 386)
		Me._ctlLine_41.Name = "_ctlLine_41"
		Me._ctlLine_41.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_41.TabIndex = 456
		Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_42, CType(42, Short))
		Me._ctlLine_42.Location = New System.Drawing.Point(292, 434)
		Me._ctlLine_42.Name = "_ctlLine_42"
		Me._ctlLine_42.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_42.TabIndex = 457
		Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_43, CType(43, Short))
		Me._ctlLine_43.Location = New System.Drawing.Point(292, 482)
		Me._ctlLine_43.Name = "_ctlLine_43"
		Me._ctlLine_43.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_43.TabIndex = 458
		Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_44, CType(44, Short))
		Me._ctlLine_44.Location = New System.Drawing.Point(292, 530)
		Me._ctlLine_44.Name = "_ctlLine_44"
		Me._ctlLine_44.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_44.TabIndex = 459
		Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_45, CType(45, Short))
		Me._ctlLine_45.Location = New System.Drawing.Point(292, 578)
		Me._ctlLine_45.Name = "_ctlLine_45"
		Me._ctlLine_45.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_45.TabIndex = 460
		Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_46, CType(46, Short))
		Me._ctlLine_46.Location = New System.Drawing.Point(292, 626)
		Me._ctlLine_46.Name = "_ctlLine_46"
		Me._ctlLine_46.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_46.TabIndex = 461
		Me._ctlLabel_1.AutoSize = True
		Me._ctlLabel_1.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_1, CType(1, Short))
		Me._ctlLabel_1.Location = New System.Drawing.Point(92, 18)
		Me._ctlLabel_1.Name = "_ctlLabel_1"
		Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1.Size = New System.Drawing.Size(236, 16)
		Me._ctlLabel_1.TabIndex = 0
		Me._ctlLabel_1.Text = "TEXAS LIABILITY INSURANCE CARD"
		Me._ctlLabel_2.AutoSize = True
		Me._ctlLabel_2.BackColor = System.Drawing.Color.White
		Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_2, CType(2, Short))
		Me._ctlLabel_2.Location = New System.Drawing.Point(170, 15)
		Me._ctlLabel_2.Name = "_ctlLabel_2"
		Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_2.Size = New System.Drawing.Size(12, 16)
		Me._ctlLabel_2.TabIndex = 1
		Me._ctlLabel_2.Text = " "
		Me._ctlLabel_3.AutoSize = True
		Me._ctlLabel_3.BackColor = System.Drawing.Color.White
		Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_3, CType(3, Short))
		Me._ctlLabel_3.Location = New System.Drawing.Point(238, 15)
		Me._ctlLabel_3.Name = "_ctlLabel_3"
		Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_3.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_3.TabIndex = 2
		Me._ctlLabel_4.AutoSize = True
		Me._ctlLabel_4.BackColor = System.Drawing.Color.White
		Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_4, CType(4, Short))
		Me._ctlLabel_4.Location = New System.Drawing.Point(321, 15)
		Me._ctlLabel_4.Name = "_ctlLabel_4"
		Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_4.Size = New System.Drawing.Size(0, 16)
		Me._ctlLabel_4.TabIndex = 3
		Me._ctlLabel_5.AutoSize = True
		Me._ctlLabel_5.BackColor = System.Drawing.Color.White
		Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_5, CType(5, Short))
		Me._ctlLabel_5.Location = New System.Drawing.Point(29, 54)
		Me._ctlLabel_5.Name = "_ctlLabel_5"
		Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_5.Size = New System.Drawing.Size(114, 14)
		Me._ctlLabel_5.TabIndex = 4
		Me._ctlLabel_5.Text = "COMPANY PHONE NO"
		Me._ctlLabel_6.AutoSize = True
		Me._ctlLabel_6.BackColor = System.Drawing.Color.White
		Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_6, CType(6, Short))
		Me._ctlLabel_6.Location = New System.Drawing.Point(72, 54)
		Me._ctlLabel_6.Name = "_ctlLabel_6"
		Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_6.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_6.TabIndex = 5
		Me._ctlLabel_7.AutoSize = True
		Me._ctlLabel_7.BackColor = System.Drawing.Color.White
		Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_7, CType(7, Short))
		Me._ctlLabel_7.Location = New System.Drawing.Point(102, 54)
		Me._ctlLabel_7.Name = "_ctlLabel_7"
		Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_7.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_7.TabIndex = 6
		Me._ctlLabel_8.AutoSize = True
		Me._ctlLabel_8.BackColor = System.Drawing.Color.White
		Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_8, CType(8, Short))
		Me._ctlLabel_8.Location = New System.Drawing.Point(114, 54)
		Me._ctlLabel_8.Name = "_ctlLabel_8"
		Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_8.Size = New System.Drawing.Size(10, 14)
		Me._ctlLabel_8.TabIndex = 7
		Me._ctlLabel_8.Text = "."
		Me._ctlLabel_9.AutoSize = True
		Me._ctlLabel_9.BackColor = System.Drawing.Color.White
		Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_9, CType(9, Short))
		Me._ctlLabel_9.Location = New System.Drawing.Point(154, 54)
		Me._ctlLabel_9.Name = "_ctlLabel_9"
		Me._ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_9.Size = New System.Drawing.Size(59, 14)
		Me._ctlLabel_9.TabIndex = 8
		Me._ctlLabel_9.Text = "COMPANY"
		Me._ctlLabel_10.AutoSize = True
		Me._ctlLabel_10.BackColor = System.Drawing.Color.White
		Me._ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_10, CType(10, Short))
		Me._ctlLabel_10.Location = New System.Drawing.Point(29, 86)
		Me._ctlLabel_10.Name = "_ctlLabel_10"
		Me._ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_10.Size = New System.Drawing.Size(89, 14)
		Me._ctlLabel_10.TabIndex = 9
		Me._ctlLabel_10.Text = "POLICY NUMBER"
		Me._ctlLabel_11.AutoSize = True
		Me._ctlLabel_11.BackColor = System.Drawing.Color.White
		Me._ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_11, CType(11, Short))
		Me._ctlLabel_11.Location = New System.Drawing.Point(60, 86)
		Me._ctlLabel_11.Name = "_ctlLabel_11"
		Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_11.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_11.TabIndex = 10
		Me._ctlLabel_12.AutoSize = True
		Me._ctlLabel_12.BackColor = System.Drawing.Color.White
		Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_12, CType(12, Short))
		Me._ctlLabel_12.Location = New System.Drawing.Point(192, 86)
		Me._ctlLabel_12.Name = "_ctlLabel_12"
		Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_12.Size = New System.Drawing.Size(90, 14)
		Me._ctlLabel_12.TabIndex = 11
		Me._ctlLabel_12.Text = "EFFECTIVE DATE"
		Me._ctlLabel_13.AutoSize = True
		Me._ctlLabel_13.BackColor = System.Drawing.Color.White
		Me._ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_13, CType(13, Short))
		Me._ctlLabel_13.Location = New System.Drawing.Point(236, 86)
		Me._ctlLabel_13.Name = "_ctlLabel_13"
		Me._ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_13.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_13.TabIndex = 12
		Me._ctlLabel_14.AutoSize = True
		Me._ctlLabel_14.BackColor = System.Drawing.Color.White
		Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_14, CType(14, Short))
		Me._ctlLabel_14.Location = New System.Drawing.Point(317, 86)
		Me._ctlLabel_14.Name = "_ctlLabel_14"
		Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_14.Size = New System.Drawing.Size(96, 14)
		Me._ctlLabel_14.TabIndex = 13
		Me._ctlLabel_14.Text = "EXPIRATION DATE"
		Me._ctlLabel_15.AutoSize = True
		Me._ctlLabel_15.BackColor = System.Drawing.Color.White
		Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_15, CType(15, Short))
		Me._ctlLabel_15.Location = New System.Drawing.Point(367, 86)
		Me._ctlLabel_15.Name = "_ctlLabel_15"
		Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_15.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_15.TabIndex = 14
		Me._ctlLabel_16.AutoSize = True
		Me._ctlLabel_16.BackColor = System.Drawing.Color.White
		Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_16, CType(16, Short))
		Me._ctlLabel_16.Location = New System.Drawing.Point(29, 118)
		Me._ctlLabel_16.Name = "_ctlLabel_16"
		Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_16.Size = New System.Drawing.Size(36, 14)
		Me._ctlLabel_16.TabIndex = 15
		Me._ctlLabel_16.Text = "YEAR"
		Me._ctlLabel_17.AutoSize = True
		Me._ctlLabel_17.BackColor = System.Drawing.Color.White
		Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_17, CType(17, Short))
		Me._ctlLabel_17.Location = New System.Drawing.Point(125, 118)
		Me._ctlLabel_17.Name = "_ctlLabel_17"
		Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_17.Size = New System.Drawing.Size(74, 14)
		Me._ctlLabel_17.TabIndex = 16
		Me._ctlLabel_17.Text = "MAKE/MODEL"
		Me._ctlLabel_18.AutoSize = True
		Me._ctlLabel_18.BackColor = System.Drawing.Color.White
		Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_18, CType(18, Short))
		Me._ctlLabel_18.Location = New System.Drawing.Point(148, 118)
		Me._ctlLabel_18.Name = "_ctlLabel_18"
		Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_18.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_18.TabIndex = 17
		Me._ctlLabel_19.AutoSize = True
		Me._ctlLabel_19.BackColor = System.Drawing.Color.White
		Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_19, CType(19, Short))
		Me._ctlLabel_19.Location = New System.Drawing.Point(150, 118)
		Me._ctlLabel_19.Name = "_ctlLabel_19"
		Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_19.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_19.TabIndex = 18
		Me._ctlLabel_20.AutoSize = True
		Me._ctlLabel_20.BackColor = System.Drawing.Color.White
		Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_20, CType(20, Short))
		Me._ctlLabel_20.Location = New System.Drawing.Point(269, 118)
		Me._ctlLabel_20.Name = "_ctlLabel_20"
		Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_20.Size = New System.Drawing.Size(173, 14)
		Me._ctlLabel_20.TabIndex = 19
		Me._ctlLabel_20.Text = "VEHICLE IDENTIFICATION NUMBER"
		Me._ctlLabel_21.AutoSize = True
		Me._ctlLabel_21.BackColor = System.Drawing.Color.White
		Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_21, CType(21, Short))
		Me._ctlLabel_21.Location = New System.Drawing.Point(304, 118)
		Me._ctlLabel_21.Name = "_ctlLabel_21"
		Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_21.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_21.TabIndex = 20
		Me._ctlLabel_22.AutoSize = True
		Me._ctlLabel_22.BackColor = System.Drawing.Color.White
		Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_22, CType(22, Short))
		Me._ctlLabel_22.Location = New System.Drawing.Point(370, 118)
		Me._ctlLabel_22.Name = "_ctlLabel_22"
		Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_22.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_22.TabIndex = 21
		Me._ctlLabel_23.AutoSize = True
		Me._ctlLabel_23.BackColor = System.Drawing.Color.White
		Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_23, CType(23, Short))
		Me._ctlLabel_23.Location = New System.Drawing.Point(517, 129)
		Me._ctlLabel_23.Name = "_ctlLabel_23"
		Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_23.Size = New System.Drawing.Size(73, 18)
		Me._ctlLabel_23.TabIndex = 22
		Me._ctlLabel_23.Text = "SPANISH"
		Me._ctlLabel_24.AutoSize = True
		Me._ctlLabel_24.BackColor = System.Drawing.Color.White
		Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_24, CType(24, Short))
		Me._ctlLabel_24.Location = New System.Drawing.Point(602, 129)
		Me._ctlLabel_24.Name = "_ctlLabel_24"
		Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_24.Size = New System.Drawing.Size(114, 18)
		Me._ctlLabel_24.TabIndex = 23
		Me._ctlLabel_24.Text = "TRANSLATION"
		Me._ctlLabel_25.AutoSize = True
		Me._ctlLabel_25.BackColor = System.Drawing.Color.White
		Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_25, CType(25, Short))
		Me._ctlLabel_25.Location = New System.Drawing.Point(29, 150)
		Me._ctlLabel_25.Name = "_ctlLabel_25"
		Me._ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_25.Size = New System.Drawing.Size(51, 14)
		Me._ctlLabel_25.TabIndex = 24
		Me._ctlLabel_25.Text = "AGENCY"
		Me._ctlLabel_26.AutoSize = True
		Me._ctlLabel_26.BackColor = System.Drawing.Color.White
		Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_26, CType(26, Short))
		Me._ctlLabel_26.Location = New System.Drawing.Point(269, 150)
		Me._ctlLabel_26.Name = "_ctlLabel_26"
		Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_26.Size = New System.Drawing.Size(106, 14)
		Me._ctlLabel_26.TabIndex = 25
		Me._ctlLabel_26.Text = "AGENCY PHONE NO"
		Me._ctlLabel_27.AutoSize = True
		Me._ctlLabel_27.BackColor = System.Drawing.Color.White
		Me._ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_27, CType(27, Short))
		Me._ctlLabel_27.Location = New System.Drawing.Point(304, 150)
		Me._ctlLabel_27.Name = "_ctlLabel_27"
		Me._ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_27.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_27.TabIndex = 26
		Me._ctlLabel_28.AutoSize = True
		Me._ctlLabel_28.BackColor = System.Drawing.Color.White
		Me._ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_28, CType(28, Short))
		Me._ctlLabel_28.Location = New System.Drawing.Point(334, 150)
		Me._ctlLabel_28.Name = "_ctlLabel_28"
		Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_28.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_28.TabIndex = 27
		Me._ctlLabel_29.AutoSize = True
		Me._ctlLabel_29.BackColor = System.Drawing.Color.White
		Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_29, CType(29, Short))
		Me._ctlLabel_29.Location = New System.Drawing.Point(346, 150)
		Me._ctlLabel_29.Name = "_ctlLabel_29"
		Me._ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_29.Size = New System.Drawing.Size(10, 14)
		Me._ctlLabel_29.TabIndex = 28
		Me._ctlLabel_29.Text = "."
		Me._ctlLabel_30.AutoSize = True
		Me._ctlLabel_30.BackColor = System.Drawing.Color.White
		Me._ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_30, CType(30, Short))
		Me._ctlLabel_30.Location = New System.Drawing.Point(504, 177)
		Me._ctlLabel_30.Name = "_ctlLabel_30"
		Me._ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_30.Size = New System.Drawing.Size(109, 18)
		Me._ctlLabel_30.TabIndex = 29
		Me._ctlLabel_30.Text = "TRADUCCION"
		Me._ctlLabel_31.AutoSize = True
		Me._ctlLabel_31.BackColor = System.Drawing.Color.White
		Me._ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_31, CType(31, Short))
		Me._ctlLabel_31.Location = New System.Drawing.Point(631, 177)
		Me._ctlLabel_31.Name = "_ctlLabel_31"
		Me._ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_31.Size = New System.Drawing.Size(104, 18)
		Me._ctlLabel_31.TabIndex = 30
		Me._ctlLabel_31.Text = "DE ESPANOL"
		Me._ctlLabel_32.AutoSize = True
		Me._ctlLabel_32.BackColor = System.Drawing.Color.White
		Me._ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_32, CType(32, Short))
		Me._ctlLabel_32.Location = New System.Drawing.Point(660, 177)
		Me._ctlLabel_32.Name = "_ctlLabel_32"
		Me._ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_32.Size = New System.Drawing.Size(0, 18)
		Me._ctlLabel_32.TabIndex = 31
		Me._ctlLabel_33.AutoSize = True
		Me._ctlLabel_33.BackColor = System.Drawing.Color.White
		Me._ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_33, CType(33, Short))
		Me._ctlLabel_33.Location = New System.Drawing.Point(29, 214)
		Me._ctlLabel_33.Name = "_ctlLabel_33"
		Me._ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_33.Size = New System.Drawing.Size(50, 14)
		Me._ctlLabel_33.TabIndex = 32
		Me._ctlLabel_33.Text = "INSURED"
		Me._ctlLabel_34.AutoSize = True
		Me._ctlLabel_34.BackColor = System.Drawing.Color.White
		Me._ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_34.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_34, CType(34, Short))
		Me._ctlLabel_34.Location = New System.Drawing.Point(29, 292)
		Me._ctlLabel_34.Name = "_ctlLabel_34"
		Me._ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_34.Size = New System.Drawing.Size(449, 13)
		Me._ctlLabel_34.TabIndex = 33
		Me._ctlLabel_34.Text = "This policy provides at least the minimum amounts of liability insurance required" & _
		" by the Texas"
		Me._ctlLabel_35.AutoSize = True
		Me._ctlLabel_35.BackColor = System.Drawing.Color.White
		Me._ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_35.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_35, CType(35, Short))
		Me._ctlLabel_35.Location = New System.Drawing.Point(51, 292)
		Me._ctlLabel_35.Name = "_ctlLabel_35"
		Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_35.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_35.TabIndex = 34
		Me._ctlLabel_36.AutoSize = True
		Me._ctlLabel_36.BackColor = System.Drawing.Color.White
		Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_36, CType(36, Short))
		Me._ctlLabel_36.Location = New System.Drawing.Point(80, 292)
		Me._ctlLabel_36.Name = "_ctlLabel_36"
		Me._ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_36.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_36.TabIndex = 35
		Me._ctlLabel_37.AutoSize = True
		Me._ctlLabel_37.BackColor = System.Drawing.Color.White
		Me._ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_37.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_37, CType(37, Short))
		Me._ctlLabel_37.Location = New System.Drawing.Point(120, 292)
		Me._ctlLabel_37.Name = "_ctlLabel_37"
		Me._ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_37.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_37.TabIndex = 36
		Me._ctlLabel_38.AutoSize = True
		Me._ctlLabel_38.BackColor = System.Drawing.Color.White
		Me._ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_38.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_38, CType(38, Short))
		Me._ctlLabel_38.Location = New System.Drawing.Point(132, 292)
		Me._ctlLabel_38.Name = "_ctlLabel_38"
		Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_38.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_38.TabIndex = 37
		Me._ctlLabel_39.AutoSize = True
		Me._ctlLabel_39.BackColor = System.Drawing.Color.White
		Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_39, CType(39, Short))
		Me._ctlLabel_39.Location = New System.Drawing.Point(156, 292)
		Me._ctlLabel_39.Name = "_ctlLabel_39"
		Me._ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_39.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_39.TabIndex = 38
		Me._ctlLabel_40.AutoSize = True
		Me._ctlLabel_40.BackColor = System.Drawing.Color.White
		Me._ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_40.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_40, CType(40, Short))
		Me._ctlLabel_40.Location = New System.Drawing.Point(173, 292)
		Me._ctlLabel_40.Name = "_ctlLabel_40"
		Me._ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_40.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_40.TabIndex = 39
		Me._ctlLabel_41.AutoSize = True
		Me._ctlLabel_41.BackColor = System.Drawing.Color.White
		Me._ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_41.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_41, CType(41, Short))
		Me._ctlLabel_41.Location = New System.Drawing.Point(217, 292)
		Me._ctlLabel_41.Name = "_ctlLabel_41"
		Me._ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_41.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_41.TabIndex = 40
		Me._ctlLabel_42.AutoSize = True
		Me._ctlLabel_42.BackColor = System.Drawing.Color.White
		Me._ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_42.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_42, CType(42, Short))
		Me._ctlLabel_42.Location = New System.Drawing.Point(258, 292)
		Me._ctlLabel_42.Name = "_ctlLabel_42"
		Me._ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_42.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_42.TabIndex = 41
		Me._ctlLabel_43.AutoSize = True
		Me._ctlLabel_43.BackColor = System.Drawing.Color.White
		Me._ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_43.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_43, CType(43, Short))
		Me._ctlLabel_43.Location = New System.Drawing.Point(270, 292)
		Me._ctlLabel_43.Name = "_ctlLabel_43"
		Me._ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_43.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_43.TabIndex = 42
		Me._ctlLabel_44.AutoSize = True
		Me._ctlLabel_44.BackColor = System.Drawing.Color.White
		Me._ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_44.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_44, CType(44, Short))
		Me._ctlLabel_44.Location = New System.Drawing.Point(304, 292)
		Me._ctlLabel_44.Name = "_ctlLabel_44"
		Me._ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_44.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_44.TabIndex = 43
		Me._ctlLabel_45.AutoSize = True
		Me._ctlLabel_45.BackColor = System.Drawing.Color.White
		Me._ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_45.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_45, CType(45, Short))
		Me._ctlLabel_45.Location = New System.Drawing.Point(350, 292)
		Me._ctlLabel_45.Name = "_ctlLabel_45"
		Me._ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_45.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_45.TabIndex = 44
		Me._ctlLabel_46.AutoSize = True
		Me._ctlLabel_46.BackColor = System.Drawing.Color.White
		Me._ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_46.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_46, CType(46, Short))
		Me._ctlLabel_46.Location = New System.Drawing.Point(389, 292)
		Me._ctlLabel_46.Name = "_ctlLabel_46"
		Me._ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_46.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_46.TabIndex = 45
		Me._ctlLabel_47.AutoSize = True
		Me._ctlLabel_47.BackColor = System.Drawing.Color.White
		Me._ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_47.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_47, CType(47, Short))
		Me._ctlLabel_47.Location = New System.Drawing.Point(403, 292)
		Me._ctlLabel_47.Name = "_ctlLabel_47"
		Me._ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_47.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_47.TabIndex = 46
		Me._ctlLabel_48.AutoSize = True
		Me._ctlLabel_48.BackColor = System.Drawing.Color.White
		Me._ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_48.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_48, CType(48, Short))
		Me._ctlLabel_48.Location = New System.Drawing.Point(420, 292)
		Me._ctlLabel_48.Name = "_ctlLabel_48"
		Me._ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_48.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_48.TabIndex = 47
		Me._ctlLabel_49.AutoSize = True
		Me._ctlLabel_49.BackColor = System.Drawing.Color.White
		Me._ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_49.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_49, CType(49, Short))
		Me._ctlLabel_49.Location = New System.Drawing.Point(29, 303)
		Me._ctlLabel_49.Name = "_ctlLabel_49"
		Me._ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_49.Size = New System.Drawing.Size(452, 13)
		Me._ctlLabel_49.TabIndex = 48
		Me._ctlLabel_49.Text = "Motor Vehicle Safety Responsibility Act for the Specified vehicle and named insur" & _
		"eds and may"
		Me._ctlLabel_50.AutoSize = True
		Me._ctlLabel_50.BackColor = System.Drawing.Color.White
		Me._ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_50.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_50, CType(50, Short))
		Me._ctlLabel_50.Location = New System.Drawing.Point(59, 303)
		Me._ctlLabel_50.Name = "_ctlLabel_50"
		Me._ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_50.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_50.TabIndex = 49
		Me._ctlLabel_51.AutoSize = True
		Me._ctlLabel_51.BackColor = System.Drawing.Color.White
		Me._ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_51.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_51, CType(51, Short))
		Me._ctlLabel_51.Location = New System.Drawing.Point(94, 303)
		Me._ctlLabel_51.Name = "_ctlLabel_51"
		Me._ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_51.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_51.TabIndex = 50
		Me._ctlLabel_52.AutoSize = True
		Me._ctlLabel_52.BackColor = System.Drawing.Color.White
		Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_52, CType(52, Short))
		Me._ctlLabel_52.Location = New System.Drawing.Point(126, 303)
		Me._ctlLabel_52.Name = "_ctlLabel_52"
		Me._ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_52.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_52.TabIndex = 51
		Me._ctlLabel_53.AutoSize = True
		Me._ctlLabel_53.BackColor = System.Drawing.Color.White
		Me._ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_53.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_53, CType(53, Short))
		Me._ctlLabel_53.Location = New System.Drawing.Point(190, 303)
		Me._ctlLabel_53.Name = "_ctlLabel_53"
		Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_53.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_53.TabIndex = 52
		Me._ctlLabel_54.AutoSize = True
		Me._ctlLabel_54.BackColor = System.Drawing.Color.White
		Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_54, CType(54, Short))
		Me._ctlLabel_54.Location = New System.Drawing.Point(209, 303)
		Me._ctlLabel_54.Name = "_ctlLabel_54"
		Me._ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_54.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_54.TabIndex = 53
		Me._ctlLabel_55.AutoSize = True
		Me._ctlLabel_55.BackColor = System.Drawing.Color.White
		Me._ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_55.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_55, CType(55, Short))
		Me._ctlLabel_55.Location = New System.Drawing.Point(224, 303)
		Me._ctlLabel_55.Name = "_ctlLabel_55"
		Me._ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_55.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_55.TabIndex = 54
		Me._ctlLabel_56.AutoSize = True
		Me._ctlLabel_56.BackColor = System.Drawing.Color.White
		Me._ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_56.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_56, CType(56, Short))
		Me._ctlLabel_56.Location = New System.Drawing.Point(242, 303)
		Me._ctlLabel_56.Name = "_ctlLabel_56"
		Me._ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_56.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_56.TabIndex = 55
		Me._ctlLabel_57.AutoSize = True
		Me._ctlLabel_57.BackColor = System.Drawing.Color.White
		Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_57, CType(57, Short))
		Me._ctlLabel_57.Location = New System.Drawing.Point(285, 303)
		Me._ctlLabel_57.Name = "_ctlLabel_57"
		Me._ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_57.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_57.TabIndex = 56
		Me._ctlLabel_58.AutoSize = True
		Me._ctlLabel_58.BackColor = System.Drawing.Color.White
		Me._ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_58.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_58, CType(58, Short))
		Me._ctlLabel_58.Location = New System.Drawing.Point(319, 303)
		Me._ctlLabel_58.Name = "_ctlLabel_58"
		Me._ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_58.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_58.TabIndex = 57
		Me._ctlLabel_59.AutoSize = True
		Me._ctlLabel_59.BackColor = System.Drawing.Color.White
		Me._ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_59.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_59, CType(59, Short))
		Me._ctlLabel_59.Location = New System.Drawing.Point(338, 303)
		Me._ctlLabel_59.Name = "_ctlLabel_59"
		Me._ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_59.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_59.TabIndex = 58
		Me._ctlLabel_60.AutoSize = True
		Me._ctlLabel_60.BackColor = System.Drawing.Color.White
		Me._ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_60.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_60, CType(60, Short))
		Me._ctlLabel_60.Location = New System.Drawing.Point(371, 303)
		Me._ctlLabel_60.Name = "_ctlLabel_60"
		Me._ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_60.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_60.TabIndex = 59
		Me._ctlLabel_61.AutoSize = True
		Me._ctlLabel_61.BackColor = System.Drawing.Color.White
		Me._ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_61.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_61, CType(61, Short))
		Me._ctlLabel_61.Location = New System.Drawing.Point(411, 303)
		Me._ctlLabel_61.Name = "_ctlLabel_61"
		Me._ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_61.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_61.TabIndex = 60
		Me._ctlLabel_62.AutoSize = True
		Me._ctlLabel_62.BackColor = System.Drawing.Color.White
		Me._ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_62.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_62, CType(62, Short))
		Me._ctlLabel_62.Location = New System.Drawing.Point(430, 303)
		Me._ctlLabel_62.Name = "_ctlLabel_62"
		Me._ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_62.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_62.TabIndex = 61
		Me._ctlLabel_63.AutoSize = True
		Me._ctlLabel_63.BackColor = System.Drawing.Color.White
		Me._ctlLabel_63.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_63.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_63, CType(63, Short))
		Me._ctlLabel_63.Location = New System.Drawing.Point(29, 314)
		Me._ctlLabel_63.Name = "_ctlLabel_63"
		Me._ctlLabel_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_63.Size = New System.Drawing.Size(428, 13)
		Me._ctlLabel_63.TabIndex = 62
		Me._ctlLabel_63.Text = "provide coverage for other persons and other vehicles as provided by the insuranc" & _
		"e policy."
		Me._ctlLabel_64.AutoSize = True
		Me._ctlLabel_64.BackColor = System.Drawing.Color.White
		Me._ctlLabel_64.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_64.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_64, CType(64, Short))
		Me._ctlLabel_64.Location = New System.Drawing.Point(65, 314)
		Me._ctlLabel_64.Name = "_ctlLabel_64"
		Me._ctlLabel_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_64.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_64.TabIndex = 63
		Me._ctlLabel_65.AutoSize = True
		Me._ctlLabel_65.BackColor = System.Drawing.Color.White
		Me._ctlLabel_65.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_65.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_65, CType(65, Short))
		Me._ctlLabel_65.Location = New System.Drawing.Point(108, 314)
		Me._ctlLabel_65.Name = "_ctlLabel_65"
		Me._ctlLabel_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_65.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_65.TabIndex = 64
		Me._ctlLabel_66.AutoSize = True
		Me._ctlLabel_66.BackColor = System.Drawing.Color.White
		Me._ctlLabel_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_66.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_66, CType(66, Short))
		Me._ctlLabel_66.Location = New System.Drawing.Point(124, 314)
		Me._ctlLabel_66.Name = "_ctlLabel_66"
		Me._ctlLabel_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_66.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_66.TabIndex = 65
		Me._ctlLabel_67.AutoSize = True
		Me._ctlLabel_67.BackColor = System.Drawing.Color.White
		Me._ctlLabel_67.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_67.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_67, CType(67, Short))
		Me._ctlLabel_67.Location = New System.Drawing.Point(150, 314)
		Me._ctlLabel_67.Name = "_ctlLabel_67"
		Me._ctlLabel_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_67.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_67.TabIndex = 66
		Me._ctlLabel_68.AutoSize = True
		Me._ctlLabel_68.BackColor = System.Drawing.Color.White
		Me._ctlLabel_68.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_68.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_68, CType(68, Short))
		Me._ctlLabel_68.Location = New System.Drawing.Point(188, 314)
		Me._ctlLabel_68.Name = "_ctlLabel_68"
		Me._ctlLabel_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_68.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_68.TabIndex = 67
		Me._ctlLabel_69.AutoSize = True
		Me._ctlLabel_69.BackColor = System.Drawing.Color.White
		Me._ctlLabel_69.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_69.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region 
End Class
