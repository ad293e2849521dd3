Partial Class frmAccGLApp1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Me._ctlLabel_356.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_356.TabIndex = 355
        Me._ctlLabel_357.AutoSize = True
        Me._ctlLabel_357.BackColor = System.Drawing.Color.White
        Me._ctlLabel_357.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_357.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_357.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_357, CType(357, Short))
        Me._ctlLabel_357.Location = New System.Drawing.Point(451, 847)
        Me._ctlLabel_357.Name = "_ctlLabel_357"
        Me._ctlLabel_357.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_357.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_357.TabIndex = 356
        Me._ctlLabel_358.AutoSize = True
        Me._ctlLabel_358.BackColor = System.Drawing.Color.White
        Me._ctlLabel_358.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_358.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_358.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_358, CType(358, Short))
        Me._ctlLabel_358.Location = New System.Drawing.Point(511, 847)
        Me._ctlLabel_358.Name = "_ctlLabel_358"
        Me._ctlLabel_358.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_358.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_358.TabIndex = 357
        Me._ctlLabel_359.AutoSize = True
        Me._ctlLabel_359.BackColor = System.Drawing.Color.White
        Me._ctlLabel_359.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_359.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_359.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_359, CType(359, Short))
        Me._ctlLabel_359.Location = New System.Drawing.Point(559, 847)
        Me._ctlLabel_359.Name = "_ctlLabel_359"
        Me._ctlLabel_359.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_359.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_359.TabIndex = 358
        Me._ctlLabel_360.AutoSize = True
        Me._ctlLabel_360.BackColor = System.Drawing.Color.White
        Me._ctlLabel_360.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_360.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_360.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_360, CType(360, Short))
        Me._ctlLabel_360.Location = New System.Drawing.Point(575, 847)
        Me._ctlLabel_360.Name = "_ctlLabel_360"
        Me._ctlLabel_360.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_360.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_360.TabIndex = 359
        Me._ctlLabel_361.AutoSize = True
        Me._ctlLabel_361.BackColor = System.Drawing.Color.White
        Me._ctlLabel_361.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_361.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_361.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_361, CType(361, Short))
        Me._ctlLabel_361.Location = New System.Drawing.Point(628, 847)
        Me._ctlLabel_361.Name = "_ctlLabel_361"
        Me._ctlLabel_361.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_361.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_361.TabIndex = 360
        Me._ctlLabel_362.AutoSize = True
        Me._ctlLabel_362.BackColor = System.Drawing.Color.White
        Me._ctlLabel_362.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_362.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_362.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_362, CType(362, Short))
        Me._ctlLabel_362.Location = New System.Drawing.Point(675, 847)
        Me._ctlLabel_362.Name = "_ctlLabel_362"
        Me._ctlLabel_362.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_362.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_362.TabIndex = 361
        Me._ctlLabel_363.AutoSize = True
        Me._ctlLabel_363.BackColor = System.Drawing.Color.White
        Me._ctlLabel_363.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_363.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_363.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_363, CType(363, Short))
        Me._ctlLabel_363.Location = New System.Drawing.Point(706, 847)
        Me._ctlLabel_363.Name = "_ctlLabel_363"
        Me._ctlLabel_363.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_363.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_363.TabIndex = 362
        Me._ctlLabel_364.AutoSize = True
        Me._ctlLabel_364.BackColor = System.Drawing.Color.White
        Me._ctlLabel_364.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_364.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_364.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_364, CType(364, Short))
        Me._ctlLabel_364.Location = New System.Drawing.Point(21, 854)
        Me._ctlLabel_364.Name = "_ctlLabel_364"
        Me._ctlLabel_364.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_364.Size = New System.Drawing.Size(262, 13)
        Me._ctlLabel_364.TabIndex = 363
        Me._ctlLabel_364.Text = "BEEN EXCLUDED , UNINSURED OR SELF - INSURED"
        Me._ctlLabel_365.AutoSize = True
        Me._ctlLabel_365.BackColor = System.Drawing.Color.White
        Me._ctlLabel_365.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_365.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_365.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_365, CType(365, Short))
        Me._ctlLabel_365.Location = New System.Drawing.Point(48, 854)
        Me._ctlLabel_365.Name = "_ctlLabel_365"
        Me._ctlLabel_365.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_365.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_365.TabIndex = 364
        Me._ctlLabel_366.AutoSize = True
        Me._ctlLabel_366.BackColor = System.Drawing.Color.White
        Me._ctlLabel_366.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_366.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_366.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_366, CType(366, Short))
        Me._ctlLabel_366.Location = New System.Drawing.Point(99, 854)
        Me._ctlLabel_366.Name = "_ctlLabel_366"
        Me._ctlLabel_366.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_366.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_366.TabIndex = 365
        Me._ctlLabel_367.AutoSize = True
        Me._ctlLabel_367.BackColor = System.Drawing.Color.White
        Me._ctlLabel_367.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_367.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_367.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_367, CType(367, Short))
        Me._ctlLabel_367.Location = New System.Drawing.Point(105, 854)
        Me._ctlLabel_367.Name = "_ctlLabel_367"
        Me._ctlLabel_367.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_367.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_367.TabIndex = 366
        Me._ctlLabel_368.AutoSize = True
        Me._ctlLabel_368.BackColor = System.Drawing.Color.White
        Me._ctlLabel_368.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_368.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_368.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_368, CType(368, Short))
        Me._ctlLabel_368.Location = New System.Drawing.Point(164, 854)
        Me._ctlLabel_368.Name = "_ctlLabel_368"
        Me._ctlLabel_368.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_368.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_368.TabIndex = 367
        Me._ctlLabel_369.AutoSize = True
        Me._ctlLabel_369.BackColor = System.Drawing.Color.White
        Me._ctlLabel_369.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_369.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_369.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_369, CType(369, Short))
        Me._ctlLabel_369.Location = New System.Drawing.Point(180, 854)
        Me._ctlLabel_369.Name = "_ctlLabel_369"
        Me._ctlLabel_369.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_369.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_369.TabIndex = 368
        Me._ctlLabel_370.AutoSize = True
        Me._ctlLabel_370.BackColor = System.Drawing.Color.White
        Me._ctlLabel_370.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_370.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_370.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_370, CType(370, Short))
        Me._ctlLabel_370.Location = New System.Drawing.Point(202, 854)
        Me._ctlLabel_370.Name = "_ctlLabel_370"
        Me._ctlLabel_370.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_370.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_370.TabIndex = 369
        Me._ctlLabel_371.AutoSize = True
        Me._ctlLabel_371.BackColor = System.Drawing.Color.White
        Me._ctlLabel_371.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_371.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_371.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_371, CType(371, Short))
        Me._ctlLabel_371.Location = New System.Drawing.Point(205, 854)
        Me._ctlLabel_371.Name = "_ctlLabel_371"
        Me._ctlLabel_371.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_371.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_371.TabIndex = 370
        Me._ctlLabel_372.AutoSize = True
        Me._ctlLabel_372.BackColor = System.Drawing.Color.White
        Me._ctlLabel_372.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_372.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_372.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_372, CType(372, Short))
        Me._ctlLabel_372.Location = New System.Drawing.Point(21, 864)
        Me._ctlLabel_372.Name = "_ctlLabel_372"
        Me._ctlLabel_372.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_372.Size = New System.Drawing.Size(187, 13)
        Me._ctlLabel_372.TabIndex = 371
        Me._ctlLabel_372.Text = "FROM ANY PREVIOUS COVERAGE ?"
        Me._ctlLabel_373.AutoSize = True
        Me._ctlLabel_373.BackColor = System.Drawing.Color.White
        Me._ctlLabel_373.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_373.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_373.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_373, CType(373, Short))
        Me._ctlLabel_373.Location = New System.Drawing.Point(51, 863)
        Me._ctlLabel_373.Name = "_ctlLabel_373"
        Me._ctlLabel_373.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_373.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_373.TabIndex = 372
        Me._ctlLabel_374.AutoSize = True
        Me._ctlLabel_374.BackColor = System.Drawing.Color.White
        Me._ctlLabel_374.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_374.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_374.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_374, CType(374, Short))
        Me._ctlLabel_374.Location = New System.Drawing.Point(75, 863)
        Me._ctlLabel_374.Name = "_ctlLabel_374"
        Me._ctlLabel_374.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_374.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_374.TabIndex = 373
        Me._ctlLabel_375.AutoSize = True
        Me._ctlLabel_375.BackColor = System.Drawing.Color.White
        Me._ctlLabel_375.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_375.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_375.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_375, CType(375, Short))
        Me._ctlLabel_375.Location = New System.Drawing.Point(126, 863)
        Me._ctlLabel_375.Name = "_ctlLabel_375"
        Me._ctlLabel_375.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_375.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_375.TabIndex = 374
        Me._ctlLabel_376.AutoSize = True
        Me._ctlLabel_376.BackColor = System.Drawing.Color.White
        Me._ctlLabel_376.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_376.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_376.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_376, CType(376, Short))
        Me._ctlLabel_376.Location = New System.Drawing.Point(178, 863)
        Me._ctlLabel_376.Name = "_ctlLabel_376"
        Me._ctlLabel_376.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_376.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_376.TabIndex = 375
        Me._ctlLabel_377.AutoSize = True
        Me._ctlLabel_377.BackColor = System.Drawing.Color.White
        Me._ctlLabel_377.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_377.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_377.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_377, CType(377, Short))
        Me._ctlLabel_377.Location = New System.Drawing.Point(379, 863)
        Me._ctlLabel_377.Name = "_ctlLabel_377"
        Me._ctlLabel_377.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_377.Size = New System.Drawing.Size(133, 13)
        Me._ctlLabel_377.TabIndex = 376
        Me._ctlLabel_377.Text = "4 . RETROACTIVE DATE :"
        Me._ctlLabel_378.AutoSize = True
        Me._ctlLabel_378.BackColor = System.Drawing.Color.White
        Me._ctlLabel_378.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_378.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_378.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_378, CType(378, Short))
        Me._ctlLabel_378.Location = New System.Drawing.Point(385, 863)
        Me._ctlLabel_378.Name = "_ctlLabel_378"
        Me._ctlLabel_378.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_378.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_378.TabIndex = 377
        Me._ctlLabel_379.AutoSize = True
        Me._ctlLabel_379.BackColor = System.Drawing.Color.White
        Me._ctlLabel_379.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_379.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_379.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_379, CType(379, Short))
        Me._ctlLabel_379.Location = New System.Drawing.Point(392, 863)
        Me._ctlLabel_379.Name = "_ctlLabel_379"
        Me._ctlLabel_379.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_379.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_379.TabIndex = 378
        Me._ctlLabel_380.AutoSize = True
        Me._ctlLabel_380.BackColor = System.Drawing.Color.White
        Me._ctlLabel_380.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_380.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_380.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_380, CType(380, Short))
        Me._ctlLabel_380.Location = New System.Drawing.Point(461, 863)
        Me._ctlLabel_380.Name = "_ctlLabel_380"
        Me._ctlLabel_380.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_380.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_380.TabIndex = 379
        Me._ctlLabel_381.AutoSize = True
        Me._ctlLabel_381.BackColor = System.Drawing.Color.White
        Me._ctlLabel_381.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_381.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_381.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_381, CType(381, Short))
        Me._ctlLabel_381.Location = New System.Drawing.Point(487, 863)
        Me._ctlLabel_381.Name = "_ctlLabel_381"
        Me._ctlLabel_381.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_381.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_381.TabIndex = 380
        Me._ctlLabel_382.AutoSize = True
        Me._ctlLabel_382.BackColor = System.Drawing.Color.White
        Me._ctlLabel_382.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_382.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_382.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_382, CType(382, Short))
        Me._ctlLabel_382.Location = New System.Drawing.Point(10, 880)
        Me._ctlLabel_382.Name = "_ctlLabel_382"
        Me._ctlLabel_382.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_382.Size = New System.Drawing.Size(260, 13)
        Me._ctlLabel_382.TabIndex = 381
        Me._ctlLabel_382.Text = "4 . WAS TAIL COVERAGE PURCHASED UNDER ANY"
        Me._ctlLabel_383.AutoSize = True
        Me._ctlLabel_383.BackColor = System.Drawing.Color.White
        Me._ctlLabel_383.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_383.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_383.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_383, CType(383, Short))
        Me._ctlLabel_383.Location = New System.Drawing.Point(16, 880)
        Me._ctlLabel_383.Name = "_ctlLabel_383"
        Me._ctlLabel_383.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_383.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_383.TabIndex = 382
        Me._ctlLabel_384.AutoSize = True
        Me._ctlLabel_384.BackColor = System.Drawing.Color.White
        Me._ctlLabel_384.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_384.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_384.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_384, CType(384, Short))
        Me._ctlLabel_384.Location = New System.Drawing.Point(22, 880)
        Me._ctlLabel_384.Name = "_ctlLabel_384"
        Me._ctlLabel_384.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_384.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_384.TabIndex = 383
        Me._ctlLabel_385.AutoSize = True
        Me._ctlLabel_385.BackColor = System.Drawing.Color.White
        Me._ctlLabel_385.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_385.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_385.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_385, CType(385, Short))
        Me._ctlLabel_385.Location = New System.Drawing.Point(48, 880)
        Me._ctlLabel_385.Name = "_ctlLabel_385"
        Me._ctlLabel_385.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_385.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_385.TabIndex = 384
        Me._ctlLabel_386.AutoSize = True
        Me._ctlLabel_386.BackColor = System.Drawing.Color.White
        Me._ctlLabel_386.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_386.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_386.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_386, CType(386, Short))
        Me._ctlLabel_386.Location = New System.Drawing.Point(72, 880)
        Me._ctlLabel_386.Name = "_ctlLabel_386"
        Me._ctlLabel_386.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_386.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_386.TabIndex = 385
        Me._ctlLabel_387.AutoSize = True
        Me._ctlLabel_387.BackColor = System.Drawing.Color.White
        Me._ctlLabel_387.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_387.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_387.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_387, CType(387, Short))
        Me._ctlLabel_387.Location = New System.Drawing.Point(128, 880)
        Me._ctlLabel_387.Name = "_ctlLabel_387"
        Me._ctlLabel_387.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_387.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_387.TabIndex = 386
        Me._ctlLabel_388.AutoSize = True
        Me._ctlLabel_388.BackColor = System.Drawing.Color.White
        Me._ctlLabel_388.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_388.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_388.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_388, CType(388, Short))
        Me._ctlLabel_388.Location = New System.Drawing.Point(189, 880)
        Me._ctlLabel_388.Name = "_ctlLabel_388"
        Me._ctlLabel_388.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_388.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_388.TabIndex = 387
        Me._ctlLabel_389.AutoSize = True
        Me._ctlLabel_389.BackColor = System.Drawing.Color.White
        Me._ctlLabel_389.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_389.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_389.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_389, CType(389, Short))
        Me._ctlLabel_389.Location = New System.Drawing.Point(225, 880)
        Me._ctlLabel_389.Name = "_ctlLabel_389"
        Me._ctlLabel_389.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_389.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_389.TabIndex = 388
        Me._ctlLabel_390.AutoSize = True
        Me._ctlLabel_390.BackColor = System.Drawing.Color.White
        Me._ctlLabel_390.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_390.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_390.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_390, CType(390, Short))
        Me._ctlLabel_390.Location = New System.Drawing.Point(21, 891)
        Me._ctlLabel_390.Name = "_ctlLabel_390"
        Me._ctlLabel_390.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_390.Size = New System.Drawing.Size(110, 13)
        Me._ctlLabel_390.TabIndex = 389
        Me._ctlLabel_390.Text = "PREVIOUS POLICY ?"
        Me._ctlLabel_391.AutoSize = True
        Me._ctlLabel_391.BackColor = System.Drawing.Color.White
        Me._ctlLabel_391.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_391.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_391.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_391, CType(391, Short))
        Me._ctlLabel_391.Location = New System.Drawing.Point(71, 891)
        Me._ctlLabel_391.Name = "_ctlLabel_391"
        Me._ctlLabel_391.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_391.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_391.TabIndex = 390
        Me._ctlLabel_392.AutoSize = True
        Me._ctlLabel_392.BackColor = System.Drawing.Color.White
        Me._ctlLabel_392.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_392.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_392.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_392, CType(392, Short))
        Me._ctlLabel_392.Location = New System.Drawing.Point(105, 891)
        Me._ctlLabel_392.Name = "_ctlLabel_392"
        Me._ctlLabel_392.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_392.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_392.TabIndex = 391
        Me._ctlLabel_393.AutoSize = True
        Me._ctlLabel_393.BackColor = System.Drawing.Color.White
        Me._ctlLabel_393.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_393.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_393.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_393, CType(393, Short))
        Me._ctlLabel_393.Location = New System.Drawing.Point(10, 910)
        Me._ctlLabel_393.Name = "_ctlLabel_393"
        Me._ctlLabel_393.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_393.Size = New System.Drawing.Size(44, 10)
        Me._ctlLabel_393.TabIndex = 392
        Me._ctlLabel_393.Text = "REMARKS"
        Me._ctlLabel_394.AutoSize = True
        Me._ctlLabel_394.BackColor = System.Drawing.Color.White
        Me._ctlLabel_394.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_394.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_394.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_394, CType(394, Short))
        Me._ctlLabel_394.Location = New System.Drawing.Point(379, 910)
        Me._ctlLabel_394.Name = "_ctlLabel_394"
        Me._ctlLabel_394.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_394.Size = New System.Drawing.Size(44, 10)
        Me._ctlLabel_394.TabIndex = 393
        Me._ctlLabel_394.Text = "REMARKS"
        Me._ctlLabel_395.AutoSize = True
        Me._ctlLabel_395.BackColor = System.Drawing.Color.White
        Me._ctlLabel_395.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_395.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_395.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_395, CType(395, Short))
        Me._ctlLabel_395.Location = New System.Drawing.Point(10, 988)
        Me._ctlLabel_395.Name = "_ctlLabel_395"
        Me._ctlLabel_395.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_395.Size = New System.Drawing.Size(115, 14)
        Me._ctlLabel_395.TabIndex = 394
        Me._ctlLabel_395.Text = "ACORD 126 (2005/08)"
        Me._ctlLabel_396.AutoSize = True
        Me._ctlLabel_396.BackColor = System.Drawing.Color.White
        Me._ctlLabel_396.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_396.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_396.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_396, CType(396, Short))
        Me._ctlLabel_396.Location = New System.Drawing.Point(54, 988)
        Me._ctlLabel_396.Name = "_ctlLabel_396"
        Me._ctlLabel_396.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_396.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_396.TabIndex = 395
        Me._ctlLabel_397.AutoSize = True
        Me._ctlLabel_397.BackColor = System.Drawing.Color.White
        Me._ctlLabel_397.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_397.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_397.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_397, CType(397, Short))
        Me._ctlLabel_397.Location = New System.Drawing.Point(79, 988)
        Me._ctlLabel_397.Name = "_ctlLabel_397"
        Me._ctlLabel_397.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_397.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_397.TabIndex = 396
        Me._ctlLabel_398.AutoSize = True
        Me._ctlLabel_398.BackColor = System.Drawing.Color.White
        Me._ctlLabel_398.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_398.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_398.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_398, CType(398, Short))
        Me._ctlLabel_398.Location = New System.Drawing.Point(82, 988)
        Me._ctlLabel_398.Name = "_ctlLabel_398"
        Me._ctlLabel_398.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_398.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_398.TabIndex = 397
        Me._ctlLabel_399.AutoSize = True
        Me._ctlLabel_399.BackColor = System.Drawing.Color.White
        Me._ctlLabel_399.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_399.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_399.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_399, CType(399, Short))
        Me._ctlLabel_399.Location = New System.Drawing.Point(111, 988)
        Me._ctlLabel_399.Name = "_ctlLabel_399"
        Me._ctlLabel_399.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_399.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_399.TabIndex = 398
        Me._ctlLabel_400.AutoSize = True
        Me._ctlLabel_400.BackColor = System.Drawing.Color.White
        Me._ctlLabel_400.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_400.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_400.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_400, CType(400, Short))
        Me._ctlLabel_400.Location = New System.Drawing.Point(114, 988)
        Me._ctlLabel_400.Name = "_ctlLabel_400"
        Me._ctlLabel_400.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_400.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_400.TabIndex = 399
        Me._ctlLabel_401.AutoSize = True
        Me._ctlLabel_401.BackColor = System.Drawing.Color.White
        Me._ctlLabel_401.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_401.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_401.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_401, CType(401, Short))
        Me._ctlLabel_401.Location = New System.Drawing.Point(129, 988)
        Me._ctlLabel_401.Name = "_ctlLabel_401"
        Me._ctlLabel_401.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_401.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_401.TabIndex = 400
        Me._ctlLabel_402.AutoSize = True
        Me._ctlLabel_402.BackColor = System.Drawing.Color.White
        Me._ctlLabel_402.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_402.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_402.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_402, CType(402, Short))
        Me._ctlLabel_402.Location = New System.Drawing.Point(296, 988)
        Me._ctlLabel_402.Name = "_ctlLabel_402"
        Me._ctlLabel_402.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_402.Size = New System.Drawing.Size(46, 14)
        Me._ctlLabel_402.TabIndex = 401
        Me._ctlLabel_402.Text = "PLEASE"
        Me._ctlLabel_403.AutoSize = True
        Me._ctlLabel_403.BackColor = System.Drawing.Color.White
        Me._ctlLabel_403.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_403.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_403.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_403, CType(403, Short))
        Me._ctlLabel_403.Location = New System.Drawing.Point(341, 988)
        Me._ctlLabel_403.Name = "_ctlLabel_403"
        Me._ctlLabel_403.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_403.Size = New System.Drawing.Size(60, 14)
        Me._ctlLabel_403.TabIndex = 402
        Me._ctlLabel_403.Text = "COMPLETE"
        Me._ctlLabel_404.AutoSize = True
        Me._ctlLabel_404.BackColor = System.Drawing.Color.White
        Me._ctlLabel_404.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_404.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_404.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_404, CType(404, Short))
        Me._ctlLabel_404.Location = New System.Drawing.Point(404, 988)
        Me._ctlLabel_404.Name = "_ctlLabel_404"
        Me._ctlLabel_404.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_404.Size = New System.Drawing.Size(54, 14)
        Me._ctlLabel_404.TabIndex = 403
        Me._ctlLabel_404.Text = "REVERSE"
        Me._ctlLabel_405.AutoSize = True
        Me._ctlLabel_405.BackColor = System.Drawing.Color.White
        Me._ctlLabel_405.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_405.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_405.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_405, CType(405, Short))
        Me._ctlLabel_405.Location = New System.Drawing.Point(457, 988)
        Me._ctlLabel_405.Name = "_ctlLabel_405"
        Me._ctlLabel_405.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_405.Size = New System.Drawing.Size(29, 14)
        Me._ctlLabel_405.TabIndex = 404
        Me._ctlLabel_405.Text = "SIDE"
        Me._ctlLabel_406.AutoSize = True
        Me._ctlLabel_406.BackColor = System.Drawing.Color.White
        Me._ctlLabel_406.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_406.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_406.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_406, CType(406, Short))
        Me._ctlLabel_406.Location = New System.Drawing.Point(601, 988)
        Me._ctlLabel_406.Name = "_ctlLabel_406"
        Me._ctlLabel_406.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_406.Size = New System.Drawing.Size(132, 14)
        Me._ctlLabel_406.TabIndex = 405
        Me._ctlLabel_406.Text = "© ACORD CORPORATION"
        Me._ctlLabel_407.AutoSize = True
        Me._ctlLabel_407.BackColor = System.Drawing.Color.White
        Me._ctlLabel_407.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_407.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_407.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_407, CType(407, Short))
        Me._ctlLabel_407.Location = New System.Drawing.Point(610, 988)
        Me._ctlLabel_407.Name = "_ctlLabel_407"
        Me._ctlLabel_407.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_407.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_407.TabIndex = 406
        Me._ctlLabel_408.AutoSize = True
        Me._ctlLabel_408.BackColor = System.Drawing.Color.White
        Me._ctlLabel_408.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_408.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_408.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_408, CType(408, Short))
        Me._ctlLabel_408.Location = New System.Drawing.Point(654, 988)
        Me._ctlLabel_408.Name = "_ctlLabel_408"
        Me._ctlLabel_408.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_408.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_408.TabIndex = 407
        Me._ctlLabel_409.AutoSize = True
        Me._ctlLabel_409.BackColor = System.Drawing.Color.White
        Me._ctlLabel_409.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_409.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_409.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_409, CType(409, Short))
        Me._ctlLabel_409.Location = New System.Drawing.Point(739, 988)
        Me._ctlLabel_409.Name = "_ctlLabel_409"
        Me._ctlLabel_409.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_409.Size = New System.Drawing.Size(31, 14)
        Me._ctlLabel_409.TabIndex = 408
        Me._ctlLabel_409.Text = "1993"
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuP1, Me.mnuP2, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(786, 24)
        Me.MainMenu1.TabIndex = 875
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(58, 20)
        Me.mnuSaveAs.Text = "Save &As"
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(41, 20)
        Me.mnuPrint.Text = "&Print"
        Me.mnuP1.Name = "mnuP1"
        Me.mnuP1.Size = New System.Drawing.Size(52, 20)
        Me.mnuP1.Text = "Page 1"
        Me.mnuP2.Name = "mnuP2"
        Me.mnuP2.Size = New System.Drawing.Size(52, 20)
        Me.mnuP2.Text = "Page 2"
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Size = New System.Drawing.Size(45, 20)
        Me.mnuClose.Text = "&Close"
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Picture1)
        Me.Panel1.Controls.Add(Me._TextBox_153)
        Me.Panel1.Controls.Add(Me._TextBox_152)
        Me.Panel1.Controls.Add(Me._TextBox_151)
        Me.Panel1.Controls.Add(Me._TextBox_150)
        Me.Panel1.Controls.Add(Me._TextBox_149)
        Me.Panel1.Controls.Add(Me._TextBox_148)
        Me.Panel1.Controls.Add(Me._TextBox_147)
        Me.Panel1.Controls.Add(Me._TextBox_146)
        Me.Panel1.Controls.Add(Me._TextBox_154)
        Me.Panel1.Controls.Add(Me._TextBox_144)
        Me.Panel1.Controls.Add(Me._TextBox_145)
        Me.Panel1.Controls.Add(Me._TextBox_1)
        Me.Panel1.Controls.Add(Me._TextBox_2)
        Me.Panel1.Controls.Add(Me._TextBox_3)
        Me.Panel1.Controls.Add(Me._TextBox_4)
        Me.Panel1.Controls.Add(Me._TextBox_5)
        Me.Panel1.Controls.Add(Me._TextBox_6)
        Me.Panel1.Controls.Add(Me._TextBox_7)
        Me.Panel1.Controls.Add(Me._TextBox_8)
        Me.Panel1.Controls.Add(Me._Check_1)
        Me.Panel1.Controls.Add(Me._TextBox_9)
        Me.Panel1.Controls.Add(Me._TextBox_10)
        Me.Panel1.Controls.Add(Me._TextBox_11)
        Me.Panel1.Controls.Add(Me._Check_2)
        Me.Panel1.Controls.Add(Me._TextBox_12)
        Me.Panel1.Controls.Add(Me._TextBox_13)
        Me.Panel1.Controls.Add(Me._TextBox_14)
        Me.Panel1.Controls.Add(Me._TextBox_15)
        Me.Panel1.Controls.Add(Me._TextBox_16)
        Me.Panel1.Controls.Add(Me._TextBox_17)
        Me.Panel1.Controls.Add(Me._TextBox_18)
        Me.Panel1.Controls.Add(Me._TextBox_19)
        Me.Panel1.Controls.Add(Me._Check_3)
        Me.Panel1.Controls.Add(Me._TextBox_20)
        Me.Panel1.Controls.Add(Me._Check_4)
        Me.Panel1.Controls.Add(Me._Check_5)
        Me.Panel1.Controls.Add(Me._TextBox_21)
        Me.Panel1.Controls.Add(Me._Check_6)
        Me.Panel1.Controls.Add(Me._TextBox_22)
        Me.Panel1.Controls.Add(Me._TextBox_23)
        Me.Panel1.Controls.Add(Me._TextBox_24)
        Me.Panel1.Controls.Add(Me._TextBox_25)
        Me.Panel1.Controls.Add(Me._TextBox_26)
        Me.Panel1.Controls.Add(Me._Check_7)
        Me.Panel1.Controls.Add(Me._TextBox_27)
        Me.Panel1.Controls.Add(Me._TextBox_28)
        Me.Panel1.Controls.Add(Me._Check_8)
        Me.Panel1.Controls.Add(Me._TextBox_29)
        Me.Panel1.Controls.Add(Me._Check_9)
        Me.Panel1.Controls.Add(Me._TextBox_30)
        Me.Panel1.Controls.Add(Me._TextBox_31)
        Me.Panel1.Controls.Add(Me._TextBox_32)
        Me.Panel1.Controls.Add(Me._Check_10)
        Me.Panel1.Controls.Add(Me._TextBox_33)
        Me.Panel1.Controls.Add(Me._TextBox_34)
        Me.Panel1.Controls.Add(Me._TextBox_35)
        Me.Panel1.Controls.Add(Me._TextBox_36)
        Me.Panel1.Controls.Add(Me._TextBox_37)
        Me.Panel1.Controls.Add(Me._TextBox_38)
        Me.Panel1.Controls.Add(Me._TextBox_39)
        Me.Panel1.Controls.Add(Me._TextBox_40)
        Me.Panel1.Controls.Add(Me._TextBox_41)
        Me.Panel1.Controls.Add(Me._TextBox_42)
        Me.Panel1.Controls.Add(Me._TextBox_43)
        Me.Panel1.Controls.Add(Me._TextBox_44)
        Me.Panel1.Controls.Add(Me._TextBox_45)
        Me.Panel1.Controls.Add(Me._TextBox_46)
        Me.Panel1.Controls.Add(Me._TextBox_47)
        Me.Panel1.Controls.Add(Me._TextBox_48)
        Me.Panel1.Controls.Add(Me._TextBox_49)
        Me.Panel1.Controls.Add(Me._TextBox_50)
        Me.Panel1.Controls.Add(Me._TextBox_51)
        Me.Panel1.Controls.Add(Me._TextBox_52)
        Me.Panel1.Controls.Add(Me._TextBox_53)
        Me.Panel1.Controls.Add(Me._TextBox_54)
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
        Me.Panel1.Controls.Add(Me._TextBox_65)
        Me.Panel1.Controls.Add(Me._TextBox_66)
        Me.Panel1.Controls.Add(Me._TextBox_67)
        Me.Panel1.Controls.Add(Me._TextBox_68)
        Me.Panel1.Controls.Add(Me._TextBox_69)
        Me.Panel1.Controls.Add(Me._TextBox_70)
        Me.Panel1.Controls.Add(Me._TextBox_71)
        Me.Panel1.Controls.Add(Me._TextBox_72)
        Me.Panel1.Controls.Add(Me._TextBox_73)
        Me.Panel1.Controls.Add(Me._TextBox_74)
        Me.Panel1.Controls.Add(Me._TextBox_75)
        Me.Panel1.Controls.Add(Me._TextBox_76)
        Me.Panel1.Controls.Add(Me._TextBox_77)
        Me.Panel1.Controls.Add(Me._TextBox_78)
        Me.Panel1.Controls.Add(Me._TextBox_79)
        Me.Panel1.Controls.Add(Me._TextBox_80)
        Me.Panel1.Controls.Add(Me._TextBox_81)
        Me.Panel1.Controls.Add(Me._TextBox_82)
        Me.Panel1.Controls.Add(Me._TextBox_83)
        Me.Panel1.Controls.Add(Me._TextBox_84)
        Me.Panel1.Controls.Add(Me._TextBox_85)
        Me.Panel1.Controls.Add(Me._TextBox_86)
        Me.Panel1.Controls.Add(Me._TextBox_87)
        Me.Panel1.Controls.Add(Me._TextBox_88)
        Me.Panel1.Controls.Add(Me._TextBox_89)
        Me.Panel1.Controls.Add(Me._TextBox_90)
        Me.Panel1.Controls.Add(Me._TextBox_91)
        Me.Panel1.Controls.Add(Me._TextBox_92)
        Me.Panel1.Controls.Add(Me._TextBox_93)
        Me.Panel1.Controls.Add(Me._TextBox_94)
        Me.Panel1.Controls.Add(Me._TextBox_95)
        Me.Panel1.Controls.Add(Me._TextBox_96)
        Me.Panel1.Controls.Add(Me._TextBox_97)
        Me.Panel1.Controls.Add(Me._TextBox_98)
        Me.Panel1.Controls.Add(Me._TextBox_99)
        Me.Panel1.Controls.Add(Me._TextBox_100)
        Me.Panel1.Controls.Add(Me._TextBox_101)
        Me.Panel1.Controls.Add(Me._TextBox_102)
        Me.Panel1.Controls.Add(Me._TextBox_103)
        Me.Panel1.Controls.Add(Me._TextBox_104)
        Me.Panel1.Controls.Add(Me._TextBox_105)
        Me.Panel1.Controls.Add(Me._TextBox_106)
        Me.Panel1.Controls.Add(Me._TextBox_107)
        Me.Panel1.Controls.Add(Me._TextBox_108)
        Me.Panel1.Controls.Add(Me._TextBox_109)
        Me.Panel1.Controls.Add(Me._TextBox_110)
        Me.Panel1.Controls.Add(Me._TextBox_111)
        Me.Panel1.Controls.Add(Me._TextBox_112)
        Me.Panel1.Controls.Add(Me._TextBox_113)
        Me.Panel1.Controls.Add(Me._TextBox_114)
        Me.Panel1.Controls.Add(Me._TextBox_115)
        Me.Panel1.Controls.Add(Me._TextBox_116)
        Me.Panel1.Controls.Add(Me._TextBox_117)
        Me.Panel1.Controls.Add(Me._TextBox_118)
        Me.Panel1.Controls.Add(Me._TextBox_119)
        Me.Panel1.Controls.Add(Me._TextBox_120)
        Me.Panel1.Controls.Add(Me._TextBox_121)
        Me.Panel1.Controls.Add(Me._TextBox_122)
        Me.Panel1.Controls.Add(Me._TextBox_123)
        Me.Panel1.Controls.Add(Me._TextBox_124)
        Me.Panel1.Controls.Add(Me._TextBox_125)
        Me.Panel1.Controls.Add(Me._TextBox_126)
        Me.Panel1.Controls.Add(Me._TextBox_127)
        Me.Panel1.Controls.Add(Me._TextBox_128)
        Me.Panel1.Controls.Add(Me._TextBox_129)
        Me.Panel1.Controls.Add(Me._TextBox_130)
        Me.Panel1.Controls.Add(Me._TextBox_131)
        Me.Panel1.Controls.Add(Me._TextBox_132)
        Me.Panel1.Controls.Add(Me._TextBox_133)
        Me.Panel1.Controls.Add(Me._TextBox_134)
        Me.Panel1.Controls.Add(Me._Check_11)
        Me.Panel1.Controls.Add(Me._Check_12)
        Me.Panel1.Controls.Add(Me._TextBox_135)
        Me.Panel1.Controls.Add(Me._Check_13)
        Me.Panel1.Controls.Add(Me._Check_14)
        Me.Panel1.Controls.Add(Me._TextBox_136)
        Me.Panel1.Controls.Add(Me._TextBox_137)
        Me.Panel1.Controls.Add(Me._TextBox_138)
        Me.Panel1.Controls.Add(Me._TextBox_139)
        Me.Panel1.Controls.Add(Me._TextBox_140)
        Me.Panel1.Controls.Add(Me._TextBox_141)
        Me.Panel1.Controls.Add(Me._TextBox_142)
        Me.Panel1.Controls.Add(Me._TextBox_143)
        Me.Panel1.Controls.Add(Me._Check_15)
        Me.Panel1.Controls.Add(Me._Check_16)
        Me.Panel1.Controls.Add(Me._Check_17)
        Me.Panel1.Controls.Add(Me._Check_18)
        Me.Panel1.Controls.Add(Me._Check_19)
        Me.Panel1.Controls.Add(Me._Check_20)
        Me.Panel1.Controls.Add(Me._Check_21)
        Me.Panel1.Controls.Add(Me._Check_22)
        Me.Panel1.Controls.Add(Me.shpBorder)
        Me.Panel1.Controls.Add(Me._ctlLine_0)
        Me.Panel1.Controls.Add(Me._ctlLabel_411)
        Me.Panel1.Controls.Add(Me._ctlLabel_410)
        Me.Panel1.Controls.Add(Me._ctlLabel_0)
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
    End Sub
#End Region
End Class
