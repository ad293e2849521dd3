<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEcheck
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
        Dim gcdBatchType As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim gcdbatchNo As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim gcdCCAmount As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim gcdccNet As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim gcdMemo As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Me.btnfinish = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlColumnheader = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblTotalAmt = New System.Windows.Forms.Label()
        Me.lblBatchTotal = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblCCNet = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBatchNumber = New System.Windows.Forms.TextBox()
        Me.rgvCrediCardBatch = New Telerik.WinControls.UI.RadGridView()
        Me.btnADD = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMemo = New System.Windows.Forms.TextBox()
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
        Me.btnfinish.Location = New System.Drawing.Point(630, 370)
        Me.btnfinish.Name = "btnfinish"
        Me.btnfinish.Size = New System.Drawing.Size(105, 35)
        Me.btnfinish.TabIndex = 6
        Me.btnfinish.Text = "Finish"
        Me.btnfinish.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(10, 370)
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
        Me.Panel1.Controls.Add(Me.pnlColumnheader)
        Me.Panel1.Controls.Add(Me.lblTotalAmt)
        Me.Panel1.Controls.Add(Me.lblBatchTotal)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblCCNet)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtBatchNumber)
        Me.Panel1.Controls.Add(Me.rgvCrediCardBatch)
        Me.Panel1.Controls.Add(Me.btnADD)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtMemo)
        Me.Panel1.Controls.Add(Me.txtBatchAmt)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cboBatchType)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(12, 31)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 322)
        Me.Panel1.TabIndex = 0
        '
        'pnlColumnheader
        '
        Me.pnlColumnheader.Controls.Add(Me.Label12)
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
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(507, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 16)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Memo"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(134, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 16)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Batch No"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(381, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Net"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(249, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 16)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Amount"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Batch Type"
        '
        'lblTotalAmt
        '
        Me.lblTotalAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmt.Location = New System.Drawing.Point(590, 283)
        Me.lblTotalAmt.Name = "lblTotalAmt"
        Me.lblTotalAmt.Size = New System.Drawing.Size(132, 23)
        Me.lblTotalAmt.TabIndex = 21
        Me.lblTotalAmt.Text = "Total Amount"
        Me.lblTotalAmt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBatchTotal
        '
        Me.lblBatchTotal.AutoSize = True
        Me.lblBatchTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatchTotal.Location = New System.Drawing.Point(634, 252)
        Me.lblBatchTotal.Name = "lblBatchTotal"
        Me.lblBatchTotal.Size = New System.Drawing.Size(54, 20)
        Me.lblBatchTotal.TabIndex = 20
        Me.lblBatchTotal.Text = "$0.00"
        Me.lblBatchTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(401, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 16)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Net"
        '
        'lblCCNet
        '
        Me.lblCCNet.BackColor = System.Drawing.SystemColors.Control
        Me.lblCCNet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCCNet.Location = New System.Drawing.Point(378, 56)
        Me.lblCCNet.Name = "lblCCNet"
        Me.lblCCNet.Size = New System.Drawing.Size(94, 20)
        Me.lblCCNet.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(184, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 16)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Batch #"
        '
        'txtBatchNumber
        '
        Me.txtBatchNumber.Location = New System.Drawing.Point(183, 56)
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
        gcdBatchType.AllowGroup = False
        gcdBatchType.AllowResize = False
        gcdBatchType.AllowSort = False
        gcdBatchType.FieldAlias = "Batch"
        gcdBatchType.FieldName = "Batch"
        gcdBatchType.HeaderText = "Batch Type"
        gcdBatchType.UniqueName = "Btype"
        gcdBatchType.VisibleInColumnChooser = False
        gcdBatchType.Width = 100
        gcdbatchNo.AllowGroup = False
        gcdbatchNo.AllowResize = False
        gcdbatchNo.AllowSort = False
        gcdbatchNo.FieldAlias = "CCBatchNo"
        gcdbatchNo.FieldName = "CCBatchNo"
        gcdbatchNo.HeaderText = "Batch #"
        gcdbatchNo.UniqueName = "batchNo"
        gcdbatchNo.VisibleInColumnChooser = False
        gcdbatchNo.Width = 100
        gcdCCAmount.AllowGroup = False
        gcdCCAmount.AllowResize = False
        gcdCCAmount.AllowSort = False
        gcdCCAmount.DataType = GetType(Decimal)
        gcdCCAmount.FieldAlias = "CCBatchAmt"
        gcdCCAmount.FieldName = "CCBatchAmt"
        gcdCCAmount.FormatString = "{0:C}"
        gcdCCAmount.HeaderText = "Amount"
        gcdCCAmount.UniqueName = "CCAmtd"
        gcdCCAmount.VisibleInColumnChooser = False
        gcdCCAmount.Width = 150
        gcdccNet.AllowGroup = False
        gcdccNet.AllowResize = False
        gcdccNet.AllowSort = False
        gcdccNet.DataType = GetType(Decimal)
        gcdccNet.FieldAlias = "BatchNet"
        gcdccNet.FieldName = "BatchNet"
        gcdccNet.FormatString = "{0:C}"
        gcdccNet.HeaderText = "Net"
        gcdccNet.UniqueName = "ccNetd"
        gcdccNet.VisibleInColumnChooser = False
        gcdccNet.Width = 150
        gcdMemo.AllowGroup = False
        gcdMemo.AllowResize = False
        gcdMemo.AllowSort = False
        gcdMemo.FieldAlias = "column1"
        gcdMemo.FieldName = "batMemo"
        gcdMemo.HeaderText = "Memo"
        gcdMemo.UniqueName = "memo"
        gcdMemo.VisibleInColumnChooser = False
        gcdMemo.Width = 160
        GridViewTextBoxColumn1.AllowGroup = False
        GridViewTextBoxColumn1.AllowResize = False
        GridViewTextBoxColumn1.AllowSort = False
        GridViewTextBoxColumn1.FieldAlias = "Batchid"
        GridViewTextBoxColumn1.FieldName = "Batchid"
        GridViewTextBoxColumn1.HeaderText = "Batch"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.UniqueName = "Batch"
        GridViewTextBoxColumn1.VisibleInColumnChooser = False
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(gcdBatchType)
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(gcdbatchNo)
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(gcdCCAmount)
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(gcdccNet)
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(gcdMemo)
        Me.rgvCrediCardBatch.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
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
        Me.btnADD.Location = New System.Drawing.Point(643, 56)
        Me.btnADD.Name = "btnADD"
        Me.btnADD.Size = New System.Drawing.Size(79, 24)
        Me.btnADD.TabIndex = 4
        Me.btnADD.Text = "Add batch"
        Me.btnADD.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(527, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Memo"
        '
        'txtMemo
        '
        Me.txtMemo.Location = New System.Drawing.Point(481, 56)
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Size = New System.Drawing.Size(157, 20)
        Me.txtMemo.TabIndex = 3
        '
        'txtBatchAmt
        '
        Me.txtBatchAmt.Location = New System.Drawing.Point(256, 56)
        Me.txtBatchAmt.Name = "txtBatchAmt"
        Me.txtBatchAmt.Size = New System.Drawing.Size(108, 20)
        Me.txtBatchAmt.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(278, 31)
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
        Me.Label2.Size = New System.Drawing.Size(81, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Check Type"
        '
        'cboBatchType
        '
        Me.cboBatchType.FormattingEnabled = True
        Me.cboBatchType.Items.AddRange(New Object() {"All Secur Chex", "All E-Checks", "All Checks"})
        Me.cboBatchType.Location = New System.Drawing.Point(15, 56)
        Me.cboBatchType.Name = "cboBatchType"
        Me.cboBatchType.Size = New System.Drawing.Size(162, 21)
        Me.cboBatchType.TabIndex = 0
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
        Me.lblPayintype.Location = New System.Drawing.Point(8, 3)
        Me.lblPayintype.Name = "lblPayintype"
        Me.lblPayintype.Size = New System.Drawing.Size(338, 24)
        Me.lblPayintype.TabIndex = 12
        Me.lblPayintype.Text = "Enter e-Check/Secur Chex Amount"
        '
        'frmEcheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(789, 423)
        Me.Controls.Add(Me.btnfinish)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblPayintype)
        Me.Name = "frmEcheck"
        Me.Text = "E-Check "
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
    Friend WithEvents pnlColumnheader As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblTotalAmt As System.Windows.Forms.Label
    Friend WithEvents lblBatchTotal As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblCCNet As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBatchNumber As System.Windows.Forms.TextBox
    Friend WithEvents rgvCrediCardBatch As Telerik.WinControls.UI.RadGridView
    Friend WithEvents btnADD As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMemo As System.Windows.Forms.TextBox
    Friend WithEvents txtBatchAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboBatchType As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblPayintype As System.Windows.Forms.Label
End Class
