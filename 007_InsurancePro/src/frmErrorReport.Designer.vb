<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrorReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmErrorReport))
        Me.captionMain = New iFormControls.iFormCaption(Me.components)
        Me.IFormAlphaColor1 = New iFormControls.iFormAlphaColor()
        Me.IFormAlphaColor2 = New iFormControls.iFormAlphaColor()
        Me.lblDisplay = New System.Windows.Forms.Label()
        Me.btnYes = New System.Windows.Forms.Button()
        Me.btnNo = New System.Windows.Forms.Button()
        Me.pnlErrorDetails = New System.Windows.Forms.Panel()
        Me.wbErrorDetails = New System.Windows.Forms.WebBrowser()
        Me.lnkToggleDetails = New System.Windows.Forms.LinkLabel()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.pnlErrorDetails.SuspendLayout()
        Me.SuspendLayout()
        '
        'captionMain
        '
        Me.captionMain.BackColor = System.Drawing.SystemColors.Desktop
        Me.captionMain.Border = False
        Me.captionMain.BorderColor = System.Drawing.Color.Black
        Me.captionMain.CaptionText = "InsurancePro encountered an Unexpected Error"
        Me.captionMain.Colors.Add(Me.IFormAlphaColor1)
        Me.captionMain.Colors.Add(Me.IFormAlphaColor2)
        Me.captionMain.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.captionMain.CornerRadius = 5
        Me.captionMain.Corners = CType(0, iFormControls.Corner)
        Me.captionMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.captionMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.captionMain.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.captionMain.GlassAlpha = 45
        Me.captionMain.GlassEffect = True
        Me.captionMain.GlassStyle = iFormControls.iFormCaption.iFormGlassStyle.Capsule
        Me.captionMain.Gradient = True
        Me.captionMain.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.captionMain.GradientOffset = 1.0!
        Me.captionMain.GradientSize = New System.Drawing.Size(0, 0)
        Me.captionMain.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.captionMain.Grayscale = False
        Me.captionMain.Image = CType(resources.GetObject("captionMain.Image"), System.Drawing.Image)
        Me.captionMain.ImageAlpha = 25
        Me.captionMain.ImagePosition = iFormControls.CaptionImagePosition.Right
        Me.captionMain.ImageSize = New System.Drawing.Size(48, 48)
        Me.captionMain.Location = New System.Drawing.Point(0, 0)
        Me.captionMain.Name = "captionMain"
        Me.captionMain.Rounded = False
        Me.captionMain.Size = New System.Drawing.Size(541, 53)
        Me.captionMain.TabIndex = 0
        Me.captionMain.TextColor1 = System.Drawing.Color.White
        Me.captionMain.TextColor2 = System.Drawing.Color.Silver
        Me.captionMain.TextGradient = False
        Me.captionMain.TextShadow = True
        '
        'IFormAlphaColor1
        '
        Me.IFormAlphaColor1.Alpha = 255
        Me.IFormAlphaColor1.Color = System.Drawing.SystemColors.MenuHighlight
        Me.IFormAlphaColor1.Parent = Me.captionMain
        '
        'IFormAlphaColor2
        '
        Me.IFormAlphaColor2.Alpha = 255
        Me.IFormAlphaColor2.Color = System.Drawing.SystemColors.Desktop
        Me.IFormAlphaColor2.Parent = Me.captionMain
        '
        'lblDisplay
        '
        Me.lblDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplay.Location = New System.Drawing.Point(8, 63)
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.Size = New System.Drawing.Size(526, 84)
        Me.lblDisplay.TabIndex = 1
        Me.lblDisplay.Text = "InsurancePro has encountered an unexpected problem. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Would you like" & _
            " InsurancePro to try and fix this error?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnYes
        '
        Me.btnYes.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnYes.Location = New System.Drawing.Point(372, 173)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(78, 31)
        Me.btnYes.TabIndex = 2
        Me.btnYes.Text = "Yes"
        Me.btnYes.UseVisualStyleBackColor = True
        '
        'btnNo
        '
        Me.btnNo.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnNo.Location = New System.Drawing.Point(456, 173)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(78, 31)
        Me.btnNo.TabIndex = 3
        Me.btnNo.Text = "No"
        Me.btnNo.UseVisualStyleBackColor = True
        '
        'pnlErrorDetails
        '
        Me.pnlErrorDetails.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlErrorDetails.Controls.Add(Me.wbErrorDetails)
        Me.pnlErrorDetails.Location = New System.Drawing.Point(7, 210)
        Me.pnlErrorDetails.Name = "pnlErrorDetails"
        Me.pnlErrorDetails.Size = New System.Drawing.Size(528, 365)
        Me.pnlErrorDetails.TabIndex = 4
        Me.pnlErrorDetails.Visible = False
        '
        'wbErrorDetails
        '
        Me.wbErrorDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbErrorDetails.Location = New System.Drawing.Point(0, 0)
        Me.wbErrorDetails.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbErrorDetails.Name = "wbErrorDetails"
        Me.wbErrorDetails.Size = New System.Drawing.Size(524, 361)
        Me.wbErrorDetails.TabIndex = 8
        '
        'lnkToggleDetails
        '
        Me.lnkToggleDetails.AutoSize = True
        Me.lnkToggleDetails.Location = New System.Drawing.Point(8, 182)
        Me.lnkToggleDetails.Name = "lnkToggleDetails"
        Me.lnkToggleDetails.Size = New System.Drawing.Size(84, 13)
        Me.lnkToggleDetails.TabIndex = 5
        Me.lnkToggleDetails.TabStop = True
        Me.lnkToggleDetails.Text = "Show Details >>"
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.Location = New System.Drawing.Point(8, 147)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(451, 13)
        Me.lblNote.TabIndex = 6
        Me.lblNote.Text = "Note: If you have already tried this option, but encountered the error again, ple" & _
            "ase choose 'No'"
        '
        'frmErrorReport
        '
        Me.AcceptButton = Me.btnYes
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnNo
        Me.ClientSize = New System.Drawing.Size(541, 209)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lnkToggleDetails)
        Me.Controls.Add(Me.btnNo)
        Me.Controls.Add(Me.btnYes)
        Me.Controls.Add(Me.lblDisplay)
        Me.Controls.Add(Me.captionMain)
        Me.Controls.Add(Me.pnlErrorDetails)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmErrorReport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TopMost = True
        Me.pnlErrorDetails.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents captionMain As iFormControls.iFormCaption
    Friend WithEvents IFormAlphaColor1 As iFormControls.iFormAlphaColor
    Friend WithEvents IFormAlphaColor2 As iFormControls.iFormAlphaColor
    Friend WithEvents lblDisplay As System.Windows.Forms.Label
    Friend WithEvents btnYes As System.Windows.Forms.Button
    Friend WithEvents btnNo As System.Windows.Forms.Button
    Friend WithEvents pnlErrorDetails As System.Windows.Forms.Panel
    Friend WithEvents lnkToggleDetails As System.Windows.Forms.LinkLabel
    Friend WithEvents wbErrorDetails As WebBrowser
    Friend WithEvents lblNote As System.Windows.Forms.Label
End Class
