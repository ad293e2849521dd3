Partial Class frmBinder
	Inherits frmLegacyACORDForm
	Implements ISignaturedForm
	
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart6()
        Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_14, CType(14, Short))
        Me._ctlLabel_14.Location = New System.Drawing.Point(316, 45)
        Me._ctlLabel_14.Name = "_ctlLabel_14"
        Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_14.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_14.TabIndex = 82
        '
        '_ctlLabel_15
        '
        Me._ctlLabel_15.AutoSize = True
        Me._ctlLabel_15.BackColor = System.Drawing.Color.White
        Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_15, CType(15, Short))
        Me._ctlLabel_15.Location = New System.Drawing.Point(370, 45)
        Me._ctlLabel_15.Name = "_ctlLabel_15"
        Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_15.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_15.TabIndex = 83
        '
        '_ctlLabel_16
        '
        Me._ctlLabel_16.AutoSize = True
        Me._ctlLabel_16.BackColor = System.Drawing.Color.White
        Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_16, CType(16, Short))
        Me._ctlLabel_16.Location = New System.Drawing.Point(389, 45)
        Me._ctlLabel_16.Name = "_ctlLabel_16"
        Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_16.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_16.TabIndex = 84
        '
        '_ctlLabel_17
        '
        Me._ctlLabel_17.AutoSize = True
        Me._ctlLabel_17.BackColor = System.Drawing.Color.White
        Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_17, CType(17, Short))
        Me._ctlLabel_17.Location = New System.Drawing.Point(414, 45)
        Me._ctlLabel_17.Name = "_ctlLabel_17"
        Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_17.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_17.TabIndex = 85
        '
        '_ctlLabel_18
        '
        Me._ctlLabel_18.AutoSize = True
        Me._ctlLabel_18.BackColor = System.Drawing.Color.White
        Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_18, CType(18, Short))
        Me._ctlLabel_18.Location = New System.Drawing.Point(488, 45)
        Me._ctlLabel_18.Name = "_ctlLabel_18"
        Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_18.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_18.TabIndex = 86
        '
        '_ctlLabel_19
        '
        Me._ctlLabel_19.AutoSize = True
        Me._ctlLabel_19.BackColor = System.Drawing.Color.White
        Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_19, CType(19, Short))
        Me._ctlLabel_19.Location = New System.Drawing.Point(534, 45)
        Me._ctlLabel_19.Name = "_ctlLabel_19"
        Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_19.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_19.TabIndex = 87
        '
        '_ctlLabel_20
        '
        Me._ctlLabel_20.AutoSize = True
        Me._ctlLabel_20.BackColor = System.Drawing.Color.White
        Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_20, CType(20, Short))
        Me._ctlLabel_20.Location = New System.Drawing.Point(555, 45)
        Me._ctlLabel_20.Name = "_ctlLabel_20"
        Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_20.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_20.TabIndex = 88
        '
        '_ctlLabel_21
        '
        Me._ctlLabel_21.AutoSize = True
        Me._ctlLabel_21.BackColor = System.Drawing.Color.White
        Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_21, CType(21, Short))
        Me._ctlLabel_21.Location = New System.Drawing.Point(580, 45)
        Me._ctlLabel_21.Name = "_ctlLabel_21"
        Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_21.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_21.TabIndex = 89
        '
        '_ctlLabel_22
        '
        Me._ctlLabel_22.AutoSize = True
        Me._ctlLabel_22.BackColor = System.Drawing.Color.White
        Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_22, CType(22, Short))
        Me._ctlLabel_22.Location = New System.Drawing.Point(633, 45)
        Me._ctlLabel_22.Name = "_ctlLabel_22"
        Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_22.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_22.TabIndex = 90
        '
        '_ctlLabel_23
        '
        Me._ctlLabel_23.AutoSize = True
        Me._ctlLabel_23.BackColor = System.Drawing.Color.White
        Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_23, CType(23, Short))
        Me._ctlLabel_23.Location = New System.Drawing.Point(662, 45)
        Me._ctlLabel_23.Name = "_ctlLabel_23"
        Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_23.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_23.TabIndex = 91
        '
        '_ctlLabel_24
        '
        Me._ctlLabel_24.AutoSize = True
        Me._ctlLabel_24.BackColor = System.Drawing.Color.White
        Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_24, CType(24, Short))
        Me._ctlLabel_24.Location = New System.Drawing.Point(680, 45)
        Me._ctlLabel_24.Name = "_ctlLabel_24"
        Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_24.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_24.TabIndex = 92
        '
        '_ctlLabel_25
        '
        Me._ctlLabel_25.AutoSize = True
        Me._ctlLabel_25.BackColor = System.Drawing.Color.White
        Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_25, CType(25, Short))
        Me._ctlLabel_25.Location = New System.Drawing.Point(709, 45)
        Me._ctlLabel_25.Name = "_ctlLabel_25"
        Me._ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_25.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_25.TabIndex = 93
        '
        '_ctlLabel_26
        '
        Me._ctlLabel_26.AutoSize = True
        Me._ctlLabel_26.BackColor = System.Drawing.Color.White
        Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_26, CType(26, Short))
        Me._ctlLabel_26.Location = New System.Drawing.Point(741, 45)
        Me._ctlLabel_26.Name = "_ctlLabel_26"
        Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_26.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_26.TabIndex = 94
        '
        '_ctlLabel_27
        '
        Me._ctlLabel_27.AutoSize = True
        Me._ctlLabel_27.BackColor = System.Drawing.Color.White
        Me._ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_27, CType(27, Short))
        Me._ctlLabel_27.Location = New System.Drawing.Point(5, 62)
        Me._ctlLabel_27.Name = "_ctlLabel_27"
        Me._ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_27.Size = New System.Drawing.Size(38, 10)
        Me._ctlLabel_27.TabIndex = 95
        Me._ctlLabel_27.Text = "AGENCY"
        '
        '_ctlLabel_28
        '
        Me._ctlLabel_28.AutoSize = True
        Me._ctlLabel_28.BackColor = System.Drawing.Color.White
        Me._ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_28, CType(28, Short))
        Me._ctlLabel_28.Location = New System.Drawing.Point(3, 137)
        Me._ctlLabel_28.Name = "_ctlLabel_28"
        Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_28.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_28.TabIndex = 96
        Me._ctlLabel_28.Text = "PHONE"
        '
        '_ctlLabel_29
        '
        Me._ctlLabel_29.AutoSize = True
        Me._ctlLabel_29.BackColor = System.Drawing.Color.White
        Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_29, CType(29, Short))
        Me._ctlLabel_29.Location = New System.Drawing.Point(389, 62)
        Me._ctlLabel_29.Name = "_ctlLabel_29"
        Me._ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_29.Size = New System.Drawing.Size(44, 10)
        Me._ctlLabel_29.TabIndex = 97
        Me._ctlLabel_29.Text = "COMPANY"
        '
        '_ctlLabel_30
        '
        Me._ctlLabel_30.AutoSize = True
        Me._ctlLabel_30.BackColor = System.Drawing.Color.White
        Me._ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_30, CType(30, Short))
        Me._ctlLabel_30.Location = New System.Drawing.Point(629, 62)
        Me._ctlLabel_30.Name = "_ctlLabel_30"
        Me._ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_30.Size = New System.Drawing.Size(39, 10)
        Me._ctlLabel_30.TabIndex = 98
        Me._ctlLabel_30.Text = "BINDER#"
        '
        '_ctlLabel_31
        '
        Me._ctlLabel_31.AutoSize = True
        Me._ctlLabel_31.BackColor = System.Drawing.Color.White
        Me._ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_31, CType(31, Short))
        Me._ctlLabel_31.Location = New System.Drawing.Point(659, 62)
        Me._ctlLabel_31.Name = "_ctlLabel_31"
        Me._ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_31.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_31.TabIndex = 99
        '
        '_ctlLabel_32
        '
        Me._ctlLabel_32.AutoSize = True
        Me._ctlLabel_32.BackColor = System.Drawing.Color.White
        Me._ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_32, CType(32, Short))
        Me._ctlLabel_32.Location = New System.Drawing.Point(3, 145)
        Me._ctlLabel_32.Name = "_ctlLabel_32"
        Me._ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_32.Size = New System.Drawing.Size(52, 10)
        Me._ctlLabel_32.TabIndex = 100
        Me._ctlLabel_32.Text = "(A/C,No.,Ext):"
        '
        '_ctlLabel_33
        '
        Me._ctlLabel_33.AutoSize = True
        Me._ctlLabel_33.BackColor = System.Drawing.Color.White
        Me._ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_33, CType(33, Short))
        Me._ctlLabel_33.Location = New System.Drawing.Point(5, 144)
        Me._ctlLabel_33.Name = "_ctlLabel_33"
        Me._ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_33.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_33.TabIndex = 101
        '
        '_ctlLabel_34
        '
        Me._ctlLabel_34.AutoSize = True
        Me._ctlLabel_34.BackColor = System.Drawing.Color.White
        Me._ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_34, CType(34, Short))
        Me._ctlLabel_34.Location = New System.Drawing.Point(11, 144)
        Me._ctlLabel_34.Name = "_ctlLabel_34"
        Me._ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_34.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_34.TabIndex = 102
        '
        '_ctlLabel_35
        '
        Me._ctlLabel_35.AutoSize = True
        Me._ctlLabel_35.BackColor = System.Drawing.Color.White
        Me._ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_35, CType(35, Short))
        Me._ctlLabel_35.Location = New System.Drawing.Point(14, 144)
        Me._ctlLabel_35.Name = "_ctlLabel_35"
        Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_35.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_35.TabIndex = 103
        '
        '_ctlLabel_36
        '
        Me._ctlLabel_36.AutoSize = True
        Me._ctlLabel_36.BackColor = System.Drawing.Color.White
        Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_36, CType(36, Short))
        Me._ctlLabel_36.Location = New System.Drawing.Point(19, 144)
        Me._ctlLabel_36.Name = "_ctlLabel_36"
        Me._ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_36.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_36.TabIndex = 104
        '
        '_ctlLabel_37
        '
        Me._ctlLabel_37.AutoSize = True
        Me._ctlLabel_37.BackColor = System.Drawing.Color.White
        Me._ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_37, CType(37, Short))
        Me._ctlLabel_37.Location = New System.Drawing.Point(24, 144)
        Me._ctlLabel_37.Name = "_ctlLabel_37"
        Me._ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_37.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_37.TabIndex = 105
        '
        '_ctlLabel_38
        '
        Me._ctlLabel_38.AutoSize = True
        Me._ctlLabel_38.BackColor = System.Drawing.Color.White
        Me._ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_38, CType(38, Short))
        Me._ctlLabel_38.Location = New System.Drawing.Point(34, 144)
        Me._ctlLabel_38.Name = "_ctlLabel_38"
        Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_38.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_38.TabIndex = 106
        '
        '_ctlLabel_39
        '
        Me._ctlLabel_39.AutoSize = True
        Me._ctlLabel_39.BackColor = System.Drawing.Color.White
        Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_39, CType(39, Short))
        Me._ctlLabel_39.Location = New System.Drawing.Point(40, 144)
        Me._ctlLabel_39.Name = "_ctlLabel_39"
        Me._ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_39.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_39.TabIndex = 107
        '
        '_ctlLabel_40
        '
        Me._ctlLabel_40.AutoSize = True
        Me._ctlLabel_40.BackColor = System.Drawing.Color.White
        Me._ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_40, CType(40, Short))
        Me._ctlLabel_40.Location = New System.Drawing.Point(51, 142)
        Me._ctlLabel_40.Name = "_ctlLabel_40"
        Me._ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_40.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_40.TabIndex = 108
        '
        '_ctlLabel_41
        '
        Me._ctlLabel_41.AutoSize = True
        Me._ctlLabel_41.BackColor = System.Drawing.Color.White
        Me._ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_41, CType(41, Short))
        Me._ctlLabel_41.Location = New System.Drawing.Point(54, 142)
        Me._ctlLabel_41.Name = "_ctlLabel_41"
        Me._ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_41.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_41.TabIndex = 109
        '
        '_ctlLabel_42
        '
        Me._ctlLabel_42.AutoSize = True
        Me._ctlLabel_42.BackColor = System.Drawing.Color.White
        Me._ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_42, CType(42, Short))
        Me._ctlLabel_42.Location = New System.Drawing.Point(212, 139)
        Me._ctlLabel_42.Name = "_ctlLabel_42"
        Me._ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_42.Size = New System.Drawing.Size(20, 10)
        Me._ctlLabel_42.TabIndex = 110
        Me._ctlLabel_42.Text = "FAX"
        '
        '_ctlLabel_43
        '
        Me._ctlLabel_43.AutoSize = True
        Me._ctlLabel_43.BackColor = System.Drawing.Color.White
        Me._ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_43, CType(43, Short))
        Me._ctlLabel_43.Location = New System.Drawing.Point(212, 147)
        Me._ctlLabel_43.Name = "_ctlLabel_43"
        Me._ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_43.Size = New System.Drawing.Size(40, 10)
        Me._ctlLabel_43.TabIndex = 111
        Me._ctlLabel_43.Text = "(A/C, No.)"
        '
        '_ctlLabel_44
        '
        Me._ctlLabel_44.AutoSize = True
        Me._ctlLabel_44.BackColor = System.Drawing.Color.White
        Me._ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_44, CType(44, Short))
        Me._ctlLabel_44.Location = New System.Drawing.Point(0, 0)
        Me._ctlLabel_44.Name = "_ctlLabel_44"
        Me._ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_44.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_44.TabIndex = 112
        '
        '_ctlLabel_45
        '
        Me._ctlLabel_45.AutoSize = True
        Me._ctlLabel_45.BackColor = System.Drawing.Color.White
        Me._ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_45, CType(45, Short))
        Me._ctlLabel_45.Location = New System.Drawing.Point(0, 0)
        Me._ctlLabel_45.Name = "_ctlLabel_45"
        Me._ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_45.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_45.TabIndex = 113
        '
        '_ctlLabel_46
        '
        Me._ctlLabel_46.AutoSize = True
        Me._ctlLabel_46.BackColor = System.Drawing.Color.White
        Me._ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_46, CType(46, Short))
        Me._ctlLabel_46.Location = New System.Drawing.Point(0, 0)
        Me._ctlLabel_46.Name = "_ctlLabel_46"
        Me._ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_46.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_46.TabIndex = 114
        '
        '_ctlLabel_47
        '
        Me._ctlLabel_47.AutoSize = True
        Me._ctlLabel_47.BackColor = System.Drawing.Color.White
        Me._ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_47, CType(47, Short))
        Me._ctlLabel_47.Location = New System.Drawing.Point(0, 0)
        Me._ctlLabel_47.Name = "_ctlLabel_47"
        Me._ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_47.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_47.TabIndex = 115
        '
        '_ctlLabel_48
        '
        Me._ctlLabel_48.AutoSize = True
        Me._ctlLabel_48.BackColor = System.Drawing.Color.White
        Me._ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_48, CType(48, Short))
        Me._ctlLabel_48.Location = New System.Drawing.Point(0, 0)
        Me._ctlLabel_48.Name = "_ctlLabel_48"
        Me._ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_48.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_48.TabIndex = 116
        '
        '_ctlLabel_49
        '
        Me._ctlLabel_49.AutoSize = True
        Me._ctlLabel_49.BackColor = System.Drawing.Color.White
        Me._ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_49, CType(49, Short))
        Me._ctlLabel_49.Location = New System.Drawing.Point(0, 0)
        Me._ctlLabel_49.Name = "_ctlLabel_49"
        Me._ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_49.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_49.TabIndex = 117
        '
        '_ctlLabel_50
        '
        Me._ctlLabel_50.AutoSize = True
        Me._ctlLabel_50.BackColor = System.Drawing.Color.White
        Me._ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_50, CType(50, Short))
        Me._ctlLabel_50.Location = New System.Drawing.Point(0, 0)
        Me._ctlLabel_50.Name = "_ctlLabel_50"
        Me._ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_50.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_50.TabIndex = 118
        '
        '_ctlLabel_51
        '
        Me._ctlLabel_51.AutoSize = True
        Me._ctlLabel_51.BackColor = System.Drawing.Color.White
        Me._ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_51, CType(51, Short))
        Me._ctlLabel_51.Location = New System.Drawing.Point(460, 92)
        Me._ctlLabel_51.Name = "_ctlLabel_51"
        Me._ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_51.Size = New System.Drawing.Size(48, 10)
        Me._ctlLabel_51.TabIndex = 119
        Me._ctlLabel_51.Text = "EFFECTIVE"
        '
        '_ctlLabel_52
        '
        Me._ctlLabel_52.AutoSize = True
        Me._ctlLabel_52.BackColor = System.Drawing.Color.White
        Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_52, CType(52, Short))
        Me._ctlLabel_52.Location = New System.Drawing.Point(663, 92)
        Me._ctlLabel_52.Name = "_ctlLabel_52"
        Me._ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_52.Size = New System.Drawing.Size(51, 10)
        Me._ctlLabel_52.TabIndex = 120
        Me._ctlLabel_52.Text = "EXPIRATION"
        '
        '_ctlLabel_53
        '
        Me._ctlLabel_53.AutoSize = True
        Me._ctlLabel_53.BackColor = System.Drawing.Color.White
        Me._ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_53.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_53, CType(53, Short))
        Me._ctlLabel_53.Location = New System.Drawing.Point(422, 99)
        Me._ctlLabel_53.Name = "_ctlLabel_53"
        Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_53.Size = New System.Drawing.Size(25, 10)
        Me._ctlLabel_53.TabIndex = 121
        Me._ctlLabel_53.Text = "DATE"
        '
        '_ctlLabel_54
        '
        Me._ctlLabel_54.AutoSize = True
        Me._ctlLabel_54.BackColor = System.Drawing.Color.White
        Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_54, CType(54, Short))
        Me._ctlLabel_54.Location = New System.Drawing.Point(533, 99)
        Me._ctlLabel_54.Name = "_ctlLabel_54"
        Me._ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_54.Size = New System.Drawing.Size(24, 10)
        Me._ctlLabel_54.TabIndex = 122
        Me._ctlLabel_54.Text = "TIME"
        '
        '_ctlLabel_55
        '
        Me._ctlLabel_55.AutoSize = True
        Me._ctlLabel_55.BackColor = System.Drawing.Color.White
        Me._ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_55.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_55, CType(55, Short))
        Me._ctlLabel_55.Location = New System.Drawing.Point(645, 99)
        Me._ctlLabel_55.Name = "_ctlLabel_55"
        Me._ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_55.Size = New System.Drawing.Size(25, 10)
        Me._ctlLabel_55.TabIndex = 123
        Me._ctlLabel_55.Text = "DATE"
        '
        '_ctlLabel_56
        '
        Me._ctlLabel_56.AutoSize = True
        Me._ctlLabel_56.BackColor = System.Drawing.Color.White
        Me._ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_56, CType(56, Short))
        Me._ctlLabel_56.Location = New System.Drawing.Point(727, 99)
        Me._ctlLabel_56.Name = "_ctlLabel_56"
        Me._ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_56.Size = New System.Drawing.Size(24, 10)
        Me._ctlLabel_56.TabIndex = 124
        Me._ctlLabel_56.Text = "TIME"
        '
        '_ctlLabel_57
        '
        Me._ctlLabel_57.AutoSize = True
        Me._ctlLabel_57.BackColor = System.Drawing.Color.White
        Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_57, CType(57, Short))
        Me._ctlLabel_57.Location = New System.Drawing.Point(581, 113)
        Me._ctlLabel_57.Name = "_ctlLabel_57"
        Me._ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_57.Size = New System.Drawing.Size(17, 10)
        Me._ctlLabel_57.TabIndex = 125
        Me._ctlLabel_57.Text = "AM"
        '
        '_ctlLabel_58
        '
        Me._ctlLabel_58.AutoSize = True
        Me._ctlLabel_58.BackColor = System.Drawing.Color.White
        Me._ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_58, CType(58, Short))
        Me._ctlLabel_58.Location = New System.Drawing.Point(727, 113)
        Me._ctlLabel_58.Name = "_ctlLabel_58"
        Me._ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_58.Size = New System.Drawing.Size(37, 10)
        Me._ctlLabel_58.TabIndex = 126
        Me._ctlLabel_58.Text = "12:01 AM"
        '
        '_ctlLabel_59
        '
        Me._ctlLabel_59.AutoSize = True
        Me._ctlLabel_59.BackColor = System.Drawing.Color.White
        Me._ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_59, CType(59, Short))
        Me._ctlLabel_59.Location = New System.Drawing.Point(737, 113)
        Me._ctlLabel_59.Name = "_ctlLabel_59"
        Me._ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_59.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_59.TabIndex = 127
        '
        '_ctlLabel_60
        '
        Me._ctlLabel_60.AutoSize = True
        Me._ctlLabel_60.BackColor = System.Drawing.Color.White
        Me._ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_60.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_60, CType(60, Short))
        Me._ctlLabel_60.Location = New System.Drawing.Point(740, 113)
        Me._ctlLabel_60.Name = "_ctlLabel_60"
        Me._ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_60.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_60.TabIndex = 128
        '
        '_ctlLabel_61
        '
        Me._ctlLabel_61.AutoSize = True
        Me._ctlLabel_61.BackColor = System.Drawing.Color.White
        Me._ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_61.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_61, CType(61, Short))
        Me._ctlLabel_61.Location = New System.Drawing.Point(753, 113)
        Me._ctlLabel_61.Name = "_ctlLabel_61"
        Me._ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_61.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_61.TabIndex = 129
        '
        '_ctlLabel_62
        '
        Me._ctlLabel_62.AutoSize = True
        Me._ctlLabel_62.BackColor = System.Drawing.Color.White
        Me._ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_62.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_62, CType(62, Short))
        Me._ctlLabel_62.Location = New System.Drawing.Point(582, 129)
        Me._ctlLabel_62.Name = "_ctlLabel_62"
        Me._ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_62.Size = New System.Drawing.Size(17, 10)
        Me._ctlLabel_62.TabIndex = 130
        Me._ctlLabel_62.Text = "PM"
        '
        '_ctlLabel_63
        '
        Me._ctlLabel_63.AutoSize = True
        Me._ctlLabel_63.BackColor = System.Drawing.Color.White
        Me._ctlLabel_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_63.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_63, CType(63, Short))
        Me._ctlLabel_63.Location = New System.Drawing.Point(735, 129)
        Me._ctlLabel_63.Name = "_ctlLabel_63"
        Me._ctlLabel_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_63.Size = New System.Drawing.Size(29, 10)
        Me._ctlLabel_63.TabIndex = 131
        Me._ctlLabel_63.Text = "NOON"
        '
        '_ctlLabel_64
        '
        Me._ctlLabel_64.AutoSize = True
        Me._ctlLabel_64.BackColor = System.Drawing.Color.White
        Me._ctlLabel_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_64.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_64, CType(64, Short))
        Me._ctlLabel_64.Location = New System.Drawing.Point(418, 149)
        Me._ctlLabel_64.Name = "_ctlLabel_64"
        Me._ctlLabel_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_64.Size = New System.Drawing.Size(316, 10)
        Me._ctlLabel_64.TabIndex = 132
        Me._ctlLabel_64.Text = "THIS BINDER IS ISSUED TO EXTEND COVERAGE IN THE ABOVE NAMED COMPANY"
        '
        '_ctlLabel_65
        '
        Me._ctlLabel_65.AutoSize = True
        Me._ctlLabel_65.BackColor = System.Drawing.Color.White
        Me._ctlLabel_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_65.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_65, CType(65, Short))
        Me._ctlLabel_65.Location = New System.Drawing.Point(438, 149)
        Me._ctlLabel_65.Name = "_ctlLabel_65"
        Me._ctlLabel_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_65.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_65.TabIndex = 133
        '
        '_ctlLabel_66
        '
        Me._ctlLabel_66.AutoSize = True
        Me._ctlLabel_66.BackColor = System.Drawing.Color.White
        Me._ctlLabel_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_66.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_66, CType(66, Short))
        Me._ctlLabel_66.Location = New System.Drawing.Point(469, 149)
        Me._ctlLabel_66.Name = "_ctlLabel_66"
        Me._ctlLabel_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_66.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_66.TabIndex = 134
        '
        '_ctlLabel_67
        '
        Me._ctlLabel_67.AutoSize = True
        Me._ctlLabel_67.BackColor = System.Drawing.Color.White
        Me._ctlLabel_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_67.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_67, CType(67, Short))
        Me._ctlLabel_67.Location = New System.Drawing.Point(479, 149)
        Me._ctlLabel_67.Name = "_ctlLabel_67"
        Me._ctlLabel_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_67.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_67.TabIndex = 135
        '
        '_ctlLabel_68
        '
        Me._ctlLabel_68.AutoSize = True
        Me._ctlLabel_68.BackColor = System.Drawing.Color.White
        Me._ctlLabel_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_68.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_68, CType(68, Short))
        Me._ctlLabel_68.Location = New System.Drawing.Point(510, 149)
        Me._ctlLabel_68.Name = "_ctlLabel_68"
        Me._ctlLabel_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_68.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_68.TabIndex = 136
        '
        '_ctlLabel_69
        '
        Me._ctlLabel_69.AutoSize = True
        Me._ctlLabel_69.BackColor = System.Drawing.Color.White
        Me._ctlLabel_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_69.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_69, CType(69, Short))
        Me._ctlLabel_69.Location = New System.Drawing.Point(524, 149)
        Me._ctlLabel_69.Name = "_ctlLabel_69"
        Me._ctlLabel_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_69.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_69.TabIndex = 137
        '
        '_ctlLabel_70
        '
        Me._ctlLabel_70.AutoSize = True
        Me._ctlLabel_70.BackColor = System.Drawing.Color.White
        Me._ctlLabel_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_70.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_70, CType(70, Short))
        Me._ctlLabel_70.Location = New System.Drawing.Point(558, 149)
        Me._ctlLabel_70.Name = "_ctlLabel_70"
        Me._ctlLabel_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_70.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_70.TabIndex = 138
        '
        '_ctlLabel_71
        '
        Me._ctlLabel_71.AutoSize = True
        Me._ctlLabel_71.BackColor = System.Drawing.Color.White
        Me._ctlLabel_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_71.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_71, CType(71, Short))
        Me._ctlLabel_71.Location = New System.Drawing.Point(604, 149)
        Me._ctlLabel_71.Name = "_ctlLabel_71"
        Me._ctlLabel_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_71.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_71.TabIndex = 139
        '
        '_ctlLabel_72
        '
        Me._ctlLabel_72.AutoSize = True
        Me._ctlLabel_72.BackColor = System.Drawing.Color.White
        Me._ctlLabel_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_72.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_72, CType(72, Short))
        Me._ctlLabel_72.Location = New System.Drawing.Point(614, 149)
        Me._ctlLabel_72.Name = "_ctlLabel_72"
        Me._ctlLabel_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_72.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_72.TabIndex = 140
        '
        '_ctlLabel_73
        '
        Me._ctlLabel_73.AutoSize = True
        Me._ctlLabel_73.BackColor = System.Drawing.Color.White
        Me._ctlLabel_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_73.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_73, CType(73, Short))
        Me._ctlLabel_73.Location = New System.Drawing.Point(632, 149)
        Me._ctlLabel_73.Name = "_ctlLabel_73"
        Me._ctlLabel_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_73.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_73.TabIndex = 141
        '
        '_ctlLabel_74
        '
        Me._ctlLabel_74.AutoSize = True
        Me._ctlLabel_74.BackColor = System.Drawing.Color.White
        Me._ctlLabel_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_74.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_74, CType(74, Short))
        Me._ctlLabel_74.Location = New System.Drawing.Point(662, 149)
        Me._ctlLabel_74.Name = "_ctlLabel_74"
        Me._ctlLabel_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_74.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_74.TabIndex = 142
        '
        '_ctlLabel_75
        '
        Me._ctlLabel_75.AutoSize = True
        Me._ctlLabel_75.BackColor = System.Drawing.Color.White
        Me._ctlLabel_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_75.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_75, CType(75, Short))
        Me._ctlLabel_75.Location = New System.Drawing.Point(694, 149)
        Me._ctlLabel_75.Name = "_ctlLabel_75"
        Me._ctlLabel_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_75.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_75.TabIndex = 143
        '
        '_ctlLabel_76
        '
        Me._ctlLabel_76.AutoSize = True
        Me._ctlLabel_76.BackColor = System.Drawing.Color.White
        Me._ctlLabel_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_76.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_76, CType(76, Short))
        Me._ctlLabel_76.Location = New System.Drawing.Point(5, 161)
        Me._ctlLabel_76.Name = "_ctlLabel_76"
        Me._ctlLabel_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_76.Size = New System.Drawing.Size(30, 10)
        Me._ctlLabel_76.TabIndex = 144
        Me._ctlLabel_76.Text = "CODE:"
        '
        '_ctlLabel_77
        '
        Me._ctlLabel_77.AutoSize = True
        Me._ctlLabel_77.BackColor = System.Drawing.Color.White
        Me._ctlLabel_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_77.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_77, CType(77, Short))
        Me._ctlLabel_77.Location = New System.Drawing.Point(27, 161)
        Me._ctlLabel_77.Name = "_ctlLabel_77"
        Me._ctlLabel_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_77.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_77.TabIndex = 145
        '
        '_ctlLabel_78
        '
        Me._ctlLabel_78.AutoSize = True
        Me._ctlLabel_78.BackColor = System.Drawing.Color.White
        Me._ctlLabel_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_78.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_78, CType(78, Short))
        Me._ctlLabel_78.Location = New System.Drawing.Point(197, 161)
        Me._ctlLabel_78.Name = "_ctlLabel_78"
        Me._ctlLabel_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_78.Size = New System.Drawing.Size(48, 10)
        Me._ctlLabel_78.TabIndex = 146
        Me._ctlLabel_78.Text = "SUB CODE:"
        '
        '_ctlLabel_79
        '
        Me._ctlLabel_79.AutoSize = True
        Me._ctlLabel_79.BackColor = System.Drawing.Color.White
        Me._ctlLabel_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_79.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_79, CType(79, Short))
        Me._ctlLabel_79.Location = New System.Drawing.Point(215, 161)
        Me._ctlLabel_79.Name = "_ctlLabel_79"
        Me._ctlLabel_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_79.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_79.TabIndex = 147
        '
        '_ctlLabel_80
        '
        Me._ctlLabel_80.AutoSize = True
        Me._ctlLabel_80.BackColor = System.Drawing.Color.White
        Me._ctlLabel_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_80.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_80, CType(80, Short))
        Me._ctlLabel_80.Location = New System.Drawing.Point(237, 161)
        Me._ctlLabel_80.Name = "_ctlLabel_80"
        Me._ctlLabel_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_80.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_80.TabIndex = 148
        '
        '_ctlLabel_81
        '
        Me._ctlLabel_81.AutoSize = True
        Me._ctlLabel_81.BackColor = System.Drawing.Color.White
        Me._ctlLabel_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_81.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_81, CType(81, Short))
        Me._ctlLabel_81.Location = New System.Drawing.Point(418, 157)
        Me._ctlLabel_81.Name = "_ctlLabel_81"
        Me._ctlLabel_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_81.Size = New System.Drawing.Size(96, 10)
        Me._ctlLabel_81.TabIndex = 149
        Me._ctlLabel_81.Text = "PER EXPIRING POLICY#:"
        '
        '_ctlLabel_82
        '
        Me._ctlLabel_82.AutoSize = True
        Me._ctlLabel_82.BackColor = System.Drawing.Color.White
        Me._ctlLabel_82.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_82.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_82, CType(82, Short))
        Me._ctlLabel_82.Location = New System.Drawing.Point(435, 157)
        Me._ctlLabel_82.Name = "_ctlLabel_82"
        Me._ctlLabel_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_82.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_82.TabIndex = 150
        '
        '_ctlLabel_83
        '
        Me._ctlLabel_83.AutoSize = True
        Me._ctlLabel_83.BackColor = System.Drawing.Color.White
        Me._ctlLabel_83.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_83.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_83, CType(83, Short))
        Me._ctlLabel_83.Location = New System.Drawing.Point(473, 157)
        Me._ctlLabel_83.Name = "_ctlLabel_83"
        Me._ctlLabel_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_83.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_83.TabIndex = 151
        '
        '_ctlLabel_84
        '
        Me._ctlLabel_84.AutoSize = True
        Me._ctlLabel_84.BackColor = System.Drawing.Color.White
        Me._ctlLabel_84.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_84.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_84, CType(84, Short))
        Me._ctlLabel_84.Location = New System.Drawing.Point(504, 157)
        Me._ctlLabel_84.Name = "_ctlLabel_84"
        Me._ctlLabel_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_84.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_84.TabIndex = 152
        '
        '_ctlLabel_85
        '
        Me._ctlLabel_85.AutoSize = True
        Me._ctlLabel_85.BackColor = System.Drawing.Color.White
        Me._ctlLabel_85.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_85.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_85, CType(85, Short))
        Me._ctlLabel_85.Location = New System.Drawing.Point(509, 157)
        Me._ctlLabel_85.Name = "_ctlLabel_85"
        Me._ctlLabel_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_85.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_85.TabIndex = 153
        '
        '_ctlLabel_86
        '
        Me._ctlLabel_86.AutoSize = True
        Me._ctlLabel_86.BackColor = System.Drawing.Color.White
        Me._ctlLabel_86.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_86.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_86, CType(86, Short))
        Me._ctlLabel_86.Location = New System.Drawing.Point(5, 172)
        Me._ctlLabel_86.Name = "_ctlLabel_86"
        Me._ctlLabel_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_86.Size = New System.Drawing.Size(38, 10)
        Me._ctlLabel_86.TabIndex = 154
        Me._ctlLabel_86.Text = "AGENCY"
        '
        '_ctlLabel_87
        '
        Me._ctlLabel_87.AutoSize = True
        Me._ctlLabel_87.BackColor = System.Drawing.Color.White
        Me._ctlLabel_87.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_87.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_87, CType(87, Short))
        Me._ctlLabel_87.Location = New System.Drawing.Point(389, 174)
        Me._ctlLabel_87.Name = "_ctlLabel_87"
        Me._ctlLabel_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_87.Size = New System.Drawing.Size(276, 10)
        Me._ctlLabel_87.TabIndex = 155
        Me._ctlLabel_87.Text = "DESCRIPTION OF OPERATIONS/VEHICLES/PROPERTY(Including Location)"
        '
        '_ctlLabel_88
        '
        Me._ctlLabel_88.AutoSize = True
        Me._ctlLabel_88.BackColor = System.Drawing.Color.White
        Me._ctlLabel_88.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_88.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_88, CType(88, Short))
        Me._ctlLabel_88.Location = New System.Drawing.Point(443, 174)
        Me._ctlLabel_88.Name = "_ctlLabel_88"
        Me._ctlLabel_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_88.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_88.TabIndex = 156
        '
        '_ctlLabel_89
        '
        Me._ctlLabel_89.AutoSize = True
        Me._ctlLabel_89.BackColor = System.Drawing.Color.White
        Me._ctlLabel_89.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_89.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_89, CType(89, Short))
        Me._ctlLabel_89.Location = New System.Drawing.Point(456, 174)
        Me._ctlLabel_89.Name = "_ctlLabel_89"
        Me._ctlLabel_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_89.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_89.TabIndex = 157
        '
        '_ctlLabel_90
        '
        Me._ctlLabel_90.AutoSize = True
        Me._ctlLabel_90.BackColor = System.Drawing.Color.White
    End Sub
End Class
