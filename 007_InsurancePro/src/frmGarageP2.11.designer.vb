Partial Class frmGarageP2
    Inherits InsurancePro.frmLegacyACORDForm

    Public WithEvents mnuP1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuP2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
End Class
