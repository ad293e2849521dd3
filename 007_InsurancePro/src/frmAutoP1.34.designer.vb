Partial Class frmAutoP1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        _ctlLine_534.Size = New System.Drawing.Size(87, 1)
        _ctlLine_534.TabIndex = 1514
        _ctlLine_535.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_535, CType(535, Short))
        _ctlLine_535.Location = New System.Drawing.Point(413, 728)
        _ctlLine_535.Name = "_ctlLine_535"
        _ctlLine_535.Size = New System.Drawing.Size(1, 17)
        _ctlLine_535.TabIndex = 1515
        _ctlLine_536.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_536, CType(536, Short))
        _ctlLine_536.Location = New System.Drawing.Point(426, 728)
        _ctlLine_536.Name = "_ctlLine_536"
        _ctlLine_536.Size = New System.Drawing.Size(1, 17)
        _ctlLine_536.TabIndex = 1516
        _ctlLine_537.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_537, CType(537, Short))
        _ctlLine_537.Location = New System.Drawing.Point(499, 728)
        _ctlLine_537.Name = "_ctlLine_537"
        _ctlLine_537.Size = New System.Drawing.Size(1, 17)
        _ctlLine_537.TabIndex = 1517
        _ctlLine_538.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_538, CType(538, Short))
        _ctlLine_538.Location = New System.Drawing.Point(499, 728)
        _ctlLine_538.Name = "_ctlLine_538"
        _ctlLine_538.Size = New System.Drawing.Size(68, 1)
        _ctlLine_538.TabIndex = 1518
        _ctlLine_539.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_539, CType(539, Short))
        _ctlLine_539.Location = New System.Drawing.Point(566, 728)
        _ctlLine_539.Name = "_ctlLine_539"
        _ctlLine_539.Size = New System.Drawing.Size(68, 1)
        _ctlLine_539.TabIndex = 1519
        _ctlLine_540.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_540, CType(540, Short))
        _ctlLine_540.Location = New System.Drawing.Point(566, 728)
        _ctlLine_540.Name = "_ctlLine_540"
        _ctlLine_540.Size = New System.Drawing.Size(1, 17)
        _ctlLine_540.TabIndex = 1520
        _ctlLine_541.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_541, CType(541, Short))
        _ctlLine_541.Location = New System.Drawing.Point(634, 728)
        _ctlLine_541.Name = "_ctlLine_541"
        _ctlLine_541.Size = New System.Drawing.Size(1, 17)
        _ctlLine_541.TabIndex = 1521
        _ctlLine_542.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_542, CType(542, Short))
        _ctlLine_542.Location = New System.Drawing.Point(634, 728)
        _ctlLine_542.Name = "_ctlLine_542"
        _ctlLine_542.Size = New System.Drawing.Size(68, 1)
        _ctlLine_542.TabIndex = 1522
        _ctlLine_543.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_543, CType(543, Short))
        _ctlLine_543.Location = New System.Drawing.Point(701, 728)
        _ctlLine_543.Name = "_ctlLine_543"
        _ctlLine_543.Size = New System.Drawing.Size(1, 17)
        _ctlLine_543.TabIndex = 1523
        _ctlLine_544.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_544, CType(544, Short))
        _ctlLine_544.Location = New System.Drawing.Point(701, 728)
        _ctlLine_544.Name = "_ctlLine_544"
        _ctlLine_544.Size = New System.Drawing.Size(68, 1)
        _ctlLine_544.TabIndex = 1524
        _ctlLine_545.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_545, CType(545, Short))
        _ctlLine_545.Location = New System.Drawing.Point(0, 744)
        _ctlLine_545.Name = "_ctlLine_545"
        _ctlLine_545.Size = New System.Drawing.Size(154, 1)
        _ctlLine_545.TabIndex = 1525
        _ctlLine_546.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_546, CType(546, Short))
        _ctlLine_546.Location = New System.Drawing.Point(0, 744)
        _ctlLine_546.Name = "_ctlLine_546"
        _ctlLine_546.Size = New System.Drawing.Size(1, 16)
        _ctlLine_546.TabIndex = 1526
        _ctlLine_547.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_547, CType(547, Short))
        _ctlLine_547.Location = New System.Drawing.Point(154, 744)
        _ctlLine_547.Name = "_ctlLine_547"
        _ctlLine_547.Size = New System.Drawing.Size(87, 1)
        _ctlLine_547.TabIndex = 1527
        _ctlLine_548.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_548, CType(548, Short))
        _ctlLine_548.Location = New System.Drawing.Point(154, 744)
        _ctlLine_548.Name = "_ctlLine_548"
        _ctlLine_548.Size = New System.Drawing.Size(1, 16)
        _ctlLine_548.TabIndex = 1528
        _ctlLine_549.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_549, CType(549, Short))
        _ctlLine_549.Location = New System.Drawing.Point(240, 744)
        _ctlLine_549.Name = "_ctlLine_549"
        _ctlLine_549.Size = New System.Drawing.Size(87, 1)
        _ctlLine_549.TabIndex = 1529
        _ctlLine_550.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_550, CType(550, Short))
        _ctlLine_550.Location = New System.Drawing.Point(326, 744)
        _ctlLine_550.Name = "_ctlLine_550"
        _ctlLine_550.Size = New System.Drawing.Size(87, 1)
        _ctlLine_550.TabIndex = 1530
        _ctlLine_551.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_551, CType(551, Short))
        _ctlLine_551.Location = New System.Drawing.Point(413, 744)
        _ctlLine_551.Name = "_ctlLine_551"
        _ctlLine_551.Size = New System.Drawing.Size(87, 1)
        _ctlLine_551.TabIndex = 1531
        _ctlLine_552.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_552, CType(552, Short))
        _ctlLine_552.Location = New System.Drawing.Point(499, 744)
        _ctlLine_552.Name = "_ctlLine_552"
        _ctlLine_552.Size = New System.Drawing.Size(1, 16)
        _ctlLine_552.TabIndex = 1532
        _ctlLine_553.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_553, CType(553, Short))
        _ctlLine_553.Location = New System.Drawing.Point(499, 744)
        _ctlLine_553.Name = "_ctlLine_553"
        _ctlLine_553.Size = New System.Drawing.Size(68, 1)
        _ctlLine_553.TabIndex = 1533
        _ctlLine_554.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_554, CType(554, Short))
        _ctlLine_554.Location = New System.Drawing.Point(566, 744)
        _ctlLine_554.Name = "_ctlLine_554"
        _ctlLine_554.Size = New System.Drawing.Size(1, 16)
        _ctlLine_554.TabIndex = 1534
        _ctlLine_555.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_555, CType(555, Short))
        _ctlLine_555.Location = New System.Drawing.Point(566, 744)
        _ctlLine_555.Name = "_ctlLine_555"
        _ctlLine_555.Size = New System.Drawing.Size(68, 1)
        _ctlLine_555.TabIndex = 1535
        _ctlLine_556.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_556, CType(556, Short))
        _ctlLine_556.Location = New System.Drawing.Point(634, 744)
        _ctlLine_556.Name = "_ctlLine_556"
        _ctlLine_556.Size = New System.Drawing.Size(68, 1)
        _ctlLine_556.TabIndex = 1536
        _ctlLine_557.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_557, CType(557, Short))
        _ctlLine_557.Location = New System.Drawing.Point(634, 744)
        _ctlLine_557.Name = "_ctlLine_557"
        _ctlLine_557.Size = New System.Drawing.Size(1, 16)
        _ctlLine_557.TabIndex = 1537
        _ctlLine_558.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_558, CType(558, Short))
        _ctlLine_558.Location = New System.Drawing.Point(701, 744)
        _ctlLine_558.Name = "_ctlLine_558"
        _ctlLine_558.Size = New System.Drawing.Size(68, 1)
        _ctlLine_558.TabIndex = 1538
        _ctlLine_559.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_559, CType(559, Short))
        _ctlLine_559.Location = New System.Drawing.Point(701, 744)
        _ctlLine_559.Name = "_ctlLine_559"
        _ctlLine_559.Size = New System.Drawing.Size(1, 16)
        _ctlLine_559.TabIndex = 1539
        _ctlLine_560.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_560, CType(560, Short))
        _ctlLine_560.Location = New System.Drawing.Point(0, 760)
        _ctlLine_560.Name = "_ctlLine_560"
        _ctlLine_560.Size = New System.Drawing.Size(500, 1)
        _ctlLine_560.TabIndex = 1540
        _ctlLine_561.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_561, CType(561, Short))
        _ctlLine_561.Location = New System.Drawing.Point(0, 760)
        _ctlLine_561.Name = "_ctlLine_561"
        _ctlLine_561.Size = New System.Drawing.Size(1, 48)
        _ctlLine_561.TabIndex = 1541
        _ctlLine_562.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_562, CType(562, Short))
        _ctlLine_562.Location = New System.Drawing.Point(499, 760)
        _ctlLine_562.Name = "_ctlLine_562"
        _ctlLine_562.Size = New System.Drawing.Size(1, 48)
        _ctlLine_562.TabIndex = 1542
        _ctlLine_563.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_563, CType(563, Short))
        _ctlLine_563.Location = New System.Drawing.Point(0, 808)
        _ctlLine_563.Name = "_ctlLine_563"
        _ctlLine_563.Size = New System.Drawing.Size(500, 1)
        _ctlLine_563.TabIndex = 1543
        _ctlLine_564.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_564, CType(564, Short))
        _ctlLine_564.Location = New System.Drawing.Point(0, 760)
        _ctlLine_564.Name = "_ctlLine_564"
        _ctlLine_564.Size = New System.Drawing.Size(154, 1)
        _ctlLine_564.TabIndex = 1544
        _ctlLine_565.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_565, CType(565, Short))
        _ctlLine_565.Location = New System.Drawing.Point(154, 760)
        _ctlLine_565.Name = "_ctlLine_565"
        _ctlLine_565.Size = New System.Drawing.Size(346, 1)
        _ctlLine_565.TabIndex = 1545
        _ctlLine_566.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_566, CType(566, Short))
        _ctlLine_566.Location = New System.Drawing.Point(451, 760)
        _ctlLine_566.Name = "_ctlLine_566"
        _ctlLine_566.Size = New System.Drawing.Size(48, 1)
        _ctlLine_566.TabIndex = 1546
        _ctlLine_567.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_567, CType(567, Short))
        _ctlLine_567.Location = New System.Drawing.Point(451, 760)
        _ctlLine_567.Name = "_ctlLine_567"
        _ctlLine_567.Size = New System.Drawing.Size(1, 17)
        _ctlLine_567.TabIndex = 1547
        _ctlLine_568.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_568, CType(568, Short))
        _ctlLine_568.Location = New System.Drawing.Point(499, 760)
        _ctlLine_568.Name = "_ctlLine_568"
        _ctlLine_568.Size = New System.Drawing.Size(1, 17)
        _ctlLine_568.TabIndex = 1548
        _ctlLine_569.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_569, CType(569, Short))
        _ctlLine_569.Location = New System.Drawing.Point(451, 776)
        _ctlLine_569.Name = "_ctlLine_569"
        _ctlLine_569.Size = New System.Drawing.Size(48, 1)
        _ctlLine_569.TabIndex = 1549
        _ctlLine_570.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_570, CType(570, Short))
        _ctlLine_570.Location = New System.Drawing.Point(499, 760)
        _ctlLine_570.Name = "_ctlLine_570"
        _ctlLine_570.Size = New System.Drawing.Size(68, 1)
        _ctlLine_570.TabIndex = 1550
        _ctlLine_571.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_571, CType(571, Short))
        _ctlLine_571.Location = New System.Drawing.Point(499, 760)
        _ctlLine_571.Name = "_ctlLine_571"
        _ctlLine_571.Size = New System.Drawing.Size(1, 17)
        _ctlLine_571.TabIndex = 1551
        _ctlLine_572.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_572, CType(572, Short))
        _ctlLine_572.Location = New System.Drawing.Point(566, 760)
        _ctlLine_572.Name = "_ctlLine_572"
        _ctlLine_572.Size = New System.Drawing.Size(1, 17)
        _ctlLine_572.TabIndex = 1552
        _ctlLine_573.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_573, CType(573, Short))
        _ctlLine_573.Location = New System.Drawing.Point(566, 760)
        _ctlLine_573.Name = "_ctlLine_573"
        _ctlLine_573.Size = New System.Drawing.Size(68, 1)
        _ctlLine_573.TabIndex = 1553
        _ctlLine_574.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_574, CType(574, Short))
        _ctlLine_574.Location = New System.Drawing.Point(634, 760)
        _ctlLine_574.Name = "_ctlLine_574"
        _ctlLine_574.Size = New System.Drawing.Size(68, 1)
        _ctlLine_574.TabIndex = 1554
        _ctlLine_575.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_575, CType(575, Short))
        _ctlLine_575.Location = New System.Drawing.Point(634, 760)
        _ctlLine_575.Name = "_ctlLine_575"
        _ctlLine_575.Size = New System.Drawing.Size(1, 17)
        _ctlLine_575.TabIndex = 1555
        _ctlLine_576.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_576, CType(576, Short))
        _ctlLine_576.Location = New System.Drawing.Point(701, 760)
        _ctlLine_576.Name = "_ctlLine_576"
        _ctlLine_576.Size = New System.Drawing.Size(1, 17)
        _ctlLine_576.TabIndex = 1556
        _ctlLine_577.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_577, CType(577, Short))
        _ctlLine_577.Location = New System.Drawing.Point(701, 760)
        _ctlLine_577.Name = "_ctlLine_577"
        _ctlLine_577.Size = New System.Drawing.Size(68, 1)
        _ctlLine_577.TabIndex = 1557
        _ctlLine_578.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_578, CType(578, Short))
        _ctlLine_578.Location = New System.Drawing.Point(499, 776)
        _ctlLine_578.Name = "_ctlLine_578"
        _ctlLine_578.Size = New System.Drawing.Size(68, 1)
        _ctlLine_578.TabIndex = 1558
        _ctlLine_579.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_579, CType(579, Short))
        _ctlLine_579.Location = New System.Drawing.Point(499, 776)
        _ctlLine_579.Name = "_ctlLine_579"
        _ctlLine_579.Size = New System.Drawing.Size(87, 1)
        _ctlLine_579.TabIndex = 1559
        _ctlLine_580.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_580, CType(580, Short))
        _ctlLine_580.Location = New System.Drawing.Point(499, 776)
        _ctlLine_580.Name = "_ctlLine_580"
        _ctlLine_580.Size = New System.Drawing.Size(1, 32)
        _ctlLine_580.TabIndex = 1560
        _ctlLine_581.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_581, CType(581, Short))
        _ctlLine_581.Location = New System.Drawing.Point(586, 776)
        _ctlLine_581.Name = "_ctlLine_581"
        _ctlLine_581.Size = New System.Drawing.Size(1, 32)
        _ctlLine_581.TabIndex = 1561
        _ctlLine_582.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_582, CType(582, Short))
        _ctlLine_582.Location = New System.Drawing.Point(499, 808)
        _ctlLine_582.Name = "_ctlLine_582"
        _ctlLine_582.Size = New System.Drawing.Size(87, 1)
        _ctlLine_582.TabIndex = 1562
        _ctlLine_583.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_583, CType(583, Short))
        _ctlLine_583.Location = New System.Drawing.Point(566, 776)
        _ctlLine_583.Name = "_ctlLine_583"
        _ctlLine_583.Size = New System.Drawing.Size(68, 1)
        _ctlLine_583.TabIndex = 1563
        _ctlLine_584.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_584, CType(584, Short))
        _ctlLine_584.Location = New System.Drawing.Point(586, 776)
        _ctlLine_584.Name = "_ctlLine_584"
        _ctlLine_584.Size = New System.Drawing.Size(96, 1)
        _ctlLine_584.TabIndex = 1564
        _ctlLine_585.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_585, CType(585, Short))
        _ctlLine_585.Location = New System.Drawing.Point(586, 776)
        _ctlLine_585.Name = "_ctlLine_585"
        _ctlLine_585.Size = New System.Drawing.Size(1, 32)
        _ctlLine_585.TabIndex = 1565
        _ctlLine_586.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_586, CType(586, Short))
        _ctlLine_586.Location = New System.Drawing.Point(682, 776)
        _ctlLine_586.Name = "_ctlLine_586"
        _ctlLine_586.Size = New System.Drawing.Size(1, 32)
        _ctlLine_586.TabIndex = 1566
        _ctlLine_587.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_587, CType(587, Short))
        _ctlLine_587.Location = New System.Drawing.Point(586, 808)
        _ctlLine_587.Name = "_ctlLine_587"
        _ctlLine_587.Size = New System.Drawing.Size(96, 1)
        _ctlLine_587.TabIndex = 1567
        _ctlLine_588.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_588, CType(588, Short))
        _ctlLine_588.Location = New System.Drawing.Point(634, 776)
        _ctlLine_588.Name = "_ctlLine_588"
        _ctlLine_588.Size = New System.Drawing.Size(68, 1)
        _ctlLine_588.TabIndex = 1568
        _ctlLine_589.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_589, CType(589, Short))
        _ctlLine_589.Location = New System.Drawing.Point(682, 776)
        _ctlLine_589.Name = "_ctlLine_589"
        _ctlLine_589.Size = New System.Drawing.Size(87, 1)
        _ctlLine_589.TabIndex = 1569
        _ctlLine_590.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_590, CType(590, Short))
        _ctlLine_590.Location = New System.Drawing.Point(682, 776)
        _ctlLine_590.Name = "_ctlLine_590"
        _ctlLine_590.Size = New System.Drawing.Size(1, 32)
        _ctlLine_590.TabIndex = 1570
        _ctlLine_591.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_591, CType(591, Short))
        _ctlLine_591.Location = New System.Drawing.Point(768, 776)
        _ctlLine_591.Name = "_ctlLine_591"
        _ctlLine_591.Size = New System.Drawing.Size(1, 32)
        _ctlLine_591.TabIndex = 1571
        _ctlLine_592.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_592, CType(592, Short))
        _ctlLine_592.Location = New System.Drawing.Point(682, 808)
        _ctlLine_592.Name = "_ctlLine_592"
        _ctlLine_592.Size = New System.Drawing.Size(87, 1)
        _ctlLine_592.TabIndex = 1572
        _ctlLine_593.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_593, CType(593, Short))
        _ctlLine_593.Location = New System.Drawing.Point(701, 776)
        _ctlLine_593.Name = "_ctlLine_593"
        _ctlLine_593.Size = New System.Drawing.Size(68, 1)
        _ctlLine_593.TabIndex = 1573
        _ctlLine_594.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_594, CType(594, Short))
        _ctlLine_594.Location = New System.Drawing.Point(0, 824)
        _ctlLine_594.Name = "_ctlLine_594"
        _ctlLine_594.Size = New System.Drawing.Size(1, 17)
        _ctlLine_594.TabIndex = 1574
        _ctlLine_595.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_595, CType(595, Short))
        _ctlLine_595.Location = New System.Drawing.Point(0, 824)
        _ctlLine_595.Name = "_ctlLine_595"
        _ctlLine_595.Size = New System.Drawing.Size(768, 1)
        _ctlLine_595.TabIndex = 1575
        _ctlLine_596.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_596, CType(596, Short))
        _ctlLine_596.Location = New System.Drawing.Point(0, 824)
        _ctlLine_596.Name = "_ctlLine_596"
        _ctlLine_596.Size = New System.Drawing.Size(1, 48)
        _ctlLine_596.TabIndex = 1576
        _ctlLine_597.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_597, CType(597, Short))
        _ctlLine_597.Location = New System.Drawing.Point(0, 872)
        _ctlLine_597.Name = "_ctlLine_597"
        _ctlLine_597.Size = New System.Drawing.Size(1, 32)
        _ctlLine_597.TabIndex = 1577
        _ctlLine_598.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_598, CType(598, Short))
        _ctlLine_598.Location = New System.Drawing.Point(768, 824)
        _ctlLine_598.Name = "_ctlLine_598"
        _ctlLine_598.Size = New System.Drawing.Size(1, 48)
        _ctlLine_598.TabIndex = 1578
        _ctlLine_599.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_599, CType(599, Short))
        _ctlLine_599.Location = New System.Drawing.Point(768, 872)
        _ctlLine_599.Name = "_ctlLine_599"
        _ctlLine_599.Size = New System.Drawing.Size(1, 32)
        _ctlLine_599.TabIndex = 1579
        _ctlLine_600.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_600, CType(600, Short))
        _ctlLine_600.Location = New System.Drawing.Point(0, 904)
        _ctlLine_600.Name = "_ctlLine_600"
        _ctlLine_600.Size = New System.Drawing.Size(768, 1)
        _ctlLine_600.TabIndex = 1580
        _ctlLine_601.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_601, CType(601, Short))
        _ctlLine_601.Location = New System.Drawing.Point(19, 824)
        _ctlLine_601.Name = "_ctlLine_601"
        _ctlLine_601.Size = New System.Drawing.Size(1, 17)
        _ctlLine_601.TabIndex = 1581
        _ctlLine_602.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_602, CType(602, Short))
        _ctlLine_602.Location = New System.Drawing.Point(192, 824)
        _ctlLine_602.Name = "_ctlLine_602"
        _ctlLine_602.Size = New System.Drawing.Size(1, 17)
        _ctlLine_602.TabIndex = 1582
        _ctlLine_603.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_603, CType(603, Short))
        _ctlLine_603.Location = New System.Drawing.Point(211, 824)
        _ctlLine_603.Name = "_ctlLine_603"
        _ctlLine_603.Size = New System.Drawing.Size(1, 17)
        _ctlLine_603.TabIndex = 1583
        _ctlLine_604.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_604, CType(604, Short))
        _ctlLine_604.Location = New System.Drawing.Point(230, 824)
        _ctlLine_604.Name = "_ctlLine_604"
        _ctlLine_604.Size = New System.Drawing.Size(1, 17)
        _ctlLine_604.TabIndex = 1584
        _ctlLine_605.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_605, CType(605, Short))
        _ctlLine_605.Location = New System.Drawing.Point(259, 824)
        _ctlLine_605.Name = "_ctlLine_605"
        _ctlLine_605.Size = New System.Drawing.Size(1, 17)
        _ctlLine_605.TabIndex = 1585
        _ctlLine_606.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_606, CType(606, Short))
        _ctlLine_606.Location = New System.Drawing.Point(317, 824)
        _ctlLine_606.Name = "_ctlLine_606"
        _ctlLine_606.Size = New System.Drawing.Size(1, 17)
        _ctlLine_606.TabIndex = 1586
        _ctlLine_607.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_607, CType(607, Short))
        _ctlLine_607.Location = New System.Drawing.Point(365, 824)
        _ctlLine_607.Name = "_ctlLine_607"
        _ctlLine_607.Size = New System.Drawing.Size(1, 17)
        _ctlLine_607.TabIndex = 1587
        _ctlLine_608.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_608, CType(608, Short))
        _ctlLine_608.Location = New System.Drawing.Point(422, 824)
        _ctlLine_608.Name = "_ctlLine_608"
        _ctlLine_608.Size = New System.Drawing.Size(1, 17)
        _ctlLine_608.TabIndex = 1588
        _ctlLine_609.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_609, CType(609, Short))
        _ctlLine_609.Location = New System.Drawing.Point(442, 824)
        _ctlLine_609.Name = "_ctlLine_609"
        _ctlLine_609.Size = New System.Drawing.Size(1, 17)
        _ctlLine_609.TabIndex = 1589
        _ctlLine_610.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_610, CType(610, Short))
        _ctlLine_610.Location = New System.Drawing.Point(461, 824)
        _ctlLine_610.Name = "_ctlLine_610"
        _ctlLine_610.Size = New System.Drawing.Size(1, 17)
        _ctlLine_610.TabIndex = 1590
        _ctlLine_611.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_611, CType(611, Short))
        _ctlLine_611.Location = New System.Drawing.Point(480, 824)
        _ctlLine_611.Name = "_ctlLine_611"
        _ctlLine_611.Size = New System.Drawing.Size(1, 17)
        _ctlLine_611.TabIndex = 1591
        _ctlLine_612.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_612, CType(612, Short))
        _ctlLine_612.Location = New System.Drawing.Point(538, 824)
        _ctlLine_612.Name = "_ctlLine_612"
        _ctlLine_612.Size = New System.Drawing.Size(1, 17)
        _ctlLine_612.TabIndex = 1592
        _ctlLine_613.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_613, CType(613, Short))
        _ctlLine_613.Location = New System.Drawing.Point(682, 824)
        _ctlLine_613.Name = "_ctlLine_613"
        _ctlLine_613.Size = New System.Drawing.Size(1, 17)
        _ctlLine_613.TabIndex = 1593
        _ctlLine_614.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_614, CType(614, Short))
        _ctlLine_614.Location = New System.Drawing.Point(0, 840)
        _ctlLine_614.Name = "_ctlLine_614"
        _ctlLine_614.Size = New System.Drawing.Size(768, 1)
        _ctlLine_614.TabIndex = 1594
        _ctlLine_615.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_615, CType(615, Short))
        _ctlLine_615.Location = New System.Drawing.Point(0, 840)
        _ctlLine_615.Name = "_ctlLine_615"
        _ctlLine_615.Size = New System.Drawing.Size(1, 16)
        _ctlLine_615.TabIndex = 1595
        _ctlLine_616.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_616, CType(616, Short))
        _ctlLine_616.Location = New System.Drawing.Point(19, 840)
        _ctlLine_616.Name = "_ctlLine_616"
        _ctlLine_616.Size = New System.Drawing.Size(1, 16)
        _ctlLine_616.TabIndex = 1596
        _ctlLine_617.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_617, CType(617, Short))
        _ctlLine_617.Location = New System.Drawing.Point(192, 840)
        _ctlLine_617.Name = "_ctlLine_617"
        _ctlLine_617.Size = New System.Drawing.Size(1, 16)
        _ctlLine_617.TabIndex = 1597
        _ctlLine_618.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_618, CType(618, Short))
        _ctlLine_618.Location = New System.Drawing.Point(211, 840)
        _ctlLine_618.Name = "_ctlLine_618"
        _ctlLine_618.Size = New System.Drawing.Size(1, 16)
        _ctlLine_618.TabIndex = 1598
        _ctlLine_619.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_619, CType(619, Short))
        _ctlLine_619.Location = New System.Drawing.Point(230, 840)
        _ctlLine_619.Name = "_ctlLine_619"
        _ctlLine_619.Size = New System.Drawing.Size(1, 16)
        _ctlLine_619.TabIndex = 1599
        _ctlLine_620.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_620, CType(620, Short))
        _ctlLine_620.Location = New System.Drawing.Point(259, 840)
        _ctlLine_620.Name = "_ctlLine_620"
        _ctlLine_620.Size = New System.Drawing.Size(1, 16)
        _ctlLine_620.TabIndex = 1600
        _ctlLine_621.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_621, CType(621, Short))
        _ctlLine_621.Location = New System.Drawing.Point(317, 840)
        _ctlLine_621.Name = "_ctlLine_621"
        _ctlLine_621.Size = New System.Drawing.Size(1, 16)
        _ctlLine_621.TabIndex = 1601
        _ctlLine_622.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_622, CType(622, Short))
        _ctlLine_622.Location = New System.Drawing.Point(365, 840)
        _ctlLine_622.Name = "_ctlLine_622"
        _ctlLine_622.Size = New System.Drawing.Size(1, 16)
        _ctlLine_622.TabIndex = 1602
        _ctlLine_623.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_623, CType(623, Short))
        _ctlLine_623.Location = New System.Drawing.Point(422, 840)
        _ctlLine_623.Name = "_ctlLine_623"
        _ctlLine_623.Size = New System.Drawing.Size(1, 16)
        _ctlLine_623.TabIndex = 1603
        _ctlLine_624.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_624, CType(624, Short))
        _ctlLine_624.Location = New System.Drawing.Point(442, 840)
        _ctlLine_624.Name = "_ctlLine_624"
        _ctlLine_624.Size = New System.Drawing.Size(1, 16)
        _ctlLine_624.TabIndex = 1604
        _ctlLine_625.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_625, CType(625, Short))
        _ctlLine_625.Location = New System.Drawing.Point(461, 840)
        _ctlLine_625.Name = "_ctlLine_625"
        _ctlLine_625.Size = New System.Drawing.Size(1, 16)
        _ctlLine_625.TabIndex = 1605
        _ctlLine_626.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_626, CType(626, Short))
        _ctlLine_626.Location = New System.Drawing.Point(480, 840)
        _ctlLine_626.Name = "_ctlLine_626"
        _ctlLine_626.Size = New System.Drawing.Size(1, 16)
        _ctlLine_626.TabIndex = 1606
        _ctlLine_627.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_627, CType(627, Short))
        _ctlLine_627.Location = New System.Drawing.Point(538, 840)
        _ctlLine_627.Name = "_ctlLine_627"
        _ctlLine_627.Size = New System.Drawing.Size(1, 16)
        _ctlLine_627.TabIndex = 1607
        _ctlLine_628.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_628, CType(628, Short))
        _ctlLine_628.Location = New System.Drawing.Point(682, 840)
        _ctlLine_628.Name = "_ctlLine_628"
        _ctlLine_628.Size = New System.Drawing.Size(1, 16)
        _ctlLine_628.TabIndex = 1608
        _ctlLine_629.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_629, CType(629, Short))
        _ctlLine_629.Location = New System.Drawing.Point(0, 856)
        _ctlLine_629.Name = "_ctlLine_629"
        _ctlLine_629.Size = New System.Drawing.Size(768, 1)
        _ctlLine_629.TabIndex = 1609
        _ctlLine_630.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_630, CType(630, Short))
        _ctlLine_630.Location = New System.Drawing.Point(0, 856)
        _ctlLine_630.Name = "_ctlLine_630"
        _ctlLine_630.Size = New System.Drawing.Size(1, 17)
        _ctlLine_630.TabIndex = 1610
        _ctlLine_631.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_631, CType(631, Short))
        _ctlLine_631.Location = New System.Drawing.Point(19, 856)
        _ctlLine_631.Name = "_ctlLine_631"
        _ctlLine_631.Size = New System.Drawing.Size(1, 17)
        _ctlLine_631.TabIndex = 1611
        _ctlLine_632.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_632, CType(632, Short))
        _ctlLine_632.Location = New System.Drawing.Point(192, 856)
        _ctlLine_632.Name = "_ctlLine_632"
        _ctlLine_632.Size = New System.Drawing.Size(1, 17)
        _ctlLine_632.TabIndex = 1612
        _ctlLine_633.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_633, CType(633, Short))
        _ctlLine_633.Location = New System.Drawing.Point(211, 856)
        _ctlLine_633.Name = "_ctlLine_633"
        _ctlLine_633.Size = New System.Drawing.Size(1, 17)
        _ctlLine_633.TabIndex = 1613
        _ctlLine_634.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_634, CType(634, Short))
        _ctlLine_634.Location = New System.Drawing.Point(230, 856)
        _ctlLine_634.Name = "_ctlLine_634"
        _ctlLine_634.Size = New System.Drawing.Size(1, 17)
        _ctlLine_634.TabIndex = 1614
        _ctlLine_635.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_635, CType(635, Short))
        _ctlLine_635.Location = New System.Drawing.Point(259, 856)
        _ctlLine_635.Name = "_ctlLine_635"
        _ctlLine_635.Size = New System.Drawing.Size(1, 17)
        _ctlLine_635.TabIndex = 1615
        _ctlLine_636.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_636, CType(636, Short))
        _ctlLine_636.Location = New System.Drawing.Point(317, 856)
        _ctlLine_636.Name = "_ctlLine_636"
        _ctlLine_636.Size = New System.Drawing.Size(1, 17)
        _ctlLine_636.TabIndex = 1616
        _ctlLine_637.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_637, CType(637, Short))
        _ctlLine_637.Location = New System.Drawing.Point(365, 856)
        _ctlLine_637.Name = "_ctlLine_637"
        _ctlLine_637.Size = New System.Drawing.Size(1, 17)
        _ctlLine_637.TabIndex = 1617
        _ctlLine_638.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_638, CType(638, Short))
        _ctlLine_638.Location = New System.Drawing.Point(422, 856)
        _ctlLine_638.Name = "_ctlLine_638"
        _ctlLine_638.Size = New System.Drawing.Size(1, 17)
        _ctlLine_638.TabIndex = 1618
        _ctlLine_639.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_639, CType(639, Short))
        _ctlLine_639.Location = New System.Drawing.Point(442, 856)
        _ctlLine_639.Name = "_ctlLine_639"
        _ctlLine_639.Size = New System.Drawing.Size(1, 17)
        _ctlLine_639.TabIndex = 1619
        _ctlLine_640.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_640, CType(640, Short))
        _ctlLine_640.Location = New System.Drawing.Point(461, 856)
        _ctlLine_640.Name = "_ctlLine_640"
        _ctlLine_640.Size = New System.Drawing.Size(1, 17)
        _ctlLine_640.TabIndex = 1620
        _ctlLine_641.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_641, CType(641, Short))
        _ctlLine_641.Location = New System.Drawing.Point(480, 856)
        _ctlLine_641.Name = "_ctlLine_641"
        _ctlLine_641.Size = New System.Drawing.Size(1, 17)
        _ctlLine_641.TabIndex = 1621
        _ctlLine_642.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_642, CType(642, Short))
        _ctlLine_642.Location = New System.Drawing.Point(538, 856)
        _ctlLine_642.Name = "_ctlLine_642"
        _ctlLine_642.Size = New System.Drawing.Size(1, 17)
        _ctlLine_642.TabIndex = 1622
        _ctlLine_643.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_643, CType(643, Short))
        _ctlLine_643.Location = New System.Drawing.Point(682, 856)
        _ctlLine_643.Name = "_ctlLine_643"
        _ctlLine_643.Size = New System.Drawing.Size(1, 17)
        _ctlLine_643.TabIndex = 1623
        _ctlLine_644.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_644, CType(644, Short))
        _ctlLine_644.Location = New System.Drawing.Point(0, 872)
        _ctlLine_644.Name = "_ctlLine_644"
        _ctlLine_644.Size = New System.Drawing.Size(768, 1)
        _ctlLine_644.TabIndex = 1624
        _ctlLine_645.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_645, CType(645, Short))
        _ctlLine_645.Location = New System.Drawing.Point(0, 872)
        _ctlLine_645.Name = "_ctlLine_645"
        _ctlLine_645.Size = New System.Drawing.Size(1, 17)
        _ctlLine_645.TabIndex = 1625
        _ctlLine_646.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_646, CType(646, Short))
        _ctlLine_646.Location = New System.Drawing.Point(19, 872)
        _ctlLine_646.Name = "_ctlLine_646"
        _ctlLine_646.Size = New System.Drawing.Size(1, 17)
        _ctlLine_646.TabIndex = 1626
        _ctlLine_647.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_647, CType(647, Short))
        _ctlLine_647.Location = New System.Drawing.Point(192, 872)
        _ctlLine_647.Name = "_ctlLine_647"
        _ctlLine_647.Size = New System.Drawing.Size(1, 17)
        _ctlLine_647.TabIndex = 1627
        _ctlLine_648.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_648, CType(648, Short))
        _ctlLine_648.Location = New System.Drawing.Point(211, 872)
        _ctlLine_648.Name = "_ctlLine_648"
        _ctlLine_648.Size = New System.Drawing.Size(1, 17)
        _ctlLine_648.TabIndex = 1628
        _ctlLine_649.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_649, CType(649, Short))
        _ctlLine_649.Location = New System.Drawing.Point(230, 872)
        _ctlLine_649.Name = "_ctlLine_649"
        _ctlLine_649.Size = New System.Drawing.Size(1, 17)
        _ctlLine_649.TabIndex = 1629
        _ctlLine_650.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_650, CType(650, Short))
        _ctlLine_650.Location = New System.Drawing.Point(259, 872)
        _ctlLine_650.Name = "_ctlLine_650"
        _ctlLine_650.Size = New System.Drawing.Size(1, 17)
        _ctlLine_650.TabIndex = 1630
        _ctlLine_651.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_651, CType(651, Short))
        _ctlLine_651.Location = New System.Drawing.Point(317, 872)
        _ctlLine_651.Name = "_ctlLine_651"
        _ctlLine_651.Size = New System.Drawing.Size(1, 17)
        _ctlLine_651.TabIndex = 1631
        _ctlLine_652.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_652, CType(652, Short))
        _ctlLine_652.Location = New System.Drawing.Point(365, 872)
        _ctlLine_652.Name = "_ctlLine_652"
        _ctlLine_652.Size = New System.Drawing.Size(1, 17)
        _ctlLine_652.TabIndex = 1632
        _ctlLine_653.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_653, CType(653, Short))
        _ctlLine_653.Location = New System.Drawing.Point(422, 872)
        _ctlLine_653.Name = "_ctlLine_653"
        _ctlLine_653.Size = New System.Drawing.Size(1, 17)
        _ctlLine_653.TabIndex = 1633
        _ctlLine_654.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_654, CType(654, Short))
        _ctlLine_654.Location = New System.Drawing.Point(442, 872)
        _ctlLine_654.Name = "_ctlLine_654"
        _ctlLine_654.Size = New System.Drawing.Size(1, 17)
        _ctlLine_654.TabIndex = 1634
        _ctlLine_655.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_655, CType(655, Short))
        _ctlLine_655.Location = New System.Drawing.Point(461, 872)
        _ctlLine_655.Name = "_ctlLine_655"
        _ctlLine_655.Size = New System.Drawing.Size(1, 17)
        _ctlLine_655.TabIndex = 1635
        _ctlLine_656.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_656, CType(656, Short))
        _ctlLine_656.Location = New System.Drawing.Point(480, 872)
        _ctlLine_656.Name = "_ctlLine_656"
        _ctlLine_656.Size = New System.Drawing.Size(1, 17)
        _ctlLine_656.TabIndex = 1636
        _ctlLine_657.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_657, CType(657, Short))
        _ctlLine_657.Location = New System.Drawing.Point(538, 872)
        _ctlLine_657.Name = "_ctlLine_657"
        _ctlLine_657.Size = New System.Drawing.Size(1, 17)
        _ctlLine_657.TabIndex = 1637
        _ctlLine_658.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_658, CType(658, Short))
        _ctlLine_658.Location = New System.Drawing.Point(682, 872)
        _ctlLine_658.Name = "_ctlLine_658"
        _ctlLine_658.Size = New System.Drawing.Size(1, 17)
        _ctlLine_658.TabIndex = 1638
        _ctlLine_659.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_659, CType(659, Short))
        _ctlLine_659.Location = New System.Drawing.Point(0, 888)
        _ctlLine_659.Name = "_ctlLine_659"
        _ctlLine_659.Size = New System.Drawing.Size(1, 16)
        _ctlLine_659.TabIndex = 1639
        _ctlLine_660.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_660, CType(660, Short))
        _ctlLine_660.Location = New System.Drawing.Point(0, 888)
        _ctlLine_660.Name = "_ctlLine_660"
        _ctlLine_660.Size = New System.Drawing.Size(768, 1)
        _ctlLine_660.TabIndex = 1640
        _ctlLine_661.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_661, CType(661, Short))
        _ctlLine_661.Location = New System.Drawing.Point(19, 888)
        _ctlLine_661.Name = "_ctlLine_661"
        _ctlLine_661.Size = New System.Drawing.Size(1, 16)
        _ctlLine_661.TabIndex = 1641
        _ctlLine_662.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_662, CType(662, Short))
        _ctlLine_662.Location = New System.Drawing.Point(192, 888)
        _ctlLine_662.Name = "_ctlLine_662"
        _ctlLine_662.Size = New System.Drawing.Size(1, 16)
        _ctlLine_662.TabIndex = 1642
        _ctlLine_663.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_663, CType(663, Short))
        _ctlLine_663.Location = New System.Drawing.Point(211, 888)
        _ctlLine_663.Name = "_ctlLine_663"
        _ctlLine_663.Size = New System.Drawing.Size(1, 16)
        _ctlLine_663.TabIndex = 1643
        _ctlLine_664.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_664, CType(664, Short))
        _ctlLine_664.Location = New System.Drawing.Point(230, 888)
        _ctlLine_664.Name = "_ctlLine_664"
        _ctlLine_664.Size = New System.Drawing.Size(1, 16)
        _ctlLine_664.TabIndex = 1644
        _ctlLine_665.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_665, CType(665, Short))
        _ctlLine_665.Location = New System.Drawing.Point(259, 888)
        _ctlLine_665.Name = "_ctlLine_665"
        _ctlLine_665.Size = New System.Drawing.Size(1, 16)
        _ctlLine_665.TabIndex = 1645
        _ctlLine_666.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_666, CType(666, Short))
        _ctlLine_666.Location = New System.Drawing.Point(317, 888)
        _ctlLine_666.Name = "_ctlLine_666"
        _ctlLine_666.Size = New System.Drawing.Size(1, 16)
        _ctlLine_666.TabIndex = 1646
        _ctlLine_667.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_667, CType(667, Short))
        _ctlLine_667.Location = New System.Drawing.Point(365, 888)
        _ctlLine_667.Name = "_ctlLine_667"
        _ctlLine_667.Size = New System.Drawing.Size(1, 16)
        _ctlLine_667.TabIndex = 1647
        _ctlLine_668.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_668, CType(668, Short))
        _ctlLine_668.Location = New System.Drawing.Point(422, 888)
        _ctlLine_668.Name = "_ctlLine_668"
        _ctlLine_668.Size = New System.Drawing.Size(1, 16)
        _ctlLine_668.TabIndex = 1648
        _ctlLine_669.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_669, CType(669, Short))
        _ctlLine_669.Location = New System.Drawing.Point(442, 888)
        _ctlLine_669.Name = "_ctlLine_669"
        _ctlLine_669.Size = New System.Drawing.Size(1, 16)
        _ctlLine_669.TabIndex = 1649
        _ctlLine_670.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_670, CType(670, Short))
        _ctlLine_670.Location = New System.Drawing.Point(461, 888)
        _ctlLine_670.Name = "_ctlLine_670"
        _ctlLine_670.Size = New System.Drawing.Size(1, 16)
        _ctlLine_670.TabIndex = 1650
        _ctlLine_671.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_671, CType(671, Short))
        _ctlLine_671.Location = New System.Drawing.Point(480, 888)
        _ctlLine_671.Name = "_ctlLine_671"
        _ctlLine_671.Size = New System.Drawing.Size(1, 16)
        _ctlLine_671.TabIndex = 1651
        _ctlLine_672.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_672, CType(672, Short))
        _ctlLine_672.Location = New System.Drawing.Point(538, 888)
        _ctlLine_672.Name = "_ctlLine_672"
        _ctlLine_672.Size = New System.Drawing.Size(1, 16)
        _ctlLine_672.TabIndex = 1652
        _ctlLine_673.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_673, CType(673, Short))
        _ctlLine_673.Location = New System.Drawing.Point(682, 888)
        _ctlLine_673.Name = "_ctlLine_673"
        _ctlLine_673.Size = New System.Drawing.Size(1, 16)
        _ctlLine_673.TabIndex = 1653
        _ctlLine_674.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_674, CType(674, Short))
        _ctlLine_674.Location = New System.Drawing.Point(0, 904)
        _ctlLine_674.Name = "_ctlLine_674"
        _ctlLine_674.Size = New System.Drawing.Size(768, 1)
        _ctlLine_674.TabIndex = 1654
        _ctlLine_675.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_675, CType(675, Short))
        _ctlLine_675.Location = New System.Drawing.Point(0, 920)
        _ctlLine_675.Name = "_ctlLine_675"
        _ctlLine_675.Size = New System.Drawing.Size(768, 1)
        _ctlLine_675.TabIndex = 1655
        _ctlLine_676.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_676, CType(676, Short))
        _ctlLine_676.Location = New System.Drawing.Point(0, 920)
        _ctlLine_676.Name = "_ctlLine_676"
        _ctlLine_676.Size = New System.Drawing.Size(1, 48)
        _ctlLine_676.TabIndex = 1656
        _ctlLine_677.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_677, CType(677, Short))
        _ctlLine_677.Location = New System.Drawing.Point(0, 968)
        _ctlLine_677.Name = "_ctlLine_677"
        _ctlLine_677.Size = New System.Drawing.Size(1, 17)
        _ctlLine_677.TabIndex = 1657
        _ctlLine_678.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_678, CType(678, Short))
        _ctlLine_678.Location = New System.Drawing.Point(768, 920)
        _ctlLine_678.Name = "_ctlLine_678"
        _ctlLine_678.Size = New System.Drawing.Size(1, 48)
        _ctlLine_678.TabIndex = 1658
        _ctlLine_679.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_679, CType(679, Short))
        _ctlLine_679.Location = New System.Drawing.Point(768, 968)
        _ctlLine_679.Name = "_ctlLine_679"
        _ctlLine_679.Size = New System.Drawing.Size(1, 17)
        _ctlLine_679.TabIndex = 1659
        _ctlLine_680.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_680, CType(680, Short))
        _ctlLine_680.Location = New System.Drawing.Point(0, 984)
        _ctlLine_680.Name = "_ctlLine_680"
        _ctlLine_680.Size = New System.Drawing.Size(768, 1)
        _ctlLine_680.TabIndex = 1660
        _ctlLine_681.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_681, CType(681, Short))
        _ctlLine_681.Location = New System.Drawing.Point(452, 920)
        _ctlLine_681.Name = "_ctlLine_681"
        _ctlLine_681.Size = New System.Drawing.Size(20, 1)
        _ctlLine_681.TabIndex = 1661
        _ctlLine_682.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_682, CType(682, Short))
        _ctlLine_682.Location = New System.Drawing.Point(452, 920)
        _ctlLine_682.Name = "_ctlLine_682"
        _ctlLine_682.Size = New System.Drawing.Size(1, 17)
        _ctlLine_682.TabIndex = 1662
        _ctlLine_683.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_683, CType(683, Short))
        _ctlLine_683.Location = New System.Drawing.Point(471, 920)
        _ctlLine_683.Name = "_ctlLine_683"
        _ctlLine_683.Size = New System.Drawing.Size(1, 17)
        _ctlLine_683.TabIndex = 1663
        _ctlLine_684.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_684, CType(684, Short))
        _ctlLine_684.Location = New System.Drawing.Point(452, 936)
        _ctlLine_684.Name = "_ctlLine_684"
        _ctlLine_684.Size = New System.Drawing.Size(20, 1)
        _ctlLine_684.TabIndex = 1664
        _ctlLine_685.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_685, CType(685, Short))
        _ctlLine_685.Location = New System.Drawing.Point(499, 920)
        _ctlLine_685.Name = "_ctlLine_685"
        _ctlLine_685.Size = New System.Drawing.Size(20, 1)
        _ctlLine_685.TabIndex = 1665
        _ctlLine_686.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_686, CType(686, Short))
        _ctlLine_686.Location = New System.Drawing.Point(499, 920)
        _ctlLine_686.Name = "_ctlLine_686"
        _ctlLine_686.Size = New System.Drawing.Size(1, 17)
        _ctlLine_686.TabIndex = 1666
        _ctlLine_687.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_687, CType(687, Short))
        _ctlLine_687.Location = New System.Drawing.Point(518, 920)
        _ctlLine_687.Name = "_ctlLine_687"
        _ctlLine_687.Size = New System.Drawing.Size(1, 17)
        _ctlLine_687.TabIndex = 1667
        _ctlLine_688.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_688, CType(688, Short))
        _ctlLine_688.Location = New System.Drawing.Point(499, 936)
        _ctlLine_688.Name = "_ctlLine_688"
        _ctlLine_688.Size = New System.Drawing.Size(20, 1)
        _ctlLine_688.TabIndex = 1668
        _ctlLine_689.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_689, CType(689, Short))
        _ctlLine_689.Location = New System.Drawing.Point(0, 936)
        _ctlLine_689.Name = "_ctlLine_689"
        _ctlLine_689.Size = New System.Drawing.Size(768, 1)
        _ctlLine_689.TabIndex = 1669
        _ctlLine_690.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_690, CType(690, Short))
        _ctlLine_690.Location = New System.Drawing.Point(29, 936)
        _ctlLine_690.Name = "_ctlLine_690"
        _ctlLine_690.Size = New System.Drawing.Size(1, 16)
        _ctlLine_690.TabIndex = 1670
        _ctlLine_691.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_691, CType(691, Short))
        _ctlLine_691.Location = New System.Drawing.Point(130, 936)
        _ctlLine_691.Name = "_ctlLine_691"
        _ctlLine_691.Size = New System.Drawing.Size(1, 16)
        _ctlLine_691.TabIndex = 1671
        _ctlLine_692.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_692, CType(692, Short))
        _ctlLine_692.Location = New System.Drawing.Point(384, 934)
        _ctlLine_692.Name = "_ctlLine_692"
        _ctlLine_692.Size = New System.Drawing.Size(20, 1)
        _ctlLine_692.TabIndex = 1672
        _ctlLine_693.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_693, CType(693, Short))
        _ctlLine_693.Location = New System.Drawing.Point(533, 936)
        _ctlLine_693.Name = "_ctlLine_693"
        _ctlLine_693.Size = New System.Drawing.Size(1, 16)
        _ctlLine_693.TabIndex = 1673
        _ctlLine_694.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_694, CType(694, Short))
        _ctlLine_694.Location = New System.Drawing.Point(653, 936)
        _ctlLine_694.Name = "_ctlLine_694"
        _ctlLine_694.Size = New System.Drawing.Size(1, 16)
        _ctlLine_694.TabIndex = 1674
        _ctlLine_695.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_695, CType(695, Short))
        _ctlLine_695.Location = New System.Drawing.Point(701, 936)
        _ctlLine_695.Name = "_ctlLine_695"
        _ctlLine_695.Size = New System.Drawing.Size(1, 16)
        _ctlLine_695.TabIndex = 1675
        _ctlLine_696.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_696, CType(696, Short))
        _ctlLine_696.Location = New System.Drawing.Point(677, 944)
        _ctlLine_696.Name = "_ctlLine_696"
        _ctlLine_696.Size = New System.Drawing.Size(1, 8)
        _ctlLine_696.TabIndex = 1676
        _ctlLine_697.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_697, CType(697, Short))
        _ctlLine_697.Location = New System.Drawing.Point(0, 952)
        _ctlLine_697.Name = "_ctlLine_697"
        _ctlLine_697.Size = New System.Drawing.Size(768, 1)
        _ctlLine_697.TabIndex = 1677
        _ctlLine_698.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_698, CType(698, Short))
        _ctlLine_698.Location = New System.Drawing.Point(29, 952)
        _ctlLine_698.Name = "_ctlLine_698"
        _ctlLine_698.Size = New System.Drawing.Size(1, 17)
        _ctlLine_698.TabIndex = 1678
        _ctlLine_699.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_699, CType(699, Short))
        _ctlLine_699.Location = New System.Drawing.Point(130, 952)
        _ctlLine_699.Name = "_ctlLine_699"
        _ctlLine_699.Size = New System.Drawing.Size(1, 17)
        _ctlLine_699.TabIndex = 1679
        _ctlLine_700.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_700, CType(700, Short))
        _ctlLine_700.Location = New System.Drawing.Point(533, 952)
        _ctlLine_700.Name = "_ctlLine_700"
        _ctlLine_700.Size = New System.Drawing.Size(1, 17)
    End Sub
#End Region
End Class
