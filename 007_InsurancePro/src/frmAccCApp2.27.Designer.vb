Partial Class frmAccCApp2
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        '_ctlLabel_76
        '
        Me._ctlLabel_76.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_76, CType(76, Short))
        Me._ctlLabel_76.Location = New System.Drawing.Point(9, 200)
        Me._ctlLabel_76.Name = "_ctlLabel_76"
        Me._ctlLabel_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_76.Size = New System.Drawing.Size(11, 10)
        Me._ctlLabel_76.TabIndex = 77
        Me._ctlLabel_76.Text = "C"
        '
        '_ctlLabel_77
        '
        Me._ctlLabel_77.AutoSize = True
        Me._ctlLabel_77.BackColor = System.Drawing.Color.White
        Me._ctlLabel_77.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_77.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_77.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_77, CType(77, Short))
        Me._ctlLabel_77.Location = New System.Drawing.Point(18, 202)
        Me._ctlLabel_77.Name = "_ctlLabel_77"
        Me._ctlLabel_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_77.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_77.TabIndex = 78
        Me._ctlLabel_77.Text = "A"
        '
        '_ctlLabel_78
        '
        Me._ctlLabel_78.AutoSize = True
        Me._ctlLabel_78.BackColor = System.Drawing.Color.White
        Me._ctlLabel_78.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_78.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_78.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_78, CType(78, Short))
        Me._ctlLabel_78.Location = New System.Drawing.Point(34, 200)
        Me._ctlLabel_78.Name = "_ctlLabel_78"
        Me._ctlLabel_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_78.Size = New System.Drawing.Size(7, 10)
        Me._ctlLabel_78.TabIndex = 79
        Me._ctlLabel_78.Text = "I"
        '
        '_ctlLabel_79
        '
        Me._ctlLabel_79.AutoSize = True
        Me._ctlLabel_79.BackColor = System.Drawing.Color.White
        Me._ctlLabel_79.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_79.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_79.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_79, CType(79, Short))
        Me._ctlLabel_79.Location = New System.Drawing.Point(45, 197)
        Me._ctlLabel_79.Name = "_ctlLabel_79"
        Me._ctlLabel_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_79.Size = New System.Drawing.Size(59, 10)
        Me._ctlLabel_79.TabIndex = 80
        Me._ctlLabel_79.Text = "FIRE DAMAGE"
        '
        '_ctlLabel_80
        '
        Me._ctlLabel_80.AutoSize = True
        Me._ctlLabel_80.BackColor = System.Drawing.Color.White
        Me._ctlLabel_80.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_80.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_80.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_80, CType(80, Short))
        Me._ctlLabel_80.Location = New System.Drawing.Point(64, 197)
        Me._ctlLabel_80.Name = "_ctlLabel_80"
        Me._ctlLabel_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_80.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_80.TabIndex = 81
        '
        '_ctlLabel_81
        '
        Me._ctlLabel_81.AutoSize = True
        Me._ctlLabel_81.BackColor = System.Drawing.Color.White
        Me._ctlLabel_81.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_81.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_81.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_81, CType(81, Short))
        Me._ctlLabel_81.Location = New System.Drawing.Point(10, 207)
        Me._ctlLabel_81.Name = "_ctlLabel_81"
        Me._ctlLabel_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_81.Size = New System.Drawing.Size(7, 10)
        Me._ctlLabel_81.TabIndex = 82
        Me._ctlLabel_81.Text = "I"
        '
        '_ctlLabel_82
        '
        Me._ctlLabel_82.AutoSize = True
        Me._ctlLabel_82.BackColor = System.Drawing.Color.White
        Me._ctlLabel_82.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_82.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_82.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_82, CType(82, Short))
        Me._ctlLabel_82.Location = New System.Drawing.Point(19, 211)
        Me._ctlLabel_82.Name = "_ctlLabel_82"
        Me._ctlLabel_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_82.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_82.TabIndex = 83
        Me._ctlLabel_82.Text = "B"
        '
        '_ctlLabel_83
        '
        Me._ctlLabel_83.AutoSize = True
        Me._ctlLabel_83.BackColor = System.Drawing.Color.White
        Me._ctlLabel_83.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_83.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_83.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_83, CType(83, Short))
        Me._ctlLabel_83.Location = New System.Drawing.Point(32, 207)
        Me._ctlLabel_83.Name = "_ctlLabel_83"
        Me._ctlLabel_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_83.Size = New System.Drawing.Size(12, 10)
        Me._ctlLabel_83.TabIndex = 84
        Me._ctlLabel_83.Text = "M"
        '
        '_ctlLabel_84
        '
        Me._ctlLabel_84.AutoSize = True
        Me._ctlLabel_84.BackColor = System.Drawing.Color.White
        Me._ctlLabel_84.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_84.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_84.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_84, CType(84, Short))
        Me._ctlLabel_84.Location = New System.Drawing.Point(9, 216)
        Me._ctlLabel_84.Name = "_ctlLabel_84"
        Me._ctlLabel_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_84.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_84.TabIndex = 85
        Me._ctlLabel_84.Text = "A"
        '
        '_ctlLabel_85
        '
        Me._ctlLabel_85.AutoSize = True
        Me._ctlLabel_85.BackColor = System.Drawing.Color.White
        Me._ctlLabel_85.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_85.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_85.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_85, CType(85, Short))
        Me._ctlLabel_85.Location = New System.Drawing.Point(20, 218)
        Me._ctlLabel_85.Name = "_ctlLabel_85"
        Me._ctlLabel_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_85.Size = New System.Drawing.Size(7, 10)
        Me._ctlLabel_85.TabIndex = 86
        Me._ctlLabel_85.Text = "I"
        '
        '_ctlLabel_86
        '
        Me._ctlLabel_86.AutoSize = True
        Me._ctlLabel_86.BackColor = System.Drawing.Color.White
        Me._ctlLabel_86.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_86.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_86.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_86, CType(86, Short))
        Me._ctlLabel_86.Location = New System.Drawing.Point(34, 216)
        Me._ctlLabel_86.Name = "_ctlLabel_86"
        Me._ctlLabel_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_86.Size = New System.Drawing.Size(7, 10)
        Me._ctlLabel_86.TabIndex = 87
        Me._ctlLabel_86.Text = "I"
        '
        '_ctlLabel_87
        '
        Me._ctlLabel_87.AutoSize = True
        Me._ctlLabel_87.BackColor = System.Drawing.Color.White
        Me._ctlLabel_87.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_87.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_87.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_87, CType(87, Short))
        Me._ctlLabel_87.Location = New System.Drawing.Point(45, 213)
        Me._ctlLabel_87.Name = "_ctlLabel_87"
        Me._ctlLabel_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_87.Size = New System.Drawing.Size(78, 10)
        Me._ctlLabel_87.TabIndex = 88
        Me._ctlLabel_87.Text = "MEDICAL EXPENSE"
        '
        '_ctlLabel_88
        '
        Me._ctlLabel_88.AutoSize = True
        Me._ctlLabel_88.BackColor = System.Drawing.Color.White
        Me._ctlLabel_88.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_88.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_88.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_88, CType(88, Short))
        Me._ctlLabel_88.Location = New System.Drawing.Point(83, 213)
        Me._ctlLabel_88.Name = "_ctlLabel_88"
        Me._ctlLabel_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_88.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_88.TabIndex = 89
        '
        '_ctlLabel_89
        '
        Me._ctlLabel_89.AutoSize = True
        Me._ctlLabel_89.BackColor = System.Drawing.Color.White
        Me._ctlLabel_89.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_89.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_89.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_89, CType(89, Short))
        Me._ctlLabel_89.Location = New System.Drawing.Point(9, 224)
        Me._ctlLabel_89.Name = "_ctlLabel_89"
        Me._ctlLabel_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_89.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_89.TabIndex = 90
        Me._ctlLabel_89.Text = "L"
        '
        '_ctlLabel_90
        '
        Me._ctlLabel_90.AutoSize = True
        Me._ctlLabel_90.BackColor = System.Drawing.Color.White
        Me._ctlLabel_90.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_90.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_90.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_90, CType(90, Short))
        Me._ctlLabel_90.Location = New System.Drawing.Point(19, 226)
        Me._ctlLabel_90.Name = "_ctlLabel_90"
        Me._ctlLabel_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_90.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_90.TabIndex = 91
        Me._ctlLabel_90.Text = "L"
        '
        '_ctlLabel_91
        '
        Me._ctlLabel_91.AutoSize = True
        Me._ctlLabel_91.BackColor = System.Drawing.Color.White
        Me._ctlLabel_91.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_91.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_91.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_91, CType(91, Short))
        Me._ctlLabel_91.Location = New System.Drawing.Point(33, 223)
        Me._ctlLabel_91.Name = "_ctlLabel_91"
        Me._ctlLabel_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_91.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_91.TabIndex = 92
        Me._ctlLabel_91.Text = "T"
        '
        '_ctlLabel_92
        '
        Me._ctlLabel_92.AutoSize = True
        Me._ctlLabel_92.BackColor = System.Drawing.Color.White
        Me._ctlLabel_92.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_92.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_92.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_92, CType(92, Short))
        Me._ctlLabel_92.Location = New System.Drawing.Point(20, 235)
        Me._ctlLabel_92.Name = "_ctlLabel_92"
        Me._ctlLabel_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_92.Size = New System.Drawing.Size(7, 10)
        Me._ctlLabel_92.TabIndex = 93
        Me._ctlLabel_92.Text = "I"
        '
        '_ctlLabel_93
        '
        Me._ctlLabel_93.AutoSize = True
        Me._ctlLabel_93.BackColor = System.Drawing.Color.White
        Me._ctlLabel_93.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_93.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_93.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_93, CType(93, Short))
        Me._ctlLabel_93.Location = New System.Drawing.Point(33, 231)
        Me._ctlLabel_93.Name = "_ctlLabel_93"
        Me._ctlLabel_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_93.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_93.TabIndex = 94
        Me._ctlLabel_93.Text = "S"
        '
        '_ctlLabel_94
        '
        Me._ctlLabel_94.AutoSize = True
        Me._ctlLabel_94.BackColor = System.Drawing.Color.White
        Me._ctlLabel_94.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_94.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_94.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_94, CType(94, Short))
        Me._ctlLabel_94.Location = New System.Drawing.Point(50, 232)
        Me._ctlLabel_94.Name = "_ctlLabel_94"
        Me._ctlLabel_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_94.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_94.TabIndex = 95
        Me._ctlLabel_94.Text = "BODILY"
        '
        '_ctlLabel_95
        '
        Me._ctlLabel_95.AutoSize = True
        Me._ctlLabel_95.BackColor = System.Drawing.Color.White
        Me._ctlLabel_95.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_95.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_95.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_95, CType(95, Short))
        Me._ctlLabel_95.Location = New System.Drawing.Point(85, 229)
        Me._ctlLabel_95.Name = "_ctlLabel_95"
        Me._ctlLabel_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_95.Size = New System.Drawing.Size(63, 10)
        Me._ctlLabel_95.TabIndex = 96
        Me._ctlLabel_95.Text = "OCCURRENCE"
        '
        '_ctlLabel_96
        '
        Me._ctlLabel_96.AutoSize = True
        Me._ctlLabel_96.BackColor = System.Drawing.Color.White
        Me._ctlLabel_96.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_96.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_96.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_96, CType(96, Short))
        Me._ctlLabel_96.Location = New System.Drawing.Point(19, 242)
        Me._ctlLabel_96.Name = "_ctlLabel_96"
        Me._ctlLabel_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_96.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_96.TabIndex = 97
        Me._ctlLabel_96.Text = "T"
        '
        '_ctlLabel_97
        '
        Me._ctlLabel_97.AutoSize = True
        Me._ctlLabel_97.BackColor = System.Drawing.Color.White
        Me._ctlLabel_97.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_97.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_97.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_97, CType(97, Short))
        Me._ctlLabel_97.Location = New System.Drawing.Point(18, 250)
        Me._ctlLabel_97.Name = "_ctlLabel_97"
        Me._ctlLabel_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_97.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_97.TabIndex = 98
        Me._ctlLabel_97.Text = "Y"
        '
        '_ctlLabel_98
        '
        Me._ctlLabel_98.AutoSize = True
        Me._ctlLabel_98.BackColor = System.Drawing.Color.White
        Me._ctlLabel_98.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_98.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_98.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_98, CType(98, Short))
        Me._ctlLabel_98.Location = New System.Drawing.Point(50, 241)
        Me._ctlLabel_98.Name = "_ctlLabel_98"
        Me._ctlLabel_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_98.Size = New System.Drawing.Size(34, 10)
        Me._ctlLabel_98.TabIndex = 99
        Me._ctlLabel_98.Text = "INJURY"
        '
        '_ctlLabel_99
        '
        Me._ctlLabel_99.AutoSize = True
        Me._ctlLabel_99.BackColor = System.Drawing.Color.White
        Me._ctlLabel_99.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_99.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_99.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_99, CType(99, Short))
        Me._ctlLabel_99.Location = New System.Drawing.Point(85, 245)
        Me._ctlLabel_99.Name = "_ctlLabel_99"
        Me._ctlLabel_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_99.Size = New System.Drawing.Size(54, 10)
        Me._ctlLabel_99.TabIndex = 100
        Me._ctlLabel_99.Text = "AGGREGATE"
        '
        '_ctlLabel_100
        '
        Me._ctlLabel_100.AutoSize = True
        Me._ctlLabel_100.BackColor = System.Drawing.Color.White
        Me._ctlLabel_100.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_100.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_100.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_100, CType(100, Short))
        Me._ctlLabel_100.Location = New System.Drawing.Point(39, 264)
        Me._ctlLabel_100.Name = "_ctlLabel_100"
        Me._ctlLabel_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_100.Size = New System.Drawing.Size(48, 10)
        Me._ctlLabel_100.TabIndex = 101
        Me._ctlLabel_100.Text = "PROPERTY"
        '
        '_ctlLabel_101
        '
        Me._ctlLabel_101.AutoSize = True
        Me._ctlLabel_101.BackColor = System.Drawing.Color.White
        Me._ctlLabel_101.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_101.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_101.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_101, CType(101, Short))
        Me._ctlLabel_101.Location = New System.Drawing.Point(85, 261)
        Me._ctlLabel_101.Name = "_ctlLabel_101"
        Me._ctlLabel_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_101.Size = New System.Drawing.Size(63, 10)
        Me._ctlLabel_101.TabIndex = 102
        Me._ctlLabel_101.Text = "OCCURRENCE"
        '
        '_ctlLabel_102
        '
        Me._ctlLabel_102.AutoSize = True
        Me._ctlLabel_102.BackColor = System.Drawing.Color.White
        Me._ctlLabel_102.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_102.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_102.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_102, CType(102, Short))
        Me._ctlLabel_102.Location = New System.Drawing.Point(42, 273)
        Me._ctlLabel_102.Name = "_ctlLabel_102"
        Me._ctlLabel_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_102.Size = New System.Drawing.Size(39, 10)
        Me._ctlLabel_102.TabIndex = 103
        Me._ctlLabel_102.Text = "DAMAGE"
        '
        '_ctlLabel_103
        '
        Me._ctlLabel_103.AutoSize = True
        Me._ctlLabel_103.BackColor = System.Drawing.Color.White
        Me._ctlLabel_103.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_103.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_103.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_103, CType(103, Short))
        Me._ctlLabel_103.Location = New System.Drawing.Point(85, 277)
        Me._ctlLabel_103.Name = "_ctlLabel_103"
        Me._ctlLabel_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_103.Size = New System.Drawing.Size(54, 10)
        Me._ctlLabel_103.TabIndex = 104
        Me._ctlLabel_103.Text = "AGGREGATE"
        '
        '_ctlLabel_104
        '
        Me._ctlLabel_104.AutoSize = True
        Me._ctlLabel_104.BackColor = System.Drawing.Color.White
        Me._ctlLabel_104.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_104.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_104.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_104, CType(104, Short))
        Me._ctlLabel_104.Location = New System.Drawing.Point(45, 293)
        Me._ctlLabel_104.Name = "_ctlLabel_104"
        Me._ctlLabel_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_104.Size = New System.Drawing.Size(100, 10)
        Me._ctlLabel_104.TabIndex = 105
        Me._ctlLabel_104.Text = "COMBINED SINGLE LIMIT"
        '
        '_ctlLabel_105
        '
        Me._ctlLabel_105.AutoSize = True
        Me._ctlLabel_105.BackColor = System.Drawing.Color.White
        Me._ctlLabel_105.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_105.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_105.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_105, CType(105, Short))
        Me._ctlLabel_105.Location = New System.Drawing.Point(90, 293)
        Me._ctlLabel_105.Name = "_ctlLabel_105"
        Me._ctlLabel_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_105.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_105.TabIndex = 106
        '
        '_ctlLabel_106
        '
        Me._ctlLabel_106.AutoSize = True
        Me._ctlLabel_106.BackColor = System.Drawing.Color.White
        Me._ctlLabel_106.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_106.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_106.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_106, CType(106, Short))
        Me._ctlLabel_106.Location = New System.Drawing.Point(120, 293)
        Me._ctlLabel_106.Name = "_ctlLabel_106"
        Me._ctlLabel_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_106.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_106.TabIndex = 107
        '
        '_ctlLabel_107
        '
        Me._ctlLabel_107.AutoSize = True
        Me._ctlLabel_107.BackColor = System.Drawing.Color.White
        Me._ctlLabel_107.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_107.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_107.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_107, CType(107, Short))
        Me._ctlLabel_107.Location = New System.Drawing.Point(36, 309)
        Me._ctlLabel_107.Name = "_ctlLabel_107"
        Me._ctlLabel_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_107.Size = New System.Drawing.Size(98, 10)
        Me._ctlLabel_107.TabIndex = 108
        Me._ctlLabel_107.Text = "MODIFICATION FACTOR"
        '
        '_ctlLabel_108
        '
        Me._ctlLabel_108.AutoSize = True
        Me._ctlLabel_108.BackColor = System.Drawing.Color.White
        Me._ctlLabel_108.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_108.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_108.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_108, CType(108, Short))
        Me._ctlLabel_108.Location = New System.Drawing.Point(97, 309)
        Me._ctlLabel_108.Name = "_ctlLabel_108"
        Me._ctlLabel_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_108.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_108.TabIndex = 109
        '
        '_ctlLabel_109
        '
        Me._ctlLabel_109.AutoSize = True
        Me._ctlLabel_109.BackColor = System.Drawing.Color.White
        Me._ctlLabel_109.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_109.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_109.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_109, CType(109, Short))
        Me._ctlLabel_109.Location = New System.Drawing.Point(36, 325)
        Me._ctlLabel_109.Name = "_ctlLabel_109"
        Me._ctlLabel_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_109.Size = New System.Drawing.Size(70, 10)
        Me._ctlLabel_109.TabIndex = 110
        Me._ctlLabel_109.Text = "TOTAL PREMIUM"
        '
        '_ctlLabel_110
        '
        Me._ctlLabel_110.AutoSize = True
        Me._ctlLabel_110.BackColor = System.Drawing.Color.White
        Me._ctlLabel_110.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_110.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_110.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_110, CType(110, Short))
        Me._ctlLabel_110.Location = New System.Drawing.Point(64, 325)
        Me._ctlLabel_110.Name = "_ctlLabel_110"
        Me._ctlLabel_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_110.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_110.TabIndex = 111
        '
        '_ctlLabel_111
        '
        Me._ctlLabel_111.AutoSize = True
        Me._ctlLabel_111.BackColor = System.Drawing.Color.White
        Me._ctlLabel_111.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_111.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_111.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_111, CType(111, Short))
        Me._ctlLabel_111.Location = New System.Drawing.Point(36, 341)
        Me._ctlLabel_111.Name = "_ctlLabel_111"
        Me._ctlLabel_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_111.Size = New System.Drawing.Size(41, 10)
        Me._ctlLabel_111.TabIndex = 112
        Me._ctlLabel_111.Text = "CARRIER"
        '
        '_ctlLabel_112
        '
        Me._ctlLabel_112.AutoSize = True
        Me._ctlLabel_112.BackColor = System.Drawing.Color.White
        Me._ctlLabel_112.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_112.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_112.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_112, CType(112, Short))
        Me._ctlLabel_112.Location = New System.Drawing.Point(36, 357)
        Me._ctlLabel_112.Name = "_ctlLabel_112"
        Me._ctlLabel_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_112.Size = New System.Drawing.Size(70, 10)
        Me._ctlLabel_112.TabIndex = 113
        Me._ctlLabel_112.Text = "POLICY NUMBER"
        '
        '_ctlLabel_113
        '
        Me._ctlLabel_113.AutoSize = True
        Me._ctlLabel_113.BackColor = System.Drawing.Color.White
        Me._ctlLabel_113.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_113.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_113.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_113, CType(113, Short))
        Me._ctlLabel_113.Location = New System.Drawing.Point(67, 357)
        Me._ctlLabel_113.Name = "_ctlLabel_113"
        Me._ctlLabel_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_113.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_113.TabIndex = 114
        '
        '_ctlLabel_114
        '
        Me._ctlLabel_114.AutoSize = True
        Me._ctlLabel_114.BackColor = System.Drawing.Color.White
        Me._ctlLabel_114.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_114.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_114.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_114, CType(114, Short))
        Me._ctlLabel_114.Location = New System.Drawing.Point(9, 376)
        Me._ctlLabel_114.Name = "_ctlLabel_114"
        Me._ctlLabel_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_114.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_114.TabIndex = 115
        Me._ctlLabel_114.Text = "A"
        '
        '_ctlLabel_115
        '
        Me._ctlLabel_115.AutoSize = True
        Me._ctlLabel_115.BackColor = System.Drawing.Color.White
        Me._ctlLabel_115.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_115.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_115.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_115, CType(115, Short))
        Me._ctlLabel_115.Location = New System.Drawing.Point(9, 384)
        Me._ctlLabel_115.Name = "_ctlLabel_115"
        Me._ctlLabel_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_115.Size = New System.Drawing.Size(11, 10)
        Me._ctlLabel_115.TabIndex = 118
        Me._ctlLabel_115.Text = "U"
        '
        '_ctlLabel_116
        '
        Me._ctlLabel_116.AutoSize = True
        Me._ctlLabel_116.BackColor = System.Drawing.Color.White
        Me._ctlLabel_116.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_116.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_116.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_116, CType(116, Short))
        Me._ctlLabel_116.Location = New System.Drawing.Point(19, 380)
        Me._ctlLabel_116.Name = "_ctlLabel_116"
        Me._ctlLabel_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_116.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_116.TabIndex = 119
        Me._ctlLabel_116.Text = "L"
        '
        '_ctlLabel_117
        '
        Me._ctlLabel_117.AutoSize = True
        Me._ctlLabel_117.BackColor = System.Drawing.Color.White
        Me._ctlLabel_117.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_117.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_117.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_117, CType(117, Short))
        Me._ctlLabel_117.Location = New System.Drawing.Point(9, 392)
        Me._ctlLabel_117.Name = "_ctlLabel_117"
        Me._ctlLabel_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_117.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_117.TabIndex = 120
        Me._ctlLabel_117.Text = "T"
        '
        '_ctlLabel_118
        '
        Me._ctlLabel_118.AutoSize = True
        Me._ctlLabel_118.BackColor = System.Drawing.Color.White
        Me._ctlLabel_118.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_118.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_118.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_118, CType(118, Short))
        Me._ctlLabel_118.Location = New System.Drawing.Point(20, 388)
        Me._ctlLabel_118.Name = "_ctlLabel_118"
        Me._ctlLabel_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_118.Size = New System.Drawing.Size(7, 10)
        Me._ctlLabel_118.TabIndex = 121
        Me._ctlLabel_118.Text = "I"
        '
        '_ctlLabel_119
        '
        Me._ctlLabel_119.AutoSize = True
        Me._ctlLabel_119.BackColor = System.Drawing.Color.White
        Me._ctlLabel_119.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_119.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_119.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_119, CType(119, Short))
        Me._ctlLabel_119.Location = New System.Drawing.Point(36, 389)
        Me._ctlLabel_119.Name = "_ctlLabel_119"
        Me._ctlLabel_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_119.Size = New System.Drawing.Size(65, 10)
        Me._ctlLabel_119.TabIndex = 122
        Me._ctlLabel_119.Text = "EFF - EXP DATE"
        '
        '_ctlLabel_120
        '
        Me._ctlLabel_120.AutoSize = True
        Me._ctlLabel_120.BackColor = System.Drawing.Color.White
        Me._ctlLabel_120.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_120.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_120.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_120, CType(120, Short))
        Me._ctlLabel_120.Location = New System.Drawing.Point(49, 389)
        Me._ctlLabel_120.Name = "_ctlLabel_120"
        Me._ctlLabel_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_120.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_120.TabIndex = 123
        '
        '_ctlLabel_121
        '
        Me._ctlLabel_121.AutoSize = True
        Me._ctlLabel_121.BackColor = System.Drawing.Color.White
        Me._ctlLabel_121.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_121.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_121.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_121, CType(121, Short))
        Me._ctlLabel_121.Location = New System.Drawing.Point(52, 389)
        Me._ctlLabel_121.Name = "_ctlLabel_121"
        Me._ctlLabel_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_121.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_121.TabIndex = 124
        '
        '_ctlLabel_122
        '
        Me._ctlLabel_122.AutoSize = True
        Me._ctlLabel_122.BackColor = System.Drawing.Color.White
        Me._ctlLabel_122.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_122.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_122.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_122, CType(122, Short))
        Me._ctlLabel_122.Location = New System.Drawing.Point(69, 389)
        Me._ctlLabel_122.Name = "_ctlLabel_122"
        Me._ctlLabel_122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_122.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_122.TabIndex = 125
        '
        '_ctlLabel_123
        '
        Me._ctlLabel_123.AutoSize = True
        Me._ctlLabel_123.BackColor = System.Drawing.Color.White
        Me._ctlLabel_123.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_123.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_123.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_123, CType(123, Short))
        Me._ctlLabel_123.Location = New System.Drawing.Point(8, 400)
        Me._ctlLabel_123.Name = "_ctlLabel_123"
        Me._ctlLabel_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_123.Size = New System.Drawing.Size(11, 10)
        Me._ctlLabel_123.TabIndex = 126
        Me._ctlLabel_123.Text = "O"
        '
        '_ctlLabel_124
        '
        Me._ctlLabel_124.AutoSize = True
        Me._ctlLabel_124.BackColor = System.Drawing.Color.White
        Me._ctlLabel_124.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_124.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_124.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_124, CType(124, Short))
        Me._ctlLabel_124.Location = New System.Drawing.Point(18, 397)
        Me._ctlLabel_124.Name = "_ctlLabel_124"
        Me._ctlLabel_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_124.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_124.TabIndex = 127
        Me._ctlLabel_124.Text = "A"
        '
        '_ctlLabel_125
        '
        Me._ctlLabel_125.AutoSize = True
        Me._ctlLabel_125.BackColor = System.Drawing.Color.White
        Me._ctlLabel_125.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_125.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_125.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_125, CType(125, Short))
        Me._ctlLabel_125.Location = New System.Drawing.Point(8, 408)
        Me._ctlLabel_125.Name = "_ctlLabel_125"
        Me._ctlLabel_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_125.Size = New System.Drawing.Size(12, 10)
        Me._ctlLabel_125.TabIndex = 128
        Me._ctlLabel_125.Text = "M"
        '
        '_ctlLabel_126
        '
        Me._ctlLabel_126.AutoSize = True
        Me._ctlLabel_126.BackColor = System.Drawing.Color.White
        Me._ctlLabel_126.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_126.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_126.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_126, CType(126, Short))
        Me._ctlLabel_126.Location = New System.Drawing.Point(19, 404)
        Me._ctlLabel_126.Name = "_ctlLabel_126"
        Me._ctlLabel_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_126.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_126.TabIndex = 129
        Me._ctlLabel_126.Text = "B"
        '
        '_ctlLabel_127
        '
        Me._ctlLabel_127.AutoSize = True
        Me._ctlLabel_127.BackColor = System.Drawing.Color.White
        Me._ctlLabel_127.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_127.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_127.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_127, CType(127, Short))
        Me._ctlLabel_127.Location = New System.Drawing.Point(36, 405)
        Me._ctlLabel_127.Name = "_ctlLabel_127"
        Me._ctlLabel_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_127.Size = New System.Drawing.Size(100, 10)
        Me._ctlLabel_127.TabIndex = 130
        Me._ctlLabel_127.Text = "COMBINED SINGLE LIMIT"
        '
        '_ctlLabel_128
        '
        Me._ctlLabel_128.AutoSize = True
        Me._ctlLabel_128.BackColor = System.Drawing.Color.White
        Me._ctlLabel_128.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_128.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_128.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_128, CType(128, Short))
        Me._ctlLabel_128.Location = New System.Drawing.Point(81, 405)
        Me._ctlLabel_128.Name = "_ctlLabel_128"
        Me._ctlLabel_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_128.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_128.TabIndex = 131
        '
        '_ctlLabel_129
        '
        Me._ctlLabel_129.AutoSize = True
        Me._ctlLabel_129.BackColor = System.Drawing.Color.White
        Me._ctlLabel_129.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_129.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_129.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_129, CType(129, Short))
        Me._ctlLabel_129.Location = New System.Drawing.Point(111, 405)
        Me._ctlLabel_129.Name = "_ctlLabel_129"
        Me._ctlLabel_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_129.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_129.TabIndex = 132
        '
        '_ctlLabel_130
        '
        Me._ctlLabel_130.AutoSize = True
        Me._ctlLabel_130.BackColor = System.Drawing.Color.White
        Me._ctlLabel_130.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_130.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_130.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_130, CType(130, Short))
        Me._ctlLabel_130.Location = New System.Drawing.Point(8, 416)
        Me._ctlLabel_130.Name = "_ctlLabel_130"
        Me._ctlLabel_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_130.Size = New System.Drawing.Size(11, 10)
        Me._ctlLabel_130.TabIndex = 133
        Me._ctlLabel_130.Text = "O"
        '
        '_ctlLabel_131
        '
        Me._ctlLabel_131.AutoSize = True
        Me._ctlLabel_131.BackColor = System.Drawing.Color.White
        Me._ctlLabel_131.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_131.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_131.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_131, CType(131, Short))
        Me._ctlLabel_131.Location = New System.Drawing.Point(20, 412)
        Me._ctlLabel_131.Name = "_ctlLabel_131"
        Me._ctlLabel_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_131.Size = New System.Drawing.Size(7, 10)
        Me._ctlLabel_131.TabIndex = 134
        Me._ctlLabel_131.Text = "I"
        '
        '_ctlLabel_132
        '
        Me._ctlLabel_132.AutoSize = True
        Me._ctlLabel_132.BackColor = System.Drawing.Color.White
        Me._ctlLabel_132.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_132.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_132.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_132, CType(132, Short))
        Me._ctlLabel_132.Location = New System.Drawing.Point(9, 424)
        Me._ctlLabel_132.Name = "_ctlLabel_132"
        Me._ctlLabel_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_132.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_132.TabIndex = 135
        Me._ctlLabel_132.Text = "B"
        '
        '_ctlLabel_133
        '
        Me._ctlLabel_133.AutoSize = True
        Me._ctlLabel_133.BackColor = System.Drawing.Color.White
        Me._ctlLabel_133.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_133.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_133.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_133, CType(133, Short))
        Me._ctlLabel_133.Location = New System.Drawing.Point(19, 421)
        Me._ctlLabel_133.Name = "_ctlLabel_133"
        Me._ctlLabel_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_133.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_133.TabIndex = 136
        Me._ctlLabel_133.Text = "L"
        '
        '_ctlLabel_134
        '
        Me._ctlLabel_134.AutoSize = True
        Me._ctlLabel_134.BackColor = System.Drawing.Color.White
        Me._ctlLabel_134.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_134.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_134.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_134, CType(134, Short))
        Me._ctlLabel_134.Location = New System.Drawing.Point(45, 424)
        Me._ctlLabel_134.Name = "_ctlLabel_134"
        Me._ctlLabel_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_134.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_134.TabIndex = 137
        Me._ctlLabel_134.Text = "BODILY"
        '
        '_ctlLabel_135
        '
        Me._ctlLabel_135.AutoSize = True
        Me._ctlLabel_135.BackColor = System.Drawing.Color.White
        Me._ctlLabel_135.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_135.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_135.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_135, CType(135, Short))
        Me._ctlLabel_135.Location = New System.Drawing.Point(88, 421)
        Me._ctlLabel_135.Name = "_ctlLabel_135"
        Me._ctlLabel_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_135.Size = New System.Drawing.Size(50, 10)
        Me._ctlLabel_135.TabIndex = 138
        Me._ctlLabel_135.Text = "EA PERSON"
        '
        '_ctlLabel_136
        '
        Me._ctlLabel_136.AutoSize = True
        Me._ctlLabel_136.BackColor = System.Drawing.Color.White
        Me._ctlLabel_136.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_136.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_136.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_136, CType(136, Short))
        Me._ctlLabel_136.Location = New System.Drawing.Point(101, 421)
        Me._ctlLabel_136.Name = "_ctlLabel_136"
        Me._ctlLabel_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_136.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_136.TabIndex = 139
        '
        '_ctlLabel_137
        '
        Me._ctlLabel_137.AutoSize = True
        Me._ctlLabel_137.BackColor = System.Drawing.Color.White
        Me._ctlLabel_137.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_137.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_137.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_137, CType(137, Short))
        Me._ctlLabel_137.Location = New System.Drawing.Point(10, 432)
        Me._ctlLabel_137.Name = "_ctlLabel_137"
        Me._ctlLabel_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_137.Size = New System.Drawing.Size(7, 10)
        Me._ctlLabel_137.TabIndex = 140
        Me._ctlLabel_137.Text = "I"
        '
        '_ctlLabel_138
        '
        Me._ctlLabel_138.AutoSize = True
        Me._ctlLabel_138.BackColor = System.Drawing.Color.White
        Me._ctlLabel_138.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_138.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_138.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_138, CType(138, Short))
        Me._ctlLabel_138.Location = New System.Drawing.Point(20, 428)
        Me._ctlLabel_138.Name = "_ctlLabel_138"
        Me._ctlLabel_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_138.Size = New System.Drawing.Size(7, 10)
        Me._ctlLabel_138.TabIndex = 141
        Me._ctlLabel_138.Text = "I"
        '
        '_ctlLabel_139
        '
        Me._ctlLabel_139.AutoSize = True
        Me._ctlLabel_139.BackColor = System.Drawing.Color.White
        Me._ctlLabel_139.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_139.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_139.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_139, CType(139, Short))
        Me._ctlLabel_139.Location = New System.Drawing.Point(9, 440)
        Me._ctlLabel_139.Name = "_ctlLabel_139"
        Me._ctlLabel_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_139.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_139.TabIndex = 142
        Me._ctlLabel_139.Text = "L"
        '
        '_ctlLabel_140
        '
        Me._ctlLabel_140.AutoSize = True
        Me._ctlLabel_140.BackColor = System.Drawing.Color.White
        Me._ctlLabel_140.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_140.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_140.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_140, CType(140, Short))
        Me._ctlLabel_140.Location = New System.Drawing.Point(19, 436)
        Me._ctlLabel_140.Name = "_ctlLabel_140"
        Me._ctlLabel_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_140.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_140.TabIndex = 143
        Me._ctlLabel_140.Text = "T"
        '
        '_ctlLabel_141
        '
        Me._ctlLabel_141.AutoSize = True
        Me._ctlLabel_141.BackColor = System.Drawing.Color.White
        Me._ctlLabel_141.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_141.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_141.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_141, CType(141, Short))
        Me._ctlLabel_141.Location = New System.Drawing.Point(45, 433)
        Me._ctlLabel_141.Name = "_ctlLabel_141"
        Me._ctlLabel_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_141.Size = New System.Drawing.Size(34, 10)
        Me._ctlLabel_141.TabIndex = 144
        Me._ctlLabel_141.Text = "INJURY"
        '
        '_ctlLabel_142
        '
        Me._ctlLabel_142.AutoSize = True
        Me._ctlLabel_142.BackColor = System.Drawing.Color.White
        Me._ctlLabel_142.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_142.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_142.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_142, CType(142, Short))
        Me._ctlLabel_142.Location = New System.Drawing.Point(88, 437)
        Me._ctlLabel_142.Name = "_ctlLabel_142"
        Me._ctlLabel_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_142.Size = New System.Drawing.Size(58, 10)
        Me._ctlLabel_142.TabIndex = 145
        Me._ctlLabel_142.Text = "EA ACCIDENT"
        '
        '_ctlLabel_143
        '
        Me._ctlLabel_143.AutoSize = True
        Me._ctlLabel_143.BackColor = System.Drawing.Color.White
        Me._ctlLabel_143.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_143.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_143.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_143, CType(143, Short))
        Me._ctlLabel_143.Location = New System.Drawing.Point(101, 437)
        Me._ctlLabel_143.Name = "_ctlLabel_143"
        Me._ctlLabel_143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_143.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_143.TabIndex = 146
        '
        '_ctlLabel_144
        '
        Me._ctlLabel_144.AutoSize = True
        Me._ctlLabel_144.BackColor = System.Drawing.Color.White
        Me._ctlLabel_144.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_144.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_144.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_144, CType(144, Short))
        Me._ctlLabel_144.Location = New System.Drawing.Point(9, 448)
        Me._ctlLabel_144.Name = "_ctlLabel_144"
        Me._ctlLabel_144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_144.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_144.TabIndex = 147
        Me._ctlLabel_144.Text = "E"
        '
        '_ctlLabel_145
        '
        Me._ctlLabel_145.AutoSize = True
        Me._ctlLabel_145.BackColor = System.Drawing.Color.White
        Me._ctlLabel_145.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_145.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_145.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_145, CType(145, Short))
        Me._ctlLabel_145.Location = New System.Drawing.Point(18, 445)
        Me._ctlLabel_145.Name = "_ctlLabel_145"
        Me._ctlLabel_145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_145.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_145.TabIndex = 148
        Me._ctlLabel_145.Text = "Y"
        '
        '_ctlLabel_146
        '
        Me._ctlLabel_146.AutoSize = True
        Me._ctlLabel_146.BackColor = System.Drawing.Color.White
        Me._ctlLabel_146.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_146.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_146.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_146, CType(146, Short))
        Me._ctlLabel_146.Location = New System.Drawing.Point(36, 453)
        Me._ctlLabel_146.Name = "_ctlLabel_146"
        Me._ctlLabel_146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_146.Size = New System.Drawing.Size(84, 10)
        Me._ctlLabel_146.TabIndex = 149
        Me._ctlLabel_146.Text = "PROPERTY DAMAGE"
        '
        '_ctlLabel_147
        '
        Me._ctlLabel_147.AutoSize = True
        Me._ctlLabel_147.BackColor = System.Drawing.Color.White
        Me._ctlLabel_147.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_147.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_147.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_147, CType(147, Short))
        Me._ctlLabel_147.Location = New System.Drawing.Point(79, 453)
        Me._ctlLabel_147.Name = "_ctlLabel_147"
        Me._ctlLabel_147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_147.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_147.TabIndex = 150
        '
        '_ctlLabel_148
        '
        Me._ctlLabel_148.AutoSize = True
        Me._ctlLabel_148.BackColor = System.Drawing.Color.White
        Me._ctlLabel_148.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_148.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_148.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_148, CType(148, Short))
        Me._ctlLabel_148.Location = New System.Drawing.Point(36, 469)
        Me._ctlLabel_148.Name = "_ctlLabel_148"
        Me._ctlLabel_148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_148.Size = New System.Drawing.Size(98, 10)
        Me._ctlLabel_148.TabIndex = 151
        Me._ctlLabel_148.Text = "MODIFICATION FACTOR"
        '
        '_ctlLabel_149
        '
        Me._ctlLabel_149.AutoSize = True
        Me._ctlLabel_149.BackColor = System.Drawing.Color.White
        Me._ctlLabel_149.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_149.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_149.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_149, CType(149, Short))
        Me._ctlLabel_149.Location = New System.Drawing.Point(97, 469)
        Me._ctlLabel_149.Name = "_ctlLabel_149"
        Me._ctlLabel_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_149.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_149.TabIndex = 152
        '
        '_ctlLabel_150
        '
        Me._ctlLabel_150.AutoSize = True
        Me._ctlLabel_150.BackColor = System.Drawing.Color.White
        Me._ctlLabel_150.Cursor = System.Windows.Forms.Cursors.Default

        Me._ctlLabel_150.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_150.ForeColor = System.Drawing.SystemColors.ControlText

        Me.ctlLabel.SetIndex(Me._ctlLabel_150, CType(150, Short))

    End Sub

End Class
