Partial Class frmAutoP2
    Inherits InsurancePro.frmLegacyACORDForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.ctlLine.SetIndex(Me._ctlLine_169, CType(169, Short))
        Me._ctlLine_169.Location = New System.Drawing.Point(458, 447)
        Me._ctlLine_169.Name = "_ctlLine_169"
        Me._ctlLine_169.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_169.TabIndex = 1341
        '
        '_ctlLine_170
        '
        Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_170, CType(170, Short))
        Me._ctlLine_170.Location = New System.Drawing.Point(602, 447)
        Me._ctlLine_170.Name = "_ctlLine_170"
        Me._ctlLine_170.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_170.TabIndex = 1342
        '
        '_ctlLine_171
        '
        Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_171, CType(171, Short))
        Me._ctlLine_171.Location = New System.Drawing.Point(602, 447)
        Me._ctlLine_171.Name = "_ctlLine_171"
        Me._ctlLine_171.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_171.TabIndex = 1343
        '
        '_ctlLine_172
        '
        Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_172, CType(172, Short))
        Me._ctlLine_172.Location = New System.Drawing.Point(621, 447)
        Me._ctlLine_172.Name = "_ctlLine_172"
        Me._ctlLine_172.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_172.TabIndex = 1344
        '
        '_ctlLine_173
        '
        Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_173, CType(173, Short))
        Me._ctlLine_173.Location = New System.Drawing.Point(439, 463)
        Me._ctlLine_173.Name = "_ctlLine_173"
        Me._ctlLine_173.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_173.TabIndex = 1345
        '
        '_ctlLine_174
        '
        Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_174, CType(174, Short))
        Me._ctlLine_174.Location = New System.Drawing.Point(439, 463)
        Me._ctlLine_174.Name = "_ctlLine_174"
        Me._ctlLine_174.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_174.TabIndex = 1346
        '
        '_ctlLine_175
        '
        Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_175, CType(175, Short))
        Me._ctlLine_175.Location = New System.Drawing.Point(458, 463)
        Me._ctlLine_175.Name = "_ctlLine_175"
        Me._ctlLine_175.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_175.TabIndex = 1347
        '
        '_ctlLine_176
        '
        Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_176, CType(176, Short))
        Me._ctlLine_176.Location = New System.Drawing.Point(602, 463)
        Me._ctlLine_176.Name = "_ctlLine_176"
        Me._ctlLine_176.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_176.TabIndex = 1348
        '
        '_ctlLine_177
        '
        Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_177, CType(177, Short))
        Me._ctlLine_177.Location = New System.Drawing.Point(602, 463)
        Me._ctlLine_177.Name = "_ctlLine_177"
        Me._ctlLine_177.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_177.TabIndex = 1349
        '
        '_ctlLine_178
        '
        Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_178, CType(178, Short))
        Me._ctlLine_178.Location = New System.Drawing.Point(621, 463)
        Me._ctlLine_178.Name = "_ctlLine_178"
        Me._ctlLine_178.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_178.TabIndex = 1350
        '
        '_ctlLine_179
        '
        Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_179, CType(179, Short))
        Me._ctlLine_179.Location = New System.Drawing.Point(2, 479)
        Me._ctlLine_179.Name = "_ctlLine_179"
        Me._ctlLine_179.Size = New System.Drawing.Size(437, 1)
        Me._ctlLine_179.TabIndex = 1351
        '
        '_ctlLine_180
        '
        Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_180, CType(180, Short))
        Me._ctlLine_180.Location = New System.Drawing.Point(2, 479)
        Me._ctlLine_180.Name = "_ctlLine_180"
        Me._ctlLine_180.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_180.TabIndex = 1352
        '
        '_ctlLine_181
        '
        Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_181, CType(181, Short))
        Me._ctlLine_181.Location = New System.Drawing.Point(439, 479)
        Me._ctlLine_181.Name = "_ctlLine_181"
        Me._ctlLine_181.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_181.TabIndex = 1353
        '
        '_ctlLine_182
        '
        Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_182, CType(182, Short))
        Me._ctlLine_182.Location = New System.Drawing.Point(439, 479)
        Me._ctlLine_182.Name = "_ctlLine_182"
        Me._ctlLine_182.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_182.TabIndex = 1354
        '
        '_ctlLine_183
        '
        Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_183, CType(183, Short))
        Me._ctlLine_183.Location = New System.Drawing.Point(458, 479)
        Me._ctlLine_183.Name = "_ctlLine_183"
        Me._ctlLine_183.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_183.TabIndex = 1355
        '
        '_ctlLine_184
        '
        Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_184, CType(184, Short))
        Me._ctlLine_184.Location = New System.Drawing.Point(602, 479)
        Me._ctlLine_184.Name = "_ctlLine_184"
        Me._ctlLine_184.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_184.TabIndex = 1356
        '
        '_ctlLine_185
        '
        Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_185, CType(185, Short))
        Me._ctlLine_185.Location = New System.Drawing.Point(602, 479)
        Me._ctlLine_185.Name = "_ctlLine_185"
        Me._ctlLine_185.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_185.TabIndex = 1357
        '
        '_ctlLine_186
        '
        Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_186, CType(186, Short))
        Me._ctlLine_186.Location = New System.Drawing.Point(621, 479)
        Me._ctlLine_186.Name = "_ctlLine_186"
        Me._ctlLine_186.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_186.TabIndex = 1358
        '
        '_ctlLine_187
        '
        Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_187, CType(187, Short))
        Me._ctlLine_187.Location = New System.Drawing.Point(439, 495)
        Me._ctlLine_187.Name = "_ctlLine_187"
        Me._ctlLine_187.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_187.TabIndex = 1359
        '
        '_ctlLine_188
        '
        Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_188, CType(188, Short))
        Me._ctlLine_188.Location = New System.Drawing.Point(439, 495)
        Me._ctlLine_188.Name = "_ctlLine_188"
        Me._ctlLine_188.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_188.TabIndex = 1360
        '
        '_ctlLine_189
        '
        Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_189, CType(189, Short))
        Me._ctlLine_189.Location = New System.Drawing.Point(458, 495)
        Me._ctlLine_189.Name = "_ctlLine_189"
        Me._ctlLine_189.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_189.TabIndex = 1361
        '
        '_ctlLine_190
        '
        Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_190, CType(190, Short))
        Me._ctlLine_190.Location = New System.Drawing.Point(602, 495)
        Me._ctlLine_190.Name = "_ctlLine_190"
        Me._ctlLine_190.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_190.TabIndex = 1362
        '
        '_ctlLine_191
        '
        Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_191, CType(191, Short))
        Me._ctlLine_191.Location = New System.Drawing.Point(602, 495)
        Me._ctlLine_191.Name = "_ctlLine_191"
        Me._ctlLine_191.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_191.TabIndex = 1363
        '
        '_ctlLine_192
        '
        Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_192, CType(192, Short))
        Me._ctlLine_192.Location = New System.Drawing.Point(621, 495)
        Me._ctlLine_192.Name = "_ctlLine_192"
        Me._ctlLine_192.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_192.TabIndex = 1364
        '
        '_ctlLine_193
        '
        Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_193, CType(193, Short))
        Me._ctlLine_193.Location = New System.Drawing.Point(2, 511)
        Me._ctlLine_193.Name = "_ctlLine_193"
        Me._ctlLine_193.Size = New System.Drawing.Size(437, 1)
        Me._ctlLine_193.TabIndex = 1365
        '
        '_ctlLine_194
        '
        Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_194, CType(194, Short))
        Me._ctlLine_194.Location = New System.Drawing.Point(439, 511)
        Me._ctlLine_194.Name = "_ctlLine_194"
        Me._ctlLine_194.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_194.TabIndex = 1366
        '
        '_ctlLine_195
        '
        Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_195, CType(195, Short))
        Me._ctlLine_195.Location = New System.Drawing.Point(602, 511)
        Me._ctlLine_195.Name = "_ctlLine_195"
        Me._ctlLine_195.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_195.TabIndex = 1367
        '
        '_ctlLine_196
        '
        Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_196, CType(196, Short))
        Me._ctlLine_196.Location = New System.Drawing.Point(2, 527)
        Me._ctlLine_196.Name = "_ctlLine_196"
        Me._ctlLine_196.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_196.TabIndex = 1368
        '
        '_ctlLine_197
        '
        Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_197, CType(197, Short))
        Me._ctlLine_197.Location = New System.Drawing.Point(2, 527)
        Me._ctlLine_197.Name = "_ctlLine_197"
        Me._ctlLine_197.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_197.TabIndex = 1369
        '
        '_ctlLine_198
        '
        Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_198, CType(198, Short))
        Me._ctlLine_198.Location = New System.Drawing.Point(2, 575)
        Me._ctlLine_198.Name = "_ctlLine_198"
        Me._ctlLine_198.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_198.TabIndex = 1370
        '
        '_ctlLine_199
        '
        Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_199, CType(199, Short))
        Me._ctlLine_199.Location = New System.Drawing.Point(2, 623)
        Me._ctlLine_199.Name = "_ctlLine_199"
        Me._ctlLine_199.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_199.TabIndex = 1371
        '
        '_ctlLine_200
        '
        Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_200, CType(200, Short))
        Me._ctlLine_200.Location = New System.Drawing.Point(2, 671)
        Me._ctlLine_200.Name = "_ctlLine_200"
        Me._ctlLine_200.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_200.TabIndex = 1372
        '
        '_ctlLine_201
        '
        Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_201, CType(201, Short))
        Me._ctlLine_201.Location = New System.Drawing.Point(2, 719)
        Me._ctlLine_201.Name = "_ctlLine_201"
        Me._ctlLine_201.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_201.TabIndex = 1373
        '
        '_ctlLine_202
        '
        Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_202, CType(202, Short))
        Me._ctlLine_202.Location = New System.Drawing.Point(2, 767)
        Me._ctlLine_202.Name = "_ctlLine_202"
        Me._ctlLine_202.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_202.TabIndex = 1374
        '
        '_ctlLine_203
        '
        Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_203, CType(203, Short))
        Me._ctlLine_203.Location = New System.Drawing.Point(2, 815)
        Me._ctlLine_203.Name = "_ctlLine_203"
        Me._ctlLine_203.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_203.TabIndex = 1375
        '
        '_ctlLine_204
        '
        Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_204, CType(204, Short))
        Me._ctlLine_204.Location = New System.Drawing.Point(2, 863)
        Me._ctlLine_204.Name = "_ctlLine_204"
        Me._ctlLine_204.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_204.TabIndex = 1376
        '
        '_ctlLine_205
        '
        Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_205, CType(205, Short))
        Me._ctlLine_205.Location = New System.Drawing.Point(2, 911)
        Me._ctlLine_205.Name = "_ctlLine_205"
        Me._ctlLine_205.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_205.TabIndex = 1377
        '
        '_ctlLine_206
        '
        Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_206, CType(206, Short))
        Me._ctlLine_206.Location = New System.Drawing.Point(2, 959)
        Me._ctlLine_206.Name = "_ctlLine_206"
        Me._ctlLine_206.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_206.TabIndex = 1378
        '
        '_ctlLine_207
        '
        Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_207, CType(207, Short))
        Me._ctlLine_207.Location = New System.Drawing.Point(770, 527)
        Me._ctlLine_207.Name = "_ctlLine_207"
        Me._ctlLine_207.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_207.TabIndex = 1379
        '
        '_ctlLine_208
        '
        Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_208, CType(208, Short))
        Me._ctlLine_208.Location = New System.Drawing.Point(770, 575)
        Me._ctlLine_208.Name = "_ctlLine_208"
        Me._ctlLine_208.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_208.TabIndex = 1380
        '
        '_ctlLine_209
        '
        Me._ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_209, CType(209, Short))
        Me._ctlLine_209.Location = New System.Drawing.Point(770, 623)
        Me._ctlLine_209.Name = "_ctlLine_209"
        Me._ctlLine_209.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_209.TabIndex = 1381
        '
        '_ctlLine_210
        '
        Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_210, CType(210, Short))
        Me._ctlLine_210.Location = New System.Drawing.Point(770, 671)
        Me._ctlLine_210.Name = "_ctlLine_210"
        Me._ctlLine_210.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_210.TabIndex = 1382
        '
        '_ctlLine_211
        '
        Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_211, CType(211, Short))
        Me._ctlLine_211.Location = New System.Drawing.Point(770, 719)
        Me._ctlLine_211.Name = "_ctlLine_211"
        Me._ctlLine_211.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_211.TabIndex = 1383
        '
        '_ctlLine_212
        '
        Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_212, CType(212, Short))
        Me._ctlLine_212.Location = New System.Drawing.Point(770, 767)
        Me._ctlLine_212.Name = "_ctlLine_212"
        Me._ctlLine_212.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_212.TabIndex = 1384
        '
        '_ctlLine_213
        '
        Me._ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_213, CType(213, Short))
        Me._ctlLine_213.Location = New System.Drawing.Point(770, 815)
        Me._ctlLine_213.Name = "_ctlLine_213"
        Me._ctlLine_213.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_213.TabIndex = 1385
        '
        '_ctlLine_214
        '
        Me._ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_214, CType(214, Short))
        Me._ctlLine_214.Location = New System.Drawing.Point(770, 863)
        Me._ctlLine_214.Name = "_ctlLine_214"
        Me._ctlLine_214.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_214.TabIndex = 1386
        '
        '_ctlLine_215
        '
        Me._ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_215, CType(215, Short))
        Me._ctlLine_215.Location = New System.Drawing.Point(770, 911)
        Me._ctlLine_215.Name = "_ctlLine_215"
        Me._ctlLine_215.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_215.TabIndex = 1387
        '
        '_ctlLine_216
        '
        Me._ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_216, CType(216, Short))
        Me._ctlLine_216.Location = New System.Drawing.Point(770, 959)
        Me._ctlLine_216.Name = "_ctlLine_216"
        Me._ctlLine_216.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_216.TabIndex = 1388
        '
        '_ctlLine_217
        '
        Me._ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_217, CType(217, Short))
        Me._ctlLine_217.Location = New System.Drawing.Point(2, 975)
        Me._ctlLine_217.Name = "_ctlLine_217"
        Me._ctlLine_217.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_217.TabIndex = 1389
        '
        '_ctlLine_218
        '
        Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_218, CType(218, Short))
        Me._ctlLine_218.Location = New System.Drawing.Point(2, 527)
        Me._ctlLine_218.Name = "_ctlLine_218"
        Me._ctlLine_218.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_218.TabIndex = 1390
        '
        '_ctlLine_219
        '
        Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_219, CType(219, Short))
        Me._ctlLine_219.Location = New System.Drawing.Point(2, 527)
        Me._ctlLine_219.Name = "_ctlLine_219"
        Me._ctlLine_219.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_219.TabIndex = 1391
        '
        '_ctlLine_220
        '
        Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_220, CType(220, Short))
        Me._ctlLine_220.Location = New System.Drawing.Point(180, 527)
        Me._ctlLine_220.Name = "_ctlLine_220"
        Me._ctlLine_220.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_220.TabIndex = 1392
        '
        '_ctlLine_221
        '
        Me._ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_221, CType(221, Short))
        Me._ctlLine_221.Location = New System.Drawing.Point(180, 575)
        Me._ctlLine_221.Name = "_ctlLine_221"
        Me._ctlLine_221.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_221.TabIndex = 1393
        '
        '_ctlLine_222
        '
        Me._ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_222, CType(222, Short))
        Me._ctlLine_222.Location = New System.Drawing.Point(770, 527)
        Me._ctlLine_222.Name = "_ctlLine_222"
        Me._ctlLine_222.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_222.TabIndex = 1394
        '
        '_ctlLine_223
        '
        Me._ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_223, CType(223, Short))
        Me._ctlLine_223.Location = New System.Drawing.Point(770, 575)
        Me._ctlLine_223.Name = "_ctlLine_223"
        Me._ctlLine_223.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_223.TabIndex = 1395
        '
        '_ctlLine_224
        '
        Me._ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_224, CType(224, Short))
        Me._ctlLine_224.Location = New System.Drawing.Point(2, 543)
        Me._ctlLine_224.Name = "_ctlLine_224"
        Me._ctlLine_224.Size = New System.Drawing.Size(178, 1)
        Me._ctlLine_224.TabIndex = 1396
        '
        '_ctlLine_225
        '
        Me._ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_225, CType(225, Short))
        Me._ctlLine_225.Location = New System.Drawing.Point(2, 543)
        Me._ctlLine_225.Name = "_ctlLine_225"
        Me._ctlLine_225.Size = New System.Drawing.Size(92, 1)
        Me._ctlLine_225.TabIndex = 1397
        '
        '_ctlLine_226
        '
        Me._ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_226, CType(226, Short))
        Me._ctlLine_226.Location = New System.Drawing.Point(2, 543)
        Me._ctlLine_226.Name = "_ctlLine_226"
        Me._ctlLine_226.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_226.TabIndex = 1398
        '
        '_ctlLine_227
        '
        Me._ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_227, CType(227, Short))
        Me._ctlLine_227.Location = New System.Drawing.Point(93, 543)
        Me._ctlLine_227.Name = "_ctlLine_227"
        Me._ctlLine_227.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_227.TabIndex = 1399
        '
        '_ctlLine_228
        '
        Me._ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_228, CType(228, Short))
        Me._ctlLine_228.Location = New System.Drawing.Point(2, 575)
        Me._ctlLine_228.Name = "_ctlLine_228"
        Me._ctlLine_228.Size = New System.Drawing.Size(92, 1)
        Me._ctlLine_228.TabIndex = 1400
        '
        '_ctlLine_229
        '
        Me._ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_229, CType(229, Short))
        Me._ctlLine_229.Location = New System.Drawing.Point(93, 543)
        Me._ctlLine_229.Name = "_ctlLine_229"
        Me._ctlLine_229.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_229.TabIndex = 1401
        '
        '_ctlLine_230
        '
        Me._ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_230, CType(230, Short))
        Me._ctlLine_230.Location = New System.Drawing.Point(93, 543)
        Me._ctlLine_230.Name = "_ctlLine_230"
        Me._ctlLine_230.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_230.TabIndex = 1402
        '
        '_ctlLine_231
        '
        Me._ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_231, CType(231, Short))
        Me._ctlLine_231.Location = New System.Drawing.Point(180, 543)
        Me._ctlLine_231.Name = "_ctlLine_231"
        Me._ctlLine_231.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_231.TabIndex = 1403
        '
        '_ctlLine_232
        '
        Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_232, CType(232, Short))
        Me._ctlLine_232.Location = New System.Drawing.Point(93, 575)
        Me._ctlLine_232.Name = "_ctlLine_232"
        Me._ctlLine_232.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_232.TabIndex = 1404
        '
        '_ctlLine_233
        '
        Me._ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_233, CType(233, Short))
        Me._ctlLine_233.Location = New System.Drawing.Point(2, 575)
        Me._ctlLine_233.Name = "_ctlLine_233"
        Me._ctlLine_233.Size = New System.Drawing.Size(92, 1)
        Me._ctlLine_233.TabIndex = 1405
        '
        '_ctlLine_234
        '
        Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_234, CType(234, Short))
        Me._ctlLine_234.Location = New System.Drawing.Point(2, 575)
        Me._ctlLine_234.Name = "_ctlLine_234"
        Me._ctlLine_234.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_234.TabIndex = 1406
        '
        '_ctlLine_235
        '
        Me._ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_235, CType(235, Short))
        Me._ctlLine_235.Location = New System.Drawing.Point(93, 575)
        Me._ctlLine_235.Name = "_ctlLine_235"
        Me._ctlLine_235.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_235.TabIndex = 1407
        '
        '_ctlLine_236
        '
        Me._ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_236, CType(236, Short))
        Me._ctlLine_236.Location = New System.Drawing.Point(2, 607)
        Me._ctlLine_236.Name = "_ctlLine_236"
        Me._ctlLine_236.Size = New System.Drawing.Size(92, 1)
        Me._ctlLine_236.TabIndex = 1408
        '
        '_ctlLine_237
        '
        Me._ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_237, CType(237, Short))
        Me._ctlLine_237.Location = New System.Drawing.Point(93, 575)
        Me._ctlLine_237.Name = "_ctlLine_237"
        Me._ctlLine_237.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_237.TabIndex = 1409
        '
        '_ctlLine_238
        '
        Me._ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_238, CType(238, Short))
        Me._ctlLine_238.Location = New System.Drawing.Point(93, 575)
        Me._ctlLine_238.Name = "_ctlLine_238"
        Me._ctlLine_238.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_238.TabIndex = 1410
        '
        '_ctlLine_239
        '
        Me._ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_239, CType(239, Short))
        Me._ctlLine_239.Location = New System.Drawing.Point(180, 575)
        Me._ctlLine_239.Name = "_ctlLine_239"
        Me._ctlLine_239.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_239.TabIndex = 1411
        '
        '_ctlLine_240
        '
        Me._ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_240, CType(240, Short))
        Me._ctlLine_240.Location = New System.Drawing.Point(93, 607)
        Me._ctlLine_240.Name = "_ctlLine_240"
        Me._ctlLine_240.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_240.TabIndex = 1412
        '
        '_ctlLine_241
        '
        Me._ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_241, CType(241, Short))
        Me._ctlLine_241.Location = New System.Drawing.Point(112, 575)
        Me._ctlLine_241.Name = "_ctlLine_241"
        Me._ctlLine_241.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_241.TabIndex = 1413
        '
        '_ctlLine_242
        '
        Me._ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_242, CType(242, Short))
        Me._ctlLine_242.Location = New System.Drawing.Point(93, 591)
        Me._ctlLine_242.Name = "_ctlLine_242"
        Me._ctlLine_242.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_242.TabIndex = 1414
        '
        '_ctlLine_243
        '
        Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_243, CType(243, Short))
        Me._ctlLine_243.Location = New System.Drawing.Point(2, 607)
        Me._ctlLine_243.Name = "_ctlLine_243"
        Me._ctlLine_243.Size = New System.Drawing.Size(178, 1)
        Me._ctlLine_243.TabIndex = 1415
        '
        '_ctlLine_244
        '
        Me._ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_244, CType(244, Short))
        Me._ctlLine_244.Location = New System.Drawing.Point(2, 607)
        Me._ctlLine_244.Name = "_ctlLine_244"
        Me._ctlLine_244.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_244.TabIndex = 1416
        '
        '_ctlLine_245
        '
        Me._ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_245, CType(245, Short))
        Me._ctlLine_245.Location = New System.Drawing.Point(180, 607)
        Me._ctlLine_245.Name = "_ctlLine_245"
        Me._ctlLine_245.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_245.TabIndex = 1417
        '
        '_ctlLine_246
        '
        Me._ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_246, CType(246, Short))
        Me._ctlLine_246.Location = New System.Drawing.Point(2, 623)
        Me._ctlLine_246.Name = "_ctlLine_246"
        Me._ctlLine_246.Size = New System.Drawing.Size(178, 1)
        Me._ctlLine_246.TabIndex = 1418
        '
        '_ctlLine_247
        '
        Me._ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_247, CType(247, Short))
        Me._ctlLine_247.Location = New System.Drawing.Point(26, 607)
        Me._ctlLine_247.Name = "_ctlLine_247"
        Me._ctlLine_247.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_247.TabIndex = 1419
        '
        '_ctlLine_248
        '
        Me._ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_248, CType(248, Short))
        Me._ctlLine_248.Location = New System.Drawing.Point(2, 623)
        Me._ctlLine_248.Name = "_ctlLine_248"
        Me._ctlLine_248.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_248.TabIndex = 1420
        '
        '_ctlLine_249
        '
        Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_249, CType(249, Short))
        Me._ctlLine_249.Location = New System.Drawing.Point(2, 623)
        Me._ctlLine_249.Name = "_ctlLine_249"
        Me._ctlLine_249.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_249.TabIndex = 1421
        '
        '_ctlLine_250
        '
        Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_250, CType(250, Short))
        Me._ctlLine_250.Location = New System.Drawing.Point(2, 671)
        Me._ctlLine_250.Name = "_ctlLine_250"
        Me._ctlLine_250.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_250.TabIndex = 1422
        '
        '_ctlLine_251
        '
        Me._ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_251, CType(251, Short))
        Me._ctlLine_251.Location = New System.Drawing.Point(2, 687)
        Me._ctlLine_251.Name = "_ctlLine_251"
        Me._ctlLine_251.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_251.TabIndex = 1423
        '
        '_ctlLine_252
        '
        Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_252, CType(252, Short))
        Me._ctlLine_252.Location = New System.Drawing.Point(2, 687)
        Me._ctlLine_252.Name = "_ctlLine_252"
        Me._ctlLine_252.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_252.TabIndex = 1424
        '
        '_ctlLine_253
        '
        Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_253, CType(253, Short))
        Me._ctlLine_253.Location = New System.Drawing.Point(2, 687)
        Me._ctlLine_253.Name = "_ctlLine_253"
        Me._ctlLine_253.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_253.TabIndex = 1425
        '
        '_ctlLine_254
        '
        Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_254, CType(254, Short))
        Me._ctlLine_254.Location = New System.Drawing.Point(2, 687)
        Me._ctlLine_254.Name = "_ctlLine_254"
        Me._ctlLine_254.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_254.TabIndex = 1426
        '
        '_ctlLine_255
        '
        Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_255, CType(255, Short))
        Me._ctlLine_255.Location = New System.Drawing.Point(2, 687)
        Me._ctlLine_255.Name = "_ctlLine_255"
        Me._ctlLine_255.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_255.TabIndex = 1427
        '
        '_ctlLine_256
        '
        Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_256, CType(256, Short))
        Me._ctlLine_256.Location = New System.Drawing.Point(2, 719)
        Me._ctlLine_256.Name = "_ctlLine_256"
        Me._ctlLine_256.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_256.TabIndex = 1428
        '
        '_ctlLine_257
        '
        Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_257, CType(257, Short))
        Me._ctlLine_257.Location = New System.Drawing.Point(2, 719)
        Me._ctlLine_257.Name = "_ctlLine_257"
        Me._ctlLine_257.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_257.TabIndex = 1429
        '
        '_ctlLine_258
        '
        Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_258, CType(258, Short))
        Me._ctlLine_258.Location = New System.Drawing.Point(2, 719)
        Me._ctlLine_258.Name = "_ctlLine_258"
        Me._ctlLine_258.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_258.TabIndex = 1430
        '
        '_ctlLine_259
        '
        Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_259, CType(259, Short))
        Me._ctlLine_259.Location = New System.Drawing.Point(2, 719)
        Me._ctlLine_259.Name = "_ctlLine_259"
        Me._ctlLine_259.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_259.TabIndex = 1431
        '
        '_ctlLine_260
        '
        Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_260, CType(260, Short))
        Me._ctlLine_260.Location = New System.Drawing.Point(2, 719)
        Me._ctlLine_260.Name = "_ctlLine_260"
        Me._ctlLine_260.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_260.TabIndex = 1432
        '
        '_ctlLine_261
        '
        Me._ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_261, CType(261, Short))
        Me._ctlLine_261.Location = New System.Drawing.Point(2, 767)
        Me._ctlLine_261.Name = "_ctlLine_261"
        Me._ctlLine_261.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_261.TabIndex = 1433
        '
        '_ctlLine_262
        '
        Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_262, CType(262, Short))
        Me._ctlLine_262.Location = New System.Drawing.Point(2, 767)
        Me._ctlLine_262.Name = "_ctlLine_262"
        Me._ctlLine_262.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_262.TabIndex = 1434
        '
        '_ctlLine_263
        '
        Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_263, CType(263, Short))
        Me._ctlLine_263.Location = New System.Drawing.Point(588, 767)
        Me._ctlLine_263.Name = "_ctlLine_263"
        Me._ctlLine_263.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_263.TabIndex = 1435
        '
        '_ctlLine_264
        '
        Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_264, CType(264, Short))
        Me._ctlLine_264.Location = New System.Drawing.Point(2, 799)
        Me._ctlLine_264.Name = "_ctlLine_264"
        Me._ctlLine_264.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_264.TabIndex = 1436
        '
        '_ctlLine_265
        '
        Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_265, CType(265, Short))
        Me._ctlLine_265.Location = New System.Drawing.Point(2, 799)
        Me._ctlLine_265.Name = "_ctlLine_265"
        Me._ctlLine_265.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_265.TabIndex = 1437
        '
        '_ctlLine_266
        '
        Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_266, CType(266, Short))
        Me._ctlLine_266.Location = New System.Drawing.Point(2, 847)
        Me._ctlLine_266.Name = "_ctlLine_266"
        Me._ctlLine_266.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_266.TabIndex = 1438
        '
        '_ctlLine_267
        '
        Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_267, CType(267, Short))
        Me._ctlLine_267.Location = New System.Drawing.Point(2, 895)
        Me._ctlLine_267.Name = "_ctlLine_267"
        Me._ctlLine_267.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_267.TabIndex = 1439
        '
        '_ctlLine_268
        '
        Me._ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_268, CType(268, Short))
        Me._ctlLine_268.Location = New System.Drawing.Point(612, 845)
        Me._ctlLine_268.Name = "_ctlLine_268"
        Me._ctlLine_268.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_268.TabIndex = 1440
        '
        '_ctlLine_269
        '
        Me._ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_269, CType(269, Short))
        Me._ctlLine_269.Location = New System.Drawing.Point(612, 861)
        Me._ctlLine_269.Name = "_ctlLine_269"
        Me._ctlLine_269.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_269.TabIndex = 1441
        '
        '_ctlLine_270
        '
        Me._ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_270, CType(270, Short))
        Me._ctlLine_270.Location = New System.Drawing.Point(612, 877)
        Me._ctlLine_270.Name = "_ctlLine_270"
        Me._ctlLine_270.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_270.TabIndex = 1442
        '
        '_ctlLine_271
        '
        Me._ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_271, CType(271, Short))
        Me._ctlLine_271.Location = New System.Drawing.Point(612, 906)
        Me._ctlLine_271.Name = "_ctlLine_271"
        Me._ctlLine_271.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_271.TabIndex = 1443
        '
        '_ctlLine_272
        '
        Me._ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_272, CType(272, Short))
        Me._ctlLine_272.Location = New System.Drawing.Point(2, 911)
        Me._ctlLine_272.Name = "_ctlLine_272"
        Me._ctlLine_272.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_272.TabIndex = 1444
        '
        '_ctlLine_273
        '
        Me._ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_273, CType(273, Short))
        Me._ctlLine_273.Location = New System.Drawing.Point(2, 911)
        Me._ctlLine_273.Name = "_ctlLine_273"
        Me._ctlLine_273.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_273.TabIndex = 1445
        '
        '_ctlLine_274
        '
        Me._ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_274, CType(274, Short))
        Me._ctlLine_274.Location = New System.Drawing.Point(2, 943)
        Me._ctlLine_274.Name = "_ctlLine_274"
        Me._ctlLine_274.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_274.TabIndex = 1446
        '
        '_ctlLine_275
        '
        Me._ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_275, CType(275, Short))
        Me._ctlLine_275.Location = New System.Drawing.Point(2, 943)
        Me._ctlLine_275.Name = "_ctlLine_275"
        Me._ctlLine_275.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_275.TabIndex = 1447
        '
        '_ctlLine_276
        '
        Me._ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_276, CType(276, Short))
        Me._ctlLine_276.Location = New System.Drawing.Point(69, 943)
        Me._ctlLine_276.Name = "_ctlLine_276"
        Me._ctlLine_276.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_276.TabIndex = 1448
        '
        '_ctlLine_277
        '
        Me._ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_277, CType(277, Short))
        Me._ctlLine_277.Location = New System.Drawing.Point(338, 943)
        Me._ctlLine_277.Name = "_ctlLine_277"
        Me._ctlLine_277.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_277.TabIndex = 1449
        '
        '_ctlLine_278
        '
        Me._ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_278, CType(278, Short))
        Me._ctlLine_278.Location = New System.Drawing.Point(434, 943)
        Me._ctlLine_278.Name = "_ctlLine_278"
        Me._ctlLine_278.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_278.TabIndex = 1450
        '
        '_ctlLine_279
        '
        Me._ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_279, CType(279, Short))
        Me._ctlLine_279.Location = New System.Drawing.Point(501, 943)
        Me._ctlLine_279.Name = "_ctlLine_279"
        Me._ctlLine_279.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_279.TabIndex = 1451
        '
        '_ctlLine_280
        '
        Me._ctlLine_280.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_280, CType(280, Short))
        Me._ctlLine_280.Location = New System.Drawing.Point(2, 975)
        Me._ctlLine_280.Name = "_ctlLine_280"
        Me._ctlLine_280.Size = New System.Drawing.Size(432, 1)
        Me._ctlLine_280.TabIndex = 1452
        '
        '_ctlLine_281
        '
        Me._ctlLine_281.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_281, CType(281, Short))
        Me._ctlLine_281.Location = New System.Drawing.Point(434, 975)
        Me._ctlLine_281.Name = "_ctlLine_281"
        Me._ctlLine_281.Size = New System.Drawing.Size(336, 1)
        Me._ctlLine_281.TabIndex = 1453
        '
        '_ctlLabel_7
        '
        Me._ctlLabel_7.AutoSize = True
        Me._ctlLabel_7.BackColor = System.Drawing.Color.White
        Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_7, CType(7, Short))
        Me._ctlLabel_7.Location = New System.Drawing.Point(7, 25)
        Me._ctlLabel_7.Name = "_ctlLabel_7"
        Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_7.Size = New System.Drawing.Size(118, 14)
        Me._ctlLabel_7.TabIndex = 6
        Me._ctlLabel_7.Text = "ADDITIONAL INTEREST"
        '
        '_ctlLabel_8
        '
        Me._ctlLabel_8.AutoSize = True
        Me._ctlLabel_8.BackColor = System.Drawing.Color.White
        Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_8, CType(8, Short))
        Me._ctlLabel_8.Location = New System.Drawing.Point(79, 25)
        Me._ctlLabel_8.Name = "_ctlLabel_8"
        Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_8.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_8.TabIndex = 7
        '
        '_ctlLabel_9
        '
        Me._ctlLabel_9.AutoSize = True
        Me._ctlLabel_9.BackColor = System.Drawing.Color.White
        Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_9, CType(9, Short))
        Me._ctlLabel_9.Location = New System.Drawing.Point(7, 16)
        Me._ctlLabel_9.Name = "_ctlLabel_9"
        Me._ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_9.Size = New System.Drawing.Size(25, 10)
        Me._ctlLabel_9.TabIndex = 8
        Me._ctlLabel_9.Text = "VEH#"
        '
        '_ctlLabel_10
        '
        Me._ctlLabel_10.AutoSize = True
        Me._ctlLabel_10.BackColor = System.Drawing.Color.White
        Me._ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_10, CType(10, Short))
        Me._ctlLabel_10.Location = New System.Drawing.Point(26, 16)
        Me._ctlLabel_10.Name = "_ctlLabel_10"
        Me._ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_10.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_10.TabIndex = 9
        '
        '_ctlLabel_11
        '
        Me._ctlLabel_11.AutoSize = True
        Me._ctlLabel_11.BackColor = System.Drawing.Color.White
        Me._ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_11, CType(11, Short))
        Me._ctlLabel_11.Location = New System.Drawing.Point(58, 19)
        Me._ctlLabel_11.Name = "_ctlLabel_11"
        Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_11.Size = New System.Drawing.Size(41, 10)
        Me._ctlLabel_11.TabIndex = 10
        Me._ctlLabel_11.Text = "ADDL INT"
        '
        '_ctlLabel_12
        '
        Me._ctlLabel_12.AutoSize = True
        Me._ctlLabel_12.BackColor = System.Drawing.Color.White
        Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_12, CType(12, Short))
        Me._ctlLabel_12.Location = New System.Drawing.Point(82, 19)
        Me._ctlLabel_12.Name = "_ctlLabel_12"
        Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_12.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_12.TabIndex = 11
        '
        '_ctlLabel_13
        '
        Me._ctlLabel_13.AutoSize = True
        Me._ctlLabel_13.BackColor = System.Drawing.Color.White
        Me._ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_13, CType(13, Short))
        Me._ctlLabel_13.Location = New System.Drawing.Point(103, 16)
        Me._ctlLabel_13.Name = "_ctlLabel_13"
        Me._ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_13.Size = New System.Drawing.Size(87, 10)
        Me._ctlLabel_13.TabIndex = 12
        Me._ctlLabel_13.Text = "NAME AND ADDRESS"
        '
        '_ctlLabel_14
        '
        Me._ctlLabel_14.AutoSize = True
        Me._ctlLabel_14.BackColor = System.Drawing.Color.White
        Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_14, CType(14, Short))
        Me._ctlLabel_14.Location = New System.Drawing.Point(128, 16)
        Me._ctlLabel_14.Name = "_ctlLabel_14"
        Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_14.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_14.TabIndex = 13
        '
        '_ctlLabel_15
        '
        Me._ctlLabel_15.AutoSize = True
        Me._ctlLabel_15.BackColor = System.Drawing.Color.White
        Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_15, CType(15, Short))
        Me._ctlLabel_15.Location = New System.Drawing.Point(148, 16)
        Me._ctlLabel_15.Name = "_ctlLabel_15"
        Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_15.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_15.TabIndex = 14
        '
        '_ctlLabel_16
        '
        Me._ctlLabel_16.AutoSize = True
        Me._ctlLabel_16.BackColor = System.Drawing.Color.White
        Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_16, CType(16, Short))
        Me._ctlLabel_16.Location = New System.Drawing.Point(636, 16)
        Me._ctlLabel_16.Name = "_ctlLabel_16"
        Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_16.Size = New System.Drawing.Size(63, 10)
        Me._ctlLabel_16.TabIndex = 15
        Me._ctlLabel_16.Text = "LOAN NUMBER"
        '
        '_ctlLabel_17
        '
        Me._ctlLabel_17.AutoSize = True
        Me._ctlLabel_17.BackColor = System.Drawing.Color.White
        Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_17, CType(17, Short))
        Me._ctlLabel_17.Location = New System.Drawing.Point(660, 16)
        Me._ctlLabel_17.Name = "_ctlLabel_17"
        Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_17.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_17.TabIndex = 16
        '
        '_ctlLabel_18
        '
        Me._ctlLabel_18.AutoSize = True
        Me._ctlLabel_18.BackColor = System.Drawing.Color.White
        Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_18, CType(18, Short))
        Me._ctlLabel_18.Location = New System.Drawing.Point(57, 35)
        Me._ctlLabel_18.Name = "_ctlLabel_18"
        Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_18.Size = New System.Drawing.Size(42, 10)
        Me._ctlLabel_18.TabIndex = 17
        Me._ctlLabel_18.Text = "LOSS PAY"
        '
        '_ctlLabel_19
        '
        Me._ctlLabel_19.AutoSize = True
        Me._ctlLabel_19.BackColor = System.Drawing.Color.White
        Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_19, CType(19, Short))
        Me._ctlLabel_19.Location = New System.Drawing.Point(80, 35)
        Me._ctlLabel_19.Name = "_ctlLabel_19"
        Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_19.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_19.TabIndex = 18
        '
        '_ctlLabel_20
        '
        Me._ctlLabel_20.AutoSize = True
        Me._ctlLabel_20.BackColor = System.Drawing.Color.White
        Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_20, CType(20, Short))
        Me._ctlLabel_20.Location = New System.Drawing.Point(7, 48)
        Me._ctlLabel_20.Name = "_ctlLabel_20"
        Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_20.Size = New System.Drawing.Size(25, 10)
        Me._ctlLabel_20.TabIndex = 19
        Me._ctlLabel_20.Text = "VEH#"
        '
        '_ctlLabel_21
        '
        Me._ctlLabel_21.AutoSize = True
        Me._ctlLabel_21.BackColor = System.Drawing.Color.White
        Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_21, CType(21, Short))
        Me._ctlLabel_21.Location = New System.Drawing.Point(26, 48)
        Me._ctlLabel_21.Name = "_ctlLabel_21"
        Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_21.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_21.TabIndex = 20
        '
        '_ctlLabel_22
        '
        Me._ctlLabel_22.AutoSize = True
        Me._ctlLabel_22.BackColor = System.Drawing.Color.White
        Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_22, CType(22, Short))
        Me._ctlLabel_22.Location = New System.Drawing.Point(58, 51)
        Me._ctlLabel_22.Name = "_ctlLabel_22"
        Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_22.Size = New System.Drawing.Size(41, 10)
        Me._ctlLabel_22.TabIndex = 21
        Me._ctlLabel_22.Text = "ADDL INT"
        '
        '_ctlLabel_23
        '
        Me._ctlLabel_23.AutoSize = True
        Me._ctlLabel_23.BackColor = System.Drawing.Color.White
        Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_23, CType(23, Short))
        Me._ctlLabel_23.Location = New System.Drawing.Point(82, 51)
        Me._ctlLabel_23.Name = "_ctlLabel_23"
        Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_23.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_23.TabIndex = 22
        '
        '_ctlLabel_24
        '
        Me._ctlLabel_24.AutoSize = True
        Me._ctlLabel_24.BackColor = System.Drawing.Color.White
        Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_24, CType(24, Short))
        Me._ctlLabel_24.Location = New System.Drawing.Point(103, 48)
        Me._ctlLabel_24.Name = "_ctlLabel_24"
        Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_24.Size = New System.Drawing.Size(87, 10)
        Me._ctlLabel_24.TabIndex = 23
        Me._ctlLabel_24.Text = "NAME AND ADDRESS"
        '
        '_ctlLabel_25
        '
        Me._ctlLabel_25.AutoSize = True
        Me._ctlLabel_25.BackColor = System.Drawing.Color.White
        Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_25, CType(25, Short))
        Me._ctlLabel_25.Location = New System.Drawing.Point(128, 48)
        Me._ctlLabel_25.Name = "_ctlLabel_25"
        Me._ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_25.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_25.TabIndex = 24
        '
        '_ctlLabel_26
        '
        Me._ctlLabel_26.AutoSize = True
        Me._ctlLabel_26.BackColor = System.Drawing.Color.White
        Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_26, CType(26, Short))
        Me._ctlLabel_26.Location = New System.Drawing.Point(148, 48)
        Me._ctlLabel_26.Name = "_ctlLabel_26"
        Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_26.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_26.TabIndex = 25
        '
        '_ctlLabel_27
        '
        Me._ctlLabel_27.AutoSize = True
        Me._ctlLabel_27.BackColor = System.Drawing.Color.White
        Me._ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_27, CType(27, Short))
        Me._ctlLabel_27.Location = New System.Drawing.Point(636, 48)
        Me._ctlLabel_27.Name = "_ctlLabel_27"
        Me._ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_27.Size = New System.Drawing.Size(63, 10)
        Me._ctlLabel_27.TabIndex = 26
        Me._ctlLabel_27.Text = "LOAN NUMBER"
        '
        '_ctlLabel_28
        '
        Me._ctlLabel_28.AutoSize = True
        Me._ctlLabel_28.BackColor = System.Drawing.Color.White
        Me._ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_28, CType(28, Short))
        Me._ctlLabel_28.Location = New System.Drawing.Point(660, 48)
        Me._ctlLabel_28.Name = "_ctlLabel_28"
        Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_28.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_28.TabIndex = 27
        '
        '_ctlLabel_29
        '
        Me._ctlLabel_29.AutoSize = True
        Me._ctlLabel_29.BackColor = System.Drawing.Color.White
        Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_29, CType(29, Short))
        Me._ctlLabel_29.Location = New System.Drawing.Point(57, 67)
        Me._ctlLabel_29.Name = "_ctlLabel_29"
        Me._ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_29.Size = New System.Drawing.Size(42, 10)
        Me._ctlLabel_29.TabIndex = 28
        Me._ctlLabel_29.Text = "LOSS PAY"
        '
        '_ctlLabel_30
        '
        Me._ctlLabel_30.AutoSize = True
        Me._ctlLabel_30.BackColor = System.Drawing.Color.White
        Me._ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
