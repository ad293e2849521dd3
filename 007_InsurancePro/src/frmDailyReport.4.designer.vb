Partial Class frmDailyReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim GridViewTextBoxColumn51 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn66 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn52 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn53 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn54 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn24 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn25 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn26 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDailyReport))
        Me.fraTrans_NewPolicies.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTrans_NewPolicies.Location = New System.Drawing.Point(24, 70)
        Me.fraTrans_NewPolicies.Name = "fraTrans_NewPolicies"
        Me.fraTrans_NewPolicies.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTrans_NewPolicies.Size = New System.Drawing.Size(618, 535)
        Me.fraTrans_NewPolicies.TabIndex = 66
        Me.fraTrans_NewPolicies.TabStop = False
        '
        'lblNewPoliciesNoPoliciesFound
        '
        Me.lblNewPoliciesNoPoliciesFound.AutoSize = True
        Me.lblNewPoliciesNoPoliciesFound.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewPoliciesNoPoliciesFound.Location = New System.Drawing.Point(247, 201)
        Me.lblNewPoliciesNoPoliciesFound.Name = "lblNewPoliciesNoPoliciesFound"
        Me.lblNewPoliciesNoPoliciesFound.Size = New System.Drawing.Size(149, 19)
        Me.lblNewPoliciesNoPoliciesFound.TabIndex = 122
        Me.lblNewPoliciesNoPoliciesFound.Text = "No Policies Found"
        '
        'rgvNewPolicies
        '
        Me.rgvNewPolicies.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rgvNewPolicies.AutoScroll = True
        Me.rgvNewPolicies.BackColor = System.Drawing.Color.White
        Me.rgvNewPolicies.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvNewPolicies.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.rgvNewPolicies.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvNewPolicies.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvNewPolicies.Location = New System.Drawing.Point(0, 8)
        '
        '
        '
        Me.rgvNewPolicies.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvNewPolicies.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvNewPolicies.MasterGridViewTemplate.AllowDeleteRow = False
        Me.rgvNewPolicies.MasterGridViewTemplate.AllowEditRow = False
        GridViewTextBoxColumn51.FieldAlias = "clientID"
        GridViewTextBoxColumn51.FieldName = "clientID"
        GridViewTextBoxColumn51.HeaderText = "clientID"
        GridViewTextBoxColumn51.IsVisible = False
        GridViewTextBoxColumn51.ReadOnly = True
        GridViewTextBoxColumn51.UniqueName = "clientID"
        GridViewDateTimeColumn66.DataType = GetType(Date)
        GridViewDateTimeColumn66.FieldAlias = "policyEffDate"
        GridViewDateTimeColumn66.FieldName = "policyEffDate"
        GridViewDateTimeColumn66.FormatString = "{0:d}"
        GridViewDateTimeColumn66.HeaderText = "Date"
        GridViewDateTimeColumn66.ReadOnly = True
        GridViewDateTimeColumn66.UniqueName = "Date"
        GridViewDateTimeColumn66.Width = 73
        GridViewTextBoxColumn52.FieldAlias = "applicantName"
        GridViewTextBoxColumn52.FieldName = "applicantName"
        GridViewTextBoxColumn52.HeaderText = "Client Name"
        GridViewTextBoxColumn52.ReadOnly = True
        GridViewTextBoxColumn52.UniqueName = "Client Name"
        GridViewTextBoxColumn52.Width = 120
        GridViewTextBoxColumn53.FieldAlias = "agentName"
        GridViewTextBoxColumn53.FieldName = "agentName"
        GridViewTextBoxColumn53.HeaderText = "Agent"
        GridViewTextBoxColumn53.ReadOnly = True
        GridViewTextBoxColumn53.UniqueName = "Agent"
        GridViewTextBoxColumn53.Width = 100
        GridViewTextBoxColumn54.FieldAlias = "coName"
        GridViewTextBoxColumn54.FieldName = "coName"
        GridViewTextBoxColumn54.HeaderText = "Company"
        GridViewTextBoxColumn54.ReadOnly = True
        GridViewTextBoxColumn54.UniqueName = "Company"
        GridViewTextBoxColumn54.Width = 105
        GridViewDecimalColumn24.DataType = GetType(Decimal)
        GridViewDecimalColumn24.FieldAlias = "premium"
        GridViewDecimalColumn24.FieldName = "premium"
        GridViewDecimalColumn24.FormatString = "{0:C}"
        GridViewDecimalColumn24.HeaderText = "Premium"
        GridViewDecimalColumn24.ReadOnly = True
        GridViewDecimalColumn24.UniqueName = "Premium"
        GridViewDecimalColumn24.Width = 80
        GridViewDecimalColumn25.DataType = GetType(Decimal)
        GridViewDecimalColumn25.FieldAlias = "agencyFee"
        GridViewDecimalColumn25.FieldName = "agencyFee"
        GridViewDecimalColumn25.FormatString = "{0:C}"
        GridViewDecimalColumn25.HeaderText = "Fee"
        GridViewDecimalColumn25.ReadOnly = True
        GridViewDecimalColumn25.UniqueName = "Fee"
        GridViewDecimalColumn25.Width = 70
        GridViewDecimalColumn26.DataType = GetType(Decimal)
        GridViewDecimalColumn26.FieldAlias = "agencyCommission"
        GridViewDecimalColumn26.FieldName = "agencyCommission"
        GridViewDecimalColumn26.FormatString = "{0:C}"
        GridViewDecimalColumn26.HeaderText = "Comm."
        GridViewDecimalColumn26.ReadOnly = True
        GridViewDecimalColumn26.UniqueName = "Comm."
        GridViewDecimalColumn26.VisibleInColumnChooser = False
        GridViewDecimalColumn26.Width = 75
        Me.rgvNewPolicies.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn51)
        Me.rgvNewPolicies.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn66)
        Me.rgvNewPolicies.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn52)
        Me.rgvNewPolicies.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn53)
        Me.rgvNewPolicies.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn54)
        Me.rgvNewPolicies.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn24)
        Me.rgvNewPolicies.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn25)
        Me.rgvNewPolicies.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn26)
        Me.rgvNewPolicies.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvNewPolicies.Name = "rgvNewPolicies"
        Me.rgvNewPolicies.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvNewPolicies.ReadOnly = True
        Me.rgvNewPolicies.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvNewPolicies.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvNewPolicies.Size = New System.Drawing.Size(636, 439)
        Me.rgvNewPolicies.TabIndex = 121
        Me.rgvNewPolicies.Text = "radGridViewPreview"
        Me.rgvNewPolicies.ThemeName = "Vista"
        '
        '_lblLoc_0
        '
        Me._lblLoc_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._lblLoc_0.BackColor = System.Drawing.Color.White
        Me._lblLoc_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLoc_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLoc_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLoc.SetIndex(Me._lblLoc_0, CType(0, Short))
        Me._lblLoc_0.Location = New System.Drawing.Point(349, 485)
        Me._lblLoc_0.Name = "_lblLoc_0"
        Me._lblLoc_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLoc_0.Size = New System.Drawing.Size(49, 17)
        Me._lblLoc_0.TabIndex = 120
        Me._lblLoc_0.Text = "Location"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(47, 503)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(177, 17)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "Total Commission Earned"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(47, 487)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(177, 17)
        Me.Label13.TabIndex = 76
        Me.Label13.Text = "Total Agency Fee Earned"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(47, 471)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(121, 17)
        Me.Label10.TabIndex = 75
        Me.Label10.Text = "Total New Policies"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(47, 455)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(97, 17)
        Me.Label12.TabIndex = 74
        Me.Label12.Text = "Summary"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(351, 510)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(49, 17)
        Me.Label16.TabIndex = 73
        Me.Label16.Text = "Sort by"
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(350, 455)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(49, 17)
        Me.Label17.TabIndex = 72
        Me.Label17.Text = "Type"
        '
        'txtTill
        '
        Me.txtTill.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtTill.Location = New System.Drawing.Point(397, 8)
        Me.txtTill.Name = "txtTill"
        Me.txtTill.Size = New System.Drawing.Size(88, 20)
        Me.txtTill.TabIndex = 109
        '
        'txtDate
        '
        Me.txtDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtDate.Location = New System.Drawing.Point(270, 8)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(88, 20)
        Me.txtDate.TabIndex = 108
        '
        '_optDaily_0
        '
        Me._optDaily_0.BackColor = System.Drawing.Color.White
        Me._optDaily_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDaily_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDaily_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDaily.SetIndex(Me._optDaily_0, CType(0, Short))
        Me._optDaily_0.Location = New System.Drawing.Point(64, 4)
        Me._optDaily_0.Name = "_optDaily_0"
        Me._optDaily_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDaily_0.Size = New System.Drawing.Size(129, 15)
        Me._optDaily_0.TabIndex = 1
        Me._optDaily_0.TabStop = True
        Me._optDaily_0.Text = "Day Report"
        Me._optDaily_0.UseVisualStyleBackColor = False
        '
        '_optDaily_1
        '
        Me._optDaily_1.BackColor = System.Drawing.Color.White
        Me._optDaily_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optDaily_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optDaily_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDaily.SetIndex(Me._optDaily_1, CType(1, Short))
        Me._optDaily_1.Location = New System.Drawing.Point(63, 23)
        Me._optDaily_1.Name = "_optDaily_1"
        Me._optDaily_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optDaily_1.Size = New System.Drawing.Size(129, 15)
        Me._optDaily_1.TabIndex = 2
        Me._optDaily_1.TabStop = True
        Me._optDaily_1.Text = "Period Report"
        Me._optDaily_1.UseVisualStyleBackColor = False
        '
        'lblNext
        '
        Me.lblNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNext.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNext.ForeColor = System.Drawing.SystemColors.Window
        Me.lblNext.Location = New System.Drawing.Point(569, 626)
        Me.lblNext.Name = "lblNext"
        Me.lblNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNext.Size = New System.Drawing.Size(73, 17)
        Me.lblNext.TabIndex = 100
        Me.lblNext.Text = "Done"
        Me.lblNext.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMsg
        '
        Me.lblMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMsg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMsg.Location = New System.Drawing.Point(25, 624)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsg.Size = New System.Drawing.Size(409, 17)
        Me.lblMsg.TabIndex = 99
        '
        'lblFind
        '
        Me.lblFind.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblFind.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFind.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFind.ForeColor = System.Drawing.SystemColors.Window
        Me.lblFind.Location = New System.Drawing.Point(527, 12)
        Me.lblFind.Name = "lblFind"
        Me.lblFind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFind.Size = New System.Drawing.Size(73, 17)
        Me.lblFind.TabIndex = 98
        Me.lblFind.Text = " Find >>  "
        Me.lblFind.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblFind.Visible = False
        '
        'lblPrint
        '
        Me.lblPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPrint.Location = New System.Drawing.Point(487, 625)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrint.Size = New System.Drawing.Size(73, 17)
        Me.lblPrint.TabIndex = 97
        Me.lblPrint.Text = "Print"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Line5.Location = New System.Drawing.Point(527, 36)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(72, 1)
        Me.Line5.TabIndex = 101
        Me.Line5.Visible = False
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Line6.Location = New System.Drawing.Point(599, 20)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(1, 16)
        Me.Line6.TabIndex = 102
        Me.Line6.Visible = False
        '
        'Line7
        '
        Me.Line7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Line7.Location = New System.Drawing.Point(596, 611)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(72, 1)
        Me.Line7.TabIndex = 103
        '
        'Line8
        '
        Me.Line8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Line8.Location = New System.Drawing.Point(643, 610)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(1, 16)
        Me.Line8.TabIndex = 104
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Line9.Location = New System.Drawing.Point(516, 614)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(72, 1)
        Me.Line9.TabIndex = 105
        '
        'Line10
        '
        Me.Line10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Line10.Location = New System.Drawing.Point(563, 614)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(1, 16)
        Me.Line10.TabIndex = 106
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(223, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 15)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "Date:"
        '
        'lblTo
        '
        Me.lblTo.BackColor = System.Drawing.Color.White
        Me.lblTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTo.Location = New System.Drawing.Point(367, 12)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTo.Size = New System.Drawing.Size(25, 17)
        Me.lblTo.TabIndex = 95
        Me.lblTo.Text = "To:"
        '
        'lblTab_Renewals
        '
        Me.lblTab_Renewals.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTab_Renewals.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTab_Renewals.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTab_Renewals.ForeColor = System.Drawing.Color.White
        Me.lblTab_Renewals.Location = New System.Drawing.Point(245, 49)
        Me.lblTab_Renewals.Name = "lblTab_Renewals"
        Me.lblTab_Renewals.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTab_Renewals.Size = New System.Drawing.Size(89, 17)
        Me.lblTab_Renewals.TabIndex = 94
        Me.lblTab_Renewals.Text = "Renewals"
        Me.lblTab_Renewals.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTab_Cancellations
        '
        Me.lblTab_Cancellations.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTab_Cancellations.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTab_Cancellations.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTab_Cancellations.ForeColor = System.Drawing.Color.White
        Me.lblTab_Cancellations.Location = New System.Drawing.Point(348, 49)
        Me.lblTab_Cancellations.Name = "lblTab_Cancellations"
        Me.lblTab_Cancellations.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTab_Cancellations.Size = New System.Drawing.Size(97, 17)
        Me.lblTab_Cancellations.TabIndex = 93
        Me.lblTab_Cancellations.Text = "Cancellations"
        Me.lblTab_Cancellations.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTab_Expirations
        '
        Me.lblTab_Expirations.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTab_Expirations.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTab_Expirations.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTab_Expirations.ForeColor = System.Drawing.Color.White
        Me.lblTab_Expirations.Location = New System.Drawing.Point(463, 49)
        Me.lblTab_Expirations.Name = "lblTab_Expirations"
        Me.lblTab_Expirations.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTab_Expirations.Size = New System.Drawing.Size(97, 17)
        Me.lblTab_Expirations.TabIndex = 92
        Me.lblTab_Expirations.Text = "Expirations"
        Me.lblTab_Expirations.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTab_Payments
        '
        Me.lblTab_Payments.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTab_Payments.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTab_Payments.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTab_Payments.ForeColor = System.Drawing.Color.White
        Me.lblTab_Payments.Location = New System.Drawing.Point(25, 49)
        Me.lblTab_Payments.Name = "lblTab_Payments"
        Me.lblTab_Payments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTab_Payments.Size = New System.Drawing.Size(89, 17)
        Me.lblTab_Payments.TabIndex = 91
        Me.lblTab_Payments.Text = "Payments"
        Me.lblTab_Payments.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNextDate
        '
        Me.lblNextDate.AutoSize = True
        Me.lblNextDate.BackColor = System.Drawing.Color.White
        Me.lblNextDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNextDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNextDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblNextDate.Location = New System.Drawing.Point(543, 12)
        Me.lblNextDate.Name = "lblNextDate"
        Me.lblNextDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNextDate.Size = New System.Drawing.Size(66, 14)
        Me.lblNextDate.TabIndex = 90
        Me.lblNextDate.Text = "Next Day >>"
        Me.lblNextDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblNextDate.Visible = False
        '
        'lblPrevDate
        '
        Me.lblPrevDate.AutoSize = True
        Me.lblPrevDate.BackColor = System.Drawing.Color.White
        Me.lblPrevDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrevDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrevDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPrevDate.Location = New System.Drawing.Point(415, 12)
        Me.lblPrevDate.Name = "lblPrevDate"
        Me.lblPrevDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrevDate.Size = New System.Drawing.Size(86, 14)
        Me.lblPrevDate.TabIndex = 89
        Me.lblPrevDate.Text = "<< Previous Day"
        Me.lblPrevDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblPrevDate.Visible = False
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(25, 45)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(643, 1)
        Me.Line2.TabIndex = 107
        '
        'lblTab_Withdrawals
        '
        Me.lblTab_Withdrawals.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTab_Withdrawals.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTab_Withdrawals.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTab_Withdrawals.ForeColor = System.Drawing.Color.White
        Me.lblTab_Withdrawals.Location = New System.Drawing.Point(576, 49)
        Me.lblTab_Withdrawals.Name = "lblTab_Withdrawals"
        Me.lblTab_Withdrawals.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTab_Withdrawals.Size = New System.Drawing.Size(89, 17)
        Me.lblTab_Withdrawals.TabIndex = 88
        Me.lblTab_Withdrawals.Text = "Withdrawals"
        Me.lblTab_Withdrawals.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTab_NewPolicies
        '
        Me.lblTab_NewPolicies.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTab_NewPolicies.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTab_NewPolicies.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTab_NewPolicies.ForeColor = System.Drawing.Color.White
        Me.lblTab_NewPolicies.Location = New System.Drawing.Point(131, 49)
        Me.lblTab_NewPolicies.Name = "lblTab_NewPolicies"
        Me.lblTab_NewPolicies.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTab_NewPolicies.Size = New System.Drawing.Size(97, 17)
        Me.lblTab_NewPolicies.TabIndex = 87
        Me.lblTab_NewPolicies.Text = "New Policies"
        Me.lblTab_NewPolicies.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraPrint
        '
        Me.fraPrint.BackColor = System.Drawing.SystemColors.Control
        Me.fraPrint.Controls.Add(Me.Label37)
        Me.fraPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPrint.Location = New System.Drawing.Point(188, 288)
        Me.fraPrint.Name = "fraPrint"
        Me.fraPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPrint.Size = New System.Drawing.Size(329, 41)
        Me.fraPrint.TabIndex = 5
        Me.fraPrint.TabStop = False
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(16, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(305, 17)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "Printing. Please Wait..."
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IFormAlphaColor1
        '
        Me.IFormAlphaColor1.Alpha = 255
        Me.IFormAlphaColor1.Color = System.Drawing.Color.DarkBlue
        Me.IFormAlphaColor1.Parent = Nothing
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TitleBar1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Frame)
        Me.SplitContainer1.Size = New System.Drawing.Size(688, 771)
        Me.SplitContainer1.SplitterDistance = 65
        Me.SplitContainer1.SplitterWidth = 6
        Me.SplitContainer1.TabIndex = 105
        '
        'TitleBar1
        '
        Me.TitleBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleBar1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TitleBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TitleBar1.HighlightColor = System.Drawing.Color.AliceBlue
        Me.TitleBar1.HighlightColorTransparency = 40
        Me.TitleBar1.Icon = My.Resources.Resources.DocumentOrange64x64
        Me.TitleBar1.IconLeftAlignment = 0.01R
        Me.TitleBar1.IconTransparencyColor = System.Drawing.Color.MidnightBlue
        Me.TitleBar1.Location = New System.Drawing.Point(0, 0)
        Me.TitleBar1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.TitleBar1.Name = "TitleBar1"
        Me.TitleBar1.Size = New System.Drawing.Size(688, 65)
        Me.TitleBar1.TabIndex = 0
        Me.TitleBar1.Text = "Daily Transaction Reports"
        Me.TitleBar1.TextLeftAlignment = 0.02R
        '
        'frmDailyReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(688, 771)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1, 20)
        Me.Name = "frmDailyReport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Daily Transaction Reports"
        Me.Frame.ResumeLayout(False)
        Me.Frame.PerformLayout()
        Me.fraTrans_Payments.ResumeLayout(False)
        Me.fraTrans_Payments.PerformLayout()
        CType(Me.rgvPayments.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTrans_Renewals.ResumeLayout(False)
        Me.fraTrans_Renewals.PerformLayout()
        CType(Me.rgvRenewals.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvRenewals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTrans_Expirations.ResumeLayout(False)
        Me.fraTrans_Expirations.PerformLayout()
        CType(Me.rgvExpirations.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvExpirations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTrans_Withdrawals.ResumeLayout(False)
        Me.fraTrans_Withdrawals.PerformLayout()
        CType(Me.rgvWithdrawals.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvWithdrawals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTrans_Cancellations.ResumeLayout(False)
        Me.fraTrans_Cancellations.PerformLayout()
        CType(Me.rgvCancellations.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvCancellations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTrans_NewPolicies.ResumeLayout(False)
        Me.fraTrans_NewPolicies.PerformLayout()
        CType(Me.rgvNewPolicies.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvNewPolicies, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPrint.ResumeLayout(False)
        CType(Me.lblLoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optDaily, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
