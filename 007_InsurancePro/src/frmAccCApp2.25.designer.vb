Partial Class frmAccCApp2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me._ctlLine_420.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_420, CType(420, Short))
        Me._ctlLine_420.Location = New System.Drawing.Point(146, 545)
        Me._ctlLine_420.Name = "_ctlLine_420"
        Me._ctlLine_420.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_420.TabIndex = 1110
        Me._ctlLine_421.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_421, CType(421, Short))
        Me._ctlLine_421.Location = New System.Drawing.Point(146, 545)
        Me._ctlLine_421.Name = "_ctlLine_421"
        Me._ctlLine_421.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_421.TabIndex = 1111
        Me._ctlLine_422.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_422, CType(422, Short))
        Me._ctlLine_422.Location = New System.Drawing.Point(271, 545)
        Me._ctlLine_422.Name = "_ctlLine_422"
        Me._ctlLine_422.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_422.TabIndex = 1112
        Me._ctlLine_423.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_423, CType(423, Short))
        Me._ctlLine_423.Location = New System.Drawing.Point(271, 545)
        Me._ctlLine_423.Name = "_ctlLine_423"
        Me._ctlLine_423.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_423.TabIndex = 1113
        Me._ctlLine_424.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_424, CType(424, Short))
        Me._ctlLine_424.Location = New System.Drawing.Point(396, 545)
        Me._ctlLine_424.Name = "_ctlLine_424"
        Me._ctlLine_424.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_424.TabIndex = 1114
        Me._ctlLine_425.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_425, CType(425, Short))
        Me._ctlLine_425.Location = New System.Drawing.Point(396, 545)
        Me._ctlLine_425.Name = "_ctlLine_425"
        Me._ctlLine_425.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_425.TabIndex = 1115
        Me._ctlLine_426.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_426, CType(426, Short))
        Me._ctlLine_426.Location = New System.Drawing.Point(520, 545)
        Me._ctlLine_426.Name = "_ctlLine_426"
        Me._ctlLine_426.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_426.TabIndex = 1116
        Me._ctlLine_427.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_427, CType(427, Short))
        Me._ctlLine_427.Location = New System.Drawing.Point(520, 545)
        Me._ctlLine_427.Name = "_ctlLine_427"
        Me._ctlLine_427.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_427.TabIndex = 1117
        Me._ctlLine_428.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_428, CType(428, Short))
        Me._ctlLine_428.Location = New System.Drawing.Point(645, 545)
        Me._ctlLine_428.Name = "_ctlLine_428"
        Me._ctlLine_428.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_428.TabIndex = 1118
        Me._ctlLine_429.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_429, CType(429, Short))
        Me._ctlLine_429.Location = New System.Drawing.Point(645, 545)
        Me._ctlLine_429.Name = "_ctlLine_429"
        Me._ctlLine_429.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_429.TabIndex = 1119
        Me._ctlLine_430.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_430, CType(430, Short))
        Me._ctlLine_430.Location = New System.Drawing.Point(31, 561)
        Me._ctlLine_430.Name = "_ctlLine_430"
        Me._ctlLine_430.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_430.TabIndex = 1120
        Me._ctlLine_431.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_431, CType(431, Short))
        Me._ctlLine_431.Location = New System.Drawing.Point(55, 561)
        Me._ctlLine_431.Name = "_ctlLine_431"
        Me._ctlLine_431.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_431.TabIndex = 1121
        Me._ctlLine_432.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_432, CType(432, Short))
        Me._ctlLine_432.Location = New System.Drawing.Point(146, 561)
        Me._ctlLine_432.Name = "_ctlLine_432"
        Me._ctlLine_432.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_432.TabIndex = 1122
        Me._ctlLine_433.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_433, CType(433, Short))
        Me._ctlLine_433.Location = New System.Drawing.Point(146, 561)
        Me._ctlLine_433.Name = "_ctlLine_433"
        Me._ctlLine_433.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_433.TabIndex = 1123
        Me._ctlLine_434.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_434, CType(434, Short))
        Me._ctlLine_434.Location = New System.Drawing.Point(271, 561)
        Me._ctlLine_434.Name = "_ctlLine_434"
        Me._ctlLine_434.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_434.TabIndex = 1124
        Me._ctlLine_435.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_435, CType(435, Short))
        Me._ctlLine_435.Location = New System.Drawing.Point(271, 561)
        Me._ctlLine_435.Name = "_ctlLine_435"
        Me._ctlLine_435.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_435.TabIndex = 1125
        Me._ctlLine_436.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_436, CType(436, Short))
        Me._ctlLine_436.Location = New System.Drawing.Point(396, 561)
        Me._ctlLine_436.Name = "_ctlLine_436"
        Me._ctlLine_436.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_436.TabIndex = 1126
        Me._ctlLine_437.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_437, CType(437, Short))
        Me._ctlLine_437.Location = New System.Drawing.Point(396, 561)
        Me._ctlLine_437.Name = "_ctlLine_437"
        Me._ctlLine_437.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_437.TabIndex = 1127
        Me._ctlLine_438.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_438, CType(438, Short))
        Me._ctlLine_438.Location = New System.Drawing.Point(520, 561)
        Me._ctlLine_438.Name = "_ctlLine_438"
        Me._ctlLine_438.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_438.TabIndex = 1128
        Me._ctlLine_439.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_439, CType(439, Short))
        Me._ctlLine_439.Location = New System.Drawing.Point(520, 561)
        Me._ctlLine_439.Name = "_ctlLine_439"
        Me._ctlLine_439.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_439.TabIndex = 1129
        Me._ctlLine_440.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_440, CType(440, Short))
        Me._ctlLine_440.Location = New System.Drawing.Point(645, 561)
        Me._ctlLine_440.Name = "_ctlLine_440"
        Me._ctlLine_440.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_440.TabIndex = 1130
        Me._ctlLine_441.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_441, CType(441, Short))
        Me._ctlLine_441.Location = New System.Drawing.Point(645, 561)
        Me._ctlLine_441.Name = "_ctlLine_441"
        Me._ctlLine_441.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_441.TabIndex = 1131
        Me._ctlLine_442.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_442, CType(442, Short))
        Me._ctlLine_442.Location = New System.Drawing.Point(31, 577)
        Me._ctlLine_442.Name = "_ctlLine_442"
        Me._ctlLine_442.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_442.TabIndex = 1132
        Me._ctlLine_443.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_443, CType(443, Short))
        Me._ctlLine_443.Location = New System.Drawing.Point(146, 577)
        Me._ctlLine_443.Name = "_ctlLine_443"
        Me._ctlLine_443.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_443.TabIndex = 1133
        Me._ctlLine_444.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_444, CType(444, Short))
        Me._ctlLine_444.Location = New System.Drawing.Point(146, 577)
        Me._ctlLine_444.Name = "_ctlLine_444"
        Me._ctlLine_444.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_444.TabIndex = 1134
        Me._ctlLine_445.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_445, CType(445, Short))
        Me._ctlLine_445.Location = New System.Drawing.Point(271, 577)
        Me._ctlLine_445.Name = "_ctlLine_445"
        Me._ctlLine_445.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_445.TabIndex = 1135
        Me._ctlLine_446.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_446, CType(446, Short))
        Me._ctlLine_446.Location = New System.Drawing.Point(271, 577)
        Me._ctlLine_446.Name = "_ctlLine_446"
        Me._ctlLine_446.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_446.TabIndex = 1136
        Me._ctlLine_447.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_447, CType(447, Short))
        Me._ctlLine_447.Location = New System.Drawing.Point(396, 577)
        Me._ctlLine_447.Name = "_ctlLine_447"
        Me._ctlLine_447.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_447.TabIndex = 1137
        Me._ctlLine_448.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_448, CType(448, Short))
        Me._ctlLine_448.Location = New System.Drawing.Point(396, 577)
        Me._ctlLine_448.Name = "_ctlLine_448"
        Me._ctlLine_448.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_448.TabIndex = 1138
        Me._ctlLine_449.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_449, CType(449, Short))
        Me._ctlLine_449.Location = New System.Drawing.Point(520, 577)
        Me._ctlLine_449.Name = "_ctlLine_449"
        Me._ctlLine_449.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_449.TabIndex = 1139
        Me._ctlLine_450.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_450, CType(450, Short))
        Me._ctlLine_450.Location = New System.Drawing.Point(520, 577)
        Me._ctlLine_450.Name = "_ctlLine_450"
        Me._ctlLine_450.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_450.TabIndex = 1140
        Me._ctlLine_451.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_451, CType(451, Short))
        Me._ctlLine_451.Location = New System.Drawing.Point(645, 577)
        Me._ctlLine_451.Name = "_ctlLine_451"
        Me._ctlLine_451.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_451.TabIndex = 1141
        Me._ctlLine_452.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_452, CType(452, Short))
        Me._ctlLine_452.Location = New System.Drawing.Point(645, 577)
        Me._ctlLine_452.Name = "_ctlLine_452"
        Me._ctlLine_452.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_452.TabIndex = 1142
        Me._ctlLine_453.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_453, CType(453, Short))
        Me._ctlLine_453.Location = New System.Drawing.Point(31, 593)
        Me._ctlLine_453.Name = "_ctlLine_453"
        Me._ctlLine_453.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_453.TabIndex = 1143
        Me._ctlLine_454.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_454, CType(454, Short))
        Me._ctlLine_454.Location = New System.Drawing.Point(146, 593)
        Me._ctlLine_454.Name = "_ctlLine_454"
        Me._ctlLine_454.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_454.TabIndex = 1144
        Me._ctlLine_455.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_455, CType(455, Short))
        Me._ctlLine_455.Location = New System.Drawing.Point(146, 593)
        Me._ctlLine_455.Name = "_ctlLine_455"
        Me._ctlLine_455.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_455.TabIndex = 1145
        Me._ctlLine_456.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_456, CType(456, Short))
        Me._ctlLine_456.Location = New System.Drawing.Point(271, 593)
        Me._ctlLine_456.Name = "_ctlLine_456"
        Me._ctlLine_456.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_456.TabIndex = 1146
        Me._ctlLine_457.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_457, CType(457, Short))
        Me._ctlLine_457.Location = New System.Drawing.Point(271, 593)
        Me._ctlLine_457.Name = "_ctlLine_457"
        Me._ctlLine_457.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_457.TabIndex = 1147
        Me._ctlLine_458.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_458, CType(458, Short))
        Me._ctlLine_458.Location = New System.Drawing.Point(396, 593)
        Me._ctlLine_458.Name = "_ctlLine_458"
        Me._ctlLine_458.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_458.TabIndex = 1148
        Me._ctlLine_459.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_459, CType(459, Short))
        Me._ctlLine_459.Location = New System.Drawing.Point(396, 593)
        Me._ctlLine_459.Name = "_ctlLine_459"
        Me._ctlLine_459.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_459.TabIndex = 1149
        Me._ctlLine_460.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_460, CType(460, Short))
        Me._ctlLine_460.Location = New System.Drawing.Point(520, 593)
        Me._ctlLine_460.Name = "_ctlLine_460"
        Me._ctlLine_460.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_460.TabIndex = 1150
        Me._ctlLine_461.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_461, CType(461, Short))
        Me._ctlLine_461.Location = New System.Drawing.Point(520, 593)
        Me._ctlLine_461.Name = "_ctlLine_461"
        Me._ctlLine_461.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_461.TabIndex = 1151
        Me._ctlLine_462.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_462, CType(462, Short))
        Me._ctlLine_462.Location = New System.Drawing.Point(645, 593)
        Me._ctlLine_462.Name = "_ctlLine_462"
        Me._ctlLine_462.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_462.TabIndex = 1152
        Me._ctlLine_463.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_463, CType(463, Short))
        Me._ctlLine_463.Location = New System.Drawing.Point(645, 593)
        Me._ctlLine_463.Name = "_ctlLine_463"
        Me._ctlLine_463.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_463.TabIndex = 1153
        Me._ctlLine_464.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_464, CType(464, Short))
        Me._ctlLine_464.Location = New System.Drawing.Point(31, 609)
        Me._ctlLine_464.Name = "_ctlLine_464"
        Me._ctlLine_464.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_464.TabIndex = 1154
        Me._ctlLine_465.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_465, CType(465, Short))
        Me._ctlLine_465.Location = New System.Drawing.Point(146, 609)
        Me._ctlLine_465.Name = "_ctlLine_465"
        Me._ctlLine_465.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_465.TabIndex = 1155
        Me._ctlLine_466.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_466, CType(466, Short))
        Me._ctlLine_466.Location = New System.Drawing.Point(146, 609)
        Me._ctlLine_466.Name = "_ctlLine_466"
        Me._ctlLine_466.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_466.TabIndex = 1156
        Me._ctlLine_467.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_467, CType(467, Short))
        Me._ctlLine_467.Location = New System.Drawing.Point(271, 609)
        Me._ctlLine_467.Name = "_ctlLine_467"
        Me._ctlLine_467.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_467.TabIndex = 1157
        Me._ctlLine_468.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_468, CType(468, Short))
        Me._ctlLine_468.Location = New System.Drawing.Point(271, 609)
        Me._ctlLine_468.Name = "_ctlLine_468"
        Me._ctlLine_468.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_468.TabIndex = 1158
        Me._ctlLine_469.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_469, CType(469, Short))
        Me._ctlLine_469.Location = New System.Drawing.Point(396, 609)
        Me._ctlLine_469.Name = "_ctlLine_469"
        Me._ctlLine_469.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_469.TabIndex = 1159
        Me._ctlLine_470.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_470, CType(470, Short))
        Me._ctlLine_470.Location = New System.Drawing.Point(396, 609)
        Me._ctlLine_470.Name = "_ctlLine_470"
        Me._ctlLine_470.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_470.TabIndex = 1160
        Me._ctlLine_471.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_471, CType(471, Short))
        Me._ctlLine_471.Location = New System.Drawing.Point(520, 609)
        Me._ctlLine_471.Name = "_ctlLine_471"
        Me._ctlLine_471.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_471.TabIndex = 1161
        Me._ctlLine_472.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_472, CType(472, Short))
        Me._ctlLine_472.Location = New System.Drawing.Point(520, 609)
        Me._ctlLine_472.Name = "_ctlLine_472"
        Me._ctlLine_472.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_472.TabIndex = 1162
        Me._ctlLine_473.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_473, CType(473, Short))
        Me._ctlLine_473.Location = New System.Drawing.Point(645, 609)
        Me._ctlLine_473.Name = "_ctlLine_473"
        Me._ctlLine_473.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_473.TabIndex = 1163
        Me._ctlLine_474.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_474, CType(474, Short))
        Me._ctlLine_474.Location = New System.Drawing.Point(645, 609)
        Me._ctlLine_474.Name = "_ctlLine_474"
        Me._ctlLine_474.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_474.TabIndex = 1164
        Me._ctlLine_475.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_475, CType(475, Short))
        Me._ctlLine_475.Location = New System.Drawing.Point(2, 625)
        Me._ctlLine_475.Name = "_ctlLine_475"
        Me._ctlLine_475.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_475.TabIndex = 1165
        Me._ctlLine_476.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_476, CType(476, Short))
        Me._ctlLine_476.Location = New System.Drawing.Point(2, 673)
        Me._ctlLine_476.Name = "_ctlLine_476"
        Me._ctlLine_476.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_476.TabIndex = 1166
        Me._ctlLine_477.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_477, CType(477, Short))
        Me._ctlLine_477.Location = New System.Drawing.Point(2, 721)
        Me._ctlLine_477.Name = "_ctlLine_477"
        Me._ctlLine_477.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_477.TabIndex = 1167
        Me._ctlLine_478.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_478, CType(478, Short))
        Me._ctlLine_478.Location = New System.Drawing.Point(2, 625)
        Me._ctlLine_478.Name = "_ctlLine_478"
        Me._ctlLine_478.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_478.TabIndex = 1168
        Me._ctlLine_479.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_479, CType(479, Short))
        Me._ctlLine_479.Location = New System.Drawing.Point(31, 625)
        Me._ctlLine_479.Name = "_ctlLine_479"
        Me._ctlLine_479.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_479.TabIndex = 1169
        Me._ctlLine_480.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_480, CType(480, Short))
        Me._ctlLine_480.Location = New System.Drawing.Point(31, 673)
        Me._ctlLine_480.Name = "_ctlLine_480"
        Me._ctlLine_480.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_480.TabIndex = 1170
        Me._ctlLine_481.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_481, CType(481, Short))
        Me._ctlLine_481.Location = New System.Drawing.Point(31, 721)
        Me._ctlLine_481.Name = "_ctlLine_481"
        Me._ctlLine_481.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_481.TabIndex = 1171
        Me._ctlLine_482.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_482, CType(482, Short))
        Me._ctlLine_482.Location = New System.Drawing.Point(146, 625)
        Me._ctlLine_482.Name = "_ctlLine_482"
        Me._ctlLine_482.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_482.TabIndex = 1172
        Me._ctlLine_483.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_483, CType(483, Short))
        Me._ctlLine_483.Location = New System.Drawing.Point(146, 625)
        Me._ctlLine_483.Name = "_ctlLine_483"
        Me._ctlLine_483.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_483.TabIndex = 1173
        Me._ctlLine_484.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_484, CType(484, Short))
        Me._ctlLine_484.Location = New System.Drawing.Point(271, 625)
        Me._ctlLine_484.Name = "_ctlLine_484"
        Me._ctlLine_484.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_484.TabIndex = 1174
        Me._ctlLine_485.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_485, CType(485, Short))
        Me._ctlLine_485.Location = New System.Drawing.Point(271, 625)
        Me._ctlLine_485.Name = "_ctlLine_485"
        Me._ctlLine_485.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_485.TabIndex = 1175
        Me._ctlLine_486.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_486, CType(486, Short))
        Me._ctlLine_486.Location = New System.Drawing.Point(396, 625)
        Me._ctlLine_486.Name = "_ctlLine_486"
        Me._ctlLine_486.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_486.TabIndex = 1176
        Me._ctlLine_487.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_487, CType(487, Short))
        Me._ctlLine_487.Location = New System.Drawing.Point(396, 625)
        Me._ctlLine_487.Name = "_ctlLine_487"
        Me._ctlLine_487.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_487.TabIndex = 1177
        Me._ctlLine_488.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_488, CType(488, Short))
        Me._ctlLine_488.Location = New System.Drawing.Point(520, 625)
        Me._ctlLine_488.Name = "_ctlLine_488"
        Me._ctlLine_488.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_488.TabIndex = 1178
        Me._ctlLine_489.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_489, CType(489, Short))
        Me._ctlLine_489.Location = New System.Drawing.Point(520, 625)
        Me._ctlLine_489.Name = "_ctlLine_489"
        Me._ctlLine_489.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_489.TabIndex = 1179
        Me._ctlLine_490.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_490, CType(490, Short))
        Me._ctlLine_490.Location = New System.Drawing.Point(645, 625)
        Me._ctlLine_490.Name = "_ctlLine_490"
        Me._ctlLine_490.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_490.TabIndex = 1180
        Me._ctlLine_491.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_491, CType(491, Short))
        Me._ctlLine_491.Location = New System.Drawing.Point(645, 625)
        Me._ctlLine_491.Name = "_ctlLine_491"
        Me._ctlLine_491.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_491.TabIndex = 1181
        Me._ctlLine_492.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_492, CType(492, Short))
        Me._ctlLine_492.Location = New System.Drawing.Point(31, 641)
        Me._ctlLine_492.Name = "_ctlLine_492"
        Me._ctlLine_492.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_492.TabIndex = 1182
        Me._ctlLine_493.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_493, CType(493, Short))
        Me._ctlLine_493.Location = New System.Drawing.Point(146, 641)
        Me._ctlLine_493.Name = "_ctlLine_493"
        Me._ctlLine_493.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_493.TabIndex = 1183
        Me._ctlLine_494.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_494, CType(494, Short))
        Me._ctlLine_494.Location = New System.Drawing.Point(146, 641)
        Me._ctlLine_494.Name = "_ctlLine_494"
        Me._ctlLine_494.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_494.TabIndex = 1184
        Me._ctlLine_495.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_495, CType(495, Short))
        Me._ctlLine_495.Location = New System.Drawing.Point(271, 641)
        Me._ctlLine_495.Name = "_ctlLine_495"
        Me._ctlLine_495.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_495.TabIndex = 1185
        Me._ctlLine_496.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_496, CType(496, Short))
        Me._ctlLine_496.Location = New System.Drawing.Point(271, 641)
        Me._ctlLine_496.Name = "_ctlLine_496"
        Me._ctlLine_496.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_496.TabIndex = 1186
        Me._ctlLine_497.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_497, CType(497, Short))
        Me._ctlLine_497.Location = New System.Drawing.Point(396, 641)
        Me._ctlLine_497.Name = "_ctlLine_497"
        Me._ctlLine_497.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_497.TabIndex = 1187
        Me._ctlLine_498.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_498, CType(498, Short))
        Me._ctlLine_498.Location = New System.Drawing.Point(396, 641)
        Me._ctlLine_498.Name = "_ctlLine_498"
        Me._ctlLine_498.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_498.TabIndex = 1188
        Me._ctlLine_499.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_499, CType(499, Short))
        Me._ctlLine_499.Location = New System.Drawing.Point(520, 641)
        Me._ctlLine_499.Name = "_ctlLine_499"
        Me._ctlLine_499.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_499.TabIndex = 1189
        Me._ctlLine_500.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_500, CType(500, Short))
        Me._ctlLine_500.Location = New System.Drawing.Point(520, 641)
        Me._ctlLine_500.Name = "_ctlLine_500"
        Me._ctlLine_500.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_500.TabIndex = 1190
        Me._ctlLine_501.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_501, CType(501, Short))
        Me._ctlLine_501.Location = New System.Drawing.Point(645, 641)
        Me._ctlLine_501.Name = "_ctlLine_501"
        Me._ctlLine_501.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_501.TabIndex = 1191
        Me._ctlLine_502.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_502, CType(502, Short))
        Me._ctlLine_502.Location = New System.Drawing.Point(645, 641)
        Me._ctlLine_502.Name = "_ctlLine_502"
        Me._ctlLine_502.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_502.TabIndex = 1192
        Me._ctlLine_503.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_503, CType(503, Short))
        Me._ctlLine_503.Location = New System.Drawing.Point(31, 657)
        Me._ctlLine_503.Name = "_ctlLine_503"
        Me._ctlLine_503.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_503.TabIndex = 1193
        Me._ctlLine_504.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_504, CType(504, Short))
        Me._ctlLine_504.Location = New System.Drawing.Point(146, 657)
        Me._ctlLine_504.Name = "_ctlLine_504"
        Me._ctlLine_504.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_504.TabIndex = 1194
        Me._ctlLine_505.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_505, CType(505, Short))
        Me._ctlLine_505.Location = New System.Drawing.Point(146, 657)
        Me._ctlLine_505.Name = "_ctlLine_505"
        Me._ctlLine_505.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_505.TabIndex = 1195
        Me._ctlLine_506.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_506, CType(506, Short))
        Me._ctlLine_506.Location = New System.Drawing.Point(271, 657)
        Me._ctlLine_506.Name = "_ctlLine_506"
        Me._ctlLine_506.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_506.TabIndex = 1196
        Me._ctlLine_507.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_507, CType(507, Short))
        Me._ctlLine_507.Location = New System.Drawing.Point(271, 657)
        Me._ctlLine_507.Name = "_ctlLine_507"
        Me._ctlLine_507.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_507.TabIndex = 1197
        Me._ctlLine_508.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_508, CType(508, Short))
        Me._ctlLine_508.Location = New System.Drawing.Point(396, 657)
        Me._ctlLine_508.Name = "_ctlLine_508"
        Me._ctlLine_508.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_508.TabIndex = 1198
        Me._ctlLine_509.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_509, CType(509, Short))
        Me._ctlLine_509.Location = New System.Drawing.Point(396, 657)
        Me._ctlLine_509.Name = "_ctlLine_509"
        Me._ctlLine_509.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_509.TabIndex = 1199
        Me._ctlLine_510.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_510, CType(510, Short))
        Me._ctlLine_510.Location = New System.Drawing.Point(520, 657)
        Me._ctlLine_510.Name = "_ctlLine_510"
        Me._ctlLine_510.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_510.TabIndex = 1200
        Me._ctlLine_511.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_511, CType(511, Short))
        Me._ctlLine_511.Location = New System.Drawing.Point(520, 657)
        Me._ctlLine_511.Name = "_ctlLine_511"
        Me._ctlLine_511.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_511.TabIndex = 1201
        Me._ctlLine_512.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_512, CType(512, Short))
        Me._ctlLine_512.Location = New System.Drawing.Point(645, 657)
        Me._ctlLine_512.Name = "_ctlLine_512"
        Me._ctlLine_512.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_512.TabIndex = 1202
        Me._ctlLine_513.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_513, CType(513, Short))
        Me._ctlLine_513.Location = New System.Drawing.Point(645, 657)
        Me._ctlLine_513.Name = "_ctlLine_513"
        Me._ctlLine_513.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_513.TabIndex = 1203
        Me._ctlLine_514.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_514, CType(514, Short))
        Me._ctlLine_514.Location = New System.Drawing.Point(31, 673)
        Me._ctlLine_514.Name = "_ctlLine_514"
        Me._ctlLine_514.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_514.TabIndex = 1204
        Me._ctlLine_515.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_515, CType(515, Short))
        Me._ctlLine_515.Location = New System.Drawing.Point(146, 673)
        Me._ctlLine_515.Name = "_ctlLine_515"
        Me._ctlLine_515.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_515.TabIndex = 1205
        Me._ctlLine_516.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_516, CType(516, Short))
        Me._ctlLine_516.Location = New System.Drawing.Point(146, 673)
        Me._ctlLine_516.Name = "_ctlLine_516"
        Me._ctlLine_516.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_516.TabIndex = 1206
        Me._ctlLine_517.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_517, CType(517, Short))
        Me._ctlLine_517.Location = New System.Drawing.Point(271, 673)
        Me._ctlLine_517.Name = "_ctlLine_517"
        Me._ctlLine_517.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_517.TabIndex = 1207
        Me._ctlLine_518.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_518, CType(518, Short))
        Me._ctlLine_518.Location = New System.Drawing.Point(271, 673)
        Me._ctlLine_518.Name = "_ctlLine_518"
        Me._ctlLine_518.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_518.TabIndex = 1208
        Me._ctlLine_519.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_519, CType(519, Short))
        Me._ctlLine_519.Location = New System.Drawing.Point(396, 673)
        Me._ctlLine_519.Name = "_ctlLine_519"
        Me._ctlLine_519.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_519.TabIndex = 1209
        Me._ctlLine_520.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_520, CType(520, Short))
        Me._ctlLine_520.Location = New System.Drawing.Point(396, 673)
        Me._ctlLine_520.Name = "_ctlLine_520"
        Me._ctlLine_520.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_520.TabIndex = 1210
        Me._ctlLine_521.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_521, CType(521, Short))
        Me._ctlLine_521.Location = New System.Drawing.Point(520, 673)
        Me._ctlLine_521.Name = "_ctlLine_521"
        Me._ctlLine_521.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_521.TabIndex = 1211
        Me._ctlLine_522.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_522, CType(522, Short))
        Me._ctlLine_522.Location = New System.Drawing.Point(520, 673)
        Me._ctlLine_522.Name = "_ctlLine_522"
        Me._ctlLine_522.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_522.TabIndex = 1212
        Me._ctlLine_523.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_523, CType(523, Short))
        Me._ctlLine_523.Location = New System.Drawing.Point(645, 673)
        Me._ctlLine_523.Name = "_ctlLine_523"
        Me._ctlLine_523.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_523.TabIndex = 1213
        Me._ctlLine_524.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_524, CType(524, Short))
        Me._ctlLine_524.Location = New System.Drawing.Point(645, 673)
        Me._ctlLine_524.Name = "_ctlLine_524"
        Me._ctlLine_524.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_524.TabIndex = 1214
        Me._ctlLine_525.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_525, CType(525, Short))
        Me._ctlLine_525.Location = New System.Drawing.Point(31, 689)
        Me._ctlLine_525.Name = "_ctlLine_525"
        Me._ctlLine_525.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_525.TabIndex = 1215
        Me._ctlLine_526.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_526, CType(526, Short))
        Me._ctlLine_526.Location = New System.Drawing.Point(146, 689)
        Me._ctlLine_526.Name = "_ctlLine_526"
        Me._ctlLine_526.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_526.TabIndex = 1216
        Me._ctlLine_527.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_527, CType(527, Short))
        Me._ctlLine_527.Location = New System.Drawing.Point(146, 689)
        Me._ctlLine_527.Name = "_ctlLine_527"
        Me._ctlLine_527.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_527.TabIndex = 1217
        Me._ctlLine_528.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_528, CType(528, Short))
        Me._ctlLine_528.Location = New System.Drawing.Point(271, 689)
        Me._ctlLine_528.Name = "_ctlLine_528"
        Me._ctlLine_528.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_528.TabIndex = 1218
        Me._ctlLine_529.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_529, CType(529, Short))
        Me._ctlLine_529.Location = New System.Drawing.Point(271, 689)
        Me._ctlLine_529.Name = "_ctlLine_529"
        Me._ctlLine_529.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_529.TabIndex = 1219
        Me._ctlLine_530.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_530, CType(530, Short))
        Me._ctlLine_530.Location = New System.Drawing.Point(396, 689)
        Me._ctlLine_530.Name = "_ctlLine_530"
        Me._ctlLine_530.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_530.TabIndex = 1220
        Me._ctlLine_531.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_531, CType(531, Short))
        Me._ctlLine_531.Location = New System.Drawing.Point(396, 689)
        Me._ctlLine_531.Name = "_ctlLine_531"
        Me._ctlLine_531.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_531.TabIndex = 1221
        Me._ctlLine_532.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_532, CType(532, Short))
        Me._ctlLine_532.Location = New System.Drawing.Point(520, 689)
        Me._ctlLine_532.Name = "_ctlLine_532"
        Me._ctlLine_532.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_532.TabIndex = 1222
        Me._ctlLine_533.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_533, CType(533, Short))
        Me._ctlLine_533.Location = New System.Drawing.Point(520, 689)
        Me._ctlLine_533.Name = "_ctlLine_533"
        Me._ctlLine_533.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_533.TabIndex = 1223
        Me._ctlLine_534.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_534, CType(534, Short))
        Me._ctlLine_534.Location = New System.Drawing.Point(645, 689)
        Me._ctlLine_534.Name = "_ctlLine_534"
        Me._ctlLine_534.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_534.TabIndex = 1224
        Me._ctlLine_535.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_535, CType(535, Short))
        Me._ctlLine_535.Location = New System.Drawing.Point(645, 689)
        Me._ctlLine_535.Name = "_ctlLine_535"
        Me._ctlLine_535.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_535.TabIndex = 1225
        Me._ctlLine_536.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_536, CType(536, Short))
        Me._ctlLine_536.Location = New System.Drawing.Point(31, 705)
        Me._ctlLine_536.Name = "_ctlLine_536"
        Me._ctlLine_536.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_536.TabIndex = 1226
        Me._ctlLine_537.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_537, CType(537, Short))
        Me._ctlLine_537.Location = New System.Drawing.Point(146, 705)
        Me._ctlLine_537.Name = "_ctlLine_537"
        Me._ctlLine_537.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_537.TabIndex = 1227
        Me._ctlLine_538.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_538, CType(538, Short))
        Me._ctlLine_538.Location = New System.Drawing.Point(146, 705)
        Me._ctlLine_538.Name = "_ctlLine_538"
        Me._ctlLine_538.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_538.TabIndex = 1228
        Me._ctlLine_539.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_539, CType(539, Short))
        Me._ctlLine_539.Location = New System.Drawing.Point(271, 705)
        Me._ctlLine_539.Name = "_ctlLine_539"
        Me._ctlLine_539.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_539.TabIndex = 1229
        Me._ctlLine_540.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_540, CType(540, Short))
        Me._ctlLine_540.Location = New System.Drawing.Point(271, 705)
        Me._ctlLine_540.Name = "_ctlLine_540"
        Me._ctlLine_540.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_540.TabIndex = 1230
        Me._ctlLine_541.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_541, CType(541, Short))
        Me._ctlLine_541.Location = New System.Drawing.Point(396, 705)
        Me._ctlLine_541.Name = "_ctlLine_541"
        Me._ctlLine_541.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_541.TabIndex = 1231
        Me._ctlLine_542.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_542, CType(542, Short))
        Me._ctlLine_542.Location = New System.Drawing.Point(396, 705)
        Me._ctlLine_542.Name = "_ctlLine_542"
        Me._ctlLine_542.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_542.TabIndex = 1232
        Me._ctlLine_543.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_543, CType(543, Short))
        Me._ctlLine_543.Location = New System.Drawing.Point(520, 705)
        Me._ctlLine_543.Name = "_ctlLine_543"
        Me._ctlLine_543.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_543.TabIndex = 1233
        Me._ctlLine_544.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_544, CType(544, Short))
        Me._ctlLine_544.Location = New System.Drawing.Point(520, 705)
        Me._ctlLine_544.Name = "_ctlLine_544"
        Me._ctlLine_544.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_544.TabIndex = 1234
        Me._ctlLine_545.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_545, CType(545, Short))
        Me._ctlLine_545.Location = New System.Drawing.Point(645, 705)
        Me._ctlLine_545.Name = "_ctlLine_545"
        Me._ctlLine_545.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_545.TabIndex = 1235
        Me._ctlLine_546.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_546, CType(546, Short))
        Me._ctlLine_546.Location = New System.Drawing.Point(645, 705)
        Me._ctlLine_546.Name = "_ctlLine_546"
        Me._ctlLine_546.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_546.TabIndex = 1236
        Me._ctlLine_547.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_547, CType(547, Short))
        Me._ctlLine_547.Location = New System.Drawing.Point(31, 721)
        Me._ctlLine_547.Name = "_ctlLine_547"
        Me._ctlLine_547.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_547.TabIndex = 1237
        Me._ctlLine_548.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_548, CType(548, Short))
        Me._ctlLine_548.Location = New System.Drawing.Point(146, 721)
        Me._ctlLine_548.Name = "_ctlLine_548"
        Me._ctlLine_548.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_548.TabIndex = 1238
        Me._ctlLine_549.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_549, CType(549, Short))
        Me._ctlLine_549.Location = New System.Drawing.Point(146, 721)
        Me._ctlLine_549.Name = "_ctlLine_549"
        Me._ctlLine_549.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_549.TabIndex = 1239
        Me._ctlLine_550.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_550, CType(550, Short))
        Me._ctlLine_550.Location = New System.Drawing.Point(271, 721)
        Me._ctlLine_550.Name = "_ctlLine_550"
        Me._ctlLine_550.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_550.TabIndex = 1240
        Me._ctlLine_551.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_551, CType(551, Short))
        Me._ctlLine_551.Location = New System.Drawing.Point(271, 721)
        Me._ctlLine_551.Name = "_ctlLine_551"
        Me._ctlLine_551.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_551.TabIndex = 1241
        Me._ctlLine_552.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_552, CType(552, Short))
        Me._ctlLine_552.Location = New System.Drawing.Point(396, 721)
        Me._ctlLine_552.Name = "_ctlLine_552"
        Me._ctlLine_552.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_552.TabIndex = 1242
        Me._ctlLine_553.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_553, CType(553, Short))
        Me._ctlLine_553.Location = New System.Drawing.Point(396, 721)
        Me._ctlLine_553.Name = "_ctlLine_553"
        Me._ctlLine_553.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_553.TabIndex = 1243
        Me._ctlLine_554.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_554, CType(554, Short))
        Me._ctlLine_554.Location = New System.Drawing.Point(520, 721)
        Me._ctlLine_554.Name = "_ctlLine_554"
        Me._ctlLine_554.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_554.TabIndex = 1244
        Me._ctlLine_555.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_555, CType(555, Short))
        Me._ctlLine_555.Location = New System.Drawing.Point(520, 721)
        Me._ctlLine_555.Name = "_ctlLine_555"
        Me._ctlLine_555.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_555.TabIndex = 1245
        Me._ctlLine_556.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_556, CType(556, Short))
        Me._ctlLine_556.Location = New System.Drawing.Point(645, 721)
        Me._ctlLine_556.Name = "_ctlLine_556"
        Me._ctlLine_556.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_556.TabIndex = 1246
        Me._ctlLine_557.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_557, CType(557, Short))
        Me._ctlLine_557.Location = New System.Drawing.Point(645, 721)
        Me._ctlLine_557.Name = "_ctlLine_557"
        Me._ctlLine_557.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_557.TabIndex = 1247
        Me._ctlLine_558.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_558, CType(558, Short))
        Me._ctlLine_558.Location = New System.Drawing.Point(2, 737)
        Me._ctlLine_558.Name = "_ctlLine_558"
        Me._ctlLine_558.Size = New System.Drawing.Size(144, 1)
        Me._ctlLine_558.TabIndex = 1248
        Me._ctlLine_559.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_559, CType(559, Short))
        Me._ctlLine_559.Location = New System.Drawing.Point(146, 737)
        Me._ctlLine_559.Name = "_ctlLine_559"
        Me._ctlLine_559.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_559.TabIndex = 1249
        Me._ctlLine_560.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_560, CType(560, Short))
        Me._ctlLine_560.Location = New System.Drawing.Point(271, 737)
        Me._ctlLine_560.Name = "_ctlLine_560"
        Me._ctlLine_560.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_560.TabIndex = 1250
        Me._ctlLine_561.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_561, CType(561, Short))
        Me._ctlLine_561.Location = New System.Drawing.Point(396, 737)
        Me._ctlLine_561.Name = "_ctlLine_561"
        Me._ctlLine_561.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_561.TabIndex = 1251
        Me._ctlLine_562.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_562, CType(562, Short))
        Me._ctlLine_562.Location = New System.Drawing.Point(520, 737)
        Me._ctlLine_562.Name = "_ctlLine_562"
        Me._ctlLine_562.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_562.TabIndex = 1252
        Me._ctlLine_563.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_563, CType(563, Short))
        Me._ctlLine_563.Location = New System.Drawing.Point(645, 737)
        Me._ctlLine_563.Name = "_ctlLine_563"
        Me._ctlLine_563.Size = New System.Drawing.Size(125, 1)
        Me._ctlLine_563.TabIndex = 1253
        Me._ctlLine_564.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_564, CType(564, Short))
        Me._ctlLine_564.Location = New System.Drawing.Point(2, 752)
        Me._ctlLine_564.Name = "_ctlLine_564"
        Me._ctlLine_564.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_564.TabIndex = 1254
        Me._ctlLine_565.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_565, CType(565, Short))
        Me._ctlLine_565.Location = New System.Drawing.Point(2, 754)
        Me._ctlLine_565.Name = "_ctlLine_565"
        Me._ctlLine_565.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_565.TabIndex = 1255
        Me._ctlLine_566.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_566, CType(566, Short))
        Me._ctlLine_566.Location = New System.Drawing.Point(2, 802)
        Me._ctlLine_566.Name = "_ctlLine_566"
        Me._ctlLine_566.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_566.TabIndex = 1256
        Me._ctlLine_567.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_567, CType(567, Short))
        Me._ctlLine_567.Location = New System.Drawing.Point(2, 850)
        Me._ctlLine_567.Name = "_ctlLine_567"
        Me._ctlLine_567.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_567.TabIndex = 1257
        Me._ctlLine_568.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_568, CType(568, Short))
        Me._ctlLine_568.Location = New System.Drawing.Point(2, 898)
        Me._ctlLine_568.Name = "_ctlLine_568"
        Me._ctlLine_568.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_568.TabIndex = 1258
        Me._ctlLine_569.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_569, CType(569, Short))
        Me._ctlLine_569.Location = New System.Drawing.Point(2, 946)
        Me._ctlLine_569.Name = "_ctlLine_569"
        Me._ctlLine_569.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_569.TabIndex = 1259
        Me._ctlLine_570.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_570, CType(570, Short))
        Me._ctlLine_570.Location = New System.Drawing.Point(770, 754)
        Me._ctlLine_570.Name = "_ctlLine_570"
        Me._ctlLine_570.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_570.TabIndex = 1260
        Me._ctlLine_571.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_571, CType(571, Short))
        Me._ctlLine_571.Location = New System.Drawing.Point(770, 802)
        Me._ctlLine_571.Name = "_ctlLine_571"
        Me._ctlLine_571.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_571.TabIndex = 1261
        Me._ctlLine_572.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_572, CType(572, Short))
        Me._ctlLine_572.Location = New System.Drawing.Point(770, 850)
        Me._ctlLine_572.Name = "_ctlLine_572"
        Me._ctlLine_572.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_572.TabIndex = 1262
        Me._ctlLine_573.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_573, CType(573, Short))
        Me._ctlLine_573.Location = New System.Drawing.Point(770, 898)
        Me._ctlLine_573.Name = "_ctlLine_573"
        Me._ctlLine_573.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_573.TabIndex = 1263
        Me._ctlLine_574.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_574, CType(574, Short))
        Me._ctlLine_574.Location = New System.Drawing.Point(770, 946)
        Me._ctlLine_574.Name = "_ctlLine_574"
        Me._ctlLine_574.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_574.TabIndex = 1264
        Me._ctlLine_575.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_575, CType(575, Short))
        Me._ctlLine_575.Location = New System.Drawing.Point(2, 994)
        Me._ctlLine_575.Name = "_ctlLine_575"
        Me._ctlLine_575.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_575.TabIndex = 1265
        Me._ctlLine_576.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_576, CType(576, Short))
        Me._ctlLine_576.Location = New System.Drawing.Point(592, 752)
        Me._ctlLine_576.Name = "_ctlLine_576"
        Me._ctlLine_576.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_576.TabIndex = 1266
        Me._ctlLine_577.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_577, CType(577, Short))
        Me._ctlLine_577.Location = New System.Drawing.Point(592, 753)
        Me._ctlLine_577.Name = "_ctlLine_577"
        Me._ctlLine_577.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_577.TabIndex = 1267
        Me._ctlLine_578.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_578, CType(578, Short))
        Me._ctlLine_578.Location = New System.Drawing.Point(612, 753)
        Me._ctlLine_578.Name = "_ctlLine_578"
        Me._ctlLine_578.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_578.TabIndex = 1268
        Me._ctlLine_579.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_579, CType(579, Short))
        Me._ctlLine_579.Location = New System.Drawing.Point(592, 769)
        Me._ctlLine_579.Name = "_ctlLine_579"
        Me._ctlLine_579.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_579.TabIndex = 1269
        Me._ctlLine_580.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_580, CType(580, Short))
        Me._ctlLine_580.Location = New System.Drawing.Point(669, 752)
        Me._ctlLine_580.Name = "_ctlLine_580"
        Me._ctlLine_580.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_580.TabIndex = 1270
        Me._ctlLine_581.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_581, CType(581, Short))
        Me._ctlLine_581.Location = New System.Drawing.Point(669, 753)
        Me._ctlLine_581.Name = "_ctlLine_581"
        Me._ctlLine_581.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_581.TabIndex = 1271
        Me._ctlLine_582.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_582, CType(582, Short))
        Me._ctlLine_582.Location = New System.Drawing.Point(688, 753)
        Me._ctlLine_582.Name = "_ctlLine_582"
        Me._ctlLine_582.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_582.TabIndex = 1272
        Me._ctlLine_583.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_583, CType(583, Short))
        Me._ctlLine_583.Location = New System.Drawing.Point(669, 769)
        Me._ctlLine_583.Name = "_ctlLine_583"
        Me._ctlLine_583.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_583.TabIndex = 1273
        Me._ctlLine_584.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_584, CType(584, Short))
        Me._ctlLine_584.Location = New System.Drawing.Point(2, 769)
        Me._ctlLine_584.Name = "_ctlLine_584"
        Me._ctlLine_584.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_584.TabIndex = 1274
        Me._ctlLine_585.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_585, CType(585, Short))
        Me._ctlLine_585.Location = New System.Drawing.Point(2, 769)
        Me._ctlLine_585.Name = "_ctlLine_585"
        Me._ctlLine_585.Size = New System.Drawing.Size(1, 33)

    End Sub
#End Region
End Class
