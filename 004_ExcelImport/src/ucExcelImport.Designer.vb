<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucExcelImport
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucExcelImport))
        Me.tabImport = New System.Windows.Forms.TabControl()
        Me.tabFile = New System.Windows.Forms.TabPage()
        Me.grpLocations = New System.Windows.Forms.GroupBox()
        Me.cmbLocation = New System.Windows.Forms.ComboBox()
        Me.grpFormat = New System.Windows.Forms.GroupBox()
        Me.dgvPreview = New System.Windows.Forms.DataGridView()
        Me.grpFile = New System.Windows.Forms.GroupBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.txtFile = New System.Windows.Forms.TextBox()
        Me.tabMapping = New System.Windows.Forms.TabPage()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.lblHelp = New System.Windows.Forms.Label()
        Me.dgvMapping = New System.Windows.Forms.DataGridView()
        Me.OpnExcel = New System.Windows.Forms.OpenFileDialog()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.dlgLoadTemplate = New System.Windows.Forms.OpenFileDialog()
        Me.dlgSaveFileTemplate = New System.Windows.Forms.SaveFileDialog()
        Me.lblNeedHelp = New System.Windows.Forms.LinkLabel()
        Me.colDbField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFileField = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colDefault = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tabImport.SuspendLayout
        Me.tabFile.SuspendLayout
        Me.grpLocations.SuspendLayout
        Me.grpFormat.SuspendLayout
        CType(Me.dgvPreview,System.ComponentModel.ISupportInitialize).BeginInit
        Me.grpFile.SuspendLayout
        Me.tabMapping.SuspendLayout
        CType(Me.dgvMapping,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'tabImport
        '
        Me.tabImport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
                    Or System.Windows.Forms.AnchorStyles.Bottom)  _
                    Or System.Windows.Forms.AnchorStyles.Left)  _
                    Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.tabImport.Controls.Add(Me.tabFile)
        Me.tabImport.Controls.Add(Me.tabMapping)
        Me.tabImport.Location = New System.Drawing.Point(0, 0)
        Me.tabImport.Name = "tabImport"
        Me.tabImport.SelectedIndex = 0
        Me.tabImport.Size = New System.Drawing.Size(620, 391)
        Me.tabImport.TabIndex = 0
        '
        'tabFile
        '
        Me.tabFile.Controls.Add(Me.grpLocations)
        Me.tabFile.Controls.Add(Me.grpFormat)
        Me.tabFile.Controls.Add(Me.grpFile)
        Me.tabFile.Location = New System.Drawing.Point(4, 22)
        Me.tabFile.Name = "tabFile"
        Me.tabFile.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFile.Size = New System.Drawing.Size(612, 365)
        Me.tabFile.TabIndex = 0
        Me.tabFile.Text = "Source File"
        Me.tabFile.UseVisualStyleBackColor = true
        '
        'grpLocations
        '
        Me.grpLocations.Controls.Add(Me.cmbLocation)
        Me.grpLocations.Location = New System.Drawing.Point(8, 63)
        Me.grpLocations.Name = "grpLocations"
        Me.grpLocations.Size = New System.Drawing.Size(597, 49)
        Me.grpLocations.TabIndex = 2
        Me.grpLocations.TabStop = false
        Me.grpLocations.Text = "Location to Import To"
        '
        'cmbLocation
        '
        Me.cmbLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLocation.FormattingEnabled = true
        Me.cmbLocation.Location = New System.Drawing.Point(11, 19)
        Me.cmbLocation.Name = "cmbLocation"
        Me.cmbLocation.Size = New System.Drawing.Size(580, 21)
        Me.cmbLocation.TabIndex = 0
        '
        'grpFormat
        '
        Me.grpFormat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
                    Or System.Windows.Forms.AnchorStyles.Bottom)  _
                    Or System.Windows.Forms.AnchorStyles.Left)  _
                    Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.grpFormat.Controls.Add(Me.dgvPreview)
        Me.grpFormat.Location = New System.Drawing.Point(9, 117)
        Me.grpFormat.Name = "grpFormat"
        Me.grpFormat.Size = New System.Drawing.Size(593, 241)
        Me.grpFormat.TabIndex = 1
        Me.grpFormat.TabStop = false
        Me.grpFormat.Text = "File Preview"
        '
        'dgvPreview
        '
        Me.dgvPreview.AllowUserToAddRows = false
        Me.dgvPreview.AllowUserToDeleteRows = false
        Me.dgvPreview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPreview.Location = New System.Drawing.Point(3, 16)
        Me.dgvPreview.Name = "dgvPreview"
        Me.dgvPreview.ReadOnly = true
        Me.dgvPreview.RowHeadersVisible = false
        Me.dgvPreview.Size = New System.Drawing.Size(587, 222)
        Me.dgvPreview.TabIndex = 0
        '
        'grpFile
        '
        Me.grpFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top  _
                    Or System.Windows.Forms.AnchorStyles.Left)  _
                    Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.grpFile.Controls.Add(Me.btnBrowse)
        Me.grpFile.Controls.Add(Me.txtFile)
        Me.grpFile.Location = New System.Drawing.Point(9, 9)
        Me.grpFile.Name = "grpFile"
        Me.grpFile.Size = New System.Drawing.Size(597, 49)
        Me.grpFile.TabIndex = 0
        Me.grpFile.TabStop = false
        Me.grpFile.Text = "File To Import"
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.Location = New System.Drawing.Point(516, 18)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = true
        '
        'txtFile
        '
        Me.txtFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top  _
                    Or System.Windows.Forms.AnchorStyles.Left)  _
                    Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtFile.Location = New System.Drawing.Point(10, 20)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(501, 20)
        Me.txtFile.TabIndex = 0
        '
        'tabMapping
        '
        Me.tabMapping.Controls.Add(Me.btnSave)
        Me.tabMapping.Controls.Add(Me.btnLoad)
        Me.tabMapping.Controls.Add(Me.lblHelp)
        Me.tabMapping.Controls.Add(Me.dgvMapping)
        Me.tabMapping.Location = New System.Drawing.Point(4, 22)
        Me.tabMapping.Name = "tabMapping"
        Me.tabMapping.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMapping.Size = New System.Drawing.Size(612, 365)
        Me.tabMapping.TabIndex = 1
        Me.tabMapping.Text = "Field Mapping"
        Me.tabMapping.UseVisualStyleBackColor = true
        '
        'btnSave
        '
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"),System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(524, 5)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "&Save"
        Me.ToolTip.SetToolTip(Me.btnSave, "Save current Field Mapping Template")
        Me.btnSave.UseVisualStyleBackColor = true
        '
        'btnLoad
        '
        Me.btnLoad.Image = CType(resources.GetObject("btnLoad.Image"),System.Drawing.Image)
        Me.btnLoad.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoad.Location = New System.Drawing.Point(442, 5)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(76, 23)
        Me.btnLoad.TabIndex = 3
        Me.btnLoad.Text = "&Load"
        Me.ToolTip.SetToolTip(Me.btnLoad, "Load a previously saved Template Mapping file Template")
        Me.btnLoad.UseVisualStyleBackColor = true
        '
        'lblHelp
        '
        Me.lblHelp.AutoSize = true
        Me.lblHelp.Location = New System.Drawing.Point(3, 10)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(408, 13)
        Me.lblHelp.TabIndex = 2
        Me.lblHelp.Text = "Use the following grid to map InsurancePro Data Fields with those in the Excel She"& _ 
    "et:"
        '
        'dgvMapping
        '
        Me.dgvMapping.AllowUserToAddRows = false
        Me.dgvMapping.AllowUserToDeleteRows = false
        Me.dgvMapping.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
                    Or System.Windows.Forms.AnchorStyles.Bottom)  _
                    Or System.Windows.Forms.AnchorStyles.Left)  _
                    Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgvMapping.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvMapping.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMapping.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDbField, Me.colFileField, Me.colDefault})
        Me.dgvMapping.Location = New System.Drawing.Point(3, 34)
        Me.dgvMapping.Name = "dgvMapping"
        Me.dgvMapping.RowHeadersVisible = false
        Me.dgvMapping.Size = New System.Drawing.Size(606, 331)
        Me.dgvMapping.TabIndex = 1
        '
        'OpnExcel
        '
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnBack.Location = New System.Drawing.Point(368, 393)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "<< Back"
        Me.btnBack.UseVisualStyleBackColor = true
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(449, 393)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "Next >>"
        Me.btnNext.UseVisualStyleBackColor = true
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(531, 393)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = true
        '
        'lblProgress
        '
        Me.lblProgress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lblProgress.AutoSize = true
        Me.lblProgress.Location = New System.Drawing.Point(4, 398)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(0, 13)
        Me.lblProgress.TabIndex = 2
        '
        'dlgLoadTemplate
        '
        '
        'dlgSaveFileTemplate
        '
        '
        'lblNeedHelp
        '
        Me.lblNeedHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lblNeedHelp.AutoSize = true
        Me.lblNeedHelp.LinkColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.lblNeedHelp.Location = New System.Drawing.Point(16, 402)
        Me.lblNeedHelp.Name = "lblNeedHelp"
        Me.lblNeedHelp.Size = New System.Drawing.Size(229, 13)
        Me.lblNeedHelp.TabIndex = 3
        Me.lblNeedHelp.TabStop = true
        Me.lblNeedHelp.Text = "Please click here before starting for instructions"
        '
        'colDbField
        '
        Me.colDbField.HeaderText = "InsurancePro Field"
        Me.colDbField.Name = "colDbField"
        Me.colDbField.ReadOnly = true
        '
        'colFileField
        '
        Me.colFileField.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.colFileField.HeaderText = "Excel File Field"
        Me.colFileField.Name = "colFileField"
        '
        'colDefault
        '
        Me.colDefault.HeaderText = "Default Value"
        Me.colDefault.Name = "colDefault"
        '
        'ucExcelImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblNeedHelp)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.tabImport)
        Me.Name = "ucExcelImport"
        Me.Size = New System.Drawing.Size(620, 424)
        Me.tabImport.ResumeLayout(false)
        Me.tabFile.ResumeLayout(false)
        Me.grpLocations.ResumeLayout(false)
        Me.grpFormat.ResumeLayout(false)
        CType(Me.dgvPreview,System.ComponentModel.ISupportInitialize).EndInit
        Me.grpFile.ResumeLayout(false)
        Me.grpFile.PerformLayout
        Me.tabMapping.ResumeLayout(false)
        Me.tabMapping.PerformLayout
        CType(Me.dgvMapping,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents tabImport As System.Windows.Forms.TabControl
    Friend WithEvents tabFile As System.Windows.Forms.TabPage
    Friend WithEvents tabMapping As System.Windows.Forms.TabPage
    Friend WithEvents grpFile As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
    Friend WithEvents grpFormat As System.Windows.Forms.GroupBox
    Friend WithEvents dgvPreview As System.Windows.Forms.DataGridView
    Friend WithEvents OpnExcel As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents dgvMapping As System.Windows.Forms.DataGridView
    Friend WithEvents lblHelp As System.Windows.Forms.Label
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents dlgLoadTemplate As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgSaveFileTemplate As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblNeedHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents grpLocations As System.Windows.Forms.GroupBox
    Friend WithEvents cmbLocation As System.Windows.Forms.ComboBox
    Friend WithEvents colDbField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFileField As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colDefault As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
