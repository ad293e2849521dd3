<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmARAP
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblType = New System.Windows.Forms.Label()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.chkShowDone = New System.Windows.Forms.CheckBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'dgv
        '
        Me.dgv.Location = New System.Drawing.Point(0, 40)
        Me.dgv.Name = "dgv"
        Me.dgv.Size = New System.Drawing.Size(860, 360)
        Me.dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv.AllowUserToAddRows = True
        Me.dgv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        '
        'pnlTop
        '
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(860, 40)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        '
        'pnlButtons
        '
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(860, 40)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(755, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 25)
        Me.btnClose.Text = "&Close"
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(660, 8)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(88, 25)
        Me.btnSave.Text = "&Save"
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(8, 12)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(40, 20)
        Me.lblType.Text = "Show:"
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(50, 9)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(150, 21)
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'chkShowDone
        '
        Me.chkShowDone.Location = New System.Drawing.Point(210, 10)
        Me.chkShowDone.Name = "chkShowDone"
        Me.chkShowDone.Size = New System.Drawing.Size(100, 20)
        Me.chkShowDone.Text = "Show done"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(320, 8)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(88, 25)
        Me.btnRefresh.Text = "&Refresh"
        '
        'frmARAP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 440)
        Me.Controls.Add(Me.dgv)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.pnlButtons)
        Me.pnlButtons.Controls.Add(Me.btnClose)
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlTop.Controls.Add(Me.lblType)
        Me.pnlTop.Controls.Add(Me.cboType)
        Me.pnlTop.Controls.Add(Me.chkShowDone)
        Me.pnlTop.Controls.Add(Me.btnRefresh)
        Me.Name = "frmARAP"
        Me.Text = "Accounts Receivable / Payable"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents chkShowDone As System.Windows.Forms.CheckBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
End Class
