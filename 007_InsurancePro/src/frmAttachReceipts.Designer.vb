<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAttachReceipts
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstReceipts = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnfinish = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnRemoveFile = New System.Windows.Forms.Button()
        Me.btnViewFile = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(174, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(324, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Drag and drop file  into box of click the button to navigate to the file"
        '
        'lstReceipts
        '
        Me.lstReceipts.AllowDrop = True
        Me.lstReceipts.FormattingEnabled = True
        Me.lstReceipts.Location = New System.Drawing.Point(57, 104)
        Me.lstReceipts.Name = "lstReceipts"
        Me.lstReceipts.Size = New System.Drawing.Size(534, 173)
        Me.lstReceipts.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        Me.ContextMenuStrip1.Text = "Remove file from list"
        '
        'btnfinish
        '
        Me.btnfinish.Location = New System.Drawing.Point(486, 354)
        Me.btnfinish.Name = "btnfinish"
        Me.btnfinish.Size = New System.Drawing.Size(105, 35)
        Me.btnfinish.TabIndex = 2
        Me.btnfinish.Text = "Finish"
        Me.btnfinish.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(58, 296)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 35)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Find File"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnRemoveFile
        '
        Me.btnRemoveFile.Enabled = False
        Me.btnRemoveFile.Location = New System.Drawing.Point(57, 354)
        Me.btnRemoveFile.Name = "btnRemoveFile"
        Me.btnRemoveFile.Size = New System.Drawing.Size(105, 35)
        Me.btnRemoveFile.TabIndex = 8
        Me.btnRemoveFile.Text = "Remove File"
        Me.btnRemoveFile.UseVisualStyleBackColor = True
        '
        'btnViewFile
        '
        Me.btnViewFile.Location = New System.Drawing.Point(486, 297)
        Me.btnViewFile.Name = "btnViewFile"
        Me.btnViewFile.Size = New System.Drawing.Size(105, 35)
        Me.btnViewFile.TabIndex = 9
        Me.btnViewFile.Text = "View File"
        Me.btnViewFile.UseVisualStyleBackColor = True
        Me.btnViewFile.Visible = False
        '
        'frmAttachReceipts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(662, 421)
        Me.Controls.Add(Me.btnViewFile)
        Me.Controls.Add(Me.btnRemoveFile)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btnfinish)
        Me.Controls.Add(Me.lstReceipts)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmAttachReceipts"
        Me.Text = "frmAttachReceipts"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstReceipts As System.Windows.Forms.ListBox
    Friend WithEvents btnfinish As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnRemoveFile As System.Windows.Forms.Button
    Friend WithEvents btnViewFile As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
End Class
