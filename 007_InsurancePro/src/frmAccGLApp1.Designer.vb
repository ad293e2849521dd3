<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccGLApp1
	Inherits InsurancePro.frmLegacyACORDForm
	
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
