Partial Friend Class frmAccPApp2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()>
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = My.Forms.frmMain
		My.Forms.frmMain.Show()
		LongFormName = "ACORD Commercial Property"
		WriteCount = False
		ZeroBasedControlIndexes = False
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Public WithEvents _TextBox_139 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_138 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_137 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_136 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_135 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_134 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_133 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_132 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_131 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_130 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_129 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_128 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_127 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_126 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_125 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_124 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_123 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_122 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_121 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_120 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_119 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_118 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_117 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_116 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_115 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_114 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_140 As System.Windows.Forms.TextBox
	Public WithEvents cmdSel2 As System.Windows.Forms.Button
	Public WithEvents cmdSel1 As System.Windows.Forms.Button
	Public WithEvents _TextBox_113 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_112 As System.Windows.Forms.TextBox
	Public WithEvents _Check_1 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_2 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_6 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_7 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_8 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_9 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_10 As System.Windows.Forms.CheckBox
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
	Public WithEvents _TextBox_14 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_15 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_16 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_17 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_18 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_19 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_20 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_21 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_22 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_23 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_24 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_25 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_26 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_27 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_28 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_29 As System.Windows.Forms.TextBox
	Public WithEvents _TextBox_30 As System.Windows.Forms.TextBox
	Public WithEvents _Check_11 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_12 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_13 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_14 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_15 As System.Windows.Forms.CheckBox
	Public WithEvents _Check_16 As System.Windows.Forms.CheckBox
#End Region
End Class
