Partial Class frmGarageP1
    Inherits frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        ctlLine.SetIndex(_ctlLine_378, CType(378, Short))
        _ctlLine_378.Location = New System.Drawing.Point(428, 890)
        _ctlLine_378.Name = "_ctlLine_378"
        _ctlLine_378.Size = New System.Drawing.Size(1, 33)
        _ctlLine_378.TabIndex = 1087
        _ctlLine_379.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_379, CType(379, Short))
        _ctlLine_379.Location = New System.Drawing.Point(457, 890)
        _ctlLine_379.Name = "_ctlLine_379"
        _ctlLine_379.Size = New System.Drawing.Size(1, 33)
        _ctlLine_379.TabIndex = 1088
        _ctlLine_380.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_380, CType(380, Short))
        _ctlLine_380.Location = New System.Drawing.Point(486, 890)
        _ctlLine_380.Name = "_ctlLine_380"
        _ctlLine_380.Size = New System.Drawing.Size(1, 33)
        _ctlLine_380.TabIndex = 1089
        _ctlLine_381.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_381, CType(381, Short))
        _ctlLine_381.Location = New System.Drawing.Point(611, 890)
        _ctlLine_381.Name = "_ctlLine_381"
        _ctlLine_381.Size = New System.Drawing.Size(1, 33)
        _ctlLine_381.TabIndex = 1090
        _ctlLine_382.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_382, CType(382, Short))
        _ctlLine_382.Location = New System.Drawing.Point(639, 890)
        _ctlLine_382.Name = "_ctlLine_382"
        _ctlLine_382.Size = New System.Drawing.Size(1, 33)
        _ctlLine_382.TabIndex = 1091
        _ctlLine_383.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_383, CType(383, Short))
        _ctlLine_383.Location = New System.Drawing.Point(697, 890)
        _ctlLine_383.Name = "_ctlLine_383"
        _ctlLine_383.Size = New System.Drawing.Size(1, 33)
        _ctlLine_383.TabIndex = 1092
        _ctlLine_384.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_384, CType(384, Short))
        _ctlLine_384.Location = New System.Drawing.Point(735, 890)
        _ctlLine_384.Name = "_ctlLine_384"
        _ctlLine_384.Size = New System.Drawing.Size(1, 33)
        _ctlLine_384.TabIndex = 1093
        _ctlLine_385.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_385, CType(385, Short))
        _ctlLine_385.Location = New System.Drawing.Point(1, 922)
        _ctlLine_385.Name = "_ctlLine_385"
        _ctlLine_385.Size = New System.Drawing.Size(768, 1)
        _ctlLine_385.TabIndex = 1094
        _ctlLine_386.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_386, CType(386, Short))
        _ctlLine_386.Location = New System.Drawing.Point(35, 922)
        _ctlLine_386.Name = "_ctlLine_386"
        _ctlLine_386.Size = New System.Drawing.Size(1, 32)
        _ctlLine_386.TabIndex = 1095
        _ctlLine_387.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_387, CType(387, Short))
        _ctlLine_387.Location = New System.Drawing.Point(294, 922)
        _ctlLine_387.Name = "_ctlLine_387"
        _ctlLine_387.Size = New System.Drawing.Size(1, 32)
        _ctlLine_387.TabIndex = 1096
        _ctlLine_388.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_388, CType(388, Short))
        _ctlLine_388.Location = New System.Drawing.Point(313, 922)
        _ctlLine_388.Name = "_ctlLine_388"
        _ctlLine_388.Size = New System.Drawing.Size(1, 32)
        _ctlLine_388.TabIndex = 1097
        _ctlLine_389.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_389, CType(389, Short))
        _ctlLine_389.Location = New System.Drawing.Point(342, 922)
        _ctlLine_389.Name = "_ctlLine_389"
        _ctlLine_389.Size = New System.Drawing.Size(1, 32)
        _ctlLine_389.TabIndex = 1098
        _ctlLine_390.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_390, CType(390, Short))
        _ctlLine_390.Location = New System.Drawing.Point(428, 922)
        _ctlLine_390.Name = "_ctlLine_390"
        _ctlLine_390.Size = New System.Drawing.Size(1, 32)
        _ctlLine_390.TabIndex = 1099
        _ctlLine_391.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_391, CType(391, Short))
        _ctlLine_391.Location = New System.Drawing.Point(457, 922)
        _ctlLine_391.Name = "_ctlLine_391"
        _ctlLine_391.Size = New System.Drawing.Size(1, 32)
        _ctlLine_391.TabIndex = 1100
        _ctlLine_392.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_392, CType(392, Short))
        _ctlLine_392.Location = New System.Drawing.Point(486, 922)
        _ctlLine_392.Name = "_ctlLine_392"
        _ctlLine_392.Size = New System.Drawing.Size(1, 32)
        _ctlLine_392.TabIndex = 1101
        _ctlLine_393.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_393, CType(393, Short))
        _ctlLine_393.Location = New System.Drawing.Point(611, 922)
        _ctlLine_393.Name = "_ctlLine_393"
        _ctlLine_393.Size = New System.Drawing.Size(1, 32)
        _ctlLine_393.TabIndex = 1102
        _ctlLine_394.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_394, CType(394, Short))
        _ctlLine_394.Location = New System.Drawing.Point(639, 922)
        _ctlLine_394.Name = "_ctlLine_394"
        _ctlLine_394.Size = New System.Drawing.Size(1, 32)
        _ctlLine_394.TabIndex = 1103
        _ctlLine_395.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_395, CType(395, Short))
        _ctlLine_395.Location = New System.Drawing.Point(697, 922)
        _ctlLine_395.Name = "_ctlLine_395"
        _ctlLine_395.Size = New System.Drawing.Size(1, 32)
        _ctlLine_395.TabIndex = 1104
        _ctlLine_396.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_396, CType(396, Short))
        _ctlLine_396.Location = New System.Drawing.Point(735, 922)
        _ctlLine_396.Name = "_ctlLine_396"
        _ctlLine_396.Size = New System.Drawing.Size(1, 32)
        _ctlLine_396.TabIndex = 1105
        _ctlLine_397.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_397, CType(397, Short))
        _ctlLine_397.Location = New System.Drawing.Point(1, 954)
        _ctlLine_397.Name = "_ctlLine_397"
        _ctlLine_397.Size = New System.Drawing.Size(768, 1)
        _ctlLine_397.TabIndex = 1106
        _ctlLine_398.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_398, CType(398, Short))
        _ctlLine_398.Location = New System.Drawing.Point(35, 954)
        _ctlLine_398.Name = "_ctlLine_398"
        _ctlLine_398.Size = New System.Drawing.Size(1, 32)
        _ctlLine_398.TabIndex = 1107
        _ctlLine_399.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_399, CType(399, Short))
        _ctlLine_399.Location = New System.Drawing.Point(294, 954)
        _ctlLine_399.Name = "_ctlLine_399"
        _ctlLine_399.Size = New System.Drawing.Size(1, 32)
        _ctlLine_399.TabIndex = 1108
        _ctlLine_400.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_400, CType(400, Short))
        _ctlLine_400.Location = New System.Drawing.Point(313, 954)
        _ctlLine_400.Name = "_ctlLine_400"
        _ctlLine_400.Size = New System.Drawing.Size(1, 32)
        _ctlLine_400.TabIndex = 1109
        _ctlLine_401.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_401, CType(401, Short))
        _ctlLine_401.Location = New System.Drawing.Point(342, 954)
        _ctlLine_401.Name = "_ctlLine_401"
        _ctlLine_401.Size = New System.Drawing.Size(1, 32)
        _ctlLine_401.TabIndex = 1110
        _ctlLine_402.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_402, CType(402, Short))
        _ctlLine_402.Location = New System.Drawing.Point(428, 954)
        _ctlLine_402.Name = "_ctlLine_402"
        _ctlLine_402.Size = New System.Drawing.Size(1, 32)
        _ctlLine_402.TabIndex = 1111
        _ctlLine_403.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_403, CType(403, Short))
        _ctlLine_403.Location = New System.Drawing.Point(457, 954)
        _ctlLine_403.Name = "_ctlLine_403"
        _ctlLine_403.Size = New System.Drawing.Size(1, 32)
        _ctlLine_403.TabIndex = 1112
        _ctlLine_404.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_404, CType(404, Short))
        _ctlLine_404.Location = New System.Drawing.Point(486, 954)
        _ctlLine_404.Name = "_ctlLine_404"
        _ctlLine_404.Size = New System.Drawing.Size(1, 32)
        _ctlLine_404.TabIndex = 1113
        _ctlLine_405.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_405, CType(405, Short))
        _ctlLine_405.Location = New System.Drawing.Point(611, 954)
        _ctlLine_405.Name = "_ctlLine_405"
        _ctlLine_405.Size = New System.Drawing.Size(1, 32)
        _ctlLine_405.TabIndex = 1114
        _ctlLine_406.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_406, CType(406, Short))
        _ctlLine_406.Location = New System.Drawing.Point(639, 954)
        _ctlLine_406.Name = "_ctlLine_406"
        _ctlLine_406.Size = New System.Drawing.Size(1, 32)
        _ctlLine_406.TabIndex = 1115
        _ctlLine_407.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_407, CType(407, Short))
        _ctlLine_407.Location = New System.Drawing.Point(697, 954)
        _ctlLine_407.Name = "_ctlLine_407"
        _ctlLine_407.Size = New System.Drawing.Size(1, 32)
        _ctlLine_407.TabIndex = 1116
        _ctlLine_408.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_408, CType(408, Short))
        _ctlLine_408.Location = New System.Drawing.Point(735, 954)
        _ctlLine_408.Name = "_ctlLine_408"
        _ctlLine_408.Size = New System.Drawing.Size(1, 32)
        _ctlLine_408.TabIndex = 1117
        _ctlLine_409.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_409, CType(409, Short))
        _ctlLine_409.Location = New System.Drawing.Point(1, 986)
        _ctlLine_409.Name = "_ctlLine_409"
        _ctlLine_409.Size = New System.Drawing.Size(768, 1)
        _ctlLine_409.TabIndex = 1118
        _ctlLabel_1.AutoSize = True
        _ctlLabel_1.BackColor = System.Drawing.Color.White
        _ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_1, CType(1, Short))
        _ctlLabel_1.Location = New System.Drawing.Point(17, 10)
        _ctlLabel_1.Name = "_ctlLabel_1"
        _ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_1.Size = New System.Drawing.Size(86, 24)
        _ctlLabel_1.TabIndex = 0
        _ctlLabel_1.Text = "ACORD"
        _ctlLabel_1.Visible = False
        _ctlLabel_2.AutoSize = True
        _ctlLabel_2.BackColor = System.Drawing.Color.White
        _ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_2.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_2, CType(2, Short))
        _ctlLabel_2.Location = New System.Drawing.Point(204, 10)
        _ctlLabel_2.Name = "_ctlLabel_2"
        _ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_2.Size = New System.Drawing.Size(375, 25)
        _ctlLabel_2.TabIndex = 1
        _ctlLabel_2.Text = "GARAGE AND DEALERS SECTION"
        _ctlLabel_3.AutoSize = True
        _ctlLabel_3.BackColor = System.Drawing.Color.White
        _ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_3.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_3, CType(3, Short))
        _ctlLabel_3.Location = New System.Drawing.Point(305, 10)
        _ctlLabel_3.Name = "_ctlLabel_3"
        _ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_3.Size = New System.Drawing.Size(0, 25)
        _ctlLabel_3.TabIndex = 2
        _ctlLabel_4.AutoSize = True
        _ctlLabel_4.BackColor = System.Drawing.Color.White
        _ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_4.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_4, CType(4, Short))
        _ctlLabel_4.Location = New System.Drawing.Point(361, 10)
        _ctlLabel_4.Name = "_ctlLabel_4"
        _ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_4.Size = New System.Drawing.Size(0, 25)
        _ctlLabel_4.TabIndex = 3
        _ctlLabel_5.AutoSize = True
        _ctlLabel_5.BackColor = System.Drawing.Color.White
        _ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_5.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_5, CType(5, Short))
        _ctlLabel_5.Location = New System.Drawing.Point(475, 10)
        _ctlLabel_5.Name = "_ctlLabel_5"
        _ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_5.Size = New System.Drawing.Size(0, 25)
        _ctlLabel_5.TabIndex = 4
        _ctlLabel_6.AutoSize = True
        _ctlLabel_6.BackColor = System.Drawing.Color.White
        _ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_6, CType(6, Short))
        _ctlLabel_6.Location = New System.Drawing.Point(671, 11)
        _ctlLabel_6.Name = "_ctlLabel_6"
        _ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_6.Size = New System.Drawing.Size(94, 10)
        _ctlLabel_6.TabIndex = 5
        _ctlLabel_6.Text = "DATE( MM / DD / YYYY )"
        _ctlLabel_7.AutoSize = True
        _ctlLabel_7.BackColor = System.Drawing.Color.White
        _ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_7, CType(7, Short))
        _ctlLabel_7.Location = New System.Drawing.Point(694, 11)
        _ctlLabel_7.Name = "_ctlLabel_7"
        _ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_7.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_7.TabIndex = 6
        _ctlLabel_8.AutoSize = True
        _ctlLabel_8.BackColor = System.Drawing.Color.White
        _ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_8, CType(8, Short))
        _ctlLabel_8.Location = New System.Drawing.Point(697, 11)
        _ctlLabel_8.Name = "_ctlLabel_8"
        _ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_8.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_8.TabIndex = 7
        _ctlLabel_9.AutoSize = True
        _ctlLabel_9.BackColor = System.Drawing.Color.White
        _ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_9, CType(9, Short))
        _ctlLabel_9.Location = New System.Drawing.Point(711, 11)
        _ctlLabel_9.Name = "_ctlLabel_9"
        _ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_9.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_9.TabIndex = 8
        _ctlLabel_10.AutoSize = True
        _ctlLabel_10.BackColor = System.Drawing.Color.White
        _ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_10, CType(10, Short))
        _ctlLabel_10.Location = New System.Drawing.Point(713, 11)
        _ctlLabel_10.Name = "_ctlLabel_10"
        _ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_10.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_10.TabIndex = 9
        _ctlLabel_11.AutoSize = True
        _ctlLabel_11.BackColor = System.Drawing.Color.White
        _ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_11, CType(11, Short))
        _ctlLabel_11.Location = New System.Drawing.Point(725, 11)
        _ctlLabel_11.Name = "_ctlLabel_11"
        _ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_11.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_11.TabIndex = 10
        _ctlLabel_12.AutoSize = True
        _ctlLabel_12.BackColor = System.Drawing.Color.White
        _ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_12, CType(12, Short))
        _ctlLabel_12.Location = New System.Drawing.Point(727, 11)
        _ctlLabel_12.Name = "_ctlLabel_12"
        _ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_12.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_12.TabIndex = 11
        _ctlLabel_13.AutoSize = True
        _ctlLabel_13.BackColor = System.Drawing.Color.White
        _ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
        _ctlLabel_13.Location = New System.Drawing.Point(749, 11)
        _ctlLabel_13.Name = "_ctlLabel_13"
        _ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_13.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_13.TabIndex = 12
        _ctlLabel_14.AutoSize = True
        _ctlLabel_14.BackColor = System.Drawing.Color.White
        _ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_14.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
        _ctlLabel_14.Location = New System.Drawing.Point(92, 29)
        _ctlLabel_14.Name = "_ctlLabel_14"
        _ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_14.Size = New System.Drawing.Size(12, 6)
        _ctlLabel_14.TabIndex = 13
        _ctlLabel_14.Text = "TM"
        _ctlLabel_14.Visible = False
        _ctlLabel_15.AutoSize = True
        _ctlLabel_15.BackColor = System.Drawing.Color.White
        _ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
        _ctlLabel_15.Location = New System.Drawing.Point(6, 42)
        _ctlLabel_15.Name = "_ctlLabel_15"
        _ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_15.Size = New System.Drawing.Size(38, 10)
        _ctlLabel_15.TabIndex = 14
        _ctlLabel_15.Text = "AGENCY"
        _ctlLabel_16.AutoSize = True
        _ctlLabel_16.BackColor = System.Drawing.Color.White
        _ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
        _ctlLabel_16.Location = New System.Drawing.Point(68, 40)
        _ctlLabel_16.Name = "_ctlLabel_16"
        _ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_16.Size = New System.Drawing.Size(33, 10)
        _ctlLabel_16.TabIndex = 15
        _ctlLabel_16.Text = "PHONE"
        _ctlLabel_17.AutoSize = True
        _ctlLabel_17.BackColor = System.Drawing.Color.White
        _ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_17, CType(17, Short))
        _ctlLabel_17.Location = New System.Drawing.Point(308, 42)
        _ctlLabel_17.Name = "_ctlLabel_17"
        _ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_17.Size = New System.Drawing.Size(48, 10)
        _ctlLabel_17.TabIndex = 16
        _ctlLabel_17.Text = "APPLICANT"
        _ctlLabel_18.AutoSize = True
        _ctlLabel_18.BackColor = System.Drawing.Color.White
        _ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_18, CType(18, Short))
        _ctlLabel_18.Location = New System.Drawing.Point(68, 48)
        _ctlLabel_18.Name = "_ctlLabel_18"
        _ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_18.Size = New System.Drawing.Size(54, 10)
        _ctlLabel_18.TabIndex = 17
        _ctlLabel_18.Text = "(A/C, No, Ext):"
        _ctlLabel_19.AutoSize = True
        _ctlLabel_19.BackColor = System.Drawing.Color.White
        _ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_19, CType(19, Short))
        _ctlLabel_19.Location = New System.Drawing.Point(71, 48)
        _ctlLabel_19.Name = "_ctlLabel_19"
        _ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_19.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_19.TabIndex = 18
        _ctlLabel_20.AutoSize = True
        _ctlLabel_20.BackColor = System.Drawing.Color.White
        _ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_20, CType(20, Short))
        _ctlLabel_20.Location = New System.Drawing.Point(77, 48)
        _ctlLabel_20.Name = "_ctlLabel_20"
        _ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_20.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_20.TabIndex = 19
        _ctlLabel_21.AutoSize = True
        _ctlLabel_21.BackColor = System.Drawing.Color.White
        _ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_21, CType(21, Short))
        _ctlLabel_21.Location = New System.Drawing.Point(79, 48)
        _ctlLabel_21.Name = "_ctlLabel_21"
        _ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_21.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_21.TabIndex = 20
        _ctlLabel_22.AutoSize = True
        _ctlLabel_22.BackColor = System.Drawing.Color.White
        _ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_22, CType(22, Short))
        _ctlLabel_22.Location = New System.Drawing.Point(84, 48)
        _ctlLabel_22.Name = "_ctlLabel_22"
        _ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_22.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_22.TabIndex = 21
        _ctlLabel_23.AutoSize = True
        _ctlLabel_23.BackColor = System.Drawing.Color.White
        _ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_23, CType(23, Short))
        _ctlLabel_23.Location = New System.Drawing.Point(90, 48)
        _ctlLabel_23.Name = "_ctlLabel_23"
        _ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_23.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_23.TabIndex = 22
        _ctlLabel_24.AutoSize = True
        _ctlLabel_24.BackColor = System.Drawing.Color.White
        _ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_24, CType(24, Short))
        _ctlLabel_24.Location = New System.Drawing.Point(100, 48)
        _ctlLabel_24.Name = "_ctlLabel_24"
        _ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_24.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_24.TabIndex = 23
        _ctlLabel_25.AutoSize = True
        _ctlLabel_25.BackColor = System.Drawing.Color.White
        _ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_25, CType(25, Short))
        _ctlLabel_25.Location = New System.Drawing.Point(105, 48)
        _ctlLabel_25.Name = "_ctlLabel_25"
        _ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_25.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_25.TabIndex = 24
        _ctlLabel_26.AutoSize = True
        _ctlLabel_26.BackColor = System.Drawing.Color.White
        _ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_26, CType(26, Short))
        _ctlLabel_26.Location = New System.Drawing.Point(117, 48)
        _ctlLabel_26.Name = "_ctlLabel_26"
        _ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_26.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_26.TabIndex = 25
        _ctlLabel_27.AutoSize = True
        _ctlLabel_27.BackColor = System.Drawing.Color.White
        _ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_27, CType(27, Short))
        _ctlLabel_27.Location = New System.Drawing.Point(119, 48)
        _ctlLabel_27.Name = "_ctlLabel_27"
        _ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_27.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_27.TabIndex = 26
        _ctlLabel_28.AutoSize = True
        _ctlLabel_28.BackColor = System.Drawing.Color.White
        _ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_28, CType(28, Short))
        _ctlLabel_28.Location = New System.Drawing.Point(308, 52)
        _ctlLabel_28.Name = "_ctlLabel_28"
        _ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_28.Size = New System.Drawing.Size(26, 10)
        _ctlLabel_28.TabIndex = 27
        _ctlLabel_28.Text = "( First"
        _ctlLabel_29.AutoSize = True
        _ctlLabel_29.BackColor = System.Drawing.Color.White
        _ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_29, CType(29, Short))
        _ctlLabel_29.Location = New System.Drawing.Point(311, 52)
        _ctlLabel_29.Name = "_ctlLabel_29"
        _ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_29.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_29.TabIndex = 28
        _ctlLabel_30.AutoSize = True
        _ctlLabel_30.BackColor = System.Drawing.Color.White
        _ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_30, CType(30, Short))
        _ctlLabel_30.Location = New System.Drawing.Point(68, 56)
        _ctlLabel_30.Name = "_ctlLabel_30"
        _ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_30.Size = New System.Drawing.Size(20, 10)
        _ctlLabel_30.TabIndex = 29
        _ctlLabel_30.Text = "FAX"
        _ctlLabel_31.AutoSize = True
        _ctlLabel_31.BackColor = System.Drawing.Color.White
        _ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_31, CType(31, Short))
        _ctlLabel_31.Location = New System.Drawing.Point(68, 64)
        _ctlLabel_31.Name = "_ctlLabel_31"
        _ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_31.Size = New System.Drawing.Size(52, 10)
        _ctlLabel_31.TabIndex = 30
        _ctlLabel_31.Text = "( A / C , No ) :"
        _ctlLabel_32.AutoSize = True
        _ctlLabel_32.BackColor = System.Drawing.Color.White
        _ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_32, CType(32, Short))
        _ctlLabel_32.Location = New System.Drawing.Point(71, 64)
        _ctlLabel_32.Name = "_ctlLabel_32"
        _ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_32.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_32.TabIndex = 31
        _ctlLabel_33.AutoSize = True
        _ctlLabel_33.BackColor = System.Drawing.Color.White
        _ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_33, CType(33, Short))
        _ctlLabel_33.Location = New System.Drawing.Point(77, 64)
        _ctlLabel_33.Name = "_ctlLabel_33"
        _ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_33.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_33.TabIndex = 32
        _ctlLabel_34.AutoSize = True
        _ctlLabel_34.BackColor = System.Drawing.Color.White
        _ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_34, CType(34, Short))
        _ctlLabel_34.Location = New System.Drawing.Point(79, 64)
        _ctlLabel_34.Name = "_ctlLabel_34"
        _ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_34.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_34.TabIndex = 33
        _ctlLabel_35.AutoSize = True
        _ctlLabel_35.BackColor = System.Drawing.Color.White
        _ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_35, CType(35, Short))
        _ctlLabel_35.Location = New System.Drawing.Point(84, 64)
        _ctlLabel_35.Name = "_ctlLabel_35"
        _ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_35.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_35.TabIndex = 34
        _ctlLabel_36.AutoSize = True
        _ctlLabel_36.BackColor = System.Drawing.Color.White
        _ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_36, CType(36, Short))
        _ctlLabel_36.Location = New System.Drawing.Point(90, 64)
        _ctlLabel_36.Name = "_ctlLabel_36"
        _ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_36.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_36.TabIndex = 35
        _ctlLabel_37.AutoSize = True
        _ctlLabel_37.BackColor = System.Drawing.Color.White
        _ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_37, CType(37, Short))
        _ctlLabel_37.Location = New System.Drawing.Point(100, 64)
        _ctlLabel_37.Name = "_ctlLabel_37"
        _ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_37.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_37.TabIndex = 36
        _ctlLabel_38.AutoSize = True
        _ctlLabel_38.BackColor = System.Drawing.Color.White
        _ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_38, CType(38, Short))
        _ctlLabel_38.Location = New System.Drawing.Point(102, 64)
        _ctlLabel_38.Name = "_ctlLabel_38"
        _ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_38.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_38.TabIndex = 37
        _ctlLabel_39.AutoSize = True
        _ctlLabel_39.BackColor = System.Drawing.Color.White
        _ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_39, CType(39, Short))
        _ctlLabel_39.Location = New System.Drawing.Point(308, 60)
        _ctlLabel_39.Name = "_ctlLabel_39"
        _ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_39.Size = New System.Drawing.Size(29, 10)
        _ctlLabel_39.TabIndex = 38
        _ctlLabel_39.Text = "Named"
        _ctlLabel_40.AutoSize = True
        _ctlLabel_40.BackColor = System.Drawing.Color.White
        _ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_40, CType(40, Short))
        _ctlLabel_40.Location = New System.Drawing.Point(308, 68)
        _ctlLabel_40.Name = "_ctlLabel_40"
        _ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_40.Size = New System.Drawing.Size(35, 10)
        _ctlLabel_40.TabIndex = 39
        _ctlLabel_40.Text = "Insured )"
        _ctlLabel_41.AutoSize = True
        _ctlLabel_41.BackColor = System.Drawing.Color.White
        _ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_41, CType(41, Short))
        _ctlLabel_41.Location = New System.Drawing.Point(335, 68)
        _ctlLabel_41.Name = "_ctlLabel_41"
        _ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_41.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_41.TabIndex = 40
        _ctlLabel_42.AutoSize = True
        _ctlLabel_42.BackColor = System.Drawing.Color.White
        _ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_42, CType(42, Short))
        _ctlLabel_42.Location = New System.Drawing.Point(315, 90)
        _ctlLabel_42.Name = "_ctlLabel_42"
        _ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_42.Size = New System.Drawing.Size(71, 10)
        _ctlLabel_42.TabIndex = 41
        _ctlLabel_42.Text = "EFFECTIVE DATE"
        _ctlLabel_43.AutoSize = True
        _ctlLabel_43.BackColor = System.Drawing.Color.White
        _ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_43, CType(43, Short))
        _ctlLabel_43.Location = New System.Drawing.Point(358, 90)
        _ctlLabel_43.Name = "_ctlLabel_43"
        _ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_43.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_43.TabIndex = 13
        _ctlLabel_44.AutoSize = True
        _ctlLabel_44.BackColor = System.Drawing.Color.White
        _ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_44, CType(44, Short))
        _ctlLabel_44.Location = New System.Drawing.Point(398, 90)
        _ctlLabel_44.Name = "_ctlLabel_44"
        _ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_44.Size = New System.Drawing.Size(75, 10)
        _ctlLabel_44.TabIndex = 43
        _ctlLabel_44.Text = "EXPIRATION DATE"
        _ctlLabel_45.AutoSize = True
        _ctlLabel_45.BackColor = System.Drawing.Color.White
        _ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_45, CType(45, Short))
        _ctlLabel_45.Location = New System.Drawing.Point(447, 90)
        _ctlLabel_45.Name = "_ctlLabel_45"
        _ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_45.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_45.TabIndex = 44
        _ctlLabel_46.AutoSize = True
        _ctlLabel_46.BackColor = System.Drawing.Color.White
        _ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_46, CType(46, Short))
        _ctlLabel_46.Location = New System.Drawing.Point(500, 94)
        _ctlLabel_46.Name = "_ctlLabel_46"
        _ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_46.Size = New System.Drawing.Size(52, 10)
        _ctlLabel_46.TabIndex = 45
        _ctlLabel_46.Text = "DIRECT BILL"
        _ctlLabel_47.AutoSize = True
        _ctlLabel_47.BackColor = System.Drawing.Color.White
        _ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_47, CType(47, Short))
        _ctlLabel_47.Location = New System.Drawing.Point(531, 94)
        _ctlLabel_47.Name = "_ctlLabel_47"
        _ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_47.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_47.TabIndex = 46
        _ctlLabel_48.AutoSize = True
        _ctlLabel_48.BackColor = System.Drawing.Color.White
        _ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_48, CType(48, Short))
        _ctlLabel_48.Location = New System.Drawing.Point(609, 90)
        _ctlLabel_48.Name = "_ctlLabel_48"
        _ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_48.Size = New System.Drawing.Size(65, 10)
        _ctlLabel_48.TabIndex = 47
        _ctlLabel_48.Text = "PAYMENT PLAN"
        _ctlLabel_49.AutoSize = True
        _ctlLabel_49.BackColor = System.Drawing.Color.White
        _ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_49, CType(49, Short))
        _ctlLabel_49.Location = New System.Drawing.Point(649, 90)
        _ctlLabel_49.Name = "_ctlLabel_49"
        _ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_49.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_49.TabIndex = 48
        _ctlLabel_50.AutoSize = True
        _ctlLabel_50.BackColor = System.Drawing.Color.White
        _ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_50, CType(50, Short))
        _ctlLabel_50.Location = New System.Drawing.Point(730, 90)
        _ctlLabel_50.Name = "_ctlLabel_50"
        _ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_50.Size = New System.Drawing.Size(29, 10)
        _ctlLabel_50.TabIndex = 49
        _ctlLabel_50.Text = "AUDIT"
        _ctlLabel_51.AutoSize = True
        _ctlLabel_51.BackColor = System.Drawing.Color.White
        _ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_51, CType(51, Short))
        _ctlLabel_51.Location = New System.Drawing.Point(500, 110)
        _ctlLabel_51.Name = "_ctlLabel_51"
        _ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_51.Size = New System.Drawing.Size(55, 10)
        _ctlLabel_51.TabIndex = 17
        _ctlLabel_51.Text = "AGENCY BILL"
        _ctlLabel_52.AutoSize = True
        _ctlLabel_52.BackColor = System.Drawing.Color.White
        _ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_52.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_52, CType(52, Short))
        _ctlLabel_52.Location = New System.Drawing.Point(536, 110)
        _ctlLabel_52.Name = "_ctlLabel_52"
        _ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_52.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_52.TabIndex = 51
        _ctlLabel_53.AutoSize = True
        _ctlLabel_53.BackColor = System.Drawing.Color.White
        _ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_53.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_53, CType(53, Short))
        _ctlLabel_53.Location = New System.Drawing.Point(308, 122)
        _ctlLabel_53.Name = "_ctlLabel_53"
        _ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_53.Size = New System.Drawing.Size(22, 10)
        _ctlLabel_53.TabIndex = 52
        _ctlLabel_53.Text = "FOR"
        _ctlLabel_54.AutoSize = True
        _ctlLabel_54.BackColor = System.Drawing.Color.White
        _ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_54.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_54, CType(54, Short))
        _ctlLabel_54.Location = New System.Drawing.Point(308, 130)
        _ctlLabel_54.Name = "_ctlLabel_54"
        _ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_54.Size = New System.Drawing.Size(45, 10)
        _ctlLabel_54.TabIndex = 53
        _ctlLabel_54.Text = "COMPANY"
        _ctlLabel_55.AutoSize = True
        _ctlLabel_55.BackColor = System.Drawing.Color.White
        _ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_55.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_55, CType(55, Short))
        _ctlLabel_55.Location = New System.Drawing.Point(6, 141)
        _ctlLabel_55.Name = "_ctlLabel_55"
        _ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_55.Size = New System.Drawing.Size(32, 10)
        _ctlLabel_55.TabIndex = 54
        _ctlLabel_55.Text = "CODE :"
        _ctlLabel_56.AutoSize = True
        _ctlLabel_56.BackColor = System.Drawing.Color.White
        _ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_56, CType(56, Short))
        _ctlLabel_56.Location = New System.Drawing.Point(28, 141)
        _ctlLabel_56.Name = "_ctlLabel_56"
        _ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_56.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_56.TabIndex = 55
        _ctlLabel_57.AutoSize = True
        _ctlLabel_57.BackColor = System.Drawing.Color.White
        _ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_57.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_57, CType(57, Short))
        _ctlLabel_57.Location = New System.Drawing.Point(155, 141)
        _ctlLabel_57.Name = "_ctlLabel_57"
        _ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_57.Size = New System.Drawing.Size(50, 10)
        _ctlLabel_57.TabIndex = 56
        _ctlLabel_57.Text = "SUB CODE :"
        _ctlLabel_58.AutoSize = True
        _ctlLabel_58.BackColor = System.Drawing.Color.White
        _ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_58, CType(58, Short))
        _ctlLabel_58.Location = New System.Drawing.Point(173, 141)
        _ctlLabel_58.Name = "_ctlLabel_58"
        _ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_58.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_58.TabIndex = 212
        _ctlLabel_59.AutoSize = True
        _ctlLabel_59.BackColor = System.Drawing.Color.White
        _ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_59, CType(59, Short))
        _ctlLabel_59.Location = New System.Drawing.Point(195, 141)
        _ctlLabel_59.Name = "_ctlLabel_59"
        _ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_59.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_59.TabIndex = 213
        _ctlLabel_60.AutoSize = True
        _ctlLabel_60.BackColor = System.Drawing.Color.White
        _ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_60.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_60, CType(60, Short))
        _ctlLabel_60.Location = New System.Drawing.Point(308, 138)
        _ctlLabel_60.Name = "_ctlLabel_60"
        _ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_60.Size = New System.Drawing.Size(44, 10)
        _ctlLabel_60.TabIndex = 214
        _ctlLabel_60.Text = "USE ONLY"
        _ctlLabel_61.AutoSize = True
        _ctlLabel_61.BackColor = System.Drawing.Color.White
        _ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_61.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_61, CType(61, Short))
        _ctlLabel_61.Location = New System.Drawing.Point(326, 138)
        _ctlLabel_61.Name = "_ctlLabel_61"
        _ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_61.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_61.TabIndex = 215
        _ctlLabel_62.AutoSize = True
        _ctlLabel_62.BackColor = System.Drawing.Color.White
        _ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
End Class
