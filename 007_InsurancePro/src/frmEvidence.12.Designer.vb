Partial Class frmEvidence
  Inherits InsurancePro.frmLegacyACORDForm
  Implements InsurancePro.ISignaturedForm
  
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		_ctlLabel_143.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_143, CType(143, Short))
		_ctlLabel_143.Location = New System.Drawing.Point(645, 816)
		_ctlLabel_143.Name = "_ctlLabel_143"
		_ctlLabel_143.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_143.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_143.TabIndex = 142
		_ctlLabel_144.AutoSize = True
		_ctlLabel_144.BackColor = System.Drawing.Color.White
		_ctlLabel_144.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_144.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_144.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_144, CType(144, Short))
		_ctlLabel_144.Location = New System.Drawing.Point(651, 816)
		_ctlLabel_144.Name = "_ctlLabel_144"
		_ctlLabel_144.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_144.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_144.TabIndex = 143
		_ctlLabel_145.AutoSize = True
		_ctlLabel_145.BackColor = System.Drawing.Color.White
		_ctlLabel_145.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_145.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_145.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_145, CType(145, Short))
		_ctlLabel_145.Location = New System.Drawing.Point(657, 816)
		_ctlLabel_145.Name = "_ctlLabel_145"
		_ctlLabel_145.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_145.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_145.TabIndex = 144
		_ctlLabel_146.AutoSize = True
		_ctlLabel_146.BackColor = System.Drawing.Color.White
		_ctlLabel_146.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_146.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_146.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_146, CType(146, Short))
		_ctlLabel_146.Location = New System.Drawing.Point(663, 816)
		_ctlLabel_146.Name = "_ctlLabel_146"
		_ctlLabel_146.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_146.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_146.TabIndex = 145
		_ctlLabel_147.AutoSize = True
		_ctlLabel_147.BackColor = System.Drawing.Color.White
		_ctlLabel_147.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_147.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_147.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_147, CType(147, Short))
		_ctlLabel_147.Location = New System.Drawing.Point(669, 816)
		_ctlLabel_147.Name = "_ctlLabel_147"
		_ctlLabel_147.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_147.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_147.TabIndex = 146
		_ctlLabel_148.AutoSize = True
		_ctlLabel_148.BackColor = System.Drawing.Color.White
		_ctlLabel_148.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_148.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_148.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_148, CType(148, Short))
		_ctlLabel_148.Location = New System.Drawing.Point(675, 816)
		_ctlLabel_148.Name = "_ctlLabel_148"
		_ctlLabel_148.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_148.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_148.TabIndex = 147
		_ctlLabel_149.AutoSize = True
		_ctlLabel_149.BackColor = System.Drawing.Color.White
		_ctlLabel_149.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_149.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_149.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_149, CType(149, Short))
		_ctlLabel_149.Location = New System.Drawing.Point(682, 816)
		_ctlLabel_149.Name = "_ctlLabel_149"
		_ctlLabel_149.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_149.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_149.TabIndex = 148
		_ctlLabel_150.AutoSize = True
		_ctlLabel_150.BackColor = System.Drawing.Color.White
		_ctlLabel_150.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_150.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_150.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_150, CType(150, Short))
		_ctlLabel_150.Location = New System.Drawing.Point(688, 816)
		_ctlLabel_150.Name = "_ctlLabel_150"
		_ctlLabel_150.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_150.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_150.TabIndex = 149
		_ctlLabel_151.AutoSize = True
		_ctlLabel_151.BackColor = System.Drawing.Color.White
		_ctlLabel_151.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_151.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_151.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_151, CType(151, Short))
		_ctlLabel_151.Location = New System.Drawing.Point(698, 816)
		_ctlLabel_151.Name = "_ctlLabel_151"
		_ctlLabel_151.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_151.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_151.TabIndex = 150
		_ctlLabel_152.AutoSize = True
		_ctlLabel_152.BackColor = System.Drawing.Color.White
		_ctlLabel_152.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_152.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_152.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_152, CType(152, Short))
		_ctlLabel_152.Location = New System.Drawing.Point(26, 832)
		_ctlLabel_152.Name = "_ctlLabel_152"
		_ctlLabel_152.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_152.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_152.TabIndex = 151
		_ctlLabel_153.AutoSize = True
		_ctlLabel_153.BackColor = System.Drawing.Color.White
		_ctlLabel_153.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_153.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_153.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_153, CType(153, Short))
		_ctlLabel_153.Location = New System.Drawing.Point(85, 832)
		_ctlLabel_153.Name = "_ctlLabel_153"
		_ctlLabel_153.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_153.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_153.TabIndex = 152
		_ctlLabel_154.AutoSize = True
		_ctlLabel_154.BackColor = System.Drawing.Color.White
		_ctlLabel_154.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_154.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_154.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_154, CType(154, Short))
		_ctlLabel_154.Location = New System.Drawing.Point(130, 832)
		_ctlLabel_154.Name = "_ctlLabel_154"
		_ctlLabel_154.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_154.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_154.TabIndex = 153
		_ctlLabel_155.AutoSize = True
		_ctlLabel_155.BackColor = System.Drawing.Color.White
		_ctlLabel_155.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_155.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_155.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_155, CType(155, Short))
		_ctlLabel_155.Location = New System.Drawing.Point(138, 832)
		_ctlLabel_155.Name = "_ctlLabel_155"
		_ctlLabel_155.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_155.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_155.TabIndex = 154
		_ctlLabel_156.AutoSize = True
		_ctlLabel_156.BackColor = System.Drawing.Color.White
		_ctlLabel_156.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_156.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_156.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_156, CType(156, Short))
		_ctlLabel_156.Location = New System.Drawing.Point(169, 832)
		_ctlLabel_156.Name = "_ctlLabel_156"
		_ctlLabel_156.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_156.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_156.TabIndex = 155
		_ctlLabel_157.AutoSize = True
		_ctlLabel_157.BackColor = System.Drawing.Color.White
		_ctlLabel_157.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_157.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_157.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_157, CType(157, Short))
		_ctlLabel_157.Location = New System.Drawing.Point(201, 832)
		_ctlLabel_157.Name = "_ctlLabel_157"
		_ctlLabel_157.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_157.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_157.TabIndex = 156
		_ctlLabel_158.AutoSize = True
		_ctlLabel_158.BackColor = System.Drawing.Color.White
		_ctlLabel_158.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_158.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_158.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_158, CType(158, Short))
		_ctlLabel_158.Location = New System.Drawing.Point(238, 832)
		_ctlLabel_158.Name = "_ctlLabel_158"
		_ctlLabel_158.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_158.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_158.TabIndex = 157
		_ctlLabel_159.AutoSize = True
		_ctlLabel_159.BackColor = System.Drawing.Color.White
		_ctlLabel_159.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_159.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_159.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_159, CType(159, Short))
		_ctlLabel_159.Location = New System.Drawing.Point(328, 832)
		_ctlLabel_159.Name = "_ctlLabel_159"
		_ctlLabel_159.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_159.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_159.TabIndex = 158
		_ctlLabel_160.AutoSize = True
		_ctlLabel_160.BackColor = System.Drawing.Color.White
		_ctlLabel_160.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_160.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_160.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_160, CType(160, Short))
		_ctlLabel_160.Location = New System.Drawing.Point(348, 832)
		_ctlLabel_160.Name = "_ctlLabel_160"
		_ctlLabel_160.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_160.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_160.TabIndex = 159
		_ctlLabel_161.AutoSize = True
		_ctlLabel_161.BackColor = System.Drawing.Color.White
		_ctlLabel_161.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_161.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_161.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_161, CType(161, Short))
		_ctlLabel_161.Location = New System.Drawing.Point(378, 832)
		_ctlLabel_161.Name = "_ctlLabel_161"
		_ctlLabel_161.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_161.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_161.TabIndex = 160
		_ctlLabel_162.AutoSize = True
		_ctlLabel_162.BackColor = System.Drawing.Color.White
		_ctlLabel_162.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_162.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_162.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_162, CType(162, Short))
		_ctlLabel_162.Location = New System.Drawing.Point(441, 832)
		_ctlLabel_162.Name = "_ctlLabel_162"
		_ctlLabel_162.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_162.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_162.TabIndex = 161
		_ctlLabel_163.AutoSize = True
		_ctlLabel_163.BackColor = System.Drawing.Color.White
		_ctlLabel_163.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_163.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_163.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_163, CType(163, Short))
		_ctlLabel_163.Location = New System.Drawing.Point(462, 832)
		_ctlLabel_163.Name = "_ctlLabel_163"
		_ctlLabel_163.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_163.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_163.TabIndex = 162
		_ctlLabel_164.AutoSize = True
		_ctlLabel_164.BackColor = System.Drawing.Color.White
		_ctlLabel_164.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_164.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_164.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_164, CType(164, Short))
		_ctlLabel_164.Location = New System.Drawing.Point(490, 832)
		_ctlLabel_164.Name = "_ctlLabel_164"
		_ctlLabel_164.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_164.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_164.TabIndex = 163
		_ctlLabel_165.AutoSize = True
		_ctlLabel_165.BackColor = System.Drawing.Color.White
		_ctlLabel_165.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_165.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_165.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_165, CType(165, Short))
		_ctlLabel_165.Location = New System.Drawing.Point(537, 832)
		_ctlLabel_165.Name = "_ctlLabel_165"
		_ctlLabel_165.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_165.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_165.TabIndex = 164
		_ctlLabel_166.AutoSize = True
		_ctlLabel_166.BackColor = System.Drawing.Color.White
		_ctlLabel_166.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_166.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_166.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_166, CType(166, Short))
		_ctlLabel_166.Location = New System.Drawing.Point(574, 832)
		_ctlLabel_166.Name = "_ctlLabel_166"
		_ctlLabel_166.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_166.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_166.TabIndex = 165
		_ctlLabel_167.AutoSize = True
		_ctlLabel_167.BackColor = System.Drawing.Color.White
		_ctlLabel_167.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_167.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_167.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_167, CType(167, Short))
		_ctlLabel_167.Location = New System.Drawing.Point(624, 832)
		_ctlLabel_167.Name = "_ctlLabel_167"
		_ctlLabel_167.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_167.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_167.TabIndex = 166
		_ctlLabel_168.AutoSize = True
		_ctlLabel_168.BackColor = System.Drawing.Color.White
		_ctlLabel_168.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_168.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_168.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_168, CType(168, Short))
		_ctlLabel_168.Location = New System.Drawing.Point(673, 832)
		_ctlLabel_168.Name = "_ctlLabel_168"
		_ctlLabel_168.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_168.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_168.TabIndex = 167
		_ctlLabel_169.AutoSize = True
		_ctlLabel_169.BackColor = System.Drawing.Color.White
		_ctlLabel_169.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_169.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_169.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_169, CType(169, Short))
		_ctlLabel_169.Location = New System.Drawing.Point(26, 848)
		_ctlLabel_169.Name = "_ctlLabel_169"
		_ctlLabel_169.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_169.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_169.TabIndex = 168
		_ctlLabel_170.AutoSize = True
		_ctlLabel_170.BackColor = System.Drawing.Color.White
		_ctlLabel_170.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_170.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_170.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_170, CType(170, Short))
		_ctlLabel_170.Location = New System.Drawing.Point(84, 848)
		_ctlLabel_170.Name = "_ctlLabel_170"
		_ctlLabel_170.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_170.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_170.TabIndex = 169
		_ctlLabel_171.AutoSize = True
		_ctlLabel_171.BackColor = System.Drawing.Color.White
		_ctlLabel_171.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_171.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_171.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_171, CType(171, Short))
		_ctlLabel_171.Location = New System.Drawing.Point(92, 848)
		_ctlLabel_171.Name = "_ctlLabel_171"
		_ctlLabel_171.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_171.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_171.TabIndex = 170
		_ctlLabel_172.AutoSize = True
		_ctlLabel_172.BackColor = System.Drawing.Color.White
		_ctlLabel_172.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_172.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_172.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_172, CType(172, Short))
		_ctlLabel_172.Location = New System.Drawing.Point(108, 848)
		_ctlLabel_172.Name = "_ctlLabel_172"
		_ctlLabel_172.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_172.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_172.TabIndex = 171
		_ctlLabel_173.AutoSize = True
		_ctlLabel_173.BackColor = System.Drawing.Color.White
		_ctlLabel_173.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_173.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_173.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_173, CType(173, Short))
		_ctlLabel_173.Location = New System.Drawing.Point(198, 848)
		_ctlLabel_173.Name = "_ctlLabel_173"
		_ctlLabel_173.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_173.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_173.TabIndex = 172
		_ctlLabel_174.AutoSize = True
		_ctlLabel_174.BackColor = System.Drawing.Color.White
		_ctlLabel_174.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_174.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_174.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_174, CType(174, Short))
		_ctlLabel_174.Location = New System.Drawing.Point(234, 848)
		_ctlLabel_174.Name = "_ctlLabel_174"
		_ctlLabel_174.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_174.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_174.TabIndex = 173
		_ctlLabel_175.AutoSize = True
		_ctlLabel_175.BackColor = System.Drawing.Color.White
		_ctlLabel_175.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_175.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_175.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_175, CType(175, Short))
		_ctlLabel_175.Location = New System.Drawing.Point(262, 848)
		_ctlLabel_175.Name = "_ctlLabel_175"
		_ctlLabel_175.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_175.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_175.TabIndex = 174
		_ctlLabel_176.AutoSize = True
		_ctlLabel_176.BackColor = System.Drawing.Color.White
		_ctlLabel_176.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_176.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_176.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_176, CType(176, Short))
		_ctlLabel_176.Location = New System.Drawing.Point(309, 848)
		_ctlLabel_176.Name = "_ctlLabel_176"
		_ctlLabel_176.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_176.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_176.TabIndex = 175
		_ctlLabel_177.AutoSize = True
		_ctlLabel_177.BackColor = System.Drawing.Color.White
		_ctlLabel_177.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_177.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_177.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_177, CType(177, Short))
		_ctlLabel_177.Location = New System.Drawing.Point(387, 848)
		_ctlLabel_177.Name = "_ctlLabel_177"
		_ctlLabel_177.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_177.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_177.TabIndex = 176
		_ctlLabel_178.AutoSize = True
		_ctlLabel_178.BackColor = System.Drawing.Color.White
		_ctlLabel_178.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_178.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_178.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_178, CType(178, Short))
		_ctlLabel_178.Location = New System.Drawing.Point(409, 848)
		_ctlLabel_178.Name = "_ctlLabel_178"
		_ctlLabel_178.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_178.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_178.TabIndex = 177
		_ctlLabel_179.AutoSize = True
		_ctlLabel_179.BackColor = System.Drawing.Color.White
		_ctlLabel_179.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_179.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_179.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_179, CType(179, Short))
		_ctlLabel_179.Location = New System.Drawing.Point(430, 848)
		_ctlLabel_179.Name = "_ctlLabel_179"
		_ctlLabel_179.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_179.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_179.TabIndex = 178
		_ctlLabel_180.AutoSize = True
		_ctlLabel_180.BackColor = System.Drawing.Color.White
		_ctlLabel_180.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_180.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_180.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_180, CType(180, Short))
		_ctlLabel_180.Location = New System.Drawing.Point(494, 848)
		_ctlLabel_180.Name = "_ctlLabel_180"
		_ctlLabel_180.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_180.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_180.TabIndex = 179
		_ctlLabel_181.AutoSize = True
		_ctlLabel_181.BackColor = System.Drawing.Color.White
		_ctlLabel_181.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_181.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_181.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_181, CType(181, Short))
		_ctlLabel_181.Location = New System.Drawing.Point(515, 848)
		_ctlLabel_181.Name = "_ctlLabel_181"
		_ctlLabel_181.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_181.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_181.TabIndex = 180
		_ctlLabel_182.AutoSize = True
		_ctlLabel_182.BackColor = System.Drawing.Color.White
		_ctlLabel_182.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_182.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_182.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_182, CType(182, Short))
		_ctlLabel_182.Location = New System.Drawing.Point(542, 848)
		_ctlLabel_182.Name = "_ctlLabel_182"
		_ctlLabel_182.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_182.Size = New System.Drawing.Size(0, 15)
		_ctlLabel_182.TabIndex = 181
		_ctlLabel_183.AutoSize = True
		_ctlLabel_183.BackColor = System.Drawing.Color.White
		_ctlLabel_183.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_183.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_183.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_183, CType(183, Short))
		_ctlLabel_183.Location = New System.Drawing.Point(12, 865)
		_ctlLabel_183.Name = "_ctlLabel_183"
		_ctlLabel_183.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_183.Size = New System.Drawing.Size(68, 14)
		_ctlLabel_183.TabIndex = 182
		_ctlLabel_183.Text = "ADDITIONAL"
		_ctlLabel_184.AutoSize = True
		_ctlLabel_184.BackColor = System.Drawing.Color.White
		_ctlLabel_184.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_184.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_184.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_184, CType(184, Short))
		_ctlLabel_184.Location = New System.Drawing.Point(84, 865)
		_ctlLabel_184.Name = "_ctlLabel_184"
		_ctlLabel_184.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_184.Size = New System.Drawing.Size(54, 14)
		_ctlLabel_184.TabIndex = 183
		_ctlLabel_184.Text = "INTEREST"
		_ctlLabel_185.AutoSize = True
		_ctlLabel_185.BackColor = System.Drawing.Color.White
		_ctlLabel_185.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_185.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_185.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_185, CType(185, Short))
		_ctlLabel_185.Location = New System.Drawing.Point(12, 882)
		_ctlLabel_185.Name = "_ctlLabel_185"
		_ctlLabel_185.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_185.Size = New System.Drawing.Size(28, 10)
		_ctlLabel_185.TabIndex = 184
		_ctlLabel_185.Text = "NAME"
		_ctlLabel_186.AutoSize = True
		_ctlLabel_186.BackColor = System.Drawing.Color.White
		_ctlLabel_186.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_186.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_186.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_186, CType(186, Short))
		_ctlLabel_186.Location = New System.Drawing.Point(37, 882)
		_ctlLabel_186.Name = "_ctlLabel_186"
		_ctlLabel_186.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_186.Size = New System.Drawing.Size(22, 10)
		_ctlLabel_186.TabIndex = 185
		_ctlLabel_186.Text = "AND"
		_ctlLabel_187.AutoSize = True
		_ctlLabel_187.BackColor = System.Drawing.Color.White
		_ctlLabel_187.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_187.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_187.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_187, CType(187, Short))
		_ctlLabel_187.Location = New System.Drawing.Point(57, 882)
		_ctlLabel_187.Name = "_ctlLabel_187"
		_ctlLabel_187.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_187.Size = New System.Drawing.Size(43, 10)
		_ctlLabel_187.TabIndex = 186
		_ctlLabel_187.Text = "ADDRESS"
		_ctlLabel_188.AutoSize = True
		_ctlLabel_188.BackColor = System.Drawing.Color.White
		_ctlLabel_188.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_188.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_188.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_188, CType(188, Short))
		_ctlLabel_188.Location = New System.Drawing.Point(410, 885)
		_ctlLabel_188.Name = "_ctlLabel_188"
		_ctlLabel_188.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_188.Size = New System.Drawing.Size(56, 10)
		_ctlLabel_188.TabIndex = 187
		_ctlLabel_188.Text = "MORTGAGEE"
		_ctlLabel_189.AutoSize = True
		_ctlLabel_189.BackColor = System.Drawing.Color.White
		_ctlLabel_189.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_189.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_189.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_189, CType(189, Short))
		_ctlLabel_189.Location = New System.Drawing.Point(525, 885)
		_ctlLabel_189.Name = "_ctlLabel_189"
		_ctlLabel_189.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_189.Size = New System.Drawing.Size(52, 10)
		_ctlLabel_189.TabIndex = 188
		_ctlLabel_189.Text = "ADDITIONAL"
		_ctlLabel_190.AutoSize = True
		_ctlLabel_190.BackColor = System.Drawing.Color.White
		_ctlLabel_190.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_190.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_190.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_190, CType(190, Short))
		_ctlLabel_190.Location = New System.Drawing.Point(577, 885)
		_ctlLabel_190.Name = "_ctlLabel_190"
		_ctlLabel_190.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_190.Size = New System.Drawing.Size(41, 10)
		_ctlLabel_190.TabIndex = 189
		_ctlLabel_190.Text = "INSURED"
		_ctlLabel_191.AutoSize = True
		_ctlLabel_191.BackColor = System.Drawing.Color.White
		_ctlLabel_191.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_191.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_191.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_191, CType(191, Short))
		_ctlLabel_191.Location = New System.Drawing.Point(410, 901)
		_ctlLabel_191.Name = "_ctlLabel_191"
		_ctlLabel_191.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_191.Size = New System.Drawing.Size(25, 10)
		_ctlLabel_191.TabIndex = 190
		_ctlLabel_191.Text = "LOSS"
		_ctlLabel_192.AutoSize = True
		_ctlLabel_192.BackColor = System.Drawing.Color.White
		_ctlLabel_192.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_192.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_192.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_192, CType(192, Short))
		_ctlLabel_192.Location = New System.Drawing.Point(435, 901)
		_ctlLabel_192.Name = "_ctlLabel_192"
		_ctlLabel_192.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_192.Size = New System.Drawing.Size(28, 10)
		_ctlLabel_192.TabIndex = 191
		_ctlLabel_192.Text = "PAYEE"
		_ctlLabel_193.AutoSize = True
		_ctlLabel_193.BackColor = System.Drawing.Color.White
		_ctlLabel_193.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_193.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_193.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_193, CType(193, Short))
		_ctlLabel_193.Location = New System.Drawing.Point(391, 914)
		_ctlLabel_193.Name = "_ctlLabel_193"
		_ctlLabel_193.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_193.Size = New System.Drawing.Size(26, 10)
		_ctlLabel_193.TabIndex = 192
		_ctlLabel_193.Text = "LOAN"
		_ctlLabel_194.AutoSize = True
		_ctlLabel_194.BackColor = System.Drawing.Color.White
		_ctlLabel_194.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_194.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_194.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_194, CType(194, Short))
		_ctlLabel_194.Location = New System.Drawing.Point(415, 914)
		_ctlLabel_194.Name = "_ctlLabel_194"
		_ctlLabel_194.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_194.Size = New System.Drawing.Size(9, 10)
		_ctlLabel_194.TabIndex = 193
		_ctlLabel_194.Text = "#"
		_ctlLabel_196.AutoSize = True
		_ctlLabel_196.BackColor = System.Drawing.Color.White
		_ctlLabel_196.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_196.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_196.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_196, CType(196, Short))
		_ctlLabel_196.Location = New System.Drawing.Point(444, 946)
		_ctlLabel_196.Name = "_ctlLabel_196"
		_ctlLabel_196.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_196.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_196.TabIndex = 195
		_ctlLabel_197.AutoSize = True
		_ctlLabel_197.BackColor = System.Drawing.Color.White
		_ctlLabel_197.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_197.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_197.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_197, CType(197, Short))
		_ctlLabel_197.Location = New System.Drawing.Point(12, 992)
		_ctlLabel_197.Name = "_ctlLabel_197"
		_ctlLabel_197.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_197.Size = New System.Drawing.Size(44, 14)
		_ctlLabel_197.TabIndex = 196
		_ctlLabel_197.Text = "ACORD"
		_ctlLabel_198.AutoSize = True
		_ctlLabel_198.BackColor = System.Drawing.Color.White
		_ctlLabel_198.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_198.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_198.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_198, CType(198, Short))
		_ctlLabel_198.Location = New System.Drawing.Point(56, 992)
		_ctlLabel_198.Name = "_ctlLabel_198"
		_ctlLabel_198.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_198.Size = New System.Drawing.Size(19, 14)
		_ctlLabel_198.TabIndex = 197
		_ctlLabel_198.Text = "27"
		_ctlLabel_199.AutoSize = True
		_ctlLabel_199.BackColor = System.Drawing.Color.White
		_ctlLabel_199.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_199.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_199.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_199, CType(199, Short))
		_ctlLabel_199.Location = New System.Drawing.Point(73, 992)
		_ctlLabel_199.Name = "_ctlLabel_199"
		_ctlLabel_199.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_199.Size = New System.Drawing.Size(54, 14)
		_ctlLabel_199.TabIndex = 198
		_ctlLabel_199.Text = "(2006/07)"
		_ctlLabel_200.AutoSize = True
		_ctlLabel_200.BackColor = System.Drawing.Color.White
		_ctlLabel_200.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_200.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_200.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_200, CType(200, Short))
		_ctlLabel_200.Location = New System.Drawing.Point(77, 992)
		_ctlLabel_200.Name = "_ctlLabel_200"
		_ctlLabel_200.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_200.Size = New System.Drawing.Size(0, 14)
		_ctlLabel_200.TabIndex = 199
		_ctlLabel_201.AutoSize = True
		_ctlLabel_201.BackColor = System.Drawing.Color.White
		_ctlLabel_201.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_201.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_201.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_201, CType(201, Short))
		_ctlLabel_201.Location = New System.Drawing.Point(84, 992)
		_ctlLabel_201.Name = "_ctlLabel_201"
		_ctlLabel_201.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_201.Size = New System.Drawing.Size(0, 14)
		_ctlLabel_201.TabIndex = 200
		_ctlLabel_202.AutoSize = True
		_ctlLabel_202.BackColor = System.Drawing.Color.White
		_ctlLabel_202.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_202.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_202.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_202, CType(202, Short))
		_ctlLabel_202.Location = New System.Drawing.Point(88, 992)
		_ctlLabel_202.Name = "_ctlLabel_202"
		_ctlLabel_202.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_202.Size = New System.Drawing.Size(0, 14)
		_ctlLabel_202.TabIndex = 201
		_ctlLabel_203.AutoSize = True
		_ctlLabel_203.BackColor = System.Drawing.Color.White
		_ctlLabel_203.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_203.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_203.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_203, CType(203, Short))
		_ctlLabel_203.Location = New System.Drawing.Point(102, 992)
		_ctlLabel_203.Name = "_ctlLabel_203"
		_ctlLabel_203.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_203.Size = New System.Drawing.Size(0, 14)
		_ctlLabel_203.TabIndex = 202
		_ctlLabel_204.AutoSize = True
		_ctlLabel_204.BackColor = System.Drawing.Color.White
		_ctlLabel_204.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_204.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_204.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_204, CType(204, Short))
		_ctlLabel_204.Location = New System.Drawing.Point(600, 992)
		_ctlLabel_204.Name = "_ctlLabel_204"
		_ctlLabel_204.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_204.Size = New System.Drawing.Size(15, 14)
		_ctlLabel_204.TabIndex = 203
		_ctlLabel_204.Text = "©"
		_ctlLabel_205.AutoSize = True
		_ctlLabel_205.BackColor = System.Drawing.Color.White
		_ctlLabel_205.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_205.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_205.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_205, CType(205, Short))
		_ctlLabel_205.Location = New System.Drawing.Point(612, 992)
		_ctlLabel_205.Name = "_ctlLabel_205"
		_ctlLabel_205.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_205.Size = New System.Drawing.Size(44, 14)
		_ctlLabel_205.TabIndex = 204
		_ctlLabel_205.Text = "ACORD"
		_ctlLabel_206.AutoSize = True
		_ctlLabel_206.BackColor = System.Drawing.Color.White
		_ctlLabel_206.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_206.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_206.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_206, CType(206, Short))
		_ctlLabel_206.Location = New System.Drawing.Point(656, 992)
		_ctlLabel_206.Name = "_ctlLabel_206"
		_ctlLabel_206.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_206.Size = New System.Drawing.Size(80, 14)
		_ctlLabel_206.TabIndex = 205
		_ctlLabel_206.Text = "CORPORATION"
		_ctlLabel_207.AutoSize = True
		_ctlLabel_207.BackColor = System.Drawing.Color.White
		_ctlLabel_207.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_207.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_207.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_207, CType(207, Short))
		_ctlLabel_207.Location = New System.Drawing.Point(741, 992)
		_ctlLabel_207.Name = "_ctlLabel_207"
		_ctlLabel_207.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_207.Size = New System.Drawing.Size(31, 14)
		_ctlLabel_207.TabIndex = 206
		_ctlLabel_207.Text = "1993"
		MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {mnuSaveAs, mnuPrint, mnuClose})
		MainMenu1.Location = New System.Drawing.Point(0, 0)
		MainMenu1.Name = "MainMenu1"
		MainMenu1.Size = New System.Drawing.Size(828, 24)
		MainMenu1.TabIndex = 474
		mnuSaveAs.Name = "mnuSaveAs"
		mnuSaveAs.Size = New System.Drawing.Size(59, 20)
		mnuSaveAs.Text = "Save &As"
		mnuPrint.Name = "mnuPrint"
		mnuPrint.Size = New System.Drawing.Size(44, 20)
		mnuPrint.Text = "&Print"
		mnuClose.Name = "mnuClose"
		mnuClose.Size = New System.Drawing.Size(48, 20)
		mnuClose.Text = "&Close"
		Panel1.AutoScroll = True
		Panel1.Controls.Add(Panel2)
		Panel1.Controls.Add(_TextBox_87)
		Panel1.Controls.Add(Picture1)
		Panel1.Controls.Add(picSign)
		Panel1.Controls.Add(cmdSel)
		Panel1.Controls.Add(_TextBox_1)
		Panel1.Controls.Add(_TextBox_2)
		Panel1.Controls.Add(_TextBox_3)
		Panel1.Controls.Add(_TextBox_4)
		Panel1.Controls.Add(_TextBox_5)
		Panel1.Controls.Add(_TextBox_6)
		Panel1.Controls.Add(_TextBox_7)
		Panel1.Controls.Add(_TextBox_8)
		Panel1.Controls.Add(_TextBox_9)
		Panel1.Controls.Add(_TextBox_10)
		Panel1.Controls.Add(_TextBox_11)
		Panel1.Controls.Add(_TextBox_12)
		Panel1.Controls.Add(_TextBox_13)
		Panel1.Controls.Add(_TextBox_14)
		Panel1.Controls.Add(_TextBox_15)
		Panel1.Controls.Add(_TextBox_16)
		Panel1.Controls.Add(_TextBox_17)
		Panel1.Controls.Add(_TextBox_18)
		Panel1.Controls.Add(_TextBox_19)
		Panel1.Controls.Add(_TextBox_20)
		Panel1.Controls.Add(_Check_1)
		Panel1.Controls.Add(_TextBox_21)
		Panel1.Controls.Add(_TextBox_22)
		Panel1.Controls.Add(_TextBox_23)
		Panel1.Controls.Add(_TextBox_24)
		Panel1.Controls.Add(_TextBox_25)
		Panel1.Controls.Add(_TextBox_26)
		Panel1.Controls.Add(_TextBox_27)
		Panel1.Controls.Add(_TextBox_28)
		Panel1.Controls.Add(_TextBox_29)
		Panel1.Controls.Add(_TextBox_30)
		Panel1.Controls.Add(_TextBox_31)
		Panel1.Controls.Add(_TextBox_32)
		Panel1.Controls.Add(_TextBox_33)
		Panel1.Controls.Add(_TextBox_34)
		Panel1.Controls.Add(_TextBox_35)
		Panel1.Controls.Add(_TextBox_36)
		Panel1.Controls.Add(_TextBox_37)
		Panel1.Controls.Add(_TextBox_38)
		Panel1.Controls.Add(_TextBox_39)
		Panel1.Controls.Add(_TextBox_40)
		Panel1.Controls.Add(_TextBox_41)
		Panel1.Controls.Add(_TextBox_42)
		Panel1.Controls.Add(_TextBox_43)
		Panel1.Controls.Add(_TextBox_44)
		Panel1.Controls.Add(_TextBox_45)
		Panel1.Controls.Add(_TextBox_46)
		Panel1.Controls.Add(_TextBox_47)
		Panel1.Controls.Add(_TextBox_48)
		Panel1.Controls.Add(_TextBox_49)
		Panel1.Controls.Add(_TextBox_50)
		Panel1.Controls.Add(_TextBox_51)
		Panel1.Controls.Add(_TextBox_52)
		Panel1.Controls.Add(_TextBox_53)
		Panel1.Controls.Add(_TextBox_54)
		Panel1.Controls.Add(_TextBox_55)
		Panel1.Controls.Add(_TextBox_56)
		Panel1.Controls.Add(_TextBox_57)
		Panel1.Controls.Add(_TextBox_60)
		Panel1.Controls.Add(_TextBox_63)
		Panel1.Controls.Add(_TextBox_66)
		Panel1.Controls.Add(_TextBox_69)
		Panel1.Controls.Add(_TextBox_70)
		Panel1.Controls.Add(_TextBox_71)
		Panel1.Controls.Add(_TextBox_72)
		Panel1.Controls.Add(_TextBox_73)
		Panel1.Controls.Add(_TextBox_74)
		Panel1.Controls.Add(_TextBox_75)
		Panel1.Controls.Add(_TextBox_76)
		Panel1.Controls.Add(_TextBox_77)
		Panel1.Controls.Add(_Check_2)
		Panel1.Controls.Add(_Check_3)
		Panel1.Controls.Add(_Check_4)
		Panel1.Controls.Add(_TextBox_78)
		Panel1.Controls.Add(_TextBox_79)
		Panel1.Controls.Add(_TextBox_80)
		Panel1.Controls.Add(_TextBox_81)
		Panel1.Controls.Add(_TextBox_82)
		Panel1.Controls.Add(_TextBox_83)
		Panel1.Controls.Add(_TextBox_84)
		Panel1.Controls.Add(_TextBox_85)
		Panel1.Controls.Add(_TextBox_86)
		Panel1.Controls.Add(_Check_5)
		Panel1.Controls.Add(_Check_6)
		Panel1.Controls.Add(_Check_7)
		Panel1.Controls.Add(_Check_8)
		Panel1.Controls.Add(_Check_9)
		Panel1.Controls.Add(_Check_10)
		Panel1.Controls.Add(_Check_11)
		Panel1.Controls.Add(_Check_12)
		Panel1.Controls.Add(shpBorder)
		Panel1.Controls.Add(_ctlLine_152)
		Panel1.Controls.Add(_ctlLine_36)
		Panel1.Controls.Add(_ctlLabel_216)
		Panel1.Controls.Add(_ctlLabel_215)
		Panel1.Controls.Add(_ctlLine_151)
		Panel1.Controls.Add(_ctlLabel_214)
		Panel1.Controls.Add(_ctlLabel_213)
		Panel1.Controls.Add(_ctlLabel_212)
		Panel1.Controls.Add(_ctlLabel_211)
		Panel1.Controls.Add(_ctlLabel_210)
	End Sub
#End Region 
End Class
