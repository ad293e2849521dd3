Partial Class frmAccPApp1
    Inherits InsurancePro.frmLegacyACORDForm

    <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponentPart3()
        Me._TextBox_17.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_17, CType(17, Short))
        Me._TextBox_17.Location = New System.Drawing.Point(200, 140)
        Me._TextBox_17.MaxLength = 0
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_17.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_17.TabIndex = 520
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
        Me._TextBox_18.Location = New System.Drawing.Point(358, 140)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(404, 13)
        Me._TextBox_18.TabIndex = 521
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
        Me._TextBox_19.Location = New System.Drawing.Point(70, 155)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_19.TabIndex = 522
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
        Me._TextBox_20.Location = New System.Drawing.Point(358, 155)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(404, 13)
        Me._TextBox_20.TabIndex = 523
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
        Me._TextBox_21.Location = New System.Drawing.Point(296, 171)
        Me._TextBox_21.MaxLength = 0
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_21.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_21.TabIndex = 524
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
        Me._TextBox_22.Location = New System.Drawing.Point(382, 171)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_22.TabIndex = 525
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
        Me._TextBox_23.Location = New System.Drawing.Point(497, 171)
        Me._TextBox_23.MaxLength = 0
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_23.Size = New System.Drawing.Size(269, 13)
        Me._TextBox_23.TabIndex = 526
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
        Me._TextBox_24.Location = New System.Drawing.Point(9, 204)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_24.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_24.TabIndex = 527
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
        Me._TextBox_25.Location = New System.Drawing.Point(167, 204)
        Me._TextBox_25.MaxLength = 0
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_25.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_25.TabIndex = 528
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
        Me._TextBox_26.Location = New System.Drawing.Point(263, 204)
        Me._TextBox_26.MaxLength = 0
        Me._TextBox_26.Name = "_TextBox_26"
        Me._TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_26.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_26.TabIndex = 529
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
        Me._TextBox_27.Location = New System.Drawing.Point(311, 204)
        Me._TextBox_27.MaxLength = 0
        Me._TextBox_27.Name = "_TextBox_27"
        Me._TextBox_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_27.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_27.TabIndex = 530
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
        Me._TextBox_28.Location = New System.Drawing.Point(359, 204)
        Me._TextBox_28.MaxLength = 0
        Me._TextBox_28.Name = "_TextBox_28"
        Me._TextBox_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_28.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_28.TabIndex = 531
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
        Me._TextBox_29.Location = New System.Drawing.Point(446, 204)
        Me._TextBox_29.MaxLength = 0
        Me._TextBox_29.Name = "_TextBox_29"
        Me._TextBox_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_29.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_29.TabIndex = 532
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
        Me._TextBox_30.Location = New System.Drawing.Point(494, 204)
        Me._TextBox_30.MaxLength = 0
        Me._TextBox_30.Name = "_TextBox_30"
        Me._TextBox_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_30.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_30.TabIndex = 533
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
        Me._TextBox_31.Location = New System.Drawing.Point(556, 204)
        Me._TextBox_31.MaxLength = 0
        Me._TextBox_31.Name = "_TextBox_31"
        Me._TextBox_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_31.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_31.TabIndex = 534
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
        Me._TextBox_32.Location = New System.Drawing.Point(604, 204)
        Me._TextBox_32.MaxLength = 0
        Me._TextBox_32.Name = "_TextBox_32"
        Me._TextBox_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_32.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_32.TabIndex = 535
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
        Me._TextBox_33.Location = New System.Drawing.Point(9, 220)
        Me._TextBox_33.MaxLength = 0
        Me._TextBox_33.Name = "_TextBox_33"
        Me._TextBox_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_33.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_33.TabIndex = 536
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
        Me._TextBox_34.Location = New System.Drawing.Point(167, 220)
        Me._TextBox_34.MaxLength = 0
        Me._TextBox_34.Name = "_TextBox_34"
        Me._TextBox_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_34.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_34.TabIndex = 537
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
        Me._TextBox_35.Location = New System.Drawing.Point(263, 220)
        Me._TextBox_35.MaxLength = 0
        Me._TextBox_35.Name = "_TextBox_35"
        Me._TextBox_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_35.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_35.TabIndex = 538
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
        Me._TextBox_36.Location = New System.Drawing.Point(311, 220)
        Me._TextBox_36.MaxLength = 0
        Me._TextBox_36.Name = "_TextBox_36"
        Me._TextBox_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_36.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_36.TabIndex = 539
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
        Me._TextBox_37.Location = New System.Drawing.Point(359, 220)
        Me._TextBox_37.MaxLength = 0
        Me._TextBox_37.Name = "_TextBox_37"
        Me._TextBox_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_37.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_37.TabIndex = 540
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
        Me._TextBox_38.Location = New System.Drawing.Point(446, 220)
        Me._TextBox_38.MaxLength = 0
        Me._TextBox_38.Name = "_TextBox_38"
        Me._TextBox_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_38.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_38.TabIndex = 541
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
        Me._TextBox_39.Location = New System.Drawing.Point(494, 220)
        Me._TextBox_39.MaxLength = 0
        Me._TextBox_39.Name = "_TextBox_39"
        Me._TextBox_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_39.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_39.TabIndex = 542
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
        Me._TextBox_40.Location = New System.Drawing.Point(556, 220)
        Me._TextBox_40.MaxLength = 0
        Me._TextBox_40.Name = "_TextBox_40"
        Me._TextBox_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_40.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_40.TabIndex = 543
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
        Me._TextBox_41.Location = New System.Drawing.Point(604, 220)
        Me._TextBox_41.MaxLength = 0
        Me._TextBox_41.Name = "_TextBox_41"
        Me._TextBox_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_41.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_41.TabIndex = 544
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
        Me._TextBox_42.Location = New System.Drawing.Point(9, 236)
        Me._TextBox_42.MaxLength = 0
        Me._TextBox_42.Name = "_TextBox_42"
        Me._TextBox_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_42.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_42.TabIndex = 545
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
        Me._TextBox_43.Location = New System.Drawing.Point(167, 236)
        Me._TextBox_43.MaxLength = 0
        Me._TextBox_43.Name = "_TextBox_43"
        Me._TextBox_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_43.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_43.TabIndex = 546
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
        Me._TextBox_44.Location = New System.Drawing.Point(263, 236)
        Me._TextBox_44.MaxLength = 0
        Me._TextBox_44.Name = "_TextBox_44"
        Me._TextBox_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_44.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_44.TabIndex = 547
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
        Me._TextBox_45.Location = New System.Drawing.Point(311, 236)
        Me._TextBox_45.MaxLength = 0
        Me._TextBox_45.Name = "_TextBox_45"
        Me._TextBox_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_45.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_45.TabIndex = 548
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
        Me._TextBox_46.Location = New System.Drawing.Point(359, 236)
        Me._TextBox_46.MaxLength = 0
        Me._TextBox_46.Name = "_TextBox_46"
        Me._TextBox_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_46.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_46.TabIndex = 549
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
        Me._TextBox_47.Location = New System.Drawing.Point(446, 236)
        Me._TextBox_47.MaxLength = 0
        Me._TextBox_47.Name = "_TextBox_47"
        Me._TextBox_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_47.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_47.TabIndex = 550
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
        Me._TextBox_48.Location = New System.Drawing.Point(494, 236)
        Me._TextBox_48.MaxLength = 0
        Me._TextBox_48.Name = "_TextBox_48"
        Me._TextBox_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_48.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_48.TabIndex = 551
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
        Me._TextBox_49.Location = New System.Drawing.Point(556, 236)
        Me._TextBox_49.MaxLength = 0
        Me._TextBox_49.Name = "_TextBox_49"
        Me._TextBox_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_49.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_49.TabIndex = 552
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
        Me._TextBox_50.Location = New System.Drawing.Point(603, 236)
        Me._TextBox_50.MaxLength = 0
        Me._TextBox_50.Name = "_TextBox_50"
        Me._TextBox_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_50.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_50.TabIndex = 553
        '
        '_Check_13
        '
        Me._Check_13.BackColor = System.Drawing.Color.White
        Me._Check_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_13, CType(13, Short))
        Me._Check_13.Location = New System.Drawing.Point(404, 299)
        Me._Check_13.Name = "_Check_13"
        Me._Check_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_13.Size = New System.Drawing.Size(13, 13)
        Me._Check_13.TabIndex = 554
        Me._Check_13.UseVisualStyleBackColor = False
        '
        '_Check_14
        '
        Me._Check_14.BackColor = System.Drawing.Color.White
        Me._Check_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_14, CType(14, Short))
        Me._Check_14.Location = New System.Drawing.Point(605, 299)
        Me._Check_14.Name = "_Check_14"
        Me._Check_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_14.Size = New System.Drawing.Size(13, 13)
        Me._Check_14.TabIndex = 555
        Me._Check_14.UseVisualStyleBackColor = False
        '
        '_Check_15
        '
        Me._Check_15.BackColor = System.Drawing.Color.White
        Me._Check_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_15, CType(15, Short))
        Me._Check_15.Location = New System.Drawing.Point(308, 316)
        Me._Check_15.Name = "_Check_15"
        Me._Check_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_15.Size = New System.Drawing.Size(13, 13)
        Me._Check_15.TabIndex = 556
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
        Me._Check_16.Location = New System.Drawing.Point(404, 316)
        Me._Check_16.Name = "_Check_16"
        Me._Check_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_16.Size = New System.Drawing.Size(13, 13)
        Me._Check_16.TabIndex = 557
        Me._Check_16.UseVisualStyleBackColor = False
        '
        '_Check_17
        '
        Me._Check_17.BackColor = System.Drawing.Color.White
        Me._Check_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_17, CType(17, Short))
        Me._Check_17.Location = New System.Drawing.Point(528, 316)
        Me._Check_17.Name = "_Check_17"
        Me._Check_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_17.Size = New System.Drawing.Size(13, 13)
        Me._Check_17.TabIndex = 558
        Me._Check_17.UseVisualStyleBackColor = False
        '
        '_Check_18
        '
        Me._Check_18.BackColor = System.Drawing.Color.White
        Me._Check_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_18, CType(18, Short))
        Me._Check_18.Location = New System.Drawing.Point(634, 316)
        Me._Check_18.Name = "_Check_18"
        Me._Check_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_18.Size = New System.Drawing.Size(13, 13)
        Me._Check_18.TabIndex = 559
        Me._Check_18.UseVisualStyleBackColor = False
        '
        '_Check_19
        '
        Me._Check_19.BackColor = System.Drawing.Color.White
        Me._Check_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_19, CType(19, Short))
        Me._Check_19.Location = New System.Drawing.Point(8, 332)
        Me._Check_19.Name = "_Check_19"
        Me._Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_19.Size = New System.Drawing.Size(13, 13)
        Me._Check_19.TabIndex = 560
        Me._Check_19.UseVisualStyleBackColor = False
        '
        '_Check_20
        '
        Me._Check_20.BackColor = System.Drawing.Color.White
        Me._Check_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_20, CType(20, Short))
        Me._Check_20.Location = New System.Drawing.Point(96, 332)
        Me._Check_20.Name = "_Check_20"
        Me._Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_20.Size = New System.Drawing.Size(13, 13)
        Me._Check_20.TabIndex = 561
        Me._Check_20.UseVisualStyleBackColor = False
        '
        '_Check_21
        '
        Me._Check_21.BackColor = System.Drawing.Color.White
        Me._Check_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_21, CType(21, Short))
        Me._Check_21.Location = New System.Drawing.Point(154, 332)
        Me._Check_21.Name = "_Check_21"
        Me._Check_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_21.Size = New System.Drawing.Size(13, 13)
        Me._Check_21.TabIndex = 562
        Me._Check_21.UseVisualStyleBackColor = False
        '
        '_Check_22
        '
        Me._Check_22.BackColor = System.Drawing.Color.White
        Me._Check_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_22, CType(22, Short))
        Me._Check_22.Location = New System.Drawing.Point(216, 332)
        Me._Check_22.Name = "_Check_22"
        Me._Check_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_22.Size = New System.Drawing.Size(13, 13)
        Me._Check_22.TabIndex = 563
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
        Me._Check_23.Location = New System.Drawing.Point(312, 332)
        Me._Check_23.Name = "_Check_23"
        Me._Check_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_23.Size = New System.Drawing.Size(13, 13)
        Me._Check_23.TabIndex = 564
        Me._Check_23.UseVisualStyleBackColor = False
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
        Me._TextBox_51.Location = New System.Drawing.Point(421, 331)
        Me._TextBox_51.MaxLength = 0
        Me._TextBox_51.Name = "_TextBox_51"
        Me._TextBox_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_51.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_51.TabIndex = 565
        '
        '_Check_24
        '
        Me._Check_24.BackColor = System.Drawing.Color.White
        Me._Check_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_24, CType(24, Short))
        Me._Check_24.Location = New System.Drawing.Point(538, 332)
        Me._Check_24.Name = "_Check_24"
        Me._Check_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_24.Size = New System.Drawing.Size(13, 13)
        Me._Check_24.TabIndex = 566
        Me._Check_24.UseVisualStyleBackColor = False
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
        Me._TextBox_52.Location = New System.Drawing.Point(661, 331)
        Me._TextBox_52.MaxLength = 0
        Me._TextBox_52.Name = "_TextBox_52"
        Me._TextBox_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_52.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_52.TabIndex = 567
        '
        '_Check_25
        '
        Me._Check_25.BackColor = System.Drawing.Color.White
        Me._Check_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_25, CType(25, Short))
        Me._Check_25.Location = New System.Drawing.Point(8, 347)
        Me._Check_25.Name = "_Check_25"
        Me._Check_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_25.Size = New System.Drawing.Size(13, 13)
        Me._Check_25.TabIndex = 568
        Me._Check_25.UseVisualStyleBackColor = False
        '
        '_Check_26
        '
        Me._Check_26.BackColor = System.Drawing.Color.White
        Me._Check_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_26, CType(26, Short))
        Me._Check_26.Location = New System.Drawing.Point(106, 347)
        Me._Check_26.Name = "_Check_26"
        Me._Check_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_26.Size = New System.Drawing.Size(13, 13)
        Me._Check_26.TabIndex = 569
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
        Me._Check_27.Location = New System.Drawing.Point(308, 347)
        Me._Check_27.Name = "_Check_27"
        Me._Check_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_27.Size = New System.Drawing.Size(13, 13)
        Me._Check_27.TabIndex = 570
        Me._Check_27.UseVisualStyleBackColor = False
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
        Me._TextBox_53.Location = New System.Drawing.Point(421, 347)
        Me._TextBox_53.MaxLength = 0
        Me._TextBox_53.Name = "_TextBox_53"
        Me._TextBox_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_53.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_53.TabIndex = 571
        '
        '_Check_28
        '
        Me._Check_28.BackColor = System.Drawing.Color.White
        Me._Check_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_28, CType(28, Short))
        Me._Check_28.Location = New System.Drawing.Point(538, 347)
        Me._Check_28.Name = "_Check_28"
        Me._Check_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_28.Size = New System.Drawing.Size(13, 13)
        Me._Check_28.TabIndex = 572
        Me._Check_28.UseVisualStyleBackColor = False
        '
        '_Check_29
        '
        Me._Check_29.BackColor = System.Drawing.Color.White
        Me._Check_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_29, CType(29, Short))
        Me._Check_29.Location = New System.Drawing.Point(644, 347)
        Me._Check_29.Name = "_Check_29"
        Me._Check_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_29.Size = New System.Drawing.Size(13, 13)
        Me._Check_29.TabIndex = 573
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
        Me._Check_30.Location = New System.Drawing.Point(8, 364)
        Me._Check_30.Name = "_Check_30"
        Me._Check_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_30.Size = New System.Drawing.Size(13, 13)
        Me._Check_30.TabIndex = 574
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
        Me._Check_31.Location = New System.Drawing.Point(106, 364)
        Me._Check_31.Name = "_Check_31"
        Me._Check_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_31.Size = New System.Drawing.Size(13, 13)
        Me._Check_31.TabIndex = 575
        Me._Check_31.UseVisualStyleBackColor = False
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
        Me._TextBox_54.Location = New System.Drawing.Point(219, 363)
        Me._TextBox_54.MaxLength = 0
        Me._TextBox_54.Name = "_TextBox_54"
        Me._TextBox_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_54.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_54.TabIndex = 576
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
        Me._TextBox_55.Location = New System.Drawing.Point(315, 363)
        Me._TextBox_55.MaxLength = 0
        Me._TextBox_55.Name = "_TextBox_55"
        Me._TextBox_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_55.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_55.TabIndex = 577
        '
        '_Check_32
        '
        Me._Check_32.BackColor = System.Drawing.Color.White
        Me._Check_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_32, CType(32, Short))
        Me._Check_32.Location = New System.Drawing.Point(538, 364)
        Me._Check_32.Name = "_Check_32"
        Me._Check_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_32.Size = New System.Drawing.Size(13, 13)
        Me._Check_32.TabIndex = 578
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
        Me._Check_33.Location = New System.Drawing.Point(644, 364)
        Me._Check_33.Name = "_Check_33"
        Me._Check_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_33.Size = New System.Drawing.Size(13, 13)
        Me._Check_33.TabIndex = 579
        Me._Check_33.UseVisualStyleBackColor = False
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
        Me._TextBox_56.Location = New System.Drawing.Point(8, 379)
        Me._TextBox_56.MaxLength = 0
        Me._TextBox_56.Name = "_TextBox_56"
        Me._TextBox_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_56.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_56.TabIndex = 580
        '
        '_Check_34
        '
        Me._Check_34.BackColor = System.Drawing.Color.White
        Me._Check_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_34, CType(34, Short))
        Me._Check_34.Location = New System.Drawing.Point(106, 380)
        Me._Check_34.Name = "_Check_34"
        Me._Check_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_34.Size = New System.Drawing.Size(13, 13)
        Me._Check_34.TabIndex = 581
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
        Me._Check_35.Location = New System.Drawing.Point(140, 380)
        Me._Check_35.Name = "_Check_35"
        Me._Check_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_35.Size = New System.Drawing.Size(13, 13)
        Me._Check_35.TabIndex = 582
        Me._Check_35.UseVisualStyleBackColor = False
        Me._Check_35.Visible = False
        '
        '_Check_36
        '
        Me._Check_36.BackColor = System.Drawing.Color.White
        Me._Check_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_36, CType(36, Short))
        Me._Check_36.Location = New System.Drawing.Point(308, 380)
        Me._Check_36.Name = "_Check_36"
        Me._Check_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_36.Size = New System.Drawing.Size(13, 13)
        Me._Check_36.TabIndex = 583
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
        Me._Check_37.Location = New System.Drawing.Point(644, 380)
        Me._Check_37.Name = "_Check_37"
        Me._Check_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_37.Size = New System.Drawing.Size(13, 13)
        Me._Check_37.TabIndex = 584
        Me._Check_37.UseVisualStyleBackColor = False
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
        Me._TextBox_57.Location = New System.Drawing.Point(219, 395)
        Me._TextBox_57.MaxLength = 0
        Me._TextBox_57.Name = "_TextBox_57"
        Me._TextBox_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_57.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_57.TabIndex = 585
        '
        '_Check_38
        '
        Me._Check_38.BackColor = System.Drawing.Color.White
        Me._Check_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_38, CType(38, Short))
        Me._Check_38.Location = New System.Drawing.Point(644, 395)
        Me._Check_38.Name = "_Check_38"
        Me._Check_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_38.Size = New System.Drawing.Size(13, 13)
        Me._Check_38.TabIndex = 586
        Me._Check_38.UseVisualStyleBackColor = False
        '
        '_Check_39
        '
        Me._Check_39.BackColor = System.Drawing.Color.White
        Me._Check_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_39, CType(39, Short))
        Me._Check_39.Location = New System.Drawing.Point(586, 412)
        Me._Check_39.Name = "_Check_39"
        Me._Check_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_39.Size = New System.Drawing.Size(13, 13)
        Me._Check_39.TabIndex = 587
        Me._Check_39.UseVisualStyleBackColor = False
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
        Me._TextBox_58.Location = New System.Drawing.Point(661, 411)
        Me._TextBox_58.MaxLength = 0
        Me._TextBox_58.Name = "_TextBox_58"
        Me._TextBox_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_58.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_58.TabIndex = 588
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
        Me._TextBox_59.Location = New System.Drawing.Point(8, 428)
        Me._TextBox_59.MaxLength = 0
        Me._TextBox_59.Name = "_TextBox_59"
    End Sub
End Class
