' Declares the child controls, menu items and three private Boolean flags of a form that extends
' frmLegacyACORDForm; Option Strict Off permits late binding and implicit narrowing conversions in
' this class.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmQHome
    Inherits InsurancePro.frmLegacyACORDForm

#Region "Windows Form Designer generated code "
	''' <summary>
	''' Container that the Windows Forms designer pattern uses to hold non-visual components.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents _Label3_3 As System.Windows.Forms.Label
	Friend WithEvents _Label3_4 As System.Windows.Forms.Label
	Friend WithEvents _Label3_0 As System.Windows.Forms.Label
	Friend WithEvents _Label3_1 As System.Windows.Forms.Label
	Friend WithEvents _Label3_2 As System.Windows.Forms.Label
	Friend WithEvents Frame As System.Windows.Forms.Panel
	''' <summary>
	''' VB6-compatibility control array, so several check boxes share one variable and are addressed
	''' by index.
	''' </summary>
	Friend WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Friend WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents lblAgency As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents lblText As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Friend WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Friend WithEvents ctlLine As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' Dim at class level makes these fields Private, and each Boolean starts as False until
    ''' assigned.
    ''' </summary>
    Dim errorOcc As Boolean
    Dim bAskNewPolicy As Boolean
    Dim bCreatedNewPolicy As Boolean

End Class
