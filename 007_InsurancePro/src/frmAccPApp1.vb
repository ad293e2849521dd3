Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmAccPApp1
    Inherits frmLegacyACORDForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.ctlLine.SetIndex(Me._ctlLine_313, CType(313, Short))
        Me._ctlLine_313.Location = New System.Drawing.Point(3, 810)
        Me._ctlLine_313.Name = "_ctlLine_313"
        Me._ctlLine_313.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_313.TabIndex = 1034
        Me._ctlLine_314.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_314, CType(314, Short))
        Me._ctlLine_314.Location = New System.Drawing.Point(75, 810)
        Me._ctlLine_314.Name = "_ctlLine_314"
        Me._ctlLine_314.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_314.TabIndex = 1035
        Me._ctlLine_315.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_315, CType(315, Short))
        Me._ctlLine_315.Location = New System.Drawing.Point(75, 858)
        Me._ctlLine_315.Name = "_ctlLine_315"
        Me._ctlLine_315.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_315.TabIndex = 1036
        Me._ctlLine_316.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_316, CType(316, Short))
        Me._ctlLine_316.Location = New System.Drawing.Point(325, 810)
        Me._ctlLine_316.Name = "_ctlLine_316"
        Me._ctlLine_316.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_316.TabIndex = 1037
        Me._ctlLine_317.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_317, CType(317, Short))
        Me._ctlLine_317.Location = New System.Drawing.Point(325, 858)
        Me._ctlLine_317.Name = "_ctlLine_317"
        Me._ctlLine_317.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_317.TabIndex = 1038
        Me._ctlLine_318.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_318, CType(318, Short))
        Me._ctlLine_318.Location = New System.Drawing.Point(387, 810)
        Me._ctlLine_318.Name = "_ctlLine_318"
        Me._ctlLine_318.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_318.TabIndex = 1039
        Me._ctlLine_319.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_319, CType(319, Short))
        Me._ctlLine_319.Location = New System.Drawing.Point(387, 858)
        Me._ctlLine_319.Name = "_ctlLine_319"
        Me._ctlLine_319.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_319.TabIndex = 1040
        Me._ctlLine_320.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_320, CType(320, Short))
        Me._ctlLine_320.Location = New System.Drawing.Point(387, 810)
        Me._ctlLine_320.Name = "_ctlLine_320"
        Me._ctlLine_320.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_320.TabIndex = 1041
        Me._ctlLine_321.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_321, CType(321, Short))
        Me._ctlLine_321.Location = New System.Drawing.Point(459, 810)
        Me._ctlLine_321.Name = "_ctlLine_321"
        Me._ctlLine_321.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_321.TabIndex = 1042
        Me._ctlLine_322.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_322, CType(322, Short))
        Me._ctlLine_322.Location = New System.Drawing.Point(459, 858)
        Me._ctlLine_322.Name = "_ctlLine_322"
        Me._ctlLine_322.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_322.TabIndex = 1043
        Me._ctlLine_323.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_323, CType(323, Short))
        Me._ctlLine_323.Location = New System.Drawing.Point(709, 810)
        Me._ctlLine_323.Name = "_ctlLine_323"
        Me._ctlLine_323.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_323.TabIndex = 1044
        Me._ctlLine_324.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_324, CType(324, Short))
        Me._ctlLine_324.Location = New System.Drawing.Point(709, 858)
        Me._ctlLine_324.Name = "_ctlLine_324"
        Me._ctlLine_324.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_324.TabIndex = 1045
        Me._ctlLine_325.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_325, CType(325, Short))
        Me._ctlLine_325.Location = New System.Drawing.Point(3, 826)
        Me._ctlLine_325.Name = "_ctlLine_325"
        Me._ctlLine_325.Size = New System.Drawing.Size(72, 1)
        Me._ctlLine_325.TabIndex = 1046
        Me._ctlLine_326.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_326, CType(326, Short))
        Me._ctlLine_326.Location = New System.Drawing.Point(3, 826)
        Me._ctlLine_326.Name = "_ctlLine_326"
        Me._ctlLine_326.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_326.TabIndex = 1047
        Me._ctlLine_327.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_327, CType(327, Short))
        Me._ctlLine_327.Location = New System.Drawing.Point(3, 874)
        Me._ctlLine_327.Name = "_ctlLine_327"
        Me._ctlLine_327.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_327.TabIndex = 1048
        Me._ctlLine_328.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_328, CType(328, Short))
        Me._ctlLine_328.Location = New System.Drawing.Point(325, 826)
        Me._ctlLine_328.Name = "_ctlLine_328"
        Me._ctlLine_328.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_328.TabIndex = 1049
        Me._ctlLine_329.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_329, CType(329, Short))
        Me._ctlLine_329.Location = New System.Drawing.Point(344, 826)
        Me._ctlLine_329.Name = "_ctlLine_329"
        Me._ctlLine_329.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_329.TabIndex = 1050
        Me._ctlLine_330.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_330, CType(330, Short))
        Me._ctlLine_330.Location = New System.Drawing.Point(387, 826)
        Me._ctlLine_330.Name = "_ctlLine_330"
        Me._ctlLine_330.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_330.TabIndex = 1051
        Me._ctlLine_331.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_331, CType(331, Short))
        Me._ctlLine_331.Location = New System.Drawing.Point(387, 874)
        Me._ctlLine_331.Name = "_ctlLine_331"
        Me._ctlLine_331.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_331.TabIndex = 1052
        Me._ctlLine_332.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_332, CType(332, Short))
        Me._ctlLine_332.Location = New System.Drawing.Point(387, 826)
        Me._ctlLine_332.Name = "_ctlLine_332"
        Me._ctlLine_332.Size = New System.Drawing.Size(72, 1)
        Me._ctlLine_332.TabIndex = 1053
        Me._ctlLine_333.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_333, CType(333, Short))
        Me._ctlLine_333.Location = New System.Drawing.Point(709, 826)
        Me._ctlLine_333.Name = "_ctlLine_333"
        Me._ctlLine_333.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_333.TabIndex = 1054
        Me._ctlLine_334.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_334, CType(334, Short))
        Me._ctlLine_334.Location = New System.Drawing.Point(728, 826)
        Me._ctlLine_334.Name = "_ctlLine_334"
        Me._ctlLine_334.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_334.TabIndex = 1055
        Me._ctlLine_335.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_335, CType(335, Short))
        Me._ctlLine_335.Location = New System.Drawing.Point(3, 842)
        Me._ctlLine_335.Name = "_ctlLine_335"
        Me._ctlLine_335.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_335.TabIndex = 1056
        Me._ctlLine_336.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_336, CType(336, Short))
        Me._ctlLine_336.Location = New System.Drawing.Point(27, 842)
        Me._ctlLine_336.Name = "_ctlLine_336"
        Me._ctlLine_336.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_336.TabIndex = 1057
        Me._ctlLine_337.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_337, CType(337, Short))
        Me._ctlLine_337.Location = New System.Drawing.Point(325, 842)
        Me._ctlLine_337.Name = "_ctlLine_337"
        Me._ctlLine_337.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_337.TabIndex = 1058
        Me._ctlLine_338.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_338, CType(338, Short))
        Me._ctlLine_338.Location = New System.Drawing.Point(387, 842)
        Me._ctlLine_338.Name = "_ctlLine_338"
        Me._ctlLine_338.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_338.TabIndex = 1059
        Me._ctlLine_339.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_339, CType(339, Short))
        Me._ctlLine_339.Location = New System.Drawing.Point(411, 842)
        Me._ctlLine_339.Name = "_ctlLine_339"
        Me._ctlLine_339.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_339.TabIndex = 1060
        Me._ctlLine_340.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_340, CType(340, Short))
        Me._ctlLine_340.Location = New System.Drawing.Point(709, 842)
        Me._ctlLine_340.Name = "_ctlLine_340"
        Me._ctlLine_340.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_340.TabIndex = 1061
        Me._ctlLine_341.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_341, CType(341, Short))
        Me._ctlLine_341.Location = New System.Drawing.Point(3, 858)
        Me._ctlLine_341.Name = "_ctlLine_341"
        Me._ctlLine_341.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_341.TabIndex = 1062
        Me._ctlLine_342.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_342, CType(342, Short))
        Me._ctlLine_342.Location = New System.Drawing.Point(325, 858)
        Me._ctlLine_342.Name = "_ctlLine_342"
        Me._ctlLine_342.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_342.TabIndex = 1063
        Me._ctlLine_343.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_343, CType(343, Short))
        Me._ctlLine_343.Location = New System.Drawing.Point(387, 858)
        Me._ctlLine_343.Name = "_ctlLine_343"
        Me._ctlLine_343.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_343.TabIndex = 1064
        Me._ctlLine_344.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_344, CType(344, Short))
        Me._ctlLine_344.Location = New System.Drawing.Point(709, 858)
        Me._ctlLine_344.Name = "_ctlLine_344"
        Me._ctlLine_344.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_344.TabIndex = 1065
        Me._ctlLine_345.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_345, CType(345, Short))
        Me._ctlLine_345.Location = New System.Drawing.Point(3, 874)
        Me._ctlLine_345.Name = "_ctlLine_345"
        Me._ctlLine_345.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_345.TabIndex = 1066
        Me._ctlLine_346.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_346, CType(346, Short))
        Me._ctlLine_346.Location = New System.Drawing.Point(387, 874)
        Me._ctlLine_346.Name = "_ctlLine_346"
        Me._ctlLine_346.Size = New System.Drawing.Size(24, 1)
        Me._ctlLine_346.TabIndex = 1067
        Me._ctlLine_347.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_347, CType(347, Short))
        Me._ctlLine_347.Location = New System.Drawing.Point(3, 890)
        Me._ctlLine_347.Name = "_ctlLine_347"
        Me._ctlLine_347.Size = New System.Drawing.Size(72, 1)
        Me._ctlLine_347.TabIndex = 1068
        Me._ctlLine_348.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_348, CType(348, Short))
        Me._ctlLine_348.Location = New System.Drawing.Point(75, 890)
        Me._ctlLine_348.Name = "_ctlLine_348"
        Me._ctlLine_348.Size = New System.Drawing.Size(250, 1)
        Me._ctlLine_348.TabIndex = 1069
        Me._ctlLine_349.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_349, CType(349, Short))
        Me._ctlLine_349.Location = New System.Drawing.Point(325, 890)
        Me._ctlLine_349.Name = "_ctlLine_349"
        Me._ctlLine_349.Size = New System.Drawing.Size(63, 1)
        Me._ctlLine_349.TabIndex = 1070
        Me._ctlLine_350.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_350, CType(350, Short))
        Me._ctlLine_350.Location = New System.Drawing.Point(387, 890)
        Me._ctlLine_350.Name = "_ctlLine_350"
        Me._ctlLine_350.Size = New System.Drawing.Size(72, 1)
        Me._ctlLine_350.TabIndex = 1071
        Me._ctlLine_351.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_351, CType(351, Short))
        Me._ctlLine_351.Location = New System.Drawing.Point(459, 890)
        Me._ctlLine_351.Name = "_ctlLine_351"
        Me._ctlLine_351.Size = New System.Drawing.Size(250, 1)
        Me._ctlLine_351.TabIndex = 1072
        Me._ctlLine_352.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_352, CType(352, Short))
        Me._ctlLine_352.Location = New System.Drawing.Point(709, 890)
        Me._ctlLine_352.Name = "_ctlLine_352"
        Me._ctlLine_352.Size = New System.Drawing.Size(63, 1)
        Me._ctlLine_352.TabIndex = 1073
        Me._ctlLine_353.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_353, CType(353, Short))
        Me._ctlLine_353.Location = New System.Drawing.Point(3, 906)
        Me._ctlLine_353.Name = "_ctlLine_353"
        Me._ctlLine_353.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_353.TabIndex = 1074
        Me._ctlLine_354.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_354, CType(354, Short))
        Me._ctlLine_354.Location = New System.Drawing.Point(3, 906)
        Me._ctlLine_354.Name = "_ctlLine_354"
        Me._ctlLine_354.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_354.TabIndex = 1075
        Me._ctlLine_355.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_355, CType(355, Short))
        Me._ctlLine_355.Location = New System.Drawing.Point(3, 954)
        Me._ctlLine_355.Name = "_ctlLine_355"
        Me._ctlLine_355.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_355.TabIndex = 1076
        Me._ctlLine_356.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_356, CType(356, Short))
        Me._ctlLine_356.Location = New System.Drawing.Point(771, 906)
        Me._ctlLine_356.Name = "_ctlLine_356"
        Me._ctlLine_356.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_356.TabIndex = 1077
        Me._ctlLine_357.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_357, CType(357, Short))
        Me._ctlLine_357.Location = New System.Drawing.Point(771, 954)
        Me._ctlLine_357.Name = "_ctlLine_357"
        Me._ctlLine_357.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_357.TabIndex = 1078
        Me._ctlLine_358.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_358, CType(358, Short))
        Me._ctlLine_358.Location = New System.Drawing.Point(3, 986)
        Me._ctlLine_358.Name = "_ctlLine_358"
        Me._ctlLine_358.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_358.TabIndex = 1079
        Me._ctlLine_359.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_359, CType(359, Short))
        Me._ctlLine_359.Location = New System.Drawing.Point(353, 906)
        Me._ctlLine_359.Name = "_ctlLine_359"
        Me._ctlLine_359.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_359.TabIndex = 1080
        Me._ctlLine_360.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_360, CType(360, Short))
        Me._ctlLine_360.Location = New System.Drawing.Point(459, 906)
        Me._ctlLine_360.Name = "_ctlLine_360"
        Me._ctlLine_360.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_360.TabIndex = 1081
        Me._ctlLine_361.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_361, CType(361, Short))
        Me._ctlLine_361.Location = New System.Drawing.Point(565, 906)
        Me._ctlLine_361.Name = "_ctlLine_361"
        Me._ctlLine_361.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_361.TabIndex = 1082
        Me._ctlLine_362.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_362, CType(362, Short))
        Me._ctlLine_362.Location = New System.Drawing.Point(565, 906)
        Me._ctlLine_362.Name = "_ctlLine_362"
        Me._ctlLine_362.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_362.TabIndex = 1083
        Me._ctlLine_363.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_363, CType(363, Short))
        Me._ctlLine_363.Location = New System.Drawing.Point(670, 906)
        Me._ctlLine_363.Name = "_ctlLine_363"
        Me._ctlLine_363.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_363.TabIndex = 1084
        Me._ctlLine_364.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_364, CType(364, Short))
        Me._ctlLine_364.Location = New System.Drawing.Point(3, 922)
        Me._ctlLine_364.Name = "_ctlLine_364"
        Me._ctlLine_364.Size = New System.Drawing.Size(351, 1)
        Me._ctlLine_364.TabIndex = 1085
        Me._ctlLine_365.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_365, CType(365, Short))
        Me._ctlLine_365.Location = New System.Drawing.Point(3, 938)
        Me._ctlLine_365.Name = "_ctlLine_365"
        Me._ctlLine_365.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_365.TabIndex = 1086
        Me._ctlLine_366.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_366, CType(366, Short))
        Me._ctlLine_366.Location = New System.Drawing.Point(353, 938)
        Me._ctlLine_366.Name = "_ctlLine_366"
        Me._ctlLine_366.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_366.TabIndex = 1087
        Me._ctlLine_367.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_367, CType(367, Short))
        Me._ctlLine_367.Location = New System.Drawing.Point(459, 938)
        Me._ctlLine_367.Name = "_ctlLine_367"
        Me._ctlLine_367.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_367.TabIndex = 1088
        Me._ctlLine_368.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_368, CType(368, Short))
        Me._ctlLine_368.Location = New System.Drawing.Point(565, 938)
        Me._ctlLine_368.Name = "_ctlLine_368"
        Me._ctlLine_368.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_368.TabIndex = 1089
        Me._ctlLine_369.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_369, CType(369, Short))
        Me._ctlLine_369.Location = New System.Drawing.Point(670, 938)
        Me._ctlLine_369.Name = "_ctlLine_369"
        Me._ctlLine_369.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_369.TabIndex = 1090
        Me._ctlLine_370.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_370, CType(370, Short))
        Me._ctlLine_370.Location = New System.Drawing.Point(3, 954)
        Me._ctlLine_370.Name = "_ctlLine_370"
        Me._ctlLine_370.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_370.TabIndex = 1091
        Me._ctlLine_371.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_371, CType(371, Short))
        Me._ctlLine_371.Location = New System.Drawing.Point(353, 954)
        Me._ctlLine_371.Name = "_ctlLine_371"
        Me._ctlLine_371.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_371.TabIndex = 1092
        Me._ctlLine_372.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_372, CType(372, Short))
        Me._ctlLine_372.Location = New System.Drawing.Point(459, 954)
        Me._ctlLine_372.Name = "_ctlLine_372"
        Me._ctlLine_372.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_372.TabIndex = 1093
        Me._ctlLine_373.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_373, CType(373, Short))
        Me._ctlLine_373.Location = New System.Drawing.Point(565, 954)
        Me._ctlLine_373.Name = "_ctlLine_373"
        Me._ctlLine_373.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_373.TabIndex = 1094
        Me._ctlLine_374.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_374, CType(374, Short))
        Me._ctlLine_374.Location = New System.Drawing.Point(670, 954)
        Me._ctlLine_374.Name = "_ctlLine_374"
        Me._ctlLine_374.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_374.TabIndex = 1095
        Me._ctlLine_375.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_375, CType(375, Short))
        Me._ctlLine_375.Location = New System.Drawing.Point(3, 970)
        Me._ctlLine_375.Name = "_ctlLine_375"
        Me._ctlLine_375.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_375.TabIndex = 1096
        Me._ctlLine_376.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_376, CType(376, Short))
        Me._ctlLine_376.Location = New System.Drawing.Point(353, 970)
        Me._ctlLine_376.Name = "_ctlLine_376"
        Me._ctlLine_376.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_376.TabIndex = 1097
        Me._ctlLine_377.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_377, CType(377, Short))
        Me._ctlLine_377.Location = New System.Drawing.Point(459, 970)
        Me._ctlLine_377.Name = "_ctlLine_377"
        Me._ctlLine_377.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_377.TabIndex = 1098
        Me._ctlLine_378.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_378, CType(378, Short))
        Me._ctlLine_378.Location = New System.Drawing.Point(565, 970)
        Me._ctlLine_378.Name = "_ctlLine_378"
        Me._ctlLine_378.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_378.TabIndex = 1099
        Me._ctlLine_379.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_379, CType(379, Short))
        Me._ctlLine_379.Location = New System.Drawing.Point(670, 970)
        Me._ctlLine_379.Name = "_ctlLine_379"
        Me._ctlLine_379.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_379.TabIndex = 1100
        Me._ctlLine_380.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_380, CType(380, Short))
        Me._ctlLine_380.Location = New System.Drawing.Point(3, 986)
        Me._ctlLine_380.Name = "_ctlLine_380"
        Me._ctlLine_380.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_380.TabIndex = 1101
        Me._ctlLabel_52.AutoSize = True
        Me._ctlLabel_52.BackColor = System.Drawing.Color.White
        Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_52, CType(52, Short))
        Me._ctlLabel_52.Location = New System.Drawing.Point(19, 8)
        Me._ctlLabel_52.Name = "_ctlLabel_52"
        Me._ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_52.Size = New System.Drawing.Size(84, 24)
        Me._ctlLabel_52.TabIndex = 51
        Me._ctlLabel_52.Text = "ACORD"
        Me._ctlLabel_53.AutoSize = True
        Me._ctlLabel_53.BackColor = System.Drawing.Color.White
        Me._ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_53.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_53, CType(53, Short))
        Me._ctlLabel_53.Location = New System.Drawing.Point(118, 9)
        Me._ctlLabel_53.Name = "_ctlLabel_53"
        Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_53.Size = New System.Drawing.Size(239, 25)
        Me._ctlLabel_53.TabIndex = 52
        Me._ctlLabel_53.Text = "PROPERTY SECTION"
        Me._ctlLabel_54.AutoSize = True
        Me._ctlLabel_54.BackColor = System.Drawing.Color.White
        Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_54, CType(54, Short))
        Me._ctlLabel_54.Location = New System.Drawing.Point(252, 9)
        Me._ctlLabel_54.Name = "_ctlLabel_54"
        Me._ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_54.Size = New System.Drawing.Size(0, 25)
        Me._ctlLabel_54.TabIndex = 53
        Me._ctlLabel_55.AutoSize = True
        Me._ctlLabel_55.BackColor = System.Drawing.Color.White
        Me._ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_55.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_55, CType(55, Short))
        Me._ctlLabel_55.Location = New System.Drawing.Point(673, 13)
        Me._ctlLabel_55.Name = "_ctlLabel_55"
        Me._ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_55.Size = New System.Drawing.Size(94, 10)
        Me._ctlLabel_55.TabIndex = 54
        Me._ctlLabel_55.Text = "DATE( MM / DD / YYYY )"
        Me._ctlLabel_56.AutoSize = True
        Me._ctlLabel_56.BackColor = System.Drawing.Color.White
        Me._ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_56, CType(56, Short))
        Me._ctlLabel_56.Location = New System.Drawing.Point(696, 13)
        Me._ctlLabel_56.Name = "_ctlLabel_56"
        Me._ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_56.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_56.TabIndex = 55
        Me._ctlLabel_57.AutoSize = True
        Me._ctlLabel_57.BackColor = System.Drawing.Color.White
        Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_57, CType(57, Short))
        Me._ctlLabel_57.Location = New System.Drawing.Point(699, 13)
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
        Me._ctlLabel_58.Location = New System.Drawing.Point(713, 13)
        Me._ctlLabel_58.Name = "_ctlLabel_58"
        Me._ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_58.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_58.TabIndex = 57
        Me._ctlLabel_59.AutoSize = True
        Me._ctlLabel_59.BackColor = System.Drawing.Color.White
        Me._ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_59, CType(59, Short))
        Me._ctlLabel_59.Location = New System.Drawing.Point(715, 13)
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
        Me._ctlLabel_60.Location = New System.Drawing.Point(727, 13)
        Me._ctlLabel_60.Name = "_ctlLabel_60"
        Me._ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_60.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_60.TabIndex = 59
        Me._ctlLabel_61.AutoSize = True
        Me._ctlLabel_61.BackColor = System.Drawing.Color.White
        Me._ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_61.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_61, CType(61, Short))
        Me._ctlLabel_61.Location = New System.Drawing.Point(729, 13)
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
        Me._ctlLabel_62.Location = New System.Drawing.Point(751, 13)
        Me._ctlLabel_62.Name = "_ctlLabel_62"
        Me._ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_62.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_62.TabIndex = 61
        Me._ctlLabel_63.AutoSize = True
        Me._ctlLabel_63.BackColor = System.Drawing.Color.White
        Me._ctlLabel_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_63.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_63, CType(63, Short))
        Me._ctlLabel_63.Location = New System.Drawing.Point(94, 29)
        Me._ctlLabel_63.Name = "_ctlLabel_63"
        Me._ctlLabel_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_63.Size = New System.Drawing.Size(12, 6)
        Me._ctlLabel_63.TabIndex = 62
        Me._ctlLabel_63.Text = "TM"
        Me._ctlLabel_64.AutoSize = True
        Me._ctlLabel_64.BackColor = System.Drawing.Color.White
        Me._ctlLabel_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_64.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_64, CType(64, Short))
        Me._ctlLabel_64.Location = New System.Drawing.Point(8, 43)
        Me._ctlLabel_64.Name = "_ctlLabel_64"
        Me._ctlLabel_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_64.Size = New System.Drawing.Size(51, 10)
        Me._ctlLabel_64.TabIndex = 63
        Me._ctlLabel_64.Text = "PRODUCER"
        Me._ctlLabel_65.AutoSize = True
        Me._ctlLabel_65.BackColor = System.Drawing.Color.White
        Me._ctlLabel_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_65.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_65, CType(65, Short))
        Me._ctlLabel_65.Location = New System.Drawing.Point(70, 41)
        Me._ctlLabel_65.Name = "_ctlLabel_65"
        Me._ctlLabel_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_65.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_65.TabIndex = 64
        Me._ctlLabel_65.Text = "PHONE"
        Me._ctlLabel_66.AutoSize = True
        Me._ctlLabel_66.BackColor = System.Drawing.Color.White
        Me._ctlLabel_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_66.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_66, CType(66, Short))
        Me._ctlLabel_66.Location = New System.Drawing.Point(310, 43)
        Me._ctlLabel_66.Name = "_ctlLabel_66"
        Me._ctlLabel_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_66.Size = New System.Drawing.Size(48, 10)
        Me._ctlLabel_66.TabIndex = 65
        Me._ctlLabel_66.Text = "APPLICANT"
        Me._ctlLabel_67.AutoSize = True
        Me._ctlLabel_67.BackColor = System.Drawing.Color.White
        Me._ctlLabel_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_67.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_67, CType(67, Short))
        Me._ctlLabel_67.Location = New System.Drawing.Point(70, 49)
        Me._ctlLabel_67.Name = "_ctlLabel_67"
        Me._ctlLabel_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_67.Size = New System.Drawing.Size(50, 10)
        Me._ctlLabel_67.TabIndex = 66
        Me._ctlLabel_67.Text = "(A/C,No,Ext):"
        Me._ctlLabel_68.AutoSize = True
        Me._ctlLabel_68.BackColor = System.Drawing.Color.White
        Me._ctlLabel_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_68.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_68, CType(68, Short))
        Me._ctlLabel_68.Location = New System.Drawing.Point(73, 48)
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
        Me._ctlLabel_69.Location = New System.Drawing.Point(79, 48)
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
        Me._ctlLabel_70.Location = New System.Drawing.Point(81, 48)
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
        Me._ctlLabel_71.Location = New System.Drawing.Point(86, 48)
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
        Me._ctlLabel_72.Location = New System.Drawing.Point(92, 48)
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
        Me._ctlLabel_73.Location = New System.Drawing.Point(102, 48)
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
        Me._ctlLabel_74.Location = New System.Drawing.Point(107, 48)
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
        Me._ctlLabel_75.Location = New System.Drawing.Point(119, 48)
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
        Me._ctlLabel_76.Location = New System.Drawing.Point(121, 48)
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
        Me._ctlLabel_77.Location = New System.Drawing.Point(310, 52)
        Me._ctlLabel_77.Name = "_ctlLabel_77"
        Me._ctlLabel_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_77.Size = New System.Drawing.Size(26, 10)
        Me._ctlLabel_77.TabIndex = 76
        Me._ctlLabel_77.Text = "( First"
        Me._ctlLabel_78.AutoSize = True
        Me._ctlLabel_78.BackColor = System.Drawing.Color.White
        Me._ctlLabel_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_78.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_78, CType(78, Short))
        Me._ctlLabel_78.Location = New System.Drawing.Point(313, 52)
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
        Me._ctlLabel_79.Location = New System.Drawing.Point(70, 57)
        Me._ctlLabel_79.Name = "_ctlLabel_79"
        Me._ctlLabel_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_79.Size = New System.Drawing.Size(20, 10)
        Me._ctlLabel_79.TabIndex = 78
        Me._ctlLabel_79.Text = "FAX"
        Me._ctlLabel_80.AutoSize = True
        Me._ctlLabel_80.BackColor = System.Drawing.Color.White
        Me._ctlLabel_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_80.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_80, CType(80, Short))
        Me._ctlLabel_80.Location = New System.Drawing.Point(70, 64)
        Me._ctlLabel_80.Name = "_ctlLabel_80"
        Me._ctlLabel_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_80.Size = New System.Drawing.Size(38, 10)
        Me._ctlLabel_80.TabIndex = 79
        Me._ctlLabel_80.Text = "(A/C,No):"
        Me._ctlLabel_81.AutoSize = True
        Me._ctlLabel_81.BackColor = System.Drawing.Color.White
        Me._ctlLabel_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_81.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_81, CType(81, Short))
        Me._ctlLabel_81.Location = New System.Drawing.Point(73, 64)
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
        Me._ctlLabel_82.Location = New System.Drawing.Point(79, 64)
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
        Me._ctlLabel_83.Location = New System.Drawing.Point(81, 64)
        Me._ctlLabel_83.Name = "_ctlLabel_83"
        Me._ctlLabel_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_83.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_83.TabIndex = 82
        Me._ctlLabel_84.AutoSize = True
        Me._ctlLabel_84.BackColor = System.Drawing.Color.White
        Me._ctlLabel_84.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_84.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_84, CType(84, Short))
        Me._ctlLabel_84.Location = New System.Drawing.Point(86, 64)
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
        Me._ctlLabel_85.Location = New System.Drawing.Point(92, 64)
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
        Me._ctlLabel_86.Location = New System.Drawing.Point(102, 64)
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
        Me._ctlLabel_87.Location = New System.Drawing.Point(104, 64)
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
        Me._ctlLabel_88.Location = New System.Drawing.Point(310, 60)
        Me._ctlLabel_88.Name = "_ctlLabel_88"
        Me._ctlLabel_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_88.Size = New System.Drawing.Size(29, 10)
        Me._ctlLabel_88.TabIndex = 87
        Me._ctlLabel_88.Text = "Named"
        Me._ctlLabel_89.AutoSize = True
        Me._ctlLabel_89.BackColor = System.Drawing.Color.White
        Me._ctlLabel_89.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_89.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_89, CType(89, Short))
        Me._ctlLabel_89.Location = New System.Drawing.Point(310, 68)
        Me._ctlLabel_89.Name = "_ctlLabel_89"
        Me._ctlLabel_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_89.Size = New System.Drawing.Size(35, 10)
        Me._ctlLabel_89.TabIndex = 88
        Me._ctlLabel_89.Text = "Insured )"
        Me._ctlLabel_90.AutoSize = True
        Me._ctlLabel_90.BackColor = System.Drawing.Color.White
        Me._ctlLabel_90.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_90.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_90, CType(90, Short))
        Me._ctlLabel_90.Location = New System.Drawing.Point(337, 68)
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
        Me._ctlLabel_91.Location = New System.Drawing.Point(317, 91)
        Me._ctlLabel_91.Name = "_ctlLabel_91"
        Me._ctlLabel_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_91.Size = New System.Drawing.Size(71, 10)
        Me._ctlLabel_91.TabIndex = 90
        Me._ctlLabel_91.Text = "EFFECTIVE DATE"
        Me._ctlLabel_92.AutoSize = True
        Me._ctlLabel_92.BackColor = System.Drawing.Color.White
        Me._ctlLabel_92.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_92.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_92, CType(92, Short))
        Me._ctlLabel_92.Location = New System.Drawing.Point(360, 91)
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
        Me._ctlLabel_93.Location = New System.Drawing.Point(400, 91)
        Me._ctlLabel_93.Name = "_ctlLabel_93"
        Me._ctlLabel_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_93.Size = New System.Drawing.Size(75, 10)
        Me._ctlLabel_93.TabIndex = 92
        Me._ctlLabel_93.Text = "EXPIRATION DATE"
        Me._ctlLabel_94.AutoSize = True
        Me._ctlLabel_94.BackColor = System.Drawing.Color.White
        Me._ctlLabel_94.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_94.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_94, CType(94, Short))
        Me._ctlLabel_94.Location = New System.Drawing.Point(449, 91)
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
        Me._ctlLabel_95.Location = New System.Drawing.Point(502, 94)
        Me._ctlLabel_95.Name = "_ctlLabel_95"
        Me._ctlLabel_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_95.Size = New System.Drawing.Size(52, 10)
        Me._ctlLabel_95.TabIndex = 94
        Me._ctlLabel_95.Text = "DIRECT BILL"
        Me._ctlLabel_96.AutoSize = True
        Me._ctlLabel_96.BackColor = System.Drawing.Color.White
        Me._ctlLabel_96.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_96.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_96, CType(96, Short))
        Me._ctlLabel_96.Location = New System.Drawing.Point(533, 94)
        Me._ctlLabel_96.Name = "_ctlLabel_96"
        Me._ctlLabel_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_96.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_96.TabIndex = 95
        Me._ctlLabel_97.AutoSize = True
        Me._ctlLabel_97.BackColor = System.Drawing.Color.White
    End Sub
End Class
