Partial Friend Class frmAutoP1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Me._ctlLine_368.Name = "_ctlLine_368"
        Me._ctlLine_368.Size = New System.Drawing.Size(1,32)
        Me._ctlLine_368.TabIndex = 1348
        Me._ctlLine_369.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_369, CType(369,Short))
        Me._ctlLine_369.Location = New System.Drawing.Point(0,552)
        Me._ctlLine_369.Name = "_ctlLine_369"
        Me._ctlLine_369.Size = New System.Drawing.Size(154,1)
        Me._ctlLine_369.TabIndex = 1349
        Me._ctlLine_370.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_370, CType(370,Short))
        Me._ctlLine_370.Location = New System.Drawing.Point(154,552)
        Me._ctlLine_370.Name = "_ctlLine_370"
        Me._ctlLine_370.Size = New System.Drawing.Size(1,32)
        Me._ctlLine_370.TabIndex = 1350
        Me._ctlLine_371.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_371, CType(371,Short))
        Me._ctlLine_371.Location = New System.Drawing.Point(154,552)
        Me._ctlLine_371.Name = "_ctlLine_371"
        Me._ctlLine_371.Size = New System.Drawing.Size(346,1)
        Me._ctlLine_371.TabIndex = 1351
        Me._ctlLine_372.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_372, CType(372,Short))
        Me._ctlLine_372.Location = New System.Drawing.Point(499,552)
        Me._ctlLine_372.Name = "_ctlLine_372"
        Me._ctlLine_372.Size = New System.Drawing.Size(1,32)
        Me._ctlLine_372.TabIndex = 1352
        Me._ctlLine_373.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_373, CType(373,Short))
        Me._ctlLine_373.Location = New System.Drawing.Point(499,552)
        Me._ctlLine_373.Name = "_ctlLine_373"
        Me._ctlLine_373.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_373.TabIndex = 1353
        Me._ctlLine_374.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_374, CType(374,Short))
        Me._ctlLine_374.Location = New System.Drawing.Point(566,552)
        Me._ctlLine_374.Name = "_ctlLine_374"
        Me._ctlLine_374.Size = New System.Drawing.Size(1,32)
        Me._ctlLine_374.TabIndex = 1354
        Me._ctlLine_375.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_375, CType(375,Short))
        Me._ctlLine_375.Location = New System.Drawing.Point(566,552)
        Me._ctlLine_375.Name = "_ctlLine_375"
        Me._ctlLine_375.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_375.TabIndex = 1355
        Me._ctlLine_376.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_376, CType(376,Short))
        Me._ctlLine_376.Location = New System.Drawing.Point(634,552)
        Me._ctlLine_376.Name = "_ctlLine_376"
        Me._ctlLine_376.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_376.TabIndex = 1356
        Me._ctlLine_377.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_377, CType(377,Short))
        Me._ctlLine_377.Location = New System.Drawing.Point(634,552)
        Me._ctlLine_377.Name = "_ctlLine_377"
        Me._ctlLine_377.Size = New System.Drawing.Size(1,32)
        Me._ctlLine_377.TabIndex = 1357
        Me._ctlLine_378.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_378, CType(378,Short))
        Me._ctlLine_378.Location = New System.Drawing.Point(701,552)
        Me._ctlLine_378.Name = "_ctlLine_378"
        Me._ctlLine_378.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_378.TabIndex = 1358
        Me._ctlLine_379.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_379, CType(379,Short))
        Me._ctlLine_379.Location = New System.Drawing.Point(701,552)
        Me._ctlLine_379.Name = "_ctlLine_379"
        Me._ctlLine_379.Size = New System.Drawing.Size(1,32)
        Me._ctlLine_379.TabIndex = 1359
        Me._ctlLine_380.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_380, CType(380,Short))
        Me._ctlLine_380.Location = New System.Drawing.Point(154,568)
        Me._ctlLine_380.Name = "_ctlLine_380"
        Me._ctlLine_380.Size = New System.Drawing.Size(346,1)
        Me._ctlLine_380.TabIndex = 1360
        Me._ctlLine_381.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_381, CType(381,Short))
        Me._ctlLine_381.Location = New System.Drawing.Point(0,584)
        Me._ctlLine_381.Name = "_ctlLine_381"
        Me._ctlLine_381.Size = New System.Drawing.Size(500,1)
        Me._ctlLine_381.TabIndex = 1361
        Me._ctlLine_382.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_382, CType(382,Short))
        Me._ctlLine_382.Location = New System.Drawing.Point(0,584)
        Me._ctlLine_382.Name = "_ctlLine_382"
        Me._ctlLine_382.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_382.TabIndex = 1362
        Me._ctlLine_383.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_383, CType(383,Short))
        Me._ctlLine_383.Location = New System.Drawing.Point(154,584)
        Me._ctlLine_383.Name = "_ctlLine_383"
        Me._ctlLine_383.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_383.TabIndex = 1363
        Me._ctlLine_384.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_384, CType(384,Short))
        Me._ctlLine_384.Location = New System.Drawing.Point(499,584)
        Me._ctlLine_384.Name = "_ctlLine_384"
        Me._ctlLine_384.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_384.TabIndex = 1364
        Me._ctlLine_385.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_385, CType(385,Short))
        Me._ctlLine_385.Location = New System.Drawing.Point(499,584)
        Me._ctlLine_385.Name = "_ctlLine_385"
        Me._ctlLine_385.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_385.TabIndex = 1365
        Me._ctlLine_386.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_386, CType(386,Short))
        Me._ctlLine_386.Location = New System.Drawing.Point(566,584)
        Me._ctlLine_386.Name = "_ctlLine_386"
        Me._ctlLine_386.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_386.TabIndex = 1366
        Me._ctlLine_387.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_387, CType(387,Short))
        Me._ctlLine_387.Location = New System.Drawing.Point(566,584)
        Me._ctlLine_387.Name = "_ctlLine_387"
        Me._ctlLine_387.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_387.TabIndex = 1367
        Me._ctlLine_388.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_388, CType(388,Short))
        Me._ctlLine_388.Location = New System.Drawing.Point(634,584)
        Me._ctlLine_388.Name = "_ctlLine_388"
        Me._ctlLine_388.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_388.TabIndex = 1368
        Me._ctlLine_389.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_389, CType(389,Short))
        Me._ctlLine_389.Location = New System.Drawing.Point(634,584)
        Me._ctlLine_389.Name = "_ctlLine_389"
        Me._ctlLine_389.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_389.TabIndex = 1369
        Me._ctlLine_390.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_390, CType(390,Short))
        Me._ctlLine_390.Location = New System.Drawing.Point(701,584)
        Me._ctlLine_390.Name = "_ctlLine_390"
        Me._ctlLine_390.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_390.TabIndex = 1370
        Me._ctlLine_391.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_391, CType(391,Short))
        Me._ctlLine_391.Location = New System.Drawing.Point(701,584)
        Me._ctlLine_391.Name = "_ctlLine_391"
        Me._ctlLine_391.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_391.TabIndex = 1371
        Me._ctlLine_392.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_392, CType(392,Short))
        Me._ctlLine_392.Location = New System.Drawing.Point(0,600)
        Me._ctlLine_392.Name = "_ctlLine_392"
        Me._ctlLine_392.Size = New System.Drawing.Size(1,48)
        Me._ctlLine_392.TabIndex = 1372
        Me._ctlLine_393.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_393, CType(393,Short))
        Me._ctlLine_393.Location = New System.Drawing.Point(0,600)
        Me._ctlLine_393.Name = "_ctlLine_393"
        Me._ctlLine_393.Size = New System.Drawing.Size(154,1)
        Me._ctlLine_393.TabIndex = 1373
        Me._ctlLine_394.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_394, CType(394,Short))
        Me._ctlLine_394.Location = New System.Drawing.Point(154,600)
        Me._ctlLine_394.Name = "_ctlLine_394"
        Me._ctlLine_394.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_394.TabIndex = 1374
        Me._ctlLine_395.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_395, CType(395,Short))
        Me._ctlLine_395.Location = New System.Drawing.Point(154,600)
        Me._ctlLine_395.Name = "_ctlLine_395"
        Me._ctlLine_395.Size = New System.Drawing.Size(346,1)
        Me._ctlLine_395.TabIndex = 1375
        Me._ctlLine_396.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_396, CType(396,Short))
        Me._ctlLine_396.Location = New System.Drawing.Point(499,600)
        Me._ctlLine_396.Name = "_ctlLine_396"
        Me._ctlLine_396.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_396.TabIndex = 1376
        Me._ctlLine_397.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_397, CType(397,Short))
        Me._ctlLine_397.Location = New System.Drawing.Point(499,600)
        Me._ctlLine_397.Name = "_ctlLine_397"
        Me._ctlLine_397.Size = New System.Drawing.Size(1,32)
        Me._ctlLine_397.TabIndex = 1377
        Me._ctlLine_398.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_398, CType(398,Short))
        Me._ctlLine_398.Location = New System.Drawing.Point(566,600)
        Me._ctlLine_398.Name = "_ctlLine_398"
        Me._ctlLine_398.Size = New System.Drawing.Size(1,32)
        Me._ctlLine_398.TabIndex = 1378
        Me._ctlLine_399.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_399, CType(399,Short))
        Me._ctlLine_399.Location = New System.Drawing.Point(566,600)
        Me._ctlLine_399.Name = "_ctlLine_399"
        Me._ctlLine_399.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_399.TabIndex = 1379
        Me._ctlLine_400.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_400, CType(400,Short))
        Me._ctlLine_400.Location = New System.Drawing.Point(634,600)
        Me._ctlLine_400.Name = "_ctlLine_400"
        Me._ctlLine_400.Size = New System.Drawing.Size(1,32)
        Me._ctlLine_400.TabIndex = 1380
        Me._ctlLine_401.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_401, CType(401,Short))
        Me._ctlLine_401.Location = New System.Drawing.Point(634,600)
        Me._ctlLine_401.Name = "_ctlLine_401"
        Me._ctlLine_401.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_401.TabIndex = 1381
        Me._ctlLine_402.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_402, CType(402,Short))
        Me._ctlLine_402.Location = New System.Drawing.Point(701,600)
        Me._ctlLine_402.Name = "_ctlLine_402"
        Me._ctlLine_402.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_402.TabIndex = 1382
        Me._ctlLine_403.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_403, CType(403,Short))
        Me._ctlLine_403.Location = New System.Drawing.Point(701,600)
        Me._ctlLine_403.Name = "_ctlLine_403"
        Me._ctlLine_403.Size = New System.Drawing.Size(1,32)
        Me._ctlLine_403.TabIndex = 1383
        Me._ctlLine_404.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_404, CType(404,Short))
        Me._ctlLine_404.Location = New System.Drawing.Point(154,616)
        Me._ctlLine_404.Name = "_ctlLine_404"
        Me._ctlLine_404.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_404.TabIndex = 1384
        Me._ctlLine_405.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_405, CType(405,Short))
        Me._ctlLine_405.Location = New System.Drawing.Point(154,616)
        Me._ctlLine_405.Name = "_ctlLine_405"
        Me._ctlLine_405.Size = New System.Drawing.Size(346,1)
        Me._ctlLine_405.TabIndex = 1385
        Me._ctlLine_406.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_406, CType(406,Short))
        Me._ctlLine_406.Location = New System.Drawing.Point(154,632)
        Me._ctlLine_406.Name = "_ctlLine_406"
        Me._ctlLine_406.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_406.TabIndex = 1386
        Me._ctlLine_407.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_407, CType(407,Short))
        Me._ctlLine_407.Location = New System.Drawing.Point(154,632)
        Me._ctlLine_407.Name = "_ctlLine_407"
        Me._ctlLine_407.Size = New System.Drawing.Size(346,1)
        Me._ctlLine_407.TabIndex = 1387
        Me._ctlLine_408.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_408, CType(408,Short))
        Me._ctlLine_408.Location = New System.Drawing.Point(499,632)
        Me._ctlLine_408.Name = "_ctlLine_408"
        Me._ctlLine_408.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_408.TabIndex = 1388
        Me._ctlLine_409.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_409, CType(409,Short))
        Me._ctlLine_409.Location = New System.Drawing.Point(499,632)
        Me._ctlLine_409.Name = "_ctlLine_409"
        Me._ctlLine_409.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_409.TabIndex = 1389
        Me._ctlLine_410.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_410, CType(410,Short))
        Me._ctlLine_410.Location = New System.Drawing.Point(566,632)
        Me._ctlLine_410.Name = "_ctlLine_410"
        Me._ctlLine_410.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_410.TabIndex = 1390
        Me._ctlLine_411.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_411, CType(411,Short))
        Me._ctlLine_411.Location = New System.Drawing.Point(566,632)
        Me._ctlLine_411.Name = "_ctlLine_411"
        Me._ctlLine_411.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_411.TabIndex = 1391
        Me._ctlLine_412.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_412, CType(412,Short))
        Me._ctlLine_412.Location = New System.Drawing.Point(634,632)
        Me._ctlLine_412.Name = "_ctlLine_412"
        Me._ctlLine_412.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_412.TabIndex = 1392
        Me._ctlLine_413.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_413, CType(413,Short))
        Me._ctlLine_413.Location = New System.Drawing.Point(634,632)
        Me._ctlLine_413.Name = "_ctlLine_413"
        Me._ctlLine_413.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_413.TabIndex = 1393
        Me._ctlLine_414.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_414, CType(414,Short))
        Me._ctlLine_414.Location = New System.Drawing.Point(701,632)
        Me._ctlLine_414.Name = "_ctlLine_414"
        Me._ctlLine_414.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_414.TabIndex = 1394
        Me._ctlLine_415.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_415, CType(415,Short))
        Me._ctlLine_415.Location = New System.Drawing.Point(701,632)
        Me._ctlLine_415.Name = "_ctlLine_415"
        Me._ctlLine_415.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_415.TabIndex = 1395
        Me._ctlLine_416.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_416, CType(416,Short))
        Me._ctlLine_416.Location = New System.Drawing.Point(0,648)
        Me._ctlLine_416.Name = "_ctlLine_416"
        Me._ctlLine_416.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_416.TabIndex = 1396
        Me._ctlLine_417.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_417, CType(417,Short))
        Me._ctlLine_417.Location = New System.Drawing.Point(0,648)
        Me._ctlLine_417.Name = "_ctlLine_417"
        Me._ctlLine_417.Size = New System.Drawing.Size(154,1)
        Me._ctlLine_417.TabIndex = 1397
        Me._ctlLine_418.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_418, CType(418,Short))
        Me._ctlLine_418.Location = New System.Drawing.Point(154,648)
        Me._ctlLine_418.Name = "_ctlLine_418"
        Me._ctlLine_418.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_418.TabIndex = 1398
        Me._ctlLine_419.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_419, CType(419,Short))
        Me._ctlLine_419.Location = New System.Drawing.Point(154,648)
        Me._ctlLine_419.Name = "_ctlLine_419"
        Me._ctlLine_419.Size = New System.Drawing.Size(346,1)
        Me._ctlLine_419.TabIndex = 1399
        Me._ctlLine_420.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_420, CType(420,Short))
        Me._ctlLine_420.Location = New System.Drawing.Point(168,648)
        Me._ctlLine_420.Name = "_ctlLine_420"
        Me._ctlLine_420.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_420.TabIndex = 1400
        Me._ctlLine_421.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_421, CType(421,Short))
        Me._ctlLine_421.Location = New System.Drawing.Point(237,648)
        Me._ctlLine_421.Name = "_ctlLine_421"
        Me._ctlLine_421.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_421.TabIndex = 1401
        Me._ctlLine_422.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_422, CType(422,Short))
        Me._ctlLine_422.Location = New System.Drawing.Point(250,648)
        Me._ctlLine_422.Name = "_ctlLine_422"
        Me._ctlLine_422.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_422.TabIndex = 1402
        Me._ctlLine_423.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_423, CType(423,Short))
        Me._ctlLine_423.Location = New System.Drawing.Point(326,648)
        Me._ctlLine_423.Name = "_ctlLine_423"
        Me._ctlLine_423.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_423.TabIndex = 1403
        Me._ctlLine_424.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_424, CType(424,Short))
        Me._ctlLine_424.Location = New System.Drawing.Point(338,648)
        Me._ctlLine_424.Name = "_ctlLine_424"
        Me._ctlLine_424.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_424.TabIndex = 1404
        Me._ctlLine_425.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_425, CType(425,Short))
        Me._ctlLine_425.Location = New System.Drawing.Point(413,648)
        Me._ctlLine_425.Name = "_ctlLine_425"
        Me._ctlLine_425.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_425.TabIndex = 1405
        Me._ctlLine_426.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_426, CType(426,Short))
        Me._ctlLine_426.Location = New System.Drawing.Point(426,648)
        Me._ctlLine_426.Name = "_ctlLine_426"
        Me._ctlLine_426.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_426.TabIndex = 1406
        Me._ctlLine_427.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_427, CType(427,Short))
        Me._ctlLine_427.Location = New System.Drawing.Point(499,648)
        Me._ctlLine_427.Name = "_ctlLine_427"
        Me._ctlLine_427.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_427.TabIndex = 1407
        Me._ctlLine_428.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_428, CType(428,Short))
        Me._ctlLine_428.Location = New System.Drawing.Point(499,648)
        Me._ctlLine_428.Name = "_ctlLine_428"
        Me._ctlLine_428.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_428.TabIndex = 1408
        Me._ctlLine_429.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_429, CType(429,Short))
        Me._ctlLine_429.Location = New System.Drawing.Point(566,648)
        Me._ctlLine_429.Name = "_ctlLine_429"
        Me._ctlLine_429.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_429.TabIndex = 1409
        Me._ctlLine_430.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_430, CType(430,Short))
        Me._ctlLine_430.Location = New System.Drawing.Point(566,648)
        Me._ctlLine_430.Name = "_ctlLine_430"
        Me._ctlLine_430.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_430.TabIndex = 1410
        Me._ctlLine_431.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_431, CType(431,Short))
        Me._ctlLine_431.Location = New System.Drawing.Point(634,648)
        Me._ctlLine_431.Name = "_ctlLine_431"
        Me._ctlLine_431.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_431.TabIndex = 1411
        Me._ctlLine_432.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_432, CType(432,Short))
        Me._ctlLine_432.Location = New System.Drawing.Point(634,648)
        Me._ctlLine_432.Name = "_ctlLine_432"
        Me._ctlLine_432.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_432.TabIndex = 1412
        Me._ctlLine_433.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_433, CType(433,Short))
        Me._ctlLine_433.Location = New System.Drawing.Point(701,648)
        Me._ctlLine_433.Name = "_ctlLine_433"
        Me._ctlLine_433.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_433.TabIndex = 1413
        Me._ctlLine_434.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_434, CType(434,Short))
        Me._ctlLine_434.Location = New System.Drawing.Point(701,648)
        Me._ctlLine_434.Name = "_ctlLine_434"
        Me._ctlLine_434.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_434.TabIndex = 1414
        Me._ctlLine_435.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_435, CType(435,Short))
        Me._ctlLine_435.Location = New System.Drawing.Point(0,664)
        Me._ctlLine_435.Name = "_ctlLine_435"
        Me._ctlLine_435.Size = New System.Drawing.Size(154,1)
        Me._ctlLine_435.TabIndex = 1415
        Me._ctlLine_436.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_436, CType(436,Short))
        Me._ctlLine_436.Location = New System.Drawing.Point(0,664)
        Me._ctlLine_436.Name = "_ctlLine_436"
        Me._ctlLine_436.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_436.TabIndex = 1416
        Me._ctlLine_437.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_437, CType(437,Short))
        Me._ctlLine_437.Location = New System.Drawing.Point(154,664)
        Me._ctlLine_437.Name = "_ctlLine_437"
        Me._ctlLine_437.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_437.TabIndex = 1417
        Me._ctlLine_438.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_438, CType(438,Short))
        Me._ctlLine_438.Location = New System.Drawing.Point(154,664)
        Me._ctlLine_438.Name = "_ctlLine_438"
        Me._ctlLine_438.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_438.TabIndex = 1418
        Me._ctlLine_439.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_439, CType(439,Short))
        Me._ctlLine_439.Location = New System.Drawing.Point(168,664)
        Me._ctlLine_439.Name = "_ctlLine_439"
        Me._ctlLine_439.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_439.TabIndex = 1419
        Me._ctlLine_440.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_440, CType(440,Short))
        Me._ctlLine_440.Location = New System.Drawing.Point(237,664)
        Me._ctlLine_440.Name = "_ctlLine_440"
        Me._ctlLine_440.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_440.TabIndex = 1420
        Me._ctlLine_441.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_441, CType(441,Short))
        Me._ctlLine_441.Location = New System.Drawing.Point(240,664)
        Me._ctlLine_441.Name = "_ctlLine_441"
        Me._ctlLine_441.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_441.TabIndex = 1421
        Me._ctlLine_442.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_442, CType(442,Short))
        Me._ctlLine_442.Location = New System.Drawing.Point(250,664)
        Me._ctlLine_442.Name = "_ctlLine_442"
        Me._ctlLine_442.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_442.TabIndex = 1422
        Me._ctlLine_443.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_443, CType(443,Short))
        Me._ctlLine_443.Location = New System.Drawing.Point(326,664)
        Me._ctlLine_443.Name = "_ctlLine_443"
        Me._ctlLine_443.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_443.TabIndex = 1423
        Me._ctlLine_444.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_444, CType(444,Short))
        Me._ctlLine_444.Location = New System.Drawing.Point(326,664)
        Me._ctlLine_444.Name = "_ctlLine_444"
        Me._ctlLine_444.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_444.TabIndex = 1424
        Me._ctlLine_445.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_445, CType(445,Short))
        Me._ctlLine_445.Location = New System.Drawing.Point(338,664)
        Me._ctlLine_445.Name = "_ctlLine_445"
        Me._ctlLine_445.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_445.TabIndex = 1425
        Me._ctlLine_446.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_446, CType(446,Short))
        Me._ctlLine_446.Location = New System.Drawing.Point(413,664)
        Me._ctlLine_446.Name = "_ctlLine_446"
        Me._ctlLine_446.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_446.TabIndex = 1426
        Me._ctlLine_447.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_447, CType(447,Short))
        Me._ctlLine_447.Location = New System.Drawing.Point(413,664)
        Me._ctlLine_447.Name = "_ctlLine_447"
        Me._ctlLine_447.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_447.TabIndex = 1427
        Me._ctlLine_448.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_448, CType(448,Short))
        Me._ctlLine_448.Location = New System.Drawing.Point(426,664)
        Me._ctlLine_448.Name = "_ctlLine_448"
        Me._ctlLine_448.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_448.TabIndex = 1428
        Me._ctlLine_449.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_449, CType(449,Short))
        Me._ctlLine_449.Location = New System.Drawing.Point(499,664)
        Me._ctlLine_449.Name = "_ctlLine_449"
        Me._ctlLine_449.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_449.TabIndex = 1429
        Me._ctlLine_450.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_450, CType(450,Short))
        Me._ctlLine_450.Location = New System.Drawing.Point(499,664)
        Me._ctlLine_450.Name = "_ctlLine_450"
        Me._ctlLine_450.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_450.TabIndex = 1430
        Me._ctlLine_451.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_451, CType(451,Short))
        Me._ctlLine_451.Location = New System.Drawing.Point(566,664)
        Me._ctlLine_451.Name = "_ctlLine_451"
        Me._ctlLine_451.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_451.TabIndex = 1431
        Me._ctlLine_452.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_452, CType(452,Short))
        Me._ctlLine_452.Location = New System.Drawing.Point(566,664)
        Me._ctlLine_452.Name = "_ctlLine_452"
        Me._ctlLine_452.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_452.TabIndex = 1432
        Me._ctlLine_453.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_453, CType(453,Short))
        Me._ctlLine_453.Location = New System.Drawing.Point(634,664)
        Me._ctlLine_453.Name = "_ctlLine_453"
        Me._ctlLine_453.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_453.TabIndex = 1433
        Me._ctlLine_454.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_454, CType(454,Short))
        Me._ctlLine_454.Location = New System.Drawing.Point(634,664)
        Me._ctlLine_454.Name = "_ctlLine_454"
        Me._ctlLine_454.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_454.TabIndex = 1434
        Me._ctlLine_455.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_455, CType(455,Short))
        Me._ctlLine_455.Location = New System.Drawing.Point(701,664)
        Me._ctlLine_455.Name = "_ctlLine_455"
        Me._ctlLine_455.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_455.TabIndex = 1435
        Me._ctlLine_456.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_456, CType(456,Short))
        Me._ctlLine_456.Location = New System.Drawing.Point(701,664)
        Me._ctlLine_456.Name = "_ctlLine_456"
        Me._ctlLine_456.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_456.TabIndex = 1436
        Me._ctlLine_457.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_457, CType(457,Short))
        Me._ctlLine_457.Location = New System.Drawing.Point(0,680)
        Me._ctlLine_457.Name = "_ctlLine_457"
        Me._ctlLine_457.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_457.TabIndex = 1437
        Me._ctlLine_458.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_458, CType(458,Short))
        Me._ctlLine_458.Location = New System.Drawing.Point(0,680)
        Me._ctlLine_458.Name = "_ctlLine_458"
        Me._ctlLine_458.Size = New System.Drawing.Size(154,1)
        Me._ctlLine_458.TabIndex = 1438
        Me._ctlLine_459.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_459, CType(459,Short))
        Me._ctlLine_459.Location = New System.Drawing.Point(154,680)
        Me._ctlLine_459.Name = "_ctlLine_459"
        Me._ctlLine_459.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_459.TabIndex = 1439
        Me._ctlLine_460.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_460, CType(460,Short))
        Me._ctlLine_460.Location = New System.Drawing.Point(154,680)
        Me._ctlLine_460.Name = "_ctlLine_460"
        Me._ctlLine_460.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_460.TabIndex = 1440
        Me._ctlLine_461.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_461, CType(461,Short))
        Me._ctlLine_461.Location = New System.Drawing.Point(168,680)
        Me._ctlLine_461.Name = "_ctlLine_461"
        Me._ctlLine_461.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_461.TabIndex = 1441
        Me._ctlLine_462.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_462, CType(462,Short))
        Me._ctlLine_462.Location = New System.Drawing.Point(237,680)
        Me._ctlLine_462.Name = "_ctlLine_462"
        Me._ctlLine_462.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_462.TabIndex = 1442
        Me._ctlLine_463.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_463, CType(463,Short))
        Me._ctlLine_463.Location = New System.Drawing.Point(240,680)
        Me._ctlLine_463.Name = "_ctlLine_463"
        Me._ctlLine_463.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_463.TabIndex = 1443
        Me._ctlLine_464.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_464, CType(464,Short))
        Me._ctlLine_464.Location = New System.Drawing.Point(250,680)
        Me._ctlLine_464.Name = "_ctlLine_464"
        Me._ctlLine_464.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_464.TabIndex = 1444
        Me._ctlLine_465.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_465, CType(465,Short))
        Me._ctlLine_465.Location = New System.Drawing.Point(326,680)
        Me._ctlLine_465.Name = "_ctlLine_465"
        Me._ctlLine_465.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_465.TabIndex = 1445
        Me._ctlLine_466.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_466, CType(466,Short))
        Me._ctlLine_466.Location = New System.Drawing.Point(326,680)
        Me._ctlLine_466.Name = "_ctlLine_466"
        Me._ctlLine_466.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_466.TabIndex = 1446
        Me._ctlLine_467.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_467, CType(467,Short))
        Me._ctlLine_467.Location = New System.Drawing.Point(338,680)
        Me._ctlLine_467.Name = "_ctlLine_467"
        Me._ctlLine_467.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_467.TabIndex = 1447
        Me._ctlLine_468.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_468, CType(468,Short))
        Me._ctlLine_468.Location = New System.Drawing.Point(413,680)
        Me._ctlLine_468.Name = "_ctlLine_468"
        Me._ctlLine_468.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_468.TabIndex = 1448
        Me._ctlLine_469.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_469, CType(469,Short))
        Me._ctlLine_469.Location = New System.Drawing.Point(413,680)
        Me._ctlLine_469.Name = "_ctlLine_469"
        Me._ctlLine_469.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_469.TabIndex = 1449
        Me._ctlLine_470.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_470, CType(470,Short))
        Me._ctlLine_470.Location = New System.Drawing.Point(426,680)
        Me._ctlLine_470.Name = "_ctlLine_470"
        Me._ctlLine_470.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_470.TabIndex = 1450
        Me._ctlLine_471.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_471, CType(471,Short))
        Me._ctlLine_471.Location = New System.Drawing.Point(499,680)
        Me._ctlLine_471.Name = "_ctlLine_471"
        Me._ctlLine_471.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_471.TabIndex = 1451
        Me._ctlLine_472.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_472, CType(472,Short))
        Me._ctlLine_472.Location = New System.Drawing.Point(499,680)
        Me._ctlLine_472.Name = "_ctlLine_472"
        Me._ctlLine_472.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_472.TabIndex = 1452
        Me._ctlLine_473.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_473, CType(473,Short))
        Me._ctlLine_473.Location = New System.Drawing.Point(566,680)
        Me._ctlLine_473.Name = "_ctlLine_473"
        Me._ctlLine_473.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_473.TabIndex = 1453
        Me._ctlLine_474.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_474, CType(474,Short))
        Me._ctlLine_474.Location = New System.Drawing.Point(566,680)
        Me._ctlLine_474.Name = "_ctlLine_474"
        Me._ctlLine_474.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_474.TabIndex = 1454
        Me._ctlLine_475.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_475, CType(475,Short))
        Me._ctlLine_475.Location = New System.Drawing.Point(634,680)
        Me._ctlLine_475.Name = "_ctlLine_475"
        Me._ctlLine_475.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_475.TabIndex = 1455
        Me._ctlLine_476.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_476, CType(476,Short))
        Me._ctlLine_476.Location = New System.Drawing.Point(634,680)
        Me._ctlLine_476.Name = "_ctlLine_476"
        Me._ctlLine_476.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_476.TabIndex = 1456
        Me._ctlLine_477.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_477, CType(477,Short))
        Me._ctlLine_477.Location = New System.Drawing.Point(701,680)
        Me._ctlLine_477.Name = "_ctlLine_477"
        Me._ctlLine_477.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_477.TabIndex = 1457
        Me._ctlLine_478.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_478, CType(478,Short))
        Me._ctlLine_478.Location = New System.Drawing.Point(701,680)
        Me._ctlLine_478.Name = "_ctlLine_478"
        Me._ctlLine_478.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_478.TabIndex = 1458
        Me._ctlLine_479.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_479, CType(479,Short))
        Me._ctlLine_479.Location = New System.Drawing.Point(0,696)
        Me._ctlLine_479.Name = "_ctlLine_479"
        Me._ctlLine_479.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_479.TabIndex = 1459
        Me._ctlLine_480.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_480, CType(480,Short))
        Me._ctlLine_480.Location = New System.Drawing.Point(0,696)
        Me._ctlLine_480.Name = "_ctlLine_480"
        Me._ctlLine_480.Size = New System.Drawing.Size(154,1)
        Me._ctlLine_480.TabIndex = 1460
        Me._ctlLine_481.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_481, CType(481,Short))
        Me._ctlLine_481.Location = New System.Drawing.Point(154,696)
        Me._ctlLine_481.Name = "_ctlLine_481"
        Me._ctlLine_481.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_481.TabIndex = 1461
        Me._ctlLine_482.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_482, CType(482,Short))
        Me._ctlLine_482.Location = New System.Drawing.Point(154,696)
        Me._ctlLine_482.Name = "_ctlLine_482"
        Me._ctlLine_482.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_482.TabIndex = 1462
        Me._ctlLine_483.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_483, CType(483,Short))
        Me._ctlLine_483.Location = New System.Drawing.Point(168,696)
        Me._ctlLine_483.Name = "_ctlLine_483"
        Me._ctlLine_483.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_483.TabIndex = 1463
        Me._ctlLine_484.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_484, CType(484,Short))
        Me._ctlLine_484.Location = New System.Drawing.Point(240,696)
        Me._ctlLine_484.Name = "_ctlLine_484"
        Me._ctlLine_484.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_484.TabIndex = 1464
        Me._ctlLine_485.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_485, CType(485,Short))
        Me._ctlLine_485.Location = New System.Drawing.Point(237,696)
        Me._ctlLine_485.Name = "_ctlLine_485"
        Me._ctlLine_485.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_485.TabIndex = 1465
        Me._ctlLine_486.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_486, CType(486,Short))
        Me._ctlLine_486.Location = New System.Drawing.Point(250,696)
        Me._ctlLine_486.Name = "_ctlLine_486"
        Me._ctlLine_486.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_486.TabIndex = 1466
        Me._ctlLine_487.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_487, CType(487,Short))
        Me._ctlLine_487.Location = New System.Drawing.Point(326,696)
        Me._ctlLine_487.Name = "_ctlLine_487"
        Me._ctlLine_487.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_487.TabIndex = 1467
        Me._ctlLine_488.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_488, CType(488,Short))
        Me._ctlLine_488.Location = New System.Drawing.Point(326,696)
        Me._ctlLine_488.Name = "_ctlLine_488"
        Me._ctlLine_488.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_488.TabIndex = 1468
        Me._ctlLine_489.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_489, CType(489,Short))
        Me._ctlLine_489.Location = New System.Drawing.Point(338,696)
        Me._ctlLine_489.Name = "_ctlLine_489"
        Me._ctlLine_489.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_489.TabIndex = 1469
        Me._ctlLine_490.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_490, CType(490,Short))
        Me._ctlLine_490.Location = New System.Drawing.Point(413,696)
        Me._ctlLine_490.Name = "_ctlLine_490"
        Me._ctlLine_490.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_490.TabIndex = 1470
        Me._ctlLine_491.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_491, CType(491,Short))
        Me._ctlLine_491.Location = New System.Drawing.Point(413,696)
        Me._ctlLine_491.Name = "_ctlLine_491"
        Me._ctlLine_491.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_491.TabIndex = 1471
        Me._ctlLine_492.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_492, CType(492,Short))
        Me._ctlLine_492.Location = New System.Drawing.Point(426,696)
        Me._ctlLine_492.Name = "_ctlLine_492"
        Me._ctlLine_492.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_492.TabIndex = 1472
        Me._ctlLine_493.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_493, CType(493,Short))
        Me._ctlLine_493.Location = New System.Drawing.Point(499,696)
        Me._ctlLine_493.Name = "_ctlLine_493"
        Me._ctlLine_493.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_493.TabIndex = 1473
        Me._ctlLine_494.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_494, CType(494,Short))
        Me._ctlLine_494.Location = New System.Drawing.Point(499,696)
        Me._ctlLine_494.Name = "_ctlLine_494"
        Me._ctlLine_494.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_494.TabIndex = 1474
        Me._ctlLine_495.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_495, CType(495,Short))
        Me._ctlLine_495.Location = New System.Drawing.Point(566,696)
        Me._ctlLine_495.Name = "_ctlLine_495"
        Me._ctlLine_495.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_495.TabIndex = 1475
        Me._ctlLine_496.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_496, CType(496,Short))
        Me._ctlLine_496.Location = New System.Drawing.Point(566,696)
        Me._ctlLine_496.Name = "_ctlLine_496"
        Me._ctlLine_496.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_496.TabIndex = 1476
        Me._ctlLine_497.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_497, CType(497,Short))
        Me._ctlLine_497.Location = New System.Drawing.Point(634,696)
        Me._ctlLine_497.Name = "_ctlLine_497"
        Me._ctlLine_497.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_497.TabIndex = 1477
        Me._ctlLine_498.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_498, CType(498,Short))
        Me._ctlLine_498.Location = New System.Drawing.Point(634,696)
        Me._ctlLine_498.Name = "_ctlLine_498"
        Me._ctlLine_498.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_498.TabIndex = 1478
        Me._ctlLine_499.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_499, CType(499,Short))
        Me._ctlLine_499.Location = New System.Drawing.Point(701,696)
        Me._ctlLine_499.Name = "_ctlLine_499"
        Me._ctlLine_499.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_499.TabIndex = 1479
        Me._ctlLine_500.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_500, CType(500,Short))
        Me._ctlLine_500.Location = New System.Drawing.Point(701,696)
        Me._ctlLine_500.Name = "_ctlLine_500"
        Me._ctlLine_500.Size = New System.Drawing.Size(1,16)
        Me._ctlLine_500.TabIndex = 1480
        Me._ctlLine_501.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_501, CType(501,Short))
        Me._ctlLine_501.Location = New System.Drawing.Point(0,712)
        Me._ctlLine_501.Name = "_ctlLine_501"
        Me._ctlLine_501.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_501.TabIndex = 1481
        Me._ctlLine_502.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_502, CType(502,Short))
        Me._ctlLine_502.Location = New System.Drawing.Point(0,712)
        Me._ctlLine_502.Name = "_ctlLine_502"
        Me._ctlLine_502.Size = New System.Drawing.Size(154,1)
        Me._ctlLine_502.TabIndex = 1482
        Me._ctlLine_503.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_503, CType(503,Short))
        Me._ctlLine_503.Location = New System.Drawing.Point(154,712)
        Me._ctlLine_503.Name = "_ctlLine_503"
        Me._ctlLine_503.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_503.TabIndex = 1483
        Me._ctlLine_504.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_504, CType(504,Short))
        Me._ctlLine_504.Location = New System.Drawing.Point(154,712)
        Me._ctlLine_504.Name = "_ctlLine_504"
        Me._ctlLine_504.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_504.TabIndex = 1484
        Me._ctlLine_505.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_505, CType(505,Short))
        Me._ctlLine_505.Location = New System.Drawing.Point(168,712)
        Me._ctlLine_505.Name = "_ctlLine_505"
        Me._ctlLine_505.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_505.TabIndex = 1485
        Me._ctlLine_506.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_506, CType(506,Short))
        Me._ctlLine_506.Location = New System.Drawing.Point(237,712)
        Me._ctlLine_506.Name = "_ctlLine_506"
        Me._ctlLine_506.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_506.TabIndex = 1486
        Me._ctlLine_507.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_507, CType(507,Short))
        Me._ctlLine_507.Location = New System.Drawing.Point(240,712)
        Me._ctlLine_507.Name = "_ctlLine_507"
        Me._ctlLine_507.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_507.TabIndex = 1487
        Me._ctlLine_508.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_508, CType(508,Short))
        Me._ctlLine_508.Location = New System.Drawing.Point(250,712)
        Me._ctlLine_508.Name = "_ctlLine_508"
        Me._ctlLine_508.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_508.TabIndex = 1488
        Me._ctlLine_509.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_509, CType(509,Short))
        Me._ctlLine_509.Location = New System.Drawing.Point(326,712)
        Me._ctlLine_509.Name = "_ctlLine_509"
        Me._ctlLine_509.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_509.TabIndex = 1489
        Me._ctlLine_510.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_510, CType(510,Short))
        Me._ctlLine_510.Location = New System.Drawing.Point(326,712)
        Me._ctlLine_510.Name = "_ctlLine_510"
        Me._ctlLine_510.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_510.TabIndex = 1490
        Me._ctlLine_511.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_511, CType(511,Short))
        Me._ctlLine_511.Location = New System.Drawing.Point(338,712)
        Me._ctlLine_511.Name = "_ctlLine_511"
        Me._ctlLine_511.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_511.TabIndex = 1491
        Me._ctlLine_512.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_512, CType(512,Short))
        Me._ctlLine_512.Location = New System.Drawing.Point(413,712)
        Me._ctlLine_512.Name = "_ctlLine_512"
        Me._ctlLine_512.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_512.TabIndex = 1492
        Me._ctlLine_513.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_513, CType(513,Short))
        Me._ctlLine_513.Location = New System.Drawing.Point(413,712)
        Me._ctlLine_513.Name = "_ctlLine_513"
        Me._ctlLine_513.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_513.TabIndex = 1493
        Me._ctlLine_514.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_514, CType(514,Short))
        Me._ctlLine_514.Location = New System.Drawing.Point(426,712)
        Me._ctlLine_514.Name = "_ctlLine_514"
        Me._ctlLine_514.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_514.TabIndex = 1494
        Me._ctlLine_515.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_515, CType(515,Short))
        Me._ctlLine_515.Location = New System.Drawing.Point(499,712)
        Me._ctlLine_515.Name = "_ctlLine_515"
        Me._ctlLine_515.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_515.TabIndex = 1495
        Me._ctlLine_516.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_516, CType(516,Short))
        Me._ctlLine_516.Location = New System.Drawing.Point(499,712)
        Me._ctlLine_516.Name = "_ctlLine_516"
        Me._ctlLine_516.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_516.TabIndex = 1496
        Me._ctlLine_517.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_517, CType(517,Short))
        Me._ctlLine_517.Location = New System.Drawing.Point(566,712)
        Me._ctlLine_517.Name = "_ctlLine_517"
        Me._ctlLine_517.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_517.TabIndex = 1497
        Me._ctlLine_518.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_518, CType(518,Short))
        Me._ctlLine_518.Location = New System.Drawing.Point(566,712)
        Me._ctlLine_518.Name = "_ctlLine_518"
        Me._ctlLine_518.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_518.TabIndex = 1498
        Me._ctlLine_519.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_519, CType(519,Short))
        Me._ctlLine_519.Location = New System.Drawing.Point(634,712)
        Me._ctlLine_519.Name = "_ctlLine_519"
        Me._ctlLine_519.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_519.TabIndex = 1499
        Me._ctlLine_520.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_520, CType(520,Short))
        Me._ctlLine_520.Location = New System.Drawing.Point(634,712)
        Me._ctlLine_520.Name = "_ctlLine_520"
        Me._ctlLine_520.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_520.TabIndex = 1500
        Me._ctlLine_521.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_521, CType(521,Short))
        Me._ctlLine_521.Location = New System.Drawing.Point(701,712)
        Me._ctlLine_521.Name = "_ctlLine_521"
        Me._ctlLine_521.Size = New System.Drawing.Size(68,1)
        Me._ctlLine_521.TabIndex = 1501
        Me._ctlLine_522.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_522, CType(522,Short))
        Me._ctlLine_522.Location = New System.Drawing.Point(701,712)
        Me._ctlLine_522.Name = "_ctlLine_522"
        Me._ctlLine_522.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_522.TabIndex = 1502
        Me._ctlLine_523.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_523, CType(523,Short))
        Me._ctlLine_523.Location = New System.Drawing.Point(0,728)
        Me._ctlLine_523.Name = "_ctlLine_523"
        Me._ctlLine_523.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_523.TabIndex = 1503
        Me._ctlLine_524.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_524, CType(524,Short))
        Me._ctlLine_524.Location = New System.Drawing.Point(0,728)
        Me._ctlLine_524.Name = "_ctlLine_524"
        Me._ctlLine_524.Size = New System.Drawing.Size(154,1)
        Me._ctlLine_524.TabIndex = 1504
        Me._ctlLine_525.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_525, CType(525,Short))
        Me._ctlLine_525.Location = New System.Drawing.Point(154,728)
        Me._ctlLine_525.Name = "_ctlLine_525"
        Me._ctlLine_525.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_525.TabIndex = 1505
        Me._ctlLine_526.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_526, CType(526,Short))
        Me._ctlLine_526.Location = New System.Drawing.Point(154,728)
        Me._ctlLine_526.Name = "_ctlLine_526"
        Me._ctlLine_526.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_526.TabIndex = 1506
        Me._ctlLine_527.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_527, CType(527,Short))
        Me._ctlLine_527.Location = New System.Drawing.Point(168,728)
        Me._ctlLine_527.Name = "_ctlLine_527"
        Me._ctlLine_527.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_527.TabIndex = 1507
        Me._ctlLine_528.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_528, CType(528,Short))
        Me._ctlLine_528.Location = New System.Drawing.Point(240,728)
        Me._ctlLine_528.Name = "_ctlLine_528"
        Me._ctlLine_528.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_528.TabIndex = 1508
        Me._ctlLine_529.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_529, CType(529,Short))
        Me._ctlLine_529.Location = New System.Drawing.Point(237,728)
        Me._ctlLine_529.Name = "_ctlLine_529"
        Me._ctlLine_529.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_529.TabIndex = 1509
        Me._ctlLine_530.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_530, CType(530,Short))
        Me._ctlLine_530.Location = New System.Drawing.Point(250,728)
        Me._ctlLine_530.Name = "_ctlLine_530"
        Me._ctlLine_530.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_530.TabIndex = 1510
        Me._ctlLine_531.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_531, CType(531,Short))
        Me._ctlLine_531.Location = New System.Drawing.Point(326,728)
        Me._ctlLine_531.Name = "_ctlLine_531"
        Me._ctlLine_531.Size = New System.Drawing.Size(87,1)
        Me._ctlLine_531.TabIndex = 1511
        Me._ctlLine_532.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_532, CType(532,Short))
        Me._ctlLine_532.Location = New System.Drawing.Point(326,728)
        Me._ctlLine_532.Name = "_ctlLine_532"
        Me._ctlLine_532.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_532.TabIndex = 1512
        Me._ctlLine_533.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_533, CType(533,Short))
        Me._ctlLine_533.Location = New System.Drawing.Point(338,728)
        Me._ctlLine_533.Name = "_ctlLine_533"
        Me._ctlLine_533.Size = New System.Drawing.Size(1,17)
        Me._ctlLine_533.TabIndex = 1513
        Me._ctlLine_534.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_534, CType(534,Short))
        Me._ctlLine_534.Location = New System.Drawing.Point(413,728)
        Me._ctlLine_534.Name = "_ctlLine_534"
    End Sub
#End Region 
End Class
