Partial Class frmClientInfo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByRef policy As PolicyHolder)
        MyBase.New()
        Backgroundworker1 = New System.ComponentModel.BackgroundWorker()
        task_worker = New System.ComponentModel.BackgroundWorker()
        _resetEvent = New System.Threading.AutoResetEvent(False)
        tasks = New System.Collections.ObjectModel.ObservableCollection(Of Task(Of InsurancePro.CloudStorage.CSFile))()
        _ChosenRecordID = -1
        bFormLoading = False
        bRefreshNotes = False
        bCancelDateLeaving = False
        hasWarnedPDF = False
        webSite = String.Empty
        scanningDone = False
        lastWasTask = False
        datAdo = New InsurancePro.IPDataControls.IPDataSet()
        datOther = New InsurancePro.IPDataControls.IPDataSet()
        datRen = New InsurancePro.IPDataControls.IPDataSet()
        m_Company = Nothing
        m_SelectedNodeFont = New System.Drawing.Font("Arial", 10.0F, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        m_UnselectedNodeFont = New System.Drawing.Font("Arial", 10.0F, System.Drawing.FontStyle.Regular)
        m_HoveredNodeFont = New System.Drawing.Font("Arial", 10.0F, System.Drawing.FontStyle.Italic)
        m_SelectedNode = Nothing
        m_HoveredNode = Nothing
        m_Note = Nothing
        m_bLoadingList = False
        displayDriverEnd = True
        m_Policy = Nothing
        OpenSupplementalFileTarget = New InsurancePro.CloudStorage.CSFileDelegateCallback(AddressOf OpenSupplementalFileCallback)
        LoadObjectDetailsAsyncCompletedCallback = New System.AsyncCallback(AddressOf LoadObjectDetailsAsyncCompleted)
        LoadObjectListAsyncTarget = New frmClientInfo.LoadObjectDetailsAsyncDelegate(AddressOf LoadObjectListDetailsAsync)
        LoadBasicListAsyncCompletedCallback = New System.AsyncCallback(AddressOf LoadBasicListAsyncCompleted)
        AddListItemTarget = New frmClientInfo.AddListItemDelegate(AddressOf AddListItem)
        LoadFavoritesAsyncTarget = New frmClientInfo.LoadBasicListAsyncDelegate(AddressOf LoadFavoritesAsync)
        DownloadEmailCompletedTarget = New InsurancePro.CloudStorage.CSFileDelegateCallback(AddressOf DownloadEmailCompleted)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = frmMain
        VB6_AddADODataBinding()

        m_Policy = policy

        'Add any initialization after the InitializeComponent() call.

    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso Not IsDisposed Then ' Mono disposes a closed MDI child twice (its MDI client, then the close)
            VB6_RemoveADODataBinding()
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents lstItems As System.Windows.Forms.ListBox
    Public WithEvents lstCat As System.Windows.Forms.ListBox
    Public WithEvents _imgHelp_2 As System.Windows.Forms.PictureBox
    Public WithEvents _imgHelp_1 As System.Windows.Forms.PictureBox
    Public WithEvents lblSelect As System.Windows.Forms.Label

    Public WithEvents _label_11 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents lblFormDelete As System.Windows.Forms.Label
    Public WithEvents sendEmail As System.Windows.Forms.Label
    Public WithEvents sendFax As System.Windows.Forms.Label
    Public WithEvents pnlFormsLetters As System.Windows.Forms.Panel
    Public WithEvents lstDesc As System.Windows.Forms.ListBox

    Public WithEvents lblScanDate As System.Windows.Forms.Label
    Public WithEvents lblImageEmail As System.Windows.Forms.Label
    Public WithEvents lblScan As System.Windows.Forms.Label
    Public WithEvents lblImageOpen As System.Windows.Forms.Label
    Public WithEvents lblImageDelete As System.Windows.Forms.Label
    Public WithEvents pnlScannedImages As System.Windows.Forms.Panel

    Public WithEvents _imgHelp_0 As System.Windows.Forms.PictureBox
    Public WithEvents _lblClient_10 As System.Windows.Forms.Label

    Public WithEvents lblAddNote As System.Windows.Forms.Label
    Public WithEvents lblEditNote As System.Windows.Forms.Label
    Public WithEvents lblPrintNote As System.Windows.Forms.Label
    Public WithEvents pnlNotes As System.Windows.Forms.Panel
    Public WithEvents txtUEAg2 As System.Windows.Forms.TextBox
    Public WithEvents txtUEAg1 As System.Windows.Forms.TextBox
    Public WithEvents txtUEP As System.Windows.Forms.TextBox
    Public WithEvents txtUEC As System.Windows.Forms.TextBox
    Public WithEvents txtReason As System.Windows.Forms.TextBox
    Public WithEvents lblCancelAgent2CommPaid As System.Windows.Forms.Label
    Public WithEvents lblCancelAgent1CommPaid As System.Windows.Forms.Label
    Public WithEvents lblCancelAgencyCommPaid As System.Windows.Forms.Label
    Public WithEvents lblCancelPremiumPaid As System.Windows.Forms.Label
    Public WithEvents lblCancelEarned As System.Windows.Forms.Label
    Public WithEvents lblCancelTitle As System.Windows.Forms.Label
    Public WithEvents pnlCancel As System.Windows.Forms.GroupBox
    Public WithEvents txtEndComm As System.Windows.Forms.TextBox
    Public WithEvents txtEndPmt As System.Windows.Forms.TextBox
    Public WithEvents txtOther As System.Windows.Forms.TextBox
    Public WithEvents txtDesc As System.Windows.Forms.TextBox
    Public WithEvents _label_17 As System.Windows.Forms.Label
    Public WithEvents _label_14 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents _label_13 As System.Windows.Forms.Label
    Public WithEvents _label_2 As System.Windows.Forms.Label
    Public WithEvents pnlNewEnd As System.Windows.Forms.GroupBox
    Public WithEvents lblEndorse As System.Windows.Forms.Label
    Public WithEvents _lblClient_7 As System.Windows.Forms.Label
    Public WithEvents _label_4 As System.Windows.Forms.Label
    Public WithEvents _label_5 As System.Windows.Forms.Label
    Public WithEvents _label_6 As System.Windows.Forms.Label
    Public WithEvents lblInitPrem As System.Windows.Forms.Label
End Class
