<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCurrentLogins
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
        Dim GridViewDecimalColumn1 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewDateTimeColumn1 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDecimalColumn2 As Telerik.WinControls.UI.GridViewDecimalColumn = New Telerik.WinControls.UI.GridViewDecimalColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewDateTimeColumn2 As Telerik.WinControls.UI.GridViewDateTimeColumn = New Telerik.WinControls.UI.GridViewDateTimeColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewCheckBoxColumn1 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewCheckBoxColumn2 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCurrentLogins))
        Me.rgvLogins = New Telerik.WinControls.UI.RadGridView()
        Me.pnlLoading = New System.Windows.Forms.Panel()
        Me.picLoading = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        CType(Me.rgvLogins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvLogins.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rgvLogins.SuspendLayout()
        Me.pnlLoading.SuspendLayout()
        CType(Me.picLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'rgvLogins
        '
        Me.rgvLogins.Controls.Add(Me.pnlLoading)
        Me.rgvLogins.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgvLogins.Location = New System.Drawing.Point(0, 0)
        '
        'rgvLogins.MasterGridViewTemplate
        '
        Me.rgvLogins.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvLogins.MasterGridViewTemplate.AllowDeleteRow = False
        Me.rgvLogins.MasterGridViewTemplate.AllowEditRow = False
        GridViewDecimalColumn1.DataType = GetType(Decimal)
        GridViewDecimalColumn1.FieldAlias = "ID"
        GridViewDecimalColumn1.FieldName = "ID"
        GridViewDecimalColumn1.HeaderText = "ID"
        GridViewDecimalColumn1.IsVisible = False
        GridViewDecimalColumn1.UniqueName = "ID"
        GridViewDateTimeColumn1.DataType = GetType(Date)
        GridViewDateTimeColumn1.FieldAlias = "InitialLoginTime"
        GridViewDateTimeColumn1.FieldName = "InitialLoginTime"
        GridViewDateTimeColumn1.HeaderText = "Login Time"
        GridViewDateTimeColumn1.UniqueName = "InitialLoginTime"
        GridViewDateTimeColumn1.Width = 150
        GridViewTextBoxColumn1.FieldAlias = "IPLogin"
        GridViewTextBoxColumn1.FieldName = "IPLogin"
        GridViewTextBoxColumn1.HeaderText = "InsurancePro Login"
        GridViewTextBoxColumn1.UniqueName = "IPLogin"
        GridViewTextBoxColumn1.Width = 120
        GridViewTextBoxColumn2.FieldAlias = "IPLoginLocation"
        GridViewTextBoxColumn2.FieldName = "IPLoginLocation"
        GridViewTextBoxColumn2.HeaderText = "Location"
        GridViewTextBoxColumn2.UniqueName = "IPLoginLocation"
        GridViewTextBoxColumn2.Width = 200
        GridViewDecimalColumn2.DataType = GetType(Decimal)
        GridViewDecimalColumn2.FieldAlias = "IPLoginLocationID"
        GridViewDecimalColumn2.FieldName = "IPLoginLocationID"
        GridViewDecimalColumn2.HeaderText = "LocationID"
        GridViewDecimalColumn2.IsVisible = False
        GridViewDecimalColumn2.UniqueName = "IPLoginLocationID"
        GridViewTextBoxColumn3.FieldAlias = "OSLogin"
        GridViewTextBoxColumn3.FieldName = "OSLogin"
        GridViewTextBoxColumn3.HeaderText = "OS Login"
        GridViewTextBoxColumn3.UniqueName = "OSLogin"
        GridViewTextBoxColumn3.Width = 120
        GridViewTextBoxColumn4.FieldAlias = "ComputerName"
        GridViewTextBoxColumn4.FieldName = "ComputerName"
        GridViewTextBoxColumn4.HeaderText = "Computer"
        GridViewTextBoxColumn4.UniqueName = "ComputerName"
        GridViewTextBoxColumn4.Width = 180
        GridViewDateTimeColumn2.DataType = GetType(Date)
        GridViewDateTimeColumn2.FieldName = "LastCheckinTime"
        GridViewDateTimeColumn2.HeaderText = "Last Checkin"
        GridViewDateTimeColumn2.IsVisible = False
        GridViewDateTimeColumn2.UniqueName = "LastCheckinTime"
        GridViewTextBoxColumn5.FieldName = "AgencyID"
        GridViewTextBoxColumn5.HeaderText = "Agency ID"
        GridViewTextBoxColumn5.IsVisible = False
        GridViewTextBoxColumn5.UniqueName = "AgencyID"
        GridViewTextBoxColumn6.FieldName = "UniqueID"
        GridViewTextBoxColumn6.HeaderText = "Unique ID"
        GridViewTextBoxColumn6.IsVisible = False
        GridViewTextBoxColumn6.UniqueName = "UniqueID"
        GridViewTextBoxColumn7.FieldAlias = "Killer"
        GridViewTextBoxColumn7.FieldName = "Killer"
        GridViewTextBoxColumn7.HeaderText = "Killer"
        GridViewTextBoxColumn7.IsVisible = False
        GridViewTextBoxColumn7.UniqueName = "Killer"
        GridViewCheckBoxColumn1.DataType = GetType(Boolean)
        GridViewCheckBoxColumn1.FieldName = "KillSwitch"
        GridViewCheckBoxColumn1.HeaderText = "Killed"
        GridViewCheckBoxColumn1.IsVisible = False
        GridViewCheckBoxColumn1.UniqueName = "KillSwitch"
        GridViewCheckBoxColumn2.DataType = GetType(Boolean)
        GridViewCheckBoxColumn2.FieldName = "Active"
        GridViewCheckBoxColumn2.HeaderText = "Active"
        GridViewCheckBoxColumn2.IsVisible = False
        GridViewCheckBoxColumn2.UniqueName = "Active"
        GridViewTextBoxColumn8.FieldName = "ErrorMessage"
        GridViewTextBoxColumn8.HeaderText = "Message"
        GridViewTextBoxColumn8.IsVisible = False
        GridViewTextBoxColumn8.UniqueName = "ErrorMessage"
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn1)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn1)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewDecimalColumn2)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewDateTimeColumn2)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn5)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn6)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn7)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewCheckBoxColumn1)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewCheckBoxColumn2)
        Me.rgvLogins.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn8)
        Me.rgvLogins.MasterGridViewTemplate.ShowRowHeaderColumn = False
        Me.rgvLogins.Name = "rgvLogins"
        Me.rgvLogins.ReadOnly = True
        Me.rgvLogins.Size = New System.Drawing.Size(834, 411)
        Me.rgvLogins.TabIndex = 0
        '
        'pnlLoading
        '
        Me.pnlLoading.Controls.Add(Me.picLoading)
        Me.pnlLoading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLoading.Location = New System.Drawing.Point(0, 0)
        Me.pnlLoading.Name = "pnlLoading"
        Me.pnlLoading.Size = New System.Drawing.Size(834, 411)
        Me.pnlLoading.TabIndex = 0
        '
        'picLoading
        '
        Me.picLoading.Image = My.Resources.Resources.Loading
        Me.picLoading.Location = New System.Drawing.Point(401, 189)
        Me.picLoading.Name = "picLoading"
        Me.picLoading.Size = New System.Drawing.Size(32, 32)
        Me.picLoading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLoading.TabIndex = 0
        Me.picLoading.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 0)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(834, 32)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 27)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.rgvLogins)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.StatusStrip1)
        Me.SplitContainer1.Size = New System.Drawing.Size(834, 444)
        Me.SplitContainer1.SplitterDistance = 411
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 1
        '
        'frmCurrentLogins
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 444)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCurrentLogins"
        Me.Text = "Current Logins"
        CType(Me.rgvLogins.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvLogins, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rgvLogins.ResumeLayout(False)
        Me.pnlLoading.ResumeLayout(False)
        CType(Me.picLoading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rgvLogins As Telerik.WinControls.UI.RadGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pnlLoading As System.Windows.Forms.Panel
    Friend WithEvents picLoading As System.Windows.Forms.PictureBox
End Class
