Partial Friend Class frmGarageP1
    Inherits frmLegacyACORDForm

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGarageP1))
        Me._ctlLabel_312 = New System.Windows.Forms.Label()
        Me._ctlLabel_313 = New System.Windows.Forms.Label()
        Me._ctlLabel_314 = New System.Windows.Forms.Label()
        Me._ctlLabel_315 = New System.Windows.Forms.Label()
        Me._ctlLabel_316 = New System.Windows.Forms.Label()
        Me._ctlLabel_317 = New System.Windows.Forms.Label()
        Me._ctlLabel_318 = New System.Windows.Forms.Label()
        Me._ctlLabel_319 = New System.Windows.Forms.Label()
        Me._ctlLabel_320 = New System.Windows.Forms.Label()
        Me._ctlLabel_321 = New System.Windows.Forms.Label()
        Me._ctlLabel_322 = New System.Windows.Forms.Label()
        Me._ctlLabel_323 = New System.Windows.Forms.Label()
        Me._ctlLabel_324 = New System.Windows.Forms.Label()
        Me._ctlLabel_325 = New System.Windows.Forms.Label()
        Me._ctlLabel_326 = New System.Windows.Forms.Label()
        Me._ctlLabel_327 = New System.Windows.Forms.Label()
        Me._ctlLabel_328 = New System.Windows.Forms.Label()
        Me._ctlLabel_329 = New System.Windows.Forms.Label()
        Me._ctlLabel_330 = New System.Windows.Forms.Label()
        Me._ctlLabel_331 = New System.Windows.Forms.Label()
        Me._ctlLabel_332 = New System.Windows.Forms.Label()
        Me._ctlLabel_333 = New System.Windows.Forms.Label()
        Me._ctlLabel_334 = New System.Windows.Forms.Label()
        Me._ctlLabel_335 = New System.Windows.Forms.Label()
        Me._ctlLabel_336 = New System.Windows.Forms.Label()
        Me._ctlLabel_337 = New System.Windows.Forms.Label()
        Me._ctlLabel_338 = New System.Windows.Forms.Label()
        Me._ctlLabel_339 = New System.Windows.Forms.Label()
        Me._ctlLabel_340 = New System.Windows.Forms.Label()
        Me._ctlLabel_341 = New System.Windows.Forms.Label()
        Me._ctlLabel_342 = New System.Windows.Forms.Label()
        Me._ctlLabel_343 = New System.Windows.Forms.Label()
        Me._ctlLabel_344 = New System.Windows.Forms.Label()
        Me._ctlLabel_345 = New System.Windows.Forms.Label()
        Me._ctlLabel_346 = New System.Windows.Forms.Label()
        Me._ctlLabel_347 = New System.Windows.Forms.Label()
        Me._ctlLabel_348 = New System.Windows.Forms.Label()
        Me._ctlLabel_349 = New System.Windows.Forms.Label()
        Me._ctlLabel_350 = New System.Windows.Forms.Label()
        Me._ctlLabel_351 = New System.Windows.Forms.Label()
        Me._ctlLabel_352 = New System.Windows.Forms.Label()
        Me._ctlLabel_353 = New System.Windows.Forms.Label()
        Me._ctlLabel_354 = New System.Windows.Forms.Label()
        Me._ctlLabel_355 = New System.Windows.Forms.Label()
        Me._ctlLabel_356 = New System.Windows.Forms.Label()
        Me._ctlLabel_357 = New System.Windows.Forms.Label()
        Me._ctlLabel_358 = New System.Windows.Forms.Label()
        Me._ctlLabel_359 = New System.Windows.Forms.Label()
        Me._ctlLabel_360 = New System.Windows.Forms.Label()
        Me._ctlLabel_361 = New System.Windows.Forms.Label()
        Me._ctlLabel_362 = New System.Windows.Forms.Label()
        Me._ctlLabel_363 = New System.Windows.Forms.Label()
        Me._ctlLabel_364 = New System.Windows.Forms.Label()
        Me._ctlLabel_365 = New System.Windows.Forms.Label()
        Me._ctlLabel_366 = New System.Windows.Forms.Label()
        Me._ctlLabel_367 = New System.Windows.Forms.Label()
        Me._ctlLabel_368 = New System.Windows.Forms.Label()
        Me._ctlLabel_369 = New System.Windows.Forms.Label()
        Me._ctlLabel_370 = New System.Windows.Forms.Label()
        Me._ctlLabel_371 = New System.Windows.Forms.Label()
        Me._ctlLabel_372 = New System.Windows.Forms.Label()
        Me._ctlLabel_373 = New System.Windows.Forms.Label()
        Me._ctlLabel_374 = New System.Windows.Forms.Label()
        Me._ctlLabel_375 = New System.Windows.Forms.Label()
        Me._ctlLabel_376 = New System.Windows.Forms.Label()
        Me._ctlLabel_377 = New System.Windows.Forms.Label()
        Me._ctlLabel_378 = New System.Windows.Forms.Label()
        Me._ctlLabel_379 = New System.Windows.Forms.Label()
        Me._ctlLabel_380 = New System.Windows.Forms.Label()
        Me._ctlLabel_381 = New System.Windows.Forms.Label()
        Me._ctlLabel_382 = New System.Windows.Forms.Label()
        Me._ctlLabel_383 = New System.Windows.Forms.Label()
        Me._ctlLabel_384 = New System.Windows.Forms.Label()
        Me._ctlLabel_385 = New System.Windows.Forms.Label()
        Me._ctlLabel_386 = New System.Windows.Forms.Label()
        Me._ctlLabel_387 = New System.Windows.Forms.Label()
        Me._ctlLabel_388 = New System.Windows.Forms.Label()
        Me._ctlLabel_389 = New System.Windows.Forms.Label()
        Me._ctlLabel_390 = New System.Windows.Forms.Label()
        Me._ctlLabel_391 = New System.Windows.Forms.Label()
        Me._ctlLabel_392 = New System.Windows.Forms.Label()
        Me._ctlLabel_393 = New System.Windows.Forms.Label()
        Me._ctlLabel_394 = New System.Windows.Forms.Label()
        Me._ctlLabel_395 = New System.Windows.Forms.Label()
        Me._ctlLabel_396 = New System.Windows.Forms.Label()
        Me._ctlLabel_397 = New System.Windows.Forms.Label()
        Me._ctlLabel_398 = New System.Windows.Forms.Label()
        Me._ctlLabel_399 = New System.Windows.Forms.Label()
        Me._ctlLabel_400 = New System.Windows.Forms.Label()
        Me._ctlLabel_401 = New System.Windows.Forms.Label()
        Me._ctlLabel_402 = New System.Windows.Forms.Label()
        Me._ctlLabel_403 = New System.Windows.Forms.Label()
        Me._ctlLabel_404 = New System.Windows.Forms.Label()
        Me._ctlLabel_405 = New System.Windows.Forms.Label()
        Me._ctlLabel_406 = New System.Windows.Forms.Label()
        Me._ctlLabel_407 = New System.Windows.Forms.Label()
        Me._ctlLabel_408 = New System.Windows.Forms.Label()
        Me._ctlLabel_409 = New System.Windows.Forms.Label()
        Me._ctlLabel_410 = New System.Windows.Forms.Label()
        Me._ctlLabel_411 = New System.Windows.Forms.Label()
        Me._ctlLabel_412 = New System.Windows.Forms.Label()
        Me._ctlLabel_413 = New System.Windows.Forms.Label()
        Me._ctlLabel_414 = New System.Windows.Forms.Label()
        Me._ctlLabel_415 = New System.Windows.Forms.Label()
        Me._ctlLabel_416 = New System.Windows.Forms.Label()
        Me._ctlLabel_417 = New System.Windows.Forms.Label()
        Me._ctlLabel_418 = New System.Windows.Forms.Label()
        Me._ctlLabel_419 = New System.Windows.Forms.Label()
        Me._ctlLabel_420 = New System.Windows.Forms.Label()
        Me._ctlLabel_421 = New System.Windows.Forms.Label()
        Me._ctlLabel_422 = New System.Windows.Forms.Label()
        Me._ctlLabel_423 = New System.Windows.Forms.Label()
        Me._ctlLabel_424 = New System.Windows.Forms.Label()
        Me._ctlLabel_425 = New System.Windows.Forms.Label()
        Me._ctlLabel_426 = New System.Windows.Forms.Label()
        Me._ctlLabel_427 = New System.Windows.Forms.Label()
        Me._ctlLabel_428 = New System.Windows.Forms.Label()
        Me._ctlLabel_429 = New System.Windows.Forms.Label()
        Me._ctlLabel_430 = New System.Windows.Forms.Label()
        Me._ctlLabel_431 = New System.Windows.Forms.Label()
        Me._ctlLabel_432 = New System.Windows.Forms.Label()
        Me._ctlLabel_433 = New System.Windows.Forms.Label()
        Me._ctlLabel_434 = New System.Windows.Forms.Label()
        Me._ctlLabel_435 = New System.Windows.Forms.Label()
        Me._ctlLabel_436 = New System.Windows.Forms.Label()
        Me._ctlLabel_437 = New System.Windows.Forms.Label()
        Me._ctlLabel_438 = New System.Windows.Forms.Label()
        Me._ctlLabel_439 = New System.Windows.Forms.Label()
        Me._ctlLabel_440 = New System.Windows.Forms.Label()
        Me._ctlLabel_441 = New System.Windows.Forms.Label()
        Me._ctlLabel_442 = New System.Windows.Forms.Label()
        Me._ctlLabel_443 = New System.Windows.Forms.Label()
        Me._ctlLabel_444 = New System.Windows.Forms.Label()
        Me._ctlLabel_445 = New System.Windows.Forms.Label()
        Me._ctlLabel_446 = New System.Windows.Forms.Label()
        Me._ctlLabel_447 = New System.Windows.Forms.Label()
        Me._ctlLabel_448 = New System.Windows.Forms.Label()
        Me._ctlLabel_449 = New System.Windows.Forms.Label()
        Me._ctlLabel_450 = New System.Windows.Forms.Label()
        Me._ctlLabel_451 = New System.Windows.Forms.Label()
        Me._ctlLabel_452 = New System.Windows.Forms.Label()
        Me._ctlLabel_453 = New System.Windows.Forms.Label()
        Me._ctlLabel_454 = New System.Windows.Forms.Label()
        Me._ctlLabel_455 = New System.Windows.Forms.Label()
        Me._ctlLabel_456 = New System.Windows.Forms.Label()
        Me._ctlLabel_457 = New System.Windows.Forms.Label()
        Me._ctlLabel_458 = New System.Windows.Forms.Label()
        Me._ctlLabel_459 = New System.Windows.Forms.Label()
        Me._ctlLabel_460 = New System.Windows.Forms.Label()
        Me._ctlLabel_461 = New System.Windows.Forms.Label()
        Me._ctlLabel_462 = New System.Windows.Forms.Label()
        Me._ctlLabel_463 = New System.Windows.Forms.Label()
        Me._ctlLabel_464 = New System.Windows.Forms.Label()
        Me._ctlLabel_465 = New System.Windows.Forms.Label()
        Me._ctlLabel_466 = New System.Windows.Forms.Label()
        Me._ctlLabel_467 = New System.Windows.Forms.Label()
        Me._ctlLabel_468 = New System.Windows.Forms.Label()
        Me._ctlLabel_469 = New System.Windows.Forms.Label()
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.ctlLabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.ctlLine = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_TextBox_197
        '
        Me._TextBox_197.AcceptsReturn = True
        Me._TextBox_197.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_197.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_197.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_197.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_197.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_197, CType(197, Short))
        Me._TextBox_197.Location = New System.Drawing.Point(591, 667)
        Me._TextBox_197.MaxLength = 0
        Me._TextBox_197.Name = "_TextBox_197"
        Me._TextBox_197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_197.Size = New System.Drawing.Size(168, 13)
        Me._TextBox_197.TabIndex = 98
        '
        '_TextBox_196
        '
        Me._TextBox_196.AcceptsReturn = True
        Me._TextBox_196.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_196.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_196.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_196.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_196.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_196, CType(196, Short))
        Me._TextBox_196.Location = New System.Drawing.Point(106, 667)
        Me._TextBox_196.MaxLength = 0
        Me._TextBox_196.Name = "_TextBox_196"
        Me._TextBox_196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_196.Size = New System.Drawing.Size(283, 13)
        Me._TextBox_196.TabIndex = 97
        '
        '_TextBox_194
        '
        Me._TextBox_194.AcceptsReturn = True
        Me._TextBox_194.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_194.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_194.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_194.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_194.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_194, CType(194, Short))
        Me._TextBox_194.Location = New System.Drawing.Point(466, 634)
        Me._TextBox_194.MaxLength = 0
        Me._TextBox_194.Name = "_TextBox_194"
        Me._TextBox_194.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_194.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_194.TabIndex = 93
        '
        '_TextBox_193
        '
        Me._TextBox_193.AcceptsReturn = True
        Me._TextBox_193.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_193.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_193.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_193.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_193.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_193, CType(193, Short))
        Me._TextBox_193.Location = New System.Drawing.Point(466, 614)
        Me._TextBox_193.MaxLength = 0
        Me._TextBox_193.Name = "_TextBox_193"
        Me._TextBox_193.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_193.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_193.TabIndex = 79
        '
        '_TextBox_192
        '
        Me._TextBox_192.AcceptsReturn = True
        Me._TextBox_192.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_192.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_192.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_192.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_192.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_192, CType(192, Short))
        Me._TextBox_192.Location = New System.Drawing.Point(466, 591)
        Me._TextBox_192.MaxLength = 0
        Me._TextBox_192.Name = "_TextBox_192"
        Me._TextBox_192.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_192.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_192.TabIndex = 65
        '
        '_TextBox_191
        '
        Me._TextBox_191.AcceptsReturn = True
        Me._TextBox_191.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_191.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_191.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_191.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_191.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_191, CType(191, Short))
        Me._TextBox_191.Location = New System.Drawing.Point(399, 634)
        Me._TextBox_191.MaxLength = 0
        Me._TextBox_191.Name = "_TextBox_191"
        Me._TextBox_191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_191.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_191.TabIndex = 91
        '
        '_TextBox_190
        '
        Me._TextBox_190.AcceptsReturn = True
        Me._TextBox_190.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_190.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_190.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_190.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_190.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_190, CType(190, Short))
        Me._TextBox_190.Location = New System.Drawing.Point(399, 614)
        Me._TextBox_190.MaxLength = 0
        Me._TextBox_190.Name = "_TextBox_190"
        Me._TextBox_190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_190.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_190.TabIndex = 77
        '
        '_TextBox_189
        '
        Me._TextBox_189.AcceptsReturn = True
        Me._TextBox_189.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_189.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_189.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_189.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_189.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_189, CType(189, Short))
        Me._TextBox_189.Location = New System.Drawing.Point(399, 591)
        Me._TextBox_189.MaxLength = 0
        Me._TextBox_189.Name = "_TextBox_189"
        Me._TextBox_189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_189.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_189.TabIndex = 63
        '
        '_TextBox_188
        '
        Me._TextBox_188.AcceptsReturn = True
        Me._TextBox_188.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_188.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_188.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_188.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_188.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_188, CType(188, Short))
        Me._TextBox_188.Location = New System.Drawing.Point(350, 633)
        Me._TextBox_188.MaxLength = 0
        Me._TextBox_188.Name = "_TextBox_188"
        Me._TextBox_188.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_188.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_188.TabIndex = 90
        '
        '_TextBox_187
        '
        Me._TextBox_187.AcceptsReturn = True
        Me._TextBox_187.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_187.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_187.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_187.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_187.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_187, CType(187, Short))
        Me._TextBox_187.Location = New System.Drawing.Point(350, 613)
        Me._TextBox_187.MaxLength = 0
        Me._TextBox_187.Name = "_TextBox_187"
        Me._TextBox_187.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_187.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_187.TabIndex = 76
        '
        '_TextBox_186
        '
        Me._TextBox_186.AcceptsReturn = True
        Me._TextBox_186.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_186.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_186.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_186.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_186.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_186, CType(186, Short))
        Me._TextBox_186.Location = New System.Drawing.Point(350, 590)
        Me._TextBox_186.MaxLength = 0
        Me._TextBox_186.Name = "_TextBox_186"
        Me._TextBox_186.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_186.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_186.TabIndex = 62
        '
        '_TextBox_185
        '
        Me._TextBox_185.AcceptsReturn = True
        Me._TextBox_185.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_185.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_185.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_185.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_185.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_185, CType(185, Short))
        Me._TextBox_185.Location = New System.Drawing.Point(282, 633)
        Me._TextBox_185.MaxLength = 0
        Me._TextBox_185.Name = "_TextBox_185"
        Me._TextBox_185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_185.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_185.TabIndex = 88
        '
        '_TextBox_184
        '
        Me._TextBox_184.AcceptsReturn = True
        Me._TextBox_184.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_184.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_184.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_184.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_184.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_184, CType(184, Short))
        Me._TextBox_184.Location = New System.Drawing.Point(282, 613)
        Me._TextBox_184.MaxLength = 0
        Me._TextBox_184.Name = "_TextBox_184"
        Me._TextBox_184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_184.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_184.TabIndex = 74
        '
        '_TextBox_183
        '
        Me._TextBox_183.AcceptsReturn = True
        Me._TextBox_183.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_183.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_183.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_183.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_183.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_183, CType(183, Short))
        Me._TextBox_183.Location = New System.Drawing.Point(282, 590)
        Me._TextBox_183.MaxLength = 0
        Me._TextBox_183.Name = "_TextBox_183"
        Me._TextBox_183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_183.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_183.TabIndex = 60
        '
        '_TextBox_182
        '
        Me._TextBox_182.AcceptsReturn = True
        Me._TextBox_182.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_182.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_182.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_182.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_182.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_182, CType(182, Short))
        Me._TextBox_182.Location = New System.Drawing.Point(234, 634)
        Me._TextBox_182.MaxLength = 0
        Me._TextBox_182.Name = "_TextBox_182"
        Me._TextBox_182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_182.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_182.TabIndex = 87
        '
        '_TextBox_181
        '
        Me._TextBox_181.AcceptsReturn = True
        Me._TextBox_181.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_181.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_181.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_181.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_181.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_181, CType(181, Short))
        Me._TextBox_181.Location = New System.Drawing.Point(234, 614)
        Me._TextBox_181.MaxLength = 0
        Me._TextBox_181.Name = "_TextBox_181"
        Me._TextBox_181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_181.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_181.TabIndex = 73
        '
        '_TextBox_180
        '
        Me._TextBox_180.AcceptsReturn = True
        Me._TextBox_180.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_180.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_180.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_180.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_180.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_180, CType(180, Short))
        Me._TextBox_180.Location = New System.Drawing.Point(234, 591)
        Me._TextBox_180.MaxLength = 0
        Me._TextBox_180.Name = "_TextBox_180"
        Me._TextBox_180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_180.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_180.TabIndex = 59
        '
        '_TextBox_179
        '
        Me._TextBox_179.AcceptsReturn = True
        Me._TextBox_179.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_179.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_179.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_179.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_179.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_179, CType(179, Short))
        Me._TextBox_179.Location = New System.Drawing.Point(170, 633)
        Me._TextBox_179.MaxLength = 0
        Me._TextBox_179.Name = "_TextBox_179"
        Me._TextBox_179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_179.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_179.TabIndex = 85
        '
        '_TextBox_178
        '
        Me._TextBox_178.AcceptsReturn = True
        Me._TextBox_178.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_178.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_178.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_178.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_178.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_178, CType(178, Short))
        Me._TextBox_178.Location = New System.Drawing.Point(170, 613)
        Me._TextBox_178.MaxLength = 0
        Me._TextBox_178.Name = "_TextBox_178"
        Me._TextBox_178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_178.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_178.TabIndex = 71
        '
        '_TextBox_177
        '
        Me._TextBox_177.AcceptsReturn = True
        Me._TextBox_177.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_177.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_177.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_177.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_177.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_177, CType(177, Short))
        Me._TextBox_177.Location = New System.Drawing.Point(170, 590)
        Me._TextBox_177.MaxLength = 0
        Me._TextBox_177.Name = "_TextBox_177"
        Me._TextBox_177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_177.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_177.TabIndex = 57
        '
        '_TextBox_176
        '
        Me._TextBox_176.AcceptsReturn = True
        Me._TextBox_176.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_176.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_176.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_176.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_176.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_176, CType(176, Short))
        Me._TextBox_176.Location = New System.Drawing.Point(297, 963)
        Me._TextBox_176.MaxLength = 0
        Me._TextBox_176.Name = "_TextBox_176"
        Me._TextBox_176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_176.Size = New System.Drawing.Size(15, 13)
        Me._TextBox_176.TabIndex = 201
        '
        '_TextBox_175
        '
        Me._TextBox_175.AcceptsReturn = True
        Me._TextBox_175.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_175.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_175.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_175.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_175.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_175, CType(175, Short))
        Me._TextBox_175.Location = New System.Drawing.Point(297, 932)
        Me._TextBox_175.MaxLength = 0
        Me._TextBox_175.Name = "_TextBox_175"
        Me._TextBox_175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_175.Size = New System.Drawing.Size(15, 13)
        Me._TextBox_175.TabIndex = 187
        '
        '_TextBox_174
        '
        Me._TextBox_174.AcceptsReturn = True
        Me._TextBox_174.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_174.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_174.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_174.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_174.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_174, CType(174, Short))
        Me._TextBox_174.Location = New System.Drawing.Point(297, 899)
        Me._TextBox_174.MaxLength = 0
        Me._TextBox_174.Name = "_TextBox_174"
        Me._TextBox_174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_174.Size = New System.Drawing.Size(15, 13)
        Me._TextBox_174.TabIndex = 173
        '
        '_TextBox_173
        '
        Me._TextBox_173.AcceptsReturn = True
        Me._TextBox_173.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_173.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_173.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_173.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_173.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_173, CType(173, Short))
        Me._TextBox_173.Location = New System.Drawing.Point(297, 867)
        Me._TextBox_173.MaxLength = 0
        Me._TextBox_173.Name = "_TextBox_173"
        Me._TextBox_173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_173.Size = New System.Drawing.Size(15, 13)
        Me._TextBox_173.TabIndex = 159
        '
        '_TextBox_172
        '
        Me._TextBox_172.AcceptsReturn = True
        Me._TextBox_172.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_172.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_172.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_172.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_172.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_172, CType(172, Short))
        Me._TextBox_172.Location = New System.Drawing.Point(297, 836)
        Me._TextBox_172.MaxLength = 0
        Me._TextBox_172.Name = "_TextBox_172"
        Me._TextBox_172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_172.Size = New System.Drawing.Size(15, 13)
        Me._TextBox_172.TabIndex = 146
        '
        '_TextBox_171
        '
        Me._TextBox_171.AcceptsReturn = True
        Me._TextBox_171.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_171.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_171.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_171.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_171.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_171, CType(171, Short))
        Me._TextBox_171.Location = New System.Drawing.Point(297, 803)
        Me._TextBox_171.MaxLength = 0
        Me._TextBox_171.Name = "_TextBox_171"
        Me._TextBox_171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_171.Size = New System.Drawing.Size(15, 13)
        Me._TextBox_171.TabIndex = 131
        '
        '_TextBox_170
        '
        Me._TextBox_170.AcceptsReturn = True
        Me._TextBox_170.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_170.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_170.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_170.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_170.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_170, CType(170, Short))
        Me._TextBox_170.Location = New System.Drawing.Point(297, 771)
        Me._TextBox_170.MaxLength = 0
        Me._TextBox_170.Name = "_TextBox_170"
        Me._TextBox_170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_170.Size = New System.Drawing.Size(15, 13)
        Me._TextBox_170.TabIndex = 117
        '
        '_TextBox_195
        '
        Me._TextBox_195.AcceptsReturn = True
        Me._TextBox_195.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_195.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_195.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_195.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_195.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_195, CType(195, Short))
        Me._TextBox_195.Location = New System.Drawing.Point(297, 740)
        Me._TextBox_195.MaxLength = 0
        Me._TextBox_195.Name = "_TextBox_195"
        Me._TextBox_195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_195.Size = New System.Drawing.Size(15, 13)
        Me._TextBox_195.TabIndex = 103
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(4, 2)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(95, 40)
        Me.Picture1.TabIndex = 706
        Me.Picture1.TabStop = False
        '
        '_TextBox_1
        '
        Me._TextBox_1.AcceptsReturn = True
        Me._TextBox_1.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_1, CType(1, Short))
        Me._TextBox_1.Location = New System.Drawing.Point(659, 27)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(103, 13)
        Me._TextBox_1.TabIndex = 0
        '
        '_TextBox_2
        '
        Me._TextBox_2.AcceptsReturn = True
        Me._TextBox_2.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_2, CType(2, Short))
        Me._TextBox_2.Location = New System.Drawing.Point(121, 44)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(173, 13)
        Me._TextBox_2.TabIndex = 1
        '
        '_TextBox_3
        '
        Me._TextBox_3.AcceptsReturn = True
        Me._TextBox_3.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_3, CType(3, Short))
        Me._TextBox_3.Location = New System.Drawing.Point(356, 44)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(404, 13)
        Me._TextBox_3.TabIndex = 10
        '
        '_TextBox_4
        '
        Me._TextBox_4.AcceptsReturn = True
        Me._TextBox_4.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_4, CType(4, Short))
        Me._TextBox_4.Location = New System.Drawing.Point(121, 59)
        Me._TextBox_4.MaxLength = 0
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(173, 13)
        Me._TextBox_4.TabIndex = 2
        '
        '_TextBox_5
        '
        Me._TextBox_5.AcceptsReturn = True
        Me._TextBox_5.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_5, CType(5, Short))
        Me._TextBox_5.Location = New System.Drawing.Point(356, 59)
        Me._TextBox_5.MaxLength = 0
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(404, 13)
        Me._TextBox_5.TabIndex = 11
        '
        '_TextBox_6
        '
        Me._TextBox_6.AcceptsReturn = True
        Me._TextBox_6.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_6, CType(6, Short))
        Me._TextBox_6.Location = New System.Drawing.Point(6, 75)
        Me._TextBox_6.MaxLength = 0
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_6.TabIndex = 3
        '
        '_TextBox_7
        '
        Me._TextBox_7.AcceptsReturn = True
        Me._TextBox_7.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_7, CType(7, Short))
        Me._TextBox_7.Location = New System.Drawing.Point(356, 75)
        Me._TextBox_7.MaxLength = 0
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(404, 13)
        Me._TextBox_7.TabIndex = 12
        '
        '_TextBox_8
        '
        Me._TextBox_8.AcceptsReturn = True
        Me._TextBox_8.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_8, CType(8, Short))
        Me._TextBox_8.Location = New System.Drawing.Point(6, 92)
        Me._TextBox_8.MaxLength = 0
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_8.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_8.TabIndex = 4
        '
        '_ctlCheck_1
        '
        Me._ctlCheck_1.BackColor = System.Drawing.Color.White
        Me._ctlCheck_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._ctlCheck_1, CType(1, Short))
        Me._ctlCheck_1.Location = New System.Drawing.Point(478, 92)
        Me._ctlCheck_1.Name = "_ctlCheck_1"
        Me._ctlCheck_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_1.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_1.TabIndex = 632
        Me._ctlCheck_1.Text = " "
        Me._ctlCheck_1.UseVisualStyleBackColor = False
        '
        '_TextBox_9
        '
        Me._TextBox_9.AcceptsReturn = True
        Me._TextBox_9.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_9, CType(9, Short))
        Me._TextBox_9.Location = New System.Drawing.Point(6, 107)
        Me._TextBox_9.MaxLength = 0
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_9.TabIndex = 633
        '
        '_TextBox_10
        '
        Me._TextBox_10.AcceptsReturn = True
        Me._TextBox_10.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_10, CType(10, Short))
        Me._TextBox_10.Location = New System.Drawing.Point(308, 107)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_10.TabIndex = 14
        '
        '_TextBox_11
        '
        Me._TextBox_11.AcceptsReturn = True
        Me._TextBox_11.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_11, CType(11, Short))
        Me._TextBox_11.Location = New System.Drawing.Point(395, 107)
        Me._TextBox_11.MaxLength = 0
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_11.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_11.TabIndex = 15
        '
        '_ctlCheck_2
        '
        Me._ctlCheck_2.BackColor = System.Drawing.Color.White
        Me._ctlCheck_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._ctlCheck_2, CType(2, Short))
        Me._ctlCheck_2.Location = New System.Drawing.Point(478, 107)
        Me._ctlCheck_2.Name = "_ctlCheck_2"
        Me._ctlCheck_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_2.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_2.TabIndex = 636
        Me._ctlCheck_2.UseVisualStyleBackColor = False
        '
        '_TextBox_12
        '
        Me._TextBox_12.AcceptsReturn = True
        Me._TextBox_12.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_12, CType(12, Short))
        Me._TextBox_12.Location = New System.Drawing.Point(567, 107)
        Me._TextBox_12.MaxLength = 0
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_12.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_12.TabIndex = 18
        '
        '_TextBox_13
        '
        Me._TextBox_13.AcceptsReturn = True
        Me._TextBox_13.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_13, CType(13, Short))
        Me._TextBox_13.Location = New System.Drawing.Point(721, 107)
        Me._TextBox_13.MaxLength = 0
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_13.TabIndex = 19
        '
        '_TextBox_14
        '
        Me._TextBox_14.AcceptsReturn = True
        Me._TextBox_14.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_14, CType(14, Short))
        Me._TextBox_14.Location = New System.Drawing.Point(6, 123)
        Me._TextBox_14.MaxLength = 0
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_14.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_14.TabIndex = 5
        '
        '_TextBox_15
        '
        Me._TextBox_15.AcceptsReturn = True
        Me._TextBox_15.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_15, CType(15, Short))
        Me._TextBox_15.Location = New System.Drawing.Point(351, 123)
        Me._TextBox_15.MaxLength = 0
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_15.Size = New System.Drawing.Size(413, 13)
        Me._TextBox_15.TabIndex = 22
        '
        '_TextBox_16
        '
        Me._TextBox_16.AcceptsReturn = True
        Me._TextBox_16.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_16, CType(16, Short))
        Me._TextBox_16.Location = New System.Drawing.Point(35, 140)
        Me._TextBox_16.MaxLength = 0
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_16.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_16.TabIndex = 6
        '
        '_TextBox_17
        '
        Me._TextBox_17.AcceptsReturn = True
        Me._TextBox_17.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_17, CType(17, Short))
        Me._TextBox_17.Location = New System.Drawing.Point(198, 140)
        Me._TextBox_17.MaxLength = 0
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_17.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_17.TabIndex = 7
        '
        '_TextBox_18
        '
        Me._TextBox_18.AcceptsReturn = True
        Me._TextBox_18.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_18, CType(18, Short))
        Me._TextBox_18.Location = New System.Drawing.Point(351, 140)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(413, 13)
        Me._TextBox_18.TabIndex = 643
        '
        '_TextBox_19
        '
        Me._TextBox_19.AcceptsReturn = True
        Me._TextBox_19.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_19, CType(19, Short))
        Me._TextBox_19.Location = New System.Drawing.Point(63, 155)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_19.TabIndex = 9
        '
        '_TextBox_20
        '
        Me._TextBox_20.AcceptsReturn = True
        Me._TextBox_20.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_20, CType(20, Short))
        Me._TextBox_20.Location = New System.Drawing.Point(351, 155)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(413, 13)
        Me._TextBox_20.TabIndex = 645
        '
        '_ctlCheck_3
        '
        Me._ctlCheck_3.BackColor = System.Drawing.Color.White
        Me._ctlCheck_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_3, CType(3, Short))
        Me._ctlCheck_3.Location = New System.Drawing.Point(248, 203)
        Me._ctlCheck_3.Name = "_ctlCheck_3"
        Me._ctlCheck_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_3.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_3.TabIndex = 646
        Me._ctlCheck_3.UseVisualStyleBackColor = False
        '
        '_ctlCheck_4
        '
        Me._ctlCheck_4.BackColor = System.Drawing.Color.White
        Me._ctlCheck_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_4, CType(4, Short))
        Me._ctlCheck_4.Location = New System.Drawing.Point(344, 203)
        Me._ctlCheck_4.Name = "_ctlCheck_4"
        Me._ctlCheck_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_4.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_4.TabIndex = 647
        Me._ctlCheck_4.UseVisualStyleBackColor = False
        '
        '_ctlCheck_5
        '
        Me._ctlCheck_5.BackColor = System.Drawing.Color.White
        Me._ctlCheck_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_5, CType(5, Short))
        Me._ctlCheck_5.Location = New System.Drawing.Point(6, 220)
        Me._ctlCheck_5.Name = "_ctlCheck_5"
        Me._ctlCheck_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_5.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_5.TabIndex = 648
        Me._ctlCheck_5.UseVisualStyleBackColor = False
        '
        '_ctlCheck_6
        '
        Me._ctlCheck_6.BackColor = System.Drawing.Color.White
        Me._ctlCheck_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_6, CType(6, Short))
        Me._ctlCheck_6.Location = New System.Drawing.Point(248, 220)
        Me._ctlCheck_6.Name = "_ctlCheck_6"
        Me._ctlCheck_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_6.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_6.TabIndex = 649
        Me._ctlCheck_6.UseVisualStyleBackColor = False
        '
        '_TextBox_21
        '
        Me._TextBox_21.AcceptsReturn = True
        Me._TextBox_21.BackColor = System.Drawing.Color.Yellow
    End Sub
#End Region
End Class
