Partial Class frmAutoP1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
		Me._ctlLine_202.Location = New System.Drawing.Point(110, 376)
		Me._ctlLine_202.Name = "_ctlLine_202"
		Me._ctlLine_202.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_202.TabIndex = 1182
		Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_203, CType(203, Short))
		Me._ctlLine_203.Location = New System.Drawing.Point(149, 376)
		Me._ctlLine_203.Name = "_ctlLine_203"
		Me._ctlLine_203.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_203.TabIndex = 1183
		Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_204, CType(204, Short))
		Me._ctlLine_204.Location = New System.Drawing.Point(187, 376)
		Me._ctlLine_204.Name = "_ctlLine_204"
		Me._ctlLine_204.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_204.TabIndex = 1184
		Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_205, CType(205, Short))
		Me._ctlLine_205.Location = New System.Drawing.Point(216, 376)
		Me._ctlLine_205.Name = "_ctlLine_205"
		Me._ctlLine_205.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_205.TabIndex = 1185
		Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_206, CType(206, Short))
		Me._ctlLine_206.Location = New System.Drawing.Point(245, 376)
		Me._ctlLine_206.Name = "_ctlLine_206"
		Me._ctlLine_206.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_206.TabIndex = 1186
		Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_207, CType(207, Short))
		Me._ctlLine_207.Location = New System.Drawing.Point(274, 376)
		Me._ctlLine_207.Name = "_ctlLine_207"
		Me._ctlLine_207.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_207.TabIndex = 1187
		Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_208, CType(208, Short))
		Me._ctlLine_208.Location = New System.Drawing.Point(298, 376)
		Me._ctlLine_208.Name = "_ctlLine_208"
		Me._ctlLine_208.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_208.TabIndex = 1188
		Me._ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_209, CType(209, Short))
		Me._ctlLine_209.Location = New System.Drawing.Point(322, 376)
		Me._ctlLine_209.Name = "_ctlLine_209"
		Me._ctlLine_209.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_209.TabIndex = 1189
		Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_210, CType(210, Short))
		Me._ctlLine_210.Location = New System.Drawing.Point(346, 376)
		Me._ctlLine_210.Name = "_ctlLine_210"
		Me._ctlLine_210.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_210.TabIndex = 1190
		Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_211, CType(211, Short))
		Me._ctlLine_211.Location = New System.Drawing.Point(370, 376)
		Me._ctlLine_211.Name = "_ctlLine_211"
		Me._ctlLine_211.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_211.TabIndex = 1191
		Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_212, CType(212, Short))
		Me._ctlLine_212.Location = New System.Drawing.Point(437, 376)
		Me._ctlLine_212.Name = "_ctlLine_212"
		Me._ctlLine_212.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_212.TabIndex = 1192
		Me._ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_213, CType(213, Short))
		Me._ctlLine_213.Location = New System.Drawing.Point(494, 376)
		Me._ctlLine_213.Name = "_ctlLine_213"
		Me._ctlLine_213.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_213.TabIndex = 1193
		Me._ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_214, CType(214, Short))
		Me._ctlLine_214.Location = New System.Drawing.Point(528, 376)
		Me._ctlLine_214.Name = "_ctlLine_214"
		Me._ctlLine_214.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_214.TabIndex = 1194
		Me._ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_215, CType(215, Short))
		Me._ctlLine_215.Location = New System.Drawing.Point(557, 376)
		Me._ctlLine_215.Name = "_ctlLine_215"
		Me._ctlLine_215.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_215.TabIndex = 1195
		Me._ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_216, CType(216, Short))
		Me._ctlLine_216.Location = New System.Drawing.Point(586, 376)
		Me._ctlLine_216.Name = "_ctlLine_216"
		Me._ctlLine_216.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_216.TabIndex = 1196
		Me._ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_217, CType(217, Short))
		Me._ctlLine_217.Location = New System.Drawing.Point(614, 376)
		Me._ctlLine_217.Name = "_ctlLine_217"
		Me._ctlLine_217.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_217.TabIndex = 1197
		Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_218, CType(218, Short))
		Me._ctlLine_218.Location = New System.Drawing.Point(643, 376)
		Me._ctlLine_218.Name = "_ctlLine_218"
		Me._ctlLine_218.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_218.TabIndex = 1198
		Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_219, CType(219, Short))
		Me._ctlLine_219.Location = New System.Drawing.Point(672, 376)
		Me._ctlLine_219.Name = "_ctlLine_219"
		Me._ctlLine_219.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_219.TabIndex = 1199
		Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_220, CType(220, Short))
		Me._ctlLine_220.Location = New System.Drawing.Point(701, 376)
		Me._ctlLine_220.Name = "_ctlLine_220"
		Me._ctlLine_220.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_220.TabIndex = 1200
		Me._ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_221, CType(221, Short))
		Me._ctlLine_221.Location = New System.Drawing.Point(0, 392)
		Me._ctlLine_221.Name = "_ctlLine_221"
		Me._ctlLine_221.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_221.TabIndex = 1201
		Me._ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_222, CType(222, Short))
		Me._ctlLine_222.Location = New System.Drawing.Point(0, 392)
		Me._ctlLine_222.Name = "_ctlLine_222"
		Me._ctlLine_222.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_222.TabIndex = 1202
		Me._ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_223, CType(223, Short))
		Me._ctlLine_223.Location = New System.Drawing.Point(14, 392)
		Me._ctlLine_223.Name = "_ctlLine_223"
		Me._ctlLine_223.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_223.TabIndex = 1203
		Me._ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_224, CType(224, Short))
		Me._ctlLine_224.Location = New System.Drawing.Point(72, 392)
		Me._ctlLine_224.Name = "_ctlLine_224"
		Me._ctlLine_224.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_224.TabIndex = 1204
		Me._ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_225, CType(225, Short))
		Me._ctlLine_225.Location = New System.Drawing.Point(110, 392)
		Me._ctlLine_225.Name = "_ctlLine_225"
		Me._ctlLine_225.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_225.TabIndex = 1205
		Me._ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_226, CType(226, Short))
		Me._ctlLine_226.Location = New System.Drawing.Point(149, 392)
		Me._ctlLine_226.Name = "_ctlLine_226"
		Me._ctlLine_226.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_226.TabIndex = 1206
		Me._ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_227, CType(227, Short))
		Me._ctlLine_227.Location = New System.Drawing.Point(187, 392)
		Me._ctlLine_227.Name = "_ctlLine_227"
		Me._ctlLine_227.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_227.TabIndex = 1207
		Me._ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_228, CType(228, Short))
		Me._ctlLine_228.Location = New System.Drawing.Point(216, 392)
		Me._ctlLine_228.Name = "_ctlLine_228"
		Me._ctlLine_228.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_228.TabIndex = 1208
		Me._ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_229, CType(229, Short))
		Me._ctlLine_229.Location = New System.Drawing.Point(245, 392)
		Me._ctlLine_229.Name = "_ctlLine_229"
		Me._ctlLine_229.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_229.TabIndex = 1209
		Me._ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_230, CType(230, Short))
		Me._ctlLine_230.Location = New System.Drawing.Point(274, 392)
		Me._ctlLine_230.Name = "_ctlLine_230"
		Me._ctlLine_230.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_230.TabIndex = 1210
		Me._ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_231, CType(231, Short))
		Me._ctlLine_231.Location = New System.Drawing.Point(298, 392)
		Me._ctlLine_231.Name = "_ctlLine_231"
		Me._ctlLine_231.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_231.TabIndex = 1211
		Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_232, CType(232, Short))
		Me._ctlLine_232.Location = New System.Drawing.Point(322, 392)
		Me._ctlLine_232.Name = "_ctlLine_232"
		Me._ctlLine_232.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_232.TabIndex = 1212
		Me._ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_233, CType(233, Short))
		Me._ctlLine_233.Location = New System.Drawing.Point(346, 392)
		Me._ctlLine_233.Name = "_ctlLine_233"
		Me._ctlLine_233.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_233.TabIndex = 1213
		Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_234, CType(234, Short))
		Me._ctlLine_234.Location = New System.Drawing.Point(370, 392)
		Me._ctlLine_234.Name = "_ctlLine_234"
		Me._ctlLine_234.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_234.TabIndex = 1214
		Me._ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_235, CType(235, Short))
		Me._ctlLine_235.Location = New System.Drawing.Point(437, 392)
		Me._ctlLine_235.Name = "_ctlLine_235"
		Me._ctlLine_235.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_235.TabIndex = 1215
		Me._ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_236, CType(236, Short))
		Me._ctlLine_236.Location = New System.Drawing.Point(494, 392)
		Me._ctlLine_236.Name = "_ctlLine_236"
		Me._ctlLine_236.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_236.TabIndex = 1216
		Me._ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_237, CType(237, Short))
		Me._ctlLine_237.Location = New System.Drawing.Point(528, 392)
		Me._ctlLine_237.Name = "_ctlLine_237"
		Me._ctlLine_237.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_237.TabIndex = 1217
		Me._ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_238, CType(238, Short))
		Me._ctlLine_238.Location = New System.Drawing.Point(557, 392)
		Me._ctlLine_238.Name = "_ctlLine_238"
		Me._ctlLine_238.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_238.TabIndex = 1218
		Me._ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_239, CType(239, Short))
		Me._ctlLine_239.Location = New System.Drawing.Point(586, 392)
		Me._ctlLine_239.Name = "_ctlLine_239"
		Me._ctlLine_239.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_239.TabIndex = 1219
		Me._ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_240, CType(240, Short))
		Me._ctlLine_240.Location = New System.Drawing.Point(614, 392)
		Me._ctlLine_240.Name = "_ctlLine_240"
		Me._ctlLine_240.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_240.TabIndex = 1220
		Me._ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_241, CType(241, Short))
		Me._ctlLine_241.Location = New System.Drawing.Point(643, 392)
		Me._ctlLine_241.Name = "_ctlLine_241"
		Me._ctlLine_241.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_241.TabIndex = 1221
		Me._ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_242, CType(242, Short))
		Me._ctlLine_242.Location = New System.Drawing.Point(672, 392)
		Me._ctlLine_242.Name = "_ctlLine_242"
		Me._ctlLine_242.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_242.TabIndex = 1222
		Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_243, CType(243, Short))
		Me._ctlLine_243.Location = New System.Drawing.Point(701, 392)
		Me._ctlLine_243.Name = "_ctlLine_243"
		Me._ctlLine_243.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_243.TabIndex = 1223
		Me._ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_244, CType(244, Short))
		Me._ctlLine_244.Location = New System.Drawing.Point(0, 408)
		Me._ctlLine_244.Name = "_ctlLine_244"
		Me._ctlLine_244.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_244.TabIndex = 1224
		Me._ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_245, CType(245, Short))
		Me._ctlLine_245.Location = New System.Drawing.Point(0, 408)
		Me._ctlLine_245.Name = "_ctlLine_245"
		Me._ctlLine_245.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_245.TabIndex = 1225
		Me._ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_246, CType(246, Short))
		Me._ctlLine_246.Location = New System.Drawing.Point(14, 408)
		Me._ctlLine_246.Name = "_ctlLine_246"
		Me._ctlLine_246.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_246.TabIndex = 1226
		Me._ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_247, CType(247, Short))
		Me._ctlLine_247.Location = New System.Drawing.Point(72, 408)
		Me._ctlLine_247.Name = "_ctlLine_247"
		Me._ctlLine_247.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_247.TabIndex = 1227
		Me._ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_248, CType(248, Short))
		Me._ctlLine_248.Location = New System.Drawing.Point(110, 408)
		Me._ctlLine_248.Name = "_ctlLine_248"
		Me._ctlLine_248.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_248.TabIndex = 1228
		Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_249, CType(249, Short))
		Me._ctlLine_249.Location = New System.Drawing.Point(149, 408)
		Me._ctlLine_249.Name = "_ctlLine_249"
		Me._ctlLine_249.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_249.TabIndex = 1229
		Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_250, CType(250, Short))
		Me._ctlLine_250.Location = New System.Drawing.Point(187, 408)
		Me._ctlLine_250.Name = "_ctlLine_250"
		Me._ctlLine_250.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_250.TabIndex = 1230
		Me._ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_251, CType(251, Short))
		Me._ctlLine_251.Location = New System.Drawing.Point(216, 408)
		Me._ctlLine_251.Name = "_ctlLine_251"
		Me._ctlLine_251.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_251.TabIndex = 1231
		Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_252, CType(252, Short))
		Me._ctlLine_252.Location = New System.Drawing.Point(245, 408)
		Me._ctlLine_252.Name = "_ctlLine_252"
		Me._ctlLine_252.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_252.TabIndex = 1232
		Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_253, CType(253, Short))
		Me._ctlLine_253.Location = New System.Drawing.Point(274, 408)
		Me._ctlLine_253.Name = "_ctlLine_253"
		Me._ctlLine_253.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_253.TabIndex = 1233
		Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_254, CType(254, Short))
		Me._ctlLine_254.Location = New System.Drawing.Point(298, 408)
		Me._ctlLine_254.Name = "_ctlLine_254"
		Me._ctlLine_254.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_254.TabIndex = 1234
		Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_255, CType(255, Short))
		Me._ctlLine_255.Location = New System.Drawing.Point(322, 408)
		Me._ctlLine_255.Name = "_ctlLine_255"
		Me._ctlLine_255.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_255.TabIndex = 1235
		Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_256, CType(256, Short))
		Me._ctlLine_256.Location = New System.Drawing.Point(346, 408)
		Me._ctlLine_256.Name = "_ctlLine_256"
		Me._ctlLine_256.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_256.TabIndex = 1236
		Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_257, CType(257, Short))
		Me._ctlLine_257.Location = New System.Drawing.Point(370, 408)
		Me._ctlLine_257.Name = "_ctlLine_257"
		Me._ctlLine_257.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_257.TabIndex = 1237
		Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_258, CType(258, Short))
		Me._ctlLine_258.Location = New System.Drawing.Point(437, 408)
		Me._ctlLine_258.Name = "_ctlLine_258"
		Me._ctlLine_258.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_258.TabIndex = 1238
		Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_259, CType(259, Short))
		Me._ctlLine_259.Location = New System.Drawing.Point(494, 408)
		Me._ctlLine_259.Name = "_ctlLine_259"
		Me._ctlLine_259.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_259.TabIndex = 1239
		Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_260, CType(260, Short))
		Me._ctlLine_260.Location = New System.Drawing.Point(528, 408)
		Me._ctlLine_260.Name = "_ctlLine_260"
		Me._ctlLine_260.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_260.TabIndex = 1240
		Me._ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_261, CType(261, Short))
		Me._ctlLine_261.Location = New System.Drawing.Point(557, 408)
		Me._ctlLine_261.Name = "_ctlLine_261"
		Me._ctlLine_261.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_261.TabIndex = 1241
		Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_262, CType(262, Short))
		Me._ctlLine_262.Location = New System.Drawing.Point(586, 408)
		Me._ctlLine_262.Name = "_ctlLine_262"
		Me._ctlLine_262.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_262.TabIndex = 1242
		Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_263, CType(263, Short))
		Me._ctlLine_263.Location = New System.Drawing.Point(614, 408)
		Me._ctlLine_263.Name = "_ctlLine_263"
		Me._ctlLine_263.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_263.TabIndex = 1243
		Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_264, CType(264, Short))
		Me._ctlLine_264.Location = New System.Drawing.Point(643, 408)
		Me._ctlLine_264.Name = "_ctlLine_264"
		Me._ctlLine_264.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_264.TabIndex = 1244
		Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_265, CType(265, Short))
		Me._ctlLine_265.Location = New System.Drawing.Point(672, 408)
		Me._ctlLine_265.Name = "_ctlLine_265"
		Me._ctlLine_265.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_265.TabIndex = 1245
		Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_266, CType(266, Short))
		Me._ctlLine_266.Location = New System.Drawing.Point(701, 408)
		Me._ctlLine_266.Name = "_ctlLine_266"
		Me._ctlLine_266.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_266.TabIndex = 1246
		Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_267, CType(267, Short))
		Me._ctlLine_267.Location = New System.Drawing.Point(0, 424)
		Me._ctlLine_267.Name = "_ctlLine_267"
		Me._ctlLine_267.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_267.TabIndex = 1247
		Me._ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_268, CType(268, Short))
		Me._ctlLine_268.Location = New System.Drawing.Point(0, 424)
		Me._ctlLine_268.Name = "_ctlLine_268"
		Me._ctlLine_268.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_268.TabIndex = 1248
		Me._ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_269, CType(269, Short))
		Me._ctlLine_269.Location = New System.Drawing.Point(14, 424)
		Me._ctlLine_269.Name = "_ctlLine_269"
		Me._ctlLine_269.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_269.TabIndex = 1249
		Me._ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_270, CType(270, Short))
		Me._ctlLine_270.Location = New System.Drawing.Point(62, 424)
		Me._ctlLine_270.Name = "_ctlLine_270"
		Me._ctlLine_270.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_270.TabIndex = 1250
		Me._ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_271, CType(271, Short))
		Me._ctlLine_271.Location = New System.Drawing.Point(110, 424)
		Me._ctlLine_271.Name = "_ctlLine_271"
		Me._ctlLine_271.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_271.TabIndex = 1251
		Me._ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_272, CType(272, Short))
		Me._ctlLine_272.Location = New System.Drawing.Point(158, 424)
		Me._ctlLine_272.Name = "_ctlLine_272"
		Me._ctlLine_272.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_272.TabIndex = 1252
		Me._ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_273, CType(273, Short))
		Me._ctlLine_273.Location = New System.Drawing.Point(254, 424)
		Me._ctlLine_273.Name = "_ctlLine_273"
		Me._ctlLine_273.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_273.TabIndex = 1253
		Me._ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_274, CType(274, Short))
		Me._ctlLine_274.Location = New System.Drawing.Point(384, 424)
		Me._ctlLine_274.Name = "_ctlLine_274"
		Me._ctlLine_274.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_274.TabIndex = 1254
		Me._ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_275, CType(275, Short))
		Me._ctlLine_275.Location = New System.Drawing.Point(398, 424)
		Me._ctlLine_275.Name = "_ctlLine_275"
		Me._ctlLine_275.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_275.TabIndex = 1255
		Me._ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_276, CType(276, Short))
		Me._ctlLine_276.Location = New System.Drawing.Point(446, 424)
		Me._ctlLine_276.Name = "_ctlLine_276"
		Me._ctlLine_276.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_276.TabIndex = 1256
		Me._ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_277, CType(277, Short))
		Me._ctlLine_277.Location = New System.Drawing.Point(494, 424)
		Me._ctlLine_277.Name = "_ctlLine_277"
		Me._ctlLine_277.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_277.TabIndex = 1257
		Me._ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_278, CType(278, Short))
		Me._ctlLine_278.Location = New System.Drawing.Point(542, 424)
		Me._ctlLine_278.Name = "_ctlLine_278"
		Me._ctlLine_278.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_278.TabIndex = 1258
		Me._ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_279, CType(279, Short))
		Me._ctlLine_279.Location = New System.Drawing.Point(638, 424)
		Me._ctlLine_279.Name = "_ctlLine_279"
		Me._ctlLine_279.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_279.TabIndex = 1259
		Me._ctlLine_280.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_280, CType(280, Short))
		Me._ctlLine_280.Location = New System.Drawing.Point(0, 440)
		Me._ctlLine_280.Name = "_ctlLine_280"
		Me._ctlLine_280.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_280.TabIndex = 1260
		Me._ctlLine_281.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_281, CType(281, Short))
		Me._ctlLine_281.Location = New System.Drawing.Point(0, 440)
		Me._ctlLine_281.Name = "_ctlLine_281"
		Me._ctlLine_281.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_281.TabIndex = 1261
		Me._ctlLine_282.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_282, CType(282, Short))
		Me._ctlLine_282.Location = New System.Drawing.Point(14, 440)
		Me._ctlLine_282.Name = "_ctlLine_282"
		Me._ctlLine_282.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_282.TabIndex = 1262
		Me._ctlLine_283.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_283, CType(283, Short))
		Me._ctlLine_283.Location = New System.Drawing.Point(62, 440)
		Me._ctlLine_283.Name = "_ctlLine_283"
		Me._ctlLine_283.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_283.TabIndex = 1263
		Me._ctlLine_284.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_284, CType(284, Short))
		Me._ctlLine_284.Location = New System.Drawing.Point(110, 440)
		Me._ctlLine_284.Name = "_ctlLine_284"
		Me._ctlLine_284.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_284.TabIndex = 1264
		Me._ctlLine_285.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_285, CType(285, Short))
		Me._ctlLine_285.Location = New System.Drawing.Point(158, 440)
		Me._ctlLine_285.Name = "_ctlLine_285"
		Me._ctlLine_285.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_285.TabIndex = 1265
		Me._ctlLine_286.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_286, CType(286, Short))
		Me._ctlLine_286.Location = New System.Drawing.Point(254, 440)
		Me._ctlLine_286.Name = "_ctlLine_286"
		Me._ctlLine_286.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_286.TabIndex = 1266
		Me._ctlLine_287.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_287, CType(287, Short))
		Me._ctlLine_287.Location = New System.Drawing.Point(384, 440)
		Me._ctlLine_287.Name = "_ctlLine_287"
		Me._ctlLine_287.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_287.TabIndex = 1267
		Me._ctlLine_288.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_288, CType(288, Short))
		Me._ctlLine_288.Location = New System.Drawing.Point(384, 440)
		Me._ctlLine_288.Name = "_ctlLine_288"
		Me._ctlLine_288.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_288.TabIndex = 1268
		Me._ctlLine_289.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_289, CType(289, Short))
		Me._ctlLine_289.Location = New System.Drawing.Point(398, 440)
		Me._ctlLine_289.Name = "_ctlLine_289"
		Me._ctlLine_289.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_289.TabIndex = 1269
		Me._ctlLine_290.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_290, CType(290, Short))
		Me._ctlLine_290.Location = New System.Drawing.Point(446, 440)
		Me._ctlLine_290.Name = "_ctlLine_290"
		Me._ctlLine_290.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_290.TabIndex = 1270
		Me._ctlLine_291.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_291, CType(291, Short))
		Me._ctlLine_291.Location = New System.Drawing.Point(494, 440)
		Me._ctlLine_291.Name = "_ctlLine_291"
		Me._ctlLine_291.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_291.TabIndex = 1271
		Me._ctlLine_292.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_292, CType(292, Short))
		Me._ctlLine_292.Location = New System.Drawing.Point(542, 440)
		Me._ctlLine_292.Name = "_ctlLine_292"
		Me._ctlLine_292.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_292.TabIndex = 1272
		Me._ctlLine_293.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_293, CType(293, Short))
		Me._ctlLine_293.Location = New System.Drawing.Point(638, 440)
		Me._ctlLine_293.Name = "_ctlLine_293"
		Me._ctlLine_293.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_293.TabIndex = 1273
		Me._ctlLine_294.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_294, CType(294, Short))
		Me._ctlLine_294.Location = New System.Drawing.Point(0, 456)
		Me._ctlLine_294.Name = "_ctlLine_294"
		Me._ctlLine_294.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_294.TabIndex = 1274
		Me._ctlLine_295.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_295, CType(295, Short))
		Me._ctlLine_295.Location = New System.Drawing.Point(0, 456)
		Me._ctlLine_295.Name = "_ctlLine_295"
		Me._ctlLine_295.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_295.TabIndex = 1275
		Me._ctlLine_296.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_296, CType(296, Short))
		Me._ctlLine_296.Location = New System.Drawing.Point(14, 456)
		Me._ctlLine_296.Name = "_ctlLine_296"
		Me._ctlLine_296.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_296.TabIndex = 1276
		Me._ctlLine_297.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_297, CType(297, Short))
		Me._ctlLine_297.Location = New System.Drawing.Point(62, 456)
		Me._ctlLine_297.Name = "_ctlLine_297"
		Me._ctlLine_297.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_297.TabIndex = 1277
		Me._ctlLine_298.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_298, CType(298, Short))
		Me._ctlLine_298.Location = New System.Drawing.Point(110, 456)
		Me._ctlLine_298.Name = "_ctlLine_298"
		Me._ctlLine_298.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_298.TabIndex = 1278
		Me._ctlLine_299.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_299, CType(299, Short))
		Me._ctlLine_299.Location = New System.Drawing.Point(158, 456)
		Me._ctlLine_299.Name = "_ctlLine_299"
		Me._ctlLine_299.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_299.TabIndex = 1279
		Me._ctlLine_300.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_300, CType(300, Short))
		Me._ctlLine_300.Location = New System.Drawing.Point(254, 456)
		Me._ctlLine_300.Name = "_ctlLine_300"
		Me._ctlLine_300.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_300.TabIndex = 1280
		Me._ctlLine_301.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_301, CType(301, Short))
		Me._ctlLine_301.Location = New System.Drawing.Point(384, 456)
		Me._ctlLine_301.Name = "_ctlLine_301"
		Me._ctlLine_301.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_301.TabIndex = 1281
		Me._ctlLine_302.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_302, CType(302, Short))
		Me._ctlLine_302.Location = New System.Drawing.Point(384, 456)
		Me._ctlLine_302.Name = "_ctlLine_302"
		Me._ctlLine_302.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_302.TabIndex = 1282
		Me._ctlLine_303.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_303, CType(303, Short))
		Me._ctlLine_303.Location = New System.Drawing.Point(398, 456)
		Me._ctlLine_303.Name = "_ctlLine_303"
		Me._ctlLine_303.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_303.TabIndex = 1283
		Me._ctlLine_304.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_304, CType(304, Short))
		Me._ctlLine_304.Location = New System.Drawing.Point(446, 456)
		Me._ctlLine_304.Name = "_ctlLine_304"
		Me._ctlLine_304.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_304.TabIndex = 1284
		Me._ctlLine_305.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_305, CType(305, Short))
		Me._ctlLine_305.Location = New System.Drawing.Point(494, 456)
		Me._ctlLine_305.Name = "_ctlLine_305"
		Me._ctlLine_305.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_305.TabIndex = 1285
		Me._ctlLine_306.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_306, CType(306, Short))
		Me._ctlLine_306.Location = New System.Drawing.Point(542, 456)
		Me._ctlLine_306.Name = "_ctlLine_306"
		Me._ctlLine_306.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_306.TabIndex = 1286
		Me._ctlLine_307.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_307, CType(307, Short))
		Me._ctlLine_307.Location = New System.Drawing.Point(638, 456)
		Me._ctlLine_307.Name = "_ctlLine_307"
		Me._ctlLine_307.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_307.TabIndex = 1287
		Me._ctlLine_308.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_308, CType(308, Short))
		Me._ctlLine_308.Location = New System.Drawing.Point(0, 472)
		Me._ctlLine_308.Name = "_ctlLine_308"
		Me._ctlLine_308.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_308.TabIndex = 1288
		Me._ctlLine_309.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_309, CType(309, Short))
		Me._ctlLine_309.Location = New System.Drawing.Point(384, 472)
		Me._ctlLine_309.Name = "_ctlLine_309"
		Me._ctlLine_309.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_309.TabIndex = 1289
		Me._ctlLine_310.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_310, CType(310, Short))
		Me._ctlLine_310.Location = New System.Drawing.Point(0, 488)
		Me._ctlLine_310.Name = "_ctlLine_310"
		Me._ctlLine_310.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_310.TabIndex = 1290
		Me._ctlLine_311.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_311, CType(311, Short))
		Me._ctlLine_311.Location = New System.Drawing.Point(0, 488)
		Me._ctlLine_311.Name = "_ctlLine_311"
		Me._ctlLine_311.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_311.TabIndex = 1291
		Me._ctlLine_312.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_312, CType(312, Short))
		Me._ctlLine_312.Location = New System.Drawing.Point(0, 488)
		Me._ctlLine_312.Name = "_ctlLine_312"
		Me._ctlLine_312.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_312.TabIndex = 1292
		Me._ctlLine_313.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_313, CType(313, Short))
		Me._ctlLine_313.Location = New System.Drawing.Point(0, 536)
		Me._ctlLine_313.Name = "_ctlLine_313"
		Me._ctlLine_313.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_313.TabIndex = 1293
		Me._ctlLine_314.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_314, CType(314, Short))
		Me._ctlLine_314.Location = New System.Drawing.Point(0, 584)
		Me._ctlLine_314.Name = "_ctlLine_314"
		Me._ctlLine_314.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_314.TabIndex = 1294
		Me._ctlLine_315.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_315, CType(315, Short))
		Me._ctlLine_315.Location = New System.Drawing.Point(0, 632)
		Me._ctlLine_315.Name = "_ctlLine_315"
		Me._ctlLine_315.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_315.TabIndex = 1295
		Me._ctlLine_316.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_316, CType(316, Short))
		Me._ctlLine_316.Location = New System.Drawing.Point(0, 680)
		Me._ctlLine_316.Name = "_ctlLine_316"
		Me._ctlLine_316.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_316.TabIndex = 1296
		Me._ctlLine_317.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_317, CType(317, Short))
		Me._ctlLine_317.Location = New System.Drawing.Point(0, 728)
		Me._ctlLine_317.Name = "_ctlLine_317"
		Me._ctlLine_317.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_317.TabIndex = 1297
		Me._ctlLine_318.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_318, CType(318, Short))
		Me._ctlLine_318.Location = New System.Drawing.Point(0, 776)
		Me._ctlLine_318.Name = "_ctlLine_318"
		Me._ctlLine_318.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_318.TabIndex = 1298
		Me._ctlLine_319.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_319, CType(319, Short))
		Me._ctlLine_319.Location = New System.Drawing.Point(768, 488)
		Me._ctlLine_319.Name = "_ctlLine_319"
		Me._ctlLine_319.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_319.TabIndex = 1299
		Me._ctlLine_320.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_320, CType(320, Short))
		Me._ctlLine_320.Location = New System.Drawing.Point(768, 536)
		Me._ctlLine_320.Name = "_ctlLine_320"
		Me._ctlLine_320.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_320.TabIndex = 1300
		Me._ctlLine_321.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_321, CType(321, Short))
		Me._ctlLine_321.Location = New System.Drawing.Point(768, 584)
		Me._ctlLine_321.Name = "_ctlLine_321"
		Me._ctlLine_321.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_321.TabIndex = 1301
		Me._ctlLine_322.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_322, CType(322, Short))
		Me._ctlLine_322.Location = New System.Drawing.Point(768, 632)
		Me._ctlLine_322.Name = "_ctlLine_322"
		Me._ctlLine_322.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_322.TabIndex = 1302
		Me._ctlLine_323.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_323, CType(323, Short))
		Me._ctlLine_323.Location = New System.Drawing.Point(768, 680)
		Me._ctlLine_323.Name = "_ctlLine_323"
		Me._ctlLine_323.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_323.TabIndex = 1303
		Me._ctlLine_324.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_324, CType(324, Short))
		Me._ctlLine_324.Location = New System.Drawing.Point(768, 728)
		Me._ctlLine_324.Name = "_ctlLine_324"
		Me._ctlLine_324.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_324.TabIndex = 1304
		Me._ctlLine_325.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_325, CType(325, Short))
		Me._ctlLine_325.Location = New System.Drawing.Point(768, 776)
		Me._ctlLine_325.Name = "_ctlLine_325"
		Me._ctlLine_325.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_325.TabIndex = 1305
		Me._ctlLine_326.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_326, CType(326, Short))
		Me._ctlLine_326.Location = New System.Drawing.Point(0, 808)
		Me._ctlLine_326.Name = "_ctlLine_326"
		Me._ctlLine_326.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_326.TabIndex = 1306
		Me._ctlLine_327.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_327, CType(327, Short))
		Me._ctlLine_327.Location = New System.Drawing.Point(154, 488)
		Me._ctlLine_327.Name = "_ctlLine_327"
		Me._ctlLine_327.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_327.TabIndex = 1307
		Me._ctlLine_328.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_328, CType(328, Short))
		Me._ctlLine_328.Location = New System.Drawing.Point(499, 488)
		Me._ctlLine_328.Name = "_ctlLine_328"
		Me._ctlLine_328.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_328.TabIndex = 1308
		Me._ctlLine_329.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_329, CType(329, Short))
		Me._ctlLine_329.Location = New System.Drawing.Point(566, 488)
		Me._ctlLine_329.Name = "_ctlLine_329"
		Me._ctlLine_329.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_329.TabIndex = 1309
		Me._ctlLine_330.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_330, CType(330, Short))
		Me._ctlLine_330.Location = New System.Drawing.Point(634, 488)
		Me._ctlLine_330.Name = "_ctlLine_330"
		Me._ctlLine_330.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_330.TabIndex = 1310
		Me._ctlLine_331.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_331, CType(331, Short))
		Me._ctlLine_331.Location = New System.Drawing.Point(701, 488)
		Me._ctlLine_331.Name = "_ctlLine_331"
		Me._ctlLine_331.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_331.TabIndex = 1311
		Me._ctlLine_332.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_332, CType(332, Short))
		Me._ctlLine_332.Location = New System.Drawing.Point(0, 504)
		Me._ctlLine_332.Name = "_ctlLine_332"
		Me._ctlLine_332.Size = New System.Drawing.Size(154, 1)
		Me._ctlLine_332.TabIndex = 1312
		Me._ctlLine_333.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_333, CType(333, Short))
		Me._ctlLine_333.Location = New System.Drawing.Point(0, 504)
		Me._ctlLine_333.Name = "_ctlLine_333"
		Me._ctlLine_333.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_333.TabIndex = 1313
		Me._ctlLine_334.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_334, CType(334, Short))
		Me._ctlLine_334.Location = New System.Drawing.Point(154, 504)
		Me._ctlLine_334.Name = "_ctlLine_334"
		Me._ctlLine_334.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_334.TabIndex = 1314
		Me._ctlLine_335.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_335, CType(335, Short))
		Me._ctlLine_335.Location = New System.Drawing.Point(154, 504)
		Me._ctlLine_335.Name = "_ctlLine_335"
		Me._ctlLine_335.Size = New System.Drawing.Size(346, 1)
		Me._ctlLine_335.TabIndex = 1315
		Me._ctlLine_336.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_336, CType(336, Short))
		Me._ctlLine_336.Location = New System.Drawing.Point(499, 504)
		Me._ctlLine_336.Name = "_ctlLine_336"
		Me._ctlLine_336.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_336.TabIndex = 1316
		Me._ctlLine_337.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_337, CType(337, Short))
		Me._ctlLine_337.Location = New System.Drawing.Point(499, 504)
		Me._ctlLine_337.Name = "_ctlLine_337"
		Me._ctlLine_337.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_337.TabIndex = 1317
		Me._ctlLine_338.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_338, CType(338, Short))
		Me._ctlLine_338.Location = New System.Drawing.Point(566, 504)
		Me._ctlLine_338.Name = "_ctlLine_338"
		Me._ctlLine_338.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_338.TabIndex = 1318
		Me._ctlLine_339.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_339, CType(339, Short))
		Me._ctlLine_339.Location = New System.Drawing.Point(566, 504)
		Me._ctlLine_339.Name = "_ctlLine_339"
		Me._ctlLine_339.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_339.TabIndex = 1319
		Me._ctlLine_340.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_340, CType(340, Short))
		Me._ctlLine_340.Location = New System.Drawing.Point(634, 504)
		Me._ctlLine_340.Name = "_ctlLine_340"
		Me._ctlLine_340.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_340.TabIndex = 1320
		Me._ctlLine_341.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_341, CType(341, Short))
		Me._ctlLine_341.Location = New System.Drawing.Point(634, 504)
		Me._ctlLine_341.Name = "_ctlLine_341"
		Me._ctlLine_341.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_341.TabIndex = 1321
		Me._ctlLine_342.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_342, CType(342, Short))
		Me._ctlLine_342.Location = New System.Drawing.Point(701, 504)
		Me._ctlLine_342.Name = "_ctlLine_342"
		Me._ctlLine_342.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_342.TabIndex = 1322
		Me._ctlLine_343.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_343, CType(343, Short))
		Me._ctlLine_343.Location = New System.Drawing.Point(701, 504)
		Me._ctlLine_343.Name = "_ctlLine_343"
		Me._ctlLine_343.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_343.TabIndex = 1323
		Me._ctlLine_344.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_344, CType(344, Short))
		Me._ctlLine_344.Location = New System.Drawing.Point(0, 520)
		Me._ctlLine_344.Name = "_ctlLine_344"
		Me._ctlLine_344.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_344.TabIndex = 1324
		Me._ctlLine_345.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_345, CType(345, Short))
		Me._ctlLine_345.Location = New System.Drawing.Point(0, 520)
		Me._ctlLine_345.Name = "_ctlLine_345"
		Me._ctlLine_345.Size = New System.Drawing.Size(154, 1)
		Me._ctlLine_345.TabIndex = 1325
		Me._ctlLine_346.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_346, CType(346, Short))
		Me._ctlLine_346.Location = New System.Drawing.Point(154, 520)
		Me._ctlLine_346.Name = "_ctlLine_346"
		Me._ctlLine_346.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_346.TabIndex = 1326
		Me._ctlLine_347.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_347, CType(347, Short))
		Me._ctlLine_347.Location = New System.Drawing.Point(154, 520)
		Me._ctlLine_347.Name = "_ctlLine_347"
		Me._ctlLine_347.Size = New System.Drawing.Size(346, 1)
		Me._ctlLine_347.TabIndex = 1327
		Me._ctlLine_348.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_348, CType(348, Short))
		Me._ctlLine_348.Location = New System.Drawing.Point(499, 520)
		Me._ctlLine_348.Name = "_ctlLine_348"
		Me._ctlLine_348.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_348.TabIndex = 1328
		Me._ctlLine_349.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_349, CType(349, Short))
		Me._ctlLine_349.Location = New System.Drawing.Point(499, 520)
		Me._ctlLine_349.Name = "_ctlLine_349"
		Me._ctlLine_349.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_349.TabIndex = 1329
		Me._ctlLine_350.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_350, CType(350, Short))
		Me._ctlLine_350.Location = New System.Drawing.Point(566, 520)
		Me._ctlLine_350.Name = "_ctlLine_350"
		Me._ctlLine_350.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_350.TabIndex = 1330
		Me._ctlLine_351.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_351, CType(351, Short))
		Me._ctlLine_351.Location = New System.Drawing.Point(566, 520)
		Me._ctlLine_351.Name = "_ctlLine_351"
		Me._ctlLine_351.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_351.TabIndex = 1331
		Me._ctlLine_352.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_352, CType(352, Short))
		Me._ctlLine_352.Location = New System.Drawing.Point(634, 520)
		Me._ctlLine_352.Name = "_ctlLine_352"
		Me._ctlLine_352.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_352.TabIndex = 1332
		Me._ctlLine_353.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_353, CType(353, Short))
		Me._ctlLine_353.Location = New System.Drawing.Point(634, 520)
		Me._ctlLine_353.Name = "_ctlLine_353"
		Me._ctlLine_353.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_353.TabIndex = 1333
		Me._ctlLine_354.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_354, CType(354, Short))
		Me._ctlLine_354.Location = New System.Drawing.Point(701, 520)
		Me._ctlLine_354.Name = "_ctlLine_354"
		Me._ctlLine_354.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_354.TabIndex = 1334
		Me._ctlLine_355.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_355, CType(355, Short))
		Me._ctlLine_355.Location = New System.Drawing.Point(701, 520)
		Me._ctlLine_355.Name = "_ctlLine_355"
		Me._ctlLine_355.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_355.TabIndex = 1335
		Me._ctlLine_356.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_356, CType(356, Short))
		Me._ctlLine_356.Location = New System.Drawing.Point(0, 536)
		Me._ctlLine_356.Name = "_ctlLine_356"
		Me._ctlLine_356.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_356.TabIndex = 1336
		Me._ctlLine_357.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_357, CType(357, Short))
		Me._ctlLine_357.Location = New System.Drawing.Point(0, 536)
		Me._ctlLine_357.Name = "_ctlLine_357"
		Me._ctlLine_357.Size = New System.Drawing.Size(154, 1)
		Me._ctlLine_357.TabIndex = 1337
		Me._ctlLine_358.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_358, CType(358, Short))
		Me._ctlLine_358.Location = New System.Drawing.Point(154, 536)
		Me._ctlLine_358.Name = "_ctlLine_358"
		Me._ctlLine_358.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_358.TabIndex = 1338
		Me._ctlLine_359.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_359, CType(359, Short))
		Me._ctlLine_359.Location = New System.Drawing.Point(154, 536)
		Me._ctlLine_359.Name = "_ctlLine_359"
		Me._ctlLine_359.Size = New System.Drawing.Size(346, 1)
		Me._ctlLine_359.TabIndex = 1339
		Me._ctlLine_360.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_360, CType(360, Short))
		Me._ctlLine_360.Location = New System.Drawing.Point(499, 536)
		Me._ctlLine_360.Name = "_ctlLine_360"
		Me._ctlLine_360.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_360.TabIndex = 1340
		Me._ctlLine_361.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_361, CType(361, Short))
		Me._ctlLine_361.Location = New System.Drawing.Point(499, 536)
		Me._ctlLine_361.Name = "_ctlLine_361"
		Me._ctlLine_361.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_361.TabIndex = 1341
		Me._ctlLine_362.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_362, CType(362, Short))
		Me._ctlLine_362.Location = New System.Drawing.Point(566, 536)
		Me._ctlLine_362.Name = "_ctlLine_362"
		Me._ctlLine_362.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_362.TabIndex = 1342
		Me._ctlLine_363.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_363, CType(363, Short))
		Me._ctlLine_363.Location = New System.Drawing.Point(566, 536)
		Me._ctlLine_363.Name = "_ctlLine_363"
		Me._ctlLine_363.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_363.TabIndex = 1343
		Me._ctlLine_364.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_364, CType(364, Short))
		Me._ctlLine_364.Location = New System.Drawing.Point(634, 536)
		Me._ctlLine_364.Name = "_ctlLine_364"
		Me._ctlLine_364.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_364.TabIndex = 1344
		Me._ctlLine_365.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_365, CType(365, Short))
		Me._ctlLine_365.Location = New System.Drawing.Point(634, 536)
		Me._ctlLine_365.Name = "_ctlLine_365"
		Me._ctlLine_365.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_365.TabIndex = 1345
		Me._ctlLine_366.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_366, CType(366, Short))
		Me._ctlLine_366.Location = New System.Drawing.Point(701, 536)
		Me._ctlLine_366.Name = "_ctlLine_366"
		Me._ctlLine_366.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_366.TabIndex = 1346
		Me._ctlLine_367.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_367, CType(367, Short))
		Me._ctlLine_367.Location = New System.Drawing.Point(701, 536)
		Me._ctlLine_367.Name = "_ctlLine_367"
		Me._ctlLine_367.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_367.TabIndex = 1347
		Me._ctlLine_368.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_368, CType(368, Short))
		Me._ctlLine_368.Location = New System.Drawing.Point(0, 552)
	End Sub
#End Region
End Class
