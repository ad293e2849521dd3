Partial Class frmWorkP1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		'frmWorkP1.TextBox
		_TextBox_8.Size = New System.Drawing.Size(288, 13)
		_TextBox_8.TabIndex = 348
		_TextBox_9.AcceptsReturn = True
		_TextBox_9.BackColor = System.Drawing.Color.Yellow
		_TextBox_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_9.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_9.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_9, CType(9, Short))
		_TextBox_9.Location = New System.Drawing.Point(617, 98)
		_TextBox_9.MaxLength = 0
		_TextBox_9.Name = "_TextBox_9"
		_TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_9.Size = New System.Drawing.Size(120, 13)
		_TextBox_9.TabIndex = 349
		_TextBox_10.AcceptsReturn = True
		_TextBox_10.BackColor = System.Drawing.Color.Yellow
		_TextBox_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_10.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_10.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_10, CType(10, Short))
		_TextBox_10.Location = New System.Drawing.Point(8, 113)
		_TextBox_10.MaxLength = 0
		_TextBox_10.Name = "_TextBox_10"
		_TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_10.Size = New System.Drawing.Size(288, 13)
		_TextBox_10.TabIndex = 350
		_TextBox_11.AcceptsReturn = True
		_TextBox_11.BackColor = System.Drawing.Color.Yellow
		_TextBox_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_11.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_11.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_11, CType(11, Short))
		_TextBox_11.Location = New System.Drawing.Point(363, 122)
		_TextBox_11.MaxLength = 0
		_TextBox_11.Name = "_TextBox_11"
		_TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_11.Size = New System.Drawing.Size(404, 13)
		_TextBox_11.TabIndex = 351
		_TextBox_12.AcceptsReturn = True
		_TextBox_12.BackColor = System.Drawing.Color.Yellow
		_TextBox_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_12.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_12.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_12, CType(12, Short))
		_TextBox_12.Location = New System.Drawing.Point(8, 129)
		_TextBox_12.MaxLength = 0
		_TextBox_12.Name = "_TextBox_12"
		_TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_12.Size = New System.Drawing.Size(288, 13)
		_TextBox_12.TabIndex = 352
		_TextBox_13.AcceptsReturn = True
		_TextBox_13.BackColor = System.Drawing.Color.Yellow
		_TextBox_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_13.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_13.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_13, CType(13, Short))
		_TextBox_13.Location = New System.Drawing.Point(363, 137)
		_TextBox_13.MaxLength = 0
		_TextBox_13.Name = "_TextBox_13"
		_TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_13.Size = New System.Drawing.Size(404, 13)
		_TextBox_13.TabIndex = 353
		'frmWorkP1.Check
		_Check_1.BackColor = System.Drawing.Color.White
		_Check_1.Cursor = System.Windows.Forms.Cursors.Default
		_Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_1.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_1, CType(1, Short))
		_Check_1.Location = New System.Drawing.Point(423, 161)
		_Check_1.Name = "_Check_1"
		_Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_1.Size = New System.Drawing.Size(13, 13)
		_Check_1.TabIndex = 354
		_Check_1.UseVisualStyleBackColor = False
		_Check_2.BackColor = System.Drawing.Color.White
		_Check_2.Cursor = System.Windows.Forms.Cursors.Default
		_Check_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_2.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_2, CType(2, Short))
		_Check_2.Location = New System.Drawing.Point(519, 161)
		_Check_2.Name = "_Check_2"
		_Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_2.Size = New System.Drawing.Size(13, 13)
		_Check_2.TabIndex = 355
		_Check_2.UseVisualStyleBackColor = False
		_Check_3.BackColor = System.Drawing.Color.White
		_Check_3.Cursor = System.Windows.Forms.Cursors.Default
		_Check_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_3.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_3, CType(3, Short))
		_Check_3.Location = New System.Drawing.Point(653, 161)
		_Check_3.Name = "_Check_3"
		_Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_3.Size = New System.Drawing.Size(13, 13)
		_Check_3.TabIndex = 356
		_Check_3.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_14.AcceptsReturn = True
		_TextBox_14.BackColor = System.Drawing.Color.Yellow
		_TextBox_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_14.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_14.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_14, CType(14, Short))
		_TextBox_14.Location = New System.Drawing.Point(310, 177)
		_TextBox_14.MaxLength = 0
		_TextBox_14.Name = "_TextBox_14"
		_TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_14.Size = New System.Drawing.Size(48, 13)
		_TextBox_14.TabIndex = 357
		_TextBox_15.AcceptsReturn = True
		_TextBox_15.BackColor = System.Drawing.Color.Yellow
		_TextBox_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_15.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_15.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_15, CType(15, Short))
		_TextBox_15.Location = New System.Drawing.Point(373, 177)
		_TextBox_15.MaxLength = 0
		_TextBox_15.Name = "_TextBox_15"
		_TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_15.Size = New System.Drawing.Size(39, 13)
		_TextBox_15.TabIndex = 358
		'frmWorkP1.Check
		_Check_4.BackColor = System.Drawing.Color.White
		_Check_4.Cursor = System.Windows.Forms.Cursors.Default
		_Check_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_4.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_4, CType(4, Short))
		_Check_4.Location = New System.Drawing.Point(423, 178)
		_Check_4.Name = "_Check_4"
		_Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_4.Size = New System.Drawing.Size(13, 13)
		_Check_4.TabIndex = 359
		_Check_4.UseVisualStyleBackColor = False
		_Check_5.BackColor = System.Drawing.Color.White
		_Check_5.Cursor = System.Windows.Forms.Cursors.Default
		_Check_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_5.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_5, CType(5, Short))
		_Check_5.Location = New System.Drawing.Point(519, 178)
		_Check_5.Name = "_Check_5"
		_Check_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_5.Size = New System.Drawing.Size(13, 13)
		_Check_5.TabIndex = 360
		_Check_5.UseVisualStyleBackColor = False
		_Check_6.BackColor = System.Drawing.Color.White
		_Check_6.Cursor = System.Windows.Forms.Cursors.Default
		_Check_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_6.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_6, CType(6, Short))
		_Check_6.Location = New System.Drawing.Point(653, 178)
		_Check_6.Name = "_Check_6"
		_Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_6.Size = New System.Drawing.Size(13, 13)
		_Check_6.TabIndex = 361
		_Check_6.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_16.AcceptsReturn = True
		_TextBox_16.BackColor = System.Drawing.Color.Yellow
		_TextBox_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_16.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_16.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_16, CType(16, Short))
		_TextBox_16.Location = New System.Drawing.Point(708, 177)
		_TextBox_16.MaxLength = 0
		_TextBox_16.Name = "_TextBox_16"
		_TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_16.Size = New System.Drawing.Size(58, 13)
		_TextBox_16.TabIndex = 362
		_TextBox_17.AcceptsReturn = True
		_TextBox_17.BackColor = System.Drawing.Color.Yellow
		_TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_17.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_17.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_17, CType(17, Short))
		_TextBox_17.Location = New System.Drawing.Point(37, 194)
		_TextBox_17.MaxLength = 0
		_TextBox_17.Name = "_TextBox_17"
		_TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_17.Size = New System.Drawing.Size(116, 13)
		_TextBox_17.TabIndex = 363
		_TextBox_18.AcceptsReturn = True
		_TextBox_18.BackColor = System.Drawing.Color.Yellow
		_TextBox_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_18.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_18.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_18, CType(18, Short))
		_TextBox_18.Location = New System.Drawing.Point(205, 194)
		_TextBox_18.MaxLength = 0
		_TextBox_18.Name = "_TextBox_18"
		_TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_18.Size = New System.Drawing.Size(96, 13)
		_TextBox_18.TabIndex = 364
		_TextBox_19.AcceptsReturn = True
		_TextBox_19.BackColor = System.Drawing.Color.Yellow
		_TextBox_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_19.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_19.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_19, CType(19, Short))
		_TextBox_19.Location = New System.Drawing.Point(373, 194)
		_TextBox_19.MaxLength = 0
		_TextBox_19.Name = "_TextBox_19"
		_TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_19.Size = New System.Drawing.Size(212, 13)
		_TextBox_19.TabIndex = 365
		_TextBox_20.AcceptsReturn = True
		_TextBox_20.BackColor = System.Drawing.Color.Yellow
		_TextBox_20.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_20.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_20.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_20, CType(20, Short))
		_TextBox_20.Location = New System.Drawing.Point(646, 194)
		_TextBox_20.MaxLength = 0
		_TextBox_20.Name = "_TextBox_20"
		_TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_20.Size = New System.Drawing.Size(116, 13)
		_TextBox_20.TabIndex = 366
		_TextBox_21.AcceptsReturn = True
		_TextBox_21.BackColor = System.Drawing.Color.Yellow
		_TextBox_21.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_21.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_21.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_21, CType(21, Short))
		_TextBox_21.Location = New System.Drawing.Point(8, 225)
		_TextBox_21.MaxLength = 0
		_TextBox_21.Name = "_TextBox_21"
		_TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_21.Size = New System.Drawing.Size(288, 13)
		_TextBox_21.TabIndex = 367
		_TextBox_22.AcceptsReturn = True
		_TextBox_22.BackColor = System.Drawing.Color.Yellow
		_TextBox_22.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_22.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_22.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_22, CType(22, Short))
		_TextBox_22.Location = New System.Drawing.Point(310, 225)
		_TextBox_22.MaxLength = 0
		_TextBox_22.Name = "_TextBox_22"
		_TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_22.Size = New System.Drawing.Size(144, 13)
		_TextBox_22.TabIndex = 368
		_TextBox_23.AcceptsReturn = True
		_TextBox_23.BackColor = System.Drawing.Color.Yellow
		_TextBox_23.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_23.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_23.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_23, CType(23, Short))
		_TextBox_23.Location = New System.Drawing.Point(464, 225)
		_TextBox_23.MaxLength = 0
		_TextBox_23.Name = "_TextBox_23"
		_TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_23.Size = New System.Drawing.Size(125, 13)
		_TextBox_23.TabIndex = 369
		_TextBox_24.AcceptsReturn = True
		_TextBox_24.BackColor = System.Drawing.Color.Yellow
		_TextBox_24.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_24.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_24.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_24, CType(24, Short))
		_TextBox_24.Location = New System.Drawing.Point(598, 225)
		_TextBox_24.MaxLength = 0
		_TextBox_24.Name = "_TextBox_24"
		_TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_24.Size = New System.Drawing.Size(164, 13)
		_TextBox_24.TabIndex = 370
		'frmWorkP1.Check
		_Check_7.BackColor = System.Drawing.Color.White
		_Check_7.Cursor = System.Windows.Forms.Cursors.Default
		_Check_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_7.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_7, CType(7, Short))
		_Check_7.Location = New System.Drawing.Point(8, 257)
		_Check_7.Name = "_Check_7"
		_Check_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_7.Size = New System.Drawing.Size(13, 13)
		_Check_7.TabIndex = 371
		_Check_7.UseVisualStyleBackColor = False
		_Check_8.BackColor = System.Drawing.Color.White
		_Check_8.Cursor = System.Windows.Forms.Cursors.Default
		_Check_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_8.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_8, CType(8, Short))
		_Check_8.Location = New System.Drawing.Point(106, 257)
		_Check_8.Name = "_Check_8"
		_Check_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_8.Size = New System.Drawing.Size(13, 13)
		_Check_8.TabIndex = 372
		_Check_8.UseVisualStyleBackColor = False
		_Check_9.BackColor = System.Drawing.Color.White
		_Check_9.Cursor = System.Windows.Forms.Cursors.Default
		_Check_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_9.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_9, CType(9, Short))
		_Check_9.Location = New System.Drawing.Point(8, 274)
		_Check_9.Name = "_Check_9"
		_Check_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_9.Size = New System.Drawing.Size(13, 13)
		_Check_9.TabIndex = 373
		_Check_9.UseVisualStyleBackColor = False
		_Check_10.BackColor = System.Drawing.Color.White
		_Check_10.Cursor = System.Windows.Forms.Cursors.Default
		_Check_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_10.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_10, CType(10, Short))
		_Check_10.Location = New System.Drawing.Point(260, 274)
		_Check_10.Name = "_Check_10"
		_Check_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_10.Size = New System.Drawing.Size(13, 13)
		_Check_10.TabIndex = 374
		_Check_10.UseVisualStyleBackColor = False
		_Check_11.BackColor = System.Drawing.Color.White
		_Check_11.Cursor = System.Windows.Forms.Cursors.Default
		_Check_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_11.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_11, CType(11, Short))
		_Check_11.Location = New System.Drawing.Point(365, 274)
		_Check_11.Name = "_Check_11"
		_Check_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_11.Size = New System.Drawing.Size(13, 13)
		_Check_11.TabIndex = 375
		_Check_11.UseVisualStyleBackColor = False
		_Check_12.BackColor = System.Drawing.Color.White
		_Check_12.Cursor = System.Windows.Forms.Cursors.Default
		_Check_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_12.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_12, CType(12, Short))
		_Check_12.Location = New System.Drawing.Point(461, 274)
		_Check_12.Name = "_Check_12"
		_Check_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_12.Size = New System.Drawing.Size(13, 13)
		_Check_12.TabIndex = 376
		_Check_12.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_25.AcceptsReturn = True
		_TextBox_25.BackColor = System.Drawing.Color.Yellow
		_TextBox_25.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_25.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_25.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_25, CType(25, Short))
		_TextBox_25.Location = New System.Drawing.Point(512, 273)
		_TextBox_25.MaxLength = 0
		_TextBox_25.Name = "_TextBox_25"
		_TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_25.Size = New System.Drawing.Size(58, 13)
		_TextBox_25.TabIndex = 377
		'frmWorkP1.Check
		_Check_13.BackColor = System.Drawing.Color.White
		_Check_13.Cursor = System.Windows.Forms.Cursors.Default
		_Check_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_13.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_13, CType(13, Short))
		_Check_13.Location = New System.Drawing.Point(576, 274)
		_Check_13.Name = "_Check_13"
		_Check_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_13.Size = New System.Drawing.Size(13, 13)
		_Check_13.TabIndex = 378
		_Check_13.UseVisualStyleBackColor = False
		_Check_14.BackColor = System.Drawing.Color.White
		_Check_14.Cursor = System.Windows.Forms.Cursors.Default
		_Check_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_14.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_14, CType(14, Short))
		_Check_14.Location = New System.Drawing.Point(682, 274)
		_Check_14.Name = "_Check_14"
		_Check_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_14.Size = New System.Drawing.Size(13, 13)
		_Check_14.TabIndex = 379
		_Check_14.UseVisualStyleBackColor = False
		_Check_15.BackColor = System.Drawing.Color.White
		_Check_15.Cursor = System.Windows.Forms.Cursors.Default
		_Check_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_15.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_15, CType(15, Short))
		_Check_15.Location = New System.Drawing.Point(8, 290)
		_Check_15.Name = "_Check_15"
		_Check_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_15.Size = New System.Drawing.Size(13, 13)
		_Check_15.TabIndex = 380
		_Check_15.UseVisualStyleBackColor = False
		_Check_16.BackColor = System.Drawing.Color.White
		_Check_16.Cursor = System.Windows.Forms.Cursors.Default
		_Check_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_16.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_16, CType(16, Short))
		_Check_16.Location = New System.Drawing.Point(260, 290)
		_Check_16.Name = "_Check_16"
		_Check_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_16.Size = New System.Drawing.Size(13, 13)
		_Check_16.TabIndex = 381
		_Check_16.UseVisualStyleBackColor = False
		_Check_17.BackColor = System.Drawing.Color.White
		_Check_17.Cursor = System.Windows.Forms.Cursors.Default
		_Check_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_17.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_17, CType(17, Short))
		_Check_17.Location = New System.Drawing.Point(365, 290)
		_Check_17.Name = "_Check_17"
		_Check_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_17.Size = New System.Drawing.Size(13, 13)
		_Check_17.TabIndex = 382
		_Check_17.UseVisualStyleBackColor = False
		_Check_18.BackColor = System.Drawing.Color.White
		_Check_18.Cursor = System.Windows.Forms.Cursors.Default
		_Check_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_18.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_18, CType(18, Short))
		_Check_18.Location = New System.Drawing.Point(576, 290)
		_Check_18.Name = "_Check_18"
		_Check_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_18.Size = New System.Drawing.Size(13, 13)
		_Check_18.TabIndex = 383
		_Check_18.UseVisualStyleBackColor = False
		_Check_19.BackColor = System.Drawing.Color.White
		_Check_19.Cursor = System.Windows.Forms.Cursors.Default
		_Check_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_19.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_19, CType(19, Short))
		_Check_19.Location = New System.Drawing.Point(682, 290)
		_Check_19.Name = "_Check_19"
		_Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_19.Size = New System.Drawing.Size(13, 13)
		_Check_19.TabIndex = 384
		_Check_19.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_26.AcceptsReturn = True
		_TextBox_26.BackColor = System.Drawing.Color.Yellow
		_TextBox_26.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_26.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_26.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_26, CType(26, Short))
		_TextBox_26.Location = New System.Drawing.Point(736, 290)
		_TextBox_26.MaxLength = 0
		_TextBox_26.Name = "_TextBox_26"
		_TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_26.Size = New System.Drawing.Size(29, 13)
		_TextBox_26.TabIndex = 385
		'frmWorkP1.Check
		_Check_20.BackColor = System.Drawing.Color.White
		_Check_20.Cursor = System.Windows.Forms.Cursors.Default
		_Check_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_20.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_20, CType(20, Short))
		_Check_20.Location = New System.Drawing.Point(365, 305)
		_Check_20.Name = "_Check_20"
		_Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_20.Size = New System.Drawing.Size(13, 13)
		_Check_20.TabIndex = 386
		_Check_20.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_27.AcceptsReturn = True
		_TextBox_27.BackColor = System.Drawing.Color.Yellow
		_TextBox_27.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_27.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_27.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_27, CType(27, Short))
		_TextBox_27.Location = New System.Drawing.Point(502, 305)
		_TextBox_27.MaxLength = 0
		_TextBox_27.Name = "_TextBox_27"
		_TextBox_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_27.Size = New System.Drawing.Size(68, 13)
		_TextBox_27.TabIndex = 387
		'frmWorkP1.Check
		_Check_21.BackColor = System.Drawing.Color.White
		_Check_21.Cursor = System.Windows.Forms.Cursors.Default
		_Check_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_21.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_21, CType(21, Short))
		_Check_21.Location = New System.Drawing.Point(576, 305)
		_Check_21.Name = "_Check_21"
		_Check_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_21.Size = New System.Drawing.Size(13, 13)
		_Check_21.TabIndex = 388
		_Check_21.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_28.AcceptsReturn = True
		_TextBox_28.BackColor = System.Drawing.Color.Yellow
		_TextBox_28.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_28.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_28.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_28, CType(28, Short))
		_TextBox_28.Location = New System.Drawing.Point(22, 353)
		_TextBox_28.MaxLength = 0
		_TextBox_28.Name = "_TextBox_28"
		_TextBox_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_28.Size = New System.Drawing.Size(740, 13)
		_TextBox_28.TabIndex = 389
		'frmWorkP1.Check
		_Check_22.BackColor = System.Drawing.Color.White
		_Check_22.Cursor = System.Windows.Forms.Cursors.Default
		_Check_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_22.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_22, CType(22, Short))
		_Check_22.Location = New System.Drawing.Point(5, 362)
		_Check_22.Name = "_Check_22"
		_Check_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_22.Size = New System.Drawing.Size(13, 13)
		_Check_22.TabIndex = 390
		_Check_22.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_29.AcceptsReturn = True
		_TextBox_29.BackColor = System.Drawing.Color.Yellow
		_TextBox_29.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_29.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_29.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_29, CType(29, Short))
		_TextBox_29.Location = New System.Drawing.Point(22, 369)
		_TextBox_29.MaxLength = 0
		_TextBox_29.Name = "_TextBox_29"
		_TextBox_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_29.Size = New System.Drawing.Size(740, 13)
		_TextBox_29.TabIndex = 391
		_TextBox_30.AcceptsReturn = True
		_TextBox_30.BackColor = System.Drawing.Color.Yellow
		_TextBox_30.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_30.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_30.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_30, CType(30, Short))
		_TextBox_30.Location = New System.Drawing.Point(22, 386)
		_TextBox_30.MaxLength = 0
		_TextBox_30.Name = "_TextBox_30"
		_TextBox_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_30.Size = New System.Drawing.Size(740, 13)
		_TextBox_30.TabIndex = 392
		'frmWorkP1.Check
		_Check_23.BackColor = System.Drawing.Color.White
		_Check_23.Cursor = System.Windows.Forms.Cursors.Default
		_Check_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_23.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_23, CType(23, Short))
		_Check_23.Location = New System.Drawing.Point(5, 394)
		_Check_23.Name = "_Check_23"
		_Check_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_23.Size = New System.Drawing.Size(13, 13)
		_Check_23.TabIndex = 393
		_Check_23.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_31.AcceptsReturn = True
		_TextBox_31.BackColor = System.Drawing.Color.Yellow
		_TextBox_31.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_31.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_31.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_31, CType(31, Short))
		_TextBox_31.Location = New System.Drawing.Point(22, 401)
		_TextBox_31.MaxLength = 0
		_TextBox_31.Name = "_TextBox_31"
		_TextBox_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_31.Size = New System.Drawing.Size(740, 13)
		_TextBox_31.TabIndex = 394
		_TextBox_32.AcceptsReturn = True
		_TextBox_32.BackColor = System.Drawing.Color.Yellow
		_TextBox_32.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_32.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_32.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_32, CType(32, Short))
		_TextBox_32.Location = New System.Drawing.Point(22, 417)
		_TextBox_32.MaxLength = 0
		_TextBox_32.Name = "_TextBox_32"
		_TextBox_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_32.Size = New System.Drawing.Size(740, 13)
		_TextBox_32.TabIndex = 395
		'frmWorkP1.Check
		_Check_24.BackColor = System.Drawing.Color.White
		_Check_24.Cursor = System.Windows.Forms.Cursors.Default
		_Check_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_24.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_24, CType(24, Short))
		_Check_24.Location = New System.Drawing.Point(5, 425)
		_Check_24.Name = "_Check_24"
		_Check_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_24.Size = New System.Drawing.Size(13, 13)
		_Check_24.TabIndex = 396
		_Check_24.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_33.AcceptsReturn = True
		_TextBox_33.BackColor = System.Drawing.Color.Yellow
		_TextBox_33.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_33.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_33.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_33, CType(33, Short))
		_TextBox_33.Location = New System.Drawing.Point(22, 434)
		_TextBox_33.MaxLength = 0
		_TextBox_33.Name = "_TextBox_33"
		_TextBox_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_33.Size = New System.Drawing.Size(740, 13)
		_TextBox_33.TabIndex = 397
		'frmWorkP1.Check
		_Check_25.BackColor = System.Drawing.Color.White
		_Check_25.Cursor = System.Windows.Forms.Cursors.Default
		_Check_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_25.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_25, CType(25, Short))
		_Check_25.Location = New System.Drawing.Point(480, 466)
		_Check_25.Name = "_Check_25"
		_Check_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_25.Size = New System.Drawing.Size(13, 13)
		_Check_25.TabIndex = 398
		_Check_25.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_34.AcceptsReturn = True
		_TextBox_34.BackColor = System.Drawing.Color.Yellow
		_TextBox_34.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_34.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_34.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_34, CType(34, Short))
		_TextBox_34.Location = New System.Drawing.Point(8, 482)
		_TextBox_34.MaxLength = 0
		_TextBox_34.Name = "_TextBox_34"
		_TextBox_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_34.Size = New System.Drawing.Size(144, 13)
		_TextBox_34.TabIndex = 399
		_TextBox_35.AcceptsReturn = True
		_TextBox_35.BackColor = System.Drawing.Color.Yellow
		_TextBox_35.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_35.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_35.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_35, CType(35, Short))
		_TextBox_35.Location = New System.Drawing.Point(161, 482)
		_TextBox_35.MaxLength = 0
		_TextBox_35.Name = "_TextBox_35"
		_TextBox_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_35.Size = New System.Drawing.Size(144, 13)
		_TextBox_35.TabIndex = 400
		_TextBox_36.AcceptsReturn = True
		_TextBox_36.BackColor = System.Drawing.Color.Yellow
		_TextBox_36.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_36.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_36.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_36, CType(36, Short))
		_TextBox_36.Location = New System.Drawing.Point(315, 482)
		_TextBox_36.MaxLength = 0
		_TextBox_36.Name = "_TextBox_36"
		_TextBox_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_36.Size = New System.Drawing.Size(154, 13)
		_TextBox_36.TabIndex = 401
		'frmWorkP1.Check
		_Check_26.BackColor = System.Drawing.Color.White
		_Check_26.Cursor = System.Windows.Forms.Cursors.Default
		_Check_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_26.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_26, CType(26, Short))
		_Check_26.Location = New System.Drawing.Point(480, 482)
		_Check_26.Name = "_Check_26"
		_Check_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_26.Size = New System.Drawing.Size(13, 13)
		_Check_26.TabIndex = 402
		_Check_26.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_37.AcceptsReturn = True
		_TextBox_37.BackColor = System.Drawing.Color.Yellow
		_TextBox_37.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_37.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_37.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_37, CType(37, Short))
		_TextBox_37.Location = New System.Drawing.Point(608, 482)
		_TextBox_37.MaxLength = 0
		_TextBox_37.Name = "_TextBox_37"
		_TextBox_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_37.Size = New System.Drawing.Size(154, 13)
		_TextBox_37.TabIndex = 403
		_TextBox_38.AcceptsReturn = True
		_TextBox_38.BackColor = System.Drawing.Color.Yellow
		_TextBox_38.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_38.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_38.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_38, CType(38, Short))
		_TextBox_38.Location = New System.Drawing.Point(118, 513)
		_TextBox_38.MaxLength = 0
		_TextBox_38.Name = "_TextBox_38"
		_TextBox_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_38.Size = New System.Drawing.Size(106, 13)
		_TextBox_38.TabIndex = 404
		'frmWorkP1.Check
		_Check_27.BackColor = System.Drawing.Color.White
		_Check_27.Cursor = System.Windows.Forms.Cursors.Default
		_Check_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_27.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_27, CType(27, Short))
		_Check_27.Location = New System.Drawing.Point(452, 514)
		_Check_27.Name = "_Check_27"
		_Check_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_27.Size = New System.Drawing.Size(13, 13)
		_Check_27.TabIndex = 405
		_Check_27.UseVisualStyleBackColor = False
		_Check_28.BackColor = System.Drawing.Color.White
		_Check_28.Cursor = System.Windows.Forms.Cursors.Default
		_Check_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_28.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_28, CType(28, Short))
		_Check_28.Location = New System.Drawing.Point(596, 514)
		_Check_28.Name = "_Check_28"
		_Check_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_28.Size = New System.Drawing.Size(13, 13)
		_Check_28.TabIndex = 406
		_Check_28.UseVisualStyleBackColor = False
		_Check_29.BackColor = System.Drawing.Color.White
		_Check_29.Cursor = System.Windows.Forms.Cursors.Default
		_Check_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_29.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_29, CType(29, Short))
		_Check_29.Location = New System.Drawing.Point(682, 514)
		_Check_29.Name = "_Check_29"
		_Check_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_29.Size = New System.Drawing.Size(13, 13)
		_Check_29.TabIndex = 407
		_Check_29.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_39.AcceptsReturn = True
		_TextBox_39.BackColor = System.Drawing.Color.Yellow
		_TextBox_39.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_39.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_39.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_39, CType(39, Short))
		_TextBox_39.Location = New System.Drawing.Point(8, 521)
		_TextBox_39.MaxLength = 0
		_TextBox_39.Name = "_TextBox_39"
		_TextBox_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_39.Size = New System.Drawing.Size(96, 13)
		_TextBox_39.TabIndex = 408
		_TextBox_40.AcceptsReturn = True
		_TextBox_40.BackColor = System.Drawing.Color.Yellow
		_TextBox_40.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_40.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_40.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_40, CType(40, Short))
		_TextBox_40.Location = New System.Drawing.Point(339, 521)
		_TextBox_40.MaxLength = 0
		_TextBox_40.Name = "_TextBox_40"
		_TextBox_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_40.Size = New System.Drawing.Size(106, 13)
		_TextBox_40.TabIndex = 409
		_TextBox_41.AcceptsReturn = True
		_TextBox_41.BackColor = System.Drawing.Color.Yellow
		_TextBox_41.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_41.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_41.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_41, CType(41, Short))
		_TextBox_41.Location = New System.Drawing.Point(550, 521)
		_TextBox_41.MaxLength = 0
		_TextBox_41.Name = "_TextBox_41"
		_TextBox_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_41.Size = New System.Drawing.Size(39, 13)
		_TextBox_41.TabIndex = 410
		_TextBox_42.AcceptsReturn = True
		_TextBox_42.BackColor = System.Drawing.Color.Yellow
		_TextBox_42.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_42.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_42.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_42, CType(42, Short))
		_TextBox_42.Location = New System.Drawing.Point(118, 530)
		_TextBox_42.MaxLength = 0
		_TextBox_42.Name = "_TextBox_42"
		_TextBox_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_42.Size = New System.Drawing.Size(106, 13)
		_TextBox_42.TabIndex = 411
		'frmWorkP1.Check
		_Check_30.BackColor = System.Drawing.Color.White
		_Check_30.Cursor = System.Windows.Forms.Cursors.Default
		_Check_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_30.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_30, CType(30, Short))
		_Check_30.Location = New System.Drawing.Point(452, 530)
		_Check_30.Name = "_Check_30"
		_Check_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_30.Size = New System.Drawing.Size(13, 13)
		_Check_30.TabIndex = 412
		_Check_30.UseVisualStyleBackColor = False
		_Check_31.BackColor = System.Drawing.Color.White
		_Check_31.Cursor = System.Windows.Forms.Cursors.Default
		_Check_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_31.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_31, CType(31, Short))
		_Check_31.Location = New System.Drawing.Point(596, 530)
		_Check_31.Name = "_Check_31"
		_Check_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_31.Size = New System.Drawing.Size(13, 13)
		_Check_31.TabIndex = 413
		_Check_31.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_43.AcceptsReturn = True
		_TextBox_43.BackColor = System.Drawing.Color.Yellow
		_TextBox_43.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_43.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_43.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_43, CType(43, Short))
		_TextBox_43.Location = New System.Drawing.Point(8, 537)
		_TextBox_43.MaxLength = 0
		_TextBox_43.Name = "_TextBox_43"
		_TextBox_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_43.Size = New System.Drawing.Size(96, 13)
		_TextBox_43.TabIndex = 414
		_TextBox_44.AcceptsReturn = True
		_TextBox_44.BackColor = System.Drawing.Color.Yellow
		_TextBox_44.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_44.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_44.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_44, CType(44, Short))
		_TextBox_44.Location = New System.Drawing.Point(339, 537)
		_TextBox_44.MaxLength = 0
		_TextBox_44.Name = "_TextBox_44"
		_TextBox_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_44.Size = New System.Drawing.Size(106, 13)
		_TextBox_44.TabIndex = 415
		_TextBox_45.AcceptsReturn = True
		_TextBox_45.BackColor = System.Drawing.Color.Yellow
		_TextBox_45.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_45.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_45.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_45, CType(45, Short))
		_TextBox_45.Location = New System.Drawing.Point(550, 537)
		_TextBox_45.MaxLength = 0
		_TextBox_45.Name = "_TextBox_45"
		_TextBox_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_45.Size = New System.Drawing.Size(39, 13)
		_TextBox_45.TabIndex = 416
		_TextBox_46.AcceptsReturn = True
		_TextBox_46.BackColor = System.Drawing.Color.Yellow
		_TextBox_46.BorderStyle = System.Windows.Forms.BorderStyle.None
		_TextBox_46.Cursor = System.Windows.Forms.Cursors.IBeam
		_TextBox_46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_TextBox_46.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox.SetIndex(_TextBox_46, CType(46, Short))
		_TextBox_46.Location = New System.Drawing.Point(118, 545)
		_TextBox_46.MaxLength = 0
		_TextBox_46.Name = "_TextBox_46"
		_TextBox_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		_TextBox_46.Size = New System.Drawing.Size(106, 13)
		_TextBox_46.TabIndex = 417
		'frmWorkP1.Check
		_Check_32.BackColor = System.Drawing.Color.White
		_Check_32.Cursor = System.Windows.Forms.Cursors.Default
		_Check_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		_Check_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Check_32.ForeColor = System.Drawing.SystemColors.ControlText
		Check.SetIndex(_Check_32, CType(32, Short))
		_Check_32.Location = New System.Drawing.Point(596, 545)
		_Check_32.Name = "_Check_32"
		_Check_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Check_32.Size = New System.Drawing.Size(13, 13)
		_Check_32.TabIndex = 418
		_Check_32.UseVisualStyleBackColor = False
		'frmWorkP1.TextBox
		_TextBox_47.AcceptsReturn = True
		_TextBox_47.BackColor = System.Drawing.Color.Yellow
	End Sub
#End Region 
End Class
