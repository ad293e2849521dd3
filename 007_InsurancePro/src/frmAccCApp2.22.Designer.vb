Partial Friend Class frmAccCApp2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		_Check_28.UseVisualStyleBackColor = False
		_Check_28.Visible = False
		_TextBox_218.AcceptsReturn = True
		_TextBox_218.BackColor = System.Drawing.Color.Yellow
		_TextBox_218.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_218.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_218.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_218.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_218, CType(218, Short))
		_TextBox_218.Location = New System.Drawing.Point(405, 843)
		_TextBox_218.MaxLength = 0
		_TextBox_218.Name = "_TextBox_218"
		_TextBox_218.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_218.Size = New System.Drawing.Size(77, 13)
		_TextBox_218.TabIndex = 669
		_TextBox_219.AcceptsReturn = True
		_TextBox_219.BackColor = System.Drawing.Color.Yellow
		_TextBox_219.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_219.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_219.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_219.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_219, CType(219, Short))
		_TextBox_219.Location = New System.Drawing.Point(492, 843)
		_TextBox_219.MaxLength = 0
		_TextBox_219.Name = "_TextBox_219"
		_TextBox_219.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_219.Size = New System.Drawing.Size(106, 13)
		_TextBox_219.TabIndex = 670
		_TextBox_220.AcceptsReturn = True
		_TextBox_220.BackColor = System.Drawing.Color.Yellow
		_TextBox_220.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_220.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_220.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_220.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_220, CType(220, Short))
		_TextBox_220.Location = New System.Drawing.Point(607, 843)
		_TextBox_220.MaxLength = 0
		_TextBox_220.Name = "_TextBox_220"
		_TextBox_220.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_220.Size = New System.Drawing.Size(106, 13)
		_TextBox_220.TabIndex = 671
		_Check_29.BackColor = System.Drawing.Color.White
		_Check_29.Cursor = System.Windows.Forms.Cursors.Default
		_Check_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_29.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_29, CType(29, Short))
		_Check_29.Location = New System.Drawing.Point(719, 851)
		_Check_29.Name = "_Check_29"
		_Check_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_29.Size = New System.Drawing.Size(13, 13)
		_Check_29.TabIndex = 672
		_Check_29.UseVisualStyleBackColor = False
		_TextBox_221.AcceptsReturn = True
		_TextBox_221.BackColor = System.Drawing.Color.Yellow
		_TextBox_221.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_221.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_221.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_221.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_221, CType(221, Short))
		_TextBox_221.Location = New System.Drawing.Point(7, 882)
		_TextBox_221.MaxLength = 0
		_TextBox_221.Name = "_TextBox_221"
		_TextBox_221.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_221.Size = New System.Drawing.Size(586, 13)
		_TextBox_221.TabIndex = 673
		_Check_30.BackColor = System.Drawing.Color.White
		_Check_30.Cursor = System.Windows.Forms.Cursors.Default
		_Check_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_30.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_30, CType(30, Short))
		_Check_30.Location = New System.Drawing.Point(604, 882)
		_Check_30.Name = "_Check_30"
		_Check_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_30.Size = New System.Drawing.Size(13, 13)
		_Check_30.TabIndex = 674
		_Check_30.UseVisualStyleBackColor = False
		_TextBox_222.AcceptsReturn = True
		_TextBox_222.BackColor = System.Drawing.Color.Yellow
		_TextBox_222.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_222.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_222.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_222.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_222, CType(222, Short))
		_TextBox_222.Location = New System.Drawing.Point(7, 898)
		_TextBox_222.MaxLength = 0
		_TextBox_222.Name = "_TextBox_222"
		_TextBox_222.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_222.Size = New System.Drawing.Size(587, 13)
		_TextBox_222.TabIndex = 675
		_Check_31.BackColor = System.Drawing.Color.White
		_Check_31.Cursor = System.Windows.Forms.Cursors.Default
		_Check_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_31.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_31, CType(31, Short))
		_Check_31.Location = New System.Drawing.Point(4, 915)
		_Check_31.Name = "_Check_31"
		_Check_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_31.Size = New System.Drawing.Size(13, 13)
		_Check_31.TabIndex = 676
		_Check_31.UseVisualStyleBackColor = False
		_Check_32.BackColor = System.Drawing.Color.White
		_Check_32.Cursor = System.Windows.Forms.Cursors.Default
		_Check_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_32.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_32, CType(32, Short))
		_Check_32.Location = New System.Drawing.Point(-22, -4)
		_Check_32.Name = "_Check_32"
		_Check_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_32.Size = New System.Drawing.Size(13, 13)
		_Check_32.TabIndex = 677
		_Check_32.UseVisualStyleBackColor = False
		_Check_33.BackColor = System.Drawing.Color.White
		_Check_33.Cursor = System.Windows.Forms.Cursors.Default
		_Check_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_33.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_33, CType(33, Short))
		_Check_33.Location = New System.Drawing.Point(-22, -4)
		_Check_33.Name = "_Check_33"
		_Check_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_33.Size = New System.Drawing.Size(13, 13)
		_Check_33.TabIndex = 678
		_Check_33.UseVisualStyleBackColor = False
		_Check_34.BackColor = System.Drawing.Color.White
		_Check_34.Cursor = System.Windows.Forms.Cursors.Default
		_Check_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_34.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_34, CType(34, Short))
		_Check_34.Location = New System.Drawing.Point(-22, -4)
		_Check_34.Name = "_Check_34"
		_Check_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_34.Size = New System.Drawing.Size(13, 13)
		_Check_34.TabIndex = 679
		_Check_34.UseVisualStyleBackColor = False
		_Check_35.BackColor = System.Drawing.Color.White
		_Check_35.Cursor = System.Windows.Forms.Cursors.Default
		_Check_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_35.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_35, CType(35, Short))
		_Check_35.Location = New System.Drawing.Point(-22, -4)
		_Check_35.Name = "_Check_35"
		_Check_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_35.Size = New System.Drawing.Size(13, 13)
		_Check_35.TabIndex = 680
		_Check_35.UseVisualStyleBackColor = False
		_Check_36.BackColor = System.Drawing.Color.White
		_Check_36.Cursor = System.Windows.Forms.Cursors.Default
		_Check_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_36.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_36, CType(36, Short))
		_Check_36.Location = New System.Drawing.Point(-22, -4)
		_Check_36.Name = "_Check_36"
		_Check_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_36.Size = New System.Drawing.Size(13, 13)
		_Check_36.TabIndex = 681
		_Check_36.UseVisualStyleBackColor = False
		_Check_37.BackColor = System.Drawing.Color.White
		_Check_37.Cursor = System.Windows.Forms.Cursors.Default
		_Check_37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_37.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_37, CType(37, Short))
		_Check_37.Location = New System.Drawing.Point(-22, -4)
		_Check_37.Name = "_Check_37"
		_Check_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_37.Size = New System.Drawing.Size(13, 13)
		_Check_37.TabIndex = 682
		_Check_37.UseVisualStyleBackColor = False
		_Check_38.BackColor = System.Drawing.Color.White
		_Check_38.Cursor = System.Windows.Forms.Cursors.Default
		_Check_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_38.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_38, CType(38, Short))
		_Check_38.Location = New System.Drawing.Point(-22, -4)
		_Check_38.Name = "_Check_38"
		_Check_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_38.Size = New System.Drawing.Size(13, 13)
		_Check_38.TabIndex = 683
		_Check_38.UseVisualStyleBackColor = False
		_Check_39.BackColor = System.Drawing.Color.White
		_Check_39.Cursor = System.Windows.Forms.Cursors.Default
		_Check_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_39.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_39, CType(39, Short))
		_Check_39.Location = New System.Drawing.Point(-22, -4)
		_Check_39.Name = "_Check_39"
		_Check_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_39.Size = New System.Drawing.Size(13, 13)
		_Check_39.TabIndex = 684
		_Check_39.UseVisualStyleBackColor = False
		_ctlLabel_426.AutoSize = True
		_ctlLabel_426.BackColor = System.Drawing.Color.White
		_ctlLabel_426.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_426.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_426.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_426, CType(426, Short))
		_ctlLabel_426.Location = New System.Drawing.Point(35, 659)
		_ctlLabel_426.Name = "_ctlLabel_426"
		_ctlLabel_426.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_426.Size = New System.Drawing.Size(55, 10)
		_ctlLabel_426.TabIndex = 687
		_ctlLabel_426.Text = "POLICY TYPE"
		_ctlLabel_425.AutoSize = True
		_ctlLabel_425.BackColor = System.Drawing.Color.White
		_ctlLabel_425.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_425.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_425.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_425, CType(425, Short))
		_ctlLabel_425.Location = New System.Drawing.Point(35, 532)
		_ctlLabel_425.Name = "_ctlLabel_425"
		_ctlLabel_425.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_425.Size = New System.Drawing.Size(55, 10)
		_ctlLabel_425.TabIndex = 686
		_ctlLabel_425.Text = "POLICY TYPE"
		_ctlLabel_0.AutoSize = True
		_ctlLabel_0.BackColor = System.Drawing.Color.White
		_ctlLabel_0.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_0.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_0, CType(0, Short))
		_ctlLabel_0.Location = New System.Drawing.Point(35, 371)
		_ctlLabel_0.Name = "_ctlLabel_0"
		_ctlLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_0.Size = New System.Drawing.Size(55, 10)
		_ctlLabel_0.TabIndex = 685
		_ctlLabel_0.Text = "POLICY TYPE"
		_ctlLabel_1.AutoSize = True
		_ctlLabel_1.BackColor = System.Drawing.Color.White
		_ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_1.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_1, CType(1, Short))
		_ctlLabel_1.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_1.Name = "_ctlLabel_1"
		_ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_1.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_1.TabIndex = 0
		_ctlLabel_2.AutoSize = True
		_ctlLabel_2.BackColor = System.Drawing.Color.White
		_ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_2.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_2, CType(2, Short))
		_ctlLabel_2.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_2.Name = "_ctlLabel_2"
		_ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_2.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_2.TabIndex = 1
		_ctlLabel_3.AutoSize = True
		_ctlLabel_3.BackColor = System.Drawing.Color.White
		_ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_3.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_3, CType(3, Short))
		_ctlLabel_3.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_3.Name = "_ctlLabel_3"
		_ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_3.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_3.TabIndex = 2
		_ctlLabel_4.AutoSize = True
		_ctlLabel_4.BackColor = System.Drawing.Color.White
		_ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_4.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_4, CType(4, Short))
		_ctlLabel_4.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_4.Name = "_ctlLabel_4"
		_ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_4.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_4.TabIndex = 3
		_ctlLabel_5.AutoSize = True
		_ctlLabel_5.BackColor = System.Drawing.Color.White
		_ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_5.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_5, CType(5, Short))
		_ctlLabel_5.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_5.Name = "_ctlLabel_5"
		_ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_5.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_5.TabIndex = 4
		_ctlLabel_6.AutoSize = True
		_ctlLabel_6.BackColor = System.Drawing.Color.White
		_ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_6.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_6, CType(6, Short))
		_ctlLabel_6.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_6.Name = "_ctlLabel_6"
		_ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_6.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_6.TabIndex = 5
		_ctlLabel_7.AutoSize = True
		_ctlLabel_7.BackColor = System.Drawing.Color.White
		_ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_7.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_7, CType(7, Short))
		_ctlLabel_7.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_7.Name = "_ctlLabel_7"
		_ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_7.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_7.TabIndex = 6
		_ctlLabel_8.AutoSize = True
		_ctlLabel_8.BackColor = System.Drawing.Color.White
		_ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_8.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_8, CType(8, Short))
		_ctlLabel_8.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_8.Name = "_ctlLabel_8"
		_ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_8.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_8.TabIndex = 7
		_ctlLabel_9.AutoSize = True
		_ctlLabel_9.BackColor = System.Drawing.Color.White
		_ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_9.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_9, CType(9, Short))
		_ctlLabel_9.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_9.Name = "_ctlLabel_9"
		_ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_9.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_9.TabIndex = 8
		_ctlLabel_10.AutoSize = True
		_ctlLabel_10.BackColor = System.Drawing.Color.White
		_ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_10.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_10, CType(10, Short))
		_ctlLabel_10.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_10.Name = "_ctlLabel_10"
		_ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_10.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_10.TabIndex = 9
		_ctlLabel_11.AutoSize = True
		_ctlLabel_11.BackColor = System.Drawing.Color.White
		_ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_11.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_11, CType(11, Short))
		_ctlLabel_11.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_11.Name = "_ctlLabel_11"
		_ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_11.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_11.TabIndex = 10
		_ctlLabel_12.AutoSize = True
		_ctlLabel_12.BackColor = System.Drawing.Color.White
		_ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_12.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_12, CType(12, Short))
		_ctlLabel_12.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_12.Name = "_ctlLabel_12"
		_ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_12.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_12.TabIndex = 11
		_ctlLabel_13.AutoSize = True
		_ctlLabel_13.BackColor = System.Drawing.Color.White
		_ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_13.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
		_ctlLabel_13.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_13.Name = "_ctlLabel_13"
		_ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_13.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_13.TabIndex = 12
		_ctlLabel_14.AutoSize = True
		_ctlLabel_14.BackColor = System.Drawing.Color.White
		_ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_14.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
		_ctlLabel_14.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_14.Name = "_ctlLabel_14"
		_ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_14.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_14.TabIndex = 13
		_ctlLabel_15.AutoSize = True
		_ctlLabel_15.BackColor = System.Drawing.Color.White
		_ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_15.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
		_ctlLabel_15.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_15.Name = "_ctlLabel_15"
		_ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_15.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_15.TabIndex = 14
		_ctlLabel_16.AutoSize = True
		_ctlLabel_16.BackColor = System.Drawing.Color.White
		_ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_16.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
		_ctlLabel_16.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_16.Name = "_ctlLabel_16"
		_ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_16.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_16.TabIndex = 15
		_ctlLabel_17.AutoSize = True
		_ctlLabel_17.BackColor = System.Drawing.Color.White
		_ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_17.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_17, CType(17, Short))
		_ctlLabel_17.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_17.Name = "_ctlLabel_17"
		_ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_17.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_17.TabIndex = 16
		_ctlLabel_18.AutoSize = True
		_ctlLabel_18.BackColor = System.Drawing.Color.White
		_ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_18.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_18, CType(18, Short))
		_ctlLabel_18.Location = New System.Drawing.Point(-22, -4)
		_ctlLabel_18.Name = "_ctlLabel_18"
		_ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_18.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_18.TabIndex = 17
		_ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_1, CType(1, Short))
		_ctlLine_1.Location = New System.Drawing.Point(2, 33)
		_ctlLine_1.Name = "_ctlLine_1"
		_ctlLine_1.Size = New System.Drawing.Size(768, 1)
		_ctlLine_1.TabIndex = 691
		_ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_2, CType(2, Short))
		_ctlLine_2.Location = New System.Drawing.Point(2, 33)
		_ctlLine_2.Name = "_ctlLine_2"
		_ctlLine_2.Size = New System.Drawing.Size(1, 48)
		_ctlLine_2.TabIndex = 692
		_ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_3, CType(3, Short))
		_ctlLine_3.Location = New System.Drawing.Point(2, 81)
		_ctlLine_3.Name = "_ctlLine_3"
		_ctlLine_3.Size = New System.Drawing.Size(1, 48)
		_ctlLine_3.TabIndex = 693
		_ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_4, CType(4, Short))
		_ctlLine_4.Location = New System.Drawing.Point(2, 129)
		_ctlLine_4.Name = "_ctlLine_4"
		_ctlLine_4.Size = New System.Drawing.Size(1, 48)
		_ctlLine_4.TabIndex = 694
		_ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_5, CType(5, Short))
		_ctlLine_5.Location = New System.Drawing.Point(2, 177)
		_ctlLine_5.Name = "_ctlLine_5"
		_ctlLine_5.Size = New System.Drawing.Size(1, 48)
		_ctlLine_5.TabIndex = 695
		_ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_6, CType(6, Short))
		_ctlLine_6.Location = New System.Drawing.Point(2, 225)
		_ctlLine_6.Name = "_ctlLine_6"
		_ctlLine_6.Size = New System.Drawing.Size(1, 48)
		_ctlLine_6.TabIndex = 696
		_ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_7, CType(7, Short))
		_ctlLine_7.Location = New System.Drawing.Point(2, 273)
		_ctlLine_7.Name = "_ctlLine_7"
		_ctlLine_7.Size = New System.Drawing.Size(1, 48)
		_ctlLine_7.TabIndex = 697
		_ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_8, CType(8, Short))
		_ctlLine_8.Location = New System.Drawing.Point(2, 321)
		_ctlLine_8.Name = "_ctlLine_8"
		_ctlLine_8.Size = New System.Drawing.Size(1, 48)
		_ctlLine_8.TabIndex = 698
		_ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_9, CType(9, Short))
		_ctlLine_9.Location = New System.Drawing.Point(2, 369)
		_ctlLine_9.Name = "_ctlLine_9"
		_ctlLine_9.Size = New System.Drawing.Size(1, 48)
		_ctlLine_9.TabIndex = 699
		_ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_10, CType(10, Short))
		_ctlLine_10.Location = New System.Drawing.Point(2, 417)
		_ctlLine_10.Name = "_ctlLine_10"
		_ctlLine_10.Size = New System.Drawing.Size(1, 48)
		_ctlLine_10.TabIndex = 700
		_ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_11, CType(11, Short))
		_ctlLine_11.Location = New System.Drawing.Point(2, 465)
		_ctlLine_11.Name = "_ctlLine_11"
		_ctlLine_11.Size = New System.Drawing.Size(1, 48)
		_ctlLine_11.TabIndex = 701
		_ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_12, CType(12, Short))
		_ctlLine_12.Location = New System.Drawing.Point(2, 513)
		_ctlLine_12.Name = "_ctlLine_12"
		_ctlLine_12.Size = New System.Drawing.Size(1, 48)
		_ctlLine_12.TabIndex = 702
		_ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_13, CType(13, Short))
		_ctlLine_13.Location = New System.Drawing.Point(2, 561)
		_ctlLine_13.Name = "_ctlLine_13"
		_ctlLine_13.Size = New System.Drawing.Size(1, 48)
		_ctlLine_13.TabIndex = 703
		_ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_14, CType(14, Short))
		_ctlLine_14.Location = New System.Drawing.Point(2, 609)
		_ctlLine_14.Name = "_ctlLine_14"
		_ctlLine_14.Size = New System.Drawing.Size(1, 48)
		_ctlLine_14.TabIndex = 704
		_ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_15, CType(15, Short))
		_ctlLine_15.Location = New System.Drawing.Point(2, 657)
		_ctlLine_15.Name = "_ctlLine_15"
		_ctlLine_15.Size = New System.Drawing.Size(1, 48)
		_ctlLine_15.TabIndex = 705
		_ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_16, CType(16, Short))
		_ctlLine_16.Location = New System.Drawing.Point(2, 705)
		_ctlLine_16.Name = "_ctlLine_16"
		_ctlLine_16.Size = New System.Drawing.Size(1, 32)
		_ctlLine_16.TabIndex = 706
		_ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_17, CType(17, Short))
		_ctlLine_17.Location = New System.Drawing.Point(770, 33)
		_ctlLine_17.Name = "_ctlLine_17"
		_ctlLine_17.Size = New System.Drawing.Size(1, 48)
		_ctlLine_17.TabIndex = 707
		_ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_18, CType(18, Short))
		_ctlLine_18.Location = New System.Drawing.Point(770, 81)
		_ctlLine_18.Name = "_ctlLine_18"
		_ctlLine_18.Size = New System.Drawing.Size(1, 48)
		_ctlLine_18.TabIndex = 708
		_ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_19, CType(19, Short))
		_ctlLine_19.Location = New System.Drawing.Point(770, 129)
		_ctlLine_19.Name = "_ctlLine_19"
		_ctlLine_19.Size = New System.Drawing.Size(1, 48)
		_ctlLine_19.TabIndex = 709
		_ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_20, CType(20, Short))
		_ctlLine_20.Location = New System.Drawing.Point(770, 177)
		_ctlLine_20.Name = "_ctlLine_20"
		_ctlLine_20.Size = New System.Drawing.Size(1, 48)
		_ctlLine_20.TabIndex = 710
		_ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_21, CType(21, Short))
		_ctlLine_21.Location = New System.Drawing.Point(770, 225)
		_ctlLine_21.Name = "_ctlLine_21"
		_ctlLine_21.Size = New System.Drawing.Size(1, 48)
		_ctlLine_21.TabIndex = 711
		_ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_22, CType(22, Short))
		_ctlLine_22.Location = New System.Drawing.Point(770, 273)
		_ctlLine_22.Name = "_ctlLine_22"
		_ctlLine_22.Size = New System.Drawing.Size(1, 48)
		_ctlLine_22.TabIndex = 712
		_ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_23, CType(23, Short))
		_ctlLine_23.Location = New System.Drawing.Point(770, 321)
		_ctlLine_23.Name = "_ctlLine_23"
		_ctlLine_23.Size = New System.Drawing.Size(1, 48)
		_ctlLine_23.TabIndex = 713
		_ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_24, CType(24, Short))
		_ctlLine_24.Location = New System.Drawing.Point(770, 369)
		_ctlLine_24.Name = "_ctlLine_24"
		_ctlLine_24.Size = New System.Drawing.Size(1, 48)
		_ctlLine_24.TabIndex = 714
		_ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_25, CType(25, Short))
		_ctlLine_25.Location = New System.Drawing.Point(770, 417)
		_ctlLine_25.Name = "_ctlLine_25"
		_ctlLine_25.Size = New System.Drawing.Size(1, 48)
		_ctlLine_25.TabIndex = 715
		_ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_26, CType(26, Short))
		_ctlLine_26.Location = New System.Drawing.Point(770, 465)
		_ctlLine_26.Name = "_ctlLine_26"
		_ctlLine_26.Size = New System.Drawing.Size(1, 48)
		_ctlLine_26.TabIndex = 716
		_ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_27, CType(27, Short))
		_ctlLine_27.Location = New System.Drawing.Point(770, 513)
		_ctlLine_27.Name = "_ctlLine_27"
		_ctlLine_27.Size = New System.Drawing.Size(1, 48)
		_ctlLine_27.TabIndex = 717
		_ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_28, CType(28, Short))
		_ctlLine_28.Location = New System.Drawing.Point(770, 561)
		_ctlLine_28.Name = "_ctlLine_28"
		_ctlLine_28.Size = New System.Drawing.Size(1, 48)
		_ctlLine_28.TabIndex = 718
		_ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_29, CType(29, Short))
		_ctlLine_29.Location = New System.Drawing.Point(770, 609)
		_ctlLine_29.Name = "_ctlLine_29"
		_ctlLine_29.Size = New System.Drawing.Size(1, 48)
		_ctlLine_29.TabIndex = 719
		_ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_30, CType(30, Short))
		_ctlLine_30.Location = New System.Drawing.Point(770, 657)
		_ctlLine_30.Name = "_ctlLine_30"
		_ctlLine_30.Size = New System.Drawing.Size(1, 48)
		_ctlLine_30.TabIndex = 720
		_ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_31, CType(31, Short))
		_ctlLine_31.Location = New System.Drawing.Point(770, 705)
		_ctlLine_31.Name = "_ctlLine_31"
		_ctlLine_31.Size = New System.Drawing.Size(1, 32)
		_ctlLine_31.TabIndex = 721
		_ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_32, CType(32, Short))
		_ctlLine_32.Location = New System.Drawing.Point(2, 737)
		_ctlLine_32.Name = "_ctlLine_32"
		_ctlLine_32.Size = New System.Drawing.Size(768, 1)
		_ctlLine_32.TabIndex = 722
		_ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_33, CType(33, Short))
		_ctlLine_33.Location = New System.Drawing.Point(2, 33)
		_ctlLine_33.Name = "_ctlLine_33"
		_ctlLine_33.Size = New System.Drawing.Size(768, 1)
		_ctlLine_33.TabIndex = 723
		_ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_34, CType(34, Short))
		_ctlLine_34.Location = New System.Drawing.Point(2, 33)
		_ctlLine_34.Name = "_ctlLine_34"
		_ctlLine_34.Size = New System.Drawing.Size(1, 16)
		_ctlLine_34.TabIndex = 724
		_ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_35, CType(35, Short))
		_ctlLine_35.Location = New System.Drawing.Point(770, 33)
		_ctlLine_35.Name = "_ctlLine_35"
		_ctlLine_35.Size = New System.Drawing.Size(1, 16)
		_ctlLine_35.TabIndex = 725
		_ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_36, CType(36, Short))
		_ctlLine_36.Location = New System.Drawing.Point(2, 49)
		_ctlLine_36.Name = "_ctlLine_36"
		_ctlLine_36.Size = New System.Drawing.Size(768, 1)
		_ctlLine_36.TabIndex = 726
		_ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_37, CType(37, Short))
		_ctlLine_37.Location = New System.Drawing.Point(31, 33)
		_ctlLine_37.Name = "_ctlLine_37"
		_ctlLine_37.Size = New System.Drawing.Size(1, 16)
		_ctlLine_37.TabIndex = 727
		_ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_38, CType(38, Short))
		_ctlLine_38.Location = New System.Drawing.Point(146, 33)
		_ctlLine_38.Name = "_ctlLine_38"
		_ctlLine_38.Size = New System.Drawing.Size(1, 16)
		_ctlLine_38.TabIndex = 728
		_ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_39, CType(39, Short))
		_ctlLine_39.Location = New System.Drawing.Point(2, 49)
		_ctlLine_39.Name = "_ctlLine_39"
		_ctlLine_39.Size = New System.Drawing.Size(1, 48)
		_ctlLine_39.TabIndex = 729
		_ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_40, CType(40, Short))
		_ctlLine_40.Location = New System.Drawing.Point(2, 97)
		_ctlLine_40.Name = "_ctlLine_40"
		_ctlLine_40.Size = New System.Drawing.Size(1, 48)
		_ctlLine_40.TabIndex = 730
		_ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_41, CType(41, Short))
		_ctlLine_41.Location = New System.Drawing.Point(2, 145)
		_ctlLine_41.Name = "_ctlLine_41"
		_ctlLine_41.Size = New System.Drawing.Size(1, 48)
		_ctlLine_41.TabIndex = 731
		_ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_42, CType(42, Short))
		_ctlLine_42.Location = New System.Drawing.Point(2, 193)
		_ctlLine_42.Name = "_ctlLine_42"
		_ctlLine_42.Size = New System.Drawing.Size(1, 48)
		_ctlLine_42.TabIndex = 732
		_ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_43, CType(43, Short))
		_ctlLine_43.Location = New System.Drawing.Point(2, 241)
		_ctlLine_43.Name = "_ctlLine_43"
		_ctlLine_43.Size = New System.Drawing.Size(1, 48)
		_ctlLine_43.TabIndex = 733
		_ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_44, CType(44, Short))
		_ctlLine_44.Location = New System.Drawing.Point(2, 289)
		_ctlLine_44.Name = "_ctlLine_44"
		_ctlLine_44.Size = New System.Drawing.Size(1, 48)
		_ctlLine_44.TabIndex = 734
		_ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_45, CType(45, Short))
		_ctlLine_45.Location = New System.Drawing.Point(31, 49)
		_ctlLine_45.Name = "_ctlLine_45"
		_ctlLine_45.Size = New System.Drawing.Size(1, 48)
		_ctlLine_45.TabIndex = 735
		_ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_46, CType(46, Short))
		_ctlLine_46.Location = New System.Drawing.Point(31, 97)
		_ctlLine_46.Name = "_ctlLine_46"
		_ctlLine_46.Size = New System.Drawing.Size(1, 48)
		_ctlLine_46.TabIndex = 736
		_ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_47, CType(47, Short))
		_ctlLine_47.Location = New System.Drawing.Point(31, 145)
		_ctlLine_47.Name = "_ctlLine_47"
		_ctlLine_47.Size = New System.Drawing.Size(1, 48)
		_ctlLine_47.TabIndex = 737
		_ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_48, CType(48, Short))
		_ctlLine_48.Location = New System.Drawing.Point(31, 193)
		_ctlLine_48.Name = "_ctlLine_48"
		_ctlLine_48.Size = New System.Drawing.Size(1, 48)
		_ctlLine_48.TabIndex = 738
		_ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_49, CType(49, Short))
		_ctlLine_49.Location = New System.Drawing.Point(31, 241)
		_ctlLine_49.Name = "_ctlLine_49"
		_ctlLine_49.Size = New System.Drawing.Size(1, 48)
		_ctlLine_49.TabIndex = 739
		_ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_50, CType(50, Short))
		_ctlLine_50.Location = New System.Drawing.Point(31, 289)
		_ctlLine_50.Name = "_ctlLine_50"
		_ctlLine_50.Size = New System.Drawing.Size(1, 48)
		_ctlLine_50.TabIndex = 740
		_ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_51, CType(51, Short))
		_ctlLine_51.Location = New System.Drawing.Point(146, 49)
		_ctlLine_51.Name = "_ctlLine_51"
		_ctlLine_51.Size = New System.Drawing.Size(1, 17)
		_ctlLine_51.TabIndex = 741
		_ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_52, CType(52, Short))
		_ctlLine_52.Location = New System.Drawing.Point(271, 49)
		_ctlLine_52.Name = "_ctlLine_52"
		_ctlLine_52.Size = New System.Drawing.Size(1, 17)
		_ctlLine_52.TabIndex = 742
		_ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_53, CType(53, Short))
		_ctlLine_53.Location = New System.Drawing.Point(396, 49)
		_ctlLine_53.Name = "_ctlLine_53"
		_ctlLine_53.Size = New System.Drawing.Size(1, 17)
		_ctlLine_53.TabIndex = 743
		_ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_54, CType(54, Short))
		_ctlLine_54.Location = New System.Drawing.Point(520, 49)
		_ctlLine_54.Name = "_ctlLine_54"
		_ctlLine_54.Size = New System.Drawing.Size(1, 17)
		_ctlLine_54.TabIndex = 744
		_ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_55, CType(55, Short))
		_ctlLine_55.Location = New System.Drawing.Point(645, 49)
		_ctlLine_55.Name = "_ctlLine_55"
		_ctlLine_55.Size = New System.Drawing.Size(1, 17)
		_ctlLine_55.TabIndex = 745
		_ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_56, CType(56, Short))
		_ctlLine_56.Location = New System.Drawing.Point(31, 65)
		_ctlLine_56.Name = "_ctlLine_56"
		_ctlLine_56.Size = New System.Drawing.Size(116, 1)
		_ctlLine_56.TabIndex = 746
		_ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_57, CType(57, Short))
		_ctlLine_57.Location = New System.Drawing.Point(146, 65)
		_ctlLine_57.Name = "_ctlLine_57"
		_ctlLine_57.Size = New System.Drawing.Size(125, 1)
		_ctlLine_57.TabIndex = 747
		_ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_58, CType(58, Short))
		_ctlLine_58.Location = New System.Drawing.Point(146, 65)
		_ctlLine_58.Name = "_ctlLine_58"
		_ctlLine_58.Size = New System.Drawing.Size(1, 16)
		_ctlLine_58.TabIndex = 748
		_ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_59, CType(59, Short))
		_ctlLine_59.Location = New System.Drawing.Point(271, 65)
		_ctlLine_59.Name = "_ctlLine_59"
		_ctlLine_59.Size = New System.Drawing.Size(1, 16)
		_ctlLine_59.TabIndex = 749
		_ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_60, CType(60, Short))
		_ctlLine_60.Location = New System.Drawing.Point(271, 65)
		_ctlLine_60.Name = "_ctlLine_60"
		_ctlLine_60.Size = New System.Drawing.Size(125, 1)
		_ctlLine_60.TabIndex = 750
		_ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_61, CType(61, Short))
		_ctlLine_61.Location = New System.Drawing.Point(396, 65)
		_ctlLine_61.Name = "_ctlLine_61"
		_ctlLine_61.Size = New System.Drawing.Size(125, 1)
		_ctlLine_61.TabIndex = 751
		_ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_62, CType(62, Short))
		_ctlLine_62.Location = New System.Drawing.Point(396, 65)
		_ctlLine_62.Name = "_ctlLine_62"
		_ctlLine_62.Size = New System.Drawing.Size(1, 16)
		_ctlLine_62.TabIndex = 752
		_ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_63, CType(63, Short))
		_ctlLine_63.Location = New System.Drawing.Point(520, 65)
		_ctlLine_63.Name = "_ctlLine_63"
		_ctlLine_63.Size = New System.Drawing.Size(125, 1)
		_ctlLine_63.TabIndex = 753
		_ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_64, CType(64, Short))
		_ctlLine_64.Location = New System.Drawing.Point(520, 65)
		_ctlLine_64.Name = "_ctlLine_64"
		_ctlLine_64.Size = New System.Drawing.Size(1, 16)
		_ctlLine_64.TabIndex = 754
		_ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_65, CType(65, Short))
		_ctlLine_65.Location = New System.Drawing.Point(645, 65)
		_ctlLine_65.Name = "_ctlLine_65"
		_ctlLine_65.Size = New System.Drawing.Size(1, 16)
		_ctlLine_65.TabIndex = 755
		_ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_66, CType(66, Short))
		_ctlLine_66.Location = New System.Drawing.Point(645, 65)
		_ctlLine_66.Name = "_ctlLine_66"
		_ctlLine_66.Size = New System.Drawing.Size(125, 1)
		_ctlLine_66.TabIndex = 756
		_ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_67, CType(67, Short))
		_ctlLine_67.Location = New System.Drawing.Point(31, 81)
		_ctlLine_67.Name = "_ctlLine_67"
		_ctlLine_67.Size = New System.Drawing.Size(116, 1)
		_ctlLine_67.TabIndex = 757
		_ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_68, CType(68, Short))
		_ctlLine_68.Location = New System.Drawing.Point(146, 81)
		_ctlLine_68.Name = "_ctlLine_68"
		_ctlLine_68.Size = New System.Drawing.Size(1, 16)
		_ctlLine_68.TabIndex = 758
		_ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_69, CType(69, Short))
		_ctlLine_69.Location = New System.Drawing.Point(146, 81)
		_ctlLine_69.Name = "_ctlLine_69"
		_ctlLine_69.Size = New System.Drawing.Size(125, 1)
		_ctlLine_69.TabIndex = 759
		_ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_70, CType(70, Short))
		_ctlLine_70.Location = New System.Drawing.Point(165, 81)
		_ctlLine_70.Name = "_ctlLine_70"
		_ctlLine_70.Size = New System.Drawing.Size(1, 16)
		_ctlLine_70.TabIndex = 760
		_ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_71, CType(71, Short))
		_ctlLine_71.Location = New System.Drawing.Point(204, 81)
		_ctlLine_71.Name = "_ctlLine_71"
		_ctlLine_71.Size = New System.Drawing.Size(1, 16)
		_ctlLine_71.TabIndex = 761
		_ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_72, CType(72, Short))
		_ctlLine_72.Location = New System.Drawing.Point(223, 81)
		_ctlLine_72.Name = "_ctlLine_72"
		_ctlLine_72.Size = New System.Drawing.Size(1, 16)
		_ctlLine_72.TabIndex = 762
		_ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_73, CType(73, Short))
		_ctlLine_73.Location = New System.Drawing.Point(271, 81)
		_ctlLine_73.Name = "_ctlLine_73"
		_ctlLine_73.Size = New System.Drawing.Size(1, 16)
		_ctlLine_73.TabIndex = 763
		_ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_74, CType(74, Short))
		_ctlLine_74.Location = New System.Drawing.Point(271, 81)
		_ctlLine_74.Name = "_ctlLine_74"
		_ctlLine_74.Size = New System.Drawing.Size(125, 1)
		_ctlLine_74.TabIndex = 764
		_ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_75, CType(75, Short))
		_ctlLine_75.Location = New System.Drawing.Point(290, 81)
		_ctlLine_75.Name = "_ctlLine_75"
		_ctlLine_75.Size = New System.Drawing.Size(1, 16)
		_ctlLine_75.TabIndex = 765
		_ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_76, CType(76, Short))
		_ctlLine_76.Location = New System.Drawing.Point(328, 81)
		_ctlLine_76.Name = "_ctlLine_76"
		_ctlLine_76.Size = New System.Drawing.Size(1, 16)
		_ctlLine_76.TabIndex = 766
		_ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_77, CType(77, Short))
		_ctlLine_77.Location = New System.Drawing.Point(348, 81)
		_ctlLine_77.Name = "_ctlLine_77"
		_ctlLine_77.Size = New System.Drawing.Size(1, 16)
		_ctlLine_77.TabIndex = 767
		_ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_78, CType(78, Short))
		_ctlLine_78.Location = New System.Drawing.Point(396, 81)
		_ctlLine_78.Name = "_ctlLine_78"
		_ctlLine_78.Size = New System.Drawing.Size(1, 16)
		_ctlLine_78.TabIndex = 768
		_ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_79, CType(79, Short))
		_ctlLine_79.Location = New System.Drawing.Point(396, 81)
		_ctlLine_79.Name = "_ctlLine_79"
		_ctlLine_79.Size = New System.Drawing.Size(125, 1)
		_ctlLine_79.TabIndex = 769
		_ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_80, CType(80, Short))
		_ctlLine_80.Location = New System.Drawing.Point(415, 81)
		_ctlLine_80.Name = "_ctlLine_80"
		_ctlLine_80.Size = New System.Drawing.Size(1, 16)
		_ctlLine_80.TabIndex = 770
		_ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_81, CType(81, Short))
		_ctlLine_81.Location = New System.Drawing.Point(453, 81)
		_ctlLine_81.Name = "_ctlLine_81"
		_ctlLine_81.Size = New System.Drawing.Size(1, 16)
		_ctlLine_81.TabIndex = 771
		_ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_82, CType(82, Short))
		_ctlLine_82.Location = New System.Drawing.Point(472, 81)
		_ctlLine_82.Name = "_ctlLine_82"
		_ctlLine_82.Size = New System.Drawing.Size(1, 16)
		_ctlLine_82.TabIndex = 772
		_ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_83, CType(83, Short))
		_ctlLine_83.Location = New System.Drawing.Point(520, 81)
		_ctlLine_83.Name = "_ctlLine_83"
		_ctlLine_83.Size = New System.Drawing.Size(1, 16)
		_ctlLine_83.TabIndex = 773
		_ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_84, CType(84, Short))
		_ctlLine_84.Location = New System.Drawing.Point(520, 81)
		_ctlLine_84.Name = "_ctlLine_84"
		_ctlLine_84.Size = New System.Drawing.Size(125, 1)
		_ctlLine_84.TabIndex = 774
		_ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_85, CType(85, Short))
		_ctlLine_85.Location = New System.Drawing.Point(540, 81)
		_ctlLine_85.Name = "_ctlLine_85"
		_ctlLine_85.Size = New System.Drawing.Size(1, 16)
		_ctlLine_85.TabIndex = 775
		_ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_86, CType(86, Short))
		_ctlLine_86.Location = New System.Drawing.Point(578, 81)
		_ctlLine_86.Name = "_ctlLine_86"
		_ctlLine_86.Size = New System.Drawing.Size(1, 16)
		_ctlLine_86.TabIndex = 776
		_ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_87, CType(87, Short))
	End Sub

#End Region 
End Class
