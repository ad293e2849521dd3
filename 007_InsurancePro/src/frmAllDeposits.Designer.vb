<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAllDeposits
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
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridSortField1 As Telerik.WinControls.UI.GridSortField = New Telerik.WinControls.UI.GridSortField()
        Me.lblPayintype = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txttotItems = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlColumnheader = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblTotAmt = New System.Windows.Forms.Label()
        Me.lblTotalDepositsAmt = New System.Windows.Forms.Label()
        Me.rgvDeposits = New Telerik.WinControls.UI.RadGridView()
        Me.txtTotDepAmt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCheckDepAmt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnADD = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDepMemo = New System.Windows.Forms.TextBox()
        Me.txtCashDepAmt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboBankAccounts = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnfinish = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.pnlColumnheader.SuspendLayout()
        CType(Me.rgvDeposits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvDeposits.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPayintype
        '
        Me.lblPayintype.AutoSize = True
        Me.lblPayintype.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayintype.Location = New System.Drawing.Point(12, 9)
        Me.lblPayintype.Name = "lblPayintype"
        Me.lblPayintype.Size = New System.Drawing.Size(302, 24)
        Me.lblPayintype.TabIndex = 1
        Me.lblPayintype.Text = "Enter money deposited to Bank"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txttotItems)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.pnlColumnheader)
        Me.Panel1.Controls.Add(Me.lblTotAmt)
        Me.Panel1.Controls.Add(Me.lblTotalDepositsAmt)
        Me.Panel1.Controls.Add(Me.rgvDeposits)
        Me.Panel1.Controls.Add(Me.txtTotDepAmt)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtCheckDepAmt)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btnADD)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtDepMemo)
        Me.Panel1.Controls.Add(Me.txtCashDepAmt)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cboBankAccounts)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(5, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1047, 293)
        Me.Panel1.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(576, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 16)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Total Items"
        '
        'txttotItems
        '
        Me.txttotItems.Location = New System.Drawing.Point(576, 48)
        Me.txttotItems.Name = "txttotItems"
        Me.txttotItems.Size = New System.Drawing.Size(74, 20)
        Me.txttotItems.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(264, 225)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(398, 34)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "No entries made for this day report"
        Me.Label5.Visible = False
        '
        'pnlColumnheader
        '
        Me.pnlColumnheader.Controls.Add(Me.Label14)
        Me.pnlColumnheader.Controls.Add(Me.Label13)
        Me.pnlColumnheader.Controls.Add(Me.Label12)
        Me.pnlColumnheader.Controls.Add(Me.Label11)
        Me.pnlColumnheader.Controls.Add(Me.Label7)
        Me.pnlColumnheader.Controls.Add(Me.Label9)
        Me.pnlColumnheader.Controls.Add(Me.Label10)
        Me.pnlColumnheader.Location = New System.Drawing.Point(24, 75)
        Me.pnlColumnheader.Name = "pnlColumnheader"
        Me.pnlColumnheader.Size = New System.Drawing.Size(997, 33)
        Me.pnlColumnheader.TabIndex = 34
        Me.pnlColumnheader.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(831, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 16)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Date"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(584, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Total Items"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(454, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 16)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Total Deposit"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(179, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 16)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Cash Amount"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(712, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Memo"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(314, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 16)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Check Amount"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Bank Account"
        '
        'lblTotAmt
        '
        Me.lblTotAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotAmt.Location = New System.Drawing.Point(806, 263)
        Me.lblTotAmt.Name = "lblTotAmt"
        Me.lblTotAmt.Size = New System.Drawing.Size(137, 21)
        Me.lblTotAmt.TabIndex = 33
        Me.lblTotAmt.Text = "Total Amount"
        Me.lblTotAmt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTotAmt.Visible = False
        '
        'lblTotalDepositsAmt
        '
        Me.lblTotalDepositsAmt.BackColor = System.Drawing.Color.White
        Me.lblTotalDepositsAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDepositsAmt.Location = New System.Drawing.Point(814, 239)
        Me.lblTotalDepositsAmt.Name = "lblTotalDepositsAmt"
        Me.lblTotalDepositsAmt.Size = New System.Drawing.Size(130, 20)
        Me.lblTotalDepositsAmt.TabIndex = 32
        Me.lblTotalDepositsAmt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTotalDepositsAmt.Visible = False
        '
        'rgvDeposits
        '
        Me.rgvDeposits.BackColor = System.Drawing.Color.White
        Me.rgvDeposits.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvDeposits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rgvDeposits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvDeposits.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvDeposits.Location = New System.Drawing.Point(26, 113)
        '
        '
        '
        Me.rgvDeposits.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvDeposits.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvDeposits.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvDeposits.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvDeposits.MasterGridViewTemplate.AllowColumnResize = False
        Me.rgvDeposits.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvDeposits.MasterGridViewTemplate.AllowEditRow = False
        Me.rgvDeposits.MasterGridViewTemplate.AllowNaturalSort = False
        Me.rgvDeposits.MasterGridViewTemplate.AllowRowResize = False
        GridViewTextBoxColumn1.AllowGroup = False
        GridViewTextBoxColumn1.AllowResize = False
        GridViewTextBoxColumn1.AllowSort = False
        GridViewTextBoxColumn1.FieldAlias = "Account"
        GridViewTextBoxColumn1.FieldName = "Account"
        GridViewTextBoxColumn1.HeaderText = "Bank account"
        GridViewTextBoxColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn1.UniqueName = "bnkAcct"
        GridViewTextBoxColumn1.VisibleInColumnChooser = False
        GridViewTextBoxColumn1.Width = 150
        GridViewDecimalColumn1.AllowGroup = False
        GridViewDecimalColumn1.AllowResize = False
        GridViewDecimalColumn1.AllowSort = False
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "Cash"
        GridViewDecimalColumn1.FieldName = "Cash"
        GridViewDecimalColumn1.FormatString = "{0:C}"
        GridViewDecimalColumn1.HeaderText = "Cash amount"
        GridViewDecimalColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn1.UniqueName = "cashamtD"
        GridViewDecimalColumn1.VisibleInColumnChooser = False
        GridViewDecimalColumn1.Width = 150
        GridViewDecimalColumn2.AllowGroup = False
        GridViewDecimalColumn2.AllowResize = False
        GridViewDecimalColumn2.AllowSort = False
        GridViewDecimalColumn2.DataType = GetType(Decimal)
        GridViewDecimalColumn2.FieldAlias = "Check"
        GridViewDecimalColumn2.FieldName = "Check"
        GridViewDecimalColumn2.FormatString = "{0:C}"
        GridViewDecimalColumn2.HeaderText = "Check Amount"
        GridViewDecimalColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn2.UniqueName = "chkAmountd"
        GridViewDecimalColumn2.VisibleInColumnChooser = False
        GridViewDecimalColumn2.Width = 150
        GridViewDecimalColumn3.AllowGroup = False
        GridViewDecimalColumn3.AllowResize = False
        GridViewDecimalColumn3.AllowSort = False
        GridViewDecimalColumn3.DataType = GetType(Decimal)
        GridViewDecimalColumn3.FieldAlias = "TotAmt"
        GridViewDecimalColumn3.FieldName = "TotAmt"
        GridViewDecimalColumn3.FormatString = "{0:C}"
        GridViewDecimalColumn3.HeaderText = "Total deposit"
        GridViewDecimalColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn3.UniqueName = "TotDepositD"
        GridViewDecimalColumn3.VisibleInColumnChooser = False
        GridViewDecimalColumn3.Width = 150
        GridViewTextBoxColumn2.FieldName = "Totitems"
        GridViewTextBoxColumn2.HeaderText = "Total items"
        GridViewTextBoxColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn2.UniqueName = "Totitems"
        GridViewTextBoxColumn3.AllowGroup = False
        GridViewTextBoxColumn3.AllowResize = False
        GridViewTextBoxColumn3.AllowSort = False
        GridViewTextBoxColumn3.FieldAlias = "Memo"
        GridViewTextBoxColumn3.FieldName = "Memo"
        GridViewTextBoxColumn3.HeaderText = "Memo"
        GridViewTextBoxColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn3.UniqueName = "Notes"
        GridViewTextBoxColumn3.VisibleInColumnChooser = False
        GridViewTextBoxColumn3.Width = 150
        GridViewTextBoxColumn4.FieldAlias = "BankDepositIid"
        GridViewTextBoxColumn4.FieldName = "BankDepositIid"
        GridViewTextBoxColumn4.HeaderText = "BankDepId"
        GridViewTextBoxColumn4.IsVisible = False
        GridViewTextBoxColumn4.UniqueName = "BankDepId"
        GridViewDateTimeColumn1.DataType = GetType(Date)
        GridViewDateTimeColumn1.FieldAlias = "depDate"
        GridViewDateTimeColumn1.FieldName = "depDate"
        GridViewDateTimeColumn1.FormatString = "{0:d}"
        GridViewDateTimeColumn1.HeaderText = "Deposit Date"
        GridViewDateTimeColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn1.UniqueName = "depDate"
        GridViewDateTimeColumn1.Width = 100
        Me.rgvDeposits.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvDeposits.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvDeposits.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn2)
        Me.rgvDeposits.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn3)
        Me.rgvDeposits.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvDeposits.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvDeposits.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvDeposits.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn1)
        Me.rgvDeposits.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvDeposits.MasterGridViewTemplate.EnableSorting = False
        Me.rgvDeposits.MasterGridViewTemplate.ShowColumnHeaders = False
        Me.rgvDeposits.MasterGridViewTemplate.ShowFilteringRow = False
        Me.rgvDeposits.MasterGridViewTemplate.ShowRowHeaderColumn = False
        GridSortField1.FieldAlias = "chkAmountd"
        GridSortField1.FieldName = "chkAmountd"
        GridSortField1.SortOrder = Telerik.WinControls.UI.RadSortOrder.Ascending
        Me.rgvDeposits.MasterGridViewTemplate.SortExpressions.Add(GridSortField1)
        Me.rgvDeposits.Name = "rgvDeposits"
        Me.rgvDeposits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvDeposits.ShowGroupPanel = False
        Me.rgvDeposits.ShowItemToolTips = False
        Me.rgvDeposits.ShowNoDataText = False
        Me.rgvDeposits.Size = New System.Drawing.Size(995, 108)
        Me.rgvDeposits.TabIndex = 6
        Me.rgvDeposits.Text = "radGridViewPreview"
        Me.rgvDeposits.Visible = False
        '
        'txtTotDepAmt
        '
        Me.txtTotDepAmt.Location = New System.Drawing.Point(451, 48)
        Me.txtTotDepAmt.Name = "txtTotDepAmt"
        Me.txtTotDepAmt.ReadOnly = True
        Me.txtTotDepAmt.Size = New System.Drawing.Size(113, 20)
        Me.txtTotDepAmt.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(450, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 16)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Total Deposit"
        '
        'txtCheckDepAmt
        '
        Me.txtCheckDepAmt.Location = New System.Drawing.Point(323, 48)
        Me.txtCheckDepAmt.Name = "txtCheckDepAmt"
        Me.txtCheckDepAmt.Size = New System.Drawing.Size(113, 20)
        Me.txtCheckDepAmt.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(322, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 16)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Check Amount"
        '
        'btnADD
        '
        Me.btnADD.Location = New System.Drawing.Point(942, 35)
        Me.btnADD.Name = "btnADD"
        Me.btnADD.Size = New System.Drawing.Size(79, 34)
        Me.btnADD.TabIndex = 6
        Me.btnADD.Text = "Add deposit"
        Me.btnADD.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(665, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Memo"
        '
        'txtDepMemo
        '
        Me.txtDepMemo.Location = New System.Drawing.Point(668, 48)
        Me.txtDepMemo.Name = "txtDepMemo"
        Me.txtDepMemo.Size = New System.Drawing.Size(131, 20)
        Me.txtDepMemo.TabIndex = 5
        '
        'txtCashDepAmt
        '
        Me.txtCashDepAmt.Location = New System.Drawing.Point(197, 48)
        Me.txtCashDepAmt.Name = "txtCashDepAmt"
        Me.txtCashDepAmt.Size = New System.Drawing.Size(113, 20)
        Me.txtCashDepAmt.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(196, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Cash Amount"
        '
        'cboBankAccounts
        '
        Me.cboBankAccounts.FormattingEnabled = True
        Me.cboBankAccounts.Location = New System.Drawing.Point(30, 48)
        Me.cboBankAccounts.Name = "cboBankAccounts"
        Me.cboBankAccounts.Size = New System.Drawing.Size(152, 21)
        Me.cboBankAccounts.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(27, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Bank Account"
        '
        'btnfinish
        '
        Me.btnfinish.Location = New System.Drawing.Point(920, 376)
        Me.btnfinish.Name = "btnfinish"
        Me.btnfinish.Size = New System.Drawing.Size(105, 35)
        Me.btnfinish.TabIndex = 8
        Me.btnfinish.Text = "Finish"
        Me.btnfinish.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(25, 376)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(105, 35)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Visible = False
        '
        'frmAllDeposits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1112, 440)
        Me.Controls.Add(Me.btnfinish)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblPayintype)
        Me.Name = "frmAllDeposits"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlColumnheader.ResumeLayout(False)
        Me.pnlColumnheader.PerformLayout()
        CType(Me.rgvDeposits.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvDeposits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPayintype As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnADD As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDepMemo As System.Windows.Forms.TextBox
    Friend WithEvents txtCashDepAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboBankAccounts As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTotDepAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCheckDepAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnfinish As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblTotAmt As System.Windows.Forms.Label
    Friend WithEvents lblTotalDepositsAmt As System.Windows.Forms.Label
    Friend WithEvents rgvDeposits As Telerik.WinControls.UI.RadGridView
    Friend WithEvents pnlColumnheader As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txttotItems As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
