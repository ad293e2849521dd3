' Backs an end-of-day reconciliation form: class-level decimal totals and typed item lists hold
' the figures behind the grids, and constructors record which report to open and whether to reload
' it. On load, the company combo is filled, the reload button is shown by login title, and an
' existing report for the picker's date is checked. Then, with a positive report id, the form
' loads or reloads that report's grids; otherwise it loads the report for the selected date.
Imports VB = Microsoft.VisualBasic
Imports System
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports System.IO.Compression
Imports Telerik.WinControls.UI
Imports telerik_repo = Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Export
Imports Telerik.WinControls
Imports System.IO.Path
Imports System.ComponentModel
Imports System.Threading
Imports System.Collections.ObjectModel
Imports InsurancePro.CloudStorage
Imports InsurancePro.BusinessObjects
Imports Newtonsoft.Json

Partial Class frmEODReconciliation
    Inherits System.Windows.Forms.Form

    Private WithEvents rgvMoneyin As Telerik.WinControls.UI.RadGridView

#Region "Class Level Fields"

    Dim curtotin As Decimal = 0
    Dim totPayments As Decimal = 0
    Dim totFees As Decimal = 0
    Dim totCalcFees As Decimal = 0
    Dim totTiTleIn As Decimal = 0
    Dim totIOU As Decimal = 0
    Dim totCommin As Decimal = 0
    Dim curtotout As Decimal = 0
    Dim totUoweME As Decimal = 0
    Dim totCCBamt As Decimal = 0
    Dim totBnkDep As Decimal = 0
    Dim totSweep As Decimal = 0
    Dim totEchk As Decimal = 0
    Dim totTiTleÓut As Decimal = 0
    Dim lstIOUItems As New List(Of IOUitem)
    Dim lstUOweMe As New List(Of YouOweMeitem)
    Dim lstTitletransin As New List(Of TitleTransferItem)
    Dim lstBankDeposits As New List(Of BankDepositItem)
    Dim lstCCBatches As New List(Of CreditcardBatchItem)
    Dim lstEcheckBatches As New List(Of CreditcardBatchItem)
    Dim lstCommitems As New List(Of CommissionItem)
    Dim lstTitletransOut As New List(Of TitleTransferItem)
    Dim lstSweepItems As New List(Of SweepsItem)

    Private _EODMemo As String = String.Empty
    Friend _VerifiedStatus As String = String.Empty
    Dim lstAttach As New List(Of Supplemental)
    Dim ZMveriferid As Integer = -1
    Dim ZMverifiedDateTime As Date = Date.Parse("1/1/1900")
    Dim veriferid As Integer = -1
    Dim verifiedDateTime As Date = Date.Parse("1/1/1900")
    ''' <summary>
    ''' Stays -1 when the parameterless constructor is used; Load treats any value not above 0 as no
    ''' report and loads by the picked date instead.
    ''' </summary>
    Dim _reportid As Integer = -1
    Dim _reloadflag As Boolean = False
    Dim _Agencyreportid As Integer = -1
    Private WithEvents task_worker As New BackgroundWorker
    Dim _resetEvent As New AutoResetEvent(False)
    Private WithEvents tasks As New ObservableCollection(Of Task(Of CSFile))
    Dim _suppid As Integer = -1
    Dim _loading As Boolean = False
#End Region

#Region "Constructors"
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(reportid As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        _reportid = reportid
    End Sub

    ''' <summary>
    ''' Passing reload as True sends Load to ReloadGrids with the agency id and date stored here,
    ''' rather than LoadGrids with the report id alone.
    ''' </summary>
    Public Sub New(reportid As Integer, reload As Boolean, Agencyid As Integer, RptDate As Date)

        ' This call is required by the designer.
        InitializeComponent()
        _reportid = reportid
        _reloadflag = reload
        _Agencyreportid = Agencyid
        ' The report date is kept in _paydate, which Load passes to ReloadGrids.
        _paydate = RptDate
    End Sub

#End Region

#Region "Form Events"

    Private Sub frmEODReconciliation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If gCache.Companies.Count = 0 Then gCache.RefreshCompaniesCache()
        gCache.Companies.FillComboBox(cboCompanies, gCache.Companies.Items(0))

        ' The placeholder goes in after the fill, so index 0 is always the prompt and real
        ' companies start at index 1.
        cboCompanies.Items.Insert(0, "Please select a company")
        cboCompanies.SelectedIndex = 0

        'Show reload - If IT or ZM
        Select Case currentLogin.Title
            ' Titles are matched as exact strings, so any other title hides the button.
            Case "IT", "Zone Manager"
                btnReload.Visible = True
            Case Else
                btnReload.Visible = False
        End Select


        ' Runs before any grid loading and uses the picker's current value.
        CheckforExistingReport(DateTimePicker1.Value)

        If _reportid > 0 Then
            _loading = True
            If _reloadflag = False Then
                LoadGrids(_reportid)
            Else
                ' Only the LoadGrids path keeps _loading True; the reload path clears it again
                ' before calling ReloadGrids.
                _loading = False
                ReloadGrids(_reportid, _Agencyreportid, _paydate)
            End If

        Else
            LoadReportWithSelectedDate()
        End If

        task_worker.WorkerSupportsCancellation = True
    End Sub

#End Region

End Class
