' Declares the designer-managed fields of a partial form built on frmLegacyACORDForm: a tooltip, a
' print component and a set of labels.
Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmEndAutoId
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' PowerPacks PrintForm prints the form's visible surface, and WithEvents lets its events be
    ''' handled with Handles clauses.
    ''' </summary>
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    ''' <summary>
    ''' These labels are declared WithEvents, so renaming one breaks any Handles clause that names
    ''' it.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
#End Region 
End Class
