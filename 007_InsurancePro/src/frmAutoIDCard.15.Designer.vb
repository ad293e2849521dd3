Partial Class frmAutoIDCard
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        '
        '_ctlLabel_367
        '
        Me._ctlLabel_367.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_367.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_367, CType(367, Short))
        Me._ctlLabel_367.Location = New System.Drawing.Point(395, 625)
        Me._ctlLabel_367.Name = "_ctlLabel_367"
        Me._ctlLabel_367.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_367.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_367.TabIndex = 366
        '
        '_ctlLabel_368
        '
        Me._ctlLabel_368.AutoSize = True
        Me._ctlLabel_368.BackColor = System.Drawing.Color.White
        Me._ctlLabel_368.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_368.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_368.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_368, CType(368, Short))
        Me._ctlLabel_368.Location = New System.Drawing.Point(406, 625)
        Me._ctlLabel_368.Name = "_ctlLabel_368"
        Me._ctlLabel_368.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_368.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_368.TabIndex = 367
        '
        '_ctlLabel_369
        '
        Me._ctlLabel_369.AutoSize = True
        Me._ctlLabel_369.BackColor = System.Drawing.Color.White
        Me._ctlLabel_369.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_369.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_369.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_369, CType(369, Short))
        Me._ctlLabel_369.Location = New System.Drawing.Point(434, 625)
        Me._ctlLabel_369.Name = "_ctlLabel_369"
        Me._ctlLabel_369.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_369.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_369.TabIndex = 368
        '
        '_ctlLabel_370
        '
        Me._ctlLabel_370.AutoSize = True
        Me._ctlLabel_370.BackColor = System.Drawing.Color.White
        Me._ctlLabel_370.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_370.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_370.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_370, CType(370, Short))
        Me._ctlLabel_370.Location = New System.Drawing.Point(450, 625)
        Me._ctlLabel_370.Name = "_ctlLabel_370"
        Me._ctlLabel_370.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_370.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_370.TabIndex = 369
        '
        '_ctlLabel_371
        '
        Me._ctlLabel_371.AutoSize = True
        Me._ctlLabel_371.BackColor = System.Drawing.Color.White
        Me._ctlLabel_371.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_371.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_371.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_371, CType(371, Short))
        Me._ctlLabel_371.Location = New System.Drawing.Point(457, 625)
        Me._ctlLabel_371.Name = "_ctlLabel_371"
        Me._ctlLabel_371.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_371.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_371.TabIndex = 370
        '
        '_ctlLabel_372
        '
        Me._ctlLabel_372.AutoSize = True
        Me._ctlLabel_372.BackColor = System.Drawing.Color.White
        Me._ctlLabel_372.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_372.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_372.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_372, CType(372, Short))
        Me._ctlLabel_372.Location = New System.Drawing.Point(477, 625)
        Me._ctlLabel_372.Name = "_ctlLabel_372"
        Me._ctlLabel_372.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_372.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_372.TabIndex = 371
        '
        '_ctlLabel_373
        '
        Me._ctlLabel_373.AutoSize = True
        Me._ctlLabel_373.BackColor = System.Drawing.Color.White
        Me._ctlLabel_373.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_373.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_373.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_373, CType(373, Short))
        Me._ctlLabel_373.Location = New System.Drawing.Point(498, 625)
        Me._ctlLabel_373.Name = "_ctlLabel_373"
        Me._ctlLabel_373.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_373.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_373.TabIndex = 372
        '
        '_ctlLabel_374
        '
        Me._ctlLabel_374.AutoSize = True
        Me._ctlLabel_374.BackColor = System.Drawing.Color.White
        Me._ctlLabel_374.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_374.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_374.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_374, CType(374, Short))
        Me._ctlLabel_374.Location = New System.Drawing.Point(519, 625)
        Me._ctlLabel_374.Name = "_ctlLabel_374"
        Me._ctlLabel_374.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_374.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_374.TabIndex = 373
        '
        '_ctlLabel_375
        '
        Me._ctlLabel_375.AutoSize = True
        Me._ctlLabel_375.BackColor = System.Drawing.Color.White
        Me._ctlLabel_375.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_375.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_375.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_375, CType(375, Short))
        Me._ctlLabel_375.Location = New System.Drawing.Point(523, 625)
        Me._ctlLabel_375.Name = "_ctlLabel_375"
        Me._ctlLabel_375.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_375.Size = New System.Drawing.Size(0, 15)
        Me._ctlLabel_375.TabIndex = 374
        '
        '_ctlLabel_376
        '
        Me._ctlLabel_376.AutoSize = True
        Me._ctlLabel_376.BackColor = System.Drawing.Color.White
        Me._ctlLabel_376.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_376.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_376.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_376, CType(376, Short))
        Me._ctlLabel_376.Location = New System.Drawing.Point(14, 641)
        Me._ctlLabel_376.Name = "_ctlLabel_376"
        Me._ctlLabel_376.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_376.Size = New System.Drawing.Size(84, 13)
        Me._ctlLabel_376.TabIndex = 375
        Me._ctlLabel_376.Text = "de$15 por dÕa)."
        '
        '_ctlLabel_377
        '
        Me._ctlLabel_377.AutoSize = True
        Me._ctlLabel_377.BackColor = System.Drawing.Color.White
        Me._ctlLabel_377.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_377.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_377.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_377, CType(377, Short))
        Me._ctlLabel_377.Location = New System.Drawing.Point(28, 641)
        Me._ctlLabel_377.Name = "_ctlLabel_377"
        Me._ctlLabel_377.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_377.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_377.TabIndex = 376
        '
        '_ctlLabel_378
        '
        Me._ctlLabel_378.AutoSize = True
        Me._ctlLabel_378.BackColor = System.Drawing.Color.White
        Me._ctlLabel_378.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_378.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_378.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_378, CType(378, Short))
        Me._ctlLabel_378.Location = New System.Drawing.Point(34, 641)
        Me._ctlLabel_378.Name = "_ctlLabel_378"
        Me._ctlLabel_378.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_378.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_378.TabIndex = 377
        '
        '_ctlLabel_379
        '
        Me._ctlLabel_379.AutoSize = True
        Me._ctlLabel_379.BackColor = System.Drawing.Color.White
        Me._ctlLabel_379.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_379.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_379.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_379, CType(379, Short))
        Me._ctlLabel_379.Location = New System.Drawing.Point(50, 641)
        Me._ctlLabel_379.Name = "_ctlLabel_379"
        Me._ctlLabel_379.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_379.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_379.TabIndex = 378
        '
        '_ctlLabel_380
        '
        Me._ctlLabel_380.AutoSize = True
        Me._ctlLabel_380.BackColor = System.Drawing.Color.White
        Me._ctlLabel_380.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_380.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_380.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_380, CType(380, Short))
        Me._ctlLabel_380.Location = New System.Drawing.Point(67, 641)
        Me._ctlLabel_380.Name = "_ctlLabel_380"
        Me._ctlLabel_380.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_380.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_380.TabIndex = 379
        '
        '_ctlLabel_381
        '
        Me._ctlLabel_381.AutoSize = True
        Me._ctlLabel_381.BackColor = System.Drawing.Color.White
        Me._ctlLabel_381.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_381.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_381.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_381, CType(381, Short))
        Me._ctlLabel_381.Location = New System.Drawing.Point(85, 641)
        Me._ctlLabel_381.Name = "_ctlLabel_381"
        Me._ctlLabel_381.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_381.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_381.TabIndex = 380
        '
        '_ctlLabel_382
        '
        Me._ctlLabel_382.AutoSize = True
        Me._ctlLabel_382.BackColor = System.Drawing.Color.White
        Me._ctlLabel_382.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_382.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_382.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_382, CType(382, Short))
        Me._ctlLabel_382.Location = New System.Drawing.Point(88, 641)
        Me._ctlLabel_382.Name = "_ctlLabel_382"
        Me._ctlLabel_382.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_382.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_382.TabIndex = 381
        '
        '_ctlLabel_383
        '
        Me._ctlLabel_383.AutoSize = True
        Me._ctlLabel_383.BackColor = System.Drawing.Color.White
        Me._ctlLabel_383.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_383.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_383.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_383, CType(383, Short))
        Me._ctlLabel_383.Location = New System.Drawing.Point(298, 660)
        Me._ctlLabel_383.Name = "_ctlLabel_383"
        Me._ctlLabel_383.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_383.Size = New System.Drawing.Size(125, 14)
        Me._ctlLabel_383.TabIndex = 382
        Me._ctlLabel_383.Text = "ACORD 50 TX (2003/09)"
        '
        '_ctlLabel_384
        '
        Me._ctlLabel_384.AutoSize = True
        Me._ctlLabel_384.BackColor = System.Drawing.Color.White
        Me._ctlLabel_384.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_384.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_384.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_384, CType(384, Short))
        Me._ctlLabel_384.Location = New System.Drawing.Point(328, 660)
        Me._ctlLabel_384.Name = "_ctlLabel_384"
        Me._ctlLabel_384.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_384.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_384.TabIndex = 383
        '
        '_ctlLabel_385
        '
        Me._ctlLabel_385.AutoSize = True
        Me._ctlLabel_385.BackColor = System.Drawing.Color.White
        Me._ctlLabel_385.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_385.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_385.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_385, CType(385, Short))
        Me._ctlLabel_385.Location = New System.Drawing.Point(340, 660)
        Me._ctlLabel_385.Name = "_ctlLabel_385"
        Me._ctlLabel_385.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_385.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_385.TabIndex = 384
        '
        '_ctlLabel_386
        '
        Me._ctlLabel_386.AutoSize = True
        Me._ctlLabel_386.BackColor = System.Drawing.Color.White
        Me._ctlLabel_386.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_386.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_386.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_386, CType(386, Short))
        Me._ctlLabel_386.Location = New System.Drawing.Point(354, 660)
        Me._ctlLabel_386.Name = "_ctlLabel_386"
        Me._ctlLabel_386.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_386.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_386.TabIndex = 385
        '
        '_ctlLabel_387
        '
        Me._ctlLabel_387.AutoSize = True
        Me._ctlLabel_387.BackColor = System.Drawing.Color.White
        Me._ctlLabel_387.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_387.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_387.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_387, CType(387, Short))
        Me._ctlLabel_387.Location = New System.Drawing.Point(356, 660)
        Me._ctlLabel_387.Name = "_ctlLabel_387"
        Me._ctlLabel_387.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_387.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_387.TabIndex = 386
        '
        '_ctlLabel_388
        '
        Me._ctlLabel_388.AutoSize = True
        Me._ctlLabel_388.BackColor = System.Drawing.Color.White
        Me._ctlLabel_388.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_388.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_388.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_388, CType(388, Short))
        Me._ctlLabel_388.Location = New System.Drawing.Point(361, 660)
        Me._ctlLabel_388.Name = "_ctlLabel_388"
        Me._ctlLabel_388.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_388.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_388.TabIndex = 387
        '
        '_ctlLabel_389
        '
        Me._ctlLabel_389.AutoSize = True
        Me._ctlLabel_389.BackColor = System.Drawing.Color.White
        Me._ctlLabel_389.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_389.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_389.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_389, CType(389, Short))
        Me._ctlLabel_389.Location = New System.Drawing.Point(364, 660)
        Me._ctlLabel_389.Name = "_ctlLabel_389"
        Me._ctlLabel_389.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_389.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_389.TabIndex = 388
        '
        '_ctlLabel_390
        '
        Me._ctlLabel_390.AutoSize = True
        Me._ctlLabel_390.BackColor = System.Drawing.Color.White
        Me._ctlLabel_390.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_390.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_390.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_390, CType(390, Short))
        Me._ctlLabel_390.Location = New System.Drawing.Point(373, 660)
        Me._ctlLabel_390.Name = "_ctlLabel_390"
        Me._ctlLabel_390.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_390.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_390.TabIndex = 389
        '
        '_ctlLabel_391
        '
        Me._ctlLabel_391.AutoSize = True
        Me._ctlLabel_391.BackColor = System.Drawing.Color.White
        Me._ctlLabel_391.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_391.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_391.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_391, CType(391, Short))
        Me._ctlLabel_391.Location = New System.Drawing.Point(607, 660)
        Me._ctlLabel_391.Name = "_ctlLabel_391"
        Me._ctlLabel_391.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_391.Size = New System.Drawing.Size(156, 14)
        Me._ctlLabel_391.TabIndex = 390
        Me._ctlLabel_391.Text = "©ACORD CORPORATION 1991"
        '
        '_ctlLabel_392
        '
        Me._ctlLabel_392.AutoSize = True
        Me._ctlLabel_392.BackColor = System.Drawing.Color.White
        Me._ctlLabel_392.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_392.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_392.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_392, CType(392, Short))
        Me._ctlLabel_392.Location = New System.Drawing.Point(649, 660)
        Me._ctlLabel_392.Name = "_ctlLabel_392"
        Me._ctlLabel_392.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_392.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_392.TabIndex = 391
        '
        '_ctlLabel_393
        '
        Me._ctlLabel_393.AutoSize = True
        Me._ctlLabel_393.BackColor = System.Drawing.Color.White
        Me._ctlLabel_393.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_393.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_393.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_393, CType(393, Short))
        Me._ctlLabel_393.Location = New System.Drawing.Point(679, 660)
        Me._ctlLabel_393.Name = "_ctlLabel_393"
        Me._ctlLabel_393.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_393.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_393.TabIndex = 392
        '
        '_ctlLabel_394
        '
        Me._ctlLabel_394.AutoSize = True
        Me._ctlLabel_394.BackColor = System.Drawing.Color.White
        Me._ctlLabel_394.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_394.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_394.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_394, CType(394, Short))
        Me._ctlLabel_394.Location = New System.Drawing.Point(739, 660)
        Me._ctlLabel_394.Name = "_ctlLabel_394"
        Me._ctlLabel_394.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_394.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_394.TabIndex = 393
        '
        'MainMenu1
        '
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(766, 24)
        Me.MainMenu1.TabIndex = 462
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(58, 20)
        Me.mnuSaveAs.Text = "Save &As"
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(41, 20)
        Me.mnuPrint.Text = "&Print"
        '
        'mnuClose
        '
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Size = New System.Drawing.Size(45, 20)
        Me.mnuClose.Text = "&Close"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.cmdVeh)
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
        Me.Panel1.Controls.Add(Me._ctlLine_1)
        Me.Panel1.Controls.Add(Me._ctlLine_2)
        Me.Panel1.Controls.Add(Me._ctlLine_3)
        Me.Panel1.Controls.Add(Me._ctlLine_4)
        Me.Panel1.Controls.Add(Me._ctlLine_5)
        Me.Panel1.Controls.Add(Me._ctlLine_6)
        Me.Panel1.Controls.Add(Me._ctlLine_7)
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
        Me.Panel1.Controls.Add(Me._ctlLine_26)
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
        Me.Panel1.Controls.Add(Me._ctlLabel_1)
        Me.Panel1.Controls.Add(Me._ctlLabel_2)
        Me.Panel1.Controls.Add(Me._ctlLabel_3)
        Me.Panel1.Controls.Add(Me._ctlLabel_4)
        Me.Panel1.Controls.Add(Me._ctlLabel_5)
        Me.Panel1.Controls.Add(Me._ctlLabel_6)
        Me.Panel1.Controls.Add(Me._ctlLabel_7)
        Me.Panel1.Controls.Add(Me._ctlLabel_8)
        Me.Panel1.Controls.Add(Me._ctlLabel_9)
        Me.Panel1.Controls.Add(Me._ctlLabel_10)
        Me.Panel1.Controls.Add(Me._ctlLabel_11)
        Me.Panel1.Controls.Add(Me._ctlLabel_12)
        Me.Panel1.Controls.Add(Me._ctlLabel_13)
        Me.Panel1.Controls.Add(Me._ctlLabel_14)
        Me.Panel1.Controls.Add(Me._ctlLabel_15)
        Me.Panel1.Controls.Add(Me._ctlLabel_16)
        Me.Panel1.Controls.Add(Me._ctlLabel_17)
        Me.Panel1.Controls.Add(Me._ctlLabel_18)
        Me.Panel1.Controls.Add(Me._ctlLabel_19)
        Me.Panel1.Controls.Add(Me._ctlLabel_20)
        Me.Panel1.Controls.Add(Me._ctlLabel_21)
        Me.Panel1.Controls.Add(Me._ctlLabel_22)
        Me.Panel1.Controls.Add(Me._ctlLabel_23)
        Me.Panel1.Controls.Add(Me._ctlLabel_24)
        Me.Panel1.Controls.Add(Me._ctlLabel_25)
        Me.Panel1.Controls.Add(Me._ctlLabel_26)
        Me.Panel1.Controls.Add(Me._ctlLabel_27)
        Me.Panel1.Controls.Add(Me._ctlLabel_28)
        Me.Panel1.Controls.Add(Me._ctlLabel_29)
        Me.Panel1.Controls.Add(Me._ctlLabel_30)
        Me.Panel1.Controls.Add(Me._ctlLabel_31)
        Me.Panel1.Controls.Add(Me._ctlLabel_32)
        Me.Panel1.Controls.Add(Me._ctlLabel_33)
        Me.Panel1.Controls.Add(Me._ctlLabel_34)
        Me.Panel1.Controls.Add(Me._ctlLabel_35)
        Me.Panel1.Controls.Add(Me._ctlLabel_36)
        Me.Panel1.Controls.Add(Me._ctlLabel_37)
        Me.Panel1.Controls.Add(Me._ctlLabel_38)
        Me.Panel1.Controls.Add(Me._ctlLabel_39)
        Me.Panel1.Controls.Add(Me._ctlLabel_40)
        Me.Panel1.Controls.Add(Me._ctlLabel_41)
        Me.Panel1.Controls.Add(Me._ctlLabel_42)
        Me.Panel1.Controls.Add(Me._ctlLabel_43)
        Me.Panel1.Controls.Add(Me._ctlLabel_44)
        Me.Panel1.Controls.Add(Me._ctlLabel_45)
        Me.Panel1.Controls.Add(Me._ctlLabel_46)
        Me.Panel1.Controls.Add(Me._ctlLabel_47)
        Me.Panel1.Controls.Add(Me._ctlLabel_48)
        Me.Panel1.Controls.Add(Me._ctlLabel_49)
        Me.Panel1.Controls.Add(Me._ctlLabel_50)
        Me.Panel1.Controls.Add(Me._ctlLabel_51)
        Me.Panel1.Controls.Add(Me._ctlLabel_52)
        Me.Panel1.Controls.Add(Me._ctlLabel_53)
        Me.Panel1.Controls.Add(Me._ctlLabel_54)
        Me.Panel1.Controls.Add(Me._ctlLabel_55)
        Me.Panel1.Controls.Add(Me._ctlLabel_56)
        Me.Panel1.Controls.Add(Me._ctlLabel_57)
        Me.Panel1.Controls.Add(Me._ctlLabel_58)
        Me.Panel1.Controls.Add(Me._ctlLabel_59)
        Me.Panel1.Controls.Add(Me._ctlLabel_60)
        Me.Panel1.Controls.Add(Me._ctlLabel_61)
        Me.Panel1.Controls.Add(Me._ctlLabel_62)
        Me.Panel1.Controls.Add(Me._ctlLabel_63)
        Me.Panel1.Controls.Add(Me._ctlLabel_64)
        Me.Panel1.Controls.Add(Me._ctlLabel_65)
        Me.Panel1.Controls.Add(Me._ctlLabel_66)
        Me.Panel1.Controls.Add(Me._ctlLabel_67)
        Me.Panel1.Controls.Add(Me._ctlLabel_68)
        Me.Panel1.Controls.Add(Me._ctlLabel_69)
        Me.Panel1.Controls.Add(Me._ctlLabel_70)
        Me.Panel1.Controls.Add(Me._ctlLabel_71)
        Me.Panel1.Controls.Add(Me._ctlLabel_72)
        Me.Panel1.Controls.Add(Me._ctlLabel_73)
        Me.Panel1.Controls.Add(Me._ctlLabel_74)
        Me.Panel1.Controls.Add(Me._ctlLabel_75)
        Me.Panel1.Controls.Add(Me._ctlLabel_76)
        Me.Panel1.Controls.Add(Me._ctlLabel_77)
        Me.Panel1.Controls.Add(Me._ctlLabel_78)
        Me.Panel1.Controls.Add(Me._ctlLabel_79)
        Me.Panel1.Controls.Add(Me._ctlLabel_80)
        Me.Panel1.Controls.Add(Me._ctlLabel_81)
        Me.Panel1.Controls.Add(Me._ctlLabel_82)
        Me.Panel1.Controls.Add(Me._ctlLabel_83)
        Me.Panel1.Controls.Add(Me._ctlLabel_84)
        Me.Panel1.Controls.Add(Me._ctlLabel_85)
        Me.Panel1.Controls.Add(Me._ctlLabel_86)
        Me.Panel1.Controls.Add(Me._ctlLabel_87)
        Me.Panel1.Controls.Add(Me._ctlLabel_88)
        Me.Panel1.Controls.Add(Me._ctlLabel_89)
        Me.Panel1.Controls.Add(Me._ctlLabel_90)
        Me.Panel1.Controls.Add(Me._ctlLabel_91)
        Me.Panel1.Controls.Add(Me._ctlLabel_92)
        Me.Panel1.Controls.Add(Me._ctlLabel_93)
        Me.Panel1.Controls.Add(Me._ctlLabel_94)
        Me.Panel1.Controls.Add(Me._ctlLabel_95)
        Me.Panel1.Controls.Add(Me._ctlLabel_96)
        Me.Panel1.Controls.Add(Me._ctlLabel_97)
        Me.Panel1.Controls.Add(Me._ctlLabel_98)
        Me.Panel1.Controls.Add(Me._ctlLabel_99)
        Me.Panel1.Controls.Add(Me._ctlLabel_100)
        Me.Panel1.Controls.Add(Me._ctlLabel_101)
        Me.Panel1.Controls.Add(Me._ctlLabel_102)
        Me.Panel1.Controls.Add(Me._ctlLabel_103)
        Me.Panel1.Controls.Add(Me._ctlLabel_104)
        Me.Panel1.Controls.Add(Me._ctlLabel_105)
        Me.Panel1.Controls.Add(Me._ctlLabel_106)
        Me.Panel1.Controls.Add(Me._ctlLabel_107)
        Me.Panel1.Controls.Add(Me._ctlLabel_108)
        Me.Panel1.Controls.Add(Me._ctlLabel_109)
        Me.Panel1.Controls.Add(Me._ctlLabel_110)
        Me.Panel1.Controls.Add(Me._ctlLabel_111)
        Me.Panel1.Controls.Add(Me._ctlLabel_112)
        Me.Panel1.Controls.Add(Me._ctlLabel_113)
        Me.Panel1.Controls.Add(Me._ctlLabel_114)
        Me.Panel1.Controls.Add(Me._ctlLabel_115)
        Me.Panel1.Controls.Add(Me._ctlLabel_116)
        Me.Panel1.Controls.Add(Me._ctlLabel_117)
        Me.Panel1.Controls.Add(Me._ctlLabel_118)
        Me.Panel1.Controls.Add(Me._ctlLabel_119)
        Me.Panel1.Controls.Add(Me._ctlLabel_120)
        Me.Panel1.Controls.Add(Me._ctlLabel_121)
        Me.Panel1.Controls.Add(Me._ctlLabel_122)
        Me.Panel1.Controls.Add(Me._ctlLabel_123)
        Me.Panel1.Controls.Add(Me._ctlLabel_124)
        Me.Panel1.Controls.Add(Me._ctlLabel_125)
        Me.Panel1.Controls.Add(Me._ctlLabel_126)
        Me.Panel1.Controls.Add(Me._ctlLabel_127)
        Me.Panel1.Controls.Add(Me._ctlLabel_128)
        Me.Panel1.Controls.Add(Me._ctlLabel_129)
        Me.Panel1.Controls.Add(Me._ctlLabel_130)
        Me.Panel1.Controls.Add(Me._ctlLabel_131)
        Me.Panel1.Controls.Add(Me._ctlLabel_132)
        Me.Panel1.Controls.Add(Me._ctlLabel_133)
        Me.Panel1.Controls.Add(Me._ctlLabel_134)
        Me.Panel1.Controls.Add(Me._ctlLabel_135)
        Me.Panel1.Controls.Add(Me._ctlLabel_136)
        Me.Panel1.Controls.Add(Me._ctlLabel_137)
        Me.Panel1.Controls.Add(Me._ctlLabel_138)
        Me.Panel1.Controls.Add(Me._ctlLabel_139)
        Me.Panel1.Controls.Add(Me._ctlLabel_140)
        Me.Panel1.Controls.Add(Me._ctlLabel_141)
        Me.Panel1.Controls.Add(Me._ctlLabel_142)
        Me.Panel1.Controls.Add(Me._ctlLabel_143)
        Me.Panel1.Controls.Add(Me._ctlLabel_144)
        Me.Panel1.Controls.Add(Me._ctlLabel_145)
        Me.Panel1.Controls.Add(Me._ctlLabel_146)
        Me.Panel1.Controls.Add(Me._ctlLabel_147)
        Me.Panel1.Controls.Add(Me._ctlLabel_148)
        Me.Panel1.Controls.Add(Me._ctlLabel_149)
        Me.Panel1.Controls.Add(Me._ctlLabel_150)
        Me.Panel1.Controls.Add(Me._ctlLabel_151)
        Me.Panel1.Controls.Add(Me._ctlLabel_152)
        Me.Panel1.Controls.Add(Me._ctlLabel_153)
        Me.Panel1.Controls.Add(Me._ctlLabel_154)
        Me.Panel1.Controls.Add(Me._ctlLabel_155)
        Me.Panel1.Controls.Add(Me._ctlLabel_156)
        Me.Panel1.Controls.Add(Me._ctlLabel_157)
        Me.Panel1.Controls.Add(Me._ctlLabel_158)
        Me.Panel1.Controls.Add(Me._ctlLabel_159)
        Me.Panel1.Controls.Add(Me._ctlLabel_160)
        Me.Panel1.Controls.Add(Me._ctlLabel_161)
        Me.Panel1.Controls.Add(Me._ctlLabel_162)
        Me.Panel1.Controls.Add(Me._ctlLabel_163)
        Me.Panel1.Controls.Add(Me._ctlLabel_164)
        Me.Panel1.Controls.Add(Me._ctlLabel_165)
        Me.Panel1.Controls.Add(Me._ctlLabel_166)
        Me.Panel1.Controls.Add(Me._ctlLabel_167)
        Me.Panel1.Controls.Add(Me._ctlLabel_168)
        Me.Panel1.Controls.Add(Me._ctlLabel_169)
        Me.Panel1.Controls.Add(Me._ctlLabel_170)
        Me.Panel1.Controls.Add(Me._ctlLabel_171)
        Me.Panel1.Controls.Add(Me._ctlLabel_172)
        Me.Panel1.Controls.Add(Me._ctlLabel_173)
        Me.Panel1.Controls.Add(Me._ctlLabel_174)
        Me.Panel1.Controls.Add(Me._ctlLabel_175)
        Me.Panel1.Controls.Add(Me._ctlLabel_176)
        Me.Panel1.Controls.Add(Me._ctlLabel_177)
        Me.Panel1.Controls.Add(Me._ctlLabel_178)
        Me.Panel1.Controls.Add(Me._ctlLabel_179)
        Me.Panel1.Controls.Add(Me._ctlLabel_180)
        Me.Panel1.Controls.Add(Me._ctlLabel_181)
        Me.Panel1.Controls.Add(Me._ctlLabel_182)
        Me.Panel1.Controls.Add(Me._ctlLabel_183)
        Me.Panel1.Controls.Add(Me._ctlLabel_184)
        Me.Panel1.Controls.Add(Me._ctlLabel_185)
        Me.Panel1.Controls.Add(Me._ctlLabel_186)
        Me.Panel1.Controls.Add(Me._ctlLabel_187)
        Me.Panel1.Controls.Add(Me._ctlLabel_188)
        Me.Panel1.Controls.Add(Me._ctlLabel_189)
        Me.Panel1.Controls.Add(Me._ctlLabel_190)
        Me.Panel1.Controls.Add(Me._ctlLabel_191)
        Me.Panel1.Controls.Add(Me._ctlLabel_192)
        Me.Panel1.Controls.Add(Me._ctlLabel_193)
        Me.Panel1.Controls.Add(Me._ctlLabel_194)
        Me.Panel1.Controls.Add(Me._ctlLabel_195)
        Me.Panel1.Controls.Add(Me._ctlLabel_196)
        Me.Panel1.Controls.Add(Me._ctlLabel_197)
        Me.Panel1.Controls.Add(Me._ctlLabel_198)
        Me.Panel1.Controls.Add(Me._ctlLabel_199)
        Me.Panel1.Controls.Add(Me._ctlLabel_200)
        Me.Panel1.Controls.Add(Me._ctlLabel_201)
        Me.Panel1.Controls.Add(Me._ctlLabel_202)
        Me.Panel1.Controls.Add(Me._ctlLabel_203)
        Me.Panel1.Controls.Add(Me._ctlLabel_204)
        Me.Panel1.Controls.Add(Me._ctlLabel_205)
        Me.Panel1.Controls.Add(Me._ctlLabel_206)
        Me.Panel1.Controls.Add(Me._ctlLabel_207)
        Me.Panel1.Controls.Add(Me._ctlLabel_208)
        Me.Panel1.Controls.Add(Me._ctlLabel_209)
        Me.Panel1.Controls.Add(Me._ctlLabel_210)
        Me.Panel1.Controls.Add(Me._ctlLabel_211)
        Me.Panel1.Controls.Add(Me._ctlLabel_212)
        Me.Panel1.Controls.Add(Me._ctlLabel_213)
        Me.Panel1.Controls.Add(Me._ctlLabel_214)
        Me.Panel1.Controls.Add(Me._ctlLabel_215)
        Me.Panel1.Controls.Add(Me._ctlLabel_216)
        Me.Panel1.Controls.Add(Me._ctlLabel_217)
        Me.Panel1.Controls.Add(Me._ctlLabel_218)
        Me.Panel1.Controls.Add(Me._ctlLabel_219)
        Me.Panel1.Controls.Add(Me._ctlLabel_220)
        Me.Panel1.Controls.Add(Me._ctlLabel_221)
        Me.Panel1.Controls.Add(Me._ctlLabel_222)
        Me.Panel1.Controls.Add(Me._ctlLabel_223)
        Me.Panel1.Controls.Add(Me._ctlLabel_224)
        Me.Panel1.Controls.Add(Me._ctlLabel_225)
        Me.Panel1.Controls.Add(Me._ctlLabel_226)
        Me.Panel1.Controls.Add(Me._ctlLabel_227)
        Me.Panel1.Controls.Add(Me._ctlLabel_228)
        Me.Panel1.Controls.Add(Me._ctlLabel_229)
        Me.Panel1.Controls.Add(Me._ctlLabel_230)
        Me.Panel1.Controls.Add(Me._ctlLabel_231)
        Me.Panel1.Controls.Add(Me._ctlLabel_232)
        Me.Panel1.Controls.Add(Me._ctlLabel_233)
        Me.Panel1.Controls.Add(Me._ctlLabel_234)
    End Sub
#End Region
End Class
