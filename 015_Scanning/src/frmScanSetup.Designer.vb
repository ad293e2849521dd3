<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScanSetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Overloads Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScanSetup))
        Me.grpType = New System.Windows.Forms.GroupBox
        Me.rbUsingWIA = New System.Windows.Forms.RadioButton
        Me.rbUsingTWAIN = New System.Windows.Forms.RadioButton
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.grpTray = New System.Windows.Forms.GroupBox
        Me.chkUsingDuplexer = New System.Windows.Forms.CheckBox
        Me.chkHasMultiplePages = New System.Windows.Forms.CheckBox
        Me.rbUsingFlatbed = New System.Windows.Forms.RadioButton
        Me.rbUsingADF = New System.Windows.Forms.RadioButton
        Me.grpColor = New System.Windows.Forms.GroupBox
        Me.chkInvertColors = New System.Windows.Forms.CheckBox
        Me.rbColor = New System.Windows.Forms.RadioButton
        Me.rbGrayScale = New System.Windows.Forms.RadioButton
        Me.rbBlackWhite = New System.Windows.Forms.RadioButton
        Me.grpResolution = New System.Windows.Forms.GroupBox
        Me.lblRes300 = New System.Windows.Forms.Label
        Me.lblRes250 = New System.Windows.Forms.Label
        Me.lblRes200 = New System.Windows.Forms.Label
        Me.lblRes150 = New System.Windows.Forms.Label
        Me.lblRes100 = New System.Windows.Forms.Label
        Me.trkResolution = New System.Windows.Forms.TrackBar
        Me.rbUseMfgDriver = New System.Windows.Forms.RadioButton
        Me.rbUseIPDriver = New System.Windows.Forms.RadioButton
        Me.grpSettings = New System.Windows.Forms.GroupBox
        Me.pnlOptions = New System.Windows.Forms.Panel
        Me.Twain = New DTI.ImageMan.Twain.TwainControl
        Me.grpType.SuspendLayout()
        Me.grpTray.SuspendLayout()
        Me.grpColor.SuspendLayout()
        Me.grpResolution.SuspendLayout()
        CType(Me.trkResolution, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSettings.SuspendLayout()
        Me.pnlOptions.SuspendLayout()
        CType(Me.Twain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpType
        '
        Me.grpType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpType.Controls.Add(Me.rbUsingWIA)
        Me.grpType.Controls.Add(Me.rbUsingTWAIN)
        Me.grpType.Location = New System.Drawing.Point(9, 3)
        Me.grpType.Name = "grpType"
        Me.grpType.Size = New System.Drawing.Size(475, 64)
        Me.grpType.TabIndex = 0
        Me.grpType.TabStop = False
        Me.grpType.Text = "Scanner Type"
        '
        'rbUsingWIA
        '
        Me.rbUsingWIA.AutoSize = True
        Me.rbUsingWIA.Location = New System.Drawing.Point(185, 28)
        Me.rbUsingWIA.Name = "rbUsingWIA"
        Me.rbUsingWIA.Size = New System.Drawing.Size(46, 17)
        Me.rbUsingWIA.TabIndex = 1
        Me.rbUsingWIA.Text = "WIA"
        Me.rbUsingWIA.UseVisualStyleBackColor = True
        '
        'rbUsingTWAIN
        '
        Me.rbUsingTWAIN.AutoSize = True
        Me.rbUsingTWAIN.Checked = True
        Me.rbUsingTWAIN.Location = New System.Drawing.Point(20, 28)
        Me.rbUsingTWAIN.Name = "rbUsingTWAIN"
        Me.rbUsingTWAIN.Size = New System.Drawing.Size(61, 17)
        Me.rbUsingTWAIN.TabIndex = 0
        Me.rbUsingTWAIN.TabStop = True
        Me.rbUsingTWAIN.Text = "TWAIN"
        Me.rbUsingTWAIN.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(366, 391)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 32)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(447, 391)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 32)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'grpTray
        '
        Me.grpTray.Controls.Add(Me.chkUsingDuplexer)
        Me.grpTray.Controls.Add(Me.chkHasMultiplePages)
        Me.grpTray.Controls.Add(Me.rbUsingFlatbed)
        Me.grpTray.Controls.Add(Me.rbUsingADF)
        Me.grpTray.Location = New System.Drawing.Point(9, 73)
        Me.grpTray.Name = "grpTray"
        Me.grpTray.Size = New System.Drawing.Size(214, 117)
        Me.grpTray.TabIndex = 3
        Me.grpTray.TabStop = False
        Me.grpTray.Text = "Source Tray Settings"
        '
        'chkUsingDuplexer
        '
        Me.chkUsingDuplexer.AutoSize = True
        Me.chkUsingDuplexer.Location = New System.Drawing.Point(38, 42)
        Me.chkUsingDuplexer.Name = "chkUsingDuplexer"
        Me.chkUsingDuplexer.Size = New System.Drawing.Size(152, 17)
        Me.chkUsingDuplexer.TabIndex = 5
        Me.chkUsingDuplexer.Text = "Use duplexing (if available)"
        Me.chkUsingDuplexer.UseVisualStyleBackColor = True
        '
        'chkHasMultiplePages
        '
        Me.chkHasMultiplePages.AutoSize = True
        Me.chkHasMultiplePages.Enabled = False
        Me.chkHasMultiplePages.Location = New System.Drawing.Point(38, 89)
        Me.chkHasMultiplePages.Name = "chkHasMultiplePages"
        Me.chkHasMultiplePages.Size = New System.Drawing.Size(121, 17)
        Me.chkHasMultiplePages.TabIndex = 4
        Me.chkHasMultiplePages.Text = "Scan multiple pages"
        Me.chkHasMultiplePages.UseVisualStyleBackColor = True
        '
        'rbUsingFlatbed
        '
        Me.rbUsingFlatbed.AutoSize = True
        Me.rbUsingFlatbed.Location = New System.Drawing.Point(20, 66)
        Me.rbUsingFlatbed.Name = "rbUsingFlatbed"
        Me.rbUsingFlatbed.Size = New System.Drawing.Size(60, 17)
        Me.rbUsingFlatbed.TabIndex = 3
        Me.rbUsingFlatbed.Text = "Flatbed"
        Me.rbUsingFlatbed.UseVisualStyleBackColor = True
        '
        'rbUsingADF
        '
        Me.rbUsingADF.AutoSize = True
        Me.rbUsingADF.Checked = True
        Me.rbUsingADF.Location = New System.Drawing.Point(20, 19)
        Me.rbUsingADF.Name = "rbUsingADF"
        Me.rbUsingADF.Size = New System.Drawing.Size(190, 17)
        Me.rbUsingADF.TabIndex = 2
        Me.rbUsingADF.TabStop = True
        Me.rbUsingADF.Text = "Automatic Document Feeder (ADF)"
        Me.rbUsingADF.UseVisualStyleBackColor = True
        '
        'grpColor
        '
        Me.grpColor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpColor.Controls.Add(Me.chkInvertColors)
        Me.grpColor.Controls.Add(Me.rbColor)
        Me.grpColor.Controls.Add(Me.rbGrayScale)
        Me.grpColor.Controls.Add(Me.rbBlackWhite)
        Me.grpColor.Location = New System.Drawing.Point(237, 73)
        Me.grpColor.Name = "grpColor"
        Me.grpColor.Size = New System.Drawing.Size(247, 117)
        Me.grpColor.TabIndex = 4
        Me.grpColor.TabStop = False
        Me.grpColor.Text = "Color Settings"
        '
        'chkInvertColors
        '
        Me.chkInvertColors.AutoSize = True
        Me.chkInvertColors.Location = New System.Drawing.Point(154, 20)
        Me.chkInvertColors.Name = "chkInvertColors"
        Me.chkInvertColors.Size = New System.Drawing.Size(85, 17)
        Me.chkInvertColors.TabIndex = 5
        Me.chkInvertColors.Text = "Invert Colors"
        Me.chkInvertColors.UseVisualStyleBackColor = True
        '
        'rbColor
        '
        Me.rbColor.AutoSize = True
        Me.rbColor.Location = New System.Drawing.Point(20, 77)
        Me.rbColor.Name = "rbColor"
        Me.rbColor.Size = New System.Drawing.Size(49, 17)
        Me.rbColor.TabIndex = 2
        Me.rbColor.Text = "Color"
        Me.rbColor.UseVisualStyleBackColor = True
        Me.rbColor.Visible = False
        '
        'rbGrayScale
        '
        Me.rbGrayScale.AutoSize = True
        Me.rbGrayScale.Location = New System.Drawing.Point(20, 49)
        Me.rbGrayScale.Name = "rbGrayScale"
        Me.rbGrayScale.Size = New System.Drawing.Size(72, 17)
        Me.rbGrayScale.TabIndex = 1
        Me.rbGrayScale.Text = "Grayscale"
        Me.rbGrayScale.UseVisualStyleBackColor = True
        '
        'rbBlackWhite
        '
        Me.rbBlackWhite.AutoSize = True
        Me.rbBlackWhite.Checked = True
        Me.rbBlackWhite.Location = New System.Drawing.Point(20, 19)
        Me.rbBlackWhite.Name = "rbBlackWhite"
        Me.rbBlackWhite.Size = New System.Drawing.Size(85, 17)
        Me.rbBlackWhite.TabIndex = 0
        Me.rbBlackWhite.TabStop = True
        Me.rbBlackWhite.Text = "Black/White"
        Me.rbBlackWhite.UseVisualStyleBackColor = True
        '
        'grpResolution
        '
        Me.grpResolution.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpResolution.Controls.Add(Me.lblRes300)
        Me.grpResolution.Controls.Add(Me.lblRes250)
        Me.grpResolution.Controls.Add(Me.lblRes200)
        Me.grpResolution.Controls.Add(Me.lblRes150)
        Me.grpResolution.Controls.Add(Me.lblRes100)
        Me.grpResolution.Controls.Add(Me.trkResolution)
        Me.grpResolution.Location = New System.Drawing.Point(9, 196)
        Me.grpResolution.Name = "grpResolution"
        Me.grpResolution.Size = New System.Drawing.Size(475, 76)
        Me.grpResolution.TabIndex = 5
        Me.grpResolution.TabStop = False
        Me.grpResolution.Text = "Resolution Settings"
        '
        'lblRes300
        '
        Me.lblRes300.AutoSize = True
        Me.lblRes300.Location = New System.Drawing.Point(432, 53)
        Me.lblRes300.Name = "lblRes300"
        Me.lblRes300.Size = New System.Drawing.Size(25, 13)
        Me.lblRes300.TabIndex = 5
        Me.lblRes300.Text = "300"
        '
        'lblRes250
        '
        Me.lblRes250.AutoSize = True
        Me.lblRes250.Location = New System.Drawing.Point(329, 53)
        Me.lblRes250.Name = "lblRes250"
        Me.lblRes250.Size = New System.Drawing.Size(25, 13)
        Me.lblRes250.TabIndex = 4
        Me.lblRes250.Text = "250"
        '
        'lblRes200
        '
        Me.lblRes200.AutoSize = True
        Me.lblRes200.Location = New System.Drawing.Point(225, 53)
        Me.lblRes200.Name = "lblRes200"
        Me.lblRes200.Size = New System.Drawing.Size(25, 13)
        Me.lblRes200.TabIndex = 3
        Me.lblRes200.Text = "200"
        '
        'lblRes150
        '
        Me.lblRes150.AutoSize = True
        Me.lblRes150.Location = New System.Drawing.Point(123, 53)
        Me.lblRes150.Name = "lblRes150"
        Me.lblRes150.Size = New System.Drawing.Size(25, 13)
        Me.lblRes150.TabIndex = 2
        Me.lblRes150.Text = "150"
        '
        'lblRes100
        '
        Me.lblRes100.AutoSize = True
        Me.lblRes100.Location = New System.Drawing.Point(20, 53)
        Me.lblRes100.Name = "lblRes100"
        Me.lblRes100.Size = New System.Drawing.Size(25, 13)
        Me.lblRes100.TabIndex = 1
        Me.lblRes100.Text = "100"
        '
        'trkResolution
        '
        Me.trkResolution.LargeChange = 1
        Me.trkResolution.Location = New System.Drawing.Point(20, 19)
        Me.trkResolution.Maximum = 4
        Me.trkResolution.Name = "trkResolution"
        Me.trkResolution.Size = New System.Drawing.Size(437, 45)
        Me.trkResolution.TabIndex = 0
        Me.trkResolution.Value = 2
        '
        'rbUseMfgDriver
        '
        Me.rbUseMfgDriver.AutoSize = True
        Me.rbUseMfgDriver.Checked = True
        Me.rbUseMfgDriver.Location = New System.Drawing.Point(11, 19)
        Me.rbUseMfgDriver.Name = "rbUseMfgDriver"
        Me.rbUseMfgDriver.Size = New System.Drawing.Size(270, 17)
        Me.rbUseMfgDriver.TabIndex = 6
        Me.rbUseMfgDriver.TabStop = True
        Me.rbUseMfgDriver.Text = "Use Manufacturer's Driver Settings (Recommended)"
        Me.rbUseMfgDriver.UseVisualStyleBackColor = True
        '
        'rbUseIPDriver
        '
        Me.rbUseIPDriver.AutoSize = True
        Me.rbUseIPDriver.Location = New System.Drawing.Point(11, 62)
        Me.rbUseIPDriver.Name = "rbUseIPDriver"
        Me.rbUseIPDriver.Size = New System.Drawing.Size(118, 17)
        Me.rbUseIPDriver.TabIndex = 7
        Me.rbUseIPDriver.Text = "Use These Settings"
        Me.rbUseIPDriver.UseVisualStyleBackColor = True
        '
        'grpSettings
        '
        Me.grpSettings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSettings.Controls.Add(Me.pnlOptions)
        Me.grpSettings.Controls.Add(Me.rbUseMfgDriver)
        Me.grpSettings.Controls.Add(Me.rbUseIPDriver)
        Me.grpSettings.Location = New System.Drawing.Point(12, 5)
        Me.grpSettings.Name = "grpSettings"
        Me.grpSettings.Size = New System.Drawing.Size(510, 375)
        Me.grpSettings.TabIndex = 8
        Me.grpSettings.TabStop = False
        '
        'pnlOptions
        '
        Me.pnlOptions.Controls.Add(Me.grpResolution)
        Me.pnlOptions.Controls.Add(Me.grpColor)
        Me.pnlOptions.Controls.Add(Me.grpTray)
        Me.pnlOptions.Controls.Add(Me.grpType)
        Me.pnlOptions.Location = New System.Drawing.Point(11, 85)
        Me.pnlOptions.Name = "pnlOptions"
        Me.pnlOptions.Size = New System.Drawing.Size(495, 284)
        Me.pnlOptions.TabIndex = 8
        '
        'Twain
        '
        Me.Twain.RegistrationKey = "XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX"
        '
        'frmScanSetup
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(534, 435)
        Me.Controls.Add(Me.grpSettings)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmScanSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scan Settings"
        Me.TopMost = True
        Me.grpType.ResumeLayout(False)
        Me.grpType.PerformLayout()
        Me.grpTray.ResumeLayout(False)
        Me.grpTray.PerformLayout()
        Me.grpColor.ResumeLayout(False)
        Me.grpColor.PerformLayout()
        Me.grpResolution.ResumeLayout(False)
        Me.grpResolution.PerformLayout()
        CType(Me.trkResolution, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSettings.ResumeLayout(False)
        Me.grpSettings.PerformLayout()
        Me.pnlOptions.ResumeLayout(False)
        CType(Me.Twain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpType As System.Windows.Forms.GroupBox
    Friend WithEvents rbUsingWIA As System.Windows.Forms.RadioButton
    Friend WithEvents rbUsingTWAIN As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents grpTray As System.Windows.Forms.GroupBox
    Friend WithEvents rbUsingFlatbed As System.Windows.Forms.RadioButton
    Friend WithEvents rbUsingADF As System.Windows.Forms.RadioButton
    Friend WithEvents chkHasMultiplePages As System.Windows.Forms.CheckBox
    Friend WithEvents grpColor As System.Windows.Forms.GroupBox
    Friend WithEvents rbColor As System.Windows.Forms.RadioButton
    Friend WithEvents rbGrayScale As System.Windows.Forms.RadioButton
    Friend WithEvents rbBlackWhite As System.Windows.Forms.RadioButton
    Friend WithEvents chkInvertColors As System.Windows.Forms.CheckBox
    Friend WithEvents grpResolution As System.Windows.Forms.GroupBox
    Friend WithEvents trkResolution As System.Windows.Forms.TrackBar
    Friend WithEvents lblRes250 As System.Windows.Forms.Label
    Friend WithEvents lblRes200 As System.Windows.Forms.Label
    Friend WithEvents lblRes150 As System.Windows.Forms.Label
    Friend WithEvents lblRes100 As System.Windows.Forms.Label
    Friend WithEvents lblRes300 As System.Windows.Forms.Label
    Friend WithEvents chkUsingDuplexer As System.Windows.Forms.CheckBox
    Friend WithEvents rbUseIPDriver As System.Windows.Forms.RadioButton
    Friend WithEvents rbUseMfgDriver As System.Windows.Forms.RadioButton
    Friend WithEvents grpSettings As System.Windows.Forms.GroupBox
    Friend WithEvents pnlOptions As System.Windows.Forms.Panel
    Friend WithEvents Twain As DTI.ImageMan.Twain.TwainControl
End Class
