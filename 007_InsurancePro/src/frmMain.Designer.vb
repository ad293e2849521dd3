Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Public WithEvents mnuUsers As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOnline As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelpContents As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuQuest As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSugg As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuRemoteLogin As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuhelpbar As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuRegister As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelpBar0 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuhelp As System.Windows.Forms.ToolStripMenuItem
End Class
