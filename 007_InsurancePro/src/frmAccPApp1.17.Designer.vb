Partial Friend Class frmAccPApp1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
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
        Me._ctlLabel_470 = New System.Windows.Forms.Label()
        Me._ctlLabel_471 = New System.Windows.Forms.Label()
        Me._ctlLabel_472 = New System.Windows.Forms.Label()
        Me._ctlLabel_473 = New System.Windows.Forms.Label()
        Me._ctlLabel_474 = New System.Windows.Forms.Label()
        Me._ctlLabel_475 = New System.Windows.Forms.Label()
        Me._ctlLabel_476 = New System.Windows.Forms.Label()
        Me._ctlLabel_477 = New System.Windows.Forms.Label()
        Me._ctlLabel_478 = New System.Windows.Forms.Label()
        Me._ctlLabel_479 = New System.Windows.Forms.Label()
        Me._ctlLabel_480 = New System.Windows.Forms.Label()
        Me._ctlLabel_481 = New System.Windows.Forms.Label()
        Me._ctlLabel_482 = New System.Windows.Forms.Label()
        Me._ctlLabel_483 = New System.Windows.Forms.Label()
        Me._ctlLabel_484 = New System.Windows.Forms.Label()
        Me._ctlLabel_485 = New System.Windows.Forms.Label()
        Me._ctlLabel_486 = New System.Windows.Forms.Label()
        Me._ctlLabel_487 = New System.Windows.Forms.Label()
        Me._ctlLabel_488 = New System.Windows.Forms.Label()
        Me._ctlLabel_489 = New System.Windows.Forms.Label()
        Me._ctlLabel_490 = New System.Windows.Forms.Label()
        Me._ctlLabel_491 = New System.Windows.Forms.Label()
        Me._ctlLabel_492 = New System.Windows.Forms.Label()
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
        Me.Label = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
        Me.ctlLabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.ctlLine = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_TextBox_149
        '
        Me._TextBox_149.AcceptsReturn = True
        Me._TextBox_149.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_149.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_149.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_149.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_149, CType(149, Short))
        Me._TextBox_149.Location = New System.Drawing.Point(603, 284)
        Me._TextBox_149.MaxLength = 0
        Me._TextBox_149.Name = "_TextBox_149"
        Me._TextBox_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_149.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_149.TabIndex = 720
        '
        '_TextBox_148
        '
        Me._TextBox_148.AcceptsReturn = True
        Me._TextBox_148.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_148.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_148.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_148.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_148, CType(148, Short))
        Me._TextBox_148.Location = New System.Drawing.Point(556, 284)
        Me._TextBox_148.MaxLength = 0
        Me._TextBox_148.Name = "_TextBox_148"
        Me._TextBox_148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_148.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_148.TabIndex = 719
        '
        '_TextBox_147
        '
        Me._TextBox_147.AcceptsReturn = True
        Me._TextBox_147.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_147.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_147.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_147.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_147, CType(147, Short))
        Me._TextBox_147.Location = New System.Drawing.Point(494, 284)
        Me._TextBox_147.MaxLength = 0
        Me._TextBox_147.Name = "_TextBox_147"
        Me._TextBox_147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_147.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_147.TabIndex = 718
        '
        '_TextBox_146
        '
        Me._TextBox_146.AcceptsReturn = True
        Me._TextBox_146.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_146.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_146.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_146.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_146, CType(146, Short))
        Me._TextBox_146.Location = New System.Drawing.Point(446, 284)
        Me._TextBox_146.MaxLength = 0
        Me._TextBox_146.Name = "_TextBox_146"
        Me._TextBox_146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_146.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_146.TabIndex = 717
        '
        '_TextBox_145
        '
        Me._TextBox_145.AcceptsReturn = True
        Me._TextBox_145.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_145.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_145.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_145.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_145, CType(145, Short))
        Me._TextBox_145.Location = New System.Drawing.Point(359, 284)
        Me._TextBox_145.MaxLength = 0
        Me._TextBox_145.Name = "_TextBox_145"
        Me._TextBox_145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_145.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_145.TabIndex = 716
        '
        '_TextBox_144
        '
        Me._TextBox_144.AcceptsReturn = True
        Me._TextBox_144.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_144.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_144.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_144, CType(144, Short))
        Me._TextBox_144.Location = New System.Drawing.Point(311, 284)
        Me._TextBox_144.MaxLength = 0
        Me._TextBox_144.Name = "_TextBox_144"
        Me._TextBox_144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_144.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_144.TabIndex = 715
        '
        '_TextBox_143
        '
        Me._TextBox_143.AcceptsReturn = True
        Me._TextBox_143.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_143.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_143.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_143.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_143, CType(143, Short))
        Me._TextBox_143.Location = New System.Drawing.Point(263, 284)
        Me._TextBox_143.MaxLength = 0
        Me._TextBox_143.Name = "_TextBox_143"
        Me._TextBox_143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_143.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_143.TabIndex = 714
        '
        '_TextBox_142
        '
        Me._TextBox_142.AcceptsReturn = True
        Me._TextBox_142.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_142.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_142.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_142, CType(142, Short))
        Me._TextBox_142.Location = New System.Drawing.Point(167, 284)
        Me._TextBox_142.MaxLength = 0
        Me._TextBox_142.Name = "_TextBox_142"
        Me._TextBox_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_142.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_142.TabIndex = 713
        '
        '_TextBox_141
        '
        Me._TextBox_141.AcceptsReturn = True
        Me._TextBox_141.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_141.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_141.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_141.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_141, CType(141, Short))
        Me._TextBox_141.Location = New System.Drawing.Point(9, 284)
        Me._TextBox_141.MaxLength = 0
        Me._TextBox_141.Name = "_TextBox_141"
        Me._TextBox_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_141.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_141.TabIndex = 712
        '
        '_TextBox_140
        '
        Me._TextBox_140.AcceptsReturn = True
        Me._TextBox_140.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_140.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_140.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_140.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_140.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_140, CType(140, Short))
        Me._TextBox_140.Location = New System.Drawing.Point(604, 268)
        Me._TextBox_140.MaxLength = 0
        Me._TextBox_140.Name = "_TextBox_140"
        Me._TextBox_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_140.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_140.TabIndex = 711
        '
        '_TextBox_139
        '
        Me._TextBox_139.AcceptsReturn = True
        Me._TextBox_139.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_139.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_139.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_139, CType(139, Short))
        Me._TextBox_139.Location = New System.Drawing.Point(556, 268)
        Me._TextBox_139.MaxLength = 0
        Me._TextBox_139.Name = "_TextBox_139"
        Me._TextBox_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_139.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_139.TabIndex = 710
        '
        '_TextBox_138
        '
        Me._TextBox_138.AcceptsReturn = True
        Me._TextBox_138.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_138.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_138.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_138, CType(138, Short))
        Me._TextBox_138.Location = New System.Drawing.Point(494, 268)
        Me._TextBox_138.MaxLength = 0
        Me._TextBox_138.Name = "_TextBox_138"
        Me._TextBox_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_138.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_138.TabIndex = 709
        '
        '_TextBox_137
        '
        Me._TextBox_137.AcceptsReturn = True
        Me._TextBox_137.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_137.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_137.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_137, CType(137, Short))
        Me._TextBox_137.Location = New System.Drawing.Point(446, 268)
        Me._TextBox_137.MaxLength = 0
        Me._TextBox_137.Name = "_TextBox_137"
        Me._TextBox_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_137.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_137.TabIndex = 708
        '
        '_TextBox_136
        '
        Me._TextBox_136.AcceptsReturn = True
        Me._TextBox_136.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_136.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_136.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_136, CType(136, Short))
        Me._TextBox_136.Location = New System.Drawing.Point(359, 268)
        Me._TextBox_136.MaxLength = 0
        Me._TextBox_136.Name = "_TextBox_136"
        Me._TextBox_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_136.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_136.TabIndex = 707
        '
        '_TextBox_135
        '
        Me._TextBox_135.AcceptsReturn = True
        Me._TextBox_135.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_135.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_135.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_135, CType(135, Short))
        Me._TextBox_135.Location = New System.Drawing.Point(311, 268)
        Me._TextBox_135.MaxLength = 0
        Me._TextBox_135.Name = "_TextBox_135"
        Me._TextBox_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_135.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_135.TabIndex = 706
        '
        '_TextBox_134
        '
        Me._TextBox_134.AcceptsReturn = True
        Me._TextBox_134.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_134.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_134.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_134, CType(134, Short))
        Me._TextBox_134.Location = New System.Drawing.Point(263, 268)
        Me._TextBox_134.MaxLength = 0
        Me._TextBox_134.Name = "_TextBox_134"
        Me._TextBox_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_134.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_134.TabIndex = 705
        '
        '_TextBox_133
        '
        Me._TextBox_133.AcceptsReturn = True
        Me._TextBox_133.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_133.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_133.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_133, CType(133, Short))
        Me._TextBox_133.Location = New System.Drawing.Point(167, 268)
        Me._TextBox_133.MaxLength = 0
        Me._TextBox_133.Name = "_TextBox_133"
        Me._TextBox_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_133.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_133.TabIndex = 704
        '
        '_TextBox_132
        '
        Me._TextBox_132.AcceptsReturn = True
        Me._TextBox_132.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_132.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_132.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_132, CType(132, Short))
        Me._TextBox_132.Location = New System.Drawing.Point(9, 268)
        Me._TextBox_132.MaxLength = 0
        Me._TextBox_132.Name = "_TextBox_132"
        Me._TextBox_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_132.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_132.TabIndex = 703
        '
        '_TextBox_131
        '
        Me._TextBox_131.AcceptsReturn = True
        Me._TextBox_131.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_131.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_131.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_131.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_131, CType(131, Short))
        Me._TextBox_131.Location = New System.Drawing.Point(604, 252)
        Me._TextBox_131.MaxLength = 0
        Me._TextBox_131.Name = "_TextBox_131"
        Me._TextBox_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_131.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_131.TabIndex = 702
        '
        '_TextBox_130
        '
        Me._TextBox_130.AcceptsReturn = True
        Me._TextBox_130.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_130.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_130.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_130.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_130, CType(130, Short))
        Me._TextBox_130.Location = New System.Drawing.Point(556, 252)
        Me._TextBox_130.MaxLength = 0
        Me._TextBox_130.Name = "_TextBox_130"
        Me._TextBox_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_130.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_130.TabIndex = 701
        '
        '_TextBox_129
        '
        Me._TextBox_129.AcceptsReturn = True
        Me._TextBox_129.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_129.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_129.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_129.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_129, CType(129, Short))
        Me._TextBox_129.Location = New System.Drawing.Point(494, 252)
        Me._TextBox_129.MaxLength = 0
        Me._TextBox_129.Name = "_TextBox_129"
        Me._TextBox_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_129.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_129.TabIndex = 700
        '
        '_TextBox_128
        '
        Me._TextBox_128.AcceptsReturn = True
        Me._TextBox_128.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_128.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_128.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_128.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_128.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_128, CType(128, Short))
        Me._TextBox_128.Location = New System.Drawing.Point(446, 252)
        Me._TextBox_128.MaxLength = 0
        Me._TextBox_128.Name = "_TextBox_128"
        Me._TextBox_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_128.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_128.TabIndex = 699
        '
        '_TextBox_127
        '
        Me._TextBox_127.AcceptsReturn = True
        Me._TextBox_127.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_127.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_127.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_127.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_127.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_127, CType(127, Short))
        Me._TextBox_127.Location = New System.Drawing.Point(359, 252)
        Me._TextBox_127.MaxLength = 0
        Me._TextBox_127.Name = "_TextBox_127"
        Me._TextBox_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_127.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_127.TabIndex = 698
        '
        '_TextBox_126
        '
        Me._TextBox_126.AcceptsReturn = True
        Me._TextBox_126.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_126.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_126.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_126, CType(126, Short))
        Me._TextBox_126.Location = New System.Drawing.Point(311, 252)
        Me._TextBox_126.MaxLength = 0
        Me._TextBox_126.Name = "_TextBox_126"
        Me._TextBox_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_126.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_126.TabIndex = 697
        '
        '_TextBox_125
        '
        Me._TextBox_125.AcceptsReturn = True
        Me._TextBox_125.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_125.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_125.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_125.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_125, CType(125, Short))
        Me._TextBox_125.Location = New System.Drawing.Point(263, 252)
        Me._TextBox_125.MaxLength = 0
        Me._TextBox_125.Name = "_TextBox_125"
        Me._TextBox_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_125.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_125.TabIndex = 696
        '
        '_TextBox_124
        '
        Me._TextBox_124.AcceptsReturn = True
        Me._TextBox_124.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_124.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_124.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_124.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_124, CType(124, Short))
        Me._TextBox_124.Location = New System.Drawing.Point(167, 252)
        Me._TextBox_124.MaxLength = 0
        Me._TextBox_124.Name = "_TextBox_124"
        Me._TextBox_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_124.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_124.TabIndex = 695
        '
        '_TextBox_150
        '
        Me._TextBox_150.AcceptsReturn = True
        Me._TextBox_150.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_150.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_150.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_150.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_150, CType(150, Short))
        Me._TextBox_150.Location = New System.Drawing.Point(9, 252)
        Me._TextBox_150.MaxLength = 0
        Me._TextBox_150.Name = "_TextBox_150"
        Me._TextBox_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_150.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_150.TabIndex = 694
        '
        '_TextBox_123
        '
        Me._TextBox_123.AcceptsReturn = True
        Me._TextBox_123.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_123.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_123.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_123, CType(123, Short))
        Me._TextBox_123.Location = New System.Drawing.Point(9, 713)
        Me._TextBox_123.MaxLength = 0
        Me._TextBox_123.Name = "_TextBox_123"
        Me._TextBox_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_123.Size = New System.Drawing.Size(239, 13)
        Me._TextBox_123.TabIndex = 693
        '
        '_TextBox_122
        '
        Me._TextBox_122.AcceptsReturn = True
        Me._TextBox_122.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_122.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_122.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_122, CType(122, Short))
        Me._TextBox_122.Location = New System.Drawing.Point(9, 587)
        Me._TextBox_122.MaxLength = 0
        Me._TextBox_122.Name = "_TextBox_122"
        Me._TextBox_122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_122.Size = New System.Drawing.Size(158, 13)
        Me._TextBox_122.TabIndex = 691
        '
        '_Check_1
        '
        Me._Check_1.BackColor = System.Drawing.Color.White
        Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_1, CType(1, Short))
        Me._Check_1.Location = New System.Drawing.Point(-40, -9)
        Me._Check_1.Name = "_Check_1"
        Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_1.Size = New System.Drawing.Size(13, 13)
        Me._Check_1.TabIndex = 163
        Me._Check_1.UseVisualStyleBackColor = False
        Me._Check_1.Visible = False
        '
        '_Check_2
        '
        Me._Check_2.BackColor = System.Drawing.Color.White
        Me._Check_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_2, CType(2, Short))
        Me._Check_2.Location = New System.Drawing.Point(-18, -9)
        Me._Check_2.Name = "_Check_2"
        Me._Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_2.Size = New System.Drawing.Size(13, 13)
        Me._Check_2.TabIndex = 164
        Me._Check_2.UseVisualStyleBackColor = False
        Me._Check_2.Visible = False
        '
        '_Check_3
        '
        Me._Check_3.BackColor = System.Drawing.Color.White
        Me._Check_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_3, CType(3, Short))
        Me._Check_3.Location = New System.Drawing.Point(-5, -9)
        Me._Check_3.Name = "_Check_3"
        Me._Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_3.Size = New System.Drawing.Size(13, 13)
        Me._Check_3.TabIndex = 165
        Me._Check_3.UseVisualStyleBackColor = False
        Me._Check_3.Visible = False
        '
        '_Check_4
        '
        Me._Check_4.BackColor = System.Drawing.Color.White
        Me._Check_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_4, CType(4, Short))
        Me._Check_4.Location = New System.Drawing.Point(-64, -9)
        Me._Check_4.Name = "_Check_4"
        Me._Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_4.Size = New System.Drawing.Size(13, 13)
        Me._Check_4.TabIndex = 273
        Me._Check_4.UseVisualStyleBackColor = False
        Me._Check_4.Visible = False
        '
        '_Check_5
        '
        Me._Check_5.BackColor = System.Drawing.Color.White
        Me._Check_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_5, CType(5, Short))
        Me._Check_5.Location = New System.Drawing.Point(1, -9)
        Me._Check_5.Name = "_Check_5"
        Me._Check_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_5.Size = New System.Drawing.Size(13, 13)
        Me._Check_5.TabIndex = 274
        Me._Check_5.UseVisualStyleBackColor = False
        Me._Check_5.Visible = False
        '
        '_Check_6
        '
        Me._Check_6.BackColor = System.Drawing.Color.White
        Me._Check_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_6, CType(6, Short))
        Me._Check_6.Location = New System.Drawing.Point(384, 608)
        Me._Check_6.Name = "_Check_6"
        Me._Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_6.Size = New System.Drawing.Size(13, 13)
        Me._Check_6.TabIndex = 305
        Me._Check_6.UseVisualStyleBackColor = False
        '
        '_Check_7
        '
        Me._Check_7.BackColor = System.Drawing.Color.White
        Me._Check_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_7, CType(7, Short))
        Me._Check_7.Location = New System.Drawing.Point(409, 608)
        Me._Check_7.Name = "_Check_7"
        Me._Check_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_7.Size = New System.Drawing.Size(13, 13)
        Me._Check_7.TabIndex = 306
        Me._Check_7.UseVisualStyleBackColor = False
        Me._Check_7.Visible = False
        '
        '_Check_8
        '
        Me._Check_8.BackColor = System.Drawing.Color.White
        Me._Check_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_8, CType(8, Short))
        Me._Check_8.Location = New System.Drawing.Point(-67, -4)
        Me._Check_8.Name = "_Check_8"
        Me._Check_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_8.Size = New System.Drawing.Size(13, 13)
        Me._Check_8.TabIndex = 364
        Me._Check_8.UseVisualStyleBackColor = False
        Me._Check_8.Visible = False
        '
        '_Check_9
        '
        Me._Check_9.BackColor = System.Drawing.Color.White
        Me._Check_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_9, CType(9, Short))
        Me._Check_9.Location = New System.Drawing.Point(-28, -4)
        Me._Check_9.Name = "_Check_9"
        Me._Check_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_9.Size = New System.Drawing.Size(13, 13)
        Me._Check_9.TabIndex = 365
        Me._Check_9.UseVisualStyleBackColor = False
        Me._Check_9.Visible = False
        '
        '_Check_10
        '
        Me._Check_10.BackColor = System.Drawing.Color.White
        Me._Check_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_10, CType(10, Short))
        Me._Check_10.Location = New System.Drawing.Point(3, -4)
        Me._Check_10.Name = "_Check_10"
        Me._Check_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_10.Size = New System.Drawing.Size(13, 13)
        Me._Check_10.TabIndex = 366
        Me._Check_10.UseVisualStyleBackColor = False
        Me._Check_10.Visible = False
        '
        '_TextBox_1
        '
        Me._TextBox_1.AcceptsReturn = True
        Me._TextBox_1.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_1, CType(1, Short))
        Me._TextBox_1.Location = New System.Drawing.Point(661, 27)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_1.TabIndex = 502
        '
        '_TextBox_2
        '
        Me._TextBox_2.AcceptsReturn = True
        Me._TextBox_2.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_2, CType(2, Short))
        Me._TextBox_2.Location = New System.Drawing.Point(123, 44)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(173, 13)
        Me._TextBox_2.TabIndex = 503
        '
        '_TextBox_3
        '
        Me._TextBox_3.AcceptsReturn = True
        Me._TextBox_3.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_3, CType(3, Short))
        Me._TextBox_3.Location = New System.Drawing.Point(363, 44)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(404, 13)
        Me._TextBox_3.TabIndex = 504
        '
        '_TextBox_4
        '
        Me._TextBox_4.AcceptsReturn = True
        Me._TextBox_4.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_4, CType(4, Short))
        Me._TextBox_4.Location = New System.Drawing.Point(123, 60)
        Me._TextBox_4.MaxLength = 0
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_4.TabIndex = 505
        '
        '_TextBox_5
        '
        Me._TextBox_5.AcceptsReturn = True
        Me._TextBox_5.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_5, CType(5, Short))
        Me._TextBox_5.Location = New System.Drawing.Point(363, 59)
        Me._TextBox_5.MaxLength = 0
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(404, 13)
        Me._TextBox_5.TabIndex = 506
        '
        '_TextBox_6
        '
        Me._TextBox_6.AcceptsReturn = True
        Me._TextBox_6.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_6, CType(6, Short))
        Me._TextBox_6.Location = New System.Drawing.Point(8, 75)
        Me._TextBox_6.MaxLength = 0
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_6.TabIndex = 507
        '
        '_TextBox_7
        '
        Me._TextBox_7.AcceptsReturn = True
        Me._TextBox_7.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_7, CType(7, Short))
        Me._TextBox_7.Location = New System.Drawing.Point(363, 75)
        Me._TextBox_7.MaxLength = 0
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(404, 13)
        Me._TextBox_7.TabIndex = 508
        '
        '_TextBox_8
        '
        Me._TextBox_8.AcceptsReturn = True
        Me._TextBox_8.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_8, CType(8, Short))
        Me._TextBox_8.Location = New System.Drawing.Point(8, 92)
        Me._TextBox_8.MaxLength = 0
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_8.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_8.TabIndex = 509
        '
        '_Check_11
        '
        Me._Check_11.BackColor = System.Drawing.Color.White
        Me._Check_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_11, CType(11, Short))
        Me._Check_11.Location = New System.Drawing.Point(480, 92)
        Me._Check_11.Name = "_Check_11"
        Me._Check_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_11.Size = New System.Drawing.Size(13, 13)
        Me._Check_11.TabIndex = 510
        Me._Check_11.UseVisualStyleBackColor = False
        '
        '_TextBox_9
        '
        Me._TextBox_9.AcceptsReturn = True
        Me._TextBox_9.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_9, CType(9, Short))
        Me._TextBox_9.Location = New System.Drawing.Point(8, 107)
        Me._TextBox_9.MaxLength = 0
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_9.TabIndex = 511
        '
        '_TextBox_10
        '
        Me._TextBox_10.AcceptsReturn = True
        Me._TextBox_10.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_10, CType(10, Short))
        Me._TextBox_10.Location = New System.Drawing.Point(310, 107)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_10.TabIndex = 512
        '
        '_TextBox_11
        '
        Me._TextBox_11.AcceptsReturn = True
        Me._TextBox_11.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_11, CType(11, Short))
        Me._TextBox_11.Location = New System.Drawing.Point(397, 107)
        Me._TextBox_11.MaxLength = 0
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_11.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_11.TabIndex = 513
        '
        '_Check_12
        '
        Me._Check_12.BackColor = System.Drawing.Color.White
        Me._Check_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_12, CType(12, Short))
        Me._Check_12.Location = New System.Drawing.Point(480, 107)
        Me._Check_12.Name = "_Check_12"
        Me._Check_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_12.Size = New System.Drawing.Size(13, 13)
        Me._Check_12.TabIndex = 514
        Me._Check_12.UseVisualStyleBackColor = False
        '
        '_TextBox_12
        '
        Me._TextBox_12.AcceptsReturn = True
        Me._TextBox_12.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_12, CType(12, Short))
        Me._TextBox_12.Location = New System.Drawing.Point(569, 107)
        Me._TextBox_12.MaxLength = 0
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_12.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_12.TabIndex = 515
        '
        '_TextBox_13
        '
        Me._TextBox_13.AcceptsReturn = True
        Me._TextBox_13.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_13, CType(13, Short))
        Me._TextBox_13.Location = New System.Drawing.Point(723, 107)
        Me._TextBox_13.MaxLength = 0
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_13.TabIndex = 516
        '
        '_TextBox_14
        '
        Me._TextBox_14.AcceptsReturn = True
        Me._TextBox_14.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_14, CType(14, Short))
        Me._TextBox_14.Location = New System.Drawing.Point(8, 123)
        Me._TextBox_14.MaxLength = 0
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_14.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_14.TabIndex = 517
        '
        '_TextBox_15
        '
        Me._TextBox_15.AcceptsReturn = True
        Me._TextBox_15.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_15, CType(15, Short))
        Me._TextBox_15.Location = New System.Drawing.Point(358, 123)
        Me._TextBox_15.MaxLength = 0
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_15.Size = New System.Drawing.Size(404, 13)
        Me._TextBox_15.TabIndex = 518
        '
        '_TextBox_16
        '
        Me._TextBox_16.AcceptsReturn = True
        Me._TextBox_16.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_16, CType(16, Short))
        Me._TextBox_16.Location = New System.Drawing.Point(37, 140)
        Me._TextBox_16.MaxLength = 0
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_16.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_16.TabIndex = 519
        '
        '_TextBox_17
        '
        Me._TextBox_17.AcceptsReturn = True
    End Sub


#End Region
End Class
