' Declares the controls and per-instance state of a form that builds on frmLegacyACORDForm, and
' marks the class as Windows Forms Designer-managed so the designer can regenerate these
' declarations. Individual labels sit beside VB6-compatible LabelArray groups, a menu strip
' carries a print item, and three Boolean flags hold state for this form instance.
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports INSUREDLib.CINSUREDData
Imports INSUREDLib.CINSURED
Imports InsuranceGeneral.Generic
Imports InsurancePro.DO001Renderer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmQComm
    Inherits frmLegacyACORDForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declared Public, unlike the Friend controls, so code outside the assembly can also reach
    ''' this tooltip provider.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The numeric suffixes on these label names are not contiguous (no 8 to 13, 17, 18 or 21 to
    ''' 25), so code that loops over them by building names from a number would hit missing entries.
    ''' </summary>
    Friend WithEvents _Label3_31 As System.Windows.Forms.Label
    Friend WithEvents _Label3_30 As System.Windows.Forms.Label
    Friend WithEvents _Label3_29 As System.Windows.Forms.Label
    Friend WithEvents _Label3_28 As System.Windows.Forms.Label
    Friend WithEvents _Label3_27 As System.Windows.Forms.Label
    Friend WithEvents _Label3_26 As System.Windows.Forms.Label
    Friend WithEvents _Label3_20 As System.Windows.Forms.Label
    Friend WithEvents _Label3_19 As System.Windows.Forms.Label
    Friend WithEvents _Label3_16 As System.Windows.Forms.Label
    Friend WithEvents _Label3_15 As System.Windows.Forms.Label
    Friend WithEvents _Label3_14 As System.Windows.Forms.Label
    Friend WithEvents _Label3_7 As System.Windows.Forms.Label
    Friend WithEvents _Label3_6 As System.Windows.Forms.Label
    Friend WithEvents _Label3_5 As System.Windows.Forms.Label
    Friend WithEvents _lblText_0 As System.Windows.Forms.Label
    Friend WithEvents _Label3_51 As System.Windows.Forms.Label
    Friend WithEvents _Label3_49 As System.Windows.Forms.Label
    Friend WithEvents _Label3_48 As System.Windows.Forms.Label
    Friend WithEvents _Label3_47 As System.Windows.Forms.Label
    Friend WithEvents _Label3_46 As System.Windows.Forms.Label
    Friend WithEvents _Label3_45 As System.Windows.Forms.Label
    Friend WithEvents _Label3_44 As System.Windows.Forms.Label
    Friend WithEvents _Label3_43 As System.Windows.Forms.Label
    Friend WithEvents _Label3_42 As System.Windows.Forms.Label
    Friend WithEvents _Label3_41 As System.Windows.Forms.Label
    Friend WithEvents _Label3_40 As System.Windows.Forms.Label
    Friend WithEvents _Label3_39 As System.Windows.Forms.Label
    Friend WithEvents _Label3_38 As System.Windows.Forms.Label
    Friend WithEvents _Label3_37 As System.Windows.Forms.Label
    Friend WithEvents _Label3_50 As System.Windows.Forms.Label
    Friend WithEvents _Label2_4 As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_8 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_7 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_6 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_5 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_4 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_3 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_2 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_1 As System.Windows.Forms.Label
    Friend WithEvents _Label3_3 As System.Windows.Forms.Label
    Friend WithEvents _Label3_4 As System.Windows.Forms.Label
    Friend WithEvents _Label3_0 As System.Windows.Forms.Label
    Friend WithEvents _Label3_1 As System.Windows.Forms.Label
    Friend WithEvents _Label3_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' A LabelArray groups labels so they can be reached by index and so a single handler can serve
    ''' all of them, with the index telling which label raised the event. WithEvents lets Handles
    ''' clauses bind to that shared event.
    ''' </summary>
    Friend WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents lblText As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    ''' <summary>
    ''' WithEvents lets a handler bind to this item's Click through a Handles clause, without
    ''' calling AddHandler at run time.
    ''' </summary>
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MenuStrip

    ''' <summary>
    ''' At class level, Dim makes these fields Private. Each new form instance starts with them
    ''' False, and nothing is carried over between instances.
    ''' </summary>
    Dim errorOcc As Boolean
    Dim bAskNewPolicy As Boolean
    Dim bCreatedNewPolicy As Boolean

End Class
