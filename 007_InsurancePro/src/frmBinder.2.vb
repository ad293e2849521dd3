Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.PowerPacks
Imports Telerik.WinControls.UI

Partial Friend Class frmBinder
	Inherits frmLegacyACORDForm
	Implements ISignaturedForm
	
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		'_TextBox_59
		Me._TextBox_59.Location = New System.Drawing.Point(182, 479)
		Me._TextBox_59.MaxLength = 0
		Me._TextBox_59.Name = "_TextBox_59"
		Me._TextBox_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_59.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_59.TabIndex = 431
		
		'_TextBox_60
		Me._TextBox_60.AcceptsReturn = True
		Me._TextBox_60.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_60.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_60.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_60.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_60.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_60, CType(60, Short))
		Me._TextBox_60.Location = New System.Drawing.Point(672, 479)
		Me._TextBox_60.MaxLength = 0
		Me._TextBox_60.Name = "_TextBox_60"
		Me._TextBox_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_60.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_60.TabIndex = 432
		
		'_ctlCheck_16
		Me._ctlCheck_16.BackColor = System.Drawing.Color.White
		Me._ctlCheck_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_16.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_16, CType(16, Short))
		Me._ctlCheck_16.Location = New System.Drawing.Point(5, 494)
		Me._ctlCheck_16.Name = "_ctlCheck_16"
		Me._ctlCheck_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_16.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_16.TabIndex = 433
		Me._ctlCheck_16.UseVisualStyleBackColor = False
		
		'_TextBox_61
		Me._TextBox_61.AcceptsReturn = True
		Me._TextBox_61.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_61.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_61.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_61.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_61.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_61, CType(61, Short))
		Me._TextBox_61.Location = New System.Drawing.Point(182, 494)
		Me._TextBox_61.MaxLength = 0
		Me._TextBox_61.Name = "_TextBox_61"
		Me._TextBox_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_61.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_61.TabIndex = 434
		
		'_TextBox_62
		Me._TextBox_62.AcceptsReturn = True
		Me._TextBox_62.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_62.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_62.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_62.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_62.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_62, CType(62, Short))
		Me._TextBox_62.Location = New System.Drawing.Point(672, 494)
		Me._TextBox_62.MaxLength = 0
		Me._TextBox_62.Name = "_TextBox_62"
		Me._TextBox_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_62.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_62.TabIndex = 435
		
		'_ctlCheck_17
		Me._ctlCheck_17.BackColor = System.Drawing.Color.White
		Me._ctlCheck_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_17.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_17, CType(17, Short))
		Me._ctlCheck_17.Location = New System.Drawing.Point(5, 511)
		Me._ctlCheck_17.Name = "_ctlCheck_17"
		Me._ctlCheck_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_17.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_17.TabIndex = 436
		Me._ctlCheck_17.UseVisualStyleBackColor = False
		
		'_TextBox_63
		Me._TextBox_63.AcceptsReturn = True
		Me._TextBox_63.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_63.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_63.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_63.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_63.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_63, CType(63, Short))
		Me._TextBox_63.Location = New System.Drawing.Point(182, 510)
		Me._TextBox_63.MaxLength = 0
		Me._TextBox_63.Name = "_TextBox_63"
		Me._TextBox_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_63.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_63.TabIndex = 437
		
		'_TextBox_64
		Me._TextBox_64.AcceptsReturn = True
		Me._TextBox_64.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_64.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_64.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_64.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_64.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_64, CType(64, Short))
		Me._TextBox_64.Location = New System.Drawing.Point(672, 510)
		Me._TextBox_64.MaxLength = 0
		Me._TextBox_64.Name = "_TextBox_64"
		Me._TextBox_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_64.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_64.TabIndex = 438
		
		'_ctlCheck_18
		Me._ctlCheck_18.BackColor = System.Drawing.Color.White
		Me._ctlCheck_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_18.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_18, CType(18, Short))
		Me._ctlCheck_18.Location = New System.Drawing.Point(5, 527)
		Me._ctlCheck_18.Name = "_ctlCheck_18"
		Me._ctlCheck_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_18.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_18.TabIndex = 439
		Me._ctlCheck_18.UseVisualStyleBackColor = False
		
		'_TextBox_65
		Me._TextBox_65.AcceptsReturn = True
		Me._TextBox_65.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_65.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_65.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_65.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_65.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_65, CType(65, Short))
		Me._TextBox_65.Location = New System.Drawing.Point(182, 527)
		Me._TextBox_65.MaxLength = 0
		Me._TextBox_65.Name = "_TextBox_65"
		Me._TextBox_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_65.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_65.TabIndex = 440
		
		'_TextBox_66
		Me._TextBox_66.AcceptsReturn = True
		Me._TextBox_66.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_66.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_66.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_66.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_66.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_66, CType(66, Short))
		Me._TextBox_66.Location = New System.Drawing.Point(672, 527)
		Me._TextBox_66.MaxLength = 0
		Me._TextBox_66.Name = "_TextBox_66"
		Me._TextBox_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_66.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_66.TabIndex = 441
		
		'_ctlCheck_19
		Me._ctlCheck_19.BackColor = System.Drawing.Color.White
		Me._ctlCheck_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_19.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_19, CType(19, Short))
		Me._ctlCheck_19.Location = New System.Drawing.Point(5, 542)
		Me._ctlCheck_19.Name = "_ctlCheck_19"
		Me._ctlCheck_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_19.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_19.TabIndex = 442
		Me._ctlCheck_19.UseVisualStyleBackColor = False
		
		'_TextBox_67
		Me._TextBox_67.AcceptsReturn = True
		Me._TextBox_67.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_67.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_67.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_67.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_67.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_67, CType(67, Short))
		Me._TextBox_67.Location = New System.Drawing.Point(182, 542)
		Me._TextBox_67.MaxLength = 0
		Me._TextBox_67.Name = "_TextBox_67"
		Me._TextBox_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_67.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_67.TabIndex = 443
		
		'_TextBox_68
		Me._TextBox_68.AcceptsReturn = True
		Me._TextBox_68.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_68.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_68.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_68.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_68.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_68, CType(68, Short))
		Me._TextBox_68.Location = New System.Drawing.Point(672, 542)
		Me._TextBox_68.MaxLength = 0
		Me._TextBox_68.Name = "_TextBox_68"
		Me._TextBox_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_68.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_68.TabIndex = 444
		
		'_TextBox_69
		Me._TextBox_69.AcceptsReturn = True
		Me._TextBox_69.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_69.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_69.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_69.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_69.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_69, CType(69, Short))
		Me._TextBox_69.Location = New System.Drawing.Point(182, 558)
		Me._TextBox_69.MaxLength = 0
		Me._TextBox_69.Name = "_TextBox_69"
		Me._TextBox_69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_69.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_69.TabIndex = 445
		
		'_TextBox_70
		Me._TextBox_70.AcceptsReturn = True
		Me._TextBox_70.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_70.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_70.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_70.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_70.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_70, CType(70, Short))
		Me._TextBox_70.Location = New System.Drawing.Point(672, 558)
		Me._TextBox_70.MaxLength = 0
		Me._TextBox_70.Name = "_TextBox_70"
		Me._TextBox_70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_70.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_70.TabIndex = 446
		
		'_TextBox_71
		Me._TextBox_71.AcceptsReturn = True
		Me._TextBox_71.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_71.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_71.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_71.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_71.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_71, CType(71, Short))
		Me._TextBox_71.Location = New System.Drawing.Point(182, 575)
		Me._TextBox_71.MaxLength = 0
		Me._TextBox_71.Name = "_TextBox_71"
		Me._TextBox_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_71.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_71.TabIndex = 447
		
		'_ctlCheck_20
		Me._ctlCheck_20.BackColor = System.Drawing.Color.White
		Me._ctlCheck_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_20.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_20, CType(20, Short))
		Me._ctlCheck_20.Location = New System.Drawing.Point(180, 590)
		Me._ctlCheck_20.Name = "_ctlCheck_20"
		Me._ctlCheck_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_20.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_20.TabIndex = 448
		Me._ctlCheck_20.UseVisualStyleBackColor = False
		
		'_ctlCheck_21
		Me._ctlCheck_21.BackColor = System.Drawing.Color.White
		Me._ctlCheck_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_21.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_21, CType(21, Short))
		Me._ctlCheck_21.Location = New System.Drawing.Point(295, 590)
		Me._ctlCheck_21.Name = "_ctlCheck_21"
		Me._ctlCheck_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_21.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_21.TabIndex = 449
		Me._ctlCheck_21.UseVisualStyleBackColor = False
		
		'_ctlCheck_22
		Me._ctlCheck_22.BackColor = System.Drawing.Color.White
		Me._ctlCheck_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_22.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_22, CType(22, Short))
		Me._ctlCheck_22.Location = New System.Drawing.Point(543, 590)
		Me._ctlCheck_22.Name = "_ctlCheck_22"
		Me._ctlCheck_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_22.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_22.TabIndex = 450
		Me._ctlCheck_22.UseVisualStyleBackColor = False
		
		'_ctlCheck_23
		Me._ctlCheck_23.BackColor = System.Drawing.Color.White
		Me._ctlCheck_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_23.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_23, CType(23, Short))
		Me._ctlCheck_23.Location = New System.Drawing.Point(5, 607)
		Me._ctlCheck_23.Name = "_ctlCheck_23"
		Me._ctlCheck_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_23.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_23.TabIndex = 451
		Me._ctlCheck_23.UseVisualStyleBackColor = False
		
		'_TextBox_72
		Me._TextBox_72.AcceptsReturn = True
		Me._TextBox_72.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_72.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_72.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_72.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_72.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_72, CType(72, Short))
		Me._TextBox_72.Location = New System.Drawing.Point(110, 605)
		Me._TextBox_72.MaxLength = 0
		Me._TextBox_72.Name = "_TextBox_72"
		Me._TextBox_72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_72.Size = New System.Drawing.Size(58, 13)
		Me._TextBox_72.TabIndex = 452
		
		'_TextBox_73
		Me._TextBox_73.AcceptsReturn = True
		Me._TextBox_73.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_73.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_73.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_73.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_73.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_73, CType(73, Short))
		Me._TextBox_73.Location = New System.Drawing.Point(182, 606)
		Me._TextBox_73.MaxLength = 0
		Me._TextBox_73.Name = "_TextBox_73"
		Me._TextBox_73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_73.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_73.TabIndex = 453
		
		'_ctlCheck_24
		Me._ctlCheck_24.BackColor = System.Drawing.Color.White
		Me._ctlCheck_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_24.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_24, CType(24, Short))
		Me._ctlCheck_24.Location = New System.Drawing.Point(543, 607)
		Me._ctlCheck_24.Name = "_ctlCheck_24"
		Me._ctlCheck_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_24.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_24.TabIndex = 454
		Me._ctlCheck_24.UseVisualStyleBackColor = False
		
		'_TextBox_74
		Me._TextBox_74.AcceptsReturn = True
		Me._TextBox_74.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_74.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_74.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_74.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_74.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_74, CType(74, Short))
		Me._TextBox_74.Location = New System.Drawing.Point(672, 606)
		Me._TextBox_74.MaxLength = 0
		Me._TextBox_74.Name = "_TextBox_74"
		Me._TextBox_74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_74.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_74.TabIndex = 455
		
		'_ctlCheck_25
		Me._ctlCheck_25.BackColor = System.Drawing.Color.White
		Me._ctlCheck_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_25.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_25, CType(25, Short))
		Me._ctlCheck_25.Location = New System.Drawing.Point(5, 623)
		Me._ctlCheck_25.Name = "_ctlCheck_25"
		Me._ctlCheck_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_25.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_25.TabIndex = 456
		Me._ctlCheck_25.UseVisualStyleBackColor = False
		
		'_TextBox_75
		Me._TextBox_75.AcceptsReturn = True
		Me._TextBox_75.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_75.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_75.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_75.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_75.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_75, CType(75, Short))
		Me._TextBox_75.Location = New System.Drawing.Point(110, 621)
		Me._TextBox_75.MaxLength = 0
		Me._TextBox_75.Name = "_TextBox_75"
		Me._TextBox_75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_75.Size = New System.Drawing.Size(58, 13)
		Me._TextBox_75.TabIndex = 457
		
		'_TextBox_76
		Me._TextBox_76.AcceptsReturn = True
		Me._TextBox_76.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_76.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_76.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_76.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_76.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_76, CType(76, Short))
		Me._TextBox_76.Location = New System.Drawing.Point(182, 623)
		Me._TextBox_76.MaxLength = 0
		Me._TextBox_76.Name = "_TextBox_76"
		Me._TextBox_76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_76.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_76.TabIndex = 458
		
		'_ctlCheck_26
		Me._ctlCheck_26.BackColor = System.Drawing.Color.White
		Me._ctlCheck_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_26.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_26, CType(26, Short))
		Me._ctlCheck_26.Location = New System.Drawing.Point(543, 623)
		Me._ctlCheck_26.Name = "_ctlCheck_26"
		Me._ctlCheck_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_26.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_26.TabIndex = 459
		Me._ctlCheck_26.UseVisualStyleBackColor = False
		
		'_TextBox_77
		Me._TextBox_77.AcceptsReturn = True
		Me._TextBox_77.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_77.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_77.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_77.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_77.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_77, CType(77, Short))
		Me._TextBox_77.Location = New System.Drawing.Point(182, 638)
		Me._TextBox_77.MaxLength = 0
		Me._TextBox_77.Name = "_TextBox_77"
		Me._TextBox_77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_77.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_77.TabIndex = 460
		
		'_TextBox_78
		Me._TextBox_78.AcceptsReturn = True
		Me._TextBox_78.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_78.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_78.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_78.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_78.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_78, CType(78, Short))
		Me._TextBox_78.Location = New System.Drawing.Point(672, 638)
		Me._TextBox_78.MaxLength = 0
		Me._TextBox_78.Name = "_TextBox_78"
		Me._TextBox_78.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_78.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_78.TabIndex = 461
		
		'_ctlCheck_27
		Me._ctlCheck_27.BackColor = System.Drawing.Color.White
		Me._ctlCheck_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_27.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_27, CType(27, Short))
		Me._ctlCheck_27.Location = New System.Drawing.Point(5, 655)
		Me._ctlCheck_27.Name = "_ctlCheck_27"
		Me._ctlCheck_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_27.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_27.TabIndex = 462
		Me._ctlCheck_27.UseVisualStyleBackColor = False
		
		'_TextBox_79
		Me._TextBox_79.AcceptsReturn = True
		Me._TextBox_79.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_79.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_79.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_79.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_79.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_79, CType(79, Short))
		Me._TextBox_79.Location = New System.Drawing.Point(182, 654)
		Me._TextBox_79.MaxLength = 0
		Me._TextBox_79.Name = "_TextBox_79"
		Me._TextBox_79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_79.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_79.TabIndex = 463
		
		'_TextBox_80
		Me._TextBox_80.AcceptsReturn = True
		Me._TextBox_80.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_80.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_80.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_80.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_80.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_80, CType(80, Short))
		Me._TextBox_80.Location = New System.Drawing.Point(672, 654)
		Me._TextBox_80.MaxLength = 0
		Me._TextBox_80.Name = "_TextBox_80"
		Me._TextBox_80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_80.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_80.TabIndex = 464
		
		'_TextBox_81
		Me._TextBox_81.AcceptsReturn = True
		Me._TextBox_81.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_81.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_81.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_81.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_81.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_81, CType(81, Short))
		Me._TextBox_81.Location = New System.Drawing.Point(34, 671)
		Me._TextBox_81.MaxLength = 0
		Me._TextBox_81.Name = "_TextBox_81"
		Me._TextBox_81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_81.Size = New System.Drawing.Size(135, 13)
		Me._TextBox_81.TabIndex = 465
		
		'_TextBox_82
		Me._TextBox_82.AcceptsReturn = True
		Me._TextBox_82.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_82.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_82.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_82.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_82.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_82, CType(82, Short))
		Me._TextBox_82.Location = New System.Drawing.Point(182, 671)
		Me._TextBox_82.MaxLength = 0
		Me._TextBox_82.Name = "_TextBox_82"
		Me._TextBox_82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_82.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_82.TabIndex = 466
		
		'_TextBox_83
		Me._TextBox_83.AcceptsReturn = True
		Me._TextBox_83.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_83.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_83.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_83.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_83.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_83, CType(83, Short))
		Me._TextBox_83.Location = New System.Drawing.Point(672, 671)
		Me._TextBox_83.MaxLength = 0
		Me._TextBox_83.Name = "_TextBox_83"
		Me._TextBox_83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_83.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_83.TabIndex = 467
		
		'_TextBox_84
		Me._TextBox_84.AcceptsReturn = True
		Me._TextBox_84.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_84.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_84.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_84.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_84.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_84, CType(84, Short))
		Me._TextBox_84.Location = New System.Drawing.Point(182, 686)
		Me._TextBox_84.MaxLength = 0
		Me._TextBox_84.Name = "_TextBox_84"
		Me._TextBox_84.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_84.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_84.TabIndex = 468
		
		'_TextBox_85
		Me._TextBox_85.AcceptsReturn = True
		Me._TextBox_85.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_85.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_85.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_85.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_85.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_85, CType(85, Short))
		Me._TextBox_85.Location = New System.Drawing.Point(672, 686)
		Me._TextBox_85.MaxLength = 0
		Me._TextBox_85.Name = "_TextBox_85"
		Me._TextBox_85.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_85.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_85.TabIndex = 469
		
		'_TextBox_86
		Me._TextBox_86.AcceptsReturn = True
		Me._TextBox_86.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_86.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_86.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_86.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_86.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_86, CType(86, Short))
		Me._TextBox_86.Location = New System.Drawing.Point(182, 702)
		Me._TextBox_86.MaxLength = 0
		Me._TextBox_86.Name = "_TextBox_86"
		Me._TextBox_86.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_86.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_86.TabIndex = 470
		
		'_TextBox_87
		Me._TextBox_87.AcceptsReturn = True
		Me._TextBox_87.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_87.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_87.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_87.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_87.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_87, CType(87, Short))
		Me._TextBox_87.Location = New System.Drawing.Point(672, 702)
		Me._TextBox_87.MaxLength = 0
		Me._TextBox_87.Name = "_TextBox_87"
		Me._TextBox_87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_87.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_87.TabIndex = 471
		
		'_ctlCheck_28
		Me._ctlCheck_28.BackColor = System.Drawing.Color.White
		Me._ctlCheck_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_28.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_28, CType(28, Short))
		Me._ctlCheck_28.Location = New System.Drawing.Point(5, 719)
		Me._ctlCheck_28.Name = "_ctlCheck_28"
		Me._ctlCheck_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_28.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_28.TabIndex = 472
		Me._ctlCheck_28.UseVisualStyleBackColor = False
		
		'_TextBox_88
		Me._TextBox_88.AcceptsReturn = True
		Me._TextBox_88.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_88.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_88.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_88.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_88.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_88, CType(88, Short))
		Me._TextBox_88.Location = New System.Drawing.Point(182, 719)
		Me._TextBox_88.MaxLength = 0
		Me._TextBox_88.Name = "_TextBox_88"
		Me._TextBox_88.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_88.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_88.TabIndex = 473
		
		'_TextBox_89
		Me._TextBox_89.AcceptsReturn = True
		Me._TextBox_89.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_89.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_89.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_89.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_89.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_89, CType(89, Short))
		Me._TextBox_89.Location = New System.Drawing.Point(672, 719)
		Me._TextBox_89.MaxLength = 0
		Me._TextBox_89.Name = "_TextBox_89"
		Me._TextBox_89.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_89.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_89.TabIndex = 474
		
		'_ctlCheck_29
		Me._ctlCheck_29.BackColor = System.Drawing.Color.White
		Me._ctlCheck_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_29.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_29, CType(29, Short))
		Me._ctlCheck_29.Location = New System.Drawing.Point(5, 734)
		Me._ctlCheck_29.Name = "_ctlCheck_29"
		Me._ctlCheck_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_29.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_29.TabIndex = 475
		Me._ctlCheck_29.UseVisualStyleBackColor = False
		
		'_TextBox_90
		Me._TextBox_90.AcceptsReturn = True
		Me._TextBox_90.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_90.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_90.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_90.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_90.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_90, CType(90, Short))
		Me._TextBox_90.Location = New System.Drawing.Point(313, 734)
		Me._TextBox_90.MaxLength = 0
		Me._TextBox_90.Name = "_TextBox_90"
		Me._TextBox_90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_90.Size = New System.Drawing.Size(192, 13)
		Me._TextBox_90.TabIndex = 476
		
		'_TextBox_91
		Me._TextBox_91.AcceptsReturn = True
		Me._TextBox_91.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_91.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_91.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_91.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_91.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_91, CType(91, Short))
		Me._TextBox_91.Location = New System.Drawing.Point(672, 734)
		Me._TextBox_91.MaxLength = 0
		Me._TextBox_91.Name = "_TextBox_91"
		Me._TextBox_91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_91.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_91.TabIndex = 477
		
		'_TextBox_92
		Me._TextBox_92.AcceptsReturn = True
		Me._TextBox_92.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_92.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_92.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_92.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_92.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_92, CType(92, Short))
		Me._TextBox_92.Location = New System.Drawing.Point(182, 750)
		Me._TextBox_92.MaxLength = 0
		Me._TextBox_92.Name = "_TextBox_92"
		Me._TextBox_92.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_92.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_92.TabIndex = 478
		
		'_ctlCheck_30
		Me._ctlCheck_30.BackColor = System.Drawing.Color.White
		Me._ctlCheck_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_30.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_30, CType(30, Short))
		Me._ctlCheck_30.Location = New System.Drawing.Point(543, 751)
		Me._ctlCheck_30.Name = "_ctlCheck_30"
		Me._ctlCheck_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_30.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_30.TabIndex = 479
		Me._ctlCheck_30.UseVisualStyleBackColor = False
		
		'_TextBox_93
		Me._TextBox_93.AcceptsReturn = True
		Me._TextBox_93.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_93.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_93.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_93.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_93.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_93, CType(93, Short))
		Me._TextBox_93.Location = New System.Drawing.Point(182, 767)
		Me._TextBox_93.MaxLength = 0
		Me._TextBox_93.Name = "_TextBox_93"
		Me._TextBox_93.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_93.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_93.TabIndex = 480
		
		'_TextBox_94
		Me._TextBox_94.AcceptsReturn = True
		Me._TextBox_94.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_94.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_94.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_94.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_94.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_94, CType(94, Short))
		Me._TextBox_94.Location = New System.Drawing.Point(672, 767)
		Me._TextBox_94.MaxLength = 0
		Me._TextBox_94.Name = "_TextBox_94"
		Me._TextBox_94.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_94.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_94.TabIndex = 481
		
		'_TextBox_95
		Me._TextBox_95.AcceptsReturn = True
		Me._TextBox_95.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_95.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_95.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_95.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_95.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_95, CType(95, Short))
		Me._TextBox_95.Location = New System.Drawing.Point(182, 782)
		Me._TextBox_95.MaxLength = 0
		Me._TextBox_95.Name = "_TextBox_95"
		Me._TextBox_95.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_95.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_95.TabIndex = 482
		
		'_TextBox_96
		Me._TextBox_96.AcceptsReturn = True
		Me._TextBox_96.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_96.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_96.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_96.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_96.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_96, CType(96, Short))
		Me._TextBox_96.Location = New System.Drawing.Point(672, 782)
		Me._TextBox_96.MaxLength = 0
		Me._TextBox_96.Name = "_TextBox_96"
		Me._TextBox_96.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_96.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_96.TabIndex = 483
		
		'_TextBox_97
		Me._TextBox_97.AcceptsReturn = True
		Me._TextBox_97.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_97.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_97.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_97.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_97.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_97, CType(97, Short))
		Me._TextBox_97.Location = New System.Drawing.Point(182, 798)
		Me._TextBox_97.MaxLength = 0
		Me._TextBox_97.Name = "_TextBox_97"
		Me._TextBox_97.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_97.Size = New System.Drawing.Size(346, 13)
		Me._TextBox_97.TabIndex = 484
		
		'_TextBox_98
		Me._TextBox_98.AcceptsReturn = True
		Me._TextBox_98.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_98.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_98.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_98.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_98.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_98, CType(98, Short))
		Me._TextBox_98.Location = New System.Drawing.Point(672, 798)
		Me._TextBox_98.MaxLength = 0
		Me._TextBox_98.Name = "_TextBox_98"
		Me._TextBox_98.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_98.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_98.TabIndex = 485
		
		'_TextBox_99
		Me._TextBox_99.AcceptsReturn = True
		Me._TextBox_99.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_99.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_99.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_99.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_99.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_99, CType(99, Short))
		Me._TextBox_99.Location = New System.Drawing.Point(67, 815)
		Me._TextBox_99.MaxLength = 0
		Me._TextBox_99.Name = "_TextBox_99"
		Me._TextBox_99.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_99.Size = New System.Drawing.Size(461, 13)
		Me._TextBox_99.TabIndex = 486
		
		'_TextBox_100
		Me._TextBox_100.AcceptsReturn = True
		Me._TextBox_100.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_100.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_100.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_100.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_100, CType(100, Short))
		Me._TextBox_100.Location = New System.Drawing.Point(672, 815)
		Me._TextBox_100.MaxLength = 0
		Me._TextBox_100.Name = "_TextBox_100"
		Me._TextBox_100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_100.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_100.TabIndex = 487
		
		'_TextBox_101
		Me._TextBox_101.AcceptsReturn = True
		Me._TextBox_101.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_101.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_101.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_101.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_101.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_101, CType(101, Short))
		Me._TextBox_101.Location = New System.Drawing.Point(67, 830)
		Me._TextBox_101.MaxLength = 0
		Me._TextBox_101.Name = "_TextBox_101"
		Me._TextBox_101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_101.Size = New System.Drawing.Size(461, 13)
		Me._TextBox_101.TabIndex = 488
		
		'_TextBox_102
		Me._TextBox_102.AcceptsReturn = True
		Me._TextBox_102.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_102.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_102.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_102.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_102.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_102, CType(102, Short))
		Me._TextBox_102.Location = New System.Drawing.Point(672, 830)
		Me._TextBox_102.MaxLength = 0
		Me._TextBox_102.Name = "_TextBox_102"
		Me._TextBox_102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_102.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_102.TabIndex = 489
		
		'_TextBox_103
		Me._TextBox_103.AcceptsReturn = True
		Me._TextBox_103.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_103.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_103.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_103.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_103.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_103, CType(103, Short))
		Me._TextBox_103.Location = New System.Drawing.Point(67, 846)
		Me._TextBox_103.MaxLength = 0
		Me._TextBox_103.Name = "_TextBox_103"
		Me._TextBox_103.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_103.Size = New System.Drawing.Size(461, 13)
		Me._TextBox_103.TabIndex = 490
		
		'_TextBox_104
		Me._TextBox_104.AcceptsReturn = True
		Me._TextBox_104.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_104.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_104.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_104.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_104.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_104, CType(104, Short))
		Me._TextBox_104.Location = New System.Drawing.Point(672, 846)
		Me._TextBox_104.MaxLength = 0
		Me._TextBox_104.Name = "_TextBox_104"
		Me._TextBox_104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_104.Size = New System.Drawing.Size(87, 13)
		Me._TextBox_104.TabIndex = 491
		
		'_TextBox_105
		Me._TextBox_105.AcceptsReturn = True
		Me._TextBox_105.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_105.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_105.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_105.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_105.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_105, CType(105, Short))
		Me._TextBox_105.Location = New System.Drawing.Point(5, 880)
		Me._TextBox_105.MaxLength = 0
		Me._TextBox_105.Name = "_TextBox_105"
		Me._TextBox_105.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_105.Size = New System.Drawing.Size(365, 13)
		Me._TextBox_105.TabIndex = 492
		
		'_ctlCheck_31
		Me._ctlCheck_31.BackColor = System.Drawing.Color.White
		Me._ctlCheck_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_31.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_31, CType(31, Short))
		Me._ctlCheck_31.Location = New System.Drawing.Point(381, 878)
		Me._ctlCheck_31.Name = "_ctlCheck_31"
		Me._ctlCheck_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_31.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_31.TabIndex = 493
		Me._ctlCheck_31.UseVisualStyleBackColor = False
		
		'_ctlCheck_32
		Me._ctlCheck_32.BackColor = System.Drawing.Color.White
		Me._ctlCheck_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_32.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_32, CType(32, Short))
		Me._ctlCheck_32.Location = New System.Drawing.Point(497, 878)
		Me._ctlCheck_32.Name = "_ctlCheck_32"
		Me._ctlCheck_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_32.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_32.TabIndex = 494
		Me._ctlCheck_32.UseVisualStyleBackColor = False
		
		'_TextBox_106
		Me._TextBox_106.AcceptsReturn = True
		Me._TextBox_106.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_106.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_106.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_106.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_106.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_106, CType(106, Short))
		Me._TextBox_106.Location = New System.Drawing.Point(4, 896)
		Me._TextBox_106.MaxLength = 0
		Me._TextBox_106.Name = "_TextBox_106"
		Me._TextBox_106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_106.Size = New System.Drawing.Size(366, 13)
		Me._TextBox_106.TabIndex = 495
		
		'_ctlCheck_33
		Me._ctlCheck_33.BackColor = System.Drawing.Color.White
		Me._ctlCheck_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlCheck_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._ctlCheck_33.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlCheck_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(Me._ctlCheck_33, CType(33, Short))
		Me._ctlCheck_33.Location = New System.Drawing.Point(381, 895)
		Me._ctlCheck_33.Name = "_ctlCheck_33"
		Me._ctlCheck_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlCheck_33.Size = New System.Drawing.Size(13, 13)
		Me._ctlCheck_33.TabIndex = 496
		Me._ctlCheck_33.UseVisualStyleBackColor = False
		
		'_TextBox_107
		Me._TextBox_107.AcceptsReturn = True
		Me._TextBox_107.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_107.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_107.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_107.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_107.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_107, CType(107, Short))
		Me._TextBox_107.Location = New System.Drawing.Point(5, 911)
		Me._TextBox_107.MaxLength = 0
		Me._TextBox_107.Name = "_TextBox_107"
		Me._TextBox_107.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_107.Size = New System.Drawing.Size(365, 13)
		Me._TextBox_107.TabIndex = 497
		
		'_TextBox_108
		Me._TextBox_108.AcceptsReturn = True
		Me._TextBox_108.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_108.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_108.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_108.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_108.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_108, CType(108, Short))
		Me._TextBox_108.Location = New System.Drawing.Point(5, 926)
		Me._TextBox_108.MaxLength = 0
		Me._TextBox_108.Name = "_TextBox_108"
		Me._TextBox_108.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextBox_108.Size = New System.Drawing.Size(365, 13)
		Me._TextBox_108.TabIndex = 498
		
		'_TextBox_109
		Me._TextBox_109.AcceptsReturn = True
		Me._TextBox_109.BackColor = System.Drawing.Color.Yellow
		Me._TextBox_109.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._TextBox_109.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextBox_109.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextBox_109.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox.SetIndex(Me._TextBox_109, CType(109, Short))
		
	End Sub
#End Region 
End Class
