Partial Class frmQAuto
	Inherits InsurancePro.frmLegacyACORDForm

	Public WithEvents _Label3_7 As System.Windows.Forms.Label
	Public WithEvents _Label3_8 As System.Windows.Forms.Label
	Public WithEvents _Label3_9 As System.Windows.Forms.Label
	Public WithEvents _Label3_10 As System.Windows.Forms.Label
	Public WithEvents _Label3_11 As System.Windows.Forms.Label
	Public WithEvents _Label3_12 As System.Windows.Forms.Label
	Public WithEvents _Label3_13 As System.Windows.Forms.Label
	Public WithEvents _Label3_14 As System.Windows.Forms.Label
	Public WithEvents _Label3_15 As System.Windows.Forms.Label
	Public WithEvents _Label3_16 As System.Windows.Forms.Label
	Public WithEvents _Label3_17 As System.Windows.Forms.Label
	Public WithEvents _Label3_18 As System.Windows.Forms.Label
	Public WithEvents _Label3_19 As System.Windows.Forms.Label
	Public WithEvents _Label3_20 As System.Windows.Forms.Label
	Public WithEvents _Label3_21 As System.Windows.Forms.Label
	Public WithEvents _Label3_22 As System.Windows.Forms.Label
	Public WithEvents _Label3_23 As System.Windows.Forms.Label
	Public WithEvents _Label3_24 As System.Windows.Forms.Label
	Public WithEvents _Label3_33 As System.Windows.Forms.Label
	Public WithEvents _Label3_25 As System.Windows.Forms.Label
	Public WithEvents _Label3_26 As System.Windows.Forms.Label
	Public WithEvents _Label3_27 As System.Windows.Forms.Label
	Public WithEvents _Label3_28 As System.Windows.Forms.Label
	Public WithEvents _Label3_29 As System.Windows.Forms.Label
	Public WithEvents _Label3_30 As System.Windows.Forms.Label
	Public WithEvents _Label3_31 As System.Windows.Forms.Label
	Public WithEvents _Label3_34 As System.Windows.Forms.Label
	Public WithEvents _Label3_32 As System.Windows.Forms.Label
	Public WithEvents _Label3_35 As System.Windows.Forms.Label
	Public WithEvents _Label3_36 As System.Windows.Forms.Label
	Public WithEvents Frame As System.Windows.Forms.Panel
	Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Lne As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents lblAgency As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblText As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
End Class
