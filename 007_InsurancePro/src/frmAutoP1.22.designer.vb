Partial Class frmAutoP1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    Public WithEvents _ctlLabel_540 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_541 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_542 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_543 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_544 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_545 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_546 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_547 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_548 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_549 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_550 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_551 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_552 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_553 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_554 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_555 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_556 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_557 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_558 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_559 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_560 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_561 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_562 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_563 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_564 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_565 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_566 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_567 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_568 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_569 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_570 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_571 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_572 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_573 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_574 As Label
    Public WithEvents _ctlLabel_575 As Label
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
