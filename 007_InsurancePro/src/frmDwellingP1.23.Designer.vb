Partial Class frmDwellingP1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me._ctlLine_423.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_423.TabIndex = 1246
        Me._ctlLine_424.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_424, CType(424, Short))
        Me._ctlLine_424.Location = New System.Drawing.Point(1, 940)
        Me._ctlLine_424.Name = "_ctlLine_424"
        Me._ctlLine_424.Size = New System.Drawing.Size(346, 1)
        Me._ctlLine_424.TabIndex = 1247
        Me._ctlLine_425.BackColor = System.Drawing.Color.Red
        Me._ctlLine_425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_425.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_425, CType(425, Short))
        Me._ctlLine_425.Location = New System.Drawing.Point(116, 941)
        Me._ctlLine_425.Name = "_ctlLine_425"
        Me._ctlLine_425.Size = New System.Drawing.Size(1, 31)
        Me._ctlLine_425.TabIndex = 1248
        Me._ctlLine_425.Text = "_ctlLine_425"
        Me._ctlLine_426.BackColor = System.Drawing.Color.Red
        Me._ctlLine_426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_426.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_426, CType(426, Short))
        Me._ctlLine_426.Location = New System.Drawing.Point(231, 941)
        Me._ctlLine_426.Name = "_ctlLine_426"
        Me._ctlLine_426.Size = New System.Drawing.Size(1, 31)
        Me._ctlLine_426.TabIndex = 1249
        Me._ctlLine_426.Text = "_ctlLine_426"
        Me._ctlLine_427.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_427, CType(427, Short))
        Me._ctlLine_427.Location = New System.Drawing.Point(347, 940)
        Me._ctlLine_427.Name = "_ctlLine_427"
        Me._ctlLine_427.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_427.TabIndex = 1250
        Me._ctlLine_428.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_428, CType(428, Short))
        Me._ctlLine_428.Location = New System.Drawing.Point(366, 940)
        Me._ctlLine_428.Name = "_ctlLine_428"
        Me._ctlLine_428.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_428.TabIndex = 1251
        Me._ctlLine_429.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_429, CType(429, Short))
        Me._ctlLine_429.Location = New System.Drawing.Point(452, 940)
        Me._ctlLine_429.Name = "_ctlLine_429"
        Me._ctlLine_429.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_429.TabIndex = 1252
        Me._ctlLine_430.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_430, CType(430, Short))
        Me._ctlLine_430.Location = New System.Drawing.Point(625, 940)
        Me._ctlLine_430.Name = "_ctlLine_430"
        Me._ctlLine_430.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_430.TabIndex = 1253
        Me._ctlLine_431.BackColor = System.Drawing.Color.Red
        Me._ctlLine_431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._ctlLine_431.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_431, CType(431, Short))
        Me._ctlLine_431.Location = New System.Drawing.Point(644, 941)
        Me._ctlLine_431.Name = "_ctlLine_431"
        Me._ctlLine_431.Size = New System.Drawing.Size(1, 31)
        Me._ctlLine_431.TabIndex = 1254
        Me._ctlLine_431.Text = "_ctlLine_431"
        Me._ctlLine_432.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_432, CType(432, Short))
        Me._ctlLine_432.Location = New System.Drawing.Point(702, 940)
        Me._ctlLine_432.Name = "_ctlLine_432"
        Me._ctlLine_432.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_432.TabIndex = 1255
        Me._ctlLine_433.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_433, CType(433, Short))
        Me._ctlLine_433.Location = New System.Drawing.Point(702, 940)
        Me._ctlLine_433.Name = "_ctlLine_433"
        Me._ctlLine_433.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_433.TabIndex = 1256
        Me._ctlLine_434.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_434, CType(434, Short))
        Me._ctlLine_434.Location = New System.Drawing.Point(721, 940)
        Me._ctlLine_434.Name = "_ctlLine_434"
        Me._ctlLine_434.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_434.TabIndex = 1257
        Me._ctlLine_435.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_435, CType(435, Short))
        Me._ctlLine_435.Location = New System.Drawing.Point(347, 956)
        Me._ctlLine_435.Name = "_ctlLine_435"
        Me._ctlLine_435.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_435.TabIndex = 1258
        Me._ctlLine_436.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_436, CType(436, Short))
        Me._ctlLine_436.Location = New System.Drawing.Point(452, 956)
        Me._ctlLine_436.Name = "_ctlLine_436"
        Me._ctlLine_436.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_436.TabIndex = 1259
        Me._ctlLine_437.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_437, CType(437, Short))
        Me._ctlLine_437.Location = New System.Drawing.Point(625, 956)
        Me._ctlLine_437.Name = "_ctlLine_437"
        Me._ctlLine_437.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_437.TabIndex = 1260
        Me._ctlLine_438.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_438, CType(438, Short))
        Me._ctlLine_438.Location = New System.Drawing.Point(702, 956)
        Me._ctlLine_438.Name = "_ctlLine_438"
        Me._ctlLine_438.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_438.TabIndex = 1261
        Me._ctlLabel_52.AutoSize = True
        Me._ctlLabel_52.BackColor = System.Drawing.Color.White
        Me._ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_52.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_52, CType(52, Short))
        Me._ctlLabel_52.Location = New System.Drawing.Point(17, 4)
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
        Me.ctlLabel.SetIndex(_ctlLabel_53, CType(53, Short))
        Me._ctlLabel_53.Location = New System.Drawing.Point(116, 5)
        Me._ctlLabel_53.Name = "_ctlLabel_53"
        Me._ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_53.Size = New System.Drawing.Size(336, 25)
        Me._ctlLabel_53.TabIndex = 52
        Me._ctlLabel_53.Text = "DWELLING FIRE APPLICATION"
        Me._ctlLabel_54.AutoSize = True
        Me._ctlLabel_54.BackColor = System.Drawing.Color.White
        Me._ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_54.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_54, CType(54, Short))
        Me._ctlLabel_54.Location = New System.Drawing.Point(237, 5)
        Me._ctlLabel_54.Name = "_ctlLabel_54"
        Me._ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_54.Size = New System.Drawing.Size(0, 25)
        Me._ctlLabel_54.TabIndex = 53
        Me._ctlLabel_55.AutoSize = True
        Me._ctlLabel_55.BackColor = System.Drawing.Color.White
        Me._ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_55.Font = New System.Drawing.Font("Arial", 16.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_55, CType(55, Short))
        Me._ctlLabel_55.Location = New System.Drawing.Point(295, 5)
        Me._ctlLabel_55.Name = "_ctlLabel_55"
        Me._ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_55.Size = New System.Drawing.Size(0, 25)
        Me._ctlLabel_55.TabIndex = 54
        Me._ctlLabel_56.AutoSize = True
        Me._ctlLabel_56.BackColor = System.Drawing.Color.White
        Me._ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_56, CType(56, Short))
        Me._ctlLabel_56.Location = New System.Drawing.Point(701, 11)
        Me._ctlLabel_56.Name = "_ctlLabel_56"
        Me._ctlLabel_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_56.Size = New System.Drawing.Size(26, 10)
        Me._ctlLabel_56.TabIndex = 55
        Me._ctlLabel_56.Text = "DATE"
        Me._ctlLabel_57.AutoSize = True
        Me._ctlLabel_57.BackColor = System.Drawing.Color.White
        Me._ctlLabel_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_57.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_57, CType(57, Short))
        Me._ctlLabel_57.Location = New System.Drawing.Point(92, 25)
        Me._ctlLabel_57.Name = "_ctlLabel_57"
        Me._ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_57.Size = New System.Drawing.Size(12, 6)
        Me._ctlLabel_57.TabIndex = 56
        Me._ctlLabel_57.Text = "TM"
        Me._ctlLabel_58.AutoSize = True
        Me._ctlLabel_58.BackColor = System.Drawing.Color.White
        Me._ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_58, CType(58, Short))
        Me._ctlLabel_58.Location = New System.Drawing.Point(6, 39)
        Me._ctlLabel_58.Name = "_ctlLabel_58"
        Me._ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_58.Size = New System.Drawing.Size(51, 10)
        Me._ctlLabel_58.TabIndex = 57
        Me._ctlLabel_58.Text = "PRODUCER"
        Me._ctlLabel_59.AutoSize = True
        Me._ctlLabel_59.BackColor = System.Drawing.Color.White
        Me._ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_59, CType(59, Short))
        Me._ctlLabel_59.Location = New System.Drawing.Point(308, 39)
        Me._ctlLabel_59.Name = "_ctlLabel_59"
        Me._ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_59.Size = New System.Drawing.Size(84, 10)
        Me._ctlLabel_59.TabIndex = 58
        Me._ctlLabel_59.Text = "APPLICANT ' S NAME"
        Me._ctlLabel_60.AutoSize = True
        Me._ctlLabel_60.BackColor = System.Drawing.Color.White
        Me._ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_60.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_60, CType(60, Short))
        Me._ctlLabel_60.Location = New System.Drawing.Point(351, 39)
        Me._ctlLabel_60.Name = "_ctlLabel_60"
        Me._ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_60.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_60.TabIndex = 59
        Me._ctlLabel_61.AutoSize = True
        Me._ctlLabel_61.BackColor = System.Drawing.Color.White
        Me._ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_61.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_61, CType(61, Short))
        Me._ctlLabel_61.Location = New System.Drawing.Point(354, 39)
        Me._ctlLabel_61.Name = "_ctlLabel_61"
        Me._ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_61.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_61.TabIndex = 60
        Me._ctlLabel_62.AutoSize = True
        Me._ctlLabel_62.BackColor = System.Drawing.Color.White
        Me._ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_62.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_62, CType(62, Short))
        Me._ctlLabel_62.Location = New System.Drawing.Point(361, 39)
        Me._ctlLabel_62.Name = "_ctlLabel_62"
        Me._ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_62.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_62.TabIndex = 61
        Me._ctlLabel_63.AutoSize = True
        Me._ctlLabel_63.BackColor = System.Drawing.Color.White
        Me._ctlLabel_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_63.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_63, CType(63, Short))
        Me._ctlLabel_63.Location = New System.Drawing.Point(387, 39)
        Me._ctlLabel_63.Name = "_ctlLabel_63"
        Me._ctlLabel_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_63.Size = New System.Drawing.Size(56, 10)
        Me._ctlLabel_63.TabIndex = 62
        Me._ctlLabel_63.Text = "AND MAILING"
        Me._ctlLabel_64.AutoSize = True
        Me._ctlLabel_64.BackColor = System.Drawing.Color.White
        Me._ctlLabel_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_64.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_64, CType(64, Short))
        Me._ctlLabel_64.Location = New System.Drawing.Point(407, 39)
        Me._ctlLabel_64.Name = "_ctlLabel_64"
        Me._ctlLabel_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_64.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_64.TabIndex = 63
        Me._ctlLabel_65.AutoSize = True
        Me._ctlLabel_65.BackColor = System.Drawing.Color.White
        Me._ctlLabel_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_65.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_65, CType(65, Short))
        Me._ctlLabel_65.Location = New System.Drawing.Point(442, 39)
        Me._ctlLabel_65.Name = "_ctlLabel_65"
        Me._ctlLabel_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_65.Size = New System.Drawing.Size(74, 10)
        Me._ctlLabel_65.TabIndex = 64
        Me._ctlLabel_65.Text = "ADDRESS ( Include"
        Me._ctlLabel_66.AutoSize = True
        Me._ctlLabel_66.BackColor = System.Drawing.Color.White
        Me._ctlLabel_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_66.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_66, CType(66, Short))
        Me._ctlLabel_66.Location = New System.Drawing.Point(482, 39)
        Me._ctlLabel_66.Name = "_ctlLabel_66"
        Me._ctlLabel_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_66.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_66.TabIndex = 65
        Me._ctlLabel_67.AutoSize = True
        Me._ctlLabel_67.BackColor = System.Drawing.Color.White
        Me._ctlLabel_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_67.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_67, CType(67, Short))
        Me._ctlLabel_67.Location = New System.Drawing.Point(485, 39)
        Me._ctlLabel_67.Name = "_ctlLabel_67"
        Me._ctlLabel_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_67.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_67.TabIndex = 66
        Me._ctlLabel_68.AutoSize = True
        Me._ctlLabel_68.BackColor = System.Drawing.Color.White
        Me._ctlLabel_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_68.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_68, CType(68, Short))
        Me._ctlLabel_68.Location = New System.Drawing.Point(513, 39)
        Me._ctlLabel_68.Name = "_ctlLabel_68"
        Me._ctlLabel_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_68.Size = New System.Drawing.Size(65, 10)
        Me._ctlLabel_68.TabIndex = 67
        Me._ctlLabel_68.Text = "county && ZIP + 4 )"
        Me._ctlLabel_69.AutoSize = True
        Me._ctlLabel_69.BackColor = System.Drawing.Color.White
        Me._ctlLabel_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_69.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_69, CType(69, Short))
        Me._ctlLabel_69.Location = New System.Drawing.Point(540, 39)
        Me._ctlLabel_69.Name = "_ctlLabel_69"
        Me._ctlLabel_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_69.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_69.TabIndex = 68
        Me._ctlLabel_70.AutoSize = True
        Me._ctlLabel_70.BackColor = System.Drawing.Color.White
        Me._ctlLabel_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_70.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_70, CType(70, Short))
        Me._ctlLabel_70.Location = New System.Drawing.Point(549, 39)
        Me._ctlLabel_70.Name = "_ctlLabel_70"
        Me._ctlLabel_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_70.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_70.TabIndex = 69
        Me._ctlLabel_71.AutoSize = True
        Me._ctlLabel_71.BackColor = System.Drawing.Color.White
        Me._ctlLabel_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_71.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_71, CType(71, Short))
        Me._ctlLabel_71.Location = New System.Drawing.Point(561, 39)
        Me._ctlLabel_71.Name = "_ctlLabel_71"
        Me._ctlLabel_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_71.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_71.TabIndex = 70
        Me._ctlLabel_72.AutoSize = True
        Me._ctlLabel_72.BackColor = System.Drawing.Color.White
        Me._ctlLabel_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_72.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_72, CType(72, Short))
        Me._ctlLabel_72.Location = New System.Drawing.Point(568, 39)
        Me._ctlLabel_72.Name = "_ctlLabel_72"
        Me._ctlLabel_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_72.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_72.TabIndex = 71
        Me._ctlLabel_73.AutoSize = True
        Me._ctlLabel_73.BackColor = System.Drawing.Color.White
        Me._ctlLabel_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_73.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_73, CType(73, Short))
        Me._ctlLabel_73.Location = New System.Drawing.Point(573, 39)
        Me._ctlLabel_73.Name = "_ctlLabel_73"
        Me._ctlLabel_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_73.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_73.TabIndex = 72
        Me._ctlLabel_74.AutoSize = True
        Me._ctlLabel_74.BackColor = System.Drawing.Color.White
        Me._ctlLabel_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_74.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_74, CType(74, Short))
        Me._ctlLabel_74.Location = New System.Drawing.Point(606, 54)
        Me._ctlLabel_74.Name = "_ctlLabel_74"
        Me._ctlLabel_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_74.Size = New System.Drawing.Size(49, 10)
        Me._ctlLabel_74.TabIndex = 73
        Me._ctlLabel_74.Text = "NAIC CODE"
        Me._ctlLabel_75.AutoSize = True
        Me._ctlLabel_75.BackColor = System.Drawing.Color.White
        Me._ctlLabel_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_75.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_75, CType(75, Short))
        Me._ctlLabel_75.Location = New System.Drawing.Point(628, 54)
        Me._ctlLabel_75.Name = "_ctlLabel_75"
        Me._ctlLabel_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_75.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_75.TabIndex = 74
        Me._ctlLabel_76.AutoSize = True
        Me._ctlLabel_76.BackColor = System.Drawing.Color.White
        Me._ctlLabel_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_76.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_76, CType(76, Short))
        Me._ctlLabel_76.Location = New System.Drawing.Point(706, 55)
        Me._ctlLabel_76.Name = "_ctlLabel_76"
        Me._ctlLabel_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_76.Size = New System.Drawing.Size(64, 10)
        Me._ctlLabel_76.TabIndex = 75
        Me._ctlLabel_76.Text = "FACILITY CODE"
        Me._ctlLabel_77.AutoSize = True
        Me._ctlLabel_77.BackColor = System.Drawing.Color.White
        Me._ctlLabel_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_77.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_77, CType(77, Short))
        Me._ctlLabel_77.Location = New System.Drawing.Point(743, 55)
        Me._ctlLabel_77.Name = "_ctlLabel_77"
        Me._ctlLabel_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_77.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_77.TabIndex = 76
        Me._ctlLabel_78.AutoSize = True
        Me._ctlLabel_78.BackColor = System.Drawing.Color.White
        Me._ctlLabel_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_78.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_78, CType(78, Short))
        Me._ctlLabel_78.Location = New System.Drawing.Point(606, 86)
        Me._ctlLabel_78.Name = "_ctlLabel_78"
        Me._ctlLabel_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_78.Size = New System.Drawing.Size(39, 10)
        Me._ctlLabel_78.TabIndex = 77
        Me._ctlLabel_78.Text = "POLICY #"
        Me._ctlLabel_79.AutoSize = True
        Me._ctlLabel_79.BackColor = System.Drawing.Color.White
        Me._ctlLabel_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_79.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_79, CType(79, Short))
        Me._ctlLabel_79.Location = New System.Drawing.Point(636, 86)
        Me._ctlLabel_79.Name = "_ctlLabel_79"
        Me._ctlLabel_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_79.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_79.TabIndex = 78
        Me._ctlLabel_80.AutoSize = True
        Me._ctlLabel_80.BackColor = System.Drawing.Color.White
        Me._ctlLabel_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_80.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_80, CType(80, Short))
        Me._ctlLabel_80.Location = New System.Drawing.Point(311, 116)
        Me._ctlLabel_80.Name = "_ctlLabel_80"
        Me._ctlLabel_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_80.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_80.TabIndex = 79
        Me._ctlLabel_81.AutoSize = True
        Me._ctlLabel_81.BackColor = System.Drawing.Color.White
        Me._ctlLabel_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_81.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_81, CType(81, Short))
        Me._ctlLabel_81.Location = New System.Drawing.Point(334, 116)
        Me._ctlLabel_81.Name = "_ctlLabel_81"
        Me._ctlLabel_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_81.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_81.TabIndex = 80
        Me._ctlLabel_82.AutoSize = True
        Me._ctlLabel_82.BackColor = System.Drawing.Color.White
        Me._ctlLabel_82.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_82.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_82, CType(82, Short))
        Me._ctlLabel_82.Location = New System.Drawing.Point(356, 119)
        Me._ctlLabel_82.Name = "_ctlLabel_82"
        Me._ctlLabel_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_82.Size = New System.Drawing.Size(43, 10)
        Me._ctlLabel_82.TabIndex = 81
        Me._ctlLabel_82.Text = "CO / PLAN"
        Me._ctlLabel_83.AutoSize = True
        Me._ctlLabel_83.BackColor = System.Drawing.Color.White
        Me._ctlLabel_83.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_83.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_83, CType(83, Short))
        Me._ctlLabel_83.Location = New System.Drawing.Point(368, 119)
        Me._ctlLabel_83.Name = "_ctlLabel_83"
        Me._ctlLabel_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_83.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_83.TabIndex = 82
        Me._ctlLabel_84.AutoSize = True
        Me._ctlLabel_84.BackColor = System.Drawing.Color.White
        Me._ctlLabel_84.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_84.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_84, CType(84, Short))
        Me._ctlLabel_84.Location = New System.Drawing.Point(370, 119)
        Me._ctlLabel_84.Name = "_ctlLabel_84"
        Me._ctlLabel_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_84.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_84.TabIndex = 83
        Me._ctlLabel_85.AutoSize = True
        Me._ctlLabel_85.BackColor = System.Drawing.Color.White
        Me._ctlLabel_85.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_85.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_85, CType(85, Short))
        Me._ctlLabel_85.Location = New System.Drawing.Point(567, 118)
        Me._ctlLabel_85.Name = "_ctlLabel_85"
        Me._ctlLabel_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_85.Size = New System.Drawing.Size(65, 10)
        Me._ctlLabel_85.TabIndex = 84
        Me._ctlLabel_85.Text = "HOME PHONE #"
        Me._ctlLabel_86.AutoSize = True
        Me._ctlLabel_86.BackColor = System.Drawing.Color.White
        Me._ctlLabel_86.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_86.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_86, CType(86, Short))
        Me._ctlLabel_86.Location = New System.Drawing.Point(593, 118)
        Me._ctlLabel_86.Name = "_ctlLabel_86"
        Me._ctlLabel_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_86.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_86.TabIndex = 85
        Me._ctlLabel_87.AutoSize = True
        Me._ctlLabel_87.BackColor = System.Drawing.Color.White
        Me._ctlLabel_87.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_87.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_87, CType(87, Short))
        Me._ctlLabel_87.Location = New System.Drawing.Point(622, 118)
        Me._ctlLabel_87.Name = "_ctlLabel_87"
        Me._ctlLabel_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_87.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_87.TabIndex = 86
        Me._ctlLabel_88.AutoSize = True
        Me._ctlLabel_88.BackColor = System.Drawing.Color.White
        Me._ctlLabel_88.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_88.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_88, CType(88, Short))
        Me._ctlLabel_88.Location = New System.Drawing.Point(309, 124)
        Me._ctlLabel_88.Name = "_ctlLabel_88"
        Me._ctlLabel_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_88.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_88.TabIndex = 87
        Me._ctlLabel_89.AutoSize = True
        Me._ctlLabel_89.BackColor = System.Drawing.Color.White
        Me._ctlLabel_89.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_89.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_89, CType(89, Short))
        Me._ctlLabel_89.Location = New System.Drawing.Point(333, 124)
        Me._ctlLabel_89.Name = "_ctlLabel_89"
        Me._ctlLabel_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_89.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_89.TabIndex = 88
        Me._ctlLabel_90.AutoSize = True
        Me._ctlLabel_90.BackColor = System.Drawing.Color.White
        Me._ctlLabel_90.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_90.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_90, CType(90, Short))
        Me._ctlLabel_90.Location = New System.Drawing.Point(740, 122)
        Me._ctlLabel_90.Name = "_ctlLabel_90"
        Me._ctlLabel_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_90.Size = New System.Drawing.Size(21, 10)
        Me._ctlLabel_90.TabIndex = 89
        Me._ctlLabel_90.Text = "DAY"
        Me._ctlLabel_91.AutoSize = True
        Me._ctlLabel_91.BackColor = System.Drawing.Color.White
        Me._ctlLabel_91.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_91.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_91, CType(91, Short))
        Me._ctlLabel_91.Location = New System.Drawing.Point(6, 138)
        Me._ctlLabel_91.Name = "_ctlLabel_91"
        Me._ctlLabel_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_91.Size = New System.Drawing.Size(32, 10)
        Me._ctlLabel_91.TabIndex = 90
        Me._ctlLabel_91.Text = "CODE :"
        Me._ctlLabel_92.AutoSize = True
        Me._ctlLabel_92.BackColor = System.Drawing.Color.White
        Me._ctlLabel_92.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_92.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_92, CType(92, Short))
        Me._ctlLabel_92.Location = New System.Drawing.Point(28, 138)
        Me._ctlLabel_92.Name = "_ctlLabel_92"
        Me._ctlLabel_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_92.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_92.TabIndex = 91
        Me._ctlLabel_93.AutoSize = True
        Me._ctlLabel_93.BackColor = System.Drawing.Color.White
        Me._ctlLabel_93.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_93.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_93, CType(93, Short))
        Me._ctlLabel_93.Location = New System.Drawing.Point(155, 138)
        Me._ctlLabel_93.Name = "_ctlLabel_93"
        Me._ctlLabel_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_93.Size = New System.Drawing.Size(48, 10)
        Me._ctlLabel_93.TabIndex = 92
        Me._ctlLabel_93.Text = "SUBCODE :"
        Me._ctlLabel_94.AutoSize = True
        Me._ctlLabel_94.BackColor = System.Drawing.Color.White
        Me._ctlLabel_94.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_94.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_94, CType(94, Short))
        Me._ctlLabel_94.Location = New System.Drawing.Point(192, 138)
        Me._ctlLabel_94.Name = "_ctlLabel_94"
        Me._ctlLabel_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_94.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_94.TabIndex = 93
        Me._ctlLabel_95.AutoSize = True
        Me._ctlLabel_95.BackColor = System.Drawing.Color.White
        Me._ctlLabel_95.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_95.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_95, CType(95, Short))
        Me._ctlLabel_95.Location = New System.Drawing.Point(740, 138)
        Me._ctlLabel_95.Name = "_ctlLabel_95"
        Me._ctlLabel_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_95.Size = New System.Drawing.Size(20, 10)
        Me._ctlLabel_95.TabIndex = 94
        Me._ctlLabel_95.Text = "EVE"
        Me._ctlLabel_96.AutoSize = True
        Me._ctlLabel_96.BackColor = System.Drawing.Color.White
        Me._ctlLabel_96.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_96.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_96, CType(96, Short))
        Me._ctlLabel_96.Location = New System.Drawing.Point(5, 151)
        Me._ctlLabel_96.Name = "_ctlLabel_96"
        Me._ctlLabel_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_96.Size = New System.Drawing.Size(96, 10)
        Me._ctlLabel_96.TabIndex = 95
        Me._ctlLabel_96.Text = "AGENCY CUSTOMER ID"
        Me._ctlLabel_97.AutoSize = True
        Me._ctlLabel_97.BackColor = System.Drawing.Color.White
        Me._ctlLabel_97.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_97.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_97, CType(97, Short))
        Me._ctlLabel_97.Location = New System.Drawing.Point(41, 151)
        Me._ctlLabel_97.Name = "_ctlLabel_97"
        Me._ctlLabel_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_97.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_97.TabIndex = 96
        Me._ctlLabel_98.AutoSize = True
        Me._ctlLabel_98.BackColor = System.Drawing.Color.White
        Me._ctlLabel_98.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_98.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_98, CType(98, Short))
        Me._ctlLabel_98.Location = New System.Drawing.Point(87, 151)
        Me._ctlLabel_98.Name = "_ctlLabel_98"
        Me._ctlLabel_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_98.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_98.TabIndex = 97
        Me._ctlLabel_99.AutoSize = True
        Me._ctlLabel_99.BackColor = System.Drawing.Color.White
        Me._ctlLabel_99.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_99.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_99, CType(99, Short))
        Me._ctlLabel_99.Location = New System.Drawing.Point(324, 151)
        Me._ctlLabel_99.Name = "_ctlLabel_99"
        Me._ctlLabel_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_99.Size = New System.Drawing.Size(71, 10)
        Me._ctlLabel_99.TabIndex = 98
        Me._ctlLabel_99.Text = "EFFECTIVE DATE"
        Me._ctlLabel_100.AutoSize = True
        Me._ctlLabel_100.BackColor = System.Drawing.Color.White
        Me._ctlLabel_100.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_100.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_100, CType(100, Short))
        Me._ctlLabel_100.Location = New System.Drawing.Point(367, 151)
        Me._ctlLabel_100.Name = "_ctlLabel_100"
        Me._ctlLabel_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_100.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_100.TabIndex = 99
        Me._ctlLabel_101.AutoSize = True
        Me._ctlLabel_101.BackColor = System.Drawing.Color.White
        Me._ctlLabel_101.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_101.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_101, CType(101, Short))
        Me._ctlLabel_101.Location = New System.Drawing.Point(427, 151)
        Me._ctlLabel_101.Name = "_ctlLabel_101"
        Me._ctlLabel_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_101.Size = New System.Drawing.Size(75, 10)
        Me._ctlLabel_101.TabIndex = 100
        Me._ctlLabel_101.Text = "EXPIRATION DATE"
        Me._ctlLabel_102.AutoSize = True
        Me._ctlLabel_102.BackColor = System.Drawing.Color.White
        Me._ctlLabel_102.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_102.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_102, CType(102, Short))
        Me._ctlLabel_102.Location = New System.Drawing.Point(476, 151)
        Me._ctlLabel_102.Name = "_ctlLabel_102"
        Me._ctlLabel_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_102.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_102.TabIndex = 101
        Me._ctlLabel_103.AutoSize = True
        Me._ctlLabel_103.BackColor = System.Drawing.Color.White
        Me._ctlLabel_103.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_103.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_103, CType(103, Short))
        Me._ctlLabel_103.Location = New System.Drawing.Point(519, 151)
        Me._ctlLabel_103.Name = "_ctlLabel_103"
        Me._ctlLabel_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_103.Size = New System.Drawing.Size(80, 10)
        Me._ctlLabel_103.TabIndex = 102
        Me._ctlLabel_103.Text = "BUSINESS PHONE #"
        Me._ctlLabel_104.AutoSize = True
        Me._ctlLabel_104.BackColor = System.Drawing.Color.White
        Me._ctlLabel_104.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_104.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_104, CType(104, Short))
        Me._ctlLabel_104.Location = New System.Drawing.Point(560, 151)
        Me._ctlLabel_104.Name = "_ctlLabel_104"
        Me._ctlLabel_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_104.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_104.TabIndex = 103
        Me._ctlLabel_105.AutoSize = True
        Me._ctlLabel_105.BackColor = System.Drawing.Color.White
        Me._ctlLabel_105.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_105.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_105, CType(105, Short))
        Me._ctlLabel_105.Location = New System.Drawing.Point(589, 151)
        Me._ctlLabel_105.Name = "_ctlLabel_105"
        Me._ctlLabel_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_105.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_105.TabIndex = 104
        Me._ctlLabel_106.AutoSize = True
        Me._ctlLabel_106.BackColor = System.Drawing.Color.White
        Me._ctlLabel_106.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_106.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_106, CType(106, Short))
        Me._ctlLabel_106.Location = New System.Drawing.Point(740, 154)
        Me._ctlLabel_106.Name = "_ctlLabel_106"
        Me._ctlLabel_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_106.Size = New System.Drawing.Size(21, 10)
        Me._ctlLabel_106.TabIndex = 105
        Me._ctlLabel_106.Text = "DAY"
        Me._ctlLabel_107.AutoSize = True
        Me._ctlLabel_107.BackColor = System.Drawing.Color.White
        Me._ctlLabel_107.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_107.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_107, CType(107, Short))
        Me._ctlLabel_107.Location = New System.Drawing.Point(740, 170)
        Me._ctlLabel_107.Name = "_ctlLabel_107"
        Me._ctlLabel_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_107.Size = New System.Drawing.Size(20, 10)
        Me._ctlLabel_107.TabIndex = 106
        Me._ctlLabel_107.Text = "EVE"
        Me._ctlLabel_108.AutoSize = True
        Me._ctlLabel_108.BackColor = System.Drawing.Color.White
        Me._ctlLabel_108.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_108, CType(108, Short))
        Me._ctlLabel_108.Location = New System.Drawing.Point(6, 182)
        Me._ctlLabel_108.Name = "_ctlLabel_108"
        Me._ctlLabel_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_108.Size = New System.Drawing.Size(135, 14)
        Me._ctlLabel_108.TabIndex = 107
        Me._ctlLabel_108.Text = "APPLICANT INFORMATION"
        Me._ctlLabel_109.AutoSize = True
        Me._ctlLabel_109.BackColor = System.Drawing.Color.White
        Me._ctlLabel_109.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_109, CType(109, Short))
        Me._ctlLabel_109.Location = New System.Drawing.Point(72, 182)
        Me._ctlLabel_109.Name = "_ctlLabel_109"
        Me._ctlLabel_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_109.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_109.TabIndex = 108
        Me._ctlLabel_110.AutoSize = True
        Me._ctlLabel_110.BackColor = System.Drawing.Color.White
        Me._ctlLabel_110.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_110.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_110, CType(110, Short))
        Me._ctlLabel_110.Location = New System.Drawing.Point(6, 198)
        Me._ctlLabel_110.Name = "_ctlLabel_110"
        Me._ctlLabel_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_110.Size = New System.Drawing.Size(159, 10)
        Me._ctlLabel_110.TabIndex = 109
        Me._ctlLabel_110.Text = "PREVIOUS ADDRESS ( If less than 3 years )"
        Me._ctlLabel_111.AutoSize = True
        Me._ctlLabel_111.BackColor = System.Drawing.Color.White
        Me._ctlLabel_111.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_111.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_111, CType(111, Short))
        Me._ctlLabel_111.Location = New System.Drawing.Point(47, 198)
        Me._ctlLabel_111.Name = "_ctlLabel_111"
        Me._ctlLabel_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_111.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_111.TabIndex = 110
        Me._ctlLabel_112.AutoSize = True
        Me._ctlLabel_112.BackColor = System.Drawing.Color.White
        Me._ctlLabel_112.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_112.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_112, CType(112, Short))
        Me._ctlLabel_112.Location = New System.Drawing.Point(87, 198)
        Me._ctlLabel_112.Name = "_ctlLabel_112"
        Me._ctlLabel_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_112.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_112.TabIndex = 111
        Me._ctlLabel_113.AutoSize = True
        Me._ctlLabel_113.BackColor = System.Drawing.Color.White
        Me._ctlLabel_113.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_113.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_113, CType(113, Short))
        Me._ctlLabel_113.Location = New System.Drawing.Point(90, 198)
        Me._ctlLabel_113.Name = "_ctlLabel_113"
        Me._ctlLabel_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_113.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_113.TabIndex = 112
        Me._ctlLabel_114.AutoSize = True
        Me._ctlLabel_114.BackColor = System.Drawing.Color.White
        Me._ctlLabel_114.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_114.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_114, CType(114, Short))
        Me._ctlLabel_114.Location = New System.Drawing.Point(97, 198)
        Me._ctlLabel_114.Name = "_ctlLabel_114"
        Me._ctlLabel_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_114.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_114.TabIndex = 113
        Me._ctlLabel_115.AutoSize = True
        Me._ctlLabel_115.BackColor = System.Drawing.Color.White
        Me._ctlLabel_115.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_115.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_115, CType(115, Short))
        Me._ctlLabel_115.Location = New System.Drawing.Point(114, 198)
        Me._ctlLabel_115.Name = "_ctlLabel_115"
        Me._ctlLabel_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_115.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_115.TabIndex = 114
        Me._ctlLabel_116.AutoSize = True
        Me._ctlLabel_116.BackColor = System.Drawing.Color.White
        Me._ctlLabel_116.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_116.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_116, CType(116, Short))
        Me._ctlLabel_116.Location = New System.Drawing.Point(132, 198)
        Me._ctlLabel_116.Name = "_ctlLabel_116"
        Me._ctlLabel_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_116.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_116.TabIndex = 115
        Me._ctlLabel_117.AutoSize = True
        Me._ctlLabel_117.BackColor = System.Drawing.Color.White
        Me._ctlLabel_117.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_117.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_117, CType(117, Short))
        Me._ctlLabel_117.Location = New System.Drawing.Point(139, 198)
        Me._ctlLabel_117.Name = "_ctlLabel_117"
        Me._ctlLabel_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_117.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_117.TabIndex = 116
        Me._ctlLabel_118.AutoSize = True
        Me._ctlLabel_118.BackColor = System.Drawing.Color.White
        Me._ctlLabel_118.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_118.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_118, CType(118, Short))
        Me._ctlLabel_118.Location = New System.Drawing.Point(159, 198)
        Me._ctlLabel_118.Name = "_ctlLabel_118"
        Me._ctlLabel_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_118.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_118.TabIndex = 117
        Me._ctlLabel_119.AutoSize = True
        Me._ctlLabel_119.BackColor = System.Drawing.Color.White
        Me._ctlLabel_119.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_119.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_119, CType(119, Short))
        Me._ctlLabel_119.Location = New System.Drawing.Point(351, 198)
        Me._ctlLabel_119.Name = "_ctlLabel_119"
        Me._ctlLabel_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_119.Size = New System.Drawing.Size(35, 10)
        Me._ctlLabel_119.TabIndex = 118
        Me._ctlLabel_119.Text = "YRS AT "
        Me._ctlLabel_120.AutoSize = True
    End Sub
#End Region
End Class
