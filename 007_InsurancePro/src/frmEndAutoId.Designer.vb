Partial Class frmEndAutoId
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		MDIParent = My.Forms.frmMain
		My.Forms.frmMain.Show()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
            If Not PrintForm1 Is Nothing Then
                PrintForm1.Dispose()
            End If

		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Public WithEvents _TextBox_26 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_25 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_24 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_23 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_22 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_21 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_20 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_19 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_18 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_17 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_16 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_15 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_14 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_13 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_12 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_11 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_10 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_9 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_8 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_5 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_4 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_3 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_0 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_2 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_1 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_6 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_7 As System.Windows.Forms.TextBox
	Public WithEvents _lblText_0 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_9 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_8 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_7 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_6 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_5 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_4 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_3 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_2 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_1 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_0 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_382 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_381 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_380 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_379 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_378 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_377 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_376 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_363 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_362 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_361 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_360 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_359 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_358 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_357 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_356 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_355 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_354 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_353 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_352 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_351 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_350 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_349 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_348 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_347 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_346 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_345 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_344 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_343 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_342 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_341 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_340 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_339 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_338 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_326 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_325 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_324 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_323 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_322 As System.Windows.Forms.Label
#End Region
End Class
