Partial Class frmBinder
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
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
	Public WithEvents _ctlLabel_126 As System.Windows.Forms.Label
	Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents ctlLabel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents ctlLine As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
#End Region
End Class
