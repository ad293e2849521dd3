<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSending
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdClose As System.Windows.Forms.Button
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents lblDone As System.Windows.Forms.Label
	Public WithEvents lblWait As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSending))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdClose = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblDone = New System.Windows.Forms.Label
        Me.lblWait = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Location = New System.Drawing.Point(44, 85)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(130, 21)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "Done"
        Me.cmdClose.UseVisualStyleBackColor = False
        Me.cmdClose.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(4, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(208, 41)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "(Please do not press any keys or use the mouse to click while this window is disp" & _
            "layed on your Computer)."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDone
        '
        Me.lblDone.BackColor = System.Drawing.Color.White
        Me.lblDone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDone.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDone.Location = New System.Drawing.Point(4, 10)
        Me.lblDone.Name = "lblDone"
        Me.lblDone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDone.Size = New System.Drawing.Size(208, 18)
        Me.lblDone.TabIndex = 1
        Me.lblDone.Text = "InsurancePro is sending Data."
        Me.lblDone.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWait
        '
        Me.lblWait.BackColor = System.Drawing.Color.White
        Me.lblWait.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWait.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWait.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWait.Location = New System.Drawing.Point(4, 40)
        Me.lblWait.Name = "lblWait"
        Me.lblWait.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWait.Size = New System.Drawing.Size(208, 22)
        Me.lblWait.TabIndex = 0
        Me.lblWait.Text = "Please Wait..."
        Me.lblWait.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmSending
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(215, 125)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblDone)
        Me.Controls.Add(Me.lblWait)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSending"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bridging..."
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
