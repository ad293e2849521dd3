Partial Class frmGLClaim
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me._Check_17.TabIndex = 517
        Me._Check_17.UseVisualStyleBackColor = false
        Me._Check_18.BackColor = System.Drawing.Color.White
        Me._Check_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_18.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_18, CType(18, Short))
        Me._Check_18.Location = New System.Drawing.Point(232, 591)
        Me._Check_18.Name = "_Check_18"
        Me._Check_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_18.Size = New System.Drawing.Size(13, 13)
        Me._Check_18.TabIndex = 518
        Me._Check_18.UseVisualStyleBackColor = false
        Me._Check_19.BackColor = System.Drawing.Color.White
        Me._Check_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_19.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_19, CType(19, Short))
        Me._Check_19.Location = New System.Drawing.Point(299, 591)
        Me._Check_19.Name = "_Check_19"
        Me._Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_19.Size = New System.Drawing.Size(13, 13)
        Me._Check_19.TabIndex = 519
        Me._Check_19.UseVisualStyleBackColor = false
        Me._TextBox_60.AcceptsReturn = true
        Me._TextBox_60.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_60, CType(60, Short))
        Me._TextBox_60.Location = New System.Drawing.Point(496, 607)
        Me._TextBox_60.MaxLength = 0
        Me._TextBox_60.Name = "_TextBox_60"
        Me._TextBox_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_60.Size = New System.Drawing.Size(269, 13)
        Me._TextBox_60.TabIndex = 520
        Me._TextBox_61.AcceptsReturn = true
        Me._TextBox_61.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_61, CType(61, Short))
        Me._TextBox_61.Location = New System.Drawing.Point(86, 615)
        Me._TextBox_61.MaxLength = 0
        Me._TextBox_61.Name = "_TextBox_61"
        Me._TextBox_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_61.Size = New System.Drawing.Size(404, 13)
        Me._TextBox_61.TabIndex = 521
        Me._TextBox_62.AcceptsReturn = true
        Me._TextBox_62.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_62, CType(62, Short))
        Me._TextBox_62.Location = New System.Drawing.Point(496, 624)
        Me._TextBox_62.MaxLength = 0
        Me._TextBox_62.Name = "_TextBox_62"
        Me._TextBox_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_62.Size = New System.Drawing.Size(269, 13)
        Me._TextBox_62.TabIndex = 522
        Me._TextBox_63.AcceptsReturn = true
        Me._TextBox_63.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_63, CType(63, Short))
        Me._TextBox_63.Location = New System.Drawing.Point(86, 631)
        Me._TextBox_63.MaxLength = 0
        Me._TextBox_63.Name = "_TextBox_63"
        Me._TextBox_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_63.Size = New System.Drawing.Size(404, 13)
        Me._TextBox_63.TabIndex = 523
        Me._TextBox_64.AcceptsReturn = true
        Me._TextBox_64.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_64, CType(64, Short))
        Me._TextBox_64.Location = New System.Drawing.Point(580, 639)
        Me._TextBox_64.MaxLength = 0
        Me._TextBox_64.Name = "_TextBox_64"
        Me._TextBox_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_64.Size = New System.Drawing.Size(183, 13)
        Me._TextBox_64.TabIndex = 524
        Me._TextBox_65.AcceptsReturn = true
        Me._TextBox_65.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_65, CType(65, Short))
        Me._TextBox_65.Location = New System.Drawing.Point(148, 655)
        Me._TextBox_65.MaxLength = 0
        Me._TextBox_65.Name = "_TextBox_65"
        Me._TextBox_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_65.Size = New System.Drawing.Size(615, 13)
        Me._TextBox_65.TabIndex = 525
        Me._TextBox_66.AcceptsReturn = true
        Me._TextBox_66.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_66, CType(66, Short))
        Me._TextBox_66.Location = New System.Drawing.Point(100, 672)
        Me._TextBox_66.MaxLength = 0
        Me._TextBox_66.Name = "_TextBox_66"
        Me._TextBox_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_66.Size = New System.Drawing.Size(663, 13)
        Me._TextBox_66.TabIndex = 526
        Me._TextBox_67.AcceptsReturn = true
        Me._TextBox_67.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_67, CType(67, Short))
        Me._TextBox_67.Location = New System.Drawing.Point(100, 687)
        Me._TextBox_67.MaxLength = 0
        Me._TextBox_67.Name = "_TextBox_67"
        Me._TextBox_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_67.Size = New System.Drawing.Size(663, 13)
        Me._TextBox_67.TabIndex = 527
        Me._TextBox_68.AcceptsReturn = true
        Me._TextBox_68.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_68, CType(68, Short))
        Me._TextBox_68.Location = New System.Drawing.Point(71, 720)
        Me._TextBox_68.MaxLength = 0
        Me._TextBox_68.Name = "_TextBox_68"
        Me._TextBox_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_68.Size = New System.Drawing.Size(528, 13)
        Me._TextBox_68.TabIndex = 528
        Me._TextBox_69.AcceptsReturn = true
        Me._TextBox_69.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_69, CType(69, Short))
        Me._TextBox_69.Location = New System.Drawing.Point(71, 735)
        Me._TextBox_69.MaxLength = 0
        Me._TextBox_69.Name = "_TextBox_69"
        Me._TextBox_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_69.Size = New System.Drawing.Size(528, 13)
        Me._TextBox_69.TabIndex = 529
        Me._TextBox_70.AcceptsReturn = true
        Me._TextBox_70.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_70, CType(70, Short))
        Me._TextBox_70.Location = New System.Drawing.Point(609, 735)
        Me._TextBox_70.MaxLength = 0
        Me._TextBox_70.Name = "_TextBox_70"
        Me._TextBox_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_70.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_70.TabIndex = 530
        Me._TextBox_71.AcceptsReturn = true
        Me._TextBox_71.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_71, CType(71, Short))
        Me._TextBox_71.Location = New System.Drawing.Point(316, 751)
        Me._TextBox_71.MaxLength = 0
        Me._TextBox_71.Name = "_TextBox_71"
        Me._TextBox_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_71.Size = New System.Drawing.Size(279, 13)
        Me._TextBox_71.TabIndex = 531
        Me._TextBox_72.AcceptsReturn = true
        Me._TextBox_72.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_72, CType(72, Short))
        Me._TextBox_72.Location = New System.Drawing.Point(9, 768)
        Me._TextBox_72.MaxLength = 0
        Me._TextBox_72.Name = "_TextBox_72"
        Me._TextBox_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_72.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_72.TabIndex = 532
        Me._TextBox_73.AcceptsReturn = true
        Me._TextBox_73.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_73, CType(73, Short))
        Me._TextBox_73.Location = New System.Drawing.Point(47, 768)
        Me._TextBox_73.MaxLength = 0
        Me._TextBox_73.Name = "_TextBox_73"
        Me._TextBox_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_73.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_73.TabIndex = 533
        Me._TextBox_74.AcceptsReturn = true
        Me._TextBox_74.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_74, CType(74, Short))
        Me._TextBox_74.Location = New System.Drawing.Point(76, 768)
        Me._TextBox_74.MaxLength = 0
        Me._TextBox_74.Name = "_TextBox_74"
        Me._TextBox_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_74.Size = New System.Drawing.Size(173, 13)
        Me._TextBox_74.TabIndex = 534
        Me._TextBox_75.AcceptsReturn = true
        Me._TextBox_75.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_75, CType(75, Short))
        Me._TextBox_75.Location = New System.Drawing.Point(316, 768)
        Me._TextBox_75.MaxLength = 0
        Me._TextBox_75.Name = "_TextBox_75"
        Me._TextBox_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_75.Size = New System.Drawing.Size(279, 13)
        Me._TextBox_75.TabIndex = 535
        Me._TextBox_76.AcceptsReturn = true
        Me._TextBox_76.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_76, CType(76, Short))
        Me._TextBox_76.Location = New System.Drawing.Point(609, 768)
        Me._TextBox_76.MaxLength = 0
        Me._TextBox_76.Name = "_TextBox_76"
        Me._TextBox_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_76.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_76.TabIndex = 536
        Me._TextBox_77.AcceptsReturn = true
        Me._TextBox_77.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_77, CType(77, Short))
        Me._TextBox_77.Location = New System.Drawing.Point(90, 783)
        Me._TextBox_77.MaxLength = 0
        Me._TextBox_77.Name = "_TextBox_77"
        Me._TextBox_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_77.Size = New System.Drawing.Size(240, 13)
        Me._TextBox_77.TabIndex = 537
        Me._Check_20.BackColor = System.Drawing.Color.White
        Me._Check_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_20.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_20, CType(20, Short))
        Me._Check_20.Location = New System.Drawing.Point(9, 800)
        Me._Check_20.Name = "_Check_20"
        Me._Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_20.Size = New System.Drawing.Size(13, 13)
        Me._Check_20.TabIndex = 538
        Me._Check_20.UseVisualStyleBackColor = false
        Me._TextBox_78.AcceptsReturn = true
        Me._TextBox_78.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_78, CType(78, Short))
        Me._TextBox_78.Location = New System.Drawing.Point(90, 799)
        Me._TextBox_78.MaxLength = 0
        Me._TextBox_78.Name = "_TextBox_78"
        Me._TextBox_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_78.Size = New System.Drawing.Size(240, 13)
        Me._TextBox_78.TabIndex = 539
        Me._TextBox_79.AcceptsReturn = true
        Me._TextBox_79.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_79, CType(79, Short))
        Me._TextBox_79.Location = New System.Drawing.Point(345, 799)
        Me._TextBox_79.MaxLength = 0
        Me._TextBox_79.Name = "_TextBox_79"
        Me._TextBox_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_79.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_79.TabIndex = 540
        Me._TextBox_80.AcceptsReturn = true
        Me._TextBox_80.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_80, CType(80, Short))
        Me._TextBox_80.Location = New System.Drawing.Point(488, 799)
        Me._TextBox_80.MaxLength = 0
        Me._TextBox_80.Name = "_TextBox_80"
        Me._TextBox_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_80.Size = New System.Drawing.Size(279, 13)
        Me._TextBox_80.TabIndex = 541
        Me._TextBox_81.AcceptsReturn = true
        Me._TextBox_81.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_81, CType(81, Short))
        Me._TextBox_81.Location = New System.Drawing.Point(90, 816)
        Me._TextBox_81.MaxLength = 0
        Me._TextBox_81.Name = "_TextBox_81"
        Me._TextBox_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_81.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_81.TabIndex = 542
        Me._TextBox_82.AcceptsReturn = true
        Me._TextBox_82.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_82, CType(82, Short))
        Me._TextBox_82.Location = New System.Drawing.Point(398, 816)
        Me._TextBox_82.MaxLength = 0
        Me._TextBox_82.Name = "_TextBox_82"
        Me._TextBox_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_82.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_82.TabIndex = 543
        Me._TextBox_83.AcceptsReturn = true
        Me._TextBox_83.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_83, CType(83, Short))
        Me._TextBox_83.Location = New System.Drawing.Point(90, 831)
        Me._TextBox_83.MaxLength = 0
        Me._TextBox_83.Name = "_TextBox_83"
        Me._TextBox_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_83.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_83.TabIndex = 544
        Me._TextBox_84.AcceptsReturn = true
        Me._TextBox_84.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_84, CType(84, Short))
        Me._TextBox_84.Location = New System.Drawing.Point(258, 831)
        Me._TextBox_84.MaxLength = 0
        Me._TextBox_84.Name = "_TextBox_84"
        Me._TextBox_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_84.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_84.TabIndex = 545
        Me._TextBox_85.AcceptsReturn = true
        Me._TextBox_85.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_85, CType(85, Short))
        Me._TextBox_85.Location = New System.Drawing.Point(398, 831)
        Me._TextBox_85.MaxLength = 0
        Me._TextBox_85.Name = "_TextBox_85"
        Me._TextBox_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_85.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_85.TabIndex = 546
        Me._TextBox_86.AcceptsReturn = true
        Me._TextBox_86.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_86, CType(86, Short))
        Me._TextBox_86.Location = New System.Drawing.Point(638, 831)
        Me._TextBox_86.MaxLength = 0
        Me._TextBox_86.Name = "_TextBox_86"
        Me._TextBox_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_86.Size = New System.Drawing.Size(125, 13)
        Me._TextBox_86.TabIndex = 547
        Me._TextBox_87.AcceptsReturn = true
        Me._TextBox_87.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_87, CType(87, Short))
        Me._TextBox_87.Location = New System.Drawing.Point(9, 879)
        Me._TextBox_87.MaxLength = 0
        Me._TextBox_87.Name = "_TextBox_87"
        Me._TextBox_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_87.Size = New System.Drawing.Size(442, 13)
        Me._TextBox_87.TabIndex = 548
        Me._TextBox_88.AcceptsReturn = true
        Me._TextBox_88.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_88, CType(88, Short))
        Me._TextBox_88.Location = New System.Drawing.Point(465, 879)
        Me._TextBox_88.MaxLength = 0
        Me._TextBox_88.Name = "_TextBox_88"
        Me._TextBox_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_88.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_88.TabIndex = 549
        Me._TextBox_89.AcceptsReturn = true
        Me._TextBox_89.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_89, CType(89, Short))
        Me._TextBox_89.Location = New System.Drawing.Point(638, 879)
        Me._TextBox_89.MaxLength = 0
        Me._TextBox_89.Name = "_TextBox_89"
        Me._TextBox_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_89.Size = New System.Drawing.Size(125, 13)
        Me._TextBox_89.TabIndex = 550
        Me._TextBox_90.AcceptsReturn = true
        Me._TextBox_90.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_90.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_90, CType(90, Short))
        Me._TextBox_90.Location = New System.Drawing.Point(9, 895)
        Me._TextBox_90.MaxLength = 0
        Me._TextBox_90.Name = "_TextBox_90"
        Me._TextBox_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_90.Size = New System.Drawing.Size(442, 13)
        Me._TextBox_90.TabIndex = 551
        Me._TextBox_91.AcceptsReturn = true
        Me._TextBox_91.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_91, CType(91, Short))
        Me._TextBox_91.Location = New System.Drawing.Point(465, 895)
        Me._TextBox_91.MaxLength = 0
        Me._TextBox_91.Name = "_TextBox_91"
        Me._TextBox_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_91.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_91.TabIndex = 552
        Me._TextBox_92.AcceptsReturn = true
        Me._TextBox_92.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_92, CType(92, Short))
        Me._TextBox_92.Location = New System.Drawing.Point(638, 895)
        Me._TextBox_92.MaxLength = 0
        Me._TextBox_92.Name = "_TextBox_92"
        Me._TextBox_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_92.Size = New System.Drawing.Size(125, 13)
        Me._TextBox_92.TabIndex = 553
        Me._TextBox_93.AcceptsReturn = true
        Me._TextBox_93.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_93.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_93, CType(93, Short))
        Me._TextBox_93.Location = New System.Drawing.Point(8, 927)
        Me._TextBox_93.MaxLength = 0
        Me._TextBox_93.Name = "_TextBox_93"
        Me._TextBox_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_93.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_93.TabIndex = 554
        Me._TextBox_94.AcceptsReturn = true
        Me._TextBox_94.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_94.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_94, CType(94, Short))
        Me._TextBox_94.Location = New System.Drawing.Point(8, 943)
        Me._TextBox_94.MaxLength = 0
        Me._TextBox_94.Name = "_TextBox_94"
        Me._TextBox_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_94.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_94.TabIndex = 555
        Me._TextBox_95.AcceptsReturn = true
        Me._TextBox_95.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_95, CType(95, Short))
        Me._TextBox_95.Location = New System.Drawing.Point(9, 975)
        Me._TextBox_95.MaxLength = 0
        Me._TextBox_95.Name = "_TextBox_95"
        Me._TextBox_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_95.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_95.TabIndex = 556
        Me._TextBox_96.AcceptsReturn = true
        Me._TextBox_96.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_96, CType(96, Short))
        Me._TextBox_96.Location = New System.Drawing.Point(153, 975)
        Me._TextBox_96.MaxLength = 0
        Me._TextBox_96.Name = "_TextBox_96"
        Me._TextBox_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_96.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_96.TabIndex = 557
        Me._TextBox_97.AcceptsReturn = true
        Me._TextBox_97.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_97.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_97.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_97, CType(97, Short))
        Me._TextBox_97.Location = New System.Drawing.Point(297, 975)
        Me._TextBox_97.MaxLength = 0
        Me._TextBox_97.Name = "_TextBox_97"
        Me._TextBox_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_97.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_97.TabIndex = 558
        Me._TextBox_98.AcceptsReturn = true
        Me._TextBox_98.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_98.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_98, CType(98, Short))
        Me._TextBox_98.Location = New System.Drawing.Point(536, 975)
        Me._TextBox_98.MaxLength = 0
        Me._TextBox_98.Name = "_TextBox_98"
        Me._TextBox_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_98.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_98.TabIndex = 559
        Me._TextBox_99.AcceptsReturn = true
        Me._TextBox_99.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_99.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_99.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_99, CType(99, Short))
        Me._TextBox_99.Location = New System.Drawing.Point(150, 5)
        Me._TextBox_99.MaxLength = 0
        Me._TextBox_99.Name = "_TextBox_99"
        Me._TextBox_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_99.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_99.TabIndex = 560
        Me._TextBox_99.Visible = false
        Me._TextBox_100.AcceptsReturn = true
        Me._TextBox_100.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_100, CType(100, Short))
        Me._TextBox_100.Location = New System.Drawing.Point(112, 5)
        Me._TextBox_100.MaxLength = 0
        Me._TextBox_100.Name = "_TextBox_100"
        Me._TextBox_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_100.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_100.TabIndex = 561
        Me._TextBox_100.Visible = false
        Me._TextBox_101.AcceptsReturn = true
        Me._TextBox_101.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_101.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_101, CType(101, Short))
        Me._TextBox_101.Location = New System.Drawing.Point(155, 11)
        Me._TextBox_101.MaxLength = 0
        Me._TextBox_101.Name = "_TextBox_101"
        Me._TextBox_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_101.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_101.TabIndex = 562
        Me._TextBox_101.Visible = false
        Me._TextBox_102.AcceptsReturn = true
        Me._TextBox_102.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_102.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_102, CType(102, Short))
        Me._TextBox_102.Location = New System.Drawing.Point(192, 11)
        Me._TextBox_102.MaxLength = 0
        Me._TextBox_102.Name = "_TextBox_102"
        Me._TextBox_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_102.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_102.TabIndex = 563
        Me._TextBox_102.Visible = false
        Me._ctlLabel_1.AutoSize = true
        Me._ctlLabel_1.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1, CType(1, Short))
        Me._ctlLabel_1.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_1.Name = "_ctlLabel_1"
        Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_1.TabIndex = 0
        Me._ctlLabel_2.AutoSize = true
        Me._ctlLabel_2.BackColor = System.Drawing.Color.White
        Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_2, CType(2, Short))
        Me._ctlLabel_2.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_2.Name = "_ctlLabel_2"
        Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_2.TabIndex = 1
        Me._ctlLabel_3.AutoSize = true
        Me._ctlLabel_3.BackColor = System.Drawing.Color.White
        Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_3, CType(3, Short))
        Me._ctlLabel_3.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_3.Name = "_ctlLabel_3"
        Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_3.TabIndex = 2
        Me._ctlLabel_4.AutoSize = true
        Me._ctlLabel_4.BackColor = System.Drawing.Color.White
        Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_4, CType(4, Short))
        Me._ctlLabel_4.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_4.Name = "_ctlLabel_4"
        Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_4.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_4.TabIndex = 3
        Me._ctlLabel_5.AutoSize = true
        Me._ctlLabel_5.BackColor = System.Drawing.Color.White
        Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_5, CType(5, Short))
        Me._ctlLabel_5.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_5.Name = "_ctlLabel_5"
        Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_5.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_5.TabIndex = 4
        Me._ctlLabel_6.AutoSize = true
        Me._ctlLabel_6.BackColor = System.Drawing.Color.White
        Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_6, CType(6, Short))
        Me._ctlLabel_6.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_6.Name = "_ctlLabel_6"
        Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_6.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_6.TabIndex = 5
        Me._ctlLabel_7.AutoSize = true
        Me._ctlLabel_7.BackColor = System.Drawing.Color.White
        Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_7, CType(7, Short))
        Me._ctlLabel_7.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_7.Name = "_ctlLabel_7"
        Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_7.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_7.TabIndex = 6
        Me._ctlLabel_8.AutoSize = true
        Me._ctlLabel_8.BackColor = System.Drawing.Color.White
        Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_8, CType(8, Short))
        Me._ctlLabel_8.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_8.Name = "_ctlLabel_8"
        Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_8.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_8.TabIndex = 7
        Me._ctlLabel_9.AutoSize = true
        Me._ctlLabel_9.BackColor = System.Drawing.Color.White
        Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_9, CType(9, Short))
        Me._ctlLabel_9.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_9.Name = "_ctlLabel_9"
        Me._ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_9.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_9.TabIndex = 8
        Me._ctlLabel_10.AutoSize = true
        Me._ctlLabel_10.BackColor = System.Drawing.Color.White
        Me._ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_10.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_10, CType(10, Short))
        Me._ctlLabel_10.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_10.Name = "_ctlLabel_10"
        Me._ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_10.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_10.TabIndex = 9
        Me._ctlLabel_11.AutoSize = true
        Me._ctlLabel_11.BackColor = System.Drawing.Color.White
        Me._ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_11.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_11, CType(11, Short))
        Me._ctlLabel_11.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_11.Name = "_ctlLabel_11"
        Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_11.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_11.TabIndex = 10
        Me._ctlLabel_12.AutoSize = true
        Me._ctlLabel_12.BackColor = System.Drawing.Color.White
        Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_12, CType(12, Short))
        Me._ctlLabel_12.Location = New System.Drawing.Point(-21, 4)
        Me._ctlLabel_12.Name = "_ctlLabel_12"
        Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_12.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_12.TabIndex = 11
        Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
        Me._ctlLine_1.Location = New System.Drawing.Point(657, 14)
        Me._ctlLine_1.Name = "_ctlLine_1"
        Me._ctlLine_1.Size = New System.Drawing.Size(110, 1)
        Me._ctlLine_1.TabIndex = 566
        Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
        Me._ctlLine_2.Location = New System.Drawing.Point(4, 46)
        Me._ctlLine_2.Name = "_ctlLine_2"
        Me._ctlLine_2.Size = New System.Drawing.Size(1, 15)
        Me._ctlLine_2.TabIndex = 567
        Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_3, CType(3, Short))
        Me._ctlLine_3.Location = New System.Drawing.Point(767, 14)
        Me._ctlLine_3.Name = "_ctlLine_3"
        Me._ctlLine_3.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_3.TabIndex = 568
        Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_4, CType(4, Short))
        Me._ctlLine_4.Location = New System.Drawing.Point(4, 46)
        Me._ctlLine_4.Name = "_ctlLine_4"
        Me._ctlLine_4.Size = New System.Drawing.Size(763, 1)
        Me._ctlLine_4.TabIndex = 569
        Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_5, CType(5, Short))
        Me._ctlLine_5.Location = New System.Drawing.Point(657, 14)
        Me._ctlLine_5.Name = "_ctlLine_5"
        Me._ctlLine_5.Size = New System.Drawing.Size(110, 1)
        Me._ctlLine_5.TabIndex = 570
        Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_6, CType(6, Short))
        Me._ctlLine_6.Location = New System.Drawing.Point(657, 14)
        Me._ctlLine_6.Name = "_ctlLine_6"
        Me._ctlLine_6.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_6.TabIndex = 571
        Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_8, CType(8, Short))
        Me._ctlLine_8.Location = New System.Drawing.Point(657, 46)
        Me._ctlLine_8.Name = "_ctlLine_8"
        Me._ctlLine_8.Size = New System.Drawing.Size(110, 1)
        Me._ctlLine_8.TabIndex = 572
        Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_9, CType(9, Short))
        Me._ctlLine_9.Location = New System.Drawing.Point(20, 38)
        Me._ctlLine_9.Name = "_ctlLine_9"
        Me._ctlLine_9.Size = New System.Drawing.Size(73, 1)
        Me._ctlLine_9.TabIndex = 573
        Me._ctlLine_9.Visible = false
        Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_10, CType(10, Short))
        Me._ctlLine_10.Location = New System.Drawing.Point(4, 46)
        Me._ctlLine_10.Name = "_ctlLine_10"
        Me._ctlLine_10.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_10.TabIndex = 574
        Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_11, CType(11, Short))
        Me._ctlLine_11.Location = New System.Drawing.Point(4, 46)
        Me._ctlLine_11.Name = "_ctlLine_11"
        Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_11.TabIndex = 575
        Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_12, CType(12, Short))
        Me._ctlLine_12.Location = New System.Drawing.Point(4, 94)
        Me._ctlLine_12.Name = "_ctlLine_12"
        Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_12.TabIndex = 576
        Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_13, CType(13, Short))
        Me._ctlLine_13.Location = New System.Drawing.Point(4, 142)
        Me._ctlLine_13.Name = "_ctlLine_13"
        Me._ctlLine_13.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_13.TabIndex = 577
        Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_14, CType(14, Short))
        Me._ctlLine_14.Location = New System.Drawing.Point(306, 46)
        Me._ctlLine_14.Name = "_ctlLine_14"
        Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_14.TabIndex = 578
        Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_15, CType(15, Short))
        Me._ctlLine_15.Location = New System.Drawing.Point(306, 94)
        Me._ctlLine_15.Name = "_ctlLine_15"
        Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_15.TabIndex = 579
        Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_16, CType(16, Short))
        Me._ctlLine_16.Location = New System.Drawing.Point(306, 142)
        Me._ctlLine_16.Name = "_ctlLine_16"
        Me._ctlLine_16.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_16.TabIndex = 580
        Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_17, CType(17, Short))
        Me._ctlLine_17.Location = New System.Drawing.Point(4, 174)
        Me._ctlLine_17.Name = "_ctlLine_17"
        Me._ctlLine_17.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_17.TabIndex = 581
        Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_18, CType(18, Short))
        Me._ctlLine_18.Location = New System.Drawing.Point(66, 46)
        Me._ctlLine_18.Name = "_ctlLine_18"
        Me._ctlLine_18.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_18.TabIndex = 582
        Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_19, CType(19, Short))
        Me._ctlLine_19.Location = New System.Drawing.Point(306, 46)
        Me._ctlLine_19.Name = "_ctlLine_19"
        Me._ctlLine_19.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_19.TabIndex = 583
        Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_20, CType(20, Short))
        Me._ctlLine_20.Location = New System.Drawing.Point(306, 46)
        Me._ctlLine_20.Name = "_ctlLine_20"
        Me._ctlLine_20.Size = New System.Drawing.Size(461, 1)
        Me._ctlLine_20.TabIndex = 584
        Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_21, CType(21, Short))
        Me._ctlLine_21.Location = New System.Drawing.Point(306, 46)
        Me._ctlLine_21.Name = "_ctlLine_21"
        Me._ctlLine_21.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_21.TabIndex = 585
        Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_22, CType(22, Short))
        Me._ctlLine_22.Location = New System.Drawing.Point(306, 94)
        Me._ctlLine_22.Name = "_ctlLine_22"
        Me._ctlLine_22.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_22.TabIndex = 586
        Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_23, CType(23, Short))
        Me._ctlLine_23.Location = New System.Drawing.Point(306, 142)
        Me._ctlLine_23.Name = "_ctlLine_23"
        Me._ctlLine_23.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_23.TabIndex = 587
        Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_24, CType(24, Short))
        Me._ctlLine_24.Location = New System.Drawing.Point(767, 46)
        Me._ctlLine_24.Name = "_ctlLine_24"
        Me._ctlLine_24.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_24.TabIndex = 588
        Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
        Me._ctlLine_25.Location = New System.Drawing.Point(767, 94)
        Me._ctlLine_25.Name = "_ctlLine_25"
        Me._ctlLine_25.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_25.TabIndex = 589
        Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_26, CType(26, Short))
        Me._ctlLine_26.Location = New System.Drawing.Point(767, 142)
        Me._ctlLine_26.Name = "_ctlLine_26"
        Me._ctlLine_26.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_26.TabIndex = 590
        Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
        Me._ctlLine_27.Location = New System.Drawing.Point(306, 174)
        Me._ctlLine_27.Name = "_ctlLine_27"
        Me._ctlLine_27.Size = New System.Drawing.Size(461, 1)
        Me._ctlLine_27.TabIndex = 591
        Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
        Me._ctlLine_28.Location = New System.Drawing.Point(326, 46)
        Me._ctlLine_28.Name = "_ctlLine_28"
        Me._ctlLine_28.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_28.TabIndex = 592
        Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
        Me._ctlLine_29.Location = New System.Drawing.Point(422, 46)
        Me._ctlLine_29.Name = "_ctlLine_29"
        Me._ctlLine_29.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_29.TabIndex = 593

    End Sub

End Class
