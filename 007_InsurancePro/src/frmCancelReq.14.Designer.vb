Partial Class frmCancelReq
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._ctlLine_109.Location = New System.Drawing.Point(17, 557)
		Me._ctlLine_109.Name = "_ctlLine_109"
		Me._ctlLine_109.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_109.TabIndex = 557
		Me._ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_110, CType(110, Short))
		Me._ctlLine_110.Location = New System.Drawing.Point(37, 557)
		Me._ctlLine_110.Name = "_ctlLine_110"
		Me._ctlLine_110.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_110.TabIndex = 558
		Me._ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_111, CType(111, Short))
		Me._ctlLine_111.Location = New System.Drawing.Point(133, 557)
		Me._ctlLine_111.Name = "_ctlLine_111"
		Me._ctlLine_111.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_111.TabIndex = 559
		Me._ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_112, CType(112, Short))
		Me._ctlLine_112.Location = New System.Drawing.Point(152, 557)
		Me._ctlLine_112.Name = "_ctlLine_112"
		Me._ctlLine_112.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_112.TabIndex = 560
		Me._ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_113, CType(113, Short))
		Me._ctlLine_113.Location = New System.Drawing.Point(238, 557)
		Me._ctlLine_113.Name = "_ctlLine_113"
		Me._ctlLine_113.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_113.TabIndex = 561
		Me._ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_114, CType(114, Short))
		Me._ctlLine_114.Location = New System.Drawing.Point(257, 557)
		Me._ctlLine_114.Name = "_ctlLine_114"
		Me._ctlLine_114.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_114.TabIndex = 562
		Me._ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_115, CType(115, Short))
		Me._ctlLine_115.Location = New System.Drawing.Point(406, 557)
		Me._ctlLine_115.Name = "_ctlLine_115"
		Me._ctlLine_115.Size = New System.Drawing.Size(269, 1)
		Me._ctlLine_115.TabIndex = 563
		Me._ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_116, CType(116, Short))
		Me._ctlLine_116.Location = New System.Drawing.Point(685, 557)
		Me._ctlLine_116.Name = "_ctlLine_116"
		Me._ctlLine_116.Size = New System.Drawing.Size(77, 1)
		Me._ctlLine_116.TabIndex = 564
		Me._ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_117, CType(117, Short))
		Me._ctlLine_117.Location = New System.Drawing.Point(17, 573)
		Me._ctlLine_117.Name = "_ctlLine_117"
		Me._ctlLine_117.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_117.TabIndex = 565
		Me._ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_118, CType(118, Short))
		Me._ctlLine_118.Location = New System.Drawing.Point(133, 573)
		Me._ctlLine_118.Name = "_ctlLine_118"
		Me._ctlLine_118.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_118.TabIndex = 566
		Me._ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_119, CType(119, Short))
		Me._ctlLine_119.Location = New System.Drawing.Point(238, 573)
		Me._ctlLine_119.Name = "_ctlLine_119"
		Me._ctlLine_119.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_119.TabIndex = 567
		Me._ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_120, CType(120, Short))
		Me._ctlLine_120.Location = New System.Drawing.Point(13, 605)
		Me._ctlLine_120.Name = "_ctlLine_120"
		Me._ctlLine_120.Size = New System.Drawing.Size(375, 1)
		Me._ctlLine_120.TabIndex = 568
		Me._ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_121, CType(121, Short))
		Me._ctlLine_121.Location = New System.Drawing.Point(17, 605)
		Me._ctlLine_121.Name = "_ctlLine_121"
		Me._ctlLine_121.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_121.TabIndex = 569
		Me._ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_122, CType(122, Short))
		Me._ctlLine_122.Location = New System.Drawing.Point(37, 605)
		Me._ctlLine_122.Name = "_ctlLine_122"
		Me._ctlLine_122.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_122.TabIndex = 570
		Me._ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_123, CType(123, Short))
		Me._ctlLine_123.Location = New System.Drawing.Point(133, 605)
		Me._ctlLine_123.Name = "_ctlLine_123"
		Me._ctlLine_123.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_123.TabIndex = 571
		Me._ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_124, CType(124, Short))
		Me._ctlLine_124.Location = New System.Drawing.Point(152, 605)
		Me._ctlLine_124.Name = "_ctlLine_124"
		Me._ctlLine_124.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_124.TabIndex = 572
		Me._ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_125, CType(125, Short))
		Me._ctlLine_125.Location = New System.Drawing.Point(238, 605)
		Me._ctlLine_125.Name = "_ctlLine_125"
		Me._ctlLine_125.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_125.TabIndex = 573
		Me._ctlLine_126.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_126, CType(126, Short))
		Me._ctlLine_126.Location = New System.Drawing.Point(257, 605)
		Me._ctlLine_126.Name = "_ctlLine_126"
		Me._ctlLine_126.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_126.TabIndex = 574
		Me._ctlLine_127.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_127, CType(127, Short))
		Me._ctlLine_127.Location = New System.Drawing.Point(406, 605)
		Me._ctlLine_127.Name = "_ctlLine_127"
		Me._ctlLine_127.Size = New System.Drawing.Size(269, 1)
		Me._ctlLine_127.TabIndex = 575
		Me._ctlLine_128.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_128, CType(128, Short))
		Me._ctlLine_128.Location = New System.Drawing.Point(685, 605)
		Me._ctlLine_128.Name = "_ctlLine_128"
		Me._ctlLine_128.Size = New System.Drawing.Size(77, 1)
		Me._ctlLine_128.TabIndex = 576
		Me._ctlLine_129.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_129, CType(129, Short))
		Me._ctlLine_129.Location = New System.Drawing.Point(17, 621)
		Me._ctlLine_129.Name = "_ctlLine_129"
		Me._ctlLine_129.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_129.TabIndex = 577
		Me._ctlLine_130.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_130, CType(130, Short))
		Me._ctlLine_130.Location = New System.Drawing.Point(133, 621)
		Me._ctlLine_130.Name = "_ctlLine_130"
		Me._ctlLine_130.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_130.TabIndex = 578
		Me._ctlLine_131.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_131, CType(131, Short))
		Me._ctlLine_131.Location = New System.Drawing.Point(238, 621)
		Me._ctlLine_131.Name = "_ctlLine_131"
		Me._ctlLine_131.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_131.TabIndex = 579
		Me._ctlLine_132.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_132, CType(132, Short))
		Me._ctlLine_132.Location = New System.Drawing.Point(3, 637)
		Me._ctlLine_132.Name = "_ctlLine_132"
		Me._ctlLine_132.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_132.TabIndex = 580
		Me._ctlLine_133.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_133, CType(133, Short))
		Me._ctlLine_133.Location = New System.Drawing.Point(3, 685)
		Me._ctlLine_133.Name = "_ctlLine_133"
		Me._ctlLine_133.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_133.TabIndex = 581
		Me._ctlLine_134.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_134, CType(134, Short))
		Me._ctlLine_134.Location = New System.Drawing.Point(3, 637)
		Me._ctlLine_134.Name = "_ctlLine_134"
		Me._ctlLine_134.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_134.TabIndex = 582
		Me._ctlLine_135.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_135, CType(135, Short))
		Me._ctlLine_135.Location = New System.Drawing.Point(3, 637)
		Me._ctlLine_135.Name = "_ctlLine_135"
		Me._ctlLine_135.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_135.TabIndex = 583
		Me._ctlLine_136.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_136, CType(136, Short))
		Me._ctlLine_136.Location = New System.Drawing.Point(3, 685)
		Me._ctlLine_136.Name = "_ctlLine_136"
		Me._ctlLine_136.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_136.TabIndex = 584
		Me._ctlLine_137.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_137, CType(137, Short))
		Me._ctlLine_137.Location = New System.Drawing.Point(3, 733)
		Me._ctlLine_137.Name = "_ctlLine_137"
		Me._ctlLine_137.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_137.TabIndex = 585
		Me._ctlLine_138.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_138, CType(138, Short))
		Me._ctlLine_138.Location = New System.Drawing.Point(3, 781)
		Me._ctlLine_138.Name = "_ctlLine_138"
		Me._ctlLine_138.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_138.TabIndex = 586
		Me._ctlLine_139.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_139, CType(139, Short))
		Me._ctlLine_139.Location = New System.Drawing.Point(3, 829)
		Me._ctlLine_139.Name = "_ctlLine_139"
		Me._ctlLine_139.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_139.TabIndex = 587
		Me._ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_140, CType(140, Short))
		Me._ctlLine_140.Location = New System.Drawing.Point(767, 637)
		Me._ctlLine_140.Name = "_ctlLine_140"
		Me._ctlLine_140.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_140.TabIndex = 588
		Me._ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_141, CType(141, Short))
		Me._ctlLine_141.Location = New System.Drawing.Point(767, 685)
		Me._ctlLine_141.Name = "_ctlLine_141"
		Me._ctlLine_141.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_141.TabIndex = 589
		Me._ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_142, CType(142, Short))
		Me._ctlLine_142.Location = New System.Drawing.Point(767, 733)
		Me._ctlLine_142.Name = "_ctlLine_142"
		Me._ctlLine_142.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_142.TabIndex = 590
		Me._ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_143, CType(143, Short))
		Me._ctlLine_143.Location = New System.Drawing.Point(767, 781)
		Me._ctlLine_143.Name = "_ctlLine_143"
		Me._ctlLine_143.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_143.TabIndex = 591
		Me._ctlLine_144.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_144, CType(144, Short))
		Me._ctlLine_144.Location = New System.Drawing.Point(767, 829)
		Me._ctlLine_144.Name = "_ctlLine_144"
		Me._ctlLine_144.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_144.TabIndex = 592
		Me._ctlLine_146.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_146, CType(146, Short))
		Me._ctlLine_146.Location = New System.Drawing.Point(382, 637)
		Me._ctlLine_146.Name = "_ctlLine_146"
		Me._ctlLine_146.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_146.TabIndex = 593
		Me._ctlLine_147.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_147, CType(147, Short))
		Me._ctlLine_147.Location = New System.Drawing.Point(382, 685)
		Me._ctlLine_147.Name = "_ctlLine_147"
		Me._ctlLine_147.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_147.TabIndex = 594
		Me._ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_148, CType(148, Short))
		Me._ctlLine_148.Location = New System.Drawing.Point(382, 733)
		Me._ctlLine_148.Name = "_ctlLine_148"
		Me._ctlLine_148.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_148.TabIndex = 595
		Me._ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_149, CType(149, Short))
		Me._ctlLine_149.Location = New System.Drawing.Point(3, 653)
		Me._ctlLine_149.Name = "_ctlLine_149"
		Me._ctlLine_149.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_149.TabIndex = 596
		Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_150, CType(150, Short))
		Me._ctlLine_150.Location = New System.Drawing.Point(27, 653)
		Me._ctlLine_150.Name = "_ctlLine_150"
		Me._ctlLine_150.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_150.TabIndex = 597
		Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_151, CType(151, Short))
		Me._ctlLine_151.Location = New System.Drawing.Point(142, 653)
		Me._ctlLine_151.Name = "_ctlLine_151"
		Me._ctlLine_151.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_151.TabIndex = 598
		Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_152, CType(152, Short))
		Me._ctlLine_152.Location = New System.Drawing.Point(142, 653)
		Me._ctlLine_152.Name = "_ctlLine_152"
		Me._ctlLine_152.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_152.TabIndex = 599
		Me._ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_153, CType(153, Short))
		Me._ctlLine_153.Location = New System.Drawing.Point(161, 653)
		Me._ctlLine_153.Name = "_ctlLine_153"
		Me._ctlLine_153.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_153.TabIndex = 600
		Me._ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_154, CType(154, Short))
		Me._ctlLine_154.Location = New System.Drawing.Point(3, 669)
		Me._ctlLine_154.Name = "_ctlLine_154"
		Me._ctlLine_154.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_154.TabIndex = 601
		Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_155, CType(155, Short))
		Me._ctlLine_155.Location = New System.Drawing.Point(142, 669)
		Me._ctlLine_155.Name = "_ctlLine_155"
		Me._ctlLine_155.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_155.TabIndex = 602
		Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_156, CType(156, Short))
		Me._ctlLine_156.Location = New System.Drawing.Point(382, 669)
		Me._ctlLine_156.Name = "_ctlLine_156"
		Me._ctlLine_156.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_156.TabIndex = 603
		Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_157, CType(157, Short))
		Me._ctlLine_157.Location = New System.Drawing.Point(401, 669)
		Me._ctlLine_157.Name = "_ctlLine_157"
		Me._ctlLine_157.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_157.TabIndex = 604
		Me._ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_158, CType(158, Short))
		Me._ctlLine_158.Location = New System.Drawing.Point(579, 669)
		Me._ctlLine_158.Name = "_ctlLine_158"
		Me._ctlLine_158.Size = New System.Drawing.Size(188, 1)
		Me._ctlLine_158.TabIndex = 605
		Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_159, CType(159, Short))
		Me._ctlLine_159.Location = New System.Drawing.Point(579, 669)
		Me._ctlLine_159.Name = "_ctlLine_159"
		Me._ctlLine_159.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_159.TabIndex = 606
		Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_160, CType(160, Short))
		Me._ctlLine_160.Location = New System.Drawing.Point(579, 717)
		Me._ctlLine_160.Name = "_ctlLine_160"
		Me._ctlLine_160.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_160.TabIndex = 607
		Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_161, CType(161, Short))
		Me._ctlLine_161.Location = New System.Drawing.Point(3, 685)
		Me._ctlLine_161.Name = "_ctlLine_161"
		Me._ctlLine_161.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_161.TabIndex = 608
		Me._ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_162, CType(162, Short))
		Me._ctlLine_162.Location = New System.Drawing.Point(382, 685)
		Me._ctlLine_162.Name = "_ctlLine_162"
		Me._ctlLine_162.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_162.TabIndex = 609
		Me._ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_163, CType(163, Short))
		Me._ctlLine_163.Location = New System.Drawing.Point(3, 701)
		Me._ctlLine_163.Name = "_ctlLine_163"
		Me._ctlLine_163.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_163.TabIndex = 610
		Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_164, CType(164, Short))
		Me._ctlLine_164.Location = New System.Drawing.Point(3, 701)
		Me._ctlLine_164.Name = "_ctlLine_164"
		Me._ctlLine_164.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_164.TabIndex = 611
		Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_165, CType(165, Short))
		Me._ctlLine_165.Location = New System.Drawing.Point(382, 701)
		Me._ctlLine_165.Name = "_ctlLine_165"
		Me._ctlLine_165.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_165.TabIndex = 612
		Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_166, CType(166, Short))
		Me._ctlLine_166.Location = New System.Drawing.Point(579, 701)
		Me._ctlLine_166.Name = "_ctlLine_166"
		Me._ctlLine_166.Size = New System.Drawing.Size(188, 1)
		Me._ctlLine_166.TabIndex = 613
		Me._ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_167, CType(167, Short))
		Me._ctlLine_167.Location = New System.Drawing.Point(382, 717)
		Me._ctlLine_167.Name = "_ctlLine_167"
		Me._ctlLine_167.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_167.TabIndex = 614
		Me._ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_168, CType(168, Short))
		Me._ctlLine_168.Location = New System.Drawing.Point(3, 733)
		Me._ctlLine_168.Name = "_ctlLine_168"
		Me._ctlLine_168.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_168.TabIndex = 615
		Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_169, CType(169, Short))
		Me._ctlLine_169.Location = New System.Drawing.Point(3, 733)
		Me._ctlLine_169.Name = "_ctlLine_169"
		Me._ctlLine_169.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_169.TabIndex = 616
		Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_170, CType(170, Short))
		Me._ctlLine_170.Location = New System.Drawing.Point(296, 733)
		Me._ctlLine_170.Name = "_ctlLine_170"
		Me._ctlLine_170.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_170.TabIndex = 617
		Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_171, CType(171, Short))
		Me._ctlLine_171.Location = New System.Drawing.Point(579, 733)
		Me._ctlLine_171.Name = "_ctlLine_171"
		Me._ctlLine_171.Size = New System.Drawing.Size(188, 1)
		Me._ctlLine_171.TabIndex = 618
		Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_172, CType(172, Short))
		Me._ctlLine_172.Location = New System.Drawing.Point(382, 749)
		Me._ctlLine_172.Name = "_ctlLine_172"
		Me._ctlLine_172.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_172.TabIndex = 619
		Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_173, CType(173, Short))
		Me._ctlLine_173.Location = New System.Drawing.Point(401, 749)
		Me._ctlLine_173.Name = "_ctlLine_173"
		Me._ctlLine_173.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_173.TabIndex = 620
		Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_174, CType(174, Short))
		Me._ctlLine_174.Location = New System.Drawing.Point(3, 765)
		Me._ctlLine_174.Name = "_ctlLine_174"
		Me._ctlLine_174.Size = New System.Drawing.Size(293, 1)
		Me._ctlLine_174.TabIndex = 621
		Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_175, CType(175, Short))
		Me._ctlLine_175.Location = New System.Drawing.Point(296, 765)
		Me._ctlLine_175.Name = "_ctlLine_175"
		Me._ctlLine_175.Size = New System.Drawing.Size(87, 1)
		Me._ctlLine_175.TabIndex = 622
		Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_176, CType(176, Short))
		Me._ctlLine_176.Location = New System.Drawing.Point(382, 765)
		Me._ctlLine_176.Name = "_ctlLine_176"
		Me._ctlLine_176.Size = New System.Drawing.Size(383, 1)
		Me._ctlLine_176.TabIndex = 623
		Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_177, CType(177, Short))
		Me._ctlLine_177.Location = New System.Drawing.Point(3, 829)
		Me._ctlLine_177.Name = "_ctlLine_177"
		Me._ctlLine_177.Size = New System.Drawing.Size(762, 1)
		Me._ctlLine_177.TabIndex = 624
		Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_178, CType(178, Short))
		Me._ctlLine_178.Location = New System.Drawing.Point(3, 877)
		Me._ctlLine_178.Name = "_ctlLine_178"
		Me._ctlLine_178.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_178.TabIndex = 625
		Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_179, CType(179, Short))
		Me._ctlLine_179.Location = New System.Drawing.Point(3, 893)
		Me._ctlLine_179.Name = "_ctlLine_179"
		Me._ctlLine_179.Size = New System.Drawing.Size(762, 1)
		Me._ctlLine_179.TabIndex = 626
		Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_180, CType(180, Short))
		Me._ctlLine_180.Location = New System.Drawing.Point(3, 893)
		Me._ctlLine_180.Name = "_ctlLine_180"
		Me._ctlLine_180.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_180.TabIndex = 627
		Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_181, CType(181, Short))
		Me._ctlLine_181.Location = New System.Drawing.Point(3, 941)
		Me._ctlLine_181.Name = "_ctlLine_181"
		Me._ctlLine_181.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_181.TabIndex = 628
		Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_182, CType(182, Short))
		Me._ctlLine_182.Location = New System.Drawing.Point(767, 893)
		Me._ctlLine_182.Name = "_ctlLine_182"
		Me._ctlLine_182.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_182.TabIndex = 629
		Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_184, CType(184, Short))
		Me._ctlLine_184.Location = New System.Drawing.Point(3, 989)
		Me._ctlLine_184.Name = "_ctlLine_184"
		Me._ctlLine_184.Size = New System.Drawing.Size(765, 1)
		Me._ctlLine_184.TabIndex = 630
		Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_185, CType(185, Short))
		Me._ctlLine_185.Location = New System.Drawing.Point(382, 893)
		Me._ctlLine_185.Name = "_ctlLine_185"
		Me._ctlLine_185.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_185.TabIndex = 631
		Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_186, CType(186, Short))
		Me._ctlLine_186.Location = New System.Drawing.Point(382, 941)
		Me._ctlLine_186.Name = "_ctlLine_186"
		Me._ctlLine_186.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_186.TabIndex = 632
		Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_187, CType(187, Short))
		Me._ctlLine_187.Location = New System.Drawing.Point(401, 893)
		Me._ctlLine_187.Name = "_ctlLine_187"
		Me._ctlLine_187.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_187.TabIndex = 633
		Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_188, CType(188, Short))
		Me._ctlLine_188.Location = New System.Drawing.Point(401, 941)
		Me._ctlLine_188.Name = "_ctlLine_188"
		Me._ctlLine_188.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_188.TabIndex = 634
		Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_189, CType(189, Short))
		Me._ctlLine_189.Location = New System.Drawing.Point(488, 893)
		Me._ctlLine_189.Name = "_ctlLine_189"
		Me._ctlLine_189.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_189.TabIndex = 635
		Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_190, CType(190, Short))
		Me._ctlLine_190.Location = New System.Drawing.Point(488, 941)
		Me._ctlLine_190.Name = "_ctlLine_190"
		Me._ctlLine_190.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_190.TabIndex = 636
		Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_191, CType(191, Short))
		Me._ctlLine_191.Location = New System.Drawing.Point(507, 893)
		Me._ctlLine_191.Name = "_ctlLine_191"
		Me._ctlLine_191.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_191.TabIndex = 637
		Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_192, CType(192, Short))
		Me._ctlLine_192.Location = New System.Drawing.Point(507, 941)
		Me._ctlLine_192.Name = "_ctlLine_192"
		Me._ctlLine_192.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_192.TabIndex = 638
		Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_193, CType(193, Short))
		Me._ctlLine_193.Location = New System.Drawing.Point(382, 909)
		Me._ctlLine_193.Name = "_ctlLine_193"
		Me._ctlLine_193.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_193.TabIndex = 639
		Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_194, CType(194, Short))
		Me._ctlLine_194.Location = New System.Drawing.Point(488, 909)
		Me._ctlLine_194.Name = "_ctlLine_194"
		Me._ctlLine_194.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_194.TabIndex = 640
		Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_195, CType(195, Short))
		Me._ctlLine_195.Location = New System.Drawing.Point(382, 925)
		Me._ctlLine_195.Name = "_ctlLine_195"
		Me._ctlLine_195.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_195.TabIndex = 641
		Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_196, CType(196, Short))
		Me._ctlLine_196.Location = New System.Drawing.Point(488, 925)
		Me._ctlLine_196.Name = "_ctlLine_196"
		Me._ctlLine_196.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_196.TabIndex = 642
		Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_197, CType(197, Short))
		Me._ctlLine_197.Location = New System.Drawing.Point(382, 941)
		Me._ctlLine_197.Name = "_ctlLine_197"
		Me._ctlLine_197.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_197.TabIndex = 643
		Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_198, CType(198, Short))
		Me._ctlLine_198.Location = New System.Drawing.Point(488, 941)
		Me._ctlLine_198.Name = "_ctlLine_198"
		Me._ctlLine_198.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_198.TabIndex = 644
		Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_199, CType(199, Short))
		Me._ctlLine_199.Location = New System.Drawing.Point(382, 957)
		Me._ctlLine_199.Name = "_ctlLine_199"
		Me._ctlLine_199.Size = New System.Drawing.Size(383, 1)
		Me._ctlLine_199.TabIndex = 645
		Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_201, CType(201, Short))
		Me._ctlLine_201.Location = New System.Drawing.Point(382, 957)
		Me._ctlLine_201.Name = "_ctlLine_201"
		Me._ctlLine_201.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_201.TabIndex = 646
		Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_204, CType(204, Short))
		Me._ctlLine_204.Location = New System.Drawing.Point(675, 957)
		Me._ctlLine_204.Name = "_ctlLine_204"
		Me._ctlLine_204.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_204.TabIndex = 647
		Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_205, CType(205, Short))
		Me._ctlLine_205.Location = New System.Drawing.Point(70, 981)
		Me._ctlLine_205.Name = "_ctlLine_205"
		Me._ctlLine_205.Size = New System.Drawing.Size(1, 8)
		Me._ctlLine_205.TabIndex = 648
		Me._ctlLabel_7.AutoSize = True
		Me._ctlLabel_7.BackColor = System.Drawing.Color.White
		Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 15.75!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_7, CType(7, Short))
		Me._ctlLabel_7.Location = New System.Drawing.Point(19, 11)
		Me._ctlLabel_7.Name = "_ctlLabel_7"
		Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_7.Size = New System.Drawing.Size(86, 24)
		Me._ctlLabel_7.TabIndex = 6
		Me._ctlLabel_7.Text = "ACORD"
		Me._ctlLabel_8.AutoSize = True
		Me._ctlLabel_8.BackColor = System.Drawing.Color.White
		Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_8, CType(8, Short))
		Me._ctlLabel_8.Location = New System.Drawing.Point(118, 12)
		Me._ctlLabel_8.Name = "_ctlLabel_8"
		Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_8.Size = New System.Drawing.Size(491, 25)
		Me._ctlLabel_8.TabIndex = 7
		Me._ctlLabel_8.Text = "CANCELLATION REQUEST/POLICY RELEASE"
		Me._ctlLabel_9.AutoSize = True
		Me._ctlLabel_9.BackColor = System.Drawing.Color.White
		Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_9, CType(9, Short))
		Me._ctlLabel_9.Location = New System.Drawing.Point(296, 12)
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
		Me._ctlLabel_10.Location = New System.Drawing.Point(405, 12)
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
		Me._ctlLabel_11.Location = New System.Drawing.Point(420, 12)
		Me._ctlLabel_11.Name = "_ctlLabel_11"
		Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_11.Size = New System.Drawing.Size(0, 25)
		Me._ctlLabel_11.TabIndex = 10
		Me._ctlLabel_12.AutoSize = True
		Me._ctlLabel_12.BackColor = System.Drawing.Color.White
		Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_12, CType(12, Short))
		Me._ctlLabel_12.Location = New System.Drawing.Point(506, 12)
		Me._ctlLabel_12.Name = "_ctlLabel_12"
		Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_12.Size = New System.Drawing.Size(0, 25)
		Me._ctlLabel_12.TabIndex = 11
		Me._ctlLabel_13.AutoSize = True
		Me._ctlLabel_13.BackColor = System.Drawing.Color.White
		Me._ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
		Me._ctlLabel_13.Location = New System.Drawing.Point(681, 18)
		Me._ctlLabel_13.Name = "_ctlLabel_13"
		Me._ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_13.Size = New System.Drawing.Size(72, 10)
		Me._ctlLabel_13.TabIndex = 12
		Me._ctlLabel_13.Text = "DATE(MM/DD/YY)"
		Me._ctlLabel_14.AutoSize = True
		Me._ctlLabel_14.BackColor = System.Drawing.Color.White
		Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
		Me._ctlLabel_14.Location = New System.Drawing.Point(704, 18)
		Me._ctlLabel_14.Name = "_ctlLabel_14"
		Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_14.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_14.TabIndex = 13
		Me._ctlLabel_15.AutoSize = True
		Me._ctlLabel_15.BackColor = System.Drawing.Color.White
		Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
		Me._ctlLabel_15.Location = New System.Drawing.Point(707, 18)
		Me._ctlLabel_15.Name = "_ctlLabel_15"
		Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_15.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_15.TabIndex = 14
		Me._ctlLabel_16.AutoSize = True
		Me._ctlLabel_16.BackColor = System.Drawing.Color.White
		Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
		Me._ctlLabel_16.Location = New System.Drawing.Point(721, 18)
		Me._ctlLabel_16.Name = "_ctlLabel_16"
		Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_16.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_16.TabIndex = 15
		Me._ctlLabel_17.AutoSize = True
		Me._ctlLabel_17.BackColor = System.Drawing.Color.White
		Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_17, CType(17, Short))
		Me._ctlLabel_17.Location = New System.Drawing.Point(724, 18)
		Me._ctlLabel_17.Name = "_ctlLabel_17"
		Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_17.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_17.TabIndex = 16
		Me._ctlLabel_18.AutoSize = True
		Me._ctlLabel_18.BackColor = System.Drawing.Color.White
		Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_18, CType(18, Short))
		Me._ctlLabel_18.Location = New System.Drawing.Point(735, 18)
		Me._ctlLabel_18.Name = "_ctlLabel_18"
		Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_18.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_18.TabIndex = 17
		Me._ctlLabel_19.AutoSize = True
		Me._ctlLabel_19.BackColor = System.Drawing.Color.White
		Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_19, CType(19, Short))
		Me._ctlLabel_19.Location = New System.Drawing.Point(738, 18)
		Me._ctlLabel_19.Name = "_ctlLabel_19"
		Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_19.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_19.TabIndex = 18
		Me._ctlLabel_20.AutoSize = True
		Me._ctlLabel_20.BackColor = System.Drawing.Color.White
		Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_20, CType(20, Short))
		Me._ctlLabel_20.Location = New System.Drawing.Point(749, 18)
		Me._ctlLabel_20.Name = "_ctlLabel_20"
		Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_20.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_20.TabIndex = 19
		Me._ctlLabel_21.AutoSize = True
		Me._ctlLabel_21.BackColor = System.Drawing.Color.White
		Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_21, CType(21, Short))
		Me._ctlLabel_21.Location = New System.Drawing.Point(94, 32)
		Me._ctlLabel_21.Name = "_ctlLabel_21"
		Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_21.Size = New System.Drawing.Size(12, 6)
		Me._ctlLabel_21.TabIndex = 20
		Me._ctlLabel_21.Text = "TM"
		Me._ctlLabel_22.AutoSize = True
		Me._ctlLabel_22.BackColor = System.Drawing.Color.White
		Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_22, CType(22, Short))
		Me._ctlLabel_22.Location = New System.Drawing.Point(8, 46)
		Me._ctlLabel_22.Name = "_ctlLabel_22"
		Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_22.Size = New System.Drawing.Size(51, 10)
		Me._ctlLabel_22.TabIndex = 21
		Me._ctlLabel_22.Text = "PRODUCER"
		Me._ctlLabel_23.AutoSize = True
		Me._ctlLabel_23.BackColor = System.Drawing.Color.White
		Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_23, CType(23, Short))
		Me._ctlLabel_23.Location = New System.Drawing.Point(152, 44)
		Me._ctlLabel_23.Name = "_ctlLabel_23"
		Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_23.Size = New System.Drawing.Size(33, 10)
		Me._ctlLabel_23.TabIndex = 22
		Me._ctlLabel_23.Text = "PHONE"
		Me._ctlLabel_24.AutoSize = True
		Me._ctlLabel_24.BackColor = System.Drawing.Color.White
		Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_24, CType(24, Short))
		Me._ctlLabel_24.Location = New System.Drawing.Point(392, 46)
		Me._ctlLabel_24.Name = "_ctlLabel_24"
		Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_24.Size = New System.Drawing.Size(129, 10)
		Me._ctlLabel_24.TabIndex = 23
		Me._ctlLabel_24.Text = "COMPANY NAME AND ADDRESS"
		Me._ctlLabel_25.AutoSize = True
		Me._ctlLabel_25.BackColor = System.Drawing.Color.White
		Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_25, CType(25, Short))
		Me._ctlLabel_25.Location = New System.Drawing.Point(434, 46)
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
		Me._ctlLabel_26.Location = New System.Drawing.Point(460, 46)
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
		Me._ctlLabel_27.Location = New System.Drawing.Point(480, 46)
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
		Me._ctlLabel_28.Location = New System.Drawing.Point(152, 52)
		Me._ctlLabel_28.Name = "_ctlLabel_28"
		Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_28.Size = New System.Drawing.Size(50, 10)
		Me._ctlLabel_28.TabIndex = 27
		Me._ctlLabel_28.Text = "(A/C,No,Ext):"
		Me._ctlLabel_29.AutoSize = True
		Me._ctlLabel_29.BackColor = System.Drawing.Color.White
		Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_29, CType(29, Short))
		Me._ctlLabel_29.Location = New System.Drawing.Point(154, 51)
		Me._ctlLabel_29.Name = "_ctlLabel_29"
		Me._ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_29.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_29.TabIndex = 28
		Me._ctlLabel_30.AutoSize = True
		Me._ctlLabel_30.BackColor = System.Drawing.Color.White
		Me._ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_30, CType(30, Short))
		Me._ctlLabel_30.Location = New System.Drawing.Point(160, 51)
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
		Me._ctlLabel_31.Location = New System.Drawing.Point(163, 51)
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
		Me._ctlLabel_32.Location = New System.Drawing.Point(168, 51)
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
		Me._ctlLabel_33.Location = New System.Drawing.Point(173, 51)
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
		Me._ctlLabel_34.Location = New System.Drawing.Point(183, 51)
		Me._ctlLabel_34.Name = "_ctlLabel_34"
		Me._ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_34.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_34.TabIndex = 33
		Me._ctlLabel_35.AutoSize = True
		Me._ctlLabel_35.BackColor = System.Drawing.Color.White
		Me._ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_35, CType(35, Short))
		Me._ctlLabel_35.Location = New System.Drawing.Point(189, 51)
		Me._ctlLabel_35.Name = "_ctlLabel_35"
		Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_35.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_35.TabIndex = 34
		Me._ctlLabel_36.AutoSize = True
		Me._ctlLabel_36.BackColor = System.Drawing.Color.White
		Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_36, CType(36, Short))
		Me._ctlLabel_36.Location = New System.Drawing.Point(200, 51)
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
		Me._ctlLabel_37.Location = New System.Drawing.Point(203, 51)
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
		Me._ctlLabel_38.Location = New System.Drawing.Point(584, 49)
		Me._ctlLabel_38.Name = "_ctlLabel_38"
		Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_38.Size = New System.Drawing.Size(51, 10)
		Me._ctlLabel_38.TabIndex = 37
		Me._ctlLabel_38.Text = "NAIC CODE:"
		Me._ctlLabel_39.AutoSize = True
		Me._ctlLabel_39.BackColor = System.Drawing.Color.White
		Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_39, CType(39, Short))
		Me._ctlLabel_39.Location = New System.Drawing.Point(606, 49)
		Me._ctlLabel_39.Name = "_ctlLabel_39"
		Me._ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_39.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_39.TabIndex = 38
		Me._ctlLabel_40.AutoSize = True
		Me._ctlLabel_40.BackColor = System.Drawing.Color.White
		Me._ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_40, CType(40, Short))
		Me._ctlLabel_40.Location = New System.Drawing.Point(627, 49)
		Me._ctlLabel_40.Name = "_ctlLabel_40"
		Me._ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_40.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_40.TabIndex = 39
		Me._ctlLabel_41.AutoSize = True
		Me._ctlLabel_41.BackColor = System.Drawing.Color.White
	End Sub
#End Region 
End Class
