Partial Class frmDwellingP1
    Inherits frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me._ctlLabel_490.Size = New System.Drawing.Size(20, 10)
        Me._ctlLabel_490.TabIndex = 506
        Me._ctlLabel_490.Text = "YES"
        '_ctlLabel_491
        Me._ctlLabel_491.AutoSize = True
        Me._ctlLabel_491.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_491.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_491.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_491.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_491, CType(491, Short))
        Me._ctlLabel_491.Location = New System.Drawing.Point(750, 864)
        Me._ctlLabel_491.Name = "_ctlLabel_491"
        Me._ctlLabel_491.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_491.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_491.TabIndex = 507
        Me._ctlLabel_491.Text = "A"
        '_ctlLabel_492
        Me._ctlLabel_492.AutoSize = True
        Me._ctlLabel_492.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_492.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_492.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_492.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_492, CType(492, Short))
        Me._ctlLabel_492.Location = New System.Drawing.Point(30, 875)
        Me._ctlLabel_492.Name = "_ctlLabel_492"
        Me._ctlLabel_492.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_492.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_492.TabIndex = 508
        Me._ctlLabel_492.Text = "WITHIN"
        '_ctlLabel_493
        Me._ctlLabel_493.AutoSize = True
        Me._ctlLabel_493.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_493.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_493.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_493.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_493, CType(493, Short))
        Me._ctlLabel_493.Location = New System.Drawing.Point(548, 875)
        Me._ctlLabel_493.Name = "_ctlLabel_493"
        Me._ctlLabel_493.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_493.Size = New System.Drawing.Size(32, 10)
        Me._ctlLabel_493.TabIndex = 509
        Me._ctlLabel_493.Text = "DIVING"
        '_ctlLabel_494
        Me._ctlLabel_494.AutoSize = True
        Me._ctlLabel_494.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_494.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_494.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_494.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_494, CType(494, Short))
        Me._ctlLabel_494.Location = New System.Drawing.Point(30, 883)
        Me._ctlLabel_494.Name = "_ctlLabel_494"
        Me._ctlLabel_494.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_494.Size = New System.Drawing.Size(43, 10)
        Me._ctlLabel_494.TabIndex = 510
        Me._ctlLabel_494.Text = "FIRE DIST"
        '_ctlLabel_495
        Me._ctlLabel_495.AutoSize = True
        Me._ctlLabel_495.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_495.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_495.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_495.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_495, CType(495, Short))
        Me._ctlLabel_495.Location = New System.Drawing.Point(49, 882)
        Me._ctlLabel_495.Name = "_ctlLabel_495"
        Me._ctlLabel_495.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_495.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_495.TabIndex = 511
        '_ctlLabel_496
        Me._ctlLabel_496.AutoSize = True
        Me._ctlLabel_496.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_496.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_496.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_496.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_496, CType(496, Short))
        Me._ctlLabel_496.Location = New System.Drawing.Point(183, 880)
        Me._ctlLabel_496.Name = "_ctlLabel_496"
        Me._ctlLabel_496.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_496.Size = New System.Drawing.Size(37, 10)
        Me._ctlLabel_496.TabIndex = 512
        Me._ctlLabel_496.Text = "TENANT"
        '_ctlLabel_497
        Me._ctlLabel_497.AutoSize = True
        Me._ctlLabel_497.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_497.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_497.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_497.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_497, CType(497, Short))
        Me._ctlLabel_497.Location = New System.Drawing.Point(481, 880)
        Me._ctlLabel_497.Name = "_ctlLabel_497"
        Me._ctlLabel_497.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_497.Size = New System.Drawing.Size(24, 10)
        Me._ctlLabel_497.TabIndex = 513
        Me._ctlLabel_497.Text = "FULL"
        '_ctlLabel_498
        Me._ctlLabel_498.AutoSize = True
        Me._ctlLabel_498.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_498.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_498.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_498.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_498, CType(498, Short))
        Me._ctlLabel_498.Location = New System.Drawing.Point(548, 883)
        Me._ctlLabel_498.Name = "_ctlLabel_498"
        Me._ctlLabel_498.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_498.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_498.TabIndex = 514
        Me._ctlLabel_498.Text = "BOARD"
        '_ctlLabel_499
        Me._ctlLabel_499.AutoSize = True
        Me._ctlLabel_499.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_499.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_499.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_499.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_499, CType(499, Short))
        Me._ctlLabel_499.Location = New System.Drawing.Point(625, 880)
        Me._ctlLabel_499.Name = "_ctlLabel_499"
        Me._ctlLabel_499.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_499.Size = New System.Drawing.Size(56, 10)
        Me._ctlLabel_499.TabIndex = 515
        Me._ctlLabel_499.Text = "IN - GROUND"
        '_ctlLabel_500
        Me._ctlLabel_500.AutoSize = True
        Me._ctlLabel_500.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_500.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_500.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_500.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_500, CType(500, Short))
        Me._ctlLabel_500.Location = New System.Drawing.Point(633, 880)
        Me._ctlLabel_500.Name = "_ctlLabel_500"
        Me._ctlLabel_500.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_500.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_500.TabIndex = 516
        '_ctlLabel_501
        Me._ctlLabel_501.AutoSize = True
        Me._ctlLabel_501.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_501.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_501.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_501.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_501, CType(501, Short))
        Me._ctlLabel_501.Location = New System.Drawing.Point(636, 880)
        Me._ctlLabel_501.Name = "_ctlLabel_501"
        Me._ctlLabel_501.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_501.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_501.TabIndex = 517
        '_ctlLabel_502
        Me._ctlLabel_502.AutoSize = True
        Me._ctlLabel_502.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_502.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_502.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_502.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_502, CType(502, Short))
        Me._ctlLabel_502.Location = New System.Drawing.Point(702, 880)
        Me._ctlLabel_502.Name = "_ctlLabel_502"
        Me._ctlLabel_502.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_502.Size = New System.Drawing.Size(17, 10)
        Me._ctlLabel_502.TabIndex = 518
        Me._ctlLabel_502.Text = "NO"
        '_ctlLabel_503
        Me._ctlLabel_503.AutoSize = True
        Me._ctlLabel_503.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_503.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_503.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_503.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_503, CType(503, Short))
        Me._ctlLabel_503.Location = New System.Drawing.Point(750, 880)
        Me._ctlLabel_503.Name = "_ctlLabel_503"
        Me._ctlLabel_503.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_503.Size = New System.Drawing.Size(10, 10)
        Me._ctlLabel_503.TabIndex = 519
        Me._ctlLabel_503.Text = "B"
        '_ctlLabel_504
        Me._ctlLabel_504.AutoSize = True
        Me._ctlLabel_504.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_504.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_504.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_504.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_504, CType(504, Short))
        Me._ctlLabel_504.Location = New System.Drawing.Point(5, 891)
        Me._ctlLabel_504.Name = "_ctlLabel_504"
        Me._ctlLabel_504.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_504.Size = New System.Drawing.Size(51, 10)
        Me._ctlLabel_504.TabIndex = 520
        Me._ctlLabel_504.Text = "BLDG CODE"
        '_ctlLabel_505
        Me._ctlLabel_505.AutoSize = True
        Me._ctlLabel_505.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_505.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_505.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_505.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_505, CType(505, Short))
        Me._ctlLabel_505.Location = New System.Drawing.Point(28, 891)
        Me._ctlLabel_505.Name = "_ctlLabel_505"
        Me._ctlLabel_505.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_505.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_505.TabIndex = 521
        '_ctlLabel_506
        Me._ctlLabel_506.AutoSize = True
        Me._ctlLabel_506.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_506.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_506.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_506.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_506, CType(506, Short))
        Me._ctlLabel_506.Location = New System.Drawing.Point(64, 892)
        Me._ctlLabel_506.Name = "_ctlLabel_506"
        Me._ctlLabel_506.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_506.Size = New System.Drawing.Size(98, 10)
        Me._ctlLabel_506.TabIndex = 522
        Me._ctlLabel_506.Text = "INSPECTED ? TAX CODE"
        '_ctlLabel_507
        Me._ctlLabel_507.AutoSize = True
        Me._ctlLabel_507.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_507.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_507.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_507.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_507, CType(507, Short))
        Me._ctlLabel_507.Location = New System.Drawing.Point(107, 892)
        Me._ctlLabel_507.Name = "_ctlLabel_507"
        Me._ctlLabel_507.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_507.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_507.TabIndex = 523
        '_ctlLabel_508
        Me._ctlLabel_508.AutoSize = True
        Me._ctlLabel_508.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_508.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_508.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_508.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_508, CType(508, Short))
        Me._ctlLabel_508.Location = New System.Drawing.Point(125, 892)
        Me._ctlLabel_508.Name = "_ctlLabel_508"
        Me._ctlLabel_508.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_508.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_508.TabIndex = 524
        '_ctlLabel_509
        Me._ctlLabel_509.AutoSize = True
        Me._ctlLabel_509.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_509.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_509.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_509.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_509, CType(509, Short))
        Me._ctlLabel_509.Location = New System.Drawing.Point(144, 892)
        Me._ctlLabel_509.Name = "_ctlLabel_509"
        Me._ctlLabel_509.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_509.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_509.TabIndex = 525
        '_ctlLabel_510
        Me._ctlLabel_510.AutoSize = True
        Me._ctlLabel_510.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_510.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_510.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_510.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_510, CType(510, Short))
        Me._ctlLabel_510.Location = New System.Drawing.Point(183, 892)
        Me._ctlLabel_510.Name = "_ctlLabel_510"
        Me._ctlLabel_510.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_510.Size = New System.Drawing.Size(35, 10)
        Me._ctlLabel_510.TabIndex = 526
        Me._ctlLabel_510.Text = "RATING"
        '_ctlLabel_511
        Me._ctlLabel_511.AutoSize = True
        Me._ctlLabel_511.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_511.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_511.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_511.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_511, CType(511, Short))
        Me._ctlLabel_511.Location = New System.Drawing.Point(279, 892)
        Me._ctlLabel_511.Name = "_ctlLabel_511"
        Me._ctlLabel_511.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_511.Size = New System.Drawing.Size(77, 10)
        Me._ctlLabel_511.TabIndex = 527
        Me._ctlLabel_511.Text = "OCCUPIED DAILY ?"
        '_ctlLabel_512
        Me._ctlLabel_512.AutoSize = True
        Me._ctlLabel_512.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_512.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_512.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_512.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_512, CType(512, Short))
        Me._ctlLabel_512.Location = New System.Drawing.Point(322, 892)
        Me._ctlLabel_512.Name = "_ctlLabel_512"
        Me._ctlLabel_512.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_512.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_512.TabIndex = 528
        '_ctlLabel_513
        Me._ctlLabel_513.AutoSize = True
        Me._ctlLabel_513.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_513.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_513.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_513.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_513, CType(513, Short))
        Me._ctlLabel_513.Location = New System.Drawing.Point(345, 892)
        Me._ctlLabel_513.Name = "_ctlLabel_513"
        Me._ctlLabel_513.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_513.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_513.TabIndex = 529
        '_ctlLabel_514
        Me._ctlLabel_514.AutoSize = True
        Me._ctlLabel_514.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_514.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_514.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_514.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_514, CType(514, Short))
        Me._ctlLabel_514.Location = New System.Drawing.Point(367, 891)
        Me._ctlLabel_514.Name = "_ctlLabel_514"
        Me._ctlLabel_514.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_514.Size = New System.Drawing.Size(28, 10)
        Me._ctlLabel_514.TabIndex = 530
        Me._ctlLabel_514.Text = "# WKS"
        '_ctlLabel_515
        Me._ctlLabel_515.AutoSize = True
        Me._ctlLabel_515.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_515.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_515.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_515.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_515, CType(515, Short))
        Me._ctlLabel_515.Location = New System.Drawing.Point(375, 891)
        Me._ctlLabel_515.Name = "_ctlLabel_515"
        Me._ctlLabel_515.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_515.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_515.TabIndex = 531
        '_ctlLabel_516
        Me._ctlLabel_516.AutoSize = True
        Me._ctlLabel_516.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_516.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_516.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_516.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_516, CType(516, Short))
        Me._ctlLabel_516.Location = New System.Drawing.Point(404, 892)
        Me._ctlLabel_516.Name = "_ctlLabel_516"
        Me._ctlLabel_516.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_516.Size = New System.Drawing.Size(53, 10)
        Me._ctlLabel_516.TabIndex = 532
        Me._ctlLabel_516.Text = "WIND CLASS"
        '_ctlLabel_517
        Me._ctlLabel_517.AutoSize = True
        Me._ctlLabel_517.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_517.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_517.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_517.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_517, CType(517, Short))
        Me._ctlLabel_517.Location = New System.Drawing.Point(428, 892)
        Me._ctlLabel_517.Name = "_ctlLabel_517"
        Me._ctlLabel_517.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_517.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_517.TabIndex = 533
        '_ctlLabel_518
        Me._ctlLabel_518.AutoSize = True
        Me._ctlLabel_518.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_518.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_518.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_518.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_518, CType(518, Short))
        Me._ctlLabel_518.Location = New System.Drawing.Point(491, 891)
        Me._ctlLabel_518.Name = "_ctlLabel_518"
        Me._ctlLabel_518.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_518.Size = New System.Drawing.Size(29, 10)
        Me._ctlLabel_518.TabIndex = 534
        Me._ctlLabel_518.Text = "SEMI -"
        '_ctlLabel_519
        Me._ctlLabel_519.AutoSize = True
        Me._ctlLabel_519.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_519.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_519.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_519.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_519, CType(519, Short))
        Me._ctlLabel_519.Location = New System.Drawing.Point(510, 891)
        Me._ctlLabel_519.Name = "_ctlLabel_519"
        Me._ctlLabel_519.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_519.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_519.TabIndex = 535
        '_ctlLabel_520
        Me._ctlLabel_520.AutoSize = True
        Me._ctlLabel_520.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_520.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_520.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_520.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_520, CType(520, Short))
        Me._ctlLabel_520.Location = New System.Drawing.Point(644, 892)
        Me._ctlLabel_520.Name = "_ctlLabel_520"
        Me._ctlLabel_520.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_520.Size = New System.Drawing.Size(58, 10)
        Me._ctlLabel_520.TabIndex = 538
        Me._ctlLabel_520.Text = "FOUNDATION"
        '_ctlLabel_521
        Me._ctlLabel_521.AutoSize = True
        Me._ctlLabel_521.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_521.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_521.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_521.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_521, CType(521, Short))
        Me._ctlLabel_521.Location = New System.Drawing.Point(14, 898)
        Me._ctlLabel_521.Name = "_ctlLabel_521"
        Me._ctlLabel_521.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_521.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_521.TabIndex = 539
        Me._ctlLabel_521.Text = "GRADE"
        '_ctlLabel_522
        Me._ctlLabel_522.AutoSize = True
        Me._ctlLabel_522.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_522.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_522.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_522.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_522, CType(522, Short))
        Me._ctlLabel_522.Location = New System.Drawing.Point(365, 899)
        Me._ctlLabel_522.Name = "_ctlLabel_522"
        Me._ctlLabel_522.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_522.Size = New System.Drawing.Size(38, 10)
        Me._ctlLabel_522.TabIndex = 540
        Me._ctlLabel_522.Text = "RENTED"
        '_ctlLabel_523
        Me._ctlLabel_523.AutoSize = True
        Me._ctlLabel_523.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_523.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_523.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_523.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_523, CType(523, Short))
        Me._ctlLabel_523.Location = New System.Drawing.Point(491, 899)
        Me._ctlLabel_523.Name = "_ctlLabel_523"
        Me._ctlLabel_523.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_523.Size = New System.Drawing.Size(45, 10)
        Me._ctlLabel_523.TabIndex = 541
        Me._ctlLabel_523.Text = "RESISTIVE"
        '_ctlLabel_524
        Me._ctlLabel_524.AutoSize = True
        Me._ctlLabel_524.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_524.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_524.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_524.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_524, CType(524, Short))
        Me._ctlLabel_524.Location = New System.Drawing.Point(731, 896)
        Me._ctlLabel_524.Name = "_ctlLabel_524"
        Me._ctlLabel_524.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_524.Size = New System.Drawing.Size(37, 10)
        Me._ctlLabel_524.TabIndex = 542
        Me._ctlLabel_524.Text = "CLOSED"
        '_ctlLabel_525
        Me._ctlLabel_525.AutoSize = True
        Me._ctlLabel_525.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_525.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_525.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_525.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_525, CType(525, Short))
        Me._ctlLabel_525.Location = New System.Drawing.Point(72, 914)
        Me._ctlLabel_525.Name = "_ctlLabel_525"
        Me._ctlLabel_525.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_525.Size = New System.Drawing.Size(20, 10)
        Me._ctlLabel_525.TabIndex = 543
        Me._ctlLabel_525.Text = "YES"
        '_ctlLabel_526
        Me._ctlLabel_526.AutoSize = True
        Me._ctlLabel_526.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_526.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_526.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_526.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_526, CType(526, Short))
        Me._ctlLabel_526.Location = New System.Drawing.Point(104, 914)
        Me._ctlLabel_526.Name = "_ctlLabel_526"
        Me._ctlLabel_526.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_526.Size = New System.Drawing.Size(17, 10)
        Me._ctlLabel_526.TabIndex = 544
        Me._ctlLabel_526.Text = "NO"
        '_ctlLabel_527
        Me._ctlLabel_527.AutoSize = True
        Me._ctlLabel_527.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_527.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_527.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_527.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_527, CType(527, Short))
        Me._ctlLabel_527.Location = New System.Drawing.Point(199, 912)
        Me._ctlLabel_527.Name = "_ctlLabel_527"
        Me._ctlLabel_527.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_527.Size = New System.Drawing.Size(30, 10)
        Me._ctlLabel_527.TabIndex = 545
        Me._ctlLabel_527.Text = "CLASS"
        '_ctlLabel_528
        Me._ctlLabel_528.AutoSize = True
        Me._ctlLabel_528.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_528.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_528.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_528.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_528, CType(528, Short))
        Me._ctlLabel_528.Location = New System.Drawing.Point(250, 912)
        Me._ctlLabel_528.Name = "_ctlLabel_528"
        Me._ctlLabel_528.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_528.Size = New System.Drawing.Size(26, 10)
        Me._ctlLabel_528.TabIndex = 546
        Me._ctlLabel_528.Text = "SPEC"
        '_ctlLabel_529
        Me._ctlLabel_529.AutoSize = True
        Me._ctlLabel_529.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_529.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_529.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_529.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_529, CType(529, Short))
        Me._ctlLabel_529.Location = New System.Drawing.Point(301, 912)
        Me._ctlLabel_529.Name = "_ctlLabel_529"
        Me._ctlLabel_529.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_529.Size = New System.Drawing.Size(20, 10)
        Me._ctlLabel_529.TabIndex = 547
        Me._ctlLabel_529.Text = "YES"
        '_ctlLabel_530
        Me._ctlLabel_530.AutoSize = True
        Me._ctlLabel_530.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_530.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_530.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_530.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_530, CType(530, Short))
        Me._ctlLabel_530.Location = New System.Drawing.Point(345, 912)
        Me._ctlLabel_530.Name = "_ctlLabel_530"
        Me._ctlLabel_530.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_530.Size = New System.Drawing.Size(17, 10)
        Me._ctlLabel_530.TabIndex = 548
        Me._ctlLabel_530.Text = "NO"
        '_ctlLabel_531
        Me._ctlLabel_531.AutoSize = True
        Me._ctlLabel_531.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_531.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_531.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_531.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_531, CType(531, Short))
        Me._ctlLabel_531.Location = New System.Drawing.Point(423, 912)
        Me._ctlLabel_531.Name = "_ctlLabel_531"
        Me._ctlLabel_531.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_531.Size = New System.Drawing.Size(45, 10)
        Me._ctlLabel_531.TabIndex = 549
        Me._ctlLabel_531.Text = "RESISTIVE"
        '_ctlLabel_532
        Me._ctlLabel_532.AutoSize = True
        Me._ctlLabel_532.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_532.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_532.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_532.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_532, CType(532, Short))
        Me._ctlLabel_532.Location = New System.Drawing.Point(491, 912)
        Me._ctlLabel_532.Name = "_ctlLabel_532"
        Me._ctlLabel_532.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_532.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_532.TabIndex = 550
        Me._ctlLabel_532.Text = "OTHER"
        '_ctlLabel_533
        Me._ctlLabel_533.AutoSize = True
        Me._ctlLabel_533.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_533.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_533.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_533.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_533, CType(533, Short))
        Me._ctlLabel_533.Location = New System.Drawing.Point(673, 912)
        Me._ctlLabel_533.Name = "_ctlLabel_533"
        Me._ctlLabel_533.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_533.Size = New System.Drawing.Size(27, 10)
        Me._ctlLabel_533.TabIndex = 551
        Me._ctlLabel_533.Text = "OPEN"
        '_ctlLabel_534
        Me._ctlLabel_534.AutoSize = True
        Me._ctlLabel_534.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_534.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_534.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_534.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_534, CType(534, Short))
        Me._ctlLabel_534.Location = New System.Drawing.Point(731, 912)
        Me._ctlLabel_534.Name = "_ctlLabel_534"
        Me._ctlLabel_534.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_534.Size = New System.Drawing.Size(28, 10)
        Me._ctlLabel_534.TabIndex = 552
        Me._ctlLabel_534.Text = "NONE"
        '_ctlLabel_535
        Me._ctlLabel_535.AutoSize = True
        Me._ctlLabel_535.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_535.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_535.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_535.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_535, CType(535, Short))
        Me._ctlLabel_535.Location = New System.Drawing.Point(6, 925)
        Me._ctlLabel_535.Name = "_ctlLabel_535"
        Me._ctlLabel_535.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_535.Size = New System.Drawing.Size(73, 10)
        Me._ctlLabel_535.TabIndex = 553
        Me._ctlLabel_535.Text = "IF REPLACEMENT"
        '_ctlLabel_536
        Me._ctlLabel_536.AutoSize = True
        Me._ctlLabel_536.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_536.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_536.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_536.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_536, CType(536, Short))
        Me._ctlLabel_536.Location = New System.Drawing.Point(15, 925)
        Me._ctlLabel_536.Name = "_ctlLabel_536"
        Me._ctlLabel_536.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_536.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_536.TabIndex = 554
        '_ctlLabel_537
        Me._ctlLabel_537.AutoSize = True
        Me._ctlLabel_537.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_537.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_537.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_537.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_537, CType(537, Short))
        Me._ctlLabel_537.Location = New System.Drawing.Point(77, 925)
        Me._ctlLabel_537.Name = "_ctlLabel_537"
        Me._ctlLabel_537.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_537.Size = New System.Drawing.Size(64, 10)
        Me._ctlLabel_537.TabIndex = 555
        Me._ctlLabel_537.Text = "COST APPLIES :"
        '_ctlLabel_538
        Me._ctlLabel_538.AutoSize = True
        Me._ctlLabel_538.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_538.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_538.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_538.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_538, CType(538, Short))
        Me._ctlLabel_538.Location = New System.Drawing.Point(98, 925)
        Me._ctlLabel_538.Name = "_ctlLabel_538"
        Me._ctlLabel_538.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_538.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_538.TabIndex = 556
        '_ctlLabel_539
        Me._ctlLabel_539.AutoSize = True
        Me._ctlLabel_539.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_539.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_539.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_539.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_539, CType(539, Short))
        Me._ctlLabel_539.Location = New System.Drawing.Point(128, 925)
        Me._ctlLabel_539.Name = "_ctlLabel_539"
        Me._ctlLabel_539.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_539.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_539.TabIndex = 557
        '_ctlLabel_540
        Me._ctlLabel_540.AutoSize = True
        Me._ctlLabel_540.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_540.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_540.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_540.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_540, CType(540, Short))
        Me._ctlLabel_540.Location = New System.Drawing.Point(349, 925)
        Me._ctlLabel_540.Name = "_ctlLabel_540"
        Me._ctlLabel_540.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_540.Size = New System.Drawing.Size(72, 10)
        Me._ctlLabel_540.TabIndex = 558
        Me._ctlLabel_540.Text = "RATING CREDITS"
        '_ctlLabel_541
        Me._ctlLabel_541.AutoSize = True
        Me._ctlLabel_541.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_541.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_541.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_541.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_541, CType(541, Short))
        Me._ctlLabel_541.Location = New System.Drawing.Point(381, 925)
        Me._ctlLabel_541.Name = "_ctlLabel_541"
        Me._ctlLabel_541.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_541.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_541.TabIndex = 559
        '_ctlLabel_542
        Me._ctlLabel_542.AutoSize = True
        Me._ctlLabel_542.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_542.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_542.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_542.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_542, CType(542, Short))
        Me._ctlLabel_542.Location = New System.Drawing.Point(481, 923)
        Me._ctlLabel_542.Name = "_ctlLabel_542"
        Me._ctlLabel_542.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_542.Size = New System.Drawing.Size(40, 10)
        Me._ctlLabel_542.TabIndex = 560
        Me._ctlLabel_542.Text = "MANNED"
        '_ctlLabel_543
        Me._ctlLabel_543.AutoSize = True
        Me._ctlLabel_543.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_543.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_543.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_543.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_543, CType(543, Short))
        Me._ctlLabel_543.Location = New System.Drawing.Point(626, 925)
        Me._ctlLabel_543.Name = "_ctlLabel_543"
        Me._ctlLabel_543.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_543.Size = New System.Drawing.Size(53, 10)
        Me._ctlLabel_543.TabIndex = 561
        Me._ctlLabel_543.Text = "FIREPLACES"
        '_ctlLabel_544
        Me._ctlLabel_544.AutoSize = True
        Me._ctlLabel_544.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_544.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_544.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_544.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_544, CType(544, Short))
        Me._ctlLabel_544.Location = New System.Drawing.Point(140, 929)
        Me._ctlLabel_544.Name = "_ctlLabel_544"
        Me._ctlLabel_544.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_544.Size = New System.Drawing.Size(34, 10)
        Me._ctlLabel_544.TabIndex = 562
        Me._ctlLabel_544.Text = "ACORD"
        '_ctlLabel_545
        Me._ctlLabel_545.AutoSize = True
        Me._ctlLabel_545.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_545.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_545.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_545.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_545, CType(545, Short))
        Me._ctlLabel_545.Location = New System.Drawing.Point(198, 929)
        Me._ctlLabel_545.Name = "_ctlLabel_545"
        Me._ctlLabel_545.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_545.Size = New System.Drawing.Size(13, 10)
        Me._ctlLabel_545.TabIndex = 563
        Me._ctlLabel_545.Text = "40"
        '_ctlLabel_546
        Me._ctlLabel_546.AutoSize = True
        Me._ctlLabel_546.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_546.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_546.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_546.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_546, CType(546, Short))
        Me._ctlLabel_546.Location = New System.Drawing.Point(227, 929)
        Me._ctlLabel_546.Name = "_ctlLabel_546"
        Me._ctlLabel_546.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_546.Size = New System.Drawing.Size(13, 10)
        Me._ctlLabel_546.TabIndex = 564
        Me._ctlLabel_546.Text = "41"
        '_ctlLabel_547
        Me._ctlLabel_547.AutoSize = True
        Me._ctlLabel_547.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_547.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_547.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_547.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_547, CType(547, Short))
        Me._ctlLabel_547.Location = New System.Drawing.Point(255, 929)
        Me._ctlLabel_547.Name = "_ctlLabel_547"
        Me._ctlLabel_547.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_547.Size = New System.Drawing.Size(58, 10)
        Me._ctlLabel_547.TabIndex = 565
        Me._ctlLabel_547.Text = "42 ATTACHED"
        '_ctlLabel_548
        Me._ctlLabel_548.AutoSize = True
        Me._ctlLabel_548.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_548.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_548.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_548.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_548, CType(548, Short))
        Me._ctlLabel_548.Location = New System.Drawing.Point(275, 929)
        Me._ctlLabel_548.Name = "_ctlLabel_548"
        Me._ctlLabel_548.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_548.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_548.TabIndex = 566
        '_ctlLabel_549
        Me._ctlLabel_549.AutoSize = True
        Me._ctlLabel_549.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_549.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_549.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_549.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_549, CType(549, Short))
        Me._ctlLabel_549.Location = New System.Drawing.Point(481, 931)
        Me._ctlLabel_549.Name = "_ctlLabel_549"
        Me._ctlLabel_549.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_549.Size = New System.Drawing.Size(45, 10)
        Me._ctlLabel_549.TabIndex = 567
        Me._ctlLabel_549.Text = "SECURITY"
        '_ctlLabel_550
        Me._ctlLabel_550.AutoSize = True
        Me._ctlLabel_550.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_550.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_550.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_550.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_550, CType(550, Short))
        Me._ctlLabel_550.Location = New System.Drawing.Point(37, 940)
        Me._ctlLabel_550.Name = "_ctlLabel_550"
        Me._ctlLabel_550.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_550.Size = New System.Drawing.Size(48, 10)
        Me._ctlLabel_550.TabIndex = 568
        Me._ctlLabel_550.Text = "BASEMENT"
        '_ctlLabel_551
        Me._ctlLabel_551.AutoSize = True
        Me._ctlLabel_551.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_551.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_551.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_551.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_551, CType(551, Short))
        Me._ctlLabel_551.Location = New System.Drawing.Point(157, 940)
        Me._ctlLabel_551.Name = "_ctlLabel_551"
        Me._ctlLabel_551.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_551.Size = New System.Drawing.Size(38, 10)
        Me._ctlLabel_551.TabIndex = 569
        Me._ctlLabel_551.Text = "GARAGE"
        '_ctlLabel_552
        Me._ctlLabel_552.AutoSize = True
        Me._ctlLabel_552.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_552.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_552.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_552.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_552, CType(552, Short))
        Me._ctlLabel_552.Location = New System.Drawing.Point(265, 940)
        Me._ctlLabel_552.Name = "_ctlLabel_552"
        Me._ctlLabel_552.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_552.Size = New System.Drawing.Size(53, 10)
        Me._ctlLabel_552.TabIndex = 570
        Me._ctlLabel_552.Text = "BREEZEWAY"
        '_ctlLabel_553
        Me._ctlLabel_553.AutoSize = True
        Me._ctlLabel_553.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_553.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_553.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_553.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_553, CType(553, Short))
        Me._ctlLabel_553.Location = New System.Drawing.Point(375, 938)
        Me._ctlLabel_553.Name = "_ctlLabel_553"
        Me._ctlLabel_553.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_553.Size = New System.Drawing.Size(64, 10)
        Me._ctlLabel_553.TabIndex = 571
        Me._ctlLabel_553.Text = "NON - SMOKER"
        '_ctlLabel_554
        Me._ctlLabel_554.AutoSize = True
        Me._ctlLabel_554.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_554.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_554.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_554.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_554, CType(554, Short))
        Me._ctlLabel_554.Location = New System.Drawing.Point(393, 938)
        Me._ctlLabel_554.Name = "_ctlLabel_554"
        Me._ctlLabel_554.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_554.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_554.TabIndex = 572
        '_ctlLabel_555
        Me._ctlLabel_555.AutoSize = True
        Me._ctlLabel_555.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_555.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_555.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_555.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_555, CType(555, Short))
        Me._ctlLabel_555.Location = New System.Drawing.Point(396, 938)
        Me._ctlLabel_555.Name = "_ctlLabel_555"
        Me._ctlLabel_555.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_555.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_555.TabIndex = 573
        '_ctlLabel_556
        Me._ctlLabel_556.AutoSize = True
        Me._ctlLabel_556.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_556.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_556.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_556.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_556, CType(556, Short))
        Me._ctlLabel_556.Location = New System.Drawing.Point(481, 942)
        Me._ctlLabel_556.Name = "_ctlLabel_556"
        Me._ctlLabel_556.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_556.Size = New System.Drawing.Size(76, 10)
        Me._ctlLabel_556.TabIndex = 574
        Me._ctlLabel_556.Text = "OFF PREM. THEFT"
        '_ctlLabel_557
        Me._ctlLabel_557.AutoSize = True
        Me._ctlLabel_557.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_557.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_557.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_557.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_557, CType(557, Short))
        Me._ctlLabel_557.Location = New System.Drawing.Point(499, 942)
        Me._ctlLabel_557.Name = "_ctlLabel_557"
        Me._ctlLabel_557.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_557.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_557.TabIndex = 575
        '_ctlLabel_558
        Me._ctlLabel_558.AutoSize = True
        Me._ctlLabel_558.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_558.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_558.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_558.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_558, CType(558, Short))
        Me._ctlLabel_558.Location = New System.Drawing.Point(654, 938)
        Me._ctlLabel_558.Name = "_ctlLabel_558"
        Me._ctlLabel_558.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_558.Size = New System.Drawing.Size(47, 10)
        Me._ctlLabel_558.TabIndex = 576
        Me._ctlLabel_558.Text = "CHIMNEYS"
        '_ctlLabel_559
        Me._ctlLabel_559.AutoSize = True
        Me._ctlLabel_559.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_559.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_559.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_559.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_559, CType(559, Short))
        Me._ctlLabel_559.Location = New System.Drawing.Point(730, 938)
        Me._ctlLabel_559.Name = "_ctlLabel_559"
        Me._ctlLabel_559.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_559.Size = New System.Drawing.Size(43, 10)
        Me._ctlLabel_559.TabIndex = 577
        Me._ctlLabel_559.Text = "PRE - FAB"
        '_ctlLabel_560
        Me._ctlLabel_560.AutoSize = True
        Me._ctlLabel_560.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_560.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_560.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_560.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_560, CType(560, Short))
        Me._ctlLabel_560.Location = New System.Drawing.Point(745, 938)
        Me._ctlLabel_560.Name = "_ctlLabel_560"
        Me._ctlLabel_560.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_560.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_560.TabIndex = 578
        '_ctlLabel_561
        Me._ctlLabel_561.AutoSize = True
        Me._ctlLabel_561.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_561.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_561.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_561.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_561, CType(561, Short))
        Me._ctlLabel_561.Location = New System.Drawing.Point(748, 938)
        Me._ctlLabel_561.Name = "_ctlLabel_561"
        Me._ctlLabel_561.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_561.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_561.TabIndex = 579
        '_ctlLabel_562
        Me._ctlLabel_562.AutoSize = True
        Me._ctlLabel_562.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_562.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_562.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_562.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_562, CType(562, Short))
        Me._ctlLabel_562.Location = New System.Drawing.Point(375, 952)
        Me._ctlLabel_562.Name = "_ctlLabel_562"
        Me._ctlLabel_562.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_562.Size = New System.Drawing.Size(48, 10)
        Me._ctlLabel_562.TabIndex = 580
        Me._ctlLabel_562.Text = "LIGHTNING"
        '_ctlLabel_563
        Me._ctlLabel_563.AutoSize = True
        Me._ctlLabel_563.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_563.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_563.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_563.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_563, CType(563, Short))
        Me._ctlLabel_563.Location = New System.Drawing.Point(481, 950)
        Me._ctlLabel_563.Name = "_ctlLabel_563"
        Me._ctlLabel_563.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_563.Size = New System.Drawing.Size(50, 10)
        Me._ctlLabel_563.TabIndex = 581
        Me._ctlLabel_563.Text = "EXCLUSION"
        '_ctlLabel_564
        Me._ctlLabel_564.AutoSize = True
        Me._ctlLabel_564.BackColor = Global.System.Drawing.Color.White
        Me._ctlLabel_564.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me._ctlLabel_564.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_564.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
