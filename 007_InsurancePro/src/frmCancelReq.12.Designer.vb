Partial Class frmCancelReq
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        '_Check_20
        '
        Me._Check_20.Location = New System.Drawing.Point(705, 0)
        Me._Check_20.Name = "_Check_20"
        Me._Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_20.Size = New System.Drawing.Size(13, 13)
        Me._Check_20.TabIndex = 129
        Me._Check_20.UseVisualStyleBackColor = False
        Me._Check_20.Visible = False
        '
        '_TextBox_1
        '
        Me._TextBox_1.AcceptsReturn = True
        Me._TextBox_1.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_1, CType(1, Short))
        Me._TextBox_1.Location = New System.Drawing.Point(665, 30)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_1.TabIndex = 360
        '
        '_TextBox_2
        '
        Me._TextBox_2.AcceptsReturn = True
        Me._TextBox_2.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_2, CType(2, Short))
        Me._TextBox_2.Location = New System.Drawing.Point(217, 47)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(165, 13)
        Me._TextBox_2.TabIndex = 361
        '
        '_TextBox_3
        '
        Me._TextBox_3.AcceptsReturn = True
        Me._TextBox_3.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_3, CType(3, Short))
        Me._TextBox_3.Location = New System.Drawing.Point(632, 47)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_3.TabIndex = 362
        '
        '_TextBox_4
        '
        Me._TextBox_4.AcceptsReturn = True
        Me._TextBox_4.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_4, CType(4, Short))
        Me._TextBox_4.Location = New System.Drawing.Point(8, 71)
        Me._TextBox_4.MaxLength = 0
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_4.TabIndex = 363
        '
        '_TextBox_5
        '
        Me._TextBox_5.AcceptsReturn = True
        Me._TextBox_5.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_5, CType(5, Short))
        Me._TextBox_5.Location = New System.Drawing.Point(392, 71)
        Me._TextBox_5.MaxLength = 0
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_5.TabIndex = 364
        '
        '_TextBox_6
        '
        Me._TextBox_6.AcceptsReturn = True
        Me._TextBox_6.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_6, CType(6, Short))
        Me._TextBox_6.Location = New System.Drawing.Point(8, 86)
        Me._TextBox_6.MaxLength = 0
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_6.TabIndex = 365
        '
        '_TextBox_7
        '
        Me._TextBox_7.AcceptsReturn = True
        Me._TextBox_7.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_7, CType(7, Short))
        Me._TextBox_7.Location = New System.Drawing.Point(392, 86)
        Me._TextBox_7.MaxLength = 0
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_7.TabIndex = 366
        '
        '_TextBox_8
        '
        Me._TextBox_8.AcceptsReturn = True
        Me._TextBox_8.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_8, CType(8, Short))
        Me._TextBox_8.Location = New System.Drawing.Point(8, 102)
        Me._TextBox_8.MaxLength = 0
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_8.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_8.TabIndex = 367
        '
        '_TextBox_9
        '
        Me._TextBox_9.AcceptsReturn = True
        Me._TextBox_9.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_9, CType(9, Short))
        Me._TextBox_9.Location = New System.Drawing.Point(392, 102)
        Me._TextBox_9.MaxLength = 0
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_9.TabIndex = 368
        '
        '_TextBox_10
        '
        Me._TextBox_10.AcceptsReturn = True
        Me._TextBox_10.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_10, CType(10, Short))
        Me._TextBox_10.Location = New System.Drawing.Point(8, 119)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_10.TabIndex = 369
        '
        '_TextBox_11
        '
        Me._TextBox_11.AcceptsReturn = True
        Me._TextBox_11.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_11, CType(11, Short))
        Me._TextBox_11.Location = New System.Drawing.Point(392, 119)
        Me._TextBox_11.MaxLength = 0
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_11.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_11.TabIndex = 370
        '
        '_TextBox_12
        '
        Me._TextBox_12.AcceptsReturn = True
        Me._TextBox_12.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_12, CType(12, Short))
        Me._TextBox_12.Location = New System.Drawing.Point(37, 143)
        Me._TextBox_12.MaxLength = 0
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_12.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_12.TabIndex = 371
        '
        '_TextBox_13
        '
        Me._TextBox_13.AcceptsReturn = True
        Me._TextBox_13.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_13, CType(13, Short))
        Me._TextBox_13.Location = New System.Drawing.Point(243, 143)
        Me._TextBox_13.MaxLength = 0
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_13.TabIndex = 372
        '
        '_Check_21
        '
        Me._Check_21.BackColor = System.Drawing.Color.White
        Me._Check_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_21, CType(21, Short))
        Me._Check_21.Location = New System.Drawing.Point(391, 10)
        Me._Check_21.Name = "_Check_21"
        Me._Check_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_21.Size = New System.Drawing.Size(13, 13)
        Me._Check_21.TabIndex = 373
        Me._Check_21.UseVisualStyleBackColor = False
        Me._Check_21.Visible = False
        '
        '_TextBox_14
        '
        Me._TextBox_14.AcceptsReturn = True
        Me._TextBox_14.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_14, CType(14, Short))
        Me._TextBox_14.Location = New System.Drawing.Point(65, 158)
        Me._TextBox_14.MaxLength = 0
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_14.Size = New System.Drawing.Size(317, 13)
        Me._TextBox_14.TabIndex = 374
        '
        '_TextBox_15
        '
        Me._TextBox_15.AcceptsReturn = True
        Me._TextBox_15.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_15, CType(15, Short))
        Me._TextBox_15.Location = New System.Drawing.Point(8, 198)
        Me._TextBox_15.MaxLength = 0
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_15.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_15.TabIndex = 375
        '
        '_TextBox_16
        '
        Me._TextBox_16.AcceptsReturn = True
        Me._TextBox_16.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_16, CType(16, Short))
        Me._TextBox_16.Location = New System.Drawing.Point(430, 198)
        Me._TextBox_16.MaxLength = 0
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_16.Size = New System.Drawing.Size(336, 13)
        Me._TextBox_16.TabIndex = 376
        '
        '_TextBox_17
        '
        Me._TextBox_17.AcceptsReturn = True
        Me._TextBox_17.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_17, CType(17, Short))
        Me._TextBox_17.Location = New System.Drawing.Point(8, 215)
        Me._TextBox_17.MaxLength = 0
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_17.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_17.TabIndex = 377
        '
        '_Check_22
        '
        Me._Check_22.BackColor = System.Drawing.Color.White
        Me._Check_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_22, CType(22, Short))
        Me._Check_22.Location = New System.Drawing.Point(730, 223)
        Me._Check_22.Name = "_Check_22"
        Me._Check_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_22.Size = New System.Drawing.Size(13, 13)
        Me._Check_22.TabIndex = 378
        Me._Check_22.UseVisualStyleBackColor = False
        '
        '_TextBox_18
        '
        Me._TextBox_18.AcceptsReturn = True
        Me._TextBox_18.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_18, CType(18, Short))
        Me._TextBox_18.Location = New System.Drawing.Point(8, 230)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_18.TabIndex = 379
        '
        '_TextBox_19
        '
        Me._TextBox_19.AcceptsReturn = True
        Me._TextBox_19.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_19, CType(19, Short))
        Me._TextBox_19.Location = New System.Drawing.Point(545, 239)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_19.TabIndex = 380
        '
        '_TextBox_20
        '
        Me._TextBox_20.AcceptsReturn = True
        Me._TextBox_20.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_20, CType(20, Short))
        Me._TextBox_20.Location = New System.Drawing.Point(661, 239)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_20.TabIndex = 381
        '
        '_Check_23
        '
        Me._Check_23.BackColor = System.Drawing.Color.White
        Me._Check_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_23, CType(23, Short))
        Me._Check_23.Location = New System.Drawing.Point(730, 239)
        Me._Check_23.Name = "_Check_23"
        Me._Check_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_23.Size = New System.Drawing.Size(13, 13)
        Me._Check_23.TabIndex = 382
        Me._Check_23.UseVisualStyleBackColor = False
        '
        '_TextBox_21
        '
        Me._TextBox_21.AcceptsReturn = True
        Me._TextBox_21.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_21, CType(21, Short))
        Me._TextBox_21.Location = New System.Drawing.Point(8, 246)
        Me._TextBox_21.MaxLength = 0
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_21.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_21.TabIndex = 383
        '
        '_TextBox_22
        '
        Me._TextBox_22.AcceptsReturn = True
        Me._TextBox_22.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_22, CType(22, Short))
        Me._TextBox_22.Location = New System.Drawing.Point(8, 270)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_22.TabIndex = 384
        '
        '_TextBox_23
        '
        Me._TextBox_23.AcceptsReturn = True
        Me._TextBox_23.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_23, CType(23, Short))
        Me._TextBox_23.Location = New System.Drawing.Point(75, 270)
        Me._TextBox_23.MaxLength = 0
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_23.Size = New System.Drawing.Size(308, 13)
        Me._TextBox_23.TabIndex = 385
        '
        '_TextBox_24
        '
        Me._TextBox_24.AcceptsReturn = True
        Me._TextBox_24.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_24, CType(24, Short))
        Me._TextBox_24.Location = New System.Drawing.Point(545, 270)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_24.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_24.TabIndex = 386
        '
        '_TextBox_25
        '
        Me._TextBox_25.AcceptsReturn = True
        Me._TextBox_25.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_25, CType(25, Short))
        Me._TextBox_25.Location = New System.Drawing.Point(661, 270)
        Me._TextBox_25.MaxLength = 0
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_25.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_25.TabIndex = 387
        '
        '_Check_24
        '
        Me._Check_24.BackColor = System.Drawing.Color.White
        Me._Check_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_24, CType(24, Short))
        Me._Check_24.Location = New System.Drawing.Point(10, 287)
        Me._Check_24.Name = "_Check_24"
        Me._Check_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_24.Size = New System.Drawing.Size(13, 13)
        Me._Check_24.TabIndex = 388
        Me._Check_24.UseVisualStyleBackColor = False
        '
        '_Check_25
        '
        Me._Check_25.BackColor = System.Drawing.Color.White
        Me._Check_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_25, CType(25, Short))
        Me._Check_25.Location = New System.Drawing.Point(336, 287)
        Me._Check_25.Name = "_Check_25"
        Me._Check_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_25.Size = New System.Drawing.Size(13, 13)
        Me._Check_25.TabIndex = 389
        Me._Check_25.UseVisualStyleBackColor = False
        '
        '_TextBox_26
        '
        Me._TextBox_26.AcceptsReturn = True
        Me._TextBox_26.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_26, CType(26, Short))
        Me._TextBox_26.Location = New System.Drawing.Point(14, 446)
        Me._TextBox_26.MaxLength = 0
        Me._TextBox_26.Name = "_TextBox_26"
        Me._TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_26.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_26.TabIndex = 390
        '
        '_TextBox_27
        '
        Me._TextBox_27.AcceptsReturn = True
        Me._TextBox_27.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_27, CType(27, Short))
        Me._TextBox_27.Location = New System.Drawing.Point(309, 443)
        Me._TextBox_27.MaxLength = 0
        Me._TextBox_27.Name = "_TextBox_27"
        Me._TextBox_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_27.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_27.TabIndex = 391
        '
        '_TextBox_28
        '
        Me._TextBox_28.AcceptsReturn = True
        Me._TextBox_28.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_28, CType(28, Short))
        Me._TextBox_28.Location = New System.Drawing.Point(411, 446)
        Me._TextBox_28.MaxLength = 0
        Me._TextBox_28.Name = "_TextBox_28"
        Me._TextBox_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_28.Size = New System.Drawing.Size(269, 13)
        Me._TextBox_28.TabIndex = 392
        '
        '_TextBox_29
        '
        Me._TextBox_29.AcceptsReturn = True
        Me._TextBox_29.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_29, CType(29, Short))
        Me._TextBox_29.Location = New System.Drawing.Point(684, 446)
        Me._TextBox_29.MaxLength = 0
        Me._TextBox_29.Name = "_TextBox_29"
        Me._TextBox_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_29.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_29.TabIndex = 393
        '
        '_TextBox_30
        '
        Me._TextBox_30.AcceptsReturn = True
        Me._TextBox_30.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_30, CType(30, Short))
        Me._TextBox_30.Location = New System.Drawing.Point(14, 494)
        Me._TextBox_30.MaxLength = 0
        Me._TextBox_30.Name = "_TextBox_30"
        Me._TextBox_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_30.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_30.TabIndex = 394
        '
        '_TextBox_31
        '
        Me._TextBox_31.AcceptsReturn = True
        Me._TextBox_31.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_31, CType(31, Short))
        Me._TextBox_31.Location = New System.Drawing.Point(309, 495)
        Me._TextBox_31.MaxLength = 0
        Me._TextBox_31.Name = "_TextBox_31"
        Me._TextBox_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_31.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_31.TabIndex = 395
        '
        '_TextBox_32
        '
        Me._TextBox_32.AcceptsReturn = True
        Me._TextBox_32.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_32, CType(32, Short))
        Me._TextBox_32.Location = New System.Drawing.Point(411, 494)
        Me._TextBox_32.MaxLength = 0
        Me._TextBox_32.Name = "_TextBox_32"
        Me._TextBox_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_32.Size = New System.Drawing.Size(269, 13)
        Me._TextBox_32.TabIndex = 396
        '
        '_TextBox_33
        '
        Me._TextBox_33.AcceptsReturn = True
        Me._TextBox_33.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_33, CType(33, Short))
        Me._TextBox_33.Location = New System.Drawing.Point(683, 496)
        Me._TextBox_33.MaxLength = 0
        Me._TextBox_33.Name = "_TextBox_33"
        Me._TextBox_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_33.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_33.TabIndex = 397
        '
        '_TextBox_34
        '
        Me._TextBox_34.AcceptsReturn = True
        Me._TextBox_34.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_34, CType(34, Short))
        Me._TextBox_34.Location = New System.Drawing.Point(17, 542)
        Me._TextBox_34.MaxLength = 0
        Me._TextBox_34.Name = "_TextBox_34"
        Me._TextBox_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_34.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_34.TabIndex = 398
        '
        '_TextBox_35
        '
        Me._TextBox_35.AcceptsReturn = True
        Me._TextBox_35.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_35, CType(35, Short))
        Me._TextBox_35.Location = New System.Drawing.Point(294, 542)
        Me._TextBox_35.MaxLength = 0
        Me._TextBox_35.Name = "_TextBox_35"
        Me._TextBox_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_35.Size = New System.Drawing.Size(86, 13)
        Me._TextBox_35.TabIndex = 399
        '
        '_TextBox_36
        '
        Me._TextBox_36.AcceptsReturn = True
        Me._TextBox_36.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_36, CType(36, Short))
        Me._TextBox_36.Location = New System.Drawing.Point(590, 542)
        Me._TextBox_36.MaxLength = 0
        Me._TextBox_36.Name = "_TextBox_36"
        Me._TextBox_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_36.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_36.TabIndex = 400
        '
        '_TextBox_37
        '
        Me._TextBox_37.AcceptsReturn = True
        Me._TextBox_37.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_37, CType(37, Short))
        Me._TextBox_37.Location = New System.Drawing.Point(683, 544)
        Me._TextBox_37.MaxLength = 0
        Me._TextBox_37.Name = "_TextBox_37"
        Me._TextBox_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_37.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_37.TabIndex = 401
        '
        '_Check_26
        '
        Me._Check_26.BackColor = System.Drawing.Color.White
        Me._Check_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_26, CType(26, Short))
        Me._Check_26.Location = New System.Drawing.Point(20, 559)
        Me._Check_26.Name = "_Check_26"
        Me._Check_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_26.Size = New System.Drawing.Size(13, 13)
        Me._Check_26.TabIndex = 402
        Me._Check_26.UseVisualStyleBackColor = False
        '
        '_Check_27
        '
        Me._Check_27.BackColor = System.Drawing.Color.White
        Me._Check_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_27, CType(27, Short))
        Me._Check_27.Location = New System.Drawing.Point(135, 559)
        Me._Check_27.Name = "_Check_27"
        Me._Check_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_27.Size = New System.Drawing.Size(13, 13)
        Me._Check_27.TabIndex = 403
        Me._Check_27.UseVisualStyleBackColor = False
        '
        '_Check_28
        '
        Me._Check_28.BackColor = System.Drawing.Color.White
        Me._Check_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_28, CType(28, Short))
        Me._Check_28.Location = New System.Drawing.Point(240, 559)
        Me._Check_28.Name = "_Check_28"
        Me._Check_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_28.Size = New System.Drawing.Size(13, 13)
        Me._Check_28.TabIndex = 404
        Me._Check_28.UseVisualStyleBackColor = False
        '
        '_TextBox_38
        '
        Me._TextBox_38.AcceptsReturn = True
        Me._TextBox_38.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_38, CType(38, Short))
        Me._TextBox_38.Location = New System.Drawing.Point(17, 590)
        Me._TextBox_38.MaxLength = 0
        Me._TextBox_38.Name = "_TextBox_38"
        Me._TextBox_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_38.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_38.TabIndex = 405
        '
        '_TextBox_39
        '
        Me._TextBox_39.AcceptsReturn = True
        Me._TextBox_39.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_39, CType(39, Short))
        Me._TextBox_39.Location = New System.Drawing.Point(411, 590)
        Me._TextBox_39.MaxLength = 0
        Me._TextBox_39.Name = "_TextBox_39"
        Me._TextBox_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_39.Size = New System.Drawing.Size(212, 13)
        Me._TextBox_39.TabIndex = 406
        '
        '_TextBox_40
        '
        Me._TextBox_40.AcceptsReturn = True
        Me._TextBox_40.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_40, CType(40, Short))
        Me._TextBox_40.Location = New System.Drawing.Point(628, 590)
        Me._TextBox_40.MaxLength = 0
        Me._TextBox_40.Name = "_TextBox_40"
        Me._TextBox_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_40.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_40.TabIndex = 407
        '
        '_TextBox_41
        '
        Me._TextBox_41.AcceptsReturn = True
        Me._TextBox_41.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_41, CType(41, Short))
        Me._TextBox_41.Location = New System.Drawing.Point(683, 592)
        Me._TextBox_41.MaxLength = 0
        Me._TextBox_41.Name = "_TextBox_41"
        Me._TextBox_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_41.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_41.TabIndex = 408
        '
        '_Check_29
        '
        Me._Check_29.BackColor = System.Drawing.Color.White
        Me._Check_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_29, CType(29, Short))
        Me._Check_29.Location = New System.Drawing.Point(20, 607)
        Me._Check_29.Name = "_Check_29"
        Me._Check_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_29.Size = New System.Drawing.Size(13, 13)
        Me._Check_29.TabIndex = 409
        Me._Check_29.UseVisualStyleBackColor = False
        '
        '_Check_30
        '
        Me._Check_30.BackColor = System.Drawing.Color.White
        Me._Check_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_30, CType(30, Short))
        Me._Check_30.Location = New System.Drawing.Point(135, 607)
        Me._Check_30.Name = "_Check_30"
        Me._Check_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_30.Size = New System.Drawing.Size(13, 13)
        Me._Check_30.TabIndex = 410
        Me._Check_30.UseVisualStyleBackColor = False
        '
        '_Check_31
        '
        Me._Check_31.BackColor = System.Drawing.Color.White
        Me._Check_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_31, CType(31, Short))
        Me._Check_31.Location = New System.Drawing.Point(240, 607)
        Me._Check_31.Name = "_Check_31"
        Me._Check_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_31.Size = New System.Drawing.Size(13, 13)
        Me._Check_31.TabIndex = 411
        Me._Check_31.UseVisualStyleBackColor = False
        '
        '_Check_32
        '
        Me._Check_32.BackColor = System.Drawing.Color.White
        Me._Check_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_32, CType(32, Short))
        Me._Check_32.Location = New System.Drawing.Point(10, 655)
        Me._Check_32.Name = "_Check_32"
        Me._Check_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_32.Size = New System.Drawing.Size(13, 13)
        Me._Check_32.TabIndex = 412
        Me._Check_32.UseVisualStyleBackColor = False
        '
        '_Check_33
        '
        Me._Check_33.BackColor = System.Drawing.Color.White
        Me._Check_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_33, CType(33, Short))
        Me._Check_33.Location = New System.Drawing.Point(144, 655)
        Me._Check_33.Name = "_Check_33"
        Me._Check_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_33.Size = New System.Drawing.Size(13, 13)
        Me._Check_33.TabIndex = 413
        Me._Check_33.UseVisualStyleBackColor = False
        '
        '_Check_34
        '
        Me._Check_34.BackColor = System.Drawing.Color.White
        Me._Check_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_34, CType(34, Short))
        Me._Check_34.Location = New System.Drawing.Point(10, 671)
        Me._Check_34.Name = "_Check_34"
        Me._Check_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_34.Size = New System.Drawing.Size(13, 13)
        Me._Check_34.TabIndex = 414
        Me._Check_34.UseVisualStyleBackColor = False
        '
        '_Check_35
        '
        Me._Check_35.BackColor = System.Drawing.Color.White
        Me._Check_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_35, CType(35, Short))
        Me._Check_35.Location = New System.Drawing.Point(384, 671)
        Me._Check_35.Name = "_Check_35"
        Me._Check_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_35.Size = New System.Drawing.Size(13, 13)
        Me._Check_35.TabIndex = 415
        Me._Check_35.UseVisualStyleBackColor = False
        '
        '_TextBox_42
        '
        Me._TextBox_42.AcceptsReturn = True
        Me._TextBox_42.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_42, CType(42, Short))
        Me._TextBox_42.Location = New System.Drawing.Point(147, 678)
        Me._TextBox_42.MaxLength = 0
        Me._TextBox_42.Name = "_TextBox_42"
        Me._TextBox_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_42.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_42.TabIndex = 416
        '
        '_TextBox_43
        '
        Me._TextBox_43.AcceptsReturn = True
        Me._TextBox_43.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_43, CType(43, Short))
        Me._TextBox_43.Location = New System.Drawing.Point(665, 678)
        Me._TextBox_43.MaxLength = 0
        Me._TextBox_43.Name = "_TextBox_43"
        Me._TextBox_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_43.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_43.TabIndex = 417
        '
        '_Check_36
        '
        Me._Check_36.BackColor = System.Drawing.Color.White
        Me._Check_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_36, CType(36, Short))
        Me._Check_36.Location = New System.Drawing.Point(10, 686)
        Me._Check_36.Name = "_Check_36"
        Me._Check_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_36.Size = New System.Drawing.Size(13, 13)
        Me._Check_36.TabIndex = 418
        Me._Check_36.UseVisualStyleBackColor = False
        '
        '_Check_37
        '
        Me._Check_37.BackColor = System.Drawing.Color.White
        Me._Check_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_37, CType(37, Short))
        Me._Check_37.Location = New System.Drawing.Point(384, 686)
        Me._Check_37.Name = "_Check_37"
        Me._Check_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_37.Size = New System.Drawing.Size(13, 13)
        Me._Check_37.TabIndex = 419
        Me._Check_37.UseVisualStyleBackColor = False
        '
        '_Check_38
        '
        Me._Check_38.BackColor = System.Drawing.Color.White
        Me._Check_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_38, CType(38, Short))
        Me._Check_38.Location = New System.Drawing.Point(384, 703)
        Me._Check_38.Name = "_Check_38"
        Me._Check_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_38.Size = New System.Drawing.Size(13, 13)
        Me._Check_38.TabIndex = 420
        Me._Check_38.UseVisualStyleBackColor = False
        '
        '_TextBox_44
        '
        Me._TextBox_44.AcceptsReturn = True
        Me._TextBox_44.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_44, CType(44, Short))
        Me._TextBox_44.Location = New System.Drawing.Point(665, 710)
        Me._TextBox_44.MaxLength = 0
        Me._TextBox_44.Name = "_TextBox_44"
        Me._TextBox_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_44.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_44.TabIndex = 421
        '
        '_TextBox_45
        '
        Me._TextBox_45.AcceptsReturn = True
        Me._TextBox_45.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_45, CType(45, Short))
        Me._TextBox_45.Location = New System.Drawing.Point(8, 719)
        Me._TextBox_45.MaxLength = 0
        Me._TextBox_45.Name = "_TextBox_45"
        Me._TextBox_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_45.Size = New System.Drawing.Size(365, 13)
        Me._TextBox_45.TabIndex = 422
        '
        '_TextBox_46
        '
        Me._TextBox_46.AcceptsReturn = True
        Me._TextBox_46.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_46, CType(46, Short))
        Me._TextBox_46.Location = New System.Drawing.Point(46, 743)
        Me._TextBox_46.MaxLength = 0
        Me._TextBox_46.Name = "_TextBox_46"
        Me._TextBox_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_46.Size = New System.Drawing.Size(240, 13)
        Me._TextBox_46.TabIndex = 423
        '
        '_TextBox_47
        '
        Me._TextBox_47.AcceptsReturn = True
        Me._TextBox_47.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_47, CType(47, Short))
        Me._TextBox_47.Location = New System.Drawing.Point(301, 746)
        Me._TextBox_47.MaxLength = 0
        Me._TextBox_47.Name = "_TextBox_47"
        Me._TextBox_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_47.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_47.TabIndex = 424
        '
        '_TextBox_48
        '
        Me._TextBox_48.AcceptsReturn = True
        Me._TextBox_48.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_48, CType(48, Short))
        Me._TextBox_48.Location = New System.Drawing.Point(665, 743)
        Me._TextBox_48.MaxLength = 0
        Me._TextBox_48.Name = "_TextBox_48"
        Me._TextBox_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_48.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_48.TabIndex = 425
        '
        '_Check_39
        '
        Me._Check_39.BackColor = System.Drawing.Color.White
        Me._Check_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_39, CType(39, Short))
        Me._Check_39.Location = New System.Drawing.Point(384, 751)
        Me._Check_39.Name = "_Check_39"
        Me._Check_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_39.Size = New System.Drawing.Size(13, 13)
        Me._Check_39.TabIndex = 426
        Me._Check_39.UseVisualStyleBackColor = False
        '
        '_TextBox_49
        '
        Me._TextBox_49.AcceptsReturn = True
        Me._TextBox_49.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_49, CType(49, Short))
        Me._TextBox_49.Location = New System.Drawing.Point(8, 782)
        Me._TextBox_49.MaxLength = 0
        Me._TextBox_49.Name = "_TextBox_49"
        Me._TextBox_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_49.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_49.TabIndex = 427
        '
        '_TextBox_50
        '
        Me._TextBox_50.AcceptsReturn = True
        Me._TextBox_50.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_50, CType(50, Short))
        Me._TextBox_50.Location = New System.Drawing.Point(8, 798)
        Me._TextBox_50.MaxLength = 0
    End Sub

End Class
