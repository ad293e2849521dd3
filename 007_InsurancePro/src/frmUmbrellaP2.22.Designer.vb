Partial Class frmUmbrellaP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me._ctlLine_255.Location = New System.Drawing.Point(685, 675)
        Me._ctlLine_255.Name = "_ctlLine_255"
        Me._ctlLine_255.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_255.TabIndex = 1092
        Me._ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_256, CType(256, Short))
        Me._ctlLine_256.Location = New System.Drawing.Point(733, 675)
        Me._ctlLine_256.Name = "_ctlLine_256"
        Me._ctlLine_256.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_256.TabIndex = 1093
        Me._ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_257, CType(257, Short))
        Me._ctlLine_257.Location = New System.Drawing.Point(214, 691)
        Me._ctlLine_257.Name = "_ctlLine_257"
        Me._ctlLine_257.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_257.TabIndex = 1094
        Me._ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_258, CType(258, Short))
        Me._ctlLine_258.Location = New System.Drawing.Point(214, 691)
        Me._ctlLine_258.Name = "_ctlLine_258"
        Me._ctlLine_258.Size = New System.Drawing.Size(557, 1)
        Me._ctlLine_258.TabIndex = 1095
        Me._ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_259, CType(259, Short))
        Me._ctlLine_259.Location = New System.Drawing.Point(339, 691)
        Me._ctlLine_259.Name = "_ctlLine_259"
        Me._ctlLine_259.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_259.TabIndex = 1096
        Me._ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_260, CType(260, Short))
        Me._ctlLine_260.Location = New System.Drawing.Point(387, 691)
        Me._ctlLine_260.Name = "_ctlLine_260"
        Me._ctlLine_260.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_260.TabIndex = 1097
        Me._ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_261, CType(261, Short))
        Me._ctlLine_261.Location = New System.Drawing.Point(435, 691)
        Me._ctlLine_261.Name = "_ctlLine_261"
        Me._ctlLine_261.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_261.TabIndex = 1098
        Me._ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_262, CType(262, Short))
        Me._ctlLine_262.Location = New System.Drawing.Point(483, 691)
        Me._ctlLine_262.Name = "_ctlLine_262"
        Me._ctlLine_262.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_262.TabIndex = 1099
        Me._ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_263, CType(263, Short))
        Me._ctlLine_263.Location = New System.Drawing.Point(637, 691)
        Me._ctlLine_263.Name = "_ctlLine_263"
        Me._ctlLine_263.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_263.TabIndex = 1100
        Me._ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_264, CType(264, Short))
        Me._ctlLine_264.Location = New System.Drawing.Point(685, 691)
        Me._ctlLine_264.Name = "_ctlLine_264"
        Me._ctlLine_264.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_264.TabIndex = 1101
        Me._ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_265, CType(265, Short))
        Me._ctlLine_265.Location = New System.Drawing.Point(733, 691)
        Me._ctlLine_265.Name = "_ctlLine_265"
        Me._ctlLine_265.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_265.TabIndex = 1102
        Me._ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_266, CType(266, Short))
        Me._ctlLine_266.Location = New System.Drawing.Point(214, 707)
        Me._ctlLine_266.Name = "_ctlLine_266"
        Me._ctlLine_266.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_266.TabIndex = 1103
        Me._ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_267, CType(267, Short))
        Me._ctlLine_267.Location = New System.Drawing.Point(214, 755)
        Me._ctlLine_267.Name = "_ctlLine_267"
        Me._ctlLine_267.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_267.TabIndex = 1104
        Me._ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_268, CType(268, Short))
        Me._ctlLine_268.Location = New System.Drawing.Point(214, 707)
        Me._ctlLine_268.Name = "_ctlLine_268"
        Me._ctlLine_268.Size = New System.Drawing.Size(557, 1)
        Me._ctlLine_268.TabIndex = 1105
        Me._ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_269, CType(269, Short))
        Me._ctlLine_269.Location = New System.Drawing.Point(272, 707)
        Me._ctlLine_269.Name = "_ctlLine_269"
        Me._ctlLine_269.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_269.TabIndex = 1106
        Me._ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_270, CType(270, Short))
        Me._ctlLine_270.Location = New System.Drawing.Point(339, 707)
        Me._ctlLine_270.Name = "_ctlLine_270"
        Me._ctlLine_270.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_270.TabIndex = 1107
        Me._ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_271, CType(271, Short))
        Me._ctlLine_271.Location = New System.Drawing.Point(387, 707)
        Me._ctlLine_271.Name = "_ctlLine_271"
        Me._ctlLine_271.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_271.TabIndex = 1108
        Me._ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_272, CType(272, Short))
        Me._ctlLine_272.Location = New System.Drawing.Point(435, 707)
        Me._ctlLine_272.Name = "_ctlLine_272"
        Me._ctlLine_272.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_272.TabIndex = 1109
        Me._ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_273, CType(273, Short))
        Me._ctlLine_273.Location = New System.Drawing.Point(483, 707)
        Me._ctlLine_273.Name = "_ctlLine_273"
        Me._ctlLine_273.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_273.TabIndex = 1110
        Me._ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_274, CType(274, Short))
        Me._ctlLine_274.Location = New System.Drawing.Point(637, 707)
        Me._ctlLine_274.Name = "_ctlLine_274"
        Me._ctlLine_274.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_274.TabIndex = 1111
        Me._ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_275, CType(275, Short))
        Me._ctlLine_275.Location = New System.Drawing.Point(685, 707)
        Me._ctlLine_275.Name = "_ctlLine_275"
        Me._ctlLine_275.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_275.TabIndex = 1112
        Me._ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_276, CType(276, Short))
        Me._ctlLine_276.Location = New System.Drawing.Point(733, 707)
        Me._ctlLine_276.Name = "_ctlLine_276"
        Me._ctlLine_276.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_276.TabIndex = 1113
        Me._ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_277, CType(277, Short))
        Me._ctlLine_277.Location = New System.Drawing.Point(272, 723)
        Me._ctlLine_277.Name = "_ctlLine_277"
        Me._ctlLine_277.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_277.TabIndex = 1114
        Me._ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_278, CType(278, Short))
        Me._ctlLine_278.Location = New System.Drawing.Point(272, 723)
        Me._ctlLine_278.Name = "_ctlLine_278"
        Me._ctlLine_278.Size = New System.Drawing.Size(500, 1)
        Me._ctlLine_278.TabIndex = 1115
        Me._ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_279, CType(279, Short))
        Me._ctlLine_279.Location = New System.Drawing.Point(339, 723)
        Me._ctlLine_279.Name = "_ctlLine_279"
        Me._ctlLine_279.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_279.TabIndex = 1116
        Me._ctlLine_280.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_280, CType(280, Short))
        Me._ctlLine_280.Location = New System.Drawing.Point(387, 723)
        Me._ctlLine_280.Name = "_ctlLine_280"
        Me._ctlLine_280.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_280.TabIndex = 1117
        Me._ctlLine_281.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_281, CType(281, Short))
        Me._ctlLine_281.Location = New System.Drawing.Point(435, 723)
        Me._ctlLine_281.Name = "_ctlLine_281"
        Me._ctlLine_281.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_281.TabIndex = 1118
        Me._ctlLine_282.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_282, CType(282, Short))
        Me._ctlLine_282.Location = New System.Drawing.Point(483, 723)
        Me._ctlLine_282.Name = "_ctlLine_282"
        Me._ctlLine_282.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_282.TabIndex = 1119
        Me._ctlLine_283.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_283, CType(283, Short))
        Me._ctlLine_283.Location = New System.Drawing.Point(637, 723)
        Me._ctlLine_283.Name = "_ctlLine_283"
        Me._ctlLine_283.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_283.TabIndex = 1120
        Me._ctlLine_284.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_284, CType(284, Short))
        Me._ctlLine_284.Location = New System.Drawing.Point(685, 723)
        Me._ctlLine_284.Name = "_ctlLine_284"
        Me._ctlLine_284.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_284.TabIndex = 1121
        Me._ctlLine_285.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_285, CType(285, Short))
        Me._ctlLine_285.Location = New System.Drawing.Point(733, 723)
        Me._ctlLine_285.Name = "_ctlLine_285"
        Me._ctlLine_285.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_285.TabIndex = 1122
        Me._ctlLine_286.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_286, CType(286, Short))
        Me._ctlLine_286.Location = New System.Drawing.Point(272, 739)
        Me._ctlLine_286.Name = "_ctlLine_286"
        Me._ctlLine_286.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_286.TabIndex = 1123
        Me._ctlLine_287.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_287, CType(287, Short))
        Me._ctlLine_287.Location = New System.Drawing.Point(272, 739)
        Me._ctlLine_287.Name = "_ctlLine_287"
        Me._ctlLine_287.Size = New System.Drawing.Size(500, 1)
        Me._ctlLine_287.TabIndex = 1124
        Me._ctlLine_288.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_288, CType(288, Short))
        Me._ctlLine_288.Location = New System.Drawing.Point(339, 739)
        Me._ctlLine_288.Name = "_ctlLine_288"
        Me._ctlLine_288.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_288.TabIndex = 1125
        Me._ctlLine_289.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_289, CType(289, Short))
        Me._ctlLine_289.Location = New System.Drawing.Point(387, 739)
        Me._ctlLine_289.Name = "_ctlLine_289"
        Me._ctlLine_289.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_289.TabIndex = 1126
        Me._ctlLine_290.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_290, CType(290, Short))
        Me._ctlLine_290.Location = New System.Drawing.Point(435, 739)
        Me._ctlLine_290.Name = "_ctlLine_290"
        Me._ctlLine_290.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_290.TabIndex = 1127
        Me._ctlLine_291.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_291, CType(291, Short))
        Me._ctlLine_291.Location = New System.Drawing.Point(483, 739)
        Me._ctlLine_291.Name = "_ctlLine_291"
        Me._ctlLine_291.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_291.TabIndex = 1128
        Me._ctlLine_292.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_292, CType(292, Short))
        Me._ctlLine_292.Location = New System.Drawing.Point(637, 739)
        Me._ctlLine_292.Name = "_ctlLine_292"
        Me._ctlLine_292.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_292.TabIndex = 1129
        Me._ctlLine_293.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_293, CType(293, Short))
        Me._ctlLine_293.Location = New System.Drawing.Point(685, 739)
        Me._ctlLine_293.Name = "_ctlLine_293"
        Me._ctlLine_293.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_293.TabIndex = 1130
        Me._ctlLine_294.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_294, CType(294, Short))
        Me._ctlLine_294.Location = New System.Drawing.Point(733, 739)
        Me._ctlLine_294.Name = "_ctlLine_294"
        Me._ctlLine_294.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_294.TabIndex = 1131
        Me._ctlLine_295.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_295, CType(295, Short))
        Me._ctlLine_295.Location = New System.Drawing.Point(272, 755)
        Me._ctlLine_295.Name = "_ctlLine_295"
        Me._ctlLine_295.Size = New System.Drawing.Size(500, 1)
        Me._ctlLine_295.TabIndex = 1132
        Me._ctlLine_296.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_296, CType(296, Short))
        Me._ctlLine_296.Location = New System.Drawing.Point(272, 755)
        Me._ctlLine_296.Name = "_ctlLine_296"
        Me._ctlLine_296.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_296.TabIndex = 1133
        Me._ctlLine_297.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_297, CType(297, Short))
        Me._ctlLine_297.Location = New System.Drawing.Point(339, 755)
        Me._ctlLine_297.Name = "_ctlLine_297"
        Me._ctlLine_297.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_297.TabIndex = 1134
        Me._ctlLine_298.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_298, CType(298, Short))
        Me._ctlLine_298.Location = New System.Drawing.Point(387, 755)
        Me._ctlLine_298.Name = "_ctlLine_298"
        Me._ctlLine_298.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_298.TabIndex = 1135
        Me._ctlLine_299.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_299, CType(299, Short))
        Me._ctlLine_299.Location = New System.Drawing.Point(435, 755)
        Me._ctlLine_299.Name = "_ctlLine_299"
        Me._ctlLine_299.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_299.TabIndex = 1136
        Me._ctlLine_300.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_300, CType(300, Short))
        Me._ctlLine_300.Location = New System.Drawing.Point(483, 755)
        Me._ctlLine_300.Name = "_ctlLine_300"
        Me._ctlLine_300.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_300.TabIndex = 1137
        Me._ctlLine_301.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_301, CType(301, Short))
        Me._ctlLine_301.Location = New System.Drawing.Point(637, 755)
        Me._ctlLine_301.Name = "_ctlLine_301"
        Me._ctlLine_301.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_301.TabIndex = 1138
        Me._ctlLine_302.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_302, CType(302, Short))
        Me._ctlLine_302.Location = New System.Drawing.Point(685, 755)
        Me._ctlLine_302.Name = "_ctlLine_302"
        Me._ctlLine_302.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_302.TabIndex = 1139
        Me._ctlLine_303.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_303, CType(303, Short))
        Me._ctlLine_303.Location = New System.Drawing.Point(733, 755)
        Me._ctlLine_303.Name = "_ctlLine_303"
        Me._ctlLine_303.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_303.TabIndex = 1140
        Me._ctlLine_304.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_304, CType(304, Short))
        Me._ctlLine_304.Location = New System.Drawing.Point(214, 771)
        Me._ctlLine_304.Name = "_ctlLine_304"
        Me._ctlLine_304.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_304.TabIndex = 1141
        Me._ctlLine_305.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_305, CType(305, Short))
        Me._ctlLine_305.Location = New System.Drawing.Point(214, 771)
        Me._ctlLine_305.Name = "_ctlLine_305"
        Me._ctlLine_305.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_305.TabIndex = 1142
        Me._ctlLine_306.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_306, CType(306, Short))
        Me._ctlLine_306.Location = New System.Drawing.Point(272, 771)
        Me._ctlLine_306.Name = "_ctlLine_306"
        Me._ctlLine_306.Size = New System.Drawing.Size(500, 1)
        Me._ctlLine_306.TabIndex = 1143
        Me._ctlLine_307.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_307, CType(307, Short))
        Me._ctlLine_307.Location = New System.Drawing.Point(272, 771)
        Me._ctlLine_307.Name = "_ctlLine_307"
        Me._ctlLine_307.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_307.TabIndex = 1144
        Me._ctlLine_308.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_308, CType(308, Short))
        Me._ctlLine_308.Location = New System.Drawing.Point(339, 771)
        Me._ctlLine_308.Name = "_ctlLine_308"
        Me._ctlLine_308.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_308.TabIndex = 1145
        Me._ctlLine_309.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_309, CType(309, Short))
        Me._ctlLine_309.Location = New System.Drawing.Point(387, 771)
        Me._ctlLine_309.Name = "_ctlLine_309"
        Me._ctlLine_309.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_309.TabIndex = 1146
        Me._ctlLine_310.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_310, CType(310, Short))
        Me._ctlLine_310.Location = New System.Drawing.Point(435, 771)
        Me._ctlLine_310.Name = "_ctlLine_310"
        Me._ctlLine_310.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_310.TabIndex = 1147
        Me._ctlLine_311.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_311, CType(311, Short))
        Me._ctlLine_311.Location = New System.Drawing.Point(483, 771)
        Me._ctlLine_311.Name = "_ctlLine_311"
        Me._ctlLine_311.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_311.TabIndex = 1148
        Me._ctlLine_312.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_312, CType(312, Short))
        Me._ctlLine_312.Location = New System.Drawing.Point(637, 771)
        Me._ctlLine_312.Name = "_ctlLine_312"
        Me._ctlLine_312.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_312.TabIndex = 1149
        Me._ctlLine_313.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_313, CType(313, Short))
        Me._ctlLine_313.Location = New System.Drawing.Point(685, 771)
        Me._ctlLine_313.Name = "_ctlLine_313"
        Me._ctlLine_313.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_313.TabIndex = 1150
        Me._ctlLine_314.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_314, CType(314, Short))
        Me._ctlLine_314.Location = New System.Drawing.Point(733, 771)
        Me._ctlLine_314.Name = "_ctlLine_314"
        Me._ctlLine_314.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_314.TabIndex = 1151
        Me._ctlLine_315.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_315, CType(315, Short))
        Me._ctlLine_315.Location = New System.Drawing.Point(272, 787)
        Me._ctlLine_315.Name = "_ctlLine_315"
        Me._ctlLine_315.Size = New System.Drawing.Size(500, 1)
        Me._ctlLine_315.TabIndex = 1152
        Me._ctlLine_316.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_316, CType(316, Short))
        Me._ctlLine_316.Location = New System.Drawing.Point(272, 787)
        Me._ctlLine_316.Name = "_ctlLine_316"
        Me._ctlLine_316.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_316.TabIndex = 1153
        Me._ctlLine_317.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_317, CType(317, Short))
        Me._ctlLine_317.Location = New System.Drawing.Point(339, 787)
        Me._ctlLine_317.Name = "_ctlLine_317"
        Me._ctlLine_317.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_317.TabIndex = 1154
        Me._ctlLine_318.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_318, CType(318, Short))
        Me._ctlLine_318.Location = New System.Drawing.Point(387, 787)
        Me._ctlLine_318.Name = "_ctlLine_318"
        Me._ctlLine_318.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_318.TabIndex = 1155
        Me._ctlLine_319.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_319, CType(319, Short))
        Me._ctlLine_319.Location = New System.Drawing.Point(435, 787)
        Me._ctlLine_319.Name = "_ctlLine_319"
        Me._ctlLine_319.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_319.TabIndex = 1156
        Me._ctlLine_320.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_320, CType(320, Short))
        Me._ctlLine_320.Location = New System.Drawing.Point(483, 787)
        Me._ctlLine_320.Name = "_ctlLine_320"
        Me._ctlLine_320.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_320.TabIndex = 1157
        Me._ctlLine_321.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_321, CType(321, Short))
        Me._ctlLine_321.Location = New System.Drawing.Point(637, 787)
        Me._ctlLine_321.Name = "_ctlLine_321"
        Me._ctlLine_321.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_321.TabIndex = 1158
        Me._ctlLine_322.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_322, CType(322, Short))
        Me._ctlLine_322.Location = New System.Drawing.Point(685, 787)
        Me._ctlLine_322.Name = "_ctlLine_322"
        Me._ctlLine_322.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_322.TabIndex = 1159
        Me._ctlLine_323.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_323, CType(323, Short))
        Me._ctlLine_323.Location = New System.Drawing.Point(733, 787)
        Me._ctlLine_323.Name = "_ctlLine_323"
        Me._ctlLine_323.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_323.TabIndex = 1160
        Me._ctlLine_324.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_324, CType(324, Short))
        Me._ctlLine_324.Location = New System.Drawing.Point(214, 803)
        Me._ctlLine_324.Name = "_ctlLine_324"
        Me._ctlLine_324.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_324.TabIndex = 1161
        Me._ctlLine_325.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_325, CType(325, Short))
        Me._ctlLine_325.Location = New System.Drawing.Point(214, 803)
        Me._ctlLine_325.Name = "_ctlLine_325"
        Me._ctlLine_325.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_325.TabIndex = 1162
        Me._ctlLine_326.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_326, CType(326, Short))
        Me._ctlLine_326.Location = New System.Drawing.Point(272, 803)
        Me._ctlLine_326.Name = "_ctlLine_326"
        Me._ctlLine_326.Size = New System.Drawing.Size(500, 1)
        Me._ctlLine_326.TabIndex = 1163
        Me._ctlLine_327.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_327, CType(327, Short))
        Me._ctlLine_327.Location = New System.Drawing.Point(339, 803)
        Me._ctlLine_327.Name = "_ctlLine_327"
        Me._ctlLine_327.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_327.TabIndex = 1164
        Me._ctlLine_328.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_328, CType(328, Short))
        Me._ctlLine_328.Location = New System.Drawing.Point(387, 803)
        Me._ctlLine_328.Name = "_ctlLine_328"
        Me._ctlLine_328.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_328.TabIndex = 1165
        Me._ctlLine_329.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_329, CType(329, Short))
        Me._ctlLine_329.Location = New System.Drawing.Point(435, 803)
        Me._ctlLine_329.Name = "_ctlLine_329"
        Me._ctlLine_329.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_329.TabIndex = 1166
        Me._ctlLine_330.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_330, CType(330, Short))
        Me._ctlLine_330.Location = New System.Drawing.Point(483, 803)
        Me._ctlLine_330.Name = "_ctlLine_330"
        Me._ctlLine_330.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_330.TabIndex = 1167
        Me._ctlLine_331.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_331, CType(331, Short))
        Me._ctlLine_331.Location = New System.Drawing.Point(637, 803)
        Me._ctlLine_331.Name = "_ctlLine_331"
        Me._ctlLine_331.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_331.TabIndex = 1168
        Me._ctlLine_332.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_332, CType(332, Short))
        Me._ctlLine_332.Location = New System.Drawing.Point(685, 803)
        Me._ctlLine_332.Name = "_ctlLine_332"
        Me._ctlLine_332.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_332.TabIndex = 1169
        Me._ctlLine_333.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_333, CType(333, Short))
        Me._ctlLine_333.Location = New System.Drawing.Point(733, 803)
        Me._ctlLine_333.Name = "_ctlLine_333"
        Me._ctlLine_333.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_333.TabIndex = 1170
        Me._ctlLine_334.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_334, CType(334, Short))
        Me._ctlLine_334.Location = New System.Drawing.Point(3, 819)
        Me._ctlLine_334.Name = "_ctlLine_334"
        Me._ctlLine_334.Size = New System.Drawing.Size(212, 1)
        Me._ctlLine_334.TabIndex = 1171
        Me._ctlLine_335.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_335, CType(335, Short))
        Me._ctlLine_335.Location = New System.Drawing.Point(214, 819)
        Me._ctlLine_335.Name = "_ctlLine_335"
        Me._ctlLine_335.Size = New System.Drawing.Size(557, 1)
        Me._ctlLine_335.TabIndex = 1172
        Me._ctlLine_336.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_336, CType(336, Short))
        Me._ctlLine_336.Location = New System.Drawing.Point(3, 867)
        Me._ctlLine_336.Name = "_ctlLine_336"
        Me._ctlLine_336.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_336.TabIndex = 1173
        Me._ctlLine_337.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_337, CType(337, Short))
        Me._ctlLine_337.Location = New System.Drawing.Point(3, 931)
        Me._ctlLine_337.Name = "_ctlLine_337"
        Me._ctlLine_337.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_337.TabIndex = 1174
        Me._ctlLine_338.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_338, CType(338, Short))
        Me._ctlLine_338.Location = New System.Drawing.Point(3, 931)
        Me._ctlLine_338.Name = "_ctlLine_338"
        Me._ctlLine_338.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_338.TabIndex = 1175
        Me._ctlLine_339.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_339, CType(339, Short))
        Me._ctlLine_339.Location = New System.Drawing.Point(310, 928)
        Me._ctlLine_339.Name = "_ctlLine_339"
        Me._ctlLine_339.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_339.TabIndex = 1176
        Me._ctlLine_340.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_340, CType(340, Short))
        Me._ctlLine_340.Location = New System.Drawing.Point(483, 931)
        Me._ctlLine_340.Name = "_ctlLine_340"
        Me._ctlLine_340.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_340.TabIndex = 1177
        Me._ctlLine_341.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_341, CType(341, Short))
        Me._ctlLine_341.Location = New System.Drawing.Point(665, 928)
        Me._ctlLine_341.Name = "_ctlLine_341"
        Me._ctlLine_341.Size = New System.Drawing.Size(48, 1)
        Me._ctlLine_341.TabIndex = 1178
        Me._ctlLine_342.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_342, CType(342, Short))
        Me._ctlLine_342.Location = New System.Drawing.Point(675, 931)
        Me._ctlLine_342.Name = "_ctlLine_342"
        Me._ctlLine_342.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_342.TabIndex = 1179
        Me._ctlLine_343.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_343, CType(343, Short))
        Me._ctlLine_343.Location = New System.Drawing.Point(3, 979)
        Me._ctlLine_343.Name = "_ctlLine_343"
        Me._ctlLine_343.Size = New System.Drawing.Size(480, 1)
        Me._ctlLine_343.TabIndex = 1180
        Me._ctlLine_344.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_344, CType(344, Short))
        Me._ctlLine_344.Location = New System.Drawing.Point(483, 979)
        Me._ctlLine_344.Name = "_ctlLine_344"
        Me._ctlLine_344.Size = New System.Drawing.Size(288, 1)
        Me._ctlLine_344.TabIndex = 1181
        Me._ctlLabel_52.AutoSize = True
        Me._ctlLabel_52.BackColor = System.Drawing.Color.White
        Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_52, CType(52, Short))
        Me._ctlLabel_52.Location = New System.Drawing.Point(8, 3)
        Me._ctlLabel_52.Name = "_ctlLabel_52"
        Me._ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_52.Size = New System.Drawing.Size(152, 14)
        Me._ctlLabel_52.TabIndex = 51
        Me._ctlLabel_52.Text = "CARE , CUSTODY , CONTROL"
        Me._ctlLabel_53.AutoSize = True
        Me._ctlLabel_53.BackColor = System.Drawing.Color.White
        Me._ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_53, CType(53, Short))
        Me._ctlLabel_53.Location = New System.Drawing.Point(38, 3)
        Me._ctlLabel_53.Name = "_ctlLabel_53"
        Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_53.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_53.TabIndex = 52
        Me._ctlLabel_54.AutoSize = True
        Me._ctlLabel_54.BackColor = System.Drawing.Color.White
        Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_54, CType(54, Short))
        Me._ctlLabel_54.Location = New System.Drawing.Point(45, 3)
        Me._ctlLabel_54.Name = "_ctlLabel_54"
        Me._ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_54.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_54.TabIndex = 53
        Me._ctlLabel_55.AutoSize = True
        Me._ctlLabel_55.BackColor = System.Drawing.Color.White
        Me._ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_55, CType(55, Short))
        Me._ctlLabel_55.Location = New System.Drawing.Point(100, 3)
        Me._ctlLabel_55.Name = "_ctlLabel_55"
        Me._ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_55.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_55.TabIndex = 54
        Me._ctlLabel_56.AutoSize = True
        Me._ctlLabel_56.BackColor = System.Drawing.Color.White
        Me._ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_56, CType(56, Short))
        Me._ctlLabel_56.Location = New System.Drawing.Point(108, 3)
        Me._ctlLabel_56.Name = "_ctlLabel_56"
        Me._ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_56.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_56.TabIndex = 55
        Me._ctlLabel_57.AutoSize = True
        Me._ctlLabel_57.BackColor = System.Drawing.Color.White
        Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_57, CType(57, Short))
        Me._ctlLabel_57.Location = New System.Drawing.Point(12, 23)
        Me._ctlLabel_57.Name = "_ctlLabel_57"
        Me._ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_57.Size = New System.Drawing.Size(21, 10)
        Me._ctlLabel_57.TabIndex = 56
        Me._ctlLabel_57.Text = "LOC"
        Me._ctlLabel_58.AutoSize = True
        Me._ctlLabel_58.BackColor = System.Drawing.Color.White
        Me._ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_58, CType(58, Short))
        Me._ctlLabel_58.Location = New System.Drawing.Point(49, 23)
        Me._ctlLabel_58.Name = "_ctlLabel_58"
        Me._ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_58.Size = New System.Drawing.Size(70, 10)
        Me._ctlLabel_58.TabIndex = 57
        Me._ctlLabel_58.Text = "PROPERTY TYPE"
        Me._ctlLabel_59.AutoSize = True
        Me._ctlLabel_59.BackColor = System.Drawing.Color.White
        Me._ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_59, CType(59, Short))
        Me._ctlLabel_59.Location = New System.Drawing.Point(91, 23)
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
        Me._ctlLabel_60.Location = New System.Drawing.Point(163, 23)
        Me._ctlLabel_60.Name = "_ctlLabel_60"
        Me._ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_60.Size = New System.Drawing.Size(30, 10)
        Me._ctlLabel_60.TabIndex = 59
        Me._ctlLabel_60.Text = "VALUE"
        Me._ctlLabel_61.AutoSize = True
        Me._ctlLabel_61.BackColor = System.Drawing.Color.White
        Me._ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_61.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_61, CType(61, Short))
        Me._ctlLabel_61.Location = New System.Drawing.Point(226, 23)
        Me._ctlLabel_61.Name = "_ctlLabel_61"
        Me._ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_61.Size = New System.Drawing.Size(13, 10)
        Me._ctlLabel_61.TabIndex = 60
        Me._ctlLabel_61.Text = "A*"
        Me._ctlLabel_62.AutoSize = True
        Me._ctlLabel_62.BackColor = System.Drawing.Color.White
        Me._ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_62.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_62, CType(62, Short))
        Me._ctlLabel_62.Location = New System.Drawing.Point(231, 23)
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
        Me._ctlLabel_63.Location = New System.Drawing.Point(241, 23)
        Me._ctlLabel_63.Name = "_ctlLabel_63"
        Me._ctlLabel_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_63.Size = New System.Drawing.Size(15, 10)
        Me._ctlLabel_63.TabIndex = 62
        Me._ctlLabel_63.Text = " B*"
        Me._ctlLabel_64.AutoSize = True
        Me._ctlLabel_64.BackColor = System.Drawing.Color.White
        Me._ctlLabel_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_64.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_64, CType(64, Short))
        Me._ctlLabel_64.Location = New System.Drawing.Point(245, 23)
        Me._ctlLabel_64.Name = "_ctlLabel_64"
        Me._ctlLabel_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_64.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_64.TabIndex = 63
        Me._ctlLabel_65.AutoSize = True
        Me._ctlLabel_65.BackColor = System.Drawing.Color.White
        Me._ctlLabel_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_65.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_65, CType(65, Short))
        Me._ctlLabel_65.Location = New System.Drawing.Point(255, 23)
        Me._ctlLabel_65.Name = "_ctlLabel_65"
        Me._ctlLabel_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_65.Size = New System.Drawing.Size(14, 10)
        Me._ctlLabel_65.TabIndex = 64
        Me._ctlLabel_65.Text = "C*"
        Me._ctlLabel_66.AutoSize = True
        Me._ctlLabel_66.BackColor = System.Drawing.Color.White
        Me._ctlLabel_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_66.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_66, CType(66, Short))
        Me._ctlLabel_66.Location = New System.Drawing.Point(260, 23)
        Me._ctlLabel_66.Name = "_ctlLabel_66"
        Me._ctlLabel_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_66.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_66.TabIndex = 65
        Me._ctlLabel_67.AutoSize = True
        Me._ctlLabel_67.BackColor = System.Drawing.Color.White
        Me._ctlLabel_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_67.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_67, CType(67, Short))
        Me._ctlLabel_67.Location = New System.Drawing.Point(269, 23)
        Me._ctlLabel_67.Name = "_ctlLabel_67"
        Me._ctlLabel_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_67.Size = New System.Drawing.Size(14, 10)
        Me._ctlLabel_67.TabIndex = 66
        Me._ctlLabel_67.Text = "D*"
        Me._ctlLabel_68.AutoSize = True
        Me._ctlLabel_68.BackColor = System.Drawing.Color.White
        Me._ctlLabel_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_68.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_68, CType(68, Short))
        Me._ctlLabel_68.Location = New System.Drawing.Point(275, 23)
        Me._ctlLabel_68.Name = "_ctlLabel_68"
        Me._ctlLabel_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_68.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_68.TabIndex = 67
        Me._ctlLabel_69.AutoSize = True
        Me._ctlLabel_69.BackColor = System.Drawing.Color.White
        Me._ctlLabel_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_69.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_69, CType(69, Short))
        Me._ctlLabel_69.Location = New System.Drawing.Point(288, 23)
        Me._ctlLabel_69.Name = "_ctlLabel_69"
        Me._ctlLabel_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_69.Size = New System.Drawing.Size(84, 10)
        Me._ctlLabel_69.TabIndex = 68
        Me._ctlLabel_69.Text = "SQ FT OF BLDG OCC"
        Me._ctlLabel_70.AutoSize = True
        Me._ctlLabel_70.BackColor = System.Drawing.Color.White
        Me._ctlLabel_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_70.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_70, CType(70, Short))
        Me._ctlLabel_70.Location = New System.Drawing.Point(301, 23)
        Me._ctlLabel_70.Name = "_ctlLabel_70"
        Me._ctlLabel_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_70.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_70.TabIndex = 69
        Me._ctlLabel_71.AutoSize = True
        Me._ctlLabel_71.BackColor = System.Drawing.Color.White
        Me._ctlLabel_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_71.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_71, CType(71, Short))
        Me._ctlLabel_71.Location = New System.Drawing.Point(313, 23)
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
        Me._ctlLabel_72.Location = New System.Drawing.Point(326, 23)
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
        Me._ctlLabel_73.Location = New System.Drawing.Point(349, 23)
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
        Me._ctlLabel_74.Location = New System.Drawing.Point(468, 23)
        Me._ctlLabel_74.Name = "_ctlLabel_74"
        Me._ctlLabel_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_74.Size = New System.Drawing.Size(218, 10)
        Me._ctlLabel_74.TabIndex = 73
        Me._ctlLabel_74.Text = "OCCUPANCY / DESCRIPTION OF PERSONAL PROPERTY"
        Me._ctlLabel_75.AutoSize = True
        Me._ctlLabel_75.BackColor = System.Drawing.Color.White
        Me._ctlLabel_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_75.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_75, CType(75, Short))
        Me._ctlLabel_75.Location = New System.Drawing.Point(520, 23)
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
        Me._ctlLabel_76.Location = New System.Drawing.Point(525, 23)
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
        Me._ctlLabel_77.Location = New System.Drawing.Point(579, 23)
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
        Me._ctlLabel_78.Location = New System.Drawing.Point(592, 23)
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
        Me._ctlLabel_79.Location = New System.Drawing.Point(636, 23)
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
        Me._ctlLabel_80.Location = New System.Drawing.Point(61, 39)
        Me._ctlLabel_80.Name = "_ctlLabel_80"
        Me._ctlLabel_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_80.Size = New System.Drawing.Size(25, 10)
        Me._ctlLabel_80.TabIndex = 79
        Me._ctlLabel_80.Text = "REAL"
        Me._ctlLabel_81.AutoSize = True
        Me._ctlLabel_81.BackColor = System.Drawing.Color.White
        Me._ctlLabel_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_81.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_81, CType(81, Short))
        Me._ctlLabel_81.Location = New System.Drawing.Point(61, 55)
        Me._ctlLabel_81.Name = "_ctlLabel_81"
        Me._ctlLabel_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_81.Size = New System.Drawing.Size(47, 10)
        Me._ctlLabel_81.TabIndex = 80
        Me._ctlLabel_81.Text = "PERSONAL"
        Me._ctlLabel_82.AutoSize = True
        Me._ctlLabel_82.BackColor = System.Drawing.Color.White
        Me._ctlLabel_82.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_82.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_82, CType(82, Short))
        Me._ctlLabel_82.Location = New System.Drawing.Point(61, 71)
        Me._ctlLabel_82.Name = "_ctlLabel_82"
        Me._ctlLabel_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_82.Size = New System.Drawing.Size(25, 10)
        Me._ctlLabel_82.TabIndex = 81
        Me._ctlLabel_82.Text = "REAL"
        Me._ctlLabel_83.AutoSize = True
        Me._ctlLabel_83.BackColor = System.Drawing.Color.White
        Me._ctlLabel_83.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_83.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_83, CType(83, Short))
        Me._ctlLabel_83.Location = New System.Drawing.Point(61, 87)
        Me._ctlLabel_83.Name = "_ctlLabel_83"
        Me._ctlLabel_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_83.Size = New System.Drawing.Size(47, 10)
        Me._ctlLabel_83.TabIndex = 82
        Me._ctlLabel_83.Text = "PERSONAL"
        Me._ctlLabel_84.AutoSize = True
        Me._ctlLabel_84.BackColor = System.Drawing.Color.White
        Me._ctlLabel_84.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_84.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_84, CType(84, Short))
        Me._ctlLabel_84.Location = New System.Drawing.Point(18, 101)
        Me._ctlLabel_84.Name = "_ctlLabel_84"
        Me._ctlLabel_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_84.Size = New System.Drawing.Size(733, 12)
        Me._ctlLabel_84.TabIndex = 83
        Me._ctlLabel_84.Text = "*APPLICANT: [A] IS HELD HARMLESS IN THE LEASE, [B] HAS A WAIVER OF SUBROGATION , " & _
    "[C] IS A NAMED INSURED IN THE FIRE POLICY, [D] OTHER (specify )"
        Me._ctlLabel_85.AutoSize = True
        Me._ctlLabel_85.BackColor = System.Drawing.Color.White
        Me._ctlLabel_85.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_85.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_85, CType(85, Short))
        Me._ctlLabel_85.Location = New System.Drawing.Point(24, 101)
        Me._ctlLabel_85.Name = "_ctlLabel_85"
        Me._ctlLabel_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_85.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_85.TabIndex = 84
        Me._ctlLabel_86.AutoSize = True
        Me._ctlLabel_86.BackColor = System.Drawing.Color.White
        Me._ctlLabel_86.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
#End Region 
End Class
