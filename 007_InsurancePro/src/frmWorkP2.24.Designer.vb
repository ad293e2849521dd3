Partial Class frmWorkP2
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        '_ctlLabel_291
        '
        Me._ctlLabel_291.TabIndex = 292
        '
        '_ctlLabel_292
        '
        Me._ctlLabel_292.AutoSize = True
        Me._ctlLabel_292.BackColor = System.Drawing.Color.White
        Me._ctlLabel_292.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_292.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_292.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_292, CType(292, Short))
        Me._ctlLabel_292.Location = New System.Drawing.Point(520, 579)
        Me._ctlLabel_292.Name = "_ctlLabel_292"
        Me._ctlLabel_292.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_292.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_292.TabIndex = 293
        '
        '_ctlLabel_293
        '
        Me._ctlLabel_293.AutoSize = True
        Me._ctlLabel_293.BackColor = System.Drawing.Color.White
        Me._ctlLabel_293.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_293.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_293.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_293, CType(293, Short))
        Me._ctlLabel_293.Location = New System.Drawing.Point(537, 579)
        Me._ctlLabel_293.Name = "_ctlLabel_293"
        Me._ctlLabel_293.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_293.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_293.TabIndex = 294
        '
        '_ctlLabel_294
        '
        Me._ctlLabel_294.AutoSize = True
        Me._ctlLabel_294.BackColor = System.Drawing.Color.White
        Me._ctlLabel_294.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_294.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_294.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_294, CType(294, Short))
        Me._ctlLabel_294.Location = New System.Drawing.Point(545, 579)
        Me._ctlLabel_294.Name = "_ctlLabel_294"
        Me._ctlLabel_294.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_294.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_294.TabIndex = 295
        '
        '_ctlLabel_295
        '
        Me._ctlLabel_295.AutoSize = True
        Me._ctlLabel_295.BackColor = System.Drawing.Color.White
        Me._ctlLabel_295.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_295.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_295.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_295, CType(295, Short))
        Me._ctlLabel_295.Location = New System.Drawing.Point(564, 579)
        Me._ctlLabel_295.Name = "_ctlLabel_295"
        Me._ctlLabel_295.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_295.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_295.TabIndex = 296
        '
        '_ctlLabel_296
        '
        Me._ctlLabel_296.AutoSize = True
        Me._ctlLabel_296.BackColor = System.Drawing.Color.White
        Me._ctlLabel_296.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_296.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_296.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_296, CType(296, Short))
        Me._ctlLabel_296.Location = New System.Drawing.Point(567, 579)
        Me._ctlLabel_296.Name = "_ctlLabel_296"
        Me._ctlLabel_296.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_296.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_296.TabIndex = 297
        '
        '_ctlLabel_297
        '
        Me._ctlLabel_297.AutoSize = True
        Me._ctlLabel_297.BackColor = System.Drawing.Color.White
        Me._ctlLabel_297.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_297.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_297.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_297, CType(297, Short))
        Me._ctlLabel_297.Location = New System.Drawing.Point(596, 577)
        Me._ctlLabel_297.Name = "_ctlLabel_297"
        Me._ctlLabel_297.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_297.Size = New System.Drawing.Size(95, 10)
        Me._ctlLabel_297.TabIndex = 298
        Me._ctlLabel_297.Text = "NOT APPLICABLE IN MO"
        '
        '_ctlLabel_298
        '
        Me._ctlLabel_298.AutoSize = True
        Me._ctlLabel_298.BackColor = System.Drawing.Color.White
        Me._ctlLabel_298.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_298.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_298.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_298, CType(298, Short))
        Me._ctlLabel_298.Location = New System.Drawing.Point(616, 577)
        Me._ctlLabel_298.Name = "_ctlLabel_298"
        Me._ctlLabel_298.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_298.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_298.TabIndex = 299
        '
        '_ctlLabel_299
        '
        Me._ctlLabel_299.AutoSize = True
        Me._ctlLabel_299.BackColor = System.Drawing.Color.White
        Me._ctlLabel_299.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_299.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_299.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_299, CType(299, Short))
        Me._ctlLabel_299.Location = New System.Drawing.Point(665, 577)
        Me._ctlLabel_299.Name = "_ctlLabel_299"
        Me._ctlLabel_299.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_299.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_299.TabIndex = 300
        '
        '_ctlLabel_300
        '
        Me._ctlLabel_300.AutoSize = True
        Me._ctlLabel_300.BackColor = System.Drawing.Color.White
        Me._ctlLabel_300.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_300.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_300, CType(300, Short))
        Me._ctlLabel_300.Location = New System.Drawing.Point(676, 577)
        Me._ctlLabel_300.Name = "_ctlLabel_300"
        Me._ctlLabel_300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_300.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_300.TabIndex = 301
        '
        '_ctlLabel_301
        '
        Me._ctlLabel_301.AutoSize = True
        Me._ctlLabel_301.BackColor = System.Drawing.Color.White
        Me._ctlLabel_301.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_301.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_301.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_301, CType(301, Short))
        Me._ctlLabel_301.Location = New System.Drawing.Point(10, 593)
        Me._ctlLabel_301.Name = "_ctlLabel_301"
        Me._ctlLabel_301.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_301.Size = New System.Drawing.Size(257, 10)
        Me._ctlLabel_301.TabIndex = 302
        Me._ctlLabel_301.Text = "3 . ANY WORK PERFORMED UNDERGROUND OR ABOVE 15 FEET ?"
        '
        '_ctlLabel_302
        '
        Me._ctlLabel_302.AutoSize = True
        Me._ctlLabel_302.BackColor = System.Drawing.Color.White
        Me._ctlLabel_302.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_302.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_302.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_302, CType(302, Short))
        Me._ctlLabel_302.Location = New System.Drawing.Point(15, 593)
        Me._ctlLabel_302.Name = "_ctlLabel_302"
        Me._ctlLabel_302.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_302.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_302.TabIndex = 303
        '
        '_ctlLabel_303
        '
        Me._ctlLabel_303.AutoSize = True
        Me._ctlLabel_303.BackColor = System.Drawing.Color.White
        Me._ctlLabel_303.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_303.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_303.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_303, CType(303, Short))
        Me._ctlLabel_303.Location = New System.Drawing.Point(20, 593)
        Me._ctlLabel_303.Name = "_ctlLabel_303"
        Me._ctlLabel_303.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_303.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_303.TabIndex = 304
        '
        '_ctlLabel_304
        '
        Me._ctlLabel_304.AutoSize = True
        Me._ctlLabel_304.BackColor = System.Drawing.Color.White
        Me._ctlLabel_304.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_304.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_304.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_304, CType(304, Short))
        Me._ctlLabel_304.Location = New System.Drawing.Point(40, 593)
        Me._ctlLabel_304.Name = "_ctlLabel_304"
        Me._ctlLabel_304.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_304.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_304.TabIndex = 305
        '
        '_ctlLabel_305
        '
        Me._ctlLabel_305.AutoSize = True
        Me._ctlLabel_305.BackColor = System.Drawing.Color.White
        Me._ctlLabel_305.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_305.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_305.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_305, CType(305, Short))
        Me._ctlLabel_305.Location = New System.Drawing.Point(67, 593)
        Me._ctlLabel_305.Name = "_ctlLabel_305"
        Me._ctlLabel_305.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_305.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_305.TabIndex = 306
        '
        '_ctlLabel_306
        '
        Me._ctlLabel_306.AutoSize = True
        Me._ctlLabel_306.BackColor = System.Drawing.Color.White
        Me._ctlLabel_306.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_306.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_306.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_306, CType(306, Short))
        Me._ctlLabel_306.Location = New System.Drawing.Point(117, 593)
        Me._ctlLabel_306.Name = "_ctlLabel_306"
        Me._ctlLabel_306.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_306.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_306.TabIndex = 307
        '
        '_ctlLabel_307
        '
        Me._ctlLabel_307.AutoSize = True
        Me._ctlLabel_307.BackColor = System.Drawing.Color.White
        Me._ctlLabel_307.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_307.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_307.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_307, CType(307, Short))
        Me._ctlLabel_307.Location = New System.Drawing.Point(181, 593)
        Me._ctlLabel_307.Name = "_ctlLabel_307"
        Me._ctlLabel_307.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_307.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_307.TabIndex = 308
        '
        '_ctlLabel_308
        '
        Me._ctlLabel_308.AutoSize = True
        Me._ctlLabel_308.BackColor = System.Drawing.Color.White
        Me._ctlLabel_308.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_308.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_308.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_308, CType(308, Short))
        Me._ctlLabel_308.Location = New System.Drawing.Point(195, 593)
        Me._ctlLabel_308.Name = "_ctlLabel_308"
        Me._ctlLabel_308.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_308.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_308.TabIndex = 309
        '
        '_ctlLabel_309
        '
        Me._ctlLabel_309.AutoSize = True
        Me._ctlLabel_309.BackColor = System.Drawing.Color.White
        Me._ctlLabel_309.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_309.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_309.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_309, CType(309, Short))
        Me._ctlLabel_309.Location = New System.Drawing.Point(224, 593)
        Me._ctlLabel_309.Name = "_ctlLabel_309"
        Me._ctlLabel_309.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_309.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_309.TabIndex = 310
        '
        '_ctlLabel_310
        '
        Me._ctlLabel_310.AutoSize = True
        Me._ctlLabel_310.BackColor = System.Drawing.Color.White
        Me._ctlLabel_310.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_310.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_310.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_310, CType(310, Short))
        Me._ctlLabel_310.Location = New System.Drawing.Point(237, 593)
        Me._ctlLabel_310.Name = "_ctlLabel_310"
        Me._ctlLabel_310.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_310.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_310.TabIndex = 311
        '
        '_ctlLabel_311
        '
        Me._ctlLabel_311.AutoSize = True
        Me._ctlLabel_311.BackColor = System.Drawing.Color.White
        Me._ctlLabel_311.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_311.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_311.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_311, CType(311, Short))
        Me._ctlLabel_311.Location = New System.Drawing.Point(256, 593)
        Me._ctlLabel_311.Name = "_ctlLabel_311"
        Me._ctlLabel_311.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_311.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_311.TabIndex = 312
        '
        '_ctlLabel_312
        '
        Me._ctlLabel_312.AutoSize = True
        Me._ctlLabel_312.BackColor = System.Drawing.Color.White
        Me._ctlLabel_312.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_312.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_312.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_312, CType(312, Short))
        Me._ctlLabel_312.Location = New System.Drawing.Point(395, 593)
        Me._ctlLabel_312.Name = "_ctlLabel_312"
        Me._ctlLabel_312.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_312.Size = New System.Drawing.Size(188, 10)
        Me._ctlLabel_312.TabIndex = 313
        Me._ctlLabel_312.Text = "19 . ARE EMPLOYEE HEALTH PLANS PROVIDED ?"
        '
        '_ctlLabel_313
        '
        Me._ctlLabel_313.AutoSize = True
        Me._ctlLabel_313.BackColor = System.Drawing.Color.White
        Me._ctlLabel_313.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_313.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_313.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_313, CType(313, Short))
        Me._ctlLabel_313.Location = New System.Drawing.Point(405, 593)
        Me._ctlLabel_313.Name = "_ctlLabel_313"
        Me._ctlLabel_313.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_313.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_313.TabIndex = 314
        '
        '_ctlLabel_314
        '
        Me._ctlLabel_314.AutoSize = True
        Me._ctlLabel_314.BackColor = System.Drawing.Color.White
        Me._ctlLabel_314.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_314.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_314.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_314, CType(314, Short))
        Me._ctlLabel_314.Location = New System.Drawing.Point(410, 593)
        Me._ctlLabel_314.Name = "_ctlLabel_314"
        Me._ctlLabel_314.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_314.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_314.TabIndex = 315
        '
        '_ctlLabel_315
        '
        Me._ctlLabel_315.AutoSize = True
        Me._ctlLabel_315.BackColor = System.Drawing.Color.White
        Me._ctlLabel_315.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_315.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_315.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_315, CType(315, Short))
        Me._ctlLabel_315.Location = New System.Drawing.Point(428, 593)
        Me._ctlLabel_315.Name = "_ctlLabel_315"
        Me._ctlLabel_315.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_315.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_315.TabIndex = 316
        '
        '_ctlLabel_316
        '
        Me._ctlLabel_316.AutoSize = True
        Me._ctlLabel_316.BackColor = System.Drawing.Color.White
        Me._ctlLabel_316.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_316.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_316.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_316, CType(316, Short))
        Me._ctlLabel_316.Location = New System.Drawing.Point(472, 593)
        Me._ctlLabel_316.Name = "_ctlLabel_316"
        Me._ctlLabel_316.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_316.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_316.TabIndex = 317
        '
        '_ctlLabel_317
        '
        Me._ctlLabel_317.AutoSize = True
        Me._ctlLabel_317.BackColor = System.Drawing.Color.White
        Me._ctlLabel_317.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_317.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_317.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_317, CType(317, Short))
        Me._ctlLabel_317.Location = New System.Drawing.Point(505, 593)
        Me._ctlLabel_317.Name = "_ctlLabel_317"
        Me._ctlLabel_317.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_317.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_317.TabIndex = 318
        '
        '_ctlLabel_318
        '
        Me._ctlLabel_318.AutoSize = True
        Me._ctlLabel_318.BackColor = System.Drawing.Color.White
        Me._ctlLabel_318.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_318.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_318.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_318, CType(318, Short))
        Me._ctlLabel_318.Location = New System.Drawing.Point(533, 593)
        Me._ctlLabel_318.Name = "_ctlLabel_318"
        Me._ctlLabel_318.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_318.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_318.TabIndex = 319
        '
        '_ctlLabel_319
        '
        Me._ctlLabel_319.AutoSize = True
        Me._ctlLabel_319.BackColor = System.Drawing.Color.White
        Me._ctlLabel_319.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_319.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_319.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_319, CType(319, Short))
        Me._ctlLabel_319.Location = New System.Drawing.Point(573, 593)
        Me._ctlLabel_319.Name = "_ctlLabel_319"
        Me._ctlLabel_319.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_319.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_319.TabIndex = 320
        '
        '_ctlLabel_320
        '
        Me._ctlLabel_320.AutoSize = True
        Me._ctlLabel_320.BackColor = System.Drawing.Color.White
        Me._ctlLabel_320.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_320.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_320.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_320, CType(320, Short))
        Me._ctlLabel_320.Location = New System.Drawing.Point(10, 609)
        Me._ctlLabel_320.Name = "_ctlLabel_320"
        Me._ctlLabel_320.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_320.Size = New System.Drawing.Size(328, 10)
        Me._ctlLabel_320.TabIndex = 321
        Me._ctlLabel_320.Text = "4 . ANY WORK PERFORMED ON BARGES , VESSELS , DOCKS , BRIDGE OVER WATER ?"
        '
        '_ctlLabel_321
        '
        Me._ctlLabel_321.AutoSize = True
        Me._ctlLabel_321.BackColor = System.Drawing.Color.White
        Me._ctlLabel_321.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_321.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_321.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_321, CType(321, Short))
        Me._ctlLabel_321.Location = New System.Drawing.Point(15, 609)
        Me._ctlLabel_321.Name = "_ctlLabel_321"
        Me._ctlLabel_321.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_321.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_321.TabIndex = 322
        '
        '_ctlLabel_322
        '
        Me._ctlLabel_322.AutoSize = True
        Me._ctlLabel_322.BackColor = System.Drawing.Color.White
        Me._ctlLabel_322.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_322.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_322.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_322, CType(322, Short))
        Me._ctlLabel_322.Location = New System.Drawing.Point(20, 609)
        Me._ctlLabel_322.Name = "_ctlLabel_322"
        Me._ctlLabel_322.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_322.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_322.TabIndex = 323
        '
        '_ctlLabel_323
        '
        Me._ctlLabel_323.AutoSize = True
        Me._ctlLabel_323.BackColor = System.Drawing.Color.White
        Me._ctlLabel_323.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_323.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_323.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_323, CType(323, Short))
        Me._ctlLabel_323.Location = New System.Drawing.Point(40, 609)
        Me._ctlLabel_323.Name = "_ctlLabel_323"
        Me._ctlLabel_323.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_323.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_323.TabIndex = 324
        '
        '_ctlLabel_324
        '
        Me._ctlLabel_324.AutoSize = True
        Me._ctlLabel_324.BackColor = System.Drawing.Color.White
        Me._ctlLabel_324.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_324.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_324.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_324, CType(324, Short))
        Me._ctlLabel_324.Location = New System.Drawing.Point(67, 609)
        Me._ctlLabel_324.Name = "_ctlLabel_324"
        Me._ctlLabel_324.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_324.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_324.TabIndex = 325
        '
        '_ctlLabel_325
        '
        Me._ctlLabel_325.AutoSize = True
        Me._ctlLabel_325.BackColor = System.Drawing.Color.White
        Me._ctlLabel_325.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_325.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_325.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_325, CType(325, Short))
        Me._ctlLabel_325.Location = New System.Drawing.Point(117, 609)
        Me._ctlLabel_325.Name = "_ctlLabel_325"
        Me._ctlLabel_325.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_325.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_325.TabIndex = 326
        '
        '_ctlLabel_326
        '
        Me._ctlLabel_326.AutoSize = True
        Me._ctlLabel_326.BackColor = System.Drawing.Color.White
        Me._ctlLabel_326.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_326.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_326.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_326, CType(326, Short))
        Me._ctlLabel_326.Location = New System.Drawing.Point(132, 609)
        Me._ctlLabel_326.Name = "_ctlLabel_326"
        Me._ctlLabel_326.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_326.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_326.TabIndex = 327
        '
        '_ctlLabel_327
        '
        Me._ctlLabel_327.AutoSize = True
        Me._ctlLabel_327.BackColor = System.Drawing.Color.White
        Me._ctlLabel_327.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_327.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_327.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_327, CType(327, Short))
        Me._ctlLabel_327.Location = New System.Drawing.Point(163, 609)
        Me._ctlLabel_327.Name = "_ctlLabel_327"
        Me._ctlLabel_327.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_327.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_327.TabIndex = 328
        '
        '_ctlLabel_328
        '
        Me._ctlLabel_328.AutoSize = True
        Me._ctlLabel_328.BackColor = System.Drawing.Color.White
        Me._ctlLabel_328.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_328.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_328.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_328, CType(328, Short))
        Me._ctlLabel_328.Location = New System.Drawing.Point(168, 609)
        Me._ctlLabel_328.Name = "_ctlLabel_328"
        Me._ctlLabel_328.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_328.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_328.TabIndex = 329
        '
        '_ctlLabel_329
        '
        Me._ctlLabel_329.AutoSize = True
        Me._ctlLabel_329.BackColor = System.Drawing.Color.White
        Me._ctlLabel_329.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_329.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_329.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_329, CType(329, Short))
        Me._ctlLabel_329.Location = New System.Drawing.Point(202, 609)
        Me._ctlLabel_329.Name = "_ctlLabel_329"
        Me._ctlLabel_329.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_329.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_329.TabIndex = 330
        '
        '_ctlLabel_330
        '
        Me._ctlLabel_330.AutoSize = True
        Me._ctlLabel_330.BackColor = System.Drawing.Color.White
        Me._ctlLabel_330.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_330.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_330.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_330, CType(330, Short))
        Me._ctlLabel_330.Location = New System.Drawing.Point(207, 609)
        Me._ctlLabel_330.Name = "_ctlLabel_330"
        Me._ctlLabel_330.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_330.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_330.TabIndex = 331
        '
        '_ctlLabel_331
        '
        Me._ctlLabel_331.AutoSize = True
        Me._ctlLabel_331.BackColor = System.Drawing.Color.White
        Me._ctlLabel_331.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_331.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_331.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_331, CType(331, Short))
        Me._ctlLabel_331.Location = New System.Drawing.Point(235, 609)
        Me._ctlLabel_331.Name = "_ctlLabel_331"
        Me._ctlLabel_331.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_331.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_331.TabIndex = 332
        '
        '_ctlLabel_332
        '
        Me._ctlLabel_332.AutoSize = True
        Me._ctlLabel_332.BackColor = System.Drawing.Color.White
        Me._ctlLabel_332.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_332.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_332.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_332, CType(332, Short))
        Me._ctlLabel_332.Location = New System.Drawing.Point(241, 609)
        Me._ctlLabel_332.Name = "_ctlLabel_332"
        Me._ctlLabel_332.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_332.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_332.TabIndex = 333
        '
        '_ctlLabel_333
        '
        Me._ctlLabel_333.AutoSize = True
        Me._ctlLabel_333.BackColor = System.Drawing.Color.White
        Me._ctlLabel_333.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_333.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_333.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_333, CType(333, Short))
        Me._ctlLabel_333.Location = New System.Drawing.Point(272, 609)
        Me._ctlLabel_333.Name = "_ctlLabel_333"
        Me._ctlLabel_333.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_333.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_333.TabIndex = 334
        '
        '_ctlLabel_334
        '
        Me._ctlLabel_334.AutoSize = True
        Me._ctlLabel_334.BackColor = System.Drawing.Color.White
        Me._ctlLabel_334.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_334.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_334.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_334, CType(334, Short))
        Me._ctlLabel_334.Location = New System.Drawing.Point(296, 609)
        Me._ctlLabel_334.Name = "_ctlLabel_334"
        Me._ctlLabel_334.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_334.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_334.TabIndex = 335
        '
        '_ctlLabel_335
        '
        Me._ctlLabel_335.AutoSize = True
        Me._ctlLabel_335.BackColor = System.Drawing.Color.White
        Me._ctlLabel_335.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_335.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_335.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_335, CType(335, Short))
        Me._ctlLabel_335.Location = New System.Drawing.Point(324, 609)
        Me._ctlLabel_335.Name = "_ctlLabel_335"
        Me._ctlLabel_335.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_335.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_335.TabIndex = 336
        '
        '_ctlLabel_336
        '
        Me._ctlLabel_336.AutoSize = True
        Me._ctlLabel_336.BackColor = System.Drawing.Color.White
        Me._ctlLabel_336.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_336.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_336.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_336, CType(336, Short))
        Me._ctlLabel_336.Location = New System.Drawing.Point(395, 609)
        Me._ctlLabel_336.Name = "_ctlLabel_336"
        Me._ctlLabel_336.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_336.Size = New System.Drawing.Size(320, 10)
        Me._ctlLabel_336.TabIndex = 337
        Me._ctlLabel_336.Text = "20 . IS THERE A LABOR INTERCHANGE WITH ANY OTHER BUSINESS / SUBSIDIARY ?"
        '
        '_ctlLabel_337
        '
        Me._ctlLabel_337.AutoSize = True
        Me._ctlLabel_337.BackColor = System.Drawing.Color.White
        Me._ctlLabel_337.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_337.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_337.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_337, CType(337, Short))
        Me._ctlLabel_337.Location = New System.Drawing.Point(405, 609)
        Me._ctlLabel_337.Name = "_ctlLabel_337"
        Me._ctlLabel_337.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_337.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_337.TabIndex = 338
        '
        '_ctlLabel_338
        '
        Me._ctlLabel_338.AutoSize = True
        Me._ctlLabel_338.BackColor = System.Drawing.Color.White
        Me._ctlLabel_338.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_338.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_338.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_338, CType(338, Short))
        Me._ctlLabel_338.Location = New System.Drawing.Point(410, 609)
        Me._ctlLabel_338.Name = "_ctlLabel_338"
        Me._ctlLabel_338.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_338.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_338.TabIndex = 339
        '
        '_ctlLabel_339
        '
        Me._ctlLabel_339.AutoSize = True
        Me._ctlLabel_339.BackColor = System.Drawing.Color.White
        Me._ctlLabel_339.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_339.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_339.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_339, CType(339, Short))
        Me._ctlLabel_339.Location = New System.Drawing.Point(420, 609)
        Me._ctlLabel_339.Name = "_ctlLabel_339"
        Me._ctlLabel_339.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_339.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_339.TabIndex = 340
        '
        '_ctlLabel_340
        '
        Me._ctlLabel_340.AutoSize = True
        Me._ctlLabel_340.BackColor = System.Drawing.Color.White
        Me._ctlLabel_340.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_340.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_340.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_340, CType(340, Short))
        Me._ctlLabel_340.Location = New System.Drawing.Point(447, 609)
        Me._ctlLabel_340.Name = "_ctlLabel_340"
        Me._ctlLabel_340.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_340.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_340.TabIndex = 341
        '
        '_ctlLabel_341
        '
        Me._ctlLabel_341.AutoSize = True
        Me._ctlLabel_341.BackColor = System.Drawing.Color.White
        Me._ctlLabel_341.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_341.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_341.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_341, CType(341, Short))
        Me._ctlLabel_341.Location = New System.Drawing.Point(456, 609)
        Me._ctlLabel_341.Name = "_ctlLabel_341"
        Me._ctlLabel_341.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_341.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_341.TabIndex = 342
        '
        '_ctlLabel_342
        '
        Me._ctlLabel_342.AutoSize = True
        Me._ctlLabel_342.BackColor = System.Drawing.Color.White
        Me._ctlLabel_342.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_342.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_342.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_342, CType(342, Short))
        Me._ctlLabel_342.Location = New System.Drawing.Point(485, 609)
        Me._ctlLabel_342.Name = "_ctlLabel_342"
        Me._ctlLabel_342.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_342.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_342.TabIndex = 343
        '
        '_ctlLabel_343
        '
        Me._ctlLabel_343.AutoSize = True
        Me._ctlLabel_343.BackColor = System.Drawing.Color.White
        Me._ctlLabel_343.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_343.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_343.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_343, CType(343, Short))
        Me._ctlLabel_343.Location = New System.Drawing.Point(543, 609)
        Me._ctlLabel_343.Name = "_ctlLabel_343"
        Me._ctlLabel_343.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_343.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_343.TabIndex = 344
        '
        '_ctlLabel_344
        '
        Me._ctlLabel_344.AutoSize = True
        Me._ctlLabel_344.BackColor = System.Drawing.Color.White
        Me._ctlLabel_344.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_344.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_344.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_344, CType(344, Short))
        Me._ctlLabel_344.Location = New System.Drawing.Point(567, 609)
        Me._ctlLabel_344.Name = "_ctlLabel_344"
        Me._ctlLabel_344.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_344.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_344.TabIndex = 345
        '
        '_ctlLabel_345
        '
        Me._ctlLabel_345.AutoSize = True
        Me._ctlLabel_345.BackColor = System.Drawing.Color.White
        Me._ctlLabel_345.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_345.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_345.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_345, CType(345, Short))
        Me._ctlLabel_345.Location = New System.Drawing.Point(586, 609)
        Me._ctlLabel_345.Name = "_ctlLabel_345"
        Me._ctlLabel_345.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_345.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_345.TabIndex = 346
        '
        '_ctlLabel_346
        '
        Me._ctlLabel_346.AutoSize = True
        Me._ctlLabel_346.BackColor = System.Drawing.Color.White
        Me._ctlLabel_346.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_346.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_346.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_346, CType(346, Short))
        Me._ctlLabel_346.Location = New System.Drawing.Point(615, 609)
        Me._ctlLabel_346.Name = "_ctlLabel_346"
        Me._ctlLabel_346.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_346.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_346.TabIndex = 347
        '
        '_ctlLabel_347
        '
        Me._ctlLabel_347.AutoSize = True
        Me._ctlLabel_347.BackColor = System.Drawing.Color.White
        Me._ctlLabel_347.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_347.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_347.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_347, CType(347, Short))
        Me._ctlLabel_347.Location = New System.Drawing.Point(654, 609)
        Me._ctlLabel_347.Name = "_ctlLabel_347"
        Me._ctlLabel_347.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_347.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_347.TabIndex = 348
        '
        '_ctlLabel_348
        '
        Me._ctlLabel_348.AutoSize = True
        Me._ctlLabel_348.BackColor = System.Drawing.Color.White
        Me._ctlLabel_348.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_348.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_348.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_348, CType(348, Short))
        Me._ctlLabel_348.Location = New System.Drawing.Point(657, 609)
        Me._ctlLabel_348.Name = "_ctlLabel_348"
        Me._ctlLabel_348.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_348.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_348.TabIndex = 349
        '
        '_ctlLabel_349
        '
        Me._ctlLabel_349.AutoSize = True
        Me._ctlLabel_349.BackColor = System.Drawing.Color.White
        Me._ctlLabel_349.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_349.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_349.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_349, CType(349, Short))
        Me._ctlLabel_349.Location = New System.Drawing.Point(704, 609)
        Me._ctlLabel_349.Name = "_ctlLabel_349"
        Me._ctlLabel_349.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_349.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_349.TabIndex = 350
        '
        '_ctlLabel_350
        '
        Me._ctlLabel_350.AutoSize = True
        Me._ctlLabel_350.BackColor = System.Drawing.Color.White
        Me._ctlLabel_350.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_350.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_350.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_350, CType(350, Short))
        Me._ctlLabel_350.Location = New System.Drawing.Point(10, 625)
        Me._ctlLabel_350.Name = "_ctlLabel_350"
        Me._ctlLabel_350.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_350.Size = New System.Drawing.Size(247, 10)
        Me._ctlLabel_350.TabIndex = 351
        Me._ctlLabel_350.Text = "5 . IS APPLICANT ENGAGED IN ANY OTHER KIND OF BUSINESS ?"
        '
        '_ctlLabel_351
        '
        Me._ctlLabel_351.AutoSize = True
        Me._ctlLabel_351.BackColor = System.Drawing.Color.White
        Me._ctlLabel_351.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_351.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_351.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_351, CType(351, Short))
        Me._ctlLabel_351.Location = New System.Drawing.Point(15, 625)
        Me._ctlLabel_351.Name = "_ctlLabel_351"
        Me._ctlLabel_351.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_351.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_351.TabIndex = 352
        '
        '_ctlLabel_352
        '
        Me._ctlLabel_352.AutoSize = True
        Me._ctlLabel_352.BackColor = System.Drawing.Color.White
        Me._ctlLabel_352.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_352.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_352.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_352, CType(352, Short))
        Me._ctlLabel_352.Location = New System.Drawing.Point(20, 625)
        Me._ctlLabel_352.Name = "_ctlLabel_352"
        Me._ctlLabel_352.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_352.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_352.TabIndex = 353
        '
        '_ctlLabel_353
        '
        Me._ctlLabel_353.AutoSize = True
        Me._ctlLabel_353.BackColor = System.Drawing.Color.White
        Me._ctlLabel_353.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_353.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_353.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_353, CType(353, Short))
        Me._ctlLabel_353.Location = New System.Drawing.Point(30, 625)
        Me._ctlLabel_353.Name = "_ctlLabel_353"
        Me._ctlLabel_353.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_353.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_353.TabIndex = 354
        '
        '_ctlLabel_354
        '
        Me._ctlLabel_354.AutoSize = True
        Me._ctlLabel_354.BackColor = System.Drawing.Color.White
        Me._ctlLabel_354.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_354.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_354.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_354, CType(354, Short))
        Me._ctlLabel_354.Location = New System.Drawing.Point(77, 625)
        Me._ctlLabel_354.Name = "_ctlLabel_354"
        Me._ctlLabel_354.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_354.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_354.TabIndex = 355
        '
        '_ctlLabel_355
        '
        Me._ctlLabel_355.AutoSize = True
        Me._ctlLabel_355.BackColor = System.Drawing.Color.White
        Me._ctlLabel_355.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_355.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_355.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_355, CType(355, Short))
        Me._ctlLabel_355.Location = New System.Drawing.Point(117, 625)
        Me._ctlLabel_355.Name = "_ctlLabel_355"
        Me._ctlLabel_355.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_355.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_355.TabIndex = 356
        '
        '_ctlLabel_356
        '
        Me._ctlLabel_356.AutoSize = True
        Me._ctlLabel_356.BackColor = System.Drawing.Color.White
        Me._ctlLabel_356.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_356.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_356.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_356, CType(356, Short))
        Me._ctlLabel_356.Location = New System.Drawing.Point(128, 625)
        Me._ctlLabel_356.Name = "_ctlLabel_356"
        Me._ctlLabel_356.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_356.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_356.TabIndex = 357
        '
        '_ctlLabel_357
        '
        Me._ctlLabel_357.AutoSize = True
        Me._ctlLabel_357.BackColor = System.Drawing.Color.White
        Me._ctlLabel_357.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_357.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_357.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_357, CType(357, Short))
        Me._ctlLabel_357.Location = New System.Drawing.Point(147, 625)
        Me._ctlLabel_357.Name = "_ctlLabel_357"
        Me._ctlLabel_357.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_357.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_357.TabIndex = 358
        '
        '_ctlLabel_358
        '
        Me._ctlLabel_358.AutoSize = True
        Me._ctlLabel_358.BackColor = System.Drawing.Color.White
        Me._ctlLabel_358.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_358.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_358.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_358, CType(358, Short))
        Me._ctlLabel_358.Location = New System.Drawing.Point(199, 625)
        Me._ctlLabel_358.Name = "_ctlLabel_358"
        Me._ctlLabel_358.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_358.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_358.TabIndex = 360
        '
        '_ctlLabel_359
        '
        Me._ctlLabel_359.AutoSize = True
        Me._ctlLabel_359.BackColor = System.Drawing.Color.White
        Me._ctlLabel_359.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_359.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_359.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_359, CType(359, Short))
        Me._ctlLabel_359.Location = New System.Drawing.Point(212, 625)
        Me._ctlLabel_359.Name = "_ctlLabel_359"
        Me._ctlLabel_359.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_359.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_359.TabIndex = 361
        '
        '_ctlLabel_360
        '
        Me._ctlLabel_360.AutoSize = True
        Me._ctlLabel_360.BackColor = System.Drawing.Color.White
        Me._ctlLabel_360.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_360.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_360.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_360, CType(360, Short))
        Me._ctlLabel_360.Location = New System.Drawing.Point(251, 625)
        Me._ctlLabel_360.Name = "_ctlLabel_360"
        Me._ctlLabel_360.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_360.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_360.TabIndex = 362
        '
        '_ctlLabel_361
        '
        Me._ctlLabel_361.AutoSize = True
        Me._ctlLabel_361.BackColor = System.Drawing.Color.White
        Me._ctlLabel_361.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_361.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_361.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_361, CType(361, Short))
        Me._ctlLabel_361.Location = New System.Drawing.Point(395, 625)
        Me._ctlLabel_361.Name = "_ctlLabel_361"
        Me._ctlLabel_361.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_361.Size = New System.Drawing.Size(264, 10)
        Me._ctlLabel_361.TabIndex = 363
        Me._ctlLabel_361.Text = "21 . DO YOU LEASE EMPLOYEES TO OR FROM OTHER EMPLOYERS ?"
        '
        '_ctlLabel_362
        '
        Me._ctlLabel_362.AutoSize = True
        Me._ctlLabel_362.BackColor = System.Drawing.Color.White
        Me._ctlLabel_362.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_362.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_362.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_362, CType(362, Short))
        Me._ctlLabel_362.Location = New System.Drawing.Point(405, 625)
        Me._ctlLabel_362.Name = "_ctlLabel_362"
        Me._ctlLabel_362.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_362.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_362.TabIndex = 364
        '
        '_ctlLabel_363
        '
        Me._ctlLabel_363.AutoSize = True
        Me._ctlLabel_363.BackColor = System.Drawing.Color.White
        Me._ctlLabel_363.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_363.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_363.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_363, CType(363, Short))
        Me._ctlLabel_363.Location = New System.Drawing.Point(410, 625)
        Me._ctlLabel_363.Name = "_ctlLabel_363"
        Me._ctlLabel_363.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_363.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_363.TabIndex = 365
        '
        '_ctlLabel_364
        '
        Me._ctlLabel_364.AutoSize = True
        Me._ctlLabel_364.BackColor = System.Drawing.Color.White
        Me._ctlLabel_364.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_364.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_364.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_364, CType(364, Short))
        Me._ctlLabel_364.Location = New System.Drawing.Point(424, 625)
        Me._ctlLabel_364.Name = "_ctlLabel_364"
        Me._ctlLabel_364.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_364.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_364.TabIndex = 366
        '
        '_ctlLabel_365
        '
        Me._ctlLabel_365.AutoSize = True
        Me._ctlLabel_365.BackColor = System.Drawing.Color.White
        Me._ctlLabel_365.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_365.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_365.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_365, CType(365, Short))
        Me._ctlLabel_365.Location = New System.Drawing.Point(444, 625)
        Me._ctlLabel_365.Name = "_ctlLabel_365"
        Me._ctlLabel_365.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_365.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_365.TabIndex = 367
        '
        '_ctlLabel_366
        '
        Me._ctlLabel_366.AutoSize = True
        Me._ctlLabel_366.BackColor = System.Drawing.Color.White
        Me._ctlLabel_366.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_366.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_366.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_366, CType(366, Short))
        Me._ctlLabel_366.Location = New System.Drawing.Point(471, 625)
        Me._ctlLabel_366.Name = "_ctlLabel_366"
        Me._ctlLabel_366.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_366.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_366.TabIndex = 368
        '
        '_ctlLabel_367
        '
        Me._ctlLabel_367.AutoSize = True
        Me._ctlLabel_367.BackColor = System.Drawing.Color.White
        Me._ctlLabel_367.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
