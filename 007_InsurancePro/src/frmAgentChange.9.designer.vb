Partial Class frmAgentChange
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._ctlLabel_104.Location = New System.Drawing.Point(120, 707)
		Me._ctlLabel_104.Name = "_ctlLabel_104"
		Me._ctlLabel_104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_104.Size = New System.Drawing.Size(140, 18)
		Me._ctlLabel_104.TabIndex = 103
		Me._ctlLabel_104.Text = "Please rescind the"
		Me._ctlLabel_104.Visible = False
		Me._ctlLabel_105.AutoSize = True
		Me._ctlLabel_105.BackColor = System.Drawing.Color.White
		Me._ctlLabel_105.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_105.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_105.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_105, CType(105, Short))
		Me._ctlLabel_105.Location = New System.Drawing.Point(181, 707)
		Me._ctlLabel_105.Name = "_ctlLabel_105"
		Me._ctlLabel_105.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_105.Size = New System.Drawing.Size(0, 18)
		Me._ctlLabel_105.TabIndex = 104
		Me._ctlLabel_105.Visible = False
		Me._ctlLabel_106.AutoSize = True
		Me._ctlLabel_106.BackColor = System.Drawing.Color.White
		Me._ctlLabel_106.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_106.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_106.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_106, CType(106, Short))
		Me._ctlLabel_106.Location = New System.Drawing.Point(248, 707)
		Me._ctlLabel_106.Name = "_ctlLabel_106"
		Me._ctlLabel_106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_106.Size = New System.Drawing.Size(0, 18)
		Me._ctlLabel_106.TabIndex = 105
		Me._ctlLabel_106.Visible = False
		Me._ctlLabel_107.AutoSize = True
		Me._ctlLabel_107.BackColor = System.Drawing.Color.White
		Me._ctlLabel_107.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_107.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_107.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_107, CType(107, Short))
		Me._ctlLabel_107.Location = New System.Drawing.Point(351, 707)
		Me._ctlLabel_107.Name = "_ctlLabel_107"
		Me._ctlLabel_107.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_107.Size = New System.Drawing.Size(136, 18)
		Me._ctlLabel_107.TabIndex = 106
		Me._ctlLabel_107.Text = "day waiting period"
		Me._ctlLabel_107.Visible = False
		Me._ctlLabel_108.AutoSize = True
		Me._ctlLabel_108.BackColor = System.Drawing.Color.White
		Me._ctlLabel_108.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_108.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_108.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_108, CType(108, Short))
		Me._ctlLabel_108.Location = New System.Drawing.Point(388, 707)
		Me._ctlLabel_108.Name = "_ctlLabel_108"
		Me._ctlLabel_108.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_108.Size = New System.Drawing.Size(0, 18)
		Me._ctlLabel_108.TabIndex = 107
		Me._ctlLabel_108.Visible = False
		Me._ctlLabel_109.AutoSize = True
		Me._ctlLabel_109.BackColor = System.Drawing.Color.White
		Me._ctlLabel_109.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_109.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_109.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_109, CType(109, Short))
		Me._ctlLabel_109.Location = New System.Drawing.Point(456, 707)
		Me._ctlLabel_109.Name = "_ctlLabel_109"
		Me._ctlLabel_109.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_109.Size = New System.Drawing.Size(0, 18)
		Me._ctlLabel_109.TabIndex = 108
		Me._ctlLabel_109.Visible = False
		Me._ctlLabel_110.AutoSize = True
		Me._ctlLabel_110.BackColor = System.Drawing.Color.White
		Me._ctlLabel_110.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_110.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_110.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_110, CType(110, Short))
		Me._ctlLabel_110.Location = New System.Drawing.Point(120, 740)
		Me._ctlLabel_110.Name = "_ctlLabel_110"
		Me._ctlLabel_110.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_110.Size = New System.Drawing.Size(241, 18)
		Me._ctlLabel_110.TabIndex = 109
		Me._ctlLabel_110.Text = "There will be no rescission letter"
		Me._ctlLabel_110.Visible = False
		Me._ctlLabel_111.AutoSize = True
		Me._ctlLabel_111.BackColor = System.Drawing.Color.White
		Me._ctlLabel_111.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_111.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_111.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_111, CType(111, Short))
		Me._ctlLabel_111.Location = New System.Drawing.Point(175, 740)
		Me._ctlLabel_111.Name = "_ctlLabel_111"
		Me._ctlLabel_111.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_111.Size = New System.Drawing.Size(0, 18)
		Me._ctlLabel_111.TabIndex = 110
		Me._ctlLabel_111.Visible = False
		Me._ctlLabel_112.AutoSize = True
		Me._ctlLabel_112.BackColor = System.Drawing.Color.White
		Me._ctlLabel_112.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_112.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_112.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_112, CType(112, Short))
		Me._ctlLabel_112.Location = New System.Drawing.Point(210, 740)
		Me._ctlLabel_112.Name = "_ctlLabel_112"
		Me._ctlLabel_112.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_112.Size = New System.Drawing.Size(0, 18)
		Me._ctlLabel_112.TabIndex = 111
		Me._ctlLabel_112.Visible = False
		Me._ctlLabel_113.AutoSize = True
		Me._ctlLabel_113.BackColor = System.Drawing.Color.White
		Me._ctlLabel_113.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_113.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_113.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_113, CType(113, Short))
		Me._ctlLabel_113.Location = New System.Drawing.Point(237, 740)
		Me._ctlLabel_113.Name = "_ctlLabel_113"
		Me._ctlLabel_113.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_113.Size = New System.Drawing.Size(0, 18)
		Me._ctlLabel_113.TabIndex = 112
		Me._ctlLabel_113.Visible = False
		Me._ctlLabel_114.AutoSize = True
		Me._ctlLabel_114.BackColor = System.Drawing.Color.White
		Me._ctlLabel_114.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_114.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_114.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_114, CType(114, Short))
		Me._ctlLabel_114.Location = New System.Drawing.Point(264, 740)
		Me._ctlLabel_114.Name = "_ctlLabel_114"
		Me._ctlLabel_114.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_114.Size = New System.Drawing.Size(0, 18)
		Me._ctlLabel_114.TabIndex = 113
		Me._ctlLabel_114.Visible = False
		Me._ctlLabel_115.AutoSize = True
		Me._ctlLabel_115.BackColor = System.Drawing.Color.White
		Me._ctlLabel_115.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_115.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_115.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_115, CType(115, Short))
		Me._ctlLabel_115.Location = New System.Drawing.Point(354, 740)
		Me._ctlLabel_115.Name = "_ctlLabel_115"
		Me._ctlLabel_115.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_115.Size = New System.Drawing.Size(0, 18)
		Me._ctlLabel_115.TabIndex = 114
		Me._ctlLabel_115.Visible = False
		Me._ctlLabel_116.AutoSize = True
		Me._ctlLabel_116.BackColor = System.Drawing.Color.White
		Me._ctlLabel_116.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_116.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_116.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_116, CType(116, Short))
		Me._ctlLabel_116.Location = New System.Drawing.Point(266, 843)
		Me._ctlLabel_116.Name = "_ctlLabel_116"
		Me._ctlLabel_116.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_116.Size = New System.Drawing.Size(130, 13)
		Me._ctlLabel_116.TabIndex = 115
		Me._ctlLabel_116.Text = "INSURED ' S SIGNATURE"
		Me._ctlLabel_117.AutoSize = True
		Me._ctlLabel_117.BackColor = System.Drawing.Color.White
		Me._ctlLabel_117.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_117.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_117.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_117, CType(117, Short))
		Me._ctlLabel_117.Location = New System.Drawing.Point(307, 843)
		Me._ctlLabel_117.Name = "_ctlLabel_117"
		Me._ctlLabel_117.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_117.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_117.TabIndex = 116
		Me._ctlLabel_118.AutoSize = True
		Me._ctlLabel_118.BackColor = System.Drawing.Color.White
		Me._ctlLabel_118.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_118.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_118.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_118, CType(118, Short))
		Me._ctlLabel_118.Location = New System.Drawing.Point(310, 843)
		Me._ctlLabel_118.Name = "_ctlLabel_118"
		Me._ctlLabel_118.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_118.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_118.TabIndex = 117
		Me._ctlLabel_119.AutoSize = True
		Me._ctlLabel_119.BackColor = System.Drawing.Color.White
		Me._ctlLabel_119.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_119.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_119.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_119, CType(119, Short))
		Me._ctlLabel_119.Location = New System.Drawing.Point(319, 843)
		Me._ctlLabel_119.Name = "_ctlLabel_119"
		Me._ctlLabel_119.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_119.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_119.TabIndex = 118
		Me._ctlLabel_120.AutoSize = True
		Me._ctlLabel_120.BackColor = System.Drawing.Color.White
		Me._ctlLabel_120.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_120.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_120.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_120, CType(120, Short))
		Me._ctlLabel_120.Location = New System.Drawing.Point(576, 843)
		Me._ctlLabel_120.Name = "_ctlLabel_120"
		Me._ctlLabel_120.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_120.Size = New System.Drawing.Size(35, 13)
		Me._ctlLabel_120.TabIndex = 119
		Me._ctlLabel_120.Text = "DATE"
		Me._ctlLabel_121.AutoSize = True
		Me._ctlLabel_121.BackColor = System.Drawing.Color.White
		Me._ctlLabel_121.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_121.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_121.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_121, CType(121, Short))
		Me._ctlLabel_121.Location = New System.Drawing.Point(336, 891)
		Me._ctlLabel_121.Name = "_ctlLabel_121"
		Me._ctlLabel_121.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_121.Size = New System.Drawing.Size(125, 13)
		Me._ctlLabel_121.TabIndex = 120
		Me._ctlLabel_121.Text = "TITLE( IF APPLICABLE )"
		Me._ctlLabel_122.AutoSize = True
		Me._ctlLabel_122.BackColor = System.Drawing.Color.White
		Me._ctlLabel_122.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_122.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_122.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_122, CType(122, Short))
		Me._ctlLabel_122.Location = New System.Drawing.Point(364, 891)
		Me._ctlLabel_122.Name = "_ctlLabel_122"
		Me._ctlLabel_122.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_122.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_122.TabIndex = 121
		Me._ctlLabel_123.AutoSize = True
		Me._ctlLabel_123.BackColor = System.Drawing.Color.White
		Me._ctlLabel_123.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_123.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_123.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_123, CType(123, Short))
		Me._ctlLabel_123.Location = New System.Drawing.Point(367, 891)
		Me._ctlLabel_123.Name = "_ctlLabel_123"
		Me._ctlLabel_123.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_123.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_123.TabIndex = 122
		Me._ctlLabel_124.AutoSize = True
		Me._ctlLabel_124.BackColor = System.Drawing.Color.White
		Me._ctlLabel_124.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_124.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_124.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_124, CType(124, Short))
		Me._ctlLabel_124.Location = New System.Drawing.Point(379, 891)
		Me._ctlLabel_124.Name = "_ctlLabel_124"
		Me._ctlLabel_124.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_124.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_124.TabIndex = 123
		Me._ctlLabel_125.AutoSize = True
		Me._ctlLabel_125.BackColor = System.Drawing.Color.White
		Me._ctlLabel_125.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_125.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_125.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_125, CType(125, Short))
		Me._ctlLabel_125.Location = New System.Drawing.Point(435, 891)
		Me._ctlLabel_125.Name = "_ctlLabel_125"
		Me._ctlLabel_125.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_125.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_125.TabIndex = 124
		Me._ctlLabel_126.AutoSize = True
		Me._ctlLabel_126.BackColor = System.Drawing.Color.White
		Me._ctlLabel_126.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_126.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_126.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_126, CType(126, Short))
		Me._ctlLabel_126.Location = New System.Drawing.Point(308, 939)
		Me._ctlLabel_126.Name = "_ctlLabel_126"
		Me._ctlLabel_126.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_126.Size = New System.Drawing.Size(180, 13)
		Me._ctlLabel_126.TabIndex = 125
		Me._ctlLabel_126.Text = "COMPANY NAME( IF APPLICABLE )"
		Me._ctlLabel_127.AutoSize = True
		Me._ctlLabel_127.BackColor = System.Drawing.Color.White
		Me._ctlLabel_127.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_127.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_127.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_127, CType(127, Short))
		Me._ctlLabel_127.Location = New System.Drawing.Point(360, 939)
		Me._ctlLabel_127.Name = "_ctlLabel_127"
		Me._ctlLabel_127.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_127.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_127.TabIndex = 126
		Me._ctlLabel_128.AutoSize = True
		Me._ctlLabel_128.BackColor = System.Drawing.Color.White
		Me._ctlLabel_128.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_128.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_128.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_128, CType(128, Short))
		Me._ctlLabel_128.Location = New System.Drawing.Point(392, 939)
		Me._ctlLabel_128.Name = "_ctlLabel_128"
		Me._ctlLabel_128.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_128.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_128.TabIndex = 127
		Me._ctlLabel_129.AutoSize = True
		Me._ctlLabel_129.BackColor = System.Drawing.Color.White
		Me._ctlLabel_129.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_129.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_129.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_129, CType(129, Short))
		Me._ctlLabel_129.Location = New System.Drawing.Point(395, 939)
		Me._ctlLabel_129.Name = "_ctlLabel_129"
		Me._ctlLabel_129.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_129.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_129.TabIndex = 128
		Me._ctlLabel_130.AutoSize = True
		Me._ctlLabel_130.BackColor = System.Drawing.Color.White
		Me._ctlLabel_130.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_130.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_130.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_130, CType(130, Short))
		Me._ctlLabel_130.Location = New System.Drawing.Point(406, 939)
		Me._ctlLabel_130.Name = "_ctlLabel_130"
		Me._ctlLabel_130.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_130.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_130.TabIndex = 129
		Me._ctlLabel_131.AutoSize = True
		Me._ctlLabel_131.BackColor = System.Drawing.Color.White
		Me._ctlLabel_131.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_131.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_131.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_131, CType(131, Short))
		Me._ctlLabel_131.Location = New System.Drawing.Point(463, 939)
		Me._ctlLabel_131.Name = "_ctlLabel_131"
		Me._ctlLabel_131.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_131.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_131.TabIndex = 130
		Me._ctlLabel_132.AutoSize = True
		Me._ctlLabel_132.BackColor = System.Drawing.Color.White
		Me._ctlLabel_132.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_132.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_132.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_132, CType(132, Short))
		Me._ctlLabel_132.Location = New System.Drawing.Point(8, 984)
		Me._ctlLabel_132.Name = "_ctlLabel_132"
		Me._ctlLabel_132.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_132.Size = New System.Drawing.Size(65, 15)
		Me._ctlLabel_132.TabIndex = 131
		Me._ctlLabel_132.Text = "ACORD 36"
		Me._ctlLabel_133.AutoSize = True
		Me._ctlLabel_133.BackColor = System.Drawing.Color.White
		Me._ctlLabel_133.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_133.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_133.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_133, CType(133, Short))
		Me._ctlLabel_133.Location = New System.Drawing.Point(52, 984)
		Me._ctlLabel_133.Name = "_ctlLabel_133"
		Me._ctlLabel_133.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_133.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_133.TabIndex = 132
		Me._ctlLabel_134.AutoSize = True
		Me._ctlLabel_134.BackColor = System.Drawing.Color.White
		Me._ctlLabel_134.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_134.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_134.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_134, CType(134, Short))
		Me._ctlLabel_134.Location = New System.Drawing.Point(70, 984)
		Me._ctlLabel_134.Margin = New System.Windows.Forms.Padding(0)
		Me._ctlLabel_134.Name = "_ctlLabel_134"
		Me._ctlLabel_134.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_134.Size = New System.Drawing.Size(61, 18)
		Me._ctlLabel_134.TabIndex = 133
		Me._ctlLabel_134.Text = "( 2006/08)"
		Me._ctlLabel_134.UseCompatibleTextRendering = True
		Me._ctlLabel_135.AutoSize = True
		Me._ctlLabel_135.BackColor = System.Drawing.Color.White
		Me._ctlLabel_135.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_135.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_135.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_135, CType(135, Short))
		Me._ctlLabel_135.Location = New System.Drawing.Point(78, 984)
		Me._ctlLabel_135.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
		Me._ctlLabel_135.Name = "_ctlLabel_135"
		Me._ctlLabel_135.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_135.Size = New System.Drawing.Size(0, 18)
		Me._ctlLabel_135.TabIndex = 134
		Me._ctlLabel_135.UseCompatibleTextRendering = True
		Me._ctlLabel_136.AutoSize = True
		Me._ctlLabel_136.BackColor = System.Drawing.Color.White
		Me._ctlLabel_136.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_136.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_136.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_136, CType(136, Short))
		Me._ctlLabel_136.Location = New System.Drawing.Point(80, 984)
		Me._ctlLabel_136.Name = "_ctlLabel_136"
		Me._ctlLabel_136.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_136.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_136.TabIndex = 135
		Me._ctlLabel_137.AutoSize = True
		Me._ctlLabel_137.BackColor = System.Drawing.Color.White
		Me._ctlLabel_137.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_137.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_137.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_137, CType(137, Short))
		Me._ctlLabel_137.Location = New System.Drawing.Point(84, 984)
		Me._ctlLabel_137.Name = "_ctlLabel_137"
		Me._ctlLabel_137.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_137.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_137.TabIndex = 136
		Me._ctlLabel_138.AutoSize = True
		Me._ctlLabel_138.BackColor = System.Drawing.Color.White
		Me._ctlLabel_138.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_138.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_138.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_138, CType(138, Short))
		Me._ctlLabel_138.Location = New System.Drawing.Point(98, 984)
		Me._ctlLabel_138.Name = "_ctlLabel_138"
		Me._ctlLabel_138.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_138.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_138.TabIndex = 137
		Me._ctlLabel_139.AutoSize = True
		Me._ctlLabel_139.BackColor = System.Drawing.Color.White
		Me._ctlLabel_139.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_139.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_139.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_139, CType(139, Short))
		Me._ctlLabel_139.Location = New System.Drawing.Point(449, 985)
		Me._ctlLabel_139.Name = "_ctlLabel_139"
		Me._ctlLabel_139.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_139.Size = New System.Drawing.Size(324, 15)
		Me._ctlLabel_139.TabIndex = 138
		Me._ctlLabel_139.Text = "© ACORD CORPORATION 1996-2006. All rights reserved."
		Me._ctlLabel_140.AutoSize = True
		Me._ctlLabel_140.BackColor = System.Drawing.Color.White
		Me._ctlLabel_140.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_140.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_140.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_140, CType(140, Short))
		Me._ctlLabel_140.Location = New System.Drawing.Point(462, 985)
		Me._ctlLabel_140.Name = "_ctlLabel_140"
		Me._ctlLabel_140.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_140.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_140.TabIndex = 139
		Me._ctlLabel_141.AutoSize = True
		Me._ctlLabel_141.BackColor = System.Drawing.Color.White
		Me._ctlLabel_141.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_141.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_141.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_141, CType(141, Short))
		Me._ctlLabel_141.Location = New System.Drawing.Point(507, 985)
		Me._ctlLabel_141.Name = "_ctlLabel_141"
		Me._ctlLabel_141.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_141.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_141.TabIndex = 140
		Me._ctlLabel_142.AutoSize = True
		Me._ctlLabel_142.BackColor = System.Drawing.Color.White
		Me._ctlLabel_142.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_142.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_142.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_142, CType(142, Short))
		Me._ctlLabel_142.Location = New System.Drawing.Point(593, 985)
		Me._ctlLabel_142.Name = "_ctlLabel_142"
		Me._ctlLabel_142.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_142.Size = New System.Drawing.Size(0, 15)
		Me._ctlLabel_142.TabIndex = 141
		Me.MainMenu1.AllowMerge = False
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuClose})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(811, 24)
		Me.MainMenu1.TabIndex = 376
		Me.mnuSaveAs.Name = "mnuSaveAs"
		Me.mnuSaveAs.Size = New System.Drawing.Size(58, 20)
		Me.mnuSaveAs.Text = "Save &As"
		Me.mnuPrint.Name = "mnuPrint"
		Me.mnuPrint.Size = New System.Drawing.Size(41, 20)
		Me.mnuPrint.Text = "&Print"
		Me.mnuClose.Name = "mnuClose"
		Me.mnuClose.Size = New System.Drawing.Size(45, 20)
		Me.mnuClose.Text = "&Close"
		Me.Panel1.AutoScroll = True
		Me.Panel1.Controls.Add(Me._ctlLine_70)
		Me.Panel1.Controls.Add(Me._ctlLabel_134)
		Me.Panel1.Controls.Add(Me._ctlLabel_24)
		Me.Panel1.Controls.Add(Me._ctlLabel_16)
		Me.Panel1.Controls.Add(Me._ctlLabel_14)
		Me.Panel1.Controls.Add(Me._ctlLabel_15)
		Me.Panel1.Controls.Add(Me._ctlLabel_17)
		Me.Panel1.Controls.Add(Me._ctlLabel_18)
		Me.Panel1.Controls.Add(Me._ctlLabel_19)
		Me.Panel1.Controls.Add(Me.Picture1)
		Me.Panel1.Controls.Add(Me._TextBox_70)
		Me.Panel1.Controls.Add(Me._TextBox_69)
		Me.Panel1.Controls.Add(Me._Check_1)
		Me.Panel1.Controls.Add(Me._Check_2)
		Me.Panel1.Controls.Add(Me._TextBox_1)
		Me.Panel1.Controls.Add(Me._TextBox_2)
		Me.Panel1.Controls.Add(Me._TextBox_3)
		Me.Panel1.Controls.Add(Me._TextBox_4)
		Me.Panel1.Controls.Add(Me._TextBox_5)
		Me.Panel1.Controls.Add(Me._TextBox_6)
		Me.Panel1.Controls.Add(Me._TextBox_7)
		Me.Panel1.Controls.Add(Me._TextBox_8)
		Me.Panel1.Controls.Add(Me._TextBox_9)
		Me.Panel1.Controls.Add(Me._TextBox_10)
		Me.Panel1.Controls.Add(Me._TextBox_11)
		Me.Panel1.Controls.Add(Me._TextBox_12)
		Me.Panel1.Controls.Add(Me._TextBox_13)
		Me.Panel1.Controls.Add(Me._TextBox_14)
		Me.Panel1.Controls.Add(Me._TextBox_15)
		Me.Panel1.Controls.Add(Me._TextBox_16)
		Me.Panel1.Controls.Add(Me._TextBox_19)
		Me.Panel1.Controls.Add(Me._TextBox_20)
		Me.Panel1.Controls.Add(Me._TextBox_21)
		Me.Panel1.Controls.Add(Me._TextBox_22)
		Me.Panel1.Controls.Add(Me._TextBox_25)
		Me.Panel1.Controls.Add(Me._TextBox_26)
		Me.Panel1.Controls.Add(Me._TextBox_27)
		Me.Panel1.Controls.Add(Me._TextBox_28)
		Me.Panel1.Controls.Add(Me._TextBox_31)
		Me.Panel1.Controls.Add(Me._TextBox_32)
		Me.Panel1.Controls.Add(Me._TextBox_33)
		Me.Panel1.Controls.Add(Me._TextBox_34)
		Me.Panel1.Controls.Add(Me._TextBox_37)
		Me.Panel1.Controls.Add(Me._TextBox_38)
		Me.Panel1.Controls.Add(Me._TextBox_39)
		Me.Panel1.Controls.Add(Me._TextBox_40)
		Me.Panel1.Controls.Add(Me._TextBox_43)
		Me.Panel1.Controls.Add(Me._TextBox_44)
		Me.Panel1.Controls.Add(Me._TextBox_45)
		Me.Panel1.Controls.Add(Me._TextBox_46)
		Me.Panel1.Controls.Add(Me._TextBox_49)
		Me.Panel1.Controls.Add(Me._TextBox_50)
		Me.Panel1.Controls.Add(Me._TextBox_51)
		Me.Panel1.Controls.Add(Me._TextBox_52)
		Me.Panel1.Controls.Add(Me._TextBox_55)
		Me.Panel1.Controls.Add(Me._TextBox_56)
		Me.Panel1.Controls.Add(Me._TextBox_57)
		Me.Panel1.Controls.Add(Me._TextBox_58)
		Me.Panel1.Controls.Add(Me._TextBox_59)
		Me.Panel1.Controls.Add(Me._TextBox_60)
		Me.Panel1.Controls.Add(Me._TextBox_61)
		Me.Panel1.Controls.Add(Me._TextBox_62)
		Me.Panel1.Controls.Add(Me._TextBox_63)
		Me.Panel1.Controls.Add(Me._TextBox_64)
		Me.Panel1.Controls.Add(Me._ctlLine_136)
		Me.Panel1.Controls.Add(Me._ctlLine_26)
		Me.Panel1.Controls.Add(Me._ctlLabel_164)
		Me.Panel1.Controls.Add(Me._ctlLabel_163)
		Me.Panel1.Controls.Add(Me._ctlLine_135)
		Me.Panel1.Controls.Add(Me._ctlLine_133)
		Me.Panel1.Controls.Add(Me._ctlLine_4)
		Me.Panel1.Controls.Add(Me._ctlLabel_162)
		Me.Panel1.Controls.Add(Me._ctlLabel_161)
		Me.Panel1.Controls.Add(Me._ctlLabel_160)
		Me.Panel1.Controls.Add(Me._ctlLabel_159)
		Me.Panel1.Controls.Add(Me._ctlLabel_158)
		Me.Panel1.Controls.Add(Me._ctlLabel_157)
		Me.Panel1.Controls.Add(Me._ctlLabel_156)
		Me.Panel1.Controls.Add(Me._ctlLabel_155)
		Me.Panel1.Controls.Add(Me._ctlLabel_154)
		Me.Panel1.Controls.Add(Me._ctlLabel_153)
		Me.Panel1.Controls.Add(Me._ctlLabel_152)
		Me.Panel1.Controls.Add(Me._ctlLabel_151)
		Me.Panel1.Controls.Add(Me._ctlLabel_150)
		Me.Panel1.Controls.Add(Me._ctlLabel_149)
		Me.Panel1.Controls.Add(Me._ctlLabel_148)
		Me.Panel1.Controls.Add(Me._ctlLabel_147)
		Me.Panel1.Controls.Add(Me._ctlLabel_146)
		Me.Panel1.Controls.Add(Me._ctlLabel_145)
		Me.Panel1.Controls.Add(Me._ctlLabel_144)
		Me.Panel1.Controls.Add(Me._ctlLabel_143)
		Me.Panel1.Controls.Add(Me._ctlLabel_0)
		Me.Panel1.Controls.Add(Me._ctlLine_134)
		Me.Panel1.Controls.Add(Me._ctlLine_7)
		Me.Panel1.Controls.Add(Me._ctlLine_0)
		Me.Panel1.Controls.Add(Me._ctlLine_1)
		Me.Panel1.Controls.Add(Me._ctlLine_2)
		Me.Panel1.Controls.Add(Me._ctlLine_3)
		Me.Panel1.Controls.Add(Me._ctlLine_5)
		Me.Panel1.Controls.Add(Me._ctlLine_6)
		Me.Panel1.Controls.Add(Me._ctlLine_8)
		Me.Panel1.Controls.Add(Me._ctlLine_9)
		Me.Panel1.Controls.Add(Me._ctlLine_10)
		Me.Panel1.Controls.Add(Me._ctlLine_11)
		Me.Panel1.Controls.Add(Me._ctlLine_12)
		Me.Panel1.Controls.Add(Me._ctlLine_13)
		Me.Panel1.Controls.Add(Me._ctlLine_14)
		Me.Panel1.Controls.Add(Me._ctlLine_15)
		Me.Panel1.Controls.Add(Me._ctlLine_16)
		Me.Panel1.Controls.Add(Me._ctlLine_17)
		Me.Panel1.Controls.Add(Me._ctlLine_18)
		Me.Panel1.Controls.Add(Me._ctlLine_19)
		Me.Panel1.Controls.Add(Me._ctlLine_20)
		Me.Panel1.Controls.Add(Me._ctlLine_21)
		Me.Panel1.Controls.Add(Me._ctlLine_22)
		Me.Panel1.Controls.Add(Me._ctlLine_23)
		Me.Panel1.Controls.Add(Me._ctlLine_24)
		Me.Panel1.Controls.Add(Me._ctlLine_25)
		Me.Panel1.Controls.Add(Me._ctlLine_27)
		Me.Panel1.Controls.Add(Me._ctlLine_28)
		Me.Panel1.Controls.Add(Me._ctlLine_29)
		Me.Panel1.Controls.Add(Me._ctlLine_30)
		Me.Panel1.Controls.Add(Me._ctlLine_31)
		Me.Panel1.Controls.Add(Me._ctlLine_32)
		Me.Panel1.Controls.Add(Me._ctlLine_33)
		Me.Panel1.Controls.Add(Me._ctlLine_34)
		Me.Panel1.Controls.Add(Me._ctlLine_35)
		Me.Panel1.Controls.Add(Me._ctlLine_36)
		Me.Panel1.Controls.Add(Me._ctlLine_37)
		Me.Panel1.Controls.Add(Me._ctlLine_38)
		Me.Panel1.Controls.Add(Me._ctlLine_39)
		Me.Panel1.Controls.Add(Me._ctlLine_40)
		Me.Panel1.Controls.Add(Me._ctlLine_41)
		Me.Panel1.Controls.Add(Me._ctlLine_42)
		Me.Panel1.Controls.Add(Me._ctlLine_43)
		Me.Panel1.Controls.Add(Me._ctlLine_44)
		Me.Panel1.Controls.Add(Me._ctlLine_45)
		Me.Panel1.Controls.Add(Me._ctlLine_46)
		Me.Panel1.Controls.Add(Me._ctlLine_47)
		Me.Panel1.Controls.Add(Me._ctlLine_48)
		Me.Panel1.Controls.Add(Me._ctlLine_49)
		Me.Panel1.Controls.Add(Me._ctlLine_50)
		Me.Panel1.Controls.Add(Me._ctlLine_51)
		Me.Panel1.Controls.Add(Me._ctlLine_52)
		Me.Panel1.Controls.Add(Me._ctlLine_53)
		Me.Panel1.Controls.Add(Me._ctlLine_54)
		Me.Panel1.Controls.Add(Me._ctlLine_55)
		Me.Panel1.Controls.Add(Me._ctlLine_56)
		Me.Panel1.Controls.Add(Me._ctlLine_57)
		Me.Panel1.Controls.Add(Me._ctlLine_58)
		Me.Panel1.Controls.Add(Me._ctlLine_59)
		Me.Panel1.Controls.Add(Me._ctlLine_60)
		Me.Panel1.Controls.Add(Me._ctlLine_61)
		Me.Panel1.Controls.Add(Me._ctlLine_62)
		Me.Panel1.Controls.Add(Me._ctlLine_63)
		Me.Panel1.Controls.Add(Me._ctlLine_64)
		Me.Panel1.Controls.Add(Me._ctlLine_65)
		Me.Panel1.Controls.Add(Me._ctlLine_66)
		Me.Panel1.Controls.Add(Me._ctlLine_67)
		Me.Panel1.Controls.Add(Me._ctlLine_68)
		Me.Panel1.Controls.Add(Me._ctlLine_69)
		Me.Panel1.Controls.Add(Me._ctlLine_71)
		Me.Panel1.Controls.Add(Me._ctlLine_72)
		Me.Panel1.Controls.Add(Me._ctlLine_73)
		Me.Panel1.Controls.Add(Me._ctlLine_74)
		Me.Panel1.Controls.Add(Me._ctlLine_75)
		Me.Panel1.Controls.Add(Me._ctlLine_76)
		Me.Panel1.Controls.Add(Me._ctlLine_77)
		Me.Panel1.Controls.Add(Me._ctlLine_78)
		Me.Panel1.Controls.Add(Me._ctlLine_79)
		Me.Panel1.Controls.Add(Me._ctlLine_80)
		Me.Panel1.Controls.Add(Me._ctlLine_81)
		Me.Panel1.Controls.Add(Me._ctlLine_82)
		Me.Panel1.Controls.Add(Me._ctlLine_83)
		Me.Panel1.Controls.Add(Me._ctlLine_84)
		Me.Panel1.Controls.Add(Me._ctlLine_85)
		Me.Panel1.Controls.Add(Me._ctlLine_86)
		Me.Panel1.Controls.Add(Me._ctlLine_87)
		Me.Panel1.Controls.Add(Me._ctlLine_88)
		Me.Panel1.Controls.Add(Me._ctlLine_89)
		Me.Panel1.Controls.Add(Me._ctlLine_90)
		Me.Panel1.Controls.Add(Me._ctlLine_91)
		Me.Panel1.Controls.Add(Me._ctlLine_92)
		Me.Panel1.Controls.Add(Me._ctlLine_93)
		Me.Panel1.Controls.Add(Me._ctlLine_94)
		Me.Panel1.Controls.Add(Me._ctlLine_95)
		Me.Panel1.Controls.Add(Me._ctlLine_96)
		Me.Panel1.Controls.Add(Me._ctlLine_97)
		Me.Panel1.Controls.Add(Me._ctlLine_98)
		Me.Panel1.Controls.Add(Me._ctlLine_99)
		Me.Panel1.Controls.Add(Me._ctlLine_100)
		Me.Panel1.Controls.Add(Me._ctlLine_101)
		Me.Panel1.Controls.Add(Me._ctlLine_102)
		Me.Panel1.Controls.Add(Me._ctlLine_103)
		Me.Panel1.Controls.Add(Me._ctlLine_104)
		Me.Panel1.Controls.Add(Me._ctlLine_105)
		Me.Panel1.Controls.Add(Me._ctlLine_106)
		Me.Panel1.Controls.Add(Me._ctlLine_107)
		Me.Panel1.Controls.Add(Me._ctlLine_108)
		Me.Panel1.Controls.Add(Me._ctlLine_109)
		Me.Panel1.Controls.Add(Me._ctlLine_110)
		Me.Panel1.Controls.Add(Me._ctlLine_111)
		Me.Panel1.Controls.Add(Me._ctlLine_112)
		Me.Panel1.Controls.Add(Me._ctlLine_113)
		Me.Panel1.Controls.Add(Me._ctlLine_114)
		Me.Panel1.Controls.Add(Me._ctlLine_115)
	End Sub
#End Region 
End Class
