Imports Microsoft.VisualBasic.Compatibility
Friend Partial Class frmWorkP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	Public WithEvents _ctlLabel_693 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_694 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_695 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_696 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_697 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_698 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_699 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_700 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_701 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_702 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_703 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_704 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_707 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_708 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_711 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_712 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_713 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_714 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_717 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_718 As System.Windows.Forms.Label
	Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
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
