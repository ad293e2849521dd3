Partial Friend Class frmGarageP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me._ctlLabel_104.AutoSize = True
        Me._ctlLabel_104.BackColor = System.Drawing.Color.White
        Me._ctlLabel_104.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_104.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_104, CType(104, Short))
        Me._ctlLabel_104.Location = New System.Drawing.Point(248, 59)
        Me._ctlLabel_104.Name = "_ctlLabel_104"
        Me._ctlLabel_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_104.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_104.TabIndex = 103
        '
        '_ctlLabel_105
        '
        Me._ctlLabel_105.AutoSize = True
        Me._ctlLabel_105.BackColor = System.Drawing.Color.White
        Me._ctlLabel_105.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_105.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_105, CType(105, Short))
        Me._ctlLabel_105.Location = New System.Drawing.Point(397, 59)
        Me._ctlLabel_105.Name = "_ctlLabel_105"
        Me._ctlLabel_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_105.Size = New System.Drawing.Size(300, 10)
        Me._ctlLabel_105.TabIndex = 104
        Me._ctlLabel_105.Text = "12 . DO EMPLOYEES REGULARLY USE OWN AUTOS ON COMPANY BUSINESS ?"
        '
        '_ctlLabel_106
        '
        Me._ctlLabel_106.AutoSize = True
        Me._ctlLabel_106.BackColor = System.Drawing.Color.White
        Me._ctlLabel_106.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_106.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_106, CType(106, Short))
        Me._ctlLabel_106.Location = New System.Drawing.Point(407, 59)
        Me._ctlLabel_106.Name = "_ctlLabel_106"
        Me._ctlLabel_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_106.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_106.TabIndex = 105
        '
        '_ctlLabel_107
        '
        Me._ctlLabel_107.AutoSize = True
        Me._ctlLabel_107.BackColor = System.Drawing.Color.White
        Me._ctlLabel_107.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_107.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_107, CType(107, Short))
        Me._ctlLabel_107.Location = New System.Drawing.Point(412, 59)
        Me._ctlLabel_107.Name = "_ctlLabel_107"
        Me._ctlLabel_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_107.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_107.TabIndex = 106
        '
        '_ctlLabel_108
        '
        Me._ctlLabel_108.AutoSize = True
        Me._ctlLabel_108.BackColor = System.Drawing.Color.White
        Me._ctlLabel_108.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_108.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_108, CType(108, Short))
        Me._ctlLabel_108.Location = New System.Drawing.Point(426, 59)
        Me._ctlLabel_108.Name = "_ctlLabel_108"
        Me._ctlLabel_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_108.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_108.TabIndex = 107
        '
        '_ctlLabel_109
        '
        Me._ctlLabel_109.AutoSize = True
        Me._ctlLabel_109.BackColor = System.Drawing.Color.White
        Me._ctlLabel_109.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_109.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_109, CType(109, Short))
        Me._ctlLabel_109.Location = New System.Drawing.Point(475, 59)
        Me._ctlLabel_109.Name = "_ctlLabel_109"
        Me._ctlLabel_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_109.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_109.TabIndex = 108
        '
        '_ctlLabel_110
        '
        Me._ctlLabel_110.AutoSize = True
        Me._ctlLabel_110.BackColor = System.Drawing.Color.White
        Me._ctlLabel_110.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_110.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_110, CType(110, Short))
        Me._ctlLabel_110.Location = New System.Drawing.Point(524, 59)
        Me._ctlLabel_110.Name = "_ctlLabel_110"
        Me._ctlLabel_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_110.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_110.TabIndex = 109
        '
        '_ctlLabel_111
        '
        Me._ctlLabel_111.AutoSize = True
        Me._ctlLabel_111.BackColor = System.Drawing.Color.White
        Me._ctlLabel_111.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_111.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_111, CType(111, Short))
        Me._ctlLabel_111.Location = New System.Drawing.Point(542, 59)
        Me._ctlLabel_111.Name = "_ctlLabel_111"
        Me._ctlLabel_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_111.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_111.TabIndex = 110
        '
        '_ctlLabel_112
        '
        Me._ctlLabel_112.AutoSize = True
        Me._ctlLabel_112.BackColor = System.Drawing.Color.White
        Me._ctlLabel_112.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_112.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_112, CType(112, Short))
        Me._ctlLabel_112.Location = New System.Drawing.Point(564, 59)
        Me._ctlLabel_112.Name = "_ctlLabel_112"
        Me._ctlLabel_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_112.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_112.TabIndex = 111
        '
        '_ctlLabel_113
        '
        Me._ctlLabel_113.AutoSize = True
        Me._ctlLabel_113.BackColor = System.Drawing.Color.White
        Me._ctlLabel_113.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_113.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_113, CType(113, Short))
        Me._ctlLabel_113.Location = New System.Drawing.Point(594, 59)
        Me._ctlLabel_113.Name = "_ctlLabel_113"
        Me._ctlLabel_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_113.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_113.TabIndex = 112
        '
        '_ctlLabel_114
        '
        Me._ctlLabel_114.AutoSize = True
        Me._ctlLabel_114.BackColor = System.Drawing.Color.White
        Me._ctlLabel_114.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_114.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_114, CType(114, Short))
        Me._ctlLabel_114.Location = New System.Drawing.Point(609, 59)
        Me._ctlLabel_114.Name = "_ctlLabel_114"
        Me._ctlLabel_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_114.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_114.TabIndex = 113
        '
        '_ctlLabel_115
        '
        Me._ctlLabel_115.AutoSize = True
        Me._ctlLabel_115.BackColor = System.Drawing.Color.White
        Me._ctlLabel_115.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_115.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_115, CType(115, Short))
        Me._ctlLabel_115.Location = New System.Drawing.Point(652, 59)
        Me._ctlLabel_115.Name = "_ctlLabel_115"
        Me._ctlLabel_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_115.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_115.TabIndex = 114
        '
        '_ctlLabel_116
        '
        Me._ctlLabel_116.AutoSize = True
        Me._ctlLabel_116.BackColor = System.Drawing.Color.White
        Me._ctlLabel_116.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_116.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_116, CType(116, Short))
        Me._ctlLabel_116.Location = New System.Drawing.Point(691, 59)
        Me._ctlLabel_116.Name = "_ctlLabel_116"
        Me._ctlLabel_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_116.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_116.TabIndex = 115
        '
        '_ctlLabel_117
        '
        Me._ctlLabel_117.AutoSize = True
        Me._ctlLabel_117.BackColor = System.Drawing.Color.White
        Me._ctlLabel_117.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_117.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_117, CType(117, Short))
        Me._ctlLabel_117.Location = New System.Drawing.Point(8, 75)
        Me._ctlLabel_117.Name = "_ctlLabel_117"
        Me._ctlLabel_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_117.Size = New System.Drawing.Size(204, 10)
        Me._ctlLabel_117.TabIndex = 116
        Me._ctlLabel_117.Text = "3 . DOES PICK - UP OR DELIVERY EXCEED 50 MILES ?"
        '
        '_ctlLabel_118
        '
        Me._ctlLabel_118.AutoSize = True
        Me._ctlLabel_118.BackColor = System.Drawing.Color.White
        Me._ctlLabel_118.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_118.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_118, CType(118, Short))
        Me._ctlLabel_118.Location = New System.Drawing.Point(13, 75)
        Me._ctlLabel_118.Name = "_ctlLabel_118"
        Me._ctlLabel_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_118.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_118.TabIndex = 117
        '
        '_ctlLabel_119
        '
        Me._ctlLabel_119.AutoSize = True
        Me._ctlLabel_119.BackColor = System.Drawing.Color.White
        Me._ctlLabel_119.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_119.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_119, CType(119, Short))
        Me._ctlLabel_119.Location = New System.Drawing.Point(18, 75)
        Me._ctlLabel_119.Name = "_ctlLabel_119"
        Me._ctlLabel_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_119.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_119.TabIndex = 118
        '
        '_ctlLabel_120
        '
        Me._ctlLabel_120.AutoSize = True
        Me._ctlLabel_120.BackColor = System.Drawing.Color.White
        Me._ctlLabel_120.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_120.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_120, CType(120, Short))
        Me._ctlLabel_120.Location = New System.Drawing.Point(42, 75)
        Me._ctlLabel_120.Name = "_ctlLabel_120"
        Me._ctlLabel_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_120.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_120.TabIndex = 119
        '
        '_ctlLabel_121
        '
        Me._ctlLabel_121.AutoSize = True
        Me._ctlLabel_121.BackColor = System.Drawing.Color.White
        Me._ctlLabel_121.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_121.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_121, CType(121, Short))
        Me._ctlLabel_121.Location = New System.Drawing.Point(60, 75)
        Me._ctlLabel_121.Name = "_ctlLabel_121"
        Me._ctlLabel_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_121.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_121.TabIndex = 120
        '
        '_ctlLabel_122
        '
        Me._ctlLabel_122.AutoSize = True
        Me._ctlLabel_122.BackColor = System.Drawing.Color.White
        Me._ctlLabel_122.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_122.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_122, CType(122, Short))
        Me._ctlLabel_122.Location = New System.Drawing.Point(63, 75)
        Me._ctlLabel_122.Name = "_ctlLabel_122"
        Me._ctlLabel_122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_122.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_122.TabIndex = 121
        '
        '_ctlLabel_123
        '
        Me._ctlLabel_123.AutoSize = True
        Me._ctlLabel_123.BackColor = System.Drawing.Color.White
        Me._ctlLabel_123.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_123.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_123, CType(123, Short))
        Me._ctlLabel_123.Location = New System.Drawing.Point(76, 75)
        Me._ctlLabel_123.Name = "_ctlLabel_123"
        Me._ctlLabel_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_123.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_123.TabIndex = 122
        '
        '_ctlLabel_124
        '
        Me._ctlLabel_124.AutoSize = True
        Me._ctlLabel_124.BackColor = System.Drawing.Color.White
        Me._ctlLabel_124.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_124.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_124, CType(124, Short))
        Me._ctlLabel_124.Location = New System.Drawing.Point(90, 75)
        Me._ctlLabel_124.Name = "_ctlLabel_124"
        Me._ctlLabel_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_124.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_124.TabIndex = 123
        '
        '_ctlLabel_125
        '
        Me._ctlLabel_125.AutoSize = True
        Me._ctlLabel_125.BackColor = System.Drawing.Color.White
        Me._ctlLabel_125.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_125.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_125, CType(125, Short))
        Me._ctlLabel_125.Location = New System.Drawing.Point(130, 75)
        Me._ctlLabel_125.Name = "_ctlLabel_125"
        Me._ctlLabel_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_125.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_125.TabIndex = 124
        '
        '_ctlLabel_126
        '
        Me._ctlLabel_126.AutoSize = True
        Me._ctlLabel_126.BackColor = System.Drawing.Color.White
        Me._ctlLabel_126.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_126.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_126, CType(126, Short))
        Me._ctlLabel_126.Location = New System.Drawing.Point(163, 75)
        Me._ctlLabel_126.Name = "_ctlLabel_126"
        Me._ctlLabel_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_126.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_126.TabIndex = 125
        '
        '_ctlLabel_127
        '
        Me._ctlLabel_127.AutoSize = True
        Me._ctlLabel_127.BackColor = System.Drawing.Color.White
        Me._ctlLabel_127.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_127.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_127, CType(127, Short))
        Me._ctlLabel_127.Location = New System.Drawing.Point(176, 75)
        Me._ctlLabel_127.Name = "_ctlLabel_127"
        Me._ctlLabel_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_127.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_127.TabIndex = 126
        '
        '_ctlLabel_128
        '
        Me._ctlLabel_128.AutoSize = True
        Me._ctlLabel_128.BackColor = System.Drawing.Color.White
        Me._ctlLabel_128.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_128.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_128, CType(128, Short))
        Me._ctlLabel_128.Location = New System.Drawing.Point(199, 75)
        Me._ctlLabel_128.Name = "_ctlLabel_128"
        Me._ctlLabel_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_128.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_128.TabIndex = 127
        '
        '_ctlLabel_129
        '
        Me._ctlLabel_129.AutoSize = True
        Me._ctlLabel_129.BackColor = System.Drawing.Color.White
        Me._ctlLabel_129.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_129.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_129, CType(129, Short))
        Me._ctlLabel_129.Location = New System.Drawing.Point(397, 78)
        Me._ctlLabel_129.Name = "_ctlLabel_129"
        Me._ctlLabel_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_129.Size = New System.Drawing.Size(290, 10)
        Me._ctlLabel_129.TabIndex = 128
        Me._ctlLabel_129.Text = "13 . DOES APPLICANT PARK CUSTOMER ' S VEHICLES ON PUBLIC STREETS"
        '
        '_ctlLabel_130
        '
        Me._ctlLabel_130.AutoSize = True
        Me._ctlLabel_130.BackColor = System.Drawing.Color.White
        Me._ctlLabel_130.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_130.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_130, CType(130, Short))
        Me._ctlLabel_130.Location = New System.Drawing.Point(407, 78)
        Me._ctlLabel_130.Name = "_ctlLabel_130"
        Me._ctlLabel_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_130.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_130.TabIndex = 129
        '
        '_ctlLabel_131
        '
        Me._ctlLabel_131.AutoSize = True
        Me._ctlLabel_131.BackColor = System.Drawing.Color.White
        Me._ctlLabel_131.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_131.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_131, CType(131, Short))
        Me._ctlLabel_131.Location = New System.Drawing.Point(412, 78)
        Me._ctlLabel_131.Name = "_ctlLabel_131"
        Me._ctlLabel_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_131.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_131.TabIndex = 130
        '
        '_ctlLabel_132
        '
        Me._ctlLabel_132.AutoSize = True
        Me._ctlLabel_132.BackColor = System.Drawing.Color.White
        Me._ctlLabel_132.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_132.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_132, CType(132, Short))
        Me._ctlLabel_132.Location = New System.Drawing.Point(436, 78)
        Me._ctlLabel_132.Name = "_ctlLabel_132"
        Me._ctlLabel_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_132.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_132.TabIndex = 131
        '
        '_ctlLabel_133
        '
        Me._ctlLabel_133.AutoSize = True
        Me._ctlLabel_133.BackColor = System.Drawing.Color.White
        Me._ctlLabel_133.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_133.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_133, CType(133, Short))
        Me._ctlLabel_133.Location = New System.Drawing.Point(483, 78)
        Me._ctlLabel_133.Name = "_ctlLabel_133"
        Me._ctlLabel_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_133.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_133.TabIndex = 132
        '
        '_ctlLabel_134
        '
        Me._ctlLabel_134.AutoSize = True
        Me._ctlLabel_134.BackColor = System.Drawing.Color.White
        Me._ctlLabel_134.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_134.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_134, CType(134, Short))
        Me._ctlLabel_134.Location = New System.Drawing.Point(506, 78)
        Me._ctlLabel_134.Name = "_ctlLabel_134"
        Me._ctlLabel_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_134.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_134.TabIndex = 133
        '
        '_ctlLabel_135
        '
        Me._ctlLabel_135.AutoSize = True
        Me._ctlLabel_135.BackColor = System.Drawing.Color.White
        Me._ctlLabel_135.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_135.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_135, CType(135, Short))
        Me._ctlLabel_135.Location = New System.Drawing.Point(551, 78)
        Me._ctlLabel_135.Name = "_ctlLabel_135"
        Me._ctlLabel_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_135.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_135.TabIndex = 134
        '
        '_ctlLabel_136
        '
        Me._ctlLabel_136.AutoSize = True
        Me._ctlLabel_136.BackColor = System.Drawing.Color.White
        Me._ctlLabel_136.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_136.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_136, CType(136, Short))
        Me._ctlLabel_136.Location = New System.Drawing.Point(554, 78)
        Me._ctlLabel_136.Name = "_ctlLabel_136"
        Me._ctlLabel_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_136.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_136.TabIndex = 135
        '
        '_ctlLabel_137
        '
        Me._ctlLabel_137.AutoSize = True
        Me._ctlLabel_137.BackColor = System.Drawing.Color.White
        Me._ctlLabel_137.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_137.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_137, CType(137, Short))
        Me._ctlLabel_137.Location = New System.Drawing.Point(561, 78)
        Me._ctlLabel_137.Name = "_ctlLabel_137"
        Me._ctlLabel_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_137.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_137.TabIndex = 136
        '
        '_ctlLabel_138
        '
        Me._ctlLabel_138.AutoSize = True
        Me._ctlLabel_138.BackColor = System.Drawing.Color.White
        Me._ctlLabel_138.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_138.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_138, CType(138, Short))
        Me._ctlLabel_138.Location = New System.Drawing.Point(602, 78)
        Me._ctlLabel_138.Name = "_ctlLabel_138"
        Me._ctlLabel_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_138.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_138.TabIndex = 137
        '
        '_ctlLabel_139
        '
        Me._ctlLabel_139.AutoSize = True
        Me._ctlLabel_139.BackColor = System.Drawing.Color.White
        Me._ctlLabel_139.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_139.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_139, CType(139, Short))
        Me._ctlLabel_139.Location = New System.Drawing.Point(616, 78)
        Me._ctlLabel_139.Name = "_ctlLabel_139"
        Me._ctlLabel_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_139.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_139.TabIndex = 138
        '
        '_ctlLabel_140
        '
        Me._ctlLabel_140.AutoSize = True
        Me._ctlLabel_140.BackColor = System.Drawing.Color.White
        Me._ctlLabel_140.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_140.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_140, CType(140, Short))
        Me._ctlLabel_140.Location = New System.Drawing.Point(646, 78)
        Me._ctlLabel_140.Name = "_ctlLabel_140"
        Me._ctlLabel_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_140.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_140.TabIndex = 139
        '
        '_ctlLabel_141
        '
        Me._ctlLabel_141.AutoSize = True
        Me._ctlLabel_141.BackColor = System.Drawing.Color.White
        Me._ctlLabel_141.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_141.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_141, CType(141, Short))
        Me._ctlLabel_141.Location = New System.Drawing.Point(8, 91)
        Me._ctlLabel_141.Name = "_ctlLabel_141"
        Me._ctlLabel_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_141.Size = New System.Drawing.Size(217, 10)
        Me._ctlLabel_141.TabIndex = 140
        Me._ctlLabel_141.Text = "4 . IS TIRE RECAPPING OR RETREADING PERFORMED ?"
        '
        '_ctlLabel_142
        '
        Me._ctlLabel_142.AutoSize = True
        Me._ctlLabel_142.BackColor = System.Drawing.Color.White
        Me._ctlLabel_142.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_142.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_142, CType(142, Short))
        Me._ctlLabel_142.Location = New System.Drawing.Point(13, 91)
        Me._ctlLabel_142.Name = "_ctlLabel_142"
        Me._ctlLabel_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_142.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_142.TabIndex = 141
        '
        '_ctlLabel_143
        '
        Me._ctlLabel_143.AutoSize = True
        Me._ctlLabel_143.BackColor = System.Drawing.Color.White
        Me._ctlLabel_143.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_143.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_143, CType(143, Short))
        Me._ctlLabel_143.Location = New System.Drawing.Point(18, 91)
        Me._ctlLabel_143.Name = "_ctlLabel_143"
        Me._ctlLabel_143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_143.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_143.TabIndex = 142
        '
        '_ctlLabel_144
        '
        Me._ctlLabel_144.AutoSize = True
        Me._ctlLabel_144.BackColor = System.Drawing.Color.White
        Me._ctlLabel_144.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_144.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_144, CType(144, Short))
        Me._ctlLabel_144.Location = New System.Drawing.Point(28, 91)
        Me._ctlLabel_144.Name = "_ctlLabel_144"
        Me._ctlLabel_144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_144.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_144.TabIndex = 143
        '
        '_ctlLabel_145
        '
        Me._ctlLabel_145.AutoSize = True
        Me._ctlLabel_145.BackColor = System.Drawing.Color.White
        Me._ctlLabel_145.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_145.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_145, CType(145, Short))
        Me._ctlLabel_145.Location = New System.Drawing.Point(47, 91)
        Me._ctlLabel_145.Name = "_ctlLabel_145"
        Me._ctlLabel_145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_145.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_145.TabIndex = 144
        '
        '_ctlLabel_146
        '
        Me._ctlLabel_146.AutoSize = True
        Me._ctlLabel_146.BackColor = System.Drawing.Color.White
        Me._ctlLabel_146.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_146.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_146, CType(146, Short))
        Me._ctlLabel_146.Location = New System.Drawing.Point(94, 91)
        Me._ctlLabel_146.Name = "_ctlLabel_146"
        Me._ctlLabel_146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_146.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_146.TabIndex = 145
        '
        '_ctlLabel_147
        '
        Me._ctlLabel_147.AutoSize = True
        Me._ctlLabel_147.BackColor = System.Drawing.Color.White
        Me._ctlLabel_147.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_147.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_147, CType(147, Short))
        Me._ctlLabel_147.Location = New System.Drawing.Point(108, 91)
        Me._ctlLabel_147.Name = "_ctlLabel_147"
        Me._ctlLabel_147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_147.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_147.TabIndex = 146
        '
        '_ctlLabel_148
        '
        Me._ctlLabel_148.AutoSize = True
        Me._ctlLabel_148.BackColor = System.Drawing.Color.White
        Me._ctlLabel_148.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_148.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_148, CType(148, Short))
        Me._ctlLabel_148.Location = New System.Drawing.Point(160, 91)
        Me._ctlLabel_148.Name = "_ctlLabel_148"
        Me._ctlLabel_148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_148.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_148.TabIndex = 147
        '
        '_ctlLabel_149
        '
        Me._ctlLabel_149.AutoSize = True
        Me._ctlLabel_149.BackColor = System.Drawing.Color.White
        Me._ctlLabel_149.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_149.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_149, CType(149, Short))
        Me._ctlLabel_149.Location = New System.Drawing.Point(208, 91)
        Me._ctlLabel_149.Name = "_ctlLabel_149"
        Me._ctlLabel_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_149.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_149.TabIndex = 148
        '
        '_ctlLabel_150
        '
        Me._ctlLabel_150.AutoSize = True
        Me._ctlLabel_150.BackColor = System.Drawing.Color.White
        Me._ctlLabel_150.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_150.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_150, CType(150, Short))
        Me._ctlLabel_150.Location = New System.Drawing.Point(410, 88)
        Me._ctlLabel_150.Name = "_ctlLabel_150"
        Me._ctlLabel_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_150.Size = New System.Drawing.Size(83, 10)
        Me._ctlLabel_150.TabIndex = 149
        Me._ctlLabel_150.Text = "OR OFF PREMISES ?"
        '
        '_ctlLabel_151
        '
        Me._ctlLabel_151.AutoSize = True
        Me._ctlLabel_151.BackColor = System.Drawing.Color.White
        Me._ctlLabel_151.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_151.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_151, CType(151, Short))
        Me._ctlLabel_151.Location = New System.Drawing.Point(424, 88)
        Me._ctlLabel_151.Name = "_ctlLabel_151"
        Me._ctlLabel_151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_151.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_151.TabIndex = 150
        '
        '_ctlLabel_152
        '
        Me._ctlLabel_152.AutoSize = True
        Me._ctlLabel_152.BackColor = System.Drawing.Color.White
        Me._ctlLabel_152.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_152.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_152.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_152, CType(152, Short))
        Me._ctlLabel_152.Location = New System.Drawing.Point(441, 88)
        Me._ctlLabel_152.Name = "_ctlLabel_152"
        Me._ctlLabel_152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_152.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_152.TabIndex = 151
        '
        '_ctlLabel_153
        '
        Me._ctlLabel_153.AutoSize = True
        Me._ctlLabel_153.BackColor = System.Drawing.Color.White
        Me._ctlLabel_153.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_153.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_153.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_153, CType(153, Short))
        Me._ctlLabel_153.Location = New System.Drawing.Point(480, 88)
        Me._ctlLabel_153.Name = "_ctlLabel_153"
        Me._ctlLabel_153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_153.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_153.TabIndex = 152
        '
        '_ctlLabel_154
        '
        Me._ctlLabel_154.AutoSize = True
        Me._ctlLabel_154.BackColor = System.Drawing.Color.White
        Me._ctlLabel_154.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_154.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_154, CType(154, Short))
        Me._ctlLabel_154.Location = New System.Drawing.Point(8, 107)
        Me._ctlLabel_154.Name = "_ctlLabel_154"
        Me._ctlLabel_154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_154.Size = New System.Drawing.Size(242, 10)
        Me._ctlLabel_154.TabIndex = 153
        Me._ctlLabel_154.Text = "5 . DOES APPLICANT OWN OR SPONSOR A CAR FOR RACING ?"
        '
        '_ctlLabel_155
        '
        Me._ctlLabel_155.AutoSize = True
        Me._ctlLabel_155.BackColor = System.Drawing.Color.White
        Me._ctlLabel_155.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_155.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_155, CType(155, Short))
        Me._ctlLabel_155.Location = New System.Drawing.Point(13, 107)
        Me._ctlLabel_155.Name = "_ctlLabel_155"
        Me._ctlLabel_155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_155.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_155.TabIndex = 154
        '
        '_ctlLabel_156
        '
        Me._ctlLabel_156.AutoSize = True
        Me._ctlLabel_156.BackColor = System.Drawing.Color.White
        Me._ctlLabel_156.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_156.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_156, CType(156, Short))
        Me._ctlLabel_156.Location = New System.Drawing.Point(18, 107)
        Me._ctlLabel_156.Name = "_ctlLabel_156"
        Me._ctlLabel_156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_156.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_156.TabIndex = 155
        '
        '_ctlLabel_157
        '
        Me._ctlLabel_157.AutoSize = True
        Me._ctlLabel_157.BackColor = System.Drawing.Color.White
        Me._ctlLabel_157.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_157.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_157, CType(157, Short))
        Me._ctlLabel_157.Location = New System.Drawing.Point(42, 107)
        Me._ctlLabel_157.Name = "_ctlLabel_157"
        Me._ctlLabel_157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_157.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_157.TabIndex = 156
        '
        '_ctlLabel_158
        '
        Me._ctlLabel_158.AutoSize = True
        Me._ctlLabel_158.BackColor = System.Drawing.Color.White
        Me._ctlLabel_158.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_158.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_158, CType(158, Short))
        Me._ctlLabel_158.Location = New System.Drawing.Point(89, 107)
        Me._ctlLabel_158.Name = "_ctlLabel_158"
        Me._ctlLabel_158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_158.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_158.TabIndex = 157
        '
        '_ctlLabel_159
        '
        Me._ctlLabel_159.AutoSize = True
        Me._ctlLabel_159.BackColor = System.Drawing.Color.White
        Me._ctlLabel_159.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_159.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_159.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_159, CType(159, Short))
        Me._ctlLabel_159.Location = New System.Drawing.Point(111, 107)
        Me._ctlLabel_159.Name = "_ctlLabel_159"
        Me._ctlLabel_159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_159.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_159.TabIndex = 158
        '
        '_ctlLabel_160
        '
        Me._ctlLabel_160.AutoSize = True
        Me._ctlLabel_160.BackColor = System.Drawing.Color.White
        Me._ctlLabel_160.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_160.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_160, CType(160, Short))
        Me._ctlLabel_160.Location = New System.Drawing.Point(125, 107)
        Me._ctlLabel_160.Name = "_ctlLabel_160"
        Me._ctlLabel_160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_160.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_160.TabIndex = 159
        '
        '_ctlLabel_161
        '
        Me._ctlLabel_161.AutoSize = True
        Me._ctlLabel_161.BackColor = System.Drawing.Color.White
        Me._ctlLabel_161.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_161.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_161.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_161, CType(161, Short))
        Me._ctlLabel_161.Location = New System.Drawing.Point(165, 107)
        Me._ctlLabel_161.Name = "_ctlLabel_161"
        Me._ctlLabel_161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_161.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_161.TabIndex = 160
        '
        '_ctlLabel_162
        '
        Me._ctlLabel_162.AutoSize = True
        Me._ctlLabel_162.BackColor = System.Drawing.Color.White
        Me._ctlLabel_162.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_162.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_162.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_162, CType(162, Short))
        Me._ctlLabel_162.Location = New System.Drawing.Point(174, 107)
        Me._ctlLabel_162.Name = "_ctlLabel_162"
        Me._ctlLabel_162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_162.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_162.TabIndex = 161
        '
        '_ctlLabel_163
        '
        Me._ctlLabel_163.AutoSize = True
        Me._ctlLabel_163.BackColor = System.Drawing.Color.White
        Me._ctlLabel_163.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_163.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_163, CType(163, Short))
        Me._ctlLabel_163.Location = New System.Drawing.Point(193, 107)
        Me._ctlLabel_163.Name = "_ctlLabel_163"
        Me._ctlLabel_163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_163.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_163.TabIndex = 162
        '
        '_ctlLabel_164
        '
        Me._ctlLabel_164.AutoSize = True
        Me._ctlLabel_164.BackColor = System.Drawing.Color.White
        Me._ctlLabel_164.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_164.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_164.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_164, CType(164, Short))
        Me._ctlLabel_164.Location = New System.Drawing.Point(211, 107)
        Me._ctlLabel_164.Name = "_ctlLabel_164"
        Me._ctlLabel_164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_164.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_164.TabIndex = 163
        '
        '_ctlLabel_165
        '
        Me._ctlLabel_165.AutoSize = True
        Me._ctlLabel_165.BackColor = System.Drawing.Color.White
        Me._ctlLabel_165.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_165.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_165, CType(165, Short))
        Me._ctlLabel_165.Location = New System.Drawing.Point(242, 107)
        Me._ctlLabel_165.Name = "_ctlLabel_165"
        Me._ctlLabel_165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_165.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_165.TabIndex = 164
        '
        '_ctlLabel_166
        '
        Me._ctlLabel_166.AutoSize = True
        Me._ctlLabel_166.BackColor = System.Drawing.Color.White
        Me._ctlLabel_166.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_166.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_166, CType(166, Short))
        Me._ctlLabel_166.Location = New System.Drawing.Point(397, 107)
        Me._ctlLabel_166.Name = "_ctlLabel_166"
        Me._ctlLabel_166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_166.Size = New System.Drawing.Size(259, 10)
        Me._ctlLabel_166.TabIndex = 165
        Me._ctlLabel_166.Text = "14 . IS A CHARGE MADE FOR PARKING ?( Give locations , # attendants )"
        '
        '_ctlLabel_167
        '
        Me._ctlLabel_167.AutoSize = True
        Me._ctlLabel_167.BackColor = System.Drawing.Color.White
        Me._ctlLabel_167.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_167.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_167, CType(167, Short))
        Me._ctlLabel_167.Location = New System.Drawing.Point(407, 107)
        Me._ctlLabel_167.Name = "_ctlLabel_167"
        Me._ctlLabel_167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_167.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_167.TabIndex = 166
        '
        '_ctlLabel_168
        '
        Me._ctlLabel_168.AutoSize = True
        Me._ctlLabel_168.BackColor = System.Drawing.Color.White
        Me._ctlLabel_168.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_168.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_168, CType(168, Short))
        Me._ctlLabel_168.Location = New System.Drawing.Point(412, 107)
        Me._ctlLabel_168.Name = "_ctlLabel_168"
        Me._ctlLabel_168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_168.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_168.TabIndex = 167
        '
        '_ctlLabel_169
        '
        Me._ctlLabel_169.AutoSize = True
        Me._ctlLabel_169.BackColor = System.Drawing.Color.White
        Me._ctlLabel_169.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_169.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_169, CType(169, Short))
        Me._ctlLabel_169.Location = New System.Drawing.Point(422, 107)
        Me._ctlLabel_169.Name = "_ctlLabel_169"
        Me._ctlLabel_169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_169.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_169.TabIndex = 168
        '
        '_ctlLabel_170
        '
        Me._ctlLabel_170.AutoSize = True
        Me._ctlLabel_170.BackColor = System.Drawing.Color.White
        Me._ctlLabel_170.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_170.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_170, CType(170, Short))
        Me._ctlLabel_170.Location = New System.Drawing.Point(430, 107)
        Me._ctlLabel_170.Name = "_ctlLabel_170"
        Me._ctlLabel_170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_170.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_170.TabIndex = 169
        '
        '_ctlLabel_171
        '
        Me._ctlLabel_171.AutoSize = True
        Me._ctlLabel_171.BackColor = System.Drawing.Color.White
        Me._ctlLabel_171.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_171.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_171.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_171, CType(171, Short))
        Me._ctlLabel_171.Location = New System.Drawing.Point(465, 107)
        Me._ctlLabel_171.Name = "_ctlLabel_171"
        Me._ctlLabel_171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_171.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_171.TabIndex = 170
        '
        '_ctlLabel_172
        '
        Me._ctlLabel_172.AutoSize = True
        Me._ctlLabel_172.BackColor = System.Drawing.Color.White
        Me._ctlLabel_172.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_172.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_172.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_172, CType(172, Short))
        Me._ctlLabel_172.Location = New System.Drawing.Point(491, 107)
        Me._ctlLabel_172.Name = "_ctlLabel_172"
        Me._ctlLabel_172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_172.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_172.TabIndex = 171
        '
        '_ctlLabel_173
        '
        Me._ctlLabel_173.AutoSize = True
        Me._ctlLabel_173.BackColor = System.Drawing.Color.White
        Me._ctlLabel_173.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_173.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_173.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_173, CType(173, Short))
        Me._ctlLabel_173.Location = New System.Drawing.Point(510, 107)
        Me._ctlLabel_173.Name = "_ctlLabel_173"
        Me._ctlLabel_173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_173.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_173.TabIndex = 172
        '
        '_ctlLabel_174
        '
        Me._ctlLabel_174.AutoSize = True
        Me._ctlLabel_174.BackColor = System.Drawing.Color.White
        Me._ctlLabel_174.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_174.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_174.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_174, CType(174, Short))
        Me._ctlLabel_174.Location = New System.Drawing.Point(544, 107)
        Me._ctlLabel_174.Name = "_ctlLabel_174"
        Me._ctlLabel_174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_174.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_174.TabIndex = 173
        '
        '_ctlLabel_175
        '
        Me._ctlLabel_175.AutoSize = True
        Me._ctlLabel_175.BackColor = System.Drawing.Color.White
        Me._ctlLabel_175.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_175.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_175.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_175, CType(175, Short))
        Me._ctlLabel_175.Location = New System.Drawing.Point(551, 107)
        Me._ctlLabel_175.Name = "_ctlLabel_175"
        Me._ctlLabel_175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_175.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_175.TabIndex = 174
        '
        '_ctlLabel_176
        '
        Me._ctlLabel_176.AutoSize = True
        Me._ctlLabel_176.BackColor = System.Drawing.Color.White
        Me._ctlLabel_176.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_176.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_176.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_176, CType(176, Short))
        Me._ctlLabel_176.Location = New System.Drawing.Point(554, 107)
        Me._ctlLabel_176.Name = "_ctlLabel_176"
        Me._ctlLabel_176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_176.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_176.TabIndex = 175
        '
        '_ctlLabel_177
        '
        Me._ctlLabel_177.AutoSize = True
        Me._ctlLabel_177.BackColor = System.Drawing.Color.White
        Me._ctlLabel_177.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_177.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_177.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_177, CType(177, Short))
        Me._ctlLabel_177.Location = New System.Drawing.Point(573, 107)
        Me._ctlLabel_177.Name = "_ctlLabel_177"
        Me._ctlLabel_177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_177.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_177.TabIndex = 176
        '
        '_ctlLabel_178
        '
        Me._ctlLabel_178.AutoSize = True
        Me._ctlLabel_178.BackColor = System.Drawing.Color.White
        Me._ctlLabel_178.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_178.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_178.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_178, CType(178, Short))
        Me._ctlLabel_178.Location = New System.Drawing.Point(605, 107)
        Me._ctlLabel_178.Name = "_ctlLabel_178"
        Me._ctlLabel_178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_178.Size = New System.Drawing.Size(0, 10)
    End Sub
#End Region
End Class
