<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIOUYouOweMeAdd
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
        Dim GridViewDecimalColumn4 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn5 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn6 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Me.lblPayintype = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlUoweMe = New System.Windows.Forms.Panel()
        Me.rgvUoweMe = New Telerik.WinControls.UI.RadGridView()
        Me.txtAmountPaid = New System.Windows.Forms.TextBox()
        Me.txtAgencyFee = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblTotalType = New System.Windows.Forms.Label()
        Me.lblTotalAmt = New System.Windows.Forms.Label()
        Me.pnlColumnheader = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlIOU = New System.Windows.Forms.Panel()
        Me.rgvIOU = New Telerik.WinControls.UI.RadGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnADD = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMemo = New System.Windows.Forms.TextBox()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboLocations = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnfinish = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.pnlUoweMe.SuspendLayout()
        CType(Me.rgvUoweMe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvUoweMe.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlColumnheader.SuspendLayout()
        Me.pnlIOU.SuspendLayout()
        CType(Me.rgvIOU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvIOU.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPayintype
        '
        Me.lblPayintype.AutoSize = True
        Me.lblPayintype.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayintype.Location = New System.Drawing.Point(17, 16)
        Me.lblPayintype.Name = "lblPayintype"
        Me.lblPayintype.Size = New System.Drawing.Size(292, 24)
        Me.lblPayintype.TabIndex = 0
        Me.lblPayintype.Text = "Enter general account pay-out"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.pnlUoweMe)
        Me.Panel1.Controls.Add(Me.txtAmountPaid)
        Me.Panel1.Controls.Add(Me.txtAgencyFee)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.lblTotalType)
        Me.Panel1.Controls.Add(Me.lblTotalAmt)
        Me.Panel1.Controls.Add(Me.pnlColumnheader)
        Me.Panel1.Controls.Add(Me.pnlIOU)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.btnADD)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtMemo)
        Me.Panel1.Controls.Add(Me.txtAmount)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cboLocations)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(1, 58)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(961, 368)
        Me.Panel1.TabIndex = 1
        '
        'pnlUoweMe
        '
        Me.pnlUoweMe.Controls.Add(Me.rgvUoweMe)
        Me.pnlUoweMe.Location = New System.Drawing.Point(19, 110)
        Me.pnlUoweMe.Name = "pnlUoweMe"
        Me.pnlUoweMe.Size = New System.Drawing.Size(937, 117)
        Me.pnlUoweMe.TabIndex = 29
        '
        'rgvUoweMe
        '
        Me.rgvUoweMe.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.rgvUoweMe.BackColor = System.Drawing.SystemColors.Control
        Me.rgvUoweMe.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvUoweMe.EnableAlternatingRowColor = True
        Me.rgvUoweMe.EnableHotTracking = False
        Me.rgvUoweMe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rgvUoweMe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvUoweMe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvUoweMe.Location = New System.Drawing.Point(9, 11)
        '
        'rgvUoweMe
        '
        Me.rgvUoweMe.MasterGridViewTemplate.AddNewRowPosition = Telerik.WinControls.UI.PinnedRowPosition.Bottom
        Me.rgvUoweMe.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvUoweMe.MasterGridViewTemplate.AllowCellContextMenu = False
        Me.rgvUoweMe.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvUoweMe.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvUoweMe.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvUoweMe.MasterGridViewTemplate.AllowColumnResize = False
        Me.rgvUoweMe.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvUoweMe.MasterGridViewTemplate.AllowNaturalSort = False
        Me.rgvUoweMe.MasterGridViewTemplate.AllowRowResize = False
        Me.rgvUoweMe.MasterGridViewTemplate.AutoExpandGroups = True
        GridViewTextBoxColumn1.AllowGroup = False
        GridViewTextBoxColumn1.AllowResize = False
        GridViewTextBoxColumn1.AllowSort = False
        GridViewTextBoxColumn1.FieldAlias = "LocationName"
        GridViewTextBoxColumn1.FieldName = "LocationName"
        GridViewTextBoxColumn1.HeaderText = "Location"
        GridViewTextBoxColumn1.UniqueName = "locname"
        GridViewTextBoxColumn1.VisibleInColumnChooser = False
        GridViewTextBoxColumn1.Width = 200
        GridViewDecimalColumn1.AllowGroup = False
        GridViewDecimalColumn1.AllowResize = False
        GridViewDecimalColumn1.AllowSort = False
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "uomeamount"
        GridViewDecimalColumn1.FieldName = "uomeamount"
        GridViewDecimalColumn1.FormatString = "{0:C}"
        GridViewDecimalColumn1.HeaderText = "Amount "
        GridViewDecimalColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn1.UniqueName = "uomeamtd"
        GridViewDecimalColumn1.VisibleInColumnChooser = False
        GridViewDecimalColumn1.Width = 150
        GridViewDecimalColumn2.DataType = GetType(Decimal)
        GridViewDecimalColumn2.FieldAlias = "AgencyFeeAmt"
        GridViewDecimalColumn2.FieldName = "AgencyFeeAmt"
        GridViewDecimalColumn2.FormatString = "{0:C}"
        GridViewDecimalColumn2.HeaderText = "Agency Fee"
        GridViewDecimalColumn2.UniqueName = "AgencyFeeAmt"
        GridViewDecimalColumn2.Width = 150
        GridViewDecimalColumn3.AllowGroup = False
        GridViewDecimalColumn3.AllowResize = False
        GridViewDecimalColumn3.AllowSort = False
        GridViewDecimalColumn3.DataType = GetType(Decimal)
        GridViewDecimalColumn3.FieldAlias = "PaymentTotal"
        GridViewDecimalColumn3.FieldName = "PaymentTotal"
        GridViewDecimalColumn3.HeaderText = "Total Amount"
        GridViewDecimalColumn3.UniqueName = "PaymentTotal"
        GridViewDecimalColumn3.VisibleInColumnChooser = False
        GridViewDecimalColumn3.Width = 150
        GridViewTextBoxColumn2.AllowGroup = False
        GridViewTextBoxColumn2.AllowResize = False
        GridViewTextBoxColumn2.AllowSort = False
        GridViewTextBoxColumn2.FieldAlias = "Memo"
        GridViewTextBoxColumn2.FieldName = "Memo"
        GridViewTextBoxColumn2.HeaderText = "Memo"
        GridViewTextBoxColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn2.UniqueName = "uomememo"
        GridViewTextBoxColumn2.VisibleInColumnChooser = False
        GridViewTextBoxColumn2.Width = 250
        GridViewTextBoxColumn3.FieldAlias = "Id"
        GridViewTextBoxColumn3.FieldName = "Id"
        GridViewTextBoxColumn3.HeaderText = "Itemid"
        GridViewTextBoxColumn3.IsVisible = False
        GridViewTextBoxColumn3.UniqueName = "Itemid"
        Me.rgvUoweMe.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvUoweMe.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvUoweMe.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn2)
        Me.rgvUoweMe.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn3)
        Me.rgvUoweMe.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvUoweMe.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvUoweMe.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvUoweMe.MasterGridViewTemplate.EnableSorting = False
        Me.rgvUoweMe.MasterGridViewTemplate.ShowColumnHeaders = False
        Me.rgvUoweMe.MasterGridViewTemplate.ShowFilteringRow = False
        Me.rgvUoweMe.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvUoweMe.Name = "rgvUoweMe"
        Me.rgvUoweMe.ReadOnly = True
        Me.rgvUoweMe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvUoweMe.ShowGroupPanel = False
        Me.rgvUoweMe.Size = New System.Drawing.Size(925, 94)
        Me.rgvUoweMe.TabIndex = 35
        Me.rgvUoweMe.TabStop = False
        Me.rgvUoweMe.Text = "radGridViewPreview"
        Me.rgvUoweMe.Visible = False
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Location = New System.Drawing.Point(443, 117)
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.ReadOnly = True
        Me.txtAmountPaid.Size = New System.Drawing.Size(110, 20)
        Me.txtAmountPaid.TabIndex = 3
        Me.txtAmountPaid.Visible = False
        '
        'txtAgencyFee
        '
        Me.txtAgencyFee.Location = New System.Drawing.Point(323, 117)
        Me.txtAgencyFee.Name = "txtAgencyFee"
        Me.txtAgencyFee.Size = New System.Drawing.Size(97, 20)
        Me.txtAgencyFee.TabIndex = 2
        Me.txtAgencyFee.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(444, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 16)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Amount Paid"
        Me.Label12.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(325, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 16)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Agency Fee"
        Me.Label11.Visible = False
        '
        'lblTotalType
        '
        Me.lblTotalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalType.Location = New System.Drawing.Point(811, 333)
        Me.lblTotalType.Name = "lblTotalType"
        Me.lblTotalType.Size = New System.Drawing.Size(100, 23)
        Me.lblTotalType.TabIndex = 31
        Me.lblTotalType.Text = "Total Amount"
        Me.lblTotalType.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblTotalType.Visible = False
        '
        'lblTotalAmt
        '
        Me.lblTotalAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmt.Location = New System.Drawing.Point(811, 304)
        Me.lblTotalAmt.Name = "lblTotalAmt"
        Me.lblTotalAmt.Size = New System.Drawing.Size(113, 24)
        Me.lblTotalAmt.TabIndex = 30
        Me.lblTotalAmt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTotalAmt.Visible = False
        '
        'pnlColumnheader
        '
        Me.pnlColumnheader.Controls.Add(Me.Label10)
        Me.pnlColumnheader.Controls.Add(Me.Label9)
        Me.pnlColumnheader.Controls.Add(Me.Label8)
        Me.pnlColumnheader.Controls.Add(Me.Label7)
        Me.pnlColumnheader.Controls.Add(Me.Label6)
        Me.pnlColumnheader.Location = New System.Drawing.Point(20, 74)
        Me.pnlColumnheader.Name = "pnlColumnheader"
        Me.pnlColumnheader.Size = New System.Drawing.Size(933, 33)
        Me.pnlColumnheader.TabIndex = 29
        Me.pnlColumnheader.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(501, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 16)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Amount Paid"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(362, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 16)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Agency Fee"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(639, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Memo"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(195, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Amount"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Location"
        '
        'pnlIOU
        '
        Me.pnlIOU.Controls.Add(Me.rgvIOU)
        Me.pnlIOU.Location = New System.Drawing.Point(19, 110)
        Me.pnlIOU.Name = "pnlIOU"
        Me.pnlIOU.Size = New System.Drawing.Size(934, 111)
        Me.pnlIOU.TabIndex = 28
        '
        'rgvIOU
        '
        Me.rgvIOU.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.rgvIOU.AutoScroll = True
        Me.rgvIOU.BackColor = System.Drawing.SystemColors.Control
        Me.rgvIOU.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvIOU.EnableAlternatingRowColor = True
        Me.rgvIOU.EnableHotTracking = False
        Me.rgvIOU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rgvIOU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvIOU.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvIOU.Location = New System.Drawing.Point(3, 3)
        '
        'rgvIOU
        '
        Me.rgvIOU.MasterGridViewTemplate.AddNewRowPosition = Telerik.WinControls.UI.PinnedRowPosition.Bottom
        Me.rgvIOU.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvIOU.MasterGridViewTemplate.AllowCellContextMenu = False
        Me.rgvIOU.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvIOU.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvIOU.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvIOU.MasterGridViewTemplate.AllowColumnResize = False
        Me.rgvIOU.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvIOU.MasterGridViewTemplate.AllowNaturalSort = False
        Me.rgvIOU.MasterGridViewTemplate.AllowRowResize = False
        GridViewTextBoxColumn4.AllowGroup = False
        GridViewTextBoxColumn4.AllowResize = False
        GridViewTextBoxColumn4.AllowSort = False
        GridViewTextBoxColumn4.FieldAlias = "LocationName"
        GridViewTextBoxColumn4.FieldName = "LocationName"
        GridViewTextBoxColumn4.HeaderText = "Location"
        GridViewTextBoxColumn4.UniqueName = "locname"
        GridViewTextBoxColumn4.VisibleInColumnChooser = False
        GridViewTextBoxColumn4.Width = 200
        GridViewDecimalColumn4.AllowGroup = False
        GridViewDecimalColumn4.AllowResize = False
        GridViewDecimalColumn4.AllowSort = False
        GridViewDecimalColumn4.DataType = GetType(Decimal)
        GridViewDecimalColumn4.FieldAlias = "iouamount"
        GridViewDecimalColumn4.FieldName = "iouamount"
        GridViewDecimalColumn4.FormatString = "{0:C}"
        GridViewDecimalColumn4.HeaderText = "Amount"
        GridViewDecimalColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn4.UniqueName = "iouamtd"
        GridViewDecimalColumn4.VisibleInColumnChooser = False
        GridViewDecimalColumn4.Width = 150
        GridViewDecimalColumn5.AllowGroup = False
        GridViewDecimalColumn5.AllowResize = False
        GridViewDecimalColumn5.AllowSort = False
        GridViewDecimalColumn5.DataType = GetType(Decimal)
        GridViewDecimalColumn5.FieldAlias = "AgencyFeeAmt"
        GridViewDecimalColumn5.FieldName = "AgencyFeeAmt"
        GridViewDecimalColumn5.FormatString = "{0:C}"
        GridViewDecimalColumn5.HeaderText = "Agency Fee"
        GridViewDecimalColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn5.UniqueName = "AgencyFeeAmt"
        GridViewDecimalColumn5.VisibleInColumnChooser = False
        GridViewDecimalColumn5.Width = 150
        GridViewDecimalColumn6.AllowGroup = False
        GridViewDecimalColumn6.AllowResize = False
        GridViewDecimalColumn6.AllowSort = False
        GridViewDecimalColumn6.DataType = GetType(Decimal)
        GridViewDecimalColumn6.FieldAlias = "PaymentTotal"
        GridViewDecimalColumn6.FieldName = "PaymentTotal"
        GridViewDecimalColumn6.FormatString = "{0:C}"
        GridViewDecimalColumn6.HeaderText = "Total Amount"
        GridViewDecimalColumn6.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn6.UniqueName = "PaymentTotal"
        GridViewDecimalColumn6.VisibleInColumnChooser = False
        GridViewDecimalColumn6.Width = 150
        GridViewTextBoxColumn5.AllowGroup = False
        GridViewTextBoxColumn5.AllowResize = False
        GridViewTextBoxColumn5.AllowSort = False
        GridViewTextBoxColumn5.FieldAlias = "Memo"
        GridViewTextBoxColumn5.FieldName = "Memo"
        GridViewTextBoxColumn5.HeaderText = "Memo"
        GridViewTextBoxColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn5.UniqueName = "memocolumn"
        GridViewTextBoxColumn5.VisibleInColumnChooser = False
        GridViewTextBoxColumn5.Width = 250
        GridViewTextBoxColumn6.FieldAlias = "Id"
        GridViewTextBoxColumn6.FieldName = "Id"
        GridViewTextBoxColumn6.HeaderText = "itemId"
        GridViewTextBoxColumn6.IsVisible = False
        GridViewTextBoxColumn6.UniqueName = "itemId"
        Me.rgvIOU.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvIOU.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn4)
        Me.rgvIOU.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn5)
        Me.rgvIOU.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn6)
        Me.rgvIOU.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn5)
        Me.rgvIOU.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn6)
        Me.rgvIOU.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvIOU.MasterGridViewTemplate.EnableSorting = False
        Me.rgvIOU.MasterGridViewTemplate.ShowColumnHeaders = False
        Me.rgvIOU.MasterGridViewTemplate.ShowFilteringRow = False
        Me.rgvIOU.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvIOU.Name = "rgvIOU"
        Me.rgvIOU.ReadOnly = True
        Me.rgvIOU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvIOU.ShowGroupPanel = False
        Me.rgvIOU.Size = New System.Drawing.Size(928, 94)
        Me.rgvIOU.TabIndex = 29
        Me.rgvIOU.TabStop = False
        Me.rgvIOU.Text = "radGridViewPreview"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(241, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(398, 34)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "No entries made for this day report"
        Me.Label5.Visible = False
        '
        'btnADD
        '
        Me.btnADD.Location = New System.Drawing.Point(726, 109)
        Me.btnADD.Name = "btnADD"
        Me.btnADD.Size = New System.Drawing.Size(105, 34)
        Me.btnADD.TabIndex = 5
        Me.btnADD.Text = "Add pay-out"
        Me.btnADD.UseVisualStyleBackColor = True
        Me.btnADD.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(573, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Memo"
        Me.Label4.Visible = False
        '
        'txtMemo
        '
        Me.txtMemo.Location = New System.Drawing.Point(576, 117)
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Size = New System.Drawing.Size(135, 20)
        Me.txtMemo.TabIndex = 4
        Me.txtMemo.Visible = False
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(205, 117)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(95, 20)
        Me.txtAmount.TabIndex = 1
        Me.txtAmount.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(204, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Amount"
        Me.Label3.Visible = False
        '
        'cboLocations
        '
        Me.cboLocations.FormattingEnabled = True
        Me.cboLocations.Location = New System.Drawing.Point(29, 117)
        Me.cboLocations.Name = "cboLocations"
        Me.cboLocations.Size = New System.Drawing.Size(152, 21)
        Me.cboLocations.TabIndex = 0
        Me.cboLocations.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Account"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightCyan
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(788, 47)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "    General account entries can be used to keep track of activity in non-bank accou" & _
    "nts(i.e. personal loans, etc.)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(35, 450)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(105, 35)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Visible = False
        '
        'btnfinish
        '
        Me.btnfinish.Location = New System.Drawing.Point(857, 450)
        Me.btnfinish.Name = "btnfinish"
        Me.btnfinish.Size = New System.Drawing.Size(105, 35)
        Me.btnfinish.TabIndex = 7
        Me.btnfinish.Text = "Finish"
        Me.btnfinish.UseVisualStyleBackColor = True
        '
        'frmIOUYouOweMeAdd
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(991, 500)
        Me.Controls.Add(Me.btnfinish)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblPayintype)
        Me.Name = "frmIOUYouOweMeAdd"
        Me.Text = "Enter general account "
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlUoweMe.ResumeLayout(False)
        Me.pnlUoweMe.PerformLayout()
        CType(Me.rgvUoweMe.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvUoweMe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlColumnheader.ResumeLayout(False)
        Me.pnlColumnheader.PerformLayout()
        Me.pnlIOU.ResumeLayout(False)
        Me.pnlIOU.PerformLayout()
        CType(Me.rgvIOU.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvIOU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPayintype As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboLocations As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnADD As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMemo As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnfinish As System.Windows.Forms.Button
    Friend WithEvents pnlUoweMe As System.Windows.Forms.Panel
    Friend WithEvents pnlIOU As System.Windows.Forms.Panel
    Friend WithEvents pnlColumnheader As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblTotalType As System.Windows.Forms.Label
    Friend WithEvents lblTotalAmt As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As System.Windows.Forms.TextBox
    Friend WithEvents txtAgencyFee As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents rgvIOU As Telerik.WinControls.UI.RadGridView
    Friend WithEvents rgvUoweMe As Telerik.WinControls.UI.RadGridView
End Class
