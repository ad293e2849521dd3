Partial Class frmGLClaim
	Inherits InsurancePro.frmLegacyACORDForm

    <System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart9()
        Me._ctlLabel_281.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_281.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_281.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_281, CType(281, Short))
        Me._ctlLabel_281.Location = New System.Drawing.Point(43, 626)
        Me._ctlLabel_281.Name = "_ctlLabel_281"
        Me._ctlLabel_281.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_281.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_281.TabIndex = 280
        '
        '_ctlLabel_282
        '
        Me._ctlLabel_282.AutoSize = True
        Me._ctlLabel_282.BackColor = System.Drawing.Color.White
        Me._ctlLabel_282.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_282.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_282.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_282, CType(282, Short))
        Me._ctlLabel_282.Location = New System.Drawing.Point(9, 634)
        Me._ctlLabel_282.Name = "_ctlLabel_282"
        Me._ctlLabel_282.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_282.Size = New System.Drawing.Size(58, 10)
        Me._ctlLabel_282.TabIndex = 281
        Me._ctlLabel_282.Text = "( If not insured )"
        '
        '_ctlLabel_283
        '
        Me._ctlLabel_283.AutoSize = True
        Me._ctlLabel_283.BackColor = System.Drawing.Color.White
        Me._ctlLabel_283.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_283.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_283.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_283, CType(283, Short))
        Me._ctlLabel_283.Location = New System.Drawing.Point(11, 634)
        Me._ctlLabel_283.Name = "_ctlLabel_283"
        Me._ctlLabel_283.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_283.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_283.TabIndex = 282
        '
        '_ctlLabel_284
        '
        Me._ctlLabel_284.AutoSize = True
        Me._ctlLabel_284.BackColor = System.Drawing.Color.White
        Me._ctlLabel_284.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_284.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_284.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_284, CType(284, Short))
        Me._ctlLabel_284.Location = New System.Drawing.Point(19, 634)
        Me._ctlLabel_284.Name = "_ctlLabel_284"
        Me._ctlLabel_284.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_284.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_284.TabIndex = 283
        '
        '_ctlLabel_285
        '
        Me._ctlLabel_285.AutoSize = True
        Me._ctlLabel_285.BackColor = System.Drawing.Color.White
        Me._ctlLabel_285.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_285.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_285.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_285, CType(285, Short))
        Me._ctlLabel_285.Location = New System.Drawing.Point(33, 634)
        Me._ctlLabel_285.Name = "_ctlLabel_285"
        Me._ctlLabel_285.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_285.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_285.TabIndex = 284
        '
        '_ctlLabel_286
        '
        Me._ctlLabel_286.AutoSize = True
        Me._ctlLabel_286.BackColor = System.Drawing.Color.White
        Me._ctlLabel_286.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_286.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_286.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_286, CType(286, Short))
        Me._ctlLabel_286.Location = New System.Drawing.Point(60, 634)
        Me._ctlLabel_286.Name = "_ctlLabel_286"
        Me._ctlLabel_286.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_286.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_286.TabIndex = 285
        '
        '_ctlLabel_287
        '
        Me._ctlLabel_287.AutoSize = True
        Me._ctlLabel_287.BackColor = System.Drawing.Color.White
        Me._ctlLabel_287.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_287.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_287.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_287, CType(287, Short))
        Me._ctlLabel_287.Location = New System.Drawing.Point(496, 636)
        Me._ctlLabel_287.Name = "_ctlLabel_287"
        Me._ctlLabel_287.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_287.Size = New System.Drawing.Size(80, 10)
        Me._ctlLabel_287.TabIndex = 286
        Me._ctlLabel_287.Text = "MANUFACT PHONE"
        '
        '_ctlLabel_288
        '
        Me._ctlLabel_288.AutoSize = True
        Me._ctlLabel_288.BackColor = System.Drawing.Color.White
        Me._ctlLabel_288.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_288.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_288.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_288, CType(288, Short))
        Me._ctlLabel_288.Location = New System.Drawing.Point(544, 636)
        Me._ctlLabel_288.Name = "_ctlLabel_288"
        Me._ctlLabel_288.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_288.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_288.TabIndex = 287
        '
        '_ctlLabel_289
        '
        Me._ctlLabel_289.AutoSize = True
        Me._ctlLabel_289.BackColor = System.Drawing.Color.White
        Me._ctlLabel_289.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_289.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_289.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_289, CType(289, Short))
        Me._ctlLabel_289.Location = New System.Drawing.Point(496, 644)
        Me._ctlLabel_289.Name = "_ctlLabel_289"
        Me._ctlLabel_289.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_289.Size = New System.Drawing.Size(50, 10)
        Me._ctlLabel_289.TabIndex = 288
        Me._ctlLabel_289.Text = "(A/C,No,Ext):"
        '
        '_ctlLabel_290
        '
        Me._ctlLabel_290.AutoSize = True
        Me._ctlLabel_290.BackColor = System.Drawing.Color.White
        Me._ctlLabel_290.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_290.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_290.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_290, CType(290, Short))
        Me._ctlLabel_290.Location = New System.Drawing.Point(499, 644)
        Me._ctlLabel_290.Name = "_ctlLabel_290"
        Me._ctlLabel_290.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_290.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_290.TabIndex = 289
        '
        '_ctlLabel_291
        '
        Me._ctlLabel_291.AutoSize = True
        Me._ctlLabel_291.BackColor = System.Drawing.Color.White
        Me._ctlLabel_291.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_291.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_291.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_291, CType(291, Short))
        Me._ctlLabel_291.Location = New System.Drawing.Point(505, 644)
        Me._ctlLabel_291.Name = "_ctlLabel_291"
        Me._ctlLabel_291.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_291.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_291.TabIndex = 290
        '
        '_ctlLabel_292
        '
        Me._ctlLabel_292.AutoSize = True
        Me._ctlLabel_292.BackColor = System.Drawing.Color.White
        Me._ctlLabel_292.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_292.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_292.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_292, CType(292, Short))
        Me._ctlLabel_292.Location = New System.Drawing.Point(507, 644)
        Me._ctlLabel_292.Name = "_ctlLabel_292"
        Me._ctlLabel_292.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_292.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_292.TabIndex = 291
        '
        '_ctlLabel_293
        '
        Me._ctlLabel_293.AutoSize = True
        Me._ctlLabel_293.BackColor = System.Drawing.Color.White
        Me._ctlLabel_293.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_293.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_293.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_293, CType(293, Short))
        Me._ctlLabel_293.Location = New System.Drawing.Point(513, 644)
        Me._ctlLabel_293.Name = "_ctlLabel_293"
        Me._ctlLabel_293.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_293.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_293.TabIndex = 292
        '
        '_ctlLabel_294
        '
        Me._ctlLabel_294.AutoSize = True
        Me._ctlLabel_294.BackColor = System.Drawing.Color.White
        Me._ctlLabel_294.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_294.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_294.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_294, CType(294, Short))
        Me._ctlLabel_294.Location = New System.Drawing.Point(518, 644)
        Me._ctlLabel_294.Name = "_ctlLabel_294"
        Me._ctlLabel_294.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_294.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_294.TabIndex = 293
        '
        '_ctlLabel_295
        '
        Me._ctlLabel_295.AutoSize = True
        Me._ctlLabel_295.BackColor = System.Drawing.Color.White
        Me._ctlLabel_295.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_295.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_295.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_295, CType(295, Short))
        Me._ctlLabel_295.Location = New System.Drawing.Point(528, 644)
        Me._ctlLabel_295.Name = "_ctlLabel_295"
        Me._ctlLabel_295.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_295.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_295.TabIndex = 294
        '
        '_ctlLabel_296
        '
        Me._ctlLabel_296.AutoSize = True
        Me._ctlLabel_296.BackColor = System.Drawing.Color.White
        Me._ctlLabel_296.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_296.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_296.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_296, CType(296, Short))
        Me._ctlLabel_296.Location = New System.Drawing.Point(533, 644)
        Me._ctlLabel_296.Name = "_ctlLabel_296"
        Me._ctlLabel_296.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_296.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_296.TabIndex = 295
        '
        '_ctlLabel_297
        '
        Me._ctlLabel_297.AutoSize = True
        Me._ctlLabel_297.BackColor = System.Drawing.Color.White
        Me._ctlLabel_297.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_297.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_297.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_297, CType(297, Short))
        Me._ctlLabel_297.Location = New System.Drawing.Point(545, 644)
        Me._ctlLabel_297.Name = "_ctlLabel_297"
        Me._ctlLabel_297.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_297.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_297.TabIndex = 296
        '
        '_ctlLabel_298
        '
        Me._ctlLabel_298.AutoSize = True
        Me._ctlLabel_298.BackColor = System.Drawing.Color.White
        Me._ctlLabel_298.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_298.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_298.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_298, CType(298, Short))
        Me._ctlLabel_298.Location = New System.Drawing.Point(548, 644)
        Me._ctlLabel_298.Name = "_ctlLabel_298"
        Me._ctlLabel_298.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_298.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_298.TabIndex = 297
        '
        '_ctlLabel_299
        '
        Me._ctlLabel_299.AutoSize = True
        Me._ctlLabel_299.BackColor = System.Drawing.Color.White
        Me._ctlLabel_299.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_299.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_299.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_299, CType(299, Short))
        Me._ctlLabel_299.Location = New System.Drawing.Point(9, 658)
        Me._ctlLabel_299.Name = "_ctlLabel_299"
        Me._ctlLabel_299.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_299.Size = New System.Drawing.Size(136, 10)
        Me._ctlLabel_299.TabIndex = 298
        Me._ctlLabel_299.Text = "WHERE CAN PRODUCT BE SEEN ?"
        '
        '_ctlLabel_300
        '
        Me._ctlLabel_300.AutoSize = True
        Me._ctlLabel_300.BackColor = System.Drawing.Color.White
        Me._ctlLabel_300.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_300.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_300, CType(300, Short))
        Me._ctlLabel_300.Location = New System.Drawing.Point(39, 658)
        Me._ctlLabel_300.Name = "_ctlLabel_300"
        Me._ctlLabel_300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_300.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_300.TabIndex = 299
        '
        '_ctlLabel_301
        '
        Me._ctlLabel_301.AutoSize = True
        Me._ctlLabel_301.BackColor = System.Drawing.Color.White
        Me._ctlLabel_301.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_301.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_301.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_301, CType(301, Short))
        Me._ctlLabel_301.Location = New System.Drawing.Point(58, 658)
        Me._ctlLabel_301.Name = "_ctlLabel_301"
        Me._ctlLabel_301.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_301.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_301.TabIndex = 300
        '
        '_ctlLabel_302
        '
        Me._ctlLabel_302.AutoSize = True
        Me._ctlLabel_302.BackColor = System.Drawing.Color.White
        Me._ctlLabel_302.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_302.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_302.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_302, CType(302, Short))
        Me._ctlLabel_302.Location = New System.Drawing.Point(98, 658)
        Me._ctlLabel_302.Name = "_ctlLabel_302"
        Me._ctlLabel_302.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_302.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_302.TabIndex = 301
        '
        '_ctlLabel_303
        '
        Me._ctlLabel_303.AutoSize = True
        Me._ctlLabel_303.BackColor = System.Drawing.Color.White
        Me._ctlLabel_303.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_303.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_303.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_303, CType(303, Short))
        Me._ctlLabel_303.Location = New System.Drawing.Point(110, 658)
        Me._ctlLabel_303.Name = "_ctlLabel_303"
        Me._ctlLabel_303.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_303.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_303.TabIndex = 302
        '
        '_ctlLabel_304
        '
        Me._ctlLabel_304.AutoSize = True
        Me._ctlLabel_304.BackColor = System.Drawing.Color.White
        Me._ctlLabel_304.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_304.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_304.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_304, CType(304, Short))
        Me._ctlLabel_304.Location = New System.Drawing.Point(130, 658)
        Me._ctlLabel_304.Name = "_ctlLabel_304"
        Me._ctlLabel_304.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_304.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_304.TabIndex = 303
        '
        '_ctlLabel_305
        '
        Me._ctlLabel_305.AutoSize = True
        Me._ctlLabel_305.BackColor = System.Drawing.Color.White
        Me._ctlLabel_305.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_305.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_305.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_305, CType(305, Short))
        Me._ctlLabel_305.Location = New System.Drawing.Point(9, 672)
        Me._ctlLabel_305.Name = "_ctlLabel_305"
        Me._ctlLabel_305.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_305.Size = New System.Drawing.Size(84, 10)
        Me._ctlLabel_305.TabIndex = 304
        Me._ctlLabel_305.Text = "OTHER LIABILITY IN -"
        '
        '_ctlLabel_306
        '
        Me._ctlLabel_306.AutoSize = True
        Me._ctlLabel_306.BackColor = System.Drawing.Color.White
        Me._ctlLabel_306.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_306.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_306.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_306, CType(306, Short))
        Me._ctlLabel_306.Location = New System.Drawing.Point(38, 672)
        Me._ctlLabel_306.Name = "_ctlLabel_306"
        Me._ctlLabel_306.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_306.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_306.TabIndex = 305
        '
        '_ctlLabel_307
        '
        Me._ctlLabel_307.AutoSize = True
        Me._ctlLabel_307.BackColor = System.Drawing.Color.White
        Me._ctlLabel_307.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_307.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_307.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_307, CType(307, Short))
        Me._ctlLabel_307.Location = New System.Drawing.Point(76, 672)
        Me._ctlLabel_307.Name = "_ctlLabel_307"
        Me._ctlLabel_307.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_307.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_307.TabIndex = 306
        '
        '_ctlLabel_308
        '
        Me._ctlLabel_308.AutoSize = True
        Me._ctlLabel_308.BackColor = System.Drawing.Color.White
        Me._ctlLabel_308.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_308.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_308.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_308, CType(308, Short))
        Me._ctlLabel_308.Location = New System.Drawing.Point(84, 672)
        Me._ctlLabel_308.Name = "_ctlLabel_308"
        Me._ctlLabel_308.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_308.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_308.TabIndex = 307
        '
        '_ctlLabel_309
        '
        Me._ctlLabel_309.AutoSize = True
        Me._ctlLabel_309.BackColor = System.Drawing.Color.White
        Me._ctlLabel_309.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_309.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_309.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_309, CType(309, Short))
        Me._ctlLabel_309.Location = New System.Drawing.Point(9, 680)
        Me._ctlLabel_309.Name = "_ctlLabel_309"
        Me._ctlLabel_309.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_309.Size = New System.Drawing.Size(92, 10)
        Me._ctlLabel_309.TabIndex = 308
        Me._ctlLabel_309.Text = "CLUDING COMPLETED"
        '
        '_ctlLabel_310
        '
        Me._ctlLabel_310.AutoSize = True
        Me._ctlLabel_310.BackColor = System.Drawing.Color.White
        Me._ctlLabel_310.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_310.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_310.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_310, CType(310, Short))
        Me._ctlLabel_310.Location = New System.Drawing.Point(46, 680)
        Me._ctlLabel_310.Name = "_ctlLabel_310"
        Me._ctlLabel_310.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_310.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_310.TabIndex = 309
        '
        '_ctlLabel_311
        '
        Me._ctlLabel_311.AutoSize = True
        Me._ctlLabel_311.BackColor = System.Drawing.Color.White
        Me._ctlLabel_311.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_311.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_311.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_311, CType(311, Short))
        Me._ctlLabel_311.Location = New System.Drawing.Point(9, 688)
        Me._ctlLabel_311.Name = "_ctlLabel_311"
        Me._ctlLabel_311.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_311.Size = New System.Drawing.Size(90, 10)
        Me._ctlLabel_311.TabIndex = 310
        Me._ctlLabel_311.Text = "OPERATIONS( Explain )"
        '
        '_ctlLabel_312
        '
        Me._ctlLabel_312.AutoSize = True
        Me._ctlLabel_312.BackColor = System.Drawing.Color.White
        Me._ctlLabel_312.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_312.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_312.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_312, CType(312, Short))
        Me._ctlLabel_312.Location = New System.Drawing.Point(61, 688)
        Me._ctlLabel_312.Name = "_ctlLabel_312"
        Me._ctlLabel_312.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_312.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_312.TabIndex = 311
        '
        '_ctlLabel_313
        '
        Me._ctlLabel_313.AutoSize = True
        Me._ctlLabel_313.BackColor = System.Drawing.Color.White
        Me._ctlLabel_313.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_313.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_313.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_313, CType(313, Short))
        Me._ctlLabel_313.Location = New System.Drawing.Point(64, 688)
        Me._ctlLabel_313.Name = "_ctlLabel_313"
        Me._ctlLabel_313.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_313.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_313.TabIndex = 312
        '
        '_ctlLabel_314
        '
        Me._ctlLabel_314.AutoSize = True
        Me._ctlLabel_314.BackColor = System.Drawing.Color.White
        Me._ctlLabel_314.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_314.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_314.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_314, CType(314, Short))
        Me._ctlLabel_314.Location = New System.Drawing.Point(90, 688)
        Me._ctlLabel_314.Name = "_ctlLabel_314"
        Me._ctlLabel_314.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_314.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_314.TabIndex = 313
        '
        '_ctlLabel_315
        '
        Me._ctlLabel_315.AutoSize = True
        Me._ctlLabel_315.BackColor = System.Drawing.Color.White
        Me._ctlLabel_315.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_315.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_315.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_315, CType(315, Short))
        Me._ctlLabel_315.Location = New System.Drawing.Point(9, 702)
        Me._ctlLabel_315.Name = "_ctlLabel_315"
        Me._ctlLabel_315.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_315.Size = New System.Drawing.Size(166, 14)
        Me._ctlLabel_315.TabIndex = 314
        Me._ctlLabel_315.Text = "INJURED / PROPERTY DAMAGED"
        '
        '_ctlLabel_316
        '
        Me._ctlLabel_316.AutoSize = True
        Me._ctlLabel_316.BackColor = System.Drawing.Color.White
        Me._ctlLabel_316.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_316.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_316.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_316, CType(316, Short))
        Me._ctlLabel_316.Location = New System.Drawing.Point(56, 702)
        Me._ctlLabel_316.Name = "_ctlLabel_316"
        Me._ctlLabel_316.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_316.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_316.TabIndex = 315
        '
        '_ctlLabel_317
        '
        Me._ctlLabel_317.AutoSize = True
        Me._ctlLabel_317.BackColor = System.Drawing.Color.White
        Me._ctlLabel_317.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_317.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_317.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_317, CType(317, Short))
        Me._ctlLabel_317.Location = New System.Drawing.Point(60, 702)
        Me._ctlLabel_317.Name = "_ctlLabel_317"
        Me._ctlLabel_317.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_317.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_317.TabIndex = 316
        '
        '_ctlLabel_318
        '
        Me._ctlLabel_318.AutoSize = True
        Me._ctlLabel_318.BackColor = System.Drawing.Color.White
        Me._ctlLabel_318.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_318.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_318.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_318, CType(318, Short))
        Me._ctlLabel_318.Location = New System.Drawing.Point(121, 702)
        Me._ctlLabel_318.Name = "_ctlLabel_318"
        Me._ctlLabel_318.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_318.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_318.TabIndex = 317
        '
        '_ctlLabel_319
        '
        Me._ctlLabel_319.AutoSize = True
        Me._ctlLabel_319.BackColor = System.Drawing.Color.White
        Me._ctlLabel_319.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_319.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_319.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_319, CType(319, Short))
        Me._ctlLabel_319.Location = New System.Drawing.Point(9, 720)
        Me._ctlLabel_319.Name = "_ctlLabel_319"
        Me._ctlLabel_319.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_319.Size = New System.Drawing.Size(35, 10)
        Me._ctlLabel_319.TabIndex = 318
        Me._ctlLabel_319.Text = "NAME &&"
        '
        '_ctlLabel_320
        '
        Me._ctlLabel_320.AutoSize = True
        Me._ctlLabel_320.BackColor = System.Drawing.Color.White
        Me._ctlLabel_320.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_320.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_320.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_320, CType(320, Short))
        Me._ctlLabel_320.Location = New System.Drawing.Point(34, 720)
        Me._ctlLabel_320.Name = "_ctlLabel_320"
        Me._ctlLabel_320.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_320.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_320.TabIndex = 319
        '
        '_ctlLabel_321
        '
        Me._ctlLabel_321.AutoSize = True
        Me._ctlLabel_321.BackColor = System.Drawing.Color.White
        Me._ctlLabel_321.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_321.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_321.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_321, CType(321, Short))
        Me._ctlLabel_321.Location = New System.Drawing.Point(609, 719)
        Me._ctlLabel_321.Name = "_ctlLabel_321"
        Me._ctlLabel_321.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_321.Size = New System.Drawing.Size(92, 10)
        Me._ctlLabel_321.TabIndex = 320
        Me._ctlLabel_321.Text = "PHONE( A / C , No , Ext )"
        '
        '_ctlLabel_322
        '
        Me._ctlLabel_322.AutoSize = True
        Me._ctlLabel_322.BackColor = System.Drawing.Color.White
        Me._ctlLabel_322.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_322.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_322.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_322, CType(322, Short))
        Me._ctlLabel_322.Location = New System.Drawing.Point(638, 719)
        Me._ctlLabel_322.Name = "_ctlLabel_322"
        Me._ctlLabel_322.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_322.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_322.TabIndex = 321
        '
        '_ctlLabel_323
        '
        Me._ctlLabel_323.AutoSize = True
        Me._ctlLabel_323.BackColor = System.Drawing.Color.White
        Me._ctlLabel_323.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_323.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_323.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_323, CType(323, Short))
        Me._ctlLabel_323.Location = New System.Drawing.Point(640, 719)
        Me._ctlLabel_323.Name = "_ctlLabel_323"
        Me._ctlLabel_323.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_323.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_323.TabIndex = 322
        '
        '_ctlLabel_324
        '
        Me._ctlLabel_324.AutoSize = True
        Me._ctlLabel_324.BackColor = System.Drawing.Color.White
        Me._ctlLabel_324.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_324.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_324.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_324, CType(324, Short))
        Me._ctlLabel_324.Location = New System.Drawing.Point(646, 719)
        Me._ctlLabel_324.Name = "_ctlLabel_324"
        Me._ctlLabel_324.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_324.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_324.TabIndex = 323
        '
        '_ctlLabel_325
        '
        Me._ctlLabel_325.AutoSize = True
        Me._ctlLabel_325.BackColor = System.Drawing.Color.White
        Me._ctlLabel_325.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_325.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_325.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_325, CType(325, Short))
        Me._ctlLabel_325.Location = New System.Drawing.Point(649, 719)
        Me._ctlLabel_325.Name = "_ctlLabel_325"
        Me._ctlLabel_325.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_325.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_325.TabIndex = 324
        '
        '_ctlLabel_326
        '
        Me._ctlLabel_326.AutoSize = True
        Me._ctlLabel_326.BackColor = System.Drawing.Color.White
        Me._ctlLabel_326.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_326.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_326.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_326, CType(326, Short))
        Me._ctlLabel_326.Location = New System.Drawing.Point(654, 719)
        Me._ctlLabel_326.Name = "_ctlLabel_326"
        Me._ctlLabel_326.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_326.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_326.TabIndex = 325
        '
        '_ctlLabel_327
        '
        Me._ctlLabel_327.AutoSize = True
        Me._ctlLabel_327.BackColor = System.Drawing.Color.White
        Me._ctlLabel_327.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_327.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_327.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_327, CType(327, Short))
        Me._ctlLabel_327.Location = New System.Drawing.Point(659, 719)
        Me._ctlLabel_327.Name = "_ctlLabel_327"
        Me._ctlLabel_327.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_327.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_327.TabIndex = 326
        '
        '_ctlLabel_328
        '
        Me._ctlLabel_328.AutoSize = True
        Me._ctlLabel_328.BackColor = System.Drawing.Color.White
        Me._ctlLabel_328.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_328.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_328.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_328, CType(328, Short))
        Me._ctlLabel_328.Location = New System.Drawing.Point(670, 719)
        Me._ctlLabel_328.Name = "_ctlLabel_328"
        Me._ctlLabel_328.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_328.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_328.TabIndex = 327
        '
        '_ctlLabel_329
        '
        Me._ctlLabel_329.AutoSize = True
        Me._ctlLabel_329.BackColor = System.Drawing.Color.White
        Me._ctlLabel_329.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_329.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_329.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_329, CType(329, Short))
        Me._ctlLabel_329.Location = New System.Drawing.Point(675, 719)
        Me._ctlLabel_329.Name = "_ctlLabel_329"
        Me._ctlLabel_329.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_329.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_329.TabIndex = 328
        '
        '_ctlLabel_330
        '
        Me._ctlLabel_330.AutoSize = True
        Me._ctlLabel_330.BackColor = System.Drawing.Color.White
        Me._ctlLabel_330.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_330.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_330.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_330, CType(330, Short))
        Me._ctlLabel_330.Location = New System.Drawing.Point(687, 719)
        Me._ctlLabel_330.Name = "_ctlLabel_330"
        Me._ctlLabel_330.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_330.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_330.TabIndex = 329
        '
        '_ctlLabel_331
        '
        Me._ctlLabel_331.AutoSize = True
        Me._ctlLabel_331.BackColor = System.Drawing.Color.White
        Me._ctlLabel_331.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_331.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_331.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_331, CType(331, Short))
        Me._ctlLabel_331.Location = New System.Drawing.Point(9, 728)
        Me._ctlLabel_331.Name = "_ctlLabel_331"
        Me._ctlLabel_331.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_331.Size = New System.Drawing.Size(43, 10)
        Me._ctlLabel_331.TabIndex = 330
        Me._ctlLabel_331.Text = "ADDRESS"
        '
        '_ctlLabel_332
        '
        Me._ctlLabel_332.AutoSize = True
        Me._ctlLabel_332.BackColor = System.Drawing.Color.White
        Me._ctlLabel_332.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_332.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_332.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_332, CType(332, Short))
        Me._ctlLabel_332.Location = New System.Drawing.Point(9, 736)
        Me._ctlLabel_332.Name = "_ctlLabel_332"
        Me._ctlLabel_332.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_332.Size = New System.Drawing.Size(66, 10)
        Me._ctlLabel_332.TabIndex = 331
        Me._ctlLabel_332.Text = "( Injured / Owner )"
        '
        '_ctlLabel_333
        '
        Me._ctlLabel_333.AutoSize = True
        Me._ctlLabel_333.BackColor = System.Drawing.Color.White
        Me._ctlLabel_333.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_333.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_333.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_333, CType(333, Short))
        Me._ctlLabel_333.Location = New System.Drawing.Point(11, 736)
        Me._ctlLabel_333.Name = "_ctlLabel_333"
        Me._ctlLabel_333.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_333.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_333.TabIndex = 332
        '
        '_ctlLabel_334
        '
        Me._ctlLabel_334.AutoSize = True
        Me._ctlLabel_334.BackColor = System.Drawing.Color.White
        Me._ctlLabel_334.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_334.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_334.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_334, CType(334, Short))
        Me._ctlLabel_334.Location = New System.Drawing.Point(36, 736)
        Me._ctlLabel_334.Name = "_ctlLabel_334"
        Me._ctlLabel_334.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_334.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_334.TabIndex = 333
        '
        '_ctlLabel_335
        '
        Me._ctlLabel_335.AutoSize = True
        Me._ctlLabel_335.BackColor = System.Drawing.Color.White
        Me._ctlLabel_335.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_335.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_335.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_335, CType(335, Short))
        Me._ctlLabel_335.Location = New System.Drawing.Point(39, 736)
        Me._ctlLabel_335.Name = "_ctlLabel_335"
        Me._ctlLabel_335.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_335.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_335.TabIndex = 334
        '
        '_ctlLabel_336
        '
        Me._ctlLabel_336.AutoSize = True
        Me._ctlLabel_336.BackColor = System.Drawing.Color.White
        Me._ctlLabel_336.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_336.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_336.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_336, CType(336, Short))
        Me._ctlLabel_336.Location = New System.Drawing.Point(63, 736)
        Me._ctlLabel_336.Name = "_ctlLabel_336"
        Me._ctlLabel_336.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_336.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_336.TabIndex = 335
        '
        '_ctlLabel_337
        '
        Me._ctlLabel_337.AutoSize = True
        Me._ctlLabel_337.BackColor = System.Drawing.Color.White
        Me._ctlLabel_337.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_337.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_337.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_337, CType(337, Short))
        Me._ctlLabel_337.Location = New System.Drawing.Point(9, 751)
        Me._ctlLabel_337.Name = "_ctlLabel_337"
        Me._ctlLabel_337.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_337.Size = New System.Drawing.Size(21, 10)
        Me._ctlLabel_337.TabIndex = 336
        Me._ctlLabel_337.Text = "AGE"
        '
        '_ctlLabel_338
        '
        Me._ctlLabel_338.AutoSize = True
        Me._ctlLabel_338.BackColor = System.Drawing.Color.White
        Me._ctlLabel_338.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_338.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_338.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_338, CType(338, Short))
        Me._ctlLabel_338.Location = New System.Drawing.Point(47, 751)
        Me._ctlLabel_338.Name = "_ctlLabel_338"
        Me._ctlLabel_338.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_338.Size = New System.Drawing.Size(22, 10)
        Me._ctlLabel_338.TabIndex = 337
        Me._ctlLabel_338.Text = "SEX "
        '
        '_ctlLabel_339
        '
        Me._ctlLabel_339.AutoSize = True
        Me._ctlLabel_339.BackColor = System.Drawing.Color.White
        Me._ctlLabel_339.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_339.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_339.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_339, CType(339, Short))
        Me._ctlLabel_339.Location = New System.Drawing.Point(76, 751)
        Me._ctlLabel_339.Name = "_ctlLabel_339"
        Me._ctlLabel_339.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_339.Size = New System.Drawing.Size(58, 10)
        Me._ctlLabel_339.TabIndex = 338
        Me._ctlLabel_339.Text = "OCCUPATION"
        '
        '_ctlLabel_340
        '
        Me._ctlLabel_340.AutoSize = True
        Me._ctlLabel_340.BackColor = System.Drawing.Color.White
        Me._ctlLabel_340.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_340.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_340.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_340, CType(340, Short))
        Me._ctlLabel_340.Location = New System.Drawing.Point(258, 752)
        Me._ctlLabel_340.Name = "_ctlLabel_340"
        Me._ctlLabel_340.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_340.Size = New System.Drawing.Size(59, 10)
        Me._ctlLabel_340.TabIndex = 339
        Me._ctlLabel_340.Text = "EMPLOYER ' S"
        '
        '_ctlLabel_341
        '
        Me._ctlLabel_341.AutoSize = True
        Me._ctlLabel_341.BackColor = System.Drawing.Color.White
        Me._ctlLabel_341.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_341.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_341.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_341, CType(341, Short))
        Me._ctlLabel_341.Location = New System.Drawing.Point(300, 752)
        Me._ctlLabel_341.Name = "_ctlLabel_341"
        Me._ctlLabel_341.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_341.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_341.TabIndex = 340
        '
        '_ctlLabel_342
        '
        Me._ctlLabel_342.AutoSize = True
        Me._ctlLabel_342.BackColor = System.Drawing.Color.White
        Me._ctlLabel_342.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_342.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_342.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_342, CType(342, Short))
        Me._ctlLabel_342.Location = New System.Drawing.Point(302, 752)
        Me._ctlLabel_342.Name = "_ctlLabel_342"
        Me._ctlLabel_342.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_342.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_342.TabIndex = 341
        '
        '_ctlLabel_343
        '
        Me._ctlLabel_343.AutoSize = True
        Me._ctlLabel_343.BackColor = System.Drawing.Color.White
        Me._ctlLabel_343.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_343.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_343.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_343, CType(343, Short))
        Me._ctlLabel_343.Location = New System.Drawing.Point(609, 751)
        Me._ctlLabel_343.Name = "_ctlLabel_343"
        Me._ctlLabel_343.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_343.Size = New System.Drawing.Size(94, 10)
        Me._ctlLabel_343.TabIndex = 342
        Me._ctlLabel_343.Text = "PHONE( A / C , No , Ext ):"
        '
        '_ctlLabel_344
        '
        Me._ctlLabel_344.AutoSize = True
        Me._ctlLabel_344.BackColor = System.Drawing.Color.White
        Me._ctlLabel_344.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_344.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_344.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_344, CType(344, Short))
        Me._ctlLabel_344.Location = New System.Drawing.Point(638, 751)
        Me._ctlLabel_344.Name = "_ctlLabel_344"
        Me._ctlLabel_344.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_344.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_344.TabIndex = 343
        '
        '_ctlLabel_345
        '
        Me._ctlLabel_345.AutoSize = True
        Me._ctlLabel_345.BackColor = System.Drawing.Color.White
        Me._ctlLabel_345.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_345.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_345.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_345, CType(345, Short))
        Me._ctlLabel_345.Location = New System.Drawing.Point(640, 751)
        Me._ctlLabel_345.Name = "_ctlLabel_345"
        Me._ctlLabel_345.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_345.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_345.TabIndex = 344
        '
        '_ctlLabel_346
        '
        Me._ctlLabel_346.AutoSize = True
        Me._ctlLabel_346.BackColor = System.Drawing.Color.White
        Me._ctlLabel_346.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_346.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_346.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_346, CType(346, Short))
        Me._ctlLabel_346.Location = New System.Drawing.Point(646, 751)
        Me._ctlLabel_346.Name = "_ctlLabel_346"
        Me._ctlLabel_346.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_346.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_346.TabIndex = 345
        '
        '_ctlLabel_347
        '
        Me._ctlLabel_347.AutoSize = True
        Me._ctlLabel_347.BackColor = System.Drawing.Color.White
        Me._ctlLabel_347.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_347.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_347.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_347, CType(347, Short))
        Me._ctlLabel_347.Location = New System.Drawing.Point(649, 751)
        Me._ctlLabel_347.Name = "_ctlLabel_347"
        Me._ctlLabel_347.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_347.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_347.TabIndex = 346
        '
        '_ctlLabel_348
        '
        Me._ctlLabel_348.AutoSize = True
        Me._ctlLabel_348.BackColor = System.Drawing.Color.White
        Me._ctlLabel_348.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_348.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_348.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_348, CType(348, Short))
        Me._ctlLabel_348.Location = New System.Drawing.Point(654, 751)
        Me._ctlLabel_348.Name = "_ctlLabel_348"
        Me._ctlLabel_348.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_348.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_348.TabIndex = 347
        '
        '_ctlLabel_349
        '
        Me._ctlLabel_349.AutoSize = True
        Me._ctlLabel_349.BackColor = System.Drawing.Color.White
        Me._ctlLabel_349.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_349.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_349.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_349, CType(349, Short))
        Me._ctlLabel_349.Location = New System.Drawing.Point(659, 751)
        Me._ctlLabel_349.Name = "_ctlLabel_349"
        Me._ctlLabel_349.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_349.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_349.TabIndex = 348
        '
        '_ctlLabel_350
        '
        Me._ctlLabel_350.AutoSize = True
        Me._ctlLabel_350.BackColor = System.Drawing.Color.White
        Me._ctlLabel_350.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_350.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_350.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_350, CType(350, Short))
        Me._ctlLabel_350.Location = New System.Drawing.Point(670, 751)
        Me._ctlLabel_350.Name = "_ctlLabel_350"
        Me._ctlLabel_350.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_350.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_350.TabIndex = 349
        '
        '_ctlLabel_351
        '
        Me._ctlLabel_351.AutoSize = True
        Me._ctlLabel_351.BackColor = System.Drawing.Color.White
        Me._ctlLabel_351.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_351.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_351.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_351, CType(351, Short))
        Me._ctlLabel_351.Location = New System.Drawing.Point(675, 751)
        Me._ctlLabel_351.Name = "_ctlLabel_351"
        Me._ctlLabel_351.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_351.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_351.TabIndex = 350
        '
        '_ctlLabel_352
        '
        Me._ctlLabel_352.AutoSize = True
        Me._ctlLabel_352.BackColor = System.Drawing.Color.White
        Me._ctlLabel_352.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_352.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_352.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_352, CType(352, Short))
        Me._ctlLabel_352.Location = New System.Drawing.Point(687, 751)
        Me._ctlLabel_352.Name = "_ctlLabel_352"
        Me._ctlLabel_352.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_352.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_352.TabIndex = 351
        '
        '_ctlLabel_353
        '
        Me._ctlLabel_353.AutoSize = True
        Me._ctlLabel_353.BackColor = System.Drawing.Color.White
        Me._ctlLabel_353.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_353.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_353.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_353, CType(353, Short))
        Me._ctlLabel_353.Location = New System.Drawing.Point(258, 760)
        Me._ctlLabel_353.Name = "_ctlLabel_353"
        Me._ctlLabel_353.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_353.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_353.TabIndex = 352
        '
        '_ctlLabel_354
        '
        Me._ctlLabel_354.AutoSize = True
        Me._ctlLabel_354.BackColor = System.Drawing.Color.White
        Me._ctlLabel_354.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_354.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_354.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_354, CType(354, Short))
        Me._ctlLabel_354.Location = New System.Drawing.Point(284, 760)
        Me._ctlLabel_354.Name = "_ctlLabel_354"
        Me._ctlLabel_354.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_354.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_354.TabIndex = 353
        '
        '_ctlLabel_355
        '
        Me._ctlLabel_355.AutoSize = True
        Me._ctlLabel_355.BackColor = System.Drawing.Color.White
        Me._ctlLabel_355.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_355.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_355.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_355, CType(355, Short))
        Me._ctlLabel_355.Location = New System.Drawing.Point(258, 768)
        Me._ctlLabel_355.Name = "_ctlLabel_355"
        Me._ctlLabel_355.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_355.Size = New System.Drawing.Size(43, 10)
        Me._ctlLabel_355.TabIndex = 354
        Me._ctlLabel_355.Text = "ADDRESS"
        '
        '_ctlLabel_356
        '
        Me._ctlLabel_356.AutoSize = True
    End Sub
End Class
