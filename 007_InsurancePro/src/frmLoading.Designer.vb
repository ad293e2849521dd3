<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmLoading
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoading))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.IFormPanel1 = New iFormControls.iFormPanel
		Me.IFormAlphaColor1 = New iFormControls.iFormAlphaColor
		Me.IFormAlphaColor2 = New iFormControls.iFormAlphaColor
		Me.IFormAlphaColor3 = New iFormControls.iFormAlphaColor
		Me.IFormLoadingLoop2 = New iFormControls.iFormLoadingLoop(Me.components)
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.IFormPanel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'IFormPanel1
		'
		Me.IFormPanel1.BackColor = System.Drawing.Color.Transparent
		Me.IFormPanel1.Border = True
		Me.IFormPanel1.BorderColor = System.Drawing.SystemColors.ActiveBorder
		Me.IFormPanel1.Colors.Add(Me.IFormAlphaColor1)
		Me.IFormPanel1.Colors.Add(Me.IFormAlphaColor2)
		Me.IFormPanel1.Colors.Add(Me.IFormAlphaColor3)
		Me.IFormPanel1.ContentPadding = New System.Windows.Forms.Padding(0)
		Me.IFormPanel1.Controls.Add(Me.IFormLoadingLoop2)
		Me.IFormPanel1.Controls.Add(Me.Label1)
		Me.IFormPanel1.Controls.Add(Me.Label2)
		Me.IFormPanel1.CornerRadius = 1
		Me.IFormPanel1.Corners = CType(15, iFormControls.Corner)
		Me.IFormPanel1.Gradient = True
		Me.IFormPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.IFormPanel1.GradientOffset = 1.0!
		Me.IFormPanel1.GradientSize = New System.Drawing.Size(0, 0)
		Me.IFormPanel1.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
		Me.IFormPanel1.Grayscale = False
		Me.IFormPanel1.Image = CType(resources.GetObject("IFormPanel1.Image"), System.Drawing.Image)
		Me.IFormPanel1.ImageAlpha = 75
		Me.IFormPanel1.ImagePadding = New System.Windows.Forms.Padding(5)
		Me.IFormPanel1.ImagePosition = iFormControls.ImagePosition.Top
		Me.IFormPanel1.ImageSize = New System.Drawing.Size(48, 48)
		Me.IFormPanel1.Location = New System.Drawing.Point(0, 0)
		Me.IFormPanel1.Name = "IFormPanel1"
		Me.IFormPanel1.Rounded = True
		Me.IFormPanel1.Size = New System.Drawing.Size(261, 103)
		Me.IFormPanel1.TabIndex = 2
		'
		'IFormAlphaColor1
		'
		Me.IFormAlphaColor1.Alpha = 255
		Me.IFormAlphaColor1.Color = System.Drawing.Color.Silver
		Me.IFormAlphaColor1.Parent = Me.IFormPanel1
		'
		'IFormAlphaColor2
		'
		Me.IFormAlphaColor2.Alpha = 255
		Me.IFormAlphaColor2.Color = System.Drawing.Color.WhiteSmoke
		Me.IFormAlphaColor2.Parent = Me.IFormPanel1
		'
		'IFormAlphaColor3
		'
		Me.IFormAlphaColor3.Alpha = 255
		Me.IFormAlphaColor3.Color = System.Drawing.Color.Gainsboro
		Me.IFormAlphaColor3.Parent = Me.IFormPanel1
		'
		'IFormLoadingLoop2
		'
		Me.IFormLoadingLoop2.BackColor = System.Drawing.Color.Transparent
		Me.IFormLoadingLoop2.Color = System.Drawing.Color.Gainsboro
		Me.IFormLoadingLoop2.InnerCircleRadius = 8
		Me.IFormLoadingLoop2.isRunning = True
		Me.IFormLoadingLoop2.Location = New System.Drawing.Point(119, 47)
		Me.IFormLoadingLoop2.LoopDensity = 24
		Me.IFormLoadingLoop2.LoopLineThickness = 4
		Me.IFormLoadingLoop2.Name = "IFormLoadingLoop2"
		Me.IFormLoadingLoop2.OuterCircleRadius = 9
		Me.IFormLoadingLoop2.RotationSpeed = 100
		Me.IFormLoadingLoop2.Size = New System.Drawing.Size(28, 22)
		Me.IFormLoadingLoop2.Style = iFormControls.iFormLoadingLoop.StylePresets.Metro
		Me.IFormLoadingLoop2.TabIndex = 6
		Me.IFormLoadingLoop2.Text = "IFormLoadingLoop2"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(56, 74)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(160, 22)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "Please Wait..."
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(56, 9)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(160, 33)
		Me.Label2.TabIndex = 5
		Me.Label2.Text = "Accessing Online Database"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'frmLoading
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(261, 103)
		Me.ControlBox = False
		Me.Controls.Add(Me.IFormPanel1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(17, 94)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmLoading"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.TopMost = True
		Me.IFormPanel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents IFormPanel1 As iFormControls.iFormPanel
	Friend WithEvents IFormLoadingLoop2 As iFormControls.iFormLoadingLoop
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents IFormAlphaColor1 As iFormControls.iFormAlphaColor
	Friend WithEvents IFormAlphaColor2 As iFormControls.iFormAlphaColor
	Friend WithEvents IFormAlphaColor3 As iFormControls.iFormAlphaColor
#End Region 
End Class
