' Code-behind for an ACORD Evidence of Property Insurance entry form, built on frmLegacyACORDForm
' and implementing ISignaturedForm. The constructor runs the designer's InitializeComponent first,
' then sets the base-class title and two flags, so all controls exist before the base class sees
' those settings. Dispose releases the designer's component container only on an explicit dispose,
' then always defers to the base form. The fields hold the form's controls, declared WithEvents so
' event handlers can bind to them with Handles clauses, along with a signature id that starts
' unset.
Partial Friend Class frmEvidence
    Inherits frmLegacyACORDForm
    Implements ISignaturedForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The title is set after InitializeComponent so that a designer-generated value cannot
        ' overwrite it.
        LongFormName = "ACORD Evidence of Property Insurance"

        ' Index numbering here starts at 1, matching the text box fields below, which run from
        ' _TextBox_1 with no _TextBox_0.
        Me.ZeroBasedControlIndexes = False
        Me.WriteCount = False
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when the call comes from the finalizer. Managed components are
        ' released only on an explicit Dispose, because other managed objects may already be
        ' finalized on the finalizer path.
        If Disposing Then
            ' The components container stays Nothing when the designer created no components that
            ' need it, so the null check avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs on both paths, so the base form always releases its own resources.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Starts at -1 rather than the Integer default of 0, so a form that has no id yet can be told
    ''' apart from one holding 0.
    ''' </summary>
    Private _SignatureID As Integer = -1

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new control to one moves any Handles-bound
    ''' handlers onto that control. Setting one to Nothing detaches them.
    ''' </summary>
    Public WithEvents _TextBox_87 As System.Windows.Forms.TextBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Both picture boxes and the button are declared the same way as the text boxes, so Handles
    ''' clauses can bind to them.
    ''' </summary>
    Public WithEvents picSign As System.Windows.Forms.PictureBox
    Public WithEvents cmdSel As System.Windows.Forms.Button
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
    Public WithEvents _TextBox_20 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The only check box field sits in the text box sequence between 20 and 21, and it has its own
    ''' numbering.
    ''' </summary>
    Public WithEvents _Check_1 As System.Windows.Forms.CheckBox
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
    Public WithEvents _TextBox_50 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_51 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_52 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_53 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_54 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_55 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_56 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_57 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_58 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_59 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_60 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_61 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_62 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_63 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_64 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_65 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_66 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_67 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_68 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_69 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_70 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_71 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_72 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The text box fields run without a gap from 1 to 73, plus _TextBox_87 declared at the top.
    ''' </summary>
    Public WithEvents _TextBox_73 As System.Windows.Forms.TextBox

End Class
