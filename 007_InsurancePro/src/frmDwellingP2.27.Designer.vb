Partial Class frmDwellingP2
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        _ctlLine_192.Name = "_ctlLine_192"
        _ctlLine_192.Size = New System.Drawing.Size(1, 33)
        _ctlLine_192.TabIndex = 1455
        _ctlLine_193.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_193, CType(193, Short))
        _ctlLine_193.Location = New System.Drawing.Point(93, 741)
        _ctlLine_193.Name = "_ctlLine_193"
        _ctlLine_193.Size = New System.Drawing.Size(87, 1)
        _ctlLine_193.TabIndex = 1456
        _ctlLine_194.BackColor = System.Drawing.Color.Red
        _ctlLine_194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_194.ForeColor = System.Drawing.Color.Black
        ctlLine.SetIndex(_ctlLine_194, CType(194, Short))
        _ctlLine_194.Location = New System.Drawing.Point(2, 757)
        _ctlLine_194.Name = "_ctlLine_194"
        _ctlLine_194.Size = New System.Drawing.Size(178, 1)
        _ctlLine_194.TabIndex = 1457
        _ctlLine_194.Text = "_ctlLine_194"
        _ctlLine_195.BackColor = System.Drawing.Color.Red
        _ctlLine_195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_195.ForeColor = System.Drawing.Color.Black
        ctlLine.SetIndex(_ctlLine_195, CType(195, Short))
        _ctlLine_195.Location = New System.Drawing.Point(2, 757)
        _ctlLine_195.Name = "_ctlLine_195"
        _ctlLine_195.Size = New System.Drawing.Size(1, 16)
        _ctlLine_195.TabIndex = 1458
        _ctlLine_195.Text = "_ctlLine_195"
        _ctlLine_196.BackColor = System.Drawing.Color.Red
        _ctlLine_196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_196.ForeColor = System.Drawing.Color.Black
        ctlLine.SetIndex(_ctlLine_196, CType(196, Short))
        _ctlLine_196.Location = New System.Drawing.Point(180, 757)
        _ctlLine_196.Name = "_ctlLine_196"
        _ctlLine_196.Size = New System.Drawing.Size(1, 16)
        _ctlLine_196.TabIndex = 1459
        _ctlLine_196.Text = "_ctlLine_196"
        _ctlLine_197.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_197, CType(197, Short))
        _ctlLine_197.Location = New System.Drawing.Point(26, 757)
        _ctlLine_197.Name = "_ctlLine_197"
        _ctlLine_197.Size = New System.Drawing.Size(1, 16)
        _ctlLine_197.TabIndex = 1460
        _ctlLine_198.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_198, CType(198, Short))
        _ctlLine_198.Location = New System.Drawing.Point(2, 773)
        _ctlLine_198.Name = "_ctlLine_198"
        _ctlLine_198.Size = New System.Drawing.Size(768, 1)
        _ctlLine_198.TabIndex = 1461
        _ctlLine_199.BackColor = System.Drawing.Color.Red
        _ctlLine_199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_199.ForeColor = System.Drawing.Color.Black
        ctlLine.SetIndex(_ctlLine_199, CType(199, Short))
        _ctlLine_199.Location = New System.Drawing.Point(2, 842)
        _ctlLine_199.Name = "_ctlLine_199"
        _ctlLine_199.Size = New System.Drawing.Size(767, 1)
        _ctlLine_199.TabIndex = 1462
        _ctlLine_199.Text = "_ctlLine_199"
        _ctlLine_200.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_200, CType(200, Short))
        _ctlLine_200.Location = New System.Drawing.Point(26, 843)
        _ctlLine_200.Name = "_ctlLine_200"
        _ctlLine_200.Size = New System.Drawing.Size(1, 16)
        _ctlLine_200.TabIndex = 1463
        _ctlLine_201.BackColor = System.Drawing.Color.Red
        _ctlLine_201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_201.ForeColor = System.Drawing.Color.Black
        ctlLine.SetIndex(_ctlLine_201, CType(201, Short))
        _ctlLine_201.Location = New System.Drawing.Point(2, 858)
        _ctlLine_201.Name = "_ctlLine_201"
        _ctlLine_201.Size = New System.Drawing.Size(767, 1)
        _ctlLine_201.TabIndex = 1464
        _ctlLine_201.Text = "_ctlLine_201"
        _ctlLine_202.BackColor = System.Drawing.Color.Red
        _ctlLine_202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_202.ForeColor = System.Drawing.Color.Black
        ctlLine.SetIndex(_ctlLine_202, CType(202, Short))
        _ctlLine_202.Location = New System.Drawing.Point(2, 906)
        _ctlLine_202.Name = "_ctlLine_202"
        _ctlLine_202.Size = New System.Drawing.Size(767, 1)
        _ctlLine_202.TabIndex = 1465
        _ctlLine_202.Text = "_ctlLine_202"
        _ctlLine_203.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_203, CType(203, Short))
        _ctlLine_203.Location = New System.Drawing.Point(2, 949)
        _ctlLine_203.Name = "_ctlLine_203"
        _ctlLine_203.Size = New System.Drawing.Size(1, 32)
        _ctlLine_203.TabIndex = 1466
        _ctlLine_204.BackColor = System.Drawing.Color.Red
        _ctlLine_204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_204.ForeColor = System.Drawing.Color.Black
        ctlLine.SetIndex(_ctlLine_204, CType(204, Short))
        _ctlLine_204.Location = New System.Drawing.Point(2, 949)
        _ctlLine_204.Name = "_ctlLine_204"
        _ctlLine_204.Size = New System.Drawing.Size(767, 1)
        _ctlLine_204.TabIndex = 1467
        _ctlLine_204.Text = "_ctlLine_204"
        _ctlLine_205.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_205, CType(205, Short))
        _ctlLine_205.Location = New System.Drawing.Point(69, 949)
        _ctlLine_205.Name = "_ctlLine_205"
        _ctlLine_205.Size = New System.Drawing.Size(1, 32)
        _ctlLine_205.TabIndex = 1468
        _ctlLine_206.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_206, CType(206, Short))
        _ctlLine_206.Location = New System.Drawing.Point(338, 949)
        _ctlLine_206.Name = "_ctlLine_206"
        _ctlLine_206.Size = New System.Drawing.Size(1, 32)
        _ctlLine_206.TabIndex = 1469
        _ctlLine_207.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_207, CType(207, Short))
        _ctlLine_207.Location = New System.Drawing.Point(434, 949)
        _ctlLine_207.Name = "_ctlLine_207"
        _ctlLine_207.Size = New System.Drawing.Size(1, 32)
        _ctlLine_207.TabIndex = 1470
        _ctlLine_208.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_208, CType(208, Short))
        _ctlLine_208.Location = New System.Drawing.Point(501, 949)
        _ctlLine_208.Name = "_ctlLine_208"
        _ctlLine_208.Size = New System.Drawing.Size(1, 32)
        _ctlLine_208.TabIndex = 1471
        _ctlLabel_52.AutoSize = True
        _ctlLabel_52.BackColor = System.Drawing.Color.White
        _ctlLabel_52.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_52.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_52, CType(52, Short))
        _ctlLabel_52.Location = New System.Drawing.Point(7, 8)
        _ctlLabel_52.Name = "_ctlLabel_52"
        _ctlLabel_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_52.Size = New System.Drawing.Size(127, 14)
        _ctlLabel_52.TabIndex = 51
        _ctlLabel_52.Text = "GENERAL INFORMATION"
        _ctlLabel_53.AutoSize = True
        _ctlLabel_53.BackColor = System.Drawing.Color.White
        _ctlLabel_53.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_53.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_53, CType(53, Short))
        _ctlLabel_53.Location = New System.Drawing.Point(61, 8)
        _ctlLabel_53.Name = "_ctlLabel_53"
        _ctlLabel_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_53.Size = New System.Drawing.Size(0, 14)
        _ctlLabel_53.TabIndex = 52
        _ctlLabel_54.AutoSize = True
        _ctlLabel_54.BackColor = System.Drawing.Color.White
        _ctlLabel_54.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_54.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_54.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_54, CType(54, Short))
        _ctlLabel_54.Location = New System.Drawing.Point(4, 28)
        _ctlLabel_54.Name = "_ctlLabel_54"
        _ctlLabel_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_54.Size = New System.Drawing.Size(170, 10)
        _ctlLabel_54.TabIndex = 53
        _ctlLabel_54.Text = "EXPLAIN ALL YES RESPONSES IN REMARKS"
        _ctlLabel_55.AutoSize = True
        _ctlLabel_55.BackColor = System.Drawing.Color.White
        _ctlLabel_55.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_55.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_55.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_55, CType(55, Short))
        _ctlLabel_55.Location = New System.Drawing.Point(39, 28)
        _ctlLabel_55.Name = "_ctlLabel_55"
        _ctlLabel_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_55.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_55.TabIndex = 54
        _ctlLabel_56.AutoSize = True
        _ctlLabel_56.BackColor = System.Drawing.Color.White
        _ctlLabel_56.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_56.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_56.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_56, CType(56, Short))
        _ctlLabel_56.Location = New System.Drawing.Point(56, 28)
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
        _ctlLabel_57.Location = New System.Drawing.Point(60, 28)
        _ctlLabel_57.Name = "_ctlLabel_57"
        _ctlLabel_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_57.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_57.TabIndex = 56
        _ctlLabel_58.AutoSize = True
        _ctlLabel_58.BackColor = System.Drawing.Color.White
        _ctlLabel_58.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_58.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_58.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_58, CType(58, Short))
        _ctlLabel_58.Location = New System.Drawing.Point(75, 28)
        _ctlLabel_58.Name = "_ctlLabel_58"
        _ctlLabel_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_58.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_58.TabIndex = 57
        _ctlLabel_59.AutoSize = True
        _ctlLabel_59.BackColor = System.Drawing.Color.White
        _ctlLabel_59.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_59.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_59.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_59, CType(59, Short))
        _ctlLabel_59.Location = New System.Drawing.Point(82, 28)
        _ctlLabel_59.Name = "_ctlLabel_59"
        _ctlLabel_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_59.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_59.TabIndex = 58
        _ctlLabel_60.AutoSize = True
        _ctlLabel_60.BackColor = System.Drawing.Color.White
        _ctlLabel_60.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_60.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_60.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_60, CType(60, Short))
        _ctlLabel_60.Location = New System.Drawing.Point(130, 28)
        _ctlLabel_60.Name = "_ctlLabel_60"
        _ctlLabel_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_60.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_60.TabIndex = 59
        _ctlLabel_61.AutoSize = True
        _ctlLabel_61.BackColor = System.Drawing.Color.White
        _ctlLabel_61.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_61.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_61.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_61, CType(61, Short))
        _ctlLabel_61.Location = New System.Drawing.Point(141, 28)
        _ctlLabel_61.Name = "_ctlLabel_61"
        _ctlLabel_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_61.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_61.TabIndex = 60
        _ctlLabel_62.AutoSize = True
        _ctlLabel_62.BackColor = System.Drawing.Color.White
        _ctlLabel_62.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_62.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_62.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_62, CType(62, Short))
        _ctlLabel_62.Location = New System.Drawing.Point(356, 28)
        _ctlLabel_62.Name = "_ctlLabel_62"
        _ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_62.Size = New System.Drawing.Size(312, 10)
        _ctlLabel_62.TabIndex = 61
        _ctlLabel_62.Text = "YES NO EXPLAIN ALL YES RESPONSES IN REMARKS( Except question 15 , 16 and 17 )"
        _ctlLabel_63.AutoSize = True
        _ctlLabel_63.BackColor = System.Drawing.Color.White
        _ctlLabel_63.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_63.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_63.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_63, CType(63, Short))
        _ctlLabel_63.Location = New System.Drawing.Point(375, 28)
        _ctlLabel_63.Name = "_ctlLabel_63"
        _ctlLabel_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_63.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_63.TabIndex = 62
        _ctlLabel_64.AutoSize = True
        _ctlLabel_64.BackColor = System.Drawing.Color.White
        _ctlLabel_64.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_64.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_64.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_64, CType(64, Short))
        _ctlLabel_64.Location = New System.Drawing.Point(395, 28)
        _ctlLabel_64.Name = "_ctlLabel_64"
        _ctlLabel_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_64.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_64.TabIndex = 63
        _ctlLabel_65.AutoSize = True
        _ctlLabel_65.BackColor = System.Drawing.Color.White
        _ctlLabel_65.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_65.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_65.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_65, CType(65, Short))
        _ctlLabel_65.Location = New System.Drawing.Point(430, 28)
        _ctlLabel_65.Name = "_ctlLabel_65"
        _ctlLabel_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_65.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_65.TabIndex = 64
        _ctlLabel_66.AutoSize = True
        _ctlLabel_66.BackColor = System.Drawing.Color.White
        _ctlLabel_66.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_66.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_66.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_66, CType(66, Short))
        _ctlLabel_66.Location = New System.Drawing.Point(447, 28)
        _ctlLabel_66.Name = "_ctlLabel_66"
        _ctlLabel_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_66.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_66.TabIndex = 65
        _ctlLabel_67.AutoSize = True
        _ctlLabel_67.BackColor = System.Drawing.Color.White
        _ctlLabel_67.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_67.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_67.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_67, CType(67, Short))
        _ctlLabel_67.Location = New System.Drawing.Point(451, 28)
        _ctlLabel_67.Name = "_ctlLabel_67"
        _ctlLabel_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_67.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_67.TabIndex = 66
        _ctlLabel_68.AutoSize = True
        _ctlLabel_68.BackColor = System.Drawing.Color.White
        _ctlLabel_68.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_68.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_68.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_68, CType(68, Short))
        _ctlLabel_68.Location = New System.Drawing.Point(466, 28)
        _ctlLabel_68.Name = "_ctlLabel_68"
        _ctlLabel_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_68.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_68.TabIndex = 67
        _ctlLabel_69.AutoSize = True
        _ctlLabel_69.BackColor = System.Drawing.Color.White
        _ctlLabel_69.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_69.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_69.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_69, CType(69, Short))
        _ctlLabel_69.Location = New System.Drawing.Point(473, 28)
        _ctlLabel_69.Name = "_ctlLabel_69"
        _ctlLabel_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_69.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_69.TabIndex = 68
        _ctlLabel_70.AutoSize = True
        _ctlLabel_70.BackColor = System.Drawing.Color.White
        _ctlLabel_70.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_70.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_70.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_70, CType(70, Short))
        _ctlLabel_70.Location = New System.Drawing.Point(521, 28)
        _ctlLabel_70.Name = "_ctlLabel_70"
        _ctlLabel_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_70.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_70.TabIndex = 69
        _ctlLabel_71.AutoSize = True
        _ctlLabel_71.BackColor = System.Drawing.Color.White
        _ctlLabel_71.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_71.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_71.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_71, CType(71, Short))
        _ctlLabel_71.Location = New System.Drawing.Point(532, 28)
        _ctlLabel_71.Name = "_ctlLabel_71"
        _ctlLabel_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_71.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_71.TabIndex = 70
        _ctlLabel_72.AutoSize = True
        _ctlLabel_72.BackColor = System.Drawing.Color.White
        _ctlLabel_72.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_72.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_72.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_72, CType(72, Short))
        _ctlLabel_72.Location = New System.Drawing.Point(572, 28)
        _ctlLabel_72.Name = "_ctlLabel_72"
        _ctlLabel_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_72.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_72.TabIndex = 71
        _ctlLabel_73.AutoSize = True
        _ctlLabel_73.BackColor = System.Drawing.Color.White
        _ctlLabel_73.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_73.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_73.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_73, CType(73, Short))
        _ctlLabel_73.Location = New System.Drawing.Point(575, 28)
        _ctlLabel_73.Name = "_ctlLabel_73"
        _ctlLabel_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_73.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_73.TabIndex = 72
        _ctlLabel_74.AutoSize = True
        _ctlLabel_74.BackColor = System.Drawing.Color.White
        _ctlLabel_74.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_74.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_74.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_74, CType(74, Short))
        _ctlLabel_74.Location = New System.Drawing.Point(602, 28)
        _ctlLabel_74.Name = "_ctlLabel_74"
        _ctlLabel_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_74.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_74.TabIndex = 73
        _ctlLabel_75.AutoSize = True
        _ctlLabel_75.BackColor = System.Drawing.Color.White
        _ctlLabel_75.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_75.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_75.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_75, CType(75, Short))
        _ctlLabel_75.Location = New System.Drawing.Point(635, 28)
        _ctlLabel_75.Name = "_ctlLabel_75"
        _ctlLabel_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_75.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_75.TabIndex = 74
        _ctlLabel_76.AutoSize = True
        _ctlLabel_76.BackColor = System.Drawing.Color.White
        _ctlLabel_76.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_76.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_76.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_76, CType(76, Short))
        _ctlLabel_76.Location = New System.Drawing.Point(645, 28)
        _ctlLabel_76.Name = "_ctlLabel_76"
        _ctlLabel_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_76.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_76.TabIndex = 75
        _ctlLabel_77.AutoSize = True
        _ctlLabel_77.BackColor = System.Drawing.Color.White
        _ctlLabel_77.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_77.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_77.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_77, CType(77, Short))
        _ctlLabel_77.Location = New System.Drawing.Point(650, 28)
        _ctlLabel_77.Name = "_ctlLabel_77"
        _ctlLabel_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_77.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_77.TabIndex = 76
        _ctlLabel_78.AutoSize = True
        _ctlLabel_78.BackColor = System.Drawing.Color.White
        _ctlLabel_78.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_78.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_78.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_78, CType(78, Short))
        _ctlLabel_78.Location = New System.Drawing.Point(662, 28)
        _ctlLabel_78.Name = "_ctlLabel_78"
        _ctlLabel_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_78.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_78.TabIndex = 77
        _ctlLabel_79.AutoSize = True
        _ctlLabel_79.BackColor = System.Drawing.Color.White
        _ctlLabel_79.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_79.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_79.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_79, CType(79, Short))
        _ctlLabel_79.Location = New System.Drawing.Point(678, 28)
        _ctlLabel_79.Name = "_ctlLabel_79"
        _ctlLabel_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_79.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_79.TabIndex = 78
        _ctlLabel_80.AutoSize = True
        _ctlLabel_80.BackColor = System.Drawing.Color.White
        _ctlLabel_80.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_80.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_80.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_80, CType(80, Short))
        _ctlLabel_80.Location = New System.Drawing.Point(687, 28)
        _ctlLabel_80.Name = "_ctlLabel_80"
        _ctlLabel_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_80.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_80.TabIndex = 79
        _ctlLabel_81.AutoSize = True
        _ctlLabel_81.BackColor = System.Drawing.Color.White
        _ctlLabel_81.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_81.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_81.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_81, CType(81, Short))
        _ctlLabel_81.Location = New System.Drawing.Point(728, 28)
        _ctlLabel_81.Name = "_ctlLabel_81"
        _ctlLabel_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_81.Size = New System.Drawing.Size(34, 10)
        _ctlLabel_81.TabIndex = 80
        _ctlLabel_81.Text = "YES NO"
        _ctlLabel_82.AutoSize = True
        _ctlLabel_82.BackColor = System.Drawing.Color.White
        _ctlLabel_82.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_82.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_82.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_82, CType(82, Short))
        _ctlLabel_82.Location = New System.Drawing.Point(751, 28)
        _ctlLabel_82.Name = "_ctlLabel_82"
        _ctlLabel_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_82.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_82.TabIndex = 81
        _ctlLabel_83.AutoSize = True
        _ctlLabel_83.BackColor = System.Drawing.Color.White
        _ctlLabel_83.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_83.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_83.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_83, CType(83, Short))
        _ctlLabel_83.Location = New System.Drawing.Point(7, 40)
        _ctlLabel_83.Name = "_ctlLabel_83"
        _ctlLabel_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_83.Size = New System.Drawing.Size(16, 13)
        _ctlLabel_83.TabIndex = 82
        _ctlLabel_83.Text = "1."
        _ctlLabel_84.AutoSize = True
        _ctlLabel_84.BackColor = System.Drawing.Color.White
        _ctlLabel_84.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_84.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_84.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_84, CType(84, Short))
        _ctlLabel_84.Location = New System.Drawing.Point(13, 40)
        _ctlLabel_84.Name = "_ctlLabel_84"
        _ctlLabel_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_84.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_84.TabIndex = 83
        _ctlLabel_85.AutoSize = True
        _ctlLabel_85.BackColor = System.Drawing.Color.White
        _ctlLabel_85.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_85.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_85.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_85, CType(85, Short))
        _ctlLabel_85.Location = New System.Drawing.Point(19, 41)
        _ctlLabel_85.Name = "_ctlLabel_85"
        _ctlLabel_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_85.Size = New System.Drawing.Size(340, 10)
        _ctlLabel_85.TabIndex = 84
        _ctlLabel_85.Text = "ANY FARMING OR OTHER BUSINESS CONDUCTED ON PREMISES(Including day/child care)"
        _ctlLabel_86.AutoSize = True
        _ctlLabel_86.BackColor = System.Drawing.Color.White
        _ctlLabel_86.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_86.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_86.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_86, CType(86, Short))
        _ctlLabel_86.Location = New System.Drawing.Point(38, 41)
        _ctlLabel_86.Name = "_ctlLabel_86"
        _ctlLabel_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_86.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_86.TabIndex = 85
        _ctlLabel_87.AutoSize = True
        _ctlLabel_87.BackColor = System.Drawing.Color.White
        _ctlLabel_87.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_87.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_87.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_87, CType(87, Short))
        _ctlLabel_87.Location = New System.Drawing.Point(76, 41)
        _ctlLabel_87.Name = "_ctlLabel_87"
        _ctlLabel_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_87.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_87.TabIndex = 86
        _ctlLabel_88.AutoSize = True
        _ctlLabel_88.BackColor = System.Drawing.Color.White
        _ctlLabel_88.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_88.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_88.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_88, CType(88, Short))
        _ctlLabel_88.Location = New System.Drawing.Point(89, 41)
        _ctlLabel_88.Name = "_ctlLabel_88"
        _ctlLabel_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_88.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_88.TabIndex = 87
        _ctlLabel_89.AutoSize = True
        _ctlLabel_89.BackColor = System.Drawing.Color.White
        _ctlLabel_89.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_89.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_89.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_89, CType(89, Short))
        _ctlLabel_89.Location = New System.Drawing.Point(117, 41)
        _ctlLabel_89.Name = "_ctlLabel_89"
        _ctlLabel_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_89.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_89.TabIndex = 88
        _ctlLabel_90.AutoSize = True
        _ctlLabel_90.BackColor = System.Drawing.Color.White
        _ctlLabel_90.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_90.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_90.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_90, CType(90, Short))
        _ctlLabel_90.Location = New System.Drawing.Point(156, 41)
        _ctlLabel_90.Name = "_ctlLabel_90"
        _ctlLabel_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_90.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_90.TabIndex = 89
        _ctlLabel_91.AutoSize = True
        _ctlLabel_91.BackColor = System.Drawing.Color.White
        _ctlLabel_91.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_91.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_91.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_91, CType(91, Short))
        _ctlLabel_91.Location = New System.Drawing.Point(207, 41)
        _ctlLabel_91.Name = "_ctlLabel_91"
        _ctlLabel_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_91.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_91.TabIndex = 90
        _ctlLabel_92.AutoSize = True
        _ctlLabel_92.BackColor = System.Drawing.Color.White
        _ctlLabel_92.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_92.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_92.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_92, CType(92, Short))
        _ctlLabel_92.Location = New System.Drawing.Point(220, 41)
        _ctlLabel_92.Name = "_ctlLabel_92"
        _ctlLabel_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_92.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_92.TabIndex = 91
        _ctlLabel_93.AutoSize = True
        _ctlLabel_93.BackColor = System.Drawing.Color.White
        _ctlLabel_93.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_93.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_93.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_93, CType(93, Short))
        _ctlLabel_93.Location = New System.Drawing.Point(260, 41)
        _ctlLabel_93.Name = "_ctlLabel_93"
        _ctlLabel_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_93.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_93.TabIndex = 92
        _ctlLabel_94.AutoSize = True
        _ctlLabel_94.BackColor = System.Drawing.Color.White
        _ctlLabel_94.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_94.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_94.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_94, CType(94, Short))
        _ctlLabel_94.Location = New System.Drawing.Point(263, 41)
        _ctlLabel_94.Name = "_ctlLabel_94"
        _ctlLabel_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_94.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_94.TabIndex = 93
        _ctlLabel_95.AutoSize = True
        _ctlLabel_95.BackColor = System.Drawing.Color.White
        _ctlLabel_95.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_95.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_95.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_95, CType(95, Short))
        _ctlLabel_95.Location = New System.Drawing.Point(298, 41)
        _ctlLabel_95.Name = "_ctlLabel_95"
        _ctlLabel_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_95.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_95.TabIndex = 94
        _ctlLabel_96.AutoSize = True
        _ctlLabel_96.BackColor = System.Drawing.Color.White
        _ctlLabel_96.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_96.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_96.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_96, CType(96, Short))
        _ctlLabel_96.Location = New System.Drawing.Point(311, 41)
        _ctlLabel_96.Name = "_ctlLabel_96"
        _ctlLabel_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_96.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_96.TabIndex = 95
        _ctlLabel_97.AutoSize = True
        _ctlLabel_97.BackColor = System.Drawing.Color.White
        _ctlLabel_97.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_97.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_97.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_97, CType(97, Short))
        _ctlLabel_97.Location = New System.Drawing.Point(313, 41)
        _ctlLabel_97.Name = "_ctlLabel_97"
        _ctlLabel_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_97.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_97.TabIndex = 96
        _ctlLabel_98.AutoSize = True
        _ctlLabel_98.BackColor = System.Drawing.Color.White
        _ctlLabel_98.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_98.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_98.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_98, CType(98, Short))
        _ctlLabel_98.Location = New System.Drawing.Point(333, 41)
        _ctlLabel_98.Name = "_ctlLabel_98"
        _ctlLabel_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_98.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_98.TabIndex = 97
        _ctlLabel_99.AutoSize = True
        _ctlLabel_99.BackColor = System.Drawing.Color.White
        _ctlLabel_99.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_99.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_99.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_99, CType(99, Short))
        _ctlLabel_99.Location = New System.Drawing.Point(348, 41)
        _ctlLabel_99.Name = "_ctlLabel_99"
        _ctlLabel_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_99.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_99.TabIndex = 98
        _ctlLabel_100.AutoSize = True
        _ctlLabel_100.BackColor = System.Drawing.Color.White
        _ctlLabel_100.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_100.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_100.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_100, CType(100, Short))
        _ctlLabel_100.Location = New System.Drawing.Point(395, 37)
        _ctlLabel_100.Name = "_ctlLabel_100"
        _ctlLabel_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_100.Size = New System.Drawing.Size(313, 12)
        _ctlLabel_100.TabIndex = 99
        _ctlLabel_100.Text = "14 . DURING THE LAST FIVE YEARS(TEN YEARS IN RHODE ISLAND)"
        _ctlLabel_101.AutoSize = True
        _ctlLabel_101.BackColor = System.Drawing.Color.White
        _ctlLabel_101.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_101.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_101.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_101, CType(101, Short))
        _ctlLabel_101.Location = New System.Drawing.Point(407, 37)
        _ctlLabel_101.Name = "_ctlLabel_101"
        _ctlLabel_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_101.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_101.TabIndex = 100
        _ctlLabel_102.AutoSize = True
        _ctlLabel_102.BackColor = System.Drawing.Color.White
        _ctlLabel_102.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_102.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_102.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_102, CType(102, Short))
        _ctlLabel_102.Location = New System.Drawing.Point(412, 37)
        _ctlLabel_102.Name = "_ctlLabel_102"
        _ctlLabel_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_102.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_102.TabIndex = 101
        _ctlLabel_103.AutoSize = True
        _ctlLabel_103.BackColor = System.Drawing.Color.White
        _ctlLabel_103.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_103.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_103.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_103, CType(103, Short))
        _ctlLabel_103.Location = New System.Drawing.Point(452, 37)
        _ctlLabel_103.Name = "_ctlLabel_103"
        _ctlLabel_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_103.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_103.TabIndex = 102
        _ctlLabel_104.AutoSize = True
        _ctlLabel_104.BackColor = System.Drawing.Color.White
        _ctlLabel_104.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_104.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_104.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_104, CType(104, Short))
        _ctlLabel_104.Location = New System.Drawing.Point(474, 37)
        _ctlLabel_104.Name = "_ctlLabel_104"
        _ctlLabel_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_104.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_104.TabIndex = 103
        _ctlLabel_105.AutoSize = True
        _ctlLabel_105.BackColor = System.Drawing.Color.White
        _ctlLabel_105.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_105.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_105.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_105, CType(105, Short))
        _ctlLabel_105.Location = New System.Drawing.Point(501, 37)
        _ctlLabel_105.Name = "_ctlLabel_105"
        _ctlLabel_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_105.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_105.TabIndex = 104
        _ctlLabel_106.AutoSize = True
        _ctlLabel_106.BackColor = System.Drawing.Color.White
        _ctlLabel_106.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_106.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_106.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_106, CType(106, Short))
        _ctlLabel_106.Location = New System.Drawing.Point(525, 37)
        _ctlLabel_106.Name = "_ctlLabel_106"
        _ctlLabel_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_106.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_106.TabIndex = 105
        _ctlLabel_107.AutoSize = True
        _ctlLabel_107.BackColor = System.Drawing.Color.White
        _ctlLabel_107.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_107.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_107.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_107, CType(107, Short))
        _ctlLabel_107.Location = New System.Drawing.Point(560, 37)
        _ctlLabel_107.Name = "_ctlLabel_107"
        _ctlLabel_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_107.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_107.TabIndex = 106
        _ctlLabel_108.AutoSize = True
        _ctlLabel_108.BackColor = System.Drawing.Color.White
        _ctlLabel_108.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_108.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_108.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_108, CType(108, Short))
        _ctlLabel_108.Location = New System.Drawing.Point(563, 37)
        _ctlLabel_108.Name = "_ctlLabel_108"
        _ctlLabel_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_108.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_108.TabIndex = 107
        _ctlLabel_109.AutoSize = True
        _ctlLabel_109.BackColor = System.Drawing.Color.White
        _ctlLabel_109.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_109.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_109.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_109, CType(109, Short))
        _ctlLabel_109.Location = New System.Drawing.Point(585, 37)
        _ctlLabel_109.Name = "_ctlLabel_109"
        _ctlLabel_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_109.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_109.TabIndex = 108
        _ctlLabel_110.AutoSize = True
        _ctlLabel_110.BackColor = System.Drawing.Color.White
        _ctlLabel_110.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_110.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_110.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_110, CType(110, Short))
        _ctlLabel_110.Location = New System.Drawing.Point(619, 37)
        _ctlLabel_110.Name = "_ctlLabel_110"
        _ctlLabel_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_110.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_110.TabIndex = 109
        _ctlLabel_111.AutoSize = True
        _ctlLabel_111.BackColor = System.Drawing.Color.White
        _ctlLabel_111.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_111.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_111.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_111, CType(111, Short))
        _ctlLabel_111.Location = New System.Drawing.Point(632, 37)
        _ctlLabel_111.Name = "_ctlLabel_111"
        _ctlLabel_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_111.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_111.TabIndex = 110
        _ctlLabel_112.AutoSize = True
        _ctlLabel_112.BackColor = System.Drawing.Color.White
        _ctlLabel_112.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_112.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_112.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_112, CType(112, Short))
        _ctlLabel_112.Location = New System.Drawing.Point(668, 37)
        _ctlLabel_112.Name = "_ctlLabel_112"
        _ctlLabel_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_112.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_112.TabIndex = 111
        _ctlLabel_113.AutoSize = True
        _ctlLabel_113.BackColor = System.Drawing.Color.White
        _ctlLabel_113.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_113.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_113.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_113, CType(113, Short))
        _ctlLabel_113.Location = New System.Drawing.Point(703, 37)
        _ctlLabel_113.Name = "_ctlLabel_113"
        _ctlLabel_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_113.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_113.TabIndex = 112
        _ctlLabel_114.AutoSize = True
        _ctlLabel_114.BackColor = System.Drawing.Color.White
        _ctlLabel_114.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_114.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_114.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_114, CType(114, Short))
        _ctlLabel_114.Location = New System.Drawing.Point(706, 37)
        _ctlLabel_114.Name = "_ctlLabel_114"
        _ctlLabel_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_114.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_114.TabIndex = 113
        _ctlLabel_115.AutoSize = True
        _ctlLabel_115.BackColor = System.Drawing.Color.White
        _ctlLabel_115.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_115.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_115.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_115, CType(115, Short))
        _ctlLabel_115.Location = New System.Drawing.Point(412, 47)
        _ctlLabel_115.Name = "_ctlLabel_115"
        _ctlLabel_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_115.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_115.TabIndex = 114
        _ctlLabel_116.AutoSize = True
        _ctlLabel_116.BackColor = System.Drawing.Color.White
        _ctlLabel_116.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_116.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_116.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_116, CType(116, Short))
        _ctlLabel_116.Location = New System.Drawing.Point(436, 47)
        _ctlLabel_116.Name = "_ctlLabel_116"
        _ctlLabel_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_116.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_116.TabIndex = 115
        _ctlLabel_117.AutoSize = True
        _ctlLabel_117.BackColor = System.Drawing.Color.White
        _ctlLabel_117.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_117.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_117.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_117, CType(117, Short))
        _ctlLabel_117.Location = New System.Drawing.Point(460, 47)
        _ctlLabel_117.Name = "_ctlLabel_117"
        _ctlLabel_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_117.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_117.TabIndex = 116
        _ctlLabel_118.AutoSize = True
        _ctlLabel_118.BackColor = System.Drawing.Color.White
        _ctlLabel_118.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_118.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_118.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_118, CType(118, Short))

    End Sub

End Class
