Partial Friend Class frmWriteCheck
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
    Public WithEvents cmdSelClient As System.Windows.Forms.Button
    Public WithEvents txtMemo As System.Windows.Forms.TextBox
    Public WithEvents txtChkNum As System.Windows.Forms.TextBox
    Public WithEvents cboPayto As System.Windows.Forms.ComboBox
    Public WithEvents txtAmount As System.Windows.Forms.TextBox
    Public WithEvents lblMoreInfo As System.Windows.Forms.Label
    Public WithEvents Line10 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_0 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_1 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_2 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_3 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_4 As System.Windows.Forms.Label
    Public WithEvents _lblAgency_5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents lblAmount As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents cboPayType As System.Windows.Forms.ComboBox
    Public WithEvents txtFind As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents cboBank As System.Windows.Forms.ComboBox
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
    Public WithEvents btnPrintMultipleChecks As System.Windows.Forms.Button
    Public WithEvents _optFeed_0 As System.Windows.Forms.RadioButton
    Public WithEvents _optFeed_1 As System.Windows.Forms.RadioButton
    Public WithEvents Picture4 As System.Windows.Forms.PictureBox
    Public WithEvents Picture5 As System.Windows.Forms.PictureBox
    Public WithEvents lblCan_Click As System.Windows.Forms.GroupBox
    Public WithEvents Check3 As System.Windows.Forms.CheckBox
    Public WithEvents Check4 As System.Windows.Forms.CheckBox
    Public WithEvents Check5 As System.Windows.Forms.CheckBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents lblPrn As System.Windows.Forms.Label
    Public WithEvents lblCanc As System.Windows.Forms.Label
    Public WithEvents Box1 As System.Windows.Forms.Label
    Public WithEvents Box2 As System.Windows.Forms.Label
    Public WithEvents Box3 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Line6 As System.Windows.Forms.Label
    Public WithEvents Line9 As System.Windows.Forms.Label
    Public WithEvents fraPrintCheck As System.Windows.Forms.GroupBox
    Public WithEvents txtSetDateTop As System.Windows.Forms.TextBox
    Public WithEvents txtSetDateLeft As System.Windows.Forms.TextBox
    Public WithEvents txtSetPayeeTop As System.Windows.Forms.TextBox
    Public WithEvents txtSetPayeeLeft As System.Windows.Forms.TextBox
    Public WithEvents txtSetNumericAmountTop As System.Windows.Forms.TextBox
    Public WithEvents txtSetNumericAmountLeft As System.Windows.Forms.TextBox
    Public WithEvents txtSetWordAmountTop As System.Windows.Forms.TextBox
#End Region 
End Class
