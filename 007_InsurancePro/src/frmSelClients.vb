' Defines the designer half of a client-selection child form: the controls it hosts and a few
' fields of form state. Creating the form builds its controls, makes it a child of the main window
' and shows that window. The controls are grouped into four numbered step boxes, a print-letters
' box, an other-options box, and panels for printing labels, more options and an event filter.
' Dispose releases the designer's component container before the base form cleans up.
Imports PRISATRO.Insurance.AU.Shared
Imports excel = Microsoft.Office.Interop.Excel
Imports PRISATRO.Components.Commons
Imports ITSkin.BL.Common
Imports ITSkin.BL.Reports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmSelClients
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Runs InitializeComponent first so that every control field below exists before any other
    ''' work on the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' frmMain here is the Visual Basic default instance, so every new instance of this form
        ' attaches to that one main window. WinForms throws if that window is not an MDI
        ' container.
        MdiParent = frmMain
        ' Shows the main window so that this child has a visible parent to appear inside.
        frmMain.Show()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not when called from
        ' finalization. MyBase.Dispose runs in both cases.
        If Disposing Then
            ' components stays Nothing when the designer added no components, so this check avoids
            ' a null reference.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents cboField As System.Windows.Forms.ComboBox
    Public WithEvents txtEdit As System.Windows.Forms.TextBox
    Public WithEvents cboEdit As System.Windows.Forms.ComboBox
    Public WithEvents imgHelp As System.Windows.Forms.PictureBox
    Public WithEvents imgLoad As System.Windows.Forms.PictureBox
    Public WithEvents imgSave As System.Windows.Forms.PictureBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents cboMonths As System.Windows.Forms.ComboBox
    Friend WithEvents txtEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents rgvQuery As Telerik.WinControls.UI.RadGridView
    Friend WithEvents pnlPrintLabels As System.Windows.Forms.Panel
    Friend WithEvents btnCancelPrintLabels As System.Windows.Forms.Button
    Friend WithEvents btnPrintPrintLabels As System.Windows.Forms.Button
    Friend WithEvents pnlMoreOptions As System.Windows.Forms.Panel
    Friend WithEvents btnCancelOptions As System.Windows.Forms.Button
    Friend WithEvents btnMoreOptSelect As System.Windows.Forms.Button
    Friend WithEvents cmbCriteria As System.Windows.Forms.ComboBox
    Friend WithEvents btnClearList As System.Windows.Forms.Button
    Friend WithEvents btnAddToList As System.Windows.Forms.Button
    Friend WithEvents pnlEventFilter As System.Windows.Forms.Panel
    Friend WithEvents grpStep3 As System.Windows.Forms.GroupBox
    Friend WithEvents grpStep1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpStep2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrintLetter As System.Windows.Forms.Button
    Friend WithEvents btnSendEmail As System.Windows.Forms.Button
    Friend WithEvents btnPrintLabels As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpStep4 As System.Windows.Forms.GroupBox
    Friend WithEvents grpOtherOptions As System.Windows.Forms.GroupBox
    Friend WithEvents grpPrintLetters As System.Windows.Forms.GroupBox
    Friend WithEvents _lvChecks_ColumnHeader_6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
#End Region
    Dim sel As Short
    Dim editingGrid As Boolean

    ''' <summary>
    ''' Each form instance gets its own empty Hashtable when it is constructed.
    ''' </summary>
    Private m_HashListed As New Hashtable

    ''' <summary>
    ''' These three fixed captions name the ways of choosing clients: by event date, by name or
    ''' policy number, and by query.
    ''' </summary>
    Const m_strEvent As String = "By Event Date"
    Const m_strNamePolicy As String = "By Name/Policy Number"
    Const m_strByQuery As String = "By Query"

End Class
