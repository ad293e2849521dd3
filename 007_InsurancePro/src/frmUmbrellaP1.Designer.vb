Partial Class frmUmbrellaP1
    Inherits frmLegacyACORDForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.MdiParent = frmMain
        frmMain.Show()
        LongFormName = "ACORD Umbrella Section"
        WriteCount = False
        ZeroBasedControlIndexes = False
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents _TextBox_1 As TextBox
    Public WithEvents _TextBox_2 As TextBox
    Public WithEvents _TextBox_3 As TextBox
    Public WithEvents _TextBox_4 As TextBox
    Public WithEvents _TextBox_5 As TextBox
    Public WithEvents _TextBox_6 As TextBox
    Public WithEvents _TextBox_7 As TextBox
    Public WithEvents _TextBox_8 As TextBox
    Public WithEvents _Check_1 As CheckBox
    Public WithEvents _TextBox_9 As TextBox
    Public WithEvents _TextBox_10 As TextBox
    Public WithEvents _TextBox_11 As TextBox
    Public WithEvents _Check_2 As CheckBox
    Public WithEvents _TextBox_12 As TextBox
    Public WithEvents _TextBox_13 As TextBox
    Public WithEvents _TextBox_14 As TextBox
    Public WithEvents _TextBox_15 As TextBox
    Public WithEvents _TextBox_16 As TextBox
    Public WithEvents _TextBox_17 As TextBox
    Public WithEvents _TextBox_18 As TextBox
    Public WithEvents _TextBox_19 As TextBox
    Public WithEvents _TextBox_20 As TextBox
    Public WithEvents _Check_3 As CheckBox
    Public WithEvents _TextBox_21 As TextBox
    Public WithEvents _TextBox_22 As TextBox
    Public WithEvents _Check_4 As CheckBox
    Public WithEvents _TextBox_23 As TextBox
    Public WithEvents _TextBox_24 As TextBox
    Public WithEvents _TextBox_25 As TextBox
    Public WithEvents _TextBox_26 As TextBox
    Public WithEvents _Check_5 As CheckBox
    Public WithEvents _Check_6 As CheckBox
    Public WithEvents _Check_7 As CheckBox
    Public WithEvents _TextBox_27 As TextBox
    Public WithEvents _TextBox_28 As TextBox
    Public WithEvents _TextBox_29 As TextBox
    Public WithEvents _TextBox_30 As TextBox
    Public WithEvents _TextBox_31 As TextBox
    Public WithEvents _Check_8 As CheckBox
    Public WithEvents _TextBox_32 As TextBox
    Public WithEvents _TextBox_33 As TextBox
    Public WithEvents _TextBox_34 As TextBox
    Public WithEvents _TextBox_35 As TextBox
    Public WithEvents _TextBox_36 As TextBox
    Public WithEvents _Check_9 As CheckBox
    Public WithEvents _TextBox_37 As TextBox
    Public WithEvents _TextBox_38 As TextBox
    Public WithEvents _TextBox_39 As TextBox
    Public WithEvents _TextBox_40 As TextBox
    Public WithEvents _TextBox_41 As TextBox
    Public WithEvents _TextBox_42 As TextBox
    Public WithEvents _TextBox_43 As TextBox
    Public WithEvents _TextBox_44 As TextBox
    Public WithEvents _TextBox_45 As TextBox
    Public WithEvents _TextBox_46 As TextBox
    Public WithEvents _TextBox_47 As TextBox
    Public WithEvents _TextBox_48 As TextBox
    Public WithEvents _TextBox_49 As TextBox
    Public WithEvents _TextBox_50 As TextBox
    Public WithEvents _TextBox_51 As TextBox
    Public WithEvents _TextBox_52 As TextBox
    Public WithEvents _TextBox_53 As TextBox
    Public WithEvents _TextBox_54 As TextBox
    Public WithEvents _TextBox_55 As TextBox
    Public WithEvents _TextBox_56 As TextBox
    Public WithEvents _TextBox_57 As TextBox
    Public WithEvents _TextBox_58 As TextBox
    Public WithEvents _TextBox_59 As TextBox
    Public WithEvents _TextBox_60 As TextBox
    Public WithEvents _TextBox_61 As TextBox
    Public WithEvents _Check_10 As CheckBox
    Public WithEvents _TextBox_62 As TextBox
    Public WithEvents _TextBox_63 As TextBox
    Public WithEvents _TextBox_64 As TextBox
    Public WithEvents _Check_11 As CheckBox
    Public WithEvents _TextBox_65 As TextBox
    Public WithEvents _TextBox_66 As TextBox
    Public WithEvents _TextBox_67 As TextBox
End Class
