Partial Class frmDailyReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn9 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridSortField1 As Telerik.WinControls.UI.GridSortField = New Telerik.WinControls.UI.GridSortField()
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn2 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn13 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn14 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn4 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn5 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn6 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Me.fraTrans_Payments.Controls.Add(Me.lblBal)
        Me.fraTrans_Payments.Controls.Add(Me.Label7)
        Me.fraTrans_Payments.Controls.Add(Me.Label11)
        Me.fraTrans_Payments.Controls.Add(Me.Label14)
        Me.fraTrans_Payments.Controls.Add(Me.Label1)
        Me.fraTrans_Payments.Controls.Add(Me.Label36)
        Me.fraTrans_Payments.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTrans_Payments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTrans_Payments.Location = New System.Drawing.Point(26, 71)
        Me.fraTrans_Payments.Name = "fraTrans_Payments"
        Me.fraTrans_Payments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTrans_Payments.Size = New System.Drawing.Size(642, 550)
        Me.fraTrans_Payments.TabIndex = 7
        Me.fraTrans_Payments.TabStop = False
        '
        'Label50
        '
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(47, 516)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(129, 17)
        Me.Label50.TabIndex = 138
        Me.Label50.Text = "Total EFT"
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(47, 502)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(129, 17)
        Me.Label49.TabIndex = 135
        Me.Label49.Text = "Total Check to Company"
        '
        'lblPaymentsNoPaymentsFound
        '
        Me.lblPaymentsNoPaymentsFound.AutoSize = True
        Me.lblPaymentsNoPaymentsFound.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentsNoPaymentsFound.Location = New System.Drawing.Point(239, 259)
        Me.lblPaymentsNoPaymentsFound.Name = "lblPaymentsNoPaymentsFound"
        Me.lblPaymentsNoPaymentsFound.Size = New System.Drawing.Size(165, 19)
        Me.lblPaymentsNoPaymentsFound.TabIndex = 134
        Me.lblPaymentsNoPaymentsFound.Text = "No Payments Found"
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(46, 530)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(129, 17)
        Me.Label48.TabIndex = 23
        Me.Label48.Text = "Total Other methods"
        '
        'Label43
        '
        Me.Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(46, 486)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(129, 17)
        Me.Label43.TabIndex = 133
        Me.Label43.Text = "Total Credit to Company"
        '
        'rgvPayments
        '
        Me.rgvPayments.AutoScroll = True
        Me.rgvPayments.BackColor = System.Drawing.Color.White
        Me.rgvPayments.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvPayments.EnableHotTracking = False
        Me.rgvPayments.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rgvPayments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvPayments.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvPayments.Location = New System.Drawing.Point(0, 7)
        '
        '
        '
        Me.rgvPayments.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvPayments.MasterGridViewTemplate.AllowCellContextMenu = False
        Me.rgvPayments.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvPayments.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvPayments.MasterGridViewTemplate.AllowDeleteRow = False
        Me.rgvPayments.MasterGridViewTemplate.AllowEditRow = False
        Me.rgvPayments.MasterGridViewTemplate.AutoSizeColumnsMode = CType(Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill, Telerik.WinControls.UI.GridViewAutoSizeColumnsMode)
        GridViewDateTimeColumn1.DataEditFormatString = "MM/dd/yyyy"
        GridViewDateTimeColumn1.DataType = GetType(Date)
        GridViewDateTimeColumn1.FieldAlias = "payDate"
        GridViewDateTimeColumn1.FieldName = "payDate"
        GridViewDateTimeColumn1.FormatString = "{0:d}"
        GridViewDateTimeColumn1.HeaderText = "Date"
        GridViewDateTimeColumn1.ReadOnly = True
        GridViewDateTimeColumn1.SortOrder = Telerik.WinControls.UI.RadSortOrder.Ascending
        GridViewDateTimeColumn1.UniqueName = "payDate"
        GridViewDateTimeColumn1.Width = 73
        GridViewTextBoxColumn1.FieldAlias = "payName"
        GridViewTextBoxColumn1.FieldName = "payName"
        GridViewTextBoxColumn1.HeaderText = "Received From"
        GridViewTextBoxColumn1.ReadOnly = True
        GridViewTextBoxColumn1.UniqueName = "payName"
        GridViewTextBoxColumn1.Width = 110
        GridViewTextBoxColumn2.FieldAlias = "agentName"
        GridViewTextBoxColumn2.FieldName = "agentName"
        GridViewTextBoxColumn2.HeaderText = "Received By"
        GridViewTextBoxColumn2.ReadOnly = True
        GridViewTextBoxColumn2.UniqueName = "agentName"
        GridViewTextBoxColumn2.Width = 110
        GridViewTextBoxColumn3.FieldAlias = "payType"
        GridViewTextBoxColumn3.FieldName = "payType"
        GridViewTextBoxColumn3.HeaderText = "Payment For"
        GridViewTextBoxColumn3.ReadOnly = True
        GridViewTextBoxColumn3.UniqueName = "payType"
        GridViewTextBoxColumn3.Width = 110
        GridViewDecimalColumn1.DataEditFormatString = "$#.##"
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "payAmount"
        GridViewDecimalColumn1.FieldName = "payAmount"
        GridViewDecimalColumn1.FormatString = "{0:C}"
        GridViewDecimalColumn1.HeaderText = "Amount"
        GridViewDecimalColumn1.ReadOnly = True
        GridViewDecimalColumn1.UniqueName = "payAmount"
        GridViewDecimalColumn1.Width = 80
        GridViewDecimalColumn2.DataEditFormatString = "$#.##"
        GridViewDecimalColumn2.DataType = GetType(Decimal)
        GridViewDecimalColumn2.FieldAlias = "payFee"
        GridViewDecimalColumn2.FieldName = "payFee"
        GridViewDecimalColumn2.FormatString = "{0:C}"
        GridViewDecimalColumn2.HeaderText = "Fee"
        GridViewDecimalColumn2.ReadOnly = True
        GridViewDecimalColumn2.UniqueName = "payFee"
        GridViewDecimalColumn2.Width = 70
        GridViewDecimalColumn3.DataEditFormatString = "$#.##"
        GridViewDecimalColumn3.DataType = GetType(Decimal)
        GridViewDecimalColumn3.FieldAlias = "payTotal"
        GridViewDecimalColumn3.FieldName = "payTotal"
        GridViewDecimalColumn3.FormatString = "{0:C}"
        GridViewDecimalColumn3.HeaderText = "Total"
        GridViewDecimalColumn3.ReadOnly = True
        GridViewDecimalColumn3.UniqueName = "payTotal"
        GridViewDecimalColumn3.Width = 70
        GridViewTextBoxColumn4.FieldAlias = "paymentId"
        GridViewTextBoxColumn4.FieldName = "paymentId"
        GridViewTextBoxColumn4.HeaderText = "Receipt#"
        GridViewTextBoxColumn4.UniqueName = "paymentId"
        GridViewTextBoxColumn5.FieldAlias = "payMethod"
        GridViewTextBoxColumn5.FieldName = "payMethod"
        GridViewTextBoxColumn5.HeaderText = "Method"
        GridViewTextBoxColumn5.Multiline = True
        GridViewTextBoxColumn5.UniqueName = "payMethod"
        GridViewTextBoxColumn5.WrapText = True
        GridViewTextBoxColumn6.FieldAlias = "checkNum"
        GridViewTextBoxColumn6.FieldName = "checkNum"
        GridViewTextBoxColumn6.HeaderText = "Check#"
        GridViewTextBoxColumn6.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn6.UniqueName = "checkNum"
        GridViewTextBoxColumn7.FieldAlias = "payPaid"
        GridViewTextBoxColumn7.FieldName = "payPaid"
        GridViewTextBoxColumn7.FormatString = "{0:C}"
        GridViewTextBoxColumn7.HeaderText = "Paid"
        GridViewTextBoxColumn7.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn7.UniqueName = "payPaid"
        GridViewTextBoxColumn8.FieldAlias = "coName"
        GridViewTextBoxColumn8.FieldName = "coName"
        GridViewTextBoxColumn8.HeaderText = "Company"
        GridViewTextBoxColumn8.UniqueName = "coName"
        GridViewTextBoxColumn9.FieldAlias = "payNotes"
        GridViewTextBoxColumn9.FieldName = "payNotes"
        GridViewTextBoxColumn9.HeaderText = "Notes"
        GridViewTextBoxColumn9.Multiline = True
        GridViewTextBoxColumn9.UniqueName = "payNotes"
        GridViewTextBoxColumn9.WrapText = True
        GridViewTextBoxColumn10.FieldAlias = "payBalance"
        GridViewTextBoxColumn10.FieldName = "payBalance"
        GridViewTextBoxColumn10.FormatString = "{0:C}"
        GridViewTextBoxColumn10.HeaderText = "Balance"
        GridViewTextBoxColumn10.TextAlignment = System.Drawing.ContentAlignment.MiddleRight
        GridViewTextBoxColumn10.UniqueName = "payBalance"
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn1)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn2)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn3)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn5)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn6)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn7)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn8)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn9)
        Me.rgvPayments.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn10)
        Me.rgvPayments.MasterGridViewTemplate.ShowRowHeaderColumn = False
        GridSortField1.FieldAlias = "payDate"
        GridSortField1.FieldName = "payDate"
        GridSortField1.SortOrder = Telerik.WinControls.UI.RadSortOrder.Ascending
        Me.rgvPayments.MasterGridViewTemplate.SortExpressions.Add(GridSortField1)
        Me.rgvPayments.Name = "rgvPayments"
        Me.rgvPayments.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvPayments.ReadOnly = True
        Me.rgvPayments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvPayments.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvPayments.Size = New System.Drawing.Size(636, 340)
        Me.rgvPayments.TabIndex = 132
        Me.rgvPayments.Text = "radGridViewPreview"
        Me.rgvPayments.ThemeName = "Vista"
        CType(Me.rgvPayments.GetChildAt(0), Telerik.WinControls.UI.GridTableElement).EnableHotTracking = False
        CType(Me.rgvPayments.GetChildAt(0), Telerik.WinControls.UI.GridTableElement).BorderBottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.rgvPayments.GetChildAt(0), Telerik.WinControls.UI.GridTableElement).Text = ""
        CType(Me.rgvPayments.GetChildAt(0), Telerik.WinControls.UI.GridTableElement).Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        '
        'cboSortPmts
        '
        Me.cboSortPmts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSortPmts.BackColor = System.Drawing.SystemColors.Window
        Me.cboSortPmts.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSortPmts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSortPmts.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSortPmts.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSortPmts.Items.AddRange(New Object() {"Date", "Receipt Number", "Received From", "Received By", "Payment For", "Amount", "Fee", "Total", "Payment Method", "Check Number", "Company Name"})
        Me.cboSortPmts.Location = New System.Drawing.Point(455, 399)
        Me.cboSortPmts.Name = "cboSortPmts"
        Me.cboSortPmts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSortPmts.Size = New System.Drawing.Size(175, 20)
        Me.cboSortPmts.TabIndex = 127
        Me.cboSortPmts.Visible = False
        '
        'cboMethod
        '
        Me.cboMethod.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboMethod.BackColor = System.Drawing.SystemColors.Window
        Me.cboMethod.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMethod.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMethod.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboMethod.Items.AddRange(New Object() {"All", "Cash", "Check", "Credit Card", "Money Order", "Other", "2 Checks", "Check+Cash", "Check+Card", "Card+Cash", "Customer EFT", "Money Order+Cash", "Money Order+Card", "Customer EFT+Cash", "Customer EFT+Credit Card"})
        Me.cboMethod.Location = New System.Drawing.Point(122, 375)
        Me.cboMethod.Name = "cboMethod"
        Me.cboMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboMethod.Size = New System.Drawing.Size(175, 20)
        Me.cboMethod.TabIndex = 115
        '
        'cboCo
        '
        Me.cboCo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboCo.BackColor = System.Drawing.SystemColors.Window
        Me.cboCo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCo.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCo.Location = New System.Drawing.Point(455, 377)
        Me.cboCo.Name = "cboCo"
        Me.cboCo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCo.Size = New System.Drawing.Size(175, 20)
        Me.cboCo.TabIndex = 104
        '
        'cboBank
        '
        Me.cboBank.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboBank.BackColor = System.Drawing.SystemColors.Window
        Me.cboBank.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboBank.DisplayMember = "Name"
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBank.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboBank.Location = New System.Drawing.Point(121, 398)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboBank.Size = New System.Drawing.Size(175, 20)
        Me.cboBank.TabIndex = 102
        '
        'cboAgent
        '
        Me.cboAgent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboAgent.BackColor = System.Drawing.SystemColors.Window
        Me.cboAgent.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgent.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAgent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAgent.Location = New System.Drawing.Point(122, 356)
        Me.cboAgent.Name = "cboAgent"
        Me.cboAgent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAgent.Size = New System.Drawing.Size(175, 20)
        Me.cboAgent.TabIndex = 12
        '
        'cboLoc
        '
        Me.cboLoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboLoc.BackColor = System.Drawing.SystemColors.Window
        Me.cboLoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoc.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLoc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboLoc.Location = New System.Drawing.Point(455, 356)
        Me.cboLoc.Name = "cboLoc"
        Me.cboLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboLoc.Size = New System.Drawing.Size(175, 20)
        Me.cboLoc.TabIndex = 11
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(332, 402)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(117, 17)
        Me.Label47.TabIndex = 128
        Me.Label47.Text = "Sort By"
        Me.Label47.Visible = False
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(10, 378)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(106, 17)
        Me.Label45.TabIndex = 116
        Me.Label45.Text = "Show only for Type"
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(330, 380)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(117, 17)
        Me.Label38.TabIndex = 105
        Me.Label38.Text = "Show only for Location"
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(10, 401)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(106, 17)
        Me.Label44.TabIndex = 103
        Me.Label44.Text = "Bank Account"
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(10, 355)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(106, 17)
        Me.Label35.TabIndex = 18
        Me.Label35.Text = "Show only for Agent"
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(330, 362)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(121, 12)
        Me.Label41.TabIndex = 17
        Me.Label41.Text = "Show only for Company"
        '
        'Line4
        '
        Me.Line4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(477, 472)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(112, 1)
        Me.Line4.TabIndex = 129
        '
        'Shape1
        '
        Me.Shape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Shape1.BackColor = System.Drawing.Color.White
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(-1, 353)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(654, 70)
        Me.Shape1.TabIndex = 130
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(349, 479)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(113, 17)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Balance"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(350, 426)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(113, 17)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Total Amount"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.BackColor = System.Drawing.Color.White
        Me.lblTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblTotal.Location = New System.Drawing.Point(485, 479)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal.Size = New System.Drawing.Size(97, 17)
        Me.lblTotal.TabIndex = 26
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(46, 424)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(97, 17)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Summary"
        '
        'lblTot
        '
        Me.lblTot.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTot.BackColor = System.Drawing.Color.White
        Me.lblTot.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblTot.Location = New System.Drawing.Point(485, 424)
        Me.lblTot.Name = "lblTot"
        Me.lblTot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTot.Size = New System.Drawing.Size(97, 17)
        Me.lblTot.TabIndex = 24
        Me.lblTot.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBal
        '
        Me.lblBal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBal.BackColor = System.Drawing.Color.White
        Me.lblBal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblBal.Location = New System.Drawing.Point(485, 451)
        Me.lblBal.Name = "lblBal"
        Me.lblBal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBal.Size = New System.Drawing.Size(97, 17)
        Me.lblBal.TabIndex = 23
        Me.lblBal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(47, 470)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(129, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Total Credit to Agency"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(46, 454)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(137, 14)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Total Checks && MO"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(46, 439)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(121, 14)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Total Cash"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(350, 454)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(113, 17)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Total Paid"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(207, 426)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(137, 17)
        Me.Label36.TabIndex = 16
        Me.Label36.Text = "  Amount        Count"
        '
        'fraTrans_Renewals
        '
        Me.fraTrans_Renewals.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraTrans_Renewals.BackColor = System.Drawing.Color.White
        Me.fraTrans_Renewals.Controls.Add(Me.lblRenewalsNoPoliciesFound)
        Me.fraTrans_Renewals.Controls.Add(Me.rgvRenewals)
        Me.fraTrans_Renewals.Controls.Add(Me.cboLocRen)
        Me.fraTrans_Renewals.Controls.Add(Me.cboRenType)
        Me.fraTrans_Renewals.Controls.Add(Me.cboRenSort)
        Me.fraTrans_Renewals.Controls.Add(Me.txtRenPol)
        Me.fraTrans_Renewals.Controls.Add(Me.txtRenFee)
        Me.fraTrans_Renewals.Controls.Add(Me.txtRenCom)
        Me.fraTrans_Renewals.Controls.Add(Me._lblLoc_1)
        Me.fraTrans_Renewals.Controls.Add(Me.Label4)
        Me.fraTrans_Renewals.Controls.Add(Me.Label23)
        Me.fraTrans_Renewals.Controls.Add(Me.Label24)
        Me.fraTrans_Renewals.Controls.Add(Me.Label25)
        Me.fraTrans_Renewals.Controls.Add(Me.Label26)
        Me.fraTrans_Renewals.Controls.Add(Me.Label27)
        Me.fraTrans_Renewals.Controls.Add(Me.Label28)
        Me.fraTrans_Renewals.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTrans_Renewals.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTrans_Renewals.Location = New System.Drawing.Point(24, 70)
        Me.fraTrans_Renewals.Name = "fraTrans_Renewals"
        Me.fraTrans_Renewals.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTrans_Renewals.Size = New System.Drawing.Size(618, 535)
        Me.fraTrans_Renewals.TabIndex = 53
        Me.fraTrans_Renewals.TabStop = False
        '
        'lblRenewalsNoPoliciesFound
        '
        Me.lblRenewalsNoPoliciesFound.AutoSize = True
        Me.lblRenewalsNoPoliciesFound.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRenewalsNoPoliciesFound.Location = New System.Drawing.Point(247, 199)
        Me.lblRenewalsNoPoliciesFound.Name = "lblRenewalsNoPoliciesFound"
        Me.lblRenewalsNoPoliciesFound.Size = New System.Drawing.Size(149, 19)
        Me.lblRenewalsNoPoliciesFound.TabIndex = 124
        Me.lblRenewalsNoPoliciesFound.Text = "No Policies Found"
        '
        'rgvRenewals
        '
        Me.rgvRenewals.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgvRenewals.AutoScroll = True
        Me.rgvRenewals.BackColor = System.Drawing.Color.White
        Me.rgvRenewals.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvRenewals.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rgvRenewals.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvRenewals.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvRenewals.Location = New System.Drawing.Point(0, 8)
        '
        '
        '
        Me.rgvRenewals.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvRenewals.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvRenewals.MasterGridViewTemplate.AllowDeleteRow = False
        Me.rgvRenewals.MasterGridViewTemplate.AllowEditRow = False
        GridViewTextBoxColumn11.FieldAlias = "clientID"
        GridViewTextBoxColumn11.FieldName = "clientID"
        GridViewTextBoxColumn11.HeaderText = "clientID"
        GridViewTextBoxColumn11.IsVisible = False
        GridViewTextBoxColumn11.ReadOnly = True
        GridViewTextBoxColumn11.UniqueName = "clientID"
        GridViewDateTimeColumn2.DataType = GetType(Date)
        GridViewDateTimeColumn2.FieldAlias = "policyEffDate"
        GridViewDateTimeColumn2.FieldName = "policyEffDate"
        GridViewDateTimeColumn2.FormatString = "{0:d}"
        GridViewDateTimeColumn2.HeaderText = "Eff. Date"
        GridViewDateTimeColumn2.UniqueName = "EffDate"
        GridViewDateTimeColumn2.Width = 73
        GridViewTextBoxColumn12.FieldAlias = "applicantName"
        GridViewTextBoxColumn12.FieldName = "applicantName"
        GridViewTextBoxColumn12.HeaderText = "Client Name"
        GridViewTextBoxColumn12.ReadOnly = True
        GridViewTextBoxColumn12.UniqueName = "ClientName"
        GridViewTextBoxColumn12.Width = 130
        GridViewTextBoxColumn13.FieldAlias = "agent"
        GridViewTextBoxColumn13.FieldName = "agentName"
        GridViewTextBoxColumn13.HeaderText = "Agent"
        GridViewTextBoxColumn13.UniqueName = "agent"
        GridViewTextBoxColumn13.Width = 100
        GridViewTextBoxColumn14.FieldAlias = "coName"
        GridViewTextBoxColumn14.FieldName = "coName"
        GridViewTextBoxColumn14.HeaderText = "Company"
        GridViewTextBoxColumn14.ReadOnly = True
        GridViewTextBoxColumn14.UniqueName = "Company"
        GridViewTextBoxColumn14.Width = 110
        GridViewDecimalColumn4.DataType = GetType(Decimal)
        GridViewDecimalColumn4.FieldAlias = "premium"
        GridViewDecimalColumn4.FieldName = "premium"
        GridViewDecimalColumn4.FormatString = "{0:C}"
        GridViewDecimalColumn4.HeaderText = "Premium"
        GridViewDecimalColumn4.ReadOnly = True
        GridViewDecimalColumn4.UniqueName = "Premium"
        GridViewDecimalColumn4.Width = 75
        GridViewDecimalColumn5.DataType = GetType(Decimal)
        GridViewDecimalColumn5.FieldAlias = "agencyFee"
        GridViewDecimalColumn5.FieldName = "agencyFee"
        GridViewDecimalColumn5.FormatString = "{0:C}"
        GridViewDecimalColumn5.HeaderText = "Fee"
        GridViewDecimalColumn5.ReadOnly = True
        GridViewDecimalColumn5.UniqueName = "Fee"
        GridViewDecimalColumn5.Width = 65
        GridViewDecimalColumn6.DataType = GetType(Decimal)
        GridViewDecimalColumn6.FieldAlias = "agencyCommission"
        GridViewDecimalColumn6.FieldName = "agencyCommission"
        GridViewDecimalColumn6.FormatString = "{0:C}"
        GridViewDecimalColumn6.HeaderText = "Comm."
        GridViewDecimalColumn6.ReadOnly = True
        GridViewDecimalColumn6.UniqueName = "Comm"
        GridViewDecimalColumn6.Width = 65
        Me.rgvRenewals.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn11)
        Me.rgvRenewals.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn2)
        Me.rgvRenewals.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn12)
        Me.rgvRenewals.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn13)
        Me.rgvRenewals.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn14)
        Me.rgvRenewals.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn4)
        Me.rgvRenewals.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn5)
        Me.rgvRenewals.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn6)
        Me.rgvRenewals.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvRenewals.Name = "rgvRenewals"
        Me.rgvRenewals.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvRenewals.ReadOnly = True
        Me.rgvRenewals.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvRenewals.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvRenewals.Size = New System.Drawing.Size(636, 439)
        Me.rgvRenewals.TabIndex = 123
        Me.rgvRenewals.Text = "radGridViewPreview"
        Me.rgvRenewals.ThemeName = "Vista"
        '
        '_lblLoc_1
        '
        Me._lblLoc_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._lblLoc_1.BackColor = System.Drawing.Color.White
        Me._lblLoc_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLoc_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLoc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLoc.SetIndex(Me._lblLoc_1, CType(1, Short))
        Me._lblLoc_1.Location = New System.Drawing.Point(345, 484)
        Me._lblLoc_1.Name = "_lblLoc_1"
        Me._lblLoc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLoc_1.Size = New System.Drawing.Size(49, 17)
        Me._lblLoc_1.TabIndex = 122
        Me._lblLoc_1.Text = "Location"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(264, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(49, 17)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "Renew"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(345, 457)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(49, 17)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "Type"
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(345, 512)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(49, 17)
        Me.Label24.TabIndex = 63
        Me.Label24.Text = "Sort by"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(42, 457)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(97, 17)
        Me.Label25.TabIndex = 62
        Me.Label25.Text = "Summary"
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(42, 473)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(145, 17)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "Total Renewed Policies"
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(42, 489)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(177, 17)
        Me.Label27.TabIndex = 60
        Me.Label27.Text = "Total Agency Fee Earned"
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(42, 505)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(177, 17)
        Me.Label28.TabIndex = 59
        Me.Label28.Text = "Total Commission Earned"
        '
        'fraTrans_Expirations
        '
        Me.fraTrans_Expirations.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraTrans_Expirations.BackColor = System.Drawing.Color.White
        Me.fraTrans_Expirations.Controls.Add(Me.cboExpSort)
        Me.fraTrans_Expirations.Controls.Add(Me.lblExpirationsNoPoliciesFound)
        Me.fraTrans_Expirations.Controls.Add(Me.rgvExpirations)
        Me.fraTrans_Expirations.Controls.Add(Me.cboLocExp)
        Me.fraTrans_Expirations.Controls.Add(Me.txtExpComm)
        Me.fraTrans_Expirations.Controls.Add(Me.cboExpType)
        Me.fraTrans_Expirations.Controls.Add(Me.txtExpPol)
        Me.fraTrans_Expirations.Controls.Add(Me.txtExpPre)
        Me.fraTrans_Expirations.Controls.Add(Me._lblLoc_3)
        Me.fraTrans_Expirations.Controls.Add(Me.Label6)
        Me.fraTrans_Expirations.Controls.Add(Me.Label18)
        Me.fraTrans_Expirations.Controls.Add(Me.Label19)
        Me.fraTrans_Expirations.Controls.Add(Me.Label20)
        Me.fraTrans_Expirations.Controls.Add(Me.Label22)
    End Sub

End Class
