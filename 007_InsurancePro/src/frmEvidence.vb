' Declares the designer-held control fields of a partial form deriving from frmLegacyACORDForm and
' implementing ISignaturedForm, with Option Strict Off permitting late binding and implicit
' narrowing conversions.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmEvidence
    Inherits frmLegacyACORDForm
    Implements ISignaturedForm

#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents _ctlLabel_431 As System.Windows.Forms.Label
    Friend WithEvents cmdSign As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
#End Region

End Class
