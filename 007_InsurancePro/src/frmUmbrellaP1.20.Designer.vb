Partial Friend Class frmUmbrellaP1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart6()
		_ctlLine_195.Name = "_ctlLine_195"
		_ctlLine_195.Size = New System.Drawing.Size(197, 1)
		_ctlLine_195.TabIndex = 954
		_ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_196, CType(196, Short))
		_ctlLine_196.Location = New System.Drawing.Point(2, 570)
		_ctlLine_196.Name = "_ctlLine_196"
		_ctlLine_196.Size = New System.Drawing.Size(768, 1)
		_ctlLine_196.TabIndex = 955
		_ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_197, CType(197, Short))
		_ctlLine_197.Location = New System.Drawing.Point(69, 568)
		_ctlLine_197.Name = "_ctlLine_197"
		_ctlLine_197.Size = New System.Drawing.Size(1, 32)
		_ctlLine_197.TabIndex = 956
		_ctlLine_198.BackColor = System.Drawing.Color.Red
		_ctlLine_198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_198.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_198, CType(198, Short))
		_ctlLine_198.Location = New System.Drawing.Point(266, 567)
		_ctlLine_198.Name = "_ctlLine_198"
		_ctlLine_198.Size = New System.Drawing.Size(1, 33)
		_ctlLine_198.TabIndex = 957
		_ctlLine_198.Text = "_ctlLine_198"
		_ctlLine_199.BackColor = System.Drawing.Color.Red
		_ctlLine_199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_199.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_199, CType(199, Short))
		_ctlLine_199.Location = New System.Drawing.Point(352, 567)
		_ctlLine_199.Name = "_ctlLine_199"
		_ctlLine_199.Size = New System.Drawing.Size(1, 33)
		_ctlLine_199.TabIndex = 958
		_ctlLine_199.Text = "_ctlLine_199"
		_ctlLine_200.BackColor = System.Drawing.Color.Red
		_ctlLine_200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_200.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_200, CType(200, Short))
		_ctlLine_200.Location = New System.Drawing.Point(439, 567)
		_ctlLine_200.Name = "_ctlLine_200"
		_ctlLine_200.Size = New System.Drawing.Size(1, 33)
		_ctlLine_200.TabIndex = 959
		_ctlLine_200.Text = "_ctlLine_200"
		_ctlLine_201.BackColor = System.Drawing.Color.Red
		_ctlLine_201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_201.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_201, CType(201, Short))
		_ctlLine_201.Location = New System.Drawing.Point(636, 567)
		_ctlLine_201.Name = "_ctlLine_201"
		_ctlLine_201.Size = New System.Drawing.Size(1, 33)
		_ctlLine_201.TabIndex = 960
		_ctlLine_201.Text = "_ctlLine_201"
		_ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_202, CType(202, Short))
		_ctlLine_202.Location = New System.Drawing.Point(732, 567)
		_ctlLine_202.Name = "_ctlLine_202"
		_ctlLine_202.Size = New System.Drawing.Size(1, 32)
		_ctlLine_202.TabIndex = 961
		_ctlLine_203.BackColor = System.Drawing.Color.Red
		_ctlLine_203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_203.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_203, CType(203, Short))
		_ctlLine_203.Location = New System.Drawing.Point(2, 601)
		_ctlLine_203.Name = "_ctlLine_203"
		_ctlLine_203.Size = New System.Drawing.Size(768, 1)
		_ctlLine_203.TabIndex = 962
		_ctlLine_203.Text = "_ctlLine_203"
		_ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_204, CType(204, Short))
		_ctlLine_204.Location = New System.Drawing.Point(2, 618)
		_ctlLine_204.Name = "_ctlLine_204"
		_ctlLine_204.Size = New System.Drawing.Size(768, 1)
		_ctlLine_204.TabIndex = 963
		_ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_205, CType(205, Short))
		_ctlLine_205.Location = New System.Drawing.Point(21, 617)
		_ctlLine_205.Name = "_ctlLine_205"
		_ctlLine_205.Size = New System.Drawing.Size(1, 16)
		_ctlLine_205.TabIndex = 964
		_ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_206, CType(206, Short))
		_ctlLine_206.Location = New System.Drawing.Point(189, 617)
		_ctlLine_206.Name = "_ctlLine_206"
		_ctlLine_206.Size = New System.Drawing.Size(1, 16)
		_ctlLine_206.TabIndex = 965
		_ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_207, CType(207, Short))
		_ctlLine_207.Location = New System.Drawing.Point(208, 617)
		_ctlLine_207.Name = "_ctlLine_207"
		_ctlLine_207.Size = New System.Drawing.Size(1, 16)
		_ctlLine_207.TabIndex = 966
		_ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_208, CType(208, Short))
		_ctlLine_208.Location = New System.Drawing.Point(391, 617)
		_ctlLine_208.Name = "_ctlLine_208"
		_ctlLine_208.Size = New System.Drawing.Size(1, 16)
		_ctlLine_208.TabIndex = 967
		_ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_209, CType(209, Short))
		_ctlLine_209.Location = New System.Drawing.Point(410, 617)
		_ctlLine_209.Name = "_ctlLine_209"
		_ctlLine_209.Size = New System.Drawing.Size(1, 16)
		_ctlLine_209.TabIndex = 968
		_ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_210, CType(210, Short))
		_ctlLine_210.Location = New System.Drawing.Point(544, 618)
		_ctlLine_210.Name = "_ctlLine_210"
		_ctlLine_210.Size = New System.Drawing.Size(1, 17)
		_ctlLine_210.TabIndex = 969
		_ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_211, CType(211, Short))
		_ctlLine_211.Location = New System.Drawing.Point(564, 618)
		_ctlLine_211.Name = "_ctlLine_211"
		_ctlLine_211.Size = New System.Drawing.Size(1, 17)
		_ctlLine_211.TabIndex = 970
		_ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_212, CType(212, Short))
		_ctlLine_212.Location = New System.Drawing.Point(2, 634)
		_ctlLine_212.Name = "_ctlLine_212"
		_ctlLine_212.Size = New System.Drawing.Size(768, 1)
		_ctlLine_212.TabIndex = 971
		_ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_213, CType(213, Short))
		_ctlLine_213.Location = New System.Drawing.Point(21, 631)
		_ctlLine_213.Name = "_ctlLine_213"
		_ctlLine_213.Size = New System.Drawing.Size(1, 16)
		_ctlLine_213.TabIndex = 972
		_ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_214, CType(214, Short))
		_ctlLine_214.Location = New System.Drawing.Point(2, 650)
		_ctlLine_214.Name = "_ctlLine_214"
		_ctlLine_214.Size = New System.Drawing.Size(768, 1)
		_ctlLine_214.TabIndex = 973
		_ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_215, CType(215, Short))
		_ctlLine_215.Location = New System.Drawing.Point(21, 647)
		_ctlLine_215.Name = "_ctlLine_215"
		_ctlLine_215.Size = New System.Drawing.Size(1, 16)
		_ctlLine_215.TabIndex = 974
		_ctlLine_216.BackColor = System.Drawing.Color.Red
		_ctlLine_216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_216.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_216, CType(216, Short))
		_ctlLine_216.Location = New System.Drawing.Point(688, 649)
		_ctlLine_216.Name = "_ctlLine_216"
		_ctlLine_216.Size = New System.Drawing.Size(1, 16)
		_ctlLine_216.TabIndex = 975
		_ctlLine_216.Text = "_ctlLine_216"
		_ctlLine_217.BackColor = System.Drawing.Color.Red
		_ctlLine_217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_217.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_217, CType(217, Short))
		_ctlLine_217.Location = New System.Drawing.Point(708, 649)
		_ctlLine_217.Name = "_ctlLine_217"
		_ctlLine_217.Size = New System.Drawing.Size(1, 16)
		_ctlLine_217.TabIndex = 976
		_ctlLine_217.Text = "_ctlLine_217"
		_ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_218, CType(218, Short))
		_ctlLine_218.Location = New System.Drawing.Point(729, 649)
		_ctlLine_218.Name = "_ctlLine_218"
		_ctlLine_218.Size = New System.Drawing.Size(1, 17)
		_ctlLine_218.TabIndex = 977
		_ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_219, CType(219, Short))
		_ctlLine_219.Location = New System.Drawing.Point(746, 649)
		_ctlLine_219.Name = "_ctlLine_219"
		_ctlLine_219.Size = New System.Drawing.Size(1, 17)
		_ctlLine_219.TabIndex = 978
		_ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_220, CType(220, Short))
		_ctlLine_220.Location = New System.Drawing.Point(2, 666)
		_ctlLine_220.Name = "_ctlLine_220"
		_ctlLine_220.Size = New System.Drawing.Size(768, 1)
		_ctlLine_220.TabIndex = 979
		_ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_221, CType(221, Short))
		_ctlLine_221.Location = New System.Drawing.Point(21, 663)
		_ctlLine_221.Name = "_ctlLine_221"
		_ctlLine_221.Size = New System.Drawing.Size(1, 17)
		_ctlLine_221.TabIndex = 980
		_ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_222, CType(222, Short))
		_ctlLine_222.Location = New System.Drawing.Point(2, 682)
		_ctlLine_222.Name = "_ctlLine_222"
		_ctlLine_222.Size = New System.Drawing.Size(768, 1)
		_ctlLine_222.TabIndex = 981
		_ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_223, CType(223, Short))
		_ctlLine_223.Location = New System.Drawing.Point(21, 679)
		_ctlLine_223.Name = "_ctlLine_223"
		_ctlLine_223.Size = New System.Drawing.Size(1, 16)
		_ctlLine_223.TabIndex = 982
		_ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_224, CType(224, Short))
		_ctlLine_224.Location = New System.Drawing.Point(2, 698)
		_ctlLine_224.Name = "_ctlLine_224"
		_ctlLine_224.Size = New System.Drawing.Size(768, 1)
		_ctlLine_224.TabIndex = 983
		_ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_225, CType(225, Short))
		_ctlLine_225.Location = New System.Drawing.Point(21, 696)
		_ctlLine_225.Name = "_ctlLine_225"
		_ctlLine_225.Size = New System.Drawing.Size(1, 16)
		_ctlLine_225.TabIndex = 984
		_ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_226, CType(226, Short))
		_ctlLine_226.Location = New System.Drawing.Point(544, 698)
		_ctlLine_226.Name = "_ctlLine_226"
		_ctlLine_226.Size = New System.Drawing.Size(1, 16)
		_ctlLine_226.TabIndex = 985
		_ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_227, CType(227, Short))
		_ctlLine_227.Location = New System.Drawing.Point(564, 698)
		_ctlLine_227.Name = "_ctlLine_227"
		_ctlLine_227.Size = New System.Drawing.Size(1, 16)
		_ctlLine_227.TabIndex = 986
		_ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_228, CType(228, Short))
		_ctlLine_228.Location = New System.Drawing.Point(727, 697)
		_ctlLine_228.Name = "_ctlLine_228"
		_ctlLine_228.Size = New System.Drawing.Size(1, 17)
		_ctlLine_228.TabIndex = 987
		_ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_229, CType(229, Short))
		_ctlLine_229.Location = New System.Drawing.Point(746, 697)
		_ctlLine_229.Name = "_ctlLine_229"
		_ctlLine_229.Size = New System.Drawing.Size(1, 17)
		_ctlLine_229.TabIndex = 988
		_ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_230, CType(230, Short))
		_ctlLine_230.Location = New System.Drawing.Point(2, 714)
		_ctlLine_230.Name = "_ctlLine_230"
		_ctlLine_230.Size = New System.Drawing.Size(768, 1)
		_ctlLine_230.TabIndex = 989
		_ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_231, CType(231, Short))
		_ctlLine_231.Location = New System.Drawing.Point(2, 714)
		_ctlLine_231.Name = "_ctlLine_231"
		_ctlLine_231.Size = New System.Drawing.Size(768, 1)
		_ctlLine_231.TabIndex = 990
		_ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_232, CType(232, Short))
		_ctlLine_232.Location = New System.Drawing.Point(2, 730)
		_ctlLine_232.Name = "_ctlLine_232"
		_ctlLine_232.Size = New System.Drawing.Size(768, 1)
		_ctlLine_232.TabIndex = 991
		_ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_233, CType(233, Short))
		_ctlLine_233.Location = New System.Drawing.Point(252, 727)
		_ctlLine_233.Name = "_ctlLine_233"
		_ctlLine_233.Size = New System.Drawing.Size(1, 16)
		_ctlLine_233.TabIndex = 992
		_ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_234, CType(234, Short))
		_ctlLine_234.Location = New System.Drawing.Point(540, 730)
		_ctlLine_234.Name = "_ctlLine_234"
		_ctlLine_234.Size = New System.Drawing.Size(1, 16)
		_ctlLine_234.TabIndex = 993
		_ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_235, CType(235, Short))
		_ctlLine_235.Location = New System.Drawing.Point(2, 744)
		_ctlLine_235.Name = "_ctlLine_235"
		_ctlLine_235.Size = New System.Drawing.Size(768, 1)
		_ctlLine_235.TabIndex = 994
		_ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_236, CType(236, Short))
		_ctlLine_236.Location = New System.Drawing.Point(2, 743)
		_ctlLine_236.Name = "_ctlLine_236"
		_ctlLine_236.Size = New System.Drawing.Size(1, 48)
		_ctlLine_236.TabIndex = 995
		_ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_237, CType(237, Short))
		_ctlLine_237.Location = New System.Drawing.Point(26, 743)
		_ctlLine_237.Name = "_ctlLine_237"
		_ctlLine_237.Size = New System.Drawing.Size(1, 48)
		_ctlLine_237.TabIndex = 996
		_ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_238, CType(238, Short))
		_ctlLine_238.Location = New System.Drawing.Point(252, 743)
		_ctlLine_238.Name = "_ctlLine_238"
		_ctlLine_238.Size = New System.Drawing.Size(1, 16)
		_ctlLine_238.TabIndex = 997
		_ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_239, CType(239, Short))
		_ctlLine_239.Location = New System.Drawing.Point(276, 743)
		_ctlLine_239.Name = "_ctlLine_239"
		_ctlLine_239.Size = New System.Drawing.Size(1, 16)
		_ctlLine_239.TabIndex = 998
		_ctlLine_240.BackColor = System.Drawing.Color.Red
		_ctlLine_240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_240.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_240, CType(240, Short))
		_ctlLine_240.Location = New System.Drawing.Point(516, 744)
		_ctlLine_240.Name = "_ctlLine_240"
		_ctlLine_240.Size = New System.Drawing.Size(1, 18)
		_ctlLine_240.TabIndex = 999
		_ctlLine_240.Text = "_ctlLine_240"
		_ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_241, CType(241, Short))
		_ctlLine_241.Location = New System.Drawing.Point(540, 746)
		_ctlLine_241.Name = "_ctlLine_241"
		_ctlLine_241.Size = New System.Drawing.Size(1, 16)
		_ctlLine_241.TabIndex = 1000
		_ctlLine_242.BackColor = System.Drawing.Color.Red
		_ctlLine_242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_242.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_242, CType(242, Short))
		_ctlLine_242.Location = New System.Drawing.Point(564, 743)
		_ctlLine_242.Name = "_ctlLine_242"
		_ctlLine_242.Size = New System.Drawing.Size(1, 18)
		_ctlLine_242.TabIndex = 1001
		_ctlLine_242.Text = "_ctlLine_242"
		_ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_243, CType(243, Short))
		_ctlLine_243.Location = New System.Drawing.Point(746, 743)
		_ctlLine_243.Name = "_ctlLine_243"
		_ctlLine_243.Size = New System.Drawing.Size(1, 16)
		_ctlLine_243.TabIndex = 1002
		_ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_244, CType(244, Short))
		_ctlLine_244.Location = New System.Drawing.Point(2, 759)
		_ctlLine_244.Name = "_ctlLine_244"
		_ctlLine_244.Size = New System.Drawing.Size(24, 1)
		_ctlLine_244.TabIndex = 1003
		_ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_245, CType(245, Short))
		_ctlLine_245.Location = New System.Drawing.Point(252, 759)
		_ctlLine_245.Name = "_ctlLine_245"
		_ctlLine_245.Size = New System.Drawing.Size(24, 1)
		_ctlLine_245.TabIndex = 1004
		_ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_246, CType(246, Short))
		_ctlLine_246.Location = New System.Drawing.Point(252, 759)
		_ctlLine_246.Name = "_ctlLine_246"
		_ctlLine_246.Size = New System.Drawing.Size(1, 17)
		_ctlLine_246.TabIndex = 1005
		_ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_247, CType(247, Short))
		_ctlLine_247.Location = New System.Drawing.Point(276, 759)
		_ctlLine_247.Name = "_ctlLine_247"
		_ctlLine_247.Size = New System.Drawing.Size(1, 17)
		_ctlLine_247.TabIndex = 1006
		_ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_248, CType(248, Short))
		_ctlLine_248.Location = New System.Drawing.Point(516, 762)
		_ctlLine_248.Name = "_ctlLine_248"
		_ctlLine_248.Size = New System.Drawing.Size(24, 1)
		_ctlLine_248.TabIndex = 1007
		_ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_249, CType(249, Short))
		_ctlLine_249.Location = New System.Drawing.Point(516, 762)
		_ctlLine_249.Name = "_ctlLine_249"
		_ctlLine_249.Size = New System.Drawing.Size(1, 17)
		_ctlLine_249.TabIndex = 1008
		_ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_250, CType(250, Short))
		_ctlLine_250.Location = New System.Drawing.Point(540, 762)
		_ctlLine_250.Name = "_ctlLine_250"
		_ctlLine_250.Size = New System.Drawing.Size(1, 17)
		_ctlLine_250.TabIndex = 1009
		_ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_251, CType(251, Short))
		_ctlLine_251.Location = New System.Drawing.Point(540, 762)
		_ctlLine_251.Name = "_ctlLine_251"
		_ctlLine_251.Size = New System.Drawing.Size(24, 1)
		_ctlLine_251.TabIndex = 1010
		_ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_252, CType(252, Short))
		_ctlLine_252.Location = New System.Drawing.Point(564, 762)
		_ctlLine_252.Name = "_ctlLine_252"
		_ctlLine_252.Size = New System.Drawing.Size(1, 17)
		_ctlLine_252.TabIndex = 1011
		_ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_253, CType(253, Short))
		_ctlLine_253.Location = New System.Drawing.Point(746, 759)
		_ctlLine_253.Name = "_ctlLine_253"
		_ctlLine_253.Size = New System.Drawing.Size(1, 17)
		_ctlLine_253.TabIndex = 1012
		_ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_254, CType(254, Short))
		_ctlLine_254.Location = New System.Drawing.Point(746, 759)
		_ctlLine_254.Name = "_ctlLine_254"
		_ctlLine_254.Size = New System.Drawing.Size(24, 1)
		_ctlLine_254.TabIndex = 1013
		_ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_255, CType(255, Short))
		_ctlLine_255.Location = New System.Drawing.Point(2, 775)
		_ctlLine_255.Name = "_ctlLine_255"
		_ctlLine_255.Size = New System.Drawing.Size(24, 1)
		_ctlLine_255.TabIndex = 1014
		_ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_256, CType(256, Short))
		_ctlLine_256.Location = New System.Drawing.Point(252, 775)
		_ctlLine_256.Name = "_ctlLine_256"
		_ctlLine_256.Size = New System.Drawing.Size(24, 1)
		_ctlLine_256.TabIndex = 1015
		_ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_257, CType(257, Short))
		_ctlLine_257.Location = New System.Drawing.Point(252, 775)
		_ctlLine_257.Name = "_ctlLine_257"
		_ctlLine_257.Size = New System.Drawing.Size(1, 16)
		_ctlLine_257.TabIndex = 1016
		_ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_258, CType(258, Short))
		_ctlLine_258.Location = New System.Drawing.Point(276, 775)
		_ctlLine_258.Name = "_ctlLine_258"
		_ctlLine_258.Size = New System.Drawing.Size(1, 16)
		_ctlLine_258.TabIndex = 1017
		_ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_259, CType(259, Short))
		_ctlLine_259.Location = New System.Drawing.Point(516, 778)
		_ctlLine_259.Name = "_ctlLine_259"
		_ctlLine_259.Size = New System.Drawing.Size(1, 16)
		_ctlLine_259.TabIndex = 1018
		_ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_260, CType(260, Short))
		_ctlLine_260.Location = New System.Drawing.Point(516, 778)
		_ctlLine_260.Name = "_ctlLine_260"
		_ctlLine_260.Size = New System.Drawing.Size(24, 1)
		_ctlLine_260.TabIndex = 1019
		_ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_261, CType(261, Short))
		_ctlLine_261.Location = New System.Drawing.Point(540, 778)
		_ctlLine_261.Name = "_ctlLine_261"
		_ctlLine_261.Size = New System.Drawing.Size(1, 16)
		_ctlLine_261.TabIndex = 1020
		_ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_262, CType(262, Short))
		_ctlLine_262.Location = New System.Drawing.Point(540, 778)
		_ctlLine_262.Name = "_ctlLine_262"
		_ctlLine_262.Size = New System.Drawing.Size(24, 1)
		_ctlLine_262.TabIndex = 1021
		_ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_263, CType(263, Short))
		_ctlLine_263.Location = New System.Drawing.Point(564, 778)
		_ctlLine_263.Name = "_ctlLine_263"
		_ctlLine_263.Size = New System.Drawing.Size(1, 16)
		_ctlLine_263.TabIndex = 1022
		_ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_264, CType(264, Short))
		_ctlLine_264.Location = New System.Drawing.Point(746, 775)
		_ctlLine_264.Name = "_ctlLine_264"
		_ctlLine_264.Size = New System.Drawing.Size(1, 16)
		_ctlLine_264.TabIndex = 1023
		_ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_265, CType(265, Short))
		_ctlLine_265.Location = New System.Drawing.Point(746, 775)
		_ctlLine_265.Name = "_ctlLine_265"
		_ctlLine_265.Size = New System.Drawing.Size(24, 1)
		_ctlLine_265.TabIndex = 1024
		_ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_266, CType(266, Short))
		_ctlLine_266.Location = New System.Drawing.Point(2, 791)
		_ctlLine_266.Name = "_ctlLine_266"
		_ctlLine_266.Size = New System.Drawing.Size(250, 1)
		_ctlLine_266.TabIndex = 1025
		_ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_267, CType(267, Short))
		_ctlLine_267.Location = New System.Drawing.Point(2, 791)
		_ctlLine_267.Name = "_ctlLine_267"
		_ctlLine_267.Size = New System.Drawing.Size(1, 16)
		_ctlLine_267.TabIndex = 1026
		_ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_268, CType(268, Short))
		_ctlLine_268.Location = New System.Drawing.Point(252, 791)
		_ctlLine_268.Name = "_ctlLine_268"
		_ctlLine_268.Size = New System.Drawing.Size(1, 16)
		_ctlLine_268.TabIndex = 1027
		_ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_269, CType(269, Short))
		_ctlLine_269.Location = New System.Drawing.Point(252, 791)
		_ctlLine_269.Name = "_ctlLine_269"
		_ctlLine_269.Size = New System.Drawing.Size(24, 1)
		_ctlLine_269.TabIndex = 1028
		_ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_270, CType(270, Short))
		_ctlLine_270.Location = New System.Drawing.Point(276, 791)
		_ctlLine_270.Name = "_ctlLine_270"
		_ctlLine_270.Size = New System.Drawing.Size(1, 16)
		_ctlLine_270.TabIndex = 1029
		_ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_271, CType(271, Short))
		_ctlLine_271.Location = New System.Drawing.Point(516, 794)
		_ctlLine_271.Name = "_ctlLine_271"
		_ctlLine_271.Size = New System.Drawing.Size(1, 16)
		_ctlLine_271.TabIndex = 1030
		_ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_272, CType(272, Short))
		_ctlLine_272.Location = New System.Drawing.Point(516, 794)
		_ctlLine_272.Name = "_ctlLine_272"
		_ctlLine_272.Size = New System.Drawing.Size(24, 1)
		_ctlLine_272.TabIndex = 1031
		_ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_273, CType(273, Short))
		_ctlLine_273.Location = New System.Drawing.Point(540, 794)
		_ctlLine_273.Name = "_ctlLine_273"
		_ctlLine_273.Size = New System.Drawing.Size(1, 16)
		_ctlLine_273.TabIndex = 1032
		_ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_274, CType(274, Short))
		_ctlLine_274.Location = New System.Drawing.Point(540, 794)
		_ctlLine_274.Name = "_ctlLine_274"
		_ctlLine_274.Size = New System.Drawing.Size(24, 1)
		_ctlLine_274.TabIndex = 1033
		_ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_275, CType(275, Short))
		_ctlLine_275.Location = New System.Drawing.Point(564, 794)
		_ctlLine_275.Name = "_ctlLine_275"
		_ctlLine_275.Size = New System.Drawing.Size(1, 16)
		_ctlLine_275.TabIndex = 1034
		_ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_276, CType(276, Short))
		_ctlLine_276.Location = New System.Drawing.Point(746, 791)
		_ctlLine_276.Name = "_ctlLine_276"
		_ctlLine_276.Size = New System.Drawing.Size(1, 16)
		_ctlLine_276.TabIndex = 1035
		_ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_277, CType(277, Short))
		_ctlLine_277.Location = New System.Drawing.Point(746, 791)
		_ctlLine_277.Name = "_ctlLine_277"
		_ctlLine_277.Size = New System.Drawing.Size(24, 1)
		_ctlLine_277.TabIndex = 1036
		_ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_278, CType(278, Short))
		_ctlLine_278.Location = New System.Drawing.Point(2, 807)
		_ctlLine_278.Name = "_ctlLine_278"
		_ctlLine_278.Size = New System.Drawing.Size(250, 1)
		_ctlLine_278.TabIndex = 1037
		_ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_279, CType(279, Short))
		_ctlLine_279.Location = New System.Drawing.Point(2, 807)
		_ctlLine_279.Name = "_ctlLine_279"
		_ctlLine_279.Size = New System.Drawing.Size(1, 17)
		_ctlLine_279.TabIndex = 1038
		_ctlLine_280.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_280, CType(280, Short))
		_ctlLine_280.Location = New System.Drawing.Point(26, 807)
		_ctlLine_280.Name = "_ctlLine_280"
		_ctlLine_280.Size = New System.Drawing.Size(1, 17)
		_ctlLine_280.TabIndex = 1039
		_ctlLine_281.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_281, CType(281, Short))
		_ctlLine_281.Location = New System.Drawing.Point(228, 807)
		_ctlLine_281.Name = "_ctlLine_281"
		_ctlLine_281.Size = New System.Drawing.Size(1, 17)
		_ctlLine_281.TabIndex = 1040
		_ctlLine_282.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_282, CType(282, Short))
		_ctlLine_282.Location = New System.Drawing.Point(252, 807)
		_ctlLine_282.Name = "_ctlLine_282"
		_ctlLine_282.Size = New System.Drawing.Size(24, 1)
		_ctlLine_282.TabIndex = 1041
		_ctlLine_283.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_283, CType(283, Short))
		_ctlLine_283.Location = New System.Drawing.Point(252, 807)
		_ctlLine_283.Name = "_ctlLine_283"
		_ctlLine_283.Size = New System.Drawing.Size(1, 17)
		_ctlLine_283.TabIndex = 1042
		_ctlLine_284.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_284, CType(284, Short))
		_ctlLine_284.Location = New System.Drawing.Point(276, 807)
		_ctlLine_284.Name = "_ctlLine_284"
		_ctlLine_284.Size = New System.Drawing.Size(1, 17)
		_ctlLine_284.TabIndex = 1043
		_ctlLine_285.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_285, CType(285, Short))
		_ctlLine_285.Location = New System.Drawing.Point(516, 810)
		_ctlLine_285.Name = "_ctlLine_285"
		_ctlLine_285.Size = New System.Drawing.Size(1, 17)
		_ctlLine_285.TabIndex = 1044
		_ctlLine_286.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_286, CType(286, Short))
		_ctlLine_286.Location = New System.Drawing.Point(516, 810)
		_ctlLine_286.Name = "_ctlLine_286"
		_ctlLine_286.Size = New System.Drawing.Size(24, 1)
		_ctlLine_286.TabIndex = 1045
		_ctlLine_287.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_287, CType(287, Short))
		_ctlLine_287.Location = New System.Drawing.Point(540, 810)
		_ctlLine_287.Name = "_ctlLine_287"
		_ctlLine_287.Size = New System.Drawing.Size(24, 1)
		_ctlLine_287.TabIndex = 1046
		_ctlLine_288.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_288, CType(288, Short))
		_ctlLine_288.Location = New System.Drawing.Point(540, 810)
		_ctlLine_288.Name = "_ctlLine_288"
		_ctlLine_288.Size = New System.Drawing.Size(1, 17)
		_ctlLine_288.TabIndex = 1047
		_ctlLine_289.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_289, CType(289, Short))
		_ctlLine_289.Location = New System.Drawing.Point(564, 810)
		_ctlLine_289.Name = "_ctlLine_289"
		_ctlLine_289.Size = New System.Drawing.Size(1, 17)
		_ctlLine_289.TabIndex = 1048
		_ctlLine_290.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_290, CType(290, Short))
		_ctlLine_290.Location = New System.Drawing.Point(746, 807)
		_ctlLine_290.Name = "_ctlLine_290"
		_ctlLine_290.Size = New System.Drawing.Size(1, 17)
		_ctlLine_290.TabIndex = 1049
		_ctlLine_291.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_291, CType(291, Short))
		_ctlLine_291.Location = New System.Drawing.Point(746, 807)
		_ctlLine_291.Name = "_ctlLine_291"
		_ctlLine_291.Size = New System.Drawing.Size(24, 1)
		_ctlLine_291.TabIndex = 1050
		_ctlLine_292.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_292, CType(292, Short))
		_ctlLine_292.Location = New System.Drawing.Point(2, 823)
		_ctlLine_292.Name = "_ctlLine_292"
		_ctlLine_292.Size = New System.Drawing.Size(24, 1)
		_ctlLine_292.TabIndex = 1051
		_ctlLine_293.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_293, CType(293, Short))
		_ctlLine_293.Location = New System.Drawing.Point(2, 823)
		_ctlLine_293.Name = "_ctlLine_293"
		_ctlLine_293.Size = New System.Drawing.Size(1, 16)
		_ctlLine_293.TabIndex = 1052
		_ctlLine_294.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_294, CType(294, Short))
		_ctlLine_294.Location = New System.Drawing.Point(26, 823)
		_ctlLine_294.Name = "_ctlLine_294"
		_ctlLine_294.Size = New System.Drawing.Size(1, 16)
		_ctlLine_294.TabIndex = 1053
		_ctlLine_295.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_295, CType(295, Short))
		_ctlLine_295.Location = New System.Drawing.Point(228, 823)
		_ctlLine_295.Name = "_ctlLine_295"
		_ctlLine_295.Size = New System.Drawing.Size(24, 1)
		_ctlLine_295.TabIndex = 1054
		_ctlLine_296.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_296, CType(296, Short))
		_ctlLine_296.Location = New System.Drawing.Point(228, 823)
		_ctlLine_296.Name = "_ctlLine_296"
		_ctlLine_296.Size = New System.Drawing.Size(1, 16)
		_ctlLine_296.TabIndex = 1055
		_ctlLine_297.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_297, CType(297, Short))
		_ctlLine_297.Location = New System.Drawing.Point(252, 823)
		_ctlLine_297.Name = "_ctlLine_297"
		_ctlLine_297.Size = New System.Drawing.Size(24, 1)
		_ctlLine_297.TabIndex = 1056
		_ctlLine_298.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_298, CType(298, Short))
		_ctlLine_298.Location = New System.Drawing.Point(252, 823)
		_ctlLine_298.Name = "_ctlLine_298"
		_ctlLine_298.Size = New System.Drawing.Size(1, 16)
		_ctlLine_298.TabIndex = 1057
		_ctlLine_299.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_299, CType(299, Short))
		_ctlLine_299.Location = New System.Drawing.Point(276, 823)
		_ctlLine_299.Name = "_ctlLine_299"
		_ctlLine_299.Size = New System.Drawing.Size(1, 16)
		_ctlLine_299.TabIndex = 1058
		_ctlLine_300.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_300, CType(300, Short))
		_ctlLine_300.Location = New System.Drawing.Point(516, 826)
		_ctlLine_300.Name = "_ctlLine_300"
		_ctlLine_300.Size = New System.Drawing.Size(24, 1)
		_ctlLine_300.TabIndex = 1059
		_ctlLine_301.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_301, CType(301, Short))
		_ctlLine_301.Location = New System.Drawing.Point(516, 826)
		_ctlLine_301.Name = "_ctlLine_301"
		_ctlLine_301.Size = New System.Drawing.Size(1, 16)
		_ctlLine_301.TabIndex = 1060
		_ctlLine_302.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_302, CType(302, Short))
		_ctlLine_302.Location = New System.Drawing.Point(540, 826)
		_ctlLine_302.Name = "_ctlLine_302"
		_ctlLine_302.Size = New System.Drawing.Size(1, 16)
		_ctlLine_302.TabIndex = 1061
		_ctlLine_303.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_303, CType(303, Short))
		_ctlLine_303.Location = New System.Drawing.Point(540, 826)
		_ctlLine_303.Name = "_ctlLine_303"
		_ctlLine_303.Size = New System.Drawing.Size(24, 1)
		_ctlLine_303.TabIndex = 1062
		_ctlLine_304.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_304, CType(304, Short))
		_ctlLine_304.Location = New System.Drawing.Point(564, 826)
		_ctlLine_304.Name = "_ctlLine_304"
		_ctlLine_304.Size = New System.Drawing.Size(1, 16)
		_ctlLine_304.TabIndex = 1063
		_ctlLine_305.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_305, CType(305, Short))
		_ctlLine_305.Location = New System.Drawing.Point(746, 823)
		_ctlLine_305.Name = "_ctlLine_305"
		_ctlLine_305.Size = New System.Drawing.Size(24, 1)
		_ctlLine_305.TabIndex = 1064
		_ctlLine_306.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_306, CType(306, Short))
		_ctlLine_306.Location = New System.Drawing.Point(746, 823)
		_ctlLine_306.Name = "_ctlLine_306"
		_ctlLine_306.Size = New System.Drawing.Size(1, 16)
		_ctlLine_306.TabIndex = 1065
		_ctlLine_307.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_307, CType(307, Short))
		_ctlLine_307.Location = New System.Drawing.Point(2, 839)
		_ctlLine_307.Name = "_ctlLine_307"
		_ctlLine_307.Size = New System.Drawing.Size(1, 16)
		_ctlLine_307.TabIndex = 1066
		_ctlLine_308.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_308, CType(308, Short))
		_ctlLine_308.Location = New System.Drawing.Point(2, 839)
		_ctlLine_308.Name = "_ctlLine_308"
		_ctlLine_308.Size = New System.Drawing.Size(24, 1)
		_ctlLine_308.TabIndex = 1067
		_ctlLine_309.BackColor = System.Drawing.Color.Red
		_ctlLine_309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_309.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_309, CType(309, Short))
		_ctlLine_309.Location = New System.Drawing.Point(26, 839)
		_ctlLine_309.Name = "_ctlLine_309"
		_ctlLine_309.Size = New System.Drawing.Size(1, 18)
		_ctlLine_309.TabIndex = 1068
		_ctlLine_310.BackColor = System.Drawing.Color.Red
		_ctlLine_310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_310.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_310, CType(310, Short))
		_ctlLine_310.Location = New System.Drawing.Point(228, 839)
		_ctlLine_310.Name = "_ctlLine_310"
		_ctlLine_310.Size = New System.Drawing.Size(1, 18)
		_ctlLine_310.TabIndex = 1069
		_ctlLine_310.Text = "_ctlLine_310"
		_ctlLine_311.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_311, CType(311, Short))
		_ctlLine_311.Location = New System.Drawing.Point(228, 839)
		_ctlLine_311.Name = "_ctlLine_311"
		_ctlLine_311.Size = New System.Drawing.Size(24, 1)
		_ctlLine_311.TabIndex = 1070
		_ctlLine_312.BackColor = System.Drawing.Color.Red
		_ctlLine_312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_312.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_312, CType(312, Short))
		_ctlLine_312.Location = New System.Drawing.Point(252, 839)
		_ctlLine_312.Name = "_ctlLine_312"
		_ctlLine_312.Size = New System.Drawing.Size(1, 18)
		_ctlLine_312.TabIndex = 1071
		_ctlLine_312.Text = "_ctlLine_312"
		_ctlLine_313.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_313, CType(313, Short))
		_ctlLine_313.Location = New System.Drawing.Point(252, 839)
		_ctlLine_313.Name = "_ctlLine_313"
		_ctlLine_313.Size = New System.Drawing.Size(24, 1)
		_ctlLine_313.TabIndex = 1072
		_ctlLine_314.BackColor = System.Drawing.Color.Red
		_ctlLine_314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_314.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_314, CType(314, Short))
		_ctlLine_314.Location = New System.Drawing.Point(276, 839)
		_ctlLine_314.Name = "_ctlLine_314"
		_ctlLine_314.Size = New System.Drawing.Size(1, 18)
		_ctlLine_314.TabIndex = 1073
		_ctlLine_314.Text = "_ctlLine_314"
		_ctlLine_315.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_315, CType(315, Short))
		_ctlLine_315.Location = New System.Drawing.Point(516, 842)
		_ctlLine_315.Name = "_ctlLine_315"
		_ctlLine_315.Size = New System.Drawing.Size(24, 1)
		_ctlLine_315.TabIndex = 1074
		_ctlLine_316.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_316, CType(316, Short))
		_ctlLine_316.Location = New System.Drawing.Point(516, 842)
		_ctlLine_316.Name = "_ctlLine_316"
		_ctlLine_316.Size = New System.Drawing.Size(1, 16)
		_ctlLine_316.TabIndex = 1075
		_ctlLine_317.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_317, CType(317, Short))
		_ctlLine_317.Location = New System.Drawing.Point(540, 842)
		_ctlLine_317.Name = "_ctlLine_317"
		_ctlLine_317.Size = New System.Drawing.Size(24, 1)
		_ctlLine_317.TabIndex = 1076
		_ctlLine_318.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_318, CType(318, Short))
		_ctlLine_318.Location = New System.Drawing.Point(540, 842)
		_ctlLine_318.Name = "_ctlLine_318"
		_ctlLine_318.Size = New System.Drawing.Size(1, 16)
		_ctlLine_318.TabIndex = 1077
		_ctlLine_319.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_319, CType(319, Short))
		_ctlLine_319.Location = New System.Drawing.Point(564, 842)
		_ctlLine_319.Name = "_ctlLine_319"
		_ctlLine_319.Size = New System.Drawing.Size(1, 16)
		_ctlLine_319.TabIndex = 1078
		_ctlLine_320.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_320, CType(320, Short))
		_ctlLine_320.Location = New System.Drawing.Point(746, 839)
		_ctlLine_320.Name = "_ctlLine_320"
		_ctlLine_320.Size = New System.Drawing.Size(24, 1)
		_ctlLine_320.TabIndex = 1079
		_ctlLine_321.BackColor = System.Drawing.Color.Red
		_ctlLine_321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_321.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_321, CType(321, Short))
		_ctlLine_321.Location = New System.Drawing.Point(746, 839)
		_ctlLine_321.Name = "_ctlLine_321"
		_ctlLine_321.Size = New System.Drawing.Size(1, 17)
		_ctlLine_321.TabIndex = 1080
		_ctlLine_321.Text = "_ctlLine_321"
		_ctlLine_322.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_322, CType(322, Short))
		_ctlLine_322.Location = New System.Drawing.Point(2, 858)
		_ctlLine_322.Name = "_ctlLine_322"
		_ctlLine_322.Size = New System.Drawing.Size(768, 1)
		_ctlLine_322.TabIndex = 1081
		_ctlLine_323.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_323, CType(323, Short))
		_ctlLine_323.Location = New System.Drawing.Point(516, 858)
		_ctlLine_323.Name = "_ctlLine_323"
		_ctlLine_323.Size = New System.Drawing.Size(24, 1)
		_ctlLine_323.TabIndex = 1082
		_ctlLine_324.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_324, CType(324, Short))
		_ctlLine_324.Location = New System.Drawing.Point(540, 858)
		_ctlLine_324.Name = "_ctlLine_324"
		_ctlLine_324.Size = New System.Drawing.Size(24, 1)
		_ctlLine_324.TabIndex = 1083
		_ctlLine_325.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_325, CType(325, Short))
		_ctlLine_325.Location = New System.Drawing.Point(2, 922)
		_ctlLine_325.Name = "_ctlLine_325"
		_ctlLine_325.Size = New System.Drawing.Size(768, 1)
		_ctlLine_325.TabIndex = 1084
		_ctlLine_326.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_326, CType(326, Short))
		_ctlLine_326.Location = New System.Drawing.Point(2, 967)
		_ctlLine_326.Name = "_ctlLine_326"
		_ctlLine_326.Size = New System.Drawing.Size(24, 1)
		_ctlLine_326.TabIndex = 1085
		_ctlLine_327.BackColor = System.Drawing.Color.Red
		_ctlLine_327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		_ctlLine_327.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_327, CType(327, Short))
		_ctlLine_327.Location = New System.Drawing.Point(26, 967)
		_ctlLine_327.Name = "_ctlLine_327"
		_ctlLine_327.Size = New System.Drawing.Size(1, 18)
		_ctlLine_327.TabIndex = 1086
		_ctlLine_327.Text = "_ctlLine_327"
		_ctlLine_328.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_328, CType(328, Short))
		_ctlLine_328.Location = New System.Drawing.Point(2, 986)
		_ctlLine_328.Name = "_ctlLine_328"
		_ctlLine_328.Size = New System.Drawing.Size(768, 1)
		_ctlLine_328.TabIndex = 1087
		_ctlLabel_52.AutoSize = True
		_ctlLabel_52.BackColor = System.Drawing.Color.White
		_ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_52.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_52, CType(52, Short))
		_ctlLabel_52.Location = New System.Drawing.Point(18, 5)
		_ctlLabel_52.Name = "_ctlLabel_52"
		_ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_52.Size = New System.Drawing.Size(86, 24)
		_ctlLabel_52.TabIndex = 51
		_ctlLabel_52.Text = "ACORD"
		_ctlLabel_53.AutoSize = True
		_ctlLabel_53.BackColor = System.Drawing.Color.White
		_ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_53.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_53, CType(53, Short))
		_ctlLabel_53.Location = New System.Drawing.Point(117, 6)
		_ctlLabel_53.Name = "_ctlLabel_53"
		_ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_53.Size = New System.Drawing.Size(237, 25)
		_ctlLabel_53.TabIndex = 52
		_ctlLabel_53.Text = "UMBRELLA SECTION"
		_ctlLabel_54.AutoSize = True
		_ctlLabel_54.BackColor = System.Drawing.Color.White
		_ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_54.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_54, CType(54, Short))
		_ctlLabel_54.Location = New System.Drawing.Point(242, 6)
		_ctlLabel_54.Name = "_ctlLabel_54"
		_ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_54.Size = New System.Drawing.Size(0, 25)
		_ctlLabel_54.TabIndex = 53
		_ctlLabel_55.AutoSize = True
		_ctlLabel_55.BackColor = System.Drawing.Color.White
		_ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_55.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_55, CType(55, Short))
		_ctlLabel_55.Location = New System.Drawing.Point(672, 10)
		_ctlLabel_55.Name = "_ctlLabel_55"
		_ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_55.Size = New System.Drawing.Size(94, 10)
		_ctlLabel_55.TabIndex = 54
		_ctlLabel_55.Text = "DATE( MM / DD / YYYY )"
		_ctlLabel_56.AutoSize = True
		_ctlLabel_56.BackColor = System.Drawing.Color.White
		_ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_56.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_56, CType(56, Short))
		_ctlLabel_56.Location = New System.Drawing.Point(695, 10)
		_ctlLabel_56.Name = "_ctlLabel_56"
		_ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_56.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_56.TabIndex = 55
		_ctlLabel_57.AutoSize = True
		_ctlLabel_57.BackColor = System.Drawing.Color.White
		_ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_57.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_57, CType(57, Short))
		_ctlLabel_57.Location = New System.Drawing.Point(698, 10)
		_ctlLabel_57.Name = "_ctlLabel_57"
		_ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_57.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_57.TabIndex = 56
		_ctlLabel_58.AutoSize = True
		_ctlLabel_58.BackColor = System.Drawing.Color.White
		_ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_58.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_58, CType(58, Short))
		_ctlLabel_58.Location = New System.Drawing.Point(712, 10)
		_ctlLabel_58.Name = "_ctlLabel_58"
		_ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_58.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_58.TabIndex = 57
		_ctlLabel_59.AutoSize = True
		_ctlLabel_59.BackColor = System.Drawing.Color.White
		_ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_59.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_59, CType(59, Short))
		_ctlLabel_59.Location = New System.Drawing.Point(714, 10)
		_ctlLabel_59.Name = "_ctlLabel_59"
		_ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_59.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_59.TabIndex = 58
		_ctlLabel_60.AutoSize = True
		_ctlLabel_60.BackColor = System.Drawing.Color.White
		_ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_60.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_60, CType(60, Short))
		_ctlLabel_60.Location = New System.Drawing.Point(726, 10)
		_ctlLabel_60.Name = "_ctlLabel_60"
		_ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_60.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_60.TabIndex = 59
		_ctlLabel_61.AutoSize = True
		_ctlLabel_61.BackColor = System.Drawing.Color.White
		_ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_61.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_61, CType(61, Short))
		_ctlLabel_61.Location = New System.Drawing.Point(728, 10)
		_ctlLabel_61.Name = "_ctlLabel_61"
		_ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_61.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_61.TabIndex = 60
		_ctlLabel_62.AutoSize = True
		_ctlLabel_62.BackColor = System.Drawing.Color.White
		_ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_62.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_62, CType(62, Short))
		_ctlLabel_62.Location = New System.Drawing.Point(750, 10)
		_ctlLabel_62.Name = "_ctlLabel_62"
		_ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_62.Size = New System.Drawing.Size(0, 10)
	End Sub
#End Region 
End Class
