Partial Class frmAddInterest
	Inherits InsurancePro.frmLegacyACORDForm

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart3()
        Me._TextBox_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_42, CType(42, Short))
        Me._TextBox_42.Location = New System.Drawing.Point(110, 426)
        Me._TextBox_42.MaxLength = 0
        Me._TextBox_42.Name = "_TextBox_42"
        Me._TextBox_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_42.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_42.TabIndex = 62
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
        Me._TextBox_43.Location = New System.Drawing.Point(303, 426)
        Me._TextBox_43.MaxLength = 0
        Me._TextBox_43.Name = "_TextBox_43"
        Me._TextBox_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_43.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_43.TabIndex = 69
        '
        '_Check_15
        '
        Me._Check_15.BackColor = System.Drawing.Color.White
        Me._Check_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_15, CType(15, Short))
        Me._Check_15.Location = New System.Drawing.Point(450, 426)
        Me._Check_15.Name = "_Check_15"
        Me._Check_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_15.Size = New System.Drawing.Size(13, 13)
        Me._Check_15.TabIndex = 70
        Me._Check_15.UseVisualStyleBackColor = False
        '
        '_Check_16
        '
        Me._Check_16.BackColor = System.Drawing.Color.White
        Me._Check_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_16, CType(16, Short))
        Me._Check_16.Location = New System.Drawing.Point(6, 441)
        Me._Check_16.Name = "_Check_16"
        Me._Check_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_16.Size = New System.Drawing.Size(13, 13)
        Me._Check_16.TabIndex = 63
        Me._Check_16.UseVisualStyleBackColor = False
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
        Me._TextBox_44.Location = New System.Drawing.Point(145, 441)
        Me._TextBox_44.MaxLength = 0
        Me._TextBox_44.Name = "_TextBox_44"
        Me._TextBox_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_44.Size = New System.Drawing.Size(423, 13)
        Me._TextBox_44.TabIndex = 71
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
        Me._TextBox_45.Location = New System.Drawing.Point(625, 441)
        Me._TextBox_45.MaxLength = 0
        Me._TextBox_45.Name = "_TextBox_45"
        Me._TextBox_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_45.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_45.TabIndex = 75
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
        Me._TextBox_46.Location = New System.Drawing.Point(721, 441)
        Me._TextBox_46.MaxLength = 0
        Me._TextBox_46.Name = "_TextBox_46"
        Me._TextBox_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_46.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_46.TabIndex = 511
        '
        '_Check_17
        '
        Me._Check_17.BackColor = System.Drawing.Color.White
        Me._Check_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_17, CType(17, Short))
        Me._Check_17.Location = New System.Drawing.Point(6, 458)
        Me._Check_17.Name = "_Check_17"
        Me._Check_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_17.Size = New System.Drawing.Size(13, 13)
        Me._Check_17.TabIndex = 64
        Me._Check_17.UseVisualStyleBackColor = False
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
        Me._TextBox_47.Location = New System.Drawing.Point(620, 457)
        Me._TextBox_47.MaxLength = 0
        Me._TextBox_47.Name = "_TextBox_47"
        Me._TextBox_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_47.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_47.TabIndex = 77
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
        Me._TextBox_48.Location = New System.Drawing.Point(702, 457)
        Me._TextBox_48.MaxLength = 0
        Me._TextBox_48.Name = "_TextBox_48"
        Me._TextBox_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_48.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_48.TabIndex = 78
        '
        '_Check_18
        '
        Me._Check_18.BackColor = System.Drawing.Color.White
        Me._Check_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_18, CType(18, Short))
        Me._Check_18.Location = New System.Drawing.Point(6, 474)
        Me._Check_18.Name = "_Check_18"
        Me._Check_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_18.Size = New System.Drawing.Size(13, 13)
        Me._Check_18.TabIndex = 65
        Me._Check_18.UseVisualStyleBackColor = False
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
        Me._TextBox_49.Location = New System.Drawing.Point(687, 474)
        Me._TextBox_49.MaxLength = 0
        Me._TextBox_49.Name = "_TextBox_49"
        Me._TextBox_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_49.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_49.TabIndex = 79
        '
        '_Check_19
        '
        Me._Check_19.BackColor = System.Drawing.Color.White
        Me._Check_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_19, CType(19, Short))
        Me._Check_19.Location = New System.Drawing.Point(6, 489)
        Me._Check_19.Name = "_Check_19"
        Me._Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_19.Size = New System.Drawing.Size(13, 13)
        Me._Check_19.TabIndex = 66
        Me._Check_19.UseVisualStyleBackColor = False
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
        Me._TextBox_50.Location = New System.Drawing.Point(611, 489)
        Me._TextBox_50.MaxLength = 0
        Me._TextBox_50.Name = "_TextBox_50"
        Me._TextBox_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_50.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_50.TabIndex = 80
        '
        '_Check_20
        '
        Me._Check_20.BackColor = System.Drawing.Color.White
        Me._Check_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_20, CType(20, Short))
        Me._Check_20.Location = New System.Drawing.Point(6, 506)
        Me._Check_20.Name = "_Check_20"
        Me._Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_20.Size = New System.Drawing.Size(13, 13)
        Me._Check_20.TabIndex = 67
        Me._Check_20.UseVisualStyleBackColor = False
        '
        '_TextBox_51
        '
        Me._TextBox_51.AcceptsReturn = True
        Me._TextBox_51.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_51, CType(51, Short))
        Me._TextBox_51.Location = New System.Drawing.Point(582, 505)
        Me._TextBox_51.MaxLength = 0
        Me._TextBox_51.Name = "_TextBox_51"
        Me._TextBox_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_51.Size = New System.Drawing.Size(183, 13)
        Me._TextBox_51.TabIndex = 81
        '
        '_Check_21
        '
        Me._Check_21.BackColor = System.Drawing.Color.White
        Me._Check_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_21, CType(21, Short))
        Me._Check_21.Location = New System.Drawing.Point(6, 522)
        Me._Check_21.Name = "_Check_21"
        Me._Check_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_21.Size = New System.Drawing.Size(13, 13)
        Me._Check_21.TabIndex = 68
        Me._Check_21.UseVisualStyleBackColor = False
        '
        '_TextBox_52
        '
        Me._TextBox_52.AcceptsReturn = True
        Me._TextBox_52.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_52, CType(52, Short))
        Me._TextBox_52.Location = New System.Drawing.Point(222, 522)
        Me._TextBox_52.MaxLength = 0
        Me._TextBox_52.Name = "_TextBox_52"
        Me._TextBox_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_52.Size = New System.Drawing.Size(538, 13)
        Me._TextBox_52.TabIndex = 82
        '
        '_TextBox_53
        '
        Me._TextBox_53.AcceptsReturn = True
        Me._TextBox_53.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_53, CType(53, Short))
        Me._TextBox_53.Location = New System.Drawing.Point(110, 537)
        Me._TextBox_53.MaxLength = 0
        Me._TextBox_53.Name = "_TextBox_53"
        Me._TextBox_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_53.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_53.TabIndex = 83
        '
        '_TextBox_54
        '
        Me._TextBox_54.AcceptsReturn = True
        Me._TextBox_54.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_54, CType(54, Short))
        Me._TextBox_54.Location = New System.Drawing.Point(303, 537)
        Me._TextBox_54.MaxLength = 0
        Me._TextBox_54.Name = "_TextBox_54"
        Me._TextBox_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_54.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_54.TabIndex = 90
        '
        '_Check_22
        '
        Me._Check_22.BackColor = System.Drawing.Color.White
        Me._Check_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_22, CType(22, Short))
        Me._Check_22.Location = New System.Drawing.Point(450, 537)
        Me._Check_22.Name = "_Check_22"
        Me._Check_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_22.Size = New System.Drawing.Size(13, 13)
        Me._Check_22.TabIndex = 91
        Me._Check_22.UseVisualStyleBackColor = False
        '
        '_Check_23
        '
        Me._Check_23.BackColor = System.Drawing.Color.White
        Me._Check_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_23, CType(23, Short))
        Me._Check_23.Location = New System.Drawing.Point(6, 554)
        Me._Check_23.Name = "_Check_23"
        Me._Check_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_23.Size = New System.Drawing.Size(13, 13)
        Me._Check_23.TabIndex = 84
        Me._Check_23.UseVisualStyleBackColor = False
        '
        '_TextBox_55
        '
        Me._TextBox_55.AcceptsReturn = True
        Me._TextBox_55.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_55, CType(55, Short))
        Me._TextBox_55.Location = New System.Drawing.Point(145, 553)
        Me._TextBox_55.MaxLength = 0
        Me._TextBox_55.Name = "_TextBox_55"
        Me._TextBox_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_55.Size = New System.Drawing.Size(423, 13)
        Me._TextBox_55.TabIndex = 92
        '
        '_TextBox_56
        '
        Me._TextBox_56.AcceptsReturn = True
        Me._TextBox_56.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_56, CType(56, Short))
        Me._TextBox_56.Location = New System.Drawing.Point(625, 553)
        Me._TextBox_56.MaxLength = 0
        Me._TextBox_56.Name = "_TextBox_56"
        Me._TextBox_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_56.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_56.TabIndex = 96
        '
        '_TextBox_57
        '
        Me._TextBox_57.AcceptsReturn = True
        Me._TextBox_57.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_57, CType(57, Short))
        Me._TextBox_57.Location = New System.Drawing.Point(721, 553)
        Me._TextBox_57.MaxLength = 0
        Me._TextBox_57.Name = "_TextBox_57"
        Me._TextBox_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_57.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_57.TabIndex = 97
        '
        '_Check_24
        '
        Me._Check_24.BackColor = System.Drawing.Color.White
        Me._Check_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_24, CType(24, Short))
        Me._Check_24.Location = New System.Drawing.Point(6, 570)
        Me._Check_24.Name = "_Check_24"
        Me._Check_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_24.Size = New System.Drawing.Size(13, 13)
        Me._Check_24.TabIndex = 85
        Me._Check_24.UseVisualStyleBackColor = False
        '
        '_TextBox_58
        '
        Me._TextBox_58.AcceptsReturn = True
        Me._TextBox_58.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_58, CType(58, Short))
        Me._TextBox_58.Location = New System.Drawing.Point(620, 570)
        Me._TextBox_58.MaxLength = 0
        Me._TextBox_58.Name = "_TextBox_58"
        Me._TextBox_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_58.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_58.TabIndex = 98
        '
        '_TextBox_59
        '
        Me._TextBox_59.AcceptsReturn = True
        Me._TextBox_59.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_59, CType(59, Short))
        Me._TextBox_59.Location = New System.Drawing.Point(702, 570)
        Me._TextBox_59.MaxLength = 0
        Me._TextBox_59.Name = "_TextBox_59"
        Me._TextBox_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_59.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_59.TabIndex = 99
        '
        '_Check_25
        '
        Me._Check_25.BackColor = System.Drawing.Color.White
        Me._Check_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_25, CType(25, Short))
        Me._Check_25.Location = New System.Drawing.Point(6, 585)
        Me._Check_25.Name = "_Check_25"
        Me._Check_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_25.Size = New System.Drawing.Size(13, 13)
        Me._Check_25.TabIndex = 86
        Me._Check_25.UseVisualStyleBackColor = False
        '
        '_TextBox_60
        '
        Me._TextBox_60.AcceptsReturn = True
        Me._TextBox_60.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_60, CType(60, Short))
        Me._TextBox_60.Location = New System.Drawing.Point(687, 585)
        Me._TextBox_60.MaxLength = 0
        Me._TextBox_60.Name = "_TextBox_60"
        Me._TextBox_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_60.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_60.TabIndex = 100
        '
        '_Check_26
        '
        Me._Check_26.BackColor = System.Drawing.Color.White
        Me._Check_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_26, CType(26, Short))
        Me._Check_26.Location = New System.Drawing.Point(6, 602)
        Me._Check_26.Name = "_Check_26"
        Me._Check_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_26.Size = New System.Drawing.Size(13, 13)
        Me._Check_26.TabIndex = 87
        Me._Check_26.UseVisualStyleBackColor = False
        '
        '_TextBox_61
        '
        Me._TextBox_61.AcceptsReturn = True
        Me._TextBox_61.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_61, CType(61, Short))
        Me._TextBox_61.Location = New System.Drawing.Point(611, 601)
        Me._TextBox_61.MaxLength = 0
        Me._TextBox_61.Name = "_TextBox_61"
        Me._TextBox_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_61.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_61.TabIndex = 101
        '
        '_Check_27
        '
        Me._Check_27.BackColor = System.Drawing.Color.White
        Me._Check_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_27, CType(27, Short))
        Me._Check_27.Location = New System.Drawing.Point(6, 618)
        Me._Check_27.Name = "_Check_27"
        Me._Check_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_27.Size = New System.Drawing.Size(13, 13)
        Me._Check_27.TabIndex = 88
        Me._Check_27.UseVisualStyleBackColor = False
        '
        '_TextBox_62
        '
        Me._TextBox_62.AcceptsReturn = True
        Me._TextBox_62.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_62, CType(62, Short))
        Me._TextBox_62.Location = New System.Drawing.Point(582, 618)
        Me._TextBox_62.MaxLength = 0
        Me._TextBox_62.Name = "_TextBox_62"
        Me._TextBox_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_62.Size = New System.Drawing.Size(183, 13)
        Me._TextBox_62.TabIndex = 102
        '
        '_Check_28
        '
        Me._Check_28.BackColor = System.Drawing.Color.White
        Me._Check_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_28, CType(28, Short))
        Me._Check_28.Location = New System.Drawing.Point(6, 633)
        Me._Check_28.Name = "_Check_28"
        Me._Check_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_28.Size = New System.Drawing.Size(13, 13)
        Me._Check_28.TabIndex = 89
        Me._Check_28.UseVisualStyleBackColor = False
        '
        '_TextBox_63
        '
        Me._TextBox_63.AcceptsReturn = True
        Me._TextBox_63.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_63, CType(63, Short))
        Me._TextBox_63.Location = New System.Drawing.Point(222, 633)
        Me._TextBox_63.MaxLength = 0
        Me._TextBox_63.Name = "_TextBox_63"
        Me._TextBox_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_63.Size = New System.Drawing.Size(538, 13)
        Me._TextBox_63.TabIndex = 103
        '
        '_TextBox_64
        '
        Me._TextBox_64.AcceptsReturn = True
        Me._TextBox_64.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_64, CType(64, Short))
        Me._TextBox_64.Location = New System.Drawing.Point(110, 649)
        Me._TextBox_64.MaxLength = 0
        Me._TextBox_64.Name = "_TextBox_64"
        Me._TextBox_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_64.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_64.TabIndex = 104
        '
        '_TextBox_65
        '
        Me._TextBox_65.AcceptsReturn = True
        Me._TextBox_65.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_65, CType(65, Short))
        Me._TextBox_65.Location = New System.Drawing.Point(303, 649)
        Me._TextBox_65.MaxLength = 0
        Me._TextBox_65.Name = "_TextBox_65"
        Me._TextBox_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_65.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_65.TabIndex = 111
        '
        '_Check_29
        '
        Me._Check_29.BackColor = System.Drawing.Color.White
        Me._Check_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_29, CType(29, Short))
        Me._Check_29.Location = New System.Drawing.Point(450, 650)
        Me._Check_29.Name = "_Check_29"
        Me._Check_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_29.Size = New System.Drawing.Size(13, 13)
        Me._Check_29.TabIndex = 112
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
        Me._Check_30.Location = New System.Drawing.Point(6, 666)
        Me._Check_30.Name = "_Check_30"
        Me._Check_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_30.Size = New System.Drawing.Size(13, 13)
        Me._Check_30.TabIndex = 105
        Me._Check_30.UseVisualStyleBackColor = False
        '
        '_TextBox_66
        '
        Me._TextBox_66.AcceptsReturn = True
        Me._TextBox_66.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_66, CType(66, Short))
        Me._TextBox_66.Location = New System.Drawing.Point(145, 666)
        Me._TextBox_66.MaxLength = 0
        Me._TextBox_66.Name = "_TextBox_66"
        Me._TextBox_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_66.Size = New System.Drawing.Size(423, 13)
        Me._TextBox_66.TabIndex = 113
        '
        '_TextBox_67
        '
        Me._TextBox_67.AcceptsReturn = True
        Me._TextBox_67.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_67, CType(67, Short))
        Me._TextBox_67.Location = New System.Drawing.Point(625, 666)
        Me._TextBox_67.MaxLength = 0
        Me._TextBox_67.Name = "_TextBox_67"
        Me._TextBox_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_67.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_67.TabIndex = 117
        '
        '_TextBox_68
        '
        Me._TextBox_68.AcceptsReturn = True
        Me._TextBox_68.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_68, CType(68, Short))
        Me._TextBox_68.Location = New System.Drawing.Point(721, 666)
        Me._TextBox_68.MaxLength = 0
        Me._TextBox_68.Name = "_TextBox_68"
        Me._TextBox_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_68.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_68.TabIndex = 118
        '
        '_Check_31
        '
        Me._Check_31.BackColor = System.Drawing.Color.White
        Me._Check_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_31, CType(31, Short))
        Me._Check_31.Location = New System.Drawing.Point(6, 681)
        Me._Check_31.Name = "_Check_31"
        Me._Check_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_31.Size = New System.Drawing.Size(13, 13)
        Me._Check_31.TabIndex = 106
        Me._Check_31.UseVisualStyleBackColor = False
        '
        '_TextBox_69
        '
        Me._TextBox_69.AcceptsReturn = True
        Me._TextBox_69.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_69, CType(69, Short))
        Me._TextBox_69.Location = New System.Drawing.Point(620, 681)
        Me._TextBox_69.MaxLength = 0
        Me._TextBox_69.Name = "_TextBox_69"
        Me._TextBox_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_69.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_69.TabIndex = 119
        '
        '_TextBox_70
        '
        Me._TextBox_70.AcceptsReturn = True
        Me._TextBox_70.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_70, CType(70, Short))
        Me._TextBox_70.Location = New System.Drawing.Point(702, 681)
        Me._TextBox_70.MaxLength = 0
        Me._TextBox_70.Name = "_TextBox_70"
        Me._TextBox_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_70.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_70.TabIndex = 120
        '
        '_Check_32
        '
        Me._Check_32.BackColor = System.Drawing.Color.White
        Me._Check_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_32, CType(32, Short))
        Me._Check_32.Location = New System.Drawing.Point(6, 698)
        Me._Check_32.Name = "_Check_32"
        Me._Check_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_32.Size = New System.Drawing.Size(13, 13)
        Me._Check_32.TabIndex = 107
        Me._Check_32.UseVisualStyleBackColor = False
        '
        '_TextBox_71
        '
        Me._TextBox_71.AcceptsReturn = True
        Me._TextBox_71.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_71, CType(71, Short))
        Me._TextBox_71.Location = New System.Drawing.Point(687, 697)
        Me._TextBox_71.MaxLength = 0
        Me._TextBox_71.Name = "_TextBox_71"
        Me._TextBox_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_71.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_71.TabIndex = 121
        '
        '_Check_33
        '
        Me._Check_33.BackColor = System.Drawing.Color.White
        Me._Check_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_33, CType(33, Short))
        Me._Check_33.Location = New System.Drawing.Point(6, 714)
        Me._Check_33.Name = "_Check_33"
        Me._Check_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_33.Size = New System.Drawing.Size(13, 13)
        Me._Check_33.TabIndex = 108
        Me._Check_33.UseVisualStyleBackColor = False
        '
        '_TextBox_72
        '
        Me._TextBox_72.AcceptsReturn = True
        Me._TextBox_72.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_72, CType(72, Short))
        Me._TextBox_72.Location = New System.Drawing.Point(611, 714)
        Me._TextBox_72.MaxLength = 0
        Me._TextBox_72.Name = "_TextBox_72"
        Me._TextBox_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_72.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_72.TabIndex = 122
        '
        '_Check_34
        '
        Me._Check_34.BackColor = System.Drawing.Color.White
        Me._Check_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_34, CType(34, Short))
        Me._Check_34.Location = New System.Drawing.Point(6, 729)
        Me._Check_34.Name = "_Check_34"
        Me._Check_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_34.Size = New System.Drawing.Size(13, 13)
        Me._Check_34.TabIndex = 109
        Me._Check_34.UseVisualStyleBackColor = False
        '
        '_TextBox_73
        '
        Me._TextBox_73.AcceptsReturn = True
        Me._TextBox_73.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_73, CType(73, Short))
        Me._TextBox_73.Location = New System.Drawing.Point(582, 729)
        Me._TextBox_73.MaxLength = 0
        Me._TextBox_73.Name = "_TextBox_73"
        Me._TextBox_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_73.Size = New System.Drawing.Size(183, 13)
        Me._TextBox_73.TabIndex = 123
        '
        '_Check_35
        '
        Me._Check_35.BackColor = System.Drawing.Color.White
        Me._Check_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_35, CType(35, Short))
        Me._Check_35.Location = New System.Drawing.Point(6, 746)
        Me._Check_35.Name = "_Check_35"
        Me._Check_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_35.Size = New System.Drawing.Size(13, 13)
        Me._Check_35.TabIndex = 110
        Me._Check_35.UseVisualStyleBackColor = False
        '
        '_TextBox_74
        '
        Me._TextBox_74.AcceptsReturn = True
        Me._TextBox_74.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_74, CType(74, Short))
        Me._TextBox_74.Location = New System.Drawing.Point(222, 745)
        Me._TextBox_74.MaxLength = 0
        Me._TextBox_74.Name = "_TextBox_74"
        Me._TextBox_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_74.Size = New System.Drawing.Size(538, 13)
        Me._TextBox_74.TabIndex = 124
        '
        '_TextBox_75
        '
        Me._TextBox_75.AcceptsReturn = True
        Me._TextBox_75.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_75, CType(75, Short))
        Me._TextBox_75.Location = New System.Drawing.Point(110, 762)
        Me._TextBox_75.MaxLength = 0
        Me._TextBox_75.Name = "_TextBox_75"
        Me._TextBox_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_75.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_75.TabIndex = 125
        '
        '_TextBox_76
        '
        Me._TextBox_76.AcceptsReturn = True
        Me._TextBox_76.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_76, CType(76, Short))
        Me._TextBox_76.Location = New System.Drawing.Point(303, 762)
        Me._TextBox_76.MaxLength = 0
        Me._TextBox_76.Name = "_TextBox_76"
        Me._TextBox_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_76.Size = New System.Drawing.Size(135, 13)
        Me._TextBox_76.TabIndex = 132
        '
        '_Check_36
        '
        Me._Check_36.BackColor = System.Drawing.Color.White
        Me._Check_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_36, CType(36, Short))
        Me._Check_36.Location = New System.Drawing.Point(450, 762)
        Me._Check_36.Name = "_Check_36"
        Me._Check_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_36.Size = New System.Drawing.Size(13, 13)
        Me._Check_36.TabIndex = 133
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
        Me._Check_37.Location = New System.Drawing.Point(6, 777)
        Me._Check_37.Name = "_Check_37"
        Me._Check_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_37.Size = New System.Drawing.Size(13, 13)
        Me._Check_37.TabIndex = 126
        Me._Check_37.UseVisualStyleBackColor = False
        '
        '_TextBox_77
        '
        Me._TextBox_77.AcceptsReturn = True
        Me._TextBox_77.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_77, CType(77, Short))
        Me._TextBox_77.Location = New System.Drawing.Point(145, 777)
        Me._TextBox_77.MaxLength = 0
        Me._TextBox_77.Name = "_TextBox_77"
        Me._TextBox_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_77.Size = New System.Drawing.Size(423, 13)
        Me._TextBox_77.TabIndex = 134
        '
        '_TextBox_78
        '
        Me._TextBox_78.AcceptsReturn = True
        Me._TextBox_78.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_78, CType(78, Short))
        Me._TextBox_78.Location = New System.Drawing.Point(625, 777)
        Me._TextBox_78.MaxLength = 0
        Me._TextBox_78.Name = "_TextBox_78"
        Me._TextBox_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_78.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_78.TabIndex = 138
        '
        '_TextBox_79
        '
        Me._TextBox_79.AcceptsReturn = True
        Me._TextBox_79.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_79, CType(79, Short))
        Me._TextBox_79.Location = New System.Drawing.Point(721, 777)
        Me._TextBox_79.MaxLength = 0
        Me._TextBox_79.Name = "_TextBox_79"
        Me._TextBox_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_79.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_79.TabIndex = 139
        '
        '_Check_38
        '
        Me._Check_38.BackColor = System.Drawing.Color.White
        Me._Check_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_38, CType(38, Short))
        Me._Check_38.Location = New System.Drawing.Point(6, 794)
        Me._Check_38.Name = "_Check_38"
        Me._Check_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_38.Size = New System.Drawing.Size(13, 13)
        Me._Check_38.TabIndex = 127
        Me._Check_38.UseVisualStyleBackColor = False
        '
        '_TextBox_80
        '
        Me._TextBox_80.AcceptsReturn = True
        Me._TextBox_80.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_80, CType(80, Short))
        Me._TextBox_80.Location = New System.Drawing.Point(620, 793)
        Me._TextBox_80.MaxLength = 0
        Me._TextBox_80.Name = "_TextBox_80"
        Me._TextBox_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_80.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_80.TabIndex = 140
        '
        '_TextBox_81
        '
        Me._TextBox_81.AcceptsReturn = True
        Me._TextBox_81.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_81, CType(81, Short))
        Me._TextBox_81.Location = New System.Drawing.Point(702, 793)
        Me._TextBox_81.MaxLength = 0
        Me._TextBox_81.Name = "_TextBox_81"
        Me._TextBox_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_81.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_81.TabIndex = 141
        '
        '_Check_39
        '
        Me._Check_39.BackColor = System.Drawing.Color.White
        Me._Check_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_39, CType(39, Short))
        Me._Check_39.Location = New System.Drawing.Point(6, 810)
        Me._Check_39.Name = "_Check_39"
        Me._Check_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_39.Size = New System.Drawing.Size(13, 13)
        Me._Check_39.TabIndex = 128
        Me._Check_39.UseVisualStyleBackColor = False
        '
        '_TextBox_82
        '
        Me._TextBox_82.AcceptsReturn = True
        Me._TextBox_82.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_82, CType(82, Short))
        Me._TextBox_82.Location = New System.Drawing.Point(687, 810)
        Me._TextBox_82.MaxLength = 0
        Me._TextBox_82.Name = "_TextBox_82"
        Me._TextBox_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_82.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_82.TabIndex = 142
        '
        '_Check_40
        '
        Me._Check_40.BackColor = System.Drawing.Color.White
        Me._Check_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_40, CType(40, Short))
        Me._Check_40.Location = New System.Drawing.Point(6, 825)
        Me._Check_40.Name = "_Check_40"
        Me._Check_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_40.Size = New System.Drawing.Size(13, 13)
        Me._Check_40.TabIndex = 129
        Me._Check_40.UseVisualStyleBackColor = False
        '
        '_TextBox_83
        '
        Me._TextBox_83.AcceptsReturn = True
        Me._TextBox_83.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_83, CType(83, Short))
        Me._TextBox_83.Location = New System.Drawing.Point(611, 825)
        Me._TextBox_83.MaxLength = 0
        Me._TextBox_83.Name = "_TextBox_83"
        Me._TextBox_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_83.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_83.TabIndex = 143
        '
        '_Check_41
        '
        Me._Check_41.BackColor = System.Drawing.Color.White
        Me._Check_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_41, CType(41, Short))
        Me._Check_41.Location = New System.Drawing.Point(6, 842)
        Me._Check_41.Name = "_Check_41"
        Me._Check_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_41.Size = New System.Drawing.Size(13, 13)
        Me._Check_41.TabIndex = 130
        Me._Check_41.UseVisualStyleBackColor = False
        '
        '_TextBox_84
        '
        Me._TextBox_84.AcceptsReturn = True
        Me._TextBox_84.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_84, CType(84, Short))
        Me._TextBox_84.Location = New System.Drawing.Point(582, 841)
        Me._TextBox_84.MaxLength = 0
        Me._TextBox_84.Name = "_TextBox_84"
        Me._TextBox_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_84.Size = New System.Drawing.Size(183, 13)
        Me._TextBox_84.TabIndex = 144
        '
        '_Check_42
        '
        Me._Check_42.BackColor = System.Drawing.Color.White
    End Sub
End Class
