Partial Class frmLiabCert
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart5()
		Me._ctlLine_178.Location = New System.Drawing.Point(544, 537)
		Me._ctlLine_178.Name = "_ctlLine_178"
		Me._ctlLine_178.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_178.TabIndex = 776
		Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_179, CType(179, Short))
		Me._ctlLine_179.Location = New System.Drawing.Point(544, 537)
		Me._ctlLine_179.Name = "_ctlLine_179"
		Me._ctlLine_179.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_179.TabIndex = 777
		Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_180, CType(180, Short))
		Me._ctlLine_180.Location = New System.Drawing.Point(664, 537)
		Me._ctlLine_180.Name = "_ctlLine_180"
		Me._ctlLine_180.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_180.TabIndex = 778
		Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_181, CType(181, Short))
		Me._ctlLine_181.Location = New System.Drawing.Point(51, 553)
		Me._ctlLine_181.Name = "_ctlLine_181"
		Me._ctlLine_181.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_181.TabIndex = 779
		Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_182, CType(182, Short))
		Me._ctlLine_182.Location = New System.Drawing.Point(626, 553)
		Me._ctlLine_182.Name = "_ctlLine_182"
		Me._ctlLine_182.Size = New System.Drawing.Size(140, 1)
		Me._ctlLine_182.TabIndex = 780
		Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_183, CType(183, Short))
		Me._ctlLine_183.Location = New System.Drawing.Point(2, 569)
		Me._ctlLine_183.Name = "_ctlLine_183"
		Me._ctlLine_183.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_183.TabIndex = 781
		Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_184, CType(184, Short))
		Me._ctlLine_184.Location = New System.Drawing.Point(26, 569)
		Me._ctlLine_184.Name = "_ctlLine_184"
		Me._ctlLine_184.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_184.TabIndex = 782
		Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_185, CType(185, Short))
		Me._ctlLine_185.Location = New System.Drawing.Point(26, 617)
		Me._ctlLine_185.Name = "_ctlLine_185"
		Me._ctlLine_185.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_185.TabIndex = 783
		Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_186, CType(186, Short))
		Me._ctlLine_186.Location = New System.Drawing.Point(210, 570)
		Me._ctlLine_186.Name = "_ctlLine_186"
		Me._ctlLine_186.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_186.TabIndex = 784
		Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_187, CType(187, Short))
		Me._ctlLine_187.Location = New System.Drawing.Point(210, 618)
		Me._ctlLine_187.Name = "_ctlLine_187"
		Me._ctlLine_187.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_187.TabIndex = 785
		Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_188, CType(188, Short))
		Me._ctlLine_188.Location = New System.Drawing.Point(372, 569)
		Me._ctlLine_188.Name = "_ctlLine_188"
		Me._ctlLine_188.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_188.TabIndex = 786
		Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_189, CType(189, Short))
		Me._ctlLine_189.Location = New System.Drawing.Point(372, 617)
		Me._ctlLine_189.Name = "_ctlLine_189"
		Me._ctlLine_189.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_189.TabIndex = 787
		Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_190, CType(190, Short))
		Me._ctlLine_190.Location = New System.Drawing.Point(458, 569)
		Me._ctlLine_190.Name = "_ctlLine_190"
		Me._ctlLine_190.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_190.TabIndex = 788
		Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_191, CType(191, Short))
		Me._ctlLine_191.Location = New System.Drawing.Point(458, 617)
		Me._ctlLine_191.Name = "_ctlLine_191"
		Me._ctlLine_191.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_191.TabIndex = 789
		Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_192, CType(192, Short))
		Me._ctlLine_192.Location = New System.Drawing.Point(544, 569)
		Me._ctlLine_192.Name = "_ctlLine_192"
		Me._ctlLine_192.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_192.TabIndex = 790
		Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_194, CType(194, Short))
		Me._ctlLine_194.Location = New System.Drawing.Point(664, 569)
		Me._ctlLine_194.Name = "_ctlLine_194"
		Me._ctlLine_194.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_194.TabIndex = 792
		Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_195, CType(195, Short))
		Me._ctlLine_195.Location = New System.Drawing.Point(50, 585)
		Me._ctlLine_195.Name = "_ctlLine_195"
		Me._ctlLine_195.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_195.TabIndex = 793
		Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_196, CType(196, Short))
		Me._ctlLine_196.Location = New System.Drawing.Point(69, 585)
		Me._ctlLine_196.Name = "_ctlLine_196"
		Me._ctlLine_196.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_196.TabIndex = 794
		Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_197, CType(197, Short))
		Me._ctlLine_197.Location = New System.Drawing.Point(127, 585)
		Me._ctlLine_197.Name = "_ctlLine_197"
		Me._ctlLine_197.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_197.TabIndex = 795
		Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_198, CType(198, Short))
		Me._ctlLine_198.Location = New System.Drawing.Point(127, 585)
		Me._ctlLine_198.Name = "_ctlLine_198"
		Me._ctlLine_198.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_198.TabIndex = 796
		Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_199, CType(199, Short))
		Me._ctlLine_199.Location = New System.Drawing.Point(146, 585)
		Me._ctlLine_199.Name = "_ctlLine_199"
		Me._ctlLine_199.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_199.TabIndex = 797
		Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_200, CType(200, Short))
		Me._ctlLine_200.Location = New System.Drawing.Point(127, 601)
		Me._ctlLine_200.Name = "_ctlLine_200"
		Me._ctlLine_200.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_200.TabIndex = 798
		Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_201, CType(201, Short))
		Me._ctlLine_201.Location = New System.Drawing.Point(544, 585)
		Me._ctlLine_201.Name = "_ctlLine_201"
		Me._ctlLine_201.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_201.TabIndex = 799
		Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_202, CType(202, Short))
		Me._ctlLine_202.Location = New System.Drawing.Point(544, 585)
		Me._ctlLine_202.Name = "_ctlLine_202"
		Me._ctlLine_202.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_202.TabIndex = 800
		Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_203, CType(203, Short))
		Me._ctlLine_203.Location = New System.Drawing.Point(664, 585)
		Me._ctlLine_203.Name = "_ctlLine_203"
		Me._ctlLine_203.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_203.TabIndex = 801
		Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_204, CType(204, Short))
		Me._ctlLine_204.Location = New System.Drawing.Point(50, 601)
		Me._ctlLine_204.Name = "_ctlLine_204"
		Me._ctlLine_204.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_204.TabIndex = 802
		Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_205, CType(205, Short))
		Me._ctlLine_205.Location = New System.Drawing.Point(544, 601)
		Me._ctlLine_205.Name = "_ctlLine_205"
		Me._ctlLine_205.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_205.TabIndex = 803
		Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_206, CType(206, Short))
		Me._ctlLine_206.Location = New System.Drawing.Point(544, 601)
		Me._ctlLine_206.Name = "_ctlLine_206"
		Me._ctlLine_206.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_206.TabIndex = 804
		Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_207, CType(207, Short))
		Me._ctlLine_207.Location = New System.Drawing.Point(664, 601)
		Me._ctlLine_207.Name = "_ctlLine_207"
		Me._ctlLine_207.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_207.TabIndex = 805
		Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_208, CType(208, Short))
		Me._ctlLine_208.Location = New System.Drawing.Point(50, 617)
		Me._ctlLine_208.Name = "_ctlLine_208"
		Me._ctlLine_208.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_208.TabIndex = 806
		Me._ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_209, CType(209, Short))
		Me._ctlLine_209.Location = New System.Drawing.Point(69, 617)
		Me._ctlLine_209.Name = "_ctlLine_209"
		Me._ctlLine_209.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_209.TabIndex = 807
		Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_210, CType(210, Short))
		Me._ctlLine_210.Location = New System.Drawing.Point(544, 617)
		Me._ctlLine_210.Name = "_ctlLine_210"
		Me._ctlLine_210.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_210.TabIndex = 808
		Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_211, CType(211, Short))
		Me._ctlLine_211.Location = New System.Drawing.Point(544, 617)
		Me._ctlLine_211.Name = "_ctlLine_211"
		Me._ctlLine_211.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_211.TabIndex = 809
		Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_212, CType(212, Short))
		Me._ctlLine_212.Location = New System.Drawing.Point(664, 617)
		Me._ctlLine_212.Name = "_ctlLine_212"
		Me._ctlLine_212.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_212.TabIndex = 810
		Me._ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_213, CType(213, Short))
		Me._ctlLine_213.Location = New System.Drawing.Point(50, 633)
		Me._ctlLine_213.Name = "_ctlLine_213"
		Me._ctlLine_213.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_213.TabIndex = 811
		Me._ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_214, CType(214, Short))
		Me._ctlLine_214.Location = New System.Drawing.Point(544, 633)
		Me._ctlLine_214.Name = "_ctlLine_214"
		Me._ctlLine_214.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_214.TabIndex = 812
		Me._ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_215, CType(215, Short))
		Me._ctlLine_215.Location = New System.Drawing.Point(544, 633)
		Me._ctlLine_215.Name = "_ctlLine_215"
		Me._ctlLine_215.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_215.TabIndex = 813
		Me._ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_216, CType(216, Short))
		Me._ctlLine_216.Location = New System.Drawing.Point(664, 633)
		Me._ctlLine_216.Name = "_ctlLine_216"
		Me._ctlLine_216.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_216.TabIndex = 814
		Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_218, CType(218, Short))
		Me._ctlLine_218.Location = New System.Drawing.Point(26, 649)
		Me._ctlLine_218.Name = "_ctlLine_218"
		Me._ctlLine_218.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_218.TabIndex = 816
		Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_219, CType(219, Short))
		Me._ctlLine_219.Location = New System.Drawing.Point(26, 697)
		Me._ctlLine_219.Name = "_ctlLine_219"
		Me._ctlLine_219.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_219.TabIndex = 817
		Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_220, CType(220, Short))
		Me._ctlLine_220.Location = New System.Drawing.Point(210, 650)
		Me._ctlLine_220.Name = "_ctlLine_220"
		Me._ctlLine_220.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_220.TabIndex = 818
		Me._ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_221, CType(221, Short))
		Me._ctlLine_221.Location = New System.Drawing.Point(210, 698)
		Me._ctlLine_221.Name = "_ctlLine_221"
		Me._ctlLine_221.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_221.TabIndex = 819
		Me._ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_222, CType(222, Short))
		Me._ctlLine_222.Location = New System.Drawing.Point(372, 649)
		Me._ctlLine_222.Name = "_ctlLine_222"
		Me._ctlLine_222.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_222.TabIndex = 820
		Me._ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_223, CType(223, Short))
		Me._ctlLine_223.Location = New System.Drawing.Point(372, 697)
		Me._ctlLine_223.Name = "_ctlLine_223"
		Me._ctlLine_223.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_223.TabIndex = 821
		Me._ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_224, CType(224, Short))
		Me._ctlLine_224.Location = New System.Drawing.Point(458, 649)
		Me._ctlLine_224.Name = "_ctlLine_224"
		Me._ctlLine_224.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_224.TabIndex = 822
		Me._ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_225, CType(225, Short))
		Me._ctlLine_225.Location = New System.Drawing.Point(458, 697)
		Me._ctlLine_225.Name = "_ctlLine_225"
		Me._ctlLine_225.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_225.TabIndex = 823
		Me._ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_226, CType(226, Short))
		Me._ctlLine_226.Location = New System.Drawing.Point(544, 649)
		Me._ctlLine_226.Name = "_ctlLine_226"
		Me._ctlLine_226.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_226.TabIndex = 824
		Me._ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_227, CType(227, Short))
		Me._ctlLine_227.Location = New System.Drawing.Point(544, 697)
		Me._ctlLine_227.Name = "_ctlLine_227"
		Me._ctlLine_227.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_227.TabIndex = 825
		Me._ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_229, CType(229, Short))
		Me._ctlLine_229.Location = New System.Drawing.Point(564, 649)
		Me._ctlLine_229.Name = "_ctlLine_229"
		Me._ctlLine_229.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_229.TabIndex = 827
		Me._ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_230, CType(230, Short))
		Me._ctlLine_230.Location = New System.Drawing.Point(621, 649)
		Me._ctlLine_230.Name = "_ctlLine_230"
		Me._ctlLine_230.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_230.TabIndex = 828
		Me._ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_231, CType(231, Short))
		Me._ctlLine_231.Location = New System.Drawing.Point(640, 649)
		Me._ctlLine_231.Name = "_ctlLine_231"
		Me._ctlLine_231.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_231.TabIndex = 829
		Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_232, CType(232, Short))
		Me._ctlLine_232.Location = New System.Drawing.Point(664, 649)
		Me._ctlLine_232.Name = "_ctlLine_232"
		Me._ctlLine_232.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_232.TabIndex = 830
		Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_234, CType(234, Short))
		Me._ctlLine_234.Location = New System.Drawing.Point(544, 665)
		Me._ctlLine_234.Name = "_ctlLine_234"
		Me._ctlLine_234.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_234.TabIndex = 831
		Me._ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_235, CType(235, Short))
		Me._ctlLine_235.Location = New System.Drawing.Point(544, 681)
		Me._ctlLine_235.Name = "_ctlLine_235"
		Me._ctlLine_235.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_235.TabIndex = 832
		Me._ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_236, CType(236, Short))
		Me._ctlLine_236.Location = New System.Drawing.Point(544, 697)
		Me._ctlLine_236.Name = "_ctlLine_236"
		Me._ctlLine_236.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_236.TabIndex = 833
		Me._ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_237, CType(237, Short))
		Me._ctlLine_237.Location = New System.Drawing.Point(2, 713)
		Me._ctlLine_237.Name = "_ctlLine_237"
		Me._ctlLine_237.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_237.TabIndex = 834
		Me._ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_238, CType(238, Short))
		Me._ctlLine_238.Location = New System.Drawing.Point(26, 713)
		Me._ctlLine_238.Name = "_ctlLine_238"
		Me._ctlLine_238.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_238.TabIndex = 835
		Me._ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_239, CType(239, Short))
		Me._ctlLine_239.Location = New System.Drawing.Point(210, 714)
		Me._ctlLine_239.Name = "_ctlLine_239"
		Me._ctlLine_239.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_239.TabIndex = 836
		Me._ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_240, CType(240, Short))
		Me._ctlLine_240.Location = New System.Drawing.Point(372, 713)
		Me._ctlLine_240.Name = "_ctlLine_240"
		Me._ctlLine_240.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_240.TabIndex = 837
		Me._ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_241, CType(241, Short))
		Me._ctlLine_241.Location = New System.Drawing.Point(458, 713)
		Me._ctlLine_241.Name = "_ctlLine_241"
		Me._ctlLine_241.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_241.TabIndex = 838
		Me._ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_242, CType(242, Short))
		Me._ctlLine_242.Location = New System.Drawing.Point(544, 713)
		Me._ctlLine_242.Name = "_ctlLine_242"
		Me._ctlLine_242.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_242.TabIndex = 839
		Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_243, CType(243, Short))
		Me._ctlLine_243.Location = New System.Drawing.Point(2, 761)
		Me._ctlLine_243.Name = "_ctlLine_243"
		Me._ctlLine_243.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_243.TabIndex = 840
		Me._ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_246, CType(246, Short))
		Me._ctlLine_246.Location = New System.Drawing.Point(151, 842)
		Me._ctlLine_246.Name = "_ctlLine_246"
		Me._ctlLine_246.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_246.TabIndex = 843
		Me._ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_247, CType(247, Short))
		Me._ctlLine_247.Location = New System.Drawing.Point(170, 842)
		Me._ctlLine_247.Name = "_ctlLine_247"
		Me._ctlLine_247.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_247.TabIndex = 844
		Me._ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_248, CType(248, Short))
		Me._ctlLine_248.Location = New System.Drawing.Point(151, 858)
		Me._ctlLine_248.Name = "_ctlLine_248"
		Me._ctlLine_248.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_248.TabIndex = 845
		Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_249, CType(249, Short))
		Me._ctlLine_249.Location = New System.Drawing.Point(2, 858)
		Me._ctlLine_249.Name = "_ctlLine_249"
		Me._ctlLine_249.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_249.TabIndex = 846
		Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_250, CType(250, Short))
		Me._ctlLine_250.Location = New System.Drawing.Point(2, 858)
		Me._ctlLine_250.Name = "_ctlLine_250"
		Me._ctlLine_250.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_250.TabIndex = 847
		Me._ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_251, CType(251, Short))
		Me._ctlLine_251.Location = New System.Drawing.Point(2, 905)
		Me._ctlLine_251.Name = "_ctlLine_251"
		Me._ctlLine_251.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_251.TabIndex = 848
		Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_252, CType(252, Short))
		Me._ctlLine_252.Location = New System.Drawing.Point(2, 953)
		Me._ctlLine_252.Name = "_ctlLine_252"
		Me._ctlLine_252.Size = New System.Drawing.Size(1, 22)
		Me._ctlLine_252.TabIndex = 849
		Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_253, CType(253, Short))
		Me._ctlLine_253.Location = New System.Drawing.Point(386, 858)
		Me._ctlLine_253.Name = "_ctlLine_253"
		Me._ctlLine_253.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_253.TabIndex = 850
		Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_254, CType(254, Short))
		Me._ctlLine_254.Location = New System.Drawing.Point(386, 906)
		Me._ctlLine_254.Name = "_ctlLine_254"
		Me._ctlLine_254.Size = New System.Drawing.Size(1, 70)
		Me._ctlLine_254.TabIndex = 851
		Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_255, CType(255, Short))
		Me._ctlLine_255.Location = New System.Drawing.Point(386, 954)
		Me._ctlLine_255.Name = "_ctlLine_255"
		Me._ctlLine_255.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_255.TabIndex = 852
		Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_256, CType(256, Short))
		Me._ctlLine_256.Location = New System.Drawing.Point(2, 975)
		Me._ctlLine_256.Name = "_ctlLine_256"
		Me._ctlLine_256.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_256.TabIndex = 853
		Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_257, CType(257, Short))
		Me._ctlLine_257.Location = New System.Drawing.Point(345, 856)
		Me._ctlLine_257.Name = "_ctlLine_257"
		Me._ctlLine_257.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_257.TabIndex = 854
		Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_259, CType(259, Short))
		Me._ctlLine_259.Location = New System.Drawing.Point(386, 906)
		Me._ctlLine_259.Name = "_ctlLine_259"
		Me._ctlLine_259.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_259.TabIndex = 856
		Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_260, CType(260, Short))
		Me._ctlLine_260.Location = New System.Drawing.Point(383, 858)
		Me._ctlLine_260.Name = "_ctlLine_260"
		Me._ctlLine_260.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_260.TabIndex = 857
		Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_262, CType(262, Short))
		Me._ctlLine_262.Location = New System.Drawing.Point(386, 906)
		Me._ctlLine_262.Name = "_ctlLine_262"
		Me._ctlLine_262.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_262.TabIndex = 859
		Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_263, CType(263, Short))
		Me._ctlLine_263.Location = New System.Drawing.Point(386, 954)
		Me._ctlLine_263.Name = "_ctlLine_263"
		Me._ctlLine_263.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_263.TabIndex = 860
		Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_264, CType(264, Short))
		Me._ctlLine_264.Location = New System.Drawing.Point(766, 858)
		Me._ctlLine_264.Name = "_ctlLine_264"
		Me._ctlLine_264.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_264.TabIndex = 861
		Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_265, CType(265, Short))
		Me._ctlLine_265.Location = New System.Drawing.Point(766, 906)
		Me._ctlLine_265.Name = "_ctlLine_265"
		Me._ctlLine_265.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_265.TabIndex = 862
		Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_266, CType(266, Short))
		Me._ctlLine_266.Location = New System.Drawing.Point(766, 954)
		Me._ctlLine_266.Name = "_ctlLine_266"
		Me._ctlLine_266.Size = New System.Drawing.Size(1, 22)
		Me._ctlLine_266.TabIndex = 863
		Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_267, CType(267, Short))
		Me._ctlLine_267.Location = New System.Drawing.Point(383, 975)
		Me._ctlLine_267.Name = "_ctlLine_267"
		Me._ctlLine_267.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_267.TabIndex = 864
		Me._ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_268, CType(268, Short))
		Me._ctlLine_268.Location = New System.Drawing.Point(664, 888)
		Me._ctlLine_268.Name = "_ctlLine_268"
		Me._ctlLine_268.Size = New System.Drawing.Size(29, 1)
		Me._ctlLine_268.TabIndex = 865
		Me._ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_269, CType(269, Short))
		Me._ctlLine_269.Location = New System.Drawing.Point(386, 938)
		Me._ctlLine_269.Name = "_ctlLine_269"
		Me._ctlLine_269.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_269.TabIndex = 866
		Me._ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_270, CType(270, Short))
		Me._ctlLine_270.Location = New System.Drawing.Point(386, 938)
		Me._ctlLine_270.Name = "_ctlLine_270"
		Me._ctlLine_270.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_270.TabIndex = 867
		Me._ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_271, CType(271, Short))
		Me._ctlLine_271.Location = New System.Drawing.Point(71, 967)
		Me._ctlLine_271.Name = "_ctlLine_271"
		Me._ctlLine_271.Size = New System.Drawing.Size(1, 9)
		Me._ctlLine_271.TabIndex = 868
		Me._ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_272, CType(272, Short))
		Me._ctlLine_272.Location = New System.Drawing.Point(387, 975)
		Me._ctlLine_272.Name = "_ctlLine_272"
		Me._ctlLine_272.Size = New System.Drawing.Size(336, 1)
		Me._ctlLine_272.TabIndex = 869
		Me._ctlLabel_8.AutoSize = True
		Me._ctlLabel_8.BackColor = System.Drawing.Color.White
		Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_8, CType(8, Short))
		Me._ctlLabel_8.Location = New System.Drawing.Point(192, 15)
		Me._ctlLabel_8.Name = "_ctlLabel_8"
		Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_8.Size = New System.Drawing.Size(435, 25)
		Me._ctlLabel_8.TabIndex = 7
		Me._ctlLabel_8.Text = "CERTIFICATE OF LIABILITY INSURANCE"
		Me._ctlLabel_9.AutoSize = True
		Me._ctlLabel_9.BackColor = System.Drawing.Color.White
		Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_9, CType(9, Short))
		Me._ctlLabel_9.Location = New System.Drawing.Point(340, 15)
		Me._ctlLabel_9.Name = "_ctlLabel_9"
		Me._ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_9.Size = New System.Drawing.Size(0, 25)
		Me._ctlLabel_9.TabIndex = 8
		Me._ctlLabel_10.AutoSize = True
		Me._ctlLabel_10.BackColor = System.Drawing.Color.White
		Me._ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_10.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_10, CType(10, Short))
		Me._ctlLabel_10.Location = New System.Drawing.Point(377, 15)
		Me._ctlLabel_10.Name = "_ctlLabel_10"
		Me._ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_10.Size = New System.Drawing.Size(0, 25)
		Me._ctlLabel_10.TabIndex = 9
		Me._ctlLabel_11.AutoSize = True
		Me._ctlLabel_11.BackColor = System.Drawing.Color.White
		Me._ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_11.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_11, CType(11, Short))
		Me._ctlLabel_11.Location = New System.Drawing.Point(487, 15)
		Me._ctlLabel_11.Name = "_ctlLabel_11"
		Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_11.Size = New System.Drawing.Size(0, 25)
		Me._ctlLabel_11.TabIndex = 10
		Me._ctlLabel_12.AutoSize = True
		Me._ctlLabel_12.BackColor = System.Drawing.Color.White
		Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_12, CType(12, Short))
		Me._ctlLabel_12.Location = New System.Drawing.Point(702, 14)
		Me._ctlLabel_12.Name = "_ctlLabel_12"
		Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_12.Size = New System.Drawing.Size(25, 10)
		Me._ctlLabel_12.TabIndex = 11
		Me._ctlLabel_12.Text = "DATE"
		Me._ctlLabel_14.AutoSize = True
		Me._ctlLabel_14.BackColor = System.Drawing.Color.White
		Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
		Me._ctlLabel_14.Location = New System.Drawing.Point(7, 42)
		Me._ctlLabel_14.Name = "_ctlLabel_14"
		Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_14.Size = New System.Drawing.Size(51, 10)
		Me._ctlLabel_14.TabIndex = 13
		Me._ctlLabel_14.Text = "PRODUCER"
		Me._ctlLabel_15.AutoSize = True
		Me._ctlLabel_15.BackColor = System.Drawing.Color.White
		Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
		Me._ctlLabel_15.Location = New System.Drawing.Point(400, 40)
		Me._ctlLabel_15.Name = "_ctlLabel_15"
		Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_15.Size = New System.Drawing.Size(302, 14)
		Me._ctlLabel_15.TabIndex = 14
		Me._ctlLabel_15.Text = "THIS CERTIFICATE IS ISSUED AS A MATTER OF INFORMATION"
		Me._ctlLabel_16.AutoSize = True
		Me._ctlLabel_16.BackColor = System.Drawing.Color.White
		Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
		Me._ctlLabel_16.Location = New System.Drawing.Point(430, 40)
		Me._ctlLabel_16.Name = "_ctlLabel_16"
		Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_16.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_16.TabIndex = 15
		Me._ctlLabel_17.AutoSize = True
		Me._ctlLabel_17.BackColor = System.Drawing.Color.White
		Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_17, CType(17, Short))
		Me._ctlLabel_17.Location = New System.Drawing.Point(505, 40)
		Me._ctlLabel_17.Name = "_ctlLabel_17"
		Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_17.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_17.TabIndex = 16
		Me._ctlLabel_18.AutoSize = True
		Me._ctlLabel_18.BackColor = System.Drawing.Color.White
		Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_18, CType(18, Short))
		Me._ctlLabel_18.Location = New System.Drawing.Point(519, 40)
		Me._ctlLabel_18.Name = "_ctlLabel_18"
		Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_18.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_18.TabIndex = 17
		Me._ctlLabel_19.AutoSize = True
		Me._ctlLabel_19.BackColor = System.Drawing.Color.White
		Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_19, CType(19, Short))
		Me._ctlLabel_19.Location = New System.Drawing.Point(563, 40)
		Me._ctlLabel_19.Name = "_ctlLabel_19"
		Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_19.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_19.TabIndex = 18
		Me._ctlLabel_20.AutoSize = True
		Me._ctlLabel_20.BackColor = System.Drawing.Color.White
		Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_20, CType(20, Short))
		Me._ctlLabel_20.Location = New System.Drawing.Point(583, 40)
		Me._ctlLabel_20.Name = "_ctlLabel_20"
		Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_20.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_20.TabIndex = 19
		Me._ctlLabel_21.AutoSize = True
		Me._ctlLabel_21.BackColor = System.Drawing.Color.White
		Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_21, CType(21, Short))
		Me._ctlLabel_21.Location = New System.Drawing.Point(595, 40)
		Me._ctlLabel_21.Name = "_ctlLabel_21"
		Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_21.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_21.TabIndex = 20
		Me._ctlLabel_22.AutoSize = True
		Me._ctlLabel_22.BackColor = System.Drawing.Color.White
		Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_22, CType(22, Short))
		Me._ctlLabel_22.Location = New System.Drawing.Point(645, 40)
		Me._ctlLabel_22.Name = "_ctlLabel_22"
		Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_22.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_22.TabIndex = 21
		Me._ctlLabel_23.AutoSize = True
		Me._ctlLabel_23.BackColor = System.Drawing.Color.White
		Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_23, CType(23, Short))
		Me._ctlLabel_23.Location = New System.Drawing.Point(663, 40)
		Me._ctlLabel_23.Name = "_ctlLabel_23"
		Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_23.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_23.TabIndex = 22
		Me._ctlLabel_24.AutoSize = True
		Me._ctlLabel_24.BackColor = System.Drawing.Color.White
		Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_24, CType(24, Short))
		Me._ctlLabel_24.Location = New System.Drawing.Point(400, 51)
		Me._ctlLabel_24.Name = "_ctlLabel_24"
		Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_24.Size = New System.Drawing.Size(286, 14)
		Me._ctlLabel_24.TabIndex = 23
		Me._ctlLabel_24.Text = "ONLY AND CONFERS NO RIGHTS UPON THE CERTIFICATE"
		Me._ctlLabel_25.AutoSize = True
		Me._ctlLabel_25.BackColor = System.Drawing.Color.White
		Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_25, CType(25, Short))
		Me._ctlLabel_25.Location = New System.Drawing.Point(434, 51)
		Me._ctlLabel_25.Name = "_ctlLabel_25"
		Me._ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_25.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_25.TabIndex = 24
		Me._ctlLabel_26.AutoSize = True
		Me._ctlLabel_26.BackColor = System.Drawing.Color.White
		Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_26, CType(26, Short))
		Me._ctlLabel_26.Location = New System.Drawing.Point(462, 51)
		Me._ctlLabel_26.Name = "_ctlLabel_26"
		Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_26.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_26.TabIndex = 25
		Me._ctlLabel_27.AutoSize = True
		Me._ctlLabel_27.BackColor = System.Drawing.Color.White
		Me._ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_27, CType(27, Short))
		Me._ctlLabel_27.Location = New System.Drawing.Point(518, 51)
		Me._ctlLabel_27.Name = "_ctlLabel_27"
		Me._ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_27.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_27.TabIndex = 26
		Me._ctlLabel_28.AutoSize = True
		Me._ctlLabel_28.BackColor = System.Drawing.Color.White
		Me._ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_28, CType(28, Short))
		Me._ctlLabel_28.Location = New System.Drawing.Point(538, 51)
		Me._ctlLabel_28.Name = "_ctlLabel_28"
		Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_28.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_28.TabIndex = 27
		Me._ctlLabel_29.AutoSize = True
		Me._ctlLabel_29.BackColor = System.Drawing.Color.White
		Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_29, CType(29, Short))
		Me._ctlLabel_29.Location = New System.Drawing.Point(583, 51)
		Me._ctlLabel_29.Name = "_ctlLabel_29"
		Me._ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_29.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_29.TabIndex = 28
		Me._ctlLabel_30.AutoSize = True
		Me._ctlLabel_30.BackColor = System.Drawing.Color.White
		Me._ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_30, CType(30, Short))
		Me._ctlLabel_30.Location = New System.Drawing.Point(618, 51)
		Me._ctlLabel_30.Name = "_ctlLabel_30"
		Me._ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_30.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_30.TabIndex = 29
		Me._ctlLabel_31.AutoSize = True
		Me._ctlLabel_31.BackColor = System.Drawing.Color.White
		Me._ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_31, CType(31, Short))
		Me._ctlLabel_31.Location = New System.Drawing.Point(643, 51)
		Me._ctlLabel_31.Name = "_ctlLabel_31"
		Me._ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_31.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_31.TabIndex = 30
		Me._ctlLabel_32.AutoSize = True
		Me._ctlLabel_32.BackColor = System.Drawing.Color.White
		Me._ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_32, CType(32, Short))
		Me._ctlLabel_32.Location = New System.Drawing.Point(400, 62)
		Me._ctlLabel_32.Name = "_ctlLabel_32"
		Me._ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_32.Size = New System.Drawing.Size(303, 14)
		Me._ctlLabel_32.TabIndex = 31
		Me._ctlLabel_32.Text = "HOLDER . THIS CERTIFICATE DOES NOT AMEND , EXTEND OR"
		Me._ctlLabel_33.AutoSize = True
		Me._ctlLabel_33.BackColor = System.Drawing.Color.White
		Me._ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_33, CType(33, Short))
		Me._ctlLabel_33.Location = New System.Drawing.Point(445, 62)
		Me._ctlLabel_33.Name = "_ctlLabel_33"
		Me._ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_33.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_33.TabIndex = 32
		Me._ctlLabel_34.AutoSize = True
		Me._ctlLabel_34.BackColor = System.Drawing.Color.White
		Me._ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_34, CType(34, Short))
		Me._ctlLabel_34.Location = New System.Drawing.Point(452, 62)
		Me._ctlLabel_34.Name = "_ctlLabel_34"
		Me._ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_34.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_34.TabIndex = 33
		Me._ctlLabel_35.AutoSize = True
		Me._ctlLabel_35.BackColor = System.Drawing.Color.White
		Me._ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_35, CType(35, Short))
		Me._ctlLabel_35.Location = New System.Drawing.Point(482, 62)
		Me._ctlLabel_35.Name = "_ctlLabel_35"
		Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_35.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_35.TabIndex = 34
		Me._ctlLabel_36.AutoSize = True
		Me._ctlLabel_36.BackColor = System.Drawing.Color.White
		Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_36, CType(36, Short))
		Me._ctlLabel_36.Location = New System.Drawing.Point(557, 62)
		Me._ctlLabel_36.Name = "_ctlLabel_36"
		Me._ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_36.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_36.TabIndex = 35
		Me._ctlLabel_37.AutoSize = True
		Me._ctlLabel_37.BackColor = System.Drawing.Color.White
		Me._ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_37, CType(37, Short))
		Me._ctlLabel_37.Location = New System.Drawing.Point(590, 62)
		Me._ctlLabel_37.Name = "_ctlLabel_37"
		Me._ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_37.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_37.TabIndex = 36
		Me._ctlLabel_38.AutoSize = True
		Me._ctlLabel_38.BackColor = System.Drawing.Color.White
		Me._ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_38, CType(38, Short))
		Me._ctlLabel_38.Location = New System.Drawing.Point(618, 62)
		Me._ctlLabel_38.Name = "_ctlLabel_38"
		Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_38.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_38.TabIndex = 37
		Me._ctlLabel_39.AutoSize = True
		Me._ctlLabel_39.BackColor = System.Drawing.Color.White
		Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_39, CType(39, Short))
		Me._ctlLabel_39.Location = New System.Drawing.Point(659, 62)
		Me._ctlLabel_39.Name = "_ctlLabel_39"
		Me._ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_39.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_39.TabIndex = 38
		Me._ctlLabel_40.AutoSize = True
		Me._ctlLabel_40.BackColor = System.Drawing.Color.White
		Me._ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_40, CType(40, Short))
		Me._ctlLabel_40.Location = New System.Drawing.Point(666, 62)
		Me._ctlLabel_40.Name = "_ctlLabel_40"
		Me._ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_40.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_40.TabIndex = 39
		Me._ctlLabel_41.AutoSize = True
		Me._ctlLabel_41.BackColor = System.Drawing.Color.White
		Me._ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_41, CType(41, Short))
		Me._ctlLabel_41.Location = New System.Drawing.Point(714, 62)
		Me._ctlLabel_41.Name = "_ctlLabel_41"
		Me._ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_41.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_41.TabIndex = 40
		Me._ctlLabel_42.AutoSize = True
		Me._ctlLabel_42.BackColor = System.Drawing.Color.White
		Me._ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_42, CType(42, Short))
		Me._ctlLabel_42.Location = New System.Drawing.Point(400, 73)
		Me._ctlLabel_42.Name = "_ctlLabel_42"
		Me._ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_42.Size = New System.Drawing.Size(312, 14)
		Me._ctlLabel_42.TabIndex = 41
		Me._ctlLabel_42.Text = "ALTER THE COVERAGE AFFORDED BY THE POLICIES BELOW ."
		Me._ctlLabel_43.AutoSize = True
		Me._ctlLabel_43.BackColor = System.Drawing.Color.White
		Me._ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_43, CType(43, Short))
		Me._ctlLabel_43.Location = New System.Drawing.Point(439, 73)
		Me._ctlLabel_43.Name = "_ctlLabel_43"
		Me._ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_43.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_43.TabIndex = 42
		Me._ctlLabel_44.AutoSize = True
		Me._ctlLabel_44.BackColor = System.Drawing.Color.White
		Me._ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_44, CType(44, Short))
		Me._ctlLabel_44.Location = New System.Drawing.Point(465, 73)
		Me._ctlLabel_44.Name = "_ctlLabel_44"
		Me._ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_44.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_44.TabIndex = 43
		Me._ctlLabel_45.AutoSize = True
		Me._ctlLabel_45.BackColor = System.Drawing.Color.White
	End Sub
#End Region 
End Class
