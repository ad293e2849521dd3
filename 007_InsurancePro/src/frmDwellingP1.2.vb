Partial Friend Class frmDwellingP1
	Inherits frmLegacyACORDForm
	
#Region "Designer"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me._ctlLine_109.Location = New System.Drawing.Point(629, 413)
        Me._ctlLine_109.Name = "_ctlLine_109"
        Me._ctlLine_109.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_109.TabIndex = 932
        Me._ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_110, CType(110, Short))
        Me._ctlLine_110.Location = New System.Drawing.Point(629, 461)
        Me._ctlLine_110.Name = "_ctlLine_110"
        Me._ctlLine_110.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_110.TabIndex = 933
        Me._ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_111, CType(111, Short))
        Me._ctlLine_111.Location = New System.Drawing.Point(2, 493)
        Me._ctlLine_111.Name = "_ctlLine_111"
        Me._ctlLine_111.Size = New System.Drawing.Size(629, 1)
        Me._ctlLine_111.TabIndex = 934
        Me._ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_112, CType(112, Short))
        Me._ctlLine_112.Location = New System.Drawing.Point(49, 413)
        Me._ctlLine_112.Name = "_ctlLine_112"
        Me._ctlLine_112.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_112.TabIndex = 935
        Me._ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_113, CType(113, Short))
        Me._ctlLine_113.Location = New System.Drawing.Point(49, 461)
        Me._ctlLine_113.Name = "_ctlLine_113"
        Me._ctlLine_113.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_113.TabIndex = 936
        Me._ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_114, CType(114, Short))
        Me._ctlLine_114.Location = New System.Drawing.Point(155, 413)
        Me._ctlLine_114.Name = "_ctlLine_114"
        Me._ctlLine_114.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_114.TabIndex = 937
        Me._ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_115, CType(115, Short))
        Me._ctlLine_115.Location = New System.Drawing.Point(155, 461)
        Me._ctlLine_115.Name = "_ctlLine_115"
        Me._ctlLine_115.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_115.TabIndex = 938
        Me._ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_116, CType(116, Short))
        Me._ctlLine_116.Location = New System.Drawing.Point(251, 413)
        Me._ctlLine_116.Name = "_ctlLine_116"
        Me._ctlLine_116.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_116.TabIndex = 939
        Me._ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_117, CType(117, Short))
        Me._ctlLine_117.Location = New System.Drawing.Point(251, 461)
        Me._ctlLine_117.Name = "_ctlLine_117"
        Me._ctlLine_117.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_117.TabIndex = 940
        Me._ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_118, CType(118, Short))
        Me._ctlLine_118.Location = New System.Drawing.Point(356, 413)
        Me._ctlLine_118.Name = "_ctlLine_118"
        Me._ctlLine_118.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_118.TabIndex = 941
        Me._ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_119, CType(119, Short))
        Me._ctlLine_119.Location = New System.Drawing.Point(356, 461)
        Me._ctlLine_119.Name = "_ctlLine_119"
        Me._ctlLine_119.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_119.TabIndex = 942
        Me._ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_120, CType(120, Short))
        Me._ctlLine_120.Location = New System.Drawing.Point(452, 413)
        Me._ctlLine_120.Name = "_ctlLine_120"
        Me._ctlLine_120.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_120.TabIndex = 943
        Me._ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_121, CType(121, Short))
        Me._ctlLine_121.Location = New System.Drawing.Point(452, 461)
        Me._ctlLine_121.Name = "_ctlLine_121"
        Me._ctlLine_121.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_121.TabIndex = 944
        Me._ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_122, CType(122, Short))
        Me._ctlLine_122.Location = New System.Drawing.Point(548, 413)
        Me._ctlLine_122.Name = "_ctlLine_122"
        Me._ctlLine_122.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_122.TabIndex = 945
        Me._ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_123, CType(123, Short))
        Me._ctlLine_123.Location = New System.Drawing.Point(548, 461)
        Me._ctlLine_123.Name = "_ctlLine_123"
        Me._ctlLine_123.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_123.TabIndex = 946
        Me._ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_124, CType(124, Short))
        Me._ctlLine_124.Location = New System.Drawing.Point(630, 413)
        Me._ctlLine_124.Name = "_ctlLine_124"
        Me._ctlLine_124.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_124.TabIndex = 947
        Me._ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_125, CType(125, Short))
        Me._ctlLine_125.Location = New System.Drawing.Point(629, 413)
        Me._ctlLine_125.Name = "_ctlLine_125"
        Me._ctlLine_125.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_125.TabIndex = 948
        Me._ctlLine_126.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_126, CType(126, Short))
        Me._ctlLine_126.Location = New System.Drawing.Point(629, 461)
        Me._ctlLine_126.Name = "_ctlLine_126"
        Me._ctlLine_126.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_126.TabIndex = 949
        Me._ctlLine_127.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_127, CType(127, Short))
        Me._ctlLine_127.Location = New System.Drawing.Point(769, 413)
        Me._ctlLine_127.Name = "_ctlLine_127"
        Me._ctlLine_127.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_127.TabIndex = 950
        Me._ctlLine_128.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_128, CType(128, Short))
        Me._ctlLine_128.Location = New System.Drawing.Point(769, 461)
        Me._ctlLine_128.Name = "_ctlLine_128"
        Me._ctlLine_128.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_128.TabIndex = 951
        Me._ctlLine_129.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_129, CType(129, Short))
        Me._ctlLine_129.Location = New System.Drawing.Point(630, 493)
        Me._ctlLine_129.Name = "_ctlLine_129"
        Me._ctlLine_129.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_129.TabIndex = 952
        Me._ctlLine_130.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_130, CType(130, Short))
        Me._ctlLine_130.Location = New System.Drawing.Point(649, 413)
        Me._ctlLine_130.Name = "_ctlLine_130"
        Me._ctlLine_130.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_130.TabIndex = 953
        Me._ctlLine_131.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_131, CType(131, Short))
        Me._ctlLine_131.Location = New System.Drawing.Point(711, 413)
        Me._ctlLine_131.Name = "_ctlLine_131"
        Me._ctlLine_131.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_131.TabIndex = 954
        Me._ctlLine_132.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_132, CType(132, Short))
        Me._ctlLine_132.Location = New System.Drawing.Point(630, 429)
        Me._ctlLine_132.Name = "_ctlLine_132"
        Me._ctlLine_132.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_132.TabIndex = 955
        Me._ctlLine_133.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_133, CType(133, Short))
        Me._ctlLine_133.Location = New System.Drawing.Point(649, 429)
        Me._ctlLine_133.Name = "_ctlLine_133"
        Me._ctlLine_133.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_133.TabIndex = 956
        Me._ctlLine_134.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_134, CType(134, Short))
        Me._ctlLine_134.Location = New System.Drawing.Point(711, 429)
        Me._ctlLine_134.Name = "_ctlLine_134"
        Me._ctlLine_134.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_134.TabIndex = 957
        Me._ctlLine_135.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_135, CType(135, Short))
        Me._ctlLine_135.Location = New System.Drawing.Point(630, 445)
        Me._ctlLine_135.Name = "_ctlLine_135"
        Me._ctlLine_135.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_135.TabIndex = 958
        Me._ctlLine_136.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_136, CType(136, Short))
        Me._ctlLine_136.Location = New System.Drawing.Point(649, 445)
        Me._ctlLine_136.Name = "_ctlLine_136"
        Me._ctlLine_136.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_136.TabIndex = 959
        Me._ctlLine_137.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_137, CType(137, Short))
        Me._ctlLine_137.Location = New System.Drawing.Point(711, 445)
        Me._ctlLine_137.Name = "_ctlLine_137"
        Me._ctlLine_137.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_137.TabIndex = 960
        Me._ctlLine_138.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_138, CType(138, Short))
        Me._ctlLine_138.Location = New System.Drawing.Point(630, 461)
        Me._ctlLine_138.Name = "_ctlLine_138"
        Me._ctlLine_138.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_138.TabIndex = 961
        Me._ctlLine_139.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_139, CType(139, Short))
        Me._ctlLine_139.Location = New System.Drawing.Point(649, 461)
        Me._ctlLine_139.Name = "_ctlLine_139"
        Me._ctlLine_139.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_139.TabIndex = 962
        Me._ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_140, CType(140, Short))
        Me._ctlLine_140.Location = New System.Drawing.Point(711, 461)
        Me._ctlLine_140.Name = "_ctlLine_140"
        Me._ctlLine_140.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_140.TabIndex = 963
        Me._ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_141, CType(141, Short))
        Me._ctlLine_141.Location = New System.Drawing.Point(630, 477)
        Me._ctlLine_141.Name = "_ctlLine_141"
        Me._ctlLine_141.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_141.TabIndex = 964
        Me._ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_142, CType(142, Short))
        Me._ctlLine_142.Location = New System.Drawing.Point(649, 477)
        Me._ctlLine_142.Name = "_ctlLine_142"
        Me._ctlLine_142.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_142.TabIndex = 965
        Me._ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_143, CType(143, Short))
        Me._ctlLine_143.Location = New System.Drawing.Point(711, 477)
        Me._ctlLine_143.Name = "_ctlLine_143"
        Me._ctlLine_143.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_143.TabIndex = 966
        Me._ctlLine_144.BackColor = System.Drawing.Color.Red
        Me._ctlLine_144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_144.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_144, CType(144, Short))
        Me._ctlLine_144.Location = New System.Drawing.Point(2, 515)
        Me._ctlLine_144.Name = "_ctlLine_144"
        Me._ctlLine_144.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_144.TabIndex = 967
        Me._ctlLine_144.Text = "_ctlLine_144"
        Me._ctlLine_145.BackColor = System.Drawing.Color.Red
        Me._ctlLine_145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_145.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_145, CType(145, Short))
        Me._ctlLine_145.Location = New System.Drawing.Point(2, 515)
        Me._ctlLine_145.Name = "_ctlLine_145"
        Me._ctlLine_145.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_145.TabIndex = 968
        Me._ctlLine_145.Text = "_ctlLine_145"
        Me._ctlLine_146.BackColor = System.Drawing.Color.Red
        Me._ctlLine_146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_146.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_146, CType(146, Short))
        Me._ctlLine_146.Location = New System.Drawing.Point(2, 563)
        Me._ctlLine_146.Name = "_ctlLine_146"
        Me._ctlLine_146.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_146.TabIndex = 969
        Me._ctlLine_146.Text = "_ctlLine_146"
        Me._ctlLine_147.BackColor = System.Drawing.Color.Red
        Me._ctlLine_147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_147.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_147, CType(147, Short))
        Me._ctlLine_147.Location = New System.Drawing.Point(768, 515)
        Me._ctlLine_147.Name = "_ctlLine_147"
        Me._ctlLine_147.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_147.TabIndex = 970
        Me._ctlLine_147.Text = "_ctlLine_147"
        Me._ctlLine_148.BackColor = System.Drawing.Color.Red
        Me._ctlLine_148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_148.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_148, CType(148, Short))
        Me._ctlLine_148.Location = New System.Drawing.Point(768, 563)
        Me._ctlLine_148.Name = "_ctlLine_148"
        Me._ctlLine_148.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_148.TabIndex = 971
        Me._ctlLine_148.Text = "_ctlLine_148"
        Me._ctlLine_149.BackColor = System.Drawing.Color.Red
        Me._ctlLine_149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_149.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_149, CType(149, Short))
        Me._ctlLine_149.Location = New System.Drawing.Point(2, 595)
        Me._ctlLine_149.Name = "_ctlLine_149"
        Me._ctlLine_149.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_149.TabIndex = 972
        Me._ctlLine_149.Text = "_ctlLine_149"
        Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_150, CType(150, Short))
        Me._ctlLine_150.Location = New System.Drawing.Point(26, 515)
        Me._ctlLine_150.Name = "_ctlLine_150"
        Me._ctlLine_150.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_150.TabIndex = 973
        Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_151, CType(151, Short))
        Me._ctlLine_151.Location = New System.Drawing.Point(169, 515)
        Me._ctlLine_151.Name = "_ctlLine_151"
        Me._ctlLine_151.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_151.TabIndex = 974
        Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_152, CType(152, Short))
        Me._ctlLine_152.Location = New System.Drawing.Point(188, 515)
        Me._ctlLine_152.Name = "_ctlLine_152"
        Me._ctlLine_152.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_152.TabIndex = 975
        Me._ctlLine_153.BackColor = System.Drawing.Color.Red
        Me._ctlLine_153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_153.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_153, CType(153, Short))
        Me._ctlLine_153.Location = New System.Drawing.Point(603, 516)
        Me._ctlLine_153.Name = "_ctlLine_153"
        Me._ctlLine_153.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_153.TabIndex = 976
        Me._ctlLine_153.Text = "_ctlLine_153"
        Me._ctlLine_154.BackColor = System.Drawing.Color.Red
        Me._ctlLine_154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_154.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_154, CType(154, Short))
        Me._ctlLine_154.Location = New System.Drawing.Point(603, 564)
        Me._ctlLine_154.Name = "_ctlLine_154"
        Me._ctlLine_154.Size = New System.Drawing.Size(1, 31)
        Me._ctlLine_154.TabIndex = 977
        Me._ctlLine_154.Text = "_ctlLine_154"
        Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_155, CType(155, Short))
        Me._ctlLine_155.Location = New System.Drawing.Point(2, 531)
        Me._ctlLine_155.Name = "_ctlLine_155"
        Me._ctlLine_155.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_155.TabIndex = 978
        Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_156, CType(156, Short))
        Me._ctlLine_156.Location = New System.Drawing.Point(169, 531)
        Me._ctlLine_156.Name = "_ctlLine_156"
        Me._ctlLine_156.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_156.TabIndex = 979
        Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_157, CType(157, Short))
        Me._ctlLine_157.Location = New System.Drawing.Point(603, 547)
        Me._ctlLine_157.Name = "_ctlLine_157"
        Me._ctlLine_157.Size = New System.Drawing.Size(165, 1)
        Me._ctlLine_157.TabIndex = 980
        Me._ctlLine_158.BackColor = System.Drawing.Color.Red
        Me._ctlLine_158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_158.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_158, CType(158, Short))
        Me._ctlLine_158.Location = New System.Drawing.Point(603, 571)
        Me._ctlLine_158.Name = "_ctlLine_158"
        Me._ctlLine_158.Size = New System.Drawing.Size(165, 1)
        Me._ctlLine_158.TabIndex = 981
        Me._ctlLine_158.Text = "_ctlLine_158"
        Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_159, CType(159, Short))
        Me._ctlLine_159.Location = New System.Drawing.Point(102, 603)
        Me._ctlLine_159.Name = "_ctlLine_159"
        Me._ctlLine_159.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_159.TabIndex = 982
        Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_160, CType(160, Short))
        Me._ctlLine_160.Location = New System.Drawing.Point(102, 603)
        Me._ctlLine_160.Name = "_ctlLine_160"
        Me._ctlLine_160.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_160.TabIndex = 983
        Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_161, CType(161, Short))
        Me._ctlLine_161.Location = New System.Drawing.Point(126, 603)
        Me._ctlLine_161.Name = "_ctlLine_161"
        Me._ctlLine_161.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_161.TabIndex = 984
        Me._ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_162, CType(162, Short))
        Me._ctlLine_162.Location = New System.Drawing.Point(102, 619)
        Me._ctlLine_162.Name = "_ctlLine_162"
        Me._ctlLine_162.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_162.TabIndex = 985
        Me._ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_163, CType(163, Short))
        Me._ctlLine_163.Location = New System.Drawing.Point(1, 619)
        Me._ctlLine_163.Name = "_ctlLine_163"
        Me._ctlLine_163.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_163.TabIndex = 986
        Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_164, CType(164, Short))
        Me._ctlLine_164.Location = New System.Drawing.Point(1, 619)
        Me._ctlLine_164.Name = "_ctlLine_164"
        Me._ctlLine_164.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_164.TabIndex = 987
        Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_165, CType(165, Short))
        Me._ctlLine_165.Location = New System.Drawing.Point(1, 619)
        Me._ctlLine_165.Name = "_ctlLine_165"
        Me._ctlLine_165.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_165.TabIndex = 988
        Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_166, CType(166, Short))
        Me._ctlLine_166.Location = New System.Drawing.Point(1, 619)
        Me._ctlLine_166.Name = "_ctlLine_166"
        Me._ctlLine_166.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_166.TabIndex = 989
        Me._ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_167, CType(167, Short))
        Me._ctlLine_167.Location = New System.Drawing.Point(1, 667)
        Me._ctlLine_167.Name = "_ctlLine_167"
        Me._ctlLine_167.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_167.TabIndex = 990
        Me._ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_168, CType(168, Short))
        Me._ctlLine_168.Location = New System.Drawing.Point(769, 619)
        Me._ctlLine_168.Name = "_ctlLine_168"
        Me._ctlLine_168.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_168.TabIndex = 991
        Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_169, CType(169, Short))
        Me._ctlLine_169.Location = New System.Drawing.Point(769, 667)
        Me._ctlLine_169.Name = "_ctlLine_169"
        Me._ctlLine_169.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_169.TabIndex = 992
        Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_170, CType(170, Short))
        Me._ctlLine_170.Location = New System.Drawing.Point(1, 683)
        Me._ctlLine_170.Name = "_ctlLine_170"
        Me._ctlLine_170.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_170.TabIndex = 993
        Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_171, CType(171, Short))
        Me._ctlLine_171.Location = New System.Drawing.Point(611, 619)
        Me._ctlLine_171.Name = "_ctlLine_171"
        Me._ctlLine_171.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_171.TabIndex = 994
        Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_172, CType(172, Short))
        Me._ctlLine_172.Location = New System.Drawing.Point(611, 667)
        Me._ctlLine_172.Name = "_ctlLine_172"
        Me._ctlLine_172.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_172.TabIndex = 995
        Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_173, CType(173, Short))
        Me._ctlLine_173.Location = New System.Drawing.Point(1, 635)
        Me._ctlLine_173.Name = "_ctlLine_173"
        Me._ctlLine_173.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_173.TabIndex = 996
        Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_174, CType(174, Short))
        Me._ctlLine_174.Location = New System.Drawing.Point(1, 635)
        Me._ctlLine_174.Name = "_ctlLine_174"
        Me._ctlLine_174.Size = New System.Drawing.Size(610, 1)
        Me._ctlLine_174.TabIndex = 997
        Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_175, CType(175, Short))
        Me._ctlLine_175.Location = New System.Drawing.Point(102, 635)
        Me._ctlLine_175.Name = "_ctlLine_175"
        Me._ctlLine_175.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_175.TabIndex = 998
        Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_176, CType(176, Short))
        Me._ctlLine_176.Location = New System.Drawing.Point(371, 635)
        Me._ctlLine_176.Name = "_ctlLine_176"
        Me._ctlLine_176.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_176.TabIndex = 999
        Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_177, CType(177, Short))
        Me._ctlLine_177.Location = New System.Drawing.Point(611, 635)
        Me._ctlLine_177.Name = "_ctlLine_177"
        Me._ctlLine_177.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_177.TabIndex = 1000
        Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_178, CType(178, Short))
        Me._ctlLine_178.Location = New System.Drawing.Point(630, 635)
        Me._ctlLine_178.Name = "_ctlLine_178"
        Me._ctlLine_178.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_178.TabIndex = 1001
        Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_179, CType(179, Short))
        Me._ctlLine_179.Location = New System.Drawing.Point(1, 651)
        Me._ctlLine_179.Name = "_ctlLine_179"
        Me._ctlLine_179.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_179.TabIndex = 1002
        Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_180, CType(180, Short))
        Me._ctlLine_180.Location = New System.Drawing.Point(25, 651)
        Me._ctlLine_180.Name = "_ctlLine_180"
        Me._ctlLine_180.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_180.TabIndex = 1003
        Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_181, CType(181, Short))
        Me._ctlLine_181.Location = New System.Drawing.Point(102, 651)
        Me._ctlLine_181.Name = "_ctlLine_181"
        Me._ctlLine_181.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_181.TabIndex = 1004
        Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_182, CType(182, Short))
        Me._ctlLine_182.Location = New System.Drawing.Point(121, 651)
        Me._ctlLine_182.Name = "_ctlLine_182"
        Me._ctlLine_182.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_182.TabIndex = 1005
        Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_183, CType(183, Short))
        Me._ctlLine_183.Location = New System.Drawing.Point(207, 651)
        Me._ctlLine_183.Name = "_ctlLine_183"
        Me._ctlLine_183.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_183.TabIndex = 1006
        Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_184, CType(184, Short))
        Me._ctlLine_184.Location = New System.Drawing.Point(207, 651)
        Me._ctlLine_184.Name = "_ctlLine_184"
        Me._ctlLine_184.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_184.TabIndex = 1007
        Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_185, CType(185, Short))
        Me._ctlLine_185.Location = New System.Drawing.Point(227, 651)
        Me._ctlLine_185.Name = "_ctlLine_185"
        Me._ctlLine_185.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_185.TabIndex = 1008
        Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_186, CType(186, Short))
        Me._ctlLine_186.Location = New System.Drawing.Point(207, 667)
        Me._ctlLine_186.Name = "_ctlLine_186"
        Me._ctlLine_186.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_186.TabIndex = 1009
        Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_187, CType(187, Short))
        Me._ctlLine_187.Location = New System.Drawing.Point(371, 651)
        Me._ctlLine_187.Name = "_ctlLine_187"
        Me._ctlLine_187.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_187.TabIndex = 1010
        Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_188, CType(188, Short))
        Me._ctlLine_188.Location = New System.Drawing.Point(390, 651)
        Me._ctlLine_188.Name = "_ctlLine_188"
        Me._ctlLine_188.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_188.TabIndex = 1011
        Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_189, CType(189, Short))
        Me._ctlLine_189.Location = New System.Drawing.Point(611, 651)
        Me._ctlLine_189.Name = "_ctlLine_189"
        Me._ctlLine_189.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_189.TabIndex = 1012
        Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_190, CType(190, Short))
        Me._ctlLine_190.Location = New System.Drawing.Point(1, 667)
        Me._ctlLine_190.Name = "_ctlLine_190"
        Me._ctlLine_190.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_190.TabIndex = 1013
        Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_191, CType(191, Short))
        Me._ctlLine_191.Location = New System.Drawing.Point(102, 667)
        Me._ctlLine_191.Name = "_ctlLine_191"
        Me._ctlLine_191.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_191.TabIndex = 1014
        Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_192, CType(192, Short))
        Me._ctlLine_192.Location = New System.Drawing.Point(371, 667)
        Me._ctlLine_192.Name = "_ctlLine_192"
        Me._ctlLine_192.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_192.TabIndex = 1015
        Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_193, CType(193, Short))
        Me._ctlLine_193.Location = New System.Drawing.Point(611, 667)
        Me._ctlLine_193.Name = "_ctlLine_193"
        Me._ctlLine_193.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_193.TabIndex = 1016
        Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_194, CType(194, Short))
        Me._ctlLine_194.Location = New System.Drawing.Point(1, 683)
        Me._ctlLine_194.Name = "_ctlLine_194"
        Me._ctlLine_194.Size = New System.Drawing.Size(101, 1)
        Me._ctlLine_194.TabIndex = 1017
        Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_195, CType(195, Short))
        Me._ctlLine_195.Location = New System.Drawing.Point(102, 683)
        Me._ctlLine_195.Name = "_ctlLine_195"
        Me._ctlLine_195.Size = New System.Drawing.Size(269, 1)
        Me._ctlLine_195.TabIndex = 1018
        Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_196, CType(196, Short))
        Me._ctlLine_196.Location = New System.Drawing.Point(371, 683)
        Me._ctlLine_196.Name = "_ctlLine_196"
        Me._ctlLine_196.Size = New System.Drawing.Size(240, 1)
        Me._ctlLine_196.TabIndex = 1019
        Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_197, CType(197, Short))
        Me._ctlLine_197.Location = New System.Drawing.Point(611, 683)
        Me._ctlLine_197.Name = "_ctlLine_197"
        Me._ctlLine_197.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_197.TabIndex = 1020
        Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_198, CType(198, Short))
        Me._ctlLine_198.Location = New System.Drawing.Point(1, 702)
        Me._ctlLine_198.Name = "_ctlLine_198"
        Me._ctlLine_198.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_198.TabIndex = 1021
        Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_199, CType(199, Short))
        Me._ctlLine_199.Location = New System.Drawing.Point(1, 750)
        Me._ctlLine_199.Name = "_ctlLine_199"
        Me._ctlLine_199.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_199.TabIndex = 1022
        Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_200, CType(200, Short))
        Me._ctlLine_200.Location = New System.Drawing.Point(1, 702)
        Me._ctlLine_200.Name = "_ctlLine_200"
        Me._ctlLine_200.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_200.TabIndex = 1023
        Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_201, CType(201, Short))
        Me._ctlLine_201.Location = New System.Drawing.Point(1, 702)
        Me._ctlLine_201.Name = "_ctlLine_201"
        Me._ctlLine_201.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_201.TabIndex = 1024
        Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_202, CType(202, Short))
        Me._ctlLine_202.Location = New System.Drawing.Point(1, 750)
        Me._ctlLine_202.Name = "_ctlLine_202"
        Me._ctlLine_202.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_202.TabIndex = 1025
        Me._ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_203, CType(203, Short))
        Me._ctlLine_203.Location = New System.Drawing.Point(1, 798)
        Me._ctlLine_203.Name = "_ctlLine_203"
        Me._ctlLine_203.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_203.TabIndex = 1026
        Me._ctlLine_204.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_204, CType(204, Short))
        Me._ctlLine_204.Location = New System.Drawing.Point(1, 846)
        Me._ctlLine_204.Name = "_ctlLine_204"
        Me._ctlLine_204.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_204.TabIndex = 1027
        Me._ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_205, CType(205, Short))
        Me._ctlLine_205.Location = New System.Drawing.Point(1, 894)
        Me._ctlLine_205.Name = "_ctlLine_205"
        Me._ctlLine_205.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_205.TabIndex = 1028
        Me._ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_206, CType(206, Short))
        Me._ctlLine_206.Location = New System.Drawing.Point(1, 942)
        Me._ctlLine_206.Name = "_ctlLine_206"
        Me._ctlLine_206.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_206.TabIndex = 1029
        Me._ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_207, CType(207, Short))
        Me._ctlLine_207.Location = New System.Drawing.Point(769, 702)
        Me._ctlLine_207.Name = "_ctlLine_207"
        Me._ctlLine_207.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_207.TabIndex = 1030
        Me._ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_208, CType(208, Short))
        Me._ctlLine_208.Location = New System.Drawing.Point(769, 750)
        Me._ctlLine_208.Name = "_ctlLine_208"
        Me._ctlLine_208.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_208.TabIndex = 1031
        Me._ctlLine_209.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_209, CType(209, Short))
        Me._ctlLine_209.Location = New System.Drawing.Point(769, 798)
        Me._ctlLine_209.Name = "_ctlLine_209"
        Me._ctlLine_209.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_209.TabIndex = 1032
        Me._ctlLine_210.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_210, CType(210, Short))
        Me._ctlLine_210.Location = New System.Drawing.Point(769, 846)
        Me._ctlLine_210.Name = "_ctlLine_210"
        Me._ctlLine_210.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_210.TabIndex = 1033
        Me._ctlLine_211.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_211, CType(211, Short))
        Me._ctlLine_211.Location = New System.Drawing.Point(769, 894)
        Me._ctlLine_211.Name = "_ctlLine_211"
        Me._ctlLine_211.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_211.TabIndex = 1034
        Me._ctlLine_212.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_212, CType(212, Short))
        Me._ctlLine_212.Location = New System.Drawing.Point(769, 942)
        Me._ctlLine_212.Name = "_ctlLine_212"
        Me._ctlLine_212.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_212.TabIndex = 1035
        Me._ctlLine_213.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_213, CType(213, Short))
        Me._ctlLine_213.Location = New System.Drawing.Point(1, 974)
        Me._ctlLine_213.Name = "_ctlLine_213"
        Me._ctlLine_213.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_213.TabIndex = 1036
        Me._ctlLine_214.BackColor = System.Drawing.Color.Red
        Me._ctlLine_214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_214.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_214, CType(214, Short))
        Me._ctlLine_214.Location = New System.Drawing.Point(25, 703)
        Me._ctlLine_214.Name = "_ctlLine_214"
        Me._ctlLine_214.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_214.TabIndex = 1037
        Me._ctlLine_214.Text = "_ctlLine_214"
        Me._ctlLine_215.BackColor = System.Drawing.Color.Red
        Me._ctlLine_215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_215.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_215, CType(215, Short))
        Me._ctlLine_215.Location = New System.Drawing.Point(25, 751)
        Me._ctlLine_215.Name = "_ctlLine_215"
        Me._ctlLine_215.Size = New System.Drawing.Size(1, 14)
        Me._ctlLine_215.TabIndex = 1038
        Me._ctlLine_215.Text = "_ctlLine_215"
        Me._ctlLine_216.BackColor = System.Drawing.Color.Red
        Me._ctlLine_216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_216.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_216, CType(216, Short))
        Me._ctlLine_216.Location = New System.Drawing.Point(73, 702)
        Me._ctlLine_216.Name = "_ctlLine_216"
        Me._ctlLine_216.Size = New System.Drawing.Size(1, 47)
        Me._ctlLine_216.TabIndex = 1039
        Me._ctlLine_216.Text = "_ctlLine_216"
        Me._ctlLine_217.BackColor = System.Drawing.Color.Red
        Me._ctlLine_217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_217.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_217, CType(217, Short))
        Me._ctlLine_217.Location = New System.Drawing.Point(92, 702)
        Me._ctlLine_217.Name = "_ctlLine_217"
        Me._ctlLine_217.Size = New System.Drawing.Size(1, 47)
        Me._ctlLine_217.TabIndex = 1040
        Me._ctlLine_217.Text = "_ctlLine_217"
        Me._ctlLine_218.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_218, CType(218, Short))
        Me._ctlLine_218.Location = New System.Drawing.Point(150, 702)
        Me._ctlLine_218.Name = "_ctlLine_218"
        Me._ctlLine_218.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_218.TabIndex = 1041
        Me._ctlLine_219.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_219, CType(219, Short))
        Me._ctlLine_219.Location = New System.Drawing.Point(198, 702)
        Me._ctlLine_219.Name = "_ctlLine_219"
        Me._ctlLine_219.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_219.TabIndex = 1042
        Me._ctlLine_220.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_220, CType(220, Short))
        Me._ctlLine_220.Location = New System.Drawing.Point(246, 702)
        Me._ctlLine_220.Name = "_ctlLine_220"
        Me._ctlLine_220.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_220.TabIndex = 1043
        Me._ctlLine_221.BackColor = System.Drawing.Color.Red
        Me._ctlLine_221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_221.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_221, CType(221, Short))
        Me._ctlLine_221.Location = New System.Drawing.Point(342, 703)
        Me._ctlLine_221.Name = "_ctlLine_221"
        Me._ctlLine_221.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_221.TabIndex = 1044
        Me._ctlLine_221.Text = "_ctlLine_221"
        Me._ctlLine_222.BackColor = System.Drawing.Color.Red
        Me._ctlLine_222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_222.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_222, CType(222, Short))
        Me._ctlLine_222.Location = New System.Drawing.Point(342, 751)
        Me._ctlLine_222.Name = "_ctlLine_222"
        Me._ctlLine_222.Size = New System.Drawing.Size(1, 14)
        Me._ctlLine_222.TabIndex = 1045
        Me._ctlLine_222.Text = "_ctlLine_222"
        Me._ctlLine_223.BackColor = System.Drawing.Color.Red
        Me._ctlLine_223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_223.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_223, CType(223, Short))
        Me._ctlLine_223.Location = New System.Drawing.Point(486, 703)
        Me._ctlLine_223.Name = "_ctlLine_223"
        Me._ctlLine_223.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_223.TabIndex = 1046
        Me._ctlLine_223.Text = "_ctlLine_223"
        Me._ctlLine_224.BackColor = System.Drawing.Color.Red
        Me._ctlLine_224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_224.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_224, CType(224, Short))
        Me._ctlLine_224.Location = New System.Drawing.Point(486, 751)
        Me._ctlLine_224.Name = "_ctlLine_224"
        Me._ctlLine_224.Size = New System.Drawing.Size(1, 14)
        Me._ctlLine_224.TabIndex = 1047
        Me._ctlLine_224.Text = "_ctlLine_224"
        Me._ctlLine_225.BackColor = System.Drawing.Color.Red
        Me._ctlLine_225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_225.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_225, CType(225, Short))
        Me._ctlLine_225.Location = New System.Drawing.Point(563, 703)
        Me._ctlLine_225.Name = "_ctlLine_225"
        Me._ctlLine_225.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_225.TabIndex = 1048
        Me._ctlLine_225.Text = "_ctlLine_225"
        Me._ctlLine_226.BackColor = System.Drawing.Color.Red
        Me._ctlLine_226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_226.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_226, CType(226, Short))
        Me._ctlLine_226.Location = New System.Drawing.Point(563, 751)
        Me._ctlLine_226.Name = "_ctlLine_226"
        Me._ctlLine_226.Size = New System.Drawing.Size(1, 14)
        Me._ctlLine_226.TabIndex = 1049
        Me._ctlLine_226.Text = "_ctlLine_226"
        Me._ctlLine_227.BackColor = System.Drawing.Color.Red
        Me._ctlLine_227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_227.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_227, CType(227, Short))
        Me._ctlLine_227.Location = New System.Drawing.Point(582, 703)
        Me._ctlLine_227.Name = "_ctlLine_227"
        Me._ctlLine_227.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_227.TabIndex = 1050
        Me._ctlLine_227.Text = "_ctlLine_227"
        Me._ctlLine_228.BackColor = System.Drawing.Color.Red
        Me._ctlLine_228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_228.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_228, CType(228, Short))
        Me._ctlLine_228.Location = New System.Drawing.Point(582, 751)
        Me._ctlLine_228.Name = "_ctlLine_228"
        Me._ctlLine_228.Size = New System.Drawing.Size(1, 14)
        Me._ctlLine_228.TabIndex = 1051
        Me._ctlLine_228.Text = "_ctlLine_228"
        Me._ctlLine_229.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_229, CType(229, Short))
        Me._ctlLine_229.Location = New System.Drawing.Point(625, 703)
        Me._ctlLine_229.Name = "_ctlLine_229"
        Me._ctlLine_229.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_229.TabIndex = 1052
        Me._ctlLine_230.BackColor = System.Drawing.Color.Red
        Me._ctlLine_230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_230.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_230, CType(230, Short))
        Me._ctlLine_230.Location = New System.Drawing.Point(659, 702)
        Me._ctlLine_230.Name = "_ctlLine_230"
        Me._ctlLine_230.Size = New System.Drawing.Size(1, 47)
        Me._ctlLine_230.TabIndex = 1053
        Me._ctlLine_230.Text = "_ctlLine_230"
        Me._ctlLine_231.BackColor = System.Drawing.Color.Red
        Me._ctlLine_231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_231.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_231, CType(231, Short))
        Me._ctlLine_231.Location = New System.Drawing.Point(692, 702)
        Me._ctlLine_231.Name = "_ctlLine_231"
        Me._ctlLine_231.Size = New System.Drawing.Size(1, 47)
        Me._ctlLine_231.TabIndex = 1054
        Me._ctlLine_231.Text = "_ctlLine_231"
        Me._ctlLine_232.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_232, CType(232, Short))
        Me._ctlLine_232.Location = New System.Drawing.Point(1, 716)
        Me._ctlLine_232.Name = "_ctlLine_232"
        Me._ctlLine_232.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_232.TabIndex = 1055
        Me._ctlLine_233.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_233, CType(233, Short))
        Me._ctlLine_233.Location = New System.Drawing.Point(73, 716)
        Me._ctlLine_233.Name = "_ctlLine_233"
        Me._ctlLine_233.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_233.TabIndex = 1056
        Me._ctlLine_234.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_234, CType(234, Short))
        Me._ctlLine_234.Location = New System.Drawing.Point(342, 716)
        Me._ctlLine_234.Name = "_ctlLine_234"
        Me._ctlLine_234.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_234.TabIndex = 1057
        Me._ctlLine_235.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_235, CType(235, Short))
        Me._ctlLine_235.Location = New System.Drawing.Point(361, 716)
        Me._ctlLine_235.Name = "_ctlLine_235"
        Me._ctlLine_235.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_235.TabIndex = 1058
        Me._ctlLine_236.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_236, CType(236, Short))
        Me._ctlLine_236.Location = New System.Drawing.Point(409, 716)
        Me._ctlLine_236.Name = "_ctlLine_236"
        Me._ctlLine_236.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_236.TabIndex = 1059
        Me._ctlLine_237.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_237, CType(237, Short))
        Me._ctlLine_237.Location = New System.Drawing.Point(409, 716)
        Me._ctlLine_237.Name = "_ctlLine_237"
        Me._ctlLine_237.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_237.TabIndex = 1060
        Me._ctlLine_238.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_238, CType(238, Short))
        Me._ctlLine_238.Location = New System.Drawing.Point(428, 716)
        Me._ctlLine_238.Name = "_ctlLine_238"
        Me._ctlLine_238.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_238.TabIndex = 1061
        Me._ctlLine_239.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_239, CType(239, Short))
        Me._ctlLine_239.Location = New System.Drawing.Point(486, 716)
        Me._ctlLine_239.Name = "_ctlLine_239"
        Me._ctlLine_239.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_239.TabIndex = 1062
        Me._ctlLine_240.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_240, CType(240, Short))
        Me._ctlLine_240.Location = New System.Drawing.Point(505, 716)
        Me._ctlLine_240.Name = "_ctlLine_240"
        Me._ctlLine_240.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_240.TabIndex = 1063
        Me._ctlLine_241.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_241, CType(241, Short))
        Me._ctlLine_241.Location = New System.Drawing.Point(563, 716)
        Me._ctlLine_241.Name = "_ctlLine_241"
        Me._ctlLine_241.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_241.TabIndex = 1064
        Me._ctlLine_242.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_242, CType(242, Short))
        Me._ctlLine_242.Location = New System.Drawing.Point(1, 732)
        Me._ctlLine_242.Name = "_ctlLine_242"
        Me._ctlLine_242.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_242.TabIndex = 1065
        Me._ctlLine_243.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_243, CType(243, Short))
        Me._ctlLine_243.Location = New System.Drawing.Point(73, 732)
        Me._ctlLine_243.Name = "_ctlLine_243"
        Me._ctlLine_243.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_243.TabIndex = 1066
        Me._ctlLine_244.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_244, CType(244, Short))
        Me._ctlLine_244.Location = New System.Drawing.Point(150, 732)
        Me._ctlLine_244.Name = "_ctlLine_244"
        Me._ctlLine_244.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_244.TabIndex = 1067
        Me._ctlLine_245.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_245, CType(245, Short))
        Me._ctlLine_245.Location = New System.Drawing.Point(150, 732)
        Me._ctlLine_245.Name = "_ctlLine_245"
        Me._ctlLine_245.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_245.TabIndex = 1068
        Me._ctlLine_246.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_246, CType(246, Short))
        Me._ctlLine_246.Location = New System.Drawing.Point(198, 732)
        Me._ctlLine_246.Name = "_ctlLine_246"
        Me._ctlLine_246.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_246.TabIndex = 1069
        Me._ctlLine_247.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_247, CType(247, Short))
        Me._ctlLine_247.Location = New System.Drawing.Point(198, 732)
        Me._ctlLine_247.Name = "_ctlLine_247"
        Me._ctlLine_247.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_247.TabIndex = 1070
        Me._ctlLine_248.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_248, CType(248, Short))
        Me._ctlLine_248.Location = New System.Drawing.Point(246, 732)
        Me._ctlLine_248.Name = "_ctlLine_248"
        Me._ctlLine_248.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_248.TabIndex = 1071
        Me._ctlLine_249.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_249, CType(249, Short))
        Me._ctlLine_249.Location = New System.Drawing.Point(246, 732)
        Me._ctlLine_249.Name = "_ctlLine_249"
        Me._ctlLine_249.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_249.TabIndex = 1072
        Me._ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_250, CType(250, Short))
        Me._ctlLine_250.Location = New System.Drawing.Point(342, 732)
        Me._ctlLine_250.Name = "_ctlLine_250"
        Me._ctlLine_250.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_250.TabIndex = 1073
        Me._ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_251, CType(251, Short))
        Me._ctlLine_251.Location = New System.Drawing.Point(409, 732)
        Me._ctlLine_251.Name = "_ctlLine_251"
        Me._ctlLine_251.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_251.TabIndex = 1074
        Me._ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_252, CType(252, Short))
        Me._ctlLine_252.Location = New System.Drawing.Point(486, 732)
        Me._ctlLine_252.Name = "_ctlLine_252"
        Me._ctlLine_252.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_252.TabIndex = 1075
        Me._ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_253, CType(253, Short))
        Me._ctlLine_253.Location = New System.Drawing.Point(563, 732)
        Me._ctlLine_253.Name = "_ctlLine_253"
        Me._ctlLine_253.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_253.TabIndex = 1076
        Me._ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_254, CType(254, Short))
        Me._ctlLine_254.Location = New System.Drawing.Point(1, 748)
        Me._ctlLine_254.Name = "_ctlLine_254"
        Me._ctlLine_254.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_254.TabIndex = 1077
        Me._ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_255, CType(255, Short))
        Me._ctlLine_255.Location = New System.Drawing.Point(73, 748)
        Me._ctlLine_255.Name = "_ctlLine_255"
        Me._ctlLine_255.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_255.TabIndex = 1078
        Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_256, CType(256, Short))
        Me._ctlLine_256.Location = New System.Drawing.Point(342, 748)
        Me._ctlLine_256.Name = "_ctlLine_256"
        Me._ctlLine_256.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_256.TabIndex = 1079
        Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_257, CType(257, Short))
        Me._ctlLine_257.Location = New System.Drawing.Point(409, 748)
        Me._ctlLine_257.Name = "_ctlLine_257"
        Me._ctlLine_257.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_257.TabIndex = 1080
        Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_258, CType(258, Short))
        Me._ctlLine_258.Location = New System.Drawing.Point(486, 748)
        Me._ctlLine_258.Name = "_ctlLine_258"
        Me._ctlLine_258.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_258.TabIndex = 1081
        Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_259, CType(259, Short))
        Me._ctlLine_259.Location = New System.Drawing.Point(563, 748)
        Me._ctlLine_259.Name = "_ctlLine_259"
        Me._ctlLine_259.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_259.TabIndex = 1082
        Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_260, CType(260, Short))
        Me._ctlLine_260.Location = New System.Drawing.Point(625, 748)
        Me._ctlLine_260.Name = "_ctlLine_260"
        Me._ctlLine_260.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_260.TabIndex = 1083
        Me._ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_261, CType(261, Short))
        Me._ctlLine_261.Location = New System.Drawing.Point(625, 748)
        Me._ctlLine_261.Name = "_ctlLine_261"
        Me._ctlLine_261.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_261.TabIndex = 1084
        Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_262, CType(262, Short))
        Me._ctlLine_262.Location = New System.Drawing.Point(625, 796)
        Me._ctlLine_262.Name = "_ctlLine_262"
        Me._ctlLine_262.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_262.TabIndex = 1085
        Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_263, CType(263, Short))
    End Sub
#End Region 

End Class
