<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTitleTransIn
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
        Dim GridViewTextBoxColumn22 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn23 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn4 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn24 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Me.btnfinish = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlColumnheader = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblTotAmt = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.rgvTitletransIn = New Telerik.WinControls.UI.RadGridView()
        Me.btnADD = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTTMemo = New System.Windows.Forms.TextBox()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboAccount = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblPayintype = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.pnlColumnheader.SuspendLayout()
        CType(Me.rgvTitletransIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvTitletransIn.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnfinish
        '
        Me.btnfinish.Location = New System.Drawing.Point(701, 376)
        Me.btnfinish.Name = "btnfinish"
        Me.btnfinish.Size = New System.Drawing.Size(105, 35)
        Me.btnfinish.TabIndex = 19
        Me.btnfinish.Text = "Finish"
        Me.btnfinish.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(12, 376)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(105, 35)
        Me.btnClose.TabIndex = 18
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.pnlColumnheader)
        Me.Panel1.Controls.Add(Me.lblTotAmt)
        Me.Panel1.Controls.Add(Me.lblTotal)
        Me.Panel1.Controls.Add(Me.rgvTitletransIn)
        Me.Panel1.Controls.Add(Me.btnADD)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtTTMemo)
        Me.Panel1.Controls.Add(Me.txtAmount)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cboAccount)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(13, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(793, 322)
        Me.Panel1.TabIndex = 17
        '
        'pnlColumnheader
        '
        Me.pnlColumnheader.Controls.Add(Me.Label1)
        Me.pnlColumnheader.Controls.Add(Me.Label7)
        Me.pnlColumnheader.Controls.Add(Me.Label6)
        Me.pnlColumnheader.Location = New System.Drawing.Point(15, 88)
        Me.pnlColumnheader.Name = "pnlColumnheader"
        Me.pnlColumnheader.Size = New System.Drawing.Size(741, 28)
        Me.pnlColumnheader.TabIndex = 31
        Me.pnlColumnheader.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(431, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Memo"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(184, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Amount"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Account"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotAmt
        '
        Me.lblTotAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotAmt.Location = New System.Drawing.Point(623, 297)
        Me.lblTotAmt.Name = "lblTotAmt"
        Me.lblTotAmt.Size = New System.Drawing.Size(131, 23)
        Me.lblTotAmt.TabIndex = 21
        Me.lblTotAmt.Text = "Total Amount"
        Me.lblTotAmt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(612, 249)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(140, 35)
        Me.lblTotal.TabIndex = 20
        Me.lblTotal.Text = "$0.00"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rgvTitletransIn
        '
        Me.rgvTitletransIn.BackColor = System.Drawing.Color.White
        Me.rgvTitletransIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvTitletransIn.EnableHotTracking = False
        Me.rgvTitletransIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rgvTitletransIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvTitletransIn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvTitletransIn.Location = New System.Drawing.Point(15, 116)
        '
        '
        '
        Me.rgvTitletransIn.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvTitletransIn.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvTitletransIn.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvTitletransIn.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvTitletransIn.MasterGridViewTemplate.AllowColumnResize = False
        Me.rgvTitletransIn.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvTitletransIn.MasterGridViewTemplate.AllowNaturalSort = False
        Me.rgvTitletransIn.MasterGridViewTemplate.AllowRowResize = False
        GridViewTextBoxColumn22.AllowGroup = False
        GridViewTextBoxColumn22.AllowResize = False
        GridViewTextBoxColumn22.AllowSort = False
        GridViewTextBoxColumn22.FieldAlias = "itemid"
        GridViewTextBoxColumn22.FieldName = "itemid"
        GridViewTextBoxColumn22.HeaderText = "itemid"
        GridViewTextBoxColumn22.IsVisible = False
        GridViewTextBoxColumn22.UniqueName = "ItmID"
        GridViewTextBoxColumn22.VisibleInColumnChooser = False
        GridViewTextBoxColumn23.AllowGroup = False
        GridViewTextBoxColumn23.AllowResize = False
        GridViewTextBoxColumn23.AllowSort = False
        GridViewTextBoxColumn23.FieldAlias = "accountname"
        GridViewTextBoxColumn23.FieldName = "accountname"
        GridViewTextBoxColumn23.HeaderText = "Account"
        GridViewTextBoxColumn23.UniqueName = "acctName"
        GridViewTextBoxColumn23.VisibleInColumnChooser = False
        GridViewTextBoxColumn23.Width = 200
        GridViewDecimalColumn4.AllowGroup = False
        GridViewDecimalColumn4.AllowResize = False
        GridViewDecimalColumn4.AllowSort = False
        GridViewDecimalColumn4.DataType = GetType(Decimal)
        GridViewDecimalColumn4.FieldAlias = "transAmount"
        GridViewDecimalColumn4.FieldName = "transAmount"
        GridViewDecimalColumn4.FormatString = "{0:C}"
        GridViewDecimalColumn4.HeaderText = "Amount"
        GridViewDecimalColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn4.UniqueName = "transAmt"
        GridViewDecimalColumn4.VisibleInColumnChooser = False
        GridViewDecimalColumn4.Width = 150
        GridViewTextBoxColumn24.AllowGroup = False
        GridViewTextBoxColumn24.AllowResize = False
        GridViewTextBoxColumn24.AllowSort = False
        GridViewTextBoxColumn24.FieldAlias = "Memo"
        GridViewTextBoxColumn24.FieldName = "Memo"
        GridViewTextBoxColumn24.HeaderText = "Memo"
        GridViewTextBoxColumn24.UniqueName = "transMemo"
        GridViewTextBoxColumn24.VisibleInColumnChooser = False
        GridViewTextBoxColumn24.Width = 340
        Me.rgvTitletransIn.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn22)
        Me.rgvTitletransIn.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn23)
        Me.rgvTitletransIn.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn4)
        Me.rgvTitletransIn.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn24)
        Me.rgvTitletransIn.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvTitletransIn.MasterGridViewTemplate.EnableSorting = False
        Me.rgvTitletransIn.MasterGridViewTemplate.ShowColumnHeaders = False
        Me.rgvTitletransIn.MasterGridViewTemplate.ShowFilteringRow = False
        Me.rgvTitletransIn.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvTitletransIn.Name = "rgvTitletransIn"
        Me.rgvTitletransIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvTitletransIn.SelectionMode = Telerik.WinControls.UI.GridViewSelectionMode.FullRowSelect
        Me.rgvTitletransIn.ShowGroupPanel = False
        Me.rgvTitletransIn.Size = New System.Drawing.Size(741, 95)
        Me.rgvTitletransIn.TabIndex = 15
        Me.rgvTitletransIn.Text = "radGridViewPreview"
        '
        'btnADD
        '
        Me.btnADD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnADD.Location = New System.Drawing.Point(653, 54)
        Me.btnADD.Name = "btnADD"
        Me.btnADD.Size = New System.Drawing.Size(95, 24)
        Me.btnADD.TabIndex = 10
        Me.btnADD.Text = "Add pay-in"
        Me.btnADD.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(446, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Memo"
        '
        'txtTTMemo
        '
        Me.txtTTMemo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTTMemo.Location = New System.Drawing.Point(344, 56)
        Me.txtTTMemo.Name = "txtTTMemo"
        Me.txtTTMemo.Size = New System.Drawing.Size(259, 22)
        Me.txtTTMemo.TabIndex = 9
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(182, 56)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(143, 22)
        Me.txtAmount.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(199, 31)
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
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Account"
        '
        'cboAccount
        '
        Me.cboAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAccount.FormattingEnabled = True
        Me.cboAccount.Items.AddRange(New Object() {"Title Transfer"})
        Me.cboAccount.Location = New System.Drawing.Point(15, 56)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Size = New System.Drawing.Size(151, 24)
        Me.cboAccount.TabIndex = 0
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
        Me.lblPayintype.Location = New System.Drawing.Point(12, 11)
        Me.lblPayintype.Name = "lblPayintype"
        Me.lblPayintype.Size = New System.Drawing.Size(391, 24)
        Me.lblPayintype.TabIndex = 16
        Me.lblPayintype.Text = "Enter local Customer account collections"
        '
        'frmTitleTransIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(824, 423)
        Me.Controls.Add(Me.btnfinish)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblPayintype)
        Me.Name = "frmTitleTransIn"
        Me.Text = "Title Transfer Sold"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlColumnheader.ResumeLayout(False)
        Me.pnlColumnheader.PerformLayout()
        CType(Me.rgvTitletransIn.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvTitletransIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnfinish As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTotAmt As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents rgvTitletransIn As Telerik.WinControls.UI.RadGridView
    Friend WithEvents btnADD As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTTMemo As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboAccount As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblPayintype As System.Windows.Forms.Label
    Friend WithEvents pnlColumnheader As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
