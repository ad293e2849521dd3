Partial Class frmWorkP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Me.ctlLabel.SetIndex(Me._ctlLabel_141, CType(141, Short))
        Me._ctlLabel_141.Location = New System.Drawing.Point(579, 428)
        Me._ctlLabel_141.Name = "_ctlLabel_141"
        Me._ctlLabel_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_141.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_141.TabIndex = 140
        Me._ctlLabel_142.AutoSize = True
        Me._ctlLabel_142.BackColor = System.Drawing.Color.White
        Me._ctlLabel_142.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_142.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_142, CType(142, Short))
        Me._ctlLabel_142.Location = New System.Drawing.Point(584, 428)
        Me._ctlLabel_142.Name = "_ctlLabel_142"
        Me._ctlLabel_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_142.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_142.TabIndex = 141
        Me._ctlLabel_143.AutoSize = True
        Me._ctlLabel_143.BackColor = System.Drawing.Color.White
        Me._ctlLabel_143.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_143.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_143, CType(143, Short))
        Me._ctlLabel_143.Location = New System.Drawing.Point(630, 428)
        Me._ctlLabel_143.Name = "_ctlLabel_143"
        Me._ctlLabel_143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_143.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_143.TabIndex = 142
        Me._ctlLabel_144.AutoSize = True
        Me._ctlLabel_144.BackColor = System.Drawing.Color.White
        Me._ctlLabel_144.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_144.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_144, CType(144, Short))
        Me._ctlLabel_144.Location = New System.Drawing.Point(635, 428)
        Me._ctlLabel_144.Name = "_ctlLabel_144"
        Me._ctlLabel_144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_144.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_144.TabIndex = 143
        Me._ctlLabel_145.AutoSize = True
        Me._ctlLabel_145.BackColor = System.Drawing.Color.White
        Me._ctlLabel_145.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_145.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_145, CType(145, Short))
        Me._ctlLabel_145.Location = New System.Drawing.Point(691, 428)
        Me._ctlLabel_145.Name = "_ctlLabel_145"
        Me._ctlLabel_145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_145.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_145.TabIndex = 144
        Me._ctlLabel_146.AutoSize = True
        Me._ctlLabel_146.BackColor = System.Drawing.Color.White
        Me._ctlLabel_146.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_146.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_146, CType(146, Short))
        Me._ctlLabel_146.Location = New System.Drawing.Point(693, 428)
        Me._ctlLabel_146.Name = "_ctlLabel_146"
        Me._ctlLabel_146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_146.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_146.TabIndex = 145
        Me._ctlLabel_147.AutoSize = True
        Me._ctlLabel_147.BackColor = System.Drawing.Color.White
        Me._ctlLabel_147.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_147.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_147, CType(147, Short))
        Me._ctlLabel_147.Location = New System.Drawing.Point(721, 428)
        Me._ctlLabel_147.Name = "_ctlLabel_147"
        Me._ctlLabel_147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_147.Size = New System.Drawing.Size(16, 10)
        Me._ctlLabel_147.TabIndex = 147
        Me._ctlLabel_147.Text = "OF"
        Me._ctlLabel_148.AutoSize = True
        Me._ctlLabel_148.BackColor = System.Drawing.Color.White
        Me._ctlLabel_148.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_148.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_148, CType(148, Short))
        Me._ctlLabel_148.Location = New System.Drawing.Point(11, 436)
        Me._ctlLabel_148.Name = "_ctlLabel_148"
        Me._ctlLabel_148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_148.Size = New System.Drawing.Size(394, 10)
        Me._ctlLabel_148.TabIndex = 148
        Me._ctlLabel_148.Text = "WORK , SUB - CONTRACTS . MERCANTILE - - MERCHANDISE , CUSTOMERS , DELIVERIES . SE" &
            "RVICE - -"
        Me._ctlLabel_149.AutoSize = True
        Me._ctlLabel_149.BackColor = System.Drawing.Color.White
        Me._ctlLabel_149.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_149.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_149, CType(149, Short))
        Me._ctlLabel_149.Location = New System.Drawing.Point(35, 435)
        Me._ctlLabel_149.Name = "_ctlLabel_149"
        Me._ctlLabel_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_149.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_149.TabIndex = 149
        Me._ctlLabel_150.AutoSize = True
        Me._ctlLabel_150.BackColor = System.Drawing.Color.White
        Me._ctlLabel_150.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_150.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_150, CType(150, Short))
        Me._ctlLabel_150.Location = New System.Drawing.Point(40, 435)
        Me._ctlLabel_150.Name = "_ctlLabel_150"
        Me._ctlLabel_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_150.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_150.TabIndex = 150
        Me._ctlLabel_151.AutoSize = True
        Me._ctlLabel_151.BackColor = System.Drawing.Color.White
        Me._ctlLabel_151.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_151.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_151, CType(151, Short))
        Me._ctlLabel_151.Location = New System.Drawing.Point(56, 435)
        Me._ctlLabel_151.Name = "_ctlLabel_151"
        Me._ctlLabel_151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_151.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_151.TabIndex = 151
        Me._ctlLabel_152.AutoSize = True
        Me._ctlLabel_152.BackColor = System.Drawing.Color.White
        Me._ctlLabel_152.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_152.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_152.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_152, CType(152, Short))
        Me._ctlLabel_152.Location = New System.Drawing.Point(59, 435)
        Me._ctlLabel_152.Name = "_ctlLabel_152"
        Me._ctlLabel_152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_152.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_152.TabIndex = 152
        Me._ctlLabel_153.AutoSize = True
        Me._ctlLabel_153.BackColor = System.Drawing.Color.White
        Me._ctlLabel_153.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_153.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_153.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_153, CType(153, Short))
        Me._ctlLabel_153.Location = New System.Drawing.Point(108, 435)
        Me._ctlLabel_153.Name = "_ctlLabel_153"
        Me._ctlLabel_153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_153.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_153.TabIndex = 153
        Me._ctlLabel_154.AutoSize = True
        Me._ctlLabel_154.BackColor = System.Drawing.Color.White
        Me._ctlLabel_154.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_154.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_154, CType(154, Short))
        Me._ctlLabel_154.Location = New System.Drawing.Point(114, 435)
        Me._ctlLabel_154.Name = "_ctlLabel_154"
        Me._ctlLabel_154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_154.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_154.TabIndex = 154
        Me._ctlLabel_155.AutoSize = True
        Me._ctlLabel_155.BackColor = System.Drawing.Color.White
        Me._ctlLabel_155.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_155.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_155, CType(155, Short))
        Me._ctlLabel_155.Location = New System.Drawing.Point(164, 435)
        Me._ctlLabel_155.Name = "_ctlLabel_155"
        Me._ctlLabel_155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_155.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_155.TabIndex = 155
        Me._ctlLabel_156.AutoSize = True
        Me._ctlLabel_156.BackColor = System.Drawing.Color.White
        Me._ctlLabel_156.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_156.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_156, CType(156, Short))
        Me._ctlLabel_156.Location = New System.Drawing.Point(166, 435)
        Me._ctlLabel_156.Name = "_ctlLabel_156"
        Me._ctlLabel_156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_156.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_156.TabIndex = 156
        Me._ctlLabel_157.AutoSize = True
        Me._ctlLabel_157.BackColor = System.Drawing.Color.White
        Me._ctlLabel_157.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_157.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_157, CType(157, Short))
        Me._ctlLabel_157.Location = New System.Drawing.Point(169, 435)
        Me._ctlLabel_157.Name = "_ctlLabel_157"
        Me._ctlLabel_157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_157.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_157.TabIndex = 157
        Me._ctlLabel_158.AutoSize = True
        Me._ctlLabel_158.BackColor = System.Drawing.Color.White
        Me._ctlLabel_158.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_158.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_158, CType(158, Short))
        Me._ctlLabel_158.Location = New System.Drawing.Point(227, 435)
        Me._ctlLabel_158.Name = "_ctlLabel_158"
        Me._ctlLabel_158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_158.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_158.TabIndex = 158
        Me._ctlLabel_159.AutoSize = True
        Me._ctlLabel_159.BackColor = System.Drawing.Color.White
        Me._ctlLabel_159.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_159.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_159.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_159, CType(159, Short))
        Me._ctlLabel_159.Location = New System.Drawing.Point(232, 435)
        Me._ctlLabel_159.Name = "_ctlLabel_159"
        Me._ctlLabel_159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_159.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_159.TabIndex = 159
        Me._ctlLabel_160.AutoSize = True
        Me._ctlLabel_160.BackColor = System.Drawing.Color.White
        Me._ctlLabel_160.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_160.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_160, CType(160, Short))
        Me._ctlLabel_160.Location = New System.Drawing.Point(282, 435)
        Me._ctlLabel_160.Name = "_ctlLabel_160"
        Me._ctlLabel_160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_160.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_160.TabIndex = 160
        Me._ctlLabel_161.AutoSize = True
        Me._ctlLabel_161.BackColor = System.Drawing.Color.White
        Me._ctlLabel_161.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_161.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_161.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_161, CType(161, Short))
        Me._ctlLabel_161.Location = New System.Drawing.Point(287, 435)
        Me._ctlLabel_161.Name = "_ctlLabel_161"
        Me._ctlLabel_161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_161.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_161.TabIndex = 161
        Me._ctlLabel_162.AutoSize = True
        Me._ctlLabel_162.BackColor = System.Drawing.Color.White
        Me._ctlLabel_162.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_162.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_162.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_162, CType(162, Short))
        Me._ctlLabel_162.Location = New System.Drawing.Point(331, 435)
        Me._ctlLabel_162.Name = "_ctlLabel_162"
        Me._ctlLabel_162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_162.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_162.TabIndex = 162
        Me._ctlLabel_163.AutoSize = True
        Me._ctlLabel_163.BackColor = System.Drawing.Color.White
        Me._ctlLabel_163.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_163.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_163, CType(163, Short))
        Me._ctlLabel_163.Location = New System.Drawing.Point(336, 435)
        Me._ctlLabel_163.Name = "_ctlLabel_163"
        Me._ctlLabel_163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_163.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_163.TabIndex = 163
        Me._ctlLabel_164.AutoSize = True
        Me._ctlLabel_164.BackColor = System.Drawing.Color.White
        Me._ctlLabel_164.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_164.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_164.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_164, CType(164, Short))
        Me._ctlLabel_164.Location = New System.Drawing.Point(369, 435)
        Me._ctlLabel_164.Name = "_ctlLabel_164"
        Me._ctlLabel_164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_164.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_164.TabIndex = 164
        Me._ctlLabel_165.AutoSize = True
        Me._ctlLabel_165.BackColor = System.Drawing.Color.White
        Me._ctlLabel_165.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_165.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_165, CType(165, Short))
        Me._ctlLabel_165.Location = New System.Drawing.Point(371, 435)
        Me._ctlLabel_165.Name = "_ctlLabel_165"
        Me._ctlLabel_165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_165.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_165.TabIndex = 165
        Me._ctlLabel_166.AutoSize = True
        Me._ctlLabel_166.BackColor = System.Drawing.Color.White
        Me._ctlLabel_166.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_166.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_166, CType(166, Short))
        Me._ctlLabel_166.Location = New System.Drawing.Point(394, 436)
        Me._ctlLabel_166.Name = "_ctlLabel_166"
        Me._ctlLabel_166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_166.Size = New System.Drawing.Size(305, 10)
        Me._ctlLabel_166.TabIndex = 167
        Me._ctlLabel_166.Text = ", LOCATION . FARM - - ACREAGE , ANIMALS , MACHINERY , SUB - CONTRACTS ."
        Me._ctlLabel_167.AutoSize = True
        Me._ctlLabel_167.BackColor = System.Drawing.Color.White
        Me._ctlLabel_167.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_167.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_167, CType(167, Short))
        Me._ctlLabel_167.Location = New System.Drawing.Point(399, 435)
        Me._ctlLabel_167.Name = "_ctlLabel_167"
        Me._ctlLabel_167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_167.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_167.TabIndex = 168
        Me._ctlLabel_168.AutoSize = True
        Me._ctlLabel_168.BackColor = System.Drawing.Color.White
        Me._ctlLabel_168.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_168.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_168, CType(168, Short))
        Me._ctlLabel_168.Location = New System.Drawing.Point(440, 435)
        Me._ctlLabel_168.Name = "_ctlLabel_168"
        Me._ctlLabel_168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_168.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_168.TabIndex = 169
        Me._ctlLabel_169.AutoSize = True
        Me._ctlLabel_169.BackColor = System.Drawing.Color.White
        Me._ctlLabel_169.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_169.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_169, CType(169, Short))
        Me._ctlLabel_169.Location = New System.Drawing.Point(445, 435)
        Me._ctlLabel_169.Name = "_ctlLabel_169"
        Me._ctlLabel_169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_169.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_169.TabIndex = 170
        Me._ctlLabel_170.AutoSize = True
        Me._ctlLabel_170.BackColor = System.Drawing.Color.White
        Me._ctlLabel_170.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_170.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_170, CType(170, Short))
        Me._ctlLabel_170.Location = New System.Drawing.Point(468, 435)
        Me._ctlLabel_170.Name = "_ctlLabel_170"
        Me._ctlLabel_170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_170.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_170.TabIndex = 171
        Me._ctlLabel_171.AutoSize = True
        Me._ctlLabel_171.BackColor = System.Drawing.Color.White
        Me._ctlLabel_171.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_171.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_171.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_171, CType(171, Short))
        Me._ctlLabel_171.Location = New System.Drawing.Point(470, 435)
        Me._ctlLabel_171.Name = "_ctlLabel_171"
        Me._ctlLabel_171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_171.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_171.TabIndex = 172
        Me._ctlLabel_172.AutoSize = True
        Me._ctlLabel_172.BackColor = System.Drawing.Color.White
        Me._ctlLabel_172.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_172.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_172.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_172, CType(172, Short))
        Me._ctlLabel_172.Location = New System.Drawing.Point(473, 435)
        Me._ctlLabel_172.Name = "_ctlLabel_172"
        Me._ctlLabel_172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_172.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_172.TabIndex = 173
        Me._ctlLabel_173.AutoSize = True
        Me._ctlLabel_173.BackColor = System.Drawing.Color.White
        Me._ctlLabel_173.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_173.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_173.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_173, CType(173, Short))
        Me._ctlLabel_173.Location = New System.Drawing.Point(510, 435)
        Me._ctlLabel_173.Name = "_ctlLabel_173"
        Me._ctlLabel_173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_173.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_173.TabIndex = 174
        Me._ctlLabel_174.AutoSize = True
        Me._ctlLabel_174.BackColor = System.Drawing.Color.White
        Me._ctlLabel_174.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_174.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_174.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_174, CType(174, Short))
        Me._ctlLabel_174.Location = New System.Drawing.Point(515, 435)
        Me._ctlLabel_174.Name = "_ctlLabel_174"
        Me._ctlLabel_174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_174.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_174.TabIndex = 175
        Me._ctlLabel_175.AutoSize = True
        Me._ctlLabel_175.BackColor = System.Drawing.Color.White
        Me._ctlLabel_175.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_175.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_175.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_175, CType(175, Short))
        Me._ctlLabel_175.Location = New System.Drawing.Point(551, 435)
        Me._ctlLabel_175.Name = "_ctlLabel_175"
        Me._ctlLabel_175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_175.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_175.TabIndex = 176
        Me._ctlLabel_176.AutoSize = True
        Me._ctlLabel_176.BackColor = System.Drawing.Color.White
        Me._ctlLabel_176.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_176.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_176.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_176, CType(176, Short))
        Me._ctlLabel_176.Location = New System.Drawing.Point(556, 435)
        Me._ctlLabel_176.Name = "_ctlLabel_176"
        Me._ctlLabel_176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_176.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_176.TabIndex = 177
        Me._ctlLabel_177.AutoSize = True
        Me._ctlLabel_177.BackColor = System.Drawing.Color.White
        Me._ctlLabel_177.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_177.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_177.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_177, CType(177, Short))
        Me._ctlLabel_177.Location = New System.Drawing.Point(604, 435)
        Me._ctlLabel_177.Name = "_ctlLabel_177"
        Me._ctlLabel_177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_177.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_177.TabIndex = 178
        Me._ctlLabel_178.AutoSize = True
        Me._ctlLabel_178.BackColor = System.Drawing.Color.White
        Me._ctlLabel_178.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_178.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_178.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_178, CType(178, Short))
        Me._ctlLabel_178.Location = New System.Drawing.Point(609, 435)
        Me._ctlLabel_178.Name = "_ctlLabel_178"
        Me._ctlLabel_178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_178.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_178.TabIndex = 179
        Me._ctlLabel_179.AutoSize = True
        Me._ctlLabel_179.BackColor = System.Drawing.Color.White
        Me._ctlLabel_179.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_179.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_179.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_179, CType(179, Short))
        Me._ctlLabel_179.Location = New System.Drawing.Point(625, 435)
        Me._ctlLabel_179.Name = "_ctlLabel_179"
        Me._ctlLabel_179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_179.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_179.TabIndex = 180
        Me._ctlLabel_180.AutoSize = True
        Me._ctlLabel_180.BackColor = System.Drawing.Color.White
        Me._ctlLabel_180.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_180.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_180, CType(180, Short))
        Me._ctlLabel_180.Location = New System.Drawing.Point(628, 435)
        Me._ctlLabel_180.Name = "_ctlLabel_180"
        Me._ctlLabel_180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_180.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_180.TabIndex = 181
        Me._ctlLabel_181.AutoSize = True
        Me._ctlLabel_181.BackColor = System.Drawing.Color.White
        Me._ctlLabel_181.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_181.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_181.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_181, CType(181, Short))
        Me._ctlLabel_181.Location = New System.Drawing.Point(677, 435)
        Me._ctlLabel_181.Name = "_ctlLabel_181"
        Me._ctlLabel_181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_181.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_181.TabIndex = 182
        Me._ctlLabel_182.AutoSize = True
        Me._ctlLabel_182.BackColor = System.Drawing.Color.White
        Me._ctlLabel_182.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_182.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_182.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_182, CType(182, Short))
        Me._ctlLabel_182.Location = New System.Drawing.Point(6, 509)
        Me._ctlLabel_182.Name = "_ctlLabel_182"
        Me._ctlLabel_182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_182.Size = New System.Drawing.Size(127, 14)
        Me._ctlLabel_182.TabIndex = 183
        Me._ctlLabel_182.Text = "GENERAL INFORMATION"
        Me._ctlLabel_183.AutoSize = True
        Me._ctlLabel_183.BackColor = System.Drawing.Color.White
        Me._ctlLabel_183.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_183.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_183.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_183, CType(183, Short))
        Me._ctlLabel_183.Location = New System.Drawing.Point(60, 509)
        Me._ctlLabel_183.Name = "_ctlLabel_183"
        Me._ctlLabel_183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_183.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_183.TabIndex = 184
        Me._ctlLabel_184.AutoSize = True
        Me._ctlLabel_184.BackColor = System.Drawing.Color.White
        Me._ctlLabel_184.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_184.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_184.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_184, CType(184, Short))
        Me._ctlLabel_184.Location = New System.Drawing.Point(6, 529)
        Me._ctlLabel_184.Name = "_ctlLabel_184"
        Me._ctlLabel_184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_184.Size = New System.Drawing.Size(52, 10)
        Me._ctlLabel_184.TabIndex = 185
        Me._ctlLabel_184.Text = "EXPLAIN ALL"
        Me._ctlLabel_185.AutoSize = True
        Me._ctlLabel_185.BackColor = System.Drawing.Color.White
        Me._ctlLabel_185.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_185.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_185.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_185, CType(185, Short))
        Me._ctlLabel_185.Location = New System.Drawing.Point(41, 529)
        Me._ctlLabel_185.Name = "_ctlLabel_185"
        Me._ctlLabel_185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_185.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_185.TabIndex = 186
        Me._ctlLabel_186.AutoSize = True
        Me._ctlLabel_186.BackColor = System.Drawing.Color.White
        Me._ctlLabel_186.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_186.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_186.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_186, CType(186, Short))
        Me._ctlLabel_186.Location = New System.Drawing.Point(58, 529)
        Me._ctlLabel_186.Name = "_ctlLabel_186"
        Me._ctlLabel_186.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_186.Size = New System.Drawing.Size(22, 10)
        Me._ctlLabel_186.TabIndex = 187
        Me._ctlLabel_186.Text = " YES"
        Me._ctlLabel_187.AutoSize = True
        Me._ctlLabel_187.BackColor = System.Drawing.Color.White
        Me._ctlLabel_187.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_187.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_187.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_187, CType(187, Short))
        Me._ctlLabel_187.Location = New System.Drawing.Point(62, 529)
        Me._ctlLabel_187.Name = "_ctlLabel_187"
        Me._ctlLabel_187.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_187.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_187.TabIndex = 188
        Me._ctlLabel_188.AutoSize = True
        Me._ctlLabel_188.BackColor = System.Drawing.Color.White
        Me._ctlLabel_188.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_188.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_188.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_188, CType(188, Short))
        Me._ctlLabel_188.Location = New System.Drawing.Point(77, 529)
        Me._ctlLabel_188.Name = "_ctlLabel_188"
        Me._ctlLabel_188.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_188.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_188.TabIndex = 189
        Me._ctlLabel_188.Text = " RESPONSES"
        Me._ctlLabel_189.AutoSize = True
        Me._ctlLabel_189.BackColor = System.Drawing.Color.White
        Me._ctlLabel_189.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_189.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_189.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_189, CType(189, Short))
        Me._ctlLabel_189.Location = New System.Drawing.Point(84, 529)
        Me._ctlLabel_189.Name = "_ctlLabel_189"
        Me._ctlLabel_189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_189.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_189.TabIndex = 190
        Me._ctlLabel_190.AutoSize = True
        Me._ctlLabel_190.BackColor = System.Drawing.Color.White
        Me._ctlLabel_190.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_190.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_190.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_190, CType(190, Short))
        Me._ctlLabel_190.Location = New System.Drawing.Point(353, 529)
        Me._ctlLabel_190.Name = "_ctlLabel_190"
        Me._ctlLabel_190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_190.Size = New System.Drawing.Size(83, 10)
        Me._ctlLabel_190.TabIndex = 191
        Me._ctlLabel_190.Text = "YES NO EXPLAIN ALL"
        Me._ctlLabel_191.AutoSize = True
        Me._ctlLabel_191.BackColor = System.Drawing.Color.White
        Me._ctlLabel_191.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_191.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_191, CType(191, Short))
        Me._ctlLabel_191.Location = New System.Drawing.Point(374, 529)
        Me._ctlLabel_191.Name = "_ctlLabel_191"
        Me._ctlLabel_191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_191.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_191.TabIndex = 192
        Me._ctlLabel_192.AutoSize = True
        Me._ctlLabel_192.BackColor = System.Drawing.Color.White
        Me._ctlLabel_192.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_192.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_192.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_192, CType(192, Short))
        Me._ctlLabel_192.Location = New System.Drawing.Point(395, 529)
        Me._ctlLabel_192.Name = "_ctlLabel_192"
        Me._ctlLabel_192.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_192.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_192.TabIndex = 193
        Me._ctlLabel_193.AutoSize = True
        Me._ctlLabel_193.BackColor = System.Drawing.Color.White
        Me._ctlLabel_193.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_193.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_193.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_193, CType(193, Short))
        Me._ctlLabel_193.Location = New System.Drawing.Point(430, 529)
        Me._ctlLabel_193.Name = "_ctlLabel_193"
        Me._ctlLabel_193.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_193.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_193.TabIndex = 194
        Me._ctlLabel_194.AutoSize = True
        Me._ctlLabel_194.BackColor = System.Drawing.Color.White
        Me._ctlLabel_194.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_194.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_194.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_194, CType(194, Short))
        Me._ctlLabel_194.Location = New System.Drawing.Point(446, 529)
        Me._ctlLabel_194.Name = "_ctlLabel_194"
        Me._ctlLabel_194.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_194.Size = New System.Drawing.Size(22, 10)
        Me._ctlLabel_194.TabIndex = 195
        Me._ctlLabel_194.Text = " YES"
        Me._ctlLabel_195.AutoSize = True
        Me._ctlLabel_195.BackColor = System.Drawing.Color.White
        Me._ctlLabel_195.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_195.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_195.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_195, CType(195, Short))
        Me._ctlLabel_195.Location = New System.Drawing.Point(451, 529)
        Me._ctlLabel_195.Name = "_ctlLabel_195"
        Me._ctlLabel_195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_195.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_195.TabIndex = 196
        Me._ctlLabel_196.AutoSize = True
        Me._ctlLabel_196.BackColor = System.Drawing.Color.White
        Me._ctlLabel_196.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_196.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_196.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_196, CType(196, Short))
        Me._ctlLabel_196.Location = New System.Drawing.Point(466, 529)
        Me._ctlLabel_196.Name = "_ctlLabel_196"
        Me._ctlLabel_196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_196.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_196.TabIndex = 197
        Me._ctlLabel_196.Text = " RESPONSES"
        Me._ctlLabel_197.AutoSize = True
        Me._ctlLabel_197.BackColor = System.Drawing.Color.White
        Me._ctlLabel_197.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_197.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_197.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_197, CType(197, Short))
        Me._ctlLabel_197.Location = New System.Drawing.Point(472, 529)
        Me._ctlLabel_197.Name = "_ctlLabel_197"
        Me._ctlLabel_197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_197.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_197.TabIndex = 198
        Me._ctlLabel_198.AutoSize = True
        Me._ctlLabel_198.BackColor = System.Drawing.Color.White
        Me._ctlLabel_198.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_198.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_198.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_198, CType(198, Short))
        Me._ctlLabel_198.Location = New System.Drawing.Point(728, 529)
        Me._ctlLabel_198.Name = "_ctlLabel_198"
        Me._ctlLabel_198.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_198.Size = New System.Drawing.Size(34, 10)
        Me._ctlLabel_198.TabIndex = 199
        Me._ctlLabel_198.Text = "YES NO"
        Me._ctlLabel_199.AutoSize = True
        Me._ctlLabel_199.BackColor = System.Drawing.Color.White
        Me._ctlLabel_199.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_199.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_199.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_199, CType(199, Short))
        Me._ctlLabel_199.Location = New System.Drawing.Point(751, 529)
        Me._ctlLabel_199.Name = "_ctlLabel_199"
        Me._ctlLabel_199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_199.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_199.TabIndex = 200
        Me._ctlLabel_200.AutoSize = True
        Me._ctlLabel_200.BackColor = System.Drawing.Color.White
        Me._ctlLabel_200.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_200.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_200, CType(200, Short))
        Me._ctlLabel_200.Location = New System.Drawing.Point(10, 545)
        Me._ctlLabel_200.Name = "_ctlLabel_200"
        Me._ctlLabel_200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_200.Size = New System.Drawing.Size(295, 10)
        Me._ctlLabel_200.TabIndex = 201
        Me._ctlLabel_200.Text = "1 . DOES APPLICANT OWN , OPERATE OR LEASE AIRCRAFT / WATERCRAFT ?"
        Me._ctlLabel_201.AutoSize = True
        Me._ctlLabel_201.BackColor = System.Drawing.Color.White
        Me._ctlLabel_201.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_201.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_201.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_201, CType(201, Short))
        Me._ctlLabel_201.Location = New System.Drawing.Point(15, 545)
        Me._ctlLabel_201.Name = "_ctlLabel_201"
        Me._ctlLabel_201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_201.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_201.TabIndex = 202
        Me._ctlLabel_202.AutoSize = True
        Me._ctlLabel_202.BackColor = System.Drawing.Color.White
        Me._ctlLabel_202.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_202.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_202.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_202, CType(202, Short))
        Me._ctlLabel_202.Location = New System.Drawing.Point(20, 545)
        Me._ctlLabel_202.Name = "_ctlLabel_202"
        Me._ctlLabel_202.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_202.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_202.TabIndex = 203
        Me._ctlLabel_203.AutoSize = True
        Me._ctlLabel_203.BackColor = System.Drawing.Color.White
        Me._ctlLabel_203.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_203.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_203.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_203, CType(203, Short))
        Me._ctlLabel_203.Location = New System.Drawing.Point(44, 545)
        Me._ctlLabel_203.Name = "_ctlLabel_203"
        Me._ctlLabel_203.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_203.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_203.TabIndex = 204
        Me._ctlLabel_204.AutoSize = True
        Me._ctlLabel_204.BackColor = System.Drawing.Color.White
        Me._ctlLabel_204.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_204.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_204.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_204, CType(204, Short))
        Me._ctlLabel_204.Location = New System.Drawing.Point(91, 545)
        Me._ctlLabel_204.Name = "_ctlLabel_204"
        Me._ctlLabel_204.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_204.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_204.TabIndex = 205
        Me._ctlLabel_205.AutoSize = True
        Me._ctlLabel_205.BackColor = System.Drawing.Color.White
        Me._ctlLabel_205.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_205.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_205.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_205, CType(205, Short))
        Me._ctlLabel_205.Location = New System.Drawing.Point(111, 545)
        Me._ctlLabel_205.Name = "_ctlLabel_205"
        Me._ctlLabel_205.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_205.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_205.TabIndex = 206
        Me._ctlLabel_206.AutoSize = True
        Me._ctlLabel_206.BackColor = System.Drawing.Color.White
        Me._ctlLabel_206.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_206.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_206, CType(206, Short))
        Me._ctlLabel_206.Location = New System.Drawing.Point(116, 545)
        Me._ctlLabel_206.Name = "_ctlLabel_206"
        Me._ctlLabel_206.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_206.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_206.TabIndex = 207
        Me._ctlLabel_207.AutoSize = True
        Me._ctlLabel_207.BackColor = System.Drawing.Color.White
        Me._ctlLabel_207.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_207.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_207.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_207, CType(207, Short))
        Me._ctlLabel_207.Location = New System.Drawing.Point(154, 545)
        Me._ctlLabel_207.Name = "_ctlLabel_207"
        Me._ctlLabel_207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_207.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_207.TabIndex = 208
        Me._ctlLabel_208.AutoSize = True
        Me._ctlLabel_208.BackColor = System.Drawing.Color.White
        Me._ctlLabel_208.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_208.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_208, CType(208, Short))
        Me._ctlLabel_208.Location = New System.Drawing.Point(168, 545)
        Me._ctlLabel_208.Name = "_ctlLabel_208"
        Me._ctlLabel_208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_208.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_208.TabIndex = 209
        Me._ctlLabel_209.AutoSize = True
        Me._ctlLabel_209.BackColor = System.Drawing.Color.White
        Me._ctlLabel_209.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_209.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_209, CType(209, Short))
        Me._ctlLabel_209.Location = New System.Drawing.Point(195, 545)
        Me._ctlLabel_209.Name = "_ctlLabel_209"
        Me._ctlLabel_209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_209.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_209.TabIndex = 210
        Me._ctlLabel_210.AutoSize = True
        Me._ctlLabel_210.BackColor = System.Drawing.Color.White
        Me._ctlLabel_210.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_210.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_210, CType(210, Short))
        Me._ctlLabel_210.Location = New System.Drawing.Point(234, 545)
        Me._ctlLabel_210.Name = "_ctlLabel_210"
        Me._ctlLabel_210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_210.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_210.TabIndex = 211
        Me._ctlLabel_211.AutoSize = True
        Me._ctlLabel_211.BackColor = System.Drawing.Color.White
        Me._ctlLabel_211.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_211.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_211, CType(211, Short))
        Me._ctlLabel_211.Location = New System.Drawing.Point(236, 545)
        Me._ctlLabel_211.Name = "_ctlLabel_211"
        Me._ctlLabel_211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_211.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_211.TabIndex = 212
        Me._ctlLabel_212.AutoSize = True
        Me._ctlLabel_212.BackColor = System.Drawing.Color.White
        Me._ctlLabel_212.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_212.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_212, CType(212, Short))
        Me._ctlLabel_212.Location = New System.Drawing.Point(291, 545)
        Me._ctlLabel_212.Name = "_ctlLabel_212"
        Me._ctlLabel_212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_212.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_212.TabIndex = 213
        Me._ctlLabel_213.AutoSize = True
        Me._ctlLabel_213.BackColor = System.Drawing.Color.White
        Me._ctlLabel_213.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_213.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_213.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_213, CType(213, Short))
        Me._ctlLabel_213.Location = New System.Drawing.Point(395, 545)
        Me._ctlLabel_213.Name = "_ctlLabel_213"
        Me._ctlLabel_213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_213.Size = New System.Drawing.Size(305, 10)
        Me._ctlLabel_213.TabIndex = 214
        Me._ctlLabel_213.Text = "16 . ARE PHYSICALS REQUIRED AFTER OFFERS OF EMPLOYMENT ARE MADE ?"
        Me._ctlLabel_214.AutoSize = True
        Me._ctlLabel_214.BackColor = System.Drawing.Color.White
        Me._ctlLabel_214.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_214.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_214, CType(214, Short))
        Me._ctlLabel_214.Location = New System.Drawing.Point(405, 545)
        Me._ctlLabel_214.Name = "_ctlLabel_214"
        Me._ctlLabel_214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_214.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_214.TabIndex = 215
        Me._ctlLabel_215.AutoSize = True
        Me._ctlLabel_215.BackColor = System.Drawing.Color.White
        Me._ctlLabel_215.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_215.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_215, CType(215, Short))
        Me._ctlLabel_215.Location = New System.Drawing.Point(410, 545)
        Me._ctlLabel_215.Name = "_ctlLabel_215"
        Me._ctlLabel_215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_215.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_215.TabIndex = 216
        Me._ctlLabel_216.AutoSize = True
        Me._ctlLabel_216.BackColor = System.Drawing.Color.White
        Me._ctlLabel_216.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_216.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_216.ForeColor = System.Drawing.SystemColors.ControlText

    End Sub

#End Region
End Class
