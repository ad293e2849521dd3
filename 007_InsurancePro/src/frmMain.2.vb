' Holds the main window's own state and its menu and status controls, as one piece of the partial
' frmMain form. The constructor first builds the designer controls and then gives datUpdate a
' fresh dataset. Dispose releases the designer's component container before the base form. The
' fields hold a list of record-lock entries, a dataset, a lock object and three flags that all
' start False. Option Strict Off permits late binding and implicit narrowing conversions
' throughout the class.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports IP.IPCore.Data.Client
Imports RI = IP.IPCore.Data.Client.Database

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    Private bForcingUpdate As Boolean = False

    ''' <summary>
    ''' Created empty with each form instance. Friend access lets any code in the same assembly read
    ''' the list or add and remove RecordLockInfo entries.
    ''' </summary>
    Friend m_lstRecordLockWatches As New List(Of RecordLockInfo)

    ''' <summary>
    ''' Dim at class level makes this field Private, and its initializer runs once per form before
    ''' the constructor body.
    ''' </summary>
    Dim adoValid As New IPDataControls.IPDataSet

    ''' <summary>
    ''' A bare Object carries no data, so it is suited only to serve as a SyncLock target for the
    ''' two flags below.
    ''' </summary>
    Private accessLock As Object = New Object
    Private endThread As Boolean = False
    Private keepRunning As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        ' This runs after InitializeComponent, so the designer setup cannot rely on datUpdate, and
        ' any value assigned to it earlier is replaced by this new dataset.
        datUpdate = New IPDataControls.IPDataSet
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only when Disposing is True, meaning Dispose was called
        ' directly rather than from a finalizer. The Nothing check covers a form whose designer
        ' created no component container.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs in both cases and comes last, so the form's handle and child controls
        ' are freed after the container.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer

    Public WithEvents Timer_KeepAlive_and_LockWatcher As System.Windows.Forms.Timer
    Public WithEvents sbStatusBar As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' A VB6 compatibility control array, which groups menu items under one name and reaches each
    ''' one by index, the way VB6 control arrays did.
    ''' </summary>
    Public WithEvents line As Global.Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
    ''' <summary>
    ''' WithEvents on these fields lets event handlers attach through Handles clauses, and they
    ''' re-attach whenever a field is reassigned.
    ''' </summary>
    Public WithEvents mnuMM As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnubar As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _line_0 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuBack As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuRest As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFileBar0 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuOpt As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFileBar3 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAddClient As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuViewStatusBar As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuClient As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuRecPay As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuWriteCheck As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFindPay As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuBank As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuChkReg As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuRecon As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuComm As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPay As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAgencyInfo As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAgents As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuCo As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAgency As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEmail As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMail As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuReport As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFollowup As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuARAP As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuBCheck As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmdFields As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuContact As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuProcess As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSetupIvans As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuViewTrans As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents line0 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuData As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuRater As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuExcel As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDownload As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAutoQ As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHome As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuCom As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMobil As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuCommAuto As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuNetSpeed As System.Windows.Forms.ToolStripMenuItem

End Class
