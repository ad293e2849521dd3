Partial Class frmDwellingP1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me._ctlLabel_295 = New System.Windows.Forms.Label()
        Me._ctlLabel_296 = New System.Windows.Forms.Label()
        Me._ctlLabel_297 = New System.Windows.Forms.Label()
        Me._ctlLabel_298 = New System.Windows.Forms.Label()
        Me._ctlLabel_299 = New System.Windows.Forms.Label()
        Me._ctlLabel_300 = New System.Windows.Forms.Label()
        Me._ctlLabel_301 = New System.Windows.Forms.Label()
        Me._ctlLabel_302 = New System.Windows.Forms.Label()
        Me._ctlLabel_303 = New System.Windows.Forms.Label()
        Me._ctlLabel_304 = New System.Windows.Forms.Label()
        Me._ctlLabel_305 = New System.Windows.Forms.Label()
        Me._ctlLabel_306 = New System.Windows.Forms.Label()
        Me._ctlLabel_307 = New System.Windows.Forms.Label()
        Me._ctlLabel_308 = New System.Windows.Forms.Label()
        Me._ctlLabel_309 = New System.Windows.Forms.Label()
        Me._ctlLabel_310 = New System.Windows.Forms.Label()
        Me._ctlLabel_311 = New System.Windows.Forms.Label()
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
        Me._ctlLabel_493 = New System.Windows.Forms.Label()
        Me._ctlLabel_494 = New System.Windows.Forms.Label()
        Me._ctlLabel_495 = New System.Windows.Forms.Label()
        Me._ctlLabel_496 = New System.Windows.Forms.Label()
        Me._ctlLabel_497 = New System.Windows.Forms.Label()
        Me._ctlLabel_498 = New System.Windows.Forms.Label()
        Me._ctlLabel_499 = New System.Windows.Forms.Label()
        Me._ctlLabel_500 = New System.Windows.Forms.Label()
        Me._ctlLabel_501 = New System.Windows.Forms.Label()
        Me._ctlLabel_502 = New System.Windows.Forms.Label()
        Me._ctlLabel_503 = New System.Windows.Forms.Label()
        Me._ctlLabel_504 = New System.Windows.Forms.Label()
        Me._ctlLabel_505 = New System.Windows.Forms.Label()
        Me._ctlLabel_506 = New System.Windows.Forms.Label()
        Me._ctlLabel_507 = New System.Windows.Forms.Label()
        Me._ctlLabel_508 = New System.Windows.Forms.Label()
        Me._ctlLabel_509 = New System.Windows.Forms.Label()
        Me._ctlLabel_510 = New System.Windows.Forms.Label()
        Me._ctlLabel_511 = New System.Windows.Forms.Label()
        Me._ctlLabel_512 = New System.Windows.Forms.Label()
        Me._ctlLabel_513 = New System.Windows.Forms.Label()
        Me._ctlLabel_514 = New System.Windows.Forms.Label()
        Me._ctlLabel_515 = New System.Windows.Forms.Label()
        Me._ctlLabel_516 = New System.Windows.Forms.Label()
        Me._ctlLabel_517 = New System.Windows.Forms.Label()
        Me._ctlLabel_518 = New System.Windows.Forms.Label()
        Me._ctlLabel_519 = New System.Windows.Forms.Label()
        Me._ctlLabel_520 = New System.Windows.Forms.Label()
        Me._ctlLabel_521 = New System.Windows.Forms.Label()
        Me._ctlLabel_522 = New System.Windows.Forms.Label()
        Me._ctlLabel_523 = New System.Windows.Forms.Label()
        Me._ctlLabel_524 = New System.Windows.Forms.Label()
        Me._ctlLabel_525 = New System.Windows.Forms.Label()
        Me._ctlLabel_526 = New System.Windows.Forms.Label()
        Me._ctlLabel_527 = New System.Windows.Forms.Label()
        Me._ctlLabel_528 = New System.Windows.Forms.Label()
        Me._ctlLabel_529 = New System.Windows.Forms.Label()
        Me._ctlLabel_530 = New System.Windows.Forms.Label()
        Me._ctlLabel_531 = New System.Windows.Forms.Label()
        Me._ctlLabel_532 = New System.Windows.Forms.Label()
        Me._ctlLabel_533 = New System.Windows.Forms.Label()
        Me._ctlLabel_534 = New System.Windows.Forms.Label()
        Me._ctlLabel_535 = New System.Windows.Forms.Label()
        Me._ctlLabel_536 = New System.Windows.Forms.Label()
        Me._ctlLabel_537 = New System.Windows.Forms.Label()
        Me._ctlLabel_538 = New System.Windows.Forms.Label()
        Me._ctlLabel_539 = New System.Windows.Forms.Label()
        Me._ctlLabel_540 = New System.Windows.Forms.Label()
        Me._ctlLabel_541 = New System.Windows.Forms.Label()
        Me._ctlLabel_542 = New System.Windows.Forms.Label()
        Me._ctlLabel_543 = New System.Windows.Forms.Label()
        Me._ctlLabel_544 = New System.Windows.Forms.Label()
        Me._ctlLabel_545 = New System.Windows.Forms.Label()
        Me._ctlLabel_546 = New System.Windows.Forms.Label()
        Me._ctlLabel_547 = New System.Windows.Forms.Label()
        Me._ctlLabel_548 = New System.Windows.Forms.Label()
        Me._ctlLabel_549 = New System.Windows.Forms.Label()
        Me._ctlLabel_550 = New System.Windows.Forms.Label()
        Me._ctlLabel_551 = New System.Windows.Forms.Label()
        Me._ctlLabel_552 = New System.Windows.Forms.Label()
        Me._ctlLabel_553 = New System.Windows.Forms.Label()
        Me._ctlLabel_554 = New System.Windows.Forms.Label()
        Me._ctlLabel_555 = New System.Windows.Forms.Label()
        Me._ctlLabel_556 = New System.Windows.Forms.Label()
        Me._ctlLabel_557 = New System.Windows.Forms.Label()
        Me._ctlLabel_558 = New System.Windows.Forms.Label()
        Me._ctlLabel_559 = New System.Windows.Forms.Label()
        Me._ctlLabel_560 = New System.Windows.Forms.Label()
        Me._ctlLabel_561 = New System.Windows.Forms.Label()
        Me._ctlLabel_562 = New System.Windows.Forms.Label()
        Me._ctlLabel_563 = New System.Windows.Forms.Label()
        Me._ctlLabel_564 = New System.Windows.Forms.Label()
        Me._ctlLabel_565 = New System.Windows.Forms.Label()
        Me._ctlLabel_566 = New System.Windows.Forms.Label()
        Me._ctlLabel_567 = New System.Windows.Forms.Label()
        Me._ctlLabel_568 = New System.Windows.Forms.Label()
        Me._ctlLabel_569 = New System.Windows.Forms.Label()
        Me._ctlLabel_570 = New System.Windows.Forms.Label()
        Me._ctlLabel_571 = New System.Windows.Forms.Label()
        Me._ctlLabel_572 = New System.Windows.Forms.Label()
        Me._ctlLabel_573 = New System.Windows.Forms.Label()
        Me._ctlLabel_574 = New System.Windows.Forms.Label()
        Me._ctlLabel_576 = New System.Windows.Forms.Label()
        Me._ctlLabel_577 = New System.Windows.Forms.Label()
        Me._ctlLabel_578 = New System.Windows.Forms.Label()
        Me._ctlLabel_579 = New System.Windows.Forms.Label()
        Me._ctlLabel_580 = New System.Windows.Forms.Label()
        Me._ctlLabel_581 = New System.Windows.Forms.Label()
        Me._ctlLabel_582 = New System.Windows.Forms.Label()
        Me._ctlLabel_583 = New System.Windows.Forms.Label()
        Me._ctlLabel_584 = New System.Windows.Forms.Label()
        Me._ctlLabel_585 = New System.Windows.Forms.Label()
        Me._ctlLabel_586 = New System.Windows.Forms.Label()
        Me._ctlLabel_587 = New System.Windows.Forms.Label()
        Me._ctlLabel_588 = New System.Windows.Forms.Label()
        Me._ctlLabel_589 = New System.Windows.Forms.Label()
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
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
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_Check_1
        '
        Me._Check_1.BackColor = System.Drawing.Color.White
        Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_1, CType(1, Short))
        Me._Check_1.Location = New System.Drawing.Point(592, -11)
        Me._Check_1.Name = "_Check_1"
        Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_1.Size = New System.Drawing.Size(13, 13)
        Me._Check_1.TabIndex = 244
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
        Me._Check_2.Location = New System.Drawing.Point(618, -11)
        Me._Check_2.Name = "_Check_2"
        Me._Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_2.Size = New System.Drawing.Size(13, 13)
        Me._Check_2.TabIndex = 245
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
        Me._Check_3.Location = New System.Drawing.Point(622, -11)
        Me._Check_3.Name = "_Check_3"
        Me._Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_3.Size = New System.Drawing.Size(13, 13)
        Me._Check_3.TabIndex = 246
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
        Me._Check_4.Location = New System.Drawing.Point(651, -11)
        Me._Check_4.Name = "_Check_4"
        Me._Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_4.Size = New System.Drawing.Size(13, 13)
        Me._Check_4.TabIndex = 247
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
        Me._Check_5.Location = New System.Drawing.Point(663, -11)
        Me._Check_5.Name = "_Check_5"
        Me._Check_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_5.Size = New System.Drawing.Size(13, 13)
        Me._Check_5.TabIndex = 248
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
        Me._Check_6.Location = New System.Drawing.Point(705, -11)
        Me._Check_6.Name = "_Check_6"
        Me._Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_6.Size = New System.Drawing.Size(13, 13)
        Me._Check_6.TabIndex = 249
        Me._Check_6.UseVisualStyleBackColor = False
        Me._Check_6.Visible = False
        '
        '_Check_7
        '
        Me._Check_7.BackColor = System.Drawing.Color.White
        Me._Check_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_7, CType(7, Short))
        Me._Check_7.Location = New System.Drawing.Point(135, -57)
        Me._Check_7.Name = "_Check_7"
        Me._Check_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_7.Size = New System.Drawing.Size(13, 13)
        Me._Check_7.TabIndex = 365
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
        Me._Check_8.Location = New System.Drawing.Point(184, -57)
        Me._Check_8.Name = "_Check_8"
        Me._Check_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_8.Size = New System.Drawing.Size(13, 13)
        Me._Check_8.TabIndex = 366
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
        Me._Check_9.Location = New System.Drawing.Point(279, -56)
        Me._Check_9.Name = "_Check_9"
        Me._Check_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_9.Size = New System.Drawing.Size(13, 13)
        Me._Check_9.TabIndex = 367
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
        Me._Check_10.Location = New System.Drawing.Point(308, -56)
        Me._Check_10.Name = "_Check_10"
        Me._Check_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_10.Size = New System.Drawing.Size(13, 13)
        Me._Check_10.TabIndex = 368
        Me._Check_10.UseVisualStyleBackColor = False
        Me._Check_10.Visible = False
        '
        '_Check_11
        '
        Me._Check_11.BackColor = System.Drawing.Color.White
        Me._Check_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_11, CType(11, Short))
        Me._Check_11.Location = New System.Drawing.Point(417, -6)
        Me._Check_11.Name = "_Check_11"
        Me._Check_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_11.Size = New System.Drawing.Size(13, 13)
        Me._Check_11.TabIndex = 413
        Me._Check_11.UseVisualStyleBackColor = False
        Me._Check_11.Visible = False
        '
        '_Check_12
        '
        Me._Check_12.BackColor = System.Drawing.Color.White
        Me._Check_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_12, CType(12, Short))
        Me._Check_12.Location = New System.Drawing.Point(472, -6)
        Me._Check_12.Name = "_Check_12"
        Me._Check_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_12.Size = New System.Drawing.Size(13, 13)
        Me._Check_12.TabIndex = 414
        Me._Check_12.UseVisualStyleBackColor = False
        Me._Check_12.Visible = False
        '
        '_Check_13
        '
        Me._Check_13.BackColor = System.Drawing.Color.White
        Me._Check_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_13, CType(13, Short))
        Me._Check_13.Location = New System.Drawing.Point(123, -10)
        Me._Check_13.Name = "_Check_13"
        Me._Check_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_13.Size = New System.Drawing.Size(13, 13)
        Me._Check_13.TabIndex = 425
        Me._Check_13.UseVisualStyleBackColor = False
        Me._Check_13.Visible = False
        '
        '_Check_14
        '
        Me._Check_14.BackColor = System.Drawing.Color.White
        Me._Check_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_14, CType(14, Short))
        Me._Check_14.Location = New System.Drawing.Point(175, -10)
        Me._Check_14.Name = "_Check_14"
        Me._Check_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_14.Size = New System.Drawing.Size(13, 13)
        Me._Check_14.TabIndex = 426
        Me._Check_14.UseVisualStyleBackColor = False
        Me._Check_14.Visible = False
        '
        '_Check_15
        '
        Me._Check_15.BackColor = System.Drawing.Color.White
        Me._Check_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_15, CType(15, Short))
        Me._Check_15.Location = New System.Drawing.Point(205, -10)
        Me._Check_15.Name = "_Check_15"
        Me._Check_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_15.Size = New System.Drawing.Size(13, 13)
        Me._Check_15.TabIndex = 427
        Me._Check_15.UseVisualStyleBackColor = False
        Me._Check_15.Visible = False
        '
        '_Check_16
        '
        Me._Check_16.BackColor = System.Drawing.Color.White
        Me._Check_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_16, CType(16, Short))
        Me._Check_16.Location = New System.Drawing.Point(258, -10)
        Me._Check_16.Name = "_Check_16"
        Me._Check_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_16.Size = New System.Drawing.Size(13, 13)
        Me._Check_16.TabIndex = 428
        Me._Check_16.UseVisualStyleBackColor = False
        Me._Check_16.Visible = False
        '
        '_Check_17
        '
        Me._Check_17.BackColor = System.Drawing.Color.White
        Me._Check_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_17, CType(17, Short))
        Me._Check_17.Location = New System.Drawing.Point(281, -10)
        Me._Check_17.Name = "_Check_17"
        Me._Check_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_17.Size = New System.Drawing.Size(13, 13)
        Me._Check_17.TabIndex = 429
        Me._Check_17.UseVisualStyleBackColor = False
        Me._Check_17.Visible = False
        '
        '_Check_18
        '
        Me._Check_18.BackColor = System.Drawing.Color.White
        Me._Check_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_18, CType(18, Short))
        Me._Check_18.Location = New System.Drawing.Point(536, 898)
        Me._Check_18.Name = "_Check_18"
        Me._Check_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_18.Size = New System.Drawing.Size(13, 13)
        Me._Check_18.TabIndex = 536
        Me._Check_18.UseVisualStyleBackColor = False
        '
        '_Check_19
        '
        Me._Check_19.BackColor = System.Drawing.Color.White
        Me._Check_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_19, CType(19, Short))
        Me._Check_19.Location = New System.Drawing.Point(560, 898)
        Me._Check_19.Name = "_Check_19"
        Me._Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_19.Size = New System.Drawing.Size(13, 13)
        Me._Check_19.TabIndex = 537
        Me._Check_19.UseVisualStyleBackColor = False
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
        Me._TextBox_1.Location = New System.Drawing.Point(663, 23)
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
        Me._TextBox_2.Location = New System.Drawing.Point(6, 55)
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
        Me._TextBox_3.Location = New System.Drawing.Point(308, 55)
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
        Me._TextBox_4.Location = New System.Drawing.Point(6, 71)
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
        Me._TextBox_5.Location = New System.Drawing.Point(308, 71)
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
        Me._TextBox_6.Location = New System.Drawing.Point(606, 71)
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
        Me._TextBox_7.Location = New System.Drawing.Point(707, 71)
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
        Me._TextBox_8.Location = New System.Drawing.Point(6, 88)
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
        Me._TextBox_9.Location = New System.Drawing.Point(308, 88)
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
        Me._TextBox_10.Location = New System.Drawing.Point(6, 103)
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
        Me._TextBox_11.Location = New System.Drawing.Point(308, 103)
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
        Me._TextBox_12.Location = New System.Drawing.Point(606, 103)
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
        Me._TextBox_13.Location = New System.Drawing.Point(395, 119)
        Me._TextBox_13.MaxLength = 0
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(164, 13)
        Me._TextBox_13.TabIndex = 620
        '
        '_Check_20
        '
        Me._Check_20.BackColor = System.Drawing.Color.White
        Me._Check_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_20, CType(20, Short))
        Me._Check_20.Location = New System.Drawing.Point(718, 120)
        Me._Check_20.Name = "_Check_20"
        Me._Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_20.Size = New System.Drawing.Size(13, 13)
        Me._Check_20.TabIndex = 621
        Me._Check_20.UseVisualStyleBackColor = False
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
        Me._TextBox_14.Location = New System.Drawing.Point(35, 136)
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
        Me._TextBox_15.Location = New System.Drawing.Point(198, 136)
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
        Me._TextBox_16.Location = New System.Drawing.Point(308, 136)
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
        Me._TextBox_17.Location = New System.Drawing.Point(356, 136)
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
        Me._TextBox_18.Location = New System.Drawing.Point(567, 136)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(144, 13)
        Me._TextBox_18.TabIndex = 626
        '
        '_Check_21
        '
        Me._Check_21.BackColor = System.Drawing.Color.White
        Me._Check_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_21, CType(21, Short))
        Me._Check_21.Location = New System.Drawing.Point(718, 136)
        Me._Check_21.Name = "_Check_21"
        Me._Check_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_21.Size = New System.Drawing.Size(13, 13)
        Me._Check_21.TabIndex = 627
        Me._Check_21.UseVisualStyleBackColor = False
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
        Me._TextBox_19.Location = New System.Drawing.Point(104, 151)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(195, 13)
        Me._TextBox_19.TabIndex = 628
        '
        '_Check_22
        '
        Me._Check_22.BackColor = System.Drawing.Color.White
        Me._Check_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_22, CType(22, Short))
        Me._Check_22.Location = New System.Drawing.Point(718, 151)
        Me._Check_22.Name = "_Check_22"
        Me._Check_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_22.Size = New System.Drawing.Size(13, 13)
        Me._Check_22.TabIndex = 629
        Me._Check_22.UseVisualStyleBackColor = False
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
        Me._TextBox_20.Location = New System.Drawing.Point(308, 167)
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
        Me._TextBox_21.Location = New System.Drawing.Point(414, 167)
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
        Me._TextBox_22.Location = New System.Drawing.Point(519, 167)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(192, 13)
        Me._TextBox_22.TabIndex = 632
        '
        '_Check_23
        '
        Me._Check_23.BackColor = System.Drawing.Color.White
        Me._Check_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_23, CType(23, Short))
        Me._Check_23.Location = New System.Drawing.Point(718, 168)
        Me._Check_23.Name = "_Check_23"
        Me._Check_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_23.Size = New System.Drawing.Size(13, 13)
        Me._Check_23.TabIndex = 633
        Me._Check_23.UseVisualStyleBackColor = False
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
        Me._TextBox_23.Location = New System.Drawing.Point(6, 215)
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
        Me._TextBox_24.Location = New System.Drawing.Point(390, 215)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
    End Sub
#End Region
End Class
