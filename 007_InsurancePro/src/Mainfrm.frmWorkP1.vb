' Builds a child window on top of frmLegacyACORDForm: the constructor calls InitializeComponent,
' places the form inside My.Forms.frmMain as its MDI parent, shows that parent and sets three
' settings, while Dispose releases the designer component container before handing off to the base
' form. The form carries text boxes _TextBox_1 to _TextBox_47 and check boxes _Check_1 to
' _Check_32, all public and declared WithEvents, so other code can read them and bind handlers to
' their events. Those fields start as Nothing, which is why InitializeComponent is called first,
' before any other setup.
Partial Friend Class frmWorkP1
    Inherits InsurancePro.frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Order matters here: MyBase.New runs first, then InitializeComponent, and only after that are
	''' the MDI parent and the three settings applied.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' Reading My.Forms.frmMain returns the project's default instance of frmMain and creates
		' it if none exists yet; assigning it as MdiParent requires that form to be an MDI
		' container, otherwise WinForms throws an ArgumentException.
		MdiParent = My.Forms.frmMain
		' Showing the parent makes sure the container window is visible, so this child has
		' somewhere to appear when it is shown.
		My.Forms.frmMain.Show()
		LongFormName = "ACORD Workers Compensation"
		WriteCount = False
		' ZeroBasedControlIndexes is set to False, and the numbered control fields below likewise
		' start at 1 rather than 0.
		ZeroBasedControlIndexes = False
	End Sub

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only when the call comes through Dispose() rather than a finalizer, so
		' the managed component container is released only in that case.
		If Disposing Then
			' components is Nothing when nothing was ever assigned to it, so this check avoids a
			' null reference during disposal.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs whichever branch was taken, so the inherited form's own cleanup is
		' never skipped.
		MyBase.Dispose(Disposing)
	End Sub

    ''' <summary>
    ''' Each control is Public, so other forms can reach it, and WithEvents, so Handles clauses can
    ''' bind to its events; assigning a new object to the field moves those handlers to the new
    ''' object.
    ''' </summary>
    Public WithEvents _TextBox_1 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_2 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_3 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_4 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_5 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_6 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_7 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_8 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_9 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_10 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_11 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_12 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Check boxes are interleaved with text boxes in declaration order, but their numbering runs
    ''' in its own sequence, from 1 up to 32.
    ''' </summary>
    Public WithEvents _Check_1 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_2 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_3 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_14 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_15 As System.Windows.Forms.TextBox
    Public WithEvents _Check_4 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_5 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_6 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_16 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_17 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_18 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_19 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_20 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_21 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_22 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_23 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_24 As System.Windows.Forms.TextBox
    Public WithEvents _Check_7 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_8 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_9 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_10 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_11 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_12 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_25 As System.Windows.Forms.TextBox
    Public WithEvents _Check_13 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_14 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_15 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_16 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_17 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_18 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_19 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_26 As System.Windows.Forms.TextBox
    Public WithEvents _Check_20 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_27 As System.Windows.Forms.TextBox
    Public WithEvents _Check_21 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_28 As System.Windows.Forms.TextBox
    Public WithEvents _Check_22 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_29 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_30 As System.Windows.Forms.TextBox
    Public WithEvents _Check_23 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_31 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_32 As System.Windows.Forms.TextBox
    Public WithEvents _Check_24 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_33 As System.Windows.Forms.TextBox
    Public WithEvents _Check_25 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_34 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_35 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_36 As System.Windows.Forms.TextBox
    Public WithEvents _Check_26 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_37 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_38 As System.Windows.Forms.TextBox
    Public WithEvents _Check_27 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_28 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_29 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_39 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_40 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_41 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_42 As System.Windows.Forms.TextBox
    Public WithEvents _Check_30 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_31 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_43 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_44 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_45 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_46 As System.Windows.Forms.TextBox
    Public WithEvents _Check_32 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Last of the text boxes, closing the text box sequence at 47.
    ''' </summary>
    Public WithEvents _TextBox_47 As System.Windows.Forms.TextBox
#End Region 
End Class
