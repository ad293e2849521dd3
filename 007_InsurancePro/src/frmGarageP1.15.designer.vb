Partial Class frmGarageP1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    Public WithEvents _ctlLabel_450 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_451 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_452 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_453 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_454 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_455 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_456 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_457 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_458 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_459 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_460 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_461 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_462 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_463 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_464 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_465 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_466 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_467 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_468 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_469 As System.Windows.Forms.Label
	Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents ctlLabel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents ctlLine As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuP1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuP2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
#End Region
End Class
