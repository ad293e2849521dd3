Partial Class frmAccGLApp1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me._TextBox_52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_52, CType(52, Short))
        Me._TextBox_52.Location = New System.Drawing.Point(218, 518)
        Me._TextBox_52.MaxLength = 0
        Me._TextBox_52.Name = "_TextBox_52"
        Me._TextBox_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_52.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_52.TabIndex = 470
        '
        '_TextBox_53
        '
        Me._TextBox_53.AcceptsReturn = True
        Me._TextBox_53.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_53, CType(53, Short))
        Me._TextBox_53.Location = New System.Drawing.Point(286, 518)
        Me._TextBox_53.MaxLength = 0
        Me._TextBox_53.Name = "_TextBox_53"
        Me._TextBox_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_53.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_53.TabIndex = 471
        '
        '_TextBox_54
        '
        Me._TextBox_54.AcceptsReturn = True
        Me._TextBox_54.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_54, CType(54, Short))
        Me._TextBox_54.Location = New System.Drawing.Point(404, 519)
        Me._TextBox_54.MaxLength = 0
        Me._TextBox_54.Name = "_TextBox_54"
        Me._TextBox_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_54.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_54.TabIndex = 472
        '
        '_TextBox_55
        '
        Me._TextBox_55.AcceptsReturn = True
        Me._TextBox_55.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_55, CType(55, Short))
        Me._TextBox_55.Location = New System.Drawing.Point(475, 518)
        Me._TextBox_55.MaxLength = 0
        Me._TextBox_55.Name = "_TextBox_55"
        Me._TextBox_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_55.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_55.TabIndex = 473
        '
        '_TextBox_56
        '
        Me._TextBox_56.AcceptsReturn = True
        Me._TextBox_56.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_56, CType(56, Short))
        Me._TextBox_56.Location = New System.Drawing.Point(514, 518)
        Me._TextBox_56.MaxLength = 0
        Me._TextBox_56.Name = "_TextBox_56"
        Me._TextBox_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_56.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_56.TabIndex = 474
        '
        '_TextBox_57
        '
        Me._TextBox_57.AcceptsReturn = True
        Me._TextBox_57.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_57, CType(57, Short))
        Me._TextBox_57.Location = New System.Drawing.Point(571, 518)
        Me._TextBox_57.MaxLength = 0
        Me._TextBox_57.Name = "_TextBox_57"
        Me._TextBox_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_57.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_57.TabIndex = 475
        '
        '_TextBox_58
        '
        Me._TextBox_58.AcceptsReturn = True
        Me._TextBox_58.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_58, CType(58, Short))
        Me._TextBox_58.Location = New System.Drawing.Point(629, 518)
        Me._TextBox_58.MaxLength = 0
        Me._TextBox_58.Name = "_TextBox_58"
        Me._TextBox_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_58.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_58.TabIndex = 476
        '
        '_TextBox_59
        '
        Me._TextBox_59.AcceptsReturn = True
        Me._TextBox_59.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_59, CType(59, Short))
        Me._TextBox_59.Location = New System.Drawing.Point(706, 518)
        Me._TextBox_59.MaxLength = 0
        Me._TextBox_59.Name = "_TextBox_59"
        Me._TextBox_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_59.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_59.TabIndex = 477
        '
        '_TextBox_60
        '
        Me._TextBox_60.AcceptsReturn = True
        Me._TextBox_60.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_60, CType(60, Short))
        Me._TextBox_60.Location = New System.Drawing.Point(10, 551)
        Me._TextBox_60.MaxLength = 0
        Me._TextBox_60.Name = "_TextBox_60"
        Me._TextBox_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_60.Size = New System.Drawing.Size(19, 13)
        Me._TextBox_60.TabIndex = 478
        '
        '_TextBox_61
        '
        Me._TextBox_61.AcceptsReturn = True
        Me._TextBox_61.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_61, CType(61, Short))
        Me._TextBox_61.Location = New System.Drawing.Point(63, 551)
        Me._TextBox_61.MaxLength = 0
        Me._TextBox_61.Name = "_TextBox_61"
        Me._TextBox_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_61.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_61.TabIndex = 479
        '
        '_TextBox_62
        '
        Me._TextBox_62.AcceptsReturn = True
        Me._TextBox_62.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_62.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_62, CType(62, Short))
        Me._TextBox_62.Location = New System.Drawing.Point(218, 551)
        Me._TextBox_62.MaxLength = 0
        Me._TextBox_62.Name = "_TextBox_62"
        Me._TextBox_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_62.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_62.TabIndex = 480
        '
        '_TextBox_63
        '
        Me._TextBox_63.AcceptsReturn = True
        Me._TextBox_63.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_63, CType(63, Short))
        Me._TextBox_63.Location = New System.Drawing.Point(286, 551)
        Me._TextBox_63.MaxLength = 0
        Me._TextBox_63.Name = "_TextBox_63"
        Me._TextBox_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_63.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_63.TabIndex = 481
        '
        '_TextBox_64
        '
        Me._TextBox_64.AcceptsReturn = True
        Me._TextBox_64.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_64, CType(64, Short))
        Me._TextBox_64.Location = New System.Drawing.Point(404, 551)
        Me._TextBox_64.MaxLength = 0
        Me._TextBox_64.Name = "_TextBox_64"
        Me._TextBox_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_64.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_64.TabIndex = 482
        '
        '_TextBox_65
        '
        Me._TextBox_65.AcceptsReturn = True
        Me._TextBox_65.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_65, CType(65, Short))
        Me._TextBox_65.Location = New System.Drawing.Point(475, 551)
        Me._TextBox_65.MaxLength = 0
        Me._TextBox_65.Name = "_TextBox_65"
        Me._TextBox_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_65.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_65.TabIndex = 483
        '
        '_TextBox_66
        '
        Me._TextBox_66.AcceptsReturn = True
        Me._TextBox_66.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_66, CType(66, Short))
        Me._TextBox_66.Location = New System.Drawing.Point(514, 551)
        Me._TextBox_66.MaxLength = 0
        Me._TextBox_66.Name = "_TextBox_66"
        Me._TextBox_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_66.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_66.TabIndex = 484
        '
        '_TextBox_67
        '
        Me._TextBox_67.AcceptsReturn = True
        Me._TextBox_67.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_67.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_67, CType(67, Short))
        Me._TextBox_67.Location = New System.Drawing.Point(571, 551)
        Me._TextBox_67.MaxLength = 0
        Me._TextBox_67.Name = "_TextBox_67"
        Me._TextBox_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_67.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_67.TabIndex = 485
        '
        '_TextBox_68
        '
        Me._TextBox_68.AcceptsReturn = True
        Me._TextBox_68.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_68.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_68, CType(68, Short))
        Me._TextBox_68.Location = New System.Drawing.Point(629, 551)
        Me._TextBox_68.MaxLength = 0
        Me._TextBox_68.Name = "_TextBox_68"
        Me._TextBox_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_68.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_68.TabIndex = 486
        '
        '_TextBox_69
        '
        Me._TextBox_69.AcceptsReturn = True
        Me._TextBox_69.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_69.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_69, CType(69, Short))
        Me._TextBox_69.Location = New System.Drawing.Point(706, 551)
        Me._TextBox_69.MaxLength = 0
        Me._TextBox_69.Name = "_TextBox_69"
        Me._TextBox_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_69.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_69.TabIndex = 487
        '
        '_TextBox_70
        '
        Me._TextBox_70.AcceptsReturn = True
        Me._TextBox_70.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_70.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_70, CType(70, Short))
        Me._TextBox_70.Location = New System.Drawing.Point(10, 582)
        Me._TextBox_70.MaxLength = 0
        Me._TextBox_70.Name = "_TextBox_70"
        Me._TextBox_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_70.Size = New System.Drawing.Size(19, 13)
        Me._TextBox_70.TabIndex = 488
        '
        '_TextBox_71
        '
        Me._TextBox_71.AcceptsReturn = True
        Me._TextBox_71.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_71.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_71, CType(71, Short))
        Me._TextBox_71.Location = New System.Drawing.Point(63, 582)
        Me._TextBox_71.MaxLength = 0
        Me._TextBox_71.Name = "_TextBox_71"
        Me._TextBox_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_71.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_71.TabIndex = 489
        '
        '_TextBox_72
        '
        Me._TextBox_72.AcceptsReturn = True
        Me._TextBox_72.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_72.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_72, CType(72, Short))
        Me._TextBox_72.Location = New System.Drawing.Point(218, 582)
        Me._TextBox_72.MaxLength = 0
        Me._TextBox_72.Name = "_TextBox_72"
        Me._TextBox_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_72.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_72.TabIndex = 490
        '
        '_TextBox_73
        '
        Me._TextBox_73.AcceptsReturn = True
        Me._TextBox_73.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_73.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_73, CType(73, Short))
        Me._TextBox_73.Location = New System.Drawing.Point(286, 582)
        Me._TextBox_73.MaxLength = 0
        Me._TextBox_73.Name = "_TextBox_73"
        Me._TextBox_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_73.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_73.TabIndex = 491
        '
        '_TextBox_74
        '
        Me._TextBox_74.AcceptsReturn = True
        Me._TextBox_74.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_74.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_74, CType(74, Short))
        Me._TextBox_74.Location = New System.Drawing.Point(404, 583)
        Me._TextBox_74.MaxLength = 0
        Me._TextBox_74.Name = "_TextBox_74"
        Me._TextBox_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_74.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_74.TabIndex = 492
        '
        '_TextBox_75
        '
        Me._TextBox_75.AcceptsReturn = True
        Me._TextBox_75.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_75.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_75, CType(75, Short))
        Me._TextBox_75.Location = New System.Drawing.Point(475, 582)
        Me._TextBox_75.MaxLength = 0
        Me._TextBox_75.Name = "_TextBox_75"
        Me._TextBox_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_75.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_75.TabIndex = 493
        '
        '_TextBox_76
        '
        Me._TextBox_76.AcceptsReturn = True
        Me._TextBox_76.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_76.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_76, CType(76, Short))
        Me._TextBox_76.Location = New System.Drawing.Point(514, 582)
        Me._TextBox_76.MaxLength = 0
        Me._TextBox_76.Name = "_TextBox_76"
        Me._TextBox_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_76.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_76.TabIndex = 494
        '
        '_TextBox_77
        '
        Me._TextBox_77.AcceptsReturn = True
        Me._TextBox_77.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_77.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_77, CType(77, Short))
        Me._TextBox_77.Location = New System.Drawing.Point(571, 582)
        Me._TextBox_77.MaxLength = 0
        Me._TextBox_77.Name = "_TextBox_77"
        Me._TextBox_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_77.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_77.TabIndex = 495
        '
        '_TextBox_78
        '
        Me._TextBox_78.AcceptsReturn = True
        Me._TextBox_78.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_78.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_78, CType(78, Short))
        Me._TextBox_78.Location = New System.Drawing.Point(629, 582)
        Me._TextBox_78.MaxLength = 0
        Me._TextBox_78.Name = "_TextBox_78"
        Me._TextBox_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_78.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_78.TabIndex = 496
        '
        '_TextBox_79
        '
        Me._TextBox_79.AcceptsReturn = True
        Me._TextBox_79.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_79.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_79, CType(79, Short))
        Me._TextBox_79.Location = New System.Drawing.Point(706, 582)
        Me._TextBox_79.MaxLength = 0
        Me._TextBox_79.Name = "_TextBox_79"
        Me._TextBox_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_79.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_79.TabIndex = 497
        '
        '_TextBox_80
        '
        Me._TextBox_80.AcceptsReturn = True
        Me._TextBox_80.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_80.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_80, CType(80, Short))
        Me._TextBox_80.Location = New System.Drawing.Point(10, 614)
        Me._TextBox_80.MaxLength = 0
        Me._TextBox_80.Name = "_TextBox_80"
        Me._TextBox_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_80.Size = New System.Drawing.Size(19, 13)
        Me._TextBox_80.TabIndex = 498
        '
        '_TextBox_81
        '
        Me._TextBox_81.AcceptsReturn = True
        Me._TextBox_81.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_81.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_81, CType(81, Short))
        Me._TextBox_81.Location = New System.Drawing.Point(63, 614)
        Me._TextBox_81.MaxLength = 0
        Me._TextBox_81.Name = "_TextBox_81"
        Me._TextBox_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_81.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_81.TabIndex = 499
        '
        '_TextBox_82
        '
        Me._TextBox_82.AcceptsReturn = True
        Me._TextBox_82.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_82, CType(82, Short))
        Me._TextBox_82.Location = New System.Drawing.Point(218, 614)
        Me._TextBox_82.MaxLength = 0
        Me._TextBox_82.Name = "_TextBox_82"
        Me._TextBox_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_82.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_82.TabIndex = 500
        '
        '_TextBox_83
        '
        Me._TextBox_83.AcceptsReturn = True
        Me._TextBox_83.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_83.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_83, CType(83, Short))
        Me._TextBox_83.Location = New System.Drawing.Point(286, 614)
        Me._TextBox_83.MaxLength = 0
        Me._TextBox_83.Name = "_TextBox_83"
        Me._TextBox_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_83.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_83.TabIndex = 501
        '
        '_TextBox_84
        '
        Me._TextBox_84.AcceptsReturn = True
        Me._TextBox_84.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_84.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_84, CType(84, Short))
        Me._TextBox_84.Location = New System.Drawing.Point(404, 615)
        Me._TextBox_84.MaxLength = 0
        Me._TextBox_84.Name = "_TextBox_84"
        Me._TextBox_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_84.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_84.TabIndex = 502
        '
        '_TextBox_85
        '
        Me._TextBox_85.AcceptsReturn = True
        Me._TextBox_85.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_85.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_85, CType(85, Short))
        Me._TextBox_85.Location = New System.Drawing.Point(475, 614)
        Me._TextBox_85.MaxLength = 0
        Me._TextBox_85.Name = "_TextBox_85"
        Me._TextBox_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_85.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_85.TabIndex = 503
        '
        '_TextBox_86
        '
        Me._TextBox_86.AcceptsReturn = True
        Me._TextBox_86.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_86.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_86, CType(86, Short))
        Me._TextBox_86.Location = New System.Drawing.Point(514, 614)
        Me._TextBox_86.MaxLength = 0
        Me._TextBox_86.Name = "_TextBox_86"
        Me._TextBox_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_86.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_86.TabIndex = 504
        '
        '_TextBox_87
        '
        Me._TextBox_87.AcceptsReturn = True
        Me._TextBox_87.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_87.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_87, CType(87, Short))
        Me._TextBox_87.Location = New System.Drawing.Point(571, 614)
        Me._TextBox_87.MaxLength = 0
        Me._TextBox_87.Name = "_TextBox_87"
        Me._TextBox_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_87.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_87.TabIndex = 505
        '
        '_TextBox_88
        '
        Me._TextBox_88.AcceptsReturn = True
        Me._TextBox_88.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_88.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_88, CType(88, Short))
        Me._TextBox_88.Location = New System.Drawing.Point(629, 614)
        Me._TextBox_88.MaxLength = 0
        Me._TextBox_88.Name = "_TextBox_88"
        Me._TextBox_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_88.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_88.TabIndex = 506
        '
        '_TextBox_89
        '
        Me._TextBox_89.AcceptsReturn = True
        Me._TextBox_89.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_89.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_89, CType(89, Short))
        Me._TextBox_89.Location = New System.Drawing.Point(706, 614)
        Me._TextBox_89.MaxLength = 0
        Me._TextBox_89.Name = "_TextBox_89"
        Me._TextBox_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_89.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_89.TabIndex = 507
        '
        '_TextBox_90
        '
        Me._TextBox_90.AcceptsReturn = True
        Me._TextBox_90.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_90.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_90.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_90, CType(90, Short))
        Me._TextBox_90.Location = New System.Drawing.Point(10, 647)
        Me._TextBox_90.MaxLength = 0
        Me._TextBox_90.Name = "_TextBox_90"
        Me._TextBox_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_90.Size = New System.Drawing.Size(19, 13)
        Me._TextBox_90.TabIndex = 508
        '
        '_TextBox_91
        '
        Me._TextBox_91.AcceptsReturn = True
        Me._TextBox_91.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_91.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_91, CType(91, Short))
        Me._TextBox_91.Location = New System.Drawing.Point(63, 647)
        Me._TextBox_91.MaxLength = 0
        Me._TextBox_91.Name = "_TextBox_91"
        Me._TextBox_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_91.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_91.TabIndex = 509
        '
        '_TextBox_92
        '
        Me._TextBox_92.AcceptsReturn = True
        Me._TextBox_92.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_92.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_92, CType(92, Short))
        Me._TextBox_92.Location = New System.Drawing.Point(218, 647)
        Me._TextBox_92.MaxLength = 0
        Me._TextBox_92.Name = "_TextBox_92"
        Me._TextBox_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_92.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_92.TabIndex = 510
        '
        '_TextBox_93
        '
        Me._TextBox_93.AcceptsReturn = True
        Me._TextBox_93.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_93.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_93, CType(93, Short))
        Me._TextBox_93.Location = New System.Drawing.Point(286, 647)
        Me._TextBox_93.MaxLength = 0
        Me._TextBox_93.Name = "_TextBox_93"
        Me._TextBox_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_93.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_93.TabIndex = 511
        '
        '_TextBox_94
        '
        Me._TextBox_94.AcceptsReturn = True
        Me._TextBox_94.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_94.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_94.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_94, CType(94, Short))
        Me._TextBox_94.Location = New System.Drawing.Point(404, 647)
        Me._TextBox_94.MaxLength = 0
        Me._TextBox_94.Name = "_TextBox_94"
        Me._TextBox_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_94.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_94.TabIndex = 512
        '
        '_TextBox_95
        '
        Me._TextBox_95.AcceptsReturn = True
        Me._TextBox_95.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_95.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_95, CType(95, Short))
        Me._TextBox_95.Location = New System.Drawing.Point(475, 647)
        Me._TextBox_95.MaxLength = 0
        Me._TextBox_95.Name = "_TextBox_95"
        Me._TextBox_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_95.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_95.TabIndex = 513
        '
        '_TextBox_96
        '
        Me._TextBox_96.AcceptsReturn = True
        Me._TextBox_96.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_96.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_96, CType(96, Short))
        Me._TextBox_96.Location = New System.Drawing.Point(514, 647)
        Me._TextBox_96.MaxLength = 0
        Me._TextBox_96.Name = "_TextBox_96"
        Me._TextBox_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_96.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_96.TabIndex = 514
        '
        '_TextBox_97
        '
        Me._TextBox_97.AcceptsReturn = True
        Me._TextBox_97.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_97.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_97.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_97.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_97, CType(97, Short))
        Me._TextBox_97.Location = New System.Drawing.Point(571, 647)
        Me._TextBox_97.MaxLength = 0
        Me._TextBox_97.Name = "_TextBox_97"
        Me._TextBox_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_97.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_97.TabIndex = 515
        '
        '_TextBox_98
        '
        Me._TextBox_98.AcceptsReturn = True
        Me._TextBox_98.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_98.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_98.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_98, CType(98, Short))
        Me._TextBox_98.Location = New System.Drawing.Point(629, 647)
        Me._TextBox_98.MaxLength = 0
        Me._TextBox_98.Name = "_TextBox_98"
        Me._TextBox_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_98.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_98.TabIndex = 516
        '
        '_TextBox_99
        '
        Me._TextBox_99.AcceptsReturn = True
        Me._TextBox_99.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_99.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_99.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_99.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_99, CType(99, Short))
        Me._TextBox_99.Location = New System.Drawing.Point(706, 647)
        Me._TextBox_99.MaxLength = 0
        Me._TextBox_99.Name = "_TextBox_99"
        Me._TextBox_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_99.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_99.TabIndex = 517
        '
        '_TextBox_100
        '
        Me._TextBox_100.AcceptsReturn = True
        Me._TextBox_100.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_100, CType(100, Short))
        Me._TextBox_100.Location = New System.Drawing.Point(10, 678)
        Me._TextBox_100.MaxLength = 0
        Me._TextBox_100.Name = "_TextBox_100"
        Me._TextBox_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_100.Size = New System.Drawing.Size(19, 13)
        Me._TextBox_100.TabIndex = 518
        '
        '_TextBox_101
        '
        Me._TextBox_101.AcceptsReturn = True
        Me._TextBox_101.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_101.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_101.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_101, CType(101, Short))
        Me._TextBox_101.Location = New System.Drawing.Point(63, 678)
        Me._TextBox_101.MaxLength = 0
        Me._TextBox_101.Name = "_TextBox_101"
        Me._TextBox_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_101.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_101.TabIndex = 519
        '
        '_TextBox_102
        '
        Me._TextBox_102.AcceptsReturn = True
        Me._TextBox_102.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_102.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_102.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_102, CType(102, Short))
        Me._TextBox_102.Location = New System.Drawing.Point(218, 678)
        Me._TextBox_102.MaxLength = 0
        Me._TextBox_102.Name = "_TextBox_102"
        Me._TextBox_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_102.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_102.TabIndex = 520
        '
        '_TextBox_103
        '
        Me._TextBox_103.AcceptsReturn = True
        Me._TextBox_103.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_103.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_103.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_103, CType(103, Short))
        Me._TextBox_103.Location = New System.Drawing.Point(286, 678)
        Me._TextBox_103.MaxLength = 0
        Me._TextBox_103.Name = "_TextBox_103"
        Me._TextBox_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_103.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_103.TabIndex = 521
        '
        '_TextBox_104
        '
        Me._TextBox_104.AcceptsReturn = True
        Me._TextBox_104.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_104.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_104.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_104, CType(104, Short))
        Me._TextBox_104.Location = New System.Drawing.Point(404, 679)
        Me._TextBox_104.MaxLength = 0
        Me._TextBox_104.Name = "_TextBox_104"
        Me._TextBox_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_104.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_104.TabIndex = 522
        '
        '_TextBox_105
        '
        Me._TextBox_105.AcceptsReturn = True
        Me._TextBox_105.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_105.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_105.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_105, CType(105, Short))
        Me._TextBox_105.Location = New System.Drawing.Point(475, 678)
        Me._TextBox_105.MaxLength = 0
        Me._TextBox_105.Name = "_TextBox_105"
        Me._TextBox_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_105.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_105.TabIndex = 523
        '
        '_TextBox_106
        '
        Me._TextBox_106.AcceptsReturn = True
        Me._TextBox_106.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_106.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_106.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_106, CType(106, Short))
        Me._TextBox_106.Location = New System.Drawing.Point(514, 678)
        Me._TextBox_106.MaxLength = 0
        Me._TextBox_106.Name = "_TextBox_106"
        Me._TextBox_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_106.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_106.TabIndex = 524
        '
        '_TextBox_107
        '
        Me._TextBox_107.AcceptsReturn = True
        Me._TextBox_107.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_107.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_107.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_107, CType(107, Short))
        Me._TextBox_107.Location = New System.Drawing.Point(571, 678)
        Me._TextBox_107.MaxLength = 0
        Me._TextBox_107.Name = "_TextBox_107"
        Me._TextBox_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_107.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_107.TabIndex = 525
        '
        '_TextBox_108
        '
        Me._TextBox_108.AcceptsReturn = True
        Me._TextBox_108.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_108.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_108.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_108, CType(108, Short))
        Me._TextBox_108.Location = New System.Drawing.Point(629, 678)
        Me._TextBox_108.MaxLength = 0
        Me._TextBox_108.Name = "_TextBox_108"
        Me._TextBox_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_108.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_108.TabIndex = 526
        '
        '_TextBox_109
        '
        Me._TextBox_109.AcceptsReturn = True
        Me._TextBox_109.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_109.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_109.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_109, CType(109, Short))
        Me._TextBox_109.Location = New System.Drawing.Point(706, 678)
        Me._TextBox_109.MaxLength = 0
        Me._TextBox_109.Name = "_TextBox_109"
        Me._TextBox_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_109.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_109.TabIndex = 527
        '
        '_TextBox_110
        '
        Me._TextBox_110.AcceptsReturn = True
        Me._TextBox_110.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_110.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_110.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_110, CType(110, Short))
        Me._TextBox_110.Location = New System.Drawing.Point(10, 710)
        Me._TextBox_110.MaxLength = 0
        Me._TextBox_110.Name = "_TextBox_110"
        Me._TextBox_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_110.Size = New System.Drawing.Size(19, 13)
        Me._TextBox_110.TabIndex = 528
        '
        '_TextBox_111
        '
        Me._TextBox_111.AcceptsReturn = True
        Me._TextBox_111.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_111.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_111.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_111, CType(111, Short))
        Me._TextBox_111.Location = New System.Drawing.Point(63, 710)
        Me._TextBox_111.MaxLength = 0
        Me._TextBox_111.Name = "_TextBox_111"
        Me._TextBox_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_111.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_111.TabIndex = 529
        '
        '_TextBox_112
        '
        Me._TextBox_112.AcceptsReturn = True
        Me._TextBox_112.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_112.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_112.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_112, CType(112, Short))
        Me._TextBox_112.Location = New System.Drawing.Point(218, 710)
        Me._TextBox_112.MaxLength = 0
        Me._TextBox_112.Name = "_TextBox_112"
        Me._TextBox_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_112.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_112.TabIndex = 530
        '
        '_TextBox_113
        '
        Me._TextBox_113.AcceptsReturn = True
        Me._TextBox_113.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_113.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_113.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_113.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_113, CType(113, Short))
        Me._TextBox_113.Location = New System.Drawing.Point(286, 710)
        Me._TextBox_113.MaxLength = 0
        Me._TextBox_113.Name = "_TextBox_113"
        Me._TextBox_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_113.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_113.TabIndex = 531
        '
        '_TextBox_114
        '
        Me._TextBox_114.AcceptsReturn = True
        Me._TextBox_114.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_114.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_114.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_114.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_114, CType(114, Short))
        Me._TextBox_114.Location = New System.Drawing.Point(404, 711)
        Me._TextBox_114.MaxLength = 0
        Me._TextBox_114.Name = "_TextBox_114"
        Me._TextBox_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_114.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_114.TabIndex = 532
        '
        '_TextBox_115
        '
        Me._TextBox_115.AcceptsReturn = True
        Me._TextBox_115.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_115.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_115.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_115.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_115, CType(115, Short))
        Me._TextBox_115.Location = New System.Drawing.Point(475, 710)
        Me._TextBox_115.MaxLength = 0
        Me._TextBox_115.Name = "_TextBox_115"
        Me._TextBox_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_115.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_115.TabIndex = 533
        '
        '_TextBox_116
        '
        Me._TextBox_116.AcceptsReturn = True
        Me._TextBox_116.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_116.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_116.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_116, CType(116, Short))
        Me._TextBox_116.Location = New System.Drawing.Point(514, 710)
        Me._TextBox_116.MaxLength = 0
        Me._TextBox_116.Name = "_TextBox_116"
        Me._TextBox_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_116.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_116.TabIndex = 534
        '
        '_TextBox_117
        '
        Me._TextBox_117.AcceptsReturn = True
        Me._TextBox_117.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_117.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_117.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_117.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_117, CType(117, Short))
        Me._TextBox_117.Location = New System.Drawing.Point(571, 710)
        Me._TextBox_117.MaxLength = 0
        Me._TextBox_117.Name = "_TextBox_117"
        Me._TextBox_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_117.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_117.TabIndex = 535
        '
        '_TextBox_118
        '
        Me._TextBox_118.AcceptsReturn = True
        Me._TextBox_118.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_118.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_118.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_118.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_118, CType(118, Short))
        Me._TextBox_118.Location = New System.Drawing.Point(629, 710)
        Me._TextBox_118.MaxLength = 0
        Me._TextBox_118.Name = "_TextBox_118"
        Me._TextBox_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_118.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_118.TabIndex = 536
        '
        '_TextBox_119
        '
        Me._TextBox_119.AcceptsReturn = True
        Me._TextBox_119.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_119.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_119.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_119.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_119, CType(119, Short))
        Me._TextBox_119.Location = New System.Drawing.Point(706, 710)
        Me._TextBox_119.MaxLength = 0
        Me._TextBox_119.Name = "_TextBox_119"
        Me._TextBox_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_119.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_119.TabIndex = 537
        '
        '_TextBox_120
        '
        Me._TextBox_120.AcceptsReturn = True
    End Sub
#End Region
End Class
