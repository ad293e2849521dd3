Partial Class frmPropCert
    Inherits Global.InsurancePro.frmLegacyACORDForm
#Region "Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        ctlLabel.SetIndex(_ctlLabel_62, CType(62, Short))
        Me._ctlLabel_62.Location = New System.Drawing.Point(413, 209)
        Me._ctlLabel_62.Name = "_ctlLabel_62"
        Me._ctlLabel_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_62.Size = New System.Drawing.Size(14, 14)
        Me._ctlLabel_62.TabIndex = 61
        Me._ctlLabel_62.Text = "D"
        Me._ctlLabel_63.AutoSize = True
        Me._ctlLabel_63.BackColor = System.Drawing.Color.White
        Me._ctlLabel_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_63.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_63, CType(63, Short))
        Me._ctlLabel_63.Location = New System.Drawing.Point(9, 228)
        Me._ctlLabel_63.Name = "_ctlLabel_63"
        Me._ctlLabel_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_63.Size = New System.Drawing.Size(72, 14)
        Me._ctlLabel_63.TabIndex = 62
        Me._ctlLabel_63.Text = "COVERAGES"
        Me._ctlLabel_64.AutoSize = True
        Me._ctlLabel_64.BackColor = System.Drawing.Color.White
        Me._ctlLabel_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_64.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_64.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_64, CType(64, Short))
        Me._ctlLabel_64.Location = New System.Drawing.Point(5, 244)
        Me._ctlLabel_64.Name = "_ctlLabel_64"
        Me._ctlLabel_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_64.Size = New System.Drawing.Size(701, 12)
        Me._ctlLabel_64.TabIndex = 63
        Me._ctlLabel_64.Text = "THIS IS TO CERTIFY THAT THE POLICIES OF INSURANCE LISTED BELOW HAVE BEEN ISSUED T" &
    "O THE INSURED NAMED ABOVE FOR THE POLICY PERIOD"
        Me._ctlLabel_65.AutoSize = True
        Me._ctlLabel_65.BackColor = System.Drawing.Color.White
        Me._ctlLabel_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_65.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_65.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_65, CType(65, Short))
        Me._ctlLabel_65.Location = New System.Drawing.Point(53, 244)
        Me._ctlLabel_65.Name = "_ctlLabel_65"
        Me._ctlLabel_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_65.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_65.TabIndex = 64
        Me._ctlLabel_66.AutoSize = True
        Me._ctlLabel_66.BackColor = System.Drawing.Color.White
        Me._ctlLabel_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_66.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_66.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_66, CType(66, Short))
        Me._ctlLabel_66.Location = New System.Drawing.Point(65, 244)
        Me._ctlLabel_66.Name = "_ctlLabel_66"
        Me._ctlLabel_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_66.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_66.TabIndex = 65
        Me._ctlLabel_67.AutoSize = True
        Me._ctlLabel_67.BackColor = System.Drawing.Color.White
        Me._ctlLabel_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_67.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_67.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_67, CType(67, Short))
        Me._ctlLabel_67.Location = New System.Drawing.Point(81, 244)
        Me._ctlLabel_67.Name = "_ctlLabel_67"
        Me._ctlLabel_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_67.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_67.TabIndex = 66
        Me._ctlLabel_68.AutoSize = True
        Me._ctlLabel_68.BackColor = System.Drawing.Color.White
        Me._ctlLabel_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_68.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_68.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_68, CType(68, Short))
        Me._ctlLabel_68.Location = New System.Drawing.Point(124, 244)
        Me._ctlLabel_68.Name = "_ctlLabel_68"
        Me._ctlLabel_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_68.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_68.TabIndex = 67
        Me._ctlLabel_69.AutoSize = True
        Me._ctlLabel_69.BackColor = System.Drawing.Color.White
        Me._ctlLabel_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_69.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_69.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_69, CType(69, Short))
        Me._ctlLabel_69.Location = New System.Drawing.Point(153, 244)
        Me._ctlLabel_69.Name = "_ctlLabel_69"
        Me._ctlLabel_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_69.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_69.TabIndex = 68
        Me._ctlLabel_70.AutoSize = True
        Me._ctlLabel_70.BackColor = System.Drawing.Color.White
        Me._ctlLabel_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_70.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_70.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_70, CType(70, Short))
        Me._ctlLabel_70.Location = New System.Drawing.Point(175, 244)
        Me._ctlLabel_70.Name = "_ctlLabel_70"
        Me._ctlLabel_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_70.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_70.TabIndex = 69
        Me._ctlLabel_71.AutoSize = True
        Me._ctlLabel_71.BackColor = System.Drawing.Color.White
        Me._ctlLabel_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_71.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_71.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_71, CType(71, Short))
        Me._ctlLabel_71.Location = New System.Drawing.Point(220, 244)
        Me._ctlLabel_71.Name = "_ctlLabel_71"
        Me._ctlLabel_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_71.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_71.TabIndex = 70
        Me._ctlLabel_72.AutoSize = True
        Me._ctlLabel_72.BackColor = System.Drawing.Color.White
        Me._ctlLabel_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_72.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_72.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_72, CType(72, Short))
        Me._ctlLabel_72.Location = New System.Drawing.Point(236, 244)
        Me._ctlLabel_72.Name = "_ctlLabel_72"
        Me._ctlLabel_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_72.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_72.TabIndex = 71
        Me._ctlLabel_73.AutoSize = True
        Me._ctlLabel_73.BackColor = System.Drawing.Color.White
        Me._ctlLabel_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_73.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_73.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_73, CType(73, Short))
        Me._ctlLabel_73.Location = New System.Drawing.Point(294, 244)
        Me._ctlLabel_73.Name = "_ctlLabel_73"
        Me._ctlLabel_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_73.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_73.TabIndex = 72
        Me._ctlLabel_74.AutoSize = True
        Me._ctlLabel_74.BackColor = System.Drawing.Color.White
        Me._ctlLabel_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_74.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_74.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_74, CType(74, Short))
        Me._ctlLabel_74.Location = New System.Drawing.Point(329, 244)
        Me._ctlLabel_74.Name = "_ctlLabel_74"
        Me._ctlLabel_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_74.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_74.TabIndex = 73
        Me._ctlLabel_75.AutoSize = True
        Me._ctlLabel_75.BackColor = System.Drawing.Color.White
        Me._ctlLabel_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_75.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_75.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_75, CType(75, Short))
        Me._ctlLabel_75.Location = New System.Drawing.Point(366, 244)
        Me._ctlLabel_75.Name = "_ctlLabel_75"
        Me._ctlLabel_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_75.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_75.TabIndex = 74
        Me._ctlLabel_76.AutoSize = True
        Me._ctlLabel_76.BackColor = System.Drawing.Color.White
        Me._ctlLabel_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_76.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_76.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_76, CType(76, Short))
        Me._ctlLabel_76.Location = New System.Drawing.Point(396, 244)
        Me._ctlLabel_76.Name = "_ctlLabel_76"
        Me._ctlLabel_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_76.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_76.TabIndex = 75
        Me._ctlLabel_77.AutoSize = True
        Me._ctlLabel_77.BackColor = System.Drawing.Color.White
        Me._ctlLabel_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_77.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_77.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_77, CType(77, Short))
        Me._ctlLabel_77.Location = New System.Drawing.Point(423, 244)
        Me._ctlLabel_77.Name = "_ctlLabel_77"
        Me._ctlLabel_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_77.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_77.TabIndex = 76
        Me._ctlLabel_78.AutoSize = True
        Me._ctlLabel_78.BackColor = System.Drawing.Color.White
        Me._ctlLabel_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_78.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_78.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_78, CType(78, Short))
        Me._ctlLabel_78.Location = New System.Drawing.Point(461, 244)
        Me._ctlLabel_78.Name = "_ctlLabel_78"
        Me._ctlLabel_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_78.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_78.TabIndex = 77
        Me._ctlLabel_79.AutoSize = True
        Me._ctlLabel_79.BackColor = System.Drawing.Color.White
        Me._ctlLabel_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_79.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_79.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_79, CType(79, Short))
        Me._ctlLabel_79.Location = New System.Drawing.Point(477, 244)
        Me._ctlLabel_79.Name = "_ctlLabel_79"
        Me._ctlLabel_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_79.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_79.TabIndex = 78
        Me._ctlLabel_80.AutoSize = True
        Me._ctlLabel_80.BackColor = System.Drawing.Color.White
        Me._ctlLabel_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_80.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_80.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_80, CType(80, Short))
        Me._ctlLabel_80.Location = New System.Drawing.Point(499, 244)
        Me._ctlLabel_80.Name = "_ctlLabel_80"
        Me._ctlLabel_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_80.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_80.TabIndex = 79
        Me._ctlLabel_81.AutoSize = True
        Me._ctlLabel_81.BackColor = System.Drawing.Color.White
        Me._ctlLabel_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_81.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_81.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_81, CType(81, Short))
        Me._ctlLabel_81.Location = New System.Drawing.Point(543, 244)
        Me._ctlLabel_81.Name = "_ctlLabel_81"
        Me._ctlLabel_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_81.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_81.TabIndex = 80
        Me._ctlLabel_82.AutoSize = True
        Me._ctlLabel_82.BackColor = System.Drawing.Color.White
        Me._ctlLabel_82.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_82.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_82.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_82, CType(82, Short))
        Me._ctlLabel_82.Location = New System.Drawing.Point(582, 244)
        Me._ctlLabel_82.Name = "_ctlLabel_82"
        Me._ctlLabel_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_82.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_82.TabIndex = 81
        Me._ctlLabel_83.AutoSize = True
        Me._ctlLabel_83.BackColor = System.Drawing.Color.White
        Me._ctlLabel_83.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_83.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_83.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_83, CType(83, Short))
        Me._ctlLabel_83.Location = New System.Drawing.Point(618, 244)
        Me._ctlLabel_83.Name = "_ctlLabel_83"
        Me._ctlLabel_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_83.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_83.TabIndex = 82
        Me._ctlLabel_84.AutoSize = True
        Me._ctlLabel_84.BackColor = System.Drawing.Color.White
        Me._ctlLabel_84.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_84.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_84.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_84, CType(84, Short))
        Me._ctlLabel_84.Location = New System.Drawing.Point(640, 244)
        Me._ctlLabel_84.Name = "_ctlLabel_84"
        Me._ctlLabel_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_84.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_84.TabIndex = 83
        Me._ctlLabel_85.AutoSize = True
        Me._ctlLabel_85.BackColor = System.Drawing.Color.White
        Me._ctlLabel_85.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_85.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_85.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_85, CType(85, Short))
        Me._ctlLabel_85.Location = New System.Drawing.Point(662, 244)
        Me._ctlLabel_85.Name = "_ctlLabel_85"
        Me._ctlLabel_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_85.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_85.TabIndex = 84
        Me._ctlLabel_86.AutoSize = True
        Me._ctlLabel_86.BackColor = System.Drawing.Color.White
        Me._ctlLabel_86.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_86.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_86.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_86, CType(86, Short))
        Me._ctlLabel_86.Location = New System.Drawing.Point(699, 244)
        Me._ctlLabel_86.Name = "_ctlLabel_86"
        Me._ctlLabel_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_86.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_86.TabIndex = 85
        Me._ctlLabel_87.AutoSize = True
        Me._ctlLabel_87.BackColor = System.Drawing.Color.White
        Me._ctlLabel_87.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_87.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_87.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_87, CType(87, Short))
        Me._ctlLabel_87.Location = New System.Drawing.Point(5, 255)
        Me._ctlLabel_87.Name = "_ctlLabel_87"
        Me._ctlLabel_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_87.Size = New System.Drawing.Size(704, 12)
        Me._ctlLabel_87.TabIndex = 86
        Me._ctlLabel_87.Text = "INDICATED , NOTWITHSTANDING ANY REQUIREMENT , TERM OR CONDITION OF ANY CONTRACT " &
    "OR OTHER DOCUMENT WITH RESPECT TO WHICH THIS"
        Me._ctlLabel_88.AutoSize = True
        Me._ctlLabel_88.BackColor = System.Drawing.Color.White
        Me._ctlLabel_88.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_88.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_88.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_88, CType(88, Short))
        Me._ctlLabel_88.Location = New System.Drawing.Point(80, 255)
        Me._ctlLabel_88.Name = "_ctlLabel_88"
        Me._ctlLabel_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_88.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_88.TabIndex = 87
        Me._ctlLabel_89.AutoSize = True
        Me._ctlLabel_89.BackColor = System.Drawing.Color.White
        Me._ctlLabel_89.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_89.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_89.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_89, CType(89, Short))
        Me._ctlLabel_89.Location = New System.Drawing.Point(86, 255)
        Me._ctlLabel_89.Name = "_ctlLabel_89"
        Me._ctlLabel_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_89.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_89.TabIndex = 88
        Me._ctlLabel_90.AutoSize = True
        Me._ctlLabel_90.BackColor = System.Drawing.Color.White
        Me._ctlLabel_90.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_90.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_90.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_90, CType(90, Short))
        Me._ctlLabel_90.Location = New System.Drawing.Point(185, 255)
        Me._ctlLabel_90.Name = "_ctlLabel_90"
        Me._ctlLabel_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_90.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_90.TabIndex = 89
        Me._ctlLabel_91.AutoSize = True
        Me._ctlLabel_91.BackColor = System.Drawing.Color.White
        Me._ctlLabel_91.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_91.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_91.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_91, CType(91, Short))
        Me._ctlLabel_91.Location = New System.Drawing.Point(209, 255)
        Me._ctlLabel_91.Name = "_ctlLabel_91"
        Me._ctlLabel_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_91.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_91.TabIndex = 90
        Me._ctlLabel_92.AutoSize = True
        Me._ctlLabel_92.BackColor = System.Drawing.Color.White
        Me._ctlLabel_92.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_92.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_92.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_92, CType(92, Short))
        Me._ctlLabel_92.Location = New System.Drawing.Point(276, 255)
        Me._ctlLabel_92.Name = "_ctlLabel_92"
        Me._ctlLabel_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_92.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_92.TabIndex = 91
        Me._ctlLabel_93.AutoSize = True
        Me._ctlLabel_93.BackColor = System.Drawing.Color.White
        Me._ctlLabel_93.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_93.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_93.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_93, CType(93, Short))
        Me._ctlLabel_93.Location = New System.Drawing.Point(282, 255)
        Me._ctlLabel_93.Name = "_ctlLabel_93"
        Me._ctlLabel_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_93.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_93.TabIndex = 92
        Me._ctlLabel_94.AutoSize = True
        Me._ctlLabel_94.BackColor = System.Drawing.Color.White
        Me._ctlLabel_94.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_94.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_94.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_94, CType(94, Short))
        Me._ctlLabel_94.Location = New System.Drawing.Point(312, 255)
        Me._ctlLabel_94.Name = "_ctlLabel_94"
        Me._ctlLabel_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_94.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_94.TabIndex = 93
        Me._ctlLabel_95.AutoSize = True
        Me._ctlLabel_95.BackColor = System.Drawing.Color.White
        Me._ctlLabel_95.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_95.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_95.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_95, CType(95, Short))
        Me._ctlLabel_95.Location = New System.Drawing.Point(328, 255)
        Me._ctlLabel_95.Name = "_ctlLabel_95"
        Me._ctlLabel_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_95.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_95.TabIndex = 94
        Me._ctlLabel_96.AutoSize = True
        Me._ctlLabel_96.BackColor = System.Drawing.Color.White
        Me._ctlLabel_96.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_96.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_96.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_96, CType(96, Short))
        Me._ctlLabel_96.Location = New System.Drawing.Point(385, 255)
        Me._ctlLabel_96.Name = "_ctlLabel_96"
        Me._ctlLabel_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_96.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_96.TabIndex = 95
        Me._ctlLabel_97.AutoSize = True
        Me._ctlLabel_97.BackColor = System.Drawing.Color.White
        Me._ctlLabel_97.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_97.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_97.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_97, CType(97, Short))
        Me._ctlLabel_97.Location = New System.Drawing.Point(401, 255)
        Me._ctlLabel_97.Name = "_ctlLabel_97"
        Me._ctlLabel_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_97.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_97.TabIndex = 96
        Me._ctlLabel_98.AutoSize = True
        Me._ctlLabel_98.BackColor = System.Drawing.Color.White
        Me._ctlLabel_98.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_98.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_98.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_98, CType(98, Short))
        Me._ctlLabel_98.Location = New System.Drawing.Point(425, 255)
        Me._ctlLabel_98.Name = "_ctlLabel_98"
        Me._ctlLabel_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_98.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_98.TabIndex = 97
        Me._ctlLabel_99.AutoSize = True
        Me._ctlLabel_99.BackColor = System.Drawing.Color.White
        Me._ctlLabel_99.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_99.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_99.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_99, CType(99, Short))
        Me._ctlLabel_99.Location = New System.Drawing.Point(482, 255)
        Me._ctlLabel_99.Name = "_ctlLabel_99"
        Me._ctlLabel_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_99.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_99.TabIndex = 98
        Me._ctlLabel_100.AutoSize = True
        Me._ctlLabel_100.BackColor = System.Drawing.Color.White
        Me._ctlLabel_100.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_100.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_100.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_100, CType(100, Short))
        Me._ctlLabel_100.Location = New System.Drawing.Point(498, 255)
        Me._ctlLabel_100.Name = "_ctlLabel_100"
        Me._ctlLabel_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_100.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_100.TabIndex = 99
        Me._ctlLabel_101.AutoSize = True
        Me._ctlLabel_101.BackColor = System.Drawing.Color.White
        Me._ctlLabel_101.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_101.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_101.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_101, CType(101, Short))
        Me._ctlLabel_101.Location = New System.Drawing.Point(534, 255)
        Me._ctlLabel_101.Name = "_ctlLabel_101"
        Me._ctlLabel_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_101.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_101.TabIndex = 100
        Me._ctlLabel_102.AutoSize = True
        Me._ctlLabel_102.BackColor = System.Drawing.Color.White
        Me._ctlLabel_102.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_102.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_102.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_102, CType(102, Short))
        Me._ctlLabel_102.Location = New System.Drawing.Point(592, 255)
        Me._ctlLabel_102.Name = "_ctlLabel_102"
        Me._ctlLabel_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_102.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_102.TabIndex = 101
        Me._ctlLabel_103.AutoSize = True
        Me._ctlLabel_103.BackColor = System.Drawing.Color.White
        Me._ctlLabel_103.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_103.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_103.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_103, CType(103, Short))
        Me._ctlLabel_103.Location = New System.Drawing.Point(621, 255)
        Me._ctlLabel_103.Name = "_ctlLabel_103"
        Me._ctlLabel_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_103.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_103.TabIndex = 102
        Me._ctlLabel_104.AutoSize = True
        Me._ctlLabel_104.BackColor = System.Drawing.Color.White
        Me._ctlLabel_104.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_104.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_104.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_104, CType(104, Short))
        Me._ctlLabel_104.Location = New System.Drawing.Point(665, 255)
        Me._ctlLabel_104.Name = "_ctlLabel_104"
        Me._ctlLabel_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_104.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_104.TabIndex = 103
        Me._ctlLabel_105.AutoSize = True
        Me._ctlLabel_105.BackColor = System.Drawing.Color.White
        Me._ctlLabel_105.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_105.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_105.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_105, CType(105, Short))
        Me._ctlLabel_105.Location = New System.Drawing.Point(682, 255)
        Me._ctlLabel_105.Name = "_ctlLabel_105"
        Me._ctlLabel_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_105.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_105.TabIndex = 104
        Me._ctlLabel_106.AutoSize = True
        Me._ctlLabel_106.BackColor = System.Drawing.Color.White
        Me._ctlLabel_106.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_106.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_106.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_106, CType(106, Short))
        Me._ctlLabel_106.Location = New System.Drawing.Point(718, 255)
        Me._ctlLabel_106.Name = "_ctlLabel_106"
        Me._ctlLabel_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_106.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_106.TabIndex = 105
        Me._ctlLabel_107.AutoSize = True
        Me._ctlLabel_107.BackColor = System.Drawing.Color.White
        Me._ctlLabel_107.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_107.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_107.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_107, CType(107, Short))
        Me._ctlLabel_107.Location = New System.Drawing.Point(5, 266)
        Me._ctlLabel_107.Name = "_ctlLabel_107"
        Me._ctlLabel_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_107.Size = New System.Drawing.Size(763, 13)
        Me._ctlLabel_107.TabIndex = 106
        Me._ctlLabel_107.Text = "CERTIFICATE MAY BE ISSUED OR MAY PERTAIN , THE INSURANCE AFFORDED BY THE POLICIE" &
    "S DESCRIBED HEREIN IS SUBJECT TO ALL THE TERMS ,"
        Me._ctlLabel_108.AutoSize = True
        Me._ctlLabel_108.BackColor = System.Drawing.Color.White
        Me._ctlLabel_108.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_108.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_108.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_108, CType(108, Short))
        Me._ctlLabel_108.Location = New System.Drawing.Point(91, 266)
        Me._ctlLabel_108.Name = "_ctlLabel_108"
        Me._ctlLabel_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_108.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_108.TabIndex = 107
        Me._ctlLabel_109.AutoSize = True
        Me._ctlLabel_109.BackColor = System.Drawing.Color.White
        Me._ctlLabel_109.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_109.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_109.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_109, CType(109, Short))
        Me._ctlLabel_109.Location = New System.Drawing.Point(117, 266)
        Me._ctlLabel_109.Name = "_ctlLabel_109"
        Me._ctlLabel_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_109.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_109.TabIndex = 108
        Me._ctlLabel_110.AutoSize = True
        Me._ctlLabel_110.BackColor = System.Drawing.Color.White
        Me._ctlLabel_110.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_110.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_110.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_110, CType(110, Short))
        Me._ctlLabel_110.Location = New System.Drawing.Point(132, 266)
        Me._ctlLabel_110.Name = "_ctlLabel_110"
        Me._ctlLabel_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_110.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_110.TabIndex = 109
        Me._ctlLabel_111.AutoSize = True
        Me._ctlLabel_111.BackColor = System.Drawing.Color.White
        Me._ctlLabel_111.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_111.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_111.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_111, CType(111, Short))
        Me._ctlLabel_111.Location = New System.Drawing.Point(169, 266)
        Me._ctlLabel_111.Name = "_ctlLabel_111"
        Me._ctlLabel_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_111.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_111.TabIndex = 110
        Me._ctlLabel_112.AutoSize = True
        Me._ctlLabel_112.BackColor = System.Drawing.Color.White
        Me._ctlLabel_112.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_112.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_112.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_112, CType(112, Short))
        Me._ctlLabel_112.Location = New System.Drawing.Point(186, 266)
        Me._ctlLabel_112.Name = "_ctlLabel_112"
        Me._ctlLabel_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_112.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_112.TabIndex = 111
        Me._ctlLabel_113.AutoSize = True
        Me._ctlLabel_113.BackColor = System.Drawing.Color.White
        Me._ctlLabel_113.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_113.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_113.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_113, CType(113, Short))
        Me._ctlLabel_113.Location = New System.Drawing.Point(211, 266)
        Me._ctlLabel_113.Name = "_ctlLabel_113"
        Me._ctlLabel_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_113.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_113.TabIndex = 112
        Me._ctlLabel_114.AutoSize = True
        Me._ctlLabel_114.BackColor = System.Drawing.Color.White
        Me._ctlLabel_114.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_114.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_114.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_114, CType(114, Short))
        Me._ctlLabel_114.Location = New System.Drawing.Point(251, 266)
        Me._ctlLabel_114.Name = "_ctlLabel_114"
        Me._ctlLabel_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_114.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_114.TabIndex = 113
        Me._ctlLabel_115.AutoSize = True
        Me._ctlLabel_115.BackColor = System.Drawing.Color.White
        Me._ctlLabel_115.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_115.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_115.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_115, CType(115, Short))
        Me._ctlLabel_115.Location = New System.Drawing.Point(258, 266)
        Me._ctlLabel_115.Name = "_ctlLabel_115"
        Me._ctlLabel_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_115.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_115.TabIndex = 114
        Me._ctlLabel_116.AutoSize = True
        Me._ctlLabel_116.BackColor = System.Drawing.Color.White
        Me._ctlLabel_116.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_116.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_116.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_116, CType(116, Short))
        Me._ctlLabel_116.Location = New System.Drawing.Point(279, 266)
        Me._ctlLabel_116.Name = "_ctlLabel_116"
        Me._ctlLabel_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_116.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_116.TabIndex = 115
        Me._ctlLabel_117.AutoSize = True
        Me._ctlLabel_117.BackColor = System.Drawing.Color.White
        Me._ctlLabel_117.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_117.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_117.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_117, CType(117, Short))
        Me._ctlLabel_117.Location = New System.Drawing.Point(338, 266)
        Me._ctlLabel_117.Name = "_ctlLabel_117"
        Me._ctlLabel_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_117.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_117.TabIndex = 116
        Me._ctlLabel_118.AutoSize = True
        Me._ctlLabel_118.BackColor = System.Drawing.Color.White
        Me._ctlLabel_118.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_118.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_118.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_118, CType(118, Short))
        Me._ctlLabel_118.Location = New System.Drawing.Point(392, 266)
        Me._ctlLabel_118.Name = "_ctlLabel_118"
        Me._ctlLabel_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_118.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_118.TabIndex = 117
        Me._ctlLabel_119.AutoSize = True
        Me._ctlLabel_119.BackColor = System.Drawing.Color.White
        Me._ctlLabel_119.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_119.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_119.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_119, CType(119, Short))
        Me._ctlLabel_119.Location = New System.Drawing.Point(408, 266)
        Me._ctlLabel_119.Name = "_ctlLabel_119"
        Me._ctlLabel_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_119.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_119.TabIndex = 118
        Me._ctlLabel_120.AutoSize = True
        Me._ctlLabel_120.BackColor = System.Drawing.Color.White
        Me._ctlLabel_120.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_120.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_120.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_120, CType(120, Short))
        Me._ctlLabel_120.Location = New System.Drawing.Point(430, 266)
        Me._ctlLabel_120.Name = "_ctlLabel_120"
        Me._ctlLabel_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_120.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_120.TabIndex = 119
        Me._ctlLabel_121.AutoSize = True
        Me._ctlLabel_121.BackColor = System.Drawing.Color.White
        Me._ctlLabel_121.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_121.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_121.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_121, CType(121, Short))
        Me._ctlLabel_121.Location = New System.Drawing.Point(474, 266)
        Me._ctlLabel_121.Name = "_ctlLabel_121"
        Me._ctlLabel_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_121.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_121.TabIndex = 120
        Me._ctlLabel_122.AutoSize = True
        Me._ctlLabel_122.BackColor = System.Drawing.Color.White
        Me._ctlLabel_122.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_122.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_122.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_122, CType(122, Short))
        Me._ctlLabel_122.Location = New System.Drawing.Point(530, 266)
        Me._ctlLabel_122.Name = "_ctlLabel_122"
        Me._ctlLabel_122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_122.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_122.TabIndex = 121
        Me._ctlLabel_123.AutoSize = True
        Me._ctlLabel_123.BackColor = System.Drawing.Color.White
        Me._ctlLabel_123.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_123.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_123.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_123, CType(123, Short))
        Me._ctlLabel_123.Location = New System.Drawing.Point(567, 266)
        Me._ctlLabel_123.Name = "_ctlLabel_123"
        Me._ctlLabel_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_123.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_123.TabIndex = 122
        Me._ctlLabel_124.AutoSize = True
        Me._ctlLabel_124.BackColor = System.Drawing.Color.White
        Me._ctlLabel_124.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_124.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_124.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_124, CType(124, Short))
        Me._ctlLabel_124.Location = New System.Drawing.Point(579, 266)
        Me._ctlLabel_124.Name = "_ctlLabel_124"
        Me._ctlLabel_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_124.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_124.TabIndex = 123
        Me._ctlLabel_125.AutoSize = True
        Me._ctlLabel_125.BackColor = System.Drawing.Color.White
        Me._ctlLabel_125.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_125.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_125.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_125, CType(125, Short))
        Me._ctlLabel_125.Location = New System.Drawing.Point(625, 266)
        Me._ctlLabel_125.Name = "_ctlLabel_125"
        Me._ctlLabel_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_125.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_125.TabIndex = 124
        Me._ctlLabel_126.AutoSize = True
        Me._ctlLabel_126.BackColor = System.Drawing.Color.White
        Me._ctlLabel_126.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_126.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_126.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_126, CType(126, Short))
        Me._ctlLabel_126.Location = New System.Drawing.Point(641, 266)
        Me._ctlLabel_126.Name = "_ctlLabel_126"
        Me._ctlLabel_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_126.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_126.TabIndex = 125
        Me._ctlLabel_127.AutoSize = True
        Me._ctlLabel_127.BackColor = System.Drawing.Color.White
        Me._ctlLabel_127.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_127.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_127.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_127, CType(127, Short))
        Me._ctlLabel_127.Location = New System.Drawing.Point(662, 266)
        Me._ctlLabel_127.Name = "_ctlLabel_127"
        Me._ctlLabel_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_127.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_127.TabIndex = 126
        Me._ctlLabel_128.AutoSize = True
        Me._ctlLabel_128.BackColor = System.Drawing.Color.White
        Me._ctlLabel_128.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_128.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_128.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_128, CType(128, Short))
        Me._ctlLabel_128.Location = New System.Drawing.Point(684, 266)
        Me._ctlLabel_128.Name = "_ctlLabel_128"
        Me._ctlLabel_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_128.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_128.TabIndex = 127
        Me._ctlLabel_129.AutoSize = True
        Me._ctlLabel_129.BackColor = System.Drawing.Color.White
        Me._ctlLabel_129.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_129.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_129.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_129, CType(129, Short))
        Me._ctlLabel_129.Location = New System.Drawing.Point(716, 266)
        Me._ctlLabel_129.Name = "_ctlLabel_129"
        Me._ctlLabel_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_129.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_129.TabIndex = 128
        Me._ctlLabel_130.AutoSize = True
        Me._ctlLabel_130.BackColor = System.Drawing.Color.White
        Me._ctlLabel_130.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_130.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_130.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_130, CType(130, Short))
        Me._ctlLabel_130.Location = New System.Drawing.Point(5, 278)
        Me._ctlLabel_130.Name = "_ctlLabel_130"
        Me._ctlLabel_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_130.Size = New System.Drawing.Size(528, 12)
        Me._ctlLabel_130.TabIndex = 129
        Me._ctlLabel_130.Text = "EXCLUSIONS AND CONDITIONS OF SUCH POLICIES . LIMITS SHOWN MAY HAVE BEEN REDUCED " &
    "BY PAID CLAIMS ."
        Me._ctlLabel_131.AutoSize = True
        Me._ctlLabel_131.BackColor = System.Drawing.Color.White
        Me._ctlLabel_131.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_131.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_131.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_131, CType(131, Short))
        Me._ctlLabel_131.Location = New System.Drawing.Point(92, 278)
        Me._ctlLabel_131.Name = "_ctlLabel_131"
        Me._ctlLabel_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_131.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_131.TabIndex = 130
        Me._ctlLabel_132.AutoSize = True
        Me._ctlLabel_132.BackColor = System.Drawing.Color.White
        Me._ctlLabel_132.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_132.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_132.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_132, CType(132, Short))
        Me._ctlLabel_132.Location = New System.Drawing.Point(116, 278)
        Me._ctlLabel_132.Name = "_ctlLabel_132"
        Me._ctlLabel_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_132.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_132.TabIndex = 131
        Me._ctlLabel_133.AutoSize = True
        Me._ctlLabel_133.BackColor = System.Drawing.Color.White
        Me._ctlLabel_133.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_133.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_133.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_133, CType(133, Short))
        Me._ctlLabel_133.Location = New System.Drawing.Point(179, 278)
        Me._ctlLabel_133.Name = "_ctlLabel_133"
        Me._ctlLabel_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_133.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_133.TabIndex = 132
        Me._ctlLabel_134.AutoSize = True
        Me._ctlLabel_134.BackColor = System.Drawing.Color.White
        Me._ctlLabel_134.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_134.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_134.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_134, CType(134, Short))
        Me._ctlLabel_134.Location = New System.Drawing.Point(195, 278)
        Me._ctlLabel_134.Name = "_ctlLabel_134"
        Me._ctlLabel_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_134.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_134.TabIndex = 133
        Me._ctlLabel_135.AutoSize = True
        Me._ctlLabel_135.BackColor = System.Drawing.Color.White
        Me._ctlLabel_135.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_135.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_135.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_135, CType(135, Short))
        Me._ctlLabel_135.Location = New System.Drawing.Point(225, 278)
        Me._ctlLabel_135.Name = "_ctlLabel_135"
        Me._ctlLabel_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_135.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_135.TabIndex = 134
        Me._ctlLabel_136.AutoSize = True
        Me._ctlLabel_136.BackColor = System.Drawing.Color.White
        Me._ctlLabel_136.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_136.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_136.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_136, CType(136, Short))
        Me._ctlLabel_136.Location = New System.Drawing.Point(267, 278)
        Me._ctlLabel_136.Name = "_ctlLabel_136"
        Me._ctlLabel_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_136.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_136.TabIndex = 135
        Me._ctlLabel_137.AutoSize = True
        Me._ctlLabel_137.BackColor = System.Drawing.Color.White
        Me._ctlLabel_137.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_137.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_137.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_137, CType(137, Short))
        Me._ctlLabel_137.Location = New System.Drawing.Point(273, 278)
        Me._ctlLabel_137.Name = "_ctlLabel_137"
        Me._ctlLabel_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_137.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_137.TabIndex = 136
        Me._ctlLabel_138.AutoSize = True
        Me._ctlLabel_138.BackColor = System.Drawing.Color.White
        Me._ctlLabel_138.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_138.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
#End Region
End Class
