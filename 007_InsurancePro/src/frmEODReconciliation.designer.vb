Partial Class frmEODReconciliation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn13 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn14 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn15 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn16 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDataColumn4 As Telerik.WinControls.UI.GridViewDataColumn = New Telerik.WinControls.UI.GridViewDataColumn()
        Dim GridViewTextBoxColumn17 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn18 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn11 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn12 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn24 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn13 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn25 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim ConditionalFormattingObject2 As Telerik.WinControls.UI.ConditionalFormattingObject = New Telerik.WinControls.UI.ConditionalFormattingObject()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewRelation1 As Telerik.WinControls.UI.GridViewRelation = New Telerik.WinControls.UI.GridViewRelation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEODReconciliation))
        Me.paymentstemplate1 = New Telerik.WinControls.UI.GridViewTemplate()
        Me.rgvMoneyin = New Telerik.WinControls.UI.RadGridView()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblTotEcheck = New System.Windows.Forms.Label()
        Me.lblTotDeps = New System.Windows.Forms.Label()
        Me.lblTotCC = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnCCBatch = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCCBatchTotal = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnAllDeposits = New System.Windows.Forms.Button()
        Me.txtDepositTotal = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnEcheck = New System.Windows.Forms.Button()
        Me.txteCheckTotal = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnSweep = New System.Windows.Forms.Button()
        Me.txtSweepTotal = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnTTransOut = New System.Windows.Forms.Button()
        Me.txtTitleTransOutTot = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblTitleTransfersSoldamt = New System.Windows.Forms.Label()
        Me.btnTTransIn = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtTitleTransInTot = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtUOweMeTotal = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnAddUOme = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDBAgencyFeeAmt = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnAgencyFee = New System.Windows.Forms.Button()
        Me.txtAgencyFeediff = New System.Windows.Forms.TextBox()
        Me.txtTotAgencyFees = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtIOUtotal = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnAddIOU = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.llDateBack = New System.Windows.Forms.LinkLabel()
        Me.llDateForward = New System.Windows.Forms.LinkLabel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btnAddComm = New System.Windows.Forms.Button()
        Me.txtAddInTot = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cboDeposits = New System.Windows.Forms.ComboBox()
        Me.btnPrintDepositSlip = New System.Windows.Forms.Button()
        Me.btnReload = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnNote = New System.Windows.Forms.Button()
        Me.btnUploadFile = New System.Windows.Forms.Button()
        Me.lblShortOver = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblTotOut = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblTotIn = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.IpmainDataSet = New InsurancePro.ipmainDataSet()
        Me.AgencyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgencyInfoTableAdapter = New InsurancePro.ipmainDataSetTableAdapters.agencyInfoTableAdapter()
        Me.lblVerifiedStatus = New System.Windows.Forms.Label()
        Me.lblCalcIOU = New System.Windows.Forms.Label()
        Me.lblCalcUOMe = New System.Windows.Forms.Label()
        Me.lblCalcAgencyFee = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.txtDiscrepcanyAmt = New System.Windows.Forms.TextBox()
        Me.txtDiscprecanyPolNum = New System.Windows.Forms.TextBox()
        Me.TxtDiscrepancyMemo = New System.Windows.Forms.TextBox()
        Me.btnADD = New System.Windows.Forms.Button()
        Me.cboCompanies = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblReportChanged = New System.Windows.Forms.Label()
        CType(Me.paymentstemplate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvMoneyin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvMoneyin.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.IpmainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'paymentstemplate1
        '
        Me.paymentstemplate1.AllowAddNewRow = False
        Me.paymentstemplate1.AllowCellContextMenu = False
        Me.paymentstemplate1.AllowColumnChooser = False
        Me.paymentstemplate1.AllowColumnHeaderContextMenu = False
        Me.paymentstemplate1.AllowColumnReorder = False
        Me.paymentstemplate1.AllowDeleteRow = False
        Me.paymentstemplate1.AllowDragToGroup = False
        Me.paymentstemplate1.AllowEditRow = False
        Me.paymentstemplate1.AllowRowResize = False
        GridViewTextBoxColumn11.AllowFiltering = False
        GridViewTextBoxColumn11.AllowGroup = False
        GridViewTextBoxColumn11.AllowHide = False
        GridViewTextBoxColumn11.AllowSort = False
        GridViewTextBoxColumn11.ColumnCharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        GridViewTextBoxColumn11.FieldAlias = "id"
        GridViewTextBoxColumn11.FieldName = "id"
        GridViewTextBoxColumn11.HeaderText = "id"
        GridViewTextBoxColumn11.MinWidth = 0
        GridViewTextBoxColumn11.UniqueName = "id"
        GridViewTextBoxColumn11.Width = 0
        GridViewTextBoxColumn12.AllowFiltering = False
        GridViewTextBoxColumn12.AllowGroup = False
        GridViewTextBoxColumn12.AllowHide = False
        GridViewTextBoxColumn12.AllowResize = False
        GridViewTextBoxColumn12.AllowSort = False
        GridViewTextBoxColumn12.FieldName = "id"
        GridViewTextBoxColumn12.HeaderText = "payrptid"
        GridViewTextBoxColumn12.MinWidth = 0
        GridViewTextBoxColumn12.ReadOnly = True
        GridViewTextBoxColumn12.StretchVertically = False
        GridViewTextBoxColumn12.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn12.UniqueName = "rptid"
        GridViewTextBoxColumn12.Width = 0
        GridViewTextBoxColumn13.AllowFiltering = False
        GridViewTextBoxColumn13.AllowGroup = False
        GridViewTextBoxColumn13.AllowHide = False
        GridViewTextBoxColumn13.AllowResize = False
        GridViewTextBoxColumn13.AllowSort = False
        GridViewTextBoxColumn13.FieldName = "companyid"
        GridViewTextBoxColumn13.HeaderText = "Company Id"
        GridViewTextBoxColumn13.MinWidth = 0
        GridViewTextBoxColumn13.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn13.UniqueName = "companyid"
        GridViewTextBoxColumn13.Width = 0
        GridViewTextBoxColumn14.AllowFiltering = False
        GridViewTextBoxColumn14.AllowGroup = False
        GridViewTextBoxColumn14.AllowHide = False
        GridViewTextBoxColumn14.AllowResize = False
        GridViewTextBoxColumn14.AllowSort = False
        GridViewTextBoxColumn14.ExcelExportType = CType(1, Telerik.WinControls.UI.Export.DisplayFormatType)
        GridViewTextBoxColumn14.FieldName = "paymentid"
        GridViewTextBoxColumn14.HeaderText = "Payment Id"
        GridViewTextBoxColumn14.ReadOnly = True
        GridViewTextBoxColumn14.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn14.UniqueName = "paymntid"
        GridViewTextBoxColumn14.VisibleInColumnChooser = False
        GridViewTextBoxColumn14.Width = 100
        GridViewTextBoxColumn15.AllowFiltering = False
        GridViewTextBoxColumn15.AllowGroup = False
        GridViewTextBoxColumn15.AllowHide = False
        GridViewTextBoxColumn15.AllowResize = False
        GridViewTextBoxColumn15.AllowSort = False
        GridViewTextBoxColumn15.ExcelExportType = CType(1, Telerik.WinControls.UI.Export.DisplayFormatType)
        GridViewTextBoxColumn15.FieldName = "clientid"
        GridViewTextBoxColumn15.HeaderText = "Client Id"
        GridViewTextBoxColumn15.ReadOnly = True
        GridViewTextBoxColumn15.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn15.UniqueName = "clientid"
        GridViewTextBoxColumn15.VisibleInColumnChooser = False
        GridViewTextBoxColumn15.Width = 100
        GridViewTextBoxColumn16.AllowFiltering = False
        GridViewTextBoxColumn16.AllowGroup = False
        GridViewTextBoxColumn16.AllowHide = False
        GridViewTextBoxColumn16.AllowResize = False
        GridViewTextBoxColumn16.AllowSort = False
        GridViewTextBoxColumn16.ExcelExportType = CType(1, Telerik.WinControls.UI.Export.DisplayFormatType)
        GridViewTextBoxColumn16.FieldAlias = "policynum"
        GridViewTextBoxColumn16.FieldName = "policynum"
        GridViewTextBoxColumn16.HeaderText = "Policy Number"
        GridViewTextBoxColumn16.ReadOnly = True
        GridViewTextBoxColumn16.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn16.UniqueName = "polnum"
        GridViewTextBoxColumn16.VisibleInColumnChooser = False
        GridViewTextBoxColumn16.Width = 150
        GridViewDataColumn4.AllowFiltering = False
        GridViewDataColumn4.AllowGroup = False
        GridViewDataColumn4.AllowHide = False
        GridViewDataColumn4.AllowResize = False
        GridViewDataColumn4.AllowSort = False
        GridViewDataColumn4.FieldAlias = "InsState"
        GridViewDataColumn4.FieldName = "InsState"
        GridViewDataColumn4.HeaderText = "State"
        GridViewDataColumn4.ReadOnly = True
        GridViewDataColumn4.UniqueName = "InsuredState"
        GridViewTextBoxColumn17.AllowFiltering = False
        GridViewTextBoxColumn17.AllowGroup = False
        GridViewTextBoxColumn17.AllowHide = False
        GridViewTextBoxColumn17.AllowResize = False
        GridViewTextBoxColumn17.AllowSort = False
        GridViewTextBoxColumn17.ExcelExportType = CType(1, Telerik.WinControls.UI.Export.DisplayFormatType)
        GridViewTextBoxColumn17.FieldName = "paytype"
        GridViewTextBoxColumn17.HeaderText = "Pay Type"
        GridViewTextBoxColumn17.ReadOnly = True
        GridViewTextBoxColumn17.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn17.UniqueName = "pType"
        GridViewTextBoxColumn17.VisibleInColumnChooser = False
        GridViewTextBoxColumn17.Width = 75
        GridViewTextBoxColumn18.AllowFiltering = False
        GridViewTextBoxColumn18.AllowGroup = False
        GridViewTextBoxColumn18.AllowHide = False
        GridViewTextBoxColumn18.AllowResize = False
        GridViewTextBoxColumn18.AllowSort = False
        GridViewTextBoxColumn18.FieldName = "paymethod"
        GridViewTextBoxColumn18.HeaderText = "Pay Method"
        GridViewTextBoxColumn18.ReadOnly = True
        GridViewTextBoxColumn18.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn18.UniqueName = "pMethod"
        GridViewTextBoxColumn18.VisibleInColumnChooser = False
        GridViewTextBoxColumn18.Width = 75
        GridViewDecimalColumn11.AllowFiltering = False
        GridViewDecimalColumn11.AllowGroup = False
        GridViewDecimalColumn11.AllowHide = False
        GridViewDecimalColumn11.AllowResize = False
        GridViewDecimalColumn11.AllowSort = False
        GridViewDecimalColumn11.DataType = GetType(Decimal)
        GridViewDecimalColumn11.ExcelExportType = CType(10, Telerik.WinControls.UI.Export.DisplayFormatType)
        GridViewDecimalColumn11.FieldName = "payamount"
        GridViewDecimalColumn11.FormatString = "{0:C}"
        GridViewDecimalColumn11.HeaderText = "Pay Amount"
        GridViewDecimalColumn11.ReadOnly = True
        GridViewDecimalColumn11.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn11.UniqueName = "pAmount"
        GridViewDecimalColumn11.VisibleInColumnChooser = False
        GridViewDecimalColumn11.Width = 100
        GridViewDecimalColumn12.AllowFiltering = False
        GridViewDecimalColumn12.AllowGroup = False
        GridViewDecimalColumn12.AllowHide = False
        GridViewDecimalColumn12.AllowResize = False
        GridViewDecimalColumn12.AllowSort = False
        GridViewDecimalColumn12.DataType = GetType(Decimal)
        GridViewDecimalColumn12.ExcelExportType = CType(10, Telerik.WinControls.UI.Export.DisplayFormatType)
        GridViewDecimalColumn12.FieldName = "payFee"
        GridViewDecimalColumn12.FormatString = "{0:C}"
        GridViewDecimalColumn12.HeaderText = "Pay Fee"
        GridViewDecimalColumn12.ReadOnly = True
        GridViewDecimalColumn12.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn12.UniqueName = "pFee"
        GridViewDecimalColumn12.Width = 100
        GridViewDateTimeColumn1.AllowFiltering = False
        GridViewDateTimeColumn1.AllowGroup = False
        GridViewDateTimeColumn1.AllowHide = False
        GridViewDateTimeColumn1.AllowResize = False
        GridViewDateTimeColumn1.AllowSort = False
        GridViewDateTimeColumn1.DataType = GetType(Date)
        GridViewDateTimeColumn1.ExcelExportType = CType(7, Telerik.WinControls.UI.Export.DisplayFormatType)
        GridViewDateTimeColumn1.FieldName = "paydate"
        GridViewDateTimeColumn1.FormatString = "{0:d}"
        GridViewDateTimeColumn1.HeaderText = "Pay Date"
        GridViewDateTimeColumn1.ReadOnly = True
        GridViewDateTimeColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn1.UniqueName = "pDate"
        GridViewDateTimeColumn1.Width = 100
        Me.paymentstemplate1.Columns.Add(GridViewTextBoxColumn11)
        Me.paymentstemplate1.Columns.Add(GridViewTextBoxColumn12)
        Me.paymentstemplate1.Columns.Add(GridViewTextBoxColumn13)
        Me.paymentstemplate1.Columns.Add(GridViewTextBoxColumn14)
        Me.paymentstemplate1.Columns.Add(GridViewTextBoxColumn15)
        Me.paymentstemplate1.Columns.Add(GridViewTextBoxColumn16)
        Me.paymentstemplate1.Columns.Add(GridViewDataColumn4)
        Me.paymentstemplate1.Columns.Add(GridViewTextBoxColumn17)
        Me.paymentstemplate1.Columns.Add(GridViewTextBoxColumn18)
        Me.paymentstemplate1.Columns.Add(GridViewDecimalColumn11)
        Me.paymentstemplate1.Columns.Add(GridViewDecimalColumn12)
        Me.paymentstemplate1.Columns.Add(GridViewDateTimeColumn1)
        Me.paymentstemplate1.EnableGrouping = False
        Me.paymentstemplate1.EnableSorting = False
        Me.paymentstemplate1.ShowFilteringRow = False
        Me.paymentstemplate1.ShowRowHeaderColumn = False
        '
        'rgvMoneyin
        '
        Me.rgvMoneyin.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.rgvMoneyin.AutoGenerateHierarchy = True
        Me.rgvMoneyin.BackColor = System.Drawing.Color.White
        Me.rgvMoneyin.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvMoneyin.EnableAlternatingRowColor = True
        Me.rgvMoneyin.EnableHotTracking = False
        Me.rgvMoneyin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgvMoneyin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvMoneyin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvMoneyin.Location = New System.Drawing.Point(6, 32)
        '
        'rgvMoneyin.MasterGridViewTemplate
        '
        Me.rgvMoneyin.MasterGridViewTemplate.AddNewRowPosition = CType(1, Telerik.WinControls.UI.PinnedRowPosition)
        Me.rgvMoneyin.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvMoneyin.MasterGridViewTemplate.AllowCellContextMenu = False
        Me.rgvMoneyin.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvMoneyin.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvMoneyin.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvMoneyin.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvMoneyin.MasterGridViewTemplate.AllowRowResize = False
        Me.rgvMoneyin.MasterGridViewTemplate.AutoExpandGroups = True
        Me.rgvMoneyin.MasterGridViewTemplate.ChildGridViewTemplates.AddRange(New Telerik.WinControls.UI.GridViewTemplate() {Me.paymentstemplate1, Me.paymentstemplate1})
        Me.rgvMoneyin.MasterGridViewTemplate.ChildViewTabsPosition = CType(0, Telerik.WinControls.UI.TabPositions)
        GridViewTextBoxColumn1.AllowGroup = False
        GridViewTextBoxColumn1.AllowResize = False
        GridViewTextBoxColumn1.AllowSort = False
        GridViewTextBoxColumn1.FieldAlias = "ID"
        GridViewTextBoxColumn1.FieldName = "ID"
        GridViewTextBoxColumn1.HeaderText = "compaymtID"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.UniqueName = "cpId"
        GridViewTextBoxColumn1.VisibleInColumnChooser = False
        GridViewTextBoxColumn2.AllowGroup = False
        GridViewTextBoxColumn2.AllowResize = False
        GridViewTextBoxColumn2.AllowSort = False
        GridViewTextBoxColumn2.FieldAlias = "Companyid"
        GridViewTextBoxColumn2.FieldName = "Companyid"
        GridViewTextBoxColumn2.HeaderText = "company id"
        GridViewTextBoxColumn2.RowSpan = 0
        GridViewTextBoxColumn2.StretchVertically = False
        GridViewTextBoxColumn2.UniqueName = "compid"
        GridViewTextBoxColumn2.VisibleInColumnChooser = False
        GridViewTextBoxColumn2.Width = 5
        GridViewTextBoxColumn24.AllowGroup = False
        GridViewTextBoxColumn24.AllowResize = False
        GridViewTextBoxColumn24.AllowSort = False
        GridViewTextBoxColumn24.FieldAlias = "CoName"
        GridViewTextBoxColumn24.FieldName = "CoName"
        GridViewTextBoxColumn24.HeaderText = "Company"
        GridViewTextBoxColumn24.ReadOnly = True
        GridViewTextBoxColumn24.UniqueName = "CompanyName"
        GridViewTextBoxColumn24.Width = 125
        GridViewDecimalColumn13.AllowFiltering = False
        GridViewDecimalColumn13.AllowGroup = False
        GridViewDecimalColumn13.AllowHide = False
        GridViewDecimalColumn13.AllowResize = False
        GridViewDecimalColumn13.AllowSort = False
        GridViewDecimalColumn13.DataType = GetType(Decimal)
        GridViewDecimalColumn13.FieldAlias = "column1"
        GridViewDecimalColumn13.FieldName = "companyAmount"
        GridViewDecimalColumn13.FormatString = "{0:C}"
        GridViewDecimalColumn13.HeaderText = "In-Store Pymts"
        GridViewDecimalColumn13.ReadOnly = True
        GridViewDecimalColumn13.ShowUpDownButtons = False
        GridViewDecimalColumn13.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn13.UniqueName = "compAmt"
        GridViewDecimalColumn13.VisibleInColumnChooser = False
        GridViewDecimalColumn13.Width = 100
        GridViewTextBoxColumn25.AllowGroup = False
        GridViewTextBoxColumn25.AllowResize = False
        GridViewTextBoxColumn25.AllowSort = False
        ConditionalFormattingObject2.CellBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject2.CellForeColor = System.Drawing.Color.Green
        ConditionalFormattingObject2.ConditionType = Telerik.WinControls.UI.ConditionTypes.None
        ConditionalFormattingObject2.Name = "symbolsBC"
        ConditionalFormattingObject2.RowBackColor = System.Drawing.Color.Empty
        ConditionalFormattingObject2.RowForeColor = System.Drawing.Color.Empty
        GridViewTextBoxColumn25.ConditionalFormattingObjectList.Add(ConditionalFormattingObject2)
        GridViewTextBoxColumn25.FieldAlias = "symbols"
        GridViewTextBoxColumn25.FieldName = "symbols"
        GridViewTextBoxColumn25.HeaderText = "+$"
        GridViewTextBoxColumn25.ReadOnly = True
        GridViewTextBoxColumn25.UniqueName = "symbols"
        GridViewTextBoxColumn25.VisibleInColumnChooser = False
        GridViewTextBoxColumn25.Width = 20
        GridViewDecimalColumn2.AllowFiltering = False
        GridViewDecimalColumn2.AllowGroup = False
        GridViewDecimalColumn2.AllowHide = False
        GridViewDecimalColumn2.AllowResize = False
        GridViewDecimalColumn2.AllowSort = False
        GridViewDecimalColumn2.DataType = GetType(Decimal)
        GridViewDecimalColumn2.FieldAlias = "storeAmt"
        GridViewDecimalColumn2.FieldName = "StoreAmt"
        GridViewDecimalColumn2.FormatString = "{0:C}"
        GridViewDecimalColumn2.HeaderText = "Agency Pymts"
        GridViewDecimalColumn2.ShowUpDownButtons = False
        GridViewDecimalColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn2.UniqueName = "StoreAmount"
        GridViewDecimalColumn2.VisibleInColumnChooser = False
        GridViewDecimalColumn2.Width = 100
        GridViewDecimalColumn1.AllowFiltering = False
        GridViewDecimalColumn1.AllowGroup = False
        GridViewDecimalColumn1.AllowHide = False
        GridViewDecimalColumn1.AllowResize = False
        GridViewDecimalColumn1.AllowSort = False
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "plusminus"
        GridViewDecimalColumn1.FieldName = "plusminus"
        GridViewDecimalColumn1.FormatString = "{0:C}"
        GridViewDecimalColumn1.HeaderText = "Difference"
        GridViewDecimalColumn1.ReadOnly = True
        GridViewDecimalColumn1.ShowUpDownButtons = False
        GridViewDecimalColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn1.UniqueName = "plusminusd"
        GridViewDecimalColumn1.Width = 60
        GridViewTextBoxColumn4.AllowFiltering = False
        GridViewTextBoxColumn4.AllowGroup = False
        GridViewTextBoxColumn4.AllowHide = False
        GridViewTextBoxColumn4.AllowResize = False
        GridViewTextBoxColumn4.AllowSort = False
        GridViewTextBoxColumn4.ExcelExportType = CType(1, Telerik.WinControls.UI.Export.DisplayFormatType)
        GridViewTextBoxColumn4.FieldName = "PolicyNum"
        GridViewTextBoxColumn4.HeaderText = "Policy No"
        GridViewTextBoxColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn4.UniqueName = "PolicyNo"
        GridViewTextBoxColumn4.Width = 100
        GridViewTextBoxColumn5.AllowGroup = False
        GridViewTextBoxColumn5.AllowResize = False
        GridViewTextBoxColumn5.AllowSort = False
        GridViewTextBoxColumn5.FieldAlias = "CPNotes"
        GridViewTextBoxColumn5.FieldName = "CPNotes"
        GridViewTextBoxColumn5.HeaderText = "Notes"
        GridViewTextBoxColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn5.UniqueName = "Notes"
        GridViewTextBoxColumn5.VisibleInColumnChooser = False
        GridViewTextBoxColumn5.Width = 160
        GridViewTextBoxColumn6.AllowGroup = False
        GridViewTextBoxColumn6.AllowResize = False
        GridViewTextBoxColumn6.AllowSort = False
        GridViewTextBoxColumn6.DisableHTMLRendering = False
        GridViewTextBoxColumn6.FieldAlias = "CoWeb"
        GridViewTextBoxColumn6.FieldName = "CoWeb"
        GridViewTextBoxColumn6.HeaderText = "Company Website"
        GridViewTextBoxColumn6.ReadOnly = True
        GridViewTextBoxColumn6.UniqueName = "CoWeb"
        GridViewTextBoxColumn6.VisibleInColumnChooser = False
        GridViewTextBoxColumn6.Width = 200
        Me.rgvMoneyin.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvMoneyin.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvMoneyin.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn24)
        Me.rgvMoneyin.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn13)
        Me.rgvMoneyin.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn25)
        Me.rgvMoneyin.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn2)
        Me.rgvMoneyin.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvMoneyin.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvMoneyin.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn5)
        Me.rgvMoneyin.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn6)
        Me.rgvMoneyin.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvMoneyin.MasterGridViewTemplate.EnableSorting = False
        Me.rgvMoneyin.MasterGridViewTemplate.ShowFilteringRow = False
        Me.rgvMoneyin.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvMoneyin.Name = "rgvMoneyin"
        Me.rgvMoneyin.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        GridViewRelation1.ChildColumnNames = CType(resources.GetObject("GridViewRelation1.ChildColumnNames"), System.Collections.Specialized.StringCollection)
        GridViewRelation1.ChildTemplate = Me.paymentstemplate1
        GridViewRelation1.ParentColumnNames = CType(resources.GetObject("GridViewRelation1.ParentColumnNames"), System.Collections.Specialized.StringCollection)
        GridViewRelation1.ParentTemplate = Me.rgvMoneyin.MasterGridViewTemplate
        GridViewRelation1.RelationName = "companyPayments"
        Me.rgvMoneyin.Relations.Add(GridViewRelation1)
        Me.rgvMoneyin.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'rgvMoneyin.RootElement
        '
        Me.rgvMoneyin.RootElement.ControlBounds = New System.Drawing.Rectangle(6, 32, 240, 150)
        Me.rgvMoneyin.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvMoneyin.ShowGroupPanel = False
        Me.rgvMoneyin.Size = New System.Drawing.Size(900, 203)
        Me.rgvMoneyin.TabIndex = 1
        Me.rgvMoneyin.Text = "radGridViewPreview"
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.BackColor = System.Drawing.Color.White
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(60, 21)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(0, 24)
        Me.lblHeader.TabIndex = 6
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(42, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(690, 21)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.lblTotEcheck)
        Me.Panel2.Controls.Add(Me.lblTotDeps)
        Me.Panel2.Controls.Add(Me.lblTotCC)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.Panel11)
        Me.Panel2.Location = New System.Drawing.Point(553, 361)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(389, 357)
        Me.Panel2.TabIndex = 11
        '
        'lblTotEcheck
        '
        Me.lblTotEcheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTotEcheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotEcheck.ForeColor = System.Drawing.Color.White
        Me.lblTotEcheck.Location = New System.Drawing.Point(295, 105)
        Me.lblTotEcheck.Name = "lblTotEcheck"
        Me.lblTotEcheck.Size = New System.Drawing.Size(74, 28)
        Me.lblTotEcheck.TabIndex = 38
        Me.lblTotEcheck.Text = "0.00"
        Me.lblTotEcheck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblTotEcheck, "This is the sum of the Secur Chex/e-Check payments calculated in the database")
        '
        'lblTotDeps
        '
        Me.lblTotDeps.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTotDeps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotDeps.ForeColor = System.Drawing.Color.White
        Me.lblTotDeps.Location = New System.Drawing.Point(295, 175)
        Me.lblTotDeps.Name = "lblTotDeps"
        Me.lblTotDeps.Size = New System.Drawing.Size(74, 28)
        Me.lblTotDeps.TabIndex = 37
        Me.lblTotDeps.Text = "0.00"
        Me.lblTotDeps.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblTotDeps, "This is the sum of the Cash and Check payment amounts calculated in the database")
        '
        'lblTotCC
        '
        Me.lblTotCC.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTotCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotCC.ForeColor = System.Drawing.Color.White
        Me.lblTotCC.Location = New System.Drawing.Point(295, 40)
        Me.lblTotCC.Name = "lblTotCC"
        Me.lblTotCC.Size = New System.Drawing.Size(74, 28)
        Me.lblTotCC.TabIndex = 36
        Me.lblTotCC.Text = "0.00"
        Me.lblTotCC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblTotCC, "This is the sum of the Credit Card payments calculated in the database")
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.btnCCBatch)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.txtCCBatchTotal)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Location = New System.Drawing.Point(4, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(286, 66)
        Me.Panel5.TabIndex = 27
        '
        'btnCCBatch
        '
        Me.btnCCBatch.Image = CType(resources.GetObject("btnCCBatch.Image"), System.Drawing.Image)
        Me.btnCCBatch.Location = New System.Drawing.Point(251, 33)
        Me.btnCCBatch.Name = "btnCCBatch"
        Me.btnCCBatch.Size = New System.Drawing.Size(30, 28)
        Me.btnCCBatch.TabIndex = 12
        Me.btnCCBatch.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Navy
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(1, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(284, 23)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Total Credit Card"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCCBatchTotal
        '
        Me.txtCCBatchTotal.BackColor = System.Drawing.Color.White
        Me.txtCCBatchTotal.ForeColor = System.Drawing.Color.Red
        Me.txtCCBatchTotal.Location = New System.Drawing.Point(167, 36)
        Me.txtCCBatchTotal.Name = "txtCCBatchTotal"
        Me.txtCCBatchTotal.ReadOnly = True
        Me.txtCCBatchTotal.Size = New System.Drawing.Size(80, 20)
        Me.txtCCBatchTotal.TabIndex = 29
        Me.txtCCBatchTotal.Text = "0.00"
        Me.txtCCBatchTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(117, 29)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 28)
        Me.Label23.TabIndex = 28
        Me.Label23.Text = "- $"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(2, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(105, 28)
        Me.Label24.TabIndex = 27
        Me.Label24.Text = "Credit Card Batches"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.Label10)
        Me.Panel12.Controls.Add(Me.btnAllDeposits)
        Me.Panel12.Controls.Add(Me.txtDepositTotal)
        Me.Panel12.Controls.Add(Me.Label26)
        Me.Panel12.Controls.Add(Me.Label29)
        Me.Panel12.Location = New System.Drawing.Point(3, 148)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(287, 64)
        Me.Panel12.TabIndex = 24
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Navy
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(0, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(284, 23)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "All Deposits"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAllDeposits
        '
        Me.btnAllDeposits.Image = CType(resources.GetObject("btnAllDeposits.Image"), System.Drawing.Image)
        Me.btnAllDeposits.Location = New System.Drawing.Point(251, 27)
        Me.btnAllDeposits.Name = "btnAllDeposits"
        Me.btnAllDeposits.Size = New System.Drawing.Size(30, 28)
        Me.btnAllDeposits.TabIndex = 14
        Me.btnAllDeposits.UseVisualStyleBackColor = True
        '
        'txtDepositTotal
        '
        Me.txtDepositTotal.BackColor = System.Drawing.Color.White
        Me.txtDepositTotal.ForeColor = System.Drawing.Color.Red
        Me.txtDepositTotal.Location = New System.Drawing.Point(167, 30)
        Me.txtDepositTotal.Name = "txtDepositTotal"
        Me.txtDepositTotal.ReadOnly = True
        Me.txtDepositTotal.Size = New System.Drawing.Size(80, 20)
        Me.txtDepositTotal.TabIndex = 29
        Me.txtDepositTotal.Text = "0.00"
        Me.txtDepositTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(117, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 27)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "- $"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(0, 27)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 27)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "  Total Deposits"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Controls.Add(Me.Label5)
        Me.Panel11.Controls.Add(Me.btnEcheck)
        Me.Panel11.Controls.Add(Me.txteCheckTotal)
        Me.Panel11.Controls.Add(Me.Label27)
        Me.Panel11.Controls.Add(Me.Label28)
        Me.Panel11.Location = New System.Drawing.Point(3, 80)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(290, 57)
        Me.Panel11.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Navy
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(3, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(284, 23)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Total E-Check/ Secur Chex"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnEcheck
        '
        Me.btnEcheck.Image = CType(resources.GetObject("btnEcheck.Image"), System.Drawing.Image)
        Me.btnEcheck.Location = New System.Drawing.Point(251, 25)
        Me.btnEcheck.Name = "btnEcheck"
        Me.btnEcheck.Size = New System.Drawing.Size(30, 28)
        Me.btnEcheck.TabIndex = 12
        Me.btnEcheck.UseVisualStyleBackColor = True
        '
        'txteCheckTotal
        '
        Me.txteCheckTotal.BackColor = System.Drawing.Color.White
        Me.txteCheckTotal.ForeColor = System.Drawing.Color.Red
        Me.txteCheckTotal.Location = New System.Drawing.Point(167, 29)
        Me.txteCheckTotal.Name = "txteCheckTotal"
        Me.txteCheckTotal.ReadOnly = True
        Me.txteCheckTotal.Size = New System.Drawing.Size(80, 20)
        Me.txteCheckTotal.TabIndex = 29
        Me.txteCheckTotal.Text = "0.00"
        Me.txteCheckTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(117, 25)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 28)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = "- $"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(6, 29)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(105, 26)
        Me.Label28.TabIndex = 27
        Me.Label28.Text = "E-Check Batch"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.Controls.Add(Me.Label12)
        Me.Panel14.Controls.Add(Me.btnSweep)
        Me.Panel14.Controls.Add(Me.txtSweepTotal)
        Me.Panel14.Controls.Add(Me.Label31)
        Me.Panel14.Controls.Add(Me.Label32)
        Me.Panel14.Location = New System.Drawing.Point(553, 639)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(289, 64)
        Me.Panel14.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Navy
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(1, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(284, 23)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "Sweep Adjustments"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSweep
        '
        Me.btnSweep.Image = CType(resources.GetObject("btnSweep.Image"), System.Drawing.Image)
        Me.btnSweep.Location = New System.Drawing.Point(251, 26)
        Me.btnSweep.Name = "btnSweep"
        Me.btnSweep.Size = New System.Drawing.Size(30, 28)
        Me.btnSweep.TabIndex = 16
        Me.btnSweep.UseVisualStyleBackColor = True
        '
        'txtSweepTotal
        '
        Me.txtSweepTotal.BackColor = System.Drawing.Color.White
        Me.txtSweepTotal.ForeColor = System.Drawing.Color.Red
        Me.txtSweepTotal.Location = New System.Drawing.Point(167, 29)
        Me.txtSweepTotal.Name = "txtSweepTotal"
        Me.txtSweepTotal.ReadOnly = True
        Me.txtSweepTotal.Size = New System.Drawing.Size(80, 20)
        Me.txtSweepTotal.TabIndex = 29
        Me.txtSweepTotal.Text = "0.00"
        Me.txtSweepTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(117, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 28)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = "- $"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(6, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(107, 28)
        Me.Label32.TabIndex = 27
        Me.Label32.Text = "Sweep Adjustments"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.Controls.Add(Me.Label11)
        Me.Panel13.Controls.Add(Me.btnTTransOut)
        Me.Panel13.Controls.Add(Me.txtTitleTransOutTot)
        Me.Panel13.Controls.Add(Me.Label25)
        Me.Panel13.Controls.Add(Me.Label30)
        Me.Panel13.Location = New System.Drawing.Point(556, 574)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(286, 60)
        Me.Panel13.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Navy
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(-3, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(284, 23)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Title Transfers Paid Out"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTTransOut
        '
        Me.btnTTransOut.Image = CType(resources.GetObject("btnTTransOut.Image"), System.Drawing.Image)
        Me.btnTTransOut.Location = New System.Drawing.Point(251, 28)
        Me.btnTTransOut.Name = "btnTTransOut"
        Me.btnTTransOut.Size = New System.Drawing.Size(30, 28)
        Me.btnTTransOut.TabIndex = 15
        Me.btnTTransOut.UseVisualStyleBackColor = True
        '
        'txtTitleTransOutTot
        '
        Me.txtTitleTransOutTot.BackColor = System.Drawing.Color.White
        Me.txtTitleTransOutTot.ForeColor = System.Drawing.Color.Red
        Me.txtTitleTransOutTot.Location = New System.Drawing.Point(167, 31)
        Me.txtTitleTransOutTot.Name = "txtTitleTransOutTot"
        Me.txtTitleTransOutTot.ReadOnly = True
        Me.txtTitleTransOutTot.Size = New System.Drawing.Size(80, 20)
        Me.txtTitleTransOutTot.TabIndex = 29
        Me.txtTitleTransOutTot.Text = "0.00"
        Me.txtTitleTransOutTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(117, 28)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 28)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "- $"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(7, 27)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(107, 28)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = "Cust account Sales"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.Panel4)
        Me.Panel8.Controls.Add(Me.Panel6)
        Me.Panel8.Controls.Add(Me.Panel1)
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Location = New System.Drawing.Point(15, 361)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(336, 346)
        Me.Panel8.TabIndex = 16
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblTitleTransfersSoldamt)
        Me.Panel4.Controls.Add(Me.btnTTransIn)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.txtTitleTransInTot)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Location = New System.Drawing.Point(0, 80)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(336, 57)
        Me.Panel4.TabIndex = 19
        '
        'lblTitleTransfersSoldamt
        '
        Me.lblTitleTransfersSoldamt.AutoSize = True
        Me.lblTitleTransfersSoldamt.Location = New System.Drawing.Point(129, 33)
        Me.lblTitleTransfersSoldamt.Name = "lblTitleTransfersSoldamt"
        Me.lblTitleTransfersSoldamt.Size = New System.Drawing.Size(0, 13)
        Me.lblTitleTransfersSoldamt.TabIndex = 26
        '
        'btnTTransIn
        '
        Me.btnTTransIn.Image = CType(resources.GetObject("btnTTransIn.Image"), System.Drawing.Image)
        Me.btnTTransIn.Location = New System.Drawing.Point(294, 25)
        Me.btnTTransIn.Name = "btnTTransIn"
        Me.btnTTransIn.Size = New System.Drawing.Size(30, 28)
        Me.btnTTransIn.TabIndex = 8
        Me.btnTTransIn.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label15.Location = New System.Drawing.Point(143, 28)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 23)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "+ $"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTitleTransInTot
        '
        Me.txtTitleTransInTot.Location = New System.Drawing.Point(196, 29)
        Me.txtTitleTransInTot.Name = "txtTitleTransInTot"
        Me.txtTitleTransInTot.ReadOnly = True
        Me.txtTitleTransInTot.Size = New System.Drawing.Size(94, 20)
        Me.txtTitleTransInTot.TabIndex = 14
        Me.txtTitleTransInTot.Text = "0.00"
        Me.txtTitleTransInTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.Location = New System.Drawing.Point(3, 27)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(134, 23)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "    Cust Account pay-in"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Navy
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(336, 23)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Title Transfers Sold"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.txtUOweMeTotal)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.btnAddUOme)
        Me.Panel6.Location = New System.Drawing.Point(0, 210)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(337, 57)
        Me.Panel6.TabIndex = 21
        '
        'txtUOweMeTotal
        '
        Me.txtUOweMeTotal.BackColor = System.Drawing.SystemColors.Control
        Me.txtUOweMeTotal.ForeColor = System.Drawing.Color.Red
        Me.txtUOweMeTotal.Location = New System.Drawing.Point(196, 28)
        Me.txtUOweMeTotal.Name = "txtUOweMeTotal"
        Me.txtUOweMeTotal.ReadOnly = True
        Me.txtUOweMeTotal.Size = New System.Drawing.Size(94, 20)
        Me.txtUOweMeTotal.TabIndex = 31
        Me.txtUOweMeTotal.Text = "0.00"
        Me.txtUOweMeTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(143, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 23)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "- $"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.Location = New System.Drawing.Point(3, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(134, 23)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "    General Account P..."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Navy
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(337, 23)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "You Owe Me"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAddUOme
        '
        Me.btnAddUOme.Image = CType(resources.GetObject("btnAddUOme.Image"), System.Drawing.Image)
        Me.btnAddUOme.Location = New System.Drawing.Point(294, 26)
        Me.btnAddUOme.Name = "btnAddUOme"
        Me.btnAddUOme.Size = New System.Drawing.Size(30, 28)
        Me.btnAddUOme.TabIndex = 10
        Me.btnAddUOme.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lblDBAgencyFeeAmt)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.btnAgencyFee)
        Me.Panel1.Controls.Add(Me.txtAgencyFeediff)
        Me.Panel1.Controls.Add(Me.txtTotAgencyFees)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(0, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(336, 66)
        Me.Panel1.TabIndex = 11
        '
        'lblDBAgencyFeeAmt
        '
        Me.lblDBAgencyFeeAmt.AutoSize = True
        Me.lblDBAgencyFeeAmt.Location = New System.Drawing.Point(123, 49)
        Me.lblDBAgencyFeeAmt.Name = "lblDBAgencyFeeAmt"
        Me.lblDBAgencyFeeAmt.Size = New System.Drawing.Size(0, 13)
        Me.lblDBAgencyFeeAmt.TabIndex = 14
        Me.lblDBAgencyFeeAmt.Visible = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label14.Location = New System.Drawing.Point(126, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 23)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "+ $"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAgencyFee
        '
        Me.btnAgencyFee.Image = CType(resources.GetObject("btnAgencyFee.Image"), System.Drawing.Image)
        Me.btnAgencyFee.Location = New System.Drawing.Point(296, 40)
        Me.btnAgencyFee.Name = "btnAgencyFee"
        Me.btnAgencyFee.Size = New System.Drawing.Size(27, 23)
        Me.btnAgencyFee.TabIndex = 7
        Me.btnAgencyFee.UseVisualStyleBackColor = True
        '
        'txtAgencyFeediff
        '
        Me.txtAgencyFeediff.Location = New System.Drawing.Point(239, 42)
        Me.txtAgencyFeediff.Name = "txtAgencyFeediff"
        Me.txtAgencyFeediff.ReadOnly = True
        Me.txtAgencyFeediff.Size = New System.Drawing.Size(51, 20)
        Me.txtAgencyFeediff.TabIndex = 12
        Me.txtAgencyFeediff.Text = "0.00"
        Me.txtAgencyFeediff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotAgencyFees
        '
        Me.txtTotAgencyFees.Location = New System.Drawing.Point(170, 41)
        Me.txtTotAgencyFees.Name = "txtTotAgencyFees"
        Me.txtTotAgencyFees.ReadOnly = True
        Me.txtTotAgencyFees.Size = New System.Drawing.Size(63, 20)
        Me.txtTotAgencyFees.TabIndex = 11
        Me.txtTotAgencyFees.Text = "0.00"
        Me.txtTotAgencyFees.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Location = New System.Drawing.Point(3, 39)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(122, 23)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "    Agency Fee"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Navy
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(336, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = " Agency Fee"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.txtIOUtotal)
        Me.Panel9.Controls.Add(Me.Label17)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Controls.Add(Me.btnAddIOU)
        Me.Panel9.Controls.Add(Me.Label7)
        Me.Panel9.Location = New System.Drawing.Point(0, 148)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(336, 57)
        Me.Panel9.TabIndex = 20
        '
        'txtIOUtotal
        '
        Me.txtIOUtotal.Location = New System.Drawing.Point(196, 29)
        Me.txtIOUtotal.Name = "txtIOUtotal"
        Me.txtIOUtotal.ReadOnly = True
        Me.txtIOUtotal.Size = New System.Drawing.Size(94, 20)
        Me.txtIOUtotal.TabIndex = 27
        Me.txtIOUtotal.Text = "0.00"
        Me.txtIOUtotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label17.Location = New System.Drawing.Point(143, 29)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 23)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "+ $"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.Location = New System.Drawing.Point(1, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(134, 23)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "    General Account P..."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAddIOU
        '
        Me.btnAddIOU.Image = CType(resources.GetObject("btnAddIOU.Image"), System.Drawing.Image)
        Me.btnAddIOU.Location = New System.Drawing.Point(293, 26)
        Me.btnAddIOU.Name = "btnAddIOU"
        Me.btnAddIOU.Size = New System.Drawing.Size(30, 28)
        Me.btnAddIOU.TabIndex = 9
        Me.btnAddIOU.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Navy
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(336, 23)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "I Owe You"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'llDateBack
        '
        Me.llDateBack.AutoSize = True
        Me.llDateBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llDateBack.Location = New System.Drawing.Point(660, 20)
        Me.llDateBack.Name = "llDateBack"
        Me.llDateBack.Size = New System.Drawing.Size(24, 25)
        Me.llDateBack.TabIndex = 17
        Me.llDateBack.TabStop = True
        Me.llDateBack.Text = "<"
        '
        'llDateForward
        '
        Me.llDateForward.AutoSize = True
        Me.llDateForward.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llDateForward.Location = New System.Drawing.Point(896, 20)
        Me.llDateForward.Name = "llDateForward"
        Me.llDateForward.Size = New System.Drawing.Size(24, 25)
        Me.llDateForward.TabIndex = 18
        Me.llDateForward.TabStop = True
        Me.llDateForward.Text = ">"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.btnAddComm)
        Me.Panel7.Controls.Add(Me.txtAddInTot)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Location = New System.Drawing.Point(15, 639)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(336, 64)
        Me.Panel7.TabIndex = 17
        '
        'btnAddComm
        '
        Me.btnAddComm.Image = CType(resources.GetObject("btnAddComm.Image"), System.Drawing.Image)
        Me.btnAddComm.Location = New System.Drawing.Point(293, 29)
        Me.btnAddComm.Name = "btnAddComm"
        Me.btnAddComm.Size = New System.Drawing.Size(30, 28)
        Me.btnAddComm.TabIndex = 11
        Me.btnAddComm.UseVisualStyleBackColor = True
        '
        'txtAddInTot
        '
        Me.txtAddInTot.Location = New System.Drawing.Point(196, 32)
        Me.txtAddInTot.Name = "txtAddInTot"
        Me.txtAddInTot.ReadOnly = True
        Me.txtAddInTot.Size = New System.Drawing.Size(94, 20)
        Me.txtAddInTot.TabIndex = 32
        Me.txtAddInTot.Text = "0.00"
        Me.txtAddInTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label21.Location = New System.Drawing.Point(143, 31)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(42, 23)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "+ $"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label22.Location = New System.Drawing.Point(4, 31)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(134, 23)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "    General Account P..."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Navy
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(336, 23)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Commission Checks"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.cboDeposits)
        Me.Panel10.Controls.Add(Me.btnPrintDepositSlip)
        Me.Panel10.Controls.Add(Me.btnReload)
        Me.Panel10.Controls.Add(Me.btnSave)
        Me.Panel10.Controls.Add(Me.btnNote)
        Me.Panel10.Controls.Add(Me.btnUploadFile)
        Me.Panel10.Controls.Add(Me.lblShortOver)
        Me.Panel10.Controls.Add(Me.Label37)
        Me.Panel10.Controls.Add(Me.lblTotOut)
        Me.Panel10.Controls.Add(Me.Label35)
        Me.Panel10.Controls.Add(Me.lblTotIn)
        Me.Panel10.Controls.Add(Me.Label33)
        Me.Panel10.Location = New System.Drawing.Point(16, 724)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(926, 86)
        Me.Panel10.TabIndex = 20
        '
        'cboDeposits
        '
        Me.cboDeposits.FormattingEnabled = True
        Me.cboDeposits.Location = New System.Drawing.Point(623, 54)
        Me.cboDeposits.Name = "cboDeposits"
        Me.cboDeposits.Size = New System.Drawing.Size(133, 21)
        Me.cboDeposits.TabIndex = 22
        Me.cboDeposits.Visible = False
        '
        'btnPrintDepositSlip
        '
        Me.btnPrintDepositSlip.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnPrintDepositSlip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintDepositSlip.ForeColor = System.Drawing.Color.White
        Me.btnPrintDepositSlip.Location = New System.Drawing.Point(763, 45)
        Me.btnPrintDepositSlip.Name = "btnPrintDepositSlip"
        Me.btnPrintDepositSlip.Size = New System.Drawing.Size(137, 36)
        Me.btnPrintDepositSlip.TabIndex = 20
        Me.btnPrintDepositSlip.Text = "Print Deposit Slip"
        Me.btnPrintDepositSlip.UseVisualStyleBackColor = False
        Me.btnPrintDepositSlip.Visible = False
        '
        'btnReload
        '
        Me.btnReload.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnReload.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReload.ForeColor = System.Drawing.Color.White
        Me.btnReload.Location = New System.Drawing.Point(623, 7)
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(137, 36)
        Me.btnReload.TabIndex = 21
        Me.btnReload.Text = "Reload Report"
        Me.btnReload.UseVisualStyleBackColor = False
        Me.btnReload.Visible = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(764, 7)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(137, 36)
        Me.btnSave.TabIndex = 19
        Me.btnSave.Text = "Save Report"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnNote
        '
        Me.btnNote.Image = CType(resources.GetObject("btnNote.Image"), System.Drawing.Image)
        Me.btnNote.Location = New System.Drawing.Point(568, 32)
        Me.btnNote.Name = "btnNote"
        Me.btnNote.Size = New System.Drawing.Size(39, 30)
        Me.btnNote.TabIndex = 18
        Me.btnNote.UseVisualStyleBackColor = True
        '
        'btnUploadFile
        '
        Me.btnUploadFile.Image = CType(resources.GetObject("btnUploadFile.Image"), System.Drawing.Image)
        Me.btnUploadFile.Location = New System.Drawing.Point(517, 32)
        Me.btnUploadFile.Name = "btnUploadFile"
        Me.btnUploadFile.Size = New System.Drawing.Size(42, 30)
        Me.btnUploadFile.TabIndex = 17
        Me.btnUploadFile.UseVisualStyleBackColor = True
        '
        'lblShortOver
        '
        Me.lblShortOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShortOver.ForeColor = System.Drawing.Color.Black
        Me.lblShortOver.Location = New System.Drawing.Point(380, 36)
        Me.lblShortOver.Name = "lblShortOver"
        Me.lblShortOver.Size = New System.Drawing.Size(129, 26)
        Me.lblShortOver.TabIndex = 5
        Me.lblShortOver.Text = "$0.00"
        Me.lblShortOver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(402, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(78, 16)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "Short / Over"
        '
        'lblTotOut
        '
        Me.lblTotOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotOut.ForeColor = System.Drawing.Color.Red
        Me.lblTotOut.Location = New System.Drawing.Point(207, 36)
        Me.lblTotOut.Name = "lblTotOut"
        Me.lblTotOut.Size = New System.Drawing.Size(129, 26)
        Me.lblTotOut.TabIndex = 3
        Me.lblTotOut.Text = "$0.00"
        Me.lblTotOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(231, 16)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(62, 16)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Total Out"
        '
        'lblTotIn
        '
        Me.lblTotIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotIn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTotIn.Location = New System.Drawing.Point(10, 35)
        Me.lblTotIn.Name = "lblTotIn"
        Me.lblTotIn.Size = New System.Drawing.Size(129, 26)
        Me.lblTotIn.TabIndex = 1
        Me.lblTotIn.Text = "$0.00"
        Me.lblTotIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(43, 14)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(52, 16)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Total In"
        '
        'IpmainDataSet
        '
        Me.IpmainDataSet.DataSetName = "ipmainDataSet"
        Me.IpmainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AgencyInfoBindingSource
        '
        Me.AgencyInfoBindingSource.DataMember = "agencyInfo"
        Me.AgencyInfoBindingSource.DataSource = Me.IpmainDataSet
        '
        'AgencyInfoTableAdapter
        '
        Me.AgencyInfoTableAdapter.ClearBeforeFill = True
        '
        'lblVerifiedStatus
        '
        Me.lblVerifiedStatus.AutoSize = True
        Me.lblVerifiedStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerifiedStatus.Location = New System.Drawing.Point(491, 581)
        Me.lblVerifiedStatus.Name = "lblVerifiedStatus"
        Me.lblVerifiedStatus.Size = New System.Drawing.Size(0, 25)
        Me.lblVerifiedStatus.TabIndex = 23
        Me.lblVerifiedStatus.Visible = False
        '
        'lblCalcIOU
        '
        Me.lblCalcIOU.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCalcIOU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalcIOU.ForeColor = System.Drawing.Color.White
        Me.lblCalcIOU.Location = New System.Drawing.Point(357, 534)
        Me.lblCalcIOU.Name = "lblCalcIOU"
        Me.lblCalcIOU.Size = New System.Drawing.Size(74, 28)
        Me.lblCalcIOU.TabIndex = 32
        Me.lblCalcIOU.Text = "0.00"
        Me.lblCalcIOU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblCalcIOU, "This is the sum of the IOU payments calculated in the database")
        '
        'lblCalcUOMe
        '
        Me.lblCalcUOMe.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCalcUOMe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalcUOMe.ForeColor = System.Drawing.Color.White
        Me.lblCalcUOMe.Location = New System.Drawing.Point(357, 596)
        Me.lblCalcUOMe.Name = "lblCalcUOMe"
        Me.lblCalcUOMe.Size = New System.Drawing.Size(74, 28)
        Me.lblCalcUOMe.TabIndex = 33
        Me.lblCalcUOMe.Text = "0.00"
        Me.lblCalcUOMe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblCalcUOMe, "This is the sum of the Payments collected at other Agencies calculated in the dat" &
        "abase")
        '
        'lblCalcAgencyFee
        '
        Me.lblCalcAgencyFee.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCalcAgencyFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalcAgencyFee.ForeColor = System.Drawing.Color.White
        Me.lblCalcAgencyFee.Location = New System.Drawing.Point(357, 406)
        Me.lblCalcAgencyFee.Name = "lblCalcAgencyFee"
        Me.lblCalcAgencyFee.Size = New System.Drawing.Size(74, 28)
        Me.lblCalcAgencyFee.TabIndex = 34
        Me.lblCalcAgencyFee.Text = "0.00"
        Me.lblCalcAgencyFee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblCalcAgencyFee, "This is the sum of theAgency Fees calculated in the database")
        Me.lblCalcAgencyFee.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Navy
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(927, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "MONEY IN"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.btnRemove)
        Me.Panel3.Controls.Add(Me.txtDiscrepcanyAmt)
        Me.Panel3.Controls.Add(Me.txtDiscprecanyPolNum)
        Me.Panel3.Controls.Add(Me.TxtDiscrepancyMemo)
        Me.Panel3.Controls.Add(Me.btnADD)
        Me.Panel3.Controls.Add(Me.cboCompanies)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.rgvMoneyin)
        Me.Panel3.Location = New System.Drawing.Point(15, 62)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(927, 293)
        Me.Panel3.TabIndex = 0
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(680, 244)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(213, 16)
        Me.Label39.TabIndex = 29
        Me.Label39.Text = " * All of the fields are required"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(537, 247)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 13)
        Me.Label38.TabIndex = 28
        Me.Label38.Text = "Notes"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(369, 247)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 13)
        Me.Label36.TabIndex = 27
        Me.Label36.Text = "Policy No"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(231, 247)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(87, 13)
        Me.Label34.TabIndex = 26
        Me.Label34.Text = "Payment Amount"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(73, 247)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Company"
        '
        'btnRemove
        '
        Me.btnRemove.Enabled = False
        Me.btnRemove.Location = New System.Drawing.Point(789, 262)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(109, 27)
        Me.btnRemove.TabIndex = 24
        Me.btnRemove.Text = "Remove Payment"
        Me.ToolTip1.SetToolTip(Me.btnRemove, "This is only available for manual entries")
        Me.btnRemove.UseVisualStyleBackColor = True
        Me.btnRemove.Visible = False
        '
        'txtDiscrepcanyAmt
        '
        Me.txtDiscrepcanyAmt.Location = New System.Drawing.Point(217, 265)
        Me.txtDiscrepcanyAmt.Name = "txtDiscrepcanyAmt"
        Me.txtDiscrepcanyAmt.Size = New System.Drawing.Size(118, 20)
        Me.txtDiscrepcanyAmt.TabIndex = 20
        '
        'txtDiscprecanyPolNum
        '
        Me.txtDiscprecanyPolNum.Location = New System.Drawing.Point(344, 265)
        Me.txtDiscprecanyPolNum.Name = "txtDiscprecanyPolNum"
        Me.txtDiscprecanyPolNum.Size = New System.Drawing.Size(101, 20)
        Me.txtDiscprecanyPolNum.TabIndex = 21
        '
        'TxtDiscrepancyMemo
        '
        Me.TxtDiscrepancyMemo.Location = New System.Drawing.Point(451, 265)
        Me.TxtDiscrepancyMemo.Name = "TxtDiscrepancyMemo"
        Me.TxtDiscrepancyMemo.Size = New System.Drawing.Size(220, 20)
        Me.TxtDiscrepancyMemo.TabIndex = 22
        '
        'btnADD
        '
        Me.btnADD.Enabled = False
        Me.btnADD.Location = New System.Drawing.Point(678, 262)
        Me.btnADD.Name = "btnADD"
        Me.btnADD.Size = New System.Drawing.Size(109, 27)
        Me.btnADD.TabIndex = 23
        Me.btnADD.Text = "Add Payment"
        Me.ToolTip1.SetToolTip(Me.btnADD, "This is used for correcting a missed posting")
        Me.btnADD.UseVisualStyleBackColor = True
        '
        'cboCompanies
        '
        Me.cboCompanies.FormattingEnabled = True
        Me.cboCompanies.Location = New System.Drawing.Point(9, 265)
        Me.cboCompanies.Name = "cboCompanies"
        Me.cboCompanies.Size = New System.Drawing.Size(201, 21)
        Me.cboCompanies.TabIndex = 19
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(57, 7)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(598, 39)
        Me.lblStatus.TabIndex = 35
        Me.lblStatus.Text = "Warning! This report has already been verified. Please be careful before updating" &
    " it."
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatus.Visible = False
        '
        'lblReportChanged
        '
        Me.lblReportChanged.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblReportChanged.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportChanged.ForeColor = System.Drawing.Color.Red
        Me.lblReportChanged.Location = New System.Drawing.Point(56, 7)
        Me.lblReportChanged.Name = "lblReportChanged"
        Me.lblReportChanged.Size = New System.Drawing.Size(598, 39)
        Me.lblReportChanged.TabIndex = 36
        Me.lblReportChanged.Text = "Warning! Some payments have been Voided since this report has been created"
        Me.lblReportChanged.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblReportChanged.Visible = False
        '
        'frmEODReconciliation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(972, 874)
        Me.Controls.Add(Me.lblReportChanged)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblCalcAgencyFee)
        Me.Controls.Add(Me.lblCalcUOMe)
        Me.Controls.Add(Me.lblCalcIOU)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.lblVerifiedStatus)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.llDateForward)
        Me.Controls.Add(Me.llDateBack)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblHeader)
        Me.Name = "frmEODReconciliation"
        Me.ShowIcon = False
        Me.Text = "End of Day Report"
        CType(Me.paymentstemplate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvMoneyin.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvMoneyin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.IpmainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
