' Holds the designer-managed controls of a binder form that extends frmLegacyACORDForm and
' implements ISignaturedForm; no behaviour is declared here.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmBinder
    Inherits frmLegacyACORDForm
    Implements ISignaturedForm

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Declared WithEvents so methods can handle its events through Handles clauses.
    ''' </summary>
    Friend WithEvents cmdSign As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents _ctlLabel_338 As System.Windows.Forms.Label
End Class
