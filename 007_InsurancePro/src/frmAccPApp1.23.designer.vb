Partial Class frmAccPApp1
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        '_ctlLabel_97
        '
        Me._ctlLabel_97.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_97.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_97, CType(97, Short))
        Me._ctlLabel_97.Location = New System.Drawing.Point(611, 91)
        Me._ctlLabel_97.Name = "_ctlLabel_97"
        Me._ctlLabel_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_97.Size = New System.Drawing.Size(65, 10)
        Me._ctlLabel_97.TabIndex = 96
        Me._ctlLabel_97.Text = "PAYMENT PLAN"
        '
        '_ctlLabel_98
        '
        Me._ctlLabel_98.AutoSize = True
        Me._ctlLabel_98.BackColor = System.Drawing.Color.White
        Me._ctlLabel_98.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_98.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_98, CType(98, Short))
        Me._ctlLabel_98.Location = New System.Drawing.Point(651, 91)
        Me._ctlLabel_98.Name = "_ctlLabel_98"
        Me._ctlLabel_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_98.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_98.TabIndex = 97
        '
        '_ctlLabel_99
        '
        Me._ctlLabel_99.AutoSize = True
        Me._ctlLabel_99.BackColor = System.Drawing.Color.White
        Me._ctlLabel_99.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_99.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_99, CType(99, Short))
        Me._ctlLabel_99.Location = New System.Drawing.Point(732, 91)
        Me._ctlLabel_99.Name = "_ctlLabel_99"
        Me._ctlLabel_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_99.Size = New System.Drawing.Size(29, 10)
        Me._ctlLabel_99.TabIndex = 98
        Me._ctlLabel_99.Text = "AUDIT"
        '
        '_ctlLabel_100
        '
        Me._ctlLabel_100.AutoSize = True
        Me._ctlLabel_100.BackColor = System.Drawing.Color.White
        Me._ctlLabel_100.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_100.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_100, CType(100, Short))
        Me._ctlLabel_100.Location = New System.Drawing.Point(502, 110)
        Me._ctlLabel_100.Name = "_ctlLabel_100"
        Me._ctlLabel_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_100.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_100.TabIndex = 99
        Me._ctlLabel_100.Text = "AGENCY BILL"
        '
        '_ctlLabel_101
        '
        Me._ctlLabel_101.AutoSize = True
        Me._ctlLabel_101.BackColor = System.Drawing.Color.White
        Me._ctlLabel_101.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_101.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_101, CType(101, Short))
        Me._ctlLabel_101.Location = New System.Drawing.Point(538, 110)
        Me._ctlLabel_101.Name = "_ctlLabel_101"
        Me._ctlLabel_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_101.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_101.TabIndex = 100
        '
        '_ctlLabel_102
        '
        Me._ctlLabel_102.AutoSize = True
        Me._ctlLabel_102.BackColor = System.Drawing.Color.White
        Me._ctlLabel_102.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_102.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_102, CType(102, Short))
        Me._ctlLabel_102.Location = New System.Drawing.Point(310, 123)
        Me._ctlLabel_102.Name = "_ctlLabel_102"
        Me._ctlLabel_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_102.Size = New System.Drawing.Size(22, 10)
        Me._ctlLabel_102.TabIndex = 101
        Me._ctlLabel_102.Text = "FOR"
        '
        '_ctlLabel_103
        '
        Me._ctlLabel_103.AutoSize = True
        Me._ctlLabel_103.BackColor = System.Drawing.Color.White
        Me._ctlLabel_103.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_103.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_103, CType(103, Short))
        Me._ctlLabel_103.Location = New System.Drawing.Point(310, 137)
        Me._ctlLabel_103.Name = "_ctlLabel_103"
        Me._ctlLabel_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_103.Size = New System.Drawing.Size(45, 10)
        Me._ctlLabel_103.TabIndex = 102
        Me._ctlLabel_103.Text = "COMPANY"
        '
        '_ctlLabel_104
        '
        Me._ctlLabel_104.AutoSize = True
        Me._ctlLabel_104.BackColor = System.Drawing.Color.White
        Me._ctlLabel_104.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_104.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_104, CType(104, Short))
        Me._ctlLabel_104.Location = New System.Drawing.Point(8, 142)
        Me._ctlLabel_104.Name = "_ctlLabel_104"
        Me._ctlLabel_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_104.Size = New System.Drawing.Size(32, 10)
        Me._ctlLabel_104.TabIndex = 103
        Me._ctlLabel_104.Text = "CODE :"
        '
        '_ctlLabel_105
        '
        Me._ctlLabel_105.AutoSize = True
        Me._ctlLabel_105.BackColor = System.Drawing.Color.White
        Me._ctlLabel_105.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_105.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_105, CType(105, Short))
        Me._ctlLabel_105.Location = New System.Drawing.Point(30, 142)
        Me._ctlLabel_105.Name = "_ctlLabel_105"
        Me._ctlLabel_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_105.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_105.TabIndex = 104
        '
        '_ctlLabel_106
        '
        Me._ctlLabel_106.AutoSize = True
        Me._ctlLabel_106.BackColor = System.Drawing.Color.White
        Me._ctlLabel_106.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_106.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_106, CType(106, Short))
        Me._ctlLabel_106.Location = New System.Drawing.Point(157, 142)
        Me._ctlLabel_106.Name = "_ctlLabel_106"
        Me._ctlLabel_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_106.Size = New System.Drawing.Size(50, 10)
        Me._ctlLabel_106.TabIndex = 105
        Me._ctlLabel_106.Text = "SUB CODE :"
        '
        '_ctlLabel_107
        '
        Me._ctlLabel_107.AutoSize = True
        Me._ctlLabel_107.BackColor = System.Drawing.Color.White
        Me._ctlLabel_107.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_107.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_107, CType(107, Short))
        Me._ctlLabel_107.Location = New System.Drawing.Point(175, 142)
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
        Me._ctlLabel_108.Location = New System.Drawing.Point(197, 142)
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
        Me._ctlLabel_109.Location = New System.Drawing.Point(310, 146)
        Me._ctlLabel_109.Name = "_ctlLabel_109"
        Me._ctlLabel_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_109.Size = New System.Drawing.Size(44, 10)
        Me._ctlLabel_109.TabIndex = 108
        Me._ctlLabel_109.Text = "USE ONLY"
        '
        '_ctlLabel_110
        '
        Me._ctlLabel_110.AutoSize = True
        Me._ctlLabel_110.BackColor = System.Drawing.Color.White
        Me._ctlLabel_110.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_110.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_110, CType(110, Short))
        Me._ctlLabel_110.Location = New System.Drawing.Point(327, 146)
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
        Me._ctlLabel_111.Location = New System.Drawing.Point(8, 153)
        Me._ctlLabel_111.Name = "_ctlLabel_111"
        Me._ctlLabel_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_111.Size = New System.Drawing.Size(38, 10)
        Me._ctlLabel_111.TabIndex = 110
        Me._ctlLabel_111.Text = "AGENCY"
        '
        '_ctlLabel_112
        '
        Me._ctlLabel_112.AutoSize = True
        Me._ctlLabel_112.BackColor = System.Drawing.Color.White
        Me._ctlLabel_112.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_112.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_112, CType(112, Short))
        Me._ctlLabel_112.Location = New System.Drawing.Point(8, 161)
        Me._ctlLabel_112.Name = "_ctlLabel_112"
        Me._ctlLabel_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_112.Size = New System.Drawing.Size(65, 10)
        Me._ctlLabel_112.TabIndex = 111
        Me._ctlLabel_112.Text = "CUSTOMER ID :"
        '
        '_ctlLabel_113
        '
        Me._ctlLabel_113.AutoSize = True
        Me._ctlLabel_113.BackColor = System.Drawing.Color.White
        Me._ctlLabel_113.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_113.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_113, CType(113, Short))
        Me._ctlLabel_113.Location = New System.Drawing.Point(54, 160)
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
        Me._ctlLabel_114.Location = New System.Drawing.Point(62, 160)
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
        Me._ctlLabel_115.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_115, CType(115, Short))
        Me._ctlLabel_115.Location = New System.Drawing.Point(7, 170)
        Me._ctlLabel_115.Name = "_ctlLabel_115"
        Me._ctlLabel_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_115.Size = New System.Drawing.Size(136, 13)
        Me._ctlLabel_115.TabIndex = 114
        Me._ctlLabel_115.Text = "PREMISES INFORMATION"
        '
        '_ctlLabel_116
        '
        Me._ctlLabel_116.AutoSize = True
        Me._ctlLabel_116.BackColor = System.Drawing.Color.White
        Me._ctlLabel_116.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_116.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_116, CType(116, Short))
        Me._ctlLabel_116.Location = New System.Drawing.Point(59, 170)
        Me._ctlLabel_116.Name = "_ctlLabel_116"
        Me._ctlLabel_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_116.Size = New System.Drawing.Size(0, 13)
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
        Me._ctlLabel_117.Location = New System.Drawing.Point(245, 171)
        Me._ctlLabel_117.Name = "_ctlLabel_117"
        Me._ctlLabel_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_117.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_117.TabIndex = 116
        Me._ctlLabel_117.Text = "PREMISES # :"
        '
        '_ctlLabel_118
        '
        Me._ctlLabel_118.AutoSize = True
        Me._ctlLabel_118.BackColor = System.Drawing.Color.White
        Me._ctlLabel_118.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_118.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_118, CType(118, Short))
        Me._ctlLabel_118.Location = New System.Drawing.Point(285, 171)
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
        Me._ctlLabel_119.Location = New System.Drawing.Point(290, 171)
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
        Me._ctlLabel_120.Location = New System.Drawing.Point(334, 171)
        Me._ctlLabel_120.Name = "_ctlLabel_120"
        Me._ctlLabel_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_120.Size = New System.Drawing.Size(52, 10)
        Me._ctlLabel_120.TabIndex = 119
        Me._ctlLabel_120.Text = "BUILDING # :"
        '
        '_ctlLabel_121
        '
        Me._ctlLabel_121.AutoSize = True
        Me._ctlLabel_121.BackColor = System.Drawing.Color.White
        Me._ctlLabel_121.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_121.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_121, CType(121, Short))
        Me._ctlLabel_121.Location = New System.Drawing.Point(373, 171)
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
        Me._ctlLabel_122.Location = New System.Drawing.Point(378, 171)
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
        Me._ctlLabel_123.Location = New System.Drawing.Point(420, 171)
        Me._ctlLabel_123.Name = "_ctlLabel_123"
        Me._ctlLabel_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_123.Size = New System.Drawing.Size(80, 10)
        Me._ctlLabel_123.TabIndex = 122
        Me._ctlLabel_123.Text = "STREET ADDRESS :"
        '
        '_ctlLabel_124
        '
        Me._ctlLabel_124.AutoSize = True
        Me._ctlLabel_124.BackColor = System.Drawing.Color.White
        Me._ctlLabel_124.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_124.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_124, CType(124, Short))
        Me._ctlLabel_124.Location = New System.Drawing.Point(451, 171)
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
        Me._ctlLabel_125.Location = New System.Drawing.Point(489, 171)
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
        Me._ctlLabel_126.Location = New System.Drawing.Point(443, 185)
        Me._ctlLabel_126.Name = "_ctlLabel_126"
        Me._ctlLabel_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_126.Size = New System.Drawing.Size(46, 10)
        Me._ctlLabel_126.TabIndex = 125
        Me._ctlLabel_126.Text = "INFLATION"
        '
        '_ctlLabel_127
        '
        Me._ctlLabel_127.AutoSize = True
        Me._ctlLabel_127.BackColor = System.Drawing.Color.White
        Me._ctlLabel_127.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_127.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_127, CType(127, Short))
        Me._ctlLabel_127.Location = New System.Drawing.Point(557, 185)
        Me._ctlLabel_127.Name = "_ctlLabel_127"
        Me._ctlLabel_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_127.Size = New System.Drawing.Size(40, 10)
        Me._ctlLabel_127.TabIndex = 126
        Me._ctlLabel_127.Text = "BLANKET"
        '
        '_ctlLabel_128
        '
        Me._ctlLabel_128.AutoSize = True
        Me._ctlLabel_128.BackColor = System.Drawing.Color.White
        Me._ctlLabel_128.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_128.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_128, CType(128, Short))
        Me._ctlLabel_128.Location = New System.Drawing.Point(34, 190)
        Me._ctlLabel_128.Name = "_ctlLabel_128"
        Me._ctlLabel_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_128.Size = New System.Drawing.Size(103, 10)
        Me._ctlLabel_128.TabIndex = 127
        Me._ctlLabel_128.Text = "SUBJECT OF INSURANCE"
        '
        '_ctlLabel_129
        '
        Me._ctlLabel_129.AutoSize = True
        Me._ctlLabel_129.BackColor = System.Drawing.Color.White
        Me._ctlLabel_129.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_129.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_129, CType(129, Short))
        Me._ctlLabel_129.Location = New System.Drawing.Point(72, 190)
        Me._ctlLabel_129.Name = "_ctlLabel_129"
        Me._ctlLabel_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_129.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_129.TabIndex = 128
        '
        '_ctlLabel_130
        '
        Me._ctlLabel_130.AutoSize = True
        Me._ctlLabel_130.BackColor = System.Drawing.Color.White
        Me._ctlLabel_130.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_130.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_130, CType(130, Short))
        Me._ctlLabel_130.Location = New System.Drawing.Point(85, 190)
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
        Me._ctlLabel_131.Location = New System.Drawing.Point(192, 190)
        Me._ctlLabel_131.Name = "_ctlLabel_131"
        Me._ctlLabel_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_131.Size = New System.Drawing.Size(40, 10)
        Me._ctlLabel_131.TabIndex = 130
        Me._ctlLabel_131.Text = "AMOUNT"
        '
        '_ctlLabel_132
        '
        Me._ctlLabel_132.AutoSize = True
        Me._ctlLabel_132.BackColor = System.Drawing.Color.White
        Me._ctlLabel_132.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_132.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_132, CType(132, Short))
        Me._ctlLabel_132.Location = New System.Drawing.Point(264, 190)
        Me._ctlLabel_132.Name = "_ctlLabel_132"
        Me._ctlLabel_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_132.Size = New System.Drawing.Size(154, 10)
        Me._ctlLabel_132.TabIndex = 131
        Me._ctlLabel_132.Text = "COINS % VALUATION CAUSES OF LOSS"
        '
        '_ctlLabel_133
        '
        Me._ctlLabel_133.AutoSize = True
        Me._ctlLabel_133.BackColor = System.Drawing.Color.White
        Me._ctlLabel_133.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_133.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_133, CType(133, Short))
        Me._ctlLabel_133.Location = New System.Drawing.Point(291, 190)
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
        Me._ctlLabel_134.Location = New System.Drawing.Point(306, 190)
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
        Me._ctlLabel_135.Location = New System.Drawing.Point(363, 190)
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
        Me._ctlLabel_136.Location = New System.Drawing.Point(397, 190)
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
        Me._ctlLabel_137.Location = New System.Drawing.Point(410, 190)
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
        Me._ctlLabel_138.Location = New System.Drawing.Point(445, 192)
        Me._ctlLabel_138.Name = "_ctlLabel_138"
        Me._ctlLabel_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_138.Size = New System.Drawing.Size(43, 10)
        Me._ctlLabel_138.TabIndex = 137
        Me._ctlLabel_138.Text = "GUARD %"
        '
        '_ctlLabel_139
        '
        Me._ctlLabel_139.AutoSize = True
        Me._ctlLabel_139.BackColor = System.Drawing.Color.White
        Me._ctlLabel_139.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_139.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_139, CType(139, Short))
        Me._ctlLabel_139.Location = New System.Drawing.Point(475, 192)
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
        Me._ctlLabel_140.Location = New System.Drawing.Point(495, 190)
        Me._ctlLabel_140.Name = "_ctlLabel_140"
        Me._ctlLabel_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_140.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_140.TabIndex = 139
        Me._ctlLabel_140.Text = "DEDUCTIBLE"
        '
        '_ctlLabel_141
        '
        Me._ctlLabel_141.AutoSize = True
        Me._ctlLabel_141.BackColor = System.Drawing.Color.White
        Me._ctlLabel_141.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_141.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_141, CType(141, Short))
        Me._ctlLabel_141.Location = New System.Drawing.Point(553, 192)
        Me._ctlLabel_141.Name = "_ctlLabel_141"
        Me._ctlLabel_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_141.Size = New System.Drawing.Size(49, 10)
        Me._ctlLabel_141.TabIndex = 140
        Me._ctlLabel_141.Text = "COVERAGE"
        '
        '_ctlLabel_142
        '
        Me._ctlLabel_142.AutoSize = True
        Me._ctlLabel_142.BackColor = System.Drawing.Color.White
        Me._ctlLabel_142.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_142.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_142, CType(142, Short))
        Me._ctlLabel_142.Location = New System.Drawing.Point(615, 190)
        Me._ctlLabel_142.Name = "_ctlLabel_142"
        Me._ctlLabel_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_142.Size = New System.Drawing.Size(144, 10)
        Me._ctlLabel_142.TabIndex = 141
        Me._ctlLabel_142.Text = "FORMS AND CONDITIONS TO APPLY"
        '
        '_ctlLabel_143
        '
        Me._ctlLabel_143.AutoSize = True
        Me._ctlLabel_143.BackColor = System.Drawing.Color.White
        Me._ctlLabel_143.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_143.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_143, CType(143, Short))
        Me._ctlLabel_143.Location = New System.Drawing.Point(645, 190)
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
        Me._ctlLabel_144.Location = New System.Drawing.Point(665, 190)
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
        Me._ctlLabel_145.Location = New System.Drawing.Point(717, 190)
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
        Me._ctlLabel_146.Location = New System.Drawing.Point(730, 190)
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
        Me._ctlLabel_147.Location = New System.Drawing.Point(80, 302)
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
        Me._ctlLabel_148.Location = New System.Drawing.Point(131, 302)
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
        Me._ctlLabel_149.Location = New System.Drawing.Point(189, 302)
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
        Me._ctlLabel_150.Location = New System.Drawing.Point(194, 302)
        Me._ctlLabel_150.Name = "_ctlLabel_150"
        Me._ctlLabel_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_150.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_150.TabIndex = 149
        '
        '_ctlLabel_151
        '
        Me._ctlLabel_151.AutoSize = True
        Me._ctlLabel_151.BackColor = System.Drawing.Color.White
        Me._ctlLabel_151.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_151.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_151, CType(151, Short))
        Me._ctlLabel_151.Location = New System.Drawing.Point(235, 302)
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
        Me._ctlLabel_152.Location = New System.Drawing.Point(266, 302)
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
        Me._ctlLabel_153.Location = New System.Drawing.Point(269, 302)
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
        Me._ctlLabel_154.Location = New System.Drawing.Point(297, 302)
        Me._ctlLabel_154.Name = "_ctlLabel_154"
        Me._ctlLabel_154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_154.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_154.TabIndex = 153
        '
        '_ctlLabel_155
        '
        Me._ctlLabel_155.AutoSize = True
        Me._ctlLabel_155.BackColor = System.Drawing.Color.White
        Me._ctlLabel_155.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_155.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_155, CType(155, Short))
        Me._ctlLabel_155.Location = New System.Drawing.Point(425, 302)
        Me._ctlLabel_155.Name = "_ctlLabel_155"
        Me._ctlLabel_155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_155.Size = New System.Drawing.Size(165, 10)
        Me._ctlLabel_155.TabIndex = 154
        Me._ctlLabel_155.Text = "BUSINESS INCOME W / O EXTRA EXPENSE"
        '
        '_ctlLabel_156
        '
        Me._ctlLabel_156.AutoSize = True
        Me._ctlLabel_156.BackColor = System.Drawing.Color.White
        Me._ctlLabel_156.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_156.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_156, CType(156, Short))
        Me._ctlLabel_156.Location = New System.Drawing.Point(466, 302)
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
        Me._ctlLabel_157.Location = New System.Drawing.Point(500, 302)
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
        Me._ctlLabel_158.Location = New System.Drawing.Point(508, 302)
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
        Me._ctlLabel_159.Location = New System.Drawing.Point(510, 302)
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
        Me._ctlLabel_160.Location = New System.Drawing.Point(519, 302)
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
        Me._ctlLabel_161.Location = New System.Drawing.Point(547, 302)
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
        Me._ctlLabel_162.Location = New System.Drawing.Point(627, 302)
        Me._ctlLabel_162.Name = "_ctlLabel_162"
        Me._ctlLabel_162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_162.Size = New System.Drawing.Size(69, 10)
        Me._ctlLabel_162.TabIndex = 161
        Me._ctlLabel_162.Text = "EXTRA EXPENSE"
        '
        '_ctlLabel_163
        '
        Me._ctlLabel_163.AutoSize = True
        Me._ctlLabel_163.BackColor = System.Drawing.Color.White
        Me._ctlLabel_163.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_163.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_163, CType(163, Short))
        Me._ctlLabel_163.Location = New System.Drawing.Point(655, 302)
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
        Me._ctlLabel_164.Location = New System.Drawing.Point(99, 318)
        Me._ctlLabel_164.Name = "_ctlLabel_164"
        Me._ctlLabel_164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_164.Size = New System.Drawing.Size(84, 10)
        Me._ctlLabel_164.TabIndex = 166
        Me._ctlLabel_164.Text = "ORDINARY PAYROLL"
        '
        '_ctlLabel_165
        '
        Me._ctlLabel_165.AutoSize = True
        Me._ctlLabel_165.BackColor = System.Drawing.Color.White
        Me._ctlLabel_165.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_165.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_165, CType(165, Short))
        Me._ctlLabel_165.Location = New System.Drawing.Point(143, 318)
        Me._ctlLabel_165.Name = "_ctlLabel_165"
        Me._ctlLabel_165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_165.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_165.TabIndex = 167
        '
        '_ctlLabel_166
        '
        Me._ctlLabel_166.AutoSize = True
        Me._ctlLabel_166.BackColor = System.Drawing.Color.White
        Me._ctlLabel_166.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_166.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_166, CType(166, Short))
        Me._ctlLabel_166.Location = New System.Drawing.Point(214, 318)
        Me._ctlLabel_166.Name = "_ctlLabel_166"
        Me._ctlLabel_166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_166.Size = New System.Drawing.Size(61, 10)
        Me._ctlLabel_166.TabIndex = 168
        Me._ctlLabel_166.Text = "POWER / HEAT"
        '
        '_ctlLabel_167
        '
        Me._ctlLabel_167.AutoSize = True
        Me._ctlLabel_167.BackColor = System.Drawing.Color.White
        Me._ctlLabel_167.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_167.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_167, CType(167, Short))
        Me._ctlLabel_167.Location = New System.Drawing.Point(242, 318)
        Me._ctlLabel_167.Name = "_ctlLabel_167"
        Me._ctlLabel_167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_167.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_167.TabIndex = 169
        '
        '_ctlLabel_168
        '
        Me._ctlLabel_168.AutoSize = True
        Me._ctlLabel_168.BackColor = System.Drawing.Color.White
        Me._ctlLabel_168.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_168.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_168, CType(168, Short))
        Me._ctlLabel_168.Location = New System.Drawing.Point(245, 318)
        Me._ctlLabel_168.Name = "_ctlLabel_168"
        Me._ctlLabel_168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_168.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_168.TabIndex = 170
        '
        '_ctlLabel_169
        '
        Me._ctlLabel_169.AutoSize = True
        Me._ctlLabel_169.BackColor = System.Drawing.Color.White
        Me._ctlLabel_169.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_169.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_169, CType(169, Short))
        Me._ctlLabel_169.Location = New System.Drawing.Point(329, 318)
        Me._ctlLabel_169.Name = "_ctlLabel_169"
        Me._ctlLabel_169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_169.Size = New System.Drawing.Size(52, 10)
        Me._ctlLabel_169.TabIndex = 171
        Me._ctlLabel_169.Text = "EXT PERIOD"
        '
        '_ctlLabel_170
        '
        Me._ctlLabel_170.AutoSize = True
        Me._ctlLabel_170.BackColor = System.Drawing.Color.White
        Me._ctlLabel_170.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_170.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_170, CType(170, Short))
        Me._ctlLabel_170.Location = New System.Drawing.Point(347, 318)
        Me._ctlLabel_170.Name = "_ctlLabel_170"
        Me._ctlLabel_170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_170.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_170.TabIndex = 172
        '
        '_ctlLabel_171
        '
        Me._ctlLabel_171.AutoSize = True
        Me._ctlLabel_171.BackColor = System.Drawing.Color.White
        Me._ctlLabel_171.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_171.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_171.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_171, CType(171, Short))
        Me._ctlLabel_171.Location = New System.Drawing.Point(425, 318)
        Me._ctlLabel_171.Name = "_ctlLabel_171"
        Me._ctlLabel_171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_171.Size = New System.Drawing.Size(59, 10)
        Me._ctlLabel_171.TabIndex = 173
    End Sub
End Class
