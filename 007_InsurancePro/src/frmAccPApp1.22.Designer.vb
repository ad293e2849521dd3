Partial Class frmAccPApp1
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me._ctlLine_147.Location = New System.Drawing.Point(526, 362)
        Me._ctlLine_147.Name = "_ctlLine_147"
        Me._ctlLine_147.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_147.TabIndex = 868
        Me._ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_148, CType(148, Short))
        Me._ctlLine_148.Location = New System.Drawing.Point(545, 314)
        Me._ctlLine_148.Name = "_ctlLine_148"
        Me._ctlLine_148.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_148.TabIndex = 869
        Me._ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_149, CType(149, Short))
        Me._ctlLine_149.Location = New System.Drawing.Point(632, 314)
        Me._ctlLine_149.Name = "_ctlLine_149"
        Me._ctlLine_149.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_149.TabIndex = 870
        Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_150, CType(150, Short))
        Me._ctlLine_150.Location = New System.Drawing.Point(632, 362)
        Me._ctlLine_150.Name = "_ctlLine_150"
        Me._ctlLine_150.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_150.TabIndex = 871
        Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_151, CType(151, Short))
        Me._ctlLine_151.Location = New System.Drawing.Point(651, 314)
        Me._ctlLine_151.Name = "_ctlLine_151"
        Me._ctlLine_151.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_151.TabIndex = 872
        Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_152, CType(152, Short))
        Me._ctlLine_152.Location = New System.Drawing.Point(3, 330)
        Me._ctlLine_152.Name = "_ctlLine_152"
        Me._ctlLine_152.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_152.TabIndex = 873
        Me._ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_153, CType(153, Short))
        Me._ctlLine_153.Location = New System.Drawing.Point(27, 330)
        Me._ctlLine_153.Name = "_ctlLine_153"
        Me._ctlLine_153.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_153.TabIndex = 874
        Me._ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_154, CType(154, Short))
        Me._ctlLine_154.Location = New System.Drawing.Point(94, 330)
        Me._ctlLine_154.Name = "_ctlLine_154"
        Me._ctlLine_154.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_154.TabIndex = 875
        Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_155, CType(155, Short))
        Me._ctlLine_155.Location = New System.Drawing.Point(113, 330)
        Me._ctlLine_155.Name = "_ctlLine_155"
        Me._ctlLine_155.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_155.TabIndex = 876
        Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_156, CType(156, Short))
        Me._ctlLine_156.Location = New System.Drawing.Point(152, 330)
        Me._ctlLine_156.Name = "_ctlLine_156"
        Me._ctlLine_156.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_156.TabIndex = 877
        Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_157, CType(157, Short))
        Me._ctlLine_157.Location = New System.Drawing.Point(152, 330)
        Me._ctlLine_157.Name = "_ctlLine_157"
        Me._ctlLine_157.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_157.TabIndex = 878
        Me._ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_158, CType(158, Short))
        Me._ctlLine_158.Location = New System.Drawing.Point(171, 330)
        Me._ctlLine_158.Name = "_ctlLine_158"
        Me._ctlLine_158.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_158.TabIndex = 879
        Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_159, CType(159, Short))
        Me._ctlLine_159.Location = New System.Drawing.Point(152, 346)
        Me._ctlLine_159.Name = "_ctlLine_159"
        Me._ctlLine_159.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_159.TabIndex = 880
        Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_160, CType(160, Short))
        Me._ctlLine_160.Location = New System.Drawing.Point(305, 330)
        Me._ctlLine_160.Name = "_ctlLine_160"
        Me._ctlLine_160.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_160.TabIndex = 881
        Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_161, CType(161, Short))
        Me._ctlLine_161.Location = New System.Drawing.Point(401, 330)
        Me._ctlLine_161.Name = "_ctlLine_161"
        Me._ctlLine_161.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_161.TabIndex = 882
        Me._ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_162, CType(162, Short))
        Me._ctlLine_162.Location = New System.Drawing.Point(526, 330)
        Me._ctlLine_162.Name = "_ctlLine_162"
        Me._ctlLine_162.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_162.TabIndex = 883
        Me._ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_163, CType(163, Short))
        Me._ctlLine_163.Location = New System.Drawing.Point(536, 330)
        Me._ctlLine_163.Name = "_ctlLine_163"
        Me._ctlLine_163.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_163.TabIndex = 884
        Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_164, CType(164, Short))
        Me._ctlLine_164.Location = New System.Drawing.Point(555, 330)
        Me._ctlLine_164.Name = "_ctlLine_164"
        Me._ctlLine_164.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_164.TabIndex = 885
        Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_165, CType(165, Short))
        Me._ctlLine_165.Location = New System.Drawing.Point(632, 330)
        Me._ctlLine_165.Name = "_ctlLine_165"
        Me._ctlLine_165.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_165.TabIndex = 886
        Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_166, CType(166, Short))
        Me._ctlLine_166.Location = New System.Drawing.Point(3, 346)
        Me._ctlLine_166.Name = "_ctlLine_166"
        Me._ctlLine_166.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_166.TabIndex = 887
        Me._ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_167, CType(167, Short))
        Me._ctlLine_167.Location = New System.Drawing.Point(94, 346)
        Me._ctlLine_167.Name = "_ctlLine_167"
        Me._ctlLine_167.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_167.TabIndex = 888
        Me._ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_168, CType(168, Short))
        Me._ctlLine_168.Location = New System.Drawing.Point(104, 346)
        Me._ctlLine_168.Name = "_ctlLine_168"
        Me._ctlLine_168.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_168.TabIndex = 889
        Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_169, CType(169, Short))
        Me._ctlLine_169.Location = New System.Drawing.Point(123, 346)
        Me._ctlLine_169.Name = "_ctlLine_169"
        Me._ctlLine_169.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_169.TabIndex = 890
        Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_170, CType(170, Short))
        Me._ctlLine_170.Location = New System.Drawing.Point(209, 346)
        Me._ctlLine_170.Name = "_ctlLine_170"
        Me._ctlLine_170.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_170.TabIndex = 891
        Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_171, CType(171, Short))
        Me._ctlLine_171.Location = New System.Drawing.Point(209, 346)
        Me._ctlLine_171.Name = "_ctlLine_171"
        Me._ctlLine_171.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_171.TabIndex = 892
        Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_172, CType(172, Short))
        Me._ctlLine_172.Location = New System.Drawing.Point(305, 346)
        Me._ctlLine_172.Name = "_ctlLine_172"
        Me._ctlLine_172.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_172.TabIndex = 893
        Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_173, CType(173, Short))
        Me._ctlLine_173.Location = New System.Drawing.Point(305, 346)
        Me._ctlLine_173.Name = "_ctlLine_173"
        Me._ctlLine_173.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_173.TabIndex = 894
        Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_174, CType(174, Short))
        Me._ctlLine_174.Location = New System.Drawing.Point(325, 346)
        Me._ctlLine_174.Name = "_ctlLine_174"
        Me._ctlLine_174.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_174.TabIndex = 895
        Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_175, CType(175, Short))
        Me._ctlLine_175.Location = New System.Drawing.Point(416, 344)
        Me._ctlLine_175.Name = "_ctlLine_175"
        Me._ctlLine_175.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_175.TabIndex = 896
        Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_176, CType(176, Short))
        Me._ctlLine_176.Location = New System.Drawing.Point(536, 346)
        Me._ctlLine_176.Name = "_ctlLine_176"
        Me._ctlLine_176.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_176.TabIndex = 897
        Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_177, CType(177, Short))
        Me._ctlLine_177.Location = New System.Drawing.Point(641, 346)
        Me._ctlLine_177.Name = "_ctlLine_177"
        Me._ctlLine_177.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_177.TabIndex = 898
        Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_178, CType(178, Short))
        Me._ctlLine_178.Location = New System.Drawing.Point(641, 346)
        Me._ctlLine_178.Name = "_ctlLine_178"
        Me._ctlLine_178.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_178.TabIndex = 899
        Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_179, CType(179, Short))
        Me._ctlLine_179.Location = New System.Drawing.Point(641, 394)
        Me._ctlLine_179.Name = "_ctlLine_179"
        Me._ctlLine_179.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_179.TabIndex = 900
        Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_180, CType(180, Short))
        Me._ctlLine_180.Location = New System.Drawing.Point(656, 344)
        Me._ctlLine_180.Name = "_ctlLine_180"
        Me._ctlLine_180.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_180.TabIndex = 901
        Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_181, CType(181, Short))
        Me._ctlLine_181.Location = New System.Drawing.Point(661, 346)
        Me._ctlLine_181.Name = "_ctlLine_181"
        Me._ctlLine_181.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_181.TabIndex = 902
        Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_182, CType(182, Short))
        Me._ctlLine_182.Location = New System.Drawing.Point(661, 394)
        Me._ctlLine_182.Name = "_ctlLine_182"
        Me._ctlLine_182.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_182.TabIndex = 903
        Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_183, CType(183, Short))
        Me._ctlLine_183.Location = New System.Drawing.Point(3, 362)
        Me._ctlLine_183.Name = "_ctlLine_183"
        Me._ctlLine_183.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_183.TabIndex = 904
        Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_184, CType(184, Short))
        Me._ctlLine_184.Location = New System.Drawing.Point(104, 362)
        Me._ctlLine_184.Name = "_ctlLine_184"
        Me._ctlLine_184.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_184.TabIndex = 905
        Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_185, CType(185, Short))
        Me._ctlLine_185.Location = New System.Drawing.Point(305, 362)
        Me._ctlLine_185.Name = "_ctlLine_185"
        Me._ctlLine_185.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_185.TabIndex = 906
        Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_186, CType(186, Short))
        Me._ctlLine_186.Location = New System.Drawing.Point(416, 360)
        Me._ctlLine_186.Name = "_ctlLine_186"
        Me._ctlLine_186.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_186.TabIndex = 907
        Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_187, CType(187, Short))
        Me._ctlLine_187.Location = New System.Drawing.Point(536, 362)
        Me._ctlLine_187.Name = "_ctlLine_187"
        Me._ctlLine_187.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_187.TabIndex = 908
        Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_188, CType(188, Short))
        Me._ctlLine_188.Location = New System.Drawing.Point(641, 362)
        Me._ctlLine_188.Name = "_ctlLine_188"
        Me._ctlLine_188.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_188.TabIndex = 909
        Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_189, CType(189, Short))
        Me._ctlLine_189.Location = New System.Drawing.Point(3, 378)
        Me._ctlLine_189.Name = "_ctlLine_189"
        Me._ctlLine_189.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_189.TabIndex = 910
        Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_190, CType(190, Short))
        Me._ctlLine_190.Location = New System.Drawing.Point(104, 378)
        Me._ctlLine_190.Name = "_ctlLine_190"
        Me._ctlLine_190.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_190.TabIndex = 911
        Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_191, CType(191, Short))
        Me._ctlLine_191.Location = New System.Drawing.Point(209, 378)
        Me._ctlLine_191.Name = "_ctlLine_191"
        Me._ctlLine_191.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_191.TabIndex = 912
        Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_192, CType(192, Short))
        Me._ctlLine_192.Location = New System.Drawing.Point(209, 378)
        Me._ctlLine_192.Name = "_ctlLine_192"
        Me._ctlLine_192.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_192.TabIndex = 913
        Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_193, CType(193, Short))
        Me._ctlLine_193.Location = New System.Drawing.Point(305, 378)
        Me._ctlLine_193.Name = "_ctlLine_193"
        Me._ctlLine_193.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_193.TabIndex = 914
        Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_194, CType(194, Short))
        Me._ctlLine_194.Location = New System.Drawing.Point(305, 378)
        Me._ctlLine_194.Name = "_ctlLine_194"
        Me._ctlLine_194.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_194.TabIndex = 915
        Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_195, CType(195, Short))
        Me._ctlLine_195.Location = New System.Drawing.Point(325, 378)
        Me._ctlLine_195.Name = "_ctlLine_195"
        Me._ctlLine_195.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_195.TabIndex = 916
        Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_196, CType(196, Short))
        Me._ctlLine_196.Location = New System.Drawing.Point(536, 378)
        Me._ctlLine_196.Name = "_ctlLine_196"
        Me._ctlLine_196.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_196.TabIndex = 917
        Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_197, CType(197, Short))
        Me._ctlLine_197.Location = New System.Drawing.Point(641, 378)
        Me._ctlLine_197.Name = "_ctlLine_197"
        Me._ctlLine_197.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_197.TabIndex = 918
        Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_198, CType(198, Short))
        Me._ctlLine_198.Location = New System.Drawing.Point(8, 392)
        Me._ctlLine_198.Name = "_ctlLine_198"
        Me._ctlLine_198.Size = New System.Drawing.Size(39, 1)
        Me._ctlLine_198.TabIndex = 919
        Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_199, CType(199, Short))
        Me._ctlLine_199.Location = New System.Drawing.Point(104, 394)
        Me._ctlLine_199.Name = "_ctlLine_199"
        Me._ctlLine_199.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_199.TabIndex = 920
        Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_200, CType(200, Short))
        Me._ctlLine_200.Location = New System.Drawing.Point(137, 392)
        Me._ctlLine_200.Name = "_ctlLine_200"
        Me._ctlLine_200.Size = New System.Drawing.Size(68, 1)
        Me._ctlLine_200.TabIndex = 921
        Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_201, CType(201, Short))
        Me._ctlLine_201.Location = New System.Drawing.Point(305, 394)
        Me._ctlLine_201.Name = "_ctlLine_201"
        Me._ctlLine_201.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_201.TabIndex = 922
        Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_202, CType(202, Short))
        Me._ctlLine_202.Location = New System.Drawing.Point(641, 394)
        Me._ctlLine_202.Name = "_ctlLine_202"
        Me._ctlLine_202.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_202.TabIndex = 923
        Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_203, CType(203, Short))
        Me._ctlLine_203.Location = New System.Drawing.Point(3, 410)
        Me._ctlLine_203.Name = "_ctlLine_203"
        Me._ctlLine_203.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_203.TabIndex = 924
        Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_204, CType(204, Short))
        Me._ctlLine_204.Location = New System.Drawing.Point(3, 410)
        Me._ctlLine_204.Name = "_ctlLine_204"
        Me._ctlLine_204.Size = New System.Drawing.Size(92, 1)
        Me._ctlLine_204.TabIndex = 925
        Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_205, CType(205, Short))
        Me._ctlLine_205.Location = New System.Drawing.Point(94, 410)
        Me._ctlLine_205.Name = "_ctlLine_205"
        Me._ctlLine_205.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_205.TabIndex = 926
        Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_206, CType(206, Short))
        Me._ctlLine_206.Location = New System.Drawing.Point(209, 410)
        Me._ctlLine_206.Name = "_ctlLine_206"
        Me._ctlLine_206.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_206.TabIndex = 927
        Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_207, CType(207, Short))
        Me._ctlLine_207.Location = New System.Drawing.Point(305, 410)
        Me._ctlLine_207.Name = "_ctlLine_207"
        Me._ctlLine_207.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_207.TabIndex = 928
        Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_208, CType(208, Short))
        Me._ctlLine_208.Location = New System.Drawing.Point(401, 410)
        Me._ctlLine_208.Name = "_ctlLine_208"
        Me._ctlLine_208.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_208.TabIndex = 929
        Me._ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_209, CType(209, Short))
        Me._ctlLine_209.Location = New System.Drawing.Point(526, 410)
        Me._ctlLine_209.Name = "_ctlLine_209"
        Me._ctlLine_209.Size = New System.Drawing.Size(106, 1)
        Me._ctlLine_209.TabIndex = 930
        Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_210, CType(210, Short))
        Me._ctlLine_210.Location = New System.Drawing.Point(584, 410)
        Me._ctlLine_210.Name = "_ctlLine_210"
        Me._ctlLine_210.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_210.TabIndex = 931
        Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_211, CType(211, Short))
        Me._ctlLine_211.Location = New System.Drawing.Point(603, 410)
        Me._ctlLine_211.Name = "_ctlLine_211"
        Me._ctlLine_211.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_211.TabIndex = 932
        Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_212, CType(212, Short))
        Me._ctlLine_212.Location = New System.Drawing.Point(632, 410)
        Me._ctlLine_212.Name = "_ctlLine_212"
        Me._ctlLine_212.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_212.TabIndex = 933
        Me._ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_213, CType(213, Short))
        Me._ctlLine_213.Location = New System.Drawing.Point(584, 426)
        Me._ctlLine_213.Name = "_ctlLine_213"
        Me._ctlLine_213.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_213.TabIndex = 934
        Me._ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_214, CType(214, Short))
        Me._ctlLine_214.Location = New System.Drawing.Point(656, 424)
        Me._ctlLine_214.Name = "_ctlLine_214"
        Me._ctlLine_214.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_214.TabIndex = 935
        Me._ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_215, CType(215, Short))
        Me._ctlLine_215.Location = New System.Drawing.Point(3, 458)
        Me._ctlLine_215.Name = "_ctlLine_215"
        Me._ctlLine_215.Size = New System.Drawing.Size(581, 1)
        Me._ctlLine_215.TabIndex = 936
        Me._ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_216, CType(216, Short))
        Me._ctlLine_216.Location = New System.Drawing.Point(584, 456)
        Me._ctlLine_216.Name = "_ctlLine_216"
        Me._ctlLine_216.Size = New System.Drawing.Size(34, 1)
        Me._ctlLine_216.TabIndex = 937
        Me._ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_217, CType(217, Short))
        Me._ctlLine_217.Location = New System.Drawing.Point(584, 458)
        Me._ctlLine_217.Name = "_ctlLine_217"
        Me._ctlLine_217.Size = New System.Drawing.Size(188, 1)
        Me._ctlLine_217.TabIndex = 938
        Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_218, CType(218, Short))
        Me._ctlLine_218.Location = New System.Drawing.Point(637, 456)
        Me._ctlLine_218.Name = "_ctlLine_218"
        Me._ctlLine_218.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_218.TabIndex = 939
        Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_219, CType(219, Short))
        Me._ctlLine_219.Location = New System.Drawing.Point(685, 456)
        Me._ctlLine_219.Name = "_ctlLine_219"
        Me._ctlLine_219.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_219.TabIndex = 940
        Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_220, CType(220, Short))
        Me._ctlLine_220.Location = New System.Drawing.Point(733, 456)
        Me._ctlLine_220.Name = "_ctlLine_220"
        Me._ctlLine_220.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_220.TabIndex = 941
        Me._ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_221, CType(221, Short))
        Me._ctlLine_221.Location = New System.Drawing.Point(3, 570)
        Me._ctlLine_221.Name = "_ctlLine_221"
        Me._ctlLine_221.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_221.TabIndex = 942
        Me._ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_222, CType(222, Short))
        Me._ctlLine_222.Location = New System.Drawing.Point(3, 570)
        Me._ctlLine_222.Name = "_ctlLine_222"
        Me._ctlLine_222.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_222.TabIndex = 943
        Me._ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_223, CType(223, Short))
        Me._ctlLine_223.Location = New System.Drawing.Point(171, 570)
        Me._ctlLine_223.Name = "_ctlLine_223"
        Me._ctlLine_223.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_223.TabIndex = 944
        Me._ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_224, CType(224, Short))
        Me._ctlLine_224.Location = New System.Drawing.Point(272, 570)
        Me._ctlLine_224.Name = "_ctlLine_224"
        Me._ctlLine_224.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_224.TabIndex = 945
        Me._ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_225, CType(225, Short))
        Me._ctlLine_225.Location = New System.Drawing.Point(483, 570)
        Me._ctlLine_225.Name = "_ctlLine_225"
        Me._ctlLine_225.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_225.TabIndex = 946
        Me._ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_226, CType(226, Short))
        Me._ctlLine_226.Location = New System.Drawing.Point(531, 570)
        Me._ctlLine_226.Name = "_ctlLine_226"
        Me._ctlLine_226.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_226.TabIndex = 947
        Me._ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_227, CType(227, Short))
        Me._ctlLine_227.Location = New System.Drawing.Point(579, 570)
        Me._ctlLine_227.Name = "_ctlLine_227"
        Me._ctlLine_227.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_227.TabIndex = 948
        Me._ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_228, CType(228, Short))
        Me._ctlLine_228.Location = New System.Drawing.Point(627, 570)
        Me._ctlLine_228.Name = "_ctlLine_228"
        Me._ctlLine_228.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_228.TabIndex = 949
        Me._ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_229, CType(229, Short))
        Me._ctlLine_229.Location = New System.Drawing.Point(680, 570)
        Me._ctlLine_229.Name = "_ctlLine_229"
        Me._ctlLine_229.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_229.TabIndex = 950
        Me._ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_230, CType(230, Short))
        Me._ctlLine_230.Location = New System.Drawing.Point(229, 586)
        Me._ctlLine_230.Name = "_ctlLine_230"
        Me._ctlLine_230.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_230.TabIndex = 951
        Me._ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_231, CType(231, Short))
        Me._ctlLine_231.Location = New System.Drawing.Point(3, 602)
        Me._ctlLine_231.Name = "_ctlLine_231"
        Me._ctlLine_231.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_231.TabIndex = 952
        Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_232, CType(232, Short))
        Me._ctlLine_232.Location = New System.Drawing.Point(3, 650)
        Me._ctlLine_232.Name = "_ctlLine_232"
        Me._ctlLine_232.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_232.TabIndex = 953
        Me._ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_233, CType(233, Short))
        Me._ctlLine_233.Location = New System.Drawing.Point(3, 602)
        Me._ctlLine_233.Name = "_ctlLine_233"
        Me._ctlLine_233.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_233.TabIndex = 954
        Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_234, CType(234, Short))
        Me._ctlLine_234.Location = New System.Drawing.Point(171, 602)
        Me._ctlLine_234.Name = "_ctlLine_234"
        Me._ctlLine_234.Size = New System.Drawing.Size(101, 1)
        Me._ctlLine_234.TabIndex = 955
        Me._ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_235, CType(235, Short))
        Me._ctlLine_235.Location = New System.Drawing.Point(267, 602)
        Me._ctlLine_235.Name = "_ctlLine_235"
        Me._ctlLine_235.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_235.TabIndex = 956
        Me._ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_236, CType(236, Short))
        Me._ctlLine_236.Location = New System.Drawing.Point(267, 602)
        Me._ctlLine_236.Name = "_ctlLine_236"
        Me._ctlLine_236.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_236.TabIndex = 957
        Me._ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_237, CType(237, Short))
        Me._ctlLine_237.Location = New System.Drawing.Point(272, 602)
        Me._ctlLine_237.Name = "_ctlLine_237"
        Me._ctlLine_237.Size = New System.Drawing.Size(212, 1)
        Me._ctlLine_237.TabIndex = 958
        Me._ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_238, CType(238, Short))
        Me._ctlLine_238.Location = New System.Drawing.Point(325, 602)
        Me._ctlLine_238.Name = "_ctlLine_238"
        Me._ctlLine_238.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_238.TabIndex = 959
        Me._ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_239, CType(239, Short))
        Me._ctlLine_239.Location = New System.Drawing.Point(382, 602)
        Me._ctlLine_239.Name = "_ctlLine_239"
        Me._ctlLine_239.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_239.TabIndex = 960
        Me._ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_240, CType(240, Short))
        Me._ctlLine_240.Location = New System.Drawing.Point(483, 602)
        Me._ctlLine_240.Name = "_ctlLine_240"
        Me._ctlLine_240.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_240.TabIndex = 961
        Me._ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_241, CType(241, Short))
        Me._ctlLine_241.Location = New System.Drawing.Point(483, 602)
        Me._ctlLine_241.Name = "_ctlLine_241"
        Me._ctlLine_241.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_241.TabIndex = 962
        Me._ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_242, CType(242, Short))
        Me._ctlLine_242.Location = New System.Drawing.Point(531, 602)
        Me._ctlLine_242.Name = "_ctlLine_242"
        Me._ctlLine_242.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_242.TabIndex = 963
        Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_243, CType(243, Short))
        Me._ctlLine_243.Location = New System.Drawing.Point(579, 602)
        Me._ctlLine_243.Name = "_ctlLine_243"
        Me._ctlLine_243.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_243.TabIndex = 964
        Me._ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_244, CType(244, Short))
        Me._ctlLine_244.Location = New System.Drawing.Point(627, 602)
        Me._ctlLine_244.Name = "_ctlLine_244"
        Me._ctlLine_244.Size = New System.Drawing.Size(53, 1)
        Me._ctlLine_244.TabIndex = 965
        Me._ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_245, CType(245, Short))
        Me._ctlLine_245.Location = New System.Drawing.Point(680, 602)
        Me._ctlLine_245.Name = "_ctlLine_245"
        Me._ctlLine_245.Size = New System.Drawing.Size(92, 1)
        Me._ctlLine_245.TabIndex = 966
        Me._ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_246, CType(246, Short))
        Me._ctlLine_246.Location = New System.Drawing.Point(3, 618)
        Me._ctlLine_246.Name = "_ctlLine_246"
        Me._ctlLine_246.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_246.TabIndex = 967
        Me._ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_247, CType(247, Short))
        Me._ctlLine_247.Location = New System.Drawing.Point(27, 618)
        Me._ctlLine_247.Name = "_ctlLine_247"
        Me._ctlLine_247.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_247.TabIndex = 968
        Me._ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_248, CType(248, Short))
        Me._ctlLine_248.Location = New System.Drawing.Point(142, 618)
        Me._ctlLine_248.Name = "_ctlLine_248"
        Me._ctlLine_248.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_248.TabIndex = 969
        Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_249, CType(249, Short))
        Me._ctlLine_249.Location = New System.Drawing.Point(142, 618)
        Me._ctlLine_249.Name = "_ctlLine_249"
        Me._ctlLine_249.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_249.TabIndex = 970
        Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_250, CType(250, Short))
        Me._ctlLine_250.Location = New System.Drawing.Point(161, 618)
        Me._ctlLine_250.Name = "_ctlLine_250"
        Me._ctlLine_250.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_250.TabIndex = 971
        Me._ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_251, CType(251, Short))
        Me._ctlLine_251.Location = New System.Drawing.Point(3, 634)
        Me._ctlLine_251.Name = "_ctlLine_251"
        Me._ctlLine_251.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_251.TabIndex = 972
        Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_252, CType(252, Short))
        Me._ctlLine_252.Location = New System.Drawing.Point(142, 634)
        Me._ctlLine_252.Name = "_ctlLine_252"
        Me._ctlLine_252.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_252.TabIndex = 973
        Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_253, CType(253, Short))
        Me._ctlLine_253.Location = New System.Drawing.Point(267, 634)
        Me._ctlLine_253.Name = "_ctlLine_253"
        Me._ctlLine_253.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_253.TabIndex = 974
        Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_254, CType(254, Short))
        Me._ctlLine_254.Location = New System.Drawing.Point(267, 634)
        Me._ctlLine_254.Name = "_ctlLine_254"
        Me._ctlLine_254.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_254.TabIndex = 975
        Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_255, CType(255, Short))
        Me._ctlLine_255.Location = New System.Drawing.Point(325, 634)
        Me._ctlLine_255.Name = "_ctlLine_255"
        Me._ctlLine_255.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_255.TabIndex = 976
        Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_256, CType(256, Short))
        Me._ctlLine_256.Location = New System.Drawing.Point(382, 634)
        Me._ctlLine_256.Name = "_ctlLine_256"
        Me._ctlLine_256.Size = New System.Drawing.Size(101, 1)
        Me._ctlLine_256.TabIndex = 977
        Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_257, CType(257, Short))
        Me._ctlLine_257.Location = New System.Drawing.Point(483, 634)
        Me._ctlLine_257.Name = "_ctlLine_257"
        Me._ctlLine_257.Size = New System.Drawing.Size(288, 1)
        Me._ctlLine_257.TabIndex = 978
        Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_258, CType(258, Short))
        Me._ctlLine_258.Location = New System.Drawing.Point(483, 634)
        Me._ctlLine_258.Name = "_ctlLine_258"
        Me._ctlLine_258.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_258.TabIndex = 979
        Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_259, CType(259, Short))
        Me._ctlLine_259.Location = New System.Drawing.Point(670, 634)
        Me._ctlLine_259.Name = "_ctlLine_259"
        Me._ctlLine_259.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_259.TabIndex = 980
        Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_260, CType(260, Short))
        Me._ctlLine_260.Location = New System.Drawing.Point(689, 634)
        Me._ctlLine_260.Name = "_ctlLine_260"
        Me._ctlLine_260.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_260.TabIndex = 981
        Me._ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_261, CType(261, Short))
        Me._ctlLine_261.Location = New System.Drawing.Point(718, 634)
        Me._ctlLine_261.Name = "_ctlLine_261"
        Me._ctlLine_261.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_261.TabIndex = 982
        Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_262, CType(262, Short))
        Me._ctlLine_262.Location = New System.Drawing.Point(737, 634)
        Me._ctlLine_262.Name = "_ctlLine_262"
        Me._ctlLine_262.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_262.TabIndex = 983
        Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_263, CType(263, Short))
        Me._ctlLine_263.Location = New System.Drawing.Point(3, 650)
        Me._ctlLine_263.Name = "_ctlLine_263"
        Me._ctlLine_263.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_263.TabIndex = 984
        Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_264, CType(264, Short))
        Me._ctlLine_264.Location = New System.Drawing.Point(142, 650)
        Me._ctlLine_264.Name = "_ctlLine_264"
        Me._ctlLine_264.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_264.TabIndex = 985
        Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_265, CType(265, Short))
        Me._ctlLine_265.Location = New System.Drawing.Point(267, 650)
        Me._ctlLine_265.Name = "_ctlLine_265"
        Me._ctlLine_265.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_265.TabIndex = 986
        Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_266, CType(266, Short))
        Me._ctlLine_266.Location = New System.Drawing.Point(267, 650)
        Me._ctlLine_266.Name = "_ctlLine_266"
        Me._ctlLine_266.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_266.TabIndex = 987
        Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_267, CType(267, Short))
        Me._ctlLine_267.Location = New System.Drawing.Point(286, 650)
        Me._ctlLine_267.Name = "_ctlLine_267"
        Me._ctlLine_267.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_267.TabIndex = 988
        Me._ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_268, CType(268, Short))
        Me._ctlLine_268.Location = New System.Drawing.Point(344, 650)
        Me._ctlLine_268.Name = "_ctlLine_268"
        Me._ctlLine_268.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_268.TabIndex = 989
        Me._ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_269, CType(269, Short))
        Me._ctlLine_269.Location = New System.Drawing.Point(344, 650)
        Me._ctlLine_269.Name = "_ctlLine_269"
        Me._ctlLine_269.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_269.TabIndex = 990
        Me._ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_270, CType(270, Short))
        Me._ctlLine_270.Location = New System.Drawing.Point(363, 650)
        Me._ctlLine_270.Name = "_ctlLine_270"
        Me._ctlLine_270.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_270.TabIndex = 991
        Me._ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_271, CType(271, Short))
        Me._ctlLine_271.Location = New System.Drawing.Point(421, 650)
        Me._ctlLine_271.Name = "_ctlLine_271"
        Me._ctlLine_271.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_271.TabIndex = 992
        Me._ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_272, CType(272, Short))
        Me._ctlLine_272.Location = New System.Drawing.Point(421, 650)
        Me._ctlLine_272.Name = "_ctlLine_272"
        Me._ctlLine_272.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_272.TabIndex = 993
        Me._ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_273, CType(273, Short))
        Me._ctlLine_273.Location = New System.Drawing.Point(440, 650)
        Me._ctlLine_273.Name = "_ctlLine_273"
        Me._ctlLine_273.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_273.TabIndex = 994
        Me._ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_274, CType(274, Short))
        Me._ctlLine_274.Location = New System.Drawing.Point(670, 650)
        Me._ctlLine_274.Name = "_ctlLine_274"
        Me._ctlLine_274.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_274.TabIndex = 995
        Me._ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_275, CType(275, Short))
        Me._ctlLine_275.Location = New System.Drawing.Point(718, 650)
        Me._ctlLine_275.Name = "_ctlLine_275"
        Me._ctlLine_275.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_275.TabIndex = 996
        Me._ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_276, CType(276, Short))
        Me._ctlLine_276.Location = New System.Drawing.Point(3, 666)
        Me._ctlLine_276.Name = "_ctlLine_276"
        Me._ctlLine_276.Size = New System.Drawing.Size(264, 1)
        Me._ctlLine_276.TabIndex = 997
        Me._ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_277, CType(277, Short))
        Me._ctlLine_277.Location = New System.Drawing.Point(253, 666)
        Me._ctlLine_277.Name = "_ctlLine_277"
        Me._ctlLine_277.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_277.TabIndex = 998
        Me._ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_278, CType(278, Short))
        Me._ctlLine_278.Location = New System.Drawing.Point(267, 666)
        Me._ctlLine_278.Name = "_ctlLine_278"
        Me._ctlLine_278.Size = New System.Drawing.Size(216, 1)
        Me._ctlLine_278.TabIndex = 999
        Me._ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_279, CType(279, Short))
        Me._ctlLine_279.Location = New System.Drawing.Point(483, 666)
        Me._ctlLine_279.Name = "_ctlLine_279"
        Me._ctlLine_279.Size = New System.Drawing.Size(288, 1)
        Me._ctlLine_279.TabIndex = 1000
        Me._ctlLine_280.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_280, CType(280, Short))
        Me._ctlLine_280.Location = New System.Drawing.Point(493, 666)
        Me._ctlLine_280.Name = "_ctlLine_280"
        Me._ctlLine_280.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_280.TabIndex = 1001
        Me._ctlLine_281.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_281, CType(281, Short))
        Me._ctlLine_281.Location = New System.Drawing.Point(3, 698)
        Me._ctlLine_281.Name = "_ctlLine_281"
        Me._ctlLine_281.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_281.TabIndex = 1002
        Me._ctlLine_282.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_282, CType(282, Short))
        Me._ctlLine_282.Location = New System.Drawing.Point(253, 698)
        Me._ctlLine_282.Name = "_ctlLine_282"
        Me._ctlLine_282.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_282.TabIndex = 1003
        Me._ctlLine_283.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_283, CType(283, Short))
        Me._ctlLine_283.Location = New System.Drawing.Point(397, 698)
        Me._ctlLine_283.Name = "_ctlLine_283"
        Me._ctlLine_283.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_283.TabIndex = 1004
        Me._ctlLine_284.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_284, CType(284, Short))
        Me._ctlLine_284.Location = New System.Drawing.Point(541, 698)
        Me._ctlLine_284.Name = "_ctlLine_284"
        Me._ctlLine_284.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_284.TabIndex = 1005
        Me._ctlLine_285.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_285, CType(285, Short))
        Me._ctlLine_285.Location = New System.Drawing.Point(589, 698)
        Me._ctlLine_285.Name = "_ctlLine_285"
        Me._ctlLine_285.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_285.TabIndex = 1006
        Me._ctlLine_286.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_286, CType(286, Short))
        Me._ctlLine_286.Location = New System.Drawing.Point(641, 698)
        Me._ctlLine_286.Name = "_ctlLine_286"
        Me._ctlLine_286.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_286.TabIndex = 1007
        Me._ctlLine_287.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_287, CType(287, Short))
        Me._ctlLine_287.Location = New System.Drawing.Point(661, 698)
        Me._ctlLine_287.Name = "_ctlLine_287"
        Me._ctlLine_287.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_287.TabIndex = 1008
        Me._ctlLine_288.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_288, CType(288, Short))
        Me._ctlLine_288.Location = New System.Drawing.Point(641, 714)
        Me._ctlLine_288.Name = "_ctlLine_288"
        Me._ctlLine_288.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_288.TabIndex = 1009
        Me._ctlLine_289.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_289, CType(289, Short))
        Me._ctlLine_289.Location = New System.Drawing.Point(3, 730)
        Me._ctlLine_289.Name = "_ctlLine_289"
        Me._ctlLine_289.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_289.TabIndex = 1010
        Me._ctlLine_290.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_290, CType(290, Short))
        Me._ctlLine_290.Location = New System.Drawing.Point(541, 730)
        Me._ctlLine_290.Name = "_ctlLine_290"
        Me._ctlLine_290.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_290.TabIndex = 1011
        Me._ctlLine_291.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_291, CType(291, Short))
        Me._ctlLine_291.Location = New System.Drawing.Point(641, 730)
        Me._ctlLine_291.Name = "_ctlLine_291"
        Me._ctlLine_291.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_291.TabIndex = 1012
        Me._ctlLine_292.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_292, CType(292, Short))
        Me._ctlLine_292.Location = New System.Drawing.Point(661, 730)
        Me._ctlLine_292.Name = "_ctlLine_292"
        Me._ctlLine_292.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_292.TabIndex = 1013
        Me._ctlLine_293.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_293, CType(293, Short))
        Me._ctlLine_293.Location = New System.Drawing.Point(641, 746)
        Me._ctlLine_293.Name = "_ctlLine_293"
        Me._ctlLine_293.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_293.TabIndex = 1014
        Me._ctlLine_294.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_294, CType(294, Short))
        Me._ctlLine_294.Location = New System.Drawing.Point(3, 762)
        Me._ctlLine_294.Name = "_ctlLine_294"
        Me._ctlLine_294.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_294.TabIndex = 1015
        Me._ctlLine_295.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_295, CType(295, Short))
        Me._ctlLine_295.Location = New System.Drawing.Point(3, 762)
        Me._ctlLine_295.Name = "_ctlLine_295"
        Me._ctlLine_295.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_295.TabIndex = 1016
        Me._ctlLine_296.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_296, CType(296, Short))
        Me._ctlLine_296.Location = New System.Drawing.Point(349, 762)
        Me._ctlLine_296.Name = "_ctlLine_296"
        Me._ctlLine_296.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_296.TabIndex = 1017
        Me._ctlLine_297.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_297, CType(297, Short))
        Me._ctlLine_297.Location = New System.Drawing.Point(397, 762)
        Me._ctlLine_297.Name = "_ctlLine_297"
        Me._ctlLine_297.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_297.TabIndex = 1018
        Me._ctlLine_298.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_298, CType(298, Short))
        Me._ctlLine_298.Location = New System.Drawing.Point(641, 762)
        Me._ctlLine_298.Name = "_ctlLine_298"
        Me._ctlLine_298.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_298.TabIndex = 1019
        Me._ctlLine_299.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_299, CType(299, Short))
        Me._ctlLine_299.Location = New System.Drawing.Point(661, 762)
        Me._ctlLine_299.Name = "_ctlLine_299"
        Me._ctlLine_299.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_299.TabIndex = 1020
        Me._ctlLine_300.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_300, CType(300, Short))
        Me._ctlLine_300.Location = New System.Drawing.Point(641, 778)
        Me._ctlLine_300.Name = "_ctlLine_300"
        Me._ctlLine_300.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_300.TabIndex = 1021
        Me._ctlLine_301.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_301, CType(301, Short))
        Me._ctlLine_301.Location = New System.Drawing.Point(3, 794)
        Me._ctlLine_301.Name = "_ctlLine_301"
        Me._ctlLine_301.Size = New System.Drawing.Size(346, 1)
        Me._ctlLine_301.TabIndex = 1022
        Me._ctlLine_302.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_302, CType(302, Short))
        Me._ctlLine_302.Location = New System.Drawing.Point(349, 794)
        Me._ctlLine_302.Name = "_ctlLine_302"
        Me._ctlLine_302.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_302.TabIndex = 1023
        Me._ctlLine_303.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_303, CType(303, Short))
        Me._ctlLine_303.Location = New System.Drawing.Point(397, 794)
        Me._ctlLine_303.Name = "_ctlLine_303"
        Me._ctlLine_303.Size = New System.Drawing.Size(245, 1)
        Me._ctlLine_303.TabIndex = 1024
        Me._ctlLine_304.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_304, CType(304, Short))
        Me._ctlLine_304.Location = New System.Drawing.Point(641, 794)
        Me._ctlLine_304.Name = "_ctlLine_304"
        Me._ctlLine_304.Size = New System.Drawing.Size(130, 1)
        Me._ctlLine_304.TabIndex = 1025
        Me._ctlLine_305.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_305, CType(305, Short))
        Me._ctlLine_305.Location = New System.Drawing.Point(3, 810)
        Me._ctlLine_305.Name = "_ctlLine_305"
        Me._ctlLine_305.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_305.TabIndex = 1026
        Me._ctlLine_306.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_306, CType(306, Short))
        Me._ctlLine_306.Location = New System.Drawing.Point(3, 810)
        Me._ctlLine_306.Name = "_ctlLine_306"
        Me._ctlLine_306.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_306.TabIndex = 1027
        Me._ctlLine_307.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_307, CType(307, Short))
        Me._ctlLine_307.Location = New System.Drawing.Point(3, 858)
        Me._ctlLine_307.Name = "_ctlLine_307"
        Me._ctlLine_307.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_307.TabIndex = 1028
        Me._ctlLine_308.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_308, CType(308, Short))
        Me._ctlLine_308.Location = New System.Drawing.Point(771, 810)
        Me._ctlLine_308.Name = "_ctlLine_308"
        Me._ctlLine_308.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_308.TabIndex = 1029
        Me._ctlLine_309.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_309, CType(309, Short))
        Me._ctlLine_309.Location = New System.Drawing.Point(771, 858)
        Me._ctlLine_309.Name = "_ctlLine_309"
        Me._ctlLine_309.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_309.TabIndex = 1030
        Me._ctlLine_310.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_310, CType(310, Short))
        Me._ctlLine_310.Location = New System.Drawing.Point(3, 890)
        Me._ctlLine_310.Name = "_ctlLine_310"
        Me._ctlLine_310.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_310.TabIndex = 1031
        Me._ctlLine_311.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_311, CType(311, Short))
        Me._ctlLine_311.Location = New System.Drawing.Point(3, 810)
        Me._ctlLine_311.Name = "_ctlLine_311"
        Me._ctlLine_311.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_311.TabIndex = 1032
        Me._ctlLine_312.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_312, CType(312, Short))
        Me._ctlLine_312.Location = New System.Drawing.Point(3, 858)
        Me._ctlLine_312.Name = "_ctlLine_312"
        Me._ctlLine_312.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_312.TabIndex = 1033
        Me._ctlLine_313.BackColor = System.Drawing.SystemColors.WindowText
    End Sub

End Class
