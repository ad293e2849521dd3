' Designer-held fields for a form built on frmLegacyACORDForm that implements ISignaturedForm,
' holding its panels, buttons, label and tooltip.
Imports Telerik.WinControls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmPropCert
	Inherits frmLegacyACORDForm
    Implements ISignaturedForm

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets Handles clauses bind these controls' events, and assigning a new instance
    ''' moves those handlers to it.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdSign As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents _ctlLabel_313 As System.Windows.Forms.Label

End Class
