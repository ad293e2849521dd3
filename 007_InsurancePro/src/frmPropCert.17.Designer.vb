Partial Class frmPropCert
  Inherits frmLegacyACORDForm

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart9()

    _ctlLabel_287.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_287, CType(287, Short))
    _ctlLabel_287.Location = New System.Drawing.Point(709, 905)
    _ctlLabel_287.Name = "_ctlLabel_287"
    _ctlLabel_287.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_287.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_287.TabIndex = 295
    _ctlLabel_288.AutoSize = True
    _ctlLabel_288.BackColor = System.Drawing.Color.White
    _ctlLabel_288.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_288.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_288.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_288, CType(288, Short))
    _ctlLabel_288.Location = New System.Drawing.Point(727, 905)
    _ctlLabel_288.Name = "_ctlLabel_288"
    _ctlLabel_288.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_288.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_288.TabIndex = 296
    _ctlLabel_289.AutoSize = True
    _ctlLabel_289.BackColor = System.Drawing.Color.White
    _ctlLabel_289.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_289.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_289.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_289, CType(289, Short))
    _ctlLabel_289.Location = New System.Drawing.Point(407, 920)
    _ctlLabel_289.Name = "_ctlLabel_289"
    _ctlLabel_289.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_289.Size = New System.Drawing.Size(316, 10)
    _ctlLabel_289.TabIndex = 297
    _ctlLabel_289.Text = "BUT FAILURE TO MAIL SUCH NOTICE SHALL IMPOSE NO OBLIGATION OR LIABILITY"
    _ctlLabel_290.AutoSize = True
    _ctlLabel_290.BackColor = System.Drawing.Color.White
    _ctlLabel_290.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_290.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_290.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_290, CType(290, Short))
    _ctlLabel_290.Location = New System.Drawing.Point(425, 920)
    _ctlLabel_290.Name = "_ctlLabel_290"
    _ctlLabel_290.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_290.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_290.TabIndex = 298
    _ctlLabel_291.AutoSize = True
    _ctlLabel_291.BackColor = System.Drawing.Color.White
    _ctlLabel_291.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_291.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_291.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_291, CType(291, Short))
    _ctlLabel_291.Location = New System.Drawing.Point(460, 920)
    _ctlLabel_291.Name = "_ctlLabel_291"
    _ctlLabel_291.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_291.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_291.TabIndex = 299
    _ctlLabel_292.AutoSize = True
    _ctlLabel_292.BackColor = System.Drawing.Color.White
    _ctlLabel_292.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_292.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_292.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_292, CType(292, Short))
    _ctlLabel_292.Location = New System.Drawing.Point(473, 920)
    _ctlLabel_292.Name = "_ctlLabel_292"
    _ctlLabel_292.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_292.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_292.TabIndex = 300
    _ctlLabel_293.AutoSize = True
    _ctlLabel_293.BackColor = System.Drawing.Color.White
    _ctlLabel_293.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_293.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_293.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_293, CType(293, Short))
    _ctlLabel_293.Location = New System.Drawing.Point(495, 920)
    _ctlLabel_293.Name = "_ctlLabel_293"
    _ctlLabel_293.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_293.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_293.TabIndex = 301
    _ctlLabel_294.AutoSize = True
    _ctlLabel_294.BackColor = System.Drawing.Color.White
    _ctlLabel_294.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_294.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_294.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_294, CType(294, Short))
    _ctlLabel_294.Location = New System.Drawing.Point(519, 920)
    _ctlLabel_294.Name = "_ctlLabel_294"
    _ctlLabel_294.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_294.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_294.TabIndex = 302
    _ctlLabel_295.AutoSize = True
    _ctlLabel_295.BackColor = System.Drawing.Color.White
    _ctlLabel_295.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_295.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_295.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_295, CType(295, Short))
    _ctlLabel_295.Location = New System.Drawing.Point(551, 920)
    _ctlLabel_295.Name = "_ctlLabel_295"
    _ctlLabel_295.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_295.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_295.TabIndex = 303
    _ctlLabel_296.AutoSize = True
    _ctlLabel_296.BackColor = System.Drawing.Color.White
    _ctlLabel_296.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_296.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_296.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_296, CType(296, Short))
    _ctlLabel_296.Location = New System.Drawing.Point(578, 920)
    _ctlLabel_296.Name = "_ctlLabel_296"
    _ctlLabel_296.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_296.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_296.TabIndex = 304
    _ctlLabel_297.AutoSize = True
    _ctlLabel_297.BackColor = System.Drawing.Color.White
    _ctlLabel_297.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_297.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_297.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_297, CType(297, Short))
    _ctlLabel_297.Location = New System.Drawing.Point(610, 920)
    _ctlLabel_297.Name = "_ctlLabel_297"
    _ctlLabel_297.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_297.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_297.TabIndex = 305
    _ctlLabel_298.AutoSize = True
    _ctlLabel_298.BackColor = System.Drawing.Color.White
    _ctlLabel_298.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_298.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_298.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_298, CType(298, Short))
    _ctlLabel_298.Location = New System.Drawing.Point(625, 920)
    _ctlLabel_298.Name = "_ctlLabel_298"
    _ctlLabel_298.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_298.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_298.TabIndex = 306
    _ctlLabel_299.AutoSize = True
    _ctlLabel_299.BackColor = System.Drawing.Color.White
    _ctlLabel_299.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_299.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_299.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_299, CType(299, Short))
    _ctlLabel_299.Location = New System.Drawing.Point(675, 920)
    _ctlLabel_299.Name = "_ctlLabel_299"
    _ctlLabel_299.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_299.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_299.TabIndex = 307
    _ctlLabel_300.AutoSize = True
    _ctlLabel_300.BackColor = System.Drawing.Color.White
    _ctlLabel_300.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_300.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_300.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_300, CType(300, Short))
    _ctlLabel_300.Location = New System.Drawing.Point(689, 920)
    _ctlLabel_300.Name = "_ctlLabel_300"
    _ctlLabel_300.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_300.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_300.TabIndex = 308
    _ctlLabel_301.AutoSize = True
    _ctlLabel_301.BackColor = System.Drawing.Color.White
    _ctlLabel_301.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_301.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_301.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_301, CType(301, Short))
    _ctlLabel_301.Location = New System.Drawing.Point(407, 936)
    _ctlLabel_301.Name = "_ctlLabel_301"
    _ctlLabel_301.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_301.Size = New System.Drawing.Size(284, 10)
    _ctlLabel_301.TabIndex = 309
    _ctlLabel_301.Text = "OF ANY KIND UPON THE COMPANY , ITS AGENTS OR REPRESENTATIVES ."
    _ctlLabel_302.AutoSize = True
    _ctlLabel_302.BackColor = System.Drawing.Color.White
    _ctlLabel_302.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_302.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_302.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_302, CType(302, Short))
    _ctlLabel_302.Location = New System.Drawing.Point(420, 936)
    _ctlLabel_302.Name = "_ctlLabel_302"
    _ctlLabel_302.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_302.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_302.TabIndex = 310
    _ctlLabel_303.AutoSize = True
    _ctlLabel_303.BackColor = System.Drawing.Color.White
    _ctlLabel_303.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_303.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_303.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_303, CType(303, Short))
    _ctlLabel_303.Location = New System.Drawing.Point(440, 936)
    _ctlLabel_303.Name = "_ctlLabel_303"
    _ctlLabel_303.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_303.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_303.TabIndex = 311
    _ctlLabel_304.AutoSize = True
    _ctlLabel_304.BackColor = System.Drawing.Color.White
    _ctlLabel_304.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_304.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_304.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_304, CType(304, Short))
    _ctlLabel_304.Location = New System.Drawing.Point(461, 936)
    _ctlLabel_304.Name = "_ctlLabel_304"
    _ctlLabel_304.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_304.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_304.TabIndex = 312
    _ctlLabel_305.AutoSize = True
    _ctlLabel_305.BackColor = System.Drawing.Color.White
    _ctlLabel_305.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_305.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_305.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_305, CType(305, Short))
    _ctlLabel_305.Location = New System.Drawing.Point(486, 936)
    _ctlLabel_305.Name = "_ctlLabel_305"
    _ctlLabel_305.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_305.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_305.TabIndex = 313
    _ctlLabel_306.AutoSize = True
    _ctlLabel_306.BackColor = System.Drawing.Color.White
    _ctlLabel_306.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_306.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_306.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_306, CType(306, Short))
    _ctlLabel_306.Location = New System.Drawing.Point(503, 936)
    _ctlLabel_306.Name = "_ctlLabel_306"
    _ctlLabel_306.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_306.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_306.TabIndex = 314
    _ctlLabel_307.AutoSize = True
    _ctlLabel_307.BackColor = System.Drawing.Color.White
    _ctlLabel_307.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_307.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_307.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_307, CType(307, Short))
    _ctlLabel_307.Location = New System.Drawing.Point(543, 936)
    _ctlLabel_307.Name = "_ctlLabel_307"
    _ctlLabel_307.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_307.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_307.TabIndex = 315
    _ctlLabel_308.AutoSize = True
    _ctlLabel_308.BackColor = System.Drawing.Color.White
    _ctlLabel_308.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_308.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_308.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_308, CType(308, Short))
    _ctlLabel_308.Location = New System.Drawing.Point(549, 936)
    _ctlLabel_308.Name = "_ctlLabel_308"
    _ctlLabel_308.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_308.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_308.TabIndex = 316
    _ctlLabel_309.AutoSize = True
    _ctlLabel_309.BackColor = System.Drawing.Color.White
    _ctlLabel_309.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_309.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_309.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_309, CType(309, Short))
    _ctlLabel_309.Location = New System.Drawing.Point(563, 936)
    _ctlLabel_309.Name = "_ctlLabel_309"
    _ctlLabel_309.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_309.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_309.TabIndex = 317
    _ctlLabel_310.AutoSize = True
    _ctlLabel_310.BackColor = System.Drawing.Color.White
    _ctlLabel_310.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_310.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_310.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_310, CType(310, Short))
    _ctlLabel_310.Location = New System.Drawing.Point(598, 936)
    _ctlLabel_310.Name = "_ctlLabel_310"
    _ctlLabel_310.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_310.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_310.TabIndex = 318
    _ctlLabel_311.AutoSize = True
    _ctlLabel_311.BackColor = System.Drawing.Color.White
    _ctlLabel_311.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_311.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_311.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_311, CType(311, Short))
    _ctlLabel_311.Location = New System.Drawing.Point(611, 936)
    _ctlLabel_311.Name = "_ctlLabel_311"
    _ctlLabel_311.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_311.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_311.TabIndex = 319
    _ctlLabel_312.AutoSize = True
    _ctlLabel_312.BackColor = System.Drawing.Color.White
    _ctlLabel_312.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_312.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_312.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_312, CType(312, Short))
    _ctlLabel_312.Location = New System.Drawing.Point(683, 936)
    _ctlLabel_312.Name = "_ctlLabel_312"
    _ctlLabel_312.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_312.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_312.TabIndex = 320
    _ctlLabel_314.AutoSize = True
    _ctlLabel_314.BackColor = System.Drawing.Color.White
    _ctlLabel_314.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_314.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_314.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_314, CType(314, Short))
    _ctlLabel_314.Location = New System.Drawing.Point(446, 949)
    _ctlLabel_314.Name = "_ctlLabel_314"
    _ctlLabel_314.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_314.Size = New System.Drawing.Size(0, 10)
    _ctlLabel_314.TabIndex = 322
    _ctlLabel_315.AutoSize = True
    _ctlLabel_315.BackColor = System.Drawing.Color.White
    _ctlLabel_315.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_315.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_315.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_315, CType(315, Short))
    _ctlLabel_315.Location = New System.Drawing.Point(9, 995)
    _ctlLabel_315.Name = "_ctlLabel_315"
    _ctlLabel_315.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_315.Size = New System.Drawing.Size(109, 15)
    _ctlLabel_315.TabIndex = 323
    _ctlLabel_315.Text = "ACORD 24( 1 / 95 )"
    _ctlLabel_316.AutoSize = True
    _ctlLabel_316.BackColor = System.Drawing.Color.White
    _ctlLabel_316.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_316.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_316.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_316, CType(316, Short))
    _ctlLabel_316.Location = New System.Drawing.Point(53, 995)
    _ctlLabel_316.Name = "_ctlLabel_316"
    _ctlLabel_316.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_316.Size = New System.Drawing.Size(0, 15)
    _ctlLabel_316.TabIndex = 324
    _ctlLabel_317.AutoSize = True
    _ctlLabel_317.BackColor = System.Drawing.Color.White
    _ctlLabel_317.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_317.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_317.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_317, CType(317, Short))
    _ctlLabel_317.Location = New System.Drawing.Point(70, 995)
    _ctlLabel_317.Name = "_ctlLabel_317"
    _ctlLabel_317.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_317.Size = New System.Drawing.Size(0, 15)
    _ctlLabel_317.TabIndex = 325
    _ctlLabel_318.AutoSize = True
    _ctlLabel_318.BackColor = System.Drawing.Color.White
    _ctlLabel_318.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_318.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_318.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_318, CType(318, Short))
    _ctlLabel_318.Location = New System.Drawing.Point(74, 995)
    _ctlLabel_318.Name = "_ctlLabel_318"
    _ctlLabel_318.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_318.Size = New System.Drawing.Size(0, 15)
    _ctlLabel_318.TabIndex = 326
    _ctlLabel_319.AutoSize = True
    _ctlLabel_319.BackColor = System.Drawing.Color.White
    _ctlLabel_319.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_319.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_319.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_319, CType(319, Short))
    _ctlLabel_319.Location = New System.Drawing.Point(81, 995)
    _ctlLabel_319.Name = "_ctlLabel_319"
    _ctlLabel_319.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_319.Size = New System.Drawing.Size(0, 15)
    _ctlLabel_319.TabIndex = 327
    _ctlLabel_320.AutoSize = True
    _ctlLabel_320.BackColor = System.Drawing.Color.White
    _ctlLabel_320.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_320.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_320.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_320, CType(320, Short))
    _ctlLabel_320.Location = New System.Drawing.Point(85, 995)
    _ctlLabel_320.Name = "_ctlLabel_320"
    _ctlLabel_320.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_320.Size = New System.Drawing.Size(0, 15)
    _ctlLabel_320.TabIndex = 328
    _ctlLabel_321.AutoSize = True
    _ctlLabel_321.BackColor = System.Drawing.Color.White
    _ctlLabel_321.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_321.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_321.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_321, CType(321, Short))
    _ctlLabel_321.Location = New System.Drawing.Point(99, 995)
    _ctlLabel_321.Name = "_ctlLabel_321"
    _ctlLabel_321.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_321.Size = New System.Drawing.Size(0, 15)
    _ctlLabel_321.TabIndex = 329
    _ctlLabel_322.AutoSize = True
    _ctlLabel_322.BackColor = System.Drawing.Color.White
    _ctlLabel_322.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_322.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_322.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_322, CType(322, Short))
    _ctlLabel_322.Location = New System.Drawing.Point(600, 995)
    _ctlLabel_322.Name = "_ctlLabel_322"
    _ctlLabel_322.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_322.Size = New System.Drawing.Size(178, 15)
    _ctlLabel_322.TabIndex = 330
    _ctlLabel_322.Text = "© ACORD CORPORATION 1995"
    _ctlLabel_323.AutoSize = True
    _ctlLabel_323.BackColor = System.Drawing.Color.White
    _ctlLabel_323.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_323.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_323.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_323, CType(323, Short))
    _ctlLabel_323.Location = New System.Drawing.Point(609, 995)
    _ctlLabel_323.Name = "_ctlLabel_323"
    _ctlLabel_323.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_323.Size = New System.Drawing.Size(0, 15)
    _ctlLabel_323.TabIndex = 331
    _ctlLabel_324.AutoSize = True
    _ctlLabel_324.BackColor = System.Drawing.Color.White
    _ctlLabel_324.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_324.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_324.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_324, CType(324, Short))
    _ctlLabel_324.Location = New System.Drawing.Point(653, 995)
    _ctlLabel_324.Name = "_ctlLabel_324"
    _ctlLabel_324.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_324.Size = New System.Drawing.Size(0, 15)
    _ctlLabel_324.TabIndex = 332
    _ctlLabel_325.AutoSize = True
    _ctlLabel_325.BackColor = System.Drawing.Color.White
    _ctlLabel_325.Cursor = System.Windows.Forms.Cursors.Default
    _ctlLabel_325.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    _ctlLabel_325.ForeColor = System.Drawing.SystemColors.ControlText
    ctlLabel.SetIndex(_ctlLabel_325, CType(325, Short))
    _ctlLabel_325.Location = New System.Drawing.Point(738, 995)
    _ctlLabel_325.Name = "_ctlLabel_325"
    _ctlLabel_325.RightToLeft = System.Windows.Forms.RightToLeft.No
    _ctlLabel_325.Size = New System.Drawing.Size(0, 15)
    _ctlLabel_325.TabIndex = 333

    MainMenu1.AllowMerge = False
    MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuClose})
    MainMenu1.Location = New System.Drawing.Point(0, 0)
    MainMenu1.Name = "MainMenu1"
    MainMenu1.Size = New System.Drawing.Size(793, 24)
    MainMenu1.TabIndex = 693
    mnuSaveAs.Name = "mnuSaveAs"
    mnuSaveAs.Size = New System.Drawing.Size(59, 20)
    mnuSaveAs.Text = "Save &As"
    mnuPrint.Name = "mnuPrint"
    mnuPrint.Size = New System.Drawing.Size(44, 20)
    mnuPrint.Text = "&Print"
    mnuClose.Name = "mnuClose"
    mnuClose.Size = New System.Drawing.Size(48, 20)
    mnuClose.Text = "&Close"
    Panel1.AutoScroll = True
    Panel1.Controls.Add(Panel2)
    Panel1.Controls.Add(picSign)
    Panel1.Controls.Add(cmdSel)
    Panel1.Controls.Add(_TextBox_92)
    Panel1.Controls.Add(_TextBox_91)
    Panel1.Controls.Add(_TextBox_90)
    Panel1.Controls.Add(_TextBox_89)
    Panel1.Controls.Add(_TextBox_88)
    Panel1.Controls.Add(_TextBox_87)
    Panel1.Controls.Add(_TextBox_86)
    Panel1.Controls.Add(_TextBox_85)
    Panel1.Controls.Add(_Check_50)
    Panel1.Controls.Add(_Check_49)
    Panel1.Controls.Add(_TextBox_84)
    Panel1.Controls.Add(_TextBox_83)
    Panel1.Controls.Add(_Check_48)
    Panel1.Controls.Add(_Check_47)
    Panel1.Controls.Add(_TextBox_82)
    Panel1.Controls.Add(_TextBox_81)
    Panel1.Controls.Add(_Check_46)
    Panel1.Controls.Add(_Check_45)
    Panel1.Controls.Add(_TextBox_80)
    Panel1.Controls.Add(_TextBox_79)
    Panel1.Controls.Add(_Check_44)
    Panel1.Controls.Add(_Check_43)
    Panel1.Controls.Add(_TextBox_78)
    Panel1.Controls.Add(_TextBox_77)
    Panel1.Controls.Add(_Check_42)
    Panel1.Controls.Add(_Check_41)
    Panel1.Controls.Add(_TextBox_76)
    Panel1.Controls.Add(_TextBox_75)
    Panel1.Controls.Add(_Check_40)
    Panel1.Controls.Add(_Check_0)
    Panel1.Controls.Add(_TextBox_74)
    Panel1.Controls.Add(_TextBox_73)
    Panel1.Controls.Add(_TextBox_72)
    Panel1.Controls.Add(_TextBox_71)
    Panel1.Controls.Add(_TextBox_70)
    Panel1.Controls.Add(_TextBox_69)
    Panel1.Controls.Add(_TextBox_68)
    Panel1.Controls.Add(_TextBox_67)
    Panel1.Controls.Add(_TextBox_0)
    Panel1.Controls.Add(_Check_2)
    Panel1.Controls.Add(_Check_3)
    Panel1.Controls.Add(_Check_4)
    Panel1.Controls.Add(_Check_5)
    Panel1.Controls.Add(_Check_6)
    Panel1.Controls.Add(_Check_7)
    Panel1.Controls.Add(_Check_8)
    Panel1.Controls.Add(_Check_9)
    Panel1.Controls.Add(_TextBox_1)
    Panel1.Controls.Add(_TextBox_2)
    Panel1.Controls.Add(_TextBox_3)
    Panel1.Controls.Add(_TextBox_4)
    Panel1.Controls.Add(_TextBox_5)
    Panel1.Controls.Add(_TextBox_6)
    Panel1.Controls.Add(_TextBox_7)
    Panel1.Controls.Add(_TextBox_8)
    Panel1.Controls.Add(_TextBox_9)
    Panel1.Controls.Add(_TextBox_10)
    Panel1.Controls.Add(_TextBox_11)
    Panel1.Controls.Add(_TextBox_12)
    Panel1.Controls.Add(_TextBox_13)
    Panel1.Controls.Add(_TextBox_14)
    Panel1.Controls.Add(_TextBox_15)
    Panel1.Controls.Add(_Check_10)
    Panel1.Controls.Add(_Check_11)
    Panel1.Controls.Add(_TextBox_16)
    Panel1.Controls.Add(_Check_12)
    Panel1.Controls.Add(_TextBox_17)
    Panel1.Controls.Add(_TextBox_18)
    Panel1.Controls.Add(_TextBox_19)
    Panel1.Controls.Add(_Check_13)
    Panel1.Controls.Add(_TextBox_20)
    Panel1.Controls.Add(_Check_14)
    Panel1.Controls.Add(_Check_15)
    Panel1.Controls.Add(_TextBox_21)
    Panel1.Controls.Add(_Check_16)
    Panel1.Controls.Add(_Check_17)
    Panel1.Controls.Add(_TextBox_22)
    Panel1.Controls.Add(_Check_18)
    Panel1.Controls.Add(_Check_19)
    Panel1.Controls.Add(_TextBox_23)
    Panel1.Controls.Add(_Check_20)
    Panel1.Controls.Add(_Check_21)
    Panel1.Controls.Add(_TextBox_24)
    Panel1.Controls.Add(_Check_22)
    Panel1.Controls.Add(_Check_23)
    Panel1.Controls.Add(_TextBox_25)
    Panel1.Controls.Add(_TextBox_26)
    Panel1.Controls.Add(_TextBox_27)
    Panel1.Controls.Add(_Check_24)
    Panel1.Controls.Add(_TextBox_28)
    Panel1.Controls.Add(_Check_25)
    Panel1.Controls.Add(_TextBox_29)
    Panel1.Controls.Add(_TextBox_30)
    Panel1.Controls.Add(_TextBox_31)
    Panel1.Controls.Add(_TextBox_32)
    Panel1.Controls.Add(_Check_26)
    Panel1.Controls.Add(_TextBox_33)
    Panel1.Controls.Add(_TextBox_34)
    Panel1.Controls.Add(_Check_27)
    Panel1.Controls.Add(_TextBox_35)
    Panel1.Controls.Add(_Check_28)
    Panel1.Controls.Add(_TextBox_36)
    Panel1.Controls.Add(_Check_29)
    Panel1.Controls.Add(_TextBox_37)
    Panel1.Controls.Add(_Check_30)
    Panel1.Controls.Add(_TextBox_38)
    Panel1.Controls.Add(_TextBox_39)
    Panel1.Controls.Add(_TextBox_40)
    Panel1.Controls.Add(_TextBox_41)
    Panel1.Controls.Add(_Check_31)
    Panel1.Controls.Add(_TextBox_42)
    Panel1.Controls.Add(_Check_32)
    Panel1.Controls.Add(_TextBox_43)
    Panel1.Controls.Add(_Check_33)
    Panel1.Controls.Add(_TextBox_44)
    Panel1.Controls.Add(_TextBox_45)
    Panel1.Controls.Add(_TextBox_46)
    Panel1.Controls.Add(_TextBox_47)
    Panel1.Controls.Add(_Check_34)
    Panel1.Controls.Add(_Check_35)
    Panel1.Controls.Add(_TextBox_48)
    Panel1.Controls.Add(_TextBox_49)
    Panel1.Controls.Add(_TextBox_50)
    Panel1.Controls.Add(_TextBox_51)
    Panel1.Controls.Add(_TextBox_52)
    Panel1.Controls.Add(_TextBox_53)
    Panel1.Controls.Add(_TextBox_54)
    Panel1.Controls.Add(_TextBox_55)
    Panel1.Controls.Add(_TextBox_56)
    Panel1.Controls.Add(_TextBox_57)
    Panel1.Controls.Add(_TextBox_58)
    Panel1.Controls.Add(_TextBox_59)
    Panel1.Controls.Add(_TextBox_60)
    Panel1.Controls.Add(_TextBox_61)
    Panel1.Controls.Add(_TextBox_62)
    Panel1.Controls.Add(_TextBox_63)
    Panel1.Controls.Add(_TextBox_64)
    Panel1.Controls.Add(_TextBox_65)
    Panel1.Controls.Add(_TextBox_66)
    Panel1.Controls.Add(_ctlLabel_327)
    Panel1.Controls.Add(_ctlLabel_326)
    Panel1.Controls.Add(_ctlLabel_0)
    Panel1.Controls.Add(_ctlLine_1)
    Panel1.Controls.Add(_ctlLine_2)
    Panel1.Controls.Add(_ctlLine_3)
    Panel1.Controls.Add(_ctlLine_4)
    Panel1.Controls.Add(_ctlLine_5)
    Panel1.Controls.Add(_ctlLine_6)
    Panel1.Controls.Add(_ctlLine_8)
    Panel1.Controls.Add(_ctlLine_9)
    Panel1.Controls.Add(_ctlLine_10)
    Panel1.Controls.Add(_ctlLine_11)
    Panel1.Controls.Add(_ctlLine_12)
    Panel1.Controls.Add(_ctlLine_13)
    Panel1.Controls.Add(_ctlLine_14)
    Panel1.Controls.Add(_ctlLine_15)
    Panel1.Controls.Add(_ctlLine_16)
    Panel1.Controls.Add(_ctlLine_17)
    Panel1.Controls.Add(_ctlLine_18)
    Panel1.Controls.Add(_ctlLine_19)
    Panel1.Controls.Add(_ctlLine_20)
    Panel1.Controls.Add(_ctlLine_21)
    Panel1.Controls.Add(_ctlLine_22)
    Panel1.Controls.Add(_ctlLine_23)
    Panel1.Controls.Add(_ctlLine_24)
    Panel1.Controls.Add(_ctlLine_25)
    Panel1.Controls.Add(_ctlLine_26)
    Panel1.Controls.Add(_ctlLine_27)
    Panel1.Controls.Add(_ctlLine_28)
    Panel1.Controls.Add(_ctlLine_29)
    Panel1.Controls.Add(_ctlLine_30)
    Panel1.Controls.Add(_ctlLine_31)
    Panel1.Controls.Add(_ctlLine_32)
    Panel1.Controls.Add(_ctlLine_33)
    Panel1.Controls.Add(_ctlLine_34)
    Panel1.Controls.Add(_ctlLine_35)
    Panel1.Controls.Add(_ctlLine_36)
    Panel1.Controls.Add(_ctlLine_37)
    Panel1.Controls.Add(_ctlLine_38)
    Panel1.Controls.Add(_ctlLine_39)
    Panel1.Controls.Add(_ctlLine_40)
    Panel1.Controls.Add(_ctlLine_41)
    Panel1.Controls.Add(_ctlLine_42)
    Panel1.Controls.Add(_ctlLine_43)
    Panel1.Controls.Add(_ctlLine_44)
    Panel1.Controls.Add(_ctlLine_45)
    Panel1.Controls.Add(_ctlLine_46)
    Panel1.Controls.Add(_ctlLine_47)
    Panel1.Controls.Add(_ctlLine_48)
    Panel1.Controls.Add(_ctlLine_49)
    Panel1.Controls.Add(_ctlLine_50)
    Panel1.Controls.Add(_ctlLine_51)
    Panel1.Controls.Add(_ctlLine_52)
    Panel1.Controls.Add(_ctlLine_53)
    Panel1.Controls.Add(_ctlLine_54)
    Panel1.Controls.Add(_ctlLine_55)
    Panel1.Controls.Add(_ctlLine_56)
    Panel1.Controls.Add(_ctlLine_57)
    Panel1.Controls.Add(_ctlLine_58)
    Panel1.Controls.Add(_ctlLine_59)
    Panel1.Controls.Add(_ctlLine_60)
    Panel1.Controls.Add(_ctlLine_61)
    Panel1.Controls.Add(_ctlLine_62)
    Panel1.Controls.Add(_ctlLine_63)
    Panel1.Controls.Add(_ctlLine_64)
    Panel1.Controls.Add(_ctlLine_65)
    Panel1.Controls.Add(_ctlLine_66)
    Panel1.Controls.Add(_ctlLine_67)
    Panel1.Controls.Add(_ctlLine_68)
    Panel1.Controls.Add(_ctlLine_69)
    Panel1.Controls.Add(_ctlLine_70)
    Panel1.Controls.Add(_ctlLine_71)
    Panel1.Controls.Add(_ctlLine_72)
    Panel1.Controls.Add(_ctlLine_73)
    Panel1.Controls.Add(_ctlLine_74)
    Panel1.Controls.Add(_ctlLine_75)
    Panel1.Controls.Add(_ctlLine_76)
    Panel1.Controls.Add(_ctlLine_77)
    Panel1.Controls.Add(_ctlLine_78)
    Panel1.Controls.Add(_ctlLine_79)
    Panel1.Controls.Add(_ctlLine_80)
    Panel1.Controls.Add(_ctlLine_81)
    Panel1.Controls.Add(_ctlLine_82)
    Panel1.Controls.Add(_ctlLine_83)
    Panel1.Controls.Add(_ctlLine_84)
    Panel1.Controls.Add(_ctlLine_85)
    Panel1.Controls.Add(_ctlLine_86)
    Panel1.Controls.Add(_ctlLine_87)
    Panel1.Controls.Add(_ctlLine_88)
    Panel1.Controls.Add(_ctlLine_89)
    Panel1.Controls.Add(_ctlLine_90)
    Panel1.Controls.Add(_ctlLine_91)
    Panel1.Controls.Add(_ctlLine_92)
    Panel1.Controls.Add(_ctlLine_93)
    Panel1.Controls.Add(_ctlLine_94)
    Panel1.Controls.Add(_ctlLine_95)
    Panel1.Controls.Add(_ctlLine_96)
    Panel1.Controls.Add(_ctlLine_97)
    Panel1.Controls.Add(_ctlLine_98)
    Panel1.Controls.Add(_ctlLine_99)
    Panel1.Controls.Add(_ctlLine_100)
    Panel1.Controls.Add(_ctlLine_101)
    Panel1.Controls.Add(_ctlLine_102)
    Panel1.Controls.Add(_ctlLine_103)
    Panel1.Controls.Add(_ctlLine_104)
    Panel1.Controls.Add(_ctlLine_105)
    Panel1.Controls.Add(_ctlLine_106)
    Panel1.Controls.Add(_ctlLine_107)
    Panel1.Controls.Add(_ctlLine_108)
    Panel1.Controls.Add(_ctlLine_109)
    Panel1.Controls.Add(_ctlLine_110)
    Panel1.Controls.Add(_ctlLine_111)
    Panel1.Controls.Add(_ctlLine_112)
    Panel1.Controls.Add(_ctlLine_113)
    Panel1.Controls.Add(_ctlLine_114)
    Panel1.Controls.Add(_ctlLine_115)
    Panel1.Controls.Add(_ctlLine_116)
    Panel1.Controls.Add(_ctlLine_117)
    Panel1.Controls.Add(_ctlLine_118)
    Panel1.Controls.Add(_ctlLine_119)
    Panel1.Controls.Add(_ctlLine_120)
    Panel1.Controls.Add(_ctlLine_121)
    Panel1.Controls.Add(_ctlLine_122)
    Panel1.Controls.Add(_ctlLine_123)
    Panel1.Controls.Add(_ctlLine_124)
    Panel1.Controls.Add(_ctlLine_125)
    Panel1.Controls.Add(_ctlLine_126)
    Panel1.Controls.Add(_ctlLine_127)
    Panel1.Controls.Add(_ctlLine_128)
    Panel1.Controls.Add(_ctlLine_129)
    Panel1.Controls.Add(_ctlLine_130)
    Panel1.Controls.Add(_ctlLine_131)
    Panel1.Controls.Add(_ctlLine_132)
    Panel1.Controls.Add(_ctlLine_133)
    Panel1.Controls.Add(_ctlLine_134)
    Panel1.Controls.Add(_ctlLine_135)
    Panel1.Controls.Add(_ctlLine_136)
    Panel1.Controls.Add(_ctlLine_137)
    Panel1.Controls.Add(_ctlLine_138)
    Panel1.Controls.Add(_ctlLine_139)
    Panel1.Controls.Add(_ctlLine_140)
    Panel1.Controls.Add(_ctlLine_141)
    Panel1.Controls.Add(_ctlLine_142)
    Panel1.Controls.Add(_ctlLine_143)
    Panel1.Controls.Add(_ctlLine_144)
    Panel1.Controls.Add(_ctlLine_145)
    Panel1.Controls.Add(_ctlLine_146)
    Panel1.Controls.Add(_ctlLine_147)
    Panel1.Controls.Add(_ctlLine_148)
    Panel1.Controls.Add(_ctlLine_149)
    Panel1.Controls.Add(_ctlLine_150)
    Panel1.Controls.Add(_ctlLine_151)
    Panel1.Controls.Add(_ctlLine_152)
    Panel1.Controls.Add(_ctlLine_153)
    Panel1.Controls.Add(_ctlLine_154)
    Panel1.Controls.Add(_ctlLine_155)
    Panel1.Controls.Add(_ctlLine_156)
    Panel1.Controls.Add(_ctlLine_157)
    Panel1.Controls.Add(_ctlLine_158)
    Panel1.Controls.Add(_ctlLine_159)
    Panel1.Controls.Add(_ctlLine_160)
    Panel1.Controls.Add(_ctlLine_161)
    Panel1.Controls.Add(_ctlLine_162)
    Panel1.Controls.Add(_ctlLine_163)
    Panel1.Controls.Add(_ctlLine_164)
    Panel1.Controls.Add(_ctlLine_165)
    Panel1.Controls.Add(_ctlLine_166)
    Panel1.Controls.Add(_ctlLine_167)
    Panel1.Controls.Add(_ctlLine_168)
    Panel1.Controls.Add(_ctlLine_169)
    Panel1.Controls.Add(_ctlLine_170)
    Panel1.Controls.Add(_ctlLine_171)
    Panel1.Controls.Add(_ctlLine_172)
    Panel1.Controls.Add(_ctlLine_173)
    Panel1.Controls.Add(_ctlLine_174)
    Panel1.Controls.Add(_ctlLine_175)
    Panel1.Controls.Add(_ctlLine_176)
    Panel1.Controls.Add(_ctlLine_177)
    Panel1.Controls.Add(_ctlLine_178)
    Panel1.Controls.Add(_ctlLine_179)
    Panel1.Controls.Add(_ctlLine_180)
    Panel1.Controls.Add(_ctlLine_181)
    Panel1.Controls.Add(_ctlLine_182)
    Panel1.Controls.Add(_ctlLine_183)
    Panel1.Controls.Add(_ctlLine_184)
    Panel1.Controls.Add(_ctlLine_185)
    Panel1.Controls.Add(_ctlLine_186)
    Panel1.Controls.Add(_ctlLine_187)
    Panel1.Controls.Add(_ctlLine_188)
    Panel1.Controls.Add(_ctlLine_189)
    Panel1.Controls.Add(_ctlLine_190)
    Panel1.Controls.Add(_ctlLine_191)
    Panel1.Controls.Add(_ctlLine_192)
    Panel1.Controls.Add(_ctlLine_193)
    Panel1.Controls.Add(_ctlLine_194)
    Panel1.Controls.Add(_ctlLine_195)
    Panel1.Controls.Add(_ctlLine_196)
    Panel1.Controls.Add(_ctlLine_197)
    Panel1.Controls.Add(_ctlLine_198)
    Panel1.Controls.Add(_ctlLine_199)
    Panel1.Controls.Add(_ctlLine_200)
    Panel1.Controls.Add(_ctlLine_201)
    Panel1.Controls.Add(_ctlLine_202)
    Panel1.Controls.Add(_ctlLine_203)
    Panel1.Controls.Add(_ctlLine_204)
    Panel1.Controls.Add(_ctlLine_205)
    Panel1.Controls.Add(_ctlLine_206)
    Panel1.Controls.Add(_ctlLine_207)
    Panel1.Controls.Add(_ctlLine_208)
    Panel1.Controls.Add(_ctlLine_209)
    Panel1.Controls.Add(_ctlLine_210)
    Panel1.Controls.Add(_ctlLine_211)
    Panel1.Controls.Add(_ctlLine_212)
    Panel1.Controls.Add(_ctlLine_213)
    Panel1.Controls.Add(_ctlLine_214)
    Panel1.Controls.Add(_ctlLine_215)
    Panel1.Controls.Add(_ctlLine_216)
    Panel1.Controls.Add(_ctlLine_217)
    Panel1.Controls.Add(_ctlLabel_7)
    Panel1.Controls.Add(_ctlLabel_8)
    Panel1.Controls.Add(_ctlLabel_9)
    Panel1.Controls.Add(_ctlLabel_10)
    Panel1.Controls.Add(_ctlLabel_11)
    Panel1.Controls.Add(_ctlLabel_12)
    Panel1.Controls.Add(_ctlLabel_13)
    Panel1.Controls.Add(_ctlLabel_14)
    Panel1.Controls.Add(_ctlLabel_15)
    Panel1.Controls.Add(_ctlLabel_16)
    Panel1.Controls.Add(_ctlLabel_17)
    Panel1.Controls.Add(_ctlLabel_18)
    Panel1.Controls.Add(_ctlLabel_19)
    Panel1.Controls.Add(_ctlLabel_20)
    Panel1.Controls.Add(_ctlLabel_21)
    Panel1.Controls.Add(_ctlLabel_22)
    Panel1.Controls.Add(_ctlLabel_23)
    Panel1.Controls.Add(_ctlLabel_24)
    Panel1.Controls.Add(_ctlLabel_25)

  End Sub

End Class
