' Declares the state of a client-information window: the controls it shows and the fields its
' logic keeps between events. The layout is built from nested SplitContainer controls, with a
' banner pane and a content pane for most sections (certificate holders, scanned images, forms and
' letters, other policies, payment history, endorsements, notes, emails). A TreeView handles
' navigation, and Telerik RadGridView, ListView and DataGridView grids show the records.
' Background work uses two BackgroundWorker instances, an AutoResetEvent and a collection of tasks
' that each yield a cloud-storage file, while delegate and AsyncCallback fields hold targets for
' asynchronous loads and downloads. The class implements ICSQueueSubscriber, so it can be passed
' wherever that interface is expected.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.IO
Imports Chilkat
Imports com.mosso.api.model._1._0
Imports iFormControls
Imports PRISATRO.Components.Imaging
Imports PRISATRO.Components.Imaging.DocumentControls
Imports InsurancePro.IPDataControls
Imports InsurancePro.Windows7.Functions
Imports InsurancePro.BusinessObjects
Imports InsurancePro.UIExtensions
Imports PRISATRO.IP.Service.BL.Common
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Windows.Forms.Functions
Imports mshtml
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports SautinSoft
Imports Telerik.WinControls.UI

Partial Friend Class frmClientInfo
	Inherits System.Windows.Forms.Form
	Implements ICSQueueSubscriber

