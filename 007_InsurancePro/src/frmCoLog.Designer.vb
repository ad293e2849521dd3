<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCoLog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridSortField1 As Telerik.WinControls.UI.GridSortField = New Telerik.WinControls.UI.GridSortField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCoLog))
        Me.grpDate = New System.Windows.Forms.GroupBox()
        Me.dtpckrTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpckrFrom = New System.Windows.Forms.DateTimePicker()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.chkDate = New System.Windows.Forms.CheckBox()
        Me.grpCompany = New System.Windows.Forms.GroupBox()
        Me.cmbCompany = New System.Windows.Forms.ComboBox()
        Me.chkCompany = New System.Windows.Forms.CheckBox()
        Me.pnlRecordSelection = New System.Windows.Forms.Panel()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.grpSelection = New System.Windows.Forms.GroupBox()
        Me.cmdReset = New System.Windows.Forms.Button()
        Me.grpDetails = New System.Windows.Forms.GroupBox()
        Me.chkActivity = New System.Windows.Forms.CheckBox()
        Me.cmbSpecifics = New System.Windows.Forms.ComboBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.rtxtMemo = New System.Windows.Forms.RichTextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.rgvCompanyLog = New Telerik.WinControls.UI.RadGridView()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.object_84f2e08b_5e03_4473_8463_0f2815160f7b = New Telerik.WinControls.RootRadElement()
        Me.grpDate.SuspendLayout()
        Me.grpCompany.SuspendLayout()
        Me.pnlRecordSelection.SuspendLayout()
        Me.grpSelection.SuspendLayout()
        Me.grpDetails.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.rgvCompanyLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvCompanyLog.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpDate
        '
        Me.grpDate.Controls.Add(Me.dtpckrTo)
        Me.grpDate.Controls.Add(Me.dtpckrFrom)
        Me.grpDate.Controls.Add(Me.lblTo)
        Me.grpDate.Controls.Add(Me.chkDate)
        Me.grpDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpDate.Location = New System.Drawing.Point(8, 19)
        Me.grpDate.Name = "grpDate"
        Me.grpDate.Size = New System.Drawing.Size(216, 70)
        Me.grpDate.TabIndex = 0
        Me.grpDate.TabStop = False
        '
        'dtpckrTo
        '
        Me.dtpckrTo.Enabled = False
        Me.dtpckrTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpckrTo.Location = New System.Drawing.Point(126, 39)
        Me.dtpckrTo.Name = "dtpckrTo"
        Me.dtpckrTo.Size = New System.Drawing.Size(84, 21)
        Me.dtpckrTo.TabIndex = 2
        '
        'dtpckrFrom
        '
        Me.dtpckrFrom.Enabled = False
        Me.dtpckrFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpckrFrom.Location = New System.Drawing.Point(7, 39)
        Me.dtpckrFrom.Name = "dtpckrFrom"
        Me.dtpckrFrom.Size = New System.Drawing.Size(84, 21)
        Me.dtpckrFrom.TabIndex = 1
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Enabled = False
        Me.lblTo.ForeColor = System.Drawing.Color.Black
        Me.lblTo.Location = New System.Drawing.Point(100, 43)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(17, 13)
        Me.lblTo.TabIndex = 0
        Me.lblTo.Text = "to"
        '
        'chkDate
        '
        Me.chkDate.AutoSize = True
        Me.chkDate.Location = New System.Drawing.Point(7, 16)
        Me.chkDate.Name = "chkDate"
        Me.chkDate.Size = New System.Drawing.Size(49, 17)
        Me.chkDate.TabIndex = 0
        Me.chkDate.Text = "Date"
        Me.chkDate.UseVisualStyleBackColor = True
        '
        'grpCompany
        '
        Me.grpCompany.Controls.Add(Me.cmbCompany)
        Me.grpCompany.Controls.Add(Me.chkCompany)
        Me.grpCompany.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpCompany.Location = New System.Drawing.Point(8, 106)
        Me.grpCompany.Name = "grpCompany"
        Me.grpCompany.Size = New System.Drawing.Size(216, 70)
        Me.grpCompany.TabIndex = 1
        Me.grpCompany.TabStop = False
        '
        'cmbCompany
        '
        Me.cmbCompany.Enabled = False
        Me.cmbCompany.FormattingEnabled = True
        Me.cmbCompany.Location = New System.Drawing.Point(7, 37)
        Me.cmbCompany.Name = "cmbCompany"
        Me.cmbCompany.Size = New System.Drawing.Size(203, 21)
        Me.cmbCompany.TabIndex = 1
        '
        'chkCompany
        '
        Me.chkCompany.AutoSize = True
        Me.chkCompany.Location = New System.Drawing.Point(7, 14)
        Me.chkCompany.Name = "chkCompany"
        Me.chkCompany.Size = New System.Drawing.Size(71, 17)
        Me.chkCompany.TabIndex = 0
        Me.chkCompany.Text = "Company"
        Me.chkCompany.UseVisualStyleBackColor = True
        '
        'pnlRecordSelection
        '
        Me.pnlRecordSelection.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlRecordSelection.Controls.Add(Me.btnDelete)
        Me.pnlRecordSelection.Controls.Add(Me.grpSelection)
        Me.pnlRecordSelection.Controls.Add(Me.btnPrint)
        Me.pnlRecordSelection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRecordSelection.Location = New System.Drawing.Point(0, 0)
        Me.pnlRecordSelection.Name = "pnlRecordSelection"
        Me.pnlRecordSelection.Size = New System.Drawing.Size(260, 675)
        Me.pnlRecordSelection.TabIndex = 0
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(161, 640)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'grpSelection
        '
        Me.grpSelection.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grpSelection.Controls.Add(Me.grpDate)
        Me.grpSelection.Controls.Add(Me.cmdReset)
        Me.grpSelection.Controls.Add(Me.grpDetails)
        Me.grpSelection.Controls.Add(Me.btnRefresh)
        Me.grpSelection.Controls.Add(Me.grpCompany)
        Me.grpSelection.Location = New System.Drawing.Point(12, 12)
        Me.grpSelection.Name = "grpSelection"
        Me.grpSelection.Size = New System.Drawing.Size(233, 325)
        Me.grpSelection.TabIndex = 0
        Me.grpSelection.TabStop = False
        Me.grpSelection.Text = "Filter"
        '
        'cmdReset
        '
        Me.cmdReset.Location = New System.Drawing.Point(153, 290)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(71, 23)
        Me.cmdReset.TabIndex = 4
        Me.cmdReset.Text = "Reset"
        Me.cmdReset.UseVisualStyleBackColor = True
        '
        'grpDetails
        '
        Me.grpDetails.Controls.Add(Me.chkActivity)
        Me.grpDetails.Controls.Add(Me.cmbSpecifics)
        Me.grpDetails.ForeColor = System.Drawing.Color.Black
        Me.grpDetails.Location = New System.Drawing.Point(8, 193)
        Me.grpDetails.Name = "grpDetails"
        Me.grpDetails.Size = New System.Drawing.Size(216, 70)
        Me.grpDetails.TabIndex = 2
        Me.grpDetails.TabStop = False
        '
        'chkActivity
        '
        Me.chkActivity.AutoSize = True
        Me.chkActivity.Location = New System.Drawing.Point(7, 14)
        Me.chkActivity.Name = "chkActivity"
        Me.chkActivity.Size = New System.Drawing.Size(62, 17)
        Me.chkActivity.TabIndex = 0
        Me.chkActivity.Text = "Activity"
        Me.chkActivity.UseVisualStyleBackColor = True
        '
        'cmbSpecifics
        '
        Me.cmbSpecifics.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpecifics.Enabled = False
        Me.cmbSpecifics.FormattingEnabled = True
        Me.cmbSpecifics.Location = New System.Drawing.Point(7, 37)
        Me.cmbSpecifics.Name = "cmbSpecifics"
        Me.cmbSpecifics.Size = New System.Drawing.Size(203, 21)
        Me.cmbSpecifics.TabIndex = 1
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(8, 290)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(71, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(20, 640)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'rtxtMemo
        '
        Me.rtxtMemo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtxtMemo.BulletIndent = 5
        Me.rtxtMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtxtMemo.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtMemo.ForeColor = System.Drawing.Color.Blue
        Me.rtxtMemo.Location = New System.Drawing.Point(0, 0)
        Me.rtxtMemo.Name = "rtxtMemo"
        Me.rtxtMemo.ReadOnly = True
        Me.rtxtMemo.Size = New System.Drawing.Size(649, 332)
        Me.rtxtMemo.TabIndex = 0
        Me.rtxtMemo.Text = ""
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.rgvCompanyLog)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.rtxtMemo)
        Me.SplitContainer1.Size = New System.Drawing.Size(649, 675)
        Me.SplitContainer1.SplitterDistance = 337
        Me.SplitContainer1.SplitterWidth = 6
        Me.SplitContainer1.TabIndex = 58
        '
        'rgvCompanyLog
        '
        Me.rgvCompanyLog.BackColor = System.Drawing.Color.White
        Me.rgvCompanyLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvCompanyLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgvCompanyLog.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rgvCompanyLog.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvCompanyLog.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvCompanyLog.Location = New System.Drawing.Point(0, 0)
        '
        '
        '
        Me.rgvCompanyLog.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvCompanyLog.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvCompanyLog.MasterGridViewTemplate.AllowDeleteRow = False
        Me.rgvCompanyLog.MasterGridViewTemplate.AllowEditRow = False
        Me.rgvCompanyLog.MasterGridViewTemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        GridViewTextBoxColumn1.FieldAlias = "LogID"
        GridViewTextBoxColumn1.FieldName = "LogID"
        GridViewTextBoxColumn1.HeaderText = "ID"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.UniqueName = "column0"
        GridViewTextBoxColumn2.FieldAlias = "CREATEDATE"
        GridViewTextBoxColumn2.FieldName = "CREATEDATE"
        GridViewTextBoxColumn2.HeaderText = "Created Date"
        GridViewTextBoxColumn2.HeaderTextAlignment = System.Drawing.ContentAlignment.BottomLeft
        GridViewTextBoxColumn2.UniqueName = "column1"
        GridViewTextBoxColumn2.Width = 112
        GridViewTextBoxColumn3.FieldAlias = "CREATEUSERNAME"
        GridViewTextBoxColumn3.FieldName = "CREATEUSERNAME"
        GridViewTextBoxColumn3.HeaderText = "Created By"
        GridViewTextBoxColumn3.HeaderTextAlignment = System.Drawing.ContentAlignment.BottomLeft
        GridViewTextBoxColumn3.UniqueName = "column2"
        GridViewTextBoxColumn3.Width = 322
        GridViewTextBoxColumn4.FieldAlias = "COMPANYNAME"
        GridViewTextBoxColumn4.FieldName = "COMPANYNAME"
        GridViewTextBoxColumn4.HeaderText = "Company Name"
        GridViewTextBoxColumn4.HeaderTextAlignment = System.Drawing.ContentAlignment.BottomLeft
        GridViewTextBoxColumn4.UniqueName = "column3"
        GridViewTextBoxColumn4.Width = 387
        GridViewTextBoxColumn5.FieldAlias = "COMPANYMEMO"
        GridViewTextBoxColumn5.FieldName = "COMPANYMEMO"
        GridViewTextBoxColumn5.HeaderText = "Memo"
        GridViewTextBoxColumn5.IsVisible = False
        GridViewTextBoxColumn5.UniqueName = "column4"
        GridViewTextBoxColumn5.Width = 403
        GridViewTextBoxColumn6.FieldAlias = "IsDeleted"
        GridViewTextBoxColumn6.FieldName = "IsDeleted"
        GridViewTextBoxColumn6.HeaderText = "column5"
        GridViewTextBoxColumn6.IsVisible = False
        GridViewTextBoxColumn6.UniqueName = "column5"
        Me.rgvCompanyLog.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvCompanyLog.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvCompanyLog.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvCompanyLog.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvCompanyLog.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn5)
        Me.rgvCompanyLog.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn6)
        Me.rgvCompanyLog.MasterGridViewTemplate.ShowRowHeaderColumn = False
        GridSortField1.FieldAlias = "column1"
        GridSortField1.FieldName = "column1"
        Me.rgvCompanyLog.MasterGridViewTemplate.SortExpressions.Add(GridSortField1)
        Me.rgvCompanyLog.Name = "rgvCompanyLog"
        Me.rgvCompanyLog.ReadOnly = True
        Me.rgvCompanyLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvCompanyLog.Size = New System.Drawing.Size(649, 337)
        Me.rgvCompanyLog.TabIndex = 0
        Me.rgvCompanyLog.Text = "radGridViewPreview"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.pnlRecordSelection)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer2.Size = New System.Drawing.Size(913, 675)
        Me.SplitContainer2.SplitterDistance = 260
        Me.SplitContainer2.TabIndex = 59
        '
        'object_84f2e08b_5e03_4473_8463_0f2815160f7b
        '
        Me.object_84f2e08b_5e03_4473_8463_0f2815160f7b.Name = "object_84f2e08b_5e03_4473_8463_0f2815160f7b"
        Me.object_84f2e08b_5e03_4473_8463_0f2815160f7b.StretchHorizontally = True
        Me.object_84f2e08b_5e03_4473_8463_0f2815160f7b.StretchVertically = True
        '
        'frmCoLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(913, 675)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 10)
        Me.Name = "frmCoLog"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "InsurancePro Company Log"
        Me.grpDate.ResumeLayout(False)
        Me.grpDate.PerformLayout()
        Me.grpCompany.ResumeLayout(False)
        Me.grpCompany.PerformLayout()
        Me.pnlRecordSelection.ResumeLayout(False)
        Me.grpSelection.ResumeLayout(False)
        Me.grpDetails.ResumeLayout(False)
        Me.grpDetails.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.rgvCompanyLog.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvCompanyLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpDate As System.Windows.Forms.GroupBox
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents dtpckrTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpckrFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents grpCompany As System.Windows.Forms.GroupBox
    Friend WithEvents cmbCompany As System.Windows.Forms.ComboBox
    Friend WithEvents pnlRecordSelection As System.Windows.Forms.Panel
    Friend WithEvents cmdReset As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents grpSelection As System.Windows.Forms.GroupBox
    Friend WithEvents chkDate As System.Windows.Forms.CheckBox
    Friend WithEvents chkCompany As System.Windows.Forms.CheckBox
    Friend WithEvents rtxtMemo As System.Windows.Forms.RichTextBox
    Friend WithEvents cmbSpecifics As System.Windows.Forms.ComboBox
    Friend WithEvents grpDetails As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents chkActivity As System.Windows.Forms.CheckBox
    Friend WithEvents rgvCompanyLog As Telerik.WinControls.UI.RadGridView
    Friend WithEvents object_84f2e08b_5e03_4473_8463_0f2815160f7b As Telerik.WinControls.RootRadElement
End Class
