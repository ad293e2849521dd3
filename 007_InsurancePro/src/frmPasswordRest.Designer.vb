<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPasswordRest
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
        Me.lblCurrent = New System.Windows.Forms.Label()
        Me.txtCurrent = New System.Windows.Forms.TextBox()
        Me.lblNew = New System.Windows.Forms.Label()
        Me.txtNew = New System.Windows.Forms.TextBox()
        Me.lblConfirm = New System.Windows.Forms.Label()
        Me.txtConfirm = New System.Windows.Forms.TextBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblCurrent
        '
        Me.lblCurrent.Location = New System.Drawing.Point(12, 18)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(120, 20)
        Me.lblCurrent.Text = "Current password:"
        '
        'txtCurrent
        '
        Me.txtCurrent.Location = New System.Drawing.Point(140, 15)
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.Size = New System.Drawing.Size(200, 20)
        Me.txtCurrent.UseSystemPasswordChar = True
        '
        'lblNew
        '
        Me.lblNew.Location = New System.Drawing.Point(12, 48)
        Me.lblNew.Name = "lblNew"
        Me.lblNew.Size = New System.Drawing.Size(120, 20)
        Me.lblNew.Text = "New password:"
        '
        'txtNew
        '
        Me.txtNew.Location = New System.Drawing.Point(140, 45)
        Me.txtNew.Name = "txtNew"
        Me.txtNew.Size = New System.Drawing.Size(200, 20)
        Me.txtNew.UseSystemPasswordChar = True
        '
        'lblConfirm
        '
        Me.lblConfirm.Location = New System.Drawing.Point(12, 78)
        Me.lblConfirm.Name = "lblConfirm"
        Me.lblConfirm.Size = New System.Drawing.Size(120, 20)
        Me.lblConfirm.Text = "Confirm password:"
        '
        'txtConfirm
        '
        Me.txtConfirm.Location = New System.Drawing.Point(140, 75)
        Me.txtConfirm.Name = "txtConfirm"
        Me.txtConfirm.Size = New System.Drawing.Size(200, 20)
        Me.txtConfirm.UseSystemPasswordChar = True
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(12, 105)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(336, 40)
        Me.lblMessage.Text = ""
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(156, 160)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(88, 25)
        Me.btnSave.Text = "&Save"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(252, 160)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 25)
        Me.btnCancel.Text = "&Cancel"
        '
        'frmPasswordRest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 200)
        Me.Controls.Add(Me.lblCurrent)
        Me.Controls.Add(Me.txtCurrent)
        Me.Controls.Add(Me.lblNew)
        Me.Controls.Add(Me.txtNew)
        Me.Controls.Add(Me.lblConfirm)
        Me.Controls.Add(Me.txtConfirm)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.AcceptButton = Me.btnSave
        Me.CancelButton = Me.btnCancel
        Me.Name = "frmPasswordRest"
        Me.Text = "Password Reset"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCurrent As System.Windows.Forms.Label
    Friend WithEvents txtCurrent As System.Windows.Forms.TextBox
    Friend WithEvents lblNew As System.Windows.Forms.Label
    Friend WithEvents txtNew As System.Windows.Forms.TextBox
    Friend WithEvents lblConfirm As System.Windows.Forms.Label
    Friend WithEvents txtConfirm As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
