Partial Class frmGarageP1
    Inherits frmLegacyACORDForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        '
        '_ctlLabel_137
        '
        _ctlLabel_137.AutoSize = True
        _ctlLabel_137.BackColor = System.Drawing.Color.White
        _ctlLabel_137.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_137.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_137.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_137, CType(137, Short))
        _ctlLabel_137.Location = New System.Drawing.Point(211, 337)
        _ctlLabel_137.Name = "_ctlLabel_137"
        _ctlLabel_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_137.Size = New System.Drawing.Size(0, 15)
        _ctlLabel_137.TabIndex = 291
        '
        '_ctlLabel_138
        '
        _ctlLabel_138.AutoSize = True
        _ctlLabel_138.BackColor = System.Drawing.Color.White
        _ctlLabel_138.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_138.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_138.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_138, CType(138, Short))
        _ctlLabel_138.Location = New System.Drawing.Point(239, 337)
        _ctlLabel_138.Name = "_ctlLabel_138"
        _ctlLabel_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_138.Size = New System.Drawing.Size(0, 15)
        _ctlLabel_138.TabIndex = 292
        '
        '_ctlLabel_139
        '
        _ctlLabel_139.AutoSize = True
        _ctlLabel_139.BackColor = System.Drawing.Color.White
        _ctlLabel_139.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_139.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_139.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_139, CType(139, Short))
        _ctlLabel_139.Location = New System.Drawing.Point(267, 337)
        _ctlLabel_139.Name = "_ctlLabel_139"
        _ctlLabel_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_139.Size = New System.Drawing.Size(0, 15)
        _ctlLabel_139.TabIndex = 293
        '
        '_ctlLabel_140
        '
        _ctlLabel_140.AutoSize = True
        _ctlLabel_140.BackColor = System.Drawing.Color.White
        _ctlLabel_140.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_140.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_140.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_140, CType(140, Short))
        _ctlLabel_140.Location = New System.Drawing.Point(305, 337)
        _ctlLabel_140.Name = "_ctlLabel_140"
        _ctlLabel_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_140.Size = New System.Drawing.Size(0, 15)
        _ctlLabel_140.TabIndex = 294
        '
        '_ctlLabel_141
        '
        _ctlLabel_141.AutoSize = True
        _ctlLabel_141.BackColor = System.Drawing.Color.White
        _ctlLabel_141.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_141.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_141.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_141, CType(141, Short))
        _ctlLabel_141.Location = New System.Drawing.Point(349, 337)
        _ctlLabel_141.Name = "_ctlLabel_141"
        _ctlLabel_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_141.Size = New System.Drawing.Size(0, 15)
        _ctlLabel_141.TabIndex = 295
        '
        '_ctlLabel_142
        '
        _ctlLabel_142.AutoSize = True
        _ctlLabel_142.BackColor = System.Drawing.Color.White
        _ctlLabel_142.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_142.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_142.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_142, CType(142, Short))
        _ctlLabel_142.Location = New System.Drawing.Point(370, 337)
        _ctlLabel_142.Name = "_ctlLabel_142"
        _ctlLabel_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_142.Size = New System.Drawing.Size(0, 15)
        _ctlLabel_142.TabIndex = 296
        '
        '_ctlLabel_143
        '
        _ctlLabel_143.AutoSize = True
        _ctlLabel_143.BackColor = System.Drawing.Color.White
        _ctlLabel_143.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_143.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_143.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_143, CType(143, Short))
        _ctlLabel_143.Location = New System.Drawing.Point(426, 337)
        _ctlLabel_143.Name = "_ctlLabel_143"
        _ctlLabel_143.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_143.Size = New System.Drawing.Size(0, 15)
        _ctlLabel_143.TabIndex = 297
        '
        '_ctlLabel_144
        '
        _ctlLabel_144.AutoSize = True
        _ctlLabel_144.BackColor = System.Drawing.Color.White
        _ctlLabel_144.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_144.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_144.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_144, CType(144, Short))
        _ctlLabel_144.Location = New System.Drawing.Point(501, 337)
        _ctlLabel_144.Name = "_ctlLabel_144"
        _ctlLabel_144.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_144.Size = New System.Drawing.Size(0, 15)
        _ctlLabel_144.TabIndex = 298
        '
        '_ctlLabel_145
        '
        _ctlLabel_145.AutoSize = True
        _ctlLabel_145.BackColor = System.Drawing.Color.White
        _ctlLabel_145.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_145.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_145.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_145, CType(145, Short))
        _ctlLabel_145.Location = New System.Drawing.Point(505, 337)
        _ctlLabel_145.Name = "_ctlLabel_145"
        _ctlLabel_145.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_145.Size = New System.Drawing.Size(0, 15)
        _ctlLabel_145.TabIndex = 299
        '
        '_ctlLabel_146
        '
        _ctlLabel_146.AutoSize = True
        _ctlLabel_146.BackColor = System.Drawing.Color.White
        _ctlLabel_146.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_146.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_146.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_146, CType(146, Short))
        _ctlLabel_146.Location = New System.Drawing.Point(549, 337)
        _ctlLabel_146.Name = "_ctlLabel_146"
        _ctlLabel_146.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_146.Size = New System.Drawing.Size(0, 15)
        _ctlLabel_146.TabIndex = 300
        '
        '_ctlLabel_147
        '
        _ctlLabel_147.AutoSize = True
        _ctlLabel_147.BackColor = System.Drawing.Color.White
        _ctlLabel_147.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_147.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_147.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_147, CType(147, Short))
        _ctlLabel_147.Location = New System.Drawing.Point(6, 362)
        _ctlLabel_147.Name = "_ctlLabel_147"
        _ctlLabel_147.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_147.Size = New System.Drawing.Size(65, 10)
        _ctlLabel_147.TabIndex = 301
        _ctlLabel_147.Text = "AUTO DEALERS"
        '
        '_ctlLabel_148
        '
        _ctlLabel_148.AutoSize = True
        _ctlLabel_148.BackColor = System.Drawing.Color.White
        _ctlLabel_148.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_148.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_148.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_148, CType(148, Short))
        _ctlLabel_148.Location = New System.Drawing.Point(41, 362)
        _ctlLabel_148.Name = "_ctlLabel_148"
        _ctlLabel_148.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_148.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_148.TabIndex = 302
        '
        '_ctlLabel_149
        '
        _ctlLabel_149.AutoSize = True
        _ctlLabel_149.BackColor = System.Drawing.Color.White
        _ctlLabel_149.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_149.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_149.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_149, CType(149, Short))
        _ctlLabel_149.Location = New System.Drawing.Point(95, 362)
        _ctlLabel_149.Name = "_ctlLabel_149"
        _ctlLabel_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_149.Size = New System.Drawing.Size(54, 10)
        _ctlLabel_149.TabIndex = 303
        _ctlLabel_149.Text = "OPERATORS"
        '
        '_ctlLabel_150
        '
        _ctlLabel_150.AutoSize = True
        _ctlLabel_150.BackColor = System.Drawing.Color.White
        _ctlLabel_150.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_150.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_150.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_150, CType(150, Short))
        _ctlLabel_150.Location = New System.Drawing.Point(225, 381)
        _ctlLabel_150.Name = "_ctlLabel_150"
        _ctlLabel_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_150.Size = New System.Drawing.Size(94, 10)
        _ctlLabel_150.TabIndex = 304
        _ctlLabel_150.Text = "BY LOCATION NUMBER"
        '
        '_ctlLabel_151
        '
        _ctlLabel_151.AutoSize = True
        _ctlLabel_151.BackColor = System.Drawing.Color.White
        _ctlLabel_151.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_151.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_151.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_151, CType(151, Short))
        _ctlLabel_151.Location = New System.Drawing.Point(238, 381)
        _ctlLabel_151.Name = "_ctlLabel_151"
        _ctlLabel_151.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_151.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_151.TabIndex = 305
        '
        '_ctlLabel_152
        '
        _ctlLabel_152.AutoSize = True
        _ctlLabel_152.BackColor = System.Drawing.Color.White
        _ctlLabel_152.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_152.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_152.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_152, CType(152, Short))
        _ctlLabel_152.Location = New System.Drawing.Point(281, 381)
        _ctlLabel_152.Name = "_ctlLabel_152"
        _ctlLabel_152.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_152.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_152.TabIndex = 306
        '
        '_ctlLabel_153
        '
        _ctlLabel_153.AutoSize = True
        _ctlLabel_153.BackColor = System.Drawing.Color.White
        _ctlLabel_153.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_153.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_153.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_153, CType(153, Short))
        _ctlLabel_153.Location = New System.Drawing.Point(347, 380)
        _ctlLabel_153.Name = "_ctlLabel_153"
        _ctlLabel_153.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_153.Size = New System.Drawing.Size(59, 10)
        _ctlLabel_153.TabIndex = 307
        _ctlLabel_153.Text = "DEFINITIONS :"
        '
        '_ctlLabel_154
        '
        _ctlLabel_154.AutoSize = True
        _ctlLabel_154.BackColor = System.Drawing.Color.White
        _ctlLabel_154.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_154.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_154.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_154, CType(154, Short))
        _ctlLabel_154.Location = New System.Drawing.Point(396, 380)
        _ctlLabel_154.Name = "_ctlLabel_154"
        _ctlLabel_154.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_154.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_154.TabIndex = 308
        '
        '_ctlLabel_155
        '
        _ctlLabel_155.AutoSize = True
        _ctlLabel_155.BackColor = System.Drawing.Color.White
        _ctlLabel_155.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_155.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_155.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_155, CType(155, Short))
        _ctlLabel_155.Location = New System.Drawing.Point(55, 390)
        _ctlLabel_155.Name = "_ctlLabel_155"
        _ctlLabel_155.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_155.Size = New System.Drawing.Size(94, 10)
        _ctlLabel_155.TabIndex = 309
        _ctlLabel_155.Text = "CLASS OF OPERATORS"
        '
        '_ctlLabel_156
        '
        _ctlLabel_156.AutoSize = True
        _ctlLabel_156.BackColor = System.Drawing.Color.White
        _ctlLabel_156.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_156.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_156.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_156, CType(156, Short))
        _ctlLabel_156.Location = New System.Drawing.Point(83, 390)
        _ctlLabel_156.Name = "_ctlLabel_156"
        _ctlLabel_156.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_156.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_156.TabIndex = 310
        '
        '_ctlLabel_157
        '
        _ctlLabel_157.AutoSize = True
        _ctlLabel_157.BackColor = System.Drawing.Color.White
        _ctlLabel_157.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_157.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_157.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_157, CType(157, Short))
        _ctlLabel_157.Location = New System.Drawing.Point(96, 390)
        _ctlLabel_157.Name = "_ctlLabel_157"
        _ctlLabel_157.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_157.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_157.TabIndex = 311
        '
        '_ctlLabel_158
        '
        _ctlLabel_158.AutoSize = True
        _ctlLabel_158.BackColor = System.Drawing.Color.White
        _ctlLabel_158.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_158.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_158.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_158, CType(158, Short))
        _ctlLabel_158.Location = New System.Drawing.Point(347, 396)
        _ctlLabel_158.Name = "_ctlLabel_158"
        _ctlLabel_158.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_158.Size = New System.Drawing.Size(88, 10)
        _ctlLabel_158.TabIndex = 312
        _ctlLabel_158.Text = "CLASS I - EMPLOYEES"
        '
        '_ctlLabel_159
        '
        _ctlLabel_159.AutoSize = True
        _ctlLabel_159.BackColor = System.Drawing.Color.White
        _ctlLabel_159.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_159.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_159.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_159, CType(159, Short))
        _ctlLabel_159.Location = New System.Drawing.Point(375, 396)
        _ctlLabel_159.Name = "_ctlLabel_159"
        _ctlLabel_159.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_159.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_159.TabIndex = 313
        '
        '_ctlLabel_160
        '
        _ctlLabel_160.AutoSize = True
        _ctlLabel_160.BackColor = System.Drawing.Color.White
        _ctlLabel_160.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_160.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_160.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_160, CType(160, Short))
        _ctlLabel_160.Location = New System.Drawing.Point(380, 396)
        _ctlLabel_160.Name = "_ctlLabel_160"
        _ctlLabel_160.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_160.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_160.TabIndex = 314
        '
        '_ctlLabel_161
        '
        _ctlLabel_161.AutoSize = True
        _ctlLabel_161.BackColor = System.Drawing.Color.White
        _ctlLabel_161.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_161.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_161.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_161, CType(161, Short))
        _ctlLabel_161.Location = New System.Drawing.Point(385, 396)
        _ctlLabel_161.Name = "_ctlLabel_161"
        _ctlLabel_161.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_161.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_161.TabIndex = 315
        '
        '_ctlLabel_162
        '
        _ctlLabel_162.AutoSize = True
        _ctlLabel_162.BackColor = System.Drawing.Color.White
        _ctlLabel_162.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_162.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_162.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_162, CType(162, Short))
        _ctlLabel_162.Location = New System.Drawing.Point(347, 408)
        _ctlLabel_162.Name = "_ctlLabel_162"
        _ctlLabel_162.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_162.Size = New System.Drawing.Size(356, 10)
        _ctlLabel_162.TabIndex = 316
        _ctlLabel_162.Text = "REGULAR OPERATOR - PROPRIETORS , PARTNERS AND OFFICERS ACTIVE IN THE GARAGE"
        '
        '_ctlLabel_163
        '
        _ctlLabel_163.AutoSize = True
        _ctlLabel_163.BackColor = System.Drawing.Color.White
        _ctlLabel_163.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_163.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_163.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_163, CType(163, Short))
        _ctlLabel_163.Location = New System.Drawing.Point(385, 408)
        _ctlLabel_163.Name = "_ctlLabel_163"
        _ctlLabel_163.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_163.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_163.TabIndex = 317
        '
        '_ctlLabel_164
        '
        _ctlLabel_164.AutoSize = True
        _ctlLabel_164.BackColor = System.Drawing.Color.White
        _ctlLabel_164.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_164.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_164.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_164, CType(164, Short))
        _ctlLabel_164.Location = New System.Drawing.Point(430, 408)
        _ctlLabel_164.Name = "_ctlLabel_164"
        _ctlLabel_164.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_164.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_164.TabIndex = 318
        '
        '_ctlLabel_165
        '
        _ctlLabel_165.AutoSize = True
        _ctlLabel_165.BackColor = System.Drawing.Color.White
        _ctlLabel_165.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_165.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_165.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_165, CType(165, Short))
        _ctlLabel_165.Location = New System.Drawing.Point(436, 408)
        _ctlLabel_165.Name = "_ctlLabel_165"
        _ctlLabel_165.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_165.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_165.TabIndex = 319
        '
        '_ctlLabel_166
        '
        _ctlLabel_166.AutoSize = True
        _ctlLabel_166.BackColor = System.Drawing.Color.White
        _ctlLabel_166.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_166.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_166.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_166, CType(166, Short))
        _ctlLabel_166.Location = New System.Drawing.Point(490, 408)
        _ctlLabel_166.Name = "_ctlLabel_166"
        _ctlLabel_166.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_166.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_166.TabIndex = 320
        '
        '_ctlLabel_167
        '
        _ctlLabel_167.AutoSize = True
        _ctlLabel_167.BackColor = System.Drawing.Color.White
        _ctlLabel_167.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_167.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_167.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_167, CType(167, Short))
        _ctlLabel_167.Location = New System.Drawing.Point(495, 408)
        _ctlLabel_167.Name = "_ctlLabel_167"
        _ctlLabel_167.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_167.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_167.TabIndex = 321
        '
        '_ctlLabel_168
        '
        _ctlLabel_168.AutoSize = True
        _ctlLabel_168.BackColor = System.Drawing.Color.White
        _ctlLabel_168.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_168.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_168.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_168, CType(168, Short))
        _ctlLabel_168.Location = New System.Drawing.Point(539, 408)
        _ctlLabel_168.Name = "_ctlLabel_168"
        _ctlLabel_168.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_168.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_168.TabIndex = 322
        '
        '_ctlLabel_169
        '
        _ctlLabel_169.AutoSize = True
        _ctlLabel_169.BackColor = System.Drawing.Color.White
        _ctlLabel_169.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_169.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_169.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_169, CType(169, Short))
        _ctlLabel_169.Location = New System.Drawing.Point(558, 408)
        _ctlLabel_169.Name = "_ctlLabel_169"
        _ctlLabel_169.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_169.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_169.TabIndex = 323
        '
        '_ctlLabel_170
        '
        _ctlLabel_170.AutoSize = True
        _ctlLabel_170.BackColor = System.Drawing.Color.White
        _ctlLabel_170.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_170.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_170.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_170, CType(170, Short))
        _ctlLabel_170.Location = New System.Drawing.Point(599, 408)
        _ctlLabel_170.Name = "_ctlLabel_170"
        _ctlLabel_170.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_170.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_170.TabIndex = 324
        '
        '_ctlLabel_171
        '
        _ctlLabel_171.AutoSize = True
        _ctlLabel_171.BackColor = System.Drawing.Color.White
        _ctlLabel_171.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_171.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_171.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_171, CType(171, Short))
        _ctlLabel_171.Location = New System.Drawing.Point(630, 408)
        _ctlLabel_171.Name = "_ctlLabel_171"
        _ctlLabel_171.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_171.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_171.TabIndex = 325
        '
        '_ctlLabel_172
        '
        _ctlLabel_172.AutoSize = True
        _ctlLabel_172.BackColor = System.Drawing.Color.White
        _ctlLabel_172.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_172.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_172.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_172, CType(172, Short))
        _ctlLabel_172.Location = New System.Drawing.Point(641, 408)
        _ctlLabel_172.Name = "_ctlLabel_172"
        _ctlLabel_172.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_172.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_172.TabIndex = 326
        '
        '_ctlLabel_173
        '
        _ctlLabel_173.AutoSize = True
        _ctlLabel_173.BackColor = System.Drawing.Color.White
        _ctlLabel_173.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_173.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_173.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_173, CType(173, Short))
        _ctlLabel_173.Location = New System.Drawing.Point(659, 408)
        _ctlLabel_173.Name = "_ctlLabel_173"
        _ctlLabel_173.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_173.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_173.TabIndex = 327
        '
        '_ctlLabel_174
        '
        _ctlLabel_174.AutoSize = True
        _ctlLabel_174.BackColor = System.Drawing.Color.White
        _ctlLabel_174.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_174.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_174.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_174, CType(174, Short))
        _ctlLabel_174.Location = New System.Drawing.Point(347, 416)
        _ctlLabel_174.Name = "_ctlLabel_174"
        _ctlLabel_174.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_174.Size = New System.Drawing.Size(362, 10)
        _ctlLabel_174.TabIndex = 328
        _ctlLabel_174.Text = "OPERATION , SALESPERSONS , GENERAL MANAGERS , SERVICE MANAGERS ; ANY EMPLOYEE"
        '
        '_ctlLabel_175
        '
        _ctlLabel_175.AutoSize = True
        _ctlLabel_175.BackColor = System.Drawing.Color.White
        _ctlLabel_175.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_175.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_175.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_175, CType(175, Short))
        _ctlLabel_175.Location = New System.Drawing.Point(392, 416)
        _ctlLabel_175.Name = "_ctlLabel_175"
        _ctlLabel_175.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_175.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_175.TabIndex = 329
        '
        '_ctlLabel_176
        '
        _ctlLabel_176.AutoSize = True
        _ctlLabel_176.BackColor = System.Drawing.Color.White
        _ctlLabel_176.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_176.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_176.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_176, CType(176, Short))
        _ctlLabel_176.Location = New System.Drawing.Point(397, 416)
        _ctlLabel_176.Name = "_ctlLabel_176"
        _ctlLabel_176.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_176.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_176.TabIndex = 330
        '
        '_ctlLabel_177
        '
        _ctlLabel_177.AutoSize = True
        _ctlLabel_177.BackColor = System.Drawing.Color.White
        _ctlLabel_177.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_177.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_177.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_177, CType(177, Short))
        _ctlLabel_177.Location = New System.Drawing.Point(458, 416)
        _ctlLabel_177.Name = "_ctlLabel_177"
        _ctlLabel_177.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_177.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_177.TabIndex = 331
        '
        '_ctlLabel_178
        '
        _ctlLabel_178.AutoSize = True
        _ctlLabel_178.BackColor = System.Drawing.Color.White
        _ctlLabel_178.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_178.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_178.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_178, CType(178, Short))
        _ctlLabel_178.Location = New System.Drawing.Point(463, 416)
        _ctlLabel_178.Name = "_ctlLabel_178"
        _ctlLabel_178.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_178.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_178.TabIndex = 332
        '
        '_ctlLabel_179
        '
        _ctlLabel_179.AutoSize = True
        _ctlLabel_179.BackColor = System.Drawing.Color.White
        _ctlLabel_179.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_179.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_179.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_179, CType(179, Short))
        _ctlLabel_179.Location = New System.Drawing.Point(501, 416)
        _ctlLabel_179.Name = "_ctlLabel_179"
        _ctlLabel_179.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_179.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_179.TabIndex = 333
        '
        '_ctlLabel_180
        '
        _ctlLabel_180.AutoSize = True
        _ctlLabel_180.BackColor = System.Drawing.Color.White
        _ctlLabel_180.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_180.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_180.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_180, CType(180, Short))
        _ctlLabel_180.Location = New System.Drawing.Point(547, 416)
        _ctlLabel_180.Name = "_ctlLabel_180"
        _ctlLabel_180.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_180.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_180.TabIndex = 334
        '
        '_ctlLabel_181
        '
        _ctlLabel_181.AutoSize = True
        _ctlLabel_181.BackColor = System.Drawing.Color.White
        _ctlLabel_181.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_181.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_181.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_181, CType(181, Short))
        _ctlLabel_181.Location = New System.Drawing.Point(552, 416)
        _ctlLabel_181.Name = "_ctlLabel_181"
        _ctlLabel_181.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_181.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_181.TabIndex = 335
        '
        '_ctlLabel_182
        '
        _ctlLabel_182.AutoSize = True
        _ctlLabel_182.BackColor = System.Drawing.Color.White
        _ctlLabel_182.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_182.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_182.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_182, CType(182, Short))
        _ctlLabel_182.Location = New System.Drawing.Point(587, 416)
        _ctlLabel_182.Name = "_ctlLabel_182"
        _ctlLabel_182.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_182.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_182.TabIndex = 336
        '
        '_ctlLabel_183
        '
        _ctlLabel_183.AutoSize = True
        _ctlLabel_183.BackColor = System.Drawing.Color.White
        _ctlLabel_183.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_183.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_183.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_183, CType(183, Short))
        _ctlLabel_183.Location = New System.Drawing.Point(632, 416)
        _ctlLabel_183.Name = "_ctlLabel_183"
        _ctlLabel_183.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_183.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_183.TabIndex = 337
        '
        '_ctlLabel_184
        '
        _ctlLabel_184.AutoSize = True
        _ctlLabel_184.BackColor = System.Drawing.Color.White
        _ctlLabel_184.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_184.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_184.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_184, CType(184, Short))
        _ctlLabel_184.Location = New System.Drawing.Point(637, 416)
        _ctlLabel_184.Name = "_ctlLabel_184"
        _ctlLabel_184.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_184.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_184.TabIndex = 338
        '
        '_ctlLabel_185
        '
        _ctlLabel_185.AutoSize = True
        _ctlLabel_185.BackColor = System.Drawing.Color.White
        _ctlLabel_185.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_185.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_185.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_185, CType(185, Short))
        _ctlLabel_185.Location = New System.Drawing.Point(657, 416)
        _ctlLabel_185.Name = "_ctlLabel_185"
        _ctlLabel_185.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_185.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_185.TabIndex = 339
        '
        '_ctlLabel_186
        '
        _ctlLabel_186.AutoSize = True
        _ctlLabel_186.BackColor = System.Drawing.Color.White
        _ctlLabel_186.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_186.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_186.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_186, CType(186, Short))
        _ctlLabel_186.Location = New System.Drawing.Point(27, 421)
        _ctlLabel_186.Name = "_ctlLabel_186"
        _ctlLabel_186.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_186.Size = New System.Drawing.Size(34, 10)
        _ctlLabel_186.TabIndex = 340
        _ctlLabel_186.Text = "CLASS I"
        '
        '_ctlLabel_187
        '
        _ctlLabel_187.AutoSize = True
        _ctlLabel_187.BackColor = System.Drawing.Color.White
        _ctlLabel_187.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_187.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_187.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_187, CType(187, Short))
        _ctlLabel_187.Location = New System.Drawing.Point(55, 421)
        _ctlLabel_187.Name = "_ctlLabel_187"
        _ctlLabel_187.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_187.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_187.TabIndex = 341
        '
        '_ctlLabel_188
        '
        _ctlLabel_188.AutoSize = True
        _ctlLabel_188.BackColor = System.Drawing.Color.White
        _ctlLabel_188.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_188.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_188.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_188, CType(188, Short))
        _ctlLabel_188.Location = New System.Drawing.Point(97, 421)
        _ctlLabel_188.Name = "_ctlLabel_188"
        _ctlLabel_188.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_188.Size = New System.Drawing.Size(94, 10)
        _ctlLabel_188.TabIndex = 342
        _ctlLabel_188.Text = "REGULAR OPERATORS"
        '
        '_ctlLabel_189
        '
        _ctlLabel_189.AutoSize = True
        _ctlLabel_189.BackColor = System.Drawing.Color.White
        _ctlLabel_189.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_189.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_189.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_189, CType(189, Short))
        _ctlLabel_189.Location = New System.Drawing.Point(136, 421)
        _ctlLabel_189.Name = "_ctlLabel_189"
        _ctlLabel_189.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_189.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_189.TabIndex = 343
        '
        '_ctlLabel_190
        '
        _ctlLabel_190.AutoSize = True
        _ctlLabel_190.BackColor = System.Drawing.Color.White
        _ctlLabel_190.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_190.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_190.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_190, CType(190, Short))
        _ctlLabel_190.Location = New System.Drawing.Point(347, 424)
        _ctlLabel_190.Name = "_ctlLabel_190"
        _ctlLabel_190.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_190.Size = New System.Drawing.Size(334, 10)
        _ctlLabel_190.TabIndex = 344
        _ctlLabel_190.Text = "WHOSE PRINCIPAL DUTY INVOLVES THE OPERATION OF COVERED AUTOS OR WHO IS"
        '
        '_ctlLabel_191
        '
        _ctlLabel_191.AutoSize = True
        _ctlLabel_191.BackColor = System.Drawing.Color.White
        _ctlLabel_191.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_191.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_191.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_191, CType(191, Short))
        _ctlLabel_191.Location = New System.Drawing.Point(379, 424)
        _ctlLabel_191.Name = "_ctlLabel_191"
        _ctlLabel_191.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_191.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_191.TabIndex = 345
        '
        '_ctlLabel_192
        '
        _ctlLabel_192.AutoSize = True
        _ctlLabel_192.BackColor = System.Drawing.Color.White
        _ctlLabel_192.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_192.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_192.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_192, CType(192, Short))
        _ctlLabel_192.Location = New System.Drawing.Point(422, 424)
        _ctlLabel_192.Name = "_ctlLabel_192"
        _ctlLabel_192.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_192.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_192.TabIndex = 346
        '
        '_ctlLabel_193
        '
        _ctlLabel_193.AutoSize = True
        _ctlLabel_193.BackColor = System.Drawing.Color.White
        _ctlLabel_193.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_193.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_193.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_193, CType(193, Short))
        _ctlLabel_193.Location = New System.Drawing.Point(446, 424)
        _ctlLabel_193.Name = "_ctlLabel_193"
        _ctlLabel_193.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_193.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_193.TabIndex = 347
        '
        '_ctlLabel_194
        '
        _ctlLabel_194.AutoSize = True
        _ctlLabel_194.BackColor = System.Drawing.Color.White
        _ctlLabel_194.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_194.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_194.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_194, CType(194, Short))
        _ctlLabel_194.Location = New System.Drawing.Point(488, 424)
        _ctlLabel_194.Name = "_ctlLabel_194"
        _ctlLabel_194.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_194.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_194.TabIndex = 348
        '
        '_ctlLabel_195
        '
        _ctlLabel_195.AutoSize = True
        _ctlLabel_195.BackColor = System.Drawing.Color.White
        _ctlLabel_195.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_195.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_195.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_195, CType(195, Short))
        _ctlLabel_195.Location = New System.Drawing.Point(506, 424)
        _ctlLabel_195.Name = "_ctlLabel_195"
        _ctlLabel_195.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_195.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_195.TabIndex = 349
        '
        '_ctlLabel_196
        '
        _ctlLabel_196.AutoSize = True
        _ctlLabel_196.BackColor = System.Drawing.Color.White
        _ctlLabel_196.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_196.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_196.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_196, CType(196, Short))
        _ctlLabel_196.Location = New System.Drawing.Point(554, 424)
        _ctlLabel_196.Name = "_ctlLabel_196"
        _ctlLabel_196.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_196.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_196.TabIndex = 350
        '
        '_ctlLabel_197
        '
        _ctlLabel_197.AutoSize = True
        _ctlLabel_197.BackColor = System.Drawing.Color.White
        _ctlLabel_197.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_197.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_197.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_197, CType(197, Short))
        _ctlLabel_197.Location = New System.Drawing.Point(567, 424)
        _ctlLabel_197.Name = "_ctlLabel_197"
        _ctlLabel_197.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_197.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_197.TabIndex = 351
        '
        '_ctlLabel_198
        '
        _ctlLabel_198.AutoSize = True
        _ctlLabel_198.BackColor = System.Drawing.Color.White
        _ctlLabel_198.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_198.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_198.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_198, CType(198, Short))
        _ctlLabel_198.Location = New System.Drawing.Point(607, 424)
        _ctlLabel_198.Name = "_ctlLabel_198"
        _ctlLabel_198.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_198.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_198.TabIndex = 352
        '
        '_ctlLabel_199
        '
        _ctlLabel_199.AutoSize = True
        _ctlLabel_199.BackColor = System.Drawing.Color.White
        _ctlLabel_199.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_199.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_199.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_199, CType(199, Short))
        _ctlLabel_199.Location = New System.Drawing.Point(638, 424)
        _ctlLabel_199.Name = "_ctlLabel_199"
        _ctlLabel_199.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_199.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_199.TabIndex = 353
        '
        '_ctlLabel_200
        '
        _ctlLabel_200.AutoSize = True
        _ctlLabel_200.BackColor = System.Drawing.Color.White
        _ctlLabel_200.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_200.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_200.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_200, CType(200, Short))
        _ctlLabel_200.Location = New System.Drawing.Point(652, 424)
        _ctlLabel_200.Name = "_ctlLabel_200"
        _ctlLabel_200.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_200.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_200.TabIndex = 354
        '
        '_ctlLabel_201
        '
        _ctlLabel_201.AutoSize = True
        _ctlLabel_201.BackColor = System.Drawing.Color.White
        _ctlLabel_201.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_201.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_201.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_201, CType(201, Short))
        _ctlLabel_201.Location = New System.Drawing.Point(674, 424)
        _ctlLabel_201.Name = "_ctlLabel_201"
        _ctlLabel_201.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_201.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_201.TabIndex = 355
        '
        '_ctlLabel_202
        '
        _ctlLabel_202.AutoSize = True
        _ctlLabel_202.BackColor = System.Drawing.Color.White
        _ctlLabel_202.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_202.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_202.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_202, CType(202, Short))
        _ctlLabel_202.Location = New System.Drawing.Point(347, 432)
        _ctlLabel_202.Name = "_ctlLabel_202"
        _ctlLabel_202.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_202.Size = New System.Drawing.Size(128, 10)
        _ctlLabel_202.TabIndex = 356
        _ctlLabel_202.Text = "FURNISHED A COVERED AUTO ."
        '
        '_ctlLabel_203
        '
        _ctlLabel_203.AutoSize = True
        _ctlLabel_203.BackColor = System.Drawing.Color.White
        _ctlLabel_203.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_203.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_203.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_203, CType(203, Short))
        _ctlLabel_203.Location = New System.Drawing.Point(394, 432)
        _ctlLabel_203.Name = "_ctlLabel_203"
        _ctlLabel_203.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_203.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_203.TabIndex = 357
        '
        '_ctlLabel_204
        '
        _ctlLabel_204.AutoSize = True
        _ctlLabel_204.BackColor = System.Drawing.Color.White
        _ctlLabel_204.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_204.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_204.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_204, CType(204, Short))
        _ctlLabel_204.Location = New System.Drawing.Point(402, 432)
        _ctlLabel_204.Name = "_ctlLabel_204"
        _ctlLabel_204.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_204.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_204.TabIndex = 358
        '
        '_ctlLabel_205
        '
        _ctlLabel_205.AutoSize = True
        _ctlLabel_205.BackColor = System.Drawing.Color.White
        _ctlLabel_205.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_205.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_205.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_205, CType(205, Short))
        _ctlLabel_205.Location = New System.Drawing.Point(442, 432)
        _ctlLabel_205.Name = "_ctlLabel_205"
        _ctlLabel_205.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_205.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_205.TabIndex = 359
        '
        '_ctlLabel_206
        '
        _ctlLabel_206.AutoSize = True
        _ctlLabel_206.BackColor = System.Drawing.Color.White
        _ctlLabel_206.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_206.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_206.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_206, CType(206, Short))
        _ctlLabel_206.Location = New System.Drawing.Point(465, 432)
        _ctlLabel_206.Name = "_ctlLabel_206"
        _ctlLabel_206.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_206.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_206.TabIndex = 360
        '
        '_ctlLabel_207
        '
        _ctlLabel_207.AutoSize = True
        _ctlLabel_207.BackColor = System.Drawing.Color.White
        _ctlLabel_207.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_207.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_207.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_207, CType(207, Short))
        _ctlLabel_207.Location = New System.Drawing.Point(347, 444)
        _ctlLabel_207.Name = "_ctlLabel_207"
        _ctlLabel_207.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_207.Size = New System.Drawing.Size(152, 10)
        _ctlLabel_207.TabIndex = 361
        _ctlLabel_207.Text = "ALL OTHERS - ALL OTHER EMPLOYEES"
        '
        '_ctlLabel_208
        '
        _ctlLabel_208.AutoSize = True
        _ctlLabel_208.BackColor = System.Drawing.Color.White
        _ctlLabel_208.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_208.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_208.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_208, CType(208, Short))
        _ctlLabel_208.Location = New System.Drawing.Point(363, 444)
        _ctlLabel_208.Name = "_ctlLabel_208"
        _ctlLabel_208.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_208.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_208.TabIndex = 362
        '
        '_ctlLabel_209
        '
        _ctlLabel_209.AutoSize = True
        _ctlLabel_209.BackColor = System.Drawing.Color.White
        _ctlLabel_209.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_209.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_209.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_209, CType(209, Short))
        _ctlLabel_209.Location = New System.Drawing.Point(397, 444)
        _ctlLabel_209.Name = "_ctlLabel_209"
        _ctlLabel_209.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_209.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_209.TabIndex = 363
        '
        '_ctlLabel_210
        '
        _ctlLabel_210.AutoSize = True
        _ctlLabel_210.BackColor = System.Drawing.Color.White
        _ctlLabel_210.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_210.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_210.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_210, CType(210, Short))
        _ctlLabel_210.Location = New System.Drawing.Point(403, 444)
        _ctlLabel_210.Name = "_ctlLabel_210"
        _ctlLabel_210.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_210.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_210.TabIndex = 364
        '
        '_ctlLabel_211
        '
        _ctlLabel_211.AutoSize = True
        _ctlLabel_211.BackColor = System.Drawing.Color.White
        _ctlLabel_211.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_211.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_211.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_211, CType(211, Short))
        _ctlLabel_211.Location = New System.Drawing.Point(419, 444)
        _ctlLabel_211.Name = "_ctlLabel_211"
        _ctlLabel_211.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_211.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_211.TabIndex = 365
        '
        '_ctlLabel_212
        '
        _ctlLabel_212.AutoSize = True
        _ctlLabel_212.BackColor = System.Drawing.Color.White
        _ctlLabel_212.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
