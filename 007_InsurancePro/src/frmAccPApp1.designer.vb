Partial Friend Class frmAccPApp1
    Inherits InsurancePro.frmLegacyACORDForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        MdiParent = frmMain
        frmMain.Show()
        Me.LongFormName = "ACORD Commercial Property"
        Me.WriteCount = False
        Me.ZeroBasedControlIndexes = False
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents _TextBox_149 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_148 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_147 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_146 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_145 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_144 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_143 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_142 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_141 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_140 As System.Windows.Forms.TextBox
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
    Public WithEvents _TextBox_150 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_123 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_122 As System.Windows.Forms.TextBox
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
    Public WithEvents _Check_11 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_9 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_10 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_11 As System.Windows.Forms.TextBox
    Public WithEvents _Check_12 As System.Windows.Forms.CheckBox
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
    Public WithEvents _TextBox_31 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_32 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_33 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_34 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_35 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_36 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_37 As System.Windows.Forms.TextBox
End Class
