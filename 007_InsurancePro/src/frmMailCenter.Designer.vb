<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMailCenter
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
        Me.btnMassMailing = New System.Windows.Forms.Button()
        Me.btnMailLog = New System.Windows.Forms.Button()
        Me.btnEmail = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnMassMailing
        '
        Me.btnMassMailing.Location = New System.Drawing.Point(40, 15)
        Me.btnMassMailing.Name = "btnMassMailing"
        Me.btnMassMailing.Size = New System.Drawing.Size(220, 35)
        Me.btnMassMailing.Text = "Mass Mailing / Labels"
        '
        'btnMailLog
        '
        Me.btnMailLog.Location = New System.Drawing.Point(40, 60)
        Me.btnMailLog.Name = "btnMailLog"
        Me.btnMailLog.Size = New System.Drawing.Size(220, 35)
        Me.btnMailLog.Text = "Mail Log"
        '
        'btnEmail
        '
        Me.btnEmail.Location = New System.Drawing.Point(40, 105)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(220, 35)
        Me.btnEmail.Text = "Email Center"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(40, 170)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(220, 30)
        Me.btnClose.Text = "&Close"
        '
        'frmMailCenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 230)
        Me.Controls.Add(Me.btnMassMailing)
        Me.Controls.Add(Me.btnMailLog)
        Me.Controls.Add(Me.btnEmail)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.CancelButton = Me.btnClose
        Me.Name = "frmMailCenter"
        Me.Text = "Mail Center"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnMassMailing As System.Windows.Forms.Button
    Friend WithEvents btnMailLog As System.Windows.Forms.Button
    Friend WithEvents btnEmail As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
