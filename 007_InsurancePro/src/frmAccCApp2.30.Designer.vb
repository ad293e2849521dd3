Partial Class frmAccCApp2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        Me._ctlLabel_376.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_376.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_376, CType(376, Short))
        Me._ctlLabel_376.Location = New System.Drawing.Point(142, 970)
        Me._ctlLabel_376.Name = "_ctlLabel_376"
        Me._ctlLabel_376.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_376.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_376.TabIndex = 384
        Me._ctlLabel_377.AutoSize = True
        Me._ctlLabel_377.BackColor = System.Drawing.Color.White
        Me._ctlLabel_377.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_377.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_377.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_377, CType(377, Short))
        Me._ctlLabel_377.Location = New System.Drawing.Point(166, 970)
        Me._ctlLabel_377.Name = "_ctlLabel_377"
        Me._ctlLabel_377.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_377.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_377.TabIndex = 385
        Me._ctlLabel_378.AutoSize = True
        Me._ctlLabel_378.BackColor = System.Drawing.Color.White
        Me._ctlLabel_378.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_378.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_378.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_378, CType(378, Short))
        Me._ctlLabel_378.Location = New System.Drawing.Point(191, 970)
        Me._ctlLabel_378.Name = "_ctlLabel_378"
        Me._ctlLabel_378.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_378.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_378.TabIndex = 386
        Me._ctlLabel_379.AutoSize = True
        Me._ctlLabel_379.BackColor = System.Drawing.Color.White
        Me._ctlLabel_379.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_379.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_379.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_379, CType(379, Short))
        Me._ctlLabel_379.Location = New System.Drawing.Point(237, 970)
        Me._ctlLabel_379.Name = "_ctlLabel_379"
        Me._ctlLabel_379.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_379.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_379.TabIndex = 387
        Me._ctlLabel_380.AutoSize = True
        Me._ctlLabel_380.BackColor = System.Drawing.Color.White
        Me._ctlLabel_380.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_380.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_380.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_380, CType(380, Short))
        Me._ctlLabel_380.Location = New System.Drawing.Point(300, 970)
        Me._ctlLabel_380.Name = "_ctlLabel_380"
        Me._ctlLabel_380.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_380.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_380.TabIndex = 388
        Me._ctlLabel_381.AutoSize = True
        Me._ctlLabel_381.BackColor = System.Drawing.Color.White
        Me._ctlLabel_381.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_381.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_381.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_381, CType(381, Short))
        Me._ctlLabel_381.Location = New System.Drawing.Point(317, 970)
        Me._ctlLabel_381.Name = "_ctlLabel_381"
        Me._ctlLabel_381.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_381.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_381.TabIndex = 389
        Me._ctlLabel_382.AutoSize = True
        Me._ctlLabel_382.BackColor = System.Drawing.Color.White
        Me._ctlLabel_382.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_382.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_382.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_382, CType(382, Short))
        Me._ctlLabel_382.Location = New System.Drawing.Point(342, 970)
        Me._ctlLabel_382.Name = "_ctlLabel_382"
        Me._ctlLabel_382.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_382.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_382.TabIndex = 390
        Me._ctlLabel_383.AutoSize = True
        Me._ctlLabel_383.BackColor = System.Drawing.Color.White
        Me._ctlLabel_383.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_383.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_383.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_383, CType(383, Short))
        Me._ctlLabel_383.Location = New System.Drawing.Point(409, 970)
        Me._ctlLabel_383.Name = "_ctlLabel_383"
        Me._ctlLabel_383.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_383.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_383.TabIndex = 391
        Me._ctlLabel_384.AutoSize = True
        Me._ctlLabel_384.BackColor = System.Drawing.Color.White
        Me._ctlLabel_384.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_384.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_384.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_384, CType(384, Short))
        Me._ctlLabel_384.Location = New System.Drawing.Point(422, 970)
        Me._ctlLabel_384.Name = "_ctlLabel_384"
        Me._ctlLabel_384.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_384.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_384.TabIndex = 392
        Me._ctlLabel_385.AutoSize = True
        Me._ctlLabel_385.BackColor = System.Drawing.Color.White
        Me._ctlLabel_385.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_385.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_385.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_385, CType(385, Short))
        Me._ctlLabel_385.Location = New System.Drawing.Point(434, 970)
        Me._ctlLabel_385.Name = "_ctlLabel_385"
        Me._ctlLabel_385.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_385.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_385.TabIndex = 393
        Me._ctlLabel_386.AutoSize = True
        Me._ctlLabel_386.BackColor = System.Drawing.Color.White
        Me._ctlLabel_386.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_386.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_386.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_386, CType(386, Short))
        Me._ctlLabel_386.Location = New System.Drawing.Point(465, 970)
        Me._ctlLabel_386.Name = "_ctlLabel_386"
        Me._ctlLabel_386.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_386.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_386.TabIndex = 394
        Me._ctlLabel_387.AutoSize = True
        Me._ctlLabel_387.BackColor = System.Drawing.Color.White
        Me._ctlLabel_387.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_387.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_387.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_387, CType(387, Short))
        Me._ctlLabel_387.Location = New System.Drawing.Point(513, 970)
        Me._ctlLabel_387.Name = "_ctlLabel_387"
        Me._ctlLabel_387.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_387.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_387.TabIndex = 395
        Me._ctlLabel_388.AutoSize = True
        Me._ctlLabel_388.BackColor = System.Drawing.Color.White
        Me._ctlLabel_388.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_388.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_388.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_388, CType(388, Short))
        Me._ctlLabel_388.Location = New System.Drawing.Point(577, 970)
        Me._ctlLabel_388.Name = "_ctlLabel_388"
        Me._ctlLabel_388.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_388.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_388.TabIndex = 396
        Me._ctlLabel_389.AutoSize = True
        Me._ctlLabel_389.BackColor = System.Drawing.Color.White
        Me._ctlLabel_389.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_389.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_389.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_389, CType(389, Short))
        Me._ctlLabel_389.Location = New System.Drawing.Point(594, 970)
        Me._ctlLabel_389.Name = "_ctlLabel_389"
        Me._ctlLabel_389.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_389.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_389.TabIndex = 397
        Me._ctlLabel_390.AutoSize = True
        Me._ctlLabel_390.BackColor = System.Drawing.Color.White
        Me._ctlLabel_390.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_390.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_390.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_390, CType(390, Short))
        Me._ctlLabel_390.Location = New System.Drawing.Point(625, 970)
        Me._ctlLabel_390.Name = "_ctlLabel_390"
        Me._ctlLabel_390.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_390.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_390.TabIndex = 398
        Me._ctlLabel_391.AutoSize = True
        Me._ctlLabel_391.BackColor = System.Drawing.Color.White
        Me._ctlLabel_391.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_391.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_391.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_391, CType(391, Short))
        Me._ctlLabel_391.Location = New System.Drawing.Point(663, 970)
        Me._ctlLabel_391.Name = "_ctlLabel_391"
        Me._ctlLabel_391.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_391.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_391.TabIndex = 399
        Me._ctlLabel_392.AutoSize = True
        Me._ctlLabel_392.BackColor = System.Drawing.Color.White
        Me._ctlLabel_392.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_392.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_392.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_392, CType(392, Short))
        Me._ctlLabel_392.Location = New System.Drawing.Point(688, 970)
        Me._ctlLabel_392.Name = "_ctlLabel_392"
        Me._ctlLabel_392.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_392.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_392.TabIndex = 400
        Me._ctlLabel_393.AutoSize = True
        Me._ctlLabel_393.BackColor = System.Drawing.Color.White
        Me._ctlLabel_393.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_393.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_393.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_393, CType(393, Short))
        Me._ctlLabel_393.Location = New System.Drawing.Point(712, 970)
        Me._ctlLabel_393.Name = "_ctlLabel_393"
        Me._ctlLabel_393.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_393.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_393.TabIndex = 401
        Me._ctlLabel_394.AutoSize = True
        Me._ctlLabel_394.BackColor = System.Drawing.Color.White
        Me._ctlLabel_394.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_394.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_394.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_394, CType(394, Short))
        Me._ctlLabel_394.Location = New System.Drawing.Point(4, 982)
        Me._ctlLabel_394.Name = "_ctlLabel_394"
        Me._ctlLabel_394.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_394.Size = New System.Drawing.Size(420, 10)
        Me._ctlLabel_394.TabIndex = 402
        Me._ctlLabel_394.Text = "REQUEST. CONTACT YOUR AGENT OR BROKER FOR INSTRUCTION ON HOW TO SUBMIT A REQUEST " & _
            "TO US."
        Me._ctlLabel_395.AutoSize = True
        Me._ctlLabel_395.BackColor = System.Drawing.Color.White
        Me._ctlLabel_395.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_395.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_395.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_395, CType(395, Short))
        Me._ctlLabel_395.Location = New System.Drawing.Point(62, 980)
        Me._ctlLabel_395.Name = "_ctlLabel_395"
        Me._ctlLabel_395.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_395.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_395.TabIndex = 403
        Me._ctlLabel_396.AutoSize = True
        Me._ctlLabel_396.BackColor = System.Drawing.Color.White
        Me._ctlLabel_396.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_396.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_396.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_396, CType(396, Short))
        Me._ctlLabel_396.Location = New System.Drawing.Point(90, 980)
        Me._ctlLabel_396.Name = "_ctlLabel_396"
        Me._ctlLabel_396.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_396.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_396.TabIndex = 404
        Me._ctlLabel_397.AutoSize = True
        Me._ctlLabel_397.BackColor = System.Drawing.Color.White
        Me._ctlLabel_397.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_397.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_397.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_397, CType(397, Short))
        Me._ctlLabel_397.Location = New System.Drawing.Point(155, 980)
        Me._ctlLabel_397.Name = "_ctlLabel_397"
        Me._ctlLabel_397.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_397.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_397.TabIndex = 405
        Me._ctlLabel_398.AutoSize = True
        Me._ctlLabel_398.BackColor = System.Drawing.Color.White
        Me._ctlLabel_398.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_398.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_398.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_398, CType(398, Short))
        Me._ctlLabel_398.Location = New System.Drawing.Point(166, 980)
        Me._ctlLabel_398.Name = "_ctlLabel_398"
        Me._ctlLabel_398.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_398.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_398.TabIndex = 406
        Me._ctlLabel_399.AutoSize = True
        Me._ctlLabel_399.BackColor = System.Drawing.Color.White
        Me._ctlLabel_399.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_399.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_399.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_399, CType(399, Short))
        Me._ctlLabel_399.Location = New System.Drawing.Point(219, 980)
        Me._ctlLabel_399.Name = "_ctlLabel_399"
        Me._ctlLabel_399.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_399.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_399.TabIndex = 407
        Me._ctlLabel_400.AutoSize = True
        Me._ctlLabel_400.BackColor = System.Drawing.Color.White
        Me._ctlLabel_400.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_400.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_400.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_400, CType(400, Short))
        Me._ctlLabel_400.Location = New System.Drawing.Point(247, 980)
        Me._ctlLabel_400.Name = "_ctlLabel_400"
        Me._ctlLabel_400.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_400.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_400.TabIndex = 408
        Me._ctlLabel_401.AutoSize = True
        Me._ctlLabel_401.BackColor = System.Drawing.Color.White
        Me._ctlLabel_401.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_401.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_401.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_401, CType(401, Short))
        Me._ctlLabel_401.Location = New System.Drawing.Point(288, 980)
        Me._ctlLabel_401.Name = "_ctlLabel_401"
        Me._ctlLabel_401.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_401.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_401.TabIndex = 409
        Me._ctlLabel_402.AutoSize = True
        Me._ctlLabel_402.BackColor = System.Drawing.Color.White
        Me._ctlLabel_402.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_402.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_402.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_402, CType(402, Short))
        Me._ctlLabel_402.Location = New System.Drawing.Point(296, 980)
        Me._ctlLabel_402.Name = "_ctlLabel_402"
        Me._ctlLabel_402.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_402.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_402.TabIndex = 410
        Me._ctlLabel_403.AutoSize = True
        Me._ctlLabel_403.BackColor = System.Drawing.Color.White
        Me._ctlLabel_403.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_403.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_403.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_403, CType(403, Short))
        Me._ctlLabel_403.Location = New System.Drawing.Point(343, 980)
        Me._ctlLabel_403.Name = "_ctlLabel_403"
        Me._ctlLabel_403.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_403.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_403.TabIndex = 411
        Me._ctlLabel_404.AutoSize = True
        Me._ctlLabel_404.BackColor = System.Drawing.Color.White
        Me._ctlLabel_404.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_404.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_404.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_404, CType(404, Short))
        Me._ctlLabel_404.Location = New System.Drawing.Point(371, 980)
        Me._ctlLabel_404.Name = "_ctlLabel_404"
        Me._ctlLabel_404.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_404.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_404.TabIndex = 412
        Me._ctlLabel_405.AutoSize = True
        Me._ctlLabel_405.BackColor = System.Drawing.Color.White
        Me._ctlLabel_405.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_405.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_405.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_405, CType(405, Short))
        Me._ctlLabel_405.Location = New System.Drawing.Point(405, 980)
        Me._ctlLabel_405.Name = "_ctlLabel_405"
        Me._ctlLabel_405.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_405.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_405.TabIndex = 413
        Me._ctlLabel_406.AutoSize = True
        Me._ctlLabel_406.BackColor = System.Drawing.Color.White
        Me._ctlLabel_406.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_406.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_406.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_406, CType(406, Short))
        Me._ctlLabel_406.Location = New System.Drawing.Point(420, 980)
        Me._ctlLabel_406.Name = "_ctlLabel_406"
        Me._ctlLabel_406.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_406.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_406.TabIndex = 414
        Me._ctlLabel_407.AutoSize = True
        Me._ctlLabel_407.BackColor = System.Drawing.Color.White
        Me._ctlLabel_407.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_407.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_407.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_407, CType(407, Short))
        Me._ctlLabel_407.Location = New System.Drawing.Point(458, 980)
        Me._ctlLabel_407.Name = "_ctlLabel_407"
        Me._ctlLabel_407.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_407.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_407.TabIndex = 415
        Me._ctlLabel_408.AutoSize = True
        Me._ctlLabel_408.BackColor = System.Drawing.Color.White
        Me._ctlLabel_408.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_408.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_408.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_408, CType(408, Short))
        Me._ctlLabel_408.Location = New System.Drawing.Point(479, 980)
        Me._ctlLabel_408.Name = "_ctlLabel_408"
        Me._ctlLabel_408.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_408.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_408.TabIndex = 416
        Me._ctlLabel_409.AutoSize = True
        Me._ctlLabel_409.BackColor = System.Drawing.Color.White
        Me._ctlLabel_409.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_409.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_409.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_409, CType(409, Short))
        Me._ctlLabel_409.Location = New System.Drawing.Point(542, 980)
        Me._ctlLabel_409.Name = "_ctlLabel_409"
        Me._ctlLabel_409.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_409.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_409.TabIndex = 417
        Me._ctlLabel_410.AutoSize = True
        Me._ctlLabel_410.BackColor = System.Drawing.Color.White
        Me._ctlLabel_410.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_410.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_410.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_410, CType(410, Short))
        Me._ctlLabel_410.Location = New System.Drawing.Point(558, 980)
        Me._ctlLabel_410.Name = "_ctlLabel_410"
        Me._ctlLabel_410.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_410.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_410.TabIndex = 418
        Me._ctlLabel_411.AutoSize = True
        Me._ctlLabel_411.BackColor = System.Drawing.Color.White
        Me._ctlLabel_411.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_411.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_411.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_411, CType(411, Short))
        Me._ctlLabel_411.Location = New System.Drawing.Point(583, 980)
        Me._ctlLabel_411.Name = "_ctlLabel_411"
        Me._ctlLabel_411.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_411.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_411.TabIndex = 419
        Me._ctlLabel_412.AutoSize = True
        Me._ctlLabel_412.BackColor = System.Drawing.Color.White
        Me._ctlLabel_412.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_412.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_412.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_412, CType(412, Short))
        Me._ctlLabel_412.Location = New System.Drawing.Point(598, 980)
        Me._ctlLabel_412.Name = "_ctlLabel_412"
        Me._ctlLabel_412.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_412.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_412.TabIndex = 420
        Me._ctlLabel_413.AutoSize = True
        Me._ctlLabel_413.BackColor = System.Drawing.Color.White
        Me._ctlLabel_413.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_413.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_413.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_413, CType(413, Short))
        Me._ctlLabel_413.Location = New System.Drawing.Point(636, 980)
        Me._ctlLabel_413.Name = "_ctlLabel_413"
        Me._ctlLabel_413.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_413.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_413.TabIndex = 421
        Me._ctlLabel_414.AutoSize = True
        Me._ctlLabel_414.BackColor = System.Drawing.Color.White
        Me._ctlLabel_414.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_414.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_414.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_414, CType(414, Short))
        Me._ctlLabel_414.Location = New System.Drawing.Point(645, 980)
        Me._ctlLabel_414.Name = "_ctlLabel_414"
        Me._ctlLabel_414.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_414.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_414.TabIndex = 422
        Me._ctlLabel_415.AutoSize = True
        Me._ctlLabel_415.BackColor = System.Drawing.Color.White
        Me._ctlLabel_415.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_415.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_415.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_415, CType(415, Short))
        Me._ctlLabel_415.Location = New System.Drawing.Point(689, 980)
        Me._ctlLabel_415.Name = "_ctlLabel_415"
        Me._ctlLabel_415.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_415.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_415.TabIndex = 423
        Me._ctlLabel_416.AutoSize = True
        Me._ctlLabel_416.BackColor = System.Drawing.Color.White
        Me._ctlLabel_416.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_416.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_416.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_416, CType(416, Short))
        Me._ctlLabel_416.Location = New System.Drawing.Point(704, 980)
        Me._ctlLabel_416.Name = "_ctlLabel_416"
        Me._ctlLabel_416.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_416.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_416.TabIndex = 424
        Me._ctlLabel_417.AutoSize = True
        Me._ctlLabel_417.BackColor = System.Drawing.Color.White
        Me._ctlLabel_417.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_417.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_417.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_417, CType(417, Short))
        Me._ctlLabel_417.Location = New System.Drawing.Point(716, 980)
        Me._ctlLabel_417.Name = "_ctlLabel_417"
        Me._ctlLabel_417.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_417.Size = New System.Drawing.Size(0, 12)
        Me._ctlLabel_417.TabIndex = 425
        Me._ctlLabel_418.AutoSize = True
        Me._ctlLabel_418.BackColor = System.Drawing.Color.White
        Me._ctlLabel_418.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_418.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_418.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_418, CType(418, Short))
        Me._ctlLabel_418.Location = New System.Drawing.Point(8, 992)
        Me._ctlLabel_418.Name = "_ctlLabel_418"
        Me._ctlLabel_418.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_418.Size = New System.Drawing.Size(127, 14)
        Me._ctlLabel_418.TabIndex = 426
        Me._ctlLabel_418.Text = "ACORD 125 ( 2001 / 04 )"
        Me._ctlLabel_419.AutoSize = True
        Me._ctlLabel_419.BackColor = System.Drawing.Color.White
        Me._ctlLabel_419.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_419.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_419.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_419, CType(419, Short))
        Me._ctlLabel_419.Location = New System.Drawing.Point(52, 992)
        Me._ctlLabel_419.Name = "_ctlLabel_419"
        Me._ctlLabel_419.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_419.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_419.TabIndex = 427
        Me._ctlLabel_420.AutoSize = True
        Me._ctlLabel_420.BackColor = System.Drawing.Color.White
        Me._ctlLabel_420.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_420.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_420.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_420, CType(420, Short))
        Me._ctlLabel_420.Location = New System.Drawing.Point(77, 992)
        Me._ctlLabel_420.Name = "_ctlLabel_420"
        Me._ctlLabel_420.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_420.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_420.TabIndex = 428
        Me._ctlLabel_421.AutoSize = True
        Me._ctlLabel_421.BackColor = System.Drawing.Color.White
        Me._ctlLabel_421.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_421.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_421.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_421, CType(421, Short))
        Me._ctlLabel_421.Location = New System.Drawing.Point(80, 992)
        Me._ctlLabel_421.Name = "_ctlLabel_421"
        Me._ctlLabel_421.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_421.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_421.TabIndex = 429
        Me._ctlLabel_422.AutoSize = True
        Me._ctlLabel_422.BackColor = System.Drawing.Color.White
        Me._ctlLabel_422.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_422.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_422.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_422, CType(422, Short))
        Me._ctlLabel_422.Location = New System.Drawing.Point(109, 992)
        Me._ctlLabel_422.Name = "_ctlLabel_422"
        Me._ctlLabel_422.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_422.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_422.TabIndex = 430
        Me._ctlLabel_423.AutoSize = True
        Me._ctlLabel_423.BackColor = System.Drawing.Color.White
        Me._ctlLabel_423.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_423.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_423.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_423, CType(423, Short))
        Me._ctlLabel_423.Location = New System.Drawing.Point(112, 992)
        Me._ctlLabel_423.Name = "_ctlLabel_423"
        Me._ctlLabel_423.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_423.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_423.TabIndex = 431
        Me._ctlLabel_424.AutoSize = True
        Me._ctlLabel_424.BackColor = System.Drawing.Color.White
        Me._ctlLabel_424.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_424.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_424.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_424, CType(424, Short))
        Me._ctlLabel_424.Location = New System.Drawing.Point(126, 992)
        Me._ctlLabel_424.Name = "_ctlLabel_424"
        Me._ctlLabel_424.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_424.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_424.TabIndex = 432
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuP1, Me.mnuP2, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(776, 24)
        Me.MainMenu1.TabIndex = 1315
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
        Me.Panel1.Controls.Add(Me._TextBox_223)
        Me.Panel1.Controls.Add(Me._TextBox_224)
        Me.Panel1.Controls.Add(Me._Check_1)
        Me.Panel1.Controls.Add(Me._Check_2)
        Me.Panel1.Controls.Add(Me._Check_4)
        Me.Panel1.Controls.Add(Me._Check_6)
        Me.Panel1.Controls.Add(Me._Check_8)
        Me.Panel1.Controls.Add(Me._Check_9)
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
        Me.Panel1.Controls.Add(Me._Check_10)
        Me.Panel1.Controls.Add(Me._Check_11)
        Me.Panel1.Controls.Add(Me._Check_12)
        Me.Panel1.Controls.Add(Me._Check_13)
        Me.Panel1.Controls.Add(Me._Check_14)
        Me.Panel1.Controls.Add(Me._Check_15)
        Me.Panel1.Controls.Add(Me._Check_16)
        Me.Panel1.Controls.Add(Me._Check_17)
        Me.Panel1.Controls.Add(Me._Check_18)
        Me.Panel1.Controls.Add(Me._Check_19)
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
        Me.Panel1.Controls.Add(Me._TextBox_22)
        Me.Panel1.Controls.Add(Me._TextBox_23)
        Me.Panel1.Controls.Add(Me._TextBox_24)
        Me.Panel1.Controls.Add(Me._TextBox_25)
        Me.Panel1.Controls.Add(Me._TextBox_26)
        Me.Panel1.Controls.Add(Me._TextBox_27)
        Me.Panel1.Controls.Add(Me._TextBox_28)
        Me.Panel1.Controls.Add(Me._TextBox_29)
        Me.Panel1.Controls.Add(Me._TextBox_30)
        Me.Panel1.Controls.Add(Me._TextBox_31)
        Me.Panel1.Controls.Add(Me._TextBox_32)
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
        Me.Panel1.Controls.Add(Me._TextBox_135)
        Me.Panel1.Controls.Add(Me._TextBox_136)
        Me.Panel1.Controls.Add(Me._TextBox_137)
        Me.Panel1.Controls.Add(Me._TextBox_138)
        Me.Panel1.Controls.Add(Me._TextBox_139)
        Me.Panel1.Controls.Add(Me._TextBox_140)
        Me.Panel1.Controls.Add(Me._TextBox_141)
        Me.Panel1.Controls.Add(Me._TextBox_142)
        Me.Panel1.Controls.Add(Me._TextBox_143)
        Me.Panel1.Controls.Add(Me._TextBox_144)
        Me.Panel1.Controls.Add(Me._TextBox_145)
        Me.Panel1.Controls.Add(Me._TextBox_146)
        Me.Panel1.Controls.Add(Me._TextBox_147)
        Me.Panel1.Controls.Add(Me._TextBox_148)
        Me.Panel1.Controls.Add(Me._TextBox_149)
        Me.Panel1.Controls.Add(Me._TextBox_150)
        Me.Panel1.Controls.Add(Me._TextBox_151)
        Me.Panel1.Controls.Add(Me._TextBox_152)
        Me.Panel1.Controls.Add(Me._TextBox_153)
        Me.Panel1.Controls.Add(Me._TextBox_154)
        Me.Panel1.Controls.Add(Me._TextBox_155)
        Me.Panel1.Controls.Add(Me._Check_20)
        Me.Panel1.Controls.Add(Me._TextBox_156)
        Me.Panel1.Controls.Add(Me._TextBox_157)
        Me.Panel1.Controls.Add(Me._TextBox_158)
        Me.Panel1.Controls.Add(Me._TextBox_159)
        Me.Panel1.Controls.Add(Me._TextBox_160)
        Me.Panel1.Controls.Add(Me._Check_21)
        Me.Panel1.Controls.Add(Me._TextBox_161)
        Me.Panel1.Controls.Add(Me._TextBox_162)
        Me.Panel1.Controls.Add(Me._TextBox_163)
        Me.Panel1.Controls.Add(Me._TextBox_164)
        Me.Panel1.Controls.Add(Me._TextBox_165)
        Me.Panel1.Controls.Add(Me._TextBox_166)
        Me.Panel1.Controls.Add(Me._TextBox_167)
        Me.Panel1.Controls.Add(Me._TextBox_168)
        Me.Panel1.Controls.Add(Me._TextBox_169)
        Me.Panel1.Controls.Add(Me._TextBox_170)
        Me.Panel1.Controls.Add(Me._TextBox_171)
        Me.Panel1.Controls.Add(Me._TextBox_172)
        Me.Panel1.Controls.Add(Me._TextBox_173)
        Me.Panel1.Controls.Add(Me._TextBox_174)
        Me.Panel1.Controls.Add(Me._TextBox_175)
        Me.Panel1.Controls.Add(Me._TextBox_176)
        Me.Panel1.Controls.Add(Me._TextBox_177)
        Me.Panel1.Controls.Add(Me._TextBox_178)
        Me.Panel1.Controls.Add(Me._TextBox_179)
        Me.Panel1.Controls.Add(Me._TextBox_180)
        Me.Panel1.Controls.Add(Me._TextBox_181)
        Me.Panel1.Controls.Add(Me._TextBox_182)
        Me.Panel1.Controls.Add(Me._TextBox_183)
        Me.Panel1.Controls.Add(Me._TextBox_184)
        Me.Panel1.Controls.Add(Me._TextBox_185)
        Me.Panel1.Controls.Add(Me._TextBox_186)
        Me.Panel1.Controls.Add(Me._TextBox_187)
        Me.Panel1.Controls.Add(Me._TextBox_188)
        Me.Panel1.Controls.Add(Me._TextBox_189)
        Me.Panel1.Controls.Add(Me._TextBox_190)
        Me.Panel1.Controls.Add(Me._TextBox_191)
        Me.Panel1.Controls.Add(Me._TextBox_192)
        Me.Panel1.Controls.Add(Me._TextBox_193)
        Me.Panel1.Controls.Add(Me._TextBox_194)
        Me.Panel1.Controls.Add(Me._TextBox_195)
        Me.Panel1.Controls.Add(Me._TextBox_196)
        Me.Panel1.Controls.Add(Me._TextBox_197)
        Me.Panel1.Controls.Add(Me._TextBox_198)
        Me.Panel1.Controls.Add(Me._TextBox_199)
        Me.Panel1.Controls.Add(Me._TextBox_200)
        Me.Panel1.Controls.Add(Me._TextBox_201)
        Me.Panel1.Controls.Add(Me._TextBox_202)
        Me.Panel1.Controls.Add(Me._TextBox_203)
        Me.Panel1.Controls.Add(Me._TextBox_204)
        Me.Panel1.Controls.Add(Me._TextBox_205)
        Me.Panel1.Controls.Add(Me._TextBox_206)
        Me.Panel1.Controls.Add(Me._TextBox_207)
        Me.Panel1.Controls.Add(Me._TextBox_208)
        Me.Panel1.Controls.Add(Me._TextBox_209)
        Me.Panel1.Controls.Add(Me._TextBox_210)
        Me.Panel1.Controls.Add(Me._Check_22)
        Me.Panel1.Controls.Add(Me._Check_23)
        Me.Panel1.Controls.Add(Me._Check_24)
        Me.Panel1.Controls.Add(Me._TextBox_211)
        Me.Panel1.Controls.Add(Me._TextBox_212)
        Me.Panel1.Controls.Add(Me._TextBox_213)
        Me.Panel1.Controls.Add(Me._TextBox_214)
        Me.Panel1.Controls.Add(Me._TextBox_215)
        Me.Panel1.Controls.Add(Me._Check_26)
        Me.Panel1.Controls.Add(Me._Check_27)
        Me.Panel1.Controls.Add(Me._TextBox_216)
        Me.Panel1.Controls.Add(Me._TextBox_217)
        Me.Panel1.Controls.Add(Me._TextBox_218)
        Me.Panel1.Controls.Add(Me._TextBox_219)
        Me.Panel1.Controls.Add(Me._TextBox_220)
        Me.Panel1.Controls.Add(Me._Check_29)
        Me.Panel1.Controls.Add(Me._TextBox_221)
        Me.Panel1.Controls.Add(Me._Check_30)
        Me.Panel1.Controls.Add(Me._TextBox_222)
        Me.Panel1.Controls.Add(Me._Check_31)
        Me.Panel1.Controls.Add(Me._ctlLabel_426)
        Me.Panel1.Controls.Add(Me._ctlLabel_425)
        Me.Panel1.Controls.Add(Me._ctlLabel_0)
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
    End Sub
#End Region
End Class
