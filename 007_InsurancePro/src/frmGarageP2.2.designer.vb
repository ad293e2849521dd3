Friend Partial Class frmGarageP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = My.Forms.frmMain
		My.Forms.frmMain.Show
		LongFormName = "ACORD Garage and Dealers Section"
		ZeroBasedControlIndexes = False
		WriteCount = False
		'Add any initialization after the InitializeComponent() call
		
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
	Public WithEvents _TextBox_63 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_62 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_61 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_60 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_59 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_64 As System.Windows.Forms.TextBox
	Public WithEvents _ctlCheck_1 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_2 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_3 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_4 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_5 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_6 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_7 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_8 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_9 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_10 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_11 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_12 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_13 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_14 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_15 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_16 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_17 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_18 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_19 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_20 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_21 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_22 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_23 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_24 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_25 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_26 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_27 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_28 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_29 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_30 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_31 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_32 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_33 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_34 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_35 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_36 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_37 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_38 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_39 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_40 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_41 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_42 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_43 As System.Windows.Forms.CheckBox
	Public WithEvents _TextBox_1 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_2 As System.Windows.Forms.TextBox
	Public WithEvents _ctlCheck_44 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_45 As System.Windows.Forms.CheckBox
	Public WithEvents _TextBox_3 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_4 As System.Windows.Forms.TextBox
	Public WithEvents _ctlCheck_46 As System.Windows.Forms.CheckBox
	Public WithEvents _TextBox_5 As System.Windows.Forms.TextBox
	Public WithEvents _ctlCheck_47 As System.Windows.Forms.CheckBox
	Public WithEvents _TextBox_6 As System.Windows.Forms.TextBox
	Public WithEvents _ctlCheck_48 As System.Windows.Forms.CheckBox
	Public WithEvents _TextBox_7 As System.Windows.Forms.TextBox
	Public WithEvents _ctlCheck_49 As System.Windows.Forms.CheckBox
	Public WithEvents _TextBox_8 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_9 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_10 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_11 As System.Windows.Forms.TextBox
	Public WithEvents _ctlCheck_50 As System.Windows.Forms.CheckBox
	Public WithEvents _ctlCheck_51 As System.Windows.Forms.CheckBox
	Public WithEvents _TextBox_12 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_13 As System.Windows.Forms.TextBox
	Public WithEvents _ctlCheck_52 As System.Windows.Forms.CheckBox
	Public WithEvents _TextBox_14 As System.Windows.Forms.TextBox
	Public WithEvents _ctlCheck_53 As System.Windows.Forms.CheckBox
	Public WithEvents _TextBox_15 As System.Windows.Forms.TextBox
	Public WithEvents _ctlCheck_54 As System.Windows.Forms.CheckBox
	Public WithEvents _TextBox_16 As System.Windows.Forms.TextBox
#End Region 
End Class
