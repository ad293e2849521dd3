Partial Friend Class frmAccPApp2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me._ctlLine_24.Name = "_ctlLine_24"
        Me._ctlLine_24.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_24.TabIndex = 762
        Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
        Me._ctlLine_25.Location = New System.Drawing.Point(773, 72)
        Me._ctlLine_25.Name = "_ctlLine_25"
        Me._ctlLine_25.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_25.TabIndex = 763
        Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_26, CType(26, Short))
        Me._ctlLine_26.Location = New System.Drawing.Point(773, 120)
        Me._ctlLine_26.Name = "_ctlLine_26"
        Me._ctlLine_26.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_26.TabIndex = 764
        Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
        Me._ctlLine_27.Location = New System.Drawing.Point(773, 168)
        Me._ctlLine_27.Name = "_ctlLine_27"
        Me._ctlLine_27.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_27.TabIndex = 765
        Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
        Me._ctlLine_28.Location = New System.Drawing.Point(773, 216)
        Me._ctlLine_28.Name = "_ctlLine_28"
        Me._ctlLine_28.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_28.TabIndex = 766
        Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
        Me._ctlLine_29.Location = New System.Drawing.Point(773, 264)
        Me._ctlLine_29.Name = "_ctlLine_29"
        Me._ctlLine_29.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_29.TabIndex = 767
        Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_30, CType(30, Short))
        Me._ctlLine_30.Location = New System.Drawing.Point(773, 312)
        Me._ctlLine_30.Name = "_ctlLine_30"
        Me._ctlLine_30.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_30.TabIndex = 768
        Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_31, CType(31, Short))
        Me._ctlLine_31.Location = New System.Drawing.Point(773, 360)
        Me._ctlLine_31.Name = "_ctlLine_31"
        Me._ctlLine_31.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_31.TabIndex = 769
        Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_32, CType(32, Short))
        Me._ctlLine_32.Location = New System.Drawing.Point(773, 408)
        Me._ctlLine_32.Name = "_ctlLine_32"
        Me._ctlLine_32.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_32.TabIndex = 770
        Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_33, CType(33, Short))
        Me._ctlLine_33.Location = New System.Drawing.Point(773, 456)
        Me._ctlLine_33.Name = "_ctlLine_33"
        Me._ctlLine_33.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_33.TabIndex = 771
        Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_34, CType(34, Short))
        Me._ctlLine_34.Location = New System.Drawing.Point(773, 504)
        Me._ctlLine_34.Name = "_ctlLine_34"
        Me._ctlLine_34.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_34.TabIndex = 772
        Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_35, CType(35, Short))
        Me._ctlLine_35.Location = New System.Drawing.Point(773, 552)
        Me._ctlLine_35.Name = "_ctlLine_35"
        Me._ctlLine_35.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_35.TabIndex = 773
        Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_36, CType(36, Short))
        Me._ctlLine_36.Location = New System.Drawing.Point(773, 600)
        Me._ctlLine_36.Name = "_ctlLine_36"
        Me._ctlLine_36.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_36.TabIndex = 774
        Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_37, CType(37, Short))
        Me._ctlLine_37.Location = New System.Drawing.Point(5, 632)
        Me._ctlLine_37.Name = "_ctlLine_37"
        Me._ctlLine_37.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_37.TabIndex = 775
        Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_38, CType(38, Short))
        Me._ctlLine_38.Location = New System.Drawing.Point(163, 24)
        Me._ctlLine_38.Name = "_ctlLine_38"
        Me._ctlLine_38.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_38.TabIndex = 776
        Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_39, CType(39, Short))
        Me._ctlLine_39.Location = New System.Drawing.Point(259, 24)
        Me._ctlLine_39.Name = "_ctlLine_39"
        Me._ctlLine_39.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_39.TabIndex = 777
        Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_40, CType(40, Short))
        Me._ctlLine_40.Location = New System.Drawing.Point(307, 24)
        Me._ctlLine_40.Name = "_ctlLine_40"
        Me._ctlLine_40.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_40.TabIndex = 778
        Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_41, CType(41, Short))
        Me._ctlLine_41.Location = New System.Drawing.Point(355, 24)
        Me._ctlLine_41.Name = "_ctlLine_41"
        Me._ctlLine_41.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_41.TabIndex = 779
        Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_42, CType(42, Short))
        Me._ctlLine_42.Location = New System.Drawing.Point(442, 24)
        Me._ctlLine_42.Name = "_ctlLine_42"
        Me._ctlLine_42.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_42.TabIndex = 780
        Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_43, CType(43, Short))
        Me._ctlLine_43.Location = New System.Drawing.Point(490, 24)
        Me._ctlLine_43.Name = "_ctlLine_43"
        Me._ctlLine_43.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_43.TabIndex = 781
        Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_44, CType(44, Short))
        Me._ctlLine_44.Location = New System.Drawing.Point(552, 24)
        Me._ctlLine_44.Name = "_ctlLine_44"
        Me._ctlLine_44.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_44.TabIndex = 782
        Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_45, CType(45, Short))
        Me._ctlLine_45.Location = New System.Drawing.Point(600, 24)
        Me._ctlLine_45.Name = "_ctlLine_45"
        Me._ctlLine_45.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_45.TabIndex = 783
        Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_46, CType(46, Short))
        Me._ctlLine_46.Location = New System.Drawing.Point(5, 40)
        Me._ctlLine_46.Name = "_ctlLine_46"
        Me._ctlLine_46.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_46.TabIndex = 784
        Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_47, CType(47, Short))
        Me._ctlLine_47.Location = New System.Drawing.Point(163, 40)
        Me._ctlLine_47.Name = "_ctlLine_47"
        Me._ctlLine_47.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_47.TabIndex = 785
        Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_48, CType(48, Short))
        Me._ctlLine_48.Location = New System.Drawing.Point(259, 40)
        Me._ctlLine_48.Name = "_ctlLine_48"
        Me._ctlLine_48.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_48.TabIndex = 786
        Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_49, CType(49, Short))
        Me._ctlLine_49.Location = New System.Drawing.Point(307, 40)
        Me._ctlLine_49.Name = "_ctlLine_49"
        Me._ctlLine_49.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_49.TabIndex = 787
        Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_50, CType(50, Short))
        Me._ctlLine_50.Location = New System.Drawing.Point(355, 40)
        Me._ctlLine_50.Name = "_ctlLine_50"
        Me._ctlLine_50.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_50.TabIndex = 788
        Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_51, CType(51, Short))
        Me._ctlLine_51.Location = New System.Drawing.Point(442, 40)
        Me._ctlLine_51.Name = "_ctlLine_51"
        Me._ctlLine_51.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_51.TabIndex = 789
        Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_52, CType(52, Short))
        Me._ctlLine_52.Location = New System.Drawing.Point(490, 40)
        Me._ctlLine_52.Name = "_ctlLine_52"
        Me._ctlLine_52.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_52.TabIndex = 790
        Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_53, CType(53, Short))
        Me._ctlLine_53.Location = New System.Drawing.Point(552, 40)
        Me._ctlLine_53.Name = "_ctlLine_53"
        Me._ctlLine_53.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_53.TabIndex = 791
        Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_54, CType(54, Short))
        Me._ctlLine_54.Location = New System.Drawing.Point(600, 40)
        Me._ctlLine_54.Name = "_ctlLine_54"
        Me._ctlLine_54.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_54.TabIndex = 792
        Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_55, CType(55, Short))
        Me._ctlLine_55.Location = New System.Drawing.Point(5, 72)
        Me._ctlLine_55.Name = "_ctlLine_55"
        Me._ctlLine_55.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_55.TabIndex = 793
        Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_56, CType(56, Short))
        Me._ctlLine_56.Location = New System.Drawing.Point(163, 72)
        Me._ctlLine_56.Name = "_ctlLine_56"
        Me._ctlLine_56.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_56.TabIndex = 794
        Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_57, CType(57, Short))
        Me._ctlLine_57.Location = New System.Drawing.Point(259, 72)
        Me._ctlLine_57.Name = "_ctlLine_57"
        Me._ctlLine_57.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_57.TabIndex = 795
        Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_58, CType(58, Short))
        Me._ctlLine_58.Location = New System.Drawing.Point(307, 72)
        Me._ctlLine_58.Name = "_ctlLine_58"
        Me._ctlLine_58.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_58.TabIndex = 796
        Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_59, CType(59, Short))
        Me._ctlLine_59.Location = New System.Drawing.Point(355, 72)
        Me._ctlLine_59.Name = "_ctlLine_59"
        Me._ctlLine_59.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_59.TabIndex = 797
        Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_60, CType(60, Short))
        Me._ctlLine_60.Location = New System.Drawing.Point(442, 72)
        Me._ctlLine_60.Name = "_ctlLine_60"
        Me._ctlLine_60.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_60.TabIndex = 798
        Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_61, CType(61, Short))
        Me._ctlLine_61.Location = New System.Drawing.Point(490, 72)
        Me._ctlLine_61.Name = "_ctlLine_61"
        Me._ctlLine_61.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_61.TabIndex = 799
        Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_62, CType(62, Short))
        Me._ctlLine_62.Location = New System.Drawing.Point(552, 72)
        Me._ctlLine_62.Name = "_ctlLine_62"
        Me._ctlLine_62.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_62.TabIndex = 800
        Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_63, CType(63, Short))
        Me._ctlLine_63.Location = New System.Drawing.Point(600, 72)
        Me._ctlLine_63.Name = "_ctlLine_63"
        Me._ctlLine_63.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_63.TabIndex = 801
        Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_64, CType(64, Short))
        Me._ctlLine_64.Location = New System.Drawing.Point(5, 104)
        Me._ctlLine_64.Name = "_ctlLine_64"
        Me._ctlLine_64.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_64.TabIndex = 802
        Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_65, CType(65, Short))
        Me._ctlLine_65.Location = New System.Drawing.Point(163, 104)
        Me._ctlLine_65.Name = "_ctlLine_65"
        Me._ctlLine_65.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_65.TabIndex = 803
        Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_66, CType(66, Short))
        Me._ctlLine_66.Location = New System.Drawing.Point(259, 104)
        Me._ctlLine_66.Name = "_ctlLine_66"
        Me._ctlLine_66.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_66.TabIndex = 804
        Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_67, CType(67, Short))
        Me._ctlLine_67.Location = New System.Drawing.Point(307, 104)
        Me._ctlLine_67.Name = "_ctlLine_67"
        Me._ctlLine_67.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_67.TabIndex = 805
        Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_68, CType(68, Short))
        Me._ctlLine_68.Location = New System.Drawing.Point(355, 104)
        Me._ctlLine_68.Name = "_ctlLine_68"
        Me._ctlLine_68.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_68.TabIndex = 806
        Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_69, CType(69, Short))
        Me._ctlLine_69.Location = New System.Drawing.Point(442, 104)
        Me._ctlLine_69.Name = "_ctlLine_69"
        Me._ctlLine_69.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_69.TabIndex = 807
        Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_70, CType(70, Short))
        Me._ctlLine_70.Location = New System.Drawing.Point(490, 104)
        Me._ctlLine_70.Name = "_ctlLine_70"
        Me._ctlLine_70.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_70.TabIndex = 808
        Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_71, CType(71, Short))
        Me._ctlLine_71.Location = New System.Drawing.Point(552, 104)
        Me._ctlLine_71.Name = "_ctlLine_71"
        Me._ctlLine_71.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_71.TabIndex = 809
        Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_72, CType(72, Short))
        Me._ctlLine_72.Location = New System.Drawing.Point(600, 104)
        Me._ctlLine_72.Name = "_ctlLine_72"
        Me._ctlLine_72.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_72.TabIndex = 810
        Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_73, CType(73, Short))
        Me._ctlLine_73.Location = New System.Drawing.Point(5, 136)
        Me._ctlLine_73.Name = "_ctlLine_73"
        Me._ctlLine_73.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_73.TabIndex = 811
        Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_74, CType(74, Short))
        Me._ctlLine_74.Location = New System.Drawing.Point(403, 136)
        Me._ctlLine_74.Name = "_ctlLine_74"
        Me._ctlLine_74.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_74.TabIndex = 812
        Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_75, CType(75, Short))
        Me._ctlLine_75.Location = New System.Drawing.Point(403, 136)
        Me._ctlLine_75.Name = "_ctlLine_75"
        Me._ctlLine_75.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_75.TabIndex = 813
        Me._ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_76, CType(76, Short))
        Me._ctlLine_76.Location = New System.Drawing.Point(423, 136)
        Me._ctlLine_76.Name = "_ctlLine_76"
        Me._ctlLine_76.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_76.TabIndex = 814
        Me._ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_77, CType(77, Short))
        Me._ctlLine_77.Location = New System.Drawing.Point(403, 152)
        Me._ctlLine_77.Name = "_ctlLine_77"
        Me._ctlLine_77.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_77.TabIndex = 815
        Me._ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_78, CType(78, Short))
        Me._ctlLine_78.Location = New System.Drawing.Point(605, 136)
        Me._ctlLine_78.Name = "_ctlLine_78"
        Me._ctlLine_78.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_78.TabIndex = 816
        Me._ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_79, CType(79, Short))
        Me._ctlLine_79.Location = New System.Drawing.Point(605, 136)
        Me._ctlLine_79.Name = "_ctlLine_79"
        Me._ctlLine_79.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_79.TabIndex = 817
        Me._ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_80, CType(80, Short))
        Me._ctlLine_80.Location = New System.Drawing.Point(624, 136)
        Me._ctlLine_80.Name = "_ctlLine_80"
        Me._ctlLine_80.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_80.TabIndex = 818
        Me._ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_81, CType(81, Short))
        Me._ctlLine_81.Location = New System.Drawing.Point(605, 152)
        Me._ctlLine_81.Name = "_ctlLine_81"
        Me._ctlLine_81.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_81.TabIndex = 819
        Me._ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_82, CType(82, Short))
        Me._ctlLine_82.Location = New System.Drawing.Point(5, 152)
        Me._ctlLine_82.Name = "_ctlLine_82"
        Me._ctlLine_82.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_82.TabIndex = 820
        Me._ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_83, CType(83, Short))
        Me._ctlLine_83.Location = New System.Drawing.Point(5, 152)
        Me._ctlLine_83.Name = "_ctlLine_83"
        Me._ctlLine_83.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_83.TabIndex = 821
        Me._ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_84, CType(84, Short))
        Me._ctlLine_84.Location = New System.Drawing.Point(5, 200)
        Me._ctlLine_84.Name = "_ctlLine_84"
        Me._ctlLine_84.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_84.TabIndex = 822
        Me._ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_85, CType(85, Short))
        Me._ctlLine_85.Location = New System.Drawing.Point(96, 152)
        Me._ctlLine_85.Name = "_ctlLine_85"
        Me._ctlLine_85.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_85.TabIndex = 823
        Me._ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_86, CType(86, Short))
        Me._ctlLine_86.Location = New System.Drawing.Point(96, 200)
        Me._ctlLine_86.Name = "_ctlLine_86"
        Me._ctlLine_86.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_86.TabIndex = 824
        Me._ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_87, CType(87, Short))
        Me._ctlLine_87.Location = New System.Drawing.Point(211, 152)
        Me._ctlLine_87.Name = "_ctlLine_87"
        Me._ctlLine_87.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_87.TabIndex = 825
        Me._ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_88, CType(88, Short))
        Me._ctlLine_88.Location = New System.Drawing.Point(307, 152)
        Me._ctlLine_88.Name = "_ctlLine_88"
        Me._ctlLine_88.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_88.TabIndex = 826
        Me._ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_89, CType(89, Short))
        Me._ctlLine_89.Location = New System.Drawing.Point(327, 152)
        Me._ctlLine_89.Name = "_ctlLine_89"
        Me._ctlLine_89.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_89.TabIndex = 827
        Me._ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_90, CType(90, Short))
        Me._ctlLine_90.Location = New System.Drawing.Point(403, 152)
        Me._ctlLine_90.Name = "_ctlLine_90"
        Me._ctlLine_90.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_90.TabIndex = 828
        Me._ctlLine_91.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_91, CType(91, Short))
        Me._ctlLine_91.Location = New System.Drawing.Point(403, 200)
        Me._ctlLine_91.Name = "_ctlLine_91"
        Me._ctlLine_91.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_91.TabIndex = 829
        Me._ctlLine_92.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_92, CType(92, Short))
        Me._ctlLine_92.Location = New System.Drawing.Point(423, 152)
        Me._ctlLine_92.Name = "_ctlLine_92"
        Me._ctlLine_92.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_92.TabIndex = 830
        Me._ctlLine_93.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_93, CType(93, Short))
        Me._ctlLine_93.Location = New System.Drawing.Point(528, 152)
        Me._ctlLine_93.Name = "_ctlLine_93"
        Me._ctlLine_93.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_93.TabIndex = 831
        Me._ctlLine_94.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_94, CType(94, Short))
        Me._ctlLine_94.Location = New System.Drawing.Point(528, 200)
        Me._ctlLine_94.Name = "_ctlLine_94"
        Me._ctlLine_94.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_94.TabIndex = 832
        Me._ctlLine_95.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_95, CType(95, Short))
        Me._ctlLine_95.Location = New System.Drawing.Point(547, 152)
        Me._ctlLine_95.Name = "_ctlLine_95"
        Me._ctlLine_95.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_95.TabIndex = 833
        Me._ctlLine_96.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_96, CType(96, Short))
        Me._ctlLine_96.Location = New System.Drawing.Point(634, 152)
        Me._ctlLine_96.Name = "_ctlLine_96"
        Me._ctlLine_96.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_96.TabIndex = 834
        Me._ctlLine_97.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_97, CType(97, Short))
        Me._ctlLine_97.Location = New System.Drawing.Point(634, 200)
        Me._ctlLine_97.Name = "_ctlLine_97"
        Me._ctlLine_97.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_97.TabIndex = 835
        Me._ctlLine_98.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_98, CType(98, Short))
        Me._ctlLine_98.Location = New System.Drawing.Point(653, 152)
        Me._ctlLine_98.Name = "_ctlLine_98"
        Me._ctlLine_98.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_98.TabIndex = 836
        Me._ctlLine_99.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_99, CType(99, Short))
        Me._ctlLine_99.Location = New System.Drawing.Point(5, 168)
        Me._ctlLine_99.Name = "_ctlLine_99"
        Me._ctlLine_99.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_99.TabIndex = 837
        Me._ctlLine_100.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_100, CType(100, Short))
        Me._ctlLine_100.Location = New System.Drawing.Point(29, 168)
        Me._ctlLine_100.Name = "_ctlLine_100"
        Me._ctlLine_100.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_100.TabIndex = 838
        Me._ctlLine_101.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_101, CType(101, Short))
        Me._ctlLine_101.Location = New System.Drawing.Point(96, 168)
        Me._ctlLine_101.Name = "_ctlLine_101"
        Me._ctlLine_101.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_101.TabIndex = 839
        Me._ctlLine_102.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_102, CType(102, Short))
        Me._ctlLine_102.Location = New System.Drawing.Point(115, 168)
        Me._ctlLine_102.Name = "_ctlLine_102"
        Me._ctlLine_102.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_102.TabIndex = 840
        Me._ctlLine_103.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_103, CType(103, Short))
        Me._ctlLine_103.Location = New System.Drawing.Point(154, 168)
        Me._ctlLine_103.Name = "_ctlLine_103"
        Me._ctlLine_103.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_103.TabIndex = 841
        Me._ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_104, CType(104, Short))
        Me._ctlLine_104.Location = New System.Drawing.Point(154, 168)
        Me._ctlLine_104.Name = "_ctlLine_104"
        Me._ctlLine_104.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_104.TabIndex = 842
        Me._ctlLine_105.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_105, CType(105, Short))
        Me._ctlLine_105.Location = New System.Drawing.Point(173, 168)
        Me._ctlLine_105.Name = "_ctlLine_105"
        Me._ctlLine_105.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_105.TabIndex = 843
        Me._ctlLine_106.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_106, CType(106, Short))
        Me._ctlLine_106.Location = New System.Drawing.Point(154, 184)
        Me._ctlLine_106.Name = "_ctlLine_106"
        Me._ctlLine_106.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_106.TabIndex = 844
        Me._ctlLine_107.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_107, CType(107, Short))
        Me._ctlLine_107.Location = New System.Drawing.Point(307, 168)
        Me._ctlLine_107.Name = "_ctlLine_107"
        Me._ctlLine_107.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_107.TabIndex = 845
        Me._ctlLine_108.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_108, CType(108, Short))
        Me._ctlLine_108.Location = New System.Drawing.Point(403, 168)
        Me._ctlLine_108.Name = "_ctlLine_108"
        Me._ctlLine_108.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_108.TabIndex = 846
        Me._ctlLine_109.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_109, CType(109, Short))
        Me._ctlLine_109.Location = New System.Drawing.Point(528, 168)
        Me._ctlLine_109.Name = "_ctlLine_109"
        Me._ctlLine_109.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_109.TabIndex = 847
        Me._ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_110, CType(110, Short))
        Me._ctlLine_110.Location = New System.Drawing.Point(538, 168)
        Me._ctlLine_110.Name = "_ctlLine_110"
        Me._ctlLine_110.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_110.TabIndex = 848
        Me._ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_111, CType(111, Short))
        Me._ctlLine_111.Location = New System.Drawing.Point(557, 168)
        Me._ctlLine_111.Name = "_ctlLine_111"
        Me._ctlLine_111.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_111.TabIndex = 849
        Me._ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_112, CType(112, Short))
        Me._ctlLine_112.Location = New System.Drawing.Point(634, 168)
        Me._ctlLine_112.Name = "_ctlLine_112"
        Me._ctlLine_112.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_112.TabIndex = 850
        Me._ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_113, CType(113, Short))
        Me._ctlLine_113.Location = New System.Drawing.Point(5, 184)
        Me._ctlLine_113.Name = "_ctlLine_113"
        Me._ctlLine_113.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_113.TabIndex = 851
        Me._ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_114, CType(114, Short))
        Me._ctlLine_114.Location = New System.Drawing.Point(96, 184)
        Me._ctlLine_114.Name = "_ctlLine_114"
        Me._ctlLine_114.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_114.TabIndex = 852
        Me._ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_115, CType(115, Short))
        Me._ctlLine_115.Location = New System.Drawing.Point(106, 184)
        Me._ctlLine_115.Name = "_ctlLine_115"
        Me._ctlLine_115.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_115.TabIndex = 853
        Me._ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_116, CType(116, Short))
        Me._ctlLine_116.Location = New System.Drawing.Point(125, 184)
        Me._ctlLine_116.Name = "_ctlLine_116"
        Me._ctlLine_116.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_116.TabIndex = 854
        Me._ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_117, CType(117, Short))
        Me._ctlLine_117.Location = New System.Drawing.Point(211, 184)
        Me._ctlLine_117.Name = "_ctlLine_117"
        Me._ctlLine_117.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_117.TabIndex = 855
        Me._ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_118, CType(118, Short))
        Me._ctlLine_118.Location = New System.Drawing.Point(211, 184)
        Me._ctlLine_118.Name = "_ctlLine_118"
        Me._ctlLine_118.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_118.TabIndex = 856
        Me._ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_119, CType(119, Short))
        Me._ctlLine_119.Location = New System.Drawing.Point(307, 184)
        Me._ctlLine_119.Name = "_ctlLine_119"
        Me._ctlLine_119.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_119.TabIndex = 857
        Me._ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_120, CType(120, Short))
        Me._ctlLine_120.Location = New System.Drawing.Point(307, 184)
        Me._ctlLine_120.Name = "_ctlLine_120"
        Me._ctlLine_120.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_120.TabIndex = 858
        Me._ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_121, CType(121, Short))
        Me._ctlLine_121.Location = New System.Drawing.Point(327, 184)
        Me._ctlLine_121.Name = "_ctlLine_121"
        Me._ctlLine_121.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_121.TabIndex = 859
        Me._ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_122, CType(122, Short))
        Me._ctlLine_122.Location = New System.Drawing.Point(418, 182)
        Me._ctlLine_122.Name = "_ctlLine_122"
        Me._ctlLine_122.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_122.TabIndex = 860
        Me._ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_123, CType(123, Short))
        Me._ctlLine_123.Location = New System.Drawing.Point(538, 184)
        Me._ctlLine_123.Name = "_ctlLine_123"
        Me._ctlLine_123.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_123.TabIndex = 861
        Me._ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_124, CType(124, Short))
        Me._ctlLine_124.Location = New System.Drawing.Point(643, 184)
        Me._ctlLine_124.Name = "_ctlLine_124"
        Me._ctlLine_124.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_124.TabIndex = 862
        Me._ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_125, CType(125, Short))
        Me._ctlLine_125.Location = New System.Drawing.Point(643, 184)
        Me._ctlLine_125.Name = "_ctlLine_125"
        Me._ctlLine_125.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_125.TabIndex = 863
        Me._ctlLine_126.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_126, CType(126, Short))
        Me._ctlLine_126.Location = New System.Drawing.Point(643, 232)
        Me._ctlLine_126.Name = "_ctlLine_126"
        Me._ctlLine_126.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_126.TabIndex = 864
        Me._ctlLine_127.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_127, CType(127, Short))
        Me._ctlLine_127.Location = New System.Drawing.Point(658, 182)
        Me._ctlLine_127.Name = "_ctlLine_127"
        Me._ctlLine_127.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_127.TabIndex = 865
        Me._ctlLine_128.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_128, CType(128, Short))
        Me._ctlLine_128.Location = New System.Drawing.Point(663, 184)
        Me._ctlLine_128.Name = "_ctlLine_128"
        Me._ctlLine_128.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_128.TabIndex = 866
        Me._ctlLine_129.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_129, CType(129, Short))
        Me._ctlLine_129.Location = New System.Drawing.Point(663, 232)
        Me._ctlLine_129.Name = "_ctlLine_129"
        Me._ctlLine_129.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_129.TabIndex = 867
        Me._ctlLine_130.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_130, CType(130, Short))
        Me._ctlLine_130.Location = New System.Drawing.Point(5, 200)
        Me._ctlLine_130.Name = "_ctlLine_130"
        Me._ctlLine_130.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_130.TabIndex = 868
        Me._ctlLine_131.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_131, CType(131, Short))
        Me._ctlLine_131.Location = New System.Drawing.Point(106, 200)
        Me._ctlLine_131.Name = "_ctlLine_131"
        Me._ctlLine_131.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_131.TabIndex = 869
        Me._ctlLine_132.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_132, CType(132, Short))
        Me._ctlLine_132.Location = New System.Drawing.Point(307, 200)
        Me._ctlLine_132.Name = "_ctlLine_132"
        Me._ctlLine_132.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_132.TabIndex = 870
        Me._ctlLine_133.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_133, CType(133, Short))
        Me._ctlLine_133.Location = New System.Drawing.Point(418, 198)
        Me._ctlLine_133.Name = "_ctlLine_133"
        Me._ctlLine_133.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_133.TabIndex = 871
        Me._ctlLine_134.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_134, CType(134, Short))
        Me._ctlLine_134.Location = New System.Drawing.Point(538, 200)
        Me._ctlLine_134.Name = "_ctlLine_134"
        Me._ctlLine_134.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_134.TabIndex = 872
        Me._ctlLine_135.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_135, CType(135, Short))
        Me._ctlLine_135.Location = New System.Drawing.Point(643, 200)
        Me._ctlLine_135.Name = "_ctlLine_135"
        Me._ctlLine_135.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_135.TabIndex = 873
        Me._ctlLine_136.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_136, CType(136, Short))
        Me._ctlLine_136.Location = New System.Drawing.Point(5, 216)
        Me._ctlLine_136.Name = "_ctlLine_136"
        Me._ctlLine_136.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_136.TabIndex = 874
        Me._ctlLine_137.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_137, CType(137, Short))
        Me._ctlLine_137.Location = New System.Drawing.Point(106, 216)
        Me._ctlLine_137.Name = "_ctlLine_137"
        Me._ctlLine_137.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_137.TabIndex = 875
        Me._ctlLine_138.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_138, CType(138, Short))
        Me._ctlLine_138.Location = New System.Drawing.Point(211, 216)
        Me._ctlLine_138.Name = "_ctlLine_138"
        Me._ctlLine_138.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_138.TabIndex = 876
        Me._ctlLine_139.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_139, CType(139, Short))
        Me._ctlLine_139.Location = New System.Drawing.Point(211, 216)
        Me._ctlLine_139.Name = "_ctlLine_139"
        Me._ctlLine_139.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_139.TabIndex = 877
        Me._ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_140, CType(140, Short))
        Me._ctlLine_140.Location = New System.Drawing.Point(307, 216)
        Me._ctlLine_140.Name = "_ctlLine_140"
        Me._ctlLine_140.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_140.TabIndex = 878
        Me._ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_141, CType(141, Short))
        Me._ctlLine_141.Location = New System.Drawing.Point(307, 216)
        Me._ctlLine_141.Name = "_ctlLine_141"
        Me._ctlLine_141.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_141.TabIndex = 879
        Me._ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_142, CType(142, Short))
        Me._ctlLine_142.Location = New System.Drawing.Point(327, 216)
        Me._ctlLine_142.Name = "_ctlLine_142"
        Me._ctlLine_142.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_142.TabIndex = 880
        Me._ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_143, CType(143, Short))
        Me._ctlLine_143.Location = New System.Drawing.Point(538, 216)
        Me._ctlLine_143.Name = "_ctlLine_143"
        Me._ctlLine_143.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_143.TabIndex = 881
        Me._ctlLine_144.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_144, CType(144, Short))
        Me._ctlLine_144.Location = New System.Drawing.Point(643, 216)
        Me._ctlLine_144.Name = "_ctlLine_144"
        Me._ctlLine_144.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_144.TabIndex = 882
        Me._ctlLine_145.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_145, CType(145, Short))
        Me._ctlLine_145.Location = New System.Drawing.Point(10, 230)
        Me._ctlLine_145.Name = "_ctlLine_145"
        Me._ctlLine_145.Size = New System.Drawing.Size(39, 1)
        Me._ctlLine_145.TabIndex = 883
        Me._ctlLine_146.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_146, CType(146, Short))
        Me._ctlLine_146.Location = New System.Drawing.Point(106, 232)
        Me._ctlLine_146.Name = "_ctlLine_146"
        Me._ctlLine_146.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_146.TabIndex = 884
        Me._ctlLine_147.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_147, CType(147, Short))
        Me._ctlLine_147.Location = New System.Drawing.Point(139, 230)
        Me._ctlLine_147.Name = "_ctlLine_147"
        Me._ctlLine_147.Size = New System.Drawing.Size(68, 1)
        Me._ctlLine_147.TabIndex = 885
        Me._ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_148, CType(148, Short))
        Me._ctlLine_148.Location = New System.Drawing.Point(307, 232)
        Me._ctlLine_148.Name = "_ctlLine_148"
        Me._ctlLine_148.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_148.TabIndex = 886
        Me._ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_149, CType(149, Short))
        Me._ctlLine_149.Location = New System.Drawing.Point(643, 232)
        Me._ctlLine_149.Name = "_ctlLine_149"
        Me._ctlLine_149.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_149.TabIndex = 887
        Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_150, CType(150, Short))
        Me._ctlLine_150.Location = New System.Drawing.Point(5, 248)
        Me._ctlLine_150.Name = "_ctlLine_150"
        Me._ctlLine_150.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_150.TabIndex = 888
        Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_151, CType(151, Short))
        Me._ctlLine_151.Location = New System.Drawing.Point(5, 248)
        Me._ctlLine_151.Name = "_ctlLine_151"
        Me._ctlLine_151.Size = New System.Drawing.Size(92, 1)
        Me._ctlLine_151.TabIndex = 889
        Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_152, CType(152, Short))
        Me._ctlLine_152.Location = New System.Drawing.Point(96, 248)
        Me._ctlLine_152.Name = "_ctlLine_152"
        Me._ctlLine_152.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_152.TabIndex = 890
        Me._ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_153, CType(153, Short))
        Me._ctlLine_153.Location = New System.Drawing.Point(211, 248)
        Me._ctlLine_153.Name = "_ctlLine_153"
        Me._ctlLine_153.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_153.TabIndex = 891
        Me._ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_154, CType(154, Short))
        Me._ctlLine_154.Location = New System.Drawing.Point(307, 248)
        Me._ctlLine_154.Name = "_ctlLine_154"
        Me._ctlLine_154.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_154.TabIndex = 892
        Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_155, CType(155, Short))
        Me._ctlLine_155.Location = New System.Drawing.Point(403, 248)
        Me._ctlLine_155.Name = "_ctlLine_155"
        Me._ctlLine_155.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_155.TabIndex = 893
        Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_156, CType(156, Short))
        Me._ctlLine_156.Location = New System.Drawing.Point(528, 248)
        Me._ctlLine_156.Name = "_ctlLine_156"
        Me._ctlLine_156.Size = New System.Drawing.Size(106, 1)
        Me._ctlLine_156.TabIndex = 894
        Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_157, CType(157, Short))
        Me._ctlLine_157.Location = New System.Drawing.Point(586, 248)
        Me._ctlLine_157.Name = "_ctlLine_157"
        Me._ctlLine_157.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_157.TabIndex = 895
        Me._ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_158, CType(158, Short))
        Me._ctlLine_158.Location = New System.Drawing.Point(605, 248)
        Me._ctlLine_158.Name = "_ctlLine_158"
        Me._ctlLine_158.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_158.TabIndex = 896
        Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_159, CType(159, Short))
        Me._ctlLine_159.Location = New System.Drawing.Point(634, 248)
        Me._ctlLine_159.Name = "_ctlLine_159"
        Me._ctlLine_159.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_159.TabIndex = 897
        Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_160, CType(160, Short))
        Me._ctlLine_160.Location = New System.Drawing.Point(586, 264)
        Me._ctlLine_160.Name = "_ctlLine_160"
        Me._ctlLine_160.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_160.TabIndex = 898
        Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_161, CType(161, Short))
        Me._ctlLine_161.Location = New System.Drawing.Point(658, 262)
        Me._ctlLine_161.Name = "_ctlLine_161"
        Me._ctlLine_161.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_161.TabIndex = 899
        Me._ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_162, CType(162, Short))
        Me._ctlLine_162.Location = New System.Drawing.Point(5, 296)
        Me._ctlLine_162.Name = "_ctlLine_162"
        Me._ctlLine_162.Size = New System.Drawing.Size(581, 1)
        Me._ctlLine_162.TabIndex = 900
        Me._ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_163, CType(163, Short))
        Me._ctlLine_163.Location = New System.Drawing.Point(586, 296)
        Me._ctlLine_163.Name = "_ctlLine_163"
        Me._ctlLine_163.Size = New System.Drawing.Size(188, 1)
        Me._ctlLine_163.TabIndex = 901
        Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_164, CType(164, Short))
        Me._ctlLine_164.Location = New System.Drawing.Point(586, 294)
        Me._ctlLine_164.Name = "_ctlLine_164"
        Me._ctlLine_164.Size = New System.Drawing.Size(34, 1)
        Me._ctlLine_164.TabIndex = 902
        Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_165, CType(165, Short))
        Me._ctlLine_165.Location = New System.Drawing.Point(639, 294)
        Me._ctlLine_165.Name = "_ctlLine_165"
        Me._ctlLine_165.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_165.TabIndex = 903
        Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_166, CType(166, Short))
        Me._ctlLine_166.Location = New System.Drawing.Point(687, 294)
        Me._ctlLine_166.Name = "_ctlLine_166"
        Me._ctlLine_166.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_166.TabIndex = 904
        Me._ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_167, CType(167, Short))
        Me._ctlLine_167.Location = New System.Drawing.Point(735, 294)
        Me._ctlLine_167.Name = "_ctlLine_167"
        Me._ctlLine_167.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_167.TabIndex = 905
        Me._ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_168, CType(168, Short))
        Me._ctlLine_168.Location = New System.Drawing.Point(5, 408)
        Me._ctlLine_168.Name = "_ctlLine_168"
        Me._ctlLine_168.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_168.TabIndex = 906
        Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_169, CType(169, Short))
        Me._ctlLine_169.Location = New System.Drawing.Point(5, 408)
        Me._ctlLine_169.Name = "_ctlLine_169"
        Me._ctlLine_169.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_169.TabIndex = 907
        Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_170, CType(170, Short))
        Me._ctlLine_170.Location = New System.Drawing.Point(173, 408)
        Me._ctlLine_170.Name = "_ctlLine_170"
        Me._ctlLine_170.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_170.TabIndex = 908
        Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_171, CType(171, Short))
        Me._ctlLine_171.Location = New System.Drawing.Point(274, 408)
        Me._ctlLine_171.Name = "_ctlLine_171"
        Me._ctlLine_171.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_171.TabIndex = 909
        Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_172, CType(172, Short))
        Me._ctlLine_172.Location = New System.Drawing.Point(485, 408)
        Me._ctlLine_172.Name = "_ctlLine_172"
        Me._ctlLine_172.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_172.TabIndex = 910
        Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_173, CType(173, Short))
        Me._ctlLine_173.Location = New System.Drawing.Point(533, 408)
        Me._ctlLine_173.Name = "_ctlLine_173"
        Me._ctlLine_173.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_173.TabIndex = 911
        Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_174, CType(174, Short))
        Me._ctlLine_174.Location = New System.Drawing.Point(581, 408)
        Me._ctlLine_174.Name = "_ctlLine_174"
        Me._ctlLine_174.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_174.TabIndex = 912
        Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_175, CType(175, Short))
        Me._ctlLine_175.Location = New System.Drawing.Point(629, 408)
        Me._ctlLine_175.Name = "_ctlLine_175"
        Me._ctlLine_175.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_175.TabIndex = 913
        Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_176, CType(176, Short))
        Me._ctlLine_176.Location = New System.Drawing.Point(682, 408)
        Me._ctlLine_176.Name = "_ctlLine_176"
        Me._ctlLine_176.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_176.TabIndex = 914
        Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_177, CType(177, Short))
        Me._ctlLine_177.Location = New System.Drawing.Point(231, 424)
        Me._ctlLine_177.Name = "_ctlLine_177"
        Me._ctlLine_177.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_177.TabIndex = 915
        Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_178, CType(178, Short))
        Me._ctlLine_178.Location = New System.Drawing.Point(5, 440)
        Me._ctlLine_178.Name = "_ctlLine_178"
        Me._ctlLine_178.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_178.TabIndex = 916
        Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_179, CType(179, Short))
        Me._ctlLine_179.Location = New System.Drawing.Point(5, 440)
        Me._ctlLine_179.Name = "_ctlLine_179"
        Me._ctlLine_179.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_179.TabIndex = 917
        Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_180, CType(180, Short))
        Me._ctlLine_180.Location = New System.Drawing.Point(5, 488)
        Me._ctlLine_180.Name = "_ctlLine_180"
        Me._ctlLine_180.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_180.TabIndex = 918
        Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_181, CType(181, Short))
        Me._ctlLine_181.Location = New System.Drawing.Point(173, 440)
        Me._ctlLine_181.Name = "_ctlLine_181"
        Me._ctlLine_181.Size = New System.Drawing.Size(101, 1)
        Me._ctlLine_181.TabIndex = 919
        Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_182, CType(182, Short))
        Me._ctlLine_182.Location = New System.Drawing.Point(269, 440)
        Me._ctlLine_182.Name = "_ctlLine_182"
        Me._ctlLine_182.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_182.TabIndex = 920
        Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_183, CType(183, Short))
        Me._ctlLine_183.Location = New System.Drawing.Point(269, 440)
        Me._ctlLine_183.Name = "_ctlLine_183"
        Me._ctlLine_183.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_183.TabIndex = 921
        Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_184, CType(184, Short))
        Me._ctlLine_184.Location = New System.Drawing.Point(274, 440)
        Me._ctlLine_184.Name = "_ctlLine_184"
        Me._ctlLine_184.Size = New System.Drawing.Size(212, 1)
        Me._ctlLine_184.TabIndex = 922
        Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_185, CType(185, Short))
        Me._ctlLine_185.Location = New System.Drawing.Point(327, 440)
        Me._ctlLine_185.Name = "_ctlLine_185"
        Me._ctlLine_185.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_185.TabIndex = 923
        Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_186, CType(186, Short))
        Me._ctlLine_186.Location = New System.Drawing.Point(384, 440)
        Me._ctlLine_186.Name = "_ctlLine_186"
        Me._ctlLine_186.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_186.TabIndex = 924
        Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_187, CType(187, Short))
        Me._ctlLine_187.Location = New System.Drawing.Point(485, 440)
        Me._ctlLine_187.Name = "_ctlLine_187"
        Me._ctlLine_187.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_187.TabIndex = 925
        Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_188, CType(188, Short))
        Me._ctlLine_188.Location = New System.Drawing.Point(485, 440)
        Me._ctlLine_188.Name = "_ctlLine_188"
        Me._ctlLine_188.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_188.TabIndex = 926
        Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_189, CType(189, Short))
        Me._ctlLine_189.Location = New System.Drawing.Point(533, 440)
        Me._ctlLine_189.Name = "_ctlLine_189"
        Me._ctlLine_189.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_189.TabIndex = 927
        Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_190, CType(190, Short))
        Me._ctlLine_190.Location = New System.Drawing.Point(581, 440)
        Me._ctlLine_190.Name = "_ctlLine_190"
        Me._ctlLine_190.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_190.TabIndex = 928
        Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_191, CType(191, Short))
        Me._ctlLine_191.Location = New System.Drawing.Point(629, 440)
        Me._ctlLine_191.Name = "_ctlLine_191"
        Me._ctlLine_191.Size = New System.Drawing.Size(53, 1)
        Me._ctlLine_191.TabIndex = 929
    End Sub
#End Region
End Class
