Partial Class frmAccPApp2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me._ctlLabel_415 = New System.Windows.Forms.Label
        Me._ctlLabel_416 = New System.Windows.Forms.Label
        Me._ctlLabel_417 = New System.Windows.Forms.Label
        Me._ctlLabel_418 = New System.Windows.Forms.Label
        Me._ctlLabel_419 = New System.Windows.Forms.Label
        Me._ctlLabel_420 = New System.Windows.Forms.Label
        Me._ctlLabel_421 = New System.Windows.Forms.Label
        Me._ctlLabel_422 = New System.Windows.Forms.Label
        Me._ctlLabel_423 = New System.Windows.Forms.Label
        Me._ctlLabel_424 = New System.Windows.Forms.Label
        Me._ctlLabel_425 = New System.Windows.Forms.Label
        Me._ctlLabel_426 = New System.Windows.Forms.Label
        Me._ctlLabel_427 = New System.Windows.Forms.Label
        Me._ctlLabel_428 = New System.Windows.Forms.Label
        Me._ctlLabel_429 = New System.Windows.Forms.Label
        Me._ctlLabel_430 = New System.Windows.Forms.Label
        Me._ctlLabel_431 = New System.Windows.Forms.Label
        Me._ctlLabel_432 = New System.Windows.Forms.Label
        Me._ctlLabel_433 = New System.Windows.Forms.Label
        Me._ctlLabel_434 = New System.Windows.Forms.Label
        Me._ctlLabel_435 = New System.Windows.Forms.Label
        Me._ctlLabel_436 = New System.Windows.Forms.Label
        Me._ctlLabel_437 = New System.Windows.Forms.Label
        Me._ctlLabel_438 = New System.Windows.Forms.Label
        Me._ctlLabel_439 = New System.Windows.Forms.Label
        Me._ctlLabel_440 = New System.Windows.Forms.Label
        Me._ctlLabel_441 = New System.Windows.Forms.Label
        Me._ctlLabel_442 = New System.Windows.Forms.Label
        Me._ctlLabel_443 = New System.Windows.Forms.Label
        Me._ctlLabel_444 = New System.Windows.Forms.Label
        Me._ctlLabel_445 = New System.Windows.Forms.Label
        Me._ctlLabel_446 = New System.Windows.Forms.Label
        Me._ctlLabel_447 = New System.Windows.Forms.Label
        Me._ctlLabel_448 = New System.Windows.Forms.Label
        Me._ctlLabel_449 = New System.Windows.Forms.Label
        Me._ctlLabel_450 = New System.Windows.Forms.Label
        Me._ctlLabel_451 = New System.Windows.Forms.Label
        Me._ctlLabel_452 = New System.Windows.Forms.Label
        Me._ctlLabel_453 = New System.Windows.Forms.Label
        Me._ctlLabel_454 = New System.Windows.Forms.Label
        Me._ctlLabel_455 = New System.Windows.Forms.Label
        Me._ctlLabel_456 = New System.Windows.Forms.Label
        Me._ctlLabel_457 = New System.Windows.Forms.Label
        Me._ctlLabel_458 = New System.Windows.Forms.Label
        Me._ctlLabel_459 = New System.Windows.Forms.Label
        Me._ctlLabel_460 = New System.Windows.Forms.Label
        Me._ctlLabel_461 = New System.Windows.Forms.Label
        Me._ctlLabel_462 = New System.Windows.Forms.Label
        Me._ctlLabel_463 = New System.Windows.Forms.Label
        Me._ctlLabel_464 = New System.Windows.Forms.Label
        Me._ctlLabel_465 = New System.Windows.Forms.Label
        Me._ctlLabel_466 = New System.Windows.Forms.Label
        Me._ctlLabel_467 = New System.Windows.Forms.Label
        Me._ctlLabel_468 = New System.Windows.Forms.Label
        Me._ctlLabel_469 = New System.Windows.Forms.Label
        Me._ctlLabel_470 = New System.Windows.Forms.Label
        Me._ctlLabel_471 = New System.Windows.Forms.Label
        Me._ctlLabel_472 = New System.Windows.Forms.Label
        Me._ctlLabel_473 = New System.Windows.Forms.Label
        Me._ctlLabel_474 = New System.Windows.Forms.Label
        Me._ctlLabel_475 = New System.Windows.Forms.Label
        Me._ctlLabel_476 = New System.Windows.Forms.Label
        Me._ctlLabel_477 = New System.Windows.Forms.Label
        Me._ctlLabel_478 = New System.Windows.Forms.Label
        Me._ctlLabel_479 = New System.Windows.Forms.Label
        Me._ctlLabel_480 = New System.Windows.Forms.Label
        Me._ctlLabel_481 = New System.Windows.Forms.Label
        Me._ctlLabel_482 = New System.Windows.Forms.Label
        Me._ctlLabel_483 = New System.Windows.Forms.Label
        Me._ctlLabel_484 = New System.Windows.Forms.Label
        Me._ctlLabel_485 = New System.Windows.Forms.Label
        Me._ctlLabel_486 = New System.Windows.Forms.Label
        Me._ctlLabel_487 = New System.Windows.Forms.Label
        Me._ctlLabel_488 = New System.Windows.Forms.Label
        Me._ctlLabel_489 = New System.Windows.Forms.Label
        Me._ctlLabel_490 = New System.Windows.Forms.Label
        Me._ctlLabel_491 = New System.Windows.Forms.Label
        Me._ctlLabel_492 = New System.Windows.Forms.Label
        Me._ctlLabel_493 = New System.Windows.Forms.Label
        Me._ctlLabel_494 = New System.Windows.Forms.Label
        Me._ctlLabel_495 = New System.Windows.Forms.Label
        Me._ctlLabel_496 = New System.Windows.Forms.Label
        Me._ctlLabel_497 = New System.Windows.Forms.Label
        Me._ctlLabel_498 = New System.Windows.Forms.Label
        Me._ctlLabel_499 = New System.Windows.Forms.Label
        Me._ctlLabel_500 = New System.Windows.Forms.Label
        Me._ctlLabel_501 = New System.Windows.Forms.Label
        Me._ctlLabel_502 = New System.Windows.Forms.Label
        Me._ctlLabel_503 = New System.Windows.Forms.Label
        Me._ctlLabel_504 = New System.Windows.Forms.Label
        Me._ctlLabel_505 = New System.Windows.Forms.Label
        Me._ctlLabel_506 = New System.Windows.Forms.Label
        Me._ctlLabel_507 = New System.Windows.Forms.Label
        Me._ctlLabel_508 = New System.Windows.Forms.Label
        Me._ctlLabel_509 = New System.Windows.Forms.Label
        Me._ctlLabel_510 = New System.Windows.Forms.Label
        Me._ctlLabel_511 = New System.Windows.Forms.Label
        Me._ctlLabel_512 = New System.Windows.Forms.Label
        Me._ctlLabel_513 = New System.Windows.Forms.Label
        Me._ctlLabel_514 = New System.Windows.Forms.Label
        Me._ctlLabel_515 = New System.Windows.Forms.Label
        Me._ctlLabel_516 = New System.Windows.Forms.Label
        Me._ctlLabel_517 = New System.Windows.Forms.Label
        Me._ctlLabel_518 = New System.Windows.Forms.Label
        Me._ctlLabel_519 = New System.Windows.Forms.Label
        Me._ctlLabel_520 = New System.Windows.Forms.Label
        Me._ctlLabel_521 = New System.Windows.Forms.Label
        Me._ctlLabel_522 = New System.Windows.Forms.Label
        Me._ctlLabel_523 = New System.Windows.Forms.Label
        Me._ctlLabel_524 = New System.Windows.Forms.Label
        Me._ctlLabel_525 = New System.Windows.Forms.Label
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Label = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.ctlLabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.ctlLine = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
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
        '_TextBox_139
        '
        Me._TextBox_139.AcceptsReturn = True
        Me._TextBox_139.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_139.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_139.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_139, CType(139, Short))
        Me._TextBox_139.Location = New System.Drawing.Point(604, 122)
        Me._TextBox_139.MaxLength = 0
        Me._TextBox_139.Name = "_TextBox_139"
        Me._TextBox_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_139.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_139.TabIndex = 737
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
        Me._TextBox_138.Location = New System.Drawing.Point(557, 122)
        Me._TextBox_138.MaxLength = 0
        Me._TextBox_138.Name = "_TextBox_138"
        Me._TextBox_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_138.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_138.TabIndex = 736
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
        Me._TextBox_137.Location = New System.Drawing.Point(495, 122)
        Me._TextBox_137.MaxLength = 0
        Me._TextBox_137.Name = "_TextBox_137"
        Me._TextBox_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_137.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_137.TabIndex = 735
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
        Me._TextBox_136.Location = New System.Drawing.Point(447, 122)
        Me._TextBox_136.MaxLength = 0
        Me._TextBox_136.Name = "_TextBox_136"
        Me._TextBox_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_136.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_136.TabIndex = 734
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
        Me._TextBox_135.Location = New System.Drawing.Point(360, 122)
        Me._TextBox_135.MaxLength = 0
        Me._TextBox_135.Name = "_TextBox_135"
        Me._TextBox_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_135.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_135.TabIndex = 733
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
        Me._TextBox_134.Location = New System.Drawing.Point(312, 122)
        Me._TextBox_134.MaxLength = 0
        Me._TextBox_134.Name = "_TextBox_134"
        Me._TextBox_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_134.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_134.TabIndex = 732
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
        Me._TextBox_133.Location = New System.Drawing.Point(264, 122)
        Me._TextBox_133.MaxLength = 0
        Me._TextBox_133.Name = "_TextBox_133"
        Me._TextBox_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_133.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_133.TabIndex = 731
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
        Me._TextBox_132.Location = New System.Drawing.Point(168, 122)
        Me._TextBox_132.MaxLength = 0
        Me._TextBox_132.Name = "_TextBox_132"
        Me._TextBox_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_132.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_132.TabIndex = 730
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
        Me._TextBox_131.Location = New System.Drawing.Point(14, 122)
        Me._TextBox_131.MaxLength = 0
        Me._TextBox_131.Name = "_TextBox_131"
        Me._TextBox_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_131.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_131.TabIndex = 729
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
        Me._TextBox_130.Location = New System.Drawing.Point(605, 106)
        Me._TextBox_130.MaxLength = 0
        Me._TextBox_130.Name = "_TextBox_130"
        Me._TextBox_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_130.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_130.TabIndex = 728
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
        Me._TextBox_129.Location = New System.Drawing.Point(557, 106)
        Me._TextBox_129.MaxLength = 0
        Me._TextBox_129.Name = "_TextBox_129"
        Me._TextBox_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_129.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_129.TabIndex = 727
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
        Me._TextBox_128.Location = New System.Drawing.Point(495, 106)
        Me._TextBox_128.MaxLength = 0
        Me._TextBox_128.Name = "_TextBox_128"
        Me._TextBox_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_128.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_128.TabIndex = 726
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
        Me._TextBox_127.Location = New System.Drawing.Point(447, 106)
        Me._TextBox_127.MaxLength = 0
        Me._TextBox_127.Name = "_TextBox_127"
        Me._TextBox_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_127.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_127.TabIndex = 725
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
        Me._TextBox_126.Location = New System.Drawing.Point(360, 106)
        Me._TextBox_126.MaxLength = 0
        Me._TextBox_126.Name = "_TextBox_126"
        Me._TextBox_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_126.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_126.TabIndex = 724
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
        Me._TextBox_125.Location = New System.Drawing.Point(312, 106)
        Me._TextBox_125.MaxLength = 0
        Me._TextBox_125.Name = "_TextBox_125"
        Me._TextBox_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_125.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_125.TabIndex = 723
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
        Me._TextBox_124.Location = New System.Drawing.Point(264, 106)
        Me._TextBox_124.MaxLength = 0
        Me._TextBox_124.Name = "_TextBox_124"
        Me._TextBox_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_124.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_124.TabIndex = 722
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
        Me._TextBox_123.Location = New System.Drawing.Point(168, 106)
        Me._TextBox_123.MaxLength = 0
        Me._TextBox_123.Name = "_TextBox_123"
        Me._TextBox_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_123.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_123.TabIndex = 721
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
        Me._TextBox_122.Location = New System.Drawing.Point(14, 106)
        Me._TextBox_122.MaxLength = 0
        Me._TextBox_122.Name = "_TextBox_122"
        Me._TextBox_122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_122.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_122.TabIndex = 720
        '
        '_TextBox_121
        '
        Me._TextBox_121.AcceptsReturn = True
        Me._TextBox_121.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_121.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_121.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_121.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_121, CType(121, Short))
        Me._TextBox_121.Location = New System.Drawing.Point(605, 90)
        Me._TextBox_121.MaxLength = 0
        Me._TextBox_121.Name = "_TextBox_121"
        Me._TextBox_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_121.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_121.TabIndex = 719
        '
        '_TextBox_120
        '
        Me._TextBox_120.AcceptsReturn = True
        Me._TextBox_120.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_120.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_120.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_120, CType(120, Short))
        Me._TextBox_120.Location = New System.Drawing.Point(557, 90)
        Me._TextBox_120.MaxLength = 0
        Me._TextBox_120.Name = "_TextBox_120"
        Me._TextBox_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_120.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_120.TabIndex = 718
        '
        '_TextBox_119
        '
        Me._TextBox_119.AcceptsReturn = True
        Me._TextBox_119.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_119.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_119.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_119, CType(119, Short))
        Me._TextBox_119.Location = New System.Drawing.Point(495, 90)
        Me._TextBox_119.MaxLength = 0
        Me._TextBox_119.Name = "_TextBox_119"
        Me._TextBox_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_119.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_119.TabIndex = 717
        '
        '_TextBox_118
        '
        Me._TextBox_118.AcceptsReturn = True
        Me._TextBox_118.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_118.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_118.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_118, CType(118, Short))
        Me._TextBox_118.Location = New System.Drawing.Point(447, 90)
        Me._TextBox_118.MaxLength = 0
        Me._TextBox_118.Name = "_TextBox_118"
        Me._TextBox_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_118.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_118.TabIndex = 716
        '
        '_TextBox_117
        '
        Me._TextBox_117.AcceptsReturn = True
        Me._TextBox_117.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_117.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_117.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_117, CType(117, Short))
        Me._TextBox_117.Location = New System.Drawing.Point(360, 90)
        Me._TextBox_117.MaxLength = 0
        Me._TextBox_117.Name = "_TextBox_117"
        Me._TextBox_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_117.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_117.TabIndex = 715
        '
        '_TextBox_116
        '
        Me._TextBox_116.AcceptsReturn = True
        Me._TextBox_116.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_116.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_116, CType(116, Short))
        Me._TextBox_116.Location = New System.Drawing.Point(312, 90)
        Me._TextBox_116.MaxLength = 0
        Me._TextBox_116.Name = "_TextBox_116"
        Me._TextBox_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_116.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_116.TabIndex = 714
        '
        '_TextBox_115
        '
        Me._TextBox_115.AcceptsReturn = True
        Me._TextBox_115.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_115.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_115.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_115, CType(115, Short))
        Me._TextBox_115.Location = New System.Drawing.Point(264, 90)
        Me._TextBox_115.MaxLength = 0
        Me._TextBox_115.Name = "_TextBox_115"
        Me._TextBox_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_115.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_115.TabIndex = 713
        '
        '_TextBox_114
        '
        Me._TextBox_114.AcceptsReturn = True
        Me._TextBox_114.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_114.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_114.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_114, CType(114, Short))
        Me._TextBox_114.Location = New System.Drawing.Point(168, 90)
        Me._TextBox_114.MaxLength = 0
        Me._TextBox_114.Name = "_TextBox_114"
        Me._TextBox_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_114.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_114.TabIndex = 712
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
        Me._TextBox_140.Location = New System.Drawing.Point(13, 90)
        Me._TextBox_140.MaxLength = 0
        Me._TextBox_140.Name = "_TextBox_140"
        Me._TextBox_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_140.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_140.TabIndex = 711
        '
        'cmdSel2
        '
        Me.cmdSel2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSel2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSel2.Location = New System.Drawing.Point(651, 709)
        Me.cmdSel2.Name = "cmdSel2"
        Me.cmdSel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSel2.Size = New System.Drawing.Size(57, 17)
        Me.cmdSel2.TabIndex = 710
        Me.cmdSel2.Text = "Select"
        Me.cmdSel2.UseVisualStyleBackColor = False
        '
        'cmdSel1
        '
        Me.cmdSel1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSel1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSel1.Location = New System.Drawing.Point(264, 709)
        Me.cmdSel1.Name = "cmdSel1"
        Me.cmdSel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSel1.Size = New System.Drawing.Size(57, 17)
        Me.cmdSel1.TabIndex = 709
        Me.cmdSel1.Text = "Select"
        Me.cmdSel1.UseVisualStyleBackColor = False
        '
        '_TextBox_113
        '
        Me._TextBox_113.AcceptsReturn = True
        Me._TextBox_113.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_113.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_113.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_113.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_113, CType(113, Short))
        Me._TextBox_113.Location = New System.Drawing.Point(14, 552)
        Me._TextBox_113.MaxLength = 0
        Me._TextBox_113.Name = "_TextBox_113"
        Me._TextBox_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_113.Size = New System.Drawing.Size(239, 13)
        Me._TextBox_113.TabIndex = 708
        '
        '_TextBox_112
        '
        Me._TextBox_112.AcceptsReturn = True
        Me._TextBox_112.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_112.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_112, CType(112, Short))
        Me._TextBox_112.Location = New System.Drawing.Point(11, 423)
        Me._TextBox_112.MaxLength = 0
        Me._TextBox_112.Name = "_TextBox_112"
        Me._TextBox_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_112.Size = New System.Drawing.Size(158, 13)
        Me._TextBox_112.TabIndex = 706
        '
        '_Check_1
        '
        Me._Check_1.BackColor = System.Drawing.Color.White
        Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_1, CType(1, Short))
        Me._Check_1.Location = New System.Drawing.Point(-52, 4)
        Me._Check_1.Name = "_Check_1"
        Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_1.Size = New System.Drawing.Size(13, 13)
        Me._Check_1.TabIndex = 100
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
        Me._Check_2.Location = New System.Drawing.Point(-30, 4)
        Me._Check_2.Name = "_Check_2"
        Me._Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_2.Size = New System.Drawing.Size(13, 13)
        Me._Check_2.TabIndex = 101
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
        Me._Check_3.Location = New System.Drawing.Point(-15, -15)
        Me._Check_3.Name = "_Check_3"
        Me._Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_3.Size = New System.Drawing.Size(13, 13)
        Me._Check_3.TabIndex = 102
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
        Me._Check_4.Location = New System.Drawing.Point(-8, -6)
        Me._Check_4.Name = "_Check_4"
        Me._Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_4.Size = New System.Drawing.Size(13, 13)
        Me._Check_4.TabIndex = 210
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
        Me._Check_5.Location = New System.Drawing.Point(-6, -15)
        Me._Check_5.Name = "_Check_5"
        Me._Check_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_5.Size = New System.Drawing.Size(13, 13)
        Me._Check_5.TabIndex = 211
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
        Me._Check_6.Location = New System.Drawing.Point(386, 446)
        Me._Check_6.Name = "_Check_6"
        Me._Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_6.Size = New System.Drawing.Size(13, 13)
        Me._Check_6.TabIndex = 242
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
        Me._Check_7.Location = New System.Drawing.Point(411, 446)
        Me._Check_7.Name = "_Check_7"
        Me._Check_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_7.Size = New System.Drawing.Size(13, 13)
        Me._Check_7.TabIndex = 243
        Me._Check_7.UseVisualStyleBackColor = False
        '
        '_Check_8
        '
        Me._Check_8.BackColor = System.Drawing.Color.White
        Me._Check_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_8, CType(8, Short))
        Me._Check_8.Location = New System.Drawing.Point(-73, 12)
        Me._Check_8.Name = "_Check_8"
        Me._Check_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_8.Size = New System.Drawing.Size(13, 13)
        Me._Check_8.TabIndex = 301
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
        Me._Check_9.Location = New System.Drawing.Point(-34, 12)
        Me._Check_9.Name = "_Check_9"
        Me._Check_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_9.Size = New System.Drawing.Size(13, 13)
        Me._Check_9.TabIndex = 302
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
        Me._Check_10.Location = New System.Drawing.Point(-66, 3)
        Me._Check_10.Name = "_Check_10"
        Me._Check_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_10.Size = New System.Drawing.Size(13, 13)
        Me._Check_10.TabIndex = 303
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
        Me._TextBox_1.Location = New System.Drawing.Point(298, 9)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_1.TabIndex = 535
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
        Me._TextBox_2.Location = New System.Drawing.Point(384, 9)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_2.TabIndex = 536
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
        Me._TextBox_3.Location = New System.Drawing.Point(499, 9)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(269, 13)
        Me._TextBox_3.TabIndex = 537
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
        Me._TextBox_4.Location = New System.Drawing.Point(14, 42)
        Me._TextBox_4.MaxLength = 0
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_4.TabIndex = 538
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
        Me._TextBox_5.Location = New System.Drawing.Point(168, 42)
        Me._TextBox_5.MaxLength = 0
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_5.TabIndex = 539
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
        Me._TextBox_6.Location = New System.Drawing.Point(264, 42)
        Me._TextBox_6.MaxLength = 0
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_6.TabIndex = 540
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
        Me._TextBox_7.Location = New System.Drawing.Point(312, 42)
        Me._TextBox_7.MaxLength = 0
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_7.TabIndex = 541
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
        Me._TextBox_8.Location = New System.Drawing.Point(360, 42)
        Me._TextBox_8.MaxLength = 0
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_8.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_8.TabIndex = 542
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
        Me._TextBox_9.Location = New System.Drawing.Point(447, 42)
        Me._TextBox_9.MaxLength = 0
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_9.TabIndex = 543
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
        Me._TextBox_10.Location = New System.Drawing.Point(495, 42)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_10.TabIndex = 544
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
        Me._TextBox_11.Location = New System.Drawing.Point(557, 42)
        Me._TextBox_11.MaxLength = 0
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_11.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_11.TabIndex = 545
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
        Me._TextBox_12.Location = New System.Drawing.Point(605, 42)
        Me._TextBox_12.MaxLength = 0
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_12.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_12.TabIndex = 546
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
        Me._TextBox_13.Location = New System.Drawing.Point(14, 58)
        Me._TextBox_13.MaxLength = 0
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_13.TabIndex = 547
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
        Me._TextBox_14.Location = New System.Drawing.Point(168, 58)
        Me._TextBox_14.MaxLength = 0
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_14.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_14.TabIndex = 548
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
        Me._TextBox_15.Location = New System.Drawing.Point(264, 58)
        Me._TextBox_15.MaxLength = 0
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_15.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_15.TabIndex = 549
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
        Me._TextBox_16.Location = New System.Drawing.Point(312, 58)
        Me._TextBox_16.MaxLength = 0
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_16.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_16.TabIndex = 550
        '
        '_TextBox_17
        '
        Me._TextBox_17.AcceptsReturn = True
        Me._TextBox_17.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_17, CType(17, Short))
        Me._TextBox_17.Location = New System.Drawing.Point(360, 58)
        Me._TextBox_17.MaxLength = 0
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_17.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_17.TabIndex = 551
        '
        '_TextBox_18
        '
        Me._TextBox_18.AcceptsReturn = True
        Me._TextBox_18.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_18, CType(18, Short))
        Me._TextBox_18.Location = New System.Drawing.Point(447, 58)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(39, 13)

    End Sub
#End Region
End Class
