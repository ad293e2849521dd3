Partial Class frmPropLoss
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._ctlLine_169.Location = New System.Drawing.Point(770, 660)
		Me._ctlLine_169.Name = "_ctlLine_169"
		Me._ctlLine_169.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_169.TabIndex = 760
		Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_170, CType(170, Short))
		Me._ctlLine_170.Location = New System.Drawing.Point(770, 708)
		Me._ctlLine_170.Name = "_ctlLine_170"
		Me._ctlLine_170.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_170.TabIndex = 761
		Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_171, CType(171, Short))
		Me._ctlLine_171.Location = New System.Drawing.Point(770, 756)
		Me._ctlLine_171.Name = "_ctlLine_171"
		Me._ctlLine_171.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_171.TabIndex = 762
		Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_172, CType(172, Short))
		Me._ctlLine_172.Location = New System.Drawing.Point(770, 804)
		Me._ctlLine_172.Name = "_ctlLine_172"
		Me._ctlLine_172.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_172.TabIndex = 763
		Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_173, CType(173, Short))
		Me._ctlLine_173.Location = New System.Drawing.Point(770, 852)
		Me._ctlLine_173.Name = "_ctlLine_173"
		Me._ctlLine_173.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_173.TabIndex = 764
		Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_174, CType(174, Short))
		Me._ctlLine_174.Location = New System.Drawing.Point(770, 900)
		Me._ctlLine_174.Name = "_ctlLine_174"
		Me._ctlLine_174.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_174.TabIndex = 765
		Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_175, CType(175, Short))
		Me._ctlLine_175.Location = New System.Drawing.Point(770, 948)
		Me._ctlLine_175.Name = "_ctlLine_175"
		Me._ctlLine_175.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_175.TabIndex = 766
		Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_176, CType(176, Short))
		Me._ctlLine_176.Location = New System.Drawing.Point(3, 996)
		Me._ctlLine_176.Name = "_ctlLine_176"
		Me._ctlLine_176.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_176.TabIndex = 767
		Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_177, CType(177, Short))
		Me._ctlLine_177.Location = New System.Drawing.Point(3, 532)
		Me._ctlLine_177.Name = "_ctlLine_177"
		Me._ctlLine_177.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_177.TabIndex = 768
		Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_178, CType(178, Short))
		Me._ctlLine_178.Location = New System.Drawing.Point(27, 532)
		Me._ctlLine_178.Name = "_ctlLine_178"
		Me._ctlLine_178.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_178.TabIndex = 769
		Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_179, CType(179, Short))
		Me._ctlLine_179.Location = New System.Drawing.Point(3, 548)
		Me._ctlLine_179.Name = "_ctlLine_179"
		Me._ctlLine_179.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_179.TabIndex = 770
		Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_180, CType(180, Short))
		Me._ctlLine_180.Location = New System.Drawing.Point(3, 564)
		Me._ctlLine_180.Name = "_ctlLine_180"
		Me._ctlLine_180.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_180.TabIndex = 771
		Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_181, CType(181, Short))
		Me._ctlLine_181.Location = New System.Drawing.Point(109, 564)
		Me._ctlLine_181.Name = "_ctlLine_181"
		Me._ctlLine_181.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_181.TabIndex = 772
		Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_182, CType(182, Short))
		Me._ctlLine_182.Location = New System.Drawing.Point(214, 564)
		Me._ctlLine_182.Name = "_ctlLine_182"
		Me._ctlLine_182.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_182.TabIndex = 773
		Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_183, CType(183, Short))
		Me._ctlLine_183.Location = New System.Drawing.Point(320, 564)
		Me._ctlLine_183.Name = "_ctlLine_183"
		Me._ctlLine_183.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_183.TabIndex = 774
		Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_184, CType(184, Short))
		Me._ctlLine_184.Location = New System.Drawing.Point(425, 564)
		Me._ctlLine_184.Name = "_ctlLine_184"
		Me._ctlLine_184.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_184.TabIndex = 775
		Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_185, CType(185, Short))
		Me._ctlLine_185.Location = New System.Drawing.Point(512, 564)
		Me._ctlLine_185.Name = "_ctlLine_185"
		Me._ctlLine_185.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_185.TabIndex = 776
		Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_186, CType(186, Short))
		Me._ctlLine_186.Location = New System.Drawing.Point(3, 580)
		Me._ctlLine_186.Name = "_ctlLine_186"
		Me._ctlLine_186.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_186.TabIndex = 777
		Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_187, CType(187, Short))
		Me._ctlLine_187.Location = New System.Drawing.Point(109, 580)
		Me._ctlLine_187.Name = "_ctlLine_187"
		Me._ctlLine_187.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_187.TabIndex = 778
		Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_188, CType(188, Short))
		Me._ctlLine_188.Location = New System.Drawing.Point(214, 580)
		Me._ctlLine_188.Name = "_ctlLine_188"
		Me._ctlLine_188.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_188.TabIndex = 779
		Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_189, CType(189, Short))
		Me._ctlLine_189.Location = New System.Drawing.Point(320, 580)
		Me._ctlLine_189.Name = "_ctlLine_189"
		Me._ctlLine_189.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_189.TabIndex = 780
		Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_190, CType(190, Short))
		Me._ctlLine_190.Location = New System.Drawing.Point(425, 580)
		Me._ctlLine_190.Name = "_ctlLine_190"
		Me._ctlLine_190.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_190.TabIndex = 781
		Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_191, CType(191, Short))
		Me._ctlLine_191.Location = New System.Drawing.Point(512, 580)
		Me._ctlLine_191.Name = "_ctlLine_191"
		Me._ctlLine_191.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_191.TabIndex = 782
		Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_192, CType(192, Short))
		Me._ctlLine_192.Location = New System.Drawing.Point(3, 612)
		Me._ctlLine_192.Name = "_ctlLine_192"
		Me._ctlLine_192.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_192.TabIndex = 783
		Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_193, CType(193, Short))
		Me._ctlLine_193.Location = New System.Drawing.Point(27, 612)
		Me._ctlLine_193.Name = "_ctlLine_193"
		Me._ctlLine_193.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_193.TabIndex = 784
		Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_194, CType(194, Short))
		Me._ctlLine_194.Location = New System.Drawing.Point(3, 628)
		Me._ctlLine_194.Name = "_ctlLine_194"
		Me._ctlLine_194.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_194.TabIndex = 785
		Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_195, CType(195, Short))
		Me._ctlLine_195.Location = New System.Drawing.Point(3, 644)
		Me._ctlLine_195.Name = "_ctlLine_195"
		Me._ctlLine_195.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_195.TabIndex = 786
		Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_196, CType(196, Short))
		Me._ctlLine_196.Location = New System.Drawing.Point(3, 660)
		Me._ctlLine_196.Name = "_ctlLine_196"
		Me._ctlLine_196.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_196.TabIndex = 787
		Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_197, CType(197, Short))
		Me._ctlLine_197.Location = New System.Drawing.Point(46, 660)
		Me._ctlLine_197.Name = "_ctlLine_197"
		Me._ctlLine_197.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_197.TabIndex = 788
		Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_198, CType(198, Short))
		Me._ctlLine_198.Location = New System.Drawing.Point(157, 660)
		Me._ctlLine_198.Name = "_ctlLine_198"
		Me._ctlLine_198.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_198.TabIndex = 789
		Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_199, CType(199, Short))
		Me._ctlLine_199.Location = New System.Drawing.Point(272, 660)
		Me._ctlLine_199.Name = "_ctlLine_199"
		Me._ctlLine_199.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_199.TabIndex = 790
		Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_200, CType(200, Short))
		Me._ctlLine_200.Location = New System.Drawing.Point(320, 660)
		Me._ctlLine_200.Name = "_ctlLine_200"
		Me._ctlLine_200.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_200.TabIndex = 791
		Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_201, CType(201, Short))
		Me._ctlLine_201.Location = New System.Drawing.Point(406, 660)
		Me._ctlLine_201.Name = "_ctlLine_201"
		Me._ctlLine_201.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_201.TabIndex = 792
		Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_202, CType(202, Short))
		Me._ctlLine_202.Location = New System.Drawing.Point(3, 676)
		Me._ctlLine_202.Name = "_ctlLine_202"
		Me._ctlLine_202.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_202.TabIndex = 793
		Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_203, CType(203, Short))
		Me._ctlLine_203.Location = New System.Drawing.Point(46, 676)
		Me._ctlLine_203.Name = "_ctlLine_203"
		Me._ctlLine_203.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_203.TabIndex = 794
		Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_204, CType(204, Short))
		Me._ctlLine_204.Location = New System.Drawing.Point(65, 676)
		Me._ctlLine_204.Name = "_ctlLine_204"
		Me._ctlLine_204.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_204.TabIndex = 795
		Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_205, CType(205, Short))
		Me._ctlLine_205.Location = New System.Drawing.Point(104, 676)
		Me._ctlLine_205.Name = "_ctlLine_205"
		Me._ctlLine_205.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_205.TabIndex = 796
		Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_206, CType(206, Short))
		Me._ctlLine_206.Location = New System.Drawing.Point(123, 676)
		Me._ctlLine_206.Name = "_ctlLine_206"
		Me._ctlLine_206.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_206.TabIndex = 797
		Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_207, CType(207, Short))
		Me._ctlLine_207.Location = New System.Drawing.Point(157, 676)
		Me._ctlLine_207.Name = "_ctlLine_207"
		Me._ctlLine_207.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_207.TabIndex = 798
		Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_208, CType(208, Short))
		Me._ctlLine_208.Location = New System.Drawing.Point(272, 676)
		Me._ctlLine_208.Name = "_ctlLine_208"
		Me._ctlLine_208.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_208.TabIndex = 799
		Me._ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_209, CType(209, Short))
		Me._ctlLine_209.Location = New System.Drawing.Point(320, 676)
		Me._ctlLine_209.Name = "_ctlLine_209"
		Me._ctlLine_209.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_209.TabIndex = 800
		Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_210, CType(210, Short))
		Me._ctlLine_210.Location = New System.Drawing.Point(406, 676)
		Me._ctlLine_210.Name = "_ctlLine_210"
		Me._ctlLine_210.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_210.TabIndex = 801
		Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_211, CType(211, Short))
		Me._ctlLine_211.Location = New System.Drawing.Point(46, 692)
		Me._ctlLine_211.Name = "_ctlLine_211"
		Me._ctlLine_211.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_211.TabIndex = 802
		Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_212, CType(212, Short))
		Me._ctlLine_212.Location = New System.Drawing.Point(104, 692)
		Me._ctlLine_212.Name = "_ctlLine_212"
		Me._ctlLine_212.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_212.TabIndex = 803
		Me._ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_213, CType(213, Short))
		Me._ctlLine_213.Location = New System.Drawing.Point(3, 708)
		Me._ctlLine_213.Name = "_ctlLine_213"
		Me._ctlLine_213.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_213.TabIndex = 804
		Me._ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_214, CType(214, Short))
		Me._ctlLine_214.Location = New System.Drawing.Point(46, 708)
		Me._ctlLine_214.Name = "_ctlLine_214"
		Me._ctlLine_214.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_214.TabIndex = 805
		Me._ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_215, CType(215, Short))
		Me._ctlLine_215.Location = New System.Drawing.Point(65, 708)
		Me._ctlLine_215.Name = "_ctlLine_215"
		Me._ctlLine_215.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_215.TabIndex = 806
		Me._ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_216, CType(216, Short))
		Me._ctlLine_216.Location = New System.Drawing.Point(104, 708)
		Me._ctlLine_216.Name = "_ctlLine_216"
		Me._ctlLine_216.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_216.TabIndex = 807
		Me._ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_217, CType(217, Short))
		Me._ctlLine_217.Location = New System.Drawing.Point(123, 708)
		Me._ctlLine_217.Name = "_ctlLine_217"
		Me._ctlLine_217.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_217.TabIndex = 808
		Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_218, CType(218, Short))
		Me._ctlLine_218.Location = New System.Drawing.Point(157, 708)
		Me._ctlLine_218.Name = "_ctlLine_218"
		Me._ctlLine_218.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_218.TabIndex = 809
		Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_219, CType(219, Short))
		Me._ctlLine_219.Location = New System.Drawing.Point(272, 708)
		Me._ctlLine_219.Name = "_ctlLine_219"
		Me._ctlLine_219.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_219.TabIndex = 810
		Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_220, CType(220, Short))
		Me._ctlLine_220.Location = New System.Drawing.Point(320, 708)
		Me._ctlLine_220.Name = "_ctlLine_220"
		Me._ctlLine_220.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_220.TabIndex = 811
		Me._ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_221, CType(221, Short))
		Me._ctlLine_221.Location = New System.Drawing.Point(406, 708)
		Me._ctlLine_221.Name = "_ctlLine_221"
		Me._ctlLine_221.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_221.TabIndex = 812
		Me._ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_222, CType(222, Short))
		Me._ctlLine_222.Location = New System.Drawing.Point(46, 724)
		Me._ctlLine_222.Name = "_ctlLine_222"
		Me._ctlLine_222.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_222.TabIndex = 813
		Me._ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_223, CType(223, Short))
		Me._ctlLine_223.Location = New System.Drawing.Point(104, 724)
		Me._ctlLine_223.Name = "_ctlLine_223"
		Me._ctlLine_223.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_223.TabIndex = 814
		Me._ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_224, CType(224, Short))
		Me._ctlLine_224.Location = New System.Drawing.Point(3, 740)
		Me._ctlLine_224.Name = "_ctlLine_224"
		Me._ctlLine_224.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_224.TabIndex = 815
		Me._ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_225, CType(225, Short))
		Me._ctlLine_225.Location = New System.Drawing.Point(46, 740)
		Me._ctlLine_225.Name = "_ctlLine_225"
		Me._ctlLine_225.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_225.TabIndex = 816
		Me._ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_226, CType(226, Short))
		Me._ctlLine_226.Location = New System.Drawing.Point(65, 740)
		Me._ctlLine_226.Name = "_ctlLine_226"
		Me._ctlLine_226.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_226.TabIndex = 817
		Me._ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_227, CType(227, Short))
		Me._ctlLine_227.Location = New System.Drawing.Point(104, 740)
		Me._ctlLine_227.Name = "_ctlLine_227"
		Me._ctlLine_227.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_227.TabIndex = 818
		Me._ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_228, CType(228, Short))
		Me._ctlLine_228.Location = New System.Drawing.Point(123, 740)
		Me._ctlLine_228.Name = "_ctlLine_228"
		Me._ctlLine_228.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_228.TabIndex = 819
		Me._ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_229, CType(229, Short))
		Me._ctlLine_229.Location = New System.Drawing.Point(157, 740)
		Me._ctlLine_229.Name = "_ctlLine_229"
		Me._ctlLine_229.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_229.TabIndex = 820
		Me._ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_230, CType(230, Short))
		Me._ctlLine_230.Location = New System.Drawing.Point(272, 740)
		Me._ctlLine_230.Name = "_ctlLine_230"
		Me._ctlLine_230.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_230.TabIndex = 821
		Me._ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_231, CType(231, Short))
		Me._ctlLine_231.Location = New System.Drawing.Point(320, 740)
		Me._ctlLine_231.Name = "_ctlLine_231"
		Me._ctlLine_231.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_231.TabIndex = 822
		Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_232, CType(232, Short))
		Me._ctlLine_232.Location = New System.Drawing.Point(406, 740)
		Me._ctlLine_232.Name = "_ctlLine_232"
		Me._ctlLine_232.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_232.TabIndex = 823
		Me._ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_233, CType(233, Short))
		Me._ctlLine_233.Location = New System.Drawing.Point(46, 756)
		Me._ctlLine_233.Name = "_ctlLine_233"
		Me._ctlLine_233.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_233.TabIndex = 824
		Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_234, CType(234, Short))
		Me._ctlLine_234.Location = New System.Drawing.Point(104, 756)
		Me._ctlLine_234.Name = "_ctlLine_234"
		Me._ctlLine_234.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_234.TabIndex = 825
		Me._ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_235, CType(235, Short))
		Me._ctlLine_235.Location = New System.Drawing.Point(3, 772)
		Me._ctlLine_235.Name = "_ctlLine_235"
		Me._ctlLine_235.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_235.TabIndex = 826
		Me._ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_236, CType(236, Short))
		Me._ctlLine_236.Location = New System.Drawing.Point(3, 804)
		Me._ctlLine_236.Name = "_ctlLine_236"
		Me._ctlLine_236.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_236.TabIndex = 827
		Me._ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_237, CType(237, Short))
		Me._ctlLine_237.Location = New System.Drawing.Point(41, 804)
		Me._ctlLine_237.Name = "_ctlLine_237"
		Me._ctlLine_237.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_237.TabIndex = 828
		Me._ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_238, CType(238, Short))
		Me._ctlLine_238.Location = New System.Drawing.Point(214, 804)
		Me._ctlLine_238.Name = "_ctlLine_238"
		Me._ctlLine_238.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_238.TabIndex = 829
		Me._ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_239, CType(239, Short))
		Me._ctlLine_239.Location = New System.Drawing.Point(358, 804)
		Me._ctlLine_239.Name = "_ctlLine_239"
		Me._ctlLine_239.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_239.TabIndex = 830
		Me._ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_240, CType(240, Short))
		Me._ctlLine_240.Location = New System.Drawing.Point(392, 804)
		Me._ctlLine_240.Name = "_ctlLine_240"
		Me._ctlLine_240.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_240.TabIndex = 831
		Me._ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_241, CType(241, Short))
		Me._ctlLine_241.Location = New System.Drawing.Point(411, 804)
		Me._ctlLine_241.Name = "_ctlLine_241"
		Me._ctlLine_241.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_241.TabIndex = 832
		Me._ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_242, CType(242, Short))
		Me._ctlLine_242.Location = New System.Drawing.Point(473, 804)
		Me._ctlLine_242.Name = "_ctlLine_242"
		Me._ctlLine_242.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_242.TabIndex = 833
		Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_243, CType(243, Short))
		Me._ctlLine_243.Location = New System.Drawing.Point(560, 804)
		Me._ctlLine_243.Name = "_ctlLine_243"
		Me._ctlLine_243.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_243.TabIndex = 834
		Me._ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_244, CType(244, Short))
		Me._ctlLine_244.Location = New System.Drawing.Point(603, 804)
		Me._ctlLine_244.Name = "_ctlLine_244"
		Me._ctlLine_244.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_244.TabIndex = 835
		Me._ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_245, CType(245, Short))
		Me._ctlLine_245.Location = New System.Drawing.Point(622, 804)
		Me._ctlLine_245.Name = "_ctlLine_245"
		Me._ctlLine_245.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_245.TabIndex = 836
		Me._ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_246, CType(246, Short))
		Me._ctlLine_246.Location = New System.Drawing.Point(680, 804)
		Me._ctlLine_246.Name = "_ctlLine_246"
		Me._ctlLine_246.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_246.TabIndex = 837
		Me._ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_247, CType(247, Short))
		Me._ctlLine_247.Location = New System.Drawing.Point(699, 804)
		Me._ctlLine_247.Name = "_ctlLine_247"
		Me._ctlLine_247.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_247.TabIndex = 838
		Me._ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_248, CType(248, Short))
		Me._ctlLine_248.Location = New System.Drawing.Point(41, 820)
		Me._ctlLine_248.Name = "_ctlLine_248"
		Me._ctlLine_248.Size = New System.Drawing.Size(317, 1)
		Me._ctlLine_248.TabIndex = 839
		Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_249, CType(249, Short))
		Me._ctlLine_249.Location = New System.Drawing.Point(392, 820)
		Me._ctlLine_249.Name = "_ctlLine_249"
		Me._ctlLine_249.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_249.TabIndex = 840
		Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_250, CType(250, Short))
		Me._ctlLine_250.Location = New System.Drawing.Point(603, 820)
		Me._ctlLine_250.Name = "_ctlLine_250"
		Me._ctlLine_250.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_250.TabIndex = 841
		Me._ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_251, CType(251, Short))
		Me._ctlLine_251.Location = New System.Drawing.Point(680, 820)
		Me._ctlLine_251.Name = "_ctlLine_251"
		Me._ctlLine_251.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_251.TabIndex = 842
		Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_252, CType(252, Short))
		Me._ctlLine_252.Location = New System.Drawing.Point(3, 836)
		Me._ctlLine_252.Name = "_ctlLine_252"
		Me._ctlLine_252.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_252.TabIndex = 843
		Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_253, CType(253, Short))
		Me._ctlLine_253.Location = New System.Drawing.Point(41, 836)
		Me._ctlLine_253.Name = "_ctlLine_253"
		Me._ctlLine_253.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_253.TabIndex = 844
		Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_254, CType(254, Short))
		Me._ctlLine_254.Location = New System.Drawing.Point(157, 836)
		Me._ctlLine_254.Name = "_ctlLine_254"
		Me._ctlLine_254.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_254.TabIndex = 845
		Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_255, CType(255, Short))
		Me._ctlLine_255.Location = New System.Drawing.Point(243, 836)
		Me._ctlLine_255.Name = "_ctlLine_255"
		Me._ctlLine_255.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_255.TabIndex = 846
		Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_256, CType(256, Short))
		Me._ctlLine_256.Location = New System.Drawing.Point(358, 836)
		Me._ctlLine_256.Name = "_ctlLine_256"
		Me._ctlLine_256.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_256.TabIndex = 847
		Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_257, CType(257, Short))
		Me._ctlLine_257.Location = New System.Drawing.Point(392, 836)
		Me._ctlLine_257.Name = "_ctlLine_257"
		Me._ctlLine_257.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_257.TabIndex = 848
		Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_258, CType(258, Short))
		Me._ctlLine_258.Location = New System.Drawing.Point(430, 836)
		Me._ctlLine_258.Name = "_ctlLine_258"
		Me._ctlLine_258.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_258.TabIndex = 849
		Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_259, CType(259, Short))
		Me._ctlLine_259.Location = New System.Drawing.Point(449, 836)
		Me._ctlLine_259.Name = "_ctlLine_259"
		Me._ctlLine_259.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_259.TabIndex = 850
		Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_260, CType(260, Short))
		Me._ctlLine_260.Location = New System.Drawing.Point(517, 836)
		Me._ctlLine_260.Name = "_ctlLine_260"
		Me._ctlLine_260.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_260.TabIndex = 851
		Me._ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_261, CType(261, Short))
		Me._ctlLine_261.Location = New System.Drawing.Point(536, 836)
		Me._ctlLine_261.Name = "_ctlLine_261"
		Me._ctlLine_261.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_261.TabIndex = 852
		Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_262, CType(262, Short))
		Me._ctlLine_262.Location = New System.Drawing.Point(430, 852)
		Me._ctlLine_262.Name = "_ctlLine_262"
		Me._ctlLine_262.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_262.TabIndex = 853
		Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_263, CType(263, Short))
		Me._ctlLine_263.Location = New System.Drawing.Point(517, 852)
		Me._ctlLine_263.Name = "_ctlLine_263"
		Me._ctlLine_263.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_263.TabIndex = 854
		Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_264, CType(264, Short))
		Me._ctlLine_264.Location = New System.Drawing.Point(3, 868)
		Me._ctlLine_264.Name = "_ctlLine_264"
		Me._ctlLine_264.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_264.TabIndex = 855
		Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_265, CType(265, Short))
		Me._ctlLine_265.Location = New System.Drawing.Point(3, 932)
		Me._ctlLine_265.Name = "_ctlLine_265"
		Me._ctlLine_265.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_265.TabIndex = 856
		Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_266, CType(266, Short))
		Me._ctlLine_266.Location = New System.Drawing.Point(41, 932)
		Me._ctlLine_266.Name = "_ctlLine_266"
		Me._ctlLine_266.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_266.TabIndex = 857
		Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_267, CType(267, Short))
		Me._ctlLine_267.Location = New System.Drawing.Point(137, 932)
		Me._ctlLine_267.Name = "_ctlLine_267"
		Me._ctlLine_267.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_267.TabIndex = 858
		Me._ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_268, CType(268, Short))
		Me._ctlLine_268.Location = New System.Drawing.Point(589, 932)
		Me._ctlLine_268.Name = "_ctlLine_268"
		Me._ctlLine_268.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_268.TabIndex = 859
		Me._ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_269, CType(269, Short))
		Me._ctlLine_269.Location = New System.Drawing.Point(685, 932)
		Me._ctlLine_269.Name = "_ctlLine_269"
		Me._ctlLine_269.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_269.TabIndex = 860
		Me._ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_270, CType(270, Short))
		Me._ctlLine_270.Location = New System.Drawing.Point(3, 964)
		Me._ctlLine_270.Name = "_ctlLine_270"
		Me._ctlLine_270.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_270.TabIndex = 861
		Me._ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_271, CType(271, Short))
		Me._ctlLine_271.Location = New System.Drawing.Point(147, 964)
		Me._ctlLine_271.Name = "_ctlLine_271"
		Me._ctlLine_271.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_271.TabIndex = 862
		Me._ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_272, CType(272, Short))
		Me._ctlLine_272.Location = New System.Drawing.Point(291, 964)
		Me._ctlLine_272.Name = "_ctlLine_272"
		Me._ctlLine_272.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_272.TabIndex = 863
		Me._ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_273, CType(273, Short))
		Me._ctlLine_273.Location = New System.Drawing.Point(531, 964)
		Me._ctlLine_273.Name = "_ctlLine_273"
		Me._ctlLine_273.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_273.TabIndex = 864
		Me._ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_274, CType(274, Short))
		Me._ctlLine_274.Location = New System.Drawing.Point(3, 996)
		Me._ctlLine_274.Name = "_ctlLine_274"
		Me._ctlLine_274.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_274.TabIndex = 865
		Me._ctlLabel_13.AutoSize = True
		Me._ctlLabel_13.BackColor = System.Drawing.Color.White
		Me._ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_13.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
		Me._ctlLabel_13.Location = New System.Drawing.Point(19, 18)
		Me._ctlLabel_13.Name = "_ctlLabel_13"
		Me._ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_13.Size = New System.Drawing.Size(86, 24)
		Me._ctlLabel_13.TabIndex = 12
		Me._ctlLabel_13.Text = "ACORD"
		Me._ctlLabel_14.AutoSize = True
		Me._ctlLabel_14.BackColor = System.Drawing.Color.White
		Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
		Me._ctlLabel_14.Location = New System.Drawing.Point(118, 19)
		Me._ctlLabel_14.Name = "_ctlLabel_14"
		Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_14.Size = New System.Drawing.Size(289, 25)
		Me._ctlLabel_14.TabIndex = 13
		Me._ctlLabel_14.Text = "PROPERTY LOSS NOTICE"
		Me._ctlLabel_15.AutoSize = True
		Me._ctlLabel_15.BackColor = System.Drawing.Color.White
		Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
		Me._ctlLabel_15.Location = New System.Drawing.Point(240, 19)
		Me._ctlLabel_15.Name = "_ctlLabel_15"
		Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_15.Size = New System.Drawing.Size(0, 25)
		Me._ctlLabel_15.TabIndex = 14
		Me._ctlLabel_16.AutoSize = True
		Me._ctlLabel_16.BackColor = System.Drawing.Color.White
		Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
		Me._ctlLabel_16.Location = New System.Drawing.Point(305, 19)
		Me._ctlLabel_16.Name = "_ctlLabel_16"
		Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_16.Size = New System.Drawing.Size(0, 25)
		Me._ctlLabel_16.TabIndex = 15
		Me._ctlLabel_17.AutoSize = True
		Me._ctlLabel_17.BackColor = System.Drawing.Color.White
		Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_17, CType(17, Short))
		Me._ctlLabel_17.Location = New System.Drawing.Point(703, 25)
		Me._ctlLabel_17.Name = "_ctlLabel_17"
		Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_17.Size = New System.Drawing.Size(26, 10)
		Me._ctlLabel_17.TabIndex = 16
		Me._ctlLabel_17.Text = "DATE"
		Me._ctlLabel_18.AutoSize = True
		Me._ctlLabel_18.BackColor = System.Drawing.Color.White
		Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_18, CType(18, Short))
		Me._ctlLabel_18.Location = New System.Drawing.Point(94, 39)
		Me._ctlLabel_18.Name = "_ctlLabel_18"
		Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_18.Size = New System.Drawing.Size(12, 6)
		Me._ctlLabel_18.TabIndex = 17
		Me._ctlLabel_18.Text = "TM"
		Me._ctlLabel_19.AutoSize = True
		Me._ctlLabel_19.BackColor = System.Drawing.Color.White
		Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_19, CType(19, Short))
		Me._ctlLabel_19.Location = New System.Drawing.Point(8, 53)
		Me._ctlLabel_19.Name = "_ctlLabel_19"
		Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_19.Size = New System.Drawing.Size(51, 10)
		Me._ctlLabel_19.TabIndex = 18
		Me._ctlLabel_19.Text = "PRODUCER"
		Me._ctlLabel_20.AutoSize = True
		Me._ctlLabel_20.BackColor = System.Drawing.Color.White
		Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_20, CType(20, Short))
		Me._ctlLabel_20.Location = New System.Drawing.Point(70, 51)
		Me._ctlLabel_20.Name = "_ctlLabel_20"
		Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_20.Size = New System.Drawing.Size(33, 10)
		Me._ctlLabel_20.TabIndex = 19
		Me._ctlLabel_20.Text = "PHONE"
		Me._ctlLabel_21.AutoSize = True
		Me._ctlLabel_21.BackColor = System.Drawing.Color.White
		Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_21, CType(21, Short))
		Me._ctlLabel_21.Location = New System.Drawing.Point(310, 53)
		Me._ctlLabel_21.Name = "_ctlLabel_21"
		Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_21.Size = New System.Drawing.Size(168, 10)
		Me._ctlLabel_21.TabIndex = 20
		Me._ctlLabel_21.Text = "MISCELLANEOUS INFO( Site && location code )"
		Me._ctlLabel_22.AutoSize = True
		Me._ctlLabel_22.BackColor = System.Drawing.Color.White
		Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_22, CType(22, Short))
		Me._ctlLabel_22.Location = New System.Drawing.Point(378, 53)
		Me._ctlLabel_22.Name = "_ctlLabel_22"
		Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_22.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_22.TabIndex = 21
		Me._ctlLabel_23.AutoSize = True
		Me._ctlLabel_23.BackColor = System.Drawing.Color.White
		Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_23, CType(23, Short))
		Me._ctlLabel_23.Location = New System.Drawing.Point(399, 53)
		Me._ctlLabel_23.Name = "_ctlLabel_23"
		Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_23.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_23.TabIndex = 22
		Me._ctlLabel_24.AutoSize = True
		Me._ctlLabel_24.BackColor = System.Drawing.Color.White
		Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_24, CType(24, Short))
		Me._ctlLabel_24.Location = New System.Drawing.Point(402, 53)
		Me._ctlLabel_24.Name = "_ctlLabel_24"
		Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_24.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_24.TabIndex = 23
		Me._ctlLabel_25.AutoSize = True
		Me._ctlLabel_25.BackColor = System.Drawing.Color.White
		Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_25, CType(25, Short))
		Me._ctlLabel_25.Location = New System.Drawing.Point(419, 53)
		Me._ctlLabel_25.Name = "_ctlLabel_25"
		Me._ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_25.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_25.TabIndex = 24
		Me._ctlLabel_26.AutoSize = True
		Me._ctlLabel_26.BackColor = System.Drawing.Color.White
		Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_26, CType(26, Short))
		Me._ctlLabel_26.Location = New System.Drawing.Point(427, 53)
		Me._ctlLabel_26.Name = "_ctlLabel_26"
		Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_26.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_26.TabIndex = 25
		Me._ctlLabel_27.AutoSize = True
		Me._ctlLabel_27.BackColor = System.Drawing.Color.White
		Me._ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_27, CType(27, Short))
		Me._ctlLabel_27.Location = New System.Drawing.Point(458, 53)
		Me._ctlLabel_27.Name = "_ctlLabel_27"
		Me._ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_27.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_27.TabIndex = 26
		Me._ctlLabel_28.AutoSize = True
		Me._ctlLabel_28.BackColor = System.Drawing.Color.White
		Me._ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_28, CType(28, Short))
		Me._ctlLabel_28.Location = New System.Drawing.Point(476, 53)
		Me._ctlLabel_28.Name = "_ctlLabel_28"
		Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_28.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_28.TabIndex = 27
		Me._ctlLabel_29.AutoSize = True
		Me._ctlLabel_29.BackColor = System.Drawing.Color.White
		Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_29, CType(29, Short))
		Me._ctlLabel_29.Location = New System.Drawing.Point(530, 53)
		Me._ctlLabel_29.Name = "_ctlLabel_29"
		Me._ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_29.Size = New System.Drawing.Size(101, 10)
		Me._ctlLabel_29.TabIndex = 28
		Me._ctlLabel_29.Text = "DATE OF LOSS AND TIME"
		Me._ctlLabel_30.AutoSize = True
		Me._ctlLabel_30.BackColor = System.Drawing.Color.White
		Me._ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_30, CType(30, Short))
		Me._ctlLabel_30.Location = New System.Drawing.Point(553, 53)
		Me._ctlLabel_30.Name = "_ctlLabel_30"
		Me._ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_30.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_30.TabIndex = 29
		Me._ctlLabel_31.AutoSize = True
		Me._ctlLabel_31.BackColor = System.Drawing.Color.White
		Me._ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_31, CType(31, Short))
		Me._ctlLabel_31.Location = New System.Drawing.Point(566, 53)
		Me._ctlLabel_31.Name = "_ctlLabel_31"
		Me._ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_31.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_31.TabIndex = 30
		Me._ctlLabel_32.AutoSize = True
		Me._ctlLabel_32.BackColor = System.Drawing.Color.White
		Me._ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_32, CType(32, Short))
		Me._ctlLabel_32.Location = New System.Drawing.Point(590, 53)
		Me._ctlLabel_32.Name = "_ctlLabel_32"
		Me._ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_32.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_32.TabIndex = 31
		Me._ctlLabel_33.AutoSize = True
		Me._ctlLabel_33.BackColor = System.Drawing.Color.White
		Me._ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_33, CType(33, Short))
		Me._ctlLabel_33.Location = New System.Drawing.Point(609, 53)
		Me._ctlLabel_33.Name = "_ctlLabel_33"
		Me._ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_33.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_33.TabIndex = 32
		Me._ctlLabel_34.AutoSize = True
		Me._ctlLabel_34.BackColor = System.Drawing.Color.White
		Me._ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_34, CType(34, Short))
		Me._ctlLabel_34.Location = New System.Drawing.Point(706, 51)
		Me._ctlLabel_34.Name = "_ctlLabel_34"
		Me._ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_34.Size = New System.Drawing.Size(54, 10)
		Me._ctlLabel_34.TabIndex = 33
		Me._ctlLabel_34.Text = "PREVIOUSLY"
		Me._ctlLabel_35.AutoSize = True
		Me._ctlLabel_35.BackColor = System.Drawing.Color.White
		Me._ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_35, CType(35, Short))
		Me._ctlLabel_35.Location = New System.Drawing.Point(70, 59)
		Me._ctlLabel_35.Name = "_ctlLabel_35"
		Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_35.Size = New System.Drawing.Size(50, 10)
		Me._ctlLabel_35.TabIndex = 34
		Me._ctlLabel_35.Text = "(A/C,No,Ext):"
		Me._ctlLabel_36.AutoSize = True
		Me._ctlLabel_36.BackColor = System.Drawing.Color.White
		Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_36, CType(36, Short))
		Me._ctlLabel_36.Location = New System.Drawing.Point(73, 58)
		Me._ctlLabel_36.Name = "_ctlLabel_36"
		Me._ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_36.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_36.TabIndex = 35
		Me._ctlLabel_37.AutoSize = True
		Me._ctlLabel_37.BackColor = System.Drawing.Color.White
		Me._ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_37, CType(37, Short))
		Me._ctlLabel_37.Location = New System.Drawing.Point(79, 58)
		Me._ctlLabel_37.Name = "_ctlLabel_37"
		Me._ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_37.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_37.TabIndex = 36
		Me._ctlLabel_38.AutoSize = True
		Me._ctlLabel_38.BackColor = System.Drawing.Color.White
		Me._ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_38, CType(38, Short))
		Me._ctlLabel_38.Location = New System.Drawing.Point(81, 58)
		Me._ctlLabel_38.Name = "_ctlLabel_38"
		Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_38.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_38.TabIndex = 37
		Me._ctlLabel_39.AutoSize = True
		Me._ctlLabel_39.BackColor = System.Drawing.Color.White
		Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_39, CType(39, Short))
		Me._ctlLabel_39.Location = New System.Drawing.Point(86, 58)
		Me._ctlLabel_39.Name = "_ctlLabel_39"
		Me._ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_39.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_39.TabIndex = 38
		Me._ctlLabel_40.AutoSize = True
		Me._ctlLabel_40.BackColor = System.Drawing.Color.White
		Me._ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region 
End Class
