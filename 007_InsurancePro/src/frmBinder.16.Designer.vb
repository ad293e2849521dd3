Partial Class frmBinder
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me._ctlLabel_90.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_90.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_90, CType(90, Short))
        Me._ctlLabel_90.Location = New System.Drawing.Point(506, 174)
        Me._ctlLabel_90.Name = "_ctlLabel_90"
        Me._ctlLabel_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_90.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_90.TabIndex = 158
        '
        '_ctlLabel_91
        '
        Me._ctlLabel_91.AutoSize = True
        Me._ctlLabel_91.BackColor = System.Drawing.Color.White
        Me._ctlLabel_91.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_91.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_91, CType(91, Short))
        Me._ctlLabel_91.Location = New System.Drawing.Point(508, 174)
        Me._ctlLabel_91.Name = "_ctlLabel_91"
        Me._ctlLabel_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_91.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_91.TabIndex = 159
        '
        '_ctlLabel_92
        '
        Me._ctlLabel_92.AutoSize = True
        Me._ctlLabel_92.BackColor = System.Drawing.Color.White
        Me._ctlLabel_92.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_92.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_92, CType(92, Short))
        Me._ctlLabel_92.Location = New System.Drawing.Point(546, 174)
        Me._ctlLabel_92.Name = "_ctlLabel_92"
        Me._ctlLabel_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_92.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_92.TabIndex = 160
        '
        '_ctlLabel_93
        '
        Me._ctlLabel_93.AutoSize = True
        Me._ctlLabel_93.BackColor = System.Drawing.Color.White
        Me._ctlLabel_93.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_93.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_93, CType(93, Short))
        Me._ctlLabel_93.Location = New System.Drawing.Point(548, 174)
        Me._ctlLabel_93.Name = "_ctlLabel_93"
        Me._ctlLabel_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_93.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_93.TabIndex = 161
        '
        '_ctlLabel_94
        '
        Me._ctlLabel_94.AutoSize = True
        Me._ctlLabel_94.BackColor = System.Drawing.Color.White
        Me._ctlLabel_94.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_94.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_94, CType(94, Short))
        Me._ctlLabel_94.Location = New System.Drawing.Point(591, 174)
        Me._ctlLabel_94.Name = "_ctlLabel_94"
        Me._ctlLabel_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_94.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_94.TabIndex = 162
        '
        '_ctlLabel_95
        '
        Me._ctlLabel_95.AutoSize = True
        Me._ctlLabel_95.BackColor = System.Drawing.Color.White
        Me._ctlLabel_95.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_95.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_95, CType(95, Short))
        Me._ctlLabel_95.Location = New System.Drawing.Point(594, 174)
        Me._ctlLabel_95.Name = "_ctlLabel_95"
        Me._ctlLabel_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_95.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_95.TabIndex = 163
        '
        '_ctlLabel_96
        '
        Me._ctlLabel_96.AutoSize = True
        Me._ctlLabel_96.BackColor = System.Drawing.Color.White
        Me._ctlLabel_96.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_96.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_96, CType(96, Short))
        Me._ctlLabel_96.Location = New System.Drawing.Point(629, 174)
        Me._ctlLabel_96.Name = "_ctlLabel_96"
        Me._ctlLabel_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_96.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_96.TabIndex = 164
        '
        '_ctlLabel_97
        '
        Me._ctlLabel_97.AutoSize = True
        Me._ctlLabel_97.BackColor = System.Drawing.Color.White
        Me._ctlLabel_97.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_97.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_97, CType(97, Short))
        Me._ctlLabel_97.Location = New System.Drawing.Point(659, 174)
        Me._ctlLabel_97.Name = "_ctlLabel_97"
        Me._ctlLabel_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_97.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_97.TabIndex = 165
        '
        '_ctlLabel_98
        '
        Me._ctlLabel_98.AutoSize = True
        Me._ctlLabel_98.BackColor = System.Drawing.Color.White
        Me._ctlLabel_98.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_98.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_98, CType(98, Short))
        Me._ctlLabel_98.Location = New System.Drawing.Point(5, 180)
        Me._ctlLabel_98.Name = "_ctlLabel_98"
        Me._ctlLabel_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_98.Size = New System.Drawing.Size(63, 10)
        Me._ctlLabel_98.TabIndex = 166
        Me._ctlLabel_98.Text = "CUSTOMER ID:"
        '
        '_ctlLabel_99
        '
        Me._ctlLabel_99.AutoSize = True
        Me._ctlLabel_99.BackColor = System.Drawing.Color.White
        Me._ctlLabel_99.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_99.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_99, CType(99, Short))
        Me._ctlLabel_99.Location = New System.Drawing.Point(51, 179)
        Me._ctlLabel_99.Name = "_ctlLabel_99"
        Me._ctlLabel_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_99.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_99.TabIndex = 167
        '
        '_ctlLabel_100
        '
        Me._ctlLabel_100.AutoSize = True
        Me._ctlLabel_100.BackColor = System.Drawing.Color.White
        Me._ctlLabel_100.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_100.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_100, CType(100, Short))
        Me._ctlLabel_100.Location = New System.Drawing.Point(59, 179)
        Me._ctlLabel_100.Name = "_ctlLabel_100"
        Me._ctlLabel_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_100.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_100.TabIndex = 168
        '
        '_ctlLabel_101
        '
        Me._ctlLabel_101.AutoSize = True
        Me._ctlLabel_101.BackColor = System.Drawing.Color.White
        Me._ctlLabel_101.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_101.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_101, CType(101, Short))
        Me._ctlLabel_101.Location = New System.Drawing.Point(5, 190)
        Me._ctlLabel_101.Name = "_ctlLabel_101"
        Me._ctlLabel_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_101.Size = New System.Drawing.Size(41, 10)
        Me._ctlLabel_101.TabIndex = 169
        Me._ctlLabel_101.Text = "INSURED"
        '
        '_ctlLabel_102
        '
        Me._ctlLabel_102.AutoSize = True
        Me._ctlLabel_102.BackColor = System.Drawing.Color.White
        Me._ctlLabel_102.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_102.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_102, CType(102, Short))
        Me._ctlLabel_102.Location = New System.Drawing.Point(5, 269)
        Me._ctlLabel_102.Name = "_ctlLabel_102"
        Me._ctlLabel_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_102.Size = New System.Drawing.Size(54, 10)
        Me._ctlLabel_102.TabIndex = 170
        Me._ctlLabel_102.Text = "COVERAGES"
        '
        '_ctlLabel_103
        '
        Me._ctlLabel_103.AutoSize = True
        Me._ctlLabel_103.BackColor = System.Drawing.Color.White
        Me._ctlLabel_103.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_103.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_103, CType(103, Short))
        Me._ctlLabel_103.Location = New System.Drawing.Point(634, 269)
        Me._ctlLabel_103.Name = "_ctlLabel_103"
        Me._ctlLabel_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_103.Size = New System.Drawing.Size(30, 10)
        Me._ctlLabel_103.TabIndex = 171
        Me._ctlLabel_103.Text = "LIMITS"
        '
        '_ctlLabel_104
        '
        Me._ctlLabel_104.AutoSize = True
        Me._ctlLabel_104.BackColor = System.Drawing.Color.White
        Me._ctlLabel_104.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_104.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_104, CType(104, Short))
        Me._ctlLabel_104.Location = New System.Drawing.Point(46, 289)
        Me._ctlLabel_104.Name = "_ctlLabel_104"
        Me._ctlLabel_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_104.Size = New System.Drawing.Size(87, 10)
        Me._ctlLabel_104.TabIndex = 172
        Me._ctlLabel_104.Text = "TYPE OF INSURANCE"
        '
        '_ctlLabel_105
        '
        Me._ctlLabel_105.AutoSize = True
        Me._ctlLabel_105.BackColor = System.Drawing.Color.White
        Me._ctlLabel_105.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_105.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_105, CType(105, Short))
        Me._ctlLabel_105.Location = New System.Drawing.Point(68, 289)
        Me._ctlLabel_105.Name = "_ctlLabel_105"
        Me._ctlLabel_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_105.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_105.TabIndex = 173
        '
        '_ctlLabel_106
        '
        Me._ctlLabel_106.AutoSize = True
        Me._ctlLabel_106.BackColor = System.Drawing.Color.White
        Me._ctlLabel_106.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_106.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_106, CType(106, Short))
        Me._ctlLabel_106.Location = New System.Drawing.Point(81, 289)
        Me._ctlLabel_106.Name = "_ctlLabel_106"
        Me._ctlLabel_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_106.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_106.TabIndex = 174
        '
        '_ctlLabel_107
        '
        Me._ctlLabel_107.AutoSize = True
        Me._ctlLabel_107.BackColor = System.Drawing.Color.White
        Me._ctlLabel_107.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_107.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_107, CType(107, Short))
        Me._ctlLabel_107.Location = New System.Drawing.Point(318, 289)
        Me._ctlLabel_107.Name = "_ctlLabel_107"
        Me._ctlLabel_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_107.Size = New System.Drawing.Size(80, 10)
        Me._ctlLabel_107.TabIndex = 175
        Me._ctlLabel_107.Text = "COVERAGE/FORMS"
        '
        '_ctlLabel_108
        '
        Me._ctlLabel_108.AutoSize = True
        Me._ctlLabel_108.BackColor = System.Drawing.Color.White
        Me._ctlLabel_108.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_108.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_108, CType(108, Short))
        Me._ctlLabel_108.Location = New System.Drawing.Point(361, 289)
        Me._ctlLabel_108.Name = "_ctlLabel_108"
        Me._ctlLabel_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_108.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_108.TabIndex = 176
        '
        '_ctlLabel_109
        '
        Me._ctlLabel_109.AutoSize = True
        Me._ctlLabel_109.BackColor = System.Drawing.Color.White
        Me._ctlLabel_109.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_109.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_109, CType(109, Short))
        Me._ctlLabel_109.Location = New System.Drawing.Point(364, 289)
        Me._ctlLabel_109.Name = "_ctlLabel_109"
        Me._ctlLabel_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_109.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_109.TabIndex = 177
        '
        '_ctlLabel_110
        '
        Me._ctlLabel_110.AutoSize = True
        Me._ctlLabel_110.BackColor = System.Drawing.Color.White
        Me._ctlLabel_110.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_110.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_110, CType(110, Short))
        Me._ctlLabel_110.Location = New System.Drawing.Point(547, 289)
        Me._ctlLabel_110.Name = "_ctlLabel_110"
        Me._ctlLabel_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_110.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_110.TabIndex = 178
        Me._ctlLabel_110.Text = "DEDUCTIBLE"
        '
        '_ctlLabel_111
        '
        Me._ctlLabel_111.AutoSize = True
        Me._ctlLabel_111.BackColor = System.Drawing.Color.White
        Me._ctlLabel_111.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_111.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_111, CType(111, Short))
        Me._ctlLabel_111.Location = New System.Drawing.Point(616, 289)
        Me._ctlLabel_111.Name = "_ctlLabel_111"
        Me._ctlLabel_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_111.Size = New System.Drawing.Size(37, 10)
        Me._ctlLabel_111.TabIndex = 179
        Me._ctlLabel_111.Text = "COINS%"
        '
        '_ctlLabel_112
        '
        Me._ctlLabel_112.AutoSize = True
        Me._ctlLabel_112.BackColor = System.Drawing.Color.White
        Me._ctlLabel_112.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_112.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_112, CType(112, Short))
        Me._ctlLabel_112.Location = New System.Drawing.Point(643, 289)
        Me._ctlLabel_112.Name = "_ctlLabel_112"
        Me._ctlLabel_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_112.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_112.TabIndex = 180
        '
        '_ctlLabel_113
        '
        Me._ctlLabel_113.AutoSize = True
        Me._ctlLabel_113.BackColor = System.Drawing.Color.White
        Me._ctlLabel_113.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_113.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_113, CType(113, Short))
        Me._ctlLabel_113.Location = New System.Drawing.Point(698, 289)
        Me._ctlLabel_113.Name = "_ctlLabel_113"
        Me._ctlLabel_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_113.Size = New System.Drawing.Size(40, 10)
        Me._ctlLabel_113.TabIndex = 181
        Me._ctlLabel_113.Text = "AMOUNT"
        '
        '_ctlLabel_114
        '
        Me._ctlLabel_114.AutoSize = True
        Me._ctlLabel_114.BackColor = System.Drawing.Color.White
        Me._ctlLabel_114.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_114.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_114, CType(114, Short))
        Me._ctlLabel_114.Location = New System.Drawing.Point(5, 302)
        Me._ctlLabel_114.Name = "_ctlLabel_114"
        Me._ctlLabel_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_114.Size = New System.Drawing.Size(48, 10)
        Me._ctlLabel_114.TabIndex = 182
        Me._ctlLabel_114.Text = "PROPERTY"
        '
        '_ctlLabel_115
        '
        Me._ctlLabel_115.AutoSize = True
        Me._ctlLabel_115.BackColor = System.Drawing.Color.White
        Me._ctlLabel_115.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_115.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_115, CType(115, Short))
        Me._ctlLabel_115.Location = New System.Drawing.Point(62, 305)
        Me._ctlLabel_115.Name = "_ctlLabel_115"
        Me._ctlLabel_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_115.Size = New System.Drawing.Size(72, 10)
        Me._ctlLabel_115.TabIndex = 183
        Me._ctlLabel_115.Text = "CAUSES OF LOSS"
        '
        '_ctlLabel_116
        '
        Me._ctlLabel_116.AutoSize = True
        Me._ctlLabel_116.BackColor = System.Drawing.Color.White
        Me._ctlLabel_116.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_116.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_116, CType(116, Short))
        Me._ctlLabel_116.Location = New System.Drawing.Point(97, 305)
        Me._ctlLabel_116.Name = "_ctlLabel_116"
        Me._ctlLabel_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_116.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_116.TabIndex = 184
        '
        '_ctlLabel_117
        '
        Me._ctlLabel_117.AutoSize = True
        Me._ctlLabel_117.BackColor = System.Drawing.Color.White
        Me._ctlLabel_117.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_117.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_117, CType(117, Short))
        Me._ctlLabel_117.Location = New System.Drawing.Point(110, 305)
        Me._ctlLabel_117.Name = "_ctlLabel_117"
        Me._ctlLabel_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_117.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_117.TabIndex = 185
        '
        '_ctlLabel_118
        '
        Me._ctlLabel_118.AutoSize = True
        Me._ctlLabel_118.BackColor = System.Drawing.Color.White
        Me._ctlLabel_118.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_118.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_118, CType(118, Short))
        Me._ctlLabel_118.Location = New System.Drawing.Point(29, 321)
        Me._ctlLabel_118.Name = "_ctlLabel_118"
        Me._ctlLabel_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_118.Size = New System.Drawing.Size(28, 10)
        Me._ctlLabel_118.TabIndex = 186
        Me._ctlLabel_118.Text = "BASIC"
        '
        '_ctlLabel_119
        '
        Me._ctlLabel_119.AutoSize = True
        Me._ctlLabel_119.BackColor = System.Drawing.Color.White
        Me._ctlLabel_119.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_119.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_119, CType(119, Short))
        Me._ctlLabel_119.Location = New System.Drawing.Point(86, 321)
        Me._ctlLabel_119.Name = "_ctlLabel_119"
        Me._ctlLabel_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_119.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_119.TabIndex = 187
        Me._ctlLabel_119.Text = "BROAD"
        '
        '_ctlLabel_120
        '
        Me._ctlLabel_120.AutoSize = True
        Me._ctlLabel_120.BackColor = System.Drawing.Color.White
        Me._ctlLabel_120.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_120.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_120, CType(120, Short))
        Me._ctlLabel_120.Location = New System.Drawing.Point(144, 321)
        Me._ctlLabel_120.Name = "_ctlLabel_120"
        Me._ctlLabel_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_120.Size = New System.Drawing.Size(26, 10)
        Me._ctlLabel_120.TabIndex = 188
        Me._ctlLabel_120.Text = "SPEC"
        '
        '_ctlLabel_121
        '
        Me._ctlLabel_121.AutoSize = True
        Me._ctlLabel_121.BackColor = System.Drawing.Color.White
        Me._ctlLabel_121.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_121.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_121, CType(121, Short))
        Me._ctlLabel_121.Location = New System.Drawing.Point(5, 365)
        Me._ctlLabel_121.Name = "_ctlLabel_121"
        Me._ctlLabel_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_121.Size = New System.Drawing.Size(78, 10)
        Me._ctlLabel_121.TabIndex = 189
        Me._ctlLabel_121.Text = "GENERAL LIABILITY"
        '
        '_ctlLabel_122
        '
        Me._ctlLabel_122.AutoSize = True
        Me._ctlLabel_122.BackColor = System.Drawing.Color.White
        Me._ctlLabel_122.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_122.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_122, CType(122, Short))
        Me._ctlLabel_122.Location = New System.Drawing.Point(43, 365)
        Me._ctlLabel_122.Name = "_ctlLabel_122"
        Me._ctlLabel_122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_122.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_122.TabIndex = 190
        '
        '_ctlLabel_123
        '
        Me._ctlLabel_123.AutoSize = True
        Me._ctlLabel_123.BackColor = System.Drawing.Color.White
        Me._ctlLabel_123.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_123.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_123, CType(123, Short))
        Me._ctlLabel_123.Location = New System.Drawing.Point(542, 369)
        Me._ctlLabel_123.Name = "_ctlLabel_123"
        Me._ctlLabel_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_123.Size = New System.Drawing.Size(87, 10)
        Me._ctlLabel_123.TabIndex = 191
        Me._ctlLabel_123.Text = "EACH OCCURRENCE"
        '
        '_ctlLabel_124
        '
        Me._ctlLabel_124.AutoSize = True
        Me._ctlLabel_124.BackColor = System.Drawing.Color.White
        Me._ctlLabel_124.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_124.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_124, CType(124, Short))
        Me._ctlLabel_124.Location = New System.Drawing.Point(567, 369)
        Me._ctlLabel_124.Name = "_ctlLabel_124"
        Me._ctlLabel_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_124.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_124.TabIndex = 192
        '
        '_ctlLabel_125
        '
        Me._ctlLabel_125.AutoSize = True
        Me._ctlLabel_125.BackColor = System.Drawing.Color.White
        Me._ctlLabel_125.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_125.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_125, CType(125, Short))
        Me._ctlLabel_125.Location = New System.Drawing.Point(665, 369)
        Me._ctlLabel_125.Name = "_ctlLabel_125"
        Me._ctlLabel_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_125.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_125.TabIndex = 193
        Me._ctlLabel_125.Text = "$"
        '
        '_ctlLabel_127
        '
        Me._ctlLabel_127.AutoSize = True
        Me._ctlLabel_127.BackColor = System.Drawing.Color.White
        Me._ctlLabel_127.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_127.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_127, CType(127, Short))
        Me._ctlLabel_127.Location = New System.Drawing.Point(0, 0)
        Me._ctlLabel_127.Name = "_ctlLabel_127"
        Me._ctlLabel_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_127.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_127.TabIndex = 195
        '
        '_ctlLabel_128
        '
        Me._ctlLabel_128.AutoSize = True
        Me._ctlLabel_128.BackColor = System.Drawing.Color.White
        Me._ctlLabel_128.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_128.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_128, CType(128, Short))
        Me._ctlLabel_128.Location = New System.Drawing.Point(29, 385)
        Me._ctlLabel_128.Name = "_ctlLabel_128"
        Me._ctlLabel_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_128.Size = New System.Drawing.Size(134, 10)
        Me._ctlLabel_128.TabIndex = 196
        Me._ctlLabel_128.Text = "COMMERCIAL GENERAL LIABILITY"
        '
        '_ctlLabel_129
        '
        Me._ctlLabel_129.AutoSize = True
        Me._ctlLabel_129.BackColor = System.Drawing.Color.White
        Me._ctlLabel_129.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_129.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_129, CType(129, Short))
        Me._ctlLabel_129.Location = New System.Drawing.Point(85, 385)
        Me._ctlLabel_129.Name = "_ctlLabel_129"
        Me._ctlLabel_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_129.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_129.TabIndex = 197
        '
        '_ctlLabel_130
        '
        Me._ctlLabel_130.AutoSize = True
        Me._ctlLabel_130.BackColor = System.Drawing.Color.White
        Me._ctlLabel_130.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_130.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_130, CType(130, Short))
        Me._ctlLabel_130.Location = New System.Drawing.Point(124, 385)
        Me._ctlLabel_130.Name = "_ctlLabel_130"
        Me._ctlLabel_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_130.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_130.TabIndex = 198
        '
        '_ctlLabel_131
        '
        Me._ctlLabel_131.AutoSize = True
        Me._ctlLabel_131.BackColor = System.Drawing.Color.White
        Me._ctlLabel_131.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_131.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_131, CType(131, Short))
        Me._ctlLabel_131.Location = New System.Drawing.Point(542, 387)
        Me._ctlLabel_131.Name = "_ctlLabel_131"
        Me._ctlLabel_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_131.Size = New System.Drawing.Size(23, 10)
        Me._ctlLabel_131.TabIndex = 199
        Me._ctlLabel_131.Text = "FIRE"
        '
        '_ctlLabel_132
        '
        Me._ctlLabel_132.AutoSize = True
        Me._ctlLabel_132.BackColor = System.Drawing.Color.White
        Me._ctlLabel_132.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_132.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_132, CType(132, Short))
        Me._ctlLabel_132.Location = New System.Drawing.Point(576, 387)
        Me._ctlLabel_132.Name = "_ctlLabel_132"
        Me._ctlLabel_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_132.Size = New System.Drawing.Size(29, 10)
        Me._ctlLabel_132.TabIndex = 200
        Me._ctlLabel_132.Text = "LEGAL"
        '
        '_ctlLabel_133
        '
        Me._ctlLabel_133.AutoSize = True
        Me._ctlLabel_133.BackColor = System.Drawing.Color.White
        Me._ctlLabel_133.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_133.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_133, CType(133, Short))
        Me._ctlLabel_133.Location = New System.Drawing.Point(665, 385)
        Me._ctlLabel_133.Name = "_ctlLabel_133"
        Me._ctlLabel_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_133.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_133.TabIndex = 201
        Me._ctlLabel_133.Text = "$"
        '
        '_ctlLabel_134
        '
        Me._ctlLabel_134.AutoSize = True
        Me._ctlLabel_134.BackColor = System.Drawing.Color.White
        Me._ctlLabel_134.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_134.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_134, CType(134, Short))
        Me._ctlLabel_134.Location = New System.Drawing.Point(48, 401)
        Me._ctlLabel_134.Name = "_ctlLabel_134"
        Me._ctlLabel_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_134.Size = New System.Drawing.Size(59, 10)
        Me._ctlLabel_134.TabIndex = 202
        Me._ctlLabel_134.Text = "CLAIMS MADE"
        '
        '_ctlLabel_135
        '
        Me._ctlLabel_135.AutoSize = True
        Me._ctlLabel_135.BackColor = System.Drawing.Color.White
        Me._ctlLabel_135.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_135.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_135, CType(135, Short))
        Me._ctlLabel_135.Location = New System.Drawing.Point(81, 401)
        Me._ctlLabel_135.Name = "_ctlLabel_135"
        Me._ctlLabel_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_135.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_135.TabIndex = 203
        '
        '_ctlLabel_136
        '
        Me._ctlLabel_136.AutoSize = True
        Me._ctlLabel_136.BackColor = System.Drawing.Color.White
        Me._ctlLabel_136.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_136.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_136, CType(136, Short))
        Me._ctlLabel_136.Location = New System.Drawing.Point(144, 401)
        Me._ctlLabel_136.Name = "_ctlLabel_136"
        Me._ctlLabel_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_136.Size = New System.Drawing.Size(35, 10)
        Me._ctlLabel_136.TabIndex = 204
        Me._ctlLabel_136.Text = "OCCUR"
        '
        '_ctlLabel_137
        '
        Me._ctlLabel_137.AutoSize = True
        Me._ctlLabel_137.BackColor = System.Drawing.Color.White
        Me._ctlLabel_137.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_137.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_137, CType(137, Short))
        Me._ctlLabel_137.Location = New System.Drawing.Point(542, 401)
        Me._ctlLabel_137.Name = "_ctlLabel_137"
        Me._ctlLabel_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_137.Size = New System.Drawing.Size(97, 10)
        Me._ctlLabel_137.TabIndex = 205
        Me._ctlLabel_137.Text = "MED EXP(Any one person)"
        '
        '_ctlLabel_138
        '
        Me._ctlLabel_138.AutoSize = True
        Me._ctlLabel_138.BackColor = System.Drawing.Color.White
        Me._ctlLabel_138.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_138.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_138, CType(138, Short))
        Me._ctlLabel_138.Location = New System.Drawing.Point(563, 401)
        Me._ctlLabel_138.Name = "_ctlLabel_138"
        Me._ctlLabel_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_138.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_138.TabIndex = 206
        '
        '_ctlLabel_139
        '
        Me._ctlLabel_139.AutoSize = True
        Me._ctlLabel_139.BackColor = System.Drawing.Color.White
        Me._ctlLabel_139.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_139.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_139, CType(139, Short))
        Me._ctlLabel_139.Location = New System.Drawing.Point(580, 401)
        Me._ctlLabel_139.Name = "_ctlLabel_139"
        Me._ctlLabel_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_139.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_139.TabIndex = 207
        '
        '_ctlLabel_140
        '
        Me._ctlLabel_140.AutoSize = True
        Me._ctlLabel_140.BackColor = System.Drawing.Color.White
        Me._ctlLabel_140.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_140.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_140, CType(140, Short))
        Me._ctlLabel_140.Location = New System.Drawing.Point(583, 401)
        Me._ctlLabel_140.Name = "_ctlLabel_140"
        Me._ctlLabel_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_140.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_140.TabIndex = 208
        '
        '_ctlLabel_141
        '
        Me._ctlLabel_141.AutoSize = True
        Me._ctlLabel_141.BackColor = System.Drawing.Color.White
        Me._ctlLabel_141.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_141.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_141, CType(141, Short))
        Me._ctlLabel_141.Location = New System.Drawing.Point(600, 401)
        Me._ctlLabel_141.Name = "_ctlLabel_141"
        Me._ctlLabel_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_141.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_141.TabIndex = 209
        '
        '_ctlLabel_142
        '
        Me._ctlLabel_142.AutoSize = True
        Me._ctlLabel_142.BackColor = System.Drawing.Color.White
        Me._ctlLabel_142.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_142.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_142, CType(142, Short))
        Me._ctlLabel_142.Location = New System.Drawing.Point(616, 401)
        Me._ctlLabel_142.Name = "_ctlLabel_142"
        Me._ctlLabel_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_142.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_142.TabIndex = 210
        '
        '_ctlLabel_143
        '
        Me._ctlLabel_143.AutoSize = True
        Me._ctlLabel_143.BackColor = System.Drawing.Color.White
        Me._ctlLabel_143.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_143.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_143, CType(143, Short))
        Me._ctlLabel_143.Location = New System.Drawing.Point(640, 401)
        Me._ctlLabel_143.Name = "_ctlLabel_143"
        Me._ctlLabel_143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_143.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_143.TabIndex = 211
        '
        '_ctlLabel_144
        '
        Me._ctlLabel_144.AutoSize = True
        Me._ctlLabel_144.BackColor = System.Drawing.Color.White
        Me._ctlLabel_144.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_144.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_144, CType(144, Short))
        Me._ctlLabel_144.Location = New System.Drawing.Point(665, 401)
        Me._ctlLabel_144.Name = "_ctlLabel_144"
        Me._ctlLabel_144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_144.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_144.TabIndex = 212
        Me._ctlLabel_144.Text = "$"
        '
        '_ctlLabel_145
        '
        Me._ctlLabel_145.AutoSize = True
        Me._ctlLabel_145.BackColor = System.Drawing.Color.White
        Me._ctlLabel_145.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_145.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_145, CType(145, Short))
        Me._ctlLabel_145.Location = New System.Drawing.Point(542, 417)
        Me._ctlLabel_145.Name = "_ctlLabel_145"
        Me._ctlLabel_145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_145.Size = New System.Drawing.Size(103, 10)
        Me._ctlLabel_145.TabIndex = 213
        Me._ctlLabel_145.Text = "PERSONAL && ADV INJURY"
        '
        '_ctlLabel_146
        '
        Me._ctlLabel_146.AutoSize = True
        Me._ctlLabel_146.BackColor = System.Drawing.Color.White
        Me._ctlLabel_146.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_146.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_146, CType(146, Short))
        Me._ctlLabel_146.Location = New System.Drawing.Point(586, 417)
        Me._ctlLabel_146.Name = "_ctlLabel_146"
        Me._ctlLabel_146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_146.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_146.TabIndex = 214
        '
        '_ctlLabel_147
        '
        Me._ctlLabel_147.AutoSize = True
        Me._ctlLabel_147.BackColor = System.Drawing.Color.White
        Me._ctlLabel_147.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_147.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_147, CType(147, Short))
        Me._ctlLabel_147.Location = New System.Drawing.Point(595, 417)
        Me._ctlLabel_147.Name = "_ctlLabel_147"
        Me._ctlLabel_147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_147.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_147.TabIndex = 215
        '
        '_ctlLabel_148
        '
        Me._ctlLabel_148.AutoSize = True
        Me._ctlLabel_148.BackColor = System.Drawing.Color.White
        Me._ctlLabel_148.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_148.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_148, CType(148, Short))
        Me._ctlLabel_148.Location = New System.Drawing.Point(615, 417)
        Me._ctlLabel_148.Name = "_ctlLabel_148"
        Me._ctlLabel_148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_148.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_148.TabIndex = 216
        '
        '_ctlLabel_149
        '
        Me._ctlLabel_149.AutoSize = True
        Me._ctlLabel_149.BackColor = System.Drawing.Color.White
        Me._ctlLabel_149.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_149.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_149, CType(149, Short))
        Me._ctlLabel_149.Location = New System.Drawing.Point(665, 417)
        Me._ctlLabel_149.Name = "_ctlLabel_149"
        Me._ctlLabel_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_149.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_149.TabIndex = 217
        Me._ctlLabel_149.Text = "$"
        '
        '_ctlLabel_150
        '
        Me._ctlLabel_150.AutoSize = True
        Me._ctlLabel_150.BackColor = System.Drawing.Color.White
        Me._ctlLabel_150.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_150.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_150, CType(150, Short))
        Me._ctlLabel_150.Location = New System.Drawing.Point(542, 433)
        Me._ctlLabel_150.Name = "_ctlLabel_150"
        Me._ctlLabel_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_150.Size = New System.Drawing.Size(92, 10)
        Me._ctlLabel_150.TabIndex = 218
        Me._ctlLabel_150.Text = "GENERAL AGGREGATE"
        '
        '_ctlLabel_151
        '
        Me._ctlLabel_151.AutoSize = True
        Me._ctlLabel_151.BackColor = System.Drawing.Color.White
        Me._ctlLabel_151.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_151.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_151, CType(151, Short))
        Me._ctlLabel_151.Location = New System.Drawing.Point(580, 433)
        Me._ctlLabel_151.Name = "_ctlLabel_151"
        Me._ctlLabel_151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_151.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_151.TabIndex = 219
        '
        '_ctlLabel_152
        '
        Me._ctlLabel_152.AutoSize = True
        Me._ctlLabel_152.BackColor = System.Drawing.Color.White
        Me._ctlLabel_152.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_152.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_152.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_152, CType(152, Short))
        Me._ctlLabel_152.Location = New System.Drawing.Point(665, 433)
        Me._ctlLabel_152.Name = "_ctlLabel_152"
        Me._ctlLabel_152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_152.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_152.TabIndex = 220
        Me._ctlLabel_152.Text = "$"
        '
        '_ctlLabel_153
        '
        Me._ctlLabel_153.AutoSize = True
        Me._ctlLabel_153.BackColor = System.Drawing.Color.White
        Me._ctlLabel_153.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_153.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_153.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_153, CType(153, Short))
        Me._ctlLabel_153.Location = New System.Drawing.Point(182, 449)
        Me._ctlLabel_153.Name = "_ctlLabel_153"
        Me._ctlLabel_153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_153.Size = New System.Drawing.Size(132, 10)
        Me._ctlLabel_153.TabIndex = 221
        Me._ctlLabel_153.Text = "RETRO DATE FOR CLAIMS MADE:"
        '
        '_ctlLabel_154
        '
        Me._ctlLabel_154.AutoSize = True
        Me._ctlLabel_154.BackColor = System.Drawing.Color.White
        Me._ctlLabel_154.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_154.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_154, CType(154, Short))
        Me._ctlLabel_154.Location = New System.Drawing.Point(211, 449)
        Me._ctlLabel_154.Name = "_ctlLabel_154"
        Me._ctlLabel_154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_154.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_154.TabIndex = 222
        '
        '_ctlLabel_155
        '
        Me._ctlLabel_155.AutoSize = True
        Me._ctlLabel_155.BackColor = System.Drawing.Color.White
        Me._ctlLabel_155.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_155.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_155, CType(155, Short))
        Me._ctlLabel_155.Location = New System.Drawing.Point(234, 449)
        Me._ctlLabel_155.Name = "_ctlLabel_155"
        Me._ctlLabel_155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_155.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_155.TabIndex = 223
        '
        '_ctlLabel_156
        '
        Me._ctlLabel_156.AutoSize = True
        Me._ctlLabel_156.BackColor = System.Drawing.Color.White
        Me._ctlLabel_156.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_156.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_156, CType(156, Short))
        Me._ctlLabel_156.Location = New System.Drawing.Point(253, 449)
        Me._ctlLabel_156.Name = "_ctlLabel_156"
        Me._ctlLabel_156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_156.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_156.TabIndex = 224
        '
        '_ctlLabel_157
        '
        Me._ctlLabel_157.AutoSize = True
        Me._ctlLabel_157.BackColor = System.Drawing.Color.White
        Me._ctlLabel_157.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_157.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_157, CType(157, Short))
        Me._ctlLabel_157.Location = New System.Drawing.Point(286, 449)
        Me._ctlLabel_157.Name = "_ctlLabel_157"
        Me._ctlLabel_157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_157.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_157.TabIndex = 225
        '
        '_ctlLabel_158
        '
        Me._ctlLabel_158.AutoSize = True
        Me._ctlLabel_158.BackColor = System.Drawing.Color.White
        Me._ctlLabel_158.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_158.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_158, CType(158, Short))
        Me._ctlLabel_158.Location = New System.Drawing.Point(309, 449)
        Me._ctlLabel_158.Name = "_ctlLabel_158"
        Me._ctlLabel_158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_158.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_158.TabIndex = 226
        '
        '_ctlLabel_159
        '
        Me._ctlLabel_159.AutoSize = True
        Me._ctlLabel_159.BackColor = System.Drawing.Color.White
        Me._ctlLabel_159.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_159.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_159.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_159, CType(159, Short))
        Me._ctlLabel_159.Location = New System.Drawing.Point(542, 449)
        Me._ctlLabel_159.Name = "_ctlLabel_159"
        Me._ctlLabel_159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_159.Size = New System.Drawing.Size(109, 10)
        Me._ctlLabel_159.TabIndex = 227
        Me._ctlLabel_159.Text = "PRODUCTS-COMP/OP AGG"
        '
        '_ctlLabel_160
        '
        Me._ctlLabel_160.AutoSize = True
        Me._ctlLabel_160.BackColor = System.Drawing.Color.White
        Me._ctlLabel_160.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_160.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_160, CType(160, Short))
        Me._ctlLabel_160.Location = New System.Drawing.Point(588, 449)
        Me._ctlLabel_160.Name = "_ctlLabel_160"
        Me._ctlLabel_160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_160.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_160.TabIndex = 228
        '
        '_ctlLabel_161
        '
        Me._ctlLabel_161.AutoSize = True
        Me._ctlLabel_161.BackColor = System.Drawing.Color.White
        Me._ctlLabel_161.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_161.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_161.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_161, CType(161, Short))
        Me._ctlLabel_161.Location = New System.Drawing.Point(594, 449)
        Me._ctlLabel_161.Name = "_ctlLabel_161"
        Me._ctlLabel_161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_161.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_161.TabIndex = 229
        '
        '_ctlLabel_162
        '
        Me._ctlLabel_162.AutoSize = True
        Me._ctlLabel_162.BackColor = System.Drawing.Color.White
        Me._ctlLabel_162.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_162.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_162.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_162, CType(162, Short))
        Me._ctlLabel_162.Location = New System.Drawing.Point(618, 449)
        Me._ctlLabel_162.Name = "_ctlLabel_162"
        Me._ctlLabel_162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_162.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_162.TabIndex = 230
        '
        '_ctlLabel_163
        '
        Me._ctlLabel_163.AutoSize = True
        Me._ctlLabel_163.BackColor = System.Drawing.Color.White
        Me._ctlLabel_163.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_163.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_163, CType(163, Short))
        Me._ctlLabel_163.Location = New System.Drawing.Point(620, 449)
        Me._ctlLabel_163.Name = "_ctlLabel_163"
        Me._ctlLabel_163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_163.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_163.TabIndex = 231
        '
        '_ctlLabel_164
        '
        Me._ctlLabel_164.AutoSize = True
        Me._ctlLabel_164.BackColor = System.Drawing.Color.White
        Me._ctlLabel_164.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_164.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_164.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_164, CType(164, Short))
        Me._ctlLabel_164.Location = New System.Drawing.Point(634, 449)
        Me._ctlLabel_164.Name = "_ctlLabel_164"
        Me._ctlLabel_164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_164.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_164.TabIndex = 232
        '
        '_ctlLabel_165
        '
        Me._ctlLabel_165.AutoSize = True
        Me._ctlLabel_165.BackColor = System.Drawing.Color.White
        Me._ctlLabel_165.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_165.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
#End Region
End Class
