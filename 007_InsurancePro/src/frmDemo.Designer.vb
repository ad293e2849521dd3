<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDemo
	Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDemo))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnSample = New System.Windows.Forms.Button()
        Me.btnBlank = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.IFormCaption1 = New iFormControls.iFormCaption(Me.components)
        Me.IFormAlphaColor1 = New iFormControls.iFormAlphaColor()
        Me.waitTimer = New System.Windows.Forms.Timer(Me.components)
        Me.IFormAlphaColor2 = New iFormControls.iFormAlphaColor()
        Me.IFormAlphaColor4 = New iFormControls.iFormAlphaColor()
        Me.txtUniqueID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAccountID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblQuestion = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.IFormAlphaColor3 = New iFormControls.iFormAlphaColor()
        Me.IFormAlphaColor5 = New iFormControls.iFormAlphaColor()
        Me.pnlMessage = New System.Windows.Forms.Panel()
        Me.btnYes = New System.Windows.Forms.Button()
        Me.btnNo = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlMessage.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "InsurancePro Setup Instructions"
        '
        'btnSample
        '
        Me.btnSample.Location = New System.Drawing.Point(87, 152)
        Me.btnSample.Name = "btnSample"
        Me.btnSample.Size = New System.Drawing.Size(320, 48)
        Me.btnSample.TabIndex = 10
        Me.btnSample.Text = "Connect to Demo Database"
        Me.ToolTip1.SetToolTip(Me.btnSample, "Choose this option if you are trying out " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "InsurancePro and would like " & _
                "to explore all" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the features with sample data." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnSample.UseVisualStyleBackColor = True
        '
        'btnBlank
        '
        Me.btnBlank.Location = New System.Drawing.Point(87, 207)
        Me.btnBlank.Name = "btnBlank"
        Me.btnBlank.Size = New System.Drawing.Size(320, 48)
        Me.btnBlank.TabIndex = 11
        Me.btnBlank.Text = "  Connect to Your Database"
        Me.ToolTip1.SetToolTip(Me.btnBlank, "Select this option if you just purchased " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "InsurancePro.")
        Me.btnBlank.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "imac.ico")
        Me.ImageList1.Images.SetKeyName(1, "folder.ico")
        Me.ImageList1.Images.SetKeyName(2, "file.ico")
        Me.ImageList1.Images.SetKeyName(3, "j0431601.png")
        Me.ImageList1.Images.SetKeyName(4, "j0432606.png")
        Me.ImageList1.Images.SetKeyName(5, "j0431595.png")
        Me.ImageList1.Images.SetKeyName(6, "j0433864.png")
        Me.ImageList1.Images.SetKeyName(7, "j0433866.png")
        '
        'IFormCaption1
        '
        Me.IFormCaption1.BackColor = System.Drawing.Color.Transparent
        Me.IFormCaption1.Border = False
        Me.IFormCaption1.BorderColor = System.Drawing.Color.Black
        Me.IFormCaption1.CaptionText = "Welcome to InsurancePro - Online Storage"
        Me.IFormCaption1.Colors.Add(Me.IFormAlphaColor1)
        Me.IFormCaption1.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.IFormCaption1.CornerRadius = 15
        Me.IFormCaption1.Corners = CType((iFormControls.Corner.TopLeft Or iFormControls.Corner.TopRight), iFormControls.Corner)
        Me.IFormCaption1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IFormCaption1.GlassAlpha = 100
        Me.IFormCaption1.GlassEffect = True
        Me.IFormCaption1.GlassStyle = iFormControls.iFormCaption.iFormGlassStyle.Lighten
        Me.IFormCaption1.Gradient = False
        Me.IFormCaption1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.IFormCaption1.GradientOffset = 1.0!
        Me.IFormCaption1.GradientSize = New System.Drawing.Size(0, 0)
        Me.IFormCaption1.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.IFormCaption1.Grayscale = False
        Me.IFormCaption1.Image = CType(resources.GetObject("IFormCaption1.Image"), System.Drawing.Image)
        Me.IFormCaption1.ImageAlpha = 100
        Me.IFormCaption1.ImagePosition = iFormControls.CaptionImagePosition.Left
        Me.IFormCaption1.ImageSize = New System.Drawing.Size(48, 48)
        Me.IFormCaption1.Location = New System.Drawing.Point(-1, -3)
        Me.IFormCaption1.Name = "IFormCaption1"
        Me.IFormCaption1.Rounded = False
        Me.IFormCaption1.Size = New System.Drawing.Size(505, 66)
        Me.IFormCaption1.TabIndex = 1
        Me.IFormCaption1.TextColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.IFormCaption1.TextColor2 = System.Drawing.Color.Silver
        Me.IFormCaption1.TextGradient = False
        Me.IFormCaption1.TextShadow = True
        '
        'IFormAlphaColor1
        '
        Me.IFormAlphaColor1.Alpha = 255
        Me.IFormAlphaColor1.Color = System.Drawing.Color.DarkBlue
        Me.IFormAlphaColor1.Parent = Me.IFormCaption1
        '
        'waitTimer
        '
        Me.waitTimer.Interval = 1000
        '
        'IFormAlphaColor2
        '
        Me.IFormAlphaColor2.Alpha = 255
        Me.IFormAlphaColor2.Color = System.Drawing.Color.LightBlue
        Me.IFormAlphaColor2.Parent = Nothing
        '
        'IFormAlphaColor4
        '
        Me.IFormAlphaColor4.Alpha = 255
        Me.IFormAlphaColor4.Color = System.Drawing.Color.Azure
        Me.IFormAlphaColor4.Parent = Nothing
        '
        'txtUniqueID
        '
        Me.txtUniqueID.Location = New System.Drawing.Point(120, 118)
        Me.txtUniqueID.Name = "txtUniqueID"
        Me.txtUniqueID.Size = New System.Drawing.Size(222, 20)
        Me.txtUniqueID.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(51, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 14)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Unique ID:"
        '
        'txtAccountID
        '
        Me.txtAccountID.Location = New System.Drawing.Point(120, 96)
        Me.txtAccountID.Name = "txtAccountID"
        Me.txtAccountID.Size = New System.Drawing.Size(100, 20)
        Me.txtAccountID.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(51, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 14)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Account ID:"
        '
        'lblQuestion
        '
        Me.lblQuestion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion.Location = New System.Drawing.Point(44, 63)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(301, 30)
        Me.lblQuestion.TabIndex = 1
        Me.lblQuestion.Text = "Please enter the following Information:"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.DimGray
        Me.lblTitle.Location = New System.Drawing.Point(10, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(373, 32)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Configure Data Connection"
        '
        'IFormAlphaColor3
        '
        Me.IFormAlphaColor3.Alpha = 255
        Me.IFormAlphaColor3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.IFormAlphaColor3.Parent = Nothing
        '
        'IFormAlphaColor5
        '
        Me.IFormAlphaColor5.Alpha = 255
        Me.IFormAlphaColor5.Color = System.Drawing.Color.White
        Me.IFormAlphaColor5.Parent = Nothing
        '
        'pnlMessage
        '
        Me.pnlMessage.Controls.Add(Me.txtUniqueID)
        Me.pnlMessage.Controls.Add(Me.lblTitle)
        Me.pnlMessage.Controls.Add(Me.Label4)
        Me.pnlMessage.Controls.Add(Me.txtAccountID)
        Me.pnlMessage.Controls.Add(Me.Label3)
        Me.pnlMessage.Controls.Add(Me.lblQuestion)
        Me.pnlMessage.Controls.Add(Me.btnYes)
        Me.pnlMessage.Controls.Add(Me.btnNo)
        Me.pnlMessage.Location = New System.Drawing.Point(0, 0)
        Me.pnlMessage.Name = "pnlMessage"
        Me.pnlMessage.Size = New System.Drawing.Size(429, 265)
        Me.pnlMessage.TabIndex = 7
        '
        'btnYes
        '
        Me.btnYes.Location = New System.Drawing.Point(117, 167)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(81, 32)
        Me.btnYes.TabIndex = 7
        Me.btnYes.Text = "OK"
        Me.btnYes.UseVisualStyleBackColor = True
        '
        'btnNo
        '
        Me.btnNo.Location = New System.Drawing.Point(204, 167)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(81, 32)
        Me.btnNo.TabIndex = 8
        Me.btnNo.Text = "Cancel"
        Me.btnNo.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(398, 355)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 30)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = "Exit"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(-3, 349)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(500, 1)
        Me.Line1.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label6.Location = New System.Drawing.Point(12, 358)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(226, 30)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "© 2012 Sample Software Company. All rights reserved. "
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(84, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(257, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Please choose one of the following Options:"
        '
        'frmDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(486, 394)
        Me.ControlBox = False
        Me.Controls.Add(Me.IFormCaption1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSample)
        Me.Controls.Add(Me.btnBlank)
        Me.Controls.Add(Me.pnlMessage)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDemo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Thank you for Downloading InsurancePro"
        Me.pnlMessage.ResumeLayout(False)
        Me.pnlMessage.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents IFormCaption1 As iFormControls.iFormCaption
    Friend WithEvents IFormAlphaColor1 As iFormControls.iFormAlphaColor
    Friend WithEvents waitTimer As System.Windows.Forms.Timer
    Friend WithEvents IFormAlphaColor2 As iFormControls.iFormAlphaColor
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    Friend WithEvents IFormAlphaColor3 As iFormControls.iFormAlphaColor
    Friend WithEvents IFormAlphaColor5 As iFormControls.iFormAlphaColor
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtUniqueID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAccountID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents IFormAlphaColor4 As iFormControls.iFormAlphaColor
    Friend WithEvents pnlMessage As System.Windows.Forms.Panel
    Friend WithEvents btnYes As System.Windows.Forms.Button
    Friend WithEvents btnNo As System.Windows.Forms.Button
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSample As System.Windows.Forms.Button
    Friend WithEvents btnBlank As System.Windows.Forms.Button
End Class
