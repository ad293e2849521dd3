' Declares a partial form class that derives from frmLegacyACORDForm and implements
' ISignaturedForm. This part handles construction and disposal and holds the public, event-bound
' controls: a picture box, a button, and numbered text boxes and check boxes. Creating an instance
' runs in this order: the base constructor, then the field initializers, then InitializeComponent
' to build the controls, and then the form is made a child of the frmMain window, which is shown.
' Disposal releases the component container only on the explicit path and always passes on to the
' base form.
Partial Friend Class frmPropCert
    Inherits InsurancePro.frmLegacyACORDForm
    Implements ISignaturedForm

    ''' <summary>
    ''' The attribute makes the debugger step over this constructor. In VB, field initializers such
    ''' as the -1 for _SignatureID run after MyBase.New returns and before InitializeComponent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' WinForms throws an ArgumentException when the form assigned as MdiParent is not an MDI
        ' container, so frmMain must have IsMdiContainer set before any instance is built.
        Me.MdiParent = frmMain
        ' This runs on every construction, so the parent is shown again even when it is already on
        ' screen.
        frmMain.Show()
        'Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when the call comes from the finalizer, and in that case the managed
        ' component container is left alone.
        If Disposing Then
            ' The check is needed because components can be Nothing, and calling Dispose on it
            ' would then throw.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both the explicit and the finalizer path, so the inherited form's
        ' resources are always released.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Starts at -1 for each new instance and is set before the constructor body runs.
    ''' </summary>
    Private _SignatureID As Integer = -1

    ''' <summary>
    ''' WithEvents lets methods in other parts of the class attach with Handles clauses. Assigning a
    ''' new control to the field moves those handlers to it.
    ''' </summary>
    Public WithEvents picSign As System.Windows.Forms.PictureBox
    Public WithEvents cmdSel As System.Windows.Forms.Button
    ''' <summary>
    ''' The numeric suffixes do not follow declaration order. For example, _Check_0 is declared
    ''' between _Check_40 and _TextBox_74, so a control's position in this list does not give its
    ''' number.
    ''' </summary>
    Public WithEvents _TextBox_92 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_91 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_90 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_89 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_88 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_87 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_86 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_85 As System.Windows.Forms.TextBox
    Public WithEvents _Check_50 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_49 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_84 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_83 As System.Windows.Forms.TextBox
    Public WithEvents _Check_48 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_47 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_82 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_81 As System.Windows.Forms.TextBox
    Public WithEvents _Check_46 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_45 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_80 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_79 As System.Windows.Forms.TextBox
    Public WithEvents _Check_44 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_43 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_78 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_77 As System.Windows.Forms.TextBox
    Public WithEvents _Check_42 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_41 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_76 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_75 As System.Windows.Forms.TextBox
    Public WithEvents _Check_40 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_0 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_74 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_73 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_72 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_71 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_70 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_69 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_68 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_67 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_0 As System.Windows.Forms.TextBox
    Public WithEvents _Check_1 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_2 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_3 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_4 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_5 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_6 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_7 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_8 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_9 As System.Windows.Forms.CheckBox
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
    Public WithEvents _Check_10 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_11 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_16 As System.Windows.Forms.TextBox
    Public WithEvents _Check_12 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_17 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_18 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_19 As System.Windows.Forms.TextBox
    Public WithEvents _Check_13 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_20 As System.Windows.Forms.TextBox
    Public WithEvents _Check_14 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_15 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_21 As System.Windows.Forms.TextBox
    Public WithEvents _Check_16 As System.Windows.Forms.CheckBox
End Class
