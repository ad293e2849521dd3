Partial Class frmHomeOwnerP1
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me._ctlLine_136.Location = New System.Drawing.Point(651, 411)
        Me._ctlLine_136.Name = "_ctlLine_136"
        Me._ctlLine_136.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_136.TabIndex = 960
        '
        '_ctlLine_137
        '
        Me._ctlLine_137.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_137, CType(137, Short))
        Me._ctlLine_137.Location = New System.Drawing.Point(713, 411)
        Me._ctlLine_137.Name = "_ctlLine_137"
        Me._ctlLine_137.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_137.TabIndex = 961
        '
        '_ctlLine_138
        '
        Me._ctlLine_138.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_138, CType(138, Short))
        Me._ctlLine_138.Location = New System.Drawing.Point(632, 427)
        Me._ctlLine_138.Name = "_ctlLine_138"
        Me._ctlLine_138.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_138.TabIndex = 962
        '
        '_ctlLine_139
        '
        Me._ctlLine_139.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_139, CType(139, Short))
        Me._ctlLine_139.Location = New System.Drawing.Point(632, 427)
        Me._ctlLine_139.Name = "_ctlLine_139"
        Me._ctlLine_139.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_139.TabIndex = 963
        '
        '_ctlLine_140
        '
        Me._ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_140, CType(140, Short))
        Me._ctlLine_140.Location = New System.Drawing.Point(651, 427)
        Me._ctlLine_140.Name = "_ctlLine_140"
        Me._ctlLine_140.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_140.TabIndex = 964
        '
        '_ctlLine_141
        '
        Me._ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_141, CType(141, Short))
        Me._ctlLine_141.Location = New System.Drawing.Point(713, 427)
        Me._ctlLine_141.Name = "_ctlLine_141"
        Me._ctlLine_141.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_141.TabIndex = 965
        '
        '_ctlLine_142
        '
        Me._ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_142, CType(142, Short))
        Me._ctlLine_142.Location = New System.Drawing.Point(632, 443)
        Me._ctlLine_142.Name = "_ctlLine_142"
        Me._ctlLine_142.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_142.TabIndex = 966
        '
        '_ctlLine_143
        '
        Me._ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_143, CType(143, Short))
        Me._ctlLine_143.Location = New System.Drawing.Point(632, 443)
        Me._ctlLine_143.Name = "_ctlLine_143"
        Me._ctlLine_143.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_143.TabIndex = 967
        '
        '_ctlLine_144
        '
        Me._ctlLine_144.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_144, CType(144, Short))
        Me._ctlLine_144.Location = New System.Drawing.Point(651, 443)
        Me._ctlLine_144.Name = "_ctlLine_144"
        Me._ctlLine_144.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_144.TabIndex = 968
        '
        '_ctlLine_145
        '
        Me._ctlLine_145.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_145, CType(145, Short))
        Me._ctlLine_145.Location = New System.Drawing.Point(713, 443)
        Me._ctlLine_145.Name = "_ctlLine_145"
        Me._ctlLine_145.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_145.TabIndex = 969
        '
        '_ctlLine_146
        '
        Me._ctlLine_146.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_146, CType(146, Short))
        Me._ctlLine_146.Location = New System.Drawing.Point(632, 459)
        Me._ctlLine_146.Name = "_ctlLine_146"
        Me._ctlLine_146.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_146.TabIndex = 970
        '
        '_ctlLine_147
        '
        Me._ctlLine_147.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_147, CType(147, Short))
        Me._ctlLine_147.Location = New System.Drawing.Point(632, 459)
        Me._ctlLine_147.Name = "_ctlLine_147"
        Me._ctlLine_147.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_147.TabIndex = 971
        '
        '_ctlLine_148
        '
        Me._ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_148, CType(148, Short))
        Me._ctlLine_148.Location = New System.Drawing.Point(651, 459)
        Me._ctlLine_148.Name = "_ctlLine_148"
        Me._ctlLine_148.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_148.TabIndex = 972
        '
        '_ctlLine_149
        '
        Me._ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_149, CType(149, Short))
        Me._ctlLine_149.Location = New System.Drawing.Point(713, 459)
        Me._ctlLine_149.Name = "_ctlLine_149"
        Me._ctlLine_149.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_149.TabIndex = 973
        '
        '_ctlLine_150
        '
        Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_150, CType(150, Short))
        Me._ctlLine_150.Location = New System.Drawing.Point(632, 475)
        Me._ctlLine_150.Name = "_ctlLine_150"
        Me._ctlLine_150.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_150.TabIndex = 974
        '
        '_ctlLine_151
        '
        Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_151, CType(151, Short))
        Me._ctlLine_151.Location = New System.Drawing.Point(632, 475)
        Me._ctlLine_151.Name = "_ctlLine_151"
        Me._ctlLine_151.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_151.TabIndex = 975
        '
        '_ctlLine_152
        '
        Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_152, CType(152, Short))
        Me._ctlLine_152.Location = New System.Drawing.Point(651, 475)
        Me._ctlLine_152.Name = "_ctlLine_152"
        Me._ctlLine_152.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_152.TabIndex = 976
        '
        '_ctlLine_153
        '
        Me._ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_153, CType(153, Short))
        Me._ctlLine_153.Location = New System.Drawing.Point(713, 475)
        Me._ctlLine_153.Name = "_ctlLine_153"
        Me._ctlLine_153.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_153.TabIndex = 977
        '
        '_ctlLine_154
        '
        Me._ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_154, CType(154, Short))
        Me._ctlLine_154.Location = New System.Drawing.Point(3, 491)
        Me._ctlLine_154.Name = "_ctlLine_154"
        Me._ctlLine_154.Size = New System.Drawing.Size(629, 1)
        Me._ctlLine_154.TabIndex = 978
        '
        '_ctlLine_155
        '
        Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_155, CType(155, Short))
        Me._ctlLine_155.Location = New System.Drawing.Point(632, 491)
        Me._ctlLine_155.Name = "_ctlLine_155"
        Me._ctlLine_155.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_155.TabIndex = 979
        '
        '_ctlLine_156
        '
        Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_156, CType(156, Short))
        Me._ctlLine_156.Location = New System.Drawing.Point(3, 515)
        Me._ctlLine_156.Name = "_ctlLine_156"
        Me._ctlLine_156.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_156.TabIndex = 980
        '
        '_ctlLine_157
        '
        Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_157, CType(157, Short))
        Me._ctlLine_157.Location = New System.Drawing.Point(3, 515)
        Me._ctlLine_157.Name = "_ctlLine_157"
        Me._ctlLine_157.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_157.TabIndex = 981
        '
        '_ctlLine_158
        '
        Me._ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_158, CType(158, Short))
        Me._ctlLine_158.Location = New System.Drawing.Point(3, 563)
        Me._ctlLine_158.Name = "_ctlLine_158"
        Me._ctlLine_158.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_158.TabIndex = 982
        '
        '_ctlLine_159
        '
        Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_159, CType(159, Short))
        Me._ctlLine_159.Location = New System.Drawing.Point(771, 515)
        Me._ctlLine_159.Name = "_ctlLine_159"
        Me._ctlLine_159.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_159.TabIndex = 983
        '
        '_ctlLine_160
        '
        Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_160, CType(160, Short))
        Me._ctlLine_160.Location = New System.Drawing.Point(771, 563)
        Me._ctlLine_160.Name = "_ctlLine_160"
        Me._ctlLine_160.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_160.TabIndex = 984
        '
        '_ctlLine_161
        '
        Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_161, CType(161, Short))
        Me._ctlLine_161.Location = New System.Drawing.Point(3, 595)
        Me._ctlLine_161.Name = "_ctlLine_161"
        Me._ctlLine_161.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_161.TabIndex = 985
        '
        '_ctlLine_162
        '
        Me._ctlLine_162.BackColor = System.Drawing.Color.Red
        Me._ctlLine_162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_162.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_162, CType(162, Short))
        Me._ctlLine_162.Location = New System.Drawing.Point(3, 515)
        Me._ctlLine_162.Name = "_ctlLine_162"
        Me._ctlLine_162.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_162.TabIndex = 986
        Me._ctlLine_162.Text = "_ctlLine_162"
        '
        '_ctlLine_163
        '
        Me._ctlLine_163.BackColor = System.Drawing.Color.Red
        Me._ctlLine_163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_163.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_163, CType(163, Short))
        Me._ctlLine_163.Location = New System.Drawing.Point(3, 563)
        Me._ctlLine_163.Name = "_ctlLine_163"
        Me._ctlLine_163.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_163.TabIndex = 987
        Me._ctlLine_163.Text = "_ctlLine_163"
        '
        '_ctlLine_164
        '
        Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_164, CType(164, Short))
        Me._ctlLine_164.Location = New System.Drawing.Point(27, 515)
        Me._ctlLine_164.Name = "_ctlLine_164"
        Me._ctlLine_164.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_164.TabIndex = 988
        '
        '_ctlLine_165
        '
        Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_165, CType(165, Short))
        Me._ctlLine_165.Location = New System.Drawing.Point(171, 515)
        Me._ctlLine_165.Name = "_ctlLine_165"
        Me._ctlLine_165.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_165.TabIndex = 989
        '
        '_ctlLine_166
        '
        Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_166, CType(166, Short))
        Me._ctlLine_166.Location = New System.Drawing.Point(190, 515)
        Me._ctlLine_166.Name = "_ctlLine_166"
        Me._ctlLine_166.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_166.TabIndex = 990
        '
        '_ctlLine_167
        '
        Me._ctlLine_167.BackColor = System.Drawing.Color.Red
        Me._ctlLine_167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_167.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_167, CType(167, Short))
        Me._ctlLine_167.Location = New System.Drawing.Point(605, 516)
        Me._ctlLine_167.Name = "_ctlLine_167"
        Me._ctlLine_167.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_167.TabIndex = 991
        Me._ctlLine_167.Text = "_ctlLine_167"
        '
        '_ctlLine_168
        '
        Me._ctlLine_168.BackColor = System.Drawing.Color.Red
        Me._ctlLine_168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_168.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_168, CType(168, Short))
        Me._ctlLine_168.Location = New System.Drawing.Point(605, 564)
        Me._ctlLine_168.Name = "_ctlLine_168"
        Me._ctlLine_168.Size = New System.Drawing.Size(1, 31)
        Me._ctlLine_168.TabIndex = 992
        Me._ctlLine_168.Text = "_ctlLine_168"
        '
        '_ctlLine_169
        '
        Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_169, CType(169, Short))
        Me._ctlLine_169.Location = New System.Drawing.Point(3, 531)
        Me._ctlLine_169.Name = "_ctlLine_169"
        Me._ctlLine_169.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_169.TabIndex = 993
        '
        '_ctlLine_170
        '
        Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_170, CType(170, Short))
        Me._ctlLine_170.Location = New System.Drawing.Point(171, 531)
        Me._ctlLine_170.Name = "_ctlLine_170"
        Me._ctlLine_170.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_170.TabIndex = 994
        '
        '_ctlLine_171
        '
        Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_171, CType(171, Short))
        Me._ctlLine_171.Location = New System.Drawing.Point(605, 547)
        Me._ctlLine_171.Name = "_ctlLine_171"
        Me._ctlLine_171.Size = New System.Drawing.Size(165, 1)
        Me._ctlLine_171.TabIndex = 995
        '
        '_ctlLine_172
        '
        Me._ctlLine_172.BackColor = System.Drawing.Color.Red
        Me._ctlLine_172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_172.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_172, CType(172, Short))
        Me._ctlLine_172.Location = New System.Drawing.Point(605, 571)
        Me._ctlLine_172.Name = "_ctlLine_172"
        Me._ctlLine_172.Size = New System.Drawing.Size(165, 1)
        Me._ctlLine_172.TabIndex = 996
        Me._ctlLine_172.Text = "_ctlLine_172"
        '
        '_ctlLine_173
        '
        Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_173, CType(173, Short))
        Me._ctlLine_173.Location = New System.Drawing.Point(104, 611)
        Me._ctlLine_173.Name = "_ctlLine_173"
        Me._ctlLine_173.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_173.TabIndex = 997
        '
        '_ctlLine_174
        '
        Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_174, CType(174, Short))
        Me._ctlLine_174.Location = New System.Drawing.Point(104, 611)
        Me._ctlLine_174.Name = "_ctlLine_174"
        Me._ctlLine_174.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_174.TabIndex = 998
        '
        '_ctlLine_175
        '
        Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_175, CType(175, Short))
        Me._ctlLine_175.Location = New System.Drawing.Point(128, 611)
        Me._ctlLine_175.Name = "_ctlLine_175"
        Me._ctlLine_175.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_175.TabIndex = 999
        '
        '_ctlLine_176
        '
        Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_176, CType(176, Short))
        Me._ctlLine_176.Location = New System.Drawing.Point(104, 627)
        Me._ctlLine_176.Name = "_ctlLine_176"
        Me._ctlLine_176.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_176.TabIndex = 1000
        '
        '_ctlLine_177
        '
        Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_177, CType(177, Short))
        Me._ctlLine_177.Location = New System.Drawing.Point(3, 627)
        Me._ctlLine_177.Name = "_ctlLine_177"
        Me._ctlLine_177.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_177.TabIndex = 1001
        '
        '_ctlLine_178
        '
        Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_178, CType(178, Short))
        Me._ctlLine_178.Location = New System.Drawing.Point(3, 627)
        Me._ctlLine_178.Name = "_ctlLine_178"
        Me._ctlLine_178.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_178.TabIndex = 1002
        '
        '_ctlLine_179
        '
        Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_179, CType(179, Short))
        Me._ctlLine_179.Location = New System.Drawing.Point(3, 675)
        Me._ctlLine_179.Name = "_ctlLine_179"
        Me._ctlLine_179.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_179.TabIndex = 1003
        '
        '_ctlLine_180
        '
        Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_180, CType(180, Short))
        Me._ctlLine_180.Location = New System.Drawing.Point(771, 627)
        Me._ctlLine_180.Name = "_ctlLine_180"
        Me._ctlLine_180.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_180.TabIndex = 1004
        '
        '_ctlLine_181
        '
        Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_181, CType(181, Short))
        Me._ctlLine_181.Location = New System.Drawing.Point(771, 675)
        Me._ctlLine_181.Name = "_ctlLine_181"
        Me._ctlLine_181.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_181.TabIndex = 1005
        '
        '_ctlLine_182
        '
        Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_182, CType(182, Short))
        Me._ctlLine_182.Location = New System.Drawing.Point(3, 691)
        Me._ctlLine_182.Name = "_ctlLine_182"
        Me._ctlLine_182.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_182.TabIndex = 1006
        '
        '_ctlLine_183
        '
        Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_183, CType(183, Short))
        Me._ctlLine_183.Location = New System.Drawing.Point(3, 627)
        Me._ctlLine_183.Name = "_ctlLine_183"
        Me._ctlLine_183.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_183.TabIndex = 1007
        '
        '_ctlLine_184
        '
        Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_184, CType(184, Short))
        Me._ctlLine_184.Location = New System.Drawing.Point(3, 627)
        Me._ctlLine_184.Name = "_ctlLine_184"
        Me._ctlLine_184.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_184.TabIndex = 1008
        '
        '_ctlLine_185
        '
        Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_185, CType(185, Short))
        Me._ctlLine_185.Location = New System.Drawing.Point(613, 627)
        Me._ctlLine_185.Name = "_ctlLine_185"
        Me._ctlLine_185.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_185.TabIndex = 1009
        '
        '_ctlLine_186
        '
        Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_186, CType(186, Short))
        Me._ctlLine_186.Location = New System.Drawing.Point(613, 675)
        Me._ctlLine_186.Name = "_ctlLine_186"
        Me._ctlLine_186.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_186.TabIndex = 1010
        '
        '_ctlLine_187
        '
        Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_187, CType(187, Short))
        Me._ctlLine_187.Location = New System.Drawing.Point(3, 643)
        Me._ctlLine_187.Name = "_ctlLine_187"
        Me._ctlLine_187.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_187.TabIndex = 1011
        '
        '_ctlLine_188
        '
        Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_188, CType(188, Short))
        Me._ctlLine_188.Location = New System.Drawing.Point(3, 643)
        Me._ctlLine_188.Name = "_ctlLine_188"
        Me._ctlLine_188.Size = New System.Drawing.Size(610, 1)
        Me._ctlLine_188.TabIndex = 1012
        '
        '_ctlLine_189
        '
        Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_189, CType(189, Short))
        Me._ctlLine_189.Location = New System.Drawing.Point(104, 643)
        Me._ctlLine_189.Name = "_ctlLine_189"
        Me._ctlLine_189.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_189.TabIndex = 1013
        '
        '_ctlLine_190
        '
        Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_190, CType(190, Short))
        Me._ctlLine_190.Location = New System.Drawing.Point(373, 643)
        Me._ctlLine_190.Name = "_ctlLine_190"
        Me._ctlLine_190.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_190.TabIndex = 1014
        '
        '_ctlLine_191
        '
        Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_191, CType(191, Short))
        Me._ctlLine_191.Location = New System.Drawing.Point(613, 643)
        Me._ctlLine_191.Name = "_ctlLine_191"
        Me._ctlLine_191.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_191.TabIndex = 1015
        '
        '_ctlLine_192
        '
        Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_192, CType(192, Short))
        Me._ctlLine_192.Location = New System.Drawing.Point(632, 643)
        Me._ctlLine_192.Name = "_ctlLine_192"
        Me._ctlLine_192.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_192.TabIndex = 1016
        '
        '_ctlLine_193
        '
        Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_193, CType(193, Short))
        Me._ctlLine_193.Location = New System.Drawing.Point(3, 659)
        Me._ctlLine_193.Name = "_ctlLine_193"
        Me._ctlLine_193.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_193.TabIndex = 1017
        '
        '_ctlLine_194
        '
        Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_194, CType(194, Short))
        Me._ctlLine_194.Location = New System.Drawing.Point(27, 659)
        Me._ctlLine_194.Name = "_ctlLine_194"
        Me._ctlLine_194.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_194.TabIndex = 1018
        '
        '_ctlLine_195
        '
        Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_195, CType(195, Short))
        Me._ctlLine_195.Location = New System.Drawing.Point(104, 659)
        Me._ctlLine_195.Name = "_ctlLine_195"
        Me._ctlLine_195.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_195.TabIndex = 1019
        '
        '_ctlLine_196
        '
        Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_196, CType(196, Short))
        Me._ctlLine_196.Location = New System.Drawing.Point(123, 659)
        Me._ctlLine_196.Name = "_ctlLine_196"
        Me._ctlLine_196.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_196.TabIndex = 1020
        '
        '_ctlLine_197
        '
        Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_197, CType(197, Short))
        Me._ctlLine_197.Location = New System.Drawing.Point(209, 659)
        Me._ctlLine_197.Name = "_ctlLine_197"
        Me._ctlLine_197.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_197.TabIndex = 1021
        '
        '_ctlLine_198
        '
        Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_198, CType(198, Short))
        Me._ctlLine_198.Location = New System.Drawing.Point(209, 659)
        Me._ctlLine_198.Name = "_ctlLine_198"
        Me._ctlLine_198.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_198.TabIndex = 1022
        '
        '_ctlLine_199
        '
        Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_199, CType(199, Short))
        Me._ctlLine_199.Location = New System.Drawing.Point(229, 659)
        Me._ctlLine_199.Name = "_ctlLine_199"
        Me._ctlLine_199.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_199.TabIndex = 1023
        '
        '_ctlLine_200
        '
        Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_200, CType(200, Short))
        Me._ctlLine_200.Location = New System.Drawing.Point(209, 675)
        Me._ctlLine_200.Name = "_ctlLine_200"
        Me._ctlLine_200.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_200.TabIndex = 1024
        '
        '_ctlLine_201
        '
        Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_201, CType(201, Short))
        Me._ctlLine_201.Location = New System.Drawing.Point(373, 659)
        Me._ctlLine_201.Name = "_ctlLine_201"
        Me._ctlLine_201.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_201.TabIndex = 1025
        '
        '_ctlLine_202
        '
        Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_202, CType(202, Short))
        Me._ctlLine_202.Location = New System.Drawing.Point(392, 659)
        Me._ctlLine_202.Name = "_ctlLine_202"
        Me._ctlLine_202.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_202.TabIndex = 1026
        '
        '_ctlLine_203
        '
        Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_203, CType(203, Short))
        Me._ctlLine_203.Location = New System.Drawing.Point(613, 659)
        Me._ctlLine_203.Name = "_ctlLine_203"
        Me._ctlLine_203.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_203.TabIndex = 1027
        '
        '_ctlLine_204
        '
        Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_204, CType(204, Short))
        Me._ctlLine_204.Location = New System.Drawing.Point(3, 675)
        Me._ctlLine_204.Name = "_ctlLine_204"
        Me._ctlLine_204.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_204.TabIndex = 1028
        '
        '_ctlLine_205
        '
        Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_205, CType(205, Short))
        Me._ctlLine_205.Location = New System.Drawing.Point(104, 675)
        Me._ctlLine_205.Name = "_ctlLine_205"
        Me._ctlLine_205.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_205.TabIndex = 1029
        '
        '_ctlLine_206
        '
        Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_206, CType(206, Short))
        Me._ctlLine_206.Location = New System.Drawing.Point(373, 675)
        Me._ctlLine_206.Name = "_ctlLine_206"
        Me._ctlLine_206.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_206.TabIndex = 1030
        '
        '_ctlLine_207
        '
        Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_207, CType(207, Short))
        Me._ctlLine_207.Location = New System.Drawing.Point(613, 675)
        Me._ctlLine_207.Name = "_ctlLine_207"
        Me._ctlLine_207.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_207.TabIndex = 1031
        '
        '_ctlLine_208
        '
        Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_208, CType(208, Short))
        Me._ctlLine_208.Location = New System.Drawing.Point(3, 691)
        Me._ctlLine_208.Name = "_ctlLine_208"
        Me._ctlLine_208.Size = New System.Drawing.Size(101, 1)
        Me._ctlLine_208.TabIndex = 1032
        '
        '_ctlLine_209
        '
        Me._ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_209, CType(209, Short))
        Me._ctlLine_209.Location = New System.Drawing.Point(104, 691)
        Me._ctlLine_209.Name = "_ctlLine_209"
        Me._ctlLine_209.Size = New System.Drawing.Size(269, 1)
        Me._ctlLine_209.TabIndex = 1033
        '
        '_ctlLine_210
        '
        Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_210, CType(210, Short))
        Me._ctlLine_210.Location = New System.Drawing.Point(373, 691)
        Me._ctlLine_210.Name = "_ctlLine_210"
        Me._ctlLine_210.Size = New System.Drawing.Size(240, 1)
        Me._ctlLine_210.TabIndex = 1034
        '
        '_ctlLine_211
        '
        Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_211, CType(211, Short))
        Me._ctlLine_211.Location = New System.Drawing.Point(613, 691)
        Me._ctlLine_211.Name = "_ctlLine_211"
        Me._ctlLine_211.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_211.TabIndex = 1035
        '
        '_ctlLine_212
        '
        Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_212, CType(212, Short))
        Me._ctlLine_212.Location = New System.Drawing.Point(3, 716)
        Me._ctlLine_212.Name = "_ctlLine_212"
        Me._ctlLine_212.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_212.TabIndex = 1036
        '
        '_ctlLine_213
        '
        Me._ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_213, CType(213, Short))
        Me._ctlLine_213.Location = New System.Drawing.Point(3, 717)
        Me._ctlLine_213.Name = "_ctlLine_213"
        Me._ctlLine_213.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_213.TabIndex = 1037
        '
        '_ctlLine_214
        '
        Me._ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_214, CType(214, Short))
        Me._ctlLine_214.Location = New System.Drawing.Point(3, 765)
        Me._ctlLine_214.Name = "_ctlLine_214"
        Me._ctlLine_214.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_214.TabIndex = 1038
        '
        '_ctlLine_215
        '
        Me._ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_215, CType(215, Short))
        Me._ctlLine_215.Location = New System.Drawing.Point(3, 813)
        Me._ctlLine_215.Name = "_ctlLine_215"
        Me._ctlLine_215.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_215.TabIndex = 1039
        '
        '_ctlLine_216
        '
        Me._ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_216, CType(216, Short))
        Me._ctlLine_216.Location = New System.Drawing.Point(3, 861)
        Me._ctlLine_216.Name = "_ctlLine_216"
        Me._ctlLine_216.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_216.TabIndex = 1040
        '
        '_ctlLine_217
        '
        Me._ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_217, CType(217, Short))
        Me._ctlLine_217.Location = New System.Drawing.Point(3, 909)
        Me._ctlLine_217.Name = "_ctlLine_217"
        Me._ctlLine_217.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_217.TabIndex = 1041
        '
        '_ctlLine_218
        '
        Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_218, CType(218, Short))
        Me._ctlLine_218.Location = New System.Drawing.Point(3, 957)
        Me._ctlLine_218.Name = "_ctlLine_218"
        Me._ctlLine_218.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_218.TabIndex = 1042
        '
        '_ctlLine_219
        '
        Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_219, CType(219, Short))
        Me._ctlLine_219.Location = New System.Drawing.Point(771, 717)
        Me._ctlLine_219.Name = "_ctlLine_219"
        Me._ctlLine_219.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_219.TabIndex = 1043
        '
        '_ctlLine_220
        '
        Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_220, CType(220, Short))
        Me._ctlLine_220.Location = New System.Drawing.Point(771, 765)
        Me._ctlLine_220.Name = "_ctlLine_220"
        Me._ctlLine_220.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_220.TabIndex = 1044
        '
        '_ctlLine_221
        '
        Me._ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_221, CType(221, Short))
        Me._ctlLine_221.Location = New System.Drawing.Point(771, 813)
        Me._ctlLine_221.Name = "_ctlLine_221"
        Me._ctlLine_221.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_221.TabIndex = 1045
        '
        '_ctlLine_222
        '
        Me._ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_222, CType(222, Short))
        Me._ctlLine_222.Location = New System.Drawing.Point(771, 861)
        Me._ctlLine_222.Name = "_ctlLine_222"
        Me._ctlLine_222.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_222.TabIndex = 1046
        '
        '_ctlLine_223
        '
        Me._ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_223, CType(223, Short))
        Me._ctlLine_223.Location = New System.Drawing.Point(771, 909)
        Me._ctlLine_223.Name = "_ctlLine_223"
        Me._ctlLine_223.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_223.TabIndex = 1047
        '
        '_ctlLine_224
        '
        Me._ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_224, CType(224, Short))
        Me._ctlLine_224.Location = New System.Drawing.Point(771, 957)
        Me._ctlLine_224.Name = "_ctlLine_224"
        Me._ctlLine_224.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_224.TabIndex = 1048
        '
        '_ctlLine_225
        '
        Me._ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_225, CType(225, Short))
        Me._ctlLine_225.Location = New System.Drawing.Point(3, 989)
        Me._ctlLine_225.Name = "_ctlLine_225"
        Me._ctlLine_225.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_225.TabIndex = 1049
        '
        '_ctlLine_226
        '
        Me._ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_226, CType(226, Short))
        Me._ctlLine_226.Location = New System.Drawing.Point(3, 717)
        Me._ctlLine_226.Name = "_ctlLine_226"
        Me._ctlLine_226.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_226.TabIndex = 1050
        '
        '_ctlLine_227
        '
        Me._ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_227, CType(227, Short))
        Me._ctlLine_227.Location = New System.Drawing.Point(3, 765)
        Me._ctlLine_227.Name = "_ctlLine_227"
        Me._ctlLine_227.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_227.TabIndex = 1051
        '
        '_ctlLine_228
        '
        Me._ctlLine_228.BackColor = System.Drawing.Color.Red
        Me._ctlLine_228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_228.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_228, CType(228, Short))
        Me._ctlLine_228.Location = New System.Drawing.Point(27, 718)
        Me._ctlLine_228.Name = "_ctlLine_228"
        Me._ctlLine_228.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_228.TabIndex = 1052
        Me._ctlLine_228.Text = "_ctlLine_228"
        '
        '_ctlLine_229
        '
        Me._ctlLine_229.BackColor = System.Drawing.Color.Red
        Me._ctlLine_229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_229.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_229, CType(229, Short))
        Me._ctlLine_229.Location = New System.Drawing.Point(27, 766)
        Me._ctlLine_229.Name = "_ctlLine_229"
        Me._ctlLine_229.Size = New System.Drawing.Size(1, 14)
        Me._ctlLine_229.TabIndex = 1053
        Me._ctlLine_229.Text = "_ctlLine_229"
        '
        '_ctlLine_230
        '
        Me._ctlLine_230.BackColor = System.Drawing.Color.Red
        Me._ctlLine_230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_230.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_230, CType(230, Short))
        Me._ctlLine_230.Location = New System.Drawing.Point(75, 717)
        Me._ctlLine_230.Name = "_ctlLine_230"
        Me._ctlLine_230.Size = New System.Drawing.Size(1, 46)
        Me._ctlLine_230.TabIndex = 1054
        Me._ctlLine_230.Text = "_ctlLine_230"
        '
        '_ctlLine_231
        '
        Me._ctlLine_231.BackColor = System.Drawing.Color.Red
        Me._ctlLine_231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_231.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_231, CType(231, Short))
        Me._ctlLine_231.Location = New System.Drawing.Point(94, 717)
        Me._ctlLine_231.Name = "_ctlLine_231"
        Me._ctlLine_231.Size = New System.Drawing.Size(1, 46)
        Me._ctlLine_231.TabIndex = 1055
        Me._ctlLine_231.Text = "_ctlLine_231"
        '
        '_ctlLine_232
        '
        Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_232, CType(232, Short))
        Me._ctlLine_232.Location = New System.Drawing.Point(152, 717)
        Me._ctlLine_232.Name = "_ctlLine_232"
        Me._ctlLine_232.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_232.TabIndex = 1056
        '
        '_ctlLine_233
        '
        Me._ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_233, CType(233, Short))
        Me._ctlLine_233.Location = New System.Drawing.Point(200, 717)
        Me._ctlLine_233.Name = "_ctlLine_233"
        Me._ctlLine_233.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_233.TabIndex = 1057
        '
        '_ctlLine_234
        '
        Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_234, CType(234, Short))
        Me._ctlLine_234.Location = New System.Drawing.Point(248, 717)
        Me._ctlLine_234.Name = "_ctlLine_234"
        Me._ctlLine_234.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_234.TabIndex = 1058
        '
        '_ctlLine_235
        '
        Me._ctlLine_235.BackColor = System.Drawing.Color.Red
        Me._ctlLine_235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_235.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_235, CType(235, Short))
        Me._ctlLine_235.Location = New System.Drawing.Point(344, 718)
        Me._ctlLine_235.Name = "_ctlLine_235"
        Me._ctlLine_235.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_235.TabIndex = 1059
        Me._ctlLine_235.Text = "_ctlLine_235"
        '
        '_ctlLine_236
        '
        Me._ctlLine_236.BackColor = System.Drawing.Color.Red
        Me._ctlLine_236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_236.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_236, CType(236, Short))
        Me._ctlLine_236.Location = New System.Drawing.Point(344, 766)
        Me._ctlLine_236.Name = "_ctlLine_236"
        Me._ctlLine_236.Size = New System.Drawing.Size(1, 14)
        Me._ctlLine_236.TabIndex = 1060
        Me._ctlLine_236.Text = "_ctlLine_236"
        '
        '_ctlLine_237
        '
        Me._ctlLine_237.BackColor = System.Drawing.Color.Red
        Me._ctlLine_237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_237.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_237, CType(237, Short))
        Me._ctlLine_237.Location = New System.Drawing.Point(488, 718)
        Me._ctlLine_237.Name = "_ctlLine_237"
        Me._ctlLine_237.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_237.TabIndex = 1061
        Me._ctlLine_237.Text = "_ctlLine_237"
        '
        '_ctlLine_238
        '
        Me._ctlLine_238.BackColor = System.Drawing.Color.Red
        Me._ctlLine_238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_238.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_238, CType(238, Short))
        Me._ctlLine_238.Location = New System.Drawing.Point(488, 766)
        Me._ctlLine_238.Name = "_ctlLine_238"
        Me._ctlLine_238.Size = New System.Drawing.Size(1, 14)
        Me._ctlLine_238.TabIndex = 1062
        Me._ctlLine_238.Text = "_ctlLine_238"
        '
        '_ctlLine_239
        '
        Me._ctlLine_239.BackColor = System.Drawing.Color.Red
        Me._ctlLine_239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_239.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_239, CType(239, Short))
        Me._ctlLine_239.Location = New System.Drawing.Point(565, 718)
        Me._ctlLine_239.Name = "_ctlLine_239"
        Me._ctlLine_239.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_239.TabIndex = 1063
        Me._ctlLine_239.Text = "_ctlLine_239"
        '
        '_ctlLine_240
        '
        Me._ctlLine_240.BackColor = System.Drawing.Color.Red
        Me._ctlLine_240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_240.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_240, CType(240, Short))
        Me._ctlLine_240.Location = New System.Drawing.Point(565, 766)
        Me._ctlLine_240.Name = "_ctlLine_240"
        Me._ctlLine_240.Size = New System.Drawing.Size(1, 14)
        Me._ctlLine_240.TabIndex = 1064
        Me._ctlLine_240.Text = "_ctlLine_240"
        '
        '_ctlLine_241
        '
        Me._ctlLine_241.BackColor = System.Drawing.Color.Red
        Me._ctlLine_241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_241.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_241, CType(241, Short))
        Me._ctlLine_241.Location = New System.Drawing.Point(584, 718)
        Me._ctlLine_241.Name = "_ctlLine_241"
        Me._ctlLine_241.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_241.TabIndex = 1065
        Me._ctlLine_241.Text = "_ctlLine_241"
        '
        '_ctlLine_242
        '
        Me._ctlLine_242.BackColor = System.Drawing.Color.Red
        Me._ctlLine_242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_242.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_242, CType(242, Short))
        Me._ctlLine_242.Location = New System.Drawing.Point(584, 766)
        Me._ctlLine_242.Name = "_ctlLine_242"
        Me._ctlLine_242.Size = New System.Drawing.Size(1, 14)
        Me._ctlLine_242.TabIndex = 1066
        Me._ctlLine_242.Text = "_ctlLine_242"
        '
        '_ctlLine_243
        '
        Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_243, CType(243, Short))
        Me._ctlLine_243.Location = New System.Drawing.Point(627, 718)
        Me._ctlLine_243.Name = "_ctlLine_243"
        Me._ctlLine_243.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_243.TabIndex = 1067
        '
        '_ctlLine_244
        '
        Me._ctlLine_244.BackColor = System.Drawing.Color.Red
        Me._ctlLine_244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_244.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_244, CType(244, Short))
        Me._ctlLine_244.Location = New System.Drawing.Point(661, 717)
        Me._ctlLine_244.Name = "_ctlLine_244"
        Me._ctlLine_244.Size = New System.Drawing.Size(1, 46)
        Me._ctlLine_244.TabIndex = 1068
        Me._ctlLine_244.Text = "_ctlLine_244"
        '
        '_ctlLine_245
        '
        Me._ctlLine_245.BackColor = System.Drawing.Color.Red
        Me._ctlLine_245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_245.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_245, CType(245, Short))
        Me._ctlLine_245.Location = New System.Drawing.Point(694, 717)
        Me._ctlLine_245.Name = "_ctlLine_245"
        Me._ctlLine_245.Size = New System.Drawing.Size(1, 46)
        Me._ctlLine_245.TabIndex = 1069
        Me._ctlLine_245.Text = "_ctlLine_245"
        '
        '_ctlLine_246
        '
        Me._ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_246, CType(246, Short))
        Me._ctlLine_246.Location = New System.Drawing.Point(3, 731)
        Me._ctlLine_246.Name = "_ctlLine_246"
        Me._ctlLine_246.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_246.TabIndex = 1070
        '
        '_ctlLine_247
        '
        Me._ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_247, CType(247, Short))
        Me._ctlLine_247.Location = New System.Drawing.Point(75, 731)
        Me._ctlLine_247.Name = "_ctlLine_247"
        Me._ctlLine_247.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_247.TabIndex = 1071
        '
        '_ctlLine_248
        '
        Me._ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_248, CType(248, Short))
        Me._ctlLine_248.Location = New System.Drawing.Point(344, 731)
        Me._ctlLine_248.Name = "_ctlLine_248"
        Me._ctlLine_248.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_248.TabIndex = 1072
        '
        '_ctlLine_249
        '
        Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_249, CType(249, Short))
        Me._ctlLine_249.Location = New System.Drawing.Point(363, 731)
        Me._ctlLine_249.Name = "_ctlLine_249"
        Me._ctlLine_249.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_249.TabIndex = 1073
        '
        '_ctlLine_250
        '
        Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_250, CType(250, Short))
        Me._ctlLine_250.Location = New System.Drawing.Point(411, 731)
        Me._ctlLine_250.Name = "_ctlLine_250"
        Me._ctlLine_250.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_250.TabIndex = 1074
        '
        '_ctlLine_251
        '
        Me._ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_251, CType(251, Short))
        Me._ctlLine_251.Location = New System.Drawing.Point(411, 731)
        Me._ctlLine_251.Name = "_ctlLine_251"
        Me._ctlLine_251.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_251.TabIndex = 1075
        '
        '_ctlLine_252
        '
        Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_252, CType(252, Short))
        Me._ctlLine_252.Location = New System.Drawing.Point(430, 731)
        Me._ctlLine_252.Name = "_ctlLine_252"
        Me._ctlLine_252.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_252.TabIndex = 1076
        '
        '_ctlLine_253
        '
        Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_253, CType(253, Short))
        Me._ctlLine_253.Location = New System.Drawing.Point(488, 731)
        Me._ctlLine_253.Name = "_ctlLine_253"
        Me._ctlLine_253.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_253.TabIndex = 1077
        '
        '_ctlLine_254
        '
        Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_254, CType(254, Short))
        Me._ctlLine_254.Location = New System.Drawing.Point(507, 731)
        Me._ctlLine_254.Name = "_ctlLine_254"
        Me._ctlLine_254.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_254.TabIndex = 1078
        '
        '_ctlLine_255
        '
        Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_255, CType(255, Short))
        Me._ctlLine_255.Location = New System.Drawing.Point(565, 731)
        Me._ctlLine_255.Name = "_ctlLine_255"
        Me._ctlLine_255.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_255.TabIndex = 1079
        '
        '_ctlLine_256
        '
        Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_256, CType(256, Short))
        Me._ctlLine_256.Location = New System.Drawing.Point(3, 747)
        Me._ctlLine_256.Name = "_ctlLine_256"
        Me._ctlLine_256.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_256.TabIndex = 1080
        '
        '_ctlLine_257
        '
        Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_257, CType(257, Short))
        Me._ctlLine_257.Location = New System.Drawing.Point(75, 747)
        Me._ctlLine_257.Name = "_ctlLine_257"
        Me._ctlLine_257.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_257.TabIndex = 1081
        '
        '_ctlLine_258
        '
        Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_258, CType(258, Short))
        Me._ctlLine_258.Location = New System.Drawing.Point(152, 747)
        Me._ctlLine_258.Name = "_ctlLine_258"
        Me._ctlLine_258.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_258.TabIndex = 1082
        '
        '_ctlLine_259
        '
        Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_259, CType(259, Short))
        Me._ctlLine_259.Location = New System.Drawing.Point(152, 747)
        Me._ctlLine_259.Name = "_ctlLine_259"
        Me._ctlLine_259.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_259.TabIndex = 1083
        '
        '_ctlLine_260
        '
        Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_260, CType(260, Short))
        Me._ctlLine_260.Location = New System.Drawing.Point(200, 747)
        Me._ctlLine_260.Name = "_ctlLine_260"
        Me._ctlLine_260.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_260.TabIndex = 1084
        '
        '_ctlLine_261
        '
        Me._ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_261, CType(261, Short))
        Me._ctlLine_261.Location = New System.Drawing.Point(200, 747)
        Me._ctlLine_261.Name = "_ctlLine_261"
        Me._ctlLine_261.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_261.TabIndex = 1085
        '
        '_ctlLine_262
        '
        Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_262, CType(262, Short))
        Me._ctlLine_262.Location = New System.Drawing.Point(248, 747)
        Me._ctlLine_262.Name = "_ctlLine_262"
        Me._ctlLine_262.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_262.TabIndex = 1086
        '
        '_ctlLine_263
        '
        Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_263, CType(263, Short))
        Me._ctlLine_263.Location = New System.Drawing.Point(248, 747)
        Me._ctlLine_263.Name = "_ctlLine_263"
        Me._ctlLine_263.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_263.TabIndex = 1087
        '
        '_ctlLine_264
        '
        Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_264, CType(264, Short))
        Me._ctlLine_264.Location = New System.Drawing.Point(344, 747)
        Me._ctlLine_264.Name = "_ctlLine_264"
        Me._ctlLine_264.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_264.TabIndex = 1088
        '
        '_ctlLine_265
        '
        Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_265, CType(265, Short))
        Me._ctlLine_265.Location = New System.Drawing.Point(411, 747)
        Me._ctlLine_265.Name = "_ctlLine_265"
        Me._ctlLine_265.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_265.TabIndex = 1089
        '
        '_ctlLine_266
        '
        Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_266, CType(266, Short))
        Me._ctlLine_266.Location = New System.Drawing.Point(488, 747)
        Me._ctlLine_266.Name = "_ctlLine_266"
        Me._ctlLine_266.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_266.TabIndex = 1090
        '
        '_ctlLine_267
        '
        Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_267, CType(267, Short))
        Me._ctlLine_267.Location = New System.Drawing.Point(565, 747)
        Me._ctlLine_267.Name = "_ctlLine_267"
        Me._ctlLine_267.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_267.TabIndex = 1091
        '
        '_ctlLine_268
        '
        Me._ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_268, CType(268, Short))
        Me._ctlLine_268.Location = New System.Drawing.Point(3, 763)
        Me._ctlLine_268.Name = "_ctlLine_268"
        Me._ctlLine_268.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_268.TabIndex = 1092
        '
        '_ctlLine_269
        '
        Me._ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_269, CType(269, Short))
        Me._ctlLine_269.Location = New System.Drawing.Point(75, 763)
        Me._ctlLine_269.Name = "_ctlLine_269"
        Me._ctlLine_269.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_269.TabIndex = 1093
        '
        '_ctlLine_270
        '
        Me._ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_270, CType(270, Short))
        Me._ctlLine_270.Location = New System.Drawing.Point(344, 763)
        Me._ctlLine_270.Name = "_ctlLine_270"
        Me._ctlLine_270.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_270.TabIndex = 1094
        '
        '_ctlLine_271
        '
        Me._ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_271, CType(271, Short))
        Me._ctlLine_271.Location = New System.Drawing.Point(411, 763)
        Me._ctlLine_271.Name = "_ctlLine_271"
        Me._ctlLine_271.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_271.TabIndex = 1095
        '
        '_ctlLine_272
        '
        Me._ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_272, CType(272, Short))
        Me._ctlLine_272.Location = New System.Drawing.Point(488, 763)
        Me._ctlLine_272.Name = "_ctlLine_272"
        Me._ctlLine_272.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_272.TabIndex = 1096
        '
        '_ctlLine_273
        '
        Me._ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_273, CType(273, Short))
        Me._ctlLine_273.Location = New System.Drawing.Point(565, 763)
        Me._ctlLine_273.Name = "_ctlLine_273"
        Me._ctlLine_273.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_273.TabIndex = 1097
        '
        '_ctlLine_274
        '
        Me._ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_274, CType(274, Short))
        Me._ctlLine_274.Location = New System.Drawing.Point(627, 763)
        Me._ctlLine_274.Name = "_ctlLine_274"
        Me._ctlLine_274.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_274.TabIndex = 1098
        '
        '_ctlLine_275
        '
        Me._ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_275, CType(275, Short))
        Me._ctlLine_275.Location = New System.Drawing.Point(627, 763)
        Me._ctlLine_275.Name = "_ctlLine_275"
        Me._ctlLine_275.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_275.TabIndex = 1099
        '
        '_ctlLine_276
        '
        Me._ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_276, CType(276, Short))
        Me._ctlLine_276.Location = New System.Drawing.Point(627, 811)
        Me._ctlLine_276.Name = "_ctlLine_276"
        Me._ctlLine_276.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_276.TabIndex = 1100
        '
        '_ctlLine_277
        '
        Me._ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_277, CType(277, Short))
        Me._ctlLine_277.Location = New System.Drawing.Point(709, 763)
        Me._ctlLine_277.Name = "_ctlLine_277"
        Me._ctlLine_277.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_277.TabIndex = 1101
        '
        '_ctlLine_278
        '
        Me._ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_278, CType(278, Short))
        Me._ctlLine_278.Location = New System.Drawing.Point(709, 811)
        Me._ctlLine_278.Name = "_ctlLine_278"
        Me._ctlLine_278.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_278.TabIndex = 1102
        '
        '_ctlLine_279
        '
        Me._ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_279, CType(279, Short))
        Me._ctlLine_279.Location = New System.Drawing.Point(728, 763)
        Me._ctlLine_279.Name = "_ctlLine_279"
        Me._ctlLine_279.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_279.TabIndex = 1103
        '
        '_ctlLine_280
        '
        Me._ctlLine_280.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_280, CType(280, Short))
        Me._ctlLine_280.Location = New System.Drawing.Point(728, 811)
        Me._ctlLine_280.Name = "_ctlLine_280"
        Me._ctlLine_280.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_280.TabIndex = 1104
        '
        '_ctlLine_281
        '
        Me._ctlLine_281.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_281, CType(281, Short))
        Me._ctlLine_281.Location = New System.Drawing.Point(747, 763)
        Me._ctlLine_281.Name = "_ctlLine_281"
        Me._ctlLine_281.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_281.TabIndex = 1105
        '
        '_ctlLine_282
        '
        Me._ctlLine_282.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_282, CType(282, Short))
        Me._ctlLine_282.Location = New System.Drawing.Point(747, 811)
        Me._ctlLine_282.Name = "_ctlLine_282"
        Me._ctlLine_282.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_282.TabIndex = 1106
        '
        '_ctlLine_283
        '
        Me._ctlLine_283.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_283, CType(283, Short))
        Me._ctlLine_283.Location = New System.Drawing.Point(3, 779)
        Me._ctlLine_283.Name = "_ctlLine_283"
        Me._ctlLine_283.Size = New System.Drawing.Size(149, 1)
        Me._ctlLine_283.TabIndex = 1107
        '
        '_ctlLine_284
        '
        Me._ctlLine_284.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_284, CType(284, Short))
        Me._ctlLine_284.Location = New System.Drawing.Point(3, 779)
        Me._ctlLine_284.Name = "_ctlLine_284"
        Me._ctlLine_284.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_284.TabIndex = 1108
        '
        '_ctlLine_285
        '
        Me._ctlLine_285.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_285, CType(285, Short))
        Me._ctlLine_285.Location = New System.Drawing.Point(80, 779)
        Me._ctlLine_285.Name = "_ctlLine_285"
        Me._ctlLine_285.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_285.TabIndex = 1109
        '
        '_ctlLine_286
        '
        Me._ctlLine_286.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_286, CType(286, Short))
        Me._ctlLine_286.Location = New System.Drawing.Point(118, 779)
        Me._ctlLine_286.Name = "_ctlLine_286"
        Me._ctlLine_286.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_286.TabIndex = 1110
        '
        '_ctlLine_287
        '
        Me._ctlLine_287.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_287, CType(287, Short))
        Me._ctlLine_287.Location = New System.Drawing.Point(152, 779)
        Me._ctlLine_287.Name = "_ctlLine_287"
        Me._ctlLine_287.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_287.TabIndex = 1111
        '
        '_ctlLine_288
        '
        Me._ctlLine_288.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_288, CType(288, Short))
        Me._ctlLine_288.Location = New System.Drawing.Point(161, 779)
        Me._ctlLine_288.Name = "_ctlLine_288"
        Me._ctlLine_288.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_288.TabIndex = 1112
        '
        '_ctlLine_289
        '
        Me._ctlLine_289.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_289, CType(289, Short))
        Me._ctlLine_289.Location = New System.Drawing.Point(200, 779)
        Me._ctlLine_289.Name = "_ctlLine_289"
        Me._ctlLine_289.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_289.TabIndex = 1113
        '
        '_ctlLine_290
        '
        Me._ctlLine_290.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_290, CType(290, Short))
        Me._ctlLine_290.Location = New System.Drawing.Point(209, 779)
        Me._ctlLine_290.Name = "_ctlLine_290"
        Me._ctlLine_290.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_290.TabIndex = 1114
    End Sub

End Class
