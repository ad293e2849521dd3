Partial Class frmPropLoss
	Inherits InsurancePro.frmLegacyACORDForm
    
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me._Check_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_14, CType(14, Short))
        Me._Check_14.Location = New System.Drawing.Point(8, 614)
        Me._Check_14.Name = "_Check_14"
        Me._Check_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_14.Size = New System.Drawing.Size(13, 13)
        Me._Check_14.TabIndex = 533
        Me._Check_14.UseVisualStyleBackColor = False
        '_TextBox_62
        '
        Me._TextBox_62.AcceptsReturn = True
        Me._TextBox_62.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_62, CType(62, Short))
        Me._TextBox_62.Location = New System.Drawing.Point(176, 621)
        Me._TextBox_62.MaxLength = 0
        Me._TextBox_62.Name = "_TextBox_62"
        Me._TextBox_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_62.Size = New System.Drawing.Size(586, 13)
        Me._TextBox_62.TabIndex = 534
        '_Check_15
        '
        Me._Check_15.BackColor = System.Drawing.Color.White
        Me._Check_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_15, CType(15, Short))
        Me._Check_15.Location = New System.Drawing.Point(48, 678)
        Me._Check_15.Name = "_Check_15"
        Me._Check_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_15.Size = New System.Drawing.Size(13, 13)
        Me._Check_15.TabIndex = 535
        Me._Check_15.UseVisualStyleBackColor = False
        '_Check_16
        '
        Me._Check_16.BackColor = System.Drawing.Color.White
        Me._Check_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_16, CType(16, Short))
        Me._Check_16.Location = New System.Drawing.Point(106, 678)
        Me._Check_16.Name = "_Check_16"
        Me._Check_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_16.Size = New System.Drawing.Size(13, 13)
        Me._Check_16.TabIndex = 536
        Me._Check_16.UseVisualStyleBackColor = False
        '_TextBox_63
        '
        Me._TextBox_63.AcceptsReturn = True
        Me._TextBox_63.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_63, CType(63, Short))
        Me._TextBox_63.Location = New System.Drawing.Point(8, 685)
        Me._TextBox_63.MaxLength = 0
        Me._TextBox_63.Name = "_TextBox_63"
        Me._TextBox_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_63.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_63.TabIndex = 537
        '_TextBox_64
        '
        Me._TextBox_64.AcceptsReturn = True
        Me._TextBox_64.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_64, CType(64, Short))
        Me._TextBox_64.Location = New System.Drawing.Point(161, 685)
        Me._TextBox_64.MaxLength = 0
        Me._TextBox_64.Name = "_TextBox_64"
        Me._TextBox_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_64.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_64.TabIndex = 538
        '_TextBox_65
        '
        Me._TextBox_65.AcceptsReturn = True
        Me._TextBox_65.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_65, CType(65, Short))
        Me._TextBox_65.Location = New System.Drawing.Point(277, 685)
        Me._TextBox_65.MaxLength = 0
        Me._TextBox_65.Name = "_TextBox_65"
        Me._TextBox_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_65.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_65.TabIndex = 539
        '_TextBox_66
        '
        Me._TextBox_66.AcceptsReturn = True
        Me._TextBox_66.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_66, CType(66, Short))
        Me._TextBox_66.Location = New System.Drawing.Point(325, 685)
        Me._TextBox_66.MaxLength = 0
        Me._TextBox_66.Name = "_TextBox_66"
        Me._TextBox_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_66.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_66.TabIndex = 540
        '_TextBox_67
        '
        Me._TextBox_67.AcceptsReturn = True
        Me._TextBox_67.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_67, CType(67, Short))
        Me._TextBox_67.Location = New System.Drawing.Point(411, 685)
        Me._TextBox_67.MaxLength = 0
        Me._TextBox_67.Name = "_TextBox_67"
        Me._TextBox_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_67.Size = New System.Drawing.Size(356, 13)
        Me._TextBox_67.TabIndex = 541
        '_Check_17
        '
        Me._Check_17.BackColor = System.Drawing.Color.White
        Me._Check_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_17, CType(17, Short))
        Me._Check_17.Location = New System.Drawing.Point(48, 710)
        Me._Check_17.Name = "_Check_17"
        Me._Check_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_17.Size = New System.Drawing.Size(13, 13)
        Me._Check_17.TabIndex = 542
        Me._Check_17.UseVisualStyleBackColor = False
        '_Check_18
        '
        Me._Check_18.BackColor = System.Drawing.Color.White
        Me._Check_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_18, CType(18, Short))
        Me._Check_18.Location = New System.Drawing.Point(106, 710)
        Me._Check_18.Name = "_Check_18"
        Me._Check_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_18.Size = New System.Drawing.Size(13, 13)
        Me._Check_18.TabIndex = 543
        Me._Check_18.UseVisualStyleBackColor = False
        '_TextBox_68
        '
        Me._TextBox_68.AcceptsReturn = True
        Me._TextBox_68.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_68, CType(68, Short))
        Me._TextBox_68.Location = New System.Drawing.Point(8, 717)
        Me._TextBox_68.MaxLength = 0
        Me._TextBox_68.Name = "_TextBox_68"
        Me._TextBox_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_68.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_68.TabIndex = 544
        '_TextBox_69
        '
        Me._TextBox_69.AcceptsReturn = True
        Me._TextBox_69.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_69, CType(69, Short))
        Me._TextBox_69.Location = New System.Drawing.Point(161, 717)
        Me._TextBox_69.MaxLength = 0
        Me._TextBox_69.Name = "_TextBox_69"
        Me._TextBox_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_69.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_69.TabIndex = 545
        '_TextBox_70
        '
        Me._TextBox_70.AcceptsReturn = True
        Me._TextBox_70.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_70, CType(70, Short))
        Me._TextBox_70.Location = New System.Drawing.Point(277, 717)
        Me._TextBox_70.MaxLength = 0
        Me._TextBox_70.Name = "_TextBox_70"
        Me._TextBox_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_70.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_70.TabIndex = 546
        '_TextBox_71
        '
        Me._TextBox_71.AcceptsReturn = True
        Me._TextBox_71.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_71, CType(71, Short))
        Me._TextBox_71.Location = New System.Drawing.Point(325, 717)
        Me._TextBox_71.MaxLength = 0
        Me._TextBox_71.Name = "_TextBox_71"
        Me._TextBox_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_71.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_71.TabIndex = 547
        '_TextBox_72
        '
        Me._TextBox_72.AcceptsReturn = True
        Me._TextBox_72.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_72, CType(72, Short))
        Me._TextBox_72.Location = New System.Drawing.Point(411, 717)
        Me._TextBox_72.MaxLength = 0
        Me._TextBox_72.Name = "_TextBox_72"
        Me._TextBox_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_72.Size = New System.Drawing.Size(356, 13)
        Me._TextBox_72.TabIndex = 548
        '_Check_19
        '
        Me._Check_19.BackColor = System.Drawing.Color.White
        Me._Check_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_19, CType(19, Short))
        Me._Check_19.Location = New System.Drawing.Point(48, 741)
        Me._Check_19.Name = "_Check_19"
        Me._Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_19.Size = New System.Drawing.Size(13, 13)
        Me._Check_19.TabIndex = 549
        Me._Check_19.UseVisualStyleBackColor = False
        '_Check_20
        '
        Me._Check_20.BackColor = System.Drawing.Color.White
        Me._Check_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_20, CType(20, Short))
        Me._Check_20.Location = New System.Drawing.Point(106, 741)
        Me._Check_20.Name = "_Check_20"
        Me._Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_20.Size = New System.Drawing.Size(13, 13)
        Me._Check_20.TabIndex = 550
        Me._Check_20.UseVisualStyleBackColor = False
        '_TextBox_73
        '
        Me._TextBox_73.AcceptsReturn = True
        Me._TextBox_73.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_73, CType(73, Short))
        Me._TextBox_73.Location = New System.Drawing.Point(8, 750)
        Me._TextBox_73.MaxLength = 0
        Me._TextBox_73.Name = "_TextBox_73"
        Me._TextBox_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_73.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_73.TabIndex = 551
        '_TextBox_74
        '
        Me._TextBox_74.AcceptsReturn = True
        Me._TextBox_74.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_74, CType(74, Short))
        Me._TextBox_74.Location = New System.Drawing.Point(161, 750)
        Me._TextBox_74.MaxLength = 0
        Me._TextBox_74.Name = "_TextBox_74"
        Me._TextBox_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_74.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_74.TabIndex = 552
        '_TextBox_75
        '
        Me._TextBox_75.AcceptsReturn = True
        Me._TextBox_75.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_75, CType(75, Short))
        Me._TextBox_75.Location = New System.Drawing.Point(277, 750)
        Me._TextBox_75.MaxLength = 0
        Me._TextBox_75.Name = "_TextBox_75"
        Me._TextBox_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_75.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_75.TabIndex = 553
        '_TextBox_76
        '
        Me._TextBox_76.AcceptsReturn = True
        Me._TextBox_76.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_76, CType(76, Short))
        Me._TextBox_76.Location = New System.Drawing.Point(325, 750)
        Me._TextBox_76.MaxLength = 0
        Me._TextBox_76.Name = "_TextBox_76"
        Me._TextBox_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_76.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_76.TabIndex = 554
        '_TextBox_77
        '
        Me._TextBox_77.AcceptsReturn = True
        Me._TextBox_77.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_77, CType(77, Short))
        Me._TextBox_77.Location = New System.Drawing.Point(411, 750)
        Me._TextBox_77.MaxLength = 0
        Me._TextBox_77.Name = "_TextBox_77"
        Me._TextBox_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_77.Size = New System.Drawing.Size(356, 13)
        Me._TextBox_77.TabIndex = 555
        '_TextBox_78
        '
        Me._TextBox_78.AcceptsReturn = True
        Me._TextBox_78.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_78, CType(78, Short))
        Me._TextBox_78.Location = New System.Drawing.Point(99, 781)
        Me._TextBox_78.MaxLength = 0
        Me._TextBox_78.Name = "_TextBox_78"
        Me._TextBox_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_78.Size = New System.Drawing.Size(663, 13)
        Me._TextBox_78.TabIndex = 556
        '_TextBox_79
        '
        Me._TextBox_79.AcceptsReturn = True
        Me._TextBox_79.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_79, CType(79, Short))
        Me._TextBox_79.Location = New System.Drawing.Point(99, 805)
        Me._TextBox_79.MaxLength = 0
        Me._TextBox_79.Name = "_TextBox_79"
        Me._TextBox_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_79.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_79.TabIndex = 557
        '_TextBox_80
        '
        Me._TextBox_80.AcceptsReturn = True
        Me._TextBox_80.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_80, CType(80, Short))
        Me._TextBox_80.Location = New System.Drawing.Point(272, 805)
        Me._TextBox_80.MaxLength = 0
        Me._TextBox_80.Name = "_TextBox_80"
        Me._TextBox_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_80.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_80.TabIndex = 558
        '_Check_21
        '
        Me._Check_21.BackColor = System.Drawing.Color.White
        Me._Check_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_21, CType(21, Short))
        Me._Check_21.Location = New System.Drawing.Point(394, 806)
        Me._Check_21.Name = "_Check_21"
        Me._Check_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_21.Size = New System.Drawing.Size(13, 13)
        Me._Check_21.TabIndex = 559
        Me._Check_21.UseVisualStyleBackColor = False
        '_Check_22
        '
        Me._Check_22.BackColor = System.Drawing.Color.White
        Me._Check_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_22, CType(22, Short))
        Me._Check_22.Location = New System.Drawing.Point(605, 806)
        Me._Check_22.Name = "_Check_22"
        Me._Check_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_22.Size = New System.Drawing.Size(13, 13)
        Me._Check_22.TabIndex = 560
        Me._Check_22.UseVisualStyleBackColor = False
        '_Check_23
        '
        Me._Check_23.BackColor = System.Drawing.Color.White
        Me._Check_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_23, CType(23, Short))
        Me._Check_23.Location = New System.Drawing.Point(682, 806)
        Me._Check_23.Name = "_Check_23"
        Me._Check_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_23.Size = New System.Drawing.Size(13, 13)
        Me._Check_23.TabIndex = 561
        Me._Check_23.UseVisualStyleBackColor = False
        '_TextBox_81
        '
        Me._TextBox_81.AcceptsReturn = True
        Me._TextBox_81.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_81, CType(81, Short))
        Me._TextBox_81.Location = New System.Drawing.Point(99, 822)
        Me._TextBox_81.MaxLength = 0
        Me._TextBox_81.Name = "_TextBox_81"
        Me._TextBox_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_81.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_81.TabIndex = 562
        '_TextBox_82
        '
        Me._TextBox_82.AcceptsReturn = True
        Me._TextBox_82.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_82, CType(82, Short))
        Me._TextBox_82.Location = New System.Drawing.Point(272, 822)
        Me._TextBox_82.MaxLength = 0
        Me._TextBox_82.Name = "_TextBox_82"
        Me._TextBox_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_82.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_82.TabIndex = 563
        '_TextBox_83
        '
        Me._TextBox_83.AcceptsReturn = True
        Me._TextBox_83.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_83, CType(83, Short))
        Me._TextBox_83.Location = New System.Drawing.Point(363, 822)
        Me._TextBox_83.MaxLength = 0
        Me._TextBox_83.Name = "_TextBox_83"
        Me._TextBox_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_83.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_83.TabIndex = 564
        '_Check_24
        '
        Me._Check_24.BackColor = System.Drawing.Color.White
        Me._Check_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_24, CType(24, Short))
        Me._Check_24.Location = New System.Drawing.Point(394, 822)
        Me._Check_24.Name = "_Check_24"
        Me._Check_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_24.Size = New System.Drawing.Size(13, 13)
        Me._Check_24.TabIndex = 565
        Me._Check_24.UseVisualStyleBackColor = False
        '_TextBox_84
        '
        Me._TextBox_84.AcceptsReturn = True
        Me._TextBox_84.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_84, CType(84, Short))
        Me._TextBox_84.Location = New System.Drawing.Point(483, 822)
        Me._TextBox_84.MaxLength = 0
        Me._TextBox_84.Name = "_TextBox_84"
        Me._TextBox_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_84.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_84.TabIndex = 566
        '_Check_25
        '
        Me._Check_25.BackColor = System.Drawing.Color.White
        Me._Check_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_25, CType(25, Short))
        Me._Check_25.Location = New System.Drawing.Point(605, 822)
        Me._Check_25.Name = "_Check_25"
        Me._Check_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_25.Size = New System.Drawing.Size(13, 13)
        Me._Check_25.TabIndex = 567
        Me._Check_25.UseVisualStyleBackColor = False
        '_Check_26
        '
        Me._Check_26.BackColor = System.Drawing.Color.White
        Me._Check_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_26, CType(26, Short))
        Me._Check_26.Location = New System.Drawing.Point(432, 837)
        Me._Check_26.Name = "_Check_26"
        Me._Check_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_26.Size = New System.Drawing.Size(13, 13)
        Me._Check_26.TabIndex = 568
        Me._Check_26.UseVisualStyleBackColor = False
        '_Check_27
        '
        Me._Check_27.BackColor = System.Drawing.Color.White
        Me._Check_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_27, CType(27, Short))
        Me._Check_27.Location = New System.Drawing.Point(519, 837)
        Me._Check_27.Name = "_Check_27"
        Me._Check_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_27.Size = New System.Drawing.Size(13, 13)
        Me._Check_27.TabIndex = 569
        Me._Check_27.UseVisualStyleBackColor = False
        '_TextBox_85
        '
        Me._TextBox_85.AcceptsReturn = True
        Me._TextBox_85.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_85, CType(85, Short))
        Me._TextBox_85.Location = New System.Drawing.Point(46, 853)
        Me._TextBox_85.MaxLength = 0
        Me._TextBox_85.Name = "_TextBox_85"
        Me._TextBox_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_85.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_85.TabIndex = 570
        '_TextBox_86
        '
        Me._TextBox_86.AcceptsReturn = True
        Me._TextBox_86.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_86, CType(86, Short))
        Me._TextBox_86.Location = New System.Drawing.Point(161, 853)
        Me._TextBox_86.MaxLength = 0
        Me._TextBox_86.Name = "_TextBox_86"
        Me._TextBox_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_86.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_86.TabIndex = 571
        '_TextBox_87
        '
        Me._TextBox_87.AcceptsReturn = True
        Me._TextBox_87.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_87, CType(87, Short))
        Me._TextBox_87.Location = New System.Drawing.Point(248, 853)
        Me._TextBox_87.MaxLength = 0
        Me._TextBox_87.Name = "_TextBox_87"
        Me._TextBox_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_87.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_87.TabIndex = 572
        '_TextBox_88
        '
        Me._TextBox_88.AcceptsReturn = True
        Me._TextBox_88.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_88, CType(88, Short))
        Me._TextBox_88.Location = New System.Drawing.Point(363, 853)
        Me._TextBox_88.MaxLength = 0
        Me._TextBox_88.Name = "_TextBox_88"
        Me._TextBox_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_88.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_88.TabIndex = 573
        '_Check_28
        '
        Me._Check_28.BackColor = System.Drawing.Color.White
        Me._Check_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_28, CType(28, Short))
        Me._Check_28.Location = New System.Drawing.Point(432, 854)
        Me._Check_28.Name = "_Check_28"
        Me._Check_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_28.Size = New System.Drawing.Size(13, 13)
        Me._Check_28.TabIndex = 574
        Me._Check_28.UseVisualStyleBackColor = False
        '_TextBox_89
        '
        Me._TextBox_89.AcceptsReturn = True
        Me._TextBox_89.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_89, CType(89, Short))
        Me._TextBox_89.Location = New System.Drawing.Point(8, 885)
        Me._TextBox_89.MaxLength = 0
        Me._TextBox_89.Name = "_TextBox_89"
        Me._TextBox_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_89.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_89.TabIndex = 575
        '_TextBox_90
        '
        Me._TextBox_90.AcceptsReturn = True
        Me._TextBox_90.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_90.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_90, CType(90, Short))
        Me._TextBox_90.Location = New System.Drawing.Point(8, 901)
        Me._TextBox_90.MaxLength = 0
        Me._TextBox_90.Name = "_TextBox_90"
        Me._TextBox_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_90.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_90.TabIndex = 576
        '_TextBox_91
        '
        Me._TextBox_91.AcceptsReturn = True
        Me._TextBox_91.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_91, CType(91, Short))
        Me._TextBox_91.Location = New System.Drawing.Point(8, 918)
        Me._TextBox_91.MaxLength = 0
        Me._TextBox_91.Name = "_TextBox_91"
        Me._TextBox_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_91.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_91.TabIndex = 577
        '_TextBox_92
        '
        Me._TextBox_92.AcceptsReturn = True
        Me._TextBox_92.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_92, CType(92, Short))
        Me._TextBox_92.Location = New System.Drawing.Point(190, 942)
        Me._TextBox_92.MaxLength = 0
        Me._TextBox_92.Name = "_TextBox_92"
        Me._TextBox_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_92.Size = New System.Drawing.Size(394, 13)
        Me._TextBox_92.TabIndex = 578
        '_TextBox_93
        '
        Me._TextBox_93.AcceptsReturn = True
        Me._TextBox_93.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_93.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_93, CType(93, Short))
        Me._TextBox_93.Location = New System.Drawing.Point(8, 949)
        Me._TextBox_93.MaxLength = 0
        Me._TextBox_93.Name = "_TextBox_93"
        Me._TextBox_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_93.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_93.TabIndex = 579
        '_TextBox_94
        '
        Me._TextBox_94.AcceptsReturn = True
        Me._TextBox_94.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_94.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_94, CType(94, Short))
        Me._TextBox_94.Location = New System.Drawing.Point(46, 949)
        Me._TextBox_94.MaxLength = 0
        Me._TextBox_94.Name = "_TextBox_94"
        Me._TextBox_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_94.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_94.TabIndex = 580
        '_TextBox_95
        '
        Me._TextBox_95.AcceptsReturn = True
        Me._TextBox_95.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_95, CType(95, Short))
        Me._TextBox_95.Location = New System.Drawing.Point(593, 949)
        Me._TextBox_95.MaxLength = 0
        Me._TextBox_95.Name = "_TextBox_95"
        Me._TextBox_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_95.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_95.TabIndex = 581
        '_TextBox_96
        '
        Me._TextBox_96.AcceptsReturn = True
        Me._TextBox_96.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_96, CType(96, Short))
        Me._TextBox_96.Location = New System.Drawing.Point(689, 949)
        Me._TextBox_96.MaxLength = 0
        Me._TextBox_96.Name = "_TextBox_96"
        Me._TextBox_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_96.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_96.TabIndex = 582
        '_TextBox_97
        '
        Me._TextBox_97.AcceptsReturn = True
        Me._TextBox_97.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_97.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_97.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_97, CType(97, Short))
        Me._TextBox_97.Location = New System.Drawing.Point(8, 981)
        Me._TextBox_97.MaxLength = 0
        Me._TextBox_97.Name = "_TextBox_97"
        Me._TextBox_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_97.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_97.TabIndex = 583
        '_TextBox_98
        '
        Me._TextBox_98.AcceptsReturn = True
        Me._TextBox_98.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_98.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_98, CType(98, Short))
        Me._TextBox_98.Location = New System.Drawing.Point(152, 981)
        Me._TextBox_98.MaxLength = 0
        Me._TextBox_98.Name = "_TextBox_98"
        Me._TextBox_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_98.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_98.TabIndex = 584
        '_TextBox_99
        '
        Me._TextBox_99.AcceptsReturn = True
        Me._TextBox_99.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_99.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_99.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_99, CType(99, Short))
        Me._TextBox_99.Location = New System.Drawing.Point(296, 981)
        Me._TextBox_99.MaxLength = 0
        Me._TextBox_99.Name = "_TextBox_99"
        Me._TextBox_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_99.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_99.TabIndex = 585
        '_TextBox_100
        '
        Me._TextBox_100.AcceptsReturn = True
        Me._TextBox_100.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_100, CType(100, Short))
        Me._TextBox_100.Location = New System.Drawing.Point(536, 981)
        Me._TextBox_100.MaxLength = 0
        Me._TextBox_100.Name = "_TextBox_100"
        Me._TextBox_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_100.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_100.TabIndex = 586
        '_TextBox_101
        '
        Me._TextBox_101.AcceptsReturn = True
        Me._TextBox_101.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_101.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_101, CType(101, Short))
        Me._TextBox_101.Location = New System.Drawing.Point(354, 0)
        Me._TextBox_101.MaxLength = 0
        Me._TextBox_101.Name = "_TextBox_101"
        Me._TextBox_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_101.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_101.TabIndex = 587
        Me._TextBox_101.Visible = False
        '_TextBox_102
        '
        Me._TextBox_102.AcceptsReturn = True
        Me._TextBox_102.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_102.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_102, CType(102, Short))
        Me._TextBox_102.Location = New System.Drawing.Point(305, -7)
        Me._TextBox_102.MaxLength = 0
        Me._TextBox_102.Name = "_TextBox_102"
        Me._TextBox_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_102.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_102.TabIndex = 588
        Me._TextBox_102.Visible = False
        '_TextBox_103
        '
        Me._TextBox_103.AcceptsReturn = True
        Me._TextBox_103.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_103.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_103, CType(103, Short))
        Me._TextBox_103.Location = New System.Drawing.Point(296, -7)
        Me._TextBox_103.MaxLength = 0
        Me._TextBox_103.Name = "_TextBox_103"
        Me._TextBox_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_103.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_103.TabIndex = 589
        Me._TextBox_103.Visible = False
        '_TextBox_104
        '
        Me._TextBox_104.AcceptsReturn = True
        Me._TextBox_104.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_104.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_104, CType(104, Short))
        Me._TextBox_104.Location = New System.Drawing.Point(307, 0)
        Me._TextBox_104.MaxLength = 0
        Me._TextBox_104.Name = "_TextBox_104"
        Me._TextBox_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_104.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_104.TabIndex = 590
        Me._TextBox_104.Visible = False
        '_ctlLabel_1
        '
        Me._ctlLabel_1.AutoSize = True
        Me._ctlLabel_1.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1, CType(1, Short))
        Me._ctlLabel_1.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_1.Name = "_ctlLabel_1"
        Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_1.TabIndex = 0
        '_ctlLabel_2
        '
        Me._ctlLabel_2.AutoSize = True
        Me._ctlLabel_2.BackColor = System.Drawing.Color.White
        Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_2, CType(2, Short))
        Me._ctlLabel_2.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_2.Name = "_ctlLabel_2"
        Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_2.TabIndex = 1
        '_ctlLabel_3
        '
        Me._ctlLabel_3.AutoSize = True
        Me._ctlLabel_3.BackColor = System.Drawing.Color.White
        Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_3, CType(3, Short))
        Me._ctlLabel_3.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_3.Name = "_ctlLabel_3"
        Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_3.TabIndex = 2
        '_ctlLabel_4
        '
        Me._ctlLabel_4.AutoSize = True
        Me._ctlLabel_4.BackColor = System.Drawing.Color.White
        Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_4, CType(4, Short))
        Me._ctlLabel_4.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_4.Name = "_ctlLabel_4"
        Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_4.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_4.TabIndex = 3
        '_ctlLabel_5
        '
        Me._ctlLabel_5.AutoSize = True
        Me._ctlLabel_5.BackColor = System.Drawing.Color.White
        Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_5, CType(5, Short))
        Me._ctlLabel_5.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_5.Name = "_ctlLabel_5"
        Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_5.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_5.TabIndex = 4
        '_ctlLabel_6
        '
        Me._ctlLabel_6.AutoSize = True
        Me._ctlLabel_6.BackColor = System.Drawing.Color.White
        Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_6, CType(6, Short))
        Me._ctlLabel_6.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_6.Name = "_ctlLabel_6"
        Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_6.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_6.TabIndex = 5
        '_ctlLabel_7
        '
        Me._ctlLabel_7.AutoSize = True
        Me._ctlLabel_7.BackColor = System.Drawing.Color.White
        Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_7, CType(7, Short))
        Me._ctlLabel_7.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_7.Name = "_ctlLabel_7"
        Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_7.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_7.TabIndex = 6
        '_ctlLabel_8
        '
        Me._ctlLabel_8.AutoSize = True
        Me._ctlLabel_8.BackColor = System.Drawing.Color.White
        Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_8, CType(8, Short))
        Me._ctlLabel_8.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_8.Name = "_ctlLabel_8"
        Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_8.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_8.TabIndex = 7
        '_ctlLabel_9
        '
        Me._ctlLabel_9.AutoSize = True
        Me._ctlLabel_9.BackColor = System.Drawing.Color.White
        Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_9, CType(9, Short))
        Me._ctlLabel_9.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_9.Name = "_ctlLabel_9"
        Me._ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_9.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_9.TabIndex = 8
        '_ctlLabel_10
        '
        Me._ctlLabel_10.AutoSize = True
        Me._ctlLabel_10.BackColor = System.Drawing.Color.White
        Me._ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_10, CType(10, Short))
        Me._ctlLabel_10.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_10.Name = "_ctlLabel_10"
        Me._ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_10.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_10.TabIndex = 9
        '_ctlLabel_11
        '
        Me._ctlLabel_11.AutoSize = True
        Me._ctlLabel_11.BackColor = System.Drawing.Color.White
        Me._ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_11, CType(11, Short))
        Me._ctlLabel_11.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_11.Name = "_ctlLabel_11"
        Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_11.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_11.TabIndex = 10
        '_ctlLabel_12
        '
        Me._ctlLabel_12.AutoSize = True
        Me._ctlLabel_12.BackColor = System.Drawing.Color.White
        Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_12, CType(12, Short))
        Me._ctlLabel_12.Location = New System.Drawing.Point(-21, -7)
        Me._ctlLabel_12.Name = "_ctlLabel_12"
        Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_12.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_12.TabIndex = 11
        '_ctlLine_1
        '
        Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
        Me._ctlLine_1.Location = New System.Drawing.Point(3, 20)
        Me._ctlLine_1.Name = "_ctlLine_1"
        Me._ctlLine_1.Size = New System.Drawing.Size(768, 1)
    End Sub


End Class
