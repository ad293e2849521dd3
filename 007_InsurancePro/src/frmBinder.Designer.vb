Partial Friend Class frmBinder
    Inherits InsurancePro.frmLegacyACORDForm

    Dim _SignatureID As Integer = -1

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

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = My.Forms.frmMain
        My.Forms.frmMain.Show()
        Me.LongFormName = "ACORD Insurance Binder"
        Me.WriteCount = False

        Me.ZeroBasedControlIndexes = False

    End Sub
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents picSign As System.Windows.Forms.PictureBox
    Public WithEvents cmdVeh As System.Windows.Forms.Button
    Public WithEvents cmdSel As System.Windows.Forms.Button
    Public WithEvents _TextBox_1 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_2 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_3 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_4 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_5 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_6 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_1 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_2 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_7 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_8 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_9 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_10 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_11 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_3 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_4 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_12 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_5 As System.Windows.Forms.CheckBox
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
    Public WithEvents _ctlCheck_6 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_7 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_8 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_31 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_32 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_33 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_34 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_9 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_35 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_36 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_37 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_38 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_39 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_10 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_40 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_41 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_42 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_43 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_44 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_45 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_11 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_46 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_47 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_12 As System.Windows.Forms.CheckBox
    Public WithEvents _ctlCheck_13 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_48 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_49 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_50 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_51 As System.Windows.Forms.TextBox
    Public WithEvents _ctlCheck_14 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_52 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_53 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_54 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_55 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_56 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_57 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_58 As System.Windows.Forms.TextBox
#End Region
End Class
