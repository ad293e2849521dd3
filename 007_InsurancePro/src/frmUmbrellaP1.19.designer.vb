Partial Class frmUmbrellaP1
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        _ctlLine_29.Location = New System.Drawing.Point(304, 55)
        _ctlLine_29.Name = "_ctlLine_29"
        _ctlLine_29.Size = New System.Drawing.Size(1, 16)
        _ctlLine_29.TabIndex = 788
        '
        '_ctlLine_30
        '
        _ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_30, CType(30, Short))
        _ctlLine_30.Location = New System.Drawing.Point(64, 71)
        _ctlLine_30.Name = "_ctlLine_30"
        _ctlLine_30.Size = New System.Drawing.Size(240, 1)
        _ctlLine_30.TabIndex = 789
        '
        '_ctlLine_31
        '
        _ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_31, CType(31, Short))
        _ctlLine_31.Location = New System.Drawing.Point(64, 55)
        _ctlLine_31.Name = "_ctlLine_31"
        _ctlLine_31.Size = New System.Drawing.Size(240, 1)
        _ctlLine_31.TabIndex = 790
        '
        '_ctlLine_32
        '
        _ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_32, CType(32, Short))
        _ctlLine_32.Location = New System.Drawing.Point(304, 87)
        _ctlLine_32.Name = "_ctlLine_32"
        _ctlLine_32.Size = New System.Drawing.Size(87, 1)
        _ctlLine_32.TabIndex = 791
        '
        '_ctlLine_33
        '
        _ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_33, CType(33, Short))
        _ctlLine_33.Location = New System.Drawing.Point(304, 87)
        _ctlLine_33.Name = "_ctlLine_33"
        _ctlLine_33.Size = New System.Drawing.Size(1, 32)
        _ctlLine_33.TabIndex = 792
        '
        '_ctlLine_34
        '
        _ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_34, CType(34, Short))
        _ctlLine_34.Location = New System.Drawing.Point(391, 87)
        _ctlLine_34.Name = "_ctlLine_34"
        _ctlLine_34.Size = New System.Drawing.Size(1, 32)
        _ctlLine_34.TabIndex = 793
        '
        '_ctlLine_35
        '
        _ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_35, CType(35, Short))
        _ctlLine_35.Location = New System.Drawing.Point(304, 119)
        _ctlLine_35.Name = "_ctlLine_35"
        _ctlLine_35.Size = New System.Drawing.Size(87, 1)
        _ctlLine_35.TabIndex = 794
        '
        '_ctlLine_36
        '
        _ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_36, CType(36, Short))
        _ctlLine_36.Location = New System.Drawing.Point(391, 87)
        _ctlLine_36.Name = "_ctlLine_36"
        _ctlLine_36.Size = New System.Drawing.Size(87, 1)
        _ctlLine_36.TabIndex = 795
        '
        '_ctlLine_37
        '
        _ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_37, CType(37, Short))
        _ctlLine_37.Location = New System.Drawing.Point(391, 87)
        _ctlLine_37.Name = "_ctlLine_37"
        _ctlLine_37.Size = New System.Drawing.Size(1, 32)
        _ctlLine_37.TabIndex = 796
        '
        '_ctlLine_38
        '
        _ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_38, CType(38, Short))
        _ctlLine_38.Location = New System.Drawing.Point(477, 87)
        _ctlLine_38.Name = "_ctlLine_38"
        _ctlLine_38.Size = New System.Drawing.Size(1, 32)
        _ctlLine_38.TabIndex = 797
        '
        '_ctlLine_39
        '
        _ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_39, CType(39, Short))
        _ctlLine_39.Location = New System.Drawing.Point(391, 119)
        _ctlLine_39.Name = "_ctlLine_39"
        _ctlLine_39.Size = New System.Drawing.Size(87, 1)
        _ctlLine_39.TabIndex = 798
        '
        '_ctlLine_40
        '
        _ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_40, CType(40, Short))
        _ctlLine_40.Location = New System.Drawing.Point(477, 87)
        _ctlLine_40.Name = "_ctlLine_40"
        _ctlLine_40.Size = New System.Drawing.Size(87, 1)
        _ctlLine_40.TabIndex = 799
        '
        '_ctlLine_41
        '
        _ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_41, CType(41, Short))
        _ctlLine_41.Location = New System.Drawing.Point(477, 87)
        _ctlLine_41.Name = "_ctlLine_41"
        _ctlLine_41.Size = New System.Drawing.Size(1, 32)
        _ctlLine_41.TabIndex = 800
        '
        '_ctlLine_42
        '
        _ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_42, CType(42, Short))
        _ctlLine_42.Location = New System.Drawing.Point(564, 87)
        _ctlLine_42.Name = "_ctlLine_42"
        _ctlLine_42.Size = New System.Drawing.Size(1, 32)
        _ctlLine_42.TabIndex = 801
        '
        '_ctlLine_43
        '
        _ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_43, CType(43, Short))
        _ctlLine_43.Location = New System.Drawing.Point(477, 119)
        _ctlLine_43.Name = "_ctlLine_43"
        _ctlLine_43.Size = New System.Drawing.Size(87, 1)
        _ctlLine_43.TabIndex = 802
        '
        '_ctlLine_44
        '
        _ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_44, CType(44, Short))
        _ctlLine_44.Location = New System.Drawing.Point(496, 87)
        _ctlLine_44.Name = "_ctlLine_44"
        _ctlLine_44.Size = New System.Drawing.Size(1, 32)
        _ctlLine_44.TabIndex = 803
        '
        '_ctlLine_45
        '
        _ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_45, CType(45, Short))
        _ctlLine_45.Location = New System.Drawing.Point(564, 87)
        _ctlLine_45.Name = "_ctlLine_45"
        _ctlLine_45.Size = New System.Drawing.Size(154, 1)
        _ctlLine_45.TabIndex = 804
        '
        '_ctlLine_46
        '
        _ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_46, CType(46, Short))
        _ctlLine_46.Location = New System.Drawing.Point(564, 87)
        _ctlLine_46.Name = "_ctlLine_46"
        _ctlLine_46.Size = New System.Drawing.Size(1, 32)
        _ctlLine_46.TabIndex = 805
        '
        '_ctlLine_47
        '
        _ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_47, CType(47, Short))
        _ctlLine_47.Location = New System.Drawing.Point(717, 87)
        _ctlLine_47.Name = "_ctlLine_47"
        _ctlLine_47.Size = New System.Drawing.Size(1, 32)
        _ctlLine_47.TabIndex = 806
        '
        '_ctlLine_48
        '
        _ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_48, CType(48, Short))
        _ctlLine_48.Location = New System.Drawing.Point(564, 119)
        _ctlLine_48.Name = "_ctlLine_48"
        _ctlLine_48.Size = New System.Drawing.Size(154, 1)
        _ctlLine_48.TabIndex = 807
        '
        '_ctlLine_49
        '
        _ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_49, CType(49, Short))
        _ctlLine_49.Location = New System.Drawing.Point(717, 87)
        _ctlLine_49.Name = "_ctlLine_49"
        _ctlLine_49.Size = New System.Drawing.Size(53, 1)
        _ctlLine_49.TabIndex = 808
        '
        '_ctlLine_50
        '
        _ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_50, CType(50, Short))
        _ctlLine_50.Location = New System.Drawing.Point(717, 87)
        _ctlLine_50.Name = "_ctlLine_50"
        _ctlLine_50.Size = New System.Drawing.Size(1, 32)
        _ctlLine_50.TabIndex = 809
        '
        '_ctlLine_51
        '
        _ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_51, CType(51, Short))
        _ctlLine_51.Location = New System.Drawing.Point(770, 87)
        _ctlLine_51.Name = "_ctlLine_51"
        _ctlLine_51.Size = New System.Drawing.Size(1, 32)
        _ctlLine_51.TabIndex = 810
        '
        '_ctlLine_52
        '
        _ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_52, CType(52, Short))
        _ctlLine_52.Location = New System.Drawing.Point(717, 119)
        _ctlLine_52.Name = "_ctlLine_52"
        _ctlLine_52.Size = New System.Drawing.Size(53, 1)
        _ctlLine_52.TabIndex = 811
        '
        '_ctlLine_53
        '
        _ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_53, CType(53, Short))
        _ctlLine_53.Location = New System.Drawing.Point(477, 103)
        _ctlLine_53.Name = "_ctlLine_53"
        _ctlLine_53.Size = New System.Drawing.Size(20, 1)
        _ctlLine_53.TabIndex = 812
        '
        '_ctlLine_54
        '
        _ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_54, CType(54, Short))
        _ctlLine_54.Location = New System.Drawing.Point(2, 135)
        _ctlLine_54.Name = "_ctlLine_54"
        _ctlLine_54.Size = New System.Drawing.Size(303, 1)
        _ctlLine_54.TabIndex = 813
        '
        '_ctlLine_55
        '
        _ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_55, CType(55, Short))
        _ctlLine_55.Location = New System.Drawing.Point(2, 135)
        _ctlLine_55.Name = "_ctlLine_55"
        _ctlLine_55.Size = New System.Drawing.Size(1, 17)
        _ctlLine_55.TabIndex = 814
        '
        '_ctlLine_56
        '
        _ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_56, CType(56, Short))
        _ctlLine_56.Location = New System.Drawing.Point(127, 135)
        _ctlLine_56.Name = "_ctlLine_56"
        _ctlLine_56.Size = New System.Drawing.Size(1, 17)
        _ctlLine_56.TabIndex = 815
        '
        '_ctlLine_57
        '
        _ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_57, CType(57, Short))
        _ctlLine_57.Location = New System.Drawing.Point(2, 151)
        _ctlLine_57.Name = "_ctlLine_57"
        _ctlLine_57.Size = New System.Drawing.Size(1, 16)
        _ctlLine_57.TabIndex = 816
        '
        '_ctlLine_58
        '
        _ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_58, CType(58, Short))
        _ctlLine_58.Location = New System.Drawing.Point(2, 151)
        _ctlLine_58.Name = "_ctlLine_58"
        _ctlLine_58.Size = New System.Drawing.Size(125, 1)
        _ctlLine_58.TabIndex = 817
        '
        '_ctlLine_59
        '
        _ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_59, CType(59, Short))
        _ctlLine_59.Location = New System.Drawing.Point(127, 151)
        _ctlLine_59.Name = "_ctlLine_59"
        _ctlLine_59.Size = New System.Drawing.Size(178, 1)
        _ctlLine_59.TabIndex = 818
        '
        '_ctlLine_60
        '
        _ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_60, CType(60, Short))
        _ctlLine_60.Location = New System.Drawing.Point(2, 167)
        _ctlLine_60.Name = "_ctlLine_60"
        _ctlLine_60.Size = New System.Drawing.Size(303, 1)
        _ctlLine_60.TabIndex = 819
        '
        '_ctlLine_61
        '
        _ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_61, CType(61, Short))
        _ctlLine_61.Location = New System.Drawing.Point(2, 183)
        _ctlLine_61.Name = "_ctlLine_61"
        _ctlLine_61.Size = New System.Drawing.Size(768, 1)
        _ctlLine_61.TabIndex = 820
        '
        '_ctlLine_62
        '
        _ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_62, CType(62, Short))
        _ctlLine_62.Location = New System.Drawing.Point(2, 183)
        _ctlLine_62.Name = "_ctlLine_62"
        _ctlLine_62.Size = New System.Drawing.Size(1, 48)
        _ctlLine_62.TabIndex = 821
        '
        '_ctlLine_63
        '
        _ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_63, CType(63, Short))
        _ctlLine_63.Location = New System.Drawing.Point(2, 231)
        _ctlLine_63.Name = "_ctlLine_63"
        _ctlLine_63.Size = New System.Drawing.Size(1, 17)
        _ctlLine_63.TabIndex = 822
        '
        '_ctlLine_64
        '
        _ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_64, CType(64, Short))
        _ctlLine_64.Location = New System.Drawing.Point(768, 183)
        _ctlLine_64.Name = "_ctlLine_64"
        _ctlLine_64.Size = New System.Drawing.Size(1, 48)
        _ctlLine_64.TabIndex = 823
        '
        '_ctlLine_65
        '
        _ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_65, CType(65, Short))
        _ctlLine_65.Location = New System.Drawing.Point(768, 231)
        _ctlLine_65.Name = "_ctlLine_65"
        _ctlLine_65.Size = New System.Drawing.Size(1, 17)
        _ctlLine_65.TabIndex = 824
        '
        '_ctlLine_66
        '
        _ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_66, CType(66, Short))
        _ctlLine_66.Location = New System.Drawing.Point(2, 247)
        _ctlLine_66.Name = "_ctlLine_66"
        _ctlLine_66.Size = New System.Drawing.Size(768, 1)
        _ctlLine_66.TabIndex = 825
        '
        '_ctlLine_67
        '
        _ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_67, CType(67, Short))
        _ctlLine_67.Location = New System.Drawing.Point(271, 183)
        _ctlLine_67.Name = "_ctlLine_67"
        _ctlLine_67.Size = New System.Drawing.Size(1, 17)
        _ctlLine_67.TabIndex = 826
        '
        '_ctlLine_68
        '
        _ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_68, CType(68, Short))
        _ctlLine_68.Location = New System.Drawing.Point(549, 183)
        _ctlLine_68.Name = "_ctlLine_68"
        _ctlLine_68.Size = New System.Drawing.Size(1, 17)
        _ctlLine_68.TabIndex = 827
        '
        '_ctlLine_69
        '
        _ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_69, CType(69, Short))
        _ctlLine_69.Location = New System.Drawing.Point(2, 199)
        _ctlLine_69.Name = "_ctlLine_69"
        _ctlLine_69.Size = New System.Drawing.Size(768, 1)
        _ctlLine_69.TabIndex = 828
        '
        '_ctlLine_70
        '
        _ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_70, CType(70, Short))
        _ctlLine_70.Location = New System.Drawing.Point(2, 199)
        _ctlLine_70.Name = "_ctlLine_70"
        _ctlLine_70.Size = New System.Drawing.Size(1, 32)
        _ctlLine_70.TabIndex = 829
        '
        '_ctlLine_71
        '
        _ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_71, CType(71, Short))
        _ctlLine_71.Location = New System.Drawing.Point(2, 199)
        _ctlLine_71.Name = "_ctlLine_71"
        _ctlLine_71.Size = New System.Drawing.Size(1, 32)
        _ctlLine_71.TabIndex = 830
        '
        '_ctlLine_72
        '
        _ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_72, CType(72, Short))
        _ctlLine_72.Location = New System.Drawing.Point(26, 199)
        _ctlLine_72.Name = "_ctlLine_72"
        _ctlLine_72.Size = New System.Drawing.Size(1, 32)
        _ctlLine_72.TabIndex = 831
        '
        '_ctlLine_73
        '
        _ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_73, CType(73, Short))
        _ctlLine_73.Location = New System.Drawing.Point(108, 199)
        _ctlLine_73.Name = "_ctlLine_73"
        _ctlLine_73.Size = New System.Drawing.Size(1, 32)
        _ctlLine_73.TabIndex = 832
        '
        '_ctlLine_74
        '
        _ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_74, CType(74, Short))
        _ctlLine_74.Location = New System.Drawing.Point(271, 199)
        _ctlLine_74.Name = "_ctlLine_74"
        _ctlLine_74.Size = New System.Drawing.Size(1, 32)
        _ctlLine_74.TabIndex = 833
        '
        '_ctlLine_75
        '
        _ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_75, CType(75, Short))
        _ctlLine_75.Location = New System.Drawing.Point(549, 199)
        _ctlLine_75.Name = "_ctlLine_75"
        _ctlLine_75.Size = New System.Drawing.Size(1, 32)
        _ctlLine_75.TabIndex = 834
        '
        '_ctlLine_76
        '
        _ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_76, CType(76, Short))
        _ctlLine_76.Location = New System.Drawing.Point(2, 215)
        _ctlLine_76.Name = "_ctlLine_76"
        _ctlLine_76.Size = New System.Drawing.Size(24, 1)
        _ctlLine_76.TabIndex = 835
        '
        '_ctlLine_77
        '
        _ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_77, CType(77, Short))
        _ctlLine_77.Location = New System.Drawing.Point(2, 231)
        _ctlLine_77.Name = "_ctlLine_77"
        _ctlLine_77.Size = New System.Drawing.Size(1, 17)
        _ctlLine_77.TabIndex = 836
        '
        '_ctlLine_78
        '
        _ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_78, CType(78, Short))
        _ctlLine_78.Location = New System.Drawing.Point(2, 231)
        _ctlLine_78.Name = "_ctlLine_78"
        _ctlLine_78.Size = New System.Drawing.Size(106, 1)
        _ctlLine_78.TabIndex = 837
        '
        '_ctlLine_79
        '
        _ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_79, CType(79, Short))
        _ctlLine_79.Location = New System.Drawing.Point(108, 231)
        _ctlLine_79.Name = "_ctlLine_79"
        _ctlLine_79.Size = New System.Drawing.Size(164, 1)
        _ctlLine_79.TabIndex = 838
        '
        '_ctlLine_80
        '
        _ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_80, CType(80, Short))
        _ctlLine_80.Location = New System.Drawing.Point(271, 231)
        _ctlLine_80.Name = "_ctlLine_80"
        _ctlLine_80.Size = New System.Drawing.Size(1, 17)
        _ctlLine_80.TabIndex = 839
        '
        '_ctlLine_81
        '
        _ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_81, CType(81, Short))
        _ctlLine_81.Location = New System.Drawing.Point(271, 231)
        _ctlLine_81.Name = "_ctlLine_81"
        _ctlLine_81.Size = New System.Drawing.Size(279, 1)
        _ctlLine_81.TabIndex = 840
        '
        '_ctlLine_82
        '
        _ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_82, CType(82, Short))
        _ctlLine_82.Location = New System.Drawing.Point(549, 231)
        _ctlLine_82.Name = "_ctlLine_82"
        _ctlLine_82.Size = New System.Drawing.Size(1, 17)
        _ctlLine_82.TabIndex = 841
        '
        '_ctlLine_83
        '
        _ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_83, CType(83, Short))
        _ctlLine_83.Location = New System.Drawing.Point(549, 231)
        _ctlLine_83.Name = "_ctlLine_83"
        _ctlLine_83.Size = New System.Drawing.Size(221, 1)
        _ctlLine_83.TabIndex = 842
        '
        '_ctlLine_84
        '
        _ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_84, CType(84, Short))
        _ctlLine_84.Location = New System.Drawing.Point(679, 231)
        _ctlLine_84.Name = "_ctlLine_84"
        _ctlLine_84.Size = New System.Drawing.Size(1, 17)
        _ctlLine_84.TabIndex = 843
        '
        '_ctlLine_85
        '
        _ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_85, CType(85, Short))
        _ctlLine_85.Location = New System.Drawing.Point(703, 231)
        _ctlLine_85.Name = "_ctlLine_85"
        _ctlLine_85.Size = New System.Drawing.Size(1, 17)
        _ctlLine_85.TabIndex = 844
        '
        '_ctlLine_86
        '
        _ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_86, CType(86, Short))
        _ctlLine_86.Location = New System.Drawing.Point(727, 231)
        _ctlLine_86.Name = "_ctlLine_86"
        _ctlLine_86.Size = New System.Drawing.Size(1, 17)
        _ctlLine_86.TabIndex = 845
        '
        '_ctlLine_87
        '
        _ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_87, CType(87, Short))
        _ctlLine_87.Location = New System.Drawing.Point(751, 231)
        _ctlLine_87.Name = "_ctlLine_87"
        _ctlLine_87.Size = New System.Drawing.Size(1, 17)
        _ctlLine_87.TabIndex = 846
        '
        '_ctlLine_88
        '
        _ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_88, CType(88, Short))
        _ctlLine_88.Location = New System.Drawing.Point(2, 247)
        _ctlLine_88.Name = "_ctlLine_88"
        _ctlLine_88.Size = New System.Drawing.Size(269, 1)
        _ctlLine_88.TabIndex = 847
        '
        '_ctlLine_89
        '
        _ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_89, CType(89, Short))
        _ctlLine_89.Location = New System.Drawing.Point(271, 247)
        _ctlLine_89.Name = "_ctlLine_89"
        _ctlLine_89.Size = New System.Drawing.Size(279, 1)
        _ctlLine_89.TabIndex = 848
        '
        '_ctlLine_90
        '
        _ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_90, CType(90, Short))
        _ctlLine_90.Location = New System.Drawing.Point(549, 247)
        _ctlLine_90.Name = "_ctlLine_90"
        _ctlLine_90.Size = New System.Drawing.Size(221, 1)
        _ctlLine_90.TabIndex = 849
        '
        '_ctlLine_91
        '
        _ctlLine_91.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_91, CType(91, Short))
        _ctlLine_91.Location = New System.Drawing.Point(2, 263)
        _ctlLine_91.Name = "_ctlLine_91"
        _ctlLine_91.Size = New System.Drawing.Size(768, 1)
        _ctlLine_91.TabIndex = 850
        '
        '_ctlLine_92
        '
        _ctlLine_92.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_92, CType(92, Short))
        _ctlLine_92.Location = New System.Drawing.Point(2, 263)
        _ctlLine_92.Name = "_ctlLine_92"
        _ctlLine_92.Size = New System.Drawing.Size(1, 48)
        _ctlLine_92.TabIndex = 851
        '
        '_ctlLine_93
        '
        _ctlLine_93.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_93, CType(93, Short))
        _ctlLine_93.Location = New System.Drawing.Point(2, 311)
        _ctlLine_93.Name = "_ctlLine_93"
        _ctlLine_93.Size = New System.Drawing.Size(1, 16)
        _ctlLine_93.TabIndex = 852
        '
        '_ctlLine_94
        '
        _ctlLine_94.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_94, CType(94, Short))
        _ctlLine_94.Location = New System.Drawing.Point(768, 263)
        _ctlLine_94.Name = "_ctlLine_94"
        _ctlLine_94.Size = New System.Drawing.Size(1, 48)
        _ctlLine_94.TabIndex = 853
        '
        '_ctlLine_95
        '
        _ctlLine_95.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_95, CType(95, Short))
        _ctlLine_95.Location = New System.Drawing.Point(768, 311)
        _ctlLine_95.Name = "_ctlLine_95"
        _ctlLine_95.Size = New System.Drawing.Size(1, 16)
        _ctlLine_95.TabIndex = 854
        '
        '_ctlLine_96
        '
        _ctlLine_96.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_96, CType(96, Short))
        _ctlLine_96.Location = New System.Drawing.Point(2, 327)
        _ctlLine_96.Name = "_ctlLine_96"
        _ctlLine_96.Size = New System.Drawing.Size(768, 1)
        _ctlLine_96.TabIndex = 855
        '
        '_ctlLine_97
        '
        _ctlLine_97.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_97, CType(97, Short))
        _ctlLine_97.Location = New System.Drawing.Point(21, 263)
        _ctlLine_97.Name = "_ctlLine_97"
        _ctlLine_97.Size = New System.Drawing.Size(1, 16)
        _ctlLine_97.TabIndex = 856
        '
        '_ctlLine_98
        '
        _ctlLine_98.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_98, CType(98, Short))
        _ctlLine_98.Location = New System.Drawing.Point(444, 263)
        _ctlLine_98.Name = "_ctlLine_98"
        _ctlLine_98.Size = New System.Drawing.Size(1, 16)
        _ctlLine_98.TabIndex = 857
        '
        '_ctlLine_99
        '
        _ctlLine_99.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_99, CType(99, Short))
        _ctlLine_99.Location = New System.Drawing.Point(540, 263)
        _ctlLine_99.Name = "_ctlLine_99"
        _ctlLine_99.Size = New System.Drawing.Size(1, 16)
        _ctlLine_99.TabIndex = 858
        '
        '_ctlLine_100
        '
        _ctlLine_100.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_100, CType(100, Short))
        _ctlLine_100.Location = New System.Drawing.Point(636, 263)
        _ctlLine_100.Name = "_ctlLine_100"
        _ctlLine_100.Size = New System.Drawing.Size(1, 16)
        _ctlLine_100.TabIndex = 859
        '
        '_ctlLine_101
        '
        _ctlLine_101.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_101, CType(101, Short))
        _ctlLine_101.Location = New System.Drawing.Point(732, 263)
        _ctlLine_101.Name = "_ctlLine_101"
        _ctlLine_101.Size = New System.Drawing.Size(1, 16)
        _ctlLine_101.TabIndex = 860
        '
        '_ctlLine_102
        '
        _ctlLine_102.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_102, CType(102, Short))
        _ctlLine_102.Location = New System.Drawing.Point(2, 279)
        _ctlLine_102.Name = "_ctlLine_102"
        _ctlLine_102.Size = New System.Drawing.Size(768, 1)
        _ctlLine_102.TabIndex = 861
        '
        '_ctlLine_103
        '
        _ctlLine_103.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_103, CType(103, Short))
        _ctlLine_103.Location = New System.Drawing.Point(21, 279)
        _ctlLine_103.Name = "_ctlLine_103"
        _ctlLine_103.Size = New System.Drawing.Size(1, 17)
        _ctlLine_103.TabIndex = 862
        '
        '_ctlLine_104
        '
        _ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_104, CType(104, Short))
        _ctlLine_104.Location = New System.Drawing.Point(444, 279)
        _ctlLine_104.Name = "_ctlLine_104"
        _ctlLine_104.Size = New System.Drawing.Size(1, 17)
        _ctlLine_104.TabIndex = 863
        '
        '_ctlLine_105
        '
        _ctlLine_105.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_105, CType(105, Short))
        _ctlLine_105.Location = New System.Drawing.Point(540, 279)
        _ctlLine_105.Name = "_ctlLine_105"
        _ctlLine_105.Size = New System.Drawing.Size(1, 17)
        _ctlLine_105.TabIndex = 864
        '
        '_ctlLine_106
        '
        _ctlLine_106.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_106, CType(106, Short))
        _ctlLine_106.Location = New System.Drawing.Point(636, 279)
        _ctlLine_106.Name = "_ctlLine_106"
        _ctlLine_106.Size = New System.Drawing.Size(1, 17)
        _ctlLine_106.TabIndex = 865
        '
        '_ctlLine_107
        '
        _ctlLine_107.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_107, CType(107, Short))
        _ctlLine_107.Location = New System.Drawing.Point(732, 279)
        _ctlLine_107.Name = "_ctlLine_107"
        _ctlLine_107.Size = New System.Drawing.Size(1, 17)
        _ctlLine_107.TabIndex = 866
        '
        '_ctlLine_108
        '
        _ctlLine_108.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_108, CType(108, Short))
        _ctlLine_108.Location = New System.Drawing.Point(21, 295)
        _ctlLine_108.Name = "_ctlLine_108"
        _ctlLine_108.Size = New System.Drawing.Size(1, 16)
        _ctlLine_108.TabIndex = 867
        '
        '_ctlLine_109
        '
        _ctlLine_109.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_109, CType(109, Short))
        _ctlLine_109.Location = New System.Drawing.Point(444, 295)
        _ctlLine_109.Name = "_ctlLine_109"
        _ctlLine_109.Size = New System.Drawing.Size(1, 16)
        _ctlLine_109.TabIndex = 868
        '
        '_ctlLine_110
        '
        _ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_110, CType(110, Short))
        _ctlLine_110.Location = New System.Drawing.Point(540, 295)
        _ctlLine_110.Name = "_ctlLine_110"
        _ctlLine_110.Size = New System.Drawing.Size(1, 16)
        _ctlLine_110.TabIndex = 869
        '
        '_ctlLine_111
        '
        _ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_111, CType(111, Short))
        _ctlLine_111.Location = New System.Drawing.Point(636, 295)
        _ctlLine_111.Name = "_ctlLine_111"
        _ctlLine_111.Size = New System.Drawing.Size(1, 16)
        _ctlLine_111.TabIndex = 870
        '
        '_ctlLine_112
        '
        _ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_112, CType(112, Short))
        _ctlLine_112.Location = New System.Drawing.Point(732, 295)
        _ctlLine_112.Name = "_ctlLine_112"
        _ctlLine_112.Size = New System.Drawing.Size(1, 16)
        _ctlLine_112.TabIndex = 871
        '
        '_ctlLine_113
        '
        _ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_113, CType(113, Short))
        _ctlLine_113.Location = New System.Drawing.Point(21, 311)
        _ctlLine_113.Name = "_ctlLine_113"
        _ctlLine_113.Size = New System.Drawing.Size(1, 16)
        _ctlLine_113.TabIndex = 872
        '
        '_ctlLine_114
        '
        _ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_114, CType(114, Short))
        _ctlLine_114.Location = New System.Drawing.Point(444, 311)
        _ctlLine_114.Name = "_ctlLine_114"
        _ctlLine_114.Size = New System.Drawing.Size(1, 16)
        _ctlLine_114.TabIndex = 873
        '
        '_ctlLine_115
        '
        _ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_115, CType(115, Short))
        _ctlLine_115.Location = New System.Drawing.Point(540, 311)
        _ctlLine_115.Name = "_ctlLine_115"
        _ctlLine_115.Size = New System.Drawing.Size(1, 16)
        _ctlLine_115.TabIndex = 874
        '
        '_ctlLine_116
        '
        _ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_116, CType(116, Short))
        _ctlLine_116.Location = New System.Drawing.Point(636, 311)
        _ctlLine_116.Name = "_ctlLine_116"
        _ctlLine_116.Size = New System.Drawing.Size(1, 16)
        _ctlLine_116.TabIndex = 875
        '
        '_ctlLine_117
        '
        _ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_117, CType(117, Short))
        _ctlLine_117.Location = New System.Drawing.Point(732, 311)
        _ctlLine_117.Name = "_ctlLine_117"
        _ctlLine_117.Size = New System.Drawing.Size(1, 16)
        _ctlLine_117.TabIndex = 876
        '
        '_ctlLine_118
        '
        _ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_118, CType(118, Short))
        _ctlLine_118.Location = New System.Drawing.Point(2, 346)
        _ctlLine_118.Name = "_ctlLine_118"
        _ctlLine_118.Size = New System.Drawing.Size(768, 1)
        _ctlLine_118.TabIndex = 877
        '
        '_ctlLine_119
        '
        _ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_119, CType(119, Short))
        _ctlLine_119.Location = New System.Drawing.Point(2, 346)
        _ctlLine_119.Name = "_ctlLine_119"
        _ctlLine_119.Size = New System.Drawing.Size(1, 48)
        _ctlLine_119.TabIndex = 878
        '
        '_ctlLine_120
        '
        _ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_120, CType(120, Short))
        _ctlLine_120.Location = New System.Drawing.Point(2, 394)
        _ctlLine_120.Name = "_ctlLine_120"
        _ctlLine_120.Size = New System.Drawing.Size(1, 48)
        _ctlLine_120.TabIndex = 879
        '
        '_ctlLine_121
        '
        _ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_121, CType(121, Short))
        _ctlLine_121.Location = New System.Drawing.Point(2, 442)
        _ctlLine_121.Name = "_ctlLine_121"
        _ctlLine_121.Size = New System.Drawing.Size(1, 48)
        _ctlLine_121.TabIndex = 880
        '
        '_ctlLine_122
        '
        _ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_122, CType(122, Short))
        _ctlLine_122.Location = New System.Drawing.Point(2, 490)
        _ctlLine_122.Name = "_ctlLine_122"
        _ctlLine_122.Size = New System.Drawing.Size(1, 48)
        _ctlLine_122.TabIndex = 881
        '
        '_ctlLine_123
        '
        _ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_123, CType(123, Short))
        _ctlLine_123.Location = New System.Drawing.Point(2, 538)
        _ctlLine_123.Name = "_ctlLine_123"
        _ctlLine_123.Size = New System.Drawing.Size(1, 48)
        _ctlLine_123.TabIndex = 882
        '
        '_ctlLine_124
        '
        _ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_124, CType(124, Short))
        _ctlLine_124.Location = New System.Drawing.Point(2, 586)
        _ctlLine_124.Name = "_ctlLine_124"
        _ctlLine_124.Size = New System.Drawing.Size(1, 48)
        _ctlLine_124.TabIndex = 883
        '
        '_ctlLine_125
        '
        _ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_125, CType(125, Short))
        _ctlLine_125.Location = New System.Drawing.Point(2, 634)
        _ctlLine_125.Name = "_ctlLine_125"
        _ctlLine_125.Size = New System.Drawing.Size(1, 48)
        _ctlLine_125.TabIndex = 884
        '
        '_ctlLine_126
        '
        _ctlLine_126.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_126, CType(126, Short))
        _ctlLine_126.Location = New System.Drawing.Point(2, 682)
        _ctlLine_126.Name = "_ctlLine_126"
        _ctlLine_126.Size = New System.Drawing.Size(1, 48)
        _ctlLine_126.TabIndex = 885
        '
        '_ctlLine_127
        '
        _ctlLine_127.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_127, CType(127, Short))
        _ctlLine_127.Location = New System.Drawing.Point(2, 730)
        _ctlLine_127.Name = "_ctlLine_127"
        _ctlLine_127.Size = New System.Drawing.Size(1, 48)
        _ctlLine_127.TabIndex = 886
        '
        '_ctlLine_128
        '
        _ctlLine_128.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_128, CType(128, Short))
        _ctlLine_128.Location = New System.Drawing.Point(2, 778)
        _ctlLine_128.Name = "_ctlLine_128"
        _ctlLine_128.Size = New System.Drawing.Size(1, 48)
        _ctlLine_128.TabIndex = 887
        '
        '_ctlLine_129
        '
        _ctlLine_129.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_129, CType(129, Short))
        _ctlLine_129.Location = New System.Drawing.Point(2, 826)
        _ctlLine_129.Name = "_ctlLine_129"
        _ctlLine_129.Size = New System.Drawing.Size(1, 48)
        _ctlLine_129.TabIndex = 888
        '
        '_ctlLine_130
        '
        _ctlLine_130.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_130, CType(130, Short))
        _ctlLine_130.Location = New System.Drawing.Point(2, 874)
        _ctlLine_130.Name = "_ctlLine_130"
        _ctlLine_130.Size = New System.Drawing.Size(1, 48)
        _ctlLine_130.TabIndex = 889
        '
        '_ctlLine_131
        '
        _ctlLine_131.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_131, CType(131, Short))
        _ctlLine_131.Location = New System.Drawing.Point(2, 922)
        _ctlLine_131.Name = "_ctlLine_131"
        _ctlLine_131.Size = New System.Drawing.Size(1, 48)
        _ctlLine_131.TabIndex = 890
        '
        '_ctlLine_132
        '
        _ctlLine_132.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_132, CType(132, Short))
        _ctlLine_132.Location = New System.Drawing.Point(2, 970)
        _ctlLine_132.Name = "_ctlLine_132"
        _ctlLine_132.Size = New System.Drawing.Size(1, 16)
        _ctlLine_132.TabIndex = 891
        '
        '_ctlLine_133
        '
        _ctlLine_133.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_133, CType(133, Short))
        _ctlLine_133.Location = New System.Drawing.Point(768, 346)
        _ctlLine_133.Name = "_ctlLine_133"
        _ctlLine_133.Size = New System.Drawing.Size(1, 48)
        _ctlLine_133.TabIndex = 892
        '
        '_ctlLine_134
        '
        _ctlLine_134.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_134, CType(134, Short))
        _ctlLine_134.Location = New System.Drawing.Point(768, 394)
        _ctlLine_134.Name = "_ctlLine_134"
        _ctlLine_134.Size = New System.Drawing.Size(1, 48)
        _ctlLine_134.TabIndex = 893
        '
        '_ctlLine_135
        '
        _ctlLine_135.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_135, CType(135, Short))
        _ctlLine_135.Location = New System.Drawing.Point(768, 442)
        _ctlLine_135.Name = "_ctlLine_135"
        _ctlLine_135.Size = New System.Drawing.Size(1, 48)
        _ctlLine_135.TabIndex = 894
        '
        '_ctlLine_136
        '
        _ctlLine_136.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_136, CType(136, Short))
        _ctlLine_136.Location = New System.Drawing.Point(768, 490)
        _ctlLine_136.Name = "_ctlLine_136"
        _ctlLine_136.Size = New System.Drawing.Size(1, 48)
        _ctlLine_136.TabIndex = 895
        '
        '_ctlLine_137
        '
        _ctlLine_137.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_137, CType(137, Short))
        _ctlLine_137.Location = New System.Drawing.Point(768, 538)
        _ctlLine_137.Name = "_ctlLine_137"
        _ctlLine_137.Size = New System.Drawing.Size(1, 48)
        _ctlLine_137.TabIndex = 896
        '
        '_ctlLine_138
        '
        _ctlLine_138.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_138, CType(138, Short))
        _ctlLine_138.Location = New System.Drawing.Point(768, 586)
        _ctlLine_138.Name = "_ctlLine_138"
        _ctlLine_138.Size = New System.Drawing.Size(1, 48)
        _ctlLine_138.TabIndex = 897
        '
        '_ctlLine_139
        '
        _ctlLine_139.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_139, CType(139, Short))
        _ctlLine_139.Location = New System.Drawing.Point(768, 634)
        _ctlLine_139.Name = "_ctlLine_139"
        _ctlLine_139.Size = New System.Drawing.Size(1, 48)
        _ctlLine_139.TabIndex = 898
        '
        '_ctlLine_140
        '
        _ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_140, CType(140, Short))
        _ctlLine_140.Location = New System.Drawing.Point(768, 682)
        _ctlLine_140.Name = "_ctlLine_140"
        _ctlLine_140.Size = New System.Drawing.Size(1, 48)
        _ctlLine_140.TabIndex = 899
        '
        '_ctlLine_141
        '
        _ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_141, CType(141, Short))
        _ctlLine_141.Location = New System.Drawing.Point(768, 730)
        _ctlLine_141.Name = "_ctlLine_141"
        _ctlLine_141.Size = New System.Drawing.Size(1, 48)
        _ctlLine_141.TabIndex = 900
        '
        '_ctlLine_142
        '
        _ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_142, CType(142, Short))
        _ctlLine_142.Location = New System.Drawing.Point(768, 778)
        _ctlLine_142.Name = "_ctlLine_142"
        _ctlLine_142.Size = New System.Drawing.Size(1, 48)
        _ctlLine_142.TabIndex = 901
        '
        '_ctlLine_143
        '
        _ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_143, CType(143, Short))
        _ctlLine_143.Location = New System.Drawing.Point(768, 826)
        _ctlLine_143.Name = "_ctlLine_143"
        _ctlLine_143.Size = New System.Drawing.Size(1, 48)
        _ctlLine_143.TabIndex = 902
        '
        '_ctlLine_144
        '
        _ctlLine_144.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_144, CType(144, Short))
        _ctlLine_144.Location = New System.Drawing.Point(768, 874)
        _ctlLine_144.Name = "_ctlLine_144"
        _ctlLine_144.Size = New System.Drawing.Size(1, 48)
        _ctlLine_144.TabIndex = 903
        '
        '_ctlLine_145
        '
        _ctlLine_145.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_145, CType(145, Short))
        _ctlLine_145.Location = New System.Drawing.Point(768, 922)
        _ctlLine_145.Name = "_ctlLine_145"
        _ctlLine_145.Size = New System.Drawing.Size(1, 48)
        _ctlLine_145.TabIndex = 904
        '
        '_ctlLine_146
        '
        _ctlLine_146.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_146, CType(146, Short))
        _ctlLine_146.Location = New System.Drawing.Point(768, 970)
        _ctlLine_146.Name = "_ctlLine_146"
        _ctlLine_146.Size = New System.Drawing.Size(1, 16)
        _ctlLine_146.TabIndex = 905
        '
        '_ctlLine_147
        '
        _ctlLine_147.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_147, CType(147, Short))
        _ctlLine_147.Location = New System.Drawing.Point(2, 985)
        _ctlLine_147.Name = "_ctlLine_147"
        _ctlLine_147.Size = New System.Drawing.Size(768, 1)
        _ctlLine_147.TabIndex = 906
        '
        '_ctlLine_148
        '
        _ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_148, CType(148, Short))
        _ctlLine_148.Location = New System.Drawing.Point(732, 345)
        _ctlLine_148.Name = "_ctlLine_148"
        _ctlLine_148.Size = New System.Drawing.Size(1, 32)
        _ctlLine_148.TabIndex = 907
        '
        '_ctlLine_149
        '
        _ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_149, CType(149, Short))
        _ctlLine_149.Location = New System.Drawing.Point(2, 359)
        _ctlLine_149.Name = "_ctlLine_149"
        _ctlLine_149.Size = New System.Drawing.Size(730, 1)
        _ctlLine_149.TabIndex = 908
        '
        '_ctlLine_150
        '
        _ctlLine_150.BackColor = System.Drawing.Color.Red
        _ctlLine_150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_150.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_150, CType(150, Short))
        _ctlLine_150.Location = New System.Drawing.Point(69, 359)
        _ctlLine_150.Name = "_ctlLine_150"
        _ctlLine_150.Size = New System.Drawing.Size(1, 17)
        _ctlLine_150.TabIndex = 909
        _ctlLine_150.Text = "_ctlLine_150"
        '
        '_ctlLine_151
        '
        _ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_151, CType(151, Short))
        _ctlLine_151.Location = New System.Drawing.Point(266, 359)
        _ctlLine_151.Name = "_ctlLine_151"
        _ctlLine_151.Size = New System.Drawing.Size(1, 16)
        _ctlLine_151.TabIndex = 910
        '
        '_ctlLine_152
        '
        _ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_152, CType(152, Short))
        _ctlLine_152.Location = New System.Drawing.Point(352, 359)
        _ctlLine_152.Name = "_ctlLine_152"
        _ctlLine_152.Size = New System.Drawing.Size(1, 16)
        _ctlLine_152.TabIndex = 911
        '
        '_ctlLine_153
        '
        _ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_153, CType(153, Short))
        _ctlLine_153.Location = New System.Drawing.Point(439, 359)
        _ctlLine_153.Name = "_ctlLine_153"
        _ctlLine_153.Size = New System.Drawing.Size(1, 16)
        _ctlLine_153.TabIndex = 912
        '
        '_ctlLine_154
        '
        _ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_154, CType(154, Short))
        _ctlLine_154.Location = New System.Drawing.Point(636, 359)
        _ctlLine_154.Name = "_ctlLine_154"
        _ctlLine_154.Size = New System.Drawing.Size(1, 16)
        _ctlLine_154.TabIndex = 913
        '
        '_ctlLine_155
        '
        _ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_155, CType(155, Short))
        _ctlLine_155.Location = New System.Drawing.Point(2, 375)
        _ctlLine_155.Name = "_ctlLine_155"
        _ctlLine_155.Size = New System.Drawing.Size(768, 1)
        _ctlLine_155.TabIndex = 914
        '
        '_ctlLine_156
        '
        _ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_156, CType(156, Short))
        _ctlLine_156.Location = New System.Drawing.Point(69, 376)
        _ctlLine_156.Name = "_ctlLine_156"
        _ctlLine_156.Size = New System.Drawing.Size(1, 48)
        _ctlLine_156.TabIndex = 915
        '
        '_ctlLine_157
        '
        _ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_157, CType(157, Short))
        _ctlLine_157.Location = New System.Drawing.Point(266, 375)
        _ctlLine_157.Name = "_ctlLine_157"
        _ctlLine_157.Size = New System.Drawing.Size(1, 48)
        _ctlLine_157.TabIndex = 916
        '
        '_ctlLine_158
        '
        _ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_158, CType(158, Short))
        _ctlLine_158.Location = New System.Drawing.Point(352, 375)
        _ctlLine_158.Name = "_ctlLine_158"
        _ctlLine_158.Size = New System.Drawing.Size(1, 48)
        _ctlLine_158.TabIndex = 917
        '
        '_ctlLine_159
        '
        _ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_159, CType(159, Short))
        _ctlLine_159.Location = New System.Drawing.Point(439, 375)
        _ctlLine_159.Name = "_ctlLine_159"
        _ctlLine_159.Size = New System.Drawing.Size(1, 48)
        _ctlLine_159.TabIndex = 918
        '
        '_ctlLine_160
        '
        _ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_160, CType(160, Short))
        _ctlLine_160.Location = New System.Drawing.Point(636, 375)
        _ctlLine_160.Name = "_ctlLine_160"
        _ctlLine_160.Size = New System.Drawing.Size(1, 48)
        _ctlLine_160.TabIndex = 919
        '
        '_ctlLine_161
        '
        _ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_161, CType(161, Short))
        _ctlLine_161.Location = New System.Drawing.Point(732, 375)
        _ctlLine_161.Name = "_ctlLine_161"
        _ctlLine_161.Size = New System.Drawing.Size(1, 48)
        _ctlLine_161.TabIndex = 920
        '
        '_ctlLine_162
        '
        _ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_162, CType(162, Short))
        _ctlLine_162.Location = New System.Drawing.Point(439, 391)
        _ctlLine_162.Name = "_ctlLine_162"
        _ctlLine_162.Size = New System.Drawing.Size(293, 1)
        _ctlLine_162.TabIndex = 921
        '
        '_ctlLine_163
        '
        _ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_163, CType(163, Short))
        _ctlLine_163.Location = New System.Drawing.Point(439, 407)
        _ctlLine_163.Name = "_ctlLine_163"
        _ctlLine_163.Size = New System.Drawing.Size(293, 1)
        _ctlLine_163.TabIndex = 922
        '
        '_ctlLine_164
        '
        _ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_164, CType(164, Short))
        _ctlLine_164.Location = New System.Drawing.Point(2, 423)
        _ctlLine_164.Name = "_ctlLine_164"
        _ctlLine_164.Size = New System.Drawing.Size(768, 1)
        _ctlLine_164.TabIndex = 923
        '
        '_ctlLine_165
        '
        _ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_165, CType(165, Short))
        _ctlLine_165.Location = New System.Drawing.Point(69, 424)
        _ctlLine_165.Name = "_ctlLine_165"
        _ctlLine_165.Size = New System.Drawing.Size(1, 48)
        _ctlLine_165.TabIndex = 924
        '
        '_ctlLine_166
        '
        _ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_166, CType(166, Short))
        _ctlLine_166.Location = New System.Drawing.Point(69, 472)
        _ctlLine_166.Name = "_ctlLine_166"
        _ctlLine_166.Size = New System.Drawing.Size(1, 48)
        _ctlLine_166.TabIndex = 925
        '
        '_ctlLine_167
        '
        _ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_167, CType(167, Short))
        _ctlLine_167.Location = New System.Drawing.Point(266, 423)
        _ctlLine_167.Name = "_ctlLine_167"
        _ctlLine_167.Size = New System.Drawing.Size(1, 48)
        _ctlLine_167.TabIndex = 926
        '
        '_ctlLine_168
        '
        _ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_168, CType(168, Short))
        _ctlLine_168.Location = New System.Drawing.Point(266, 471)
        _ctlLine_168.Name = "_ctlLine_168"
        _ctlLine_168.Size = New System.Drawing.Size(1, 48)
        _ctlLine_168.TabIndex = 927
        '
        '_ctlLine_169
        '
        _ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_169, CType(169, Short))
        _ctlLine_169.Location = New System.Drawing.Point(352, 423)
        _ctlLine_169.Name = "_ctlLine_169"
        _ctlLine_169.Size = New System.Drawing.Size(1, 48)
        _ctlLine_169.TabIndex = 928
        '
        '_ctlLine_170
        '
        _ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_170, CType(170, Short))
        _ctlLine_170.Location = New System.Drawing.Point(352, 471)
        _ctlLine_170.Name = "_ctlLine_170"
        _ctlLine_170.Size = New System.Drawing.Size(1, 48)
        _ctlLine_170.TabIndex = 929
        '
        '_ctlLine_171
        '
        _ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_171, CType(171, Short))
        _ctlLine_171.Location = New System.Drawing.Point(439, 423)
        _ctlLine_171.Name = "_ctlLine_171"
        _ctlLine_171.Size = New System.Drawing.Size(1, 48)
        _ctlLine_171.TabIndex = 930
        '
        '_ctlLine_172
        '
        _ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_172, CType(172, Short))
        _ctlLine_172.Location = New System.Drawing.Point(439, 471)
        _ctlLine_172.Name = "_ctlLine_172"
        _ctlLine_172.Size = New System.Drawing.Size(1, 48)
        _ctlLine_172.TabIndex = 931
        '
        '_ctlLine_173
        '
        _ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_173, CType(173, Short))
        _ctlLine_173.Location = New System.Drawing.Point(636, 423)
        _ctlLine_173.Name = "_ctlLine_173"
        _ctlLine_173.Size = New System.Drawing.Size(1, 48)
        _ctlLine_173.TabIndex = 932
        '
        '_ctlLine_174
        '
        _ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_174, CType(174, Short))
        _ctlLine_174.Location = New System.Drawing.Point(636, 471)
        _ctlLine_174.Name = "_ctlLine_174"
        _ctlLine_174.Size = New System.Drawing.Size(1, 48)
        _ctlLine_174.TabIndex = 933
        '
        '_ctlLine_175
        '
        _ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_175, CType(175, Short))
        _ctlLine_175.Location = New System.Drawing.Point(732, 423)
        _ctlLine_175.Name = "_ctlLine_175"
        _ctlLine_175.Size = New System.Drawing.Size(1, 48)
        _ctlLine_175.TabIndex = 934
        '
        '_ctlLine_176
        '
        _ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_176, CType(176, Short))
        _ctlLine_176.Location = New System.Drawing.Point(732, 471)
        _ctlLine_176.Name = "_ctlLine_176"
        _ctlLine_176.Size = New System.Drawing.Size(1, 48)
        _ctlLine_176.TabIndex = 935
        '
        '_ctlLine_177
        '
        _ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_177, CType(177, Short))
        _ctlLine_177.Location = New System.Drawing.Point(439, 439)
        _ctlLine_177.Name = "_ctlLine_177"
        _ctlLine_177.Size = New System.Drawing.Size(197, 1)
        _ctlLine_177.TabIndex = 936
        '
        '_ctlLine_178
        '
        _ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_178, CType(178, Short))
        _ctlLine_178.Location = New System.Drawing.Point(439, 455)
        _ctlLine_178.Name = "_ctlLine_178"
        _ctlLine_178.Size = New System.Drawing.Size(293, 1)
        _ctlLine_178.TabIndex = 937
        '
        '_ctlLine_179
        '
        _ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_179, CType(179, Short))
        _ctlLine_179.Location = New System.Drawing.Point(7, 471)
        _ctlLine_179.Name = "_ctlLine_179"
        _ctlLine_179.Size = New System.Drawing.Size(20, 1)
        _ctlLine_179.TabIndex = 938
        '
        '_ctlLine_180
        '
        _ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_180, CType(180, Short))
        _ctlLine_180.Location = New System.Drawing.Point(7, 471)
        _ctlLine_180.Name = "_ctlLine_180"
        _ctlLine_180.Size = New System.Drawing.Size(1, 32)
        _ctlLine_180.TabIndex = 939
        '
        '_ctlLine_181
        '
        _ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_181, CType(181, Short))
        _ctlLine_181.Location = New System.Drawing.Point(26, 471)
        _ctlLine_181.Name = "_ctlLine_181"
        _ctlLine_181.Size = New System.Drawing.Size(1, 32)
        _ctlLine_181.TabIndex = 940
        '
        '_ctlLine_182
        '
        _ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_182, CType(182, Short))
        _ctlLine_182.Location = New System.Drawing.Point(7, 503)
        _ctlLine_182.Name = "_ctlLine_182"
        _ctlLine_182.Size = New System.Drawing.Size(20, 1)
        _ctlLine_182.TabIndex = 941
        '
        '_ctlLine_183
        '
        _ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_183, CType(183, Short))
        _ctlLine_183.Location = New System.Drawing.Point(439, 471)
        _ctlLine_183.Name = "_ctlLine_183"
        _ctlLine_183.Size = New System.Drawing.Size(197, 1)
        _ctlLine_183.TabIndex = 942
        '
        '_ctlLine_184
        '
        _ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_184, CType(184, Short))
        _ctlLine_184.Location = New System.Drawing.Point(7, 487)
        _ctlLine_184.Name = "_ctlLine_184"
        _ctlLine_184.Size = New System.Drawing.Size(20, 1)
        _ctlLine_184.TabIndex = 943
        '
        '_ctlLine_185
        '
        _ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_185, CType(185, Short))
        _ctlLine_185.Location = New System.Drawing.Point(439, 487)
        _ctlLine_185.Name = "_ctlLine_185"
        _ctlLine_185.Size = New System.Drawing.Size(293, 1)
        _ctlLine_185.TabIndex = 944
        '
        '_ctlLine_186
        '
        _ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_186, CType(186, Short))
        _ctlLine_186.Location = New System.Drawing.Point(439, 506)
        _ctlLine_186.Name = "_ctlLine_186"
        _ctlLine_186.Size = New System.Drawing.Size(197, 1)
        _ctlLine_186.TabIndex = 945
        '
        '_ctlLine_187
        '
        _ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_187, CType(187, Short))
        _ctlLine_187.Location = New System.Drawing.Point(2, 522)
        _ctlLine_187.Name = "_ctlLine_187"
        _ctlLine_187.Size = New System.Drawing.Size(768, 1)
        _ctlLine_187.TabIndex = 946
        '
        '_ctlLine_188
        '
        _ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_188, CType(188, Short))
        _ctlLine_188.Location = New System.Drawing.Point(69, 520)
        _ctlLine_188.Name = "_ctlLine_188"
        _ctlLine_188.Size = New System.Drawing.Size(1, 48)
        _ctlLine_188.TabIndex = 947
        '
        '_ctlLine_189
        '
        _ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_189, CType(189, Short))
        _ctlLine_189.Location = New System.Drawing.Point(266, 519)
        _ctlLine_189.Name = "_ctlLine_189"
        _ctlLine_189.Size = New System.Drawing.Size(1, 48)
        _ctlLine_189.TabIndex = 948
        '
        '_ctlLine_190
        '
        _ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_190, CType(190, Short))
        _ctlLine_190.Location = New System.Drawing.Point(352, 519)
        _ctlLine_190.Name = "_ctlLine_190"
        _ctlLine_190.Size = New System.Drawing.Size(1, 48)
        _ctlLine_190.TabIndex = 949
        '
        '_ctlLine_191
        '
        _ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_191, CType(191, Short))
        _ctlLine_191.Location = New System.Drawing.Point(439, 519)
        _ctlLine_191.Name = "_ctlLine_191"
        _ctlLine_191.Size = New System.Drawing.Size(1, 48)
        _ctlLine_191.TabIndex = 950
        '
        '_ctlLine_192
        '
        _ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_192, CType(192, Short))
        _ctlLine_192.Location = New System.Drawing.Point(636, 519)
        _ctlLine_192.Name = "_ctlLine_192"
        _ctlLine_192.Size = New System.Drawing.Size(1, 48)
        _ctlLine_192.TabIndex = 951
        '
        '_ctlLine_193
        '
        _ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_193, CType(193, Short))
        _ctlLine_193.Location = New System.Drawing.Point(732, 519)
        _ctlLine_193.Name = "_ctlLine_193"
        _ctlLine_193.Size = New System.Drawing.Size(1, 48)
        _ctlLine_193.TabIndex = 952
        '
        '_ctlLine_194
        '
        _ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_194, CType(194, Short))
        _ctlLine_194.Location = New System.Drawing.Point(439, 538)
        _ctlLine_194.Name = "_ctlLine_194"
        _ctlLine_194.Size = New System.Drawing.Size(197, 1)
        _ctlLine_194.TabIndex = 953
        '
        '_ctlLine_195
        '
        _ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_195, CType(195, Short))
        _ctlLine_195.Location = New System.Drawing.Point(439, 554)
    End Sub

End Class
