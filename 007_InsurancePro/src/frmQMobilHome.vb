' Declares the controls of a Windows Forms window derived from frmLegacyACORDForm: numbered text
' labels, agency labels, a picture box, a panel, save-as, print and exit menu items, and
' VB6-compatibility arrays that group checkboxes, labels and text boxes by integer index. Option
' Strict Off permits late binding and implicit narrowing conversions anywhere in the class, while
' Option Explicit On still requires every variable to be declared. Three private Boolean flags
' keep form-level state beside the controls.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmQMobilHome
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Declaring each control WithEvents lets methods of this class bind to its events through
    ''' Handles clauses, and re-binds them automatically whenever the field is assigned a new
    ''' control instance.
    ''' </summary>
    Friend WithEvents _Label3_22 As System.Windows.Forms.Label
    Friend WithEvents _Label3_21 As System.Windows.Forms.Label
    Friend WithEvents _Label3_20 As System.Windows.Forms.Label
    Friend WithEvents _Label3_19 As System.Windows.Forms.Label
    Friend WithEvents _Label3_8 As System.Windows.Forms.Label
    Friend WithEvents _Label3_18 As System.Windows.Forms.Label
    Friend WithEvents _Label3_17 As System.Windows.Forms.Label
    Friend WithEvents _Label3_14 As System.Windows.Forms.Label
    Friend WithEvents _Label3_13 As System.Windows.Forms.Label
    Friend WithEvents _Label3_12 As System.Windows.Forms.Label
    Friend WithEvents _Label3_11 As System.Windows.Forms.Label
    Friend WithEvents _Label3_10 As System.Windows.Forms.Label
    Friend WithEvents _Label3_9 As System.Windows.Forms.Label
    Friend WithEvents _Label3_1 As System.Windows.Forms.Label
    Friend WithEvents _lblText_0 As System.Windows.Forms.Label
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents _Label3_15 As System.Windows.Forms.Label
    Friend WithEvents _Label2_4 As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_8 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_7 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_6 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_5 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_4 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_3 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_2 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_0 As System.Windows.Forms.Label
    Friend WithEvents _lblAgency_1 As System.Windows.Forms.Label
    Friend WithEvents _Label3_3 As System.Windows.Forms.Label
    Friend WithEvents _Label3_0 As System.Windows.Forms.Label
    Friend WithEvents _Label3_2 As System.Windows.Forms.Label
    Friend WithEvents _Label3_4 As System.Windows.Forms.Label
    Friend WithEvents _Label3_5 As System.Windows.Forms.Label
    Friend WithEvents Frame As System.Windows.Forms.Panel
    ''' <summary>
    ''' A handler attached to one of these arrays receives the event from every member control, and
    ''' the array's GetIndex method tells which index raised it, so one routine can serve a whole
    ''' group.
    ''' </summary>
    Friend WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Friend WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Friend WithEvents lblAgency As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents lblText As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ctlLine As System.Windows.Forms.Label
#End Region

	''' <summary>
	''' Like any .NET Boolean field, each of these three flags starts as False when the form is
	''' constructed, until code sets it.
	''' </summary>
	Private errorOcc As Boolean
	Private bAskNewPolicy As Boolean
    Private bCreatedNewPolicy As Boolean
End Class
