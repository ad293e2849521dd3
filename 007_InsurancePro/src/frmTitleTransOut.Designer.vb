<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTitleTransOut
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
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Me.btnfinish = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlColumnheader = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblTotAmt = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.rgvTitletransOut = New Telerik.WinControls.UI.RadGridView()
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
        CType(Me.rgvTitletransOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvTitletransOut.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnfinish
        '
        Me.btnfinish.Location = New System.Drawing.Point(655, 383)
        Me.btnfinish.Name = "btnfinish"
        Me.btnfinish.Size = New System.Drawing.Size(105, 35)
        Me.btnfinish.TabIndex = 5
        Me.btnfinish.Text = "Finish"
        Me.btnfinish.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(22, 383)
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
        Me.Panel1.Controls.Add(Me.pnlColumnheader)
        Me.Panel1.Controls.Add(Me.lblTotAmt)
        Me.Panel1.Controls.Add(Me.lblTotal)
        Me.Panel1.Controls.Add(Me.rgvTitletransOut)
        Me.Panel1.Controls.Add(Me.btnADD)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtTTMemo)
        Me.Panel1.Controls.Add(Me.txtAmount)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cboAccount)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(22, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(739, 322)
        Me.Panel1.TabIndex = 21
        '
        'pnlColumnheader
        '
        Me.pnlColumnheader.Controls.Add(Me.Label1)
        Me.pnlColumnheader.Controls.Add(Me.Label7)
        Me.pnlColumnheader.Controls.Add(Me.Label6)
        Me.pnlColumnheader.Location = New System.Drawing.Point(15, 88)
        Me.pnlColumnheader.Name = "pnlColumnheader"
        Me.pnlColumnheader.Size = New System.Drawing.Size(674, 28)
        Me.pnlColumnheader.TabIndex = 31
        Me.pnlColumnheader.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(417, 8)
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
        Me.lblTotAmt.Location = New System.Drawing.Point(544, 286)
        Me.lblTotAmt.Name = "lblTotAmt"
        Me.lblTotAmt.Size = New System.Drawing.Size(158, 25)
        Me.lblTotAmt.TabIndex = 21
        Me.lblTotAmt.Text = "Total Amount"
        Me.lblTotAmt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(540, 249)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(156, 37)
        Me.lblTotal.TabIndex = 20
        Me.lblTotal.Text = "$0.00"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rgvTitletransOut
        '
        Me.rgvTitletransOut.BackColor = System.Drawing.Color.White
        Me.rgvTitletransOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvTitletransOut.EnableHotTracking = False
        Me.rgvTitletransOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rgvTitletransOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvTitletransOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvTitletransOut.Location = New System.Drawing.Point(15, 118)
        '
        '
        '
        Me.rgvTitletransOut.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvTitletransOut.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvTitletransOut.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvTitletransOut.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvTitletransOut.MasterGridViewTemplate.AllowColumnResize = False
        Me.rgvTitletransOut.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvTitletransOut.MasterGridViewTemplate.AllowNaturalSort = False
        Me.rgvTitletransOut.MasterGridViewTemplate.AllowRowResize = False
        GridViewTextBoxColumn1.AllowGroup = False
        GridViewTextBoxColumn1.AllowResize = False
        GridViewTextBoxColumn1.AllowSort = False
        GridViewTextBoxColumn1.FieldAlias = "itemid"
        GridViewTextBoxColumn1.FieldName = "itemid"
        GridViewTextBoxColumn1.HeaderText = "itemid"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.UniqueName = "ItmID"
        GridViewTextBoxColumn1.VisibleInColumnChooser = False
        GridViewTextBoxColumn2.AllowGroup = False
        GridViewTextBoxColumn2.AllowResize = False
        GridViewTextBoxColumn2.AllowSort = False
        GridViewTextBoxColumn2.FieldAlias = "accountname"
        GridViewTextBoxColumn2.FieldName = "accountname"
        GridViewTextBoxColumn2.HeaderText = "Account"
        GridViewTextBoxColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn2.UniqueName = "acctName"
        GridViewTextBoxColumn2.VisibleInColumnChooser = False
        GridViewTextBoxColumn2.Width = 200
        GridViewDecimalColumn1.AllowGroup = False
        GridViewDecimalColumn1.AllowResize = False
        GridViewDecimalColumn1.AllowSort = False
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "transAmount"
        GridViewDecimalColumn1.FieldName = "transAmount"
        GridViewDecimalColumn1.FormatString = "{0:C}"
        GridViewDecimalColumn1.HeaderText = "Amount"
        GridViewDecimalColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewDecimalColumn1.UniqueName = "transAmt"
        GridViewDecimalColumn1.VisibleInColumnChooser = False
        GridViewDecimalColumn1.Width = 150
        GridViewTextBoxColumn3.AllowGroup = False
        GridViewTextBoxColumn3.AllowResize = False
        GridViewTextBoxColumn3.AllowSort = False
        GridViewTextBoxColumn3.FieldAlias = "Memo"
        GridViewTextBoxColumn3.FieldName = "Memo"
        GridViewTextBoxColumn3.HeaderText = "Memo"
        GridViewTextBoxColumn3.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn3.UniqueName = "transMemo"
        GridViewTextBoxColumn3.VisibleInColumnChooser = False
        GridViewTextBoxColumn3.Width = 275
        Me.rgvTitletransOut.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvTitletransOut.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvTitletransOut.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvTitletransOut.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvTitletransOut.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvTitletransOut.MasterGridViewTemplate.EnableSorting = False
        Me.rgvTitletransOut.MasterGridViewTemplate.ShowColumnHeaders = False
        Me.rgvTitletransOut.MasterGridViewTemplate.ShowFilteringRow = False
        Me.rgvTitletransOut.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvTitletransOut.Name = "rgvTitletransOut"
        Me.rgvTitletransOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvTitletransOut.SelectionMode = Telerik.WinControls.UI.GridViewSelectionMode.FullRowSelect
        Me.rgvTitletransOut.ShowGroupPanel = False
        Me.rgvTitletransOut.Size = New System.Drawing.Size(674, 95)
        Me.rgvTitletransOut.TabIndex = 4
        Me.rgvTitletransOut.Text = "radGridViewPreview"
        '
        'btnADD
        '
        Me.btnADD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnADD.Location = New System.Drawing.Point(579, 54)
        Me.btnADD.Name = "btnADD"
        Me.btnADD.Size = New System.Drawing.Size(111, 24)
        Me.btnADD.TabIndex = 3
        Me.btnADD.Text = "Add pay-out"
        Me.btnADD.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(342, 37)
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
        Me.txtTTMemo.Size = New System.Drawing.Size(230, 22)
        Me.txtTTMemo.TabIndex = 2
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(179, 56)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(143, 22)
        Me.txtAmount.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(180, 31)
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
        Me.cboAccount.Size = New System.Drawing.Size(143, 24)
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
        Me.lblPayintype.Location = New System.Drawing.Point(20, 17)
        Me.lblPayintype.Name = "lblPayintype"
        Me.lblPayintype.Size = New System.Drawing.Size(339, 24)
        Me.lblPayintype.TabIndex = 20
        Me.lblPayintype.Text = "Enter local Customer account sales"
        '
        'frmTitleTransOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(775, 423)
        Me.Controls.Add(Me.btnfinish)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblPayintype)
        Me.Name = "frmTitleTransOut"
        Me.Text = "Title Transfers Paid Out"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlColumnheader.ResumeLayout(False)
        Me.pnlColumnheader.PerformLayout()
        CType(Me.rgvTitletransOut.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvTitletransOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnfinish As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents pnlColumnheader As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lblTotAmt As Label
    Friend WithEvents lblTotal As Label
    Friend WithEvents rgvTitletransOut As Telerik.WinControls.UI.RadGridView
    Friend WithEvents btnADD As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents txtTTMemo As TextBox
    Friend WithEvents txtAmount As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cboAccount As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents lblPayintype As Label
End Class
