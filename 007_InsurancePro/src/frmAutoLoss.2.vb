Partial Class frmAutoLoss
	Inherits frmLegacyACORDForm

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart11()
		ctlLabel.SetIndex(_ctlLabel_378, CType(378, Short))
		Me._ctlLabel_378.Location = New System.Drawing.Point(197, 641)
		Me._ctlLabel_378.Name = "_ctlLabel_378"
		Me._ctlLabel_378.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_378.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_378.TabIndex = 377
		Me._ctlLabel_379.AutoSize = True
		Me._ctlLabel_379.BackColor = System.Drawing.Color.White
		Me._ctlLabel_379.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_379.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_379.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_379, CType(379, Short))
		Me._ctlLabel_379.Location = New System.Drawing.Point(242, 646)
		Me._ctlLabel_379.Name = "_ctlLabel_379"
		Me._ctlLabel_379.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_379.Size = New System.Drawing.Size(20, 10)
		Me._ctlLabel_379.TabIndex = 378
		Me._ctlLabel_379.Text = "YES"
		Me._ctlLabel_380.AutoSize = True
		Me._ctlLabel_380.BackColor = System.Drawing.Color.White
		Me._ctlLabel_380.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_380.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_380.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_380, CType(380, Short))
		Me._ctlLabel_380.Location = New System.Drawing.Point(290, 646)
		Me._ctlLabel_380.Name = "_ctlLabel_380"
		Me._ctlLabel_380.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_380.Size = New System.Drawing.Size(17, 10)
		Me._ctlLabel_380.TabIndex = 379
		Me._ctlLabel_380.Text = "NO"
		Me._ctlLabel_381.AutoSize = True
		Me._ctlLabel_381.BackColor = System.Drawing.Color.White
		Me._ctlLabel_381.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_381.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_381.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_381, CType(381, Short))
		Me._ctlLabel_381.Location = New System.Drawing.Point(7, 659)
		Me._ctlLabel_381.Name = "_ctlLabel_381"
		Me._ctlLabel_381.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_381.Size = New System.Drawing.Size(90, 10)
		Me._ctlLabel_381.TabIndex = 380
		Me._ctlLabel_381.Text = "DESCRIBE PROPERTY"
		Me._ctlLabel_382.AutoSize = True
		Me._ctlLabel_382.BackColor = System.Drawing.Color.White
		Me._ctlLabel_382.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_382.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_382.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_382, CType(382, Short))
		Me._ctlLabel_382.Location = New System.Drawing.Point(47, 659)
		Me._ctlLabel_382.Name = "_ctlLabel_382"
		Me._ctlLabel_382.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_382.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_382.TabIndex = 381
		Me._ctlLabel_383.AutoSize = True
		Me._ctlLabel_383.BackColor = System.Drawing.Color.White
		Me._ctlLabel_383.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_383.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_383.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_383, CType(383, Short))
		Me._ctlLabel_383.Location = New System.Drawing.Point(349, 658)
		Me._ctlLabel_383.Name = "_ctlLabel_383"
		Me._ctlLabel_383.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_383.Size = New System.Drawing.Size(94, 10)
		Me._ctlLabel_383.TabIndex = 382
		Me._ctlLabel_383.Text = "OTHER VEH/PROP INS?"
		Me._ctlLabel_384.AutoSize = True
		Me._ctlLabel_384.BackColor = System.Drawing.Color.White
		Me._ctlLabel_384.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_384.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_384.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_384, CType(384, Short))
		Me._ctlLabel_384.Location = New System.Drawing.Point(378, 658)
		Me._ctlLabel_384.Name = "_ctlLabel_384"
		Me._ctlLabel_384.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_384.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_384.TabIndex = 383
		Me._ctlLabel_385.AutoSize = True
		Me._ctlLabel_385.BackColor = System.Drawing.Color.White
		Me._ctlLabel_385.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_385.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_385.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_385, CType(385, Short))
		Me._ctlLabel_385.Location = New System.Drawing.Point(394, 658)
		Me._ctlLabel_385.Name = "_ctlLabel_385"
		Me._ctlLabel_385.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_385.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_385.TabIndex = 384
		Me._ctlLabel_386.AutoSize = True
		Me._ctlLabel_386.BackColor = System.Drawing.Color.White
		Me._ctlLabel_386.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_386.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_386.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_386, CType(386, Short))
		Me._ctlLabel_386.Location = New System.Drawing.Point(397, 658)
		Me._ctlLabel_386.Name = "_ctlLabel_386"
		Me._ctlLabel_386.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_386.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_386.TabIndex = 385
		Me._ctlLabel_387.AutoSize = True
		Me._ctlLabel_387.BackColor = System.Drawing.Color.White
		Me._ctlLabel_387.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_387.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_387.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_387, CType(387, Short))
		Me._ctlLabel_387.Location = New System.Drawing.Point(420, 658)
		Me._ctlLabel_387.Name = "_ctlLabel_387"
		Me._ctlLabel_387.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_387.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_387.TabIndex = 386
		Me._ctlLabel_388.AutoSize = True
		Me._ctlLabel_388.BackColor = System.Drawing.Color.White
		Me._ctlLabel_388.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_388.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_388.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_388, CType(388, Short))
		Me._ctlLabel_388.Location = New System.Drawing.Point(433, 658)
		Me._ctlLabel_388.Name = "_ctlLabel_388"
		Me._ctlLabel_388.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_388.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_388.TabIndex = 387
		Me._ctlLabel_389.AutoSize = True
		Me._ctlLabel_389.BackColor = System.Drawing.Color.White
		Me._ctlLabel_389.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_389.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_389.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_389, CType(389, Short))
		Me._ctlLabel_389.Location = New System.Drawing.Point(448, 656)
		Me._ctlLabel_389.Name = "_ctlLabel_389"
		Me._ctlLabel_389.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_389.Size = New System.Drawing.Size(59, 10)
		Me._ctlLabel_389.TabIndex = 388
		Me._ctlLabel_389.Text = "COMPANY OR"
		Me._ctlLabel_390.AutoSize = True
		Me._ctlLabel_390.BackColor = System.Drawing.Color.White
		Me._ctlLabel_390.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_390.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_390.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_390, CType(390, Short))
		Me._ctlLabel_390.Location = New System.Drawing.Point(491, 656)
		Me._ctlLabel_390.Name = "_ctlLabel_390"
		Me._ctlLabel_390.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_390.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_390.TabIndex = 389
		Me._ctlLabel_391.AutoSize = True
		Me._ctlLabel_391.BackColor = System.Drawing.Color.White
		Me._ctlLabel_391.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_391.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_391.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_391, CType(391, Short))
		Me._ctlLabel_391.Location = New System.Drawing.Point(448, 663)
		Me._ctlLabel_391.Name = "_ctlLabel_391"
		Me._ctlLabel_391.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_391.Size = New System.Drawing.Size(65, 10)
		Me._ctlLabel_391.TabIndex = 390
		Me._ctlLabel_391.Text = "AGENCY NAME:"
		Me._ctlLabel_392.AutoSize = True
		Me._ctlLabel_392.BackColor = System.Drawing.Color.White
		Me._ctlLabel_392.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_392.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_392.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_392, CType(392, Short))
		Me._ctlLabel_392.Location = New System.Drawing.Point(484, 663)
		Me._ctlLabel_392.Name = "_ctlLabel_392"
		Me._ctlLabel_392.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_392.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_392.TabIndex = 391
		Me._ctlLabel_393.AutoSize = True
		Me._ctlLabel_393.BackColor = System.Drawing.Color.White
		Me._ctlLabel_393.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_393.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_393.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_393, CType(393, Short))
		Me._ctlLabel_393.Location = New System.Drawing.Point(507, 663)
		Me._ctlLabel_393.Name = "_ctlLabel_393"
		Me._ctlLabel_393.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_393.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_393.TabIndex = 392
		Me._ctlLabel_394.AutoSize = True
		Me._ctlLabel_394.BackColor = System.Drawing.Color.White
		Me._ctlLabel_394.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_394.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_394.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_394, CType(394, Short))
		Me._ctlLabel_394.Location = New System.Drawing.Point(7, 667)
		Me._ctlLabel_394.Name = "_ctlLabel_394"
		Me._ctlLabel_394.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_394.Size = New System.Drawing.Size(65, 10)
		Me._ctlLabel_394.TabIndex = 393
		Me._ctlLabel_394.Text = "(If auto,year,make,"
		Me._ctlLabel_395.AutoSize = True
		Me._ctlLabel_395.BackColor = System.Drawing.Color.White
		Me._ctlLabel_395.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_395.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_395.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_395, CType(395, Short))
		Me._ctlLabel_395.Location = New System.Drawing.Point(9, 667)
		Me._ctlLabel_395.Name = "_ctlLabel_395"
		Me._ctlLabel_395.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_395.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_395.TabIndex = 394
		Me._ctlLabel_396.AutoSize = True
		Me._ctlLabel_396.BackColor = System.Drawing.Color.White
		Me._ctlLabel_396.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_396.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_396.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_396, CType(396, Short))
		Me._ctlLabel_396.Location = New System.Drawing.Point(17, 667)
		Me._ctlLabel_396.Name = "_ctlLabel_396"
		Me._ctlLabel_396.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_396.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_396.TabIndex = 395
		Me._ctlLabel_397.AutoSize = True
		Me._ctlLabel_397.BackColor = System.Drawing.Color.White
		Me._ctlLabel_397.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_397.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_397.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_397, CType(397, Short))
		Me._ctlLabel_397.Location = New System.Drawing.Point(33, 667)
		Me._ctlLabel_397.Name = "_ctlLabel_397"
		Me._ctlLabel_397.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_397.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_397.TabIndex = 396
		Me._ctlLabel_398.AutoSize = True
		Me._ctlLabel_398.BackColor = System.Drawing.Color.White
		Me._ctlLabel_398.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_398.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_398.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_398, CType(398, Short))
		Me._ctlLabel_398.Location = New System.Drawing.Point(38, 667)
		Me._ctlLabel_398.Name = "_ctlLabel_398"
		Me._ctlLabel_398.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_398.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_398.TabIndex = 397
		Me._ctlLabel_399.AutoSize = True
		Me._ctlLabel_399.BackColor = System.Drawing.Color.White
		Me._ctlLabel_399.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_399.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_399.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_399, CType(399, Short))
		Me._ctlLabel_399.Location = New System.Drawing.Point(54, 667)
		Me._ctlLabel_399.Name = "_ctlLabel_399"
		Me._ctlLabel_399.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_399.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_399.TabIndex = 398
		Me._ctlLabel_400.AutoSize = True
		Me._ctlLabel_400.BackColor = System.Drawing.Color.White
		Me._ctlLabel_400.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_400.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_400.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_400, CType(400, Short))
		Me._ctlLabel_400.Location = New System.Drawing.Point(59, 667)
		Me._ctlLabel_400.Name = "_ctlLabel_400"
		Me._ctlLabel_400.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_400.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_400.TabIndex = 399
		Me._ctlLabel_401.AutoSize = True
		Me._ctlLabel_401.BackColor = System.Drawing.Color.White
		Me._ctlLabel_401.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_401.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_401.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_401, CType(401, Short))
		Me._ctlLabel_401.Location = New System.Drawing.Point(78, 667)
		Me._ctlLabel_401.Name = "_ctlLabel_401"
		Me._ctlLabel_401.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_401.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_401.TabIndex = 400
		Me._ctlLabel_402.AutoSize = True
		Me._ctlLabel_402.BackColor = System.Drawing.Color.White
		Me._ctlLabel_402.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_402.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_402.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_402, CType(402, Short))
		Me._ctlLabel_402.Location = New System.Drawing.Point(7, 675)
		Me._ctlLabel_402.Name = "_ctlLabel_402"
		Me._ctlLabel_402.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_402.Size = New System.Drawing.Size(50, 10)
		Me._ctlLabel_402.TabIndex = 401
		Me._ctlLabel_402.Text = "model,plate#)"
		Me._ctlLabel_403.AutoSize = True
		Me._ctlLabel_403.BackColor = System.Drawing.Color.White
		Me._ctlLabel_403.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_403.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_403.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_403, CType(403, Short))
		Me._ctlLabel_403.Location = New System.Drawing.Point(29, 675)
		Me._ctlLabel_403.Name = "_ctlLabel_403"
		Me._ctlLabel_403.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_403.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_403.TabIndex = 402
		Me._ctlLabel_404.AutoSize = True
		Me._ctlLabel_404.BackColor = System.Drawing.Color.White
		Me._ctlLabel_404.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_404.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_404.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_404, CType(404, Short))
		Me._ctlLabel_404.Location = New System.Drawing.Point(34, 675)
		Me._ctlLabel_404.Name = "_ctlLabel_404"
		Me._ctlLabel_404.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_404.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_404.TabIndex = 403
		Me._ctlLabel_405.AutoSize = True
		Me._ctlLabel_405.BackColor = System.Drawing.Color.White
		Me._ctlLabel_405.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_405.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_405.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_405, CType(405, Short))
		Me._ctlLabel_405.Location = New System.Drawing.Point(54, 675)
		Me._ctlLabel_405.Name = "_ctlLabel_405"
		Me._ctlLabel_405.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_405.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_405.TabIndex = 404
		Me._ctlLabel_406.AutoSize = True
		Me._ctlLabel_406.BackColor = System.Drawing.Color.White
		Me._ctlLabel_406.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_406.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_406.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_406, CType(406, Short))
		Me._ctlLabel_406.Location = New System.Drawing.Point(59, 675)
		Me._ctlLabel_406.Name = "_ctlLabel_406"
		Me._ctlLabel_406.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_406.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_406.TabIndex = 405
		Me._ctlLabel_407.AutoSize = True
		Me._ctlLabel_407.BackColor = System.Drawing.Color.White
		Me._ctlLabel_407.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_407.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_407.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_407, CType(407, Short))
		Me._ctlLabel_407.Location = New System.Drawing.Point(367, 677)
		Me._ctlLabel_407.Name = "_ctlLabel_407"
		Me._ctlLabel_407.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_407.Size = New System.Drawing.Size(20, 10)
		Me._ctlLabel_407.TabIndex = 406
		Me._ctlLabel_407.Text = "YES"
		Me._ctlLabel_408.AutoSize = True
		Me._ctlLabel_408.BackColor = System.Drawing.Color.White
		Me._ctlLabel_408.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_408.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_408.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_408, CType(408, Short))
		Me._ctlLabel_408.Location = New System.Drawing.Point(415, 677)
		Me._ctlLabel_408.Name = "_ctlLabel_408"
		Me._ctlLabel_408.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_408.Size = New System.Drawing.Size(17, 10)
		Me._ctlLabel_408.TabIndex = 407
		Me._ctlLabel_408.Text = "NO"
		Me._ctlLabel_409.AutoSize = True
		Me._ctlLabel_409.BackColor = System.Drawing.Color.White
		Me._ctlLabel_409.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_409.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_409.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_409, CType(409, Short))
		Me._ctlLabel_409.Location = New System.Drawing.Point(448, 677)
		Me._ctlLabel_409.Name = "_ctlLabel_409"
		Me._ctlLabel_409.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_409.Size = New System.Drawing.Size(39, 10)
		Me._ctlLabel_409.TabIndex = 408
		Me._ctlLabel_409.Text = "POLICY#:"
		Me._ctlLabel_410.AutoSize = True
		Me._ctlLabel_410.BackColor = System.Drawing.Color.White
		Me._ctlLabel_410.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_410.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_410.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_410, CType(410, Short))
		Me._ctlLabel_410.Location = New System.Drawing.Point(479, 677)
		Me._ctlLabel_410.Name = "_ctlLabel_410"
		Me._ctlLabel_410.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_410.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_410.TabIndex = 409
		Me._ctlLabel_411.AutoSize = True
		Me._ctlLabel_411.BackColor = System.Drawing.Color.White
		Me._ctlLabel_411.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_411.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_411.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_411, CType(411, Short))
		Me._ctlLabel_411.Location = New System.Drawing.Point(484, 677)
		Me._ctlLabel_411.Name = "_ctlLabel_411"
		Me._ctlLabel_411.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_411.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_411.TabIndex = 410
		Me._ctlLabel_412.AutoSize = True
		Me._ctlLabel_412.BackColor = System.Drawing.Color.White
		Me._ctlLabel_412.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_412.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_412.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_412, CType(412, Short))
		Me._ctlLabel_412.Location = New System.Drawing.Point(7, 691)
		Me._ctlLabel_412.Name = "_ctlLabel_412"
		Me._ctlLabel_412.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_412.Size = New System.Drawing.Size(42, 10)
		Me._ctlLabel_412.TabIndex = 411
		Me._ctlLabel_412.Text = "OWNER'S"
		Me._ctlLabel_413.AutoSize = True
		Me._ctlLabel_413.BackColor = System.Drawing.Color.White
		Me._ctlLabel_413.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_413.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_413.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_413, CType(413, Short))
		Me._ctlLabel_413.Location = New System.Drawing.Point(36, 691)
		Me._ctlLabel_413.Name = "_ctlLabel_413"
		Me._ctlLabel_413.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_413.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_413.TabIndex = 412
		Me._ctlLabel_414.AutoSize = True
		Me._ctlLabel_414.BackColor = System.Drawing.Color.White
		Me._ctlLabel_414.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_414.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_414.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_414, CType(414, Short))
		Me._ctlLabel_414.Location = New System.Drawing.Point(38, 691)
		Me._ctlLabel_414.Name = "_ctlLabel_414"
		Me._ctlLabel_414.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_414.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_414.TabIndex = 413
		Me._ctlLabel_415.AutoSize = True
		Me._ctlLabel_415.BackColor = System.Drawing.Color.White
		Me._ctlLabel_415.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_415.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_415.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_415, CType(415, Short))
		Me._ctlLabel_415.Location = New System.Drawing.Point(519, 688)
		Me._ctlLabel_415.Name = "_ctlLabel_415"
		Me._ctlLabel_415.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_415.Size = New System.Drawing.Size(81, 10)
		Me._ctlLabel_415.TabIndex = 414
		Me._ctlLabel_415.Text = "RESIDENCE PHONE"
		Me._ctlLabel_416.AutoSize = True
		Me._ctlLabel_416.BackColor = System.Drawing.Color.White
		Me._ctlLabel_416.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_416.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_416.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_416, CType(416, Short))
		Me._ctlLabel_416.Location = New System.Drawing.Point(571, 688)
		Me._ctlLabel_416.Name = "_ctlLabel_416"
		Me._ctlLabel_416.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_416.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_416.TabIndex = 415
		Me._ctlLabel_417.AutoSize = True
		Me._ctlLabel_417.BackColor = System.Drawing.Color.White
		Me._ctlLabel_417.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_417.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_417.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_417, CType(417, Short))
		Me._ctlLabel_417.Location = New System.Drawing.Point(519, 696)
		Me._ctlLabel_417.Name = "_ctlLabel_417"
		Me._ctlLabel_417.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_417.Size = New System.Drawing.Size(38, 10)
		Me._ctlLabel_417.TabIndex = 416
		Me._ctlLabel_417.Text = "(A/C,No):"
		Me._ctlLabel_418.AutoSize = True
		Me._ctlLabel_418.BackColor = System.Drawing.Color.White
		Me._ctlLabel_418.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_418.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_418.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_418, CType(418, Short))
		Me._ctlLabel_418.Location = New System.Drawing.Point(528, 695)
		Me._ctlLabel_418.Name = "_ctlLabel_418"
		Me._ctlLabel_418.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_418.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_418.TabIndex = 417
		Me._ctlLabel_419.AutoSize = True
		Me._ctlLabel_419.BackColor = System.Drawing.Color.White
		Me._ctlLabel_419.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_419.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_419.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_419, CType(419, Short))
		Me._ctlLabel_419.Location = New System.Drawing.Point(534, 695)
		Me._ctlLabel_419.Name = "_ctlLabel_419"
		Me._ctlLabel_419.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_419.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_419.TabIndex = 418
		Me._ctlLabel_420.AutoSize = True
		Me._ctlLabel_420.BackColor = System.Drawing.Color.White
		Me._ctlLabel_420.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_420.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_420.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_420, CType(420, Short))
		Me._ctlLabel_420.Location = New System.Drawing.Point(536, 695)
		Me._ctlLabel_420.Name = "_ctlLabel_420"
		Me._ctlLabel_420.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_420.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_420.TabIndex = 419
		Me._ctlLabel_421.AutoSize = True
		Me._ctlLabel_421.BackColor = System.Drawing.Color.White
		Me._ctlLabel_421.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_421.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_421.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_421, CType(421, Short))
		Me._ctlLabel_421.Location = New System.Drawing.Point(541, 695)
		Me._ctlLabel_421.Name = "_ctlLabel_421"
		Me._ctlLabel_421.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_421.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_421.TabIndex = 420
		Me._ctlLabel_422.AutoSize = True
		Me._ctlLabel_422.BackColor = System.Drawing.Color.White
		Me._ctlLabel_422.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_422.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_422.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_422, CType(422, Short))
		Me._ctlLabel_422.Location = New System.Drawing.Point(547, 695)
		Me._ctlLabel_422.Name = "_ctlLabel_422"
		Me._ctlLabel_422.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_422.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_422.TabIndex = 421
		Me._ctlLabel_423.AutoSize = True
		Me._ctlLabel_423.BackColor = System.Drawing.Color.White
		Me._ctlLabel_423.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_423.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_423.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_423, CType(423, Short))
		Me._ctlLabel_423.Location = New System.Drawing.Point(557, 695)
		Me._ctlLabel_423.Name = "_ctlLabel_423"
		Me._ctlLabel_423.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_423.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_423.TabIndex = 422
		Me._ctlLabel_424.AutoSize = True
		Me._ctlLabel_424.BackColor = System.Drawing.Color.White
		Me._ctlLabel_424.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_424.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_424.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_424, CType(424, Short))
		Me._ctlLabel_424.Location = New System.Drawing.Point(559, 695)
		Me._ctlLabel_424.Name = "_ctlLabel_424"
		Me._ctlLabel_424.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_424.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_424.TabIndex = 423
		Me._ctlLabel_425.AutoSize = True
		Me._ctlLabel_425.BackColor = System.Drawing.Color.White
		Me._ctlLabel_425.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_425.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_425.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_425, CType(425, Short))
		Me._ctlLabel_425.Location = New System.Drawing.Point(7, 699)
		Me._ctlLabel_425.Name = "_ctlLabel_425"
		Me._ctlLabel_425.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_425.Size = New System.Drawing.Size(35, 10)
		Me._ctlLabel_425.TabIndex = 424
		Me._ctlLabel_425.Text = "NAME &&"
		Me._ctlLabel_426.AutoSize = True
		Me._ctlLabel_426.BackColor = System.Drawing.Color.White
		Me._ctlLabel_426.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_426.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_426.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_426, CType(426, Short))
		Me._ctlLabel_426.Location = New System.Drawing.Point(32, 699)
		Me._ctlLabel_426.Name = "_ctlLabel_426"
		Me._ctlLabel_426.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_426.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_426.TabIndex = 425
		Me._ctlLabel_427.AutoSize = True
		Me._ctlLabel_427.BackColor = System.Drawing.Color.White
		Me._ctlLabel_427.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_427.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_427.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_427, CType(427, Short))
		Me._ctlLabel_427.Location = New System.Drawing.Point(7, 707)
		Me._ctlLabel_427.Name = "_ctlLabel_427"
		Me._ctlLabel_427.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_427.Size = New System.Drawing.Size(43, 10)
		Me._ctlLabel_427.TabIndex = 426
		Me._ctlLabel_427.Text = "ADDRESS"
		Me._ctlLabel_428.AutoSize = True
		Me._ctlLabel_428.BackColor = System.Drawing.Color.White
		Me._ctlLabel_428.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_428.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_428.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_428, CType(428, Short))
		Me._ctlLabel_428.Location = New System.Drawing.Point(519, 704)
		Me._ctlLabel_428.Name = "_ctlLabel_428"
		Me._ctlLabel_428.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_428.Size = New System.Drawing.Size(74, 10)
		Me._ctlLabel_428.TabIndex = 427
		Me._ctlLabel_428.Text = "BUSINESS PHONE"
		Me._ctlLabel_429.AutoSize = True
		Me._ctlLabel_429.BackColor = System.Drawing.Color.White
		Me._ctlLabel_429.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_429.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_429.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_429, CType(429, Short))
		Me._ctlLabel_429.Location = New System.Drawing.Point(566, 704)
		Me._ctlLabel_429.Name = "_ctlLabel_429"
		Me._ctlLabel_429.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_429.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_429.TabIndex = 428
		Me._ctlLabel_430.AutoSize = True
		Me._ctlLabel_430.BackColor = System.Drawing.Color.White
		Me._ctlLabel_430.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_430.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_430.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_430, CType(430, Short))
		Me._ctlLabel_430.Location = New System.Drawing.Point(519, 712)
		Me._ctlLabel_430.Name = "_ctlLabel_430"
		Me._ctlLabel_430.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_430.Size = New System.Drawing.Size(50, 10)
		Me._ctlLabel_430.TabIndex = 429
		Me._ctlLabel_430.Text = "(A/C,No,Ext):"
		Me._ctlLabel_431.AutoSize = True
		Me._ctlLabel_431.BackColor = System.Drawing.Color.White
		Me._ctlLabel_431.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_431.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_431.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_431, CType(431, Short))
		Me._ctlLabel_431.Location = New System.Drawing.Point(528, 711)
		Me._ctlLabel_431.Name = "_ctlLabel_431"
		Me._ctlLabel_431.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_431.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_431.TabIndex = 430
		Me._ctlLabel_432.AutoSize = True
		Me._ctlLabel_432.BackColor = System.Drawing.Color.White
		Me._ctlLabel_432.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_432.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_432.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_432, CType(432, Short))
		Me._ctlLabel_432.Location = New System.Drawing.Point(534, 711)
		Me._ctlLabel_432.Name = "_ctlLabel_432"
		Me._ctlLabel_432.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_432.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_432.TabIndex = 431
		Me._ctlLabel_433.AutoSize = True
		Me._ctlLabel_433.BackColor = System.Drawing.Color.White
		Me._ctlLabel_433.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_433.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_433.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_433, CType(433, Short))
		Me._ctlLabel_433.Location = New System.Drawing.Point(536, 711)
		Me._ctlLabel_433.Name = "_ctlLabel_433"
		Me._ctlLabel_433.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_433.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_433.TabIndex = 432
		Me._ctlLabel_434.AutoSize = True
		Me._ctlLabel_434.BackColor = System.Drawing.Color.White
		Me._ctlLabel_434.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_434.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_434.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_434, CType(434, Short))
		Me._ctlLabel_434.Location = New System.Drawing.Point(541, 711)
		Me._ctlLabel_434.Name = "_ctlLabel_434"
		Me._ctlLabel_434.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_434.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_434.TabIndex = 433
		Me._ctlLabel_435.AutoSize = True
		Me._ctlLabel_435.BackColor = System.Drawing.Color.White
		Me._ctlLabel_435.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_435.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_435.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_435, CType(435, Short))
		Me._ctlLabel_435.Location = New System.Drawing.Point(547, 711)
		Me._ctlLabel_435.Name = "_ctlLabel_435"
		Me._ctlLabel_435.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_435.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_435.TabIndex = 434
		Me._ctlLabel_436.AutoSize = True
		Me._ctlLabel_436.BackColor = System.Drawing.Color.White
		Me._ctlLabel_436.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_436.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_436.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_436, CType(436, Short))
		Me._ctlLabel_436.Location = New System.Drawing.Point(557, 711)
		Me._ctlLabel_436.Name = "_ctlLabel_436"
		Me._ctlLabel_436.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_436.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_436.TabIndex = 435
		Me._ctlLabel_437.AutoSize = True
		Me._ctlLabel_437.BackColor = System.Drawing.Color.White
		Me._ctlLabel_437.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_437.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_437.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_437, CType(437, Short))
		Me._ctlLabel_437.Location = New System.Drawing.Point(562, 711)
		Me._ctlLabel_437.Name = "_ctlLabel_437"
		Me._ctlLabel_437.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_437.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_437.TabIndex = 436
		Me._ctlLabel_438.AutoSize = True
		Me._ctlLabel_438.BackColor = System.Drawing.Color.White
		Me._ctlLabel_438.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_438.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_438.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_438, CType(438, Short))
		Me._ctlLabel_438.Location = New System.Drawing.Point(574, 711)
		Me._ctlLabel_438.Name = "_ctlLabel_438"
		Me._ctlLabel_438.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_438.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_438.TabIndex = 437
		Me._ctlLabel_439.AutoSize = True
		Me._ctlLabel_439.BackColor = System.Drawing.Color.White
		Me._ctlLabel_439.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_439.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_439.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_439, CType(439, Short))
		Me._ctlLabel_439.Location = New System.Drawing.Point(576, 711)
		Me._ctlLabel_439.Name = "_ctlLabel_439"
		Me._ctlLabel_439.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_439.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_439.TabIndex = 438
		Me._ctlLabel_440.AutoSize = True
		Me._ctlLabel_440.BackColor = System.Drawing.Color.White
		Me._ctlLabel_440.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_440.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_440.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_440, CType(440, Short))
		Me._ctlLabel_440.Location = New System.Drawing.Point(7, 719)
		Me._ctlLabel_440.Name = "_ctlLabel_440"
		Me._ctlLabel_440.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_440.Size = New System.Drawing.Size(72, 10)
		Me._ctlLabel_440.TabIndex = 439
		Me._ctlLabel_440.Text = "OTHER DRIVER'S"
		Me._ctlLabel_441.AutoSize = True
		Me._ctlLabel_441.BackColor = System.Drawing.Color.White
		Me._ctlLabel_441.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_441.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_441.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_441, CType(441, Short))
		Me._ctlLabel_441.Location = New System.Drawing.Point(36, 719)
		Me._ctlLabel_441.Name = "_ctlLabel_441"
		Me._ctlLabel_441.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_441.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_441.TabIndex = 440
		Me._ctlLabel_442.AutoSize = True
		Me._ctlLabel_442.BackColor = System.Drawing.Color.White
		Me._ctlLabel_442.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_442.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_442.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_442, CType(442, Short))
		Me._ctlLabel_442.Location = New System.Drawing.Point(64, 719)
		Me._ctlLabel_442.Name = "_ctlLabel_442"
		Me._ctlLabel_442.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_442.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_442.TabIndex = 441
		Me._ctlLabel_443.AutoSize = True
		Me._ctlLabel_443.BackColor = System.Drawing.Color.White
		Me._ctlLabel_443.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_443.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_443.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_443, CType(443, Short))
		Me._ctlLabel_443.Location = New System.Drawing.Point(67, 719)
		Me._ctlLabel_443.Name = "_ctlLabel_443"
		Me._ctlLabel_443.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_443.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_443.TabIndex = 442
		Me._ctlLabel_444.AutoSize = True
		Me._ctlLabel_444.BackColor = System.Drawing.Color.White
		Me._ctlLabel_444.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_444.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_444.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_444, CType(444, Short))
		Me._ctlLabel_444.Location = New System.Drawing.Point(519, 719)
		Me._ctlLabel_444.Name = "_ctlLabel_444"
		Me._ctlLabel_444.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_444.Size = New System.Drawing.Size(81, 10)
		Me._ctlLabel_444.TabIndex = 443
		Me._ctlLabel_444.Text = "RESIDENCE PHONE"
		Me._ctlLabel_445.AutoSize = True
		Me._ctlLabel_445.BackColor = System.Drawing.Color.White
		Me._ctlLabel_445.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_445.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_445.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_445, CType(445, Short))
		Me._ctlLabel_445.Location = New System.Drawing.Point(571, 719)
		Me._ctlLabel_445.Name = "_ctlLabel_445"
		Me._ctlLabel_445.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_445.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_445.TabIndex = 444
		Me._ctlLabel_446.AutoSize = True
		Me._ctlLabel_446.BackColor = System.Drawing.Color.White
		Me._ctlLabel_446.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_446.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_446.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_446, CType(446, Short))
		Me._ctlLabel_446.Location = New System.Drawing.Point(7, 727)
		Me._ctlLabel_446.Name = "_ctlLabel_446"
		Me._ctlLabel_446.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_446.Size = New System.Drawing.Size(75, 10)
		Me._ctlLabel_446.TabIndex = 445
		Me._ctlLabel_446.Text = "NAME && ADDRESS"
		Me._ctlLabel_447.AutoSize = True
		Me._ctlLabel_447.BackColor = System.Drawing.Color.White
		Me._ctlLabel_447.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_447.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_447.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_447, CType(447, Short))
		Me._ctlLabel_447.Location = New System.Drawing.Point(32, 727)
		Me._ctlLabel_447.Name = "_ctlLabel_447"
		Me._ctlLabel_447.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_447.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_447.TabIndex = 446
		Me._ctlLabel_448.AutoSize = True
		Me._ctlLabel_448.BackColor = System.Drawing.Color.White
		Me._ctlLabel_448.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_448.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_448.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_448, CType(448, Short))
		Me._ctlLabel_448.Location = New System.Drawing.Point(41, 727)
		Me._ctlLabel_448.Name = "_ctlLabel_448"
		Me._ctlLabel_448.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_448.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_448.TabIndex = 447
		Me._ctlLabel_449.AutoSize = True
		Me._ctlLabel_449.BackColor = System.Drawing.Color.White
		Me._ctlLabel_449.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_449.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_449.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_449, CType(449, Short))
		Me._ctlLabel_449.Location = New System.Drawing.Point(519, 727)
		Me._ctlLabel_449.Name = "_ctlLabel_449"
		Me._ctlLabel_449.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_449.Size = New System.Drawing.Size(38, 10)
		Me._ctlLabel_449.TabIndex = 448
		Me._ctlLabel_449.Text = "(A/C,No):"
		Me._ctlLabel_450.AutoSize = True
		Me._ctlLabel_450.BackColor = System.Drawing.Color.White
		Me._ctlLabel_450.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_450.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_450.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_450, CType(450, Short))
		Me._ctlLabel_450.Location = New System.Drawing.Point(528, 727)
		Me._ctlLabel_450.Name = "_ctlLabel_450"
		Me._ctlLabel_450.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_450.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_450.TabIndex = 449
		Me._ctlLabel_451.AutoSize = True
		Me._ctlLabel_451.BackColor = System.Drawing.Color.White
		Me._ctlLabel_451.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_451.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_451.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_451, CType(451, Short))
		Me._ctlLabel_451.Location = New System.Drawing.Point(534, 727)
		Me._ctlLabel_451.Name = "_ctlLabel_451"
		Me._ctlLabel_451.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_451.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_451.TabIndex = 450
		Me._ctlLabel_452.AutoSize = True
		Me._ctlLabel_452.BackColor = System.Drawing.Color.White
		Me._ctlLabel_452.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_452.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_452.ForeColor = System.Drawing.SystemColors.ControlText
		ctlLabel.SetIndex(_ctlLabel_452, CType(452, Short))
		Me._ctlLabel_452.Location = New System.Drawing.Point(536, 727)
		Me._ctlLabel_452.Name = "_ctlLabel_452"
		Me._ctlLabel_452.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_452.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_452.TabIndex = 451
		Me._ctlLabel_453.AutoSize = True
		Me._ctlLabel_453.BackColor = System.Drawing.Color.White
		Me._ctlLabel_453.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
End Class
