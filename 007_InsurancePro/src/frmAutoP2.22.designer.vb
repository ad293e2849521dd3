Partial Class frmAutoP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.ctlLine.SetIndex(_ctlLine_3, CType(3, Short))
        Me._ctlLine_3.Location = New System.Drawing.Point(2, 63)
        Me._ctlLine_3.Name = "_ctlLine_3"
        Me._ctlLine_3.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_3.TabIndex = 1175
        Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_4, CType(4, Short))
        Me._ctlLine_4.Location = New System.Drawing.Point(770, 15)
        Me._ctlLine_4.Name = "_ctlLine_4"
        Me._ctlLine_4.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_4.TabIndex = 1176
        Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_5, CType(5, Short))
        Me._ctlLine_5.Location = New System.Drawing.Point(770, 63)
        Me._ctlLine_5.Name = "_ctlLine_5"
        Me._ctlLine_5.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_5.TabIndex = 1177
        Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_6, CType(6, Short))
        Me._ctlLine_6.Location = New System.Drawing.Point(2, 79)
        Me._ctlLine_6.Name = "_ctlLine_6"
        Me._ctlLine_6.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_6.TabIndex = 1178
        Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_7, CType(7, Short))
        Me._ctlLine_7.Location = New System.Drawing.Point(2, 15)
        Me._ctlLine_7.Name = "_ctlLine_7"
        Me._ctlLine_7.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_7.TabIndex = 1179
        Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_8, CType(8, Short))
        Me._ctlLine_8.Location = New System.Drawing.Point(36, 15)
        Me._ctlLine_8.Name = "_ctlLine_8"
        Me._ctlLine_8.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_8.TabIndex = 1180
        Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_9, CType(9, Short))
        Me._ctlLine_9.Location = New System.Drawing.Point(55, 15)
        Me._ctlLine_9.Name = "_ctlLine_9"
        Me._ctlLine_9.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_9.TabIndex = 1181
        Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_10, CType(10, Short))
        Me._ctlLine_10.Location = New System.Drawing.Point(98, 15)
        Me._ctlLine_10.Name = "_ctlLine_10"
        Me._ctlLine_10.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_10.TabIndex = 1182
        Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_11, CType(11, Short))
        Me._ctlLine_11.Location = New System.Drawing.Point(631, 15)
        Me._ctlLine_11.Name = "_ctlLine_11"
        Me._ctlLine_11.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_11.TabIndex = 1183
        Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_12, CType(12, Short))
        Me._ctlLine_12.Location = New System.Drawing.Point(36, 31)
        Me._ctlLine_12.Name = "_ctlLine_12"
        Me._ctlLine_12.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_12.TabIndex = 1184
        Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_13, CType(13, Short))
        Me._ctlLine_13.Location = New System.Drawing.Point(2, 47)
        Me._ctlLine_13.Name = "_ctlLine_13"
        Me._ctlLine_13.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_13.TabIndex = 1185
        Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_14, CType(14, Short))
        Me._ctlLine_14.Location = New System.Drawing.Point(2, 47)
        Me._ctlLine_14.Name = "_ctlLine_14"
        Me._ctlLine_14.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_14.TabIndex = 1186
        Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_15, CType(15, Short))
        Me._ctlLine_15.Location = New System.Drawing.Point(36, 47)
        Me._ctlLine_15.Name = "_ctlLine_15"
        Me._ctlLine_15.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_15.TabIndex = 1187
        Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_16, CType(16, Short))
        Me._ctlLine_16.Location = New System.Drawing.Point(55, 47)
        Me._ctlLine_16.Name = "_ctlLine_16"
        Me._ctlLine_16.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_16.TabIndex = 1188
        Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_17, CType(17, Short))
        Me._ctlLine_17.Location = New System.Drawing.Point(98, 47)
        Me._ctlLine_17.Name = "_ctlLine_17"
        Me._ctlLine_17.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_17.TabIndex = 1189
        Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_18, CType(18, Short))
        Me._ctlLine_18.Location = New System.Drawing.Point(631, 47)
        Me._ctlLine_18.Name = "_ctlLine_18"
        Me._ctlLine_18.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_18.TabIndex = 1190
        Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_19, CType(19, Short))
        Me._ctlLine_19.Location = New System.Drawing.Point(36, 63)
        Me._ctlLine_19.Name = "_ctlLine_19"
        Me._ctlLine_19.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_19.TabIndex = 1191
        Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_20, CType(20, Short))
        Me._ctlLine_20.Location = New System.Drawing.Point(2, 79)
        Me._ctlLine_20.Name = "_ctlLine_20"
        Me._ctlLine_20.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_20.TabIndex = 1192
        Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_21, CType(21, Short))
        Me._ctlLine_21.Location = New System.Drawing.Point(2, 95)
        Me._ctlLine_21.Name = "_ctlLine_21"
        Me._ctlLine_21.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_21.TabIndex = 1193
        Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_22, CType(22, Short))
        Me._ctlLine_22.Location = New System.Drawing.Point(2, 95)
        Me._ctlLine_22.Name = "_ctlLine_22"
        Me._ctlLine_22.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_22.TabIndex = 1194
        Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_23, CType(23, Short))
        Me._ctlLine_23.Location = New System.Drawing.Point(2, 143)
        Me._ctlLine_23.Name = "_ctlLine_23"
        Me._ctlLine_23.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_23.TabIndex = 1195
        Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_24, CType(24, Short))
        Me._ctlLine_24.Location = New System.Drawing.Point(770, 95)
        Me._ctlLine_24.Name = "_ctlLine_24"
        Me._ctlLine_24.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_24.TabIndex = 1196
        Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_25, CType(25, Short))
        Me._ctlLine_25.Location = New System.Drawing.Point(770, 143)
        Me._ctlLine_25.Name = "_ctlLine_25"
        Me._ctlLine_25.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_25.TabIndex = 1197
        Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_26, CType(26, Short))
        Me._ctlLine_26.Location = New System.Drawing.Point(2, 159)
        Me._ctlLine_26.Name = "_ctlLine_26"
        Me._ctlLine_26.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_26.TabIndex = 1198
        Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_27, CType(27, Short))
        Me._ctlLine_27.Location = New System.Drawing.Point(2, 95)
        Me._ctlLine_27.Name = "_ctlLine_27"
        Me._ctlLine_27.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_27.TabIndex = 1199
        Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_28, CType(28, Short))
        Me._ctlLine_28.Location = New System.Drawing.Point(242, 95)
        Me._ctlLine_28.Name = "_ctlLine_28"
        Me._ctlLine_28.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_28.TabIndex = 1200
        Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_29, CType(29, Short))
        Me._ctlLine_29.Location = New System.Drawing.Point(559, 95)
        Me._ctlLine_29.Name = "_ctlLine_29"
        Me._ctlLine_29.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_29.TabIndex = 1201
        Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_30, CType(30, Short))
        Me._ctlLine_30.Location = New System.Drawing.Point(693, 95)
        Me._ctlLine_30.Name = "_ctlLine_30"
        Me._ctlLine_30.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_30.TabIndex = 1202
        Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_31, CType(31, Short))
        Me._ctlLine_31.Location = New System.Drawing.Point(732, 95)
        Me._ctlLine_31.Name = "_ctlLine_31"
        Me._ctlLine_31.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_31.TabIndex = 1203
        Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_32, CType(32, Short))
        Me._ctlLine_32.Location = New System.Drawing.Point(2, 127)
        Me._ctlLine_32.Name = "_ctlLine_32"
        Me._ctlLine_32.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_32.TabIndex = 1204
        Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_33, CType(33, Short))
        Me._ctlLine_33.Location = New System.Drawing.Point(2, 127)
        Me._ctlLine_33.Name = "_ctlLine_33"
        Me._ctlLine_33.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_33.TabIndex = 1205
        Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_34, CType(34, Short))
        Me._ctlLine_34.Location = New System.Drawing.Point(242, 127)
        Me._ctlLine_34.Name = "_ctlLine_34"
        Me._ctlLine_34.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_34.TabIndex = 1206
        Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_35, CType(35, Short))
        Me._ctlLine_35.Location = New System.Drawing.Point(559, 127)
        Me._ctlLine_35.Name = "_ctlLine_35"
        Me._ctlLine_35.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_35.TabIndex = 1207
        Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_36, CType(36, Short))
        Me._ctlLine_36.Location = New System.Drawing.Point(693, 127)
        Me._ctlLine_36.Name = "_ctlLine_36"
        Me._ctlLine_36.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_36.TabIndex = 1208
        Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_37, CType(37, Short))
        Me._ctlLine_37.Location = New System.Drawing.Point(732, 127)
        Me._ctlLine_37.Name = "_ctlLine_37"
        Me._ctlLine_37.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_37.TabIndex = 1209
        Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_38, CType(38, Short))
        Me._ctlLine_38.Location = New System.Drawing.Point(2, 159)
        Me._ctlLine_38.Name = "_ctlLine_38"
        Me._ctlLine_38.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_38.TabIndex = 1210
        Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_39, CType(39, Short))
        Me._ctlLine_39.Location = New System.Drawing.Point(2, 175)
        Me._ctlLine_39.Name = "_ctlLine_39"
        Me._ctlLine_39.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_39.TabIndex = 1211
        Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_40, CType(40, Short))
        Me._ctlLine_40.Location = New System.Drawing.Point(2, 175)
        Me._ctlLine_40.Name = "_ctlLine_40"
        Me._ctlLine_40.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_40.TabIndex = 1212
        Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_41, CType(41, Short))
        Me._ctlLine_41.Location = New System.Drawing.Point(2, 175)
        Me._ctlLine_41.Name = "_ctlLine_41"
        Me._ctlLine_41.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_41.TabIndex = 1213
        Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_42, CType(42, Short))
        Me._ctlLine_42.Location = New System.Drawing.Point(770, 175)
        Me._ctlLine_42.Name = "_ctlLine_42"
        Me._ctlLine_42.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_42.TabIndex = 1214
        Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_43, CType(43, Short))
        Me._ctlLine_43.Location = New System.Drawing.Point(2, 207)
        Me._ctlLine_43.Name = "_ctlLine_43"
        Me._ctlLine_43.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_43.TabIndex = 1215
        Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_44, CType(44, Short))
        Me._ctlLine_44.Location = New System.Drawing.Point(362, 175)
        Me._ctlLine_44.Name = "_ctlLine_44"
        Me._ctlLine_44.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_44.TabIndex = 1216
        Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_45, CType(45, Short))
        Me._ctlLine_45.Location = New System.Drawing.Point(429, 175)
        Me._ctlLine_45.Name = "_ctlLine_45"
        Me._ctlLine_45.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_45.TabIndex = 1217
        Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_46, CType(46, Short))
        Me._ctlLine_46.Location = New System.Drawing.Point(679, 175)
        Me._ctlLine_46.Name = "_ctlLine_46"
        Me._ctlLine_46.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_46.TabIndex = 1218
        Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_47, CType(47, Short))
        Me._ctlLine_47.Location = New System.Drawing.Point(2, 191)
        Me._ctlLine_47.Name = "_ctlLine_47"
        Me._ctlLine_47.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_47.TabIndex = 1219
        Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_48, CType(48, Short))
        Me._ctlLine_48.Location = New System.Drawing.Point(362, 191)
        Me._ctlLine_48.Name = "_ctlLine_48"
        Me._ctlLine_48.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_48.TabIndex = 1220
        Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_49, CType(49, Short))
        Me._ctlLine_49.Location = New System.Drawing.Point(429, 191)
        Me._ctlLine_49.Name = "_ctlLine_49"
        Me._ctlLine_49.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_49.TabIndex = 1221
        Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_50, CType(50, Short))
        Me._ctlLine_50.Location = New System.Drawing.Point(679, 191)
        Me._ctlLine_50.Name = "_ctlLine_50"
        Me._ctlLine_50.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_50.TabIndex = 1222
        Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_51, CType(51, Short))
        Me._ctlLine_51.Location = New System.Drawing.Point(679, 191)
        Me._ctlLine_51.Name = "_ctlLine_51"
        Me._ctlLine_51.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_51.TabIndex = 1223
        Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_52, CType(52, Short))
        Me._ctlLine_52.Location = New System.Drawing.Point(679, 191)
        Me._ctlLine_52.Name = "_ctlLine_52"
        Me._ctlLine_52.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_52.TabIndex = 1224
        Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_53, CType(53, Short))
        Me._ctlLine_53.Location = New System.Drawing.Point(698, 191)
        Me._ctlLine_53.Name = "_ctlLine_53"
        Me._ctlLine_53.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_53.TabIndex = 1225
        Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_54, CType(54, Short))
        Me._ctlLine_54.Location = New System.Drawing.Point(698, 191)
        Me._ctlLine_54.Name = "_ctlLine_54"
        Me._ctlLine_54.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_54.TabIndex = 1226
        Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_55, CType(55, Short))
        Me._ctlLine_55.Location = New System.Drawing.Point(727, 191)
        Me._ctlLine_55.Name = "_ctlLine_55"
        Me._ctlLine_55.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_55.TabIndex = 1227
        Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_56, CType(56, Short))
        Me._ctlLine_56.Location = New System.Drawing.Point(727, 191)
        Me._ctlLine_56.Name = "_ctlLine_56"
        Me._ctlLine_56.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_56.TabIndex = 1228
        Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_57, CType(57, Short))
        Me._ctlLine_57.Location = New System.Drawing.Point(727, 191)
        Me._ctlLine_57.Name = "_ctlLine_57"
        Me._ctlLine_57.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_57.TabIndex = 1229
        Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_58, CType(58, Short))
        Me._ctlLine_58.Location = New System.Drawing.Point(727, 191)
        Me._ctlLine_58.Name = "_ctlLine_58"
        Me._ctlLine_58.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_58.TabIndex = 1230
        Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_59, CType(59, Short))
        Me._ctlLine_59.Location = New System.Drawing.Point(746, 191)
        Me._ctlLine_59.Name = "_ctlLine_59"
        Me._ctlLine_59.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_59.TabIndex = 1231
        Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_60, CType(60, Short))
        Me._ctlLine_60.Location = New System.Drawing.Point(746, 191)
        Me._ctlLine_60.Name = "_ctlLine_60"
        Me._ctlLine_60.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_60.TabIndex = 1232
        Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_61, CType(61, Short))
        Me._ctlLine_61.Location = New System.Drawing.Point(2, 223)
        Me._ctlLine_61.Name = "_ctlLine_61"
        Me._ctlLine_61.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_61.TabIndex = 1233
        Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_62, CType(62, Short))
        Me._ctlLine_62.Location = New System.Drawing.Point(2, 223)
        Me._ctlLine_62.Name = "_ctlLine_62"
        Me._ctlLine_62.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_62.TabIndex = 1234
        Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_63, CType(63, Short))
        Me._ctlLine_63.Location = New System.Drawing.Point(2, 223)
        Me._ctlLine_63.Name = "_ctlLine_63"
        Me._ctlLine_63.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_63.TabIndex = 1235
        Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_64, CType(64, Short))
        Me._ctlLine_64.Location = New System.Drawing.Point(2, 271)
        Me._ctlLine_64.Name = "_ctlLine_64"
        Me._ctlLine_64.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_64.TabIndex = 1236
        Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_65, CType(65, Short))
        Me._ctlLine_65.Location = New System.Drawing.Point(2, 319)
        Me._ctlLine_65.Name = "_ctlLine_65"
        Me._ctlLine_65.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_65.TabIndex = 1237
        Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_66, CType(66, Short))
        Me._ctlLine_66.Location = New System.Drawing.Point(2, 367)
        Me._ctlLine_66.Name = "_ctlLine_66"
        Me._ctlLine_66.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_66.TabIndex = 1238
        Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_67, CType(67, Short))
        Me._ctlLine_67.Location = New System.Drawing.Point(770, 223)
        Me._ctlLine_67.Name = "_ctlLine_67"
        Me._ctlLine_67.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_67.TabIndex = 1239
        Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_68, CType(68, Short))
        Me._ctlLine_68.Location = New System.Drawing.Point(770, 271)
        Me._ctlLine_68.Name = "_ctlLine_68"
        Me._ctlLine_68.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_68.TabIndex = 1240
        Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_69, CType(69, Short))
        Me._ctlLine_69.Location = New System.Drawing.Point(770, 319)
        Me._ctlLine_69.Name = "_ctlLine_69"
        Me._ctlLine_69.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_69.TabIndex = 1241
        Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_70, CType(70, Short))
        Me._ctlLine_70.Location = New System.Drawing.Point(770, 367)
        Me._ctlLine_70.Name = "_ctlLine_70"
        Me._ctlLine_70.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_70.TabIndex = 1242
        Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_71, CType(71, Short))
        Me._ctlLine_71.Location = New System.Drawing.Point(2, 383)
        Me._ctlLine_71.Name = "_ctlLine_71"
        Me._ctlLine_71.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_71.TabIndex = 1243
        Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_72, CType(72, Short))
        Me._ctlLine_72.Location = New System.Drawing.Point(352, 223)
        Me._ctlLine_72.Name = "_ctlLine_72"
        Me._ctlLine_72.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_72.TabIndex = 1244
        Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_73, CType(73, Short))
        Me._ctlLine_73.Location = New System.Drawing.Point(372, 223)
        Me._ctlLine_73.Name = "_ctlLine_73"
        Me._ctlLine_73.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_73.TabIndex = 1245
        Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_74, CType(74, Short))
        Me._ctlLine_74.Location = New System.Drawing.Point(391, 223)
        Me._ctlLine_74.Name = "_ctlLine_74"
        Me._ctlLine_74.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_74.TabIndex = 1246
        Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_75, CType(75, Short))
        Me._ctlLine_75.Location = New System.Drawing.Point(727, 223)
        Me._ctlLine_75.Name = "_ctlLine_75"
        Me._ctlLine_75.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_75.TabIndex = 1247
        Me._ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_76, CType(76, Short))
        Me._ctlLine_76.Location = New System.Drawing.Point(746, 223)
        Me._ctlLine_76.Name = "_ctlLine_76"
        Me._ctlLine_76.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_76.TabIndex = 1248
        Me._ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_77, CType(77, Short))
        Me._ctlLine_77.Location = New System.Drawing.Point(2, 239)
        Me._ctlLine_77.Name = "_ctlLine_77"
        Me._ctlLine_77.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_77.TabIndex = 1249
        Me._ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_78, CType(78, Short))
        Me._ctlLine_78.Location = New System.Drawing.Point(2, 239)
        Me._ctlLine_78.Name = "_ctlLine_78"
        Me._ctlLine_78.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_78.TabIndex = 1250
        Me._ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_79, CType(79, Short))
        Me._ctlLine_79.Location = New System.Drawing.Point(352, 239)
        Me._ctlLine_79.Name = "_ctlLine_79"
        Me._ctlLine_79.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_79.TabIndex = 1251
        Me._ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_80, CType(80, Short))
        Me._ctlLine_80.Location = New System.Drawing.Point(372, 239)
        Me._ctlLine_80.Name = "_ctlLine_80"
        Me._ctlLine_80.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_80.TabIndex = 1252
        Me._ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_81, CType(81, Short))
        Me._ctlLine_81.Location = New System.Drawing.Point(391, 239)
        Me._ctlLine_81.Name = "_ctlLine_81"
        Me._ctlLine_81.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_81.TabIndex = 1253
        Me._ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_82, CType(82, Short))
        Me._ctlLine_82.Location = New System.Drawing.Point(727, 239)
        Me._ctlLine_82.Name = "_ctlLine_82"
        Me._ctlLine_82.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_82.TabIndex = 1254
        Me._ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_83, CType(83, Short))
        Me._ctlLine_83.Location = New System.Drawing.Point(746, 239)
        Me._ctlLine_83.Name = "_ctlLine_83"
        Me._ctlLine_83.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_83.TabIndex = 1255
        Me._ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_84, CType(84, Short))
        Me._ctlLine_84.Location = New System.Drawing.Point(391, 255)
        Me._ctlLine_84.Name = "_ctlLine_84"
        Me._ctlLine_84.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_84.TabIndex = 1256
        Me._ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_85, CType(85, Short))
        Me._ctlLine_85.Location = New System.Drawing.Point(391, 255)
        Me._ctlLine_85.Name = "_ctlLine_85"
        Me._ctlLine_85.Size = New System.Drawing.Size(380, 1)
        Me._ctlLine_85.TabIndex = 1257
        Me._ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_86, CType(86, Short))
        Me._ctlLine_86.Location = New System.Drawing.Point(727, 255)
        Me._ctlLine_86.Name = "_ctlLine_86"
        Me._ctlLine_86.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_86.TabIndex = 1258
        Me._ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_87, CType(87, Short))
        Me._ctlLine_87.Location = New System.Drawing.Point(746, 255)
        Me._ctlLine_87.Name = "_ctlLine_87"
        Me._ctlLine_87.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_87.TabIndex = 1259
        Me._ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_88, CType(88, Short))
        Me._ctlLine_88.Location = New System.Drawing.Point(2, 271)
        Me._ctlLine_88.Name = "_ctlLine_88"
        Me._ctlLine_88.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_88.TabIndex = 1260
        Me._ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_89, CType(89, Short))
        Me._ctlLine_89.Location = New System.Drawing.Point(2, 271)
        Me._ctlLine_89.Name = "_ctlLine_89"
        Me._ctlLine_89.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_89.TabIndex = 1261
        Me._ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_90, CType(90, Short))
        Me._ctlLine_90.Location = New System.Drawing.Point(352, 271)
        Me._ctlLine_90.Name = "_ctlLine_90"
        Me._ctlLine_90.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_90.TabIndex = 1262
        Me._ctlLine_91.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_91, CType(91, Short))
        Me._ctlLine_91.Location = New System.Drawing.Point(372, 271)
        Me._ctlLine_91.Name = "_ctlLine_91"
        Me._ctlLine_91.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_91.TabIndex = 1263
        Me._ctlLine_92.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_92, CType(92, Short))
        Me._ctlLine_92.Location = New System.Drawing.Point(391, 271)
        Me._ctlLine_92.Name = "_ctlLine_92"
        Me._ctlLine_92.Size = New System.Drawing.Size(380, 1)
        Me._ctlLine_92.TabIndex = 1264
        Me._ctlLine_93.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_93, CType(93, Short))
        Me._ctlLine_93.Location = New System.Drawing.Point(391, 271)
        Me._ctlLine_93.Name = "_ctlLine_93"
        Me._ctlLine_93.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_93.TabIndex = 1265
        Me._ctlLine_94.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_94, CType(94, Short))
        Me._ctlLine_94.Location = New System.Drawing.Point(727, 271)
        Me._ctlLine_94.Name = "_ctlLine_94"
        Me._ctlLine_94.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_94.TabIndex = 1266
        Me._ctlLine_95.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_95, CType(95, Short))
        Me._ctlLine_95.Location = New System.Drawing.Point(746, 271)
        Me._ctlLine_95.Name = "_ctlLine_95"
        Me._ctlLine_95.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_95.TabIndex = 1267
        Me._ctlLine_96.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_96, CType(96, Short))
        Me._ctlLine_96.Location = New System.Drawing.Point(2, 287)
        Me._ctlLine_96.Name = "_ctlLine_96"
        Me._ctlLine_96.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_96.TabIndex = 1268
        Me._ctlLine_97.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_97, CType(97, Short))
        Me._ctlLine_97.Location = New System.Drawing.Point(2, 287)
        Me._ctlLine_97.Name = "_ctlLine_97"
        Me._ctlLine_97.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_97.TabIndex = 1269
        Me._ctlLine_98.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_98, CType(98, Short))
        Me._ctlLine_98.Location = New System.Drawing.Point(352, 287)
        Me._ctlLine_98.Name = "_ctlLine_98"
        Me._ctlLine_98.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_98.TabIndex = 1270
        Me._ctlLine_99.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_99, CType(99, Short))
        Me._ctlLine_99.Location = New System.Drawing.Point(372, 287)
        Me._ctlLine_99.Name = "_ctlLine_99"
        Me._ctlLine_99.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_99.TabIndex = 1271
        Me._ctlLine_100.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_100, CType(100, Short))
        Me._ctlLine_100.Location = New System.Drawing.Point(391, 287)
        Me._ctlLine_100.Name = "_ctlLine_100"
        Me._ctlLine_100.Size = New System.Drawing.Size(380, 1)
        Me._ctlLine_100.TabIndex = 1272
        Me._ctlLine_101.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_101, CType(101, Short))
        Me._ctlLine_101.Location = New System.Drawing.Point(391, 287)
        Me._ctlLine_101.Name = "_ctlLine_101"
        Me._ctlLine_101.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_101.TabIndex = 1273
        Me._ctlLine_102.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_102, CType(102, Short))
        Me._ctlLine_102.Location = New System.Drawing.Point(727, 287)
        Me._ctlLine_102.Name = "_ctlLine_102"
        Me._ctlLine_102.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_102.TabIndex = 1274
        Me._ctlLine_103.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_103, CType(103, Short))
        Me._ctlLine_103.Location = New System.Drawing.Point(746, 287)
        Me._ctlLine_103.Name = "_ctlLine_103"
        Me._ctlLine_103.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_103.TabIndex = 1275
        Me._ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_104, CType(104, Short))
        Me._ctlLine_104.Location = New System.Drawing.Point(2, 303)
        Me._ctlLine_104.Name = "_ctlLine_104"
        Me._ctlLine_104.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_104.TabIndex = 1276
        Me._ctlLine_105.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_105, CType(105, Short))
        Me._ctlLine_105.Location = New System.Drawing.Point(2, 303)
        Me._ctlLine_105.Name = "_ctlLine_105"
        Me._ctlLine_105.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_105.TabIndex = 1277
        Me._ctlLine_106.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_106, CType(106, Short))
        Me._ctlLine_106.Location = New System.Drawing.Point(352, 303)
        Me._ctlLine_106.Name = "_ctlLine_106"
        Me._ctlLine_106.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_106.TabIndex = 1278
        Me._ctlLine_107.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_107, CType(107, Short))
        Me._ctlLine_107.Location = New System.Drawing.Point(372, 303)
        Me._ctlLine_107.Name = "_ctlLine_107"
        Me._ctlLine_107.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_107.TabIndex = 1279
        Me._ctlLine_108.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_108, CType(108, Short))
        Me._ctlLine_108.Location = New System.Drawing.Point(391, 303)
        Me._ctlLine_108.Name = "_ctlLine_108"
        Me._ctlLine_108.Size = New System.Drawing.Size(380, 1)
        Me._ctlLine_108.TabIndex = 1280
        Me._ctlLine_109.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_109, CType(109, Short))
        Me._ctlLine_109.Location = New System.Drawing.Point(391, 303)
        Me._ctlLine_109.Name = "_ctlLine_109"
        Me._ctlLine_109.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_109.TabIndex = 1281
        Me._ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_110, CType(110, Short))
        Me._ctlLine_110.Location = New System.Drawing.Point(727, 303)
        Me._ctlLine_110.Name = "_ctlLine_110"
        Me._ctlLine_110.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_110.TabIndex = 1282
        Me._ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_111, CType(111, Short))
        Me._ctlLine_111.Location = New System.Drawing.Point(746, 303)
        Me._ctlLine_111.Name = "_ctlLine_111"
        Me._ctlLine_111.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_111.TabIndex = 1283
        Me._ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_112, CType(112, Short))
        Me._ctlLine_112.Location = New System.Drawing.Point(2, 319)
        Me._ctlLine_112.Name = "_ctlLine_112"
        Me._ctlLine_112.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_112.TabIndex = 1284
        Me._ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_113, CType(113, Short))
        Me._ctlLine_113.Location = New System.Drawing.Point(2, 319)
        Me._ctlLine_113.Name = "_ctlLine_113"
        Me._ctlLine_113.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_113.TabIndex = 1285
        Me._ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_114, CType(114, Short))
        Me._ctlLine_114.Location = New System.Drawing.Point(352, 319)
        Me._ctlLine_114.Name = "_ctlLine_114"
        Me._ctlLine_114.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_114.TabIndex = 1286
        Me._ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_115, CType(115, Short))
        Me._ctlLine_115.Location = New System.Drawing.Point(372, 319)
        Me._ctlLine_115.Name = "_ctlLine_115"
        Me._ctlLine_115.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_115.TabIndex = 1287
        Me._ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_116, CType(116, Short))
        Me._ctlLine_116.Location = New System.Drawing.Point(391, 319)
        Me._ctlLine_116.Name = "_ctlLine_116"
        Me._ctlLine_116.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_116.TabIndex = 1288
        Me._ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_117, CType(117, Short))
        Me._ctlLine_117.Location = New System.Drawing.Point(391, 319)
        Me._ctlLine_117.Name = "_ctlLine_117"
        Me._ctlLine_117.Size = New System.Drawing.Size(380, 1)
        Me._ctlLine_117.TabIndex = 1289
        Me._ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_118, CType(118, Short))
        Me._ctlLine_118.Location = New System.Drawing.Point(727, 319)
        Me._ctlLine_118.Name = "_ctlLine_118"
        Me._ctlLine_118.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_118.TabIndex = 1290
        Me._ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_119, CType(119, Short))
        Me._ctlLine_119.Location = New System.Drawing.Point(746, 319)
        Me._ctlLine_119.Name = "_ctlLine_119"
        Me._ctlLine_119.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_119.TabIndex = 1291
        Me._ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_120, CType(120, Short))
        Me._ctlLine_120.Location = New System.Drawing.Point(2, 335)
        Me._ctlLine_120.Name = "_ctlLine_120"
        Me._ctlLine_120.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_120.TabIndex = 1292
        Me._ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_121, CType(121, Short))
        Me._ctlLine_121.Location = New System.Drawing.Point(2, 335)
        Me._ctlLine_121.Name = "_ctlLine_121"
        Me._ctlLine_121.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_121.TabIndex = 1293
        Me._ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_122, CType(122, Short))
        Me._ctlLine_122.Location = New System.Drawing.Point(352, 335)
        Me._ctlLine_122.Name = "_ctlLine_122"
        Me._ctlLine_122.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_122.TabIndex = 1294
        Me._ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_123, CType(123, Short))
        Me._ctlLine_123.Location = New System.Drawing.Point(372, 335)
        Me._ctlLine_123.Name = "_ctlLine_123"
        Me._ctlLine_123.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_123.TabIndex = 1295
        Me._ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_124, CType(124, Short))
        Me._ctlLine_124.Location = New System.Drawing.Point(391, 335)
        Me._ctlLine_124.Name = "_ctlLine_124"
        Me._ctlLine_124.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_124.TabIndex = 1296
        Me._ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_125, CType(125, Short))
        Me._ctlLine_125.Location = New System.Drawing.Point(2, 351)
        Me._ctlLine_125.Name = "_ctlLine_125"
        Me._ctlLine_125.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_125.TabIndex = 1297
        Me._ctlLine_126.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_126, CType(126, Short))
        Me._ctlLine_126.Location = New System.Drawing.Point(2, 351)
        Me._ctlLine_126.Name = "_ctlLine_126"
        Me._ctlLine_126.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_126.TabIndex = 1298
        Me._ctlLine_127.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_127, CType(127, Short))
        Me._ctlLine_127.Location = New System.Drawing.Point(352, 351)
        Me._ctlLine_127.Name = "_ctlLine_127"
        Me._ctlLine_127.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_127.TabIndex = 1299
        Me._ctlLine_128.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_128, CType(128, Short))
        Me._ctlLine_128.Location = New System.Drawing.Point(372, 351)
        Me._ctlLine_128.Name = "_ctlLine_128"
        Me._ctlLine_128.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_128.TabIndex = 1300
        Me._ctlLine_129.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_129, CType(129, Short))
        Me._ctlLine_129.Location = New System.Drawing.Point(391, 351)
        Me._ctlLine_129.Name = "_ctlLine_129"
        Me._ctlLine_129.Size = New System.Drawing.Size(380, 1)
        Me._ctlLine_129.TabIndex = 1301
        Me._ctlLine_130.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_130, CType(130, Short))
        Me._ctlLine_130.Location = New System.Drawing.Point(391, 351)
        Me._ctlLine_130.Name = "_ctlLine_130"
        Me._ctlLine_130.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_130.TabIndex = 1302
        Me._ctlLine_131.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_131, CType(131, Short))
        Me._ctlLine_131.Location = New System.Drawing.Point(727, 351)
        Me._ctlLine_131.Name = "_ctlLine_131"
        Me._ctlLine_131.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_131.TabIndex = 1303
        Me._ctlLine_132.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_132, CType(132, Short))
        Me._ctlLine_132.Location = New System.Drawing.Point(746, 351)
        Me._ctlLine_132.Name = "_ctlLine_132"
        Me._ctlLine_132.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_132.TabIndex = 1304
        Me._ctlLine_133.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_133, CType(133, Short))
        Me._ctlLine_133.Location = New System.Drawing.Point(2, 367)
        Me._ctlLine_133.Name = "_ctlLine_133"
        Me._ctlLine_133.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_133.TabIndex = 1305
        Me._ctlLine_134.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_134, CType(134, Short))
        Me._ctlLine_134.Location = New System.Drawing.Point(2, 367)
        Me._ctlLine_134.Name = "_ctlLine_134"
        Me._ctlLine_134.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_134.TabIndex = 1306
        Me._ctlLine_135.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_135, CType(135, Short))
        Me._ctlLine_135.Location = New System.Drawing.Point(352, 367)
        Me._ctlLine_135.Name = "_ctlLine_135"
        Me._ctlLine_135.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_135.TabIndex = 1307
        Me._ctlLine_136.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_136, CType(136, Short))
        Me._ctlLine_136.Location = New System.Drawing.Point(372, 367)
        Me._ctlLine_136.Name = "_ctlLine_136"
        Me._ctlLine_136.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_136.TabIndex = 1308
        Me._ctlLine_137.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_137, CType(137, Short))
        Me._ctlLine_137.Location = New System.Drawing.Point(391, 367)
        Me._ctlLine_137.Name = "_ctlLine_137"
        Me._ctlLine_137.Size = New System.Drawing.Size(380, 1)
        Me._ctlLine_137.TabIndex = 1309
        Me._ctlLine_138.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_138, CType(138, Short))
        Me._ctlLine_138.Location = New System.Drawing.Point(391, 367)
        Me._ctlLine_138.Name = "_ctlLine_138"
        Me._ctlLine_138.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_138.TabIndex = 1310
        Me._ctlLine_139.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_139, CType(139, Short))
        Me._ctlLine_139.Location = New System.Drawing.Point(727, 367)
        Me._ctlLine_139.Name = "_ctlLine_139"
        Me._ctlLine_139.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_139.TabIndex = 1311
        Me._ctlLine_140.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_140, CType(140, Short))
        Me._ctlLine_140.Location = New System.Drawing.Point(746, 367)
        Me._ctlLine_140.Name = "_ctlLine_140"
        Me._ctlLine_140.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_140.TabIndex = 1312
        Me._ctlLine_141.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_141, CType(141, Short))
        Me._ctlLine_141.Location = New System.Drawing.Point(2, 383)
        Me._ctlLine_141.Name = "_ctlLine_141"
        Me._ctlLine_141.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_141.TabIndex = 1313
        Me._ctlLine_142.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_142, CType(142, Short))
        Me._ctlLine_142.Location = New System.Drawing.Point(391, 383)
        Me._ctlLine_142.Name = "_ctlLine_142"
        Me._ctlLine_142.Size = New System.Drawing.Size(380, 1)
        Me._ctlLine_142.TabIndex = 1314
        Me._ctlLine_143.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_143, CType(143, Short))
        Me._ctlLine_143.Location = New System.Drawing.Point(2, 399)
        Me._ctlLine_143.Name = "_ctlLine_143"
        Me._ctlLine_143.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_143.TabIndex = 1315
        Me._ctlLine_144.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_144, CType(144, Short))
        Me._ctlLine_144.Location = New System.Drawing.Point(2, 399)
        Me._ctlLine_144.Name = "_ctlLine_144"
        Me._ctlLine_144.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_144.TabIndex = 1316
        Me._ctlLine_145.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_145, CType(145, Short))
        Me._ctlLine_145.Location = New System.Drawing.Point(2, 447)
        Me._ctlLine_145.Name = "_ctlLine_145"
        Me._ctlLine_145.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_145.TabIndex = 1317
        Me._ctlLine_146.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_146, CType(146, Short))
        Me._ctlLine_146.Location = New System.Drawing.Point(2, 495)
        Me._ctlLine_146.Name = "_ctlLine_146"
        Me._ctlLine_146.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_146.TabIndex = 1318
        Me._ctlLine_147.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_147, CType(147, Short))
        Me._ctlLine_147.Location = New System.Drawing.Point(770, 399)
        Me._ctlLine_147.Name = "_ctlLine_147"
        Me._ctlLine_147.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_147.TabIndex = 1319
        Me._ctlLine_148.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_148, CType(148, Short))
        Me._ctlLine_148.Location = New System.Drawing.Point(770, 447)
        Me._ctlLine_148.Name = "_ctlLine_148"
        Me._ctlLine_148.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_148.TabIndex = 1320
        Me._ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_149, CType(149, Short))
        Me._ctlLine_149.Location = New System.Drawing.Point(770, 495)
        Me._ctlLine_149.Name = "_ctlLine_149"
        Me._ctlLine_149.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_149.TabIndex = 1321
        Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_150, CType(150, Short))
        Me._ctlLine_150.Location = New System.Drawing.Point(2, 511)
        Me._ctlLine_150.Name = "_ctlLine_150"
        Me._ctlLine_150.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_150.TabIndex = 1322
        Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_151, CType(151, Short))
        Me._ctlLine_151.Location = New System.Drawing.Point(439, 399)
        Me._ctlLine_151.Name = "_ctlLine_151"
        Me._ctlLine_151.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_151.TabIndex = 1323
        Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_152, CType(152, Short))
        Me._ctlLine_152.Location = New System.Drawing.Point(458, 399)
        Me._ctlLine_152.Name = "_ctlLine_152"
        Me._ctlLine_152.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_152.TabIndex = 1324
        Me._ctlLine_153.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_153, CType(153, Short))
        Me._ctlLine_153.Location = New System.Drawing.Point(602, 399)
        Me._ctlLine_153.Name = "_ctlLine_153"
        Me._ctlLine_153.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_153.TabIndex = 1325
        Me._ctlLine_154.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_154, CType(154, Short))
        Me._ctlLine_154.Location = New System.Drawing.Point(621, 399)
        Me._ctlLine_154.Name = "_ctlLine_154"
        Me._ctlLine_154.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_154.TabIndex = 1326
        Me._ctlLine_155.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_155, CType(155, Short))
        Me._ctlLine_155.Location = New System.Drawing.Point(439, 415)
        Me._ctlLine_155.Name = "_ctlLine_155"
        Me._ctlLine_155.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_155.TabIndex = 1327
        Me._ctlLine_156.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_156, CType(156, Short))
        Me._ctlLine_156.Location = New System.Drawing.Point(439, 415)
        Me._ctlLine_156.Name = "_ctlLine_156"
        Me._ctlLine_156.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_156.TabIndex = 1328
        Me._ctlLine_157.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_157, CType(157, Short))
        Me._ctlLine_157.Location = New System.Drawing.Point(458, 415)
        Me._ctlLine_157.Name = "_ctlLine_157"
        Me._ctlLine_157.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_157.TabIndex = 1329
        Me._ctlLine_158.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_158, CType(158, Short))
        Me._ctlLine_158.Location = New System.Drawing.Point(602, 415)
        Me._ctlLine_158.Name = "_ctlLine_158"
        Me._ctlLine_158.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_158.TabIndex = 1330
        Me._ctlLine_159.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_159, CType(159, Short))
        Me._ctlLine_159.Location = New System.Drawing.Point(602, 415)
        Me._ctlLine_159.Name = "_ctlLine_159"
        Me._ctlLine_159.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_159.TabIndex = 1331
        Me._ctlLine_160.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_160, CType(160, Short))
        Me._ctlLine_160.Location = New System.Drawing.Point(621, 415)
        Me._ctlLine_160.Name = "_ctlLine_160"
        Me._ctlLine_160.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_160.TabIndex = 1332
        Me._ctlLine_161.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_161, CType(161, Short))
        Me._ctlLine_161.Location = New System.Drawing.Point(439, 431)
        Me._ctlLine_161.Name = "_ctlLine_161"
        Me._ctlLine_161.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_161.TabIndex = 1333
        Me._ctlLine_162.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_162, CType(162, Short))
        Me._ctlLine_162.Location = New System.Drawing.Point(439, 431)
        Me._ctlLine_162.Name = "_ctlLine_162"
        Me._ctlLine_162.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_162.TabIndex = 1334
        Me._ctlLine_163.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_163, CType(163, Short))
        Me._ctlLine_163.Location = New System.Drawing.Point(458, 431)
        Me._ctlLine_163.Name = "_ctlLine_163"
        Me._ctlLine_163.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_163.TabIndex = 1335
        Me._ctlLine_164.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_164, CType(164, Short))
        Me._ctlLine_164.Location = New System.Drawing.Point(602, 431)
        Me._ctlLine_164.Name = "_ctlLine_164"
        Me._ctlLine_164.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_164.TabIndex = 1336
        Me._ctlLine_165.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_165, CType(165, Short))
        Me._ctlLine_165.Location = New System.Drawing.Point(602, 431)
        Me._ctlLine_165.Name = "_ctlLine_165"
        Me._ctlLine_165.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_165.TabIndex = 1337
        Me._ctlLine_166.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_166, CType(166, Short))
        Me._ctlLine_166.Location = New System.Drawing.Point(621, 431)
        Me._ctlLine_166.Name = "_ctlLine_166"
        Me._ctlLine_166.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_166.TabIndex = 1338
        Me._ctlLine_167.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_167, CType(167, Short))
        Me._ctlLine_167.Location = New System.Drawing.Point(439, 447)
        Me._ctlLine_167.Name = "_ctlLine_167"
        Me._ctlLine_167.Size = New System.Drawing.Size(168, 1)
        Me._ctlLine_167.TabIndex = 1339
        Me._ctlLine_168.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_168, CType(168, Short))
        Me._ctlLine_168.Location = New System.Drawing.Point(439, 447)
        Me._ctlLine_168.Name = "_ctlLine_168"
        Me._ctlLine_168.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_168.TabIndex = 1340
        Me._ctlLine_169.BackColor = System.Drawing.SystemColors.WindowText
	End Sub
#End Region 
End Class
