<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckPreferences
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheckPreferences))
        Me.picSign = New System.Windows.Forms.PictureBox()
        Me.fraPrintCheck = New System.Windows.Forms.GroupBox()
        Me.chkPrtPayeeName = New System.Windows.Forms.CheckBox()
        Me.chkPrtSignature = New System.Windows.Forms.CheckBox()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.Picture2 = New System.Windows.Forms.PictureBox()
        Me.rdoStandard = New System.Windows.Forms.RadioButton()
        Me.rdoVoucher = New System.Windows.Forms.RadioButton()
        Me.chkPrtAgencyName = New System.Windows.Forms.CheckBox()
        Me.chkPrtCheckNumber = New System.Windows.Forms.CheckBox()
        Me.txtChkN = New System.Windows.Forms.TextBox()
        Me.chkPrtStub = New System.Windows.Forms.CheckBox()
        Me.Check5 = New System.Windows.Forms.CheckBox()
        Me.lblPrn = New System.Windows.Forms.Label()
        Me.lblCanc = New System.Windows.Forms.Label()
        Me.Box1 = New System.Windows.Forms.Label()
        Me.Box2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Line6 = New System.Windows.Forms.Label()
        Me.Line9 = New System.Windows.Forms.Label()
        CType(Me.picSign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPrintCheck.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picSign
        '
        Me.picSign.BackColor = System.Drawing.SystemColors.Window
        Me.picSign.Cursor = System.Windows.Forms.Cursors.Default
        Me.picSign.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picSign.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picSign.Location = New System.Drawing.Point(24, 451)
        Me.picSign.Name = "picSign"
        Me.picSign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picSign.Size = New System.Drawing.Size(123, 30)
        Me.picSign.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSign.TabIndex = 106
        Me.picSign.TabStop = False
        Me.picSign.Visible = False
        '
        'fraPrintCheck
        '
        Me.fraPrintCheck.BackColor = System.Drawing.Color.White
        Me.fraPrintCheck.Controls.Add(Me.chkPrtPayeeName)
        Me.fraPrintCheck.Controls.Add(Me.chkPrtSignature)
        Me.fraPrintCheck.Controls.Add(Me.Picture1)
        Me.fraPrintCheck.Controls.Add(Me.Picture2)
        Me.fraPrintCheck.Controls.Add(Me.rdoStandard)
        Me.fraPrintCheck.Controls.Add(Me.rdoVoucher)
        Me.fraPrintCheck.Controls.Add(Me.chkPrtAgencyName)
        Me.fraPrintCheck.Controls.Add(Me.chkPrtCheckNumber)
        Me.fraPrintCheck.Controls.Add(Me.txtChkN)
        Me.fraPrintCheck.Controls.Add(Me.chkPrtStub)
        Me.fraPrintCheck.Controls.Add(Me.Check5)
        Me.fraPrintCheck.Controls.Add(Me.lblPrn)
        Me.fraPrintCheck.Controls.Add(Me.lblCanc)
        Me.fraPrintCheck.Controls.Add(Me.Box1)
        Me.fraPrintCheck.Controls.Add(Me.Box2)
        Me.fraPrintCheck.Controls.Add(Me.Label15)
        Me.fraPrintCheck.Controls.Add(Me.Label13)
        Me.fraPrintCheck.Controls.Add(Me.Line6)
        Me.fraPrintCheck.Controls.Add(Me.Line9)
        Me.fraPrintCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraPrintCheck.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPrintCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPrintCheck.Location = New System.Drawing.Point(0, 0)
        Me.fraPrintCheck.Margin = New System.Windows.Forms.Padding(0)
        Me.fraPrintCheck.Name = "fraPrintCheck"
        Me.fraPrintCheck.Padding = New System.Windows.Forms.Padding(0)
        Me.fraPrintCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPrintCheck.Size = New System.Drawing.Size(304, 366)
        Me.fraPrintCheck.TabIndex = 23
        Me.fraPrintCheck.TabStop = False
        '
        'chkPrtPayeeName
        '
        Me.chkPrtPayeeName.BackColor = System.Drawing.Color.White
        Me.chkPrtPayeeName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPrtPayeeName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrtPayeeName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPrtPayeeName.Location = New System.Drawing.Point(41, 209)
        Me.chkPrtPayeeName.Name = "chkPrtPayeeName"
        Me.chkPrtPayeeName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPrtPayeeName.Size = New System.Drawing.Size(192, 19)
        Me.chkPrtPayeeName.TabIndex = 12
        Me.chkPrtPayeeName.Text = "Print Payee Name && Address"
        Me.chkPrtPayeeName.UseVisualStyleBackColor = True
        '
        'chkPrtSignature
        '
        Me.chkPrtSignature.BackColor = System.Drawing.Color.White
        Me.chkPrtSignature.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPrtSignature.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrtSignature.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPrtSignature.Location = New System.Drawing.Point(41, 228)
        Me.chkPrtSignature.Name = "chkPrtSignature"
        Me.chkPrtSignature.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPrtSignature.Size = New System.Drawing.Size(152, 19)
        Me.chkPrtSignature.TabIndex = 13
        Me.chkPrtSignature.Text = "Print my Signature"
        Me.chkPrtSignature.UseVisualStyleBackColor = True
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(47, 62)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(55, 24)
        Me.Picture1.TabIndex = 39
        Me.Picture1.TabStop = False
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.SystemColors.Window
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture2.Image = CType(resources.GetObject("Picture2.Image"), System.Drawing.Image)
        Me.Picture2.Location = New System.Drawing.Point(143, 62)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(55, 67)
        Me.Picture2.TabIndex = 38
        Me.Picture2.TabStop = False
        '
        'rdoStandard
        '
        Me.rdoStandard.BackColor = System.Drawing.Color.White
        Me.rdoStandard.Cursor = System.Windows.Forms.Cursors.Default
        Me.rdoStandard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoStandard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdoStandard.Location = New System.Drawing.Point(41, 39)
        Me.rdoStandard.Name = "rdoStandard"
        Me.rdoStandard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rdoStandard.Size = New System.Drawing.Size(79, 16)
        Me.rdoStandard.TabIndex = 2
        Me.rdoStandard.TabStop = True
        Me.rdoStandard.Text = "Standard"
        Me.rdoStandard.UseVisualStyleBackColor = True
        '
        'rdoVoucher
        '
        Me.rdoVoucher.BackColor = System.Drawing.Color.White
        Me.rdoVoucher.Cursor = System.Windows.Forms.Cursors.Default
        Me.rdoVoucher.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoVoucher.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdoVoucher.Location = New System.Drawing.Point(137, 39)
        Me.rdoVoucher.Name = "rdoVoucher"
        Me.rdoVoucher.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rdoVoucher.Size = New System.Drawing.Size(79, 16)
        Me.rdoVoucher.TabIndex = 4
        Me.rdoVoucher.TabStop = True
        Me.rdoVoucher.Text = "Voucher"
        Me.rdoVoucher.UseVisualStyleBackColor = True
        '
        'chkPrtAgencyName
        '
        Me.chkPrtAgencyName.BackColor = System.Drawing.Color.White
        Me.chkPrtAgencyName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPrtAgencyName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrtAgencyName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPrtAgencyName.Location = New System.Drawing.Point(41, 152)
        Me.chkPrtAgencyName.Name = "chkPrtAgencyName"
        Me.chkPrtAgencyName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPrtAgencyName.Size = New System.Drawing.Size(205, 19)
        Me.chkPrtAgencyName.TabIndex = 9
        Me.chkPrtAgencyName.Text = "Print Agency Name && Address"
        Me.chkPrtAgencyName.UseVisualStyleBackColor = True
        '
        'chkPrtCheckNumber
        '
        Me.chkPrtCheckNumber.BackColor = System.Drawing.Color.White
        Me.chkPrtCheckNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPrtCheckNumber.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrtCheckNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPrtCheckNumber.Location = New System.Drawing.Point(41, 171)
        Me.chkPrtCheckNumber.Name = "chkPrtCheckNumber"
        Me.chkPrtCheckNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPrtCheckNumber.Size = New System.Drawing.Size(181, 19)
        Me.chkPrtCheckNumber.TabIndex = 10
        Me.chkPrtCheckNumber.Text = "Print Check Number"
        Me.chkPrtCheckNumber.UseVisualStyleBackColor = True
        '
        'txtChkN
        '
        Me.txtChkN.AcceptsReturn = True
        Me.txtChkN.BackColor = System.Drawing.SystemColors.Window
        Me.txtChkN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChkN.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChkN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChkN.Location = New System.Drawing.Point(41, 287)
        Me.txtChkN.MaxLength = 0
        Me.txtChkN.Name = "txtChkN"
        Me.txtChkN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtChkN.Size = New System.Drawing.Size(148, 20)
        Me.txtChkN.TabIndex = 16
        '
        'chkPrtStub
        '
        Me.chkPrtStub.BackColor = System.Drawing.Color.White
        Me.chkPrtStub.Checked = True
        Me.chkPrtStub.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrtStub.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPrtStub.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrtStub.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPrtStub.Location = New System.Drawing.Point(41, 190)
        Me.chkPrtStub.Name = "chkPrtStub"
        Me.chkPrtStub.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPrtStub.Size = New System.Drawing.Size(181, 19)
        Me.chkPrtStub.TabIndex = 11
        Me.chkPrtStub.Text = "Print Stub"
        Me.chkPrtStub.UseVisualStyleBackColor = True
        '
        'Check5
        '
        Me.Check5.BackColor = System.Drawing.Color.White
        Me.Check5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5.Location = New System.Drawing.Point(41, 247)
        Me.Check5.Name = "Check5"
        Me.Check5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5.Size = New System.Drawing.Size(192, 19)
        Me.Check5.TabIndex = 14
        Me.Check5.Text = "Lines && Routing/Acc Number"
        Me.Check5.UseVisualStyleBackColor = True
        Me.Check5.Visible = False
        '
        'lblPrn
        '
        Me.lblPrn.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblPrn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrn.ForeColor = System.Drawing.SystemColors.Window
        Me.lblPrn.Location = New System.Drawing.Point(41, 328)
        Me.lblPrn.Name = "lblPrn"
        Me.lblPrn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrn.Size = New System.Drawing.Size(89, 17)
        Me.lblPrn.TabIndex = 21
        Me.lblPrn.Text = "Print"
        Me.lblPrn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCanc
        '
        Me.lblCanc.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblCanc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCanc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCanc.ForeColor = System.Drawing.SystemColors.Window
        Me.lblCanc.Location = New System.Drawing.Point(177, 328)
        Me.lblCanc.Name = "lblCanc"
        Me.lblCanc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCanc.Size = New System.Drawing.Size(89, 17)
        Me.lblCanc.TabIndex = 22
        Me.lblCanc.Text = "Cancel"
        Me.lblCanc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Box1
        '
        Me.Box1.BackColor = System.Drawing.Color.Transparent
        Me.Box1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box1.Location = New System.Drawing.Point(44, 59)
        Me.Box1.Name = "Box1"
        Me.Box1.Size = New System.Drawing.Size(59, 27)
        Me.Box1.TabIndex = 3
        '
        'Box2
        '
        Me.Box2.BackColor = System.Drawing.Color.Transparent
        Me.Box2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box2.Location = New System.Drawing.Point(140, 59)
        Me.Box2.Name = "Box2"
        Me.Box2.Size = New System.Drawing.Size(59, 73)
        Me.Box2.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(23, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(237, 17)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Please choose check style to print:"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(41, 272)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(151, 17)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Verify Check Number:"
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.Location = New System.Drawing.Point(-1, 137)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(306, 10)
        Me.Line6.TabIndex = 8
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line9.Location = New System.Drawing.Point(-1, 310)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(306, 10)
        Me.Line9.TabIndex = 20
        '
        'frmCheckPreferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 366)
        Me.Controls.Add(Me.picSign)
        Me.Controls.Add(Me.fraPrintCheck)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCheckPreferences"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check Printing Options"
        CType(Me.picSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPrintCheck.ResumeLayout(False)
        Me.fraPrintCheck.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents picSign As System.Windows.Forms.PictureBox
    Public WithEvents fraPrintCheck As System.Windows.Forms.GroupBox
    Public WithEvents chkPrtPayeeName As System.Windows.Forms.CheckBox
    Public WithEvents chkPrtSignature As System.Windows.Forms.CheckBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents Picture2 As System.Windows.Forms.PictureBox
    Public WithEvents rdoStandard As System.Windows.Forms.RadioButton
    Public WithEvents rdoVoucher As System.Windows.Forms.RadioButton
    Public WithEvents chkPrtAgencyName As System.Windows.Forms.CheckBox
    Public WithEvents chkPrtCheckNumber As System.Windows.Forms.CheckBox
    Public WithEvents txtChkN As System.Windows.Forms.TextBox
    Public WithEvents chkPrtStub As System.Windows.Forms.CheckBox
    Public WithEvents Check5 As System.Windows.Forms.CheckBox
    Public WithEvents lblPrn As System.Windows.Forms.Label
    Public WithEvents lblCanc As System.Windows.Forms.Label
    Public WithEvents Box1 As System.Windows.Forms.Label
    Public WithEvents Box2 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Line6 As System.Windows.Forms.Label
    Public WithEvents Line9 As System.Windows.Forms.Label
End Class
