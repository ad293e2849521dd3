Partial Class frmHomeOwnerP1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me._ctlLabel_288 = New System.Windows.Forms.Label
        Me._ctlLabel_289 = New System.Windows.Forms.Label
        Me._ctlLabel_290 = New System.Windows.Forms.Label
        Me._ctlLabel_291 = New System.Windows.Forms.Label
        Me._ctlLabel_292 = New System.Windows.Forms.Label
        Me._ctlLabel_293 = New System.Windows.Forms.Label
        Me._ctlLabel_294 = New System.Windows.Forms.Label
        Me._ctlLabel_295 = New System.Windows.Forms.Label
        Me._ctlLabel_296 = New System.Windows.Forms.Label
        Me._ctlLabel_297 = New System.Windows.Forms.Label
        Me._ctlLabel_298 = New System.Windows.Forms.Label
        Me._ctlLabel_299 = New System.Windows.Forms.Label
        Me._ctlLabel_300 = New System.Windows.Forms.Label
        Me._ctlLabel_301 = New System.Windows.Forms.Label
        Me._ctlLabel_302 = New System.Windows.Forms.Label
        Me._ctlLabel_303 = New System.Windows.Forms.Label
        Me._ctlLabel_304 = New System.Windows.Forms.Label
        Me._ctlLabel_305 = New System.Windows.Forms.Label
        Me._ctlLabel_306 = New System.Windows.Forms.Label
        Me._ctlLabel_307 = New System.Windows.Forms.Label
        Me._ctlLabel_308 = New System.Windows.Forms.Label
        Me._ctlLabel_309 = New System.Windows.Forms.Label
        Me._ctlLabel_310 = New System.Windows.Forms.Label
        Me._ctlLabel_311 = New System.Windows.Forms.Label
        Me._ctlLabel_312 = New System.Windows.Forms.Label
        Me._ctlLabel_313 = New System.Windows.Forms.Label
        Me._ctlLabel_314 = New System.Windows.Forms.Label
        Me._ctlLabel_315 = New System.Windows.Forms.Label
        Me._ctlLabel_316 = New System.Windows.Forms.Label
        Me._ctlLabel_317 = New System.Windows.Forms.Label
        Me._ctlLabel_318 = New System.Windows.Forms.Label
        Me._ctlLabel_319 = New System.Windows.Forms.Label
        Me._ctlLabel_320 = New System.Windows.Forms.Label
        Me._ctlLabel_321 = New System.Windows.Forms.Label
        Me._ctlLabel_322 = New System.Windows.Forms.Label
        Me._ctlLabel_323 = New System.Windows.Forms.Label
        Me._ctlLabel_324 = New System.Windows.Forms.Label
        Me._ctlLabel_325 = New System.Windows.Forms.Label
        Me._ctlLabel_326 = New System.Windows.Forms.Label
        Me._ctlLabel_327 = New System.Windows.Forms.Label
        Me._ctlLabel_328 = New System.Windows.Forms.Label
        Me._ctlLabel_329 = New System.Windows.Forms.Label
        Me._ctlLabel_330 = New System.Windows.Forms.Label
        Me._ctlLabel_331 = New System.Windows.Forms.Label
        Me._ctlLabel_332 = New System.Windows.Forms.Label
        Me._ctlLabel_333 = New System.Windows.Forms.Label
        Me._ctlLabel_334 = New System.Windows.Forms.Label
        Me._ctlLabel_335 = New System.Windows.Forms.Label
        Me._ctlLabel_336 = New System.Windows.Forms.Label
        Me._ctlLabel_337 = New System.Windows.Forms.Label
        Me._ctlLabel_338 = New System.Windows.Forms.Label
        Me._ctlLabel_339 = New System.Windows.Forms.Label
        Me._ctlLabel_340 = New System.Windows.Forms.Label
        Me._ctlLabel_341 = New System.Windows.Forms.Label
        Me._ctlLabel_342 = New System.Windows.Forms.Label
        Me._ctlLabel_343 = New System.Windows.Forms.Label
        Me._ctlLabel_344 = New System.Windows.Forms.Label
        Me._ctlLabel_345 = New System.Windows.Forms.Label
        Me._ctlLabel_346 = New System.Windows.Forms.Label
        Me._ctlLabel_347 = New System.Windows.Forms.Label
        Me._ctlLabel_348 = New System.Windows.Forms.Label
        Me._ctlLabel_349 = New System.Windows.Forms.Label
        Me._ctlLabel_350 = New System.Windows.Forms.Label
        Me._ctlLabel_351 = New System.Windows.Forms.Label
        Me._ctlLabel_352 = New System.Windows.Forms.Label
        Me._ctlLabel_353 = New System.Windows.Forms.Label
        Me._ctlLabel_354 = New System.Windows.Forms.Label
        Me._ctlLabel_355 = New System.Windows.Forms.Label
        Me._ctlLabel_356 = New System.Windows.Forms.Label
        Me._ctlLabel_357 = New System.Windows.Forms.Label
        Me._ctlLabel_358 = New System.Windows.Forms.Label
        Me._ctlLabel_359 = New System.Windows.Forms.Label
        Me._ctlLabel_360 = New System.Windows.Forms.Label
        Me._ctlLabel_361 = New System.Windows.Forms.Label
        Me._ctlLabel_362 = New System.Windows.Forms.Label
        Me._ctlLabel_363 = New System.Windows.Forms.Label
        Me._ctlLabel_364 = New System.Windows.Forms.Label
        Me._ctlLabel_365 = New System.Windows.Forms.Label
        Me._ctlLabel_366 = New System.Windows.Forms.Label
        Me._ctlLabel_367 = New System.Windows.Forms.Label
        Me._ctlLabel_368 = New System.Windows.Forms.Label
        Me._ctlLabel_369 = New System.Windows.Forms.Label
        Me._ctlLabel_370 = New System.Windows.Forms.Label
        Me._ctlLabel_371 = New System.Windows.Forms.Label
        Me._ctlLabel_372 = New System.Windows.Forms.Label
        Me._ctlLabel_373 = New System.Windows.Forms.Label
        Me._ctlLabel_374 = New System.Windows.Forms.Label
        Me._ctlLabel_375 = New System.Windows.Forms.Label
        Me._ctlLabel_376 = New System.Windows.Forms.Label
        Me._ctlLabel_377 = New System.Windows.Forms.Label
        Me._ctlLabel_378 = New System.Windows.Forms.Label
        Me._ctlLabel_379 = New System.Windows.Forms.Label
        Me._ctlLabel_380 = New System.Windows.Forms.Label
        Me._ctlLabel_381 = New System.Windows.Forms.Label
        Me._ctlLabel_382 = New System.Windows.Forms.Label
        Me._ctlLabel_383 = New System.Windows.Forms.Label
        Me._ctlLabel_384 = New System.Windows.Forms.Label
        Me._ctlLabel_385 = New System.Windows.Forms.Label
        Me._ctlLabel_386 = New System.Windows.Forms.Label
        Me._ctlLabel_387 = New System.Windows.Forms.Label
        Me._ctlLabel_388 = New System.Windows.Forms.Label
        Me._ctlLabel_389 = New System.Windows.Forms.Label
        Me._ctlLabel_390 = New System.Windows.Forms.Label
        Me._ctlLabel_391 = New System.Windows.Forms.Label
        Me._ctlLabel_392 = New System.Windows.Forms.Label
        Me._ctlLabel_393 = New System.Windows.Forms.Label
        Me._ctlLabel_394 = New System.Windows.Forms.Label
        Me._ctlLabel_395 = New System.Windows.Forms.Label
        Me._ctlLabel_396 = New System.Windows.Forms.Label
        Me._ctlLabel_397 = New System.Windows.Forms.Label
        Me._ctlLabel_398 = New System.Windows.Forms.Label
        Me._ctlLabel_399 = New System.Windows.Forms.Label
        Me._ctlLabel_400 = New System.Windows.Forms.Label
        Me._ctlLabel_401 = New System.Windows.Forms.Label
        Me._ctlLabel_402 = New System.Windows.Forms.Label
        Me._ctlLabel_403 = New System.Windows.Forms.Label
        Me._ctlLabel_404 = New System.Windows.Forms.Label
        Me._ctlLabel_405 = New System.Windows.Forms.Label
        Me._ctlLabel_406 = New System.Windows.Forms.Label
        Me._ctlLabel_407 = New System.Windows.Forms.Label
        Me._ctlLabel_408 = New System.Windows.Forms.Label
        Me._ctlLabel_409 = New System.Windows.Forms.Label
        Me._ctlLabel_410 = New System.Windows.Forms.Label
        Me._ctlLabel_411 = New System.Windows.Forms.Label
        Me._ctlLabel_412 = New System.Windows.Forms.Label
        Me._ctlLabel_413 = New System.Windows.Forms.Label
        Me._ctlLabel_414 = New System.Windows.Forms.Label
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
        Me._ctlLabel_526 = New System.Windows.Forms.Label
        Me._ctlLabel_527 = New System.Windows.Forms.Label
        Me._ctlLabel_528 = New System.Windows.Forms.Label
        Me._ctlLabel_529 = New System.Windows.Forms.Label
        Me._ctlLabel_530 = New System.Windows.Forms.Label
        Me._ctlLabel_531 = New System.Windows.Forms.Label
        Me._ctlLabel_532 = New System.Windows.Forms.Label
        Me._ctlLabel_533 = New System.Windows.Forms.Label
        Me._ctlLabel_534 = New System.Windows.Forms.Label
        Me._ctlLabel_535 = New System.Windows.Forms.Label
        Me._ctlLabel_536 = New System.Windows.Forms.Label
        Me._ctlLabel_537 = New System.Windows.Forms.Label
        Me._ctlLabel_538 = New System.Windows.Forms.Label
        Me._ctlLabel_539 = New System.Windows.Forms.Label
        Me._ctlLabel_540 = New System.Windows.Forms.Label
        Me._ctlLabel_541 = New System.Windows.Forms.Label
        Me._ctlLabel_542 = New System.Windows.Forms.Label
        Me._ctlLabel_543 = New System.Windows.Forms.Label
        Me._ctlLabel_544 = New System.Windows.Forms.Label
        Me._ctlLabel_545 = New System.Windows.Forms.Label
        Me._ctlLabel_546 = New System.Windows.Forms.Label
        Me._ctlLabel_547 = New System.Windows.Forms.Label
        Me._ctlLabel_548 = New System.Windows.Forms.Label
        Me._ctlLabel_549 = New System.Windows.Forms.Label
        Me._ctlLabel_550 = New System.Windows.Forms.Label
        Me._ctlLabel_551 = New System.Windows.Forms.Label
        Me._ctlLabel_552 = New System.Windows.Forms.Label
        Me._ctlLabel_553 = New System.Windows.Forms.Label
        Me._ctlLabel_554 = New System.Windows.Forms.Label
        Me._ctlLabel_555 = New System.Windows.Forms.Label
        Me._ctlLabel_556 = New System.Windows.Forms.Label
        Me._ctlLabel_557 = New System.Windows.Forms.Label
        Me._ctlLabel_558 = New System.Windows.Forms.Label
        Me._ctlLabel_559 = New System.Windows.Forms.Label
        Me._ctlLabel_560 = New System.Windows.Forms.Label
        Me._ctlLabel_561 = New System.Windows.Forms.Label
        Me._ctlLabel_562 = New System.Windows.Forms.Label
        Me._ctlLabel_563 = New System.Windows.Forms.Label
        Me._ctlLabel_564 = New System.Windows.Forms.Label
        Me._ctlLabel_565 = New System.Windows.Forms.Label
        Me._ctlLabel_566 = New System.Windows.Forms.Label
        Me._ctlLabel_567 = New System.Windows.Forms.Label
        Me._ctlLabel_568 = New System.Windows.Forms.Label
        Me._ctlLabel_569 = New System.Windows.Forms.Label
        Me._ctlLabel_570 = New System.Windows.Forms.Label
        Me._ctlLabel_571 = New System.Windows.Forms.Label
        Me._ctlLabel_572 = New System.Windows.Forms.Label
        Me._ctlLabel_573 = New System.Windows.Forms.Label
        Me._ctlLabel_574 = New System.Windows.Forms.Label
        Me._ctlLabel_575 = New System.Windows.Forms.Label
        Me._ctlLabel_576 = New System.Windows.Forms.Label
        Me._ctlLabel_577 = New System.Windows.Forms.Label
        Me._ctlLabel_578 = New System.Windows.Forms.Label
        Me._ctlLabel_579 = New System.Windows.Forms.Label
        Me._ctlLabel_580 = New System.Windows.Forms.Label
        Me._ctlLabel_581 = New System.Windows.Forms.Label
        Me._ctlLabel_582 = New System.Windows.Forms.Label
        Me._ctlLabel_583 = New System.Windows.Forms.Label
        Me._ctlLabel_584 = New System.Windows.Forms.Label
        Me._ctlLabel_585 = New System.Windows.Forms.Label
        Me._ctlLabel_586 = New System.Windows.Forms.Label
        Me._ctlLabel_587 = New System.Windows.Forms.Label
        Me._ctlLabel_588 = New System.Windows.Forms.Label
        Me._ctlLabel_589 = New System.Windows.Forms.Label
        Me._ctlLabel_590 = New System.Windows.Forms.Label
        Me._ctlLabel_591 = New System.Windows.Forms.Label
        Me._ctlLabel_592 = New System.Windows.Forms.Label
        Me._ctlLabel_593 = New System.Windows.Forms.Label
        Me._ctlLabel_594 = New System.Windows.Forms.Label
        Me._ctlLabel_595 = New System.Windows.Forms.Label
        Me._ctlLabel_596 = New System.Windows.Forms.Label
        Me._ctlLabel_597 = New System.Windows.Forms.Label
        Me._ctlLabel_598 = New System.Windows.Forms.Label
        Me._ctlLabel_599 = New System.Windows.Forms.Label
        Me._ctlLabel_600 = New System.Windows.Forms.Label
        Me._ctlLabel_601 = New System.Windows.Forms.Label
        Me._ctlLabel_602 = New System.Windows.Forms.Label
        Me._ctlLabel_603 = New System.Windows.Forms.Label
        Me._ctlLabel_604 = New System.Windows.Forms.Label
        Me._ctlLabel_605 = New System.Windows.Forms.Label
        Me._ctlLabel_606 = New System.Windows.Forms.Label
        Me._ctlLabel_607 = New System.Windows.Forms.Label
        Me._ctlLabel_608 = New System.Windows.Forms.Label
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
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_ctlCheck_91
        '
        Me._ctlCheck_91.BackColor = System.Drawing.Color.White
        Me._ctlCheck_91.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_91.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_91, CType(91, Short))
        Me._ctlCheck_91.Location = New System.Drawing.Point(93, 925)
        Me._ctlCheck_91.Name = "_ctlCheck_91"
        Me._ctlCheck_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_91.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_91.TabIndex = 823
        Me._ctlCheck_91.UseVisualStyleBackColor = False
        '
        '_ctlCheck_92
        '
        Me._ctlCheck_92.BackColor = System.Drawing.Color.White
        Me._ctlCheck_92.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_92.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_92, CType(92, Short))
        Me._ctlCheck_92.Location = New System.Drawing.Point(59, 925)
        Me._ctlCheck_92.Name = "_ctlCheck_92"
        Me._ctlCheck_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_92.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_92.TabIndex = 822
        Me._ctlCheck_92.UseVisualStyleBackColor = False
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
        Me._TextBox_1.Location = New System.Drawing.Point(665, 28)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_1.TabIndex = 608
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
        Me._TextBox_2.Location = New System.Drawing.Point(8, 61)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_2.TabIndex = 609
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
        Me._TextBox_3.Location = New System.Drawing.Point(310, 61)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_3.TabIndex = 610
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
        Me._TextBox_4.Location = New System.Drawing.Point(8, 76)
        Me._TextBox_4.MaxLength = 0
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_4.TabIndex = 611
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
        Me._TextBox_5.Location = New System.Drawing.Point(310, 76)
        Me._TextBox_5.MaxLength = 0
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_5.TabIndex = 612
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
        Me._TextBox_6.Location = New System.Drawing.Point(608, 76)
        Me._TextBox_6.MaxLength = 0
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(87, 13)
        Me._TextBox_6.TabIndex = 613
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
        Me._TextBox_7.Location = New System.Drawing.Point(709, 76)
        Me._TextBox_7.MaxLength = 0
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(58, 13)
        Me._TextBox_7.TabIndex = 614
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
        Me._TextBox_8.TabIndex = 615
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
        Me._TextBox_9.Location = New System.Drawing.Point(310, 92)
        Me._TextBox_9.MaxLength = 0
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_9.TabIndex = 616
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
        Me._TextBox_10.Location = New System.Drawing.Point(8, 109)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_10.TabIndex = 617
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
        Me._TextBox_11.Location = New System.Drawing.Point(310, 109)
        Me._TextBox_11.MaxLength = 0
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_11.Size = New System.Drawing.Size(288, 13)
        Me._TextBox_11.TabIndex = 618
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
        Me._TextBox_12.Location = New System.Drawing.Point(608, 109)
        Me._TextBox_12.MaxLength = 0
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_12.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_12.TabIndex = 619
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
        Me._TextBox_13.Location = New System.Drawing.Point(397, 124)
        Me._TextBox_13.MaxLength = 0
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_13.TabIndex = 620
        '
        '_ctlCheck_1
        '
        Me._ctlCheck_1.BackColor = System.Drawing.Color.White
        Me._ctlCheck_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_1, CType(1, Short))
        Me._ctlCheck_1.Location = New System.Drawing.Point(720, 124)
        Me._ctlCheck_1.Name = "_ctlCheck_1"
        Me._ctlCheck_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_1.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_1.TabIndex = 621
        Me._ctlCheck_1.UseVisualStyleBackColor = False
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
        Me._TextBox_14.Location = New System.Drawing.Point(37, 140)
        Me._TextBox_14.MaxLength = 0
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_14.Size = New System.Drawing.Size(116, 13)
        Me._TextBox_14.TabIndex = 622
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
        Me._TextBox_15.Location = New System.Drawing.Point(200, 140)
        Me._TextBox_15.MaxLength = 0
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_15.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_15.TabIndex = 623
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
        Me._TextBox_16.Location = New System.Drawing.Point(310, 140)
        Me._TextBox_16.MaxLength = 0
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_16.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_16.TabIndex = 624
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
        Me._TextBox_17.Location = New System.Drawing.Point(358, 140)
        Me._TextBox_17.MaxLength = 0
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_17.Size = New System.Drawing.Size(202, 13)
        Me._TextBox_17.TabIndex = 625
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
        Me._TextBox_18.Location = New System.Drawing.Point(569, 140)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_18.TabIndex = 626
        '
        '_ctlCheck_2
        '
        Me._ctlCheck_2.BackColor = System.Drawing.Color.White
        Me._ctlCheck_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_2, CType(2, Short))
        Me._ctlCheck_2.Location = New System.Drawing.Point(720, 141)
        Me._ctlCheck_2.Name = "_ctlCheck_2"
        Me._ctlCheck_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_2.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_2.TabIndex = 627
        Me._ctlCheck_2.UseVisualStyleBackColor = False
        '
        '_TextBox_19
        '
        Me._TextBox_19.AcceptsReturn = True
        Me._TextBox_19.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_19, CType(19, Short))
        Me._TextBox_19.Location = New System.Drawing.Point(99, 157)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(202, 13)
        Me._TextBox_19.TabIndex = 628
        '
        '_ctlCheck_3
        '
        Me._ctlCheck_3.BackColor = System.Drawing.Color.White
        Me._ctlCheck_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_3, CType(3, Short))
        Me._ctlCheck_3.Location = New System.Drawing.Point(720, 157)
        Me._ctlCheck_3.Name = "_ctlCheck_3"
        Me._ctlCheck_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_3.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_3.TabIndex = 629
        Me._ctlCheck_3.UseVisualStyleBackColor = False
        '
        '_TextBox_20
        '
        Me._TextBox_20.AcceptsReturn = True
        Me._TextBox_20.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_20, CType(20, Short))
        Me._TextBox_20.Location = New System.Drawing.Point(310, 172)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_20.TabIndex = 630
        '
        '_TextBox_21
        '
        Me._TextBox_21.AcceptsReturn = True
        Me._TextBox_21.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_21, CType(21, Short))
        Me._TextBox_21.Location = New System.Drawing.Point(416, 172)
        Me._TextBox_21.MaxLength = 0
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_21.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_21.TabIndex = 631
        '
        '_TextBox_22
        '
        Me._TextBox_22.AcceptsReturn = True
        Me._TextBox_22.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_22, CType(22, Short))
        Me._TextBox_22.Location = New System.Drawing.Point(521, 172)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(192, 13)
        Me._TextBox_22.TabIndex = 632
        '
        '_ctlCheck_4
        '
        Me._ctlCheck_4.BackColor = System.Drawing.Color.White
        Me._ctlCheck_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlCheck_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._ctlCheck_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlCheck_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._ctlCheck_4, CType(4, Short))
        Me._ctlCheck_4.Location = New System.Drawing.Point(720, 172)
        Me._ctlCheck_4.Name = "_ctlCheck_4"
        Me._ctlCheck_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlCheck_4.Size = New System.Drawing.Size(13, 13)
        Me._ctlCheck_4.TabIndex = 633
        Me._ctlCheck_4.UseVisualStyleBackColor = False
        '
        '_TextBox_23
        '
        Me._TextBox_23.AcceptsReturn = True
        Me._TextBox_23.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_23, CType(23, Short))
        Me._TextBox_23.Location = New System.Drawing.Point(8, 220)
        Me._TextBox_23.MaxLength = 0
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_23.Size = New System.Drawing.Size(336, 13)
        Me._TextBox_23.TabIndex = 634
        '
        '_TextBox_24
        '
        Me._TextBox_24.AcceptsReturn = True
        Me._TextBox_24.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_24, CType(24, Short))
        Me._TextBox_24.Location = New System.Drawing.Point(392, 220)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_24.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_24.TabIndex = 635
        '
        '_TextBox_25
        '
        Me._TextBox_25.AcceptsReturn = True
        Me._TextBox_25.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_25, CType(25, Short))
        Me._TextBox_25.Location = New System.Drawing.Point(8, 236)
        Me._TextBox_25.MaxLength = 0
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_25.Size = New System.Drawing.Size(336, 13)
        Me._TextBox_25.TabIndex = 636
        '
        '_TextBox_26
        '
        Me._TextBox_26.AcceptsReturn = True
        Me._TextBox_26.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_26, CType(26, Short))
        Me._TextBox_26.Location = New System.Drawing.Point(392, 236)
        Me._TextBox_26.MaxLength = 0
        Me._TextBox_26.Name = "_TextBox_26"
        Me._TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_26.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_26.TabIndex = 637
        '
        '_TextBox_27
        '
        Me._TextBox_27.AcceptsReturn = True
        Me._TextBox_27.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_27, CType(27, Short))
        Me._TextBox_27.Location = New System.Drawing.Point(353, 244)
        Me._TextBox_27.MaxLength = 0
        Me._TextBox_27.Name = "_TextBox_27"
        Me._TextBox_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_27.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_27.TabIndex = 638
        '
        '_TextBox_28
        '
        Me._TextBox_28.AcceptsReturn = True
        Me._TextBox_28.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_28, CType(28, Short))
        Me._TextBox_28.Location = New System.Drawing.Point(8, 253)
        Me._TextBox_28.MaxLength = 0
        Me._TextBox_28.Name = "_TextBox_28"
        Me._TextBox_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_28.Size = New System.Drawing.Size(336, 13)
        Me._TextBox_28.TabIndex = 639
        '
        '_TextBox_29
        '
        Me._TextBox_29.AcceptsReturn = True
        Me._TextBox_29.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_29, CType(29, Short))
        Me._TextBox_29.Location = New System.Drawing.Point(392, 253)
        Me._TextBox_29.MaxLength = 0
        Me._TextBox_29.Name = "_TextBox_29"
        Me._TextBox_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_29.Size = New System.Drawing.Size(375, 13)
        Me._TextBox_29.TabIndex = 640
        '
        '_TextBox_30
        '
        Me._TextBox_30.AcceptsReturn = True
        Me._TextBox_30.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_30, CType(30, Short))
        Me._TextBox_30.Location = New System.Drawing.Point(195, 284)
        Me._TextBox_30.MaxLength = 0
        Me._TextBox_30.Name = "_TextBox_30"
        Me._TextBox_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_30.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_30.TabIndex = 641
        '
        '_TextBox_31
        '
        Me._TextBox_31.AcceptsReturn = True
        Me._TextBox_31.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_31, CType(31, Short))
        Me._TextBox_31.Location = New System.Drawing.Point(8, 292)
        Me._TextBox_31.MaxLength = 0
        Me._TextBox_31.Name = "_TextBox_31"
        Me._TextBox_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_31.Size = New System.Drawing.Size(173, 13)
        Me._TextBox_31.TabIndex = 642
        '
        '_TextBox_32
        '
        Me._TextBox_32.AcceptsReturn = True
        Me._TextBox_32.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_32, CType(32, Short))
        Me._TextBox_32.Location = New System.Drawing.Point(435, 292)
        Me._TextBox_32.MaxLength = 0
        Me._TextBox_32.Name = "_TextBox_32"
        Me._TextBox_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_32.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_32.TabIndex = 643
        '
        '_TextBox_33
        '
        Me._TextBox_33.AcceptsReturn = True
        Me._TextBox_33.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_33, CType(33, Short))
        Me._TextBox_33.Location = New System.Drawing.Point(473, 292)
        Me._TextBox_33.MaxLength = 0
        Me._TextBox_33.Name = "_TextBox_33"
        Me._TextBox_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_33.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_33.TabIndex = 644
        '
        '_TextBox_34
        '
        Me._TextBox_34.AcceptsReturn = True
        Me._TextBox_34.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_34, CType(34, Short))
        Me._TextBox_34.Location = New System.Drawing.Point(512, 292)
        Me._TextBox_34.MaxLength = 0
        Me._TextBox_34.Name = "_TextBox_34"
        Me._TextBox_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_34.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_34.TabIndex = 645
        '
        '_TextBox_35
        '
        Me._TextBox_35.AcceptsReturn = True
        Me._TextBox_35.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_35, CType(35, Short))
        Me._TextBox_35.Location = New System.Drawing.Point(555, 292)
        Me._TextBox_35.MaxLength = 0
        Me._TextBox_35.Name = "_TextBox_35"
        Me._TextBox_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_35.Size = New System.Drawing.Size(10, 13)
        Me._TextBox_35.TabIndex = 646
        '
        '_TextBox_36
        '
        Me._TextBox_36.AcceptsReturn = True
        Me._TextBox_36.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_36, CType(36, Short))
        Me._TextBox_36.Location = New System.Drawing.Point(579, 292)
        Me._TextBox_36.MaxLength = 0
        Me._TextBox_36.Name = "_TextBox_36"
        Me._TextBox_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_36.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_36.TabIndex = 647
        '
        '_TextBox_37
        '
        Me._TextBox_37.AcceptsReturn = True
        Me._TextBox_37.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_37, CType(37, Short))
        Me._TextBox_37.Location = New System.Drawing.Point(665, 292)
        Me._TextBox_37.MaxLength = 0
        Me._TextBox_37.Name = "_TextBox_37"
        Me._TextBox_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_37.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_37.TabIndex = 648
        '
        '_TextBox_38
        '
        Me._TextBox_38.AcceptsReturn = True
        Me._TextBox_38.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_38, CType(38, Short))
    End Sub
#End Region
End Class
