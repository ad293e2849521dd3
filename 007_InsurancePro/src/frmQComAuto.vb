' Declares the designer-held controls of a form derived from frmLegacyACORDForm: five check boxes,
' many fixed labels, three label arrays, and a print menu item on a menu strip, plus three private
' Boolean flags. VB is aliased to Microsoft.VisualBasic, and the Compatibility namespace is
' imported so the VB6-style LabelArray type resolves.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmQComAuto
	Inherits InsurancePro.frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Every control field here is WithEvents, so any method of this class whose Handles clause
    ''' names the field is attached to that control's events when the field is assigned, and
    ''' detached again if the field is reassigned.
    ''' </summary>
    Friend WithEvents _Check_1 As System.Windows.Forms.CheckBox
    Friend WithEvents _Check_2 As System.Windows.Forms.CheckBox
    Friend WithEvents _Check_3 As System.Windows.Forms.CheckBox
    Friend WithEvents _Check_4 As System.Windows.Forms.CheckBox
    Friend WithEvents _Check_5 As System.Windows.Forms.CheckBox
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents _Label3_15 As System.Windows.Forms.Label
    Friend WithEvents _Label3_11 As System.Windows.Forms.Label
    Friend WithEvents _Label3_7 As System.Windows.Forms.Label
    Friend WithEvents _Label3_6 As System.Windows.Forms.Label
    Friend WithEvents _Label3_5 As System.Windows.Forms.Label
    Friend WithEvents _Label3_4 As System.Windows.Forms.Label
    Friend WithEvents _Label3_2 As System.Windows.Forms.Label
    Friend WithEvents _Label3_0 As System.Windows.Forms.Label
    Friend WithEvents _Label3_3 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_1 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_2 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_3 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_4 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_5 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_6 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_7 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_8 As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents _Label2_4 As System.Windows.Forms.Label
    Friend WithEvents _lblText_0 As System.Windows.Forms.Label
    Friend WithEvents _Label3_1 As System.Windows.Forms.Label
    Friend WithEvents _Label3_9 As System.Windows.Forms.Label
    Friend WithEvents _Label3_10 As System.Windows.Forms.Label
    Friend WithEvents _Label3_12 As System.Windows.Forms.Label
    Friend WithEvents _Label3_13 As System.Windows.Forms.Label
    Friend WithEvents _Label3_14 As System.Windows.Forms.Label
    Friend WithEvents _Label3_17 As System.Windows.Forms.Label
    Friend WithEvents _Label3_18 As System.Windows.Forms.Label
    Friend WithEvents _Label3_8 As System.Windows.Forms.Label
    Friend WithEvents _Label3_19 As System.Windows.Forms.Label
    Friend WithEvents _Label3_20 As System.Windows.Forms.Label
    Friend WithEvents _Label3_21 As System.Windows.Forms.Label
    Friend WithEvents _Label3_22 As System.Windows.Forms.Label
    Friend WithEvents _Label3_23 As System.Windows.Forms.Label
    Friend WithEvents _Label3_24 As System.Windows.Forms.Label
    Friend WithEvents _Label3_27 As System.Windows.Forms.Label
    Friend WithEvents _Label3_30 As System.Windows.Forms.Label
    Friend WithEvents _Label3_32 As System.Windows.Forms.Label
    Friend WithEvents _Label3_49 As System.Windows.Forms.Label
    Friend WithEvents _Label3_50 As System.Windows.Forms.Label
    ''' <summary>
    ''' A LabelArray groups labels so that code can reach one by its index through the array instead
    ''' of by its own field name.
    ''' </summary>
    Friend WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents lblText As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Private components As System.ComponentModel.IContainer
#End Region
    ''' <summary>
    ''' Private to this form and its partial parts; starts as False until code in the class sets it.
    ''' </summary>
    Private errorOcc As Boolean
    ''' <summary>
    ''' In VB.NET a single As clause types every name in the list, so both flags are Boolean and
    ''' start as False. Dim at class level makes them Private.
    ''' </summary>
    Dim bAskNewPolicy, bCreatedNewPolicy As Boolean
End Class
