Partial Class frmDailyReport
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Dim GridViewDataColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
		Dim GridViewDateTimeColumn2 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
		Dim GridViewDataColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewDataColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
		Dim GridViewDecimalColumn12 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
		Dim GridViewDecimalColumn13 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
		Dim GridViewDataColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewDateTimeColumn4 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
		Dim GridViewDataColumn16 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewDataColumn17 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewDataColumn18 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewDataColumn19 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewDecimalColumn14 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
		Dim GridViewDataColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewDateTimeColumn3 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
		Dim GridViewDateTimeColumn5 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
		Dim GridViewDataColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewDataColumn13 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
		Dim GridViewDecimalColumn11 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
		Dim GridViewDecimalColumn5 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
		Dim GridViewDecimalColumn4 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
		Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
		Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
		Dim SortDescriptor1 As Telerik.WinControls.UI.GridSortField = New Telerik.WinControls.UI.GridSortField()
		Me.fraTrans_Expirations.Controls.Add(Me.Label21)
		Me.fraTrans_Expirations.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTrans_Expirations.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTrans_Expirations.Location = New System.Drawing.Point(24, 70)
		Me.fraTrans_Expirations.Name = "fraTrans_Expirations"
		Me.fraTrans_Expirations.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTrans_Expirations.Size = New System.Drawing.Size(618, 535)
		Me.fraTrans_Expirations.TabIndex = 29
		Me.fraTrans_Expirations.TabStop = False
		Me.cboExpSort.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.cboExpSort.BackColor = System.Drawing.Color.White
		Me.cboExpSort.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboExpSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboExpSort.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboExpSort.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboExpSort.Items.AddRange(New Object(){"Effective Date", "Expiration Date", "Policy Type", "Client Name", "Company", "Premium", "Fee", "Commission"})
		Me.cboExpSort.Location = New System.Drawing.Point(407, 512)
		Me.cboExpSort.Name = "cboExpSort"
		Me.cboExpSort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboExpSort.Size = New System.Drawing.Size(161, 22)
		Me.cboExpSort.TabIndex = 32
		Me.lblExpirationsNoPoliciesFound.AutoSize = True
		Me.lblExpirationsNoPoliciesFound.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblExpirationsNoPoliciesFound.Location = New System.Drawing.Point(247, 204)
		Me.lblExpirationsNoPoliciesFound.Name = "lblExpirationsNoPoliciesFound"
		Me.lblExpirationsNoPoliciesFound.Size = New System.Drawing.Size(149, 19)
		Me.lblExpirationsNoPoliciesFound.TabIndex = 128
		Me.lblExpirationsNoPoliciesFound.Text = "No Policies Found"
		Me.rgvExpirations.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.rgvExpirations.AutoScroll = True
		Me.rgvExpirations.BackColor = System.Drawing.Color.White
		Me.rgvExpirations.Cursor = System.Windows.Forms.Cursors.Default
		Me.rgvExpirations.Font = New System.Drawing.Font("Arial", 8!)
		Me.rgvExpirations.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rgvExpirations.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.rgvExpirations.Location = New System.Drawing.Point(0, 8)
		Me.rgvExpirations.MasterGridViewTemplate.AllowAddNewRow = False
		Me.rgvExpirations.MasterGridViewTemplate.AllowColumnChooser = False
		Me.rgvExpirations.MasterGridViewTemplate.AllowDeleteRow = False
		Me.rgvExpirations.MasterGridViewTemplate.AllowEditRow = False
		GridViewDataColumn1.FieldAlias = "clientID"
		GridViewDataColumn1.FieldName = "clientID"
		GridViewDataColumn1.HeaderText = "clientID"
		GridViewDataColumn1.IsVisible = False
		GridViewDataColumn1.ReadOnly = True
		GridViewDataColumn1.UniqueName = "clientID"
		GridViewDateTimeColumn1.DataType = GetType(Date)
		GridViewDateTimeColumn1.FieldAlias = "policyEffDate"
		GridViewDateTimeColumn1.FieldName = "policyEffDate"
		GridViewDateTimeColumn1.FormatString = "{0:d}"
		GridViewDateTimeColumn1.HeaderText = "Eff. Date"
		GridViewDateTimeColumn1.UniqueName = "EffDate"
		GridViewDateTimeColumn1.Width = 73
		GridViewDateTimeColumn2.DataType = GetType(Date)
		GridViewDateTimeColumn2.FieldAlias = "policyExpDate"
		GridViewDateTimeColumn2.FieldName = "policyExpDate"
		GridViewDateTimeColumn2.FormatString = "{0:d}"
		GridViewDateTimeColumn2.HeaderText = "Exp. Date"
		GridViewDateTimeColumn2.ReadOnly = True
		GridViewDateTimeColumn2.UniqueName = "ExpDate"
		GridViewDateTimeColumn2.Width = 70
		GridViewDataColumn2.FieldAlias = "applicantName"
		GridViewDataColumn2.FieldName = "applicantName"
		GridViewDataColumn2.HeaderText = "Client Name"
		GridViewDataColumn2.ReadOnly = True
		GridViewDataColumn2.UniqueName = "ClientName"
		GridViewDataColumn2.Width = 140
		GridViewDataColumn3.FieldAlias = "coName"
		GridViewDataColumn3.FieldName = "coName"
		GridViewDataColumn3.HeaderText = "Company"
		GridViewDataColumn3.ReadOnly = True
		GridViewDataColumn3.UniqueName = "Company"
		GridViewDataColumn3.Width = 120
		GridViewDecimalColumn1.DataType = GetType(Decimal)
		GridViewDecimalColumn1.FieldAlias = "premium"
		GridViewDecimalColumn1.FieldName = "premium"
		GridViewDecimalColumn1.FormatString = "{0:C}"
		GridViewDecimalColumn1.HeaderText = "Premium"
		GridViewDecimalColumn1.ReadOnly = True
		GridViewDecimalColumn1.UniqueName = "Premium"
		GridViewDecimalColumn1.Width = 80
		GridViewDecimalColumn12.DataType = GetType(Decimal)
		GridViewDecimalColumn12.FieldAlias = "agencyFee"
		GridViewDecimalColumn12.FieldName = "agencyFee"
		GridViewDecimalColumn12.FormatString = "{0:C}"
		GridViewDecimalColumn12.HeaderText = "Fee"
		GridViewDecimalColumn12.ReadOnly = True
		GridViewDecimalColumn12.UniqueName = "Fee"
		GridViewDecimalColumn12.Width = 70
		GridViewDecimalColumn13.DataType = GetType(Decimal)
		GridViewDecimalColumn13.FieldAlias = "agencyCommission"
		GridViewDecimalColumn13.FieldName = "agencyCommission"
		GridViewDecimalColumn13.FormatString = "{0:C}"
		GridViewDecimalColumn13.HeaderText = "Comm."
		GridViewDecimalColumn13.ReadOnly = True
		GridViewDecimalColumn13.UniqueName = "Comm"
		GridViewDecimalColumn13.Width = 70
		Me.rgvExpirations.MasterGridViewTemplate.Columns.Add(GridViewDataColumn1)
		Me.rgvExpirations.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn1)
		Me.rgvExpirations.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn2)
		Me.rgvExpirations.MasterGridViewTemplate.Columns.Add(GridViewDataColumn2)
		Me.rgvExpirations.MasterGridViewTemplate.Columns.Add(GridViewDataColumn3)
		Me.rgvExpirations.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
		Me.rgvExpirations.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn12)
		Me.rgvExpirations.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn13)
		Me.rgvExpirations.MasterGridViewTemplate.ShowRowHeaderColumn = False
		Me.rgvExpirations.Name = "rgvExpirations"
		Me.rgvExpirations.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
		Me.rgvExpirations.ReadOnly = True
		Me.rgvExpirations.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rgvExpirations.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
		Me.rgvExpirations.Size = New System.Drawing.Size(636, 439)
		Me.rgvExpirations.TabIndex = 127
		Me.rgvExpirations.Text = "radGridViewPreview"
		Me.rgvExpirations.ThemeName = "Vista"
		Me._lblLoc_3.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me._lblLoc_3.BackColor = System.Drawing.Color.White
		Me._lblLoc_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLoc_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLoc_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLoc.SetIndex(Me._lblLoc_3, CType(3,Short))
		Me._lblLoc_3.Location = New System.Drawing.Point(351, 488)
		Me._lblLoc_3.Name = "_lblLoc_3"
		Me._lblLoc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLoc_3.Size = New System.Drawing.Size(49, 17)
		Me._lblLoc_3.TabIndex = 126
		Me._lblLoc_3.Text = "Location"
		Me.Label6.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.Label6.BackColor = System.Drawing.Color.White
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(350, 460)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(49, 17)
		Me.Label6.TabIndex = 40
		Me.Label6.Text = "Type"
		Me.Label18.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.Label18.BackColor = System.Drawing.Color.White
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(351, 512)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(49, 17)
		Me.Label18.TabIndex = 39
		Me.Label18.Text = "Sort by"
		Me.Label19.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.Label19.BackColor = System.Drawing.Color.White
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(47, 460)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(97, 17)
		Me.Label19.TabIndex = 38
		Me.Label19.Text = "Summary"
		Me.Label20.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.Label20.BackColor = System.Drawing.Color.White
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(47, 476)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(145, 17)
		Me.Label20.TabIndex = 37
		Me.Label20.Text = "Total Expiring Policies"
		Me.Label22.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.Label22.BackColor = System.Drawing.Color.White
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(47, 508)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(177, 17)
		Me.Label22.TabIndex = 36
		Me.Label22.Text = "Total Commission"
		Me.Label21.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.Label21.BackColor = System.Drawing.Color.White
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Location = New System.Drawing.Point(47, 492)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(177, 17)
		Me.Label21.TabIndex = 35
		Me.Label21.Text = "Total Premium"
		Me.fraTrans_Withdrawals.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.fraTrans_Withdrawals.BackColor = System.Drawing.Color.White
		Me.fraTrans_Withdrawals.Controls.Add(Me.lblWithdrawalsNoWithdrawalsFound)
		Me.fraTrans_Withdrawals.Controls.Add(Me.rgvWithdrawals)
		Me.fraTrans_Withdrawals.Controls.Add(Me.lblCheckTotal)
		Me.fraTrans_Withdrawals.Controls.Add(Me.cboBankCheck)
		Me.fraTrans_Withdrawals.Controls.Add(Me.cboAccounts)
		Me.fraTrans_Withdrawals.Controls.Add(Me.Label46)
		Me.fraTrans_Withdrawals.Controls.Add(Me.lblFindBank)
		Me.fraTrans_Withdrawals.Controls.Add(Me.Label39)
		Me.fraTrans_Withdrawals.Controls.Add(Me.Label40)
		Me.fraTrans_Withdrawals.Controls.Add(Me.Label42)
		Me.fraTrans_Withdrawals.Controls.Add(Me.lblOrdDate)
		Me.fraTrans_Withdrawals.Controls.Add(Me.lblOrdCheck)
		Me.fraTrans_Withdrawals.Controls.Add(Me.Label34)
		Me.fraTrans_Withdrawals.Controls.Add(Me.lbl)
		Me.fraTrans_Withdrawals.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTrans_Withdrawals.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTrans_Withdrawals.Location = New System.Drawing.Point(24, 70)
		Me.fraTrans_Withdrawals.Name = "fraTrans_Withdrawals"
		Me.fraTrans_Withdrawals.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTrans_Withdrawals.Size = New System.Drawing.Size(618, 535)
		Me.fraTrans_Withdrawals.TabIndex = 78
		Me.fraTrans_Withdrawals.TabStop = False
		Me.lblWithdrawalsNoWithdrawalsFound.AutoSize = True
		Me.lblWithdrawalsNoWithdrawalsFound.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWithdrawalsNoWithdrawalsFound.Location = New System.Drawing.Point(230, 204)
		Me.lblWithdrawalsNoWithdrawalsFound.Name = "lblWithdrawalsNoWithdrawalsFound"
		Me.lblWithdrawalsNoWithdrawalsFound.Size = New System.Drawing.Size(183, 19)
		Me.lblWithdrawalsNoWithdrawalsFound.TabIndex = 129
		Me.lblWithdrawalsNoWithdrawalsFound.Text = "No Withdrawals Found"
		Me.rgvWithdrawals.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.rgvWithdrawals.AutoScroll = True
		Me.rgvWithdrawals.BackColor = System.Drawing.Color.White
		Me.rgvWithdrawals.Cursor = System.Windows.Forms.Cursors.Default
		Me.rgvWithdrawals.Font = New System.Drawing.Font("Arial", 8!)
		Me.rgvWithdrawals.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rgvWithdrawals.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.rgvWithdrawals.Location = New System.Drawing.Point(0, 8)
		Me.rgvWithdrawals.MasterGridViewTemplate.AllowAddNewRow = False
		Me.rgvWithdrawals.MasterGridViewTemplate.AllowColumnChooser = False
		Me.rgvWithdrawals.MasterGridViewTemplate.AllowDeleteRow = False
		Me.rgvWithdrawals.MasterGridViewTemplate.AllowEditRow = False
		GridViewDataColumn10.FieldAlias = "checkID"
		GridViewDataColumn10.FieldName = "checkID"
		GridViewDataColumn10.HeaderText = "checkID"
		GridViewDataColumn10.IsVisible = False
		GridViewDataColumn10.ReadOnly = True
		GridViewDataColumn10.UniqueName = "checkID"
		GridViewDateTimeColumn4.DataType = GetType(Date)
		GridViewDateTimeColumn4.FieldAlias = "checkDate"
		GridViewDateTimeColumn4.FieldName = "checkDate"
		GridViewDateTimeColumn4.FormatString = "{0:d}"
		GridViewDateTimeColumn4.HeaderText = "Date"
		GridViewDateTimeColumn4.ReadOnly = True
		GridViewDateTimeColumn4.UniqueName = "Date"
		GridViewDateTimeColumn4.Width = 70
		GridViewDataColumn16.CustomDataOperation = CType(1, Telerik.WinControls.UI.CustomDataOperation)
		GridViewDataColumn16.FieldAlias = "checkNum"
		GridViewDataColumn16.FieldName = "checkNum"
		GridViewDataColumn16.HeaderText = "Number"
		GridViewDataColumn16.ReadOnly = True
		GridViewDataColumn16.UniqueName = "checkNum"
		GridViewDataColumn16.Width = 53
		GridViewDataColumn17.FieldAlias = "column2"
		GridViewDataColumn17.FieldName = "PayTo"
		GridViewDataColumn17.HeaderText = "Pay to"
		GridViewDataColumn17.ReadOnly = True
		GridViewDataColumn17.UniqueName = "PayTo"
		GridViewDataColumn17.Width = 150
		GridViewDataColumn18.FieldAlias = "column3"
		GridViewDataColumn18.FieldName = "account"
		GridViewDataColumn18.HeaderText = "Account"
		GridViewDataColumn18.ReadOnly = True
		GridViewDataColumn18.UniqueName = "Account"
		GridViewDataColumn18.Width = 100
		GridViewDataColumn19.FieldAlias = "column4"
		GridViewDataColumn19.FieldName = "memo"
		GridViewDataColumn19.HeaderText = "Memo"
		GridViewDataColumn19.ReadOnly = True
		GridViewDataColumn19.UniqueName = "Memo"
		GridViewDataColumn19.Width = 170
		GridViewDecimalColumn14.DataType = GetType(Decimal)
		GridViewDecimalColumn14.FieldAlias = "amount"
		GridViewDecimalColumn14.FieldName = "amount"
		GridViewDecimalColumn14.FormatString = "{0:C}"
		GridViewDecimalColumn14.HeaderText = "Amount"
		GridViewDecimalColumn14.ReadOnly = True
		GridViewDecimalColumn14.UniqueName = "Amount"
		GridViewDecimalColumn14.Width = 80
		Me.rgvWithdrawals.MasterGridViewTemplate.Columns.Add(GridViewDataColumn10)
		Me.rgvWithdrawals.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn4)
		Me.rgvWithdrawals.MasterGridViewTemplate.Columns.Add(GridViewDataColumn16)
		Me.rgvWithdrawals.MasterGridViewTemplate.Columns.Add(GridViewDataColumn17)
		Me.rgvWithdrawals.MasterGridViewTemplate.Columns.Add(GridViewDataColumn18)
		Me.rgvWithdrawals.MasterGridViewTemplate.Columns.Add(GridViewDataColumn19)
		Me.rgvWithdrawals.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn14)
		Me.rgvWithdrawals.MasterGridViewTemplate.ShowRowHeaderColumn = False
		Me.rgvWithdrawals.Name = "rgvWithdrawals"
		Me.rgvWithdrawals.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
		Me.rgvWithdrawals.ReadOnly = True
		Me.rgvWithdrawals.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rgvWithdrawals.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
		Me.rgvWithdrawals.Size = New System.Drawing.Size(636, 447)
		Me.rgvWithdrawals.TabIndex = 119
		Me.rgvWithdrawals.Text = "radGridViewPreview"
		Me.rgvWithdrawals.ThemeName = "Vista"
		Me.cboBankCheck.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.cboBankCheck.BackColor = System.Drawing.Color.White
		Me.cboBankCheck.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboBankCheck.DisplayMember = "Name"
		Me.cboBankCheck.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboBankCheck.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboBankCheck.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboBankCheck.Location = New System.Drawing.Point(8, 510)
		Me.cboBankCheck.Name = "cboBankCheck"
		Me.cboBankCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboBankCheck.Size = New System.Drawing.Size(161, 22)
		Me.cboBankCheck.TabIndex = 113
		Me.cboAccounts.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.cboAccounts.BackColor = System.Drawing.Color.White
		Me.cboAccounts.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboAccounts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboAccounts.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboAccounts.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboAccounts.Location = New System.Drawing.Point(8, 480)
		Me.cboAccounts.Name = "cboAccounts"
		Me.cboAccounts.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboAccounts.Size = New System.Drawing.Size(161, 22)
		Me.cboAccounts.TabIndex = 79
		Me.Label46.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.Label46.BackColor = System.Drawing.Color.White
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label46.Location = New System.Drawing.Point(367, 462)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(89, 17)
		Me.Label46.TabIndex = 118
		Me.Label46.Text = "Checks total:"
		Me.lblFindBank.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.lblFindBank.BackColor = System.Drawing.Color.White
		Me.lblFindBank.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFindBank.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFindBank.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lblFindBank.Location = New System.Drawing.Point(176, 510)
		Me.lblFindBank.Name = "lblFindBank"
		Me.lblFindBank.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFindBank.Size = New System.Drawing.Size(33, 17)
		Me.lblFindBank.TabIndex = 114
		Me.lblFindBank.Text = "Find>>"
		Me.lblFindBank.Visible = False
		Me.Label39.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.Label39.Location = New System.Drawing.Point(464, 216)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(97, 17)
		Me.Label39.TabIndex = 86
		Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label40.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.Location = New System.Drawing.Point(16, 408)
		Me.Label40.Name = "Label40"
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.Size = New System.Drawing.Size(97, 17)
		Me.Label40.TabIndex = 85
		Me.Label40.Text = "Summary"
		Me.Label42.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.Label42.Location = New System.Drawing.Point(328, 216)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(113, 17)
		Me.Label42.TabIndex = 84
		Me.Label42.Text = "Total Amount"
		Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblOrdDate.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.lblOrdDate.BackColor = System.Drawing.Color.White
		Me.lblOrdDate.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOrdDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOrdDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lblOrdDate.Location = New System.Drawing.Point(505, 507)
		Me.lblOrdDate.Name = "lblOrdDate"
		Me.lblOrdDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOrdDate.Size = New System.Drawing.Size(105, 17)
		Me.lblOrdDate.TabIndex = 83
		Me.lblOrdDate.Text = "Order by Date"
		Me.lblOrdDate.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblOrdDate.Visible = False
		Me.lblOrdCheck.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.lblOrdCheck.BackColor = System.Drawing.Color.White
		Me.lblOrdCheck.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOrdCheck.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOrdCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lblOrdCheck.Location = New System.Drawing.Point(473, 491)
		Me.lblOrdCheck.Name = "lblOrdCheck"
		Me.lblOrdCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOrdCheck.Size = New System.Drawing.Size(137, 17)
		Me.lblOrdCheck.TabIndex = 82
		Me.lblOrdCheck.Text = "Order by Check Number"
		Me.lblOrdCheck.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblOrdCheck.Visible = False
		Me.Label34.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.Label34.BackColor = System.Drawing.Color.White
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.Label34.Location = New System.Drawing.Point(9, 462)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(137, 17)
		Me.Label34.TabIndex = 81
		Me.Label34.Text = "List Withdrawals ONLY for"
		Me.lbl.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.lbl.BackColor = System.Drawing.Color.White
		Me.lbl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
		Me.lbl.Location = New System.Drawing.Point(177, 480)
		Me.lbl.Name = "lbl"
		Me.lbl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl.Size = New System.Drawing.Size(33, 17)
		Me.lbl.TabIndex = 80
		Me.lbl.Text = "Find>>"
		Me.lbl.Visible = False
		Me.fraTrans_Cancellations.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.fraTrans_Cancellations.BackColor = System.Drawing.Color.White
		Me.fraTrans_Cancellations.Controls.Add(Me.rgvCancellations)
		Me.fraTrans_Cancellations.Controls.Add(Me.lblCancellationsNoPoliciesFound)
		Me.fraTrans_Cancellations.Controls.Add(Me.cboLocCan)
		Me.fraTrans_Cancellations.Controls.Add(Me.cboCanType)
		Me.fraTrans_Cancellations.Controls.Add(Me.cboCanSort)
		Me.fraTrans_Cancellations.Controls.Add(Me.txtCanPol)
		Me.fraTrans_Cancellations.Controls.Add(Me.txtCanFee)
		Me.fraTrans_Cancellations.Controls.Add(Me.txtCanCom)
		Me.fraTrans_Cancellations.Controls.Add(Me._lblLoc_2)
		Me.fraTrans_Cancellations.Controls.Add(Me.Label5)
		Me.fraTrans_Cancellations.Controls.Add(Me.Label29)
		Me.fraTrans_Cancellations.Controls.Add(Me.Label30)
		Me.fraTrans_Cancellations.Controls.Add(Me.Label31)
		Me.fraTrans_Cancellations.Controls.Add(Me.Label32)
		Me.fraTrans_Cancellations.Controls.Add(Me.Label33)
		Me.fraTrans_Cancellations.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTrans_Cancellations.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTrans_Cancellations.Location = New System.Drawing.Point(24, 70)
		Me.fraTrans_Cancellations.Name = "fraTrans_Cancellations"
		Me.fraTrans_Cancellations.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTrans_Cancellations.Size = New System.Drawing.Size(618, 535)
		Me.fraTrans_Cancellations.TabIndex = 41
		Me.fraTrans_Cancellations.TabStop = False
		Me.rgvCancellations.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.rgvCancellations.AutoScroll = True
		Me.rgvCancellations.BackColor = System.Drawing.Color.White
		Me.rgvCancellations.Cursor = System.Windows.Forms.Cursors.Default
		Me.rgvCancellations.Font = New System.Drawing.Font("Arial", 8!)
		Me.rgvCancellations.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rgvCancellations.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.rgvCancellations.Location = New System.Drawing.Point(0, 8)
		Me.rgvCancellations.MasterGridViewTemplate.AllowAddNewRow = False
		Me.rgvCancellations.MasterGridViewTemplate.AllowColumnChooser = False
		Me.rgvCancellations.MasterGridViewTemplate.AllowDeleteRow = False
		Me.rgvCancellations.MasterGridViewTemplate.AllowEditRow = False
		GridViewDataColumn11.FieldAlias = "clientID"
		GridViewDataColumn11.FieldName = "clientID"
		GridViewDataColumn11.HeaderText = "clientID"
		GridViewDataColumn11.IsVisible = False
		GridViewDataColumn11.ReadOnly = True
		GridViewDataColumn11.UniqueName = "clientID"
		GridViewDateTimeColumn3.DataType = GetType(Date)
		GridViewDateTimeColumn3.FieldAlias = "policyEffDate"
		GridViewDateTimeColumn3.FieldName = "policyEffDate"
		GridViewDateTimeColumn3.FormatString = "{0:d}"
		GridViewDateTimeColumn3.HeaderText = "Eff. Date"
		GridViewDateTimeColumn3.ReadOnly = True
		GridViewDateTimeColumn3.UniqueName = "EffDate"
		GridViewDateTimeColumn3.Width = 83
		GridViewDateTimeColumn5.DataType = GetType(Date)
		GridViewDateTimeColumn5.FieldAlias = "polCanDate"
		GridViewDateTimeColumn5.FieldName = "polCanDate"
		GridViewDateTimeColumn5.FormatString = "{0:d}"
		GridViewDateTimeColumn5.HeaderText = "Can. Date"
		GridViewDateTimeColumn5.ReadOnly = True
		GridViewDateTimeColumn5.UniqueName = "CanDate"
		GridViewDateTimeColumn5.Width = 80
		GridViewDataColumn12.FieldAlias = "applicantName"
		GridViewDataColumn12.FieldName = "applicantName"
		GridViewDataColumn12.HeaderText = "Client Name"
		GridViewDataColumn12.ReadOnly = True
		GridViewDataColumn12.UniqueName = "ClientName"
		GridViewDataColumn12.Width = 130
		GridViewDataColumn13.FieldAlias = "coName"
		GridViewDataColumn13.FieldName = "coName"
		GridViewDataColumn13.HeaderText = "Company"
		GridViewDataColumn13.ReadOnly = True
		GridViewDataColumn13.UniqueName = "Company"
		GridViewDataColumn13.Width = 110
		GridViewDecimalColumn11.DataType = GetType(Decimal)
		GridViewDecimalColumn11.FieldAlias = "premium"
		GridViewDecimalColumn11.FieldName = "premium"
		GridViewDecimalColumn11.FormatString = "{0:C}"
		GridViewDecimalColumn11.HeaderText = "Premium"
		GridViewDecimalColumn11.ReadOnly = True
		GridViewDecimalColumn11.UniqueName = "Premium"
		GridViewDecimalColumn11.Width = 80
		GridViewDecimalColumn5.DataType = GetType(Decimal)
		GridViewDecimalColumn5.ExcelExportType = CType(10, Telerik.WinControls.UI.Export.DisplayFormatType)
		GridViewDecimalColumn5.FieldAlias = "earnPrem"
		GridViewDecimalColumn5.FieldName = "earnPrem"
		GridViewDecimalColumn5.FormatString = "{0:C}"
		GridViewDecimalColumn5.HeaderText = "Earned Prem"
		GridViewDecimalColumn5.UniqueName = "earnPrem"
		GridViewDecimalColumn4.DataType = GetType(Decimal)
		GridViewDecimalColumn4.ExcelExportType = CType(10, Telerik.WinControls.UI.Export.DisplayFormatType)
		GridViewDecimalColumn4.FieldAlias = "ueprem"
		GridViewDecimalColumn4.FieldName = "ueprem"
		GridViewDecimalColumn4.FormatString = "{0:C}"
		GridViewDecimalColumn4.HeaderText = "Unearn Prem"
		GridViewDecimalColumn4.UniqueName = "UEPrem"
		GridViewDecimalColumn3.DataType = GetType(Decimal)
		GridViewDecimalColumn3.FieldAlias = "agencyCommission"
		GridViewDecimalColumn3.FieldName = "agencyCommission"
		GridViewDecimalColumn3.FormatString = "{0:C}"
		GridViewDecimalColumn3.HeaderText = "Earned"
		GridViewDecimalColumn3.ReadOnly = True
		GridViewDecimalColumn3.UniqueName = "Earned"
		GridViewDecimalColumn3.Width = 70
		GridViewDecimalColumn2.DataType = GetType(Decimal)
		GridViewDecimalColumn2.FieldAlias = "uec"
		GridViewDecimalColumn2.FieldName = "uec"
		GridViewDecimalColumn2.FormatString = "{0:C}"
		GridViewDecimalColumn2.HeaderText = "Unearned"
		GridViewDecimalColumn2.ReadOnly = True
		GridViewDecimalColumn2.UniqueName = "Unearned"
		GridViewDecimalColumn2.Width = 70
		Me.rgvCancellations.MasterGridViewTemplate.Columns.Add(GridViewDataColumn11)
		Me.rgvCancellations.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn3)
		Me.rgvCancellations.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn5)
		Me.rgvCancellations.MasterGridViewTemplate.Columns.Add(GridViewDataColumn12)
		Me.rgvCancellations.MasterGridViewTemplate.Columns.Add(GridViewDataColumn13)
		Me.rgvCancellations.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn11)
		Me.rgvCancellations.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn5)
		Me.rgvCancellations.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn4)
		Me.rgvCancellations.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn3)
		Me.rgvCancellations.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn2)
		Me.rgvCancellations.MasterGridViewTemplate.ShowRowHeaderColumn = False
		SortDescriptor1.FieldAlias = "UEPremium"
		SortDescriptor1.FieldName = "UEPremium"
		SortDescriptor1.SortOrder = CType(0, Telerik.WinControls.UI.RadSortOrder)
		Me.rgvCancellations.MasterGridViewTemplate.SortExpressions.Add(SortDescriptor1)
		Me.rgvCancellations.Name = "rgvCancellations"
		Me.rgvCancellations.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
		Me.rgvCancellations.ReadOnly = True
		Me.rgvCancellations.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rgvCancellations.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
		Me.rgvCancellations.Size = New System.Drawing.Size(636, 439)
		Me.rgvCancellations.TabIndex = 125
		Me.rgvCancellations.Text = "radGridViewPreview"
		Me.rgvCancellations.ThemeName = "Vista"
		Me.lblCancellationsNoPoliciesFound.AutoSize = True
		Me.lblCancellationsNoPoliciesFound.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCancellationsNoPoliciesFound.Location = New System.Drawing.Point(247, 200)
		Me.lblCancellationsNoPoliciesFound.Name = "lblCancellationsNoPoliciesFound"
		Me.lblCancellationsNoPoliciesFound.Size = New System.Drawing.Size(149, 19)
		Me.lblCancellationsNoPoliciesFound.TabIndex = 126
		Me.lblCancellationsNoPoliciesFound.Text = "No Policies Found"
		Me._lblLoc_2.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me._lblLoc_2.BackColor = System.Drawing.Color.White
		Me._lblLoc_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLoc_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLoc_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLoc.SetIndex(Me._lblLoc_2, CType(2,Short))
		Me._lblLoc_2.Location = New System.Drawing.Point(349, 489)
		Me._lblLoc_2.Name = "_lblLoc_2"
		Me._lblLoc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLoc_2.Size = New System.Drawing.Size(49, 17)
		Me._lblLoc_2.TabIndex = 124
		Me._lblLoc_2.Text = "Location"
		Me.Label5.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.Label5.BackColor = System.Drawing.Color.White
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(349, 460)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(49, 17)
		Me.Label5.TabIndex = 52
		Me.Label5.Text = "Type"
		Me.Label29.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.Label29.BackColor = System.Drawing.Color.White
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(350, 510)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(49, 17)
		Me.Label29.TabIndex = 51
		Me.Label29.Text = "Sort by"
		Me.Label29.Visible = False
		Me.Label30.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.Label30.BackColor = System.Drawing.Color.White
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(46, 460)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(97, 17)
		Me.Label30.TabIndex = 50
		Me.Label30.Text = "Summary"
		Me.Label31.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.Label31.BackColor = System.Drawing.Color.White
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(46, 476)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(137, 17)
		Me.Label31.TabIndex = 49
		Me.Label31.Text = "Total Cancelled Policies"
		Me.Label32.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.Label32.BackColor = System.Drawing.Color.White
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(46, 492)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(161, 17)
		Me.Label32.TabIndex = 48
		Me.Label32.Text = "Total Unearned Commssion"
		Me.Label33.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
		Me.Label33.BackColor = System.Drawing.Color.White
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(46, 508)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(177, 17)
		Me.Label33.TabIndex = 47
		Me.Label33.Text = "Total Commission Earned"
		Me.Label33.Visible = False
		Me.fraTrans_NewPolicies.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.fraTrans_NewPolicies.BackColor = System.Drawing.Color.White
		Me.fraTrans_NewPolicies.Controls.Add(Me.lblNewPoliciesNoPoliciesFound)
		Me.fraTrans_NewPolicies.Controls.Add(Me.rgvNewPolicies)
		Me.fraTrans_NewPolicies.Controls.Add(Me.cboLocNew)
		Me.fraTrans_NewPolicies.Controls.Add(Me.txtComm)
		Me.fraTrans_NewPolicies.Controls.Add(Me.txtFee)
		Me.fraTrans_NewPolicies.Controls.Add(Me.txtPolicies)
		Me.fraTrans_NewPolicies.Controls.Add(Me.cboSort)
		Me.fraTrans_NewPolicies.Controls.Add(Me.cboType)
		Me.fraTrans_NewPolicies.Controls.Add(Me._lblLoc_0)
		Me.fraTrans_NewPolicies.Controls.Add(Me.Label8)
		Me.fraTrans_NewPolicies.Controls.Add(Me.Label13)
		Me.fraTrans_NewPolicies.Controls.Add(Me.Label10)
		Me.fraTrans_NewPolicies.Controls.Add(Me.Label12)
		Me.fraTrans_NewPolicies.Controls.Add(Me.Label16)
		Me.fraTrans_NewPolicies.Controls.Add(Me.Label17)
		Me.fraTrans_NewPolicies.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region 
End Class
