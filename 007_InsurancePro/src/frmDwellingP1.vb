' Sets up an ACORD dwelling application data-entry form as an MDI child of frmMain, on top of
' frmLegacyACORDForm. The constructor first builds the controls through InitializeComponent, then
' attaches the form to frmMain, and finally sets three base-class settings: a long display name
' and two flags. The form's input fields are the numbered check boxes and text boxes declared
' below. They are public, so other code can read and fill them. Dispose releases the components
' container before handing off to the base class.
Partial Friend Class frmDwellingP1
    Inherits frmLegacyACORDForm

    ''' <summary>
    ''' The constructor works in a fixed order. InitializeComponent must run before anything touches
    ''' the controls, and the MDI parent and base-class settings are applied only after the controls
    ''' exist.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'All MDI child forms should have this code when called by Show()
        Me.MdiParent = frmMain
        ' Assigning MdiParent only works if frmMain is an MDI container, otherwise WinForms
        ' throws. Calling Show on the default frmMain instance makes the parent window visible so
        ' the child has somewhere to appear.
        frmMain.Show()

        'Set the Long Name of the Form
        LongFormName = "ACORD Dwelling Application"

        ' This base-class flag is switched off for this form; its effect lives entirely in
        ' frmLegacyACORDForm.
        WriteCount = False

        ' The control fields below are numbered from 1 (_Check_1, _TextBox_1), not from 0, which
        ' is consistent with this flag being False.
        ZeroBasedControlIndexes = False

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed resources are released only on an explicit Dispose call, not when running from
        ' the finalizer, where referenced objects may already have been collected.
        If Disposing Then
            ' The components container can be Nothing when no container-owned components were
            ' created, so it is checked before being disposed.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not Disposing is True, so the form's own window and
        ' control tree are always handed to the base class for cleanup.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Twenty-six check boxes (_Check_1 to _Check_26) and fifty-three text boxes (_TextBox_1 to
    ''' _TextBox_53) follow. WithEvents lets Handles clauses bind their events, and Public exposes
    ''' them to code outside the form.
    ''' </summary>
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
    Public WithEvents _Check_11 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_12 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_13 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_14 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_15 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_16 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_17 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_18 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_19 As System.Windows.Forms.CheckBox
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
    ''' <summary>
    ''' From here the check boxes are declared in between text boxes. Field declaration order does
    ''' not decide tab order or layout, which come from each control's own properties and from the
    ''' order the controls are added.
    ''' </summary>
    Public WithEvents _Check_20 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_14 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_15 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_16 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_17 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_18 As System.Windows.Forms.TextBox
    Public WithEvents _Check_21 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_19 As System.Windows.Forms.TextBox
    Public WithEvents _Check_22 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_20 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_21 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_22 As System.Windows.Forms.TextBox
    Public WithEvents _Check_23 As System.Windows.Forms.CheckBox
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
    Public WithEvents _TextBox_38 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_39 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_40 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_41 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_42 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_43 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_44 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_45 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_46 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_47 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_48 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_49 As System.Windows.Forms.TextBox
    Public WithEvents _Check_24 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_50 As System.Windows.Forms.TextBox
    Public WithEvents _Check_25 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_51 As System.Windows.Forms.TextBox
    Public WithEvents _Check_26 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_52 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' _TextBox_53 is the highest-numbered text box. A new field would take the next free number in
    ''' its series, such as _Check_27 or _TextBox_54, to keep the numbering from 1 unbroken.
    ''' </summary>
    Public WithEvents _TextBox_53 As System.Windows.Forms.TextBox
End Class
