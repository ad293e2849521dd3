<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainMenu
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
        Me.flpButtons = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnNewPolicy = New System.Windows.Forms.Button()
        Me.btnFindClient = New System.Windows.Forms.Button()
        Me.btnReceivePayment = New System.Windows.Forms.Button()
        Me.btnWriteCheck = New System.Windows.Forms.Button()
        Me.btnFindPayments = New System.Windows.Forms.Button()
        Me.btnDailyReport = New System.Windows.Forms.Button()
        Me.btnReminders = New System.Windows.Forms.Button()
        Me.btnEmail = New System.Windows.Forms.Button()
        Me.btnMailCenter = New System.Windows.Forms.Button()
        Me.btnContacts = New System.Windows.Forms.Button()
        Me.btnAgency = New System.Windows.Forms.Button()
        Me.btnMoreOptions = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'flpButtons
        '
        Me.flpButtons.Location = New System.Drawing.Point(0, 0)
        Me.flpButtons.Name = "flpButtons"
        Me.flpButtons.Size = New System.Drawing.Size(560, 300)
        Me.flpButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpButtons.Padding = New System.Windows.Forms.Padding(8)
        '
        'btnNewPolicy
        '
        Me.btnNewPolicy.Name = "btnNewPolicy"
        Me.btnNewPolicy.Size = New System.Drawing.Size(170, 60)
        Me.btnNewPolicy.Text = "Add a New Policy"
        '
        'btnFindClient
        '
        Me.btnFindClient.Name = "btnFindClient"
        Me.btnFindClient.Size = New System.Drawing.Size(170, 60)
        Me.btnFindClient.Text = "Find Existing Policies"
        '
        'btnReceivePayment
        '
        Me.btnReceivePayment.Name = "btnReceivePayment"
        Me.btnReceivePayment.Size = New System.Drawing.Size(170, 60)
        Me.btnReceivePayment.Text = "Receive a Payment"
        '
        'btnWriteCheck
        '
        Me.btnWriteCheck.Name = "btnWriteCheck"
        Me.btnWriteCheck.Size = New System.Drawing.Size(170, 60)
        Me.btnWriteCheck.Text = "Write a Check"
        '
        'btnFindPayments
        '
        Me.btnFindPayments.Name = "btnFindPayments"
        Me.btnFindPayments.Size = New System.Drawing.Size(170, 60)
        Me.btnFindPayments.Text = "Find Payments"
        '
        'btnDailyReport
        '
        Me.btnDailyReport.Name = "btnDailyReport"
        Me.btnDailyReport.Size = New System.Drawing.Size(170, 60)
        Me.btnDailyReport.Text = "Daily Transactions"
        '
        'btnReminders
        '
        Me.btnReminders.Name = "btnReminders"
        Me.btnReminders.Size = New System.Drawing.Size(170, 60)
        Me.btnReminders.Text = "Notes / Reminders"
        '
        'btnEmail
        '
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(170, 60)
        Me.btnEmail.Text = "Email Center"
        '
        'btnMailCenter
        '
        Me.btnMailCenter.Name = "btnMailCenter"
        Me.btnMailCenter.Size = New System.Drawing.Size(170, 60)
        Me.btnMailCenter.Text = "Mail Center"
        '
        'btnContacts
        '
        Me.btnContacts.Name = "btnContacts"
        Me.btnContacts.Size = New System.Drawing.Size(170, 60)
        Me.btnContacts.Text = "Contact Manager"
        '
        'btnAgency
        '
        Me.btnAgency.Name = "btnAgency"
        Me.btnAgency.Size = New System.Drawing.Size(170, 60)
        Me.btnAgency.Text = "Agency Information"
        '
        'btnMoreOptions
        '
        Me.btnMoreOptions.Name = "btnMoreOptions"
        Me.btnMoreOptions.Size = New System.Drawing.Size(170, 60)
        Me.btnMoreOptions.Text = "More Options..."
        '
        'frmMainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 300)
        Me.Controls.Add(Me.flpButtons)
        Me.flpButtons.Controls.Add(Me.btnNewPolicy)
        Me.flpButtons.Controls.Add(Me.btnFindClient)
        Me.flpButtons.Controls.Add(Me.btnReceivePayment)
        Me.flpButtons.Controls.Add(Me.btnWriteCheck)
        Me.flpButtons.Controls.Add(Me.btnFindPayments)
        Me.flpButtons.Controls.Add(Me.btnDailyReport)
        Me.flpButtons.Controls.Add(Me.btnReminders)
        Me.flpButtons.Controls.Add(Me.btnEmail)
        Me.flpButtons.Controls.Add(Me.btnMailCenter)
        Me.flpButtons.Controls.Add(Me.btnContacts)
        Me.flpButtons.Controls.Add(Me.btnAgency)
        Me.flpButtons.Controls.Add(Me.btnMoreOptions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Name = "frmMainMenu"
        Me.Text = "Main Menu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents flpButtons As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnNewPolicy As System.Windows.Forms.Button
    Friend WithEvents btnFindClient As System.Windows.Forms.Button
    Friend WithEvents btnReceivePayment As System.Windows.Forms.Button
    Friend WithEvents btnWriteCheck As System.Windows.Forms.Button
    Friend WithEvents btnFindPayments As System.Windows.Forms.Button
    Friend WithEvents btnDailyReport As System.Windows.Forms.Button
    Friend WithEvents btnReminders As System.Windows.Forms.Button
    Friend WithEvents btnEmail As System.Windows.Forms.Button
    Friend WithEvents btnMailCenter As System.Windows.Forms.Button
    Friend WithEvents btnContacts As System.Windows.Forms.Button
    Friend WithEvents btnAgency As System.Windows.Forms.Button
    Friend WithEvents btnMoreOptions As System.Windows.Forms.Button
End Class
