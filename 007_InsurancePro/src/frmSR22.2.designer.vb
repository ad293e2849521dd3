Partial Class frmSR22
    Inherits frmLegacyACORDForm

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = frmMain
        frmMain.Show()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents _TextBox_24 As TextBox
    Public WithEvents _TextBox_23 As TextBox
    Public WithEvents _TextBox_22 As TextBox
    Public WithEvents _TextBox_25 As TextBox
    Public WithEvents _TextBox_1 As TextBox
    Public WithEvents _TextBox_2 As TextBox
    Public WithEvents _TextBox_3 As TextBox
    Public WithEvents _TextBox_4 As TextBox
    Public WithEvents _TextBox_5 As TextBox
    Public WithEvents _TextBox_6 As TextBox
    Public WithEvents _TextBox_7 As TextBox
    Public WithEvents _TextBox_8 As TextBox
    Public WithEvents _TextBox_9 As TextBox
    Public WithEvents _TextBox_10 As TextBox
    Public WithEvents _TextBox_11 As TextBox
    Public WithEvents _Check_1 As CheckBox
    Public WithEvents _TextBox_12 As TextBox
    Public WithEvents _TextBox_13 As TextBox
    Public WithEvents _TextBox_14 As TextBox
    Public WithEvents _TextBox_15 As TextBox
    Public WithEvents _TextBox_16 As TextBox
    Public WithEvents _TextBox_17 As TextBox
    Public WithEvents _Check_2 As CheckBox
    Public WithEvents _TextBox_18 As TextBox
    Public WithEvents _TextBox_19 As TextBox
    Public WithEvents _TextBox_20 As TextBox
    Public WithEvents _TextBox_21 As TextBox
    Public WithEvents _Check_3 As CheckBox
    Public WithEvents _Check_4 As CheckBox
    Public WithEvents _Check_5 As CheckBox
    Public WithEvents _Check_6 As CheckBox
    Public WithEvents _ctlLabel_26 As Label
    Public WithEvents _ctlLabel_235 As Label
    Public WithEvents _ctlLabel_234 As Label
    Public WithEvents _ctlLabel_233 As Label
    Public WithEvents _ctlLabel_232 As Label
    Public WithEvents _ctlLabel_231 As Label
    Public WithEvents _ctlLabel_0 As Label
    Public WithEvents _ctlLine_75 As Label
    Public WithEvents _ctlLine_74 As Label
    Public WithEvents _ctlLine_73 As Label
    Public WithEvents _ctlLine_72 As Label
    Public WithEvents _ctlLine_71 As Label
    Public WithEvents _ctlLine_70 As Label
    Public WithEvents _ctlLine_69 As Label
    Public WithEvents _ctlLine_68 As Label
    Public WithEvents _ctlLine_67 As Label
    Public WithEvents _ctlLine_66 As Label
    Public WithEvents _ctlLine_65 As Label
    Public WithEvents _ctlLine_64 As Label
    Public WithEvents _ctlLine_63 As Label
    Public WithEvents _ctlLine_62 As Label
    Public WithEvents _ctlLine_61 As Label
    Public WithEvents _ctlLine_60 As Label
    Public WithEvents _ctlLine_59 As Label
    Public WithEvents _ctlLine_58 As Label
    Public WithEvents _ctlLine_57 As Label
    Public WithEvents _ctlLine_56 As Label
    Public WithEvents _ctlLine_55 As Label
    Public WithEvents _ctlLine_54 As Label
    Public WithEvents _ctlLine_53 As Label
    Public WithEvents _ctlLine_0 As Label
    Public WithEvents _ctlLabel_1 As Label
    Public WithEvents _ctlLabel_2 As Label
    Public WithEvents _ctlLabel_3 As Label
    Public WithEvents _ctlLabel_4 As Label
    Public WithEvents _ctlLabel_5 As Label
    Public WithEvents _ctlLabel_6 As Label
    Public WithEvents _ctlLabel_7 As Label
    Public WithEvents _ctlLabel_8 As Label
    Public WithEvents _ctlLabel_9 As Label
    Public WithEvents _ctlLabel_10 As Label
    Public WithEvents _ctlLabel_11 As Label
    Public WithEvents _ctlLabel_12 As Label
    Public WithEvents _ctlLabel_13 As Label
    Public WithEvents _ctlLabel_14 As Label
    Public WithEvents _ctlLabel_15 As Label
    Public WithEvents _ctlLabel_16 As Label
End Class
