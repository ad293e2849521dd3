Partial Class frmAddInterest
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Me._ctlLabel_286.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_286.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_286.TabIndex = 451
        Me._ctlLabel_287.AutoSize = True
        Me._ctlLabel_287.BackColor = System.Drawing.Color.White
        Me._ctlLabel_287.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_287.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_287.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_287, CType(287, Short))
        Me._ctlLabel_287.Location = New System.Drawing.Point(685, 811)
        Me._ctlLabel_287.Name = "_ctlLabel_287"
        Me._ctlLabel_287.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_287.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_287.TabIndex = 452
        Me._ctlLabel_288.AutoSize = True
        Me._ctlLabel_288.BackColor = System.Drawing.Color.White
        Me._ctlLabel_288.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_288.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_288.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_288, CType(288, Short))
        Me._ctlLabel_288.Location = New System.Drawing.Point(30, 827)
        Me._ctlLabel_288.Name = "_ctlLabel_288"
        Me._ctlLabel_288.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_288.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_288.TabIndex = 453
        Me._ctlLabel_288.Text = "LIENHOLDER"
        Me._ctlLabel_289.AutoSize = True
        Me._ctlLabel_289.BackColor = System.Drawing.Color.White
        Me._ctlLabel_289.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_289.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_289.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_289, CType(289, Short))
        Me._ctlLabel_289.Location = New System.Drawing.Point(582, 824)
        Me._ctlLabel_289.Name = "_ctlLabel_289"
        Me._ctlLabel_289.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_289.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_289.TabIndex = 454
        Me._ctlLabel_289.Text = "OTHER"
        Me._ctlLabel_290.AutoSize = True
        Me._ctlLabel_290.BackColor = System.Drawing.Color.White
        Me._ctlLabel_290.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_290.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_290.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_290, CType(290, Short))
        Me._ctlLabel_290.Location = New System.Drawing.Point(30, 844)
        Me._ctlLabel_290.Name = "_ctlLabel_290"
        Me._ctlLabel_290.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_290.Size = New System.Drawing.Size(92, 10)
        Me._ctlLabel_290.TabIndex = 455
        Me._ctlLabel_290.Text = "EMPLOYEE AS LESSOR"
        Me._ctlLabel_291.AutoSize = True
        Me._ctlLabel_291.BackColor = System.Drawing.Color.White
        Me._ctlLabel_291.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_291.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_291.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_291, CType(291, Short))
        Me._ctlLabel_291.Location = New System.Drawing.Point(76, 844)
        Me._ctlLabel_291.Name = "_ctlLabel_291"
        Me._ctlLabel_291.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_291.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_291.TabIndex = 456
        Me._ctlLabel_292.AutoSize = True
        Me._ctlLabel_292.BackColor = System.Drawing.Color.White
        Me._ctlLabel_292.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_292.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_292.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_292, CType(292, Short))
        Me._ctlLabel_292.Location = New System.Drawing.Point(89, 844)
        Me._ctlLabel_292.Name = "_ctlLabel_292"
        Me._ctlLabel_292.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_292.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_292.TabIndex = 457
        Me._ctlLabel_293.AutoSize = True
        Me._ctlLabel_293.BackColor = System.Drawing.Color.White
        Me._ctlLabel_293.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_293.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_293.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_293, CType(293, Short))
        Me._ctlLabel_293.Location = New System.Drawing.Point(145, 859)
        Me._ctlLabel_293.Name = "_ctlLabel_293"
        Me._ctlLabel_293.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_293.Size = New System.Drawing.Size(82, 10)
        Me._ctlLabel_293.TabIndex = 458
        Me._ctlLabel_293.Text = "ITEM DESCRIPTION:"
        Me._ctlLabel_294.AutoSize = True
        Me._ctlLabel_294.BackColor = System.Drawing.Color.White
        Me._ctlLabel_294.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_294.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_294.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_294, CType(294, Short))
        Me._ctlLabel_294.Location = New System.Drawing.Point(166, 859)
        Me._ctlLabel_294.Name = "_ctlLabel_294"
        Me._ctlLabel_294.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_294.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_294.TabIndex = 459
        Me._ctlLabel_295.AutoSize = True
        Me._ctlLabel_295.BackColor = System.Drawing.Color.White
        Me._ctlLabel_295.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_295.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_295.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_295, CType(295, Short))
        Me._ctlLabel_295.Location = New System.Drawing.Point(218, 859)
        Me._ctlLabel_295.Name = "_ctlLabel_295"
        Me._ctlLabel_295.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_295.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_295.TabIndex = 460
        Me._ctlLabel_296.AutoSize = True
        Me._ctlLabel_296.BackColor = System.Drawing.Color.White
        Me._ctlLabel_296.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_296.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_296.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_296, CType(296, Short))
        Me._ctlLabel_296.Location = New System.Drawing.Point(6, 875)
        Me._ctlLabel_296.Name = "_ctlLabel_296"
        Me._ctlLabel_296.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_296.Size = New System.Drawing.Size(44, 10)
        Me._ctlLabel_296.TabIndex = 461
        Me._ctlLabel_296.Text = "INTEREST"
        Me._ctlLabel_297.AutoSize = True
        Me._ctlLabel_297.BackColor = System.Drawing.Color.White
        Me._ctlLabel_297.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_297.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_297.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_297, CType(297, Short))
        Me._ctlLabel_297.Location = New System.Drawing.Point(83, 875)
        Me._ctlLabel_297.Name = "_ctlLabel_297"
        Me._ctlLabel_297.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_297.Size = New System.Drawing.Size(29, 10)
        Me._ctlLabel_297.TabIndex = 462
        Me._ctlLabel_297.Text = "RANK:"
        Me._ctlLabel_298.AutoSize = True
        Me._ctlLabel_298.BackColor = System.Drawing.Color.White
        Me._ctlLabel_298.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_298.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_298.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_298, CType(298, Short))
        Me._ctlLabel_298.Location = New System.Drawing.Point(104, 875)
        Me._ctlLabel_298.Name = "_ctlLabel_298"
        Me._ctlLabel_298.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_298.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_298.TabIndex = 463
        Me._ctlLabel_299.AutoSize = True
        Me._ctlLabel_299.BackColor = System.Drawing.Color.White
        Me._ctlLabel_299.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_299.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_299.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_299, CType(299, Short))
        Me._ctlLabel_299.Location = New System.Drawing.Point(145, 875)
        Me._ctlLabel_299.Name = "_ctlLabel_299"
        Me._ctlLabel_299.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_299.Size = New System.Drawing.Size(87, 10)
        Me._ctlLabel_299.TabIndex = 464
        Me._ctlLabel_299.Text = "NAME AND ADDRESS"
        Me._ctlLabel_300.AutoSize = True
        Me._ctlLabel_300.BackColor = System.Drawing.Color.White
        Me._ctlLabel_300.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_300.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_300, CType(300, Short))
        Me._ctlLabel_300.Location = New System.Drawing.Point(171, 875)
        Me._ctlLabel_300.Name = "_ctlLabel_300"
        Me._ctlLabel_300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_300.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_300.TabIndex = 465
        Me._ctlLabel_301.AutoSize = True
        Me._ctlLabel_301.BackColor = System.Drawing.Color.White
        Me._ctlLabel_301.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_301.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_301.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_301, CType(301, Short))
        Me._ctlLabel_301.Location = New System.Drawing.Point(190, 875)
        Me._ctlLabel_301.Name = "_ctlLabel_301"
        Me._ctlLabel_301.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_301.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_301.TabIndex = 466
        Me._ctlLabel_302.AutoSize = True
        Me._ctlLabel_302.BackColor = System.Drawing.Color.White
        Me._ctlLabel_302.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_302.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_302.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_302, CType(302, Short))
        Me._ctlLabel_302.Location = New System.Drawing.Point(246, 875)
        Me._ctlLabel_302.Name = "_ctlLabel_302"
        Me._ctlLabel_302.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_302.Size = New System.Drawing.Size(56, 10)
        Me._ctlLabel_302.TabIndex = 467
        Me._ctlLabel_302.Text = "REFERENCE:"
        Me._ctlLabel_303.AutoSize = True
        Me._ctlLabel_303.BackColor = System.Drawing.Color.White
        Me._ctlLabel_303.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_303.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_303.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_303, CType(303, Short))
        Me._ctlLabel_303.Location = New System.Drawing.Point(292, 875)
        Me._ctlLabel_303.Name = "_ctlLabel_303"
        Me._ctlLabel_303.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_303.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_303.TabIndex = 468
        Me._ctlLabel_304.AutoSize = True
        Me._ctlLabel_304.BackColor = System.Drawing.Color.White
        Me._ctlLabel_304.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_304.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_304.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_304, CType(304, Short))
        Me._ctlLabel_304.Location = New System.Drawing.Point(297, 875)
        Me._ctlLabel_304.Name = "_ctlLabel_304"
        Me._ctlLabel_304.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_304.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_304.TabIndex = 469
        Me._ctlLabel_305.AutoSize = True
        Me._ctlLabel_305.BackColor = System.Drawing.Color.White
        Me._ctlLabel_305.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_305.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_305.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_305, CType(305, Short))
        Me._ctlLabel_305.Location = New System.Drawing.Point(471, 875)
        Me._ctlLabel_305.Name = "_ctlLabel_305"
        Me._ctlLabel_305.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_305.Size = New System.Drawing.Size(101, 10)
        Me._ctlLabel_305.TabIndex = 470
        Me._ctlLabel_305.Text = "CERTIFICATE REQUIRED"
        Me._ctlLabel_306.AutoSize = True
        Me._ctlLabel_306.BackColor = System.Drawing.Color.White
        Me._ctlLabel_306.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_306.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_306.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_306, CType(306, Short))
        Me._ctlLabel_306.Location = New System.Drawing.Point(526, 875)
        Me._ctlLabel_306.Name = "_ctlLabel_306"
        Me._ctlLabel_306.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_306.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_306.TabIndex = 471
        Me._ctlLabel_307.AutoSize = True
        Me._ctlLabel_307.BackColor = System.Drawing.Color.White
        Me._ctlLabel_307.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_307.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_307.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_307, CType(307, Short))
        Me._ctlLabel_307.Location = New System.Drawing.Point(621, 875)
        Me._ctlLabel_307.Name = "_ctlLabel_307"
        Me._ctlLabel_307.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_307.Size = New System.Drawing.Size(112, 10)
        Me._ctlLabel_307.TabIndex = 472
        Me._ctlLabel_307.Text = "INTEREST IN ITEM NUMBER"
        Me._ctlLabel_308.AutoSize = True
        Me._ctlLabel_308.BackColor = System.Drawing.Color.White
        Me._ctlLabel_308.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_308.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_308.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_308, CType(308, Short))
        Me._ctlLabel_308.Location = New System.Drawing.Point(660, 875)
        Me._ctlLabel_308.Name = "_ctlLabel_308"
        Me._ctlLabel_308.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_308.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_308.TabIndex = 473
        Me._ctlLabel_309.AutoSize = True
        Me._ctlLabel_309.BackColor = System.Drawing.Color.White
        Me._ctlLabel_309.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_309.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_309.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_309, CType(309, Short))
        Me._ctlLabel_309.Location = New System.Drawing.Point(671, 875)
        Me._ctlLabel_309.Name = "_ctlLabel_309"
        Me._ctlLabel_309.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_309.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_309.TabIndex = 474
        Me._ctlLabel_310.AutoSize = True
        Me._ctlLabel_310.BackColor = System.Drawing.Color.White
        Me._ctlLabel_310.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_310.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_310.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_310, CType(310, Short))
        Me._ctlLabel_310.Location = New System.Drawing.Point(692, 875)
        Me._ctlLabel_310.Name = "_ctlLabel_310"
        Me._ctlLabel_310.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_310.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_310.TabIndex = 475
        Me._ctlLabel_311.AutoSize = True
        Me._ctlLabel_311.BackColor = System.Drawing.Color.White
        Me._ctlLabel_311.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_311.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_311.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_311, CType(311, Short))
        Me._ctlLabel_311.Location = New System.Drawing.Point(30, 892)
        Me._ctlLabel_311.Name = "_ctlLabel_311"
        Me._ctlLabel_311.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_311.Size = New System.Drawing.Size(90, 10)
        Me._ctlLabel_311.TabIndex = 476
        Me._ctlLabel_311.Text = "ADDITIONAL INSURED"
        Me._ctlLabel_312.AutoSize = True
        Me._ctlLabel_312.BackColor = System.Drawing.Color.White
        Me._ctlLabel_312.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_312.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_312.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_312, CType(312, Short))
        Me._ctlLabel_312.Location = New System.Drawing.Point(81, 892)
        Me._ctlLabel_312.Name = "_ctlLabel_312"
        Me._ctlLabel_312.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_312.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_312.TabIndex = 477
        Me._ctlLabel_313.AutoSize = True
        Me._ctlLabel_313.BackColor = System.Drawing.Color.White
        Me._ctlLabel_313.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_313.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_313.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_313, CType(313, Short))
        Me._ctlLabel_313.Location = New System.Drawing.Point(582, 892)
        Me._ctlLabel_313.Name = "_ctlLabel_313"
        Me._ctlLabel_313.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_313.Size = New System.Drawing.Size(47, 10)
        Me._ctlLabel_313.TabIndex = 478
        Me._ctlLabel_313.Text = "LOCATION:"
        Me._ctlLabel_314.AutoSize = True
        Me._ctlLabel_314.BackColor = System.Drawing.Color.White
        Me._ctlLabel_314.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_314.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_314.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_314, CType(314, Short))
        Me._ctlLabel_314.Location = New System.Drawing.Point(622, 892)
        Me._ctlLabel_314.Name = "_ctlLabel_314"
        Me._ctlLabel_314.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_314.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_314.TabIndex = 479
        Me._ctlLabel_315.AutoSize = True
        Me._ctlLabel_315.BackColor = System.Drawing.Color.White
        Me._ctlLabel_315.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_315.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_315.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_315, CType(315, Short))
        Me._ctlLabel_315.Location = New System.Drawing.Point(678, 892)
        Me._ctlLabel_315.Name = "_ctlLabel_315"
        Me._ctlLabel_315.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_315.Size = New System.Drawing.Size(44, 10)
        Me._ctlLabel_315.TabIndex = 480
        Me._ctlLabel_315.Text = "BUILDING:"
        Me._ctlLabel_316.AutoSize = True
        Me._ctlLabel_316.BackColor = System.Drawing.Color.White
        Me._ctlLabel_316.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_316.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_316.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_316, CType(316, Short))
        Me._ctlLabel_316.Location = New System.Drawing.Point(714, 892)
        Me._ctlLabel_316.Name = "_ctlLabel_316"
        Me._ctlLabel_316.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_316.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_316.TabIndex = 481
        Me._ctlLabel_317.AutoSize = True
        Me._ctlLabel_317.BackColor = System.Drawing.Color.White
        Me._ctlLabel_317.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_317.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_317.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_317, CType(317, Short))
        Me._ctlLabel_317.Location = New System.Drawing.Point(30, 907)
        Me._ctlLabel_317.Name = "_ctlLabel_317"
        Me._ctlLabel_317.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_317.Size = New System.Drawing.Size(52, 10)
        Me._ctlLabel_317.TabIndex = 482
        Me._ctlLabel_317.Text = "LOSS PAYEE"
        Me._ctlLabel_318.AutoSize = True
        Me._ctlLabel_318.BackColor = System.Drawing.Color.White
        Me._ctlLabel_318.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_318.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_318.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_318, CType(318, Short))
        Me._ctlLabel_318.Location = New System.Drawing.Point(53, 907)
        Me._ctlLabel_318.Name = "_ctlLabel_318"
        Me._ctlLabel_318.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_318.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_318.TabIndex = 483
        Me._ctlLabel_319.AutoSize = True
        Me._ctlLabel_319.BackColor = System.Drawing.Color.White
        Me._ctlLabel_319.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_319.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_319.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_319, CType(319, Short))
        Me._ctlLabel_319.Location = New System.Drawing.Point(582, 907)
        Me._ctlLabel_319.Name = "_ctlLabel_319"
        Me._ctlLabel_319.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_319.Size = New System.Drawing.Size(40, 10)
        Me._ctlLabel_319.TabIndex = 484
        Me._ctlLabel_319.Text = "VEHICLE:"
        Me._ctlLabel_320.AutoSize = True
        Me._ctlLabel_320.BackColor = System.Drawing.Color.White
        Me._ctlLabel_320.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_320.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_320.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_320, CType(320, Short))
        Me._ctlLabel_320.Location = New System.Drawing.Point(614, 907)
        Me._ctlLabel_320.Name = "_ctlLabel_320"
        Me._ctlLabel_320.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_320.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_320.TabIndex = 485
        Me._ctlLabel_321.AutoSize = True
        Me._ctlLabel_321.BackColor = System.Drawing.Color.White
        Me._ctlLabel_321.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_321.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_321.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_321, CType(321, Short))
        Me._ctlLabel_321.Location = New System.Drawing.Point(678, 907)
        Me._ctlLabel_321.Name = "_ctlLabel_321"
        Me._ctlLabel_321.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_321.Size = New System.Drawing.Size(28, 10)
        Me._ctlLabel_321.TabIndex = 486
        Me._ctlLabel_321.Text = "BOAT:"
        Me._ctlLabel_322.AutoSize = True
        Me._ctlLabel_322.BackColor = System.Drawing.Color.White
        Me._ctlLabel_322.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_322.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_322.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_322, CType(322, Short))
        Me._ctlLabel_322.Location = New System.Drawing.Point(699, 907)
        Me._ctlLabel_322.Name = "_ctlLabel_322"
        Me._ctlLabel_322.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_322.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_322.TabIndex = 487
        Me._ctlLabel_323.AutoSize = True
        Me._ctlLabel_323.BackColor = System.Drawing.Color.White
        Me._ctlLabel_323.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_323.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_323.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_323, CType(323, Short))
        Me._ctlLabel_323.Location = New System.Drawing.Point(30, 923)
        Me._ctlLabel_323.Name = "_ctlLabel_323"
        Me._ctlLabel_323.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_323.Size = New System.Drawing.Size(56, 10)
        Me._ctlLabel_323.TabIndex = 488
        Me._ctlLabel_323.Text = "MORTGAGEE"
        Me._ctlLabel_324.AutoSize = True
        Me._ctlLabel_324.BackColor = System.Drawing.Color.White
        Me._ctlLabel_324.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_324.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_324.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_324, CType(324, Short))
        Me._ctlLabel_324.Location = New System.Drawing.Point(582, 923)
        Me._ctlLabel_324.Name = "_ctlLabel_324"
        Me._ctlLabel_324.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_324.Size = New System.Drawing.Size(114, 10)
        Me._ctlLabel_324.TabIndex = 489
        Me._ctlLabel_324.Text = "SCHEDULED ITEM NUMBER:"
        Me._ctlLabel_325.AutoSize = True
        Me._ctlLabel_325.BackColor = System.Drawing.Color.White
        Me._ctlLabel_325.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_325.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_325.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_325, CType(325, Short))
        Me._ctlLabel_325.Location = New System.Drawing.Point(631, 923)
        Me._ctlLabel_325.Name = "_ctlLabel_325"
        Me._ctlLabel_325.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_325.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_325.TabIndex = 490
        Me._ctlLabel_326.AutoSize = True
        Me._ctlLabel_326.BackColor = System.Drawing.Color.White
        Me._ctlLabel_326.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_326.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_326.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_326, CType(326, Short))
        Me._ctlLabel_326.Location = New System.Drawing.Point(652, 923)
        Me._ctlLabel_326.Name = "_ctlLabel_326"
        Me._ctlLabel_326.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_326.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_326.TabIndex = 491
        Me._ctlLabel_327.AutoSize = True
        Me._ctlLabel_327.BackColor = System.Drawing.Color.White
        Me._ctlLabel_327.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_327.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_327.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_327, CType(327, Short))
        Me._ctlLabel_327.Location = New System.Drawing.Point(685, 923)
        Me._ctlLabel_327.Name = "_ctlLabel_327"
        Me._ctlLabel_327.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_327.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_327.TabIndex = 492
        Me._ctlLabel_328.AutoSize = True
        Me._ctlLabel_328.BackColor = System.Drawing.Color.White
        Me._ctlLabel_328.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_328.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_328.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_328, CType(328, Short))
        Me._ctlLabel_328.Location = New System.Drawing.Point(30, 940)
        Me._ctlLabel_328.Name = "_ctlLabel_328"
        Me._ctlLabel_328.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_328.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_328.TabIndex = 493
        Me._ctlLabel_328.Text = "LIENHOLDER"
        Me._ctlLabel_329.AutoSize = True
        Me._ctlLabel_329.BackColor = System.Drawing.Color.White
        Me._ctlLabel_329.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_329.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_329.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_329, CType(329, Short))
        Me._ctlLabel_329.Location = New System.Drawing.Point(582, 936)
        Me._ctlLabel_329.Name = "_ctlLabel_329"
        Me._ctlLabel_329.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_329.Size = New System.Drawing.Size(33, 10)
        Me._ctlLabel_329.TabIndex = 494
        Me._ctlLabel_329.Text = "OTHER"
        Me._ctlLabel_330.AutoSize = True
        Me._ctlLabel_330.BackColor = System.Drawing.Color.White
        Me._ctlLabel_330.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_330.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_330.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_330, CType(330, Short))
        Me._ctlLabel_330.Location = New System.Drawing.Point(30, 955)
        Me._ctlLabel_330.Name = "_ctlLabel_330"
        Me._ctlLabel_330.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_330.Size = New System.Drawing.Size(92, 10)
        Me._ctlLabel_330.TabIndex = 495
        Me._ctlLabel_330.Text = "EMPLOYEE AS LESSOR"
        Me._ctlLabel_331.AutoSize = True
        Me._ctlLabel_331.BackColor = System.Drawing.Color.White
        Me._ctlLabel_331.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_331.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_331.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_331, CType(331, Short))
        Me._ctlLabel_331.Location = New System.Drawing.Point(76, 955)
        Me._ctlLabel_331.Name = "_ctlLabel_331"
        Me._ctlLabel_331.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_331.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_331.TabIndex = 496
        Me._ctlLabel_332.AutoSize = True
        Me._ctlLabel_332.BackColor = System.Drawing.Color.White
        Me._ctlLabel_332.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_332.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_332.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_332, CType(332, Short))
        Me._ctlLabel_332.Location = New System.Drawing.Point(89, 955)
        Me._ctlLabel_332.Name = "_ctlLabel_332"
        Me._ctlLabel_332.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_332.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_332.TabIndex = 497
        Me._ctlLabel_333.AutoSize = True
        Me._ctlLabel_333.BackColor = System.Drawing.Color.White
        Me._ctlLabel_333.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_333.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_333.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_333, CType(333, Short))
        Me._ctlLabel_333.Location = New System.Drawing.Point(145, 971)
        Me._ctlLabel_333.Name = "_ctlLabel_333"
        Me._ctlLabel_333.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_333.Size = New System.Drawing.Size(82, 10)
        Me._ctlLabel_333.TabIndex = 498
        Me._ctlLabel_333.Text = "ITEM DESCRIPTION:"
        Me._ctlLabel_334.AutoSize = True
        Me._ctlLabel_334.BackColor = System.Drawing.Color.White
        Me._ctlLabel_334.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_334.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_334.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_334, CType(334, Short))
        Me._ctlLabel_334.Location = New System.Drawing.Point(166, 971)
        Me._ctlLabel_334.Name = "_ctlLabel_334"
        Me._ctlLabel_334.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_334.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_334.TabIndex = 499
        Me._ctlLabel_335.AutoSize = True
        Me._ctlLabel_335.BackColor = System.Drawing.Color.White
        Me._ctlLabel_335.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_335.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_335.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_335, CType(335, Short))
        Me._ctlLabel_335.Location = New System.Drawing.Point(218, 971)
        Me._ctlLabel_335.Name = "_ctlLabel_335"
        Me._ctlLabel_335.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_335.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_335.TabIndex = 500
        Me._ctlLabel_336.AutoSize = True
        Me._ctlLabel_336.BackColor = System.Drawing.Color.White
        Me._ctlLabel_336.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_336.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_336.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_336, CType(336, Short))
        Me._ctlLabel_336.Location = New System.Drawing.Point(6, 983)
        Me._ctlLabel_336.Name = "_ctlLabel_336"
        Me._ctlLabel_336.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_336.Size = New System.Drawing.Size(65, 15)
        Me._ctlLabel_336.TabIndex = 501
        Me._ctlLabel_336.Text = "ACORD 45"
        Me._ctlLabel_337.AutoSize = True
        Me._ctlLabel_337.BackColor = System.Drawing.Color.White
        Me._ctlLabel_337.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_337.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_337.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_337, CType(337, Short))
        Me._ctlLabel_337.Location = New System.Drawing.Point(51, 983)
        Me._ctlLabel_337.Name = "_ctlLabel_337"
        Me._ctlLabel_337.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_337.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_337.TabIndex = 502
        Me._ctlLabel_338.AutoSize = True
        Me._ctlLabel_338.BackColor = System.Drawing.Color.White
        Me._ctlLabel_338.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_338.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_338.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_338, CType(338, Short))
        Me._ctlLabel_338.Location = New System.Drawing.Point(73, 983)
        Me._ctlLabel_338.Name = "_ctlLabel_338"
        Me._ctlLabel_338.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_338.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_338.TabIndex = 503
        Me._ctlLabel_340.AutoSize = True
        Me._ctlLabel_340.BackColor = System.Drawing.Color.White
        Me._ctlLabel_340.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_340.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_340.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_340, CType(340, Short))
        Me._ctlLabel_340.Location = New System.Drawing.Point(78, 983)
        Me._ctlLabel_340.Name = "_ctlLabel_340"
        Me._ctlLabel_340.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_340.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_340.TabIndex = 505
        Me._ctlLabel_342.AutoSize = True
        Me._ctlLabel_342.BackColor = System.Drawing.Color.White
        Me._ctlLabel_342.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_342.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_342.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_342, CType(342, Short))
        Me._ctlLabel_342.Location = New System.Drawing.Point(96, 983)
        Me._ctlLabel_342.Name = "_ctlLabel_342"
        Me._ctlLabel_342.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_342.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_342.TabIndex = 506
        Me._ctlLabel_343.AutoSize = True
        Me._ctlLabel_343.BackColor = System.Drawing.Color.White
        Me._ctlLabel_343.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_343.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_343.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_343, CType(343, Short))
        Me._ctlLabel_343.Location = New System.Drawing.Point(597, 983)
        Me._ctlLabel_343.Name = "_ctlLabel_343"
        Me._ctlLabel_343.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_343.Size = New System.Drawing.Size(176, 15)
        Me._ctlLabel_343.TabIndex = 507
        Me._ctlLabel_343.Text = "©ACORD CORPORATION 1993"
        Me._ctlLabel_344.AutoSize = True
        Me._ctlLabel_344.BackColor = System.Drawing.Color.White
        Me._ctlLabel_344.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_344.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_344.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_344, CType(344, Short))
        Me._ctlLabel_344.Location = New System.Drawing.Point(606, 983)
        Me._ctlLabel_344.Name = "_ctlLabel_344"
        Me._ctlLabel_344.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_344.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_344.TabIndex = 508
        Me._ctlLabel_345.AutoSize = True
        Me._ctlLabel_345.BackColor = System.Drawing.Color.White
        Me._ctlLabel_345.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_345.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_345.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_345, CType(345, Short))
        Me._ctlLabel_345.Location = New System.Drawing.Point(650, 983)
        Me._ctlLabel_345.Name = "_ctlLabel_345"
        Me._ctlLabel_345.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_345.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_345.TabIndex = 509
        Me._ctlLabel_346.AutoSize = True
        Me._ctlLabel_346.BackColor = System.Drawing.Color.White
        Me._ctlLabel_346.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_346.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_346.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_346, CType(346, Short))
        Me._ctlLabel_346.Location = New System.Drawing.Point(735, 983)
        Me._ctlLabel_346.Name = "_ctlLabel_346"
        Me._ctlLabel_346.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_346.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_346.TabIndex = 510
        Me._ctlLabel_351.AutoSize = True
        Me._ctlLabel_351.BackColor = System.Drawing.Color.White
        Me._ctlLabel_351.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_351.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_351.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_351, CType(351, Short))
        Me._ctlLabel_351.Location = New System.Drawing.Point(84, 63)
        Me._ctlLabel_351.Name = "_ctlLabel_351"
        Me._ctlLabel_351.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_351.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_351.TabIndex = 521
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(794, 24)
        Me.MainMenu1.TabIndex = 811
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
        Me.Panel1.Controls.Add(Me.shpBorder)
        Me.Panel1.Controls.Add(Me.Picture1)
        Me.Panel1.Controls.Add(Me._TextBox_118)
        Me.Panel1.Controls.Add(Me._TextBox_116)
        Me.Panel1.Controls.Add(Me._TextBox_115)
        Me.Panel1.Controls.Add(Me._TextBox_114)
        Me.Panel1.Controls.Add(Me._TextBox_113)
        Me.Panel1.Controls.Add(Me._TextBox_112)
        Me.Panel1.Controls.Add(Me._TextBox_111)
        Me.Panel1.Controls.Add(Me._TextBox_110)
        Me.Panel1.Controls.Add(Me._TextBox_109)
        Me.Panel1.Controls.Add(Me._TextBox_108)
        Me.Panel1.Controls.Add(Me._TextBox_107)
        Me.Panel1.Controls.Add(Me._TextBox_106)
        Me.Panel1.Controls.Add(Me._TextBox_105)
        Me.Panel1.Controls.Add(Me._TextBox_104)
        Me.Panel1.Controls.Add(Me._TextBox_103)
        Me.Panel1.Controls.Add(Me._TextBox_102)
        Me.Panel1.Controls.Add(Me._TextBox_101)
        Me.Panel1.Controls.Add(Me._TextBox_100)
        Me.Panel1.Controls.Add(Me._TextBox_99)
        Me.Panel1.Controls.Add(Me._TextBox_98)
        Me.Panel1.Controls.Add(Me._TextBox_97)
        Me.Panel1.Controls.Add(Me._TextBox_117)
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
        Me.Panel1.Controls.Add(Me._TextBox_17)
        Me.Panel1.Controls.Add(Me._TextBox_18)
        Me.Panel1.Controls.Add(Me._TextBox_19)
        Me.Panel1.Controls.Add(Me._TextBox_20)
        Me.Panel1.Controls.Add(Me._TextBox_21)
        Me.Panel1.Controls.Add(Me._Check_1)
        Me.Panel1.Controls.Add(Me._Check_2)
        Me.Panel1.Controls.Add(Me._TextBox_22)
        Me.Panel1.Controls.Add(Me._TextBox_23)
        Me.Panel1.Controls.Add(Me._TextBox_24)
        Me.Panel1.Controls.Add(Me._Check_3)
        Me.Panel1.Controls.Add(Me._TextBox_25)
        Me.Panel1.Controls.Add(Me._TextBox_26)
        Me.Panel1.Controls.Add(Me._Check_4)
        Me.Panel1.Controls.Add(Me._TextBox_27)
        Me.Panel1.Controls.Add(Me._Check_5)
        Me.Panel1.Controls.Add(Me._TextBox_28)
        Me.Panel1.Controls.Add(Me._Check_6)
        Me.Panel1.Controls.Add(Me._TextBox_29)
        Me.Panel1.Controls.Add(Me._Check_7)
        Me.Panel1.Controls.Add(Me._TextBox_30)
        Me.Panel1.Controls.Add(Me._TextBox_31)
        Me.Panel1.Controls.Add(Me._TextBox_32)
        Me.Panel1.Controls.Add(Me._Check_8)
        Me.Panel1.Controls.Add(Me._Check_9)
        Me.Panel1.Controls.Add(Me._TextBox_33)
        Me.Panel1.Controls.Add(Me._TextBox_34)
        Me.Panel1.Controls.Add(Me._TextBox_35)
        Me.Panel1.Controls.Add(Me._Check_10)
        Me.Panel1.Controls.Add(Me._TextBox_36)
        Me.Panel1.Controls.Add(Me._TextBox_37)
        Me.Panel1.Controls.Add(Me._Check_11)
        Me.Panel1.Controls.Add(Me._TextBox_38)
        Me.Panel1.Controls.Add(Me._Check_12)
        Me.Panel1.Controls.Add(Me._TextBox_39)
        Me.Panel1.Controls.Add(Me._Check_13)
        Me.Panel1.Controls.Add(Me._TextBox_40)
        Me.Panel1.Controls.Add(Me._Check_14)
        Me.Panel1.Controls.Add(Me._TextBox_41)
        Me.Panel1.Controls.Add(Me._TextBox_42)
        Me.Panel1.Controls.Add(Me._TextBox_43)
        Me.Panel1.Controls.Add(Me._Check_15)
        Me.Panel1.Controls.Add(Me._Check_16)
        Me.Panel1.Controls.Add(Me._TextBox_44)
        Me.Panel1.Controls.Add(Me._TextBox_45)
        Me.Panel1.Controls.Add(Me._TextBox_46)
        Me.Panel1.Controls.Add(Me._Check_17)
        Me.Panel1.Controls.Add(Me._TextBox_47)
        Me.Panel1.Controls.Add(Me._TextBox_48)
        Me.Panel1.Controls.Add(Me._Check_18)
        Me.Panel1.Controls.Add(Me._TextBox_49)
        Me.Panel1.Controls.Add(Me._Check_19)
        Me.Panel1.Controls.Add(Me._TextBox_50)
        Me.Panel1.Controls.Add(Me._Check_20)
        Me.Panel1.Controls.Add(Me._TextBox_51)
        Me.Panel1.Controls.Add(Me._Check_21)
        Me.Panel1.Controls.Add(Me._TextBox_52)
        Me.Panel1.Controls.Add(Me._TextBox_53)
        Me.Panel1.Controls.Add(Me._TextBox_54)
        Me.Panel1.Controls.Add(Me._Check_22)
        Me.Panel1.Controls.Add(Me._Check_23)
        Me.Panel1.Controls.Add(Me._TextBox_55)
        Me.Panel1.Controls.Add(Me._TextBox_56)
        Me.Panel1.Controls.Add(Me._TextBox_57)
        Me.Panel1.Controls.Add(Me._Check_24)
        Me.Panel1.Controls.Add(Me._TextBox_58)
        Me.Panel1.Controls.Add(Me._TextBox_59)
        Me.Panel1.Controls.Add(Me._Check_25)
        Me.Panel1.Controls.Add(Me._TextBox_60)
        Me.Panel1.Controls.Add(Me._Check_26)
        Me.Panel1.Controls.Add(Me._TextBox_61)
        Me.Panel1.Controls.Add(Me._Check_27)
        Me.Panel1.Controls.Add(Me._TextBox_62)
        Me.Panel1.Controls.Add(Me._Check_28)
        Me.Panel1.Controls.Add(Me._TextBox_63)
        Me.Panel1.Controls.Add(Me._TextBox_64)
        Me.Panel1.Controls.Add(Me._TextBox_65)
        Me.Panel1.Controls.Add(Me._Check_29)
        Me.Panel1.Controls.Add(Me._Check_30)
        Me.Panel1.Controls.Add(Me._TextBox_66)
        Me.Panel1.Controls.Add(Me._TextBox_67)
        Me.Panel1.Controls.Add(Me._TextBox_68)
        Me.Panel1.Controls.Add(Me._Check_31)
        Me.Panel1.Controls.Add(Me._TextBox_69)
        Me.Panel1.Controls.Add(Me._TextBox_70)
        Me.Panel1.Controls.Add(Me._Check_32)
        Me.Panel1.Controls.Add(Me._TextBox_71)
        Me.Panel1.Controls.Add(Me._Check_33)
        Me.Panel1.Controls.Add(Me._TextBox_72)
        Me.Panel1.Controls.Add(Me._Check_34)
        Me.Panel1.Controls.Add(Me._TextBox_73)
        Me.Panel1.Controls.Add(Me._Check_35)
        Me.Panel1.Controls.Add(Me._TextBox_74)
        Me.Panel1.Controls.Add(Me._TextBox_75)
        Me.Panel1.Controls.Add(Me._TextBox_76)
        Me.Panel1.Controls.Add(Me._Check_36)
        Me.Panel1.Controls.Add(Me._Check_37)
        Me.Panel1.Controls.Add(Me._TextBox_77)
        Me.Panel1.Controls.Add(Me._TextBox_78)
        Me.Panel1.Controls.Add(Me._TextBox_79)
        Me.Panel1.Controls.Add(Me._Check_38)
        Me.Panel1.Controls.Add(Me._TextBox_80)
        Me.Panel1.Controls.Add(Me._TextBox_81)
        Me.Panel1.Controls.Add(Me._Check_39)
        Me.Panel1.Controls.Add(Me._TextBox_82)
        Me.Panel1.Controls.Add(Me._Check_40)
        Me.Panel1.Controls.Add(Me._TextBox_83)
        Me.Panel1.Controls.Add(Me._Check_41)
        Me.Panel1.Controls.Add(Me._TextBox_84)
        Me.Panel1.Controls.Add(Me._Check_42)
    End Sub
#End Region
End Class
