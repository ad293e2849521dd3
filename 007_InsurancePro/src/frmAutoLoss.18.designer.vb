Partial Class frmAutoLoss
    Inherits InsurancePro.frmLegacyACORDForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me._ctlLine_102.Name = "_ctlLine_102"
        Me._ctlLine_102.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_102.TabIndex = 814
        Me._ctlLine_103.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_103, CType(103, Short))
        Me._ctlLine_103.Location = New System.Drawing.Point(2, 273)
        Me._ctlLine_103.Name = "_ctlLine_103"
        Me._ctlLine_103.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_103.TabIndex = 815
        Me._ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_104, CType(104, Short))
        Me._ctlLine_104.Location = New System.Drawing.Point(160, 273)
        Me._ctlLine_104.Name = "_ctlLine_104"
        Me._ctlLine_104.Size = New System.Drawing.Size(173, 1)
        Me._ctlLine_104.TabIndex = 816
        Me._ctlLine_105.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_105, CType(105, Short))
        Me._ctlLine_105.Location = New System.Drawing.Point(333, 273)
        Me._ctlLine_105.Name = "_ctlLine_105"
        Me._ctlLine_105.Size = New System.Drawing.Size(164, 1)
        Me._ctlLine_105.TabIndex = 817
        Me._ctlLine_106.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_106, CType(106, Short))
        Me._ctlLine_106.Location = New System.Drawing.Point(496, 273)
        Me._ctlLine_106.Name = "_ctlLine_106"
        Me._ctlLine_106.Size = New System.Drawing.Size(173, 1)
        Me._ctlLine_106.TabIndex = 818
        Me._ctlLine_107.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_107, CType(107, Short))
        Me._ctlLine_107.Location = New System.Drawing.Point(669, 273)
        Me._ctlLine_107.Name = "_ctlLine_107"
        Me._ctlLine_107.Size = New System.Drawing.Size(101, 1)
        Me._ctlLine_107.TabIndex = 819
        Me._ctlLine_108.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_108, CType(108, Short))
        Me._ctlLine_108.Location = New System.Drawing.Point(2, 289)
        Me._ctlLine_108.Name = "_ctlLine_108"
        Me._ctlLine_108.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_108.TabIndex = 820
        Me._ctlLine_109.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_109, CType(109, Short))
        Me._ctlLine_109.Location = New System.Drawing.Point(2, 289)
        Me._ctlLine_109.Name = "_ctlLine_109"
        Me._ctlLine_109.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_109.TabIndex = 821
        Me._ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_110, CType(110, Short))
        Me._ctlLine_110.Location = New System.Drawing.Point(2, 337)
        Me._ctlLine_110.Name = "_ctlLine_110"
        Me._ctlLine_110.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_110.TabIndex = 822
        Me._ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_111, CType(111, Short))
        Me._ctlLine_111.Location = New System.Drawing.Point(770, 289)
        Me._ctlLine_111.Name = "_ctlLine_111"
        Me._ctlLine_111.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_111.TabIndex = 823
        Me._ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_112, CType(112, Short))
        Me._ctlLine_112.Location = New System.Drawing.Point(770, 337)
        Me._ctlLine_112.Name = "_ctlLine_112"
        Me._ctlLine_112.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_112.TabIndex = 824
        Me._ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_113, CType(113, Short))
        Me._ctlLine_113.Location = New System.Drawing.Point(2, 369)
        Me._ctlLine_113.Name = "_ctlLine_113"
        Me._ctlLine_113.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_113.TabIndex = 825
        Me._ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_114, CType(114, Short))
        Me._ctlLine_114.Location = New System.Drawing.Point(2, 289)
        Me._ctlLine_114.Name = "_ctlLine_114"
        Me._ctlLine_114.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_114.TabIndex = 826
        Me._ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_115, CType(115, Short))
        Me._ctlLine_115.Location = New System.Drawing.Point(434, 289)
        Me._ctlLine_115.Name = "_ctlLine_115"
        Me._ctlLine_115.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_115.TabIndex = 827
        Me._ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_116, CType(116, Short))
        Me._ctlLine_116.Location = New System.Drawing.Point(626, 289)
        Me._ctlLine_116.Name = "_ctlLine_116"
        Me._ctlLine_116.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_116.TabIndex = 828
        Me._ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_117, CType(117, Short))
        Me._ctlLine_117.Location = New System.Drawing.Point(434, 305)
        Me._ctlLine_117.Name = "_ctlLine_117"
        Me._ctlLine_117.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_117.TabIndex = 829
        Me._ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_118, CType(118, Short))
        Me._ctlLine_118.Location = New System.Drawing.Point(434, 305)
        Me._ctlLine_118.Name = "_ctlLine_118"
        Me._ctlLine_118.Size = New System.Drawing.Size(192, 1)
        Me._ctlLine_118.TabIndex = 830
        Me._ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_119, CType(119, Short))
        Me._ctlLine_119.Location = New System.Drawing.Point(2, 321)
        Me._ctlLine_119.Name = "_ctlLine_119"
        Me._ctlLine_119.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_119.TabIndex = 831
        Me._ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_120, CType(120, Short))
        Me._ctlLine_120.Location = New System.Drawing.Point(2, 321)
        Me._ctlLine_120.Name = "_ctlLine_120"
        Me._ctlLine_120.Size = New System.Drawing.Size(432, 1)
        Me._ctlLine_120.TabIndex = 832
        Me._ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_121, CType(121, Short))
        Me._ctlLine_121.Location = New System.Drawing.Point(434, 321)
        Me._ctlLine_121.Name = "_ctlLine_121"
        Me._ctlLine_121.Size = New System.Drawing.Size(192, 1)
        Me._ctlLine_121.TabIndex = 833
        Me._ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_122, CType(122, Short))
        Me._ctlLine_122.Location = New System.Drawing.Point(626, 321)
        Me._ctlLine_122.Name = "_ctlLine_122"
        Me._ctlLine_122.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_122.TabIndex = 834
        Me._ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_123, CType(123, Short))
        Me._ctlLine_123.Location = New System.Drawing.Point(2, 369)
        Me._ctlLine_123.Name = "_ctlLine_123"
        Me._ctlLine_123.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_123.TabIndex = 835
        Me._ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_124, CType(124, Short))
        Me._ctlLine_124.Location = New System.Drawing.Point(2, 385)
        Me._ctlLine_124.Name = "_ctlLine_124"
        Me._ctlLine_124.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_124.TabIndex = 836
        Me._ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_125, CType(125, Short))
        Me._ctlLine_125.Location = New System.Drawing.Point(2, 385)
        Me._ctlLine_125.Name = "_ctlLine_125"
        Me._ctlLine_125.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_125.TabIndex = 837
        Me._ctlLine_126.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_126, CType(126, Short))
        Me._ctlLine_126.Location = New System.Drawing.Point(2, 433)
        Me._ctlLine_126.Name = "_ctlLine_126"
        Me._ctlLine_126.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_126.TabIndex = 838
        Me._ctlLine_127.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_127, CType(127, Short))
        Me._ctlLine_127.Location = New System.Drawing.Point(770, 385)
        Me._ctlLine_127.Name = "_ctlLine_127"
        Me._ctlLine_127.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_127.TabIndex = 839
        Me._ctlLine_128.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_128, CType(128, Short))
        Me._ctlLine_128.Location = New System.Drawing.Point(770, 433)
        Me._ctlLine_128.Name = "_ctlLine_128"
        Me._ctlLine_128.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_128.TabIndex = 840
        Me._ctlLine_129.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_129, CType(129, Short))
        Me._ctlLine_129.Location = New System.Drawing.Point(2, 465)
        Me._ctlLine_129.Name = "_ctlLine_129"
        Me._ctlLine_129.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_129.TabIndex = 841
        Me._ctlLine_130.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_130, CType(130, Short))
        Me._ctlLine_130.Location = New System.Drawing.Point(2, 385)
        Me._ctlLine_130.Name = "_ctlLine_130"
        Me._ctlLine_130.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_130.TabIndex = 842
        Me._ctlLine_131.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_131, CType(131, Short))
        Me._ctlLine_131.Location = New System.Drawing.Point(98, 385)
        Me._ctlLine_131.Name = "_ctlLine_131"
        Me._ctlLine_131.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_131.TabIndex = 843
        Me._ctlLine_132.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_132, CType(132, Short))
        Me._ctlLine_132.Location = New System.Drawing.Point(194, 385)
        Me._ctlLine_132.Name = "_ctlLine_132"
        Me._ctlLine_132.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_132.TabIndex = 844
        Me._ctlLine_133.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_133, CType(133, Short))
        Me._ctlLine_133.Location = New System.Drawing.Point(290, 385)
        Me._ctlLine_133.Name = "_ctlLine_133"
        Me._ctlLine_133.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_133.TabIndex = 845
        Me._ctlLine_134.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_134, CType(134, Short))
        Me._ctlLine_134.Location = New System.Drawing.Point(386, 385)
        Me._ctlLine_134.Name = "_ctlLine_134"
        Me._ctlLine_134.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_134.TabIndex = 846
        Me._ctlLine_135.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_135, CType(135, Short))
        Me._ctlLine_135.Location = New System.Drawing.Point(482, 385)
        Me._ctlLine_135.Name = "_ctlLine_135"
        Me._ctlLine_135.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_135.TabIndex = 847
        Me._ctlLine_136.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_136, CType(136, Short))
        Me._ctlLine_136.Location = New System.Drawing.Point(578, 385)
        Me._ctlLine_136.Name = "_ctlLine_136"
        Me._ctlLine_136.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_136.TabIndex = 848
        Me._ctlLine_137.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_137, CType(137, Short))
        Me._ctlLine_137.Location = New System.Drawing.Point(578, 433)
        Me._ctlLine_137.Name = "_ctlLine_137"
        Me._ctlLine_137.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_137.TabIndex = 849
        Me._ctlLine_138.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_138, CType(138, Short))
        Me._ctlLine_138.Location = New System.Drawing.Point(2, 417)
        Me._ctlLine_138.Name = "_ctlLine_138"
        Me._ctlLine_138.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_138.TabIndex = 850
        Me._ctlLine_139.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_139, CType(139, Short))
        Me._ctlLine_139.Location = New System.Drawing.Point(2, 417)
        Me._ctlLine_139.Name = "_ctlLine_139"
        Me._ctlLine_139.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_139.TabIndex = 851
        Me._ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_140, CType(140, Short))
        Me._ctlLine_140.Location = New System.Drawing.Point(98, 417)
        Me._ctlLine_140.Name = "_ctlLine_140"
        Me._ctlLine_140.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_140.TabIndex = 852
        Me._ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_141, CType(141, Short))
        Me._ctlLine_141.Location = New System.Drawing.Point(194, 417)
        Me._ctlLine_141.Name = "_ctlLine_141"
        Me._ctlLine_141.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_141.TabIndex = 853
        Me._ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_142, CType(142, Short))
        Me._ctlLine_142.Location = New System.Drawing.Point(290, 417)
        Me._ctlLine_142.Name = "_ctlLine_142"
        Me._ctlLine_142.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_142.TabIndex = 854
        Me._ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_143, CType(143, Short))
        Me._ctlLine_143.Location = New System.Drawing.Point(386, 417)
        Me._ctlLine_143.Name = "_ctlLine_143"
        Me._ctlLine_143.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_143.TabIndex = 855
        Me._ctlLine_144.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_144, CType(144, Short))
        Me._ctlLine_144.Location = New System.Drawing.Point(482, 417)
        Me._ctlLine_144.Name = "_ctlLine_144"
        Me._ctlLine_144.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_144.TabIndex = 856
        Me._ctlLine_145.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_145, CType(145, Short))
        Me._ctlLine_145.Location = New System.Drawing.Point(482, 417)
        Me._ctlLine_145.Name = "_ctlLine_145"
        Me._ctlLine_145.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_145.TabIndex = 857
        Me._ctlLine_146.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_146, CType(146, Short))
        Me._ctlLine_146.Location = New System.Drawing.Point(2, 449)
        Me._ctlLine_146.Name = "_ctlLine_146"
        Me._ctlLine_146.Size = New System.Drawing.Size(480, 1)
        Me._ctlLine_146.TabIndex = 858
        Me._ctlLine_147.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_147, CType(147, Short))
        Me._ctlLine_147.Location = New System.Drawing.Point(2, 449)
        Me._ctlLine_147.Name = "_ctlLine_147"
        Me._ctlLine_147.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_147.TabIndex = 859
        Me._ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_148, CType(148, Short))
        Me._ctlLine_148.Location = New System.Drawing.Point(55, 449)
        Me._ctlLine_148.Name = "_ctlLine_148"
        Me._ctlLine_148.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_148.TabIndex = 860
        Me._ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_149, CType(149, Short))
        Me._ctlLine_149.Location = New System.Drawing.Point(74, 449)
        Me._ctlLine_149.Name = "_ctlLine_149"
        Me._ctlLine_149.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_149.TabIndex = 861
        Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_150, CType(150, Short))
        Me._ctlLine_150.Location = New System.Drawing.Point(132, 449)
        Me._ctlLine_150.Name = "_ctlLine_150"
        Me._ctlLine_150.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_150.TabIndex = 862
        Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_151, CType(151, Short))
        Me._ctlLine_151.Location = New System.Drawing.Point(151, 449)
        Me._ctlLine_151.Name = "_ctlLine_151"
        Me._ctlLine_151.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_151.TabIndex = 863
        Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_152, CType(152, Short))
        Me._ctlLine_152.Location = New System.Drawing.Point(194, 449)
        Me._ctlLine_152.Name = "_ctlLine_152"
        Me._ctlLine_152.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_152.TabIndex = 864
        Me._ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_153, CType(153, Short))
        Me._ctlLine_153.Location = New System.Drawing.Point(386, 449)
        Me._ctlLine_153.Name = "_ctlLine_153"
        Me._ctlLine_153.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_153.TabIndex = 865
        Me._ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_154, CType(154, Short))
        Me._ctlLine_154.Location = New System.Drawing.Point(482, 449)
        Me._ctlLine_154.Name = "_ctlLine_154"
        Me._ctlLine_154.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_154.TabIndex = 866
        Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_155, CType(155, Short))
        Me._ctlLine_155.Location = New System.Drawing.Point(578, 449)
        Me._ctlLine_155.Name = "_ctlLine_155"
        Me._ctlLine_155.Size = New System.Drawing.Size(192, 1)
        Me._ctlLine_155.TabIndex = 867
        Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_156, CType(156, Short))
        Me._ctlLine_156.Location = New System.Drawing.Point(636, 449)
        Me._ctlLine_156.Name = "_ctlLine_156"
        Me._ctlLine_156.Size = New System.Drawing.Size(135, 1)
        Me._ctlLine_156.TabIndex = 868
        Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_157, CType(157, Short))
        Me._ctlLine_157.Location = New System.Drawing.Point(2, 465)
        Me._ctlLine_157.Name = "_ctlLine_157"
        Me._ctlLine_157.Size = New System.Drawing.Size(192, 1)
        Me._ctlLine_157.TabIndex = 869
        Me._ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_158, CType(158, Short))
        Me._ctlLine_158.Location = New System.Drawing.Point(194, 465)
        Me._ctlLine_158.Name = "_ctlLine_158"
        Me._ctlLine_158.Size = New System.Drawing.Size(192, 1)
        Me._ctlLine_158.TabIndex = 870
        Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_159, CType(159, Short))
        Me._ctlLine_159.Location = New System.Drawing.Point(386, 465)
        Me._ctlLine_159.Name = "_ctlLine_159"
        Me._ctlLine_159.Size = New System.Drawing.Size(384, 1)
        Me._ctlLine_159.TabIndex = 871
        Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_160, CType(160, Short))
        Me._ctlLine_160.Location = New System.Drawing.Point(2, 481)
        Me._ctlLine_160.Name = "_ctlLine_160"
        Me._ctlLine_160.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_160.TabIndex = 872
        Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_161, CType(161, Short))
        Me._ctlLine_161.Location = New System.Drawing.Point(2, 481)
        Me._ctlLine_161.Name = "_ctlLine_161"
        Me._ctlLine_161.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_161.TabIndex = 873
        Me._ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_162, CType(162, Short))
        Me._ctlLine_162.Location = New System.Drawing.Point(2, 529)
        Me._ctlLine_162.Name = "_ctlLine_162"
        Me._ctlLine_162.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_162.TabIndex = 874
        Me._ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_163, CType(163, Short))
        Me._ctlLine_163.Location = New System.Drawing.Point(2, 577)
        Me._ctlLine_163.Name = "_ctlLine_163"
        Me._ctlLine_163.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_163.TabIndex = 875
        Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_164, CType(164, Short))
        Me._ctlLine_164.Location = New System.Drawing.Point(2, 625)
        Me._ctlLine_164.Name = "_ctlLine_164"
        Me._ctlLine_164.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_164.TabIndex = 876
        Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_165, CType(165, Short))
        Me._ctlLine_165.Location = New System.Drawing.Point(770, 481)
        Me._ctlLine_165.Name = "_ctlLine_165"
        Me._ctlLine_165.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_165.TabIndex = 877
        Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_166, CType(166, Short))
        Me._ctlLine_166.Location = New System.Drawing.Point(770, 529)
        Me._ctlLine_166.Name = "_ctlLine_166"
        Me._ctlLine_166.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_166.TabIndex = 878
        Me._ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_167, CType(167, Short))
        Me._ctlLine_167.Location = New System.Drawing.Point(770, 577)
        Me._ctlLine_167.Name = "_ctlLine_167"
        Me._ctlLine_167.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_167.TabIndex = 879
        Me._ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_168, CType(168, Short))
        Me._ctlLine_168.Location = New System.Drawing.Point(770, 625)
        Me._ctlLine_168.Name = "_ctlLine_168"
        Me._ctlLine_168.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_168.TabIndex = 880
        Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_169, CType(169, Short))
        Me._ctlLine_169.Location = New System.Drawing.Point(2, 641)
        Me._ctlLine_169.Name = "_ctlLine_169"
        Me._ctlLine_169.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_169.TabIndex = 881
        Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_170, CType(170, Short))
        Me._ctlLine_170.Location = New System.Drawing.Point(45, 481)
        Me._ctlLine_170.Name = "_ctlLine_170"
        Me._ctlLine_170.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_170.TabIndex = 882
        Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_171, CType(171, Short))
        Me._ctlLine_171.Location = New System.Drawing.Point(84, 481)
        Me._ctlLine_171.Name = "_ctlLine_171"
        Me._ctlLine_171.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_171.TabIndex = 883
        Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_172, CType(172, Short))
        Me._ctlLine_172.Location = New System.Drawing.Point(338, 481)
        Me._ctlLine_172.Name = "_ctlLine_172"
        Me._ctlLine_172.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_172.TabIndex = 884
        Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_173, CType(173, Short))
        Me._ctlLine_173.Location = New System.Drawing.Point(626, 481)
        Me._ctlLine_173.Name = "_ctlLine_173"
        Me._ctlLine_173.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_173.TabIndex = 885
        Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_174, CType(174, Short))
        Me._ctlLine_174.Location = New System.Drawing.Point(727, 481)
        Me._ctlLine_174.Name = "_ctlLine_174"
        Me._ctlLine_174.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_174.TabIndex = 886
        Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_175, CType(175, Short))
        Me._ctlLine_175.Location = New System.Drawing.Point(84, 497)
        Me._ctlLine_175.Name = "_ctlLine_175"
        Me._ctlLine_175.Size = New System.Drawing.Size(543, 1)
        Me._ctlLine_175.TabIndex = 887
        Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_176, CType(176, Short))
        Me._ctlLine_176.Location = New System.Drawing.Point(2, 513)
        Me._ctlLine_176.Name = "_ctlLine_176"
        Me._ctlLine_176.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_176.TabIndex = 888
        Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_177, CType(177, Short))
        Me._ctlLine_177.Location = New System.Drawing.Point(520, 513)
        Me._ctlLine_177.Name = "_ctlLine_177"
        Me._ctlLine_177.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_177.TabIndex = 889
        Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_178, CType(178, Short))
        Me._ctlLine_178.Location = New System.Drawing.Point(520, 529)
        Me._ctlLine_178.Name = "_ctlLine_178"
        Me._ctlLine_178.Size = New System.Drawing.Size(250, 1)
        Me._ctlLine_178.TabIndex = 890
        Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_179, CType(179, Short))
        Me._ctlLine_179.Location = New System.Drawing.Point(2, 545)
        Me._ctlLine_179.Name = "_ctlLine_179"
        Me._ctlLine_179.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_179.TabIndex = 891
        Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_180, CType(180, Short))
        Me._ctlLine_180.Location = New System.Drawing.Point(520, 545)
        Me._ctlLine_180.Name = "_ctlLine_180"
        Me._ctlLine_180.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_180.TabIndex = 892
        Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_181, CType(181, Short))
        Me._ctlLine_181.Location = New System.Drawing.Point(2, 561)
        Me._ctlLine_181.Name = "_ctlLine_181"
        Me._ctlLine_181.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_181.TabIndex = 893
        Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_182, CType(182, Short))
        Me._ctlLine_182.Location = New System.Drawing.Point(26, 561)
        Me._ctlLine_182.Name = "_ctlLine_182"
        Me._ctlLine_182.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_182.TabIndex = 894
        Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_183, CType(183, Short))
        Me._ctlLine_183.Location = New System.Drawing.Point(520, 561)
        Me._ctlLine_183.Name = "_ctlLine_183"
        Me._ctlLine_183.Size = New System.Drawing.Size(250, 1)
        Me._ctlLine_183.TabIndex = 895
        Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_184, CType(184, Short))
        Me._ctlLine_184.Location = New System.Drawing.Point(2, 577)
        Me._ctlLine_184.Name = "_ctlLine_184"
        Me._ctlLine_184.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_184.TabIndex = 896
        Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_185, CType(185, Short))
        Me._ctlLine_185.Location = New System.Drawing.Point(141, 577)
        Me._ctlLine_185.Name = "_ctlLine_185"
        Me._ctlLine_185.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_185.TabIndex = 897
        Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_186, CType(186, Short))
        Me._ctlLine_186.Location = New System.Drawing.Point(228, 577)
        Me._ctlLine_186.Name = "_ctlLine_186"
        Me._ctlLine_186.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_186.TabIndex = 898
        Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_187, CType(187, Short))
        Me._ctlLine_187.Location = New System.Drawing.Point(472, 577)
        Me._ctlLine_187.Name = "_ctlLine_187"
        Me._ctlLine_187.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_187.TabIndex = 899
        Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_188, CType(188, Short))
        Me._ctlLine_188.Location = New System.Drawing.Point(501, 577)
        Me._ctlLine_188.Name = "_ctlLine_188"
        Me._ctlLine_188.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_188.TabIndex = 900
        Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_189, CType(189, Short))
        Me._ctlLine_189.Location = New System.Drawing.Point(679, 577)
        Me._ctlLine_189.Name = "_ctlLine_189"
        Me._ctlLine_189.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_189.TabIndex = 901
        Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_190, CType(190, Short))
        Me._ctlLine_190.Location = New System.Drawing.Point(679, 593)
        Me._ctlLine_190.Name = "_ctlLine_190"
        Me._ctlLine_190.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_190.TabIndex = 902
        Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_191, CType(191, Short))
        Me._ctlLine_191.Location = New System.Drawing.Point(698, 593)
        Me._ctlLine_191.Name = "_ctlLine_191"
        Me._ctlLine_191.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_191.TabIndex = 903
        Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_192, CType(192, Short))
        Me._ctlLine_192.Location = New System.Drawing.Point(727, 593)
        Me._ctlLine_192.Name = "_ctlLine_192"
        Me._ctlLine_192.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_192.TabIndex = 904
        Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_193, CType(193, Short))
        Me._ctlLine_193.Location = New System.Drawing.Point(727, 593)
        Me._ctlLine_193.Name = "_ctlLine_193"
        Me._ctlLine_193.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_193.TabIndex = 905
        Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_194, CType(194, Short))
        Me._ctlLine_194.Location = New System.Drawing.Point(746, 593)
        Me._ctlLine_194.Name = "_ctlLine_194"
        Me._ctlLine_194.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_194.TabIndex = 906
        Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_195, CType(195, Short))
        Me._ctlLine_195.Location = New System.Drawing.Point(2, 609)
        Me._ctlLine_195.Name = "_ctlLine_195"
        Me._ctlLine_195.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_195.TabIndex = 907
        Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_196, CType(196, Short))
        Me._ctlLine_196.Location = New System.Drawing.Point(204, 609)
        Me._ctlLine_196.Name = "_ctlLine_196"
        Me._ctlLine_196.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_196.TabIndex = 908
        Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_197, CType(197, Short))
        Me._ctlLine_197.Location = New System.Drawing.Point(300, 609)
        Me._ctlLine_197.Name = "_ctlLine_197"
        Me._ctlLine_197.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_197.TabIndex = 909
        Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_198, CType(198, Short))
        Me._ctlLine_198.Location = New System.Drawing.Point(525, 609)
        Me._ctlLine_198.Name = "_ctlLine_198"
        Me._ctlLine_198.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_198.TabIndex = 910
        Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_199, CType(199, Short))
        Me._ctlLine_199.Location = New System.Drawing.Point(636, 609)
        Me._ctlLine_199.Name = "_ctlLine_199"
        Me._ctlLine_199.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_199.TabIndex = 911
        Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_200, CType(200, Short))
        Me._ctlLine_200.Location = New System.Drawing.Point(2, 641)
        Me._ctlLine_200.Name = "_ctlLine_200"
        Me._ctlLine_200.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_200.TabIndex = 912
        Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_201, CType(201, Short))
        Me._ctlLine_201.Location = New System.Drawing.Point(218, 641)
        Me._ctlLine_201.Name = "_ctlLine_201"
        Me._ctlLine_201.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_201.TabIndex = 913
        Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_202, CType(202, Short))
        Me._ctlLine_202.Location = New System.Drawing.Point(218, 641)
        Me._ctlLine_202.Name = "_ctlLine_202"
        Me._ctlLine_202.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_202.TabIndex = 914
        Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_203, CType(203, Short))
        Me._ctlLine_203.Location = New System.Drawing.Point(237, 641)
        Me._ctlLine_203.Name = "_ctlLine_203"
        Me._ctlLine_203.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_203.TabIndex = 915
        Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_204, CType(204, Short))
        Me._ctlLine_204.Location = New System.Drawing.Point(218, 657)
        Me._ctlLine_204.Name = "_ctlLine_204"
        Me._ctlLine_204.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_204.TabIndex = 916
        Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_205, CType(205, Short))
        Me._ctlLine_205.Location = New System.Drawing.Point(266, 641)
        Me._ctlLine_205.Name = "_ctlLine_205"
        Me._ctlLine_205.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_205.TabIndex = 917
        Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_206, CType(206, Short))
        Me._ctlLine_206.Location = New System.Drawing.Point(266, 641)
        Me._ctlLine_206.Name = "_ctlLine_206"
        Me._ctlLine_206.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_206.TabIndex = 918
        Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_207, CType(207, Short))
        Me._ctlLine_207.Location = New System.Drawing.Point(285, 641)
        Me._ctlLine_207.Name = "_ctlLine_207"
        Me._ctlLine_207.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_207.TabIndex = 919
        Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_208, CType(208, Short))
        Me._ctlLine_208.Location = New System.Drawing.Point(266, 657)
        Me._ctlLine_208.Name = "_ctlLine_208"
        Me._ctlLine_208.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_208.TabIndex = 920
        Me._ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_209, CType(209, Short))
        Me._ctlLine_209.Location = New System.Drawing.Point(2, 657)
        Me._ctlLine_209.Name = "_ctlLine_209"
        Me._ctlLine_209.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_209.TabIndex = 921
        Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_210, CType(210, Short))
        Me._ctlLine_210.Location = New System.Drawing.Point(2, 657)
        Me._ctlLine_210.Name = "_ctlLine_210"
        Me._ctlLine_210.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_210.TabIndex = 922
        Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_211, CType(211, Short))
        Me._ctlLine_211.Location = New System.Drawing.Point(2, 705)
        Me._ctlLine_211.Name = "_ctlLine_211"
        Me._ctlLine_211.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_211.TabIndex = 923
        Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_212, CType(212, Short))
        Me._ctlLine_212.Location = New System.Drawing.Point(2, 753)
        Me._ctlLine_212.Name = "_ctlLine_212"
        Me._ctlLine_212.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_212.TabIndex = 924
        Me._ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_213, CType(213, Short))
        Me._ctlLine_213.Location = New System.Drawing.Point(770, 657)
        Me._ctlLine_213.Name = "_ctlLine_213"
        Me._ctlLine_213.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_213.TabIndex = 925
        Me._ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_214, CType(214, Short))
        Me._ctlLine_214.Location = New System.Drawing.Point(770, 705)
        Me._ctlLine_214.Name = "_ctlLine_214"
        Me._ctlLine_214.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_214.TabIndex = 926
        Me._ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_215, CType(215, Short))
        Me._ctlLine_215.Location = New System.Drawing.Point(770, 753)
        Me._ctlLine_215.Name = "_ctlLine_215"
        Me._ctlLine_215.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_215.TabIndex = 927
        Me._ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_216, CType(216, Short))
        Me._ctlLine_216.Location = New System.Drawing.Point(2, 785)
        Me._ctlLine_216.Name = "_ctlLine_216"
        Me._ctlLine_216.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_216.TabIndex = 928
        Me._ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_217, CType(217, Short))
        Me._ctlLine_217.Location = New System.Drawing.Point(343, 657)
        Me._ctlLine_217.Name = "_ctlLine_217"
        Me._ctlLine_217.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_217.TabIndex = 929
        Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_218, CType(218, Short))
        Me._ctlLine_218.Location = New System.Drawing.Point(444, 657)
        Me._ctlLine_218.Name = "_ctlLine_218"
        Me._ctlLine_218.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_218.TabIndex = 930
        Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_219, CType(219, Short))
        Me._ctlLine_219.Location = New System.Drawing.Point(343, 673)
        Me._ctlLine_219.Name = "_ctlLine_219"
        Me._ctlLine_219.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_219.TabIndex = 931
        Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_220, CType(220, Short))
        Me._ctlLine_220.Location = New System.Drawing.Point(362, 673)
        Me._ctlLine_220.Name = "_ctlLine_220"
        Me._ctlLine_220.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_220.TabIndex = 932
        Me._ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_221, CType(221, Short))
        Me._ctlLine_221.Location = New System.Drawing.Point(391, 673)
        Me._ctlLine_221.Name = "_ctlLine_221"
        Me._ctlLine_221.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_221.TabIndex = 933
        Me._ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_222, CType(222, Short))
        Me._ctlLine_222.Location = New System.Drawing.Point(391, 673)
        Me._ctlLine_222.Name = "_ctlLine_222"
        Me._ctlLine_222.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_222.TabIndex = 934
        Me._ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_223, CType(223, Short))
        Me._ctlLine_223.Location = New System.Drawing.Point(410, 673)
        Me._ctlLine_223.Name = "_ctlLine_223"
        Me._ctlLine_223.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_223.TabIndex = 935
        Me._ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_224, CType(224, Short))
        Me._ctlLine_224.Location = New System.Drawing.Point(444, 673)
        Me._ctlLine_224.Name = "_ctlLine_224"
        Me._ctlLine_224.Size = New System.Drawing.Size(327, 1)
        Me._ctlLine_224.TabIndex = 936
        Me._ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_225, CType(225, Short))
        Me._ctlLine_225.Location = New System.Drawing.Point(2, 689)
        Me._ctlLine_225.Name = "_ctlLine_225"
        Me._ctlLine_225.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_225.TabIndex = 937
        Me._ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_226, CType(226, Short))
        Me._ctlLine_226.Location = New System.Drawing.Point(520, 689)
        Me._ctlLine_226.Name = "_ctlLine_226"
        Me._ctlLine_226.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_226.TabIndex = 938
        Me._ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_227, CType(227, Short))
        Me._ctlLine_227.Location = New System.Drawing.Point(520, 705)
        Me._ctlLine_227.Name = "_ctlLine_227"
        Me._ctlLine_227.Size = New System.Drawing.Size(250, 1)
        Me._ctlLine_227.TabIndex = 939
        Me._ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_228, CType(228, Short))
        Me._ctlLine_228.Location = New System.Drawing.Point(2, 721)
        Me._ctlLine_228.Name = "_ctlLine_228"
        Me._ctlLine_228.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_228.TabIndex = 940
        Me._ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_229, CType(229, Short))
        Me._ctlLine_229.Location = New System.Drawing.Point(520, 721)
        Me._ctlLine_229.Name = "_ctlLine_229"
        Me._ctlLine_229.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_229.TabIndex = 941
        Me._ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_230, CType(230, Short))
        Me._ctlLine_230.Location = New System.Drawing.Point(2, 737)
        Me._ctlLine_230.Name = "_ctlLine_230"
        Me._ctlLine_230.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_230.TabIndex = 942
        Me._ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_231, CType(231, Short))
        Me._ctlLine_231.Location = New System.Drawing.Point(26, 737)
        Me._ctlLine_231.Name = "_ctlLine_231"
        Me._ctlLine_231.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_231.TabIndex = 943
        Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_232, CType(232, Short))
        Me._ctlLine_232.Location = New System.Drawing.Point(520, 737)
        Me._ctlLine_232.Name = "_ctlLine_232"
        Me._ctlLine_232.Size = New System.Drawing.Size(250, 1)
        Me._ctlLine_232.TabIndex = 944
        Me._ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_233, CType(233, Short))
        Me._ctlLine_233.Location = New System.Drawing.Point(2, 753)
        Me._ctlLine_233.Name = "_ctlLine_233"
        Me._ctlLine_233.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_233.TabIndex = 945
        Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_234, CType(234, Short))
        Me._ctlLine_234.Location = New System.Drawing.Point(204, 753)
        Me._ctlLine_234.Name = "_ctlLine_234"
        Me._ctlLine_234.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_234.TabIndex = 946
        Me._ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_235, CType(235, Short))
        Me._ctlLine_235.Location = New System.Drawing.Point(300, 753)
        Me._ctlLine_235.Name = "_ctlLine_235"
        Me._ctlLine_235.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_235.TabIndex = 947
        Me._ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_236, CType(236, Short))
        Me._ctlLine_236.Location = New System.Drawing.Point(2, 801)
        Me._ctlLine_236.Name = "_ctlLine_236"
        Me._ctlLine_236.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_236.TabIndex = 948
        Me._ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_237, CType(237, Short))
        Me._ctlLine_237.Location = New System.Drawing.Point(2, 801)
        Me._ctlLine_237.Name = "_ctlLine_237"
        Me._ctlLine_237.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_237.TabIndex = 949
        Me._ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_238, CType(238, Short))
        Me._ctlLine_238.Location = New System.Drawing.Point(770, 801)
        Me._ctlLine_238.Name = "_ctlLine_238"
        Me._ctlLine_238.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_238.TabIndex = 950
        Me._ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_239, CType(239, Short))
        Me._ctlLine_239.Location = New System.Drawing.Point(2, 849)
        Me._ctlLine_239.Name = "_ctlLine_239"
        Me._ctlLine_239.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_239.TabIndex = 951
        Me._ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_240, CType(240, Short))
        Me._ctlLine_240.Location = New System.Drawing.Point(362, 801)
        Me._ctlLine_240.Name = "_ctlLine_240"
        Me._ctlLine_240.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_240.TabIndex = 952
        Me._ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_241, CType(241, Short))
        Me._ctlLine_241.Location = New System.Drawing.Point(506, 801)
        Me._ctlLine_241.Name = "_ctlLine_241"
        Me._ctlLine_241.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_241.TabIndex = 953
        Me._ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_242, CType(242, Short))
        Me._ctlLine_242.Location = New System.Drawing.Point(525, 801)
        Me._ctlLine_242.Name = "_ctlLine_242"
        Me._ctlLine_242.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_242.TabIndex = 954
        Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_243, CType(243, Short))
        Me._ctlLine_243.Location = New System.Drawing.Point(544, 801)
        Me._ctlLine_243.Name = "_ctlLine_243"
        Me._ctlLine_243.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_243.TabIndex = 955
        Me._ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_244, CType(244, Short))
        Me._ctlLine_244.Location = New System.Drawing.Point(564, 801)
        Me._ctlLine_244.Name = "_ctlLine_244"
        Me._ctlLine_244.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_244.TabIndex = 956
        Me._ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_245, CType(245, Short))
        Me._ctlLine_245.Location = New System.Drawing.Point(602, 801)
        Me._ctlLine_245.Name = "_ctlLine_245"
        Me._ctlLine_245.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_245.TabIndex = 957
        Me._ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_246, CType(246, Short))
        Me._ctlLine_246.Location = New System.Drawing.Point(2, 817)
        Me._ctlLine_246.Name = "_ctlLine_246"
        Me._ctlLine_246.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_246.TabIndex = 958
        Me._ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_247, CType(247, Short))
        Me._ctlLine_247.Location = New System.Drawing.Point(362, 817)
        Me._ctlLine_247.Name = "_ctlLine_247"
        Me._ctlLine_247.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_247.TabIndex = 959
        Me._ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_248, CType(248, Short))
        Me._ctlLine_248.Location = New System.Drawing.Point(506, 817)
        Me._ctlLine_248.Name = "_ctlLine_248"
        Me._ctlLine_248.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_248.TabIndex = 960
        Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_249, CType(249, Short))
        Me._ctlLine_249.Location = New System.Drawing.Point(525, 817)
        Me._ctlLine_249.Name = "_ctlLine_249"
        Me._ctlLine_249.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_249.TabIndex = 961
        Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_250, CType(250, Short))
        Me._ctlLine_250.Location = New System.Drawing.Point(544, 817)
        Me._ctlLine_250.Name = "_ctlLine_250"
        Me._ctlLine_250.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_250.TabIndex = 962
        Me._ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_251, CType(251, Short))
        Me._ctlLine_251.Location = New System.Drawing.Point(564, 817)
        Me._ctlLine_251.Name = "_ctlLine_251"
        Me._ctlLine_251.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_251.TabIndex = 963
        Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_252, CType(252, Short))
        Me._ctlLine_252.Location = New System.Drawing.Point(602, 817)
        Me._ctlLine_252.Name = "_ctlLine_252"
        Me._ctlLine_252.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_252.TabIndex = 964
        Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_253, CType(253, Short))
        Me._ctlLine_253.Location = New System.Drawing.Point(2, 833)
        Me._ctlLine_253.Name = "_ctlLine_253"
        Me._ctlLine_253.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_253.TabIndex = 965
        Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_254, CType(254, Short))
        Me._ctlLine_254.Location = New System.Drawing.Point(362, 833)
        Me._ctlLine_254.Name = "_ctlLine_254"
        Me._ctlLine_254.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_254.TabIndex = 966
        Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_255, CType(255, Short))
        Me._ctlLine_255.Location = New System.Drawing.Point(506, 833)
        Me._ctlLine_255.Name = "_ctlLine_255"
        Me._ctlLine_255.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_255.TabIndex = 967
        Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_256, CType(256, Short))
        Me._ctlLine_256.Location = New System.Drawing.Point(525, 833)
        Me._ctlLine_256.Name = "_ctlLine_256"
        Me._ctlLine_256.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_256.TabIndex = 968
        Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_257, CType(257, Short))
        Me._ctlLine_257.Location = New System.Drawing.Point(544, 833)
        Me._ctlLine_257.Name = "_ctlLine_257"
        Me._ctlLine_257.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_257.TabIndex = 969
        Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_258, CType(258, Short))
        Me._ctlLine_258.Location = New System.Drawing.Point(564, 833)
        Me._ctlLine_258.Name = "_ctlLine_258"
        Me._ctlLine_258.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_258.TabIndex = 970
        Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_259, CType(259, Short))
        Me._ctlLine_259.Location = New System.Drawing.Point(602, 833)
        Me._ctlLine_259.Name = "_ctlLine_259"
        Me._ctlLine_259.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_259.TabIndex = 971
        Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_260, CType(260, Short))
        Me._ctlLine_260.Location = New System.Drawing.Point(2, 849)
        Me._ctlLine_260.Name = "_ctlLine_260"
        Me._ctlLine_260.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_260.TabIndex = 972
        Me._ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_261, CType(261, Short))
        Me._ctlLine_261.Location = New System.Drawing.Point(2, 865)
        Me._ctlLine_261.Name = "_ctlLine_261"
        Me._ctlLine_261.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_261.TabIndex = 973
        Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_262, CType(262, Short))
        Me._ctlLine_262.Location = New System.Drawing.Point(2, 865)
        Me._ctlLine_262.Name = "_ctlLine_262"
        Me._ctlLine_262.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_262.TabIndex = 974
        Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_263, CType(263, Short))
        Me._ctlLine_263.Location = New System.Drawing.Point(2, 913)
        Me._ctlLine_263.Name = "_ctlLine_263"
        Me._ctlLine_263.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_263.TabIndex = 975
        Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_264, CType(264, Short))
        Me._ctlLine_264.Location = New System.Drawing.Point(2, 961)
        Me._ctlLine_264.Name = "_ctlLine_264"
        Me._ctlLine_264.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_264.TabIndex = 976
        Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_265, CType(265, Short))
        Me._ctlLine_265.Location = New System.Drawing.Point(770, 865)
        Me._ctlLine_265.Name = "_ctlLine_265"
        Me._ctlLine_265.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_265.TabIndex = 977
        Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_266, CType(266, Short))
        Me._ctlLine_266.Location = New System.Drawing.Point(770, 913)
        Me._ctlLine_266.Name = "_ctlLine_266"
        Me._ctlLine_266.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_266.TabIndex = 978
        Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_267, CType(267, Short))
        Me._ctlLine_267.Location = New System.Drawing.Point(770, 961)
    End Sub

End Class
