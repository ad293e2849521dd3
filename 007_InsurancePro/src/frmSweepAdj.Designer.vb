<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSweepAdj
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
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn3 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Me.btnfinish = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblInvoinceNumber = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.lblVendor = New System.Windows.Forms.Label()
        Me.lblTotAmt = New System.Windows.Forms.Label()
        Me.lblSweepTotal = New System.Windows.Forms.Label()
        Me.rgvSweeps = New Telerik.WinControls.UI.RadGridView()
        Me.btnADD = New System.Windows.Forms.Button()
        Me.txtinvoiceNo = New System.Windows.Forms.Label()
        Me.txtInvoice = New System.Windows.Forms.TextBox()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboCompanies = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblPayintype = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.rgvSweeps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvSweeps.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnfinish
        '
        Me.btnfinish.Location = New System.Drawing.Point(605, 366)
        Me.btnfinish.Name = "btnfinish"
        Me.btnfinish.Size = New System.Drawing.Size(105, 35)
        Me.btnfinish.TabIndex = 5
        Me.btnfinish.Text = "Finish"
        Me.btnfinish.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(12, 377)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(105, 35)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblInvoinceNumber)
        Me.Panel1.Controls.Add(Me.lblAmount)
        Me.Panel1.Controls.Add(Me.lblVendor)
        Me.Panel1.Controls.Add(Me.lblTotAmt)
        Me.Panel1.Controls.Add(Me.lblSweepTotal)
        Me.Panel1.Controls.Add(Me.rgvSweeps)
        Me.Panel1.Controls.Add(Me.btnADD)
        Me.Panel1.Controls.Add(Me.txtinvoiceNo)
        Me.Panel1.Controls.Add(Me.txtInvoice)
        Me.Panel1.Controls.Add(Me.txtAmount)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cboCompanies)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(12, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(698, 322)
        Me.Panel1.TabIndex = 13
        '
        'lblInvoinceNumber
        '
        Me.lblInvoinceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoinceNumber.Location = New System.Drawing.Point(470, 100)
        Me.lblInvoinceNumber.Name = "lblInvoinceNumber"
        Me.lblInvoinceNumber.Size = New System.Drawing.Size(100, 23)
        Me.lblInvoinceNumber.TabIndex = 24
        Me.lblInvoinceNumber.Text = "Invoice No."
        Me.lblInvoinceNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAmount
        '
        Me.lblAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.Location = New System.Drawing.Point(278, 100)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(100, 23)
        Me.lblAmount.TabIndex = 23
        Me.lblAmount.Text = "Amount"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVendor
        '
        Me.lblVendor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendor.Location = New System.Drawing.Point(14, 100)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(134, 23)
        Me.lblVendor.TabIndex = 22
        Me.lblVendor.Text = "Vendor"
        '
        'lblTotAmt
        '
        Me.lblTotAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotAmt.Location = New System.Drawing.Point(561, 279)
        Me.lblTotAmt.Name = "lblTotAmt"
        Me.lblTotAmt.Size = New System.Drawing.Size(100, 23)
        Me.lblTotAmt.TabIndex = 21
        Me.lblTotAmt.Text = "Total Amount"
        Me.lblTotAmt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTotAmt.Visible = False
        '
        'lblSweepTotal
        '
        Me.lblSweepTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSweepTotal.Location = New System.Drawing.Point(560, 244)
        Me.lblSweepTotal.Name = "lblSweepTotal"
        Me.lblSweepTotal.Size = New System.Drawing.Size(108, 35)
        Me.lblSweepTotal.TabIndex = 20
        Me.lblSweepTotal.Text = "$0.00"
        Me.lblSweepTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSweepTotal.Visible = False
        '
        'rgvSweeps
        '
        Me.rgvSweeps.BackColor = System.Drawing.Color.White
        Me.rgvSweeps.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvSweeps.EnableAlternatingRowColor = True
        Me.rgvSweeps.EnableHotTracking = False
        Me.rgvSweeps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.rgvSweeps.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvSweeps.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvSweeps.Location = New System.Drawing.Point(15, 126)
        '
        'rgvSweeps
        '
        Me.rgvSweeps.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvSweeps.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvSweeps.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvSweeps.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvSweeps.MasterGridViewTemplate.AllowColumnResize = False
        Me.rgvSweeps.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvSweeps.MasterGridViewTemplate.AllowNaturalSort = False
        Me.rgvSweeps.MasterGridViewTemplate.AllowRowResize = False
        GridViewTextBoxColumn4.AllowGroup = False
        GridViewTextBoxColumn4.AllowResize = False
        GridViewTextBoxColumn4.AllowSort = False
        GridViewTextBoxColumn4.FieldAlias = "CoName"
        GridViewTextBoxColumn4.FieldName = "CoName"
        GridViewTextBoxColumn4.HeaderText = "Vendor"
        GridViewTextBoxColumn4.UniqueName = "Comp"
        GridViewTextBoxColumn4.VisibleInColumnChooser = False
        GridViewTextBoxColumn4.Width = 300
        GridViewDecimalColumn3.AllowGroup = False
        GridViewDecimalColumn3.AllowResize = False
        GridViewDecimalColumn3.AllowSort = False
        GridViewDecimalColumn3.DataType = GetType(Decimal)
        GridViewDecimalColumn3.FieldAlias = "SweepAmt"
        GridViewDecimalColumn3.FieldName = "SweepAmt"
        GridViewDecimalColumn3.FormatString = "{0:C}"
        GridViewDecimalColumn3.HeaderText = "Amount"
        GridViewDecimalColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn3.UniqueName = "SweepAmtd"
        GridViewDecimalColumn3.VisibleInColumnChooser = False
        GridViewDecimalColumn3.Width = 150
        GridViewTextBoxColumn5.AllowGroup = False
        GridViewTextBoxColumn5.AllowResize = False
        GridViewTextBoxColumn5.AllowSort = False
        GridViewTextBoxColumn5.FieldAlias = "SweepInvoiceNo"
        GridViewTextBoxColumn5.FieldName = "SweepInvoiceNo"
        GridViewTextBoxColumn5.HeaderText = "Invoice No"
        GridViewTextBoxColumn5.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn5.UniqueName = "InvNo"
        GridViewTextBoxColumn5.VisibleInColumnChooser = False
        GridViewTextBoxColumn5.Width = 165
        GridViewTextBoxColumn6.AllowGroup = False
        GridViewTextBoxColumn6.AllowResize = False
        GridViewTextBoxColumn6.AllowSort = False
        GridViewTextBoxColumn6.FieldAlias = "Sweepid"
        GridViewTextBoxColumn6.FieldName = "Sweepid"
        GridViewTextBoxColumn6.HeaderText = "id"
        GridViewTextBoxColumn6.IsVisible = False
        GridViewTextBoxColumn6.UniqueName = "id"
        GridViewTextBoxColumn6.VisibleInColumnChooser = False
        GridViewTextBoxColumn7.FieldAlias = "ReportID"
        GridViewTextBoxColumn7.FieldName = "ReportID"
        GridViewTextBoxColumn7.HeaderText = "column1"
        GridViewTextBoxColumn7.IsVisible = False
        GridViewTextBoxColumn7.UniqueName = "RptId"
        Me.rgvSweeps.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvSweeps.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn3)
        Me.rgvSweeps.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn5)
        Me.rgvSweeps.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn6)
        Me.rgvSweeps.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn7)
        Me.rgvSweeps.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvSweeps.MasterGridViewTemplate.EnableSorting = False
        Me.rgvSweeps.MasterGridViewTemplate.ShowColumnHeaders = False
        Me.rgvSweeps.MasterGridViewTemplate.ShowFilteringRow = False
        Me.rgvSweeps.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvSweeps.Name = "rgvSweeps"
        Me.rgvSweeps.ReadOnly = True
        Me.rgvSweeps.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvSweeps.SelectionMode = Telerik.WinControls.UI.GridViewSelectionMode.FullRowSelect
        Me.rgvSweeps.ShowGroupPanel = False
        Me.rgvSweeps.ShowNoDataText = False
        Me.rgvSweeps.Size = New System.Drawing.Size(665, 95)
        Me.rgvSweeps.TabIndex = 4
        Me.rgvSweeps.Text = "radGridViewPreview"
        '
        'btnADD
        '
        Me.btnADD.Location = New System.Drawing.Point(601, 53)
        Me.btnADD.Name = "btnADD"
        Me.btnADD.Size = New System.Drawing.Size(79, 24)
        Me.btnADD.TabIndex = 3
        Me.btnADD.Text = "Add Sweep"
        Me.btnADD.UseVisualStyleBackColor = True
        '
        'txtinvoiceNo
        '
        Me.txtinvoiceNo.AutoSize = True
        Me.txtinvoiceNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinvoiceNo.Location = New System.Drawing.Point(456, 31)
        Me.txtinvoiceNo.Name = "txtinvoiceNo"
        Me.txtinvoiceNo.Size = New System.Drawing.Size(75, 16)
        Me.txtinvoiceNo.TabIndex = 12
        Me.txtinvoiceNo.Text = "Invoice No."
        '
        'txtInvoice
        '
        Me.txtInvoice.Location = New System.Drawing.Point(431, 57)
        Me.txtInvoice.Name = "txtInvoice"
        Me.txtInvoice.Size = New System.Drawing.Size(123, 20)
        Me.txtInvoice.TabIndex = 2
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(263, 57)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(135, 20)
        Me.txtAmount.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(285, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Amount"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Company"
        '
        'cboCompanies
        '
        Me.cboCompanies.FormattingEnabled = True
        Me.cboCompanies.Location = New System.Drawing.Point(15, 56)
        Me.cboCompanies.Name = "cboCompanies"
        Me.cboCompanies.Size = New System.Drawing.Size(209, 21)
        Me.cboCompanies.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(239, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(398, 34)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "No entries made for this day report"
        Me.Label5.Visible = False
        '
        'lblPayintype
        '
        Me.lblPayintype.AutoSize = True
        Me.lblPayintype.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayintype.Location = New System.Drawing.Point(12, 10)
        Me.lblPayintype.Name = "lblPayintype"
        Me.lblPayintype.Size = New System.Drawing.Size(250, 24)
        Me.lblPayintype.TabIndex = 12
        Me.lblPayintype.Text = "Enter Sweep Adjustments"
        '
        'frmSweepAdj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(750, 423)
        Me.Controls.Add(Me.btnfinish)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblPayintype)
        Me.Name = "frmSweepAdj"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.rgvSweeps.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvSweeps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnfinish As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTotAmt As System.Windows.Forms.Label
    Friend WithEvents lblSweepTotal As System.Windows.Forms.Label
    Friend WithEvents rgvSweeps As Telerik.WinControls.UI.RadGridView
    Friend WithEvents btnADD As System.Windows.Forms.Button
    Friend WithEvents txtinvoiceNo As System.Windows.Forms.Label
    Friend WithEvents txtInvoice As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboCompanies As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblPayintype As System.Windows.Forms.Label
    Friend WithEvents lblInvoinceNumber As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents lblVendor As System.Windows.Forms.Label
End Class
