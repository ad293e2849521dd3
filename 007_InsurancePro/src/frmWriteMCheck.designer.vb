Partial Class frmWriteMCheck
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		loadingForm = True
		datCheck = New InsurancePro.IPDataControls.IPDataSet()
		datOther = New InsurancePro.IPDataControls.IPDataSet()
		_BankAccounts = Nothing
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		'Add any initialization after the InitializeComponent() call
    MdiParent = frmMain
        frmMain.Show()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Public WithEvents picSign As System.Windows.Forms.PictureBox
	Public WithEvents txtFind As System.Windows.Forms.TextBox
	Public WithEvents _optOrder_0 As System.Windows.Forms.RadioButton
	Public WithEvents _optOrder_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optOrder_2 As System.Windows.Forms.RadioButton
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents _optOrder_3 As System.Windows.Forms.RadioButton
	Public WithEvents chkGroup As System.Windows.Forms.CheckBox
	Public WithEvents cmdGroup As System.Windows.Forms.Button
	Public WithEvents _lvChecks_ColumnHeader_1 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvChecks_ColumnHeader_2 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvChecks_ColumnHeader_3 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvChecks_ColumnHeader_4 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvChecks_ColumnHeader_5 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvChecks_ColumnHeader_6 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvChecks_ColumnHeader_7 As System.Windows.Forms.ColumnHeader
	Public WithEvents _lvChecks_ColumnHeader_8 As System.Windows.Forms.ColumnHeader
	Public WithEvents lvChecks As System.Windows.Forms.ListView
	Public WithEvents _optFeed_0 As System.Windows.Forms.RadioButton
	Public WithEvents _optFeed_1 As System.Windows.Forms.RadioButton
	Public WithEvents Picture4 As System.Windows.Forms.PictureBox
	Public WithEvents Picture5 As System.Windows.Forms.PictureBox
	Public WithEvents lblCan_Click As System.Windows.Forms.GroupBox
	Public WithEvents chkSign As System.Windows.Forms.CheckBox
  Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents Picture2 As System.Windows.Forms.PictureBox
	Public WithEvents Picture3 As System.Windows.Forms.PictureBox
	Public WithEvents _optStyle_0 As System.Windows.Forms.RadioButton
	Public WithEvents _optStyle_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optStyle_2 As System.Windows.Forms.RadioButton
	Public WithEvents Check1 As System.Windows.Forms.CheckBox
	Public WithEvents Check2 As System.Windows.Forms.CheckBox
	Public WithEvents txtChkN As System.Windows.Forms.TextBox
	Public WithEvents Check3 As System.Windows.Forms.CheckBox
	Public WithEvents Check4 As System.Windows.Forms.CheckBox
  Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents lblPrn As System.Windows.Forms.Label
	Public WithEvents lblCanc As System.Windows.Forms.Label
	Public WithEvents Box1 As System.Windows.Forms.Label
	Public WithEvents Box2 As System.Windows.Forms.Label
	Public WithEvents Box3 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents lblPrintSet As System.Windows.Forms.Label
	Public WithEvents fraPrintCheck As System.Windows.Forms.GroupBox
	Public WithEvents Picture6 As System.Windows.Forms.PictureBox
	Public WithEvents _txtSet_9 As System.Windows.Forms.TextBox
	Public WithEvents _txtSet_8 As System.Windows.Forms.TextBox
	Public WithEvents _txtSet_7 As System.Windows.Forms.TextBox
	Public WithEvents _txtSet_6 As System.Windows.Forms.TextBox
	Public WithEvents _txtSet_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtSet_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtSet_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtSet_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtSet_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtSet_0 As System.Windows.Forms.TextBox
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
#End Region
End Class
