Partial Class frmAutoP2

    Inherits frmLegacyACORDForm
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        '_Check_13
        '
        Me._Check_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_13, CType(13, Short))
        Me._Check_13.Location = New System.Drawing.Point(355, 273)
        Me._Check_13.Name = "_Check_13"
        Me._Check_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_13.Size = New System.Drawing.Size(13, 13)
        Me._Check_13.TabIndex = 1107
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
        Me._Check_14.Location = New System.Drawing.Point(374, 273)
        Me._Check_14.Name = "_Check_14"
        Me._Check_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_14.Size = New System.Drawing.Size(13, 13)
        Me._Check_14.TabIndex = 1108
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
        Me._Check_15.Location = New System.Drawing.Point(729, 273)
        Me._Check_15.Name = "_Check_15"
        Me._Check_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_15.Size = New System.Drawing.Size(13, 13)
        Me._Check_15.TabIndex = 1109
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
        Me._Check_16.Location = New System.Drawing.Point(751, 273)
        Me._Check_16.Name = "_Check_16"
        Me._Check_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_16.Size = New System.Drawing.Size(13, 13)
        Me._Check_16.TabIndex = 1110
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
        Me._Check_17.Location = New System.Drawing.Point(355, 288)
        Me._Check_17.Name = "_Check_17"
        Me._Check_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_17.Size = New System.Drawing.Size(13, 13)
        Me._Check_17.TabIndex = 1111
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
        Me._Check_18.Location = New System.Drawing.Point(374, 288)
        Me._Check_18.Name = "_Check_18"
        Me._Check_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_18.Size = New System.Drawing.Size(13, 13)
        Me._Check_18.TabIndex = 1112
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
        Me._Check_19.Location = New System.Drawing.Point(729, 288)
        Me._Check_19.Name = "_Check_19"
        Me._Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_19.Size = New System.Drawing.Size(13, 13)
        Me._Check_19.TabIndex = 1113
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
        Me._Check_20.Location = New System.Drawing.Point(751, 288)
        Me._Check_20.Name = "_Check_20"
        Me._Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_20.Size = New System.Drawing.Size(13, 13)
        Me._Check_20.TabIndex = 1114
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
        Me._Check_21.Location = New System.Drawing.Point(355, 305)
        Me._Check_21.Name = "_Check_21"
        Me._Check_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_21.Size = New System.Drawing.Size(13, 13)
        Me._Check_21.TabIndex = 1115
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
        Me._Check_22.Location = New System.Drawing.Point(374, 305)
        Me._Check_22.Name = "_Check_22"
        Me._Check_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_22.Size = New System.Drawing.Size(13, 13)
        Me._Check_22.TabIndex = 1116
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
        Me._Check_23.Location = New System.Drawing.Point(729, 305)
        Me._Check_23.Name = "_Check_23"
        Me._Check_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_23.Size = New System.Drawing.Size(13, 13)
        Me._Check_23.TabIndex = 1117
        Me._Check_23.UseVisualStyleBackColor = False
        '
        '_Check_24
        '
        Me._Check_24.BackColor = System.Drawing.Color.White
        Me._Check_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_24, CType(24, Short))
        Me._Check_24.Location = New System.Drawing.Point(751, 305)
        Me._Check_24.Name = "_Check_24"
        Me._Check_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_24.Size = New System.Drawing.Size(13, 13)
        Me._Check_24.TabIndex = 1118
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
        Me._Check_25.Location = New System.Drawing.Point(355, 321)
        Me._Check_25.Name = "_Check_25"
        Me._Check_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_25.Size = New System.Drawing.Size(13, 13)
        Me._Check_25.TabIndex = 1119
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
        Me._Check_26.Location = New System.Drawing.Point(374, 321)
        Me._Check_26.Name = "_Check_26"
        Me._Check_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_26.Size = New System.Drawing.Size(13, 13)
        Me._Check_26.TabIndex = 1120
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
        Me._Check_27.Location = New System.Drawing.Point(729, 329)
        Me._Check_27.Name = "_Check_27"
        Me._Check_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_27.Size = New System.Drawing.Size(13, 13)
        Me._Check_27.TabIndex = 1121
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
        Me._Check_28.Location = New System.Drawing.Point(751, 329)
        Me._Check_28.Name = "_Check_28"
        Me._Check_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_28.Size = New System.Drawing.Size(13, 13)
        Me._Check_28.TabIndex = 1122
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
        Me._Check_29.Location = New System.Drawing.Point(355, 336)
        Me._Check_29.Name = "_Check_29"
        Me._Check_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_29.Size = New System.Drawing.Size(13, 13)
        Me._Check_29.TabIndex = 1123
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
        Me._Check_30.Location = New System.Drawing.Point(374, 336)
        Me._Check_30.Name = "_Check_30"
        Me._Check_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_30.Size = New System.Drawing.Size(13, 13)
        Me._Check_30.TabIndex = 1124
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
        Me._Check_31.Location = New System.Drawing.Point(355, 353)
        Me._Check_31.Name = "_Check_31"
        Me._Check_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_31.Size = New System.Drawing.Size(13, 13)
        Me._Check_31.TabIndex = 1125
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
        Me._Check_32.Location = New System.Drawing.Point(374, 353)
        Me._Check_32.Name = "_Check_32"
        Me._Check_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_32.Size = New System.Drawing.Size(13, 13)
        Me._Check_32.TabIndex = 1126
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
        Me._Check_33.Location = New System.Drawing.Point(729, 353)
        Me._Check_33.Name = "_Check_33"
        Me._Check_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_33.Size = New System.Drawing.Size(13, 13)
        Me._Check_33.TabIndex = 1127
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
        Me._Check_34.Location = New System.Drawing.Point(751, 353)
        Me._Check_34.Name = "_Check_34"
        Me._Check_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_34.Size = New System.Drawing.Size(13, 13)
        Me._Check_34.TabIndex = 1128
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
        Me._Check_35.Location = New System.Drawing.Point(355, 369)
        Me._Check_35.Name = "_Check_35"
        Me._Check_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_35.Size = New System.Drawing.Size(13, 13)
        Me._Check_35.TabIndex = 1129
        Me._Check_35.UseVisualStyleBackColor = False
        '
        '_Check_36
        '
        Me._Check_36.BackColor = System.Drawing.Color.White
        Me._Check_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_36, CType(36, Short))
        Me._Check_36.Location = New System.Drawing.Point(374, 369)
        Me._Check_36.Name = "_Check_36"
        Me._Check_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_36.Size = New System.Drawing.Size(13, 13)
        Me._Check_36.TabIndex = 1130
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
        Me._Check_37.Location = New System.Drawing.Point(729, 369)
        Me._Check_37.Name = "_Check_37"
        Me._Check_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_37.Size = New System.Drawing.Size(13, 13)
        Me._Check_37.TabIndex = 1131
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
        Me._Check_38.Location = New System.Drawing.Point(751, 369)
        Me._Check_38.Name = "_Check_38"
        Me._Check_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_38.Size = New System.Drawing.Size(13, 13)
        Me._Check_38.TabIndex = 1132
        Me._Check_38.UseVisualStyleBackColor = False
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
        Me._TextBox_20.Location = New System.Drawing.Point(7, 400)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(423, 13)
        Me._TextBox_20.TabIndex = 1133
        '
        '_Check_39
        '
        Me._Check_39.BackColor = System.Drawing.Color.White
        Me._Check_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_39, CType(39, Short))
        Me._Check_39.Location = New System.Drawing.Point(441, 401)
        Me._Check_39.Name = "_Check_39"
        Me._Check_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_39.Size = New System.Drawing.Size(13, 13)
        Me._Check_39.TabIndex = 1134
        Me._Check_39.UseVisualStyleBackColor = False
        '
        '_Check_40
        '
        Me._Check_40.BackColor = System.Drawing.Color.White
        Me._Check_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_40, CType(40, Short))
        Me._Check_40.Location = New System.Drawing.Point(604, 401)
        Me._Check_40.Name = "_Check_40"
        Me._Check_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_40.Size = New System.Drawing.Size(13, 13)
        Me._Check_40.TabIndex = 1135
        Me._Check_40.UseVisualStyleBackColor = False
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
        Me._TextBox_21.Location = New System.Drawing.Point(7, 417)
        Me._TextBox_21.MaxLength = 0
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_21.Size = New System.Drawing.Size(423, 13)
        Me._TextBox_21.TabIndex = 1136
        '
        '_Check_41
        '
        Me._Check_41.BackColor = System.Drawing.Color.White
        Me._Check_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_41, CType(41, Short))
        Me._Check_41.Location = New System.Drawing.Point(441, 417)
        Me._Check_41.Name = "_Check_41"
        Me._Check_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_41.Size = New System.Drawing.Size(13, 13)
        Me._Check_41.TabIndex = 1137
        Me._Check_41.UseVisualStyleBackColor = False
        '
        '_Check_42
        '
        Me._Check_42.BackColor = System.Drawing.Color.White
        Me._Check_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_42, CType(42, Short))
        Me._Check_42.Location = New System.Drawing.Point(604, 417)
        Me._Check_42.Name = "_Check_42"
        Me._Check_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_42.Size = New System.Drawing.Size(13, 13)
        Me._Check_42.TabIndex = 1138
        Me._Check_42.UseVisualStyleBackColor = False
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
        Me._TextBox_22.Location = New System.Drawing.Point(7, 432)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(423, 13)
        Me._TextBox_22.TabIndex = 1139
        '
        '_Check_43
        '
        Me._Check_43.BackColor = System.Drawing.Color.White
        Me._Check_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_43, CType(43, Short))
        Me._Check_43.Location = New System.Drawing.Point(441, 432)
        Me._Check_43.Name = "_Check_43"
        Me._Check_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_43.Size = New System.Drawing.Size(13, 13)
        Me._Check_43.TabIndex = 1140
        Me._Check_43.UseVisualStyleBackColor = False
        '
        '_Check_44
        '
        Me._Check_44.BackColor = System.Drawing.Color.White
        Me._Check_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_44, CType(44, Short))
        Me._Check_44.Location = New System.Drawing.Point(604, 432)
        Me._Check_44.Name = "_Check_44"
        Me._Check_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_44.Size = New System.Drawing.Size(13, 13)
        Me._Check_44.TabIndex = 1141
        Me._Check_44.UseVisualStyleBackColor = False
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
        Me._TextBox_23.Location = New System.Drawing.Point(7, 448)
        Me._TextBox_23.MaxLength = 0
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_23.Size = New System.Drawing.Size(423, 13)
        Me._TextBox_23.TabIndex = 1142
        '
        '_Check_45
        '
        Me._Check_45.BackColor = System.Drawing.Color.White
        Me._Check_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_45, CType(45, Short))
        Me._Check_45.Location = New System.Drawing.Point(441, 449)
        Me._Check_45.Name = "_Check_45"
        Me._Check_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_45.Size = New System.Drawing.Size(13, 13)
        Me._Check_45.TabIndex = 1143
        Me._Check_45.UseVisualStyleBackColor = False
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
        Me._TextBox_24.Location = New System.Drawing.Point(7, 465)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_24.Size = New System.Drawing.Size(423, 13)
        Me._TextBox_24.TabIndex = 1144
        '
        '_Check_46
        '
        Me._Check_46.BackColor = System.Drawing.Color.White
        Me._Check_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_46, CType(46, Short))
        Me._Check_46.Location = New System.Drawing.Point(441, 465)
        Me._Check_46.Name = "_Check_46"
        Me._Check_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_46.Size = New System.Drawing.Size(13, 13)
        Me._Check_46.TabIndex = 1145
        Me._Check_46.UseVisualStyleBackColor = False
        '
        '_Check_47
        '
        Me._Check_47.BackColor = System.Drawing.Color.White
        Me._Check_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_47, CType(47, Short))
        Me._Check_47.Location = New System.Drawing.Point(441, 480)
        Me._Check_47.Name = "_Check_47"
        Me._Check_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_47.Size = New System.Drawing.Size(13, 13)
        Me._Check_47.TabIndex = 1146
        Me._Check_47.UseVisualStyleBackColor = False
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
        Me._TextBox_25.Location = New System.Drawing.Point(7, 496)
        Me._TextBox_25.MaxLength = 0
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_25.Size = New System.Drawing.Size(423, 13)
        Me._TextBox_25.TabIndex = 1147
        '
        '_Check_48
        '
        Me._Check_48.BackColor = System.Drawing.Color.White
        Me._Check_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_48, CType(48, Short))
        Me._Check_48.Location = New System.Drawing.Point(441, 497)
        Me._Check_48.Name = "_Check_48"
        Me._Check_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_48.Size = New System.Drawing.Size(13, 13)
        Me._Check_48.TabIndex = 1148
        Me._Check_48.UseVisualStyleBackColor = False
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
        Me._TextBox_26.Location = New System.Drawing.Point(8, 561)
        Me._TextBox_26.MaxLength = 0
        Me._TextBox_26.Name = "_TextBox_26"
        Me._TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_26.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_26.TabIndex = 1149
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
        Me._TextBox_27.Location = New System.Drawing.Point(96, 561)
        Me._TextBox_27.MaxLength = 0
        Me._TextBox_27.Name = "_TextBox_27"
        Me._TextBox_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_27.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_27.TabIndex = 1150
        '
        '_Check_49
        '
        Me._Check_49.BackColor = System.Drawing.Color.White
        Me._Check_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_49, CType(49, Short))
        Me._Check_49.Location = New System.Drawing.Point(95, 576)
        Me._Check_49.Name = "_Check_49"
        Me._Check_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_49.Size = New System.Drawing.Size(13, 13)
        Me._Check_49.TabIndex = 1151
        Me._Check_49.UseVisualStyleBackColor = False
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
        Me._TextBox_28.Location = New System.Drawing.Point(28, 593)
        Me._TextBox_28.MaxLength = 0
        Me._TextBox_28.Name = "_TextBox_28"
        Me._TextBox_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_28.Size = New System.Drawing.Size(41, 13)
        Me._TextBox_28.TabIndex = 1152
        '
        '_Check_50
        '
        Me._Check_50.BackColor = System.Drawing.Color.White
        Me._Check_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_50, CType(50, Short))
        Me._Check_50.Location = New System.Drawing.Point(95, 593)
        Me._Check_50.Name = "_Check_50"
        Me._Check_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_50.Size = New System.Drawing.Size(13, 13)
        Me._Check_50.TabIndex = 1153
        Me._Check_50.UseVisualStyleBackColor = False
        '
        '_Check_51
        '
        Me._Check_51.BackColor = System.Drawing.Color.White
        Me._Check_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_51, CType(51, Short))
        Me._Check_51.Location = New System.Drawing.Point(7, 609)
        Me._Check_51.Name = "_Check_51"
        Me._Check_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_51.Size = New System.Drawing.Size(13, 13)
        Me._Check_51.TabIndex = 1154
        Me._Check_51.UseVisualStyleBackColor = False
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
        Me._TextBox_29.Location = New System.Drawing.Point(729, 784)
        Me._TextBox_29.MaxLength = 0
        Me._TextBox_29.Name = "_TextBox_29"
        Me._TextBox_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_29.Size = New System.Drawing.Size(40, 13)
        Me._TextBox_29.TabIndex = 1155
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
        Me._TextBox_30.Location = New System.Drawing.Point(621, 832)
        Me._TextBox_30.MaxLength = 0
        Me._TextBox_30.Name = "_TextBox_30"
        Me._TextBox_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_30.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_30.TabIndex = 1156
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
        Me._TextBox_31.Location = New System.Drawing.Point(621, 848)
        Me._TextBox_31.MaxLength = 0
        Me._TextBox_31.Name = "_TextBox_31"
        Me._TextBox_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_31.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_31.TabIndex = 1157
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
        Me._TextBox_32.Location = New System.Drawing.Point(621, 864)
        Me._TextBox_32.MaxLength = 0
        Me._TextBox_32.Name = "_TextBox_32"
        Me._TextBox_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_32.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_32.TabIndex = 1158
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
        Me._TextBox_33.Location = New System.Drawing.Point(621, 893)
        Me._TextBox_33.MaxLength = 0
        Me._TextBox_33.Name = "_TextBox_33"
        Me._TextBox_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_33.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_33.TabIndex = 1159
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
        Me._TextBox_34.Location = New System.Drawing.Point(74, 952)
        Me._TextBox_34.MaxLength = 0
        Me._TextBox_34.Name = "_TextBox_34"
        Me._TextBox_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_34.Size = New System.Drawing.Size(260, 13)
        Me._TextBox_34.TabIndex = 1160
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
        Me._TextBox_35.Location = New System.Drawing.Point(339, 956)
        Me._TextBox_35.MaxLength = 0
        Me._TextBox_35.Name = "_TextBox_35"
        Me._TextBox_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_35.Size = New System.Drawing.Size(94, 13)
        Me._TextBox_35.TabIndex = 1161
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
        Me._TextBox_36.Location = New System.Drawing.Point(506, 952)
        Me._TextBox_36.MaxLength = 0
        Me._TextBox_36.Name = "_TextBox_36"
        Me._TextBox_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_36.Size = New System.Drawing.Size(260, 13)
        Me._TextBox_36.TabIndex = 1162
        '
        '_Check_52
        '
        Me._Check_52.BackColor = System.Drawing.Color.White
        Me._Check_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_52.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_52, CType(52, Short))
        Me._Check_52.Location = New System.Drawing.Point(-22, -7)
        Me._Check_52.Name = "_Check_52"
        Me._Check_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_52.Size = New System.Drawing.Size(13, 13)
        Me._Check_52.TabIndex = 1163
        Me._Check_52.UseVisualStyleBackColor = False
        '
        '_Check_53
        '
        Me._Check_53.BackColor = System.Drawing.Color.White
        Me._Check_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_53.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_53, CType(53, Short))
        Me._Check_53.Location = New System.Drawing.Point(-22, -7)
        Me._Check_53.Name = "_Check_53"
        Me._Check_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_53.Size = New System.Drawing.Size(13, 13)
        Me._Check_53.TabIndex = 1164
        Me._Check_53.UseVisualStyleBackColor = False
        '
        '_Check_54
        '
        Me._Check_54.BackColor = System.Drawing.Color.White
        Me._Check_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_54.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_54, CType(54, Short))
        Me._Check_54.Location = New System.Drawing.Point(-22, -7)
        Me._Check_54.Name = "_Check_54"
        Me._Check_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_54.Size = New System.Drawing.Size(13, 13)
        Me._Check_54.TabIndex = 1165
        Me._Check_54.UseVisualStyleBackColor = False
        '
        '_Check_55
        '
        Me._Check_55.BackColor = System.Drawing.Color.White
        Me._Check_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_55.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_55, CType(55, Short))
        Me._Check_55.Location = New System.Drawing.Point(-22, -7)
        Me._Check_55.Name = "_Check_55"
        Me._Check_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_55.Size = New System.Drawing.Size(13, 13)
        Me._Check_55.TabIndex = 1166
        Me._Check_55.UseVisualStyleBackColor = False
        '
        '_Check_56
        '
        Me._Check_56.BackColor = System.Drawing.Color.White
        Me._Check_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_56, CType(56, Short))
        Me._Check_56.Location = New System.Drawing.Point(-22, -7)
        Me._Check_56.Name = "_Check_56"
        Me._Check_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_56.Size = New System.Drawing.Size(13, 13)
        Me._Check_56.TabIndex = 1167
        Me._Check_56.UseVisualStyleBackColor = False
        '
        '_Check_57
        '
        Me._Check_57.BackColor = System.Drawing.Color.White
        Me._Check_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_57, CType(57, Short))
        Me._Check_57.Location = New System.Drawing.Point(-22, -7)
        Me._Check_57.Name = "_Check_57"
        Me._Check_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_57.Size = New System.Drawing.Size(13, 13)
        Me._Check_57.TabIndex = 1168
        Me._Check_57.UseVisualStyleBackColor = False
        '
        '_Check_58
        '
        Me._Check_58.BackColor = System.Drawing.Color.White
        Me._Check_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_58, CType(58, Short))
        Me._Check_58.Location = New System.Drawing.Point(-22, -7)
        Me._Check_58.Name = "_Check_58"
        Me._Check_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_58.Size = New System.Drawing.Size(13, 13)
        Me._Check_58.TabIndex = 1169
        Me._Check_58.UseVisualStyleBackColor = False
        '
        '_Check_59
        '
        Me._Check_59.BackColor = System.Drawing.Color.White
        Me._Check_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_59, CType(59, Short))
        Me._Check_59.Location = New System.Drawing.Point(-22, -7)
        Me._Check_59.Name = "_Check_59"
        Me._Check_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_59.Size = New System.Drawing.Size(13, 13)
        Me._Check_59.TabIndex = 1170
        Me._Check_59.UseVisualStyleBackColor = False
        '
        'shpBorder
        '
        Me.shpBorder.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.shpBorder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shpBorder.Location = New System.Drawing.Point(2, 21)
        Me.shpBorder.Name = "shpBorder"
        Me.shpBorder.Size = New System.Drawing.Size(19, 19)
        Me.shpBorder.TabIndex = 1172
        Me.shpBorder.Visible = False
        '
        '_ctlLabel_1
        '
        Me._ctlLabel_1.AutoSize = True
        Me._ctlLabel_1.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1, CType(1, Short))
        Me._ctlLabel_1.Location = New System.Drawing.Point(-22, -7)
        Me._ctlLabel_1.Name = "_ctlLabel_1"
        Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_1.TabIndex = 0
        '
        '_ctlLabel_2
        '
        Me._ctlLabel_2.AutoSize = True
        Me._ctlLabel_2.BackColor = System.Drawing.Color.White
        Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_2, CType(2, Short))
        Me._ctlLabel_2.Location = New System.Drawing.Point(-22, -7)
        Me._ctlLabel_2.Name = "_ctlLabel_2"
        Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_2.TabIndex = 1
        '
        '_ctlLabel_3
        '
        Me._ctlLabel_3.AutoSize = True
        Me._ctlLabel_3.BackColor = System.Drawing.Color.White
        Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_3, CType(3, Short))
        Me._ctlLabel_3.Location = New System.Drawing.Point(-22, -7)
        Me._ctlLabel_3.Name = "_ctlLabel_3"
        Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_3.TabIndex = 2
        '
        '_ctlLabel_4
        '
        Me._ctlLabel_4.AutoSize = True
        Me._ctlLabel_4.BackColor = System.Drawing.Color.White
        Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_4, CType(4, Short))
        Me._ctlLabel_4.Location = New System.Drawing.Point(-22, -7)
        Me._ctlLabel_4.Name = "_ctlLabel_4"
        Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_4.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_4.TabIndex = 3
        '
        '_ctlLabel_5
        '
        Me._ctlLabel_5.AutoSize = True
        Me._ctlLabel_5.BackColor = System.Drawing.Color.White
        Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_5, CType(5, Short))
        Me._ctlLabel_5.Location = New System.Drawing.Point(-22, -7)
        Me._ctlLabel_5.Name = "_ctlLabel_5"
        Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_5.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_5.TabIndex = 4
        '
        '_ctlLabel_6
        '
        Me._ctlLabel_6.AutoSize = True
        Me._ctlLabel_6.BackColor = System.Drawing.Color.White
        Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_6, CType(6, Short))
        Me._ctlLabel_6.Location = New System.Drawing.Point(-22, -7)
        Me._ctlLabel_6.Name = "_ctlLabel_6"
        Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_6.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_6.TabIndex = 5
        '
        '_ctlLine_1
        '
        Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
        Me._ctlLine_1.Location = New System.Drawing.Point(2, 15)
        Me._ctlLine_1.Name = "_ctlLine_1"
        Me._ctlLine_1.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_1.TabIndex = 1173
        '
        '_ctlLine_2
        '
        Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
        Me._ctlLine_2.Location = New System.Drawing.Point(2, 15)
        Me._ctlLine_2.Name = "_ctlLine_2"
        Me._ctlLine_2.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_2.TabIndex = 1174
        '
        '_ctlLine_3
        '
        Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
    End Sub

End Class
