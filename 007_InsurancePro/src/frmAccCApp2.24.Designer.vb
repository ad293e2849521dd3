Partial Friend Class frmAccCApp2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        _ctlLine_254.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_254, CShort(254))
        _ctlLine_254.Location = New System.Drawing.Point(271, 321)
        _ctlLine_254.Name = "_ctlLine_254"
        _ctlLine_254.Size = New System.Drawing.Size(1, 16)
        _ctlLine_254.TabIndex = 944
        _ctlLine_255.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_255, CShort(255))
        _ctlLine_255.Location = New System.Drawing.Point(271, 321)
        _ctlLine_255.Name = "_ctlLine_255"
        _ctlLine_255.Size = New System.Drawing.Size(125, 1)
        _ctlLine_255.TabIndex = 945
        _ctlLine_256.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_256, CShort(256))
        _ctlLine_256.Location = New System.Drawing.Point(396, 321)
        _ctlLine_256.Name = "_ctlLine_256"
        _ctlLine_256.Size = New System.Drawing.Size(1, 16)
        _ctlLine_256.TabIndex = 946
        _ctlLine_257.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_257, CShort(257))
        _ctlLine_257.Location = New System.Drawing.Point(396, 321)
        _ctlLine_257.Name = "_ctlLine_257"
        _ctlLine_257.Size = New System.Drawing.Size(125, 1)
        _ctlLine_257.TabIndex = 947
        _ctlLine_258.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_258, CShort(258))
        _ctlLine_258.Location = New System.Drawing.Point(520, 321)
        _ctlLine_258.Name = "_ctlLine_258"
        _ctlLine_258.Size = New System.Drawing.Size(125, 1)
        _ctlLine_258.TabIndex = 948
        _ctlLine_259.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_259, CShort(259))
        _ctlLine_259.Location = New System.Drawing.Point(520, 321)
        _ctlLine_259.Name = "_ctlLine_259"
        _ctlLine_259.Size = New System.Drawing.Size(1, 16)
        _ctlLine_259.TabIndex = 949
        _ctlLine_260.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_260, CShort(260))
        _ctlLine_260.Location = New System.Drawing.Point(645, 321)
        _ctlLine_260.Name = "_ctlLine_260"
        _ctlLine_260.Size = New System.Drawing.Size(1, 16)
        _ctlLine_260.TabIndex = 950
        _ctlLine_261.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_261, CShort(261))
        _ctlLine_261.Location = New System.Drawing.Point(645, 321)
        _ctlLine_261.Name = "_ctlLine_261"
        _ctlLine_261.Size = New System.Drawing.Size(125, 1)
        _ctlLine_261.TabIndex = 951
        _ctlLine_262.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_262, CShort(262))
        _ctlLine_262.Location = New System.Drawing.Point(2, 337)
        _ctlLine_262.Name = "_ctlLine_262"
        _ctlLine_262.Size = New System.Drawing.Size(144, 1)
        _ctlLine_262.TabIndex = 952
        _ctlLine_263.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_263, CShort(263))
        _ctlLine_263.Location = New System.Drawing.Point(2, 337)
        _ctlLine_263.Name = "_ctlLine_263"
        _ctlLine_263.Size = New System.Drawing.Size(1, 48)
        _ctlLine_263.TabIndex = 953
        _ctlLine_264.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_264, CShort(264))
        _ctlLine_264.Location = New System.Drawing.Point(2, 385)
        _ctlLine_264.Name = "_ctlLine_264"
        _ctlLine_264.Size = New System.Drawing.Size(1, 48)
        _ctlLine_264.TabIndex = 954
        _ctlLine_265.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_265, CShort(265))
        _ctlLine_265.Location = New System.Drawing.Point(2, 433)
        _ctlLine_265.Name = "_ctlLine_265"
        _ctlLine_265.Size = New System.Drawing.Size(1, 48)
        _ctlLine_265.TabIndex = 955
        _ctlLine_266.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_266, CShort(266))
        _ctlLine_266.Location = New System.Drawing.Point(2, 481)
        _ctlLine_266.Name = "_ctlLine_266"
        _ctlLine_266.Size = New System.Drawing.Size(1, 17)
        _ctlLine_266.TabIndex = 956
        _ctlLine_267.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_267, CShort(267))
        _ctlLine_267.Location = New System.Drawing.Point(31, 337)
        _ctlLine_267.Name = "_ctlLine_267"
        _ctlLine_267.Size = New System.Drawing.Size(1, 48)
        _ctlLine_267.TabIndex = 957
        _ctlLine_268.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_268, CShort(268))
        _ctlLine_268.Location = New System.Drawing.Point(31, 385)
        _ctlLine_268.Name = "_ctlLine_268"
        _ctlLine_268.Size = New System.Drawing.Size(1, 48)
        _ctlLine_268.TabIndex = 958
        _ctlLine_269.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_269, CShort(269))
        _ctlLine_269.Location = New System.Drawing.Point(31, 433)
        _ctlLine_269.Name = "_ctlLine_269"
        _ctlLine_269.Size = New System.Drawing.Size(1, 48)
        _ctlLine_269.TabIndex = 959
        _ctlLine_270.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_270, CShort(270))
        _ctlLine_270.Location = New System.Drawing.Point(31, 481)
        _ctlLine_270.Name = "_ctlLine_270"
        _ctlLine_270.Size = New System.Drawing.Size(1, 17)
        _ctlLine_270.TabIndex = 960
        _ctlLine_271.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_271, CShort(271))
        _ctlLine_271.Location = New System.Drawing.Point(146, 337)
        _ctlLine_271.Name = "_ctlLine_271"
        _ctlLine_271.Size = New System.Drawing.Size(1, 17)
        _ctlLine_271.TabIndex = 961
        _ctlLine_272.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_272, CShort(272))
        _ctlLine_272.Location = New System.Drawing.Point(146, 337)
        _ctlLine_272.Name = "_ctlLine_272"
        _ctlLine_272.Size = New System.Drawing.Size(125, 1)
        _ctlLine_272.TabIndex = 962
        _ctlLine_273.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_273, CShort(273))
        _ctlLine_273.Location = New System.Drawing.Point(271, 337)
        _ctlLine_273.Name = "_ctlLine_273"
        _ctlLine_273.Size = New System.Drawing.Size(1, 17)
        _ctlLine_273.TabIndex = 963
        _ctlLine_274.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_274, CShort(274))
        _ctlLine_274.Location = New System.Drawing.Point(271, 337)
        _ctlLine_274.Name = "_ctlLine_274"
        _ctlLine_274.Size = New System.Drawing.Size(125, 1)
        _ctlLine_274.TabIndex = 964
        _ctlLine_275.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_275, CShort(275))
        _ctlLine_275.Location = New System.Drawing.Point(396, 337)
        _ctlLine_275.Name = "_ctlLine_275"
        _ctlLine_275.Size = New System.Drawing.Size(1, 17)
        _ctlLine_275.TabIndex = 965
        _ctlLine_276.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_276, CShort(276))
        _ctlLine_276.Location = New System.Drawing.Point(396, 337)
        _ctlLine_276.Name = "_ctlLine_276"
        _ctlLine_276.Size = New System.Drawing.Size(125, 1)
        _ctlLine_276.TabIndex = 966
        _ctlLine_277.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_277, CShort(277))
        _ctlLine_277.Location = New System.Drawing.Point(520, 337)
        _ctlLine_277.Name = "_ctlLine_277"
        _ctlLine_277.Size = New System.Drawing.Size(125, 1)
        _ctlLine_277.TabIndex = 967
        _ctlLine_278.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_278, CShort(278))
        _ctlLine_278.Location = New System.Drawing.Point(520, 337)
        _ctlLine_278.Name = "_ctlLine_278"
        _ctlLine_278.Size = New System.Drawing.Size(1, 17)
        _ctlLine_278.TabIndex = 968
        _ctlLine_279.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_279, CShort(279))
        _ctlLine_279.Location = New System.Drawing.Point(645, 337)
        _ctlLine_279.Name = "_ctlLine_279"
        _ctlLine_279.Size = New System.Drawing.Size(125, 1)
        _ctlLine_279.TabIndex = 969
        _ctlLine_280.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_280, CShort(280))
        _ctlLine_280.Location = New System.Drawing.Point(645, 337)
        _ctlLine_280.Name = "_ctlLine_280"
        _ctlLine_280.Size = New System.Drawing.Size(1, 17)
        _ctlLine_280.TabIndex = 970
        _ctlLine_281.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_281, CShort(281))
        _ctlLine_281.Location = New System.Drawing.Point(31, 353)
        _ctlLine_281.Name = "_ctlLine_281"
        _ctlLine_281.Size = New System.Drawing.Size(116, 1)
        _ctlLine_281.TabIndex = 971
        _ctlLine_282.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_282, CShort(282))
        _ctlLine_282.Location = New System.Drawing.Point(146, 353)
        _ctlLine_282.Name = "_ctlLine_282"
        _ctlLine_282.Size = New System.Drawing.Size(1, 16)
        _ctlLine_282.TabIndex = 972
        _ctlLine_283.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_283, CShort(283))
        _ctlLine_283.Location = New System.Drawing.Point(146, 353)
        _ctlLine_283.Name = "_ctlLine_283"
        _ctlLine_283.Size = New System.Drawing.Size(125, 1)
        _ctlLine_283.TabIndex = 973
        _ctlLine_284.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_284, CShort(284))
        _ctlLine_284.Location = New System.Drawing.Point(271, 353)
        _ctlLine_284.Name = "_ctlLine_284"
        _ctlLine_284.Size = New System.Drawing.Size(125, 1)
        _ctlLine_284.TabIndex = 974
        _ctlLine_285.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_285, CShort(285))
        _ctlLine_285.Location = New System.Drawing.Point(271, 353)
        _ctlLine_285.Name = "_ctlLine_285"
        _ctlLine_285.Size = New System.Drawing.Size(1, 16)
        _ctlLine_285.TabIndex = 975
        _ctlLine_286.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_286, CShort(286))
        _ctlLine_286.Location = New System.Drawing.Point(396, 353)
        _ctlLine_286.Name = "_ctlLine_286"
        _ctlLine_286.Size = New System.Drawing.Size(125, 1)
        _ctlLine_286.TabIndex = 976
        _ctlLine_287.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_287, CShort(287))
        _ctlLine_287.Location = New System.Drawing.Point(396, 353)
        _ctlLine_287.Name = "_ctlLine_287"
        _ctlLine_287.Size = New System.Drawing.Size(1, 16)
        _ctlLine_287.TabIndex = 977
        _ctlLine_288.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_288, CShort(288))
        _ctlLine_288.Location = New System.Drawing.Point(520, 353)
        _ctlLine_288.Name = "_ctlLine_288"
        _ctlLine_288.Size = New System.Drawing.Size(1, 16)
        _ctlLine_288.TabIndex = 978
        _ctlLine_289.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_289, CShort(289))
        _ctlLine_289.Location = New System.Drawing.Point(520, 353)
        _ctlLine_289.Name = "_ctlLine_289"
        _ctlLine_289.Size = New System.Drawing.Size(125, 1)
        _ctlLine_289.TabIndex = 979
        _ctlLine_290.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_290, CShort(290))
        _ctlLine_290.Location = New System.Drawing.Point(645, 353)
        _ctlLine_290.Name = "_ctlLine_290"
        _ctlLine_290.Size = New System.Drawing.Size(125, 1)
        _ctlLine_290.TabIndex = 980
        _ctlLine_291.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_291, CShort(291))
        _ctlLine_291.Location = New System.Drawing.Point(645, 353)
        _ctlLine_291.Name = "_ctlLine_291"
        _ctlLine_291.Size = New System.Drawing.Size(1, 16)
        _ctlLine_291.TabIndex = 981
        _ctlLine_292.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_292, CShort(292))
        _ctlLine_292.Location = New System.Drawing.Point(31, 369)
        _ctlLine_292.Name = "_ctlLine_292"
        _ctlLine_292.Size = New System.Drawing.Size(116, 1)
        _ctlLine_292.TabIndex = 982
        _ctlLine_293.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_293, CShort(293))
        _ctlLine_293.Location = New System.Drawing.Point(146, 369)
        _ctlLine_293.Name = "_ctlLine_293"
        _ctlLine_293.Size = New System.Drawing.Size(1, 16)
        _ctlLine_293.TabIndex = 983
        _ctlLine_294.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_294, CShort(294))
        _ctlLine_294.Location = New System.Drawing.Point(146, 369)
        _ctlLine_294.Name = "_ctlLine_294"
        _ctlLine_294.Size = New System.Drawing.Size(125, 1)
        _ctlLine_294.TabIndex = 984
        _ctlLine_295.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_295, CShort(295))
        _ctlLine_295.Location = New System.Drawing.Point(271, 369)
        _ctlLine_295.Name = "_ctlLine_295"
        _ctlLine_295.Size = New System.Drawing.Size(125, 1)
        _ctlLine_295.TabIndex = 985
        _ctlLine_296.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_296, CShort(296))
        _ctlLine_296.Location = New System.Drawing.Point(271, 369)
        _ctlLine_296.Name = "_ctlLine_296"
        _ctlLine_296.Size = New System.Drawing.Size(1, 16)
        _ctlLine_296.TabIndex = 986
        _ctlLine_297.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_297, CShort(297))
        _ctlLine_297.Location = New System.Drawing.Point(396, 369)
        _ctlLine_297.Name = "_ctlLine_297"
        _ctlLine_297.Size = New System.Drawing.Size(125, 1)
        _ctlLine_297.TabIndex = 987
        _ctlLine_298.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_298, CShort(298))
        _ctlLine_298.Location = New System.Drawing.Point(396, 369)
        _ctlLine_298.Name = "_ctlLine_298"
        _ctlLine_298.Size = New System.Drawing.Size(1, 16)
        _ctlLine_298.TabIndex = 988
        _ctlLine_299.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_299, CShort(299))
        _ctlLine_299.Location = New System.Drawing.Point(520, 369)
        _ctlLine_299.Name = "_ctlLine_299"
        _ctlLine_299.Size = New System.Drawing.Size(1, 16)
        _ctlLine_299.TabIndex = 989
        _ctlLine_300.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_300, CShort(300))
        _ctlLine_300.Location = New System.Drawing.Point(520, 369)
        _ctlLine_300.Name = "_ctlLine_300"
        _ctlLine_300.Size = New System.Drawing.Size(125, 1)
        _ctlLine_300.TabIndex = 990
        _ctlLine_301.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_301, CShort(301))
        _ctlLine_301.Location = New System.Drawing.Point(645, 369)
        _ctlLine_301.Name = "_ctlLine_301"
        _ctlLine_301.Size = New System.Drawing.Size(125, 1)
        _ctlLine_301.TabIndex = 991
        _ctlLine_302.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_302, CShort(302))
        _ctlLine_302.Location = New System.Drawing.Point(645, 369)
        _ctlLine_302.Name = "_ctlLine_302"
        _ctlLine_302.Size = New System.Drawing.Size(1, 16)
        _ctlLine_302.TabIndex = 992
        _ctlLine_303.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_303, CShort(303))
        _ctlLine_303.Location = New System.Drawing.Point(31, 385)
        _ctlLine_303.Name = "_ctlLine_303"
        _ctlLine_303.Size = New System.Drawing.Size(116, 1)
        _ctlLine_303.TabIndex = 993
        _ctlLine_304.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_304, CShort(304))
        _ctlLine_304.Location = New System.Drawing.Point(146, 385)
        _ctlLine_304.Name = "_ctlLine_304"
        _ctlLine_304.Size = New System.Drawing.Size(1, 17)
        _ctlLine_304.TabIndex = 994
        _ctlLine_305.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_305, CShort(305))
        _ctlLine_305.Location = New System.Drawing.Point(146, 385)
        _ctlLine_305.Name = "_ctlLine_305"
        _ctlLine_305.Size = New System.Drawing.Size(125, 1)
        _ctlLine_305.TabIndex = 995
        _ctlLine_306.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_306, CShort(306))
        _ctlLine_306.Location = New System.Drawing.Point(271, 385)
        _ctlLine_306.Name = "_ctlLine_306"
        _ctlLine_306.Size = New System.Drawing.Size(1, 17)
        _ctlLine_306.TabIndex = 996
        _ctlLine_307.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_307, CShort(307))
        _ctlLine_307.Location = New System.Drawing.Point(271, 385)
        _ctlLine_307.Name = "_ctlLine_307"
        _ctlLine_307.Size = New System.Drawing.Size(125, 1)
        _ctlLine_307.TabIndex = 997
        _ctlLine_308.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_308, CShort(308))
        _ctlLine_308.Location = New System.Drawing.Point(396, 385)
        _ctlLine_308.Name = "_ctlLine_308"
        _ctlLine_308.Size = New System.Drawing.Size(125, 1)
        _ctlLine_308.TabIndex = 998
        _ctlLine_309.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_309, CShort(309))
        _ctlLine_309.Location = New System.Drawing.Point(396, 385)
        _ctlLine_309.Name = "_ctlLine_309"
        _ctlLine_309.Size = New System.Drawing.Size(1, 17)
        _ctlLine_309.TabIndex = 999
        _ctlLine_310.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_310, CShort(310))
        _ctlLine_310.Location = New System.Drawing.Point(520, 385)
        _ctlLine_310.Name = "_ctlLine_310"
        _ctlLine_310.Size = New System.Drawing.Size(125, 1)
        _ctlLine_310.TabIndex = 1000
        _ctlLine_311.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_311, CShort(311))
        _ctlLine_311.Location = New System.Drawing.Point(520, 385)
        _ctlLine_311.Name = "_ctlLine_311"
        _ctlLine_311.Size = New System.Drawing.Size(1, 17)
        _ctlLine_311.TabIndex = 1001
        _ctlLine_312.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_312, CShort(312))
        _ctlLine_312.Location = New System.Drawing.Point(645, 385)
        _ctlLine_312.Name = "_ctlLine_312"
        _ctlLine_312.Size = New System.Drawing.Size(125, 1)
        _ctlLine_312.TabIndex = 1002
        _ctlLine_313.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_313, CShort(313))
        _ctlLine_313.Location = New System.Drawing.Point(645, 385)
        _ctlLine_313.Name = "_ctlLine_313"
        _ctlLine_313.Size = New System.Drawing.Size(1, 17)
        _ctlLine_313.TabIndex = 1003
        _ctlLine_314.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_314, CShort(314))
        _ctlLine_314.Location = New System.Drawing.Point(31, 401)
        _ctlLine_314.Name = "_ctlLine_314"
        _ctlLine_314.Size = New System.Drawing.Size(116, 1)
        _ctlLine_314.TabIndex = 1004
        _ctlLine_315.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_315, CShort(315))
        _ctlLine_315.Location = New System.Drawing.Point(146, 401)
        _ctlLine_315.Name = "_ctlLine_315"
        _ctlLine_315.Size = New System.Drawing.Size(125, 1)
        _ctlLine_315.TabIndex = 1005
        _ctlLine_316.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_316, CShort(316))
        _ctlLine_316.Location = New System.Drawing.Point(146, 401)
        _ctlLine_316.Name = "_ctlLine_316"
        _ctlLine_316.Size = New System.Drawing.Size(1, 16)
        _ctlLine_316.TabIndex = 1006
        _ctlLine_317.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_317, CShort(317))
        _ctlLine_317.Location = New System.Drawing.Point(271, 401)
        _ctlLine_317.Name = "_ctlLine_317"
        _ctlLine_317.Size = New System.Drawing.Size(1, 16)
        _ctlLine_317.TabIndex = 1007
        _ctlLine_318.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_318, CShort(318))
        _ctlLine_318.Location = New System.Drawing.Point(271, 401)
        _ctlLine_318.Name = "_ctlLine_318"
        _ctlLine_318.Size = New System.Drawing.Size(125, 1)
        _ctlLine_318.TabIndex = 1008
        _ctlLine_319.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_319, CShort(319))
        _ctlLine_319.Location = New System.Drawing.Point(396, 401)
        _ctlLine_319.Name = "_ctlLine_319"
        _ctlLine_319.Size = New System.Drawing.Size(125, 1)
        _ctlLine_319.TabIndex = 1009
        _ctlLine_320.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_320, CShort(320))
        _ctlLine_320.Location = New System.Drawing.Point(396, 401)
        _ctlLine_320.Name = "_ctlLine_320"
        _ctlLine_320.Size = New System.Drawing.Size(1, 16)
        _ctlLine_320.TabIndex = 1010
        _ctlLine_321.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_321, CShort(321))
        _ctlLine_321.Location = New System.Drawing.Point(520, 401)
        _ctlLine_321.Name = "_ctlLine_321"
        _ctlLine_321.Size = New System.Drawing.Size(1, 16)
        _ctlLine_321.TabIndex = 1011
        _ctlLine_322.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_322, CShort(322))
        _ctlLine_322.Location = New System.Drawing.Point(520, 401)
        _ctlLine_322.Name = "_ctlLine_322"
        _ctlLine_322.Size = New System.Drawing.Size(125, 1)
        _ctlLine_322.TabIndex = 1012
        _ctlLine_323.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_323, CShort(323))
        _ctlLine_323.Location = New System.Drawing.Point(645, 401)
        _ctlLine_323.Name = "_ctlLine_323"
        _ctlLine_323.Size = New System.Drawing.Size(125, 1)
        _ctlLine_323.TabIndex = 1013
        _ctlLine_324.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_324, CShort(324))
        _ctlLine_324.Location = New System.Drawing.Point(645, 401)
        _ctlLine_324.Name = "_ctlLine_324"
        _ctlLine_324.Size = New System.Drawing.Size(1, 16)
        _ctlLine_324.TabIndex = 1014
        _ctlLine_325.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_325, CShort(325))
        _ctlLine_325.Location = New System.Drawing.Point(31, 417)
        _ctlLine_325.Name = "_ctlLine_325"
        _ctlLine_325.Size = New System.Drawing.Size(116, 1)
        _ctlLine_325.TabIndex = 1015
        _ctlLine_326.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_326, CShort(326))
        _ctlLine_326.Location = New System.Drawing.Point(146, 417)
        _ctlLine_326.Name = "_ctlLine_326"
        _ctlLine_326.Size = New System.Drawing.Size(125, 1)
        _ctlLine_326.TabIndex = 1016
        _ctlLine_327.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_327, CShort(327))
        _ctlLine_327.Location = New System.Drawing.Point(146, 417)
        _ctlLine_327.Name = "_ctlLine_327"
        _ctlLine_327.Size = New System.Drawing.Size(1, 16)
        _ctlLine_327.TabIndex = 1017
        _ctlLine_328.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_328, CShort(328))
        _ctlLine_328.Location = New System.Drawing.Point(271, 417)
        _ctlLine_328.Name = "_ctlLine_328"
        _ctlLine_328.Size = New System.Drawing.Size(1, 16)
        _ctlLine_328.TabIndex = 1018
        _ctlLine_329.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_329, CShort(329))
        _ctlLine_329.Location = New System.Drawing.Point(271, 417)
        _ctlLine_329.Name = "_ctlLine_329"
        _ctlLine_329.Size = New System.Drawing.Size(125, 1)
        _ctlLine_329.TabIndex = 1019
        _ctlLine_330.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_330, CShort(330))
        _ctlLine_330.Location = New System.Drawing.Point(396, 417)
        _ctlLine_330.Name = "_ctlLine_330"
        _ctlLine_330.Size = New System.Drawing.Size(1, 16)
        _ctlLine_330.TabIndex = 1020
        _ctlLine_331.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_331, CShort(331))
        _ctlLine_331.Location = New System.Drawing.Point(396, 417)
        _ctlLine_331.Name = "_ctlLine_331"
        _ctlLine_331.Size = New System.Drawing.Size(125, 1)
        _ctlLine_331.TabIndex = 1021
        _ctlLine_332.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_332, CShort(332))
        _ctlLine_332.Location = New System.Drawing.Point(520, 417)
        _ctlLine_332.Name = "_ctlLine_332"
        _ctlLine_332.Size = New System.Drawing.Size(125, 1)
        _ctlLine_332.TabIndex = 1022
        _ctlLine_333.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_333, CShort(333))
        _ctlLine_333.Location = New System.Drawing.Point(520, 417)
        _ctlLine_333.Name = "_ctlLine_333"
        _ctlLine_333.Size = New System.Drawing.Size(1, 16)
        _ctlLine_333.TabIndex = 1023
        _ctlLine_334.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_334, CShort(334))
        _ctlLine_334.Location = New System.Drawing.Point(645, 417)
        _ctlLine_334.Name = "_ctlLine_334"
        _ctlLine_334.Size = New System.Drawing.Size(1, 16)
        _ctlLine_334.TabIndex = 1024
        _ctlLine_335.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_335, CShort(335))
        _ctlLine_335.Location = New System.Drawing.Point(645, 417)
        _ctlLine_335.Name = "_ctlLine_335"
        _ctlLine_335.Size = New System.Drawing.Size(125, 1)
        _ctlLine_335.TabIndex = 1025
        _ctlLine_336.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_336, CShort(336))
        _ctlLine_336.Location = New System.Drawing.Point(88, 433)
        _ctlLine_336.Name = "_ctlLine_336"
        _ctlLine_336.Size = New System.Drawing.Size(58, 1)
        _ctlLine_336.TabIndex = 1026
        _ctlLine_337.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_337, CShort(337))
        _ctlLine_337.Location = New System.Drawing.Point(146, 433)
        _ctlLine_337.Name = "_ctlLine_337"
        _ctlLine_337.Size = New System.Drawing.Size(125, 1)
        _ctlLine_337.TabIndex = 1027
        _ctlLine_338.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_338, CShort(338))
        _ctlLine_338.Location = New System.Drawing.Point(146, 433)
        _ctlLine_338.Name = "_ctlLine_338"
        _ctlLine_338.Size = New System.Drawing.Size(1, 17)
        _ctlLine_338.TabIndex = 1028
        _ctlLine_339.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_339, CShort(339))
        _ctlLine_339.Location = New System.Drawing.Point(271, 433)
        _ctlLine_339.Name = "_ctlLine_339"
        _ctlLine_339.Size = New System.Drawing.Size(1, 17)
        _ctlLine_339.TabIndex = 1029
        _ctlLine_340.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_340, CShort(340))
        _ctlLine_340.Location = New System.Drawing.Point(271, 433)
        _ctlLine_340.Name = "_ctlLine_340"
        _ctlLine_340.Size = New System.Drawing.Size(125, 1)
        _ctlLine_340.TabIndex = 1030
        _ctlLine_341.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_341, CShort(341))
        _ctlLine_341.Location = New System.Drawing.Point(396, 433)
        _ctlLine_341.Name = "_ctlLine_341"
        _ctlLine_341.Size = New System.Drawing.Size(1, 17)
        _ctlLine_341.TabIndex = 1031
        _ctlLine_342.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_342, CShort(342))
        _ctlLine_342.Location = New System.Drawing.Point(396, 433)
        _ctlLine_342.Name = "_ctlLine_342"
        _ctlLine_342.Size = New System.Drawing.Size(125, 1)
        _ctlLine_342.TabIndex = 1032
        _ctlLine_343.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_343, CShort(343))
        _ctlLine_343.Location = New System.Drawing.Point(520, 433)
        _ctlLine_343.Name = "_ctlLine_343"
        _ctlLine_343.Size = New System.Drawing.Size(1, 17)
        _ctlLine_343.TabIndex = 1033
        _ctlLine_344.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_344, CShort(344))
        _ctlLine_344.Location = New System.Drawing.Point(520, 433)
        _ctlLine_344.Name = "_ctlLine_344"
        _ctlLine_344.Size = New System.Drawing.Size(125, 1)
        _ctlLine_344.TabIndex = 1034
        _ctlLine_345.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_345, CShort(345))
        _ctlLine_345.Location = New System.Drawing.Point(645, 433)
        _ctlLine_345.Name = "_ctlLine_345"
        _ctlLine_345.Size = New System.Drawing.Size(125, 1)
        _ctlLine_345.TabIndex = 1035
        _ctlLine_346.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_346, CShort(346))
        _ctlLine_346.Location = New System.Drawing.Point(645, 433)
        _ctlLine_346.Name = "_ctlLine_346"
        _ctlLine_346.Size = New System.Drawing.Size(1, 17)
        _ctlLine_346.TabIndex = 1036
        _ctlLine_347.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_347, CShort(347))
        _ctlLine_347.Location = New System.Drawing.Point(31, 449)
        _ctlLine_347.Name = "_ctlLine_347"
        _ctlLine_347.Size = New System.Drawing.Size(116, 1)
        _ctlLine_347.TabIndex = 1037
        _ctlLine_348.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_348, CShort(348))
        _ctlLine_348.Location = New System.Drawing.Point(146, 449)
        _ctlLine_348.Name = "_ctlLine_348"
        _ctlLine_348.Size = New System.Drawing.Size(125, 1)
        _ctlLine_348.TabIndex = 1038
        _ctlLine_349.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_349, CShort(349))
        _ctlLine_349.Location = New System.Drawing.Point(146, 449)
        _ctlLine_349.Name = "_ctlLine_349"
        _ctlLine_349.Size = New System.Drawing.Size(1, 16)
        _ctlLine_349.TabIndex = 1039
        _ctlLine_350.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_350, CShort(350))
        _ctlLine_350.Location = New System.Drawing.Point(271, 449)
        _ctlLine_350.Name = "_ctlLine_350"
        _ctlLine_350.Size = New System.Drawing.Size(1, 16)
        _ctlLine_350.TabIndex = 1040
        _ctlLine_351.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_351, CShort(351))
        _ctlLine_351.Location = New System.Drawing.Point(271, 449)
        _ctlLine_351.Name = "_ctlLine_351"
        _ctlLine_351.Size = New System.Drawing.Size(125, 1)
        _ctlLine_351.TabIndex = 1041
        _ctlLine_352.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_352, CShort(352))
        _ctlLine_352.Location = New System.Drawing.Point(396, 449)
        _ctlLine_352.Name = "_ctlLine_352"
        _ctlLine_352.Size = New System.Drawing.Size(1, 16)
        _ctlLine_352.TabIndex = 1042
        _ctlLine_353.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_353, CShort(353))
        _ctlLine_353.Location = New System.Drawing.Point(396, 449)
        _ctlLine_353.Name = "_ctlLine_353"
        _ctlLine_353.Size = New System.Drawing.Size(125, 1)
        _ctlLine_353.TabIndex = 1043
        _ctlLine_354.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_354, CShort(354))
        _ctlLine_354.Location = New System.Drawing.Point(520, 449)
        _ctlLine_354.Name = "_ctlLine_354"
        _ctlLine_354.Size = New System.Drawing.Size(1, 16)
        _ctlLine_354.TabIndex = 1044
        _ctlLine_355.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_355, CShort(355))
        _ctlLine_355.Location = New System.Drawing.Point(520, 449)
        _ctlLine_355.Name = "_ctlLine_355"
        _ctlLine_355.Size = New System.Drawing.Size(125, 1)
        _ctlLine_355.TabIndex = 1045
        _ctlLine_356.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_356, CShort(356))
        _ctlLine_356.Location = New System.Drawing.Point(645, 449)
        _ctlLine_356.Name = "_ctlLine_356"
        _ctlLine_356.Size = New System.Drawing.Size(125, 1)
        _ctlLine_356.TabIndex = 1046
        _ctlLine_357.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_357, CShort(357))
        _ctlLine_357.Location = New System.Drawing.Point(645, 449)
        _ctlLine_357.Name = "_ctlLine_357"
        _ctlLine_357.Size = New System.Drawing.Size(1, 16)
        _ctlLine_357.TabIndex = 1047
        _ctlLine_358.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_358, CShort(358))
        _ctlLine_358.Location = New System.Drawing.Point(31, 465)
        _ctlLine_358.Name = "_ctlLine_358"
        _ctlLine_358.Size = New System.Drawing.Size(116, 1)
        _ctlLine_358.TabIndex = 1048
        _ctlLine_359.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_359, CShort(359))
        _ctlLine_359.Location = New System.Drawing.Point(146, 465)
        _ctlLine_359.Name = "_ctlLine_359"
        _ctlLine_359.Size = New System.Drawing.Size(125, 1)
        _ctlLine_359.TabIndex = 1049
        _ctlLine_360.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_360, CShort(360))
        _ctlLine_360.Location = New System.Drawing.Point(146, 465)
        _ctlLine_360.Name = "_ctlLine_360"
        _ctlLine_360.Size = New System.Drawing.Size(1, 16)
        _ctlLine_360.TabIndex = 1050
        _ctlLine_361.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_361, CShort(361))
        _ctlLine_361.Location = New System.Drawing.Point(271, 465)
        _ctlLine_361.Name = "_ctlLine_361"
        _ctlLine_361.Size = New System.Drawing.Size(1, 16)
        _ctlLine_361.TabIndex = 1051
        _ctlLine_362.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_362, CShort(362))
        _ctlLine_362.Location = New System.Drawing.Point(271, 465)
        _ctlLine_362.Name = "_ctlLine_362"
        _ctlLine_362.Size = New System.Drawing.Size(125, 1)
        _ctlLine_362.TabIndex = 1052
        _ctlLine_363.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_363, CShort(363))
        _ctlLine_363.Location = New System.Drawing.Point(396, 465)
        _ctlLine_363.Name = "_ctlLine_363"
        _ctlLine_363.Size = New System.Drawing.Size(1, 16)
        _ctlLine_363.TabIndex = 1053
        _ctlLine_364.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_364, CShort(364))
        _ctlLine_364.Location = New System.Drawing.Point(396, 465)
        _ctlLine_364.Name = "_ctlLine_364"
        _ctlLine_364.Size = New System.Drawing.Size(125, 1)
        _ctlLine_364.TabIndex = 1054
        _ctlLine_365.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_365, CShort(365))
        _ctlLine_365.Location = New System.Drawing.Point(520, 465)
        _ctlLine_365.Name = "_ctlLine_365"
        _ctlLine_365.Size = New System.Drawing.Size(1, 16)
        _ctlLine_365.TabIndex = 1055
        _ctlLine_366.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_366, CShort(366))
        _ctlLine_366.Location = New System.Drawing.Point(520, 465)
        _ctlLine_366.Name = "_ctlLine_366"
        _ctlLine_366.Size = New System.Drawing.Size(125, 1)
        _ctlLine_366.TabIndex = 1056
        _ctlLine_367.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_367, CShort(367))
        _ctlLine_367.Location = New System.Drawing.Point(645, 465)
        _ctlLine_367.Name = "_ctlLine_367"
        _ctlLine_367.Size = New System.Drawing.Size(125, 1)
        _ctlLine_367.TabIndex = 1057
        _ctlLine_368.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_368, CShort(368))
        _ctlLine_368.Location = New System.Drawing.Point(645, 465)
        _ctlLine_368.Name = "_ctlLine_368"
        _ctlLine_368.Size = New System.Drawing.Size(1, 16)
        _ctlLine_368.TabIndex = 1058
        _ctlLine_369.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_369, CShort(369))
        _ctlLine_369.Location = New System.Drawing.Point(31, 481)
        _ctlLine_369.Name = "_ctlLine_369"
        _ctlLine_369.Size = New System.Drawing.Size(116, 1)
        _ctlLine_369.TabIndex = 1059
        _ctlLine_370.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_370, CShort(370))
        _ctlLine_370.Location = New System.Drawing.Point(146, 481)
        _ctlLine_370.Name = "_ctlLine_370"
        _ctlLine_370.Size = New System.Drawing.Size(125, 1)
        _ctlLine_370.TabIndex = 1060
        _ctlLine_371.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_371, CShort(371))
        _ctlLine_371.Location = New System.Drawing.Point(146, 481)
        _ctlLine_371.Name = "_ctlLine_371"
        _ctlLine_371.Size = New System.Drawing.Size(1, 17)
        _ctlLine_371.TabIndex = 1061
        _ctlLine_372.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_372, CShort(372))
        _ctlLine_372.Location = New System.Drawing.Point(271, 481)
        _ctlLine_372.Name = "_ctlLine_372"
        _ctlLine_372.Size = New System.Drawing.Size(1, 17)
        _ctlLine_372.TabIndex = 1062
        _ctlLine_373.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_373, CShort(373))
        _ctlLine_373.Location = New System.Drawing.Point(271, 481)
        _ctlLine_373.Name = "_ctlLine_373"
        _ctlLine_373.Size = New System.Drawing.Size(125, 1)
        _ctlLine_373.TabIndex = 1063
        _ctlLine_374.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_374, CShort(374))
        _ctlLine_374.Location = New System.Drawing.Point(396, 481)
        _ctlLine_374.Name = "_ctlLine_374"
        _ctlLine_374.Size = New System.Drawing.Size(1, 17)
        _ctlLine_374.TabIndex = 1064
        _ctlLine_375.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_375, CShort(375))
        _ctlLine_375.Location = New System.Drawing.Point(396, 481)
        _ctlLine_375.Name = "_ctlLine_375"
        _ctlLine_375.Size = New System.Drawing.Size(125, 1)
        _ctlLine_375.TabIndex = 1065
        _ctlLine_376.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_376, CShort(376))
        _ctlLine_376.Location = New System.Drawing.Point(520, 481)
        _ctlLine_376.Name = "_ctlLine_376"
        _ctlLine_376.Size = New System.Drawing.Size(1, 17)
        _ctlLine_376.TabIndex = 1066
        _ctlLine_377.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_377, CShort(377))
        _ctlLine_377.Location = New System.Drawing.Point(520, 481)
        _ctlLine_377.Name = "_ctlLine_377"
        _ctlLine_377.Size = New System.Drawing.Size(125, 1)
        _ctlLine_377.TabIndex = 1067
        _ctlLine_378.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_378, CShort(378))
        _ctlLine_378.Location = New System.Drawing.Point(645, 481)
        _ctlLine_378.Name = "_ctlLine_378"
        _ctlLine_378.Size = New System.Drawing.Size(1, 17)
        _ctlLine_378.TabIndex = 1068
        _ctlLine_379.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_379, CShort(379))
        _ctlLine_379.Location = New System.Drawing.Point(645, 481)
        _ctlLine_379.Name = "_ctlLine_379"
        _ctlLine_379.Size = New System.Drawing.Size(125, 1)
        _ctlLine_379.TabIndex = 1069
        _ctlLine_380.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_380, CShort(380))
        _ctlLine_380.Location = New System.Drawing.Point(2, 497)
        _ctlLine_380.Name = "_ctlLine_380"
        _ctlLine_380.Size = New System.Drawing.Size(1, 48)
        _ctlLine_380.TabIndex = 1070
        _ctlLine_381.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_381, CShort(381))
        _ctlLine_381.Location = New System.Drawing.Point(2, 545)
        _ctlLine_381.Name = "_ctlLine_381"
        _ctlLine_381.Size = New System.Drawing.Size(1, 48)
        _ctlLine_381.TabIndex = 1071
        _ctlLine_382.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_382, CShort(382))
        _ctlLine_382.Location = New System.Drawing.Point(2, 593)
        _ctlLine_382.Name = "_ctlLine_382"
        _ctlLine_382.Size = New System.Drawing.Size(1, 32)
        _ctlLine_382.TabIndex = 1072
        _ctlLine_383.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_383, CShort(383))
        _ctlLine_383.Location = New System.Drawing.Point(2, 497)
        _ctlLine_383.Name = "_ctlLine_383"
        _ctlLine_383.Size = New System.Drawing.Size(144, 1)
        _ctlLine_383.TabIndex = 1073
        _ctlLine_384.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_384, CShort(384))
        _ctlLine_384.Location = New System.Drawing.Point(31, 497)
        _ctlLine_384.Name = "_ctlLine_384"
        _ctlLine_384.Size = New System.Drawing.Size(1, 48)
        _ctlLine_384.TabIndex = 1074
        _ctlLine_385.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_385, CShort(385))
        _ctlLine_385.Location = New System.Drawing.Point(31, 545)
        _ctlLine_385.Name = "_ctlLine_385"
        _ctlLine_385.Size = New System.Drawing.Size(1, 48)
        _ctlLine_385.TabIndex = 1075
        _ctlLine_386.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_386, CShort(386))
        _ctlLine_386.Location = New System.Drawing.Point(31, 593)
        _ctlLine_386.Name = "_ctlLine_386"
        _ctlLine_386.Size = New System.Drawing.Size(1, 32)
        _ctlLine_386.TabIndex = 1076
        _ctlLine_387.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_387, CShort(387))
        _ctlLine_387.Location = New System.Drawing.Point(146, 497)
        _ctlLine_387.Name = "_ctlLine_387"
        _ctlLine_387.Size = New System.Drawing.Size(125, 1)
        _ctlLine_387.TabIndex = 1077
        _ctlLine_388.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_388, CShort(388))
        _ctlLine_388.Location = New System.Drawing.Point(146, 497)
        _ctlLine_388.Name = "_ctlLine_388"
        _ctlLine_388.Size = New System.Drawing.Size(1, 16)
        _ctlLine_388.TabIndex = 1078
        _ctlLine_389.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_389, CShort(389))
        _ctlLine_389.Location = New System.Drawing.Point(271, 497)
        _ctlLine_389.Name = "_ctlLine_389"
        _ctlLine_389.Size = New System.Drawing.Size(1, 16)
        _ctlLine_389.TabIndex = 1079
        _ctlLine_390.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_390, CShort(390))
        _ctlLine_390.Location = New System.Drawing.Point(271, 497)
        _ctlLine_390.Name = "_ctlLine_390"
        _ctlLine_390.Size = New System.Drawing.Size(125, 1)
        _ctlLine_390.TabIndex = 1080
        _ctlLine_391.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_391, CShort(391))
        _ctlLine_391.Location = New System.Drawing.Point(396, 497)
        _ctlLine_391.Name = "_ctlLine_391"
        _ctlLine_391.Size = New System.Drawing.Size(1, 16)
        _ctlLine_391.TabIndex = 1081
        _ctlLine_392.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_392, CShort(392))
        _ctlLine_392.Location = New System.Drawing.Point(396, 497)
        _ctlLine_392.Name = "_ctlLine_392"
        _ctlLine_392.Size = New System.Drawing.Size(125, 1)
        _ctlLine_392.TabIndex = 1082
        _ctlLine_393.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_393, CShort(393))
        _ctlLine_393.Location = New System.Drawing.Point(520, 497)
        _ctlLine_393.Name = "_ctlLine_393"
        _ctlLine_393.Size = New System.Drawing.Size(1, 16)
        _ctlLine_393.TabIndex = 1083
        _ctlLine_394.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_394, CShort(394))
        _ctlLine_394.Location = New System.Drawing.Point(520, 497)
        _ctlLine_394.Name = "_ctlLine_394"
        _ctlLine_394.Size = New System.Drawing.Size(125, 1)
        _ctlLine_394.TabIndex = 1084
        _ctlLine_395.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_395, CShort(395))
        _ctlLine_395.Location = New System.Drawing.Point(645, 497)
        _ctlLine_395.Name = "_ctlLine_395"
        _ctlLine_395.Size = New System.Drawing.Size(125, 1)
        _ctlLine_395.TabIndex = 1085
        _ctlLine_396.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_396, CShort(396))
        _ctlLine_396.Location = New System.Drawing.Point(645, 497)
        _ctlLine_396.Name = "_ctlLine_396"
        _ctlLine_396.Size = New System.Drawing.Size(1, 16)
        _ctlLine_396.TabIndex = 1086
        _ctlLine_397.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_397, CShort(397))
        _ctlLine_397.Location = New System.Drawing.Point(31, 513)
        _ctlLine_397.Name = "_ctlLine_397"
        _ctlLine_397.Size = New System.Drawing.Size(116, 1)
        _ctlLine_397.TabIndex = 1087
        _ctlLine_398.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_398, CShort(398))
        _ctlLine_398.Location = New System.Drawing.Point(146, 513)
        _ctlLine_398.Name = "_ctlLine_398"
        _ctlLine_398.Size = New System.Drawing.Size(1, 16)
        _ctlLine_398.TabIndex = 1088
        _ctlLine_399.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_399, CShort(399))
        _ctlLine_399.Location = New System.Drawing.Point(146, 513)
        _ctlLine_399.Name = "_ctlLine_399"
        _ctlLine_399.Size = New System.Drawing.Size(125, 1)
        _ctlLine_399.TabIndex = 1089
        _ctlLine_400.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_400, CShort(400))
        _ctlLine_400.Location = New System.Drawing.Point(271, 513)
        _ctlLine_400.Name = "_ctlLine_400"
        _ctlLine_400.Size = New System.Drawing.Size(1, 16)
        _ctlLine_400.TabIndex = 1090
        _ctlLine_401.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_401, CShort(401))
        _ctlLine_401.Location = New System.Drawing.Point(271, 513)
        _ctlLine_401.Name = "_ctlLine_401"
        _ctlLine_401.Size = New System.Drawing.Size(125, 1)
        _ctlLine_401.TabIndex = 1091
        _ctlLine_402.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_402, CShort(402))
        _ctlLine_402.Location = New System.Drawing.Point(396, 513)
        _ctlLine_402.Name = "_ctlLine_402"
        _ctlLine_402.Size = New System.Drawing.Size(125, 1)
        _ctlLine_402.TabIndex = 1092
        _ctlLine_403.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_403, CShort(403))
        _ctlLine_403.Location = New System.Drawing.Point(396, 513)
        _ctlLine_403.Name = "_ctlLine_403"
        _ctlLine_403.Size = New System.Drawing.Size(1, 16)
        _ctlLine_403.TabIndex = 1093
        _ctlLine_404.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_404, CShort(404))
        _ctlLine_404.Location = New System.Drawing.Point(520, 513)
        _ctlLine_404.Name = "_ctlLine_404"
        _ctlLine_404.Size = New System.Drawing.Size(125, 1)
        _ctlLine_404.TabIndex = 1094
        _ctlLine_405.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_405, CShort(405))
        _ctlLine_405.Location = New System.Drawing.Point(520, 513)
        _ctlLine_405.Name = "_ctlLine_405"
        _ctlLine_405.Size = New System.Drawing.Size(1, 16)
        _ctlLine_405.TabIndex = 1095
        _ctlLine_406.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_406, CShort(406))
        _ctlLine_406.Location = New System.Drawing.Point(645, 513)
        _ctlLine_406.Name = "_ctlLine_406"
        _ctlLine_406.Size = New System.Drawing.Size(125, 1)
        _ctlLine_406.TabIndex = 1096
        _ctlLine_407.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_407, CShort(407))
        _ctlLine_407.Location = New System.Drawing.Point(645, 513)
        _ctlLine_407.Name = "_ctlLine_407"
        _ctlLine_407.Size = New System.Drawing.Size(1, 16)
        _ctlLine_407.TabIndex = 1097
        _ctlLine_408.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_408, CShort(408))
        _ctlLine_408.Location = New System.Drawing.Point(31, 529)
        _ctlLine_408.Name = "_ctlLine_408"
        _ctlLine_408.Size = New System.Drawing.Size(116, 1)
        _ctlLine_408.TabIndex = 1098
        _ctlLine_409.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_409, CShort(409))
        _ctlLine_409.Location = New System.Drawing.Point(146, 529)
        _ctlLine_409.Name = "_ctlLine_409"
        _ctlLine_409.Size = New System.Drawing.Size(1, 17)
        _ctlLine_409.TabIndex = 1099
        _ctlLine_410.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_410, CShort(410))
        _ctlLine_410.Location = New System.Drawing.Point(146, 529)
        _ctlLine_410.Name = "_ctlLine_410"
        _ctlLine_410.Size = New System.Drawing.Size(125, 1)
        _ctlLine_410.TabIndex = 1100
        _ctlLine_411.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_411, CShort(411))
        _ctlLine_411.Location = New System.Drawing.Point(271, 529)
        _ctlLine_411.Name = "_ctlLine_411"
        _ctlLine_411.Size = New System.Drawing.Size(1, 17)
        _ctlLine_411.TabIndex = 1101
        _ctlLine_412.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_412, CShort(412))
        _ctlLine_412.Location = New System.Drawing.Point(271, 529)
        _ctlLine_412.Name = "_ctlLine_412"
        _ctlLine_412.Size = New System.Drawing.Size(125, 1)
        _ctlLine_412.TabIndex = 1102
        _ctlLine_413.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_413, CShort(413))
        _ctlLine_413.Location = New System.Drawing.Point(396, 529)
        _ctlLine_413.Name = "_ctlLine_413"
        _ctlLine_413.Size = New System.Drawing.Size(125, 1)
        _ctlLine_413.TabIndex = 1103
        _ctlLine_414.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_414, CShort(414))
        _ctlLine_414.Location = New System.Drawing.Point(396, 529)
        _ctlLine_414.Name = "_ctlLine_414"
        _ctlLine_414.Size = New System.Drawing.Size(1, 17)
        _ctlLine_414.TabIndex = 1104
        _ctlLine_415.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_415, CShort(415))
        _ctlLine_415.Location = New System.Drawing.Point(520, 529)
        _ctlLine_415.Name = "_ctlLine_415"
        _ctlLine_415.Size = New System.Drawing.Size(125, 1)
        _ctlLine_415.TabIndex = 1105
        _ctlLine_416.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_416, CShort(416))
        _ctlLine_416.Location = New System.Drawing.Point(520, 529)
        _ctlLine_416.Name = "_ctlLine_416"
        _ctlLine_416.Size = New System.Drawing.Size(1, 17)
        _ctlLine_416.TabIndex = 1106
        _ctlLine_417.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_417, CShort(417))
        _ctlLine_417.Location = New System.Drawing.Point(645, 529)
        _ctlLine_417.Name = "_ctlLine_417"
        _ctlLine_417.Size = New System.Drawing.Size(1, 17)
        _ctlLine_417.TabIndex = 1107
        _ctlLine_418.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_418, CShort(418))
        _ctlLine_418.Location = New System.Drawing.Point(645, 529)
        _ctlLine_418.Name = "_ctlLine_418"
        _ctlLine_418.Size = New System.Drawing.Size(125, 1)
        _ctlLine_418.TabIndex = 1108
        _ctlLine_419.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_419, CShort(419))
        _ctlLine_419.Location = New System.Drawing.Point(31, 545)
        _ctlLine_419.Name = "_ctlLine_419"
        _ctlLine_419.Size = New System.Drawing.Size(116, 1)
        _ctlLine_419.TabIndex = 1109
    End Sub
#End Region
End Class
