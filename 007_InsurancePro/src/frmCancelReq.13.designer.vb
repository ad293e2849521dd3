Partial Class frmCancelReq
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._TextBox_50.Name = "_TextBox_50"
		Me._TextBox_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_50.Size = New System.Drawing.Size(759, 13)
		Me._TextBox_50.TabIndex = 428
		Me._TextBox_51.AcceptsReturn = True
		Me._TextBox_51.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_51.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_51.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_51.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_51, CType(51, Short))
		Me._TextBox_51.Location = New System.Drawing.Point(8, 815)
		Me._TextBox_51.MaxLength = 0
		Me._TextBox_51.Name = "_TextBox_51"
		Me._TextBox_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_51.Size = New System.Drawing.Size(759, 13)
		Me._TextBox_51.TabIndex = 429
		Me._Check_40.BackColor = System.Drawing.Color.White
		Me._Check_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_40, CType(40, Short))
		Me._Check_40.Location = New System.Drawing.Point(384, 895)
		Me._Check_40.Name = "_Check_40"
		Me._Check_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_40.Size = New System.Drawing.Size(13, 13)
		Me._Check_40.TabIndex = 430
		Me._Check_40.UseVisualStyleBackColor = False
		Me._Check_41.BackColor = System.Drawing.Color.White
		Me._Check_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_41, CType(41, Short))
		Me._Check_41.Location = New System.Drawing.Point(490, 895)
		Me._Check_41.Name = "_Check_41"
		Me._Check_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_41.Size = New System.Drawing.Size(13, 13)
		Me._Check_41.TabIndex = 431
		Me._Check_41.UseVisualStyleBackColor = False
		Me._TextBox_52.AcceptsReturn = True
		Me._TextBox_52.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_52.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_52.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_52.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_52, CType(52, Short))
		Me._TextBox_52.Location = New System.Drawing.Point(8, 902)
		Me._TextBox_52.MaxLength = 0
		Me._TextBox_52.Name = "_TextBox_52"
		Me._TextBox_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_52.Size = New System.Drawing.Size(365, 13)
		Me._TextBox_52.TabIndex = 432
		Me._Check_42.BackColor = System.Drawing.Color.White
		Me._Check_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_42, CType(42, Short))
		Me._Check_42.Location = New System.Drawing.Point(384, 911)
		Me._Check_42.Name = "_Check_42"
		Me._Check_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_42.Size = New System.Drawing.Size(13, 13)
		Me._Check_42.TabIndex = 433
		Me._Check_42.UseVisualStyleBackColor = False
		Me._Check_43.BackColor = System.Drawing.Color.White
		Me._Check_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_43, CType(43, Short))
		Me._Check_43.Location = New System.Drawing.Point(490, 911)
		Me._Check_43.Name = "_Check_43"
		Me._Check_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_43.Size = New System.Drawing.Size(13, 13)
		Me._Check_43.TabIndex = 434
		Me._Check_43.UseVisualStyleBackColor = False
		Me._TextBox_53.AcceptsReturn = True
		Me._TextBox_53.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_53.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_53.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_53.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_53, CType(53, Short))
		Me._TextBox_53.Location = New System.Drawing.Point(8, 918)
		Me._TextBox_53.MaxLength = 0
		Me._TextBox_53.Name = "_TextBox_53"
		Me._TextBox_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_53.Size = New System.Drawing.Size(365, 13)
		Me._TextBox_53.TabIndex = 435
		Me._Check_44.BackColor = System.Drawing.Color.White
		Me._Check_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_44, CType(44, Short))
		Me._Check_44.Location = New System.Drawing.Point(384, 926)
		Me._Check_44.Name = "_Check_44"
		Me._Check_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_44.Size = New System.Drawing.Size(13, 13)
		Me._Check_44.TabIndex = 436
		Me._Check_44.UseVisualStyleBackColor = False
		Me._Check_45.BackColor = System.Drawing.Color.White
		Me._Check_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_45, CType(45, Short))
		Me._Check_45.Location = New System.Drawing.Point(490, 926)
		Me._Check_45.Name = "_Check_45"
		Me._Check_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_45.Size = New System.Drawing.Size(13, 13)
		Me._Check_45.TabIndex = 437
		Me._Check_45.UseVisualStyleBackColor = False
		Me._TextBox_54.AcceptsReturn = True
		Me._TextBox_54.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_54.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_54.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_54.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_54, CType(54, Short))
		Me._TextBox_54.Location = New System.Drawing.Point(8, 935)
		Me._TextBox_54.MaxLength = 0
		Me._TextBox_54.Name = "_TextBox_54"
		Me._TextBox_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_54.Size = New System.Drawing.Size(365, 13)
		Me._TextBox_54.TabIndex = 438
		Me._TextBox_55.AcceptsReturn = True
		Me._TextBox_55.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_55.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_55.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_55.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_55, CType(55, Short))
		Me._TextBox_55.Location = New System.Drawing.Point(8, 950)
		Me._TextBox_55.MaxLength = 0
		Me._TextBox_55.Name = "_TextBox_55"
		Me._TextBox_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_55.Size = New System.Drawing.Size(365, 13)
		Me._TextBox_55.TabIndex = 439
		Me._TextBox_56.AcceptsReturn = True
		Me._TextBox_56.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_56.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_56.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_56.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_56, CType(56, Short))
		Me._TextBox_56.Location = New System.Drawing.Point(8, 974)
		Me._TextBox_56.MaxLength = 0
		Me._TextBox_56.Name = "_TextBox_56"
		Me._TextBox_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_56.Size = New System.Drawing.Size(58, 13)
		Me._TextBox_56.TabIndex = 440
		Me._TextBox_57.AcceptsReturn = True
		Me._TextBox_57.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_57.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_57.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_57.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_57, CType(57, Short))
		Me._TextBox_57.Location = New System.Drawing.Point(75, 974)
		Me._TextBox_57.MaxLength = 0
		Me._TextBox_57.Name = "_TextBox_57"
		Me._TextBox_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_57.Size = New System.Drawing.Size(298, 13)
		Me._TextBox_57.TabIndex = 441
		Me._TextBox_58.AcceptsReturn = True
		Me._TextBox_58.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_58.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_58.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_58.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_58, CType(58, Short))
		Me._TextBox_58.Location = New System.Drawing.Point(387, 974)
		Me._TextBox_58.MaxLength = 0
		Me._TextBox_58.Name = "_TextBox_58"
		Me._TextBox_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_58.Size = New System.Drawing.Size(279, 13)
		Me._TextBox_58.TabIndex = 442
		Me._TextBox_59.AcceptsReturn = True
		Me._TextBox_59.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_59.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_59.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_59.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(_TextBox_59, CType(59, Short))
		Me._TextBox_59.Location = New System.Drawing.Point(680, 974)
		Me._TextBox_59.MaxLength = 0
		Me._TextBox_59.Name = "_TextBox_59"
		Me._TextBox_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_59.Size = New System.Drawing.Size(86, 13)
		Me._TextBox_59.TabIndex = 443
		Me._Check_46.BackColor = System.Drawing.Color.White
		Me._Check_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_46, CType(46, Short))
		Me._Check_46.Location = New System.Drawing.Point(-21, -3)
		Me._Check_46.Name = "_Check_46"
		Me._Check_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_46.Size = New System.Drawing.Size(13, 13)
		Me._Check_46.TabIndex = 444
		Me._Check_46.UseVisualStyleBackColor = False
		Me._Check_47.BackColor = System.Drawing.Color.White
		Me._Check_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_47, CType(47, Short))
		Me._Check_47.Location = New System.Drawing.Point(-21, -3)
		Me._Check_47.Name = "_Check_47"
		Me._Check_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_47.Size = New System.Drawing.Size(13, 13)
		Me._Check_47.TabIndex = 445
		Me._Check_47.UseVisualStyleBackColor = False
		Me._Check_48.BackColor = System.Drawing.Color.White
		Me._Check_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_48, CType(48, Short))
		Me._Check_48.Location = New System.Drawing.Point(-21, -3)
		Me._Check_48.Name = "_Check_48"
		Me._Check_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_48.Size = New System.Drawing.Size(13, 13)
		Me._Check_48.TabIndex = 446
		Me._Check_48.UseVisualStyleBackColor = False
		Me._Check_49.BackColor = System.Drawing.Color.White
		Me._Check_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_49, CType(49, Short))
		Me._Check_49.Location = New System.Drawing.Point(-21, -3)
		Me._Check_49.Name = "_Check_49"
		Me._Check_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_49.Size = New System.Drawing.Size(13, 13)
		Me._Check_49.TabIndex = 447
		Me._Check_49.UseVisualStyleBackColor = False
		Me._ctlLabel_341.AutoSize = True
		Me._ctlLabel_341.BackColor = System.Drawing.Color.White
		Me._ctlLabel_341.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_341.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_341.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_341, CType(341, Short))
		Me._ctlLabel_341.Location = New System.Drawing.Point(162, 366)
		Me._ctlLabel_341.Name = "_ctlLabel_341"
		Me._ctlLabel_341.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_341.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_341.TabIndex = 451
		Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_64, CType(64, Short))
		Me._ctlLine_64.Location = New System.Drawing.Point(387, 221)
		Me._ctlLine_64.Name = "_ctlLine_64"
		Me._ctlLine_64.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_64.TabIndex = 452
		Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_183, CType(183, Short))
		Me._ctlLine_183.Location = New System.Drawing.Point(767, 941)
		Me._ctlLine_183.Name = "_ctlLine_183"
		Me._ctlLine_183.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_183.TabIndex = 453
		Me._ctlLabel_0.AutoSize = True
		Me._ctlLabel_0.BackColor = System.Drawing.Color.White
		Me._ctlLabel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_0.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_0, CType(0, Short))
		Me._ctlLabel_0.Location = New System.Drawing.Point(393, 158)
		Me._ctlLabel_0.Name = "_ctlLabel_0"
		Me._ctlLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_0.Size = New System.Drawing.Size(25, 10)
		Me._ctlLabel_0.TabIndex = 448
		Me._ctlLabel_0.Text = "TYPE"
		Me._ctlLabel_1.AutoSize = True
		Me._ctlLabel_1.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1, CType(1, Short))
		Me._ctlLabel_1.Location = New System.Drawing.Point(-21, -3)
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
		Me._ctlLabel_2.Location = New System.Drawing.Point(-21, -3)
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
		Me._ctlLabel_3.Location = New System.Drawing.Point(-21, -3)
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
		Me._ctlLabel_4.Location = New System.Drawing.Point(-21, -3)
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
		Me._ctlLabel_5.Location = New System.Drawing.Point(-21, -3)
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
		Me._ctlLabel_6.Location = New System.Drawing.Point(-21, -3)
		Me._ctlLabel_6.Name = "_ctlLabel_6"
		Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_6.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_6.TabIndex = 5
		Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_1, CType(1, Short))
		Me._ctlLine_1.Location = New System.Drawing.Point(3, 13)
		Me._ctlLine_1.Name = "_ctlLine_1"
		Me._ctlLine_1.Size = New System.Drawing.Size(762, 1)
		Me._ctlLine_1.TabIndex = 454
		Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_2, CType(2, Short))
		Me._ctlLine_2.Location = New System.Drawing.Point(3, 13)
		Me._ctlLine_2.Name = "_ctlLine_2"
		Me._ctlLine_2.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_2.TabIndex = 455
		Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_4, CType(4, Short))
		Me._ctlLine_4.Location = New System.Drawing.Point(3, 45)
		Me._ctlLine_4.Name = "_ctlLine_4"
		Me._ctlLine_4.Size = New System.Drawing.Size(762, 1)
		Me._ctlLine_4.TabIndex = 456
		Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_6, CType(6, Short))
		Me._ctlLine_6.Location = New System.Drawing.Point(656, 13)
		Me._ctlLine_6.Name = "_ctlLine_6"
		Me._ctlLine_6.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_6.TabIndex = 457
		Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_7, CType(7, Short))
		Me._ctlLine_7.Location = New System.Drawing.Point(767, 13)
		Me._ctlLine_7.Name = "_ctlLine_7"
		Me._ctlLine_7.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_7.TabIndex = 458
		Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_9, CType(9, Short))
		Me._ctlLine_9.Location = New System.Drawing.Point(19, 37)
		Me._ctlLine_9.Name = "_ctlLine_9"
		Me._ctlLine_9.Size = New System.Drawing.Size(73, 1)
		Me._ctlLine_9.TabIndex = 459
		Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_10, CType(10, Short))
		Me._ctlLine_10.Location = New System.Drawing.Point(3, 45)
		Me._ctlLine_10.Name = "_ctlLine_10"
		Me._ctlLine_10.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_10.TabIndex = 460
		Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_11, CType(11, Short))
		Me._ctlLine_11.Location = New System.Drawing.Point(3, 45)
		Me._ctlLine_11.Name = "_ctlLine_11"
		Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_11.TabIndex = 461
		Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_12, CType(12, Short))
		Me._ctlLine_12.Location = New System.Drawing.Point(3, 93)
		Me._ctlLine_12.Name = "_ctlLine_12"
		Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_12.TabIndex = 462
		Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_13, CType(13, Short))
		Me._ctlLine_13.Location = New System.Drawing.Point(3, 141)
		Me._ctlLine_13.Name = "_ctlLine_13"
		Me._ctlLine_13.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_13.TabIndex = 463
		Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_14, CType(14, Short))
		Me._ctlLine_14.Location = New System.Drawing.Point(387, 45)
		Me._ctlLine_14.Name = "_ctlLine_14"
		Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_14.TabIndex = 464
		Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_15, CType(15, Short))
		Me._ctlLine_15.Location = New System.Drawing.Point(387, 93)
		Me._ctlLine_15.Name = "_ctlLine_15"
		Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_15.TabIndex = 465
		Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_16, CType(16, Short))
		Me._ctlLine_16.Location = New System.Drawing.Point(387, 141)
		Me._ctlLine_16.Name = "_ctlLine_16"
		Me._ctlLine_16.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_16.TabIndex = 466
		Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_17, CType(17, Short))
		Me._ctlLine_17.Location = New System.Drawing.Point(3, 173)
		Me._ctlLine_17.Name = "_ctlLine_17"
		Me._ctlLine_17.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_17.TabIndex = 467
		Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_18, CType(18, Short))
		Me._ctlLine_18.Location = New System.Drawing.Point(3, 45)
		Me._ctlLine_18.Name = "_ctlLine_18"
		Me._ctlLine_18.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_18.TabIndex = 468
		Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_19, CType(19, Short))
		Me._ctlLine_19.Location = New System.Drawing.Point(3, 93)
		Me._ctlLine_19.Name = "_ctlLine_19"
		Me._ctlLine_19.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_19.TabIndex = 469
		Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_20, CType(20, Short))
		Me._ctlLine_20.Location = New System.Drawing.Point(147, 45)
		Me._ctlLine_20.Name = "_ctlLine_20"
		Me._ctlLine_20.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_20.TabIndex = 470
		Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_21, CType(21, Short))
		Me._ctlLine_21.Location = New System.Drawing.Point(387, 45)
		Me._ctlLine_21.Name = "_ctlLine_21"
		Me._ctlLine_21.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_21.TabIndex = 471
		Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_22, CType(22, Short))
		Me._ctlLine_22.Location = New System.Drawing.Point(387, 93)
		Me._ctlLine_22.Name = "_ctlLine_22"
		Me._ctlLine_22.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_22.TabIndex = 472
		Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_24, CType(24, Short))
		Me._ctlLine_24.Location = New System.Drawing.Point(387, 45)
		Me._ctlLine_24.Name = "_ctlLine_24"
		Me._ctlLine_24.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_24.TabIndex = 473
		Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_25, CType(25, Short))
		Me._ctlLine_25.Location = New System.Drawing.Point(387, 93)
		Me._ctlLine_25.Name = "_ctlLine_25"
		Me._ctlLine_25.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_25.TabIndex = 474
		Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_26, CType(26, Short))
		Me._ctlLine_26.Location = New System.Drawing.Point(387, 141)
		Me._ctlLine_26.Name = "_ctlLine_26"
		Me._ctlLine_26.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_26.TabIndex = 475
		Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_27, CType(27, Short))
		Me._ctlLine_27.Location = New System.Drawing.Point(767, 45)
		Me._ctlLine_27.Name = "_ctlLine_27"
		Me._ctlLine_27.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_27.TabIndex = 476
		Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_28, CType(28, Short))
		Me._ctlLine_28.Location = New System.Drawing.Point(767, 93)
		Me._ctlLine_28.Name = "_ctlLine_28"
		Me._ctlLine_28.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_28.TabIndex = 477
		Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_29, CType(29, Short))
		Me._ctlLine_29.Location = New System.Drawing.Point(767, 141)
		Me._ctlLine_29.Name = "_ctlLine_29"
		Me._ctlLine_29.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_29.TabIndex = 478
		Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_30, CType(30, Short))
		Me._ctlLine_30.Location = New System.Drawing.Point(387, 173)
		Me._ctlLine_30.Name = "_ctlLine_30"
		Me._ctlLine_30.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_30.TabIndex = 479
		Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_31, CType(31, Short))
		Me._ctlLine_31.Location = New System.Drawing.Point(579, 45)
		Me._ctlLine_31.Name = "_ctlLine_31"
		Me._ctlLine_31.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_31.TabIndex = 480
		Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_32, CType(32, Short))
		Me._ctlLine_32.Location = New System.Drawing.Point(147, 61)
		Me._ctlLine_32.Name = "_ctlLine_32"
		Me._ctlLine_32.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_32.TabIndex = 481
		Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_33, CType(33, Short))
		Me._ctlLine_33.Location = New System.Drawing.Point(579, 61)
		Me._ctlLine_33.Name = "_ctlLine_33"
		Me._ctlLine_33.Size = New System.Drawing.Size(188, 1)
		Me._ctlLine_33.TabIndex = 482
		Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_34, CType(34, Short))
		Me._ctlLine_34.Location = New System.Drawing.Point(3, 141)
		Me._ctlLine_34.Name = "_ctlLine_34"
		Me._ctlLine_34.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_34.TabIndex = 483
		Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_35, CType(35, Short))
		Me._ctlLine_35.Location = New System.Drawing.Point(3, 141)
		Me._ctlLine_35.Name = "_ctlLine_35"
		Me._ctlLine_35.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_35.TabIndex = 484
		Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_36, CType(36, Short))
		Me._ctlLine_36.Location = New System.Drawing.Point(195, 141)
		Me._ctlLine_36.Name = "_ctlLine_36"
		Me._ctlLine_36.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_36.TabIndex = 485
		Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_37, CType(37, Short))
		Me._ctlLine_37.Location = New System.Drawing.Point(387, 141)
		Me._ctlLine_37.Name = "_ctlLine_37"
		Me._ctlLine_37.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_37.TabIndex = 486
		Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_38, CType(38, Short))
		Me._ctlLine_38.Location = New System.Drawing.Point(387, 141)
		Me._ctlLine_38.Name = "_ctlLine_38"
		Me._ctlLine_38.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_38.TabIndex = 487
		Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_39, CType(39, Short))
		Me._ctlLine_39.Location = New System.Drawing.Point(3, 157)
		Me._ctlLine_39.Name = "_ctlLine_39"
		Me._ctlLine_39.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_39.TabIndex = 488
		Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_40, CType(40, Short))
		Me._ctlLine_40.Location = New System.Drawing.Point(3, 157)
		Me._ctlLine_40.Name = "_ctlLine_40"
		Me._ctlLine_40.Size = New System.Drawing.Size(192, 1)
		Me._ctlLine_40.TabIndex = 489
		Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_41, CType(41, Short))
		Me._ctlLine_41.Location = New System.Drawing.Point(195, 157)
		Me._ctlLine_41.Name = "_ctlLine_41"
		Me._ctlLine_41.Size = New System.Drawing.Size(192, 1)
		Me._ctlLine_41.TabIndex = 490
		Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_42, CType(42, Short))
		Me._ctlLine_42.Location = New System.Drawing.Point(3, 173)
		Me._ctlLine_42.Name = "_ctlLine_42"
		Me._ctlLine_42.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_42.TabIndex = 491
		Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_43, CType(43, Short))
		Me._ctlLine_43.Location = New System.Drawing.Point(3, 173)
		Me._ctlLine_43.Name = "_ctlLine_43"
		Me._ctlLine_43.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_43.TabIndex = 492
		Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_44, CType(44, Short))
		Me._ctlLine_44.Location = New System.Drawing.Point(3, 221)
		Me._ctlLine_44.Name = "_ctlLine_44"
		Me._ctlLine_44.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_44.TabIndex = 493
		Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_45, CType(45, Short))
		Me._ctlLine_45.Location = New System.Drawing.Point(3, 269)
		Me._ctlLine_45.Name = "_ctlLine_45"
		Me._ctlLine_45.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_45.TabIndex = 494
		Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_46, CType(46, Short))
		Me._ctlLine_46.Location = New System.Drawing.Point(387, 173)
		Me._ctlLine_46.Name = "_ctlLine_46"
		Me._ctlLine_46.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_46.TabIndex = 495
		Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_47, CType(47, Short))
		Me._ctlLine_47.Location = New System.Drawing.Point(387, 221)
		Me._ctlLine_47.Name = "_ctlLine_47"
		Me._ctlLine_47.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_47.TabIndex = 496
		Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_48, CType(48, Short))
		Me._ctlLine_48.Location = New System.Drawing.Point(387, 269)
		Me._ctlLine_48.Name = "_ctlLine_48"
		Me._ctlLine_48.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_48.TabIndex = 497
		Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_49, CType(49, Short))
		Me._ctlLine_49.Location = New System.Drawing.Point(3, 285)
		Me._ctlLine_49.Name = "_ctlLine_49"
		Me._ctlLine_49.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_49.TabIndex = 498
		Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_50, CType(50, Short))
		Me._ctlLine_50.Location = New System.Drawing.Point(3, 173)
		Me._ctlLine_50.Name = "_ctlLine_50"
		Me._ctlLine_50.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_50.TabIndex = 499
		Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_51, CType(51, Short))
		Me._ctlLine_51.Location = New System.Drawing.Point(387, 173)
		Me._ctlLine_51.Name = "_ctlLine_51"
		Me._ctlLine_51.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_51.TabIndex = 500
		Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_52, CType(52, Short))
		Me._ctlLine_52.Location = New System.Drawing.Point(387, 173)
		Me._ctlLine_52.Name = "_ctlLine_52"
		Me._ctlLine_52.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_52.TabIndex = 501
		Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_53, CType(53, Short))
		Me._ctlLine_53.Location = New System.Drawing.Point(387, 173)
		Me._ctlLine_53.Name = "_ctlLine_53"
		Me._ctlLine_53.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_53.TabIndex = 502
		Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_54, CType(54, Short))
		Me._ctlLine_54.Location = New System.Drawing.Point(387, 221)
		Me._ctlLine_54.Name = "_ctlLine_54"
		Me._ctlLine_54.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_54.TabIndex = 503
		Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_55, CType(55, Short))
		Me._ctlLine_55.Location = New System.Drawing.Point(387, 269)
		Me._ctlLine_55.Name = "_ctlLine_55"
		Me._ctlLine_55.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_55.TabIndex = 504
		Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_56, CType(56, Short))
		Me._ctlLine_56.Location = New System.Drawing.Point(767, 173)
		Me._ctlLine_56.Name = "_ctlLine_56"
		Me._ctlLine_56.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_56.TabIndex = 505
		Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_57, CType(57, Short))
		Me._ctlLine_57.Location = New System.Drawing.Point(767, 221)
		Me._ctlLine_57.Name = "_ctlLine_57"
		Me._ctlLine_57.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_57.TabIndex = 506
		Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_58, CType(58, Short))
		Me._ctlLine_58.Location = New System.Drawing.Point(767, 269)
		Me._ctlLine_58.Name = "_ctlLine_58"
		Me._ctlLine_58.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_58.TabIndex = 507
		Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_59, CType(59, Short))
		Me._ctlLine_59.Location = New System.Drawing.Point(387, 285)
		Me._ctlLine_59.Name = "_ctlLine_59"
		Me._ctlLine_59.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_59.TabIndex = 508
		Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_60, CType(60, Short))
		Me._ctlLine_60.Location = New System.Drawing.Point(387, 173)
		Me._ctlLine_60.Name = "_ctlLine_60"
		Me._ctlLine_60.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_60.TabIndex = 509
		Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_61, CType(61, Short))
		Me._ctlLine_61.Location = New System.Drawing.Point(387, 189)
		Me._ctlLine_61.Name = "_ctlLine_61"
		Me._ctlLine_61.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_61.TabIndex = 510
		Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_62, CType(62, Short))
		Me._ctlLine_62.Location = New System.Drawing.Point(387, 189)
		Me._ctlLine_62.Name = "_ctlLine_62"
		Me._ctlLine_62.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_62.TabIndex = 511
		Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_63, CType(63, Short))
		Me._ctlLine_63.Location = New System.Drawing.Point(387, 221)
		Me._ctlLine_63.Name = "_ctlLine_63"
		Me._ctlLine_63.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_63.TabIndex = 512
		Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_65, CType(65, Short))
		Me._ctlLine_65.Location = New System.Drawing.Point(541, 221)
		Me._ctlLine_65.Name = "_ctlLine_65"
		Me._ctlLine_65.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_65.TabIndex = 513
		Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_66, CType(66, Short))
		Me._ctlLine_66.Location = New System.Drawing.Point(656, 221)
		Me._ctlLine_66.Name = "_ctlLine_66"
		Me._ctlLine_66.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_66.TabIndex = 514
		Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_67, CType(67, Short))
		Me._ctlLine_67.Location = New System.Drawing.Point(728, 221)
		Me._ctlLine_67.Name = "_ctlLine_67"
		Me._ctlLine_67.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_67.TabIndex = 515
		Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_68, CType(68, Short))
		Me._ctlLine_68.Location = New System.Drawing.Point(747, 221)
		Me._ctlLine_68.Name = "_ctlLine_68"
		Me._ctlLine_68.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_68.TabIndex = 516
		Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_69, CType(69, Short))
		Me._ctlLine_69.Location = New System.Drawing.Point(728, 237)
		Me._ctlLine_69.Name = "_ctlLine_69"
		Me._ctlLine_69.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_69.TabIndex = 517
		Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_70, CType(70, Short))
		Me._ctlLine_70.Location = New System.Drawing.Point(387, 253)
		Me._ctlLine_70.Name = "_ctlLine_70"
		Me._ctlLine_70.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_70.TabIndex = 518
		Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_71, CType(71, Short))
		Me._ctlLine_71.Location = New System.Drawing.Point(387, 253)
		Me._ctlLine_71.Name = "_ctlLine_71"
		Me._ctlLine_71.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_71.TabIndex = 519
		Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_72, CType(72, Short))
		Me._ctlLine_72.Location = New System.Drawing.Point(541, 253)
		Me._ctlLine_72.Name = "_ctlLine_72"
		Me._ctlLine_72.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_72.TabIndex = 520
		Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_73, CType(73, Short))
		Me._ctlLine_73.Location = New System.Drawing.Point(656, 253)
		Me._ctlLine_73.Name = "_ctlLine_73"
		Me._ctlLine_73.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_73.TabIndex = 521
		Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_74, CType(74, Short))
		Me._ctlLine_74.Location = New System.Drawing.Point(70, 277)
		Me._ctlLine_74.Name = "_ctlLine_74"
		Me._ctlLine_74.Size = New System.Drawing.Size(1, 9)
		Me._ctlLine_74.TabIndex = 522
		Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_75, CType(75, Short))
		Me._ctlLine_75.Location = New System.Drawing.Point(8, 285)
		Me._ctlLine_75.Name = "_ctlLine_75"
		Me._ctlLine_75.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_75.TabIndex = 523
		Me._ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_76, CType(76, Short))
		Me._ctlLine_76.Location = New System.Drawing.Point(8, 285)
		Me._ctlLine_76.Name = "_ctlLine_76"
		Me._ctlLine_76.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_76.TabIndex = 524
		Me._ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_77, CType(77, Short))
		Me._ctlLine_77.Location = New System.Drawing.Point(27, 285)
		Me._ctlLine_77.Name = "_ctlLine_77"
		Me._ctlLine_77.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_77.TabIndex = 525
		Me._ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_78, CType(78, Short))
		Me._ctlLine_78.Location = New System.Drawing.Point(8, 301)
		Me._ctlLine_78.Name = "_ctlLine_78"
		Me._ctlLine_78.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_78.TabIndex = 526
		Me._ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_79, CType(79, Short))
		Me._ctlLine_79.Location = New System.Drawing.Point(334, 285)
		Me._ctlLine_79.Name = "_ctlLine_79"
		Me._ctlLine_79.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_79.TabIndex = 527
		Me._ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_80, CType(80, Short))
		Me._ctlLine_80.Location = New System.Drawing.Point(334, 285)
		Me._ctlLine_80.Name = "_ctlLine_80"
		Me._ctlLine_80.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_80.TabIndex = 528
		Me._ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_81, CType(81, Short))
		Me._ctlLine_81.Location = New System.Drawing.Point(353, 285)
		Me._ctlLine_81.Name = "_ctlLine_81"
		Me._ctlLine_81.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_81.TabIndex = 529
		Me._ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_82, CType(82, Short))
		Me._ctlLine_82.Location = New System.Drawing.Point(334, 301)
		Me._ctlLine_82.Name = "_ctlLine_82"
		Me._ctlLine_82.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_82.TabIndex = 530
		Me._ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_83, CType(83, Short))
		Me._ctlLine_83.Location = New System.Drawing.Point(387, 285)
		Me._ctlLine_83.Name = "_ctlLine_83"
		Me._ctlLine_83.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_83.TabIndex = 531
		Me._ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_84, CType(84, Short))
		Me._ctlLine_84.Location = New System.Drawing.Point(3, 301)
		Me._ctlLine_84.Name = "_ctlLine_84"
		Me._ctlLine_84.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_84.TabIndex = 532
		Me._ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_85, CType(85, Short))
		Me._ctlLine_85.Location = New System.Drawing.Point(3, 301)
		Me._ctlLine_85.Name = "_ctlLine_85"
		Me._ctlLine_85.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_85.TabIndex = 533
		Me._ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_86, CType(86, Short))
		Me._ctlLine_86.Location = New System.Drawing.Point(3, 349)
		Me._ctlLine_86.Name = "_ctlLine_86"
		Me._ctlLine_86.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_86.TabIndex = 534
		Me._ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_87, CType(87, Short))
		Me._ctlLine_87.Location = New System.Drawing.Point(3, 397)
		Me._ctlLine_87.Name = "_ctlLine_87"
		Me._ctlLine_87.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_87.TabIndex = 535
		Me._ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_88, CType(88, Short))
		Me._ctlLine_88.Location = New System.Drawing.Point(3, 445)
		Me._ctlLine_88.Name = "_ctlLine_88"
		Me._ctlLine_88.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_88.TabIndex = 536
		Me._ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_89, CType(89, Short))
		Me._ctlLine_89.Location = New System.Drawing.Point(3, 493)
		Me._ctlLine_89.Name = "_ctlLine_89"
		Me._ctlLine_89.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_89.TabIndex = 537
		Me._ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_90, CType(90, Short))
		Me._ctlLine_90.Location = New System.Drawing.Point(3, 541)
		Me._ctlLine_90.Name = "_ctlLine_90"
		Me._ctlLine_90.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_90.TabIndex = 538
		Me._ctlLine_91.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_91, CType(91, Short))
		Me._ctlLine_91.Location = New System.Drawing.Point(3, 589)
		Me._ctlLine_91.Name = "_ctlLine_91"
		Me._ctlLine_91.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_91.TabIndex = 539
		Me._ctlLine_92.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_92, CType(92, Short))
		Me._ctlLine_92.Location = New System.Drawing.Point(767, 301)
		Me._ctlLine_92.Name = "_ctlLine_92"
		Me._ctlLine_92.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_92.TabIndex = 540
		Me._ctlLine_93.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_93, CType(93, Short))
		Me._ctlLine_93.Location = New System.Drawing.Point(767, 349)
		Me._ctlLine_93.Name = "_ctlLine_93"
		Me._ctlLine_93.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_93.TabIndex = 541
		Me._ctlLine_94.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_94, CType(94, Short))
		Me._ctlLine_94.Location = New System.Drawing.Point(767, 397)
		Me._ctlLine_94.Name = "_ctlLine_94"
		Me._ctlLine_94.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_94.TabIndex = 542
		Me._ctlLine_95.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_95, CType(95, Short))
		Me._ctlLine_95.Location = New System.Drawing.Point(767, 445)
		Me._ctlLine_95.Name = "_ctlLine_95"
		Me._ctlLine_95.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_95.TabIndex = 543
		Me._ctlLine_96.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_96, CType(96, Short))
		Me._ctlLine_96.Location = New System.Drawing.Point(767, 493)
		Me._ctlLine_96.Name = "_ctlLine_96"
		Me._ctlLine_96.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_96.TabIndex = 544
		Me._ctlLine_97.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_97, CType(97, Short))
		Me._ctlLine_97.Location = New System.Drawing.Point(767, 541)
		Me._ctlLine_97.Name = "_ctlLine_97"
		Me._ctlLine_97.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_97.TabIndex = 545
		Me._ctlLine_98.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_98, CType(98, Short))
		Me._ctlLine_98.Location = New System.Drawing.Point(767, 589)
		Me._ctlLine_98.Name = "_ctlLine_98"
		Me._ctlLine_98.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_98.TabIndex = 546
		Me._ctlLine_99.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_99, CType(99, Short))
		Me._ctlLine_99.Location = New System.Drawing.Point(3, 621)
		Me._ctlLine_99.Name = "_ctlLine_99"
		Me._ctlLine_99.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_99.TabIndex = 547
		Me._ctlLine_100.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_100, CType(100, Short))
		Me._ctlLine_100.Location = New System.Drawing.Point(13, 461)
		Me._ctlLine_100.Name = "_ctlLine_100"
		Me._ctlLine_100.Size = New System.Drawing.Size(288, 1)
		Me._ctlLine_100.TabIndex = 548
		Me._ctlLine_101.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_101, CType(101, Short))
		Me._ctlLine_101.Location = New System.Drawing.Point(310, 461)
		Me._ctlLine_101.Name = "_ctlLine_101"
		Me._ctlLine_101.Size = New System.Drawing.Size(77, 1)
		Me._ctlLine_101.TabIndex = 549
		Me._ctlLine_102.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_102, CType(102, Short))
		Me._ctlLine_102.Location = New System.Drawing.Point(406, 461)
		Me._ctlLine_102.Name = "_ctlLine_102"
		Me._ctlLine_102.Size = New System.Drawing.Size(269, 1)
		Me._ctlLine_102.TabIndex = 550
		Me._ctlLine_103.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_103, CType(103, Short))
		Me._ctlLine_103.Location = New System.Drawing.Point(685, 461)
		Me._ctlLine_103.Name = "_ctlLine_103"
		Me._ctlLine_103.Size = New System.Drawing.Size(77, 1)
		Me._ctlLine_103.TabIndex = 551
		Me._ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_104, CType(104, Short))
		Me._ctlLine_104.Location = New System.Drawing.Point(13, 509)
		Me._ctlLine_104.Name = "_ctlLine_104"
		Me._ctlLine_104.Size = New System.Drawing.Size(288, 1)
		Me._ctlLine_104.TabIndex = 552
		Me._ctlLine_105.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_105, CType(105, Short))
		Me._ctlLine_105.Location = New System.Drawing.Point(310, 509)
		Me._ctlLine_105.Name = "_ctlLine_105"
		Me._ctlLine_105.Size = New System.Drawing.Size(77, 1)
		Me._ctlLine_105.TabIndex = 553
		Me._ctlLine_106.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_106, CType(106, Short))
		Me._ctlLine_106.Location = New System.Drawing.Point(406, 509)
		Me._ctlLine_106.Name = "_ctlLine_106"
		Me._ctlLine_106.Size = New System.Drawing.Size(269, 1)
		Me._ctlLine_106.TabIndex = 554
		Me._ctlLine_107.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_107, CType(107, Short))
		Me._ctlLine_107.Location = New System.Drawing.Point(685, 509)
		Me._ctlLine_107.Name = "_ctlLine_107"
		Me._ctlLine_107.Size = New System.Drawing.Size(77, 1)
		Me._ctlLine_107.TabIndex = 555
		Me._ctlLine_108.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_108, CType(108, Short))
		Me._ctlLine_108.Location = New System.Drawing.Point(13, 557)
		Me._ctlLine_108.Name = "_ctlLine_108"
		Me._ctlLine_108.Size = New System.Drawing.Size(375, 1)
		Me._ctlLine_108.TabIndex = 556
		Me._ctlLine_109.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_109, CType(109, Short))
	End Sub

#End Region 
End Class
