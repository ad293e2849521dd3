Partial Class frmAutoP1
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me._ctlLine_33.Size = New System.Drawing.Size(164, 1)
        Me._ctlLine_33.TabIndex = 1014
        Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_34, CType(34, Short))
        Me._ctlLine_34.Location = New System.Drawing.Point(302, 120)
        Me._ctlLine_34.Name = "_ctlLine_34"
        Me._ctlLine_34.Size = New System.Drawing.Size(192, 1)
        Me._ctlLine_34.TabIndex = 1015
        Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_35, CType(35, Short))
        Me._ctlLine_35.Location = New System.Drawing.Point(302, 120)
        Me._ctlLine_35.Name = "_ctlLine_35"
        Me._ctlLine_35.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_35.TabIndex = 1016
        Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_36, CType(36, Short))
        Me._ctlLine_36.Location = New System.Drawing.Point(494, 120)
        Me._ctlLine_36.Name = "_ctlLine_36"
        Me._ctlLine_36.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_36.TabIndex = 1017
        Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_37, CType(37, Short))
        Me._ctlLine_37.Location = New System.Drawing.Point(302, 152)
        Me._ctlLine_37.Name = "_ctlLine_37"
        Me._ctlLine_37.Size = New System.Drawing.Size(192, 1)
        Me._ctlLine_37.TabIndex = 1018
        Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_38, CType(38, Short))
        Me._ctlLine_38.Location = New System.Drawing.Point(494, 120)
        Me._ctlLine_38.Name = "_ctlLine_38"
        Me._ctlLine_38.Size = New System.Drawing.Size(274, 1)
        Me._ctlLine_38.TabIndex = 1019
        Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_39, CType(39, Short))
        Me._ctlLine_39.Location = New System.Drawing.Point(494, 120)
        Me._ctlLine_39.Name = "_ctlLine_39"
        Me._ctlLine_39.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_39.TabIndex = 1020
        Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_40, CType(40, Short))
        Me._ctlLine_40.Location = New System.Drawing.Point(768, 120)
        Me._ctlLine_40.Name = "_ctlLine_40"
        Me._ctlLine_40.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_40.TabIndex = 1021
        Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_41, CType(41, Short))
        Me._ctlLine_41.Location = New System.Drawing.Point(494, 136)
        Me._ctlLine_41.Name = "_ctlLine_41"
        Me._ctlLine_41.Size = New System.Drawing.Size(274, 1)
        Me._ctlLine_41.TabIndex = 1022
        Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_42, CType(42, Short))
        Me._ctlLine_42.Location = New System.Drawing.Point(494, 136)
        Me._ctlLine_42.Name = "_ctlLine_42"
        Me._ctlLine_42.Size = New System.Drawing.Size(274, 1)
        Me._ctlLine_42.TabIndex = 1023
        Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_43, CType(43, Short))
        Me._ctlLine_43.Location = New System.Drawing.Point(494, 136)
        Me._ctlLine_43.Name = "_ctlLine_43"
        Me._ctlLine_43.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_43.TabIndex = 1024
        Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_44, CType(44, Short))
        Me._ctlLine_44.Location = New System.Drawing.Point(768, 136)
        Me._ctlLine_44.Name = "_ctlLine_44"
        Me._ctlLine_44.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_44.TabIndex = 1025
        Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_46, CType(46, Short))
        Me._ctlLine_46.Location = New System.Drawing.Point(302, 152)
        Me._ctlLine_46.Name = "_ctlLine_46"
        Me._ctlLine_46.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_46.TabIndex = 1026
        Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_47, CType(47, Short))
        Me._ctlLine_47.Location = New System.Drawing.Point(302, 152)
        Me._ctlLine_47.Name = "_ctlLine_47"
        Me._ctlLine_47.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_47.TabIndex = 1027
        Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_48, CType(48, Short))
        Me._ctlLine_48.Location = New System.Drawing.Point(389, 152)
        Me._ctlLine_48.Name = "_ctlLine_48"
        Me._ctlLine_48.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_48.TabIndex = 1028
        Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_49, CType(49, Short))
        Me._ctlLine_49.Location = New System.Drawing.Point(302, 184)
        Me._ctlLine_49.Name = "_ctlLine_49"
        Me._ctlLine_49.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_49.TabIndex = 1029
        Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_50, CType(50, Short))
        Me._ctlLine_50.Location = New System.Drawing.Point(389, 152)
        Me._ctlLine_50.Name = "_ctlLine_50"
        Me._ctlLine_50.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_50.TabIndex = 1030
        Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_51, CType(51, Short))
        Me._ctlLine_51.Location = New System.Drawing.Point(389, 152)
        Me._ctlLine_51.Name = "_ctlLine_51"
        Me._ctlLine_51.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_51.TabIndex = 1031
        Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_52, CType(52, Short))
        Me._ctlLine_52.Location = New System.Drawing.Point(475, 152)
        Me._ctlLine_52.Name = "_ctlLine_52"
        Me._ctlLine_52.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_52.TabIndex = 1032
        Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_53, CType(53, Short))
        Me._ctlLine_53.Location = New System.Drawing.Point(389, 184)
        Me._ctlLine_53.Name = "_ctlLine_53"
        Me._ctlLine_53.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_53.TabIndex = 1033
        Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_54, CType(54, Short))
        Me._ctlLine_54.Location = New System.Drawing.Point(475, 152)
        Me._ctlLine_54.Name = "_ctlLine_54"
        Me._ctlLine_54.Size = New System.Drawing.Size(72, 1)
        Me._ctlLine_54.TabIndex = 1034
        Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_55, CType(55, Short))
        Me._ctlLine_55.Location = New System.Drawing.Point(475, 152)
        Me._ctlLine_55.Name = "_ctlLine_55"
        Me._ctlLine_55.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_55.TabIndex = 1035
        Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_56, CType(56, Short))
        Me._ctlLine_56.Location = New System.Drawing.Point(532, 152)
        Me._ctlLine_56.Name = "_ctlLine_56"
        Me._ctlLine_56.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_56.TabIndex = 1036
        Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_57, CType(57, Short))
        Me._ctlLine_57.Location = New System.Drawing.Point(475, 184)
        Me._ctlLine_57.Name = "_ctlLine_57"
        Me._ctlLine_57.Size = New System.Drawing.Size(72, 1)
        Me._ctlLine_57.TabIndex = 1037
        Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_58, CType(58, Short))
        Me._ctlLine_58.Location = New System.Drawing.Point(494, 152)
        Me._ctlLine_58.Name = "_ctlLine_58"
        Me._ctlLine_58.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_58.TabIndex = 1038
        Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_59, CType(59, Short))
        Me._ctlLine_59.Location = New System.Drawing.Point(566, 152)
        Me._ctlLine_59.Name = "_ctlLine_59"
        Me._ctlLine_59.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_59.TabIndex = 1039
        Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_60, CType(60, Short))
        Me._ctlLine_60.Location = New System.Drawing.Point(549, 152)
        Me._ctlLine_60.Name = "_ctlLine_60"
        Me._ctlLine_60.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_60.TabIndex = 1040
        Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_61, CType(61, Short))
        Me._ctlLine_61.Location = New System.Drawing.Point(713, 152)
        Me._ctlLine_61.Name = "_ctlLine_61"
        Me._ctlLine_61.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_61.TabIndex = 1041
        Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_62, CType(62, Short))
        Me._ctlLine_62.Location = New System.Drawing.Point(566, 184)
        Me._ctlLine_62.Name = "_ctlLine_62"
        Me._ctlLine_62.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_62.TabIndex = 1042
        Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_63, CType(63, Short))
        Me._ctlLine_63.Location = New System.Drawing.Point(475, 168)
        Me._ctlLine_63.Name = "_ctlLine_63"
        Me._ctlLine_63.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_63.TabIndex = 1043
        Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_64, CType(64, Short))
        Me._ctlLine_64.Location = New System.Drawing.Point(211, 184)
        Me._ctlLine_64.Name = "_ctlLine_64"
        Me._ctlLine_64.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_64.TabIndex = 1044
        Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_65, CType(65, Short))
        Me._ctlLine_65.Location = New System.Drawing.Point(211, 184)
        Me._ctlLine_65.Name = "_ctlLine_65"
        Me._ctlLine_65.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_65.TabIndex = 1045
        Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_66, CType(66, Short))
        Me._ctlLine_66.Location = New System.Drawing.Point(230, 184)
        Me._ctlLine_66.Name = "_ctlLine_66"
        Me._ctlLine_66.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_66.TabIndex = 1046
        Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_67, CType(67, Short))
        Me._ctlLine_67.Location = New System.Drawing.Point(211, 200)
        Me._ctlLine_67.Name = "_ctlLine_67"
        Me._ctlLine_67.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_67.TabIndex = 1047
        Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_68, CType(68, Short))
        Me._ctlLine_68.Location = New System.Drawing.Point(278, 184)
        Me._ctlLine_68.Name = "_ctlLine_68"
        Me._ctlLine_68.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_68.TabIndex = 1048
        Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_69, CType(69, Short))
        Me._ctlLine_69.Location = New System.Drawing.Point(278, 184)
        Me._ctlLine_69.Name = "_ctlLine_69"
        Me._ctlLine_69.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_69.TabIndex = 1049
        Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_70, CType(70, Short))
        Me._ctlLine_70.Location = New System.Drawing.Point(297, 184)
        Me._ctlLine_70.Name = "_ctlLine_70"
        Me._ctlLine_70.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_70.TabIndex = 1050
        Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_71, CType(71, Short))
        Me._ctlLine_71.Location = New System.Drawing.Point(278, 200)
        Me._ctlLine_71.Name = "_ctlLine_71"
        Me._ctlLine_71.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_71.TabIndex = 1051
        Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_72, CType(72, Short))
        Me._ctlLine_72.Location = New System.Drawing.Point(0, 200)
        Me._ctlLine_72.Name = "_ctlLine_72"
        Me._ctlLine_72.Size = New System.Drawing.Size(418, 1)
        Me._ctlLine_72.TabIndex = 1052
        Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_73, CType(73, Short))
        Me._ctlLine_73.Location = New System.Drawing.Point(0, 200)
        Me._ctlLine_73.Name = "_ctlLine_73"
        Me._ctlLine_73.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_73.TabIndex = 1053
        Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_74, CType(74, Short))
        Me._ctlLine_74.Location = New System.Drawing.Point(418, 200)
        Me._ctlLine_74.Name = "_ctlLine_74"
        Me._ctlLine_74.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_74.TabIndex = 1054
        Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_75, CType(75, Short))
        Me._ctlLine_75.Location = New System.Drawing.Point(0, 248)
        Me._ctlLine_75.Name = "_ctlLine_75"
        Me._ctlLine_75.Size = New System.Drawing.Size(418, 1)
        Me._ctlLine_75.TabIndex = 1055
        Me._ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_76, CType(76, Short))
        Me._ctlLine_76.Location = New System.Drawing.Point(0, 200)
        Me._ctlLine_76.Name = "_ctlLine_76"
        Me._ctlLine_76.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_76.TabIndex = 1056
        Me._ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_77, CType(77, Short))
        Me._ctlLine_77.Location = New System.Drawing.Point(0, 200)
        Me._ctlLine_77.Name = "_ctlLine_77"
        Me._ctlLine_77.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_77.TabIndex = 1057
        Me._ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_78, CType(78, Short))
        Me._ctlLine_78.Location = New System.Drawing.Point(58, 200)
        Me._ctlLine_78.Name = "_ctlLine_78"
        Me._ctlLine_78.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_78.TabIndex = 1058
        Me._ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_79, CType(79, Short))
        Me._ctlLine_79.Location = New System.Drawing.Point(0, 248)
        Me._ctlLine_79.Name = "_ctlLine_79"
        Me._ctlLine_79.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_79.TabIndex = 1059
        Me._ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_80, CType(80, Short))
        Me._ctlLine_80.Location = New System.Drawing.Point(418, 200)
        Me._ctlLine_80.Name = "_ctlLine_80"
        Me._ctlLine_80.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_80.TabIndex = 1060
        Me._ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_81, CType(81, Short))
        Me._ctlLine_81.Location = New System.Drawing.Point(418, 200)
        Me._ctlLine_81.Name = "_ctlLine_81"
        Me._ctlLine_81.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_81.TabIndex = 1061
        Me._ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_82, CType(82, Short))
        Me._ctlLine_82.Location = New System.Drawing.Point(437, 200)
        Me._ctlLine_82.Name = "_ctlLine_82"
        Me._ctlLine_82.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_82.TabIndex = 1062
        Me._ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_83, CType(83, Short))
        Me._ctlLine_83.Location = New System.Drawing.Point(418, 248)
        Me._ctlLine_83.Name = "_ctlLine_83"
        Me._ctlLine_83.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_83.TabIndex = 1063
        Me._ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_84, CType(84, Short))
        Me._ctlLine_84.Location = New System.Drawing.Point(418, 200)
        Me._ctlLine_84.Name = "_ctlLine_84"
        Me._ctlLine_84.Size = New System.Drawing.Size(351, 1)
        Me._ctlLine_84.TabIndex = 1064
        Me._ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_85, CType(85, Short))
        Me._ctlLine_85.Location = New System.Drawing.Point(418, 200)
        Me._ctlLine_85.Name = "_ctlLine_85"
        Me._ctlLine_85.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_85.TabIndex = 1065
        Me._ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_86, CType(86, Short))
        Me._ctlLine_86.Location = New System.Drawing.Point(768, 200)
        Me._ctlLine_86.Name = "_ctlLine_86"
        Me._ctlLine_86.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_86.TabIndex = 1066
        Me._ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_87, CType(87, Short))
        Me._ctlLine_87.Location = New System.Drawing.Point(418, 248)
        Me._ctlLine_87.Name = "_ctlLine_87"
        Me._ctlLine_87.Size = New System.Drawing.Size(351, 1)
        Me._ctlLine_87.TabIndex = 1067
        Me._ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_88, CType(88, Short))
        Me._ctlLine_88.Location = New System.Drawing.Point(29, 208)
        Me._ctlLine_88.Name = "_ctlLine_88"
        Me._ctlLine_88.Size = New System.Drawing.Size(1, 41)
        Me._ctlLine_88.TabIndex = 1068
        Me._ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_89, CType(89, Short))
        Me._ctlLine_89.Location = New System.Drawing.Point(0, 216)
        Me._ctlLine_89.Name = "_ctlLine_89"
        Me._ctlLine_89.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_89.TabIndex = 1069
        Me._ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_90, CType(90, Short))
        Me._ctlLine_90.Location = New System.Drawing.Point(0, 264)
        Me._ctlLine_90.Name = "_ctlLine_90"
        Me._ctlLine_90.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_90.TabIndex = 1070
        Me._ctlLine_91.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_91, CType(91, Short))
        Me._ctlLine_91.Location = New System.Drawing.Point(0, 264)
        Me._ctlLine_91.Name = "_ctlLine_91"
        Me._ctlLine_91.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_91.TabIndex = 1071
        Me._ctlLine_92.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_92, CType(92, Short))
        Me._ctlLine_92.Location = New System.Drawing.Point(0, 312)
        Me._ctlLine_92.Name = "_ctlLine_92"
        Me._ctlLine_92.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_92.TabIndex = 1072
        Me._ctlLine_93.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_93, CType(93, Short))
        Me._ctlLine_93.Location = New System.Drawing.Point(0, 360)
        Me._ctlLine_93.Name = "_ctlLine_93"
        Me._ctlLine_93.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_93.TabIndex = 1073
        Me._ctlLine_94.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_94, CType(94, Short))
        Me._ctlLine_94.Location = New System.Drawing.Point(0, 408)
        Me._ctlLine_94.Name = "_ctlLine_94"
        Me._ctlLine_94.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_94.TabIndex = 1074
        Me._ctlLine_95.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_95, CType(95, Short))
        Me._ctlLine_95.Location = New System.Drawing.Point(0, 456)
        Me._ctlLine_95.Name = "_ctlLine_95"
        Me._ctlLine_95.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_95.TabIndex = 1075
        Me._ctlLine_96.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_96, CType(96, Short))
        Me._ctlLine_96.Location = New System.Drawing.Point(768, 264)
        Me._ctlLine_96.Name = "_ctlLine_96"
        Me._ctlLine_96.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_96.TabIndex = 1076
        Me._ctlLine_97.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_97, CType(97, Short))
        Me._ctlLine_97.Location = New System.Drawing.Point(768, 312)
        Me._ctlLine_97.Name = "_ctlLine_97"
        Me._ctlLine_97.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_97.TabIndex = 1077
        Me._ctlLine_98.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_98, CType(98, Short))
        Me._ctlLine_98.Location = New System.Drawing.Point(768, 360)
        Me._ctlLine_98.Name = "_ctlLine_98"
        Me._ctlLine_98.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_98.TabIndex = 1078
        Me._ctlLine_99.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_99, CType(99, Short))
        Me._ctlLine_99.Location = New System.Drawing.Point(768, 408)
        Me._ctlLine_99.Name = "_ctlLine_99"
        Me._ctlLine_99.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_99.TabIndex = 1079
        Me._ctlLine_100.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_100, CType(100, Short))
        Me._ctlLine_100.Location = New System.Drawing.Point(768, 456)
        Me._ctlLine_100.Name = "_ctlLine_100"
        Me._ctlLine_100.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_100.TabIndex = 1080
        Me._ctlLine_101.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_101, CType(101, Short))
        Me._ctlLine_101.Location = New System.Drawing.Point(0, 472)
        Me._ctlLine_101.Name = "_ctlLine_101"
        Me._ctlLine_101.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_101.TabIndex = 1081
        Me._ctlLine_102.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_102, CType(102, Short))
        Me._ctlLine_102.Location = New System.Drawing.Point(0, 264)
        Me._ctlLine_102.Name = "_ctlLine_102"
        Me._ctlLine_102.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_102.TabIndex = 1082
        Me._ctlLine_103.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_103, CType(103, Short))
        Me._ctlLine_103.Location = New System.Drawing.Point(0, 264)
        Me._ctlLine_103.Name = "_ctlLine_103"
        Me._ctlLine_103.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_103.TabIndex = 1083
        Me._ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_104, CType(104, Short))
        Me._ctlLine_104.Location = New System.Drawing.Point(768, 264)
        Me._ctlLine_104.Name = "_ctlLine_104"
        Me._ctlLine_104.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_104.TabIndex = 1084
        Me._ctlLine_105.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_105, CType(105, Short))
        Me._ctlLine_105.Location = New System.Drawing.Point(0, 280)
        Me._ctlLine_105.Name = "_ctlLine_105"
        Me._ctlLine_105.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_105.TabIndex = 1085
        Me._ctlLine_106.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_106, CType(106, Short))
        Me._ctlLine_106.Location = New System.Drawing.Point(14, 264)
        Me._ctlLine_106.Name = "_ctlLine_106"
        Me._ctlLine_106.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_106.TabIndex = 1086
        Me._ctlLine_107.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_107, CType(107, Short))
        Me._ctlLine_107.Location = New System.Drawing.Point(62, 264)
        Me._ctlLine_107.Name = "_ctlLine_107"
        Me._ctlLine_107.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_107.TabIndex = 1087
        Me._ctlLine_108.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_108, CType(108, Short))
        Me._ctlLine_108.Location = New System.Drawing.Point(398, 264)
        Me._ctlLine_108.Name = "_ctlLine_108"
        Me._ctlLine_108.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_108.TabIndex = 1088
        Me._ctlLine_109.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_109, CType(109, Short))
        Me._ctlLine_109.Location = New System.Drawing.Point(638, 264)
        Me._ctlLine_109.Name = "_ctlLine_109"
        Me._ctlLine_109.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_109.TabIndex = 1089
        Me._ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_110, CType(110, Short))
        Me._ctlLine_110.Location = New System.Drawing.Point(667, 264)
        Me._ctlLine_110.Name = "_ctlLine_110"
        Me._ctlLine_110.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_110.TabIndex = 1090
        Me._ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_111, CType(111, Short))
        Me._ctlLine_111.Location = New System.Drawing.Point(701, 264)
        Me._ctlLine_111.Name = "_ctlLine_111"
        Me._ctlLine_111.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_111.TabIndex = 1091
        Me._ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_112, CType(112, Short))
        Me._ctlLine_112.Location = New System.Drawing.Point(744, 264)
        Me._ctlLine_112.Name = "_ctlLine_112"
        Me._ctlLine_112.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_112.TabIndex = 1092
        Me._ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_113, CType(113, Short))
        Me._ctlLine_113.Location = New System.Drawing.Point(0, 280)
        Me._ctlLine_113.Name = "_ctlLine_113"
        Me._ctlLine_113.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_113.TabIndex = 1093
        Me._ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_114, CType(114, Short))
        Me._ctlLine_114.Location = New System.Drawing.Point(14, 280)
        Me._ctlLine_114.Name = "_ctlLine_114"
        Me._ctlLine_114.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_114.TabIndex = 1094
        Me._ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_115, CType(115, Short))
        Me._ctlLine_115.Location = New System.Drawing.Point(62, 280)
        Me._ctlLine_115.Name = "_ctlLine_115"
        Me._ctlLine_115.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_115.TabIndex = 1095
        Me._ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_116, CType(116, Short))
        Me._ctlLine_116.Location = New System.Drawing.Point(398, 280)
        Me._ctlLine_116.Name = "_ctlLine_116"
        Me._ctlLine_116.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_116.TabIndex = 1096
        Me._ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_117, CType(117, Short))
        Me._ctlLine_117.Location = New System.Drawing.Point(638, 280)
        Me._ctlLine_117.Name = "_ctlLine_117"
        Me._ctlLine_117.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_117.TabIndex = 1097
        Me._ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_118, CType(118, Short))
        Me._ctlLine_118.Location = New System.Drawing.Point(667, 280)
        Me._ctlLine_118.Name = "_ctlLine_118"
        Me._ctlLine_118.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_118.TabIndex = 1098
        Me._ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_119, CType(119, Short))
        Me._ctlLine_119.Location = New System.Drawing.Point(701, 280)
        Me._ctlLine_119.Name = "_ctlLine_119"
        Me._ctlLine_119.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_119.TabIndex = 1099
        Me._ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_120, CType(120, Short))
        Me._ctlLine_120.Location = New System.Drawing.Point(744, 280)
        Me._ctlLine_120.Name = "_ctlLine_120"
        Me._ctlLine_120.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_120.TabIndex = 1100
        Me._ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_121, CType(121, Short))
        Me._ctlLine_121.Location = New System.Drawing.Point(0, 296)
        Me._ctlLine_121.Name = "_ctlLine_121"
        Me._ctlLine_121.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_121.TabIndex = 1101
        Me._ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_122, CType(122, Short))
        Me._ctlLine_122.Location = New System.Drawing.Point(0, 296)
        Me._ctlLine_122.Name = "_ctlLine_122"
        Me._ctlLine_122.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_122.TabIndex = 1102
        Me._ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_123, CType(123, Short))
        Me._ctlLine_123.Location = New System.Drawing.Point(14, 296)
        Me._ctlLine_123.Name = "_ctlLine_123"
        Me._ctlLine_123.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_123.TabIndex = 1103
        Me._ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_124, CType(124, Short))
        Me._ctlLine_124.Location = New System.Drawing.Point(62, 296)
        Me._ctlLine_124.Name = "_ctlLine_124"
        Me._ctlLine_124.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_124.TabIndex = 1104
        Me._ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_125, CType(125, Short))
        Me._ctlLine_125.Location = New System.Drawing.Point(398, 296)
        Me._ctlLine_125.Name = "_ctlLine_125"
        Me._ctlLine_125.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_125.TabIndex = 1105
        Me._ctlLine_126.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_126, CType(126, Short))
        Me._ctlLine_126.Location = New System.Drawing.Point(638, 296)
        Me._ctlLine_126.Name = "_ctlLine_126"
        Me._ctlLine_126.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_126.TabIndex = 1106
        Me._ctlLine_127.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_127, CType(127, Short))
        Me._ctlLine_127.Location = New System.Drawing.Point(667, 296)
        Me._ctlLine_127.Name = "_ctlLine_127"
        Me._ctlLine_127.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_127.TabIndex = 1107
        Me._ctlLine_128.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_128, CType(128, Short))
        Me._ctlLine_128.Location = New System.Drawing.Point(701, 296)
        Me._ctlLine_128.Name = "_ctlLine_128"
        Me._ctlLine_128.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_128.TabIndex = 1108
        Me._ctlLine_129.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_129, CType(129, Short))
        Me._ctlLine_129.Location = New System.Drawing.Point(744, 296)
        Me._ctlLine_129.Name = "_ctlLine_129"
        Me._ctlLine_129.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_129.TabIndex = 1109
        Me._ctlLine_130.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_130, CType(130, Short))
        Me._ctlLine_130.Location = New System.Drawing.Point(0, 312)
        Me._ctlLine_130.Name = "_ctlLine_130"
        Me._ctlLine_130.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_130.TabIndex = 1110
        Me._ctlLine_131.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_131, CType(131, Short))
        Me._ctlLine_131.Location = New System.Drawing.Point(0, 312)
        Me._ctlLine_131.Name = "_ctlLine_131"
        Me._ctlLine_131.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_131.TabIndex = 1111
        Me._ctlLine_132.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_132, CType(132, Short))
        Me._ctlLine_132.Location = New System.Drawing.Point(14, 312)
        Me._ctlLine_132.Name = "_ctlLine_132"
        Me._ctlLine_132.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_132.TabIndex = 1112
        Me._ctlLine_133.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_133, CType(133, Short))
        Me._ctlLine_133.Location = New System.Drawing.Point(62, 312)
        Me._ctlLine_133.Name = "_ctlLine_133"
        Me._ctlLine_133.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_133.TabIndex = 1113
        Me._ctlLine_134.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_134, CType(134, Short))
        Me._ctlLine_134.Location = New System.Drawing.Point(398, 312)
        Me._ctlLine_134.Name = "_ctlLine_134"
        Me._ctlLine_134.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_134.TabIndex = 1114
        Me._ctlLine_135.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_135, CType(135, Short))
        Me._ctlLine_135.Location = New System.Drawing.Point(638, 312)
        Me._ctlLine_135.Name = "_ctlLine_135"
        Me._ctlLine_135.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_135.TabIndex = 1115
        Me._ctlLine_136.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_136, CType(136, Short))
        Me._ctlLine_136.Location = New System.Drawing.Point(667, 312)
        Me._ctlLine_136.Name = "_ctlLine_136"
        Me._ctlLine_136.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_136.TabIndex = 1116
        Me._ctlLine_137.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_137, CType(137, Short))
        Me._ctlLine_137.Location = New System.Drawing.Point(701, 312)
        Me._ctlLine_137.Name = "_ctlLine_137"
        Me._ctlLine_137.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_137.TabIndex = 1117
        Me._ctlLine_138.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_138, CType(138, Short))
        Me._ctlLine_138.Location = New System.Drawing.Point(744, 312)
        Me._ctlLine_138.Name = "_ctlLine_138"
        Me._ctlLine_138.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_138.TabIndex = 1118
        Me._ctlLine_139.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_139, CType(139, Short))
        Me._ctlLine_139.Location = New System.Drawing.Point(0, 328)
        Me._ctlLine_139.Name = "_ctlLine_139"
        Me._ctlLine_139.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_139.TabIndex = 1119
        Me._ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_140, CType(140, Short))
        Me._ctlLine_140.Location = New System.Drawing.Point(0, 328)
        Me._ctlLine_140.Name = "_ctlLine_140"
        Me._ctlLine_140.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_140.TabIndex = 1120
        Me._ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_141, CType(141, Short))
        Me._ctlLine_141.Location = New System.Drawing.Point(14, 328)
        Me._ctlLine_141.Name = "_ctlLine_141"
        Me._ctlLine_141.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_141.TabIndex = 1121
        Me._ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_142, CType(142, Short))
        Me._ctlLine_142.Location = New System.Drawing.Point(62, 328)
        Me._ctlLine_142.Name = "_ctlLine_142"
        Me._ctlLine_142.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_142.TabIndex = 1122
        Me._ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_143, CType(143, Short))
        Me._ctlLine_143.Location = New System.Drawing.Point(398, 328)
        Me._ctlLine_143.Name = "_ctlLine_143"
        Me._ctlLine_143.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_143.TabIndex = 1123
        Me._ctlLine_144.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_144, CType(144, Short))
        Me._ctlLine_144.Location = New System.Drawing.Point(638, 328)
        Me._ctlLine_144.Name = "_ctlLine_144"
        Me._ctlLine_144.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_144.TabIndex = 1124
        Me._ctlLine_145.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_145, CType(145, Short))
        Me._ctlLine_145.Location = New System.Drawing.Point(667, 328)
        Me._ctlLine_145.Name = "_ctlLine_145"
        Me._ctlLine_145.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_145.TabIndex = 1125
        Me._ctlLine_146.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_146, CType(146, Short))
        Me._ctlLine_146.Location = New System.Drawing.Point(701, 328)
        Me._ctlLine_146.Name = "_ctlLine_146"
        Me._ctlLine_146.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_146.TabIndex = 1126
        Me._ctlLine_147.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_147, CType(147, Short))
        Me._ctlLine_147.Location = New System.Drawing.Point(744, 328)
        Me._ctlLine_147.Name = "_ctlLine_147"
        Me._ctlLine_147.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_147.TabIndex = 1127
        Me._ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_148, CType(148, Short))
        Me._ctlLine_148.Location = New System.Drawing.Point(0, 344)
        Me._ctlLine_148.Name = "_ctlLine_148"
        Me._ctlLine_148.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_148.TabIndex = 1128
        Me._ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_149, CType(149, Short))
        Me._ctlLine_149.Location = New System.Drawing.Point(0, 344)
        Me._ctlLine_149.Name = "_ctlLine_149"
        Me._ctlLine_149.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_149.TabIndex = 1129
        Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_150, CType(150, Short))
        Me._ctlLine_150.Location = New System.Drawing.Point(0, 344)
        Me._ctlLine_150.Name = "_ctlLine_150"
        Me._ctlLine_150.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_150.TabIndex = 1130
        Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_151, CType(151, Short))
        Me._ctlLine_151.Location = New System.Drawing.Point(0, 344)
        Me._ctlLine_151.Name = "_ctlLine_151"
        Me._ctlLine_151.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_151.TabIndex = 1131
        Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_152, CType(152, Short))
        Me._ctlLine_152.Location = New System.Drawing.Point(768, 344)
        Me._ctlLine_152.Name = "_ctlLine_152"
        Me._ctlLine_152.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_152.TabIndex = 1132
        Me._ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_153, CType(153, Short))
        Me._ctlLine_153.Location = New System.Drawing.Point(0, 360)
        Me._ctlLine_153.Name = "_ctlLine_153"
        Me._ctlLine_153.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_153.TabIndex = 1133
        Me._ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_154, CType(154, Short))
        Me._ctlLine_154.Location = New System.Drawing.Point(14, 344)
        Me._ctlLine_154.Name = "_ctlLine_154"
        Me._ctlLine_154.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_154.TabIndex = 1134
        Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_155, CType(155, Short))
        Me._ctlLine_155.Location = New System.Drawing.Point(72, 344)
        Me._ctlLine_155.Name = "_ctlLine_155"
        Me._ctlLine_155.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_155.TabIndex = 1135
        Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_156, CType(156, Short))
        Me._ctlLine_156.Location = New System.Drawing.Point(110, 344)
        Me._ctlLine_156.Name = "_ctlLine_156"
        Me._ctlLine_156.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_156.TabIndex = 1136
        Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_157, CType(157, Short))
        Me._ctlLine_157.Location = New System.Drawing.Point(149, 344)
        Me._ctlLine_157.Name = "_ctlLine_157"
        Me._ctlLine_157.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_157.TabIndex = 1137
        Me._ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_158, CType(158, Short))
        Me._ctlLine_158.Location = New System.Drawing.Point(187, 344)
        Me._ctlLine_158.Name = "_ctlLine_158"
        Me._ctlLine_158.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_158.TabIndex = 1138
        Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_159, CType(159, Short))
        Me._ctlLine_159.Location = New System.Drawing.Point(216, 344)
        Me._ctlLine_159.Name = "_ctlLine_159"
        Me._ctlLine_159.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_159.TabIndex = 1139
        Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_160, CType(160, Short))
        Me._ctlLine_160.Location = New System.Drawing.Point(245, 344)
        Me._ctlLine_160.Name = "_ctlLine_160"
        Me._ctlLine_160.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_160.TabIndex = 1140
        Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_161, CType(161, Short))
        Me._ctlLine_161.Location = New System.Drawing.Point(274, 344)
        Me._ctlLine_161.Name = "_ctlLine_161"
        Me._ctlLine_161.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_161.TabIndex = 1141
        Me._ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_162, CType(162, Short))
        Me._ctlLine_162.Location = New System.Drawing.Point(298, 344)
        Me._ctlLine_162.Name = "_ctlLine_162"
        Me._ctlLine_162.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_162.TabIndex = 1142
        Me._ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_163, CType(163, Short))
        Me._ctlLine_163.Location = New System.Drawing.Point(322, 344)
        Me._ctlLine_163.Name = "_ctlLine_163"
        Me._ctlLine_163.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_163.TabIndex = 1143
        Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_164, CType(164, Short))
        Me._ctlLine_164.Location = New System.Drawing.Point(346, 344)
        Me._ctlLine_164.Name = "_ctlLine_164"
        Me._ctlLine_164.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_164.TabIndex = 1144
        Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_165, CType(165, Short))
        Me._ctlLine_165.Location = New System.Drawing.Point(370, 344)
        Me._ctlLine_165.Name = "_ctlLine_165"
        Me._ctlLine_165.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_165.TabIndex = 1145
        Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_166, CType(166, Short))
        Me._ctlLine_166.Location = New System.Drawing.Point(437, 344)
        Me._ctlLine_166.Name = "_ctlLine_166"
        Me._ctlLine_166.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_166.TabIndex = 1146
        Me._ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_167, CType(167, Short))
        Me._ctlLine_167.Location = New System.Drawing.Point(494, 344)
        Me._ctlLine_167.Name = "_ctlLine_167"
        Me._ctlLine_167.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_167.TabIndex = 1147
        Me._ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_168, CType(168, Short))
        Me._ctlLine_168.Location = New System.Drawing.Point(528, 344)
        Me._ctlLine_168.Name = "_ctlLine_168"
        Me._ctlLine_168.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_168.TabIndex = 1148
        Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_169, CType(169, Short))
        Me._ctlLine_169.Location = New System.Drawing.Point(701, 344)
        Me._ctlLine_169.Name = "_ctlLine_169"
        Me._ctlLine_169.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_169.TabIndex = 1149
        Me._ctlLine_170.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_170, CType(170, Short))
        Me._ctlLine_170.Location = New System.Drawing.Point(528, 352)
        Me._ctlLine_170.Name = "_ctlLine_170"
        Me._ctlLine_170.Size = New System.Drawing.Size(1, 8)
        Me._ctlLine_170.TabIndex = 1150
        Me._ctlLine_171.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_171, CType(171, Short))
        Me._ctlLine_171.Location = New System.Drawing.Point(557, 352)
        Me._ctlLine_171.Name = "_ctlLine_171"
        Me._ctlLine_171.Size = New System.Drawing.Size(1, 8)
        Me._ctlLine_171.TabIndex = 1151
        Me._ctlLine_172.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_172, CType(172, Short))
        Me._ctlLine_172.Location = New System.Drawing.Point(586, 352)
        Me._ctlLine_172.Name = "_ctlLine_172"
        Me._ctlLine_172.Size = New System.Drawing.Size(1, 8)
        Me._ctlLine_172.TabIndex = 1152
        Me._ctlLine_173.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_173, CType(173, Short))
        Me._ctlLine_173.Location = New System.Drawing.Point(614, 352)
        Me._ctlLine_173.Name = "_ctlLine_173"
        Me._ctlLine_173.Size = New System.Drawing.Size(1, 8)
        Me._ctlLine_173.TabIndex = 1153
        Me._ctlLine_174.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_174, CType(174, Short))
        Me._ctlLine_174.Location = New System.Drawing.Point(643, 352)
        Me._ctlLine_174.Name = "_ctlLine_174"
        Me._ctlLine_174.Size = New System.Drawing.Size(1, 8)
        Me._ctlLine_174.TabIndex = 1154
        Me._ctlLine_175.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_175, CType(175, Short))
        Me._ctlLine_175.Location = New System.Drawing.Point(672, 352)
        Me._ctlLine_175.Name = "_ctlLine_175"
        Me._ctlLine_175.Size = New System.Drawing.Size(1, 8)
        Me._ctlLine_175.TabIndex = 1155
        Me._ctlLine_176.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_176, CType(176, Short))
        Me._ctlLine_176.Location = New System.Drawing.Point(0, 360)
        Me._ctlLine_176.Name = "_ctlLine_176"
        Me._ctlLine_176.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_176.TabIndex = 1156
        Me._ctlLine_177.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_177, CType(177, Short))
        Me._ctlLine_177.Location = New System.Drawing.Point(14, 360)
        Me._ctlLine_177.Name = "_ctlLine_177"
        Me._ctlLine_177.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_177.TabIndex = 1157
        Me._ctlLine_178.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_178, CType(178, Short))
        Me._ctlLine_178.Location = New System.Drawing.Point(72, 360)
        Me._ctlLine_178.Name = "_ctlLine_178"
        Me._ctlLine_178.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_178.TabIndex = 1158
        Me._ctlLine_179.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_179, CType(179, Short))
        Me._ctlLine_179.Location = New System.Drawing.Point(110, 360)
        Me._ctlLine_179.Name = "_ctlLine_179"
        Me._ctlLine_179.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_179.TabIndex = 1159
        Me._ctlLine_180.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_180, CType(180, Short))
        Me._ctlLine_180.Location = New System.Drawing.Point(149, 360)
        Me._ctlLine_180.Name = "_ctlLine_180"
        Me._ctlLine_180.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_180.TabIndex = 1160
        Me._ctlLine_181.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_181, CType(181, Short))
        Me._ctlLine_181.Location = New System.Drawing.Point(187, 360)
        Me._ctlLine_181.Name = "_ctlLine_181"
        Me._ctlLine_181.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_181.TabIndex = 1161
        Me._ctlLine_182.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_182, CType(182, Short))
        Me._ctlLine_182.Location = New System.Drawing.Point(216, 360)
        Me._ctlLine_182.Name = "_ctlLine_182"
        Me._ctlLine_182.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_182.TabIndex = 1162
        Me._ctlLine_183.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_183, CType(183, Short))
        Me._ctlLine_183.Location = New System.Drawing.Point(245, 360)
        Me._ctlLine_183.Name = "_ctlLine_183"
        Me._ctlLine_183.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_183.TabIndex = 1163
        Me._ctlLine_184.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_184, CType(184, Short))
        Me._ctlLine_184.Location = New System.Drawing.Point(274, 360)
        Me._ctlLine_184.Name = "_ctlLine_184"
        Me._ctlLine_184.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_184.TabIndex = 1164
        Me._ctlLine_185.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_185, CType(185, Short))
        Me._ctlLine_185.Location = New System.Drawing.Point(298, 360)
        Me._ctlLine_185.Name = "_ctlLine_185"
        Me._ctlLine_185.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_185.TabIndex = 1165
        Me._ctlLine_186.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_186, CType(186, Short))
        Me._ctlLine_186.Location = New System.Drawing.Point(322, 360)
        Me._ctlLine_186.Name = "_ctlLine_186"
        Me._ctlLine_186.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_186.TabIndex = 1166
        Me._ctlLine_187.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_187, CType(187, Short))
        Me._ctlLine_187.Location = New System.Drawing.Point(346, 360)
        Me._ctlLine_187.Name = "_ctlLine_187"
        Me._ctlLine_187.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_187.TabIndex = 1167
        Me._ctlLine_188.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_188, CType(188, Short))
        Me._ctlLine_188.Location = New System.Drawing.Point(370, 360)
        Me._ctlLine_188.Name = "_ctlLine_188"
        Me._ctlLine_188.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_188.TabIndex = 1168
        Me._ctlLine_189.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_189, CType(189, Short))
        Me._ctlLine_189.Location = New System.Drawing.Point(437, 360)
        Me._ctlLine_189.Name = "_ctlLine_189"
        Me._ctlLine_189.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_189.TabIndex = 1169
        Me._ctlLine_190.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_190, CType(190, Short))
        Me._ctlLine_190.Location = New System.Drawing.Point(494, 360)
        Me._ctlLine_190.Name = "_ctlLine_190"
        Me._ctlLine_190.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_190.TabIndex = 1170
        Me._ctlLine_191.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_191, CType(191, Short))
        Me._ctlLine_191.Location = New System.Drawing.Point(528, 360)
        Me._ctlLine_191.Name = "_ctlLine_191"
        Me._ctlLine_191.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_191.TabIndex = 1171
        Me._ctlLine_192.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_192, CType(192, Short))
        Me._ctlLine_192.Location = New System.Drawing.Point(557, 360)
        Me._ctlLine_192.Name = "_ctlLine_192"
        Me._ctlLine_192.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_192.TabIndex = 1172
        Me._ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_193, CType(193, Short))
        Me._ctlLine_193.Location = New System.Drawing.Point(586, 360)
        Me._ctlLine_193.Name = "_ctlLine_193"
        Me._ctlLine_193.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_193.TabIndex = 1173
        Me._ctlLine_194.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_194, CType(194, Short))
        Me._ctlLine_194.Location = New System.Drawing.Point(614, 360)
        Me._ctlLine_194.Name = "_ctlLine_194"
        Me._ctlLine_194.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_194.TabIndex = 1174
        Me._ctlLine_195.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_195, CType(195, Short))
        Me._ctlLine_195.Location = New System.Drawing.Point(643, 360)
        Me._ctlLine_195.Name = "_ctlLine_195"
        Me._ctlLine_195.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_195.TabIndex = 1175
        Me._ctlLine_196.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_196, CType(196, Short))
        Me._ctlLine_196.Location = New System.Drawing.Point(672, 360)
        Me._ctlLine_196.Name = "_ctlLine_196"
        Me._ctlLine_196.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_196.TabIndex = 1176
        Me._ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_197, CType(197, Short))
        Me._ctlLine_197.Location = New System.Drawing.Point(701, 360)
        Me._ctlLine_197.Name = "_ctlLine_197"
        Me._ctlLine_197.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_197.TabIndex = 1177
        Me._ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_198, CType(198, Short))
        Me._ctlLine_198.Location = New System.Drawing.Point(0, 376)
        Me._ctlLine_198.Name = "_ctlLine_198"
        Me._ctlLine_198.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_198.TabIndex = 1178
        Me._ctlLine_199.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_199, CType(199, Short))
        Me._ctlLine_199.Location = New System.Drawing.Point(0, 376)
        Me._ctlLine_199.Name = "_ctlLine_199"
        Me._ctlLine_199.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_199.TabIndex = 1179
        Me._ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_200, CType(200, Short))
        Me._ctlLine_200.Location = New System.Drawing.Point(14, 376)
        Me._ctlLine_200.Name = "_ctlLine_200"
        Me._ctlLine_200.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_200.TabIndex = 1180
        Me._ctlLine_201.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_201, CType(201, Short))
        Me._ctlLine_201.Location = New System.Drawing.Point(72, 376)
        Me._ctlLine_201.Name = "_ctlLine_201"
        Me._ctlLine_201.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_201.TabIndex = 1181
        Me._ctlLine_202.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_202, CType(202, Short))
    End Sub
#End Region
End Class
