Partial Class frmGarageP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me._ctlLabel_178.TabIndex = 177
        Me._ctlLabel_179.AutoSize = True
        Me._ctlLabel_179.BackColor = System.Drawing.Color.White
        Me._ctlLabel_179.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_179.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_179.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_179, CType(179, Short))
        Me._ctlLabel_179.Location = New System.Drawing.Point(610, 107)
        Me._ctlLabel_179.Name = "_ctlLabel_179"
        Me._ctlLabel_179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_179.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_179.TabIndex = 178
        Me._ctlLabel_180.AutoSize = True
        Me._ctlLabel_180.BackColor = System.Drawing.Color.White
        Me._ctlLabel_180.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_180.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_180, CType(180, Short))
        Me._ctlLabel_180.Location = New System.Drawing.Point(618, 107)
        Me._ctlLabel_180.Name = "_ctlLabel_180"
        Me._ctlLabel_180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_180.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_180.TabIndex = 179
        Me._ctlLabel_181.AutoSize = True
        Me._ctlLabel_181.BackColor = System.Drawing.Color.White
        Me._ctlLabel_181.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_181.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_181.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_181, CType(181, Short))
        Me._ctlLabel_181.Location = New System.Drawing.Point(656, 107)
        Me._ctlLabel_181.Name = "_ctlLabel_181"
        Me._ctlLabel_181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_181.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_181.TabIndex = 180
        Me._ctlLabel_182.AutoSize = True
        Me._ctlLabel_182.BackColor = System.Drawing.Color.White
        Me._ctlLabel_182.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_182.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_182.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_182, CType(182, Short))
        Me._ctlLabel_182.Location = New System.Drawing.Point(8, 123)
        Me._ctlLabel_182.Name = "_ctlLabel_182"
        Me._ctlLabel_182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_182.Size = New System.Drawing.Size(272, 10)
        Me._ctlLabel_182.TabIndex = 181
        Me._ctlLabel_182.Text = "6 . DOES APPLICANT HANDLE BUTANE , PROPANE OR OTHER GASES ?"
        Me._ctlLabel_183.AutoSize = True
        Me._ctlLabel_183.BackColor = System.Drawing.Color.White
        Me._ctlLabel_183.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_183.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_183.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_183, CType(183, Short))
        Me._ctlLabel_183.Location = New System.Drawing.Point(13, 123)
        Me._ctlLabel_183.Name = "_ctlLabel_183"
        Me._ctlLabel_183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_183.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_183.TabIndex = 182
        Me._ctlLabel_184.AutoSize = True
        Me._ctlLabel_184.BackColor = System.Drawing.Color.White
        Me._ctlLabel_184.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_184.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_184.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_184, CType(184, Short))
        Me._ctlLabel_184.Location = New System.Drawing.Point(18, 123)
        Me._ctlLabel_184.Name = "_ctlLabel_184"
        Me._ctlLabel_184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_184.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_184.TabIndex = 183
        Me._ctlLabel_185.AutoSize = True
        Me._ctlLabel_185.BackColor = System.Drawing.Color.White
        Me._ctlLabel_185.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_185.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_185.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_185, CType(185, Short))
        Me._ctlLabel_185.Location = New System.Drawing.Point(42, 123)
        Me._ctlLabel_185.Name = "_ctlLabel_185"
        Me._ctlLabel_185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_185.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_185.TabIndex = 184
        Me._ctlLabel_186.AutoSize = True
        Me._ctlLabel_186.BackColor = System.Drawing.Color.White
        Me._ctlLabel_186.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_186.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_186.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_186, CType(186, Short))
        Me._ctlLabel_186.Location = New System.Drawing.Point(89, 123)
        Me._ctlLabel_186.Name = "_ctlLabel_186"
        Me._ctlLabel_186.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_186.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_186.TabIndex = 185
        Me._ctlLabel_187.AutoSize = True
        Me._ctlLabel_187.BackColor = System.Drawing.Color.White
        Me._ctlLabel_187.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_187.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_187.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_187, CType(187, Short))
        Me._ctlLabel_187.Location = New System.Drawing.Point(123, 123)
        Me._ctlLabel_187.Name = "_ctlLabel_187"
        Me._ctlLabel_187.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_187.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_187.TabIndex = 186
        Me._ctlLabel_188.AutoSize = True
        Me._ctlLabel_188.BackColor = System.Drawing.Color.White
        Me._ctlLabel_188.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_188.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_188.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_188, CType(188, Short))
        Me._ctlLabel_188.Location = New System.Drawing.Point(155, 123)
        Me._ctlLabel_188.Name = "_ctlLabel_188"
        Me._ctlLabel_188.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_188.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_188.TabIndex = 187
        Me._ctlLabel_189.AutoSize = True
        Me._ctlLabel_189.BackColor = System.Drawing.Color.White
        Me._ctlLabel_189.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_189.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_189.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_189, CType(189, Short))
        Me._ctlLabel_189.Location = New System.Drawing.Point(160, 123)
        Me._ctlLabel_189.Name = "_ctlLabel_189"
        Me._ctlLabel_189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_189.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_189.TabIndex = 188
        Me._ctlLabel_190.AutoSize = True
        Me._ctlLabel_190.BackColor = System.Drawing.Color.White
        Me._ctlLabel_190.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_190.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_190.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_190, CType(190, Short))
        Me._ctlLabel_190.Location = New System.Drawing.Point(199, 123)
        Me._ctlLabel_190.Name = "_ctlLabel_190"
        Me._ctlLabel_190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_190.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_190.TabIndex = 189
        Me._ctlLabel_191.AutoSize = True
        Me._ctlLabel_191.BackColor = System.Drawing.Color.White
        Me._ctlLabel_191.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_191.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_191, CType(191, Short))
        Me._ctlLabel_191.Location = New System.Drawing.Point(213, 123)
        Me._ctlLabel_191.Name = "_ctlLabel_191"
        Me._ctlLabel_191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_191.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_191.TabIndex = 190
        Me._ctlLabel_192.AutoSize = True
        Me._ctlLabel_192.BackColor = System.Drawing.Color.White
        Me._ctlLabel_192.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_192.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_192.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_192, CType(192, Short))
        Me._ctlLabel_192.Location = New System.Drawing.Point(242, 123)
        Me._ctlLabel_192.Name = "_ctlLabel_192"
        Me._ctlLabel_192.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_192.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_192.TabIndex = 191
        Me._ctlLabel_193.AutoSize = True
        Me._ctlLabel_193.BackColor = System.Drawing.Color.White
        Me._ctlLabel_193.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_193.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_193.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_193, CType(193, Short))
        Me._ctlLabel_193.Location = New System.Drawing.Point(269, 123)
        Me._ctlLabel_193.Name = "_ctlLabel_193"
        Me._ctlLabel_193.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_193.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_193.TabIndex = 192
        Me._ctlLabel_194.AutoSize = True
        Me._ctlLabel_194.BackColor = System.Drawing.Color.White
        Me._ctlLabel_194.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_194.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_194.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_194, CType(194, Short))
        Me._ctlLabel_194.Location = New System.Drawing.Point(397, 123)
        Me._ctlLabel_194.Name = "_ctlLabel_194"
        Me._ctlLabel_194.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_194.Size = New System.Drawing.Size(283, 10)
        Me._ctlLabel_194.TabIndex = 193
        Me._ctlLabel_194.Text = "15 . ANY PRIVATE PROTECTION SYSTEMS ?( fences , dogs , alarms , guards )"
        Me._ctlLabel_195.AutoSize = True
        Me._ctlLabel_195.BackColor = System.Drawing.Color.White
        Me._ctlLabel_195.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_195.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_195.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_195, CType(195, Short))
        Me._ctlLabel_195.Location = New System.Drawing.Point(407, 123)
        Me._ctlLabel_195.Name = "_ctlLabel_195"
        Me._ctlLabel_195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_195.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_195.TabIndex = 194
        Me._ctlLabel_196.AutoSize = True
        Me._ctlLabel_196.BackColor = System.Drawing.Color.White
        Me._ctlLabel_196.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_196.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_196.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_196, CType(196, Short))
        Me._ctlLabel_196.Location = New System.Drawing.Point(412, 123)
        Me._ctlLabel_196.Name = "_ctlLabel_196"
        Me._ctlLabel_196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_196.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_196.TabIndex = 195
        Me._ctlLabel_197.AutoSize = True
        Me._ctlLabel_197.BackColor = System.Drawing.Color.White
        Me._ctlLabel_197.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_197.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_197.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_197, CType(197, Short))
        Me._ctlLabel_197.Location = New System.Drawing.Point(431, 123)
        Me._ctlLabel_197.Name = "_ctlLabel_197"
        Me._ctlLabel_197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_197.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_197.TabIndex = 196
        Me._ctlLabel_198.AutoSize = True
        Me._ctlLabel_198.BackColor = System.Drawing.Color.White
        Me._ctlLabel_198.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_198.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_198.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_198, CType(198, Short))
        Me._ctlLabel_198.Location = New System.Drawing.Point(467, 123)
        Me._ctlLabel_198.Name = "_ctlLabel_198"
        Me._ctlLabel_198.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_198.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_198.TabIndex = 197
        Me._ctlLabel_199.AutoSize = True
        Me._ctlLabel_199.BackColor = System.Drawing.Color.White
        Me._ctlLabel_199.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_199.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_199.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_199, CType(199, Short))
        Me._ctlLabel_199.Location = New System.Drawing.Point(520, 123)
        Me._ctlLabel_199.Name = "_ctlLabel_199"
        Me._ctlLabel_199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_199.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_199.TabIndex = 198
        Me._ctlLabel_200.AutoSize = True
        Me._ctlLabel_200.BackColor = System.Drawing.Color.White
        Me._ctlLabel_200.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_200.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_200, CType(200, Short))
        Me._ctlLabel_200.Location = New System.Drawing.Point(558, 123)
        Me._ctlLabel_200.Name = "_ctlLabel_200"
        Me._ctlLabel_200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_200.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_200.TabIndex = 199
        Me._ctlLabel_201.AutoSize = True
        Me._ctlLabel_201.BackColor = System.Drawing.Color.White
        Me._ctlLabel_201.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_201.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_201.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_201, CType(201, Short))
        Me._ctlLabel_201.Location = New System.Drawing.Point(565, 123)
        Me._ctlLabel_201.Name = "_ctlLabel_201"
        Me._ctlLabel_201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_201.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_201.TabIndex = 200
        Me._ctlLabel_202.AutoSize = True
        Me._ctlLabel_202.BackColor = System.Drawing.Color.White
        Me._ctlLabel_202.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_202.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_202.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_202, CType(202, Short))
        Me._ctlLabel_202.Location = New System.Drawing.Point(567, 123)
        Me._ctlLabel_202.Name = "_ctlLabel_202"
        Me._ctlLabel_202.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_202.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_202.TabIndex = 201
        Me._ctlLabel_203.AutoSize = True
        Me._ctlLabel_203.BackColor = System.Drawing.Color.White
        Me._ctlLabel_203.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_203.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_203.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_203, CType(203, Short))
        Me._ctlLabel_203.Location = New System.Drawing.Point(591, 123)
        Me._ctlLabel_203.Name = "_ctlLabel_203"
        Me._ctlLabel_203.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_203.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_203.TabIndex = 202
        Me._ctlLabel_204.AutoSize = True
        Me._ctlLabel_204.BackColor = System.Drawing.Color.White
        Me._ctlLabel_204.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_204.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_204.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_204, CType(204, Short))
        Me._ctlLabel_204.Location = New System.Drawing.Point(596, 123)
        Me._ctlLabel_204.Name = "_ctlLabel_204"
        Me._ctlLabel_204.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_204.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_204.TabIndex = 203
        Me._ctlLabel_205.AutoSize = True
        Me._ctlLabel_205.BackColor = System.Drawing.Color.White
        Me._ctlLabel_205.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_205.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_205.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_205, CType(205, Short))
        Me._ctlLabel_205.Location = New System.Drawing.Point(614, 123)
        Me._ctlLabel_205.Name = "_ctlLabel_205"
        Me._ctlLabel_205.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_205.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_205.TabIndex = 204
        Me._ctlLabel_206.AutoSize = True
        Me._ctlLabel_206.BackColor = System.Drawing.Color.White
        Me._ctlLabel_206.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_206.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_206, CType(206, Short))
        Me._ctlLabel_206.Location = New System.Drawing.Point(619, 123)
        Me._ctlLabel_206.Name = "_ctlLabel_206"
        Me._ctlLabel_206.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_206.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_206.TabIndex = 205
        Me._ctlLabel_207.AutoSize = True
        Me._ctlLabel_207.BackColor = System.Drawing.Color.White
        Me._ctlLabel_207.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_207.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_207.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_207, CType(207, Short))
        Me._ctlLabel_207.Location = New System.Drawing.Point(643, 123)
        Me._ctlLabel_207.Name = "_ctlLabel_207"
        Me._ctlLabel_207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_207.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_207.TabIndex = 206
        Me._ctlLabel_208.AutoSize = True
        Me._ctlLabel_208.BackColor = System.Drawing.Color.White
        Me._ctlLabel_208.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_208.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_208, CType(208, Short))
        Me._ctlLabel_208.Location = New System.Drawing.Point(648, 123)
        Me._ctlLabel_208.Name = "_ctlLabel_208"
        Me._ctlLabel_208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_208.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_208.TabIndex = 207
        Me._ctlLabel_209.AutoSize = True
        Me._ctlLabel_209.BackColor = System.Drawing.Color.White
        Me._ctlLabel_209.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_209.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_209, CType(209, Short))
        Me._ctlLabel_209.Location = New System.Drawing.Point(672, 123)
        Me._ctlLabel_209.Name = "_ctlLabel_209"
        Me._ctlLabel_209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_209.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_209.TabIndex = 208
        Me._ctlLabel_210.AutoSize = True
        Me._ctlLabel_210.BackColor = System.Drawing.Color.White
        Me._ctlLabel_210.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_210.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_210, CType(210, Short))
        Me._ctlLabel_210.Location = New System.Drawing.Point(8, 139)
        Me._ctlLabel_210.Name = "_ctlLabel_210"
        Me._ctlLabel_210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_210.Size = New System.Drawing.Size(257, 10)
        Me._ctlLabel_210.TabIndex = 209
        Me._ctlLabel_210.Text = "7 . ARE VEHICLES FURNISHED FOR GROUP OR ORGANIZATIONS ?"
        Me._ctlLabel_211.AutoSize = True
        Me._ctlLabel_211.BackColor = System.Drawing.Color.White
        Me._ctlLabel_211.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_211.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_211, CType(211, Short))
        Me._ctlLabel_211.Location = New System.Drawing.Point(13, 139)
        Me._ctlLabel_211.Name = "_ctlLabel_211"
        Me._ctlLabel_211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_211.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_211.TabIndex = 210
        Me._ctlLabel_212.AutoSize = True
        Me._ctlLabel_212.BackColor = System.Drawing.Color.White
        Me._ctlLabel_212.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_212.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_212, CType(212, Short))
        Me._ctlLabel_212.Location = New System.Drawing.Point(18, 139)
        Me._ctlLabel_212.Name = "_ctlLabel_212"
        Me._ctlLabel_212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_212.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_212.TabIndex = 211
        Me._ctlLabel_213.AutoSize = True
        Me._ctlLabel_213.BackColor = System.Drawing.Color.White
        Me._ctlLabel_213.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_213.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_213.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_213, CType(213, Short))
        Me._ctlLabel_213.Location = New System.Drawing.Point(36, 139)
        Me._ctlLabel_213.Name = "_ctlLabel_213"
        Me._ctlLabel_213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_213.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_213.TabIndex = 212
        Me._ctlLabel_214.AutoSize = True
        Me._ctlLabel_214.BackColor = System.Drawing.Color.White
        Me._ctlLabel_214.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_214.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_214, CType(214, Short))
        Me._ctlLabel_214.Location = New System.Drawing.Point(76, 139)
        Me._ctlLabel_214.Name = "_ctlLabel_214"
        Me._ctlLabel_214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_214.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_214.TabIndex = 213
        Me._ctlLabel_215.AutoSize = True
        Me._ctlLabel_215.BackColor = System.Drawing.Color.White
        Me._ctlLabel_215.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_215.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_215, CType(215, Short))
        Me._ctlLabel_215.Location = New System.Drawing.Point(123, 139)
        Me._ctlLabel_215.Name = "_ctlLabel_215"
        Me._ctlLabel_215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_215.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_215.TabIndex = 214
        Me._ctlLabel_216.AutoSize = True
        Me._ctlLabel_216.BackColor = System.Drawing.Color.White
        Me._ctlLabel_216.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_216.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_216, CType(216, Short))
        Me._ctlLabel_216.Location = New System.Drawing.Point(141, 139)
        Me._ctlLabel_216.Name = "_ctlLabel_216"
        Me._ctlLabel_216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_216.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_216.TabIndex = 215
        Me._ctlLabel_217.AutoSize = True
        Me._ctlLabel_217.BackColor = System.Drawing.Color.White
        Me._ctlLabel_217.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_217.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_217.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_217, CType(217, Short))
        Me._ctlLabel_217.Location = New System.Drawing.Point(172, 139)
        Me._ctlLabel_217.Name = "_ctlLabel_217"
        Me._ctlLabel_217.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_217.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_217.TabIndex = 216
        Me._ctlLabel_218.AutoSize = True
        Me._ctlLabel_218.BackColor = System.Drawing.Color.White
        Me._ctlLabel_218.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_218.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_218.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_218, CType(218, Short))
        Me._ctlLabel_218.Location = New System.Drawing.Point(185, 139)
        Me._ctlLabel_218.Name = "_ctlLabel_218"
        Me._ctlLabel_218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_218.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_218.TabIndex = 217
        Me._ctlLabel_219.AutoSize = True
        Me._ctlLabel_219.BackColor = System.Drawing.Color.White
        Me._ctlLabel_219.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_219.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_219.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_219, CType(219, Short))
        Me._ctlLabel_219.Location = New System.Drawing.Point(251, 139)
        Me._ctlLabel_219.Name = "_ctlLabel_219"
        Me._ctlLabel_219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_219.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_219.TabIndex = 218
        Me._ctlLabel_220.AutoSize = True
        Me._ctlLabel_220.BackColor = System.Drawing.Color.White
        Me._ctlLabel_220.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_220.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_220.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_220, CType(220, Short))
        Me._ctlLabel_220.Location = New System.Drawing.Point(397, 142)
        Me._ctlLabel_220.Name = "_ctlLabel_220"
        Me._ctlLabel_220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_220.Size = New System.Drawing.Size(140, 10)
        Me._ctlLabel_220.TabIndex = 219
        Me._ctlLabel_220.Text = "16 . IS APPLICANT INVOLVED IN ANY"
        Me._ctlLabel_221.AutoSize = True
        Me._ctlLabel_221.BackColor = System.Drawing.Color.White
        Me._ctlLabel_221.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_221.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_221.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_221, CType(221, Short))
        Me._ctlLabel_221.Location = New System.Drawing.Point(407, 142)
        Me._ctlLabel_221.Name = "_ctlLabel_221"
        Me._ctlLabel_221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_221.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_221.TabIndex = 220
        Me._ctlLabel_222.AutoSize = True
        Me._ctlLabel_222.BackColor = System.Drawing.Color.White
        Me._ctlLabel_222.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_222.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_222.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_222, CType(222, Short))
        Me._ctlLabel_222.Location = New System.Drawing.Point(412, 142)
        Me._ctlLabel_222.Name = "_ctlLabel_222"
        Me._ctlLabel_222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_222.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_222.TabIndex = 221
        Me._ctlLabel_223.AutoSize = True
        Me._ctlLabel_223.BackColor = System.Drawing.Color.White
        Me._ctlLabel_223.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_223.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_223.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_223, CType(223, Short))
        Me._ctlLabel_223.Location = New System.Drawing.Point(422, 142)
        Me._ctlLabel_223.Name = "_ctlLabel_223"
        Me._ctlLabel_223.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_223.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_223.TabIndex = 222
        Me._ctlLabel_224.AutoSize = True
        Me._ctlLabel_224.BackColor = System.Drawing.Color.White
        Me._ctlLabel_224.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_224.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_224.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_224, CType(224, Short))
        Me._ctlLabel_224.Location = New System.Drawing.Point(469, 142)
        Me._ctlLabel_224.Name = "_ctlLabel_224"
        Me._ctlLabel_224.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_224.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_224.TabIndex = 223
        Me._ctlLabel_225.AutoSize = True
        Me._ctlLabel_225.BackColor = System.Drawing.Color.White
        Me._ctlLabel_225.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_225.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_225.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_225, CType(225, Short))
        Me._ctlLabel_225.Location = New System.Drawing.Point(511, 142)
        Me._ctlLabel_225.Name = "_ctlLabel_225"
        Me._ctlLabel_225.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_225.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_225.TabIndex = 224
        Me._ctlLabel_226.AutoSize = True
        Me._ctlLabel_226.BackColor = System.Drawing.Color.White
        Me._ctlLabel_226.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_226.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_226.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_226, CType(226, Short))
        Me._ctlLabel_226.Location = New System.Drawing.Point(522, 142)
        Me._ctlLabel_226.Name = "_ctlLabel_226"
        Me._ctlLabel_226.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_226.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_226.TabIndex = 225
        Me._ctlLabel_227.AutoSize = True
        Me._ctlLabel_227.BackColor = System.Drawing.Color.White
        Me._ctlLabel_227.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_227.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_227.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_227, CType(227, Short))
        Me._ctlLabel_227.Location = New System.Drawing.Point(541, 142)
        Me._ctlLabel_227.Name = "_ctlLabel_227"
        Me._ctlLabel_227.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_227.Size = New System.Drawing.Size(60, 10)
        Me._ctlLabel_227.TabIndex = 226
        Me._ctlLabel_227.Text = " NON GARAGE"
        Me._ctlLabel_228.AutoSize = True
        Me._ctlLabel_228.BackColor = System.Drawing.Color.White
        Me._ctlLabel_228.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_228.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_228.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_228, CType(228, Short))
        Me._ctlLabel_228.Location = New System.Drawing.Point(545, 142)
        Me._ctlLabel_228.Name = "_ctlLabel_228"
        Me._ctlLabel_228.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_228.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_228.TabIndex = 227
        Me._ctlLabel_229.AutoSize = True
        Me._ctlLabel_229.BackColor = System.Drawing.Color.White
        Me._ctlLabel_229.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_229.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_229.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_229, CType(229, Short))
        Me._ctlLabel_229.Location = New System.Drawing.Point(565, 142)
        Me._ctlLabel_229.Name = "_ctlLabel_229"
        Me._ctlLabel_229.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_229.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_229.TabIndex = 228
        Me._ctlLabel_230.AutoSize = True
        Me._ctlLabel_230.BackColor = System.Drawing.Color.White
        Me._ctlLabel_230.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_230.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_230.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_230, CType(230, Short))
        Me._ctlLabel_230.Location = New System.Drawing.Point(598, 142)
        Me._ctlLabel_230.Name = "_ctlLabel_230"
        Me._ctlLabel_230.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_230.Size = New System.Drawing.Size(64, 10)
        Me._ctlLabel_230.TabIndex = 229
        Me._ctlLabel_230.Text = " OPERATIONS ?"
        Me._ctlLabel_231.AutoSize = True
        Me._ctlLabel_231.BackColor = System.Drawing.Color.White
        Me._ctlLabel_231.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_231.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_231.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_231, CType(231, Short))
        Me._ctlLabel_231.Location = New System.Drawing.Point(604, 142)
        Me._ctlLabel_231.Name = "_ctlLabel_231"
        Me._ctlLabel_231.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_231.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_231.TabIndex = 230
        Me._ctlLabel_232.AutoSize = True
        Me._ctlLabel_232.BackColor = System.Drawing.Color.White
        Me._ctlLabel_232.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_232.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_232.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_232, CType(232, Short))
        Me._ctlLabel_232.Location = New System.Drawing.Point(655, 142)
        Me._ctlLabel_232.Name = "_ctlLabel_232"
        Me._ctlLabel_232.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_232.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_232.TabIndex = 231
        Me._ctlLabel_233.AutoSize = True
        Me._ctlLabel_233.BackColor = System.Drawing.Color.White
        Me._ctlLabel_233.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_233.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_233.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_233, CType(233, Short))
        Me._ctlLabel_233.Location = New System.Drawing.Point(8, 155)
        Me._ctlLabel_233.Name = "_ctlLabel_233"
        Me._ctlLabel_233.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_233.Size = New System.Drawing.Size(249, 10)
        Me._ctlLabel_233.TabIndex = 232
        Me._ctlLabel_233.Text = "8 . DOES APPLICANT PERFORM SPRAY PAINTING OR WELDING ?"
        Me._ctlLabel_234.AutoSize = True
        Me._ctlLabel_234.BackColor = System.Drawing.Color.White
        Me._ctlLabel_234.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_234.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_234.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_234, CType(234, Short))
        Me._ctlLabel_234.Location = New System.Drawing.Point(13, 155)
        Me._ctlLabel_234.Name = "_ctlLabel_234"
        Me._ctlLabel_234.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_234.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_234.TabIndex = 233
        Me._ctlLabel_235.AutoSize = True
        Me._ctlLabel_235.BackColor = System.Drawing.Color.White
        Me._ctlLabel_235.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_235.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_235.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_235, CType(235, Short))
        Me._ctlLabel_235.Location = New System.Drawing.Point(18, 155)
        Me._ctlLabel_235.Name = "_ctlLabel_235"
        Me._ctlLabel_235.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_235.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_235.TabIndex = 234
        Me._ctlLabel_236.AutoSize = True
        Me._ctlLabel_236.BackColor = System.Drawing.Color.White
        Me._ctlLabel_236.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_236.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_236.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_236, CType(236, Short))
        Me._ctlLabel_236.Location = New System.Drawing.Point(42, 155)
        Me._ctlLabel_236.Name = "_ctlLabel_236"
        Me._ctlLabel_236.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_236.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_236.TabIndex = 235
        Me._ctlLabel_237.AutoSize = True
        Me._ctlLabel_237.BackColor = System.Drawing.Color.White
        Me._ctlLabel_237.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_237.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_237.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_237, CType(237, Short))
        Me._ctlLabel_237.Location = New System.Drawing.Point(89, 155)
        Me._ctlLabel_237.Name = "_ctlLabel_237"
        Me._ctlLabel_237.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_237.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_237.TabIndex = 236
        Me._ctlLabel_238.AutoSize = True
        Me._ctlLabel_238.BackColor = System.Drawing.Color.White
        Me._ctlLabel_238.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_238.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_238.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_238, CType(238, Short))
        Me._ctlLabel_238.Location = New System.Drawing.Point(129, 155)
        Me._ctlLabel_238.Name = "_ctlLabel_238"
        Me._ctlLabel_238.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_238.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_238.TabIndex = 237
        Me._ctlLabel_239.AutoSize = True
        Me._ctlLabel_239.BackColor = System.Drawing.Color.White
        Me._ctlLabel_239.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_239.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_239.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_239, CType(239, Short))
        Me._ctlLabel_239.Location = New System.Drawing.Point(158, 155)
        Me._ctlLabel_239.Name = "_ctlLabel_239"
        Me._ctlLabel_239.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_239.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_239.TabIndex = 238
        Me._ctlLabel_240.AutoSize = True
        Me._ctlLabel_240.BackColor = System.Drawing.Color.White
        Me._ctlLabel_240.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_240.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_240.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_240, CType(240, Short))
        Me._ctlLabel_240.Location = New System.Drawing.Point(198, 155)
        Me._ctlLabel_240.Name = "_ctlLabel_240"
        Me._ctlLabel_240.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_240.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_240.TabIndex = 239
        Me._ctlLabel_241.AutoSize = True
        Me._ctlLabel_241.BackColor = System.Drawing.Color.White
        Me._ctlLabel_241.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_241.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_241.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_241, CType(241, Short))
        Me._ctlLabel_241.Location = New System.Drawing.Point(211, 155)
        Me._ctlLabel_241.Name = "_ctlLabel_241"
        Me._ctlLabel_241.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_241.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_241.TabIndex = 240
        Me._ctlLabel_242.AutoSize = True
        Me._ctlLabel_242.BackColor = System.Drawing.Color.White
        Me._ctlLabel_242.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_242.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_242.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_242, CType(242, Short))
        Me._ctlLabel_242.Location = New System.Drawing.Point(247, 155)
        Me._ctlLabel_242.Name = "_ctlLabel_242"
        Me._ctlLabel_242.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_242.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_242.TabIndex = 241
        Me._ctlLabel_243.AutoSize = True
        Me._ctlLabel_243.BackColor = System.Drawing.Color.White
        Me._ctlLabel_243.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_243.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_243.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_243, CType(243, Short))
        Me._ctlLabel_243.Location = New System.Drawing.Point(410, 152)
        Me._ctlLabel_243.Name = "_ctlLabel_243"
        Me._ctlLabel_243.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_243.Size = New System.Drawing.Size(120, 10)
        Me._ctlLabel_243.TabIndex = 242
        Me._ctlLabel_243.Text = "( Mini Marts , Liquor Stores , etc )"
        Me._ctlLabel_244.AutoSize = True
        Me._ctlLabel_244.BackColor = System.Drawing.Color.White
        Me._ctlLabel_244.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_244.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_244.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_244, CType(244, Short))
        Me._ctlLabel_244.Location = New System.Drawing.Point(413, 152)
        Me._ctlLabel_244.Name = "_ctlLabel_244"
        Me._ctlLabel_244.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_244.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_244.TabIndex = 243
        Me._ctlLabel_245.AutoSize = True
        Me._ctlLabel_245.BackColor = System.Drawing.Color.White
        Me._ctlLabel_245.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_245.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_245.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_245, CType(245, Short))
        Me._ctlLabel_245.Location = New System.Drawing.Point(431, 152)
        Me._ctlLabel_245.Name = "_ctlLabel_245"
        Me._ctlLabel_245.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_245.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_245.TabIndex = 244
        Me._ctlLabel_246.AutoSize = True
        Me._ctlLabel_246.BackColor = System.Drawing.Color.White
        Me._ctlLabel_246.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_246.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_246.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_246, CType(246, Short))
        Me._ctlLabel_246.Location = New System.Drawing.Point(452, 152)
        Me._ctlLabel_246.Name = "_ctlLabel_246"
        Me._ctlLabel_246.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_246.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_246.TabIndex = 245
        Me._ctlLabel_247.AutoSize = True
        Me._ctlLabel_247.BackColor = System.Drawing.Color.White
        Me._ctlLabel_247.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_247.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_247.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_247, CType(247, Short))
        Me._ctlLabel_247.Location = New System.Drawing.Point(457, 152)
        Me._ctlLabel_247.Name = "_ctlLabel_247"
        Me._ctlLabel_247.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_247.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_247.TabIndex = 246
        Me._ctlLabel_248.AutoSize = True
        Me._ctlLabel_248.BackColor = System.Drawing.Color.White
        Me._ctlLabel_248.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_248.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_248.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_248, CType(248, Short))
        Me._ctlLabel_248.Location = New System.Drawing.Point(482, 152)
        Me._ctlLabel_248.Name = "_ctlLabel_248"
        Me._ctlLabel_248.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_248.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_248.TabIndex = 247
        Me._ctlLabel_249.AutoSize = True
        Me._ctlLabel_249.BackColor = System.Drawing.Color.White
        Me._ctlLabel_249.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_249.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_249.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_249, CType(249, Short))
        Me._ctlLabel_249.Location = New System.Drawing.Point(505, 152)
        Me._ctlLabel_249.Name = "_ctlLabel_249"
        Me._ctlLabel_249.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_249.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_249.TabIndex = 248
        Me._ctlLabel_250.AutoSize = True
        Me._ctlLabel_250.BackColor = System.Drawing.Color.White
        Me._ctlLabel_250.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_250.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_250.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_250, CType(250, Short))
        Me._ctlLabel_250.Location = New System.Drawing.Point(511, 152)
        Me._ctlLabel_250.Name = "_ctlLabel_250"
        Me._ctlLabel_250.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_250.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_250.TabIndex = 249
        Me._ctlLabel_251.AutoSize = True
        Me._ctlLabel_251.BackColor = System.Drawing.Color.White
        Me._ctlLabel_251.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_251.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_251.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_251, CType(251, Short))
        Me._ctlLabel_251.Location = New System.Drawing.Point(522, 152)
        Me._ctlLabel_251.Name = "_ctlLabel_251"
        Me._ctlLabel_251.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_251.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_251.TabIndex = 250
        Me._ctlLabel_252.AutoSize = True
        Me._ctlLabel_252.BackColor = System.Drawing.Color.White
        Me._ctlLabel_252.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_252.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_252.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_252, CType(252, Short))
        Me._ctlLabel_252.Location = New System.Drawing.Point(8, 174)
        Me._ctlLabel_252.Name = "_ctlLabel_252"
        Me._ctlLabel_252.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_252.Size = New System.Drawing.Size(269, 10)
        Me._ctlLabel_252.TabIndex = 251
        Me._ctlLabel_252.Text = "9 . DOES APPLICANT DRIVE - AWAY OR HAUL - AWAY VEHICLES FROM"
        Me._ctlLabel_253.AutoSize = True
        Me._ctlLabel_253.BackColor = System.Drawing.Color.White
        Me._ctlLabel_253.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_253.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_253.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_253, CType(253, Short))
    End Sub
#End Region

End Class
