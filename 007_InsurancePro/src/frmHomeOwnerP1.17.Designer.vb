Partial Friend Class frmHomeOwnerP1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    Public WithEvents _ctlLabel_585 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_586 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_587 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_588 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_589 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_590 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_591 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_592 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_593 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_594 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_595 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_596 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_597 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_598 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_599 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_600 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_601 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_602 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_603 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_604 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_605 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_606 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_607 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_608 As System.Windows.Forms.Label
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
