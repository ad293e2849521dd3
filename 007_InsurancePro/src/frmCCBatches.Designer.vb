<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCCBatches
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
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Me.btnfinish = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtMemo = New System.Windows.Forms.TextBox()
        Me.pnlColumnheader = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblTotAmt = New System.Windows.Forms.Label()
        Me.lblBatchTotal = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblCCNet = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBatchNumber = New System.Windows.Forms.TextBox()
        Me.rgvCrediCardBatch = New Telerik.WinControls.UI.RadGridView()
        Me.btnADD = New System.Windows.Forms.Button()
        Me.txtBatchAmt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboBatchType = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblPayintype = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.pnlColumnheader.SuspendLayout()
        CType(Me.rgvCrediCardBatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvCrediCardBatch.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnfinish
        '
        Me.btnfinish.Location = New System.Drawing.Point(687, 376)
        Me.btnfinish.Name = "btnfinish"
        Me.btnfinish.Size = New System.Drawing.Size(105, 35)
        Me.btnfinish.TabIndex = 6
        Me.btnfinish.Text = "Finish"
        Me.btnfinish.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(12, 376)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(105, 35)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtMemo)
        Me.Panel1.Controls.Add(Me.pnlColumnheader)
        Me.Panel1.Controls.Add(Me.lblTotAmt)
        Me.Panel1.Controls.Add(Me.lblBatchTotal)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblCCNet)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtBatchNumber)
        Me.Panel1.Controls.Add(Me.rgvCrediCardBatch)
        Me.Panel1.Controls.Add(Me.btnADD)
        Me.Panel1.Controls.Add(Me.txtBatchAmt)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cboBatchType)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(12, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(780, 322)
        Me.Panel1.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(546, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 16)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Memo"
        '
        'txtMemo
        '
        Me.txtMemo.Location = New System.Drawing.Point(494, 57)
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Size = New System.Drawing.Size(151, 20)
        Me.txtMemo.TabIndex = 3
        '
        'pnlColumnheader
        '
        Me.pnlColumnheader.Controls.Add(Me.Label4)
        Me.pnlColumnheader.Controls.Add(Me.Label11)
        Me.pnlColumnheader.Controls.Add(Me.Label6)
        Me.pnlColumnheader.Controls.Add(Me.Label9)
        Me.pnlColumnheader.Controls.Add(Me.Label10)
        Me.pnlColumnheader.Location = New System.Drawing.Point(15, 83)
        Me.pnlColumnheader.Name = "pnlColumnheader"
        Me.pnlColumnheader.Size = New System.Drawing.Size(707, 33)
        Me.pnlColumnheader.TabIndex = 30
        Me.pnlColumnheader.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(525, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Memo"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(137, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 16)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Batch #"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(386, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Net"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(251, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 16)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Amount"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Batch Type"
        '
        'lblTotAmt
        '
        Me.lblTotAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotAmt.Location = New System.Drawing.Point(601, 284)
        Me.lblTotAmt.Name = "lblTotAmt"
        Me.lblTotAmt.Size = New System.Drawing.Size(131, 23)
        Me.lblTotAmt.TabIndex = 21
        Me.lblTotAmt.Text = "Total Amount"
        Me.lblTotAmt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBatchTotal
        '
        Me.lblBatchTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatchTotal.Location = New System.Drawing.Point(611, 249)
        Me.lblBatchTotal.Name = "lblBatchTotal"
        Me.lblBatchTotal.Size = New System.Drawing.Size(108, 35)
        Me.lblBatchTotal.TabIndex = 20
        Me.lblBatchTotal.Text = "$0.00"
        Me.lblBatchTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(402, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 16)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Net"
        '
        'lblCCNet
        '
        Me.lblCCNet.BackColor = System.Drawing.SystemColors.Control
        Me.lblCCNet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCCNet.Location = New System.Drawing.Point(371, 56)
        Me.lblCCNet.Name = "lblCCNet"
        Me.lblCCNet.Size = New System.Drawing.Size(109, 20)
        Me.lblCCNet.TabIndex = 18
        Me.lblCCNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(171, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 16)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Batch #"
        '
        'txtBatchNumber
        '
        Me.txtBatchNumber.Location = New System.Drawing.Point(170, 56)
        Me.txtBatchNumber.Name = "txtBatchNumber"
        Me.txtBatchNumber.Size = New System.Drawing.Size(55, 20)
        Me.txtBatchNumber.TabIndex = 1
        '
        'rgvCrediCardBatch
        '
        Me.rgvCrediCardBatch.BackColor = System.Drawing.Color.White
        Me.rgvCrediCardBatch.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvCrediCardBatch.EnableHotTracking = False
        Me.rgvCrediCardBatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rgvCrediCardBatch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvCrediCardBatch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvCrediCardBatch.Location = New System.Drawing.Point(15, 116)
        '
        'rgvCrediCardBatch
        '
        Me.rgvCrediCardBatch.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvCrediCardBatch.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvCrediCardBatch.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvCrediCardBatch.MasterGridViewTemplate.AllowColumnResize = False
        Me.rgvCrediCardBatch.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvCrediCardBatch.MasterGridViewTemplate.AllowEditRow = False
        Me.rgvCrediCardBatch.MasterGridViewTemplate.AllowRowResize = False
        GridViewTextBoxColumn1.AllowGroup = False
        GridViewTextBoxColumn1.AllowResize = False
        GridViewTextBoxColumn1.AllowSort = False
        GridViewTextBoxColumn1.FieldAlias = "Batch"
        GridViewTextBoxColumn1.FieldName = "Batch"
        GridViewTextBoxColumn1.HeaderText = "Batch Type"
        GridViewTextBoxColumn1.UniqueName = "Btype"
        GridViewTextBoxColumn1.VisibleInColumnChooser = False
        GridViewTextBoxColumn1.Width = 100
        GridViewTextBoxColumn2.AllowGroup = False
        GridViewTextBoxColumn2.AllowResize = False
        GridViewTextBoxColumn2.AllowSort = False
        GridViewTextBoxColumn2.FieldAlias = "CCBatchNo"
        GridViewTextBoxColumn2.FieldName = "CCBatchNo"
        GridViewTextBoxColumn2.HeaderText = "Batch #"
        GridViewTextBoxColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn2.UniqueName = "batchNo"
        GridViewTextBoxColumn2.VisibleInColumnChooser = False
        GridViewTextBoxColumn2.Width = 100
        GridViewDecimalColumn1.AllowGroup = False
        GridViewDecimalColumn1.AllowResize = False
        GridViewDecimalColumn1.AllowSort = False
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "CCBatchAmt"
        GridViewDecimalColumn1.FieldName = "CCBatchAmt"
        GridViewDecimalColumn1.FormatString = "{0:C}"
        GridViewDecimalColumn1.HeaderText = "Amount"
        GridViewDecimalColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn1.UniqueName = "CCAmtd"
        GridViewDecimalColumn1.VisibleInColumnChooser = False
        GridViewDecimalColumn1.Width = 150
        GridViewDecimalColumn2.AllowGroup = False
        GridViewDecimalColumn2.AllowResize = False
        GridViewDecimalColumn2.AllowSort = False
        GridViewDecimalColumn2.DataType = GetType(Decimal)
        GridViewDecimalColumn2.FieldAlias = "BatchNet"
        GridViewDecimalColumn2.FieldName = "BatchNet"
        GridViewDecimalColumn2.FormatString = "{0:C}"
        GridViewDecimalColumn2.HeaderText = "Net"
        GridViewDecimalColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn2.UniqueName = "ccNetd"
        GridViewDecimalColumn2.VisibleInColumnChooser = False
        GridViewDecimalColumn2.Width = 150
        GridViewTextBoxColumn3.AllowGroup = False
        GridViewTextBoxColumn3.AllowResize = False
        GridViewTextBoxColumn3.AllowSort = False
        GridViewTextBoxColumn3.FieldAlias = "batMemo"
        GridViewTextBoxColumn3.FieldName = "batMemo"
        GridViewTextBoxColumn3.HeaderText = "Memo"
        GridViewTextBoxColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn3.UniqueName = "memo"
        GridViewTextBoxColumn3.VisibleInColumnChooser = False
        GridViewTextBoxColumn3.Width = 160
        GridViewTextBoxColumn4.AllowGroup = False
        GridViewTextBoxColumn4.AllowResize = False
        GridViewTextBoxColumn4.AllowSort = False
        GridViewTextBoxColumn4.FieldAlias = "Batchid"
        GridViewTextBoxColumn4.FieldName = "Batchid"
        GridViewTextBoxColumn4.HeaderText = "Batch"
        GridViewTextBoxColumn4.IsVisible = False
        GridViewTextBoxColumn4.UniqueName = "Batch"
        GridViewTextBoxColumn4.VisibleInColumnChooser = False
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn2)
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvCrediCardBatch.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvCrediCardBatch.MasterGridViewTemplate.EnableSorting = False
        Me.rgvCrediCardBatch.MasterGridViewTemplate.ShowColumnHeaders = False
        Me.rgvCrediCardBatch.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvCrediCardBatch.Name = "rgvCrediCardBatch"
        Me.rgvCrediCardBatch.ReadOnly = True
        Me.rgvCrediCardBatch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvCrediCardBatch.ShowGroupPanel = False
        Me.rgvCrediCardBatch.Size = New System.Drawing.Size(707, 95)
        Me.rgvCrediCardBatch.TabIndex = 5
        Me.rgvCrediCardBatch.Text = "radGridViewPreview"
        '
        'btnADD
        '
        Me.btnADD.Location = New System.Drawing.Point(651, 54)
        Me.btnADD.Name = "btnADD"
        Me.btnADD.Size = New System.Drawing.Size(71, 24)
        Me.btnADD.TabIndex = 4
        Me.btnADD.Text = "Add batch"
        Me.btnADD.UseVisualStyleBackColor = True
        '
        'txtBatchAmt
        '
        Me.txtBatchAmt.Location = New System.Drawing.Point(248, 56)
        Me.txtBatchAmt.Name = "txtBatchAmt"
        Me.txtBatchAmt.Size = New System.Drawing.Size(109, 20)
        Me.txtBatchAmt.TabIndex = 2
        Me.txtBatchAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(281, 31)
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
        Me.Label2.Size = New System.Drawing.Size(71, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Batch type"
        '
        'cboBatchType
        '
        Me.cboBatchType.FormattingEnabled = True
        Me.cboBatchType.Items.AddRange(New Object() {"All Credit Cards", "Debit Cards"})
        Me.cboBatchType.Location = New System.Drawing.Point(15, 56)
        Me.cboBatchType.Name = "cboBatchType"
        Me.cboBatchType.Size = New System.Drawing.Size(132, 21)
        Me.cboBatchType.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(169, 167)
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
        Me.lblPayintype.Location = New System.Drawing.Point(12, 9)
        Me.lblPayintype.Name = "lblPayintype"
        Me.lblPayintype.Size = New System.Drawing.Size(251, 24)
        Me.lblPayintype.TabIndex = 8
        Me.lblPayintype.Text = "Enter Credit Card Batches"
        '
        'frmCCBatches
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(812, 423)
        Me.Controls.Add(Me.btnfinish)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblPayintype)
        Me.Name = "frmCCBatches"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlColumnheader.ResumeLayout(False)
        Me.pnlColumnheader.PerformLayout()
        CType(Me.rgvCrediCardBatch.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvCrediCardBatch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnfinish As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rgvCrediCardBatch As Telerik.WinControls.UI.RadGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnADD As System.Windows.Forms.Button
    Friend WithEvents txtBatchAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboBatchType As System.Windows.Forms.ComboBox
    Friend WithEvents lblPayintype As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblCCNet As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBatchNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblTotAmt As System.Windows.Forms.Label
    Friend WithEvents lblBatchTotal As System.Windows.Forms.Label
    Friend WithEvents pnlColumnheader As System.Windows.Forms.Panel
    Friend WithEvents Label11 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtMemo As TextBox
    Friend WithEvents Label4 As Label
End Class
