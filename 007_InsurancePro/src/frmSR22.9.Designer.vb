Partial Class frmSR22
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me._ctlLabel_124.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_124, CType(124, Short))
        Me._ctlLabel_124.Location = New System.Drawing.Point(422, 195)
        Me._ctlLabel_124.Name = "_ctlLabel_124"
        Me._ctlLabel_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_124.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_124.TabIndex = 122
        Me._ctlLabel_125.AutoSize = True
        Me._ctlLabel_125.BackColor = System.Drawing.Color.White
        Me._ctlLabel_125.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_125.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_125, CType(125, Short))
        Me._ctlLabel_125.Location = New System.Drawing.Point(430, 195)
        Me._ctlLabel_125.Name = "_ctlLabel_125"
        Me._ctlLabel_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_125.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_125.TabIndex = 123
        Me._ctlLabel_126.AutoSize = True
        Me._ctlLabel_126.BackColor = System.Drawing.Color.White
        Me._ctlLabel_126.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_126.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_126, CType(126, Short))
        Me._ctlLabel_126.Location = New System.Drawing.Point(460, 195)
        Me._ctlLabel_126.Name = "_ctlLabel_126"
        Me._ctlLabel_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_126.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_126.TabIndex = 124
        Me._ctlLabel_127.AutoSize = True
        Me._ctlLabel_127.BackColor = System.Drawing.Color.White
        Me._ctlLabel_127.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_127.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_127, CType(127, Short))
        Me._ctlLabel_127.Location = New System.Drawing.Point(472, 195)
        Me._ctlLabel_127.Name = "_ctlLabel_127"
        Me._ctlLabel_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_127.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_127.TabIndex = 125
        Me._ctlLabel_128.AutoSize = True
        Me._ctlLabel_128.BackColor = System.Drawing.Color.White
        Me._ctlLabel_128.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_128.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_128, CType(128, Short))
        Me._ctlLabel_128.Location = New System.Drawing.Point(484, 195)
        Me._ctlLabel_128.Name = "_ctlLabel_128"
        Me._ctlLabel_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_128.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_128.TabIndex = 126
        Me._ctlLabel_129.AutoSize = True
        Me._ctlLabel_129.BackColor = System.Drawing.Color.White
        Me._ctlLabel_129.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_129.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_129, CType(129, Short))
        Me._ctlLabel_129.Location = New System.Drawing.Point(508, 195)
        Me._ctlLabel_129.Name = "_ctlLabel_129"
        Me._ctlLabel_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_129.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_129.TabIndex = 127
        Me._ctlLabel_130.AutoSize = True
        Me._ctlLabel_130.BackColor = System.Drawing.Color.White
        Me._ctlLabel_130.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_130.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_130, CType(130, Short))
        Me._ctlLabel_130.Location = New System.Drawing.Point(524, 195)
        Me._ctlLabel_130.Name = "_ctlLabel_130"
        Me._ctlLabel_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_130.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_130.TabIndex = 128
        Me._ctlLabel_131.AutoSize = True
        Me._ctlLabel_131.BackColor = System.Drawing.Color.White
        Me._ctlLabel_131.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_131.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_131, CType(131, Short))
        Me._ctlLabel_131.Location = New System.Drawing.Point(50, 206)
        Me._ctlLabel_131.Name = "_ctlLabel_131"
        Me._ctlLabel_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_131.Size = New System.Drawing.Size(142, 13)
        Me._ctlLabel_131.TabIndex = 129
        Me._ctlLabel_131.Text = "from the date of acquisition ."
        Me._ctlLabel_132.AutoSize = True
        Me._ctlLabel_132.BackColor = System.Drawing.Color.White
        Me._ctlLabel_132.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_132.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_132, CType(132, Short))
        Me._ctlLabel_132.Location = New System.Drawing.Point(77, 206)
        Me._ctlLabel_132.Name = "_ctlLabel_132"
        Me._ctlLabel_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_132.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_132.TabIndex = 130
        Me._ctlLabel_133.AutoSize = True
        Me._ctlLabel_133.BackColor = System.Drawing.Color.White
        Me._ctlLabel_133.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_133.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_133, CType(133, Short))
        Me._ctlLabel_133.Location = New System.Drawing.Point(94, 206)
        Me._ctlLabel_133.Name = "_ctlLabel_133"
        Me._ctlLabel_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_133.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_133.TabIndex = 131
        Me._ctlLabel_134.AutoSize = True
        Me._ctlLabel_134.BackColor = System.Drawing.Color.White
        Me._ctlLabel_134.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_134.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_134, CType(134, Short))
        Me._ctlLabel_134.Location = New System.Drawing.Point(117, 206)
        Me._ctlLabel_134.Name = "_ctlLabel_134"
        Me._ctlLabel_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_134.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_134.TabIndex = 132
        Me._ctlLabel_135.AutoSize = True
        Me._ctlLabel_135.BackColor = System.Drawing.Color.White
        Me._ctlLabel_135.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_135.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_135, CType(135, Short))
        Me._ctlLabel_135.Location = New System.Drawing.Point(129, 206)
        Me._ctlLabel_135.Name = "_ctlLabel_135"
        Me._ctlLabel_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_135.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_135.TabIndex = 133
        Me._ctlLabel_136.AutoSize = True
        Me._ctlLabel_136.BackColor = System.Drawing.Color.White
        Me._ctlLabel_136.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_136.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_136, CType(136, Short))
        Me._ctlLabel_136.Location = New System.Drawing.Point(176, 206)
        Me._ctlLabel_136.Name = "_ctlLabel_136"
        Me._ctlLabel_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_136.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_136.TabIndex = 134
        Me._ctlLabel_137.AutoSize = True
        Me._ctlLabel_137.BackColor = System.Drawing.Color.White
        Me._ctlLabel_137.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_137.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_137, CType(137, Short))
        Me._ctlLabel_137.Location = New System.Drawing.Point(66, 222)
        Me._ctlLabel_137.Name = "_ctlLabel_137"
        Me._ctlLabel_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_137.Size = New System.Drawing.Size(62, 13)
        Me._ctlLabel_137.TabIndex = 135
        Me._ctlLabel_137.Text = "Model Year"
        Me._ctlLabel_138.AutoSize = True
        Me._ctlLabel_138.BackColor = System.Drawing.Color.White
        Me._ctlLabel_138.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_138.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_138, CType(138, Short))
        Me._ctlLabel_138.Location = New System.Drawing.Point(96, 222)
        Me._ctlLabel_138.Name = "_ctlLabel_138"
        Me._ctlLabel_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_138.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_138.TabIndex = 136
        Me._ctlLabel_139.AutoSize = True
        Me._ctlLabel_139.BackColor = System.Drawing.Color.White
        Me._ctlLabel_139.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_139.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_139, CType(139, Short))
        Me._ctlLabel_139.Location = New System.Drawing.Point(165, 222)
        Me._ctlLabel_139.Name = "_ctlLabel_139"
        Me._ctlLabel_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_139.Size = New System.Drawing.Size(35, 13)
        Me._ctlLabel_139.TabIndex = 137
        Me._ctlLabel_139.Text = "Trade"
        Me._ctlLabel_140.AutoSize = True
        Me._ctlLabel_140.BackColor = System.Drawing.Color.White
        Me._ctlLabel_140.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_140.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_140, CType(140, Short))
        Me._ctlLabel_140.Location = New System.Drawing.Point(194, 222)
        Me._ctlLabel_140.Name = "_ctlLabel_140"
        Me._ctlLabel_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_140.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_140.TabIndex = 138
        Me._ctlLabel_141.AutoSize = True
        Me._ctlLabel_141.BackColor = System.Drawing.Color.White
        Me._ctlLabel_141.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_141.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_141, CType(141, Short))
        Me._ctlLabel_141.Location = New System.Drawing.Point(409, 222)
        Me._ctlLabel_141.Name = "_ctlLabel_141"
        Me._ctlLabel_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_141.Size = New System.Drawing.Size(109, 13)
        Me._ctlLabel_141.TabIndex = 139
        Me._ctlLabel_141.Text = "Identification Number"
        Me._ctlLabel_142.AutoSize = True
        Me._ctlLabel_142.BackColor = System.Drawing.Color.White
        Me._ctlLabel_142.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_142.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_142, CType(142, Short))
        Me._ctlLabel_142.Location = New System.Drawing.Point(469, 222)
        Me._ctlLabel_142.Name = "_ctlLabel_142"
        Me._ctlLabel_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_142.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_142.TabIndex = 140
        Me._ctlLabel_143.AutoSize = True
        Me._ctlLabel_143.BackColor = System.Drawing.Color.White
        Me._ctlLabel_143.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_143.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_143, CType(143, Short))
        Me._ctlLabel_143.Location = New System.Drawing.Point(53, 270)
        Me._ctlLabel_143.Name = "_ctlLabel_143"
        Me._ctlLabel_143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_143.Size = New System.Drawing.Size(317, 13)
        Me._ctlLabel_143.TabIndex = 141
        Me._ctlLabel_143.Text = "OPERATOR ' S POLICY : Applicable to any non - owned vehicle ."
        Me._ctlLabel_144.AutoSize = True
        Me._ctlLabel_144.BackColor = System.Drawing.Color.White
        Me._ctlLabel_144.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_144.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_144, CType(144, Short))
        Me._ctlLabel_144.Location = New System.Drawing.Point(104, 270)
        Me._ctlLabel_144.Name = "_ctlLabel_144"
        Me._ctlLabel_144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_144.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_144.TabIndex = 142
        Me._ctlLabel_145.AutoSize = True
        Me._ctlLabel_145.BackColor = System.Drawing.Color.White
        Me._ctlLabel_145.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_145.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_145, CType(145, Short))
        Me._ctlLabel_145.Location = New System.Drawing.Point(107, 270)
        Me._ctlLabel_145.Name = "_ctlLabel_145"
        Me._ctlLabel_145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_145.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_145.TabIndex = 143
        Me._ctlLabel_146.AutoSize = True
        Me._ctlLabel_146.BackColor = System.Drawing.Color.White
        Me._ctlLabel_146.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_146.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_146, CType(146, Short))
        Me._ctlLabel_146.Location = New System.Drawing.Point(117, 270)
        Me._ctlLabel_146.Name = "_ctlLabel_146"
        Me._ctlLabel_146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_146.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_146.TabIndex = 144
        Me._ctlLabel_147.AutoSize = True
        Me._ctlLabel_147.BackColor = System.Drawing.Color.White
        Me._ctlLabel_147.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_147.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_147, CType(147, Short))
        Me._ctlLabel_147.Location = New System.Drawing.Point(151, 270)
        Me._ctlLabel_147.Name = "_ctlLabel_147"
        Me._ctlLabel_147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_147.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_147.TabIndex = 145
        Me._ctlLabel_148.AutoSize = True
        Me._ctlLabel_148.BackColor = System.Drawing.Color.White
        Me._ctlLabel_148.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_148.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_148, CType(148, Short))
        Me._ctlLabel_148.Location = New System.Drawing.Point(157, 270)
        Me._ctlLabel_148.Name = "_ctlLabel_148"
        Me._ctlLabel_148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_148.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_148.TabIndex = 146
        Me._ctlLabel_149.AutoSize = True
        Me._ctlLabel_149.BackColor = System.Drawing.Color.White
        Me._ctlLabel_149.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_149.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_149, CType(149, Short))
        Me._ctlLabel_149.Location = New System.Drawing.Point(206, 270)
        Me._ctlLabel_149.Name = "_ctlLabel_149"
        Me._ctlLabel_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_149.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_149.TabIndex = 147
        Me._ctlLabel_150.AutoSize = True
        Me._ctlLabel_150.BackColor = System.Drawing.Color.White
        Me._ctlLabel_150.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_150.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_150, CType(150, Short))
        Me._ctlLabel_150.Location = New System.Drawing.Point(218, 270)
        Me._ctlLabel_150.Name = "_ctlLabel_150"
        Me._ctlLabel_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_150.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_150.TabIndex = 148
        Me._ctlLabel_151.AutoSize = True
        Me._ctlLabel_151.BackColor = System.Drawing.Color.White
        Me._ctlLabel_151.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_151.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_151, CType(151, Short))
        Me._ctlLabel_151.Location = New System.Drawing.Point(237, 270)
        Me._ctlLabel_151.Name = "_ctlLabel_151"
        Me._ctlLabel_151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_151.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_151.TabIndex = 149
        Me._ctlLabel_152.AutoSize = True
        Me._ctlLabel_152.BackColor = System.Drawing.Color.White
        Me._ctlLabel_152.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_152.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_152.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_152, CType(152, Short))
        Me._ctlLabel_152.Location = New System.Drawing.Point(254, 270)
        Me._ctlLabel_152.Name = "_ctlLabel_152"
        Me._ctlLabel_152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_152.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_152.TabIndex = 150
        Me._ctlLabel_153.AutoSize = True
        Me._ctlLabel_153.BackColor = System.Drawing.Color.White
        Me._ctlLabel_153.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_153.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_153.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_153, CType(153, Short))
        Me._ctlLabel_153.Location = New System.Drawing.Point(257, 270)
        Me._ctlLabel_153.Name = "_ctlLabel_153"
        Me._ctlLabel_153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_153.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_153.TabIndex = 151
        Me._ctlLabel_154.AutoSize = True
        Me._ctlLabel_154.BackColor = System.Drawing.Color.White
        Me._ctlLabel_154.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_154.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_154, CType(154, Short))
        Me._ctlLabel_154.Location = New System.Drawing.Point(290, 270)
        Me._ctlLabel_154.Name = "_ctlLabel_154"
        Me._ctlLabel_154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_154.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_154.TabIndex = 152
        Me._ctlLabel_155.AutoSize = True
        Me._ctlLabel_155.BackColor = System.Drawing.Color.White
        Me._ctlLabel_155.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_155.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_155, CType(155, Short))
        Me._ctlLabel_155.Location = New System.Drawing.Point(321, 270)
        Me._ctlLabel_155.Name = "_ctlLabel_155"
        Me._ctlLabel_155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_155.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_155.TabIndex = 153
        Me._ctlLabel_156.AutoSize = True
        Me._ctlLabel_156.BackColor = System.Drawing.Color.White
        Me._ctlLabel_156.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_156.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_156, CType(156, Short))
        Me._ctlLabel_156.Location = New System.Drawing.Point(226, 285)
        Me._ctlLabel_156.Name = "_ctlLabel_156"
        Me._ctlLabel_156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_156.Size = New System.Drawing.Size(322, 15)
        Me._ctlLabel_156.TabIndex = 154
        Me._ctlLabel_156.Text = "FINANCIAL RESPONSIBILITY INSURANCE CERTIFICATE"
        Me._ctlLabel_157.AutoSize = True
        Me._ctlLabel_157.BackColor = System.Drawing.Color.White
        Me._ctlLabel_157.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_157.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_157, CType(157, Short))
        Me._ctlLabel_157.Location = New System.Drawing.Point(294, 285)
        Me._ctlLabel_157.Name = "_ctlLabel_157"
        Me._ctlLabel_157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_157.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_157.TabIndex = 155
        Me._ctlLabel_158.AutoSize = True
        Me._ctlLabel_158.BackColor = System.Drawing.Color.White
        Me._ctlLabel_158.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_158.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_158, CType(158, Short))
        Me._ctlLabel_158.Location = New System.Drawing.Point(395, 285)
        Me._ctlLabel_158.Name = "_ctlLabel_158"
        Me._ctlLabel_158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_158.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_158.TabIndex = 156
        Me._ctlLabel_159.AutoSize = True
        Me._ctlLabel_159.BackColor = System.Drawing.Color.White
        Me._ctlLabel_159.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_159.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_159.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_159, CType(159, Short))
        Me._ctlLabel_159.Location = New System.Drawing.Point(469, 285)
        Me._ctlLabel_159.Name = "_ctlLabel_159"
        Me._ctlLabel_159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_159.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_159.TabIndex = 157
        Me._ctlLabel_160.AutoSize = True
        Me._ctlLabel_160.BackColor = System.Drawing.Color.White
        Me._ctlLabel_160.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_160.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_160, CType(160, Short))
        Me._ctlLabel_160.Location = New System.Drawing.Point(105, 301)
        Me._ctlLabel_160.Name = "_ctlLabel_160"
        Me._ctlLabel_160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_160.Size = New System.Drawing.Size(44, 13)
        Me._ctlLabel_160.TabIndex = 158
        Me._ctlLabel_160.Text = "( State )"
        Me._ctlLabel_161.AutoSize = True
        Me._ctlLabel_161.BackColor = System.Drawing.Color.White
        Me._ctlLabel_161.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_161.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_161.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_161, CType(161, Short))
        Me._ctlLabel_161.Location = New System.Drawing.Point(108, 301)
        Me._ctlLabel_161.Name = "_ctlLabel_161"
        Me._ctlLabel_161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_161.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_161.TabIndex = 159
        Me._ctlLabel_162.AutoSize = True
        Me._ctlLabel_162.BackColor = System.Drawing.Color.White
        Me._ctlLabel_162.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_162.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_162.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_162, CType(162, Short))
        Me._ctlLabel_162.Location = New System.Drawing.Point(132, 301)
        Me._ctlLabel_162.Name = "_ctlLabel_162"
        Me._ctlLabel_162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_162.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_162.TabIndex = 160
        Me._ctlLabel_163.AutoSize = True
        Me._ctlLabel_163.BackColor = System.Drawing.Color.White
        Me._ctlLabel_163.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_163.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_163, CType(163, Short))
        Me._ctlLabel_163.Location = New System.Drawing.Point(24, 314)
        Me._ctlLabel_163.Name = "_ctlLabel_163"
        Me._ctlLabel_163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_163.Size = New System.Drawing.Size(554, 13)
        Me._ctlLabel_163.TabIndex = 161
        Me._ctlLabel_163.Text = "The company signatory hereto hereby certifies that it has issued to the above name" & _
            "d insured a motor vehicle liability"
        Me._ctlLabel_164.AutoSize = True
        Me._ctlLabel_164.BackColor = System.Drawing.Color.White
        Me._ctlLabel_164.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_164.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_164.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_164, CType(164, Short))
        Me._ctlLabel_164.Location = New System.Drawing.Point(44, 314)
        Me._ctlLabel_164.Name = "_ctlLabel_164"
        Me._ctlLabel_164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_164.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_164.TabIndex = 162
        Me._ctlLabel_165.AutoSize = True
        Me._ctlLabel_165.BackColor = System.Drawing.Color.White
        Me._ctlLabel_165.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_165.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_165, CType(165, Short))
        Me._ctlLabel_165.Location = New System.Drawing.Point(88, 314)
        Me._ctlLabel_165.Name = "_ctlLabel_165"
        Me._ctlLabel_165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_165.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_165.TabIndex = 163
        Me._ctlLabel_166.AutoSize = True
        Me._ctlLabel_166.BackColor = System.Drawing.Color.White
        Me._ctlLabel_166.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_166.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_166, CType(166, Short))
        Me._ctlLabel_166.Location = New System.Drawing.Point(132, 314)
        Me._ctlLabel_166.Name = "_ctlLabel_166"
        Me._ctlLabel_166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_166.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_166.TabIndex = 164
        Me._ctlLabel_167.AutoSize = True
        Me._ctlLabel_167.BackColor = System.Drawing.Color.White
        Me._ctlLabel_167.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_167.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_167, CType(167, Short))
        Me._ctlLabel_167.Location = New System.Drawing.Point(163, 314)
        Me._ctlLabel_167.Name = "_ctlLabel_167"
        Me._ctlLabel_167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_167.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_167.TabIndex = 165
        Me._ctlLabel_168.AutoSize = True
        Me._ctlLabel_168.BackColor = System.Drawing.Color.White
        Me._ctlLabel_168.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_168.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_168, CType(168, Short))
        Me._ctlLabel_168.Location = New System.Drawing.Point(196, 314)
        Me._ctlLabel_168.Name = "_ctlLabel_168"
        Me._ctlLabel_168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_168.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_168.TabIndex = 166
        Me._ctlLabel_169.AutoSize = True
        Me._ctlLabel_169.BackColor = System.Drawing.Color.White
        Me._ctlLabel_169.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_169.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_169, CType(169, Short))
        Me._ctlLabel_169.Location = New System.Drawing.Point(235, 314)
        Me._ctlLabel_169.Name = "_ctlLabel_169"
        Me._ctlLabel_169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_169.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_169.TabIndex = 167
        Me._ctlLabel_170.AutoSize = True
        Me._ctlLabel_170.BackColor = System.Drawing.Color.White
        Me._ctlLabel_170.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_170.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_170, CType(170, Short))
        Me._ctlLabel_170.Location = New System.Drawing.Point(256, 314)
        Me._ctlLabel_170.Name = "_ctlLabel_170"
        Me._ctlLabel_170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_170.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_170.TabIndex = 168
        Me._ctlLabel_171.AutoSize = True
        Me._ctlLabel_171.BackColor = System.Drawing.Color.White
        Me._ctlLabel_171.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_171.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_171.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_171, CType(171, Short))
        Me._ctlLabel_171.Location = New System.Drawing.Point(264, 314)
        Me._ctlLabel_171.Name = "_ctlLabel_171"
        Me._ctlLabel_171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_171.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_171.TabIndex = 169
        Me._ctlLabel_172.AutoSize = True
        Me._ctlLabel_172.BackColor = System.Drawing.Color.White
        Me._ctlLabel_172.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_172.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_172.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_172, CType(172, Short))
        Me._ctlLabel_172.Location = New System.Drawing.Point(283, 314)
        Me._ctlLabel_172.Name = "_ctlLabel_172"
        Me._ctlLabel_172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_172.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_172.TabIndex = 170
        Me._ctlLabel_173.AutoSize = True
        Me._ctlLabel_173.BackColor = System.Drawing.Color.White
        Me._ctlLabel_173.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_173.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_173.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_173, CType(173, Short))
        Me._ctlLabel_173.Location = New System.Drawing.Point(314, 314)
        Me._ctlLabel_173.Name = "_ctlLabel_173"
        Me._ctlLabel_173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_173.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_173.TabIndex = 171
        Me._ctlLabel_174.AutoSize = True
        Me._ctlLabel_174.BackColor = System.Drawing.Color.White
        Me._ctlLabel_174.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_174.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_174.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_174, CType(174, Short))
        Me._ctlLabel_174.Location = New System.Drawing.Point(326, 314)
        Me._ctlLabel_174.Name = "_ctlLabel_174"
        Me._ctlLabel_174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_174.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_174.TabIndex = 172
        Me._ctlLabel_175.AutoSize = True
        Me._ctlLabel_175.BackColor = System.Drawing.Color.White
        Me._ctlLabel_175.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_175.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_175.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_175, CType(175, Short))
        Me._ctlLabel_175.Location = New System.Drawing.Point(344, 314)
        Me._ctlLabel_175.Name = "_ctlLabel_175"
        Me._ctlLabel_175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_175.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_175.TabIndex = 173
        Me._ctlLabel_176.AutoSize = True
        Me._ctlLabel_176.BackColor = System.Drawing.Color.White
        Me._ctlLabel_176.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_176.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_176.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_176, CType(176, Short))
        Me._ctlLabel_176.Location = New System.Drawing.Point(373, 314)
        Me._ctlLabel_176.Name = "_ctlLabel_176"
        Me._ctlLabel_176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_176.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_176.TabIndex = 174
        Me._ctlLabel_177.AutoSize = True
        Me._ctlLabel_177.BackColor = System.Drawing.Color.White
        Me._ctlLabel_177.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_177.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_177.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_177, CType(177, Short))
        Me._ctlLabel_177.Location = New System.Drawing.Point(406, 314)
        Me._ctlLabel_177.Name = "_ctlLabel_177"
        Me._ctlLabel_177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_177.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_177.TabIndex = 175
        Me._ctlLabel_178.AutoSize = True
        Me._ctlLabel_178.BackColor = System.Drawing.Color.White
        Me._ctlLabel_178.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_178.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_178.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_178, CType(178, Short))
        Me._ctlLabel_178.Location = New System.Drawing.Point(441, 314)
        Me._ctlLabel_178.Name = "_ctlLabel_178"
        Me._ctlLabel_178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_178.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_178.TabIndex = 176
        Me._ctlLabel_179.AutoSize = True
        Me._ctlLabel_179.BackColor = System.Drawing.Color.White
        Me._ctlLabel_179.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_179.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_179.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_179, CType(179, Short))
        Me._ctlLabel_179.Location = New System.Drawing.Point(449, 314)
        Me._ctlLabel_179.Name = "_ctlLabel_179"
        Me._ctlLabel_179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_179.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_179.TabIndex = 177
        Me._ctlLabel_180.AutoSize = True
        Me._ctlLabel_180.BackColor = System.Drawing.Color.White
        Me._ctlLabel_180.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_180.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_180, CType(180, Short))
        Me._ctlLabel_180.Location = New System.Drawing.Point(479, 314)
        Me._ctlLabel_180.Name = "_ctlLabel_180"
        Me._ctlLabel_180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_180.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_180.TabIndex = 178
        Me._ctlLabel_181.AutoSize = True
        Me._ctlLabel_181.BackColor = System.Drawing.Color.White
        Me._ctlLabel_181.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_181.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_181.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_181, CType(181, Short))
        Me._ctlLabel_181.Location = New System.Drawing.Point(513, 314)
        Me._ctlLabel_181.Name = "_ctlLabel_181"
        Me._ctlLabel_181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_181.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_181.TabIndex = 179
        Me._ctlLabel_182.AutoSize = True
        Me._ctlLabel_182.BackColor = System.Drawing.Color.White
        Me._ctlLabel_182.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_182.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_182.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_182, CType(182, Short))
        Me._ctlLabel_182.Location = New System.Drawing.Point(24, 325)
        Me._ctlLabel_182.Name = "_ctlLabel_182"
        Me._ctlLabel_182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_182.Size = New System.Drawing.Size(561, 13)
        Me._ctlLabel_182.TabIndex = 180
        Me._ctlLabel_182.Text = "policy as required by the financial responsibility laws of this State , which pol" & _
            "icy is in effect on the effective date of this"
        Me._ctlLabel_183.AutoSize = True
        Me._ctlLabel_183.BackColor = System.Drawing.Color.White
        Me._ctlLabel_183.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_183.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_183.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_183, CType(183, Short))
        Me._ctlLabel_183.Location = New System.Drawing.Point(53, 325)
        Me._ctlLabel_183.Name = "_ctlLabel_183"
        Me._ctlLabel_183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_183.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_183.TabIndex = 181
        Me._ctlLabel_184.AutoSize = True
        Me._ctlLabel_184.BackColor = System.Drawing.Color.White
        Me._ctlLabel_184.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_184.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_184.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_184, CType(184, Short))
        Me._ctlLabel_184.Location = New System.Drawing.Point(66, 325)
        Me._ctlLabel_184.Name = "_ctlLabel_184"
        Me._ctlLabel_184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_184.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_184.TabIndex = 182
        Me._ctlLabel_185.AutoSize = True
        Me._ctlLabel_185.BackColor = System.Drawing.Color.White
        Me._ctlLabel_185.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_185.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_185.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_185, CType(185, Short))
        Me._ctlLabel_185.Location = New System.Drawing.Point(105, 325)
        Me._ctlLabel_185.Name = "_ctlLabel_185"
        Me._ctlLabel_185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_185.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_185.TabIndex = 183
        Me._ctlLabel_186.AutoSize = True
        Me._ctlLabel_186.BackColor = System.Drawing.Color.White
        Me._ctlLabel_186.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_186.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_186.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_186, CType(186, Short))
        Me._ctlLabel_186.Location = New System.Drawing.Point(119, 325)
        Me._ctlLabel_186.Name = "_ctlLabel_186"
        Me._ctlLabel_186.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_186.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_186.TabIndex = 184
        Me._ctlLabel_187.AutoSize = True
        Me._ctlLabel_187.BackColor = System.Drawing.Color.White
        Me._ctlLabel_187.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_187.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_187.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_187, CType(187, Short))
        Me._ctlLabel_187.Location = New System.Drawing.Point(137, 325)
        Me._ctlLabel_187.Name = "_ctlLabel_187"
        Me._ctlLabel_187.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_187.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_187.TabIndex = 185
        Me._ctlLabel_188.AutoSize = True
        Me._ctlLabel_188.BackColor = System.Drawing.Color.White
        Me._ctlLabel_188.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_188.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_188.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_188, CType(188, Short))
        Me._ctlLabel_188.Location = New System.Drawing.Point(177, 325)
        Me._ctlLabel_188.Name = "_ctlLabel_188"
        Me._ctlLabel_188.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_188.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_188.TabIndex = 186
        Me._ctlLabel_189.AutoSize = True
        Me._ctlLabel_189.BackColor = System.Drawing.Color.White
        Me._ctlLabel_189.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_189.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_189.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_189, CType(189, Short))
        Me._ctlLabel_189.Location = New System.Drawing.Point(238, 325)
        Me._ctlLabel_189.Name = "_ctlLabel_189"
        Me._ctlLabel_189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_189.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_189.TabIndex = 187
        Me._ctlLabel_190.AutoSize = True
        Me._ctlLabel_190.BackColor = System.Drawing.Color.White
        Me._ctlLabel_190.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_190.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_190.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_190, CType(190, Short))
        Me._ctlLabel_190.Location = New System.Drawing.Point(261, 325)
        Me._ctlLabel_190.Name = "_ctlLabel_190"
        Me._ctlLabel_190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_190.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_190.TabIndex = 188
        Me._ctlLabel_191.AutoSize = True
        Me._ctlLabel_191.BackColor = System.Drawing.Color.White
        Me._ctlLabel_191.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_191.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_191, CType(191, Short))
        Me._ctlLabel_191.Location = New System.Drawing.Point(273, 325)
        Me._ctlLabel_191.Name = "_ctlLabel_191"
        Me._ctlLabel_191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_191.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_191.TabIndex = 189
        Me._ctlLabel_192.AutoSize = True
        Me._ctlLabel_192.BackColor = System.Drawing.Color.White
        Me._ctlLabel_192.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_192.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_192.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_192, CType(192, Short))
        Me._ctlLabel_192.Location = New System.Drawing.Point(293, 325)
        Me._ctlLabel_192.Name = "_ctlLabel_192"
        Me._ctlLabel_192.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_192.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_192.TabIndex = 190
        Me._ctlLabel_193.AutoSize = True
        Me._ctlLabel_193.BackColor = System.Drawing.Color.White
        Me._ctlLabel_193.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_193.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_193.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_193, CType(193, Short))
        Me._ctlLabel_193.Location = New System.Drawing.Point(316, 325)
        Me._ctlLabel_193.Name = "_ctlLabel_193"
        Me._ctlLabel_193.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_193.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_193.TabIndex = 191
        Me._ctlLabel_194.AutoSize = True
        Me._ctlLabel_194.BackColor = System.Drawing.Color.White
        Me._ctlLabel_194.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_194.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_194.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_194, CType(194, Short))
        Me._ctlLabel_194.Location = New System.Drawing.Point(322, 325)
        Me._ctlLabel_194.Name = "_ctlLabel_194"
        Me._ctlLabel_194.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_194.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_194.TabIndex = 192
        Me._ctlLabel_195.AutoSize = True
        Me._ctlLabel_195.BackColor = System.Drawing.Color.White
        Me._ctlLabel_195.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_195.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_195.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_195, CType(195, Short))
        Me._ctlLabel_195.Location = New System.Drawing.Point(352, 325)
        Me._ctlLabel_195.Name = "_ctlLabel_195"
        Me._ctlLabel_195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_195.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_195.TabIndex = 193
        Me._ctlLabel_196.AutoSize = True
        Me._ctlLabel_196.BackColor = System.Drawing.Color.White
        Me._ctlLabel_196.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_196.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_196.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_196, CType(196, Short))
        Me._ctlLabel_196.Location = New System.Drawing.Point(381, 325)
        Me._ctlLabel_196.Name = "_ctlLabel_196"
        Me._ctlLabel_196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_196.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_196.TabIndex = 194
        Me._ctlLabel_197.AutoSize = True
        Me._ctlLabel_197.BackColor = System.Drawing.Color.White
        Me._ctlLabel_197.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_197.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_197.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_197, CType(197, Short))
        Me._ctlLabel_197.Location = New System.Drawing.Point(392, 325)
        Me._ctlLabel_197.Name = "_ctlLabel_197"
        Me._ctlLabel_197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_197.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_197.TabIndex = 195
        Me._ctlLabel_198.AutoSize = True
        Me._ctlLabel_198.BackColor = System.Drawing.Color.White
        Me._ctlLabel_198.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_198.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_198.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
#End Region
End Class
