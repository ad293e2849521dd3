Partial Class frmBinder
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_150, CType(150, Short))
		Me._ctlLine_150.Location = New System.Drawing.Point(0, 429)
		Me._ctlLine_150.Name = "_ctlLine_150"
		Me._ctlLine_150.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_150.TabIndex = 664
		Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_151, CType(151, Short))
		Me._ctlLine_151.Location = New System.Drawing.Point(538, 429)
		Me._ctlLine_151.Name = "_ctlLine_151"
		Me._ctlLine_151.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_151.TabIndex = 665
		Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_152, CType(152, Short))
		Me._ctlLine_152.Location = New System.Drawing.Point(0, 445)
		Me._ctlLine_152.Name = "_ctlLine_152"
		Me._ctlLine_152.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_152.TabIndex = 666
		Me._ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_153, CType(153, Short))
		Me._ctlLine_153.Location = New System.Drawing.Point(29, 445)
		Me._ctlLine_153.Name = "_ctlLine_153"
		Me._ctlLine_153.Size = New System.Drawing.Size(144, 1)
		Me._ctlLine_153.TabIndex = 667
		Me._ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_154, CType(154, Short))
		Me._ctlLine_154.Location = New System.Drawing.Point(538, 445)
		Me._ctlLine_154.Name = "_ctlLine_154"
		Me._ctlLine_154.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_154.TabIndex = 668
		Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_155, CType(155, Short))
		Me._ctlLine_155.Location = New System.Drawing.Point(0, 461)
		Me._ctlLine_155.Name = "_ctlLine_155"
		Me._ctlLine_155.Size = New System.Drawing.Size(178, 1)
		Me._ctlLine_155.TabIndex = 669
		Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_156, CType(156, Short))
		Me._ctlLine_156.Location = New System.Drawing.Point(0, 461)
		Me._ctlLine_156.Name = "_ctlLine_156"
		Me._ctlLine_156.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_156.TabIndex = 670
		Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_157, CType(157, Short))
		Me._ctlLine_157.Location = New System.Drawing.Point(0, 509)
		Me._ctlLine_157.Name = "_ctlLine_157"
		Me._ctlLine_157.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_157.TabIndex = 671
		Me._ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_158, CType(158, Short))
		Me._ctlLine_158.Location = New System.Drawing.Point(0, 557)
		Me._ctlLine_158.Name = "_ctlLine_158"
		Me._ctlLine_158.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_158.TabIndex = 672
		Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_159, CType(159, Short))
		Me._ctlLine_159.Location = New System.Drawing.Point(178, 461)
		Me._ctlLine_159.Name = "_ctlLine_159"
		Me._ctlLine_159.Size = New System.Drawing.Size(360, 1)
		Me._ctlLine_159.TabIndex = 673
		Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_160, CType(160, Short))
		Me._ctlLine_160.Location = New System.Drawing.Point(178, 461)
		Me._ctlLine_160.Name = "_ctlLine_160"
		Me._ctlLine_160.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_160.TabIndex = 674
		Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_161, CType(161, Short))
		Me._ctlLine_161.Location = New System.Drawing.Point(178, 509)
		Me._ctlLine_161.Name = "_ctlLine_161"
		Me._ctlLine_161.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_161.TabIndex = 675
		Me._ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_162, CType(162, Short))
		Me._ctlLine_162.Location = New System.Drawing.Point(178, 557)
		Me._ctlLine_162.Name = "_ctlLine_162"
		Me._ctlLine_162.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_162.TabIndex = 676
		Me._ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_163, CType(163, Short))
		Me._ctlLine_163.Location = New System.Drawing.Point(538, 461)
		Me._ctlLine_163.Name = "_ctlLine_163"
		Me._ctlLine_163.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_163.TabIndex = 677
		Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_164, CType(164, Short))
		Me._ctlLine_164.Location = New System.Drawing.Point(538, 461)
		Me._ctlLine_164.Name = "_ctlLine_164"
		Me._ctlLine_164.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_164.TabIndex = 678
		Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_165, CType(165, Short))
		Me._ctlLine_165.Location = New System.Drawing.Point(538, 509)
		Me._ctlLine_165.Name = "_ctlLine_165"
		Me._ctlLine_165.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_165.TabIndex = 679
		Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_166, CType(166, Short))
		Me._ctlLine_166.Location = New System.Drawing.Point(538, 557)
		Me._ctlLine_166.Name = "_ctlLine_166"
		Me._ctlLine_166.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_166.TabIndex = 680
		Me._ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_167, CType(167, Short))
		Me._ctlLine_167.Location = New System.Drawing.Point(662, 461)
		Me._ctlLine_167.Name = "_ctlLine_167"
		Me._ctlLine_167.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_167.TabIndex = 681
		Me._ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_168, CType(168, Short))
		Me._ctlLine_168.Location = New System.Drawing.Point(662, 509)
		Me._ctlLine_168.Name = "_ctlLine_168"
		Me._ctlLine_168.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_168.TabIndex = 682
		Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_169, CType(169, Short))
		Me._ctlLine_169.Location = New System.Drawing.Point(662, 557)
		Me._ctlLine_169.Name = "_ctlLine_169"
		Me._ctlLine_169.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_169.TabIndex = 683
		Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_170, CType(170, Short))
		Me._ctlLine_170.Location = New System.Drawing.Point(0, 477)
		Me._ctlLine_170.Name = "_ctlLine_170"
		Me._ctlLine_170.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_170.TabIndex = 684
		Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_171, CType(171, Short))
		Me._ctlLine_171.Location = New System.Drawing.Point(24, 477)
		Me._ctlLine_171.Name = "_ctlLine_171"
		Me._ctlLine_171.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_171.TabIndex = 685
		Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_172, CType(172, Short))
		Me._ctlLine_172.Location = New System.Drawing.Point(24, 525)
		Me._ctlLine_172.Name = "_ctlLine_172"
		Me._ctlLine_172.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_172.TabIndex = 686
		Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_173, CType(173, Short))
		Me._ctlLine_173.Location = New System.Drawing.Point(24, 573)
		Me._ctlLine_173.Name = "_ctlLine_173"
		Me._ctlLine_173.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_173.TabIndex = 687
		Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_174, CType(174, Short))
		Me._ctlLine_174.Location = New System.Drawing.Point(538, 477)
		Me._ctlLine_174.Name = "_ctlLine_174"
		Me._ctlLine_174.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_174.TabIndex = 688
		Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_175, CType(175, Short))
		Me._ctlLine_175.Location = New System.Drawing.Point(0, 493)
		Me._ctlLine_175.Name = "_ctlLine_175"
		Me._ctlLine_175.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_175.TabIndex = 689
		Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_176, CType(176, Short))
		Me._ctlLine_176.Location = New System.Drawing.Point(538, 493)
		Me._ctlLine_176.Name = "_ctlLine_176"
		Me._ctlLine_176.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_176.TabIndex = 690
		Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_177, CType(177, Short))
		Me._ctlLine_177.Location = New System.Drawing.Point(0, 509)
		Me._ctlLine_177.Name = "_ctlLine_177"
		Me._ctlLine_177.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_177.TabIndex = 691
		Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_178, CType(178, Short))
		Me._ctlLine_178.Location = New System.Drawing.Point(538, 509)
		Me._ctlLine_178.Name = "_ctlLine_178"
		Me._ctlLine_178.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_178.TabIndex = 692
		Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_179, CType(179, Short))
		Me._ctlLine_179.Location = New System.Drawing.Point(0, 525)
		Me._ctlLine_179.Name = "_ctlLine_179"
		Me._ctlLine_179.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_179.TabIndex = 693
		Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_180, CType(180, Short))
		Me._ctlLine_180.Location = New System.Drawing.Point(538, 525)
		Me._ctlLine_180.Name = "_ctlLine_180"
		Me._ctlLine_180.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_180.TabIndex = 694
		Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_181, CType(181, Short))
		Me._ctlLine_181.Location = New System.Drawing.Point(0, 541)
		Me._ctlLine_181.Name = "_ctlLine_181"
		Me._ctlLine_181.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_181.TabIndex = 695
		Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_182, CType(182, Short))
		Me._ctlLine_182.Location = New System.Drawing.Point(538, 541)
		Me._ctlLine_182.Name = "_ctlLine_182"
		Me._ctlLine_182.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_182.TabIndex = 696
		Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_183, CType(183, Short))
		Me._ctlLine_183.Location = New System.Drawing.Point(0, 557)
		Me._ctlLine_183.Name = "_ctlLine_183"
		Me._ctlLine_183.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_183.TabIndex = 697
		Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_184, CType(184, Short))
		Me._ctlLine_184.Location = New System.Drawing.Point(538, 557)
		Me._ctlLine_184.Name = "_ctlLine_184"
		Me._ctlLine_184.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_184.TabIndex = 698
		Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_185, CType(185, Short))
		Me._ctlLine_185.Location = New System.Drawing.Point(0, 573)
		Me._ctlLine_185.Name = "_ctlLine_185"
		Me._ctlLine_185.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_185.TabIndex = 699
		Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_186, CType(186, Short))
		Me._ctlLine_186.Location = New System.Drawing.Point(538, 573)
		Me._ctlLine_186.Name = "_ctlLine_186"
		Me._ctlLine_186.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_186.TabIndex = 700
		Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_187, CType(187, Short))
		Me._ctlLine_187.Location = New System.Drawing.Point(0, 589)
		Me._ctlLine_187.Name = "_ctlLine_187"
		Me._ctlLine_187.Size = New System.Drawing.Size(178, 1)
		Me._ctlLine_187.TabIndex = 701
		Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_188, CType(188, Short))
		Me._ctlLine_188.Location = New System.Drawing.Point(0, 589)
		Me._ctlLine_188.Name = "_ctlLine_188"
		Me._ctlLine_188.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_188.TabIndex = 702
		Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_189, CType(189, Short))
		Me._ctlLine_189.Location = New System.Drawing.Point(178, 589)
		Me._ctlLine_189.Name = "_ctlLine_189"
		Me._ctlLine_189.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_189.TabIndex = 703
		Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_190, CType(190, Short))
		Me._ctlLine_190.Location = New System.Drawing.Point(178, 589)
		Me._ctlLine_190.Name = "_ctlLine_190"
		Me._ctlLine_190.Size = New System.Drawing.Size(360, 1)
		Me._ctlLine_190.TabIndex = 704
		Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_191, CType(191, Short))
		Me._ctlLine_191.Location = New System.Drawing.Point(197, 589)
		Me._ctlLine_191.Name = "_ctlLine_191"
		Me._ctlLine_191.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_191.TabIndex = 705
		Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_192, CType(192, Short))
		Me._ctlLine_192.Location = New System.Drawing.Point(293, 589)
		Me._ctlLine_192.Name = "_ctlLine_192"
		Me._ctlLine_192.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_192.TabIndex = 706
		Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_193, CType(193, Short))
		Me._ctlLine_193.Location = New System.Drawing.Point(312, 589)
		Me._ctlLine_193.Name = "_ctlLine_193"
		Me._ctlLine_193.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_193.TabIndex = 707
		Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_194, CType(194, Short))
		Me._ctlLine_194.Location = New System.Drawing.Point(538, 589)
		Me._ctlLine_194.Name = "_ctlLine_194"
		Me._ctlLine_194.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_194.TabIndex = 708
		Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_195, CType(195, Short))
		Me._ctlLine_195.Location = New System.Drawing.Point(538, 589)
		Me._ctlLine_195.Name = "_ctlLine_195"
		Me._ctlLine_195.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_195.TabIndex = 709
		Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_196, CType(196, Short))
		Me._ctlLine_196.Location = New System.Drawing.Point(562, 589)
		Me._ctlLine_196.Name = "_ctlLine_196"
		Me._ctlLine_196.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_196.TabIndex = 710
		Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_197, CType(197, Short))
		Me._ctlLine_197.Location = New System.Drawing.Point(662, 589)
		Me._ctlLine_197.Name = "_ctlLine_197"
		Me._ctlLine_197.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_197.TabIndex = 711
		Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_198, CType(198, Short))
		Me._ctlLine_198.Location = New System.Drawing.Point(0, 605)
		Me._ctlLine_198.Name = "_ctlLine_198"
		Me._ctlLine_198.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_198.TabIndex = 712
		Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_199, CType(199, Short))
		Me._ctlLine_199.Location = New System.Drawing.Point(24, 605)
		Me._ctlLine_199.Name = "_ctlLine_199"
		Me._ctlLine_199.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_199.TabIndex = 713
		Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_200, CType(200, Short))
		Me._ctlLine_200.Location = New System.Drawing.Point(178, 605)
		Me._ctlLine_200.Name = "_ctlLine_200"
		Me._ctlLine_200.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_200.TabIndex = 714
		Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_201, CType(201, Short))
		Me._ctlLine_201.Location = New System.Drawing.Point(293, 605)
		Me._ctlLine_201.Name = "_ctlLine_201"
		Me._ctlLine_201.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_201.TabIndex = 715
		Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_202, CType(202, Short))
		Me._ctlLine_202.Location = New System.Drawing.Point(538, 605)
		Me._ctlLine_202.Name = "_ctlLine_202"
		Me._ctlLine_202.Size = New System.Drawing.Size(125, 1)
		Me._ctlLine_202.TabIndex = 716
		Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_203, CType(203, Short))
		Me._ctlLine_203.Location = New System.Drawing.Point(0, 621)
		Me._ctlLine_203.Name = "_ctlLine_203"
		Me._ctlLine_203.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_203.TabIndex = 717
		Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_204, CType(204, Short))
		Me._ctlLine_204.Location = New System.Drawing.Point(106, 619)
		Me._ctlLine_204.Name = "_ctlLine_204"
		Me._ctlLine_204.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_204.TabIndex = 718
		Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_205, CType(205, Short))
		Me._ctlLine_205.Location = New System.Drawing.Point(538, 621)
		Me._ctlLine_205.Name = "_ctlLine_205"
		Me._ctlLine_205.Size = New System.Drawing.Size(125, 1)
		Me._ctlLine_205.TabIndex = 719
		Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_206, CType(206, Short))
		Me._ctlLine_206.Location = New System.Drawing.Point(0, 637)
		Me._ctlLine_206.Name = "_ctlLine_206"
		Me._ctlLine_206.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_206.TabIndex = 720
		Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_207, CType(207, Short))
		Me._ctlLine_207.Location = New System.Drawing.Point(0, 685)
		Me._ctlLine_207.Name = "_ctlLine_207"
		Me._ctlLine_207.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_207.TabIndex = 721
		Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_208, CType(208, Short))
		Me._ctlLine_208.Location = New System.Drawing.Point(0, 637)
		Me._ctlLine_208.Name = "_ctlLine_208"
		Me._ctlLine_208.Size = New System.Drawing.Size(178, 1)
		Me._ctlLine_208.TabIndex = 722
		Me._ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_209, CType(209, Short))
		Me._ctlLine_209.Location = New System.Drawing.Point(106, 635)
		Me._ctlLine_209.Name = "_ctlLine_209"
		Me._ctlLine_209.Size = New System.Drawing.Size(68, 1)
		Me._ctlLine_209.TabIndex = 723
		Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_210, CType(210, Short))
		Me._ctlLine_210.Location = New System.Drawing.Point(178, 637)
		Me._ctlLine_210.Name = "_ctlLine_210"
		Me._ctlLine_210.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_210.TabIndex = 724
		Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_211, CType(211, Short))
		Me._ctlLine_211.Location = New System.Drawing.Point(178, 685)
		Me._ctlLine_211.Name = "_ctlLine_211"
		Me._ctlLine_211.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_211.TabIndex = 725
		Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_212, CType(212, Short))
		Me._ctlLine_212.Location = New System.Drawing.Point(178, 637)
		Me._ctlLine_212.Name = "_ctlLine_212"
		Me._ctlLine_212.Size = New System.Drawing.Size(360, 1)
		Me._ctlLine_212.TabIndex = 726
		Me._ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_213, CType(213, Short))
		Me._ctlLine_213.Location = New System.Drawing.Point(538, 637)
		Me._ctlLine_213.Name = "_ctlLine_213"
		Me._ctlLine_213.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_213.TabIndex = 727
		Me._ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_214, CType(214, Short))
		Me._ctlLine_214.Location = New System.Drawing.Point(538, 685)
		Me._ctlLine_214.Name = "_ctlLine_214"
		Me._ctlLine_214.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_214.TabIndex = 728
		Me._ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_215, CType(215, Short))
		Me._ctlLine_215.Location = New System.Drawing.Point(538, 637)
		Me._ctlLine_215.Name = "_ctlLine_215"
		Me._ctlLine_215.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_215.TabIndex = 729
		Me._ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_216, CType(216, Short))
		Me._ctlLine_216.Location = New System.Drawing.Point(662, 637)
		Me._ctlLine_216.Name = "_ctlLine_216"
		Me._ctlLine_216.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_216.TabIndex = 730
		Me._ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_217, CType(217, Short))
		Me._ctlLine_217.Location = New System.Drawing.Point(662, 685)
		Me._ctlLine_217.Name = "_ctlLine_217"
		Me._ctlLine_217.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_217.TabIndex = 731
		Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_218, CType(218, Short))
		Me._ctlLine_218.Location = New System.Drawing.Point(0, 653)
		Me._ctlLine_218.Name = "_ctlLine_218"
		Me._ctlLine_218.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_218.TabIndex = 732
		Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_219, CType(219, Short))
		Me._ctlLine_219.Location = New System.Drawing.Point(24, 653)
		Me._ctlLine_219.Name = "_ctlLine_219"
		Me._ctlLine_219.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_219.TabIndex = 733
		Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_220, CType(220, Short))
		Me._ctlLine_220.Location = New System.Drawing.Point(538, 653)
		Me._ctlLine_220.Name = "_ctlLine_220"
		Me._ctlLine_220.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_220.TabIndex = 734
		Me._ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_221, CType(221, Short))
		Me._ctlLine_221.Location = New System.Drawing.Point(0, 669)
		Me._ctlLine_221.Name = "_ctlLine_221"
		Me._ctlLine_221.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_221.TabIndex = 735
		Me._ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_222, CType(222, Short))
		Me._ctlLine_222.Location = New System.Drawing.Point(538, 669)
		Me._ctlLine_222.Name = "_ctlLine_222"
		Me._ctlLine_222.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_222.TabIndex = 736
		Me._ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_223, CType(223, Short))
		Me._ctlLine_223.Location = New System.Drawing.Point(0, 685)
		Me._ctlLine_223.Name = "_ctlLine_223"
		Me._ctlLine_223.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_223.TabIndex = 737
		Me._ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_224, CType(224, Short))
		Me._ctlLine_224.Location = New System.Drawing.Point(29, 685)
		Me._ctlLine_224.Name = "_ctlLine_224"
		Me._ctlLine_224.Size = New System.Drawing.Size(144, 1)
		Me._ctlLine_224.TabIndex = 738
		Me._ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_225, CType(225, Short))
		Me._ctlLine_225.Location = New System.Drawing.Point(538, 685)
		Me._ctlLine_225.Name = "_ctlLine_225"
		Me._ctlLine_225.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_225.TabIndex = 739
		Me._ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_226, CType(226, Short))
		Me._ctlLine_226.Location = New System.Drawing.Point(0, 701)
		Me._ctlLine_226.Name = "_ctlLine_226"
		Me._ctlLine_226.Size = New System.Drawing.Size(178, 1)
		Me._ctlLine_226.TabIndex = 740
		Me._ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_227, CType(227, Short))
		Me._ctlLine_227.Location = New System.Drawing.Point(0, 701)
		Me._ctlLine_227.Name = "_ctlLine_227"
		Me._ctlLine_227.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_227.TabIndex = 741
		Me._ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_228, CType(228, Short))
		Me._ctlLine_228.Location = New System.Drawing.Point(178, 701)
		Me._ctlLine_228.Name = "_ctlLine_228"
		Me._ctlLine_228.Size = New System.Drawing.Size(360, 1)
		Me._ctlLine_228.TabIndex = 742
		Me._ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_229, CType(229, Short))
		Me._ctlLine_229.Location = New System.Drawing.Point(178, 701)
		Me._ctlLine_229.Name = "_ctlLine_229"
		Me._ctlLine_229.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_229.TabIndex = 743
		Me._ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_230, CType(230, Short))
		Me._ctlLine_230.Location = New System.Drawing.Point(538, 701)
		Me._ctlLine_230.Name = "_ctlLine_230"
		Me._ctlLine_230.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_230.TabIndex = 744
		Me._ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_231, CType(231, Short))
		Me._ctlLine_231.Location = New System.Drawing.Point(538, 701)
		Me._ctlLine_231.Name = "_ctlLine_231"
		Me._ctlLine_231.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_231.TabIndex = 745
		Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_232, CType(232, Short))
		Me._ctlLine_232.Location = New System.Drawing.Point(662, 701)
		Me._ctlLine_232.Name = "_ctlLine_232"
		Me._ctlLine_232.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_232.TabIndex = 746
		Me._ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_233, CType(233, Short))
		Me._ctlLine_233.Location = New System.Drawing.Point(0, 717)
		Me._ctlLine_233.Name = "_ctlLine_233"
		Me._ctlLine_233.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_233.TabIndex = 747
		Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_234, CType(234, Short))
		Me._ctlLine_234.Location = New System.Drawing.Point(24, 717)
		Me._ctlLine_234.Name = "_ctlLine_234"
		Me._ctlLine_234.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_234.TabIndex = 748
		Me._ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_235, CType(235, Short))
		Me._ctlLine_235.Location = New System.Drawing.Point(538, 717)
		Me._ctlLine_235.Name = "_ctlLine_235"
		Me._ctlLine_235.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_235.TabIndex = 749
		Me._ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_236, CType(236, Short))
		Me._ctlLine_236.Location = New System.Drawing.Point(0, 733)
		Me._ctlLine_236.Name = "_ctlLine_236"
		Me._ctlLine_236.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_236.TabIndex = 750
		Me._ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_237, CType(237, Short))
		Me._ctlLine_237.Location = New System.Drawing.Point(538, 733)
		Me._ctlLine_237.Name = "_ctlLine_237"
		Me._ctlLine_237.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_237.TabIndex = 751
		Me._ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_238, CType(238, Short))
		Me._ctlLine_238.Location = New System.Drawing.Point(0, 749)
		Me._ctlLine_238.Name = "_ctlLine_238"
		Me._ctlLine_238.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_238.TabIndex = 752
		Me._ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_239, CType(239, Short))
		Me._ctlLine_239.Location = New System.Drawing.Point(0, 797)
		Me._ctlLine_239.Name = "_ctlLine_239"
		Me._ctlLine_239.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_239.TabIndex = 753
		Me._ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_240, CType(240, Short))
		Me._ctlLine_240.Location = New System.Drawing.Point(0, 749)
		Me._ctlLine_240.Name = "_ctlLine_240"
		Me._ctlLine_240.Size = New System.Drawing.Size(178, 1)
		Me._ctlLine_240.TabIndex = 754
		Me._ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_241, CType(241, Short))
		Me._ctlLine_241.Location = New System.Drawing.Point(178, 749)
		Me._ctlLine_241.Name = "_ctlLine_241"
		Me._ctlLine_241.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_241.TabIndex = 755
		Me._ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_242, CType(242, Short))
		Me._ctlLine_242.Location = New System.Drawing.Point(178, 797)
		Me._ctlLine_242.Name = "_ctlLine_242"
		Me._ctlLine_242.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_242.TabIndex = 756
		Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_243, CType(243, Short))
		Me._ctlLine_243.Location = New System.Drawing.Point(178, 749)
		Me._ctlLine_243.Name = "_ctlLine_243"
		Me._ctlLine_243.Size = New System.Drawing.Size(360, 1)
		Me._ctlLine_243.TabIndex = 757
		Me._ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_244, CType(244, Short))
		Me._ctlLine_244.Location = New System.Drawing.Point(538, 749)
		Me._ctlLine_244.Name = "_ctlLine_244"
		Me._ctlLine_244.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_244.TabIndex = 758
		Me._ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_245, CType(245, Short))
		Me._ctlLine_245.Location = New System.Drawing.Point(538, 797)
		Me._ctlLine_245.Name = "_ctlLine_245"
		Me._ctlLine_245.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_245.TabIndex = 759
		Me._ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_246, CType(246, Short))
		Me._ctlLine_246.Location = New System.Drawing.Point(538, 749)
		Me._ctlLine_246.Name = "_ctlLine_246"
		Me._ctlLine_246.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_246.TabIndex = 760
		Me._ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_247, CType(247, Short))
		Me._ctlLine_247.Location = New System.Drawing.Point(562, 749)
		Me._ctlLine_247.Name = "_ctlLine_247"
		Me._ctlLine_247.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_247.TabIndex = 761
		Me._ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_248, CType(248, Short))
		Me._ctlLine_248.Location = New System.Drawing.Point(662, 749)
		Me._ctlLine_248.Name = "_ctlLine_248"
		Me._ctlLine_248.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_248.TabIndex = 762
		Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_249, CType(249, Short))
		Me._ctlLine_249.Location = New System.Drawing.Point(662, 797)
		Me._ctlLine_249.Name = "_ctlLine_249"
		Me._ctlLine_249.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_249.TabIndex = 763
		Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_250, CType(250, Short))
		Me._ctlLine_250.Location = New System.Drawing.Point(538, 765)
		Me._ctlLine_250.Name = "_ctlLine_250"
		Me._ctlLine_250.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_250.TabIndex = 764
		Me._ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_251, CType(251, Short))
		Me._ctlLine_251.Location = New System.Drawing.Point(538, 781)
		Me._ctlLine_251.Name = "_ctlLine_251"
		Me._ctlLine_251.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_251.TabIndex = 765
		Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_252, CType(252, Short))
		Me._ctlLine_252.Location = New System.Drawing.Point(538, 797)
		Me._ctlLine_252.Name = "_ctlLine_252"
		Me._ctlLine_252.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_252.TabIndex = 766
		Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_253, CType(253, Short))
		Me._ctlLine_253.Location = New System.Drawing.Point(0, 813)
		Me._ctlLine_253.Name = "_ctlLine_253"
		Me._ctlLine_253.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_253.TabIndex = 767
		Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_254, CType(254, Short))
		Me._ctlLine_254.Location = New System.Drawing.Point(0, 813)
		Me._ctlLine_254.Name = "_ctlLine_254"
		Me._ctlLine_254.Size = New System.Drawing.Size(178, 1)
		Me._ctlLine_254.TabIndex = 768
		Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_255, CType(255, Short))
		Me._ctlLine_255.Location = New System.Drawing.Point(178, 813)
		Me._ctlLine_255.Name = "_ctlLine_255"
		Me._ctlLine_255.Size = New System.Drawing.Size(360, 1)
		Me._ctlLine_255.TabIndex = 769
		Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_256, CType(256, Short))
		Me._ctlLine_256.Location = New System.Drawing.Point(538, 813)
		Me._ctlLine_256.Name = "_ctlLine_256"
		Me._ctlLine_256.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_256.TabIndex = 770
		Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_257, CType(257, Short))
		Me._ctlLine_257.Location = New System.Drawing.Point(538, 813)
		Me._ctlLine_257.Name = "_ctlLine_257"
		Me._ctlLine_257.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_257.TabIndex = 771
		Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_258, CType(258, Short))
		Me._ctlLine_258.Location = New System.Drawing.Point(662, 813)
		Me._ctlLine_258.Name = "_ctlLine_258"
		Me._ctlLine_258.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_258.TabIndex = 772
		Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_259, CType(259, Short))
		Me._ctlLine_259.Location = New System.Drawing.Point(538, 829)
		Me._ctlLine_259.Name = "_ctlLine_259"
		Me._ctlLine_259.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_259.TabIndex = 773
		Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_260, CType(260, Short))
		Me._ctlLine_260.Location = New System.Drawing.Point(538, 845)
		Me._ctlLine_260.Name = "_ctlLine_260"
		Me._ctlLine_260.Size = New System.Drawing.Size(231, 1)
		Me._ctlLine_260.TabIndex = 774
		Me._ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_261, CType(261, Short))
		Me._ctlLine_261.Location = New System.Drawing.Point(0, 861)
		Me._ctlLine_261.Name = "_ctlLine_261"
		Me._ctlLine_261.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_261.TabIndex = 775
		Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_262, CType(262, Short))
		Me._ctlLine_262.Location = New System.Drawing.Point(0, 877)
		Me._ctlLine_262.Name = "_ctlLine_262"
		Me._ctlLine_262.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_262.TabIndex = 776
		Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_263, CType(263, Short))
		Me._ctlLine_263.Location = New System.Drawing.Point(0, 925)
		Me._ctlLine_263.Name = "_ctlLine_263"
		Me._ctlLine_263.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_263.TabIndex = 777
		Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_264, CType(264, Short))
		Me._ctlLine_264.Location = New System.Drawing.Point(0, 973)
		Me._ctlLine_264.Name = "_ctlLine_264"
		Me._ctlLine_264.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_264.TabIndex = 778
		Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_265, CType(265, Short))
		Me._ctlLine_265.Location = New System.Drawing.Point(0, 877)
		Me._ctlLine_265.Name = "_ctlLine_265"
		Me._ctlLine_265.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_265.TabIndex = 779
		Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_266, CType(266, Short))
		Me._ctlLine_266.Location = New System.Drawing.Point(0, 877)
		Me._ctlLine_266.Name = "_ctlLine_266"
		Me._ctlLine_266.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_266.TabIndex = 780
		Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_267, CType(267, Short))
		Me._ctlLine_267.Location = New System.Drawing.Point(0, 925)
		Me._ctlLine_267.Name = "_ctlLine_267"
		Me._ctlLine_267.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_267.TabIndex = 781
		Me._ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_268, CType(268, Short))
		Me._ctlLine_268.Location = New System.Drawing.Point(0, 973)
		Me._ctlLine_268.Name = "_ctlLine_268"
		Me._ctlLine_268.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_268.TabIndex = 782
		Me._ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_269, CType(269, Short))
		Me._ctlLine_269.Location = New System.Drawing.Point(768, 877)
		Me._ctlLine_269.Name = "_ctlLine_269"
		Me._ctlLine_269.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_269.TabIndex = 783
		Me._ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_270, CType(270, Short))
		Me._ctlLine_270.Location = New System.Drawing.Point(768, 925)
		Me._ctlLine_270.Name = "_ctlLine_270"
		Me._ctlLine_270.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_270.TabIndex = 784
		Me._ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_271, CType(271, Short))
		Me._ctlLine_271.Location = New System.Drawing.Point(768, 973)
		Me._ctlLine_271.Name = "_ctlLine_271"
		Me._ctlLine_271.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_271.TabIndex = 785
		Me._ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_272, CType(272, Short))
		Me._ctlLine_272.Location = New System.Drawing.Point(0, 989)
		Me._ctlLine_272.Name = "_ctlLine_272"
		Me._ctlLine_272.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_272.TabIndex = 786
		Me._ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_273, CType(273, Short))
		Me._ctlLine_273.Location = New System.Drawing.Point(379, 877)
		Me._ctlLine_273.Name = "_ctlLine_273"
		Me._ctlLine_273.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_273.TabIndex = 787
		Me._ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_274, CType(274, Short))
		Me._ctlLine_274.Location = New System.Drawing.Point(398, 877)
		Me._ctlLine_274.Name = "_ctlLine_274"
		Me._ctlLine_274.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_274.TabIndex = 788
		Me._ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_275, CType(275, Short))
		Me._ctlLine_275.Location = New System.Drawing.Point(494, 877)
		Me._ctlLine_275.Name = "_ctlLine_275"
		Me._ctlLine_275.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_275.TabIndex = 789
		Me._ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_276, CType(276, Short))
		Me._ctlLine_276.Location = New System.Drawing.Point(514, 877)
		Me._ctlLine_276.Name = "_ctlLine_276"
		Me._ctlLine_276.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_276.TabIndex = 790
		Me._ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_277, CType(277, Short))
		Me._ctlLine_277.Location = New System.Drawing.Point(379, 893)
		Me._ctlLine_277.Name = "_ctlLine_277"
		Me._ctlLine_277.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_277.TabIndex = 791
		Me._ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_278, CType(278, Short))
		Me._ctlLine_278.Location = New System.Drawing.Point(494, 893)
		Me._ctlLine_278.Name = "_ctlLine_278"
		Me._ctlLine_278.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_278.TabIndex = 792
		Me._ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_279, CType(279, Short))
		Me._ctlLine_279.Location = New System.Drawing.Point(379, 909)
		Me._ctlLine_279.Name = "_ctlLine_279"
		Me._ctlLine_279.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_279.TabIndex = 793
		Me._ctlLine_280.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_280, CType(280, Short))
		Me._ctlLine_280.Location = New System.Drawing.Point(379, 909)
		Me._ctlLine_280.Name = "_ctlLine_280"
		Me._ctlLine_280.Size = New System.Drawing.Size(389, 1)
		Me._ctlLine_280.TabIndex = 794
		Me._ctlLine_282.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_282, CType(282, Short))
		Me._ctlLine_282.Location = New System.Drawing.Point(379, 941)
		Me._ctlLine_282.Name = "_ctlLine_282"
		Me._ctlLine_282.Size = New System.Drawing.Size(389, 1)
		Me._ctlLine_282.TabIndex = 795
		Me._ctlLine_283.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_283, CType(283, Short))
		Me._ctlLine_283.Location = New System.Drawing.Point(379, 941)
		Me._ctlLine_283.Name = "_ctlLine_283"
		Me._ctlLine_283.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_283.TabIndex = 796
		Me._ctlLine_284.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_284, CType(284, Short))
		Me._ctlLine_284.Location = New System.Drawing.Point(768, 941)
		Me._ctlLine_284.Name = "_ctlLine_284"
		Me._ctlLine_284.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_284.TabIndex = 797
		Me._ctlLine_285.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_285, CType(285, Short))
		Me._ctlLine_285.Location = New System.Drawing.Point(379, 989)
		Me._ctlLine_285.Name = "_ctlLine_285"
		Me._ctlLine_285.Size = New System.Drawing.Size(389, 1)
		Me._ctlLine_285.TabIndex = 798
		Me._ctlLine_286.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_286, CType(286, Short))
		Me._ctlLine_286.Location = New System.Drawing.Point(0, 989)
		Me._ctlLine_286.Name = "_ctlLine_286"
		Me._ctlLine_286.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_286.TabIndex = 799
		Me._ctlLabel_1.AutoSize = True
		Me._ctlLabel_1.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1, CType(1, Short))
		Me._ctlLabel_1.Location = New System.Drawing.Point(16, 11)
		Me._ctlLabel_1.Name = "_ctlLabel_1"
		Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1.Size = New System.Drawing.Size(86, 24)
		Me._ctlLabel_1.TabIndex = 69
		Me._ctlLabel_1.Text = "ACORD"
		Me._ctlLabel_1.Visible = False
		Me._ctlLabel_2.AutoSize = True
		Me._ctlLabel_2.BackColor = System.Drawing.Color.White
		Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_2, CType(2, Short))
		Me._ctlLabel_2.Location = New System.Drawing.Point(206, 15)
		Me._ctlLabel_2.Name = "_ctlLabel_2"
		Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_2.Size = New System.Drawing.Size(233, 25)
		Me._ctlLabel_2.TabIndex = 70
		Me._ctlLabel_2.Text = "INSURANCE BINDER"
		Me._ctlLabel_3.AutoSize = True
		Me._ctlLabel_3.BackColor = System.Drawing.Color.White
		Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_3, CType(3, Short))
		Me._ctlLabel_3.Location = New System.Drawing.Point(357, 15)
		Me._ctlLabel_3.Name = "_ctlLabel_3"
		Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_3.Size = New System.Drawing.Size(0, 25)
		Me._ctlLabel_3.TabIndex = 71
		Me._ctlLabel_4.AutoSize = True
		Me._ctlLabel_4.BackColor = System.Drawing.Color.White
		Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_4, CType(4, Short))
		Me._ctlLabel_4.Location = New System.Drawing.Point(700, 18)
		Me._ctlLabel_4.Name = "_ctlLabel_4"
		Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_4.Size = New System.Drawing.Size(25, 10)
		Me._ctlLabel_4.TabIndex = 72
		Me._ctlLabel_4.Text = "DATE"
		Me._ctlLabel_5.AutoSize = True
		Me._ctlLabel_5.BackColor = System.Drawing.Color.White
		Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_5, CType(5, Short))
		Me._ctlLabel_5.Location = New System.Drawing.Point(91, 32)
		Me._ctlLabel_5.Name = "_ctlLabel_5"
		Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_5.Size = New System.Drawing.Size(12, 6)
		Me._ctlLabel_5.TabIndex = 73
		Me._ctlLabel_5.Text = "TM"
		Me._ctlLabel_5.Visible = False
		Me._ctlLabel_6.AutoSize = True
		Me._ctlLabel_6.BackColor = System.Drawing.Color.White
		Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_6, CType(6, Short))
		Me._ctlLabel_6.Location = New System.Drawing.Point(5, 45)
		Me._ctlLabel_6.Name = "_ctlLabel_6"
		Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_6.Size = New System.Drawing.Size(663, 14)
		Me._ctlLabel_6.TabIndex = 74
		Me._ctlLabel_6.Text = "THIS BINDER IS A TEMPORARY INSURANCE CONTRACT, SUBJECT TO THE CONDITIONS SHOWN ON" &
	" THE REVERSE SIDE OF THIS FORM."
		Me._ctlLabel_7.AutoSize = True
		Me._ctlLabel_7.BackColor = System.Drawing.Color.White
		Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_7, CType(7, Short))
		Me._ctlLabel_7.Location = New System.Drawing.Point(34, 45)
		Me._ctlLabel_7.Name = "_ctlLabel_7"
		Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_7.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_7.TabIndex = 75
		Me._ctlLabel_8.AutoSize = True
		Me._ctlLabel_8.BackColor = System.Drawing.Color.White
		Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_8, CType(8, Short))
		Me._ctlLabel_8.Location = New System.Drawing.Point(78, 45)
		Me._ctlLabel_8.Name = "_ctlLabel_8"
		Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_8.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_8.TabIndex = 76
		Me._ctlLabel_9.AutoSize = True
		Me._ctlLabel_9.BackColor = System.Drawing.Color.White
		Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_9, CType(9, Short))
		Me._ctlLabel_9.Location = New System.Drawing.Point(92, 45)
		Me._ctlLabel_9.Name = "_ctlLabel_9"
		Me._ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_9.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_9.TabIndex = 77
		Me._ctlLabel_10.AutoSize = True
		Me._ctlLabel_10.BackColor = System.Drawing.Color.White
		Me._ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_10, CType(10, Short))
		Me._ctlLabel_10.Location = New System.Drawing.Point(105, 45)
		Me._ctlLabel_10.Name = "_ctlLabel_10"
		Me._ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_10.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_10.TabIndex = 78
		Me._ctlLabel_11.AutoSize = True
		Me._ctlLabel_11.BackColor = System.Drawing.Color.White
		Me._ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_11, CType(11, Short))
		Me._ctlLabel_11.Location = New System.Drawing.Point(178, 45)
		Me._ctlLabel_11.Name = "_ctlLabel_11"
		Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_11.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_11.TabIndex = 79
		Me._ctlLabel_12.AutoSize = True
		Me._ctlLabel_12.BackColor = System.Drawing.Color.White
		Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_12, CType(12, Short))
		Me._ctlLabel_12.Location = New System.Drawing.Point(246, 45)
		Me._ctlLabel_12.Name = "_ctlLabel_12"
		Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_12.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_12.TabIndex = 80
		Me._ctlLabel_13.AutoSize = True
		Me._ctlLabel_13.BackColor = System.Drawing.Color.White
		Me._ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
		Me._ctlLabel_13.Location = New System.Drawing.Point(308, 45)
		Me._ctlLabel_13.Name = "_ctlLabel_13"
		Me._ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_13.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_13.TabIndex = 81
		Me._ctlLabel_14.AutoSize = True
		Me._ctlLabel_14.BackColor = System.Drawing.Color.White
	End Sub
#End Region
End Class
