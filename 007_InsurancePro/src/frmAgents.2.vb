' Declares the controls and per-instance state of an MDI child form for agents, and attaches the
' form to the main window when it is constructed. Field initializers run before the constructor
' body, so the API client, the bank account list, the lock object, the task collection and an
' unstarted worker thread all exist before InitializeComponent builds the controls.
Imports InsurancePro.AgencyBuzzBridge

Partial Class frmAgents
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses, and Public
    ''' exposes each control to code outside the form.
    ''' </summary>
    Public WithEvents txtOld As System.Windows.Forms.TextBox
    Public WithEvents txtPass As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents pnlPasswordChange As System.Windows.Forms.GroupBox
    Public WithEvents txtFlatFee As System.Windows.Forms.TextBox
    Public WithEvents txtPwd As System.Windows.Forms.TextBox
    Public WithEvents chkPreFill As System.Windows.Forms.CheckBox
    Public WithEvents chkMail As System.Windows.Forms.CheckBox
    Public WithEvents chkRec As System.Windows.Forms.CheckBox
    Public WithEvents chkSet As System.Windows.Forms.CheckBox
    Public WithEvents chkDel As System.Windows.Forms.CheckBox
    Public WithEvents chkDaily As System.Windows.Forms.CheckBox
    Public WithEvents chkBus As System.Windows.Forms.CheckBox
    Public WithEvents chkCheck As System.Windows.Forms.CheckBox
    Public WithEvents chkAdmin As System.Windows.Forms.CheckBox
    Public WithEvents chkPost As System.Windows.Forms.CheckBox
    Public WithEvents cboLoc As System.Windows.Forms.ComboBox
    Public WithEvents lstAgents As System.Windows.Forms.ListBox
    Public WithEvents txtCity As System.Windows.Forms.TextBox
    Public WithEvents txtAdd As System.Windows.Forms.TextBox
    Public WithEvents txtName As System.Windows.Forms.TextBox
    Public WithEvents txtZip As System.Windows.Forms.TextBox
    Public WithEvents txtPh1 As System.Windows.Forms.TextBox
    Public WithEvents txtPh2 As System.Windows.Forms.TextBox
    Public WithEvents txtComm As System.Windows.Forms.TextBox
    Public WithEvents txtNote As System.Windows.Forms.TextBox
    Public WithEvents txtUser As System.Windows.Forms.TextBox
    Public WithEvents lblOptions As System.Windows.Forms.Label
    Public WithEvents pnlOptions As System.Windows.Forms.Panel
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents imgHelp As System.Windows.Forms.PictureBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents lblDetail As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents lblID As System.Windows.Forms.Label
    Public WithEvents lblLoc As System.Windows.Forms.Label
    Public WithEvents picSign As System.Windows.Forms.PictureBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents lblSignMsg As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents pnlSignature As System.Windows.Forms.GroupBox

    Dim onStat As Boolean = False
    Dim onSign As Boolean = False

    ''' <summary>
    ''' Two fixed locations, one at the origin and one far from it at 5000,5000.
    ''' </summary>
    Dim ViewablePoint As New Point(0, 0)
    Dim HiddenPoint As New Point(5000, 5000)
    Private bLockTabs As Boolean = False

    Private BankAccountList As New BankAccounts

    ''' <summary>
    ''' Runs once per form instance, and the IsTestOrDeveloperMachine result at that moment decides
    ''' which API endpoint this form uses.
    ''' </summary>
    Private ab As api26 = WebReferenceHelper.GetAgencyBuzzApi(IsTestOrDeveloperMachine())

    Private cacheLock As Object = New Object
    ''' <summary>
    ''' The thread is created with LoadCacheThread as its entry point but is not started here, and a
    ''' Thread object can be started only once.
    ''' </summary>
    Private Cachethrd As New System.Threading.Thread(AddressOf LoadCacheThread)
    ''' <summary>
    ''' An ObservableCollection raises CollectionChanged whenever tasks are added or removed.
    ''' </summary>
    Private tasks As New System.Collections.ObjectModel.ObservableCollection(Of Task(Of CloudStorage.CSFile))
    Private checkPassFlag As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
        ' Setting MdiParent throws unless frmMain is an MDI container, and My.Forms creates
        ' frmMain's default instance if none exists yet.
        MdiParent = My.Forms.frmMain
        My.Forms.frmMain.Show()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are released only on an explicit Dispose call, not during finalization, while
        ' the base Dispose runs in both cases.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

End Class
