' Declares 78 public Label fields on the partial form class frmGLClaim, which derives from
' frmLegacyACORDForm; the fields are numbered consecutively from _ctlLabel_322 to _ctlLabel_399,
' with no gaps or repeats.
Partial Friend Class frmGLClaim
	Inherits InsurancePro.frmLegacyACORDForm
	''' <summary>
	''' Each field here is declared WithEvents. A method in this class can therefore handle a
	''' label's events with a Handles clause that names the field, and assigning a new Label to the
	''' field moves those handlers to the new control. Each field holds Nothing until a Label is
	''' assigned, so touching a member before that raises a NullReferenceException. Because the
	''' fields are Public, code outside the form can read and replace them, not only the class
	''' itself.
	''' </summary>
	Public WithEvents _ctlLabel_322 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_323 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_324 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_325 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_326 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_327 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_328 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_329 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_330 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_331 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_332 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_333 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_334 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_335 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_336 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_337 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_338 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_339 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_340 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_341 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_342 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_343 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_344 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_345 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_346 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_347 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_348 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_349 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_350 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_351 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_352 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_353 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_354 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_355 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_356 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_357 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_358 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_359 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_360 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_361 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_362 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_363 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_364 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_365 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_366 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_367 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_368 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_369 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_370 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_371 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_372 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_373 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_374 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_375 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_376 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_377 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_378 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_379 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_380 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_381 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_382 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_383 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_384 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_385 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_386 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_387 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_388 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_389 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_390 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_391 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_392 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_393 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_394 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_395 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_396 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_397 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_398 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_399 As System.Windows.Forms.Label
End Class
