' Defines a form that opens as an MDI child of frmMain and derives from frmLegacyACORDForm. Its
' constructor builds the designer controls first and then attaches the form to the main window.
' Its Dispose override releases the designer component container before handing off to the base
' class. The rest of the partial class declares the public text boxes, check boxes, picture boxes
' and button that other code fills and reads by name, plus one private integer that starts at -1.
Partial Friend Class frmLiabCert
    Inherits InsurancePro.frmLegacyACORDForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Set the form's Mdi Parent to the MainForm
        Me.MdiParent = frmMain

        ' Showing the parent makes sure the host window is on screen so this child can show inside
        ' it; calling Show on a form that is already visible changes nothing.
        frmMain.Show()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True when called through Dispose() and False from the finalizer, so managed
        ' components are released only in the first case.
        If Disposing Then
            ' The components container can be Nothing when the designer added nothing that needs
            ' it, so it is checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the inherited form still frees its own window and
        ' controls.
        MyBase.Dispose(Disposing)
    End Sub

#Region " Data Binding Code "
    ''' <summary>
    ''' A class-level Dim is Private, so only this class can reach the value, and nothing in this
    ''' file changes it from -1.
    ''' </summary>
    Dim _SignatureID As Integer = -1

#End Region

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class bind event handlers to these fields, and Public
    ''' lets other code read and set the controls directly.
    ''' </summary>
    Public WithEvents _TextBox_98 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_97 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_96 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_95 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_94 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_93 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_92 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_91 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_99 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Both picture boxes are declared between the text boxes with no gap, so find them by name
    ''' rather than by position.
    ''' </summary>
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents picSign As System.Windows.Forms.PictureBox
    Public WithEvents _TextBox_90 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_89 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_87 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_86 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_85 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_84 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_83 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_82 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_88 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_80 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_81 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' cmdSel is the only button declared here; any Click handler for it has to refer to this
    ''' field.
    ''' </summary>
    Public WithEvents cmdSel As System.Windows.Forms.Button
    Public WithEvents _TextBox_78 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_77 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_76 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_75 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_74 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_79 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Check boxes are mixed in among the text boxes, and the numeric suffixes do not follow
    ''' declaration order, so locate a control by its full name.
    ''' </summary>
    Public WithEvents _Check_1 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_2 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_3 As System.Windows.Forms.CheckBox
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
    Public WithEvents _Check_4 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_5 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_17 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_18 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_19 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_20 As System.Windows.Forms.TextBox
    Public WithEvents _Check_6 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_7 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_21 As System.Windows.Forms.TextBox
    Public WithEvents _Check_8 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_22 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_23 As System.Windows.Forms.TextBox
    Public WithEvents _Check_9 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_24 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_25 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_26 As System.Windows.Forms.TextBox
    Public WithEvents _Check_10 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_11 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_12 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_27 As System.Windows.Forms.TextBox
    Public WithEvents _Check_13 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_14 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_28 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_29 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_30 As System.Windows.Forms.TextBox
    Public WithEvents _Check_15 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_31 As System.Windows.Forms.TextBox
    Public WithEvents _Check_16 As System.Windows.Forms.CheckBox
    Public WithEvents _Check_17 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The declarations end with _TextBox_32.
    ''' </summary>
    Public WithEvents _TextBox_32 As System.Windows.Forms.TextBox

End Class
