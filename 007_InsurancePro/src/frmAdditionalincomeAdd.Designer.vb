<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdditionalincomeAdd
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
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Me.btnfinish = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblTotAmt = New System.Windows.Forms.Label()
        Me.pnlColumnheader = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rgvAdditionalIncomeEntries = New Telerik.WinControls.UI.RadGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnADD = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCommMemo = New System.Windows.Forms.TextBox()
        Me.txtCheckAmt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboCompanies = New System.Windows.Forms.ComboBox()
        Me.lblPayintype = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.pnlColumnheader.SuspendLayout()
        CType(Me.rgvAdditionalIncomeEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnfinish
        '
        Me.btnfinish.Location = New System.Drawing.Point(693, 383)
        Me.btnfinish.Name = "btnfinish"
        Me.btnfinish.Size = New System.Drawing.Size(105, 35)
        Me.btnfinish.TabIndex = 5
        Me.btnfinish.Text = "Finish"
        Me.btnfinish.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(12, 388)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(105, 35)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblTotal)
        Me.Panel1.Controls.Add(Me.lblTotAmt)
        Me.Panel1.Controls.Add(Me.pnlColumnheader)
        Me.Panel1.Controls.Add(Me.rgvAdditionalIncomeEntries)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.btnADD)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtCommMemo)
        Me.Panel1.Controls.Add(Me.txtCheckAmt)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cboCompanies)
        Me.Panel1.Location = New System.Drawing.Point(4, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(794, 327)
        Me.Panel1.TabIndex = 9
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(659, 258)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(94, 33)
        Me.lblTotal.TabIndex = 32
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotAmt
        '
        Me.lblTotAmt.AutoSize = True
        Me.lblTotAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotAmt.Location = New System.Drawing.Point(648, 301)
        Me.lblTotAmt.Name = "lblTotAmt"
        Me.lblTotAmt.Size = New System.Drawing.Size(103, 16)
        Me.lblTotAmt.TabIndex = 31
        Me.lblTotAmt.Text = " Total Amount"
        '
        'pnlColumnheader
        '
        Me.pnlColumnheader.Controls.Add(Me.Label8)
        Me.pnlColumnheader.Controls.Add(Me.Label7)
        Me.pnlColumnheader.Controls.Add(Me.Label6)
        Me.pnlColumnheader.Location = New System.Drawing.Point(15, 87)
        Me.pnlColumnheader.Name = "pnlColumnheader"
        Me.pnlColumnheader.Size = New System.Drawing.Size(762, 28)
        Me.pnlColumnheader.TabIndex = 30
        Me.pnlColumnheader.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(448, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Memo"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(198, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Amount"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Income Source"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rgvAdditionalIncomeEntries
        '
        Me.rgvAdditionalIncomeEntries.BackColor = System.Drawing.Color.White
        Me.rgvAdditionalIncomeEntries.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvAdditionalIncomeEntries.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rgvAdditionalIncomeEntries.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvAdditionalIncomeEntries.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvAdditionalIncomeEntries.Location = New System.Drawing.Point(17, 117)
        '
        '
        '
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.AllowColumnChooser = False
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.AllowColumnHeaderContextMenu = False
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.AllowColumnReorder = False
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.AllowColumnResize = False
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.AllowDragToGroup = False
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.AllowNaturalSort = False
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.AllowRowResize = False
        GridViewTextBoxColumn1.AllowGroup = False
        GridViewTextBoxColumn1.AllowResize = False
        GridViewTextBoxColumn1.AllowSort = False
        GridViewTextBoxColumn1.FieldAlias = "id"
        GridViewTextBoxColumn1.FieldName = "id"
        GridViewTextBoxColumn1.HeaderText = "itemid"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.UniqueName = "itemid"
        GridViewTextBoxColumn1.VisibleInColumnChooser = False
        GridViewTextBoxColumn2.FieldAlias = "Companyid"
        GridViewTextBoxColumn2.FieldName = "Companyid"
        GridViewTextBoxColumn2.HeaderText = "comid"
        GridViewTextBoxColumn2.IsVisible = False
        GridViewTextBoxColumn2.UniqueName = "comid"
        GridViewTextBoxColumn3.AllowGroup = False
        GridViewTextBoxColumn3.AllowResize = False
        GridViewTextBoxColumn3.AllowSort = False
        GridViewTextBoxColumn3.FieldAlias = "CompanyName"
        GridViewTextBoxColumn3.FieldName = "CompanyName"
        GridViewTextBoxColumn3.HeaderText = "Income Source"
        GridViewTextBoxColumn3.UniqueName = "CompName"
        GridViewTextBoxColumn3.VisibleInColumnChooser = False
        GridViewTextBoxColumn3.Width = 150
        GridViewDecimalColumn1.AllowGroup = False
        GridViewDecimalColumn1.AllowResize = False
        GridViewDecimalColumn1.AllowSort = False
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "CheckAmt"
        GridViewDecimalColumn1.FieldName = "CheckAmt"
        GridViewDecimalColumn1.FormatString = "{0:C}"
        GridViewDecimalColumn1.HeaderText = "Amount"
        GridViewDecimalColumn1.UniqueName = "commAmt"
        GridViewDecimalColumn1.VisibleInColumnChooser = False
        GridViewDecimalColumn1.Width = 150
        GridViewTextBoxColumn4.AllowGroup = False
        GridViewTextBoxColumn4.AllowResize = False
        GridViewTextBoxColumn4.AllowSort = False
        GridViewTextBoxColumn4.FieldAlias = "Memo"
        GridViewTextBoxColumn4.FieldName = "Memo"
        GridViewTextBoxColumn4.HeaderText = "Memo"
        GridViewTextBoxColumn4.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewTextBoxColumn4.UniqueName = "notes"
        GridViewTextBoxColumn4.VisibleInColumnChooser = False
        GridViewTextBoxColumn4.Width = 410
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.EnableSorting = False
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.ShowColumnHeaders = False
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.ShowFilteringRow = False
        Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvAdditionalIncomeEntries.Name = "rgvAdditionalIncomeEntries"
        Me.rgvAdditionalIncomeEntries.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvAdditionalIncomeEntries.Size = New System.Drawing.Size(760, 126)
        Me.rgvAdditionalIncomeEntries.TabIndex = 4
        Me.rgvAdditionalIncomeEntries.Text = "radGridViewPreview"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(229, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(398, 34)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "No entries made for this day report"
        Me.Label5.Visible = False
        '
        'btnADD
        '
        Me.btnADD.Location = New System.Drawing.Point(698, 51)
        Me.btnADD.Name = "btnADD"
        Me.btnADD.Size = New System.Drawing.Size(79, 29)
        Me.btnADD.TabIndex = 3
        Me.btnADD.Text = "Add income"
        Me.btnADD.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(452, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Memo"
        '
        'txtCommMemo
        '
        Me.txtCommMemo.Location = New System.Drawing.Point(455, 56)
        Me.txtCommMemo.Name = "txtCommMemo"
        Me.txtCommMemo.Size = New System.Drawing.Size(221, 20)
        Me.txtCommMemo.TabIndex = 2
        '
        'txtCheckAmt
        '
        Me.txtCheckAmt.Location = New System.Drawing.Point(307, 56)
        Me.txtCheckAmt.Name = "txtCheckAmt"
        Me.txtCheckAmt.Size = New System.Drawing.Size(142, 20)
        Me.txtCheckAmt.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(307, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Amount"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Income Source"
        '
        'cboCompanies
        '
        Me.cboCompanies.FormattingEnabled = True
        Me.cboCompanies.Location = New System.Drawing.Point(15, 56)
        Me.cboCompanies.Name = "cboCompanies"
        Me.cboCompanies.Size = New System.Drawing.Size(286, 21)
        Me.cboCompanies.TabIndex = 0
        '
        'lblPayintype
        '
        Me.lblPayintype.AutoSize = True
        Me.lblPayintype.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayintype.Location = New System.Drawing.Point(6, 5)
        Me.lblPayintype.Name = "lblPayintype"
        Me.lblPayintype.Size = New System.Drawing.Size(358, 24)
        Me.lblPayintype.TabIndex = 8
        Me.lblPayintype.Text = "Enter income from additional sources"
        '
        'frmAdditionalincomeAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(816, 430)
        Me.Controls.Add(Me.btnfinish)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblPayintype)
        Me.Name = "frmAdditionalincomeAdd"
        Me.Text = "frmAdditionalincomeAdd"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlColumnheader.ResumeLayout(False)
        Me.pnlColumnheader.PerformLayout()
        CType(Me.rgvAdditionalIncomeEntries.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvAdditionalIncomeEntries, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnfinish As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rgvAdditionalIncomeEntries As Telerik.WinControls.UI.RadGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnADD As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCommMemo As System.Windows.Forms.TextBox
    Friend WithEvents txtCheckAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboCompanies As System.Windows.Forms.ComboBox
    Friend WithEvents lblPayintype As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblTotAmt As System.Windows.Forms.Label
    Friend WithEvents pnlColumnheader As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
