Partial Friend Class frmGLClaim
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		'_ctlLine_196
		_ctlLine_196.Name = "_ctlLine_196"
		_ctlLine_196.Size = New System.Drawing.Size(273, 1)
		_ctlLine_196.TabIndex = 760
		'_ctlLine_197
		_ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_197, CType(197, Short))
		_ctlLine_197.Location = New System.Drawing.Point(4, 606)
		_ctlLine_197.Name = "_ctlLine_197"
		_ctlLine_197.Size = New System.Drawing.Size(1, 48)
		_ctlLine_197.TabIndex = 761
		'_ctlLine_198
		_ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_198, CType(198, Short))
		_ctlLine_198.Location = New System.Drawing.Point(4, 606)
		_ctlLine_198.Name = "_ctlLine_198"
		_ctlLine_198.Size = New System.Drawing.Size(490, 1)
		_ctlLine_198.TabIndex = 762
		'_ctlLine_199
		_ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_199, CType(199, Short))
		_ctlLine_199.Location = New System.Drawing.Point(494, 638)
		_ctlLine_199.Name = "_ctlLine_199"
		_ctlLine_199.Size = New System.Drawing.Size(273, 1)
		_ctlLine_199.TabIndex = 763
		'_ctlLine_200
		_ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_200, CType(200, Short))
		_ctlLine_200.Location = New System.Drawing.Point(494, 638)
		_ctlLine_200.Name = "_ctlLine_200"
		_ctlLine_200.Size = New System.Drawing.Size(1, 16)
		_ctlLine_200.TabIndex = 764
		'_ctlLine_201
		_ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_201, CType(201, Short))
		_ctlLine_201.Location = New System.Drawing.Point(4, 654)
		_ctlLine_201.Name = "_ctlLine_201"
		_ctlLine_201.Size = New System.Drawing.Size(490, 1)
		_ctlLine_201.TabIndex = 765
		'_ctlLine_202
		_ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_202, CType(202, Short))
		_ctlLine_202.Location = New System.Drawing.Point(494, 654)
		_ctlLine_202.Name = "_ctlLine_202"
		_ctlLine_202.Size = New System.Drawing.Size(273, 1)
		_ctlLine_202.TabIndex = 766
		'_ctlLine_203
		_ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_203, CType(203, Short))
		_ctlLine_203.Location = New System.Drawing.Point(4, 670)
		_ctlLine_203.Name = "_ctlLine_203"
		_ctlLine_203.Size = New System.Drawing.Size(763, 1)
		_ctlLine_203.TabIndex = 767
		'_ctlLine_204
		_ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_204, CType(204, Short))
		_ctlLine_204.Location = New System.Drawing.Point(4, 702)
		_ctlLine_204.Name = "_ctlLine_204"
		_ctlLine_204.Size = New System.Drawing.Size(763, 1)
		_ctlLine_204.TabIndex = 768
		'_ctlLine_205
		_ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_205, CType(205, Short))
		_ctlLine_205.Location = New System.Drawing.Point(4, 718)
		_ctlLine_205.Name = "_ctlLine_205"
		_ctlLine_205.Size = New System.Drawing.Size(763, 1)
		_ctlLine_205.TabIndex = 769
		'_ctlLine_206
		_ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_206, CType(206, Short))
		_ctlLine_206.Location = New System.Drawing.Point(4, 718)
		_ctlLine_206.Name = "_ctlLine_206"
		_ctlLine_206.Size = New System.Drawing.Size(1, 48)
		_ctlLine_206.TabIndex = 770
		'_ctlLine_207
		_ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_207, CType(207, Short))
		_ctlLine_207.Location = New System.Drawing.Point(4, 766)
		_ctlLine_207.Name = "_ctlLine_207"
		_ctlLine_207.Size = New System.Drawing.Size(1, 48)
		_ctlLine_207.TabIndex = 771
		'_ctlLine_208
		_ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_208, CType(208, Short))
		_ctlLine_208.Location = New System.Drawing.Point(4, 814)
		_ctlLine_208.Name = "_ctlLine_208"
		_ctlLine_208.Size = New System.Drawing.Size(1, 32)
		_ctlLine_208.TabIndex = 772
		'_ctlLine_209
		_ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_209, CType(209, Short))
		_ctlLine_209.Location = New System.Drawing.Point(767, 718)
		_ctlLine_209.Name = "_ctlLine_209"
		_ctlLine_209.Size = New System.Drawing.Size(1, 48)
		_ctlLine_209.TabIndex = 773
		'_ctlLine_210
		_ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_210, CType(210, Short))
		_ctlLine_210.Location = New System.Drawing.Point(767, 766)
		_ctlLine_210.Name = "_ctlLine_210"
		_ctlLine_210.Size = New System.Drawing.Size(1, 48)
		_ctlLine_210.TabIndex = 774
		'_ctlLine_211
		_ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_211, CType(211, Short))
		_ctlLine_211.Location = New System.Drawing.Point(767, 814)
		_ctlLine_211.Name = "_ctlLine_211"
		_ctlLine_211.Size = New System.Drawing.Size(1, 32)
		_ctlLine_211.TabIndex = 775
		'_ctlLine_212
		_ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_212, CType(212, Short))
		_ctlLine_212.Location = New System.Drawing.Point(4, 846)
		_ctlLine_212.Name = "_ctlLine_212"
		_ctlLine_212.Size = New System.Drawing.Size(763, 1)
		_ctlLine_212.TabIndex = 776
		'_ctlLine_213
		_ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_213, CType(213, Short))
		_ctlLine_213.Location = New System.Drawing.Point(4, 718)
		_ctlLine_213.Name = "_ctlLine_213"
		_ctlLine_213.Size = New System.Drawing.Size(1, 32)
		_ctlLine_213.TabIndex = 777
		'_ctlLine_214
		_ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_214, CType(214, Short))
		_ctlLine_214.Location = New System.Drawing.Point(604, 718)
		_ctlLine_214.Name = "_ctlLine_214"
		_ctlLine_214.Size = New System.Drawing.Size(1, 32)
		_ctlLine_214.TabIndex = 778
		'_ctlLine_215
		_ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_215, CType(215, Short))
		_ctlLine_215.Location = New System.Drawing.Point(4, 750)
		_ctlLine_215.Name = "_ctlLine_215"
		_ctlLine_215.Size = New System.Drawing.Size(600, 1)
		_ctlLine_215.TabIndex = 779
		'_ctlLine_216
		_ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_216, CType(216, Short))
		_ctlLine_216.Location = New System.Drawing.Point(4, 750)
		_ctlLine_216.Name = "_ctlLine_216"
		_ctlLine_216.Size = New System.Drawing.Size(1, 33)
		_ctlLine_216.TabIndex = 780
		'_ctlLine_217
		_ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_217, CType(217, Short))
		_ctlLine_217.Location = New System.Drawing.Point(42, 750)
		_ctlLine_217.Name = "_ctlLine_217"
		_ctlLine_217.Size = New System.Drawing.Size(1, 33)
		_ctlLine_217.TabIndex = 781
		'_ctlLine_218
		_ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_218, CType(218, Short))
		_ctlLine_218.Location = New System.Drawing.Point(71, 750)
		_ctlLine_218.Name = "_ctlLine_218"
		_ctlLine_218.Size = New System.Drawing.Size(1, 33)
		_ctlLine_218.TabIndex = 782
		'_ctlLine_219
		_ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_219, CType(219, Short))
		_ctlLine_219.Location = New System.Drawing.Point(254, 750)
		_ctlLine_219.Name = "_ctlLine_219"
		_ctlLine_219.Size = New System.Drawing.Size(1, 33)
		_ctlLine_219.TabIndex = 783
		'_ctlLine_220
		_ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_220, CType(220, Short))
		_ctlLine_220.Location = New System.Drawing.Point(604, 750)
		_ctlLine_220.Name = "_ctlLine_220"
		_ctlLine_220.Size = New System.Drawing.Size(163, 1)
		_ctlLine_220.TabIndex = 784
		'_ctlLine_221
		_ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_221, CType(221, Short))
		_ctlLine_221.Location = New System.Drawing.Point(604, 750)
		_ctlLine_221.Name = "_ctlLine_221"
		_ctlLine_221.Size = New System.Drawing.Size(1, 33)
		_ctlLine_221.TabIndex = 785
		'_ctlLine_222
		_ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_222, CType(222, Short))
		_ctlLine_222.Location = New System.Drawing.Point(4, 782)
		_ctlLine_222.Name = "_ctlLine_222"
		_ctlLine_222.Size = New System.Drawing.Size(1, 32)
		_ctlLine_222.TabIndex = 786
		'_ctlLine_223
		_ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_223, CType(223, Short))
		_ctlLine_223.Location = New System.Drawing.Point(4, 782)
		_ctlLine_223.Name = "_ctlLine_223"
		_ctlLine_223.Size = New System.Drawing.Size(39, 1)
		_ctlLine_223.TabIndex = 787
		'_ctlLine_224
		_ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_224, CType(224, Short))
		_ctlLine_224.Location = New System.Drawing.Point(42, 782)
		_ctlLine_224.Name = "_ctlLine_224"
		_ctlLine_224.Size = New System.Drawing.Size(29, 1)
		_ctlLine_224.TabIndex = 788
		'_ctlLine_225
		_ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_225, CType(225, Short))
		_ctlLine_225.Location = New System.Drawing.Point(71, 782)
		_ctlLine_225.Name = "_ctlLine_225"
		_ctlLine_225.Size = New System.Drawing.Size(183, 1)
		_ctlLine_225.TabIndex = 789
		'_ctlLine_226
		_ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_226, CType(226, Short))
		_ctlLine_226.Location = New System.Drawing.Point(254, 782)
		_ctlLine_226.Name = "_ctlLine_226"
		_ctlLine_226.Size = New System.Drawing.Size(351, 1)
		_ctlLine_226.TabIndex = 790
		'_ctlLine_227
		_ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_227, CType(227, Short))
		_ctlLine_227.Location = New System.Drawing.Point(340, 782)
		_ctlLine_227.Name = "_ctlLine_227"
		_ctlLine_227.Size = New System.Drawing.Size(1, 32)
		_ctlLine_227.TabIndex = 791
		'_ctlLine_228
		_ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_228, CType(228, Short))
		_ctlLine_228.Location = New System.Drawing.Point(484, 782)
		_ctlLine_228.Name = "_ctlLine_228"
		_ctlLine_228.Size = New System.Drawing.Size(1, 32)
		_ctlLine_228.TabIndex = 792
		'_ctlLine_229
		_ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_229, CType(229, Short))
		_ctlLine_229.Location = New System.Drawing.Point(604, 782)
		_ctlLine_229.Name = "_ctlLine_229"
		_ctlLine_229.Size = New System.Drawing.Size(163, 1)
		_ctlLine_229.TabIndex = 793
		'_ctlLine_230
		_ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_230, CType(230, Short))
		_ctlLine_230.Location = New System.Drawing.Point(4, 798)
		_ctlLine_230.Name = "_ctlLine_230"
		_ctlLine_230.Size = New System.Drawing.Size(24, 1)
		_ctlLine_230.TabIndex = 794
		'_ctlLine_231
		_ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_231, CType(231, Short))
		_ctlLine_231.Location = New System.Drawing.Point(28, 798)
		_ctlLine_231.Name = "_ctlLine_231"
		_ctlLine_231.Size = New System.Drawing.Size(1, 16)
		_ctlLine_231.TabIndex = 795
		'_ctlLine_232
		_ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_232, CType(232, Short))
		_ctlLine_232.Location = New System.Drawing.Point(4, 814)
		_ctlLine_232.Name = "_ctlLine_232"
		_ctlLine_232.Size = New System.Drawing.Size(1, 32)
		_ctlLine_232.TabIndex = 796
		'_ctlLine_233
		_ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_233, CType(233, Short))
		_ctlLine_233.Location = New System.Drawing.Point(4, 814)
		_ctlLine_233.Name = "_ctlLine_233"
		_ctlLine_233.Size = New System.Drawing.Size(336, 1)
		_ctlLine_233.TabIndex = 797
		'_ctlLine_234
		_ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_234, CType(234, Short))
		_ctlLine_234.Location = New System.Drawing.Point(254, 814)
		_ctlLine_234.Name = "_ctlLine_234"
		_ctlLine_234.Size = New System.Drawing.Size(1, 32)
		_ctlLine_234.TabIndex = 798
		'_ctlLine_235
		_ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_235, CType(235, Short))
		_ctlLine_235.Location = New System.Drawing.Point(340, 814)
		_ctlLine_235.Name = "_ctlLine_235"
		_ctlLine_235.Size = New System.Drawing.Size(1, 32)
		_ctlLine_235.TabIndex = 799
		'_ctlLine_236
		_ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_236, CType(236, Short))
		_ctlLine_236.Location = New System.Drawing.Point(340, 814)
		_ctlLine_236.Name = "_ctlLine_236"
		_ctlLine_236.Size = New System.Drawing.Size(144, 1)
		_ctlLine_236.TabIndex = 800
		'_ctlLine_237
		_ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_237, CType(237, Short))
		_ctlLine_237.Location = New System.Drawing.Point(484, 814)
		_ctlLine_237.Name = "_ctlLine_237"
		_ctlLine_237.Size = New System.Drawing.Size(283, 1)
		_ctlLine_237.TabIndex = 801
		'_ctlLine_238
		_ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_238, CType(238, Short))
		_ctlLine_238.Location = New System.Drawing.Point(633, 814)
		_ctlLine_238.Name = "_ctlLine_238"
		_ctlLine_238.Size = New System.Drawing.Size(1, 32)
		_ctlLine_238.TabIndex = 802
		'_ctlLine_239
		_ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_239, CType(239, Short))
		_ctlLine_239.Location = New System.Drawing.Point(4, 846)
		_ctlLine_239.Name = "_ctlLine_239"
		_ctlLine_239.Size = New System.Drawing.Size(250, 1)
		_ctlLine_239.TabIndex = 803
		'_ctlLine_240
		_ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_240, CType(240, Short))
		_ctlLine_240.Location = New System.Drawing.Point(254, 846)
		_ctlLine_240.Name = "_ctlLine_240"
		_ctlLine_240.Size = New System.Drawing.Size(87, 1)
		_ctlLine_240.TabIndex = 804
		'_ctlLine_241
		_ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_241, CType(241, Short))
		_ctlLine_241.Location = New System.Drawing.Point(340, 846)
		_ctlLine_241.Name = "_ctlLine_241"
		_ctlLine_241.Size = New System.Drawing.Size(293, 1)
		_ctlLine_241.TabIndex = 805
		'_ctlLine_242
		_ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_242, CType(242, Short))
		_ctlLine_242.Location = New System.Drawing.Point(633, 846)
		_ctlLine_242.Name = "_ctlLine_242"
		_ctlLine_242.Size = New System.Drawing.Size(134, 1)
		_ctlLine_242.TabIndex = 806
		'_ctlLine_243
		_ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_243, CType(243, Short))
		_ctlLine_243.Location = New System.Drawing.Point(4, 862)
		_ctlLine_243.Name = "_ctlLine_243"
		_ctlLine_243.Size = New System.Drawing.Size(763, 1)
		_ctlLine_243.TabIndex = 807
		'_ctlLine_244
		_ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_244, CType(244, Short))
		_ctlLine_244.Location = New System.Drawing.Point(4, 862)
		_ctlLine_244.Name = "_ctlLine_244"
		_ctlLine_244.Size = New System.Drawing.Size(1, 48)
		_ctlLine_244.TabIndex = 808
		'_ctlLine_245
		_ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_245, CType(245, Short))
		_ctlLine_245.Location = New System.Drawing.Point(4, 910)
		_ctlLine_245.Name = "_ctlLine_245"
		_ctlLine_245.Size = New System.Drawing.Size(1, 48)
		_ctlLine_245.TabIndex = 809
		'_ctlLine_246
		_ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_246, CType(246, Short))
		_ctlLine_246.Location = New System.Drawing.Point(4, 958)
		_ctlLine_246.Name = "_ctlLine_246"
		_ctlLine_246.Size = New System.Drawing.Size(1, 32)
		_ctlLine_246.TabIndex = 810
		'_ctlLine_247
		_ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_247, CType(247, Short))
		_ctlLine_247.Location = New System.Drawing.Point(767, 862)
		_ctlLine_247.Name = "_ctlLine_247"
		_ctlLine_247.Size = New System.Drawing.Size(1, 48)
		_ctlLine_247.TabIndex = 811
		'_ctlLine_248
		_ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_248, CType(248, Short))
		_ctlLine_248.Location = New System.Drawing.Point(767, 910)
		_ctlLine_248.Name = "_ctlLine_248"
		_ctlLine_248.Size = New System.Drawing.Size(1, 48)
		_ctlLine_248.TabIndex = 812
		'_ctlLine_249
		_ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_249, CType(249, Short))
		_ctlLine_249.Location = New System.Drawing.Point(767, 958)
		_ctlLine_249.Name = "_ctlLine_249"
		_ctlLine_249.Size = New System.Drawing.Size(1, 32)
		_ctlLine_249.TabIndex = 813
		'_ctlLine_250
		_ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_250, CType(250, Short))
		_ctlLine_250.Location = New System.Drawing.Point(4, 990)
		_ctlLine_250.Name = "_ctlLine_250"
		_ctlLine_250.Size = New System.Drawing.Size(763, 1)
		_ctlLine_250.TabIndex = 814
		'_ctlLine_251
		_ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_251, CType(251, Short))
		_ctlLine_251.Location = New System.Drawing.Point(460, 862)
		_ctlLine_251.Name = "_ctlLine_251"
		_ctlLine_251.Size = New System.Drawing.Size(1, 17)
		_ctlLine_251.TabIndex = 815
		'_ctlLine_252
		_ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_252, CType(252, Short))
		_ctlLine_252.Location = New System.Drawing.Point(633, 862)
		_ctlLine_252.Name = "_ctlLine_252"
		_ctlLine_252.Size = New System.Drawing.Size(1, 17)
		_ctlLine_252.TabIndex = 816
		'_ctlLine_253
		_ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_253, CType(253, Short))
		_ctlLine_253.Location = New System.Drawing.Point(4, 878)
		_ctlLine_253.Name = "_ctlLine_253"
		_ctlLine_253.Size = New System.Drawing.Size(763, 1)
		_ctlLine_253.TabIndex = 817
		'_ctlLine_254
		_ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_254, CType(254, Short))
		_ctlLine_254.Location = New System.Drawing.Point(460, 878)
		_ctlLine_254.Name = "_ctlLine_254"
		_ctlLine_254.Size = New System.Drawing.Size(1, 16)
		_ctlLine_254.TabIndex = 818
		'_ctlLine_255
		_ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_255, CType(255, Short))
		_ctlLine_255.Location = New System.Drawing.Point(633, 878)
		_ctlLine_255.Name = "_ctlLine_255"
		_ctlLine_255.Size = New System.Drawing.Size(1, 16)
		_ctlLine_255.TabIndex = 819
		'_ctlLine_256
		_ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_256, CType(256, Short))
		_ctlLine_256.Location = New System.Drawing.Point(4, 894)
		_ctlLine_256.Name = "_ctlLine_256"
		_ctlLine_256.Size = New System.Drawing.Size(763, 1)
		_ctlLine_256.TabIndex = 820
		'_ctlLine_257
		_ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_257, CType(257, Short))
		_ctlLine_257.Location = New System.Drawing.Point(460, 894)
		_ctlLine_257.Name = "_ctlLine_257"
		_ctlLine_257.Size = New System.Drawing.Size(1, 16)
		_ctlLine_257.TabIndex = 821
		'_ctlLine_258
		_ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_258, CType(258, Short))
		_ctlLine_258.Location = New System.Drawing.Point(633, 894)
		_ctlLine_258.Name = "_ctlLine_258"
		_ctlLine_258.Size = New System.Drawing.Size(1, 16)
		_ctlLine_258.TabIndex = 822
		'_ctlLine_259
		_ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_259, CType(259, Short))
		_ctlLine_259.Location = New System.Drawing.Point(4, 910)
		_ctlLine_259.Name = "_ctlLine_259"
		_ctlLine_259.Size = New System.Drawing.Size(763, 1)
		_ctlLine_259.TabIndex = 823
		'_ctlLine_260
		_ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_260, CType(260, Short))
		_ctlLine_260.Location = New System.Drawing.Point(4, 958)
		_ctlLine_260.Name = "_ctlLine_260"
		_ctlLine_260.Size = New System.Drawing.Size(763, 1)
		_ctlLine_260.TabIndex = 824
		'_ctlLine_261
		_ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_261, CType(261, Short))
		_ctlLine_261.Location = New System.Drawing.Point(148, 958)
		_ctlLine_261.Name = "_ctlLine_261"
		_ctlLine_261.Size = New System.Drawing.Size(1, 32)
		_ctlLine_261.TabIndex = 825
		'_ctlLine_262
		_ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_262, CType(262, Short))
		_ctlLine_262.Location = New System.Drawing.Point(292, 958)
		_ctlLine_262.Name = "_ctlLine_262"
		_ctlLine_262.Size = New System.Drawing.Size(1, 32)
		_ctlLine_262.TabIndex = 826
		'_ctlLine_263
		_ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_263, CType(263, Short))
		_ctlLine_263.Location = New System.Drawing.Point(532, 958)
		_ctlLine_263.Name = "_ctlLine_263"
		_ctlLine_263.Size = New System.Drawing.Size(1, 32)
		_ctlLine_263.TabIndex = 827
		'_ctlLine_264
		_ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_264, CType(264, Short))
		_ctlLine_264.Location = New System.Drawing.Point(4, 990)
		_ctlLine_264.Name = "_ctlLine_264"
		_ctlLine_264.Size = New System.Drawing.Size(763, 1)
		_ctlLine_264.TabIndex = 828
		'_ctlLabel_13
		_ctlLabel_13.AutoSize = True
		_ctlLabel_13.BackColor = System.Drawing.Color.White
		_ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_13.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
		_ctlLabel_13.Location = New System.Drawing.Point(20, 12)
		_ctlLabel_13.Name = "_ctlLabel_13"
		_ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_13.Size = New System.Drawing.Size(86, 24)
		_ctlLabel_13.TabIndex = 12
		_ctlLabel_13.Text = "ACORD"
		_ctlLabel_13.Visible = False
		'_ctlLabel_14
		_ctlLabel_14.AutoSize = True
		_ctlLabel_14.BackColor = System.Drawing.Color.White
		_ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_14.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
		_ctlLabel_14.Location = New System.Drawing.Point(119, 17)
		_ctlLabel_14.Name = "_ctlLabel_14"
		_ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_14.Size = New System.Drawing.Size(484, 21)
		_ctlLabel_14.TabIndex = 13
		_ctlLabel_14.Text = "GENERAL LIABILITY NOTICE OF OCCURRENCE / CLAIM"
		'_ctlLabel_15
		_ctlLabel_15.AutoSize = True
		_ctlLabel_15.BackColor = System.Drawing.Color.White
		_ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_15.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
		_ctlLabel_15.Location = New System.Drawing.Point(210, 17)
		_ctlLabel_15.Name = "_ctlLabel_15"
		_ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_15.Size = New System.Drawing.Size(0, 21)
		_ctlLabel_15.TabIndex = 14
		'_ctlLabel_16
		_ctlLabel_16.AutoSize = True
		_ctlLabel_16.BackColor = System.Drawing.Color.White
		_ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_16.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
		_ctlLabel_16.Location = New System.Drawing.Point(298, 17)
		_ctlLabel_16.Name = "_ctlLabel_16"
		_ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_16.Size = New System.Drawing.Size(0, 21)
		_ctlLabel_16.TabIndex = 15
		'_ctlLabel_17
		_ctlLabel_17.AutoSize = True
		_ctlLabel_17.BackColor = System.Drawing.Color.White
		_ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_17.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_17, CType(17, Short))
		_ctlLabel_17.Location = New System.Drawing.Point(371, 17)
		_ctlLabel_17.Name = "_ctlLabel_17"
		_ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_17.Size = New System.Drawing.Size(0, 21)
		_ctlLabel_17.TabIndex = 16
		'_ctlLabel_18
		_ctlLabel_18.AutoSize = True
		_ctlLabel_18.BackColor = System.Drawing.Color.White
		_ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_18.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_18, CType(18, Short))
		_ctlLabel_18.Location = New System.Drawing.Point(401, 17)
		_ctlLabel_18.Name = "_ctlLabel_18"
		_ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_18.Size = New System.Drawing.Size(0, 21)
		_ctlLabel_18.TabIndex = 17
		'_ctlLabel_19
		_ctlLabel_19.AutoSize = True
		_ctlLabel_19.BackColor = System.Drawing.Color.White
		_ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_19.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_19, CType(19, Short))
		_ctlLabel_19.Location = New System.Drawing.Point(525, 17)
		_ctlLabel_19.Name = "_ctlLabel_19"
		_ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_19.Size = New System.Drawing.Size(0, 21)
		_ctlLabel_19.TabIndex = 18
		'_ctlLabel_20
		_ctlLabel_20.AutoSize = True
		_ctlLabel_20.BackColor = System.Drawing.Color.White
		_ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_20.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_20, CType(20, Short))
		_ctlLabel_20.Location = New System.Drawing.Point(536, 17)
		_ctlLabel_20.Name = "_ctlLabel_20"
		_ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_20.Size = New System.Drawing.Size(0, 21)
		_ctlLabel_20.TabIndex = 19
		'_ctlLabel_21
		_ctlLabel_21.AutoSize = True
		_ctlLabel_21.BackColor = System.Drawing.Color.White
		_ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_21, CType(21, Short))
		_ctlLabel_21.Location = New System.Drawing.Point(704, 19)
		_ctlLabel_21.Name = "_ctlLabel_21"
		_ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_21.Size = New System.Drawing.Size(26, 10)
		_ctlLabel_21.TabIndex = 20
		_ctlLabel_21.Text = "DATE"
		'_ctlLabel_22
		_ctlLabel_22.AutoSize = True
		_ctlLabel_22.BackColor = System.Drawing.Color.White
		_ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_22.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_22, CType(22, Short))
		_ctlLabel_22.Location = New System.Drawing.Point(95, 33)
		_ctlLabel_22.Name = "_ctlLabel_22"
		_ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_22.Size = New System.Drawing.Size(12, 6)
		_ctlLabel_22.TabIndex = 21
		_ctlLabel_22.Text = "TM"
		_ctlLabel_22.Visible = False
		'_ctlLabel_23
		_ctlLabel_23.AutoSize = True
		_ctlLabel_23.BackColor = System.Drawing.Color.White
		_ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_23, CType(23, Short))
		_ctlLabel_23.Location = New System.Drawing.Point(9, 47)
		_ctlLabel_23.Name = "_ctlLabel_23"
		_ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_23.Size = New System.Drawing.Size(51, 10)
		_ctlLabel_23.TabIndex = 22
		_ctlLabel_23.Text = "PRODUCER"
		'_ctlLabel_24
		_ctlLabel_24.AutoSize = True
		_ctlLabel_24.BackColor = System.Drawing.Color.White
		_ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_24, CType(24, Short))
		_ctlLabel_24.Location = New System.Drawing.Point(71, 45)
		_ctlLabel_24.Name = "_ctlLabel_24"
		_ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_24.Size = New System.Drawing.Size(33, 10)
		_ctlLabel_24.TabIndex = 23
		_ctlLabel_24.Text = "PHONE"
		'_ctlLabel_25
		_ctlLabel_25.AutoSize = True
		_ctlLabel_25.BackColor = System.Drawing.Color.White
		_ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_25, CType(25, Short))
		_ctlLabel_25.Location = New System.Drawing.Point(330, 45)
		_ctlLabel_25.Name = "_ctlLabel_25"
		_ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_25.Size = New System.Drawing.Size(48, 10)
		_ctlLabel_25.TabIndex = 24
		_ctlLabel_25.Text = "NOTICE OF"
		'_ctlLabel_26
		_ctlLabel_26.AutoSize = True
		_ctlLabel_26.BackColor = System.Drawing.Color.White
		_ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_26, CType(26, Short))
		_ctlLabel_26.Location = New System.Drawing.Point(362, 45)
		_ctlLabel_26.Name = "_ctlLabel_26"
		_ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_26.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_26.TabIndex = 25
		'_ctlLabel_27
		_ctlLabel_27.AutoSize = True
		_ctlLabel_27.BackColor = System.Drawing.Color.White
		_ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_27, CType(27, Short))
		_ctlLabel_27.Location = New System.Drawing.Point(428, 47)
		_ctlLabel_27.Name = "_ctlLabel_27"
		_ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_27.Size = New System.Drawing.Size(139, 10)
		_ctlLabel_27.TabIndex = 26
		_ctlLabel_27.Text = "DATE OF OCCURRENCE AND TIME"
		'_ctlLabel_28
		_ctlLabel_28.AutoSize = True
		_ctlLabel_28.BackColor = System.Drawing.Color.White
		_ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_28, CType(28, Short))
		_ctlLabel_28.Location = New System.Drawing.Point(452, 47)
		_ctlLabel_28.Name = "_ctlLabel_28"
		_ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_28.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_28.TabIndex = 27
		'_ctlLabel_29
		_ctlLabel_29.AutoSize = True
		_ctlLabel_29.BackColor = System.Drawing.Color.White
		_ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_29, CType(29, Short))
		_ctlLabel_29.Location = New System.Drawing.Point(465, 47)
		_ctlLabel_29.Name = "_ctlLabel_29"
		_ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_29.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_29.TabIndex = 28
		'_ctlLabel_30
		_ctlLabel_30.AutoSize = True
		_ctlLabel_30.BackColor = System.Drawing.Color.White
		_ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_30, CType(30, Short))
		_ctlLabel_30.Location = New System.Drawing.Point(520, 47)
		_ctlLabel_30.Name = "_ctlLabel_30"
		_ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_30.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_30.TabIndex = 29
		'_ctlLabel_31
		_ctlLabel_31.AutoSize = True
		_ctlLabel_31.BackColor = System.Drawing.Color.White
		_ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_31, CType(31, Short))
		_ctlLabel_31.Location = New System.Drawing.Point(540, 47)
		_ctlLabel_31.Name = "_ctlLabel_31"
		_ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_31.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_31.TabIndex = 30
		'_ctlLabel_32
		_ctlLabel_32.AutoSize = True
		_ctlLabel_32.BackColor = System.Drawing.Color.White
		_ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_32, CType(32, Short))
		_ctlLabel_32.Location = New System.Drawing.Point(617, 47)
		_ctlLabel_32.Name = "_ctlLabel_32"
		_ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_32.Size = New System.Drawing.Size(65, 10)
		_ctlLabel_32.TabIndex = 31
		_ctlLabel_32.Text = "DATE OF CLAIM"
		'_ctlLabel_33
		_ctlLabel_33.AutoSize = True
		_ctlLabel_33.BackColor = System.Drawing.Color.White
		_ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_33, CType(33, Short))
		_ctlLabel_33.Location = New System.Drawing.Point(640, 47)
		_ctlLabel_33.Name = "_ctlLabel_33"
		_ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_33.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_33.TabIndex = 32
		'_ctlLabel_34
		_ctlLabel_34.AutoSize = True
		_ctlLabel_34.BackColor = System.Drawing.Color.White
		_ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_34, CType(34, Short))
		_ctlLabel_34.Location = New System.Drawing.Point(653, 47)
		_ctlLabel_34.Name = "_ctlLabel_34"
		_ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_34.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_34.TabIndex = 33
		'_ctlLabel_35
		_ctlLabel_35.AutoSize = True
		_ctlLabel_35.BackColor = System.Drawing.Color.White
		_ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_35, CType(35, Short))
		_ctlLabel_35.Location = New System.Drawing.Point(707, 45)
		_ctlLabel_35.Name = "_ctlLabel_35"
		_ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_35.Size = New System.Drawing.Size(54, 10)
		_ctlLabel_35.TabIndex = 34
		_ctlLabel_35.Text = "PREVIOUSLY"
		'_ctlLabel_36
		_ctlLabel_36.AutoSize = True
		_ctlLabel_36.BackColor = System.Drawing.Color.White
		_ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_36, CType(36, Short))
		_ctlLabel_36.Location = New System.Drawing.Point(71, 53)
		_ctlLabel_36.Name = "_ctlLabel_36"
		_ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_36.Size = New System.Drawing.Size(50, 10)
		_ctlLabel_36.TabIndex = 35
		_ctlLabel_36.Text = "(A/C,No,Ext):"
		'_ctlLabel_37
		_ctlLabel_37.AutoSize = True
		_ctlLabel_37.BackColor = System.Drawing.Color.White
		_ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_37, CType(37, Short))
		_ctlLabel_37.Location = New System.Drawing.Point(74, 52)
		_ctlLabel_37.Name = "_ctlLabel_37"
		_ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_37.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_37.TabIndex = 36
		'_ctlLabel_38
		_ctlLabel_38.AutoSize = True
		_ctlLabel_38.BackColor = System.Drawing.Color.White
		_ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_38, CType(38, Short))
		_ctlLabel_38.Location = New System.Drawing.Point(80, 52)
		_ctlLabel_38.Name = "_ctlLabel_38"
		_ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_38.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_38.TabIndex = 37
		'_ctlLabel_39
		_ctlLabel_39.AutoSize = True
		_ctlLabel_39.BackColor = System.Drawing.Color.White
		_ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_39, CType(39, Short))
		_ctlLabel_39.Location = New System.Drawing.Point(82, 52)
		_ctlLabel_39.Name = "_ctlLabel_39"
		_ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_39.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_39.TabIndex = 38
		'_ctlLabel_40
		_ctlLabel_40.AutoSize = True
		_ctlLabel_40.BackColor = System.Drawing.Color.White
		_ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_40, CType(40, Short))
		_ctlLabel_40.Location = New System.Drawing.Point(87, 52)
		_ctlLabel_40.Name = "_ctlLabel_40"
		_ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_40.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_40.TabIndex = 39
		'_ctlLabel_41
		_ctlLabel_41.AutoSize = True
		_ctlLabel_41.BackColor = System.Drawing.Color.White
		_ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_41, CType(41, Short))
		_ctlLabel_41.Location = New System.Drawing.Point(93, 52)
		_ctlLabel_41.Name = "_ctlLabel_41"
		_ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_41.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_41.TabIndex = 40
		'_ctlLabel_42
		_ctlLabel_42.AutoSize = True
		_ctlLabel_42.BackColor = System.Drawing.Color.White
		_ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_42, CType(42, Short))
		_ctlLabel_42.Location = New System.Drawing.Point(103, 52)
		_ctlLabel_42.Name = "_ctlLabel_42"
		_ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_42.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_42.TabIndex = 41
		'_ctlLabel_43
		_ctlLabel_43.AutoSize = True
		_ctlLabel_43.BackColor = System.Drawing.Color.White
		_ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_43, CType(43, Short))
		_ctlLabel_43.Location = New System.Drawing.Point(108, 52)
		_ctlLabel_43.Name = "_ctlLabel_43"
		_ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_43.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_43.TabIndex = 42
		'_ctlLabel_44
		_ctlLabel_44.AutoSize = True
		_ctlLabel_44.BackColor = System.Drawing.Color.White
		_ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_44, CType(44, Short))
		_ctlLabel_44.Location = New System.Drawing.Point(120, 52)
		_ctlLabel_44.Name = "_ctlLabel_44"
		_ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_44.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_44.TabIndex = 43
		'_ctlLabel_45
		_ctlLabel_45.AutoSize = True
		_ctlLabel_45.BackColor = System.Drawing.Color.White
		_ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_45, CType(45, Short))
		_ctlLabel_45.Location = New System.Drawing.Point(122, 52)
		_ctlLabel_45.Name = "_ctlLabel_45"
		_ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_45.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_45.TabIndex = 44
		'_ctlLabel_46
		_ctlLabel_46.AutoSize = True
		_ctlLabel_46.BackColor = System.Drawing.Color.White
		_ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_46, CType(46, Short))
		_ctlLabel_46.Location = New System.Drawing.Point(330, 53)
		_ctlLabel_46.Name = "_ctlLabel_46"
		_ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_46.Size = New System.Drawing.Size(63, 10)
		_ctlLabel_46.TabIndex = 45
		_ctlLabel_46.Text = "OCCURRENCE"
		'_ctlLabel_47
		_ctlLabel_47.AutoSize = True
		_ctlLabel_47.BackColor = System.Drawing.Color.White
		_ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_47, CType(47, Short))
		_ctlLabel_47.Location = New System.Drawing.Point(588, 50)
		_ctlLabel_47.Name = "_ctlLabel_47"
		_ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_47.Size = New System.Drawing.Size(17, 10)
		_ctlLabel_47.TabIndex = 46
		_ctlLabel_47.Text = "AM"
		'_ctlLabel_48
		_ctlLabel_48.AutoSize = True
		_ctlLabel_48.BackColor = System.Drawing.Color.White
		_ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_48, CType(48, Short))
		_ctlLabel_48.Location = New System.Drawing.Point(711, 53)
		_ctlLabel_48.Name = "_ctlLabel_48"
		_ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_48.Size = New System.Drawing.Size(49, 10)
		_ctlLabel_48.TabIndex = 47
		_ctlLabel_48.Text = "REPORTED"
		'_ctlLabel_49
		_ctlLabel_49.AutoSize = True
		_ctlLabel_49.BackColor = System.Drawing.Color.White
		_ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_49, CType(49, Short))
		_ctlLabel_49.Location = New System.Drawing.Point(330, 66)
		_ctlLabel_49.Name = "_ctlLabel_49"
		_ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_49.Size = New System.Drawing.Size(74, 10)
		_ctlLabel_49.TabIndex = 48
		_ctlLabel_49.Text = "NOTICE OF CLAIM"
		'_ctlLabel_50
		_ctlLabel_50.AutoSize = True
		_ctlLabel_50.BackColor = System.Drawing.Color.White
		_ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_50, CType(50, Short))
		_ctlLabel_50.Location = New System.Drawing.Point(362, 66)
		_ctlLabel_50.Name = "_ctlLabel_50"
		_ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_50.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_50.TabIndex = 49
		'_ctlLabel_51
		_ctlLabel_51.AutoSize = True
		_ctlLabel_51.BackColor = System.Drawing.Color.White
		_ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_51, CType(51, Short))
		_ctlLabel_51.Location = New System.Drawing.Point(375, 66)
		_ctlLabel_51.Name = "_ctlLabel_51"
		_ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_51.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_51.TabIndex = 50
		'_ctlLabel_52
		_ctlLabel_52.AutoSize = True
		_ctlLabel_52.BackColor = System.Drawing.Color.White
		_ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_52.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_52, CType(52, Short))
		_ctlLabel_52.Location = New System.Drawing.Point(588, 66)
		_ctlLabel_52.Name = "_ctlLabel_52"
		_ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_52.Size = New System.Drawing.Size(17, 10)
		_ctlLabel_52.TabIndex = 51
		_ctlLabel_52.Text = "PM"
		'_ctlLabel_53
		_ctlLabel_53.AutoSize = True
		_ctlLabel_53.BackColor = System.Drawing.Color.White
		_ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_53.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_53, CType(53, Short))
		_ctlLabel_53.Location = New System.Drawing.Point(712, 66)
		_ctlLabel_53.Name = "_ctlLabel_53"
		_ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_53.Size = New System.Drawing.Size(20, 10)
		_ctlLabel_53.TabIndex = 52
		_ctlLabel_53.Text = "YES"
		'_ctlLabel_54
		_ctlLabel_54.AutoSize = True
		_ctlLabel_54.BackColor = System.Drawing.Color.White
		_ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_54.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_54, CType(54, Short))
		_ctlLabel_54.Location = New System.Drawing.Point(753, 66)
		_ctlLabel_54.Name = "_ctlLabel_54"
		_ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_54.Size = New System.Drawing.Size(17, 10)
		_ctlLabel_54.TabIndex = 53
		_ctlLabel_54.Text = "NO"
		'_ctlLabel_55
		_ctlLabel_55.AutoSize = True
		_ctlLabel_55.BackColor = System.Drawing.Color.White
		_ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_55.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_55, CType(55, Short))
		_ctlLabel_55.Location = New System.Drawing.Point(318, 79)
		_ctlLabel_55.Name = "_ctlLabel_55"
		_ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_55.Size = New System.Drawing.Size(71, 10)
		_ctlLabel_55.TabIndex = 54
		_ctlLabel_55.Text = "EFFECTIVE DATE"
		'_ctlLabel_56
		_ctlLabel_56.AutoSize = True
		_ctlLabel_56.BackColor = System.Drawing.Color.White
		_ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_56, CType(56, Short))
		_ctlLabel_56.Location = New System.Drawing.Point(361, 79)
		_ctlLabel_56.Name = "_ctlLabel_56"
		_ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_56.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_56.TabIndex = 55
		'_ctlLabel_57
		_ctlLabel_57.AutoSize = True
	End Sub
#End Region
End Class
