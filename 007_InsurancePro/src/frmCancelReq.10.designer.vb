Partial Class frmCancelReq
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	Public WithEvents _ctlLabel_321 As System.Windows.Forms.Label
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
