' Declares the designer-generated part of a partial form that inherits frmLegacyACORDForm and
' implements ISignaturedForm, holding the form's tooltip, panels, labels, text box and buttons as
' fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmLiabCert
	Inherits frmLegacyACORDForm
	Implements ISignaturedForm
#Region "Windows Form Designer generated code "
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents _ctlLine_217 As System.Windows.Forms.Label
	Friend WithEvents _TextBox_63 As System.Windows.Forms.TextBox
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	''' <summary>
	''' WithEvents lets methods declared with Handles clauses receive these buttons' events.
	''' </summary>
	Friend WithEvents cmdSign As System.Windows.Forms.Button
	Friend WithEvents cmdNext As System.Windows.Forms.Button
	Friend WithEvents _ctlLabel_431 As System.Windows.Forms.Label
#End Region

End Class
