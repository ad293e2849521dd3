<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcessPayments
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridViewCheckBoxColumn1 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn4 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn5 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridSortField1 As Telerik.WinControls.UI.GridSortField = New Telerik.WinControls.UI.GridSortField()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.grpDateRange = New System.Windows.Forms.GroupBox()
        Me.lblDateTo = New System.Windows.Forms.Label()
        Me.dtpToDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpFromDate = New System.Windows.Forms.DateTimePicker()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.grpCompany = New System.Windows.Forms.GroupBox()
        Me.cmbCompany = New System.Windows.Forms.ComboBox()
        Me.grpBankAccount = New System.Windows.Forms.GroupBox()
        Me.cmbBankAccount = New System.Windows.Forms.ComboBox()
        Me.rgvPayments = New Telerik.WinControls.UI.RadGridView()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.pnlCombineWithdrawalOptions = New System.Windows.Forms.Panel()
        Me.txtCombinedPayee = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnCombinedGo = New System.Windows.Forms.Button()
        Me.lblCombinedTitle = New System.Windows.Forms.Label()
        Me.txtCombinedMemo = New System.Windows.Forms.TextBox()
        Me.cmbCombinedBankAccount = New System.Windows.Forms.ComboBox()
        Me.cmbCombinedPaymentType = New System.Windows.Forms.ComboBox()
        Me.lblCombinedMemo = New System.Windows.Forms.Label()
        Me.lblCombinedBank = New System.Windows.Forms.Label()
        Me.lblCombinedPayType = New System.Windows.Forms.Label()
        Me.lblCombinedPayee = New System.Windows.Forms.Label()
        Me.picSmallWrench = New System.Windows.Forms.PictureBox()
        Me.lblAdjustments = New System.Windows.Forms.Label()
        Me.lblSelectedCount = New System.Windows.Forms.Label()
        Me.lblSelectedAmount = New System.Windows.Forms.Label()
        Me.picCheck = New System.Windows.Forms.PictureBox()
        Me.lnkPostCombinedChecks = New System.Windows.Forms.LinkLabel()
        Me.lnkPostCombinedSweep = New System.Windows.Forms.LinkLabel()
        Me.lnkPostChecks = New System.Windows.Forms.LinkLabel()
        Me.lnkPostSweep = New System.Windows.Forms.LinkLabel()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.grpDateRange.SuspendLayout()
        Me.grpCompany.SuspendLayout()
        Me.grpBankAccount.SuspendLayout()
        CType(Me.rgvPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvPayments.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.pnlCombineWithdrawalOptions.SuspendLayout()
        CType(Me.picSmallWrench, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.grpDateRange)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnRefresh)
        Me.SplitContainer1.Panel1.Controls.Add(Me.grpCompany)
        Me.SplitContainer1.Panel1.Controls.Add(Me.grpBankAccount)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.rgvPayments)
        Me.SplitContainer1.Panel2.Enabled = False
        Me.SplitContainer1.Size = New System.Drawing.Size(872, 487)
        Me.SplitContainer1.SplitterDistance = 56
        Me.SplitContainer1.SplitterWidth = 6
        Me.SplitContainer1.TabIndex = 0
        '
        'grpDateRange
        '
        Me.grpDateRange.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDateRange.Controls.Add(Me.lblDateTo)
        Me.grpDateRange.Controls.Add(Me.dtpToDate)
        Me.grpDateRange.Controls.Add(Me.dtpFromDate)
        Me.grpDateRange.ForeColor = System.Drawing.Color.Black
        Me.grpDateRange.Location = New System.Drawing.Point(374, 5)
        Me.grpDateRange.Name = "grpDateRange"
        Me.grpDateRange.Size = New System.Drawing.Size(297, 48)
        Me.grpDateRange.TabIndex = 2
        Me.grpDateRange.TabStop = False
        Me.grpDateRange.Text = "Date Range"
        '
        'lblDateTo
        '
        Me.lblDateTo.AutoSize = True
        Me.lblDateTo.Location = New System.Drawing.Point(123, 21)
        Me.lblDateTo.Name = "lblDateTo"
        Me.lblDateTo.Size = New System.Drawing.Size(20, 13)
        Me.lblDateTo.TabIndex = 2
        Me.lblDateTo.Text = "To"
        '
        'dtpToDate
        '
        Me.dtpToDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpToDate.Location = New System.Drawing.Point(149, 17)
        Me.dtpToDate.Name = "dtpToDate"
        Me.dtpToDate.Size = New System.Drawing.Size(95, 20)
        Me.dtpToDate.TabIndex = 1
        '
        'dtpFromDate
        '
        Me.dtpFromDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFromDate.Location = New System.Drawing.Point(18, 16)
        Me.dtpFromDate.Name = "dtpFromDate"
        Me.dtpFromDate.Size = New System.Drawing.Size(95, 20)
        Me.dtpFromDate.TabIndex = 0
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.Image = My.Resources.Resources.Refresh_24x24
        Me.btnRefresh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRefresh.Location = New System.Drawing.Point(768, 7)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(92, 48)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'grpCompany
        '
        Me.grpCompany.Controls.Add(Me.cmbCompany)
        Me.grpCompany.ForeColor = System.Drawing.Color.Black
        Me.grpCompany.Location = New System.Drawing.Point(193, 5)
        Me.grpCompany.Name = "grpCompany"
        Me.grpCompany.Size = New System.Drawing.Size(175, 48)
        Me.grpCompany.TabIndex = 1
        Me.grpCompany.TabStop = False
        Me.grpCompany.Text = "Company"
        '
        'cmbCompany
        '
        Me.cmbCompany.DisplayMember = "Name"
        Me.cmbCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCompany.FormattingEnabled = True
        Me.cmbCompany.Location = New System.Drawing.Point(3, 16)
        Me.cmbCompany.Name = "cmbCompany"
        Me.cmbCompany.Size = New System.Drawing.Size(169, 21)
        Me.cmbCompany.TabIndex = 0
        '
        'grpBankAccount
        '
        Me.grpBankAccount.Controls.Add(Me.cmbBankAccount)
        Me.grpBankAccount.ForeColor = System.Drawing.Color.Black
        Me.grpBankAccount.Location = New System.Drawing.Point(12, 5)
        Me.grpBankAccount.Name = "grpBankAccount"
        Me.grpBankAccount.Size = New System.Drawing.Size(175, 48)
        Me.grpBankAccount.TabIndex = 0
        Me.grpBankAccount.TabStop = False
        Me.grpBankAccount.Text = "Bank Account"
        '
        'cmbBankAccount
        '
        Me.cmbBankAccount.DisplayMember = "Name"
        Me.cmbBankAccount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbBankAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBankAccount.FormattingEnabled = True
        Me.cmbBankAccount.Location = New System.Drawing.Point(3, 16)
        Me.cmbBankAccount.Name = "cmbBankAccount"
        Me.cmbBankAccount.Size = New System.Drawing.Size(169, 21)
        Me.cmbBankAccount.TabIndex = 0
        '
        'rgvPayments
        '
        Me.rgvPayments.BackColor = System.Drawing.SystemColors.Control
        Me.rgvPayments.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgvPayments.EnableHotTracking = False
        Me.rgvPayments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rgvPayments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvPayments.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvPayments.Location = New System.Drawing.Point(0, 0)
        '
        'rgvPayments
        '
        Me.rgvPayments.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvPayments.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvPayments.MasterGridViewTemplate.AllowDeleteRow = False
        GridViewCheckBoxColumn1.DataType = GetType(Boolean)
        GridViewCheckBoxColumn1.FieldAlias = "Processed"
        GridViewCheckBoxColumn1.FieldName = "Processed"
        GridViewCheckBoxColumn1.HeaderText = "Proc"
        GridViewCheckBoxColumn1.MinWidth = 35
        GridViewCheckBoxColumn1.UniqueName = "columnProcessed"
        GridViewCheckBoxColumn1.Width = 35
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "PaymentID"
        GridViewDecimalColumn1.FieldName = "PaymentID"
        GridViewDecimalColumn1.HeaderText = "#"
        GridViewDecimalColumn1.ReadOnly = True
        GridViewDecimalColumn1.UniqueName = "columnID"
        GridViewDateTimeColumn1.DataType = GetType(Date)
        GridViewDateTimeColumn1.FieldAlias = "Date"
        GridViewDateTimeColumn1.FieldName = "Date"
        GridViewDateTimeColumn1.FormatString = "{0:d}"
        GridViewDateTimeColumn1.HeaderText = "Date"
        GridViewDateTimeColumn1.ReadOnly = True
        GridViewDateTimeColumn1.UniqueName = "columnDate"
        GridViewDateTimeColumn1.Width = 68
        GridViewTextBoxColumn1.FieldAlias = "Company"
        GridViewTextBoxColumn1.FieldName = "Company"
        GridViewTextBoxColumn1.HeaderText = "Company"
        GridViewTextBoxColumn1.ReadOnly = True
        GridViewTextBoxColumn1.UniqueName = "columnCompany"
        GridViewTextBoxColumn1.Width = 120
        GridViewTextBoxColumn2.FieldAlias = "CheckSweep"
        GridViewTextBoxColumn2.FieldName = "CheckSweep"
        GridViewTextBoxColumn2.HeaderText = "C/S"
        GridViewTextBoxColumn2.MinWidth = 24
        GridViewTextBoxColumn2.UniqueName = "columnCheckSweep"
        GridViewTextBoxColumn2.Width = 24
        GridViewTextBoxColumn3.FieldAlias = "Insured"
        GridViewTextBoxColumn3.FieldName = "Insured"
        GridViewTextBoxColumn3.HeaderText = "Insured"
        GridViewTextBoxColumn3.ReadOnly = True
        GridViewTextBoxColumn3.UniqueName = "columnInsured"
        GridViewTextBoxColumn3.Width = 130
        GridViewTextBoxColumn4.FieldAlias = "Policy"
        GridViewTextBoxColumn4.FieldName = "Policy"
        GridViewTextBoxColumn4.HeaderText = "Policy #"
        GridViewTextBoxColumn4.ReadOnly = True
        GridViewTextBoxColumn4.UniqueName = "columnPolicyNumber"
        GridViewTextBoxColumn4.Width = 100
        GridViewTextBoxColumn5.FieldAlias = "PaymentType"
        GridViewTextBoxColumn5.FieldName = "PaymentType"
        GridViewTextBoxColumn5.HeaderText = "Type"
        GridViewTextBoxColumn5.ReadOnly = True
        GridViewTextBoxColumn5.UniqueName = "columnType"
        GridViewTextBoxColumn5.Width = 100
        GridViewTextBoxColumn6.FieldAlias = "Bank"
        GridViewTextBoxColumn6.FieldName = "Bank"
        GridViewTextBoxColumn6.HeaderText = "Bank"
        GridViewTextBoxColumn6.ReadOnly = True
        GridViewTextBoxColumn6.UniqueName = "columnBank"
        GridViewTextBoxColumn6.Width = 100
        GridViewDecimalColumn2.DataType = GetType(Decimal)
        GridViewDecimalColumn2.FieldAlias = "Amount"
        GridViewDecimalColumn2.FieldName = "Amount"
        GridViewDecimalColumn2.FormatString = "{0:C}"
        GridViewDecimalColumn2.HeaderText = "Amount"
        GridViewDecimalColumn2.ReadOnly = True
        GridViewDecimalColumn2.UniqueName = "columnAmount"
        GridViewDecimalColumn2.Width = 70
        GridViewDecimalColumn3.DataType = GetType(Decimal)
        GridViewDecimalColumn3.FieldAlias = "Adjustment"
        GridViewDecimalColumn3.FieldName = "Adjustment"
        GridViewDecimalColumn3.FormatString = "{0:C}"
        GridViewDecimalColumn3.HeaderText = "Adj"
        GridViewDecimalColumn3.UniqueName = "columnAdjustment"
        GridViewDecimalColumn3.Width = 60
        GridViewDecimalColumn4.DataType = GetType(Decimal)
        GridViewDecimalColumn4.FieldAlias = "BankID"
        GridViewDecimalColumn4.FieldName = "BankID"
        GridViewDecimalColumn4.HeaderText = "BankID"
        GridViewDecimalColumn4.IsVisible = False
        GridViewDecimalColumn4.UniqueName = "columnBankID"
        GridViewDecimalColumn5.DataType = GetType(Decimal)
        GridViewDecimalColumn5.FieldAlias = "ClientID"
        GridViewDecimalColumn5.FieldName = "ClientID"
        GridViewDecimalColumn5.HeaderText = "ClientID"
        GridViewDecimalColumn5.IsVisible = False
        GridViewDecimalColumn5.UniqueName = "columnClientID"
        GridViewTextBoxColumn7.FieldAlias = "PaymentMemo"
        GridViewTextBoxColumn7.FieldName = "PaymentMemo"
        GridViewTextBoxColumn7.HeaderText = "Payment Memo"
        GridViewTextBoxColumn7.IsVisible = False
        GridViewTextBoxColumn7.UniqueName = "columnPaymentMemo"
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewCheckBoxColumn1)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn1)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn5)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn6)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn2)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn3)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn4)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn5)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn7)
        Me.rgvPayments.MasterGridViewTemplate.EnableFiltering = True
        Me.rgvPayments.MasterGridViewTemplate.ShowRowHeaderColumn = False
        GridSortField1.FieldAlias = "columnPayee"
        GridSortField1.FieldName = "columnPayee"
        Me.rgvPayments.MasterGridViewTemplate.SortExpressions.Add(GridSortField1)
        Me.rgvPayments.Name = "rgvPayments"
        Me.rgvPayments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvPayments.Size = New System.Drawing.Size(872, 425)
        Me.rgvPayments.TabIndex = 0
        Me.rgvPayments.Text = "radGridViewPreview"
        CType(Me.rgvPayments.GetChildAt(0), Telerik.WinControls.UI.GridTableElement).EnableHotTracking = False
        CType(Me.rgvPayments.GetChildAt(0), Telerik.WinControls.UI.GridTableElement).TableHeaderHeight = 18
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.pnlCombineWithdrawalOptions)
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.MidnightBlue
        Me.SplitContainer2.Panel2.Controls.Add(Me.picSmallWrench)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblAdjustments)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblSelectedCount)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lblSelectedAmount)
        Me.SplitContainer2.Panel2.Controls.Add(Me.picCheck)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lnkPostCombinedChecks)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lnkPostCombinedSweep)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lnkPostChecks)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lnkPostSweep)
        Me.SplitContainer2.Size = New System.Drawing.Size(872, 547)
        Me.SplitContainer2.SplitterDistance = 487
        Me.SplitContainer2.SplitterWidth = 6
        Me.SplitContainer2.TabIndex = 1
        '
        'pnlCombineWithdrawalOptions
        '
        Me.pnlCombineWithdrawalOptions.Controls.Add(Me.txtCombinedPayee)
        Me.pnlCombineWithdrawalOptions.Controls.Add(Me.btnCancel)
        Me.pnlCombineWithdrawalOptions.Controls.Add(Me.btnCombinedGo)
        Me.pnlCombineWithdrawalOptions.Controls.Add(Me.lblCombinedTitle)
        Me.pnlCombineWithdrawalOptions.Controls.Add(Me.txtCombinedMemo)
        Me.pnlCombineWithdrawalOptions.Controls.Add(Me.cmbCombinedBankAccount)
        Me.pnlCombineWithdrawalOptions.Controls.Add(Me.cmbCombinedPaymentType)
        Me.pnlCombineWithdrawalOptions.Controls.Add(Me.lblCombinedMemo)
        Me.pnlCombineWithdrawalOptions.Controls.Add(Me.lblCombinedBank)
        Me.pnlCombineWithdrawalOptions.Controls.Add(Me.lblCombinedPayType)
        Me.pnlCombineWithdrawalOptions.Controls.Add(Me.lblCombinedPayee)
        Me.pnlCombineWithdrawalOptions.Location = New System.Drawing.Point(5000, 5000)
        Me.pnlCombineWithdrawalOptions.Name = "pnlCombineWithdrawalOptions"
        Me.pnlCombineWithdrawalOptions.Size = New System.Drawing.Size(825, 487)
        Me.pnlCombineWithdrawalOptions.TabIndex = 1
        '
        'txtCombinedPayee
        '
        Me.txtCombinedPayee.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCombinedPayee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCombinedPayee.Location = New System.Drawing.Point(345, 121)
        Me.txtCombinedPayee.Name = "txtCombinedPayee"
        Me.txtCombinedPayee.Size = New System.Drawing.Size(223, 20)
        Me.txtCombinedPayee.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(737, 428)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(85, 56)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnCombinedGo
        '
        Me.btnCombinedGo.Location = New System.Drawing.Point(594, 207)
        Me.btnCombinedGo.Name = "btnCombinedGo"
        Me.btnCombinedGo.Size = New System.Drawing.Size(85, 56)
        Me.btnCombinedGo.TabIndex = 4
        Me.btnCombinedGo.Text = "Go"
        Me.btnCombinedGo.UseVisualStyleBackColor = True
        '
        'lblCombinedTitle
        '
        Me.lblCombinedTitle.AutoSize = True
        Me.lblCombinedTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCombinedTitle.Location = New System.Drawing.Point(293, 51)
        Me.lblCombinedTitle.Name = "lblCombinedTitle"
        Me.lblCombinedTitle.Size = New System.Drawing.Size(239, 31)
        Me.lblCombinedTitle.TabIndex = 8
        Me.lblCombinedTitle.Text = "Withdrawal Details"
        '
        'txtCombinedMemo
        '
        Me.txtCombinedMemo.Location = New System.Drawing.Point(222, 207)
        Me.txtCombinedMemo.Multiline = True
        Me.txtCombinedMemo.Name = "txtCombinedMemo"
        Me.txtCombinedMemo.Size = New System.Drawing.Size(366, 56)
        Me.txtCombinedMemo.TabIndex = 3
        '
        'cmbCombinedBankAccount
        '
        Me.cmbCombinedBankAccount.DisplayMember = "Name"
        Me.cmbCombinedBankAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCombinedBankAccount.FormattingEnabled = True
        Me.cmbCombinedBankAccount.Location = New System.Drawing.Point(345, 174)
        Me.cmbCombinedBankAccount.Name = "cmbCombinedBankAccount"
        Me.cmbCombinedBankAccount.Size = New System.Drawing.Size(223, 21)
        Me.cmbCombinedBankAccount.TabIndex = 2
        '
        'cmbCombinedPaymentType
        '
        Me.cmbCombinedPaymentType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCombinedPaymentType.FormattingEnabled = True
        Me.cmbCombinedPaymentType.Location = New System.Drawing.Point(345, 149)
        Me.cmbCombinedPaymentType.Name = "cmbCombinedPaymentType"
        Me.cmbCombinedPaymentType.Size = New System.Drawing.Size(223, 21)
        Me.cmbCombinedPaymentType.TabIndex = 1
        '
        'lblCombinedMemo
        '
        Me.lblCombinedMemo.AutoSize = True
        Me.lblCombinedMemo.Location = New System.Drawing.Point(173, 203)
        Me.lblCombinedMemo.Name = "lblCombinedMemo"
        Me.lblCombinedMemo.Size = New System.Drawing.Size(36, 13)
        Me.lblCombinedMemo.TabIndex = 3
        Me.lblCombinedMemo.Text = "Memo"
        '
        'lblCombinedBank
        '
        Me.lblCombinedBank.AutoSize = True
        Me.lblCombinedBank.Location = New System.Drawing.Point(257, 177)
        Me.lblCombinedBank.Name = "lblCombinedBank"
        Me.lblCombinedBank.Size = New System.Drawing.Size(75, 13)
        Me.lblCombinedBank.TabIndex = 2
        Me.lblCombinedBank.Text = "Bank Account"
        '
        'lblCombinedPayType
        '
        Me.lblCombinedPayType.AutoSize = True
        Me.lblCombinedPayType.Location = New System.Drawing.Point(257, 152)
        Me.lblCombinedPayType.Name = "lblCombinedPayType"
        Me.lblCombinedPayType.Size = New System.Drawing.Size(75, 13)
        Me.lblCombinedPayType.TabIndex = 1
        Me.lblCombinedPayType.Text = "Payment Type"
        '
        'lblCombinedPayee
        '
        Me.lblCombinedPayee.AutoSize = True
        Me.lblCombinedPayee.Location = New System.Drawing.Point(295, 124)
        Me.lblCombinedPayee.Name = "lblCombinedPayee"
        Me.lblCombinedPayee.Size = New System.Drawing.Size(37, 13)
        Me.lblCombinedPayee.TabIndex = 0
        Me.lblCombinedPayee.Text = "Payee"
        '
        'picSmallWrench
        '
        Me.picSmallWrench.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picSmallWrench.Image = My.Resources.Resources.Wrench16x16
        Me.picSmallWrench.Location = New System.Drawing.Point(742, 38)
        Me.picSmallWrench.Name = "picSmallWrench"
        Me.picSmallWrench.Size = New System.Drawing.Size(16, 16)
        Me.picSmallWrench.TabIndex = 13
        Me.picSmallWrench.TabStop = False
        '
        'lblAdjustments
        '
        Me.lblAdjustments.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAdjustments.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjustments.ForeColor = System.Drawing.Color.White
        Me.lblAdjustments.Location = New System.Drawing.Point(755, 35)
        Me.lblAdjustments.Name = "lblAdjustments"
        Me.lblAdjustments.Size = New System.Drawing.Size(116, 19)
        Me.lblAdjustments.TabIndex = 12
        Me.lblAdjustments.Text = "$9999999.99"
        '
        'lblSelectedCount
        '
        Me.lblSelectedCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelectedCount.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedCount.ForeColor = System.Drawing.Color.White
        Me.lblSelectedCount.Location = New System.Drawing.Point(754, -6)
        Me.lblSelectedCount.Name = "lblSelectedCount"
        Me.lblSelectedCount.Size = New System.Drawing.Size(116, 26)
        Me.lblSelectedCount.TabIndex = 3
        Me.lblSelectedCount.Text = "000000000"
        '
        'lblSelectedAmount
        '
        Me.lblSelectedAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelectedAmount.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedAmount.ForeColor = System.Drawing.Color.White
        Me.lblSelectedAmount.Location = New System.Drawing.Point(755, 19)
        Me.lblSelectedAmount.Name = "lblSelectedAmount"
        Me.lblSelectedAmount.Size = New System.Drawing.Size(116, 19)
        Me.lblSelectedAmount.TabIndex = 10
        Me.lblSelectedAmount.Text = "$9999999.99"
        '
        'picCheck
        '
        Me.picCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picCheck.Image = My.Resources.Resources.WhiteCheck32x32
        Me.picCheck.Location = New System.Drawing.Point(704, 8)
        Me.picCheck.Name = "picCheck"
        Me.picCheck.Size = New System.Drawing.Size(32, 32)
        Me.picCheck.TabIndex = 9
        Me.picCheck.TabStop = False
        '
        'lnkPostCombinedChecks
        '
        Me.lnkPostCombinedChecks.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkPostCombinedChecks.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPostCombinedChecks.AutoSize = True
        Me.lnkPostCombinedChecks.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPostCombinedChecks.LinkColor = System.Drawing.Color.Gainsboro
        Me.lnkPostCombinedChecks.Location = New System.Drawing.Point(372, 27)
        Me.lnkPostCombinedChecks.Name = "lnkPostCombinedChecks"
        Me.lnkPostCombinedChecks.Size = New System.Drawing.Size(169, 21)
        Me.lnkPostCombinedChecks.TabIndex = 3
        Me.lnkPostCombinedChecks.TabStop = True
        Me.lnkPostCombinedChecks.Text = "Post Combined Checks"
        Me.lnkPostCombinedChecks.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkPostCombinedSweep
        '
        Me.lnkPostCombinedSweep.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkPostCombinedSweep.AutoSize = True
        Me.lnkPostCombinedSweep.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPostCombinedSweep.LinkColor = System.Drawing.Color.Gainsboro
        Me.lnkPostCombinedSweep.Location = New System.Drawing.Point(79, 27)
        Me.lnkPostCombinedSweep.Name = "lnkPostCombinedSweep"
        Me.lnkPostCombinedSweep.Size = New System.Drawing.Size(166, 21)
        Me.lnkPostCombinedSweep.TabIndex = 1
        Me.lnkPostCombinedSweep.TabStop = True
        Me.lnkPostCombinedSweep.Text = "Post Combined Sweep"
        Me.lnkPostCombinedSweep.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkPostChecks
        '
        Me.lnkPostChecks.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkPostChecks.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPostChecks.AutoSize = True
        Me.lnkPostChecks.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPostChecks.LinkColor = System.Drawing.Color.Gainsboro
        Me.lnkPostChecks.Location = New System.Drawing.Point(290, 2)
        Me.lnkPostChecks.Name = "lnkPostChecks"
        Me.lnkPostChecks.Size = New System.Drawing.Size(93, 21)
        Me.lnkPostChecks.TabIndex = 2
        Me.lnkPostChecks.TabStop = True
        Me.lnkPostChecks.Text = "Post Checks"
        Me.lnkPostChecks.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkPostSweep
        '
        Me.lnkPostSweep.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkPostSweep.AutoSize = True
        Me.lnkPostSweep.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPostSweep.LinkColor = System.Drawing.Color.Gainsboro
        Me.lnkPostSweep.Location = New System.Drawing.Point(-1, 2)
        Me.lnkPostSweep.Name = "lnkPostSweep"
        Me.lnkPostSweep.Size = New System.Drawing.Size(90, 21)
        Me.lnkPostSweep.TabIndex = 0
        Me.lnkPostSweep.TabStop = True
        Me.lnkPostSweep.Text = "Post Sweep"
        Me.lnkPostSweep.VisitedLinkColor = System.Drawing.Color.White
        '
        'frmProcessPayments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(872, 547)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Name = "frmProcessPayments"
        Me.Text = "Process Payments"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.grpDateRange.ResumeLayout(False)
        Me.grpDateRange.PerformLayout()
        Me.grpCompany.ResumeLayout(False)
        Me.grpBankAccount.ResumeLayout(False)
        CType(Me.rgvPayments.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.pnlCombineWithdrawalOptions.ResumeLayout(False)
        Me.pnlCombineWithdrawalOptions.PerformLayout()
        CType(Me.picSmallWrench, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents grpBankAccount As System.Windows.Forms.GroupBox
    Friend WithEvents cmbBankAccount As System.Windows.Forms.ComboBox
    Friend WithEvents grpCompany As System.Windows.Forms.GroupBox
    Friend WithEvents cmbCompany As System.Windows.Forms.ComboBox
    Friend WithEvents rgvPayments As Telerik.WinControls.UI.RadGridView
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents grpDateRange As System.Windows.Forms.GroupBox
    Friend WithEvents dtpFromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDateTo As System.Windows.Forms.Label
    Friend WithEvents dtpToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblSelectedCount As System.Windows.Forms.Label
    Friend WithEvents lnkPostCombinedChecks As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkPostCombinedSweep As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkPostChecks As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkPostSweep As System.Windows.Forms.LinkLabel
    Friend WithEvents picCheck As System.Windows.Forms.PictureBox
    Friend WithEvents lblSelectedAmount As System.Windows.Forms.Label
    Friend WithEvents lblAdjustments As System.Windows.Forms.Label
    Friend WithEvents picSmallWrench As System.Windows.Forms.PictureBox
    Friend WithEvents pnlCombineWithdrawalOptions As System.Windows.Forms.Panel
    Friend WithEvents lblCombinedPayType As System.Windows.Forms.Label
    Friend WithEvents lblCombinedPayee As System.Windows.Forms.Label
    Friend WithEvents lblCombinedBank As System.Windows.Forms.Label
    Friend WithEvents lblCombinedMemo As System.Windows.Forms.Label
    Friend WithEvents txtCombinedMemo As System.Windows.Forms.TextBox
    Friend WithEvents cmbCombinedBankAccount As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCombinedPaymentType As System.Windows.Forms.ComboBox
    Friend WithEvents lblCombinedTitle As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnCombinedGo As System.Windows.Forms.Button
    Friend WithEvents txtCombinedPayee As System.Windows.Forms.TextBox
End Class
