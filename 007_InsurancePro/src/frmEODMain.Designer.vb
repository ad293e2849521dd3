<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEODMain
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
        Me.components = New System.ComponentModel.Container()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewCheckBoxColumn1 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewDateTimeColumn2 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEODMain))
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.rgvReports = New Telerik.WinControls.UI.RadGridView()
        Me.llDateForward = New System.Windows.Forms.LinkLabel()
        Me.llDateBack = New System.Windows.Forms.LinkLabel()
        Me.ttAddReport = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.txtSearchDate = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cboStatus = New System.Windows.Forms.ComboBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        CType(Me.rgvReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvReports.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(85, 42)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(179, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.SteelBlue
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.White
        Me.btnAdd.Location = New System.Drawing.Point(1186, 42)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(53, 37)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "+"
        Me.ttAddReport.SetToolTip(Me.btnAdd, "Add a new report")
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'rgvReports
        '
        Me.rgvReports.BackColor = System.Drawing.Color.White
        Me.rgvReports.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvReports.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.rgvReports.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvReports.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvReports.Location = New System.Drawing.Point(39, 96)
        '
        '
        '
        Me.rgvReports.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvReports.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvReports.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvReports.MasterGridViewTemplate.AllowColumnResize = False
        Me.rgvReports.MasterGridViewTemplate.AllowDeleteRow = False
        Me.rgvReports.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvReports.MasterGridViewTemplate.AllowEditRow = False
        Me.rgvReports.MasterGridViewTemplate.AllowRowResize = False
        GridViewTextBoxColumn1.AllowGroup = False
        GridViewTextBoxColumn1.AllowResize = False
        GridViewTextBoxColumn1.AllowSort = False
        GridViewTextBoxColumn1.FieldAlias = "reportid"
        GridViewTextBoxColumn1.FieldName = "reportid"
        GridViewTextBoxColumn1.HeaderText = "ID"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.ReadOnly = True
        GridViewTextBoxColumn1.UniqueName = "rptid"
        GridViewTextBoxColumn1.VisibleInColumnChooser = False
        GridViewTextBoxColumn2.AllowResize = False
        GridViewTextBoxColumn2.FieldAlias = "AgencyName"
        GridViewTextBoxColumn2.FieldName = "AgencyName"
        GridViewTextBoxColumn2.HeaderText = "Store"
        GridViewTextBoxColumn2.ReadOnly = True
        GridViewTextBoxColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn2.UniqueName = "LocationName"
        GridViewTextBoxColumn2.Width = 110
        GridViewTextBoxColumn3.AllowResize = False
        GridViewTextBoxColumn3.FieldAlias = "reportdate"
        GridViewTextBoxColumn3.FieldName = "reportdate"
        GridViewTextBoxColumn3.HeaderText = "Report Date"
        GridViewTextBoxColumn3.ReadOnly = True
        GridViewTextBoxColumn3.UniqueName = "rptDate"
        GridViewTextBoxColumn3.Width = 100
        GridViewTextBoxColumn4.FieldAlias = "AgentName"
        GridViewTextBoxColumn4.FieldName = "AgentName"
        GridViewTextBoxColumn4.HeaderText = "Agent"
        GridViewTextBoxColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn4.UniqueName = "Agent"
        GridViewTextBoxColumn4.Width = 100
        GridViewDecimalColumn1.AllowGroup = False
        GridViewDecimalColumn1.AllowResize = False
        GridViewDecimalColumn1.AllowSort = False
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "TotalIn"
        GridViewDecimalColumn1.FieldName = "TotalIn"
        GridViewDecimalColumn1.FormatString = "{0:C}"
        GridViewDecimalColumn1.HeaderText = "Total Sales"
        GridViewDecimalColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn1.UniqueName = "TotIn"
        GridViewDecimalColumn1.VisibleInColumnChooser = False
        GridViewDecimalColumn1.Width = 100
        GridViewDecimalColumn2.DataType = GetType(Decimal)
        GridViewDecimalColumn2.FieldAlias = "totalOut"
        GridViewDecimalColumn2.FieldName = "totalOut"
        GridViewDecimalColumn2.FormatString = "{0:C}"
        GridViewDecimalColumn2.HeaderText = "Total Collections"
        GridViewDecimalColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn2.UniqueName = "TotOut"
        GridViewDecimalColumn2.Width = 100
        GridViewDecimalColumn3.DataType = GetType(Decimal)
        GridViewDecimalColumn3.FieldAlias = "shortOver"
        GridViewDecimalColumn3.FieldName = "shortOver"
        GridViewDecimalColumn3.FormatString = "{0:C}"
        GridViewDecimalColumn3.HeaderText = "Short/Over"
        GridViewDecimalColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn3.UniqueName = "shortOvertot"
        GridViewDecimalColumn3.Width = 100
        GridViewTextBoxColumn5.AllowResize = False
        GridViewTextBoxColumn5.FieldAlias = "reportstatus"
        GridViewTextBoxColumn5.FieldName = "reportstatus"
        GridViewTextBoxColumn5.HeaderText = "Report Status"
        GridViewTextBoxColumn5.ReadOnly = True
        GridViewTextBoxColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn5.UniqueName = "rptstatus"
        GridViewTextBoxColumn5.Width = 120
        GridViewCheckBoxColumn1.DataType = GetType(Boolean)
        GridViewCheckBoxColumn1.FieldAlias = "reloadflag"
        GridViewCheckBoxColumn1.FieldName = "reloadflag"
        GridViewCheckBoxColumn1.HeaderText = "Reload"
        GridViewCheckBoxColumn1.UniqueName = "reload"
        GridViewCheckBoxColumn1.Width = 42
        GridViewTextBoxColumn6.FieldAlias = "ZoneMgr"
        GridViewTextBoxColumn6.FieldName = "ZoneMgr"
        GridViewTextBoxColumn6.HeaderText = "Zone Mgr"
        GridViewTextBoxColumn6.UniqueName = "ZMgr"
        GridViewTextBoxColumn6.Width = 110
        GridViewTextBoxColumn7.FieldAlias = "VerifiedBy"
        GridViewTextBoxColumn7.FieldName = "VerifiedBy"
        GridViewTextBoxColumn7.HeaderText = "Accounting"
        GridViewTextBoxColumn7.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn7.UniqueName = "Verifier"
        GridViewTextBoxColumn7.Width = 110
        GridViewTextBoxColumn8.FieldAlias = "agencyid"
        GridViewTextBoxColumn8.FieldName = "agencyid"
        GridViewTextBoxColumn8.HeaderText = "agencyid"
        GridViewTextBoxColumn8.IsVisible = False
        GridViewTextBoxColumn8.UniqueName = "agencyid"
        GridViewTextBoxColumn8.Width = 10
        GridViewDateTimeColumn1.DataType = GetType(Date)
        GridViewDateTimeColumn1.FieldAlias = "ZMVerifiedDateTime"
        GridViewDateTimeColumn1.FieldName = "ZMVerifiedDateTime"
        GridViewDateTimeColumn1.HeaderText = " ZM Verified"
        GridViewDateTimeColumn1.ReadOnly = True
        GridViewDateTimeColumn1.UniqueName = "ZMVerifiedDateTime"
        GridViewDateTimeColumn1.Width = 120
        GridViewDateTimeColumn2.DataType = GetType(Date)
        GridViewDateTimeColumn2.FieldAlias = "VerifiedDateTime"
        GridViewDateTimeColumn2.FieldName = "VerifiedDateTime"
        GridViewDateTimeColumn2.HeaderText = "Accouting Verified"
        GridViewDateTimeColumn2.ReadOnly = True
        GridViewDateTimeColumn2.UniqueName = "VerifiedDateTime"
        GridViewDateTimeColumn2.Width = 120
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn2)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn3)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn5)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewCheckBoxColumn1)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn6)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn7)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn8)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn1)
        Me.rgvReports.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn2)
        Me.rgvReports.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvReports.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvReports.Name = "rgvReports"
        Me.rgvReports.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvReports.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvReports.Size = New System.Drawing.Size(1247, 338)
        Me.rgvReports.TabIndex = 2
        Me.rgvReports.Text = "radGridViewPreview"
        Me.ttAddReport.SetToolTip(Me.rgvReports, "Refresh Listing")
        '
        'llDateForward
        '
        Me.llDateForward.AutoSize = True
        Me.llDateForward.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llDateForward.Location = New System.Drawing.Point(270, 39)
        Me.llDateForward.Name = "llDateForward"
        Me.llDateForward.Size = New System.Drawing.Size(24, 25)
        Me.llDateForward.TabIndex = 20
        Me.llDateForward.TabStop = True
        Me.llDateForward.Text = ">"
        '
        'llDateBack
        '
        Me.llDateBack.AutoSize = True
        Me.llDateBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llDateBack.Location = New System.Drawing.Point(55, 39)
        Me.llDateBack.Name = "llDateBack"
        Me.llDateBack.Size = New System.Drawing.Size(24, 25)
        Me.llDateBack.TabIndex = 19
        Me.llDateBack.TabStop = True
        Me.llDateBack.Text = "<"
        '
        'btnRefresh
        '
        Me.btnRefresh.BackColor = System.Drawing.Color.SteelBlue
        Me.btnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.ForeColor = System.Drawing.Color.White
        Me.btnRefresh.Image = My.Resources.Resources.Refresh_24x24
        Me.btnRefresh.Location = New System.Drawing.Point(1116, 43)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(53, 37)
        Me.btnRefresh.TabIndex = 25
        Me.ttAddReport.SetToolTip(Me.btnRefresh, "Refresh the data")
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'txtSearchDate
        '
        Me.txtSearchDate.Location = New System.Drawing.Point(311, 43)
        Me.txtSearchDate.Name = "txtSearchDate"
        Me.txtSearchDate.Size = New System.Drawing.Size(93, 20)
        Me.txtSearchDate.TabIndex = 21
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(406, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(34, 25)
        Me.Button1.TabIndex = 22
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cboStatus
        '
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {"All Reports", "Verified by Accounting", "Verified by ZM", "Unverified"})
        Me.cboStatus.Location = New System.Drawing.Point(605, 42)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(160, 21)
        Me.cboStatus.TabIndex = 23
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(529, 44)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(45, 16)
        Me.lblStatus.TabIndex = 24
        Me.lblStatus.Text = "Status"
        '
        'frmEODMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1298, 673)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.cboStatus)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtSearchDate)
        Me.Controls.Add(Me.llDateForward)
        Me.Controls.Add(Me.llDateBack)
        Me.Controls.Add(Me.rgvReports)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Name = "frmEODMain"
        Me.Text = "End of Day Reports"
        CType(Me.rgvReports.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents btnAdd As Button
    Friend WithEvents llDateForward As LinkLabel
    Friend WithEvents llDateBack As LinkLabel
    Friend WithEvents ttAddReport As ToolTip
    Friend WithEvents txtSearchDate As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents cboStatus As ComboBox
    Friend WithEvents lblStatus As Label
    Private WithEvents rgvReports As Telerik.WinControls.UI.RadGridView
    Friend WithEvents btnRefresh As Button
End Class
