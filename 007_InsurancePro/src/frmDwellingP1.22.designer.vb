Partial Class frmDwellingP1
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me._ctlLine_263.Location = New System.Drawing.Point(707, 748)
        Me._ctlLine_263.Name = "_ctlLine_263"
        Me._ctlLine_263.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_263.TabIndex = 1086
        Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_264, CType(264, Short))
        Me._ctlLine_264.Location = New System.Drawing.Point(707, 796)
        Me._ctlLine_264.Name = "_ctlLine_264"
        Me._ctlLine_264.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_264.TabIndex = 1087
        Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_265, CType(265, Short))
        Me._ctlLine_265.Location = New System.Drawing.Point(726, 748)
        Me._ctlLine_265.Name = "_ctlLine_265"
        Me._ctlLine_265.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_265.TabIndex = 1088
        Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_266, CType(266, Short))
        Me._ctlLine_266.Location = New System.Drawing.Point(726, 796)
        Me._ctlLine_266.Name = "_ctlLine_266"
        Me._ctlLine_266.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_266.TabIndex = 1089
        Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_267, CType(267, Short))
        Me._ctlLine_267.Location = New System.Drawing.Point(747, 748)
        Me._ctlLine_267.Name = "_ctlLine_267"
        Me._ctlLine_267.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_267.TabIndex = 1090
        Me._ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_268, CType(268, Short))
        Me._ctlLine_268.Location = New System.Drawing.Point(747, 796)
        Me._ctlLine_268.Name = "_ctlLine_268"
        Me._ctlLine_268.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_268.TabIndex = 1091
        Me._ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_269, CType(269, Short))
        Me._ctlLine_269.Location = New System.Drawing.Point(1, 764)
        Me._ctlLine_269.Name = "_ctlLine_269"
        Me._ctlLine_269.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_269.TabIndex = 1092
        Me._ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_270, CType(270, Short))
        Me._ctlLine_270.Location = New System.Drawing.Point(1, 764)
        Me._ctlLine_270.Name = "_ctlLine_270"
        Me._ctlLine_270.Size = New System.Drawing.Size(149, 1)
        Me._ctlLine_270.TabIndex = 1093
        Me._ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_271, CType(271, Short))
        Me._ctlLine_271.Location = New System.Drawing.Point(78, 764)
        Me._ctlLine_271.Name = "_ctlLine_271"
        Me._ctlLine_271.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_271.TabIndex = 1094
        Me._ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_272, CType(272, Short))
        Me._ctlLine_272.Location = New System.Drawing.Point(116, 764)
        Me._ctlLine_272.Name = "_ctlLine_272"
        Me._ctlLine_272.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_272.TabIndex = 1095
        Me._ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_273, CType(273, Short))
        Me._ctlLine_273.Location = New System.Drawing.Point(150, 764)
        Me._ctlLine_273.Name = "_ctlLine_273"
        Me._ctlLine_273.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_273.TabIndex = 1096
        Me._ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_274, CType(274, Short))
        Me._ctlLine_274.Location = New System.Drawing.Point(159, 764)
        Me._ctlLine_274.Name = "_ctlLine_274"
        Me._ctlLine_274.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_274.TabIndex = 1097
        Me._ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_275, CType(275, Short))
        Me._ctlLine_275.Location = New System.Drawing.Point(198, 764)
        Me._ctlLine_275.Name = "_ctlLine_275"
        Me._ctlLine_275.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_275.TabIndex = 1098
        Me._ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_276, CType(276, Short))
        Me._ctlLine_276.Location = New System.Drawing.Point(207, 764)
        Me._ctlLine_276.Name = "_ctlLine_276"
        Me._ctlLine_276.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_276.TabIndex = 1099
        Me._ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_277, CType(277, Short))
        Me._ctlLine_277.Location = New System.Drawing.Point(246, 764)
        Me._ctlLine_277.Name = "_ctlLine_277"
        Me._ctlLine_277.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_277.TabIndex = 1100
        Me._ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_278, CType(278, Short))
        Me._ctlLine_278.Location = New System.Drawing.Point(308, 764)
        Me._ctlLine_278.Name = "_ctlLine_278"
        Me._ctlLine_278.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_278.TabIndex = 1101
        Me._ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_279, CType(279, Short))
        Me._ctlLine_279.Location = New System.Drawing.Point(308, 812)
        Me._ctlLine_279.Name = "_ctlLine_279"
        Me._ctlLine_279.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_279.TabIndex = 1102
        Me._ctlLine_280.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_280, CType(280, Short))
        Me._ctlLine_280.Location = New System.Drawing.Point(342, 764)
        Me._ctlLine_280.Name = "_ctlLine_280"
        Me._ctlLine_280.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_280.TabIndex = 1103
        Me._ctlLine_281.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_281, CType(281, Short))
        Me._ctlLine_281.Location = New System.Drawing.Point(467, 764)
        Me._ctlLine_281.Name = "_ctlLine_281"
        Me._ctlLine_281.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_281.TabIndex = 1104
        Me._ctlLine_282.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_282, CType(282, Short))
        Me._ctlLine_282.Location = New System.Drawing.Point(486, 764)
        Me._ctlLine_282.Name = "_ctlLine_282"
        Me._ctlLine_282.Size = New System.Drawing.Size(140, 1)
        Me._ctlLine_282.TabIndex = 1105
        Me._ctlLine_283.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_283, CType(283, Short))
        Me._ctlLine_283.Location = New System.Drawing.Point(553, 764)
        Me._ctlLine_283.Name = "_ctlLine_283"
        Me._ctlLine_283.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_283.TabIndex = 1106
        Me._ctlLine_284.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_284, CType(284, Short))
        Me._ctlLine_284.Location = New System.Drawing.Point(572, 764)
        Me._ctlLine_284.Name = "_ctlLine_284"
        Me._ctlLine_284.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_284.TabIndex = 1107
        Me._ctlLine_285.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_285, CType(285, Short))
        Me._ctlLine_285.Location = New System.Drawing.Point(625, 764)
        Me._ctlLine_285.Name = "_ctlLine_285"
        Me._ctlLine_285.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_285.TabIndex = 1108
        Me._ctlLine_286.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_286, CType(286, Short))
        Me._ctlLine_286.Location = New System.Drawing.Point(39, 780)
        Me._ctlLine_286.Name = "_ctlLine_286"
        Me._ctlLine_286.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_286.TabIndex = 1109
        Me._ctlLine_287.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_287, CType(287, Short))
        Me._ctlLine_287.Location = New System.Drawing.Point(265, 780)
        Me._ctlLine_287.Name = "_ctlLine_287"
        Me._ctlLine_287.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_287.TabIndex = 1110
        Me._ctlLine_288.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_288, CType(288, Short))
        Me._ctlLine_288.Location = New System.Drawing.Point(308, 780)
        Me._ctlLine_288.Name = "_ctlLine_288"
        Me._ctlLine_288.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_288.TabIndex = 1111
        Me._ctlLine_289.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_289, CType(289, Short))
        Me._ctlLine_289.Location = New System.Drawing.Point(351, 780)
        Me._ctlLine_289.Name = "_ctlLine_289"
        Me._ctlLine_289.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_289.TabIndex = 1112
        Me._ctlLine_290.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_290, CType(290, Short))
        Me._ctlLine_290.Location = New System.Drawing.Point(351, 828)
        Me._ctlLine_290.Name = "_ctlLine_290"
        Me._ctlLine_290.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_290.TabIndex = 1113
        Me._ctlLine_291.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_291, CType(291, Short))
        Me._ctlLine_291.Location = New System.Drawing.Point(390, 780)
        Me._ctlLine_291.Name = "_ctlLine_291"
        Me._ctlLine_291.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_291.TabIndex = 1114
        Me._ctlLine_292.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_292, CType(292, Short))
        Me._ctlLine_292.Location = New System.Drawing.Point(390, 828)
        Me._ctlLine_292.Name = "_ctlLine_292"
        Me._ctlLine_292.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_292.TabIndex = 1115
        Me._ctlLine_293.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_293, CType(293, Short))
        Me._ctlLine_293.Location = New System.Drawing.Point(428, 780)
        Me._ctlLine_293.Name = "_ctlLine_293"
        Me._ctlLine_293.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_293.TabIndex = 1116
        Me._ctlLine_294.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_294, CType(294, Short))
        Me._ctlLine_294.Location = New System.Drawing.Point(428, 828)
        Me._ctlLine_294.Name = "_ctlLine_294"
        Me._ctlLine_294.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_294.TabIndex = 1117
        Me._ctlLine_295.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_295, CType(295, Short))
        Me._ctlLine_295.Location = New System.Drawing.Point(467, 780)
        Me._ctlLine_295.Name = "_ctlLine_295"
        Me._ctlLine_295.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_295.TabIndex = 1118
        Me._ctlLine_296.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_296, CType(296, Short))
        Me._ctlLine_296.Location = New System.Drawing.Point(625, 780)
        Me._ctlLine_296.Name = "_ctlLine_296"
        Me._ctlLine_296.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_296.TabIndex = 1119
        Me._ctlLine_297.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_297, CType(297, Short))
        Me._ctlLine_297.Location = New System.Drawing.Point(1, 796)
        Me._ctlLine_297.Name = "_ctlLine_297"
        Me._ctlLine_297.Size = New System.Drawing.Size(77, 1)
        Me._ctlLine_297.TabIndex = 1120
        Me._ctlLine_298.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_298, CType(298, Short))
        Me._ctlLine_298.Location = New System.Drawing.Point(116, 796)
        Me._ctlLine_298.Name = "_ctlLine_298"
        Me._ctlLine_298.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_298.TabIndex = 1121
        Me._ctlLine_299.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_299, CType(299, Short))
        Me._ctlLine_299.Location = New System.Drawing.Point(207, 796)
        Me._ctlLine_299.Name = "_ctlLine_299"
        Me._ctlLine_299.Size = New System.Drawing.Size(101, 1)
        Me._ctlLine_299.TabIndex = 1122
        Me._ctlLine_300.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_300, CType(300, Short))
        Me._ctlLine_300.Location = New System.Drawing.Point(308, 796)
        Me._ctlLine_300.Name = "_ctlLine_300"
        Me._ctlLine_300.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_300.TabIndex = 1123
        Me._ctlLine_301.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_301, CType(301, Short))
        Me._ctlLine_301.Location = New System.Drawing.Point(467, 796)
        Me._ctlLine_301.Name = "_ctlLine_301"
        Me._ctlLine_301.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_301.TabIndex = 1124
        Me._ctlLine_302.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_302, CType(302, Short))
        Me._ctlLine_302.Location = New System.Drawing.Point(625, 796)
        Me._ctlLine_302.Name = "_ctlLine_302"
        Me._ctlLine_302.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_302.TabIndex = 1125
        Me._ctlLine_303.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_303, CType(303, Short))
        Me._ctlLine_303.Location = New System.Drawing.Point(1, 812)
        Me._ctlLine_303.Name = "_ctlLine_303"
        Me._ctlLine_303.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_303.TabIndex = 1126
        Me._ctlLine_304.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_304, CType(304, Short))
        Me._ctlLine_304.Location = New System.Drawing.Point(1, 812)
        Me._ctlLine_304.Name = "_ctlLine_304"
        Me._ctlLine_304.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_304.TabIndex = 1127
        Me._ctlLine_305.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_305, CType(305, Short))
        Me._ctlLine_305.Location = New System.Drawing.Point(107, 812)
        Me._ctlLine_305.Name = "_ctlLine_305"
        Me._ctlLine_305.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_305.TabIndex = 1128
        Me._ctlLine_306.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_306, CType(306, Short))
        Me._ctlLine_306.Location = New System.Drawing.Point(116, 812)
        Me._ctlLine_306.Name = "_ctlLine_306"
        Me._ctlLine_306.Size = New System.Drawing.Size(44, 1)
        Me._ctlLine_306.TabIndex = 1129
        Me._ctlLine_307.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_307, CType(307, Short))
        Me._ctlLine_307.Location = New System.Drawing.Point(159, 812)
        Me._ctlLine_307.Name = "_ctlLine_307"
        Me._ctlLine_307.Size = New System.Drawing.Size(149, 1)
        Me._ctlLine_307.TabIndex = 1130
        Me._ctlLine_308.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_308, CType(308, Short))
        Me._ctlLine_308.Location = New System.Drawing.Point(308, 812)
        Me._ctlLine_308.Name = "_ctlLine_308"
        Me._ctlLine_308.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_308.TabIndex = 1131
        Me._ctlLine_309.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_309, CType(309, Short))
        Me._ctlLine_309.Location = New System.Drawing.Point(467, 812)
        Me._ctlLine_309.Name = "_ctlLine_309"
        Me._ctlLine_309.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_309.TabIndex = 1132
        Me._ctlLine_310.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_310, CType(310, Short))
        Me._ctlLine_310.Location = New System.Drawing.Point(467, 812)
        Me._ctlLine_310.Name = "_ctlLine_310"
        Me._ctlLine_310.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_310.TabIndex = 1133
        Me._ctlLine_311.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_311, CType(311, Short))
        Me._ctlLine_311.Location = New System.Drawing.Point(625, 812)
        Me._ctlLine_311.Name = "_ctlLine_311"
        Me._ctlLine_311.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_311.TabIndex = 1134
        Me._ctlLine_312.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_312, CType(312, Short))
        Me._ctlLine_312.Location = New System.Drawing.Point(308, 828)
        Me._ctlLine_312.Name = "_ctlLine_312"
        Me._ctlLine_312.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_312.TabIndex = 1135
        Me._ctlLine_313.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_313, CType(313, Short))
        Me._ctlLine_313.Location = New System.Drawing.Point(625, 828)
        Me._ctlLine_313.Name = "_ctlLine_313"
        Me._ctlLine_313.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_313.TabIndex = 1136
        Me._ctlLine_314.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_314, CType(314, Short))
        Me._ctlLine_314.Location = New System.Drawing.Point(1, 844)
        Me._ctlLine_314.Name = "_ctlLine_314"
        Me._ctlLine_314.Size = New System.Drawing.Size(308, 1)
        Me._ctlLine_314.TabIndex = 1137
        Me._ctlLine_315.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_315, CType(315, Short))
        Me._ctlLine_315.Location = New System.Drawing.Point(159, 844)
        Me._ctlLine_315.Name = "_ctlLine_315"
        Me._ctlLine_315.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_315.TabIndex = 1138
        Me._ctlLine_316.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_316, CType(316, Short))
        Me._ctlLine_316.Location = New System.Drawing.Point(227, 844)
        Me._ctlLine_316.Name = "_ctlLine_316"
        Me._ctlLine_316.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_316.TabIndex = 1139
        Me._ctlLine_317.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_317, CType(317, Short))
        Me._ctlLine_317.Location = New System.Drawing.Point(246, 844)
        Me._ctlLine_317.Name = "_ctlLine_317"
        Me._ctlLine_317.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_317.TabIndex = 1140
        Me._ctlLine_318.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_318, CType(318, Short))
        Me._ctlLine_318.Location = New System.Drawing.Point(308, 844)
        Me._ctlLine_318.Name = "_ctlLine_318"
        Me._ctlLine_318.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_318.TabIndex = 1141
        Me._ctlLine_319.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_319, CType(319, Short))
        Me._ctlLine_319.Location = New System.Drawing.Point(332, 844)
        Me._ctlLine_319.Name = "_ctlLine_319"
        Me._ctlLine_319.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_319.TabIndex = 1142
        Me._ctlLine_320.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_320, CType(320, Short))
        Me._ctlLine_320.Location = New System.Drawing.Point(351, 844)
        Me._ctlLine_320.Name = "_ctlLine_320"
        Me._ctlLine_320.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_320.TabIndex = 1143
        Me._ctlLine_321.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_321, CType(321, Short))
        Me._ctlLine_321.Location = New System.Drawing.Point(457, 844)
        Me._ctlLine_321.Name = "_ctlLine_321"
        Me._ctlLine_321.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_321.TabIndex = 1144
        Me._ctlLine_322.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_322, CType(322, Short))
        Me._ctlLine_322.Location = New System.Drawing.Point(467, 844)
        Me._ctlLine_322.Name = "_ctlLine_322"
        Me._ctlLine_322.Size = New System.Drawing.Size(159, 1)
        Me._ctlLine_322.TabIndex = 1145
        Me._ctlLine_323.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_323, CType(323, Short))
        Me._ctlLine_323.Location = New System.Drawing.Point(524, 844)
        Me._ctlLine_323.Name = "_ctlLine_323"
        Me._ctlLine_323.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_323.TabIndex = 1146
        Me._ctlLine_324.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_324, CType(324, Short))
        Me._ctlLine_324.Location = New System.Drawing.Point(582, 844)
        Me._ctlLine_324.Name = "_ctlLine_324"
        Me._ctlLine_324.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_324.TabIndex = 1147
        Me._ctlLine_325.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_325, CType(325, Short))
        Me._ctlLine_325.Location = New System.Drawing.Point(601, 844)
        Me._ctlLine_325.Name = "_ctlLine_325"
        Me._ctlLine_325.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_325.TabIndex = 1148
        Me._ctlLine_326.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_326, CType(326, Short))
        Me._ctlLine_326.Location = New System.Drawing.Point(625, 844)
        Me._ctlLine_326.Name = "_ctlLine_326"
        Me._ctlLine_326.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_326.TabIndex = 1149
        Me._ctlLine_327.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_327, CType(327, Short))
        Me._ctlLine_327.Location = New System.Drawing.Point(630, 844)
        Me._ctlLine_327.Name = "_ctlLine_327"
        Me._ctlLine_327.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_327.TabIndex = 1150
        Me._ctlLine_328.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_328, CType(328, Short))
        Me._ctlLine_328.Location = New System.Drawing.Point(649, 844)
        Me._ctlLine_328.Name = "_ctlLine_328"
        Me._ctlLine_328.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_328.TabIndex = 1151
        Me._ctlLine_329.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_329, CType(329, Short))
        Me._ctlLine_329.Location = New System.Drawing.Point(678, 844)
        Me._ctlLine_329.Name = "_ctlLine_329"
        Me._ctlLine_329.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_329.TabIndex = 1152
        Me._ctlLine_330.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_330, CType(330, Short))
        Me._ctlLine_330.Location = New System.Drawing.Point(1, 860)
        Me._ctlLine_330.Name = "_ctlLine_330"
        Me._ctlLine_330.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_330.TabIndex = 1153
        Me._ctlLine_331.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_331, CType(331, Short))
        Me._ctlLine_331.Location = New System.Drawing.Point(25, 860)
        Me._ctlLine_331.Name = "_ctlLine_331"
        Me._ctlLine_331.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_331.TabIndex = 1154
        Me._ctlLine_332.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_332, CType(332, Short))
        Me._ctlLine_332.Location = New System.Drawing.Point(83, 860)
        Me._ctlLine_332.Name = "_ctlLine_332"
        Me._ctlLine_332.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_332.TabIndex = 1155
        Me._ctlLine_333.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_333, CType(333, Short))
        Me._ctlLine_333.Location = New System.Drawing.Point(83, 860)
        Me._ctlLine_333.Name = "_ctlLine_333"
        Me._ctlLine_333.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_333.TabIndex = 1156
        Me._ctlLine_334.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_334, CType(334, Short))
        Me._ctlLine_334.Location = New System.Drawing.Point(102, 860)
        Me._ctlLine_334.Name = "_ctlLine_334"
        Me._ctlLine_334.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_334.TabIndex = 1157
        Me._ctlLine_335.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_335, CType(335, Short))
        Me._ctlLine_335.Location = New System.Drawing.Point(159, 860)
        Me._ctlLine_335.Name = "_ctlLine_335"
        Me._ctlLine_335.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_335.TabIndex = 1158
        Me._ctlLine_336.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_336, CType(336, Short))
        Me._ctlLine_336.Location = New System.Drawing.Point(179, 860)
        Me._ctlLine_336.Name = "_ctlLine_336"
        Me._ctlLine_336.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_336.TabIndex = 1159
        Me._ctlLine_337.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_337, CType(337, Short))
        Me._ctlLine_337.Location = New System.Drawing.Point(227, 860)
        Me._ctlLine_337.Name = "_ctlLine_337"
        Me._ctlLine_337.Size = New System.Drawing.Size(250, 1)
        Me._ctlLine_337.TabIndex = 1160
        Me._ctlLine_338.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_338, CType(338, Short))
        Me._ctlLine_338.Location = New System.Drawing.Point(476, 860)
        Me._ctlLine_338.Name = "_ctlLine_338"
        Me._ctlLine_338.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_338.TabIndex = 1161
        Me._ctlLine_339.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_339, CType(339, Short))
        Me._ctlLine_339.Location = New System.Drawing.Point(524, 860)
        Me._ctlLine_339.Name = "_ctlLine_339"
        Me._ctlLine_339.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_339.TabIndex = 1162
        Me._ctlLine_340.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_340, CType(340, Short))
        Me._ctlLine_340.Location = New System.Drawing.Point(543, 860)
        Me._ctlLine_340.Name = "_ctlLine_340"
        Me._ctlLine_340.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_340.TabIndex = 1163
        Me._ctlLine_341.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_341, CType(341, Short))
        Me._ctlLine_341.Location = New System.Drawing.Point(582, 860)
        Me._ctlLine_341.Name = "_ctlLine_341"
        Me._ctlLine_341.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_341.TabIndex = 1164
        Me._ctlLine_342.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_342, CType(342, Short))
        Me._ctlLine_342.Location = New System.Drawing.Point(601, 860)
        Me._ctlLine_342.Name = "_ctlLine_342"
        Me._ctlLine_342.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_342.TabIndex = 1165
        Me._ctlLine_343.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_343, CType(343, Short))
        Me._ctlLine_343.Location = New System.Drawing.Point(601, 860)
        Me._ctlLine_343.Name = "_ctlLine_343"
        Me._ctlLine_343.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_343.TabIndex = 1166
        Me._ctlLine_344.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_344, CType(344, Short))
        Me._ctlLine_344.Location = New System.Drawing.Point(620, 860)
        Me._ctlLine_344.Name = "_ctlLine_344"
        Me._ctlLine_344.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_344.TabIndex = 1167
        Me._ctlLine_345.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_345, CType(345, Short))
        Me._ctlLine_345.Location = New System.Drawing.Point(630, 860)
        Me._ctlLine_345.Name = "_ctlLine_345"
        Me._ctlLine_345.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_345.TabIndex = 1168
        Me._ctlLine_346.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_346, CType(346, Short))
        Me._ctlLine_346.Location = New System.Drawing.Point(678, 860)
        Me._ctlLine_346.Name = "_ctlLine_346"
        Me._ctlLine_346.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_346.TabIndex = 1169
        Me._ctlLine_347.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_347, CType(347, Short))
        Me._ctlLine_347.Location = New System.Drawing.Point(697, 860)
        Me._ctlLine_347.Name = "_ctlLine_347"
        Me._ctlLine_347.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_347.TabIndex = 1170
        Me._ctlLine_348.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_348, CType(348, Short))
        Me._ctlLine_348.Location = New System.Drawing.Point(726, 860)
        Me._ctlLine_348.Name = "_ctlLine_348"
        Me._ctlLine_348.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_348.TabIndex = 1171
        Me._ctlLine_349.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_349, CType(349, Short))
        Me._ctlLine_349.Location = New System.Drawing.Point(726, 860)
        Me._ctlLine_349.Name = "_ctlLine_349"
        Me._ctlLine_349.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_349.TabIndex = 1172
        Me._ctlLine_350.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_350, CType(350, Short))
        Me._ctlLine_350.Location = New System.Drawing.Point(745, 860)
        Me._ctlLine_350.Name = "_ctlLine_350"
        Me._ctlLine_350.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_350.TabIndex = 1173
        Me._ctlLine_351.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_351, CType(351, Short))
        Me._ctlLine_351.Location = New System.Drawing.Point(1, 876)
        Me._ctlLine_351.Name = "_ctlLine_351"
        Me._ctlLine_351.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_351.TabIndex = 1174
        Me._ctlLine_352.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_352, CType(352, Short))
        Me._ctlLine_352.Location = New System.Drawing.Point(83, 876)
        Me._ctlLine_352.Name = "_ctlLine_352"
        Me._ctlLine_352.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_352.TabIndex = 1175
        Me._ctlLine_353.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_353, CType(353, Short))
        Me._ctlLine_353.Location = New System.Drawing.Point(159, 876)
        Me._ctlLine_353.Name = "_ctlLine_353"
        Me._ctlLine_353.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_353.TabIndex = 1176
        Me._ctlLine_354.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_354, CType(354, Short))
        Me._ctlLine_354.Location = New System.Drawing.Point(227, 876)
        Me._ctlLine_354.Name = "_ctlLine_354"
        Me._ctlLine_354.Size = New System.Drawing.Size(106, 1)
        Me._ctlLine_354.TabIndex = 1177
        Me._ctlLine_355.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_355, CType(355, Short))
        Me._ctlLine_355.Location = New System.Drawing.Point(457, 876)
        Me._ctlLine_355.Name = "_ctlLine_355"
        Me._ctlLine_355.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_355.TabIndex = 1178
        Me._ctlLine_356.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_356, CType(356, Short))
        Me._ctlLine_356.Location = New System.Drawing.Point(524, 876)
        Me._ctlLine_356.Name = "_ctlLine_356"
        Me._ctlLine_356.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_356.TabIndex = 1179
        Me._ctlLine_357.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_357, CType(357, Short))
        Me._ctlLine_357.Location = New System.Drawing.Point(601, 876)
        Me._ctlLine_357.Name = "_ctlLine_357"
        Me._ctlLine_357.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_357.TabIndex = 1180
        Me._ctlLine_358.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_358, CType(358, Short))
        Me._ctlLine_358.Location = New System.Drawing.Point(678, 876)
        Me._ctlLine_358.Name = "_ctlLine_358"
        Me._ctlLine_358.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_358.TabIndex = 1181
        Me._ctlLine_359.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_359, CType(359, Short))
        Me._ctlLine_359.Location = New System.Drawing.Point(726, 876)
        Me._ctlLine_359.Name = "_ctlLine_359"
        Me._ctlLine_359.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_359.TabIndex = 1182
        Me._ctlLine_360.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_360, CType(360, Short))
        Me._ctlLine_360.Location = New System.Drawing.Point(1, 892)
        Me._ctlLine_360.Name = "_ctlLine_360"
        Me._ctlLine_360.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_360.TabIndex = 1183
        Me._ctlLine_361.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_361, CType(361, Short))
        Me._ctlLine_361.Location = New System.Drawing.Point(1, 892)
        Me._ctlLine_361.Name = "_ctlLine_361"
        Me._ctlLine_361.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_361.TabIndex = 1184
        Me._ctlLine_362.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_362, CType(362, Short))
        Me._ctlLine_362.Location = New System.Drawing.Point(116, 892)
        Me._ctlLine_362.Name = "_ctlLine_362"
        Me._ctlLine_362.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_362.TabIndex = 1185
        Me._ctlLine_363.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_363, CType(363, Short))
        Me._ctlLine_363.Location = New System.Drawing.Point(179, 892)
        Me._ctlLine_363.Name = "_ctlLine_363"
        Me._ctlLine_363.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_363.TabIndex = 1186
        Me._ctlLine_364.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_364, CType(364, Short))
        Me._ctlLine_364.Location = New System.Drawing.Point(275, 892)
        Me._ctlLine_364.Name = "_ctlLine_364"
        Me._ctlLine_364.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_364.TabIndex = 1187
        Me._ctlLine_365.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_365, CType(365, Short))
        Me._ctlLine_365.Location = New System.Drawing.Point(361, 892)
        Me._ctlLine_365.Name = "_ctlLine_365"
        Me._ctlLine_365.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_365.TabIndex = 1188
        Me._ctlLine_366.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_366, CType(366, Short))
        Me._ctlLine_366.Location = New System.Drawing.Point(399, 892)
        Me._ctlLine_366.Name = "_ctlLine_366"
        Me._ctlLine_366.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_366.TabIndex = 1189
        Me._ctlLine_367.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_367, CType(367, Short))
        Me._ctlLine_367.Location = New System.Drawing.Point(467, 892)
        Me._ctlLine_367.Name = "_ctlLine_367"
        Me._ctlLine_367.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_367.TabIndex = 1190
        Me._ctlLine_368.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_368, CType(368, Short))
        Me._ctlLine_368.Location = New System.Drawing.Point(486, 892)
        Me._ctlLine_368.Name = "_ctlLine_368"
        Me._ctlLine_368.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_368.TabIndex = 1191
        Me._ctlLine_369.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_369, CType(369, Short))
        Me._ctlLine_369.Location = New System.Drawing.Point(534, 892)
        Me._ctlLine_369.Name = "_ctlLine_369"
        Me._ctlLine_369.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_369.TabIndex = 1192
        Me._ctlLine_370.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_370, CType(370, Short))
        Me._ctlLine_370.Location = New System.Drawing.Point(639, 892)
        Me._ctlLine_370.Name = "_ctlLine_370"
        Me._ctlLine_370.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_370.TabIndex = 1193
        Me._ctlLine_371.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_371, CType(371, Short))
        Me._ctlLine_371.Location = New System.Drawing.Point(707, 892)
        Me._ctlLine_371.Name = "_ctlLine_371"
        Me._ctlLine_371.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_371.TabIndex = 1194
        Me._ctlLine_372.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_372, CType(372, Short))
        Me._ctlLine_372.Location = New System.Drawing.Point(707, 892)
        Me._ctlLine_372.Name = "_ctlLine_372"
        Me._ctlLine_372.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_372.TabIndex = 1195
        Me._ctlLine_373.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_373, CType(373, Short))
        Me._ctlLine_373.Location = New System.Drawing.Point(726, 892)
        Me._ctlLine_373.Name = "_ctlLine_373"
        Me._ctlLine_373.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_373.TabIndex = 1196
        Me._ctlLine_374.BackColor = System.Drawing.Color.Red
        Me._ctlLine_374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_374.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_374, CType(374, Short))
        Me._ctlLine_374.Location = New System.Drawing.Point(58, 910)
        Me._ctlLine_374.Name = "_ctlLine_374"
        Me._ctlLine_374.Size = New System.Drawing.Size(13, 1)
        Me._ctlLine_374.TabIndex = 1197
        Me._ctlLine_374.Text = "_ctlLine_374"
        Me._ctlLine_375.BackColor = System.Drawing.Color.Red
        Me._ctlLine_375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_375.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_375, CType(375, Short))
        Me._ctlLine_375.Location = New System.Drawing.Point(58, 910)
        Me._ctlLine_375.Name = "_ctlLine_375"
        Me._ctlLine_375.Size = New System.Drawing.Size(1, 15)
        Me._ctlLine_375.TabIndex = 1198
        Me._ctlLine_375.Text = "_ctlLine_375"
        Me._ctlLine_376.BackColor = System.Drawing.Color.Red
        Me._ctlLine_376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_376.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_376, CType(376, Short))
        Me._ctlLine_376.Location = New System.Drawing.Point(70, 910)
        Me._ctlLine_376.Name = "_ctlLine_376"
        Me._ctlLine_376.Size = New System.Drawing.Size(1, 15)
        Me._ctlLine_376.TabIndex = 1199
        Me._ctlLine_376.Text = "_ctlLine_376"
        Me._ctlLine_377.BackColor = System.Drawing.Color.Red
        Me._ctlLine_377.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_377.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_377, CType(377, Short))
        Me._ctlLine_377.Location = New System.Drawing.Point(90, 910)
        Me._ctlLine_377.Name = "_ctlLine_377"
        Me._ctlLine_377.Size = New System.Drawing.Size(13, 1)
        Me._ctlLine_377.TabIndex = 1200
        Me._ctlLine_377.Text = "_ctlLine_377"
        Me._ctlLine_378.BackColor = System.Drawing.Color.Red
        Me._ctlLine_378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_378.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_378, CType(378, Short))
        Me._ctlLine_378.Location = New System.Drawing.Point(90, 910)
        Me._ctlLine_378.Name = "_ctlLine_378"
        Me._ctlLine_378.Size = New System.Drawing.Size(1, 15)
        Me._ctlLine_378.TabIndex = 1201
        Me._ctlLine_378.Text = "_ctlLine_378"
        Me._ctlLine_379.BackColor = System.Drawing.Color.Red
        Me._ctlLine_379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_379.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_379, CType(379, Short))
        Me._ctlLine_379.Location = New System.Drawing.Point(102, 910)
        Me._ctlLine_379.Name = "_ctlLine_379"
        Me._ctlLine_379.Size = New System.Drawing.Size(1, 15)
        Me._ctlLine_379.TabIndex = 1202
        Me._ctlLine_379.Text = "_ctlLine_379"
        Me._ctlLine_380.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_380, CType(380, Short))
        Me._ctlLine_380.Location = New System.Drawing.Point(179, 908)
        Me._ctlLine_380.Name = "_ctlLine_380"
        Me._ctlLine_380.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_380.TabIndex = 1203
        Me._ctlLine_381.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_381, CType(381, Short))
        Me._ctlLine_381.Location = New System.Drawing.Point(198, 908)
        Me._ctlLine_381.Name = "_ctlLine_381"
        Me._ctlLine_381.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_381.TabIndex = 1204
        Me._ctlLine_382.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_382, CType(382, Short))
        Me._ctlLine_382.Location = New System.Drawing.Point(227, 908)
        Me._ctlLine_382.Name = "_ctlLine_382"
        Me._ctlLine_382.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_382.TabIndex = 1205
        Me._ctlLine_383.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_383, CType(383, Short))
        Me._ctlLine_383.Location = New System.Drawing.Point(227, 908)
        Me._ctlLine_383.Name = "_ctlLine_383"
        Me._ctlLine_383.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_383.TabIndex = 1206
        Me._ctlLine_384.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_384, CType(384, Short))
        Me._ctlLine_384.Location = New System.Drawing.Point(246, 908)
        Me._ctlLine_384.Name = "_ctlLine_384"
        Me._ctlLine_384.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_384.TabIndex = 1207
        Me._ctlLine_385.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_385, CType(385, Short))
        Me._ctlLine_385.Location = New System.Drawing.Point(275, 908)
        Me._ctlLine_385.Name = "_ctlLine_385"
        Me._ctlLine_385.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_385.TabIndex = 1208
        Me._ctlLine_386.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_386, CType(386, Short))
        Me._ctlLine_386.Location = New System.Drawing.Point(294, 908)
        Me._ctlLine_386.Name = "_ctlLine_386"
        Me._ctlLine_386.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_386.TabIndex = 1209
        Me._ctlLine_387.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_387, CType(387, Short))
        Me._ctlLine_387.Location = New System.Drawing.Point(323, 908)
        Me._ctlLine_387.Name = "_ctlLine_387"
        Me._ctlLine_387.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_387.TabIndex = 1210
        Me._ctlLine_388.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_388, CType(388, Short))
        Me._ctlLine_388.Location = New System.Drawing.Point(323, 908)
        Me._ctlLine_388.Name = "_ctlLine_388"
        Me._ctlLine_388.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_388.TabIndex = 1211
        Me._ctlLine_389.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_389, CType(389, Short))
        Me._ctlLine_389.Location = New System.Drawing.Point(342, 908)
        Me._ctlLine_389.Name = "_ctlLine_389"
        Me._ctlLine_389.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_389.TabIndex = 1212
        Me._ctlLine_390.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_390, CType(390, Short))
        Me._ctlLine_390.Location = New System.Drawing.Point(399, 908)
        Me._ctlLine_390.Name = "_ctlLine_390"
        Me._ctlLine_390.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_390.TabIndex = 1213
        Me._ctlLine_391.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_391, CType(391, Short))
        Me._ctlLine_391.Location = New System.Drawing.Point(419, 908)
        Me._ctlLine_391.Name = "_ctlLine_391"
        Me._ctlLine_391.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_391.TabIndex = 1214
        Me._ctlLine_392.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_392, CType(392, Short))
        Me._ctlLine_392.Location = New System.Drawing.Point(467, 908)
        Me._ctlLine_392.Name = "_ctlLine_392"
        Me._ctlLine_392.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_392.TabIndex = 1215
        Me._ctlLine_393.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_393, CType(393, Short))
        Me._ctlLine_393.Location = New System.Drawing.Point(639, 908)
        Me._ctlLine_393.Name = "_ctlLine_393"
        Me._ctlLine_393.Size = New System.Drawing.Size(29, 1)
        Me._ctlLine_393.TabIndex = 1216
        Me._ctlLine_394.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_394, CType(394, Short))
        Me._ctlLine_394.Location = New System.Drawing.Point(668, 908)
        Me._ctlLine_394.Name = "_ctlLine_394"
        Me._ctlLine_394.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_394.TabIndex = 1217
        Me._ctlLine_395.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_395, CType(395, Short))
        Me._ctlLine_395.Location = New System.Drawing.Point(707, 908)
        Me._ctlLine_395.Name = "_ctlLine_395"
        Me._ctlLine_395.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_395.TabIndex = 1218
        Me._ctlLine_396.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_396, CType(396, Short))
        Me._ctlLine_396.Location = New System.Drawing.Point(707, 908)
        Me._ctlLine_396.Name = "_ctlLine_396"
        Me._ctlLine_396.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_396.TabIndex = 1219
        Me._ctlLine_397.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_397, CType(397, Short))
        Me._ctlLine_397.Location = New System.Drawing.Point(726, 908)
        Me._ctlLine_397.Name = "_ctlLine_397"
        Me._ctlLine_397.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_397.TabIndex = 1220
        Me._ctlLine_398.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_398, CType(398, Short))
        Me._ctlLine_398.Location = New System.Drawing.Point(1, 924)
        Me._ctlLine_398.Name = "_ctlLine_398"
        Me._ctlLine_398.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_398.TabIndex = 1221
        Me._ctlLine_399.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_399, CType(399, Short))
        Me._ctlLine_399.Location = New System.Drawing.Point(1, 924)
        Me._ctlLine_399.Name = "_ctlLine_399"
        Me._ctlLine_399.Size = New System.Drawing.Size(178, 1)
        Me._ctlLine_399.TabIndex = 1222
        Me._ctlLine_400.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_400, CType(400, Short))
        Me._ctlLine_400.Location = New System.Drawing.Point(179, 924)
        Me._ctlLine_400.Name = "_ctlLine_400"
        Me._ctlLine_400.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_400.TabIndex = 1223
        Me._ctlLine_401.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_401, CType(401, Short))
        Me._ctlLine_401.Location = New System.Drawing.Point(183, 924)
        Me._ctlLine_401.Name = "_ctlLine_401"
        Me._ctlLine_401.Size = New System.Drawing.Size(10, 1)
        Me._ctlLine_401.TabIndex = 1224
        Me._ctlLine_402.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_402, CType(402, Short))
        Me._ctlLine_402.Location = New System.Drawing.Point(183, 924)
        Me._ctlLine_402.Name = "_ctlLine_402"
        Me._ctlLine_402.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_402.TabIndex = 1225
        Me._ctlLine_403.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_403, CType(403, Short))
        Me._ctlLine_403.Location = New System.Drawing.Point(198, 924)
        Me._ctlLine_403.Name = "_ctlLine_403"
        Me._ctlLine_403.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_403.TabIndex = 1226
        Me._ctlLine_404.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_404, CType(404, Short))
        Me._ctlLine_404.Location = New System.Drawing.Point(183, 940)
        Me._ctlLine_404.Name = "_ctlLine_404"
        Me._ctlLine_404.Size = New System.Drawing.Size(10, 1)
        Me._ctlLine_404.TabIndex = 1227
        Me._ctlLine_405.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_405, CType(405, Short))
        Me._ctlLine_405.Location = New System.Drawing.Point(212, 924)
        Me._ctlLine_405.Name = "_ctlLine_405"
        Me._ctlLine_405.Size = New System.Drawing.Size(10, 1)
        Me._ctlLine_405.TabIndex = 1228
        Me._ctlLine_406.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_406, CType(406, Short))
        Me._ctlLine_406.Location = New System.Drawing.Point(212, 924)
        Me._ctlLine_406.Name = "_ctlLine_406"
        Me._ctlLine_406.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_406.TabIndex = 1229
        Me._ctlLine_407.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_407, CType(407, Short))
        Me._ctlLine_407.Location = New System.Drawing.Point(227, 924)
        Me._ctlLine_407.Name = "_ctlLine_407"
        Me._ctlLine_407.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_407.TabIndex = 1230
        Me._ctlLine_408.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_408, CType(408, Short))
        Me._ctlLine_408.Location = New System.Drawing.Point(212, 940)
        Me._ctlLine_408.Name = "_ctlLine_408"
        Me._ctlLine_408.Size = New System.Drawing.Size(10, 1)
        Me._ctlLine_408.TabIndex = 1231
        Me._ctlLine_409.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_409, CType(409, Short))
        Me._ctlLine_409.Location = New System.Drawing.Point(241, 924)
        Me._ctlLine_409.Name = "_ctlLine_409"
        Me._ctlLine_409.Size = New System.Drawing.Size(10, 1)
        Me._ctlLine_409.TabIndex = 1232
        Me._ctlLine_410.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_410, CType(410, Short))
        Me._ctlLine_410.Location = New System.Drawing.Point(238, 924)
        Me._ctlLine_410.Name = "_ctlLine_410"
        Me._ctlLine_410.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_410.TabIndex = 1233
        Me._ctlLine_411.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_411, CType(411, Short))
        Me._ctlLine_411.Location = New System.Drawing.Point(254, 924)
        Me._ctlLine_411.Name = "_ctlLine_411"
        Me._ctlLine_411.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_411.TabIndex = 1234
        Me._ctlLine_412.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_412, CType(412, Short))
        Me._ctlLine_412.Location = New System.Drawing.Point(241, 940)
        Me._ctlLine_412.Name = "_ctlLine_412"
        Me._ctlLine_412.Size = New System.Drawing.Size(10, 1)
        Me._ctlLine_412.TabIndex = 1235
        Me._ctlLine_413.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_413, CType(413, Short))
        Me._ctlLine_413.Location = New System.Drawing.Point(275, 924)
        Me._ctlLine_413.Name = "_ctlLine_413"
        Me._ctlLine_413.Size = New System.Drawing.Size(87, 1)
        Me._ctlLine_413.TabIndex = 1236
        Me._ctlLine_414.BackColor = System.Drawing.Color.Red
        Me._ctlLine_414.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_414.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_414, CType(414, Short))
        Me._ctlLine_414.Location = New System.Drawing.Point(347, 925)
        Me._ctlLine_414.Name = "_ctlLine_414"
        Me._ctlLine_414.Size = New System.Drawing.Size(1, 47)
        Me._ctlLine_414.TabIndex = 1237
        Me._ctlLine_414.Text = "_ctlLine_414"
        Me._ctlLine_415.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_415, CType(415, Short))
        Me._ctlLine_415.Location = New System.Drawing.Point(361, 924)
        Me._ctlLine_415.Name = "_ctlLine_415"
        Me._ctlLine_415.Size = New System.Drawing.Size(39, 1)
        Me._ctlLine_415.TabIndex = 1238
        Me._ctlLine_416.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_416, CType(416, Short))
        Me._ctlLine_416.Location = New System.Drawing.Point(399, 924)
        Me._ctlLine_416.Name = "_ctlLine_416"
        Me._ctlLine_416.Size = New System.Drawing.Size(135, 1)
        Me._ctlLine_416.TabIndex = 1239
        Me._ctlLine_417.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_417, CType(417, Short))
        Me._ctlLine_417.Location = New System.Drawing.Point(452, 924)
        Me._ctlLine_417.Name = "_ctlLine_417"
        Me._ctlLine_417.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_417.TabIndex = 1240
        Me._ctlLine_418.BackColor = System.Drawing.Color.Red
        Me._ctlLine_418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_418.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_418, CType(418, Short))
        Me._ctlLine_418.Location = New System.Drawing.Point(452, 925)
        Me._ctlLine_418.Name = "_ctlLine_418"
        Me._ctlLine_418.Size = New System.Drawing.Size(1, 47)
        Me._ctlLine_418.TabIndex = 1241
        Me._ctlLine_418.Text = "_ctlLine_418"
        Me._ctlLine_419.BackColor = System.Drawing.Color.Red
        Me._ctlLine_419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_419.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_419, CType(419, Short))
        Me._ctlLine_419.Location = New System.Drawing.Point(471, 925)
        Me._ctlLine_419.Name = "_ctlLine_419"
        Me._ctlLine_419.Size = New System.Drawing.Size(1, 47)
        Me._ctlLine_419.TabIndex = 1242
        Me._ctlLine_419.Text = "_ctlLine_419"
        Me._ctlLine_420.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_420, CType(420, Short))
        Me._ctlLine_420.Location = New System.Drawing.Point(534, 924)
        Me._ctlLine_420.Name = "_ctlLine_420"
        Me._ctlLine_420.Size = New System.Drawing.Size(106, 1)
        Me._ctlLine_420.TabIndex = 1243
        Me._ctlLine_421.BackColor = System.Drawing.Color.Red
        Me._ctlLine_421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_421.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(Me._ctlLine_421, CType(421, Short))
        Me._ctlLine_421.Location = New System.Drawing.Point(625, 925)
        Me._ctlLine_421.Name = "_ctlLine_421"
        Me._ctlLine_421.Size = New System.Drawing.Size(1, 47)
        Me._ctlLine_421.TabIndex = 1244
        Me._ctlLine_421.Text = "_ctlLine_421"
        Me._ctlLine_422.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_422, CType(422, Short))
        Me._ctlLine_422.Location = New System.Drawing.Point(639, 924)
        Me._ctlLine_422.Name = "_ctlLine_422"
        Me._ctlLine_422.Size = New System.Drawing.Size(130, 1)
        Me._ctlLine_422.TabIndex = 1245
        Me._ctlLine_423.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_423, CType(423, Short))
        Me._ctlLine_423.Location = New System.Drawing.Point(1, 940)
        Me._ctlLine_423.Name = "_ctlLine_423"
    End Sub
End Class
