Partial Class frmAccCApp2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
		Me._ctlLine_585.TabIndex = 1275
		Me._ctlLine_586.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_586, CType(586, Short))
		Me._ctlLine_586.Location = New System.Drawing.Point(770, 769)
		Me._ctlLine_586.Name = "_ctlLine_586"
		Me._ctlLine_586.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_586.TabIndex = 1276
		Me._ctlLine_587.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_587, CType(587, Short))
		Me._ctlLine_587.Location = New System.Drawing.Point(2, 801)
		Me._ctlLine_587.Name = "_ctlLine_587"
		Me._ctlLine_587.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_587.TabIndex = 1277
		Me._ctlLine_588.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_588, CType(588, Short))
		Me._ctlLine_588.Location = New System.Drawing.Point(84, 769)
		Me._ctlLine_588.Name = "_ctlLine_588"
		Me._ctlLine_588.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_588.TabIndex = 1278
		Me._ctlLine_589.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_589, CType(589, Short))
		Me._ctlLine_589.Location = New System.Drawing.Point(141, 769)
		Me._ctlLine_589.Name = "_ctlLine_589"
		Me._ctlLine_589.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_589.TabIndex = 1279
		Me._ctlLine_590.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_590, CType(590, Short))
		Me._ctlLine_590.Location = New System.Drawing.Point(400, 769)
		Me._ctlLine_590.Name = "_ctlLine_590"
		Me._ctlLine_590.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_590.TabIndex = 1280
		Me._ctlLine_591.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_591, CType(591, Short))
		Me._ctlLine_591.Location = New System.Drawing.Point(487, 769)
		Me._ctlLine_591.Name = "_ctlLine_591"
		Me._ctlLine_591.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_591.TabIndex = 1281
		Me._ctlLine_592.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_592, CType(592, Short))
		Me._ctlLine_592.Location = New System.Drawing.Point(602, 769)
		Me._ctlLine_592.Name = "_ctlLine_592"
		Me._ctlLine_592.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_592.TabIndex = 1282
		Me._ctlLine_593.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_593, CType(593, Short))
		Me._ctlLine_593.Location = New System.Drawing.Point(717, 769)
		Me._ctlLine_593.Name = "_ctlLine_593"
		Me._ctlLine_593.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_593.TabIndex = 1283
		Me._ctlLine_594.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_594, CType(594, Short))
		Me._ctlLine_594.Location = New System.Drawing.Point(2, 801)
		Me._ctlLine_594.Name = "_ctlLine_594"
		Me._ctlLine_594.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_594.TabIndex = 1284
		Me._ctlLine_595.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_595, CType(595, Short))
		Me._ctlLine_595.Location = New System.Drawing.Point(84, 801)
		Me._ctlLine_595.Name = "_ctlLine_595"
		Me._ctlLine_595.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_595.TabIndex = 1285
		Me._ctlLine_596.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_596, CType(596, Short))
		Me._ctlLine_596.Location = New System.Drawing.Point(141, 801)
		Me._ctlLine_596.Name = "_ctlLine_596"
		Me._ctlLine_596.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_596.TabIndex = 1286
		Me._ctlLine_597.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_597, CType(597, Short))
		Me._ctlLine_597.Location = New System.Drawing.Point(400, 801)
		Me._ctlLine_597.Name = "_ctlLine_597"
		Me._ctlLine_597.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_597.TabIndex = 1287
		Me._ctlLine_598.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_598, CType(598, Short))
		Me._ctlLine_598.Location = New System.Drawing.Point(487, 801)
		Me._ctlLine_598.Name = "_ctlLine_598"
		Me._ctlLine_598.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_598.TabIndex = 1288
		Me._ctlLine_599.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_599, CType(599, Short))
		Me._ctlLine_599.Location = New System.Drawing.Point(602, 801)
		Me._ctlLine_599.Name = "_ctlLine_599"
		Me._ctlLine_599.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_599.TabIndex = 1289
		Me._ctlLine_600.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_600, CType(600, Short))
		Me._ctlLine_600.Location = New System.Drawing.Point(717, 801)
		Me._ctlLine_600.Name = "_ctlLine_600"
		Me._ctlLine_600.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_600.TabIndex = 1290
		Me._ctlLine_601.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_601, CType(601, Short))
		Me._ctlLine_601.Location = New System.Drawing.Point(736, 801)
		Me._ctlLine_601.Name = "_ctlLine_601"
		Me._ctlLine_601.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_601.TabIndex = 1291
		Me._ctlLine_602.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_602, CType(602, Short))
		Me._ctlLine_602.Location = New System.Drawing.Point(717, 817)
		Me._ctlLine_602.Name = "_ctlLine_602"
		Me._ctlLine_602.Size = New System.Drawing.Size(53, 1)
		Me._ctlLine_602.TabIndex = 1292
		Me._ctlLine_603.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_603, CType(603, Short))
		Me._ctlLine_603.Location = New System.Drawing.Point(2, 833)
		Me._ctlLine_603.Name = "_ctlLine_603"
		Me._ctlLine_603.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_603.TabIndex = 1293
		Me._ctlLine_604.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_604, CType(604, Short))
		Me._ctlLine_604.Location = New System.Drawing.Point(2, 833)
		Me._ctlLine_604.Name = "_ctlLine_604"
		Me._ctlLine_604.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_604.TabIndex = 1294
		Me._ctlLine_605.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_605, CType(605, Short))
		Me._ctlLine_605.Location = New System.Drawing.Point(84, 833)
		Me._ctlLine_605.Name = "_ctlLine_605"
		Me._ctlLine_605.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_605.TabIndex = 1295
		Me._ctlLine_606.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_606, CType(606, Short))
		Me._ctlLine_606.Location = New System.Drawing.Point(141, 833)
		Me._ctlLine_606.Name = "_ctlLine_606"
		Me._ctlLine_606.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_606.TabIndex = 1296
		Me._ctlLine_607.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_607, CType(607, Short))
		Me._ctlLine_607.Location = New System.Drawing.Point(400, 833)
		Me._ctlLine_607.Name = "_ctlLine_607"
		Me._ctlLine_607.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_607.TabIndex = 1297
		Me._ctlLine_608.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_608, CType(608, Short))
		Me._ctlLine_608.Location = New System.Drawing.Point(487, 833)
		Me._ctlLine_608.Name = "_ctlLine_608"
		Me._ctlLine_608.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_608.TabIndex = 1298
		Me._ctlLine_609.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_609, CType(609, Short))
		Me._ctlLine_609.Location = New System.Drawing.Point(602, 833)
		Me._ctlLine_609.Name = "_ctlLine_609"
		Me._ctlLine_609.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_609.TabIndex = 1299
		Me._ctlLine_610.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_610, CType(610, Short))
		Me._ctlLine_610.Location = New System.Drawing.Point(717, 833)
		Me._ctlLine_610.Name = "_ctlLine_610"
		Me._ctlLine_610.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_610.TabIndex = 1300
		Me._ctlLine_611.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_611, CType(611, Short))
		Me._ctlLine_611.Location = New System.Drawing.Point(736, 833)
		Me._ctlLine_611.Name = "_ctlLine_611"
		Me._ctlLine_611.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_611.TabIndex = 1301
		Me._ctlLine_612.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_612, CType(612, Short))
		Me._ctlLine_612.Location = New System.Drawing.Point(717, 849)
		Me._ctlLine_612.Name = "_ctlLine_612"
		Me._ctlLine_612.Size = New System.Drawing.Size(53, 1)
		Me._ctlLine_612.TabIndex = 1302
		Me._ctlLine_613.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_613, CType(613, Short))
		Me._ctlLine_613.Location = New System.Drawing.Point(2, 865)
		Me._ctlLine_613.Name = "_ctlLine_613"
		Me._ctlLine_613.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_613.TabIndex = 1303
		Me._ctlLine_614.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_614, CType(614, Short))
		Me._ctlLine_614.Location = New System.Drawing.Point(602, 881)
		Me._ctlLine_614.Name = "_ctlLine_614"
		Me._ctlLine_614.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_614.TabIndex = 1304
		Me._ctlLine_615.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_615, CType(615, Short))
		Me._ctlLine_615.Location = New System.Drawing.Point(602, 881)
		Me._ctlLine_615.Name = "_ctlLine_615"
		Me._ctlLine_615.Size = New System.Drawing.Size(168, 1)
		Me._ctlLine_615.TabIndex = 1305
		Me._ctlLine_616.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_616, CType(616, Short))
		Me._ctlLine_616.Location = New System.Drawing.Point(621, 881)
		Me._ctlLine_616.Name = "_ctlLine_616"
		Me._ctlLine_616.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_616.TabIndex = 1306
		Me._ctlLine_617.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_617, CType(617, Short))
		Me._ctlLine_617.Location = New System.Drawing.Point(602, 897)
		Me._ctlLine_617.Name = "_ctlLine_617"
		Me._ctlLine_617.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_617.TabIndex = 1307
		Me._ctlLine_618.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_618, CType(618, Short))
		Me._ctlLine_618.Location = New System.Drawing.Point(602, 897)
		Me._ctlLine_618.Name = "_ctlLine_618"
		Me._ctlLine_618.Size = New System.Drawing.Size(164, 1)
		Me._ctlLine_618.TabIndex = 1308
		Me._ctlLine_619.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_619, CType(619, Short))
		Me._ctlLine_619.Location = New System.Drawing.Point(621, 897)
		Me._ctlLine_619.Name = "_ctlLine_619"
		Me._ctlLine_619.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_619.TabIndex = 1309
		Me._ctlLine_620.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_620, CType(620, Short))
		Me._ctlLine_620.Location = New System.Drawing.Point(2, 913)
		Me._ctlLine_620.Name = "_ctlLine_620"
		Me._ctlLine_620.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_620.TabIndex = 1310
		Me._ctlLine_621.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_621, CType(621, Short))
		Me._ctlLine_621.Location = New System.Drawing.Point(26, 913)
		Me._ctlLine_621.Name = "_ctlLine_621"
		Me._ctlLine_621.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_621.TabIndex = 1311
		Me._ctlLine_622.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_622, CType(622, Short))
		Me._ctlLine_622.Location = New System.Drawing.Point(602, 913)
		Me._ctlLine_622.Name = "_ctlLine_622"
		Me._ctlLine_622.Size = New System.Drawing.Size(164, 1)
		Me._ctlLine_622.TabIndex = 1312
		Me._ctlLine_623.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_623, CType(623, Short))
		Me._ctlLine_623.Location = New System.Drawing.Point(2, 929)
		Me._ctlLine_623.Name = "_ctlLine_623"
		Me._ctlLine_623.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_623.TabIndex = 1313
		Me._ctlLine_624.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_624, CType(624, Short))
		Me._ctlLine_624.Location = New System.Drawing.Point(2, 929)
		Me._ctlLine_624.Name = "_ctlLine_624"
		Me._ctlLine_624.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_624.TabIndex = 1314
		Me._ctlLabel_19.AutoSize = True
		Me._ctlLabel_19.BackColor = System.Drawing.Color.White
		Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_19, CType(19, Short))
		Me._ctlLabel_19.Location = New System.Drawing.Point(7, 20)
		Me._ctlLabel_19.Name = "_ctlLabel_19"
		Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_19.Size = New System.Drawing.Size(156, 14)
		Me._ctlLabel_19.TabIndex = 18
		Me._ctlLabel_19.Text = "PRIOR CARRIER INFORMATION"
		Me._ctlLabel_20.AutoSize = True
		Me._ctlLabel_20.BackColor = System.Drawing.Color.White
		Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_20, CType(20, Short))
		Me._ctlLabel_20.Location = New System.Drawing.Point(44, 20)
		Me._ctlLabel_20.Name = "_ctlLabel_20"
		Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_20.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_20.TabIndex = 19
		Me._ctlLabel_21.AutoSize = True
		Me._ctlLabel_21.BackColor = System.Drawing.Color.White
		Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_21, CType(21, Short))
		Me._ctlLabel_21.Location = New System.Drawing.Point(95, 20)
		Me._ctlLabel_21.Name = "_ctlLabel_21"
		Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_21.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_21.TabIndex = 20
		Me._ctlLabel_22.AutoSize = True
		Me._ctlLabel_22.BackColor = System.Drawing.Color.White
		Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_22, CType(22, Short))
		Me._ctlLabel_22.Location = New System.Drawing.Point(8, 37)
		Me._ctlLabel_22.Name = "_ctlLabel_22"
		Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_22.Size = New System.Drawing.Size(22, 10)
		Me._ctlLabel_22.TabIndex = 21
		Me._ctlLabel_22.Text = "LINE"
		Me._ctlLabel_23.AutoSize = True
		Me._ctlLabel_23.BackColor = System.Drawing.Color.White
		Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_23, CType(23, Short))
		Me._ctlLabel_23.Location = New System.Drawing.Point(67, 37)
		Me._ctlLabel_23.Name = "_ctlLabel_23"
		Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_23.Size = New System.Drawing.Size(49, 10)
		Me._ctlLabel_23.TabIndex = 22
		Me._ctlLabel_23.Text = "CATEGORY"
		Me._ctlLabel_24.AutoSize = True
		Me._ctlLabel_24.BackColor = System.Drawing.Color.White
		Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_24, CType(24, Short))
		Me._ctlLabel_24.Location = New System.Drawing.Point(36, 53)
		Me._ctlLabel_24.Name = "_ctlLabel_24"
		Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_24.Size = New System.Drawing.Size(41, 10)
		Me._ctlLabel_24.TabIndex = 23
		Me._ctlLabel_24.Text = "CARRIER"
		Me._ctlLabel_25.AutoSize = True
		Me._ctlLabel_25.BackColor = System.Drawing.Color.White
		Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_25, CType(25, Short))
		Me._ctlLabel_25.Location = New System.Drawing.Point(36, 69)
		Me._ctlLabel_25.Name = "_ctlLabel_25"
		Me._ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_25.Size = New System.Drawing.Size(70, 10)
		Me._ctlLabel_25.TabIndex = 24
		Me._ctlLabel_25.Text = "POLICY NUMBER"
		Me._ctlLabel_26.AutoSize = True
		Me._ctlLabel_26.BackColor = System.Drawing.Color.White
		Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_26, CType(26, Short))
		Me._ctlLabel_26.Location = New System.Drawing.Point(67, 69)
		Me._ctlLabel_26.Name = "_ctlLabel_26"
		Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_26.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_26.TabIndex = 25
		Me._ctlLabel_27.AutoSize = True
		Me._ctlLabel_27.BackColor = System.Drawing.Color.White
		Me._ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_27.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_27, CType(27, Short))
		Me._ctlLabel_27.Location = New System.Drawing.Point(174, 82)
		Me._ctlLabel_27.Name = "_ctlLabel_27"
		Me._ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_27.Size = New System.Drawing.Size(25, 6)
		Me._ctlLabel_27.TabIndex = 28
		Me._ctlLabel_27.Text = "CLAIMS"
		Me._ctlLabel_28.AutoSize = True
		Me._ctlLabel_28.BackColor = System.Drawing.Color.White
		Me._ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_28.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_28, CType(28, Short))
		Me._ctlLabel_28.Location = New System.Drawing.Point(228, 86)
		Me._ctlLabel_28.Name = "_ctlLabel_28"
		Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_28.Size = New System.Drawing.Size(44, 6)
		Me._ctlLabel_28.TabIndex = 29
		Me._ctlLabel_28.Text = "OCCURRENCE"
		Me._ctlLabel_29.AutoSize = True
		Me._ctlLabel_29.BackColor = System.Drawing.Color.White
		Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_29, CType(29, Short))
		Me._ctlLabel_29.Location = New System.Drawing.Point(299, 82)
		Me._ctlLabel_29.Name = "_ctlLabel_29"
		Me._ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_29.Size = New System.Drawing.Size(25, 6)
		Me._ctlLabel_29.TabIndex = 30
		Me._ctlLabel_29.Text = "CLAIMS"
		Me._ctlLabel_30.AutoSize = True
		Me._ctlLabel_30.BackColor = System.Drawing.Color.White
		Me._ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_30.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_30, CType(30, Short))
		Me._ctlLabel_30.Location = New System.Drawing.Point(176, 89)
		Me._ctlLabel_30.Name = "_ctlLabel_30"
		Me._ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_30.Size = New System.Drawing.Size(20, 6)
		Me._ctlLabel_30.TabIndex = 31
		Me._ctlLabel_30.Text = "MADE"
		Me._ctlLabel_31.AutoSize = True
		Me._ctlLabel_31.BackColor = System.Drawing.Color.White
		Me._ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_31.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_31, CType(31, Short))
		Me._ctlLabel_31.Location = New System.Drawing.Point(353, 86)
		Me._ctlLabel_31.Name = "_ctlLabel_31"
		Me._ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_31.Size = New System.Drawing.Size(44, 6)
		Me._ctlLabel_31.TabIndex = 32
		Me._ctlLabel_31.Text = "OCCURRENCE"
		Me._ctlLabel_32.AutoSize = True
		Me._ctlLabel_32.BackColor = System.Drawing.Color.White
		Me._ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_32.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_32, CType(32, Short))
		Me._ctlLabel_32.Location = New System.Drawing.Point(423, 82)
		Me._ctlLabel_32.Name = "_ctlLabel_32"
		Me._ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_32.Size = New System.Drawing.Size(25, 6)
		Me._ctlLabel_32.TabIndex = 33
		Me._ctlLabel_32.Text = "CLAIMS"
		Me._ctlLabel_33.AutoSize = True
		Me._ctlLabel_33.BackColor = System.Drawing.Color.White
		Me._ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_33.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_33, CType(33, Short))
		Me._ctlLabel_33.Location = New System.Drawing.Point(301, 89)
		Me._ctlLabel_33.Name = "_ctlLabel_33"
		Me._ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_33.Size = New System.Drawing.Size(20, 6)
		Me._ctlLabel_33.TabIndex = 34
		Me._ctlLabel_33.Text = "MADE"
		Me._ctlLabel_34.AutoSize = True
		Me._ctlLabel_34.BackColor = System.Drawing.Color.White
		Me._ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_34.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_34, CType(34, Short))
		Me._ctlLabel_34.Location = New System.Drawing.Point(426, 89)
		Me._ctlLabel_34.Name = "_ctlLabel_34"
		Me._ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_34.Size = New System.Drawing.Size(20, 6)
		Me._ctlLabel_34.TabIndex = 35
		Me._ctlLabel_34.Text = "MADE"
		Me._ctlLabel_35.AutoSize = True
		Me._ctlLabel_35.BackColor = System.Drawing.Color.White
		Me._ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_35.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_35, CType(35, Short))
		Me._ctlLabel_35.Location = New System.Drawing.Point(478, 86)
		Me._ctlLabel_35.Name = "_ctlLabel_35"
		Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_35.Size = New System.Drawing.Size(44, 6)
		Me._ctlLabel_35.TabIndex = 36
		Me._ctlLabel_35.Text = "OCCURRENCE"
		Me._ctlLabel_36.AutoSize = True
		Me._ctlLabel_36.BackColor = System.Drawing.Color.White
		Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_36, CType(36, Short))
		Me._ctlLabel_36.Location = New System.Drawing.Point(548, 82)
		Me._ctlLabel_36.Name = "_ctlLabel_36"
		Me._ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_36.Size = New System.Drawing.Size(25, 6)
		Me._ctlLabel_36.TabIndex = 37
		Me._ctlLabel_36.Text = "CLAIMS"
		Me._ctlLabel_37.AutoSize = True
		Me._ctlLabel_37.BackColor = System.Drawing.Color.White
		Me._ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_37.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_37, CType(37, Short))
		Me._ctlLabel_37.Location = New System.Drawing.Point(550, 89)
		Me._ctlLabel_37.Name = "_ctlLabel_37"
		Me._ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_37.Size = New System.Drawing.Size(20, 6)
		Me._ctlLabel_37.TabIndex = 38
		Me._ctlLabel_37.Text = "MADE"
		Me._ctlLabel_38.AutoSize = True
		Me._ctlLabel_38.BackColor = System.Drawing.Color.White
		Me._ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_38.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_38, CType(38, Short))
		Me._ctlLabel_38.Location = New System.Drawing.Point(602, 86)
		Me._ctlLabel_38.Name = "_ctlLabel_38"
		Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_38.Size = New System.Drawing.Size(44, 6)
		Me._ctlLabel_38.TabIndex = 39
		Me._ctlLabel_38.Text = "OCCURRENCE"
		Me._ctlLabel_39.AutoSize = True
		Me._ctlLabel_39.BackColor = System.Drawing.Color.White
		Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_39, CType(39, Short))
		Me._ctlLabel_39.Location = New System.Drawing.Point(673, 82)
		Me._ctlLabel_39.Name = "_ctlLabel_39"
		Me._ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_39.Size = New System.Drawing.Size(25, 6)
		Me._ctlLabel_39.TabIndex = 40
		Me._ctlLabel_39.Text = "CLAIMS"
		Me._ctlLabel_40.AutoSize = True
		Me._ctlLabel_40.BackColor = System.Drawing.Color.White
		Me._ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_40.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_40, CType(40, Short))
		Me._ctlLabel_40.Location = New System.Drawing.Point(675, 89)
		Me._ctlLabel_40.Name = "_ctlLabel_40"
		Me._ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_40.Size = New System.Drawing.Size(20, 6)
		Me._ctlLabel_40.TabIndex = 41
		Me._ctlLabel_40.Text = "MADE"
		Me._ctlLabel_41.AutoSize = True
		Me._ctlLabel_41.BackColor = System.Drawing.Color.White
		Me._ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_41.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_41, CType(41, Short))
		Me._ctlLabel_41.Location = New System.Drawing.Point(727, 86)
		Me._ctlLabel_41.Name = "_ctlLabel_41"
		Me._ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_41.Size = New System.Drawing.Size(44, 6)
		Me._ctlLabel_41.TabIndex = 42
		Me._ctlLabel_41.Text = "OCCURRENCE"
		Me._ctlLabel_42.AutoSize = True
		Me._ctlLabel_42.BackColor = System.Drawing.Color.White
		Me._ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_42, CType(42, Short))
		Me._ctlLabel_42.Location = New System.Drawing.Point(36, 101)
		Me._ctlLabel_42.Name = "_ctlLabel_42"
		Me._ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_42.Size = New System.Drawing.Size(56, 10)
		Me._ctlLabel_42.TabIndex = 43
		Me._ctlLabel_42.Text = "RETRO DATE"
		Me._ctlLabel_43.AutoSize = True
		Me._ctlLabel_43.BackColor = System.Drawing.Color.White
		Me._ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_43, CType(43, Short))
		Me._ctlLabel_43.Location = New System.Drawing.Point(64, 101)
		Me._ctlLabel_43.Name = "_ctlLabel_43"
		Me._ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_43.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_43.TabIndex = 44
		Me._ctlLabel_44.AutoSize = True
		Me._ctlLabel_44.BackColor = System.Drawing.Color.White
		Me._ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_44, CType(44, Short))
		Me._ctlLabel_44.Location = New System.Drawing.Point(36, 117)
		Me._ctlLabel_44.Name = "_ctlLabel_44"
		Me._ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_44.Size = New System.Drawing.Size(65, 10)
		Me._ctlLabel_44.TabIndex = 45
		Me._ctlLabel_44.Text = "EFF - EXP DATE"
		Me._ctlLabel_45.AutoSize = True
		Me._ctlLabel_45.BackColor = System.Drawing.Color.White
		Me._ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_45, CType(45, Short))
		Me._ctlLabel_45.Location = New System.Drawing.Point(49, 117)
		Me._ctlLabel_45.Name = "_ctlLabel_45"
		Me._ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_45.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_45.TabIndex = 46
		Me._ctlLabel_46.AutoSize = True
		Me._ctlLabel_46.BackColor = System.Drawing.Color.White
		Me._ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_46, CType(46, Short))
		Me._ctlLabel_46.Location = New System.Drawing.Point(52, 117)
		Me._ctlLabel_46.Name = "_ctlLabel_46"
		Me._ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_46.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_46.TabIndex = 47
		Me._ctlLabel_47.AutoSize = True
		Me._ctlLabel_47.BackColor = System.Drawing.Color.White
		Me._ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_47, CType(47, Short))
		Me._ctlLabel_47.Location = New System.Drawing.Point(69, 117)
		Me._ctlLabel_47.Name = "_ctlLabel_47"
		Me._ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_47.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_47.TabIndex = 48
		Me._ctlLabel_48.AutoSize = True
		Me._ctlLabel_48.BackColor = System.Drawing.Color.White
		Me._ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_48, CType(48, Short))
		Me._ctlLabel_48.Location = New System.Drawing.Point(18, 124)
		Me._ctlLabel_48.Name = "_ctlLabel_48"
		Me._ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_48.Size = New System.Drawing.Size(11, 10)
		Me._ctlLabel_48.TabIndex = 49
		Me._ctlLabel_48.Text = "G"
		Me._ctlLabel_49.AutoSize = True
		Me._ctlLabel_49.BackColor = System.Drawing.Color.White
		Me._ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_49, CType(49, Short))
		Me._ctlLabel_49.Location = New System.Drawing.Point(19, 133)
		Me._ctlLabel_49.Name = "_ctlLabel_49"
		Me._ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_49.Size = New System.Drawing.Size(10, 10)
		Me._ctlLabel_49.TabIndex = 50
		Me._ctlLabel_49.Text = "E"
		Me._ctlLabel_50.AutoSize = True
		Me._ctlLabel_50.BackColor = System.Drawing.Color.White
		Me._ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_50, CType(50, Short))
		Me._ctlLabel_50.Location = New System.Drawing.Point(45, 133)
		Me._ctlLabel_50.Name = "_ctlLabel_50"
		Me._ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_50.Size = New System.Drawing.Size(93, 10)
		Me._ctlLabel_50.TabIndex = 51
		Me._ctlLabel_50.Text = "GENERAL AGGREGATE"
		Me._ctlLabel_51.AutoSize = True
		Me._ctlLabel_51.BackColor = System.Drawing.Color.White
		Me._ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_51, CType(51, Short))
		Me._ctlLabel_51.Location = New System.Drawing.Point(83, 133)
		Me._ctlLabel_51.Name = "_ctlLabel_51"
		Me._ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_51.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_51.TabIndex = 52
		Me._ctlLabel_52.AutoSize = True
		Me._ctlLabel_52.BackColor = System.Drawing.Color.White
		Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_52, CType(52, Short))
		Me._ctlLabel_52.Location = New System.Drawing.Point(18, 140)
		Me._ctlLabel_52.Name = "_ctlLabel_52"
		Me._ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_52.Size = New System.Drawing.Size(11, 10)
		Me._ctlLabel_52.TabIndex = 53
		Me._ctlLabel_52.Text = "N"
		Me._ctlLabel_53.AutoSize = True
		Me._ctlLabel_53.BackColor = System.Drawing.Color.White
		Me._ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_53.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_53, CType(53, Short))
		Me._ctlLabel_53.Location = New System.Drawing.Point(45, 144)
		Me._ctlLabel_53.Name = "_ctlLabel_53"
		Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_53.Size = New System.Drawing.Size(89, 10)
		Me._ctlLabel_53.TabIndex = 54
		Me._ctlLabel_53.Text = "PRODUCTS COMP OP"
		Me._ctlLabel_54.AutoSize = True
		Me._ctlLabel_54.BackColor = System.Drawing.Color.White
		Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_54, CType(54, Short))
		Me._ctlLabel_54.Location = New System.Drawing.Point(91, 144)
		Me._ctlLabel_54.Name = "_ctlLabel_54"
		Me._ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_54.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_54.TabIndex = 55
		Me._ctlLabel_55.AutoSize = True
		Me._ctlLabel_55.BackColor = System.Drawing.Color.White
		Me._ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_55.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_55, CType(55, Short))
		Me._ctlLabel_55.Location = New System.Drawing.Point(118, 144)
		Me._ctlLabel_55.Name = "_ctlLabel_55"
		Me._ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_55.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_55.TabIndex = 56
		Me._ctlLabel_56.AutoSize = True
		Me._ctlLabel_56.BackColor = System.Drawing.Color.White
		Me._ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_56, CType(56, Short))
		Me._ctlLabel_56.Location = New System.Drawing.Point(9, 152)
		Me._ctlLabel_56.Name = "_ctlLabel_56"
		Me._ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_56.Size = New System.Drawing.Size(11, 10)
		Me._ctlLabel_56.TabIndex = 57
		Me._ctlLabel_56.Text = "C"
		Me._ctlLabel_57.AutoSize = True
		Me._ctlLabel_57.BackColor = System.Drawing.Color.White
		Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_57, CType(57, Short))
		Me._ctlLabel_57.Location = New System.Drawing.Point(19, 148)
		Me._ctlLabel_57.Name = "_ctlLabel_57"
		Me._ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_57.Size = New System.Drawing.Size(10, 10)
		Me._ctlLabel_57.TabIndex = 58
		Me._ctlLabel_57.Text = "E"
		Me._ctlLabel_58.AutoSize = True
		Me._ctlLabel_58.BackColor = System.Drawing.Color.White
		Me._ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_58, CType(58, Short))
		Me._ctlLabel_58.Location = New System.Drawing.Point(45, 151)
		Me._ctlLabel_58.Name = "_ctlLabel_58"
		Me._ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_58.Size = New System.Drawing.Size(54, 10)
		Me._ctlLabel_58.TabIndex = 59
		Me._ctlLabel_58.Text = "AGGREGATE"
		Me._ctlLabel_59.AutoSize = True
		Me._ctlLabel_59.BackColor = System.Drawing.Color.White
		Me._ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_59, CType(59, Short))
		Me._ctlLabel_59.Location = New System.Drawing.Point(8, 159)
		Me._ctlLabel_59.Name = "_ctlLabel_59"
		Me._ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_59.Size = New System.Drawing.Size(11, 10)
		Me._ctlLabel_59.TabIndex = 60
		Me._ctlLabel_59.Text = "O"
		Me._ctlLabel_60.AutoSize = True
		Me._ctlLabel_60.BackColor = System.Drawing.Color.White
		Me._ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_60.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_60, CType(60, Short))
		Me._ctlLabel_60.Location = New System.Drawing.Point(19, 157)
		Me._ctlLabel_60.Name = "_ctlLabel_60"
		Me._ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_60.Size = New System.Drawing.Size(11, 10)
		Me._ctlLabel_60.TabIndex = 61
		Me._ctlLabel_60.Text = "R"
		Me._ctlLabel_61.AutoSize = True
		Me._ctlLabel_61.BackColor = System.Drawing.Color.White
		Me._ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_61.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_61, CType(61, Short))
		Me._ctlLabel_61.Location = New System.Drawing.Point(8, 168)
		Me._ctlLabel_61.Name = "_ctlLabel_61"
		Me._ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_61.Size = New System.Drawing.Size(12, 10)
		Me._ctlLabel_61.TabIndex = 62
		Me._ctlLabel_61.Text = "M"
		Me._ctlLabel_62.AutoSize = True
		Me._ctlLabel_62.BackColor = System.Drawing.Color.White
		Me._ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_62.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_62, CType(62, Short))
		Me._ctlLabel_62.Location = New System.Drawing.Point(18, 164)
		Me._ctlLabel_62.Name = "_ctlLabel_62"
		Me._ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_62.Size = New System.Drawing.Size(10, 10)
		Me._ctlLabel_62.TabIndex = 63
		Me._ctlLabel_62.Text = "A"
		Me._ctlLabel_63.AutoSize = True
		Me._ctlLabel_63.BackColor = System.Drawing.Color.White
		Me._ctlLabel_63.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_63.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_63, CType(63, Short))
		Me._ctlLabel_63.Location = New System.Drawing.Point(45, 165)
		Me._ctlLabel_63.Name = "_ctlLabel_63"
		Me._ctlLabel_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_63.Size = New System.Drawing.Size(86, 10)
		Me._ctlLabel_63.TabIndex = 64
		Me._ctlLabel_63.Text = "PERSONAL && ADV INJ"
		Me._ctlLabel_64.AutoSize = True
		Me._ctlLabel_64.BackColor = System.Drawing.Color.White
		Me._ctlLabel_64.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_64.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_64, CType(64, Short))
		Me._ctlLabel_64.Location = New System.Drawing.Point(89, 165)
		Me._ctlLabel_64.Name = "_ctlLabel_64"
		Me._ctlLabel_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_64.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_64.TabIndex = 65
		Me._ctlLabel_65.AutoSize = True
		Me._ctlLabel_65.BackColor = System.Drawing.Color.White
		Me._ctlLabel_65.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_65.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_65, CType(65, Short))
		Me._ctlLabel_65.Location = New System.Drawing.Point(98, 165)
		Me._ctlLabel_65.Name = "_ctlLabel_65"
		Me._ctlLabel_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_65.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_65.TabIndex = 66
		Me._ctlLabel_66.AutoSize = True
		Me._ctlLabel_66.BackColor = System.Drawing.Color.White
		Me._ctlLabel_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_66.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_66, CType(66, Short))
		Me._ctlLabel_66.Location = New System.Drawing.Point(117, 165)
		Me._ctlLabel_66.Name = "_ctlLabel_66"
		Me._ctlLabel_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_66.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_66.TabIndex = 67
		Me._ctlLabel_67.AutoSize = True
		Me._ctlLabel_67.BackColor = System.Drawing.Color.White
		Me._ctlLabel_67.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_67.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_67, CType(67, Short))
		Me._ctlLabel_67.Location = New System.Drawing.Point(8, 176)
		Me._ctlLabel_67.Name = "_ctlLabel_67"
		Me._ctlLabel_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_67.Size = New System.Drawing.Size(12, 10)
		Me._ctlLabel_67.TabIndex = 68
		Me._ctlLabel_67.Text = "M"
		Me._ctlLabel_68.AutoSize = True
		Me._ctlLabel_68.BackColor = System.Drawing.Color.White
		Me._ctlLabel_68.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_68.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_68, CType(68, Short))
		Me._ctlLabel_68.Location = New System.Drawing.Point(19, 172)
		Me._ctlLabel_68.Name = "_ctlLabel_68"
		Me._ctlLabel_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_68.Size = New System.Drawing.Size(9, 10)
		Me._ctlLabel_68.TabIndex = 69
		Me._ctlLabel_68.Text = "L"
		Me._ctlLabel_69.AutoSize = True
		Me._ctlLabel_69.BackColor = System.Drawing.Color.White
		Me._ctlLabel_69.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_69.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_69.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_69, CType(69, Short))
		Me._ctlLabel_69.Location = New System.Drawing.Point(9, 183)
		Me._ctlLabel_69.Name = "_ctlLabel_69"
		Me._ctlLabel_69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_69.Size = New System.Drawing.Size(10, 10)
		Me._ctlLabel_69.TabIndex = 70
		Me._ctlLabel_69.Text = "E"
		Me._ctlLabel_70.AutoSize = True
		Me._ctlLabel_70.BackColor = System.Drawing.Color.White
		Me._ctlLabel_70.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_70.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_70, CType(70, Short))
		Me._ctlLabel_70.Location = New System.Drawing.Point(19, 187)
		Me._ctlLabel_70.Name = "_ctlLabel_70"
		Me._ctlLabel_70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_70.Size = New System.Drawing.Size(9, 10)
		Me._ctlLabel_70.TabIndex = 71
		Me._ctlLabel_70.Text = "L"
		Me._ctlLabel_71.AutoSize = True
		Me._ctlLabel_71.BackColor = System.Drawing.Color.White
		Me._ctlLabel_71.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_71.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_71, CType(71, Short))
		Me._ctlLabel_71.Location = New System.Drawing.Point(45, 181)
		Me._ctlLabel_71.Name = "_ctlLabel_71"
		Me._ctlLabel_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_71.Size = New System.Drawing.Size(87, 10)
		Me._ctlLabel_71.TabIndex = 72
		Me._ctlLabel_71.Text = "EACH OCCURRENCE"
		Me._ctlLabel_72.AutoSize = True
		Me._ctlLabel_72.BackColor = System.Drawing.Color.White
		Me._ctlLabel_72.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_72.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_72, CType(72, Short))
		Me._ctlLabel_72.Location = New System.Drawing.Point(69, 181)
		Me._ctlLabel_72.Name = "_ctlLabel_72"
		Me._ctlLabel_72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_72.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_72.TabIndex = 73
		Me._ctlLabel_73.AutoSize = True
		Me._ctlLabel_73.BackColor = System.Drawing.Color.White
		Me._ctlLabel_73.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_73.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_73, CType(73, Short))
		Me._ctlLabel_73.Location = New System.Drawing.Point(9, 192)
		Me._ctlLabel_73.Name = "_ctlLabel_73"
		Me._ctlLabel_73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_73.Size = New System.Drawing.Size(11, 10)
		Me._ctlLabel_73.TabIndex = 74
		Me._ctlLabel_73.Text = "R"
		Me._ctlLabel_74.AutoSize = True
		Me._ctlLabel_74.BackColor = System.Drawing.Color.White
		Me._ctlLabel_74.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_74.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_74.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_74, CType(74, Short))
		Me._ctlLabel_74.Location = New System.Drawing.Point(20, 194)
		Me._ctlLabel_74.Name = "_ctlLabel_74"
		Me._ctlLabel_74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_74.Size = New System.Drawing.Size(7, 10)
		Me._ctlLabel_74.TabIndex = 75
		Me._ctlLabel_74.Text = "I"
		Me._ctlLabel_75.AutoSize = True
		Me._ctlLabel_75.BackColor = System.Drawing.Color.White
		Me._ctlLabel_75.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_75.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_75.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_75, CType(75, Short))
		Me._ctlLabel_75.Location = New System.Drawing.Point(33, 191)
		Me._ctlLabel_75.Name = "_ctlLabel_75"
		Me._ctlLabel_75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_75.Size = New System.Drawing.Size(9, 10)
		Me._ctlLabel_75.TabIndex = 76
		Me._ctlLabel_75.Text = "L"
		Me._ctlLabel_76.AutoSize = True
		Me._ctlLabel_76.BackColor = System.Drawing.Color.White
		Me._ctlLabel_76.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_76.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region 
End Class
