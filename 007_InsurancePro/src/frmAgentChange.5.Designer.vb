Partial Class frmAgentChange
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    Public WithEvents _ctlLabel_82 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_83 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_84 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_85 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_86 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_87 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_88 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_89 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_90 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_91 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_92 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_93 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_94 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_95 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_96 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_97 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_98 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_99 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_100 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_101 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_102 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_103 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_104 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_105 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_106 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_107 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_108 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_109 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_110 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_111 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_112 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_113 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_114 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_115 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_116 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_117 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_118 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_119 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_120 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_121 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_122 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_123 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_124 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_125 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_126 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_127 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_128 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_129 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_130 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_131 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_132 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_133 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_134 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_135 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_136 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_137 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_138 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_139 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_140 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_141 As System.Windows.Forms.Label
	Public WithEvents _ctlLabel_142 As System.Windows.Forms.Label
    Public WithEvents Check As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents ctlLabel As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents ctlLine As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region
#Region "Windows Form Designer generated code "
    Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
#End Region
End Class
