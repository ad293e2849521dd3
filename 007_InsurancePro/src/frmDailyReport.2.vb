' Holds the designer-side half of the daily report form: the fields for its controls, the
' constructor and Dispose. The constructor builds the controls, makes the form an MDI child of
' frmMain, shows that parent, then adds ADO data bindings. Dispose removes those bindings before
' freeing components, so the two binding calls form a matching pair. Two form-level fields track
' the selected report tab and a loading flag that starts out True.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmDailyReport
	Inherits System.Windows.Forms.Form
	
#Region "Form Variables"

    ''' <summary>
    ''' Starts at ReportTabs.None, so no tab counts as selected until other code in the class
    ''' assigns one.
    ''' </summary>
    Dim m_curSelTab As ReportTabs = ReportTabs.None 'current selected tab
    ''' <summary>
    ''' Field initializers run right after MyBase.New and before the rest of the constructor, so
    ''' this is already True while InitializeComponent creates controls and raises their events.
    ''' </summary>
    Dim bLoading As Boolean = True

#End Region

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' Assigning MdiParent before the form is shown makes it open inside frmMain's client area
		' rather than as a separate top-level window.
		Me.MdiParent = frmMain
		'Call to show the MDI parent form.
		frmMain.Show()
		' Runs last, so every control created by InitializeComponent already exists when the
		' bindings are added; VB6_RemoveADODataBinding in Dispose is its counterpart.
		VB6_AddADODataBinding()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only for an explicit Dispose call; from a finalizer other managed
		' objects may already be gone, so the bindings and components are left alone then.
		If Disposing Then
			VB6_RemoveADODataBinding()
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form is disposed in both cases, after this form's own cleanup.
		MyBase.Dispose(Disposing)
	End Sub
	''' <summary>
	''' Two radio buttons whose names differ only by the trailing index 0 or 1.
	''' </summary>
	Public WithEvents _optDaily_0 As System.Windows.Forms.RadioButton
	Public WithEvents _optDaily_1 As System.Windows.Forms.RadioButton
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents fraPrint As System.Windows.Forms.GroupBox
	Public WithEvents cboSortPmts As System.Windows.Forms.ComboBox
	Public WithEvents cboMethod As System.Windows.Forms.ComboBox
	Public WithEvents cboCo As System.Windows.Forms.ComboBox
	Public WithEvents cboBank As System.Windows.Forms.ComboBox
	Public WithEvents cboAgent As System.Windows.Forms.ComboBox
	Public WithEvents cboLoc As System.Windows.Forms.ComboBox
	''' <summary>
	''' Each of the check, credit and cash text boxes has a twin below whose name adds a trailing c.
	''' </summary>
	Public WithEvents txtChk As System.Windows.Forms.TextBox
	Public WithEvents txtCredit As System.Windows.Forms.TextBox
	Public WithEvents txtCash As System.Windows.Forms.TextBox
	Public WithEvents txtCashc As System.Windows.Forms.TextBox
	Public WithEvents txtCredc As System.Windows.Forms.TextBox
	Public WithEvents txtChkc As System.Windows.Forms.TextBox
	Public WithEvents Label47 As System.Windows.Forms.Label
	Public WithEvents Label45 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents Label44 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	''' <summary>
	''' Line4 and Shape1 are Labels by type despite their names, so only Label members apply to
	''' them.
	''' </summary>
	Public WithEvents Shape1 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents lblTotal As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents lblTot As System.Windows.Forms.Label
	Public WithEvents lblBal As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents fraTrans_Payments As System.Windows.Forms.GroupBox
	''' <summary>
	''' Declared as a TextBox despite its lbl prefix, so it carries editable Text rather than
	''' behaving as a Label.
	''' </summary>
	Public WithEvents lblCheckTotal As System.Windows.Forms.TextBox
	Public WithEvents cboBankCheck As System.Windows.Forms.ComboBox
	Public WithEvents cboAccounts As System.Windows.Forms.ComboBox
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents lblFindBank As System.Windows.Forms.Label
	Public WithEvents Label39 As System.Windows.Forms.Label
	Public WithEvents Label40 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents lblOrdDate As System.Windows.Forms.Label
	Public WithEvents lblOrdCheck As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents lbl As System.Windows.Forms.Label
	Public WithEvents fraTrans_Withdrawals As System.Windows.Forms.GroupBox
	Public WithEvents cboLocCan As System.Windows.Forms.ComboBox
	Public WithEvents cboCanType As System.Windows.Forms.ComboBox
	Public WithEvents cboCanSort As System.Windows.Forms.ComboBox
	Public WithEvents txtCanPol As System.Windows.Forms.TextBox
	Public WithEvents txtCanFee As System.Windows.Forms.TextBox
	Public WithEvents txtCanCom As System.Windows.Forms.TextBox
	Public WithEvents _lblLoc_2 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents fraTrans_Cancellations As System.Windows.Forms.GroupBox
	Public WithEvents cboLocExp As System.Windows.Forms.ComboBox
	Public WithEvents txtExpComm As System.Windows.Forms.TextBox
	Public WithEvents cboExpType As System.Windows.Forms.ComboBox
	Public WithEvents cboExpSort As System.Windows.Forms.ComboBox
	Public WithEvents txtExpPol As System.Windows.Forms.TextBox
	Public WithEvents txtExpPre As System.Windows.Forms.TextBox
	Public WithEvents _lblLoc_3 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	''' <summary>
	''' Last of four GroupBox fields named fraTrans_ plus a transaction kind; with fraPrint these
	''' are the form's five GroupBox fields.
	''' </summary>
	Public WithEvents fraTrans_Expirations As System.Windows.Forms.GroupBox
#End Region
	
End Class
