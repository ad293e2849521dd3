Friend Partial Class frmAutoID
    Inherits InsurancePro.frmLegacyACORDForm

    Public WithEvents _ctlLabel_99 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_100 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_101 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_102 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_103 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_104 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_105 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_106 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_107 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_108 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_109 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_110 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_111 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_112 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_113 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_114 As System.Windows.Forms.Label
    Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents ctlLabel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents ctlLine As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
End Class
