Partial Class frmGarageP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._ctlLine_139.Name = "_ctlLine_139"
		Me._ctlLine_139.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_139.TabIndex = 644
		Me._ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_140, CType(140, Short))
		Me._ctlLine_140.Location = New System.Drawing.Point(3, 327)
		Me._ctlLine_140.Name = "_ctlLine_140"
		Me._ctlLine_140.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_140.TabIndex = 645
		Me._ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_141, CType(141, Short))
		Me._ctlLine_141.Location = New System.Drawing.Point(142, 327)
		Me._ctlLine_141.Name = "_ctlLine_141"
		Me._ctlLine_141.Size = New System.Drawing.Size(629, 1)
		Me._ctlLine_141.TabIndex = 646
		Me._ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_142, CType(142, Short))
		Me._ctlLine_142.Location = New System.Drawing.Point(3, 343)
		Me._ctlLine_142.Name = "_ctlLine_142"
		Me._ctlLine_142.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_142.TabIndex = 647
		Me._ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_143, CType(143, Short))
		Me._ctlLine_143.Location = New System.Drawing.Point(80, 343)
		Me._ctlLine_143.Name = "_ctlLine_143"
		Me._ctlLine_143.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_143.TabIndex = 648
		Me._ctlLine_144.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_144, CType(144, Short))
		Me._ctlLine_144.Location = New System.Drawing.Point(142, 343)
		Me._ctlLine_144.Name = "_ctlLine_144"
		Me._ctlLine_144.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_144.TabIndex = 649
		Me._ctlLine_145.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_145, CType(145, Short))
		Me._ctlLine_145.Location = New System.Drawing.Point(142, 391)
		Me._ctlLine_145.Name = "_ctlLine_145"
		Me._ctlLine_145.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_145.TabIndex = 650
		Me._ctlLine_146.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_146, CType(146, Short))
		Me._ctlLine_146.Location = New System.Drawing.Point(142, 439)
		Me._ctlLine_146.Name = "_ctlLine_146"
		Me._ctlLine_146.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_146.TabIndex = 651
		Me._ctlLine_147.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_147, CType(147, Short))
		Me._ctlLine_147.Location = New System.Drawing.Point(243, 343)
		Me._ctlLine_147.Name = "_ctlLine_147"
		Me._ctlLine_147.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_147.TabIndex = 652
		Me._ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_148, CType(148, Short))
		Me._ctlLine_148.Location = New System.Drawing.Point(449, 343)
		Me._ctlLine_148.Name = "_ctlLine_148"
		Me._ctlLine_148.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_148.TabIndex = 653
		Me._ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_149, CType(149, Short))
		Me._ctlLine_149.Location = New System.Drawing.Point(469, 343)
		Me._ctlLine_149.Name = "_ctlLine_149"
		Me._ctlLine_149.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_149.TabIndex = 654
		Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_150, CType(150, Short))
		Me._ctlLine_150.Location = New System.Drawing.Point(579, 343)
		Me._ctlLine_150.Name = "_ctlLine_150"
		Me._ctlLine_150.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_150.TabIndex = 655
		Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_151, CType(151, Short))
		Me._ctlLine_151.Location = New System.Drawing.Point(579, 391)
		Me._ctlLine_151.Name = "_ctlLine_151"
		Me._ctlLine_151.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_151.TabIndex = 656
		Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_152, CType(152, Short))
		Me._ctlLine_152.Location = New System.Drawing.Point(3, 359)
		Me._ctlLine_152.Name = "_ctlLine_152"
		Me._ctlLine_152.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_152.TabIndex = 657
		Me._ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_153, CType(153, Short))
		Me._ctlLine_153.Location = New System.Drawing.Point(27, 359)
		Me._ctlLine_153.Name = "_ctlLine_153"
		Me._ctlLine_153.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_153.TabIndex = 658
		Me._ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_154, CType(154, Short))
		Me._ctlLine_154.Location = New System.Drawing.Point(27, 407)
		Me._ctlLine_154.Name = "_ctlLine_154"
		Me._ctlLine_154.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_154.TabIndex = 659
		Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_155, CType(155, Short))
		Me._ctlLine_155.Location = New System.Drawing.Point(80, 359)
		Me._ctlLine_155.Name = "_ctlLine_155"
		Me._ctlLine_155.Size = New System.Drawing.Size(63, 1)
		Me._ctlLine_155.TabIndex = 660
		Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_156, CType(156, Short))
		Me._ctlLine_156.Location = New System.Drawing.Point(243, 359)
		Me._ctlLine_156.Name = "_ctlLine_156"
		Me._ctlLine_156.Size = New System.Drawing.Size(528, 1)
		Me._ctlLine_156.TabIndex = 661
		Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_157, CType(157, Short))
		Me._ctlLine_157.Location = New System.Drawing.Point(3, 375)
		Me._ctlLine_157.Name = "_ctlLine_157"
		Me._ctlLine_157.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_157.TabIndex = 662
		Me._ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_158, CType(158, Short))
		Me._ctlLine_158.Location = New System.Drawing.Point(579, 375)
		Me._ctlLine_158.Name = "_ctlLine_158"
		Me._ctlLine_158.Size = New System.Drawing.Size(192, 1)
		Me._ctlLine_158.TabIndex = 663
		Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_159, CType(159, Short))
		Me._ctlLine_159.Location = New System.Drawing.Point(3, 391)
		Me._ctlLine_159.Name = "_ctlLine_159"
		Me._ctlLine_159.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_159.TabIndex = 664
		Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_160, CType(160, Short))
		Me._ctlLine_160.Location = New System.Drawing.Point(579, 391)
		Me._ctlLine_160.Name = "_ctlLine_160"
		Me._ctlLine_160.Size = New System.Drawing.Size(192, 1)
		Me._ctlLine_160.TabIndex = 665
		Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_161, CType(161, Short))
		Me._ctlLine_161.Location = New System.Drawing.Point(3, 407)
		Me._ctlLine_161.Name = "_ctlLine_161"
		Me._ctlLine_161.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_161.TabIndex = 666
		Me._ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_162, CType(162, Short))
		Me._ctlLine_162.Location = New System.Drawing.Point(579, 407)
		Me._ctlLine_162.Name = "_ctlLine_162"
		Me._ctlLine_162.Size = New System.Drawing.Size(192, 1)
		Me._ctlLine_162.TabIndex = 667
		Me._ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_163, CType(163, Short))
		Me._ctlLine_163.Location = New System.Drawing.Point(3, 423)
		Me._ctlLine_163.Name = "_ctlLine_163"
		Me._ctlLine_163.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_163.TabIndex = 668
		Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_164, CType(164, Short))
		Me._ctlLine_164.Location = New System.Drawing.Point(3, 439)
		Me._ctlLine_164.Name = "_ctlLine_164"
		Me._ctlLine_164.Size = New System.Drawing.Size(24, 1)
		Me._ctlLine_164.TabIndex = 669
		Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_165, CType(165, Short))
		Me._ctlLine_165.Location = New System.Drawing.Point(142, 439)
		Me._ctlLine_165.Name = "_ctlLine_165"
		Me._ctlLine_165.Size = New System.Drawing.Size(629, 1)
		Me._ctlLine_165.TabIndex = 670
		Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_166, CType(166, Short))
		Me._ctlLine_166.Location = New System.Drawing.Point(3, 455)
		Me._ctlLine_166.Name = "_ctlLine_166"
		Me._ctlLine_166.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_166.TabIndex = 671
		Me._ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_167, CType(167, Short))
		Me._ctlLine_167.Location = New System.Drawing.Point(3, 471)
		Me._ctlLine_167.Name = "_ctlLine_167"
		Me._ctlLine_167.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_167.TabIndex = 672
		Me._ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_168, CType(168, Short))
		Me._ctlLine_168.Location = New System.Drawing.Point(3, 491)
		Me._ctlLine_168.Name = "_ctlLine_168"
		Me._ctlLine_168.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_168.TabIndex = 673
		Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_169, CType(169, Short))
		Me._ctlLine_169.Location = New System.Drawing.Point(3, 539)
		Me._ctlLine_169.Name = "_ctlLine_169"
		Me._ctlLine_169.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_169.TabIndex = 674
		Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_170, CType(170, Short))
		Me._ctlLine_170.Location = New System.Drawing.Point(3, 587)
		Me._ctlLine_170.Name = "_ctlLine_170"
		Me._ctlLine_170.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_170.TabIndex = 675
		Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_171, CType(171, Short))
		Me._ctlLine_171.Location = New System.Drawing.Point(3, 635)
		Me._ctlLine_171.Name = "_ctlLine_171"
		Me._ctlLine_171.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_171.TabIndex = 676
		Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_172, CType(172, Short))
		Me._ctlLine_172.Location = New System.Drawing.Point(3, 683)
		Me._ctlLine_172.Name = "_ctlLine_172"
		Me._ctlLine_172.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_172.TabIndex = 677
		Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_173, CType(173, Short))
		Me._ctlLine_173.Location = New System.Drawing.Point(3, 731)
		Me._ctlLine_173.Name = "_ctlLine_173"
		Me._ctlLine_173.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_173.TabIndex = 678
		Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_174, CType(174, Short))
		Me._ctlLine_174.Location = New System.Drawing.Point(3, 779)
		Me._ctlLine_174.Name = "_ctlLine_174"
		Me._ctlLine_174.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_174.TabIndex = 679
		Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_175, CType(175, Short))
		Me._ctlLine_175.Location = New System.Drawing.Point(3, 827)
		Me._ctlLine_175.Name = "_ctlLine_175"
		Me._ctlLine_175.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_175.TabIndex = 680
		Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_176, CType(176, Short))
		Me._ctlLine_176.Location = New System.Drawing.Point(3, 875)
		Me._ctlLine_176.Name = "_ctlLine_176"
		Me._ctlLine_176.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_176.TabIndex = 681
		Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_177, CType(177, Short))
		Me._ctlLine_177.Location = New System.Drawing.Point(3, 923)
		Me._ctlLine_177.Name = "_ctlLine_177"
		Me._ctlLine_177.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_177.TabIndex = 682
		Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_178, CType(178, Short))
		Me._ctlLine_178.Location = New System.Drawing.Point(3, 956)
		Me._ctlLine_178.Name = "_ctlLine_178"
		Me._ctlLine_178.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_178.TabIndex = 683
		Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_179, CType(179, Short))
		Me._ctlLine_179.Location = New System.Drawing.Point(770, 471)
		Me._ctlLine_179.Name = "_ctlLine_179"
		Me._ctlLine_179.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_179.TabIndex = 684
		Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_180, CType(180, Short))
		Me._ctlLine_180.Location = New System.Drawing.Point(770, 519)
		Me._ctlLine_180.Name = "_ctlLine_180"
		Me._ctlLine_180.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_180.TabIndex = 685
		Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_181, CType(181, Short))
		Me._ctlLine_181.Location = New System.Drawing.Point(770, 567)
		Me._ctlLine_181.Name = "_ctlLine_181"
		Me._ctlLine_181.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_181.TabIndex = 686
		Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_182, CType(182, Short))
		Me._ctlLine_182.Location = New System.Drawing.Point(770, 615)
		Me._ctlLine_182.Name = "_ctlLine_182"
		Me._ctlLine_182.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_182.TabIndex = 687
		Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_183, CType(183, Short))
		Me._ctlLine_183.Location = New System.Drawing.Point(770, 663)
		Me._ctlLine_183.Name = "_ctlLine_183"
		Me._ctlLine_183.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_183.TabIndex = 688
		Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_184, CType(184, Short))
		Me._ctlLine_184.Location = New System.Drawing.Point(770, 711)
		Me._ctlLine_184.Name = "_ctlLine_184"
		Me._ctlLine_184.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_184.TabIndex = 689
		Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_185, CType(185, Short))
		Me._ctlLine_185.Location = New System.Drawing.Point(770, 759)
		Me._ctlLine_185.Name = "_ctlLine_185"
		Me._ctlLine_185.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_185.TabIndex = 690
		Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_186, CType(186, Short))
		Me._ctlLine_186.Location = New System.Drawing.Point(770, 807)
		Me._ctlLine_186.Name = "_ctlLine_186"
		Me._ctlLine_186.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_186.TabIndex = 691
		Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_187, CType(187, Short))
		Me._ctlLine_187.Location = New System.Drawing.Point(770, 855)
		Me._ctlLine_187.Name = "_ctlLine_187"
		Me._ctlLine_187.Size = New System.Drawing.Size(1, 55)
		Me._ctlLine_187.TabIndex = 692
		Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_188, CType(188, Short))
		Me._ctlLine_188.Location = New System.Drawing.Point(770, 906)
		Me._ctlLine_188.Name = "_ctlLine_188"
		Me._ctlLine_188.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_188.TabIndex = 693
		Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_189, CType(189, Short))
		Me._ctlLine_189.Location = New System.Drawing.Point(770, 954)
		Me._ctlLine_189.Name = "_ctlLine_189"
		Me._ctlLine_189.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_189.TabIndex = 694
		Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_190, CType(190, Short))
		Me._ctlLine_190.Location = New System.Drawing.Point(3, 987)
		Me._ctlLine_190.Name = "_ctlLine_190"
		Me._ctlLine_190.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_190.TabIndex = 695
		Me._ctlLabel_52.AutoSize = True
		Me._ctlLabel_52.BackColor = System.Drawing.Color.White
		Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_52, CType(52, Short))
		Me._ctlLabel_52.Location = New System.Drawing.Point(8, 7)
		Me._ctlLabel_52.Name = "_ctlLabel_52"
		Me._ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_52.Size = New System.Drawing.Size(55, 14)
		Me._ctlLabel_52.TabIndex = 51
		Me._ctlLabel_52.Text = "GENERAL"
		Me._ctlLabel_53.AutoSize = True
		Me._ctlLabel_53.BackColor = System.Drawing.Color.White
		Me._ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_53, CType(53, Short))
		Me._ctlLabel_53.Location = New System.Drawing.Point(62, 7)
		Me._ctlLabel_53.Name = "_ctlLabel_53"
		Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_53.Size = New System.Drawing.Size(76, 14)
		Me._ctlLabel_53.TabIndex = 52
		Me._ctlLabel_53.Text = "INFORMATION"
		Me._ctlLabel_54.AutoSize = True
		Me._ctlLabel_54.BackColor = System.Drawing.Color.White
		Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_54, CType(54, Short))
		Me._ctlLabel_54.Location = New System.Drawing.Point(8, 27)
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
		Me.ctlLabel.SetIndex(Me._ctlLabel_55, CType(55, Short))
		Me._ctlLabel_55.Location = New System.Drawing.Point(43, 27)
		Me._ctlLabel_55.Name = "_ctlLabel_55"
		Me._ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_55.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_55.TabIndex = 54
		Me._ctlLabel_56.AutoSize = True
		Me._ctlLabel_56.BackColor = System.Drawing.Color.White
		Me._ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_56, CType(56, Short))
		Me._ctlLabel_56.Location = New System.Drawing.Point(60, 27)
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
		Me.ctlLabel.SetIndex(Me._ctlLabel_57, CType(57, Short))
		Me._ctlLabel_57.Location = New System.Drawing.Point(64, 27)
		Me._ctlLabel_57.Name = "_ctlLabel_57"
		Me._ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_57.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_57.TabIndex = 56
		Me._ctlLabel_58.AutoSize = True
		Me._ctlLabel_58.BackColor = System.Drawing.Color.White
		Me._ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_58, CType(58, Short))
		Me._ctlLabel_58.Location = New System.Drawing.Point(79, 27)
		Me._ctlLabel_58.Name = "_ctlLabel_58"
		Me._ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_58.Size = New System.Drawing.Size(55, 10)
		Me._ctlLabel_58.TabIndex = 57
		Me._ctlLabel_58.Text = " RESPONSES"
		Me._ctlLabel_59.AutoSize = True
		Me._ctlLabel_59.BackColor = System.Drawing.Color.White
		Me._ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_59, CType(59, Short))
		Me._ctlLabel_59.Location = New System.Drawing.Point(86, 27)
		Me._ctlLabel_59.Name = "_ctlLabel_59"
		Me._ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_59.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_59.TabIndex = 58
		Me._ctlLabel_60.AutoSize = True
		Me._ctlLabel_60.BackColor = System.Drawing.Color.White
		Me._ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_60.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_60, CType(60, Short))
		Me._ctlLabel_60.Location = New System.Drawing.Point(355, 27)
		Me._ctlLabel_60.Name = "_ctlLabel_60"
		Me._ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_60.Size = New System.Drawing.Size(89, 10)
		Me._ctlLabel_60.TabIndex = 59
		Me._ctlLabel_60.Text = "YES  NO   EXPLAIN ALL"
		Me._ctlLabel_61.AutoSize = True
		Me._ctlLabel_61.BackColor = System.Drawing.Color.White
		Me._ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_61.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_61, CType(61, Short))
		Me._ctlLabel_61.Location = New System.Drawing.Point(376, 27)
		Me._ctlLabel_61.Name = "_ctlLabel_61"
		Me._ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_61.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_61.TabIndex = 60
		Me._ctlLabel_62.AutoSize = True
		Me._ctlLabel_62.BackColor = System.Drawing.Color.White
		Me._ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_62.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_62, CType(62, Short))
		Me._ctlLabel_62.Location = New System.Drawing.Point(397, 27)
		Me._ctlLabel_62.Name = "_ctlLabel_62"
		Me._ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_62.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_62.TabIndex = 61
		Me._ctlLabel_63.AutoSize = True
		Me._ctlLabel_63.BackColor = System.Drawing.Color.White
		Me._ctlLabel_63.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_63.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_63, CType(63, Short))
		Me._ctlLabel_63.Location = New System.Drawing.Point(432, 27)
		Me._ctlLabel_63.Name = "_ctlLabel_63"
		Me._ctlLabel_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_63.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_63.TabIndex = 62
		Me._ctlLabel_64.AutoSize = True
		Me._ctlLabel_64.BackColor = System.Drawing.Color.White
		Me._ctlLabel_64.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_64.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_64, CType(64, Short))
		Me._ctlLabel_64.Location = New System.Drawing.Point(448, 27)
		Me._ctlLabel_64.Name = "_ctlLabel_64"
		Me._ctlLabel_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_64.Size = New System.Drawing.Size(22, 10)
		Me._ctlLabel_64.TabIndex = 63
		Me._ctlLabel_64.Text = " YES"
		Me._ctlLabel_65.AutoSize = True
		Me._ctlLabel_65.BackColor = System.Drawing.Color.White
		Me._ctlLabel_65.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_65.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_65, CType(65, Short))
		Me._ctlLabel_65.Location = New System.Drawing.Point(453, 27)
		Me._ctlLabel_65.Name = "_ctlLabel_65"
		Me._ctlLabel_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_65.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_65.TabIndex = 64
		Me._ctlLabel_66.AutoSize = True
		Me._ctlLabel_66.BackColor = System.Drawing.Color.White
		Me._ctlLabel_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_66.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_66, CType(66, Short))
		Me._ctlLabel_66.Location = New System.Drawing.Point(468, 27)
		Me._ctlLabel_66.Name = "_ctlLabel_66"
		Me._ctlLabel_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_66.Size = New System.Drawing.Size(55, 10)
		Me._ctlLabel_66.TabIndex = 65
		Me._ctlLabel_66.Text = " RESPONSES"
		Me._ctlLabel_67.AutoSize = True
		Me._ctlLabel_67.BackColor = System.Drawing.Color.White
		Me._ctlLabel_67.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_67.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_67, CType(67, Short))
		Me._ctlLabel_67.Location = New System.Drawing.Point(474, 27)
		Me._ctlLabel_67.Name = "_ctlLabel_67"
		Me._ctlLabel_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_67.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_67.TabIndex = 66
		Me._ctlLabel_68.AutoSize = True
		Me._ctlLabel_68.BackColor = System.Drawing.Color.White
		Me._ctlLabel_68.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_68.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_68, CType(68, Short))
		Me._ctlLabel_68.Location = New System.Drawing.Point(730, 27)
		Me._ctlLabel_68.Name = "_ctlLabel_68"
		Me._ctlLabel_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_68.Size = New System.Drawing.Size(34, 10)
		Me._ctlLabel_68.TabIndex = 67
		Me._ctlLabel_68.Text = "YES NO"
		Me._ctlLabel_69.AutoSize = True
		Me._ctlLabel_69.BackColor = System.Drawing.Color.White
		Me._ctlLabel_69.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_69.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_69.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_69, CType(69, Short))
		Me._ctlLabel_69.Location = New System.Drawing.Point(753, 27)
		Me._ctlLabel_69.Name = "_ctlLabel_69"
		Me._ctlLabel_69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_69.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_69.TabIndex = 68
		Me._ctlLabel_70.AutoSize = True
		Me._ctlLabel_70.BackColor = System.Drawing.Color.White
		Me._ctlLabel_70.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_70.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_70, CType(70, Short))
		Me._ctlLabel_70.Location = New System.Drawing.Point(8, 43)
		Me._ctlLabel_70.Name = "_ctlLabel_70"
		Me._ctlLabel_70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_70.Size = New System.Drawing.Size(267, 10)
		Me._ctlLabel_70.TabIndex = 69
		Me._ctlLabel_70.Text = "1 . DOES APPLICANT RENT , LEASE OR LOAN VEHICLES TO OTHERS ?"
		Me._ctlLabel_71.AutoSize = True
		Me._ctlLabel_71.BackColor = System.Drawing.Color.White
		Me._ctlLabel_71.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_71.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_71, CType(71, Short))
		Me._ctlLabel_71.Location = New System.Drawing.Point(13, 43)
		Me._ctlLabel_71.Name = "_ctlLabel_71"
		Me._ctlLabel_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_71.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_71.TabIndex = 70
		Me._ctlLabel_72.AutoSize = True
		Me._ctlLabel_72.BackColor = System.Drawing.Color.White
		Me._ctlLabel_72.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_72.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_72, CType(72, Short))
		Me._ctlLabel_72.Location = New System.Drawing.Point(18, 43)
		Me._ctlLabel_72.Name = "_ctlLabel_72"
		Me._ctlLabel_72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_72.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_72.TabIndex = 71
		Me._ctlLabel_73.AutoSize = True
		Me._ctlLabel_73.BackColor = System.Drawing.Color.White
		Me._ctlLabel_73.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_73.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_73, CType(73, Short))
		Me._ctlLabel_73.Location = New System.Drawing.Point(42, 43)
		Me._ctlLabel_73.Name = "_ctlLabel_73"
		Me._ctlLabel_73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_73.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_73.TabIndex = 72
		Me._ctlLabel_74.AutoSize = True
		Me._ctlLabel_74.BackColor = System.Drawing.Color.White
		Me._ctlLabel_74.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_74.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_74.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_74, CType(74, Short))
		Me._ctlLabel_74.Location = New System.Drawing.Point(89, 43)
		Me._ctlLabel_74.Name = "_ctlLabel_74"
		Me._ctlLabel_74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_74.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_74.TabIndex = 73
		Me._ctlLabel_75.AutoSize = True
		Me._ctlLabel_75.BackColor = System.Drawing.Color.White
		Me._ctlLabel_75.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_75.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_75.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_75, CType(75, Short))
		Me._ctlLabel_75.Location = New System.Drawing.Point(109, 43)
		Me._ctlLabel_75.Name = "_ctlLabel_75"
		Me._ctlLabel_75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_75.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_75.TabIndex = 74
		Me._ctlLabel_76.AutoSize = True
		Me._ctlLabel_76.BackColor = System.Drawing.Color.White
		Me._ctlLabel_76.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_76.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_76.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_76, CType(76, Short))
		Me._ctlLabel_76.Location = New System.Drawing.Point(114, 43)
		Me._ctlLabel_76.Name = "_ctlLabel_76"
		Me._ctlLabel_76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_76.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_76.TabIndex = 75
		Me._ctlLabel_77.AutoSize = True
		Me._ctlLabel_77.BackColor = System.Drawing.Color.White
		Me._ctlLabel_77.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_77.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_77.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_77, CType(77, Short))
		Me._ctlLabel_77.Location = New System.Drawing.Point(141, 43)
		Me._ctlLabel_77.Name = "_ctlLabel_77"
		Me._ctlLabel_77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_77.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_77.TabIndex = 76
		Me._ctlLabel_78.AutoSize = True
		Me._ctlLabel_78.BackColor = System.Drawing.Color.White
		Me._ctlLabel_78.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_78.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_78.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_78, CType(78, Short))
		Me._ctlLabel_78.Location = New System.Drawing.Point(155, 43)
		Me._ctlLabel_78.Name = "_ctlLabel_78"
		Me._ctlLabel_78.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_78.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_78.TabIndex = 77
		Me._ctlLabel_79.AutoSize = True
		Me._ctlLabel_79.BackColor = System.Drawing.Color.White
		Me._ctlLabel_79.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_79.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_79.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_79, CType(79, Short))
		Me._ctlLabel_79.Location = New System.Drawing.Point(179, 43)
		Me._ctlLabel_79.Name = "_ctlLabel_79"
		Me._ctlLabel_79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_79.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_79.TabIndex = 78
		Me._ctlLabel_80.AutoSize = True
		Me._ctlLabel_80.BackColor = System.Drawing.Color.White
		Me._ctlLabel_80.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_80.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_80, CType(80, Short))
		Me._ctlLabel_80.Location = New System.Drawing.Point(219, 43)
		Me._ctlLabel_80.Name = "_ctlLabel_80"
		Me._ctlLabel_80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_80.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_80.TabIndex = 79
		Me._ctlLabel_81.AutoSize = True
		Me._ctlLabel_81.BackColor = System.Drawing.Color.White
		Me._ctlLabel_81.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_81.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_81.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_81, CType(81, Short))
		Me._ctlLabel_81.Location = New System.Drawing.Point(233, 43)
		Me._ctlLabel_81.Name = "_ctlLabel_81"
		Me._ctlLabel_81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_81.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_81.TabIndex = 80
		Me._ctlLabel_82.AutoSize = True
		Me._ctlLabel_82.BackColor = System.Drawing.Color.White
		Me._ctlLabel_82.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_82.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_82.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_82, CType(82, Short))
		Me._ctlLabel_82.Location = New System.Drawing.Point(265, 43)
		Me._ctlLabel_82.Name = "_ctlLabel_82"
		Me._ctlLabel_82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_82.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_82.TabIndex = 81
		Me._ctlLabel_83.AutoSize = True
		Me._ctlLabel_83.BackColor = System.Drawing.Color.White
		Me._ctlLabel_83.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_83.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_83.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_83, CType(83, Short))
		Me._ctlLabel_83.Location = New System.Drawing.Point(397, 43)
		Me._ctlLabel_83.Name = "_ctlLabel_83"
		Me._ctlLabel_83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_83.Size = New System.Drawing.Size(165, 10)
		Me._ctlLabel_83.TabIndex = 82
		Me._ctlLabel_83.Text = "11 . DOES APPLICANT USE TOW TRUCKS ?"
		Me._ctlLabel_84.AutoSize = True
		Me._ctlLabel_84.BackColor = System.Drawing.Color.White
		Me._ctlLabel_84.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_84.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_84.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_84, CType(84, Short))
		Me._ctlLabel_84.Location = New System.Drawing.Point(407, 43)
		Me._ctlLabel_84.Name = "_ctlLabel_84"
		Me._ctlLabel_84.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_84.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_84.TabIndex = 83
		Me._ctlLabel_85.AutoSize = True
		Me._ctlLabel_85.BackColor = System.Drawing.Color.White
		Me._ctlLabel_85.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_85.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_85.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_85, CType(85, Short))
		Me._ctlLabel_85.Location = New System.Drawing.Point(412, 43)
		Me._ctlLabel_85.Name = "_ctlLabel_85"
		Me._ctlLabel_85.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_85.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_85.TabIndex = 84
		Me._ctlLabel_86.AutoSize = True
		Me._ctlLabel_86.BackColor = System.Drawing.Color.White
		Me._ctlLabel_86.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_86.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_86.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_86, CType(86, Short))
		Me._ctlLabel_86.Location = New System.Drawing.Point(436, 43)
		Me._ctlLabel_86.Name = "_ctlLabel_86"
		Me._ctlLabel_86.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_86.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_86.TabIndex = 85
		Me._ctlLabel_87.AutoSize = True
		Me._ctlLabel_87.BackColor = System.Drawing.Color.White
		Me._ctlLabel_87.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_87.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_87.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_87, CType(87, Short))
		Me._ctlLabel_87.Location = New System.Drawing.Point(483, 43)
		Me._ctlLabel_87.Name = "_ctlLabel_87"
		Me._ctlLabel_87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_87.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_87.TabIndex = 86
		Me._ctlLabel_88.AutoSize = True
		Me._ctlLabel_88.BackColor = System.Drawing.Color.White
		Me._ctlLabel_88.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_88.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_88.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_88, CType(88, Short))
		Me._ctlLabel_88.Location = New System.Drawing.Point(501, 43)
		Me._ctlLabel_88.Name = "_ctlLabel_88"
		Me._ctlLabel_88.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_88.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_88.TabIndex = 87
		Me._ctlLabel_89.AutoSize = True
		Me._ctlLabel_89.BackColor = System.Drawing.Color.White
		Me._ctlLabel_89.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_89.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_89.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_89, CType(89, Short))
		Me._ctlLabel_89.Location = New System.Drawing.Point(522, 43)
		Me._ctlLabel_89.Name = "_ctlLabel_89"
		Me._ctlLabel_89.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_89.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_89.TabIndex = 88
		Me._ctlLabel_90.AutoSize = True
		Me._ctlLabel_90.BackColor = System.Drawing.Color.White
		Me._ctlLabel_90.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_90.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_90.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_90, CType(90, Short))
		Me._ctlLabel_90.Location = New System.Drawing.Point(555, 43)
		Me._ctlLabel_90.Name = "_ctlLabel_90"
		Me._ctlLabel_90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_90.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_90.TabIndex = 89
		Me._ctlLabel_91.AutoSize = True
		Me._ctlLabel_91.BackColor = System.Drawing.Color.White
		Me._ctlLabel_91.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_91.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_91.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_91, CType(91, Short))
		Me._ctlLabel_91.Location = New System.Drawing.Point(8, 59)
		Me._ctlLabel_91.Name = "_ctlLabel_91"
		Me._ctlLabel_91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_91.Size = New System.Drawing.Size(258, 10)
		Me._ctlLabel_91.TabIndex = 90
		Me._ctlLabel_91.Text = "2 . DOES APPLICANT PICK - UP OR DELIVER CUSTOMER ' S CARS ?"
		Me._ctlLabel_92.AutoSize = True
		Me._ctlLabel_92.BackColor = System.Drawing.Color.White
		Me._ctlLabel_92.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_92.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_92.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_92, CType(92, Short))
		Me._ctlLabel_92.Location = New System.Drawing.Point(13, 59)
		Me._ctlLabel_92.Name = "_ctlLabel_92"
		Me._ctlLabel_92.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_92.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_92.TabIndex = 91
		Me._ctlLabel_93.AutoSize = True
		Me._ctlLabel_93.BackColor = System.Drawing.Color.White
		Me._ctlLabel_93.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_93.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_93.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_93, CType(93, Short))
		Me._ctlLabel_93.Location = New System.Drawing.Point(18, 59)
		Me._ctlLabel_93.Name = "_ctlLabel_93"
		Me._ctlLabel_93.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_93.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_93.TabIndex = 92
		Me._ctlLabel_94.AutoSize = True
		Me._ctlLabel_94.BackColor = System.Drawing.Color.White
		Me._ctlLabel_94.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_94.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_94.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_94, CType(94, Short))
		Me._ctlLabel_94.Location = New System.Drawing.Point(42, 59)
		Me._ctlLabel_94.Name = "_ctlLabel_94"
		Me._ctlLabel_94.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_94.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_94.TabIndex = 93
		Me._ctlLabel_95.AutoSize = True
		Me._ctlLabel_95.BackColor = System.Drawing.Color.White
		Me._ctlLabel_95.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_95.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_95.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_95, CType(95, Short))
		Me._ctlLabel_95.Location = New System.Drawing.Point(89, 59)
		Me._ctlLabel_95.Name = "_ctlLabel_95"
		Me._ctlLabel_95.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_95.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_95.TabIndex = 94
		Me._ctlLabel_96.AutoSize = True
		Me._ctlLabel_96.BackColor = System.Drawing.Color.White
		Me._ctlLabel_96.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_96.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_96.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_96, CType(96, Short))
		Me._ctlLabel_96.Location = New System.Drawing.Point(107, 59)
		Me._ctlLabel_96.Name = "_ctlLabel_96"
		Me._ctlLabel_96.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_96.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_96.TabIndex = 95
		Me._ctlLabel_97.AutoSize = True
		Me._ctlLabel_97.BackColor = System.Drawing.Color.White
		Me._ctlLabel_97.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_97.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_97.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_97, CType(97, Short))
		Me._ctlLabel_97.Location = New System.Drawing.Point(110, 59)
		Me._ctlLabel_97.Name = "_ctlLabel_97"
		Me._ctlLabel_97.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_97.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_97.TabIndex = 96
		Me._ctlLabel_98.AutoSize = True
		Me._ctlLabel_98.BackColor = System.Drawing.Color.White
		Me._ctlLabel_98.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_98.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_98.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_98, CType(98, Short))
		Me._ctlLabel_98.Location = New System.Drawing.Point(123, 59)
		Me._ctlLabel_98.Name = "_ctlLabel_98"
		Me._ctlLabel_98.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_98.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_98.TabIndex = 97
		Me._ctlLabel_99.AutoSize = True
		Me._ctlLabel_99.BackColor = System.Drawing.Color.White
		Me._ctlLabel_99.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_99.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_99.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_99, CType(99, Short))
		Me._ctlLabel_99.Location = New System.Drawing.Point(136, 59)
		Me._ctlLabel_99.Name = "_ctlLabel_99"
		Me._ctlLabel_99.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_99.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_99.TabIndex = 98
		Me._ctlLabel_100.AutoSize = True
		Me._ctlLabel_100.BackColor = System.Drawing.Color.White
		Me._ctlLabel_100.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_100.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_100, CType(100, Short))
		Me._ctlLabel_100.Location = New System.Drawing.Point(171, 59)
		Me._ctlLabel_100.Name = "_ctlLabel_100"
		Me._ctlLabel_100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_100.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_100.TabIndex = 99
		Me._ctlLabel_101.AutoSize = True
		Me._ctlLabel_101.BackColor = System.Drawing.Color.White
		Me._ctlLabel_101.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_101.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_101.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_101, CType(101, Short))
		Me._ctlLabel_101.Location = New System.Drawing.Point(216, 59)
		Me._ctlLabel_101.Name = "_ctlLabel_101"
		Me._ctlLabel_101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_101.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_101.TabIndex = 100
		Me._ctlLabel_102.AutoSize = True
		Me._ctlLabel_102.BackColor = System.Drawing.Color.White
		Me._ctlLabel_102.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_102.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_102.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_102, CType(102, Short))
		Me._ctlLabel_102.Location = New System.Drawing.Point(218, 59)
		Me._ctlLabel_102.Name = "_ctlLabel_102"
		Me._ctlLabel_102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_102.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_102.TabIndex = 101
		Me._ctlLabel_103.AutoSize = True
		Me._ctlLabel_103.BackColor = System.Drawing.Color.White
		Me._ctlLabel_103.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_103.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_103.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_103, CType(103, Short))
		Me._ctlLabel_103.Location = New System.Drawing.Point(226, 59)
		Me._ctlLabel_103.Name = "_ctlLabel_103"
		Me._ctlLabel_103.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_103.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_103.TabIndex = 102
	End Sub
#End Region 
End Class
