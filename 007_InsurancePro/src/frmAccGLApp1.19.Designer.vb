Partial Class frmAccGLApp1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Me._ctlLine_130.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_130.TabIndex = 721
		Me._ctlLine_131.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_131, CType(131, Short))
		Me._ctlLine_131.Location = New System.Drawing.Point(5, 797)
		Me._ctlLine_131.Name = "_ctlLine_131"
		Me._ctlLine_131.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_131.TabIndex = 722
		Me._ctlLine_132.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_132, CType(132, Short))
		Me._ctlLine_132.Location = New System.Drawing.Point(58, 445)
		Me._ctlLine_132.Name = "_ctlLine_132"
		Me._ctlLine_132.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_132.TabIndex = 723
		Me._ctlLine_133.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_133, CType(133, Short))
		Me._ctlLine_133.Location = New System.Drawing.Point(212, 445)
		Me._ctlLine_133.Name = "_ctlLine_133"
		Me._ctlLine_133.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_133.TabIndex = 724
		Me._ctlLine_134.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_134, CType(134, Short))
		Me._ctlLine_134.Location = New System.Drawing.Point(280, 445)
		Me._ctlLine_134.Name = "_ctlLine_134"
		Me._ctlLine_134.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_134.TabIndex = 725
		Me._ctlLine_135.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_135, CType(135, Short))
		Me._ctlLine_135.Location = New System.Drawing.Point(396, 445)
		Me._ctlLine_135.Name = "_ctlLine_135"
		Me._ctlLine_135.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_135.TabIndex = 726
		Me._ctlLine_136.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_136, CType(136, Short))
		Me._ctlLine_136.Location = New System.Drawing.Point(471, 445)
		Me._ctlLine_136.Name = "_ctlLine_136"
		Me._ctlLine_136.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_136.TabIndex = 727
		Me._ctlLine_137.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_137, CType(137, Short))
		Me._ctlLine_137.Location = New System.Drawing.Point(509, 445)
		Me._ctlLine_137.Name = "_ctlLine_137"
		Me._ctlLine_137.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_137.TabIndex = 728
		Me._ctlLine_138.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_138, CType(138, Short))
		Me._ctlLine_138.Location = New System.Drawing.Point(624, 445)
		Me._ctlLine_138.Name = "_ctlLine_138"
		Me._ctlLine_138.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_138.TabIndex = 729
		Me._ctlLine_139.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_139, CType(139, Short))
		Me._ctlLine_139.Location = New System.Drawing.Point(509, 461)
		Me._ctlLine_139.Name = "_ctlLine_139"
		Me._ctlLine_139.Size = New System.Drawing.Size(264, 1)
		Me._ctlLine_139.TabIndex = 730
		Me._ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_140, CType(140, Short))
		Me._ctlLine_140.Location = New System.Drawing.Point(567, 461)
		Me._ctlLine_140.Name = "_ctlLine_140"
		Me._ctlLine_140.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_140.TabIndex = 731
		Me._ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_141, CType(141, Short))
		Me._ctlLine_141.Location = New System.Drawing.Point(701, 461)
		Me._ctlLine_141.Name = "_ctlLine_141"
		Me._ctlLine_141.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_141.TabIndex = 732
		Me._ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_142, CType(142, Short))
		Me._ctlLine_142.Location = New System.Drawing.Point(5, 477)
		Me._ctlLine_142.Name = "_ctlLine_142"
		Me._ctlLine_142.Size = New System.Drawing.Size(504, 1)
		Me._ctlLine_142.TabIndex = 733
		Me._ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_143, CType(143, Short))
		Me._ctlLine_143.Location = New System.Drawing.Point(58, 477)
		Me._ctlLine_143.Name = "_ctlLine_143"
		Me._ctlLine_143.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_143.TabIndex = 734
		Me._ctlLine_144.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_144, CType(144, Short))
		Me._ctlLine_144.Location = New System.Drawing.Point(212, 477)
		Me._ctlLine_144.Name = "_ctlLine_144"
		Me._ctlLine_144.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_144.TabIndex = 735
		Me._ctlLine_145.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_145, CType(145, Short))
		Me._ctlLine_145.Location = New System.Drawing.Point(280, 477)
		Me._ctlLine_145.Name = "_ctlLine_145"
		Me._ctlLine_145.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_145.TabIndex = 736
		Me._ctlLine_146.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_146, CType(146, Short))
		Me._ctlLine_146.Location = New System.Drawing.Point(396, 477)
		Me._ctlLine_146.Name = "_ctlLine_146"
		Me._ctlLine_146.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_146.TabIndex = 737
		Me._ctlLine_147.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_147, CType(147, Short))
		Me._ctlLine_147.Location = New System.Drawing.Point(471, 477)
		Me._ctlLine_147.Name = "_ctlLine_147"
		Me._ctlLine_147.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_147.TabIndex = 738
		Me._ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_148, CType(148, Short))
		Me._ctlLine_148.Location = New System.Drawing.Point(509, 477)
		Me._ctlLine_148.Name = "_ctlLine_148"
		Me._ctlLine_148.Size = New System.Drawing.Size(264, 1)
		Me._ctlLine_148.TabIndex = 739
		Me._ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_149, CType(149, Short))
		Me._ctlLine_149.Location = New System.Drawing.Point(509, 477)
		Me._ctlLine_149.Name = "_ctlLine_149"
		Me._ctlLine_149.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_149.TabIndex = 740
		Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_150, CType(150, Short))
		Me._ctlLine_150.Location = New System.Drawing.Point(567, 477)
		Me._ctlLine_150.Name = "_ctlLine_150"
		Me._ctlLine_150.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_150.TabIndex = 741
		Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_151, CType(151, Short))
		Me._ctlLine_151.Location = New System.Drawing.Point(624, 477)
		Me._ctlLine_151.Name = "_ctlLine_151"
		Me._ctlLine_151.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_151.TabIndex = 742
		Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_152, CType(152, Short))
		Me._ctlLine_152.Location = New System.Drawing.Point(701, 477)
		Me._ctlLine_152.Name = "_ctlLine_152"
		Me._ctlLine_152.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_152.TabIndex = 743
		Me._ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_153, CType(153, Short))
		Me._ctlLine_153.Location = New System.Drawing.Point(5, 509)
		Me._ctlLine_153.Name = "_ctlLine_153"
		Me._ctlLine_153.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_153.TabIndex = 744
		Me._ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_154, CType(154, Short))
		Me._ctlLine_154.Location = New System.Drawing.Point(58, 509)
		Me._ctlLine_154.Name = "_ctlLine_154"
		Me._ctlLine_154.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_154.TabIndex = 745
		Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_155, CType(155, Short))
		Me._ctlLine_155.Location = New System.Drawing.Point(212, 509)
		Me._ctlLine_155.Name = "_ctlLine_155"
		Me._ctlLine_155.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_155.TabIndex = 746
		Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_156, CType(156, Short))
		Me._ctlLine_156.Location = New System.Drawing.Point(280, 509)
		Me._ctlLine_156.Name = "_ctlLine_156"
		Me._ctlLine_156.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_156.TabIndex = 747
		Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_157, CType(157, Short))
		Me._ctlLine_157.Location = New System.Drawing.Point(396, 509)
		Me._ctlLine_157.Name = "_ctlLine_157"
		Me._ctlLine_157.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_157.TabIndex = 748
		Me._ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_158, CType(158, Short))
		Me._ctlLine_158.Location = New System.Drawing.Point(471, 509)
		Me._ctlLine_158.Name = "_ctlLine_158"
		Me._ctlLine_158.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_158.TabIndex = 749
		Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_159, CType(159, Short))
		Me._ctlLine_159.Location = New System.Drawing.Point(509, 509)
		Me._ctlLine_159.Name = "_ctlLine_159"
		Me._ctlLine_159.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_159.TabIndex = 750
		Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_160, CType(160, Short))
		Me._ctlLine_160.Location = New System.Drawing.Point(567, 509)
		Me._ctlLine_160.Name = "_ctlLine_160"
		Me._ctlLine_160.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_160.TabIndex = 751
		Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_161, CType(161, Short))
		Me._ctlLine_161.Location = New System.Drawing.Point(624, 509)
		Me._ctlLine_161.Name = "_ctlLine_161"
		Me._ctlLine_161.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_161.TabIndex = 752
		Me._ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_162, CType(162, Short))
		Me._ctlLine_162.Location = New System.Drawing.Point(701, 509)
		Me._ctlLine_162.Name = "_ctlLine_162"
		Me._ctlLine_162.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_162.TabIndex = 753
		Me._ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_163, CType(163, Short))
		Me._ctlLine_163.Location = New System.Drawing.Point(5, 541)
		Me._ctlLine_163.Name = "_ctlLine_163"
		Me._ctlLine_163.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_163.TabIndex = 754
		Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_164, CType(164, Short))
		Me._ctlLine_164.Location = New System.Drawing.Point(58, 541)
		Me._ctlLine_164.Name = "_ctlLine_164"
		Me._ctlLine_164.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_164.TabIndex = 755
		Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_165, CType(165, Short))
		Me._ctlLine_165.Location = New System.Drawing.Point(212, 541)
		Me._ctlLine_165.Name = "_ctlLine_165"
		Me._ctlLine_165.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_165.TabIndex = 756
		Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_166, CType(166, Short))
		Me._ctlLine_166.Location = New System.Drawing.Point(280, 541)
		Me._ctlLine_166.Name = "_ctlLine_166"
		Me._ctlLine_166.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_166.TabIndex = 757
		Me._ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_167, CType(167, Short))
		Me._ctlLine_167.Location = New System.Drawing.Point(396, 541)
		Me._ctlLine_167.Name = "_ctlLine_167"
		Me._ctlLine_167.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_167.TabIndex = 758
		Me._ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_168, CType(168, Short))
		Me._ctlLine_168.Location = New System.Drawing.Point(471, 541)
		Me._ctlLine_168.Name = "_ctlLine_168"
		Me._ctlLine_168.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_168.TabIndex = 759
		Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_169, CType(169, Short))
		Me._ctlLine_169.Location = New System.Drawing.Point(509, 541)
		Me._ctlLine_169.Name = "_ctlLine_169"
		Me._ctlLine_169.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_169.TabIndex = 760
		Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_170, CType(170, Short))
		Me._ctlLine_170.Location = New System.Drawing.Point(567, 541)
		Me._ctlLine_170.Name = "_ctlLine_170"
		Me._ctlLine_170.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_170.TabIndex = 761
		Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_171, CType(171, Short))
		Me._ctlLine_171.Location = New System.Drawing.Point(624, 541)
		Me._ctlLine_171.Name = "_ctlLine_171"
		Me._ctlLine_171.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_171.TabIndex = 762
		Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_172, CType(172, Short))
		Me._ctlLine_172.Location = New System.Drawing.Point(701, 541)
		Me._ctlLine_172.Name = "_ctlLine_172"
		Me._ctlLine_172.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_172.TabIndex = 763
		Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_173, CType(173, Short))
		Me._ctlLine_173.Location = New System.Drawing.Point(5, 573)
		Me._ctlLine_173.Name = "_ctlLine_173"
		Me._ctlLine_173.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_173.TabIndex = 764
		Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_174, CType(174, Short))
		Me._ctlLine_174.Location = New System.Drawing.Point(58, 573)
		Me._ctlLine_174.Name = "_ctlLine_174"
		Me._ctlLine_174.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_174.TabIndex = 765
		Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_175, CType(175, Short))
		Me._ctlLine_175.Location = New System.Drawing.Point(212, 573)
		Me._ctlLine_175.Name = "_ctlLine_175"
		Me._ctlLine_175.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_175.TabIndex = 766
		Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_176, CType(176, Short))
		Me._ctlLine_176.Location = New System.Drawing.Point(280, 573)
		Me._ctlLine_176.Name = "_ctlLine_176"
		Me._ctlLine_176.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_176.TabIndex = 767
		Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_177, CType(177, Short))
		Me._ctlLine_177.Location = New System.Drawing.Point(396, 573)
		Me._ctlLine_177.Name = "_ctlLine_177"
		Me._ctlLine_177.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_177.TabIndex = 768
		Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_178, CType(178, Short))
		Me._ctlLine_178.Location = New System.Drawing.Point(471, 573)
		Me._ctlLine_178.Name = "_ctlLine_178"
		Me._ctlLine_178.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_178.TabIndex = 769
		Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_179, CType(179, Short))
		Me._ctlLine_179.Location = New System.Drawing.Point(509, 573)
		Me._ctlLine_179.Name = "_ctlLine_179"
		Me._ctlLine_179.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_179.TabIndex = 770
		Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_180, CType(180, Short))
		Me._ctlLine_180.Location = New System.Drawing.Point(567, 573)
		Me._ctlLine_180.Name = "_ctlLine_180"
		Me._ctlLine_180.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_180.TabIndex = 771
		Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_181, CType(181, Short))
		Me._ctlLine_181.Location = New System.Drawing.Point(624, 573)
		Me._ctlLine_181.Name = "_ctlLine_181"
		Me._ctlLine_181.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_181.TabIndex = 772
		Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_182, CType(182, Short))
		Me._ctlLine_182.Location = New System.Drawing.Point(701, 573)
		Me._ctlLine_182.Name = "_ctlLine_182"
		Me._ctlLine_182.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_182.TabIndex = 773
		Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_183, CType(183, Short))
		Me._ctlLine_183.Location = New System.Drawing.Point(5, 605)
		Me._ctlLine_183.Name = "_ctlLine_183"
		Me._ctlLine_183.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_183.TabIndex = 774
		Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_184, CType(184, Short))
		Me._ctlLine_184.Location = New System.Drawing.Point(58, 605)
		Me._ctlLine_184.Name = "_ctlLine_184"
		Me._ctlLine_184.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_184.TabIndex = 775
		Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_185, CType(185, Short))
		Me._ctlLine_185.Location = New System.Drawing.Point(212, 605)
		Me._ctlLine_185.Name = "_ctlLine_185"
		Me._ctlLine_185.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_185.TabIndex = 776
		Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_186, CType(186, Short))
		Me._ctlLine_186.Location = New System.Drawing.Point(280, 605)
		Me._ctlLine_186.Name = "_ctlLine_186"
		Me._ctlLine_186.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_186.TabIndex = 777
		Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_187, CType(187, Short))
		Me._ctlLine_187.Location = New System.Drawing.Point(396, 605)
		Me._ctlLine_187.Name = "_ctlLine_187"
		Me._ctlLine_187.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_187.TabIndex = 778
		Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_188, CType(188, Short))
		Me._ctlLine_188.Location = New System.Drawing.Point(471, 605)
		Me._ctlLine_188.Name = "_ctlLine_188"
		Me._ctlLine_188.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_188.TabIndex = 779
		Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_189, CType(189, Short))
		Me._ctlLine_189.Location = New System.Drawing.Point(509, 605)
		Me._ctlLine_189.Name = "_ctlLine_189"
		Me._ctlLine_189.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_189.TabIndex = 780
		Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_190, CType(190, Short))
		Me._ctlLine_190.Location = New System.Drawing.Point(567, 605)
		Me._ctlLine_190.Name = "_ctlLine_190"
		Me._ctlLine_190.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_190.TabIndex = 781
		Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_191, CType(191, Short))
		Me._ctlLine_191.Location = New System.Drawing.Point(624, 605)
		Me._ctlLine_191.Name = "_ctlLine_191"
		Me._ctlLine_191.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_191.TabIndex = 782
		Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_192, CType(192, Short))
		Me._ctlLine_192.Location = New System.Drawing.Point(701, 605)
		Me._ctlLine_192.Name = "_ctlLine_192"
		Me._ctlLine_192.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_192.TabIndex = 783
		Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_193, CType(193, Short))
		Me._ctlLine_193.Location = New System.Drawing.Point(5, 637)
		Me._ctlLine_193.Name = "_ctlLine_193"
		Me._ctlLine_193.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_193.TabIndex = 784
		Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_194, CType(194, Short))
		Me._ctlLine_194.Location = New System.Drawing.Point(58, 637)
		Me._ctlLine_194.Name = "_ctlLine_194"
		Me._ctlLine_194.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_194.TabIndex = 785
		Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_195, CType(195, Short))
		Me._ctlLine_195.Location = New System.Drawing.Point(212, 637)
		Me._ctlLine_195.Name = "_ctlLine_195"
		Me._ctlLine_195.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_195.TabIndex = 786
		Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_196, CType(196, Short))
		Me._ctlLine_196.Location = New System.Drawing.Point(280, 637)
		Me._ctlLine_196.Name = "_ctlLine_196"
		Me._ctlLine_196.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_196.TabIndex = 787
		Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_197, CType(197, Short))
		Me._ctlLine_197.Location = New System.Drawing.Point(396, 637)
		Me._ctlLine_197.Name = "_ctlLine_197"
		Me._ctlLine_197.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_197.TabIndex = 788
		Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_198, CType(198, Short))
		Me._ctlLine_198.Location = New System.Drawing.Point(471, 637)
		Me._ctlLine_198.Name = "_ctlLine_198"
		Me._ctlLine_198.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_198.TabIndex = 789
		Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_199, CType(199, Short))
		Me._ctlLine_199.Location = New System.Drawing.Point(509, 637)
		Me._ctlLine_199.Name = "_ctlLine_199"
		Me._ctlLine_199.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_199.TabIndex = 790
		Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_200, CType(200, Short))
		Me._ctlLine_200.Location = New System.Drawing.Point(567, 637)
		Me._ctlLine_200.Name = "_ctlLine_200"
		Me._ctlLine_200.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_200.TabIndex = 791
		Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_201, CType(201, Short))
		Me._ctlLine_201.Location = New System.Drawing.Point(624, 637)
		Me._ctlLine_201.Name = "_ctlLine_201"
		Me._ctlLine_201.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_201.TabIndex = 792
		Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_202, CType(202, Short))
		Me._ctlLine_202.Location = New System.Drawing.Point(701, 637)
		Me._ctlLine_202.Name = "_ctlLine_202"
		Me._ctlLine_202.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_202.TabIndex = 793
		Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_203, CType(203, Short))
		Me._ctlLine_203.Location = New System.Drawing.Point(5, 669)
		Me._ctlLine_203.Name = "_ctlLine_203"
		Me._ctlLine_203.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_203.TabIndex = 794
		Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_204, CType(204, Short))
		Me._ctlLine_204.Location = New System.Drawing.Point(58, 669)
		Me._ctlLine_204.Name = "_ctlLine_204"
		Me._ctlLine_204.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_204.TabIndex = 795
		Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_205, CType(205, Short))
		Me._ctlLine_205.Location = New System.Drawing.Point(212, 669)
		Me._ctlLine_205.Name = "_ctlLine_205"
		Me._ctlLine_205.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_205.TabIndex = 796
		Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_206, CType(206, Short))
		Me._ctlLine_206.Location = New System.Drawing.Point(280, 669)
		Me._ctlLine_206.Name = "_ctlLine_206"
		Me._ctlLine_206.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_206.TabIndex = 797
		Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_207, CType(207, Short))
		Me._ctlLine_207.Location = New System.Drawing.Point(396, 669)
		Me._ctlLine_207.Name = "_ctlLine_207"
		Me._ctlLine_207.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_207.TabIndex = 798
		Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_208, CType(208, Short))
		Me._ctlLine_208.Location = New System.Drawing.Point(471, 669)
		Me._ctlLine_208.Name = "_ctlLine_208"
		Me._ctlLine_208.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_208.TabIndex = 799
		Me._ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_209, CType(209, Short))
		Me._ctlLine_209.Location = New System.Drawing.Point(509, 669)
		Me._ctlLine_209.Name = "_ctlLine_209"
		Me._ctlLine_209.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_209.TabIndex = 800
		Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_210, CType(210, Short))
		Me._ctlLine_210.Location = New System.Drawing.Point(567, 669)
		Me._ctlLine_210.Name = "_ctlLine_210"
		Me._ctlLine_210.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_210.TabIndex = 801
		Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_211, CType(211, Short))
		Me._ctlLine_211.Location = New System.Drawing.Point(624, 669)
		Me._ctlLine_211.Name = "_ctlLine_211"
		Me._ctlLine_211.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_211.TabIndex = 802
		Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_212, CType(212, Short))
		Me._ctlLine_212.Location = New System.Drawing.Point(701, 669)
		Me._ctlLine_212.Name = "_ctlLine_212"
		Me._ctlLine_212.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_212.TabIndex = 803
		Me._ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_213, CType(213, Short))
		Me._ctlLine_213.Location = New System.Drawing.Point(5, 701)
		Me._ctlLine_213.Name = "_ctlLine_213"
		Me._ctlLine_213.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_213.TabIndex = 804
		Me._ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_214, CType(214, Short))
		Me._ctlLine_214.Location = New System.Drawing.Point(58, 701)
		Me._ctlLine_214.Name = "_ctlLine_214"
		Me._ctlLine_214.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_214.TabIndex = 805
		Me._ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_215, CType(215, Short))
		Me._ctlLine_215.Location = New System.Drawing.Point(212, 701)
		Me._ctlLine_215.Name = "_ctlLine_215"
		Me._ctlLine_215.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_215.TabIndex = 806
		Me._ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_216, CType(216, Short))
		Me._ctlLine_216.Location = New System.Drawing.Point(280, 701)
		Me._ctlLine_216.Name = "_ctlLine_216"
		Me._ctlLine_216.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_216.TabIndex = 807
		Me._ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_217, CType(217, Short))
		Me._ctlLine_217.Location = New System.Drawing.Point(396, 701)
		Me._ctlLine_217.Name = "_ctlLine_217"
		Me._ctlLine_217.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_217.TabIndex = 808
		Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_218, CType(218, Short))
		Me._ctlLine_218.Location = New System.Drawing.Point(471, 701)
		Me._ctlLine_218.Name = "_ctlLine_218"
		Me._ctlLine_218.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_218.TabIndex = 809
		Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_219, CType(219, Short))
		Me._ctlLine_219.Location = New System.Drawing.Point(509, 701)
		Me._ctlLine_219.Name = "_ctlLine_219"
		Me._ctlLine_219.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_219.TabIndex = 810
		Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_220, CType(220, Short))
		Me._ctlLine_220.Location = New System.Drawing.Point(567, 701)
		Me._ctlLine_220.Name = "_ctlLine_220"
		Me._ctlLine_220.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_220.TabIndex = 811
		Me._ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_221, CType(221, Short))
		Me._ctlLine_221.Location = New System.Drawing.Point(624, 701)
		Me._ctlLine_221.Name = "_ctlLine_221"
		Me._ctlLine_221.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_221.TabIndex = 812
		Me._ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_222, CType(222, Short))
		Me._ctlLine_222.Location = New System.Drawing.Point(701, 701)
		Me._ctlLine_222.Name = "_ctlLine_222"
		Me._ctlLine_222.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_222.TabIndex = 813
		Me._ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_223, CType(223, Short))
		Me._ctlLine_223.Location = New System.Drawing.Point(5, 733)
		Me._ctlLine_223.Name = "_ctlLine_223"
		Me._ctlLine_223.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_223.TabIndex = 814
		Me._ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_224, CType(224, Short))
		Me._ctlLine_224.Location = New System.Drawing.Point(58, 733)
		Me._ctlLine_224.Name = "_ctlLine_224"
		Me._ctlLine_224.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_224.TabIndex = 815
		Me._ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_225, CType(225, Short))
		Me._ctlLine_225.Location = New System.Drawing.Point(212, 733)
		Me._ctlLine_225.Name = "_ctlLine_225"
		Me._ctlLine_225.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_225.TabIndex = 816
		Me._ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_226, CType(226, Short))
		Me._ctlLine_226.Location = New System.Drawing.Point(280, 733)
		Me._ctlLine_226.Name = "_ctlLine_226"
		Me._ctlLine_226.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_226.TabIndex = 817
		Me._ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_227, CType(227, Short))
		Me._ctlLine_227.Location = New System.Drawing.Point(396, 733)
		Me._ctlLine_227.Name = "_ctlLine_227"
		Me._ctlLine_227.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_227.TabIndex = 818
		Me._ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_228, CType(228, Short))
		Me._ctlLine_228.Location = New System.Drawing.Point(471, 733)
		Me._ctlLine_228.Name = "_ctlLine_228"
		Me._ctlLine_228.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_228.TabIndex = 819
		Me._ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_229, CType(229, Short))
		Me._ctlLine_229.Location = New System.Drawing.Point(509, 733)
		Me._ctlLine_229.Name = "_ctlLine_229"
		Me._ctlLine_229.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_229.TabIndex = 820
		Me._ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_230, CType(230, Short))
		Me._ctlLine_230.Location = New System.Drawing.Point(567, 733)
		Me._ctlLine_230.Name = "_ctlLine_230"
		Me._ctlLine_230.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_230.TabIndex = 821
		Me._ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_231, CType(231, Short))
		Me._ctlLine_231.Location = New System.Drawing.Point(624, 733)
		Me._ctlLine_231.Name = "_ctlLine_231"
		Me._ctlLine_231.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_231.TabIndex = 822
		Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_232, CType(232, Short))
		Me._ctlLine_232.Location = New System.Drawing.Point(701, 733)
		Me._ctlLine_232.Name = "_ctlLine_232"
		Me._ctlLine_232.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_232.TabIndex = 823
		Me._ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_233, CType(233, Short))
		Me._ctlLine_233.Location = New System.Drawing.Point(5, 765)
		Me._ctlLine_233.Name = "_ctlLine_233"
		Me._ctlLine_233.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_233.TabIndex = 824
		Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_234, CType(234, Short))
		Me._ctlLine_234.Location = New System.Drawing.Point(5, 813)
		Me._ctlLine_234.Name = "_ctlLine_234"
		Me._ctlLine_234.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_234.TabIndex = 825
		Me._ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_235, CType(235, Short))
		Me._ctlLine_235.Location = New System.Drawing.Point(5, 813)
		Me._ctlLine_235.Name = "_ctlLine_235"
		Me._ctlLine_235.Size = New System.Drawing.Size(370, 1)
		Me._ctlLine_235.TabIndex = 826
		Me._ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_236, CType(236, Short))
		Me._ctlLine_236.Location = New System.Drawing.Point(5, 813)
		Me._ctlLine_236.Name = "_ctlLine_236"
		Me._ctlLine_236.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_236.TabIndex = 827
		Me._ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_237, CType(237, Short))
		Me._ctlLine_237.Location = New System.Drawing.Point(5, 861)
		Me._ctlLine_237.Name = "_ctlLine_237"
		Me._ctlLine_237.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_237.TabIndex = 828
		Me._ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_238, CType(238, Short))
		Me._ctlLine_238.Location = New System.Drawing.Point(5, 909)
		Me._ctlLine_238.Name = "_ctlLine_238"
		Me._ctlLine_238.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_238.TabIndex = 829
		Me._ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_239, CType(239, Short))
		Me._ctlLine_239.Location = New System.Drawing.Point(5, 957)
		Me._ctlLine_239.Name = "_ctlLine_239"
		Me._ctlLine_239.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_239.TabIndex = 830
		Me._ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_240, CType(240, Short))
		Me._ctlLine_240.Location = New System.Drawing.Point(375, 813)
		Me._ctlLine_240.Name = "_ctlLine_240"
		Me._ctlLine_240.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_240.TabIndex = 831
		Me._ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_241, CType(241, Short))
		Me._ctlLine_241.Location = New System.Drawing.Point(375, 861)
		Me._ctlLine_241.Name = "_ctlLine_241"
		Me._ctlLine_241.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_241.TabIndex = 832
		Me._ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_242, CType(242, Short))
		Me._ctlLine_242.Location = New System.Drawing.Point(375, 909)
		Me._ctlLine_242.Name = "_ctlLine_242"
		Me._ctlLine_242.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_242.TabIndex = 833
		Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_243, CType(243, Short))
		Me._ctlLine_243.Location = New System.Drawing.Point(375, 957)
		Me._ctlLine_243.Name = "_ctlLine_243"
		Me._ctlLine_243.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_243.TabIndex = 834
		Me._ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_244, CType(244, Short))
		Me._ctlLine_244.Location = New System.Drawing.Point(5, 989)
		Me._ctlLine_244.Name = "_ctlLine_244"
		Me._ctlLine_244.Size = New System.Drawing.Size(370, 1)
		Me._ctlLine_244.TabIndex = 835
		Me._ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_245, CType(245, Short))
		Me._ctlLine_245.Location = New System.Drawing.Point(375, 813)
		Me._ctlLine_245.Name = "_ctlLine_245"
		Me._ctlLine_245.Size = New System.Drawing.Size(399, 1)
		Me._ctlLine_245.TabIndex = 836
		Me._ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_246, CType(246, Short))
		Me._ctlLine_246.Location = New System.Drawing.Point(375, 813)
		Me._ctlLine_246.Name = "_ctlLine_246"
		Me._ctlLine_246.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_246.TabIndex = 837
		Me._ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_247, CType(247, Short))
		Me._ctlLine_247.Location = New System.Drawing.Point(375, 861)
		Me._ctlLine_247.Name = "_ctlLine_247"
		Me._ctlLine_247.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_247.TabIndex = 838
		Me._ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_248, CType(248, Short))
		Me._ctlLine_248.Location = New System.Drawing.Point(375, 909)
		Me._ctlLine_248.Name = "_ctlLine_248"
		Me._ctlLine_248.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_248.TabIndex = 839
		Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_249, CType(249, Short))
		Me._ctlLine_249.Location = New System.Drawing.Point(375, 957)
		Me._ctlLine_249.Name = "_ctlLine_249"
		Me._ctlLine_249.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_249.TabIndex = 840
		Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_250, CType(250, Short))
		Me._ctlLine_250.Location = New System.Drawing.Point(773, 813)
		Me._ctlLine_250.Name = "_ctlLine_250"
		Me._ctlLine_250.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_250.TabIndex = 841
		Me._ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_251, CType(251, Short))
		Me._ctlLine_251.Location = New System.Drawing.Point(773, 861)
		Me._ctlLine_251.Name = "_ctlLine_251"
		Me._ctlLine_251.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_251.TabIndex = 842
		Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_252, CType(252, Short))
		Me._ctlLine_252.Location = New System.Drawing.Point(773, 909)
		Me._ctlLine_252.Name = "_ctlLine_252"
		Me._ctlLine_252.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_252.TabIndex = 843
		Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_253, CType(253, Short))
		Me._ctlLine_253.Location = New System.Drawing.Point(773, 957)
		Me._ctlLine_253.Name = "_ctlLine_253"
		Me._ctlLine_253.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_253.TabIndex = 844
		Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_254, CType(254, Short))
		Me._ctlLine_254.Location = New System.Drawing.Point(375, 989)
		Me._ctlLine_254.Name = "_ctlLine_254"
		Me._ctlLine_254.Size = New System.Drawing.Size(399, 1)
		Me._ctlLine_254.TabIndex = 845
		Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_255, CType(255, Short))
		Me._ctlLine_255.Location = New System.Drawing.Point(375, 813)
		Me._ctlLine_255.Name = "_ctlLine_255"
		Me._ctlLine_255.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_255.TabIndex = 846
		Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_256, CType(256, Short))
		Me._ctlLine_256.Location = New System.Drawing.Point(5, 829)
		Me._ctlLine_256.Name = "_ctlLine_256"
		Me._ctlLine_256.Size = New System.Drawing.Size(370, 1)
		Me._ctlLine_256.TabIndex = 847
		Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_257, CType(257, Short))
		Me._ctlLine_257.Location = New System.Drawing.Point(5, 829)
		Me._ctlLine_257.Name = "_ctlLine_257"
		Me._ctlLine_257.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_257.TabIndex = 848
		Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_258, CType(258, Short))
		Me._ctlLine_258.Location = New System.Drawing.Point(375, 829)
		Me._ctlLine_258.Name = "_ctlLine_258"
		Me._ctlLine_258.Size = New System.Drawing.Size(399, 1)
		Me._ctlLine_258.TabIndex = 849
		Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_259, CType(259, Short))
		Me._ctlLine_259.Location = New System.Drawing.Point(375, 829)
		Me._ctlLine_259.Name = "_ctlLine_259"
		Me._ctlLine_259.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_259.TabIndex = 850
		Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_260, CType(260, Short))
		Me._ctlLine_260.Location = New System.Drawing.Point(730, 829)
		Me._ctlLine_260.Name = "_ctlLine_260"
		Me._ctlLine_260.Size = New System.Drawing.Size(44, 1)
		Me._ctlLine_260.TabIndex = 851
		Me._ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_261, CType(261, Short))
		Me._ctlLine_261.Location = New System.Drawing.Point(5, 845)
		Me._ctlLine_261.Name = "_ctlLine_261"
		Me._ctlLine_261.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_261.TabIndex = 852
		Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_262, CType(262, Short))
		Me._ctlLine_262.Location = New System.Drawing.Point(5, 893)
		Me._ctlLine_262.Name = "_ctlLine_262"
		Me._ctlLine_262.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_262.TabIndex = 853
		Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_263, CType(263, Short))
		Me._ctlLine_263.Location = New System.Drawing.Point(5, 845)
		Me._ctlLine_263.Name = "_ctlLine_263"
		Me._ctlLine_263.Size = New System.Drawing.Size(370, 1)
		Me._ctlLine_263.TabIndex = 854
		Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_264, CType(264, Short))
		Me._ctlLine_264.Location = New System.Drawing.Point(336, 845)
		Me._ctlLine_264.Name = "_ctlLine_264"
		Me._ctlLine_264.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_264.TabIndex = 855
		Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_265, CType(265, Short))
		Me._ctlLine_265.Location = New System.Drawing.Point(336, 893)
		Me._ctlLine_265.Name = "_ctlLine_265"
		Me._ctlLine_265.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_265.TabIndex = 856
		Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_266, CType(266, Short))
		Me._ctlLine_266.Location = New System.Drawing.Point(355, 845)
		Me._ctlLine_266.Name = "_ctlLine_266"
		Me._ctlLine_266.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_266.TabIndex = 857
		Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_267, CType(267, Short))
		Me._ctlLine_267.Location = New System.Drawing.Point(355, 893)
		Me._ctlLine_267.Name = "_ctlLine_267"
		Me._ctlLine_267.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_267.TabIndex = 858
		Me._ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_268, CType(268, Short))
		Me._ctlLine_268.Location = New System.Drawing.Point(375, 845)
		Me._ctlLine_268.Name = "_ctlLine_268"
		Me._ctlLine_268.Size = New System.Drawing.Size(399, 1)
		Me._ctlLine_268.TabIndex = 859
		Me._ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_269, CType(269, Short))
		Me._ctlLine_269.Location = New System.Drawing.Point(375, 845)
		Me._ctlLine_269.Name = "_ctlLine_269"
		Me._ctlLine_269.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_269.TabIndex = 860
		Me._ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_270, CType(270, Short))
		Me._ctlLine_270.Location = New System.Drawing.Point(336, 861)
		Me._ctlLine_270.Name = "_ctlLine_270"
		Me._ctlLine_270.Size = New System.Drawing.Size(39, 1)
		Me._ctlLine_270.TabIndex = 861
		Me._ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_271, CType(271, Short))
		Me._ctlLine_271.Location = New System.Drawing.Point(375, 861)
		Me._ctlLine_271.Name = "_ctlLine_271"
		Me._ctlLine_271.Size = New System.Drawing.Size(399, 1)
		Me._ctlLine_271.TabIndex = 862
		Me._ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_272, CType(272, Short))
		Me._ctlLine_272.Location = New System.Drawing.Point(375, 861)
		Me._ctlLine_272.Name = "_ctlLine_272"
		Me._ctlLine_272.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_272.TabIndex = 863
		Me._ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_273, CType(273, Short))
		Me._ctlLine_273.Location = New System.Drawing.Point(5, 877)
		Me._ctlLine_273.Name = "_ctlLine_273"
		Me._ctlLine_273.Size = New System.Drawing.Size(370, 1)
		Me._ctlLine_273.TabIndex = 864
		Me._ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_274, CType(274, Short))
		Me._ctlLine_274.Location = New System.Drawing.Point(375, 877)
		Me._ctlLine_274.Name = "_ctlLine_274"
		Me._ctlLine_274.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_274.TabIndex = 865
		Me._ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_275, CType(275, Short))
		Me._ctlLine_275.Location = New System.Drawing.Point(375, 877)
		Me._ctlLine_275.Name = "_ctlLine_275"
		Me._ctlLine_275.Size = New System.Drawing.Size(399, 1)
		Me._ctlLine_275.TabIndex = 866
		Me._ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_276, CType(276, Short))
		Me._ctlLine_276.Location = New System.Drawing.Point(5, 909)
		Me._ctlLine_276.Name = "_ctlLine_276"
		Me._ctlLine_276.Size = New System.Drawing.Size(370, 1)
		Me._ctlLine_276.TabIndex = 867
		Me._ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_277, CType(277, Short))
		Me._ctlLine_277.Location = New System.Drawing.Point(5, 909)
		Me._ctlLine_277.Name = "_ctlLine_277"
		Me._ctlLine_277.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_277.TabIndex = 868
		Me._ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_278, CType(278, Short))
		Me._ctlLine_278.Location = New System.Drawing.Point(5, 957)
		Me._ctlLine_278.Name = "_ctlLine_278"
		Me._ctlLine_278.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_278.TabIndex = 869
		Me._ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_279, CType(279, Short))
		Me._ctlLine_279.Location = New System.Drawing.Point(375, 909)
		Me._ctlLine_279.Name = "_ctlLine_279"
		Me._ctlLine_279.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_279.TabIndex = 870
		Me._ctlLine_280.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_280, CType(280, Short))
		Me._ctlLine_280.Location = New System.Drawing.Point(375, 957)
		Me._ctlLine_280.Name = "_ctlLine_280"
		Me._ctlLine_280.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_280.TabIndex = 871
		Me._ctlLine_281.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_281, CType(281, Short))
		Me._ctlLine_281.Location = New System.Drawing.Point(375, 909)
		Me._ctlLine_281.Name = "_ctlLine_281"
		Me._ctlLine_281.Size = New System.Drawing.Size(399, 1)
		Me._ctlLine_281.TabIndex = 872
		Me._ctlLine_282.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_282, CType(282, Short))
		Me._ctlLine_282.Location = New System.Drawing.Point(5, 989)
		Me._ctlLine_282.Name = "_ctlLine_282"
		Me._ctlLine_282.Size = New System.Drawing.Size(370, 1)
		Me._ctlLine_282.TabIndex = 873
		Me._ctlLine_283.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_283, CType(283, Short))
		Me._ctlLine_283.Location = New System.Drawing.Point(375, 989)
		Me._ctlLine_283.Name = "_ctlLine_283"
		Me._ctlLine_283.Size = New System.Drawing.Size(399, 1)
		Me._ctlLine_283.TabIndex = 874
		Me._ctlLabel_52.AutoSize = True
		Me._ctlLabel_52.BackColor = System.Drawing.Color.White
		Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_52, CType(52, Short))
		Me._ctlLabel_52.Location = New System.Drawing.Point(21, 11)
		Me._ctlLabel_52.Name = "_ctlLabel_52"
		Me._ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_52.Size = New System.Drawing.Size(84, 24)
		Me._ctlLabel_52.TabIndex = 51
		Me._ctlLabel_52.Text = "ACORD"
		Me._ctlLabel_52.Visible = False
		Me._ctlLabel_53.AutoSize = True
		Me._ctlLabel_53.BackColor = System.Drawing.Color.White
		Me._ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_53.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_53, CType(53, Short))
		Me._ctlLabel_53.Location = New System.Drawing.Point(143, 12)
		Me._ctlLabel_53.Name = "_ctlLabel_53"
		Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_53.Size = New System.Drawing.Size(486, 25)
		Me._ctlLabel_53.TabIndex = 52
		Me._ctlLabel_53.Text = "COMMERCIAL GENERAL LIABILITY SECTION"
		Me._ctlLabel_54.AutoSize = True
		Me._ctlLabel_54.BackColor = System.Drawing.Color.White
		Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_54, CType(54, Short))
		Me._ctlLabel_54.Location = New System.Drawing.Point(301, 12)
		Me._ctlLabel_54.Name = "_ctlLabel_54"
		Me._ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_54.Size = New System.Drawing.Size(0, 25)
		Me._ctlLabel_54.TabIndex = 53
		Me._ctlLabel_55.AutoSize = True
		Me._ctlLabel_55.BackColor = System.Drawing.Color.White
		Me._ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_55.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_55, CType(55, Short))
		Me._ctlLabel_55.Location = New System.Drawing.Point(409, 12)
		Me._ctlLabel_55.Name = "_ctlLabel_55"
		Me._ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_55.Size = New System.Drawing.Size(0, 25)
		Me._ctlLabel_55.TabIndex = 54
		Me._ctlLabel_56.AutoSize = True
		Me._ctlLabel_56.BackColor = System.Drawing.Color.White
		Me._ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_56.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_56, CType(56, Short))
		Me._ctlLabel_56.Location = New System.Drawing.Point(519, 12)
		Me._ctlLabel_56.Name = "_ctlLabel_56"
		Me._ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_56.Size = New System.Drawing.Size(0, 25)
		Me._ctlLabel_56.TabIndex = 55
		Me._ctlLabel_57.AutoSize = True
		Me._ctlLabel_57.BackColor = System.Drawing.Color.White
		Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region
End Class
