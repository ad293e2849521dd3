Partial Class frmAccPApp2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_192, CType(192, Short))
		Me._ctlLine_192.Location = New System.Drawing.Point(682, 440)
		Me._ctlLine_192.Name = "_ctlLine_192"
		Me._ctlLine_192.Size = New System.Drawing.Size(92, 1)
		Me._ctlLine_192.TabIndex = 930
		Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_193, CType(193, Short))
		Me._ctlLine_193.Location = New System.Drawing.Point(5, 456)
		Me._ctlLine_193.Name = "_ctlLine_193"
		Me._ctlLine_193.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_193.TabIndex = 931
		Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_194, CType(194, Short))
		Me._ctlLine_194.Location = New System.Drawing.Point(29, 456)
		Me._ctlLine_194.Name = "_ctlLine_194"
		Me._ctlLine_194.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_194.TabIndex = 932
		Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_195, CType(195, Short))
		Me._ctlLine_195.Location = New System.Drawing.Point(144, 456)
		Me._ctlLine_195.Name = "_ctlLine_195"
		Me._ctlLine_195.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_195.TabIndex = 933
		Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_196, CType(196, Short))
		Me._ctlLine_196.Location = New System.Drawing.Point(144, 456)
		Me._ctlLine_196.Name = "_ctlLine_196"
		Me._ctlLine_196.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_196.TabIndex = 934
		Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_197, CType(197, Short))
		Me._ctlLine_197.Location = New System.Drawing.Point(163, 456)
		Me._ctlLine_197.Name = "_ctlLine_197"
		Me._ctlLine_197.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_197.TabIndex = 935
		Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_198, CType(198, Short))
		Me._ctlLine_198.Location = New System.Drawing.Point(5, 472)
		Me._ctlLine_198.Name = "_ctlLine_198"
		Me._ctlLine_198.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_198.TabIndex = 936
		Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_199, CType(199, Short))
		Me._ctlLine_199.Location = New System.Drawing.Point(144, 472)
		Me._ctlLine_199.Name = "_ctlLine_199"
		Me._ctlLine_199.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_199.TabIndex = 937
		Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_200, CType(200, Short))
		Me._ctlLine_200.Location = New System.Drawing.Point(269, 472)
		Me._ctlLine_200.Name = "_ctlLine_200"
		Me._ctlLine_200.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_200.TabIndex = 938
		Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_201, CType(201, Short))
		Me._ctlLine_201.Location = New System.Drawing.Point(269, 472)
		Me._ctlLine_201.Name = "_ctlLine_201"
		Me._ctlLine_201.Size = New System.Drawing.Size(58, 1)
		Me._ctlLine_201.TabIndex = 939
		Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_202, CType(202, Short))
		Me._ctlLine_202.Location = New System.Drawing.Point(327, 472)
		Me._ctlLine_202.Name = "_ctlLine_202"
		Me._ctlLine_202.Size = New System.Drawing.Size(58, 1)
		Me._ctlLine_202.TabIndex = 940
		Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_203, CType(203, Short))
		Me._ctlLine_203.Location = New System.Drawing.Point(384, 472)
		Me._ctlLine_203.Name = "_ctlLine_203"
		Me._ctlLine_203.Size = New System.Drawing.Size(101, 1)
		Me._ctlLine_203.TabIndex = 941
		Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_204, CType(204, Short))
		Me._ctlLine_204.Location = New System.Drawing.Point(485, 472)
		Me._ctlLine_204.Name = "_ctlLine_204"
		Me._ctlLine_204.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_204.TabIndex = 942
		Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_205, CType(205, Short))
		Me._ctlLine_205.Location = New System.Drawing.Point(485, 472)
		Me._ctlLine_205.Name = "_ctlLine_205"
		Me._ctlLine_205.Size = New System.Drawing.Size(288, 1)
		Me._ctlLine_205.TabIndex = 943
		Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_206, CType(206, Short))
		Me._ctlLine_206.Location = New System.Drawing.Point(672, 472)
		Me._ctlLine_206.Name = "_ctlLine_206"
		Me._ctlLine_206.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_206.TabIndex = 944
		Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_207, CType(207, Short))
		Me._ctlLine_207.Location = New System.Drawing.Point(691, 472)
		Me._ctlLine_207.Name = "_ctlLine_207"
		Me._ctlLine_207.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_207.TabIndex = 945
		Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_208, CType(208, Short))
		Me._ctlLine_208.Location = New System.Drawing.Point(720, 472)
		Me._ctlLine_208.Name = "_ctlLine_208"
		Me._ctlLine_208.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_208.TabIndex = 946
		Me._ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_209, CType(209, Short))
		Me._ctlLine_209.Location = New System.Drawing.Point(739, 472)
		Me._ctlLine_209.Name = "_ctlLine_209"
		Me._ctlLine_209.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_209.TabIndex = 947
		Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_210, CType(210, Short))
		Me._ctlLine_210.Location = New System.Drawing.Point(5, 488)
		Me._ctlLine_210.Name = "_ctlLine_210"
		Me._ctlLine_210.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_210.TabIndex = 948
		Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_211, CType(211, Short))
		Me._ctlLine_211.Location = New System.Drawing.Point(144, 488)
		Me._ctlLine_211.Name = "_ctlLine_211"
		Me._ctlLine_211.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_211.TabIndex = 949
		Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_212, CType(212, Short))
		Me._ctlLine_212.Location = New System.Drawing.Point(269, 488)
		Me._ctlLine_212.Name = "_ctlLine_212"
		Me._ctlLine_212.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_212.TabIndex = 950
		Me._ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_213, CType(213, Short))
		Me._ctlLine_213.Location = New System.Drawing.Point(269, 488)
		Me._ctlLine_213.Name = "_ctlLine_213"
		Me._ctlLine_213.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_213.TabIndex = 951
		Me._ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_214, CType(214, Short))
		Me._ctlLine_214.Location = New System.Drawing.Point(288, 488)
		Me._ctlLine_214.Name = "_ctlLine_214"
		Me._ctlLine_214.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_214.TabIndex = 952
		Me._ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_215, CType(215, Short))
		Me._ctlLine_215.Location = New System.Drawing.Point(346, 488)
		Me._ctlLine_215.Name = "_ctlLine_215"
		Me._ctlLine_215.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_215.TabIndex = 953
		Me._ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_216, CType(216, Short))
		Me._ctlLine_216.Location = New System.Drawing.Point(346, 488)
		Me._ctlLine_216.Name = "_ctlLine_216"
		Me._ctlLine_216.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_216.TabIndex = 954
		Me._ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_217, CType(217, Short))
		Me._ctlLine_217.Location = New System.Drawing.Point(365, 488)
		Me._ctlLine_217.Name = "_ctlLine_217"
		Me._ctlLine_217.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_217.TabIndex = 955
		Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_218, CType(218, Short))
		Me._ctlLine_218.Location = New System.Drawing.Point(423, 488)
		Me._ctlLine_218.Name = "_ctlLine_218"
		Me._ctlLine_218.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_218.TabIndex = 956
		Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_219, CType(219, Short))
		Me._ctlLine_219.Location = New System.Drawing.Point(423, 488)
		Me._ctlLine_219.Name = "_ctlLine_219"
		Me._ctlLine_219.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_219.TabIndex = 957
		Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_220, CType(220, Short))
		Me._ctlLine_220.Location = New System.Drawing.Point(442, 488)
		Me._ctlLine_220.Name = "_ctlLine_220"
		Me._ctlLine_220.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_220.TabIndex = 958
		Me._ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_221, CType(221, Short))
		Me._ctlLine_221.Location = New System.Drawing.Point(672, 488)
		Me._ctlLine_221.Name = "_ctlLine_221"
		Me._ctlLine_221.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_221.TabIndex = 959
		Me._ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_222, CType(222, Short))
		Me._ctlLine_222.Location = New System.Drawing.Point(720, 488)
		Me._ctlLine_222.Name = "_ctlLine_222"
		Me._ctlLine_222.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_222.TabIndex = 960
		Me._ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_223, CType(223, Short))
		Me._ctlLine_223.Location = New System.Drawing.Point(5, 504)
		Me._ctlLine_223.Name = "_ctlLine_223"
		Me._ctlLine_223.Size = New System.Drawing.Size(264, 1)
		Me._ctlLine_223.TabIndex = 961
		Me._ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_224, CType(224, Short))
		Me._ctlLine_224.Location = New System.Drawing.Point(255, 504)
		Me._ctlLine_224.Name = "_ctlLine_224"
		Me._ctlLine_224.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_224.TabIndex = 962
		Me._ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_225, CType(225, Short))
		Me._ctlLine_225.Location = New System.Drawing.Point(269, 504)
		Me._ctlLine_225.Name = "_ctlLine_225"
		Me._ctlLine_225.Size = New System.Drawing.Size(216, 1)
		Me._ctlLine_225.TabIndex = 963
		Me._ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_226, CType(226, Short))
		Me._ctlLine_226.Location = New System.Drawing.Point(485, 504)
		Me._ctlLine_226.Name = "_ctlLine_226"
		Me._ctlLine_226.Size = New System.Drawing.Size(288, 1)
		Me._ctlLine_226.TabIndex = 964
		Me._ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_227, CType(227, Short))
		Me._ctlLine_227.Location = New System.Drawing.Point(495, 504)
		Me._ctlLine_227.Name = "_ctlLine_227"
		Me._ctlLine_227.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_227.TabIndex = 965
		Me._ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_228, CType(228, Short))
		Me._ctlLine_228.Location = New System.Drawing.Point(-75, 556)
		Me._ctlLine_228.Name = "_ctlLine_228"
		Me._ctlLine_228.Size = New System.Drawing.Size(847, 1)
		Me._ctlLine_228.TabIndex = 966
		Me._ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_229, CType(229, Short))
		Me._ctlLine_229.Location = New System.Drawing.Point(255, 536)
		Me._ctlLine_229.Name = "_ctlLine_229"
		Me._ctlLine_229.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_229.TabIndex = 967
		Me._ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_230, CType(230, Short))
		Me._ctlLine_230.Location = New System.Drawing.Point(399, 536)
		Me._ctlLine_230.Name = "_ctlLine_230"
		Me._ctlLine_230.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_230.TabIndex = 968
		Me._ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_231, CType(231, Short))
		Me._ctlLine_231.Location = New System.Drawing.Point(543, 536)
		Me._ctlLine_231.Name = "_ctlLine_231"
		Me._ctlLine_231.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_231.TabIndex = 969
		Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_232, CType(232, Short))
		Me._ctlLine_232.Location = New System.Drawing.Point(591, 536)
		Me._ctlLine_232.Name = "_ctlLine_232"
		Me._ctlLine_232.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_232.TabIndex = 970
		Me._ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_233, CType(233, Short))
		Me._ctlLine_233.Location = New System.Drawing.Point(643, 536)
		Me._ctlLine_233.Name = "_ctlLine_233"
		Me._ctlLine_233.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_233.TabIndex = 971
		Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_234, CType(234, Short))
		Me._ctlLine_234.Location = New System.Drawing.Point(663, 536)
		Me._ctlLine_234.Name = "_ctlLine_234"
		Me._ctlLine_234.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_234.TabIndex = 972
		Me._ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_235, CType(235, Short))
		Me._ctlLine_235.Location = New System.Drawing.Point(643, 552)
		Me._ctlLine_235.Name = "_ctlLine_235"
		Me._ctlLine_235.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_235.TabIndex = 973
		Me._ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_236, CType(236, Short))
		Me._ctlLine_236.Location = New System.Drawing.Point(5, 568)
		Me._ctlLine_236.Name = "_ctlLine_236"
		Me._ctlLine_236.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_236.TabIndex = 974
		Me._ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_237, CType(237, Short))
		Me._ctlLine_237.Location = New System.Drawing.Point(543, 568)
		Me._ctlLine_237.Name = "_ctlLine_237"
		Me._ctlLine_237.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_237.TabIndex = 975
		Me._ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_238, CType(238, Short))
		Me._ctlLine_238.Location = New System.Drawing.Point(643, 568)
		Me._ctlLine_238.Name = "_ctlLine_238"
		Me._ctlLine_238.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_238.TabIndex = 976
		Me._ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_239, CType(239, Short))
		Me._ctlLine_239.Location = New System.Drawing.Point(663, 568)
		Me._ctlLine_239.Name = "_ctlLine_239"
		Me._ctlLine_239.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_239.TabIndex = 977
		Me._ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_240, CType(240, Short))
		Me._ctlLine_240.Location = New System.Drawing.Point(643, 584)
		Me._ctlLine_240.Name = "_ctlLine_240"
		Me._ctlLine_240.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_240.TabIndex = 978
		Me._ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_241, CType(241, Short))
		Me._ctlLine_241.Location = New System.Drawing.Point(5, 600)
		Me._ctlLine_241.Name = "_ctlLine_241"
		Me._ctlLine_241.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_241.TabIndex = 979
		Me._ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_242, CType(242, Short))
		Me._ctlLine_242.Location = New System.Drawing.Point(5, 600)
		Me._ctlLine_242.Name = "_ctlLine_242"
		Me._ctlLine_242.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_242.TabIndex = 980
		Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_243, CType(243, Short))
		Me._ctlLine_243.Location = New System.Drawing.Point(351, 600)
		Me._ctlLine_243.Name = "_ctlLine_243"
		Me._ctlLine_243.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_243.TabIndex = 981
		Me._ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_244, CType(244, Short))
		Me._ctlLine_244.Location = New System.Drawing.Point(399, 600)
		Me._ctlLine_244.Name = "_ctlLine_244"
		Me._ctlLine_244.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_244.TabIndex = 982
		Me._ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_245, CType(245, Short))
		Me._ctlLine_245.Location = New System.Drawing.Point(643, 600)
		Me._ctlLine_245.Name = "_ctlLine_245"
		Me._ctlLine_245.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_245.TabIndex = 983
		Me._ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_246, CType(246, Short))
		Me._ctlLine_246.Location = New System.Drawing.Point(663, 600)
		Me._ctlLine_246.Name = "_ctlLine_246"
		Me._ctlLine_246.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_246.TabIndex = 984
		Me._ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_247, CType(247, Short))
		Me._ctlLine_247.Location = New System.Drawing.Point(643, 616)
		Me._ctlLine_247.Name = "_ctlLine_247"
		Me._ctlLine_247.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_247.TabIndex = 985
		Me._ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_248, CType(248, Short))
		Me._ctlLine_248.Location = New System.Drawing.Point(5, 632)
		Me._ctlLine_248.Name = "_ctlLine_248"
		Me._ctlLine_248.Size = New System.Drawing.Size(346, 1)
		Me._ctlLine_248.TabIndex = 986
		Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_249, CType(249, Short))
		Me._ctlLine_249.Location = New System.Drawing.Point(351, 632)
		Me._ctlLine_249.Name = "_ctlLine_249"
		Me._ctlLine_249.Size = New System.Drawing.Size(48, 1)
		Me._ctlLine_249.TabIndex = 987
		Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_250, CType(250, Short))
		Me._ctlLine_250.Location = New System.Drawing.Point(399, 632)
		Me._ctlLine_250.Name = "_ctlLine_250"
		Me._ctlLine_250.Size = New System.Drawing.Size(245, 1)
		Me._ctlLine_250.TabIndex = 988
		Me._ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_251, CType(251, Short))
		Me._ctlLine_251.Location = New System.Drawing.Point(643, 632)
		Me._ctlLine_251.Name = "_ctlLine_251"
		Me._ctlLine_251.Size = New System.Drawing.Size(130, 1)
		Me._ctlLine_251.TabIndex = 989
		Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_252, CType(252, Short))
		Me._ctlLine_252.Location = New System.Drawing.Point(5, 648)
		Me._ctlLine_252.Name = "_ctlLine_252"
		Me._ctlLine_252.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_252.TabIndex = 990
		Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_253, CType(253, Short))
		Me._ctlLine_253.Location = New System.Drawing.Point(5, 648)
		Me._ctlLine_253.Name = "_ctlLine_253"
		Me._ctlLine_253.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_253.TabIndex = 991
		Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_254, CType(254, Short))
		Me._ctlLine_254.Location = New System.Drawing.Point(5, 696)
		Me._ctlLine_254.Name = "_ctlLine_254"
		Me._ctlLine_254.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_254.TabIndex = 992
		Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_255, CType(255, Short))
		Me._ctlLine_255.Location = New System.Drawing.Point(5, 648)
		Me._ctlLine_255.Name = "_ctlLine_255"
		Me._ctlLine_255.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_255.TabIndex = 993
		Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_256, CType(256, Short))
		Me._ctlLine_256.Location = New System.Drawing.Point(5, 648)
		Me._ctlLine_256.Name = "_ctlLine_256"
		Me._ctlLine_256.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_256.TabIndex = 994
		Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_257, CType(257, Short))
		Me._ctlLine_257.Location = New System.Drawing.Point(5, 696)
		Me._ctlLine_257.Name = "_ctlLine_257"
		Me._ctlLine_257.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_257.TabIndex = 995
		Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_258, CType(258, Short))
		Me._ctlLine_258.Location = New System.Drawing.Point(773, 648)
		Me._ctlLine_258.Name = "_ctlLine_258"
		Me._ctlLine_258.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_258.TabIndex = 996
		Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_259, CType(259, Short))
		Me._ctlLine_259.Location = New System.Drawing.Point(773, 696)
		Me._ctlLine_259.Name = "_ctlLine_259"
		Me._ctlLine_259.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_259.TabIndex = 997
		Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_260, CType(260, Short))
		Me._ctlLine_260.Location = New System.Drawing.Point(5, 728)
		Me._ctlLine_260.Name = "_ctlLine_260"
		Me._ctlLine_260.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_260.TabIndex = 998
		Me._ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_261, CType(261, Short))
		Me._ctlLine_261.Location = New System.Drawing.Point(77, 648)
		Me._ctlLine_261.Name = "_ctlLine_261"
		Me._ctlLine_261.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_261.TabIndex = 999
		Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_262, CType(262, Short))
		Me._ctlLine_262.Location = New System.Drawing.Point(77, 696)
		Me._ctlLine_262.Name = "_ctlLine_262"
		Me._ctlLine_262.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_262.TabIndex = 1000
		Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_263, CType(263, Short))
		Me._ctlLine_263.Location = New System.Drawing.Point(327, 648)
		Me._ctlLine_263.Name = "_ctlLine_263"
		Me._ctlLine_263.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_263.TabIndex = 1001
		Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_264, CType(264, Short))
		Me._ctlLine_264.Location = New System.Drawing.Point(327, 696)
		Me._ctlLine_264.Name = "_ctlLine_264"
		Me._ctlLine_264.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_264.TabIndex = 1002
		Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_265, CType(265, Short))
		Me._ctlLine_265.Location = New System.Drawing.Point(389, 648)
		Me._ctlLine_265.Name = "_ctlLine_265"
		Me._ctlLine_265.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_265.TabIndex = 1003
		Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_266, CType(266, Short))
		Me._ctlLine_266.Location = New System.Drawing.Point(389, 696)
		Me._ctlLine_266.Name = "_ctlLine_266"
		Me._ctlLine_266.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_266.TabIndex = 1004
		Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_267, CType(267, Short))
		Me._ctlLine_267.Location = New System.Drawing.Point(389, 648)
		Me._ctlLine_267.Name = "_ctlLine_267"
		Me._ctlLine_267.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_267.TabIndex = 1005
		Me._ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_268, CType(268, Short))
		Me._ctlLine_268.Location = New System.Drawing.Point(461, 648)
		Me._ctlLine_268.Name = "_ctlLine_268"
		Me._ctlLine_268.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_268.TabIndex = 1006
		Me._ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_269, CType(269, Short))
		Me._ctlLine_269.Location = New System.Drawing.Point(461, 696)
		Me._ctlLine_269.Name = "_ctlLine_269"
		Me._ctlLine_269.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_269.TabIndex = 1007
		Me._ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_270, CType(270, Short))
		Me._ctlLine_270.Location = New System.Drawing.Point(711, 648)
		Me._ctlLine_270.Name = "_ctlLine_270"
		Me._ctlLine_270.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_270.TabIndex = 1008
		Me._ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_271, CType(271, Short))
		Me._ctlLine_271.Location = New System.Drawing.Point(711, 696)
		Me._ctlLine_271.Name = "_ctlLine_271"
		Me._ctlLine_271.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_271.TabIndex = 1009
		Me._ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_272, CType(272, Short))
		Me._ctlLine_272.Location = New System.Drawing.Point(5, 664)
		Me._ctlLine_272.Name = "_ctlLine_272"
		Me._ctlLine_272.Size = New System.Drawing.Size(72, 1)
		Me._ctlLine_272.TabIndex = 1010
		Me._ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_273, CType(273, Short))
		Me._ctlLine_273.Location = New System.Drawing.Point(5, 664)
		Me._ctlLine_273.Name = "_ctlLine_273"
		Me._ctlLine_273.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_273.TabIndex = 1011
		Me._ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_274, CType(274, Short))
		Me._ctlLine_274.Location = New System.Drawing.Point(5, 712)
		Me._ctlLine_274.Name = "_ctlLine_274"
		Me._ctlLine_274.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_274.TabIndex = 1012
		Me._ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_275, CType(275, Short))
		Me._ctlLine_275.Location = New System.Drawing.Point(327, 664)
		Me._ctlLine_275.Name = "_ctlLine_275"
		Me._ctlLine_275.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_275.TabIndex = 1013
		Me._ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_276, CType(276, Short))
		Me._ctlLine_276.Location = New System.Drawing.Point(346, 664)
		Me._ctlLine_276.Name = "_ctlLine_276"
		Me._ctlLine_276.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_276.TabIndex = 1014
		Me._ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_277, CType(277, Short))
		Me._ctlLine_277.Location = New System.Drawing.Point(389, 664)
		Me._ctlLine_277.Name = "_ctlLine_277"
		Me._ctlLine_277.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_277.TabIndex = 1015
		Me._ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_278, CType(278, Short))
		Me._ctlLine_278.Location = New System.Drawing.Point(389, 712)
		Me._ctlLine_278.Name = "_ctlLine_278"
		Me._ctlLine_278.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_278.TabIndex = 1016
		Me._ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_279, CType(279, Short))
		Me._ctlLine_279.Location = New System.Drawing.Point(389, 664)
		Me._ctlLine_279.Name = "_ctlLine_279"
		Me._ctlLine_279.Size = New System.Drawing.Size(72, 1)
		Me._ctlLine_279.TabIndex = 1017
		Me._ctlLine_280.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_280, CType(280, Short))
		Me._ctlLine_280.Location = New System.Drawing.Point(711, 664)
		Me._ctlLine_280.Name = "_ctlLine_280"
		Me._ctlLine_280.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_280.TabIndex = 1018
		Me._ctlLine_281.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_281, CType(281, Short))
		Me._ctlLine_281.Location = New System.Drawing.Point(730, 664)
		Me._ctlLine_281.Name = "_ctlLine_281"
		Me._ctlLine_281.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_281.TabIndex = 1019
		Me._ctlLine_282.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_282, CType(282, Short))
		Me._ctlLine_282.Location = New System.Drawing.Point(5, 680)
		Me._ctlLine_282.Name = "_ctlLine_282"
		Me._ctlLine_282.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_282.TabIndex = 1020
		Me._ctlLine_283.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_283, CType(283, Short))
		Me._ctlLine_283.Location = New System.Drawing.Point(29, 680)
		Me._ctlLine_283.Name = "_ctlLine_283"
		Me._ctlLine_283.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_283.TabIndex = 1021
		Me._ctlLine_284.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_284, CType(284, Short))
		Me._ctlLine_284.Location = New System.Drawing.Point(327, 680)
		Me._ctlLine_284.Name = "_ctlLine_284"
		Me._ctlLine_284.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_284.TabIndex = 1022
		Me._ctlLine_285.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_285, CType(285, Short))
		Me._ctlLine_285.Location = New System.Drawing.Point(389, 680)
		Me._ctlLine_285.Name = "_ctlLine_285"
		Me._ctlLine_285.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_285.TabIndex = 1023
		Me._ctlLine_286.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_286, CType(286, Short))
		Me._ctlLine_286.Location = New System.Drawing.Point(413, 680)
		Me._ctlLine_286.Name = "_ctlLine_286"
		Me._ctlLine_286.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_286.TabIndex = 1024
		Me._ctlLine_287.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_287, CType(287, Short))
		Me._ctlLine_287.Location = New System.Drawing.Point(711, 680)
		Me._ctlLine_287.Name = "_ctlLine_287"
		Me._ctlLine_287.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_287.TabIndex = 1025
		Me._ctlLine_288.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_288, CType(288, Short))
		Me._ctlLine_288.Location = New System.Drawing.Point(5, 696)
		Me._ctlLine_288.Name = "_ctlLine_288"
		Me._ctlLine_288.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_288.TabIndex = 1026
		Me._ctlLine_289.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_289, CType(289, Short))
		Me._ctlLine_289.Location = New System.Drawing.Point(327, 696)
		Me._ctlLine_289.Name = "_ctlLine_289"
		Me._ctlLine_289.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_289.TabIndex = 1027
		Me._ctlLine_290.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_290, CType(290, Short))
		Me._ctlLine_290.Location = New System.Drawing.Point(389, 696)
		Me._ctlLine_290.Name = "_ctlLine_290"
		Me._ctlLine_290.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_290.TabIndex = 1028
		Me._ctlLine_291.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_291, CType(291, Short))
		Me._ctlLine_291.Location = New System.Drawing.Point(711, 696)
		Me._ctlLine_291.Name = "_ctlLine_291"
		Me._ctlLine_291.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_291.TabIndex = 1029
		Me._ctlLine_292.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_292, CType(292, Short))
		Me._ctlLine_292.Location = New System.Drawing.Point(5, 712)
		Me._ctlLine_292.Name = "_ctlLine_292"
		Me._ctlLine_292.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_292.TabIndex = 1030
		Me._ctlLine_293.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_293, CType(293, Short))
		Me._ctlLine_293.Location = New System.Drawing.Point(389, 712)
		Me._ctlLine_293.Name = "_ctlLine_293"
		Me._ctlLine_293.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_293.TabIndex = 1031
		Me._ctlLine_294.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_294, CType(294, Short))
		Me._ctlLine_294.Location = New System.Drawing.Point(5, 728)
		Me._ctlLine_294.Name = "_ctlLine_294"
		Me._ctlLine_294.Size = New System.Drawing.Size(72, 1)
		Me._ctlLine_294.TabIndex = 1032
		Me._ctlLine_295.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_295, CType(295, Short))
		Me._ctlLine_295.Location = New System.Drawing.Point(77, 728)
		Me._ctlLine_295.Name = "_ctlLine_295"
		Me._ctlLine_295.Size = New System.Drawing.Size(250, 1)
		Me._ctlLine_295.TabIndex = 1033
		Me._ctlLine_296.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_296, CType(296, Short))
		Me._ctlLine_296.Location = New System.Drawing.Point(327, 728)
		Me._ctlLine_296.Name = "_ctlLine_296"
		Me._ctlLine_296.Size = New System.Drawing.Size(63, 1)
		Me._ctlLine_296.TabIndex = 1034
		Me._ctlLine_297.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_297, CType(297, Short))
		Me._ctlLine_297.Location = New System.Drawing.Point(389, 728)
		Me._ctlLine_297.Name = "_ctlLine_297"
		Me._ctlLine_297.Size = New System.Drawing.Size(72, 1)
		Me._ctlLine_297.TabIndex = 1035
		Me._ctlLine_298.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_298, CType(298, Short))
		Me._ctlLine_298.Location = New System.Drawing.Point(461, 728)
		Me._ctlLine_298.Name = "_ctlLine_298"
		Me._ctlLine_298.Size = New System.Drawing.Size(250, 1)
		Me._ctlLine_298.TabIndex = 1036
		Me._ctlLine_299.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_299, CType(299, Short))
		Me._ctlLine_299.Location = New System.Drawing.Point(711, 728)
		Me._ctlLine_299.Name = "_ctlLine_299"
		Me._ctlLine_299.Size = New System.Drawing.Size(63, 1)
		Me._ctlLine_299.TabIndex = 1037
		Me._ctlLine_300.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_300, CType(300, Short))
		Me._ctlLine_300.Location = New System.Drawing.Point(5, 744)
		Me._ctlLine_300.Name = "_ctlLine_300"
		Me._ctlLine_300.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_300.TabIndex = 1038
		Me._ctlLine_301.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_301, CType(301, Short))
		Me._ctlLine_301.Location = New System.Drawing.Point(5, 744)
		Me._ctlLine_301.Name = "_ctlLine_301"
		Me._ctlLine_301.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_301.TabIndex = 1039
		Me._ctlLine_302.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_302, CType(302, Short))
		Me._ctlLine_302.Location = New System.Drawing.Point(5, 792)
		Me._ctlLine_302.Name = "_ctlLine_302"
		Me._ctlLine_302.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_302.TabIndex = 1040
		Me._ctlLine_303.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_303, CType(303, Short))
		Me._ctlLine_303.Location = New System.Drawing.Point(773, 744)
		Me._ctlLine_303.Name = "_ctlLine_303"
		Me._ctlLine_303.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_303.TabIndex = 1041
		Me._ctlLine_304.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_304, CType(304, Short))
		Me._ctlLine_304.Location = New System.Drawing.Point(773, 792)
		Me._ctlLine_304.Name = "_ctlLine_304"
		Me._ctlLine_304.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_304.TabIndex = 1042
		Me._ctlLine_305.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_305, CType(305, Short))
		Me._ctlLine_305.Location = New System.Drawing.Point(5, 824)
		Me._ctlLine_305.Name = "_ctlLine_305"
		Me._ctlLine_305.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_305.TabIndex = 1043
		Me._ctlLine_306.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_306, CType(306, Short))
		Me._ctlLine_306.Location = New System.Drawing.Point(355, 744)
		Me._ctlLine_306.Name = "_ctlLine_306"
		Me._ctlLine_306.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_306.TabIndex = 1044
		Me._ctlLine_307.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_307, CType(307, Short))
		Me._ctlLine_307.Location = New System.Drawing.Point(461, 744)
		Me._ctlLine_307.Name = "_ctlLine_307"
		Me._ctlLine_307.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_307.TabIndex = 1045
		Me._ctlLine_308.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_308, CType(308, Short))
		Me._ctlLine_308.Location = New System.Drawing.Point(567, 744)
		Me._ctlLine_308.Name = "_ctlLine_308"
		Me._ctlLine_308.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_308.TabIndex = 1046
		Me._ctlLine_309.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_309, CType(309, Short))
		Me._ctlLine_309.Location = New System.Drawing.Point(567, 744)
		Me._ctlLine_309.Name = "_ctlLine_309"
		Me._ctlLine_309.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_309.TabIndex = 1047
		Me._ctlLine_310.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_310, CType(310, Short))
		Me._ctlLine_310.Location = New System.Drawing.Point(672, 744)
		Me._ctlLine_310.Name = "_ctlLine_310"
		Me._ctlLine_310.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_310.TabIndex = 1048
		Me._ctlLine_311.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_311, CType(311, Short))
		Me._ctlLine_311.Location = New System.Drawing.Point(5, 760)
		Me._ctlLine_311.Name = "_ctlLine_311"
		Me._ctlLine_311.Size = New System.Drawing.Size(351, 1)
		Me._ctlLine_311.TabIndex = 1049
		Me._ctlLine_312.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_312, CType(312, Short))
		Me._ctlLine_312.Location = New System.Drawing.Point(5, 776)
		Me._ctlLine_312.Name = "_ctlLine_312"
		Me._ctlLine_312.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_312.TabIndex = 1050
		Me._ctlLine_313.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_313, CType(313, Short))
		Me._ctlLine_313.Location = New System.Drawing.Point(355, 776)
		Me._ctlLine_313.Name = "_ctlLine_313"
		Me._ctlLine_313.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_313.TabIndex = 1051
		Me._ctlLine_314.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_314, CType(314, Short))
		Me._ctlLine_314.Location = New System.Drawing.Point(461, 776)
		Me._ctlLine_314.Name = "_ctlLine_314"
		Me._ctlLine_314.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_314.TabIndex = 1052
		Me._ctlLine_315.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_315, CType(315, Short))
		Me._ctlLine_315.Location = New System.Drawing.Point(567, 776)
		Me._ctlLine_315.Name = "_ctlLine_315"
		Me._ctlLine_315.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_315.TabIndex = 1053
		Me._ctlLine_316.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_316, CType(316, Short))
		Me._ctlLine_316.Location = New System.Drawing.Point(672, 776)
		Me._ctlLine_316.Name = "_ctlLine_316"
		Me._ctlLine_316.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_316.TabIndex = 1054
		Me._ctlLine_317.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_317, CType(317, Short))
		Me._ctlLine_317.Location = New System.Drawing.Point(5, 792)
		Me._ctlLine_317.Name = "_ctlLine_317"
		Me._ctlLine_317.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_317.TabIndex = 1055
		Me._ctlLine_318.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_318, CType(318, Short))
		Me._ctlLine_318.Location = New System.Drawing.Point(355, 792)
		Me._ctlLine_318.Name = "_ctlLine_318"
		Me._ctlLine_318.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_318.TabIndex = 1056
		Me._ctlLine_319.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_319, CType(319, Short))
		Me._ctlLine_319.Location = New System.Drawing.Point(461, 792)
		Me._ctlLine_319.Name = "_ctlLine_319"
		Me._ctlLine_319.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_319.TabIndex = 1057
		Me._ctlLine_320.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_320, CType(320, Short))
		Me._ctlLine_320.Location = New System.Drawing.Point(567, 792)
		Me._ctlLine_320.Name = "_ctlLine_320"
		Me._ctlLine_320.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_320.TabIndex = 1058
		Me._ctlLine_321.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_321, CType(321, Short))
		Me._ctlLine_321.Location = New System.Drawing.Point(672, 792)
		Me._ctlLine_321.Name = "_ctlLine_321"
		Me._ctlLine_321.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_321.TabIndex = 1059
		Me._ctlLine_322.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_322, CType(322, Short))
		Me._ctlLine_322.Location = New System.Drawing.Point(5, 808)
		Me._ctlLine_322.Name = "_ctlLine_322"
		Me._ctlLine_322.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_322.TabIndex = 1060
		Me._ctlLine_323.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_323, CType(323, Short))
		Me._ctlLine_323.Location = New System.Drawing.Point(355, 808)
		Me._ctlLine_323.Name = "_ctlLine_323"
		Me._ctlLine_323.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_323.TabIndex = 1061
		Me._ctlLine_324.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_324, CType(324, Short))
		Me._ctlLine_324.Location = New System.Drawing.Point(461, 808)
		Me._ctlLine_324.Name = "_ctlLine_324"
		Me._ctlLine_324.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_324.TabIndex = 1062
		Me._ctlLine_325.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_325, CType(325, Short))
		Me._ctlLine_325.Location = New System.Drawing.Point(567, 808)
		Me._ctlLine_325.Name = "_ctlLine_325"
		Me._ctlLine_325.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_325.TabIndex = 1063
		Me._ctlLine_326.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_326, CType(326, Short))
		Me._ctlLine_326.Location = New System.Drawing.Point(672, 808)
		Me._ctlLine_326.Name = "_ctlLine_326"
		Me._ctlLine_326.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_326.TabIndex = 1064
		Me._ctlLine_327.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_327, CType(327, Short))
		Me._ctlLine_327.Location = New System.Drawing.Point(5, 824)
		Me._ctlLine_327.Name = "_ctlLine_327"
		Me._ctlLine_327.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_327.TabIndex = 1065
		Me._ctlLine_328.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_328, CType(328, Short))
		Me._ctlLine_328.Location = New System.Drawing.Point(5, 837)
		Me._ctlLine_328.Name = "_ctlLine_328"
		Me._ctlLine_328.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_328.TabIndex = 1066
		Me._ctlLine_329.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_329, CType(329, Short))
		Me._ctlLine_329.Location = New System.Drawing.Point(5, 837)
		Me._ctlLine_329.Name = "_ctlLine_329"
		Me._ctlLine_329.Size = New System.Drawing.Size(1, 54)
		Me._ctlLine_329.TabIndex = 1067
		Me._ctlLine_330.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_330, CType(330, Short))
		Me._ctlLine_330.Location = New System.Drawing.Point(5, 891)
		Me._ctlLine_330.Name = "_ctlLine_330"
		Me._ctlLine_330.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_330.TabIndex = 1068
		Me._ctlLine_331.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_331, CType(331, Short))
		Me._ctlLine_331.Location = New System.Drawing.Point(5, 939)
		Me._ctlLine_331.Name = "_ctlLine_331"
		Me._ctlLine_331.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_331.TabIndex = 1069
		Me._ctlLine_332.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_332, CType(332, Short))
		Me._ctlLine_332.Location = New System.Drawing.Point(773, 837)
		Me._ctlLine_332.Name = "_ctlLine_332"
		Me._ctlLine_332.Size = New System.Drawing.Size(1, 54)
		Me._ctlLine_332.TabIndex = 1070
		Me._ctlLine_333.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_333, CType(333, Short))
		Me._ctlLine_333.Location = New System.Drawing.Point(773, 891)
		Me._ctlLine_333.Name = "_ctlLine_333"
		Me._ctlLine_333.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_333.TabIndex = 1071
		Me._ctlLine_334.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_334, CType(334, Short))
		Me._ctlLine_334.Location = New System.Drawing.Point(773, 939)
		Me._ctlLine_334.Name = "_ctlLine_334"
		Me._ctlLine_334.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_334.TabIndex = 1072
		Me._ctlLine_335.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_335, CType(335, Short))
		Me._ctlLine_335.Location = New System.Drawing.Point(5, 986)
		Me._ctlLine_335.Name = "_ctlLine_335"
		Me._ctlLine_335.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_335.TabIndex = 1073
		Me._ctlLine_336.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_336, CType(336, Short))
		Me._ctlLine_336.Location = New System.Drawing.Point(5, 936)
		Me._ctlLine_336.Name = "_ctlLine_336"
		Me._ctlLine_336.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_336.TabIndex = 1074
		Me._ctlLabel_52.AutoSize = True
		Me._ctlLabel_52.BackColor = System.Drawing.Color.White
		Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_52, CType(52, Short))
		Me._ctlLabel_52.Location = New System.Drawing.Point(10, 8)
		Me._ctlLabel_52.Name = "_ctlLabel_52"
		Me._ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_52.Size = New System.Drawing.Size(136, 13)
		Me._ctlLabel_52.TabIndex = 51
		Me._ctlLabel_52.Text = "PREMISES INFORMATION"
		Me._ctlLabel_53.AutoSize = True
		Me._ctlLabel_53.BackColor = System.Drawing.Color.White
		Me._ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_53.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_53, CType(53, Short))
		Me._ctlLabel_53.Location = New System.Drawing.Point(61, 8)
		Me._ctlLabel_53.Name = "_ctlLabel_53"
		Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_53.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_53.TabIndex = 52
		Me._ctlLabel_54.AutoSize = True
		Me._ctlLabel_54.BackColor = System.Drawing.Color.White
		Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_54, CType(54, Short))
		Me._ctlLabel_54.Location = New System.Drawing.Point(247, 9)
		Me._ctlLabel_54.Name = "_ctlLabel_54"
		Me._ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_54.Size = New System.Drawing.Size(55, 10)
		Me._ctlLabel_54.TabIndex = 53
		Me._ctlLabel_54.Text = "PREMISES # :"
		Me._ctlLabel_55.AutoSize = True
		Me._ctlLabel_55.BackColor = System.Drawing.Color.White
		Me._ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_55.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_55, CType(55, Short))
		Me._ctlLabel_55.Location = New System.Drawing.Point(288, 9)
		Me._ctlLabel_55.Name = "_ctlLabel_55"
		Me._ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_55.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_55.TabIndex = 54
		Me._ctlLabel_56.AutoSize = True
		Me._ctlLabel_56.BackColor = System.Drawing.Color.White
		Me._ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_56, CType(56, Short))
		Me._ctlLabel_56.Location = New System.Drawing.Point(293, 9)
		Me._ctlLabel_56.Name = "_ctlLabel_56"
		Me._ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_56.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_56.TabIndex = 55
		Me._ctlLabel_57.AutoSize = True
		Me._ctlLabel_57.BackColor = System.Drawing.Color.White
		Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_57, CType(57, Short))
		Me._ctlLabel_57.Location = New System.Drawing.Point(336, 9)
		Me._ctlLabel_57.Name = "_ctlLabel_57"
		Me._ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_57.Size = New System.Drawing.Size(52, 10)
		Me._ctlLabel_57.TabIndex = 56
		Me._ctlLabel_57.Text = "BUILDING # :"
		Me._ctlLabel_58.AutoSize = True
		Me._ctlLabel_58.BackColor = System.Drawing.Color.White
		Me._ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_58, CType(58, Short))
		Me._ctlLabel_58.Location = New System.Drawing.Point(375, 9)
		Me._ctlLabel_58.Name = "_ctlLabel_58"
		Me._ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_58.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_58.TabIndex = 57
		Me._ctlLabel_59.AutoSize = True
		Me._ctlLabel_59.BackColor = System.Drawing.Color.White
		Me._ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_59, CType(59, Short))
		Me._ctlLabel_59.Location = New System.Drawing.Point(380, 9)
		Me._ctlLabel_59.Name = "_ctlLabel_59"
		Me._ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_59.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_59.TabIndex = 58
		Me._ctlLabel_60.AutoSize = True
		Me._ctlLabel_60.BackColor = System.Drawing.Color.White
		Me._ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_60.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_60, CType(60, Short))
		Me._ctlLabel_60.Location = New System.Drawing.Point(423, 9)
		Me._ctlLabel_60.Name = "_ctlLabel_60"
		Me._ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_60.Size = New System.Drawing.Size(80, 10)
		Me._ctlLabel_60.TabIndex = 59
		Me._ctlLabel_60.Text = "STREET ADDRESS :"
		Me._ctlLabel_61.AutoSize = True
		Me._ctlLabel_61.BackColor = System.Drawing.Color.White
		Me._ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region 
End Class
