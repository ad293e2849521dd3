' Holds the constructors, disposal and client-identifier state for an email form shown as an MDI
' child of frmMain. Both constructors build the designer controls before setting the MDI parent.
' The two-argument constructor also stores a client id and fills the compose client box from it.
' Delegate fields bind local methods as callbacks for asynchronous email loading and for opening
' supplemental files.
Imports System.Security.Cryptography
Imports System.Threading.Tasks
Imports BusinessObjects
Imports Telerik.WinControls
Imports ExcelImport
Imports InsurancePro.CloudStorage
Partial Class frmEmail
    Inherits System.Windows.Forms.Form
    Public WithEvents lblStatus As System.Windows.Forms.Label

    'other declarations
    Private fBusy As Boolean = False
    Dim addingNewEmailAccount As Boolean = False
    Dim editingEmailAccount As Boolean = False
    Dim firstClick As Boolean = True
    Dim loadingMsg As Boolean = False
    Dim orderAsc As Boolean = True 'ListView sort order
    Private ilvToSortColumn As Integer = -1
    Private sMsg As String = String.Empty
    Private savingEmailFileName As String = String.Empty
    Public WithEvents htmlEmailEditor As New Design.Editor()
    Private emailMessage As New Chilkat.Email()
    Private emailAccountAuthentications As New IPEmailAccountController()
    Private WithEvents Backgroundworker1 As New System.ComponentModel.BackgroundWorker()
    Private WithEvents task_worker As New System.ComponentModel.BackgroundWorker()
    Private tasks As New System.Collections.ObjectModel.ObservableCollection(Of Task(Of CSFile))()
    Private Entityctr As Int16 = 0

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MdiParent = frmMain
    End Sub

    'Closing Dispose() method.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Designer components are released only when disposal comes from managed code, while the
        ' base disposal below runs in every case.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If

        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Stays -1 unless the two-argument constructor or a caller assigns RecordID.
    ''' </summary>
    Private _RecordID As Integer = -1
    Private OpenSupplementalFileTarget As CSFileDelegateCallback = AddressOf OpenSupplementalFileCallback
    Private LoadEmailDetailsAsyncCompletedCallback As AsyncCallback = AddressOf LoadEmailDetailsAsyncCompleted
    Private LoadEmailListAsyncTarget As LoadEmailDetailsAsyncDelegate = AddressOf LoadEmailListDetailsAsync

    Public Sub New(ByVal l_Clientid As Integer, ByVal l_ClientName As String)
        InitializeComponent()
        MdiParent = frmMain
        RecordID = l_Clientid
        ' A zero or negative id leaves the compose client box unchanged, so New(0, "Acme") stores
        ' 0 but shows no name.
        If RecordID > 0 Then
            txtSelectedClientCompose.Text = l_ClientName
        End If
    End Sub

    Public Property RecordID() As Integer
        Get
            Return Me._RecordID
        End Get
        Set(ByVal value As Integer)
            Me._RecordID = value
        End Set
    End Property

End Class
