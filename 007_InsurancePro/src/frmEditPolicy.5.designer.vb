Partial Class frmEditPolicy
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewComboBoxColumn3 As Telerik.WinControls.UI.GridViewComboBoxColumn = New Telerik.WinControls.UI.GridViewComboBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridSortField2 As Telerik.WinControls.UI.GridSortField = New Telerik.WinControls.UI.GridSortField()
        Me.lblCollision.Size = New System.Drawing.Size(57, 16)
        Me.lblCollision.TabIndex = 11
        Me.lblCollision.Text = "Collision"
        Me.cboCollision.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCollision.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCollision.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCollision.FormattingEnabled = True
        Me.cboCollision.Items.AddRange(New Object() {"None", "250", "500", "750", "1000"})
        Me.cboCollision.Location = New System.Drawing.Point(162, 108)
        Me.cboCollision.MaxLength = 10
        Me.cboCollision.Name = "cboCollision"
        Me.cboCollision.Size = New System.Drawing.Size(116, 22)
        Me.cboCollision.TabIndex = 12
        Me.MainToolTip.SetToolTip(Me.cboCollision, "Collision Coverage Deductible")
        Me.cboComp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboComp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboComp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboComp.FormattingEnabled = True
        Me.cboComp.Items.AddRange(New Object() {"None", "250", "500", "750", "1000"})
        Me.cboComp.Location = New System.Drawing.Point(22, 108)
        Me.cboComp.MaxLength = 10
        Me.cboComp.Name = "cboComp"
        Me.cboComp.Size = New System.Drawing.Size(116, 22)
        Me.cboComp.TabIndex = 10
        Me.MainToolTip.SetToolTip(Me.cboComp, "Comprehensive Coverage Deductible")
        Me.lblComp.AutoSize = True
        Me.lblComp.Location = New System.Drawing.Point(18, 89)
        Me.lblComp.Name = "lblComp"
        Me.lblComp.Size = New System.Drawing.Size(96, 16)
        Me.lblComp.TabIndex = 9
        Me.lblComp.Text = "Comprehensive"
        Me.lblModel.AutoSize = True
        Me.lblModel.Location = New System.Drawing.Point(394, 39)
        Me.lblModel.Name = "lblModel"
        Me.lblModel.Size = New System.Drawing.Size(43, 16)
        Me.lblModel.TabIndex = 7
        Me.lblModel.Text = "Model"
        Me.cboModel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboModel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboModel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboModel.FormattingEnabled = True
        Me.cboModel.Location = New System.Drawing.Point(398, 58)
        Me.cboModel.MaxLength = 20
        Me.cboModel.Name = "cboModel"
        Me.cboModel.Size = New System.Drawing.Size(149, 22)
        Me.cboModel.TabIndex = 8
        Me.MainToolTip.SetToolTip(Me.cboModel, "Vehicle Model / Sub-Model")
        Me.lblVIN.AutoSize = True
        Me.lblVIN.Location = New System.Drawing.Point(18, 39)
        Me.lblVIN.Name = "lblVIN"
        Me.lblVIN.Size = New System.Drawing.Size(29, 16)
        Me.lblVIN.TabIndex = 1
        Me.lblVIN.Text = "VIN"
        Me.cboMake.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboMake.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMake.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMake.FormattingEnabled = True
        Me.cboMake.Location = New System.Drawing.Point(238, 58)
        Me.cboMake.MaxLength = 20
        Me.cboMake.Name = "cboMake"
        Me.cboMake.Size = New System.Drawing.Size(149, 22)
        Me.cboMake.TabIndex = 6
        Me.txtVIN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVIN.Location = New System.Drawing.Point(22, 58)
        Me.txtVIN.MaxLength = 20
        Me.txtVIN.Name = "txtVIN"
        Me.txtVIN.Size = New System.Drawing.Size(154, 22)
        Me.txtVIN.TabIndex = 2
        Me.MainToolTip.SetToolTip(Me.txtVIN, "Vehicle Identification Number")
        Me.lblMake.AutoSize = True
        Me.lblMake.Location = New System.Drawing.Point(234, 39)
        Me.lblMake.Name = "lblMake"
        Me.lblMake.Size = New System.Drawing.Size(40, 16)
        Me.lblMake.TabIndex = 5
        Me.lblMake.Text = "Make"
        Me.txtYear.Location = New System.Drawing.Point(187, 58)
        Me.txtYear.MaxLength = 4
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(40, 22)
        Me.txtYear.TabIndex = 4
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New System.Drawing.Point(183, 39)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(34, 16)
        Me.lblYear.TabIndex = 3
        Me.lblYear.Text = "Year"
        Me.lblVehVINValidationResult.AutoSize = True
        Me.lblVehVINValidationResult.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVehVINValidationResult.ForeColor = System.Drawing.Color.Gray
        Me.lblVehVINValidationResult.Location = New System.Drawing.Point(-2, 58)
        Me.lblVehVINValidationResult.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVehVINValidationResult.Name = "lblVehVINValidationResult"
        Me.lblVehVINValidationResult.Size = New System.Drawing.Size(0, 22)
        Me.lblVehVINValidationResult.TabIndex = 19
        Me.MainToolTip.SetToolTip(Me.lblVehVINValidationResult, "This VIN has not been Validated. Click here to Validate this VIN.")
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label19.Location = New System.Drawing.Point(9, 211)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 16)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "$"
        Me.pnlVehicleList.Controls.Add(Me.lstVehicles)
        Me.pnlVehicleList.Controls.Add(Me.pnlVehicleListButtons)
        Me.pnlVehicleList.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlVehicleList.Location = New System.Drawing.Point(3, 3)
        Me.pnlVehicleList.Name = "pnlVehicleList"
        Me.pnlVehicleList.Size = New System.Drawing.Size(181, 362)
        Me.pnlVehicleList.TabIndex = 0
        Me.lstVehicles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstVehicles.FormattingEnabled = True
        Me.lstVehicles.ItemHeight = 15
        Me.lstVehicles.Location = New System.Drawing.Point(0, 0)
        Me.lstVehicles.Name = "lstVehicles"
        Me.lstVehicles.Size = New System.Drawing.Size(181, 332)
        Me.lstVehicles.TabIndex = 0
        Me.pnlVehicleListButtons.Controls.Add(Me.btnVehRemove)
        Me.pnlVehicleListButtons.Controls.Add(Me.btnVehAdd)
        Me.pnlVehicleListButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlVehicleListButtons.Location = New System.Drawing.Point(0, 332)
        Me.pnlVehicleListButtons.Name = "pnlVehicleListButtons"
        Me.pnlVehicleListButtons.Size = New System.Drawing.Size(181, 30)
        Me.pnlVehicleListButtons.TabIndex = 1
        Me.btnVehRemove.BackColor = System.Drawing.SystemColors.Control
        Me.btnVehRemove.Location = New System.Drawing.Point(94, 1)
        Me.btnVehRemove.Name = "btnVehRemove"
        Me.btnVehRemove.Size = New System.Drawing.Size(75, 28)
        Me.btnVehRemove.TabIndex = 1
        Me.btnVehRemove.Text = "&Remove"
        Me.MainToolTip.SetToolTip(Me.btnVehRemove, "Click here to Remove the currently selected vehicle from this Policy.")
        Me.btnVehRemove.UseVisualStyleBackColor = True
        Me.btnVehAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnVehAdd.Location = New System.Drawing.Point(11, 1)
        Me.btnVehAdd.Name = "btnVehAdd"
        Me.btnVehAdd.Size = New System.Drawing.Size(75, 28)
        Me.btnVehAdd.TabIndex = 0
        Me.btnVehAdd.Text = "&Add"
        Me.MainToolTip.SetToolTip(Me.btnVehAdd, "Click here to Add a new vehicle to this Policy.")
        Me.btnVehAdd.UseVisualStyleBackColor = True
        Me.tabCustom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabCustom.Controls.Add(Me.rgvCustom)
        Me.tabCustom.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tabCustom.Location = New System.Drawing.Point(4, 24)
        Me.tabCustom.Name = "tabCustom"
        Me.tabCustom.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCustom.Size = New System.Drawing.Size(752, 370)
        Me.tabCustom.TabIndex = 2
        Me.tabCustom.Text = "Custom"
        Me.tabCustom.UseVisualStyleBackColor = True
        Me.rgvCustom.BackColor = System.Drawing.Color.White
        Me.rgvCustom.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvCustom.EnableAlternatingRowColor = True
        Me.rgvCustom.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.rgvCustom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvCustom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvCustom.Location = New System.Drawing.Point(140, 16)
        '
        'rgvCustom.MasterGridViewTemplate
        '
        Me.rgvCustom.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvCustom.MasterGridViewTemplate.AllowCellContextMenu = False
        Me.rgvCustom.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvCustom.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvCustom.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvCustom.MasterGridViewTemplate.AllowDeleteRow = False
        Me.rgvCustom.MasterGridViewTemplate.AllowDragToGroup = False
        GridViewTextBoxColumn1.AllowGroup = False
        GridViewTextBoxColumn1.AllowSort = False
        GridViewTextBoxColumn1.FieldAlias = "column1"
        GridViewTextBoxColumn1.FieldName = "FieldName"
        GridViewTextBoxColumn1.HeaderText = "Coverage"
        GridViewTextBoxColumn1.ReadOnly = True
        GridViewTextBoxColumn1.UniqueName = "FieldName"
        GridViewTextBoxColumn1.VisibleInColumnChooser = False
        GridViewTextBoxColumn1.Width = 225
        GridViewComboBoxColumn3.AllowGroup = False
        GridViewComboBoxColumn3.AllowSort = False
        GridViewComboBoxColumn3.DisplayMember = Nothing
        GridViewComboBoxColumn3.FieldAlias = "FieldValue"
        GridViewComboBoxColumn3.FieldName = "FieldValue"
        GridViewComboBoxColumn3.HeaderText = "Value"
        GridViewComboBoxColumn3.UniqueName = "FieldValue"
        GridViewComboBoxColumn3.ValueMember = Nothing
        GridViewComboBoxColumn3.VisibleInColumnChooser = False
        GridViewComboBoxColumn3.Width = 212
        GridViewTextBoxColumn2.AllowSort = False
        GridViewTextBoxColumn2.FieldAlias = "column1"
        GridViewTextBoxColumn2.FieldName = "RecordID"
        GridViewTextBoxColumn2.HeaderText = "RecordID"
        GridViewTextBoxColumn2.IsVisible = False
        GridViewTextBoxColumn2.UniqueName = "RecordID"
        Me.rgvCustom.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvCustom.MasterGridViewTemplate.Columns.Add(GridViewComboBoxColumn3)
        Me.rgvCustom.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvCustom.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvCustom.MasterGridViewTemplate.EnableSorting = False
        Me.rgvCustom.MasterGridViewTemplate.ShowRowHeaderColumn = False
        GridSortField2.FieldAlias = "SelectedValue"
        GridSortField2.FieldName = "SelectedValue"
        GridSortField2.SortOrder = Telerik.WinControls.UI.RadSortOrder.Ascending
        Me.rgvCustom.MasterGridViewTemplate.SortExpressions.Add(GridSortField2)
        Me.rgvCustom.Name = "rgvCustom"
        Me.rgvCustom.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvCustom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvCustom.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvCustom.ShowGroupPanel = False
        Me.rgvCustom.Size = New System.Drawing.Size(465, 292)
        Me.rgvCustom.TabIndex = 50
        Me.rgvCustom.Text = "radGridViewPreview"
        Me.rgvCustom.ThemeName = "Vista"
        Me.tabAccounting.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabAccounting.Controls.Add(Me.pnlPaymentInfo)
        Me.tabAccounting.Controls.Add(Me.pnlTotals)
        Me.tabAccounting.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tabAccounting.Location = New System.Drawing.Point(4, 24)
        Me.tabAccounting.Name = "tabAccounting"
        Me.tabAccounting.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAccounting.Size = New System.Drawing.Size(752, 370)
        Me.tabAccounting.TabIndex = 11
        Me.tabAccounting.Text = "Premium / Payment Info"
        Me.tabAccounting.UseVisualStyleBackColor = True
        Me.pnlPaymentInfo.Controls.Add(Me.btnCalcAgencyComm)
        Me.pnlPaymentInfo.Controls.Add(Me.cboFinanceCompany)
        Me.pnlPaymentInfo.Controls.Add(Me.lblFinanceCompany)
        Me.pnlPaymentInfo.Controls.Add(Me.lblPaymentOption)
        Me.pnlPaymentInfo.Controls.Add(Me.cboPaymentOption)
        Me.pnlPaymentInfo.Controls.Add(Me.lblPaymentDueDay)
        Me.pnlPaymentInfo.Controls.Add(Me.chkDirectDebit)
        Me.pnlPaymentInfo.Controls.Add(Me.cboPaymentDueDay)
        Me.pnlPaymentInfo.Controls.Add(Me.lblDownPayment)
        Me.pnlPaymentInfo.Controls.Add(Me.txtDownPayment)
        Me.pnlPaymentInfo.Controls.Add(Me.lblCommission)
        Me.pnlPaymentInfo.Controls.Add(Me.lblMonthlyPayment)
        Me.pnlPaymentInfo.Controls.Add(Me.txtMonthlyPayment)
        Me.pnlPaymentInfo.Controls.Add(Me.Label28)
        Me.pnlPaymentInfo.Controls.Add(Me.Label27)
        Me.pnlPaymentInfo.Controls.Add(Me.Label26)
        Me.pnlPaymentInfo.Controls.Add(Me.pnlCommissionVisibility)
        Me.pnlPaymentInfo.Controls.Add(Me.txtCommission)
        Me.pnlPaymentInfo.Location = New System.Drawing.Point(315, 3)
        Me.pnlPaymentInfo.Name = "pnlPaymentInfo"
        Me.pnlPaymentInfo.Size = New System.Drawing.Size(433, 290)
        Me.pnlPaymentInfo.TabIndex = 1
        Me.btnCalcAgencyComm.BackColor = System.Drawing.SystemColors.Control
        Me.btnCalcAgencyComm.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnCalcAgencyComm.Location = New System.Drawing.Point(337, 69)
        Me.btnCalcAgencyComm.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCalcAgencyComm.Name = "btnCalcAgencyComm"
        Me.btnCalcAgencyComm.Size = New System.Drawing.Size(24, 22)
        Me.btnCalcAgencyComm.TabIndex = 3
        Me.btnCalcAgencyComm.Text = "..."
        Me.MainToolTip.SetToolTip(Me.btnCalcAgencyComm, "Click here to select a Commission Plan and recalculate commissions.")
        Me.btnCalcAgencyComm.UseVisualStyleBackColor = True
        Me.btnCalcAgencyComm.Visible = False
        Me.cboFinanceCompany.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboFinanceCompany.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboFinanceCompany.FormattingEnabled = True
        Me.cboFinanceCompany.Location = New System.Drawing.Point(224, 238)
        Me.cboFinanceCompany.MaxLength = 250
        Me.cboFinanceCompany.Name = "cboFinanceCompany"
        Me.cboFinanceCompany.Size = New System.Drawing.Size(193, 23)
        Me.cboFinanceCompany.TabIndex = 8
        Me.MainToolTip.SetToolTip(Me.cboFinanceCompany, "Company that financed the policy premium")
        Me.cboFinanceCompany.Visible = False
        Me.lblFinanceCompany.AutoSize = True
        Me.lblFinanceCompany.Location = New System.Drawing.Point(2, 241)
        Me.lblFinanceCompany.Name = "lblFinanceCompany"
        Me.lblFinanceCompany.Size = New System.Drawing.Size(122, 16)
        Me.lblFinanceCompany.TabIndex = 19
        Me.lblFinanceCompany.Text = "Finance Company *"
        Me.lblFinanceCompany.Visible = False
        Me.lblPaymentOption.AutoSize = True
        Me.lblPaymentOption.Location = New System.Drawing.Point(2, 184)
        Me.lblPaymentOption.Name = "lblPaymentOption"
        Me.lblPaymentOption.Size = New System.Drawing.Size(102, 16)
        Me.lblPaymentOption.TabIndex = 14
        Me.lblPaymentOption.Text = "Payment Option"
        Me.cboPaymentOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentOption.FormattingEnabled = True
        Me.cboPaymentOption.Items.AddRange(New Object() {"Paid Monthly", "Paid Quarterly", "Paid Semi-Annually", "Paid in Full"})
        Me.cboPaymentOption.Location = New System.Drawing.Point(224, 181)
        Me.cboPaymentOption.Name = "cboPaymentOption"
        Me.cboPaymentOption.Size = New System.Drawing.Size(149, 23)
        Me.cboPaymentOption.TabIndex = 5
        Me.MainToolTip.SetToolTip(Me.cboPaymentOption, "Payment Frequency")
        Me.lblPaymentDueDay.AutoSize = True
        Me.lblPaymentDueDay.Location = New System.Drawing.Point(2, 212)
        Me.lblPaymentDueDay.Name = "lblPaymentDueDay"
        Me.lblPaymentDueDay.Size = New System.Drawing.Size(114, 16)
        Me.lblPaymentDueDay.TabIndex = 16
        Me.lblPaymentDueDay.Text = "Payment Due Day"
        Me.chkDirectDebit.AutoSize = True
        Me.chkDirectDebit.Location = New System.Drawing.Point(278, 210)
        Me.chkDirectDebit.Name = "chkDirectDebit"
        Me.chkDirectDebit.Size = New System.Drawing.Size(95, 20)
        Me.chkDirectDebit.TabIndex = 7
        Me.chkDirectDebit.Text = "Direct Debit"
        Me.MainToolTip.SetToolTip(Me.chkDirectDebit, "Check this if the payments will be debited directly from the Insured's bank accou" &
        "nt.")
        Me.chkDirectDebit.UseVisualStyleBackColor = True
        Me.cboPaymentDueDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentDueDay.FormattingEnabled = True
        Me.cboPaymentDueDay.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cboPaymentDueDay.Location = New System.Drawing.Point(224, 209)
        Me.cboPaymentDueDay.Name = "cboPaymentDueDay"
        Me.cboPaymentDueDay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPaymentDueDay.Size = New System.Drawing.Size(48, 23)
        Me.cboPaymentDueDay.TabIndex = 6
        Me.MainToolTip.SetToolTip(Me.cboPaymentDueDay, "Day of the month payments will be due.")
        Me.lblDownPayment.AutoSize = True
        Me.lblDownPayment.Location = New System.Drawing.Point(2, 19)
        Me.lblDownPayment.Name = "lblDownPayment"
        Me.lblDownPayment.Size = New System.Drawing.Size(96, 16)
        Me.lblDownPayment.TabIndex = 0
        Me.lblDownPayment.Text = "Down Payment"
        Me.txtDownPayment.Location = New System.Drawing.Point(224, 16)
        Me.txtDownPayment.MaxLength = 25
        Me.txtDownPayment.Name = "txtDownPayment"
        Me.txtDownPayment.Size = New System.Drawing.Size(110, 22)
        Me.txtDownPayment.TabIndex = 0
        Me.txtDownPayment.Text = "0.00"
        Me.txtDownPayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtDownPayment, "Down Payment Excluding any Agency Fees.")
        Me.lblCommission.AutoSize = True
        Me.lblCommission.Location = New System.Drawing.Point(2, 72)
        Me.lblCommission.Name = "lblCommission"
        Me.lblCommission.Size = New System.Drawing.Size(161, 16)
        Me.lblCommission.TabIndex = 4
        Me.lblCommission.Text = "Initial Agency Commission"
        Me.lblCommission.Visible = False
        Me.lblMonthlyPayment.AutoSize = True
        Me.lblMonthlyPayment.Location = New System.Drawing.Point(2, 46)
        Me.lblMonthlyPayment.Name = "lblMonthlyPayment"
        Me.lblMonthlyPayment.Size = New System.Drawing.Size(110, 16)
        Me.lblMonthlyPayment.TabIndex = 2
        Me.lblMonthlyPayment.Text = "Monthly Payment"
        Me.txtMonthlyPayment.Location = New System.Drawing.Point(224, 43)
        Me.txtMonthlyPayment.MaxLength = 25
        Me.txtMonthlyPayment.Name = "txtMonthlyPayment"
        Me.txtMonthlyPayment.Size = New System.Drawing.Size(110, 22)
        Me.txtMonthlyPayment.TabIndex = 1
        Me.txtMonthlyPayment.Text = "0.00"
        Me.txtMonthlyPayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtMonthlyPayment, "Payment Amount due each month")
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label28.Location = New System.Drawing.Point(209, 72)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(15, 16)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "$"
        Me.Label28.Visible = False
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label27.Location = New System.Drawing.Point(209, 46)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(15, 16)
        Me.Label27.TabIndex = 23
        Me.Label27.Text = "$"
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label26.Location = New System.Drawing.Point(209, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(15, 16)
        Me.Label26.TabIndex = 22
        Me.Label26.Text = "$"
        Me.pnlCommissionVisibility.Controls.Add(Me.chkAgentPaid)
        Me.pnlCommissionVisibility.Controls.Add(Me.btnCalcAgentComm)
        Me.pnlCommissionVisibility.Controls.Add(Me.pnlSecAgentComm)
        Me.pnlCommissionVisibility.Controls.Add(Me.lblAgentComm)
        Me.pnlCommissionVisibility.Controls.Add(Me.txtAgentComm)
        Me.pnlCommissionVisibility.Controls.Add(Me.Label24)
        Me.pnlCommissionVisibility.Location = New System.Drawing.Point(5, 95)
        Me.pnlCommissionVisibility.Name = "pnlCommissionVisibility"
        Me.pnlCommissionVisibility.Size = New System.Drawing.Size(424, 59)
        Me.pnlCommissionVisibility.TabIndex = 4
        Me.pnlCommissionVisibility.Visible = False
        Me.chkAgentPaid.AutoSize = True
        Me.chkAgentPaid.Location = New System.Drawing.Point(361, 2)
        Me.chkAgentPaid.Name = "chkAgentPaid"
        Me.chkAgentPaid.Size = New System.Drawing.Size(53, 20)
        Me.chkAgentPaid.TabIndex = 12
        Me.chkAgentPaid.Text = "Paid"
        Me.MainToolTip.SetToolTip(Me.chkAgentPaid, "Check this if the Primary Agent's Commission has already been paid to them.")
        Me.chkAgentPaid.UseVisualStyleBackColor = True
        Me.chkAgentPaid.Visible = False
        Me.btnCalcAgentComm.Image = My.Resources.Resources.CalculatorHS
        Me.btnCalcAgentComm.Location = New System.Drawing.Point(332, -1)
        Me.btnCalcAgentComm.Name = "btnCalcAgentComm"
        Me.btnCalcAgentComm.Size = New System.Drawing.Size(24, 24)
        Me.btnCalcAgentComm.TabIndex = 1
        Me.MainToolTip.SetToolTip(Me.btnCalcAgentComm, "Click here to re-calculate the Primary Agent's Commission.")
        Me.btnCalcAgentComm.UseVisualStyleBackColor = True
        Me.btnCalcAgentComm.Visible = False
        Me.pnlSecAgentComm.Controls.Add(Me.btnCalcAgentComm2)
        Me.pnlSecAgentComm.Controls.Add(Me.chkAgentPaid2)
        Me.pnlSecAgentComm.Controls.Add(Me.lblAgentComm2)
        Me.pnlSecAgentComm.Controls.Add(Me.txtAgentComm2)
        Me.pnlSecAgentComm.Controls.Add(Me.Label25)
        Me.pnlSecAgentComm.Enabled = False
        Me.pnlSecAgentComm.Location = New System.Drawing.Point(0, 25)
        Me.pnlSecAgentComm.Name = "pnlSecAgentComm"
        Me.pnlSecAgentComm.Size = New System.Drawing.Size(412, 30)
        Me.pnlSecAgentComm.TabIndex = 2
        Me.pnlSecAgentComm.Visible = False
        Me.btnCalcAgentComm2.Image = My.Resources.Resources.CalculatorHS
        Me.btnCalcAgentComm2.Location = New System.Drawing.Point(332, 0)
        Me.btnCalcAgentComm2.Name = "btnCalcAgentComm2"
        Me.btnCalcAgentComm2.Size = New System.Drawing.Size(24, 24)
        Me.btnCalcAgentComm2.TabIndex = 1
        Me.MainToolTip.SetToolTip(Me.btnCalcAgentComm2, "Click here to re-calculate the Secondary Agent's Commission.")
        Me.btnCalcAgentComm2.UseVisualStyleBackColor = True
        Me.chkAgentPaid2.AutoSize = True
        Me.chkAgentPaid2.Location = New System.Drawing.Point(361, 2)
        Me.chkAgentPaid2.Name = "chkAgentPaid2"
        Me.chkAgentPaid2.Size = New System.Drawing.Size(53, 20)
        Me.chkAgentPaid2.TabIndex = 4
        Me.chkAgentPaid2.Text = "Paid"
        Me.MainToolTip.SetToolTip(Me.chkAgentPaid2, "Check this if the Secondary Agent's Commission has already been paid to them.")
        Me.chkAgentPaid2.UseVisualStyleBackColor = True
        Me.chkAgentPaid2.Visible = False
        Me.lblAgentComm2.AutoSize = True
        Me.lblAgentComm2.Location = New System.Drawing.Point(-3, 4)
        Me.lblAgentComm2.Name = "lblAgentComm2"
        Me.lblAgentComm2.Size = New System.Drawing.Size(192, 16)
        Me.lblAgentComm2.TabIndex = 0
        Me.lblAgentComm2.Text = "Secondary Agent's Commission"
        Me.txtAgentComm2.Location = New System.Drawing.Point(219, 1)
        Me.txtAgentComm2.MaxLength = 25
        Me.txtAgentComm2.Name = "txtAgentComm2"
        Me.txtAgentComm2.Size = New System.Drawing.Size(110, 22)
        Me.txtAgentComm2.TabIndex = 0
        Me.txtAgentComm2.Text = "0.00"
        Me.txtAgentComm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtAgentComm2, "Commission paid to the Secondary Agent for this Policy")
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label25.Location = New System.Drawing.Point(204, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(15, 16)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "$"
        Me.Label25.Visible = False
        Me.lblAgentComm.AutoSize = True
        Me.lblAgentComm.Location = New System.Drawing.Point(-3, 3)
        Me.lblAgentComm.Name = "lblAgentComm"
        Me.lblAgentComm.Size = New System.Drawing.Size(175, 16)
        Me.lblAgentComm.TabIndex = 8
        Me.lblAgentComm.Text = "Primary Agent's Commission"
        Me.lblAgentComm.Visible = False
        Me.txtAgentComm.Location = New System.Drawing.Point(219, 0)
        Me.txtAgentComm.MaxLength = 25
        Me.txtAgentComm.Name = "txtAgentComm"
        Me.txtAgentComm.Size = New System.Drawing.Size(110, 22)
        Me.txtAgentComm.TabIndex = 0
        Me.txtAgentComm.Text = "0.00"
        Me.txtAgentComm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtAgentComm, "Commission paid to the Primary Agent for this Policy")
        Me.txtAgentComm.Visible = False
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label24.Location = New System.Drawing.Point(204, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(15, 16)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "$"
        Me.Label24.Visible = False
        Me.txtCommission.Location = New System.Drawing.Point(224, 69)
        Me.txtCommission.MaxLength = 25
        Me.txtCommission.Name = "txtCommission"
        Me.txtCommission.Size = New System.Drawing.Size(110, 22)
        Me.txtCommission.TabIndex = 2
        Me.txtCommission.Text = "0.00"
        Me.txtCommission.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCommission, "Agency Commission earned on this Policy")
        Me.txtCommission.Visible = False
        Me.pnlTotals.Controls.Add(Me.Label45)
        Me.pnlTotals.Controls.Add(Me.txtAddons)
        Me.pnlTotals.Controls.Add(Me.Label43)
        Me.pnlTotals.Controls.Add(Me.Label41)
        Me.pnlTotals.Controls.Add(Me.lblTotal)
        Me.pnlTotals.Controls.Add(Me.txtTotalValue)
        Me.pnlTotals.Controls.Add(Me.txtTotalAgencyFee)
        Me.pnlTotals.Controls.Add(Me.lblTotalAgencyFee)
        Me.pnlTotals.Controls.Add(Me.txtTotalCompanyFeeValue)
        Me.pnlTotals.Controls.Add(Me.lblCoFeesTaxes)
        Me.pnlTotals.Controls.Add(Me.txtTotalPremium)
        Me.pnlTotals.Controls.Add(Me.lblTotalPremium)
        Me.pnlTotals.Controls.Add(Me.lblEndTotal)
        Me.pnlTotals.Controls.Add(Me.txtProratedEndTotal)
        Me.pnlTotals.Controls.Add(Me.Label31)
        Me.pnlTotals.Controls.Add(Me.lblPremium)
        Me.pnlTotals.Controls.Add(Me.txtPremium)
        Me.pnlTotals.Controls.Add(Me.lblCoFeesAndTax)
        Me.pnlTotals.Controls.Add(Me.txtCompanyFeesAndTax)
        Me.pnlTotals.Controls.Add(Me.lblAgencyFee)
        Me.pnlTotals.Controls.Add(Me.txtAgencyFee)
        Me.pnlTotals.Controls.Add(Me.lblLineTotal)
        Me.pnlTotals.Controls.Add(Me.lblProratedTotal)
        Me.pnlTotals.Controls.Add(Me.btnShowFeeManager)
        Me.pnlTotals.Controls.Add(Me.lblProratedTotalValue)
        Me.pnlTotals.Controls.Add(Me.Label23)
        Me.pnlTotals.Controls.Add(Me.Label22)
        Me.pnlTotals.Controls.Add(Me.Label21)
        Me.pnlTotals.Controls.Add(Me.Label20)
        Me.pnlTotals.Location = New System.Drawing.Point(2, 2)
        Me.pnlTotals.Name = "pnlTotals"
        Me.pnlTotals.Size = New System.Drawing.Size(312, 290)
        Me.pnlTotals.TabIndex = 0
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(16, 74)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(114, 16)
        Me.Label45.TabIndex = 36
        Me.Label45.Text = "Premium Add Ons"
        Me.txtAddons.Enabled = False
        Me.txtAddons.Location = New System.Drawing.Point(171, 69)
        Me.txtAddons.MaxLength = 25
        Me.txtAddons.Name = "txtAddons"
        Me.txtAddons.Size = New System.Drawing.Size(93, 22)
        Me.txtAddons.TabIndex = 34
        Me.txtAddons.Text = "0.00"
        Me.txtAddons.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtAddons, " Premium Add-Ons like NSD")
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label43.Location = New System.Drawing.Point(158, 73)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(15, 16)
        Me.Label43.TabIndex = 35
        Me.Label43.Text = "$"
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(19, 263)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(275, 1)
        Me.Label41.TabIndex = 33
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.Location = New System.Drawing.Point(16, 265)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(50, 16)
        Me.lblTotal.TabIndex = 30
        Me.lblTotal.Text = "TOTAL"
        Me.txtTotalValue.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalValue.Location = New System.Drawing.Point(168, 265)
        Me.txtTotalValue.Name = "txtTotalValue"
        Me.txtTotalValue.Size = New System.Drawing.Size(93, 16)
        Me.txtTotalValue.TabIndex = 31
        Me.txtTotalValue.Text = "$0.00"
        Me.txtTotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtTotalAgencyFee.Location = New System.Drawing.Point(168, 240)
        Me.txtTotalAgencyFee.Name = "txtTotalAgencyFee"
        Me.txtTotalAgencyFee.Size = New System.Drawing.Size(93, 16)
        Me.txtTotalAgencyFee.TabIndex = 29
        Me.txtTotalAgencyFee.Text = "$0.00"
        Me.txtTotalAgencyFee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTotalAgencyFee.AutoSize = True
        Me.lblTotalAgencyFee.Location = New System.Drawing.Point(19, 240)
        Me.lblTotalAgencyFee.Name = "lblTotalAgencyFee"
        Me.lblTotalAgencyFee.Size = New System.Drawing.Size(78, 16)
        Me.lblTotalAgencyFee.TabIndex = 28
        Me.lblTotalAgencyFee.Text = "Agency Fee"
        Me.txtTotalCompanyFeeValue.Location = New System.Drawing.Point(168, 214)
        Me.txtTotalCompanyFeeValue.Name = "txtTotalCompanyFeeValue"
        Me.txtTotalCompanyFeeValue.Size = New System.Drawing.Size(93, 16)
        Me.txtTotalCompanyFeeValue.TabIndex = 27
        Me.txtTotalCompanyFeeValue.Text = "$0.00"
        Me.txtTotalCompanyFeeValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCoFeesTaxes.AutoSize = True
        Me.lblCoFeesTaxes.Location = New System.Drawing.Point(19, 204)
        Me.lblCoFeesTaxes.Name = "lblCoFeesTaxes"
        Me.lblCoFeesTaxes.Size = New System.Drawing.Size(87, 32)
        Me.lblCoFeesTaxes.TabIndex = 26
        Me.lblCoFeesTaxes.Text = "Company" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fees + Taxes"
        Me.txtTotalPremium.Location = New System.Drawing.Point(168, 184)
        Me.txtTotalPremium.Name = "txtTotalPremium"
        Me.txtTotalPremium.Size = New System.Drawing.Size(93, 16)
        Me.txtTotalPremium.TabIndex = 25
        Me.txtTotalPremium.Text = "$0.00"
        Me.txtTotalPremium.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTotalPremium.AutoSize = True
        Me.lblTotalPremium.Location = New System.Drawing.Point(19, 184)
        Me.lblTotalPremium.Name = "lblTotalPremium"
        Me.lblTotalPremium.Size = New System.Drawing.Size(91, 16)
        Me.lblTotalPremium.TabIndex = 24
        Me.lblTotalPremium.Text = "Total Premium"
        Me.lblEndTotal.AutoSize = True
        Me.lblEndTotal.Location = New System.Drawing.Point(15, 38)
        Me.lblEndTotal.Name = "lblEndTotal"
        Me.lblEndTotal.Size = New System.Drawing.Size(92, 32)
        Me.lblEndTotal.TabIndex = 21
        Me.lblEndTotal.Text = "Prorated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Endorsements"
        Me.txtProratedEndTotal.Enabled = False
        Me.txtProratedEndTotal.Location = New System.Drawing.Point(171, 43)
        Me.txtProratedEndTotal.MaxLength = 25
        Me.txtProratedEndTotal.Name = "txtProratedEndTotal"
        Me.txtProratedEndTotal.Size = New System.Drawing.Size(93, 22)
        Me.txtProratedEndTotal.TabIndex = 1
        Me.txtProratedEndTotal.Text = "0.00"
        Me.txtProratedEndTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtProratedEndTotal, "Pure Premium Charged by the Company")
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label31.Location = New System.Drawing.Point(158, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 16)
        Me.Label31.TabIndex = 23
        Me.Label31.Text = "$"
        Me.lblPremium.AutoSize = True
        Me.lblPremium.Location = New System.Drawing.Point(15, 16)
        Me.lblPremium.Name = "lblPremium"
        Me.lblPremium.Size = New System.Drawing.Size(94, 16)
        Me.lblPremium.TabIndex = 0
        Me.lblPremium.Text = "Initial Premium"
        Me.txtPremium.Location = New System.Drawing.Point(171, 13)
        Me.txtPremium.MaxLength = 25
        Me.txtPremium.Name = "txtPremium"
        Me.txtPremium.Size = New System.Drawing.Size(93, 22)
        Me.txtPremium.TabIndex = 0
        Me.txtPremium.Text = "0.00"
        Me.txtPremium.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtPremium, "Pure Premium Charged by the Company")
        Me.lblCoFeesAndTax.AutoSize = True
        Me.lblCoFeesAndTax.Location = New System.Drawing.Point(15, 92)
        Me.lblCoFeesAndTax.Name = "lblCoFeesAndTax"
        Me.lblCoFeesAndTax.Size = New System.Drawing.Size(87, 32)
        Me.lblCoFeesAndTax.TabIndex = 2
        Me.lblCoFeesAndTax.Text = "Company" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fees + Taxes"
        Me.txtCompanyFeesAndTax.Location = New System.Drawing.Point(171, 96)
        Me.txtCompanyFeesAndTax.MaxLength = 25
        Me.txtCompanyFeesAndTax.Name = "txtCompanyFeesAndTax"
        Me.txtCompanyFeesAndTax.Size = New System.Drawing.Size(93, 22)
        Me.txtCompanyFeesAndTax.TabIndex = 2
        Me.txtCompanyFeesAndTax.Text = "0.00"
        Me.txtCompanyFeesAndTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtCompanyFeesAndTax, "Company Fees & Taxes Collected")
        Me.lblAgencyFee.AutoSize = True
        Me.lblAgencyFee.Location = New System.Drawing.Point(16, 127)
        Me.lblAgencyFee.Name = "lblAgencyFee"
        Me.lblAgencyFee.Size = New System.Drawing.Size(78, 16)
        Me.lblAgencyFee.TabIndex = 4
        Me.lblAgencyFee.Text = "Agency Fee"
        Me.txtAgencyFee.Location = New System.Drawing.Point(171, 124)
        Me.txtAgencyFee.MaxLength = 25
        Me.txtAgencyFee.Name = "txtAgencyFee"
        Me.txtAgencyFee.Size = New System.Drawing.Size(93, 22)
        Me.txtAgencyFee.TabIndex = 3
        Me.txtAgencyFee.Text = "0.00"
        Me.txtAgencyFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MainToolTip.SetToolTip(Me.txtAgencyFee, "Total Agency Fees Collected on this Policy")
        Me.lblLineTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLineTotal.Location = New System.Drawing.Point(18, 150)
        Me.lblLineTotal.Name = "lblLineTotal"
        Me.lblLineTotal.Size = New System.Drawing.Size(275, 1)
        Me.lblLineTotal.TabIndex = 6
        Me.lblProratedTotal.AutoSize = True
        Me.lblProratedTotal.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblProratedTotal.Location = New System.Drawing.Point(16, 152)
        Me.lblProratedTotal.Name = "lblProratedTotal"
        Me.lblProratedTotal.Size = New System.Drawing.Size(124, 16)
        Me.lblProratedTotal.TabIndex = 7
        Me.lblProratedTotal.Text = "PRORATED TOTAL"
        Me.btnShowFeeManager.BackColor = System.Drawing.SystemColors.Control
        Me.btnShowFeeManager.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.btnShowFeeManager.Location = New System.Drawing.Point(265, 124)
        Me.btnShowFeeManager.Margin = New System.Windows.Forms.Padding(0)
        Me.btnShowFeeManager.Name = "btnShowFeeManager"
        Me.btnShowFeeManager.Size = New System.Drawing.Size(24, 22)
        Me.btnShowFeeManager.TabIndex = 4
        Me.btnShowFeeManager.Text = "..."
        Me.MainToolTip.SetToolTip(Me.btnShowFeeManager, "Click here to create a break down of the Agency Fees Collected on this Policy.")
        Me.btnShowFeeManager.UseVisualStyleBackColor = True
        Me.lblProratedTotalValue.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblProratedTotalValue.Location = New System.Drawing.Point(173, 152)
        Me.lblProratedTotalValue.Name = "lblProratedTotalValue"
        Me.lblProratedTotalValue.Size = New System.Drawing.Size(93, 16)
        Me.lblProratedTotalValue.TabIndex = 8
        Me.lblProratedTotalValue.Text = "0.00"
        Me.lblProratedTotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(158, 152)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 16)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "$"
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label22.Location = New System.Drawing.Point(158, 127)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(15, 16)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "$"
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label21.Location = New System.Drawing.Point(158, 99)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 16)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "$"
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.Label20.Location = New System.Drawing.Point(158, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 16)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "$"
        Me.tabAddlInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabAddlInfo.Controls.Add(Me.grpMemo)
        Me.tabAddlInfo.Controls.Add(Me.chkPreviouslyInsured)
        Me.tabAddlInfo.Controls.Add(Me.grpPreviousInsurance)
        Me.tabAddlInfo.Controls.Add(Me.grpReference)
        Me.tabAddlInfo.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tabAddlInfo.Location = New System.Drawing.Point(4, 24)
        Me.tabAddlInfo.Name = "tabAddlInfo"
        Me.tabAddlInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAddlInfo.Size = New System.Drawing.Size(752, 370)
        Me.tabAddlInfo.TabIndex = 10
        Me.tabAddlInfo.Text = "Add'l Info / Notes"
        Me.tabAddlInfo.UseVisualStyleBackColor = True
        Me.grpMemo.Controls.Add(Me.txtMemo)
        Me.grpMemo.Location = New System.Drawing.Point(278, -1)
        Me.grpMemo.Name = "grpMemo"
        Me.grpMemo.Size = New System.Drawing.Size(468, 292)
        Me.grpMemo.TabIndex = 3
        Me.grpMemo.TabStop = False
        Me.grpMemo.Text = "Memo / Notes"
        Me.txtMemo.AcceptsReturn = True
        Me.txtMemo.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtMemo.Location = New System.Drawing.Point(9, 21)
        Me.txtMemo.MaxLength = 1024
        Me.txtMemo.Multiline = True
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemo.Size = New System.Drawing.Size(452, 263)
        Me.txtMemo.TabIndex = 0
        Me.chkPreviouslyInsured.AutoSize = True
        Me.chkPreviouslyInsured.Location = New System.Drawing.Point(10, 8)
        Me.chkPreviouslyInsured.Name = "chkPreviouslyInsured"
        Me.chkPreviouslyInsured.Size = New System.Drawing.Size(132, 20)
        Me.chkPreviouslyInsured.TabIndex = 0
        Me.chkPreviouslyInsured.Text = "Previously Insured"
        Me.chkPreviouslyInsured.UseVisualStyleBackColor = True
        Me.grpPreviousInsurance.Controls.Add(Me.lblPreviousMarket)
        Me.grpPreviousInsurance.Controls.Add(Me.lblPreviousLapse)
        Me.grpPreviousInsurance.Controls.Add(Me.cboPreviousLapse)
        Me.grpPreviousInsurance.Controls.Add(Me.cboPreviousMarket)
        Me.grpPreviousInsurance.Enabled = False
        Me.grpPreviousInsurance.Location = New System.Drawing.Point(6, -1)
        Me.grpPreviousInsurance.Name = "grpPreviousInsurance"
        Me.grpPreviousInsurance.Size = New System.Drawing.Size(266, 154)
        Me.grpPreviousInsurance.TabIndex = 1
        Me.grpPreviousInsurance.TabStop = False
        Me.lblPreviousMarket.AutoSize = True
        Me.lblPreviousMarket.Location = New System.Drawing.Point(18, 37)
        Me.lblPreviousMarket.Name = "lblPreviousMarket"
        Me.lblPreviousMarket.Size = New System.Drawing.Size(101, 16)
        Me.lblPreviousMarket.TabIndex = 0
        Me.lblPreviousMarket.Text = "Previous Market"
        Me.lblPreviousLapse.AutoSize = True
        Me.lblPreviousLapse.Location = New System.Drawing.Point(18, 91)
        Me.lblPreviousLapse.Name = "lblPreviousLapse"
        Me.lblPreviousLapse.Size = New System.Drawing.Size(96, 16)
        Me.lblPreviousLapse.TabIndex = 2
        Me.lblPreviousLapse.Text = "Previous Lapse"
        Me.cboPreviousLapse.FormattingEnabled = True
        Me.cboPreviousLapse.Items.AddRange(New Object() {"No lapse for at least 6 months", "Lapse of 1 to 30 days", "Lapse of over 30 days"})
        Me.cboPreviousLapse.Location = New System.Drawing.Point(21, 110)
        Me.cboPreviousLapse.MaxLength = 50
        Me.cboPreviousLapse.Name = "cboPreviousLapse"
        Me.cboPreviousLapse.Size = New System.Drawing.Size(226, 23)
        Me.cboPreviousLapse.TabIndex = 3
        Me.MainToolTip.SetToolTip(Me.cboPreviousLapse, "Choose the lapse in previous insurance coverage, if any.")
        Me.cboPreviousMarket.FormattingEnabled = True
        Me.cboPreviousMarket.Items.AddRange(New Object() {"Standard", "Non Standard", "Other"})
        Me.cboPreviousMarket.Location = New System.Drawing.Point(21, 58)
        Me.cboPreviousMarket.MaxLength = 50
        Me.cboPreviousMarket.Name = "cboPreviousMarket"
        Me.cboPreviousMarket.Size = New System.Drawing.Size(226, 23)
        Me.cboPreviousMarket.TabIndex = 1
        Me.MainToolTip.SetToolTip(Me.cboPreviousMarket, "Choose the previous insurance market.")
        Me.grpReference.Controls.Add(Me.cboReferralSource)
        Me.grpReference.Controls.Add(Me.lblReferralSource)
        Me.grpReference.Controls.Add(Me.cboCoverage)
        Me.grpReference.Controls.Add(Me.lblCoverage)
        Me.grpReference.Location = New System.Drawing.Point(5, 150)
        Me.grpReference.Name = "grpReference"
        Me.grpReference.Size = New System.Drawing.Size(267, 141)
        Me.grpReference.TabIndex = 2
        Me.grpReference.TabStop = False
        Me.cboReferralSource.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cboReferralSource.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboReferralSource.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboReferralSource.FormattingEnabled = True
        Me.cboReferralSource.Location = New System.Drawing.Point(21, 90)
        Me.cboReferralSource.MaxLength = 255
        Me.cboReferralSource.Name = "cboReferralSource"
        Me.cboReferralSource.Size = New System.Drawing.Size(226, 23)
        Me.cboReferralSource.TabIndex = 3
        Me.lblReferralSource.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblReferralSource.AutoSize = True
        Me.lblReferralSource.Location = New System.Drawing.Point(18, 71)
        Me.lblReferralSource.Name = "lblReferralSource"
        Me.lblReferralSource.Size = New System.Drawing.Size(106, 16)
        Me.lblReferralSource.TabIndex = 2
        Me.lblReferralSource.Text = "Referral Source *"
        Me.cboCoverage.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cboCoverage.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCoverage.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCoverage.FormattingEnabled = True
        Me.cboCoverage.Location = New System.Drawing.Point(21, 42)
        Me.cboCoverage.MaxLength = 255
        Me.cboCoverage.Name = "cboCoverage"
        Me.cboCoverage.Size = New System.Drawing.Size(226, 23)
        Me.cboCoverage.TabIndex = 1
        Me.lblCoverage.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblCoverage.AutoSize = True
        Me.lblCoverage.Location = New System.Drawing.Point(18, 23)
        Me.lblCoverage.Name = "lblCoverage"
        Me.lblCoverage.Size = New System.Drawing.Size(70, 16)
        Me.lblCoverage.TabIndex = 0
        Me.lblCoverage.Text = "Coverage *"
        Me.pnlMain.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.pnlFooter)
        Me.pnlMain.Controls.Add(Me.pnlEditArea)
        Me.pnlMain.Controls.Add(Me.pnlHeader)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(757, 671)
        Me.pnlMain.TabIndex = 0
        Me.pnlFooter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFooter.BackColor = System.Drawing.Color.White
        Me.pnlFooter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFooter.Controls.Add(Me.lblRequiredFields)
        Me.pnlFooter.Controls.Add(Me.lblCustomListInstructions)
        Me.pnlFooter.Controls.Add(Me.btnSave)
        Me.pnlFooter.Controls.Add(Me.btnCancel)
        Me.pnlFooter.Controls.Add(Me.lblRecordIDValue)
        Me.pnlFooter.Controls.Add(Me.lblRecordID)
        Me.pnlFooter.Location = New System.Drawing.Point(-2, 627)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(760, 43)
        Me.pnlFooter.TabIndex = 0
        Me.lblRequiredFields.AutoSize = True
        Me.lblRequiredFields.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRequiredFields.ForeColor = System.Drawing.Color.Red
        Me.lblRequiredFields.Location = New System.Drawing.Point(190, 6)
        Me.lblRequiredFields.Name = "lblRequiredFields"
        Me.lblRequiredFields.Size = New System.Drawing.Size(216, 14)
        Me.lblRequiredFields.TabIndex = 151
        Me.lblRequiredFields.Text = "* This has been set as a required field"
        Me.lblRequiredFields.Visible = False
        Me.lblCustomListInstructions.BackColor = System.Drawing.Color.White
        Me.lblCustomListInstructions.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCustomListInstructions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomListInstructions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCustomListInstructions.Location = New System.Drawing.Point(189, 24)
        Me.lblCustomListInstructions.Name = "lblCustomListInstructions"
        Me.lblCustomListInstructions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCustomListInstructions.Size = New System.Drawing.Size(351, 14)
        Me.lblCustomListInstructions.TabIndex = 150
        Me.lblCustomListInstructions.Text = "* - To delete a value from this list select the one to delete and press Ctrl+Delet" &
    "e"
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnSave.Location = New System.Drawing.Point(571, 6)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(87, 35)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(665, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(87, 35)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.lblRecordIDValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRecordIDValue.AutoSize = True
        Me.lblRecordIDValue.Location = New System.Drawing.Point(66, 23)
        Me.lblRecordIDValue.Name = "lblRecordIDValue"
        Me.lblRecordIDValue.Size = New System.Drawing.Size(49, 15)
        Me.lblRecordIDValue.TabIndex = 1
        Me.lblRecordIDValue.Text = "054321"
        Me.MainToolTip.SetToolTip(Me.lblRecordIDValue, "Policy Record Number")
        Me.lblRecordID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRecordID.AutoSize = True
        Me.lblRecordID.Location = New System.Drawing.Point(3, 20)
        Me.lblRecordID.Name = "lblRecordID"
        Me.lblRecordID.Size = New System.Drawing.Size(57, 15)
        Me.lblRecordID.TabIndex = 0
        Me.lblRecordID.Text = "Record#:"
        Me.MainToolTip.SetToolTip(Me.lblRecordID, "Policy Record Number")
        Me.pnlEditArea.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlEditArea.Controls.Add(Me.pnlCorp)
        Me.pnlEditArea.Controls.Add(Me.BottomTabs)
        Me.pnlEditArea.Controls.Add(Me.pnlPhone)
        Me.pnlEditArea.Controls.Add(Me.pnlInsured)
        Me.pnlEditArea.Location = New System.Drawing.Point(1, 51)
        Me.pnlEditArea.Name = "pnlEditArea"
        Me.pnlEditArea.Size = New System.Drawing.Size(751, 567)
        Me.pnlEditArea.TabIndex = 0
        Me.pnlCorp.Controls.Add(Me.lblCorp)
        Me.pnlCorp.Controls.Add(Me.txtCorp)
        Me.pnlCorp.Location = New System.Drawing.Point(1, 0)
        Me.pnlCorp.Name = "pnlCorp"
        Me.pnlCorp.Size = New System.Drawing.Size(530, 32)
        Me.pnlCorp.TabIndex = 0
        Me.pnlCorp.Visible = False
        Me.lblCorp.AutoSize = True
        Me.lblCorp.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorp.Location = New System.Drawing.Point(15, 13)
        Me.lblCorp.Name = "lblCorp"
        Me.lblCorp.Size = New System.Drawing.Size(89, 16)
        Me.lblCorp.TabIndex = 0
        Me.lblCorp.Text = "Insured / Corp"
        Me.txtCorp.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.txtCorp.Location = New System.Drawing.Point(114, 10)
        Me.txtCorp.MaximumSize = New System.Drawing.Size(1166, 22)
        Me.txtCorp.MinimumSize = New System.Drawing.Size(4, 22)
        Me.txtCorp.Name = "txtCorp"
        Me.txtCorp.Size = New System.Drawing.Size(227, 22)
        Me.txtCorp.TabIndex = 1
        Me.pnlPhone.Controls.Add(Me.lblCellRequired)
        Me.pnlPhone.Controls.Add(Me.txtFax)
        Me.pnlPhone.Controls.Add(Me.txtWorkPhone)
        Me.pnlPhone.Controls.Add(Me.txtCellPhone)
        Me.pnlPhone.Controls.Add(Me.txtHomePhone)
        Me.pnlPhone.Controls.Add(Me.lblFax)
        Me.pnlPhone.Controls.Add(Me.lblWorkPhone)
    End Sub

End Class
