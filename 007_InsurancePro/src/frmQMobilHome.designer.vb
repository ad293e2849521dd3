Partial Class frmQMobilHome
    Inherits frmLegacyACORDForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.MdiParent = frmMain
        frmMain.Show()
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
    Public WithEvents _TextBox_46 As System.Windows.Forms.TextBox
    Public WithEvents _Check_0 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_45 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_44 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_43 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_42 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_41 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_40 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_39 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_38 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_37 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_36 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_35 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_34 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_33 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_32 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_31 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_30 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_29 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_28 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_27 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_26 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_25 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_24 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_23 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_22 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_21 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_20 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_19 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_18 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_17 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_16 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_15 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_14 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_13 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_12 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_11 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_10 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_9 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_8 As System.Windows.Forms.TextBox
    Public WithEvents _Check_1 As System.Windows.Forms.CheckBox
    Public WithEvents chkLogo As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_5 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_4 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_3 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_0 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_2 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_1 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_6 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_7 As System.Windows.Forms.TextBox
    Public WithEvents _Label3_6 As System.Windows.Forms.Label
    Public WithEvents _Label3_50 As System.Windows.Forms.Label
    Public WithEvents _Label3_49 As System.Windows.Forms.Label
    Public WithEvents _Label3_48 As System.Windows.Forms.Label
    Public WithEvents _Label3_47 As System.Windows.Forms.Label
    Public WithEvents _Label3_46 As System.Windows.Forms.Label
    Public WithEvents _Label3_45 As System.Windows.Forms.Label
    Public WithEvents _Label3_44 As System.Windows.Forms.Label
    Public WithEvents _Label3_43 As System.Windows.Forms.Label
    Public WithEvents _Label3_42 As System.Windows.Forms.Label
    Public WithEvents _Label3_41 As System.Windows.Forms.Label
    Public WithEvents _Label3_40 As System.Windows.Forms.Label
    Public WithEvents _Label3_39 As System.Windows.Forms.Label
    Public WithEvents _Label3_38 As System.Windows.Forms.Label
    Public WithEvents _Label3_37 As System.Windows.Forms.Label
    Public WithEvents _Label3_36 As System.Windows.Forms.Label
    Public WithEvents _Label3_35 As System.Windows.Forms.Label
    Public WithEvents _Label3_34 As System.Windows.Forms.Label
    Public WithEvents _Label3_33 As System.Windows.Forms.Label
    Public WithEvents _Label3_32 As System.Windows.Forms.Label
    Public WithEvents _Label3_31 As System.Windows.Forms.Label
    Public WithEvents _Label3_30 As System.Windows.Forms.Label
    Public WithEvents _Label3_29 As System.Windows.Forms.Label
    Public WithEvents _Label3_28 As System.Windows.Forms.Label
    Public WithEvents _Label3_27 As System.Windows.Forms.Label
    Public WithEvents _Label3_26 As System.Windows.Forms.Label
    Public WithEvents _Label3_25 As System.Windows.Forms.Label
    Public WithEvents _Label3_24 As System.Windows.Forms.Label
    Public WithEvents _Label3_23 As System.Windows.Forms.Label
End Class
