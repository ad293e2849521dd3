Partial Class frmWorkP1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me._ctlLine_291.Location = New System.Drawing.Point(603, 847)
        Me._ctlLine_291.Name = "_ctlLine_291"
        Me._ctlLine_291.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_291.TabIndex = 793
        Me._ctlLine_292.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_292, CType(292, Short))
        Me._ctlLine_292.Location = New System.Drawing.Point(665, 847)
        Me._ctlLine_292.Name = "_ctlLine_292"
        Me._ctlLine_292.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_292.TabIndex = 794
        Me._ctlLine_293.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_293, CType(293, Short))
        Me._ctlLine_293.Location = New System.Drawing.Point(469, 863)
        Me._ctlLine_293.Name = "_ctlLine_293"
        Me._ctlLine_293.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_293.TabIndex = 795
        Me._ctlLine_294.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_294, CType(294, Short))
        Me._ctlLine_294.Location = New System.Drawing.Point(469, 863)
        Me._ctlLine_294.Name = "_ctlLine_294"
        Me._ctlLine_294.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_294.TabIndex = 796
        Me._ctlLine_295.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_295, CType(295, Short))
        Me._ctlLine_295.Location = New System.Drawing.Point(603, 863)
        Me._ctlLine_295.Name = "_ctlLine_295"
        Me._ctlLine_295.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_295.TabIndex = 797
        Me._ctlLine_296.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_296, CType(296, Short))
        Me._ctlLine_296.Location = New System.Drawing.Point(665, 863)
        Me._ctlLine_296.Name = "_ctlLine_296"
        Me._ctlLine_296.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_296.TabIndex = 798
        Me._ctlLine_297.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_297, CType(297, Short))
        Me._ctlLine_297.Location = New System.Drawing.Point(469, 879)
        Me._ctlLine_297.Name = "_ctlLine_297"
        Me._ctlLine_297.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_297.TabIndex = 799
        Me._ctlLine_298.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_298, CType(298, Short))
        Me._ctlLine_298.Location = New System.Drawing.Point(469, 879)
        Me._ctlLine_298.Name = "_ctlLine_298"
        Me._ctlLine_298.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_298.TabIndex = 800
        Me._ctlLine_299.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_299, CType(299, Short))
        Me._ctlLine_299.Location = New System.Drawing.Point(603, 879)
        Me._ctlLine_299.Name = "_ctlLine_299"
        Me._ctlLine_299.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_299.TabIndex = 801
        Me._ctlLine_300.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_300, CType(300, Short))
        Me._ctlLine_300.Location = New System.Drawing.Point(665, 879)
        Me._ctlLine_300.Name = "_ctlLine_300"
        Me._ctlLine_300.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_300.TabIndex = 802
        Me._ctlLine_301.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_301, CType(301, Short))
        Me._ctlLine_301.Location = New System.Drawing.Point(469, 895)
        Me._ctlLine_301.Name = "_ctlLine_301"
        Me._ctlLine_301.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_301.TabIndex = 803
        Me._ctlLine_302.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_302, CType(302, Short))
        Me._ctlLine_302.Location = New System.Drawing.Point(469, 895)
        Me._ctlLine_302.Name = "_ctlLine_302"
        Me._ctlLine_302.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_302.TabIndex = 804
        Me._ctlLine_303.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_303, CType(303, Short))
        Me._ctlLine_303.Location = New System.Drawing.Point(603, 895)
        Me._ctlLine_303.Name = "_ctlLine_303"
        Me._ctlLine_303.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_303.TabIndex = 805
        Me._ctlLine_304.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_304, CType(304, Short))
        Me._ctlLine_304.Location = New System.Drawing.Point(665, 895)
        Me._ctlLine_304.Name = "_ctlLine_304"
        Me._ctlLine_304.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_304.TabIndex = 806
        Me._ctlLine_305.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_305, CType(305, Short))
        Me._ctlLine_305.Location = New System.Drawing.Point(469, 911)
        Me._ctlLine_305.Name = "_ctlLine_305"
        Me._ctlLine_305.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_305.TabIndex = 807
        Me._ctlLine_306.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_306, CType(306, Short))
        Me._ctlLine_306.Location = New System.Drawing.Point(469, 911)
        Me._ctlLine_306.Name = "_ctlLine_306"
        Me._ctlLine_306.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_306.TabIndex = 808
        Me._ctlLine_307.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_307, CType(307, Short))
        Me._ctlLine_307.Location = New System.Drawing.Point(603, 911)
        Me._ctlLine_307.Name = "_ctlLine_307"
        Me._ctlLine_307.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_307.TabIndex = 809
        Me._ctlLine_308.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_308, CType(308, Short))
        Me._ctlLine_308.Location = New System.Drawing.Point(665, 911)
        Me._ctlLine_308.Name = "_ctlLine_308"
        Me._ctlLine_308.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_308.TabIndex = 810
        Me._ctlLine_309.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_309, CType(309, Short))
        Me._ctlLine_309.Location = New System.Drawing.Point(469, 927)
        Me._ctlLine_309.Name = "_ctlLine_309"
        Me._ctlLine_309.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_309.TabIndex = 811
        Me._ctlLine_310.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_310, CType(310, Short))
        Me._ctlLine_310.Location = New System.Drawing.Point(469, 927)
        Me._ctlLine_310.Name = "_ctlLine_310"
        Me._ctlLine_310.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_310.TabIndex = 812
        Me._ctlLine_311.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_311, CType(311, Short))
        Me._ctlLine_311.Location = New System.Drawing.Point(603, 927)
        Me._ctlLine_311.Name = "_ctlLine_311"
        Me._ctlLine_311.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_311.TabIndex = 813
        Me._ctlLine_312.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_312, CType(312, Short))
        Me._ctlLine_312.Location = New System.Drawing.Point(665, 927)
        Me._ctlLine_312.Name = "_ctlLine_312"
        Me._ctlLine_312.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_312.TabIndex = 814
        Me._ctlLine_313.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_313, CType(313, Short))
        Me._ctlLine_313.Location = New System.Drawing.Point(469, 943)
        Me._ctlLine_313.Name = "_ctlLine_313"
        Me._ctlLine_313.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_313.TabIndex = 815
        Me._ctlLine_314.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_314, CType(314, Short))
        Me._ctlLine_314.Location = New System.Drawing.Point(469, 943)
        Me._ctlLine_314.Name = "_ctlLine_314"
        Me._ctlLine_314.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_314.TabIndex = 816
        Me._ctlLine_315.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_315, CType(315, Short))
        Me._ctlLine_315.Location = New System.Drawing.Point(603, 943)
        Me._ctlLine_315.Name = "_ctlLine_315"
        Me._ctlLine_315.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_315.TabIndex = 817
        Me._ctlLine_316.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_316, CType(316, Short))
        Me._ctlLine_316.Location = New System.Drawing.Point(665, 943)
        Me._ctlLine_316.Name = "_ctlLine_316"
        Me._ctlLine_316.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_316.TabIndex = 818
        Me._ctlLine_317.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_317, CType(317, Short))
        Me._ctlLine_317.Location = New System.Drawing.Point(469, 959)
        Me._ctlLine_317.Name = "_ctlLine_317"
        Me._ctlLine_317.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_317.TabIndex = 819
        Me._ctlLine_318.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_318, CType(318, Short))
        Me._ctlLine_318.Location = New System.Drawing.Point(469, 959)
        Me._ctlLine_318.Name = "_ctlLine_318"
        Me._ctlLine_318.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_318.TabIndex = 820
        Me._ctlLine_319.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_319, CType(319, Short))
        Me._ctlLine_319.Location = New System.Drawing.Point(603, 959)
        Me._ctlLine_319.Name = "_ctlLine_319"
        Me._ctlLine_319.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_319.TabIndex = 821
        Me._ctlLine_320.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_320, CType(320, Short))
        Me._ctlLine_320.Location = New System.Drawing.Point(665, 959)
        Me._ctlLine_320.Name = "_ctlLine_320"
        Me._ctlLine_320.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_320.TabIndex = 822
        Me._ctlLine_321.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_321, CType(321, Short))
        Me._ctlLine_321.Location = New System.Drawing.Point(3, 975)
        Me._ctlLine_321.Name = "_ctlLine_321"
        Me._ctlLine_321.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_321.TabIndex = 823
        Me._ctlLine_322.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_322, CType(322, Short))
        Me._ctlLine_322.Location = New System.Drawing.Point(3, 975)
        Me._ctlLine_322.Name = "_ctlLine_322"
        Me._ctlLine_322.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_322.TabIndex = 824
        Me._ctlLine_323.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_323, CType(323, Short))
        Me._ctlLine_323.Location = New System.Drawing.Point(118, 975)
        Me._ctlLine_323.Name = "_ctlLine_323"
        Me._ctlLine_323.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_323.TabIndex = 825
        Me._ctlLine_324.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_324, CType(324, Short))
        Me._ctlLine_324.Location = New System.Drawing.Point(233, 975)
        Me._ctlLine_324.Name = "_ctlLine_324"
        Me._ctlLine_324.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_324.TabIndex = 826
        Me._ctlLine_325.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_325, CType(325, Short))
        Me._ctlLine_325.Location = New System.Drawing.Point(349, 975)
        Me._ctlLine_325.Name = "_ctlLine_325"
        Me._ctlLine_325.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_325.TabIndex = 827
        Me._ctlLine_326.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_326, CType(326, Short))
        Me._ctlLine_326.Location = New System.Drawing.Point(469, 975)
        Me._ctlLine_326.Name = "_ctlLine_326"
        Me._ctlLine_326.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_326.TabIndex = 828
        Me._ctlLine_327.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_327, CType(327, Short))
        Me._ctlLine_327.Location = New System.Drawing.Point(469, 975)
        Me._ctlLine_327.Name = "_ctlLine_327"
        Me._ctlLine_327.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_327.TabIndex = 829
        Me._ctlLine_328.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_328, CType(328, Short))
        Me._ctlLine_328.Location = New System.Drawing.Point(603, 975)
        Me._ctlLine_328.Name = "_ctlLine_328"
        Me._ctlLine_328.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_328.TabIndex = 830
        Me._ctlLine_329.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_329, CType(329, Short))
        Me._ctlLine_329.Location = New System.Drawing.Point(665, 975)
        Me._ctlLine_329.Name = "_ctlLine_329"
        Me._ctlLine_329.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_329.TabIndex = 831
        Me._ctlLine_330.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_330, CType(330, Short))
        Me._ctlLine_330.Location = New System.Drawing.Point(3, 991)
        Me._ctlLine_330.Name = "_ctlLine_330"
        Me._ctlLine_330.Size = New System.Drawing.Size(231, 1)
        Me._ctlLine_330.TabIndex = 832
        Me._ctlLine_331.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_331, CType(331, Short))
        Me._ctlLine_331.Location = New System.Drawing.Point(233, 991)
        Me._ctlLine_331.Name = "_ctlLine_331"
        Me._ctlLine_331.Size = New System.Drawing.Size(236, 1)
        Me._ctlLine_331.TabIndex = 833
        Me._ctlLine_332.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_332, CType(332, Short))
        Me._ctlLine_332.Location = New System.Drawing.Point(469, 991)
        Me._ctlLine_332.Name = "_ctlLine_332"
        Me._ctlLine_332.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_332.TabIndex = 834
        Me._ctlLabel_4.AutoSize = True
        Me._ctlLabel_4.BackColor = System.Drawing.Color.White
        Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_4, CType(4, Short))
        Me._ctlLabel_4.Location = New System.Drawing.Point(19, 14)
        Me._ctlLabel_4.Name = "_ctlLabel_4"
        Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_4.Size = New System.Drawing.Size(86, 24)
        Me._ctlLabel_4.TabIndex = 3
        Me._ctlLabel_4.Text = "ACORD"
        Me._ctlLabel_5.AutoSize = True
        Me._ctlLabel_5.BackColor = System.Drawing.Color.White
        Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_5, CType(5, Short))
        Me._ctlLabel_5.Location = New System.Drawing.Point(118, 15)
        Me._ctlLabel_5.Name = "_ctlLabel_5"
        Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_5.Size = New System.Drawing.Size(467, 25)
        Me._ctlLabel_5.TabIndex = 4
        Me._ctlLabel_5.Text = "WORKERS COMPENSATION APPLICATION"
        Me._ctlLabel_6.AutoSize = True
        Me._ctlLabel_6.BackColor = System.Drawing.Color.White
        Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_6, CType(6, Short))
        Me._ctlLabel_6.Location = New System.Drawing.Point(240, 15)
        Me._ctlLabel_6.Name = "_ctlLabel_6"
        Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_6.Size = New System.Drawing.Size(0, 25)
        Me._ctlLabel_6.TabIndex = 5
        Me._ctlLabel_7.AutoSize = True
        Me._ctlLabel_7.BackColor = System.Drawing.Color.White
        Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_7, CType(7, Short))
        Me._ctlLabel_7.Location = New System.Drawing.Point(428, 15)
        Me._ctlLabel_7.Name = "_ctlLabel_7"
        Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_7.Size = New System.Drawing.Size(0, 25)
        Me._ctlLabel_7.TabIndex = 6
        Me._ctlLabel_8.AutoSize = True
        Me._ctlLabel_8.BackColor = System.Drawing.Color.White
        Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_8, CType(8, Short))
        Me._ctlLabel_8.Location = New System.Drawing.Point(703, 21)
        Me._ctlLabel_8.Name = "_ctlLabel_8"
        Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_8.Size = New System.Drawing.Size(26, 10)
        Me._ctlLabel_8.TabIndex = 7
        Me._ctlLabel_8.Text = "DATE"
        Me._ctlLabel_9.AutoSize = True
        Me._ctlLabel_9.BackColor = System.Drawing.Color.White
        Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_9, CType(9, Short))
        Me._ctlLabel_9.Location = New System.Drawing.Point(94, 35)
        Me._ctlLabel_9.Name = "_ctlLabel_9"
        Me._ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_9.Size = New System.Drawing.Size(12, 6)
        Me._ctlLabel_9.TabIndex = 8
        Me._ctlLabel_9.Text = "TM"
        Me._ctlLabel_10.AutoSize = True
        Me._ctlLabel_10.BackColor = System.Drawing.Color.White
        Me._ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_10, CType(10, Short))
        Me._ctlLabel_10.Location = New System.Drawing.Point(8, 49)
        Me._ctlLabel_10.Name = "_ctlLabel_10"
        Me._ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_10.Size = New System.Drawing.Size(51, 10)
        Me._ctlLabel_10.TabIndex = 9
        Me._ctlLabel_10.Text = "PRODUCER"
        Me._ctlLabel_11.AutoSize = True
        Me._ctlLabel_11.BackColor = System.Drawing.Color.White
        Me._ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_11, CType(11, Short))
        Me._ctlLabel_11.Location = New System.Drawing.Point(70, 47)
        Me._ctlLabel_11.Name = "_ctlLabel_11"
        Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_11.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_11.TabIndex = 10
        Me._ctlLabel_11.Text = "PHONE"
        Me._ctlLabel_12.AutoSize = True
        Me._ctlLabel_12.BackColor = System.Drawing.Color.White
        Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_12, CType(12, Short))
        Me._ctlLabel_12.Location = New System.Drawing.Point(70, 47)
        Me._ctlLabel_12.Name = "_ctlLabel_12"
        Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_12.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_12.TabIndex = 11
        Me._ctlLabel_13.AutoSize = True
        Me._ctlLabel_13.BackColor = System.Drawing.Color.White
        Me._ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
        Me._ctlLabel_13.Location = New System.Drawing.Point(310, 49)
        Me._ctlLabel_13.Name = "_ctlLabel_13"
        Me._ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_13.Size = New System.Drawing.Size(45, 10)
        Me._ctlLabel_13.TabIndex = 12
        Me._ctlLabel_13.Text = "COMPANY"
        Me._ctlLabel_14.AutoSize = True
        Me._ctlLabel_14.BackColor = System.Drawing.Color.White
        Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
        Me._ctlLabel_14.Location = New System.Drawing.Point(550, 49)
        Me._ctlLabel_14.Name = "_ctlLabel_14"
        Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_14.Size = New System.Drawing.Size(65, 10)
        Me._ctlLabel_14.TabIndex = 13
        Me._ctlLabel_14.Text = "UNDERWRITER"
        Me._ctlLabel_15.AutoSize = True
        Me._ctlLabel_15.BackColor = System.Drawing.Color.White
        Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
        Me._ctlLabel_15.Location = New System.Drawing.Point(69, 55)
        Me._ctlLabel_15.Name = "_ctlLabel_15"
        Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_15.Size = New System.Drawing.Size(54, 10)
        Me._ctlLabel_15.TabIndex = 14
        Me._ctlLabel_15.Text = "(A/C, No, Ext):"
        Me._ctlLabel_16.AutoSize = True
        Me._ctlLabel_16.BackColor = System.Drawing.Color.White
        Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
        Me._ctlLabel_16.Location = New System.Drawing.Point(70, 54)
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
        Me._ctlLabel_17.Location = New System.Drawing.Point(73, 54)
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
        Me._ctlLabel_18.Location = New System.Drawing.Point(73, 54)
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
        Me._ctlLabel_19.Location = New System.Drawing.Point(79, 54)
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
        Me._ctlLabel_20.Location = New System.Drawing.Point(79, 54)
        Me._ctlLabel_20.Name = "_ctlLabel_20"
        Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_20.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_20.TabIndex = 19
        Me._ctlLabel_21.AutoSize = True
        Me._ctlLabel_21.BackColor = System.Drawing.Color.White
        Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_21, CType(21, Short))
        Me._ctlLabel_21.Location = New System.Drawing.Point(81, 54)
        Me._ctlLabel_21.Name = "_ctlLabel_21"
        Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_21.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_21.TabIndex = 20
        Me._ctlLabel_22.AutoSize = True
        Me._ctlLabel_22.BackColor = System.Drawing.Color.White
        Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_22, CType(22, Short))
        Me._ctlLabel_22.Location = New System.Drawing.Point(81, 54)
        Me._ctlLabel_22.Name = "_ctlLabel_22"
        Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_22.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_22.TabIndex = 21
        Me._ctlLabel_23.AutoSize = True
        Me._ctlLabel_23.BackColor = System.Drawing.Color.White
        Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_23, CType(23, Short))
        Me._ctlLabel_23.Location = New System.Drawing.Point(86, 54)
        Me._ctlLabel_23.Name = "_ctlLabel_23"
        Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_23.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_23.TabIndex = 22
        Me._ctlLabel_24.AutoSize = True
        Me._ctlLabel_24.BackColor = System.Drawing.Color.White
        Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_24, CType(24, Short))
        Me._ctlLabel_24.Location = New System.Drawing.Point(86, 54)
        Me._ctlLabel_24.Name = "_ctlLabel_24"
        Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_24.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_24.TabIndex = 23
        Me._ctlLabel_25.AutoSize = True
        Me._ctlLabel_25.BackColor = System.Drawing.Color.White
        Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_25, CType(25, Short))
        Me._ctlLabel_25.Location = New System.Drawing.Point(92, 54)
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
        Me._ctlLabel_26.Location = New System.Drawing.Point(92, 54)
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
        Me._ctlLabel_27.Location = New System.Drawing.Point(102, 54)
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
        Me._ctlLabel_28.Location = New System.Drawing.Point(102, 54)
        Me._ctlLabel_28.Name = "_ctlLabel_28"
        Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_28.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_28.TabIndex = 27
        Me._ctlLabel_29.AutoSize = True
        Me._ctlLabel_29.BackColor = System.Drawing.Color.White
        Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_29, CType(29, Short))
        Me._ctlLabel_29.Location = New System.Drawing.Point(107, 54)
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
        Me._ctlLabel_30.Location = New System.Drawing.Point(107, 54)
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
        Me._ctlLabel_31.Location = New System.Drawing.Point(119, 54)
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
        Me._ctlLabel_32.Location = New System.Drawing.Point(119, 54)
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
        Me._ctlLabel_33.Location = New System.Drawing.Point(121, 54)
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
        Me._ctlLabel_34.Location = New System.Drawing.Point(121, 54)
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
        Me._ctlLabel_35.Location = New System.Drawing.Point(70, 63)
        Me._ctlLabel_35.Name = "_ctlLabel_35"
        Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_35.Size = New System.Drawing.Size(20, 10)
        Me._ctlLabel_35.TabIndex = 34
        Me._ctlLabel_35.Text = "FAX"
        Me._ctlLabel_36.AutoSize = True
        Me._ctlLabel_36.BackColor = System.Drawing.Color.White
        Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_36, CType(36, Short))
        Me._ctlLabel_36.Location = New System.Drawing.Point(70, 70)
        Me._ctlLabel_36.Name = "_ctlLabel_36"
        Me._ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_36.Size = New System.Drawing.Size(38, 10)
        Me._ctlLabel_36.TabIndex = 35
        Me._ctlLabel_36.Text = "(A/C,No):"
        Me._ctlLabel_37.AutoSize = True
        Me._ctlLabel_37.BackColor = System.Drawing.Color.White
        Me._ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_37, CType(37, Short))
        Me._ctlLabel_37.Location = New System.Drawing.Point(73, 70)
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
        Me._ctlLabel_38.Location = New System.Drawing.Point(79, 70)
        Me._ctlLabel_38.Name = "_ctlLabel_38"
        Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_38.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_38.TabIndex = 37
        Me._ctlLabel_39.AutoSize = True
        Me._ctlLabel_39.BackColor = System.Drawing.Color.White
        Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_39, CType(39, Short))
        Me._ctlLabel_39.Location = New System.Drawing.Point(81, 70)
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
        Me._ctlLabel_40.Location = New System.Drawing.Point(86, 70)
        Me._ctlLabel_40.Name = "_ctlLabel_40"
        Me._ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_40.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_40.TabIndex = 39
        Me._ctlLabel_41.AutoSize = True
        Me._ctlLabel_41.BackColor = System.Drawing.Color.White
        Me._ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_41, CType(41, Short))
        Me._ctlLabel_41.Location = New System.Drawing.Point(92, 70)
        Me._ctlLabel_41.Name = "_ctlLabel_41"
        Me._ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_41.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_41.TabIndex = 40
        Me._ctlLabel_42.AutoSize = True
        Me._ctlLabel_42.BackColor = System.Drawing.Color.White
        Me._ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_42, CType(42, Short))
        Me._ctlLabel_42.Location = New System.Drawing.Point(102, 70)
        Me._ctlLabel_42.Name = "_ctlLabel_42"
        Me._ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_42.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_42.TabIndex = 41
        Me._ctlLabel_43.AutoSize = True
        Me._ctlLabel_43.BackColor = System.Drawing.Color.White
        Me._ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_43, CType(43, Short))
        Me._ctlLabel_43.Location = New System.Drawing.Point(104, 70)
        Me._ctlLabel_43.Name = "_ctlLabel_43"
        Me._ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_43.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_43.TabIndex = 42
        Me._ctlLabel_44.AutoSize = True
        Me._ctlLabel_44.BackColor = System.Drawing.Color.White
        Me._ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_44, CType(44, Short))
        Me._ctlLabel_44.Location = New System.Drawing.Point(310, 88)
        Me._ctlLabel_44.Name = "_ctlLabel_44"
        Me._ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_44.Size = New System.Drawing.Size(48, 10)
        Me._ctlLabel_44.TabIndex = 43
        Me._ctlLabel_44.Text = "APPLICANT"
        Me._ctlLabel_45.AutoSize = True
        Me._ctlLabel_45.BackColor = System.Drawing.Color.White
        Me._ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_45, CType(45, Short))
        Me._ctlLabel_45.Location = New System.Drawing.Point(618, 86)
        Me._ctlLabel_45.Name = "_ctlLabel_45"
        Me._ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_45.Size = New System.Drawing.Size(89, 10)
        Me._ctlLabel_45.TabIndex = 44
        Me._ctlLabel_45.Text = "INTERNET ADDRESS :"
        Me._ctlLabel_46.AutoSize = True
        Me._ctlLabel_46.BackColor = System.Drawing.Color.White
        Me._ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_46, CType(46, Short))
        Me._ctlLabel_46.Location = New System.Drawing.Point(658, 86)
        Me._ctlLabel_46.Name = "_ctlLabel_46"
        Me._ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_46.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_46.TabIndex = 45
        Me._ctlLabel_47.AutoSize = True
        Me._ctlLabel_47.BackColor = System.Drawing.Color.White
        Me._ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_47, CType(47, Short))
        Me._ctlLabel_47.Location = New System.Drawing.Point(696, 86)
        Me._ctlLabel_47.Name = "_ctlLabel_47"
        Me._ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_47.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_47.TabIndex = 46
        Me._ctlLabel_48.AutoSize = True
        Me._ctlLabel_48.BackColor = System.Drawing.Color.White
        Me._ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_48, CType(48, Short))
        Me._ctlLabel_48.Location = New System.Drawing.Point(310, 96)
        Me._ctlLabel_48.Name = "_ctlLabel_48"
        Me._ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_48.Size = New System.Drawing.Size(28, 10)
        Me._ctlLabel_48.TabIndex = 47
        Me._ctlLabel_48.Text = "NAME"
        Me._ctlLabel_49.AutoSize = True
        Me._ctlLabel_49.BackColor = System.Drawing.Color.White
        Me._ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_49, CType(49, Short))
        Me._ctlLabel_49.Location = New System.Drawing.Point(310, 118)
        Me._ctlLabel_49.Name = "_ctlLabel_49"
        Me._ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_49.Size = New System.Drawing.Size(37, 10)
        Me._ctlLabel_49.TabIndex = 48
        Me._ctlLabel_49.Text = "MAILING"
        Me._ctlLabel_50.AutoSize = True
        Me._ctlLabel_50.BackColor = System.Drawing.Color.White
        Me._ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_50, CType(50, Short))
        Me._ctlLabel_50.Location = New System.Drawing.Point(310, 126)
        Me._ctlLabel_50.Name = "_ctlLabel_50"
        Me._ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_50.Size = New System.Drawing.Size(43, 10)
        Me._ctlLabel_50.TabIndex = 49
        Me._ctlLabel_50.Text = "ADDRESS"
        Me._ctlLabel_51.AutoSize = True
        Me._ctlLabel_51.BackColor = System.Drawing.Color.White
        Me._ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_51, CType(51, Short))
        Me._ctlLabel_51.Location = New System.Drawing.Point(310, 134)
        Me._ctlLabel_51.Name = "_ctlLabel_51"
        Me._ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_51.Size = New System.Drawing.Size(41, 10)
        Me._ctlLabel_51.TabIndex = 50
        Me._ctlLabel_51.Text = "( Including"
        Me._ctlLabel_52.AutoSize = True
        Me._ctlLabel_52.BackColor = System.Drawing.Color.White
        Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_52, CType(52, Short))
        Me._ctlLabel_52.Location = New System.Drawing.Point(313, 133)
        Me._ctlLabel_52.Name = "_ctlLabel_52"
        Me._ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_52.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_52.TabIndex = 51
        Me._ctlLabel_53.AutoSize = True
        Me._ctlLabel_53.BackColor = System.Drawing.Color.White
        Me._ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_53.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_53, CType(53, Short))
        Me._ctlLabel_53.Location = New System.Drawing.Point(311, 142)
        Me._ctlLabel_53.Name = "_ctlLabel_53"
        Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_53.Size = New System.Drawing.Size(40, 10)
        Me._ctlLabel_53.TabIndex = 52
        Me._ctlLabel_53.Text = "ZIP code )"
        Me._ctlLabel_54.AutoSize = True
        Me._ctlLabel_54.BackColor = System.Drawing.Color.White
        Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_54, CType(54, Short))
        Me._ctlLabel_54.Location = New System.Drawing.Point(324, 140)
        Me._ctlLabel_54.Name = "_ctlLabel_54"
        Me._ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_54.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_54.TabIndex = 53
        Me._ctlLabel_55.AutoSize = True
        Me._ctlLabel_55.BackColor = System.Drawing.Color.White
        Me._ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_55.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_55, CType(55, Short))
        Me._ctlLabel_55.Location = New System.Drawing.Point(342, 140)
        Me._ctlLabel_55.Name = "_ctlLabel_55"
        Me._ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_55.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_55.TabIndex = 54
        Me._ctlLabel_56.AutoSize = True
        Me._ctlLabel_56.BackColor = System.Drawing.Color.White
        Me._ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_56, CType(56, Short))
        Me._ctlLabel_56.Location = New System.Drawing.Point(314, 161)
        Me._ctlLabel_56.Name = "_ctlLabel_56"
        Me._ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_56.Size = New System.Drawing.Size(64, 10)
        Me._ctlLabel_56.TabIndex = 55
        Me._ctlLabel_56.Text = "YRS IN BUS SIC"
        Me._ctlLabel_57.AutoSize = True
        Me._ctlLabel_57.BackColor = System.Drawing.Color.White
        Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_57, CType(57, Short))
        Me._ctlLabel_57.Location = New System.Drawing.Point(333, 161)
        Me._ctlLabel_57.Name = "_ctlLabel_57"
        Me._ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_57.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_57.TabIndex = 56
        Me._ctlLabel_58.AutoSize = True
        Me._ctlLabel_58.BackColor = System.Drawing.Color.White
        Me._ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_58, CType(58, Short))
        Me._ctlLabel_58.Location = New System.Drawing.Point(343, 161)
        Me._ctlLabel_58.Name = "_ctlLabel_58"
        Me._ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_58.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_58.TabIndex = 57
        Me._ctlLabel_59.AutoSize = True
        Me._ctlLabel_59.BackColor = System.Drawing.Color.White
        Me._ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_59, CType(59, Short))
        Me._ctlLabel_59.Location = New System.Drawing.Point(373, 161)
        Me._ctlLabel_59.Name = "_ctlLabel_59"
        Me._ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_59.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_59.TabIndex = 58
        Me._ctlLabel_60.AutoSize = True
        Me._ctlLabel_60.BackColor = System.Drawing.Color.White
        Me._ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_60.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_60, CType(60, Short))
        Me._ctlLabel_60.Location = New System.Drawing.Point(445, 164)
        Me._ctlLabel_60.Name = "_ctlLabel_60"
        Me._ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_60.Size = New System.Drawing.Size(49, 10)
        Me._ctlLabel_60.TabIndex = 59
        Me._ctlLabel_60.Text = "INDIVIDUAL"
        Me._ctlLabel_61.AutoSize = True
        Me._ctlLabel_61.BackColor = System.Drawing.Color.White
        Me._ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
#End Region 
End Class
