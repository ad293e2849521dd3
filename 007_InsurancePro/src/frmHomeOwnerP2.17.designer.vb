Partial Class frmHomeOwnerP2
    Inherits frmLegacyACORDForm

    Public WithEvents _ctlLabel_1090 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1091 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1092 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1093 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1094 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1095 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1096 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1097 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1098 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1099 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1100 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1101 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1102 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1103 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1104 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1105 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1106 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1107 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1108 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1109 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1110 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1111 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1112 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1113 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1114 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1115 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1116 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1117 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1118 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1119 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1120 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1121 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1122 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1123 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1124 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1125 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1127 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1128 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1129 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1130 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1131 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1132 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1133 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1134 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1135 As System.Windows.Forms.Label
    Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents ctlLabel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents ctlLine As Microsoft.VisualBasic.Compatibility.VB6.LabelArray

    Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuP1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuP2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip

End Class
