Partial Class frmAccCApp2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        _ctlLine_87.Location = New System.Drawing.Point(597, 81)
        _ctlLine_87.Name = "_ctlLine_87"
        _ctlLine_87.Size = New System.Drawing.Size(1, 16)
        _ctlLine_87.TabIndex = 777
        _ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_88, CShort(88))
        _ctlLine_88.Location = New System.Drawing.Point(645, 81)
        _ctlLine_88.Name = "_ctlLine_88"
        _ctlLine_88.Size = New System.Drawing.Size(125, 1)
        _ctlLine_88.TabIndex = 778
        _ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_89, CShort(89))
        _ctlLine_89.Location = New System.Drawing.Point(645, 81)
        _ctlLine_89.Name = "_ctlLine_89"
        _ctlLine_89.Size = New System.Drawing.Size(1, 16)
        _ctlLine_89.TabIndex = 779
        _ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_90, CShort(90))
        _ctlLine_90.Location = New System.Drawing.Point(664, 81)
        _ctlLine_90.Name = "_ctlLine_90"
        _ctlLine_90.Size = New System.Drawing.Size(1, 16)
        _ctlLine_90.TabIndex = 780
        _ctlLine_91.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_91, CShort(91))
        _ctlLine_91.Location = New System.Drawing.Point(703, 81)
        _ctlLine_91.Name = "_ctlLine_91"
        _ctlLine_91.Size = New System.Drawing.Size(1, 16)
        _ctlLine_91.TabIndex = 781
        _ctlLine_92.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_92, CShort(92))
        _ctlLine_92.Location = New System.Drawing.Point(722, 81)
        _ctlLine_92.Name = "_ctlLine_92"
        _ctlLine_92.Size = New System.Drawing.Size(1, 16)
        _ctlLine_92.TabIndex = 782
        _ctlLine_93.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_93, CShort(93))
        _ctlLine_93.Location = New System.Drawing.Point(31, 97)
        _ctlLine_93.Name = "_ctlLine_93"
        _ctlLine_93.Size = New System.Drawing.Size(116, 1)
        _ctlLine_93.TabIndex = 783
        _ctlLine_94.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_94, CShort(94))
        _ctlLine_94.Location = New System.Drawing.Point(146, 97)
        _ctlLine_94.Name = "_ctlLine_94"
        _ctlLine_94.Size = New System.Drawing.Size(125, 1)
        _ctlLine_94.TabIndex = 784
        _ctlLine_95.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_95, CShort(95))
        _ctlLine_95.Location = New System.Drawing.Point(146, 97)
        _ctlLine_95.Name = "_ctlLine_95"
        _ctlLine_95.Size = New System.Drawing.Size(1, 17)
        _ctlLine_95.TabIndex = 785
        _ctlLine_96.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_96, CShort(96))
        _ctlLine_96.Location = New System.Drawing.Point(271, 97)
        _ctlLine_96.Name = "_ctlLine_96"
        _ctlLine_96.Size = New System.Drawing.Size(1, 17)
        _ctlLine_96.TabIndex = 786
        _ctlLine_97.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_97, CShort(97))
        _ctlLine_97.Location = New System.Drawing.Point(271, 97)
        _ctlLine_97.Name = "_ctlLine_97"
        _ctlLine_97.Size = New System.Drawing.Size(125, 1)
        _ctlLine_97.TabIndex = 787
        _ctlLine_98.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_98, CShort(98))
        _ctlLine_98.Location = New System.Drawing.Point(396, 97)
        _ctlLine_98.Name = "_ctlLine_98"
        _ctlLine_98.Size = New System.Drawing.Size(1, 17)
        _ctlLine_98.TabIndex = 788
        _ctlLine_99.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_99, CShort(99))
        _ctlLine_99.Location = New System.Drawing.Point(396, 97)
        _ctlLine_99.Name = "_ctlLine_99"
        _ctlLine_99.Size = New System.Drawing.Size(125, 1)
        _ctlLine_99.TabIndex = 789
        _ctlLine_100.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_100, CShort(100))
        _ctlLine_100.Location = New System.Drawing.Point(520, 97)
        _ctlLine_100.Name = "_ctlLine_100"
        _ctlLine_100.Size = New System.Drawing.Size(125, 1)
        _ctlLine_100.TabIndex = 790
        _ctlLine_101.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_101, CShort(101))
        _ctlLine_101.Location = New System.Drawing.Point(520, 97)
        _ctlLine_101.Name = "_ctlLine_101"
        _ctlLine_101.Size = New System.Drawing.Size(1, 17)
        _ctlLine_101.TabIndex = 791
        _ctlLine_102.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_102, CShort(102))
        _ctlLine_102.Location = New System.Drawing.Point(645, 97)
        _ctlLine_102.Name = "_ctlLine_102"
        _ctlLine_102.Size = New System.Drawing.Size(1, 17)
        _ctlLine_102.TabIndex = 792
        _ctlLine_103.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_103, CShort(103))
        _ctlLine_103.Location = New System.Drawing.Point(645, 97)
        _ctlLine_103.Name = "_ctlLine_103"
        _ctlLine_103.Size = New System.Drawing.Size(125, 1)
        _ctlLine_103.TabIndex = 793
        _ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_104, CShort(104))
        _ctlLine_104.Location = New System.Drawing.Point(31, 113)
        _ctlLine_104.Name = "_ctlLine_104"
        _ctlLine_104.Size = New System.Drawing.Size(116, 1)
        _ctlLine_104.TabIndex = 794
        _ctlLine_105.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_105, CShort(105))
        _ctlLine_105.Location = New System.Drawing.Point(146, 113)
        _ctlLine_105.Name = "_ctlLine_105"
        _ctlLine_105.Size = New System.Drawing.Size(1, 16)
        _ctlLine_105.TabIndex = 795
        _ctlLine_106.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_106, CShort(106))
        _ctlLine_106.Location = New System.Drawing.Point(146, 113)
        _ctlLine_106.Name = "_ctlLine_106"
        _ctlLine_106.Size = New System.Drawing.Size(125, 1)
        _ctlLine_106.TabIndex = 796
        _ctlLine_107.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_107, CShort(107))
        _ctlLine_107.Location = New System.Drawing.Point(271, 113)
        _ctlLine_107.Name = "_ctlLine_107"
        _ctlLine_107.Size = New System.Drawing.Size(1, 16)
        _ctlLine_107.TabIndex = 797
        _ctlLine_108.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_108, CShort(108))
        _ctlLine_108.Location = New System.Drawing.Point(271, 113)
        _ctlLine_108.Name = "_ctlLine_108"
        _ctlLine_108.Size = New System.Drawing.Size(125, 1)
        _ctlLine_108.TabIndex = 798
        _ctlLine_109.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_109, CShort(109))
        _ctlLine_109.Location = New System.Drawing.Point(396, 113)
        _ctlLine_109.Name = "_ctlLine_109"
        _ctlLine_109.Size = New System.Drawing.Size(1, 16)
        _ctlLine_109.TabIndex = 799
        _ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_110, CShort(110))
        _ctlLine_110.Location = New System.Drawing.Point(396, 113)
        _ctlLine_110.Name = "_ctlLine_110"
        _ctlLine_110.Size = New System.Drawing.Size(125, 1)
        _ctlLine_110.TabIndex = 800
        _ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_111, CShort(111))
        _ctlLine_111.Location = New System.Drawing.Point(520, 113)
        _ctlLine_111.Name = "_ctlLine_111"
        _ctlLine_111.Size = New System.Drawing.Size(125, 1)
        _ctlLine_111.TabIndex = 801
        _ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_112, CShort(112))
        _ctlLine_112.Location = New System.Drawing.Point(520, 113)
        _ctlLine_112.Name = "_ctlLine_112"
        _ctlLine_112.Size = New System.Drawing.Size(1, 16)
        _ctlLine_112.TabIndex = 802
        _ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_113, CShort(113))
        _ctlLine_113.Location = New System.Drawing.Point(645, 113)
        _ctlLine_113.Name = "_ctlLine_113"
        _ctlLine_113.Size = New System.Drawing.Size(1, 16)
        _ctlLine_113.TabIndex = 803
        _ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_114, CShort(114))
        _ctlLine_114.Location = New System.Drawing.Point(645, 113)
        _ctlLine_114.Name = "_ctlLine_114"
        _ctlLine_114.Size = New System.Drawing.Size(125, 1)
        _ctlLine_114.TabIndex = 804
        _ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_115, CShort(115))
        _ctlLine_115.Location = New System.Drawing.Point(31, 129)
        _ctlLine_115.Name = "_ctlLine_115"
        _ctlLine_115.Size = New System.Drawing.Size(116, 1)
        _ctlLine_115.TabIndex = 805
        _ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_116, CShort(116))
        _ctlLine_116.Location = New System.Drawing.Point(40, 129)
        _ctlLine_116.Name = "_ctlLine_116"
        _ctlLine_116.Size = New System.Drawing.Size(1, 48)
        _ctlLine_116.TabIndex = 806
        _ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_117, CShort(117))
        _ctlLine_117.Location = New System.Drawing.Point(40, 177)
        _ctlLine_117.Name = "_ctlLine_117"
        _ctlLine_117.Size = New System.Drawing.Size(1, 48)
        _ctlLine_117.TabIndex = 807
        _ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_118, CShort(118))
        _ctlLine_118.Location = New System.Drawing.Point(40, 225)
        _ctlLine_118.Name = "_ctlLine_118"
        _ctlLine_118.Size = New System.Drawing.Size(1, 48)
        _ctlLine_118.TabIndex = 808
        _ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_119, CShort(119))
        _ctlLine_119.Location = New System.Drawing.Point(40, 273)
        _ctlLine_119.Name = "_ctlLine_119"
        _ctlLine_119.Size = New System.Drawing.Size(1, 32)
        _ctlLine_119.TabIndex = 809
        _ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_120, CShort(120))
        _ctlLine_120.Location = New System.Drawing.Point(146, 129)
        _ctlLine_120.Name = "_ctlLine_120"
        _ctlLine_120.Size = New System.Drawing.Size(1, 16)
        _ctlLine_120.TabIndex = 810
        _ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_121, CShort(121))
        _ctlLine_121.Location = New System.Drawing.Point(146, 129)
        _ctlLine_121.Name = "_ctlLine_121"
        _ctlLine_121.Size = New System.Drawing.Size(125, 1)
        _ctlLine_121.TabIndex = 811
        _ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_122, CShort(122))
        _ctlLine_122.Location = New System.Drawing.Point(271, 129)
        _ctlLine_122.Name = "_ctlLine_122"
        _ctlLine_122.Size = New System.Drawing.Size(125, 1)
        _ctlLine_122.TabIndex = 812
        _ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_123, CShort(123))
        _ctlLine_123.Location = New System.Drawing.Point(271, 129)
        _ctlLine_123.Name = "_ctlLine_123"
        _ctlLine_123.Size = New System.Drawing.Size(1, 16)
        _ctlLine_123.TabIndex = 813
        _ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_124, CShort(124))
        _ctlLine_124.Location = New System.Drawing.Point(396, 129)
        _ctlLine_124.Name = "_ctlLine_124"
        _ctlLine_124.Size = New System.Drawing.Size(1, 16)
        _ctlLine_124.TabIndex = 814
        _ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_125, CShort(125))
        _ctlLine_125.Location = New System.Drawing.Point(396, 129)
        _ctlLine_125.Name = "_ctlLine_125"
        _ctlLine_125.Size = New System.Drawing.Size(125, 1)
        _ctlLine_125.TabIndex = 815
        _ctlLine_126.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_126, CShort(126))
        _ctlLine_126.Location = New System.Drawing.Point(520, 129)
        _ctlLine_126.Name = "_ctlLine_126"
        _ctlLine_126.Size = New System.Drawing.Size(1, 16)
        _ctlLine_126.TabIndex = 816
        _ctlLine_127.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_127, CShort(127))
        _ctlLine_127.Location = New System.Drawing.Point(520, 129)
        _ctlLine_127.Name = "_ctlLine_127"
        _ctlLine_127.Size = New System.Drawing.Size(125, 1)
        _ctlLine_127.TabIndex = 817
        _ctlLine_128.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_128, CShort(128))
        _ctlLine_128.Location = New System.Drawing.Point(645, 129)
        _ctlLine_128.Name = "_ctlLine_128"
        _ctlLine_128.Size = New System.Drawing.Size(125, 1)
        _ctlLine_128.TabIndex = 818
        _ctlLine_129.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_129, CShort(129))
        _ctlLine_129.Location = New System.Drawing.Point(645, 129)
        _ctlLine_129.Name = "_ctlLine_129"
        _ctlLine_129.Size = New System.Drawing.Size(1, 16)
        _ctlLine_129.TabIndex = 819
        _ctlLine_130.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_130, CShort(130))
        _ctlLine_130.Location = New System.Drawing.Point(40, 145)
        _ctlLine_130.Name = "_ctlLine_130"
        _ctlLine_130.Size = New System.Drawing.Size(106, 1)
        _ctlLine_130.TabIndex = 820
        _ctlLine_131.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_131, CShort(131))
        _ctlLine_131.Location = New System.Drawing.Point(146, 145)
        _ctlLine_131.Name = "_ctlLine_131"
        _ctlLine_131.Size = New System.Drawing.Size(125, 1)
        _ctlLine_131.TabIndex = 821
        _ctlLine_132.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_132, CShort(132))
        _ctlLine_132.Location = New System.Drawing.Point(146, 145)
        _ctlLine_132.Name = "_ctlLine_132"
        _ctlLine_132.Size = New System.Drawing.Size(1, 17)
        _ctlLine_132.TabIndex = 822
        _ctlLine_133.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_133, CShort(133))
        _ctlLine_133.Location = New System.Drawing.Point(271, 145)
        _ctlLine_133.Name = "_ctlLine_133"
        _ctlLine_133.Size = New System.Drawing.Size(1, 17)
        _ctlLine_133.TabIndex = 823
        _ctlLine_134.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_134, CShort(134))
        _ctlLine_134.Location = New System.Drawing.Point(271, 145)
        _ctlLine_134.Name = "_ctlLine_134"
        _ctlLine_134.Size = New System.Drawing.Size(125, 1)
        _ctlLine_134.TabIndex = 824
        _ctlLine_135.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_135, CShort(135))
        _ctlLine_135.Location = New System.Drawing.Point(396, 145)
        _ctlLine_135.Name = "_ctlLine_135"
        _ctlLine_135.Size = New System.Drawing.Size(1, 17)
        _ctlLine_135.TabIndex = 825
        _ctlLine_136.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_136, CShort(136))
        _ctlLine_136.Location = New System.Drawing.Point(396, 145)
        _ctlLine_136.Name = "_ctlLine_136"
        _ctlLine_136.Size = New System.Drawing.Size(125, 1)
        _ctlLine_136.TabIndex = 826
        _ctlLine_137.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_137, CShort(137))
        _ctlLine_137.Location = New System.Drawing.Point(520, 145)
        _ctlLine_137.Name = "_ctlLine_137"
        _ctlLine_137.Size = New System.Drawing.Size(125, 1)
        _ctlLine_137.TabIndex = 827
        _ctlLine_138.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_138, CShort(138))
        _ctlLine_138.Location = New System.Drawing.Point(520, 145)
        _ctlLine_138.Name = "_ctlLine_138"
        _ctlLine_138.Size = New System.Drawing.Size(1, 17)
        _ctlLine_138.TabIndex = 828
        _ctlLine_139.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_139, CShort(139))
        _ctlLine_139.Location = New System.Drawing.Point(645, 145)
        _ctlLine_139.Name = "_ctlLine_139"
        _ctlLine_139.Size = New System.Drawing.Size(125, 1)
        _ctlLine_139.TabIndex = 829
        _ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_140, CShort(140))
        _ctlLine_140.Location = New System.Drawing.Point(645, 145)
        _ctlLine_140.Name = "_ctlLine_140"
        _ctlLine_140.Size = New System.Drawing.Size(1, 17)
        _ctlLine_140.TabIndex = 830
        _ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_141, CShort(141))
        _ctlLine_141.Location = New System.Drawing.Point(40, 161)
        _ctlLine_141.Name = "_ctlLine_141"
        _ctlLine_141.Size = New System.Drawing.Size(106, 1)
        _ctlLine_141.TabIndex = 831
        _ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_142, CShort(142))
        _ctlLine_142.Location = New System.Drawing.Point(146, 161)
        _ctlLine_142.Name = "_ctlLine_142"
        _ctlLine_142.Size = New System.Drawing.Size(125, 1)
        _ctlLine_142.TabIndex = 832
        _ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_143, CShort(143))
        _ctlLine_143.Location = New System.Drawing.Point(146, 161)
        _ctlLine_143.Name = "_ctlLine_143"
        _ctlLine_143.Size = New System.Drawing.Size(1, 16)
        _ctlLine_143.TabIndex = 833
        _ctlLine_144.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_144, CShort(144))
        _ctlLine_144.Location = New System.Drawing.Point(271, 161)
        _ctlLine_144.Name = "_ctlLine_144"
        _ctlLine_144.Size = New System.Drawing.Size(125, 1)
        _ctlLine_144.TabIndex = 834
        _ctlLine_145.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_145, CShort(145))
        _ctlLine_145.Location = New System.Drawing.Point(271, 161)
        _ctlLine_145.Name = "_ctlLine_145"
        _ctlLine_145.Size = New System.Drawing.Size(1, 16)
        _ctlLine_145.TabIndex = 835
        _ctlLine_146.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_146, CShort(146))
        _ctlLine_146.Location = New System.Drawing.Point(396, 161)
        _ctlLine_146.Name = "_ctlLine_146"
        _ctlLine_146.Size = New System.Drawing.Size(125, 1)
        _ctlLine_146.TabIndex = 836
        _ctlLine_147.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_147, CShort(147))
        _ctlLine_147.Location = New System.Drawing.Point(396, 161)
        _ctlLine_147.Name = "_ctlLine_147"
        _ctlLine_147.Size = New System.Drawing.Size(1, 16)
        _ctlLine_147.TabIndex = 837
        _ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_148, CShort(148))
        _ctlLine_148.Location = New System.Drawing.Point(520, 161)
        _ctlLine_148.Name = "_ctlLine_148"
        _ctlLine_148.Size = New System.Drawing.Size(125, 1)
        _ctlLine_148.TabIndex = 838
        _ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_149, CShort(149))
        _ctlLine_149.Location = New System.Drawing.Point(520, 161)
        _ctlLine_149.Name = "_ctlLine_149"
        _ctlLine_149.Size = New System.Drawing.Size(1, 16)
        _ctlLine_149.TabIndex = 839
        _ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_150, CShort(150))
        _ctlLine_150.Location = New System.Drawing.Point(645, 161)
        _ctlLine_150.Name = "_ctlLine_150"
        _ctlLine_150.Size = New System.Drawing.Size(125, 1)
        _ctlLine_150.TabIndex = 840
        _ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_151, CShort(151))
        _ctlLine_151.Location = New System.Drawing.Point(645, 161)
        _ctlLine_151.Name = "_ctlLine_151"
        _ctlLine_151.Size = New System.Drawing.Size(1, 16)
        _ctlLine_151.TabIndex = 841
        _ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_152, CShort(152))
        _ctlLine_152.Location = New System.Drawing.Point(40, 177)
        _ctlLine_152.Name = "_ctlLine_152"
        _ctlLine_152.Size = New System.Drawing.Size(106, 1)
        _ctlLine_152.TabIndex = 842
        _ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_153, CShort(153))
        _ctlLine_153.Location = New System.Drawing.Point(146, 177)
        _ctlLine_153.Name = "_ctlLine_153"
        _ctlLine_153.Size = New System.Drawing.Size(125, 1)
        _ctlLine_153.TabIndex = 843
        _ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_154, CShort(154))
        _ctlLine_154.Location = New System.Drawing.Point(146, 177)
        _ctlLine_154.Name = "_ctlLine_154"
        _ctlLine_154.Size = New System.Drawing.Size(1, 16)
        _ctlLine_154.TabIndex = 844
        _ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_155, CShort(155))
        _ctlLine_155.Location = New System.Drawing.Point(271, 177)
        _ctlLine_155.Name = "_ctlLine_155"
        _ctlLine_155.Size = New System.Drawing.Size(1, 16)
        _ctlLine_155.TabIndex = 845
        _ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_156, CShort(156))
        _ctlLine_156.Location = New System.Drawing.Point(271, 177)
        _ctlLine_156.Name = "_ctlLine_156"
        _ctlLine_156.Size = New System.Drawing.Size(125, 1)
        _ctlLine_156.TabIndex = 846
        _ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_157, CShort(157))
        _ctlLine_157.Location = New System.Drawing.Point(396, 177)
        _ctlLine_157.Name = "_ctlLine_157"
        _ctlLine_157.Size = New System.Drawing.Size(125, 1)
        _ctlLine_157.TabIndex = 847
        _ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_158, CShort(158))
        _ctlLine_158.Location = New System.Drawing.Point(396, 177)
        _ctlLine_158.Name = "_ctlLine_158"
        _ctlLine_158.Size = New System.Drawing.Size(1, 16)
        _ctlLine_158.TabIndex = 848
        _ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_159, CShort(159))
        _ctlLine_159.Location = New System.Drawing.Point(520, 177)
        _ctlLine_159.Name = "_ctlLine_159"
        _ctlLine_159.Size = New System.Drawing.Size(125, 1)
        _ctlLine_159.TabIndex = 849
        _ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_160, CShort(160))
        _ctlLine_160.Location = New System.Drawing.Point(520, 177)
        _ctlLine_160.Name = "_ctlLine_160"
        _ctlLine_160.Size = New System.Drawing.Size(1, 16)
        _ctlLine_160.TabIndex = 850
        _ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_161, CShort(161))
        _ctlLine_161.Location = New System.Drawing.Point(645, 177)
        _ctlLine_161.Name = "_ctlLine_161"
        _ctlLine_161.Size = New System.Drawing.Size(125, 1)
        _ctlLine_161.TabIndex = 851
        _ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_162, CShort(162))
        _ctlLine_162.Location = New System.Drawing.Point(645, 177)
        _ctlLine_162.Name = "_ctlLine_162"
        _ctlLine_162.Size = New System.Drawing.Size(1, 16)
        _ctlLine_162.TabIndex = 852
        _ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_163, CShort(163))
        _ctlLine_163.Location = New System.Drawing.Point(40, 193)
        _ctlLine_163.Name = "_ctlLine_163"
        _ctlLine_163.Size = New System.Drawing.Size(106, 1)
        _ctlLine_163.TabIndex = 853
        _ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_164, CShort(164))
        _ctlLine_164.Location = New System.Drawing.Point(146, 193)
        _ctlLine_164.Name = "_ctlLine_164"
        _ctlLine_164.Size = New System.Drawing.Size(125, 1)
        _ctlLine_164.TabIndex = 854
        _ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_165, CShort(165))
        _ctlLine_165.Location = New System.Drawing.Point(146, 193)
        _ctlLine_165.Name = "_ctlLine_165"
        _ctlLine_165.Size = New System.Drawing.Size(1, 17)
        _ctlLine_165.TabIndex = 855
        _ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_166, CShort(166))
        _ctlLine_166.Location = New System.Drawing.Point(271, 193)
        _ctlLine_166.Name = "_ctlLine_166"
        _ctlLine_166.Size = New System.Drawing.Size(125, 1)
        _ctlLine_166.TabIndex = 856
        _ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_167, CShort(167))
        _ctlLine_167.Location = New System.Drawing.Point(271, 193)
        _ctlLine_167.Name = "_ctlLine_167"
        _ctlLine_167.Size = New System.Drawing.Size(1, 17)
        _ctlLine_167.TabIndex = 857
        _ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_168, CShort(168))
        _ctlLine_168.Location = New System.Drawing.Point(396, 193)
        _ctlLine_168.Name = "_ctlLine_168"
        _ctlLine_168.Size = New System.Drawing.Size(125, 1)
        _ctlLine_168.TabIndex = 858
        _ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_169, CShort(169))
        _ctlLine_169.Location = New System.Drawing.Point(396, 193)
        _ctlLine_169.Name = "_ctlLine_169"
        _ctlLine_169.Size = New System.Drawing.Size(1, 17)
        _ctlLine_169.TabIndex = 859
        _ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_170, CShort(170))
        _ctlLine_170.Location = New System.Drawing.Point(520, 193)
        _ctlLine_170.Name = "_ctlLine_170"
        _ctlLine_170.Size = New System.Drawing.Size(125, 1)
        _ctlLine_170.TabIndex = 860
        _ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_171, CShort(171))
        _ctlLine_171.Location = New System.Drawing.Point(520, 193)
        _ctlLine_171.Name = "_ctlLine_171"
        _ctlLine_171.Size = New System.Drawing.Size(1, 17)
        _ctlLine_171.TabIndex = 861
        _ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_172, CShort(172))
        _ctlLine_172.Location = New System.Drawing.Point(645, 193)
        _ctlLine_172.Name = "_ctlLine_172"
        _ctlLine_172.Size = New System.Drawing.Size(125, 1)
        _ctlLine_172.TabIndex = 862
        _ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_173, CShort(173))
        _ctlLine_173.Location = New System.Drawing.Point(645, 193)
        _ctlLine_173.Name = "_ctlLine_173"
        _ctlLine_173.Size = New System.Drawing.Size(1, 17)
        _ctlLine_173.TabIndex = 863
        _ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_174, CShort(174))
        _ctlLine_174.Location = New System.Drawing.Point(40, 209)
        _ctlLine_174.Name = "_ctlLine_174"
        _ctlLine_174.Size = New System.Drawing.Size(106, 1)
        _ctlLine_174.TabIndex = 864
        _ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_175, CShort(175))
        _ctlLine_175.Location = New System.Drawing.Point(146, 209)
        _ctlLine_175.Name = "_ctlLine_175"
        _ctlLine_175.Size = New System.Drawing.Size(125, 1)
        _ctlLine_175.TabIndex = 865
        _ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_176, CShort(176))
        _ctlLine_176.Location = New System.Drawing.Point(146, 209)
        _ctlLine_176.Name = "_ctlLine_176"
        _ctlLine_176.Size = New System.Drawing.Size(1, 16)
        _ctlLine_176.TabIndex = 866
        _ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_177, CShort(177))
        _ctlLine_177.Location = New System.Drawing.Point(271, 209)
        _ctlLine_177.Name = "_ctlLine_177"
        _ctlLine_177.Size = New System.Drawing.Size(125, 1)
        _ctlLine_177.TabIndex = 867
        _ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_178, CShort(178))
        _ctlLine_178.Location = New System.Drawing.Point(271, 209)
        _ctlLine_178.Name = "_ctlLine_178"
        _ctlLine_178.Size = New System.Drawing.Size(1, 16)
        _ctlLine_178.TabIndex = 868
        _ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_179, CShort(179))
        _ctlLine_179.Location = New System.Drawing.Point(396, 209)
        _ctlLine_179.Name = "_ctlLine_179"
        _ctlLine_179.Size = New System.Drawing.Size(1, 16)
        _ctlLine_179.TabIndex = 869
        _ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_180, CShort(180))
        _ctlLine_180.Location = New System.Drawing.Point(396, 209)
        _ctlLine_180.Name = "_ctlLine_180"
        _ctlLine_180.Size = New System.Drawing.Size(125, 1)
        _ctlLine_180.TabIndex = 870
        _ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_181, CShort(181))
        _ctlLine_181.Location = New System.Drawing.Point(520, 209)
        _ctlLine_181.Name = "_ctlLine_181"
        _ctlLine_181.Size = New System.Drawing.Size(125, 1)
        _ctlLine_181.TabIndex = 871
        _ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_182, CShort(182))
        _ctlLine_182.Location = New System.Drawing.Point(520, 209)
        _ctlLine_182.Name = "_ctlLine_182"
        _ctlLine_182.Size = New System.Drawing.Size(1, 16)
        _ctlLine_182.TabIndex = 872
        _ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_183, CShort(183))
        _ctlLine_183.Location = New System.Drawing.Point(645, 209)
        _ctlLine_183.Name = "_ctlLine_183"
        _ctlLine_183.Size = New System.Drawing.Size(1, 16)
        _ctlLine_183.TabIndex = 873
        _ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_184, CShort(184))
        _ctlLine_184.Location = New System.Drawing.Point(645, 209)
        _ctlLine_184.Name = "_ctlLine_184"
        _ctlLine_184.Size = New System.Drawing.Size(125, 1)
        _ctlLine_184.TabIndex = 874
        _ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_185, CShort(185))
        _ctlLine_185.Location = New System.Drawing.Point(40, 225)
        _ctlLine_185.Name = "_ctlLine_185"
        _ctlLine_185.Size = New System.Drawing.Size(106, 1)
        _ctlLine_185.TabIndex = 875
        _ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_186, CShort(186))
        _ctlLine_186.Location = New System.Drawing.Point(146, 225)
        _ctlLine_186.Name = "_ctlLine_186"
        _ctlLine_186.Size = New System.Drawing.Size(1, 16)
        _ctlLine_186.TabIndex = 876
        _ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_187, CShort(187))
        _ctlLine_187.Location = New System.Drawing.Point(146, 225)
        _ctlLine_187.Name = "_ctlLine_187"
        _ctlLine_187.Size = New System.Drawing.Size(125, 1)
        _ctlLine_187.TabIndex = 877
        _ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_188, CShort(188))
        _ctlLine_188.Location = New System.Drawing.Point(271, 225)
        _ctlLine_188.Name = "_ctlLine_188"
        _ctlLine_188.Size = New System.Drawing.Size(1, 16)
        _ctlLine_188.TabIndex = 878
        _ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_189, CShort(189))
        _ctlLine_189.Location = New System.Drawing.Point(271, 225)
        _ctlLine_189.Name = "_ctlLine_189"
        _ctlLine_189.Size = New System.Drawing.Size(125, 1)
        _ctlLine_189.TabIndex = 879
        _ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_190, CShort(190))
        _ctlLine_190.Location = New System.Drawing.Point(396, 225)
        _ctlLine_190.Name = "_ctlLine_190"
        _ctlLine_190.Size = New System.Drawing.Size(125, 1)
        _ctlLine_190.TabIndex = 880
        _ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_191, CShort(191))
        _ctlLine_191.Location = New System.Drawing.Point(396, 225)
        _ctlLine_191.Name = "_ctlLine_191"
        _ctlLine_191.Size = New System.Drawing.Size(1, 16)
        _ctlLine_191.TabIndex = 881
        _ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_192, CShort(192))
        _ctlLine_192.Location = New System.Drawing.Point(520, 225)
        _ctlLine_192.Name = "_ctlLine_192"
        _ctlLine_192.Size = New System.Drawing.Size(1, 16)
        _ctlLine_192.TabIndex = 882
        _ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_193, CShort(193))
        _ctlLine_193.Location = New System.Drawing.Point(520, 225)
        _ctlLine_193.Name = "_ctlLine_193"
        _ctlLine_193.Size = New System.Drawing.Size(125, 1)
        _ctlLine_193.TabIndex = 883
        _ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_194, CShort(194))
        _ctlLine_194.Location = New System.Drawing.Point(645, 225)
        _ctlLine_194.Name = "_ctlLine_194"
        _ctlLine_194.Size = New System.Drawing.Size(125, 1)
        _ctlLine_194.TabIndex = 884
        _ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_195, CShort(195))
        _ctlLine_195.Location = New System.Drawing.Point(645, 225)
        _ctlLine_195.Name = "_ctlLine_195"
        _ctlLine_195.Size = New System.Drawing.Size(1, 16)
        _ctlLine_195.TabIndex = 885
        _ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_196, CShort(196))
        _ctlLine_196.Location = New System.Drawing.Point(88, 241)
        _ctlLine_196.Name = "_ctlLine_196"
        _ctlLine_196.Size = New System.Drawing.Size(58, 1)
        _ctlLine_196.TabIndex = 886
        _ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_197, CShort(197))
        _ctlLine_197.Location = New System.Drawing.Point(146, 241)
        _ctlLine_197.Name = "_ctlLine_197"
        _ctlLine_197.Size = New System.Drawing.Size(1, 17)
        _ctlLine_197.TabIndex = 887
        _ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_198, CShort(198))
        _ctlLine_198.Location = New System.Drawing.Point(146, 241)
        _ctlLine_198.Name = "_ctlLine_198"
        _ctlLine_198.Size = New System.Drawing.Size(125, 1)
        _ctlLine_198.TabIndex = 888
        _ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_199, CShort(199))
        _ctlLine_199.Location = New System.Drawing.Point(271, 241)
        _ctlLine_199.Name = "_ctlLine_199"
        _ctlLine_199.Size = New System.Drawing.Size(1, 17)
        _ctlLine_199.TabIndex = 889
        _ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_200, CShort(200))
        _ctlLine_200.Location = New System.Drawing.Point(271, 241)
        _ctlLine_200.Name = "_ctlLine_200"
        _ctlLine_200.Size = New System.Drawing.Size(125, 1)
        _ctlLine_200.TabIndex = 890
        _ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_201, CShort(201))
        _ctlLine_201.Location = New System.Drawing.Point(396, 241)
        _ctlLine_201.Name = "_ctlLine_201"
        _ctlLine_201.Size = New System.Drawing.Size(125, 1)
        _ctlLine_201.TabIndex = 891
        _ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_202, CShort(202))
        _ctlLine_202.Location = New System.Drawing.Point(396, 241)
        _ctlLine_202.Name = "_ctlLine_202"
        _ctlLine_202.Size = New System.Drawing.Size(1, 17)
        _ctlLine_202.TabIndex = 892
        _ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_203, CShort(203))
        _ctlLine_203.Location = New System.Drawing.Point(520, 241)
        _ctlLine_203.Name = "_ctlLine_203"
        _ctlLine_203.Size = New System.Drawing.Size(1, 17)
        _ctlLine_203.TabIndex = 893
        _ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_204, CShort(204))
        _ctlLine_204.Location = New System.Drawing.Point(520, 241)
        _ctlLine_204.Name = "_ctlLine_204"
        _ctlLine_204.Size = New System.Drawing.Size(125, 1)
        _ctlLine_204.TabIndex = 894
        _ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_205, CShort(205))
        _ctlLine_205.Location = New System.Drawing.Point(645, 241)
        _ctlLine_205.Name = "_ctlLine_205"
        _ctlLine_205.Size = New System.Drawing.Size(125, 1)
        _ctlLine_205.TabIndex = 895
        _ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_206, CShort(206))
        _ctlLine_206.Location = New System.Drawing.Point(645, 241)
        _ctlLine_206.Name = "_ctlLine_206"
        _ctlLine_206.Size = New System.Drawing.Size(1, 17)
        _ctlLine_206.TabIndex = 896
        _ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_207, CShort(207))
        _ctlLine_207.Location = New System.Drawing.Point(40, 257)
        _ctlLine_207.Name = "_ctlLine_207"
        _ctlLine_207.Size = New System.Drawing.Size(106, 1)
        _ctlLine_207.TabIndex = 897
        _ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_208, CShort(208))
        _ctlLine_208.Location = New System.Drawing.Point(146, 257)
        _ctlLine_208.Name = "_ctlLine_208"
        _ctlLine_208.Size = New System.Drawing.Size(1, 16)
        _ctlLine_208.TabIndex = 898
        _ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_209, CShort(209))
        _ctlLine_209.Location = New System.Drawing.Point(146, 257)
        _ctlLine_209.Name = "_ctlLine_209"
        _ctlLine_209.Size = New System.Drawing.Size(125, 1)
        _ctlLine_209.TabIndex = 899
        _ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_210, CShort(210))
        _ctlLine_210.Location = New System.Drawing.Point(271, 257)
        _ctlLine_210.Name = "_ctlLine_210"
        _ctlLine_210.Size = New System.Drawing.Size(1, 16)
        _ctlLine_210.TabIndex = 900
        _ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_211, CShort(211))
        _ctlLine_211.Location = New System.Drawing.Point(271, 257)
        _ctlLine_211.Name = "_ctlLine_211"
        _ctlLine_211.Size = New System.Drawing.Size(125, 1)
        _ctlLine_211.TabIndex = 901
        _ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_212, CShort(212))
        _ctlLine_212.Location = New System.Drawing.Point(396, 257)
        _ctlLine_212.Name = "_ctlLine_212"
        _ctlLine_212.Size = New System.Drawing.Size(1, 16)
        _ctlLine_212.TabIndex = 902
        _ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_213, CShort(213))
        _ctlLine_213.Location = New System.Drawing.Point(396, 257)
        _ctlLine_213.Name = "_ctlLine_213"
        _ctlLine_213.Size = New System.Drawing.Size(125, 1)
        _ctlLine_213.TabIndex = 903
        _ctlLine_214.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_214, CShort(214))
        _ctlLine_214.Location = New System.Drawing.Point(520, 257)
        _ctlLine_214.Name = "_ctlLine_214"
        _ctlLine_214.Size = New System.Drawing.Size(1, 16)
        _ctlLine_214.TabIndex = 904
        _ctlLine_215.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_215, CShort(215))
        _ctlLine_215.Location = New System.Drawing.Point(520, 257)
        _ctlLine_215.Name = "_ctlLine_215"
        _ctlLine_215.Size = New System.Drawing.Size(125, 1)
        _ctlLine_215.TabIndex = 905
        _ctlLine_216.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_216, CShort(216))
        _ctlLine_216.Location = New System.Drawing.Point(645, 257)
        _ctlLine_216.Name = "_ctlLine_216"
        _ctlLine_216.Size = New System.Drawing.Size(125, 1)
        _ctlLine_216.TabIndex = 906
        _ctlLine_217.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_217, CShort(217))
        _ctlLine_217.Location = New System.Drawing.Point(645, 257)
        _ctlLine_217.Name = "_ctlLine_217"
        _ctlLine_217.Size = New System.Drawing.Size(1, 16)
        _ctlLine_217.TabIndex = 907
        _ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_218, CShort(218))
        _ctlLine_218.Location = New System.Drawing.Point(88, 273)
        _ctlLine_218.Name = "_ctlLine_218"
        _ctlLine_218.Size = New System.Drawing.Size(58, 1)
        _ctlLine_218.TabIndex = 908
        _ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_219, CShort(219))
        _ctlLine_219.Location = New System.Drawing.Point(146, 273)
        _ctlLine_219.Name = "_ctlLine_219"
        _ctlLine_219.Size = New System.Drawing.Size(125, 1)
        _ctlLine_219.TabIndex = 909
        _ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_220, CShort(220))
        _ctlLine_220.Location = New System.Drawing.Point(146, 273)
        _ctlLine_220.Name = "_ctlLine_220"
        _ctlLine_220.Size = New System.Drawing.Size(1, 16)
        _ctlLine_220.TabIndex = 910
        _ctlLine_221.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_221, CShort(221))
        _ctlLine_221.Location = New System.Drawing.Point(271, 273)
        _ctlLine_221.Name = "_ctlLine_221"
        _ctlLine_221.Size = New System.Drawing.Size(125, 1)
        _ctlLine_221.TabIndex = 911
        _ctlLine_222.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_222, CShort(222))
        _ctlLine_222.Location = New System.Drawing.Point(271, 273)
        _ctlLine_222.Name = "_ctlLine_222"
        _ctlLine_222.Size = New System.Drawing.Size(1, 16)
        _ctlLine_222.TabIndex = 912
        _ctlLine_223.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_223, CShort(223))
        _ctlLine_223.Location = New System.Drawing.Point(396, 273)
        _ctlLine_223.Name = "_ctlLine_223"
        _ctlLine_223.Size = New System.Drawing.Size(125, 1)
        _ctlLine_223.TabIndex = 913
        _ctlLine_224.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_224, CShort(224))
        _ctlLine_224.Location = New System.Drawing.Point(396, 273)
        _ctlLine_224.Name = "_ctlLine_224"
        _ctlLine_224.Size = New System.Drawing.Size(1, 16)
        _ctlLine_224.TabIndex = 914
        _ctlLine_225.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_225, CShort(225))
        _ctlLine_225.Location = New System.Drawing.Point(520, 273)
        _ctlLine_225.Name = "_ctlLine_225"
        _ctlLine_225.Size = New System.Drawing.Size(125, 1)
        _ctlLine_225.TabIndex = 915
        _ctlLine_226.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_226, CShort(226))
        _ctlLine_226.Location = New System.Drawing.Point(520, 273)
        _ctlLine_226.Name = "_ctlLine_226"
        _ctlLine_226.Size = New System.Drawing.Size(1, 16)
        _ctlLine_226.TabIndex = 916
        _ctlLine_227.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_227, CShort(227))
        _ctlLine_227.Location = New System.Drawing.Point(645, 273)
        _ctlLine_227.Name = "_ctlLine_227"
        _ctlLine_227.Size = New System.Drawing.Size(1, 16)
        _ctlLine_227.TabIndex = 917
        _ctlLine_228.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_228, CShort(228))
        _ctlLine_228.Location = New System.Drawing.Point(645, 273)
        _ctlLine_228.Name = "_ctlLine_228"
        _ctlLine_228.Size = New System.Drawing.Size(125, 1)
        _ctlLine_228.TabIndex = 918
        _ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_229, CShort(229))
        _ctlLine_229.Location = New System.Drawing.Point(40, 289)
        _ctlLine_229.Name = "_ctlLine_229"
        _ctlLine_229.Size = New System.Drawing.Size(106, 1)
        _ctlLine_229.TabIndex = 919
        _ctlLine_230.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_230, CShort(230))
        _ctlLine_230.Location = New System.Drawing.Point(146, 289)
        _ctlLine_230.Name = "_ctlLine_230"
        _ctlLine_230.Size = New System.Drawing.Size(125, 1)
        _ctlLine_230.TabIndex = 920
        _ctlLine_231.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_231, CShort(231))
        _ctlLine_231.Location = New System.Drawing.Point(146, 289)
        _ctlLine_231.Name = "_ctlLine_231"
        _ctlLine_231.Size = New System.Drawing.Size(1, 17)
        _ctlLine_231.TabIndex = 921
        _ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_232, CShort(232))
        _ctlLine_232.Location = New System.Drawing.Point(271, 289)
        _ctlLine_232.Name = "_ctlLine_232"
        _ctlLine_232.Size = New System.Drawing.Size(125, 1)
        _ctlLine_232.TabIndex = 922
        _ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_233, CShort(233))
        _ctlLine_233.Location = New System.Drawing.Point(271, 289)
        _ctlLine_233.Name = "_ctlLine_233"
        _ctlLine_233.Size = New System.Drawing.Size(1, 17)
        _ctlLine_233.TabIndex = 923
        _ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_234, CShort(234))
        _ctlLine_234.Location = New System.Drawing.Point(396, 289)
        _ctlLine_234.Name = "_ctlLine_234"
        _ctlLine_234.Size = New System.Drawing.Size(125, 1)
        _ctlLine_234.TabIndex = 924
        _ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_235, CShort(235))
        _ctlLine_235.Location = New System.Drawing.Point(396, 289)
        _ctlLine_235.Name = "_ctlLine_235"
        _ctlLine_235.Size = New System.Drawing.Size(1, 17)
        _ctlLine_235.TabIndex = 925
        _ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_236, CShort(236))
        _ctlLine_236.Location = New System.Drawing.Point(520, 289)
        _ctlLine_236.Name = "_ctlLine_236"
        _ctlLine_236.Size = New System.Drawing.Size(125, 1)
        _ctlLine_236.TabIndex = 926
        _ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_237, CShort(237))
        _ctlLine_237.Location = New System.Drawing.Point(520, 289)
        _ctlLine_237.Name = "_ctlLine_237"
        _ctlLine_237.Size = New System.Drawing.Size(1, 17)
        _ctlLine_237.TabIndex = 927
        _ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_238, CShort(238))
        _ctlLine_238.Location = New System.Drawing.Point(645, 289)
        _ctlLine_238.Name = "_ctlLine_238"
        _ctlLine_238.Size = New System.Drawing.Size(1, 17)
        _ctlLine_238.TabIndex = 928
        _ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_239, CShort(239))
        _ctlLine_239.Location = New System.Drawing.Point(645, 289)
        _ctlLine_239.Name = "_ctlLine_239"
        _ctlLine_239.Size = New System.Drawing.Size(125, 1)
        _ctlLine_239.TabIndex = 929
        _ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_240, CShort(240))
        _ctlLine_240.Location = New System.Drawing.Point(31, 305)
        _ctlLine_240.Name = "_ctlLine_240"
        _ctlLine_240.Size = New System.Drawing.Size(116, 1)
        _ctlLine_240.TabIndex = 930
        _ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_241, CShort(241))
        _ctlLine_241.Location = New System.Drawing.Point(146, 305)
        _ctlLine_241.Name = "_ctlLine_241"
        _ctlLine_241.Size = New System.Drawing.Size(125, 1)
        _ctlLine_241.TabIndex = 931
        _ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_242, CShort(242))
        _ctlLine_242.Location = New System.Drawing.Point(146, 305)
        _ctlLine_242.Name = "_ctlLine_242"
        _ctlLine_242.Size = New System.Drawing.Size(1, 16)
        _ctlLine_242.TabIndex = 932
        _ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_243, CShort(243))
        _ctlLine_243.Location = New System.Drawing.Point(271, 305)
        _ctlLine_243.Name = "_ctlLine_243"
        _ctlLine_243.Size = New System.Drawing.Size(125, 1)
        _ctlLine_243.TabIndex = 933
        _ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_244, CShort(244))
        _ctlLine_244.Location = New System.Drawing.Point(271, 305)
        _ctlLine_244.Name = "_ctlLine_244"
        _ctlLine_244.Size = New System.Drawing.Size(1, 16)
        _ctlLine_244.TabIndex = 934
        _ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_245, CShort(245))
        _ctlLine_245.Location = New System.Drawing.Point(396, 305)
        _ctlLine_245.Name = "_ctlLine_245"
        _ctlLine_245.Size = New System.Drawing.Size(125, 1)
        _ctlLine_245.TabIndex = 935
        _ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_246, CShort(246))
        _ctlLine_246.Location = New System.Drawing.Point(396, 305)
        _ctlLine_246.Name = "_ctlLine_246"
        _ctlLine_246.Size = New System.Drawing.Size(1, 16)
        _ctlLine_246.TabIndex = 936
        _ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_247, CShort(247))
        _ctlLine_247.Location = New System.Drawing.Point(520, 305)
        _ctlLine_247.Name = "_ctlLine_247"
        _ctlLine_247.Size = New System.Drawing.Size(125, 1)
        _ctlLine_247.TabIndex = 937
        _ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_248, CShort(248))
        _ctlLine_248.Location = New System.Drawing.Point(520, 305)
        _ctlLine_248.Name = "_ctlLine_248"
        _ctlLine_248.Size = New System.Drawing.Size(1, 16)
        _ctlLine_248.TabIndex = 938
        _ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_249, CShort(249))
        _ctlLine_249.Location = New System.Drawing.Point(645, 305)
        _ctlLine_249.Name = "_ctlLine_249"
        _ctlLine_249.Size = New System.Drawing.Size(1, 16)
        _ctlLine_249.TabIndex = 939
        _ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_250, CShort(250))
        _ctlLine_250.Location = New System.Drawing.Point(645, 305)
        _ctlLine_250.Name = "_ctlLine_250"
        _ctlLine_250.Size = New System.Drawing.Size(125, 1)
        _ctlLine_250.TabIndex = 940
        _ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_251, CShort(251))
        _ctlLine_251.Location = New System.Drawing.Point(31, 321)
        _ctlLine_251.Name = "_ctlLine_251"
        _ctlLine_251.Size = New System.Drawing.Size(116, 1)
        _ctlLine_251.TabIndex = 941
        _ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_252, CShort(252))
        _ctlLine_252.Location = New System.Drawing.Point(146, 321)
        _ctlLine_252.Name = "_ctlLine_252"
        _ctlLine_252.Size = New System.Drawing.Size(125, 1)
        _ctlLine_252.TabIndex = 942
        _ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_253, CShort(253))
        _ctlLine_253.Location = New System.Drawing.Point(146, 321)
        _ctlLine_253.Name = "_ctlLine_253"
        _ctlLine_253.Size = New System.Drawing.Size(1, 16)
        _ctlLine_253.TabIndex = 943
    End Sub
#End Region
End Class
