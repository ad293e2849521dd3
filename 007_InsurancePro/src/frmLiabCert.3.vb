Imports Telerik.WinControls.UI
Imports PRISATROUtilities
Imports System.ComponentModel
Imports Telerik.WinControls.Data
Imports BOSettings
Imports BOCommon.Scanning
Imports Telerik.WinControls.UI.Localization
Imports BOSettings.Settings
Imports BOCLControl
Imports BOSync
Imports BOApplicationParty
Imports BWData
Imports BOSystem.Cache
Imports Telerik.WinControls
Imports PRISATRO.Insurance.AU.Core.BOModels.Extension.Agencies
Imports BOOM
Imports PRISATRO.Insurance.Au.Core.BL
Imports PRISATRO.Insurance.AU.Core.BoModels
Partial Friend Class frmLiabCert
    Inherits frmLegacyACORDForm
#Region "'Designer code'"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me._ctlLabel_270.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_270.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_270.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_270, CType(270, Short))
        Me._ctlLabel_270.Location = New System.Drawing.Point(552, 505)
        Me._ctlLabel_270.Name = "_ctlLabel_270"
        Me._ctlLabel_270.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_270.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_270.TabIndex = 272
        '
        '_ctlLabel_271
        '
        Me._ctlLabel_271.AutoSize = True
        Me._ctlLabel_271.BackColor = System.Drawing.Color.White
        Me._ctlLabel_271.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_271.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_271.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_271, CType(271, Short))
        Me._ctlLabel_271.Location = New System.Drawing.Point(566, 505)
        Me._ctlLabel_271.Name = "_ctlLabel_271"
        Me._ctlLabel_271.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_271.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_271.TabIndex = 273
        '
        '_ctlLabel_272
        '
        Me._ctlLabel_272.AutoSize = True
        Me._ctlLabel_272.BackColor = System.Drawing.Color.White
        Me._ctlLabel_272.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_272.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_272.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_272, CType(272, Short))
        Me._ctlLabel_272.Location = New System.Drawing.Point(596, 505)
        Me._ctlLabel_272.Name = "_ctlLabel_272"
        Me._ctlLabel_272.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_272.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_272.TabIndex = 274
        '
        '_ctlLabel_273
        '
        Me._ctlLabel_273.AutoSize = True
        Me._ctlLabel_273.BackColor = System.Drawing.Color.White
        Me._ctlLabel_273.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_273.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_273.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_273, CType(273, Short))
        Me._ctlLabel_273.Location = New System.Drawing.Point(666, 501)
        Me._ctlLabel_273.Name = "_ctlLabel_273"
        Me._ctlLabel_273.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_273.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_273.TabIndex = 275
        Me._ctlLabel_273.Text = "$"
        '
        '_ctlLabel_274
        '
        Me._ctlLabel_274.AutoSize = True
        Me._ctlLabel_274.BackColor = System.Drawing.Color.White
        Me._ctlLabel_274.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_274.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_274.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_274, CType(274, Short))
        Me._ctlLabel_274.Location = New System.Drawing.Point(56, 525)
        Me._ctlLabel_274.Name = "_ctlLabel_274"
        Me._ctlLabel_274.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_274.Size = New System.Drawing.Size(74, 10)
        Me._ctlLabel_274.TabIndex = 276
        Me._ctlLabel_274.Text = "GARAGE LIABILITY"
        '
        '_ctlLabel_275
        '
        Me._ctlLabel_275.AutoSize = True
        Me._ctlLabel_275.BackColor = System.Drawing.Color.White
        Me._ctlLabel_275.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_275.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_275.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_275, CType(275, Short))
        Me._ctlLabel_275.Location = New System.Drawing.Point(91, 525)
        Me._ctlLabel_275.Name = "_ctlLabel_275"
        Me._ctlLabel_275.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_275.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_275.TabIndex = 277
        '
        '_ctlLabel_276
        '
        Me._ctlLabel_276.AutoSize = True
        Me._ctlLabel_276.BackColor = System.Drawing.Color.White
        Me._ctlLabel_276.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_276.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_276.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_276, CType(276, Short))
        Me._ctlLabel_276.Location = New System.Drawing.Point(549, 525)
        Me._ctlLabel_276.Name = "_ctlLabel_276"
        Me._ctlLabel_276.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_276.Size = New System.Drawing.Size(115, 10)
        Me._ctlLabel_276.TabIndex = 278
        Me._ctlLabel_276.Text = "AUTO ONLY - EA ACCIDENT $"
        '
        '_ctlLabel_277
        '
        Me._ctlLabel_277.AutoSize = True
        Me._ctlLabel_277.BackColor = System.Drawing.Color.White
        Me._ctlLabel_277.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_277.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_277.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_277, CType(277, Short))
        Me._ctlLabel_277.Location = New System.Drawing.Point(574, 525)
        Me._ctlLabel_277.Name = "_ctlLabel_277"
        Me._ctlLabel_277.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_277.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_277.TabIndex = 279
        '
        '_ctlLabel_278
        '
        Me._ctlLabel_278.AutoSize = True
        Me._ctlLabel_278.BackColor = System.Drawing.Color.White
        Me._ctlLabel_278.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_278.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_278.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_278, CType(278, Short))
        Me._ctlLabel_278.Location = New System.Drawing.Point(598, 525)
        Me._ctlLabel_278.Name = "_ctlLabel_278"
        Me._ctlLabel_278.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_278.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_278.TabIndex = 280
        '
        '_ctlLabel_279
        '
        Me._ctlLabel_279.AutoSize = True
        Me._ctlLabel_279.BackColor = System.Drawing.Color.White
        Me._ctlLabel_279.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_279.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_279.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_279, CType(279, Short))
        Me._ctlLabel_279.Location = New System.Drawing.Point(604, 525)
        Me._ctlLabel_279.Name = "_ctlLabel_279"
        Me._ctlLabel_279.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_279.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_279.TabIndex = 281
        '
        '_ctlLabel_280
        '
        Me._ctlLabel_280.AutoSize = True
        Me._ctlLabel_280.BackColor = System.Drawing.Color.White
        Me._ctlLabel_280.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_280.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_280.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_280, CType(280, Short))
        Me._ctlLabel_280.Location = New System.Drawing.Point(616, 525)
        Me._ctlLabel_280.Name = "_ctlLabel_280"
        Me._ctlLabel_280.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_280.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_280.TabIndex = 282
        '
        '_ctlLabel_281
        '
        Me._ctlLabel_281.AutoSize = True
        Me._ctlLabel_281.BackColor = System.Drawing.Color.White
        Me._ctlLabel_281.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_281.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_281.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_281, CType(281, Short))
        Me._ctlLabel_281.Location = New System.Drawing.Point(669, 525)
        Me._ctlLabel_281.Name = "_ctlLabel_281"
        Me._ctlLabel_281.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_281.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_281.TabIndex = 283
        '
        '_ctlLabel_282
        '
        Me._ctlLabel_282.AutoSize = True
        Me._ctlLabel_282.BackColor = System.Drawing.Color.White
        Me._ctlLabel_282.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_282.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_282.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_282, CType(282, Short))
        Me._ctlLabel_282.Location = New System.Drawing.Point(75, 541)
        Me._ctlLabel_282.Name = "_ctlLabel_282"
        Me._ctlLabel_282.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_282.Size = New System.Drawing.Size(45, 10)
        Me._ctlLabel_282.TabIndex = 284
        Me._ctlLabel_282.Text = "ANY AUTO"
        '
        '_ctlLabel_283
        '
        Me._ctlLabel_283.AutoSize = True
        Me._ctlLabel_283.BackColor = System.Drawing.Color.White
        Me._ctlLabel_283.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_283.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_283.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_283, CType(283, Short))
        Me._ctlLabel_283.Location = New System.Drawing.Point(94, 541)
        Me._ctlLabel_283.Name = "_ctlLabel_283"
        Me._ctlLabel_283.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_283.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_283.TabIndex = 285
        '
        '_ctlLabel_284
        '
        Me._ctlLabel_284.AutoSize = True
        Me._ctlLabel_284.BackColor = System.Drawing.Color.White
        Me._ctlLabel_284.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_284.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_284.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_284, CType(284, Short))
        Me._ctlLabel_284.Location = New System.Drawing.Point(549, 545)
        Me._ctlLabel_284.Name = "_ctlLabel_284"
        Me._ctlLabel_284.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_284.Size = New System.Drawing.Size(57, 10)
        Me._ctlLabel_284.TabIndex = 286
        Me._ctlLabel_284.Text = "OTHER THAN"
        '
        '_ctlLabel_285
        '
        Me._ctlLabel_285.AutoSize = True
        Me._ctlLabel_285.BackColor = System.Drawing.Color.White
        Me._ctlLabel_285.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_285.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_285.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_285, CType(285, Short))
        Me._ctlLabel_285.Location = New System.Drawing.Point(578, 545)
        Me._ctlLabel_285.Name = "_ctlLabel_285"
        Me._ctlLabel_285.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_285.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_285.TabIndex = 287
        '
        '_ctlLabel_286
        '
        Me._ctlLabel_286.AutoSize = True
        Me._ctlLabel_286.BackColor = System.Drawing.Color.White
        Me._ctlLabel_286.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_286.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_286.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_286, CType(286, Short))
        Me._ctlLabel_286.Location = New System.Drawing.Point(630, 541)
        Me._ctlLabel_286.Name = "_ctlLabel_286"
        Me._ctlLabel_286.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_286.Size = New System.Drawing.Size(36, 10)
        Me._ctlLabel_286.TabIndex = 288
        Me._ctlLabel_286.Text = "EA ACC "
        '
        '_ctlLabel_287
        '
        Me._ctlLabel_287.AutoSize = True
        Me._ctlLabel_287.BackColor = System.Drawing.Color.White
        Me._ctlLabel_287.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_287.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_287.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_287, CType(287, Short))
        Me._ctlLabel_287.Location = New System.Drawing.Point(643, 541)
        Me._ctlLabel_287.Name = "_ctlLabel_287"
        Me._ctlLabel_287.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_287.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_287.TabIndex = 289
        '
        '_ctlLabel_288
        '
        Me._ctlLabel_288.AutoSize = True
        Me._ctlLabel_288.BackColor = System.Drawing.Color.White
        Me._ctlLabel_288.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_288.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_288.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_288, CType(288, Short))
        Me._ctlLabel_288.Location = New System.Drawing.Point(666, 541)
        Me._ctlLabel_288.Name = "_ctlLabel_288"
        Me._ctlLabel_288.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_288.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_288.TabIndex = 290
        Me._ctlLabel_288.Text = "$"
        '
        '_ctlLabel_289
        '
        Me._ctlLabel_289.AutoSize = True
        Me._ctlLabel_289.BackColor = System.Drawing.Color.White
        Me._ctlLabel_289.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_289.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_289.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_289, CType(289, Short))
        Me._ctlLabel_289.Location = New System.Drawing.Point(549, 553)
        Me._ctlLabel_289.Name = "_ctlLabel_289"
        Me._ctlLabel_289.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_289.Size = New System.Drawing.Size(53, 10)
        Me._ctlLabel_289.TabIndex = 291
        Me._ctlLabel_289.Text = "AUTO ONLY :"
        '
        '_ctlLabel_290
        '
        Me._ctlLabel_290.AutoSize = True
        Me._ctlLabel_290.BackColor = System.Drawing.Color.White
        Me._ctlLabel_290.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_290.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_290.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_290, CType(290, Short))
        Me._ctlLabel_290.Location = New System.Drawing.Point(574, 553)
        Me._ctlLabel_290.Name = "_ctlLabel_290"
        Me._ctlLabel_290.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_290.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_290.TabIndex = 292
        '
        '_ctlLabel_291
        '
        Me._ctlLabel_291.AutoSize = True
        Me._ctlLabel_291.BackColor = System.Drawing.Color.White
        Me._ctlLabel_291.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_291.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_291.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_291, CType(291, Short))
        Me._ctlLabel_291.Location = New System.Drawing.Point(596, 553)
        Me._ctlLabel_291.Name = "_ctlLabel_291"
        Me._ctlLabel_291.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_291.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_291.TabIndex = 293
        '
        '_ctlLabel_292
        '
        Me._ctlLabel_292.AutoSize = True
        Me._ctlLabel_292.BackColor = System.Drawing.Color.White
        Me._ctlLabel_292.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_292.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_292.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_292, CType(292, Short))
        Me._ctlLabel_292.Location = New System.Drawing.Point(642, 557)
        Me._ctlLabel_292.Name = "_ctlLabel_292"
        Me._ctlLabel_292.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_292.Size = New System.Drawing.Size(22, 10)
        Me._ctlLabel_292.TabIndex = 294
        Me._ctlLabel_292.Text = "AGG"
        '
        '_ctlLabel_293
        '
        Me._ctlLabel_293.AutoSize = True
        Me._ctlLabel_293.BackColor = System.Drawing.Color.White
        Me._ctlLabel_293.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_293.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_293.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_293, CType(293, Short))
        Me._ctlLabel_293.Location = New System.Drawing.Point(666, 557)
        Me._ctlLabel_293.Name = "_ctlLabel_293"
        Me._ctlLabel_293.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_293.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_293.TabIndex = 295
        Me._ctlLabel_293.Text = "$"
        '
        '_ctlLabel_294
        '
        Me._ctlLabel_294.AutoSize = True
        Me._ctlLabel_294.BackColor = System.Drawing.Color.White
        Me._ctlLabel_294.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_294.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_294.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_294, CType(294, Short))
        Me._ctlLabel_294.Location = New System.Drawing.Point(55, 573)
        Me._ctlLabel_294.Name = "_ctlLabel_294"
        Me._ctlLabel_294.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_294.Size = New System.Drawing.Size(72, 10)
        Me._ctlLabel_294.TabIndex = 296
        Me._ctlLabel_294.Text = "EXCESS LIABILITY"
        '
        '_ctlLabel_295
        '
        Me._ctlLabel_295.AutoSize = True
        Me._ctlLabel_295.BackColor = System.Drawing.Color.White
        Me._ctlLabel_295.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_295.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_295.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_295, CType(295, Short))
        Me._ctlLabel_295.Location = New System.Drawing.Point(88, 573)
        Me._ctlLabel_295.Name = "_ctlLabel_295"
        Me._ctlLabel_295.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_295.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_295.TabIndex = 297
        '
        '_ctlLabel_296
        '
        Me._ctlLabel_296.AutoSize = True
        Me._ctlLabel_296.BackColor = System.Drawing.Color.White
        Me._ctlLabel_296.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_296.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_296.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_296, CType(296, Short))
        Me._ctlLabel_296.Location = New System.Drawing.Point(549, 573)
        Me._ctlLabel_296.Name = "_ctlLabel_296"
        Me._ctlLabel_296.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_296.Size = New System.Drawing.Size(87, 10)
        Me._ctlLabel_296.TabIndex = 298
        Me._ctlLabel_296.Text = "EACH OCCURRENCE"
        '
        '_ctlLabel_297
        '
        Me._ctlLabel_297.AutoSize = True
        Me._ctlLabel_297.BackColor = System.Drawing.Color.White
        Me._ctlLabel_297.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_297.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_297.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_297, CType(297, Short))
        Me._ctlLabel_297.Location = New System.Drawing.Point(573, 573)
        Me._ctlLabel_297.Name = "_ctlLabel_297"
        Me._ctlLabel_297.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_297.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_297.TabIndex = 299
        '
        '_ctlLabel_298
        '
        Me._ctlLabel_298.AutoSize = True
        Me._ctlLabel_298.BackColor = System.Drawing.Color.White
        Me._ctlLabel_298.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_298.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_298.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_298, CType(298, Short))
        Me._ctlLabel_298.Location = New System.Drawing.Point(666, 573)
        Me._ctlLabel_298.Name = "_ctlLabel_298"
        Me._ctlLabel_298.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_298.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_298.TabIndex = 300
        Me._ctlLabel_298.Text = "$"
        '
        '_ctlLabel_299
        '
        Me._ctlLabel_299.AutoSize = True
        Me._ctlLabel_299.BackColor = System.Drawing.Color.White
        Me._ctlLabel_299.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_299.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_299.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_299, CType(299, Short))
        Me._ctlLabel_299.Location = New System.Drawing.Point(74, 589)
        Me._ctlLabel_299.Name = "_ctlLabel_299"
        Me._ctlLabel_299.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_299.Size = New System.Drawing.Size(35, 10)
        Me._ctlLabel_299.TabIndex = 301
        Me._ctlLabel_299.Text = "OCCUR"
        '
        '_ctlLabel_300
        '
        Me._ctlLabel_300.AutoSize = True
        Me._ctlLabel_300.BackColor = System.Drawing.Color.White
        Me._ctlLabel_300.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_300.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_300, CType(300, Short))
        Me._ctlLabel_300.Location = New System.Drawing.Point(151, 589)
        Me._ctlLabel_300.Name = "_ctlLabel_300"
        Me._ctlLabel_300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_300.Size = New System.Drawing.Size(59, 10)
        Me._ctlLabel_300.TabIndex = 302
        Me._ctlLabel_300.Text = "CLAIMS MADE"
        '
        '_ctlLabel_301
        '
        Me._ctlLabel_301.AutoSize = True
        Me._ctlLabel_301.BackColor = System.Drawing.Color.White
        Me._ctlLabel_301.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_301.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_301.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_301, CType(301, Short))
        Me._ctlLabel_301.Location = New System.Drawing.Point(184, 589)
        Me._ctlLabel_301.Name = "_ctlLabel_301"
        Me._ctlLabel_301.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_301.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_301.TabIndex = 303
        '
        '_ctlLabel_302
        '
        Me._ctlLabel_302.AutoSize = True
        Me._ctlLabel_302.BackColor = System.Drawing.Color.White
        Me._ctlLabel_302.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_302.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_302.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_302, CType(302, Short))
        Me._ctlLabel_302.Location = New System.Drawing.Point(549, 589)
        Me._ctlLabel_302.Name = "_ctlLabel_302"
        Me._ctlLabel_302.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_302.Size = New System.Drawing.Size(53, 10)
        Me._ctlLabel_302.TabIndex = 304
        Me._ctlLabel_302.Text = "AGGREGATE"
        '
        '_ctlLabel_303
        '
        Me._ctlLabel_303.AutoSize = True
        Me._ctlLabel_303.BackColor = System.Drawing.Color.White
        Me._ctlLabel_303.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_303.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_303.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_303, CType(303, Short))
        Me._ctlLabel_303.Location = New System.Drawing.Point(666, 589)
        Me._ctlLabel_303.Name = "_ctlLabel_303"
        Me._ctlLabel_303.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_303.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_303.TabIndex = 305
        Me._ctlLabel_303.Text = "$"
        '
        '_ctlLabel_304
        '
        Me._ctlLabel_304.AutoSize = True
        Me._ctlLabel_304.BackColor = System.Drawing.Color.White
        Me._ctlLabel_304.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_304.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_304.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_304, CType(304, Short))
        Me._ctlLabel_304.Location = New System.Drawing.Point(666, 605)
        Me._ctlLabel_304.Name = "_ctlLabel_304"
        Me._ctlLabel_304.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_304.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_304.TabIndex = 306
        Me._ctlLabel_304.Text = "$"
        '
        '_ctlLabel_305
        '
        Me._ctlLabel_305.AutoSize = True
        Me._ctlLabel_305.BackColor = System.Drawing.Color.White
        Me._ctlLabel_305.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_305.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_305.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_305, CType(305, Short))
        Me._ctlLabel_305.Location = New System.Drawing.Point(74, 621)
        Me._ctlLabel_305.Name = "_ctlLabel_305"
        Me._ctlLabel_305.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_305.Size = New System.Drawing.Size(55, 10)
        Me._ctlLabel_305.TabIndex = 307
        Me._ctlLabel_305.Text = "DEDUCTIBLE"
        '
        '_ctlLabel_306
        '
        Me._ctlLabel_306.AutoSize = True
        Me._ctlLabel_306.BackColor = System.Drawing.Color.White
        Me._ctlLabel_306.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_306.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_306.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_306, CType(306, Short))
        Me._ctlLabel_306.Location = New System.Drawing.Point(666, 621)
        Me._ctlLabel_306.Name = "_ctlLabel_306"
        Me._ctlLabel_306.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_306.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_306.TabIndex = 308
        Me._ctlLabel_306.Text = "$"
        '
        '_ctlLabel_307
        '
        Me._ctlLabel_307.AutoSize = True
        Me._ctlLabel_307.BackColor = System.Drawing.Color.White
        Me._ctlLabel_307.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_307.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_307.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_307, CType(307, Short))
        Me._ctlLabel_307.Location = New System.Drawing.Point(74, 637)
        Me._ctlLabel_307.Name = "_ctlLabel_307"
        Me._ctlLabel_307.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_307.Size = New System.Drawing.Size(51, 10)
        Me._ctlLabel_307.TabIndex = 309
        Me._ctlLabel_307.Text = "RETENTION"
        '
        '_ctlLabel_308
        '
        Me._ctlLabel_308.AutoSize = True
        Me._ctlLabel_308.BackColor = System.Drawing.Color.White
        Me._ctlLabel_308.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_308.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_308.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_308, CType(308, Short))
        Me._ctlLabel_308.Location = New System.Drawing.Point(138, 637)
        Me._ctlLabel_308.Name = "_ctlLabel_308"
        Me._ctlLabel_308.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_308.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_308.TabIndex = 310
        Me._ctlLabel_308.Text = "$"
        '
        '_ctlLabel_309
        '
        Me._ctlLabel_309.AutoSize = True
        Me._ctlLabel_309.BackColor = System.Drawing.Color.White
        Me._ctlLabel_309.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_309.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_309.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_309, CType(309, Short))
        Me._ctlLabel_309.Location = New System.Drawing.Point(666, 637)
        Me._ctlLabel_309.Name = "_ctlLabel_309"
        Me._ctlLabel_309.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_309.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_309.TabIndex = 311
        Me._ctlLabel_309.Text = "$"
        '
        '_ctlLabel_310
        '
        Me._ctlLabel_310.AutoSize = True
        Me._ctlLabel_310.BackColor = System.Drawing.Color.White
        Me._ctlLabel_310.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_310.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_310.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_310, CType(310, Short))
        Me._ctlLabel_310.Location = New System.Drawing.Point(570, 648)
        Me._ctlLabel_310.Name = "_ctlLabel_310"
        Me._ctlLabel_310.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_310.Size = New System.Drawing.Size(49, 10)
        Me._ctlLabel_310.TabIndex = 312
        Me._ctlLabel_310.Text = "WC STATU -"
        '
        '_ctlLabel_311
        '
        Me._ctlLabel_311.AutoSize = True
        Me._ctlLabel_311.BackColor = System.Drawing.Color.White
        Me._ctlLabel_311.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_311.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_311.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_311, CType(311, Short))
        Me._ctlLabel_311.Location = New System.Drawing.Point(586, 648)
        Me._ctlLabel_311.Name = "_ctlLabel_311"
        Me._ctlLabel_311.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_311.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_311.TabIndex = 313
        '
        '_ctlLabel_312
        '
        Me._ctlLabel_312.AutoSize = True
        Me._ctlLabel_312.BackColor = System.Drawing.Color.White
        Me._ctlLabel_312.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_312.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_312.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_312, CType(312, Short))
        Me._ctlLabel_312.Location = New System.Drawing.Point(613, 648)
        Me._ctlLabel_312.Name = "_ctlLabel_312"
        Me._ctlLabel_312.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_312.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_312.TabIndex = 314
        '
        '_ctlLabel_313
        '
        Me._ctlLabel_313.AutoSize = True
        Me._ctlLabel_313.BackColor = System.Drawing.Color.White
        Me._ctlLabel_313.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_313.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_313.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_313, CType(313, Short))
        Me._ctlLabel_313.Location = New System.Drawing.Point(640, 648)
        Me._ctlLabel_313.Name = "_ctlLabel_313"
        Me._ctlLabel_313.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_313.Size = New System.Drawing.Size(27, 10)
        Me._ctlLabel_313.TabIndex = 315
        Me._ctlLabel_313.Text = "OTH -"
        '
        '_ctlLabel_314
        '
        Me._ctlLabel_314.AutoSize = True
        Me._ctlLabel_314.BackColor = System.Drawing.Color.White
        Me._ctlLabel_314.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_314.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_314.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_314, CType(314, Short))
        Me._ctlLabel_314.Location = New System.Drawing.Point(660, 648)
        Me._ctlLabel_314.Name = "_ctlLabel_314"
        Me._ctlLabel_314.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_314.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_314.TabIndex = 316
        '
        '_ctlLabel_315
        '
        Me._ctlLabel_315.AutoSize = True
        Me._ctlLabel_315.BackColor = System.Drawing.Color.White
        Me._ctlLabel_315.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_315.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_315.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_315, CType(315, Short))
        Me._ctlLabel_315.Location = New System.Drawing.Point(31, 653)
        Me._ctlLabel_315.Name = "_ctlLabel_315"
        Me._ctlLabel_315.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_315.Size = New System.Drawing.Size(129, 10)
        Me._ctlLabel_315.TabIndex = 317
        Me._ctlLabel_315.Text = "WORKERS COMPENSATION AND"
        '
        '_ctlLabel_316
        '
        Me._ctlLabel_316.AutoSize = True
        Me._ctlLabel_316.BackColor = System.Drawing.Color.White
        Me._ctlLabel_316.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_316.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_316.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_316, CType(316, Short))
        Me._ctlLabel_316.Location = New System.Drawing.Point(72, 653)
        Me._ctlLabel_316.Name = "_ctlLabel_316"
        Me._ctlLabel_316.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_316.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_316.TabIndex = 318
        '
        '_ctlLabel_317
        '
        Me._ctlLabel_317.AutoSize = True
        Me._ctlLabel_317.BackColor = System.Drawing.Color.White
        Me._ctlLabel_317.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_317.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_317.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_317, CType(317, Short))
        Me._ctlLabel_317.Location = New System.Drawing.Point(138, 653)
        Me._ctlLabel_317.Name = "_ctlLabel_317"
        Me._ctlLabel_317.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_317.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_317.TabIndex = 319
        '
        '_ctlLabel_318
        '
        Me._ctlLabel_318.AutoSize = True
        Me._ctlLabel_318.BackColor = System.Drawing.Color.White
        Me._ctlLabel_318.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_318.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_318.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_318, CType(318, Short))
        Me._ctlLabel_318.Location = New System.Drawing.Point(567, 656)
        Me._ctlLabel_318.Name = "_ctlLabel_318"
        Me._ctlLabel_318.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_318.Size = New System.Drawing.Size(54, 10)
        Me._ctlLabel_318.TabIndex = 320
        Me._ctlLabel_318.Text = "TORY LIMITS"
        '
        '_ctlLabel_319
        '
        Me._ctlLabel_319.AutoSize = True
        Me._ctlLabel_319.BackColor = System.Drawing.Color.White
        Me._ctlLabel_319.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_319.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_319.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_319, CType(319, Short))
        Me._ctlLabel_319.Location = New System.Drawing.Point(591, 655)
        Me._ctlLabel_319.Name = "_ctlLabel_319"
        Me._ctlLabel_319.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_319.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_319.TabIndex = 321
        '
        '_ctlLabel_320
        '
        Me._ctlLabel_320.AutoSize = True
        Me._ctlLabel_320.BackColor = System.Drawing.Color.White
        Me._ctlLabel_320.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_320.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_320.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_320, CType(320, Short))
        Me._ctlLabel_320.Location = New System.Drawing.Point(647, 656)
        Me._ctlLabel_320.Name = "_ctlLabel_320"
        Me._ctlLabel_320.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_320.Size = New System.Drawing.Size(16, 10)
        Me._ctlLabel_320.TabIndex = 322
        Me._ctlLabel_320.Text = "ER"
        '
        '_ctlLabel_321
        '
        Me._ctlLabel_321.AutoSize = True
        Me._ctlLabel_321.BackColor = System.Drawing.Color.White
        Me._ctlLabel_321.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_321.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_321.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_321, CType(321, Short))
        Me._ctlLabel_321.Location = New System.Drawing.Point(31, 662)
        Me._ctlLabel_321.Name = "_ctlLabel_321"
        Me._ctlLabel_321.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_321.Size = New System.Drawing.Size(93, 10)
        Me._ctlLabel_321.TabIndex = 323
        Me._ctlLabel_321.Text = "EMPLOYERS ' LIABILITY"
        '
        '_ctlLabel_322
        '
        Me._ctlLabel_322.AutoSize = True
        Me._ctlLabel_322.BackColor = System.Drawing.Color.White
        Me._ctlLabel_322.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_322.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_322.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_322, CType(322, Short))
        Me._ctlLabel_322.Location = New System.Drawing.Point(77, 662)
        Me._ctlLabel_322.Name = "_ctlLabel_322"
        Me._ctlLabel_322.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_322.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_322.TabIndex = 324
        '
        '_ctlLabel_323
        '
        Me._ctlLabel_323.AutoSize = True
        Me._ctlLabel_323.BackColor = System.Drawing.Color.White
        Me._ctlLabel_323.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_323.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_323.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_323, CType(323, Short))
        Me._ctlLabel_323.Location = New System.Drawing.Point(82, 662)
        Me._ctlLabel_323.Name = "_ctlLabel_323"
        Me._ctlLabel_323.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_323.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_323.TabIndex = 325
        '
        '_ctlLabel_324
        '
        Me._ctlLabel_324.AutoSize = True
        Me._ctlLabel_324.BackColor = System.Drawing.Color.White
        Me._ctlLabel_324.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_324.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_324.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_324, CType(324, Short))
        Me._ctlLabel_324.Location = New System.Drawing.Point(549, 669)
        Me._ctlLabel_324.Name = "_ctlLabel_324"
        Me._ctlLabel_324.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_324.Size = New System.Drawing.Size(87, 10)
        Me._ctlLabel_324.TabIndex = 326
        Me._ctlLabel_324.Text = "E. L. EACH ACCIDENT"
        '
        '_ctlLabel_325
        '
        Me._ctlLabel_325.AutoSize = True
        Me._ctlLabel_325.BackColor = System.Drawing.Color.White
        Me._ctlLabel_325.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_325.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_325.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_325, CType(325, Short))
        Me._ctlLabel_325.Location = New System.Drawing.Point(554, 669)
        Me._ctlLabel_325.Name = "_ctlLabel_325"
        Me._ctlLabel_325.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_325.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_325.TabIndex = 327
        '
        '_ctlLabel_326
        '
        Me._ctlLabel_326.AutoSize = True
        Me._ctlLabel_326.BackColor = System.Drawing.Color.White
        Me._ctlLabel_326.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_326.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_326.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_326, CType(326, Short))
        Me._ctlLabel_326.Location = New System.Drawing.Point(556, 669)
        Me._ctlLabel_326.Name = "_ctlLabel_326"
        Me._ctlLabel_326.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_326.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_326.TabIndex = 328
        '
        '_ctlLabel_327
        '
        Me._ctlLabel_327.AutoSize = True
        Me._ctlLabel_327.BackColor = System.Drawing.Color.White
        Me._ctlLabel_327.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_327.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_327.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_327, CType(327, Short))
        Me._ctlLabel_327.Location = New System.Drawing.Point(560, 669)
        Me._ctlLabel_327.Name = "_ctlLabel_327"
        Me._ctlLabel_327.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_327.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_327.TabIndex = 329
        '
        '_ctlLabel_328
        '
        Me._ctlLabel_328.AutoSize = True
        Me._ctlLabel_328.BackColor = System.Drawing.Color.White
        Me._ctlLabel_328.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_328.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_328.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_328, CType(328, Short))
        Me._ctlLabel_328.Location = New System.Drawing.Point(565, 669)
        Me._ctlLabel_328.Name = "_ctlLabel_328"
        Me._ctlLabel_328.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_328.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_328.TabIndex = 330
        '
        '_ctlLabel_329
        '
        Me._ctlLabel_329.AutoSize = True
        Me._ctlLabel_329.BackColor = System.Drawing.Color.White
        Me._ctlLabel_329.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_329.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_329.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_329, CType(329, Short))
        Me._ctlLabel_329.Location = New System.Drawing.Point(590, 669)
        Me._ctlLabel_329.Name = "_ctlLabel_329"
        Me._ctlLabel_329.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_329.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_329.TabIndex = 331
        '
        '_ctlLabel_330
        '
        Me._ctlLabel_330.AutoSize = True
        Me._ctlLabel_330.BackColor = System.Drawing.Color.White
        Me._ctlLabel_330.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_330.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_330.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_330, CType(330, Short))
        Me._ctlLabel_330.Location = New System.Drawing.Point(666, 669)
        Me._ctlLabel_330.Name = "_ctlLabel_330"
        Me._ctlLabel_330.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_330.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_330.TabIndex = 332
        Me._ctlLabel_330.Text = "$"
        '
        '_ctlLabel_331
        '
        Me._ctlLabel_331.AutoSize = True
        Me._ctlLabel_331.BackColor = System.Drawing.Color.White
        Me._ctlLabel_331.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_331.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_331.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_331, CType(331, Short))
        Me._ctlLabel_331.Location = New System.Drawing.Point(549, 685)
        Me._ctlLabel_331.Name = "_ctlLabel_331"
        Me._ctlLabel_331.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_331.Size = New System.Drawing.Size(116, 10)
        Me._ctlLabel_331.TabIndex = 333
        Me._ctlLabel_331.Text = "E. L. DISEASE - EA EMPLOYEE"
        '
        '_ctlLabel_332
        '
        Me._ctlLabel_332.AutoSize = True
        Me._ctlLabel_332.BackColor = System.Drawing.Color.White
        Me._ctlLabel_332.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_332.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_332.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_332, CType(332, Short))
        Me._ctlLabel_332.Location = New System.Drawing.Point(554, 685)
        Me._ctlLabel_332.Name = "_ctlLabel_332"
        Me._ctlLabel_332.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_332.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_332.TabIndex = 334
        '
        '_ctlLabel_333
        '
        Me._ctlLabel_333.AutoSize = True
        Me._ctlLabel_333.BackColor = System.Drawing.Color.White
        Me._ctlLabel_333.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_333.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_333.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_333, CType(333, Short))
        Me._ctlLabel_333.Location = New System.Drawing.Point(556, 685)
        Me._ctlLabel_333.Name = "_ctlLabel_333"
        Me._ctlLabel_333.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_333.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_333.TabIndex = 335
        '
        '_ctlLabel_334
        '
        Me._ctlLabel_334.AutoSize = True
        Me._ctlLabel_334.BackColor = System.Drawing.Color.White
        Me._ctlLabel_334.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_334.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_334.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_334, CType(334, Short))
        Me._ctlLabel_334.Location = New System.Drawing.Point(560, 685)
        Me._ctlLabel_334.Name = "_ctlLabel_334"
        Me._ctlLabel_334.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_334.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_334.TabIndex = 336
        '
        '_ctlLabel_335
        '
        Me._ctlLabel_335.AutoSize = True
        Me._ctlLabel_335.BackColor = System.Drawing.Color.White
        Me._ctlLabel_335.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_335.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_335.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_335, CType(335, Short))
        Me._ctlLabel_335.Location = New System.Drawing.Point(565, 685)
        Me._ctlLabel_335.Name = "_ctlLabel_335"
        Me._ctlLabel_335.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_335.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_335.TabIndex = 337
        '
        '_ctlLabel_336
        '
        Me._ctlLabel_336.AutoSize = True
        Me._ctlLabel_336.BackColor = System.Drawing.Color.White
        Me._ctlLabel_336.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_336.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_336.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_336, CType(336, Short))
        Me._ctlLabel_336.Location = New System.Drawing.Point(601, 685)
        Me._ctlLabel_336.Name = "_ctlLabel_336"
        Me._ctlLabel_336.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_336.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_336.TabIndex = 338
        '
        '_ctlLabel_337
        '
        Me._ctlLabel_337.AutoSize = True
        Me._ctlLabel_337.BackColor = System.Drawing.Color.White
        Me._ctlLabel_337.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_337.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_337.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_337, CType(337, Short))
        Me._ctlLabel_337.Location = New System.Drawing.Point(606, 685)
        Me._ctlLabel_337.Name = "_ctlLabel_337"
        Me._ctlLabel_337.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_337.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_337.TabIndex = 339
        '
        '_ctlLabel_338
        '
        Me._ctlLabel_338.AutoSize = True
        Me._ctlLabel_338.BackColor = System.Drawing.Color.White
        Me._ctlLabel_338.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_338.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_338.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_338, CType(338, Short))
        Me._ctlLabel_338.Location = New System.Drawing.Point(619, 685)
        Me._ctlLabel_338.Name = "_ctlLabel_338"
        Me._ctlLabel_338.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_338.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_338.TabIndex = 340
        '
        '_ctlLabel_339
        '
        Me._ctlLabel_339.AutoSize = True
        Me._ctlLabel_339.BackColor = System.Drawing.Color.White
        Me._ctlLabel_339.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_339.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_339.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_339, CType(339, Short))
        Me._ctlLabel_339.Location = New System.Drawing.Point(666, 685)
        Me._ctlLabel_339.Name = "_ctlLabel_339"
        Me._ctlLabel_339.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_339.Size = New System.Drawing.Size(9, 10)
        Me._ctlLabel_339.TabIndex = 341
        Me._ctlLabel_339.Text = "$"
        '
        '_ctlLabel_340
        '
        Me._ctlLabel_340.AutoSize = True
        Me._ctlLabel_340.BackColor = System.Drawing.Color.White
        Me._ctlLabel_340.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_340.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_340.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_340, CType(340, Short))
        Me._ctlLabel_340.Location = New System.Drawing.Point(549, 701)
        Me._ctlLabel_340.Name = "_ctlLabel_340"
        Me._ctlLabel_340.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_340.Size = New System.Drawing.Size(112, 10)
        Me._ctlLabel_340.TabIndex = 342
        Me._ctlLabel_340.Text = "E. L. DISEASE - POLICY LIMIT"
        '
        '_ctlLabel_341
        '
        Me._ctlLabel_341.AutoSize = True
        Me._ctlLabel_341.BackColor = System.Drawing.Color.White
        Me._ctlLabel_341.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_341.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_341.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_341, CType(341, Short))
        Me._ctlLabel_341.Location = New System.Drawing.Point(554, 701)
        Me._ctlLabel_341.Name = "_ctlLabel_341"
        Me._ctlLabel_341.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_341.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_341.TabIndex = 343
        '
        '_ctlLabel_342
        '
        Me._ctlLabel_342.AutoSize = True
        Me._ctlLabel_342.BackColor = System.Drawing.Color.White
        Me._ctlLabel_342.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_342.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_342.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_342, CType(342, Short))
        Me._ctlLabel_342.Location = New System.Drawing.Point(556, 701)
        Me._ctlLabel_342.Name = "_ctlLabel_342"
        Me._ctlLabel_342.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_342.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_342.TabIndex = 344
        '
        '_ctlLabel_343
        '
        Me._ctlLabel_343.AutoSize = True
        Me._ctlLabel_343.BackColor = System.Drawing.Color.White
        Me._ctlLabel_343.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_343.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_343.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_343, CType(343, Short))
        Me._ctlLabel_343.Location = New System.Drawing.Point(560, 701)
        Me._ctlLabel_343.Name = "_ctlLabel_343"
        Me._ctlLabel_343.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_343.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_343.TabIndex = 345
        '
        '_ctlLabel_344
        '
        Me._ctlLabel_344.AutoSize = True
        Me._ctlLabel_344.BackColor = System.Drawing.Color.White
        Me._ctlLabel_344.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

#End Region


End Class
