Partial Friend Class frmAutoIDCard
    Inherits InsurancePro.frmLegacyACORDForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        MdiParent = My.Forms.frmMain
        My.Forms.frmMain.Show()
        WriteCount = False
        ZeroBasedControlIndexes = False
        LongFormName = "ACORD TX Auto ID Card"
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents cmdVeh As System.Windows.Forms.Button
    Public WithEvents _Check_1 As System.Windows.Forms.CheckBox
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
    Public WithEvents _ctlLine_1 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_2 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_3 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_4 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_5 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_6 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_7 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_8 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_9 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_10 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_11 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_12 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_13 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_14 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_15 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_16 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_17 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_18 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_19 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_20 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_21 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_22 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_23 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_24 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_25 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_26 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_27 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_28 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_29 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_30 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_31 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_32 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_33 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_34 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_35 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_36 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_37 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_38 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_39 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_40 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_41 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_42 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_43 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_44 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_45 As System.Windows.Forms.Label
    Public WithEvents _ctlLine_46 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_1 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_2 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_3 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_4 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_5 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_6 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_7 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_8 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_9 As System.Windows.Forms.Label
    Public WithEvents _ctlLabel_10 As System.Windows.Forms.Label
End Class
