<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBridgeProgress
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBridgeProgress))
        Me.dgvBridgeProgress = New System.Windows.Forms.DataGridView()
        Me.PolicyRecordID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApplicantName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Progress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.URLLink = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.SaveOutputToFile = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.StatusInfo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlStatus = New System.Windows.Forms.Panel()
        Me.grpStatus = New System.Windows.Forms.GroupBox()
        Me.btnDoneStatusView = New System.Windows.Forms.Button()
        Me.txtStatus = New System.Windows.Forms.TextBox()
        CType(Me.dgvBridgeProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlStatus.SuspendLayout()
        Me.grpStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvBridgeProgress
        '
        Me.dgvBridgeProgress.AllowUserToAddRows = False
        Me.dgvBridgeProgress.AllowUserToDeleteRows = False
        Me.dgvBridgeProgress.AllowUserToResizeRows = False
        Me.dgvBridgeProgress.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBridgeProgress.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PolicyRecordID, Me.ApplicantName, Me.Progress, Me.URLLink, Me.SaveOutputToFile, Me.StatusInfo})
        Me.dgvBridgeProgress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvBridgeProgress.Location = New System.Drawing.Point(0, 0)
        Me.dgvBridgeProgress.Name = "dgvBridgeProgress"
        Me.dgvBridgeProgress.RowHeadersVisible = False
        Me.dgvBridgeProgress.Size = New System.Drawing.Size(520, 216)
        Me.dgvBridgeProgress.TabIndex = 0
        '
        'PolicyRecordID
        '
        Me.PolicyRecordID.DataPropertyName = "RecordID"
        Me.PolicyRecordID.HeaderText = "Record ID"
        Me.PolicyRecordID.Name = "PolicyRecordID"
        Me.PolicyRecordID.ReadOnly = True
        Me.PolicyRecordID.Visible = False
        '
        'ApplicantName
        '
        Me.ApplicantName.DataPropertyName = "ApplicantName"
        Me.ApplicantName.HeaderText = "Name"
        Me.ApplicantName.Name = "ApplicantName"
        Me.ApplicantName.ReadOnly = True
        Me.ApplicantName.Width = 200
        '
        'Progress
        '
        Me.Progress.DataPropertyName = "Progress"
        Me.Progress.HeaderText = "Progress"
        Me.Progress.Name = "Progress"
        Me.Progress.ReadOnly = True
        '
        'URLLink
        '
        Me.URLLink.DataPropertyName = "URLLink"
        Me.URLLink.HeaderText = "Link"
        Me.URLLink.Name = "URLLink"
        Me.URLLink.ReadOnly = True
        '
        'SaveOutputToFile
        '
        Me.SaveOutputToFile.HeaderText = "Save"
        Me.SaveOutputToFile.Name = "SaveOutputToFile"
        Me.SaveOutputToFile.Width = 80
        '
        'StatusInfo
        '
        Me.StatusInfo.DataPropertyName = "StatusInfo"
        Me.StatusInfo.HeaderText = "Status Info"
        Me.StatusInfo.Name = "StatusInfo"
        Me.StatusInfo.ReadOnly = True
        Me.StatusInfo.Visible = False
        '
        'pnlStatus
        '
        Me.pnlStatus.Controls.Add(Me.grpStatus)
        Me.pnlStatus.Location = New System.Drawing.Point(5000, 5000)
        Me.pnlStatus.Name = "pnlStatus"
        Me.pnlStatus.Size = New System.Drawing.Size(424, 234)
        Me.pnlStatus.TabIndex = 1
        '
        'grpStatus
        '
        Me.grpStatus.Controls.Add(Me.btnDoneStatusView)
        Me.grpStatus.Controls.Add(Me.txtStatus)
        Me.grpStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpStatus.Location = New System.Drawing.Point(0, 0)
        Me.grpStatus.Name = "grpStatus"
        Me.grpStatus.Size = New System.Drawing.Size(424, 234)
        Me.grpStatus.TabIndex = 0
        Me.grpStatus.TabStop = False
        Me.grpStatus.Text = "Status Information"
        '
        'btnDoneStatusView
        '
        Me.btnDoneStatusView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDoneStatusView.Location = New System.Drawing.Point(341, 197)
        Me.btnDoneStatusView.Name = "btnDoneStatusView"
        Me.btnDoneStatusView.Size = New System.Drawing.Size(75, 31)
        Me.btnDoneStatusView.TabIndex = 1
        Me.btnDoneStatusView.Text = "Done"
        Me.btnDoneStatusView.UseVisualStyleBackColor = True
        '
        'txtStatus
        '
        Me.txtStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStatus.Location = New System.Drawing.Point(3, 16)
        Me.txtStatus.Multiline = True
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.ReadOnly = True
        Me.txtStatus.Size = New System.Drawing.Size(418, 177)
        Me.txtStatus.TabIndex = 0
        '
        'frmBridgeProgress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 216)
        Me.Controls.Add(Me.pnlStatus)
        Me.Controls.Add(Me.dgvBridgeProgress)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBridgeProgress"
        Me.Text = "Bridge Progress"
        CType(Me.dgvBridgeProgress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlStatus.ResumeLayout(False)
        Me.grpStatus.ResumeLayout(False)
        Me.grpStatus.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvBridgeProgress As System.Windows.Forms.DataGridView
    Friend WithEvents pnlStatus As System.Windows.Forms.Panel
    Friend WithEvents grpStatus As System.Windows.Forms.GroupBox
    Friend WithEvents btnDoneStatusView As System.Windows.Forms.Button
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents PolicyRecordID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ApplicantName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Progress As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents URLLink As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents SaveOutputToFile As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents StatusInfo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
