Partial Class frmAutoLoss
    Inherits InsurancePro.frmLegacyACORDForm

    Public WithEvents _TextBox_72 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_73 As System.Windows.Forms.TextBox
    Public WithEvents _Check_8 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_74 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_75 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_76 As System.Windows.Forms.TextBox

    Public WithEvents _TextBox_77 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_78 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_79 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_80 As System.Windows.Forms.TextBox
    Public WithEvents _Check_9 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_10 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_81 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_82 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_83 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_84 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_85 As System.Windows.Forms.TextBox
    Public WithEvents _Check_11 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_12 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_86 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_87 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_88 As System.Windows.Forms.TextBox
    Public WithEvents _Check_13 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_14 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_89 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_90 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_91 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_92 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_93 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_94 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_95 As System.Windows.Forms.TextBox
    Public WithEvents _Check_15 As System.Windows.Forms.CheckBox

    Public WithEvents _TextBox_96 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_97 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_98 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_99 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_100 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_101 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_102 As System.Windows.Forms.TextBox
    Public WithEvents _Check_16 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_17 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_18 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_103 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_104 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_105 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_106 As System.Windows.Forms.TextBox
    Public WithEvents _Check_19 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_20 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_21 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_107 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_108 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_109 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_110 As System.Windows.Forms.TextBox
    Public WithEvents _Check_22 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_23 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_111 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_112 As System.Windows.Forms.TextBox

    Public WithEvents _TextBox_113 As System.Windows.Forms.TextBox
    Public WithEvents _Check_24 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_25 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_114 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_115 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_116 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_117 As System.Windows.Forms.TextBox

    Public WithEvents _TextBox_118 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_119 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_120 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_121 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_122 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_123 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_124 As System.Windows.Forms.TextBox

    Public WithEvents _ctlLabel_1 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_2 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_3 As System.Windows.Forms.Label

    Public WithEvents _ctlLabel_4 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_5 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_6 As System.Windows.Forms.Label

    Public WithEvents _ctlLabel_7 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_8 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_9 As System.Windows.Forms.Label

End Class
