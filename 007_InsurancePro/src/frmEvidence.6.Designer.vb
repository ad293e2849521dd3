Partial Class frmEvidence
    Inherits InsurancePro.frmLegacyACORDForm
	Public WithEvents _ctlLabel_206 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_207 As System.Windows.Forms.Label
	Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents ctlLabel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents ctlLine As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As MenuStrip
End Class
