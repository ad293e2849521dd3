Partial Friend Class frmLiabCert
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	Public WithEvents _ctlLabel_400 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_401 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_402 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_403 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_404 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_405 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_406 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_407 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_408 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_409 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_410 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_411 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_412 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_413 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_414 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_415 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_416 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_417 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_418 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_419 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_420 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_421 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_422 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_423 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_424 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_425 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_426 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_427 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_428 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_429 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_430 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_432 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_433 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_442 As System.Windows.Forms.Label
	Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents ctlLabel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents ctlLine As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
#End Region
End Class
