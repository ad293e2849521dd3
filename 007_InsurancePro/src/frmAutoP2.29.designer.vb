Partial Class frmAutoP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
		Me._ctlLabel_479.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_479.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_479, CType(479, Short))
        Me._ctlLabel_479.Location = New System.Drawing.Point(487, 571)
        Me._ctlLabel_479.Name = "_ctlLabel_479"
        Me._ctlLabel_479.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_479.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_479.TabIndex = 478
        Me._ctlLabel_480.AutoSize = True
        Me._ctlLabel_480.BackColor = System.Drawing.Color.White
        Me._ctlLabel_480.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_480.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_480.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_480, CType(480, Short))
        Me._ctlLabel_480.Location = New System.Drawing.Point(512, 571)
        Me._ctlLabel_480.Name = "_ctlLabel_480"
        Me._ctlLabel_480.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_480.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_480.TabIndex = 479
        Me._ctlLabel_481.AutoSize = True
        Me._ctlLabel_481.BackColor = System.Drawing.Color.White
        Me._ctlLabel_481.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_481.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_481.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_481, CType(481, Short))
        Me._ctlLabel_481.Location = New System.Drawing.Point(549, 571)
        Me._ctlLabel_481.Name = "_ctlLabel_481"
        Me._ctlLabel_481.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_481.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_481.TabIndex = 480
        Me._ctlLabel_482.AutoSize = True
        Me._ctlLabel_482.BackColor = System.Drawing.Color.White
        Me._ctlLabel_482.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_482.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_482.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_482, CType(482, Short))
        Me._ctlLabel_482.Location = New System.Drawing.Point(575, 571)
        Me._ctlLabel_482.Name = "_ctlLabel_482"
        Me._ctlLabel_482.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_482.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_482.TabIndex = 481
        Me._ctlLabel_483.AutoSize = True
        Me._ctlLabel_483.BackColor = System.Drawing.Color.White
        Me._ctlLabel_483.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_483.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_483.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_483, CType(483, Short))
        Me._ctlLabel_483.Location = New System.Drawing.Point(590, 571)
        Me._ctlLabel_483.Name = "_ctlLabel_483"
        Me._ctlLabel_483.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_483.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_483.TabIndex = 482
        Me._ctlLabel_484.AutoSize = True
        Me._ctlLabel_484.BackColor = System.Drawing.Color.White
        Me._ctlLabel_484.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_484.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_484.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_484, CType(484, Short))
        Me._ctlLabel_484.Location = New System.Drawing.Point(649, 571)
        Me._ctlLabel_484.Name = "_ctlLabel_484"
        Me._ctlLabel_484.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_484.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_484.TabIndex = 483
        Me._ctlLabel_485.AutoSize = True
        Me._ctlLabel_485.BackColor = System.Drawing.Color.White
        Me._ctlLabel_485.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_485.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_485.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_485, CType(485, Short))
        Me._ctlLabel_485.Location = New System.Drawing.Point(665, 571)
        Me._ctlLabel_485.Name = "_ctlLabel_485"
        Me._ctlLabel_485.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_485.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_485.TabIndex = 484
        Me._ctlLabel_486.AutoSize = True
        Me._ctlLabel_486.BackColor = System.Drawing.Color.White
        Me._ctlLabel_486.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_486.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_486.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_486, CType(486, Short))
        Me._ctlLabel_486.Location = New System.Drawing.Point(686, 571)
        Me._ctlLabel_486.Name = "_ctlLabel_486"
        Me._ctlLabel_486.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_486.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_486.TabIndex = 485
        Me._ctlLabel_487.AutoSize = True
        Me._ctlLabel_487.BackColor = System.Drawing.Color.White
        Me._ctlLabel_487.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_487.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_487.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_487, CType(487, Short))
        Me._ctlLabel_487.Location = New System.Drawing.Point(117, 579)
        Me._ctlLabel_487.Name = "_ctlLabel_487"
        Me._ctlLabel_487.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_487.Size = New System.Drawing.Size(37, 10)
        Me._ctlLabel_487.TabIndex = 486
        Me._ctlLabel_487.Text = "12:01 AM"
        Me._ctlLabel_488.AutoSize = True
        Me._ctlLabel_488.BackColor = System.Drawing.Color.White
        Me._ctlLabel_488.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_488.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_488.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_488, CType(488, Short))
        Me._ctlLabel_488.Location = New System.Drawing.Point(127, 579)
        Me._ctlLabel_488.Name = "_ctlLabel_488"
        Me._ctlLabel_488.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_488.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_488.TabIndex = 487
        Me._ctlLabel_489.AutoSize = True
        Me._ctlLabel_489.BackColor = System.Drawing.Color.White
        Me._ctlLabel_489.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_489.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_489.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_489, CType(489, Short))
        Me._ctlLabel_489.Location = New System.Drawing.Point(130, 579)
        Me._ctlLabel_489.Name = "_ctlLabel_489"
        Me._ctlLabel_489.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_489.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_489.TabIndex = 488
        Me._ctlLabel_490.AutoSize = True
        Me._ctlLabel_490.BackColor = System.Drawing.Color.White
        Me._ctlLabel_490.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_490.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_490.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_490, CType(490, Short))
        Me._ctlLabel_490.Location = New System.Drawing.Point(143, 579)
        Me._ctlLabel_490.Name = "_ctlLabel_490"
        Me._ctlLabel_490.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_490.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_490.TabIndex = 489
        Me._ctlLabel_491.AutoSize = True
        Me._ctlLabel_491.BackColor = System.Drawing.Color.White
        Me._ctlLabel_491.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_491.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_491.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_491, CType(491, Short))
        Me._ctlLabel_491.Location = New System.Drawing.Point(184, 581)
        Me._ctlLabel_491.Name = "_ctlLabel_491"
        Me._ctlLabel_491.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_491.Size = New System.Drawing.Size(535, 12)
        Me._ctlLabel_491.TabIndex = 490
        Me._ctlLabel_491.Text = "BY NOTICE TO THE INSURED IN ACCORDANCE WITH THE POLICY CONDITIONS.THIS BINDER IS " & _
            "CANCELLED WHEN"
        Me._ctlLabel_492.AutoSize = True
        Me._ctlLabel_492.BackColor = System.Drawing.Color.White
        Me._ctlLabel_492.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_492.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_492.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_492, CType(492, Short))
        Me._ctlLabel_492.Location = New System.Drawing.Point(200, 581)
        Me._ctlLabel_492.Name = "_ctlLabel_492"
        Me._ctlLabel_492.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_492.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_492.TabIndex = 491
        Me._ctlLabel_493.AutoSize = True
        Me._ctlLabel_493.BackColor = System.Drawing.Color.White
        Me._ctlLabel_493.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_493.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_493.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_493, CType(493, Short))
        Me._ctlLabel_493.Location = New System.Drawing.Point(239, 581)
        Me._ctlLabel_493.Name = "_ctlLabel_493"
        Me._ctlLabel_493.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_493.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_493.TabIndex = 492
        Me._ctlLabel_494.AutoSize = True
        Me._ctlLabel_494.BackColor = System.Drawing.Color.White
        Me._ctlLabel_494.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_494.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_494.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_494, CType(494, Short))
        Me._ctlLabel_494.Location = New System.Drawing.Point(255, 581)
        Me._ctlLabel_494.Name = "_ctlLabel_494"
        Me._ctlLabel_494.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_494.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_494.TabIndex = 493
        Me._ctlLabel_495.AutoSize = True
        Me._ctlLabel_495.BackColor = System.Drawing.Color.White
        Me._ctlLabel_495.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_495.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_495.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_495, CType(495, Short))
        Me._ctlLabel_495.Location = New System.Drawing.Point(277, 581)
        Me._ctlLabel_495.Name = "_ctlLabel_495"
        Me._ctlLabel_495.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_495.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_495.TabIndex = 494
        Me._ctlLabel_496.AutoSize = True
        Me._ctlLabel_496.BackColor = System.Drawing.Color.White
        Me._ctlLabel_496.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_496.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_496.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_496, CType(496, Short))
        Me._ctlLabel_496.Location = New System.Drawing.Point(322, 581)
        Me._ctlLabel_496.Name = "_ctlLabel_496"
        Me._ctlLabel_496.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_496.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_496.TabIndex = 495
        Me._ctlLabel_497.AutoSize = True
        Me._ctlLabel_497.BackColor = System.Drawing.Color.White
        Me._ctlLabel_497.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_497.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_497.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_497, CType(497, Short))
        Me._ctlLabel_497.Location = New System.Drawing.Point(334, 581)
        Me._ctlLabel_497.Name = "_ctlLabel_497"
        Me._ctlLabel_497.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_497.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_497.TabIndex = 496
        Me._ctlLabel_498.AutoSize = True
        Me._ctlLabel_498.BackColor = System.Drawing.Color.White
        Me._ctlLabel_498.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_498.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_498.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_498, CType(498, Short))
        Me._ctlLabel_498.Location = New System.Drawing.Point(405, 581)
        Me._ctlLabel_498.Name = "_ctlLabel_498"
        Me._ctlLabel_498.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_498.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_498.TabIndex = 497
        Me._ctlLabel_499.AutoSize = True
        Me._ctlLabel_499.BackColor = System.Drawing.Color.White
        Me._ctlLabel_499.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_499.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_499.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_499, CType(499, Short))
        Me._ctlLabel_499.Location = New System.Drawing.Point(433, 581)
        Me._ctlLabel_499.Name = "_ctlLabel_499"
        Me._ctlLabel_499.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_499.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_499.TabIndex = 498
        Me._ctlLabel_500.AutoSize = True
        Me._ctlLabel_500.BackColor = System.Drawing.Color.White
        Me._ctlLabel_500.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_500.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_500.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_500, CType(500, Short))
        Me._ctlLabel_500.Location = New System.Drawing.Point(455, 581)
        Me._ctlLabel_500.Name = "_ctlLabel_500"
        Me._ctlLabel_500.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_500.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_500.TabIndex = 499
        Me._ctlLabel_501.AutoSize = True
        Me._ctlLabel_501.BackColor = System.Drawing.Color.White
        Me._ctlLabel_501.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_501.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_501.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_501, CType(501, Short))
        Me._ctlLabel_501.Location = New System.Drawing.Point(493, 581)
        Me._ctlLabel_501.Name = "_ctlLabel_501"
        Me._ctlLabel_501.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_501.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_501.TabIndex = 500
        Me._ctlLabel_502.AutoSize = True
        Me._ctlLabel_502.BackColor = System.Drawing.Color.White
        Me._ctlLabel_502.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_502.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_502.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_502, CType(502, Short))
        Me._ctlLabel_502.Location = New System.Drawing.Point(552, 581)
        Me._ctlLabel_502.Name = "_ctlLabel_502"
        Me._ctlLabel_502.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_502.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_502.TabIndex = 501
        Me._ctlLabel_503.AutoSize = True
        Me._ctlLabel_503.BackColor = System.Drawing.Color.White
        Me._ctlLabel_503.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_503.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_503.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_503, CType(503, Short))
        Me._ctlLabel_503.Location = New System.Drawing.Point(559, 581)
        Me._ctlLabel_503.Name = "_ctlLabel_503"
        Me._ctlLabel_503.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_503.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_503.TabIndex = 502
        Me._ctlLabel_504.AutoSize = True
        Me._ctlLabel_504.BackColor = System.Drawing.Color.White
        Me._ctlLabel_504.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_504.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_504.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_504, CType(504, Short))
        Me._ctlLabel_504.Location = New System.Drawing.Point(584, 581)
        Me._ctlLabel_504.Name = "_ctlLabel_504"
        Me._ctlLabel_504.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_504.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_504.TabIndex = 503
        Me._ctlLabel_505.AutoSize = True
        Me._ctlLabel_505.BackColor = System.Drawing.Color.White
        Me._ctlLabel_505.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_505.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_505.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_505, CType(505, Short))
        Me._ctlLabel_505.Location = New System.Drawing.Point(621, 581)
        Me._ctlLabel_505.Name = "_ctlLabel_505"
        Me._ctlLabel_505.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_505.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_505.TabIndex = 504
        Me._ctlLabel_506.AutoSize = True
        Me._ctlLabel_506.BackColor = System.Drawing.Color.White
        Me._ctlLabel_506.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_506.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_506.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_506, CType(506, Short))
        Me._ctlLabel_506.Location = New System.Drawing.Point(633, 581)
        Me._ctlLabel_506.Name = "_ctlLabel_506"
        Me._ctlLabel_506.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_506.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_506.TabIndex = 505
        Me._ctlLabel_507.AutoSize = True
        Me._ctlLabel_507.BackColor = System.Drawing.Color.White
        Me._ctlLabel_507.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_507.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_507.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_507, CType(507, Short))
        Me._ctlLabel_507.Location = New System.Drawing.Point(692, 581)
        Me._ctlLabel_507.Name = "_ctlLabel_507"
        Me._ctlLabel_507.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_507.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_507.TabIndex = 506
        Me._ctlLabel_508.AutoSize = True
        Me._ctlLabel_508.BackColor = System.Drawing.Color.White
        Me._ctlLabel_508.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_508.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_508.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_508, CType(508, Short))
        Me._ctlLabel_508.Location = New System.Drawing.Point(117, 595)
        Me._ctlLabel_508.Name = "_ctlLabel_508"
        Me._ctlLabel_508.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_508.Size = New System.Drawing.Size(29, 10)
        Me._ctlLabel_508.TabIndex = 507
        Me._ctlLabel_508.Text = "NOON"
        Me._ctlLabel_509.AutoSize = True
        Me._ctlLabel_509.BackColor = System.Drawing.Color.White
        Me._ctlLabel_509.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_509.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_509.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_509, CType(509, Short))
        Me._ctlLabel_509.Location = New System.Drawing.Point(184, 591)
        Me._ctlLabel_509.Name = "_ctlLabel_509"
        Me._ctlLabel_509.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_509.Size = New System.Drawing.Size(540, 12)
        Me._ctlLabel_509.TabIndex = 508
        Me._ctlLabel_509.Text = "REPLACED BY A POLICY.IF THIS BINDER IS NOT REPLACED BY A POLICY,THE COMPANY IS EN" & _
            "TITLED TO CHARGE A"
        Me._ctlLabel_510.AutoSize = True
        Me._ctlLabel_510.BackColor = System.Drawing.Color.White
        Me._ctlLabel_510.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_510.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_510.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_510, CType(510, Short))
        Me._ctlLabel_510.Location = New System.Drawing.Point(236, 591)
        Me._ctlLabel_510.Name = "_ctlLabel_510"
        Me._ctlLabel_510.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_510.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_510.TabIndex = 509
        Me._ctlLabel_511.AutoSize = True
        Me._ctlLabel_511.BackColor = System.Drawing.Color.White
        Me._ctlLabel_511.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_511.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_511.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_511, CType(511, Short))
        Me._ctlLabel_511.Location = New System.Drawing.Point(252, 591)
        Me._ctlLabel_511.Name = "_ctlLabel_511"
        Me._ctlLabel_511.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_511.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_511.TabIndex = 510
        Me._ctlLabel_512.AutoSize = True
        Me._ctlLabel_512.BackColor = System.Drawing.Color.White
        Me._ctlLabel_512.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_512.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_512.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_512, CType(512, Short))
        Me._ctlLabel_512.Location = New System.Drawing.Point(262, 591)
        Me._ctlLabel_512.Name = "_ctlLabel_512"
        Me._ctlLabel_512.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_512.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_512.TabIndex = 511
        Me._ctlLabel_513.AutoSize = True
        Me._ctlLabel_513.BackColor = System.Drawing.Color.White
        Me._ctlLabel_513.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_513.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_513.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_513, CType(513, Short))
        Me._ctlLabel_513.Location = New System.Drawing.Point(297, 591)
        Me._ctlLabel_513.Name = "_ctlLabel_513"
        Me._ctlLabel_513.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_513.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_513.TabIndex = 512
        Me._ctlLabel_514.AutoSize = True
        Me._ctlLabel_514.BackColor = System.Drawing.Color.White
        Me._ctlLabel_514.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_514.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_514.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_514, CType(514, Short))
        Me._ctlLabel_514.Location = New System.Drawing.Point(303, 591)
        Me._ctlLabel_514.Name = "_ctlLabel_514"
        Me._ctlLabel_514.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_514.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_514.TabIndex = 513
        Me._ctlLabel_515.AutoSize = True
        Me._ctlLabel_515.BackColor = System.Drawing.Color.White
        Me._ctlLabel_515.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_515.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_515.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_515, CType(515, Short))
        Me._ctlLabel_515.Location = New System.Drawing.Point(314, 591)
        Me._ctlLabel_515.Name = "_ctlLabel_515"
        Me._ctlLabel_515.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_515.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_515.TabIndex = 514
        Me._ctlLabel_516.AutoSize = True
        Me._ctlLabel_516.BackColor = System.Drawing.Color.White
        Me._ctlLabel_516.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_516.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_516.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_516, CType(516, Short))
        Me._ctlLabel_516.Location = New System.Drawing.Point(339, 591)
        Me._ctlLabel_516.Name = "_ctlLabel_516"
        Me._ctlLabel_516.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_516.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_516.TabIndex = 515
        Me._ctlLabel_517.AutoSize = True
        Me._ctlLabel_517.BackColor = System.Drawing.Color.White
        Me._ctlLabel_517.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_517.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_517.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_517, CType(517, Short))
        Me._ctlLabel_517.Location = New System.Drawing.Point(377, 591)
        Me._ctlLabel_517.Name = "_ctlLabel_517"
        Me._ctlLabel_517.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_517.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_517.TabIndex = 516
        Me._ctlLabel_518.AutoSize = True
        Me._ctlLabel_518.BackColor = System.Drawing.Color.White
        Me._ctlLabel_518.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_518.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_518.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_518, CType(518, Short))
        Me._ctlLabel_518.Location = New System.Drawing.Point(389, 591)
        Me._ctlLabel_518.Name = "_ctlLabel_518"
        Me._ctlLabel_518.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_518.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_518.TabIndex = 517
        Me._ctlLabel_519.AutoSize = True
        Me._ctlLabel_519.BackColor = System.Drawing.Color.White
        Me._ctlLabel_519.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_519.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_519.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_519, CType(519, Short))
        Me._ctlLabel_519.Location = New System.Drawing.Point(412, 591)
        Me._ctlLabel_519.Name = "_ctlLabel_519"
        Me._ctlLabel_519.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_519.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_519.TabIndex = 518
        Me._ctlLabel_520.AutoSize = True
        Me._ctlLabel_520.BackColor = System.Drawing.Color.White
        Me._ctlLabel_520.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_520.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_520.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_520, CType(520, Short))
        Me._ctlLabel_520.Location = New System.Drawing.Point(464, 591)
        Me._ctlLabel_520.Name = "_ctlLabel_520"
        Me._ctlLabel_520.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_520.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_520.TabIndex = 519
        Me._ctlLabel_521.AutoSize = True
        Me._ctlLabel_521.BackColor = System.Drawing.Color.White
        Me._ctlLabel_521.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_521.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_521.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_521, CType(521, Short))
        Me._ctlLabel_521.Location = New System.Drawing.Point(480, 591)
        Me._ctlLabel_521.Name = "_ctlLabel_521"
        Me._ctlLabel_521.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_521.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_521.TabIndex = 520
        Me._ctlLabel_522.AutoSize = True
        Me._ctlLabel_522.BackColor = System.Drawing.Color.White
        Me._ctlLabel_522.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_522.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_522.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_522, CType(522, Short))
        Me._ctlLabel_522.Location = New System.Drawing.Point(490, 591)
        Me._ctlLabel_522.Name = "_ctlLabel_522"
        Me._ctlLabel_522.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_522.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_522.TabIndex = 521
        Me._ctlLabel_523.AutoSize = True
        Me._ctlLabel_523.BackColor = System.Drawing.Color.White
        Me._ctlLabel_523.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_523.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_523.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_523, CType(523, Short))
        Me._ctlLabel_523.Location = New System.Drawing.Point(524, 591)
        Me._ctlLabel_523.Name = "_ctlLabel_523"
        Me._ctlLabel_523.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_523.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_523.TabIndex = 522
        Me._ctlLabel_524.AutoSize = True
        Me._ctlLabel_524.BackColor = System.Drawing.Color.White
        Me._ctlLabel_524.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_524.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_524.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_524, CType(524, Short))
        Me._ctlLabel_524.Location = New System.Drawing.Point(531, 591)
        Me._ctlLabel_524.Name = "_ctlLabel_524"
        Me._ctlLabel_524.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_524.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_524.TabIndex = 523
        Me._ctlLabel_525.AutoSize = True
        Me._ctlLabel_525.BackColor = System.Drawing.Color.White
        Me._ctlLabel_525.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_525.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_525.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_525, CType(525, Short))
        Me._ctlLabel_525.Location = New System.Drawing.Point(553, 591)
        Me._ctlLabel_525.Name = "_ctlLabel_525"
        Me._ctlLabel_525.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_525.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_525.TabIndex = 524
        Me._ctlLabel_526.AutoSize = True
        Me._ctlLabel_526.BackColor = System.Drawing.Color.White
        Me._ctlLabel_526.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_526.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_526.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_526, CType(526, Short))
        Me._ctlLabel_526.Location = New System.Drawing.Point(605, 591)
        Me._ctlLabel_526.Name = "_ctlLabel_526"
        Me._ctlLabel_526.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_526.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_526.TabIndex = 525
        Me._ctlLabel_527.AutoSize = True
        Me._ctlLabel_527.BackColor = System.Drawing.Color.White
        Me._ctlLabel_527.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_527.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_527.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_527, CType(527, Short))
        Me._ctlLabel_527.Location = New System.Drawing.Point(617, 591)
        Me._ctlLabel_527.Name = "_ctlLabel_527"
        Me._ctlLabel_527.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_527.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_527.TabIndex = 526
        Me._ctlLabel_528.AutoSize = True
        Me._ctlLabel_528.BackColor = System.Drawing.Color.White
        Me._ctlLabel_528.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_528.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_528.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_528, CType(528, Short))
        Me._ctlLabel_528.Location = New System.Drawing.Point(665, 591)
        Me._ctlLabel_528.Name = "_ctlLabel_528"
        Me._ctlLabel_528.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_528.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_528.TabIndex = 527
        Me._ctlLabel_529.AutoSize = True
        Me._ctlLabel_529.BackColor = System.Drawing.Color.White
        Me._ctlLabel_529.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_529.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_529.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_529, CType(529, Short))
        Me._ctlLabel_529.Location = New System.Drawing.Point(682, 591)
        Me._ctlLabel_529.Name = "_ctlLabel_529"
        Me._ctlLabel_529.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_529.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_529.TabIndex = 528
        Me._ctlLabel_530.AutoSize = True
        Me._ctlLabel_530.BackColor = System.Drawing.Color.White
        Me._ctlLabel_530.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_530.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_530.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_530, CType(530, Short))
        Me._ctlLabel_530.Location = New System.Drawing.Point(724, 591)
        Me._ctlLabel_530.Name = "_ctlLabel_530"
        Me._ctlLabel_530.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_530.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_530.TabIndex = 529
        Me._ctlLabel_531.AutoSize = True
        Me._ctlLabel_531.BackColor = System.Drawing.Color.White
        Me._ctlLabel_531.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_531.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_531.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_531, CType(531, Short))
        Me._ctlLabel_531.Location = New System.Drawing.Point(184, 601)
        Me._ctlLabel_531.Name = "_ctlLabel_531"
        Me._ctlLabel_531.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_531.Size = New System.Drawing.Size(561, 12)
        Me._ctlLabel_531.TabIndex = 530
        Me._ctlLabel_531.Text = "PREMIUM FOR THE BINDER ACCORDING TO THE RULES AND RATES IN USE BY THE COMPANY.TH" & _
            "E QUOTED PREMIUM IS"
        Me._ctlLabel_532.AutoSize = True
        Me._ctlLabel_532.BackColor = System.Drawing.Color.White
        Me._ctlLabel_532.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_532.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_532.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_532, CType(532, Short))
        Me._ctlLabel_532.Location = New System.Drawing.Point(232, 600)
        Me._ctlLabel_532.Name = "_ctlLabel_532"
        Me._ctlLabel_532.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_532.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_532.TabIndex = 531
        Me._ctlLabel_533.AutoSize = True
        Me._ctlLabel_533.BackColor = System.Drawing.Color.White
        Me._ctlLabel_533.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_533.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_533.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_533, CType(533, Short))
        Me._ctlLabel_533.Location = New System.Drawing.Point(254, 600)
        Me._ctlLabel_533.Name = "_ctlLabel_533"
        Me._ctlLabel_533.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_533.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_533.TabIndex = 532
        Me._ctlLabel_534.AutoSize = True
        Me._ctlLabel_534.BackColor = System.Drawing.Color.White
        Me._ctlLabel_534.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_534.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_534.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_534, CType(534, Short))
        Me._ctlLabel_534.Location = New System.Drawing.Point(276, 600)
        Me._ctlLabel_534.Name = "_ctlLabel_534"
        Me._ctlLabel_534.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_534.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_534.TabIndex = 533
        Me._ctlLabel_535.AutoSize = True
        Me._ctlLabel_535.BackColor = System.Drawing.Color.White
        Me._ctlLabel_535.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_535.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_535.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_535, CType(535, Short))
        Me._ctlLabel_535.Location = New System.Drawing.Point(313, 600)
        Me._ctlLabel_535.Name = "_ctlLabel_535"
        Me._ctlLabel_535.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_535.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_535.TabIndex = 534
        Me._ctlLabel_536.AutoSize = True
        Me._ctlLabel_536.BackColor = System.Drawing.Color.White
        Me._ctlLabel_536.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_536.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_536.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_536, CType(536, Short))
        Me._ctlLabel_536.Location = New System.Drawing.Point(374, 600)
        Me._ctlLabel_536.Name = "_ctlLabel_536"
        Me._ctlLabel_536.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_536.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_536.TabIndex = 535
        Me._ctlLabel_537.AutoSize = True
        Me._ctlLabel_537.BackColor = System.Drawing.Color.White
        Me._ctlLabel_537.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_537.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_537.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_537, CType(537, Short))
        Me._ctlLabel_537.Location = New System.Drawing.Point(390, 600)
        Me._ctlLabel_537.Name = "_ctlLabel_537"
        Me._ctlLabel_537.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_537.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_537.TabIndex = 536
        Me._ctlLabel_538.AutoSize = True
        Me._ctlLabel_538.BackColor = System.Drawing.Color.White
        Me._ctlLabel_538.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_538.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_538.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_538, CType(538, Short))
        Me._ctlLabel_538.Location = New System.Drawing.Point(412, 600)
        Me._ctlLabel_538.Name = "_ctlLabel_538"
        Me._ctlLabel_538.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_538.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_538.TabIndex = 537
        Me._ctlLabel_539.AutoSize = True
        Me._ctlLabel_539.BackColor = System.Drawing.Color.White
        Me._ctlLabel_539.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_539.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_539.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_539, CType(539, Short))
        Me._ctlLabel_539.Location = New System.Drawing.Point(445, 600)
        Me._ctlLabel_539.Name = "_ctlLabel_539"
        Me._ctlLabel_539.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_539.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_539.TabIndex = 538
        Me._ctlLabel_540.AutoSize = True
        Me._ctlLabel_540.BackColor = System.Drawing.Color.White
        Me._ctlLabel_540.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_540.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_540.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_540, CType(540, Short))
        Me._ctlLabel_540.Location = New System.Drawing.Point(469, 600)
        Me._ctlLabel_540.Name = "_ctlLabel_540"
        Me._ctlLabel_540.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_540.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_540.TabIndex = 539
        Me._ctlLabel_541.AutoSize = True
        Me._ctlLabel_541.BackColor = System.Drawing.Color.White
        Me._ctlLabel_541.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_541.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_541.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_541, CType(541, Short))
        Me._ctlLabel_541.Location = New System.Drawing.Point(503, 600)
        Me._ctlLabel_541.Name = "_ctlLabel_541"
        Me._ctlLabel_541.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_541.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_541.TabIndex = 540
        Me._ctlLabel_542.AutoSize = True
        Me._ctlLabel_542.BackColor = System.Drawing.Color.White
        Me._ctlLabel_542.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_542.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_542.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_542, CType(542, Short))
        Me._ctlLabel_542.Location = New System.Drawing.Point(516, 600)
        Me._ctlLabel_542.Name = "_ctlLabel_542"
        Me._ctlLabel_542.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_542.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_542.TabIndex = 541
        Me._ctlLabel_543.AutoSize = True
        Me._ctlLabel_543.BackColor = System.Drawing.Color.White
        Me._ctlLabel_543.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_543.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_543.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_543, CType(543, Short))
        Me._ctlLabel_543.Location = New System.Drawing.Point(538, 600)
        Me._ctlLabel_543.Name = "_ctlLabel_543"
        Me._ctlLabel_543.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_543.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_543.TabIndex = 542
        Me._ctlLabel_544.AutoSize = True
        Me._ctlLabel_544.BackColor = System.Drawing.Color.White
        Me._ctlLabel_544.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_544.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_544.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_544, CType(544, Short))
        Me._ctlLabel_544.Location = New System.Drawing.Point(554, 600)
        Me._ctlLabel_544.Name = "_ctlLabel_544"
        Me._ctlLabel_544.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_544.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_544.TabIndex = 543
        Me._ctlLabel_545.AutoSize = True
        Me._ctlLabel_545.BackColor = System.Drawing.Color.White
        Me._ctlLabel_545.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_545.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_545.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_545, CType(545, Short))
        Me._ctlLabel_545.Location = New System.Drawing.Point(576, 600)
        Me._ctlLabel_545.Name = "_ctlLabel_545"
        Me._ctlLabel_545.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_545.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_545.TabIndex = 544
        Me._ctlLabel_546.AutoSize = True
        Me._ctlLabel_546.BackColor = System.Drawing.Color.White
        Me._ctlLabel_546.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_546.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_546.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_546, CType(546, Short))
        Me._ctlLabel_546.Location = New System.Drawing.Point(625, 600)
        Me._ctlLabel_546.Name = "_ctlLabel_546"
        Me._ctlLabel_546.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_546.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_546.TabIndex = 545
        Me._ctlLabel_547.AutoSize = True
        Me._ctlLabel_547.BackColor = System.Drawing.Color.White
        Me._ctlLabel_547.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_547.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_547.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_547, CType(547, Short))
        Me._ctlLabel_547.Location = New System.Drawing.Point(631, 600)
        Me._ctlLabel_547.Name = "_ctlLabel_547"
        Me._ctlLabel_547.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_547.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_547.TabIndex = 546
        Me._ctlLabel_548.AutoSize = True
        Me._ctlLabel_548.BackColor = System.Drawing.Color.White
        Me._ctlLabel_548.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_548.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_548.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_548, CType(548, Short))
        Me._ctlLabel_548.Location = New System.Drawing.Point(653, 600)
        Me._ctlLabel_548.Name = "_ctlLabel_548"
        Me._ctlLabel_548.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_548.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_548.TabIndex = 547
        Me._ctlLabel_549.AutoSize = True
        Me._ctlLabel_549.BackColor = System.Drawing.Color.White
        Me._ctlLabel_549.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_549.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_549.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_549, CType(549, Short))
        Me._ctlLabel_549.Location = New System.Drawing.Point(697, 600)
        Me._ctlLabel_549.Name = "_ctlLabel_549"
        Me._ctlLabel_549.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_549.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_549.TabIndex = 548
        Me._ctlLabel_550.AutoSize = True
        Me._ctlLabel_550.BackColor = System.Drawing.Color.White
        Me._ctlLabel_550.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_550.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_550.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_550, CType(550, Short))
        Me._ctlLabel_550.Location = New System.Drawing.Point(744, 600)
        Me._ctlLabel_550.Name = "_ctlLabel_550"
        Me._ctlLabel_550.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_550.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_550.TabIndex = 549
        Me._ctlLabel_551.AutoSize = True
        Me._ctlLabel_551.BackColor = System.Drawing.Color.White
        Me._ctlLabel_551.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_551.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_551.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_551, CType(551, Short))
        Me._ctlLabel_551.Location = New System.Drawing.Point(31, 611)
        Me._ctlLabel_551.Name = "_ctlLabel_551"
        Me._ctlLabel_551.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_551.Size = New System.Drawing.Size(108, 10)
        Me._ctlLabel_551.TabIndex = 550
        Me._ctlLabel_551.Text = "COVERAGE IS NOT BOUND"
        Me._ctlLabel_552.AutoSize = True
        Me._ctlLabel_552.BackColor = System.Drawing.Color.White
        Me._ctlLabel_552.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_552.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_552.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_552, CType(552, Short))
        Me._ctlLabel_552.Location = New System.Drawing.Point(77, 611)
        Me._ctlLabel_552.Name = "_ctlLabel_552"
        Me._ctlLabel_552.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_552.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_552.TabIndex = 551
        Me._ctlLabel_553.AutoSize = True
        Me._ctlLabel_553.BackColor = System.Drawing.Color.White
        Me._ctlLabel_553.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_553.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_553.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_553, CType(553, Short))
        Me._ctlLabel_553.Location = New System.Drawing.Point(86, 611)
        Me._ctlLabel_553.Name = "_ctlLabel_553"
        Me._ctlLabel_553.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_553.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_553.TabIndex = 552
        Me._ctlLabel_554.AutoSize = True
	End Sub
#End Region
End Class
