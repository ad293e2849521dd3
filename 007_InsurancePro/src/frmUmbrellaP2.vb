' A child data-entry window made of 55 checkboxes and 24 text boxes, built on the shared base
' frmLegacyACORDForm, which gives it the ACORD Umbrella Section title. The constructor first runs
' the base constructor, then builds the controls, then attaches the form to frmMain as an MDI
' child and shows frmMain, and finally sets three inherited settings. The settings must come after
' InitializeComponent, and MdiParent must be set before the form is shown. Dispose releases the
' designer's component container and then always hands off to the base form.
Partial Class frmUmbrellaP2
    Inherits InsurancePro.frmLegacyACORDForm

  <System.Diagnostics.DebuggerNonUserCode()> _
  Public Sub New()
    ' The base constructor runs first, so the inherited members assigned below already exist, and
    ' any values the base gives them are replaced here.
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call.
    Me.MdiParent = frmMain
    ' The MdiParent assignment just above throws ArgumentException unless frmMain is an MDI
    ' container. Showing frmMain here makes the main window visible whenever this form is created,
    ' but this form itself is not shown, so callers still have to call Show on it.
    frmMain.Show()

    ' This is the full display name of the section, kept exactly as written.
    LongFormName = "ACORD Umbrella Section"

    WriteCount = False
    ' This agrees with how the controls are numbered: both sequences start at 1 (_Check_1,
    ' _TextBox_1), and no _0 control exists.
    ZeroBasedControlIndexes = False
  End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True for an explicit Dispose call and False when the finalizer runs;
        ' managed components are released only in the first case, because during finalization they
        ' may already have been collected.
        If Disposing Then
            ' The Nothing check stops a NullReferenceException when no component container was
            ' ever created.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs for both values of Disposing, so the chain up through Form can still release
        ' its own resources.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' The check boxes and text boxes are numbered in two separate 1-based sequences, interleaved
    ''' in declaration order. WithEvents lets Handles clauses in this class attach to them, and
    ''' Public lets code outside the form read and set them.
    ''' </summary>
    Public WithEvents _Check_1 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_1 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_2 As System.Windows.Forms.TextBox
    Public WithEvents _Check_2 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_3 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_4 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_5 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_3 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_4 As System.Windows.Forms.TextBox
    Public WithEvents _Check_6 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_7 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_5 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_6 As System.Windows.Forms.TextBox
    Public WithEvents _Check_8 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_9 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_10 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_11 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_7 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_8 As System.Windows.Forms.TextBox
    Public WithEvents _Check_12 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_9 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_10 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_11 As System.Windows.Forms.TextBox
    Public WithEvents _Check_13 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_14 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_15 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_16 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_17 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_18 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_19 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_20 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_21 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_22 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_23 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_24 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_25 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_26 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_27 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_28 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_29 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_30 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_31 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_32 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_33 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_34 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_35 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_36 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_37 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_38 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_39 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_40 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_41 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_42 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_43 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_44 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_12 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_13 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_14 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_15 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_16 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_17 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_18 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_19 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_20 As System.Windows.Forms.TextBox
    Public WithEvents _Check_45 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_46 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_21 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_22 As System.Windows.Forms.TextBox
    Public WithEvents _Check_47 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_48 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_49 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_50 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_51 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_52 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_53 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_54 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_55 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' _TextBox_24 and _Check_55 are the highest numbers; a new control should continue as
    ''' _TextBox_25 or _Check_56 so both sequences stay unbroken from 1.
    ''' </summary>
    Public WithEvents _TextBox_23 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_24 As System.Windows.Forms.TextBox
End Class
