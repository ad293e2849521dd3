Partial Class frmHomeOwnerP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_175, CType(175, Short))
		Me._ctlLine_175.Location = New System.Drawing.Point(0, 560)
		Me._ctlLine_175.Name = "_ctlLine_175"
		Me._ctlLine_175.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_175.TabIndex = 1366
		Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_176, CType(176, Short))
		Me._ctlLine_176.Location = New System.Drawing.Point(0, 560)
		Me._ctlLine_176.Name = "_ctlLine_176"
		Me._ctlLine_176.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_176.TabIndex = 1367
		Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_177, CType(177, Short))
		Me._ctlLine_177.Location = New System.Drawing.Point(0, 608)
		Me._ctlLine_177.Name = "_ctlLine_177"
		Me._ctlLine_177.Size = New System.Drawing.Size(1, 46)
		Me._ctlLine_177.TabIndex = 1368
		Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_178, CType(178, Short))
		Me._ctlLine_178.Location = New System.Drawing.Point(767, 560)
		Me._ctlLine_178.Name = "_ctlLine_178"
		Me._ctlLine_178.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_178.TabIndex = 1369
		Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_179, CType(179, Short))
		Me._ctlLine_179.Location = New System.Drawing.Point(767, 608)
		Me._ctlLine_179.Name = "_ctlLine_179"
		Me._ctlLine_179.Size = New System.Drawing.Size(1, 46)
		Me._ctlLine_179.TabIndex = 1370
		Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_180, CType(180, Short))
		Me._ctlLine_180.Location = New System.Drawing.Point(0, 654)
		Me._ctlLine_180.Name = "_ctlLine_180"
		Me._ctlLine_180.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_180.TabIndex = 1371
		Me._ctlLine_181.BackColor = System.Drawing.Color.Red
		Me._ctlLine_181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._ctlLine_181.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_181, CType(181, Short))
		Me._ctlLine_181.Location = New System.Drawing.Point(437, 560)
		Me._ctlLine_181.Name = "_ctlLine_181"
		Me._ctlLine_181.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_181.TabIndex = 1372
		Me._ctlLine_181.Text = "_ctlLine_181"
		Me._ctlLine_182.BackColor = System.Drawing.Color.Red
		Me._ctlLine_182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._ctlLine_182.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_182, CType(182, Short))
		Me._ctlLine_182.Location = New System.Drawing.Point(437, 608)
		Me._ctlLine_182.Name = "_ctlLine_182"
		Me._ctlLine_182.Size = New System.Drawing.Size(1, 46)
		Me._ctlLine_182.TabIndex = 1373
		Me._ctlLine_182.Text = "_ctlLine_182"
		Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_183, CType(183, Short))
		Me._ctlLine_183.Location = New System.Drawing.Point(456, 560)
		Me._ctlLine_183.Name = "_ctlLine_183"
		Me._ctlLine_183.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_183.TabIndex = 1374
		Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_184, CType(184, Short))
		Me._ctlLine_184.Location = New System.Drawing.Point(600, 561)
		Me._ctlLine_184.Name = "_ctlLine_184"
		Me._ctlLine_184.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_184.TabIndex = 1375
		Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_185, CType(185, Short))
		Me._ctlLine_185.Location = New System.Drawing.Point(600, 609)
		Me._ctlLine_185.Name = "_ctlLine_185"
		Me._ctlLine_185.Size = New System.Drawing.Size(1, 45)
		Me._ctlLine_185.TabIndex = 1376
		Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_186, CType(186, Short))
		Me._ctlLine_186.Location = New System.Drawing.Point(619, 560)
		Me._ctlLine_186.Name = "_ctlLine_186"
		Me._ctlLine_186.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_186.TabIndex = 1377
		Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_187, CType(187, Short))
		Me._ctlLine_187.Location = New System.Drawing.Point(437, 572)
		Me._ctlLine_187.Name = "_ctlLine_187"
		Me._ctlLine_187.Size = New System.Drawing.Size(164, 1)
		Me._ctlLine_187.TabIndex = 1378
		Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_188, CType(188, Short))
		Me._ctlLine_188.Location = New System.Drawing.Point(456, 572)
		Me._ctlLine_188.Name = "_ctlLine_188"
		Me._ctlLine_188.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_188.TabIndex = 1379
		Me._ctlLine_189.BackColor = System.Drawing.Color.Red
		Me._ctlLine_189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._ctlLine_189.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_189, CType(189, Short))
		Me._ctlLine_189.Location = New System.Drawing.Point(599, 572)
		Me._ctlLine_189.Name = "_ctlLine_189"
		Me._ctlLine_189.Size = New System.Drawing.Size(168, 1)
		Me._ctlLine_189.TabIndex = 1380
		Me._ctlLine_189.Text = "_ctlLine_189"
		Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_190, CType(190, Short))
		Me._ctlLine_190.Location = New System.Drawing.Point(619, 572)
		Me._ctlLine_190.Name = "_ctlLine_190"
		Me._ctlLine_190.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_190.TabIndex = 1381
		Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_191, CType(191, Short))
		Me._ctlLine_191.Location = New System.Drawing.Point(437, 588)
		Me._ctlLine_191.Name = "_ctlLine_191"
		Me._ctlLine_191.Size = New System.Drawing.Size(164, 1)
		Me._ctlLine_191.TabIndex = 1382
		Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_192, CType(192, Short))
		Me._ctlLine_192.Location = New System.Drawing.Point(456, 588)
		Me._ctlLine_192.Name = "_ctlLine_192"
		Me._ctlLine_192.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_192.TabIndex = 1383
		Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_193, CType(193, Short))
		Me._ctlLine_193.Location = New System.Drawing.Point(599, 588)
		Me._ctlLine_193.Name = "_ctlLine_193"
		Me._ctlLine_193.Size = New System.Drawing.Size(168, 1)
		Me._ctlLine_193.TabIndex = 1384
		Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_194, CType(194, Short))
		Me._ctlLine_194.Location = New System.Drawing.Point(619, 588)
		Me._ctlLine_194.Name = "_ctlLine_194"
		Me._ctlLine_194.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_194.TabIndex = 1385
		Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_195, CType(195, Short))
		Me._ctlLine_195.Location = New System.Drawing.Point(437, 604)
		Me._ctlLine_195.Name = "_ctlLine_195"
		Me._ctlLine_195.Size = New System.Drawing.Size(164, 1)
		Me._ctlLine_195.TabIndex = 1386
		Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_196, CType(196, Short))
		Me._ctlLine_196.Location = New System.Drawing.Point(456, 604)
		Me._ctlLine_196.Name = "_ctlLine_196"
		Me._ctlLine_196.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_196.TabIndex = 1387
		Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_197, CType(197, Short))
		Me._ctlLine_197.Location = New System.Drawing.Point(599, 604)
		Me._ctlLine_197.Name = "_ctlLine_197"
		Me._ctlLine_197.Size = New System.Drawing.Size(168, 1)
		Me._ctlLine_197.TabIndex = 1388
		Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_198, CType(198, Short))
		Me._ctlLine_198.Location = New System.Drawing.Point(619, 604)
		Me._ctlLine_198.Name = "_ctlLine_198"
		Me._ctlLine_198.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_198.TabIndex = 1389
		Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_199, CType(199, Short))
		Me._ctlLine_199.Location = New System.Drawing.Point(437, 620)
		Me._ctlLine_199.Name = "_ctlLine_199"
		Me._ctlLine_199.Size = New System.Drawing.Size(164, 1)
		Me._ctlLine_199.TabIndex = 1390
		Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_200, CType(200, Short))
		Me._ctlLine_200.Location = New System.Drawing.Point(456, 620)
		Me._ctlLine_200.Name = "_ctlLine_200"
		Me._ctlLine_200.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_200.TabIndex = 1391
		Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_201, CType(201, Short))
		Me._ctlLine_201.Location = New System.Drawing.Point(599, 620)
		Me._ctlLine_201.Name = "_ctlLine_201"
		Me._ctlLine_201.Size = New System.Drawing.Size(168, 1)
		Me._ctlLine_201.TabIndex = 1392
		Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_202, CType(202, Short))
		Me._ctlLine_202.Location = New System.Drawing.Point(619, 620)
		Me._ctlLine_202.Name = "_ctlLine_202"
		Me._ctlLine_202.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_202.TabIndex = 1393
		Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_203, CType(203, Short))
		Me._ctlLine_203.Location = New System.Drawing.Point(0, 640)
		Me._ctlLine_203.Name = "_ctlLine_203"
		Me._ctlLine_203.Size = New System.Drawing.Size(437, 1)
		Me._ctlLine_203.TabIndex = 1394
		Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_204, CType(204, Short))
		Me._ctlLine_204.Location = New System.Drawing.Point(437, 636)
		Me._ctlLine_204.Name = "_ctlLine_204"
		Me._ctlLine_204.Size = New System.Drawing.Size(164, 1)
		Me._ctlLine_204.TabIndex = 1395
		Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_205, CType(205, Short))
		Me._ctlLine_205.Location = New System.Drawing.Point(456, 636)
		Me._ctlLine_205.Name = "_ctlLine_205"
		Me._ctlLine_205.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_205.TabIndex = 1396
		Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_206, CType(206, Short))
		Me._ctlLine_206.Location = New System.Drawing.Point(600, 636)
		Me._ctlLine_206.Name = "_ctlLine_206"
		Me._ctlLine_206.Size = New System.Drawing.Size(168, 1)
		Me._ctlLine_206.TabIndex = 1397
		Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_207, CType(207, Short))
		Me._ctlLine_207.Location = New System.Drawing.Point(619, 636)
		Me._ctlLine_207.Name = "_ctlLine_207"
		Me._ctlLine_207.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_207.TabIndex = 1398
		Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_208, CType(208, Short))
		Me._ctlLine_208.Location = New System.Drawing.Point(0, 671)
		Me._ctlLine_208.Name = "_ctlLine_208"
		Me._ctlLine_208.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_208.TabIndex = 1399
		Me._ctlLine_209.BackColor = System.Drawing.Color.Red
		Me._ctlLine_209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._ctlLine_209.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_209, CType(209, Short))
		Me._ctlLine_209.Location = New System.Drawing.Point(0, 671)
		Me._ctlLine_209.Name = "_ctlLine_209"
		Me._ctlLine_209.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_209.TabIndex = 1400
		Me._ctlLine_209.Text = "_ctlLine_209"
		Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_210, CType(210, Short))
		Me._ctlLine_210.Location = New System.Drawing.Point(0, 671)
		Me._ctlLine_210.Name = "_ctlLine_210"
		Me._ctlLine_210.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_210.TabIndex = 1401
		Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_211, CType(211, Short))
		Me._ctlLine_211.Location = New System.Drawing.Point(0, 719)
		Me._ctlLine_211.Name = "_ctlLine_211"
		Me._ctlLine_211.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_211.TabIndex = 1402
		Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_212, CType(212, Short))
		Me._ctlLine_212.Location = New System.Drawing.Point(0, 767)
		Me._ctlLine_212.Name = "_ctlLine_212"
		Me._ctlLine_212.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_212.TabIndex = 1403
		Me._ctlLine_213.BackColor = System.Drawing.Color.Red
		Me._ctlLine_213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._ctlLine_213.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_213, CType(213, Short))
		Me._ctlLine_213.Location = New System.Drawing.Point(0, 815)
		Me._ctlLine_213.Name = "_ctlLine_213"
		Me._ctlLine_213.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_213.TabIndex = 1404
		Me._ctlLine_213.Text = "_ctlLine_213"
		Me._ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_214, CType(214, Short))
		Me._ctlLine_214.Location = New System.Drawing.Point(0, 863)
		Me._ctlLine_214.Name = "_ctlLine_214"
		Me._ctlLine_214.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_214.TabIndex = 1405
		Me._ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_215, CType(215, Short))
		Me._ctlLine_215.Location = New System.Drawing.Point(0, 911)
		Me._ctlLine_215.Name = "_ctlLine_215"
		Me._ctlLine_215.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_215.TabIndex = 1406
		Me._ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_216, CType(216, Short))
		Me._ctlLine_216.Location = New System.Drawing.Point(0, 959)
		Me._ctlLine_216.Name = "_ctlLine_216"
		Me._ctlLine_216.Size = New System.Drawing.Size(1, 19)
		Me._ctlLine_216.TabIndex = 1407
		Me._ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_217, CType(217, Short))
		Me._ctlLine_217.Location = New System.Drawing.Point(767, 671)
		Me._ctlLine_217.Name = "_ctlLine_217"
		Me._ctlLine_217.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_217.TabIndex = 1408
		Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_218, CType(218, Short))
		Me._ctlLine_218.Location = New System.Drawing.Point(767, 719)
		Me._ctlLine_218.Name = "_ctlLine_218"
		Me._ctlLine_218.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_218.TabIndex = 1409
		Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_219, CType(219, Short))
		Me._ctlLine_219.Location = New System.Drawing.Point(767, 767)
		Me._ctlLine_219.Name = "_ctlLine_219"
		Me._ctlLine_219.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_219.TabIndex = 1410
		Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_220, CType(220, Short))
		Me._ctlLine_220.Location = New System.Drawing.Point(767, 815)
		Me._ctlLine_220.Name = "_ctlLine_220"
		Me._ctlLine_220.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_220.TabIndex = 1411
		Me._ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_221, CType(221, Short))
		Me._ctlLine_221.Location = New System.Drawing.Point(767, 863)
		Me._ctlLine_221.Name = "_ctlLine_221"
		Me._ctlLine_221.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_221.TabIndex = 1412
		Me._ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_222, CType(222, Short))
		Me._ctlLine_222.Location = New System.Drawing.Point(767, 911)
		Me._ctlLine_222.Name = "_ctlLine_222"
		Me._ctlLine_222.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_222.TabIndex = 1413
		Me._ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_223, CType(223, Short))
		Me._ctlLine_223.Location = New System.Drawing.Point(767, 959)
		Me._ctlLine_223.Name = "_ctlLine_223"
		Me._ctlLine_223.Size = New System.Drawing.Size(1, 19)
		Me._ctlLine_223.TabIndex = 1414
		Me._ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_224, CType(224, Short))
		Me._ctlLine_224.Location = New System.Drawing.Point(0, 977)
		Me._ctlLine_224.Name = "_ctlLine_224"
		Me._ctlLine_224.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_224.TabIndex = 1415
		Me._ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_225, CType(225, Short))
		Me._ctlLine_225.Location = New System.Drawing.Point(178, 671)
		Me._ctlLine_225.Name = "_ctlLine_225"
		Me._ctlLine_225.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_225.TabIndex = 1416
		Me._ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_226, CType(226, Short))
		Me._ctlLine_226.Location = New System.Drawing.Point(178, 719)
		Me._ctlLine_226.Name = "_ctlLine_226"
		Me._ctlLine_226.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_226.TabIndex = 1417
		Me._ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_227, CType(227, Short))
		Me._ctlLine_227.Location = New System.Drawing.Point(0, 687)
		Me._ctlLine_227.Name = "_ctlLine_227"
		Me._ctlLine_227.Size = New System.Drawing.Size(92, 1)
		Me._ctlLine_227.TabIndex = 1418
		Me._ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_228, CType(228, Short))
		Me._ctlLine_228.Location = New System.Drawing.Point(0, 687)
		Me._ctlLine_228.Name = "_ctlLine_228"
		Me._ctlLine_228.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_228.TabIndex = 1419
		Me._ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_229, CType(229, Short))
		Me._ctlLine_229.Location = New System.Drawing.Point(91, 687)
		Me._ctlLine_229.Name = "_ctlLine_229"
		Me._ctlLine_229.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_229.TabIndex = 1420
		Me._ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_230, CType(230, Short))
		Me._ctlLine_230.Location = New System.Drawing.Point(0, 719)
		Me._ctlLine_230.Name = "_ctlLine_230"
		Me._ctlLine_230.Size = New System.Drawing.Size(92, 1)
		Me._ctlLine_230.TabIndex = 1421
		Me._ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_231, CType(231, Short))
		Me._ctlLine_231.Location = New System.Drawing.Point(0, 687)
		Me._ctlLine_231.Name = "_ctlLine_231"
		Me._ctlLine_231.Size = New System.Drawing.Size(178, 1)
		Me._ctlLine_231.TabIndex = 1422
		Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_232, CType(232, Short))
		Me._ctlLine_232.Location = New System.Drawing.Point(91, 687)
		Me._ctlLine_232.Name = "_ctlLine_232"
		Me._ctlLine_232.Size = New System.Drawing.Size(87, 1)
		Me._ctlLine_232.TabIndex = 1423
		Me._ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_233, CType(233, Short))
		Me._ctlLine_233.Location = New System.Drawing.Point(91, 687)
		Me._ctlLine_233.Name = "_ctlLine_233"
		Me._ctlLine_233.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_233.TabIndex = 1424
		Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_234, CType(234, Short))
		Me._ctlLine_234.Location = New System.Drawing.Point(178, 687)
		Me._ctlLine_234.Name = "_ctlLine_234"
		Me._ctlLine_234.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_234.TabIndex = 1425
		Me._ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_235, CType(235, Short))
		Me._ctlLine_235.Location = New System.Drawing.Point(91, 719)
		Me._ctlLine_235.Name = "_ctlLine_235"
		Me._ctlLine_235.Size = New System.Drawing.Size(87, 1)
		Me._ctlLine_235.TabIndex = 1426
		Me._ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_236, CType(236, Short))
		Me._ctlLine_236.Location = New System.Drawing.Point(0, 719)
		Me._ctlLine_236.Name = "_ctlLine_236"
		Me._ctlLine_236.Size = New System.Drawing.Size(92, 1)
		Me._ctlLine_236.TabIndex = 1427
		Me._ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_237, CType(237, Short))
		Me._ctlLine_237.Location = New System.Drawing.Point(0, 719)
		Me._ctlLine_237.Name = "_ctlLine_237"
		Me._ctlLine_237.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_237.TabIndex = 1428
		Me._ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_238, CType(238, Short))
		Me._ctlLine_238.Location = New System.Drawing.Point(91, 719)
		Me._ctlLine_238.Name = "_ctlLine_238"
		Me._ctlLine_238.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_238.TabIndex = 1429
		Me._ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_239, CType(239, Short))
		Me._ctlLine_239.Location = New System.Drawing.Point(0, 751)
		Me._ctlLine_239.Name = "_ctlLine_239"
		Me._ctlLine_239.Size = New System.Drawing.Size(92, 1)
		Me._ctlLine_239.TabIndex = 1430
		Me._ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_240, CType(240, Short))
		Me._ctlLine_240.Location = New System.Drawing.Point(91, 719)
		Me._ctlLine_240.Name = "_ctlLine_240"
		Me._ctlLine_240.Size = New System.Drawing.Size(87, 1)
		Me._ctlLine_240.TabIndex = 1431
		Me._ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_241, CType(241, Short))
		Me._ctlLine_241.Location = New System.Drawing.Point(91, 719)
		Me._ctlLine_241.Name = "_ctlLine_241"
		Me._ctlLine_241.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_241.TabIndex = 1432
		Me._ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_242, CType(242, Short))
		Me._ctlLine_242.Location = New System.Drawing.Point(178, 719)
		Me._ctlLine_242.Name = "_ctlLine_242"
		Me._ctlLine_242.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_242.TabIndex = 1433
		Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_243, CType(243, Short))
		Me._ctlLine_243.Location = New System.Drawing.Point(91, 751)
		Me._ctlLine_243.Name = "_ctlLine_243"
		Me._ctlLine_243.Size = New System.Drawing.Size(87, 1)
		Me._ctlLine_243.TabIndex = 1434
		Me._ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_244, CType(244, Short))
		Me._ctlLine_244.Location = New System.Drawing.Point(110, 719)
		Me._ctlLine_244.Name = "_ctlLine_244"
		Me._ctlLine_244.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_244.TabIndex = 1435
		Me._ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_245, CType(245, Short))
		Me._ctlLine_245.Location = New System.Drawing.Point(91, 735)
		Me._ctlLine_245.Name = "_ctlLine_245"
		Me._ctlLine_245.Size = New System.Drawing.Size(87, 1)
		Me._ctlLine_245.TabIndex = 1436
		Me._ctlLine_246.BackColor = System.Drawing.Color.Red
		Me._ctlLine_246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._ctlLine_246.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_246, CType(246, Short))
		Me._ctlLine_246.Location = New System.Drawing.Point(0, 751)
		Me._ctlLine_246.Name = "_ctlLine_246"
		Me._ctlLine_246.Size = New System.Drawing.Size(178, 1)
		Me._ctlLine_246.TabIndex = 1437
		Me._ctlLine_246.Text = "_ctlLine_246"
		Me._ctlLine_247.BackColor = System.Drawing.Color.Red
		Me._ctlLine_247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._ctlLine_247.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_247, CType(247, Short))
		Me._ctlLine_247.Location = New System.Drawing.Point(0, 751)
		Me._ctlLine_247.Name = "_ctlLine_247"
		Me._ctlLine_247.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_247.TabIndex = 1438
		Me._ctlLine_247.Text = "_ctlLine_247"
		Me._ctlLine_248.BackColor = System.Drawing.Color.Red
		Me._ctlLine_248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._ctlLine_248.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_248, CType(248, Short))
		Me._ctlLine_248.Location = New System.Drawing.Point(177, 751)
		Me._ctlLine_248.Name = "_ctlLine_248"
		Me._ctlLine_248.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_248.TabIndex = 1439
		Me._ctlLine_248.Text = "_ctlLine_248"
		Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_249, CType(249, Short))
		Me._ctlLine_249.Location = New System.Drawing.Point(24, 751)
		Me._ctlLine_249.Name = "_ctlLine_249"
		Me._ctlLine_249.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_249.TabIndex = 1440
		Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_250, CType(250, Short))
		Me._ctlLine_250.Location = New System.Drawing.Point(0, 767)
		Me._ctlLine_250.Name = "_ctlLine_250"
		Me._ctlLine_250.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_250.TabIndex = 1441
		Me._ctlLine_251.BackColor = System.Drawing.Color.Red
		Me._ctlLine_251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._ctlLine_251.ForeColor = System.Drawing.Color.Black
		Me.ctlLine.SetIndex(_ctlLine_251, CType(251, Short))
		Me._ctlLine_251.Location = New System.Drawing.Point(0, 837)
		Me._ctlLine_251.Name = "_ctlLine_251"
		Me._ctlLine_251.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_251.TabIndex = 1442
		Me._ctlLine_251.Text = "_ctlLine_251"
		Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_252, CType(252, Short))
		Me._ctlLine_252.Location = New System.Drawing.Point(24, 838)
		Me._ctlLine_252.Name = "_ctlLine_252"
		Me._ctlLine_252.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_252.TabIndex = 1443
		Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_253, CType(253, Short))
		Me._ctlLine_253.Location = New System.Drawing.Point(0, 853)
		Me._ctlLine_253.Name = "_ctlLine_253"
		Me._ctlLine_253.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_253.TabIndex = 1444
		Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_254, CType(254, Short))
		Me._ctlLine_254.Location = New System.Drawing.Point(0, 902)
		Me._ctlLine_254.Name = "_ctlLine_254"
		Me._ctlLine_254.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_254.TabIndex = 1445
		Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_255, CType(255, Short))
		Me._ctlLine_255.Location = New System.Drawing.Point(0, 921)
		Me._ctlLine_255.Name = "_ctlLine_255"
		Me._ctlLine_255.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_255.TabIndex = 1446
		Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_256, CType(256, Short))
		Me._ctlLine_256.Location = New System.Drawing.Point(0, 945)
		Me._ctlLine_256.Name = "_ctlLine_256"
		Me._ctlLine_256.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_256.TabIndex = 1447
		Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_257, CType(257, Short))
		Me._ctlLine_257.Location = New System.Drawing.Point(67, 947)
		Me._ctlLine_257.Name = "_ctlLine_257"
		Me._ctlLine_257.Size = New System.Drawing.Size(1, 31)
		Me._ctlLine_257.TabIndex = 1448
		Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_258, CType(258, Short))
		Me._ctlLine_258.Location = New System.Drawing.Point(336, 947)
		Me._ctlLine_258.Name = "_ctlLine_258"
		Me._ctlLine_258.Size = New System.Drawing.Size(1, 31)
		Me._ctlLine_258.TabIndex = 1449
		Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_259, CType(259, Short))
		Me._ctlLine_259.Location = New System.Drawing.Point(432, 947)
		Me._ctlLine_259.Name = "_ctlLine_259"
		Me._ctlLine_259.Size = New System.Drawing.Size(1, 31)
		Me._ctlLine_259.TabIndex = 1450
		Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_260, CType(260, Short))
		Me._ctlLine_260.Location = New System.Drawing.Point(499, 947)
		Me._ctlLine_260.Name = "_ctlLine_260"
		Me._ctlLine_260.Size = New System.Drawing.Size(1, 31)
		Me._ctlLine_260.TabIndex = 1451
		Me._ctlLabel_52.AutoSize = True
		Me._ctlLabel_52.BackColor = System.Drawing.Color.White
		Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_52, CType(52, Short))
		Me._ctlLabel_52.Location = New System.Drawing.Point(5, 4)
		Me._ctlLabel_52.Name = "_ctlLabel_52"
		Me._ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_52.Size = New System.Drawing.Size(127, 14)
		Me._ctlLabel_52.TabIndex = 51
		Me._ctlLabel_52.Text = "GENERAL INFORMATION"
		Me._ctlLabel_53.AutoSize = True
		Me._ctlLabel_53.BackColor = System.Drawing.Color.White
		Me._ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_53, CType(53, Short))
		Me._ctlLabel_53.Location = New System.Drawing.Point(59, 4)
		Me._ctlLabel_53.Name = "_ctlLabel_53"
		Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_53.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_53.TabIndex = 52
		Me._ctlLabel_54.AutoSize = True
		Me._ctlLabel_54.BackColor = System.Drawing.Color.White
		Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_54, CType(54, Short))
		Me._ctlLabel_54.Location = New System.Drawing.Point(3, 26)
		Me._ctlLabel_54.Name = "_ctlLabel_54"
		Me._ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_54.Size = New System.Drawing.Size(52, 10)
		Me._ctlLabel_54.TabIndex = 53
		Me._ctlLabel_54.Text = "EXPLAIN ALL"
		Me._ctlLabel_55.AutoSize = True
		Me._ctlLabel_55.BackColor = System.Drawing.Color.White
		Me._ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_55.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_55, CType(55, Short))
		Me._ctlLabel_55.Location = New System.Drawing.Point(38, 26)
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
		Me._ctlLabel_56.Location = New System.Drawing.Point(55, 26)
		Me._ctlLabel_56.Name = "_ctlLabel_56"
		Me._ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_56.Size = New System.Drawing.Size(22, 10)
		Me._ctlLabel_56.TabIndex = 55
		Me._ctlLabel_56.Text = " YES"
		Me._ctlLabel_57.AutoSize = True
		Me._ctlLabel_57.BackColor = System.Drawing.Color.White
		Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_57, CType(57, Short))
		Me._ctlLabel_57.Location = New System.Drawing.Point(59, 26)
		Me._ctlLabel_57.Name = "_ctlLabel_57"
		Me._ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_57.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_57.TabIndex = 56
		Me._ctlLabel_58.AutoSize = True
		Me._ctlLabel_58.BackColor = System.Drawing.Color.White
		Me._ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_58, CType(58, Short))
		Me._ctlLabel_58.Location = New System.Drawing.Point(74, 26)
		Me._ctlLabel_58.Name = "_ctlLabel_58"
		Me._ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_58.Size = New System.Drawing.Size(106, 10)
		Me._ctlLabel_58.TabIndex = 57
		Me._ctlLabel_58.Text = " RESPONSES IN REMARKS"
		Me._ctlLabel_59.AutoSize = True
		Me._ctlLabel_59.BackColor = System.Drawing.Color.White
		Me._ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_59, CType(59, Short))
		Me._ctlLabel_59.Location = New System.Drawing.Point(81, 26)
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
		Me._ctlLabel_60.Location = New System.Drawing.Point(129, 26)
		Me._ctlLabel_60.Name = "_ctlLabel_60"
		Me._ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_60.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_60.TabIndex = 59
		Me._ctlLabel_61.AutoSize = True
		Me._ctlLabel_61.BackColor = System.Drawing.Color.White
		Me._ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_61.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_61, CType(61, Short))
		Me._ctlLabel_61.Location = New System.Drawing.Point(139, 26)
		Me._ctlLabel_61.Name = "_ctlLabel_61"
		Me._ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_61.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_61.TabIndex = 60
		Me._ctlLabel_62.AutoSize = True
		Me._ctlLabel_62.BackColor = System.Drawing.Color.White
		Me._ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_62.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_62, CType(62, Short))
		Me._ctlLabel_62.Location = New System.Drawing.Point(354, 26)
		Me._ctlLabel_62.Name = "_ctlLabel_62"
		Me._ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_62.Size = New System.Drawing.Size(36, 10)
		Me._ctlLabel_62.TabIndex = 61
		Me._ctlLabel_62.Text = "YES NO "
		Me._ctlLabel_63.AutoSize = True
		Me._ctlLabel_63.BackColor = System.Drawing.Color.White
		Me._ctlLabel_63.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_63.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_63, CType(63, Short))
		Me._ctlLabel_63.Location = New System.Drawing.Point(373, 26)
		Me._ctlLabel_63.Name = "_ctlLabel_63"
		Me._ctlLabel_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_63.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_63.TabIndex = 62
		Me._ctlLabel_64.AutoSize = True
		Me._ctlLabel_64.BackColor = System.Drawing.Color.White
		Me._ctlLabel_64.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_64.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_64, CType(64, Short))
		Me._ctlLabel_64.Location = New System.Drawing.Point(394, 26)
		Me._ctlLabel_64.Name = "_ctlLabel_64"
		Me._ctlLabel_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_64.Size = New System.Drawing.Size(52, 10)
		Me._ctlLabel_64.TabIndex = 63
		Me._ctlLabel_64.Text = "EXPLAIN ALL"
		Me._ctlLabel_65.AutoSize = True
		Me._ctlLabel_65.BackColor = System.Drawing.Color.White
		Me._ctlLabel_65.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_65.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_65, CType(65, Short))
		Me._ctlLabel_65.Location = New System.Drawing.Point(429, 26)
		Me._ctlLabel_65.Name = "_ctlLabel_65"
		Me._ctlLabel_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_65.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_65.TabIndex = 64
		Me._ctlLabel_66.AutoSize = True
		Me._ctlLabel_66.BackColor = System.Drawing.Color.White
		Me._ctlLabel_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_66.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_66, CType(66, Short))
		Me._ctlLabel_66.Location = New System.Drawing.Point(445, 26)
		Me._ctlLabel_66.Name = "_ctlLabel_66"
		Me._ctlLabel_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_66.Size = New System.Drawing.Size(22, 10)
		Me._ctlLabel_66.TabIndex = 65
		Me._ctlLabel_66.Text = " YES"
		Me._ctlLabel_67.AutoSize = True
		Me._ctlLabel_67.BackColor = System.Drawing.Color.White
		Me._ctlLabel_67.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_67.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_67, CType(67, Short))
		Me._ctlLabel_67.Location = New System.Drawing.Point(450, 26)
		Me._ctlLabel_67.Name = "_ctlLabel_67"
		Me._ctlLabel_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_67.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_67.TabIndex = 66
		Me._ctlLabel_68.AutoSize = True
		Me._ctlLabel_68.BackColor = System.Drawing.Color.White
		Me._ctlLabel_68.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_68.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_68, CType(68, Short))
		Me._ctlLabel_68.Location = New System.Drawing.Point(465, 26)
		Me._ctlLabel_68.Name = "_ctlLabel_68"
		Me._ctlLabel_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_68.Size = New System.Drawing.Size(217, 10)
		Me._ctlLabel_68.TabIndex = 67
		Me._ctlLabel_68.Text = " RESPONSES IN REMARKS( Except question 15 , 16 and 17 )"
		Me._ctlLabel_69.AutoSize = True
		Me._ctlLabel_69.BackColor = System.Drawing.Color.White
		Me._ctlLabel_69.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_69.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_69.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_69, CType(69, Short))
		Me._ctlLabel_69.Location = New System.Drawing.Point(471, 26)
		Me._ctlLabel_69.Name = "_ctlLabel_69"
		Me._ctlLabel_69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_69.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_69.TabIndex = 68
		Me._ctlLabel_70.AutoSize = True
		Me._ctlLabel_70.BackColor = System.Drawing.Color.White
		Me._ctlLabel_70.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_70.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_70, CType(70, Short))
		Me._ctlLabel_70.Location = New System.Drawing.Point(520, 26)
		Me._ctlLabel_70.Name = "_ctlLabel_70"
		Me._ctlLabel_70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_70.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_70.TabIndex = 69
		Me._ctlLabel_71.AutoSize = True
		Me._ctlLabel_71.BackColor = System.Drawing.Color.White
		Me._ctlLabel_71.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_71.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_71, CType(71, Short))
		Me._ctlLabel_71.Location = New System.Drawing.Point(530, 26)
		Me._ctlLabel_71.Name = "_ctlLabel_71"
		Me._ctlLabel_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_71.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_71.TabIndex = 70
		Me._ctlLabel_72.AutoSize = True
		Me._ctlLabel_72.BackColor = System.Drawing.Color.White
		Me._ctlLabel_72.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_72.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_72, CType(72, Short))
		Me._ctlLabel_72.Location = New System.Drawing.Point(570, 26)
		Me._ctlLabel_72.Name = "_ctlLabel_72"
		Me._ctlLabel_72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_72.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_72.TabIndex = 71
		Me._ctlLabel_73.AutoSize = True
		Me._ctlLabel_73.BackColor = System.Drawing.Color.White
		Me._ctlLabel_73.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_73.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_73, CType(73, Short))
		Me._ctlLabel_73.Location = New System.Drawing.Point(573, 26)
		Me._ctlLabel_73.Name = "_ctlLabel_73"
		Me._ctlLabel_73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_73.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_73.TabIndex = 72
		Me._ctlLabel_74.AutoSize = True
		Me._ctlLabel_74.BackColor = System.Drawing.Color.White
		Me._ctlLabel_74.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_74.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_74.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_74, CType(74, Short))
		Me._ctlLabel_74.Location = New System.Drawing.Point(600, 26)
		Me._ctlLabel_74.Name = "_ctlLabel_74"
		Me._ctlLabel_74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_74.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_74.TabIndex = 73
		Me._ctlLabel_75.AutoSize = True
		Me._ctlLabel_75.BackColor = System.Drawing.Color.White
		Me._ctlLabel_75.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_75.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_75.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_75, CType(75, Short))
		Me._ctlLabel_75.Location = New System.Drawing.Point(634, 26)
		Me._ctlLabel_75.Name = "_ctlLabel_75"
		Me._ctlLabel_75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_75.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_75.TabIndex = 74
		Me._ctlLabel_76.AutoSize = True
		Me._ctlLabel_76.BackColor = System.Drawing.Color.White
		Me._ctlLabel_76.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_76.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_76.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_76, CType(76, Short))
		Me._ctlLabel_76.Location = New System.Drawing.Point(643, 26)
		Me._ctlLabel_76.Name = "_ctlLabel_76"
		Me._ctlLabel_76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_76.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_76.TabIndex = 75
		Me._ctlLabel_77.AutoSize = True
		Me._ctlLabel_77.BackColor = System.Drawing.Color.White
		Me._ctlLabel_77.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_77.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_77.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_77, CType(77, Short))
		Me._ctlLabel_77.Location = New System.Drawing.Point(648, 26)
		Me._ctlLabel_77.Name = "_ctlLabel_77"
		Me._ctlLabel_77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_77.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_77.TabIndex = 76
		Me._ctlLabel_78.AutoSize = True
		Me._ctlLabel_78.BackColor = System.Drawing.Color.White
		Me._ctlLabel_78.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_78.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_78.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_78, CType(78, Short))
		Me._ctlLabel_78.Location = New System.Drawing.Point(660, 26)
		Me._ctlLabel_78.Name = "_ctlLabel_78"
		Me._ctlLabel_78.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_78.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_78.TabIndex = 77
		Me._ctlLabel_79.AutoSize = True
		Me._ctlLabel_79.BackColor = System.Drawing.Color.White
		Me._ctlLabel_79.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_79.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_79.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_79, CType(79, Short))
		Me._ctlLabel_79.Location = New System.Drawing.Point(676, 26)
		Me._ctlLabel_79.Name = "_ctlLabel_79"
		Me._ctlLabel_79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_79.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_79.TabIndex = 78
		Me._ctlLabel_80.AutoSize = True
		Me._ctlLabel_80.BackColor = System.Drawing.Color.White
		Me._ctlLabel_80.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_80.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_80, CType(80, Short))
		Me._ctlLabel_80.Location = New System.Drawing.Point(686, 26)
		Me._ctlLabel_80.Name = "_ctlLabel_80"
		Me._ctlLabel_80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_80.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_80.TabIndex = 79
		Me._ctlLabel_81.AutoSize = True
		Me._ctlLabel_81.BackColor = System.Drawing.Color.White
		Me._ctlLabel_81.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_81.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_81.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_81, CType(81, Short))
		Me._ctlLabel_81.Location = New System.Drawing.Point(727, 24)
		Me._ctlLabel_81.Name = "_ctlLabel_81"
		Me._ctlLabel_81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_81.Size = New System.Drawing.Size(34, 10)
		Me._ctlLabel_81.TabIndex = 80
		Me._ctlLabel_81.Text = "YES NO"
		Me._ctlLabel_82.AutoSize = True
		Me._ctlLabel_82.BackColor = System.Drawing.Color.White
		Me._ctlLabel_82.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_82.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_82.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_82, CType(82, Short))
		Me._ctlLabel_82.Location = New System.Drawing.Point(750, 24)
		Me._ctlLabel_82.Name = "_ctlLabel_82"
		Me._ctlLabel_82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_82.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_82.TabIndex = 81
		Me._ctlLabel_83.AutoSize = True
		Me._ctlLabel_83.BackColor = System.Drawing.Color.White
		Me._ctlLabel_83.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_83.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_83.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_83, CType(83, Short))
		Me._ctlLabel_83.Location = New System.Drawing.Point(6, 38)
		Me._ctlLabel_83.Name = "_ctlLabel_83"
		Me._ctlLabel_83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_83.Size = New System.Drawing.Size(19, 13)
		Me._ctlLabel_83.TabIndex = 82
		Me._ctlLabel_83.Text = "1 ."
		Me._ctlLabel_84.AutoSize = True
		Me._ctlLabel_84.BackColor = System.Drawing.Color.White
		Me._ctlLabel_84.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_84.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_84.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_84, CType(84, Short))
		Me._ctlLabel_84.Location = New System.Drawing.Point(12, 38)
		Me._ctlLabel_84.Name = "_ctlLabel_84"
		Me._ctlLabel_84.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_84.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_84.TabIndex = 83
		Me._ctlLabel_85.AutoSize = True
		Me._ctlLabel_85.BackColor = System.Drawing.Color.White
		Me._ctlLabel_85.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_85.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_85.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_85, CType(85, Short))
		Me._ctlLabel_85.Location = New System.Drawing.Point(18, 39)
		Me._ctlLabel_85.Name = "_ctlLabel_85"
		Me._ctlLabel_85.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region 
End Class
