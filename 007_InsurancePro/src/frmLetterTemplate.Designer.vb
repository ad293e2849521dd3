<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLetterTemplate
  Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
    If Disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(Disposing)
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  Public ToolTip1 As System.Windows.Forms.ToolTip
  Public WithEvents btnSave As System.Windows.Forms.Button
  Public WithEvents btnCancel As System.Windows.Forms.Button
  Public WithEvents txtDesc As System.Windows.Forms.TextBox
  Public WithEvents txtFile As System.Windows.Forms.TextBox
  Public WithEvents Label5 As System.Windows.Forms.Label
  Public WithEvents Label6 As System.Windows.Forms.Label
  Public WithEvents fraSave As System.Windows.Forms.GroupBox
  Public WithEvents btnUnderline As System.Windows.Forms.Button
  Public WithEvents btnItalic As System.Windows.Forms.Button
  Public WithEvents btnBold As System.Windows.Forms.Button
  Public WithEvents btnInsertField As System.Windows.Forms.Button
  Public WithEvents cboAutoField As System.Windows.Forms.ComboBox
  Public WithEvents rtf As System.Windows.Forms.RichTextBox
  Public WithEvents Line1 As System.Windows.Forms.Label
  Public WithEvents Label3 As System.Windows.Forms.Label
  Public WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
  Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLetterTemplate))
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.btnUnderline = New System.Windows.Forms.Button()
    Me.btnItalic = New System.Windows.Forms.Button()
    Me.btnBold = New System.Windows.Forms.Button()
    Me.btnInsertHeader = New System.Windows.Forms.Button()
    Me.fraSave = New System.Windows.Forms.GroupBox()
    Me.btnSave = New System.Windows.Forms.Button()
    Me.btnCancel = New System.Windows.Forms.Button()
    Me.txtDesc = New System.Windows.Forms.TextBox()
    Me.txtFile = New System.Windows.Forms.TextBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.btnInsertField = New System.Windows.Forms.Button()
    Me.cboAutoField = New System.Windows.Forms.ComboBox()
    Me.rtf = New System.Windows.Forms.RichTextBox()
    Me.Line1 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
    Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
    Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
    Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
    Me.fraSave.SuspendLayout()
    Me.MainMenu1.SuspendLayout()
    Me.SplitContainer1.Panel1.SuspendLayout()
    Me.SplitContainer1.Panel2.SuspendLayout()
    Me.SplitContainer1.SuspendLayout()
    Me.SuspendLayout()
    '
    'btnUnderline
    '
    Me.btnUnderline.BackColor = System.Drawing.SystemColors.Control
    Me.btnUnderline.Cursor = System.Windows.Forms.Cursors.Default
    Me.btnUnderline.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnUnderline.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnUnderline.Location = New System.Drawing.Point(665, 35)
    Me.btnUnderline.Name = "btnUnderline"
    Me.btnUnderline.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnUnderline.Size = New System.Drawing.Size(25, 25)
    Me.btnUnderline.TabIndex = 5
    Me.btnUnderline.Text = "U"
    Me.ToolTip1.SetToolTip(Me.btnUnderline, "Underline")
    Me.btnUnderline.UseVisualStyleBackColor = True
    '
    'btnItalic
    '
    Me.btnItalic.BackColor = System.Drawing.SystemColors.Control
    Me.btnItalic.Cursor = System.Windows.Forms.Cursors.Default
    Me.btnItalic.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnItalic.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnItalic.Location = New System.Drawing.Point(639, 35)
    Me.btnItalic.Name = "btnItalic"
    Me.btnItalic.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnItalic.Size = New System.Drawing.Size(25, 25)
    Me.btnItalic.TabIndex = 4
    Me.btnItalic.Text = "I"
    Me.ToolTip1.SetToolTip(Me.btnItalic, "Italic")
    Me.btnItalic.UseVisualStyleBackColor = True
    '
    'btnBold
    '
    Me.btnBold.BackColor = System.Drawing.SystemColors.Control
    Me.btnBold.Cursor = System.Windows.Forms.Cursors.Default
    Me.btnBold.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnBold.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnBold.Location = New System.Drawing.Point(612, 35)
    Me.btnBold.Name = "btnBold"
    Me.btnBold.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnBold.Size = New System.Drawing.Size(25, 25)
    Me.btnBold.TabIndex = 3
    Me.btnBold.Text = "B"
    Me.ToolTip1.SetToolTip(Me.btnBold, "Bold")
    Me.btnBold.UseVisualStyleBackColor = True
    '
    'btnInsertHeader
    '
    Me.btnInsertHeader.BackColor = System.Drawing.SystemColors.Control
    Me.btnInsertHeader.Cursor = System.Windows.Forms.Cursors.Default
    Me.btnInsertHeader.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnInsertHeader.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnInsertHeader.Location = New System.Drawing.Point(537, 35)
    Me.btnInsertHeader.Name = "btnInsertHeader"
    Me.btnInsertHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnInsertHeader.Size = New System.Drawing.Size(65, 25)
    Me.btnInsertHeader.TabIndex = 31
    Me.btnInsertHeader.Text = "Header"
    Me.ToolTip1.SetToolTip(Me.btnInsertHeader, "Insert Agency Header")
    Me.btnInsertHeader.UseVisualStyleBackColor = True
    '
    'fraSave
    '
    Me.fraSave.BackColor = System.Drawing.Color.White
    Me.fraSave.Controls.Add(Me.btnSave)
    Me.fraSave.Controls.Add(Me.btnCancel)
    Me.fraSave.Controls.Add(Me.txtDesc)
    Me.fraSave.Controls.Add(Me.txtFile)
    Me.fraSave.Controls.Add(Me.Label5)
    Me.fraSave.Controls.Add(Me.Label6)
    Me.fraSave.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.fraSave.ForeColor = System.Drawing.SystemColors.ControlText
    Me.fraSave.Location = New System.Drawing.Point(204, 357)
    Me.fraSave.Name = "fraSave"
    Me.fraSave.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.fraSave.Size = New System.Drawing.Size(404, 170)
    Me.fraSave.TabIndex = 27
    Me.fraSave.TabStop = False
    Me.fraSave.Text = "Save Letter"
    '
    'btnSave
    '
    Me.btnSave.BackColor = System.Drawing.SystemColors.Control
    Me.btnSave.Cursor = System.Windows.Forms.Cursors.Default
    Me.btnSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnSave.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnSave.Location = New System.Drawing.Point(242, 134)
    Me.btnSave.Name = "btnSave"
    Me.btnSave.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnSave.Size = New System.Drawing.Size(71, 27)
    Me.btnSave.TabIndex = 9
    Me.btnSave.Text = "Save"
    Me.btnSave.UseVisualStyleBackColor = True
    '
    'btnCancel
    '
    Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
    Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Default
    Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnCancel.Location = New System.Drawing.Point(319, 134)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnCancel.Size = New System.Drawing.Size(71, 27)
    Me.btnCancel.TabIndex = 10
    Me.btnCancel.Text = "Cancel"
    Me.btnCancel.UseVisualStyleBackColor = True
    '
    'txtDesc
    '
    Me.txtDesc.AcceptsReturn = True
    Me.txtDesc.BackColor = System.Drawing.SystemColors.Window
    Me.txtDesc.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtDesc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDesc.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtDesc.Location = New System.Drawing.Point(117, 37)
    Me.txtDesc.MaxLength = 200
    Me.txtDesc.Name = "txtDesc"
    Me.txtDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtDesc.Size = New System.Drawing.Size(266, 20)
    Me.txtDesc.TabIndex = 7
    '
    'txtFile
    '
    Me.txtFile.AcceptsReturn = True
    Me.txtFile.BackColor = System.Drawing.SystemColors.Window
    Me.txtFile.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtFile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtFile.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtFile.Location = New System.Drawing.Point(117, 62)
    Me.txtFile.MaxLength = 50
    Me.txtFile.Name = "txtFile"
    Me.txtFile.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtFile.Size = New System.Drawing.Size(266, 20)
    Me.txtFile.TabIndex = 8
    Me.txtFile.Visible = False
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.BackColor = System.Drawing.Color.White
    Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label5.Location = New System.Drawing.Point(29, 40)
    Me.Label5.Name = "Label5"
    Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label5.Size = New System.Drawing.Size(64, 14)
    Me.Label5.TabIndex = 29
    Me.Label5.Text = "Description:"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.BackColor = System.Drawing.Color.White
    Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label6.Location = New System.Drawing.Point(29, 65)
    Me.Label6.Name = "Label6"
    Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label6.Size = New System.Drawing.Size(56, 14)
    Me.Label6.TabIndex = 28
    Me.Label6.Text = "File Name:"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.Label6.Visible = False
    '
    'btnInsertField
    '
    Me.btnInsertField.BackColor = System.Drawing.SystemColors.Control
    Me.btnInsertField.Cursor = System.Windows.Forms.Cursors.Default
    Me.btnInsertField.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnInsertField.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnInsertField.Location = New System.Drawing.Point(436, 35)
    Me.btnInsertField.Name = "btnInsertField"
    Me.btnInsertField.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnInsertField.Size = New System.Drawing.Size(73, 25)
    Me.btnInsertField.TabIndex = 2
    Me.btnInsertField.Text = "Insert"
    Me.btnInsertField.UseVisualStyleBackColor = True
    '
    'cboAutoField
    '
    Me.cboAutoField.BackColor = System.Drawing.SystemColors.Window
    Me.cboAutoField.Cursor = System.Windows.Forms.Cursors.Default
    Me.cboAutoField.DisplayMember = "Key"
    Me.cboAutoField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboAutoField.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboAutoField.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cboAutoField.Location = New System.Drawing.Point(181, 35)
    Me.cboAutoField.Name = "cboAutoField"
    Me.cboAutoField.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cboAutoField.Size = New System.Drawing.Size(249, 22)
    Me.cboAutoField.TabIndex = 1
    Me.cboAutoField.ValueMember = "Value"
    '
    'rtf
    '
    Me.rtf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.rtf.Dock = System.Windows.Forms.DockStyle.Fill
    Me.rtf.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.rtf.Location = New System.Drawing.Point(0, 0)
    Me.rtf.Name = "rtf"
    Me.rtf.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
    Me.rtf.Size = New System.Drawing.Size(735, 789)
    Me.rtf.TabIndex = 25
    Me.rtf.Text = ""
    '
    'Line1
    '
    Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
    Me.Line1.Location = New System.Drawing.Point(4, 69)
    Me.Line1.Name = "Line1"
    Me.Line1.Size = New System.Drawing.Size(727, 1)
    Me.Line1.TabIndex = 29
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.Color.White
    Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.Location = New System.Drawing.Point(46, 40)
    Me.Label3.Name = "Label3"
    Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label3.Size = New System.Drawing.Size(113, 17)
    Me.Label3.TabIndex = 26
    Me.Label3.Text = "Insert Auto Field:"
    '
    'MainMenu1
    '
    Me.MainMenu1.AllowMerge = False
    Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSave, Me.mnuExit})
    Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
    Me.MainMenu1.Name = "MainMenu1"
    Me.MainMenu1.Size = New System.Drawing.Size(735, 24)
    Me.MainMenu1.TabIndex = 30
    '
    'mnuSave
    '
    Me.mnuSave.Name = "mnuSave"
    Me.mnuSave.Size = New System.Drawing.Size(43, 20)
    Me.mnuSave.Text = "&Save"
    '
    'mnuExit
    '
    Me.mnuExit.Name = "mnuExit"
    Me.mnuExit.Size = New System.Drawing.Size(48, 20)
    Me.mnuExit.Text = "&Close"
    '
    'SplitContainer1
    '
    Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
    Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
    Me.SplitContainer1.Name = "SplitContainer1"
    Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
    '
    'SplitContainer1.Panel1
    '
    Me.SplitContainer1.Panel1.Controls.Add(Me.MainMenu1)
    Me.SplitContainer1.Panel1.Controls.Add(Me.btnInsertHeader)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
    Me.SplitContainer1.Panel1.Controls.Add(Me.Line1)
    Me.SplitContainer1.Panel1.Controls.Add(Me.btnUnderline)
    Me.SplitContainer1.Panel1.Controls.Add(Me.btnItalic)
    Me.SplitContainer1.Panel1.Controls.Add(Me.cboAutoField)
    Me.SplitContainer1.Panel1.Controls.Add(Me.btnBold)
    Me.SplitContainer1.Panel1.Controls.Add(Me.btnInsertField)
    '
    'SplitContainer1.Panel2
    '
    Me.SplitContainer1.Panel2.AutoScroll = True
    Me.SplitContainer1.Panel2.Controls.Add(Me.rtf)
    Me.SplitContainer1.Size = New System.Drawing.Size(735, 885)
    Me.SplitContainer1.SplitterDistance = 88
    Me.SplitContainer1.SplitterWidth = 8
    Me.SplitContainer1.TabIndex = 32
    '
    'frmLetterTemplate
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoScroll = True
    Me.BackColor = System.Drawing.SystemColors.Window
    Me.ClientSize = New System.Drawing.Size(735, 885)
    Me.Controls.Add(Me.SplitContainer1)
    Me.Controls.Add(Me.fraSave)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Location = New System.Drawing.Point(4, 42)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmLetterTemplate"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Text = "Letter Template"
    Me.fraSave.ResumeLayout(False)
    Me.fraSave.PerformLayout()
    Me.MainMenu1.ResumeLayout(False)
    Me.MainMenu1.PerformLayout()
    Me.SplitContainer1.Panel1.ResumeLayout(False)
    Me.SplitContainer1.Panel1.PerformLayout()
    Me.SplitContainer1.Panel2.ResumeLayout(False)
    Me.SplitContainer1.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Public WithEvents btnInsertHeader As System.Windows.Forms.Button
  Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
End Class
