<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEndManager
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
        Me.pnlEndorsementManager = New System.Windows.Forms.Panel()
        Me.lnkEndWhatsThis = New System.Windows.Forms.LinkLabel()
        Me.btnEndOK = New System.Windows.Forms.Button()
        Me.lblEndInstructions = New System.Windows.Forms.Label()
        Me.lnkEndMergeSelected = New System.Windows.Forms.LinkLabel()
        Me.lblEndX = New System.Windows.Forms.Label()
        Me.lblEndTitleBar = New System.Windows.Forms.Label()
        Me.lnkEndSelectNone = New System.Windows.Forms.LinkLabel()
        Me.lnkEndSelectAll = New System.Windows.Forms.LinkLabel()
        Me.txtEndorsementText = New System.Windows.Forms.TextBox()
        Me.lblEndSelect = New System.Windows.Forms.Label()
        Me.lstEndorsements = New System.Windows.Forms.CheckedListBox()
        Me.lblEndSelectPipe = New System.Windows.Forms.Label()
        Me.lblEndBottomBox = New System.Windows.Forms.Label()
        Me.pnlEndorsementManager.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlEndorsementManager
        '
        Me.pnlEndorsementManager.BackColor = System.Drawing.Color.White
        Me.pnlEndorsementManager.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEndorsementManager.Controls.Add(Me.lnkEndWhatsThis)
        Me.pnlEndorsementManager.Controls.Add(Me.btnEndOK)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndInstructions)
        Me.pnlEndorsementManager.Controls.Add(Me.lnkEndMergeSelected)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndX)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndTitleBar)
        Me.pnlEndorsementManager.Controls.Add(Me.lnkEndSelectNone)
        Me.pnlEndorsementManager.Controls.Add(Me.lnkEndSelectAll)
        Me.pnlEndorsementManager.Controls.Add(Me.txtEndorsementText)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndSelect)
        Me.pnlEndorsementManager.Controls.Add(Me.lstEndorsements)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndSelectPipe)
        Me.pnlEndorsementManager.Controls.Add(Me.lblEndBottomBox)
        Me.pnlEndorsementManager.Location = New System.Drawing.Point(15, 5)
        Me.pnlEndorsementManager.Name = "pnlEndorsementManager"
        Me.pnlEndorsementManager.Size = New System.Drawing.Size(519, 390)
        Me.pnlEndorsementManager.TabIndex = 32
        Me.pnlEndorsementManager.Tag = "lstEndorsements"
        '
        'lnkEndWhatsThis
        '
        Me.lnkEndWhatsThis.AutoSize = True
        Me.lnkEndWhatsThis.BackColor = System.Drawing.Color.White
        Me.lnkEndWhatsThis.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndWhatsThis.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkEndWhatsThis.LinkColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndWhatsThis.Location = New System.Drawing.Point(151, 2)
        Me.lnkEndWhatsThis.Name = "lnkEndWhatsThis"
        Me.lnkEndWhatsThis.Size = New System.Drawing.Size(71, 13)
        Me.lnkEndWhatsThis.TabIndex = 0
        Me.lnkEndWhatsThis.TabStop = True
        Me.lnkEndWhatsThis.Text = "(What's this?)"
        '
        'btnEndOK
        '
        Me.btnEndOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEndOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEndOK.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.btnEndOK.Location = New System.Drawing.Point(233, 355)
        Me.btnEndOK.Name = "btnEndOK"
        Me.btnEndOK.Size = New System.Drawing.Size(67, 30)
        Me.btnEndOK.TabIndex = 10
        Me.btnEndOK.Text = "&OK"
        Me.btnEndOK.UseVisualStyleBackColor = True
        '
        'lblEndInstructions
        '
        Me.lblEndInstructions.AutoSize = True
        Me.lblEndInstructions.Location = New System.Drawing.Point(4, 29)
        Me.lblEndInstructions.Name = "lblEndInstructions"
        Me.lblEndInstructions.Size = New System.Drawing.Size(370, 26)
        Me.lblEndInstructions.TabIndex = 0
        Me.lblEndInstructions.Text = "Check the Endorsements you want to generate for this policy. When finished " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "click the Save" & _
    " button."
        '
        'lnkEndMergeSelected
        '
        Me.lnkEndMergeSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkEndMergeSelected.AutoSize = True
        Me.lnkEndMergeSelected.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndMergeSelected.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkEndMergeSelected.LinkColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndMergeSelected.Location = New System.Drawing.Point(411, 156)
        Me.lnkEndMergeSelected.Name = "lnkEndMergeSelected"
        Me.lnkEndMergeSelected.Size = New System.Drawing.Size(82, 13)
        Me.lnkEndMergeSelected.TabIndex = 4
        Me.lnkEndMergeSelected.TabStop = True
        Me.lnkEndMergeSelected.Text = "Merge Selected"
        '
        'lblEndX
        '
        Me.lblEndX.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEndX.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEndX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEndX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEndX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndX.Location = New System.Drawing.Point(495, 2)
        Me.lblEndX.Name = "lblEndX"
        Me.lblEndX.Size = New System.Drawing.Size(20, 16)
        Me.lblEndX.TabIndex = 0
        Me.lblEndX.Text = " X"
        Me.lblEndX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEndTitleBar
        '
        Me.lblEndTitleBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEndTitleBar.BackColor = System.Drawing.Color.White
        Me.lblEndTitleBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEndTitleBar.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.lblEndTitleBar.Location = New System.Drawing.Point(-1, -1)
        Me.lblEndTitleBar.Name = "lblEndTitleBar"
        Me.lblEndTitleBar.Size = New System.Drawing.Size(519, 22)
        Me.lblEndTitleBar.TabIndex = 0
        Me.lblEndTitleBar.Text = "Endorsement Manager"
        Me.lblEndTitleBar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lnkEndSelectNone
        '
        Me.lnkEndSelectNone.AutoSize = True
        Me.lnkEndSelectNone.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndSelectNone.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkEndSelectNone.LinkColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndSelectNone.Location = New System.Drawing.Point(79, 156)
        Me.lnkEndSelectNone.Name = "lnkEndSelectNone"
        Me.lnkEndSelectNone.Size = New System.Drawing.Size(33, 13)
        Me.lnkEndSelectNone.TabIndex = 3
        Me.lnkEndSelectNone.TabStop = True
        Me.lnkEndSelectNone.Text = "None"
        '
        'lnkEndSelectAll
        '
        Me.lnkEndSelectAll.AutoSize = True
        Me.lnkEndSelectAll.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndSelectAll.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkEndSelectAll.LinkColor = System.Drawing.Color.CornflowerBlue
        Me.lnkEndSelectAll.Location = New System.Drawing.Point(50, 156)
        Me.lnkEndSelectAll.Name = "lnkEndSelectAll"
        Me.lnkEndSelectAll.Size = New System.Drawing.Size(18, 13)
        Me.lnkEndSelectAll.TabIndex = 2
        Me.lnkEndSelectAll.TabStop = True
        Me.lnkEndSelectAll.Text = "All"
        '
        'txtEndorsementText
        '
        Me.txtEndorsementText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEndorsementText.Enabled = False
        Me.txtEndorsementText.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEndorsementText.Location = New System.Drawing.Point(7, 209)
        Me.txtEndorsementText.Multiline = True
        Me.txtEndorsementText.Name = "txtEndorsementText"
        Me.txtEndorsementText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtEndorsementText.Size = New System.Drawing.Size(503, 132)
        Me.txtEndorsementText.TabIndex = 5
        Me.txtEndorsementText.WordWrap = False
        '
        'lblEndSelect
        '
        Me.lblEndSelect.AutoSize = True
        Me.lblEndSelect.Location = New System.Drawing.Point(4, 156)
        Me.lblEndSelect.Name = "lblEndSelect"
        Me.lblEndSelect.Size = New System.Drawing.Size(37, 13)
        Me.lblEndSelect.TabIndex = 0
        Me.lblEndSelect.Text = "Select"
        '
        'lstEndorsements
        '
        Me.lstEndorsements.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstEndorsements.FormattingEnabled = True
        Me.lstEndorsements.Location = New System.Drawing.Point(7, 64)
        Me.lstEndorsements.Name = "lstEndorsements"
        Me.lstEndorsements.ScrollAlwaysVisible = True
        Me.lstEndorsements.Size = New System.Drawing.Size(503, 64)
        Me.lstEndorsements.TabIndex = 1
        '
        'lblEndSelectPipe
        '
        Me.lblEndSelectPipe.AutoSize = True
        Me.lblEndSelectPipe.Location = New System.Drawing.Point(71, 156)
        Me.lblEndSelectPipe.Name = "lblEndSelectPipe"
        Me.lblEndSelectPipe.Size = New System.Drawing.Size(9, 13)
        Me.lblEndSelectPipe.TabIndex = 0
        Me.lblEndSelectPipe.Text = "|"
        '
        'lblEndBottomBox
        '
        Me.lblEndBottomBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEndBottomBox.BackColor = System.Drawing.Color.White
        Me.lblEndBottomBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEndBottomBox.Location = New System.Drawing.Point(-1, 352)
        Me.lblEndBottomBox.Name = "lblEndBottomBox"
        Me.lblEndBottomBox.Size = New System.Drawing.Size(519, 37)
        Me.lblEndBottomBox.TabIndex = 0
        '
        'frmEndManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(544, 404)
        Me.Controls.Add(Me.pnlEndorsementManager)
        Me.Name = "frmEndManager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Endorsement Manager"
        Me.pnlEndorsementManager.ResumeLayout(False)
        Me.pnlEndorsementManager.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlEndorsementManager As System.Windows.Forms.Panel
    Friend WithEvents lnkEndWhatsThis As System.Windows.Forms.LinkLabel
    Friend WithEvents btnEndOK As System.Windows.Forms.Button
    Friend WithEvents lblEndInstructions As System.Windows.Forms.Label
    Friend WithEvents lnkEndMergeSelected As System.Windows.Forms.LinkLabel
    Friend WithEvents lblEndX As System.Windows.Forms.Label
    Friend WithEvents lblEndTitleBar As System.Windows.Forms.Label
    Friend WithEvents lnkEndSelectNone As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkEndSelectAll As System.Windows.Forms.LinkLabel
    Friend WithEvents txtEndorsementText As System.Windows.Forms.TextBox
    Friend WithEvents lblEndSelect As System.Windows.Forms.Label
    Friend WithEvents lstEndorsements As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblEndSelectPipe As System.Windows.Forms.Label
    Friend WithEvents lblEndBottomBox As System.Windows.Forms.Label
End Class
