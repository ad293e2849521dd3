<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChkRegister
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
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.lblBank = New System.Windows.Forms.Label()
        Me.cboBank = New System.Windows.Forms.ComboBox()
        Me.lblFrom = New System.Windows.Forms.Label()
        Me.dtStart = New System.Windows.Forms.DateTimePicker()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.txtStart = New System.Windows.Forms.TextBox()
        Me.lblEnd = New System.Windows.Forms.Label()
        Me.txtEnd = New System.Windows.Forms.TextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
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
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(700, 8)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(88, 25)
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'lblBank
        '
        Me.lblBank.Location = New System.Drawing.Point(8, 12)
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Size = New System.Drawing.Size(40, 20)
        Me.lblBank.Text = "Bank:"
        '
        'cboBank
        '
        Me.cboBank.Location = New System.Drawing.Point(50, 9)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(180, 21)
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblFrom
        '
        Me.lblFrom.Location = New System.Drawing.Point(240, 12)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(40, 20)
        Me.lblFrom.Text = "From:"
        '
        'dtStart
        '
        Me.dtStart.Location = New System.Drawing.Point(282, 9)
        Me.dtStart.Name = "dtStart"
        Me.dtStart.Size = New System.Drawing.Size(100, 20)
        Me.dtStart.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblStart
        '
        Me.lblStart.Location = New System.Drawing.Point(392, 12)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(80, 20)
        Me.lblStart.Text = "Start balance:"
        '
        'txtStart
        '
        Me.txtStart.Location = New System.Drawing.Point(474, 9)
        Me.txtStart.Name = "txtStart"
        Me.txtStart.Size = New System.Drawing.Size(90, 20)
        Me.txtStart.ReadOnly = True
        '
        'lblEnd
        '
        Me.lblEnd.Location = New System.Drawing.Point(572, 12)
        Me.lblEnd.Name = "lblEnd"
        Me.lblEnd.Size = New System.Drawing.Size(72, 20)
        Me.lblEnd.Text = "End balance:"
        '
        'txtEnd
        '
        Me.txtEnd.Location = New System.Drawing.Point(646, 9)
        Me.txtEnd.Name = "txtEnd"
        Me.txtEnd.Size = New System.Drawing.Size(90, 20)
        Me.txtEnd.ReadOnly = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(745, 8)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(88, 25)
        Me.btnRefresh.Text = "&Refresh"
        '
        'frmChkRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 480)
        Me.Controls.Add(Me.dgv)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.pnlButtons)
        Me.pnlButtons.Controls.Add(Me.btnClose)
        Me.pnlButtons.Controls.Add(Me.btnPrint)
        Me.pnlTop.Controls.Add(Me.lblBank)
        Me.pnlTop.Controls.Add(Me.cboBank)
        Me.pnlTop.Controls.Add(Me.lblFrom)
        Me.pnlTop.Controls.Add(Me.dtStart)
        Me.pnlTop.Controls.Add(Me.lblStart)
        Me.pnlTop.Controls.Add(Me.txtStart)
        Me.pnlTop.Controls.Add(Me.lblEnd)
        Me.pnlTop.Controls.Add(Me.txtEnd)
        Me.pnlTop.Controls.Add(Me.btnRefresh)
        Me.Name = "frmChkRegister"
        Me.Text = "Check Register"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents lblBank As System.Windows.Forms.Label
    Friend WithEvents cboBank As System.Windows.Forms.ComboBox
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents dtStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents txtStart As System.Windows.Forms.TextBox
    Friend WithEvents lblEnd As System.Windows.Forms.Label
    Friend WithEvents txtEnd As System.Windows.Forms.TextBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
End Class
