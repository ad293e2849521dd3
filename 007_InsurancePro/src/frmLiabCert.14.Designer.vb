Partial Class frmLiabCert
    Inherits InsurancePro.frmLegacyACORDForm
    Implements ISignaturedForm

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart4()
		
		_ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_275, CType(275, Short))
		Me._ctlLine_275.Location = New System.Drawing.Point(544, 745)
		Me._ctlLine_275.Name = "_ctlLine_275"
		Me._ctlLine_275.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_275.TabIndex = 596
		
		'_ctlLine_274
		'
		Me._ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_274, CType(274, Short))
		Me._ctlLine_274.Location = New System.Drawing.Point(544, 729)
		Me._ctlLine_274.Name = "_ctlLine_274"
		Me._ctlLine_274.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_274.TabIndex = 597
		'
		'_ctlLine_7
		'
		Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_7, CType(7, Short))
		Me._ctlLine_7.Location = New System.Drawing.Point(664, 746)
		Me._ctlLine_7.Name = "_ctlLine_7"
		Me._ctlLine_7.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_7.TabIndex = 599
		'
		'_ctlLine_0
		'
		Me._ctlLine_0.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_0, CType(0, Short))
		Me._ctlLine_0.Location = New System.Drawing.Point(664, 698)
		Me._ctlLine_0.Name = "_ctlLine_0"
		Me._ctlLine_0.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_0.TabIndex = 600
		'
		'_ctlLabel_1
		'
		Me._ctlLabel_1.AutoSize = True
		Me._ctlLabel_1.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_1, CType(1, Short))
		Me._ctlLabel_1.Location = New System.Drawing.Point(-30, 2)
		Me._ctlLabel_1.Name = "_ctlLabel_1"
		Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_1.TabIndex = 0
		'
		'_ctlLabel_2
		'
		Me._ctlLabel_2.AutoSize = True
		Me._ctlLabel_2.BackColor = System.Drawing.Color.White
		Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_2, CType(2, Short))
		Me._ctlLabel_2.Location = New System.Drawing.Point(-30, 2)
		Me._ctlLabel_2.Name = "_ctlLabel_2"
		Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_2.TabIndex = 1
		'
		'_ctlLabel_3
		'
		Me._ctlLabel_3.AutoSize = True
		Me._ctlLabel_3.BackColor = System.Drawing.Color.White
		Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_3, CType(3, Short))
		Me._ctlLabel_3.Location = New System.Drawing.Point(-30, 2)
		Me._ctlLabel_3.Name = "_ctlLabel_3"
		Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_3.TabIndex = 2
		'
		'_ctlLabel_4
		'
		Me._ctlLabel_4.AutoSize = True
		Me._ctlLabel_4.BackColor = System.Drawing.Color.White
		Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_4, CType(4, Short))
		Me._ctlLabel_4.Location = New System.Drawing.Point(-30, 2)
		Me._ctlLabel_4.Name = "_ctlLabel_4"
		Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_4.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_4.TabIndex = 3
		'
		'_ctlLabel_5
		'
		Me._ctlLabel_5.AutoSize = True
		Me._ctlLabel_5.BackColor = System.Drawing.Color.White
		Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_5, CType(5, Short))
		Me._ctlLabel_5.Location = New System.Drawing.Point(-30, 2)
		Me._ctlLabel_5.Name = "_ctlLabel_5"
		Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_5.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_5.TabIndex = 4
		'
		'_ctlLabel_6
		'
		Me._ctlLabel_6.AutoSize = True
		Me._ctlLabel_6.BackColor = System.Drawing.Color.White
		Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_6, CType(6, Short))
		Me._ctlLabel_6.Location = New System.Drawing.Point(-30, 2)
		Me._ctlLabel_6.Name = "_ctlLabel_6"
		Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_6.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_6.TabIndex = 5
		'
		'_ctlLine_2
		'
		Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
		Me._ctlLine_2.Location = New System.Drawing.Point(2, 9)
		Me._ctlLine_2.Name = "_ctlLine_2"
		Me._ctlLine_2.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_2.TabIndex = 602
		Me._ctlLine_2.Visible = False
		'
		'_ctlLine_3
		'
		Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_3, CType(3, Short))
		Me._ctlLine_3.Location = New System.Drawing.Point(765, 9)
		Me._ctlLine_3.Name = "_ctlLine_3"
		Me._ctlLine_3.Size = New System.Drawing.Size(1, 192)
		Me._ctlLine_3.TabIndex = 603
		'
		'_ctlLine_5
		'
		Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_5, CType(5, Short))
		Me._ctlLine_5.Location = New System.Drawing.Point(655, 9)
		Me._ctlLine_5.Name = "_ctlLine_5"
		Me._ctlLine_5.Size = New System.Drawing.Size(110, 1)
		Me._ctlLine_5.TabIndex = 604
		'
		'_ctlLine_6
		'
		Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_6, CType(6, Short))
		Me._ctlLine_6.Location = New System.Drawing.Point(655, 9)
		Me._ctlLine_6.Name = "_ctlLine_6"
		Me._ctlLine_6.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_6.TabIndex = 605
		'
		'_ctlLine_10
		'
		Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_10, CType(10, Short))
		Me._ctlLine_10.Location = New System.Drawing.Point(2, 41)
		Me._ctlLine_10.Name = "_ctlLine_10"
		Me._ctlLine_10.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_10.TabIndex = 608
		'
		'_ctlLine_11
		'
		Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_11, CType(11, Short))
		Me._ctlLine_11.Location = New System.Drawing.Point(2, 41)
		Me._ctlLine_11.Name = "_ctlLine_11"
		Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_11.TabIndex = 609
		'
		'_ctlLine_12
		'
		Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_12, CType(12, Short))
		Me._ctlLine_12.Location = New System.Drawing.Point(2, 89)
		Me._ctlLine_12.Name = "_ctlLine_12"
		Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_12.TabIndex = 610
		'
		'_ctlLine_13
		'
		Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_13, CType(13, Short))
		Me._ctlLine_13.Location = New System.Drawing.Point(2, 137)
		Me._ctlLine_13.Name = "_ctlLine_13"
		Me._ctlLine_13.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_13.TabIndex = 611
		'
		'_ctlLine_14
		'
		Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_14, CType(14, Short))
		Me._ctlLine_14.Location = New System.Drawing.Point(2, 185)
		Me._ctlLine_14.Name = "_ctlLine_14"
		Me._ctlLine_14.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_14.TabIndex = 612
		'
		'_ctlLine_19
		'
		Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_19, CType(19, Short))
		Me._ctlLine_19.Location = New System.Drawing.Point(2, 201)
		Me._ctlLine_19.Name = "_ctlLine_19"
		Me._ctlLine_19.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_19.TabIndex = 617
		'
		'_ctlLine_20
		'
		Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_20, CType(20, Short))
		Me._ctlLine_20.Location = New System.Drawing.Point(2, 41)
		Me._ctlLine_20.Name = "_ctlLine_20"
		Me._ctlLine_20.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_20.TabIndex = 618
		'
		'_ctlLine_21
		'
		Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_21, CType(21, Short))
		Me._ctlLine_21.Location = New System.Drawing.Point(2, 89)
		Me._ctlLine_21.Name = "_ctlLine_21"
		Me._ctlLine_21.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_21.TabIndex = 619
		'
		'_ctlLine_22
		'
		Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_22, CType(22, Short))
		Me._ctlLine_22.Location = New System.Drawing.Point(386, 41)
		Me._ctlLine_22.Name = "_ctlLine_22"
		Me._ctlLine_22.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_22.TabIndex = 620
		'
		'_ctlLine_23
		'
		Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_23, CType(23, Short))
		Me._ctlLine_23.Location = New System.Drawing.Point(386, 89)
		Me._ctlLine_23.Name = "_ctlLine_23"
		Me._ctlLine_23.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_23.TabIndex = 621
		'
		'_ctlLine_24
		'
		Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_24, CType(24, Short))
		Me._ctlLine_24.Location = New System.Drawing.Point(386, 137)
		Me._ctlLine_24.Name = "_ctlLine_24"
		Me._ctlLine_24.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_24.TabIndex = 622
		'
		'_ctlLine_25
		'
		Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
		Me._ctlLine_25.Location = New System.Drawing.Point(386, 185)
		Me._ctlLine_25.Name = "_ctlLine_25"
		Me._ctlLine_25.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_25.TabIndex = 623
		'
		'_ctlLine_26
		'
		Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_26, CType(26, Short))
		Me._ctlLine_26.Location = New System.Drawing.Point(386, 89)
		Me._ctlLine_26.Name = "_ctlLine_26"
		Me._ctlLine_26.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_26.TabIndex = 624
		'
		'_ctlLine_27
		'
		Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
		Me._ctlLine_27.Location = New System.Drawing.Point(2, 121)
		Me._ctlLine_27.Name = "_ctlLine_27"
		Me._ctlLine_27.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_27.TabIndex = 625
		'
		'_ctlLine_28
		'
		Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
		Me._ctlLine_28.Location = New System.Drawing.Point(2, 169)
		Me._ctlLine_28.Name = "_ctlLine_28"
		Me._ctlLine_28.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_28.TabIndex = 626
		'
		'_ctlLine_29
		'
		Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
		Me._ctlLine_29.Location = New System.Drawing.Point(2, 121)
		Me._ctlLine_29.Name = "_ctlLine_29"
		Me._ctlLine_29.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_29.TabIndex = 627
		'
		'_ctlLine_30
		'
		Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_30, CType(30, Short))
		Me._ctlLine_30.Location = New System.Drawing.Point(386, 121)
		Me._ctlLine_30.Name = "_ctlLine_30"
		Me._ctlLine_30.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_30.TabIndex = 628
		'
		'_ctlLine_31
		'
		Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_31, CType(31, Short))
		Me._ctlLine_31.Location = New System.Drawing.Point(386, 137)
		Me._ctlLine_31.Name = "_ctlLine_31"
		Me._ctlLine_31.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_31.TabIndex = 629
		'
		'_ctlLine_32
		'
		Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_32, CType(32, Short))
		Me._ctlLine_32.Location = New System.Drawing.Point(386, 153)
		Me._ctlLine_32.Name = "_ctlLine_32"
		Me._ctlLine_32.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_32.TabIndex = 630
		'
		'_ctlLine_33
		'
		Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_33, CType(33, Short))
		Me._ctlLine_33.Location = New System.Drawing.Point(386, 169)
		Me._ctlLine_33.Name = "_ctlLine_33"
		Me._ctlLine_33.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_33.TabIndex = 631
		'
		'_ctlLine_34
		'
		Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_34, CType(34, Short))
		Me._ctlLine_34.Location = New System.Drawing.Point(386, 185)
		Me._ctlLine_34.Name = "_ctlLine_34"
		Me._ctlLine_34.Size = New System.Drawing.Size(380, 1)
		Me._ctlLine_34.TabIndex = 632
		'
		'_ctlLine_35
		'
		Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_35, CType(35, Short))
		Me._ctlLine_35.Location = New System.Drawing.Point(69, 193)
		Me._ctlLine_35.Name = "_ctlLine_35"
		Me._ctlLine_35.Size = New System.Drawing.Size(1, 8)
		Me._ctlLine_35.TabIndex = 633
		'
		'_ctlLine_36
		'
		Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_36, CType(36, Short))
		Me._ctlLine_36.Location = New System.Drawing.Point(2, 201)
		Me._ctlLine_36.Name = "_ctlLine_36"
		Me._ctlLine_36.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_36.TabIndex = 634
		'
		'_ctlLine_38
		'
		Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_38, CType(38, Short))
		Me._ctlLine_38.Location = New System.Drawing.Point(2, 216)
		Me._ctlLine_38.Name = "_ctlLine_38"
		Me._ctlLine_38.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_38.TabIndex = 636
		'
		'_ctlLine_39
		'
		Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_39, CType(39, Short))
		Me._ctlLine_39.Location = New System.Drawing.Point(2, 217)
		Me._ctlLine_39.Name = "_ctlLine_39"
		Me._ctlLine_39.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_39.TabIndex = 637
		'
		'_ctlLine_40
		'
		Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_40, CType(40, Short))
		Me._ctlLine_40.Location = New System.Drawing.Point(2, 265)
		Me._ctlLine_40.Name = "_ctlLine_40"
		Me._ctlLine_40.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_40.TabIndex = 638
		'
		'_ctlLine_41
		'
		Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_41, CType(41, Short))
		Me._ctlLine_41.Location = New System.Drawing.Point(2, 313)
		Me._ctlLine_41.Name = "_ctlLine_41"
		Me._ctlLine_41.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_41.TabIndex = 639
		'
		'_ctlLine_42
		'
		Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_42, CType(42, Short))
		Me._ctlLine_42.Location = New System.Drawing.Point(2, 361)
		Me._ctlLine_42.Name = "_ctlLine_42"
		Me._ctlLine_42.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_42.TabIndex = 640
		'
		'_ctlLine_43
		'
		Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_43, CType(43, Short))
		Me._ctlLine_43.Location = New System.Drawing.Point(2, 409)
		Me._ctlLine_43.Name = "_ctlLine_43"
		Me._ctlLine_43.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_43.TabIndex = 641
		'
		'_ctlLine_44
		'
		Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_44, CType(44, Short))
		Me._ctlLine_44.Location = New System.Drawing.Point(2, 457)
		Me._ctlLine_44.Name = "_ctlLine_44"
		Me._ctlLine_44.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_44.TabIndex = 642
		'
		'_ctlLine_45
		'
		Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_45, CType(45, Short))
		Me._ctlLine_45.Location = New System.Drawing.Point(2, 505)
		Me._ctlLine_45.Name = "_ctlLine_45"
		Me._ctlLine_45.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_45.TabIndex = 643
		'
		'_ctlLine_46
		'
		Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_46, CType(46, Short))
		Me._ctlLine_46.Location = New System.Drawing.Point(2, 553)
		Me._ctlLine_46.Name = "_ctlLine_46"
		Me._ctlLine_46.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_46.TabIndex = 644
		'
		'_ctlLine_47
		'
		Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_47, CType(47, Short))
		Me._ctlLine_47.Location = New System.Drawing.Point(2, 601)
		Me._ctlLine_47.Name = "_ctlLine_47"
		Me._ctlLine_47.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_47.TabIndex = 645
		'
		'_ctlLine_48
		'
		Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_48, CType(48, Short))
		Me._ctlLine_48.Location = New System.Drawing.Point(2, 649)
		Me._ctlLine_48.Name = "_ctlLine_48"
		Me._ctlLine_48.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_48.TabIndex = 646
		'
		'_ctlLine_49
		'
		Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_49, CType(49, Short))
		Me._ctlLine_49.Location = New System.Drawing.Point(2, 697)
		Me._ctlLine_49.Name = "_ctlLine_49"
		Me._ctlLine_49.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_49.TabIndex = 647
		'
		'_ctlLine_50
		'
		Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_50, CType(50, Short))
		Me._ctlLine_50.Location = New System.Drawing.Point(2, 745)
		Me._ctlLine_50.Name = "_ctlLine_50"
		Me._ctlLine_50.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_50.TabIndex = 648
		'
		'_ctlLine_51
		'
		Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_51, CType(51, Short))
		Me._ctlLine_51.Location = New System.Drawing.Point(2, 793)
		Me._ctlLine_51.Name = "_ctlLine_51"
		Me._ctlLine_51.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_51.TabIndex = 649
		'
		'_ctlLine_61
		'
		Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_61, CType(61, Short))
		Me._ctlLine_61.Location = New System.Drawing.Point(765, 265)
		Me._ctlLine_61.Name = "_ctlLine_61"
		Me._ctlLine_61.Size = New System.Drawing.Size(1, 576)
		Me._ctlLine_61.TabIndex = 659
		'
		'_ctlLine_67
		'
		Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_67, CType(67, Short))
		Me._ctlLine_67.Location = New System.Drawing.Point(2, 841)
		Me._ctlLine_67.Name = "_ctlLine_67"
		Me._ctlLine_67.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_67.TabIndex = 665
		'
		'_ctlLine_69
		'
		Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_69, CType(69, Short))
		Me._ctlLine_69.Location = New System.Drawing.Point(26, 265)
		Me._ctlLine_69.Name = "_ctlLine_69"
		Me._ctlLine_69.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_69.TabIndex = 667
		'
		'_ctlLine_70
		'
		Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_70, CType(70, Short))
		Me._ctlLine_70.Location = New System.Drawing.Point(210, 266)
		Me._ctlLine_70.Name = "_ctlLine_70"
		Me._ctlLine_70.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_70.TabIndex = 668
		'
		'_ctlLine_71
		'
		Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_71, CType(71, Short))
		Me._ctlLine_71.Location = New System.Drawing.Point(372, 265)
		Me._ctlLine_71.Name = "_ctlLine_71"
		Me._ctlLine_71.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_71.TabIndex = 669
		'
		'_ctlLine_72
		'
		Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_72, CType(72, Short))
		Me._ctlLine_72.Location = New System.Drawing.Point(458, 265)
		Me._ctlLine_72.Name = "_ctlLine_72"
		Me._ctlLine_72.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_72.TabIndex = 670
		'
		'_ctlLine_73
		'
		Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_73, CType(73, Short))
		Me._ctlLine_73.Location = New System.Drawing.Point(544, 265)
		Me._ctlLine_73.Name = "_ctlLine_73"
		Me._ctlLine_73.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_73.TabIndex = 671
		'
		'_ctlLine_74
		'
		Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_74, CType(74, Short))
		Me._ctlLine_74.Location = New System.Drawing.Point(2, 280)
		Me._ctlLine_74.Name = "_ctlLine_74"
		Me._ctlLine_74.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_74.TabIndex = 672
		'
		'_ctlLine_75
		'
		Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_75, CType(75, Short))
		Me._ctlLine_75.Location = New System.Drawing.Point(26, 281)
		Me._ctlLine_75.Name = "_ctlLine_75"
		Me._ctlLine_75.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_75.TabIndex = 673
		'
		'_ctlLine_76
		'
		Me._ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_76, CType(76, Short))
		Me._ctlLine_76.Location = New System.Drawing.Point(26, 329)
		Me._ctlLine_76.Name = "_ctlLine_76"
		Me._ctlLine_76.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_76.TabIndex = 674
		'
		'_ctlLine_77
		'
		Me._ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_77, CType(77, Short))
		Me._ctlLine_77.Location = New System.Drawing.Point(26, 377)
		Me._ctlLine_77.Name = "_ctlLine_77"
		Me._ctlLine_77.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_77.TabIndex = 675
		'
		'_ctlLine_78
		'
		Me._ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_78, CType(78, Short))
		Me._ctlLine_78.Location = New System.Drawing.Point(210, 282)
		Me._ctlLine_78.Name = "_ctlLine_78"
		Me._ctlLine_78.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_78.TabIndex = 676
		'
		'_ctlLine_79
		'
		Me._ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_79, CType(79, Short))
		Me._ctlLine_79.Location = New System.Drawing.Point(210, 330)
		Me._ctlLine_79.Name = "_ctlLine_79"
		Me._ctlLine_79.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_79.TabIndex = 677
		'
		'_ctlLine_80
		'
		Me._ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_80, CType(80, Short))
		Me._ctlLine_80.Location = New System.Drawing.Point(210, 378)
		Me._ctlLine_80.Name = "_ctlLine_80"
		Me._ctlLine_80.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_80.TabIndex = 678
		'
		'_ctlLine_81
		'
		Me._ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_81, CType(81, Short))
		Me._ctlLine_81.Location = New System.Drawing.Point(372, 281)
		Me._ctlLine_81.Name = "_ctlLine_81"
		Me._ctlLine_81.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_81.TabIndex = 679
		'
		'_ctlLine_82
		'
		Me._ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_82, CType(82, Short))
		Me._ctlLine_82.Location = New System.Drawing.Point(372, 329)
		Me._ctlLine_82.Name = "_ctlLine_82"
		Me._ctlLine_82.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_82.TabIndex = 680
		'
		'_ctlLine_83
		'
		Me._ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_83, CType(83, Short))
		Me._ctlLine_83.Location = New System.Drawing.Point(372, 377)
		Me._ctlLine_83.Name = "_ctlLine_83"
		Me._ctlLine_83.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_83.TabIndex = 681
		'
		'_ctlLine_84
		'
		Me._ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_84, CType(84, Short))
		Me._ctlLine_84.Location = New System.Drawing.Point(458, 281)
		Me._ctlLine_84.Name = "_ctlLine_84"
		Me._ctlLine_84.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_84.TabIndex = 682
		'
		'_ctlLine_85
		'
		Me._ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_85, CType(85, Short))
		Me._ctlLine_85.Location = New System.Drawing.Point(458, 329)
		Me._ctlLine_85.Name = "_ctlLine_85"
		Me._ctlLine_85.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_85.TabIndex = 683
		'
		'_ctlLine_86
		'
		Me._ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_86, CType(86, Short))
		Me._ctlLine_86.Location = New System.Drawing.Point(458, 377)
		Me._ctlLine_86.Name = "_ctlLine_86"
		Me._ctlLine_86.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_86.TabIndex = 684
		'
		'_ctlLine_87
		'
		Me._ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_87, CType(87, Short))
		Me._ctlLine_87.Location = New System.Drawing.Point(544, 281)
		Me._ctlLine_87.Name = "_ctlLine_87"
		Me._ctlLine_87.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_87.TabIndex = 685
		'
		'_ctlLine_88
		'
		Me._ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_88, CType(88, Short))
		Me._ctlLine_88.Location = New System.Drawing.Point(664, 281)
		Me._ctlLine_88.Name = "_ctlLine_88"
		Me._ctlLine_88.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_88.TabIndex = 686
		'
		'_ctlLine_89
		'
		Me._ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_89, CType(89, Short))
		Me._ctlLine_89.Location = New System.Drawing.Point(49, 297)
		Me._ctlLine_89.Name = "_ctlLine_89"
		Me._ctlLine_89.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_89.TabIndex = 687
		'
		'_ctlLine_90
		'
		Me._ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_90, CType(90, Short))
		Me._ctlLine_90.Location = New System.Drawing.Point(68, 297)
		Me._ctlLine_90.Name = "_ctlLine_90"
		Me._ctlLine_90.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_90.TabIndex = 688
		'
		'_ctlLine_91
		'
		Me._ctlLine_91.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_91, CType(91, Short))
		Me._ctlLine_91.Location = New System.Drawing.Point(68, 345)
		Me._ctlLine_91.Name = "_ctlLine_91"
		Me._ctlLine_91.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_91.TabIndex = 689
		'
		'_ctlLine_92
		'
		Me._ctlLine_92.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_92, CType(92, Short))
		Me._ctlLine_92.Location = New System.Drawing.Point(544, 297)
		Me._ctlLine_92.Name = "_ctlLine_92"
		Me._ctlLine_92.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_92.TabIndex = 690
		'
		'_ctlLine_93
		'
		Me._ctlLine_93.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_93, CType(93, Short))
		Me._ctlLine_93.Location = New System.Drawing.Point(544, 297)
		Me._ctlLine_93.Name = "_ctlLine_93"
		Me._ctlLine_93.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_93.TabIndex = 691
		'
		'_ctlLine_94
		'
		Me._ctlLine_94.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_94, CType(94, Short))
		Me._ctlLine_94.Location = New System.Drawing.Point(664, 297)
		Me._ctlLine_94.Name = "_ctlLine_94"
		Me._ctlLine_94.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_94.TabIndex = 692
		'
		'_ctlLine_95
		'
		Me._ctlLine_95.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_95, CType(95, Short))
		Me._ctlLine_95.Location = New System.Drawing.Point(49, 313)
		Me._ctlLine_95.Name = "_ctlLine_95"
		Me._ctlLine_95.Size = New System.Drawing.Size(39, 1)
		Me._ctlLine_95.TabIndex = 693
		'
		'_ctlLine_96
		'
		Me._ctlLine_96.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_96, CType(96, Short))
		Me._ctlLine_96.Location = New System.Drawing.Point(87, 313)
		Me._ctlLine_96.Name = "_ctlLine_96"
		Me._ctlLine_96.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_96.TabIndex = 694
		'
		'_ctlLine_97
		'
		Me._ctlLine_97.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_97, CType(97, Short))
		Me._ctlLine_97.Location = New System.Drawing.Point(155, 313)
		Me._ctlLine_97.Name = "_ctlLine_97"
		Me._ctlLine_97.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_97.TabIndex = 695
		'
		'_ctlLine_98
		'
		Me._ctlLine_98.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_98, CType(98, Short))
		Me._ctlLine_98.Location = New System.Drawing.Point(155, 313)
		Me._ctlLine_98.Name = "_ctlLine_98"
		Me._ctlLine_98.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_98.TabIndex = 696
		'
		'_ctlLine_99
		'
		Me._ctlLine_99.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_99, CType(99, Short))
		Me._ctlLine_99.Location = New System.Drawing.Point(174, 313)
		Me._ctlLine_99.Name = "_ctlLine_99"
		Me._ctlLine_99.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_99.TabIndex = 697
		'
		'_ctlLine_100
		'
		Me._ctlLine_100.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_100, CType(100, Short))
		Me._ctlLine_100.Location = New System.Drawing.Point(544, 313)
		Me._ctlLine_100.Name = "_ctlLine_100"
		Me._ctlLine_100.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_100.TabIndex = 698
		'
		'_ctlLine_101
		'
		Me._ctlLine_101.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_101, CType(101, Short))
		Me._ctlLine_101.Location = New System.Drawing.Point(544, 313)
		Me._ctlLine_101.Name = "_ctlLine_101"
		Me._ctlLine_101.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_101.TabIndex = 699
		'
		'_ctlLine_102
		'
		Me._ctlLine_102.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_102, CType(102, Short))
		Me._ctlLine_102.Location = New System.Drawing.Point(664, 313)
		Me._ctlLine_102.Name = "_ctlLine_102"
		Me._ctlLine_102.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_102.TabIndex = 700
		'
		'_ctlLine_103
		'
		Me._ctlLine_103.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_103, CType(103, Short))
		Me._ctlLine_103.Location = New System.Drawing.Point(49, 329)
		Me._ctlLine_103.Name = "_ctlLine_103"
		Me._ctlLine_103.Size = New System.Drawing.Size(39, 1)
		Me._ctlLine_103.TabIndex = 701
		'
		'_ctlLine_104
		'
		Me._ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_104, CType(104, Short))
		Me._ctlLine_104.Location = New System.Drawing.Point(155, 329)
		Me._ctlLine_104.Name = "_ctlLine_104"
		Me._ctlLine_104.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_104.TabIndex = 702
		'
		'_ctlLine_105
		'
		Me._ctlLine_105.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_105, CType(105, Short))
		Me._ctlLine_105.Location = New System.Drawing.Point(544, 329)
		Me._ctlLine_105.Name = "_ctlLine_105"
		Me._ctlLine_105.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_105.TabIndex = 703
		'
		'_ctlLine_106
		'
		Me._ctlLine_106.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_106, CType(106, Short))
		Me._ctlLine_106.Location = New System.Drawing.Point(544, 329)
		Me._ctlLine_106.Name = "_ctlLine_106"
		Me._ctlLine_106.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_106.TabIndex = 704
		'
		'_ctlLine_107
		'
		Me._ctlLine_107.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_107, CType(107, Short))
		Me._ctlLine_107.Location = New System.Drawing.Point(664, 329)
		Me._ctlLine_107.Name = "_ctlLine_107"
		Me._ctlLine_107.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_107.TabIndex = 705
		'
		'_ctlLine_108
		'
		Me._ctlLine_108.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_108, CType(108, Short))
		Me._ctlLine_108.Location = New System.Drawing.Point(49, 345)
		Me._ctlLine_108.Name = "_ctlLine_108"
		Me._ctlLine_108.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_108.TabIndex = 706
		'
		'_ctlLine_109
		'
		Me._ctlLine_109.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_109, CType(109, Short))
		Me._ctlLine_109.Location = New System.Drawing.Point(73, 345)
		Me._ctlLine_109.Name = "_ctlLine_109"
		Me._ctlLine_109.Size = New System.Drawing.Size(135, 1)
		Me._ctlLine_109.TabIndex = 707
		'
		'_ctlLine_110
		'
		Me._ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_110, CType(110, Short))
		Me._ctlLine_110.Location = New System.Drawing.Point(544, 345)
		Me._ctlLine_110.Name = "_ctlLine_110"
		Me._ctlLine_110.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_110.TabIndex = 708
		'
		'_ctlLine_111
		'
		Me._ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_111, CType(111, Short))
		Me._ctlLine_111.Location = New System.Drawing.Point(544, 345)
		Me._ctlLine_111.Name = "_ctlLine_111"
		Me._ctlLine_111.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_111.TabIndex = 709
		'
		'_ctlLine_112
		'
		Me._ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_112, CType(112, Short))
		Me._ctlLine_112.Location = New System.Drawing.Point(664, 345)
		Me._ctlLine_112.Name = "_ctlLine_112"
		Me._ctlLine_112.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_112.TabIndex = 710
		'
		'_ctlLine_113
		'
		Me._ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_113, CType(113, Short))
		Me._ctlLine_113.Location = New System.Drawing.Point(49, 361)
		Me._ctlLine_113.Name = "_ctlLine_113"
		Me._ctlLine_113.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_113.TabIndex = 711
		'
		'_ctlLine_114
		'
		Me._ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_114, CType(114, Short))
		Me._ctlLine_114.Location = New System.Drawing.Point(73, 361)
		Me._ctlLine_114.Name = "_ctlLine_114"
		Me._ctlLine_114.Size = New System.Drawing.Size(135, 1)
		Me._ctlLine_114.TabIndex = 712
		'
		'_ctlLine_115
		'
		Me._ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_115, CType(115, Short))
		Me._ctlLine_115.Location = New System.Drawing.Point(544, 361)
		Me._ctlLine_115.Name = "_ctlLine_115"
		Me._ctlLine_115.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_115.TabIndex = 713
		'
		'_ctlLine_116
		'
		Me._ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_116, CType(116, Short))
		Me._ctlLine_116.Location = New System.Drawing.Point(544, 361)
		Me._ctlLine_116.Name = "_ctlLine_116"
		Me._ctlLine_116.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_116.TabIndex = 714
		'
		'_ctlLine_117
		'
		Me._ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_117, CType(117, Short))
		Me._ctlLine_117.Location = New System.Drawing.Point(664, 361)
		Me._ctlLine_117.Name = "_ctlLine_117"
		Me._ctlLine_117.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_117.TabIndex = 715
		'
		'_ctlLine_118
		'
		Me._ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_118, CType(118, Short))
		Me._ctlLine_118.Location = New System.Drawing.Point(49, 377)
		Me._ctlLine_118.Name = "_ctlLine_118"
		Me._ctlLine_118.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_118.TabIndex = 716
		'
		'_ctlLine_119
		'
		Me._ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_119, CType(119, Short))
		Me._ctlLine_119.Location = New System.Drawing.Point(68, 377)
		Me._ctlLine_119.Name = "_ctlLine_119"
		Me._ctlLine_119.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_119.TabIndex = 717
		'
		'_ctlLine_120
		'
		Me._ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_120, CType(120, Short))
		Me._ctlLine_120.Location = New System.Drawing.Point(107, 377)
		Me._ctlLine_120.Name = "_ctlLine_120"
		Me._ctlLine_120.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_120.TabIndex = 718
		'
		'_ctlLine_121
		'
		Me._ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_121, CType(121, Short))
		Me._ctlLine_121.Location = New System.Drawing.Point(107, 377)
		Me._ctlLine_121.Name = "_ctlLine_121"
		Me._ctlLine_121.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_121.TabIndex = 719
		'
		'_ctlLine_122
		'
		Me._ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_122, CType(122, Short))
		Me._ctlLine_122.Location = New System.Drawing.Point(126, 377)
		Me._ctlLine_122.Name = "_ctlLine_122"
		Me._ctlLine_122.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_122.TabIndex = 720
		'
		'_ctlLine_123
		'
		Me._ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_123, CType(123, Short))
		Me._ctlLine_123.Location = New System.Drawing.Point(164, 377)
		Me._ctlLine_123.Name = "_ctlLine_123"
		Me._ctlLine_123.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_123.TabIndex = 721
		'
		'_ctlLine_124
		'
		Me._ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_124, CType(124, Short))
		Me._ctlLine_124.Location = New System.Drawing.Point(164, 377)
		Me._ctlLine_124.Name = "_ctlLine_124"
		Me._ctlLine_124.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_124.TabIndex = 722
		'
		'_ctlLine_125
		'
		Me._ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_125, CType(125, Short))
		Me._ctlLine_125.Location = New System.Drawing.Point(183, 377)
		Me._ctlLine_125.Name = "_ctlLine_125"
		Me._ctlLine_125.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_125.TabIndex = 723
		'
		'_ctlLine_126
		'
		Me._ctlLine_126.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_126, CType(126, Short))
		Me._ctlLine_126.Location = New System.Drawing.Point(544, 377)
		Me._ctlLine_126.Name = "_ctlLine_126"
		Me._ctlLine_126.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_126.TabIndex = 724
		'
		'_ctlLine_127
		'
		Me._ctlLine_127.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_127, CType(127, Short))
		Me._ctlLine_127.Location = New System.Drawing.Point(544, 377)
		Me._ctlLine_127.Name = "_ctlLine_127"
		Me._ctlLine_127.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_127.TabIndex = 725
		'
		'_ctlLine_128
		'
		Me._ctlLine_128.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_128, CType(128, Short))
		Me._ctlLine_128.Location = New System.Drawing.Point(664, 377)
		Me._ctlLine_128.Name = "_ctlLine_128"
		Me._ctlLine_128.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_128.TabIndex = 726
		'
		'_ctlLine_129
		'
		Me._ctlLine_129.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_129, CType(129, Short))
		Me._ctlLine_129.Location = New System.Drawing.Point(2, 393)
		Me._ctlLine_129.Name = "_ctlLine_129"
		Me._ctlLine_129.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_129.TabIndex = 727
		'
		'_ctlLine_130
		'
		Me._ctlLine_130.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_130, CType(130, Short))
		Me._ctlLine_130.Location = New System.Drawing.Point(26, 393)
		Me._ctlLine_130.Name = "_ctlLine_130"
		Me._ctlLine_130.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_130.TabIndex = 728
		'
		'_ctlLine_131
		'
		Me._ctlLine_131.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_131, CType(131, Short))
		Me._ctlLine_131.Location = New System.Drawing.Point(26, 441)
		Me._ctlLine_131.Name = "_ctlLine_131"
		Me._ctlLine_131.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_131.TabIndex = 729
		'
		'_ctlLine_132
		'
		Me._ctlLine_132.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_132, CType(132, Short))
		Me._ctlLine_132.Location = New System.Drawing.Point(26, 489)
		Me._ctlLine_132.Name = "_ctlLine_132"
		Me._ctlLine_132.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_132.TabIndex = 730
		'
		'_ctlLine_133
		'
		Me._ctlLine_133.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_133, CType(133, Short))
		Me._ctlLine_133.Location = New System.Drawing.Point(26, 393)
		Me._ctlLine_133.Name = "_ctlLine_133"
		Me._ctlLine_133.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_133.TabIndex = 731
		'
		'_ctlLine_134
		'
		Me._ctlLine_134.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_134, CType(134, Short))
		Me._ctlLine_134.Location = New System.Drawing.Point(84, 393)
		Me._ctlLine_134.Name = "_ctlLine_134"
		Me._ctlLine_134.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_134.TabIndex = 732
		'
		'_ctlLine_135
		'
		Me._ctlLine_135.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_135, CType(135, Short))
		Me._ctlLine_135.Location = New System.Drawing.Point(141, 393)
		Me._ctlLine_135.Name = "_ctlLine_135"
		Me._ctlLine_135.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_135.TabIndex = 733
		'
		'_ctlLine_136
		'
		Me._ctlLine_136.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_136, CType(136, Short))
		Me._ctlLine_136.Location = New System.Drawing.Point(210, 394)
		Me._ctlLine_136.Name = "_ctlLine_136"
		Me._ctlLine_136.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_136.TabIndex = 734
		'
		'_ctlLine_137
		'
		Me._ctlLine_137.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_137, CType(137, Short))
		Me._ctlLine_137.Location = New System.Drawing.Point(210, 442)
		Me._ctlLine_137.Name = "_ctlLine_137"
		Me._ctlLine_137.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_137.TabIndex = 735
		'
		'_ctlLine_138
		'
		Me._ctlLine_138.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_138, CType(138, Short))
		Me._ctlLine_138.Location = New System.Drawing.Point(210, 489)
		Me._ctlLine_138.Name = "_ctlLine_138"
		Me._ctlLine_138.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_138.TabIndex = 736
		'
		'_ctlLine_139
		'
		Me._ctlLine_139.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_139, CType(139, Short))
		Me._ctlLine_139.Location = New System.Drawing.Point(372, 393)
		Me._ctlLine_139.Name = "_ctlLine_139"
		Me._ctlLine_139.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_139.TabIndex = 737
		'
		'_ctlLine_140
		'
		Me._ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_140, CType(140, Short))
		Me._ctlLine_140.Location = New System.Drawing.Point(372, 441)
		Me._ctlLine_140.Name = "_ctlLine_140"
		Me._ctlLine_140.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_140.TabIndex = 738
		'
		'_ctlLine_141
		'
		Me._ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_141, CType(141, Short))
		Me._ctlLine_141.Location = New System.Drawing.Point(372, 489)
		Me._ctlLine_141.Name = "_ctlLine_141"
		Me._ctlLine_141.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_141.TabIndex = 739
		'
		'_ctlLine_142
		'
		Me._ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_142, CType(142, Short))
		Me._ctlLine_142.Location = New System.Drawing.Point(458, 393)
		Me._ctlLine_142.Name = "_ctlLine_142"
		Me._ctlLine_142.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_142.TabIndex = 740
		'
		'_ctlLine_143
		'
		Me._ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_143, CType(143, Short))
		Me._ctlLine_143.Location = New System.Drawing.Point(458, 441)
		Me._ctlLine_143.Name = "_ctlLine_143"
		Me._ctlLine_143.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_143.TabIndex = 741
		'
		'_ctlLine_144
		'
		Me._ctlLine_144.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_144, CType(144, Short))
		Me._ctlLine_144.Location = New System.Drawing.Point(458, 489)
		Me._ctlLine_144.Name = "_ctlLine_144"
		Me._ctlLine_144.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_144.TabIndex = 742
		'
		'_ctlLine_146
		'
		Me._ctlLine_146.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_146, CType(146, Short))
		Me._ctlLine_146.Location = New System.Drawing.Point(544, 393)
		Me._ctlLine_146.Name = "_ctlLine_146"
		Me._ctlLine_146.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_146.TabIndex = 744
		'
		'_ctlLine_147
		'
		Me._ctlLine_147.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_147, CType(147, Short))
		Me._ctlLine_147.Location = New System.Drawing.Point(664, 393)
		Me._ctlLine_147.Name = "_ctlLine_147"
		Me._ctlLine_147.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_147.TabIndex = 745
		'
		'_ctlLine_148
		'
		Me._ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_148, CType(148, Short))
		Me._ctlLine_148.Location = New System.Drawing.Point(50, 409)
		Me._ctlLine_148.Name = "_ctlLine_148"
		Me._ctlLine_148.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_148.TabIndex = 746
		'
		'_ctlLine_149
		'
		Me._ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_149, CType(149, Short))
		Me._ctlLine_149.Location = New System.Drawing.Point(69, 409)
		Me._ctlLine_149.Name = "_ctlLine_149"
		Me._ctlLine_149.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_149.TabIndex = 747
		'
		'_ctlLine_150
		'
		Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_150, CType(150, Short))
		Me._ctlLine_150.Location = New System.Drawing.Point(69, 457)
		Me._ctlLine_150.Name = "_ctlLine_150"
		Me._ctlLine_150.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_150.TabIndex = 748
		'
		'_ctlLine_151
		'
		Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_151, CType(151, Short))
		Me._ctlLine_151.Location = New System.Drawing.Point(69, 505)
		Me._ctlLine_151.Name = "_ctlLine_151"
		Me._ctlLine_151.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_151.TabIndex = 749
		'
		'_ctlLine_152
		'
		Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_152, CType(152, Short))
		Me._ctlLine_152.Location = New System.Drawing.Point(50, 425)
		Me._ctlLine_152.Name = "_ctlLine_152"
		Me._ctlLine_152.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_152.TabIndex = 750
		'
		'_ctlLine_153
		'
		Me._ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_153, CType(153, Short))
		Me._ctlLine_153.Location = New System.Drawing.Point(544, 425)
		Me._ctlLine_153.Name = "_ctlLine_153"
		Me._ctlLine_153.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_153.TabIndex = 751
		'
		'_ctlLine_154
		'
		Me._ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_154, CType(154, Short))
		Me._ctlLine_154.Location = New System.Drawing.Point(544, 425)
		Me._ctlLine_154.Name = "_ctlLine_154"
		Me._ctlLine_154.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_154.TabIndex = 752
		'
		'_ctlLine_155
		'
		Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_155, CType(155, Short))
		Me._ctlLine_155.Location = New System.Drawing.Point(664, 425)
		Me._ctlLine_155.Name = "_ctlLine_155"
		Me._ctlLine_155.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_155.TabIndex = 753
		'
		'_ctlLine_156
		'
		Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_156, CType(156, Short))
		Me._ctlLine_156.Location = New System.Drawing.Point(50, 441)
		Me._ctlLine_156.Name = "_ctlLine_156"
		Me._ctlLine_156.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_156.TabIndex = 754
		'
		'_ctlLine_157
		'
		Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_157, CType(157, Short))
		Me._ctlLine_157.Location = New System.Drawing.Point(50, 457)
		Me._ctlLine_157.Name = "_ctlLine_157"
		Me._ctlLine_157.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_157.TabIndex = 755
		'
		'_ctlLine_158
		'
		Me._ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_158, CType(158, Short))
		Me._ctlLine_158.Location = New System.Drawing.Point(544, 457)
		Me._ctlLine_158.Name = "_ctlLine_158"
		Me._ctlLine_158.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_158.TabIndex = 756
		'
		'_ctlLine_159
		'
		Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_159, CType(159, Short))
		Me._ctlLine_159.Location = New System.Drawing.Point(544, 457)
		Me._ctlLine_159.Name = "_ctlLine_159"
		Me._ctlLine_159.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_159.TabIndex = 757
		'
		'_ctlLine_160
		'
		Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_160, CType(160, Short))
		Me._ctlLine_160.Location = New System.Drawing.Point(664, 457)
		Me._ctlLine_160.Name = "_ctlLine_160"
		Me._ctlLine_160.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_160.TabIndex = 758
		'
		'_ctlLine_161
		'
		Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_161, CType(161, Short))
		Me._ctlLine_161.Location = New System.Drawing.Point(50, 473)
		Me._ctlLine_161.Name = "_ctlLine_161"
		Me._ctlLine_161.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_161.TabIndex = 759
		'
		'_ctlLine_162
		'
		Me._ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_162, CType(162, Short))
		Me._ctlLine_162.Location = New System.Drawing.Point(50, 489)
		Me._ctlLine_162.Name = "_ctlLine_162"
		Me._ctlLine_162.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_162.TabIndex = 760
		'
		'_ctlLine_163
		'
		Me._ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_163, CType(163, Short))
		Me._ctlLine_163.Location = New System.Drawing.Point(544, 489)
		Me._ctlLine_163.Name = "_ctlLine_163"
		Me._ctlLine_163.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_163.TabIndex = 761
		'
		'_ctlLine_164
		'
		Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_164, CType(164, Short))
		Me._ctlLine_164.Location = New System.Drawing.Point(544, 489)
		Me._ctlLine_164.Name = "_ctlLine_164"
		Me._ctlLine_164.Size = New System.Drawing.Size(222, 1)
		Me._ctlLine_164.TabIndex = 762
		'
		'_ctlLine_165
		'
		Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_165, CType(165, Short))
		Me._ctlLine_165.Location = New System.Drawing.Point(664, 489)
		Me._ctlLine_165.Name = "_ctlLine_165"
		Me._ctlLine_165.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_165.TabIndex = 763
		'
		'_ctlLine_166
		'
		Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_166, CType(166, Short))
		Me._ctlLine_166.Location = New System.Drawing.Point(50, 505)
		Me._ctlLine_166.Name = "_ctlLine_166"
		Me._ctlLine_166.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_166.TabIndex = 764
		'
		'_ctlLine_167
		'
		Me._ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_167, CType(167, Short))
		Me._ctlLine_167.Location = New System.Drawing.Point(74, 505)
		Me._ctlLine_167.Name = "_ctlLine_167"
		Me._ctlLine_167.Size = New System.Drawing.Size(135, 1)
		Me._ctlLine_167.TabIndex = 765
		'
		'_ctlLine_168
		'
		Me._ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_168, CType(168, Short))
		Me._ctlLine_168.Location = New System.Drawing.Point(2, 521)
		Me._ctlLine_168.Name = "_ctlLine_168"
		Me._ctlLine_168.Size = New System.Drawing.Size(764, 1)
		Me._ctlLine_168.TabIndex = 766
		'
		'_ctlLine_169
		'
		Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_169, CType(169, Short))
		Me._ctlLine_169.Location = New System.Drawing.Point(26, 521)
		Me._ctlLine_169.Name = "_ctlLine_169"
		Me._ctlLine_169.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_169.TabIndex = 767
		'
		'_ctlLine_170
		'
		Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_170, CType(170, Short))
		Me._ctlLine_170.Location = New System.Drawing.Point(210, 522)
		Me._ctlLine_170.Name = "_ctlLine_170"
		Me._ctlLine_170.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_170.TabIndex = 768
		'
		'_ctlLine_171
		'
		Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_171, CType(171, Short))
		Me._ctlLine_171.Location = New System.Drawing.Point(372, 521)
		Me._ctlLine_171.Name = "_ctlLine_171"
		Me._ctlLine_171.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_171.TabIndex = 769
		'
		'_ctlLine_172
		'
		Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_172, CType(172, Short))
		Me._ctlLine_172.Location = New System.Drawing.Point(458, 521)
		Me._ctlLine_172.Name = "_ctlLine_172"
		Me._ctlLine_172.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_172.TabIndex = 770
		'
		'_ctlLine_173
		'
		Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_173, CType(173, Short))
		Me._ctlLine_173.Location = New System.Drawing.Point(544, 521)
		Me._ctlLine_173.Name = "_ctlLine_173"
		Me._ctlLine_173.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_173.TabIndex = 771
		'
		'_ctlLine_175
		'
		Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_175, CType(175, Short))
		Me._ctlLine_175.Location = New System.Drawing.Point(664, 521)
		Me._ctlLine_175.Name = "_ctlLine_175"
		Me._ctlLine_175.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_175.TabIndex = 773
		'
		'_ctlLine_176
		'
		Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_176, CType(176, Short))
		Me._ctlLine_176.Location = New System.Drawing.Point(51, 537)
		Me._ctlLine_176.Name = "_ctlLine_176"
		Me._ctlLine_176.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_176.TabIndex = 774
		'
		'_ctlLine_177
		'
		Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_177, CType(177, Short))
		Me._ctlLine_177.Location = New System.Drawing.Point(70, 537)
		Me._ctlLine_177.Name = "_ctlLine_177"
		Me._ctlLine_177.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_177.TabIndex = 775
		'
		'_ctlLine_178
		'
		Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(Me._ctlLine_178, CType(178, Short))
		
	End Sub
	
End Class
