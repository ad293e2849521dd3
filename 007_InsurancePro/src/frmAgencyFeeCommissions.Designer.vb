<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAgencyFeeCommissions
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
        Dim GridViewTextBoxColumn117 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn118 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn7 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn29 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn8 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn30 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn31 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn32 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn33 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewCheckBoxColumn9 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn10 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewDateTimeColumn9 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn34 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewRelation1 As Telerik.WinControls.UI.GridViewRelation = New Telerik.WinControls.UI.GridViewRelation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAgencyFeeCommissions))
        Me.paymentstemplate = New Telerik.WinControls.UI.GridViewTemplate()
        Me.rgvCommissions = New Telerik.WinControls.UI.RadGridView()
        Me.GridViewTemplate1 = New Telerik.WinControls.UI.GridViewTemplate()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.imgHelp = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblReset = New System.Windows.Forms.Label()
        Me.cmdRefresh = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.cmdAuto = New System.Windows.Forms.Button()
        Me.btnAddNewItem = New System.Windows.Forms.Button()
        Me.cboAgents = New System.Windows.Forms.ComboBox()
        Me.dtStart = New System.Windows.Forms.DateTimePicker()
        Me.dtEnd = New System.Windows.Forms.DateTimePicker()
        Me.lnkSelect = New System.Windows.Forms.LinkLabel()
        Me.chkIncludePaid = New System.Windows.Forms.CheckBox()
        Me.chkDelAgents = New System.Windows.Forms.CheckBox()
        Me.fraDates = New System.Windows.Forms.Panel()
        CType(Me.paymentstemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvCommissions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvCommissions.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTemplate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDates.SuspendLayout()
        Me.SuspendLayout()
        '
        'paymentstemplate
        '
        Me.paymentstemplate.AddNewRowPosition = Telerik.WinControls.UI.PinnedRowPosition.Bottom
        Me.paymentstemplate.AllowAddNewRow = False
        Me.paymentstemplate.AllowCellContextMenu = False
        Me.paymentstemplate.AllowColumnChooser = False
        Me.paymentstemplate.AllowColumnHeaderContextMenu = False
        Me.paymentstemplate.AllowColumnReorder = False
        Me.paymentstemplate.AllowColumnResize = False
        Me.paymentstemplate.AllowDragToGroup = False
        Me.paymentstemplate.AutoSizeColumnsMode = Telerik.WinControls.UI.GridViewAutoSizeColumnsMode.Fill
        GridViewTextBoxColumn117.FieldAlias = "CommissionID"
        GridViewTextBoxColumn117.HeaderText = "CommissionID"
        GridViewTextBoxColumn117.IsVisible = False
        GridViewTextBoxColumn117.UniqueName = "CommissionID"
        GridViewTextBoxColumn118.FieldAlias = "PaymentID"
        GridViewTextBoxColumn118.HeaderText = "Payment ID"
        GridViewTextBoxColumn118.UniqueName = "PaymentID"
        GridViewDateTimeColumn7.DataType = GetType(Date)
        GridViewDateTimeColumn7.FieldAlias = "PayDate"
        GridViewDateTimeColumn7.FormatString = "{0:d}"
        GridViewDateTimeColumn7.HeaderText = "Pay Date"
        GridViewDateTimeColumn7.UniqueName = "PayDate"
        Me.paymentstemplate.Columns.Add(GridViewTextBoxColumn117)
        Me.paymentstemplate.Columns.Add(GridViewTextBoxColumn118)
        Me.paymentstemplate.Columns.Add(GridViewDateTimeColumn7)
        Me.paymentstemplate.EnableFiltering = True
        Me.paymentstemplate.EnableGrouping = False
        Me.paymentstemplate.EnableSorting = False
        Me.paymentstemplate.ShowFilteringRow = False
        Me.paymentstemplate.ShowRowHeaderColumn = False
        '
        'rgvCommissions
        '
        Me.rgvCommissions.AutoGenerateHierarchy = True
        Me.rgvCommissions.BackColor = System.Drawing.Color.White
        Me.rgvCommissions.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvCommissions.EnableAlternatingRowColor = True
        Me.rgvCommissions.EnableHotTracking = False
        Me.rgvCommissions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rgvCommissions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvCommissions.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvCommissions.Location = New System.Drawing.Point(18, 125)
        '
        '
        '
        Me.rgvCommissions.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowCellContextMenu = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvCommissions.MasterGridViewTemplate.AllowRowResize = False
        Me.rgvCommissions.MasterGridViewTemplate.ChildGridViewTemplates.AddRange(New Telerik.WinControls.UI.GridViewTemplate() {Me.paymentstemplate})
        GridViewTextBoxColumn29.AllowGroup = False
        GridViewTextBoxColumn29.AllowSort = False
        GridViewTextBoxColumn29.FieldAlias = "ID"
        GridViewTextBoxColumn29.FieldName = "ID"
        GridViewTextBoxColumn29.HeaderText = "Commission ID"
        GridViewTextBoxColumn29.ReadOnly = True
        GridViewTextBoxColumn29.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn29.UniqueName = "comid"
        GridViewDateTimeColumn8.DataType = GetType(Date)
        GridViewDateTimeColumn8.FieldAlias = "CommDate"
        GridViewDateTimeColumn8.FieldName = "CommDate"
        GridViewDateTimeColumn8.FormatString = "{0:d}"
        GridViewDateTimeColumn8.HeaderText = "Commission Date"
        GridViewDateTimeColumn8.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn8.UniqueName = "CommDate"
        GridViewDateTimeColumn8.Width = 75
        GridViewTextBoxColumn30.AllowGroup = False
        GridViewTextBoxColumn30.AllowResize = False
        GridViewTextBoxColumn30.AllowSort = False
        GridViewTextBoxColumn30.FieldAlias = "Agentid"
        GridViewTextBoxColumn30.FieldName = "Agentid"
        GridViewTextBoxColumn30.HeaderText = "Agent ID"
        GridViewTextBoxColumn30.ReadOnly = True
        GridViewTextBoxColumn30.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn30.UniqueName = "Agentid"
        GridViewTextBoxColumn30.VisibleInColumnChooser = False
        GridViewTextBoxColumn31.AllowGroup = False
        GridViewTextBoxColumn31.AllowResize = False
        GridViewTextBoxColumn31.FieldAlias = "AgentName"
        GridViewTextBoxColumn31.FieldName = "AgentName"
        GridViewTextBoxColumn31.HeaderText = "Agent"
        GridViewTextBoxColumn31.ReadOnly = True
        GridViewTextBoxColumn31.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn31.UniqueName = "AgntName"
        GridViewTextBoxColumn31.VisibleInColumnChooser = False
        GridViewTextBoxColumn31.Width = 100
        GridViewTextBoxColumn32.AllowResize = False
        GridViewTextBoxColumn32.FieldAlias = "AgencyID"
        GridViewTextBoxColumn32.FieldName = "AgencyID"
        GridViewTextBoxColumn32.HeaderText = "Agency ID"
        GridViewTextBoxColumn32.ReadOnly = True
        GridViewTextBoxColumn32.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn32.UniqueName = "AgncyId"
        GridViewTextBoxColumn32.VisibleInColumnChooser = False
        GridViewTextBoxColumn33.FieldAlias = "AgencyName"
        GridViewTextBoxColumn33.FieldName = "AgencyName"
        GridViewTextBoxColumn33.HeaderText = "Agency"
        GridViewTextBoxColumn33.ReadOnly = True
        GridViewTextBoxColumn33.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn33.UniqueName = "AgncyName"
        GridViewTextBoxColumn33.Width = 100
        GridViewDecimalColumn1.AllowResize = False
        GridViewDecimalColumn1.AllowSort = False
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "AfeeAmt"
        GridViewDecimalColumn1.FieldName = "AfeeAmt"
        GridViewDecimalColumn1.FormatString = "{0:C}"
        GridViewDecimalColumn1.HeaderText = "Agency Fee"
        GridViewDecimalColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn1.UniqueName = "AFee"
        GridViewDecimalColumn1.VisibleInColumnChooser = False
        GridViewDecimalColumn1.Width = 100
        GridViewDecimalColumn2.AllowGroup = False
        GridViewDecimalColumn2.AllowResize = False
        GridViewDecimalColumn2.AllowSort = False
        GridViewDecimalColumn2.DataType = GetType(Decimal)
        GridViewDecimalColumn2.FieldAlias = "CommAmt"
        GridViewDecimalColumn2.FieldName = "CommAmt"
        GridViewDecimalColumn2.FormatString = "{0:C}"
        GridViewDecimalColumn2.HeaderText = "Commission Amt"
        GridViewDecimalColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn2.UniqueName = "ComAmt"
        GridViewDecimalColumn2.VisibleInColumnChooser = False
        GridViewDecimalColumn2.Width = 100
        GridViewDecimalColumn3.AllowGroup = False
        GridViewDecimalColumn3.AllowResize = False
        GridViewDecimalColumn3.AllowSort = False
        GridViewDecimalColumn3.DataType = GetType(Decimal)
        GridViewDecimalColumn3.FieldAlias = "PdAmount"
        GridViewDecimalColumn3.FieldName = "PdAmount"
        GridViewDecimalColumn3.FormatString = "{0:C}"
        GridViewDecimalColumn3.HeaderText = "Amt Paid"
        GridViewDecimalColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn3.UniqueName = "PdAmt"
        GridViewDecimalColumn3.VisibleInColumnChooser = False
        GridViewDecimalColumn3.Width = 100
        GridViewCheckBoxColumn9.AllowGroup = False
        GridViewCheckBoxColumn9.AllowResize = False
        GridViewCheckBoxColumn9.AllowSort = False
        GridViewCheckBoxColumn9.DataType = GetType(Boolean)
        GridViewCheckBoxColumn9.FieldAlias = "Paid"
        GridViewCheckBoxColumn9.FieldName = "Paid"
        GridViewCheckBoxColumn9.HeaderText = "Paid"
        GridViewCheckBoxColumn9.UniqueName = "Pd"
        GridViewCheckBoxColumn9.VisibleInColumnChooser = False
        GridViewCheckBoxColumn10.AllowGroup = False
        GridViewCheckBoxColumn10.AllowResize = False
        GridViewCheckBoxColumn10.AllowSort = False
        GridViewCheckBoxColumn10.DataType = GetType(Boolean)
        GridViewCheckBoxColumn10.FieldAlias = "rec"
        GridViewCheckBoxColumn10.FieldName = "rec"
        GridViewCheckBoxColumn10.HeaderText = "Reconciled"
        GridViewCheckBoxColumn10.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewCheckBoxColumn10.UniqueName = "reconciled"
        GridViewCheckBoxColumn10.VisibleInColumnChooser = False
        GridViewDateTimeColumn9.AllowGroup = False
        GridViewDateTimeColumn9.AllowResize = False
        GridViewDateTimeColumn9.AllowSort = False
        GridViewDateTimeColumn9.DataType = GetType(Date)
        GridViewDateTimeColumn9.FieldAlias = "PdDate"
        GridViewDateTimeColumn9.FieldName = "PdDate"
        GridViewDateTimeColumn9.FormatString = "{0:d}"
        GridViewDateTimeColumn9.HeaderText = "Paid Date"
        GridViewDateTimeColumn9.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDateTimeColumn9.UniqueName = "payDate"
        GridViewDateTimeColumn9.VisibleInColumnChooser = False
        GridViewDateTimeColumn9.Width = 100
        GridViewTextBoxColumn34.AllowGroup = False
        GridViewTextBoxColumn34.AllowResize = False
        GridViewTextBoxColumn34.AllowSort = False
        GridViewTextBoxColumn34.FieldAlias = "Notes"
        GridViewTextBoxColumn34.FieldName = "Notes"
        GridViewTextBoxColumn34.HeaderText = "Notes"
        GridViewTextBoxColumn34.UniqueName = "ComNotes"
        GridViewTextBoxColumn34.VisibleInColumnChooser = False
        GridViewTextBoxColumn34.Width = 200
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn29)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn8)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn30)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn31)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn32)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn33)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn2)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn3)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewCheckBoxColumn9)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewCheckBoxColumn10)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn9)
        Me.rgvCommissions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn34)
        Me.rgvCommissions.MasterGridViewTemplate.EnableFiltering = True
        Me.rgvCommissions.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvCommissions.MasterGridViewTemplate.ShowFilteringRow = False
        Me.rgvCommissions.Name = "rgvCommissions"
        GridViewRelation1.ChildColumnNames = CType(resources.GetObject("GridViewRelation1.ChildColumnNames"), System.Collections.Specialized.StringCollection)
        GridViewRelation1.ChildTemplate = Me.paymentstemplate
        GridViewRelation1.ParentColumnNames = CType(resources.GetObject("GridViewRelation1.ParentColumnNames"), System.Collections.Specialized.StringCollection)
        GridViewRelation1.ParentTemplate = Me.rgvCommissions.MasterGridViewTemplate
        GridViewRelation1.RelationName = "comRelation"
        Me.rgvCommissions.Relations.Add(GridViewRelation1)
        Me.rgvCommissions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvCommissions.Size = New System.Drawing.Size(1146, 505)
        Me.rgvCommissions.TabIndex = 41
        Me.rgvCommissions.Text = "radGridViewPreview"
        '
        'GridViewTemplate1
        '
        Me.GridViewTemplate1.AllowAddNewRow = False
        Me.GridViewTemplate1.AllowDeleteRow = False
        Me.GridViewTemplate1.AllowEditRow = False
        Me.GridViewTemplate1.AutoGenerateColumns = False
        Me.GridViewTemplate1.ShowRowHeaderColumn = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(18, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(143, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "List of Commission Due :"
        Me.Label8.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(249, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(119, 14)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Choose Dates to View:"
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMsg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMsg.Location = New System.Drawing.Point(375, 38)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsg.Size = New System.Drawing.Size(0, 14)
        Me.lblMsg.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(464, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(27, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "To"
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.BackColor = System.Drawing.Color.White
        Me.lblCompany.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCompany.Location = New System.Drawing.Point(249, 28)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCompany.Size = New System.Drawing.Size(78, 14)
        Me.lblCompany.TabIndex = 15
        Me.lblCompany.Text = "Choose Agent:"
        '
        'imgHelp
        '
        Me.imgHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgHelp.Image = CType(resources.GetObject("imgHelp.Image"), System.Drawing.Image)
        Me.imgHelp.Location = New System.Drawing.Point(0, 51)
        Me.imgHelp.Name = "imgHelp"
        Me.imgHelp.Size = New System.Drawing.Size(16, 16)
        Me.imgHelp.TabIndex = 21
        Me.imgHelp.TabStop = False
        Me.imgHelp.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(160, 14)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "(Click on column header to sort)"
        Me.Label1.Visible = False
        '
        'lblReset
        '
        Me.lblReset.AutoSize = True
        Me.lblReset.BackColor = System.Drawing.Color.Transparent
        Me.lblReset.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReset.ForeColor = System.Drawing.Color.Blue
        Me.lblReset.Location = New System.Drawing.Point(375, 53)
        Me.lblReset.Name = "lblReset"
        Me.lblReset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblReset.Size = New System.Drawing.Size(164, 13)
        Me.lblReset.TabIndex = 20
        Me.lblReset.Text = "Zero out Commissions paid"
        Me.lblReset.Visible = False
        '
        'cmdRefresh
        '
        Me.cmdRefresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRefresh.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRefresh.Location = New System.Drawing.Point(571, 0)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRefresh.Size = New System.Drawing.Size(68, 21)
        Me.cmdRefresh.TabIndex = 2
        Me.cmdRefresh.Text = "Refresh"
        Me.cmdRefresh.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPrint.Location = New System.Drawing.Point(645, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnPrint.Size = New System.Drawing.Size(68, 21)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        Me.btnPrint.Visible = False
        '
        'cmdAuto
        '
        Me.cmdAuto.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdAuto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAuto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAuto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAuto.Location = New System.Drawing.Point(20, 1)
        Me.cmdAuto.Name = "cmdAuto"
        Me.cmdAuto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAuto.Size = New System.Drawing.Size(108, 21)
        Me.cmdAuto.TabIndex = 13
        Me.cmdAuto.Text = "Reconcile"
        Me.cmdAuto.UseVisualStyleBackColor = True
        Me.cmdAuto.Visible = False
        '
        'btnAddNewItem
        '
        Me.btnAddNewItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAddNewItem.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnAddNewItem.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNewItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAddNewItem.Location = New System.Drawing.Point(20, 26)
        Me.btnAddNewItem.Name = "btnAddNewItem"
        Me.btnAddNewItem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAddNewItem.Size = New System.Drawing.Size(108, 21)
        Me.btnAddNewItem.TabIndex = 13
        Me.btnAddNewItem.Text = "Add New Item"
        Me.btnAddNewItem.UseVisualStyleBackColor = True
        Me.btnAddNewItem.Visible = False
        '
        'cboAgents
        '
        Me.cboAgents.BackColor = System.Drawing.SystemColors.Window
        Me.cboAgents.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboAgents.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgents.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAgents.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboAgents.Location = New System.Drawing.Point(377, 25)
        Me.cboAgents.Name = "cboAgents"
        Me.cboAgents.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboAgents.Size = New System.Drawing.Size(190, 22)
        Me.cboAgents.TabIndex = 14
        '
        'dtStart
        '
        Me.dtStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtStart.Location = New System.Drawing.Point(378, 1)
        Me.dtStart.Name = "dtStart"
        Me.dtStart.Size = New System.Drawing.Size(80, 20)
        Me.dtStart.TabIndex = 82
        '
        'dtEnd
        '
        Me.dtEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtEnd.Location = New System.Drawing.Point(482, 1)
        Me.dtEnd.Name = "dtEnd"
        Me.dtEnd.Size = New System.Drawing.Size(85, 20)
        Me.dtEnd.TabIndex = 83
        '
        'lnkSelect
        '
        Me.lnkSelect.AutoSize = True
        Me.lnkSelect.Location = New System.Drawing.Point(167, 51)
        Me.lnkSelect.Name = "lnkSelect"
        Me.lnkSelect.Size = New System.Drawing.Size(51, 14)
        Me.lnkSelect.TabIndex = 84
        Me.lnkSelect.TabStop = True
        Me.lnkSelect.Text = "Select All"
        Me.lnkSelect.Visible = False
        '
        'chkIncludePaid
        '
        Me.chkIncludePaid.AutoSize = True
        Me.chkIncludePaid.Location = New System.Drawing.Point(377, 50)
        Me.chkIncludePaid.Name = "chkIncludePaid"
        Me.chkIncludePaid.Size = New System.Drawing.Size(146, 18)
        Me.chkIncludePaid.TabIndex = 85
        Me.chkIncludePaid.Text = "Include paid transactions"
        Me.chkIncludePaid.UseVisualStyleBackColor = True
        Me.chkIncludePaid.Visible = False
        '
        'chkDelAgents
        '
        Me.chkDelAgents.AutoSize = True
        Me.chkDelAgents.Location = New System.Drawing.Point(377, 68)
        Me.chkDelAgents.Name = "chkDelAgents"
        Me.chkDelAgents.Size = New System.Drawing.Size(130, 18)
        Me.chkDelAgents.TabIndex = 86
        Me.chkDelAgents.Text = "Show deleted Agents"
        Me.chkDelAgents.UseVisualStyleBackColor = True
        Me.chkDelAgents.Visible = False
        '
        'fraDates
        '
        Me.fraDates.BackColor = System.Drawing.Color.White
        Me.fraDates.Controls.Add(Me.chkDelAgents)
        Me.fraDates.Controls.Add(Me.chkIncludePaid)
        Me.fraDates.Controls.Add(Me.lnkSelect)
        Me.fraDates.Controls.Add(Me.dtEnd)
        Me.fraDates.Controls.Add(Me.dtStart)
        Me.fraDates.Controls.Add(Me.cboAgents)
        Me.fraDates.Controls.Add(Me.btnAddNewItem)
        Me.fraDates.Controls.Add(Me.cmdAuto)
        Me.fraDates.Controls.Add(Me.btnPrint)
        Me.fraDates.Controls.Add(Me.cmdRefresh)
        Me.fraDates.Controls.Add(Me.lblReset)
        Me.fraDates.Controls.Add(Me.Label1)
        Me.fraDates.Controls.Add(Me.imgHelp)
        Me.fraDates.Controls.Add(Me.lblCompany)
        Me.fraDates.Controls.Add(Me.Label3)
        Me.fraDates.Controls.Add(Me.lblMsg)
        Me.fraDates.Controls.Add(Me.Label2)
        Me.fraDates.Controls.Add(Me.Label8)
        Me.fraDates.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraDates.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDates.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDates.Location = New System.Drawing.Point(18, 30)
        Me.fraDates.Name = "fraDates"
        Me.fraDates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDates.Size = New System.Drawing.Size(1146, 89)
        Me.fraDates.TabIndex = 40
        Me.fraDates.Text = "grdtasks.CellIcon(lrow,1) = 0 "
        '
        'frmAgencyFeeCommissions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1178, 789)
        Me.Controls.Add(Me.rgvCommissions)
        Me.Controls.Add(Me.fraDates)
        Me.Name = "frmAgencyFeeCommissions"
        Me.Text = "Commissions - Agency Fee Based"
        CType(Me.paymentstemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvCommissions.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvCommissions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTemplate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDates.ResumeLayout(False)
        Me.fraDates.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridViewTemplate1 As Telerik.WinControls.UI.GridViewTemplate
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents lblMsg As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lblCompany As System.Windows.Forms.Label
    Public WithEvents imgHelp As System.Windows.Forms.PictureBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblReset As System.Windows.Forms.Label
    Public WithEvents cmdRefresh As System.Windows.Forms.Button
    Public WithEvents btnPrint As System.Windows.Forms.Button
    Public WithEvents cmdAuto As System.Windows.Forms.Button
    Public WithEvents btnAddNewItem As System.Windows.Forms.Button
    Public WithEvents cboAgents As System.Windows.Forms.ComboBox
    Friend WithEvents dtStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents lnkSelect As System.Windows.Forms.LinkLabel
    Friend WithEvents chkIncludePaid As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelAgents As System.Windows.Forms.CheckBox
    Public WithEvents fraDates As System.Windows.Forms.Panel
    Friend WithEvents paymentstemplate As Telerik.WinControls.UI.GridViewTemplate
    Friend WithEvents rgvCommissions As Telerik.WinControls.UI.RadGridView
End Class
