<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayHistory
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
        Me.lblFrom = New System.Windows.Forms.Label()
        Me.txtStartDate = New System.Windows.Forms.DateTimePicker()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.txtEndDate = New System.Windows.Forms.DateTimePicker()
        Me.lblReciept = New System.Windows.Forms.Label()
        Me.txtReciept = New System.Windows.Forms.TextBox()
        Me.lblAccount = New System.Windows.Forms.Label()
        Me.cboAccount = New System.Windows.Forms.ComboBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'dgv
        '
        Me.dgv.Location = New System.Drawing.Point(0, 40)
        Me.dgv.Name = "dgv"
        Me.dgv.Size = New System.Drawing.Size(900, 400)
        Me.dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv.AllowUserToAddRows = True
        Me.dgv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        '
        'pnlTop
        '
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(900, 40)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        '
        'pnlButtons
        '
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(900, 40)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(795, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 25)
        Me.btnClose.Text = "&Close"
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'lblFrom
        '
        Me.lblFrom.Location = New System.Drawing.Point(8, 12)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(40, 20)
        Me.lblFrom.Text = "From:"
        '
        'txtStartDate
        '
        Me.txtStartDate.Location = New System.Drawing.Point(50, 9)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Size = New System.Drawing.Size(100, 20)
        Me.txtStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblTo
        '
        Me.lblTo.Location = New System.Drawing.Point(160, 12)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(25, 20)
        Me.lblTo.Text = "To:"
        '
        'txtEndDate
        '
        Me.txtEndDate.Location = New System.Drawing.Point(188, 9)
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.Size = New System.Drawing.Size(100, 20)
        Me.txtEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblReciept
        '
        Me.lblReciept.Location = New System.Drawing.Point(300, 12)
        Me.lblReciept.Name = "lblReciept"
        Me.lblReciept.Size = New System.Drawing.Size(60, 20)
        Me.lblReciept.Text = "Receipt #:"
        '
        'txtReciept
        '
        Me.txtReciept.Location = New System.Drawing.Point(362, 9)
        Me.txtReciept.Name = "txtReciept"
        Me.txtReciept.Size = New System.Drawing.Size(80, 20)
        '
        'lblAccount
        '
        Me.lblAccount.Location = New System.Drawing.Point(452, 12)
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.Size = New System.Drawing.Size(55, 20)
        Me.lblAccount.Text = "Account:"
        '
        'cboAccount
        '
        Me.cboAccount.Location = New System.Drawing.Point(510, 9)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Size = New System.Drawing.Size(180, 21)
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(700, 8)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(88, 25)
        Me.btnFind.Text = "&Find"
        '
        'frmPayHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 480)
        Me.Controls.Add(Me.dgv)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.pnlButtons)
        Me.pnlButtons.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFrom)
        Me.pnlTop.Controls.Add(Me.txtStartDate)
        Me.pnlTop.Controls.Add(Me.lblTo)
        Me.pnlTop.Controls.Add(Me.txtEndDate)
        Me.pnlTop.Controls.Add(Me.lblReciept)
        Me.pnlTop.Controls.Add(Me.txtReciept)
        Me.pnlTop.Controls.Add(Me.lblAccount)
        Me.pnlTop.Controls.Add(Me.cboAccount)
        Me.pnlTop.Controls.Add(Me.btnFind)
        Me.Name = "frmPayHistory"
        Me.Text = "Find Payments"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents txtStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents txtEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblReciept As System.Windows.Forms.Label
    Friend WithEvents txtReciept As System.Windows.Forms.TextBox
    Friend WithEvents lblAccount As System.Windows.Forms.Label
    Friend WithEvents cboAccount As System.Windows.Forms.ComboBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
End Class
