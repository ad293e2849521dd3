<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfiguration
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Integration")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Companies")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Locations", 3, 3)
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Agents")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Banks")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguration))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.tvNavigation = New System.Windows.Forms.TreeView()
        Me.ilNavigation = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlBKPropGrid = New System.Windows.Forms.Panel()
        Me.splitBKPropGrid = New System.Windows.Forms.SplitContainer()
        Me.dgvPropGrid = New System.Windows.Forms.DataGridView()
        Me.PropertyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtPropGridHelp = New System.Windows.Forms.TextBox()
        Me.pnlPropertyGrid = New System.Windows.Forms.Panel()
        Me.pgSettings = New System.Windows.Forms.PropertyGrid()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.pnlBKPropGrid.SuspendLayout()
        CType(Me.splitBKPropGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitBKPropGrid.Panel1.SuspendLayout()
        Me.splitBKPropGrid.Panel2.SuspendLayout()
        Me.splitBKPropGrid.SuspendLayout()
        CType(Me.dgvPropGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPropertyGrid.SuspendLayout()
        Me.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnSave)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnCancel)
        Me.SplitContainer1.Size = New System.Drawing.Size(566, 460)
        Me.SplitContainer1.SplitterDistance = 411
        Me.SplitContainer1.SplitterWidth = 6
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.tvNavigation)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.pnlPropertyGrid)
        Me.SplitContainer2.Panel2.Controls.Add(Me.pnlBKPropGrid)
        Me.SplitContainer2.Size = New System.Drawing.Size(566, 411)
        Me.SplitContainer2.SplitterDistance = 151
        Me.SplitContainer2.SplitterWidth = 6
        Me.SplitContainer2.TabIndex = 0
        '
        'tvNavigation
        '
        Me.tvNavigation.BackColor = System.Drawing.Color.White
        Me.tvNavigation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvNavigation.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvNavigation.ForeColor = System.Drawing.Color.Black
        Me.tvNavigation.ImageIndex = 0
        Me.tvNavigation.ImageList = Me.ilNavigation
        Me.tvNavigation.ItemHeight = 65
        Me.tvNavigation.Location = New System.Drawing.Point(0, 0)
        Me.tvNavigation.Name = "tvNavigation"
        TreeNode1.ImageKey = "applications32x32.png"
        TreeNode1.Name = "nodeGeneral"
        TreeNode1.SelectedImageKey = "applications32x32.png"
        TreeNode1.Text = "General"
        TreeNode2.ImageKey = "LeftRightArrows.png"
        TreeNode2.Name = "nodeIntegration"
        TreeNode2.SelectedImageKey = "LeftRightArrows.png"
        TreeNode2.Text = "Integration"
        TreeNode3.Name = "nodeCompanies"
        TreeNode3.Text = "Companies"
        TreeNode4.ImageIndex = 3
        TreeNode4.Name = "nodeLocations"
        TreeNode4.SelectedImageIndex = 3
        TreeNode4.Text = "Locations"
        TreeNode5.ImageKey = "user_green.png"
        TreeNode5.Name = "nodeAgents"
        TreeNode5.SelectedImageKey = "user_green.png"
        TreeNode5.Text = "Agents"
        TreeNode6.ImageKey = "Bank.ico"
        TreeNode6.Name = "nodeBanks"
        TreeNode6.SelectedImageKey = "Bank.ico"
        TreeNode6.Text = "Banks"
        Me.tvNavigation.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6})
        Me.tvNavigation.SelectedImageIndex = 0
        Me.tvNavigation.ShowLines = False
        Me.tvNavigation.Size = New System.Drawing.Size(151, 411)
        Me.tvNavigation.TabIndex = 0
        '
        'ilNavigation
        '
        Me.ilNavigation.ImageStream = CType(resources.GetObject("ilNavigation.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilNavigation.TransparentColor = System.Drawing.Color.Transparent
        Me.ilNavigation.Images.SetKeyName(0, "applications32x32.png")
        Me.ilNavigation.Images.SetKeyName(1, "LeftRightArrows.png")
        Me.ilNavigation.Images.SetKeyName(2, "user_green.png")
        Me.ilNavigation.Images.SetKeyName(3, "RedPin.png")
        Me.ilNavigation.Images.SetKeyName(4, "Bank.ico")
        '
        'pnlBKPropGrid
        '
        Me.pnlBKPropGrid.Controls.Add(Me.splitBKPropGrid)
        Me.pnlBKPropGrid.Location = New System.Drawing.Point(5000, 5000)
        Me.pnlBKPropGrid.Name = "pnlBKPropGrid"
        Me.pnlBKPropGrid.Size = New System.Drawing.Size(257, 173)
        Me.pnlBKPropGrid.TabIndex = 2
        '
        'splitBKPropGrid
        '
        Me.splitBKPropGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitBKPropGrid.Location = New System.Drawing.Point(0, 0)
        Me.splitBKPropGrid.Name = "splitBKPropGrid"
        Me.splitBKPropGrid.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitBKPropGrid.Panel1
        '
        Me.splitBKPropGrid.Panel1.Controls.Add(Me.dgvPropGrid)
        '
        'splitBKPropGrid.Panel2
        '
        Me.splitBKPropGrid.Panel2.Controls.Add(Me.txtPropGridHelp)
        Me.splitBKPropGrid.Size = New System.Drawing.Size(257, 173)
        Me.splitBKPropGrid.SplitterDistance = 117
        Me.splitBKPropGrid.SplitterWidth = 6
        Me.splitBKPropGrid.TabIndex = 0
        '
        'dgvPropGrid
        '
        Me.dgvPropGrid.AllowUserToAddRows = False
        Me.dgvPropGrid.AllowUserToDeleteRows = False
        Me.dgvPropGrid.AllowUserToResizeRows = False
        Me.dgvPropGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPropGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PropertyName})
        Me.dgvPropGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPropGrid.Location = New System.Drawing.Point(0, 0)
        Me.dgvPropGrid.Name = "dgvPropGrid"
        Me.dgvPropGrid.ReadOnly = True
        Me.dgvPropGrid.Size = New System.Drawing.Size(257, 117)
        Me.dgvPropGrid.TabIndex = 0
        '
        'PropertyName
        '
        Me.PropertyName.HeaderText = "Name"
        Me.PropertyName.Name = "PropertyName"
        Me.PropertyName.ReadOnly = True
        '
        'txtPropGridHelp
        '
        Me.txtPropGridHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPropGridHelp.Location = New System.Drawing.Point(0, 0)
        Me.txtPropGridHelp.Multiline = True
        Me.txtPropGridHelp.Name = "txtPropGridHelp"
        Me.txtPropGridHelp.ReadOnly = True
        Me.txtPropGridHelp.Size = New System.Drawing.Size(257, 50)
        Me.txtPropGridHelp.TabIndex = 0
        '
        'pnlPropertyGrid
        '
        Me.pnlPropertyGrid.Controls.Add(Me.pgSettings)
        Me.pnlPropertyGrid.Location = New System.Drawing.Point(5000, 5000)
        Me.pnlPropertyGrid.Name = "pnlPropertyGrid"
        Me.pnlPropertyGrid.Size = New System.Drawing.Size(273, 213)
        Me.pnlPropertyGrid.TabIndex = 1
        '
        'pgSettings
        '
        Me.pgSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pgSettings.Location = New System.Drawing.Point(0, 0)
        Me.pgSettings.Name = "pgSettings"
        Me.pgSettings.Size = New System.Drawing.Size(273, 213)
        Me.pgSettings.TabIndex = 0
        Me.pgSettings.ToolbarVisible = False
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(403, 5)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 32)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(484, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 32)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(566, 460)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmConfiguration"
        Me.Text = "InsurancePro Configuration"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.pnlBKPropGrid.ResumeLayout(False)
        Me.splitBKPropGrid.Panel1.ResumeLayout(False)
        Me.splitBKPropGrid.Panel2.ResumeLayout(False)
        Me.splitBKPropGrid.Panel2.PerformLayout()
        CType(Me.splitBKPropGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitBKPropGrid.ResumeLayout(False)
        CType(Me.dgvPropGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPropertyGrid.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents tvNavigation As System.Windows.Forms.TreeView
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pgSettings As System.Windows.Forms.PropertyGrid
    Friend WithEvents pnlPropertyGrid As System.Windows.Forms.Panel
    Friend WithEvents ilNavigation As System.Windows.Forms.ImageList
    Friend WithEvents pnlBKPropGrid As System.Windows.Forms.Panel
    Friend WithEvents splitBKPropGrid As System.Windows.Forms.SplitContainer
    Friend WithEvents txtPropGridHelp As System.Windows.Forms.TextBox
    Friend WithEvents dgvPropGrid As System.Windows.Forms.DataGridView
    Friend WithEvents PropertyName As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
