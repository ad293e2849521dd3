Partial Class frmAddInterest
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		_ctlLine_249.Size = New System.Drawing.Size(24, 1)
		_ctlLine_249.TabIndex = 780
		_ctlLine_250.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_250, CType(250, Short))
		_ctlLine_250.Location = New System.Drawing.Point(577, 824)
		_ctlLine_250.Name = "_ctlLine_250"
		_ctlLine_250.Size = New System.Drawing.Size(192, 1)
		_ctlLine_250.TabIndex = 781
		_ctlLine_251.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_251, CType(251, Short))
		_ctlLine_251.Location = New System.Drawing.Point(1, 840)
		_ctlLine_251.Name = "_ctlLine_251"
		_ctlLine_251.Size = New System.Drawing.Size(24, 1)
		_ctlLine_251.TabIndex = 782
		_ctlLine_252.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_252, CType(252, Short))
		_ctlLine_252.Location = New System.Drawing.Point(1, 856)
		_ctlLine_252.Name = "_ctlLine_252"
		_ctlLine_252.Size = New System.Drawing.Size(24, 1)
		_ctlLine_252.TabIndex = 783
		_ctlLine_253.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_253, CType(253, Short))
		_ctlLine_253.Location = New System.Drawing.Point(140, 856)
		_ctlLine_253.Name = "_ctlLine_253"
		_ctlLine_253.Size = New System.Drawing.Size(629, 1)
		_ctlLine_253.TabIndex = 784
		_ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_254, CType(254, Short))
		_ctlLine_254.Location = New System.Drawing.Point(1, 872)
		_ctlLine_254.Name = "_ctlLine_254"
		_ctlLine_254.Size = New System.Drawing.Size(768, 1)
		_ctlLine_254.TabIndex = 785
		_ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_255, CType(255, Short))
		_ctlLine_255.Location = New System.Drawing.Point(78, 872)
		_ctlLine_255.Name = "_ctlLine_255"
		_ctlLine_255.Size = New System.Drawing.Size(1, 16)
		_ctlLine_255.TabIndex = 786
		_ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_256, CType(256, Short))
		_ctlLine_256.Location = New System.Drawing.Point(140, 872)
		_ctlLine_256.Name = "_ctlLine_256"
		_ctlLine_256.Size = New System.Drawing.Size(1, 48)
		_ctlLine_256.TabIndex = 787
		_ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_257, CType(257, Short))
		_ctlLine_257.Location = New System.Drawing.Point(140, 920)
		_ctlLine_257.Name = "_ctlLine_257"
		_ctlLine_257.Size = New System.Drawing.Size(1, 48)
		_ctlLine_257.TabIndex = 788
		_ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_258, CType(258, Short))
		_ctlLine_258.Location = New System.Drawing.Point(140, 968)
		_ctlLine_258.Name = "_ctlLine_258"
		_ctlLine_258.Size = New System.Drawing.Size(1, 16)
		_ctlLine_258.TabIndex = 789
		_ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_259, CType(259, Short))
		_ctlLine_259.Location = New System.Drawing.Point(241, 872)
		_ctlLine_259.Name = "_ctlLine_259"
		_ctlLine_259.Size = New System.Drawing.Size(1, 16)
		_ctlLine_259.TabIndex = 790
		_ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_260, CType(260, Short))
		_ctlLine_260.Location = New System.Drawing.Point(447, 872)
		_ctlLine_260.Name = "_ctlLine_260"
		_ctlLine_260.Size = New System.Drawing.Size(1, 16)
		_ctlLine_260.TabIndex = 791
		_ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_261, CType(261, Short))
		_ctlLine_261.Location = New System.Drawing.Point(467, 872)
		_ctlLine_261.Name = "_ctlLine_261"
		_ctlLine_261.Size = New System.Drawing.Size(1, 16)
		_ctlLine_261.TabIndex = 792
		_ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_262, CType(262, Short))
		_ctlLine_262.Location = New System.Drawing.Point(577, 872)
		_ctlLine_262.Name = "_ctlLine_262"
		_ctlLine_262.Size = New System.Drawing.Size(1, 48)
		_ctlLine_262.TabIndex = 793
		_ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_263, CType(263, Short))
		_ctlLine_263.Location = New System.Drawing.Point(577, 920)
		_ctlLine_263.Name = "_ctlLine_263"
		_ctlLine_263.Size = New System.Drawing.Size(1, 48)
		_ctlLine_263.TabIndex = 794
		_ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_264, CType(264, Short))
		_ctlLine_264.Location = New System.Drawing.Point(1, 888)
		_ctlLine_264.Name = "_ctlLine_264"
		_ctlLine_264.Size = New System.Drawing.Size(24, 1)
		_ctlLine_264.TabIndex = 795
		_ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_265, CType(265, Short))
		_ctlLine_265.Location = New System.Drawing.Point(25, 888)
		_ctlLine_265.Name = "_ctlLine_265"
		_ctlLine_265.Size = New System.Drawing.Size(1, 48)
		_ctlLine_265.TabIndex = 796
		_ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_266, CType(266, Short))
		_ctlLine_266.Location = New System.Drawing.Point(25, 936)
		_ctlLine_266.Name = "_ctlLine_266"
		_ctlLine_266.Size = New System.Drawing.Size(1, 48)
		_ctlLine_266.TabIndex = 797
		_ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_267, CType(267, Short))
		_ctlLine_267.Location = New System.Drawing.Point(78, 888)
		_ctlLine_267.Name = "_ctlLine_267"
		_ctlLine_267.Size = New System.Drawing.Size(63, 1)
		_ctlLine_267.TabIndex = 798
		_ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_268, CType(268, Short))
		_ctlLine_268.Location = New System.Drawing.Point(241, 888)
		_ctlLine_268.Name = "_ctlLine_268"
		_ctlLine_268.Size = New System.Drawing.Size(528, 1)
		_ctlLine_268.TabIndex = 799
		_ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_269, CType(269, Short))
		_ctlLine_269.Location = New System.Drawing.Point(673, 888)
		_ctlLine_269.Name = "_ctlLine_269"
		_ctlLine_269.Size = New System.Drawing.Size(1, 32)
		_ctlLine_269.TabIndex = 800
		_ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_270, CType(270, Short))
		_ctlLine_270.Location = New System.Drawing.Point(1, 904)
		_ctlLine_270.Name = "_ctlLine_270"
		_ctlLine_270.Size = New System.Drawing.Size(24, 1)
		_ctlLine_270.TabIndex = 801
		_ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_271, CType(271, Short))
		_ctlLine_271.Location = New System.Drawing.Point(577, 904)
		_ctlLine_271.Name = "_ctlLine_271"
		_ctlLine_271.Size = New System.Drawing.Size(192, 1)
		_ctlLine_271.TabIndex = 802
		_ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_272, CType(272, Short))
		_ctlLine_272.Location = New System.Drawing.Point(1, 920)
		_ctlLine_272.Name = "_ctlLine_272"
		_ctlLine_272.Size = New System.Drawing.Size(24, 1)
		_ctlLine_272.TabIndex = 803
		_ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_273, CType(273, Short))
		_ctlLine_273.Location = New System.Drawing.Point(577, 920)
		_ctlLine_273.Name = "_ctlLine_273"
		_ctlLine_273.Size = New System.Drawing.Size(192, 1)
		_ctlLine_273.TabIndex = 804
		_ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_274, CType(274, Short))
		_ctlLine_274.Location = New System.Drawing.Point(1, 936)
		_ctlLine_274.Name = "_ctlLine_274"
		_ctlLine_274.Size = New System.Drawing.Size(24, 1)
		_ctlLine_274.TabIndex = 805
		_ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_275, CType(275, Short))
		_ctlLine_275.Location = New System.Drawing.Point(577, 936)
		_ctlLine_275.Name = "_ctlLine_275"
		_ctlLine_275.Size = New System.Drawing.Size(192, 1)
		_ctlLine_275.TabIndex = 806
		_ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_276, CType(276, Short))
		_ctlLine_276.Location = New System.Drawing.Point(1, 952)
		_ctlLine_276.Name = "_ctlLine_276"
		_ctlLine_276.Size = New System.Drawing.Size(24, 1)
		_ctlLine_276.TabIndex = 807
		_ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_277, CType(277, Short))
		_ctlLine_277.Location = New System.Drawing.Point(1, 968)
		_ctlLine_277.Name = "_ctlLine_277"
		_ctlLine_277.Size = New System.Drawing.Size(24, 1)
		_ctlLine_277.TabIndex = 808
		_ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_278, CType(278, Short))
		_ctlLine_278.Location = New System.Drawing.Point(140, 968)
		_ctlLine_278.Name = "_ctlLine_278"
		_ctlLine_278.Size = New System.Drawing.Size(629, 1)
		_ctlLine_278.TabIndex = 809
		_ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
		ctlLine.SetIndex(_ctlLine_279, CType(279, Short))
		_ctlLine_279.Location = New System.Drawing.Point(1, 984)
		_ctlLine_279.Name = "_ctlLine_279"
		_ctlLine_279.Size = New System.Drawing.Size(768, 1)
		_ctlLine_279.TabIndex = 810
		_ctlLabel_1.AutoSize = True
		_ctlLabel_1.BackColor = System.Drawing.Color.White
		_ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_1, CType(1, Short))
		_ctlLabel_1.Location = New System.Drawing.Point(17, 6)
		_ctlLabel_1.Name = "_ctlLabel_1"
		_ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_1.Size = New System.Drawing.Size(86, 24)
		_ctlLabel_1.TabIndex = 167
		_ctlLabel_1.Text = "ACORD"
		_ctlLabel_1.Visible = False
		_ctlLabel_2.AutoSize = True
		_ctlLabel_2.BackColor = System.Drawing.Color.White
		_ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_2.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_2, CType(2, Short))
		_ctlLabel_2.Location = New System.Drawing.Point(219, 8)
		_ctlLabel_2.Name = "_ctlLabel_2"
		_ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_2.Size = New System.Drawing.Size(262, 25)
		_ctlLabel_2.TabIndex = 168
		_ctlLabel_2.Text = "ADDITIONAL INTEREST"
		_ctlLabel_3.AutoSize = True
		_ctlLabel_3.BackColor = System.Drawing.Color.White
		_ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_3.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_3, CType(3, Short))
		_ctlLabel_3.Location = New System.Drawing.Point(363, 8)
		_ctlLabel_3.Name = "_ctlLabel_3"
		_ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_3.Size = New System.Drawing.Size(0, 25)
		_ctlLabel_3.TabIndex = 169
		_ctlLabel_4.AutoSize = True
		_ctlLabel_4.BackColor = System.Drawing.Color.White
		_ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_4, CType(4, Short))
		_ctlLabel_4.Location = New System.Drawing.Point(701, 13)
		_ctlLabel_4.Name = "_ctlLabel_4"
		_ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_4.Size = New System.Drawing.Size(26, 10)
		_ctlLabel_4.TabIndex = 170
		_ctlLabel_4.Text = "DATE"
		_ctlLabel_5.AutoSize = True
		_ctlLabel_5.BackColor = System.Drawing.Color.White
		_ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_5.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_5, CType(5, Short))
		_ctlLabel_5.Location = New System.Drawing.Point(92, 27)
		_ctlLabel_5.Name = "_ctlLabel_5"
		_ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_5.Size = New System.Drawing.Size(12, 6)
		_ctlLabel_5.TabIndex = 171
		_ctlLabel_5.Text = "TM"
		_ctlLabel_5.Visible = False
		_ctlLabel_6.AutoSize = True
		_ctlLabel_6.BackColor = System.Drawing.Color.White
		_ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_6, CType(6, Short))
		_ctlLabel_6.Location = New System.Drawing.Point(6, 40)
		_ctlLabel_6.Name = "_ctlLabel_6"
		_ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_6.Size = New System.Drawing.Size(51, 10)
		_ctlLabel_6.TabIndex = 172
		_ctlLabel_6.Text = "PRODUCER"
		_ctlLabel_7.AutoSize = True
		_ctlLabel_7.BackColor = System.Drawing.Color.White
		_ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_7, CType(7, Short))
		_ctlLabel_7.Location = New System.Drawing.Point(68, 38)
		_ctlLabel_7.Name = "_ctlLabel_7"
		_ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_7.Size = New System.Drawing.Size(33, 10)
		_ctlLabel_7.TabIndex = 173
		_ctlLabel_7.Text = "PHONE"
		_ctlLabel_8.AutoSize = True
		_ctlLabel_8.BackColor = System.Drawing.Color.White
		_ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_8, CType(8, Short))
		_ctlLabel_8.Location = New System.Drawing.Point(308, 40)
		_ctlLabel_8.Name = "_ctlLabel_8"
		_ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_8.Size = New System.Drawing.Size(123, 10)
		_ctlLabel_8.TabIndex = 174
		_ctlLabel_8.Text = "APPLICANT(First Named Insured)"
		_ctlLabel_9.AutoSize = True
		_ctlLabel_9.BackColor = System.Drawing.Color.White
		_ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_9, CType(9, Short))
		_ctlLabel_9.Location = New System.Drawing.Point(354, 40)
		_ctlLabel_9.Name = "_ctlLabel_9"
		_ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_9.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_9.TabIndex = 175
		_ctlLabel_10.AutoSize = True
		_ctlLabel_10.BackColor = System.Drawing.Color.White
		_ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_10, CType(10, Short))
		_ctlLabel_10.Location = New System.Drawing.Point(356, 40)
		_ctlLabel_10.Name = "_ctlLabel_10"
		_ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_10.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_10.TabIndex = 176
		_ctlLabel_11.AutoSize = True
		_ctlLabel_11.BackColor = System.Drawing.Color.White
		_ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_11, CType(11, Short))
		_ctlLabel_11.Location = New System.Drawing.Point(375, 40)
		_ctlLabel_11.Name = "_ctlLabel_11"
		_ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_11.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_11.TabIndex = 177
		_ctlLabel_12.AutoSize = True
		_ctlLabel_12.BackColor = System.Drawing.Color.White
		_ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_12, CType(12, Short))
		_ctlLabel_12.Location = New System.Drawing.Point(403, 40)
		_ctlLabel_12.Name = "_ctlLabel_12"
		_ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_12.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_12.TabIndex = 178
		_ctlLabel_13.AutoSize = True
		_ctlLabel_13.BackColor = System.Drawing.Color.White
		_ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
		_ctlLabel_13.Location = New System.Drawing.Point(429, 40)
		_ctlLabel_13.Name = "_ctlLabel_13"
		_ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_13.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_13.TabIndex = 179
		_ctlLabel_14.AutoSize = True
		_ctlLabel_14.BackColor = System.Drawing.Color.White
		_ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
		_ctlLabel_14.Location = New System.Drawing.Point(539, 38)
		_ctlLabel_14.Name = "_ctlLabel_14"
		_ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_14.Size = New System.Drawing.Size(33, 10)
		_ctlLabel_14.TabIndex = 180
		_ctlLabel_14.Text = "PHONE"
		_ctlLabel_15.AutoSize = True
		_ctlLabel_15.BackColor = System.Drawing.Color.White
		_ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
		_ctlLabel_15.Location = New System.Drawing.Point(68, 46)
		_ctlLabel_15.Name = "_ctlLabel_15"
		_ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_15.Size = New System.Drawing.Size(50, 10)
		_ctlLabel_15.TabIndex = 181
		_ctlLabel_15.Text = "(A/C,No,Ext):"
		_ctlLabel_16.AutoSize = True
		_ctlLabel_16.BackColor = System.Drawing.Color.White
		_ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
		_ctlLabel_16.Location = New System.Drawing.Point(71, 46)
		_ctlLabel_16.Name = "_ctlLabel_16"
		_ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_16.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_16.TabIndex = 182
		_ctlLabel_17.AutoSize = True
		_ctlLabel_17.BackColor = System.Drawing.Color.White
		_ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_17, CType(17, Short))
		_ctlLabel_17.Location = New System.Drawing.Point(77, 46)
		_ctlLabel_17.Name = "_ctlLabel_17"
		_ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_17.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_17.TabIndex = 183
		_ctlLabel_18.AutoSize = True
		_ctlLabel_18.BackColor = System.Drawing.Color.White
		_ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_18, CType(18, Short))
		_ctlLabel_18.Location = New System.Drawing.Point(79, 46)
		_ctlLabel_18.Name = "_ctlLabel_18"
		_ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_18.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_18.TabIndex = 184
		_ctlLabel_19.AutoSize = True
		_ctlLabel_19.BackColor = System.Drawing.Color.White
		_ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_19, CType(19, Short))
		_ctlLabel_19.Location = New System.Drawing.Point(84, 46)
		_ctlLabel_19.Name = "_ctlLabel_19"
		_ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_19.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_19.TabIndex = 185
		_ctlLabel_20.AutoSize = True
		_ctlLabel_20.BackColor = System.Drawing.Color.White
		_ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_20, CType(20, Short))
		_ctlLabel_20.Location = New System.Drawing.Point(90, 46)
		_ctlLabel_20.Name = "_ctlLabel_20"
		_ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_20.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_20.TabIndex = 186
		_ctlLabel_21.AutoSize = True
		_ctlLabel_21.BackColor = System.Drawing.Color.White
		_ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_21, CType(21, Short))
		_ctlLabel_21.Location = New System.Drawing.Point(100, 46)
		_ctlLabel_21.Name = "_ctlLabel_21"
		_ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_21.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_21.TabIndex = 187
		_ctlLabel_22.AutoSize = True
		_ctlLabel_22.BackColor = System.Drawing.Color.White
		_ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_22, CType(22, Short))
		_ctlLabel_22.Location = New System.Drawing.Point(105, 46)
		_ctlLabel_22.Name = "_ctlLabel_22"
		_ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_22.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_22.TabIndex = 188
		_ctlLabel_23.AutoSize = True
		_ctlLabel_23.BackColor = System.Drawing.Color.White
		_ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_23, CType(23, Short))
		_ctlLabel_23.Location = New System.Drawing.Point(117, 46)
		_ctlLabel_23.Name = "_ctlLabel_23"
		_ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_23.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_23.TabIndex = 189
		_ctlLabel_24.AutoSize = True
		_ctlLabel_24.BackColor = System.Drawing.Color.White
		_ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_24, CType(24, Short))
		_ctlLabel_24.Location = New System.Drawing.Point(119, 46)
		_ctlLabel_24.Name = "_ctlLabel_24"
		_ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_24.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_24.TabIndex = 190
		_ctlLabel_25.AutoSize = True
		_ctlLabel_25.BackColor = System.Drawing.Color.White
		_ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_25, CType(25, Short))
		_ctlLabel_25.Location = New System.Drawing.Point(539, 46)
		_ctlLabel_25.Name = "_ctlLabel_25"
		_ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_25.Size = New System.Drawing.Size(50, 10)
		_ctlLabel_25.TabIndex = 191
		_ctlLabel_25.Text = "(A/C,No,Ext):"
		_ctlLabel_26.AutoSize = True
		_ctlLabel_26.BackColor = System.Drawing.Color.White
		_ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_26, CType(26, Short))
		_ctlLabel_26.Location = New System.Drawing.Point(541, 46)
		_ctlLabel_26.Name = "_ctlLabel_26"
		_ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_26.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_26.TabIndex = 192
		_ctlLabel_27.AutoSize = True
		_ctlLabel_27.BackColor = System.Drawing.Color.White
		_ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_27, CType(27, Short))
		_ctlLabel_27.Location = New System.Drawing.Point(547, 46)
		_ctlLabel_27.Name = "_ctlLabel_27"
		_ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_27.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_27.TabIndex = 193
		_ctlLabel_28.AutoSize = True
		_ctlLabel_28.BackColor = System.Drawing.Color.White
		_ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_28, CType(28, Short))
		_ctlLabel_28.Location = New System.Drawing.Point(549, 46)
		_ctlLabel_28.Name = "_ctlLabel_28"
		_ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_28.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_28.TabIndex = 194
		_ctlLabel_29.AutoSize = True
		_ctlLabel_29.BackColor = System.Drawing.Color.White
		_ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_29, CType(29, Short))
		_ctlLabel_29.Location = New System.Drawing.Point(555, 46)
		_ctlLabel_29.Name = "_ctlLabel_29"
		_ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_29.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_29.TabIndex = 195
		_ctlLabel_30.AutoSize = True
		_ctlLabel_30.BackColor = System.Drawing.Color.White
		_ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_30, CType(30, Short))
		_ctlLabel_30.Location = New System.Drawing.Point(560, 46)
		_ctlLabel_30.Name = "_ctlLabel_30"
		_ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_30.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_30.TabIndex = 196
		_ctlLabel_31.AutoSize = True
		_ctlLabel_31.BackColor = System.Drawing.Color.White
		_ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_31, CType(31, Short))
		_ctlLabel_31.Location = New System.Drawing.Point(570, 46)
		_ctlLabel_31.Name = "_ctlLabel_31"
		_ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_31.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_31.TabIndex = 197
		_ctlLabel_32.AutoSize = True
		_ctlLabel_32.BackColor = System.Drawing.Color.White
		_ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_32, CType(32, Short))
		_ctlLabel_32.Location = New System.Drawing.Point(575, 46)
		_ctlLabel_32.Name = "_ctlLabel_32"
		_ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_32.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_32.TabIndex = 198
		_ctlLabel_33.AutoSize = True
		_ctlLabel_33.BackColor = System.Drawing.Color.White
		_ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_33, CType(33, Short))
		_ctlLabel_33.Location = New System.Drawing.Point(587, 46)
		_ctlLabel_33.Name = "_ctlLabel_33"
		_ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_33.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_33.TabIndex = 199
		_ctlLabel_34.AutoSize = True
		_ctlLabel_34.BackColor = System.Drawing.Color.White
		_ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_34, CType(34, Short))
		_ctlLabel_34.Location = New System.Drawing.Point(590, 46)
		_ctlLabel_34.Name = "_ctlLabel_34"
		_ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_34.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_34.TabIndex = 200
		_ctlLabel_35.AutoSize = True
		_ctlLabel_35.BackColor = System.Drawing.Color.White
		_ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_35, CType(35, Short))
		_ctlLabel_35.Location = New System.Drawing.Point(315, 137)
		_ctlLabel_35.Name = "_ctlLabel_35"
		_ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_35.Size = New System.Drawing.Size(71, 10)
		_ctlLabel_35.TabIndex = 201
		_ctlLabel_35.Text = "EFFECTIVE DATE"
		_ctlLabel_36.AutoSize = True
		_ctlLabel_36.BackColor = System.Drawing.Color.White
		_ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_36, CType(36, Short))
		_ctlLabel_36.Location = New System.Drawing.Point(358, 137)
		_ctlLabel_36.Name = "_ctlLabel_36"
		_ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_36.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_36.TabIndex = 202
		_ctlLabel_37.AutoSize = True
		_ctlLabel_37.BackColor = System.Drawing.Color.White
		_ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_37, CType(37, Short))
		_ctlLabel_37.Location = New System.Drawing.Point(398, 137)
		_ctlLabel_37.Name = "_ctlLabel_37"
		_ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_37.Size = New System.Drawing.Size(75, 10)
		_ctlLabel_37.TabIndex = 203
		_ctlLabel_37.Text = "EXPIRATION DATE"
		_ctlLabel_38.AutoSize = True
		_ctlLabel_38.BackColor = System.Drawing.Color.White
		_ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_38, CType(38, Short))
		_ctlLabel_38.Location = New System.Drawing.Point(447, 137)
		_ctlLabel_38.Name = "_ctlLabel_38"
		_ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_38.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_38.TabIndex = 204
		_ctlLabel_39.AutoSize = True
		_ctlLabel_39.BackColor = System.Drawing.Color.White
		_ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_39, CType(39, Short))
		_ctlLabel_39.Location = New System.Drawing.Point(481, 136)
		_ctlLabel_39.Name = "_ctlLabel_39"
		_ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_39.Size = New System.Drawing.Size(39, 10)
		_ctlLabel_39.TabIndex = 205
		_ctlLabel_39.Text = "CO/PLAN"
		_ctlLabel_40.AutoSize = True
		_ctlLabel_40.BackColor = System.Drawing.Color.White
		_ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_40, CType(40, Short))
		_ctlLabel_40.Location = New System.Drawing.Point(492, 136)
		_ctlLabel_40.Name = "_ctlLabel_40"
		_ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_40.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_40.TabIndex = 206
		_ctlLabel_41.AutoSize = True
		_ctlLabel_41.BackColor = System.Drawing.Color.White
		_ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_41, CType(41, Short))
		_ctlLabel_41.Location = New System.Drawing.Point(495, 136)
		_ctlLabel_41.Name = "_ctlLabel_41"
		_ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_41.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_41.TabIndex = 207
		_ctlLabel_42.AutoSize = True
		_ctlLabel_42.BackColor = System.Drawing.Color.White
		_ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_42, CType(42, Short))
		_ctlLabel_42.Location = New System.Drawing.Point(6, 155)
		_ctlLabel_42.Name = "_ctlLabel_42"
		_ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_42.Size = New System.Drawing.Size(30, 10)
		_ctlLabel_42.TabIndex = 208
		_ctlLabel_42.Text = "CODE:"
		_ctlLabel_43.AutoSize = True
		_ctlLabel_43.BackColor = System.Drawing.Color.White
		_ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_43, CType(43, Short))
		_ctlLabel_43.Location = New System.Drawing.Point(28, 155)
		_ctlLabel_43.Name = "_ctlLabel_43"
		_ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_43.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_43.TabIndex = 209
		_ctlLabel_44.AutoSize = True
		_ctlLabel_44.BackColor = System.Drawing.Color.White
		_ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_44, CType(44, Short))
		_ctlLabel_44.Location = New System.Drawing.Point(155, 155)
		_ctlLabel_44.Name = "_ctlLabel_44"
		_ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_44.Size = New System.Drawing.Size(48, 10)
		_ctlLabel_44.TabIndex = 210
		_ctlLabel_44.Text = "SUB CODE:"
		_ctlLabel_45.AutoSize = True
		_ctlLabel_45.BackColor = System.Drawing.Color.White
		_ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_45, CType(45, Short))
		_ctlLabel_45.Location = New System.Drawing.Point(173, 155)
		_ctlLabel_45.Name = "_ctlLabel_45"
		_ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_45.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_45.TabIndex = 211
		_ctlLabel_46.AutoSize = True
		_ctlLabel_46.BackColor = System.Drawing.Color.White
		_ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_46, CType(46, Short))
		_ctlLabel_46.Location = New System.Drawing.Point(195, 155)
		_ctlLabel_46.Name = "_ctlLabel_46"
		_ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_46.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_46.TabIndex = 212
		_ctlLabel_47.AutoSize = True
		_ctlLabel_47.BackColor = System.Drawing.Color.White
		_ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_47, CType(47, Short))
		_ctlLabel_47.Location = New System.Drawing.Point(6, 168)
		_ctlLabel_47.Name = "_ctlLabel_47"
		_ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_47.Size = New System.Drawing.Size(96, 10)
		_ctlLabel_47.TabIndex = 213
		_ctlLabel_47.Text = "AGENCY CUSTOMER ID"
		_ctlLabel_48.AutoSize = True
		_ctlLabel_48.BackColor = System.Drawing.Color.White
		_ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_48, CType(48, Short))
		_ctlLabel_48.Location = New System.Drawing.Point(41, 168)
		_ctlLabel_48.Name = "_ctlLabel_48"
		_ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_48.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_48.TabIndex = 214
		_ctlLabel_49.AutoSize = True
		_ctlLabel_49.BackColor = System.Drawing.Color.White
		_ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_49, CType(49, Short))
		_ctlLabel_49.Location = New System.Drawing.Point(87, 168)
		_ctlLabel_49.Name = "_ctlLabel_49"
		_ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_49.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_49.TabIndex = 215
		_ctlLabel_50.AutoSize = True
		_ctlLabel_50.BackColor = System.Drawing.Color.White
		_ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_50, CType(50, Short))
		_ctlLabel_50.Location = New System.Drawing.Point(308, 172)
		_ctlLabel_50.Name = "_ctlLabel_50"
		_ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_50.Size = New System.Drawing.Size(72, 10)
		_ctlLabel_50.TabIndex = 216
		_ctlLabel_50.Text = "POLICY NUMBER:"
		_ctlLabel_51.AutoSize = True
		_ctlLabel_51.BackColor = System.Drawing.Color.White
		_ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_51, CType(51, Short))
		_ctlLabel_51.Location = New System.Drawing.Point(339, 172)
		_ctlLabel_51.Name = "_ctlLabel_51"
		_ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_51.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_51.TabIndex = 217
		_ctlLabel_52.AutoSize = True
		_ctlLabel_52.BackColor = System.Drawing.Color.White
		_ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_52.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_52, CType(52, Short))
		_ctlLabel_52.Location = New System.Drawing.Point(372, 172)
		_ctlLabel_52.Name = "_ctlLabel_52"
		_ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_52.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_52.TabIndex = 218
		_ctlLabel_53.AutoSize = True
		_ctlLabel_53.BackColor = System.Drawing.Color.White
		_ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_53.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_53, CType(53, Short))
		_ctlLabel_53.Location = New System.Drawing.Point(308, 187)
		_ctlLabel_53.Name = "_ctlLabel_53"
		_ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_53.Size = New System.Drawing.Size(84, 10)
		_ctlLabel_53.TabIndex = 219
		_ctlLabel_53.Text = "ACCOUNT NUMBER:"
		_ctlLabel_54.AutoSize = True
		_ctlLabel_54.BackColor = System.Drawing.Color.White
		_ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_54.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_54, CType(54, Short))
		_ctlLabel_54.Location = New System.Drawing.Point(350, 187)
		_ctlLabel_54.Name = "_ctlLabel_54"
		_ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_54.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_54.TabIndex = 220
		_ctlLabel_55.AutoSize = True
		_ctlLabel_55.BackColor = System.Drawing.Color.White
		_ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_55.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_55, CType(55, Short))
		_ctlLabel_55.Location = New System.Drawing.Point(383, 187)
		_ctlLabel_55.Name = "_ctlLabel_55"
		_ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_55.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_55.TabIndex = 221
		_ctlLabel_56.AutoSize = True
		_ctlLabel_56.BackColor = System.Drawing.Color.White
		_ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_56, CType(56, Short))
		_ctlLabel_56.Location = New System.Drawing.Point(6, 203)
		_ctlLabel_56.Name = "_ctlLabel_56"
		_ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_56.Size = New System.Drawing.Size(44, 10)
		_ctlLabel_56.TabIndex = 222
		_ctlLabel_56.Text = "INTEREST"
		_ctlLabel_57.AutoSize = True
		_ctlLabel_57.BackColor = System.Drawing.Color.White
		_ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_57, CType(57, Short))
		_ctlLabel_57.Location = New System.Drawing.Point(83, 203)
		_ctlLabel_57.Name = "_ctlLabel_57"
		_ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_57.Size = New System.Drawing.Size(29, 10)
		_ctlLabel_57.TabIndex = 223
		_ctlLabel_57.Text = "RANK:"
		_ctlLabel_58.AutoSize = True
		_ctlLabel_58.BackColor = System.Drawing.Color.White
		_ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_58, CType(58, Short))
		_ctlLabel_58.Location = New System.Drawing.Point(104, 203)
		_ctlLabel_58.Name = "_ctlLabel_58"
		_ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_58.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_58.TabIndex = 224
		_ctlLabel_59.AutoSize = True
		_ctlLabel_59.BackColor = System.Drawing.Color.White
		_ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_59, CType(59, Short))
		_ctlLabel_59.Location = New System.Drawing.Point(145, 203)
		_ctlLabel_59.Name = "_ctlLabel_59"
		_ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_59.Size = New System.Drawing.Size(87, 10)
		_ctlLabel_59.TabIndex = 225
		_ctlLabel_59.Text = "NAME AND ADDRESS"
		_ctlLabel_60.AutoSize = True
		_ctlLabel_60.BackColor = System.Drawing.Color.White
		_ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_60.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_60, CType(60, Short))
		_ctlLabel_60.Location = New System.Drawing.Point(171, 203)
		_ctlLabel_60.Name = "_ctlLabel_60"
		_ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_60.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_60.TabIndex = 226
		_ctlLabel_61.AutoSize = True
		_ctlLabel_61.BackColor = System.Drawing.Color.White
		_ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_61.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_61, CType(61, Short))
		_ctlLabel_61.Location = New System.Drawing.Point(190, 203)
		_ctlLabel_61.Name = "_ctlLabel_61"
		_ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_61.Size = New System.Drawing.Size(0, 10)
		_ctlLabel_61.TabIndex = 227
		_ctlLabel_62.AutoSize = True
		_ctlLabel_62.BackColor = System.Drawing.Color.White
		_ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
		_ctlLabel_62.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_ctlLabel_62.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_62, CType(62, Short))
		_ctlLabel_62.Location = New System.Drawing.Point(246, 203)
		_ctlLabel_62.Name = "_ctlLabel_62"
		_ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		_ctlLabel_62.Size = New System.Drawing.Size(56, 10)
		_ctlLabel_62.TabIndex = 228
		_ctlLabel_62.Text = "REFERENCE:"
		_ctlLabel_63.AutoSize = True
		_ctlLabel_63.BackColor = System.Drawing.Color.White
		_ctlLabel_63.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region
End Class
