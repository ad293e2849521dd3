Partial Class frmGarageP1
    Inherits frmLegacyACORDForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '_TextBox_126
        Me._TextBox_126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_126.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_126.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_126, CType(126, Short))
        Me._TextBox_126.Location = New System.Drawing.Point(644, 867)
        Me._TextBox_126.MaxLength = 0
        Me._TextBox_126.Name = "_TextBox_126"
        Me._TextBox_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_126.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_126.TabIndex = 167
        '_TextBox_127
        Me._TextBox_127.AcceptsReturn = True
        Me._TextBox_127.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_127.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_127.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_127.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_127, CType(127, Short))
        Me._TextBox_127.Location = New System.Drawing.Point(702, 867)
        Me._TextBox_127.MaxLength = 0
        Me._TextBox_127.Name = "_TextBox_127"
        Me._TextBox_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_127.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_127.TabIndex = 168
        '_TextBox_128
        Me._TextBox_128.AcceptsReturn = True
        Me._TextBox_128.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_128.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_128.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_128.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_128, CType(128, Short))
        Me._TextBox_128.Location = New System.Drawing.Point(740, 867)
        Me._TextBox_128.MaxLength = 0
        Me._TextBox_128.Name = "_TextBox_128"
        Me._TextBox_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_128.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_128.TabIndex = 169
        '_TextBox_129
        Me._TextBox_129.AcceptsReturn = True
        Me._TextBox_129.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_129.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_129.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_129.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_129, CType(129, Short))
        Me._TextBox_129.Location = New System.Drawing.Point(39, 875)
        Me._TextBox_129.MaxLength = 0
        Me._TextBox_129.Name = "_TextBox_129"
        Me._TextBox_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_129.Size = New System.Drawing.Size(250, 13)
        Me._TextBox_129.TabIndex = 158
        '_TextBox_130
        Me._TextBox_130.AcceptsReturn = True
        Me._TextBox_130.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_130.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_130.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_130.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_130, CType(130, Short))
        Me._TextBox_130.Location = New System.Drawing.Point(491, 875)
        Me._TextBox_130.MaxLength = 0
        Me._TextBox_130.Name = "_TextBox_130"
        Me._TextBox_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_130.Size = New System.Drawing.Size(116, 13)
        Me._TextBox_130.TabIndex = 165
        '_TextBox_131
        Me._TextBox_131.AcceptsReturn = True
        Me._TextBox_131.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_131.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_131.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_131.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_131, CType(131, Short))
        Me._TextBox_131.Location = New System.Drawing.Point(39, 891)
        Me._TextBox_131.MaxLength = 0
        Me._TextBox_131.Name = "_TextBox_131"
        Me._TextBox_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_131.Size = New System.Drawing.Size(250, 13)
        Me._TextBox_131.TabIndex = 171
        '_TextBox_132
        Me._TextBox_132.AcceptsReturn = True
        Me._TextBox_132.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_132.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_132.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_132.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_132, CType(132, Short))
        Me._TextBox_132.Location = New System.Drawing.Point(491, 891)
        Me._TextBox_132.MaxLength = 0
        Me._TextBox_132.Name = "_TextBox_132"
        Me._TextBox_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_132.Size = New System.Drawing.Size(116, 13)
        Me._TextBox_132.TabIndex = 178
        '_TextBox_133
        Me._TextBox_133.AcceptsReturn = True
        Me._TextBox_133.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_133.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_133.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_133.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_133, CType(133, Short))
        Me._TextBox_133.Location = New System.Drawing.Point(6, 899)
        Me._TextBox_133.MaxLength = 0
        Me._TextBox_133.Name = "_TextBox_133"
        Me._TextBox_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_133.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_133.TabIndex = 170
        '_ctlCheck_38
        Me._ctlCheck_38.BackColor = System.Drawing.Color.White
        Me._ctlCheck_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_38, CType(38, Short))
        Me._ctlCheck_38.Location = New System.Drawing.Point(746, 450)
        Me._ctlCheck_38.Name = "_ctlCheck_38"
        Me._ctlCheck_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_38.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_38.TabIndex = 703
        Me._ctlCheck_38.UseVisualStyleBackColor = False
        Me._ctlCheck_38.Visible = False
        '_TextBox_134
        Me._TextBox_134.AcceptsReturn = True
        Me._TextBox_134.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_134.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_134.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_134.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_134, CType(134, Short))
        Me._TextBox_134.Location = New System.Drawing.Point(318, 899)
        Me._TextBox_134.MaxLength = 0
        Me._TextBox_134.Name = "_TextBox_134"
        Me._TextBox_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_134.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_134.TabIndex = 174
        '_TextBox_135
        Me._TextBox_135.AcceptsReturn = True
        Me._TextBox_135.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_135.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_135.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_135.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_135, CType(135, Short))
        Me._TextBox_135.Location = New System.Drawing.Point(347, 899)
        Me._TextBox_135.MaxLength = 0
        Me._TextBox_135.Name = "_TextBox_135"
        Me._TextBox_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_135.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_135.TabIndex = 175
        '_TextBox_136
        Me._TextBox_136.AcceptsReturn = True
        Me._TextBox_136.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_136.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_136.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_136.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_136, CType(136, Short))
        Me._TextBox_136.Location = New System.Drawing.Point(433, 899)
        Me._TextBox_136.MaxLength = 0
        Me._TextBox_136.Name = "_TextBox_136"
        Me._TextBox_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_136.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_136.TabIndex = 176
        '_TextBox_137
        Me._TextBox_137.AcceptsReturn = True
        Me._TextBox_137.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_137.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_137.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_137.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_137, CType(137, Short))
        Me._TextBox_137.Location = New System.Drawing.Point(462, 899)
        Me._TextBox_137.MaxLength = 0
        Me._TextBox_137.Name = "_TextBox_137"
        Me._TextBox_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_137.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_137.TabIndex = 177
        '_TextBox_138
        Me._TextBox_138.AcceptsReturn = True
        Me._TextBox_138.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_138.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_138.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_138.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_138, CType(138, Short))
        Me._TextBox_138.Location = New System.Drawing.Point(615, 899)
        Me._TextBox_138.MaxLength = 0
        Me._TextBox_138.Name = "_TextBox_138"
        Me._TextBox_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_138.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_138.TabIndex = 180
        '_TextBox_139
        Me._TextBox_139.AcceptsReturn = True
        Me._TextBox_139.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_139.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_139.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_139, CType(139, Short))
        Me._TextBox_139.Location = New System.Drawing.Point(644, 899)
        Me._TextBox_139.MaxLength = 0
        Me._TextBox_139.Name = "_TextBox_139"
        Me._TextBox_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_139.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_139.TabIndex = 181
        '_TextBox_140
        Me._TextBox_140.AcceptsReturn = True
        Me._TextBox_140.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_140.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_140.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_140.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_140.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_140, CType(140, Short))
        Me._TextBox_140.Location = New System.Drawing.Point(702, 899)
        Me._TextBox_140.MaxLength = 0
        Me._TextBox_140.Name = "_TextBox_140"
        Me._TextBox_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_140.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_140.TabIndex = 182
        '_TextBox_141
        Me._TextBox_141.AcceptsReturn = True
        Me._TextBox_141.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_141.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_141.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_141.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_141, CType(141, Short))
        Me._TextBox_141.Location = New System.Drawing.Point(740, 899)
        Me._TextBox_141.MaxLength = 0
        Me._TextBox_141.Name = "_TextBox_141"
        Me._TextBox_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_141.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_141.TabIndex = 183
        '_TextBox_142
        Me._TextBox_142.AcceptsReturn = True
        Me._TextBox_142.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_142.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_142.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_142.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_142, CType(142, Short))
        Me._TextBox_142.Location = New System.Drawing.Point(39, 908)
        Me._TextBox_142.MaxLength = 0
        Me._TextBox_142.Name = "_TextBox_142"
        Me._TextBox_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_142.Size = New System.Drawing.Size(250, 13)
        Me._TextBox_142.TabIndex = 172
        '_TextBox_143
        Me._TextBox_143.AcceptsReturn = True
        Me._TextBox_143.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_143.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_143.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_143.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_143, CType(143, Short))
        Me._TextBox_143.Location = New System.Drawing.Point(491, 906)
        Me._TextBox_143.MaxLength = 0
        Me._TextBox_143.Name = "_TextBox_143"
        Me._TextBox_143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_143.Size = New System.Drawing.Size(116, 13)
        Me._TextBox_143.TabIndex = 179
        '_TextBox_144
        Me._TextBox_144.AcceptsReturn = True
        Me._TextBox_144.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_144.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_144.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_144.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_144, CType(144, Short))
        Me._TextBox_144.Location = New System.Drawing.Point(39, 923)
        Me._TextBox_144.MaxLength = 0
        Me._TextBox_144.Name = "_TextBox_144"
        Me._TextBox_144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_144.Size = New System.Drawing.Size(250, 13)
        Me._TextBox_144.TabIndex = 185
        '_TextBox_145
        Me._TextBox_145.AcceptsReturn = True
        Me._TextBox_145.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_145.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_145.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_145.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_145, CType(145, Short))
        Me._TextBox_145.Location = New System.Drawing.Point(491, 923)
        Me._TextBox_145.MaxLength = 0
        Me._TextBox_145.Name = "_TextBox_145"
        Me._TextBox_145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_145.Size = New System.Drawing.Size(116, 13)
        Me._TextBox_145.TabIndex = 192
        '_TextBox_146
        Me._TextBox_146.AcceptsReturn = True
        Me._TextBox_146.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_146.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_146.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_146.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_146, CType(146, Short))
        Me._TextBox_146.Location = New System.Drawing.Point(6, 932)
        Me._TextBox_146.MaxLength = 0
        Me._TextBox_146.Name = "_TextBox_146"
        Me._TextBox_146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_146.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_146.TabIndex = 184
        '_ctlCheck_39
        Me._ctlCheck_39.BackColor = System.Drawing.Color.White
        Me._ctlCheck_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_39, CType(39, Short))
        Me._ctlCheck_39.Location = New System.Drawing.Point(746, 483)
        Me._ctlCheck_39.Name = "_ctlCheck_39"
        Me._ctlCheck_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_39.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_39.TabIndex = 704
        Me._ctlCheck_39.UseVisualStyleBackColor = False
        Me._ctlCheck_39.Visible = False
        '_TextBox_147
        Me._TextBox_147.AcceptsReturn = True
        Me._TextBox_147.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_147.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_147.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_147.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_147, CType(147, Short))
        Me._TextBox_147.Location = New System.Drawing.Point(318, 932)
        Me._TextBox_147.MaxLength = 0
        Me._TextBox_147.Name = "_TextBox_147"
        Me._TextBox_147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_147.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_147.TabIndex = 188
        '_TextBox_148
        Me._TextBox_148.AcceptsReturn = True
        Me._TextBox_148.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_148.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_148.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_148.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_148, CType(148, Short))
        Me._TextBox_148.Location = New System.Drawing.Point(347, 932)
        Me._TextBox_148.MaxLength = 0
        Me._TextBox_148.Name = "_TextBox_148"
        Me._TextBox_148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_148.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_148.TabIndex = 189
        '_TextBox_149
        Me._TextBox_149.AcceptsReturn = True
        Me._TextBox_149.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_149.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_149.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_149.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_149, CType(149, Short))
        Me._TextBox_149.Location = New System.Drawing.Point(433, 932)
        Me._TextBox_149.MaxLength = 0
        Me._TextBox_149.Name = "_TextBox_149"
        Me._TextBox_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_149.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_149.TabIndex = 190
        '_TextBox_150
        Me._TextBox_150.AcceptsReturn = True
        Me._TextBox_150.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_150.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_150.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_150.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_150, CType(150, Short))
        Me._TextBox_150.Location = New System.Drawing.Point(462, 932)
        Me._TextBox_150.MaxLength = 0
        Me._TextBox_150.Name = "_TextBox_150"
        Me._TextBox_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_150.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_150.TabIndex = 191
        '_TextBox_151
        Me._TextBox_151.AcceptsReturn = True
        Me._TextBox_151.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_151.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_151.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_151.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_151.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_151, CType(151, Short))
        Me._TextBox_151.Location = New System.Drawing.Point(615, 932)
        Me._TextBox_151.MaxLength = 0
        Me._TextBox_151.Name = "_TextBox_151"
        Me._TextBox_151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_151.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_151.TabIndex = 194
        '_TextBox_152
        Me._TextBox_152.AcceptsReturn = True
        Me._TextBox_152.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_152.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_152.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_152.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_152.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_152, CType(152, Short))
        Me._TextBox_152.Location = New System.Drawing.Point(644, 932)
        Me._TextBox_152.MaxLength = 0
        Me._TextBox_152.Name = "_TextBox_152"
        Me._TextBox_152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_152.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_152.TabIndex = 195
        '_TextBox_153
        Me._TextBox_153.AcceptsReturn = True
        Me._TextBox_153.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_153.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_153.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_153.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_153.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_153, CType(153, Short))
        Me._TextBox_153.Location = New System.Drawing.Point(702, 932)
        Me._TextBox_153.MaxLength = 0
        Me._TextBox_153.Name = "_TextBox_153"
        Me._TextBox_153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_153.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_153.TabIndex = 196
        '_TextBox_154
        Me._TextBox_154.AcceptsReturn = True
        Me._TextBox_154.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_154.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_154.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_154.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_154.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_154, CType(154, Short))
        Me._TextBox_154.Location = New System.Drawing.Point(740, 932)
        Me._TextBox_154.MaxLength = 0
        Me._TextBox_154.Name = "_TextBox_154"
        Me._TextBox_154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_154.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_154.TabIndex = 197
        '_TextBox_155
        Me._TextBox_155.AcceptsReturn = True
        Me._TextBox_155.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_155.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_155.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_155.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_155.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_155, CType(155, Short))
        Me._TextBox_155.Location = New System.Drawing.Point(39, 939)
        Me._TextBox_155.MaxLength = 0
        Me._TextBox_155.Name = "_TextBox_155"
        Me._TextBox_155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_155.Size = New System.Drawing.Size(250, 13)
        Me._TextBox_155.TabIndex = 186
        '_TextBox_156
        Me._TextBox_156.AcceptsReturn = True
        Me._TextBox_156.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_156.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_156.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_156.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_156.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_156, CType(156, Short))
        Me._TextBox_156.Location = New System.Drawing.Point(491, 939)
        Me._TextBox_156.MaxLength = 0
        Me._TextBox_156.Name = "_TextBox_156"
        Me._TextBox_156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_156.Size = New System.Drawing.Size(116, 13)
        Me._TextBox_156.TabIndex = 193
        '_TextBox_157
        Me._TextBox_157.AcceptsReturn = True
        Me._TextBox_157.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_157.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_157.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_157.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_157.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_157, CType(157, Short))
        Me._TextBox_157.Location = New System.Drawing.Point(39, 956)
        Me._TextBox_157.MaxLength = 0
        Me._TextBox_157.Name = "_TextBox_157"
        Me._TextBox_157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_157.Size = New System.Drawing.Size(250, 13)
        Me._TextBox_157.TabIndex = 199
        '_TextBox_158
        Me._TextBox_158.AcceptsReturn = True
        Me._TextBox_158.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_158.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_158.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_158.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_158.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_158, CType(158, Short))
        Me._TextBox_158.Location = New System.Drawing.Point(491, 956)
        Me._TextBox_158.MaxLength = 0
        Me._TextBox_158.Name = "_TextBox_158"
        Me._TextBox_158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_158.Size = New System.Drawing.Size(116, 13)
        Me._TextBox_158.TabIndex = 206
        '_TextBox_159
        Me._TextBox_159.AcceptsReturn = True
        Me._TextBox_159.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_159.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_159.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_159.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_159.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_159, CType(159, Short))
        Me._TextBox_159.Location = New System.Drawing.Point(6, 963)
        Me._TextBox_159.MaxLength = 0
        Me._TextBox_159.Name = "_TextBox_159"
        Me._TextBox_159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_159.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_159.TabIndex = 198
        '_ctlCheck_40
        Me._ctlCheck_40.BackColor = System.Drawing.Color.White
        Me._ctlCheck_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_40, CType(40, Short))
        Me._ctlCheck_40.Location = New System.Drawing.Point(746, 513)
        Me._ctlCheck_40.Name = "_ctlCheck_40"
        Me._ctlCheck_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_40.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_40.TabIndex = 705
        Me._ctlCheck_40.UseVisualStyleBackColor = False
        Me._ctlCheck_40.Visible = False
        '_TextBox_160
        Me._TextBox_160.AcceptsReturn = True
        Me._TextBox_160.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_160.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_160.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_160.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_160.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_160, CType(160, Short))
        Me._TextBox_160.Location = New System.Drawing.Point(318, 963)
        Me._TextBox_160.MaxLength = 0
        Me._TextBox_160.Name = "_TextBox_160"
        Me._TextBox_160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_160.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_160.TabIndex = 202
        '_TextBox_161
        Me._TextBox_161.AcceptsReturn = True
        Me._TextBox_161.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_161.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_161.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_161.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_161.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_161, CType(161, Short))
        Me._TextBox_161.Location = New System.Drawing.Point(347, 963)
        Me._TextBox_161.MaxLength = 0
        Me._TextBox_161.Name = "_TextBox_161"
        Me._TextBox_161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_161.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_161.TabIndex = 203
        '_TextBox_162
        Me._TextBox_162.AcceptsReturn = True
        Me._TextBox_162.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_162.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_162.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_162.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_162.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_162, CType(162, Short))
        Me._TextBox_162.Location = New System.Drawing.Point(433, 963)
        Me._TextBox_162.MaxLength = 0
        Me._TextBox_162.Name = "_TextBox_162"
        Me._TextBox_162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_162.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_162.TabIndex = 204
        '_TextBox_163
        Me._TextBox_163.AcceptsReturn = True
        Me._TextBox_163.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_163.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_163.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_163.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_163.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_163, CType(163, Short))
        Me._TextBox_163.Location = New System.Drawing.Point(461, 963)
        Me._TextBox_163.MaxLength = 0
        Me._TextBox_163.Name = "_TextBox_163"
        Me._TextBox_163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_163.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_163.TabIndex = 205
        '_TextBox_164
        Me._TextBox_164.AcceptsReturn = True
        Me._TextBox_164.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_164.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_164.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_164.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_164.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_164, CType(164, Short))
        Me._TextBox_164.Location = New System.Drawing.Point(615, 963)
        Me._TextBox_164.MaxLength = 0
        Me._TextBox_164.Name = "_TextBox_164"
        Me._TextBox_164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_164.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_164.TabIndex = 208
        '_TextBox_165
        Me._TextBox_165.AcceptsReturn = True
        Me._TextBox_165.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_165.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_165.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_165.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_165.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_165, CType(165, Short))
        Me._TextBox_165.Location = New System.Drawing.Point(644, 963)
        Me._TextBox_165.MaxLength = 0
        Me._TextBox_165.Name = "_TextBox_165"
        Me._TextBox_165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_165.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_165.TabIndex = 209
        '_TextBox_166
        Me._TextBox_166.AcceptsReturn = True
        Me._TextBox_166.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_166.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_166.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_166.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_166.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_166, CType(166, Short))
        Me._TextBox_166.Location = New System.Drawing.Point(702, 963)
        Me._TextBox_166.MaxLength = 0
        Me._TextBox_166.Name = "_TextBox_166"
        Me._TextBox_166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_166.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_166.TabIndex = 210
        '_TextBox_167
        Me._TextBox_167.AcceptsReturn = True
        Me._TextBox_167.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_167.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_167.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_167.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_167.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_167, CType(167, Short))
        Me._TextBox_167.Location = New System.Drawing.Point(740, 963)
        Me._TextBox_167.MaxLength = 0
        Me._TextBox_167.Name = "_TextBox_167"
        Me._TextBox_167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_167.Size = New System.Drawing.Size(20, 13)
        Me._TextBox_167.TabIndex = 211
        '_TextBox_168
        Me._TextBox_168.AcceptsReturn = True
        Me._TextBox_168.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_168.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_168.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_168.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_168.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_168, CType(168, Short))
        Me._TextBox_168.Location = New System.Drawing.Point(39, 971)
        Me._TextBox_168.MaxLength = 0
        Me._TextBox_168.Name = "_TextBox_168"
        Me._TextBox_168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_168.Size = New System.Drawing.Size(250, 13)
        Me._TextBox_168.TabIndex = 200
        '_TextBox_169
        Me._TextBox_169.AcceptsReturn = True
        Me._TextBox_169.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_169.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_169.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_169.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_169.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_169, CType(169, Short))
        Me._TextBox_169.Location = New System.Drawing.Point(491, 971)
        Me._TextBox_169.MaxLength = 0
        Me._TextBox_169.Name = "_TextBox_169"
        Me._TextBox_169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_169.Size = New System.Drawing.Size(116, 13)
        Me._TextBox_169.TabIndex = 207
        'shpBorder
        Me.shpBorder.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.shpBorder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shpBorder.Location = New System.Drawing.Point(341, 200)
        Me.shpBorder.Name = "shpBorder"
        Me.shpBorder.Size = New System.Drawing.Size(19, 19)
        Me.shpBorder.TabIndex = 708
        Me.shpBorder.Visible = False
        '_ctlLine_0
        Me._ctlLine_0.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_0, CType(0, Short))
        Me._ctlLine_0.Location = New System.Drawing.Point(102, 555)
        Me._ctlLine_0.Name = "_ctlLine_0"
        Me._ctlLine_0.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_0.TabIndex = 709
        '_ctlLine_1
        Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
        Me._ctlLine_1.Location = New System.Drawing.Point(654, 10)
        Me._ctlLine_1.Name = "_ctlLine_1"
        Me._ctlLine_1.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_1.TabIndex = 710
        '_ctlLine_2
        Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
        Me._ctlLine_2.Location = New System.Drawing.Point(1, 42)
        Me._ctlLine_2.Name = "_ctlLine_2"
        Me._ctlLine_2.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_2.TabIndex = 711
        '_ctlLine_3
        Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_3, CType(3, Short))
        Me._ctlLine_3.Location = New System.Drawing.Point(769, 10)
        Me._ctlLine_3.Name = "_ctlLine_3"
        Me._ctlLine_3.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_3.TabIndex = 712
        '_ctlLine_4
        Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_4, CType(4, Short))
        Me._ctlLine_4.Location = New System.Drawing.Point(1, 42)
        Me._ctlLine_4.Name = "_ctlLine_4"
        Me._ctlLine_4.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_4.TabIndex = 713
        '_ctlLine_5
        Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_5, CType(5, Short))
        Me._ctlLine_5.Location = New System.Drawing.Point(654, 10)
        Me._ctlLine_5.Name = "_ctlLine_5"
        Me._ctlLine_5.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_5.TabIndex = 714
        '_ctlLine_6
        Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_6, CType(6, Short))
        Me._ctlLine_6.Location = New System.Drawing.Point(654, 10)
        Me._ctlLine_6.Name = "_ctlLine_6"
        Me._ctlLine_6.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_6.TabIndex = 715
        '_ctlLine_7
        Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_7, CType(7, Short))
        Me._ctlLine_7.Location = New System.Drawing.Point(769, 10)
        Me._ctlLine_7.Name = "_ctlLine_7"
        Me._ctlLine_7.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_7.TabIndex = 716
        '_ctlLine_8
        Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_8, CType(8, Short))
        Me._ctlLine_8.Location = New System.Drawing.Point(654, 42)
        Me._ctlLine_8.Name = "_ctlLine_8"
        Me._ctlLine_8.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_8.TabIndex = 717
        '_ctlLine_9
        Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_9, CType(9, Short))
        Me._ctlLine_9.Location = New System.Drawing.Point(17, 34)
        Me._ctlLine_9.Name = "_ctlLine_9"
        Me._ctlLine_9.Size = New System.Drawing.Size(73, 1)
        Me._ctlLine_9.TabIndex = 718
        Me._ctlLine_9.Visible = False
        '_ctlLine_10
        Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_10, CType(10, Short))
        Me._ctlLine_10.Location = New System.Drawing.Point(1, 42)
        Me._ctlLine_10.Name = "_ctlLine_10"
        Me._ctlLine_10.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_10.TabIndex = 719
        '_ctlLine_11
        Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_11, CType(11, Short))
        Me._ctlLine_11.Location = New System.Drawing.Point(1, 42)
        Me._ctlLine_11.Name = "_ctlLine_11"
        Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_11.TabIndex = 720
        '_ctlLine_12
        Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_12, CType(12, Short))
        Me._ctlLine_12.Location = New System.Drawing.Point(1, 90)
        Me._ctlLine_12.Name = "_ctlLine_12"
        Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_12.TabIndex = 721
        '_ctlLine_13
        Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_13, CType(13, Short))
        Me._ctlLine_13.Location = New System.Drawing.Point(1, 138)
        Me._ctlLine_13.Name = "_ctlLine_13"
        Me._ctlLine_13.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_13.TabIndex = 722
        '_ctlLine_14
        Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_14, CType(14, Short))
        Me._ctlLine_14.Location = New System.Drawing.Point(303, 42)
        Me._ctlLine_14.Name = "_ctlLine_14"
        Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_14.TabIndex = 723
        '_ctlLine_15
        Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_15, CType(15, Short))
        Me._ctlLine_15.Location = New System.Drawing.Point(303, 90)
        Me._ctlLine_15.Name = "_ctlLine_15"
        Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_15.TabIndex = 724
        '_ctlLine_16
        Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_16, CType(16, Short))
        Me._ctlLine_16.Location = New System.Drawing.Point(303, 138)
        Me._ctlLine_16.Name = "_ctlLine_16"
        Me._ctlLine_16.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_16.TabIndex = 725
        '_ctlLine_17
        Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_17, CType(17, Short))
        Me._ctlLine_17.Location = New System.Drawing.Point(1, 170)
        Me._ctlLine_17.Name = "_ctlLine_17"
        Me._ctlLine_17.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_17.TabIndex = 726
        '_ctlLine_18
        Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_18, CType(18, Short))
        Me._ctlLine_18.Location = New System.Drawing.Point(63, 42)
        Me._ctlLine_18.Name = "_ctlLine_18"
        Me._ctlLine_18.Size = New System.Drawing.Size(240, 1)
        Me._ctlLine_18.TabIndex = 727
        '_ctlLine_19
        Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_19, CType(19, Short))
        Me._ctlLine_19.Location = New System.Drawing.Point(63, 42)
        Me._ctlLine_19.Name = "_ctlLine_19"
        Me._ctlLine_19.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_19.TabIndex = 728
        '_ctlLine_20
        Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_20, CType(20, Short))
        Me._ctlLine_20.Location = New System.Drawing.Point(303, 42)
        Me._ctlLine_20.Name = "_ctlLine_20"
        Me._ctlLine_20.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_20.TabIndex = 729
        '_ctlLine_21
        Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_21, CType(21, Short))
        Me._ctlLine_21.Location = New System.Drawing.Point(63, 58)
        Me._ctlLine_21.Name = "_ctlLine_21"
        Me._ctlLine_21.Size = New System.Drawing.Size(240, 1)
        Me._ctlLine_21.TabIndex = 730
        '_ctlLine_22
        Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_22, CType(22, Short))
        Me._ctlLine_22.Location = New System.Drawing.Point(303, 42)
        Me._ctlLine_22.Name = "_ctlLine_22"
        Me._ctlLine_22.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_22.TabIndex = 731
        '_ctlLine_23
        Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_23, CType(23, Short))
        Me._ctlLine_23.Location = New System.Drawing.Point(303, 42)
        Me._ctlLine_23.Name = "_ctlLine_23"
        Me._ctlLine_23.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_23.TabIndex = 732
        '_ctlLine_24
        Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_24, CType(24, Short))
        Me._ctlLine_24.Location = New System.Drawing.Point(303, 90)
        Me._ctlLine_24.Name = "_ctlLine_24"
        Me._ctlLine_24.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_24.TabIndex = 733
        '_ctlLine_25
        Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
        Me._ctlLine_25.Location = New System.Drawing.Point(303, 138)
        Me._ctlLine_25.Name = "_ctlLine_25"
        Me._ctlLine_25.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_25.TabIndex = 734
        '_ctlLine_26
        Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_26, CType(26, Short))
        Me._ctlLine_26.Location = New System.Drawing.Point(769, 43)
        Me._ctlLine_26.Name = "_ctlLine_26"
        Me._ctlLine_26.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_26.TabIndex = 735
        '_ctlLine_27
        Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
        Me._ctlLine_27.Location = New System.Drawing.Point(769, 89)
        Me._ctlLine_27.Name = "_ctlLine_27"
        Me._ctlLine_27.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_27.TabIndex = 736
        '_ctlLine_28
        Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
        Me._ctlLine_28.Location = New System.Drawing.Point(769, 138)
        Me._ctlLine_28.Name = "_ctlLine_28"
        Me._ctlLine_28.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_28.TabIndex = 737
        '_ctlLine_29
        Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
        Me._ctlLine_29.Location = New System.Drawing.Point(303, 170)
        Me._ctlLine_29.Name = "_ctlLine_29"
        Me._ctlLine_29.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_29.TabIndex = 738
        '_ctlLine_30
        Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_30, CType(30, Short))
        Me._ctlLine_30.Location = New System.Drawing.Point(303, 42)
        Me._ctlLine_30.Name = "_ctlLine_30"
        Me._ctlLine_30.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_30.TabIndex = 739
        '_ctlLine_31
        Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_31, CType(31, Short))
        Me._ctlLine_31.Location = New System.Drawing.Point(303, 42)
        Me._ctlLine_31.Name = "_ctlLine_31"
        Me._ctlLine_31.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_31.TabIndex = 740
        '_ctlLine_32
        Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_32, CType(32, Short))
        Me._ctlLine_32.Location = New System.Drawing.Point(769, 42)
        Me._ctlLine_32.Name = "_ctlLine_32"
        Me._ctlLine_32.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_32.TabIndex = 741
        '_ctlLine_33
        Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_33, CType(33, Short))
        Me._ctlLine_33.Location = New System.Drawing.Point(303, 90)
        Me._ctlLine_33.Name = "_ctlLine_33"
        Me._ctlLine_33.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_33.TabIndex = 742
        '_ctlLine_34
        Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_34, CType(34, Short))
        Me._ctlLine_34.Location = New System.Drawing.Point(63, 58)
        Me._ctlLine_34.Name = "_ctlLine_34"
        Me._ctlLine_34.Size = New System.Drawing.Size(240, 1)
        Me._ctlLine_34.TabIndex = 743
        '_ctlLine_35
        Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_35, CType(35, Short))
        Me._ctlLine_35.Location = New System.Drawing.Point(63, 58)
        Me._ctlLine_35.Name = "_ctlLine_35"
        Me._ctlLine_35.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_35.TabIndex = 744
        '_ctlLine_36
        Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_36, CType(36, Short))
        Me._ctlLine_36.Location = New System.Drawing.Point(303, 58)
        Me._ctlLine_36.Name = "_ctlLine_36"
        Me._ctlLine_36.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_36.TabIndex = 745
        '_ctlLine_37
        Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_37, CType(37, Short))
        Me._ctlLine_37.Location = New System.Drawing.Point(63, 74)
        Me._ctlLine_37.Name = "_ctlLine_37"
        Me._ctlLine_37.Size = New System.Drawing.Size(240, 1)
        Me._ctlLine_37.TabIndex = 746
        '_ctlLine_38
        Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_38, CType(38, Short))
        Me._ctlLine_38.Location = New System.Drawing.Point(303, 90)
        Me._ctlLine_38.Name = "_ctlLine_38"
        Me._ctlLine_38.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_38.TabIndex = 747
        '_ctlLine_39
        Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_39, CType(39, Short))
        Me._ctlLine_39.Location = New System.Drawing.Point(303, 90)
        Me._ctlLine_39.Name = "_ctlLine_39"
        Me._ctlLine_39.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_39.TabIndex = 748
        '_ctlLine_40
        Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_40, CType(40, Short))
        Me._ctlLine_40.Location = New System.Drawing.Point(390, 90)
        Me._ctlLine_40.Name = "_ctlLine_40"
        Me._ctlLine_40.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_40.TabIndex = 749
        '_ctlLine_41
        Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_41, CType(41, Short))
        Me._ctlLine_41.Location = New System.Drawing.Point(303, 122)
        Me._ctlLine_41.Name = "_ctlLine_41"
        Me._ctlLine_41.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_41.TabIndex = 750
        '_ctlLine_42
        Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_42, CType(42, Short))
        Me._ctlLine_42.Location = New System.Drawing.Point(390, 90)
        Me._ctlLine_42.Name = "_ctlLine_42"
        Me._ctlLine_42.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_42.TabIndex = 751
        '_ctlLine_43
        Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_43, CType(43, Short))
        Me._ctlLine_43.Location = New System.Drawing.Point(390, 90)
        Me._ctlLine_43.Name = "_ctlLine_43"
        Me._ctlLine_43.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_43.TabIndex = 752
        '_ctlLine_44
        Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_44, CType(44, Short))
        Me._ctlLine_44.Location = New System.Drawing.Point(476, 90)
        Me._ctlLine_44.Name = "_ctlLine_44"
        Me._ctlLine_44.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_44.TabIndex = 753
        '_ctlLine_45
        Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_45, CType(45, Short))
        Me._ctlLine_45.Location = New System.Drawing.Point(390, 122)
        Me._ctlLine_45.Name = "_ctlLine_45"
        Me._ctlLine_45.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_45.TabIndex = 754
        '_ctlLine_46
        Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_46, CType(46, Short))
        Me._ctlLine_46.Location = New System.Drawing.Point(476, 90)
        Me._ctlLine_46.Name = "_ctlLine_46"
        Me._ctlLine_46.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_46.TabIndex = 755
        '_ctlLine_47
        Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_47, CType(47, Short))
        Me._ctlLine_47.Location = New System.Drawing.Point(476, 90)
        Me._ctlLine_47.Name = "_ctlLine_47"
        Me._ctlLine_47.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_47.TabIndex = 756
        '_ctlLine_48
        Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_48, CType(48, Short))
        Me._ctlLine_48.Location = New System.Drawing.Point(563, 90)
        Me._ctlLine_48.Name = "_ctlLine_48"
        Me._ctlLine_48.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_48.TabIndex = 757
        '_ctlLine_49
        Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_49, CType(49, Short))
        Me._ctlLine_49.Location = New System.Drawing.Point(476, 122)
        Me._ctlLine_49.Name = "_ctlLine_49"
    End Sub
End Class