#Region "Windows Form Designer generated code "
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' MBindingCollection comes from the Microsoft.VisualBasic.Compatibility library and binds
	''' control properties to a data source in the VB6 style.
	''' </summary>
	Private ADOBind_datLoad As Microsoft.VisualBasic.Compatibility.VB6.MBindingCollection
    Public cmdLogoOpen As System.Windows.Forms.OpenFileDialog
	''' <summary>
	''' A control declared WithEvents can have handlers attached through Handles clauses; assigning
	''' a new object to such a field moves those handlers from the old object to the new one.
	''' </summary>
	Friend WithEvents txtEndDate As System.Windows.Forms.DateTimePicker
	Friend WithEvents txtCancel As System.Windows.Forms.DateTimePicker
	Friend WithEvents txtDate As System.Windows.Forms.DateTimePicker
	Friend WithEvents lvEndorse As System.Windows.Forms.ListView
	Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
	Friend WithEvents lvCerts As System.Windows.Forms.ListView
	Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
	Friend WithEvents lvPolicies As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents ColumnHeader20 As ColumnHeader
    Friend WithEvents ColumnHeader26 As ColumnHeader
    Friend WithEvents ColumnHeader27 As ColumnHeader
    Friend WithEvents ColumnHeader28 As ColumnHeader
    Friend WithEvents splitMain As SplitContainer
    Friend WithEvents splitMainContent As SplitContainer
    Friend WithEvents splitMainMenu As SplitContainer
    Friend WithEvents splitCertHolders As SplitContainer
    Friend WithEvents splitCertHoldersBanner As SplitContainer
    Friend WithEvents splitScannedImages As SplitContainer
    Friend WithEvents splitScannedImagesBanner As SplitContainer
    Friend WithEvents ifcCertHoldersBanner As iFormControls.iFormCaption
    Friend WithEvents IFormAlphaColor1 As iFormControls.iFormAlphaColor
    Friend WithEvents ifcScannedImagesBanner As iFormControls.iFormCaption
    Friend WithEvents splitScannedImagesContent As SplitContainer
    Friend WithEvents splitFormsLetters As SplitContainer
    Friend WithEvents splitOtherPolicies As SplitContainer
    Friend WithEvents splitOtherPoliciesBanner As SplitContainer
    Friend WithEvents ifcFormsLettersBanner As iFormControls.iFormCaption
    Friend WithEvents splitFormsLettersContent As SplitContainer
    Friend WithEvents splitFormsLettersMenuTop As SplitContainer
    Friend WithEvents splitFormsLettersMenuContent As SplitContainer
    Friend WithEvents splitFormsLettersContentTop As SplitContainer
    Friend WithEvents splitFormsLettersContentMain As SplitContainer
    Friend WithEvents splitPaymentHistory As SplitContainer
    Friend WithEvents splitPaymentHistoryBanner As SplitContainer
    Friend WithEvents splitPaymentHistoryContentTop As SplitContainer
    Friend WithEvents splitPaymentHistoryContentMiddle As SplitContainer
    Friend WithEvents splitPaymentHistoryContentBottom As SplitContainer
    Friend WithEvents splitEndorsements As SplitContainer
    Friend WithEvents splitEndorsementsBanner As SplitContainer
    Friend WithEvents ifcEndorsementsBanner As iFormControls.iFormCaption
    Friend WithEvents splitEndorsementsContent As SplitContainer
    Friend WithEvents splitNotes As SplitContainer
    Friend WithEvents splitNotesBanner As SplitContainer
    Friend WithEvents ifcNotesBanner As iFormControls.iFormCaption
    Friend WithEvents splitEmails As SplitContainer
    Friend WithEvents splitEmailsBanner As SplitContainer
    Friend WithEvents ifcEmailsBanner As iFormControls.iFormCaption
    Friend WithEvents splitEmailsContent As SplitContainer
    Private WithEvents _lblClient_11 As Label
    Friend WithEvents ifcOtherPoliciesBanner As iFormControls.iFormCaption
    Friend WithEvents splitOtherPoliciesContent As SplitContainer
    Private WithEvents pnlSummary As Panel
    Private WithEvents _lblInfoFld_16 As Label
    Public WithEvents _lblAdd_2 As Label
    Public WithEvents _lblAdd_3 As Label
    Private WithEvents _lblInfoFld_11 As Label
    Public WithEvents lblAgent As Label
    Private WithEvents _lblInfoFld_5 As Label
    Private WithEvents lblNSF As iFormControls.iFormCaption
    Private WithEvents ilsIconList As ImageList
    Public WithEvents cboClientG As TextBox
    ''' <summary>
    ''' RadGridView is the Telerik WinForms grid, so its row, column and event model differs from
    ''' the standard DataGridView used for emails below.
    ''' </summary>
    Private WithEvents rgvForms As Telerik.WinControls.UI.RadGridView
    Private WithEvents splitNotesContent As SplitContainer
    Private WithEvents txtMemoText As TextBox
    Private WithEvents btnDone As Button
    Private WithEvents lblFakeBox As Label
    Private WithEvents txtMemo As TextBox
    Private WithEvents chkShowAssocNotes As CheckBox
    Private WithEvents rgvACORDForms As Telerik.WinControls.UI.RadGridView
    Private WithEvents ilNavigation As ImageList
    Private WithEvents txtEndDesc As TextBox
    Private WithEvents txtEndPremiumChange As TextBox
    Private WithEvents txtEndProratedPremiumChange As TextBox
    Private WithEvents dgvEmails As DataGridView
    Private WithEvents chkSortImagesAlphabetically As CheckBox
    Private WithEvents colEmailRecipient As DataGridViewTextBoxColumn
    Private WithEvents colEmailSubject As DataGridViewTextBoxColumn
    Private WithEvents colEmailDate As DataGridViewTextBoxColumn
    Private WithEvents colEmailFolder As DataGridViewTextBoxColumn
    Private WithEvents rgvPayments As Telerik.WinControls.UI.RadGridView
    Private WithEvents rgvWithdrawals As Telerik.WinControls.UI.RadGridView
    Friend WithEvents mnuBridgeTELLEVIA As ToolStripMenuItem
    Private WithEvents picLoading As PictureBox
    Private WithEvents lblRequestUpdate As Label
    Private WithEvents chkShowRelatedScans As CheckBox
    Friend WithEvents TT2ToolStripMenuItem As ToolStripMenuItem
    Private WithEvents chkShowRelatedForms As CheckBox
    Private WithEvents chkShowRelatedLetters As CheckBox
    Private WithEvents chkShowAssocEmails As CheckBox
    Friend WithEvents FileTimer1 As Timer
    Private WithEvents _lblInfo20 As Label
    Friend WithEvents TitleBar1 As TitleBar
    ''' <summary>
    ''' WebBrowser wraps an ActiveX browser control, so it must be created and used on the form's
    ''' single-threaded apartment UI thread; the mshtml import supplies the types for its document
    ''' object model.
    ''' </summary>
    Private WithEvents pdfViewer2 As WebBrowser
    Private WithEvents lblSavedForms As Label
    Private WithEvents rgvNotes As Telerik.WinControls.UI.RadGridView
    Private WithEvents rdoNewEndHC As RadioButton
    Private WithEvents tvNavigate As TreeView
#End Region

    ''' <summary>
    ''' Win32 message identifiers written in decimal: 33 is 0x21, WM_MOUSEACTIVATE, sent when the
    ''' mouse is clicked in an inactive window, and 28 is 0x1C, WM_ACTIVATEAPP, sent when activation
    ''' moves between this application and another.
    ''' </summary>
    Private Const WM_MOUSEACTIVATE As Integer = 33
    Private Const WM_ACTIVATEAPP As Integer = 28

    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so handlers there must not touch controls directly;
    ''' ProgressChanged and RunWorkerCompleted are raised through the synchronization context that
    ''' was current when RunWorkerAsync was called, which is the UI thread when this form starts the
    ''' worker.
    ''' </summary>
    Private WithEvents Backgroundworker1 As BackgroundWorker
    Private WithEvents task_worker As BackgroundWorker
    ''' <summary>
    ''' Each Set releases only one waiting thread and then resets the event to unsignaled on its
    ''' own, so one Set matches at most one WaitOne; a Set made when no thread is waiting stays
    ''' pending until the next WaitOne.
    ''' </summary>
    Private _resetEvent As System.Threading.AutoResetEvent
    ''' <summary>
    ''' ObservableCollection raises CollectionChanged on whichever thread adds or removes an item,
    ''' so any handler that updates controls runs on that thread and not necessarily on the UI
    ''' thread.
    ''' </summary>
    Private tasks As ObservableCollection(Of Task(Of CloudStorage.CSFile))

    ''' <summary>
    ''' None of the fields below has an initializer, so each starts as 0, False or Nothing until
    ''' code assigns it; the data sets, fonts, lists, business objects and delegates must be
    ''' assigned before any member is called on them.
    ''' </summary>
    Private _ChosenRecordID As Integer
    Private m_bSkipEndorsementEvents As Boolean
    Private bFormLoading As Boolean 'boolean variable to determine if the form is loading. if it is true, then do not change form check. THIS IS FOR SCANNING
    Private bRefreshNotes As Boolean    'if saved notes, refresh the list of notes?
    Private bCancelDateLeaving As Boolean   'right before the date is leaving, if they push the X thing, and make the date null, do not recalculate the 10 day premium.
    Private hasWarnedPDF As Boolean
    Private cancelling As Boolean
    Private noteID As Integer
    Private webSite As String
    ''' <summary>
    ''' At class level, Dim declares a Private field, so these fields have the same access as the
    ''' Private fields around them.
    ''' </summary>
    Dim cantEdit As Boolean
    Private isMonthly As Boolean
    Dim tookPayment As Boolean
    Dim viewingDetails As Boolean   'if the person is viewing details, do not let them refresh the fields.
    Private deletingMe As Boolean      'are they deleting THE client, not just a note
    Private comPer As Double
    Private descDblClicked As Boolean   'did they click into the description via the listbox DblClick? If so, they may run the notes function
    Private scanningDone As Boolean 'an extra check to determine when they press cancel, to make sure UNLAODSCAN is not called twice.
    Private selectedEmailMessage As Chilkat.Email
    Private lastWasTask As Boolean
    'paging things
    Private currentpage As Integer
    Private pagesize As Integer
    Private totalPages As Integer
    Private totalRecords As Integer
    Private datAdo As IPDataSet
    Private datOther As IPDataSet
    Private datRen As IPDataSet
    Private m_Company As Company
    ''' <summary>
    ''' Font implements IDisposable, and each Font assigned to these fields keeps an unmanaged GDI
    ''' handle until it is disposed.
    ''' </summary>
    Private m_SelectedNodeFont As Font
    Private m_UnselectedNodeFont As Font
    Private m_HoveredNodeFont As Font
    ''' <summary>
    ''' These fields hold plain references, so a node removed from the tree stays referenced here
    ''' until the field is assigned again.
    ''' </summary>
    Private m_SelectedNode As TreeNode
    Private m_HoveredNode As TreeNode
    Private m_Note As String
    Private htmlView As HtmlViewDefinition
    Private m_bLoadingList As Boolean
    Private NewEndorsements As List(Of Endorsement)
    Private displayDriverEnd As Object
    Private m_Policy As PolicyHolder

    Private _PrimaryAgent As Agent
    Private _Company As Company
    Private _LocationOfPolicy As AgencyLocation
    Private OpenSupplementalFileTarget As CloudStorage.CSFileDelegateCallback
    ''' <summary>
    ''' AsyncCallback is the .NET asynchronous-programming-model completion signature: it receives
    ''' the IAsyncResult of a Begin-style call and runs on the thread that finishes the operation,
    ''' which need not be the UI thread.
    ''' </summary>
    Private LoadObjectDetailsAsyncCompletedCallback As AsyncCallback
    ''' <summary>
    ''' The field's type is LoadObjectDetailsAsyncDelegate, so any target assigned to it must match
    ''' that delegate's signature.
    ''' </summary>
    Private LoadObjectListAsyncTarget As LoadObjectDetailsAsyncDelegate
    Private LoadBasicListAsyncCompletedCallback As AsyncCallback
    Private AddListItemTarget As AddListItemDelegate
    Private LoadFavoritesAsyncTarget As LoadBasicListAsyncDelegate
    Private DownloadEmailCompletedTarget As CloudStorage.CSFileDelegateCallback

End Class
