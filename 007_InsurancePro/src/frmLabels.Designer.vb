<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLabels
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
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrevious = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNext = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblPage = New System.Windows.Forms.ToolStripLabel()
        Me.txttotalpages = New System.Windows.Forms.ToolStripTextBox()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlPage = New System.Windows.Forms.Panel()
        Me._TextBox_0 = New System.Windows.Forms.TextBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(850, 24)
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Text = "&Print"
        '
        'mnuPrevious
        '
        Me.mnuPrevious.Name = "mnuPrevious"
        Me.mnuPrevious.Text = "<< P&revious"
        '
        'mnuNext
        '
        Me.mnuNext.Name = "mnuNext"
        Me.mnuNext.Text = "&Next >>"
        '
        'lblPage
        '
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Text = "Page 1 of"
        '
        'txttotalpages
        '
        Me.txttotalpages.Name = "txttotalpages"
        Me.txttotalpages.Text = "1"
        Me.txttotalpages.ReadOnly = True
        Me.txttotalpages.Size = New System.Drawing.Size(40, 21)
        '
        'mnuClose
        '
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Text = "&Close"
        '
        'pnlPage
        '
        Me.pnlPage.Location = New System.Drawing.Point(0, 24)
        Me.pnlPage.Name = "pnlPage"
        Me.pnlPage.Size = New System.Drawing.Size(850, 676)
        Me.pnlPage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPage.AutoScroll = True
        Me.pnlPage.BackColor = System.Drawing.Color.White
        '
        '_TextBox_0
        '
        Me._TextBox_0.Location = New System.Drawing.Point(24, 36)
        Me._TextBox_0.Name = "_TextBox_0"
        Me._TextBox_0.Size = New System.Drawing.Size(240, 84)
        Me._TextBox_0.Multiline = True
        Me._TextBox_0.Visible = False
        '
        'PrintDocument1
        '
        '
        'TextBox
        '
        Me.TextBox.SetIndex(Me._TextBox_0, CType(0, Short))
        '
        'frmLabels
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 700)
        Me.Controls.Add(Me.pnlPage)
        Me.Controls.Add(Me.MainMenu1)
        Me.MainMenu1.Items.Add(Me.mnuPrint)
        Me.MainMenu1.Items.Add(Me.mnuPrevious)
        Me.MainMenu1.Items.Add(Me.mnuNext)
        Me.MainMenu1.Items.Add(Me.lblPage)
        Me.MainMenu1.Items.Add(Me.txttotalpages)
        Me.MainMenu1.Items.Add(Me.mnuClose)
        Me.pnlPage.Controls.Add(Me._TextBox_0)
        Me.MainMenuStrip = Me.MainMenu1
        Me.Name = "frmLabels"
        Me.Text = "Mailing Labels"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrevious As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblPage As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txttotalpages As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlPage As System.Windows.Forms.Panel
    Friend WithEvents _TextBox_0 As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
